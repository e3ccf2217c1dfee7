' Stand-in for SQL Server (not to be had here): runs a batch statement by statement on SQLite and
' writes each statement's rows and count as TDS tokens. Only the T-SQL spellings the program's own
' SQL uses are translated.
Imports System.Collections.Generic
Imports System.Globalization
Imports System.Text
Imports System.Text.RegularExpressions
Imports Microsoft.Data.Sqlite

Friend Class SqlRunner

    Private Const COMMAND_SELECT As UShort = &HC1
    Private Const COMMAND_INSERT As UShort = &HC3
    Private Const COMMAND_DELETE As UShort = &HC4
    Private Const COMMAND_UPDATE As UShort = &HC5

    Private mDatabase As SqliteConnection

    Public Sub New(ByVal Database As SqliteConnection)
        mDatabase = Database
    End Sub

    ''' <summary>
    ''' Runs each statement of the batch in turn. The first that fails ends the batch with an error
    ''' token carrying the database's message, and False is returned.
    ''' </summary>
    Public Function Run(ByVal Batch As String, ByVal Parameters As Dictionary(Of String, Object), ByVal DoneToken As Byte, ByVal Response As TdsResponse) As Boolean
        For Each sStatement As String In SplitStatements(Batch)
            Try
                RunStatement(sStatement, Parameters, DoneToken, Response)
            Catch ex As Exception When TypeOf ex Is SqliteException OrElse TypeOf ex Is FormatException OrElse TypeOf ex Is InvalidOperationException OrElse TypeOf ex Is InvalidCastException OrElse TypeOf ex Is OverflowException
                ' Every failure goes out as error number 50000 with SQLite's or .NET's message,
                ' and the batch stops at once. SQL Server sends each error's own number, and many
                ' of its errors end only the failing statement, letting the rest of the batch run.
                Response.Error(50000, ex.Message)
                Return False
            End Try
        Next
        Return True
    End Function

    Private Sub RunStatement(ByVal Statement As String, ByVal Parameters As Dictionary(Of String, Object), ByVal DoneToken As Byte, ByVal Response As TdsResponse)
        Dim sFirstWord As String = Regex.Match(Statement, "^\s*(\w+)").Groups(1).Value.ToUpperInvariant()
        Dim iCommand As UShort = 0
        Select Case sFirstWord
            Case "SELECT" : iCommand = COMMAND_SELECT
            Case "INSERT" : iCommand = COMMAND_INSERT
            Case "DELETE" : iCommand = COMMAND_DELETE
            Case "UPDATE" : iCommand = COMMAND_UPDATE
        End Select

        Using oCommand As SqliteCommand = mDatabase.CreateCommand()
            oCommand.CommandText = Translate(Statement)
            For Each oParameter As KeyValuePair(Of String, Object) In Parameters
                If Regex.IsMatch(Statement, Regex.Escape(oParameter.Key) & "\b", RegexOptions.IgnoreCase) Then
                    oCommand.Parameters.AddWithValue(oParameter.Key, ToSqlite(oParameter.Value))
                End If
            Next
            Using oReader As SqliteDataReader = oCommand.ExecuteReader()
                If oReader.FieldCount = 0 Then
                    Dim iCount As Integer = oReader.RecordsAffected
                    Response.Done(DoneToken, TdsResponse.DONE_MORE Or If(iCommand <> 0 AndAlso iCount >= 0, TdsResponse.DONE_COUNT, 0US), iCommand, Math.Max(iCount, 0))
                    Return
                End If

                Dim aNames(oReader.FieldCount - 1) As String
                Dim aDeclared(oReader.FieldCount - 1) As String
                For i As Integer = 0 To aNames.Length - 1
                    aNames(i) = oReader.GetName(i)
                    aDeclared(i) = oReader.GetDataTypeName(i).ToUpperInvariant()
                Next
                Dim oRows As New List(Of Object())
                While oReader.Read()
                    Dim aValues(aNames.Length - 1) As Object
                    oReader.GetValues(aValues)
                    oRows.Add(aValues)
                End While

                Dim aTypes(aNames.Length - 1) As ColumnType
                For i As Integer = 0 To aNames.Length - 1
                    aTypes(i) = ColumnTypeOf(aDeclared(i), oRows, i)
                Next
                Response.ColumnMetadata(aNames, aTypes)
                For Each aValues As Object() In oRows
                    Response.Row(aValues, aTypes)
                Next
                Response.Done(DoneToken, TdsResponse.DONE_MORE Or TdsResponse.DONE_COUNT, COMMAND_SELECT, oRows.Count)
            End Using
        End Using
    End Sub

    ''' <summary>
    ''' The column's SQL Server type from its declared type; for an expression, which SQLite gives
    ''' no declared type, from its first value that is not NULL.
    ''' </summary>
    Private Shared Function ColumnTypeOf(ByVal Declared As String, ByVal Rows As List(Of Object()), ByVal Column As Integer) As ColumnType
        ' Any declared type containing INT is sent as bigint, so an int column reaches the client
        ' as a 64-bit integer, unlike SQL Server, which returns each column in its declared type.
        If Declared.Contains("INT") Then Return ColumnType.BigInt
        If Declared.Contains("FLOAT") OrElse Declared.Contains("REAL") OrElse Declared.Contains("DOUBLE") Then Return ColumnType.Float
        If Declared.Contains("DATE") Then Return ColumnType.DateTime
        If Declared.Contains("CHAR") OrElse Declared.Contains("TEXT") Then Return ColumnType.NVarChar
        For Each aValues As Object() In Rows
            If TypeOf aValues(Column) Is Long Then Return ColumnType.BigInt
            If TypeOf aValues(Column) Is Double Then Return ColumnType.Float
            If aValues(Column) IsNot DBNull.Value Then Exit For
        Next
        Return ColumnType.NVarChar
    End Function

    ''' <summary>
    ''' Dates are kept as text that sorts in time order, to the millisecond.
    ''' </summary>
    Private Shared Function ToSqlite(ByVal Value As Object) As Object
        If Value Is Nothing Then Return DBNull.Value
        If TypeOf Value Is Date Then Return CDate(Value).ToString("yyyy-MM-dd HH:mm:ss.fff", CultureInfo.InvariantCulture)
        Return Value
    End Function

    Public Shared Function Translate(ByVal Sql As String) As String
        Sql = Regex.Replace(Sql, "\bBIGINT\s+IDENTITY\s*\(\s*1\s*,\s*1\s*\)\s+PRIMARY\s+KEY", "INTEGER PRIMARY KEY AUTOINCREMENT", RegexOptions.IgnoreCase)
        Sql = Regex.Replace(Sql, "\bISNULL\s*\(", "IFNULL(", RegexOptions.IgnoreCase)
        Return Regex.Replace(Sql, "\bSCOPE_IDENTITY\s*\(\s*\)", "last_insert_rowid()", RegexOptions.IgnoreCase)
    End Function

    ''' <summary>
    ''' Splits a batch at the semicolons that stand outside quotes, brackets and comments.
    ''' </summary>
    Public Shared Function SplitStatements(ByVal Batch As String) As List(Of String)
        Dim oStatements As New List(Of String)
        Dim oCurrent As New StringBuilder
        Dim cClose As Char = Nothing
        Dim i As Integer = 0
        While i < Batch.Length
            Dim c As Char = Batch(i)
            If cClose <> Nothing Then
                If c = cClose Then cClose = Nothing
            ElseIf c = "'"c OrElse c = """"c Then
                cClose = c
            ElseIf c = "["c Then
                cClose = "]"c
            ElseIf c = "-"c AndAlso i + 1 < Batch.Length AndAlso Batch(i + 1) = "-"c Then
                cClose = ControlChars.Lf
            ElseIf c = ";"c Then
                If oCurrent.ToString().Trim() <> "" Then oStatements.Add(oCurrent.ToString())
                oCurrent.Clear()
                i += 1
                Continue While
            End If
            oCurrent.Append(c)
            i += 1
        End While
        If oCurrent.ToString().Trim() <> "" Then oStatements.Add(oCurrent.ToString())
        Return oStatements
    End Function

End Class
