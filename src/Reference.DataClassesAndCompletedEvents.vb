' Defines the XML-serializable data classes and the asynchronous completion types used by a
' web-service client that works with cheques, lots, receipts and documents. Each data class is a
' plain container: every property reads or writes one private field with no checks, and
' ArchivoCIICheques nests an array of ChequeCII. Each completion pair is a delegate plus an
' AsyncCompletedEventArgs subclass holding an Object array of results, filled by position by code
' in the same assembly. Every result accessor calls RaiseExceptionIfNecessary before it indexes
' that array, so a failed or cancelled call surfaces as an exception instead of a value.
Imports System.ComponentModel
Imports System.Web.Services
Imports System.Web.Services.Protocols
Imports System.Xml.Serialization


''' <summary>
''' CExpReceipt is a flat record of receipt data: file dates, counters, a bank and client
''' identifier, and several text codes. The XmlType attribute puts it in the same XML namespace as
''' every other data class here except Respuesta. SerializableAttribute also allows runtime
''' serialization. DebuggerStepThrough makes the debugger step over its accessors.
''' </summary>
<System.SerializableAttribute(),  _
 System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.8.9032.0"),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://tempuri.org/")>  _
Public Class CExpReceipt
    
    ''' <summary>
    ''' This is a Date value type, so it can never be Nothing. An instance that was never set holds
    ''' Date.MinValue, and XmlSerializer still writes that value because value-type properties are
    ''' always emitted.
    ''' </summary>
    Private fecRecArcField As Date
    
    ''' <summary>
    ''' Integer identifier, defaulting to 0. Because 0 is also the unset value, an element with 0
    ''' cannot be told apart from one that was never assigned.
    ''' </summary>
    Private clienteIDField As Integer
    
    Private nomArcField As String
    
    Private fecCreArcField As Date
    
    ''' <summary>
    ''' Byte field: it only holds 0 to 255. A caller that assigns a wider number through HorCreArc,
    ''' such as an Integer 300 under implicit conversion, gets an OverflowException at the
    ''' conversion. An XML value outside that range also fails to deserialize.
    ''' </summary>
    Private horCreArcField As Byte
    
    Private reeIndField As String
    
    Private arcModIDField As String
    
    Private arcValStaField As String
    
    ''' <summary>
    ''' TotDep, TotReg and TotRem are independent Integer counters. Nothing in this class keeps them
    ''' consistent with each other or with CantTot, so a caller that changes one must update the
    ''' related ones itself.
    ''' </summary>
    Private totDepField As Integer
    
    Private totRegField As Integer
    
    Private totRemField As Integer
    
    ''' <summary>
    ''' Long, unlike the Integer counters. It holds values up to about 9.2e18, while an Integer
    ''' stops at 2,147,483,647. Copying CantTot into an Integer variable can therefore overflow even
    ''' though the counters cannot.
    ''' </summary>
    Private cantTotField As Long
    
    Private bancoIDField As Integer
    
    ''' <summary>
    ''' Long identifier. It defaults to 0 when the receipt has not been assigned one.
    ''' </summary>
    Private receiptIDField As Long
    
    Private catRecArcField As String
    
    ''' <summary>
    ''' Another Byte field with the 0 to 255 limit. DetNumReg is a separate field of the same type,
    ''' and neither is derived from the other.
    ''' </summary>
    Private numRegDetField As Byte
    
    Private depositoIDField As String
    
    Private fajoIDField As String
    
    Private detNumRegField As Byte
    
    ''' <summary>
    ''' Integer count. It is stored as given, and negative values are not rejected.
    ''' </summary>
    Private numVecErrField As Integer
    
    Private razRecField As String
    
    '''<remarks/>
    Public Sub New()
        ' Parameterless constructor that leaves every field at its default. XmlSerializer needs a
        ' public parameterless constructor to create instances when it reads XML, so removing or
        ' hiding this breaks deserialization.
        MyBase.New
    End Sub
    
    '''<remarks/>
    Public Property FecRecArc() As Date
        Get
            Return Me.fecRecArcField
        End Get
        Set
            ' The setter stores the value unchanged. No accessor in this class validates, trims or
            ' normalizes, so Nothing, blank strings and Date.MinValue all pass straight through to
            ' the serializer.
            Me.fecRecArcField = value
        End Set
    End Property
    
    '''<remarks/>
    Public Property ClienteID() As Integer
        Get
            Return Me.clienteIDField
        End Get
        Set
            Me.clienteIDField = value
        End Set
    End Property
    
    '''<remarks/>
    Public Property NomArc() As String
        Get
            Return Me.nomArcField
        End Get
        Set
            ' String property: it defaults to Nothing, not to an empty string. Callers reading
            ' NomArc before it is set must handle Nothing.
            Me.nomArcField = value
        End Set
    End Property
    
    '''<remarks/>
    Public Property FecCreArc() As Date
        Get
            Return Me.fecCreArcField
        End Get
        Set
            Me.fecCreArcField = value
        End Set
    End Property
    
    '''<remarks/>
    Public Property HorCreArc() As Byte
        Get
            Return Me.horCreArcField
        End Get
        Set
            Me.horCreArcField = value
        End Set
    End Property
    
    '''<remarks/>
    Public Property ReeInd() As String
        Get
            Return Me.reeIndField
        End Get
        Set
            Me.reeIndField = value
        End Set
    End Property
    
    '''<remarks/>
    Public Property ArcModID() As String
        Get
            Return Me.arcModIDField
        End Get
        Set
            Me.arcModIDField = value
        End Set
    End Property
    
    '''<remarks/>
    Public Property ArcValSta() As String
        Get
            ' Text status code kept as a string, so comparisons against it are ordinal or culture
            ' string comparisons made by the caller, not anything this class enforces.
            Return Me.arcValStaField
        End Get
        Set
            Me.arcValStaField = value
        End Set
    End Property
    
    '''<remarks/>
    Public Property TotDep() As Integer
        Get
            Return Me.totDepField
        End Get
        Set
            Me.totDepField = value
        End Set
    End Property
    
    '''<remarks/>
    Public Property TotReg() As Integer
        Get
            Return Me.totRegField
        End Get
        Set
            Me.totRegField = value
        End Set
    End Property
    
    '''<remarks/>
    Public Property TotRem() As Integer
        Get
            Return Me.totRemField
        End Get
        Set
            Me.totRemField = value
        End Set
    End Property
    
    '''<remarks/>
    Public Property CantTot() As Long
        Get
            Return Me.cantTotField
        End Get
        Set
            Me.cantTotField = value
        End Set
    End Property
    
    '''<remarks/>
    Public Property BancoID() As Integer
        Get
            Return Me.bancoIDField
        End Get
        Set
            Me.bancoIDField = value
        End Set
    End Property
    
    '''<remarks/>
    Public Property ReceiptID() As Long
        Get
            Return Me.receiptIDField
        End Get
        Set
            Me.receiptIDField = value
        End Set
    End Property
    
    '''<remarks/>
    Public Property CatRecArc() As String
        Get
            Return Me.catRecArcField
        End Get
        Set
            ' Like the other string properties, this stores the exact reference given. Leading and
            ' trailing spaces from the source are kept.
            Me.catRecArcField = value
        End Set
    End Property
    
    '''<remarks/>
    Public Property NumRegDet() As Byte
        Get
            Return Me.numRegDetField
        End Get
        Set
            Me.numRegDetField = value
        End Set
    End Property
    
    '''<remarks/>
    Public Property DepositoID() As String
        Get
            Return Me.depositoIDField
        End Get
        Set
            ' DepositoID and FajoID are strings even though other identifiers here are numeric.
            ' Values such as "007" therefore keep their leading zeros instead of becoming 7.
            Me.depositoIDField = value
        End Set
    End Property
    
    '''<remarks/>
    Public Property FajoID() As String
        Get
            Return Me.fajoIDField
        End Get
        Set
            Me.fajoIDField = value
        End Set
    End Property
    
    '''<remarks/>
    Public Property DetNumReg() As Byte
        Get
            Return Me.detNumRegField
        End Get
        Set
            Me.detNumRegField = value
        End Set
    End Property
    
    '''<remarks/>
    Public Property NumVecErr() As Integer
        Get
            Return Me.numVecErrField
        End Get
        Set
            Me.numVecErrField = value
        End Set
    End Property
    
    '''<remarks/>
    Public Property RazRec() As String
        Get
            Return Me.razRecField
        End Get
        Set
            ' Last member of the record. XmlSerializer emits the public read/write properties in
            ' declaration order, so reordering the properties changes the element order in the
            ' XML.
            Me.razRecField = value
        End Set
    End Property
