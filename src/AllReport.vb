' Shows a summary of the current configuration, built from the shared PR record, the SelectedSA
' selection and UserSettings. When the form loads it fills the labels, computes the total price
' and lists each option's abbreviation, price and description. Edits to the reference, customer,
' distributor, quote and expiry fields are written straight back into PR, so the other forms see
' them. The Loading flag is set for the whole load, so the expiry handler does not write back the
' value that load itself puts into the field. The navigation buttons close this form and open the
' previous or next screen.
Option Strict Off
Option Explicit On
Imports VB6 = Microsoft.VisualBasic.Compatibility.VB6
Friend Class AllReport
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Throws away any double-quote keystroke by turning it into character 0 and marking the key
    ''' handled, so a quote never reaches a text field on this form.
    ''' </summary>
    Private Sub AllReport_KeyPress(ByVal eventSender As System.Object, ByVal eventArgs As System.Windows.Forms.KeyPressEventArgs) Handles Me.KeyPress
        Try
            Dim KeyAscii As Short = Asc(eventArgs.KeyChar)
            If KeyAscii = 34 Then KeyAscii = 0
            eventArgs.KeyChar = Chr(KeyAscii)
            If KeyAscii = 0 Then
                eventArgs.Handled = True
            End If
        Catch excep As Exception
            report_error("AllReport.AllReport_KeyPress", "Exception", "Exception: " + excep.ToString())
        End Try
    End Sub


    ''' <summary>
    ''' Reads PR and UserSettings to fill every control, then decides which price fields are
    ''' visible. Loading stays True until the end so that field changes made here are not copied
    ''' back into PR.
    ''' </summary>
    Private Sub AllReport_Load(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles Me.Load
        Dim I As Short
        Try
            Loading = True

            Console.WriteLine("AllReport PR.FloatMount: " + PR.FloatMount.ToString)

            ' The French captions come from numbered entries in PneumaticData; any other language
            ' keeps the Designer text.
            If UserSettings.Language = "French" Then
                PData = New PneumaticData
                DateLbl.Text = PData.LangRetrieve(96)
                Filelbl.Text = PData.LangRetrieve(326)
                Distributorlbl.Text = PData.LangRetrieve(112)
                Customerlbl.Text = PData.LangRetrieve(94)
                Quotelbl.Text = PData.LangRetrieve(263)
                config.Text = PData.LangRetrieve(88)
                ListPrice.Text = PData.LangRetrieve(175)
                Pricelbl.Text = PData.LangRetrieve(175)
                Options.Text = PData.LangRetrieve(266)
                DescriptionList.Text = PData.LangRetrieve(322)
                Me.Text = PData.LangRetrieve(309)
                PData = Nothing
            End If

            Expires.Text = VB6.Format(PR.Expires, "Short Date")

            ' Only internal users may edit the expiry date; everyone else sees it read-only.
            If forInternalUseOnly = False Then
                Expires.Enabled = False
            Else
                Expires.Enabled = True
            End If

            CenterForm(Me)
            If UserSettings.LogoFile <> "" Then DisplayLogo()
            txtRef.Text = PR.Reference

            PData = New PneumaticData

            Console.WriteLine("SeletedSA.ActinList: " + SelectedSA.ActinList.ToString)
            Console.WriteLine("PR.ActuatorSelected: " + PR.ActuatorSelected.ToString)

            ' The configurator string is rebuilt from the actuator list only when FromWhat is 0;
            ' otherwise the value already in PR is shown as it is.
            If FromWhat = 0 Then
                SelectedSA.IndividualPrice = 0
                PR.Configurator = GetConfigurator(SelectedSA.ActinList)
            End If

            PR.CurrentScreen = 80
            Configurator.Text = PR.Configurator
            PR.LatestAct = PR.Configurator
            PData = Nothing


            ' Indices run from 0 up to NumberOptions inclusive, so NumberOptions = 2 adds CBD(0),
            ' CBD(1) and CBD(2).
            PR.TotalPrice = 0
            For I = 0 To PR.NumberOptions
                PR.TotalPrice = PR.CBD(I).Price + PR.TotalPrice
            Next I

            ' A special adds its own price before conversion. For example, TotalPrice 100,
            ' SpecialPrice 20 and Equiv 1.5 give "180.00 " followed by the Monetary text.
            If PR.Special Then
                Price.Text = VB6.Format(((PR.TotalPrice + PR.SpecialPrice) * UserSettings.Equiv), "0.00 ") & UserSettings.Monetary
            Else
                Price.Text = VB6.Format(PR.TotalPrice * UserSettings.Equiv, "0.00 ") & UserSettings.Monetary 'take the price in US dollars and convert to the equivalent currency
            End If

            txtQuote.Text = "" & PR.CustomPrice


            Abbrevs.Text = ""
            Prices.Text = ""
            Descriptions.Text = ""

            Console.WriteLine("PR.NumberOptions: " + PR.NumberOptions.ToString)

            ' Builds three multi-line texts in step, one line per option, so line n of Abbrevs,
            ' Prices and Descriptions all belong to the same option. The prices in this list are
            ' shown with a dollar sign and are not converted.
            For I = 0 To PR.NumberOptions
                Abbrevs.Text = Abbrevs.Text & PR.CBD(I).Abbrev & vbCrLf
                Prices.Text = Prices.Text & "$" & VB6.Format(PR.CBD(I).Price, "#####0.00") & vbCrLf
                Descriptions.Text = Descriptions.Text & PR.CBD(I).Description & vbCrLf
            Next I

            ' A special adds one extra "SPL" line to all three columns, which keeps them aligned.
            If PR.Special Then
                Abbrevs.Text = Abbrevs.Text & "SPL" & vbCrLf
                Prices.Text = Prices.Text & "$" & VB6.Format(PR.SpecialPrice, "#####0.00") & vbCrLf
                Descriptions.Text = Descriptions.Text & "Modified Standard" & vbCrLf
                SpecialDescription.Text = "Description of Modified Standard:  " & PR.SpecialDescription
            Else
                SpecialDescription.Visible = False
            End If

            ' Resets the special price to zero when the configuration is not special, so a
            ' leftover value cannot affect a later total.
            If PR.Special = False Then PR.SpecialPrice = 0

            If PR.Special = False Then
                SpecialDescription.Visible = False
            End If

            If forInternalUseOnly Then
                TotalPrice.Visible = True
            Else
                TotalPrice.Visible = False
            End If

            ' The per-item price column appears only when items are to be displayed and the user
            ' is internal.
            If (PR.DisplayItems And forInternalUseOnly) Then
                Pricelbl.Visible = True
                Prices.Visible = True
            Else
                Pricelbl.Visible = False
                Prices.Visible = False
            End If

            ' The computed price is shown only if prices may be displayed and either the stored
            ' password checks out or the user is internal. Otherwise the editable quote box is
            ' shown in its place.
            If (((UserSettings.DisplayPrice And CheckPassword(UserSettings.Password))) Or ((UserSettings.DisplayPrice And forInternalUseOnly))) Then
                Price.Visible = True
                txtQuote.Visible = False
            Else
                Price.Visible = False
                txtQuote.Visible = True
            End If

            DateSized.Text = VB6.Format(PR.DateCreated, "General Date")
            Monetary.Text = UserSettings.Monetary
            ExRate.Value = CStr(UserSettings.Equiv)
            ' With an exchange rate of exactly 1 there is no conversion, so the exchange-rate
            ' details are hidden.
            If UserSettings.Equiv = 1 Then ExData.Visible = False

            txtDistrib.Text = PR.Distributor
            txtCustom.Text = PR.Customer

            ' When the form is being printed, the header shows the page count and the current date
            ' and time.
            If PrintingIt Then
                Header.Text = "p. " & HowManyPages & "  " & VB6.Format(Now, "General Date")
            End If

            PnMDIForm.UpdateMenus()
            Loading = False
        Catch excep As Exception
            report_error("AllReport.AllReport_KeyPress", "Exception", "Exception: " + excep.ToString())
        End Try
    End Sub
    Private Sub CustomPrice_Change()
        Try
            PR.CustomPrice = Val(txtQuote.Text)
        Catch excep As Exception
            report_error("AllReport.CustomPrice_Change", "Exception", "Exception: " + excep.ToString())
        End Try
    End Sub
    ''' <summary>
    ''' CDate throws on text that is not a date. The error is reported and PR.Expires keeps its
    ''' previous value.
    ''' </summary>
    Private Sub Expires_Change(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles Expires.Change
        Try
            If Loading = False Then PR.Expires = CDate(Expires.Text)
        Catch excep As Exception
            report_error("AllReport.Expires_Change", "Exception", "Exception: " + excep.ToString())
        End Try
    End Sub


    ''' <summary>
    ''' Closing the form raises FormClosed, which disables the print and PDF menus, before the
    ''' previous screen is shown.
    ''' </summary>
    Public Sub btnPrevious_Click()
        Try
            Me.Close()
            PneumSwitches.Show()
            PnMDIForm.mnuPDF.Enabled = False
        Catch excep As Exception
            report_error("AllReport.btnPrevious_Click", "Exception", "Exception: " + excep.ToString())
        End Try
    End Sub

    Public Sub btnNext_Click()
        Try
            Me.Close()
            AllData.Show()
        Catch excep As Exception
            report_error("AllReport.btnNext_Click", "Exception", "Exception: " + excep.ToString())
        End Try
    End Sub

    Private Sub AllReport_FormClosed(ByVal eventSender As System.Object, ByVal eventArgs As System.Windows.Forms.FormClosedEventArgs) Handles Me.FormClosed
        Try
            PnMDIForm.mnuPrint.Enabled = False
            PnMDIForm.mnuPDF.Enabled = False
        Catch excep As Exception
            report_error("AllReport.AllReport_FormClosed", "Exception", "Exception: " + excep.ToString())
        End Try
    End Sub

    Private Sub txtCustom_TextChanged(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles txtCustom.TextChanged
        Try
            PR.Customer = txtCustom.Text
        Catch excep As Exception
            report_error("AllReport.txtCustom_TextChanged", "Exception", "Exception: " + excep.ToString())
        End Try
    End Sub

    Private Sub txtDistrib_TextChanged(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles txtDistrib.TextChanged
        Try
            PR.Distributor = txtDistrib.Text
        Catch excep As Exception
            report_error("AllReport.txtDistrib_TextChanged", "Exception", "Exception: " + excep.ToString())
        End Try
    End Sub

    Private Sub txtQuote_TextChanged(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles txtQuote.TextChanged
        Try
            If Not IsHandleCreated Then Exit Sub ' a value the Designer gives while the form is built is not stored
            PR.CustomPrice = txtQuote.Text
        Catch excep As Exception
            report_error("AllReport.txtQuote_TextChanged", "Exception", "Exception: " + excep.ToString())
        End Try
    End Sub



    ''' <summary>
    ''' ShowDialog blocks until the print options dialog closes, and then this form is shown again.
    ''' </summary>
    Public Sub btnPrint_Click()
        Try
            PnPrintOptions.ShowDialog()
            Me.Show()
        Catch excep As Exception
            report_error("AllReport.btnPrint_Click", "Exception", "Exception: " + excep.ToString())
        End Try
    End Sub


    ''' <summary>
    ''' Unlike load, this checks only the price setting and the password, not internal use. It also
    ''' shows or hides the list-price label together with the price.
    ''' </summary>
    Public Sub btnRedraw_Click()
        Try
            If ((UserSettings.DisplayPrice And CheckPassword(UserSettings.Password))) Then
                Price.Visible = True
                ListPrice.Visible = True
                txtQuote.Visible = False
            Else
                Price.Visible = False
                ListPrice.Visible = False
                txtQuote.Visible = True
            End If
            Price.Refresh()
        Catch excep As Exception
            report_error("AllReport.btnRedraw_Click", "Exception", "Exception: " + excep.ToString())
        End Try
    End Sub

    ''' <summary>
    ''' A missing or unreadable logo file throws. The error is reported and the logo box stays as it
    ''' was.
    ''' </summary>
    Public Sub DisplayLogo()
        Try
            DistLogo.Image = System.Drawing.Image.FromFile(UserSettings.LogoFile)
        Catch excep As Exception
            report_error("AllReport.DisplayLogo", "Exception", "Exception: " + excep.ToString())
        End Try
    End Sub
    Public Sub RemoteUnload()
        Try
            Me.Close()
        Catch excep As Exception
            report_error("AllReport.RemoteUnload", "Exception", "Exception: " + excep.ToString())
        End Try
    End Sub
    ''' <summary>
    ''' Decides visibility from the DisplayPrice setting alone, with no password or internal-use
    ''' check, then repaints the whole form.
    ''' </summary>
    Public Sub ReDisplayPrice()
        Try
            If UserSettings.DisplayPrice Then
                Price.Visible = True
                txtQuote.Visible = False
            Else
                Price.Visible = False
                txtQuote.Visible = True
            End If
            Me.Refresh()
        Catch excep As Exception
            report_error("AllReport.RemoteUnload", "Exception", "Exception: " + excep.ToString())
        End Try
    End Sub

    ''' <summary>
    ''' Copies each edit of the reference into PR immediately, including the value set during load.
    ''' </summary>
    Private Sub txtRef_TextChanged(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles txtRef.TextChanged
        Try
            PR.Reference = txtRef.Text
        Catch excep As Exception
            report_error("AllReport.txtRef_TextChanged", "Exception", "Exception: " + excep.ToString())
        End Try
    End Sub
End Class
