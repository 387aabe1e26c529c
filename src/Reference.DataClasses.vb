' Defines plain data classes that XmlSerializer turns into and out of the XML messages of a web
' service. They cover a session-style ticket (IDTicket), lot headers for checks and remittances
' (CLoteCheques, CLoteRemesas), a document hierarchy (CCatDocumentos, then CDocumentos, then
' CCheques or CRemesas) and flat row types (CTEI, CDM, CDevolucionesCons, CExpItem). Every
' property is a bare get/set over a private backing field, so no validation, defaulting or
' cross-field rule is enforced here; any such rule must live in callers or in the service. On
' write, the serializer walks the public properties to produce elements named exactly after them.
' On read, it builds each object with the parameterless constructor and assigns the properties
' from matching elements. The XmlInclude attributes on the base classes let a derived instance
' travel where a base type is declared.
Imports System.ComponentModel
Imports System.Web.Services
Imports System.Web.Services.Protocols
Imports System.Xml.Serialization


''' <summary>
''' Ticket carrying an identifier as raw bytes plus user, client, project, timing and
''' password-related values, all stored independently with no relation enforced between them. Its
''' XmlType namespace differs from that of every other class here, so its elements only match
''' messages qualified with that namespace, and changing it breaks round trips.
''' SerializableAttribute lets runtime serializers such as BinaryFormatter copy the private fields,
''' while XmlSerializer ignores it and uses the public properties. DebuggerStepThrough makes the
''' debugger step over these accessors instead of into them.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.8.9032.0"),  _
 System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://Syvirix.servicios/WsUsuarios/WsUsuarios")>  _
