' Stand-in for the host's data helpers, whose SQL Server store database can't be had here: the same
' calls over SQLite through Mono.Data.Sqlite. The database is made from StoreDatabase.sql, which
' keeps each stored procedure as one parameterized SELECT in its StoredProcedure table, and the
' connection string comes from the STORE_DATABASE setting (an environment variable).
Imports System.Data.Common
Imports Mono.Data.Sqlite

Namespace Fennoren.Web.Help

    Public Class Helper

        ''' <summary>
        ''' A new, closed connection to the store database that STORE_DATABASE names,
        ''' e.g. "Data Source=/path/store.db".
        ''' </summary>
        Public Shared Function GetConnection() As DbConnection
            Return New SqliteConnection(Environment.GetEnvironmentVariable("STORE_DATABASE"))
        End Function

        ''' <summary>
        ''' Runs the procedure with its one parameter and returns its rows as XML (see ProcedureXml).
        ''' </summary>
        Public Shared Function GetResult4StoredProcedure(ByVal ProcedureName As String, ByVal Value As Object) As String
            Using Con = GetConnection()
                Con.Open()
                Dim ParameterName = Text.RegularExpressions.Regex.Match(Procedure(Con, ProcedureName)("Body").ToString(), "@(\w+)").Groups(1).Value
                Return ProcedureXml(Con, ProcedureName, New Hashtable From {{ParameterName, Value}})
            End Using
        End Function

        ''' <summary>
        ''' The store's value of an option parameter, or "" when it has none.
        ''' </summary>
        Public Shared Function GetOptionValue4ParamKey(ByVal ParameterKey As String, ByVal StoreCode As Integer, ByVal Con As DbConnection, ByVal Tran As DbTransaction) As String
            Dim Rows = Query(Con, "SELECT ParameterValue FROM OptionParameter WHERE ParameterKey = @ParameterKey AND StoreCode = @StoreCode",
                             New Hashtable From {{"ParameterKey", ParameterKey}, {"StoreCode", StoreCode}}, Tran).Rows
            Return If(Rows.Count = 0, "", Rows(0)(0).ToString())
        End Function

        ''' <summary>
        ''' Decimal places for transaction amounts: the option Precision4Trans of store 0.
        ''' </summary>
        Public Shared Function GetPrecision4Trans() As String
            Return CompanyOption("Precision4Trans")
        End Function

        ''' <summary>
        ''' Decimal places for report amounts: the option Precision4Reports of store 0.
        ''' </summary>
        Public Shared Function GetPrecision4Reports() As String
            Return CompanyOption("Precision4Reports")
        End Function

        ''' <summary>
        ''' Runs a procedure (or, when IsProcedure is False, the SQL text) and adds its rows to
        ''' ResultSet and ResultTable, whichever is given, as a table named TableName if given.
        ''' </summary>
        Public Shared Sub GetResult(ByVal Con As DbConnection, ByVal Params As Hashtable, ByVal CommandText As String, ByVal IsProcedure As Boolean, ByVal Tran As DbTransaction,
                                    ByVal ResultSet As DataSet, ByVal ResultTable As DataTable, ByVal TableName As String)
            Dim Result = If(IsProcedure, RunProcedure(Con, CommandText, Params, Tran), Query(Con, CommandText, Params, Tran))
            If TableName IsNot Nothing Then Result.TableName = TableName
            If ResultSet IsNot Nothing Then ResultSet.Tables.Add(Result)
            If ResultTable IsNot Nothing Then ResultTable.Merge(Result)
        End Sub

        ''' <summary>
        ''' The amount in rupees and paise, in words with the Indian grouping, e.g. 1234.5 gives
        ''' "One Thousand Two Hundred Thirty Four Rupees and Fifty Paise Only".
        ''' </summary>
        Public Shared Function AmountInWords(ByVal Amount As Double) As String
            Dim Paise = CLng(Math.Round(Amount * 100))
            Dim Words = NumberInWords(Paise \ 100) & " Rupees"
            If Paise Mod 100 <> 0 Then Words &= " and " & NumberInWords(Paise Mod 100) & " Paise"
            Return Words & " Only"
        End Function

        Private Shared ReadOnly Ones() As String = {"Zero", "One", "Two", "Three", "Four", "Five", "Six", "Seven", "Eight", "Nine", "Ten",
            "Eleven", "Twelve", "Thirteen", "Fourteen", "Fifteen", "Sixteen", "Seventeen", "Eighteen", "Nineteen"}
        Private Shared ReadOnly Tens() As String = {"", "", "Twenty", "Thirty", "Forty", "Fifty", "Sixty", "Seventy", "Eighty", "Ninety"}
        Private Shared ReadOnly Groups() As Tuple(Of Long, String) = {Tuple.Create(10000000L, "Crore"), Tuple.Create(100000L, "Lakh"), Tuple.Create(1000L, "Thousand"), Tuple.Create(100L, "Hundred")}

        Private Shared Function NumberInWords(ByVal Number As Long) As String
            If Number < 20 Then Return Ones(Number)
            If Number < 100 Then Return Tens(Number \ 10) & If(Number Mod 10 = 0, "", " " & Ones(Number Mod 10))
            Dim Group = Groups.First(Function(G) Number >= G.Item1)
            Return NumberInWords(Number \ Group.Item1) & " " & Group.Item2 & If(Number Mod Group.Item1 = 0, "", " " & NumberInWords(Number Mod Group.Item1))
        End Function

        Private Shared Function CompanyOption(ByVal ParameterKey As String) As String
            Using Con = GetConnection()
                Con.Open()
                Return GetOptionValue4ParamKey(ParameterKey, 0, Con, Nothing)
            End Using
        End Function

        ''' <summary>
        ''' Runs SQL text with each key of Params bound as @key.
        ''' </summary>
        Friend Shared Function Query(ByVal Con As DbConnection, ByVal Sql As String, ByVal Params As Hashtable, Optional ByVal Tran As DbTransaction = Nothing) As DataTable
            Using Cmd As New SqliteCommand(Sql, CType(Con, SqliteConnection), CType(Tran, SqliteTransaction))
                For Each Key In Params.Keys
                    Cmd.Parameters.AddWithValue("@" & Key, Params(Key))
                Next
                Dim Result As New DataTable
                Using Adapter As New SqliteDataAdapter(Cmd)
                    Adapter.Fill(Result)
                End Using
                Return Result
            End Using
        End Function

        ''' <summary>
        ''' The StoredProcedure row kept under that name: its Body, RootTag and RowTag.
        ''' </summary>
        Friend Shared Function Procedure(ByVal Con As DbConnection, ByVal ProcedureName As String) As DataRow
            Dim Rows = Query(Con, "SELECT * FROM StoredProcedure WHERE Name = @Name", New Hashtable From {{"Name", ProcedureName}}).Rows
            If Rows.Count = 0 Then Throw New InvalidOperationException("Could not find stored procedure '" & ProcedureName & "'.")
            Return Rows(0)
        End Function

        Friend Shared Function RunProcedure(ByVal Con As DbConnection, ByVal ProcedureName As String, ByVal Params As Hashtable, Optional ByVal Tran As DbTransaction = Nothing) As DataTable
            Return Query(Con, Procedure(Con, ProcedureName)("Body").ToString(), Params, Tran)
        End Function

        ''' <summary>
        ''' The procedure's rows as &lt;RootTag&gt;&lt;RowTag column="value" .../&gt;...&lt;/RootTag&gt;,
        ''' a null leaving out its attribute; when no row matches, plain error text.
        ''' </summary>
        Friend Shared Function ProcedureXml(ByVal Con As DbConnection, ByVal ProcedureName As String, ByVal Params As Hashtable) As String
            Dim Tags = Procedure(Con, ProcedureName)
            Dim Rows = Query(Con, Tags("Body").ToString(), Params).Rows
            If Rows.Count = 0 Then Return "No record found"
            Return New XElement(Tags("RootTag").ToString(),
                From Row As DataRow In Rows Select New XElement(Tags("RowTag").ToString(),
                    From Column As DataColumn In Row.Table.Columns Where Not Row.IsNull(Column) Select New XAttribute(Column.ColumnName, Row(Column)))).ToString(SaveOptions.DisableFormatting)
        End Function

    End Class

End Namespace