End Class

'''<remarks/>
<System.SerializableAttribute(),  _
 System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.8.9032.0"),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://tempuri.org/")>  _
Public Class ChequeCII

    ''' <summary>
    ''' ChequeCII carries three text identifiers for a cheque plus its front and back images. CS,
    ''' NumCheque and NumCta are strings, so an account or cheque number like "000123" stays six
    ''' characters rather than collapsing to 123.
    ''' </summary>
    Private csField As String

    Private numChequeField As String

    Private numCtaField As String

    ''' <summary>
    ''' Front image bytes. The getter returns the stored array reference itself, so changing bytes
    ''' in the returned array changes what this object will serialize.
    ''' </summary>
    Private imagenAnversoField() As Byte

    ''' <summary>
    ''' Back image bytes. Like the front image, the array defaults to Nothing, and no size or format
    ''' is checked.
    ''' </summary>
    Private imagenReversoField() As Byte

    '''<remarks/>
    Public Sub New()
        ' Leaves all five fields at Nothing. A cheque built this way and serialized carries no
        ' identifiers and no images.
        MyBase.New
    End Sub

    '''<remarks/>
    Public Property CS() As String
        Get
            Return Me.csField
        End Get
        Set(ByVal value As String)
            ' This class declares the setter parameter explicitly as ByVal value. It behaves the
            ' same as the implicit value parameter used in the other classes.
            Me.csField = value
        End Set
    End Property

    '''<remarks/>
    Public Property NumCheque() As String
        Get
            Return Me.numChequeField
        End Get
        Set(ByVal value As String)
            Me.numChequeField = value
        End Set
    End Property

    '''<remarks/>
    Public Property NumCta() As String
        Get
            Return Me.numCtaField
        End Get
        Set(ByVal value As String)
            Me.numCtaField = value
        End Set
    End Property

    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute(DataType:="base64Binary")>
    Public Property ImagenAnverso() As Byte()
        Get
            ' The XmlElement base64Binary type makes the serializer write these bytes as Base64
            ' text. Every 3 bytes become 4 characters, so a 30,000-byte image turns into 40,000
            ' characters in the message.
            Return Me.imagenAnversoField
        End Get
        Set(ByVal value As Byte())
            ' Stores the caller's array without copying, so later edits to that array by the
            ' caller are visible here.
            Me.imagenAnversoField = value
        End Set
    End Property

    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute(DataType:="base64Binary")>
    Public Property ImagenReverso() As Byte()
        Get
            Return Me.imagenReversoField
        End Get
        Set(ByVal value As Byte())
            ' Same Base64 encoding rule as the front image, so the two images roughly add one
            ' third to their combined byte size in the XML payload.
            Me.imagenReversoField = value
        End Set
    End Property
End Class

'''<remarks/>
<System.SerializableAttribute(),  _
 System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.8.9032.0"),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://tempuri.org/")>  _
Public Class ArchivoCIICheques
    
    ''' <summary>
    ''' ArchivoCIICheques pairs an array of ChequeCII with a text field. The array is shared by
    ''' reference through Cheques, so adding a cheque means assigning a new array. A VB array cannot
    ''' grow in place, and ReDim Preserve also allocates a new one.
    ''' </summary>
    Private chequesField() As ChequeCII
    
    ''' <summary>
    ''' Free-text string with no parsing here. It defaults to Nothing.
    ''' </summary>
    Private infoArchivoField As String
    
    '''<remarks/>
    Public Sub New()
        ' Leaves Cheques as Nothing rather than an empty array, so callers that loop over Cheques
        ' on a fresh instance must test for Nothing first.
        MyBase.New
    End Sub
    
    '''<remarks/>
    Public Property Cheques() As ChequeCII()
        Get
            Return Me.chequesField
        End Get
        Set
            ' The assigned array replaces the previous one entirely. Entries inside it may
            ' themselves be Nothing, and nothing here filters them out.
            Me.chequesField = value
        End Set
    End Property
    
    '''<remarks/>
    Public Property InfoArchivo() As String
        Get
            Return Me.infoArchivoField
        End Get
        Set
            Me.infoArchivoField = value
        End Set
    End Property
End Class