Public Class IDTicket
    
    ''' <summary>
    ''' Holds whatever array was last assigned, or the new array the deserializer built from the
    ''' message; Nothing when neither happened.
    ''' </summary>
    Private ticketIDField() As Byte
    
    Private usrIDField As String
    
    Private ipField As String
    
    ''' <summary>
    ''' Integer members have no companion Specified flag, so they are always written, and an unset
    ''' value travels as 0 and cannot be told apart from a real 0.
    ''' </summary>
    Private proyectoIDField As Integer
    
    Private versionAplicacionIDField As Integer
    
    ''' <summary>
    ''' Date is a value type, so an unset date still serializes as DateTime.MinValue. XmlSerializer
    ''' writes an offset for Local kind, a Z for Utc and no zone for Unspecified, so the Kind the
    ''' caller sets decides how the receiver interprets the time.
    ''' </summary>
    Private fechaHoraInicioField As Date
    
    ''' <summary>
    ''' Nothing in this class updates this on access; it changes only when a caller or the
    ''' deserializer assigns it.
    ''' </summary>
    Private fechaHoraUltimoAccesoField As Date
    
    ''' <summary>
    ''' TiempoVida and TiempoRestante are stored independently. Nothing here decrements the
    ''' remaining value or keeps it at or below the lifetime, so readers see whatever was last
    ''' assigned.
    ''' </summary>
    Private tiempoVidaField As Integer
    
    Private tiempoRestanteField As Integer
    
    Private nombreCompletoField As String
    
    Private nombreUsuarioField As String
    
    Private grupoAdminIDField As Integer
    
    Private clienteIDField As Integer
    
    Private perfilUsuarioIDField As Integer
    
    ''' <summary>
    ''' TiempoVidaPwd, TiempoActualizoPwd and AvisoCaducidadPwdDias carry no unit or relation in
    ''' this class, and neither does FechaCreacionPwd. Any comparison between them is left to the
    ''' consumer, and each one left unset arrives as 0.
    ''' </summary>
    Private tiempoVidaPwdField As Integer
    
    Private tiempoActualizoPwdField As Integer
    
    ''' <summary>
    ''' An Integer, so a value above 2147483647 cannot be held. Such a value in the message makes
    ''' deserialization throw, and assigning one from a Long throws OverflowException, e.g. for
    ''' 3000000000.
    ''' </summary>
    Private noIdentidadField As Integer
    
    Private fechaUltLoginField As Date
    
    Private duracionDiasField As Integer
    
    Private avisoCaducidadPwdDiasField As Integer
    
    Private fechaCreacionPwdField As Date
    
    ''' <summary>
    ''' A String, so unlike the value-type members it is left out of the XML when Nothing, and it
    ''' stays Nothing after reading if the element is absent.
    ''' </summary>
    Private respuestaIDField As String
    
    ''' <summary>
    ''' The base64Binary DataType makes the bytes travel as base64 text. For example, the bytes 1,
    ''' 2, 3 become the text AQID, and a Nothing array produces no element at all.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute(DataType:="base64Binary")>  _
    Public Property TicketID() As Byte()
        Get
            ' Returns the stored array reference, not a copy, so editing its elements through this
            ' property edits the ticket's own data.
            Return Me.ticketIDField
        End Get
        Set
            Me.ticketIDField = value
        End Set
    End Property
    
    Public Property UsrID() As String
        Get
            Return Me.usrIDField
        End Get
        Set
            Me.usrIDField = value
        End Set
    End Property
    
    Public Property IP() As String
        Get
            Return Me.ipField
        End Get
        Set
            Me.ipField = value
        End Set
    End Property
    
    Public Property ProyectoID() As Integer
        Get
            Return Me.proyectoIDField
        End Get
        Set
            Me.proyectoIDField = value
        End Set
    End Property
    
    Public Property VersionAplicacionID() As Integer
        Get
            Return Me.versionAplicacionIDField
        End Get
        Set
            Me.versionAplicacionIDField = value
        End Set
    End Property
    
    Public Property FechaHoraInicio() As Date
        Get
            Return Me.fechaHoraInicioField
        End Get
        Set
            Me.fechaHoraInicioField = value
        End Set
    End Property
    
    Public Property FechaHoraUltimoAcceso() As Date
        Get
            Return Me.fechaHoraUltimoAccesoField
        End Get
        Set
            Me.fechaHoraUltimoAccesoField = value
        End Set
    End Property
    
    Public Property TiempoVida() As Integer
        Get
            Return Me.tiempoVidaField
        End Get
        Set
            Me.tiempoVidaField = value
        End Set
    End Property
    
    Public Property TiempoRestante() As Integer
        Get
            Return Me.tiempoRestanteField
        End Get
        Set
            Me.tiempoRestanteField = value
        End Set
    End Property
    
    Public Property NombreCompleto() As String
        Get
            Return Me.nombreCompletoField
        End Get
        Set
            Me.nombreCompletoField = value
        End Set
    End Property
    
    Public Property NombreUsuario() As String
        Get
            Return Me.nombreUsuarioField
        End Get
        Set
            Me.nombreUsuarioField = value
        End Set
    End Property
    
    Public Property GrupoAdminID() As Integer
        Get
            Return Me.grupoAdminIDField
        End Get
        Set
            Me.grupoAdminIDField = value
        End Set
    End Property
    
    Public Property ClienteID() As Integer
        Get
            Return Me.clienteIDField
        End Get
        Set
            Me.clienteIDField = value
        End Set
    End Property
    
    Public Property PerfilUsuarioID() As Integer
        Get
            Return Me.perfilUsuarioIDField
        End Get
        Set
            Me.perfilUsuarioIDField = value
        End Set
    End Property
    
    Public Property TiempoVidaPwd() As Integer
        Get
            Return Me.tiempoVidaPwdField
        End Get
        Set
            Me.tiempoVidaPwdField = value
        End Set
    End Property
    
    Public Property TiempoActualizoPwd() As Integer
        Get
            Return Me.tiempoActualizoPwdField
        End Get
        Set
            Me.tiempoActualizoPwdField = value
        End Set
    End Property
    
    Public Property NoIdentidad() As Integer
        Get
            Return Me.noIdentidadField
        End Get
        Set
            Me.noIdentidadField = value
        End Set
    End Property
    
    Public Property FechaUltLogin() As Date
        Get
            Return Me.fechaUltLoginField
        End Get
        Set
            Me.fechaUltLoginField = value
        End Set
    End Property
    
    Public Property DuracionDias() As Integer
        Get
            Return Me.duracionDiasField
        End Get
        Set
            Me.duracionDiasField = value
        End Set
    End Property
    
    Public Property AvisoCaducidadPwdDias() As Integer
        Get
            Return Me.avisoCaducidadPwdDiasField
        End Get
        Set
            Me.avisoCaducidadPwdDiasField = value
        End Set
    End Property
    
    Public Property FechaCreacionPwd() As Date
        Get
            Return Me.fechaCreacionPwdField
        End Get
        Set
            Me.fechaCreacionPwdField = value
        End Set
    End Property
    
    Public Property RespuestaID() As String
        Get
            Return Me.respuestaIDField
        End Get
        Set
            Me.respuestaIDField = value
        End Set
    End Property
End Class

''' <summary>
''' Header for a lot. It holds three dates, branch, lot type, two device values, cut, box, cashier,
''' operator and currency identifiers, a document count and a version, plus one CCheques reference.
''' Cheques is a single object rather than a collection. NoDocs is just another integer and is not
''' derived from Cheques, so keeping the count consistent with the attached documents is the
''' caller's job. Properties are written in the order declared here.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.8.9032.0"),  _
 System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://tempuri.org/")>  _
Public Class CLoteCheques
    
    Private loteIDField As Integer
    
    ''' <summary>
    ''' FechaProceso, F_Ingreso and F_Contable are three separate Date values. Nothing orders them
    ''' or derives one from another, and each defaults to DateTime.MinValue when unset.
    ''' </summary>
    Private fechaProcesoField As Date
    
    ''' <summary>
    ''' Kept as a String, so leading zeros in the value survive the round trip, unlike in the
    ''' Integer identifiers beside it.
    ''' </summary>
    Private secLoteField As String
    
    Private estadoIDField As Integer
    
    Private f_IngresoField As Date
    
    Private f_ContableField As Date
    
    Private sucursalIDField As Integer
    
    Private tipoLoteIDField As Integer
    
    Private devnoidCentralField As Integer
    
    Private devnoidTerminalField As Integer
    
    ''' <summary>
    ''' Declared as CCheques, which has no subclasses here. The element is therefore written without
    ''' an xsi:type and read back as a plain CCheques. A Nothing value omits the element, so a lot
    ''' can travel with no document attached.
    ''' </summary>
    Private chequesField As CCheques
    
    Private corteIDField As Integer
    
    Private cajaIDField As Integer
    
    Private cajeroIDField As Integer
    
    Private operadorIDField As Integer
    
    Private monedaIDField As Integer
    
    Private noDocsField As Integer
    
    ''' <summary>
    ''' A plain integer; nothing in this class increments or compares it.
    ''' </summary>
    Private versionField As Integer
    
    Public Property LoteID() As Integer
        Get
            Return Me.loteIDField
        End Get
        Set
            Me.loteIDField = value
        End Set
    End Property
    
    Public Property FechaProceso() As Date
        Get
            Return Me.fechaProcesoField
        End Get
        Set
            Me.fechaProcesoField = value
        End Set
    End Property
    
    Public Property SecLote() As String
        Get
            Return Me.secLoteField
        End Get
        Set
            Me.secLoteField = value
        End Set
    End Property
    
    Public Property EstadoID() As Integer
        Get
            Return Me.estadoIDField
        End Get
        Set
            Me.estadoIDField = value
        End Set
    End Property
    
    Public Property F_Ingreso() As Date
        Get
            Return Me.f_IngresoField
        End Get
        Set
            Me.f_IngresoField = value
        End Set
    End Property
    
    Public Property F_Contable() As Date
        Get
            Return Me.f_ContableField
        End Get
        Set
            Me.f_ContableField = value
        End Set
    End Property
    
    Public Property SucursalID() As Integer
        Get
            Return Me.sucursalIDField
        End Get
        Set
            Me.sucursalIDField = value
        End Set
    End Property
    
    Public Property TipoLoteID() As Integer
        Get
            Return Me.tipoLoteIDField
        End Get
        Set
            Me.tipoLoteIDField = value
        End Set
    End Property
    
    Public Property DevnoidCentral() As Integer
        Get
            Return Me.devnoidCentralField
        End Get
        Set
            Me.devnoidCentralField = value
        End Set
    End Property
    
    Public Property DevnoidTerminal() As Integer
        Get
            Return Me.devnoidTerminalField
        End Get
        Set
            Me.devnoidTerminalField = value
        End Set
    End Property
    
    Public Property Cheques() As CCheques
        Get
            Return Me.chequesField
        End Get
        Set
            Me.chequesField = value
        End Set
    End Property
    
    Public Property CorteID() As Integer
        Get
            Return Me.corteIDField
        End Get
        Set
            Me.corteIDField = value
        End Set
    End Property
    
    Public Property CajaID() As Integer
        Get
            Return Me.cajaIDField
        End Get
        Set
            Me.cajaIDField = value
        End Set
    End Property
    
    Public Property CajeroID() As Integer
        Get
            Return Me.cajeroIDField
        End Get
        Set
            Me.cajeroIDField = value
        End Set
    End Property
    
    Public Property OperadorID() As Integer
        Get
            Return Me.operadorIDField
        End Get
        Set
            Me.operadorIDField = value
        End Set
    End Property
    
    Public Property MonedaID() As Integer
        Get
            Return Me.monedaIDField
        End Get
        Set
            Me.monedaIDField = value
        End Set
    End Property
    
    Public Property NoDocs() As Integer
        Get
            Return Me.noDocsField
        End Get
        Set
            Me.noDocsField = value
        End Set
    End Property
    
    Public Property Version() As Integer
        Get
            Return Me.versionField
        End Get
        Set
            Me.versionField = value
        End Set
    End Property
End Class

''' <summary>
''' Document with check data. It inherits CDocumentos, which inherits CCatDocumentos, and
''' XmlSerializer writes base-class members before derived ones. A serialized CCheques therefore
''' carries DocType and DescripcionCatDocumentos first, then DocumentoID, LoteID, ConsDoc and
''' TipoDoc, and only then its own members. Moving a property between levels of the hierarchy
''' changes that element order.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.8.9032.0"),  _
 System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://tempuri.org/")>  _
Public Class CCheques
    Inherits CDocumentos
    
    Private csField As String
    
    Private bancoField As String
    
    Private cuentaField As String
    
    Private nochequeField As String
    
    ''' <summary>
    ''' A binary Double, so decimal amounts are approximated: 0.1 + 0.2 gives 0.30000000000000004
    ''' rather than 0.3. Sums of many amounts can drift by such fractions, and any rounding has to
    ''' be applied by the caller.
    ''' </summary>
    Private importeField As Double
    
    Private transitoField As String
    
    Private validacionField As String
    
    ''' <summary>
    ''' An Object array is serialized as a sequence of anyType items, each tagged with xsi:type for
    ''' its runtime type. The serializer handles primitive types such as String, Integer or Date. An
    ''' instance of a class it was not told about makes serialization throw.
    ''' </summary>
    Private arrayDataField() As Object
    
    Public Property CS() As String
        Get
            Return Me.csField
        End Get
        Set
            Me.csField = value
        End Set
    End Property
    
    Public Property Banco() As String
        Get
            Return Me.bancoField
        End Get
        Set
            Me.bancoField = value
        End Set
    End Property
    
    Public Property Cuenta() As String
        Get
            Return Me.cuentaField
        End Get
        Set
            Me.cuentaField = value
        End Set
    End Property
    
    ''' <summary>
    ''' The element name is taken from the property name exactly as cased. This class exposes
    ''' Nocheque, while CRemesas, CTEI, CDM and CDevolucionesCons expose NoCheque, and XML names are
    ''' case-sensitive, so the two spellings are different elements on the wire. VB ignores case in
    ''' identifiers, so a rename that only changes case compiles without notice but alters the XML.
    ''' </summary>
    Public Property Nocheque() As String
        Get
            Return Me.nochequeField
        End Get
        Set
            Me.nochequeField = value
        End Set
    End Property
    
    Public Property Importe() As Double
        Get
            Return Me.importeField
        End Get
        Set
            Me.importeField = value
        End Set
    End Property
    
    Public Property Transito() As String
        Get
            Return Me.transitoField
        End Get
        Set
            Me.transitoField = value
        End Set
    End Property
    
    Public Property Validacion() As String
        Get
            Return Me.validacionField
        End Get
        Set
            Me.validacionField = value
        End Set
    End Property
    
    ''' <summary>
    ''' Returns the array reference itself. Assigning replaces the whole array, while changing an
    ''' element changes the array this object shares with whoever holds it.
    ''' </summary>
    Public Property ArrayData() As Object()
        Get
            Return Me.arrayDataField
        End Get
        Set
            Me.arrayDataField = value
        End Set
    End Property
End Class

''' <summary>
''' Document data shared by CCheques and CRemesas. The XmlInclude attributes for both subclasses let
''' a member or array declared as CDocumentos hold either one. The serializer then writes an
''' xsi:type naming the subclass and, on read, builds that subclass. A further subclass sent through
''' a CDocumentos-typed member would need its own XmlInclude here, or serialization throws.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.8.9032.0"),  _
 System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://tempuri.org/"),  _
 System.Xml.Serialization.XmlIncludeAttribute(GetType(CCheques)),  _
 System.Xml.Serialization.XmlIncludeAttribute(GetType(CRemesas))>  _
