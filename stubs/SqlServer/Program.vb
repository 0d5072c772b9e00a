' Stand-in for SQL Server (not the vendor's code): listens on 127.0.0.1 at the given port and serves each
' connection on its own thread; SQL scripts named with --script are run first (USE and GO allowed).
'   SqlServer --port 14330 --data DIR [--script FILE]...
Imports System.Net
Imports System.Net.Sockets
Imports System.Threading

Module Program
    Function Main(args As String()) As Integer
        Dim port = 14330
        Dim dataFolder = "data"
        Dim scripts As New List(Of String)
        For i = 0 To args.Length - 2 Step 2
            Select Case args(i)
                Case "--port" : port = CInt(args(i + 1))
                Case "--data" : dataFolder = args(i + 1)
                Case "--script" : scripts.Add(args(i + 1))
            End Select
        Next
        Directory.CreateDirectory(dataFolder)
        For Each script In scripts
            Using engine As New Engine(dataFolder, "master")
                For Each batch In Regex.Split(File.ReadAllText(script), "^\s*GO\s*$", RegexOptions.Multiline Or RegexOptions.IgnoreCase)
                    engine.Execute(batch, New Dictionary(Of String, Object))
                Next
            End Using
        Next
        Dim listener As New TcpListener(IPAddress.Loopback, port)
        listener.Start()
        Console.WriteLine("SQL Server stand-in listening on 127.0.0.1:" & port)
        Do
            Dim client = listener.AcceptTcpClient()
            Dim session As New TdsSession(client, dataFolder)
            Dim thread As New Thread(AddressOf session.Run) With {.IsBackground = True}
            thread.Start()
        Loop
    End Function
End Module
