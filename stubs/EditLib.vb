' Stand-in for the FarPoint Input Pro ActiveX controls (AxEditLib: fpDoubleSingle, fpLongInteger,
' fpBoolean, fpDateTime) that the Designer files place. ActiveX needs COM, which Mono lacks, so these are
' working WinForms controls with the members PneumSize calls, written from the callers. The design-time
' settings kept in OcxState (captions, formats, ranges) are not to be had: OcxState is accepted and ignored.
Option Strict Off
Option Explicit On

Namespace Global.AxEditLib

    ''' <summary>
    ''' A text box that takes a typed number. Change is raised whenever the text changes, whether the user
    ''' types or the code writes Text or Value (the forms rely on both). MaxValue bounds what the user
    ''' types: a keystroke that would take the number above it is refused. Values the code writes are kept
    ''' as written.
    ''' </summary>
    Public MustInherit Class fpNumberBox
        Inherits System.Windows.Forms.TextBox
        Implements System.ComponentModel.ISupportInitialize

        Private ReadOnly wholeNumbers As Boolean
        Private maximum As Double = Double.MaxValue

        Public Event Change As EventHandler

        Protected Sub New(ByVal wholeNumbers As Boolean)
            Me.wholeNumbers = wholeNumbers
        End Sub

        Public Property OcxState As System.Windows.Forms.AxHost.State

        ''' <summary>
        ''' The number shown, 0 while the box is empty. Written as a number or as numeric text; a
        ''' Single keeps its short form (0.1 shows as "0.1").
        ''' </summary>
        Public Property Value As Object
            Get
                Dim number As Double
                Double.TryParse(Text, Globalization.NumberStyles.Float, Globalization.CultureInfo.CurrentCulture, number)
                If wholeNumbers Then Return CInt(number)
                Return number
            End Get
            Set(ByVal newValue As Object)
                If newValue Is Nothing OrElse Not IsNumeric(newValue) Then
                    Text = ""
                ElseIf wholeNumbers Then
                    Text = CStr(CLng(newValue))
                Else
                    Text = CStr(newValue)
                End If
            End Set
        End Property

        Public Property MaxValue As Double
            Get
                Return maximum
            End Get
            Set(ByVal newValue As Double)
                maximum = newValue
            End Set
        End Property

        Public Property CtlBackColor As Color
            Get
                Return BackColor
            End Get
            Set(ByVal newValue As Color)
                BackColor = newValue
            End Set
        End Property

        Protected Overrides Sub OnTextChanged(ByVal e As EventArgs)
            MyBase.OnTextChanged(e)
            RaiseEvent Change(Me, EventArgs.Empty)
        End Sub

        ''' <summary>
        ''' Lets through editing keys, and a character only if the text it makes is still (the start of)
        ''' a number no greater than MaxValue.
        ''' </summary>
        Protected Overrides Sub OnKeyPress(ByVal e As KeyPressEventArgs)
            MyBase.OnKeyPress(e)
            If e.Handled OrElse Char.IsControl(e.KeyChar) Then Return
            Dim proposed As String = Text.Substring(0, SelectionStart) & e.KeyChar & Text.Substring(SelectionStart + SelectionLength)
            Dim separator As String = Globalization.CultureInfo.CurrentCulture.NumberFormat.NumberDecimalSeparator
            Dim number As Double
            If proposed = "-" OrElse (Not wholeNumbers AndAlso (proposed = separator OrElse proposed = "-" & separator)) Then
                Return
            End If
            Dim styles As Globalization.NumberStyles = Globalization.NumberStyles.AllowLeadingSign
            If Not wholeNumbers Then styles = styles Or Globalization.NumberStyles.AllowDecimalPoint
            If Not Double.TryParse(proposed, styles, Globalization.CultureInfo.CurrentCulture, number) OrElse number > maximum Then
                e.Handled = True
            End If
        End Sub

        Public Sub BeginInit() Implements System.ComponentModel.ISupportInitialize.BeginInit
        End Sub

        Public Sub EndInit() Implements System.ComponentModel.ISupportInitialize.EndInit
        End Sub
    End Class

    ''' <summary>Numeric entry with decimals (FarPoint fpDoubleSingle).</summary>
    Public Class AxfpDoubleSingle
        Inherits fpNumberBox

        Public Sub New()
            MyBase.New(False)
        End Sub
    End Class

    ''' <summary>Whole-number entry (FarPoint fpLongInteger); Value reads as an Integer.</summary>
    Public Class AxfpLongInteger
        Inherits fpNumberBox

        Public Sub New()
            MyBase.New(True)
        End Sub
    End Class

    ''' <summary>
    ''' A check box whose Value is 1 when checked and 0 when not (FarPoint fpBoolean). Change is raised
    ''' when the value changes; ClickEvent after a click has toggled it.
    ''' </summary>
    Public Class AxfpBoolean
        Inherits System.Windows.Forms.CheckBox
        Implements System.ComponentModel.ISupportInitialize

        Public Event Change As EventHandler
        Public Event ClickEvent As EventHandler

        Public Property OcxState As System.Windows.Forms.AxHost.State

        Public Property Value As Short
            Get
                Return If(Checked, 1S, 0S)
            End Get
            Set(ByVal newValue As Short)
                Checked = (newValue <> 0)
            End Set
        End Property

        Protected Overrides Sub OnCheckedChanged(ByVal e As EventArgs)
            MyBase.OnCheckedChanged(e)
            RaiseEvent Change(Me, EventArgs.Empty)
        End Sub

        Protected Overrides Sub OnClick(ByVal e As EventArgs)
            MyBase.OnClick(e)
            RaiseEvent ClickEvent(Me, EventArgs.Empty)
        End Sub

        Public Sub BeginInit() Implements System.ComponentModel.ISupportInitialize.BeginInit
        End Sub

        Public Sub EndInit() Implements System.ComponentModel.ISupportInitialize.EndInit
        End Sub
    End Class

    ''' <summary>
    ''' A text box holding a date as its Text (FarPoint fpDateTime). Change is raised when the text
    ''' changes to something that reads as a date, so a half-typed date raises nothing.
    ''' </summary>
    Public Class AxfpDateTime
        Inherits System.Windows.Forms.TextBox
        Implements System.ComponentModel.ISupportInitialize

        Public Event Change As EventHandler

        Public Property OcxState As System.Windows.Forms.AxHost.State

        Protected Overrides Sub OnTextChanged(ByVal e As EventArgs)
            MyBase.OnTextChanged(e)
            If IsDate(Text) Then RaiseEvent Change(Me, EventArgs.Empty)
        End Sub

        Public Sub BeginInit() Implements System.ComponentModel.ISupportInitialize.BeginInit
        End Sub

        Public Sub EndInit() Implements System.ComponentModel.ISupportInitialize.EndInit
        End Sub
    End Class

End Namespace