Public Class CDocumentos
    Inherits CCatDocumentos
    
    Private documentoIDField As Integer
    
    ''' <summary>
    ''' Independent of CLoteCheques.LoteID: the lot does not copy its identifier into the documents
    ''' it references, and nothing checks the two for equality.
    ''' </summary>
    Private loteIDField As Integer
    
    ''' <summary>
    ''' ConsDoc here is a separate value from the ConsDoc members of CTEI, CDM and
    ''' CDevolucionesCons; no code links them.
    ''' </summary>
    Private consDocField As Integer
    
    Private tipoDocField As Integer
    
    Public Property DocumentoID() As Integer
        Get
            Return Me.documentoIDField
        End Get
        Set
            Me.documentoIDField = value
        End Set
    End Property
    
    Public Property LoteID() As Integer
        Get
            Return Me.loteIDField
        End Get
        Set
            Me.loteIDField = value
        End Set
    End Property
    
    Public Property ConsDoc() As Integer
        Get
            Return Me.consDocField
        End Get
        Set
            Me.consDocField = value
        End Set
    End Property
    
    Public Property TipoDoc() As Integer
        Get
            Return Me.tipoDocField
        End Get
        Set
            Me.tipoDocField = value
        End Set
    End Property
End Class

''' <summary>
''' Root of the document hierarchy, holding a numeric type code and a description. Its XmlInclude
''' list names CDocumentos, CCheques and CRemesas. Any of the three can therefore be placed in a
''' member typed CCatDocumentos and come back as the same subclass after a round trip.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.8.9032.0"),  _
 System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://tempuri.org/"),  _
 System.Xml.Serialization.XmlIncludeAttribute(GetType(CDocumentos)),  _
 System.Xml.Serialization.XmlIncludeAttribute(GetType(CCheques)),  _
 System.Xml.Serialization.XmlIncludeAttribute(GetType(CRemesas))>  _
