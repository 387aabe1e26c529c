' Signs in, opens and closes a cheque lot, reads the lots of a day, and makes one call as
' Begin/End and one as XAsync with its XCompleted event. The address comes from App.config.
Public Module Program

    Public Sub Main()
        Dim proxy As New WsCheques()
        Console.WriteLine("Service: " & proxy.Url)

        Dim ticket As IDTicket = proxy.ObtenLogin("cajero7", 3, "127.0.0.1")
        Console.WriteLine("ObtenLogin: ticket for project " & ticket.ProyectoID & " from " & ticket.IP)

        Dim lote As New CLoteCheques() With {.SecLote = "A-001", .SucursalID = 120, .TipoLoteID = 1, .MonedaID = 1, .FechaProceso = Date.Today}
        Dim loteID As Integer = proxy.NuevoLoteCheques(ticket, 3, lote)
        Console.WriteLine("NuevoLoteCheques: lot " & loteID)
        Console.WriteLine("CierraLote: " & proxy.CierraLote(ticket, 3, loteID))

        Dim lotes As DataSet = proxy.GetLotesXFecha(ticket, 3, Date.Today, 120, 1, 1)
        Dim row As DataRow = lotes.Tables(0).Rows(0)
        For Each column As DataColumn In lotes.Tables(0).Columns
            Console.WriteLine("GetLotesXFecha: " & column.ColumnName & " = " & row(column).ToString())
        Next

        Dim pending As IAsyncResult = proxy.BeginAbreLote(ticket, 3, loteID, Nothing, Nothing)
        Console.WriteLine("BeginAbreLote/EndAbreLote: " & proxy.EndAbreLote(pending))

        Dim done As New ManualResetEvent(False)
        AddHandler proxy.ModificaEstadoXLoteCompleted,
            Sub(sender As Object, e As ModificaEstadoXLoteCompletedEventArgs)
                Console.WriteLine("ModificaEstadoXLoteAsync (" & e.UserState.ToString() & "): " & e.Result)
                done.Set()
            End Sub
        proxy.ModificaEstadoXLoteAsync(ticket, 3, loteID, 2, "cambio de estado")
        done.WaitOne()
    End Sub

End Module
