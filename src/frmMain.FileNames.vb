Imports System.IO
Imports System.Text

Partial Public Class frmMain
    Inherits System.Windows.Forms.Form

    Public Function GetFileName(ByVal FullPath As String) As String
        Return IO.Path.GetFileName(FullPath)
    End Function

    Public Function GetFolderName(ByVal FullPath As String) As String
        Return IO.Path.GetDirectoryName(FullPath)
    End Function
    Public Function CheckAndCreateOutputFolder(ByVal Path As String) As Boolean
        Dim ret As Boolean = False


        ' Drops one trailing backslash by turning it into a space and trimming, so "C:\Out\"
        ' becomes "C:\Out"; a drive root such as "C:\" keeps it. The trim also strips leading and
        ' trailing spaces.
        If Path <> "" AndAlso (Mid(Path, Len(Path)) = "\") AndAlso Not Path.EndsWith(":\") Then
            Mid(Path, Len(Path)) = " "
            Path = Trim(Path)
        End If
        ' Only paths containing a drive letter and ":\" are accepted. Any other path returns False
        ' and no folder is created.
        If Path.Contains(":\") Then
            'drive is specified
            ret = True
            Try
                If My.Computer.FileSystem.DirectoryExists(Path) = False Then
                    My.Computer.FileSystem.CreateDirectory(Path)
                End If
            Catch ex As Exception
                ' A folder that cannot be created is reported as False rather than thrown.
                ret = False
            End Try
        End If
        Return ret
    End Function

    Public Function FormatFileName(ByVal FileName As String, ByVal ReplaceUnderscores As Boolean, ByVal Capitalise As Boolean) As String
        ' Capitalise only takes effect when underscores are replaced. "my_clip.ogv" becomes "my
        ' clip.ogv" before any capitalising.
        If ReplaceUnderscores Then
            FileName = Trim(Replace(FileName, "_", " "))
            If Capitalise Then
                FileName = StrConv(FileName, vbProperCase)
            End If
        End If
        Return FileName
    End Function
    Public Sub GetFileNameAndExt(ByVal CompleteFileName As String, ByRef Name As String, ByRef Ext As String)
        ' Name gets the whole input file name with its extension swapped for Ext, so "clip.avi"
        ' with "ogv" gives "clip.ogv". Ext itself is not changed.
        Name = IO.Path.ChangeExtension(CompleteFileName, Ext)

    End Sub
    ''' <summary>
    ''' Each array gets one slot per list item, and the index matches the list position. A missing
    ''' file keeps its path and name and gets a size of 0; its encode fails and is logged.
    ''' </summary>
    Public Sub GetInputFiles()
        ReDim InputFilePaths(0 To lstFiles.Items.Count - 1)
        ReDim InputFileNames(0 To lstFiles.Items.Count - 1)
        ReDim InputFileSizes(0 To lstFiles.Items.Count - 1)
        Dim i As Integer = 0
        For i = 0 To lstFiles.Items.Count - 1
            InputFilePaths(i) = lstFiles.Items(i).ToString
            InputFileNames(i) = GetFileName(lstFiles.Items(i).ToString)
            If My.Computer.FileSystem.FileExists(lstFiles.Items(i).ToString) Then
                InputFileSizes(i) = My.Computer.FileSystem.GetFileInfo(InputFilePaths(i)).Length
            Else
                'file was not found, treat as 0 bytes long, will result in an error
                InputFileSizes(i) = 0
            End If
        Next
        ' Counts every listed item, including missing ones.
        PendingFilesCounter = lstFiles.Items.Count

    End Sub
    Public Function GetOutputFileNames() As Boolean
        ReDim OutputFilePaths(0 To lstFiles.Items.Count)
        ReDim OutputFileNames(0 To lstFiles.Items.Count)

        BaseOutputPath = txtOutputPath.Text
        ' Both the folder dialog selection and the text box must be non-empty.
        If dlgOutputFolder.SelectedPath.Length = 0 OrElse BaseOutputPath.Length = 0 Then
            MsgBox("Output Folder is required")
            Return False
        End If
        Dim i As Integer = 0
        Dim Ext As String
        Dim Name As String
        Dim Folder As String
        ' Loops over InputFileNames, so GetInputFiles has to run first.
        For i = LBound(InputFileNames) To UBound(InputFileNames)
            Name = ""
            Ext = cmbFileExtension.Text
            GetFileNameAndExt(InputFileNames(i), Name, Ext)
            OutputFileName = Name
            If chkReplaceUnderscores.Checked Then
                If chkCapitalise.Checked Then
                    Name = FormatFileName(Name, True, True)
                Else
                    Name = FormatFileName(Name, True, False)
                End If
                OutputFileName = Name
            End If
            OutputFileNames(i) = OutputFileName
            If chkCopySourceFolder.Checked Then
                ' Keeps only the last folder of the source path. For example,
                ' "D:\Videos\Trip\a.avi" with base "E:\Out" goes to "E:\Out\Trip". A failure to
                ' create that folder is not caught here.
                Folder = IO.Path.Combine(BaseOutputPath, Path.GetFileName(Path.GetDirectoryName(InputFilePaths(i))))
                OutputFilePaths(i) = IO.Path.Combine(Folder, OutputFileName)
                If Not My.Computer.FileSystem.DirectoryExists(Folder) Then
                    My.Computer.FileSystem.CreateDirectory(Folder)
                End If
            Else
                OutputFilePaths(i) = IO.Path.Combine(BaseOutputPath, OutputFileName)
            End If
        Next
        Return True
    End Function

    ''' <summary>
    ''' Ask the user if the should overwrite existing output files, 
    ''' Compile a list of output files that already exist
    ''' lists the files that conflict.
    ''' </summary>
    ''' <returns>True if OK to proceed, False if this procedure caused the batch to be cancelled</returns>
    Private Function OverwriteOutputFileDuplicates() As Boolean

        Dim fileAlreadyExists As Boolean = False
        Dim MoreThanOneFileAlreadyExists As Boolean = False
        Dim sb As New Text.StringBuilder
        ' Every existing target is listed, so the user sees all conflicts in one prompt.
        For itemIndex As Integer = 0 To OutputFilePaths.Length - 1

            If File.Exists(OutputFilePaths(itemIndex)) Then
                ' Only a second match sets the plural flag.
                If fileAlreadyExists Then
                    MoreThanOneFileAlreadyExists = True
                End If
                fileAlreadyExists = True
                sb.Append("  ")
                sb.AppendLine(OutputFilePaths(itemIndex))
            End If
        Next

        If fileAlreadyExists Then
            Dim Plural As String
            If MoreThanOneFileAlreadyExists Then
                Plural = "s"
            Else
                Plural = String.Empty
            End If
            ' OverwritePrompt gets a newline as {0}, the indented file list as {1} and the plural
            ' suffix as {2}.
            Dim msg As String = String.Format(OverwritePrompt, ControlChars.NewLine, sb.ToString, Plural)
            ' No is the default button, so pressing Enter keeps the existing files and cancels the
            ' batch.
            Dim dlgResult As Windows.Forms.DialogResult = MessageBox.Show(Me, msg, "Overwrite Existing Files?", MessageBoxButtons.YesNo, MessageBoxIcon.Exclamation, MessageBoxDefaultButton.Button2)
            Return (dlgResult = Windows.Forms.DialogResult.Yes)
        Else
            Return True
        End If
    End Function


End Class
