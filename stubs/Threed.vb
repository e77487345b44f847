' Stand-in for the Sheridan 3D Controls ActiveX ribbon button (AxThreed.AxSSRibbon) that PneumLoadOrient
' places for the load orientations. ActiveX needs COM, which Mono lacks, so this is a WinForms toggle button
' with the members PneumSize calls, written from the callers. The pictures and group settings kept in
' OcxState are not to be had: OcxState is accepted and ignored.
Option Strict Off
Option Explicit On

Namespace Global.AxThreed

    ''' <summary>
    ''' A toggle button. Value is True while it is down. A click toggles it and then raises ClickEvent.
    ''' The ribbons that share a container form one group: when one goes down, the others come up (the
    ''' form sets one orientation at a time and clears them all for none); clicking the one that is down
    ''' lets it up.
    ''' </summary>
    Public Class AxSSRibbon
        Inherits System.Windows.Forms.CheckBox
        Implements System.ComponentModel.ISupportInitialize

        Public Event ClickEvent(ByVal sender As Object, ByVal e As ISSRICtrlEvents_ClickEvent)

        Public Sub New()
            Appearance = System.Windows.Forms.Appearance.Button
        End Sub

        Public Property OcxState As System.Windows.Forms.AxHost.State

        Public Property Value As Boolean
            Get
                Return Checked
            End Get
            Set(ByVal newValue As Boolean)
                Checked = newValue
            End Set
        End Property

        Protected Overrides Sub OnCheckedChanged(ByVal e As EventArgs)
            MyBase.OnCheckedChanged(e)
            If Checked AndAlso Parent IsNot Nothing Then
                For Each other As Control In Parent.Controls
                    If other IsNot Me AndAlso TypeOf other Is AxSSRibbon Then DirectCast(other, AxSSRibbon).Checked = False
                Next
            End If
        End Sub

        ''' <summary>The ribbon's picture is in OcxState, which is not to be had: its Name is shown instead.</summary>
        Protected Overrides Sub OnCreateControl()
            MyBase.OnCreateControl()
            If Text = "" Then Text = Name
        End Sub

        Protected Overrides Sub OnClick(ByVal e As EventArgs)
            MyBase.OnClick(e)
            RaiseEvent ClickEvent(Me, New ISSRICtrlEvents_ClickEvent())
        End Sub

        Public Sub BeginInit() Implements System.ComponentModel.ISupportInitialize.BeginInit
        End Sub

        Public Sub EndInit() Implements System.ComponentModel.ISupportInitialize.EndInit
        End Sub
    End Class

    ''' <summary>The arguments of AxSSRibbon.ClickEvent; the handlers read none.</summary>
    Public Class ISSRICtrlEvents_ClickEvent
    End Class

End Namespace
