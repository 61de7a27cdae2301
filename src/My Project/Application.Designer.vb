Namespace My
    Partial Friend Class MyApplication
        ' File.vb's trial check writes to Form1's default instance, so the main form must be it.
        <Global.System.Diagnostics.DebuggerStepThroughAttribute()>
        Protected Overrides Sub OnCreateMainForm()
            Me.MainForm = Global.LT_CALC3_REG.Form1
        End Sub
    End Class
End Namespace
