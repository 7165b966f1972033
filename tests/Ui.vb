''' <summary>
''' Starts the main window as the program does and runs what the tests need beside it.
''' </summary>
Friend Module Ui

    ''' <summary>
    ''' A new main window, shown; Show raises Load.
    ''' </summary>
    Function ShowMainWindow() As frmMain
        Dim form As New frmMain()
        form.Show()
        Application.DoEvents()
        Return form
    End Function

    ''' <summary>
    ''' Pumps the window messages, which the encode threads Invoke through, until done is True.
    ''' </summary>
    Sub WaitUntil(ByVal done As Func(Of Boolean), Optional ByVal seconds As Integer = 60)
        Dim deadline As DateTime = Now.AddSeconds(seconds)
        While Not done() AndAlso Now < deadline
            Application.DoEvents()
            Threading.Thread.Sleep(20)
        End While
        Assert.True(done(), "timed out")
    End Sub

    ''' <summary>
    ''' A private field of the main window, read as the program left it.
    ''' </summary>
    Function Field(ByVal form As frmMain, ByVal name As String) As Object
        Return GetType(frmMain).GetField(name, Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Instance).GetValue(form)
    End Function

    Function NewFolder() As String
        Dim folder As String = Path.Combine(Path.GetTempPath(), Path.GetRandomFileName())
        Directory.CreateDirectory(folder)
        Return folder
    End Function

    Function Run(ByVal program As String, ByVal arguments As String) As String
        Dim info As New ProcessStartInfo(program, arguments)
        info.UseShellExecute = False
        info.RedirectStandardOutput = True
        Using p As Process = Process.Start(info)
            Dim output As String = p.StandardOutput.ReadToEnd()
            p.WaitForExit()
            Return output
        End Using
    End Function

    ''' <summary>
    ''' A small video with sound, made by ffmpeg.
    ''' </summary>
    Function MakeClip(ByVal filePath As String, Optional ByVal seconds As Integer = 1) As String
        Run("ffmpeg", String.Format("-nostdin -y -loglevel error -f lavfi -i testsrc=size=160x120:rate=25:duration={0} -f lavfi -i sine=duration={0} -c:v mpeg4 -c:a mp3 ""{1}""", seconds, filePath))
        Return filePath
    End Function

    ''' <summary>
    ''' Answers the next dialog that opens: answer fills it in, then its button with the text
    ''' button is clicked.
    ''' </summary>
    Sub AnswerNextDialog(ByVal answer As Action(Of Form), ByVal button As String)
        Dim timer As New Timer()
        timer.Interval = 200
        AddHandler timer.Tick, Sub()
                                   Dim dialog As Form = Application.OpenForms.Cast(Of Form)().LastOrDefault(Function(f) f.Modal)
                                   If dialog Is Nothing Then Return
                                   timer.Dispose()
                                   answer(dialog)
                                   Controls(dialog).OfType(Of Button)().First(Function(b) b.Text = button).PerformClick()
                               End Sub
        timer.Start()
    End Sub

    Function Controls(ByVal parent As Control) As IEnumerable(Of Control)
        Return parent.Controls.Cast(Of Control)().SelectMany(Function(c) {c}.Concat(Controls(c)))
    End Function

End Module
