' Stand-in for Microsoft Word's automation interface (Microsoft.Office.Interop.Word), which PDFOptions drives
' to gather the captured page images into ImageDoc.doc and print that to the PDF printer. Word is a host
' program that is not to be had here, so this is a plain stand-in with the members PneumSize calls, written
' from the callers: it opens, fills, saves and prints nothing. (PDFOptions then hands these objects to
' Marshal.ReleaseComObject, which refuses objects that are not COM objects; its own Try blocks report that.)
Option Strict Off
Option Explicit On

Namespace Global.Microsoft.Office.Interop.Word

    Public Enum WdCollapseDirection
        wdCollapseEnd
    End Enum

    Public Enum WdOpenFormat
        wdOpenFormatAuto
    End Enum

    Public Enum WdPrintOutRange
        wdPrintAllDocument
    End Enum

    Public Enum WdPrintOutItem
        wdPrintDocumentContent
    End Enum

    ''' <summary>The Word application: its documents, the last one added or opened being the active one.</summary>
    Public Class ApplicationClass
        Private ReadOnly appDocuments As Documents
        Private active As Document

        Public Sub New()
            appDocuments = New Documents(Me)
        End Sub

        Public Property Visible As Boolean

        Public Property ActivePrinter As String

        Public ReadOnly Property Documents As Documents
            Get
                Return appDocuments
            End Get
        End Property

        Public ReadOnly Property ActiveDocument As Document
            Get
                Return active
            End Get
        End Property

        Friend Sub Activate(ByVal document As Document)
            active = document
        End Sub

        Public Sub Quit(Optional ByVal SaveChanges As Object = Nothing, Optional ByVal OriginalFormat As Object = Nothing, Optional ByVal RouteDocument As Object = Nothing)
        End Sub
    End Class

    Public Class Documents
        Private ReadOnly application As ApplicationClass

        Friend Sub New(ByVal application As ApplicationClass)
            Me.application = application
        End Sub

        Public Function Add(Optional ByVal Template As Object = Nothing, Optional ByVal NewTemplate As Object = Nothing, Optional ByVal DocumentType As Object = Nothing, Optional ByVal Visible As Object = Nothing) As Document
            Dim added As New Document()
            application.Activate(added)
            Return added
        End Function

        ''' <summary>The callers pass ReadOnly third and Visible twelfth, and by name FileName, ReadOnly,
        ''' AddToRecentFiles and Format.</summary>
        Public Function Open(ByVal FileName As Object, Optional ByVal option2 As Object = Nothing, Optional ByVal [ReadOnly] As Object = Nothing,
                             Optional ByVal AddToRecentFiles As Object = Nothing, Optional ByVal Format As Object = Nothing,
                             Optional ByVal option6 As Object = Nothing, Optional ByVal option7 As Object = Nothing,
                             Optional ByVal option8 As Object = Nothing, Optional ByVal option9 As Object = Nothing,
                             Optional ByVal option10 As Object = Nothing, Optional ByVal option11 As Object = Nothing,
                             Optional ByVal Visible As Object = Nothing, Optional ByVal option13 As Object = Nothing,
                             Optional ByVal option14 As Object = Nothing, Optional ByVal option15 As Object = Nothing,
                             Optional ByVal option16 As Object = Nothing) As Document
            ' Opens no file: a new empty Document comes back whatever FileName holds, even a
            ' missing file, whereas Word reads the file and raises an error when it cannot.
            Dim opened As New Document()
            application.Activate(opened)
            Return opened
        End Function
    End Class

    Public Class Document
        Public Sub Activate()
        End Sub

        ''' <summary>
        ''' Writes nothing to disk, unlike Word, whose SaveAs saves the document under FileName.
        ''' </summary>
        Public Sub SaveAs(Optional ByVal FileName As Object = Nothing, Optional ByVal option2 As Object = Nothing,
                          Optional ByVal option3 As Object = Nothing, Optional ByVal option4 As Object = Nothing,
                          Optional ByVal option5 As Object = Nothing, Optional ByVal option6 As Object = Nothing,
                          Optional ByVal option7 As Object = Nothing, Optional ByVal option8 As Object = Nothing,
                          Optional ByVal option9 As Object = Nothing, Optional ByVal option10 As Object = Nothing,
                          Optional ByVal option11 As Object = Nothing, Optional ByVal option12 As Object = Nothing,
                          Optional ByVal option13 As Object = Nothing, Optional ByVal option14 As Object = Nothing,
                          Optional ByVal option15 As Object = Nothing, Optional ByVal option16 As Object = Nothing)
        End Sub

        Public Sub Save()
        End Sub

        Public Sub Close(Optional ByVal SaveChanges As Object = Nothing, Optional ByVal OriginalFormat As Object = Nothing, Optional ByVal RouteDocument As Object = Nothing)
        End Sub

        ''' <summary>
        ''' Sends nothing to any printer, unlike Word, which prints the document on ActivePrinter.
        ''' </summary>
        Public Sub PrintOut(Optional ByVal Background As Object = Nothing, Optional ByVal Range As Object = Nothing, Optional ByVal Item As Object = Nothing,
                            Optional ByVal Copies As Object = Nothing, Optional ByVal FileName As Object = Nothing)
        End Sub

        Public ReadOnly Property Content As Range
            Get
                Return New Range()
            End Get
        End Property

        Public ReadOnly Property ActiveWindow As Window
            Get
                Return New Window()
            End Get
        End Property
    End Class

    Public Class Window
        Public ReadOnly Property Selection As Selection
            Get
                Return New Selection()
            End Get
        End Property
    End Class

    Public Class Selection
        Public ReadOnly Property Range As Range
            Get
                Return New Range()
            End Get
        End Property
    End Class

    Public Class Range
        Public Sub Collapse(Optional ByVal Direction As Object = Nothing)
        End Sub

        Public ReadOnly Property InlineShapes As InlineShapes
            Get
                Return New InlineShapes()
            End Get
        End Property
    End Class

    Public Class InlineShapes
        ''' <summary>
        ''' Places nothing and returns nothing, unlike Word, which inserts the picture into the
        ''' document and returns the new InlineShape.
        ''' </summary>
        Public Sub AddPicture(ByVal FileName As String, Optional ByVal LinkToFile As Object = Nothing, Optional ByVal SaveWithDocument As Object = Nothing, Optional ByVal Range As Object = Nothing)
        End Sub
    End Class

End Namespace