'''<remarks/>
<System.SerializableAttribute(),  _
 System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.8.9032.0"),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://tempuri.org/")>  _
Public Class CArchivosGenerados
    
    ''' <summary>
    ''' CArchivosGenerados groups five independent values: an Integer lot identifier, an Integer
    ''' sequence, a file name, and two more Integer identifiers. There are no cross-checks between
    ''' them, and all Integer members default to 0.
    ''' </summary>
    Private iDLoteField As Integer
    
    ''' <summary>
    ''' Sequence number stored as given. Duplicate or non-consecutive values across instances are
    ''' not detected by this class.
    ''' </summary>
    Private secField As Integer
    
    ''' <summary>
    ''' File name string, kept exactly as supplied, including any path separators or spaces.
    ''' </summary>
    Private nombreArchivoField As String
    
    Private devnoidField As Integer
    
    Private procesoIDField As Integer
    
    '''<remarks/>
    Public Sub New()
        ' No fields are initialized beyond their defaults, so NombreArchivo is Nothing until
        ' assigned.
        MyBase.New
    End Sub
    
    '''<remarks/>
    Public Property IDLote() As Integer
        Get
            Return Me.iDLoteField
        End Get
        Set
            Me.iDLoteField = value
        End Set
    End Property
    
    '''<remarks/>
    Public Property Sec() As Integer
        Get
            Return Me.secField
        End Get
        Set
            Me.secField = value
        End Set
    End Property
    
    '''<remarks/>
    Public Property NombreArchivo() As String
        Get
            Return Me.nombreArchivoField
        End Get
        Set
            Me.nombreArchivoField = value
        End Set
    End Property
    
    '''<remarks/>
    Public Property Devnoid() As Integer
        Get
            Return Me.devnoidField
        End Get
        Set
            ' Devnoid is used here under that exact name. DocumentoGeneracion has two separate
            ' Integer fields with related names, and nothing links them to this one.
            Me.devnoidField = value
        End Set
    End Property
    
    '''<remarks/>
    Public Property ProcesoID() As Integer
        Get
            Return Me.procesoIDField
        End Get
        Set
            Me.procesoIDField = value
        End Set
    End Property
End Class

'''<remarks/>
<System.SerializableAttribute(),  _
 System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.8.9032.0"),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://tempuri.org/")>  _
