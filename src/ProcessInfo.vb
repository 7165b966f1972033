''' <summary>
''' One encode: the process that runs it and what is logged when it ends.
''' </summary>
Public Class ProcessInfo
    Public Process As Process
    Public Arguments As String
    Public StartTime As DateTime
    Public EndTime As DateTime
    Public OutputFile As String
    Public OutputFileName As String
    Public InputFile As String
    Public FileNumber As Integer
    Public ErrorMessage As String
End Class
