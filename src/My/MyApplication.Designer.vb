Option Strict On
Option Explicit On


Namespace My
    
    Partial Friend Class MyApplication
        
        Public Sub New()
        End Sub

        Protected Overrides Sub OnCreateMainForm()
            Me.MainForm = Global.PneumSize.My.MyProject.Forms.PnMDIForm
        End Sub
    End Class
End Namespace
