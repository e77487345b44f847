' Edits user settings in place. On load the form copies Language, Equiv and Monetary from
' UserSettings into its controls, and the Equiv and Monetary handlers write each change straight
' back. There is no separate save step, so Done only closes the form. Each handler reports
' exceptions through report_error, tagged with its own name.
Option Strict Off
Option Explicit On
Friend Class SystemSettings
    Inherits System.Windows.Forms.Form

    Private Sub Done_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles Done.Click
        Try

            Me.Close()

        Catch excep As Exception
            report_error("SystemSettings.Done_Click", "Exception", "Exception: " & excep.ToString)
        End Try
    End Sub

    Private Sub Equiv_Change(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles Equiv.Change
        Try

            ' If setting Equiv.Value in Load raises Change, this only writes back the value just
            ' read.
            UserSettings.Equiv = Equiv.Value

        Catch excep As Exception
            report_error("SystemSettings.Equiv_Change", "Exception", "Exception: " & excep.ToString)

        End Try
    End Sub

    Private Sub SystemSettings_Load(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles MyBase.Load
        Try

            ' Only "English" is acted on; any other value leaves EnglishLanguage as the Designer
            ' set it, and nothing here writes Language back.
            If UserSettings.Language = "English" Then
                EnglishLanguage.Checked = True
            End If
            Equiv.Value = UserSettings.Equiv
            Monetary.Text = UserSettings.Monetary

        Catch excep As Exception
            report_error("SystemSettings.SystemSettings_Load", "Exception", "Exception: " & excep.ToString)

        End Try
    End Sub

    Private Sub Monetary_TextChanged(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles Monetary.TextChanged
        Try
            If Not IsHandleCreated Then Exit Sub ' a value the Designer gives while the form is built is not stored

            UserSettings.Monetary = Monetary.Text

        Catch excep As Exception
            report_error("SystemSettings.Monetary_TextChanged", "Exception", "Exception: " & excep.ToString)
        End Try
    End Sub

End Class
