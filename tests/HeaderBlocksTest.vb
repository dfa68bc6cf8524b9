Imports Xunit

''' <summary>
''' The title, store and customer blocks at the top of the bill.
''' </summary>
Public Class HeaderBlocksTest

    <Fact>
    Public Sub TitleFallsBackToTheClientNameLeavesOutBlankMessagesAndNamesTheType()
        Dim Report = BillPrintRun.Print("UPDATE Store SET StoreBrandName = '';
            UPDATE OptionParameter SET ParameterValue = CASE ParameterKey WHEN 'BillHeaderMessage1' THEN '' ELSE 'Since 1990' END
            WHERE ParameterKey IN ('BillHeaderMessage1', 'BillHeaderMessage2');", Type:="Invoice")

        Assert.Equal("Test Client" & vbCrLf & "Since 1990" & vbCrLf & "Retail Invoice", Report.cellTitle.Text)
        Assert.Equal("Test Client", Report.lblStoreName.Text)
    End Sub

    <Fact>
    Public Sub StoreBlockHoldsOnlyTheAddressPartsPhonesAndNumbersThatAreThere()
        Assert.Equal("12 Market Road," & vbCrLf & "Ward 4," & vbCrLf & "Salem - 636001." & vbCrLf &
                     "PH NO   : 9876500001 / 0427-2210001" & vbCrLf & "Email     : salem@greenagro.test" & vbCrLf &
                     "TIN NO : TIN777" & vbCrLf & "LIC NO  : LIC-77" & vbCrLf, BillPrintRun.Print().lblStoreDetails.Text)

        Dim CityAndMobile = BillPrintRun.Print("UPDATE Store SET Address1 = '', Address2 = '', Pincode = '', LandLine = '', Email = '',
            TINNumber = NULL, DLNumber = '  ';")
        Assert.Equal("Salem" & vbCrLf & "PH NO : 9876500001" & vbCrLf, CityAndMobile.lblStoreDetails.Text)

        Dim PincodeAndLandLine = BillPrintRun.Print("UPDATE Store SET Address1 = '', Address2 = '', CityName = '', Mobile = '', Email = '',
            TINNumber = ' ', DLNumber = NULL;")
        Assert.Equal("636001." & vbCrLf & "PH NO : 0427-2210001" & vbCrLf, PincodeAndLandLine.lblStoreDetails.Text)
    End Sub

    <Fact>
    Public Sub CustomerBlockAndSalesmanPrintOnlyWhenTheBillHasACustomer()
        Dim Report = BillPrintRun.Print()
        Assert.Equal("Door 5," & vbCrLf & "North Street," & vbCrLf & "Attur - 636102." & vbCrLf, Report.lblCustomerDetail1.Text)
        Assert.Equal("Dealer/Farmer Mobile     : 9876511111" & vbCrLf & "Sales Man                     : Mani" & vbCrLf &
                     "Dealer/Farmer EMail       : ravi@farm.test" & vbCrLf & "LIC NO                            : DL-42" & vbCrLf,
                     Report.lblCustomerDetail2.Text)

        Dim WalkIn = BillPrintRun.Print("UPDATE BillHeader SET CustomerCode = 0;")
        Assert.Null(WalkIn.lblCustomerName.Text)
        Assert.Equal("", WalkIn.lblCustomerDetail1.Text)
        Assert.Equal("", WalkIn.lblCustomerDetail2.Text)
    End Sub

End Class
