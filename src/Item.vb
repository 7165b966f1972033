''' <summary>
''' An entry of a bound combo box: Value is its ValueMember, Text its DisplayMember.
''' </summary>
Public Class Item

    Public Sub New(ByVal value As String, ByVal text As String)
        Me.Value = value
        Me.Text = text
    End Sub

    Public ReadOnly Property Value As String
    Public ReadOnly Property Text As String

End Class
