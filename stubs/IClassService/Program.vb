' Stand-in for the remote iClass service, which can't be had here. It hosts, on localhost, one
' class that answers the record, image batch and PDF calls of SelriVo's clients, from the small
' data file iclass-data.xml beside it.
Imports System.ServiceModel

Public Module Program

    Sub Main()
        Start()
        Console.WriteLine("iClass stand-in listening on http://localhost:8731/")
        Threading.Thread.Sleep(Threading.Timeout.Infinite)
    End Sub

    ''' <summary>
    ''' Opens the service at the addresses that app.config names, and at the path that Form2 fixes
    ''' in its Load (reached through http_proxy). Each address has a host of its own, as Mono's
    ''' listener answers only the first endpoint of a host. Each endpoint also holds a pool thread
    ''' while it waits, so the pool starts with enough threads for the replies.
    ''' </summary>
    Public Sub Start()
        Threading.ThreadPool.SetMinThreads(16, 16)
        Open(GetType(SelriVo.AYWSIClass.IIClassService), "iclassservice.svc")
        Open(GetType(SelriVo.AYWSIClassStream.IIClassStreamService), "iclassstreamservice.svc")
        Open(GetType(SelriVo.AYWSIClass.IIClassService), "evnovel/iclassservice.svc/iclassservice")
    End Sub

    Private Sub Open(ByVal contract As Type, ByVal path As String)
        Dim host As New ServiceHost(GetType(IClassStandIn), New Uri("http://localhost:8731/" & path))
        host.AddServiceEndpoint(contract, New BasicHttpBinding(), "")
        host.Open()
    End Sub

End Module