Public Class DocumentoGeneracion
    
    ''' <summary>
    ''' DocumentoGeneracion is a flat record of 38 fields describing one document: amounts, cheque
    ''' data, cashier and terminal data, dates, lot data and location codes. It is returned as an
    ''' array by GetDocumentosSucursalGeneracionCompletedEventArgs. This is a Long identifier,
    ''' defaulting to 0.
    ''' </summary>
    Private documentoIDField As Long
    
    Private plazaSucursalField As String
    
    ''' <summary>
    ''' Integer field with no range check. Its default of 0 is indistinguishable from an explicit 0.
    ''' </summary>
    Private consField As Integer
    
    ''' <summary>
    ''' Date fields in this class default to Date.MinValue and are always written, since value types
    ''' cannot be omitted as Nothing.
    ''' </summary>
    Private fechaActualizacionField As Date
    
    Private updatedByField As Integer
    
    Private datoField As Integer
    
    Private validacionField As String
    
    ''' <summary>
    ''' Decimal keeps exact base-10 amounts: 0.1 plus 0.2 is exactly 0.3 here, where Double would
    ''' give 0.30000000000000004. Converting Importe to Double loses that exactness.
    ''' </summary>
    Private importeField As Decimal
    
    ''' <summary>
    ''' NumCheque, NumCuenta, Transito and CS are strings, which preserves leading zeros in these
    ''' codes.
    ''' </summary>
    Private numChequeField As String
    
    Private numCuentaField As String
    
    Private transitoField As String
    
    Private csField As String
    
    ''' <summary>
    ''' Boolean that defaults to False and is written as true or false in the XML.
    ''' </summary>
    Private enValijaField As Boolean
    
    ''' <summary>
    ''' String with no format enforced. An empty string and Nothing are both possible, and they are
    ''' distinct values.
    ''' </summary>
    Private folioAutomaticoField As String
    
    Private numDocsField As Integer
    
    ''' <summary>
    ''' Short fields hold -32,768 to 32,767. Assigning an Integer like 40,000 through SistemaID,
    ''' RemeseroID, Terminal, MonedaID, EstadoID or TipoLoteID raises an OverflowException at the
    ''' conversion.
    ''' </summary>
    Private sistemaIDField As Short
    
    ''' <summary>
    ''' OperadorID and CajeroID are Long, while the related CajaID is Integer. Copying between them
    ''' needs care with the narrower type.
    ''' </summary>
    Private operadorIDField As Long
    
    Private remeseroIDField As Short
    
    Private cajeroIDField As Long
    
    Private cajaIDField As Integer
    
    Private terminalField As Short
    
    ''' <summary>
    ''' Integer field stored as given, with no relation to the other fields enforced.
    ''' </summary>
    Private corteField As Integer
    
    ''' <summary>
    ''' FechaContable and FechaIngreso are typed Date, unlike FechaProceso, which is text.
    ''' </summary>
    Private fechaContableField As Date
    
    Private fechaIngresoField As Date
    
    Private monedaIDField As Short
    
    ''' <summary>
    ''' Two separate Integer fields with similar names. Each is set independently.
    ''' </summary>
    Private devnoidTerminalField As Integer
    
    Private devnoidCentralField As Integer
    
    Private estadoIDField As Short
    
    Private tipoLoteIDField As Short
    
    ''' <summary>
    ''' String lot sequence, while LoteID is a Long. The two are never reconciled here.
    ''' </summary>
    Private secLoteField As String
    
    Private sucursalIDField As Integer
    
    ''' <summary>
    ''' Kept as a string, so no date parsing or validation happens in this class. Sorting these
    ''' values compares text, so "10/01" sorts before "9/30".
    ''' </summary>
    Private fechaProcesoField As String
    
    ''' <summary>
    ''' Long lot identifier. Together with TipoLoteID and SecLote it is stored verbatim.
    ''' </summary>
    Private loteIDField As Long
    
    Private descripcionSucursalField As String
    
    Private sucursalField As String
    
    ''' <summary>
    ''' Plaza, PlazaID and PlazaSucursal are separate strings. Changing one does not update the
    ''' others.
    ''' </summary>
    Private plazaField As String
    
    Private plazaIDField As String
    
    ''' <summary>
    ''' ZonaID is a string, like PlazaID, whereas SucursalID is an Integer.
    ''' </summary>
    Private zonaIDField As String
    
    '''<remarks/>
    Public Sub New()
        ' All 38 fields start at their defaults: numbers 0, EnValija False, dates Date.MinValue,
        ' strings Nothing.
        MyBase.New
    End Sub
    
    '''<remarks/>
    Public Property DocumentoID() As Long
        Get
            Return Me.documentoIDField
        End Get
        Set
            Me.documentoIDField = value
        End Set
    End Property
    
    '''<remarks/>
    Public Property PlazaSucursal() As String
        Get
            Return Me.plazaSucursalField
        End Get
        Set
            Me.plazaSucursalField = value
        End Set
    End Property
    
    '''<remarks/>
    Public Property Cons() As Integer
        Get
            Return Me.consField
        End Get
        Set
            Me.consField = value
        End Set
    End Property
    
    '''<remarks/>
    Public Property FechaActualizacion() As Date
        Get
            Return Me.fechaActualizacionField
        End Get
        Set
            Me.fechaActualizacionField = value
        End Set
    End Property
    
    '''<remarks/>
    Public Property UpdatedBy() As Integer
        Get
            Return Me.updatedByField
        End Get
        Set
            Me.updatedByField = value
        End Set
    End Property
    
    '''<remarks/>
    Public Property Dato() As Integer
        Get
            Return Me.datoField
        End Get
        Set
            Me.datoField = value
        End Set
    End Property
    
    '''<remarks/>
    Public Property Validacion() As String
        Get
            Return Me.validacionField
        End Get
        Set
            Me.validacionField = value
        End Set
    End Property
    
    '''<remarks/>
    Public Property Importe() As Decimal
        Get
            Return Me.importeField
        End Get
        Set
            Me.importeField = value
        End Set
    End Property
    
    '''<remarks/>
    Public Property NumCheque() As String
        Get
            Return Me.numChequeField
        End Get
        Set
            Me.numChequeField = value
        End Set
    End Property
    
    '''<remarks/>
    Public Property NumCuenta() As String
        Get
            Return Me.numCuentaField
        End Get
        Set
            Me.numCuentaField = value
        End Set
    End Property
    
    '''<remarks/>
    Public Property Transito() As String
        Get
            Return Me.transitoField
        End Get
        Set
            Me.transitoField = value
        End Set
    End Property
    
    '''<remarks/>
    Public Property CS() As String
        Get
            Return Me.csField
        End Get
        Set
            Me.csField = value
        End Set
    End Property
    
    '''<remarks/>
    Public Property EnValija() As Boolean
        Get
            Return Me.enValijaField
        End Get
        Set
            Me.enValijaField = value
        End Set
    End Property
    
    '''<remarks/>
    Public Property FolioAutomatico() As String
        Get
            Return Me.folioAutomaticoField
        End Get
        Set
            Me.folioAutomaticoField = value
        End Set
    End Property
    
    '''<remarks/>
    Public Property NumDocs() As Integer
        Get
            Return Me.numDocsField
        End Get
        Set
            Me.numDocsField = value
        End Set
    End Property
    
    '''<remarks/>
    Public Property SistemaID() As Short
        Get
            Return Me.sistemaIDField
        End Get
        Set
            Me.sistemaIDField = value
        End Set
    End Property
    
    '''<remarks/>
    Public Property OperadorID() As Long
        Get
            Return Me.operadorIDField
        End Get
        Set
            Me.operadorIDField = value
        End Set
    End Property
    
    '''<remarks/>
    Public Property RemeseroID() As Short
        Get
            Return Me.remeseroIDField
        End Get
        Set
            Me.remeseroIDField = value
        End Set
    End Property
    
    '''<remarks/>
    Public Property CajeroID() As Long
        Get
            Return Me.cajeroIDField
        End Get
        Set
            Me.cajeroIDField = value
        End Set
    End Property
    
    '''<remarks/>
    Public Property CajaID() As Integer
        Get
            Return Me.cajaIDField
        End Get
        Set
            Me.cajaIDField = value
        End Set
    End Property
    
    '''<remarks/>
    Public Property Terminal() As Short
        Get
            Return Me.terminalField
        End Get
        Set
            Me.terminalField = value
        End Set
    End Property
    
    '''<remarks/>
    Public Property Corte() As Integer
        Get
            Return Me.corteField
        End Get
        Set
            Me.corteField = value
        End Set
    End Property
    
    '''<remarks/>
    Public Property FechaContable() As Date
        Get
            Return Me.fechaContableField
        End Get
        Set
            Me.fechaContableField = value
        End Set
    End Property
    
    '''<remarks/>
    Public Property FechaIngreso() As Date
        Get
            Return Me.fechaIngresoField
        End Get
        Set
            Me.fechaIngresoField = value
        End Set
    End Property
    
    '''<remarks/>
    Public Property MonedaID() As Short
        Get
            Return Me.monedaIDField
        End Get
        Set
            Me.monedaIDField = value
        End Set
    End Property
    
    '''<remarks/>
    Public Property DevnoidTerminal() As Integer
        Get
            Return Me.devnoidTerminalField
        End Get
        Set
            Me.devnoidTerminalField = value
        End Set
    End Property
    
    '''<remarks/>
    Public Property DevnoidCentral() As Integer
        Get
            Return Me.devnoidCentralField
        End Get
        Set
            Me.devnoidCentralField = value
        End Set
    End Property
    
    '''<remarks/>
    Public Property EstadoID() As Short
        Get
            Return Me.estadoIDField
        End Get
        Set
            Me.estadoIDField = value
        End Set
    End Property
    
    '''<remarks/>
    Public Property TipoLoteID() As Short
        Get
            Return Me.tipoLoteIDField
        End Get
        Set
            Me.tipoLoteIDField = value
        End Set
    End Property
    
    '''<remarks/>
    Public Property SecLote() As String
        Get
            Return Me.secLoteField
        End Get
        Set
            Me.secLoteField = value
        End Set
    End Property
    
    '''<remarks/>
    Public Property SucursalID() As Integer
        Get
            Return Me.sucursalIDField
        End Get
        Set
            Me.sucursalIDField = value
        End Set
    End Property
    
    '''<remarks/>
    Public Property FechaProceso() As String
        Get
            Return Me.fechaProcesoField
        End Get
        Set
            Me.fechaProcesoField = value
        End Set
    End Property
    
    '''<remarks/>
    Public Property LoteID() As Long
        Get
            Return Me.loteIDField
        End Get
        Set
            Me.loteIDField = value
        End Set
    End Property
    
    '''<remarks/>
    Public Property DescripcionSucursal() As String
        Get
            Return Me.descripcionSucursalField
        End Get
        Set
            Me.descripcionSucursalField = value
        End Set
    End Property
    
    '''<remarks/>
    Public Property Sucursal() As String
        Get
            Return Me.sucursalField
        End Get
        Set
            Me.sucursalField = value
        End Set
    End Property
    
    '''<remarks/>
    Public Property Plaza() As String
        Get
            Return Me.plazaField
        End Get
        Set
            Me.plazaField = value
        End Set
    End Property
    
    '''<remarks/>
    Public Property PlazaID() As String
        Get
            Return Me.plazaIDField
        End Get
        Set
            Me.plazaIDField = value
        End Set
    End Property
    
    '''<remarks/>
    Public Property ZonaID() As String
        Get
            Return Me.zonaIDField
        End Get
        Set
            Me.zonaIDField = value
        End Set
    End Property
