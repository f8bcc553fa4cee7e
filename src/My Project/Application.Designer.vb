Namespace My

    Partial Friend Class MyApplication

        <Global.System.Diagnostics.DebuggerStepThroughAttribute()> _
        Protected Overrides Sub OnCreateMainForm()
            Me.MainForm = Global.QuikSearch_UK_1._0.QuikSearchMainForm
        End Sub

    End Class

End Namespace
