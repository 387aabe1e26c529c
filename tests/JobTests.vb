' One test per job of the proxy, each through several of its operations against the stand-in:
' every value given comes back where the stand-in puts it (a DataSet column, a property, a
' name=value pair, the sum of the whole numbers sent, or a ByRef slot).
Public Class JobTests
    Inherits StandInTests

    Public Sub New(ByVal standIn As StandIn)
        MyBase.New(standIn)
    End Sub

    <Fact>
    Public Sub SignInAndTicket()
        Dim signedIn As IDTicket = proxy.ObtenLogin("cajero7", 3, "equipo1")
        Assert.Equal(3, signedIn.ProyectoID)
        Assert.Equal("equipo1", signedIn.IP)
        Dim respuesta As New Respuesta() With {.RespuestaID = "0"}
        Dim before As Date = Date.Now.AddSeconds(-1)
        Dim refreshed As IDTicket = StandIn.Ticket()
        ' Both arguments are ByRef. The ticket comes back as sent except for
        ' FechaHoraUltimoAcceso. The Respuesta keeps RespuestaID, and only DescripcionRespuesta is
        ' overwritten with the operation name.
        proxy.ActualizaTicket(refreshed, respuesta)
        Assert.Equal("cajero7", refreshed.UsrID)
        Assert.InRange(refreshed.FechaHoraUltimoAcceso, before, Date.Now.AddSeconds(1))
        Assert.Equal("0", respuesta.RespuestaID)
        Assert.Equal("ActualizaTicket", respuesta.DescripcionRespuesta)
        ' The same Respuesta is reused, so its description now names the latest operation.
        proxy.ValidarTicketCifrado("cifrado", respuesta)
        Assert.Equal("ValidarTicketCifrado", respuesta.DescripcionRespuesta)
        ' Here the ticket goes by value and only the Respuesta comes back. The column "cliente" is
        ' named after the parameter that carried the value.
        Dim parametros As DataRow = Row(proxy.ObtieneParametrosPeticion(ticket, "cliente1", 3, respuesta))
        Assert.Equal("cliente1", parametros("cliente"))
        Assert.Equal("ObtieneParametrosPeticion", respuesta.DescripcionRespuesta)
        Assert.Equal("cajero7", Row(proxy.SIRHXUsr(ticket, 3, "cajero7"))("UserID"))
        Assert.Equal("cajero7", Row(proxy.EsUsuarioCentralizadora(ticket, 3, "cajero7"))("UsrID"))
    End Sub

    <Fact>
    Public Sub StoredProcedureCall()
        ' Columns take the parameter names, so the procedure name and its parameter text come back
        ' in NombreSP and Parametros, and UsrID is added from the ticket.
        Dim result As DataRow = Row(proxy.ExecuteDataSet(ticket, 3, "sp_LotesAbiertos", "@Sucursal=120"))
        Assert.Equal("sp_LotesAbiertos", result("NombreSP"))
        Assert.Equal("@Sucursal=120", result("Parametros"))
        Assert.Equal("cajero7", result("UsrID"))
    End Sub

    <Fact>
    Public Sub ChequeLots()
        Dim lote As New CLoteCheques() With {.SucursalID = 120, .TipoLoteID = 1, .MonedaID = 2, .SecLote = "A-001"}
        ' The Integer reply sums every whole number sent. The project 3 plus SucursalID 120,
        ' TipoLoteID 1 and MonedaID 2 gives 126; SecLote is a string and adds nothing.
        Dim loteID As Integer = proxy.NuevoLoteCheques(ticket, 3, lote)
        Assert.Equal(3 + 120 + 1 + 2, loteID)
        ' Modifying the same lot sends the same numbers, so the reply equals the new ID.
        Assert.Equal(loteID, proxy.ModificaLoteCheques(ticket, 3, lote))
        Assert.Equal(loteID, Row(proxy.GetInfoLote(ticket, 3, loteID))("LoteID"))
        ' The project and lot ID are the only whole numbers here: 3 + 126 = 129.
        Assert.Equal(3 + loteID, proxy.AbreLote(ticket, 3, loteID))
        Assert.Equal(3 + loteID, proxy.CierraLote(ticket, 3, loteID))
        ' A date is not a whole number, so only 3 + 120 are summed.
        Assert.Equal(3 + 120, proxy.CierraLotes(ticket, 3, day, 120))
        Assert.Equal(3 + loteID + 4, proxy.TransitaLote(ticket, 3, loteID, 4))
        ' The state list is a string and is skipped: 3 + 5 + 1 = 9.
        Assert.Equal(3 + 5 + 1, proxy.UP_EstadoLote(ticket, 3, "1,2", 5, 1))
        Assert.IsType(Of EstatusLote)(proxy.ValidaEstatusLote(ticket, 3, loteID))
        Assert.IsType(Of EstatusLote)(proxy.ValidaEstatusLote(ticket, 3, loteID, 1))
        Assert.True(proxy.ModificaEstadoXLote(ticket, 3, loteID, 2))
        ' A DataSet argument adds no values, but because it is present it does not turn the
        ' Boolean answer to False.
        Assert.True(proxy.ModificaEstadoLotesSucursal(ticket, 3, New DataSet(), 2))
        Assert.True(proxy.ModificaEstadoLotesGeneral(ticket, 3, day, 2, 1, 1))
        ' A String reply joins name=value pairs in parameter order and leaves out the ticket. The
        ' date is formatted with the invariant culture, so the expected text does not depend on
        ' the machine's locale.
        Assert.Equal("proyectoID=3&fecha=12/15/2026 00:00:00&sucursal=120&tipoLoteID=1&tipoMonedaID=2&idCfgGolio=5&estadoLoteID=1&prefijoCheques=9", proxy.GeneraFolio(ticket, 3, day, 120, 1, 2, 5, 1, 9))
        Dim lotes As DataRow = Row(proxy.GetLotesXFecha(ticket, 3, day, 120, 1, 2))
        Assert.Equal(day, lotes("Fecha"))
        Assert.Equal(120, lotes("Sucursal"))
        Assert.Equal(2, lotes("monedaID"))
        Assert.Equal(day, Row(proxy.getLoteFecha(ticket, 3, 1, day))("F_ingreso"))
        Assert.Equal(120, Row(proxy.GetLotesAbiertos(ticket, 3, 1, 120, day))("PlzaSucID"))
        Assert.Equal(2, Row(proxy.ConsultaLotesUserIDXSucursal(ticket, 3, 1, "cajero7", "2026-12-15", 2))("MonedaID"))
        ' Each overload sends only its own parameters, so without the currency argument there is
        ' no MonedaID column.
        Assert.False(Row(proxy.ConsultaLotesUserIDXSucursal(ticket, 3, 1, "cajero7", "2026-12-15")).Table.Columns.Contains("MonedaID"))
        Assert.Equal(True, Row(proxy.ConsultaLotesUserIDXSucursal(ticket, 3, 1, "cajero7", "2026-12-15", True, 2))("FechaIngreso"))
        Assert.Equal("cajero7", Row(proxy.ConsultaLotesUserIDXSucursal(ticket, 3, 1, "cajero7", "2026-12-15", True))("userID"))
    End Sub

    <Fact>
    Public Sub ChequeDocumentsAndImages()
        Dim documento As New CDocumentos() With {.DocumentoID = 900, .LoteID = 41}
        Dim rep As Integer = 4
        ' The document's simple properties become columns. The image array adds only its element
        ' count, 2, under ArrayCheque. The ByRef rep comes back as 4 + 1.
        Dim saved As DataRow = Row(proxy.SaveDataImagesCheques(ticket, 3, 1, documento, New Object() {"anverso", "reverso"}, rep, 1, 1, New Object() {}))
        Assert.Equal(900, saved("DocumentoID"))
        Assert.Equal(2, saved("ArrayCheque"))
        Assert.Equal(5, rep)
        Dim errores As Integer = 2
        Dim importe As Double = 10.5
        ' Every ByRef number comes back plus one, Double included: rep goes from 5 to 6, errores
        ' from 2 to 3 and importe from 10.5 to 11.5.
        Assert.True(proxy.UpdateDataImagesCheques(ticket, 3, 1, New CCheques() With {.Cuenta = "123"}, rep, errores, importe))
        Assert.Equal({6, 3}, {rep, errores})
        Assert.Equal(11.5, importe)
        Assert.True(proxy.DeleteDataImages(ticket, 3, 900))
        Assert.Equal(41, Row(proxy.GetChequesXLote(ticket, 3, 41))("id"))
        ' Besides the ticket only the project and the document ID are sent, which gives two pairs.
        Assert.Equal("proyectoID=3&Documentoid=900", proxy.GetMicr(ticket, 3, 900))
        Assert.IsType(Of ArchivoCIICheques)(proxy.ContestaImagenCheque(ticket, 3, "img.tif", "CS1", "123", "456", True))
        Assert.IsType(Of ArchivoCIICheques)(proxy.ContestaImagenChequeToPDF(ticket, 3, "img.tif", "CS1", "123", "456"))
        ' A data-class return is a new instance of the declared type, with the matching properties
        ' set.
        Assert.IsType(Of ChequeCII)(proxy.ContestaImagenChequeCifrado(ticket, 3, "0120", "img.tif"))
        Assert.Equal(41, Row(proxy.GetDocumentosSucursal(ticket, 3, 1, 120, 2, day, 41))("LoteID"))
        ' The CCheques argument spreads its simple properties into columns, so its Cuenta can be
        ' read from the reply.
        Assert.Equal("123", Row(proxy.UpdateChequeTrans(ticket, 3, New CCheques() With {.Cuenta = "123"}, 1, day))("Cuenta"))
    End Sub

    <Fact>
    Public Sub RemittanceLotsAndDocuments()
        Dim lote As New CLoteRemesas() With {.SucursalID = 120, .TipoLoteID = 2, .NumRemesa = 7}
        ' The sum takes the lot's numbers plus the array's element count: 3 + 120 + 2 + 7 + 2 =
        ' 134.
        Assert.Equal(3 + 120 + 2 + 7 + 2, proxy.NuevoLoteRemesas(ticket, 3, lote, New Object() {"F1", "F2"}))
        ' Here a plain 10 takes the place of the array count: 3 + 120 + 2 + 7 + 10 = 142.
        Assert.Equal(3 + 120 + 2 + 7 + 10, proxy.NuevoLoteRemesasXGrupo(ticket, 3, lote, 10))
        Assert.Equal(3 + 120 + 2 + 7 + 1, proxy.ModificaLoteRemesas(ticket, 3, lote, New Object() {"F1"}))
        Assert.Equal(41, Row(proxy.GetInfoLoteRemesa(ticket, 3, 41))("Lote"))
        Assert.Equal(41, Row(proxy.GetInfoLoteRemesas(ticket, 3, 41))("Lote"))
        ' The project and the lot ID are the only whole numbers: 3 + 41 = 44.
        Assert.Equal(44, proxy.AbreLoteRemesas(ticket, 3, 41))
        Assert.Equal(44, proxy.CierraLoteRemesas(ticket, 3, 41))
        Assert.Equal(41, Row(proxy.GetRemesasXLote(ticket, 3, 41))("lote"))
        Dim rep As Integer = 1
        Dim errores As Integer = 2
        ' rep and errores go in as 1 and 2 and come back one higher.
        Assert.Equal(900, Row(proxy.SaveDataImagesRemesas(ticket, 3, 2, New CDocumentos() With {.DocumentoID = 900}, New Object() {"img"}, rep, errores))("DocumentoID"))
        Assert.Equal({2, 3}, {rep, errores})
        ' Starting from 2 and 3, each call moves both counters up by one more.
        Assert.True(proxy.UpdateDataImagesRemesas(ticket, 3, 2, New CRemesas() With {.Destino = "0120"}, rep, errores))
        Assert.Equal({3, 4}, {rep, errores})
        Assert.True(proxy.Update_RemesasStatus(ticket, 3, "remesas.dat"))
        Assert.True(proxy.UpdateDestinoRemesas(ticket, 3, 900, 4))
    End Sub

    <Fact>
    Public Sub RemittanceBandRecognition()
        Dim rep As Integer = 1, errores As Integer = 2, rechazos As Integer = 3
        ' The three ByRef counters, sent as 1, 2 and 3, each come back plus one.
        Dim saved As DataRow = Row(proxy.SaveDataImagesRecRemesas(ticket, 3, 2, 1, day, New CDocumentos(), New Object() {"img"}, rep, errores, rechazos, New Object() {}))
        Assert.Equal({2, 3, 4}, {rep, errores, rechazos})
        Assert.Equal(1, saved("StatusDM"))
        Dim savedAsync As New TaskCompletionSource(Of SaveDataImagesRecRemesasCompletedEventArgs)
        AddHandler proxy.SaveDataImagesRecRemesasCompleted, Sub(sender, e) savedAsync.SetResult(e)
        ' The async form takes the ByRef values by value and reports them on the completed event's
        ' args: 10, 20 and 30 become 11, 21 and 31.
        proxy.SaveDataImagesRecRemesasAsync(ticket, 3, 2, 1, day, New CDocumentos(), New Object() {"img"}, 10, 20, 30, New Object() {})
        Dim savedArgs As SaveDataImagesRecRemesasCompletedEventArgs = Completed(savedAsync)
        Assert.Equal({11, 21, 31}, {savedArgs.Rep, savedArgs.Errores, savedArgs.ErroresRechazos})
        Assert.Equal(2, Row(savedArgs.Result)("TipoLoteID"))

        ' rep and errores carry on from the 2 and 3 left by the first call.
        Assert.True(proxy.UpdateDataImagesRecRemesas(ticket, 3, 2, New CRemesas(), day, rep, errores))
        Assert.Equal({3, 4}, {rep, errores})
        Dim updatedAsync As New TaskCompletionSource(Of UpdateDataImagesRecRemesasCompletedEventArgs)
        AddHandler proxy.UpdateDataImagesRecRemesasCompleted, Sub(sender, e) updatedAsync.SetResult(e)
        proxy.UpdateDataImagesRecRemesasAsync(ticket, 3, 2, New CRemesas(), day, 10, 20)
        Dim updatedArgs As UpdateDataImagesRecRemesasCompletedEventArgs = Completed(updatedAsync)
        Assert.Equal({11, 21}, {updatedArgs.rep, updatedArgs.erroresRec})
        Assert.True(updatedArgs.Result)

        Assert.True(proxy.DeleteDataImagesRecRemesas(ticket, 3, 900, 2, 1))
        Assert.Equal("CS1", Row(proxy.GetDatRecRem(ticket, 3, "CS1", "T1", "C1", "N1", 1, 2, day))("Cheque_CS"))
        Assert.Equal("B1", Row(proxy.GetDatRecRemXBanda(ticket, 3, "B1", 1, 2, day))("Banda"))
        Assert.Equal(77L, Row(proxy.GetDatRecRemXID(ticket, 3, 77L))("IDDataM"))
        Assert.Equal(900L, Row(proxy.GetDatRecRemXDocID(ticket, 3, 900L))("DocumentoID"))
        ' The Long reply sums 3, the Long 900 and the Integer 2 to get 905; the four strings add
        ' nothing.
        Assert.Equal(3L + 900 + 2, proxy.Val_BandaRem(ticket, 3, "c1", "c2", "c3", "c4", 900L, 2))
        Assert.Equal(3L + 900, proxy.Upd_BandaRem(ticket, 3, "c1", "c4", 900L))
    End Sub

    <Fact>
    Public Sub Check21FilesAndTransmission()
        ' An array return gets exactly one element, filled from the sent values, so Single
        ' applies.
        Dim documentos() As DocumentoGeneracion = proxy.GetDocumentosSucursalGeneracion(ticket, 3, 1, 120, 2, day, 41, 5)
        Assert.Equal(120, Assert.Single(documentos).SucursalID)
        Assert.Equal(day, Row(proxy.GetDocumentosSucursalGeneracionRemesas(ticket, 3, 1, 120, 2, day, day.AddDays(1), 41, 5, 1))("Fecha"))
        ' A data-class argument that is present keeps the Boolean answer True; sent as Nothing, as
        ' in the error tests, it gives False.
        Assert.True(proxy.SaveArchivosGenerados(ticket, 3, New CArchivosGenerados() With {.IDLote = 41, .Sec = 1, .NombreArchivo = "c21.dat", .Devnoid = 2, .ProcesoID = 3}))
        Assert.True(proxy.SaveArchivosGeneradosRemesas(ticket, 3, New CArchivosGenerados() With {.IDLote = 41, .Sec = 1, .NombreArchivo = "c21.dat", .Devnoid = 2, .ProcesoID = 3}))
        Assert.Equal("001", Row(proxy.ArchivosGeneradosXLote(ticket, 3, 41, "001"))("Secuencia"))
        Assert.True(proxy.BorraArchivosGeneradosXLote(ticket, 3, 41))
        ' The Short argument is listed as a pair like any other simple value.
        Assert.Equal("proyectoID=3&tipoloteID=2", proxy.GetRutaTransmisionXTipoLoteID(ticket, 3, 2S))
        ' The file name is skipped: 3 + 7 = 10, returned as Long.
        Assert.Equal(10L, proxy.InsertaArchivosC21(ticket, 3, "c21.dat", 7))
        Assert.Equal(110L, proxy.InsArchivosC21(ticket, 3, "c21.dat", 7, 100))
        ' Only whole-number types are summed, so the Decimal 10.5 and the string "001" drop out: 3
        ' + 5 + 1 + 2 + 3 = 14.
        Assert.Equal(3L + 5 + 1 + 2 + 3, proxy.InsArchTranC21_Detalle(ticket, 3, 5L, "001", 1, 2, 3, 10.5D))
        ' The Long 5 still counts, and the sum is converted to the Integer return type: 3 + 5 +
        ' 100 = 108.
        Assert.Equal(3 + 5 + 100, proxy.UpArchivosTransmisionC21(ticket, 3, 5L, 100))
        Assert.Equal(9, Row(proxy.BuscaTotalNumCashLetter(ticket, 3, 9))("Id"))
        Assert.True(proxy.InsertaArchivosSF(ticket, 3, "SF1", 5, "sin error", 1, 41))
        Assert.Equal("SF1", Row(proxy.ConsultaArchivosSF(ticket, 3, "SF1", 1, 41))("SFID"))
    End Sub

    <Fact>
    Public Sub ConnectDirectLog()
        Assert.True(proxy.GuardaLogConnectDirect(ticket, 3, "c21.dat", "OK", "BANCO1", day, day.AddHours(1), 1))
        Assert.Equal(day, Row(proxy.BuscaLogConnectDirectXFecha(ticket, 3, day, 1))("Fecha"))
        Assert.Equal("77", Row(proxy.BuscaLogConnectDirectXId(ticket, 3, "77"))("Id"))
    End Sub

    <Fact>
    Public Sub ReceiptsAndAcknowledgements()
        Dim receipt As New CExpReceipt() With {.ClienteID = 10, .TotDep = 2, .BancoID = 5, .ReceiptID = 100L}
        ' The receipt's whole-number properties are added to the project: 3 + 10 + 2 + 5 + 100 =
        ' 120, as Long.
        Assert.Equal(3L + 10 + 2 + 5 + 100, proxy.SaveReceipt(ticket, 3, receipt))
        Assert.Equal(3L + 10 + 2 + 5 + 100, proxy.SaveReceiptDetReg(ticket, 3, receipt))
        Dim item As New CExpItem() With {.ReceiptID = 100L, .ItemID = 5L, .LoteID = 41}
        ' The item gives 3 + 100 + 5 + 41 = 149, and it is the same for all three item operations.
        Assert.Equal(3L + 100 + 5 + 41, proxy.SaveItem(ticket, 3, item))
        Assert.Equal(3L + 100 + 5 + 41, proxy.SaveItemEncDep(ticket, 3, item))
        Assert.Equal(3L + 100 + 5 + 41, proxy.SaveItemDetReg(ticket, 3, item))
        ' A Short counts as a whole number: 3 + 12 = 15.
        Assert.Equal(3L + 12, proxy.GetReceipt(ticket, 3, "recibo.dat", day, 12S))
        Assert.Equal(day, Row(proxy.GetReceiptFecha(ticket, 3, day))("strFecCreArc"))
        Assert.Equal(100L, Row(proxy.GetAcuseRecibo(ticket, 3, 100L))("lngRecID"))
        Assert.Equal(100L, Row(proxy.GetCashLetter(ticket, 3, 100L))("lngRecID"))
        Assert.Equal(100L, Row(proxy.GetItemDet(ticket, 3, 100L))("lngRecID"))
    End Sub

    <Fact>
    Public Sub DataMatch()
        Assert.True(proxy.ExisteDM(ticket, 3, "0120", day, 1))
        Assert.Equal("0120", Row(proxy.DM(ticket, 3, "0120", day))("PlazaSucursal"))
        Dim repetidos As Integer = 1
        ' Each InsertaDM overload adds one to repetidos, so the two calls take it from 1 to 3.
        Assert.True(proxy.InsertaDM(ticket, 3, {New CDM() With {.CS = "CS1"}}, repetidos))
        Assert.True(proxy.InsertaDM(ticket, 3, New Object() {New CTEI()}, day, repetidos))
        Assert.Equal(3, repetidos)
        Assert.True(proxy.CargaDM(ticket, 3, "0120", day))
        Assert.True(proxy.ExisteDMRemesas(ticket, 3, 120, day, 1, 2))
        Assert.Equal("0120", Row(proxy.ConsultaDMRemesa(ticket, 3, "0120", day, 1))("PlazaSucursal"))
        Assert.Equal(120, Row(proxy.ConsultaDMRemesas(ticket, 3, day, 120, 1))("Sucursal"))
        Dim resp As String = "sin datos"
        ' resp is a ByRef string and so comes back as it was sent.
        Assert.Equal(2, Row(proxy.Consulta_DMRepSob(ticket, 3, "0120", day, 1, 2, resp))("MonedaID"))
        Assert.Equal("sin datos", resp)
        Assert.Equal(41, Row(proxy.Consulta_DMRepSobDet(ticket, 3, "0120", day, 1, 41, 2, resp))("LoteID"))
        Assert.Equal(2, Row(proxy.ConsultaDM_RepTot(ticket, 3, day, "0120", 1, 2))("Moneda"))
        ' Only the project is a whole number, since "1" is a string, so the reply is 3.
        Assert.Equal(3, proxy.GetTotalSobrantes(ticket, 3, day, "0120", "1"))
        Assert.Equal(3, proxy.GetFaltantes(ticket, 3, day, "0120", "1"))
    End Sub

    <Fact>
    Public Sub Returns()
        ' The Double and the Short land in columns of their own types, so the expected values use
        ' those same types.
        Dim marcados As DataRow = Row(proxy.MarcaChequesDevoluciones(ticket, 3, "2026-12-15", 1, "0120", "CS1", "T1", "123", "77", 10.5, 4S, "456", 41, 2S, "2026-12-14", "0121"))
        Assert.Equal(10.5, marcados("Importe"))
        Assert.Equal(4S, marcados("MotivoID"))
        Assert.Equal("0121", marcados("PlazaPromotora"))
        Assert.Equal("1,2,3", Row(proxy.MarcaDevolucionesCheques(ticket, 3, "cajero7", "1,2,3"))("strIdsDocumentos"))
        Dim repetidos As Integer = 1
        Assert.True(proxy.InsertaDEVCon(ticket, 3, {New CDevolucionesCons()}, repetidos))
        Assert.Equal(2, repetidos)
        Assert.Equal("123", Row(proxy.Get_DocDev(ticket, 3, "0120", "MXN", "123"))("strCuenta"))
        ' The empty argument would make a Boolean reply False, but a DataSet reply ignores whether
        ' every value came.
        Assert.Equal("desc", Row(proxy.Get_ConDevoluciones(ticket, 3, "cajero7", "0120", "MXN", "123", "2026-12-01", "2026-12-15", "77", "1", "", "desc", 1, 20))("strOrden"))
        Assert.Equal(4, Row(proxy.Get_CatMotivosDev(ticket, 3, 4))("intMotivoID"))
        Assert.Equal(DBNull.Value, Row(proxy.Get_CatMotivosDev(ticket, 3, Nothing))("intMotivoID"))
    End Sub

    <Fact>
    Public Sub TeiTransfers()
        Dim repetidos As Integer = 1
        ' repetidos is a ByRef number, so it goes from 1 to 2.
        Assert.True(proxy.InsertaTEI(ticket, 3, New Object() {New CTEI() With {.CS = "CS1"}}, day, repetidos))
        Assert.Equal(2, repetidos)
        Assert.Equal(3, Row(proxy.RepTEIvsDIG(ticket, 3, day, day.AddDays(1), 1, 2, 3))("intTipImp"))
        Assert.Equal(day.AddDays(1), Row(proxy.RepTEIvsDIG_Con(ticket, 3, day, day.AddDays(1), 1, 2, 3))("strFecFin"))
    End Sub

    <Fact>
    Public Sub CataloguesAndParameters()
        ' With only the project sent, the UsrID column comes from the ticket.
        Assert.Equal("cajero7", Row(proxy.GetMonedas(ticket, 3))("UsrID"))
        Assert.Equal(2, Row(proxy.FindMoneda(ticket, 3, 2))("id"))
        Assert.Equal(3, Row(proxy.GetSucursales(ticket, 3))("proyectoID"))
        Assert.Equal(1, Row(proxy.Get_Sucursales(ticket, 3, 1))("intStatusID"))
        Assert.Equal("0120", Row(proxy.GetInfoSucursal(ticket, 3, "0120"))("plazaSuc"))
        Assert.Equal(3, Row(proxy.Get_CatPlazas(ticket, 3))("proyectoID"))
        Assert.Equal(12S, Row(proxy.GetCatBancos(ticket, 3, 12S))("banco"))
        Assert.Equal(3, Row(proxy.Get_CatParametros(ticket, 3))("proyectoID"))
        ' This operation takes no ticket, so the missing-ticket fault cannot arise, and both
        ' values are present, so the answer is True.
        Assert.True(proxy.ModificaConfParametros("<parametro id='1'/>", 3))
        Assert.Equal(5, Row(proxy.GetCatalogoTarea(ticket, 3, 1, 5))("catID"))
        ' Without the fourth argument this overload sends no catID column.
        Assert.False(Row(proxy.GetCatalogoTarea(ticket, 3, 1)).Table.Columns.Contains("catID"))
        Assert.Equal(120, Row(proxy.GetKeys(ticket, 3, 120))("SucursalID"))
        Assert.Equal(2, Row(proxy.getTipoDocDesc(ticket, 3, 2))("tipodoc"))
    End Sub

    <Fact>
    Public Sub Reports()
        Assert.Equal(1, Row(proxy.Rep_GetMayores(ticket, 3, day, 1))("intTipLot"))
        Assert.Equal("1,2", Row(proxy.Rep_ObtenIncompletos(ticket, 3, 1, "2026-12-15", "1,2"))("SucursalesID"))
        Assert.Equal(2, Row(proxy.Con_RepLoteZona(ticket, 3, 1, day, 2))("MonedaID"))
        ' The overload without the currency argument leaves out the MonedaID column.
        Assert.False(Row(proxy.Con_RepLoteZona(ticket, 3, 1, day)).Table.Columns.Contains("MonedaID"))
        Assert.Equal(day, Row(proxy.GetRepRemesasXzona(ticket, 3, 1, day))("strFecha"))
        Assert.Equal(day, Row(proxy.ReportesRemesasDetalles(ticket, 3, day))("fechaprod"))
        Assert.Equal(41, Row(proxy.GetExtemporaneos(ticket, 3, 41, day))("loteID"))
    End Sub

    <Fact>
    Public Sub WorkQueue()
        Assert.True(proxy.InsColaTrabajo(ticket, 3, "c21.dat", "entrada", 100, 1, 2))
        Assert.Equal(10, Row(proxy.BuscaColaTrabajo(ticket, 3, 1, "equipo1", 10))("maxfiles"))
        Assert.True(proxy.ActualizaColaTrabajo(ticket, 3, 7, 2))
    End Sub

    <Fact>
    Public Sub T7Capture()
        Assert.True(proxy.CapturaT7(ticket, 3, 900, "cliente1", "0120", "123", "ref1", "MXN"))
        Assert.Equal(900, Row(proxy.ConsultaT7(ticket, 3, 900))("DocId"))
    End Sub

    <Fact>
    Public Sub ControlPanel()
        Assert.Equal(3, Row(proxy.PC_GetPlazas(ticket, 3))("proyectoID"))
        Dim resp As String = "ok"
        Assert.Equal("0120", Row(proxy.PC_GetLotXSuc(ticket, 3, "01", "0120", day, 1, resp))("Sucursal"))
        Assert.Equal("Plaza uno", Row(proxy.PC_InsPlaza(ticket, 3, "01", "Z1", "Plaza uno", resp))("DesPla"))
        Assert.Equal(41, Row(proxy.PC_ActEstLot(ticket, 3, 41, 1, resp))("LoteID"))
        ' resp is a ByRef string, so it passes through all three calls unchanged.
        Assert.Equal("ok", resp)
    End Sub

End Class
