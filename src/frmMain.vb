' Main window of a batch video converter: designer-declared option controls, the cmd command line
' that runs ffmpeg2theora once per file, the log-line formats for each file's outcome, and the
' batch state. formatArgs is filled with an input path, encoder arguments and an output path and
' handed to commandInterpreter. The form keeps the input and output paths, names and sizes in
' arrays, alongside a counter of files still pending and a list sized to the processor count. A
' semaphore is created with its initial and maximum counts both equal to the processor count.
<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Public Class frmMain
    Inherits System.Windows.Forms.Form

#Region " Windows Form Designer generated code "

    ''' <summary>
    ''' Only builds the designer controls; the batch state starts at its declared defaults.
    ''' </summary>
    Public Sub New()
        InitializeComponent()
    End Sub

    ' Form overrides dispose to clean up the component list.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overloads Overrides Sub Dispose(ByVal disposing As Boolean)
        ' The Finally block runs MyBase.Dispose even when disposing the components container
        ' throws, so the form's own handle is still released.
        Try
            If disposing Then
                ' The container stays Nothing when the designer added no components, and there is
                ' nothing to dispose then.
                If Not (components Is Nothing) Then
                    components.Dispose()
                End If
            End If
        Finally
            ' This runs on both paths: for explicit disposal (disposing True) and for finalization
            ' (False), where only the base class cleans up.
            MyBase.Dispose(disposing)
        End Try
    End Sub

    ' Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    ''' <summary>
    ''' WithEvents lets Handles clauses elsewhere in the partial class bind to these controls'
    ''' events.
    ''' </summary>
    Friend WithEvents txtMetaDate As System.Windows.Forms.TextBox
    Friend WithEvents Label32 As System.Windows.Forms.Label
    Friend WithEvents txtMetaTitle As System.Windows.Forms.TextBox
    Friend WithEvents Label31 As System.Windows.Forms.Label
    Friend WithEvents txtMetaLicense As System.Windows.Forms.TextBox
    Friend WithEvents Label36 As System.Windows.Forms.Label
    Friend WithEvents txtMetaCopyright As System.Windows.Forms.TextBox
    Friend WithEvents Label35 As System.Windows.Forms.Label
    Friend WithEvents txtMetaOrganization As System.Windows.Forms.TextBox
    Friend WithEvents Label34 As System.Windows.Forms.Label
    Friend WithEvents txtMetaContact As System.Windows.Forms.TextBox
    Friend WithEvents Label37 As System.Windows.Forms.Label
    Friend WithEvents Label38 As System.Windows.Forms.Label
    Friend WithEvents chkMetaNoOshash As System.Windows.Forms.CheckBox
    Friend WithEvents chkMetaDisableMetadata As System.Windows.Forms.CheckBox
    Friend WithEvents Label39 As System.Windows.Forms.Label
    Friend WithEvents GroupBox15 As System.Windows.Forms.GroupBox
    Friend WithEvents grpResize As System.Windows.Forms.GroupBox
    Friend WithEvents Label40 As System.Windows.Forms.Label
    Friend WithEvents cmbHeight As System.Windows.Forms.ComboBox
    Friend WithEvents cmbWidth As System.Windows.Forms.ComboBox
    Friend WithEvents Label29 As System.Windows.Forms.Label
    Friend WithEvents Label6 As System.Windows.Forms.Label
    Friend WithEvents chkResize As System.Windows.Forms.CheckBox
    Friend WithEvents Label7 As System.Windows.Forms.Label
    Friend WithEvents GroupBox4 As System.Windows.Forms.GroupBox
    Friend WithEvents Label27 As System.Windows.Forms.Label
    Friend WithEvents Label28 As System.Windows.Forms.Label
    Friend WithEvents chkOptimise As System.Windows.Forms.CheckBox
    Friend WithEvents txtKeyInt As System.Windows.Forms.TextBox
    Friend WithEvents chkKeyInt As System.Windows.Forms.CheckBox
    Friend WithEvents cmbAspectRatio As System.Windows.Forms.ComboBox
    Friend WithEvents chkAspectRatio As System.Windows.Forms.CheckBox
    Friend WithEvents cmbFrameRate As System.Windows.Forms.ComboBox
    Friend WithEvents GroupBox9 As System.Windows.Forms.GroupBox
    Friend WithEvents ComboBox1 As System.Windows.Forms.ComboBox
    Friend WithEvents ComboBox6 As System.Windows.Forms.ComboBox
    Friend WithEvents Label25 As System.Windows.Forms.Label
    Friend WithEvents CheckBox1 As System.Windows.Forms.CheckBox
    Friend WithEvents Label26 As System.Windows.Forms.Label
    Friend WithEvents chkFrameRate As System.Windows.Forms.CheckBox
    Friend WithEvents Label22 As System.Windows.Forms.Label
    Friend WithEvents Label43 As System.Windows.Forms.Label
    Friend WithEvents cmbFileExtension As System.Windows.Forms.ComboBox
    Friend WithEvents grpPartialParameters As System.Windows.Forms.GroupBox
    Friend WithEvents chkPartialEnableEndTime As System.Windows.Forms.CheckBox
    Friend WithEvents chkPartialEnableStartTime As System.Windows.Forms.CheckBox
    ''' <summary>
    ''' Paired with the start and end check boxes above, which are separate controls from these
    ''' pickers.
    ''' </summary>
    Friend WithEvents PartialExtractEndTime As System.Windows.Forms.DateTimePicker
    Friend WithEvents PartialExtractStartTime As System.Windows.Forms.DateTimePicker
    Friend WithEvents chkCopySourceFolder As System.Windows.Forms.CheckBox
#End Region

#Region " Constants "

    ''' <summary>
    ''' {0} fills every line break, and is doubled to make a blank line; {1} is the file list, and
    ''' {2} is appended straight after the word "file".
    ''' </summary>
    Private Const OverwritePrompt As String = _
        "These files in the output folder will be overwritten if you continue processing:{0}{0}{1}{0}Continue processing and overwrite the destination file{2}?"

    ''' <summary>
    ''' Run through cmd: /c makes the shell exit once the command line finishes, and &amp;&amp;
    ''' starts the encoder only if the title command succeeds. {0} is the input path, {1} the
    ''' encoder arguments and {2} the output path. {2} is used twice, once as the window title and
    ''' once after -o; both are quoted, so an &amp; in a file name ends no command.
    ''' </summary>
    Private Const formatArgs As String = _
        "/c title ""{2}"" && ffmpeg2theora ""{0}"" {1} -o ""{2}"""

    ''' <summary>
    ''' Resolved through the PATH like any bare program name; formatArgs supplies its /c switch.
    ''' </summary>
    Private Const commandInterpreter As String = "cmd"

