Imports Xunit

Public Class CreatePrintTest

    <Fact>
    Public Sub FillsTheReportFromTheBillStoreAndCustomerRows()
        Dim Report = BillPrintRun.Print()

        Assert.Equal("Green Agro" & vbCrLf & "Fertiliser Licence Holder" & vbCrLf & "CASH BILL/INVOICE", Report.cellTitle.Text)
        Assert.Equal("Green Agro", Report.lblStoreName.Text)
        Assert.StartsWith("12 Market Road," & vbCrLf & "Ward 4," & vbCrLf & "Salem - 636001." & vbCrLf, Report.lblStoreDetails.Text)
        Assert.Equal("Ravi Kumar", Report.lblCustomerName.Text)
        Assert.Equal("A15", Report.lblBillNo.Text)
        Assert.Equal("1275.80", Report.cellTotal.Text)
    End Sub

End Class
