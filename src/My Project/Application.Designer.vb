Namespace My

    ' The compiler's My.MyApplication.Main (MyType WindowsForms) runs the application; this part
    ' names its main form.
    Partial Friend Class MyApplication

        Protected Overrides Sub OnCreateMainForm()
            Me.MainForm = Global.TheoraConverterDotNet.frmMain
        End Sub

    End Class

End Namespace
