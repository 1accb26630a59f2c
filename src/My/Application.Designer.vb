Namespace My

    Partial Friend Class MyApplication

        ' The clock is the main form. It is the default instance, which the other forms reach as
        ' NewClock.
        <Global.System.Diagnostics.DebuggerStepThroughAttribute()> _
        Protected Overrides Sub OnCreateMainForm()
            Me.MainForm = Global.RockClock.NewClock
        End Sub
    End Class

End Namespace
