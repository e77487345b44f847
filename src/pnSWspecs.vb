Option Strict Off
Option Explicit On
''' <summary>
''' Switch specifications picture for the actuators other than MXP, the sibling of SWspecsMX. The
''' picture is a blank placeholder.
''' </summary>
Partial Public Class pnSWspecs
    Inherits System.Windows.Forms.Form
    ''' <summary>
    ''' Load errors are reported, not thrown, so the dialog still shows.
    ''' </summary>
    Private Sub pnSWspecs_Load(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles MyBase.Load
        Try

            CenterForm(Me)

        Catch excep As Exception

            report_error("pnSWspecs.pnSWspecs_Load", "Exception", "Exception: " & excep.ToString)

        End Try
    End Sub
    Private Sub Okbtn_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Okbtn.Click
        ' Closing saves nothing; this dialog only shows a picture.
        Me.Close()
    End Sub
End Class
