' Starts the WsCheques stand-in (stubs/WsChequesStandIn) in-process on a free port of this machine
' and hands out proxies whose Url points at it.
Public Class StandIn
    Implements IDisposable

    Private ReadOnly service As New WsChequesStandIn.StandInService()
    Public ReadOnly Url As String

    Public Sub New()
        Dim port As Integer = FreePort()
        service.Start("http://127.0.0.1:" & port & "/")
        Url = "http://127.0.0.1:" & port & "/WsCheques.asmx"
    End Sub

    Public Shared Function FreePort() As Integer
        Dim probe As New TcpListener(IPAddress.Loopback, 0)
        probe.Start()
        Dim port As Integer = CType(probe.LocalEndpoint, IPEndPoint).Port
        probe.Stop()
        Return port
    End Function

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

' A test class against the stand-in: its proxy, a ticket and a day to send.
Public MustInherit Class StandInTests
    Implements IClassFixture(Of StandIn)

    Protected ReadOnly proxy As WsCheques
    Protected ReadOnly ticket As IDTicket = StandIn.Ticket()
    Protected ReadOnly day As New Date(2026, 12, 15)

    Protected Sub New(ByVal standIn As StandIn)
        proxy = standIn.Proxy()
    End Sub

End Class

' What the tests read replies with: the stand-in's one DataSet row, and the args of an XCompleted event.
Public Module Replies

    Public Function Row(ByVal data As DataSet) As DataRow
        Return data.Tables("Table").Rows(0)
    End Function

    Public Function Completed(Of T)(ByVal done As TaskCompletionSource(Of T)) As T
        Assert.True(done.Task.Wait(20000))
        Return done.Task.Result
    End Function

End Module
