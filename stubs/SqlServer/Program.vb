' A stand-in for SQL Server, for this project's example and tests only: no SQL Server can be had here.
' Usage: SqlServer <port> <SQLite database file> <schema script run when the file is new>
Module Program
    Sub Main(args As String())
        TdsServer.Start(CInt(args(0)), args(1), args(2))
        Console.WriteLine("SQL Server stand-in listening on 127.0.0.1:" & args(0) & ", data in " & args(1))
        Thread.Sleep(Timeout.Infinite)
    End Sub
End Module
