Option Strict Off
Option Explicit On
Imports System.Collections.Generic

''' <summary>
''' Print (job 13) and Save Report to PDF (job 14). The print tests need the PDF printer as the
''' default printer (.ci/run sets it up; pages land in ~/PDF) and pdftotext.
''' </summary>
Public Class PrintTests

    ''' <summary>
    ''' Folder named PDF under the directory in the HOME environment variable, where the printed
    ''' pages are expected to land as files.
    ''' </summary>
    Shared ReadOnly Property PdfFolder As String
        Get
            Return IO.Path.Combine(Environment.GetEnvironmentVariable("HOME"), "PDF")
        End Get
    End Property

    ''' <summary>
    ''' Gives full paths, or an empty array while the folder does not exist yet, so a test can take
    ''' a snapshot before printing and later diff against it.
    ''' </summary>
    Shared Function PdfFiles() As String()
        If Not IO.Directory.Exists(PdfFolder) Then Return New String() {}
        Return IO.Directory.GetFiles(PdfFolder, "*.pdf")
    End Function

    ''' <summary>The PDF files that appear after before was taken, waiting (at most 60 s) until count have come and settled.</summary>
    Shared Function NewPdfs(ByVal before As String(), ByVal count As Integer) As List(Of String)
        Dim found As New List(Of String)
        ' The deadline only ends the polling; reaching it is not an error, and the caller checks
        ' how many files came back.
        Dim until = Now.AddSeconds(60)
        Do
            Threading.Thread.Sleep(500)
            ' Except compares path strings, so a file that existed before and is rewritten under
            ' the same name is not counted as new.
            found = PdfFiles().Except(before).ToList()
        Loop While found.Count < count AndAlso Now < until
        ' This extra 2 s lets late copies arrive and lets files still being written settle. The
        ' folder is then listed again, so the result can hold more than count files.
        Threading.Thread.Sleep(2000)
        Return PdfFiles().Except(before).ToList()
    End Function

    Shared Function PdfText(ByVal file As String) As String
        ' The "-" output argument makes pdftotext write the extracted text to standard output
        ' instead of to a .txt file beside the PDF.
        Dim p = Diagnostics.Process.Start(New Diagnostics.ProcessStartInfo("pdftotext", """" & file & """ -") With {.UseShellExecute = False, .RedirectStandardOutput = True})
        ' Standard output is read to the end before WaitForExit, so the child cannot block on a
        ' full pipe while this side waits for it to exit.
        Dim text = p.StandardOutput.ReadToEnd()
        p.WaitForExit()
        Return text
    End Function

    ''' <summary>Toolbar Print; in PnPrintOptions the copies typed and the given boxes ticked (the others not), then Print.</summary>
    Shared Function Print(ByVal copies As String, ByVal ParamArray ticked As String()) As List(Of String)
        ' Wizard.Run clicks the toolbar Print and hands each dialog that opens to the lambda;
        ' whatever list it returns is passed back unchanged.
        Return Wizard.Run(Sub() Wizard.Main.btnPrint.PerformClick(),
                          Sub(f)
                              ' DirectCast throws if any other form opens here, so a changed
                              ' dialog flow fails the test at this line.
                              Dim o = DirectCast(f, PneumSize.PnPrintOptions)
                              o.HowMany.Text = copies
                              For Each box In {o.ReportOption, o.BreakDownOption, o.GraphOption, o.MotionProfile, o.LoadProfile}
                                  ' A box is clicked only when its state differs from whether its
                                  ' Name is in ticked, so afterwards exactly the named boxes are
                                  ' checked. Names that match none of the five boxes are ignored.
                                  If box.Checked <> ticked.Contains(box.Name) Then Wizard.Click(box)
                              Next
                              o.PrintIt.PerformClick()
                          End Sub)
    End Function

    ''' <summary>The text of log.txt written since the given length.</summary>
    Shared Function LogSince(ByVal length As Long) As String
        ' The path is relative, so log.txt is read from the current directory; a missing file
        ' counts as nothing logged.
        If Not IO.File.Exists("log.txt") Then Return ""
        Dim text = IO.File.ReadAllText("log.txt")
        ' With length 120 and a 150-character file, the last 30 characters come back; a file that
        ' has not grown past length gives "".
        Return If(text.Length > length, text.Substring(CInt(length)), "")
    End Function

    Shared Function LogLength() As Long
        ' The length is counted in characters of the decoded text, the same unit LogSince uses for
        ' its Substring offset.
        Return If(IO.File.Exists("log.txt"), IO.File.ReadAllText("log.txt").Length, 0)
    End Function

    <Fact>
    Sub PrintPutsTheChosenPageOnTheDefaultPrinter()
        Wizard.ToReport()
        ' Only PDFs that appear after this snapshot count, so earlier files in the folder do not
        ' disturb the check.
        Dim before = PdfFiles()
        Print("1", "ReportOption")
        Dim printed = NewPdfs(before, 1)
        Assert.Single(printed)
        Dim text = PdfText(printed(0))
        Assert.Contains("LS06 SK20.000", text)
        Assert.Contains("Stroke, per inch", text)
        ' Each run deletes its own output, so the folder does not grow from test to test.
        IO.File.Delete(printed(0))

        before = PdfFiles()
        Print("2", "ReportOption")
        ' Two copies must produce two separate PDF files, and each one is checked for the same
        ' code.
        printed = NewPdfs(before, 2)
        Assert.Equal(2, printed.Count)
        Assert.All(printed, Sub(p) Assert.Contains("LS06 SK20.000", PdfText(p)))
        printed.ForEach(AddressOf IO.File.Delete)
    End Sub

    <Fact>
    Sub SaveReportToPdfRunsToItsEndLeavingNoWindowAndLogsWhatTheHostLacks()
        Wizard.ToReport()
        ' Forms already open are recorded, so the assertion below can require that the save leaves
        ' no new window behind.
        Dim formsBefore = Application.OpenForms.Cast(Of Form).ToList()
        Dim logBefore = LogLength()
        ' The screen before saving is kept so the test can check that the save returns to it.
        Dim screen = PneumSize.PR.CurrentScreen
        Wizard.Main.mnuPDF.PerformClick()
        Application.DoEvents()
        Wizard.Forms.PDFOptions.PDFIt.PerformClick()
        Application.DoEvents()

        Assert.Empty(Application.OpenForms.Cast(Of Form).Except(formsBefore))
        Assert.False(PneumSize.PrintingIt)
        Assert.Equal(5, PneumSize.HowManyPages)
        Assert.Equal(screen, PneumSize.PR.CurrentScreen)
        Dim logged = LogSince(logBefore)
        ' Per the assertions, generation is expected to log an entry that mentions a Com object,
        ' while the click handler itself logs nothing.
        Assert.DoesNotContain("[PDFOptions.PDFIt_Click]", logged)
        Assert.Contains("[PDFOptions.GeneratePDFDocument", logged)
        Assert.Contains("Com object", logged)
    End Sub

    <Fact>
    Sub TheTickedOptionsPickThePagesAndNoCopiesPrintNothing()
        Wizard.ToReport()
        Dim before = PdfFiles()
        Print("1", "BreakDownOption", "LoadProfile")
        ' Pages holds one flag per page in checkbox order, so ticking BreakDownOption and
        ' LoadProfile sets only the second and fifth.
        Assert.Equal({False, True, False, False, True}, PneumSize.Pages.Take(5).ToArray())
        Dim printed = NewPdfs(before, 2)
        Assert.Equal(2, printed.Count)
        printed.ForEach(AddressOf IO.File.Delete)
        Assert.False(PneumSize.PrintingIt)
        Assert.Equal(8, PneumSize.WhereAt)

        before = PdfFiles()
        ' An empty copies box must clear every page flag even with three boxes ticked. NewPdfs
        ' with count 0 then waits about 2.5 s and must find nothing.
        Print("", "ReportOption", "BreakDownOption", "GraphOption")
        Assert.DoesNotContain(True, PneumSize.Pages)
        Assert.Empty(NewPdfs(before, 0))
        Assert.Equal(9, PneumSize.WhereAt)
    End Sub

    <Fact>
    Sub SaveReportToPdfWithNoPageTickedMakesNoDocument()
        Wizard.ToReport()
        Dim logBefore = LogLength()
        Wizard.Main.mnuPDF.PerformClick()
        Application.DoEvents()
        Dim o = Wizard.Forms.PDFOptions
        ' Only boxes that are checked get clicked, which leaves all five page boxes unticked.
        For Each box In {o.ReportOption2, o.DataOption2, o.GraphOption2, o.MotionOption2, o.LoadOption2}
            If box.Checked Then Wizard.Click(box)
        Next
        o.PDFIt.PerformClick()
        Application.DoEvents()

        Assert.Equal(0, PneumSize.HowManyPages)
        Assert.False(PneumSize.PrintingIt)
        Assert.False(o.Visible)
        ' No entry from the PDF options form may appear, so an empty selection must end before any
        ' generation code runs.
        Assert.DoesNotContain("[PDFOptions.", LogSince(logBefore))
    End Sub
End Class
