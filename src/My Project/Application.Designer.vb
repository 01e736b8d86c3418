Namespace My

    Partial Friend Class MyApplication

        ' FrmP1, the start page, hides itself and opens every other screen; closing it ends the
        ' program.
        <Global.System.Diagnostics.DebuggerStepThroughAttribute()> _
        Protected Overrides Sub OnCreateMainForm()
            Me.MainForm = Global.Cyrerio.FrmP1
        End Sub

    End Class

End Namespace
