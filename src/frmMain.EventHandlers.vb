' Event handlers for the main form of a batch media conversion front end. Load fills the
' post-processing combo boxes, restores the last used folders and settles the preset-dependent
' group state. The file list is filled from an open-file dialog or by drag and drop, where dropped
' folders are walked recursively and only known media extensions are kept. Almost every option
' control rebuilds the argument set through ConstructArguments whenever it changes, so the
' arguments always track the form. cmdStart then gathers input and output names, confirms
' overwrites, rebuilds the arguments once more, hides this form and hands the batch to
' BackgroundWorker1 with a progress form showing.
Imports System.IO
Imports System.ComponentModel
Imports System.Collections.Specialized


Partial Public Class frmMain
    Inherits System.Windows.Forms.Form


    ''' <summary>
    ''' Delegate signatures shared with the rest of the partial class: one with no argument, one
    ''' taking an index, one taking a Process by reference, and one that receives a ProcessInfo on
    ''' completion.
    ''' </summary>
    Public Delegate Sub MultithreadedFormUpdate()
    Public Delegate Sub MultithreadedFormUpdate2(ByVal index As Integer)
    Public Delegate Sub MultithreadedFormUpdate3(ByRef process As Process)
    Public Delegate Sub Completion(ByVal info As ProcessInfo)

    ''' <summary>
    ''' Order matters here: every combo gets its DataSource before ValueMember, DisplayMember and
    ''' SelectedIndex are set, and the preset handler runs only after all option combos are bound.
    ''' </summary>
    Private Sub frmMain_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load

        ' Appends only the major and minor version parts, so version 2.3.x.x adds " 2.3" to the
        ' caption set in the designer.
        Me.Text = Me.Text + String.Format(" {0}.{1}", My.Application.Info.Version.Major, My.Application.Info.Version.Minor)
        ' AppPath is a form-level field, filled once here for use by other members of the class.
        AppPath = My.Application.Info.DirectoryPath

        ' Set last used input dir
        dlgInputFiles.InitialDirectory = My.Settings.LastUsedInputFolder
        ' Set last used output dir
        dlgOutputFolder.SelectedPath = My.Settings.LastUsedOutputFolder
        ' Load text box with saved out directory
        Me.txtOutputPath.Text = Me.dlgOutputFolder.SelectedPath

        ' Set media file extensions
        Me.MediaFileExtensions.AddRange(New String() {".mkv", ".avi", ".mpg", ".mov", ".dat", ".vob", ".flv", ".swf", ".rm", ".wmv", ".ogm", ".ogg", ".ogv", ".mp4", ".mp3", ".wav", ".ram"})

        ' Fill post processing combo box
        Me.cmbPostProcessingPresets.DataSource = _
            New Item() { _
            New Item("", "(None)"), _
            New Item("default", "default - hdeblock:autoq, vdeblock:autoq, dering:autoq"), _
            New Item("fast", "fast - x1hdeblock:autoq, x1vdeblock:autoq, dering:autoq"), _
            New Item("ac", "ac - hadeblock:auotq (difference factor: 128, flatness threshold: 7) vadeblock:autoq, dering:autoq") _
            }
        ' Binding Value and Text makes SelectedValue return the preset token string that
        ' cmbPostProcessingPresets_SelectedIndexChanged compares against "default".
        Me.cmbPostProcessingPresets.ValueMember = "Value"
        Me.cmbPostProcessingPresets.DisplayMember = "Text"
        ' Index 1 is the "default" preset, so the form opens with the horizontal deblocking,
        ' experimental and deringing groups disabled.
        Me.cmbPostProcessingPresets.SelectedIndex = 1

        ' One option list serves all thirteen filter combos, each using the same Value and Text
        ' members.
        Dim postprocOptions As Item() = { _
      New Item("autoq", "autoq - CPU power dependent enabler"), _
      New Item("noluma", "noluma - luma filtering disabled"), _
      New Item("chrom", "chrom - chrominance filtering enabled"), _
      New Item("nochrom", "nochrom - chrominance filtering disabled") _
      }

        ' Each combo gets its own shallow copy of the array; combos bound to the same list share a
        ' currency manager in the form's BindingContext, so a selection in one would move all the
        ' others with it.
        Me.cmbCubicipoldeint.DataSource = postprocOptions.Clone
        Me.cmbDeringing.DataSource = postprocOptions.Clone
        Me.cmbFfmpegdeint.DataSource = postprocOptions.Clone
        Me.cmbHadeblock.DataSource = postprocOptions.Clone
        Me.cmbHdeblock.DataSource = postprocOptions.Clone
        Me.cmbLinblenddeint.DataSource = postprocOptions.Clone
        Me.cmbLinipoldeint.DataSource = postprocOptions.Clone
        Me.cmbLowpass5.DataSource = postprocOptions.Clone
        Me.cmbMediandeint.DataSource = postprocOptions.Clone
        Me.cmbVadeblock.DataSource = postprocOptions.Clone
        Me.cmbVdeblock.DataSource = postprocOptions.Clone
        Me.cmbX1hdeblock.DataSource = postprocOptions.Clone
        Me.cmbX1vdeblock.DataSource = postprocOptions.Clone

        Me.cmbCubicipoldeint.ValueMember = "Value"
        Me.cmbCubicipoldeint.DisplayMember = "Text"
        Me.cmbDeringing.ValueMember = "Value"
        Me.cmbDeringing.DisplayMember = "Text"
        Me.cmbFfmpegdeint.ValueMember = "Value"
        Me.cmbFfmpegdeint.DisplayMember = "Text"
        Me.cmbHadeblock.ValueMember = "Value"
        Me.cmbHadeblock.DisplayMember = "Text"
        Me.cmbHdeblock.ValueMember = "Value"
        Me.cmbHdeblock.DisplayMember = "Text"
        Me.cmbLinblenddeint.ValueMember = "Value"
        Me.cmbLinblenddeint.DisplayMember = "Text"
        Me.cmbLinipoldeint.ValueMember = "Value"
        Me.cmbLinipoldeint.DisplayMember = "Text"
        Me.cmbLowpass5.ValueMember = "Value"
        Me.cmbLowpass5.DisplayMember = "Text"
        Me.cmbMediandeint.ValueMember = "Value"
        Me.cmbMediandeint.DisplayMember = "Text"
        Me.cmbVadeblock.ValueMember = "Value"
        Me.cmbVadeblock.DisplayMember = "Text"
        Me.cmbVdeblock.ValueMember = "Value"
        Me.cmbVdeblock.DisplayMember = "Text"
        Me.cmbX1hdeblock.ValueMember = "Value"
        Me.cmbX1hdeblock.DisplayMember = "Text"
        Me.cmbX1vdeblock.ValueMember = "Value"
        Me.cmbX1vdeblock.DisplayMember = "Text"

        ' Called directly, with no sender, so the group enablement and the arguments are computed
        ' once every combo above is bound, whether or not the earlier assignments raised the
        ' event.
        cmbPostProcessingPresets_SelectedIndexChanged(Nothing, EventArgs.Empty)

        ' Both pickers start at the start picker's MinDate; the end picker is later copied from
        ' the start value the first time it is enabled (see
        ' chkPartialEnableEndTime_CheckedChanged).
        PartialExtractStartTime.Value = PartialExtractStartTime.MinDate
        PartialExtractEndTime.Value = PartialExtractStartTime.MinDate
    End Sub

    Private Sub cmdAbout_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdAbout.Click
        frmAbout.Show()
    End Sub

    ''' <summary>
    ''' End stops the whole application at once instead of closing the form in the usual way.
    ''' </summary>
    Private Sub cmdQuit_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdQuit.Click
        If MsgBox("Are you sure you want to quit?", MsgBoxStyle.YesNo) = MsgBoxResult.Yes Then
            End
        End If
    End Sub

    ''' <summary>
    ''' The dialog result is not checked, so on Cancel the unchanged SelectedPath is written back to
    ''' the text box and saved again.
    ''' </summary>
    Private Sub cmdOutputPath_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdOutputPath.Click
        Me.dlgOutputFolder.ShowDialog()
        Me.txtOutputPath.Text = Me.dlgOutputFolder.SelectedPath

        ' Save application settings of last used Output dir 
        My.Settings.LastUsedOutputFolder = Me.dlgOutputFolder.SelectedPath
        ' Saving straight away keeps the folder even if the application later stops through End.
        My.Settings.Save()
    End Sub

    ''' <summary>
    ''' FileOk fires only when the user confirms a selection, so FileNames has at least one entry;
    ''' the folder of the first selected file is remembered as the next start folder.
    ''' </summary>
    Private Sub dlgInputFiles_FileOk(ByVal sender As Object, ByVal e As System.ComponentModel.CancelEventArgs) Handles dlgInputFiles.FileOk
        ' Save application settings of last used Input dir
        My.Settings.LastUsedInputFolder = Path.GetDirectoryName(Me.dlgInputFiles.FileNames(0))
        My.Settings.Save()
    End Sub

    ''' <summary>
    ''' Steps run in a fixed order: input names, then output names, then the overwrite check, then a
    ''' final argument rebuild; a False result from either check leaves the form open and starts
    ''' nothing.
    ''' </summary>
    Private Sub cmdStart_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdStart.Click
        ' An empty list is refused before any names are gathered.
        If Me.lstFiles.Items.Count <> 0 Then
            'list filenames globally
            GetInputFiles()

            'get output file basename
            If GetOutputFileNames() Then
                If OverwriteOutputFileDuplicates() Then
                    ' Rebuilt once more so the run uses the form's state as it is at the moment
                    ' Start is pressed.
                    ConstructArguments()
                    ' start process if = true
                    Hide()
                    ' frmProg is a form-level field that is replaced with a fresh progress form on
                    ' every start and owned by this hidden form.
                    frmProg = New frmProgress
                    frmProg.Owner = Me
                    frmProg.Show()
                    ' The conversion runs on the worker thread; RunWorkerAsync raises
                    ' InvalidOperationException if the worker is still busy, and the main form is
                    ' hidden while it runs.
                    BackgroundWorker1.RunWorkerAsync()
                End If
            End If
        Else
            ' back to the guis - we have no files
            MsgBox("Please add file(s) to convert", MsgBoxStyle.Exclamation)
        End If
    End Sub

    ''' <summary>
    ''' Files picked here skip the media extension filter used for dropped files.
    ''' </summary>
    Private Sub cmdAdd_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdAdd.Click
        If Me.dlgInputFiles.ShowDialog() = DialogResult.OK Then
            ' Each picked path is compared with every list entry as an exact, case-sensitive
            ' string; the inner loop keeps scanning after a match but only the flag matters.
            For Each File As String In Me.dlgInputFiles.FileNames
                Dim Unique As Boolean = True

                For i As Integer = 0 To (Me.lstFiles.Items.Count - 1)
                    If File = Me.lstFiles.Items(i).ToString Then
                        Unique = False
                    End If
                Next i

                If Unique Then
                    Me.lstFiles.Items.Add(File)
                End If
            Next
        End If
    End Sub

    ''' <summary>
    ''' Always removes the first selected index, because each removal shifts the later indices and
    ''' drops that item from the selection; with nothing selected the loop does not run.
    ''' </summary>
    Private Sub cmdRemove_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdRemove.Click
        While (Me.lstFiles.SelectedItems.Count > 0)
            Dim index As Integer = Me.lstFiles.SelectedIndices(0)
            Me.lstFiles.Items.RemoveAt(index)
        End While
    End Sub

    Private Sub cmdClear_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdClear.Click
        Me.lstFiles.Items.Clear()
    End Sub


    ''' <summary>
    ''' Dropped paths are sorted first, so top-level items are added in string sort order regardless
    ''' of the order Explorer supplies them in.
    ''' </summary>
    Private Sub lstFiles_DragDrop(ByVal sender As Object, ByVal e As System.Windows.Forms.DragEventArgs) Handles lstFiles.DragDrop
        Try
            Dim values() As String = DirectCast(e.Data.GetData(DataFormats.FileDrop), String())

            Array.Sort(values)

            For Each value In values
                ProcessFilesRecursive(value)
            Next

        Catch ex As Exception
            ' Any failure, such as a folder that cannot be listed, shows one generic message;
            ' items added before the failure stay in the list.
            MessageBox.Show("Error on Drag/Drop")
        End Try
    End Sub

    ''' <summary>
    ''' A file is added if its lowercased extension is known and it is not already listed; a folder
    ''' is handled by processing its files first, then each subfolder depth-first. Paths that are
    ''' neither file nor folder, and non-media files, are skipped silently. Example: dropping folder
    ''' A holding x.MP4, notes.txt and subfolder B with y.mkv adds x.MP4 (".mp4" matches) and then
    ''' y.mkv.
    ''' </summary>
    Private Sub ProcessFilesRecursive(ByVal itemPath As String)
        ' The flag is local, so each call starts from "not listed".
        Dim exist As Boolean = False
        If My.Computer.FileSystem.FileExists(itemPath) Then

            ' Is media file?
            If MediaFileExtensions.Contains(Path.GetExtension(itemPath).ToLowerInvariant) Then
                ' Check duplicates
                For Each TmpItem In Me.lstFiles.Items
                    ' Case-sensitive, so the same path in different casing is listed twice.
                    If DirectCast(TmpItem, String) = itemPath Then
                        exist = True
                        Exit For
                    End If
                Next

                ' Add to list 
                If exist = False Then
                    Me.lstFiles.Items.Add(itemPath)
                End If
            Else
                ' not media file
            End If

        ElseIf My.Computer.FileSystem.DirectoryExists(itemPath) Then
            ' Files inside one folder keep the order Directory.GetFiles returns; only the
            ' top-level dropped items were sorted.
            For Each tmpfile As String In Directory.GetFiles(itemPath)
                ProcessFilesRecursive(tmpfile)
            Next
            ' Recursion depth follows folder nesting depth; an unreadable subfolder throws up to
            ' the DragDrop handler's catch.
            For Each tmpdir As String In Directory.GetDirectories(itemPath)
                ProcessFilesRecursive(tmpdir)
            Next

        End If

    End Sub

    ''' <summary>
    ''' Copy is offered only for file drops; for any other data Effect stays None, so the drop is
    ''' refused and DragDrop never fires.
    ''' </summary>
    Private Sub lstFiles_DragEnter(ByVal sender As Object, ByVal e As System.Windows.Forms.DragEventArgs) Handles lstFiles.DragEnter
        If e.Data.GetDataPresent(DataFormats.FileDrop) Then
            e.Effect = DragDropEffects.Copy
        End If
    End Sub

    Private Sub SaveCurrentSettingsToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles SaveCurrentSettingsToolStripMenuItem.Click

    End Sub

    Private Sub LoadSettingsToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles LoadSettingsToolStripMenuItem.Click
        LoadSettingsToolStripMenuItem.DropDownItems.Add(New ToolStripMenuItem("setting to load"))
    End Sub

    ''' <summary>
    ''' Only the "default" token disables the three groups; "(None)", "fast" and "ac" all enable
    ''' them. The arguments are rebuilt either way.
    ''' </summary>
    Private Sub cmbPostProcessingPresets_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmbPostProcessingPresets.SelectedIndexChanged
        If cmbPostProcessingPresets.SelectedValue.ToString() = "default" Then
            grpHDeblocking.Enabled = False
            grpExperimental.Enabled = False
            grpDeringing.Enabled = False
        Else
            grpHDeblocking.Enabled = True
            grpExperimental.Enabled = True
            grpDeringing.Enabled = True
        End If
        ConstructArguments()
    End Sub

    ''' <summary>
    ''' Every remaining option handler in this file rebuilds the arguments, some after first
    ''' enabling or disabling the controls that depend on them.
    ''' </summary>
    Private Sub chkDering_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles chkDering.CheckedChanged
        ConstructArguments()
    End Sub

    Private Sub chkHdeblock_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles chkHdeblock.CheckedChanged
        ConstructArguments()
    End Sub

    Private Sub chkHadeblock_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles chkHadeblock.CheckedChanged
        ConstructArguments()
    End Sub

    Private Sub chkVdeblock_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles chkVdeblock.CheckedChanged
        ConstructArguments()
    End Sub

    Private Sub chkVadeblock_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles chkVadeblock.CheckedChanged
        ConstructArguments()
    End Sub

    Private Sub chkX1hdeblock_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles chkX1hdeblock.CheckedChanged
        ConstructArguments()
    End Sub

    Private Sub chkX1vdeblock_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles chkX1vdeblock.CheckedChanged
        ConstructArguments()
    End Sub

    Private Sub txtDeblockingDifferenceFactor_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtDeblockingDifferenceFactor.TextChanged
        ConstructArguments()
    End Sub

    Private Sub txtDeblockingFlatnessThreshold_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtDeblockingFlatnessThreshold.TextChanged
        ConstructArguments()
    End Sub

    Private Sub cmbX1hdeblock_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmbX1hdeblock.SelectedIndexChanged
        ConstructArguments()
    End Sub

    Private Sub cmbX1vdeblock_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmbX1vdeblock.SelectedIndexChanged
        ConstructArguments()
    End Sub

    Private Sub chkLinblenddeint_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles chkLinblenddeint.CheckedChanged
        ConstructArguments()
    End Sub

    Private Sub chkLinipoldeint_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles chkLinipoldeint.CheckedChanged
        ConstructArguments()
    End Sub

    Private Sub chkCubicipoldeint_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles chkCubicipoldeint.CheckedChanged
        ConstructArguments()
    End Sub

    Private Sub chkMediandeint_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles chkMediandeint.CheckedChanged
        ConstructArguments()
    End Sub

    Private Sub chkFfmpegdeint_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles chkFfmpegdeint.CheckedChanged
        ConstructArguments()
    End Sub

    Private Sub chkLowpass5_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles chkLowpass5.CheckedChanged
        ConstructArguments()
    End Sub

    Private Sub chkAutolevels_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles chkAutolevels.CheckedChanged
        ConstructArguments()
    End Sub

    Private Sub chkFullyrange_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles chkFullyrange.CheckedChanged
        ConstructArguments()
    End Sub

    Private Sub chkForceQuant_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles chkForceQuant.CheckedChanged
        ConstructArguments()
    End Sub

    Private Sub txtForcedQuantizer_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtForcedQuantizer.TextChanged
        ConstructArguments()
    End Sub

    Private Sub chkTmpnoise_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles chkTmpnoise.CheckedChanged
        ConstructArguments()
    End Sub

    Private Sub txtTemporalNoise1_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtTemporalNoise1.TextChanged
        ConstructArguments()
    End Sub

    Private Sub txtTemporalNoise2_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtTemporalNoise2.TextChanged
        ConstructArguments()
    End Sub

    Private Sub txtTemporalNoise3_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtTemporalNoise3.TextChanged
        ConstructArguments()
    End Sub

    Private Sub ddlPreset_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ddlPreset.SelectedIndexChanged
        ConstructArguments()
    End Sub

    ''' <summary>
    ''' The four crop boxes follow the check box, so the edges can be typed only while cropping is
    ''' on.
    ''' </summary>
    Private Sub chkCrop_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles chkCrop.CheckedChanged
        txtCropBottom.Enabled = chkCrop.Checked
        txtCropLeft.Enabled = chkCrop.Checked
        txtCropRight.Enabled = chkCrop.Checked
        txtCropTop.Enabled = chkCrop.Checked
        ConstructArguments()
    End Sub

    Private Sub chkTwoPass_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles chkTwoPass.CheckedChanged
        ConstructArguments()
    End Sub

    Private Sub chkSoftTarget_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles chkSoftTarget.CheckedChanged
        ConstructArguments()
    End Sub

    Private Sub chkPartial_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles chkPartial.CheckedChanged
        ' The partial range group is usable only while partial extraction is checked.
        If chkPartial.Checked Then
            grpPartialParameters.Enabled = True
        Else
            grpPartialParameters.Enabled = False
        End If
        ConstructArguments()
    End Sub

    ''' <summary>
    ''' RadioButton raises CheckedChanged when it is checked and when it is unchecked, so handling
    ''' optVideoBitrate alone covers both modes.
    ''' </summary>
    Private Sub optVideoBitrate_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles optVideoBitrate.CheckedChanged
        If optVideoBitrate.Checked Then
            txtVideoQuality.Enabled = False
            lblVideoQuality.Enabled = False
            txtVideoBitrate.Enabled = True
            lblVideoBitrate.Enabled = True
            chkTwoPass.Enabled = True
            chkSoftTarget.Enabled = True
        Else
            txtVideoQuality.Enabled = True
            lblVideoQuality.Enabled = True
            txtVideoBitrate.Enabled = False
            lblVideoBitrate.Enabled = False
            ' Two-pass and soft target are cleared before being disabled; each cleared box raises
            ' its own CheckedChanged and rebuilds the arguments, so a disabled option never stays
            ' on.
            chkTwoPass.Checked = False
            chkTwoPass.Enabled = False
            chkSoftTarget.Checked = False
            chkSoftTarget.Enabled = False
        End If
        ConstructArguments()
    End Sub

    Private Sub chkResize_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles chkResize.CheckedChanged
        ' The width and height combos are usable only while resizing is checked.
        If chkResize.Checked Then
            cmbWidth.Enabled = True
            cmbHeight.Enabled = True
        Else
            cmbWidth.Enabled = False
            cmbHeight.Enabled = False
        End If
        ConstructArguments()
    End Sub

    Private Sub chkAspectRatio_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles chkAspectRatio.CheckedChanged
        If chkAspectRatio.Checked Then
            cmbAspectRatio.Enabled = True
        Else
            cmbAspectRatio.Enabled = False
        End If
        ConstructArguments()
    End Sub

    Private Sub chkFrameRate_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles chkFrameRate.CheckedChanged
        If chkFrameRate.Checked Then
            cmbFrameRate.Enabled = True
        Else
            cmbFrameRate.Enabled = False
        End If
        ConstructArguments()
    End Sub

    Private Sub chkKeyInt_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles chkKeyInt.CheckedChanged
        If chkKeyInt.Checked Then
            txtKeyInt.Enabled = True
        Else
            txtKeyInt.Enabled = False
        End If
        ConstructArguments()
    End Sub

    Private Sub chkChannels_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles chkChannels.CheckedChanged
        If chkChannels.Checked Then
            cmbChannels.Enabled = True
        Else
            cmbChannels.Enabled = False
        End If
        ConstructArguments()
    End Sub

    Private Sub chkSampleRate_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles chkSampleRate.CheckedChanged
        If chkSampleRate.Checked Then
            cmbSampleRate.Enabled = True
        Else
            cmbSampleRate.Enabled = False
        End If
        ConstructArguments()
    End Sub

    ''' <summary>
    ''' Same pairing as the video mode, but audio has no dependent check boxes to clear when quality
    ''' mode is chosen.
    ''' </summary>
    Private Sub optAudioBitrate_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles optAudioBitrate.CheckedChanged
        If optAudioBitrate.Checked Then
            txtAudioQuality.Enabled = False
            lblAudioQuality.Enabled = False
            txtAudioBitrate.Enabled = True
            lblAudioBitrate.Enabled = True
        Else
            txtAudioQuality.Enabled = True
            lblAudioQuality.Enabled = True
            txtAudioBitrate.Enabled = False
            lblAudioBitrate.Enabled = False
        End If
        ConstructArguments()
    End Sub

    Private Sub chkContrast_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles chkContrast.CheckedChanged
        If chkContrast.Checked Then
            txtContrast.Enabled = True
        Else
            txtContrast.Enabled = False
        End If
        ConstructArguments()
    End Sub

    Private Sub chkBrightness_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles chkBrightness.CheckedChanged
        If chkBrightness.Checked Then
            txtBrightness.Enabled = True
        Else
            txtBrightness.Enabled = False
        End If
        ConstructArguments()
    End Sub

    Private Sub chkGamma_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles chkGamma.CheckedChanged
        If chkGamma.Checked Then
            txtGamma.Enabled = True
        Else
            txtGamma.Enabled = False
        End If
        ConstructArguments()
    End Sub

    Private Sub chkSaturation_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles chkSaturation.CheckedChanged
        If chkSaturation.Checked Then
            txtSaturation.Enabled = True
        Else
            txtSaturation.Enabled = False
        End If
        ConstructArguments()
    End Sub

    Private Sub txtVideoQuality_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtVideoQuality.TextChanged
        ConstructArguments()
    End Sub

    Private Sub txtVideoBitrate_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtVideoBitrate.TextChanged
        ConstructArguments()
    End Sub

    ''' <summary>
    ''' These six handlers carry no Handles clause, so they run only if attached with AddHandler;
    ''' the time range is otherwise driven by the two pickers' ValueChanged handlers below.
    ''' </summary>
    Private Sub txtStartHour_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs)
        ConstructArguments()
    End Sub

    Private Sub txtStartMinute_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs)
        ConstructArguments()
    End Sub

    Private Sub txtStartSecond_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs)
        ConstructArguments()
    End Sub

    Private Sub txtEndHour_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs)
        ConstructArguments()
    End Sub

    Private Sub txtEndMinute_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs)
        ConstructArguments()
    End Sub

    Private Sub txtEndSecond_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs)
        ConstructArguments()
    End Sub

    Private Sub txtCropLeft_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtCropLeft.TextChanged
        ConstructArguments()
    End Sub

    Private Sub txtCropRight_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtCropRight.TextChanged
        ConstructArguments()
    End Sub

    Private Sub txtCropTop_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtCropTop.TextChanged
        ConstructArguments()
    End Sub

    Private Sub txtCropBottom_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtCropBottom.TextChanged
        ConstructArguments()
    End Sub

    Private Sub cmbWidth_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmbWidth.SelectedIndexChanged
        ConstructArguments()
    End Sub

    Private Sub cmbHeight_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmbHeight.SelectedIndexChanged
        ConstructArguments()
    End Sub

    Private Sub cmbAspectRatio_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmbAspectRatio.SelectedIndexChanged
        ConstructArguments()
    End Sub

    Private Sub cmbFrameRate_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmbFrameRate.SelectedIndexChanged
        ConstructArguments()
    End Sub

    Private Sub txtKeyInt_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtKeyInt.TextChanged
        ConstructArguments()
    End Sub

    Private Sub chkOptimise_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles chkOptimise.CheckedChanged
        ConstructArguments()
    End Sub

    Private Sub txtAudioQuality_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtAudioQuality.TextChanged
        ConstructArguments()
    End Sub

    Private Sub txtAudioBitrate_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtAudioBitrate.TextChanged
        ConstructArguments()
    End Sub

    Private Sub chkNoAudio_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles chkNoAudio.CheckedChanged
        ConstructArguments()
    End Sub

    Private Sub cmbChannels_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmbChannels.SelectedIndexChanged
        ConstructArguments()
    End Sub

    Private Sub cmbSampleRate_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmbSampleRate.SelectedIndexChanged
        ConstructArguments()
    End Sub

    Private Sub txtContrast_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtContrast.TextChanged
        ConstructArguments()
    End Sub

    Private Sub txtBrightness_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtBrightness.TextChanged
        ConstructArguments()
    End Sub

    Private Sub txtGamma_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtGamma.TextChanged
        ConstructArguments()
    End Sub

    Private Sub txtSaturation_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtSaturation.TextChanged
        ConstructArguments()
    End Sub

    Private Sub txtMetaTitle_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtMetaTitle.TextChanged
        ConstructArguments()
    End Sub

    Private Sub txtMetaOrganization_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtMetaOrganization.TextChanged
        ConstructArguments()
    End Sub

    Private Sub txtMetaLocation_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtMetaLocation.TextChanged
        ConstructArguments()
    End Sub

    Private Sub txtMetaLicense_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtMetaLicense.TextChanged
        ConstructArguments()
    End Sub

    Private Sub txtMetaDate_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtMetaDate.TextChanged
        ConstructArguments()
    End Sub

    Private Sub txtMetaCopyright_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtMetaCopyright.TextChanged
        ConstructArguments()
    End Sub

    Private Sub txtMetaContact_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtMetaContact.TextChanged
        ConstructArguments()
    End Sub

    Private Sub txtMetaArtist_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtMetaArtist.TextChanged
        ConstructArguments()
    End Sub

    ''' <summary>
    ''' The start picker is editable only while its check box is on.
    ''' </summary>
    Private Sub chkPartialEnableStartTime_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles chkPartialEnableStartTime.CheckedChanged
        PartialExtractStartTime.Enabled = chkPartialEnableStartTime.Checked
        ConstructArguments()
    End Sub

    ''' <summary>
    ''' The first time the end picker is enabled while defaultEndTime is True, it takes the start
    ''' value so the range does not begin empty or reversed, and the flag is then cleared. Example:
    ''' start 00:10:00, enable end gives end 00:10:00; after unchecking, moving start to 00:20:00
    ''' and checking again, end stays at 00:10:00.
    ''' </summary>
    Private Sub chkPartialEnableEndTime_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles chkPartialEnableEndTime.CheckedChanged
        PartialExtractEndTime.Enabled = chkPartialEnableEndTime.Checked
        If PartialExtractEndTime.Enabled And defaultEndTime Then
            ' Setting Value raises ValueChanged, which rebuilds the arguments once before the
            ' rebuild at the end of this handler.
            PartialExtractEndTime.Value = PartialExtractStartTime.Value
            defaultEndTime = False
        End If
        ConstructArguments()
    End Sub

    ''' <summary>
    ''' Each picker change rebuilds the arguments, including the changes made in code by Load and by
    ''' chkPartialEnableEndTime_CheckedChanged.
    ''' </summary>
    Private Sub PartialExtractStartTime_ValueChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PartialExtractStartTime.ValueChanged
        ConstructArguments()
    End Sub

    Private Sub PartialExtractEndTime_ValueChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PartialExtractEndTime.ValueChanged
        ConstructArguments()
    End Sub
End Class
