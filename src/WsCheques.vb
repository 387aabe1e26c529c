' A SOAP web-service client for the binding named WsChequesSoap: the class derives from
' SoapHttpClientProtocol and here declares only private SendOrPostCallback fields, one Boolean
' flag and public Completed events, with no methods. Field and event names share a stem, so the
' field GetMonedasOperationCompleted sits beside the event GetMonedasCompleted, whose delegate
' type is GetMonedasCompletedEventHandler; renaming an operation means renaming all three
' together. The XmlInclude attributes on the class let XmlSerializer write and read CMonedas,
' CTEI, CCatDocumentos and Object arrays where a member is typed as a base type or as Object.
' Option Strict Off permits implicit narrowing conversions and late binding in this file, while
' Option Explicit On still rejects any undeclared variable.
Option Strict Off
Option Explicit On

Imports System
Imports System.ComponentModel
Imports System.Diagnostics
Imports System.Web.Services
Imports System.Web.Services.Protocols
Imports System.Xml.Serialization


<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.9032.0"),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Web.Services.WebServiceBindingAttribute(Name:="WsChequesSoap", [Namespace]:="http://tempuri.org/"),  _
 System.Xml.Serialization.XmlIncludeAttribute(GetType(CMonedas)),  _
 System.Xml.Serialization.XmlIncludeAttribute(GetType(CTEI)),  _
 System.Xml.Serialization.XmlIncludeAttribute(GetType(CCatDocumentos)),  _
 System.Xml.Serialization.XmlIncludeAttribute(GetType(Object()))>  _
