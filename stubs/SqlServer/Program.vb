' Stand-in for SQL Server (not to be had here): listens on 127.0.0.1 and keeps the data in a
' SQLite file, creating its tables from the schema file when the file is new.
' Usage: SqlServer [--port 1433] [--database TALDANOR.db] [--schema Database.sql]
Imports System.IO
Imports System.Net
Imports System.Net.Sockets
Imports System.Threading
Imports Microsoft.Data.Sqlite

Module Program

    Function Main(ByVal args As String()) As Integer
        Dim iPort As Integer = 1433
        Dim sDatabase As String = "TALDANOR.db"
        Dim sSchema As String = "Database.sql"
        For i As Integer = 0 To args.Length - 2 Step 2
            Select Case args(i)
                Case "--port" : iPort = CInt(args(i + 1))
                Case "--database" : sDatabase = args(i + 1)
                Case "--schema" : sSchema = args(i + 1)
                Case Else
                    Console.Error.WriteLine("Unknown option " & args(i))
                    Return 2
            End Select
        Next
        System.Text.Encoding.RegisterProvider(System.Text.CodePagesEncodingProvider.Instance)

        Dim sConnectionString As String = New SqliteConnectionStringBuilder With {.DataSource = Path.GetFullPath(sDatabase)}.ToString()
        If Not File.Exists(sDatabase) Then
            Using oConnection As New SqliteConnection(sConnectionString)
                oConnection.Open()
                Using oCommand As SqliteCommand = oConnection.CreateCommand()
                    oCommand.CommandText = SqlRunner.Translate(File.ReadAllText(sSchema))
                    oCommand.ExecuteNonQuery()
                End Using
            End Using
        End If

        Dim oListener As New TcpListener(IPAddress.Loopback, iPort)
        oListener.Start()
        Console.WriteLine("SQL Server stand-in listening on 127.0.0.1:" & iPort & ", database " & Path.GetFullPath(sDatabase))
        Do
            Dim oClient As TcpClient = oListener.AcceptTcpClient()
            ' Whatever database a client names at login, every session opens this one SQLite file,
            ' unlike SQL Server, where each database named is a separate database.
            Dim oSession As New TdsSession(oClient, sConnectionString)
            Dim oThread As New Thread(AddressOf oSession.Run)
            oThread.IsBackground = True
            oThread.Start()
        Loop
    End Function

End Module
