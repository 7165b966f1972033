Partial Public Class frmMain
    Inherits System.Windows.Forms.Form

    'Windows Forms Designer
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(TheoraConverterDotNet.frmMain))
        Me.TabControl = New System.Windows.Forms.TabControl()
        Me.tabFiles = New System.Windows.Forms.TabPage()
        Me.lstFiles = New System.Windows.Forms.ListBox()
        Me.GroupBox1 = New System.Windows.Forms.GroupBox()
        Me.chkCopySourceFolder = New System.Windows.Forms.CheckBox()
        Me.txtOutputPath = New System.Windows.Forms.TextBox()
        Me.cmdOutputPath = New System.Windows.Forms.Button()
        Me.GroupBox2 = New System.Windows.Forms.GroupBox()
        Me.Label43 = New System.Windows.Forms.Label()
        Me.cmbFileExtension = New System.Windows.Forms.ComboBox()
        Me.chkCapitalise = New System.Windows.Forms.CheckBox()
        Me.chkReplaceUnderscores = New System.Windows.Forms.CheckBox()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.cmdClear = New System.Windows.Forms.Button()
        Me.cmdRemove = New System.Windows.Forms.Button()
        Me.cmdAdd = New System.Windows.Forms.Button()
        Me.tabVideo1 = New System.Windows.Forms.TabPage()
        Me.GroupBox4 = New System.Windows.Forms.GroupBox()
        Me.Label27 = New System.Windows.Forms.Label()
        Me.Label28 = New System.Windows.Forms.Label()
        Me.chkOptimise = New System.Windows.Forms.CheckBox()
        Me.txtKeyInt = New System.Windows.Forms.TextBox()
        Me.chkKeyInt = New System.Windows.Forms.CheckBox()
        Me.cmbAspectRatio = New System.Windows.Forms.ComboBox()
        Me.chkAspectRatio = New System.Windows.Forms.CheckBox()
        Me.cmbFrameRate = New System.Windows.Forms.ComboBox()
        Me.GroupBox9 = New System.Windows.Forms.GroupBox()
        Me.ComboBox1 = New System.Windows.Forms.ComboBox()
        Me.ComboBox6 = New System.Windows.Forms.ComboBox()
        Me.Label25 = New System.Windows.Forms.Label()
        Me.CheckBox1 = New System.Windows.Forms.CheckBox()
        Me.Label26 = New System.Windows.Forms.Label()
        Me.chkFrameRate = New System.Windows.Forms.CheckBox()
        Me.grpResize = New System.Windows.Forms.GroupBox()
        Me.Label40 = New System.Windows.Forms.Label()
        Me.cmbHeight = New System.Windows.Forms.ComboBox()
        Me.cmbWidth = New System.Windows.Forms.ComboBox()
        Me.Label29 = New System.Windows.Forms.Label()
        Me.Label6 = New System.Windows.Forms.Label()
        Me.chkResize = New System.Windows.Forms.CheckBox()
        Me.Label7 = New System.Windows.Forms.Label()
        Me.grpCrop = New System.Windows.Forms.GroupBox()
        Me.chkCrop = New System.Windows.Forms.CheckBox()
        Me.Label5 = New System.Windows.Forms.Label()
        Me.txtCropLeft = New System.Windows.Forms.TextBox()
        Me.txtCropTop = New System.Windows.Forms.TextBox()
        Me.txtCropRight = New System.Windows.Forms.TextBox()
        Me.txtCropBottom = New System.Windows.Forms.TextBox()
        Me.grpPartial = New System.Windows.Forms.GroupBox()
        Me.grpPartialParameters = New System.Windows.Forms.GroupBox()
        Me.PartialExtractEndTime = New System.Windows.Forms.DateTimePicker()
        Me.PartialExtractStartTime = New System.Windows.Forms.DateTimePicker()
        Me.chkPartialEnableEndTime = New System.Windows.Forms.CheckBox()
        Me.chkPartialEnableStartTime = New System.Windows.Forms.CheckBox()
        Me.chkPartial = New System.Windows.Forms.CheckBox()
        Me.grpVideoCustom = New System.Windows.Forms.GroupBox()
        Me.chkSoftTarget = New System.Windows.Forms.CheckBox()
        Me.chkTwoPass = New System.Windows.Forms.CheckBox()
        Me.lblVideoQuality = New System.Windows.Forms.Label()
        Me.lblVideoBitrate = New System.Windows.Forms.Label()
        Me.txtVideoQuality = New System.Windows.Forms.TextBox()
        Me.txtVideoBitrate = New System.Windows.Forms.TextBox()
        Me.optVideoQuality = New System.Windows.Forms.RadioButton()
        Me.optVideoBitrate = New System.Windows.Forms.RadioButton()
        Me.TabFiltering = New System.Windows.Forms.TabPage()
        Me.grpHDeblocking = New System.Windows.Forms.GroupBox()
        Me.cmbVadeblock = New System.Windows.Forms.ComboBox()
        Me.cmbVdeblock = New System.Windows.Forms.ComboBox()
        Me.cmbHadeblock = New System.Windows.Forms.ComboBox()
        Me.cmbHdeblock = New System.Windows.Forms.ComboBox()
        Me.GroupBox10 = New System.Windows.Forms.GroupBox()
        Me.Label23 = New System.Windows.Forms.Label()
        Me.txtDeblockingFlatnessThreshold = New System.Windows.Forms.MaskedTextBox()
        Me.txtDeblockingDifferenceFactor = New System.Windows.Forms.MaskedTextBox()
        Me.Label20 = New System.Windows.Forms.Label()
        Me.chkHadeblock = New System.Windows.Forms.CheckBox()
        Me.chkVdeblock = New System.Windows.Forms.CheckBox()
        Me.chkHdeblock = New System.Windows.Forms.CheckBox()
        Me.chkVadeblock = New System.Windows.Forms.CheckBox()
        Me.grpDeringing = New System.Windows.Forms.GroupBox()
        Me.GroupBox7 = New System.Windows.Forms.GroupBox()
        Me.ComboBox5 = New System.Windows.Forms.ComboBox()
        Me.ComboBox4 = New System.Windows.Forms.ComboBox()
        Me.ComboBox3 = New System.Windows.Forms.ComboBox()
        Me.ComboBox2 = New System.Windows.Forms.ComboBox()
        Me.chkDering = New System.Windows.Forms.CheckBox()
        Me.cmbDeringing = New System.Windows.Forms.ComboBox()
        Me.grpExperimental = New System.Windows.Forms.GroupBox()
        Me.cmbX1hdeblock = New System.Windows.Forms.ComboBox()
        Me.cmbX1vdeblock = New System.Windows.Forms.ComboBox()
        Me.chkX1vdeblock = New System.Windows.Forms.CheckBox()
        Me.chkX1hdeblock = New System.Windows.Forms.CheckBox()
        Me.Label12 = New System.Windows.Forms.Label()
        Me.cmbPostProcessingPresets = New System.Windows.Forms.ComboBox()
        Me.tabDeinterlacing = New System.Windows.Forms.TabPage()
        Me.GroupBox14 = New System.Windows.Forms.GroupBox()
        Me.cmbLowpass5 = New System.Windows.Forms.ComboBox()
        Me.cmbFfmpegdeint = New System.Windows.Forms.ComboBox()
        Me.cmbMediandeint = New System.Windows.Forms.ComboBox()
        Me.cmbCubicipoldeint = New System.Windows.Forms.ComboBox()
        Me.cmbLinipoldeint = New System.Windows.Forms.ComboBox()
        Me.cmbLinblenddeint = New System.Windows.Forms.ComboBox()
        Me.chkLowpass5 = New System.Windows.Forms.CheckBox()
        Me.chkFfmpegdeint = New System.Windows.Forms.CheckBox()
        Me.chkMediandeint = New System.Windows.Forms.CheckBox()
        Me.chkCubicipoldeint = New System.Windows.Forms.CheckBox()
        Me.chkLinipoldeint = New System.Windows.Forms.CheckBox()
        Me.chkLinblenddeint = New System.Windows.Forms.CheckBox()
        Me.GroupBox13 = New System.Windows.Forms.GroupBox()
        Me.Label24 = New System.Windows.Forms.Label()
        Me.Label13 = New System.Windows.Forms.Label()
        Me.txtTemporalNoise3 = New System.Windows.Forms.MaskedTextBox()
        Me.txtTemporalNoise2 = New System.Windows.Forms.MaskedTextBox()
        Me.txtTemporalNoise1 = New System.Windows.Forms.MaskedTextBox()
        Me.chkTmpnoise = New System.Windows.Forms.CheckBox()
        Me.GroupBox12 = New System.Windows.Forms.GroupBox()
        Me.chkFullyrange = New System.Windows.Forms.CheckBox()
        Me.chkAutolevels = New System.Windows.Forms.CheckBox()
        Me.GroupBox11 = New System.Windows.Forms.GroupBox()
        Me.Label19 = New System.Windows.Forms.Label()
        Me.txtForcedQuantizer = New System.Windows.Forms.MaskedTextBox()
        Me.chkForceQuant = New System.Windows.Forms.CheckBox()
        Me.tabAudio = New System.Windows.Forms.TabPage()
        Me.GroupBox8 = New System.Windows.Forms.GroupBox()
        Me.chkNoAudio = New System.Windows.Forms.CheckBox()
        Me.cmbSampleRate = New System.Windows.Forms.ComboBox()
        Me.chkSampleRate = New System.Windows.Forms.CheckBox()
        Me.cmbChannels = New System.Windows.Forms.ComboBox()
        Me.chkChannels = New System.Windows.Forms.CheckBox()
        Me.grpAudioCustom = New System.Windows.Forms.GroupBox()
        Me.lblAudioQuality = New System.Windows.Forms.Label()
        Me.lblAudioBitrate = New System.Windows.Forms.Label()
        Me.txtAudioQuality = New System.Windows.Forms.TextBox()
        Me.txtAudioBitrate = New System.Windows.Forms.TextBox()
        Me.optAudioQuality = New System.Windows.Forms.RadioButton()
        Me.optAudioBitrate = New System.Windows.Forms.RadioButton()
        Me.tabImage = New System.Windows.Forms.TabPage()
        Me.Label21 = New System.Windows.Forms.Label()
        Me.GroupBox6 = New System.Windows.Forms.GroupBox()
        Me.Label22 = New System.Windows.Forms.Label()
        Me.Label18 = New System.Windows.Forms.Label()
        Me.txtSaturation = New System.Windows.Forms.TextBox()
        Me.chkSaturation = New System.Windows.Forms.CheckBox()
        Me.Label17 = New System.Windows.Forms.Label()
        Me.txtGamma = New System.Windows.Forms.TextBox()
        Me.chkGamma = New System.Windows.Forms.CheckBox()
        Me.Label16 = New System.Windows.Forms.Label()
        Me.txtBrightness = New System.Windows.Forms.TextBox()
        Me.chkBrightness = New System.Windows.Forms.CheckBox()
        Me.Label14 = New System.Windows.Forms.Label()
        Me.txtContrast = New System.Windows.Forms.TextBox()
        Me.chkContrast = New System.Windows.Forms.CheckBox()
        Me.TabMetadata = New System.Windows.Forms.TabPage()
        Me.grpMetadata = New System.Windows.Forms.GroupBox()
        Me.GroupBox15 = New System.Windows.Forms.GroupBox()
        Me.chkMetaNoOshash = New System.Windows.Forms.CheckBox()
        Me.chkMetaDisableMetadata = New System.Windows.Forms.CheckBox()
        Me.Label39 = New System.Windows.Forms.Label()
        Me.Label38 = New System.Windows.Forms.Label()
        Me.txtMetaContact = New System.Windows.Forms.TextBox()
        Me.Label37 = New System.Windows.Forms.Label()
        Me.txtMetaLicense = New System.Windows.Forms.TextBox()
        Me.Label36 = New System.Windows.Forms.Label()
        Me.txtMetaCopyright = New System.Windows.Forms.TextBox()
        Me.Label35 = New System.Windows.Forms.Label()
        Me.txtMetaOrganization = New System.Windows.Forms.TextBox()
        Me.Label34 = New System.Windows.Forms.Label()
        Me.txtMetaLocation = New System.Windows.Forms.TextBox()
        Me.Label33 = New System.Windows.Forms.Label()
        Me.txtMetaDate = New System.Windows.Forms.TextBox()
        Me.Label32 = New System.Windows.Forms.Label()
        Me.txtMetaTitle = New System.Windows.Forms.TextBox()
        Me.Label31 = New System.Windows.Forms.Label()
        Me.txtMetaArtist = New System.Windows.Forms.TextBox()
        Me.Label30 = New System.Windows.Forms.Label()
        Me.tabPresets = New System.Windows.Forms.TabPage()
        Me.grpPresets = New System.Windows.Forms.GroupBox()
        Me.Label8 = New System.Windows.Forms.Label()
        Me.ddlPreset = New System.Windows.Forms.ComboBox()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.txtArguments = New System.Windows.Forms.TextBox()
        Me.cmdStart = New System.Windows.Forms.Button()
        Me.dlgInputFiles = New System.Windows.Forms.OpenFileDialog()
        Me.cmdAbout = New System.Windows.Forms.Button()
        Me.cmdQuit = New System.Windows.Forms.Button()
        Me.dlgOutputFolder = New System.Windows.Forms.FolderBrowserDialog()
        Me.ToolTip1 = New System.Windows.Forms.ToolTip(Me.components)
        Me.BackgroundWorker1 = New System.ComponentModel.BackgroundWorker()
        Me.MenuStrip1 = New System.Windows.Forms.MenuStrip()
        Me.SettingsToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.SaveCurrentSettingsToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.LoadSettingsToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.TabControl.SuspendLayout()
        Me.tabFiles.SuspendLayout()
        Me.GroupBox1.SuspendLayout()
        Me.GroupBox2.SuspendLayout()
        Me.tabVideo1.SuspendLayout()
        Me.GroupBox4.SuspendLayout()
        Me.GroupBox9.SuspendLayout()
        Me.grpResize.SuspendLayout()
        Me.grpCrop.SuspendLayout()
        Me.grpPartial.SuspendLayout()
        Me.grpPartialParameters.SuspendLayout()
        Me.grpVideoCustom.SuspendLayout()
        Me.TabFiltering.SuspendLayout()
        Me.grpHDeblocking.SuspendLayout()
        Me.GroupBox10.SuspendLayout()
        Me.grpDeringing.SuspendLayout()
        Me.GroupBox7.SuspendLayout()
        Me.grpExperimental.SuspendLayout()
        Me.tabDeinterlacing.SuspendLayout()
        Me.GroupBox14.SuspendLayout()
        Me.GroupBox13.SuspendLayout()
        Me.GroupBox12.SuspendLayout()
        Me.GroupBox11.SuspendLayout()
        Me.tabAudio.SuspendLayout()
        Me.GroupBox8.SuspendLayout()
        Me.grpAudioCustom.SuspendLayout()
        Me.tabImage.SuspendLayout()
        Me.GroupBox6.SuspendLayout()
        Me.TabMetadata.SuspendLayout()
        Me.grpMetadata.SuspendLayout()
        Me.GroupBox15.SuspendLayout()
        Me.tabPresets.SuspendLayout()
        Me.grpPresets.SuspendLayout()
        Me.MenuStrip1.SuspendLayout()
        Me.SuspendLayout()
        '
        'TabControl
        '
        Me.TabControl.Controls.Add(Me.tabFiles)
        Me.TabControl.Controls.Add(Me.tabVideo1)
        Me.TabControl.Controls.Add(Me.TabFiltering)
        Me.TabControl.Controls.Add(Me.tabDeinterlacing)
        Me.TabControl.Controls.Add(Me.tabAudio)
        Me.TabControl.Controls.Add(Me.tabImage)
        Me.TabControl.Controls.Add(Me.TabMetadata)
        Me.TabControl.Controls.Add(Me.tabPresets)
        Me.TabControl.Location = New System.Drawing.Point(9, 11)
        Me.TabControl.Margin = New System.Windows.Forms.Padding(2)
        Me.TabControl.Name = "TabControl"
        Me.TabControl.SelectedIndex = 0
        Me.TabControl.Size = New System.Drawing.Size(548, 379)
        Me.TabControl.TabIndex = 0
        '
        'tabFiles
        '
        Me.tabFiles.Controls.Add(Me.lstFiles)
        Me.tabFiles.Controls.Add(Me.GroupBox1)
        Me.tabFiles.Controls.Add(Me.GroupBox2)
        Me.tabFiles.Controls.Add(Me.cmdClear)
        Me.tabFiles.Controls.Add(Me.cmdRemove)
        Me.tabFiles.Controls.Add(Me.cmdAdd)
        Me.tabFiles.Location = New System.Drawing.Point(4, 22)
        Me.tabFiles.Margin = New System.Windows.Forms.Padding(2)
        Me.tabFiles.Name = "tabFiles"
        Me.tabFiles.Padding = New System.Windows.Forms.Padding(2)
        Me.tabFiles.Size = New System.Drawing.Size(540, 353)
        Me.tabFiles.TabIndex = 0
        Me.tabFiles.Text = "Files"
        Me.tabFiles.UseVisualStyleBackColor = True
        '
        'lstFiles
        '
        Me.lstFiles.AllowDrop = True
        Me.lstFiles.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lstFiles.Location = New System.Drawing.Point(11, 11)
        Me.lstFiles.Margin = New System.Windows.Forms.Padding(2)
        Me.lstFiles.Name = "lstFiles"
        Me.lstFiles.SelectionMode = System.Windows.Forms.SelectionMode.MultiExtended
        Me.lstFiles.Size = New System.Drawing.Size(525, 186)
        Me.lstFiles.TabIndex = 1
        Me.ToolTip1.SetToolTip(Me.lstFiles, "Drag and drop files or folders here to start.")
        '
        'GroupBox1
        '
        Me.GroupBox1.Controls.Add(Me.chkCopySourceFolder)
        Me.GroupBox1.Controls.Add(Me.txtOutputPath)
        Me.GroupBox1.Controls.Add(Me.cmdOutputPath)
        Me.GroupBox1.Location = New System.Drawing.Point(11, 284)
        Me.GroupBox1.Margin = New System.Windows.Forms.Padding(2)
        Me.GroupBox1.Name = "GroupBox1"
        Me.GroupBox1.Padding = New System.Windows.Forms.Padding(2)
        Me.GroupBox1.Size = New System.Drawing.Size(515, 62)
        Me.GroupBox1.TabIndex = 5
        Me.GroupBox1.TabStop = False
        Me.GroupBox1.Text = "Output Folder"
        '
        'chkCopySourceFolder
        '
        Me.chkCopySourceFolder.AutoSize = True
        Me.chkCopySourceFolder.Location = New System.Drawing.Point(8, 45)
        Me.chkCopySourceFolder.Name = "chkCopySourceFolder"
        Me.chkCopySourceFolder.Size = New System.Drawing.Size(229, 17)
        Me.chkCopySourceFolder.TabIndex = 62
        Me.chkCopySourceFolder.Text = "Copy Source Folder Name to Output Folder"
        Me.chkCopySourceFolder.UseVisualStyleBackColor = True
        '
        'txtOutputPath
        '
        Me.txtOutputPath.Font = New System.Drawing.Font("Verdana", 7.8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtOutputPath.Location = New System.Drawing.Point(8, 20)
        Me.txtOutputPath.Margin = New System.Windows.Forms.Padding(2)
        Me.txtOutputPath.Name = "txtOutputPath"
        Me.txtOutputPath.ReadOnly = True
        Me.txtOutputPath.Size = New System.Drawing.Size(277, 20)
        Me.txtOutputPath.TabIndex = 0
        '
        'cmdOutputPath
        '
        Me.cmdOutputPath.Location = New System.Drawing.Point(289, 19)
        Me.cmdOutputPath.Margin = New System.Windows.Forms.Padding(2)
        Me.cmdOutputPath.Name = "cmdOutputPath"
        Me.cmdOutputPath.Size = New System.Drawing.Size(62, 21)
        Me.cmdOutputPath.TabIndex = 1
        Me.cmdOutputPath.Text = "Browse"
        Me.cmdOutputPath.UseVisualStyleBackColor = True
        '
        'GroupBox2
        '
        Me.GroupBox2.Controls.Add(Me.Label43)
        Me.GroupBox2.Controls.Add(Me.cmbFileExtension)
        Me.GroupBox2.Controls.Add(Me.chkCapitalise)
        Me.GroupBox2.Controls.Add(Me.chkReplaceUnderscores)
        Me.GroupBox2.Controls.Add(Me.Label2)
        Me.GroupBox2.Location = New System.Drawing.Point(11, 229)
        Me.GroupBox2.Margin = New System.Windows.Forms.Padding(2)
        Me.GroupBox2.Name = "GroupBox2"
        Me.GroupBox2.Padding = New System.Windows.Forms.Padding(2)
        Me.GroupBox2.Size = New System.Drawing.Size(515, 51)
        Me.GroupBox2.TabIndex = 5
        Me.GroupBox2.TabStop = False
        Me.GroupBox2.Text = "Output Path && Formatting"
        '
        'Label43
        '
        Me.Label43.AutoSize = True
        Me.Label43.Location = New System.Drawing.Point(244, 18)
        Me.Label43.Name = "Label43"
        Me.Label43.Size = New System.Drawing.Size(107, 13)
        Me.Label43.TabIndex = 61
        Me.Label43.Text = "Output File Extension"
        '
        'cmbFileExtension
        '
        Me.cmbFileExtension.FormattingEnabled = True
        Me.cmbFileExtension.Items.AddRange(New Object() {".ogv", ".ogg"})
        Me.cmbFileExtension.Location = New System.Drawing.Point(357, 15)
        Me.cmbFileExtension.Name = "cmbFileExtension"
        Me.cmbFileExtension.Size = New System.Drawing.Size(71, 21)
        Me.cmbFileExtension.TabIndex = 60
        Me.cmbFileExtension.Text = ".ogv"
        '
        'chkCapitalise
        '
        Me.chkCapitalise.AutoSize = True
        Me.chkCapitalise.Location = New System.Drawing.Point(9, 33)
        Me.chkCapitalise.Margin = New System.Windows.Forms.Padding(2)
        Me.chkCapitalise.Name = "chkCapitalise"
        Me.chkCapitalise.Size = New System.Drawing.Size(181, 17)
        Me.chkCapitalise.TabIndex = 2
        Me.chkCapitalise.Text = "Capitalise first letter of each word"
        Me.chkCapitalise.UseVisualStyleBackColor = True
        '
        'chkReplaceUnderscores
        '
        Me.chkReplaceUnderscores.AutoSize = True
        Me.chkReplaceUnderscores.Location = New System.Drawing.Point(9, 17)
        Me.chkReplaceUnderscores.Margin = New System.Windows.Forms.Padding(2)
        Me.chkReplaceUnderscores.Name = "chkReplaceUnderscores"
        Me.chkReplaceUnderscores.Size = New System.Drawing.Size(186, 17)
        Me.chkReplaceUnderscores.TabIndex = 1
        Me.chkReplaceUnderscores.Text = "Replace underscores with spaces"
        Me.chkReplaceUnderscores.UseVisualStyleBackColor = True
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.Location = New System.Drawing.Point(8, 24)
        Me.Label2.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(0, 13)
        Me.Label2.TabIndex = 59
        '
        'cmdClear
        '
        Me.cmdClear.Location = New System.Drawing.Point(201, 201)
        Me.cmdClear.Margin = New System.Windows.Forms.Padding(2)
        Me.cmdClear.Name = "cmdClear"
        Me.cmdClear.Size = New System.Drawing.Size(123, 24)
        Me.cmdClear.TabIndex = 4
        Me.cmdClear.Text = "Remove all"
        Me.cmdClear.UseVisualStyleBackColor = True
        '
        'cmdRemove
        '
        Me.cmdRemove.Location = New System.Drawing.Point(82, 201)
        Me.cmdRemove.Margin = New System.Windows.Forms.Padding(2)
        Me.cmdRemove.Name = "cmdRemove"
        Me.cmdRemove.Size = New System.Drawing.Size(115, 24)
        Me.cmdRemove.TabIndex = 3
        Me.cmdRemove.Text = "Remove selected"
        Me.cmdRemove.UseVisualStyleBackColor = True
        '
        'cmdAdd
        '
        Me.cmdAdd.Location = New System.Drawing.Point(11, 201)
        Me.cmdAdd.Margin = New System.Windows.Forms.Padding(2)
        Me.cmdAdd.Name = "cmdAdd"
        Me.cmdAdd.Size = New System.Drawing.Size(64, 24)
        Me.cmdAdd.TabIndex = 2
        Me.cmdAdd.Text = "Add"
        Me.cmdAdd.UseVisualStyleBackColor = True
        '
        'tabVideo1
        '
        Me.tabVideo1.Controls.Add(Me.GroupBox4)
        Me.tabVideo1.Controls.Add(Me.grpResize)
        Me.tabVideo1.Controls.Add(Me.grpCrop)
        Me.tabVideo1.Controls.Add(Me.grpPartial)
        Me.tabVideo1.Controls.Add(Me.grpVideoCustom)
        Me.tabVideo1.Location = New System.Drawing.Point(4, 22)
        Me.tabVideo1.Margin = New System.Windows.Forms.Padding(2)
        Me.tabVideo1.Name = "tabVideo1"
        Me.tabVideo1.Padding = New System.Windows.Forms.Padding(2)
        Me.tabVideo1.Size = New System.Drawing.Size(540, 353)
        Me.tabVideo1.TabIndex = 1
        Me.tabVideo1.Text = "Video"
        Me.tabVideo1.UseVisualStyleBackColor = True
        '
        'GroupBox4
        '
        Me.GroupBox4.Controls.Add(Me.Label27)
        Me.GroupBox4.Controls.Add(Me.Label28)
        Me.GroupBox4.Controls.Add(Me.chkOptimise)
        Me.GroupBox4.Controls.Add(Me.txtKeyInt)
        Me.GroupBox4.Controls.Add(Me.chkKeyInt)
        Me.GroupBox4.Controls.Add(Me.cmbAspectRatio)
        Me.GroupBox4.Controls.Add(Me.chkAspectRatio)
        Me.GroupBox4.Controls.Add(Me.cmbFrameRate)
        Me.GroupBox4.Controls.Add(Me.GroupBox9)
        Me.GroupBox4.Controls.Add(Me.chkFrameRate)
        Me.GroupBox4.Location = New System.Drawing.Point(266, 128)
        Me.GroupBox4.Margin = New System.Windows.Forms.Padding(2)
        Me.GroupBox4.Name = "GroupBox4"
        Me.GroupBox4.Padding = New System.Windows.Forms.Padding(2)
        Me.GroupBox4.Size = New System.Drawing.Size(270, 139)
        Me.GroupBox4.TabIndex = 4
        Me.GroupBox4.TabStop = False
        Me.GroupBox4.Text = "Video Processing"
        '
        'Label27
        '
        Me.Label27.AutoSize = True
        Me.Label27.Location = New System.Drawing.Point(21, 113)
        Me.Label27.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.Label27.Name = "Label27"
        Me.Label27.Size = New System.Drawing.Size(143, 13)
        Me.Label27.TabIndex = 8
        Me.Label27.Text = "( slower - not recommended )"
        '
        'Label28
        '
        Me.Label28.AutoSize = True
        Me.Label28.Location = New System.Drawing.Point(173, 70)
        Me.Label28.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.Label28.Name = "Label28"
        Me.Label28.Size = New System.Drawing.Size(64, 13)
        Me.Label28.TabIndex = 9
        Me.Label28.Text = "( 8 - 65536 )"
        '
        'chkOptimise
        '
        Me.chkOptimise.AutoSize = True
        Me.chkOptimise.Location = New System.Drawing.Point(13, 93)
        Me.chkOptimise.Margin = New System.Windows.Forms.Padding(2)
        Me.chkOptimise.Name = "chkOptimise"
        Me.chkOptimise.Size = New System.Drawing.Size(168, 17)
        Me.chkOptimise.TabIndex = 7
        Me.chkOptimise.Text = "Optimize Video Output Filesize"
        Me.chkOptimise.UseVisualStyleBackColor = True
        '
        'txtKeyInt
        '
        Me.txtKeyInt.Enabled = False
        Me.txtKeyInt.Location = New System.Drawing.Point(124, 68)
        Me.txtKeyInt.Margin = New System.Windows.Forms.Padding(2)
        Me.txtKeyInt.Name = "txtKeyInt"
        Me.txtKeyInt.Size = New System.Drawing.Size(45, 20)
        Me.txtKeyInt.TabIndex = 5
        Me.txtKeyInt.Text = "64"
        Me.txtKeyInt.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'chkKeyInt
        '
        Me.chkKeyInt.AutoSize = True
        Me.chkKeyInt.Location = New System.Drawing.Point(13, 69)
        Me.chkKeyInt.Margin = New System.Windows.Forms.Padding(2)
        Me.chkKeyInt.Name = "chkKeyInt"
        Me.chkKeyInt.Size = New System.Drawing.Size(108, 17)
        Me.chkKeyInt.TabIndex = 6
        Me.chkKeyInt.Text = "Keyframe Interval"
        Me.chkKeyInt.UseVisualStyleBackColor = True
        '
        'cmbAspectRatio
        '
        Me.cmbAspectRatio.Enabled = False
        Me.cmbAspectRatio.FormattingEnabled = True
        Me.cmbAspectRatio.Items.AddRange(New Object() {"4:3", "16:9"})
        Me.cmbAspectRatio.Location = New System.Drawing.Point(159, 16)
        Me.cmbAspectRatio.Margin = New System.Windows.Forms.Padding(2)
        Me.cmbAspectRatio.Name = "cmbAspectRatio"
        Me.cmbAspectRatio.Size = New System.Drawing.Size(45, 21)
        Me.cmbAspectRatio.TabIndex = 2
        Me.cmbAspectRatio.Text = "16:9"
        '
        'chkAspectRatio
        '
        Me.chkAspectRatio.AutoSize = True
        Me.chkAspectRatio.Location = New System.Drawing.Point(13, 17)
        Me.chkAspectRatio.Margin = New System.Windows.Forms.Padding(2)
        Me.chkAspectRatio.Name = "chkAspectRatio"
        Me.chkAspectRatio.Size = New System.Drawing.Size(119, 17)
        Me.chkAspectRatio.TabIndex = 1
        Me.chkAspectRatio.Text = "Frame Aspect Ratio"
        Me.chkAspectRatio.UseVisualStyleBackColor = True
        '
        'cmbFrameRate
        '
        Me.cmbFrameRate.Enabled = False
        Me.cmbFrameRate.FormattingEnabled = True
        Me.cmbFrameRate.Items.AddRange(New Object() {"15", "20", "24", "25", "29"})
        Me.cmbFrameRate.Location = New System.Drawing.Point(159, 39)
        Me.cmbFrameRate.Margin = New System.Windows.Forms.Padding(2)
        Me.cmbFrameRate.Name = "cmbFrameRate"
        Me.cmbFrameRate.Size = New System.Drawing.Size(45, 21)
        Me.cmbFrameRate.TabIndex = 4
        Me.cmbFrameRate.Text = "25"
        '
        'GroupBox9
        '
        Me.GroupBox9.Controls.Add(Me.ComboBox1)
        Me.GroupBox9.Controls.Add(Me.ComboBox6)
        Me.GroupBox9.Controls.Add(Me.Label25)
        Me.GroupBox9.Controls.Add(Me.CheckBox1)
        Me.GroupBox9.Controls.Add(Me.Label26)
        Me.GroupBox9.Location = New System.Drawing.Point(-1, -69)
        Me.GroupBox9.Margin = New System.Windows.Forms.Padding(2)
        Me.GroupBox9.Name = "GroupBox9"
        Me.GroupBox9.Padding = New System.Windows.Forms.Padding(2)
        Me.GroupBox9.Size = New System.Drawing.Size(308, 64)
        Me.GroupBox9.TabIndex = 0
        Me.GroupBox9.TabStop = False
        '
        'ComboBox1
        '
        Me.ComboBox1.Enabled = False
        Me.ComboBox1.FormattingEnabled = True
        Me.ComboBox1.Items.AddRange(New Object() {"120", "144", "192", "240", "288", "368", "480", "576", "600", "640", "720", "768", "800", "864", "960", "1024"})
        Me.ComboBox1.Location = New System.Drawing.Point(106, 37)
        Me.ComboBox1.Margin = New System.Windows.Forms.Padding(2)
        Me.ComboBox1.Name = "ComboBox1"
        Me.ComboBox1.Size = New System.Drawing.Size(64, 21)
        Me.ComboBox1.TabIndex = 0
        '
        'ComboBox6
        '
        Me.ComboBox6.Enabled = False
        Me.ComboBox6.FormattingEnabled = True
        Me.ComboBox6.Items.AddRange(New Object() {"160", "176", "240", "320", "352", "384", "480", "640", "704", "720", "768", "800", "960", "1024", "1152", "1280"})
        Me.ComboBox6.Location = New System.Drawing.Point(13, 37)
        Me.ComboBox6.Margin = New System.Windows.Forms.Padding(2)
        Me.ComboBox6.Name = "ComboBox6"
        Me.ComboBox6.Size = New System.Drawing.Size(71, 21)
        Me.ComboBox6.TabIndex = 0
        '
        'Label25
        '
        Me.Label25.AutoSize = True
        Me.Label25.Location = New System.Drawing.Point(174, 40)
        Me.Label25.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.Label25.Name = "Label25"
        Me.Label25.Size = New System.Drawing.Size(130, 13)
        Me.Label25.TabIndex = 0
        Me.Label25.Text = "Width x Height ( In pixels )"
        '
        'CheckBox1
        '
        Me.CheckBox1.AutoSize = True
        Me.CheckBox1.Location = New System.Drawing.Point(14, 14)
        Me.CheckBox1.Margin = New System.Windows.Forms.Padding(2)
        Me.CheckBox1.Name = "CheckBox1"
        Me.CheckBox1.Size = New System.Drawing.Size(88, 17)
        Me.CheckBox1.TabIndex = 0
        Me.CheckBox1.Text = "Resize Video"
        Me.CheckBox1.UseVisualStyleBackColor = True
        '
        'Label26
        '
        Me.Label26.AutoSize = True
        Me.Label26.Location = New System.Drawing.Point(88, 40)
        Me.Label26.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.Label26.Name = "Label26"
        Me.Label26.Size = New System.Drawing.Size(14, 13)
        Me.Label26.TabIndex = 14
        Me.Label26.Text = "X"
        '
        'chkFrameRate
        '
        Me.chkFrameRate.AutoSize = True
        Me.chkFrameRate.Location = New System.Drawing.Point(13, 39)
        Me.chkFrameRate.Margin = New System.Windows.Forms.Padding(2)
        Me.chkFrameRate.Name = "chkFrameRate"
        Me.chkFrameRate.Size = New System.Drawing.Size(108, 17)
        Me.chkFrameRate.TabIndex = 3
        Me.chkFrameRate.Text = "Output Framerate"
        Me.chkFrameRate.UseVisualStyleBackColor = True
        '
        'grpResize
        '
        Me.grpResize.Controls.Add(Me.Label40)
        Me.grpResize.Controls.Add(Me.cmbHeight)
        Me.grpResize.Controls.Add(Me.cmbWidth)
        Me.grpResize.Controls.Add(Me.Label29)
        Me.grpResize.Controls.Add(Me.Label6)
        Me.grpResize.Controls.Add(Me.chkResize)
        Me.grpResize.Controls.Add(Me.Label7)
        Me.grpResize.Location = New System.Drawing.Point(266, 10)
        Me.grpResize.Margin = New System.Windows.Forms.Padding(2)
        Me.grpResize.Name = "grpResize"
        Me.grpResize.Padding = New System.Windows.Forms.Padding(2)
        Me.grpResize.Size = New System.Drawing.Size(270, 105)
        Me.grpResize.TabIndex = 3
        Me.grpResize.TabStop = False
        Me.grpResize.Text = "Video Dimensions"
        Me.ToolTip1.SetToolTip(Me.grpResize, "Specify just the Width or Height, or specify width and height.  Allows typing in " & _
                "custom resolutions.")
        '
        'Label40
        '
        Me.Label40.AutoSize = True
        Me.Label40.Location = New System.Drawing.Point(175, 79)
        Me.Label40.Name = "Label40"
        Me.Label40.Size = New System.Drawing.Size(33, 13)
        Me.Label40.TabIndex = 0
        Me.Label40.Text = "pixels"
        Me.ToolTip1.SetToolTip(Me.Label40, "Specify Width or Height independently or specify both.")
        '
        'cmbHeight
        '
        Me.cmbHeight.Enabled = False
        Me.cmbHeight.FormattingEnabled = True
        Me.cmbHeight.Items.AddRange(New Object() {"120", "144", "180", "192", "240", "272", "288", "368", "480", "576", "600", "640", "720", "768", "800", "864", "960", "1024"})
        Me.cmbHeight.Location = New System.Drawing.Point(106, 75)
        Me.cmbHeight.Margin = New System.Windows.Forms.Padding(2)
        Me.cmbHeight.Name = "cmbHeight"
        Me.cmbHeight.Size = New System.Drawing.Size(64, 21)
        Me.cmbHeight.TabIndex = 2
        Me.ToolTip1.SetToolTip(Me.cmbHeight, "Specify Width or Height independently or specify both.")
        '
        'cmbWidth
        '
        Me.cmbWidth.Enabled = False
        Me.cmbWidth.FormattingEnabled = True
        Me.cmbWidth.Items.AddRange(New Object() {"160", "176", "240", "320", "352", "384", "480", "640", "704", "720", "768", "800", "960", "1024", "1152", "1280"})
        Me.cmbWidth.Location = New System.Drawing.Point(13, 75)
        Me.cmbWidth.Margin = New System.Windows.Forms.Padding(2)
        Me.cmbWidth.Name = "cmbWidth"
        Me.cmbWidth.Size = New System.Drawing.Size(71, 21)
        Me.cmbWidth.TabIndex = 1
        Me.ToolTip1.SetToolTip(Me.cmbWidth, "Specify Width or Height independently or specify both.")
        '
        'Label29
        '
        Me.Label29.AutoSize = True
        Me.Label29.Location = New System.Drawing.Point(103, 51)
        Me.Label29.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.Label29.Name = "Label29"
        Me.Label29.Size = New System.Drawing.Size(38, 13)
        Me.Label29.TabIndex = 0
        Me.Label29.Text = "Height"
        Me.ToolTip1.SetToolTip(Me.Label29, "Specify Width or Height independently or specify both.")
        '
        'Label6
        '
        Me.Label6.AutoSize = True
        Me.Label6.Location = New System.Drawing.Point(11, 51)
        Me.Label6.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(35, 13)
        Me.Label6.TabIndex = 0
        Me.Label6.Text = "Width"
        Me.ToolTip1.SetToolTip(Me.Label6, "Specify Width or Height independently or specify both.")
        '
        'chkResize
        '
        Me.chkResize.AutoSize = True
        Me.chkResize.Location = New System.Drawing.Point(12, 22)
        Me.chkResize.Margin = New System.Windows.Forms.Padding(2)
        Me.chkResize.Name = "chkResize"
        Me.chkResize.Size = New System.Drawing.Size(88, 17)
        Me.chkResize.TabIndex = 0
        Me.chkResize.Text = "Resize Video"
        Me.ToolTip1.SetToolTip(Me.chkResize, "Specify Width or Height independently or specify both.")
        Me.chkResize.UseVisualStyleBackColor = True
        '
        'Label7
        '
        Me.Label7.AutoSize = True
        Me.Label7.Location = New System.Drawing.Point(88, 78)
        Me.Label7.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.Label7.Name = "Label7"
        Me.Label7.Size = New System.Drawing.Size(14, 13)
        Me.Label7.TabIndex = 14
        Me.Label7.Text = "X"
        '
        'grpCrop
        '
        Me.grpCrop.Controls.Add(Me.chkCrop)
        Me.grpCrop.Controls.Add(Me.Label5)
        Me.grpCrop.Controls.Add(Me.txtCropLeft)
        Me.grpCrop.Controls.Add(Me.txtCropTop)
        Me.grpCrop.Controls.Add(Me.txtCropRight)
        Me.grpCrop.Controls.Add(Me.txtCropBottom)
        Me.grpCrop.Location = New System.Drawing.Point(11, 153)
        Me.grpCrop.Margin = New System.Windows.Forms.Padding(2)
        Me.grpCrop.Name = "grpCrop"
        Me.grpCrop.Padding = New System.Windows.Forms.Padding(2)
        Me.grpCrop.Size = New System.Drawing.Size(169, 88)
        Me.grpCrop.TabIndex = 2
        Me.grpCrop.TabStop = False
        Me.grpCrop.Text = "Crop Video"
        '
        'chkCrop
        '
        Me.chkCrop.AutoSize = True
        Me.chkCrop.Location = New System.Drawing.Point(18, 18)
        Me.chkCrop.Name = "chkCrop"
        Me.chkCrop.Size = New System.Drawing.Size(78, 17)
        Me.chkCrop.TabIndex = 1
        Me.chkCrop.Text = "Crop Video"
        Me.chkCrop.UseVisualStyleBackColor = True
        '
        'Label5
        '
        Me.Label5.AutoSize = True
        Me.Label5.Location = New System.Drawing.Point(21, 47)
        Me.Label5.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(135, 13)
        Me.Label5.TabIndex = 0
        Me.Label5.Text = "Left  : Right : Top  : Bottom"
        '
        'txtCropLeft
        '
        Me.txtCropLeft.Location = New System.Drawing.Point(18, 62)
        Me.txtCropLeft.Margin = New System.Windows.Forms.Padding(2)
        Me.txtCropLeft.Name = "txtCropLeft"
        Me.txtCropLeft.Size = New System.Drawing.Size(31, 20)
        Me.txtCropLeft.TabIndex = 2
        Me.txtCropLeft.Text = "0"
        Me.txtCropLeft.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'txtCropTop
        '
        Me.txtCropTop.Location = New System.Drawing.Point(84, 62)
        Me.txtCropTop.Margin = New System.Windows.Forms.Padding(2)
        Me.txtCropTop.Name = "txtCropTop"
        Me.txtCropTop.Size = New System.Drawing.Size(31, 20)
        Me.txtCropTop.TabIndex = 4
        Me.txtCropTop.Text = "0"
        Me.txtCropTop.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'txtCropRight
        '
        Me.txtCropRight.Location = New System.Drawing.Point(50, 62)
        Me.txtCropRight.Margin = New System.Windows.Forms.Padding(2)
        Me.txtCropRight.Name = "txtCropRight"
        Me.txtCropRight.Size = New System.Drawing.Size(31, 20)
        Me.txtCropRight.TabIndex = 3
        Me.txtCropRight.Text = "0"
        Me.txtCropRight.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'txtCropBottom
        '
        Me.txtCropBottom.Location = New System.Drawing.Point(116, 62)
        Me.txtCropBottom.Margin = New System.Windows.Forms.Padding(2)
        Me.txtCropBottom.Name = "txtCropBottom"
        Me.txtCropBottom.Size = New System.Drawing.Size(31, 20)
        Me.txtCropBottom.TabIndex = 5
        Me.txtCropBottom.Text = "0"
        Me.txtCropBottom.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'grpPartial
        '
        Me.grpPartial.Controls.Add(Me.grpPartialParameters)
        Me.grpPartial.Controls.Add(Me.chkPartial)
        Me.grpPartial.Location = New System.Drawing.Point(11, 245)
        Me.grpPartial.Margin = New System.Windows.Forms.Padding(2)
        Me.grpPartial.Name = "grpPartial"
        Me.grpPartial.Padding = New System.Windows.Forms.Padding(2)
        Me.grpPartial.Size = New System.Drawing.Size(213, 104)
        Me.grpPartial.TabIndex = 2
        Me.grpPartial.TabStop = False
        Me.grpPartial.Text = "Partial Extract"
        '
        'grpPartialParameters
        '
        Me.grpPartialParameters.Controls.Add(Me.PartialExtractEndTime)
        Me.grpPartialParameters.Controls.Add(Me.PartialExtractStartTime)
        Me.grpPartialParameters.Controls.Add(Me.chkPartialEnableEndTime)
        Me.grpPartialParameters.Controls.Add(Me.chkPartialEnableStartTime)
        Me.grpPartialParameters.Enabled = False
        Me.grpPartialParameters.Location = New System.Drawing.Point(7, 31)
        Me.grpPartialParameters.Name = "grpPartialParameters"
        Me.grpPartialParameters.Size = New System.Drawing.Size(201, 68)
        Me.grpPartialParameters.TabIndex = 5
        Me.grpPartialParameters.TabStop = False
        '
        'PartialExtractEndTime
        '
        Me.PartialExtractEndTime.CustomFormat = "H:mm:ss"
        Me.PartialExtractEndTime.Enabled = False
        Me.PartialExtractEndTime.Format = System.Windows.Forms.DateTimePickerFormat.Custom
        Me.PartialExtractEndTime.Location = New System.Drawing.Point(93, 43)
        Me.PartialExtractEndTime.Name = "PartialExtractEndTime"
        Me.PartialExtractEndTime.ShowUpDown = True
        Me.PartialExtractEndTime.Size = New System.Drawing.Size(96, 20)
        Me.PartialExtractEndTime.TabIndex = 12
        Me.PartialExtractEndTime.Value = New Date(2010, 12, 28, 0, 0, 0, 0)
        '
        'PartialExtractStartTime
        '
        Me.PartialExtractStartTime.CustomFormat = "H:mm:ss"
        Me.PartialExtractStartTime.Enabled = False
        Me.PartialExtractStartTime.Format = System.Windows.Forms.DateTimePickerFormat.Custom
        Me.PartialExtractStartTime.Location = New System.Drawing.Point(93, 16)
        Me.PartialExtractStartTime.Name = "PartialExtractStartTime"
        Me.PartialExtractStartTime.ShowUpDown = True
        Me.PartialExtractStartTime.Size = New System.Drawing.Size(96, 20)
        Me.PartialExtractStartTime.TabIndex = 5
        Me.PartialExtractStartTime.Value = New Date(2010, 12, 28, 0, 0, 0, 0)
        '
        'chkPartialEnableEndTime
        '
        Me.chkPartialEnableEndTime.AutoSize = True
        Me.chkPartialEnableEndTime.Location = New System.Drawing.Point(15, 44)
        Me.chkPartialEnableEndTime.Name = "chkPartialEnableEndTime"
        Me.chkPartialEnableEndTime.Size = New System.Drawing.Size(71, 17)
        Me.chkPartialEnableEndTime.TabIndex = 11
        Me.chkPartialEnableEndTime.Text = "End Time"
        Me.chkPartialEnableEndTime.UseVisualStyleBackColor = True
        '
        'chkPartialEnableStartTime
        '
        Me.chkPartialEnableStartTime.AutoSize = True
        Me.chkPartialEnableStartTime.Location = New System.Drawing.Point(15, 19)
        Me.chkPartialEnableStartTime.Name = "chkPartialEnableStartTime"
        Me.chkPartialEnableStartTime.Size = New System.Drawing.Size(74, 17)
        Me.chkPartialEnableStartTime.TabIndex = 10
        Me.chkPartialEnableStartTime.Text = "Start Time"
        Me.chkPartialEnableStartTime.UseVisualStyleBackColor = True
        '
        'chkPartial
        '
        Me.chkPartial.AutoSize = True
        Me.chkPartial.Location = New System.Drawing.Point(12, 17)
        Me.chkPartial.Margin = New System.Windows.Forms.Padding(2)
        Me.chkPartial.Name = "chkPartial"
        Me.chkPartial.Size = New System.Drawing.Size(113, 17)
        Me.chkPartial.TabIndex = 1
        Me.chkPartial.Text = "Use Partial Extract"
        Me.chkPartial.UseVisualStyleBackColor = True
        '
        'grpVideoCustom
        '
        Me.grpVideoCustom.Controls.Add(Me.chkSoftTarget)
        Me.grpVideoCustom.Controls.Add(Me.chkTwoPass)
        Me.grpVideoCustom.Controls.Add(Me.lblVideoQuality)
        Me.grpVideoCustom.Controls.Add(Me.lblVideoBitrate)
        Me.grpVideoCustom.Controls.Add(Me.txtVideoQuality)
        Me.grpVideoCustom.Controls.Add(Me.txtVideoBitrate)
        Me.grpVideoCustom.Controls.Add(Me.optVideoQuality)
        Me.grpVideoCustom.Controls.Add(Me.optVideoBitrate)
        Me.grpVideoCustom.Location = New System.Drawing.Point(11, 10)
        Me.grpVideoCustom.Margin = New System.Windows.Forms.Padding(2)
        Me.grpVideoCustom.Name = "grpVideoCustom"
        Me.grpVideoCustom.Padding = New System.Windows.Forms.Padding(2)
        Me.grpVideoCustom.Size = New System.Drawing.Size(213, 134)
        Me.grpVideoCustom.TabIndex = 1
        Me.grpVideoCustom.TabStop = False
        Me.grpVideoCustom.Text = "Encoding Mode"
        '
        'chkSoftTarget
        '
        Me.chkSoftTarget.AutoSize = True
        Me.chkSoftTarget.Checked = True
        Me.chkSoftTarget.CheckState = System.Windows.Forms.CheckState.Checked
        Me.chkSoftTarget.Enabled = False
        Me.chkSoftTarget.Location = New System.Drawing.Point(12, 80)
        Me.chkSoftTarget.Name = "chkSoftTarget"
        Me.chkSoftTarget.Size = New System.Drawing.Size(118, 17)
        Me.chkSoftTarget.TabIndex = 3
        Me.chkSoftTarget.Text = "Soft Target (Bitrate)"
        Me.ToolTip1.SetToolTip(Me.chkSoftTarget, resources.GetString("chkSoftTarget.ToolTip"))
        Me.chkSoftTarget.UseVisualStyleBackColor = True
        '
        'chkTwoPass
        '
        Me.chkTwoPass.AutoSize = True
        Me.chkTwoPass.Checked = True
        Me.chkTwoPass.CheckState = System.Windows.Forms.CheckState.Checked
        Me.chkTwoPass.Enabled = False
        Me.chkTwoPass.Location = New System.Drawing.Point(12, 99)
        Me.chkTwoPass.Name = "chkTwoPass"
        Me.chkTwoPass.Size = New System.Drawing.Size(121, 17)
        Me.chkTwoPass.TabIndex = 4
        Me.chkTwoPass.Text = "Two Pass Encoding"
        Me.ToolTip1.SetToolTip(Me.chkTwoPass, "Compress input using two-pass rate control This option requires that the input" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "to the to the enc" & _
                "oder is seekable and performs both passes automatically.")
        Me.chkTwoPass.UseVisualStyleBackColor = True
        '
        'lblVideoQuality
        '
        Me.lblVideoQuality.AutoSize = True
        Me.lblVideoQuality.Location = New System.Drawing.Point(108, 23)
        Me.lblVideoQuality.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.lblVideoQuality.Name = "lblVideoQuality"
        Me.lblVideoQuality.Size = New System.Drawing.Size(46, 13)
        Me.lblVideoQuality.TabIndex = 0
        Me.lblVideoQuality.Text = "( 0 - 10 )"
        '
        'lblVideoBitrate
        '
        Me.lblVideoBitrate.AutoSize = True
        Me.lblVideoBitrate.Enabled = False
        Me.lblVideoBitrate.Location = New System.Drawing.Point(108, 46)
        Me.lblVideoBitrate.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.lblVideoBitrate.Name = "lblVideoBitrate"
        Me.lblVideoBitrate.Size = New System.Drawing.Size(90, 13)
        Me.lblVideoBitrate.TabIndex = 0
        Me.lblVideoBitrate.Text = "( 0 - 16778 kbps )"
        '
        'txtVideoQuality
        '
        Me.txtVideoQuality.Location = New System.Drawing.Point(70, 23)
        Me.txtVideoQuality.Margin = New System.Windows.Forms.Padding(2)
        Me.txtVideoQuality.Name = "txtVideoQuality"
        Me.txtVideoQuality.Size = New System.Drawing.Size(35, 20)
        Me.txtVideoQuality.TabIndex = 1
        Me.txtVideoQuality.Text = "6"
        Me.txtVideoQuality.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txtVideoBitrate
        '
        Me.txtVideoBitrate.Enabled = False
        Me.txtVideoBitrate.Location = New System.Drawing.Point(70, 46)
        Me.txtVideoBitrate.Margin = New System.Windows.Forms.Padding(2)
        Me.txtVideoBitrate.Name = "txtVideoBitrate"
        Me.txtVideoBitrate.Size = New System.Drawing.Size(35, 20)
        Me.txtVideoBitrate.TabIndex = 2
        Me.txtVideoBitrate.Text = "1000"
        Me.txtVideoBitrate.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'optVideoQuality
        '
        Me.optVideoQuality.AutoSize = True
        Me.optVideoQuality.Location = New System.Drawing.Point(12, 23)
        Me.optVideoQuality.Margin = New System.Windows.Forms.Padding(2)
        Me.optVideoQuality.Name = "optVideoQuality"
        Me.optVideoQuality.Size = New System.Drawing.Size(57, 17)
        Me.optVideoQuality.TabIndex = 0
        Me.optVideoQuality.Text = "Quality"
        Me.optVideoQuality.UseVisualStyleBackColor = True
        '
        'optVideoBitrate
        '
        Me.optVideoBitrate.AutoSize = True
        Me.optVideoBitrate.Checked = True
        Me.optVideoBitrate.Location = New System.Drawing.Point(12, 45)
        Me.optVideoBitrate.Margin = New System.Windows.Forms.Padding(2)
        Me.optVideoBitrate.Name = "optVideoBitrate"
        Me.optVideoBitrate.Size = New System.Drawing.Size(55, 17)
        Me.optVideoBitrate.TabIndex = 0
        Me.optVideoBitrate.TabStop = True
        Me.optVideoBitrate.Text = "Bitrate"
        Me.optVideoBitrate.UseVisualStyleBackColor = True
        '
        'TabFiltering
        '
        Me.TabFiltering.Controls.Add(Me.grpHDeblocking)
        Me.TabFiltering.Controls.Add(Me.grpDeringing)
        Me.TabFiltering.Controls.Add(Me.grpExperimental)
        Me.TabFiltering.Controls.Add(Me.Label12)
        Me.TabFiltering.Controls.Add(Me.cmbPostProcessingPresets)
        Me.TabFiltering.Location = New System.Drawing.Point(4, 22)
        Me.TabFiltering.Name = "TabFiltering"
        Me.TabFiltering.Padding = New System.Windows.Forms.Padding(3)
        Me.TabFiltering.Size = New System.Drawing.Size(540, 353)
        Me.TabFiltering.TabIndex = 7
        Me.TabFiltering.Text = "Postprocessing 1"
        Me.TabFiltering.UseVisualStyleBackColor = True
        '
        'grpHDeblocking
        '
        Me.grpHDeblocking.Controls.Add(Me.cmbVadeblock)
        Me.grpHDeblocking.Controls.Add(Me.cmbVdeblock)
        Me.grpHDeblocking.Controls.Add(Me.cmbHadeblock)
        Me.grpHDeblocking.Controls.Add(Me.cmbHdeblock)
        Me.grpHDeblocking.Controls.Add(Me.GroupBox10)
        Me.grpHDeblocking.Controls.Add(Me.chkHadeblock)
        Me.grpHDeblocking.Controls.Add(Me.chkVdeblock)
        Me.grpHDeblocking.Controls.Add(Me.chkHdeblock)
        Me.grpHDeblocking.Controls.Add(Me.chkVadeblock)
        Me.grpHDeblocking.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.grpHDeblocking.Location = New System.Drawing.Point(9, 95)
        Me.grpHDeblocking.Name = "grpHDeblocking"
        Me.grpHDeblocking.Size = New System.Drawing.Size(528, 159)
        Me.grpHDeblocking.TabIndex = 0
        Me.grpHDeblocking.TabStop = False
        Me.grpHDeblocking.Text = "Deblocking Filters"
        '
        'cmbVadeblock
        '
        Me.cmbVadeblock.FormattingEnabled = True
        Me.cmbVadeblock.Location = New System.Drawing.Point(198, 126)
        Me.cmbVadeblock.Name = "cmbVadeblock"
        Me.cmbVadeblock.Size = New System.Drawing.Size(183, 21)
        Me.cmbVadeblock.TabIndex = 3
        '
        'cmbVdeblock
        '
        Me.cmbVdeblock.FormattingEnabled = True
        Me.cmbVdeblock.Location = New System.Drawing.Point(198, 93)
        Me.cmbVdeblock.Name = "cmbVdeblock"
        Me.cmbVdeblock.Size = New System.Drawing.Size(183, 21)
        Me.cmbVdeblock.TabIndex = 3
        '
        'cmbHadeblock
        '
        Me.cmbHadeblock.FormattingEnabled = True
        Me.cmbHadeblock.Location = New System.Drawing.Point(198, 57)
        Me.cmbHadeblock.Name = "cmbHadeblock"
        Me.cmbHadeblock.Size = New System.Drawing.Size(183, 21)
        Me.cmbHadeblock.TabIndex = 3
        '
        'cmbHdeblock
        '
        Me.cmbHdeblock.FormattingEnabled = True
        Me.cmbHdeblock.Location = New System.Drawing.Point(198, 17)
        Me.cmbHdeblock.Name = "cmbHdeblock"
        Me.cmbHdeblock.Size = New System.Drawing.Size(183, 21)
        Me.cmbHdeblock.TabIndex = 3
        '
        'GroupBox10
        '
        Me.GroupBox10.Controls.Add(Me.Label23)
        Me.GroupBox10.Controls.Add(Me.txtDeblockingFlatnessThreshold)
        Me.GroupBox10.Controls.Add(Me.txtDeblockingDifferenceFactor)
        Me.GroupBox10.Controls.Add(Me.Label20)
        Me.GroupBox10.Location = New System.Drawing.Point(393, 17)
        Me.GroupBox10.Name = "GroupBox10"
        Me.GroupBox10.Size = New System.Drawing.Size(129, 130)
        Me.GroupBox10.TabIndex = 0
        Me.GroupBox10.TabStop = False
        Me.GroupBox10.Text = "Deblocking Options"
        '
        'Label23
        '
        Me.Label23.AutoSize = True
        Me.Label23.Location = New System.Drawing.Point(6, 74)
        Me.Label23.Name = "Label23"
        Me.Label23.Size = New System.Drawing.Size(92, 13)
        Me.Label23.TabIndex = 3
        Me.Label23.Text = "flatness threshold:"
        '
        'txtDeblockingFlatnessThreshold
        '
        Me.txtDeblockingFlatnessThreshold.Location = New System.Drawing.Point(99, 67)
        Me.txtDeblockingFlatnessThreshold.Mask = "000"
        Me.txtDeblockingFlatnessThreshold.Name = "txtDeblockingFlatnessThreshold"
        Me.txtDeblockingFlatnessThreshold.PromptChar = Global.Microsoft.VisualBasic.ChrW(32)
        Me.txtDeblockingFlatnessThreshold.Size = New System.Drawing.Size(25, 20)
        Me.txtDeblockingFlatnessThreshold.TabIndex = 2
        Me.txtDeblockingFlatnessThreshold.Text = " 39"
        Me.txtDeblockingFlatnessThreshold.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txtDeblockingDifferenceFactor
        '
        Me.txtDeblockingDifferenceFactor.Location = New System.Drawing.Point(99, 37)
        Me.txtDeblockingDifferenceFactor.Mask = "000"
        Me.txtDeblockingDifferenceFactor.Name = "txtDeblockingDifferenceFactor"
        Me.txtDeblockingDifferenceFactor.PromptChar = Global.Microsoft.VisualBasic.ChrW(32)
        Me.txtDeblockingDifferenceFactor.Size = New System.Drawing.Size(25, 20)
        Me.txtDeblockingDifferenceFactor.TabIndex = 2
        Me.txtDeblockingDifferenceFactor.Text = " 32"
        Me.txtDeblockingDifferenceFactor.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Label20
        '
        Me.Label20.AutoSize = True
        Me.Label20.Location = New System.Drawing.Point(6, 42)
        Me.Label20.Name = "Label20"
        Me.Label20.Size = New System.Drawing.Size(87, 13)
        Me.Label20.TabIndex = 1
        Me.Label20.Text = "difference factor:"
        '
        'chkHadeblock
        '
        Me.chkHadeblock.AutoSize = True
        Me.chkHadeblock.Location = New System.Drawing.Point(13, 57)
        Me.chkHadeblock.Name = "chkHadeblock"
        Me.chkHadeblock.Size = New System.Drawing.Size(185, 17)
        Me.chkHadeblock.TabIndex = 0
        Me.chkHadeblock.Tag = "ahdeblock"
        Me.chkHadeblock.Text = "hadeblock - horizontal deblocking"
        Me.chkHadeblock.UseVisualStyleBackColor = True
        '
        'chkVdeblock
        '
        Me.chkVdeblock.AutoSize = True
        Me.chkVdeblock.Location = New System.Drawing.Point(13, 95)
        Me.chkVdeblock.Name = "chkVdeblock"
        Me.chkVdeblock.Size = New System.Drawing.Size(168, 17)
        Me.chkVdeblock.TabIndex = 0
        Me.chkVdeblock.Tag = "vdeblock"
        Me.chkVdeblock.Text = "vdeblock - vertical deblocking"
        Me.chkVdeblock.UseVisualStyleBackColor = True
        '
        'chkHdeblock
        '
        Me.chkHdeblock.AutoSize = True
        Me.chkHdeblock.Location = New System.Drawing.Point(13, 19)
        Me.chkHdeblock.Name = "chkHdeblock"
        Me.chkHdeblock.Size = New System.Drawing.Size(179, 17)
        Me.chkHdeblock.TabIndex = 0
        Me.chkHdeblock.Tag = "hdeblock"
        Me.chkHdeblock.Text = "hdeblock - horizontal deblocking"
        Me.chkHdeblock.UseVisualStyleBackColor = True
        '
        'chkVadeblock
        '
        Me.chkVadeblock.AutoSize = True
        Me.chkVadeblock.Location = New System.Drawing.Point(13, 133)
        Me.chkVadeblock.Name = "chkVadeblock"
        Me.chkVadeblock.Size = New System.Drawing.Size(174, 17)
        Me.chkVadeblock.TabIndex = 0
        Me.chkVadeblock.Tag = "avdeblock"
        Me.chkVadeblock.Text = "vadeblock - vertical deblocking"
        Me.chkVadeblock.UseVisualStyleBackColor = True
        '
        'grpDeringing
        '
        Me.grpDeringing.BackColor = System.Drawing.Color.Transparent
        Me.grpDeringing.Controls.Add(Me.GroupBox7)
        Me.grpDeringing.Controls.Add(Me.chkDering)
        Me.grpDeringing.Controls.Add(Me.cmbDeringing)
        Me.grpDeringing.Location = New System.Drawing.Point(9, 45)
        Me.grpDeringing.Name = "grpDeringing"
        Me.grpDeringing.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.grpDeringing.Size = New System.Drawing.Size(415, 44)
        Me.grpDeringing.TabIndex = 0
        Me.grpDeringing.TabStop = False
        Me.grpDeringing.Text = "Deringing"
        '
        'GroupBox7
        '
        Me.GroupBox7.BackColor = System.Drawing.Color.Gainsboro
        Me.GroupBox7.Controls.Add(Me.ComboBox5)
        Me.GroupBox7.Controls.Add(Me.ComboBox4)
        Me.GroupBox7.Controls.Add(Me.ComboBox3)
        Me.GroupBox7.Controls.Add(Me.ComboBox2)
        Me.GroupBox7.Location = New System.Drawing.Point(0, 41)
        Me.GroupBox7.Name = "GroupBox7"
        Me.GroupBox7.Size = New System.Drawing.Size(486, 171)
        Me.GroupBox7.TabIndex = 5
        Me.GroupBox7.TabStop = False
        '
        'ComboBox5
        '
        Me.ComboBox5.FormattingEnabled = True
        Me.ComboBox5.Items.AddRange(New Object() {"autoq - CPU power dependent enabler", "noluma - luma filtering disabled", "chrom - chrominance filtering enabled", "nochrom - chrominance filtering disabled"})
        Me.ComboBox5.Location = New System.Drawing.Point(192, 19)
        Me.ComboBox5.Name = "ComboBox5"
        Me.ComboBox5.Size = New System.Drawing.Size(108, 21)
        Me.ComboBox5.TabIndex = 3
        '
        'ComboBox4
        '
        Me.ComboBox4.FormattingEnabled = True
        Me.ComboBox4.Items.AddRange(New Object() {"autoq - CPU power dependent enabler", "noluma - luma filtering disabled", "chrom - chrominance filtering enabled", "nochrom - chrominance filtering disabled"})
        Me.ComboBox4.Location = New System.Drawing.Point(192, 59)
        Me.ComboBox4.Name = "ComboBox4"
        Me.ComboBox4.Size = New System.Drawing.Size(108, 21)
        Me.ComboBox4.TabIndex = 3
        '
        'ComboBox3
        '
        Me.ComboBox3.FormattingEnabled = True
        Me.ComboBox3.Items.AddRange(New Object() {"autoq - CPU power dependent enabler", "noluma - luma filtering disabled", "chrom - chrominance filtering enabled", "nochrom - chrominance filtering disabled"})
        Me.ComboBox3.Location = New System.Drawing.Point(192, 100)
        Me.ComboBox3.Name = "ComboBox3"
        Me.ComboBox3.Size = New System.Drawing.Size(108, 21)
        Me.ComboBox3.TabIndex = 3
        '
        'ComboBox2
        '
        Me.ComboBox2.FormattingEnabled = True
        Me.ComboBox2.Items.AddRange(New Object() {"autoq - CPU power dependent enabler", "noluma - luma filtering disabled", "chrom - chrominance filtering enabled", "nochrom - chrominance filtering disabled"})
        Me.ComboBox2.Location = New System.Drawing.Point(192, 135)
        Me.ComboBox2.Name = "ComboBox2"
        Me.ComboBox2.Size = New System.Drawing.Size(108, 21)
        Me.ComboBox2.TabIndex = 3
        '
        'chkDering
        '
        Me.chkDering.AutoSize = True
        Me.chkDering.BackColor = System.Drawing.Color.Transparent
        Me.chkDering.Location = New System.Drawing.Point(12, 19)
        Me.chkDering.Name = "chkDering"
        Me.chkDering.Size = New System.Drawing.Size(129, 17)
        Me.chkDering.TabIndex = 7
        Me.chkDering.Tag = "dering"
        Me.chkDering.Text = "dering - deringing filter"
        Me.chkDering.UseVisualStyleBackColor = False
        '
        'cmbDeringing
        '
        Me.cmbDeringing.FormattingEnabled = True
        Me.cmbDeringing.Location = New System.Drawing.Point(198, 14)
        Me.cmbDeringing.Name = "cmbDeringing"
        Me.cmbDeringing.Size = New System.Drawing.Size(183, 21)
        Me.cmbDeringing.TabIndex = 3
        '
        'grpExperimental
        '
        Me.grpExperimental.BackColor = System.Drawing.Color.Transparent
        Me.grpExperimental.Controls.Add(Me.cmbX1hdeblock)
        Me.grpExperimental.Controls.Add(Me.cmbX1vdeblock)
        Me.grpExperimental.Controls.Add(Me.chkX1vdeblock)
        Me.grpExperimental.Controls.Add(Me.chkX1hdeblock)
        Me.grpExperimental.Location = New System.Drawing.Point(9, 263)
        Me.grpExperimental.Name = "grpExperimental"
        Me.grpExperimental.Size = New System.Drawing.Size(473, 84)
        Me.grpExperimental.TabIndex = 0
        Me.grpExperimental.TabStop = False
        Me.grpExperimental.Text = "Experimental Deblocking Filters"
        '
        'cmbX1hdeblock
        '
        Me.cmbX1hdeblock.FormattingEnabled = True
        Me.cmbX1hdeblock.Location = New System.Drawing.Point(232, 15)
        Me.cmbX1hdeblock.Name = "cmbX1hdeblock"
        Me.cmbX1hdeblock.Size = New System.Drawing.Size(183, 21)
        Me.cmbX1hdeblock.TabIndex = 3
        '
        'cmbX1vdeblock
        '
        Me.cmbX1vdeblock.FormattingEnabled = True
        Me.cmbX1vdeblock.Location = New System.Drawing.Point(232, 46)
        Me.cmbX1vdeblock.Name = "cmbX1vdeblock"
        Me.cmbX1vdeblock.Size = New System.Drawing.Size(183, 21)
        Me.cmbX1vdeblock.TabIndex = 3
        '
        'chkX1vdeblock
        '
        Me.chkX1vdeblock.AutoSize = True
        Me.chkX1vdeblock.Location = New System.Drawing.Point(13, 46)
        Me.chkX1vdeblock.Name = "chkX1vdeblock"
        Me.chkX1vdeblock.Size = New System.Drawing.Size(179, 17)
        Me.chkX1vdeblock.TabIndex = 0
        Me.chkX1vdeblock.Tag = "x1vdeblock"
        Me.chkX1vdeblock.Text = "x1vdeblock - vertical deblocking"
        Me.chkX1vdeblock.UseVisualStyleBackColor = True
        '
        'chkX1hdeblock
        '
        Me.chkX1hdeblock.AutoSize = True
        Me.chkX1hdeblock.Location = New System.Drawing.Point(13, 15)
        Me.chkX1hdeblock.Name = "chkX1hdeblock"
        Me.chkX1hdeblock.Size = New System.Drawing.Size(190, 17)
        Me.chkX1hdeblock.TabIndex = 0
        Me.chkX1hdeblock.Tag = "x1hdeblock"
        Me.chkX1hdeblock.Text = "x1hdeblock - horizontal deblocking"
        Me.chkX1hdeblock.UseVisualStyleBackColor = True
        '
        'Label12
        '
        Me.Label12.AutoSize = True
        Me.Label12.Location = New System.Drawing.Point(6, 17)
        Me.Label12.Name = "Label12"
        Me.Label12.Size = New System.Drawing.Size(115, 13)
        Me.Label12.TabIndex = 0
        Me.Label12.Text = "Postprocessing Preset:"
        '
        'cmbPostProcessingPresets
        '
        Me.cmbPostProcessingPresets.FormattingEnabled = True
        Me.cmbPostProcessingPresets.Location = New System.Drawing.Point(133, 14)
        Me.cmbPostProcessingPresets.Name = "cmbPostProcessingPresets"
        Me.cmbPostProcessingPresets.Size = New System.Drawing.Size(383, 21)
        Me.cmbPostProcessingPresets.TabIndex = 1
        '
        'tabDeinterlacing
        '
        Me.tabDeinterlacing.Controls.Add(Me.GroupBox14)
        Me.tabDeinterlacing.Controls.Add(Me.GroupBox13)
        Me.tabDeinterlacing.Controls.Add(Me.GroupBox12)
        Me.tabDeinterlacing.Controls.Add(Me.GroupBox11)
        Me.tabDeinterlacing.Location = New System.Drawing.Point(4, 22)
        Me.tabDeinterlacing.Name = "tabDeinterlacing"
        Me.tabDeinterlacing.Padding = New System.Windows.Forms.Padding(3)
        Me.tabDeinterlacing.Size = New System.Drawing.Size(540, 353)
        Me.tabDeinterlacing.TabIndex = 8
        Me.tabDeinterlacing.Text = "Postprocessing 2"
        Me.tabDeinterlacing.UseVisualStyleBackColor = True
        '
        'GroupBox14
        '
        Me.GroupBox14.BackColor = System.Drawing.Color.Transparent
        Me.GroupBox14.Controls.Add(Me.cmbLowpass5)
        Me.GroupBox14.Controls.Add(Me.cmbFfmpegdeint)
        Me.GroupBox14.Controls.Add(Me.cmbMediandeint)
        Me.GroupBox14.Controls.Add(Me.cmbCubicipoldeint)
        Me.GroupBox14.Controls.Add(Me.cmbLinipoldeint)
        Me.GroupBox14.Controls.Add(Me.cmbLinblenddeint)
        Me.GroupBox14.Controls.Add(Me.chkLowpass5)
        Me.GroupBox14.Controls.Add(Me.chkFfmpegdeint)
        Me.GroupBox14.Controls.Add(Me.chkMediandeint)
        Me.GroupBox14.Controls.Add(Me.chkCubicipoldeint)
        Me.GroupBox14.Controls.Add(Me.chkLinipoldeint)
        Me.GroupBox14.Controls.Add(Me.chkLinblenddeint)
        Me.GroupBox14.Location = New System.Drawing.Point(17, 12)
        Me.GroupBox14.Name = "GroupBox14"
        Me.GroupBox14.Size = New System.Drawing.Size(347, 227)
        Me.GroupBox14.TabIndex = 0
        Me.GroupBox14.TabStop = False
        Me.GroupBox14.Text = "Deinterlacing"
        '
        'cmbLowpass5
        '
        Me.cmbLowpass5.FormattingEnabled = True
        Me.cmbLowpass5.Location = New System.Drawing.Point(196, 197)
        Me.cmbLowpass5.Name = "cmbLowpass5"
        Me.cmbLowpass5.Size = New System.Drawing.Size(142, 21)
        Me.cmbLowpass5.TabIndex = 7
        '
        'cmbFfmpegdeint
        '
        Me.cmbFfmpegdeint.FormattingEnabled = True
        Me.cmbFfmpegdeint.Location = New System.Drawing.Point(196, 159)
        Me.cmbFfmpegdeint.Name = "cmbFfmpegdeint"
        Me.cmbFfmpegdeint.Size = New System.Drawing.Size(142, 21)
        Me.cmbFfmpegdeint.TabIndex = 7
        '
        'cmbMediandeint
        '
        Me.cmbMediandeint.FormattingEnabled = True
        Me.cmbMediandeint.Location = New System.Drawing.Point(196, 123)
        Me.cmbMediandeint.Name = "cmbMediandeint"
        Me.cmbMediandeint.Size = New System.Drawing.Size(142, 21)
        Me.cmbMediandeint.TabIndex = 7
        '
        'cmbCubicipoldeint
        '
        Me.cmbCubicipoldeint.FormattingEnabled = True
        Me.cmbCubicipoldeint.Location = New System.Drawing.Point(196, 87)
        Me.cmbCubicipoldeint.Name = "cmbCubicipoldeint"
        Me.cmbCubicipoldeint.Size = New System.Drawing.Size(142, 21)
        Me.cmbCubicipoldeint.TabIndex = 7
        '
        'cmbLinipoldeint
        '
        Me.cmbLinipoldeint.FormattingEnabled = True
        Me.cmbLinipoldeint.Location = New System.Drawing.Point(196, 49)
        Me.cmbLinipoldeint.Name = "cmbLinipoldeint"
        Me.cmbLinipoldeint.Size = New System.Drawing.Size(142, 21)
        Me.cmbLinipoldeint.TabIndex = 7
        '
        'cmbLinblenddeint
        '
        Me.cmbLinblenddeint.FormattingEnabled = True
        Me.cmbLinblenddeint.Location = New System.Drawing.Point(196, 17)
        Me.cmbLinblenddeint.Name = "cmbLinblenddeint"
        Me.cmbLinblenddeint.Size = New System.Drawing.Size(142, 21)
        Me.cmbLinblenddeint.TabIndex = 7
        '
        'chkLowpass5
        '
        Me.chkLowpass5.AutoSize = True
        Me.chkLowpass5.Location = New System.Drawing.Point(6, 199)
        Me.chkLowpass5.Name = "chkLowpass5"
        Me.chkLowpass5.Size = New System.Drawing.Size(137, 17)
        Me.chkLowpass5.TabIndex = 4
        Me.chkLowpass5.Tag = "lowpass5"
        Me.chkLowpass5.Text = "lowpass5 - FIR lowpass"
        Me.chkLowpass5.UseVisualStyleBackColor = True
        '
        'chkFfmpegdeint
        '
        Me.chkFfmpegdeint.AutoSize = True
        Me.chkFfmpegdeint.Location = New System.Drawing.Point(6, 163)
        Me.chkFfmpegdeint.Name = "chkFfmpegdeint"
        Me.chkFfmpegdeint.Size = New System.Drawing.Size(122, 17)
        Me.chkFfmpegdeint.TabIndex = 5
        Me.chkFfmpegdeint.Tag = "ffmpegdeint"
        Me.chkFfmpegdeint.Text = "ffmpegdeint - ffmpeg"
        Me.chkFfmpegdeint.UseVisualStyleBackColor = True
        '
        'chkMediandeint
        '
        Me.chkMediandeint.AutoSize = True
        Me.chkMediandeint.Location = New System.Drawing.Point(6, 127)
        Me.chkMediandeint.Name = "chkMediandeint"
        Me.chkMediandeint.Size = New System.Drawing.Size(126, 17)
        Me.chkMediandeint.TabIndex = 6
        Me.chkMediandeint.Tag = "mediandeint"
        Me.chkMediandeint.Text = "mediandeint - median"
        Me.chkMediandeint.UseVisualStyleBackColor = True
        '
        'chkCubicipoldeint
        '
        Me.chkCubicipoldeint.AutoSize = True
        Me.chkCubicipoldeint.Location = New System.Drawing.Point(6, 91)
        Me.chkCubicipoldeint.Name = "chkCubicipoldeint"
        Me.chkCubicipoldeint.Size = New System.Drawing.Size(186, 17)
        Me.chkCubicipoldeint.TabIndex = 1
        Me.chkCubicipoldeint.Tag = "cubicipoldeint"
        Me.chkCubicipoldeint.Text = "cubicipoldeint - cubic interpolating"
        Me.chkCubicipoldeint.UseVisualStyleBackColor = True
        '
        'chkLinipoldeint
        '
        Me.chkLinipoldeint.AutoSize = True
        Me.chkLinipoldeint.Location = New System.Drawing.Point(6, 55)
        Me.chkLinipoldeint.Name = "chkLinipoldeint"
        Me.chkLinipoldeint.Size = New System.Drawing.Size(169, 17)
        Me.chkLinipoldeint.TabIndex = 2
        Me.chkLinipoldeint.Tag = "linipoldeint"
        Me.chkLinipoldeint.Text = "linipoldeint - linear interpolating"
        Me.chkLinipoldeint.UseVisualStyleBackColor = True
        '
        'chkLinblenddeint
        '
        Me.chkLinblenddeint.AutoSize = True
        Me.chkLinblenddeint.Location = New System.Drawing.Point(6, 19)
        Me.chkLinblenddeint.Name = "chkLinblenddeint"
        Me.chkLinblenddeint.Size = New System.Drawing.Size(148, 17)
        Me.chkLinblenddeint.TabIndex = 3
        Me.chkLinblenddeint.Tag = "linblenddeint"
        Me.chkLinblenddeint.Text = "linblenddeint - linear blend"
        Me.chkLinblenddeint.UseVisualStyleBackColor = True
        '
        'GroupBox13
        '
        Me.GroupBox13.BackColor = System.Drawing.Color.Transparent
        Me.GroupBox13.Controls.Add(Me.Label24)
        Me.GroupBox13.Controls.Add(Me.Label13)
        Me.GroupBox13.Controls.Add(Me.txtTemporalNoise3)
        Me.GroupBox13.Controls.Add(Me.txtTemporalNoise2)
        Me.GroupBox13.Controls.Add(Me.txtTemporalNoise1)
        Me.GroupBox13.Controls.Add(Me.chkTmpnoise)
        Me.GroupBox13.Location = New System.Drawing.Point(287, 245)
        Me.GroupBox13.Name = "GroupBox13"
        Me.GroupBox13.Size = New System.Drawing.Size(238, 90)
        Me.GroupBox13.TabIndex = 0
        Me.GroupBox13.TabStop = False
        Me.GroupBox13.Text = "Temporal Noise Reducer"
        '
        'Label24
        '
        Me.Label24.AutoSize = True
        Me.Label24.Location = New System.Drawing.Point(11, 68)
        Me.Label24.Name = "Label24"
        Me.Label24.Size = New System.Drawing.Size(188, 13)
        Me.Label24.TabIndex = 0
        Me.Label24.Text = "(larger numbers mean stronger filtering)"
        '
        'Label13
        '
        Me.Label13.AutoSize = True
        Me.Label13.Location = New System.Drawing.Point(6, 45)
        Me.Label13.Name = "Label13"
        Me.Label13.Size = New System.Drawing.Size(62, 13)
        Me.Label13.TabIndex = 0
        Me.Label13.Text = "Thresholds:"
        '
        'txtTemporalNoise3
        '
        Me.txtTemporalNoise3.Location = New System.Drawing.Point(162, 42)
        Me.txtTemporalNoise3.Mask = "000"
        Me.txtTemporalNoise3.Name = "txtTemporalNoise3"
        Me.txtTemporalNoise3.PromptChar = Global.Microsoft.VisualBasic.ChrW(32)
        Me.txtTemporalNoise3.Size = New System.Drawing.Size(25, 20)
        Me.txtTemporalNoise3.TabIndex = 15
        Me.txtTemporalNoise3.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txtTemporalNoise2
        '
        Me.txtTemporalNoise2.Location = New System.Drawing.Point(117, 42)
        Me.txtTemporalNoise2.Mask = "000"
        Me.txtTemporalNoise2.Name = "txtTemporalNoise2"
        Me.txtTemporalNoise2.PromptChar = Global.Microsoft.VisualBasic.ChrW(32)
        Me.txtTemporalNoise2.Size = New System.Drawing.Size(25, 20)
        Me.txtTemporalNoise2.TabIndex = 15
        Me.txtTemporalNoise2.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txtTemporalNoise1
        '
        Me.txtTemporalNoise1.Location = New System.Drawing.Point(74, 42)
        Me.txtTemporalNoise1.Mask = "000"
        Me.txtTemporalNoise1.Name = "txtTemporalNoise1"
        Me.txtTemporalNoise1.PromptChar = Global.Microsoft.VisualBasic.ChrW(32)
        Me.txtTemporalNoise1.Size = New System.Drawing.Size(25, 20)
        Me.txtTemporalNoise1.TabIndex = 15
        Me.txtTemporalNoise1.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'chkTmpnoise
        '
        Me.chkTmpnoise.AutoSize = True
        Me.chkTmpnoise.Location = New System.Drawing.Point(10, 19)
        Me.chkTmpnoise.Name = "chkTmpnoise"
        Me.chkTmpnoise.Size = New System.Drawing.Size(184, 17)
        Me.chkTmpnoise.TabIndex = 9
        Me.chkTmpnoise.Tag = "tmpnoise"
        Me.chkTmpnoise.Text = "tmpnoise - temporal noise reducer"
        Me.chkTmpnoise.UseVisualStyleBackColor = True
        '
        'GroupBox12
        '
        Me.GroupBox12.BackColor = System.Drawing.Color.Transparent
        Me.GroupBox12.Controls.Add(Me.chkFullyrange)
        Me.GroupBox12.Controls.Add(Me.chkAutolevels)
        Me.GroupBox12.Location = New System.Drawing.Point(28, 245)
        Me.GroupBox12.Name = "GroupBox12"
        Me.GroupBox12.Size = New System.Drawing.Size(238, 78)
        Me.GroupBox12.TabIndex = 0
        Me.GroupBox12.TabStop = False
        Me.GroupBox12.Text = "Autolevels"
        '
        'chkFullyrange
        '
        Me.chkFullyrange.AutoSize = True
        Me.chkFullyrange.Location = New System.Drawing.Point(10, 47)
        Me.chkFullyrange.Name = "chkFullyrange"
        Me.chkFullyrange.Size = New System.Drawing.Size(214, 17)
        Me.chkFullyrange.TabIndex = 13
        Me.chkFullyrange.Tag = "autolevels:fullyrange"
        Me.chkFullyrange.Text = "fullyrange - stretch luminance to (0..255)"
        Me.chkFullyrange.UseVisualStyleBackColor = True
        '
        'chkAutolevels
        '
        Me.chkAutolevels.AutoSize = True
        Me.chkAutolevels.Location = New System.Drawing.Point(9, 19)
        Me.chkAutolevels.Name = "chkAutolevels"
        Me.chkAutolevels.Size = New System.Drawing.Size(229, 17)
        Me.chkAutolevels.TabIndex = 7
        Me.chkAutolevels.Tag = "autolevels"
        Me.chkAutolevels.Text = "autolevels - automatic brightness / contrast"
        Me.chkAutolevels.UseVisualStyleBackColor = True
        '
        'GroupBox11
        '
        Me.GroupBox11.BackColor = System.Drawing.Color.Transparent
        Me.GroupBox11.Controls.Add(Me.Label19)
        Me.GroupBox11.Controls.Add(Me.txtForcedQuantizer)
        Me.GroupBox11.Controls.Add(Me.chkForceQuant)
        Me.GroupBox11.Location = New System.Drawing.Point(370, 12)
        Me.GroupBox11.Name = "GroupBox11"
        Me.GroupBox11.Size = New System.Drawing.Size(164, 70)
        Me.GroupBox11.TabIndex = 0
        Me.GroupBox11.TabStop = False
        Me.GroupBox11.Text = "Quantizer"
        '
        'Label19
        '
        Me.Label19.AutoSize = True
        Me.Label19.Location = New System.Drawing.Point(25, 39)
        Me.Label19.Name = "Label19"
        Me.Label19.Size = New System.Drawing.Size(91, 13)
        Me.Label19.TabIndex = 11
        Me.Label19.Text = "Forced Quantizer:"
        '
        'txtForcedQuantizer
        '
        Me.txtForcedQuantizer.Location = New System.Drawing.Point(122, 39)
        Me.txtForcedQuantizer.Mask = "000"
        Me.txtForcedQuantizer.Name = "txtForcedQuantizer"
        Me.txtForcedQuantizer.PromptChar = Global.Microsoft.VisualBasic.ChrW(32)
        Me.txtForcedQuantizer.Size = New System.Drawing.Size(25, 20)
        Me.txtForcedQuantizer.TabIndex = 10
        Me.txtForcedQuantizer.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'chkForceQuant
        '
        Me.chkForceQuant.AutoSize = True
        Me.chkForceQuant.Location = New System.Drawing.Point(9, 19)
        Me.chkForceQuant.Name = "chkForceQuant"
        Me.chkForceQuant.Size = New System.Drawing.Size(158, 17)
        Me.chkForceQuant.TabIndex = 8
        Me.chkForceQuant.Tag = "forcequant"
        Me.chkForceQuant.Text = "forceQuant - force quantizer"
        Me.chkForceQuant.UseVisualStyleBackColor = True
        '
        'tabAudio
        '
        Me.tabAudio.Controls.Add(Me.GroupBox8)
        Me.tabAudio.Controls.Add(Me.grpAudioCustom)
        Me.tabAudio.Location = New System.Drawing.Point(4, 22)
        Me.tabAudio.Margin = New System.Windows.Forms.Padding(2)
        Me.tabAudio.Name = "tabAudio"
        Me.tabAudio.Size = New System.Drawing.Size(540, 353)
        Me.tabAudio.TabIndex = 3
        Me.tabAudio.Text = "Audio"
        Me.tabAudio.UseVisualStyleBackColor = True
        '
        'GroupBox8
        '
        Me.GroupBox8.Controls.Add(Me.chkNoAudio)
        Me.GroupBox8.Controls.Add(Me.cmbSampleRate)
        Me.GroupBox8.Controls.Add(Me.chkSampleRate)
        Me.GroupBox8.Controls.Add(Me.cmbChannels)
        Me.GroupBox8.Controls.Add(Me.chkChannels)
        Me.GroupBox8.Location = New System.Drawing.Point(14, 92)
        Me.GroupBox8.Margin = New System.Windows.Forms.Padding(2)
        Me.GroupBox8.Name = "GroupBox8"
        Me.GroupBox8.Padding = New System.Windows.Forms.Padding(2)
        Me.GroupBox8.Size = New System.Drawing.Size(306, 95)
        Me.GroupBox8.TabIndex = 0
        Me.GroupBox8.TabStop = False
        Me.GroupBox8.Text = "Audio Processing"
        '
        'chkNoAudio
        '
        Me.chkNoAudio.AutoSize = True
        Me.chkNoAudio.Location = New System.Drawing.Point(12, 64)
        Me.chkNoAudio.Margin = New System.Windows.Forms.Padding(2)
        Me.chkNoAudio.Name = "chkNoAudio"
        Me.chkNoAudio.Size = New System.Drawing.Size(91, 17)
        Me.chkNoAudio.TabIndex = 47
        Me.chkNoAudio.Text = "Disable Audio"
        Me.chkNoAudio.UseVisualStyleBackColor = True
        '
        'cmbSampleRate
        '
        Me.cmbSampleRate.Enabled = False
        Me.cmbSampleRate.FormattingEnabled = True
        Me.cmbSampleRate.Items.AddRange(New Object() {"22050", "24000", "44100", "48000"})
        Me.cmbSampleRate.Location = New System.Drawing.Point(180, 42)
        Me.cmbSampleRate.Margin = New System.Windows.Forms.Padding(2)
        Me.cmbSampleRate.Name = "cmbSampleRate"
        Me.cmbSampleRate.Size = New System.Drawing.Size(50, 21)
        Me.cmbSampleRate.TabIndex = 25
        Me.cmbSampleRate.Text = "48000"
        '
        'chkSampleRate
        '
        Me.chkSampleRate.AutoSize = True
        Me.chkSampleRate.Location = New System.Drawing.Point(12, 42)
        Me.chkSampleRate.Margin = New System.Windows.Forms.Padding(2)
        Me.chkSampleRate.Name = "chkSampleRate"
        Me.chkSampleRate.Size = New System.Drawing.Size(154, 17)
        Me.chkSampleRate.TabIndex = 26
        Me.chkSampleRate.Text = "Output Samplerate ( In Hz )"
        Me.chkSampleRate.UseVisualStyleBackColor = True
        '
        'cmbChannels
        '
        Me.cmbChannels.Enabled = False
        Me.cmbChannels.FormattingEnabled = True
        Me.cmbChannels.Items.AddRange(New Object() {"1", "2"})
        Me.cmbChannels.Location = New System.Drawing.Point(180, 19)
        Me.cmbChannels.Margin = New System.Windows.Forms.Padding(2)
        Me.cmbChannels.Name = "cmbChannels"
        Me.cmbChannels.Size = New System.Drawing.Size(50, 21)
        Me.cmbChannels.TabIndex = 22
        Me.cmbChannels.Text = "2"
        '
        'chkChannels
        '
        Me.chkChannels.AutoSize = True
        Me.chkChannels.Location = New System.Drawing.Point(12, 20)
        Me.chkChannels.Margin = New System.Windows.Forms.Padding(2)
        Me.chkChannels.Name = "chkChannels"
        Me.chkChannels.Size = New System.Drawing.Size(157, 17)
        Me.chkChannels.TabIndex = 23
        Me.chkChannels.Text = "Number of Output Channels"
        Me.chkChannels.UseVisualStyleBackColor = True
        '
        'grpAudioCustom
        '
        Me.grpAudioCustom.Controls.Add(Me.lblAudioQuality)
        Me.grpAudioCustom.Controls.Add(Me.lblAudioBitrate)
        Me.grpAudioCustom.Controls.Add(Me.txtAudioQuality)
        Me.grpAudioCustom.Controls.Add(Me.txtAudioBitrate)
        Me.grpAudioCustom.Controls.Add(Me.optAudioQuality)
        Me.grpAudioCustom.Controls.Add(Me.optAudioBitrate)
        Me.grpAudioCustom.Location = New System.Drawing.Point(14, 12)
        Me.grpAudioCustom.Margin = New System.Windows.Forms.Padding(2)
        Me.grpAudioCustom.Name = "grpAudioCustom"
        Me.grpAudioCustom.Padding = New System.Windows.Forms.Padding(2)
        Me.grpAudioCustom.Size = New System.Drawing.Size(400, 75)
        Me.grpAudioCustom.TabIndex = 0
        Me.grpAudioCustom.TabStop = False
        Me.grpAudioCustom.Text = "Audio Encoding Mode"
        '
        'lblAudioQuality
        '
        Me.lblAudioQuality.AutoSize = True
        Me.lblAudioQuality.Location = New System.Drawing.Point(108, 22)
        Me.lblAudioQuality.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.lblAudioQuality.Name = "lblAudioQuality"
        Me.lblAudioQuality.Size = New System.Drawing.Size(229, 13)
        Me.lblAudioQuality.TabIndex = 0
        Me.lblAudioQuality.Text = "( -2  To 10 )  use higher values for better quality"
        '
        'lblAudioBitrate
        '
        Me.lblAudioBitrate.AutoSize = True
        Me.lblAudioBitrate.Enabled = False
        Me.lblAudioBitrate.Location = New System.Drawing.Point(108, 46)
        Me.lblAudioBitrate.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.lblAudioBitrate.Name = "lblAudioBitrate"
        Me.lblAudioBitrate.Size = New System.Drawing.Size(83, 13)
        Me.lblAudioBitrate.TabIndex = 0
        Me.lblAudioBitrate.Text = "( 32 - 500 kb/s )"
        '
        'txtAudioQuality
        '
        Me.txtAudioQuality.Location = New System.Drawing.Point(70, 20)
        Me.txtAudioQuality.Margin = New System.Windows.Forms.Padding(2)
        Me.txtAudioQuality.Name = "txtAudioQuality"
        Me.txtAudioQuality.Size = New System.Drawing.Size(35, 20)
        Me.txtAudioQuality.TabIndex = 0
        Me.txtAudioQuality.Text = "6"
        Me.txtAudioQuality.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txtAudioBitrate
        '
        Me.txtAudioBitrate.Enabled = False
        Me.txtAudioBitrate.Location = New System.Drawing.Point(70, 46)
        Me.txtAudioBitrate.Margin = New System.Windows.Forms.Padding(2)
        Me.txtAudioBitrate.Name = "txtAudioBitrate"
        Me.txtAudioBitrate.Size = New System.Drawing.Size(35, 20)
        Me.txtAudioBitrate.TabIndex = 3
        Me.txtAudioBitrate.Text = "128"
        Me.txtAudioBitrate.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'optAudioQuality
        '
        Me.optAudioQuality.AutoSize = True
        Me.optAudioQuality.Location = New System.Drawing.Point(12, 20)
        Me.optAudioQuality.Margin = New System.Windows.Forms.Padding(2)
        Me.optAudioQuality.Name = "optAudioQuality"
        Me.optAudioQuality.Size = New System.Drawing.Size(57, 17)
        Me.optAudioQuality.TabIndex = 1
        Me.optAudioQuality.Text = "Quality"
        Me.optAudioQuality.UseVisualStyleBackColor = True
        '
        'optAudioBitrate
        '
        Me.optAudioBitrate.AutoSize = True
        Me.optAudioBitrate.Checked = True
        Me.optAudioBitrate.Location = New System.Drawing.Point(12, 45)
        Me.optAudioBitrate.Margin = New System.Windows.Forms.Padding(2)
        Me.optAudioBitrate.Name = "optAudioBitrate"
        Me.optAudioBitrate.Size = New System.Drawing.Size(55, 17)
        Me.optAudioBitrate.TabIndex = 2
        Me.optAudioBitrate.TabStop = True
        Me.optAudioBitrate.Text = "Bitrate"
        Me.optAudioBitrate.UseVisualStyleBackColor = True
        '
        'tabImage
        '
        Me.tabImage.Controls.Add(Me.Label21)
        Me.tabImage.Controls.Add(Me.GroupBox6)
        Me.tabImage.Location = New System.Drawing.Point(4, 22)
        Me.tabImage.Margin = New System.Windows.Forms.Padding(2)
        Me.tabImage.Name = "tabImage"
        Me.tabImage.Size = New System.Drawing.Size(540, 353)
        Me.tabImage.TabIndex = 5
        Me.tabImage.Text = "Image"
        Me.tabImage.UseVisualStyleBackColor = True
        '
        'Label21
        '
        Me.Label21.AutoSize = True
        Me.Label21.Location = New System.Drawing.Point(21, 24)
        Me.Label21.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.Label21.Name = "Label21"
        Me.Label21.Size = New System.Drawing.Size(0, 13)
        Me.Label21.TabIndex = 46
        '
        'GroupBox6
        '
        Me.GroupBox6.Controls.Add(Me.Label22)
        Me.GroupBox6.Controls.Add(Me.Label18)
        Me.GroupBox6.Controls.Add(Me.txtSaturation)
        Me.GroupBox6.Controls.Add(Me.chkSaturation)
        Me.GroupBox6.Controls.Add(Me.Label17)
        Me.GroupBox6.Controls.Add(Me.txtGamma)
        Me.GroupBox6.Controls.Add(Me.chkGamma)
        Me.GroupBox6.Controls.Add(Me.Label16)
        Me.GroupBox6.Controls.Add(Me.txtBrightness)
        Me.GroupBox6.Controls.Add(Me.chkBrightness)
        Me.GroupBox6.Controls.Add(Me.Label14)
        Me.GroupBox6.Controls.Add(Me.txtContrast)
        Me.GroupBox6.Controls.Add(Me.chkContrast)
        Me.GroupBox6.Location = New System.Drawing.Point(13, 13)
        Me.GroupBox6.Margin = New System.Windows.Forms.Padding(2)
        Me.GroupBox6.Name = "GroupBox6"
        Me.GroupBox6.Padding = New System.Windows.Forms.Padding(2)
        Me.GroupBox6.Size = New System.Drawing.Size(308, 157)
        Me.GroupBox6.TabIndex = 0
        Me.GroupBox6.TabStop = False
        Me.GroupBox6.Text = "Image Processing & Correction"
        '
        'Label22
        '
        Me.Label22.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label22.Location = New System.Drawing.Point(4, 115)
        Me.Label22.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.Label22.Name = "Label22"
        Me.Label22.Size = New System.Drawing.Size(304, 33)
        Me.Label22.TabIndex = 54
        Me.Label22.Text = "Lower values of Contrast, Brightness and Gamma make the video darker.  Lower value" & _
            "s of Saturation make the video grey."
        '
        'Label18
        '
        Me.Label18.AutoSize = True
        Me.Label18.Location = New System.Drawing.Point(74, 85)
        Me.Label18.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.Label18.Name = "Label18"
        Me.Label18.Size = New System.Drawing.Size(115, 13)
        Me.Label18.TabIndex = 0
        Me.Label18.Text = "Saturation ( 0.1 - 10.0 )"
        Me.ToolTip1.SetToolTip(Me.Label18, "lower values make the video grey.")
        '
        'txtSaturation
        '
        Me.txtSaturation.Enabled = False
        Me.txtSaturation.Location = New System.Drawing.Point(30, 83)
        Me.txtSaturation.Margin = New System.Windows.Forms.Padding(2)
        Me.txtSaturation.Name = "txtSaturation"
        Me.txtSaturation.Size = New System.Drawing.Size(35, 20)
        Me.txtSaturation.TabIndex = 52
        Me.txtSaturation.Text = "1.0"
        Me.txtSaturation.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.ToolTip1.SetToolTip(Me.txtSaturation, "lower values make the video grey.")
        '
        'chkSaturation
        '
        Me.chkSaturation.AutoSize = True
        Me.chkSaturation.Location = New System.Drawing.Point(12, 86)
        Me.chkSaturation.Margin = New System.Windows.Forms.Padding(2)
        Me.chkSaturation.Name = "chkSaturation"
        Me.chkSaturation.Size = New System.Drawing.Size(15, 14)
        Me.chkSaturation.TabIndex = 53
        Me.ToolTip1.SetToolTip(Me.chkSaturation, "lower values make the video grey.")
        Me.chkSaturation.UseVisualStyleBackColor = True
        '
        'Label17
        '
        Me.Label17.AutoSize = True
        Me.Label17.Location = New System.Drawing.Point(74, 63)
        Me.Label17.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.Label17.Name = "Label17"
        Me.Label17.Size = New System.Drawing.Size(103, 13)
        Me.Label17.TabIndex = 0
        Me.Label17.Text = "Gamma ( 0.1 - 10.0 )"
        Me.ToolTip1.SetToolTip(Me.Label17, "lower values make the video darker.")
        '
        'txtGamma
        '
        Me.txtGamma.Enabled = False
        Me.txtGamma.Location = New System.Drawing.Point(30, 61)
        Me.txtGamma.Margin = New System.Windows.Forms.Padding(2)
        Me.txtGamma.Name = "txtGamma"
        Me.txtGamma.Size = New System.Drawing.Size(35, 20)
        Me.txtGamma.TabIndex = 49
        Me.txtGamma.Text = "1.0"
        Me.txtGamma.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.ToolTip1.SetToolTip(Me.txtGamma, "lower values make the video darker.")
        '
        'chkGamma
        '
        Me.chkGamma.AutoSize = True
        Me.chkGamma.Location = New System.Drawing.Point(12, 65)
        Me.chkGamma.Margin = New System.Windows.Forms.Padding(2)
        Me.chkGamma.Name = "chkGamma"
        Me.chkGamma.Size = New System.Drawing.Size(15, 14)
        Me.chkGamma.TabIndex = 50
        Me.ToolTip1.SetToolTip(Me.chkGamma, "lower values make the video darker.")
        Me.chkGamma.UseVisualStyleBackColor = True
        '
        'Label16
        '
        Me.Label16.AutoSize = True
        Me.Label16.Location = New System.Drawing.Point(74, 41)
        Me.Label16.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.Label16.Name = "Label16"
        Me.Label16.Size = New System.Drawing.Size(113, 13)
        Me.Label16.TabIndex = 0
        Me.Label16.Text = "Brightness ( -1.0 - 1.0 )"
        Me.ToolTip1.SetToolTip(Me.Label16, "lower values make the video darker.")
        '
        'txtBrightness
        '
        Me.txtBrightness.Enabled = False
        Me.txtBrightness.Location = New System.Drawing.Point(30, 39)
        Me.txtBrightness.Margin = New System.Windows.Forms.Padding(2)
        Me.txtBrightness.Name = "txtBrightness"
        Me.txtBrightness.Size = New System.Drawing.Size(35, 20)
        Me.txtBrightness.TabIndex = 46
        Me.txtBrightness.Text = "0.0"
        Me.txtBrightness.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.ToolTip1.SetToolTip(Me.txtBrightness, "lower values make the video darker.")
        '
        'chkBrightness
        '
        Me.chkBrightness.AutoSize = True
        Me.chkBrightness.Location = New System.Drawing.Point(12, 43)
        Me.chkBrightness.Margin = New System.Windows.Forms.Padding(2)
        Me.chkBrightness.Name = "chkBrightness"
        Me.chkBrightness.Size = New System.Drawing.Size(15, 14)
        Me.chkBrightness.TabIndex = 47
        Me.ToolTip1.SetToolTip(Me.chkBrightness, "lower values make the video darker.")
        Me.chkBrightness.UseVisualStyleBackColor = True
        '
        'Label14
        '
        Me.Label14.AutoSize = True
        Me.Label14.Location = New System.Drawing.Point(74, 19)
        Me.Label14.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.Label14.Name = "Label14"
        Me.Label14.Size = New System.Drawing.Size(106, 13)
        Me.Label14.TabIndex = 0
        Me.Label14.Text = "Contrast ( 0.1 - 10.0 )"
        Me.ToolTip1.SetToolTip(Me.Label14, "lower values make the video darker.")
        '
        'txtContrast
        '
        Me.txtContrast.Enabled = False
        Me.txtContrast.Location = New System.Drawing.Point(30, 17)
        Me.txtContrast.Margin = New System.Windows.Forms.Padding(2)
        Me.txtContrast.Name = "txtContrast"
        Me.txtContrast.Size = New System.Drawing.Size(35, 20)
        Me.txtContrast.TabIndex = 43
        Me.txtContrast.Text = "1.0"
        Me.txtContrast.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.ToolTip1.SetToolTip(Me.txtContrast, "lower values make the video darker.")
        '
        'chkContrast
        '
        Me.chkContrast.AutoSize = True
        Me.chkContrast.Location = New System.Drawing.Point(12, 21)
        Me.chkContrast.Margin = New System.Windows.Forms.Padding(2)
        Me.chkContrast.Name = "chkContrast"
        Me.chkContrast.Size = New System.Drawing.Size(15, 14)
        Me.chkContrast.TabIndex = 44
        Me.ToolTip1.SetToolTip(Me.chkContrast, "lower values make the video darker.")
        Me.chkContrast.UseVisualStyleBackColor = True
        '
        'TabMetadata
        '
        Me.TabMetadata.Controls.Add(Me.grpMetadata)
        Me.TabMetadata.Location = New System.Drawing.Point(4, 22)
        Me.TabMetadata.Name = "TabMetadata"
        Me.TabMetadata.Size = New System.Drawing.Size(540, 353)
        Me.TabMetadata.TabIndex = 9
        Me.TabMetadata.Text = "Metadata"
        Me.TabMetadata.UseVisualStyleBackColor = True
        '
        'grpMetadata
        '
        Me.grpMetadata.Controls.Add(Me.GroupBox15)
        Me.grpMetadata.Controls.Add(Me.Label39)
        Me.grpMetadata.Controls.Add(Me.Label38)
        Me.grpMetadata.Controls.Add(Me.txtMetaContact)
        Me.grpMetadata.Controls.Add(Me.Label37)
        Me.grpMetadata.Controls.Add(Me.txtMetaLicense)
        Me.grpMetadata.Controls.Add(Me.Label36)
        Me.grpMetadata.Controls.Add(Me.txtMetaCopyright)
        Me.grpMetadata.Controls.Add(Me.Label35)
        Me.grpMetadata.Controls.Add(Me.txtMetaOrganization)
        Me.grpMetadata.Controls.Add(Me.Label34)
        Me.grpMetadata.Controls.Add(Me.txtMetaLocation)
        Me.grpMetadata.Controls.Add(Me.Label33)
        Me.grpMetadata.Controls.Add(Me.txtMetaDate)
        Me.grpMetadata.Controls.Add(Me.Label32)
        Me.grpMetadata.Controls.Add(Me.txtMetaTitle)
        Me.grpMetadata.Controls.Add(Me.Label31)
        Me.grpMetadata.Controls.Add(Me.txtMetaArtist)
        Me.grpMetadata.Controls.Add(Me.Label30)
        Me.grpMetadata.Location = New System.Drawing.Point(12, 3)
        Me.grpMetadata.Name = "grpMetadata"
        Me.grpMetadata.Size = New System.Drawing.Size(516, 340)
        Me.grpMetadata.TabIndex = 0
        Me.grpMetadata.TabStop = False
        Me.grpMetadata.Text = "Metadata Fields"
        '
        'GroupBox15
        '
        Me.GroupBox15.Controls.Add(Me.chkMetaNoOshash)
        Me.GroupBox15.Controls.Add(Me.chkMetaDisableMetadata)
        Me.GroupBox15.Location = New System.Drawing.Point(82, 276)
        Me.GroupBox15.Name = "GroupBox15"
        Me.GroupBox15.Size = New System.Drawing.Size(215, 58)
        Me.GroupBox15.TabIndex = 0
        Me.GroupBox15.TabStop = False
        Me.GroupBox15.Text = "Source Metadata"
        '
        'chkMetaNoOshash
        '
        Me.chkMetaNoOshash.AutoSize = True
        Me.chkMetaNoOshash.Location = New System.Drawing.Point(9, 35)
        Me.chkMetaNoOshash.Name = "chkMetaNoOshash"
        Me.chkMetaNoOshash.Size = New System.Drawing.Size(206, 17)
        Me.chkMetaNoOshash.TabIndex = 3
        Me.chkMetaNoOshash.Text = "Do not include oshash from source file"
        Me.chkMetaNoOshash.UseVisualStyleBackColor = True
        '
        'chkMetaDisableMetadata
        '
        Me.chkMetaDisableMetadata.AutoSize = True
        Me.chkMetaDisableMetadata.Location = New System.Drawing.Point(9, 15)
        Me.chkMetaDisableMetadata.Name = "chkMetaDisableMetadata"
        Me.chkMetaDisableMetadata.Size = New System.Drawing.Size(182, 17)
        Me.chkMetaDisableMetadata.TabIndex = 3
        Me.chkMetaDisableMetadata.Text = "Disable metadata from source file"
        Me.chkMetaDisableMetadata.UseVisualStyleBackColor = True
        '
        'Label39
        '
        Me.Label39.AutoSize = True
        Me.Label39.Location = New System.Drawing.Point(16, 315)
        Me.Label39.Name = "Label39"
        Me.Label39.Size = New System.Drawing.Size(0, 13)
        Me.Label39.TabIndex = 2
        '
        'Label38
        '
        Me.Label38.AutoSize = True
        Me.Label38.Location = New System.Drawing.Point(16, 291)
        Me.Label38.Name = "Label38"
        Me.Label38.Size = New System.Drawing.Size(0, 13)
        Me.Label38.TabIndex = 2
        '
        'txtMetaContact
        '
        Me.txtMetaContact.Location = New System.Drawing.Point(82, 52)
        Me.txtMetaContact.Name = "txtMetaContact"
        Me.txtMetaContact.Size = New System.Drawing.Size(428, 20)
        Me.txtMetaContact.TabIndex = 1
        Me.txtMetaContact.Text = "http://sourceforge.net/projects/theoraconverter"
        '
        'Label37
        '
        Me.Label37.AutoSize = True
        Me.Label37.Location = New System.Drawing.Point(16, 59)
        Me.Label37.Name = "Label37"
        Me.Label37.Size = New System.Drawing.Size(44, 13)
        Me.Label37.TabIndex = 0
        Me.Label37.Text = "Contact"
        '
        'txtMetaLicense
        '
        Me.txtMetaLicense.Location = New System.Drawing.Point(82, 151)
        Me.txtMetaLicense.Name = "txtMetaLicense"
        Me.txtMetaLicense.Size = New System.Drawing.Size(428, 20)
        Me.txtMetaLicense.TabIndex = 1
        '
        'Label36
        '
        Me.Label36.AutoSize = True
        Me.Label36.Location = New System.Drawing.Point(16, 158)
        Me.Label36.Name = "Label36"
        Me.Label36.Size = New System.Drawing.Size(44, 13)
        Me.Label36.TabIndex = 0
        Me.Label36.Text = "License"
        '
        'txtMetaCopyright
        '
        Me.txtMetaCopyright.Location = New System.Drawing.Point(82, 85)
        Me.txtMetaCopyright.Name = "txtMetaCopyright"
        Me.txtMetaCopyright.Size = New System.Drawing.Size(428, 20)
        Me.txtMetaCopyright.TabIndex = 1
        '
        'Label35
        '
        Me.Label35.AutoSize = True
        Me.Label35.Location = New System.Drawing.Point(16, 92)
        Me.Label35.Name = "Label35"
        Me.Label35.Size = New System.Drawing.Size(51, 13)
        Me.Label35.TabIndex = 0
        Me.Label35.Text = "Copyright"
        '
        'txtMetaOrganization
        '
        Me.txtMetaOrganization.Location = New System.Drawing.Point(82, 217)
        Me.txtMetaOrganization.Name = "txtMetaOrganization"
        Me.txtMetaOrganization.Size = New System.Drawing.Size(428, 20)
        Me.txtMetaOrganization.TabIndex = 1
        '
        'Label34
        '
        Me.Label34.AutoSize = True
        Me.Label34.Location = New System.Drawing.Point(16, 224)
        Me.Label34.Name = "Label34"
        Me.Label34.Size = New System.Drawing.Size(66, 13)
        Me.Label34.TabIndex = 0
        Me.Label34.Text = "Organization"
        '
        'txtMetaLocation
        '
        Me.txtMetaLocation.Location = New System.Drawing.Point(82, 184)
        Me.txtMetaLocation.Name = "txtMetaLocation"
        Me.txtMetaLocation.Size = New System.Drawing.Size(428, 20)
        Me.txtMetaLocation.TabIndex = 1
        '
        'Label33
        '
        Me.Label33.AutoSize = True
        Me.Label33.Location = New System.Drawing.Point(16, 191)
        Me.Label33.Name = "Label33"
        Me.Label33.Size = New System.Drawing.Size(48, 13)
        Me.Label33.TabIndex = 0
        Me.Label33.Text = "Location"
        '
        'txtMetaDate
        '
        Me.txtMetaDate.Location = New System.Drawing.Point(82, 118)
        Me.txtMetaDate.Name = "txtMetaDate"
        Me.txtMetaDate.Size = New System.Drawing.Size(428, 20)
        Me.txtMetaDate.TabIndex = 1
        '
        'Label32
        '
        Me.Label32.AutoSize = True
        Me.Label32.Location = New System.Drawing.Point(16, 125)
        Me.Label32.Name = "Label32"
        Me.Label32.Size = New System.Drawing.Size(30, 13)
        Me.Label32.TabIndex = 0
        Me.Label32.Text = "Date"
        '
        'txtMetaTitle
        '
        Me.txtMetaTitle.Location = New System.Drawing.Point(82, 250)
        Me.txtMetaTitle.Name = "txtMetaTitle"
        Me.txtMetaTitle.Size = New System.Drawing.Size(428, 20)
        Me.txtMetaTitle.TabIndex = 1
        '
        'Label31
        '
        Me.Label31.AutoSize = True
        Me.Label31.Location = New System.Drawing.Point(16, 257)
        Me.Label31.Name = "Label31"
        Me.Label31.Size = New System.Drawing.Size(27, 13)
        Me.Label31.TabIndex = 0
        Me.Label31.Text = "Title"
        '
        'txtMetaArtist
        '
        Me.txtMetaArtist.Location = New System.Drawing.Point(82, 19)
        Me.txtMetaArtist.Name = "txtMetaArtist"
        Me.txtMetaArtist.Size = New System.Drawing.Size(428, 20)
        Me.txtMetaArtist.TabIndex = 8
        '
        'Label30
        '
        Me.Label30.AutoSize = True
        Me.Label30.Location = New System.Drawing.Point(16, 26)
        Me.Label30.Name = "Label30"
        Me.Label30.Size = New System.Drawing.Size(30, 13)
        Me.Label30.TabIndex = 0
        Me.Label30.Text = "Artist"
        '
        'tabPresets
        '
        Me.tabPresets.Controls.Add(Me.grpPresets)
        Me.tabPresets.Location = New System.Drawing.Point(4, 22)
        Me.tabPresets.Margin = New System.Windows.Forms.Padding(2)
        Me.tabPresets.Name = "tabPresets"
        Me.tabPresets.Size = New System.Drawing.Size(540, 353)
        Me.tabPresets.TabIndex = 6
        Me.tabPresets.Text = "Presets"
        Me.tabPresets.UseVisualStyleBackColor = True
        '
        'grpPresets
        '
        Me.grpPresets.Controls.Add(Me.Label8)
        Me.grpPresets.Controls.Add(Me.ddlPreset)
        Me.grpPresets.Controls.Add(Me.Label1)
        Me.grpPresets.Location = New System.Drawing.Point(15, 34)
        Me.grpPresets.Margin = New System.Windows.Forms.Padding(2)
        Me.grpPresets.Name = "grpPresets"
        Me.grpPresets.Padding = New System.Windows.Forms.Padding(2)
        Me.grpPresets.Size = New System.Drawing.Size(374, 304)
        Me.grpPresets.TabIndex = 49
        Me.grpPresets.TabStop = False
        '
        'Label8
        '
        Me.Label8.AutoSize = True
        Me.Label8.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label8.Location = New System.Drawing.Point(17, 15)
        Me.Label8.Name = "Label8"
        Me.Label8.Size = New System.Drawing.Size(210, 13)
        Me.Label8.TabIndex = 52
        Me.Label8.Text = "Warning: Overides all other settings"
        '
        'ddlPreset
        '
        Me.ddlPreset.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.ddlPreset.FormattingEnabled = True
        Me.ddlPreset.Items.AddRange(New Object() {"", "preview", "pro", "videobin", "padma", "padma-stream"})
        Me.ddlPreset.Location = New System.Drawing.Point(134, 42)
        Me.ddlPreset.Name = "ddlPreset"
        Me.ddlPreset.Size = New System.Drawing.Size(121, 21)
        Me.ddlPreset.TabIndex = 50
        Me.ToolTip1.SetToolTip(Me.ddlPreset, resources.GetString("ddlPreset.ToolTip"))
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Location = New System.Drawing.Point(17, 45)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(114, 13)
        Me.Label1.TabIndex = 51
        Me.Label1.Text = "Ffmpeg2theora Preset:"
        '
        'txtArguments
        '
        Me.txtArguments.Font = New System.Drawing.Font("Courier New", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtArguments.Location = New System.Drawing.Point(13, 394)
        Me.txtArguments.Margin = New System.Windows.Forms.Padding(2)
        Me.txtArguments.Multiline = True
        Me.txtArguments.Name = "txtArguments"
        Me.txtArguments.Size = New System.Drawing.Size(540, 109)
        Me.txtArguments.TabIndex = 1
        Me.ToolTip1.SetToolTip(Me.txtArguments, "The ffmpeg2theora parameters choosen.")
        '
        'cmdStart
        '
        Me.cmdStart.Location = New System.Drawing.Point(143, 507)
        Me.cmdStart.Margin = New System.Windows.Forms.Padding(2)
        Me.cmdStart.Name = "cmdStart"
        Me.cmdStart.Size = New System.Drawing.Size(79, 28)
        Me.cmdStart.TabIndex = 2
        Me.cmdStart.Text = "START"
        Me.cmdStart.UseVisualStyleBackColor = True
        '
        'dlgInputFiles
        '
        Me.dlgInputFiles.Filter = "Common Video Files|*.mkv;*.avi;*.mpg;*.mov;*.dat;*.vob;*.flv;*.swf;*.rm;*.wmv;*.o" & _
            "gm;*.ogg;*.ogv;*.mp4|Common Audio Files|*.mp3;*.wav;*.rm;*.ram;*.ogg;*.ogm|All Fi" & _
            "les|*.*"
        Me.dlgInputFiles.Multiselect = True
        Me.dlgInputFiles.ShowReadOnly = True
        '
        'cmdAbout
        '
        Me.cmdAbout.Location = New System.Drawing.Point(226, 507)
        Me.cmdAbout.Margin = New System.Windows.Forms.Padding(2)
        Me.cmdAbout.Name = "cmdAbout"
        Me.cmdAbout.Size = New System.Drawing.Size(79, 28)
        Me.cmdAbout.TabIndex = 3
        Me.cmdAbout.Text = "ABOUT"
        Me.cmdAbout.UseVisualStyleBackColor = True
        '
        'cmdQuit
        '
        Me.cmdQuit.Location = New System.Drawing.Point(309, 507)
        Me.cmdQuit.Margin = New System.Windows.Forms.Padding(2)
        Me.cmdQuit.Name = "cmdQuit"
        Me.cmdQuit.Size = New System.Drawing.Size(79, 28)
        Me.cmdQuit.TabIndex = 4
        Me.cmdQuit.Text = "Exit"
        Me.cmdQuit.UseVisualStyleBackColor = True
        '
        'dlgOutputFolder
        '
        Me.dlgOutputFolder.RootFolder = System.Environment.SpecialFolder.MyComputer
        '
        'ToolTip1
        '
        Me.ToolTip1.AutomaticDelay = 250
        Me.ToolTip1.IsBalloon = True
        '
        'MenuStrip1
        '
        Me.MenuStrip1.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.SettingsToolStripMenuItem})
        Me.MenuStrip1.Location = New System.Drawing.Point(0, 0)
        Me.MenuStrip1.Name = "MenuStrip1"
        Me.MenuStrip1.Size = New System.Drawing.Size(568, 24)
        Me.MenuStrip1.TabIndex = 65
        Me.MenuStrip1.Text = "MenuStrip1"
        Me.MenuStrip1.Visible = False
        '
        'SettingsToolStripMenuItem
        '
        Me.SettingsToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.SaveCurrentSettingsToolStripMenuItem, Me.LoadSettingsToolStripMenuItem})
        Me.SettingsToolStripMenuItem.Name = "SettingsToolStripMenuItem"
        Me.SettingsToolStripMenuItem.Size = New System.Drawing.Size(58, 20)
        Me.SettingsToolStripMenuItem.Text = "Settings"
        '
        'SaveCurrentSettingsToolStripMenuItem
        '
        Me.SaveCurrentSettingsToolStripMenuItem.Name = "SaveCurrentSettingsToolStripMenuItem"
        Me.SaveCurrentSettingsToolStripMenuItem.Size = New System.Drawing.Size(191, 22)
        Me.SaveCurrentSettingsToolStripMenuItem.Text = "Save Current Settings"
        '
        'LoadSettingsToolStripMenuItem
        '
        Me.LoadSettingsToolStripMenuItem.Name = "LoadSettingsToolStripMenuItem"
        Me.LoadSettingsToolStripMenuItem.Size = New System.Drawing.Size(191, 22)
        Me.LoadSettingsToolStripMenuItem.Text = "Load Settings"
        '
        'frmMain
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(568, 545)
        Me.ControlBox = False
        Me.Controls.Add(Me.cmdQuit)
        Me.Controls.Add(Me.cmdAbout)
        Me.Controls.Add(Me.cmdStart)
        Me.Controls.Add(Me.txtArguments)
        Me.Controls.Add(Me.TabControl)
        Me.Controls.Add(Me.MenuStrip1)
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.MainMenuStrip = Me.MenuStrip1
        Me.Margin = New System.Windows.Forms.Padding(2)
        Me.MaximizeBox = False
        Me.Name = "frmMain"
        Me.Text = "Theora Converter .NET"
        Me.TabControl.ResumeLayout(False)
        Me.tabFiles.ResumeLayout(False)
        Me.GroupBox1.ResumeLayout(False)
        Me.GroupBox1.PerformLayout()
        Me.GroupBox2.ResumeLayout(False)
        Me.GroupBox2.PerformLayout()
        Me.tabVideo1.ResumeLayout(False)
        Me.GroupBox4.ResumeLayout(False)
        Me.GroupBox4.PerformLayout()
        Me.GroupBox9.ResumeLayout(False)
        Me.GroupBox9.PerformLayout()
        Me.grpResize.ResumeLayout(False)
        Me.grpResize.PerformLayout()
        Me.grpCrop.ResumeLayout(False)
        Me.grpCrop.PerformLayout()
        Me.grpPartial.ResumeLayout(False)
        Me.grpPartial.PerformLayout()
        Me.grpPartialParameters.ResumeLayout(False)
        Me.grpPartialParameters.PerformLayout()
        Me.grpVideoCustom.ResumeLayout(False)
        Me.grpVideoCustom.PerformLayout()
        Me.TabFiltering.ResumeLayout(False)
        Me.TabFiltering.PerformLayout()
        Me.grpHDeblocking.ResumeLayout(False)
        Me.grpHDeblocking.PerformLayout()
        Me.GroupBox10.ResumeLayout(False)
        Me.GroupBox10.PerformLayout()
        Me.grpDeringing.ResumeLayout(False)
        Me.grpDeringing.PerformLayout()
        Me.GroupBox7.ResumeLayout(False)
        Me.grpExperimental.ResumeLayout(False)
        Me.grpExperimental.PerformLayout()
        Me.tabDeinterlacing.ResumeLayout(False)
        Me.GroupBox14.ResumeLayout(False)
        Me.GroupBox14.PerformLayout()
        Me.GroupBox13.ResumeLayout(False)
        Me.GroupBox13.PerformLayout()
        Me.GroupBox12.ResumeLayout(False)
        Me.GroupBox12.PerformLayout()
        Me.GroupBox11.ResumeLayout(False)
        Me.GroupBox11.PerformLayout()
        Me.tabAudio.ResumeLayout(False)
        Me.GroupBox8.ResumeLayout(False)
        Me.GroupBox8.PerformLayout()
        Me.grpAudioCustom.ResumeLayout(False)
        Me.grpAudioCustom.PerformLayout()
        Me.tabImage.ResumeLayout(False)
        Me.tabImage.PerformLayout()
        Me.GroupBox6.ResumeLayout(False)
        Me.GroupBox6.PerformLayout()
        Me.TabMetadata.ResumeLayout(False)
        Me.grpMetadata.ResumeLayout(False)
        Me.grpMetadata.PerformLayout()
        Me.GroupBox15.ResumeLayout(False)
        Me.GroupBox15.PerformLayout()
        Me.tabPresets.ResumeLayout(False)
        Me.grpPresets.ResumeLayout(False)
        Me.grpPresets.PerformLayout()
        Me.MenuStrip1.ResumeLayout(False)
        Me.MenuStrip1.PerformLayout()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
End Class
