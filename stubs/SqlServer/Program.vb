' Stand-in for SQL Server, which can't be had here. It listens on TCP on this machine and speaks the
' part of the TDS protocol that SqlClient uses: PRELOGIN (no encryption), LOGIN7, SQL batches and RPC
' requests (sp_executesql with typed parameters). The SQL goes on to SQLite through Mono.Data.Sqlite,
' one database file per catalog in the data folder; a new catalog is made from schema.sql.
'
' mono SqlServer.exe --user sa --password secret --data DIR --catalog NAME [--catalog NAME2] [--port 1433]
Imports System.Net
Imports System.Net.Sockets
Imports System.Threading

Module Program
    Public User As String = "sa"
    Public Password As String = ""
    Public DataFolder As String = "data"

    Function Main(ByVal args As String()) As Integer
        Dim port As Integer = 1433
        Dim catalogs As New List(Of String)
        For i As Integer = 0 To args.Length - 2 Step 2
            Select Case args(i)
                Case "--port" : port = CInt(args(i + 1))
                Case "--user" : User = args(i + 1)
                Case "--password" : Password = args(i + 1)
                Case "--data" : DataFolder = args(i + 1)
                Case "--catalog" : catalogs.Add(args(i + 1))
            End Select
        Next
        Directory.CreateDirectory(DataFolder)
        Store.Setup()
        For Each name As String In catalogs
            Store.CreateCatalog(name)
        Next
        Dim listener As New TcpListener(IPAddress.Loopback, port)
        listener.Start()
        Console.WriteLine("SQL Server stand-in listening on 127.0.0.1," & port)
        Do
            Dim client As TcpClient = listener.AcceptTcpClient()
            Dim t As New Thread(Sub() Call New TdsSession(client).Run())
            t.IsBackground = True
            t.Start()
        Loop
    End Function
End Module
