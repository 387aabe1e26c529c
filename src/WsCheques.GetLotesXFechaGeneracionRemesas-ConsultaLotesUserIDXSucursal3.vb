' Client-side proxy calls for a SOAP web service that queries and updates batches of cheques. Each
' remote operation is offered three ways: a blocking call, a Begin/End pair, and an event-based
' Async call with its own completion handler. Every path packs the arguments into an object array
' in parameter order and hands it to the inherited SoapHttpClientProtocol machinery. That
' machinery sends a wrapped literal document message and returns the reply as an object array
' whose slot 0 holds the return value. The event-based path keeps one callback delegate field per
' operation, created lazily and then reused. The overloads of ConsultaLotesUserIDXSucursal are
' told apart by message names with numeric suffixes, and Invoke must be given that suffixed name.
Option Strict Off
Option Explicit On

Imports System
Imports System.ComponentModel
Imports System.Data
Imports System.Web.Services
Imports System.Web.Services.Protocols
Imports System.Xml.Serialization


Partial Public Class WsCheques
    Inherits System.Web.Services.Protocols.SoapHttpClientProtocol
    
    ''' <summary>
    ''' Completion callback for the GetLotesXFechaGeneracion async call. The framework hands over
    ''' its InvokeCompletedEventArgs typed as Object, hence the cast below.
    ''' </summary>
    Private Sub OnGetLotesXFechaGeneracionOperationCompleted(ByVal arg As Object)
        ' When nothing is subscribed to the event, the outcome is silently dropped, including any
        ' error, and no typed arguments are built.
        If (Not (Me.GetLotesXFechaGeneracionCompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            ' Results, Error, Cancelled and UserState are copied over unchanged. The event-based
            ' pattern posts this callback through the synchronization context captured when the
            ' call started, so handlers in a UI application run on that thread.
            RaiseEvent GetLotesXFechaGeneracionCompleted(Me, New GetLotesXFechaGeneracionCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    ''' <summary>
    ''' The attribute fixes the SOAP action and namespaces. With the Wrapped style, each argument
    ''' travels as a child element named after its parameter, so renaming a parameter changes what
    ''' the server receives.
    ''' </summary>
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/GetLotesXFechaGeneracionRemesas", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
    Public Function GetLotesXFechaGeneracionRemesas(ByVal ticket As IDTicket, ByVal proyectoID As Integer, ByVal Fecha As Date, ByVal Sucursal As Integer, ByVal TipoLoteID As Integer, ByVal EstadoID As Integer) As System.Data.DataSet
        ' Invoke finds this operation's SOAP metadata by the name given, serializes the array
        ' against the parameter list by position, and blocks until the reply arrives. A SOAP fault
        ' from the server surfaces here as an exception, not as a return value.
        Dim results() As Object = Me.Invoke("GetLotesXFechaGeneracionRemesas", New Object() {ticket, proyectoID, Fecha, Sucursal, TipoLoteID, EstadoID})
        ' Slot 0 of the reply holds the return value; extra slots would appear only for ByRef
        ' parameters, and this operation has none.
        Return CType(results(0),System.Data.DataSet)
    End Function
    
    ''' <summary>
    ''' Sends the same six arguments without blocking. The callback fires on completion, and
    ''' asyncState travels inside the returned IAsyncResult.
    ''' </summary>
    Public Function BeginGetLotesXFechaGeneracionRemesas(ByVal ticket As IDTicket, ByVal proyectoID As Integer, ByVal Fecha As Date, ByVal Sucursal As Integer, ByVal TipoLoteID As Integer, ByVal EstadoID As Integer, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
        Return Me.BeginInvoke("GetLotesXFechaGeneracionRemesas", New Object() {ticket, proyectoID, Fecha, Sucursal, TipoLoteID, EstadoID}, callback, asyncState)
    End Function
    
    ''' <summary>
    ''' Takes the IAsyncResult from the matching Begin call. It waits if the request is still
    ''' running and rethrows any failure from it.
    ''' </summary>
    Public Function EndGetLotesXFechaGeneracionRemesas(ByVal asyncResult As System.IAsyncResult) As System.Data.DataSet
        Dim results() As Object = Me.EndInvoke(asyncResult)
        Return CType(results(0),System.Data.DataSet)
    End Function
    
    ''' <summary>
    ''' Passes Nothing as userState, so completion events from several overlapping calls of this
    ''' overload cannot be told apart by their state.
    ''' </summary>
    Public Overloads Sub GetLotesXFechaGeneracionRemesasAsync(ByVal ticket As IDTicket, ByVal proyectoID As Integer, ByVal Fecha As Date, ByVal Sucursal As Integer, ByVal TipoLoteID As Integer, ByVal EstadoID As Integer)
        Me.GetLotesXFechaGeneracionRemesasAsync(ticket, proyectoID, Fecha, Sucursal, TipoLoteID, EstadoID, Nothing)
    End Sub
    
    ''' <summary>
    ''' userState comes back untouched in the completion event args, so the caller can match each
    ''' reply to its request.
    ''' </summary>
    Public Overloads Sub GetLotesXFechaGeneracionRemesasAsync(ByVal ticket As IDTicket, ByVal proyectoID As Integer, ByVal Fecha As Date, ByVal Sucursal As Integer, ByVal TipoLoteID As Integer, ByVal EstadoID As Integer, ByVal userState As Object)
        ' The completion delegate is built on the first async call, and the same instance serves
        ' every later call of this operation.
        If (Me.GetLotesXFechaGeneracionRemesasOperationCompleted Is Nothing) Then
            Me.GetLotesXFechaGeneracionRemesasOperationCompleted = AddressOf Me.OnGetLotesXFechaGeneracionRemesasOperationCompleted
        End If
        ' Returns at once. The DataSet, or the error, arrives only through
        ' GetLotesXFechaGeneracionRemesasCompleted; a failure is placed in the event's Error
        ' property instead of being thrown.
        Me.InvokeAsync("GetLotesXFechaGeneracionRemesas", New Object() {ticket, proyectoID, Fecha, Sucursal, TipoLoteID, EstadoID}, Me.GetLotesXFechaGeneracionRemesasOperationCompleted, userState)
    End Sub
    
    ''' <summary>
    ''' Bridges the untyped framework callback to the operation's typed event. The event args wrap
    ''' the same Results array that the blocking call reads slot 0 from.
    ''' </summary>
    Private Sub OnGetLotesXFechaGeneracionRemesasOperationCompleted(ByVal arg As Object)
        If (Not (Me.GetLotesXFechaGeneracionRemesasCompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            ' The typed args are built only when a handler exists, so with no subscriber the
            ' returned DataSet is discarded.
            RaiseEvent GetLotesXFechaGeneracionRemesasCompleted(Me, New GetLotesXFechaGeneracionRemesasCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    ''' <summary>
    ''' The CLoteCheques argument is written as XML by the serializer, so its serializable members
    ''' are what the server receives.
    ''' </summary>
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/ModificaLoteCheques", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
    Public Function ModificaLoteCheques(ByVal ticket As IDTicket, ByVal proyectoID As Integer, ByVal LoteCheques As CLoteCheques) As Integer
        ' The argument order must follow the parameter order, because the serializer pairs values
        ' with parameters by position.
        Dim results() As Object = Me.Invoke("ModificaLoteCheques", New Object() {ticket, proyectoID, LoteCheques})
        ' The server's integer is returned unchanged; the proxy attaches no meaning to particular
        ' values.
        Return CType(results(0),Integer)
    End Function
    
    ''' <summary>
    ''' Non-blocking form of ModificaLoteCheques. It must be paired with EndModificaLoteCheques to
    ''' collect the integer and observe any error.
    ''' </summary>
    Public Function BeginModificaLoteCheques(ByVal ticket As IDTicket, ByVal proyectoID As Integer, ByVal LoteCheques As CLoteCheques, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
        Return Me.BeginInvoke("ModificaLoteCheques", New Object() {ticket, proyectoID, LoteCheques}, callback, asyncState)
    End Function
    
    ''' <summary>
    ''' If the request failed, the exception is raised here, when the result is collected, not in
    ''' the callback given to Begin.
    ''' </summary>
    Public Function EndModificaLoteCheques(ByVal asyncResult As System.IAsyncResult) As Integer
        Dim results() As Object = Me.EndInvoke(asyncResult)
        Return CType(results(0),Integer)
    End Function
    
    ''' <summary>
    ''' Forwards to the overload below with Nothing as userState.
    ''' </summary>
    Public Overloads Sub ModificaLoteChequesAsync(ByVal ticket As IDTicket, ByVal proyectoID As Integer, ByVal LoteCheques As CLoteCheques)
        Me.ModificaLoteChequesAsync(ticket, proyectoID, LoteCheques, Nothing)
    End Sub
    
    ''' <summary>
    ''' Same lazy delegate setup as the other Async methods, but it uses this operation's own field,
    ''' so each operation's callbacks stay separate.
    ''' </summary>
    Public Overloads Sub ModificaLoteChequesAsync(ByVal ticket As IDTicket, ByVal proyectoID As Integer, ByVal LoteCheques As CLoteCheques, ByVal userState As Object)
        If (Me.ModificaLoteChequesOperationCompleted Is Nothing) Then
            Me.ModificaLoteChequesOperationCompleted = AddressOf Me.OnModificaLoteChequesOperationCompleted
        End If
        ' The outcome arrives only through ModificaLoteChequesCompleted.
        Me.InvokeAsync("ModificaLoteCheques", New Object() {ticket, proyectoID, LoteCheques}, Me.ModificaLoteChequesOperationCompleted, userState)
    End Sub
    
    ''' <summary>
    ''' Converts the framework's completion data into ModificaLoteChequesCompletedEventArgs, keeping
    ''' the Cancelled flag and the caller's state.
    ''' </summary>
    Private Sub OnModificaLoteChequesOperationCompleted(ByVal arg As Object)
        If (Not (Me.ModificaLoteChequesCompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            ' Raised only after the check above has found at least one subscriber.
            RaiseEvent ModificaLoteChequesCompleted(Me, New ModificaLoteChequesCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    ''' <summary>
    ''' The lowercase operation name is used verbatim as both the SOAP action and the Invoke key.
    ''' Changing its case would break the metadata lookup and the server match.
    ''' </summary>
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/getLoteFecha", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
    Public Function getLoteFecha(ByVal ticket As IDTicket, ByVal proyectoID As Integer, ByVal tipolote As Integer, ByVal F_ingreso As Date) As System.Data.DataSet
        ' The four values are sent in the order ticket, project, lot type, entry date.
        Dim results() As Object = Me.Invoke("getLoteFecha", New Object() {ticket, proyectoID, tipolote, F_ingreso})
        ' Slot 0 is cast to DataSet; a reply of another type would make this cast throw.
        Return CType(results(0),System.Data.DataSet)
    End Function
    
    ''' <summary>
    ''' The Begin/End names keep the lowercase operation name as it stands after the prefix.
    ''' </summary>
    Public Function BegingetLoteFecha(ByVal ticket As IDTicket, ByVal proyectoID As Integer, ByVal tipolote As Integer, ByVal F_ingreso As Date, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
        Return Me.BeginInvoke("getLoteFecha", New Object() {ticket, proyectoID, tipolote, F_ingreso}, callback, asyncState)
    End Function
    
    ''' <summary>
    ''' Collects the DataSet for a call started with BegingetLoteFecha and rethrows any error from
    ''' it.
    ''' </summary>
    Public Function EndgetLoteFecha(ByVal asyncResult As System.IAsyncResult) As System.Data.DataSet
        Dim results() As Object = Me.EndInvoke(asyncResult)
        Return CType(results(0),System.Data.DataSet)
    End Function
    
    ''' <summary>
    ''' Forwards with a Nothing userState.
    ''' </summary>
    Public Overloads Sub getLoteFechaAsync(ByVal ticket As IDTicket, ByVal proyectoID As Integer, ByVal tipolote As Integer, ByVal F_ingreso As Date)
        Me.getLoteFechaAsync(ticket, proyectoID, tipolote, F_ingreso, Nothing)
    End Sub
    
    ''' <summary>
    ''' The delegate is created once and then reused; the event is the only channel for the result.
    ''' </summary>
    Public Overloads Sub getLoteFechaAsync(ByVal ticket As IDTicket, ByVal proyectoID As Integer, ByVal tipolote As Integer, ByVal F_ingreso As Date, ByVal userState As Object)
        If (Me.getLoteFechaOperationCompleted Is Nothing) Then
            Me.getLoteFechaOperationCompleted = AddressOf Me.OngetLoteFechaOperationCompleted
        End If
        ' The same array layout as the blocking call, so both paths send identical messages.
        Me.InvokeAsync("getLoteFecha", New Object() {ticket, proyectoID, tipolote, F_ingreso}, Me.getLoteFechaOperationCompleted, userState)
    End Sub
    
    ''' <summary>
    ''' Completion handler for getLoteFecha. It is wired only through
    ''' getLoteFechaOperationCompleted.
    ''' </summary>
    Private Sub OngetLoteFechaOperationCompleted(ByVal arg As Object)
        If (Not (Me.getLoteFechaCompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            ' The typed event args carry the raw Results array, from which the DataSet is read
            ' later.
            RaiseEvent getLoteFechaCompleted(Me, New getLoteFechaCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    ''' <summary>
    ''' The Date parameter is serialized by XmlSerializer as an XML dateTime. Its kind and time
    ''' portion therefore travel with it, unlike the String dates in some operations below.
    ''' </summary>
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/GetLotesAbiertos", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
    Public Function GetLotesAbiertos(ByVal ticket As IDTicket, ByVal proyectoID As Integer, ByVal TipoLoteID As Integer, ByVal PlzaSucID As Integer, ByVal fechaProceso As Date) As System.Data.DataSet
        ' Five arguments in declaration order; PlzaSucID goes fourth, between the lot type and the
        ' process date.
        Dim results() As Object = Me.Invoke("GetLotesAbiertos", New Object() {ticket, proyectoID, TipoLoteID, PlzaSucID, fechaProceso})
        Return CType(results(0),System.Data.DataSet)
    End Function
    
    ''' <summary>
    ''' Asynchronous start of GetLotesAbiertos; the result is collected with EndGetLotesAbiertos.
    ''' </summary>
    Public Function BeginGetLotesAbiertos(ByVal ticket As IDTicket, ByVal proyectoID As Integer, ByVal TipoLoteID As Integer, ByVal PlzaSucID As Integer, ByVal fechaProceso As Date, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
        Return Me.BeginInvoke("GetLotesAbiertos", New Object() {ticket, proyectoID, TipoLoteID, PlzaSucID, fechaProceso}, callback, asyncState)
    End Function
    
    ''' <summary>
    ''' Blocks until the reply arrives if the request has not finished, then returns the DataSet
    ''' from slot 0.
    ''' </summary>
    Public Function EndGetLotesAbiertos(ByVal asyncResult As System.IAsyncResult) As System.Data.DataSet
        Dim results() As Object = Me.EndInvoke(asyncResult)
        Return CType(results(0),System.Data.DataSet)
    End Function
    
    ''' <summary>
    ''' Forwards with Nothing as the state object.
    ''' </summary>
    Public Overloads Sub GetLotesAbiertosAsync(ByVal ticket As IDTicket, ByVal proyectoID As Integer, ByVal TipoLoteID As Integer, ByVal PlzaSucID As Integer, ByVal fechaProceso As Date)
        Me.GetLotesAbiertosAsync(ticket, proyectoID, TipoLoteID, PlzaSucID, fechaProceso, Nothing)
    End Sub
    
    ''' <summary>
    ''' The lazy delegate keeps one callback per proxy instance for this operation.
    ''' </summary>
    Public Overloads Sub GetLotesAbiertosAsync(ByVal ticket As IDTicket, ByVal proyectoID As Integer, ByVal TipoLoteID As Integer, ByVal PlzaSucID As Integer, ByVal fechaProceso As Date, ByVal userState As Object)
        If (Me.GetLotesAbiertosOperationCompleted Is Nothing) Then
            Me.GetLotesAbiertosOperationCompleted = AddressOf Me.OnGetLotesAbiertosOperationCompleted
        End If
        ' Errors from this call show up in the event args instead of being thrown to the caller.
        Me.InvokeAsync("GetLotesAbiertos", New Object() {ticket, proyectoID, TipoLoteID, PlzaSucID, fechaProceso}, Me.GetLotesAbiertosOperationCompleted, userState)
    End Sub
    
    ''' <summary>
    ''' Handler for GetLotesAbiertos completion; with no subscriber the outcome is lost.
    ''' </summary>
    Private Sub OnGetLotesAbiertosOperationCompleted(ByVal arg As Object)
        If (Not (Me.GetLotesAbiertosCompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            RaiseEvent GetLotesAbiertosCompleted(Me, New GetLotesAbiertosCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    ''' <summary>
    ''' Lotes is sent as one String, so any grouping of several lots inside it is up to the caller
    ''' and the server; the proxy passes it through unchanged.
    ''' </summary>
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/UP_EstadoLote", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
    Public Function UP_EstadoLote(ByVal ticket As IDTicket, ByVal proyectoID As Integer, ByVal Lotes As String, ByVal EstadoID As Integer, ByVal TipoLoteID As Integer) As Integer
        ' The order EstadoID then TipoLoteID must match the parameter list, or the two integers
        ' would swap on the wire.
        Dim results() As Object = Me.Invoke("UP_EstadoLote", New Object() {ticket, proyectoID, Lotes, EstadoID, TipoLoteID})
        ' The integer reply is returned as is.
        Return CType(results(0),Integer)
    End Function
    
    ''' <summary>
    ''' Starts UP_EstadoLote without waiting; the integer is collected through EndUP_EstadoLote.
    ''' </summary>
    Public Function BeginUP_EstadoLote(ByVal ticket As IDTicket, ByVal proyectoID As Integer, ByVal Lotes As String, ByVal EstadoID As Integer, ByVal TipoLoteID As Integer, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
        Return Me.BeginInvoke("UP_EstadoLote", New Object() {ticket, proyectoID, Lotes, EstadoID, TipoLoteID}, callback, asyncState)
    End Function
    
    ''' <summary>
    ''' Rethrows any failure from the request once the result is collected.
    ''' </summary>
    Public Function EndUP_EstadoLote(ByVal asyncResult As System.IAsyncResult) As Integer
        Dim results() As Object = Me.EndInvoke(asyncResult)
        Return CType(results(0),Integer)
    End Function
    
    ''' <summary>
    ''' Forwards with Nothing as userState.
    ''' </summary>
    Public Overloads Sub UP_EstadoLoteAsync(ByVal ticket As IDTicket, ByVal proyectoID As Integer, ByVal Lotes As String, ByVal EstadoID As Integer, ByVal TipoLoteID As Integer)
        Me.UP_EstadoLoteAsync(ticket, proyectoID, Lotes, EstadoID, TipoLoteID, Nothing)
    End Sub
    
    ''' <summary>
    ''' Creates the completion delegate on first use, then reuses it for every later UP_EstadoLote
    ''' call.
    ''' </summary>
    Public Overloads Sub UP_EstadoLoteAsync(ByVal ticket As IDTicket, ByVal proyectoID As Integer, ByVal Lotes As String, ByVal EstadoID As Integer, ByVal TipoLoteID As Integer, ByVal userState As Object)
        If (Me.UP_EstadoLoteOperationCompleted Is Nothing) Then
            Me.UP_EstadoLoteOperationCompleted = AddressOf Me.OnUP_EstadoLoteOperationCompleted
        End If
        ' Completion is reported only through UP_EstadoLoteCompleted.
        Me.InvokeAsync("UP_EstadoLote", New Object() {ticket, proyectoID, Lotes, EstadoID, TipoLoteID}, Me.UP_EstadoLoteOperationCompleted, userState)
    End Sub
    
    ''' <summary>
    ''' Turns the untyped completion data into UP_EstadoLoteCompletedEventArgs.
    ''' </summary>
    Private Sub OnUP_EstadoLoteOperationCompleted(ByVal arg As Object)
        If (Not (Me.UP_EstadoLoteCompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            RaiseEvent UP_EstadoLoteCompleted(Me, New UP_EstadoLoteCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    ''' <summary>
    ''' FechaProceso is a String here, so the proxy sends the text exactly as given and applies no
    ''' date formatting. Any expected format is set by the server.
    ''' </summary>
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/GetArchivosGeneradosRemesas", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
    Public Function GetArchivosGeneradosRemesas(ByVal ticket As IDTicket, ByVal proyectoID As Integer, ByVal SucursalID As Integer, ByVal FechaProceso As String) As Integer
        ' Sucursal goes before the date string in the array, matching the declared parameter
        ' order.
        Dim results() As Object = Me.Invoke("GetArchivosGeneradosRemesas", New Object() {ticket, proyectoID, SucursalID, FechaProceso})
        Return CType(results(0),Integer)
    End Function
    
    ''' <summary>
    ''' Non-blocking form; pair it with EndGetArchivosGeneradosRemesas.
    ''' </summary>
    Public Function BeginGetArchivosGeneradosRemesas(ByVal ticket As IDTicket, ByVal proyectoID As Integer, ByVal SucursalID As Integer, ByVal FechaProceso As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
        Return Me.BeginInvoke("GetArchivosGeneradosRemesas", New Object() {ticket, proyectoID, SucursalID, FechaProceso}, callback, asyncState)
    End Function
    
    ''' <summary>
    ''' Returns slot 0 as Integer once the call has finished.
    ''' </summary>
    Public Function EndGetArchivosGeneradosRemesas(ByVal asyncResult As System.IAsyncResult) As Integer
        Dim results() As Object = Me.EndInvoke(asyncResult)
        Return CType(results(0),Integer)
    End Function
    
    ''' <summary>
    ''' Forwards with a Nothing userState.
    ''' </summary>
    Public Overloads Sub GetArchivosGeneradosRemesasAsync(ByVal ticket As IDTicket, ByVal proyectoID As Integer, ByVal SucursalID As Integer, ByVal FechaProceso As String)
        Me.GetArchivosGeneradosRemesasAsync(ticket, proyectoID, SucursalID, FechaProceso, Nothing)
    End Sub
    
    ''' <summary>
    ''' One delegate per operation, created lazily on the first async call.
    ''' </summary>
    Public Overloads Sub GetArchivosGeneradosRemesasAsync(ByVal ticket As IDTicket, ByVal proyectoID As Integer, ByVal SucursalID As Integer, ByVal FechaProceso As String, ByVal userState As Object)
        If (Me.GetArchivosGeneradosRemesasOperationCompleted Is Nothing) Then
            Me.GetArchivosGeneradosRemesasOperationCompleted = AddressOf Me.OnGetArchivosGeneradosRemesasOperationCompleted
        End If
        ' The outcome arrives through GetArchivosGeneradosRemesasCompleted.
        Me.InvokeAsync("GetArchivosGeneradosRemesas", New Object() {ticket, proyectoID, SucursalID, FechaProceso}, Me.GetArchivosGeneradosRemesasOperationCompleted, userState)
    End Sub
    
    ''' <summary>
    ''' Raises the typed completion event only when a handler is attached.
    ''' </summary>
    Private Sub OnGetArchivosGeneradosRemesasOperationCompleted(ByVal arg As Object)
        If (Not (Me.GetArchivosGeneradosRemesasCompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            RaiseEvent GetArchivosGeneradosRemesasCompleted(Me, New GetArchivosGeneradosRemesasCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    ''' <summary>
    ''' RequestElementName and ResponseElementName override the method name on the wire. The server
    ''' therefore sees ConsultaLotesUserIDXSucursal_MonID, and the proxy expects the result in an
    ''' element named ConsultaLotesUserIDXSucursal_MonIDResult, as the return attribute states.
    ''' </summary>
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/ConsultaLotesUserIDXSucursal_MonID", RequestElementName:="ConsultaLotesUserIDXSucursal_MonID", RequestNamespace:="http://tempuri.org/", ResponseElementName:="ConsultaLotesUserIDXSucursal_MonIDResponse", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
    Public Function ConsultaLotesUserIDXSucursal(ByVal ticket As IDTicket, ByVal proyectoID As Integer, ByVal tipoLote As Integer, ByVal userID As String, ByVal fecha As String, ByVal MonedaID As Integer) As <System.Xml.Serialization.XmlElementAttribute("ConsultaLotesUserIDXSucursal_MonIDResult")> System.Data.DataSet
        ' This overload has no MessageName, so the bare method name is its Invoke key; the other
        ' overloads use suffixed keys to avoid clashing with it.
        Dim results() As Object = Me.Invoke("ConsultaLotesUserIDXSucursal", New Object() {ticket, proyectoID, tipoLote, userID, fecha, MonedaID})
        Return CType(results(0),System.Data.DataSet)
    End Function
    
    ''' <summary>
    ''' The Begin/End pair for the MonedaID overload carries no suffix, matching its Invoke key.
    ''' </summary>
    Public Function BeginConsultaLotesUserIDXSucursal(ByVal ticket As IDTicket, ByVal proyectoID As Integer, ByVal tipoLote As Integer, ByVal userID As String, ByVal fecha As String, ByVal MonedaID As Integer, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
        Return Me.BeginInvoke("ConsultaLotesUserIDXSucursal", New Object() {ticket, proyectoID, tipoLote, userID, fecha, MonedaID}, callback, asyncState)
    End Function
    
    ''' <summary>
    ''' Collects the DataSet produced by the call started in BeginConsultaLotesUserIDXSucursal.
    ''' </summary>
    Public Function EndConsultaLotesUserIDXSucursal(ByVal asyncResult As System.IAsyncResult) As System.Data.DataSet
        Dim results() As Object = Me.EndInvoke(asyncResult)
        Return CType(results(0),System.Data.DataSet)
    End Function
    
    ''' <summary>
    ''' Forwards with Nothing as userState.
    ''' </summary>
    Public Overloads Sub ConsultaLotesUserIDXSucursalAsync(ByVal ticket As IDTicket, ByVal proyectoID As Integer, ByVal tipoLote As Integer, ByVal userID As String, ByVal fecha As String, ByVal MonedaID As Integer)
        Me.ConsultaLotesUserIDXSucursalAsync(ticket, proyectoID, tipoLote, userID, fecha, MonedaID, Nothing)
    End Sub
    
    ''' <summary>
    ''' The field ConsultaLotesUserIDXSucursalOperationCompleted serves only this overload; the
    ''' suffixed overloads each have their own field.
    ''' </summary>
    Public Overloads Sub ConsultaLotesUserIDXSucursalAsync(ByVal ticket As IDTicket, ByVal proyectoID As Integer, ByVal tipoLote As Integer, ByVal userID As String, ByVal fecha As String, ByVal MonedaID As Integer, ByVal userState As Object)
        If (Me.ConsultaLotesUserIDXSucursalOperationCompleted Is Nothing) Then
            Me.ConsultaLotesUserIDXSucursalOperationCompleted = AddressOf Me.OnConsultaLotesUserIDXSucursalOperationCompleted
        End If
        ' The six-element array must match this overload's six parameters.
        Me.InvokeAsync("ConsultaLotesUserIDXSucursal", New Object() {ticket, proyectoID, tipoLote, userID, fecha, MonedaID}, Me.ConsultaLotesUserIDXSucursalOperationCompleted, userState)
    End Sub
    
    ''' <summary>
    ''' Completion handler for the MonedaID overload's async path.
    ''' </summary>
    Private Sub OnConsultaLotesUserIDXSucursalOperationCompleted(ByVal arg As Object)
        If (Not (Me.ConsultaLotesUserIDXSucursalCompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            RaiseEvent ConsultaLotesUserIDXSucursalCompleted(Me, New ConsultaLotesUserIDXSucursalCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    ''' <summary>
    ''' MessageName gives this overload the distinct key ConsultaLotesUserIDXSucursal1. Its Begin,
    ''' End and Async members carry the same suffix, so callers can pick an overload without relying
    ''' on overload resolution.
    ''' </summary>
    <System.Web.Services.WebMethod(MessageName:="ConsultaLotesUserIDXSucursal1"),  _
     System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/ConsultaLotesUserIDXSucursal", RequestElementName:="ConsultaLotesUserIDXSucursal", RequestNamespace:="http://tempuri.org/", ResponseElementName:="ConsultaLotesUserIDXSucursalResponse", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
    Public Function ConsultaLotesUserIDXSucursal(ByVal ticket As IDTicket, ByVal proyectoID As Integer, ByVal tipoLote As Integer, ByVal userID As String, ByVal fecha As String) As <System.Xml.Serialization.XmlElementAttribute("ConsultaLotesUserIDXSucursalResult")> System.Data.DataSet
        ' The string must equal the MessageName. The bare name would select the MonedaID
        ' overload's metadata, whose six parameters do not fit this five-element array.
        Dim results() As Object = Me.Invoke("ConsultaLotesUserIDXSucursal1", New Object() {ticket, proyectoID, tipoLote, userID, fecha})
        Return CType(results(0),System.Data.DataSet)
    End Function
    
    ''' <summary>
    ''' The suffix is part of the public name here, since Begin/End methods with parameter lists
    ''' like these would otherwise collide.
    ''' </summary>
    Public Function BeginConsultaLotesUserIDXSucursal1(ByVal ticket As IDTicket, ByVal proyectoID As Integer, ByVal tipoLote As Integer, ByVal userID As String, ByVal fecha As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
        Return Me.BeginInvoke("ConsultaLotesUserIDXSucursal1", New Object() {ticket, proyectoID, tipoLote, userID, fecha}, callback, asyncState)
    End Function
    
    ''' <summary>
    ''' Pairs only with BeginConsultaLotesUserIDXSucursal1; the IAsyncResult carries the metadata of
    ''' the operation that started it.
    ''' </summary>
    Public Function EndConsultaLotesUserIDXSucursal1(ByVal asyncResult As System.IAsyncResult) As System.Data.DataSet
        Dim results() As Object = Me.EndInvoke(asyncResult)
        Return CType(results(0),System.Data.DataSet)
    End Function
    
    ''' <summary>
    ''' Forwards with Nothing as userState.
    ''' </summary>
    Public Overloads Sub ConsultaLotesUserIDXSucursal1Async(ByVal ticket As IDTicket, ByVal proyectoID As Integer, ByVal tipoLote As Integer, ByVal userID As String, ByVal fecha As String)
        Me.ConsultaLotesUserIDXSucursal1Async(ticket, proyectoID, tipoLote, userID, fecha, Nothing)
    End Sub
    
    ''' <summary>
    ''' Uses its own suffixed delegate field, so completions of this overload go to the suffixed
    ''' event.
    ''' </summary>
    Public Overloads Sub ConsultaLotesUserIDXSucursal1Async(ByVal ticket As IDTicket, ByVal proyectoID As Integer, ByVal tipoLote As Integer, ByVal userID As String, ByVal fecha As String, ByVal userState As Object)
        If (Me.ConsultaLotesUserIDXSucursal1OperationCompleted Is Nothing) Then
            Me.ConsultaLotesUserIDXSucursal1OperationCompleted = AddressOf Me.OnConsultaLotesUserIDXSucursal1OperationCompleted
        End If
        ' Same key and argument layout as the blocking call, so both paths send the same message.
        Me.InvokeAsync("ConsultaLotesUserIDXSucursal1", New Object() {ticket, proyectoID, tipoLote, userID, fecha}, Me.ConsultaLotesUserIDXSucursal1OperationCompleted, userState)
    End Sub
    
    ''' <summary>
    ''' Raises ConsultaLotesUserIDXSucursal1Completed, not the unsuffixed event, even though the
    ''' method overloads share one name.
    ''' </summary>
    Private Sub OnConsultaLotesUserIDXSucursal1OperationCompleted(ByVal arg As Object)
        If (Not (Me.ConsultaLotesUserIDXSucursal1CompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            RaiseEvent ConsultaLotesUserIDXSucursal1Completed(Me, New ConsultaLotesUserIDXSucursal1CompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    ''' <summary>
    ''' Key ConsultaLotesUserIDXSucursal2 maps to the wire operation with both FechaIngreso and
    ''' MonedaID.
    ''' </summary>
    <System.Web.Services.WebMethod(MessageName:="ConsultaLotesUserIDXSucursal2"),  _
     System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/ConsultaLotesUserIDXSucursalXFechaIngreso_MonID", RequestElementName:="ConsultaLotesUserIDXSucursalXFechaIngreso_MonID", RequestNamespace:="http://tempuri.org/", ResponseElementName:="ConsultaLotesUserIDXSucursalXFechaIngreso_MonIDResponse", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
    Public Function ConsultaLotesUserIDXSucursal(ByVal ticket As IDTicket, ByVal proyectoID As Integer, ByVal tipoLote As Integer, ByVal userID As String, ByVal fecha As String, ByVal FechaIngreso As Boolean, ByVal MonedaID As Integer) As <System.Xml.Serialization.XmlElementAttribute("ConsultaLotesUserIDXSucursalXFechaIngreso_MonIDResult")> System.Data.DataSet
        ' The Boolean comes before MonedaID, mirroring the parameter order. For example, (t, 1, 2,
        ' "u", "d", True, 5) is sent with True as FechaIngreso and 5 as MonedaID.
        Dim results() As Object = Me.Invoke("ConsultaLotesUserIDXSucursal2", New Object() {ticket, proyectoID, tipoLote, userID, fecha, FechaIngreso, MonedaID})
        Return CType(results(0),System.Data.DataSet)
    End Function
    
    ''' <summary>
    ''' Asynchronous start of overload 2, taking the full seven values plus callback and state.
    ''' </summary>
    Public Function BeginConsultaLotesUserIDXSucursal2(ByVal ticket As IDTicket, ByVal proyectoID As Integer, ByVal tipoLote As Integer, ByVal userID As String, ByVal fecha As String, ByVal FechaIngreso As Boolean, ByVal MonedaID As Integer, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
        Return Me.BeginInvoke("ConsultaLotesUserIDXSucursal2", New Object() {ticket, proyectoID, tipoLote, userID, fecha, FechaIngreso, MonedaID}, callback, asyncState)
    End Function
    
    ''' <summary>
    ''' Reads slot 0 as a DataSet once the suffixed call has finished.
    ''' </summary>
    Public Function EndConsultaLotesUserIDXSucursal2(ByVal asyncResult As System.IAsyncResult) As System.Data.DataSet
        Dim results() As Object = Me.EndInvoke(asyncResult)
        Return CType(results(0),System.Data.DataSet)
    End Function
    
    ''' <summary>
    ''' Forwards with Nothing as userState.
    ''' </summary>
    Public Overloads Sub ConsultaLotesUserIDXSucursal2Async(ByVal ticket As IDTicket, ByVal proyectoID As Integer, ByVal tipoLote As Integer, ByVal userID As String, ByVal fecha As String, ByVal FechaIngreso As Boolean, ByVal MonedaID As Integer)
        Me.ConsultaLotesUserIDXSucursal2Async(ticket, proyectoID, tipoLote, userID, fecha, FechaIngreso, MonedaID, Nothing)
    End Sub
    
    ''' <summary>
    ''' The lazy delegate field is specific to overload 2.
    ''' </summary>
    Public Overloads Sub ConsultaLotesUserIDXSucursal2Async(ByVal ticket As IDTicket, ByVal proyectoID As Integer, ByVal tipoLote As Integer, ByVal userID As String, ByVal fecha As String, ByVal FechaIngreso As Boolean, ByVal MonedaID As Integer, ByVal userState As Object)
        If (Me.ConsultaLotesUserIDXSucursal2OperationCompleted Is Nothing) Then
            Me.ConsultaLotesUserIDXSucursal2OperationCompleted = AddressOf Me.OnConsultaLotesUserIDXSucursal2OperationCompleted
        End If
        ' The result arrives through ConsultaLotesUserIDXSucursal2Completed.
        Me.InvokeAsync("ConsultaLotesUserIDXSucursal2", New Object() {ticket, proyectoID, tipoLote, userID, fecha, FechaIngreso, MonedaID}, Me.ConsultaLotesUserIDXSucursal2OperationCompleted, userState)
    End Sub
    
    ''' <summary>
    ''' Converts the completion data into ConsultaLotesUserIDXSucursal2CompletedEventArgs.
    ''' </summary>
    Private Sub OnConsultaLotesUserIDXSucursal2OperationCompleted(ByVal arg As Object)
        If (Not (Me.ConsultaLotesUserIDXSucursal2CompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            RaiseEvent ConsultaLotesUserIDXSucursal2Completed(Me, New ConsultaLotesUserIDXSucursal2CompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    ''' <summary>
    ''' Key ConsultaLotesUserIDXSucursal3 maps to the wire operation that takes FechaIngreso but no
    ''' MonedaID.
    ''' </summary>
    <System.Web.Services.WebMethod(MessageName:="ConsultaLotesUserIDXSucursal3"),  _
     System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/ConsultaLotesUserIDXSucursalXFechaIngreso", RequestElementName:="ConsultaLotesUserIDXSucursalXFechaIngreso", RequestNamespace:="http://tempuri.org/", ResponseElementName:="ConsultaLotesUserIDXSucursalXFechaIngresoResponse", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
    Public Function ConsultaLotesUserIDXSucursal(ByVal ticket As IDTicket, ByVal proyectoID As Integer, ByVal tipoLote As Integer, ByVal userID As String, ByVal fecha As String, ByVal FechaIngreso As Boolean) As <System.Xml.Serialization.XmlElementAttribute("ConsultaLotesUserIDXSucursalXFechaIngresoResult")> System.Data.DataSet
        ' The six-element array has the Boolean last, matching this overload's signature.
        Dim results() As Object = Me.Invoke("ConsultaLotesUserIDXSucursal3", New Object() {ticket, proyectoID, tipoLote, userID, fecha, FechaIngreso})
        Return CType(results(0),System.Data.DataSet)
    End Function
    
    ''' <summary>
    ''' Begin form for overload 3; the suffix selects the right metadata.
    ''' </summary>
    Public Function BeginConsultaLotesUserIDXSucursal3(ByVal ticket As IDTicket, ByVal proyectoID As Integer, ByVal tipoLote As Integer, ByVal userID As String, ByVal fecha As String, ByVal FechaIngreso As Boolean, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
        Return Me.BeginInvoke("ConsultaLotesUserIDXSucursal3", New Object() {ticket, proyectoID, tipoLote, userID, fecha, FechaIngreso}, callback, asyncState)
    End Function
    
    ''' <summary>
    ''' Collects the DataSet for a call started with BeginConsultaLotesUserIDXSucursal3 and rethrows
    ''' any failure.
    ''' </summary>
    Public Function EndConsultaLotesUserIDXSucursal3(ByVal asyncResult As System.IAsyncResult) As System.Data.DataSet
        Dim results() As Object = Me.EndInvoke(asyncResult)
        Return CType(results(0),System.Data.DataSet)
    End Function
    
    ''' <summary>
    ''' Forwards to the overload that takes an explicit userState, passing Nothing.
    ''' </summary>
    Public Overloads Sub ConsultaLotesUserIDXSucursal3Async(ByVal ticket As IDTicket, ByVal proyectoID As Integer, ByVal tipoLote As Integer, ByVal userID As String, ByVal fecha As String, ByVal FechaIngreso As Boolean)
        Me.ConsultaLotesUserIDXSucursal3Async(ticket, proyectoID, tipoLote, userID, fecha, FechaIngreso, Nothing)
    End Sub
    
End Class
