Imports System.Reflection

''' <summary>
''' Exercises the main window's options, file list, output naming and dialogs without running a
''' batch.
''' </summary>
Public Class MainWindowTests

    <Fact>
    Public Sub StartOpensTheTabsWithTheLastFoldersAndTheDefaultOptions()
        Dim settings = Global.TheoraConverterDotNet.My.MySettings.Default
        settings.LastUsedInputFolder = "/media/in"
        ' The settings are set before the window is shown, so the values it loads on start are
        ' known.
        settings.LastUsedOutputFolder = "/media/out"
        Using form As frmMain = ShowMainWindow()
            Assert.Equal(8, form.TabControl.TabPages.Count)
            Assert.Equal("/media/out", form.txtOutputPath.Text)
            Assert.Equal("/media/in", form.dlgInputFiles.InitialDirectory)
            Assert.Equal(4, form.cmbPostProcessingPresets.Items.Count)
            Assert.Equal("default", form.cmbPostProcessingPresets.SelectedValue)
            Assert.StartsWith(" --videobitrate 1000 --pp default --audiobitrate 128 --two-pass --soft-target", form.txtArguments.Text)
        End Using
        ' Reload drops the unsaved values so that later tests see the stored settings.
        settings.Reload()
    End Sub

    <Fact>
    Public Sub OptionStringFollowsTheTabsAndAPresetReplacesVideoAndAudio()
        Using form As frmMain = ShowMainWindow()
            form.optVideoQuality.Checked = True
            form.txtVideoQuality.Text = "7"
            form.chkResize.Checked = True
            form.cmbWidth.Text = "320"
            form.chkNoAudio.Checked = True
            ' The title is trimmed, its inner quotes are escaped with backslashes, and the whole
            ' value is wrapped in quotes.
            form.txtMetaTitle.Text = " My ""best"" clip "
            Assert.Contains(" --videoquality 7 --width 320 --pp default --audiobitrate 128 --noaudio --contact ", form.Arguments)
            Assert.EndsWith(" --title ""My \""best\"" clip""", form.Arguments)
            Assert.Equal(form.Arguments, form.txtArguments.Text)

            ' Preset 1 replaces the video and audio options with "-p preview", while the metadata
            ' options such as the title are kept.
            form.ddlPreset.SelectedIndex = 1
            Assert.StartsWith("-p preview --contact ", form.Arguments)
            Assert.DoesNotContain("--videoquality", form.Arguments)
            Assert.DoesNotContain("--noaudio", form.Arguments)
            Assert.EndsWith(" --title ""My \""best\"" clip""", form.Arguments)
        End Using
    End Sub

    <Fact>
    Public Sub PostprocessingNoneWritesTheCheckedFiltersAndAPresetStandsInForThem()
        Using form As frmMain = ShowMainWindow()
            ' Index 0 is the "none" preset, so the checked filters are written out one by one.
            form.cmbPostProcessingPresets.SelectedIndex = 0
            form.chkVdeblock.Checked = True
            ' A checked vdeblock filter defaults to autoq:32:39, where
            ' txtDeblockingDifferenceFactor supplies the first number.
            Assert.Contains(" --pp vdeblock:autoq:32:39 --audiobitrate ", form.Arguments)

            form.chkVdeblock.Checked = False
            form.chkHdeblock.Checked = True
            form.txtDeblockingDifferenceFactor.Text = "20"
            Assert.Contains(" --pp hdeblock:autoq:20:39 --audiobitrate ", form.Arguments)

            form.chkHdeblock.Checked = False
            form.chkDering.Checked = True
            form.chkLinblenddeint.Checked = True
            ' Several filters are joined by commas, and each carries autoq.
            Assert.Contains(" --pp dering:autoq,linblenddeint:autoq --audiobitrate ", form.Arguments)

            form.cmbPostProcessingPresets.SelectedIndex = 2
            ' Preset 2 writes "fast" in place of dering, while the checked linblenddeint filter is
            ' still appended.
            Assert.Contains(" --pp fast,linblenddeint:autoq --audiobitrate ", form.Arguments)
        End Using
    End Sub

    <Fact>
    Public Sub OutputNamesTakeTheExtensionSpacesCapitalsAndSourceFolder()
        Dim source As String = Path.Combine(NewFolder(), "Trip")
        Directory.CreateDirectory(source)
        Dim output As String = NewFolder()
        Using form As frmMain = ShowMainWindow()
            form.lstFiles.Items.Add(MakeClip(Path.Combine(source, "my_first_clip.avi")))
            form.lstFiles.Items.Add(Path.Combine(source, "gone.avi"))
            form.dlgOutputFolder.SelectedPath = output
            form.txtOutputPath.Text = output
            form.cmbFileExtension.Text = ".ogg"
            form.chkReplaceUnderscores.Checked = True
            form.chkCapitalise.Checked = True
            ' With these set, my_first_clip.avi becomes "My First Clip.ogg" inside a Trip folder
            ' under the output folder.
            form.chkCopySourceFolder.Checked = True

            ' GetOutputFileNames builds its names from the inputs read here, so this call comes
            ' first.
            form.GetInputFiles()
            Assert.True(form.GetOutputFileNames())

            Dim paths As String() = DirectCast(Field(form, "OutputFilePaths"), String())
            Assert.Equal(Path.Combine(output, "Trip", "My First Clip.ogg"), paths(0), ignoreCase:=True)
            ' The path comparisons ignore case, so this line checks that the capitals were
            ' actually applied.
            Assert.Contains("My First Clip", paths(0))
            ' A missing input still gets an output name.
            Assert.Equal(Path.Combine(output, "Trip", "Gone.ogg"), paths(1), ignoreCase:=True)
            ' Building the names also creates the copied source folder.
            Assert.True(Directory.Exists(Path.Combine(output, "Trip")))
        End Using
    End Sub

    <Fact>
    Public Sub DropAddsMediaFilesFromFoldersOnceAndRemoveTakesThemOff()
        Dim folder As String = NewFolder()
        Directory.CreateDirectory(Path.Combine(folder, "sub"))
        Dim clip As String = Path.Combine(folder, "a.avi")
        File.WriteAllText(clip, "")
        File.WriteAllText(Path.Combine(folder, "notes.txt"), "")
        File.WriteAllText(Path.Combine(folder, "sub", "b.MKV"), "")
        Using form As frmMain = ShowMainWindow()
            Dim drop As New DragEventArgs(New DataObject(DataFormats.FileDrop, New String() {folder, clip}), 0, 0, 0, DragDropEffects.Copy, DragDropEffects.Copy)
            ' OnDragDrop is protected, so it is invoked through reflection to raise the list's
            ' DragDrop handler with a folder and a file.
            GetType(Control).GetMethod("OnDragDrop", BindingFlags.NonPublic Or BindingFlags.Instance).Invoke(form.lstFiles, New Object() {drop})
            ' The folder is searched recursively, notes.txt is skipped, the upper-case .MKV is
            ' accepted, and a.avi, reached both through the folder and directly, is listed once.
            Assert.Equal(New Object() {clip, Path.Combine(folder, "sub", "b.MKV")}, form.lstFiles.Items.Cast(Of Object)())

            form.lstFiles.SelectedIndex = 0
            form.cmdRemove.PerformClick()
            Assert.Equal(New Object() {Path.Combine(folder, "sub", "b.MKV")}, form.lstFiles.Items.Cast(Of Object)())

            form.cmdClear.PerformClick()
            Assert.Empty(form.lstFiles.Items)
        End Using
    End Sub

    <Fact>
    Public Sub AddTakesSeveralFilesOnceAndBrowseChoosesTheOutputFolder()
        Dim folder As String = NewFolder()
        Dim first As String = Path.Combine(folder, "a.avi")
        Dim second As String = Path.Combine(folder, "b.avi")
        File.WriteAllText(first, "")
        File.WriteAllText(second, "")
        Dim settings = Global.TheoraConverterDotNet.My.MySettings.Default
        Using form As frmMain = ShowMainWindow()
            form.lstFiles.Items.Add(first)
            ' Two quoted paths are typed into the open dialog's empty file-name box; a.avi is
            ' already listed, so only b.avi is added.
            AnswerNextDialog(Sub(dialog) Controls(dialog).OfType(Of ComboBox)().First(Function(c) c.Text = "").Text = String.Format("""{0}"" ""{1}""", first, second), "Open")
            form.cmdAdd.PerformClick()
            Assert.Equal(New Object() {first, second}, form.lstFiles.Items.Cast(Of Object)())
            Assert.Equal(folder, settings.LastUsedInputFolder)

            form.dlgOutputFolder.SelectedPath = folder
            ' SelectedPath was set beforehand, so pressing OK copies it into txtOutputPath and the
            ' settings.
            AnswerNextDialog(Sub(dialog) Return, "OK")
            form.cmdOutputPath.PerformClick()
            Assert.Equal(folder, form.txtOutputPath.Text)
            Assert.Equal(folder, settings.LastUsedOutputFolder)
        End Using
    End Sub

    <Fact>
    Public Sub AboutOpensABoxThatOKCloses()
        Using form As frmMain = ShowMainWindow()
            form.cmdAbout.PerformClick()
            ' The About box is looked for only after pending window messages have been processed.
            Application.DoEvents()
            Dim about As frmAbout = Application.OpenForms.OfType(Of frmAbout)().Single()
            Assert.Equal("TheoraConverterDotNet", about.lblProductName.Text)
            about.cmdOK.PerformClick()
            Application.DoEvents()
            Assert.Empty(Application.OpenForms.OfType(Of frmAbout)())
        End Using
    End Sub

End Class
