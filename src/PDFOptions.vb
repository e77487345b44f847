Option Strict Off
Option Explicit On
Imports System.IO
Imports System.Drawing.Imaging
Imports System.Runtime.InteropServices
Imports Microsoft.Office.Interop

''' <summary>
''' Dialog that captures each selected result page as a bitmap in the ApplicationReport folder,
''' collects the bitmaps into ImageDoc.doc, and prints that document to the PDF printer.
''' </summary>
Friend Class PDFOptions
    Inherits System.Windows.Forms.Form


#Region "Declarations"
    Private boolNextVisible As Boolean
    Private validPrinter As Boolean
    ''' <summary>
    ''' File name with a leading backslash, appended to the report folder path. It is set by the
    ''' caller before each capture.
    ''' </summary>
    Private imageName As String
    ''' <summary>
    ''' Full paths of the saved bitmaps, in capture order.
    ''' </summary>
    Private objFilesList As ArrayList
    ''' <summary>
    ''' Shared between GetFormImage, which fills it, and CreateDirSaveImage, which saves it.
    ''' </summary>
    Private formImage As Bitmap
    Private imageDocument As String

    Private Declare Function BitBlt Lib "gdi32.dll" (ByVal hdcDest As IntPtr, ByVal nXDest As Integer, ByVal nYDest As Integer, ByVal nWidth As Integer, ByVal nHeight As Integer, ByVal hdcSrc As IntPtr, ByVal nXSrc As Integer, ByVal nYSrc As Integer, ByVal dwRop As Integer) As Long

#End Region

    '
    ' Close the screen
    '
    Private Sub ForgetIt_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles ForgetIt.Click

        Try
            ' Also reached by Escape, because this button is the form's CancelButton.
            Me.Close()

        Catch ex As Exception
            report_error("PDFOptions.ForgetIt_Click", "Exception", "Exception: " & ex.ToString)
        End Try

    End Sub

