''' <summary>
''' Shows the log of a batch while the main window, its owner, is hidden.
''' </summary>
Public Class frmProgress

    ''' <summary>
    ''' Read by FinishProcessing on the thread of the last encode to end.
    ''' </summary>
    Public shutdownAfterProcessing As Boolean
    ''' <summary>
    ''' Set by FinishProcessing when the batch ends after this window was closed.
    ''' </summary>
    Public finished As Boolean

    Public Sub InvokedFinishProcessingWithSpeed()
        lblFinished.Visible = True
    End Sub

    Private Sub chkShutdown_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles chkShutdown.CheckedChanged
        shutdownAfterProcessing = chkShutdown.Checked
    End Sub

    Private Sub cmdAbortAll_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdAbortAll.Click
        CType(Owner, frmMain).AbortAllEncodings()
    End Sub

    Private Sub frmProgress_FormClosed(ByVal sender As Object, ByVal e As System.Windows.Forms.FormClosedEventArgs) Handles Me.FormClosed
        ' Back to the main window, to run another batch or quit.
        Owner.Show()
    End Sub

End Class
