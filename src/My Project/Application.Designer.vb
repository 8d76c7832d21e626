Namespace My

    Partial Friend Class MyApplication

        <Global.System.Diagnostics.DebuggerStepThrough()> _
        Protected Overrides Sub OnCreateMainForm()
            Me.MainForm = Global.Numbers.frmMain
        End Sub

    End Class

End Namespace
