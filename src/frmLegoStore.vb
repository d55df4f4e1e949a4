Imports System.Drawing.Printing                                                                                                                     '< imports the printer library to allow us to print from the application
Public Class frmLegoStore                                                                                                                           '< name space required by the exam, then the main class named the same as the form name
    ''' <summary>
    ''' Val reads the leading number and stops at the first character it cannot parse, so blank or
    ''' non-numeric boxes count as 0 and "2x" counts as 2. Val always takes a period as the decimal
    ''' point, whatever the culture. The Enter key also runs this handler, because the form's
    ''' AcceptButton is btnCalculate.
    ''' </summary>
    Private Sub btnCalculate_Click(sender As Object, e As EventArgs) Handles btnCalculate.Click                                                     '<triggers the sub procedure when the user clicks on the calculate button
        'Declare variables
        Dim Tax As Double                                                                                                                           '<variable holds tax rate to be applied
        Dim Deloren As Double                                                                                                                       '<variable holds price of the Deloren set
        Dim MiniCooper As Double                                                                                                                    '<variable holds price of the Mini Cooper set
        Dim Restaurant As Double                                                                                                                    '<variable holds price of the Restaurant set
        Dim UnitedNations As Double                                                                                                                 '<variable holds price of the United Nations set
        Dim Workshop As Double                                                                                                                      '<variable holds price of the Workshop set
        Dim SubTotal As Double                                                                                                                      '<variable holds the subtotal calculation to be displayed
        Dim TaxTotal As Double                                                                                                                      '<variable holds the sales tax calculate to be displayed
        Dim TotalCost As Double                                                                                                                     '<variable holds the total calculation to be displayed
        'Initialization
        Tax = 0.06                                                                                                                                  '<initialize tax rate
        ' These prices are separate from the price labels set in the designer ("$34.99" and so
        ' on), so change both together.
        Deloren = 34.99                                                                                                                             '<initialize deloren set price
        MiniCooper = 99.99                                                                                                                          '<initialize mini cooper set price
        Restaurant = 159.99                                                                                                                         '<initialize restaurant set price
        UnitedNations = 49.99                                                                                                                       '<initialize United Nations set price
        Workshop = 69.99                                                                                                                            '<initialize workshop set price

        'Do the calculations
        SubTotal = (Val(txtDeloren.Text) * Deloren) + (Val(txtMiniCooper.Text) * MiniCooper) + (Val(txtRestaurant.Text) * Restaurant) +
            (Val(txtUnitedNations.Text) * UnitedNations) + (Val(txtWorkshop.Text) * Workshop)                                                       '<the subtotal is computed with the val function which handles text boxes well. each text box has a corresponding quantity, per set, that is multiplied by the appropriate price of the set and all are added together. 
        ' Tax is taken on the unrounded subtotal, for example 2 DeLorean sets give 69.98 * 0.06 =
        ' 4.1988.
        TaxTotal = SubTotal * Tax                                                                                                                   '<sales tax is computed with the tax being multiplied by the sub total
        ' The total adds the unrounded tax, so 69.98 + 4.1988 = 74.1788, and only the display
        ' below rounds it.
        TotalCost = SubTotal + TaxTotal                                                                                                             '<total cost is computed by adding the subtotal and the tax total
        ' Each figure is rounded on its own, giving $69.98, $4.20 and $74.18 in the example.
        ' FormatCurrency takes its symbol from the current culture, while Clear writes a literal
        ' "$0.00".
        lblDisplaySubtotal.Text = FormatCurrency(SubTotal, 2)                                                                                       '<displays calculated subtotal to form label as currency with 2 decimal places
        lblDisplaySalesTax.Text = FormatCurrency(TaxTotal, 2)                                                                                       '<displays calculated sales tax to form label as currency with 2 decimal places
        lblDisplayTotalCost.Text = FormatCurrency(TotalCost, 2)                                                                                     '<displays calculated total cost to form label as currency with 2 decimal places

    End Sub

    Private Sub btnClear_Click(sender As Object, e As EventArgs) Handles btnClear.Click                                                             '<triggers the sub procedure when the user clicks the clear button (the clear button sets all the text to blank. 
        ' This restores the "$0.00" text the designer gives these labels at startup.
        lblDisplayTotalCost.Text = "$0.00"
        lblDisplaySalesTax.Text = "$0.00"
        lblDisplaySubtotal.Text = "$0.00"
        txtDeloren.Text = ""
        txtMiniCooper.Text = ""
        txtRestaurant.Text = ""
        txtUnitedNations.Text = ""
        txtWorkshop.Text = ""
    End Sub

    Private Sub btnExit_Click(sender As Object, e As EventArgs) Handles btnExit.Click                                                              '<triggers when the user clicks the exit button, this quits the application (when compiled)
        Me.Close()
    End Sub

    Private Sub btnPrint_Click(sender As Object, e As EventArgs) Handles btnPrint.Click                                                             '<sends the print document to the printer when the user clicks the print button
        ' Print uses the document's PrinterSettings, which is the default printer unless changed,
        ' and it raises PrintPage to draw each page.
        PrintDocument1.Print()
    End Sub

    Private Sub PrintDocument1_PrintPage(sender As Object, e As PrintPageEventArgs) Handles PrintDocument1.PrintPage                                '<draws the receipt on the page: the store's name, each set with its quantity and price, then the totals as the form shows them
        'Declare variables
        Dim SetNames() As Label = {lblDelorean, lblMiniCooper, lblRestaurant, lblUnitedNations, lblWorkshop}                                        '<labels that hold the name of each set
        Dim Quantities() As TextBox = {txtDeloren, txtMiniCooper, txtRestaurant, txtUnitedNations, txtWorkshop}                                     '<text boxes that hold the quantity of each set, in the same order
        Dim Prices() As Label = {lblDeloreanPrice, lblMiniCooperPrice, lblRestaurantPrice, lblUnitedNationsPrice, lblWorkshopPrice}                 '<labels that hold the price of each set, in the same order
        Dim TotalNames() As Label = {lblSubtotal, lblSalesTax, lblTotalCost}                                                                        '<labels that name each total
        Dim Totals() As Label = {lblDisplaySubtotal, lblDisplaySalesTax, lblDisplayTotalCost}                                                       '<labels that show each total, in the same order
        Dim X As Single = e.MarginBounds.Left                                                                                                       '<left edge of the receipt
        Dim Y As Single = e.MarginBounds.Top                                                                                                        '<top of the next line to be drawn
        Dim LineHeight As Single = Me.Font.GetHeight(e.Graphics) * 1.5F                                                                             '<distance between two lines of the receipt

        'Draw the receipt
        e.Graphics.DrawString(lblHeader.Text, lblHeader.Font, Brushes.Black, X, Y)                                                                  '<the store's name, in the header's font
        Y += lblHeader.Font.GetHeight(e.Graphics) * 2
        e.Graphics.DrawString(lblDeloreanQty.Text, Me.Font, Brushes.Black, X + 250, Y)                                                              '<heading of the quantity column
        Y += LineHeight
        For i As Integer = 0 To SetNames.Length - 1                                                                                                 '<one line for each set: its name, quantity and price
            e.Graphics.DrawString(SetNames(i).Text, Me.Font, Brushes.Black, X, Y)
            e.Graphics.DrawString(Quantities(i).Text, Me.Font, Brushes.Black, X + 250, Y)
            e.Graphics.DrawString(Prices(i).Text, Me.Font, Brushes.Black, X + 400, Y)
            Y += LineHeight
        Next
        Y += LineHeight
        For i As Integer = 0 To TotalNames.Length - 1                                                                                               '<one line for each total: its name and the figure the form shows
            e.Graphics.DrawString(TotalNames(i).Text, Me.Font, Brushes.Black, X, Y)
            e.Graphics.DrawString(Totals(i).Text, Me.Font, Brushes.Black, X + 400, Y)
            Y += LineHeight
        Next
        e.HasMorePages = False                                                                                                                      '<the receipt fits on one page
    End Sub
End Class 'class ends