Public Class CCatDocumentos
    
    ''' <summary>
    ''' DocType here and TipoDoc in CDocumentos are separate integers. A CCheques or CRemesas
    ''' carries both, and nothing keeps them in step.
    ''' </summary>
    Private docTypeField As Integer
    
    Private descripcionCatDocumentosField As String
    
    Public Property DocType() As Integer
        Get
            Return Me.docTypeField
        End Get
        Set
            Me.docTypeField = value
        End Set
    End Property
    
    Public Property DescripcionCatDocumentos() As String
        Get
            Return Me.descripcionCatDocumentosField
        End Get
        Set
            Me.descripcionCatDocumentosField = value
        End Set
    End Property
End Class

''' <summary>
''' Document with remittance data, on the same base chain as CCheques, so both share the inherited
''' members and element order. They differ only in their own members: Destino in place of Banco,
''' Micr, IDDataM and OCR added, and no ArrayData. Its NoCheque property is cased differently from
''' CCheques.Nocheque, so the two produce different element names.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.8.9032.0"),  _
 System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://tempuri.org/")>  _
Public Class CRemesas
    Inherits CDocumentos
    
    Private csField As String
    
    Private destinoField As String
    
    Private cuentaField As String
    
    Private noChequeField As String
    
    ''' <summary>
    ''' Double like CCheques.Importe, with the same binary rounding of decimal fractions.
    ''' </summary>
    Private importeField As Double
    
    Private transitoField As String
    
    Private validacionField As String
    
    Private micrField As String
    
    ''' <summary>
    ''' A 64-bit Long, unlike the Integer identifiers around it. Assigning it to an Integer throws
    ''' OverflowException once it exceeds 2147483647, e.g. for 3000000000.
    ''' </summary>
    Private iDDataMField As Long
    
    Private oCRField As String
    
    Public Property CS() As String
        Get
            Return Me.csField
        End Get
        Set
            Me.csField = value
        End Set
    End Property
    
    Public Property Destino() As String
        Get
            Return Me.destinoField
        End Get
        Set
            Me.destinoField = value
        End Set
    End Property
    
    Public Property Cuenta() As String
        Get
            Return Me.cuentaField
        End Get
        Set
            Me.cuentaField = value
        End Set
    End Property
    
    Public Property NoCheque() As String
        Get
            Return Me.noChequeField
        End Get
        Set
            Me.noChequeField = value
        End Set
    End Property
    
    Public Property Importe() As Double
        Get
            Return Me.importeField
        End Get
        Set
            Me.importeField = value
        End Set
    End Property
    
    Public Property Transito() As String
        Get
            Return Me.transitoField
        End Get
        Set
            Me.transitoField = value
        End Set
    End Property
    
    Public Property Validacion() As String
        Get
            Return Me.validacionField
        End Get
        Set
            Me.validacionField = value
        End Set
    End Property
    
    Public Property Micr() As String
        Get
            Return Me.micrField
        End Get
        Set
            Me.micrField = value
        End Set
    End Property
    
    Public Property IDDataM() As Long
        Get
            Return Me.iDDataMField
        End Get
        Set
            Me.iDDataMField = value
        End Set
    End Property
    
    Public Property OCR() As String
        Get
            Return Me.oCRField
        End Get
        Set
            Me.oCRField = value
        End Set
    End Property
End Class

''' <summary>
''' Currency code and description, used as the base class of CLoteRemesas. The XmlInclude lets a
''' member typed CMonedas carry a CLoteRemesas, which is written with an xsi:type and rebuilt as the
''' subclass on read. No other class here inherits it.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.8.9032.0"),  _
 System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://tempuri.org/"),  _
 System.Xml.Serialization.XmlIncludeAttribute(GetType(CLoteRemesas))>  _
Public Class CMonedas
    
    ''' <summary>
    ''' An Integer, so the element must contain a whole number; a non-numeric value in the message
    ''' makes deserialization throw.
    ''' </summary>
    Private abreviaturaMonedaField As Integer
    
    Private descripcionMonedaField As String
    
    Public Property AbreviaturaMoneda() As Integer
        Get
            Return Me.abreviaturaMonedaField
        End Get
        Set
            Me.abreviaturaMonedaField = value
        End Set
    End Property
    
    Public Property DescripcionMoneda() As String
        Get
            Return Me.descripcionMonedaField
        End Get
        Set
            Me.descripcionMonedaField = value
        End Set
    End Property
End Class

''' <summary>
''' Lot header for remittances. Because it inherits CMonedas, it carries AbreviaturaMoneda and
''' DescripcionMoneda ahead of its own members, whereas CLoteCheques carries a MonedaID integer
''' instead. Unlike CLoteCheques it holds no document reference, only values such as Importe and
''' NoDocs. Nothing here computes those from documents, so callers must keep them consistent with
''' the remittances they describe.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.8.9032.0"),  _
 System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://tempuri.org/")>  _
