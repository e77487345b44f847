' Edits report header details (engineer, customer, distributor, application description), a
' price-display flag and a logo picture, all kept in UserSettings. Load copies UserSettings into
' the text boxes, and each TextChanged handler writes its box straight back, so settings follow
' every keystroke. The price checkbox is shown only when CheckPassword accepts the stored
' password. Done can also push the boxes into PR and the AllReport form. Every handler sends
' failures to report_error.
Option Strict Off
Option Explicit On
Imports VB = Microsoft.VisualBasic
Imports VB6 = Microsoft.VisualBasic.Compatibility.VB6
Friend Class reportSetup
	Inherits System.Windows.Forms.Form

    Private Sub DisplaythePrice_CheckStateChanged(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles DisplaythePrice.CheckStateChanged
        Try
            ' Option Strict Off lets the CheckState enum go into DisplayPrice without a cast.
            UserSettings.DisplayPrice = DisplaythePrice.CheckState
            ' Runs only after the new flag is stored.
            AllReport.ReDisplayPrice()
        Catch ex As Exception
            report_error("Rptsetup.DisplaythePrice_CheckStateChanged", "Exception", "Exception: " & ex.ToString())
        End Try
    End Sub

    Private Sub Done_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles Done.Click
        Dim Ans As Short

        Try
            ' Ans is a Short, so the MsgBoxResult is converted implicitly under Option Strict Off.
            Ans = MsgBox("Apply the Default Settings into the current Application", MsgBoxStyle.YesNo)
            If Ans = MsgBoxResult.Yes Then
                ' UserSettings already holds these values from the TextChanged handlers, so
                ' answering No still keeps the edits there; only PR and AllReport are skipped.
                PR.Customer = txtCustomer.Text
                PR.ApplicationDescr = txtDescript.Text
                PR.Distributor = txtDistributor.Text
                PR.Engineer = txtEngineer.Text

                AllReport.txtDistrib.Text = PR.Distributor
                ' Refresh repaints the box at once rather than waiting for the next paint.
                AllReport.txtDistrib.Refresh()

                AllReport.txtCustom.Text = PR.Customer
                AllReport.txtCustom.Refresh()
            End If
            ' Closes on either answer.
            Me.Close()
        Catch ex As Exception
            report_error("Rptsetup.Done_Click", "Exception", "Exception: " & ex.ToString())
        End Try
    End Sub

    Private Sub reportSetup_Load(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles MyBase.Load
        Try
            ' Setting Text raises TextChanged, which writes the same value back to UserSettings.
            txtEngineer.Text = UserSettings.Engineer
            txtCustomer.Text = UserSettings.Customer
            txtDistributor.Text = UserSettings.Distributor
            txtDescript.Text = UserSettings.AppDescription

            If CheckPassword(UserSettings.Password) = False Then
                ' The hidden checkbox keeps its designer state, so its handler is not run from
                ' here.
                DisplaythePrice.Visible = False
            Else
                ' If this changes the state, DisplaythePrice_CheckStateChanged fires and calls
                ' ReDisplayPrice.
                DisplaythePrice.CheckState = UserSettings.DisplayPrice
            End If
        Catch ex As Exception
            report_error("Rptsetup.reportSetup_Load", "Exception", "Exception: " & ex.ToString())
        End Try
    End Sub

    Private Sub GetPicture_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles GetPicture.Click
        ' A failure in the dialog or the image load jumps to L0, whose message carries no
        ' exception detail.
        On Error GoTo L0

        CommonDialog1Open.Filter = "All Files (*.*)|*.*|Bitmap (*.bmp)|*.bmp|Metafile (*.wmf)|*.wmf|JPEG (*.jpg)|*.jpg|GIF (*.gif)|*.gif"
        ' FilterIndex is 1-based, so 2 preselects the Bitmap filter.
        CommonDialog1Open.FilterIndex = 2
        ' Cancelling leaves the logo and LogoFile unchanged.
        If CommonDialog1Open.ShowDialog() <> System.Windows.Forms.DialogResult.OK Then Exit Sub
        DistLogo.Image = Image.FromFile(CommonDialog1Open.FileName)
        ' Stored only after the image loads, so an unreadable file is never saved as the logo.
        UserSettings.LogoFile = CommonDialog1Open.FileName

        Exit Sub
L0:
        report_error("Rptsetup.GetPicture_Click", "Exception", "Exception")
    End Sub

    Private Sub txtCustomer_TextChanged(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles txtCustomer.TextChanged
        Try
            UserSettings.Customer = txtCustomer.Text
        Catch ex As Exception
            report_error("Rptsetup.txtCustomer_TextChanged", "Exception", "Exception: " & ex.ToString())
        End Try
    End Sub

    Private Sub txtDescript_TextChanged(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles txtDescript.TextChanged
        Try
            UserSettings.AppDescription = txtDescript.Text
        Catch ex As Exception
            report_error("Rptsetup.txtDescript_TextChanged", "Exception", "Exception: " & ex.ToString())
        End Try
    End Sub

    Private Sub txtDistributor_TextChanged(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles txtDistributor.TextChanged
        Try
            UserSettings.Distributor = txtDistributor.Text
        Catch ex As Exception
            report_error("Rptsetup.txtDistributor_TextChanged", "Exception", "Exception: " & ex.ToString())
        End Try
    End Sub

    Private Sub txtEngineer_TextChanged(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles txtEngineer.TextChanged
        Try
            UserSettings.Engineer = txtEngineer.Text
        Catch ex As Exception
            report_error("Rptsetup.txtEngineer_TextChanged", "Exception", "Exception: " & ex.ToString())
        End Try
    End Sub
End Class
