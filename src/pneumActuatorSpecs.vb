' Shows a results form comparing the selected actuator's computed moments and loads with the
' actuator's own values in two charts. Captions follow the user's language and unit settings. All
' the work happens on Load. A temporary PneumaticData supplies French captions. The charts are
' then filled cell by cell from the SelectedSA arrays, and PR.WorstLoading, PrintingIt and
' HowManyPages decide the segment number, the Done button and the print header. Done only closes
' the form, and both handlers send exceptions to Common.report_error instead of rethrowing them.
Option Strict Off
Option Explicit On
Imports Microsoft.VisualBasic.Compatibility
Friend Class pneumActuatorSpecs
	Inherits System.Windows.Forms.Form

    Private Sub Done_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles Done.Click
        Try
            Me.Close()
        Catch eX As Exception
            ' A failed close is reported here, so the exception never leaves the click handler.
            Common.report_error("PDFOptions.Done_Click", "Exception", "Exception: " & eX.ToString)
        End Try
    End Sub

    Private Sub pneumActuatorSpecs_Load(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles MyBase.Load
        Try
            Me.Done.Visible = True     'show done button because user wanted on grey screen
            CenterForm(Me)

            ' PData is created only to look up captions and is set to Nothing once they are read,
            ' so PData is empty after this form loads.
            PData = New PneumaticData

            'if french, sub in French captions

            If UserSettings.Language = "French" Then
                Me.WorstAt.Text = PData.LangRetrieve(395)
                If UserSettings.Units = "Metric" Then
                    ' The unit suffix is added outside the translated text, so the word follows
                    ' Language while "(N)" or "(Lbf)" follows Units.
                    Me.Loads.TitleText = PData.LangRetrieve(179) & " (N)"
                Else
                    Me.Loads.TitleText = PData.LangRetrieve(179) & " (Lbf)"
                End If
                Me.Done.Text = PData.LangRetrieve(113)
                Me.Applbl.Text = PData.LangRetrieve(58)
                Me.Actlbl.Text = PData.LangRetrieve(40)
                Me.Text = PData.LangRetrieve(217)

            End If
            PData = Nothing

            Dual180.Visible = False
            ' One is added to WorstLoading before display, so a value of 0 shows as segment "1".
            ' The "0" format drops any decimals.
            AtSegment.Text = VB6.Format(PR.WorstLoading + 1, "0")
            'set the actuator series to the rotated series string
            WhichActuator.Text = SelectedSA.ConfigString

            ' This runs after the French block, so in metric it keeps the French Loads title.
            If UserSettings.Units = "Metric" Then
                If UserSettings.Language <> "French" Then Me.Loads.TitleText = "Loads (N)"
                Me.Moments.TitleText = "Moments (Nm)"
            End If

            'Moments Chart-------------------------------------
            Me.Moments.ColumnCount = 2          'Moment, Actuator
            'set up the three rows for each axis
            'rows
            Me.Moments.RowCount = 3

            ' The chart writes RowLabel and Data into whichever Row and Column are current. Each
            ' pair of Row and Column settings must therefore come before the value it is meant
            ' for.
            Me.Moments.Row = 1
            Me.Moments.RowLabel = "Mx"

            Me.Moments.Row = 2
            Me.Moments.RowLabel = "My"

            Me.Moments.Row = 3
            Me.Moments.RowLabel = "Mz"

            ' Column 1 takes the computed moment and column 2 the actuator value. Array indices 0,
            ' 1 and 2 fill the Mx, My and Mz rows.
            Me.Moments.Row = 1
            Me.Moments.Column = 1
            ' Round with 0 digits and Round with no digits give the same result, and both round
            ' halves to even, so 2.5 shows as 2 and 3.5 as 4.
            Me.Moments.Data = System.Math.Round(SelectedSA.MomentValues(0), 0)

            Me.Moments.Row = 1
            Me.Moments.Column = 2
            Me.Moments.Data = System.Math.Round(SelectedSA.ActuatorValues(0))

            Me.Moments.Row = 2
            Me.Moments.Column = 1
            Me.Moments.Data = System.Math.Round(SelectedSA.MomentValues(1))

            Me.Moments.Row = 2
            Me.Moments.Column = 2
            Me.Moments.Data = System.Math.Round(SelectedSA.ActuatorValues(1))

            Me.Moments.Row = 3
            Me.Moments.Column = 1
            Me.Moments.Data = System.Math.Round(SelectedSA.MomentValues(2))

            Me.Moments.Row = 3
            Me.Moments.Column = 2
            Me.Moments.Data = System.Math.Round(SelectedSA.ActuatorValues(2))

            ' Index -1 applies the label setting to every data point of series 1, so values print
            ' above the points in both charts.
            Me.Loads.Plot.SeriesCollection(1).DataPoints(-1).DataPointLabel.LocationType = MSChart20Lib.VtChLabelLocationType.VtChLabelLocationTypeAbove
            Me.Moments.Plot.SeriesCollection(1).DataPoints(-1).DataPointLabel.LocationType = MSChart20Lib.VtChLabelLocationType.VtChLabelLocationTypeAbove


            'Loads Chart------------------------------------------------0
            Me.Loads.RowCount = 2               '2  (Load, Actuator)

            Me.Loads.Row = 1
            Me.Loads.RowLabel = "Fz"

            With Me.Loads
                .Column = 1
                .Data = System.Math.Round(SelectedSA.ForceValues(2), 0)
                .Column = 2
                .Row = 1
                .Data = System.Math.Round(SelectedSA.ActuatorValues(4), 0)
            End With 'Loads

            'hide fy row if not dual pusher
            If SelectedSA.ActuatorValues(3) = 0 Then
                ' Dropping to one row removes Fy entirely, and its cells are never written.
                Me.Loads.RowCount = 1
            Else
                Me.Loads.Row = 2
                Me.Loads.Column = 1
                Me.Loads.Data = System.Math.Round(SelectedSA.ForceValues(1), 0)
                Me.Loads.Row = 2
                Me.Loads.Column = 2
                Me.Loads.Data = System.Math.Round(SelectedSA.ActuatorValues(3), 0)

                Me.Loads.Row = 2
                Me.Loads.RowLabel = "Fy"
            End If

            ' When printing, Done is hidden and the header gets the page count and the current
            ' time.
            If PrintingIt Then Me.Done.Visible = False

            If PrintingIt Then
                Me.Header.Text = "p. " & HowManyPages & "  " & VB6.Format(Now, "General Date")
            End If

            Dim disclaimertext As String
            ' The breaks are fixed with vbCrLf, so the wrapping does not depend on the label's
            ' width.
            disclaimertext = "Caution: Because the specific deceleration conditions for your application are" & vbCrLf
            disclaimertext = disclaimertext & "unknown, this software does NOT calculate the additional inertia moments that" & vbCrLf
            disclaimertext = disclaimertext & "are generated during deceleration.  Consideration of the magnitude of" & vbCrLf
            disclaimertext = disclaimertext & "deceleration moments should be part of the final selection of an actuator for" & vbCrLf
            disclaimertext = disclaimertext & "your application." & vbCrLf & vbCrLf
            disclaimertext = disclaimertext & "To learn more about inertia loads read our article on this topic:"

            Disclaimer.Text = disclaimertext

        Catch eX As Exception
            Common.report_error("PDFOptions.pneumActuatorSpecs_Load", "Exception", "Exception: " & eX.ToString)
        End Try
    End Sub

End Class