Public Class CLoteRemesas
    Inherits CMonedas
    
    Private loteIDField As Integer
    
    Private fechaProcesoField As Date
    
    Private secLoteField As String
    
    Private estadoIDField As Integer
    
    Private f_IngresoField As Date
    
    Private f_ContableField As Date
    
    Private sucursalIDField As Integer
    
    Private tipoLoteIDField As Integer
    
    Private devnoidCentralField As Integer
    
    Private devnoidTerminalField As Integer
    
    ''' <summary>
    ''' A Double with binary rounding; nothing here sums document amounts into it, so the value is
    ''' whatever was assigned.
    ''' </summary>
    Private importeField As Double
    
    Private sistemaIDField As Integer
    
    Private remeseroIDField As Integer
    
    Private noDocsField As Integer
    
    Private productoidField As Integer
    
    Private cajeroIDField As Integer
    
    ''' <summary>
    ''' TipoDocID is a plain integer with no link to CDocumentos.TipoDoc or CCatDocumentos.DocType.
    ''' </summary>
    Private tipoDocIDField As Integer
    
    Private numRemesaField As Integer
    
    Public Property LoteID() As Integer
        Get
            Return Me.loteIDField
        End Get
        Set
            Me.loteIDField = value
        End Set
    End Property
    
    Public Property FechaProceso() As Date
        Get
            Return Me.fechaProcesoField
        End Get
        Set
            Me.fechaProcesoField = value
        End Set
    End Property
    
    Public Property SecLote() As String
        Get
            Return Me.secLoteField
        End Get
        Set
            Me.secLoteField = value
        End Set
    End Property
    
    Public Property EstadoID() As Integer
        Get
            Return Me.estadoIDField
        End Get
        Set
            Me.estadoIDField = value
        End Set
    End Property
    
    Public Property F_Ingreso() As Date
        Get
            Return Me.f_IngresoField
        End Get
        Set
            Me.f_IngresoField = value
        End Set
    End Property
    
    Public Property F_Contable() As Date
        Get
            Return Me.f_ContableField
        End Get
        Set
            Me.f_ContableField = value
        End Set
    End Property
    
    Public Property SucursalID() As Integer
        Get
            Return Me.sucursalIDField
        End Get
        Set
            Me.sucursalIDField = value
        End Set
    End Property
    
    Public Property TipoLoteID() As Integer
        Get
            Return Me.tipoLoteIDField
        End Get
        Set
            Me.tipoLoteIDField = value
        End Set
    End Property
    
    Public Property DevnoidCentral() As Integer
        Get
            Return Me.devnoidCentralField
        End Get
        Set
            Me.devnoidCentralField = value
        End Set
    End Property
    
    Public Property DevnoidTerminal() As Integer
        Get
            Return Me.devnoidTerminalField
        End Get
        Set
            Me.devnoidTerminalField = value
        End Set
    End Property
    
    Public Property Importe() As Double
        Get
            Return Me.importeField
        End Get
        Set
            Me.importeField = value
        End Set
    End Property
    
    Public Property SistemaID() As Integer
        Get
            Return Me.sistemaIDField
        End Get
        Set
            Me.sistemaIDField = value
        End Set
    End Property
    
    Public Property RemeseroID() As Integer
        Get
            Return Me.remeseroIDField
        End Get
        Set
            Me.remeseroIDField = value
        End Set
    End Property
    
    Public Property NoDocs() As Integer
        Get
            Return Me.noDocsField
        End Get
        Set
            Me.noDocsField = value
        End Set
    End Property
    
    Public Property Productoid() As Integer
        Get
            Return Me.productoidField
        End Get
        Set
            Me.productoidField = value
        End Set
    End Property
    
    Public Property CajeroID() As Integer
        Get
            Return Me.cajeroIDField
        End Get
        Set
            Me.cajeroIDField = value
        End Set
    End Property
    
    Public Property TipoDocID() As Integer
        Get
            Return Me.tipoDocIDField
        End Get
        Set
            Me.tipoDocIDField = value
        End Set
    End Property
    
    Public Property NumRemesa() As Integer
        Get
            Return Me.numRemesaField
        End Get
        Set
            Me.numRemesaField = value
        End Set
    End Property
End Class

''' <summary>
''' Flat row of check and processing data with no inheritance and no XmlInclude, so it travels only
''' as itself. Moneda, Status, Terminal, PlazaSucursal and Cajero are strings here, while the lot
''' classes use integer IDs for similarly named data. Copying between the two therefore needs an
''' explicit conversion, which throws on non-numeric text.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.8.9032.0"),  _
 System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://tempuri.org/")>  _
Public Class CTEI
    
    Private tipoLoteIDField As Integer
    
    Private csField As String
    
    Private cuentaField As String
    
    Private noChequeField As String
    
    Private importeField As Double
    
    Private transitoField As String
    
    ''' <summary>
    ''' A String, unlike CLoteCheques.MonedaID and CMonedas.AbreviaturaMoneda, which are Integer; no
    ''' conversion between them happens here.
    ''' </summary>
    Private monedaField As String
    
    Private statusField As String
    
    Private terminalField As String
    
    Private plazaSucursalField As String
    
    Private cajeroField As String
    
    Private f_IngresoField As Date
    
    ''' <summary>
    ''' F_Ingreso and FechaProceso are Date values that default to DateTime.MinValue and are always
    ''' written, even when never set.
    ''' </summary>
    Private fechaProcesoField As Date
    
    Private consDocField As Integer
    
    Public Property TipoLoteID() As Integer
        Get
            Return Me.tipoLoteIDField
        End Get
        Set
            Me.tipoLoteIDField = value
        End Set
    End Property
    
    Public Property CS() As String
        Get
            Return Me.csField
        End Get
        Set
            Me.csField = value
        End Set
    End Property
    
    Public Property Cuenta() As String
        Get
            Return Me.cuentaField
        End Get
        Set
            Me.cuentaField = value
        End Set
    End Property
    
    Public Property NoCheque() As String
        Get
            Return Me.noChequeField
        End Get
        Set
            Me.noChequeField = value
        End Set
    End Property
    
    Public Property Importe() As Double
        Get
            Return Me.importeField
        End Get
        Set
            Me.importeField = value
        End Set
    End Property
    
    Public Property Transito() As String
        Get
            Return Me.transitoField
        End Get
        Set
            Me.transitoField = value
        End Set
    End Property
    
    Public Property Moneda() As String
        Get
            Return Me.monedaField
        End Get
        Set
            Me.monedaField = value
        End Set
    End Property
    
    Public Property Status() As String
        Get
            Return Me.statusField
        End Get
        Set
            Me.statusField = value
        End Set
    End Property
    
    Public Property Terminal() As String
        Get
            Return Me.terminalField
        End Get
        Set
            Me.terminalField = value
        End Set
    End Property
    
    Public Property PlazaSucursal() As String
        Get
            Return Me.plazaSucursalField
        End Get
        Set
            Me.plazaSucursalField = value
        End Set
    End Property
    
    Public Property Cajero() As String
        Get
            Return Me.cajeroField
        End Get
        Set
            Me.cajeroField = value
        End Set
    End Property
    
    Public Property F_Ingreso() As Date
        Get
            Return Me.f_IngresoField
        End Get
        Set
            Me.f_IngresoField = value
        End Set
    End Property
    
    Public Property FechaProceso() As Date
        Get
            Return Me.fechaProcesoField
        End Get
        Set
            Me.fechaProcesoField = value
        End Set
    End Property
    
    Public Property ConsDoc() As Integer
        Get
            Return Me.consDocField
        End Get
        Set
            Me.consDocField = value
        End Set
    End Property
