' Shows a centered waiting form that plays search.avi from the application folder when it loads.
Option Strict Off
Option Explicit On
Friend Class Waiting
	Inherits System.Windows.Forms.Form
	
    Private Sub Waiting_Load(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles MyBase.Load
        Dim ex As System.Exception

        Try
            CenterForm(Me)

            ' AutoPlay is set before Open so the clip starts as soon as it is opened.
            Animation1.AutoPlay = True
            Animation1.Open(AppPath & "\search.avi")

        Catch ex
            report_error("Waiting.Waiting_Load", "Exception", "Exception: " & ex.ToString)
        End Try
    End Sub
End Class
