' Stand-in for the host's setup tables over its store database; see Helper.vb.
Imports System.Data.Common
Imports Fennoren.Web.Help

Namespace Fennoren.Shopaid.Data4Sql

    Public Class Setup
        ''' <summary>
        ''' The client name kept in the Setup table.
        ''' </summary>
        Public Shared Function GetClientName(ByVal Con As DbConnection) As String
            Return Helper.Query(Con, "SELECT ClientName FROM Setup", New Hashtable).Rows(0)(0).ToString()
        End Function
    End Class

    ''' <summary>
    ''' The first row of a table that the caller's filter names, or Nothing when none matches.
    ''' </summary>
    Public MustInherit Class FilteredRow
        Public ReadOnly Row As DataRow

        Protected Sub New(ByVal TableName As String, ByVal Filter As String, ByVal Con As DbConnection)
            Dim Rows = Helper.Query(Con, "SELECT * FROM " & TableName & " WHERE " & Filter, New Hashtable).Rows
            If Rows.Count > 0 Then Row = Rows(0)
        End Sub
    End Class

    Public Class OptionGroup
        Inherits FilteredRow

        Public Sub New(ByVal Filter As String, ByVal Con As DbConnection)
            MyBase.New("OptionGroup", Filter, Con)
        End Sub
    End Class

    Public Class OptionParameter
        Inherits FilteredRow

        Public Sub New(ByVal Filter As String, ByVal Con As DbConnection)
            MyBase.New("OptionParameter", Filter, Con)
        End Sub
    End Class

    Public Class NumberSeries
        Inherits FilteredRow

        Public Sub New(ByVal Filter As String, ByVal Con As DbConnection)
            MyBase.New("NumberSeries", Filter, Con)
        End Sub
    End Class

End Namespace