End Class

'''<remarks/>
<System.SerializableAttribute(),  _
 System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.8.9032.0"),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://Syvirix.servicios/WsUsuarios/WsUsuarios")>  _
Public Class Respuesta
    
    ''' <summary>
    ''' Respuesta is the only data class here declared with a different XML namespace. Its elements
    ''' must carry that namespace, or XmlSerializer skips them and the properties stay Nothing. It
    ''' comes back in slot 1 of ActualizaTicketCompletedEventArgs and slot 2 of
    ''' ObtieneParametrosPeticionCompletedEventArgs.
    ''' </summary>
    Private respuestaIDField As String
    
    ''' <summary>
    ''' Categoria and DescripcionCategoria are stored separately, and setting one does not fill in
    ''' the other.
    ''' </summary>
    Private categoriaField As String
    
    Private descripcionCategoriaField As String
    
    Private descripcionRespuestaField As String
    
    ''' <summary>
    ''' A stored string, not computed from the other four fields. The class also does not override
    ''' ToString, so Object.ToString still returns the type name.
    ''' </summary>
    Private respuestaToStringField As String
    
    '''<remarks/>
    Public Sub New()
        ' Leaves all five strings as Nothing.
        MyBase.New
    End Sub
    
    '''<remarks/>
    Public Property RespuestaID() As String
        Get
            Return Me.respuestaIDField
        End Get
        Set
            Me.respuestaIDField = value
        End Set
    End Property
    
    '''<remarks/>
    Public Property Categoria() As String
        Get
            Return Me.categoriaField
        End Get
        Set
            Me.categoriaField = value
        End Set
    End Property
    
    '''<remarks/>
    Public Property DescripcionCategoria() As String
        Get
            Return Me.descripcionCategoriaField
        End Get
        Set
            Me.descripcionCategoriaField = value
        End Set
    End Property
    
    '''<remarks/>
    Public Property DescripcionRespuesta() As String
        Get
            Return Me.descripcionRespuestaField
        End Get
        Set
            Me.descripcionRespuestaField = value
        End Set
    End Property
    
    '''<remarks/>
    Public Property RespuestaToString() As String
        Get
            Return Me.respuestaToStringField
        End Get
        Set
            Me.respuestaToStringField = value
        End Set
    End Property
End Class

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.8.9032.0"),  _
 System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://tempuri.org/")>  _
Public Class EstatusLote
End Class

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.9032.0")>  _
Public Delegate Sub MarcaChequesDevolucionesCompletedEventHandler(ByVal sender As Object, ByVal e As MarcaChequesDevolucionesCompletedEventArgs)

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.9032.0"),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code")>  _
Public Class MarcaChequesDevolucionesCompletedEventArgs
    Inherits System.ComponentModel.AsyncCompletedEventArgs
    
    ''' <summary>
    ''' Object array of service outputs, read by position. Slot 0 is a DataSet for
    ''' MarcaChequesDevoluciones.
    ''' </summary>
    Private results() As Object
    
    ''' <summary>
    ''' Friend, so only code in this assembly can construct it. The base constructor records
    ''' exception, cancelled and userState for Error, Cancelled and UserState, and the results array
    ''' reference is kept as passed.
    ''' </summary>
    Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
        MyBase.New(exception, cancelled, userState)
        Me.results = results
    End Sub
    
    '''<remarks/>
    Public ReadOnly Property Result() As System.Data.DataSet
        Get
            ' Throws InvalidOperationException when Cancelled is True, or a
            ' TargetInvocationException wrapping Error when Error is set. It runs before the array
            ' is touched, so on failure the caller sees the real cause rather than a
            ' NullReferenceException from a missing results array.
            Me.RaiseExceptionIfNecessary
            ' CType of Nothing yields Nothing, so an absent DataSet reads as Nothing. A slot
            ' holding any other type throws InvalidCastException.
            Return CType(Me.results(0),System.Data.DataSet)
        End Get
    End Property
End Class

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.9032.0")>  _
Public Delegate Sub ExecuteDataSetCompletedEventHandler(ByVal sender As Object, ByVal e As ExecuteDataSetCompletedEventArgs)

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.9032.0"),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code")>  _
Public Class ExecuteDataSetCompletedEventArgs
    Inherits System.ComponentModel.AsyncCompletedEventArgs
    
    ''' <summary>
    ''' Result array for ExecuteDataSet, where only slot 0 is read.
    ''' </summary>
    Private results() As Object
    
    Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
        ' Same base handoff as the other completion classes: the error, cancel flag and user state
        ' become read-only base properties.
        MyBase.New(exception, cancelled, userState)
        Me.results = results
    End Sub
    
    '''<remarks/>
    Public ReadOnly Property Result() As System.Data.DataSet
        Get
            ' The exception check happens on every read of Result, so each access rethrows for a
            ' failed call rather than caching the outcome.
            Me.RaiseExceptionIfNecessary
            Return CType(Me.results(0),System.Data.DataSet)
        End Get
    End Property
End Class

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.9032.0")>  _
Public Delegate Sub ActualizaTicketCompletedEventHandler(ByVal sender As Object, ByVal e As ActualizaTicketCompletedEventArgs)

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.9032.0"),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code")>  _
Public Class ActualizaTicketCompletedEventArgs
    Inherits System.ComponentModel.AsyncCompletedEventArgs
    
    ''' <summary>
    ''' Holds two outputs for ActualizaTicket: slot 0 is the IDTicket value and slot 1 is a
    ''' Respuesta. The array must have at least two elements, or reading rRespuesta throws
    ''' IndexOutOfRangeException.
    ''' </summary>
    Private results() As Object
    
    Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
        MyBase.New(exception, cancelled, userState)
        Me.results = results
    End Sub
    
    '''<remarks/>
    Public ReadOnly Property Ticket() As ControlGenCheck21.WsCheques.IDTicket
        Get
            ' Ticket and rRespuesta each run the cancel and error check themselves, so either can
            ' be read first.
            Me.RaiseExceptionIfNecessary
            Return CType(Me.results(0),ControlGenCheck21.WsCheques.IDTicket)
        End Get
    End Property
    
    '''<remarks/>
    Public ReadOnly Property rRespuesta() As Respuesta
        Get
            Me.RaiseExceptionIfNecessary
            ' Slot 1 is cast to Respuesta. A Nothing slot yields Nothing rather than an empty
            ' Respuesta.
            Return CType(Me.results(1),Respuesta)
        End Get
    End Property
