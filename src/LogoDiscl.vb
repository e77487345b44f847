Option Strict Off
Option Explicit On
''' <summary>
''' Disclaimer shown by PnMDIForm_Load before anything else. Declining sets exitprogram, which
''' PnMDIForm reads as soon as this dialog closes and then closes itself, ending the program.
''' </summary>
Friend Class LogoDiscl
    Inherits System.Windows.Forms.Form

    Private Sub LogoDiscl_Load(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles MyBase.Load
        Try
            CenterForm(Me)
        Catch ex As Exception
            report_error("LogoDiscl.LogoDiscl_Load", "Exception", "Exception: " & ex.ToString)
        End Try
    End Sub

    Private Sub Accept_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles Accept.Click
        Try
            exitprogram = False
            Me.Close()
        Catch ex As Exception
            report_error("LogoDiscl.Accept_Click", "Exception", "Exception: " & ex.ToString)
        End Try
    End Sub

    Private Sub Decline_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles Decline.Click
        Try
            exitprogram = True
            Me.Close()
        Catch ex As Exception
            report_error("LogoDiscl.Decline_Click", "Exception", "Exception: " & ex.ToString)
        End Try
    End Sub
End Class
