''' <summary>
''' Drives the main window through whole batches and checks the progress window, the log and the
''' written files. Each test makes a fresh folder, fills the file list, clicks Start and then polls
''' until the progress window's finished label shows, since encodes run off the window's thread. The
''' private fields frmProg and processInfos are read by name to reach the progress window and the
''' list of running encoders, and the tests use that list to time aborts and to check that its lock
''' is released when an encode ends.
''' </summary>
Public Class BatchTests

    Private Shared Function Progress(ByVal form As frmMain) As frmProgress
        ' The main window stores its progress window in frmProg once Start has been clicked, so
        ' this is only useful after cmdStart.
        Return DirectCast(Field(form, "frmProg"), frmProgress)
    End Function

    ''' <summary>
    ''' Lists the files, names the output folder and clicks Start.
    ''' </summary>
    Private Shared Function StartBatch(ByVal form As frmMain, ByVal output As String, ByVal ParamArray files As String()) As frmProgress
        form.lstFiles.Items.AddRange(files)
        ' Both are set together, matching what the Browse button leaves behind when OK is chosen.
        form.dlgOutputFolder.SelectedPath = output
        form.txtOutputPath.Text = output
        form.cmdStart.PerformClick()
        Return Progress(form)
    End Function

    <Fact>
    Public Sub ABatchEncodesEveryFileAndClosingTheProgressBringsTheMainWindowBack()
        Dim folder As String = NewFolder()
        Using form As frmMain = ShowMainWindow()
            form.chkReplaceUnderscores.Checked = True
            ' Filters that the encoder knows under other names than the boxes show, or as autolevels' option.
            form.cmbPostProcessingPresets.SelectedIndex = 0
            form.chkHadeblock.Checked = True
            form.chkVadeblock.Checked = True
            form.chkForceQuant.Checked = True
            form.txtForcedQuantizer.Text = "5"
            form.chkAutolevels.Checked = True
            form.chkFullyrange.Checked = True
            ' The & of a name stays in the title words that cmd is given, and ends no command there.
            Dim progress As frmProgress = StartBatch(form, folder, MakeClip(Path.Combine(folder, "two_words & more.avi")), MakeClip(Path.Combine(folder, "second.avi")))
            ' The main window hides itself while the batch runs and the progress window is shown.
            Assert.False(form.Visible)
            ' The finished label is shown by InvokedFinishProcessingWithSpeed at the end of the
            ' batch, so this is the signal that every encode has ended.
            WaitUntil(Function() progress.lblFinished.Visible)

            Assert.Equal("2", progress.lblCurrentFileNumber.Text)
            Assert.Equal("2", progress.lblTotalFiles.Text)
            ' The underscore became a space because chkReplaceUnderscores is checked, and the
            ' ampersand survives into the output name.
            Assert.Contains("Completed:  'two words & more.ogv'", progress.txtLog.Text)
            Assert.Contains("Completed:  'second.ogv'", progress.txtLog.Text)
            For Each name As String In {"two words & more.ogv", "second.ogv"}
                ' ffprobe confirms that each output really holds a Theora stream, not just that
                ' the file exists.
                Assert.Contains("codec_name=theora", Run("ffprobe", String.Format("-v error -show_entries stream=codec_name ""{0}""", Path.Combine(folder, name))))
            Next
            ' The same completion lines are also appended to a log file kept in the output folder.
            Assert.Contains("Completed:  'second.ogv'", File.ReadAllText(Path.Combine(folder, "TheoraConverterDotNet.log")))

            progress.Close()
            ' Closing raises FormClosed, which calls Owner.Show; pumping messages lets the main
            ' window become visible before it is checked.
            Application.DoEvents()
            Assert.True(form.Visible)
        End Using
    End Sub

    <Fact>
    Public Sub AMissingFileAndAFailedEncodeAreLoggedAndTheBatchStillEnds()
        Dim folder As String = NewFolder()
        ' bad.avi is not a video, so its encode fails, and the empty bad.ogv makes its output
        ' already exist, which triggers the overwrite prompt.
        File.WriteAllText(Path.Combine(folder, "bad.avi"), "not a video")
        File.WriteAllText(Path.Combine(folder, "bad.ogv"), "")
        Using form As frmMain = ShowMainWindow()
            ' The answer is arranged before Start because the prompt is modal and would otherwise
            ' block StartBatch.
            AnswerNextDialog(Sub(dialog) Assert.Equal("Overwrite Existing Files?", dialog.Text), "Yes")
            Dim progress As frmProgress = StartBatch(form, folder, Path.Combine(folder, "gone.avi"), Path.Combine(folder, "bad.avi"), MakeClip(Path.Combine(folder, "here.avi")))
            WaitUntil(Function() progress.lblFinished.Visible)

            ' gone.avi does not exist, so no output appears, and the error names the expected
            ' output path.
            Assert.Contains("Error - output file not found: " + Path.Combine(folder, "gone.ogv"), progress.txtLog.Text)
            Assert.Contains("Error Processing file: " + Path.Combine(folder, "bad.ogv") + ". Error processing file", progress.txtLog.Text)
            ' here.avi is still encoded after both failures.
            Assert.Contains("Completed:  'here.ogv'", progress.txtLog.Text)
        End Using
    End Sub

    <Fact>
    Public Sub AbortAllStopsARunningEncode()
        Dim folder As String = NewFolder()
        Using form As frmMain = ShowMainWindow()
            ' A large picture keeps the encoder busy long enough to be aborted.
            form.chkResize.Checked = True
            form.cmbWidth.Text = "1920"
            form.cmbHeight.Text = "1080"
            Dim progress As frmProgress = StartBatch(form, folder, MakeClip(Path.Combine(folder, "long.avi"), 20))
            Dim running As ArrayList = DirectCast(Field(form, "processInfos"), ArrayList)
            ' The list gains its entry once the encoder process has started, so the abort below
            ' hits a running encode.
            WaitUntil(Function() running.Count = 1)
            ' The id is taken now because the entry may leave the list once the process ends.
            Dim id As Integer = DirectCast(running(0), ProcessInfo).Process.Id

            progress.cmdAbortAll.PerformClick()

            Assert.True(form.AbortedAll)
            WaitUntil(Function() Not Process.GetProcesses().Any(Function(p) p.Id = id), 10)
            Assert.False(progress.lblFinished.Visible)
        End Using
    End Sub

    <Fact>
    Public Sub AnEncodeThatEndsWhileTheWindowIsBusyLeavesTheListFreeForAbortAllAndClosing()
        Dim folder As String = NewFolder()
        Using form As frmMain = ShowMainWindow()
            Dim progress As frmProgress = StartBatch(form, folder, MakeClip(Path.Combine(folder, "clip.avi")))
            Dim running As ArrayList = DirectCast(Field(form, "processInfos"), ArrayList)
            WaitUntil(Function() running.Count = 1)

            ' The window pumps no messages while the encode ends, as when it is busy in Abort All.
            Dim deadline As DateTime = Now.AddSeconds(10)
            ' Sleeping on the test thread keeps the main window from handling messages while the
            ' encode finishes.
            While running.Count > 0 AndAlso Now < deadline
                Threading.Thread.Sleep(20)
            End While
            ' Entering and then leaving the list's SyncRoot shows whether anything still holds the
            ' lock after the entry was removed.
            Dim listFree As Boolean = Threading.Monitor.TryEnter(running.SyncRoot)
            If listFree Then Threading.Monitor.Exit(running.SyncRoot)

            WaitUntil(Function() progress.lblFinished.Visible)
            Assert.True(listFree, "the exit handler holds the list while it waits for the window")
            Assert.Contains("Completed:  'clip.ogv'", progress.txtLog.Text)
        End Using
    End Sub

    <Fact>
    Public Sub AnUnhandledExceptionIsLoggedOnceAndTheProgramGoesOn()
        Dim folder As String = NewFolder()
        Using form As frmMain = ShowMainWindow()
            Dim progress As frmProgress = StartBatch(form, folder, MakeClip(Path.Combine(folder, "clip.avi")))
            WaitUntil(Function() progress.lblFinished.Visible)

            ' Both unhandled exception handlers are called directly, one for the application
            ' domain and one for the UI thread.
            form.CurrentDomain_UnhandledException(AppDomain.CurrentDomain, New UnhandledExceptionEventArgs(New IOException("disk full"), False))
            Dim uiThread As New Microsoft.VisualBasic.ApplicationServices.UnhandledExceptionEventArgs(True, New InvalidOperationException("bad state"))
            form.CurrentThread_UnhandledException(Global.TheoraConverterDotNet.My.MyProject.Application, uiThread)

            ' The UI-thread handler must keep the program running.
            Assert.False(uiThread.ExitApplication)
            For Each log As String In {progress.txtLog.Text, File.ReadAllText(Path.Combine(folder, "TheoraConverterDotNet.log"))}
                Assert.Contains("Error Processing File: ""cmd ", log)
                Assert.Contains("disk full", log)
                Assert.Contains("bad state", log)
                ' Exactly one "Completed:" line means the handlers log their errors without
                ' repeating the batch results.
                Assert.Single(Text.RegularExpressions.Regex.Matches(log, "Completed:"))
            Next
        End Using
    End Sub

    <Fact>
    Public Sub ShutdownChosenIsRequestedAtTheEndOfTheBatch()
        Dim folder As String = NewFolder()
        Dim record As String = Path.Combine(folder, "shutdown.log")
        ' SHUTDOWN_LOG names the file where the shutdown request's arguments are recorded, so the
        ' test can wait for it and read it.
        Environment.SetEnvironmentVariable("SHUTDOWN_LOG", record)
        Using form As frmMain = ShowMainWindow()
            Dim progress As frmProgress = StartBatch(form, folder, MakeClip(Path.Combine(folder, "clip.avi")))
            ' Checking the box after Start still counts, because CheckedChanged updates
            ' shutdownAfterProcessing and FinishProcessing reads that value only when the batch
            ' ends.
            progress.chkShutdown.Checked = True
            WaitUntil(Function() progress.lblFinished.Visible AndAlso File.Exists(record))

            Assert.StartsWith("/s /f /t 15", File.ReadAllText(record))
        End Using
    End Sub

End Class
