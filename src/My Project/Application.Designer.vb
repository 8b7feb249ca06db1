Namespace My
    
    'The program starts through My.Application, with sn_main as its main form: the program ends
    'when sn_main closes.
    Partial Friend Class MyApplication
        
        <Global.System.Diagnostics.DebuggerStepThroughAttribute()>  _
        Public Sub New()
            MyBase.New(Global.Microsoft.VisualBasic.ApplicationServices.AuthenticationMode.Windows)
            Me.EnableVisualStyles = true
        End Sub
        
        <Global.System.Diagnostics.DebuggerStepThroughAttribute()>  _
        Protected Overrides Sub OnCreateMainForm()
            Me.MainForm = Global.ZenraRen.sn_main
            'Under Mono, a form whose window is made when it is first shown runs Load inside that
            'making, and a main form that Load disables (the trial check) keeps a dead window after
            'it is enabled again. Its window is made here, before it is shown.
            Dim handle As System.IntPtr = Me.MainForm.Handle
        End Sub
    End Class
End Namespace