#Region "Print Handler"
    '===========================================================
    ' Produces the report, when the button is clicked.
    '===========================================================
    Private Sub PDFIt_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles PDFIt.Click

        Try

            ' Captured before any page form opens, so the Next button's visibility can be put back
            ' once all pages are done.
            If PnMDIForm.btnNext.Visible Then
                boolNextVisible = True
            Else
                boolNextVisible = False
            End If

            '
            ' Remember the current default printer
            '
            Dim setNetworkProperty As Object = Nothing
            Dim currentPrinter As String = String.Empty

            ' Set the current printer
            validPrinter = True
            If Me.Printer.PrinterSettings.PrinterName.Equals("CutePDF Writer") Then

                ' Because CutePDF allows only one output file, this approach will not work.
                validPrinter = False
                currentPrinter = "CutePDF Writer"

            Else
                validPrinter = True
                currentPrinter = Me.Printer.PrinterSettings.PrinterName.ToString

            End If

            '
            ' Initialize for creating the PDF file
            '
            Dim objForm As Form = Nothing
            imageName = String.Empty
            objFilesList = New ArrayList()

            ' The dialog is hidden so it does not cover the forms being captured.
            Me.Hide()

            Try
                '
                ' Display a wait window
                '
                Application.DoEvents()
                Waiting.Show()
                Waiting.BringToFront()
                Application.DoEvents()
                PrintingIt = True

                '
                ' Loop through each dialogbox selected for PDF output
                '
                Dim intCurrentScreen As Integer
                ' Page forms may change PR.CurrentScreen. The value saved here is compared after
                ' each close and written back at the end.
                intCurrentScreen = PR.CurrentScreen
                ' Counted once per checked option, whether or not that page's capture succeeds.
                HowManyPages = 0

                With PR

                    '
                    ' Get the AllReport image, if it's selected
                    '
                    If ReportOption2.CheckState = CheckState.Checked Then

                        ' Increment the page counter
                        HowManyPages = HowManyPages + 1

                        ' Open the form
                        objForm = New AllReport()
                        Dim prevMDI As Form = objForm.MdiParent
                        Dim prevLoc As Point = objForm.Location
                        objForm.Hide()
                        ' The form stays in the MDI parent: under Mono a form taken out of it
                        ' throws on every later move or resize. Location (0, 0) is the corner of
                        ' the MDI client area.
                        objForm.TopMost = True
                        objForm.Location = New Point(0, 0)
                        ' BitBlt copies the pixels that are on screen, so the form must be shown,
                        ' painted and in front before capture. Any window covering it would appear
                        ' in the image. The DoEvents and Refresh calls let the paint messages run
                        ' first.
                        objForm.Show()
                        objForm.FormBorderStyle = Windows.Forms.FormBorderStyle.None
                        Application.DoEvents()
                        objForm.Refresh()
                        Application.DoEvents()
                        objForm.BringToFront()
                        ' GetFormImage and CreateDirSaveImage read imageName from the field, so it
                        ' must be set before the call. It starts with a backslash because it is
                        ' appended directly to the report folder path.
                        imageName = "\AllReport.bmp"
                        GetFormImage(objForm)

                        If validPrinter Then
                        End If

                        ' Close and dispose of the form
                        objForm.Location = prevLoc
                        objForm.MdiParent = prevMDI
                        objForm.Close()
                        objForm.Dispose()

                        ' Handle an unlikely situation in which the form
                        ' did not properly close.
                        If PneumStruct.PR.CurrentScreen <> intCurrentScreen Then
                            objForm.Dispose()
                            objForm.Close()

                        End If
                    End If

                    ' Returns the wait window to the top after each capture form closes.
                    Waiting.BringToFront()

                    '
                    ' Get the AllData image, if it's selected
                    '
                    If DataOption2.CheckState = CheckState.Checked Then

                        ' Increment the page counter
                        HowManyPages = HowManyPages + 1

                        ' Open the form
                        objForm = New AllData()
                        Dim prevMDI As Form = objForm.MdiParent
                        Dim prevLoc As Point = objForm.Location
                        objForm.Hide()
                        objForm.Location = New Point(0, 0)
                        objForm.Show()
                        objForm.FormBorderStyle = Windows.Forms.FormBorderStyle.None
                        Application.DoEvents()
                        objForm.Refresh()
                        Application.DoEvents()
                        objForm.BringToFront()
                        imageName = "\AllData.bmp"
                        GetFormImage(objForm)

                        If validPrinter Then
                        End If

                        ' Close and dispose of the form
                        objForm.Location = prevLoc
                        objForm.MdiParent = prevMDI
                        objForm.Close()
                        objForm.Dispose()

                        ' Handle an unlikely situation in which the form
                        ' did not properly close.
                        If PneumStruct.PR.CurrentScreen <> intCurrentScreen Then
                            objForm.Dispose()
                            objForm.Close()

                        End If
                    End If

                    Waiting.BringToFront()

                    '
                    ' Get the Actuator Specs image, if it's selected
                    '
                    If GraphOption2.CheckState = CheckState.Checked Then

                        ' Increment the page counter
                        HowManyPages = HowManyPages + 1

                        ' Open the form
                        objForm = New pneumActuatorSpecs()
                        objForm.Show()
                        objForm.FormBorderStyle = Windows.Forms.FormBorderStyle.None
                        Application.DoEvents()
                        objForm.Refresh()
                        Application.DoEvents()
                        objForm.BringToFront()
                        imageName = "\PneumActuatorSpecs.bmp"
                        GetFormImage(objForm)

                        If validPrinter Then
                        End If

                        ' Close and dispose of the form
                        objForm.Close()
                        objForm.Dispose()

                        ' Handle an unlikely situation in which the form
                        ' did not properly close.
                        If PneumStruct.PR.CurrentScreen <> intCurrentScreen Then
                            objForm.Dispose()
                            objForm.Close()

                        End If
                    End If

                    Waiting.BringToFront()

                    '
                    ' Get the Move Info image, if it's selected
                    '
                    If MotionOption2.CheckState = CheckState.Checked Then

                        ' Increment the page counter
                        HowManyPages = HowManyPages + 1

                        ' Open the form
                        objForm = New PrintMotion()
                        objForm.Show()
                        objForm.FormBorderStyle = Windows.Forms.FormBorderStyle.None
                        Application.DoEvents()
                        objForm.Refresh()
                        Application.DoEvents()
                        objForm.BringToFront()
                        imageName = "\PrintMotion.bmp"
                        GetFormImage(objForm)

                        If validPrinter Then
                        End If

                        ' Close and dispose of the form
                        objForm.Close()
                        objForm.Dispose()

                        ' Handle an unlikely situation in which the form
                        ' did not properly close.
                        If PneumStruct.PR.CurrentScreen <> intCurrentScreen Then
                            objForm.Dispose()
                            objForm.Close()

                        End If
                    End If

                    Waiting.BringToFront()

                    '
                    ' Get the LoadInfo image, if it's selected
                    '
                    If LoadOption2.CheckState = CheckState.Checked Then

                        ' Increment the page counter
                        HowManyPages = HowManyPages + 1

                        ' Open the form
                        objForm = New PrintLoads()
                        objForm.Show()
                        objForm.FormBorderStyle = Windows.Forms.FormBorderStyle.None
                        Application.DoEvents()
                        objForm.Refresh()
                        Application.DoEvents()
                        objForm.BringToFront()
                        imageName = "\PrintLoads.bmp"
                        GetFormImage(objForm)

                        If validPrinter Then
                        End If

                        ' Close and dispose of the form
                        objForm.Close()
                        objForm.Dispose()

                        ' Handle an unlikely situation in which the form
                        ' did not properly close.
                        If PneumStruct.PR.CurrentScreen <> intCurrentScreen Then
                            objForm.Dispose()
                            objForm.Close()

                        End If
                    End If

                    Waiting.BringToFront()
                    Application.DoEvents()

                    '
                    ' If images were produced, create the final PDF output.
                    '
                    If objFilesList.Count > 0 Then

                        Application.DoEvents()

                        '
                        ' Create the document in which the images will be printed.
                        ' References to document and to created image files.
                        '
                        imageDocument = CreateFinalDocument()

                        '
                        ' Loop through the files list, inserting an image at the end of the document.
                        ' Important: This is done in reverse order.
                        '
                        Dim ptr As Integer = 1
                        ' The image goes in at the document's selection, and the list is walked
                        ' from last to first. With 3 files, ptr runs 1, 2, 3 and reads indices 2,
                        ' 1, 0.
                        For myIndex As Integer = 0 To objFilesList.Count - 1

                            OpenDocSave(imageDocument, objFilesList.Item(objFilesList.Count - ptr))
                            ptr = ptr + 1
                            Application.DoEvents()

                        Next

                        ' Then save as PDF Format. 
                        GeneratePDFDocument()

                        ' Reset the default printer, so that the user does not 
                        ' have CutePDF every time a printout is generated.
                        setNetworkProperty = CreateObject("WScript.Network")
                        ' currentPrinter is the name read from the form's printer settings at the
                        ' start of this handler. Whatever that was becomes the default again.
                        Call setNetworkProperty.SetDefaultPrinter(currentPrinter)

                        Application.DoEvents()


                    End If

                    Waiting.BringToFront()
                    Application.DoEvents()

                    '
                    ' Cleanup and close the printing screen
                    '
                    Me.Close()
                    Application.DoEvents()

                    '
                    ' Show the current screen (which is the destination)
                    '
                    If intCurrentScreen = 80 Then
                        ' These refer to the default form instances, not the captured copies,
                        ' which were already disposed. Only the screen values 80, 90, 100 and 110
                        ' get a page reactivated and given back its fixed border.
                        AllReport.Activate()
                        AllReport.FormBorderStyle = Windows.Forms.FormBorderStyle.FixedSingle

                    ElseIf intCurrentScreen = 90 Then
                        AllData.Activate()
                        AllData.FormBorderStyle = Windows.Forms.FormBorderStyle.FixedSingle

                    ElseIf intCurrentScreen = 100 Then
                        PrintMotion.Activate()
                        PrintMotion.FormBorderStyle = Windows.Forms.FormBorderStyle.FixedSingle

                    ElseIf intCurrentScreen = 110 Then
                        PrintLoads.Activate()
                        PrintLoads.FormBorderStyle = Windows.Forms.FormBorderStyle.FixedSingle

                    End If

                    PR.CurrentScreen = intCurrentScreen
                    PrintingIt = False

                    ' Update the menus
                    Call PnMDIForm.UpdateMenus()

                    If boolNextVisible Then
                        PnMDIForm.btnNext.Visible = True
                    Else
                        PnMDIForm.btnNext.Visible = False
                    End If

                    ' Cleanup and leave
                    Printer = Nothing
                    Application.DoEvents()
                    Waiting.Close()
                    Application.DoEvents()

                End With

            Catch ex1 As Exception
                PrintingIt = False
                report_error("PDFOptions.PDFIt_Click", "Exception", "Exception: " & ex1.ToString)

                ' Cleanup and leave
                objForm.Close()
                objForm.Dispose()
                GC.Collect()
                Printer = Nothing
                Me.Close()
                Application.DoEvents()
                Waiting.Close()
                Application.DoEvents()
                Exit Sub

            End Try

        Catch ex As Exception
            report_error("PDFOptions.PDFIt_Click", "Exception", "Exception: " & ex.ToString)
        End Try

    End Sub
