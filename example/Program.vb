Imports System.Globalization
Imports System.IO
Imports System.Web
Imports System.Web.Hosting
Imports DevExpress.XtraReports.UI
Imports Fennoren.Shopaid.Interfaces

''' <summary>
''' Does the host web application's part for one bill: a request whose site root is the site
''' folder, CalmeNo created as IBillPrint with its properties set, CreatePrint, and the report
''' that comes back exported to the output file.
''' </summary>
Module Program

    Function Main(ByVal Args() As String) As Integer
        If Args.Length <> 8 Then
            Console.Error.WriteLine("Usage: BillPrintExample.exe SITE STORE TERMINAL SERIES NUMBER DATE(yyyy-MM-dd) TYPE OUTPUT")
            Return 2
        End If
        ' The application paths that ApplicationHost gives a site's app domain.
        AppDomain.CurrentDomain.SetData(".appVPath", "/")
        AppDomain.CurrentDomain.SetData(".appPath", Path.GetFullPath(Args(0)) & "/")
        HttpContext.Current = New HttpContext(New SimpleWorkerRequest("", "", Console.Out))

        Dim BillPrint As IBillPrint = New CalmeNo()
        BillPrint.StoreCode = CInt(Args(1))
        BillPrint.TerminalNumber = CInt(Args(2))
        BillPrint.TransactionSeries = Args(3)
        BillPrint.TransactionNumber = CInt(Args(4))
        BillPrint.TransactionDate = DateTime.ParseExact(Args(5), "yyyy-MM-dd", CultureInfo.InvariantCulture)
        BillPrint.Type = Args(6)
        BillPrint.FilePath = Args(7)
        BillPrint.Mode = "Export"
        Try
            CType(BillPrint.CreatePrint(), XtraReport).ExportToText(BillPrint.FilePath)
        Catch ex As ApplicationException
            Console.Error.WriteLine(ex.Message)
            Return 1
        End Try
        Console.WriteLine("Bill written to " & BillPrint.FilePath)
        Return 0
    End Function

End Module