#End Region

#Region " Instance Variables "

    ''' <summary>
    ''' Starts at zero and is not reset here.
    ''' </summary>
    Private Completed As Integer

    ''' <summary>
    ''' Holds a single name, separate from the per-file OutputFileNames array.
    ''' </summary>
    Private OutputFileName As String

#End Region

#Region " Public Variables "

    Public AppPath As String
    Public Arguments As String
    Public BaseOutputPath As String
    ''' <summary>
    ''' Public, so code outside this form can read or set the abort-all flag.
    ''' </summary>
    Public AbortedAll As Boolean

#End Region

#Region " Private Variables "

    Private InputFilePaths() As String
    Private InputFileNames() As String
    Private InputFileSizes() As Long
    Private OutputFilePaths() As String
    Private OutputFileNames() As String
    Private PendingFilesCounter As Integer
    ''' <summary>
    ''' The processor count is only the starting capacity; the ArrayList grows beyond it if more
    ''' entries are added.
    ''' </summary>
    Private processInfos As New ArrayList(Environment.ProcessorCount)
    ''' <summary>
    ''' Starting full lets up to ProcessorCount waits succeed before a Release is needed.
    ''' </summary>
    Private semaphore As New Threading.Semaphore(Environment.ProcessorCount, Environment.ProcessorCount)
    Private frmProg As frmProgress
    ''' <summary>
    ''' Starts True.
    ''' </summary>
    Private defaultEndTime As Boolean = True
    Private MediaFileExtensions As New System.Collections.Specialized.StringCollection

#End Region

#Region " Private Constants "

    ''' <summary>
    ''' {4} comes first in the text although it is the last argument: the newline that starts the
    ''' entry, as {0} does in the formats below. Keep the argument order fixed when editing the
    ''' wording.
    ''' </summary>
    Private Const formatUnhandledException As String = "{4}Error Processing File: ""{0} {1}""{2}{3}"
    ''' <summary>
    ''' With only # placeholders, a value is written without leading zeros: 1.5 shows as "1.5", 0.5
    ''' as ".5", and 0 as an empty string. {3} follows the same rule for minutes.
    ''' </summary>
    Private Const formatAborted As String = "{0}Aborted:    '{1}', ({2:###,###,###,###.#} MB) after {3:###,###.#} minutes."
    Private Const formatCompleted As String = "{0}Completed:  '{1}', ({2:###,###,###,###.#} MB) in {3:###,###.#} minutes."
    Private Const formatConverting As String = "{0}Converting: '{1}', ({2:###,###,###,###.#} MB)"
    ''' <summary>
    ''' Unlike the other formats, the separator here comes last ({1}), after the directory.
    ''' </summary>
    Private Const formatOutputDir As String = "Output Directory: {0}{1}"
    Private Const formatFileNotFound As String = "{0}Error - output file not found: {1}"
    Private Const formatErrorMessage As String = "{0}Error Processing file: {1}. {2}"

    ''' <summary>
    ''' 2^20 bytes, the binary megabyte behind the MB labels in the formats above.
    ''' </summary>
    Const oneMegaByte As Integer = 1048576

#End Region

End Class
