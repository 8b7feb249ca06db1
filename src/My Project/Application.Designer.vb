Namespace My
    
    'The program starts through My.Application, with sn_main as its main form: the program ends
    'when sn_main closes.
    Partial Friend Class MyApplication
        
        <Global.System.Diagnostics.DebuggerStepThroughAttribute()>  _
        Protected Overrides Sub OnCreateMainForm()
            Me.MainForm = Global.ZenraRen.sn_main
        End Sub
    End Class
End Namespace
