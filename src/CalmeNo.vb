' Builds a printable bill for one stored transaction. CreatePrint reads the store code, series,
' number and date set on the properties. It fetches the bill header and detail XML through
' BillPrintHelper, then store and customer details through stored procedures, and fills the labels
' and cells of an RWBill4CalmeNo report. Product rows are loaded into a DataSet and bound to the
' report's detail cells, while totals, tax text, payment lines and footer come from header
' attributes, option lookups and further procedures. One connection from Helper.GetConnection is
' shared by all these calls and closed at the end, and any failure is rethrown tagged with the
' stage it reached.
Imports System.Xml
Imports System.Text
Imports System.Web
Imports System.IO
Imports Fennoren.Shopaid.Data4Sql
Imports Fennoren.Shopaid.Interfaces
Imports Fennoren.Web.Help
Imports Fennoren.Web.Util4BillPrint

''' <summary>
''' Callers set StoreCode, TerminalNumber, TransactionDate, TransactionNumber, TransactionSeries and
''' Type, then call CreatePrint. The date, series, number and store code together pick the bill in
''' every lookup.
''' </summary>
Public Class CalmeNo
    Implements IBillPrint

    ''' <summary>
    ''' Each property is a plain wrapper over its Print_ field, and CreatePrint reads the fields and
    ''' properties interchangeably, so setting either affects the printout the same way.
    ''' </summary>
    Private Print_StoreCode As Integer
    Public Property StoreCode() As Integer Implements IBillPrint.StoreCode
        Get
            Return Print_StoreCode
        End Get
        Set(ByVal Value As Integer)
            Print_StoreCode = Value
        End Set
    End Property

    Private Print_TerminalNumber As Integer
    Public Property TerminalNumber() As Integer Implements IBillPrint.TerminalNumber
        Get
            Return Print_TerminalNumber
        End Get
        Set(ByVal Value As Integer)
            Print_TerminalNumber = Value
        End Set
    End Property

    Private Print_TransactionDate As DateTime
    Public Property TransactionDate() As DateTime Implements IBillPrint.TransactionDate
        Get
            Return Print_TransactionDate
        End Get
        Set(ByVal Value As DateTime)
            Print_TransactionDate = Value
        End Set
    End Property

    Private Print_TransactionNumber As Integer
    Public Property TransactionNumber() As Integer Implements IBillPrint.TransactionNumber
        Get
            Return Print_TransactionNumber
        End Get
        Set(ByVal Value As Integer)
            Print_TransactionNumber = Value
        End Set
    End Property

    Private Print_TransactionSeries As String
    Public Property TransactionSeries() As String Implements IBillPrint.TransactionSeries
        Get
            Return Print_TransactionSeries
        End Get
        Set(ByVal Value As String)
            Print_TransactionSeries = Value
        End Set
    End Property

    Private Print_Type As String
    Public Property Type() As String Implements IBillPrint.Type
        Get
            Return Print_Type
        End Get
        Set(ByVal Value As String)
            Print_Type = Value
        End Set
    End Property

    Private Print_FilePath As String
    Public Property FilePath() As String Implements IBillPrint.FilePath
        Get
            Return Print_FilePath
        End Get
        Set(ByVal Value As String)
            Print_FilePath = Value
        End Set
    End Property

    Private Print_Mode As String
    Public Property Mode() As String Implements IBillPrint.Mode
        Get
            Return Print_Mode
        End Get
        Set(ByVal Value As String)
            Print_Mode = Value
        End Set
    End Property

    ''' <summary>
    ''' Stage marker set before each block of CreatePrint; the catch puts it into the rethrown
    ''' message, so "8.3" points to the third store address line. Both the TIN and licence checks
    ''' use "8.7", so a failure in either reports the same stage.
    ''' </summary>
    Private ErrorCheck As String
    Private Con As System.Data.Common.DbConnection
    Private ParamTable As Hashtable
    ''' <summary>
    ''' These tax fields belong to the instance, not the call, and are set only when a tax row
    ''' qualifies. A second CreatePrint on the same object whose tax rows all have zero amounts
    ''' prints the previous call's description and amount.
    ''' </summary>
    Dim taxlen As String = ""
    Dim taxdesc As String = ""
    Dim taxamt As Double = 0.0

    ''' <summary>
    ''' Returns the filled report as Object. Every failure inside, including failed XML lookups
    ''' raised as ApplicationException, is rewrapped once more with the stage marker, so callers see
    ''' a single ApplicationException.
    ''' </summary>
    Public Function CreatePrint() As Object Implements IBillPrint.CreatePrint
        Dim BillHeader As XmlNode    ' Define an "xml Node" to manipulate separate nodes inside nodelist
        Dim CustomerCode As String
        Dim BillDetailResult As String
        Dim BillXML As XmlDocument
        Dim BillDetailXML As XmlDocument
        Dim Dset As DataSet
        Dim ClientName As String = ""
        Dim CustomerInfoResult As String
        Dim StoreInfoResult As String
        Dim CustomerInfoXML As XmlDocument
        Dim CustomerInfo As XmlNode
        Dim StoreInfoXML As XmlDocument
        Dim FooterMessage As String
        Dim Precision4Trans As String
        Dim Precision4Report As String
        Dim CopyHeader As String

        Dim Units As Decimal
        Dim Value As Decimal
        Dim Tax As Decimal
        Dim Total As Decimal
        Dim ProductNodes As XmlNodeList

        Dim ProductCount As Double
        Dim ProductNode As Object
        Dim strbilltitle, strstoredetails, strcustomeraddress, strcustomerattributes As StringBuilder
        Dim i As Integer
        Dim sreader As StringReader
        Dim StoreDetails As XmlNode
        Units = 0 : Value = 0 : Tax = 0 : Total = 0

        strcustomeraddress = Nothing
        strcustomerattributes = Nothing
        strbilltitle = Nothing
        strstoredetails = Nothing

        Try
            ' Initialize ErrorCheck
            ErrorCheck = "1"

            ' Connect to Store Database
            Con = Helper.GetConnection()

            ' Check Connection
            If Con.State <> ConnectionState.Open Then
                Con.Open()
            End If

            ' Get Bill Details from Database for selected transaction
            Dim BillReport As New RWBill4CalmeNo()
            ' The keys BDate, BSeries, BNumber and SCode are the names BillPrintHelper expects for
            ' the header and detail queries. The same table is passed to both calls.
            ParamTable = New Hashtable()

            ParamTable.Add("BDate", Print_TransactionDate)
            ParamTable.Add("BSeries", Print_TransactionSeries)
            ParamTable.Add("BNumber", Print_TransactionNumber)
            ParamTable.Add("SCode", StoreCode)

            '-----bill copy header

            CopyHeader = BillPrintHelper.GetBillCopyHeader4Print(Con, ParamTable, 2)

            '---Get The Bill Data

            ErrorCheck = "2"
            ' The detail call uses the same parameter table and the same mode argument 2 as the
            ' header call, so both describe the same bill.
            BillDetailResult = BillPrintHelper.GetBillCopyDetail4Print(Con, ParamTable, 2)

            ' ClientName is kept here mainly for the terms file path at the end. The title and
            ' store name call Setup.GetClientName again when a fallback is needed.
            ClientName = Setup.GetClientName(Con)
            'Header Part

            ErrorCheck = "2.1"
            ' A reply without the <BillInfo> marker is treated as an error text from the
            ' procedure. It is thrown with the procedure name appended and then wrapped by the
            ' catch, for example "Error At : 2.1     Error : <reply> - ssp_BillCopyHeader4Print".
            If CopyHeader.Contains("<BillInfo>") Then
                BillXML = New XmlDocument
                BillXML.LoadXml(CopyHeader)
            Else
                Throw New ApplicationException(CopyHeader & " - ssp_BillCopyHeader4Print")
            End If
            'Detail Part

            ErrorCheck = "3"
            If BillDetailResult.Contains("<BillInfo>") Then
                BillDetailXML = New XmlDocument
                BillDetailXML.LoadXml(BillDetailResult)
            Else
                Throw New ApplicationException(BillDetailResult & " - ssp_BillCopyDetail4Print")
            End If

            ' Store details are fetched by store code and accepted only when the reply holds the
            ' <StoreDetails> marker, the same check used for the bill XML.
            If StoreCode <> 0 Then
                StoreInfoResult = Helper.GetResult4StoredProcedure("ssp_GetStoreDetails4PrintOut", StoreCode)
                If StoreInfoResult.Contains("<StoreDetails>") Then
                    StoreInfoXML = New XmlDocument
                    StoreInfoXML.LoadXml(StoreInfoResult)
                Else
                    Throw New ApplicationException(StoreInfoResult & " - ssp_GetStoreDetails4PrintOut")
                End If
            End If
            ' The XPath takes the first Store element. Its attributes supply the brand name,
            ' address, phones, email and registration numbers printed below.
            StoreDetails = StoreInfoXML.DocumentElement.SelectSingleNode("//StoreDetails/Store")

            ErrorCheck = "3.1"
            ' Get Customer Code
            BillHeader = BillXML.DocumentElement.SelectSingleNode("//BillInfo/BillHeader")

            ' The customer code is kept as a string; a missing CustomerCode attribute makes the
            ' indexer return Nothing and the .Value access fails under stage "3.1".
            CustomerCode = BillHeader.Attributes("CustomerCode").Value

            'Get Customer Info
            If (CustomerCode <> "" AndAlso CustomerCode <> 0 AndAlso CustomerCode IsNot Nothing) Then
                CustomerInfoResult = Helper.GetResult4StoredProcedure("ssp_GetCustomerDetails4PrintOut", CustomerCode)
                If CustomerInfoResult.Contains("<CustomerDetails>") Then
                    CustomerInfoXML = New XmlDocument
                    CustomerInfoXML.LoadXml(CustomerInfoResult)
                Else
                    Throw New ApplicationException(CustomerInfoResult & " - ssp_GetCustomerDetails4PrintOut")
                End If
                ' Only the first Customer element is used; name, address and contact attributes
                ' are read from it later.
                CustomerInfo = CustomerInfoXML.DocumentElement.SelectSingleNode("//CustomerDetails/Customer")
            End If

            'Load Detail Xml To DATASET

            ErrorCheck = "4"
            ' The raw detail XML is read a second time into a DataSet so it can be bound to the
            ' report. The code treats Tables(0) as the product rows and binds by the table name
            ' "Product", so the XML is expected to produce that table first.
            sreader = New StringReader(BillDetailResult)
            Dset = New DataSet("Products")
            Dset.ReadXml(sreader)

            ProductCount = Dset.Tables(0).Rows.Count

            ErrorCheck = "5"
            ProductNodes = BillDetailXML.DocumentElement.SelectNodes("//BillInfo/Product")

            ' Val reads the leading numeric part of each attribute and yields 0 for text that does
            ' not start with a number, so "12.50" adds 12.5 and an empty value adds nothing.
            For Each ProductNode In ProductNodes
                Tax = Tax + Val(ProductNode.Attributes("TaxAmount").Value)
                Total = Total + Val(ProductNode.Attributes("GrossAmount").Value)
            Next ProductNode

            ErrorCheck = "6"
            Dim OptionGroup As New OptionGroup("OptionGroupDescription = 'Bill'", Con)
            Dim OptionParameter As New OptionParameter("ParameterKey = 'BillFormat'", Con)
            ' Single quotes in the series are doubled before it goes into the filter text, so
            ' series AB'C becomes 'AB''C'. A Nothing series becomes an empty name rather than
            ' raising.
            Dim NumberSeries As New NumberSeries("SeriesName = '" & If(Print_TransactionSeries, "").Replace("'", "''") & "'", Con)

            ' The property itself is overwritten. "BillCopy" becomes "CASH BILL/INVOICE" and every
            ' other value becomes "Retail Invoice", so a second call on the same instance sees the
            ' mapped text and prints "Retail Invoice".
            If Me.Type = "BillCopy" Then
                Me.Type = "CASH BILL/INVOICE"
            Else
                Me.Type = "Retail Invoice"
            End If

            ErrorCheck = "7"
            strbilltitle = New System.Text.StringBuilder
            ' The title is built from the brand name, or the client name when the brand is blank,
            ' then each non-blank header message on its own line, then the bill type as the last
            ' line without a trailing break.
            If StoreDetails.Attributes("StoreBrandName").Value <> "" Then
                strbilltitle.Append(StoreDetails.Attributes("StoreBrandName").Value & vbCrLf)
            Else
                strbilltitle.Append(Setup.GetClientName(Con) & vbCrLf)
            End If
            ' The option lookup runs twice per message, once to test for blank text and once to
            ' append it. Only the tested value is trimmed; the appended value is printed as
            ' returned.
            If Trim(Helper.GetOptionValue4ParamKey("BillHeaderMessage1", StoreCode, Con, Nothing)) <> "" Then
                strbilltitle.Append(Helper.GetOptionValue4ParamKey("BillHeaderMessage1", StoreCode, Con, Nothing) & vbCrLf)
            End If
            If Trim(Helper.GetOptionValue4ParamKey("BillHeaderMessage2", StoreCode, Con, Nothing)) <> "" Then
                strbilltitle.Append(Helper.GetOptionValue4ParamKey("BillHeaderMessage2", StoreCode, Con, Nothing) & vbCrLf)
            End If

            strbilltitle.Append(Me.Type)

            BillReport.cellTitle.Text = strbilltitle.ToString


            ErrorCheck = "8"
            strstoredetails = New System.Text.StringBuilder

            If StoreDetails.Attributes("StoreBrandName").Value <> "" Then
                BillReport.lblStoreName.Text = StoreDetails.Attributes("StoreBrandName").Value
            Else
                BillReport.lblStoreName.Text = Setup.GetClientName(Con)
            End If

            ErrorCheck = "8.1"
            ' These address attributes are read without an Is Nothing guard, so a store row
            ' lacking one raises and is reported with that line's stage, for example "8.2" for
            ' Address2.
            If StoreDetails.Attributes("Address1").Value <> "" Then
                strstoredetails.Append(StoreDetails.Attributes("Address1").Value & "," & vbCrLf)
            End If
            ErrorCheck = "8.2"
            If StoreDetails.Attributes("Address2").Value <> "" Then
                strstoredetails.Append(StoreDetails.Attributes("Address2").Value & "," & vbCrLf)
            End If
            ErrorCheck = "8.3"
            If StoreDetails.Attributes("Address3").Value <> "" Then
                strstoredetails.Append(StoreDetails.Attributes("Address3").Value & "," & vbCrLf)
            End If
            ErrorCheck = "8.4"
            ' City and pincode share a line when both are present, giving "City - 123456." A lone
            ' pincode still gets the trailing period, while a lone city does not.
            If StoreDetails.Attributes("CityName").Value <> "" And StoreDetails.Attributes("Pincode").Value <> "" Then
                strstoredetails.Append(StoreDetails.Attributes("CityName").Value & " - " & StoreDetails.Attributes("Pincode").Value & "." & vbCrLf)
            ElseIf StoreDetails.Attributes("CityName").Value <> "" Then
                strstoredetails.Append(StoreDetails.Attributes("CityName").Value & vbCrLf)
            ElseIf StoreDetails.Attributes("Pincode").Value <> "" Then
                strstoredetails.Append(StoreDetails.Attributes("Pincode").Value & "." & vbCrLf)
            End If
            ErrorCheck = "8.5"
            ' Both numbers print as "Mobile / LandLine" when present, otherwise whichever one
            ' exists. The label spacing differs between the combined and single forms.
            If StoreDetails.Attributes("Mobile").Value <> "" And StoreDetails.Attributes("LandLine").Value <> "" Then
                strstoredetails.Append("PH NO   : " & StoreDetails.Attributes("Mobile").Value & " / " & StoreDetails.Attributes("LandLine").Value & vbCrLf)
            ElseIf StoreDetails.Attributes("Mobile").Value <> "" Then
                strstoredetails.Append("PH NO : " & StoreDetails.Attributes("Mobile").Value & vbCrLf)
            ElseIf StoreDetails.Attributes("LandLine").Value <> "" Then
                strstoredetails.Append("PH NO : " & StoreDetails.Attributes("LandLine").Value & vbCrLf)
            End If
            ErrorCheck = "8.6"
            If StoreDetails.Attributes("Email").Value <> "" Then
                strstoredetails.Append("Email     : " & StoreDetails.Attributes("Email").Value & vbCrLf)
            End If
            ErrorCheck = "8.7"
            ' TIN and licence numbers are optional attributes, so they are checked for Nothing and
            ' trimmed blankness before being printed.
            If Not StoreDetails.Attributes("TINNumber") Is Nothing AndAlso Trim(StoreDetails.Attributes("TINNumber").Value) <> "" Then
                strstoredetails.Append("TIN NO : " & StoreDetails.Attributes("TINNumber").Value & vbCrLf)
            End If
            ErrorCheck = "8.7"
            If Not StoreDetails.Attributes("DLNumber") Is Nothing AndAlso Trim(StoreDetails.Attributes("DLNumber").Value) <> "" Then
                strstoredetails.Append("LIC NO  : " & StoreDetails.Attributes("DLNumber").Value & vbCrLf)
            End If

            ErrorCheck = "9"
            BillReport.lblStoreDetails.Text = strstoredetails.ToString

            strcustomeraddress = New System.Text.StringBuilder
            strcustomerattributes = New System.Text.StringBuilder

            ' Print Bill Number And Bill Date
            BillReport.lblBillNo.Text = Print_TransactionSeries & Print_TransactionNumber
            ' The date prints as two-digit day, month and year separated by slashes. Format
            ' applies the current culture's date separator.
            BillReport.lblBillDate.Text = Format(Print_TransactionDate, "dd/MM/yy")
            'Print Customer Name And Customer Details
            ErrorCheck = "10"

            ' Same no-customer test as the fetch above. It keeps CustomerInfo from being read when
            ' no customer was looked up.
            If CustomerCode <> "" AndAlso CustomerCode <> 0 Then

                ' A blank customer name leaves lblCustomerName with whatever text the report
                ' already holds.
                If CustomerInfo.Attributes("CustomerName").Value <> "" Then
                    BillReport.lblCustomerName.Text = CustomerInfo.Attributes("CustomerName").Value
                End If

                ErrorCheck = "10.1"
                If CustomerInfo.Attributes("CAAddress1").Value <> "" Then
                    strcustomeraddress.Append(CustomerInfo.Attributes("CAAddress1").Value & "," & vbCrLf)
                End If
                ErrorCheck = "10.2"
                If CustomerInfo.Attributes("CAAddress2").Value <> "" Then
                    strcustomeraddress.Append(CustomerInfo.Attributes("CAAddress2").Value & "," & vbCrLf)
                End If
                ErrorCheck = "10.3"
                If CustomerInfo.Attributes("CAAddress3").Value <> "" Then
                    strcustomeraddress.Append(CustomerInfo.Attributes("CAAddress3").Value & "," & vbCrLf)
                End If
                ErrorCheck = "10.4"
                If CustomerInfo.Attributes("CACityName").Value <> "" And CustomerInfo.Attributes("CAPinCode").Value <> "" Then
                    strcustomeraddress.Append(CustomerInfo.Attributes("CACityName").Value & " - " & CustomerInfo.Attributes("CAPinCode").Value & "." & vbCrLf)
                ElseIf CustomerInfo.Attributes("CACityName").Value <> "" Then
                    strcustomeraddress.Append(CustomerInfo.Attributes("CACityName").Value & vbCrLf)
                ElseIf CustomerInfo.Attributes("CAPinCode").Value <> "" Then
                    strcustomeraddress.Append(CustomerInfo.Attributes("CAPinCode").Value & "." & vbCrLf)
                End If
                ErrorCheck = "10.5"
                If CustomerInfo.Attributes("CAMobile").Value <> "" Then
                    strcustomerattributes.Append("Dealer/Farmer Mobile     : " & CustomerInfo.Attributes("CAMobile").Value & vbCrLf)
                End If
                ErrorCheck = "10.6"
                ' The salesman comes from the bill header, not the customer record. It is still
                ' printed only when a customer is attached, because it sits inside this block.
                If Not BillHeader.Attributes("SalesmanName") Is Nothing AndAlso Trim(BillHeader.Attributes("SalesmanName").Value) <> "" Then
                    strcustomerattributes.Append("Sales Man                     : " & BillHeader.Attributes("SalesmanName").Value & vbCrLf)
                End If
                ErrorCheck = "10.7"
                If Not CustomerInfo.Attributes("CAEmail") Is Nothing AndAlso Trim(CustomerInfo.Attributes("CAEmail").Value) <> "" Then
                    strcustomerattributes.Append("Dealer/Farmer EMail       : " & CustomerInfo.Attributes("CAEmail").Value & vbCrLf)
                End If
                ErrorCheck = "10.8"
                If Not CustomerInfo.Attributes("TINNumber") Is Nothing AndAlso Trim(CustomerInfo.Attributes("TINNumber").Value) <> "" Then
                    strcustomerattributes.Append("Dealer/Farmer TINNo     : " & CustomerInfo.Attributes("TINNumber").Value & vbCrLf)
                End If
                ErrorCheck = "10.81"
                If Not CustomerInfo.Attributes("DLNumber") Is Nothing AndAlso Trim(CustomerInfo.Attributes("DLNumber").Value) <> "" Then
                    strcustomerattributes.Append("LIC NO                            : " & CustomerInfo.Attributes("DLNumber").Value & vbCrLf)
                End If
            End If


            ErrorCheck = "11"
            BillReport.lblCustomerDetail1.Text = strcustomeraddress.ToString
            BillReport.lblCustomerDetail2.Text = strcustomerattributes.ToString

            Precision4Trans = Helper.GetPrecision4Trans()
            Precision4Report = Helper.GetPrecision4Reports()

            ' The added column has no type, so each row stores the formatted text.
            ' ProductLevelDiscount 2.5 plus Discount 1 is stored as "3.50". A null discount makes
            ' CDbl raise, which is reported as stage "11".
            Dset.Tables(0).Columns.Add("PrdLelDisc")
            Dset.Tables(0).AcceptChanges()
            For i = 0 To Dset.Tables(0).Rows.Count - 1
                Dset.Tables(0).Rows(i)("PrdLelDisc") = Format(CDbl(Dset.Tables(0).Rows(i)("ProductLevelDiscount")) + CDbl(Dset.Tables(0).Rows(i)("Discount")), "0.00")
            Next

            ' Set Report DataSource, DataMember and DataBindings
            ErrorCheck = "12"
            ' Binding paths like "Product.SNo" are resolved against Dset, so every column named
            ' here must exist in the detail XML. PrdLelDisc exists only because it was added
            ' above.
            BillReport.DataSource = Dset
            BillReport.DataMember = "Product"


            BillReport.cellSNo.DataBindings.Add("Text", Dset, "Product.SNo")
            BillReport.cellParticulars.DataBindings.Add("Text", Dset, "Product.ProductName")
            BillReport.cellMFR.DataBindings.Add("Text", Dset, "Product.MfrShortName")
            BillReport.cellBatch.DataBindings.Add("Text", Dset, "Product.BatchDescription")
            BillReport.cellExp.DataBindings.Add("Text", Dset, "Product.ExpiryDate")
            BillReport.cellQty.DataBindings.Add("Text", Dset, "Product.Quantity")
            BillReport.cellUPrice.DataBindings.Add("Text", Dset, "Product.Price")
            BillReport.cellDisc.DataBindings.Add("Text", Dset, "Product.PrdLelDisc")
            BillReport.cellValue.DataBindings.Add("Text", Dset, "Product.MRPTotal")

            ErrorCheck = "13"
            ' A fresh Hashtable is needed because Add throws on a key that already exists. The
            ' earlier table already holds these same four keys.
            ParamTable = New Hashtable
            ParamTable.Add("BDate", Print_TransactionDate)
            ParamTable.Add("BSeries", Print_TransactionSeries)
            ParamTable.Add("BNumber", Print_TransactionNumber)
            ParamTable.Add("SCode", Print_StoreCode)
            Dset = New DataSet
            Helper.GetResult(Con, ParamTable, "ssp_GetTaxDescription", True, Nothing, Dset, Nothing, Nothing)
            ' Every qualifying row overwrites the previous one. A later row with a nonzero amount
            ' and a blank or null description clears the description and keeps the amount.
            For Each lTaxRow As DataRow In Dset.Tables(0).Rows
                ' DBNull is not Nothing, but its ToString is empty, so the AndAlso chain stops
                ' before the numeric comparison for null amounts. A text amount such as "0" is
                ' compared numerically.
                If Not lTaxRow("TaxAmount") Is Nothing AndAlso lTaxRow("TaxAmount").ToString <> "" AndAlso
                   lTaxRow("TaxAmount") <> 0 Then
                    ' Only the last qualifying row decides what is printed. taxamt receives the
                    ' amount text converted to Double, so "120.5" becomes 120.5.
                    If Not lTaxRow("TaxDescription") Is Nothing AndAlso lTaxRow("TaxDescription").ToString <> "" Then
                        taxlen = lTaxRow("LocalSalesTax").ToString
                        taxdesc = lTaxRow("TaxDescription").ToString
                        taxamt = lTaxRow("TaxAmount").ToString
                    Else
                        taxdesc = ""

                    End If
                End If
            Next
            ErrorCheck = "14"
            ' The trailing spaces are part of the printed label text and are kept with the
            ' description.
            BillReport.lbltaxdec.Text = taxdesc & "                                              "
            BillReport.CellTaxableAmt.Text = taxamt
            ' The printed tax amount comes from the header's TotalVAT, not from the tax rows read
            ' above.
            BillReport.CellTaxamount.Text = Val(BillHeader.Attributes("TotalVAT").Value)

            ErrorCheck = "15"
            ParamTable = New Hashtable

            ' The payment-detail procedure takes different key names than the bill queries and
            ' also needs the terminal number.
            ParamTable.Add("BillDate", Print_TransactionDate)
            ParamTable.Add("BillSeries", Print_TransactionSeries)
            ParamTable.Add("StoreCode", Print_StoreCode)
            ParamTable.Add("TerminalNumber", Print_TerminalNumber)
            ParamTable.Add("BillNumber", Print_TransactionNumber)

            ErrorCheck = "16"

            ' The procedure returns the whole payment text, which is shown as is.
            BillReport.lblPaymentDetails.Text = BillPrintHelper.GetStringFromSP(Con, "SSP_GetPaymentDetail4BillPrint", ParamTable, Nothing)

            BillReport.cellSaleValue.Text = String.Format("{0:F2}", Val(BillHeader.Attributes("MRPValue").Value))
            BillReport.cellOverAllDiscount.Text = String.Format("{0:F2}", Val(BillHeader.Attributes("DiscountAmount").Value))

            ' Other charges are |OtherDebit| minus |OtherCredit|, so the signs stored on the bill
            ' do not matter. A debit of 20 and a credit of -5 print as "15.00", and a larger
            ' credit prints as a negative value.
            BillReport.cellOtherCharges.Text = String.Format("{0:F2}", Math.Abs(Val(BillHeader.Attributes("OtherDebit").Value)) - Math.Abs(Val(BillHeader.Attributes("OtherCredit").Value)))
            BillReport.cellROD.Text = String.Format("{0:F2}", Val(BillHeader.Attributes("ROD").Value))
            ' This replaces the taxable amount set from the tax-row loop, so the printed value is
            ' the header's GrossAmount with two decimals.
            BillReport.CellTaxableAmt.Text = String.Format("{0:F2}", Val(BillHeader.Attributes("GrossAmount").Value))
            BillReport.cellTotal.Text = String.Format("{0:F2}", Val(BillHeader.Attributes("BillAmount").Value))
            ' The words are built from the same BillAmount as the numeric total, so the two always
            ' describe one value.
            BillReport.lblAmtWrds.Text = "Amount In Words : " & Helper.AmountInWords(Val(BillHeader.Attributes("BillAmount").Value))

            ErrorCheck = "17"
            FooterMessage = ""

            ' The second footer gets no line break of its own, so footer 3 follows footer 2 on the
            ' same line. Blank options still add their breaks.
            FooterMessage += Helper.GetOptionValue4ParamKey("BillHeaderFooter1", StoreCode, Con, Nothing) & vbCrLf
            FooterMessage += Helper.GetOptionValue4ParamKey("BillHeaderFooter2", StoreCode, Con, Nothing)
            FooterMessage += Helper.GetOptionValue4ParamKey("BillHeaderFooter3", StoreCode, Con, Nothing) & vbCrLf

            BillReport.lblFooterMessage.Text = FooterMessage
            ' Unlike the title and store name, this line has no client-name fallback, so a blank
            ' brand prints just "For ".
            BillReport.lblFooter2.Text = "For " & StoreDetails.Attributes("StoreBrandName").Value
            'path for terms and conditions RichTextBox
            ErrorCheck = "18"
            ' A store-specific file named after the store code is preferred, for example
            ' Terms/15.rtf, with Terms.rtf in the same client folder as the fallback. If neither
            ' exists, lblterms keeps its designed content. The path is mapped from the site root
            ' of the current request, so this needs an HttpContext.
            If System.IO.File.Exists(HttpContext.Current.Server.MapPath("/shopaid/billpages/bills/" & ClientName & "/Terms/" & Print_StoreCode & ".rtf")) Then
                BillReport.lblterms.LoadFile(HttpContext.Current.Server.MapPath("/shopaid/billpages/bills/" & ClientName & "/Terms/" & Print_StoreCode & ".rtf"))
            ElseIf System.IO.File.Exists(HttpContext.Current.Server.MapPath("/shopaid/billpages/bills/" & ClientName & "/Terms/Terms.rtf")) Then
                BillReport.lblterms.LoadFile(HttpContext.Current.Server.MapPath("/shopaid/billpages/bills/" & ClientName & "/Terms/Terms.rtf"))
            End If
            ' The report keeps references to Dset and its bindings. The DataSet holds its rows in
            ' memory, so closing the connection in Finally does not empty the report.
            Return BillReport
        Catch ex As System.Exception
            ' Only the original message text is carried into the new exception, prefixed with the
            ' stage reached, for example "Error At : 8.4     Error : ...".
            Throw New ApplicationException("Error At : " & ErrorCheck & "     Error : " & ex.Message)
        Finally
            ' Disconnect , whether we get the result or not
            If Con.State <> ConnectionState.Closed Then
                Con.Close()
            End If
        End Try
    End Function

End Class
