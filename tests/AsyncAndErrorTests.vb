' The asynchronous calls (BeginX/EndX, XAsync with XCompleted, CancelAsync), then the
' error paths the jobs rest on.
Public Class AsyncAndErrorTests
    Inherits StandInTests

    Public Sub New(ByVal standIn As StandIn)
        MyBase.New(standIn)
    End Sub

    <Fact>
    Public Sub BeginAndEndCarryTheResultAndTheByRefValues()
        Assert.Equal(44, proxy.EndCierraLote(proxy.BeginCierraLote(ticket, 3, 41, Nothing, Nothing)))
        Dim resp As String = Nothing
        Dim pending As IAsyncResult = proxy.BeginConsulta_DMRepSob(ticket, 3, "0120", day, 1, 2, "sin datos", Nothing, "estado")
        Assert.Equal("estado", pending.AsyncState)
        Assert.Equal(2, Row(proxy.EndConsulta_DMRepSob(pending, resp))("MonedaID"))
        Assert.Equal("sin datos", resp)
    End Sub

    <Fact>
    Public Sub AsyncRaisesItsCompletedEventWithTheResultAndTheUserState()
        Dim done As New TaskCompletionSource(Of GetLotesXFechaCompletedEventArgs)
        AddHandler proxy.GetLotesXFechaCompleted, Sub(sender, e) done.SetResult(e)
        Dim state As New Object()
        proxy.GetLotesXFechaAsync(ticket, 3, day, 120, 1, 2, state)
        Dim args As GetLotesXFechaCompletedEventArgs = Completed(done)
        Assert.Same(state, args.UserState)
        Assert.Equal(120, Row(args.Result)("Sucursal"))
    End Sub

    <Fact>
    Public Sub CancelAsyncEndsAPendingCallAsCancelled()
        ' This listener accepts the connection but never replies, so the call stays pending and
        ' CancelAsync reaches a call still in flight.
        Dim silent As New TcpListener(IPAddress.Loopback, 0)
        silent.Start()
        Dim accepted As Task(Of TcpClient) = silent.AcceptTcpClientAsync()
        Dim waiting As New WsCheques() With {.Url = "http://127.0.0.1:" & CType(silent.LocalEndpoint, IPEndPoint).Port & "/WsCheques.asmx"}
        Dim done As New TaskCompletionSource(Of CierraLoteCompletedEventArgs)
        AddHandler waiting.CierraLoteCompleted, Sub(sender, e) done.SetResult(e)
        Dim state As New Object()
        waiting.CierraLoteAsync(ticket, 3, 41, state)
        ' Waiting for the accept makes sure the request has gone out before it is cancelled.
        Assert.True(accepted.Wait(20000))
        waiting.CancelAsync(state)
        Dim args As CierraLoteCompletedEventArgs = Completed(done)
        Assert.True(args.Cancelled)
        Assert.Same(state, args.UserState)
        silent.Stop()
    End Sub

    <Fact>
    Public Sub ACallWithoutATicketFailsInTheSyncEndAndCompletedForms()
        Assert.Contains("ticket", Assert.Throws(Of SoapException)(Function() proxy.CierraLote(Nothing, 3, 41)).Message)
        Dim pending As IAsyncResult = proxy.BeginCierraLote(Nothing, 3, 41, Nothing, Nothing)
        Assert.Throws(Of SoapException)(Function() proxy.EndCierraLote(pending))
        Dim done As New TaskCompletionSource(Of CierraLoteCompletedEventArgs)
        AddHandler proxy.CierraLoteCompleted, Sub(sender, e) done.SetResult(e)
        proxy.CierraLoteAsync(Nothing, 3, 41)
        Dim args As CierraLoteCompletedEventArgs = Completed(done)
        Assert.IsType(Of SoapException)(args.Error)
        ' When Error is set, reading Result throws TargetInvocationException instead of returning
        ' a value.
        Assert.Throws(Of TargetInvocationException)(Function() args.Result)
    End Sub

    <Fact>
    Public Sub ABooleanOperationGivenAnEmptyFieldAnswersFalse()
        ' The Boolean reply is False as soon as any argument arrives empty, zero or null.
        Assert.False(proxy.Update_RemesasStatus(ticket, 3, ""))
        Assert.False(proxy.ModificaEstadoXLote(ticket, 3, 41, 0))
        Assert.False(proxy.SaveArchivosGenerados(ticket, 3, Nothing))
    End Sub

    <Fact>
    Public Sub AnAddressWhereNothingListensRaisesWebException()
        ' Nothing listens at this port, so the connection itself fails before any SOAP exchange
        ' and no fault can arise.
        Dim nowhere As New WsCheques() With {.Url = "http://127.0.0.1:" & StandIn.FreePort() & "/WsCheques.asmx"}
        Assert.Throws(Of WebException)(Function() nowhere.GetMonedas(ticket, 3))
    End Sub

End Class
