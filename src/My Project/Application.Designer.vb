Namespace My

    Partial Friend Class MyApplication

        'Form1 - главная форма приложения.
        <Global.System.Diagnostics.DebuggerStepThroughAttribute()> _
        Protected Overrides Sub OnCreateMainForm()
            Me.MainForm = Global.MnBLoc.Form1
        End Sub

    End Class

End Namespace