End Class

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.9032.0")>  _
Public Delegate Sub ObtieneParametrosPeticionCompletedEventHandler(ByVal sender As Object, ByVal e As ObtieneParametrosPeticionCompletedEventArgs)

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.9032.0"),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code")>  _
Public Class ObtieneParametrosPeticionCompletedEventArgs
    Inherits System.ComponentModel.AsyncCompletedEventArgs
    
    ''' <summary>
    ''' Three outputs for ObtieneParametrosPeticion: slot 0 DataSet, slot 1 IDTicket, slot 2
    ''' Respuesta. The three properties must stay aligned with this order, since swapping indexes
    ''' changes which object each returns or triggers an InvalidCastException.
    ''' </summary>
    Private results() As Object
    
    Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
        MyBase.New(exception, cancelled, userState)
        Me.results = results
    End Sub
    
    '''<remarks/>
    Public ReadOnly Property Result() As System.Data.DataSet
        Get
            Me.RaiseExceptionIfNecessary
            Return CType(Me.results(0),System.Data.DataSet)
        End Get
    End Property
    
    '''<remarks/>
    Public ReadOnly Property ticket() As ControlGenCheck21.WsCheques.IDTicket
        Get
            ' Reads slot 1. With a results array of only two entries, Result and ticket still
            ' work, but resp fails with IndexOutOfRangeException.
            Me.RaiseExceptionIfNecessary
            Return CType(Me.results(1),ControlGenCheck21.WsCheques.IDTicket)
        End Get
    End Property
    
    '''<remarks/>
    Public ReadOnly Property resp() As Respuesta
        Get
            Me.RaiseExceptionIfNecessary
            ' The highest index read in this file. It requires a results array of length 3 or
            ' more.
            Return CType(Me.results(2),Respuesta)
        End Get
    End Property
End Class

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.9032.0")>  _
Public Delegate Sub GetCamaraPresentadaCompletedEventHandler(ByVal sender As Object, ByVal e As GetCamaraPresentadaCompletedEventArgs)

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.9032.0"),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code")>  _
Public Class GetCamaraPresentadaCompletedEventArgs
    Inherits System.ComponentModel.AsyncCompletedEventArgs
    
    ''' <summary>
    ''' Single DataSet result for GetCamaraPresentada, at slot 0.
    ''' </summary>
    Private results() As Object
    
    Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
        MyBase.New(exception, cancelled, userState)
        Me.results = results
    End Sub
    
    '''<remarks/>
    Public ReadOnly Property Result() As System.Data.DataSet
        Get
            ' If the call was cancelled, this throws even when results holds a DataSet, so
            ' cancellation takes precedence over any data present.
            Me.RaiseExceptionIfNecessary
            Return CType(Me.results(0),System.Data.DataSet)
        End Get
    End Property
End Class

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.9032.0")>  _
Public Delegate Sub GetRemesasCompletedEventHandler(ByVal sender As Object, ByVal e As GetRemesasCompletedEventArgs)

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.9032.0"),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code")>  _
Public Class GetRemesasCompletedEventArgs
    Inherits System.ComponentModel.AsyncCompletedEventArgs
    
    ''' <summary>
    ''' Single DataSet result for GetRemesas, at slot 0.
    ''' </summary>
    Private results() As Object
    
    Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
        MyBase.New(exception, cancelled, userState)
        Me.results = results
    End Sub
    
    '''<remarks/>
    Public ReadOnly Property Result() As System.Data.DataSet
        Get
            Me.RaiseExceptionIfNecessary
            ' Returns the DataSet object stored in the array, not a copy, so changes made through
            ' Result are visible to every handler reading the same event args.
            Return CType(Me.results(0),System.Data.DataSet)
        End Get
    End Property
