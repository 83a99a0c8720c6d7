' A stand-in for SQL Server, for this project's tests and example (not a product).
' dotnet run --project stubs/SqlServer [-- PORT]: serves TDS on localhost until Enter or Ctrl+C.

Public Module Program

    Public Sub Main(ByVal args As String())
        Dim port As Integer = If(args.Length > 0, CInt(args(0)), 1433)
        Dim server As New SqlServerStandIn
        server.Start(port)
        Console.WriteLine("SQL Server stand-in listening on localhost:" & port & " (Enter or Ctrl+C stops it).")
        Dim stopped As New ManualResetEvent(False)
        AddHandler Console.CancelKeyPress, Sub(sender, e)
                                                e.Cancel = True
                                                stopped.Set()
                                            End Sub
        If Not Console.IsInputRedirected Then
            Dim reading As New Thread(Sub()
                                          Console.ReadLine()
                                          stopped.Set()
                                      End Sub) With {.IsBackground = True}
            reading.Start()
        End If
        stopped.WaitOne()
        server.Stop()
    End Sub

End Module