End Class

''' <summary>
''' Holds the same members as CTEI plus FechaContable, declared in a different order, with ConsDoc
''' moved near the top. Because elements follow declaration order and the XmlType names differ, the
''' two classes produce different XML even for identical values and cannot stand in for each other
''' in a message.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.8.9032.0"),  _
 System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://tempuri.org/")>  _
Public Class CDM
    
    ''' <summary>
    ''' A String, not a Date: the serializer passes it through as text with no date formatting or
    ''' validation. Its format is whatever the sender put in, and comparing or sorting it is
    ''' textual.
    ''' </summary>
    Private fechaContableField As String
    
    Private tipoLoteIDField As Integer
    
    Private consDocField As Integer
    
    Private csField As String
    
    Private cuentaField As String
    
    Private noChequeField As String
    
    Private importeField As Double
    
    Private transitoField As String
    
    Private monedaField As String
    
    Private statusField As String
    
    Private terminalField As String
    
    Private plazaSucursalField As String
    
    Private cajeroField As String
    
    Private f_IngresoField As Date
    
    Private fechaProcesoField As Date
    
    Public Property FechaContable() As String
        Get
            Return Me.fechaContableField
        End Get
        Set
            Me.fechaContableField = value
        End Set
    End Property
    
    Public Property TipoLoteID() As Integer
        Get
            Return Me.tipoLoteIDField
        End Get
        Set
            Me.tipoLoteIDField = value
        End Set
    End Property
    
    Public Property ConsDoc() As Integer
        Get
            Return Me.consDocField
        End Get
        Set
            Me.consDocField = value
        End Set
    End Property
    
    Public Property CS() As String
        Get
            Return Me.csField
        End Get
        Set
            Me.csField = value
        End Set
    End Property
    
    Public Property Cuenta() As String
        Get
            Return Me.cuentaField
        End Get
        Set
            Me.cuentaField = value
        End Set
    End Property
    
    Public Property NoCheque() As String
        Get
            Return Me.noChequeField
        End Get
        Set
            Me.noChequeField = value
        End Set
    End Property
    
    Public Property Importe() As Double
        Get
            Return Me.importeField
        End Get
        Set
            Me.importeField = value
        End Set
    End Property
    
    Public Property Transito() As String
        Get
            Return Me.transitoField
        End Get
        Set
            Me.transitoField = value
        End Set
    End Property
    
    Public Property Moneda() As String
        Get
            Return Me.monedaField
        End Get
        Set
            Me.monedaField = value
        End Set
    End Property
    
    Public Property Status() As String
        Get
            Return Me.statusField
        End Get
        Set
            Me.statusField = value
        End Set
    End Property
    
    Public Property Terminal() As String
        Get
            Return Me.terminalField
        End Get
        Set
            Me.terminalField = value
        End Set
    End Property
    
    Public Property PlazaSucursal() As String
        Get
            Return Me.plazaSucursalField
        End Get
        Set
            Me.plazaSucursalField = value
        End Set
    End Property
    
    Public Property Cajero() As String
        Get
            Return Me.cajeroField
        End Get
        Set
            Me.cajeroField = value
        End Set
    End Property
    
    Public Property F_Ingreso() As Date
        Get
            Return Me.f_IngresoField
        End Get
        Set
            Me.f_IngresoField = value
        End Set
    End Property
    
    Public Property FechaProceso() As Date
        Get
            Return Me.fechaProcesoField
        End Get
        Set
            Me.fechaProcesoField = value
        End Set
    End Property
End Class

''' <summary>
''' Row holding every CTEI member, in another order, plus NoCuenta, TipoDev, LoteID, Cons, PlazaProm
''' and FecConLote. Cuenta and NoCuenta are two separate strings, and nothing relates one to the
''' other.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.8.9032.0"),  _
 System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://tempuri.org/")>  _