End Class

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.9032.0")>  _
Public Delegate Sub GetExtemporaneosCompletedEventHandler(ByVal sender As Object, ByVal e As GetExtemporaneosCompletedEventArgs)

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.9032.0"),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code")>  _
Public Class GetExtemporaneosCompletedEventArgs
    Inherits System.ComponentModel.AsyncCompletedEventArgs
    
    ''' <summary>
    ''' Single DataSet result for GetExtemporaneos. GetExtemporaneosFecha has its own separate class
    ''' further down.
    ''' </summary>
    Private results() As Object
    
    Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
        MyBase.New(exception, cancelled, userState)
        Me.results = results
    End Sub
    
    '''<remarks/>
    Public ReadOnly Property Result() As System.Data.DataSet
        Get
            Me.RaiseExceptionIfNecessary
            Return CType(Me.results(0),System.Data.DataSet)
        End Get
    End Property
End Class

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.9032.0")>  _
Public Delegate Sub Rep_GetMayoresCompletedEventHandler(ByVal sender As Object, ByVal e As Rep_GetMayoresCompletedEventArgs)

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.9032.0"),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code")>  _
Public Class Rep_GetMayoresCompletedEventArgs
    Inherits System.ComponentModel.AsyncCompletedEventArgs
    
    ''' <summary>
    ''' Single DataSet result for Rep_GetMayores, at slot 0.
    ''' </summary>
    Private results() As Object
    
    Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
        MyBase.New(exception, cancelled, userState)
        Me.results = results
    End Sub
    
    '''<remarks/>
    Public ReadOnly Property Result() As System.Data.DataSet
        Get
            Me.RaiseExceptionIfNecessary
            Return CType(Me.results(0),System.Data.DataSet)
        End Get
    End Property
End Class

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.9032.0")>  _
Public Delegate Sub Rep_GetIncompletosCompletedEventHandler(ByVal sender As Object, ByVal e As Rep_GetIncompletosCompletedEventArgs)

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.9032.0"),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code")>  _
Public Class Rep_GetIncompletosCompletedEventArgs
    Inherits System.ComponentModel.AsyncCompletedEventArgs
    
    ''' <summary>
    ''' Single DataSet result for Rep_GetIncompletos, at slot 0.
    ''' </summary>
    Private results() As Object
    
    Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
        MyBase.New(exception, cancelled, userState)
        Me.results = results
    End Sub
    
    '''<remarks/>
    Public ReadOnly Property Result() As System.Data.DataSet
        Get
            Me.RaiseExceptionIfNecessary
            Return CType(Me.results(0),System.Data.DataSet)
        End Get
    End Property
End Class

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.9032.0")>  _
Public Delegate Sub RutaImagenRemesaURLCheck21CompletedEventHandler(ByVal sender As Object, ByVal e As RutaImagenRemesaURLCheck21CompletedEventArgs)

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.9032.0"),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code")>  _
Public Class RutaImagenRemesaURLCheck21CompletedEventArgs
    Inherits System.ComponentModel.AsyncCompletedEventArgs
    
    ''' <summary>
    ''' The RutaImagenRemesaURLCheck21 result at slot 0 is a String rather than a DataSet.
    ''' </summary>
    Private results() As Object
    
    Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
        MyBase.New(exception, cancelled, userState)
        Me.results = results
    End Sub
    
    '''<remarks/>
    Public ReadOnly Property Result() As String
        Get
            Me.RaiseExceptionIfNecessary
            ' CType to String of Nothing gives Nothing, and a non-string slot throws
            ' InvalidCastException rather than calling ToString.
            Return CType(Me.results(0),String)
        End Get
    End Property
End Class

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.9032.0")>  _
Public Delegate Sub ContestaImagenRemesaURLCheck21CompletedEventHandler(ByVal sender As Object, ByVal e As ContestaImagenRemesaURLCheck21CompletedEventArgs)

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.9032.0"),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code")>  _
Public Class ContestaImagenRemesaURLCheck21CompletedEventArgs
    Inherits System.ComponentModel.AsyncCompletedEventArgs
    
    ''' <summary>
    ''' The ContestaImagenRemesaURLCheck21 result at slot 0 is a byte array.
    ''' </summary>
    Private results() As Object
    
    Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
        MyBase.New(exception, cancelled, userState)
        Me.results = results
    End Sub
    
    '''<remarks/>
    Public ReadOnly Property Result() As Byte()
        Get
            Me.RaiseExceptionIfNecessary
            ' Returns the stored array reference, so writing into it alters the bytes any later
            ' reader of Result sees.
            Return CType(Me.results(0),Byte())
        End Get
    End Property
End Class

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.9032.0")>  _
Public Delegate Sub GetDetalleLotesXScurusalCompletedEventHandler(ByVal sender As Object, ByVal e As GetDetalleLotesXScurusalCompletedEventArgs)

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.9032.0"),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code")>  _
Public Class GetDetalleLotesXScurusalCompletedEventArgs
    Inherits System.ComponentModel.AsyncCompletedEventArgs
    
    ''' <summary>
    ''' Single DataSet result for GetDetalleLotesXScurusal. The name is used as it stands.
    ''' </summary>
    Private results() As Object
    
    Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
        MyBase.New(exception, cancelled, userState)
        Me.results = results
    End Sub
    
    '''<remarks/>
    Public ReadOnly Property Result() As System.Data.DataSet
        Get
            Me.RaiseExceptionIfNecessary
            Return CType(Me.results(0),System.Data.DataSet)
        End Get
    End Property
End Class

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.9032.0")>  _
Public Delegate Sub GetDetalleLotesXScurusalRemesasCompletedEventHandler(ByVal sender As Object, ByVal e As GetDetalleLotesXScurusalRemesasCompletedEventArgs)

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.9032.0"),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code")>  _
Public Class GetDetalleLotesXScurusalRemesasCompletedEventArgs
    Inherits System.ComponentModel.AsyncCompletedEventArgs
    
    ''' <summary>
    ''' Single DataSet result for the Remesas variant of GetDetalleLotesXScurusal, kept in a
    ''' separate class with the same shape.
    ''' </summary>
    Private results() As Object
    
    Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
        MyBase.New(exception, cancelled, userState)
        Me.results = results
    End Sub
    
    '''<remarks/>
    Public ReadOnly Property Result() As System.Data.DataSet
        Get
            Me.RaiseExceptionIfNecessary
            Return CType(Me.results(0),System.Data.DataSet)
        End Get
    End Property
End Class

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.9032.0")>  _
Public Delegate Sub TraeLotesHijosRemesasCompletedEventHandler(ByVal sender As Object, ByVal e As TraeLotesHijosRemesasCompletedEventArgs)

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.9032.0"),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code")>  _
Public Class TraeLotesHijosRemesasCompletedEventArgs
    Inherits System.ComponentModel.AsyncCompletedEventArgs
    
    ''' <summary>
    ''' Single DataSet result for TraeLotesHijosRemesas, at slot 0.
    ''' </summary>
    Private results() As Object
    
    Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
        MyBase.New(exception, cancelled, userState)
        Me.results = results
    End Sub
    
    '''<remarks/>
    Public ReadOnly Property Result() As System.Data.DataSet
        Get
            Me.RaiseExceptionIfNecessary
            Return CType(Me.results(0),System.Data.DataSet)
        End Get
    End Property
End Class 

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.9032.0")>  _
Public Delegate Sub ArchivosGeneradosXLoteCompletedEventHandler(ByVal sender As Object, ByVal e As ArchivosGeneradosXLoteCompletedEventArgs)

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.9032.0"),
 System.Diagnostics.DebuggerStepThroughAttribute(),
 System.ComponentModel.DesignerCategoryAttribute("code")>