Partial Public Class WsCheques
    Inherits System.Web.Services.Protocols.SoapHttpClientProtocol
    
    ''' <summary>
    ''' Each field holds a SendOrPostCallback, a delegate that takes one Object state argument.
    ''' It stays Nothing until assigned, and invoking it while Nothing throws
    ''' NullReferenceException. Being Private, it can only be read or set from inside this
    ''' class. Every field in this block is paired by operation name with an event in the block
    ''' below, in the same order. Keep both blocks in step when adding or removing an operation,
    ''' so each pair can still be checked line by line.
    ''' </summary>
    Private MarcaChequesDevolucionesOperationCompleted As System.Threading.SendOrPostCallback
    ''' <summary>
    ''' Because Option Strict is Off, code in this file may assign an Object-typed value to this
    ''' field without a cast. The conversion to SendOrPostCallback is checked only at run time and
    ''' throws InvalidCastException if the object is some other type. A lambda, or AddressOf a Sub
    ''' taking one Object argument, converts directly with no run-time check.
    ''' </summary>
    Private ExecuteDataSetOperationCompleted As System.Threading.SendOrPostCallback
    Private ActualizaTicketOperationCompleted As System.Threading.SendOrPostCallback
    Private ObtieneParametrosPeticionOperationCompleted As System.Threading.SendOrPostCallback
    Private GetCamaraPresentadaOperationCompleted As System.Threading.SendOrPostCallback
    ''' <summary>
    ''' GetRemesas, GetRemesasXLote, GetReportsRemesas and the GetRepRemesas fields are separate
    ''' members with separate callbacks. A text search for the stem GetRemesas also matches
    ''' GetRemesasXLote, so check the full name before editing.
    ''' </summary>
    Private GetRemesasOperationCompleted As System.Threading.SendOrPostCallback
    Private GetExtemporaneosOperationCompleted As System.Threading.SendOrPostCallback
    ''' <summary>
    ''' The underscore after Rep is significant in VB names, so Rep_GetMayoresOperationCompleted and
    ''' a RepGetMayoresOperationCompleted would be two different fields. Only letter case is
    ''' ignored.
    ''' </summary>
    Private Rep_GetMayoresOperationCompleted As System.Threading.SendOrPostCallback
    ''' <summary>
    ''' Rep_GetIncompletos and Rep_ObtenIncompletos, declared further down, are two distinct members
    ''' with their own fields and events, even though both names end in Incompletos.
    ''' </summary>
    Private Rep_GetIncompletosOperationCompleted As System.Threading.SendOrPostCallback
    ''' <summary>
    ''' The digits in URLCheck21 belong to the identifier. This field and
    ''' ContestaImagenRemesaURLCheck21OperationCompleted differ only in their first word.
    ''' ContestaImagenURL, ContestaImagenRemesasURL and the ContestaImagenCheque fields are separate
    ''' members again.
    ''' </summary>
    Private RutaImagenRemesaURLCheck21OperationCompleted As System.Threading.SendOrPostCallback
    Private ContestaImagenRemesaURLCheck21OperationCompleted As System.Threading.SendOrPostCallback
    ''' <summary>
    ''' Scurusal is spelled this way in the field, in the matching event and in its delegate type
    ''' name, so any reference to these members must use the same spelling. The Remesas variant on
    ''' the next line is a separate member.
    ''' </summary>
    Private GetDetalleLotesXScurusalOperationCompleted As System.Threading.SendOrPostCallback
    Private GetDetalleLotesXScurusalRemesasOperationCompleted As System.Threading.SendOrPostCallback
    Private TraeLotesHijosRemesasOperationCompleted As System.Threading.SendOrPostCallback
    ''' <summary>
    ''' Four families share the ArchivosGenerados stem: ArchivosGeneradosXLote,
    ''' GetArchivosGenerados, SaveArchivosGenerados and BorraArchivosGeneradosXLote. Each has a
    ''' Remesas counterpart declared on its own line, so pair a handler with the exact member it
    ''' needs.
    ''' </summary>
    Private ArchivosGeneradosXLoteOperationCompleted As System.Threading.SendOrPostCallback
    Private ArchivosGeneradosXLoteRemesasOperationCompleted As System.Threading.SendOrPostCallback
    Private GetDocumentosSucursalOperationCompleted As System.Threading.SendOrPostCallback
    ''' <summary>
    ''' GetDocumentosSucursal, GetDocumentosSucursalGeneracion,
    ''' GetDocumentosSucursalGeneracionRemesas and GetDocumentosSucursalGeneracionRemesasXLote are
    ''' four separate fields. Each longer name begins with the shorter one, so a prefix search or
    ''' autocomplete easily picks the wrong member.
    ''' </summary>
    Private GetDocumentosSucursalGeneracionOperationCompleted As System.Threading.SendOrPostCallback
    Private GetDocumentosFechaOperationCompleted As System.Threading.SendOrPostCallback
    Private GetExtemporaneosFechaOperationCompleted As System.Threading.SendOrPostCallback
    Private GetDocumentosNoCompensablesFechaOperationCompleted As System.Threading.SendOrPostCallback
    ''' <summary>
    ''' ModificaEstadoLotesSucursal, its Remesas form, ModificaEstadoLotesGeneral,
    ''' ModificaEstadoXLote, ModificaEstadoXLoteRemesa and ModificaEstadoXLotePadreRemesa are six
    ''' independent members. The XLote forms end in Remesa, while the LotesSucursal form ends in
    ''' Remesas.
    ''' </summary>
    Private ModificaEstadoLotesSucursalOperationCompleted As System.Threading.SendOrPostCallback
    Private ModificaEstadoLotesSucursalRemesasOperationCompleted As System.Threading.SendOrPostCallback
    Private ModificaEstadoLotesGeneralOperationCompleted As System.Threading.SendOrPostCallback
    Private GetTotalLotesSucursalOperationCompleted As System.Threading.SendOrPostCallback
    Private ModificaEstadoXLoteOperationCompleted As System.Threading.SendOrPostCallback
    Private ModificaEstadoXLoteRemesaOperationCompleted As System.Threading.SendOrPostCallback
    Private ModificaEstadoXLotePadreRemesaOperationCompleted As System.Threading.SendOrPostCallback
    Private GeneraFolioOperationCompleted As System.Threading.SendOrPostCallback
    ''' <summary>
    ''' Names that begin with Get_ keep the underscore, and VB does not ignore it. This covers
    ''' Get_CatParametros, Get_ConChequesCentralizadora, Get_CatMotivosDev, Get_RemesasXStatus,
    ''' Get_Sucursales, Get_DocLote and Get_DocDev. So Get_CatParametros and GetCatParametros would
    ''' not be the same name.
    ''' </summary>
    Private Get_CatParametrosOperationCompleted As System.Threading.SendOrPostCallback
    Private GetArchivosGeneradosOperationCompleted As System.Threading.SendOrPostCallback
    Private GetLotesDigitalizadosOperationCompleted As System.Threading.SendOrPostCallback
    Private GetRutaTransmisionXTipoLoteIDOperationCompleted As System.Threading.SendOrPostCallback
    ''' <summary>
    ''' GuardaLogConnectDirect and the two BuscaLogConnectDirect fields that follow are three
    ''' separate members. The search variants differ only by the XFecha and XId suffixes, and VB
    ''' would treat an XID spelling of the last one as the same name.
    ''' </summary>
    Private GuardaLogConnectDirectOperationCompleted As System.Threading.SendOrPostCallback
    Private BuscaLogConnectDirectXFechaOperationCompleted As System.Threading.SendOrPostCallback
    Private BuscaLogConnectDirectXIdOperationCompleted As System.Threading.SendOrPostCallback
    ''' <summary>
    ''' BuscaTotalNumCashLetter, BuscaTotalBundleId and BuscaTotalCashId are three independent
    ''' fields. BuscaTotalCashId is not a shorter form of BuscaTotalNumCashLetter, and GetCashLetter
    ''' and GetCashRechazado further down are separate again.
    ''' </summary>
    Private BuscaTotalNumCashLetterOperationCompleted As System.Threading.SendOrPostCallback
    Private BuscaTotalBundleIdOperationCompleted As System.Threading.SendOrPostCallback
    Private BuscaTotalCashIdOperationCompleted As System.Threading.SendOrPostCallback
    Private BuscaRegIDXNombreOperationCompleted As System.Threading.SendOrPostCallback
    ''' <summary>
    ''' GetMonedasXLoteID, GetMonedas and FindMoneda each keep their own callback. The XmlInclude
    ''' for CMonedas on the class affects only how XmlSerializer handles message contents, and has
    ''' no bearing on which of these callbacks runs.
    ''' </summary>
    Private GetMonedasXLoteIDOperationCompleted As System.Threading.SendOrPostCallback
    Private GetMonedasOperationCompleted As System.Threading.SendOrPostCallback
    Private GetSucursalesOperationCompleted As System.Threading.SendOrPostCallback
    Private BorraArchivosGeneradosXLoteOperationCompleted As System.Threading.SendOrPostCallback
    Private BorraArchivosGeneradosXLoteRemesasOperationCompleted As System.Threading.SendOrPostCallback
    Private ConsultaDMRemesaOperationCompleted As System.Threading.SendOrPostCallback
    ''' <summary>
    ''' Xid here is in mixed case, like PC_GetPlaXid and PC_GetSucXid, while GetDatRecRemXID uses
    ''' capitals. VB ignores the difference, so adding FindDispositivoXID as a second member would
    ''' fail to compile.
    ''' </summary>
    Private FindDispositivoXidOperationCompleted As System.Threading.SendOrPostCallback
    Private SaveArchivosGeneradosOperationCompleted As System.Threading.SendOrPostCallback
    Private SaveArchivosGeneradosRemesasOperationCompleted As System.Threading.SendOrPostCallback
    Private GetLoteTypeOperationCompleted As System.Threading.SendOrPostCallback
    Private GetCatalogoTareaOperationCompleted As System.Threading.SendOrPostCallback
    ''' <summary>
    ''' The digit is part of the name. GetCatalogoTarea1 has its own callback and its own event,
    ''' apart from GetCatalogoTarea. The same holds for every other name here ending in 1, 2 or
    ''' 3.
    ''' </summary>
    Private GetCatalogoTarea1OperationCompleted As System.Threading.SendOrPostCallback
    Private FindMonedaOperationCompleted As System.Threading.SendOrPostCallback
    Private GetInfoSucursalOperationCompleted As System.Threading.SendOrPostCallback
    Private ContestaImagenURLOperationCompleted As System.Threading.SendOrPostCallback
    Private ContestaImagenRemesasURLOperationCompleted As System.Threading.SendOrPostCallback
    Private EliminarArchivoCifLoteOperationCompleted As System.Threading.SendOrPostCallback
    Private Get_ConChequesCentralizadoraOperationCompleted As System.Threading.SendOrPostCallback
    ''' <summary>
    ''' ConsultaTotalesLotesUserIDXSucursal and its 1 form on the next line are distinct from the
    ''' four ConsultaLotesUserIDXSucursal fields declared later. The word Totales is the only
    ''' difference, so read the full name when wiring a handler.
    ''' </summary>
    Private ConsultaTotalesLotesUserIDXSucursalOperationCompleted As System.Threading.SendOrPostCallback
    Private ConsultaTotalesLotesUserIDXSucursal1OperationCompleted As System.Threading.SendOrPostCallback
    ''' <summary>
    ''' This is a separate member from MarcaChequesDevolucionesOperationCompleted, which has the
    ''' same words in another order. Each has its own event, so wiring the wrong one means the
    ''' handler never sees that operation complete.
    ''' </summary>
    Private MarcaDevolucionesChequesOperationCompleted As System.Threading.SendOrPostCallback
    Private EsUsuarioCentralizadoraOperationCompleted As System.Threading.SendOrPostCallback
    ''' <summary>
    ''' ContestaImagenCheque, ContestaImagenChequeToPDF and ContestaImagenChequeCifrado are three
    ''' separate fields that share a prefix. The shorter name is a prefix of the other two, so a
    ''' prefix-based rename would touch all three.
    ''' </summary>
    Private ContestaImagenChequeOperationCompleted As System.Threading.SendOrPostCallback
    Private ContestaImagenChequeToPDFOperationCompleted As System.Threading.SendOrPostCallback
    Private ContestaImagenChequeCifradoOperationCompleted As System.Threading.SendOrPostCallback
    Private Get_CatMotivosDevOperationCompleted As System.Threading.SendOrPostCallback
    ''' <summary>
    ''' SaveReceipt, SaveReceiptDetReg, SaveItem, SaveItemEncDep and SaveItemDetReg are five
    ''' independent members. SaveReceipt and SaveItem are each a prefix of their longer variants.
    ''' </summary>
    Private SaveReceiptOperationCompleted As System.Threading.SendOrPostCallback
    Private SaveReceiptDetRegOperationCompleted As System.Threading.SendOrPostCallback
    Private SaveItemOperationCompleted As System.Threading.SendOrPostCallback
    Private SaveItemEncDepOperationCompleted As System.Threading.SendOrPostCallback
    Private SaveItemDetRegOperationCompleted As System.Threading.SendOrPostCallback
    ''' <summary>
    ''' GetReceiptFecha here and GetReceipt, declared much later, are two separate members. Their
    ''' events, GetReceiptFechaCompleted and GetReceiptCompleted, carry different delegate types.
    ''' </summary>
    Private GetReceiptFechaOperationCompleted As System.Threading.SendOrPostCallback
    Private GetArcTransmitidoOperationCompleted As System.Threading.SendOrPostCallback
    Private GetDetAdendoOperationCompleted As System.Threading.SendOrPostCallback
    Private GetAcuseReciboOperationCompleted As System.Threading.SendOrPostCallback
    Private GetAcuseRemesasOperationCompleted As System.Threading.SendOrPostCallback
    Private GetCashLetterOperationCompleted As System.Threading.SendOrPostCallback
    Private GetRechazosRemesasOperationCompleted As System.Threading.SendOrPostCallback
    Private GetItemDetOperationCompleted As System.Threading.SendOrPostCallback
    Private GetCashRechazadoOperationCompleted As System.Threading.SendOrPostCallback
    ''' <summary>
    ''' ExisteDMRemesas and ExisteDM, declared near the end of the list, are two different fields.
    ''' The same split holds for the events ExisteDMRemesasCompleted and ExisteDMCompleted.
    ''' </summary>
    Private ExisteDMRemesasOperationCompleted As System.Threading.SendOrPostCallback
    ''' <summary>
    ''' The DataImages fields come in several families. SaveDataImages has RecRemesas, Cheques and
    ''' Remesas forms, and UpdateDataImages has RecRemesas, Remesas and Cheques forms.
    ''' DeleteDataImages has a plain form plus RecRemesas, Remesas and XLote forms. Each is its own
    ''' field with its own event.
    ''' </summary>
    Private SaveDataImagesRecRemesasOperationCompleted As System.Threading.SendOrPostCallback
    Private UpdateDataImagesRecRemesasOperationCompleted As System.Threading.SendOrPostCallback
    Private DeleteDataImagesRecRemesasOperationCompleted As System.Threading.SendOrPostCallback
    ''' <summary>
    ''' GetDatRecRem, GetDatRecRemXBanda, GetDatRecRemXID and GetDatRecRemXDocID are four members.
    ''' The XID and XDocID suffixes use a capital ID, and since VB ignores case, a new
    ''' GetDatRecRemXId would collide with the third of them.
    ''' </summary>
    Private GetDatRecRemOperationCompleted As System.Threading.SendOrPostCallback
    Private GetDatRecRemXBandaOperationCompleted As System.Threading.SendOrPostCallback
    Private GetDatRecRemXIDOperationCompleted As System.Threading.SendOrPostCallback
    Private GetDatRecRemXDocIDOperationCompleted As System.Threading.SendOrPostCallback
    ''' <summary>
    ''' The trailing "s" makes this a different member from ConsultaDMRemesaOperationCompleted.
    ''' The two operations keep separate callbacks and separate events.
    ''' </summary>
    Private ConsultaDMRemesasOperationCompleted As System.Threading.SendOrPostCallback
    ''' <summary>
    ''' The five GetRepRemesas fields mix letter case in their suffixes: Xzona and Xcheques are
    ''' lower case, while XPlaza, XSucursal and XLote are title case. VB compares names without
    ''' regard to case, so any new member must differ from all five by more than case.
    ''' </summary>
    Private GetRepRemesasXzonaOperationCompleted As System.Threading.SendOrPostCallback
    Private GetRepRemesasXPlazaOperationCompleted As System.Threading.SendOrPostCallback
    Private GetRepRemesasXSucursalOperationCompleted As System.Threading.SendOrPostCallback
    Private GetRepRemesasXLoteOperationCompleted As System.Threading.SendOrPostCallback
    Private GetRepRemesasXchequesOperationCompleted As System.Threading.SendOrPostCallback
    ''' <summary>
    ''' Get_RemesasXStatus has an X before Status, while Update_RemesasStatus on the next line does
    ''' not. Both spellings are exact and must be kept as they stand.
    ''' </summary>
    Private Get_RemesasXStatusOperationCompleted As System.Threading.SendOrPostCallback
    Private Update_RemesasStatusOperationCompleted As System.Threading.SendOrPostCallback
    Private GetDocSucGenRemOperationCompleted As System.Threading.SendOrPostCallback
    Private Update_AprendeRemesasOperationCompleted As System.Threading.SendOrPostCallback
    Private Consulta_DocRemesasOperationCompleted As System.Threading.SendOrPostCallback
    ''' <summary>
    ''' Val_BandaRem and Upd_BandaRem are two separate fields whose names differ only before the
    ''' underscore. GetDatRecRemXBanda is a third member, not tied to either by anything declared
    ''' here.
    ''' </summary>
    Private Val_BandaRemOperationCompleted As System.Threading.SendOrPostCallback
    Private Upd_BandaRemOperationCompleted As System.Threading.SendOrPostCallback
    Private UpdateDestinoRemesasOperationCompleted As System.Threading.SendOrPostCallback
    Private ReportesRemesasDetallesOperationCompleted As System.Threading.SendOrPostCallback
    ''' <summary>
    ''' InsColaTrabajo, BuscaColaTrabajo and ActualizaColaTrabajo are three independent fields.
    ''' Their order of declaration places no order on when their callbacks run.
    ''' </summary>
    Private InsColaTrabajoOperationCompleted As System.Threading.SendOrPostCallback
    Private BuscaColaTrabajoOperationCompleted As System.Threading.SendOrPostCallback
    Private ActualizaColaTrabajoOperationCompleted As System.Threading.SendOrPostCallback
    Private SaveDataImagesChequesOperationCompleted As System.Threading.SendOrPostCallback
    Private GetReportsRemesasOperationCompleted As System.Threading.SendOrPostCallback
    Private GetMicrOperationCompleted As System.Threading.SendOrPostCallback
    Private UpdateDataImagesRemesasOperationCompleted As System.Threading.SendOrPostCallback
    Private UpdateDataImagesChequesOperationCompleted As System.Threading.SendOrPostCallback
    Private GetDocumentosSucursalGeneracionRemesasOperationCompleted As System.Threading.SendOrPostCallback
    Private GetDocumentosSucursalGeneracionRemesasXLoteOperationCompleted As System.Threading.SendOrPostCallback
    Private DeleteDataImagesOperationCompleted As System.Threading.SendOrPostCallback
    Private DeleteDataImagesRemesasOperationCompleted As System.Threading.SendOrPostCallback
    Private DeleteDataImagesXLoteOperationCompleted As System.Threading.SendOrPostCallback
    Private GetInfoLoteRemesaOperationCompleted As System.Threading.SendOrPostCallback
    Private GetChequesXLoteOperationCompleted As System.Threading.SendOrPostCallback
    Private ModificaConfParametrosOperationCompleted As System.Threading.SendOrPostCallback
    ''' <summary>
    ''' VB identifiers ignore case, so getTipoDocDesc and a GetTipoDocDesc would be the same
    ''' name. Any new member must differ by more than letter case.
    ''' </summary>
    Private getTipoDocDescOperationCompleted As System.Threading.SendOrPostCallback
    ''' <summary>
    ''' InsertaTEI, PC_GetTEI, PC_GetTEIRes, RepTEIvsDIG and RepTEIvsDIG_Con all contain TEI, and
    ''' the class carries an XmlInclude for a type named CTEI. Nothing declared here links any of
    ''' these fields to that type.
    ''' </summary>
    Private InsertaTEIOperationCompleted As System.Threading.SendOrPostCallback
    ''' <summary>
    ''' Get_SucursalesOperationCompleted, GetSucursalesOperationCompleted and
    ''' PC_GetSucursalesOperationCompleted are three different fields. The underscore and the
    ''' prefix are part of each name, so they never share a callback.
    ''' </summary>
    Private Get_SucursalesOperationCompleted As System.Threading.SendOrPostCallback
    ''' <summary>
    ''' RepTEIvsDIG_Con differs from RepTEIvsDIG only by the _Con suffix. The underscore is part of
    ''' the name, and each keeps its own callback and event.
    ''' </summary>
    Private RepTEIvsDIGOperationCompleted As System.Threading.SendOrPostCallback
    Private RepTEIvsDIG_ConOperationCompleted As System.Threading.SendOrPostCallback
    ''' <summary>
    ''' InsertaArchivosSF, ConsultaArchivosSF and ActualizaArchivosSF share the ArchivosSF stem,
    ''' while DelArchivosEnviadosSF has Enviados in the middle. A search for ArchivosSF therefore
    ''' finds only three of the four fields that end in SF.
    ''' </summary>
    Private InsertaArchivosSFOperationCompleted As System.Threading.SendOrPostCallback
    Private ConsultaArchivosSFOperationCompleted As System.Threading.SendOrPostCallback
    Private ActualizaArchivosSFOperationCompleted As System.Threading.SendOrPostCallback
    Private DelArchivosEnviadosSFOperationCompleted As System.Threading.SendOrPostCallback
    ''' <summary>
    ''' GetKeysPlazaSucursal and GetKeys are separate fields. GetKeys is a prefix of the longer
    ''' name, so only a search for the full GetKeysOperationCompleted isolates the next line.
    ''' </summary>
    Private GetKeysPlazaSucursalOperationCompleted As System.Threading.SendOrPostCallback
    Private GetKeysOperationCompleted As System.Threading.SendOrPostCallback
    ''' <summary>
    ''' The names from here to ConsultaDMRemesa_Detalle1 place their underscores differently, as in
    ''' Consulta_DMRepRemesa, ConsultaDM_RepTotRemesa and ConsultaDMRemesa_Detalle. VB does not
    ''' ignore underscores, so each spelling is a separate member.
    ''' </summary>
    Private Consulta_DMRepSobDetOperationCompleted As System.Threading.SendOrPostCallback
    Private Consulta_DMRepFalOperationCompleted As System.Threading.SendOrPostCallback
    Private Consulta_DMRepFalDetOperationCompleted As System.Threading.SendOrPostCallback
    Private Consulta_DMRepRevOperationCompleted As System.Threading.SendOrPostCallback
    Private Consulta_DMRepRevDetOperationCompleted As System.Threading.SendOrPostCallback
    Private Consulta_DMRepDetOperationCompleted As System.Threading.SendOrPostCallback
    Private Consulta_DMRepDet1OperationCompleted As System.Threading.SendOrPostCallback
    Private ConsultaDM_RepTotRemesaOperationCompleted As System.Threading.SendOrPostCallback
    Private Consulta_DMRepRemesaOperationCompleted As System.Threading.SendOrPostCallback
    Private ConsultaDMRemesa_DetalleOperationCompleted As System.Threading.SendOrPostCallback
    Private ConsultaDMRemesa_Detalle1OperationCompleted As System.Threading.SendOrPostCallback
    Private Consulta_SizeChequesOperationCompleted As System.Threading.SendOrPostCallback
    Private UpdateChequeTransOperationCompleted As System.Threading.SendOrPostCallback
    Private GetCatBancosOperationCompleted As System.Threading.SendOrPostCallback
    ''' <summary>
    ''' InsArchTranC21_Detalle and UpArchivosTransmisionC21 both end in C21 but use different stems,
    ''' ArchTran and ArchivosTransmision. URLCheck21 in the earlier image fields is another spelling
    ''' again.
    ''' </summary>
    Private InsArchTranC21_DetalleOperationCompleted As System.Threading.SendOrPostCallback
    Private UpArchivosTransmisionC21OperationCompleted As System.Threading.SendOrPostCallback
    Private ActualizaImportesOperationCompleted As System.Threading.SendOrPostCallback
    ''' <summary>
    ''' The PC_ fields from here down to PC_InsConDev form one naming group. To the compiler PC_ is
    ''' simply part of each name, so PC_GetCheques is unrelated to GetChequesXLote, and
    ''' PC_GetDMRemesas is unrelated to ConsultaDMRemesas.
    ''' </summary>
    Private PC_ActConDevOperationCompleted As System.Threading.SendOrPostCallback
    Private PC_ActPlazaOperationCompleted As System.Threading.SendOrPostCallback
    Private PC_ActSucursalOperationCompleted As System.Threading.SendOrPostCallback
    Private PC_DelLotDigOperationCompleted As System.Threading.SendOrPostCallback
    ''' <summary>
    ''' Several PC_ members come in pairs with a Res suffix: PC_GetCheques with PC_GetChequesRes,
    ''' and likewise PC_GetDataMatch, PC_GetConDev and PC_GetTEI. Each half of a pair has its own
    ''' field and event.
    ''' </summary>
    Private PC_GetChequesOperationCompleted As System.Threading.SendOrPostCallback
    Private PC_GetChequesResOperationCompleted As System.Threading.SendOrPostCallback
    ''' <summary>
    ''' PC_GetImpCero and PC_ActImpCero, declared further down, share the ImpCero stem but are
    ''' separate fields. The same holds for the other Get and Act pairs, such as PC_GetPlazas and
    ''' PC_ActPlaza.
    ''' </summary>
    Private PC_GetImpCeroOperationCompleted As System.Threading.SendOrPostCallback
    Private PC_GetDetLoteOperationCompleted As System.Threading.SendOrPostCallback
    Private PC_GetDataMatchOperationCompleted As System.Threading.SendOrPostCallback
    Private PC_GetDataMatchResOperationCompleted As System.Threading.SendOrPostCallback
    Private PC_GetConDMOperationCompleted As System.Threading.SendOrPostCallback
    Private PC_GetConDevOperationCompleted As System.Threading.SendOrPostCallback
    Private PC_GetConDevResOperationCompleted As System.Threading.SendOrPostCallback
    Private PC_GetDMRemesasOperationCompleted As System.Threading.SendOrPostCallback
    Private PC_GetHistLoteOperationCompleted As System.Threading.SendOrPostCallback
    Private PC_GetLotXSucOperationCompleted As System.Threading.SendOrPostCallback
    Private PC_GetPaginasOperationCompleted As System.Threading.SendOrPostCallback
    ''' <summary>
    ''' PC_GetPlazas, PC_GetPlaXid and PC_GetPlaZon all start with PC_GetPla, so the full name is
    ''' needed to pick the right member. PC_GetPlaXid uses the same Xid casing as PC_GetSucXid.
    ''' </summary>
    Private PC_GetPlazasOperationCompleted As System.Threading.SendOrPostCallback
    Private PC_GetPlaXidOperationCompleted As System.Threading.SendOrPostCallback
    Private PC_GetPlaZonOperationCompleted As System.Threading.SendOrPostCallback
    Private PC_GetSucursalesOperationCompleted As System.Threading.SendOrPostCallback
    Private PC_GetSucXidOperationCompleted As System.Threading.SendOrPostCallback
    Private PC_GetTEIOperationCompleted As System.Threading.SendOrPostCallback
    Private PC_GetTEIResOperationCompleted As System.Threading.SendOrPostCallback
    Private PC_GetLotTrasOperationCompleted As System.Threading.SendOrPostCallback
    Private PC_InsPlazaOperationCompleted As System.Threading.SendOrPostCallback
    Private PC_InsSucursalOperationCompleted As System.Threading.SendOrPostCallback
    Private PC_ActPagSucOperationCompleted As System.Threading.SendOrPostCallback
    ''' <summary>
    ''' PC_ActEstLotMin extends PC_ActEstLot by the Min suffix, and the two are separate members
    ''' with separate events. Neither is tied to UP_EstadoLote or the ModificaEstado fields by
    ''' anything declared here.
    ''' </summary>
    Private PC_ActEstLotOperationCompleted As System.Threading.SendOrPostCallback
    Private PC_ActEstLotMinOperationCompleted As System.Threading.SendOrPostCallback
    Private PC_GetRptSucursalesOperationCompleted As System.Threading.SendOrPostCallback
    Private PC_GetRptDiarioOperationCompleted As System.Threading.SendOrPostCallback
    Private PC_GetRptGlobalOperationCompleted As System.Threading.SendOrPostCallback
    Private PC_ActImpCeroOperationCompleted As System.Threading.SendOrPostCallback
    Private PC_GetDatLotesOperationCompleted As System.Threading.SendOrPostCallback
    Private PC_InsConDevOperationCompleted As System.Threading.SendOrPostCallback
    Private GetCatalogosRemesasOperationCompleted As System.Threading.SendOrPostCallback
    ''' <summary>
    ''' GetLotesHijos here and TraeLotesHijosRemesas near the top of the list use different verbs
    ''' and suffixes. They are two separate members.
    ''' </summary>
    Private GetLotesHijosOperationCompleted As System.Threading.SendOrPostCallback
    ''' <summary>
    ''' NuevoLoteRemesas, NuevoLoteRemesasXGrupo and NuevoLoteCheques, declared later, each have
    ''' their own callback. The same is true of ModificaLoteRemesas here and ModificaLoteCheques
    ''' further on.
    ''' </summary>
    Private NuevoLoteRemesasOperationCompleted As System.Threading.SendOrPostCallback
    Private NuevoLoteRemesasXGrupoOperationCompleted As System.Threading.SendOrPostCallback
    Private ModificaLoteRemesasOperationCompleted As System.Threading.SendOrPostCallback
    ''' <summary>
    ''' This is distinct from GetInfoLoteRemesaOperationCompleted, which differs only by the
    ''' final "s". Check which of the two an event handler is meant for.
    ''' </summary>
    Private GetInfoLoteRemesasOperationCompleted As System.Threading.SendOrPostCallback
    Private SaveDataImagesRemesasOperationCompleted As System.Threading.SendOrPostCallback
    Private GetRemesasXLoteOperationCompleted As System.Threading.SendOrPostCallback
    ''' <summary>
    ''' CapturaT7 and ConsultaT7 share the T7 suffix and differ only in the first word. Each has its
    ''' own field and event.
    ''' </summary>
    Private CapturaT7OperationCompleted As System.Threading.SendOrPostCallback
    Private ConsultaT7OperationCompleted As System.Threading.SendOrPostCallback
    Private GetReceiptOperationCompleted As System.Threading.SendOrPostCallback
    Private ObtenLoginOperationCompleted As System.Threading.SendOrPostCallback
    Private ValidarTicketCifradoOperationCompleted As System.Threading.SendOrPostCallback
    Private SIRHXUsrOperationCompleted As System.Threading.SendOrPostCallback
    Private TransitaLoteOperationCompleted As System.Threading.SendOrPostCallback
    ''' <summary>
    ''' GetInfoLote here, GetInfoLoteRemesa and GetInfoLoteRemesas are three separate fields, and
    ''' the shortest name is a prefix of both others.
    ''' </summary>
    Private GetInfoLoteOperationCompleted As System.Threading.SendOrPostCallback
    Private NuevoLoteChequesOperationCompleted As System.Threading.SendOrPostCallback
    Private CierraLoteOperationCompleted As System.Threading.SendOrPostCallback
    Private CierraLoteRemesasOperationCompleted As System.Threading.SendOrPostCallback
    ''' <summary>
    ''' AbreLote and AbreLoteRemesas mirror the CierraLote pair above. Among these fields there is
    ''' no AbreLotes counterpart to CierraLotes.
    ''' </summary>
    Private AbreLoteOperationCompleted As System.Threading.SendOrPostCallback
    Private AbreLoteRemesasOperationCompleted As System.Threading.SendOrPostCallback
    ''' <summary>
    ''' CierraLote, CierraLoteRemesas and CierraLotes are three fields. CierraLotes adds only a
    ''' final s to CierraLote, so the two are easy to confuse when choosing which callback or event
    ''' to use.
    ''' </summary>
    Private CierraLotesOperationCompleted As System.Threading.SendOrPostCallback
    ''' <summary>
    ''' GetLotesXFecha, GetLotesXFechaRemesas, GetLotesXFechaGeneracion and
    ''' GetLotesXFechaGeneracionRemesas form a two-by-two set: with or without Generacion, and with
    ''' or without Remesas. Each of the four has its own field and event.
    ''' </summary>
    Private GetLotesXFechaOperationCompleted As System.Threading.SendOrPostCallback
    Private GetLotesXFechaRemesasOperationCompleted As System.Threading.SendOrPostCallback
    Private GetLotesXFechaGeneracionOperationCompleted As System.Threading.SendOrPostCallback
    Private GetLotesXFechaGeneracionRemesasOperationCompleted As System.Threading.SendOrPostCallback
    Private ModificaLoteChequesOperationCompleted As System.Threading.SendOrPostCallback
    ''' <summary>
    ''' VB identifiers ignore case, so a new member spelled GetLoteFechaOperationCompleted would
    ''' clash with this field. Keep the lowercase first letter exactly as it stands.
    ''' </summary>
    Private getLoteFechaOperationCompleted As System.Threading.SendOrPostCallback
    Private GetLotesAbiertosOperationCompleted As System.Threading.SendOrPostCallback
    ''' <summary>
    ''' UP_EstadoLote writes its prefix in capitals, unlike Upd_BandaRem and Update_RemesasStatus.
    ''' Because VB ignores case, a new member spelled Up_EstadoLote would clash with this one.
    ''' UpArchivosTransmisionC21 is a different name because it has no underscore.
    ''' </summary>
    Private UP_EstadoLoteOperationCompleted As System.Threading.SendOrPostCallback
    Private GetArchivosGeneradosRemesasOperationCompleted As System.Threading.SendOrPostCallback
    Private ConsultaLotesUserIDXSucursalOperationCompleted As System.Threading.SendOrPostCallback
    ''' <summary>
    ''' The numbered ConsultaLotesUserIDXSucursal fields, from 1 to 3 plus the unnumbered one,
    ''' are four independent members. Each one pairs with the event that carries the same
    ''' number.
    ''' </summary>
    Private ConsultaLotesUserIDXSucursal1OperationCompleted As System.Threading.SendOrPostCallback
    Private ConsultaLotesUserIDXSucursal2OperationCompleted As System.Threading.SendOrPostCallback
    Private ConsultaLotesUserIDXSucursal3OperationCompleted As System.Threading.SendOrPostCallback
    ''' <summary>
    ''' ConsultaLotesXSucursal has no UserID part. It is separate from the four
    ''' ConsultaLotesUserIDXSucursal fields above, and from ConsultaRemesasXSucursal and
    ''' ConsultaTotalesSucursales below.
    ''' </summary>
    Private ConsultaLotesXSucursalOperationCompleted As System.Threading.SendOrPostCallback
    Private Rep_ObtenIncompletosOperationCompleted As System.Threading.SendOrPostCallback
    ''' <summary>
    ''' GetChequesXLoteError extends GetChequesXLote by the Error suffix. The two fields and their
    ''' events are independent.
    ''' </summary>
    Private GetChequesXLoteErrorOperationCompleted As System.Threading.SendOrPostCallback
    Private ConsultaTotalesSucursalesOperationCompleted As System.Threading.SendOrPostCallback
    Private ValidaEstatusLoteOperationCompleted As System.Threading.SendOrPostCallback
    Private ValidaEstatusLote1OperationCompleted As System.Threading.SendOrPostCallback
    Private ConsultaRemesasXSucursalOperationCompleted As System.Threading.SendOrPostCallback
    ''' <summary>
    ''' GetTotalSobrantes and GetTotalNoCompensable each come in a plain form and a ByLoteID form,
    ''' four fields in all. GetTotalLotesSucursal earlier and GetFaltantes below follow other naming
    ''' patterns and belong to neither pair.
    ''' </summary>
    Private GetTotalSobrantesOperationCompleted As System.Threading.SendOrPostCallback
    Private GetTotalSobrantesByLoteIDOperationCompleted As System.Threading.SendOrPostCallback
    Private GetTotalNoCompensableOperationCompleted As System.Threading.SendOrPostCallback
    Private GetTotalNoCompensableByLoteIDOperationCompleted As System.Threading.SendOrPostCallback
    Private GetFaltantesOperationCompleted As System.Threading.SendOrPostCallback
    ''' <summary>
    ''' Con_RepLoteZona, Con_RepLotePlaza, Con_RepLoteSuc and Con_RepLoteLotes each appear twice,
    ''' once plain and once with a trailing 1. Con_RepLoteDetalle and Con_RepLoteDetalleTotal form a
    ''' separate pair with no numbered form.
    ''' </summary>
    Private Con_RepLoteZonaOperationCompleted As System.Threading.SendOrPostCallback
    Private Con_RepLoteZona1OperationCompleted As System.Threading.SendOrPostCallback
    Private Con_RepLotePlazaOperationCompleted As System.Threading.SendOrPostCallback
    Private Con_RepLotePlaza1OperationCompleted As System.Threading.SendOrPostCallback
    Private Con_RepLoteSucOperationCompleted As System.Threading.SendOrPostCallback
    Private Con_RepLoteSuc1OperationCompleted As System.Threading.SendOrPostCallback
    Private Con_RepLoteLotesOperationCompleted As System.Threading.SendOrPostCallback
    Private Con_RepLoteLotes1OperationCompleted As System.Threading.SendOrPostCallback
    Private Con_RepLoteDetalleOperationCompleted As System.Threading.SendOrPostCallback
    Private Con_RepLoteDetalleTotalOperationCompleted As System.Threading.SendOrPostCallback
    Private ExisteDMOperationCompleted As System.Threading.SendOrPostCallback
    ''' <summary>
    ''' DMOperationCompleted has the shortest stem in the list. The other names containing DM all
    ''' carry extra words, so none of them collides with this field.
    ''' </summary>
    Private DMOperationCompleted As System.Threading.SendOrPostCallback
    Private InsertaDMOperationCompleted As System.Threading.SendOrPostCallback
    Private InsertaDM1OperationCompleted As System.Threading.SendOrPostCallback
    Private CargaDMOperationCompleted As System.Threading.SendOrPostCallback
    ''' <summary>
    ''' InsertaDEVCon writes DEV in capitals, and VB ignores case, so a new member named
    ''' InsertaDevCon would collide with it. PC_InsConDev and PC_ActConDev are different names
    ''' because their words come in another order.
    ''' </summary>
    Private InsertaDEVConOperationCompleted As System.Threading.SendOrPostCallback
    Private Get_DocLoteOperationCompleted As System.Threading.SendOrPostCallback
    ''' <summary>
    ''' Get_DocLote and Get_DocDev are the last pair of fields, and their events close the event
    ''' list in the same order.
    ''' </summary>
    Private Get_DocDevOperationCompleted As System.Threading.SendOrPostCallback
    
    ''' <summary>
    ''' This field starts False, as every VB Boolean field does until something assigns it.
    ''' </summary>
    Private useDefaultCredentialsSetExplicitly As Boolean
    
    ''' <summary>
    ''' Each event is declared with its own named delegate type, so a handler must match that
    ''' delegate's signature exactly. A handler for one operation cannot be attached to another
    ''' operation's event unless the two delegate types share a signature. A RaiseEvent with no
    ''' handlers attached does nothing. Adding the same handler twice, through repeated
    ''' AddHandler calls without a matching RemoveHandler, makes it run twice for each
    ''' completion. The client holds a reference to every subscriber until that handler is
    ''' removed, so a form that subscribes keeps living as long as this instance does.
    ''' </summary>
    Public Event MarcaChequesDevolucionesCompleted As MarcaChequesDevolucionesCompletedEventHandler
    ''' <summary>
    ''' VB backs each event with a hidden field named after it plus "Event", here
    ''' ExecuteDataSetCompletedEvent. Declaring any other member with such a name in this class
    ''' will not compile.
    ''' </summary>
    Public Event ExecuteDataSetCompleted As ExecuteDataSetCompletedEventHandler
    ''' <summary>
    ''' A form can handle this event with AddHandler at run time, or through a WithEvents variable
    ''' of type WsCheques and a Sub with a Handles clause. With WithEvents, assigning a new instance
    ''' to that variable detaches the handlers from the old instance and attaches them to the new
    ''' one.
    ''' </summary>
    Public Event ActualizaTicketCompleted As ActualizaTicketCompletedEventHandler
    Public Event ObtieneParametrosPeticionCompleted As ObtieneParametrosPeticionCompletedEventHandler
    Public Event GetCamaraPresentadaCompleted As GetCamaraPresentadaCompletedEventHandler
    ''' <summary>
    ''' Only code inside WsCheques can raise this event. VB does not allow RaiseEvent for it from a
    ''' derived class or from callers, which can only attach and detach handlers.
    ''' </summary>
    Public Event GetRemesasCompleted As GetRemesasCompletedEventHandler
    Public Event GetExtemporaneosCompleted As GetExtemporaneosCompletedEventHandler
    Public Event Rep_GetMayoresCompleted As Rep_GetMayoresCompletedEventHandler
    Public Event Rep_GetIncompletosCompleted As Rep_GetIncompletosCompletedEventHandler
    Public Event RutaImagenRemesaURLCheck21Completed As RutaImagenRemesaURLCheck21CompletedEventHandler
    Public Event ContestaImagenRemesaURLCheck21Completed As ContestaImagenRemesaURLCheck21CompletedEventHandler
    Public Event GetDetalleLotesXScurusalCompleted As GetDetalleLotesXScurusalCompletedEventHandler
    Public Event GetDetalleLotesXScurusalRemesasCompleted As GetDetalleLotesXScurusalRemesasCompletedEventHandler
    Public Event TraeLotesHijosRemesasCompleted As TraeLotesHijosRemesasCompletedEventHandler
    Public Event ArchivosGeneradosXLoteCompleted As ArchivosGeneradosXLoteCompletedEventHandler
    Public Event ArchivosGeneradosXLoteRemesasCompleted As ArchivosGeneradosXLoteRemesasCompletedEventHandler
    ''' <summary>
    ''' When several handlers are attached, they run in the order they were added. If one throws,
    ''' the handlers after it do not run for that raise, and the exception passes back to the code
    ''' that raised the event.
    ''' </summary>
    Public Event GetDocumentosSucursalCompleted As GetDocumentosSucursalCompletedEventHandler
    Public Event GetDocumentosSucursalGeneracionCompleted As GetDocumentosSucursalGeneracionCompletedEventHandler
    Public Event GetDocumentosFechaCompleted As GetDocumentosFechaCompletedEventHandler
    Public Event GetExtemporaneosFechaCompleted As GetExtemporaneosFechaCompletedEventHandler
    Public Event GetDocumentosNoCompensablesFechaCompleted As GetDocumentosNoCompensablesFechaCompletedEventHandler
    Public Event ModificaEstadoLotesSucursalCompleted As ModificaEstadoLotesSucursalCompletedEventHandler
    Public Event ModificaEstadoLotesSucursalRemesasCompleted As ModificaEstadoLotesSucursalRemesasCompletedEventHandler
    Public Event ModificaEstadoLotesGeneralCompleted As ModificaEstadoLotesGeneralCompletedEventHandler
    ''' <summary>
    ''' RemoveHandler with a delegate that was never attached does nothing and raises no error. If
    ''' the same handler was attached twice, one RemoveHandler takes away only one copy.
    ''' </summary>
    Public Event GetTotalLotesSucursalCompleted As GetTotalLotesSucursalCompletedEventHandler
    Public Event ModificaEstadoXLoteCompleted As ModificaEstadoXLoteCompletedEventHandler
    Public Event ModificaEstadoXLoteRemesaCompleted As ModificaEstadoXLoteRemesaCompletedEventHandler
    Public Event ModificaEstadoXLotePadreRemesaCompleted As ModificaEstadoXLotePadreRemesaCompletedEventHandler
    ''' <summary>
    ''' Handler signatures are checked against GeneraFolioCompletedEventHandler when a Handles
    ''' clause or AddHandler is compiled, so changing that delegate type can stop existing handlers
    ''' from compiling.
    ''' </summary>
    Public Event GeneraFolioCompleted As GeneraFolioCompletedEventHandler
    Public Event Get_CatParametrosCompleted As Get_CatParametrosCompletedEventHandler
    Public Event GetArchivosGeneradosCompleted As GetArchivosGeneradosCompletedEventHandler
    Public Event GetLotesDigitalizadosCompleted As GetLotesDigitalizadosCompletedEventHandler
    Public Event GetRutaTransmisionXTipoLoteIDCompleted As GetRutaTransmisionXTipoLoteIDCompletedEventHandler
    Public Event GuardaLogConnectDirectCompleted As GuardaLogConnectDirectCompletedEventHandler
    Public Event BuscaLogConnectDirectXFechaCompleted As BuscaLogConnectDirectXFechaCompletedEventHandler
    Public Event BuscaLogConnectDirectXIdCompleted As BuscaLogConnectDirectXIdCompletedEventHandler
    Public Event BuscaTotalNumCashLetterCompleted As BuscaTotalNumCashLetterCompletedEventHandler
    Public Event BuscaTotalBundleIdCompleted As BuscaTotalBundleIdCompletedEventHandler
    Public Event BuscaTotalCashIdCompleted As BuscaTotalCashIdCompletedEventHandler
    Public Event BuscaRegIDXNombreCompleted As BuscaRegIDXNombreCompletedEventHandler
    Public Event GetMonedasXLoteIDCompleted As GetMonedasXLoteIDCompletedEventHandler
    ''' <summary>
    ''' The shared GetMonedas stem ties this event to the field GetMonedasOperationCompleted by
    ''' convention only. The compiler does not connect an event to a field, so a spelling mismatch
    ''' between them still compiles but leaves the two unrelated.
    ''' </summary>
    Public Event GetMonedasCompleted As GetMonedasCompletedEventHandler
    Public Event GetSucursalesCompleted As GetSucursalesCompletedEventHandler
    Public Event BorraArchivosGeneradosXLoteCompleted As BorraArchivosGeneradosXLoteCompletedEventHandler
    Public Event BorraArchivosGeneradosXLoteRemesasCompleted As BorraArchivosGeneradosXLoteRemesasCompletedEventHandler
    Public Event ConsultaDMRemesaCompleted As ConsultaDMRemesaCompletedEventHandler
    Public Event FindDispositivoXidCompleted As FindDispositivoXidCompletedEventHandler
    Public Event SaveArchivosGeneradosCompleted As SaveArchivosGeneradosCompletedEventHandler
    Public Event SaveArchivosGeneradosRemesasCompleted As SaveArchivosGeneradosRemesasCompletedEventHandler
    Public Event GetLoteTypeCompleted As GetLoteTypeCompletedEventHandler
    Public Event GetCatalogoTareaCompleted As GetCatalogoTareaCompletedEventHandler
    Public Event GetCatalogoTarea1Completed As GetCatalogoTarea1CompletedEventHandler
    Public Event FindMonedaCompleted As FindMonedaCompletedEventHandler
    Public Event GetInfoSucursalCompleted As GetInfoSucursalCompletedEventHandler
    Public Event ContestaImagenURLCompleted As ContestaImagenURLCompletedEventHandler
    Public Event ContestaImagenRemesasURLCompleted As ContestaImagenRemesasURLCompletedEventHandler
    Public Event EliminarArchivoCifLoteCompleted As EliminarArchivoCifLoteCompletedEventHandler
    ''' <summary>
    ''' Get_ConChequesCentralizadora and EsUsuarioCentralizadora both end in Centralizadora but are
    ''' separate events with separate delegate types. Handling one gives no notice of the other.
    ''' </summary>
    Public Event Get_ConChequesCentralizadoraCompleted As Get_ConChequesCentralizadoraCompletedEventHandler
    Public Event ConsultaTotalesLotesUserIDXSucursalCompleted As ConsultaTotalesLotesUserIDXSucursalCompletedEventHandler
    Public Event ConsultaTotalesLotesUserIDXSucursal1Completed As ConsultaTotalesLotesUserIDXSucursal1CompletedEventHandler
    ''' <summary>
    ''' This event is distinct from MarcaChequesDevolucionesCompleted. A handler attached to one
    ''' is not called when the other operation finishes.
    ''' </summary>
    Public Event MarcaDevolucionesChequesCompleted As MarcaDevolucionesChequesCompletedEventHandler
    Public Event EsUsuarioCentralizadoraCompleted As EsUsuarioCentralizadoraCompletedEventHandler
    Public Event ContestaImagenChequeCompleted As ContestaImagenChequeCompletedEventHandler
    Public Event ContestaImagenChequeToPDFCompleted As ContestaImagenChequeToPDFCompletedEventHandler
    Public Event ContestaImagenChequeCifradoCompleted As ContestaImagenChequeCifradoCompletedEventHandler
    Public Event Get_CatMotivosDevCompleted As Get_CatMotivosDevCompletedEventHandler
    Public Event SaveReceiptCompleted As SaveReceiptCompletedEventHandler
    Public Event SaveReceiptDetRegCompleted As SaveReceiptDetRegCompletedEventHandler
    Public Event SaveItemCompleted As SaveItemCompletedEventHandler
    Public Event SaveItemEncDepCompleted As SaveItemEncDepCompletedEventHandler
    Public Event SaveItemDetRegCompleted As SaveItemDetRegCompletedEventHandler
    Public Event GetReceiptFechaCompleted As GetReceiptFechaCompletedEventHandler
    Public Event GetArcTransmitidoCompleted As GetArcTransmitidoCompletedEventHandler
    Public Event GetDetAdendoCompleted As GetDetAdendoCompletedEventHandler
    ''' <summary>
    ''' GetAcuseRecibo and GetAcuseRemesas share the GetAcuseRe prefix. Their events are separate
    ''' and take different delegate types.
    ''' </summary>
    Public Event GetAcuseReciboCompleted As GetAcuseReciboCompletedEventHandler
    Public Event GetAcuseRemesasCompleted As GetAcuseRemesasCompletedEventHandler
    Public Event GetCashLetterCompleted As GetCashLetterCompletedEventHandler
    Public Event GetRechazosRemesasCompleted As GetRechazosRemesasCompletedEventHandler
    Public Event GetItemDetCompleted As GetItemDetCompletedEventHandler
    Public Event GetCashRechazadoCompleted As GetCashRechazadoCompletedEventHandler
    Public Event ExisteDMRemesasCompleted As ExisteDMRemesasCompletedEventHandler
    Public Event SaveDataImagesRecRemesasCompleted As SaveDataImagesRecRemesasCompletedEventHandler
    Public Event UpdateDataImagesRecRemesasCompleted As UpdateDataImagesRecRemesasCompletedEventHandler
    Public Event DeleteDataImagesRecRemesasCompleted As DeleteDataImagesRecRemesasCompletedEventHandler
    Public Event GetDatRecRemCompleted As GetDatRecRemCompletedEventHandler
    Public Event GetDatRecRemXBandaCompleted As GetDatRecRemXBandaCompletedEventHandler
    Public Event GetDatRecRemXIDCompleted As GetDatRecRemXIDCompletedEventHandler
    Public Event GetDatRecRemXDocIDCompleted As GetDatRecRemXDocIDCompletedEventHandler
    Public Event ConsultaDMRemesasCompleted As ConsultaDMRemesasCompletedEventHandler
    Public Event GetRepRemesasXzonaCompleted As GetRepRemesasXzonaCompletedEventHandler
    Public Event GetRepRemesasXPlazaCompleted As GetRepRemesasXPlazaCompletedEventHandler
    Public Event GetRepRemesasXSucursalCompleted As GetRepRemesasXSucursalCompletedEventHandler
    Public Event GetRepRemesasXLoteCompleted As GetRepRemesasXLoteCompletedEventHandler
    ''' <summary>
    ''' Names bind regardless of case, so Handles ws.GetRepRemesasXChequesCompleted also refers to
    ''' this event. The mixed case of the declaration does not matter to subscribers.
    ''' </summary>
    Public Event GetRepRemesasXchequesCompleted As GetRepRemesasXchequesCompletedEventHandler
    Public Event Get_RemesasXStatusCompleted As Get_RemesasXStatusCompletedEventHandler
    Public Event Update_RemesasStatusCompleted As Update_RemesasStatusCompletedEventHandler
    Public Event GetDocSucGenRemCompleted As GetDocSucGenRemCompletedEventHandler
    Public Event Update_AprendeRemesasCompleted As Update_AprendeRemesasCompletedEventHandler
    Public Event Consulta_DocRemesasCompleted As Consulta_DocRemesasCompletedEventHandler
    Public Event Val_BandaRemCompleted As Val_BandaRemCompletedEventHandler
    Public Event Upd_BandaRemCompleted As Upd_BandaRemCompletedEventHandler
    Public Event UpdateDestinoRemesasCompleted As UpdateDestinoRemesasCompletedEventHandler
    Public Event ReportesRemesasDetallesCompleted As ReportesRemesasDetallesCompletedEventHandler
    Public Event InsColaTrabajoCompleted As InsColaTrabajoCompletedEventHandler
    Public Event BuscaColaTrabajoCompleted As BuscaColaTrabajoCompletedEventHandler
    Public Event ActualizaColaTrabajoCompleted As ActualizaColaTrabajoCompletedEventHandler
    Public Event SaveDataImagesChequesCompleted As SaveDataImagesChequesCompletedEventHandler
    Public Event GetReportsRemesasCompleted As GetReportsRemesasCompletedEventHandler
    Public Event GetMicrCompleted As GetMicrCompletedEventHandler
    Public Event UpdateDataImagesRemesasCompleted As UpdateDataImagesRemesasCompletedEventHandler
    Public Event UpdateDataImagesChequesCompleted As UpdateDataImagesChequesCompletedEventHandler
    Public Event GetDocumentosSucursalGeneracionRemesasCompleted As GetDocumentosSucursalGeneracionRemesasCompletedEventHandler
    Public Event GetDocumentosSucursalGeneracionRemesasXLoteCompleted As GetDocumentosSucursalGeneracionRemesasXLoteCompletedEventHandler
    ''' <summary>
    ''' Attaching a handler to DeleteDataImagesCompleted does not cover the Remesas, XLote or
    ''' RecRemesas deletions. Each of those has its own event.
    ''' </summary>
    Public Event DeleteDataImagesCompleted As DeleteDataImagesCompletedEventHandler
    Public Event DeleteDataImagesRemesasCompleted As DeleteDataImagesRemesasCompletedEventHandler
    Public Event DeleteDataImagesXLoteCompleted As DeleteDataImagesXLoteCompletedEventHandler
    Public Event GetInfoLoteRemesaCompleted As GetInfoLoteRemesaCompletedEventHandler
    Public Event GetChequesXLoteCompleted As GetChequesXLoteCompletedEventHandler
    Public Event ModificaConfParametrosCompleted As ModificaConfParametrosCompletedEventHandler
    ''' <summary>
    ''' The lowercase first letter is part of the name, but VB ignores case. A second event
    ''' spelled GetTipoDocDescCompleted would collide with this one.
    ''' </summary>
    Public Event getTipoDocDescCompleted As getTipoDocDescCompletedEventHandler
    Public Event InsertaTEICompleted As InsertaTEICompletedEventHandler
    ''' <summary>
    ''' Get_SucursalesCompleted, GetSucursalesCompleted and PC_GetSucursalesCompleted are
    ''' separate events. Subscribing to one of them does not cover the other two.
    ''' </summary>
    Public Event Get_SucursalesCompleted As Get_SucursalesCompletedEventHandler
    Public Event RepTEIvsDIGCompleted As RepTEIvsDIGCompletedEventHandler
    Public Event RepTEIvsDIG_ConCompleted As RepTEIvsDIG_ConCompletedEventHandler
    Public Event InsertaArchivosSFCompleted As InsertaArchivosSFCompletedEventHandler
    Public Event ConsultaArchivosSFCompleted As ConsultaArchivosSFCompletedEventHandler
    Public Event ActualizaArchivosSFCompleted As ActualizaArchivosSFCompletedEventHandler
    Public Event DelArchivosEnviadosSFCompleted As DelArchivosEnviadosSFCompletedEventHandler
    Public Event GetKeysPlazaSucursalCompleted As GetKeysPlazaSucursalCompletedEventHandler
    Public Event GetKeysCompleted As GetKeysCompletedEventHandler
    Public Event Consulta_DMRepSobDetCompleted As Consulta_DMRepSobDetCompletedEventHandler
    Public Event Consulta_DMRepFalCompleted As Consulta_DMRepFalCompletedEventHandler
    Public Event Consulta_DMRepFalDetCompleted As Consulta_DMRepFalDetCompletedEventHandler
    Public Event Consulta_DMRepRevCompleted As Consulta_DMRepRevCompletedEventHandler
    Public Event Consulta_DMRepRevDetCompleted As Consulta_DMRepRevDetCompletedEventHandler
    Public Event Consulta_DMRepDetCompleted As Consulta_DMRepDetCompletedEventHandler
    Public Event Consulta_DMRepDet1Completed As Consulta_DMRepDet1CompletedEventHandler
    Public Event ConsultaDM_RepTotRemesaCompleted As ConsultaDM_RepTotRemesaCompletedEventHandler
    Public Event Consulta_DMRepRemesaCompleted As Consulta_DMRepRemesaCompletedEventHandler
    Public Event ConsultaDMRemesa_DetalleCompleted As ConsultaDMRemesa_DetalleCompletedEventHandler
    Public Event ConsultaDMRemesa_Detalle1Completed As ConsultaDMRemesa_Detalle1CompletedEventHandler
    Public Event Consulta_SizeChequesCompleted As Consulta_SizeChequesCompletedEventHandler
    Public Event UpdateChequeTransCompleted As UpdateChequeTransCompletedEventHandler
    Public Event GetCatBancosCompleted As GetCatBancosCompletedEventHandler
    Public Event InsArchTranC21_DetalleCompleted As InsArchTranC21_DetalleCompletedEventHandler
    Public Event UpArchivosTransmisionC21Completed As UpArchivosTransmisionC21CompletedEventHandler
    Public Event ActualizaImportesCompleted As ActualizaImportesCompletedEventHandler
    Public Event PC_ActConDevCompleted As PC_ActConDevCompletedEventHandler
    Public Event PC_ActPlazaCompleted As PC_ActPlazaCompletedEventHandler
    Public Event PC_ActSucursalCompleted As PC_ActSucursalCompletedEventHandler
    Public Event PC_DelLotDigCompleted As PC_DelLotDigCompletedEventHandler
    ''' <summary>
    ''' Handlers for PC_GetChequesCompleted and PC_GetChequesResCompleted are wired separately.
    ''' Subscribing to one of the pair leaves the other without that listener.
    ''' </summary>
    Public Event PC_GetChequesCompleted As PC_GetChequesCompletedEventHandler
    Public Event PC_GetChequesResCompleted As PC_GetChequesResCompletedEventHandler
    Public Event PC_GetImpCeroCompleted As PC_GetImpCeroCompletedEventHandler
    Public Event PC_GetDetLoteCompleted As PC_GetDetLoteCompletedEventHandler
    Public Event PC_GetDataMatchCompleted As PC_GetDataMatchCompletedEventHandler
    Public Event PC_GetDataMatchResCompleted As PC_GetDataMatchResCompletedEventHandler
    Public Event PC_GetConDMCompleted As PC_GetConDMCompletedEventHandler
    Public Event PC_GetConDevCompleted As PC_GetConDevCompletedEventHandler
    Public Event PC_GetConDevResCompleted As PC_GetConDevResCompletedEventHandler
    Public Event PC_GetDMRemesasCompleted As PC_GetDMRemesasCompletedEventHandler
    Public Event PC_GetHistLoteCompleted As PC_GetHistLoteCompletedEventHandler
    Public Event PC_GetLotXSucCompleted As PC_GetLotXSucCompletedEventHandler
    Public Event PC_GetPaginasCompleted As PC_GetPaginasCompletedEventHandler
    Public Event PC_GetPlazasCompleted As PC_GetPlazasCompletedEventHandler
    Public Event PC_GetPlaXidCompleted As PC_GetPlaXidCompletedEventHandler
    Public Event PC_GetPlaZonCompleted As PC_GetPlaZonCompletedEventHandler
    Public Event PC_GetSucursalesCompleted As PC_GetSucursalesCompletedEventHandler
    Public Event PC_GetSucXidCompleted As PC_GetSucXidCompletedEventHandler
    Public Event PC_GetTEICompleted As PC_GetTEICompletedEventHandler
    Public Event PC_GetTEIResCompleted As PC_GetTEIResCompletedEventHandler
    Public Event PC_GetLotTrasCompleted As PC_GetLotTrasCompletedEventHandler
    Public Event PC_InsPlazaCompleted As PC_InsPlazaCompletedEventHandler
    Public Event PC_InsSucursalCompleted As PC_InsSucursalCompletedEventHandler
    Public Event PC_ActPagSucCompleted As PC_ActPagSucCompletedEventHandler
    Public Event PC_ActEstLotCompleted As PC_ActEstLotCompletedEventHandler
    Public Event PC_ActEstLotMinCompleted As PC_ActEstLotMinCompletedEventHandler
    ''' <summary>
    ''' PC_GetRptSucursales, PC_GetRptDiario and PC_GetRptGlobal are three events with three
    ''' delegate types. PC_GetRptSucursales is unrelated to PC_GetSucursales despite the shared
    ''' word.
    ''' </summary>
    Public Event PC_GetRptSucursalesCompleted As PC_GetRptSucursalesCompletedEventHandler
    Public Event PC_GetRptDiarioCompleted As PC_GetRptDiarioCompletedEventHandler
    Public Event PC_GetRptGlobalCompleted As PC_GetRptGlobalCompletedEventHandler
    Public Event PC_ActImpCeroCompleted As PC_ActImpCeroCompletedEventHandler
    Public Event PC_GetDatLotesCompleted As PC_GetDatLotesCompletedEventHandler
    Public Event PC_InsConDevCompleted As PC_InsConDevCompletedEventHandler
    Public Event GetCatalogosRemesasCompleted As GetCatalogosRemesasCompletedEventHandler
    Public Event GetLotesHijosCompleted As GetLotesHijosCompletedEventHandler
    Public Event NuevoLoteRemesasCompleted As NuevoLoteRemesasCompletedEventHandler
    Public Event NuevoLoteRemesasXGrupoCompleted As NuevoLoteRemesasXGrupoCompletedEventHandler
    Public Event ModificaLoteRemesasCompleted As ModificaLoteRemesasCompletedEventHandler
    Public Event GetInfoLoteRemesasCompleted As GetInfoLoteRemesasCompletedEventHandler
    Public Event SaveDataImagesRemesasCompleted As SaveDataImagesRemesasCompletedEventHandler
    Public Event GetRemesasXLoteCompleted As GetRemesasXLoteCompletedEventHandler
    Public Event CapturaT7Completed As CapturaT7CompletedEventHandler
    Public Event ConsultaT7Completed As ConsultaT7CompletedEventHandler
    Public Event GetReceiptCompleted As GetReceiptCompletedEventHandler
    ''' <summary>
    ''' If the instance exposing ObtenLoginCompleted is replaced with a new WsCheques, handlers
    ''' attached with AddHandler stay on the old object and must be added again to the new one.
    ''' </summary>
    Public Event ObtenLoginCompleted As ObtenLoginCompletedEventHandler
    Public Event ValidarTicketCifradoCompleted As ValidarTicketCifradoCompletedEventHandler
    Public Event SIRHXUsrCompleted As SIRHXUsrCompletedEventHandler
    Public Event TransitaLoteCompleted As TransitaLoteCompletedEventHandler
    Public Event GetInfoLoteCompleted As GetInfoLoteCompletedEventHandler
    Public Event NuevoLoteChequesCompleted As NuevoLoteChequesCompletedEventHandler
    ''' <summary>
    ''' CierraLoteCompleted and CierraLotesCompleted, a few lines below, differ by one letter. They
    ''' are separate events, and a handler on one is not called when the other is raised.
    ''' </summary>
    Public Event CierraLoteCompleted As CierraLoteCompletedEventHandler
    Public Event CierraLoteRemesasCompleted As CierraLoteRemesasCompletedEventHandler
    Public Event AbreLoteCompleted As AbreLoteCompletedEventHandler
    Public Event AbreLoteRemesasCompleted As AbreLoteRemesasCompletedEventHandler
    Public Event CierraLotesCompleted As CierraLotesCompletedEventHandler
    Public Event GetLotesXFechaCompleted As GetLotesXFechaCompletedEventHandler
    Public Event GetLotesXFechaRemesasCompleted As GetLotesXFechaRemesasCompletedEventHandler
    Public Event GetLotesXFechaGeneracionCompleted As GetLotesXFechaGeneracionCompletedEventHandler
    Public Event GetLotesXFechaGeneracionRemesasCompleted As GetLotesXFechaGeneracionRemesasCompletedEventHandler
    Public Event ModificaLoteChequesCompleted As ModificaLoteChequesCompletedEventHandler
    ''' <summary>
    ''' VB creates a hidden backing field named after each event plus "Event", here
    ''' getLoteFechaCompletedEvent. Names ignore case, so no other member may take that name in
    ''' any letter case.
    ''' </summary>
    Public Event getLoteFechaCompleted As getLoteFechaCompletedEventHandler
    Public Event GetLotesAbiertosCompleted As GetLotesAbiertosCompletedEventHandler
    Public Event UP_EstadoLoteCompleted As UP_EstadoLoteCompletedEventHandler
    Public Event GetArchivosGeneradosRemesasCompleted As GetArchivosGeneradosRemesasCompletedEventHandler
    Public Event ConsultaLotesUserIDXSucursalCompleted As ConsultaLotesUserIDXSucursalCompletedEventHandler
    Public Event ConsultaLotesUserIDXSucursal1Completed As ConsultaLotesUserIDXSucursal1CompletedEventHandler
    Public Event ConsultaLotesUserIDXSucursal2Completed As ConsultaLotesUserIDXSucursal2CompletedEventHandler
    Public Event ConsultaLotesUserIDXSucursal3Completed As ConsultaLotesUserIDXSucursal3CompletedEventHandler
    Public Event ConsultaLotesXSucursalCompleted As ConsultaLotesXSucursalCompletedEventHandler
    Public Event Rep_ObtenIncompletosCompleted As Rep_ObtenIncompletosCompletedEventHandler
    Public Event GetChequesXLoteErrorCompleted As GetChequesXLoteErrorCompletedEventHandler
    Public Event ConsultaTotalesSucursalesCompleted As ConsultaTotalesSucursalesCompletedEventHandler
    Public Event ValidaEstatusLoteCompleted As ValidaEstatusLoteCompletedEventHandler
    Public Event ValidaEstatusLote1Completed As ValidaEstatusLote1CompletedEventHandler
    Public Event ConsultaRemesasXSucursalCompleted As ConsultaRemesasXSucursalCompletedEventHandler
    Public Event GetTotalSobrantesCompleted As GetTotalSobrantesCompletedEventHandler
    Public Event GetTotalSobrantesByLoteIDCompleted As GetTotalSobrantesByLoteIDCompletedEventHandler
    Public Event GetTotalNoCompensableCompleted As GetTotalNoCompensableCompletedEventHandler
    Public Event GetTotalNoCompensableByLoteIDCompleted As GetTotalNoCompensableByLoteIDCompletedEventHandler
    Public Event GetFaltantesCompleted As GetFaltantesCompletedEventHandler
    Public Event Con_RepLoteZonaCompleted As Con_RepLoteZonaCompletedEventHandler
    Public Event Con_RepLoteZona1Completed As Con_RepLoteZona1CompletedEventHandler
    Public Event Con_RepLotePlazaCompleted As Con_RepLotePlazaCompletedEventHandler
    Public Event Con_RepLotePlaza1Completed As Con_RepLotePlaza1CompletedEventHandler
    Public Event Con_RepLoteSucCompleted As Con_RepLoteSucCompletedEventHandler
    Public Event Con_RepLoteSuc1Completed As Con_RepLoteSuc1CompletedEventHandler
    Public Event Con_RepLoteLotesCompleted As Con_RepLoteLotesCompletedEventHandler
    Public Event Con_RepLoteLotes1Completed As Con_RepLoteLotes1CompletedEventHandler
    ''' <summary>
    ''' Con_RepLoteDetalleCompleted and Con_RepLoteDetalleTotalCompleted are separate events. The
    ''' first name is a prefix of the second, which matters for text searches but not for the
    ''' compiler.
    ''' </summary>
    Public Event Con_RepLoteDetalleCompleted As Con_RepLoteDetalleCompletedEventHandler
    Public Event Con_RepLoteDetalleTotalCompleted As Con_RepLoteDetalleTotalCompletedEventHandler
    Public Event ExisteDMCompleted As ExisteDMCompletedEventHandler
    ''' <summary>
    ''' The hidden backing field for this event is DMCompletedEvent. No name in the field block
    ''' above ends in CompletedEvent, so none of them collides with it.
    ''' </summary>
    Public Event DMCompleted As DMCompletedEventHandler
    Public Event InsertaDMCompleted As InsertaDMCompletedEventHandler
    Public Event InsertaDM1Completed As InsertaDM1CompletedEventHandler
    Public Event CargaDMCompleted As CargaDMCompletedEventHandler
    Public Event InsertaDEVConCompleted As InsertaDEVConCompletedEventHandler
    Public Event Get_DocLoteCompleted As Get_DocLoteCompletedEventHandler
    ''' <summary>
    ''' Get_DocDevCompleted is the last event. Once nothing references a WsCheques instance, that
    ''' instance and its handler lists become collectable, which ends its hold on any subscriber.
    ''' </summary>
    Public Event Get_DocDevCompleted As Get_DocDevCompletedEventHandler
    
End Class
