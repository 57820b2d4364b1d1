' SQL Server stand-in (not SQL Server itself), for running the project's table adapters here.
'   mono SqlServerStandIn.exe <port> <datafolder>                        serves on 127.0.0.1:<port>
'   mono SqlServerStandIn.exe --script <datafolder> <database> <file.sql>  runs a T-SQL script
Module Program

    Function Main(ByVal args() As String) As Integer
        If args.Length = 4 AndAlso args(0) = "--script" Then
            Database.RunScript(args(1), args(2), File.ReadAllText(args(3)))
            Return 0
        End If
        If args.Length <> 2 Then
            Console.Error.WriteLine("usage: SqlServerStandIn.exe <port> <datafolder> | --script <datafolder> <database> <file.sql>")
            Return 2
        End If
        Dim server As New TdsServer(CInt(args(0)), args(1))
        server.Start()
        Console.WriteLine("SqlServerStandIn listening on 127.0.0.1:" & server.Port)
        Threading.Thread.Sleep(Threading.Timeout.Infinite)
        Return 0
    End Function

End Module
