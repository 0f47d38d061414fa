Namespace My

    Partial Friend Class MyApplication

        ' The list is the program's window: Souri.vb reaches it as Form1's default instance.
        <Global.System.Diagnostics.DebuggerStepThrough()> _
        Protected Overrides Sub OnCreateMainForm()
            Me.MainForm = Global.Souri.Form1
        End Sub

    End Class

End Namespace
