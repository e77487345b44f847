' Stand-ins for three more ActiveX controls the Designer files place: the progress bar
' (AxARProgBarCtrl.AxARProgressBar, PneumAcc), the hyperlink label (AxavHyperLink.AxHyperLinkLabel, ElAbout)
' and the Windows common-controls animation (AxMSComCtl2.AxAnimation, Waiting, which plays search.avi while
' sizing runs). ActiveX needs COM, which Mono lacks. The first two are the WinForms controls; the animation
' is a video player and is a plain stand-in that shows nothing. OcxState is accepted and ignored.
Option Strict Off
Option Explicit On

Namespace Global.AxARProgBarCtrl

    ''' <summary>The WinForms progress bar.</summary>
    Public Class AxARProgressBar
        Inherits System.Windows.Forms.ProgressBar
        Implements System.ComponentModel.ISupportInitialize

        Public Property OcxState As System.Windows.Forms.AxHost.State

        Public Sub BeginInit() Implements System.ComponentModel.ISupportInitialize.BeginInit
        End Sub

        Public Sub EndInit() Implements System.ComponentModel.ISupportInitialize.EndInit
        End Sub
    End Class

End Namespace

Namespace Global.AxavHyperLink

    ''' <summary>The WinForms link label.</summary>
    Public Class AxHyperLinkLabel
        Inherits System.Windows.Forms.LinkLabel
        Implements System.ComponentModel.ISupportInitialize

        Public Property OcxState As System.Windows.Forms.AxHost.State

        Public Sub BeginInit() Implements System.ComponentModel.ISupportInitialize.BeginInit
        End Sub

        Public Sub EndInit() Implements System.ComponentModel.ISupportInitialize.EndInit
        End Sub
    End Class

End Namespace

Namespace Global.AxMSComCtl2

    ''' <summary>
    ''' Stand-in for the animation player: takes AutoPlay and the clip to Open, and plays nothing.
    ''' </summary>
    Public Class AxAnimation
        Inherits System.Windows.Forms.Control
        Implements System.ComponentModel.ISupportInitialize

        Public Property OcxState As System.Windows.Forms.AxHost.State

        Public Property AutoPlay As Boolean

        Public Sub Open(ByVal bstrFile As String)
        End Sub

        Public Sub BeginInit() Implements System.ComponentModel.ISupportInitialize.BeginInit
        End Sub

        Public Sub EndInit() Implements System.ComponentModel.ISupportInitialize.EndInit
        End Sub
    End Class

End Namespace
