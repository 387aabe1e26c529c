' Starts the WsCheques stand-in (stubs/WsChequesStandIn) in-process on a free port of this machine
' and hands out proxies whose Url points at it.
Public Class StandIn
    Implements IDisposable

    Private ReadOnly service As New WsChequesStandIn.StandInService()
    Public ReadOnly Url As String

    Public Sub New()
        Dim probe As New TcpListener(IPAddress.Loopback, 0)
        probe.Start()
        Dim port As Integer = CType(probe.LocalEndpoint, IPEndPoint).Port
        probe.Stop()
        service.Start("http://127.0.0.1:" & port & "/")
        Url = "http://127.0.0.1:" & port & "/WsCheques.asmx"
    End Sub

    Public Function Proxy() As WsCheques
        Return New WsCheques() With {.Url = Url}
    End Function

    Public Shared Function Ticket() As IDTicket
        Return New IDTicket() With {.UsrID = "cajero7", .ProyectoID = 3}
    End Function

    Public Sub Dispose() Implements IDisposable.Dispose
        service.Stop()
    End Sub

End Class
