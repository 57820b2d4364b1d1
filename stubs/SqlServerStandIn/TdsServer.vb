' SQL Server stand-in (not SQL Server itself): listens on 127.0.0.1 and serves each client
' connection on its own thread, one SQLite file per database in the data folder.
Imports System.Net
Imports System.Net.Sockets
Imports System.Threading

Public Class TdsServer

    Private ReadOnly listener As TcpListener
    Private ReadOnly dataFolder As String
    Private ReadOnly clients As New List(Of TcpClient)

    ''' <summary>Port 0 takes a free port; Port tells which once started.</summary>
    Public Sub New(ByVal port As Integer, ByVal dataFolder As String)
        Me.dataFolder = dataFolder
        listener = New TcpListener(IPAddress.Loopback, port)
    End Sub

    Public ReadOnly Property Port As Integer
        Get
            Return CType(listener.LocalEndpoint, IPEndPoint).Port
        End Get
    End Property

    Public Sub Start()
        listener.Start()
        Dim t As New Thread(AddressOf AcceptClients) With {.IsBackground = True}
        t.Start()
    End Sub

    Public Sub [Stop]()
        listener.Stop()
        SyncLock clients
            For Each c As TcpClient In clients
                c.Close()
            Next
        End SyncLock
    End Sub

    Private Sub AcceptClients()
        Try
            Do
                Dim client As TcpClient = listener.AcceptTcpClient
                SyncLock clients
                    clients.Add(client)
                End SyncLock
                Dim t As New Thread(Sub() Serve(client)) With {.IsBackground = True}
                t.Start()
            Loop
        Catch ex As SocketException
        Catch ex As ObjectDisposedException
        End Try
    End Sub

    Private Sub Serve(ByVal client As TcpClient)
        Try
            Using session As New TdsSession(client.GetStream, dataFolder)
                session.Run()
            End Using
        Catch ex As IOException
        Catch ex As ObjectDisposedException
        Catch ex As ThreadAbortException
        Catch ex As Exception
            Console.Error.WriteLine("SqlServerStandIn: " & ex.ToString)
        Finally
            client.Close()
            SyncLock clients
                clients.Remove(client)
            End SyncLock
        End Try
    End Sub

End Class
