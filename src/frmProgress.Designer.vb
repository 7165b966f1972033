<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmProgress
    Inherits System.Windows.Forms.Form

    'Form overrides dispose to clean up the component list.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        Try
            If disposing AndAlso components IsNot Nothing Then
                components.Dispose()
            End If
        Finally
            MyBase.Dispose(disposing)
        End Try
    End Sub

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.txtLog = New System.Windows.Forms.TextBox()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.lblCurrentFileNumber = New System.Windows.Forms.Label()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.lblTotalFiles = New System.Windows.Forms.Label()
        Me.lblFinished = New System.Windows.Forms.Label()
        Me.chkShutdown = New System.Windows.Forms.CheckBox()
        Me.cmdAbortAll = New System.Windows.Forms.Button()
        Me.SuspendLayout()
        '
        'txtLog
        '
        Me.txtLog.Location = New System.Drawing.Point(12, 12)
        Me.txtLog.Multiline = True
        Me.txtLog.Name = "txtLog"
        Me.txtLog.ReadOnly = True
        Me.txtLog.ScrollBars = System.Windows.Forms.ScrollBars.Vertical
        Me.txtLog.Size = New System.Drawing.Size(560, 300)
        Me.txtLog.TabIndex = 0
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Location = New System.Drawing.Point(12, 322)
        Me.Label1.Name = "Label1"
        Me.Label1.Text = "file"
        '
        'lblCurrentFileNumber
        '
        Me.lblCurrentFileNumber.AutoSize = True
        Me.lblCurrentFileNumber.Location = New System.Drawing.Point(40, 322)
        Me.lblCurrentFileNumber.Name = "lblCurrentFileNumber"
        Me.lblCurrentFileNumber.Text = "0"
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.Location = New System.Drawing.Point(80, 322)
        Me.Label2.Name = "Label2"
        Me.Label2.Text = "of"
        '
        'lblTotalFiles
        '
        Me.lblTotalFiles.AutoSize = True
        Me.lblTotalFiles.Location = New System.Drawing.Point(104, 322)
        Me.lblTotalFiles.Name = "lblTotalFiles"
        Me.lblTotalFiles.Text = "0"
        '
        'lblFinished
        '
        Me.lblFinished.AutoSize = True
        Me.lblFinished.Location = New System.Drawing.Point(160, 322)
        Me.lblFinished.Name = "lblFinished"
        Me.lblFinished.Text = "Processing finished."
        Me.lblFinished.Visible = False
        '
        'chkShutdown
        '
        Me.chkShutdown.AutoSize = True
        Me.chkShutdown.Location = New System.Drawing.Point(12, 346)
        Me.chkShutdown.Name = "chkShutdown"
        Me.chkShutdown.TabIndex = 1
        Me.chkShutdown.Text = "Shut down the computer when finished"
        Me.chkShutdown.UseVisualStyleBackColor = True
        '
        'cmdAbortAll
        '
        Me.cmdAbortAll.Location = New System.Drawing.Point(472, 342)
        Me.cmdAbortAll.Name = "cmdAbortAll"
        Me.cmdAbortAll.Size = New System.Drawing.Size(100, 24)
        Me.cmdAbortAll.TabIndex = 2
        Me.cmdAbortAll.Text = "Abort All"
        Me.cmdAbortAll.UseVisualStyleBackColor = True
        '
        'frmProgress
        '
        Me.ClientSize = New System.Drawing.Size(584, 378)
        Me.Controls.Add(Me.txtLog)
        Me.Controls.Add(Me.Label1)
        Me.Controls.Add(Me.lblCurrentFileNumber)
        Me.Controls.Add(Me.Label2)
        Me.Controls.Add(Me.lblTotalFiles)
        Me.Controls.Add(Me.lblFinished)
        Me.Controls.Add(Me.chkShutdown)
        Me.Controls.Add(Me.cmdAbortAll)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedSingle
        Me.MaximizeBox = False
        Me.Name = "frmProgress"
        Me.Text = "Progress"
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub

    Friend WithEvents txtLog As System.Windows.Forms.TextBox
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents lblCurrentFileNumber As System.Windows.Forms.Label
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents lblTotalFiles As System.Windows.Forms.Label
    Friend WithEvents lblFinished As System.Windows.Forms.Label
    Friend WithEvents chkShutdown As System.Windows.Forms.CheckBox
    Friend WithEvents cmdAbortAll As System.Windows.Forms.Button
End Class
