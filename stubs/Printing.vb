' Stand-ins for the printing pieces PneumSize reaches outside .NET: the Visual Basic Power Packs PrintForm
' component (PDFOptions keeps one only to read the printer's name), the CDIntf interface of the PDF
' print driver (PrintToPDF in PneumBandandLS.SavePneumApp.vb) and Windows Script Host's WScript.Network object
' (PDFOptions puts the default printer back with it). Power Packs, the PDF driver and WScript are not to be
' had here; these are plain stand-ins with the members PneumSize calls, written from the callers.
Option Strict Off
Option Explicit On

Namespace Global.Microsoft.VisualBasic.PowerPacks.Printing

    ''' <summary>
    ''' Keeps the settings of a form print. PrinterSettings starts as the system's default printer; the
    ''' Designer sets it from a resource that is absent here (Nothing), which leaves the default.
    ''' </summary>
    Public Class PrintForm
        Inherits System.ComponentModel.Component

        Private settings As New System.Drawing.Printing.PrinterSettings

        Public Sub New(ByVal container As System.ComponentModel.IContainer)
            If container IsNot Nothing Then container.Add(Me)
        End Sub

        Public Property Form As Form

        Public Property PrintAction As System.Drawing.Printing.PrintAction

        Public Property PrintFileName As String

        Public Property PrinterSettings As System.Drawing.Printing.PrinterSettings
            Get
                Return settings
            End Get
            Set(ByVal value As System.Drawing.Printing.PrinterSettings)
                If value IsNot Nothing Then settings = value
            End Set
        End Property
    End Class

End Namespace

Namespace Global.CDIntf

    ''' <summary>The PDF print driver's settings interface, as PrintToPDF uses it.</summary>
    Public Interface CDIntf
        Sub PDFDriverInit(ByVal printerName As String)
        Property DefaultFileName As String
        Property FileNameOptions As Integer
        Property PaperSize As Integer
        Property Orientation As Integer
        Sub SetDefaultConfig()
        Sub SetDefaultPrinter()
    End Interface

    ''' <summary>Stand-in for the driver: keeps the settings it is given and sets up no printer.</summary>
    Public Class CDIntfClass
        Implements CDIntf

        Public Sub PDFDriverInit(ByVal printerName As String) Implements CDIntf.PDFDriverInit
        End Sub

        Public Property DefaultFileName As String Implements CDIntf.DefaultFileName

        Public Property FileNameOptions As Integer Implements CDIntf.FileNameOptions

        Public Property PaperSize As Integer Implements CDIntf.PaperSize

        Public Property Orientation As Integer Implements CDIntf.Orientation

        Public Sub SetDefaultConfig() Implements CDIntf.SetDefaultConfig
        End Sub

        Public Sub SetDefaultPrinter() Implements CDIntf.SetDefaultPrinter
        End Sub
    End Class

End Namespace

Namespace Global.WScript

    ''' <summary>
    ''' Stand-in for WScript.Network, found by CreateObject("WScript.Network") through its ProgId.
    ''' SetDefaultPrinter leaves the system's default printer as it is.
    ''' </summary>
    <System.Runtime.InteropServices.ProgId("WScript.Network")>
    Public Class Network
        Public Sub SetDefaultPrinter(ByVal printerName As String)
        End Sub
    End Class

End Namespace