Public Class CDevolucionesCons
    
    Private tipoLoteIDField As Integer
    
    Private f_IngresoField As Date
    
    Private fechaProcesoField As Date
    
    Private consDocField As Integer
    
    Private csField As String
    
    Private cuentaField As String
    
    Private noChequeField As String
    
    Private importeField As Double
    
    Private transitoField As String
    
    Private monedaField As String
    
    Private statusField As String
    
    Private terminalField As String
    
    Private plazaSucursalField As String
    
    Private cajeroField As String
    
    Private noCuentaField As String
    
    Private tipoDevField As String
    
    ''' <summary>
    ''' A Long here, whereas CLoteCheques, CLoteRemesas, CDocumentos and CExpItem declare LoteID as
    ''' Integer. Copying this value into one of those is a narrowing conversion that throws
    ''' OverflowException above 2147483647, e.g. for 2147483648.
    ''' </summary>
    Private loteIDField As Long
    
    ''' <summary>
    ''' Cons and ConsDoc are two independent integers in this row; no code derives one from the
    ''' other.
    ''' </summary>
    Private consField As Integer
    
    Private plazaPromField As String
    
    ''' <summary>
    ''' A String like CDM.FechaContable, so no date parsing or validation happens on serialization.
    ''' </summary>
    Private fecConLoteField As String
    
    Public Property TipoLoteID() As Integer
        Get
            Return Me.tipoLoteIDField
        End Get
        Set
            Me.tipoLoteIDField = value
        End Set
    End Property
    
    Public Property F_Ingreso() As Date
        Get
            Return Me.f_IngresoField
        End Get
        Set
            Me.f_IngresoField = value
        End Set
    End Property
    
    Public Property FechaProceso() As Date
        Get
            Return Me.fechaProcesoField
        End Get
        Set
            Me.fechaProcesoField = value
        End Set
    End Property
    
    Public Property ConsDoc() As Integer
        Get
            Return Me.consDocField
        End Get
        Set
            Me.consDocField = value
        End Set
    End Property
    
    Public Property CS() As String
        Get
            Return Me.csField
        End Get
        Set
            Me.csField = value
        End Set
    End Property
    
    Public Property Cuenta() As String
        Get
            Return Me.cuentaField
        End Get
        Set
            Me.cuentaField = value
        End Set
    End Property
    
    Public Property NoCheque() As String
        Get
            Return Me.noChequeField
        End Get
        Set
            Me.noChequeField = value
        End Set
    End Property
    
    Public Property Importe() As Double
        Get
            Return Me.importeField
        End Get
        Set
            Me.importeField = value
        End Set
    End Property
    
    Public Property Transito() As String
        Get
            Return Me.transitoField
        End Get
        Set
            Me.transitoField = value
        End Set
    End Property
    
    Public Property Moneda() As String
        Get
            Return Me.monedaField
        End Get
        Set
            Me.monedaField = value
        End Set
    End Property
    
    Public Property Status() As String
        Get
            Return Me.statusField
        End Get
        Set
            Me.statusField = value
        End Set
    End Property
    
    Public Property Terminal() As String
        Get
            Return Me.terminalField
        End Get
        Set
            Me.terminalField = value
        End Set
    End Property
    
    Public Property PlazaSucursal() As String
        Get
            Return Me.plazaSucursalField
        End Get
        Set
            Me.plazaSucursalField = value
        End Set
    End Property
    
    Public Property Cajero() As String
        Get
            Return Me.cajeroField
        End Get
        Set
            Me.cajeroField = value
        End Set
    End Property
    
    Public Property NoCuenta() As String
        Get
            Return Me.noCuentaField
        End Get
        Set
            Me.noCuentaField = value
        End Set
    End Property
    
    Public Property TipoDev() As String
        Get
            Return Me.tipoDevField
        End Get
        Set
            Me.tipoDevField = value
        End Set
    End Property
    
    Public Property LoteID() As Long
        Get
            Return Me.loteIDField
        End Get
        Set
            Me.loteIDField = value
        End Set
    End Property
    
    Public Property Cons() As Integer
        Get
            Return Me.consField
        End Get
        Set
            Me.consField = value
        End Set
    End Property
    
    Public Property PlazaProm() As String
        Get
            Return Me.plazaPromField
        End Get
        Set
            Me.plazaPromField = value
        End Set
    End Property
    
    Public Property FecConLote() As String
        Get
            Return Me.fecConLoteField
        End Get
        Set
            Me.fecConLoteField = value
        End Set
    End Property
End Class

''' <summary>
''' Flat row whose members sit side by side with no nesting, mixing several numeric widths.
''' Identifiers and the CantTot-style totals are Long, counts are Integer, CantIte and TotIteRec are
''' Decimal, and several small fields are Byte. Copying values between these members or into other
''' classes therefore needs care with widening, narrowing and rounding. Elements are written in the
''' order declared here.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.8.9032.0"),  _
 System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://tempuri.org/")>  _
