Namespace My
    Partial Friend Class MyApplication
        <Global.System.Diagnostics.DebuggerStepThroughAttribute()> _
        Protected Overrides Sub OnCreateMainForm()
            Me.MainForm = Global.ZugOS.Form9
            Global.ZugOS.Explorer1.Show()
        End Sub
    End Class
End Namespace
