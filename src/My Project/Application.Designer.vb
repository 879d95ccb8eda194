Namespace My

    ' The compiler's application framework writes Sub Main and runs MyApplication; this names the
    ' startup form.
    Partial Friend Class MyApplication

        <Global.System.Diagnostics.DebuggerStepThroughAttribute()> _
        Protected Overrides Sub OnCreateMainForm()
            Me.MainForm = Global.Form_Main
        End Sub

    End Class

End Namespace
