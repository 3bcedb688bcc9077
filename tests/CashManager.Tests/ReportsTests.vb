''' <summary>
''' Exercises two report outputs end to end: exporting the customers report to a PDF file, and
''' sending a receipt report to a printer queue. Both tests check results outside the program by
''' running command-line tools through RunTool. The PDF text is read with pdftotext, and a printed
''' page is rendered with pdftoppm. For printing, the folder named by PrintedDir is watched for a
''' new job file. The customers test logs in as admin first, because the report's PRINT_BY parameter
''' takes that user's name.
''' </summary>
<Collection("App")>
Public Class ReportsTests
    ''' <summary>Where the stand-in printer (cups-pdf, set up by .ci/cups.sh) writes its jobs.</summary>
    Private Shared ReadOnly PrintedDir As String = If(Environment.GetEnvironmentVariable("CUPS_PDF_OUT"), "/var/spool/cups-pdf/out")

    ''' <summary>
    ''' Starts the tool without a shell so its standard output can be captured. All output is read
    ''' before waiting, so a full pipe cannot stall the child. The text is returned; the exit code
    ''' is not checked.
    ''' </summary>
    Private Shared Function RunTool(file As String, args As String) As String
        Dim p = Process.Start(New ProcessStartInfo(file, args) With {.UseShellExecute = False, .RedirectStandardOutput = True})
        Dim output = p.StandardOutput.ReadToEnd()
        p.WaitForExit()
        Return output
    End Function

    <Fact>
    Public Sub CustomersReportExportedToPdfHoldsTheCustomerRows()
        Dim user = Ui.LogInAsAdmin()
        ' Ticks modulo a million gives a suffix of up to six digits, so each run's customer name
        ' is very likely new and the PDF check finds this run's row.
        Dim name = "Report Customer " & DateTime.Now.Ticks Mod 1000000
        Dim vm As New CustomerViewModel()
        Assert.True(vm.AddNewCustomer(New CustomerModel With {.CustomerName = name, .CustomerPhoneNumber = "01012345678", .isActive = True}).IsSuccess)
        Dim pdf = Path.Combine(Path.GetTempPath(), ReportConstants.GeneratePdfFileName("customers"))

        Dim exported As Boolean
        ' The export runs on the UI thread through Ui.Run and takes the full list from
        ' LoadCustomers, so the new row is there only because AddNewCustomer succeeded above.
        Ui.Run(Sub() exported = New frmReportViewer().ExportToPDF(ReportConstants.GetReportPath(ReportConstants.RPT_CUSTOMERS), pdf, vm.LoadCustomers(),
                   ReportConstants.DataSetNameCustomer, New Dictionary(Of String, String) From {{"PRINT_BY", user.UserName}}))

        Assert.True(exported)
        ' The trailing "-" makes pdftotext write the text to standard output, which RunTool
        ' returns; the path is quoted in case the temp folder holds spaces.
        Dim text = RunTool("pdftotext", """" & pdf & """ -")
        Assert.Contains("تقرير العملاء", text)
        Assert.Contains(name, text)
        Assert.Contains("01012345678", text)
        Assert.Contains(user.UserName, text)
    End Sub

    <Fact>
    Public Sub DirectPrinterPrintsTheReceiptToThePrinter()
        ' The setting is written before Print reads it back, so the job goes to the queue named
        ' PDF, whose output lands in PrintedDir.
        Global.CashManager.My.MySettings.Default.PrinterReceiptName = "PDF"
        Dim report As New LocalReport With {.ReportPath = ReportConstants.GetReportPath(ReportConstants.RPT_TRANSACTIONS_SINGL)}
        ' Each of the eleven parameters gets its own name plus " 1" as its value, for example
        ' amount gets "amount 1", so none is left empty.
        report.SetParameters({"logo_path", "amount", "print_by", "transaction_number", "system_name", "customer_name", "customer_phone",
                              "account_from", "account_to", "footer_message", "system_phone"}.Select(Function(n) New ReportParameter(n, n & " 1")).ToList())
        ' Files already in the folder are recorded so the loop below picks out only the job this
        ' print produces.
        Dim before = Directory.GetFiles(PrintedDir, "*.pdf")

        Dim printer As New DirectPrinter()
        printer.Export(report)
        printer.Print(Global.CashManager.My.MySettings.Default.PrinterReceiptName)

        Dim printed As String = Nothing
        ' Polls up to 100 times at 200 ms, about 20 seconds. A new PDF counts only once its length
        ' is above zero.
        For i = 1 To 100
            printed = Directory.GetFiles(PrintedDir, "*.pdf").Except(before).FirstOrDefault()
            If printed IsNot Nothing AndAlso New FileInfo(printed).Length > 0 Then Exit For
            Threading.Thread.Sleep(200)
        Next
        Assert.NotNull(printed)
        ' An extra half second lets the file be completed after its first bytes appear.
        Threading.Thread.Sleep(500)
        ' The printed page is a picture: a grey rendering of it (PGM: three header lines, then a byte a pixel) has dark pixels.
        Dim image = Path.Combine(Path.GetTempPath(), "printed-receipt")
        ' With -singlefile, pdftoppm writes one greyscale file at 30 dpi, image & ".pgm", which
        ' the next line reads.
        RunTool("pdftoppm", "-r 30 -gray -singlefile """ & printed & """ """ & image & """")
        Dim pixels = File.ReadAllBytes(image & ".pgm")
        Dim start = 0
        ' Each pass moves start just past the next line feed (byte 10), so after three passes it
        ' points at the first pixel byte.
        For line = 1 To 3
            start = Array.IndexOf(pixels, CByte(10), start) + 1
        Next
        ' A grey value below 100 is dark; a blank page renders near white and has none.
        Assert.Contains(pixels.Skip(start), Function(b) b < 100)
    End Sub
End Class