Public Class CExpItem
    
    Private receiptIDField As Long
    
    Private fecRecArcField As Date
    
    Private clienteIDField As Integer
    
    Private nomArcField As String
    
    Private fecCreArcField As Date
    
    ''' <summary>
    ''' Byte accepts only 0 to 255 and is written as xs:unsignedByte. Assigning an Integer such as
    ''' 256 throws OverflowException, and a message carrying a larger or negative value fails to
    ''' deserialize. The same limit applies to DepNumReg, ResIQA, NumIteD and Cons below.
    ''' </summary>
    Private horCreArcField As Byte
    
    Private reeIndField As String
    
    Private arcModIDField As String
    
    Private arcValStaField As String
    
    ''' <summary>
    ''' TotDep, TotReg, TotIte and NumIteRec are independent counters; nothing here checks them
    ''' against each other or against the rows actually received.
    ''' </summary>
    Private totDepField As Integer
    
    Private totRegField As Integer
    
    Private totIteField As Integer
    
    ''' <summary>
    ''' CantTot, CanTotAdj and CantTotE are Long whole numbers, while CantIte and TotIteRec are
    ''' Decimal. Adding a Decimal to a Long yields a Decimal, and storing that back into a Long
    ''' rounds to even, so 2.5 becomes 2 and 3.5 becomes 4.
    ''' </summary>
    Private cantTotField As Long
    
    Private numIteRecField As Integer
    
    Private canTotAdjField As Long
    
    Private itemIDField As Long
    
    Private depositoIDField As String
    
    Private staDepField As String
    
    Private numIteField As Integer
    
    Private cantTotEField As Long
    
    Private depNumRegField As Byte
    
    Private numConIteField As Integer
    
    ''' <summary>
    ''' Decimal keeps base-10 fractions exactly, so 0.1 + 0.2 equals 0.3 here, unlike the Double
    ''' Importe members elsewhere. It is written as xs:decimal.
    ''' </summary>
    Private totIteRecField As Decimal
    
    Private itemEncDepIDField As Long
    
    Private numSecField As String
    
    Private fajoIDField As String
    
    Private cantIteField As Decimal
    
    Private razErrField As String
    
    Private resIQAField As Byte
    
    Private numIteDField As Byte
    
    Private addNumRegField As Integer
    
    Private razAjuField As String
    
    ''' <summary>
    ''' An Integer here, so a LoteID taken from CDevolucionesCons, where it is a Long, overflows
    ''' above 2147483647.
    ''' </summary>
    Private loteIDField As Integer
    
    ''' <summary>
    ''' A Byte here, while CDevolucionesCons.Cons is an Integer. Copying a value above 255 from
    ''' there throws OverflowException, e.g. for 300.
    ''' </summary>
    Private consField As Byte
    
    Public Property ReceiptID() As Long
        Get
            Return Me.receiptIDField
        End Get
        Set
            Me.receiptIDField = value
        End Set
    End Property
    
    Public Property FecRecArc() As Date
        Get
            Return Me.fecRecArcField
        End Get
        Set
            Me.fecRecArcField = value
        End Set
    End Property
    
    Public Property ClienteID() As Integer
        Get
            Return Me.clienteIDField
        End Get
        Set
            Me.clienteIDField = value
        End Set
    End Property
    
    Public Property NomArc() As String
        Get
            Return Me.nomArcField
        End Get
        Set
            Me.nomArcField = value
        End Set
    End Property
    
    Public Property FecCreArc() As Date
        Get
            Return Me.fecCreArcField
        End Get
        Set
            Me.fecCreArcField = value
        End Set
    End Property
    
    Public Property HorCreArc() As Byte
        Get
            Return Me.horCreArcField
        End Get
        Set
            Me.horCreArcField = value
        End Set
    End Property
    
    Public Property ReeInd() As String
        Get
            Return Me.reeIndField
        End Get
        Set
            Me.reeIndField = value
        End Set
    End Property
    
    Public Property ArcModID() As String
        Get
            Return Me.arcModIDField
        End Get
        Set
            Me.arcModIDField = value
        End Set
    End Property
    
    Public Property ArcValSta() As String
        Get
            Return Me.arcValStaField
        End Get
        Set
            Me.arcValStaField = value
        End Set
    End Property
    
    Public Property TotDep() As Integer
        Get
            Return Me.totDepField
        End Get
        Set
            Me.totDepField = value
        End Set
    End Property
    
    Public Property TotReg() As Integer
        Get
            Return Me.totRegField
        End Get
        Set
            Me.totRegField = value
        End Set
    End Property
    
    Public Property TotIte() As Integer
        Get
            Return Me.totIteField
        End Get
        Set
            Me.totIteField = value
        End Set
    End Property
    
    Public Property CantTot() As Long
        Get
            Return Me.cantTotField
        End Get
        Set
            Me.cantTotField = value
        End Set
    End Property
    
    Public Property NumIteRec() As Integer
        Get
            Return Me.numIteRecField
        End Get
        Set
            Me.numIteRecField = value
        End Set
    End Property
    
    Public Property CanTotAdj() As Long
        Get
            Return Me.canTotAdjField
        End Get
        Set
            Me.canTotAdjField = value
        End Set
    End Property
    
    Public Property ItemID() As Long
        Get
            Return Me.itemIDField
        End Get
        Set
            Me.itemIDField = value
        End Set
    End Property
    
    Public Property DepositoID() As String
        Get
            Return Me.depositoIDField
        End Get
        Set
            Me.depositoIDField = value
        End Set
    End Property
    
    Public Property StaDep() As String
        Get
            Return Me.staDepField
        End Get
        Set
            Me.staDepField = value
        End Set
    End Property
    
    Public Property NumIte() As Integer
        Get
            Return Me.numIteField
        End Get
        Set
            Me.numIteField = value
        End Set
    End Property
    
    Public Property CantTotE() As Long
        Get
            Return Me.cantTotEField
        End Get
        Set
            Me.cantTotEField = value
        End Set
    End Property
    
    Public Property DepNumReg() As Byte
        Get
            Return Me.depNumRegField
        End Get
        Set
            Me.depNumRegField = value
        End Set
    End Property
    
    Public Property NumConIte() As Integer
        Get
            Return Me.numConIteField
        End Get
        Set
            Me.numConIteField = value
        End Set
    End Property
    
    Public Property TotIteRec() As Decimal
        Get
            Return Me.totIteRecField
        End Get
        Set
            Me.totIteRecField = value
        End Set
    End Property
    
    Public Property ItemEncDepID() As Long
        Get
            Return Me.itemEncDepIDField
        End Get
        Set
            Me.itemEncDepIDField = value
        End Set
    End Property
    
    Public Property NumSec() As String
        Get
            Return Me.numSecField
        End Get
        Set
            Me.numSecField = value
        End Set
    End Property
    
    Public Property FajoID() As String
        Get
            Return Me.fajoIDField
        End Get
        Set
            Me.fajoIDField = value
        End Set
    End Property
    
    Public Property CantIte() As Decimal
        Get
            Return Me.cantIteField
        End Get
        Set
            Me.cantIteField = value
        End Set
    End Property
    
    Public Property RazErr() As String
        Get
            Return Me.razErrField
        End Get
        Set
            Me.razErrField = value
        End Set
    End Property
    
    Public Property ResIQA() As Byte
        Get
            Return Me.resIQAField
        End Get
        Set
            Me.resIQAField = value
        End Set
    End Property
    
    Public Property NumIteD() As Byte
        Get
            Return Me.numIteDField
        End Get
        Set
            Me.numIteDField = value
        End Set
    End Property
    
    Public Property AddNumReg() As Integer
        Get
            Return Me.addNumRegField
        End Get
        Set
            Me.addNumRegField = value
        End Set
    End Property
    
    Public Property RazAju() As String
        Get
            Return Me.razAjuField
        End Get
        Set
            Me.razAjuField = value
        End Set
    End Property
    
    Public Property LoteID() As Integer
        Get
            Return Me.loteIDField
        End Get
        Set
            Me.loteIDField = value
        End Set
    End Property
    
    Public Property Cons() As Byte
        Get
            Return Me.consField
        End Get
        Set
            Me.consField = value
        End Set
    End Property
End Class