#End Region

#Region "Image Saving"
    '===========================================================
    ' Captures the dialogbox image and saves it as a bitmap file.
    '===========================================================
    Private Sub GetFormImage(ByVal objForm As Form)
        ' Copies the form's window from the screen into formImage, then saves it through
        ' CreateDirSaveImage. Errors are reported and the page is skipped.
        Try

            Dim sourceGraphics As System.Drawing.Graphics = objForm.CreateGraphics()
            ' The bitmap takes its resolution from the form's graphics and its size from the whole
            ' window, including the frame.
            formImage = New Bitmap(objForm.Size.Width, objForm.Size.Height, sourceGraphics)
            Dim formGraphics As System.Drawing.Graphics = System.Drawing.Graphics.FromImage(formImage)
            Dim hdc As IntPtr = sourceGraphics.GetHdc()
            Dim formHdc As IntPtr = formGraphics.GetHdc()

            Dim borderWidthW As Integer = (objForm.Width - objForm.ClientRectangle.Width)
            Dim borderWidthH As Integer = (objForm.Height - objForm.ClientRectangle.Height)
            Dim borderX As Integer = borderWidthW \ 2
            Dim borderY As Integer = borderWidthH - borderX

            ' The client DC's origin sits inside the frame, so the copy starts at negative offsets
            ' to take in the border and title bar. For example, a 16 px width difference gives
            ' borderX = 8, and a 39 px height difference gives borderY = 39 - 8 = 31. With
            ' FormBorderStyle None, both differences are 0. &HCC0020 is SRCCOPY, a plain pixel
            ' copy.
            BitBlt(formHdc, 0, 0, objForm.ClientRectangle.Width + borderWidthW, objForm.ClientRectangle.Height + borderWidthH, hdc, 0 - borderX, 0 - borderY, &HCC0020)
            sourceGraphics.ReleaseHdc(hdc)
            formGraphics.ReleaseHdc(formHdc)

            CreateDirSaveImage()

        Catch ex As Exception
            report_error("PDFOptions.GetFormImage", "Exception", "Exception: " & ex.ToString)
        End Try

    End Sub

    '===========================================================
    ' Creates a directory and saves a bitmap file.
    '===========================================================
    Private Sub CreateDirSaveImage()

        ' Creates the report folder if needed, replaces any file of the same name, and records the
        ' saved path.
        Try
            Dim reportPath As String = AppPath & "\ApplicationReport"
            Dim fileName As String = imageName

            If Not System.IO.Directory.Exists(reportPath) Then
                System.IO.Directory.CreateDirectory(reportPath)
            End If

            ' Normal attributes clear a read-only flag that would make Delete fail on a bitmap
            ' left from an earlier run.
            If System.IO.File.Exists(reportPath & fileName) Then
                GC.Collect()
                System.IO.File.SetAttributes(reportPath & fileName, System.IO.FileAttributes.Normal)
                System.IO.File.Delete(reportPath & fileName)
            End If

            ' 
            ' Save the image as a bitmap file
            '
            formImage.Save(reportPath & fileName, ImageFormat.Bmp)

            '
            ' Add the name to our arraylist. This is accessed
            ' to build the document.
            '
            objFilesList.Add(reportPath & fileName)


        Catch ex As Exception
            report_error("PDFOptions.CreateDirSaveImage", "Exception", "Exception: " & ex.ToString)
        End Try
    End Sub
