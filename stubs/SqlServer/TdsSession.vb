' Stand-in for SQL Server (not to be had here): one client connection, speaking as much of the TDS
' protocol as System.Data.SqlClient uses: PRELOGIN, LOGIN7, SQL batches, sp_executesql calls and
' attention requests.
Imports System.Collections.Generic
Imports System.IO
Imports System.Net.Sockets
Imports System.Text
Imports Microsoft.Data.Sqlite

Friend Class TdsSession

    Private Const MESSAGE_SQLBATCH As Byte = 1
    Private Const MESSAGE_RPC As Byte = 3
    Private Const MESSAGE_ATTENTION As Byte = 6
    Private Const MESSAGE_LOGIN7 As Byte = 16
    Private Const MESSAGE_PRELOGIN As Byte = 18
    Private Const PROC_EXECUTESQL As UShort = 10

    Private mClient As TcpClient
    Private mConnectionString As String
    Private mStream As NetworkStream
    Private mPacketSize As Integer = 4096

    Public Sub New(ByVal Client As TcpClient, ByVal ConnectionString As String)
        mClient = Client
        mConnectionString = ConnectionString
    End Sub

    Public Sub Run()
        Try
            mStream = mClient.GetStream()
            Using oDatabase As New SqliteConnection(mConnectionString)
                oDatabase.Open()
                Dim oRunner As New SqlRunner(oDatabase)
                Dim bType As Byte
                Dim aMessage As Byte() = ReadMessage(bType)
                While aMessage IsNot Nothing
                    Dim oResponse As New TdsResponse
                    Select Case bType
                        Case MESSAGE_PRELOGIN
                            PreLogin(oResponse)
                        Case MESSAGE_LOGIN7
                            Login(aMessage, oResponse)
                        Case MESSAGE_SQLBATCH
                            Dim iHeaders As Integer = BitConverter.ToInt32(aMessage, 0)
                            Dim bOk As Boolean = oRunner.Run(Encoding.Unicode.GetString(aMessage, iHeaders, aMessage.Length - iHeaders), New Dictionary(Of String, Object), TdsResponse.TOKEN_DONE, oResponse)
                            oResponse.Done(TdsResponse.TOKEN_DONE, If(bOk, TdsResponse.DONE_FINAL, TdsResponse.DONE_ERROR), 0, 0)
                        Case MESSAGE_RPC
                            Rpc(aMessage, oRunner, oResponse)
                        Case MESSAGE_ATTENTION
                            ' Every request is answered in full before the next is read, so there
                            ' is nothing left to cancel: the attention is only acknowledged.
                            oResponse.Done(TdsResponse.TOKEN_DONE, TdsResponse.DONE_ATTN, 0, 0)
                        Case Else
                            oResponse.Error(50000, "The SQL Server stand-in does not handle TDS message type " & bType & ".")
                            oResponse.Done(TdsResponse.TOKEN_DONE, TdsResponse.DONE_ERROR, 0, 0)
                    End Select
                    oResponse.Send(mStream, mPacketSize)
                    aMessage = ReadMessage(bType)
                End While
            End Using
        Catch ex As IOException
            ' The client went away.
        Catch ex As SocketException
        Finally
            mClient.Close()
        End Try
    End Sub

    ''' <summary>
    ''' Reads the packets of one message, or Nothing once the client has closed the connection. The
    ''' reset flag that a pooled connection sets needs no action: a session keeps no state besides
    ''' its SQLite connection.
    ''' </summary>
    Private Function ReadMessage(ByRef MessageType As Byte) As Byte()
        Dim oBody As New MemoryStream
        Dim aHeader(7) As Byte
        Do
            If Not ReadFully(aHeader) Then Return Nothing
            MessageType = aHeader(0)
            Dim aData(((CInt(aHeader(2)) << 8) Or aHeader(3)) - 9) As Byte
            If Not ReadFully(aData) Then Return Nothing
            oBody.Write(aData, 0, aData.Length)
            If (aHeader(1) And 1) <> 0 Then Return oBody.ToArray()
        Loop
    End Function

    Private Function ReadFully(ByVal Buffer As Byte()) As Boolean
        Dim iRead As Integer = 0
        While iRead < Buffer.Length
            Dim iCount As Integer = mStream.Read(Buffer, iRead, Buffer.Length - iRead)
            If iCount = 0 Then Return False
            iRead += iCount
        End While
        Return True
    End Function

    ''' <summary>
    ''' Answers with the server version, no encryption (not supported), the instance accepted and
    ''' no MARS.
    ''' </summary>
    Private Sub PreLogin(ByVal Response As TdsResponse)
        Dim aOptions As Byte()() = {New Byte() {15, 0, 7, 208, 0, 0}, New Byte() {2}, New Byte() {0}, New Byte() {}, New Byte() {0}}
        Dim iOffset As Integer = aOptions.Length * 5 + 1
        For i As Integer = 0 To aOptions.Length - 1
            Response.Bytes(New Byte() {CByte(i), CByte(iOffset >> 8), CByte(iOffset And &HFF), 0, CByte(aOptions(i).Length)})
            iOffset += aOptions(i).Length
        Next
        Response.Bytes(New Byte() {&HFF})
        For Each aOption As Byte() In aOptions
            Response.Bytes(aOption)
        Next
    End Sub

    ''' <summary>
    ''' Any login is accepted. The client's TDS version, packet size and database are taken as asked.
    ''' </summary>
    Private Sub Login(ByVal Message As Byte(), ByVal Response As TdsResponse)
        Dim iVersion As UInteger = BitConverter.ToUInt32(Message, 4)
        Dim iPacketSize As Integer = BitConverter.ToInt32(Message, 8)
        Dim sDatabase As String = Encoding.Unicode.GetString(Message, BitConverter.ToUInt16(Message, 68), BitConverter.ToUInt16(Message, 70) * 2)
        If sDatabase = "" Then sDatabase = "master"
        Response.LoginAck(If(iVersion > &H74000004UI, &H74000004UI, iVersion))
        Response.EnvChange(1, sDatabase, "master")
        Response.EnvChangeCollation()
        If iPacketSize >= 512 Then
            Response.EnvChange(4, iPacketSize.ToString(), mPacketSize.ToString())
            mPacketSize = iPacketSize
        End If
        Response.Done(TdsResponse.TOKEN_DONE, TdsResponse.DONE_FINAL, 0, 0)
    End Sub

    ''' <summary>
    ''' Runs an sp_executesql call: the statement, the parameter declarations, then the values.
    ''' </summary>
    Private Sub Rpc(ByVal Message As Byte(), ByVal Runner As SqlRunner, ByVal Response As TdsResponse)
        Dim oReader As New BinaryReader(New MemoryStream(Message))
        oReader.BaseStream.Position = oReader.ReadInt32()
        Dim bOk As Boolean = False
        Try
            Dim iNameLength As UShort = oReader.ReadUInt16()
            Dim sProcedure As String
            If iNameLength = &HFFFFUS Then
                sProcedure = If(oReader.ReadUInt16() = PROC_EXECUTESQL, "sp_executesql", "procedure id")
            Else
                sProcedure = Encoding.Unicode.GetString(oReader.ReadBytes(iNameLength * 2))
            End If
            If Not String.Equals(sProcedure, "sp_executesql", StringComparison.OrdinalIgnoreCase) Then
                Throw New NotSupportedException("The SQL Server stand-in runs sp_executesql only, not " & sProcedure & ".")
            End If
            oReader.ReadUInt16()

            Dim sStatement As String = Nothing
            Dim oParameters As New Dictionary(Of String, Object)(StringComparer.OrdinalIgnoreCase)
            Dim iIndex As Integer = 0
            While oReader.BaseStream.Position < oReader.BaseStream.Length
                Dim sName As String = Encoding.Unicode.GetString(oReader.ReadBytes(oReader.ReadByte() * 2))
                oReader.ReadByte()
                Dim oValue As Object = ReadParameterValue(oReader)
                If iIndex = 0 Then
                    sStatement = CStr(oValue)
                ElseIf iIndex > 1 Then
                    oParameters(sName) = oValue
                End If
                iIndex += 1
            End While
            bOk = Runner.Run(sStatement, oParameters, TdsResponse.TOKEN_DONEINPROC, Response)
        Catch ex As Exception When TypeOf ex Is NotSupportedException OrElse TypeOf ex Is EndOfStreamException
            Response.Error(50000, ex.Message)
        End Try
        Response.ReturnStatus(If(bOk, 0, 1))
        Response.Done(TdsResponse.TOKEN_DONEPROC, If(bOk, TdsResponse.DONE_FINAL, TdsResponse.DONE_ERROR), 0, 0)
    End Sub

    ''' <summary>
    ''' Reads a parameter's type and value: bigint, int, float, datetime, varchar and nvarchar.
    ''' </summary>
    Private Shared Function ReadParameterValue(ByVal Reader As BinaryReader) As Object
        Dim bType As Byte = Reader.ReadByte()
        Select Case bType
            Case &H26, &H6D, &H6F
                ' intn, fltn, datetimen: the maximum length, then the length and the value.
                Reader.ReadByte()
                Select Case Reader.ReadByte()
                    Case 0
                        Return Nothing
                    Case 4
                        Return If(bType = &H26, CObj(Reader.ReadInt32()), CObj(CDbl(Reader.ReadSingle())))
                    Case 8
                        If bType = &H26 Then Return Reader.ReadInt64()
                        If bType = &H6D Then Return Reader.ReadDouble()
                        Return TdsResponse.ReadDateTime(Reader)
                End Select
            Case &HA7, &HE7
                ' varchar, nvarchar: the maximum length and collation, then the length and the text.
                Dim iMaxLength As UShort = Reader.ReadUInt16()
                Reader.ReadBytes(5)
                If iMaxLength <> &HFFFFUS Then
                    Dim iLength As UShort = Reader.ReadUInt16()
                    If iLength = &HFFFFUS Then Return Nothing
                    Dim aText As Byte() = Reader.ReadBytes(iLength)
                    Return If(bType = &HE7, Encoding.Unicode.GetString(aText), Encoding.GetEncoding(1252).GetString(aText))
                End If
        End Select
        Throw New NotSupportedException("The SQL Server stand-in does not take parameters of TDS type 0x" & bType.ToString("X2") & ".")
    End Function

End Class
