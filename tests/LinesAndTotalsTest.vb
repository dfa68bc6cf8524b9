Imports System.IO
Imports System.Text.RegularExpressions
Imports Xunit

''' <summary>
''' The product lines, the totals block and the footers.
''' </summary>
Public Class LinesAndTotalsTest

    <Fact>
    Public Sub PrintsOneLinePerProductWithItsTwoDiscountsAdded()
        Dim Output = Path.Combine(BillPrintRun.Site, "bill.txt")
        BillPrintRun.Print().ExportToText(Output)

        Assert.Equal({"1 | Paddy Seeds 5kg | AGS | B11 | 12/27 | 2 | 450 | 7.50 | 900", "2 | Neem Oil 1L | NOC | N7 | 06/27 | 1 | 400 | 10.00 | 400"},
                     File.ReadAllLines(Output).Where(Function(Line) Regex.IsMatch(Line, "^\d+ \| ")))
    End Sub

    <Fact>
    Public Sub TotalsPaymentsAndFootersComeFromTheBillRowsAndOptions()
        Dim Report = BillPrintRun.Print()

        Assert.Equal("VAT 5%", Report.lbltaxdec.Text.TrimEnd())
        Assert.Equal("59.52", Report.CellTaxamount.Text)
        Assert.Equal("1190.50", Report.CellTaxableAmt.Text)
        Assert.Equal("1300.00", Report.cellSaleValue.Text)
        Assert.Equal("50.00", Report.cellOverAllDiscount.Text)
        Assert.Equal("25.00", Report.cellOtherCharges.Text)
        Assert.Equal("0.30", Report.cellROD.Text)
        Assert.Equal("Amount In Words : One Thousand Two Hundred Seventy Five Rupees and Eighty Paise Only", Report.lblAmtWrds.Text)
        Assert.Equal("Cash : 1000.00" & vbCrLf & "Card : 275.80", Report.lblPaymentDetails.Text)
        Assert.Equal("Thank you" & vbCrLf & "Goods once sold will not be taken back" & vbCrLf, Report.lblFooterMessage.Text)
        Assert.Equal("For Green Agro", Report.lblFooter2.Text)

        Dim UnnamedTax = BillPrintRun.Print("INSERT INTO BillTax VALUES (7, '2026-03-04', 'A', 15, NULL, 'LST', 5);")
        Assert.Equal("", UnnamedTax.lbltaxdec.Text.TrimEnd())
    End Sub

End Class
