' Builds the encoder's command-line arguments from the form's controls, then runs one console
' encoder process per input file on the BackgroundWorker thread. Encode waits on the shared
' semaphore before each file, so only as many encoders run at once as the semaphore has free
' slots. StartNewProcess records each process in a ProcessInfo kept in processInfos.
' OnProcessExited, raised off the UI thread, finds that entry under the list's lock, queues the
' completion log on the UI thread, frees the slot and calls FinishProcessing once
' PendingFilesCounter reaches zero. AbortAllEncodings kills the running processes and empties the
' list under the same lock, and Encode passes on the Arguments field that ConstructArguments
' fills.
Imports System.ComponentModel
Imports System.IO
Imports System.Runtime.InteropServices
Imports System.Security.Permissions
Imports System.Threading

Partial Public Class frmMain
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Builds the argument string in one pass over the controls and stores it both in Arguments,
    ''' which Encode logs and passes to each process, and in txtArguments for display.
    ''' </summary>
    Public Sub ConstructArguments()
        Dim sbArgs As New System.Text.StringBuilder
        ' Cleared first so that Arguments never keeps an earlier build if anything below throws
        ' before the final assignment.
        Arguments = String.Empty

        ' Text.Length is used as a Boolean, so any non-empty preset name sends only "-p name";
        ' every tuning option in the Else block is then skipped, while the metadata options after
        ' it are still added.
        If ddlPreset.Text.Length Then
            sbArgs.Append("-p ")
            sbArgs.Append(ddlPreset.Text)
        Else

            If chkPartial.Checked Then
                If chkPartialEnableStartTime.Checked Then
                    sbArgs.Append(" --starttime ")
                    ' Only the time of day of the picker is used, so a start of 00:01:30 is sent
                    ' as " --starttime 90".
                    sbArgs.Append(PartialExtractStartTime.Value.TimeOfDay.TotalSeconds)
                End If
                If chkPartialEnableEndTime.Checked Then
                    sbArgs.Append(" --endtime ")
                    sbArgs.Append(PartialExtractEndTime.Value.TimeOfDay.TotalSeconds)
                End If
            End If

            ' An empty bitrate box adds nothing here, so the encoder keeps its own default video
            ' setting.
            If optVideoBitrate.Checked And txtVideoBitrate.Text <> "" Then
                sbArgs.Append(" --videobitrate ")
                sbArgs.Append(txtVideoBitrate.Text)
            End If

            If optVideoQuality.Checked Then
                sbArgs.Append(" --videoquality ")
                sbArgs.Append(txtVideoQuality.Text)
            End If

            If chkOptimise.Checked Then sbArgs.Append(" --optimize ")

            If chkResize.Checked Then
                ' Width and height are each optional, so setting only one of them sends a single
                ' dimension.
                If cmbWidth.Text.Length Then
                    sbArgs.Append(" --width ")
                    sbArgs.Append(cmbWidth.Text)
                End If
                If cmbHeight.Text.Length Then
                    sbArgs.Append(" --height ")
                    sbArgs.Append(cmbHeight.Text)
                End If
            End If

            If chkAspectRatio.Checked Then
                sbArgs.Append(" --aspect ")
                sbArgs.Append(cmbAspectRatio.Text)
            End If

            If chkFrameRate.Checked Then
                sbArgs.Append(" --framerate ")
                sbArgs.Append(cmbFrameRate.Text)
            End If

            ' All four crop sides are sent together whenever cropping is on, each taking the text
            ' of its box as typed.
            If chkCrop.Checked Then
                sbArgs.Append(" --croptop ")
                sbArgs.Append(txtCropTop.Text)
                sbArgs.Append(" --cropbottom ")
                sbArgs.Append(txtCropBottom.Text)
                sbArgs.Append(" --cropleft ")
                sbArgs.Append(txtCropLeft.Text)
                sbArgs.Append(" --cropright ")
                sbArgs.Append(txtCropRight.Text)
            End If

            If chkContrast.Checked Then
                sbArgs.Append(" --contrast ")
                sbArgs.Append(txtContrast.Text)
            End If

            If chkBrightness.Checked Then
                sbArgs.Append(" --brightness ")
                sbArgs.Append(txtBrightness.Text)
            End If

            If chkGamma.Checked Then
                sbArgs.Append(" --gamma ")
                sbArgs.Append(txtGamma.Text)
            End If

            If chkSaturation.Checked Then
                sbArgs.Append(" --saturation ")
                sbArgs.Append(txtSaturation.Text)
            End If

            ' The --pp word is added only when a post-processing preset or at least one filter is
            ' chosen.
            If cmbPostProcessingPresets.SelectedIndex > 0 OrElse _
                    chkDering.Checked OrElse _
                    chkFfmpegdeint.Checked OrElse _
                    chkForceQuant.Checked OrElse _
                    chkFullyrange.Checked OrElse _
                    chkHadeblock.Checked OrElse _
                    chkHdeblock.Checked OrElse _
                    chkVadeblock.Checked OrElse _
                    chkVdeblock.Checked OrElse _
                    chkX1hdeblock.Checked OrElse _
                    chkX1vdeblock.Checked OrElse _
                    chkLinblenddeint.Checked OrElse _
                    chkLinipoldeint.Checked OrElse _
                    chkLowpass5.Checked OrElse _
                    chkMediandeint.Checked OrElse _
                    chkCubicipoldeint.Checked OrElse _
                    chkAutolevels.Checked OrElse _
                    chkTmpnoise.Checked Then

                ' Each filter below is written as its checkbox Tag followed by colon-separated
                ' values and a trailing comma; the preset branch also ends in a comma and the
                ' condition above guarantees that at least one entry is written, so the string
                ' always ends in a comma, which is then cut off by shortening the builder by one.
                sbArgs.Append(" --pp ")
                If cmbPostProcessingPresets.SelectedIndex > 0 Then
                    ' A chosen preset replaces the deringing and deblocking filters, but the
                    ' deinterlacing, lowpass, levels, range, quantizer and noise filters after
                    ' this block are still appended to it.
                    sbArgs.Append(cmbPostProcessingPresets.SelectedValue)
                    sbArgs.Append(",")
                Else
                    ' The deblocking filters take the difference factor and the flatness threshold
                    ' after their option; the boxes' prompt spaces are left out of the --pp word.
                    Dim deblockingThresholds As String = txtDeblockingDifferenceFactor.Text.Trim() & ":" & txtDeblockingFlatnessThreshold.Text.Trim()
                    If chkDering.Checked Then
                        sbArgs.AppendFormat("{0}:{1},", chkDering.Tag, cmbDeringing.SelectedValue)
                    End If

                    If chkHadeblock.Checked Then
                        ' Written as Tag:mode:factor:threshold, so a factor box of 32 and a
                        ' threshold box of 39 give "Tag:mode:32:39,"; the same two values are
                        ' shared by all four deblocking filters.
                        sbArgs.AppendFormat("{0}:{1}:{2},", chkHadeblock.Tag, cmbHadeblock.SelectedValue, deblockingThresholds)
                    End If

                    If chkHdeblock.Checked Then
                        sbArgs.AppendFormat("{0}:{1}:{2},", chkHdeblock.Tag, cmbHdeblock.SelectedValue, deblockingThresholds)
                    End If

                    If chkVadeblock.Checked Then
                        sbArgs.AppendFormat("{0}:{1}:{2},", chkVadeblock.Tag, cmbVadeblock.SelectedValue, deblockingThresholds)
                    End If

                    If chkVdeblock.Checked Then
                        sbArgs.AppendFormat("{0}:{1}:{2},", chkVdeblock.Tag, cmbVdeblock.SelectedValue, deblockingThresholds)
                    End If

                    If chkX1hdeblock.Checked Then
                        ' The x1 deblocking filters take only their mode and none of the shared
                        ' thresholds.
                        sbArgs.AppendFormat("{0}:{1},", chkX1hdeblock.Tag, cmbX1hdeblock.SelectedValue)
                    End If

                    If chkX1vdeblock.Checked Then
                        sbArgs.AppendFormat("{0}:{1},", chkX1vdeblock.Tag, cmbX1vdeblock.SelectedValue)
                    End If

                End If

                If chkFfmpegdeint.Checked Then
                    sbArgs.AppendFormat("{0}:{1},", chkFfmpegdeint.Tag, cmbFfmpegdeint.SelectedValue)
                End If
                If chkLinblenddeint.Checked Then
                    sbArgs.AppendFormat("{0}:{1},", chkLinblenddeint.Tag, cmbLinblenddeint.SelectedValue)
                End If
                If chkLinipoldeint.Checked Then
                    sbArgs.AppendFormat("{0}:{1},", chkLinipoldeint.Tag, cmbLinipoldeint.SelectedValue)
                End If
                If chkMediandeint.Checked Then
                    sbArgs.AppendFormat("{0}:{1},", chkMediandeint.Tag, cmbMediandeint.SelectedValue)
                End If
                If chkCubicipoldeint.Checked Then
                    sbArgs.AppendFormat("{0}:{1},", chkCubicipoldeint.Tag, cmbCubicipoldeint.SelectedValue)
                End If
                If chkLowpass5.Checked Then
                    sbArgs.AppendFormat("{0}:{1},", chkLowpass5.Tag, cmbLowpass5.SelectedValue)
                End If
                If chkAutolevels.Checked Then
                    ' The autolevels and full-range filters take no value, so only their Tag and
                    ' the comma are written.
                    sbArgs.Append(chkAutolevels.Tag)
                    sbArgs.Append(","c)
                End If
                If chkFullyrange.Checked Then
                    sbArgs.Append(chkFullyrange.Tag)
                    sbArgs.Append(","c)
                End If
                If chkForceQuant.Checked Then
                    sbArgs.AppendFormat("{0}:{1},", chkForceQuant.Tag, txtForcedQuantizer.Text)
                End If
                If chkTmpnoise.Checked Then
                    ' The temporal noise filter takes three values from three boxes, in the order
                    ' they appear here.
                    sbArgs.AppendFormat("{0}:{1}:{2}:{3},", chkTmpnoise.Tag, txtTemporalNoise1.Text, txtTemporalNoise2.Text, txtTemporalNoise3.Text)
                End If
                'take off the last comma from the post processing options
                sbArgs.Length -= 1
            End If

            If chkKeyInt.Checked Then
                sbArgs.Append(" --keyint ")
                sbArgs.Append(txtKeyInt.Text)
            End If

            ' Any other case falls through to --audioquality, including the bitrate option chosen
            ' with an empty box, so one of the two audio options is always present.
            If optAudioBitrate.Checked And txtAudioBitrate.Text <> "" Then
                sbArgs.Append(" --audiobitrate ")
                sbArgs.Append(txtAudioBitrate.Text)
            Else
                sbArgs.Append(" --audioquality ")
                sbArgs.Append(txtAudioQuality.Text)
            End If

            If chkChannels.Checked Then
                sbArgs.Append(" --channels ")
                sbArgs.Append(cmbChannels.Text)
            End If

            If chkSampleRate.Checked Then
                sbArgs.Append(" --samplerate ")
                sbArgs.Append(cmbSampleRate.Text)
            End If

            ' These flags are added on their own, with no value after them.
            If chkNoAudio.Checked Then sbArgs.Append(" --noaudio")
            If chkTwoPass.Checked Then sbArgs.Append(" --two-pass")
            If chkSoftTarget.Checked Then sbArgs.Append(" --soft-target")
        End If

        ' Each metadata field is added only when its trimmed text is non-empty, whether or not a
        ' preset was chosen.
        If txtMetaArtist.Text.Trim().Length() Then
            sbArgs.Append(" --artist """)
            ' Embedded quotes are escaped with a backslash, so a title of My "Film" is sent as
            ' --title "My \"Film\"".
            sbArgs.Append(txtMetaArtist.Text.Trim().Replace("""", "\"""))
            sbArgs.Append("""")
        End If
        If txtMetaContact.Text.Trim().Length() Then
            sbArgs.Append(" --contact """)
            sbArgs.Append(txtMetaContact.Text.Trim().Replace("""", "\"""))
            sbArgs.Append("""")
        End If
        If txtMetaCopyright.Text.Trim().Length() Then
            sbArgs.Append(" --copyright """)
            sbArgs.Append(txtMetaCopyright.Text.Trim().Replace("""", "\"""))
            sbArgs.Append("""")
        End If
        If txtMetaDate.Text.Trim().Length() Then
            sbArgs.Append(" --date """)
            sbArgs.Append(txtMetaDate.Text.Trim().Replace("""", "\"""))
            sbArgs.Append("""")
        End If
        If txtMetaLicense.Text.Trim().Length() Then
            sbArgs.Append(" --license """)
            sbArgs.Append(txtMetaLicense.Text.Trim().Replace("""", "\"""))
            sbArgs.Append("""")
        End If
        If txtMetaLocation.Text.Trim().Length() Then
            sbArgs.Append(" --location """)
            sbArgs.Append(txtMetaLocation.Text.Trim().Replace("""", "\"""))
            sbArgs.Append("""")
        End If
        If txtMetaOrganization.Text.Trim().Length() Then
            sbArgs.Append(" --organization """)
            sbArgs.Append(txtMetaOrganization.Text.Trim().Replace("""", "\"""))
            sbArgs.Append("""")
        End If
        If txtMetaTitle.Text.Trim().Length() Then
            sbArgs.Append(" --title """)
            sbArgs.Append(txtMetaTitle.Text.Trim().Replace("""", "\"""))
            sbArgs.Append("""")
        End If
        If chkMetaDisableMetadata.Checked Then
            sbArgs.Append(" --nometadata")
        End If
        If chkMetaNoOshash.Checked Then
            sbArgs.Append(" --no-oshash")
        End If

        ' The same built string is kept for the processes and shown to the user, so what is
        ' displayed matches what runs.
        Arguments = sbArgs.ToString()
        txtArguments.Text = sbArgs.ToString()
    End Sub

    ''' <summary>
    ''' This sub sets up the encoding by passing arguments generated from the UI.
    ''' </summary>
    Public Sub Encode(ByVal worker As BackgroundWorker, ByVal e As DoWorkEventArgs)

        ' Makes AppPath the working directory, so relative paths resolved by the started processes
        ' start from there.
        Directory.SetCurrentDirectory(AppPath)
        ' Completed and AbortedAll are reset at the start of each run, so counts and an abort from
        ' an earlier run do not carry over.
        Completed = 0 'reset the count of how many files have been completed
        AbortedAll = False

        'setup some global exception logging that we can catch errors with, once for all batches
        RemoveHandler My.Application.UnhandledException, AddressOf CurrentThread_UnhandledException
        ' The handler is removed before it is added, so repeated runs leave exactly one
        ' subscription instead of stacking duplicates.
        AddHandler My.Application.UnhandledException, AddressOf CurrentThread_UnhandledException
        RemoveHandler AppDomain.CurrentDomain.UnhandledException, AddressOf CurrentDomain_UnhandledException
        AddHandler AppDomain.CurrentDomain.UnhandledException, AddressOf CurrentDomain_UnhandledException

        'reset the progress form and log the output file
        Me.Invoke(New MultithreadedFormUpdate(AddressOf InitializeProgressForm))

        Try
            ' OpenOrCreate together with the seek to the end appends a header for this run to the
            ' existing log in the output folder.
            Using logStream As FileStream = File.Open(Path.Combine(BaseOutputPath, "TheoraConverterDotNet.log"), FileMode.OpenOrCreate, FileAccess.ReadWrite)
                logStream.Seek(0, SeekOrigin.End)
                Dim writer As New StreamWriter(logStream)

                writer.WriteLine("----------------------------------------------------------------------------")
                writer.WriteLine("Theora Converter .NET")
                writer.Write(Now.ToLongDateString)
                writer.Write(" ")
                writer.WriteLine(Now.ToLongTimeString)
                writer.WriteLine()
                writer.WriteLine("ffmpeg2theora options: ")
                writer.WriteLine(Arguments)
                writer.Write("Output Folder: ")
                writer.WriteLine(BaseOutputPath)

                writer.Flush()
                writer.Close()
            End Using
        Catch ex As Exception
            ' This runs on the worker thread, so the error is written to the progress log through
            ' Invoke on the UI thread.
            frmProg.Invoke(New Action(Of String)(AddressOf frmProg.txtLog.AppendText), "Error logging to file: " + ex.Message)
        End Try

        ' encode each file in the input files listing
        For i As Integer = LBound(InputFilePaths) To UBound(InputFilePaths)

            'if AbortedAll = true then the user
            'has chosen to abort all encodings, in this case exit this sub completely
            If AbortedAll Then Exit Sub

            'wait here for the next available thread for this file
            semaphore.WaitOne()

            'exit the sub here if a abort all is pending
            If AbortedAll Then Exit Sub

            'check if the backgroundworker thread has been cancelled
            If worker.CancellationPending Then Exit For

            'log to the screen the beginning of the current file
            Me.Invoke(New MultithreadedFormUpdate2(AddressOf LogCurrentFileStart), i)

            'create a new process object to run the current input file
            Dim procInfo As New ProcessInfo

            ' formatArgs combines the input path, the shared argument string and the output path
            ' in one command line; the three arrays are read at the same index, so they must stay
            ' parallel.
            procInfo.Arguments = String.Format(formatArgs, InputFilePaths(i), Arguments, OutputFilePaths(i))
            ' StartTime is taken just before the process starts and is compared with EndTime in
            ' LogTheFileCompletion.
            procInfo.StartTime = Now

            procInfo.OutputFile = OutputFilePaths(i)
            procInfo.OutputFileName = OutputFileNames(i)

            procInfo.InputFile = InputFilePaths(i)
            ' FileNumber is one-based, so the first file in the list is number 1.
            procInfo.FileNumber = i + 1

            ' Returns once the process is started and its window minimised; the slot taken from
            ' the semaphore is given back only when the process exits or all encodings are
            ' aborted.
            StartNewProcess(procInfo)
        Next
    End Sub

    ''' <summary>
    ''' Writes the encoder path, the argument string and the exception message to both the progress
    ''' log and the log file.
    ''' </summary>
    Friend Sub CurrentDomain_UnhandledException(ByVal sender As Object, ByVal e As UnhandledExceptionEventArgs)
        frmProg.txtLog.AppendText(String.Format(formatUnhandledException, commandInterpreter, Arguments, vbNewLine, CType(e.ExceptionObject, Exception).Message, vbNewLine))
        LogToFile(String.Format(formatUnhandledException, commandInterpreter, Arguments, vbNewLine, CType(e.ExceptionObject, Exception).Message, vbNewLine))
    End Sub

    ''' <summary>
    ''' Logs like the domain handler, then sets ExitApplication to False so the application keeps
    ''' running after the exception.
    ''' </summary>
    Friend Sub CurrentThread_UnhandledException(ByVal sender As Object, ByVal e As Microsoft.VisualBasic.ApplicationServices.UnhandledExceptionEventArgs)
        frmProg.txtLog.AppendText(String.Format(formatUnhandledException, commandInterpreter, Arguments, vbNewLine, e.Exception.Message, vbNewLine))
        LogToFile(String.Format(formatUnhandledException, commandInterpreter, Arguments, vbNewLine, e.Exception.Message, vbNewLine))
        e.ExitApplication = False
    End Sub

    ''' <summary>
    ''' Starts a new encode instance
    ''' </summary>
    Protected Sub StartNewProcess(ByVal info As ProcessInfo)

        ' Create a new process.
        Dim proc As New Process()

        ' The process is stored in its ProcessInfo so OnProcessExited and AbortAllEncodings can
        ' find the entry by comparing references.
        info.Process = proc
        ' Without this the Exited event is never raised, and the slot and the pending count would
        ' never be released.
        proc.EnableRaisingEvents = True

        proc.StartInfo.Arguments = info.Arguments
        proc.StartInfo.FileName = commandInterpreter
        ' With UseShellExecute off, the encoder runs directly as the file named by
        ' commandInterpreter.
        proc.StartInfo.UseShellExecute = False
        proc.StartInfo.LoadUserProfile = False
        proc.StartInfo.ErrorDialog = False

        ' Add the new process to the components and ProcessInfos list.
        components.Add(proc)

        ' Safely add the process info
        SyncLock processInfos.SyncRoot
            ' Register the OnExited handler.
            AddHandler proc.Exited, AddressOf OnProcessExited

            ' The handler and the list entry are added before Start, so a process that exits at
            ' once still finds its entry in OnProcessExited.
            processInfos.Add(info)
        End SyncLock

        ' Start the process.
        proc.Start()
        'decrease the processes's priority
        proc.PriorityClass = ProcessPriorityClass.Idle

        ' Waits half a second so the new process has time to create its window before
        ' MainWindowHandle is read for minimising.
        Thread.Sleep(500)

        'add the minimize command here
        Common.ShowWindow(proc.MainWindowHandle, Common.WindowStates.SHOWMINIMIZED)
    End Sub

    ''' <summary>
    ''' Called when a console process exits. Logs the result of the file and
    ''' releases a slot for the next file.
    ''' </summary>
    Protected Sub OnProcessExited(ByVal sender As Object, ByVal e As EventArgs)
        ' Exited is raised on a thread other than the UI thread, so form updates below go through
        ' BeginInvoke.
        Dim theProcess As Process = CType(sender, Process)

        Dim info As ProcessInfo

        SyncLock processInfos.SyncRoot
            For Each info In processInfos
                ' The entry is found by reference; a process whose entry was cleared by
                ' AbortAllEncodings matches nothing, so its slot is not released twice.
                If info.Process Is theProcess Then
                    ' we found our entry.  look for errors

                    If theProcess.ExitCode <> 0 Then
                        ' Any non-zero exit code marks the file as failed, and
                        ' LogTheFileCompletion then reports this message.
                        info.ErrorMessage = String.Format("Error processing file{0}: {1} {2}", theProcess.ExitCode, theProcess.StartInfo.FileName, theProcess.StartInfo.Arguments)
                    End If

                    'log the file completetion; BeginInvoke, as the window may be waiting for
                    'this lock in Abort All or on closing
                    Me.BeginInvoke(New Completion(AddressOf LogTheFileCompletion), info)

                    info.Process.Close()
                    ' Removing from the list during For Each is only sound because the method
                    ' returns before the loop moves on.
                    processInfos.Remove(info)

                    ' The acquired semaphore can be released as soon as a slot becomes
                    ' available.
                    semaphore.Release()
                    'decrease the counter here
                    PendingFilesCounter -= 1
                    ' Only exits that still find their entry decrement the counter, so entries
                    ' removed by AbortAllEncodings never bring it down to zero.
                    If PendingFilesCounter = 0 Then
                        FinishProcessing()
                    End If
                    Return
                End If
            Next
        End SyncLock
    End Sub

    Private Sub FinishProcessing()
        ' Runs the Windows shutdown command, forced and with a 15 second delay, when the user
        ' asked for a shutdown after processing.
        If frmProg.shutdownAfterProcessing Then
            'shutdown the computer here
            Shell("shutdown /s /f /t 15 /d p:0:0 /c ""Theora Converter .NET finished proccessing all files and is shutting down the computer as requested.""", AppWinStyle.MinimizedFocus)
        End If

        If frmProg.Visible Then
            'invoke the form to show the end of processing label; this runs under the list
            'lock, so BeginInvoke, as for the file completion
            frmProg.BeginInvoke(New MultithreadedFormUpdate(AddressOf frmProg.InvokedFinishProcessingWithSpeed))
        Else
            ' With the progress form hidden, nothing is invoked; only the finished flag on that
            ' form is set.
            frmProg.finished = True
        End If
    End Sub

    Private Sub BackgroundWorker1_DoWork(ByVal sender As Object, ByVal e As System.ComponentModel.DoWorkEventArgs) Handles BackgroundWorker1.DoWork
        ' Encode runs on the BackgroundWorker thread, which is why it updates the forms through
        ' Invoke.
        Encode(sender, e)
    End Sub

    ''' <summary>
    ''' Resets the progress form and logs the output folder
    ''' </summary>
    Private Sub InitializeProgressForm()
        ' The label values are written as text, and LogCurrentFileStart later parses the file
        ' number label back into an integer.
        frmProg.txtLog.AppendText(String.Format(formatOutputDir, BaseOutputPath, vbNewLine))
        frmProg.lblCurrentFileNumber.Text = "0"
        frmProg.lblTotalFiles.Text = InputFilePaths.Length.ToString
    End Sub

    Private Sub LogCurrentFileStart(ByVal fileIndex As Integer)
        ' oneMegaByte is 1024 * 1024, so 5242880 bytes is shown as 5.0.
        frmProg.txtLog.AppendText(String.Format(formatConverting, vbNewLine, InputFileNames(fileIndex), InputFileSizes(fileIndex) / oneMegaByte))
        LogToFile(String.Format(formatConverting, vbNewLine, InputFileNames(fileIndex), InputFileSizes(fileIndex) / oneMegaByte))
        ' The current file number is kept only in the label text and is parsed and incremented for
        ' each started file.
        frmProg.lblCurrentFileNumber.Text = (Integer.Parse(frmProg.lblCurrentFileNumber.Text) + 1).ToString
    End Sub

    Private Sub LogTheFileCompletion(ByVal info As ProcessInfo)
        ' EndTime is set when the UI thread runs this queued call, not at the exact exit, so a
        ' busy UI adds to the time shown.
        info.EndTime = Now
        ' A file that ran from 10:00:00 to 10:04:30 gives a TotalMinutes of 4.5 in the message.
        Dim length As TimeSpan = info.EndTime - info.StartTime
        Completed += 1

        'set up the fileinfo object so that we can get the output file size
        If My.Computer.FileSystem.FileExists(info.OutputFile) AndAlso String.IsNullOrEmpty(info.ErrorMessage) Then
            Dim fiOutputFile As IO.FileInfo = My.Computer.FileSystem.GetFileInfo(info.OutputFile)
            'done with this file, display on the screen that the file is completed
            'if the abort all button has been pressed then display this message next
            If AbortedAll Then
                frmProg.txtLog.AppendText(String.Format(formatAborted, vbNewLine, IO.Path.GetFileName(info.InputFile), fiOutputFile.Length / oneMegaByte, length.TotalMinutes))
                LogToFile(String.Format(formatAborted, vbNewLine, IO.Path.GetFileName(info.InputFile), fiOutputFile.Length / oneMegaByte, length.TotalMinutes))
            Else
                frmProg.txtLog.AppendText(String.Format(formatCompleted, vbNewLine, info.OutputFileName, fiOutputFile.Length / oneMegaByte, length.TotalMinutes))
                LogToFile(String.Format(formatCompleted, vbNewLine, info.OutputFileName, fiOutputFile.Length / oneMegaByte, length.TotalMinutes))
            End If
        ElseIf Not My.Computer.FileSystem.FileExists(info.OutputFile) Then
            frmProg.txtLog.AppendText(String.Format(formatFileNotFound, vbNewLine, info.OutputFile))
            LogToFile(String.Format(formatFileNotFound, vbNewLine, info.OutputFile))
        ElseIf Not String.IsNullOrEmpty(info.ErrorMessage) Then
            frmProg.txtLog.AppendText(String.Format(formatErrorMessage, vbNewLine, info.OutputFile, info.ErrorMessage))
            LogToFile(String.Format(formatErrorMessage, vbNewLine, info.OutputFile, info.ErrorMessage))
        End If
    End Sub

    Friend Sub LogToFile(ByVal logMessage As String)
        'create a log in the output directory
        Try
            ' Each call opens, appends one line and closes the log, so messages from different
            ' files are not held in a buffer.
            Using logStream As FileStream = File.Open(Path.Combine(BaseOutputPath, "TheoraConverterDotNet.log"), FileMode.OpenOrCreate, FileAccess.ReadWrite)
                logStream.Seek(0, SeekOrigin.End)
                Dim writer As New StreamWriter(logStream)
                ' Carriage returns are trimmed before line feeds, so a message that begins with
                ' vbNewLine loses both of its characters.
                writer.WriteLine(logMessage.Trim(vbCr).Trim(vbLf))
                writer.Flush()
                writer.Close()
            End Using
        Catch ex As Exception
            ' Write failures go to the progress log only and are not thrown on to the caller.
            frmProg.txtLog.AppendText("error logging to file: " + ex.Message)
        End Try
    End Sub

    Public Sub AbortAllEncodings()

        ' Set before taking the lock, so Encode stops at its next check, including right after its
        ' semaphore wait returns.
        AbortedAll = True

        'get unique access to the process info list
        SyncLock processInfos.SyncRoot

            For Each info As ProcessInfo In processInfos
                If Not info.Process Is Nothing AndAlso Not info.Process.HasExited Then
                    ' Only processes that are still running are killed; entries whose process has
                    ' already exited are still counted below.
                    info.Process.Kill()
                    info.Process.Close()
                End If
            Next
            'release the semaphore slots that the killed encodes held
            If processInfos.Count > 0 Then semaphore.Release(processInfos.Count)
            'clear the list of processes
            processInfos.Clear()

        End SyncLock
    End Sub

    Private Sub frmMain_FormClosed(ByVal sender As Object, ByVal e As System.Windows.Forms.FormClosedEventArgs) Handles Me.FormClosed
        ' Closing the main form kills any encoders still running.
        AbortAllEncodings()
    End Sub
End Class
