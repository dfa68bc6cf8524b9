Imports System.IO
Imports System.Web
Imports System.Web.Hosting
Imports Fennoren.Shopaid.Interfaces
Imports Fennoren.Web.Help

' The store database and the request's site root are shared by every test.
<Assembly: Xunit.CollectionBehavior(DisableTestParallelization:=True)>

''' <summary>
''' Prints bill A15 of store 7 as the host does: a store database made from the stubs/ schema with
''' the rows below (and a test's own changes), a request whose site root is a test folder, the
''' IBillPrint properties, then CreatePrint.
''' </summary>
Friend Module BillPrintRun

    Friend ReadOnly Site As String = MakeSite()

    Private Const TestRows As String = "
INSERT INTO Setup VALUES ('Test Client');
INSERT INTO Store VALUES (7, 'Green Agro', '12 Market Road', 'Ward 4', '', 'Salem', '636001', '9876500001', '0427-2210001', 'salem@greenagro.test', 'TIN777', 'LIC-77');
INSERT INTO Store VALUES (8, 'Green Agro East', 'Bus Stand', '', '', 'Namakkal', '637001', '9876500002', '', '', NULL, NULL);
INSERT INTO Customer VALUES (42, 'Ravi Kumar', 'Door 5', 'North Street', '', 'Attur', '636102', '9876511111', 'ravi@farm.test', NULL, 'DL-42');
INSERT INTO BillHeader VALUES (7, '2026-03-04', 'A', 15, 2, 42, 'Mani', 1300, 50, -40, 15, 0.3, 1190.5, 59.52, 1275.8);
INSERT INTO BillDetail VALUES (7, '2026-03-04', 'A', 15, 1, 'Paddy Seeds 5kg', 'AGS', 'B11', '12/27', 2, 450, 5, 2.5, 900, 42.86, 857.14),
    (7, '2026-03-04', 'A', 15, 2, 'Neem Oil 1L', 'NOC', 'N7', '06/27', 1, 400, 0, 10, 400, 16.67, 333.33);
INSERT INTO BillTax VALUES (7, '2026-03-04', 'A', 15, 'CST 2%', 'CST', 10), (7, '2026-03-04', 'A', 15, 'VAT 5%', 'LST', 59.52),
    (7, '2026-03-04', 'A', 15, 'Cess', 'LST', 0);
INSERT INTO BillPayment VALUES (7, '2026-03-04', 'A', 15, 2, 'Cash', 1000), (7, '2026-03-04', 'A', 15, 2, 'Card', 275.8),
    (7, '2026-03-04', 'A', 15, 3, 'Cash', 99);
INSERT INTO OptionGroup VALUES (1, 'Bill');
INSERT INTO OptionParameter VALUES ('BillFormat', 7, 1, 'CalmeNo'), ('BillHeaderMessage1', 7, 1, 'Fertiliser Licence Holder'),
    ('BillHeaderMessage2', 7, 1, '   '), ('BillHeaderFooter1', 7, 1, 'Thank you'), ('BillHeaderFooter2', 7, 1, 'Goods once sold '),
    ('BillHeaderFooter3', 7, 1, 'will not be taken back'), ('Precision4Trans', 0, 1, '2'), ('Precision4Reports', 0, 1, '2');
INSERT INTO NumberSeries VALUES ('A', 7, 15);
"

    ''' <summary>
    ''' A site root whose Terms folder for Test Client holds store 7's own terms and Terms.rtf,
    ''' given to System.Web as ApplicationHost would give it.
    ''' </summary>
    Private Function MakeSite() As String
        Dim Root = Path.Combine(AppDomain.CurrentDomain.BaseDirectory, "site")
        Dim Terms = Path.Combine(Root, "shopaid", "billpages", "bills", "Test Client", "Terms")
        Directory.CreateDirectory(Terms)
        File.WriteAllText(Path.Combine(Terms, "7.rtf"), "{\rtf1\ansi{\fonttbl{\f0 Tahoma;}}\f0 Store 7 terms\par Goods are not returnable}")
        File.WriteAllText(Path.Combine(Terms, "Terms.rtf"), "{\rtf1\ansi{\fonttbl{\f0 Tahoma;}}\f0 Common terms}")
        AppDomain.CurrentDomain.SetData(".appVPath", "/")
        AppDomain.CurrentDomain.SetData(".appPath", Root & "/")
        Return Root
    End Function

    Friend Function Print(Optional ByVal ChangeSql As String = "", Optional ByVal Type As String = "BillCopy",
                          Optional ByVal StoreCode As Integer = 7, Optional ByVal Number As Integer = 15) As RWBill4CalmeNo
        Dim Database = Path.Combine(Site, "store.db")
        File.Delete(Database)
        Environment.SetEnvironmentVariable("STORE_DATABASE", "Data Source=" & Database)
        Using Con = Helper.GetConnection()
            Con.Open()
            Using Cmd = Con.CreateCommand()
                Cmd.CommandText = File.ReadAllText(Path.Combine(AppDomain.CurrentDomain.BaseDirectory, "StoreDatabase.sql")) & TestRows & ChangeSql
                Cmd.ExecuteNonQuery()
            End Using
        End Using
        HttpContext.Current = New HttpContext(New SimpleWorkerRequest("", "", TextWriter.Null))
        Dim BillPrint As IBillPrint = New CalmeNo()
        BillPrint.StoreCode = StoreCode
        BillPrint.TerminalNumber = 2
        BillPrint.TransactionDate = New DateTime(2026, 3, 4)
        BillPrint.TransactionSeries = "A"
        BillPrint.TransactionNumber = Number
        BillPrint.Type = Type
        BillPrint.FilePath = Path.Combine(Site, "bill.txt")
        BillPrint.Mode = "Print"
        Return CType(BillPrint.CreatePrint(), RWBill4CalmeNo)
    End Function

End Module
