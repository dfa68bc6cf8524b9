' Stand-in for the host's bill print helpers over its store database; see Helper.vb.
Imports System.Data.Common
Imports Fennoren.Web.Help

Namespace Fennoren.Web.Util4BillPrint

    Public Class BillPrintHelper

        ''' <summary>
        ''' The bill header as &lt;BillInfo&gt;&lt;BillHeader .../&gt;&lt;/BillInfo&gt;, or the error
        ''' text when no bill matches. PrintCopy, the host's copy flag, does not change the rows.
        ''' </summary>
        Public Shared Function GetBillCopyHeader4Print(ByVal Con As DbConnection, ByVal Params As Hashtable, ByVal PrintCopy As Integer) As String
            Return Helper.ProcedureXml(Con, "ssp_BillCopyHeader4Print", Params)
        End Function

        ''' <summary>
        ''' The bill's products as &lt;BillInfo&gt;&lt;Product .../&gt;...&lt;/BillInfo&gt;, or the
        ''' error text when the bill has none.
        ''' </summary>
        Public Shared Function GetBillCopyDetail4Print(ByVal Con As DbConnection, ByVal Params As Hashtable, ByVal PrintCopy As Integer) As String
            Return Helper.ProcedureXml(Con, "ssp_BillCopyDetail4Print", Params)
        End Function

        ''' <summary>
        ''' The procedure's first column, its rows joined by line breaks.
        ''' </summary>
        Public Shared Function GetStringFromSP(ByVal Con As DbConnection, ByVal ProcedureName As String, ByVal Params As Hashtable, ByVal Tran As DbTransaction) As String
            Return String.Join(vbCrLf, From Row As DataRow In Helper.RunProcedure(Con, ProcedureName, Params, Tran).Rows Select Row(0))
        End Function

    End Class

End Namespace
