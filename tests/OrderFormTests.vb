Imports System.IO
Imports System.Threading

''' <summary>
''' Drives the order form in this process, shown on the display that DISPLAY names, through its
''' own buttons: PerformClick does nothing on a form that is not shown.
''' </summary>
<TestFixture>
Public Class OrderFormTests
    ''' <summary>
    ''' Created anew before each test and disposed after it, so no test sees entries or totals that
    ''' another test left behind.
    ''' </summary>
    Private Form As WindowsApplication1.frmLegoStore

    <SetUp>
    Public Sub ShowForm()
        Form = New WindowsApplication1.frmLegoStore()
        Form.Show()
    End Sub

    <TearDown>
    Public Sub CloseForm()
        Form.Dispose()
        ' DoEvents lets the messages that disposal queued run before the next SetUp creates a
        ' fresh form.
        Application.DoEvents()
    End Sub

    Private Function Field(name As String) As Control
        ' Looks the control up by its Name among the form's direct children; a name that is not
        ' found gives Nothing, and Click then fails on it.
        Return Form.Controls(name)
    End Function

    Private Sub Click(name As String)
        CType(Field(name), Button).PerformClick()
        ' Pumps the queued messages so the click's changes to boxes and labels are done before the
        ' test reads them.
        Application.DoEvents()
    End Sub

    ''' <summary>2 DeLorean and 1 Mini Cooper, with "2x" read as 2 and blank boxes as 0.</summary>
    Private Sub OrderAndCalculate()
        Field("txtDeloren").Text = "2x"
        Field("txtMiniCooper").Text = "1"
        Click("btnCalculate")
    End Sub

    <Test>
    Public Sub Calculate_ShowsSubTotalTaxAndTotalAsCurrency()
        OrderAndCalculate()
        ' 2 × $34.99 + 1 × $99.99 = $169.97, and the tax of $10.20 brings the total to $180.17.
        Assert.AreEqual("$169.97", Field("lblDisplaySubtotal").Text)
        Assert.AreEqual("$10.20", Field("lblDisplaySalesTax").Text)
        Assert.AreEqual("$180.17", Field("lblDisplayTotalCost").Text)
    End Sub

    <Test>
    Public Sub Clear_EmptiesTheBoxesAndResetsTheTotals()
        OrderAndCalculate()
        Click("btnClear")
        For Each Box As String In {"txtDeloren", "txtMiniCooper", "txtRestaurant", "txtUnitedNations", "txtWorkshop"}
            Assert.IsEmpty(Field(Box).Text, Box)
        Next
        For Each Total As String In {"lblDisplaySubtotal", "lblDisplaySalesTax", "lblDisplayTotalCost"}
            Assert.AreEqual("$0.00", Field(Total).Text, Total)
        Next
    End Sub

    ''' <summary>Needs the default printer to be the cups-pdf stand-in, which writes each job to ~/PDF.</summary>
    <Test>
    Public Sub PrintReceipt_PrintsTheSetsAndTotals()
        Dim Folder As String = Path.Combine(Environment.GetFolderPath(Environment.SpecialFolder.UserProfile), "PDF")
        Dim Before As New List(Of String)
        If Directory.Exists(Folder) Then Before.AddRange(Directory.GetFiles(Folder, "*.pdf"))
        OrderAndCalculate()
        Click("btnPrint")

        Dim Receipt As String = ""
        For attempt As Integer = 1 To 120
            If Directory.Exists(Folder) Then
                ' Only PDFs that were absent before the click count, so older receipts left in the
                ' folder cannot pass the test.
                For Each Pdf As String In Directory.GetFiles(Folder, "*.pdf").Except(Before)
                    ' With -layout, pdftotext keeps each printed row's columns on one line, and
                    ' "-" sends the text to standard output.
                    Dim ToText As Process = Process.Start(New ProcessStartInfo("pdftotext", "-layout """ & Pdf & """ -") With {.UseShellExecute = False, .RedirectStandardOutput = True, .RedirectStandardError = True})
                    ' The output is read before WaitForExit, so a full pipe cannot stall the child
                    ' process.
                    Receipt = ToText.StandardOutput.ReadToEnd()
                    ToText.WaitForExit()
                Next
            End If
            If Receipt.Contains("Total Cost") Then Exit For
            Thread.Sleep(500)
        Next

        StringAssert.IsMatch("The LEGO Store", Receipt)
        ' " +" matches the run of spaces that layout puts between columns; "$" and "." are escaped
        ' to match literally.
        StringAssert.IsMatch("21103 DeLorean +2x +\$34\.99", Receipt)
        StringAssert.IsMatch("10242 Mini Cooper +1 +\$99\.99", Receipt)
        StringAssert.IsMatch("10245 Workshop +\$69\.99", Receipt)
        StringAssert.IsMatch("Sub Total +\$169\.97", Receipt)
        StringAssert.IsMatch("Sales Tax +\$10\.20", Receipt)
        StringAssert.IsMatch("Total Cost +\$180\.17", Receipt)
    End Sub
End Class
