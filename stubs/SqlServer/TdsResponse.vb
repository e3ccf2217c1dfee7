' Stand-in for SQL Server (not to be had here): builds the tokens of a TDS reply message and sends
' it in packets of the session's size.
Imports System.IO
Imports System.Text

Friend Class TdsResponse

    Public Const DONE_FINAL As UShort = &H0
    Public Const DONE_MORE As UShort = &H1
    Public Const DONE_ERROR As UShort = &H2
    Public Const DONE_COUNT As UShort = &H10
    Public Const DONE_ATTN As UShort = &H20

    Public Const TOKEN_DONE As Byte = &HFD
    Public Const TOKEN_DONEPROC As Byte = &HFE
    Public Const TOKEN_DONEINPROC As Byte = &HFF

    ' SQL_Latin1_General_CP1_CI_AS: code page 1252, the code page varchar parameters arrive in.
    Public Shared ReadOnly Collation As Byte() = {&H9, &H4, &HD0, &H0, &H34}

    Private mBuffer As New MemoryStream
    Private mWriter As New BinaryWriter(mBuffer)

    Public Sub Bytes(ByVal Data As Byte())
        mWriter.Write(Data)
    End Sub

    Private Sub BVarchar(ByVal Text As String)
        mWriter.Write(CByte(Text.Length))
        mWriter.Write(Encoding.Unicode.GetBytes(Text))
    End Sub

    Private Sub UsVarchar(ByVal Text As String)
        mWriter.Write(CUShort(Text.Length))
        mWriter.Write(Encoding.Unicode.GetBytes(Text))
    End Sub

    Public Sub LoginAck(ByVal TdsVersion As UInteger)
        Dim sProgram As String = "SQL Server stand-in"
        mWriter.Write(CByte(&HAD))
        mWriter.Write(CUShort(1 + 4 + 1 + sProgram.Length * 2 + 4))
        mWriter.Write(CByte(1))
        ' The version goes high byte first here.
        mWriter.Write(New Byte() {CByte(TdsVersion >> 24), CByte((TdsVersion >> 16) And &HFF), CByte((TdsVersion >> 8) And &HFF), CByte(TdsVersion And &HFF)})
        BVarchar(sProgram)
        mWriter.Write(New Byte() {15, 0, 7, 208})
    End Sub

    Public Sub EnvChange(ByVal Type As Byte, ByVal NewValue As String, ByVal OldValue As String)
        mWriter.Write(CByte(&HE3))
        mWriter.Write(CUShort(1 + 1 + NewValue.Length * 2 + 1 + OldValue.Length * 2))
        mWriter.Write(Type)
        BVarchar(NewValue)
        BVarchar(OldValue)
    End Sub

    Public Sub EnvChangeCollation()
        mWriter.Write(CByte(&HE3))
        mWriter.Write(CUShort(1 + 1 + Collation.Length + 1))
        mWriter.Write(CByte(7))
        mWriter.Write(CByte(Collation.Length))
        mWriter.Write(Collation)
        mWriter.Write(CByte(0))
    End Sub

    Public Sub Done(ByVal Token As Byte, ByVal Status As UShort, ByVal Command As UShort, ByVal Count As Long)
        mWriter.Write(Token)
        mWriter.Write(Status)
        mWriter.Write(Command)
        mWriter.Write(Count)
    End Sub

    Public Sub ReturnStatus(ByVal Value As Integer)
        mWriter.Write(CByte(&H79))
        mWriter.Write(Value)
    End Sub

    Public Sub [Error](ByVal Number As Integer, ByVal Message As String)
        Dim sServer As String = Environment.MachineName
        mWriter.Write(CByte(&HAA))
        mWriter.Write(CUShort(4 + 1 + 1 + 2 + Message.Length * 2 + 1 + sServer.Length * 2 + 1 + 4))
        mWriter.Write(Number)
        mWriter.Write(CByte(1))
        mWriter.Write(CByte(16))
        UsVarchar(Message)
        BVarchar(sServer)
        BVarchar("")
        mWriter.Write(1)
    End Sub

    Public Sub ColumnMetadata(ByVal Names As String(), ByVal Types As ColumnType())
        mWriter.Write(CByte(&H81))
        mWriter.Write(CUShort(Names.Length))
        ' Every column is described with user type 0 and as nullable, whether or not it can hold
        ' NULL, unlike SQL Server, which sends each column's real nullability and flags.
        For i As Integer = 0 To Names.Length - 1
            mWriter.Write(0UI)
            ' Nullable.
            mWriter.Write(CUShort(1))
            Select Case Types(i)
                Case ColumnType.BigInt
                    mWriter.Write(New Byte() {&H26, 8})
                Case ColumnType.Float
                    mWriter.Write(New Byte() {&H6D, 8})
                Case ColumnType.DateTime
                    mWriter.Write(New Byte() {&H6F, 8})
                Case Else
                    ' Every text column is declared as nvarchar of 8000 bytes with the one fixed
                    ' collation, whatever the column's declared length or collation.
                    mWriter.Write(CByte(&HE7))
                    mWriter.Write(CUShort(8000))
                    mWriter.Write(Collation)
            End Select
            BVarchar(Names(i))
        Next
    End Sub

    Public Sub Row(ByVal Values As Object(), ByVal Types As ColumnType())
        ' A value that cannot be sent takes back the part of the row already written, so the
        ' error token that follows stands after whole rows.
        Dim lStart As Long = mBuffer.Length
        Try
            mWriter.Write(CByte(&HD1))
            For i As Integer = 0 To Values.Length - 1
                Dim oValue As Object = Values(i)
                Dim bNull As Boolean = oValue Is Nothing OrElse TypeOf oValue Is DBNull
                Select Case Types(i)
                    Case ColumnType.BigInt, ColumnType.Float, ColumnType.DateTime
                        If bNull Then
                            mWriter.Write(CByte(0))
                        Else
                            mWriter.Write(CByte(8))
                            If Types(i) = ColumnType.BigInt Then
                                mWriter.Write(Convert.ToInt64(oValue, Globalization.CultureInfo.InvariantCulture))
                            ElseIf Types(i) = ColumnType.Float Then
                                mWriter.Write(Convert.ToDouble(oValue, Globalization.CultureInfo.InvariantCulture))
                            Else
                                WriteDateTime(Date.Parse(Convert.ToString(oValue, Globalization.CultureInfo.InvariantCulture), Globalization.CultureInfo.InvariantCulture))
                            End If
                        End If
                    Case Else
                        If bNull Then
                            mWriter.Write(&HFFFFUS)
                        Else
                            Dim aText As Byte() = Encoding.Unicode.GetBytes(Convert.ToString(oValue, Globalization.CultureInfo.InvariantCulture))
                            ' Text over 8000 bytes fails the statement here, where SQL Server
                            ' would send a longer value as an nvarchar(max) column in chunks.
                            If aText.Length > 8000 Then
                                Throw New InvalidOperationException("A text value longer than 4000 characters cannot be returned.")
                            End If
                            mWriter.Write(CUShort(aText.Length))
                            mWriter.Write(aText)
                        End If
                End Select
            Next
        Catch
            mBuffer.SetLength(lStart)
            Throw
        End Try
    End Sub

    ''' <summary>
    ''' SQL Server's datetime: days since 1900-01-01, then the time of day in 1/300 seconds.
    ''' </summary>
    Private Sub WriteDateTime(ByVal Value As Date)
        Dim iDays As Integer = (Value.Date - New Date(1900, 1, 1)).Days
        Dim lTicks As Long = CLng(Math.Round(Value.TimeOfDay.Ticks * 300.0 / TimeSpan.TicksPerSecond))
        If lTicks >= 24L * 3600 * 300 Then
            iDays += 1
            lTicks = 0
        End If
        mWriter.Write(iDays)
        mWriter.Write(CUInt(lTicks))
    End Sub

    Public Shared Function ReadDateTime(ByVal Reader As BinaryReader) As Date
        Dim iDays As Integer = Reader.ReadInt32()
        Dim lTicks As UInteger = Reader.ReadUInt32()
        Return New Date(1900, 1, 1).AddDays(iDays).AddTicks(CLng(Math.Round(lTicks * CDbl(TimeSpan.TicksPerSecond) / 300.0)))
    End Function

    ''' <summary>
    ''' Sends the message as reply packets no larger than the session's packet size.
    ''' </summary>
    Public Sub Send(ByVal Output As Stream, ByVal PacketSize As Integer)
        Dim aData As Byte() = mBuffer.ToArray()
        Dim iOffset As Integer = 0
        Dim bPacket As Byte = 1
        Do
            Dim iLength As Integer = Math.Min(PacketSize - 8, aData.Length - iOffset)
            Dim bLast As Boolean = iOffset + iLength >= aData.Length
            ' The header's session id bytes are always 0, where SQL Server puts the id of the
            ' connection's session there.
            Dim aHeader As Byte() = {4, CByte(If(bLast, 1, 0)), CByte((iLength + 8) >> 8), CByte((iLength + 8) And &HFF), 0, 0, bPacket, 0}
            Output.Write(aHeader, 0, 8)
            Output.Write(aData, iOffset, iLength)
            iOffset += iLength
            bPacket = CByte((bPacket + 1) And &HFF)
            If bLast Then Exit Do
        Loop
        Output.Flush()
    End Sub

End Class

Friend Enum ColumnType
    BigInt
    Float
    DateTime
    NVarChar
End Enum
