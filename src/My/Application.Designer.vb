Namespace My
    
    Partial Friend Class MyApplication
        
        Public Sub New()
            Me.SaveMySettingsOnExit = True
        End Sub
        
        Protected Overrides Sub OnCreateMainForm()
            Me.MainForm = Global.PRED_demo_.Form1
        End Sub
    End Class
End Namespace
