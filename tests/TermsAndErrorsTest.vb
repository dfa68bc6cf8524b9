Imports Xunit

''' <summary>
''' The terms file that the bill prints, and the errors that CreatePrint raises.
''' </summary>
Public Class TermsAndErrorsTest

    <Fact>
    Public Sub TheStoresOwnTermsWinOverTermsRtfAndWithNeitherTheDesignerTextStays()
        ' The default run prints store 7's own terms, two lines joined by CR LF.
        Assert.Equal("Store 7 terms" & vbCrLf & "Goods are not returnable", BillPrintRun.Print().lblterms.Text)
        ' Both bill tables must move to store 8 together; store 8 has no terms of its own, so the
        ' common terms are printed.
        Assert.Equal("Common terms", BillPrintRun.Print("UPDATE BillHeader SET StoreCode = 8; UPDATE BillDetail SET StoreCode = 8;", StoreCode:=8).lblterms.Text)
        ' With a different client name, the label keeps its designer text.
        Assert.Equal("lblterms", BillPrintRun.Print("UPDATE Setup SET ClientName = 'Other Client';").lblterms.Text)
    End Sub

    <Fact>
    Public Sub AnUnknownBillOrStoreNamesTheStepReachedAndTheProcedureWithItsAnswer()
        ' Bill 99 fails at step 2.1, naming the header procedure.
        Dim UnknownBill = Assert.Throws(Of ApplicationException)(Function() BillPrintRun.Print(Number:=99))
        Assert.Equal("Error At : 2.1     Error : No record found - ssp_BillCopyHeader4Print", UnknownBill.Message)

        Dim UnknownStore = Assert.Throws(Of ApplicationException)(
            Function() BillPrintRun.Print("UPDATE BillHeader SET StoreCode = 9; UPDATE BillDetail SET StoreCode = 9;", StoreCode:=9))
        ' Unknown store 9 fails later, at step 3, naming the store-details procedure.
        Assert.Equal("Error At : 3     Error : No record found - ssp_GetStoreDetails4PrintOut", UnknownStore.Message)
    End Sub

End Class
