' Stand-in for the tianapi data service: TianApi.exe PORT KEY answers, on that port, the requests that
' reach it as a web proxy, from data.json beside it, until the process is ended.
Module Program
    Sub Main(args As String())
        Using server As New TianApiServer(CInt(args(0)), args(1))
            Console.WriteLine("tianapi stand-in on port {0}", args(0))
            Threading.Thread.Sleep(Threading.Timeout.Infinite)
        End Using
    End Sub
End Module