#End Region

#Region "Insert Images in Final Doc"
    '----------------------------------------------------------------------
    ' Creates a directory and document for inserting in the file images.
    ' This is later converted to PDF format.
    '----------------------------------------------------------------------
    Private Function CreateFinalDocument() As String
        '
        ' Add reference to: Microsoft Office 12.0 Object Library
        '
        Dim objNoValueP As Object = System.Reflection.Missing.Value
        Dim reportPath As String = AppPath & "\ApplicationReport"
        Dim fileName As String = "\ImageDoc.doc"

        If Not System.IO.Directory.Exists(reportPath) Then
            System.IO.Directory.CreateDirectory(reportPath)
        End If

        ' Any earlier ImageDoc.doc is removed before a new empty one is saved in its place. Normal
        ' attributes clear a read-only flag that would make Delete fail.
        If System.IO.File.Exists(reportPath & fileName) Then
            GC.Collect()
            System.IO.File.SetAttributes(reportPath & fileName, System.IO.FileAttributes.Normal)
            System.IO.File.Delete(reportPath & fileName)
        End If

        Try
            '
            ' Initialize the object.
            '
            Dim objNormal As Object
            Dim objNo As Object
            Dim objDocType As Object
            Dim objYes As Object
            Dim objNoValue As Object
            Dim objWordApplication As Word.ApplicationClass
            Dim objWordDocument As Word.Document
            Try


                '
                ' Instantiate the Word Application object and the Document object.
                '
                objWordApplication = New Word.ApplicationClass
                '
                ' These are work-around for the bug in Word object
                ' Does not hide the APP window
                '
                objWordApplication.Visible = False

                objNoValue = System.Reflection.Missing.Value
                objNormal = "normal.dot"
                objNo = False
                objDocType = 0
                objYes = False
                ' Arguments are Template, NewTemplate, DocumentType and Visible. This builds a
                ' blank, non-template, hidden document based on normal.dot.
                objWordDocument = objWordApplication.Documents.Add(objNormal, objNo, objDocType, objYes)

                '
                ' These are work-around for the bug in Word object
                ' Does not hide the APP window
                '
                objWordApplication.Visible = False


                objWordDocument.Activate()

                '
                ' Save the File as doc format. 
                ' You can save as txt, xml, rtf, htm. Based on the file extension given.
                '
                objWordDocument.SaveAs(reportPath & fileName, objNoValue, objNoValue, objNoValue, _
                objNoValue, objNoValue, objNoValue, objNoValue, objNoValue, objNoValue, objNoValue, _
                objNoValue, objNoValue, objNoValue, objNoValue, objNoValue)


                '
                ' Close the Word Object and Document
                '
                objWordDocument.Close(objNoValue, objNoValue, objNoValue)
                objWordApplication.Quit(objNoValue, objNoValue, objNoValue)

                System.Runtime.InteropServices.Marshal.ReleaseComObject(objWordDocument)
                objWordDocument = Nothing

                System.Runtime.InteropServices.Marshal.ReleaseComObject(objWordApplication)
                objWordApplication = Nothing
                GC.Collect()

                ' Returns the full path of the saved empty document. On failure the error is
                ' reported and String.Empty is returned instead.
                Return reportPath & fileName

            Catch ex1 As Exception

                report_error("PDFOptions.CreateFinalDocument", "Exception", "Exception: " & ex1.ToString)
                Return String.Empty
            End Try

        Finally

            ' Make extra sure that the memory stored is completely cleaned up
            GC.Collect()

        End Try


    End Function

    ''' <summary>
    ''' Opens the document, adds one image as an inline picture, saves, and deletes the image file.
    ''' </summary>
    Private Sub OpenDocSave(ByVal documentPath As String, ByVal imagePath As String)
        Try

            '
            ' Add it as the last page of our already existing document.
            ' Part 1: Open the document.
            '
            Dim objFalse As Object = False
            Dim objVisible As Object = False
            Dim objNoValueP As Object = System.Reflection.Missing.Value
            Dim objWordApplication As Word.ApplicationClass
            Dim objWordDocument As Word.Document


            ' A separate Word instance is started and quit for every image. Close, Quit and then
            ' ReleaseComObject must run in that order so the Word process can end before the next
            ' one starts.
            objWordApplication = New Word.ApplicationClass
            '
            ' These are work-around for the bug in Word object
            ' Does not hide the APP window
            '
            objWordApplication.Visible = False

            ' The third argument is ReadOnly = False so the document can be saved. The twelfth is
            ' Visible = False.
            objWordDocument = objWordApplication.Documents.Open(documentPath, objNoValueP, _
                                                objFalse, objNoValueP, objNoValueP, objNoValueP, objNoValueP, _
                                                objNoValueP, objNoValueP, objNoValueP, objNoValueP, _
                                                objVisible, objNoValueP, objNoValueP, objNoValueP, objNoValueP)

            objWordDocument.Activate()

            Dim objCollapseEnd As Object = Word.WdCollapseDirection.wdCollapseEnd

            ' Use a work-around. Move the content pointer to the end of the document 
            ' before attempting to add the graphic image. The load objects are 
            ' in a web of coordinates, and need to be repositioned to the bottom of the 
            ' document for readability  
            objWordApplication.ActiveDocument.Content.Collapse(objCollapseEnd)

            Try

                ' Insert the image in the word document
                objWordDocument.ActiveWindow.Selection.Range.InlineShapes.AddPicture(imagePath, objNoValueP, objNoValueP, objNoValueP)

                ' Save the document.
                objWordDocument.Save()

            Finally

                ' Delete the image file
                System.IO.File.Delete(imagePath)

                ' Close the document.
                objWordDocument.Close(objNoValueP, objNoValueP, objNoValueP)

                ' Close the word 
                objWordApplication.Quit(objNoValueP, objNoValueP, objNoValueP)


                System.Runtime.InteropServices.Marshal.ReleaseComObject(objWordDocument)
                objWordDocument = Nothing

                System.Runtime.InteropServices.Marshal.ReleaseComObject(objWordApplication)
                objWordApplication = Nothing
                System.GC.Collect()

            End Try

        Catch ex As Exception

            report_error("PDFOptions.OpenDocSave", "Exception", "Exception: " & ex.ToString)

        End Try

    End Sub

#End Region

#Region "Create PDF Document"
    '-----------------------------------------------------------------------
    ' Opens the document built from the captured images and prints it
    ' to the PDF printer.
    '-----------------------------------------------------------------------
    Private Sub GeneratePDFDocument()

        Try
            '
            ' Add reference to: Microsoft Office 12.0 Object Library
            ' 
            Dim objWordApplication As Word.ApplicationClass
            objWordApplication = New Word.ApplicationClass

            Try
                '
                ' Open the image document read-only and print it to PDF.
                '
                objWordApplication.Documents.Open(FileName:=imageDocument, _
                                                  ReadOnly:=True, _
                                                  AddToRecentFiles:=False, _
                                                  Format:=Word.WdOpenFormat.wdOpenFormatAuto)
                ' Setting Word's ActivePrinter also changes the Windows default printer, which is
                ' why the caller sets the default back with WScript.Network afterwards.
                objWordApplication.ActivePrinter = "CutePDF Writer"
                ' Background False makes PrintOut wait until the job is spooled, so the Quit below
                ' does not run while the document is still printing.
                objWordApplication.ActiveDocument.PrintOut(Background:=False, _
                                                             Range:=Word.WdPrintOutRange.wdPrintAllDocument, _
                                                             Item:=Word.WdPrintOutItem.wdPrintDocumentContent, _
                                                             Copies:=1, _
                                                             FileName:="CutePDF Writer")

            Catch ex As Exception

                Me.Cursor = System.Windows.Forms.Cursors.Default

                '
                ' Close the document.
                '
                objWordApplication.ActiveDocument.Close(False)
                objWordApplication.Quit(False)
                report_error("PDFOptions.GeneratePDFDocument", "Exception", "Exception: " & ex.ToString)

                Exit Sub

            End Try

            '
            ' Close the word 
            '
            objWordApplication.Quit()

            System.Runtime.InteropServices.Marshal.ReleaseComObject(objWordApplication)
            objWordApplication = Nothing

            ' Make extra sure that the memory stored is completely cleaned up
            System.GC.Collect()


        Catch ex2 As Exception

            report_error("PDFOptions.GeneratePDFDocument Part 2", "Exception", "Exception: " & ex2.ToString)

        End Try

    End Sub
#End Region

End Class