Public Class ArchivosGeneradosXLoteCompletedEventArgs
    Inherits System.ComponentModel.AsyncCompletedEventArgs

    ''' <summary>
    ''' Single DataSet result for ArchivosGeneradosXLote. The attribute list above uses implicit
    ''' line continuation instead of the underscore form, with the same effect.
    ''' </summary>
    Private results() As Object

    Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
        MyBase.New(exception, cancelled, userState)
        Me.results = results
    End Sub

    '''<remarks/>
    Public ReadOnly Property Result() As System.Data.DataSet
        Get
            Me.RaiseExceptionIfNecessary
            Return CType(Me.results(0), System.Data.DataSet)
        End Get
    End Property
End Class

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.9032.0")>  _
Public Delegate Sub ArchivosGeneradosXLoteRemesasCompletedEventHandler(ByVal sender As Object, ByVal e As ArchivosGeneradosXLoteRemesasCompletedEventArgs)

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.9032.0"),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code")>  _
Public Class ArchivosGeneradosXLoteRemesasCompletedEventArgs
    Inherits System.ComponentModel.AsyncCompletedEventArgs
    
    ''' <summary>
    ''' Single DataSet result for ArchivosGeneradosXLoteRemesas, at slot 0.
    ''' </summary>
    Private results() As Object
    
    Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
        MyBase.New(exception, cancelled, userState)
        Me.results = results
    End Sub
    
    '''<remarks/>
    Public ReadOnly Property Result() As System.Data.DataSet
        Get
            Me.RaiseExceptionIfNecessary
            Return CType(Me.results(0),System.Data.DataSet)
        End Get
    End Property
End Class

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.9032.0")>  _
Public Delegate Sub GetDocumentosSucursalCompletedEventHandler(ByVal sender As Object, ByVal e As GetDocumentosSucursalCompletedEventArgs)

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.9032.0"),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code")>  _
Public Class GetDocumentosSucursalCompletedEventArgs
    Inherits System.ComponentModel.AsyncCompletedEventArgs
    
    ''' <summary>
    ''' Single DataSet result for GetDocumentosSucursal, at slot 0.
    ''' </summary>
    Private results() As Object
    
    Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
        MyBase.New(exception, cancelled, userState)
        Me.results = results
    End Sub
    
    '''<remarks/>
    Public ReadOnly Property Result() As System.Data.DataSet
        Get
            Me.RaiseExceptionIfNecessary
            Return CType(Me.results(0),System.Data.DataSet)
        End Get
    End Property
End Class

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.9032.0")>  _
Public Delegate Sub GetDocumentosSucursalGeneracionCompletedEventHandler(ByVal sender As Object, ByVal e As GetDocumentosSucursalGeneracionCompletedEventArgs)

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.9032.0"),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code")>  _
Public Class GetDocumentosSucursalGeneracionCompletedEventArgs
    Inherits System.ComponentModel.AsyncCompletedEventArgs
    
    ''' <summary>
    ''' Unlike its DataSet siblings, GetDocumentosSucursalGeneracion delivers a typed
    ''' DocumentoGeneracion array at slot 0.
    ''' </summary>
    Private results() As Object
    
    Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
        MyBase.New(exception, cancelled, userState)
        Me.results = results
    End Sub
    
    '''<remarks/>
    Public ReadOnly Property Result() As DocumentoGeneracion()
        Get
            Me.RaiseExceptionIfNecessary
            ' The slot must actually hold a DocumentoGeneracion array. An Object array containing
            ' DocumentoGeneracion items throws InvalidCastException, while Nothing yields Nothing.
            Return CType(Me.results(0),DocumentoGeneracion())
        End Get
    End Property
End Class

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.9032.0")>  _
Public Delegate Sub GetDocumentosFechaCompletedEventHandler(ByVal sender As Object, ByVal e As GetDocumentosFechaCompletedEventArgs)

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.9032.0"),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code")>  _
Public Class GetDocumentosFechaCompletedEventArgs
    Inherits System.ComponentModel.AsyncCompletedEventArgs
    
    ''' <summary>
    ''' Single DataSet result for GetDocumentosFecha, at slot 0.
    ''' </summary>
    Private results() As Object
    
    Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
        MyBase.New(exception, cancelled, userState)
        Me.results = results
    End Sub
    
    '''<remarks/>
    Public ReadOnly Property Result() As System.Data.DataSet
        Get
            Me.RaiseExceptionIfNecessary
            Return CType(Me.results(0),System.Data.DataSet)
        End Get
    End Property
End Class

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.9032.0")>  _
Public Delegate Sub GetExtemporaneosFechaCompletedEventHandler(ByVal sender As Object, ByVal e As GetExtemporaneosFechaCompletedEventArgs)

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.9032.0"),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code")>  _
Public Class GetExtemporaneosFechaCompletedEventArgs
    Inherits System.ComponentModel.AsyncCompletedEventArgs
    
    ''' <summary>
    ''' Single DataSet result for GetExtemporaneosFecha, at slot 0.
    ''' </summary>
    Private results() As Object
    
    Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
        MyBase.New(exception, cancelled, userState)
        Me.results = results
    End Sub
    
    '''<remarks/>
    Public ReadOnly Property Result() As System.Data.DataSet
        Get
            Me.RaiseExceptionIfNecessary
            Return CType(Me.results(0),System.Data.DataSet)
        End Get
    End Property
End Class

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.9032.0")>  _
Public Delegate Sub GetDocumentosNoCompensablesFechaCompletedEventHandler(ByVal sender As Object, ByVal e As GetDocumentosNoCompensablesFechaCompletedEventArgs)

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.9032.0"),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code")>  _
Public Class GetDocumentosNoCompensablesFechaCompletedEventArgs
    Inherits System.ComponentModel.AsyncCompletedEventArgs
    
    ''' <summary>
    ''' Single DataSet result for GetDocumentosNoCompensablesFecha, at slot 0.
    ''' </summary>
    Private results() As Object
    
    Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
        MyBase.New(exception, cancelled, userState)
        Me.results = results
    End Sub
    
    '''<remarks/>
    Public ReadOnly Property Result() As System.Data.DataSet
        Get
            Me.RaiseExceptionIfNecessary
            Return CType(Me.results(0),System.Data.DataSet)
        End Get
    End Property
End Class

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.9032.0")>  _
Public Delegate Sub ModificaEstadoLotesSucursalCompletedEventHandler(ByVal sender As Object, ByVal e As ModificaEstadoLotesSucursalCompletedEventArgs)

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.9032.0"),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code")>  _
Public Class ModificaEstadoLotesSucursalCompletedEventArgs
    Inherits System.ComponentModel.AsyncCompletedEventArgs
    
    ''' <summary>
    ''' The ModificaEstadoLotesSucursal result at slot 0 is a Boolean.
    ''' </summary>
    Private results() As Object
    
    Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
        MyBase.New(exception, cancelled, userState)
        Me.results = results
    End Sub
    
    '''<remarks/>
    Public ReadOnly Property Result() As Boolean
        Get
            Me.RaiseExceptionIfNecessary
            ' CType of Nothing to Boolean yields False, so a missing slot reads the same as a
            ' genuine False result.
            Return CType(Me.results(0),Boolean)
        End Get
    End Property
End Class

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.9032.0")>  _
Public Delegate Sub ModificaEstadoLotesSucursalRemesasCompletedEventHandler(ByVal sender As Object, ByVal e As ModificaEstadoLotesSucursalRemesasCompletedEventArgs)

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.9032.0"),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code")>  _
Public Class ModificaEstadoLotesSucursalRemesasCompletedEventArgs
    Inherits System.ComponentModel.AsyncCompletedEventArgs
    
    ''' <summary>
    ''' Boolean result for the Remesas variant of ModificaEstadoLotesSucursal, at slot 0.
    ''' </summary>
    Private results() As Object
    
    Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
        MyBase.New(exception, cancelled, userState)
        Me.results = results
    End Sub
    
    '''<remarks/>
    Public ReadOnly Property Result() As Boolean
        Get
            Me.RaiseExceptionIfNecessary
            ' Same conversion rule as the non-Remesas variant: a Boxed True or False unboxes
            ' directly, and Nothing becomes False.
            Return CType(Me.results(0),Boolean)
        End Get
    End Property
End Class
