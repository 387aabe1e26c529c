' Provides a SOAP client for nine remote web-service operations, each returning a DataSet or a
' Long deserialized from the server's response. Each operation is offered in three forms: a
' blocking call through Invoke, a Begin/End pair built on the IAsyncResult pattern, and an
' event-based Async method. The event-based form completes through a private SendOrPostCallback
' field and a matching public Completed event. The blocking and End methods unpack a results
' array: element 0 is the return value, and for the two report queries with a ByRef Resp argument,
' element 1 is that string. On the event-based path, handlers must be attached before the response
' arrives, and CancelAsync works through the userState given to the Async call.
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
    ''' Delegate handed to InvokeAsync by Get_ConDevolucionesAsync. It stays Nothing until the first
    ''' event-based call creates it, and is then reused for every later call. Each of the eight
    ''' fields below follows the same rule for its own operation.
    ''' </summary>
    Private Get_ConDevolucionesOperationCompleted As System.Threading.SendOrPostCallback
    
    Private Get_ConImagenChequeOperationCompleted As System.Threading.SendOrPostCallback
    
    Private Get_CatPlazasOperationCompleted As System.Threading.SendOrPostCallback
    
    Private Get_CatMonedasOperationCompleted As System.Threading.SendOrPostCallback
    
    ''' <summary>
    ''' InsertaArchivosC21 and InsArchivosC21 are separate service operations rather than overloads,
    ''' so each needs its own completion field and event.
    ''' </summary>
    Private InsertaArchivosC21OperationCompleted As System.Threading.SendOrPostCallback
    
    Private InsArchivosC21OperationCompleted As System.Threading.SendOrPostCallback
    
    Private ConsultaDM_RepTotOperationCompleted As System.Threading.SendOrPostCallback
    
    Private Consulta_DMRepSobOperationCompleted As System.Threading.SendOrPostCallback
    
    ''' <summary>
    ''' Named after the MessageName Consulta_DMRepSobDet1, not the public method
    ''' Consulta_DMRepSobDet, so the field, event, Begin/End and Async members all carry the 1
    ''' suffix.
    ''' </summary>
    Private Consulta_DMRepSobDet1OperationCompleted As System.Threading.SendOrPostCallback
    
    '''<remarks/>
    Public Event Get_ConDevolucionesCompleted As Get_ConDevolucionesCompletedEventHandler
    
    '''<remarks/>
    Public Event Get_ConImagenChequeCompleted As Get_ConImagenChequeCompletedEventHandler
    
    '''<remarks/>
    Public Event Get_CatPlazasCompleted As Get_CatPlazasCompletedEventHandler
    
    '''<remarks/>
    Public Event Get_CatMonedasCompleted As Get_CatMonedasCompletedEventHandler
    
    '''<remarks/>
    Public Event InsertaArchivosC21Completed As InsertaArchivosC21CompletedEventHandler
    
    '''<remarks/>
    Public Event InsArchivosC21Completed As InsArchivosC21CompletedEventHandler
    
    '''<remarks/>
    Public Event ConsultaDM_RepTotCompleted As ConsultaDM_RepTotCompletedEventHandler
    
    '''<remarks/>
    Public Event Consulta_DMRepSobCompleted As Consulta_DMRepSobCompletedEventHandler
    
    '''<remarks/>
    Public Event Consulta_DMRepSobDet1Completed As Consulta_DMRepSobDet1CompletedEventHandler
    
    '''<remarks/>
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/Get_ConDevoluciones", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
    Public Function Get_ConDevoluciones(ByVal ticket As IDTicket, ByVal proyectoID As Integer, ByVal strUserID As String, ByVal strPlaza As String, ByVal strMoneda As String, ByVal strCuenta As String, ByVal strFechaInicio As String, ByVal strFechaFin As String, ByVal strNumCheque As String, ByVal tipoLoteID As String, ByVal strFiltroCliente As String, ByVal strOrden As String, ByVal strPosicion As Integer, ByVal strPaginacion As Integer) As System.Data.DataSet
        ' Invoke finds this method's SOAP metadata by the name string, so the string must match
        ' the method name exactly. The fourteen values are serialized in array order, which must
        ' match the signature's parameter order, or values land in the wrong request elements. A
        ' SOAP fault from the server surfaces here as a SoapException.
        Dim results() As Object = Me.Invoke("Get_ConDevoluciones", New Object() {ticket, proyectoID, strUserID, strPlaza, strMoneda, strCuenta, strFechaInicio, strFechaFin, strNumCheque, tipoLoteID, strFiltroCliente, strOrden, strPosicion, strPaginacion})
        ' Element 0 holds the deserialized return value. A missing result gives Nothing rather
        ' than an exception, because CType of Nothing to a reference type succeeds.
        Return CType(results(0),System.Data.DataSet)
    End Function
    
    '''<remarks/>
    Public Function BeginGet_ConDevoluciones(ByVal ticket As IDTicket, ByVal proyectoID As Integer, ByVal strUserID As String, ByVal strPlaza As String, ByVal strMoneda As String, ByVal strCuenta As String, ByVal strFechaInicio As String, ByVal strFechaFin As String, ByVal strNumCheque As String, ByVal tipoLoteID As String, ByVal strFiltroCliente As String, ByVal strOrden As String, ByVal strPosicion As Integer, ByVal strPaginacion As Integer, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
        ' Starts the same request without blocking and returns an IAsyncResult that exposes
        ' asyncState. The callback runs when the response arrives. The caller must pass that
        ' IAsyncResult to EndGet_ConDevoluciones to obtain the DataSet or observe the error.
        Return Me.BeginInvoke("Get_ConDevoluciones", New Object() {ticket, proyectoID, strUserID, strPlaza, strMoneda, strCuenta, strFechaInicio, strFechaFin, strNumCheque, tipoLoteID, strFiltroCliente, strOrden, strPosicion, strPaginacion}, callback, asyncState)
    End Function
    
    '''<remarks/>
    Public Function EndGet_ConDevoluciones(ByVal asyncResult As System.IAsyncResult) As System.Data.DataSet
        ' EndInvoke waits if the call is still running and rethrows any failure from the request,
        ' so errors from the Begin call surface here, not at the Begin line.
        Dim results() As Object = Me.EndInvoke(asyncResult)
        Return CType(results(0),System.Data.DataSet)
    End Function
    
    '''<remarks/>
    Public Overloads Sub Get_ConDevolucionesAsync(ByVal ticket As IDTicket, ByVal proyectoID As Integer, ByVal strUserID As String, ByVal strPlaza As String, ByVal strMoneda As String, ByVal strCuenta As String, ByVal strFechaInicio As String, ByVal strFechaFin As String, ByVal strNumCheque As String, ByVal tipoLoteID As String, ByVal strFiltroCliente As String, ByVal strOrden As String, ByVal strPosicion As Integer, ByVal strPaginacion As Integer)
        ' Forwards with userState Nothing. Callers who need to tell concurrent calls apart, or to
        ' cancel one of them, should use the overload that takes a userState.
        Me.Get_ConDevolucionesAsync(ticket, proyectoID, strUserID, strPlaza, strMoneda, strCuenta, strFechaInicio, strFechaFin, strNumCheque, tipoLoteID, strFiltroCliente, strOrden, strPosicion, strPaginacion, Nothing)
    End Sub
    
    '''<remarks/>
    Public Overloads Sub Get_ConDevolucionesAsync(ByVal ticket As IDTicket, ByVal proyectoID As Integer, ByVal strUserID As String, ByVal strPlaza As String, ByVal strMoneda As String, ByVal strCuenta As String, ByVal strFechaInicio As String, ByVal strFechaFin As String, ByVal strNumCheque As String, ByVal tipoLoteID As String, ByVal strFiltroCliente As String, ByVal strOrden As String, ByVal strPosicion As Integer, ByVal strPaginacion As Integer, ByVal userState As Object)
        ' The delegate is built on the first event-based call and cached, so later calls reuse it
        ' instead of allocating a new one.
        If (Me.Get_ConDevolucionesOperationCompleted Is Nothing) Then
            Me.Get_ConDevolucionesOperationCompleted = AddressOf Me.OnGet_ConDevolucionesOperationCompleted
        End If
        ' InvokeAsync returns at once. When the response arrives, the base class posts the cached
        ' callback through the SynchronizationContext captured at this call, so in a UI
        ' application the completion handler runs on the thread that started the request.
        Me.InvokeAsync("Get_ConDevoluciones", New Object() {ticket, proyectoID, strUserID, strPlaza, strMoneda, strCuenta, strFechaInicio, strFechaFin, strNumCheque, tipoLoteID, strFiltroCliente, strOrden, strPosicion, strPaginacion}, Me.Get_ConDevolucionesOperationCompleted, userState)
    End Sub
    
    ''' <summary>
    ''' Receives the base class's InvokeCompletedEventArgs typed as Object, because
    ''' SendOrPostCallback takes a single Object parameter. It casts the value back before building
    ''' the operation-specific event args.
    ''' </summary>
    Private Sub OnGet_ConDevolucionesOperationCompleted(ByVal arg As Object)
        ' Get_ConDevolucionesCompletedEvent is the hidden backing field VB creates for the event.
        ' With no handler attached, the result and any error are dropped without notice.
        If (Not (Me.Get_ConDevolucionesCompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            ' Results, Error, Cancelled and UserState are passed through unchanged. Handlers
            ' should check Error and Cancelled before reading the results.
            RaiseEvent Get_ConDevolucionesCompleted(Me, New Get_ConDevolucionesCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    '''<remarks/>
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/Get_ConImagenCheque", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
    Public Function Get_ConImagenCheque(ByVal ticket As IDTicket, ByVal proyectoID As Integer, ByVal strUserID As String, ByVal strSucursal As String, ByVal strMoneda As String, ByVal strCuenta As String, ByVal strFechaInicio As String, ByVal strFechaFin As String, ByVal strNumCheque As String, ByVal tipoLoteID As String, ByVal strFiltroCliente As String, ByVal strOrden As String, ByVal strPosicion As Integer, ByVal strPaginacion As Integer) As System.Data.DataSet
        ' Same shape and order as Get_ConDevoluciones, except the fourth value is strSucursal
        ' where that call sends strPlaza. Position in the array decides which request element
        ' receives a value.
        Dim results() As Object = Me.Invoke("Get_ConImagenCheque", New Object() {ticket, proyectoID, strUserID, strSucursal, strMoneda, strCuenta, strFechaInicio, strFechaFin, strNumCheque, tipoLoteID, strFiltroCliente, strOrden, strPosicion, strPaginacion})
        Return CType(results(0),System.Data.DataSet)
    End Function
    
    '''<remarks/>
    Public Function BeginGet_ConImagenCheque(ByVal ticket As IDTicket, ByVal proyectoID As Integer, ByVal strUserID As String, ByVal strSucursal As String, ByVal strMoneda As String, ByVal strCuenta As String, ByVal strFechaInicio As String, ByVal strFechaFin As String, ByVal strNumCheque As String, ByVal tipoLoteID As String, ByVal strFiltroCliente As String, ByVal strOrden As String, ByVal strPosicion As Integer, ByVal strPaginacion As Integer, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
        ' Argument array identical to the blocking call, so both forms send the same request. The
        ' IAsyncResult returned here is the only handle EndGet_ConImagenCheque accepts.
        Return Me.BeginInvoke("Get_ConImagenCheque", New Object() {ticket, proyectoID, strUserID, strSucursal, strMoneda, strCuenta, strFechaInicio, strFechaFin, strNumCheque, tipoLoteID, strFiltroCliente, strOrden, strPosicion, strPaginacion}, callback, asyncState)
    End Function
    
    '''<remarks/>
    Public Function EndGet_ConImagenCheque(ByVal asyncResult As System.IAsyncResult) As System.Data.DataSet
        ' Blocks until the response is in and rethrows any request failure before the DataSet cast
        ' runs.
        Dim results() As Object = Me.EndInvoke(asyncResult)
        Return CType(results(0),System.Data.DataSet)
    End Function
    
    '''<remarks/>
    Public Overloads Sub Get_ConImagenChequeAsync(ByVal ticket As IDTicket, ByVal proyectoID As Integer, ByVal strUserID As String, ByVal strSucursal As String, ByVal strMoneda As String, ByVal strCuenta As String, ByVal strFechaInicio As String, ByVal strFechaFin As String, ByVal strNumCheque As String, ByVal tipoLoteID As String, ByVal strFiltroCliente As String, ByVal strOrden As String, ByVal strPosicion As Integer, ByVal strPaginacion As Integer)
        ' Same as the first Get_ConImagenCheque overload: it passes Nothing as the state object.
        Me.Get_ConImagenChequeAsync(ticket, proyectoID, strUserID, strSucursal, strMoneda, strCuenta, strFechaInicio, strFechaFin, strNumCheque, tipoLoteID, strFiltroCliente, strOrden, strPosicion, strPaginacion, Nothing)
    End Sub
    
    '''<remarks/>
    Public Overloads Sub Get_ConImagenChequeAsync(ByVal ticket As IDTicket, ByVal proyectoID As Integer, ByVal strUserID As String, ByVal strSucursal As String, ByVal strMoneda As String, ByVal strCuenta As String, ByVal strFechaInicio As String, ByVal strFechaFin As String, ByVal strNumCheque As String, ByVal tipoLoteID As String, ByVal strFiltroCliente As String, ByVal strOrden As String, ByVal strPosicion As Integer, ByVal strPaginacion As Integer, ByVal userState As Object)
        If (Me.Get_ConImagenChequeOperationCompleted Is Nothing) Then
            Me.Get_ConImagenChequeOperationCompleted = AddressOf Me.OnGet_ConImagenChequeOperationCompleted
        End If
        ' Completion is delivered to OnGet_ConImagenChequeOperationCompleted through the cached
        ' delegate set up just above.
        Me.InvokeAsync("Get_ConImagenCheque", New Object() {ticket, proyectoID, strUserID, strSucursal, strMoneda, strCuenta, strFechaInicio, strFechaFin, strNumCheque, tipoLoteID, strFiltroCliente, strOrden, strPosicion, strPaginacion}, Me.Get_ConImagenChequeOperationCompleted, userState)
    End Sub
    
    Private Sub OnGet_ConImagenChequeOperationCompleted(ByVal arg As Object)
        ' Without subscribers the call still runs on the server, but its outcome is discarded
        ' here.
        If (Not (Me.Get_ConImagenChequeCompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            RaiseEvent Get_ConImagenChequeCompleted(Me, New Get_ConImagenChequeCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    '''<remarks/>
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/Get_CatPlazas", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
    Public Function Get_CatPlazas(ByVal ticket As IDTicket, ByVal proyectoID As Integer) As System.Data.DataSet
        ' Sends only the ticket and proyectoID, and element 0 of results carries the DataSet the
        ' service returns for them.
        Dim results() As Object = Me.Invoke("Get_CatPlazas", New Object() {ticket, proyectoID})
        Return CType(results(0),System.Data.DataSet)
    End Function
    
    '''<remarks/>
    Public Function BeginGet_CatPlazas(ByVal ticket As IDTicket, ByVal proyectoID As Integer, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
        ' Two-argument request with the same values as Get_CatPlazas, plus the usual callback and
        ' asyncState.
        Return Me.BeginInvoke("Get_CatPlazas", New Object() {ticket, proyectoID}, callback, asyncState)
    End Function
    
    '''<remarks/>
    Public Function EndGet_CatPlazas(ByVal asyncResult As System.IAsyncResult) As System.Data.DataSet
        Dim results() As Object = Me.EndInvoke(asyncResult)
        Return CType(results(0),System.Data.DataSet)
    End Function
    
    '''<remarks/>
    Public Overloads Sub Get_CatPlazasAsync(ByVal ticket As IDTicket, ByVal proyectoID As Integer)
        ' Get_CatPlazas and Get_CatMonedas take identical arguments, so only the operation name
        ' string and the event raised tell their results apart.
        Me.Get_CatPlazasAsync(ticket, proyectoID, Nothing)
    End Sub
    
    '''<remarks/>
    Public Overloads Sub Get_CatPlazasAsync(ByVal ticket As IDTicket, ByVal proyectoID As Integer, ByVal userState As Object)
        If (Me.Get_CatPlazasOperationCompleted Is Nothing) Then
            Me.Get_CatPlazasOperationCompleted = AddressOf Me.OnGet_CatPlazasOperationCompleted
        End If
        ' The operation name passed here must equal the one in the SoapDocumentMethod-attributed
        ' blocking method, or the base class cannot find the method metadata.
        Me.InvokeAsync("Get_CatPlazas", New Object() {ticket, proyectoID}, Me.Get_CatPlazasOperationCompleted, userState)
    End Sub
    
    Private Sub OnGet_CatPlazasOperationCompleted(ByVal arg As Object)
        If (Not (Me.Get_CatPlazasCompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            ' Wraps the raw results in Get_CatPlazasCompletedEventArgs, so handlers read the
            ' DataSet through that type rather than the untyped array.
            RaiseEvent Get_CatPlazasCompleted(Me, New Get_CatPlazasCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    '''<remarks/>
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/Get_CatMonedas", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
    Public Function Get_CatMonedas(ByVal ticket As IDTicket, ByVal proyectoID As Integer) As System.Data.DataSet
        ' Same request shape as Get_CatPlazas, aimed at the Get_CatMonedas operation.
        Dim results() As Object = Me.Invoke("Get_CatMonedas", New Object() {ticket, proyectoID})
        Return CType(results(0),System.Data.DataSet)
    End Function
    
    '''<remarks/>
    Public Function BeginGet_CatMonedas(ByVal ticket As IDTicket, ByVal proyectoID As Integer, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
        Return Me.BeginInvoke("Get_CatMonedas", New Object() {ticket, proyectoID}, callback, asyncState)
    End Function
    
    '''<remarks/>
    Public Function EndGet_CatMonedas(ByVal asyncResult As System.IAsyncResult) As System.Data.DataSet
        Dim results() As Object = Me.EndInvoke(asyncResult)
        ' A missing element gives Nothing, and a non-DataSet element would make this cast throw
        ' InvalidCastException.
        Return CType(results(0),System.Data.DataSet)
    End Function
    
    '''<remarks/>
    Public Overloads Sub Get_CatMonedasAsync(ByVal ticket As IDTicket, ByVal proyectoID As Integer)
        Me.Get_CatMonedasAsync(ticket, proyectoID, Nothing)
    End Sub
    
    '''<remarks/>
    Public Overloads Sub Get_CatMonedasAsync(ByVal ticket As IDTicket, ByVal proyectoID As Integer, ByVal userState As Object)
        If (Me.Get_CatMonedasOperationCompleted Is Nothing) Then
            Me.Get_CatMonedasOperationCompleted = AddressOf Me.OnGet_CatMonedasOperationCompleted
        End If
        ' Any number of these calls can start from the same instance. Their completions are told
        ' apart only by the userState each carried.
        Me.InvokeAsync("Get_CatMonedas", New Object() {ticket, proyectoID}, Me.Get_CatMonedasOperationCompleted, userState)
    End Sub
    
    Private Sub OnGet_CatMonedasOperationCompleted(ByVal arg As Object)
        If (Not (Me.Get_CatMonedasCompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            RaiseEvent Get_CatMonedasCompleted(Me, New Get_CatMonedasCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    '''<remarks/>
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/InsertaArchivosC21", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
    Public Function InsertaArchivosC21(ByVal ticket As IDTicket, ByVal proyectoID As Integer, ByVal nombre As String, ByVal bancoid As Integer) As Long
        ' The four values go out in signature order: ticket, proyectoID, nombre, bancoid.
        Dim results() As Object = Me.Invoke("InsertaArchivosC21", New Object() {ticket, proyectoID, nombre, bancoid})
        ' Converts the boxed Long in element 0. Under VB conversion rules a Nothing element
        ' becomes 0 instead of throwing, so a 0 result cannot by itself be told apart from a
        ' missing value.
        Return CType(results(0),Long)
    End Function
    
    '''<remarks/>
    Public Function BeginInsertaArchivosC21(ByVal ticket As IDTicket, ByVal proyectoID As Integer, ByVal nombre As String, ByVal bancoid As Integer, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
        Return Me.BeginInvoke("InsertaArchivosC21", New Object() {ticket, proyectoID, nombre, bancoid}, callback, asyncState)
    End Function
    
    '''<remarks/>
    Public Function EndInsertaArchivosC21(ByVal asyncResult As System.IAsyncResult) As Long
        Dim results() As Object = Me.EndInvoke(asyncResult)
        ' Same Long conversion as the blocking form, applied after EndInvoke has confirmed the
        ' call did not fail.
        Return CType(results(0),Long)
    End Function
    
    '''<remarks/>
    Public Overloads Sub InsertaArchivosC21Async(ByVal ticket As IDTicket, ByVal proyectoID As Integer, ByVal nombre As String, ByVal bancoid As Integer)
        ' Forwards all four inputs with a Nothing state object.
        Me.InsertaArchivosC21Async(ticket, proyectoID, nombre, bancoid, Nothing)
    End Sub
    
    '''<remarks/>
    Public Overloads Sub InsertaArchivosC21Async(ByVal ticket As IDTicket, ByVal proyectoID As Integer, ByVal nombre As String, ByVal bancoid As Integer, ByVal userState As Object)
        If (Me.InsertaArchivosC21OperationCompleted Is Nothing) Then
            Me.InsertaArchivosC21OperationCompleted = AddressOf Me.OnInsertaArchivosC21OperationCompleted
        End If
        ' The event-based call ends in OnInsertaArchivosC21OperationCompleted, which raises
        ' InsertaArchivosC21Completed.
        Me.InvokeAsync("InsertaArchivosC21", New Object() {ticket, proyectoID, nombre, bancoid}, Me.InsertaArchivosC21OperationCompleted, userState)
    End Sub
    
    Private Sub OnInsertaArchivosC21OperationCompleted(ByVal arg As Object)
        If (Not (Me.InsertaArchivosC21CompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            RaiseEvent InsertaArchivosC21Completed(Me, New InsertaArchivosC21CompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    '''<remarks/>
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/InsArchivosC21", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
    Public Function InsArchivosC21(ByVal ticket As IDTicket, ByVal proyectoID As Integer, ByVal nombre As String, ByVal bancoid As Integer, ByVal Tamano As Integer) As Long
        ' Same inputs as InsertaArchivosC21 with Tamano appended as the fifth element, sent to a
        ' different operation name.
        Dim results() As Object = Me.Invoke("InsArchivosC21", New Object() {ticket, proyectoID, nombre, bancoid, Tamano})
        Return CType(results(0),Long)
    End Function
    
    '''<remarks/>
    Public Function BeginInsArchivosC21(ByVal ticket As IDTicket, ByVal proyectoID As Integer, ByVal nombre As String, ByVal bancoid As Integer, ByVal Tamano As Integer, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
        Return Me.BeginInvoke("InsArchivosC21", New Object() {ticket, proyectoID, nombre, bancoid, Tamano}, callback, asyncState)
    End Function
    
    '''<remarks/>
    Public Function EndInsArchivosC21(ByVal asyncResult As System.IAsyncResult) As Long
        Dim results() As Object = Me.EndInvoke(asyncResult)
        ' Converts element 0 to Long by the same rule as the blocking InsArchivosC21, so a Nothing
        ' element also yields 0 here.
        Return CType(results(0),Long)
    End Function
    
    '''<remarks/>
    Public Overloads Sub InsArchivosC21Async(ByVal ticket As IDTicket, ByVal proyectoID As Integer, ByVal nombre As String, ByVal bancoid As Integer, ByVal Tamano As Integer)
        ' Keeps the five-input order of the blocking call and adds Nothing for userState.
        Me.InsArchivosC21Async(ticket, proyectoID, nombre, bancoid, Tamano, Nothing)
    End Sub
    
    '''<remarks/>
    Public Overloads Sub InsArchivosC21Async(ByVal ticket As IDTicket, ByVal proyectoID As Integer, ByVal nombre As String, ByVal bancoid As Integer, ByVal Tamano As Integer, ByVal userState As Object)
        If (Me.InsArchivosC21OperationCompleted Is Nothing) Then
            Me.InsArchivosC21OperationCompleted = AddressOf Me.OnInsArchivosC21OperationCompleted
        End If
        Me.InvokeAsync("InsArchivosC21", New Object() {ticket, proyectoID, nombre, bancoid, Tamano}, Me.InsArchivosC21OperationCompleted, userState)
    End Sub
    
    Private Sub OnInsArchivosC21OperationCompleted(ByVal arg As Object)
        If (Not (Me.InsArchivosC21CompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            ' The Long result reaches handlers inside InsArchivosC21CompletedEventArgs, built from
            ' the raw Results array.
            RaiseEvent InsArchivosC21Completed(Me, New InsArchivosC21CompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    '''<remarks/>
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/ConsultaDM_RepTot", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
    Public Function ConsultaDM_RepTot(ByVal ticket As IDTicket, ByVal proyectoID As Integer, ByVal Fecha As Date, ByVal PlazaSucursal As String, ByVal TipoLoteID As Integer, ByVal Moneda As Integer) As System.Data.DataSet
        ' Fecha is a Date, which XmlSerializer writes as an xs:dateTime value. In this operation
        ' Fecha comes before PlazaSucursal, the reverse of Consulta_DMRepSob, so the two argument
        ' lists cannot be swapped.
        Dim results() As Object = Me.Invoke("ConsultaDM_RepTot", New Object() {ticket, proyectoID, Fecha, PlazaSucursal, TipoLoteID, Moneda})
        Return CType(results(0),System.Data.DataSet)
    End Function
    
    '''<remarks/>
    Public Function BeginConsultaDM_RepTot(ByVal ticket As IDTicket, ByVal proyectoID As Integer, ByVal Fecha As Date, ByVal PlazaSucursal As String, ByVal TipoLoteID As Integer, ByVal Moneda As Integer, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
        ' Begin form of the same six-value request, with the same order.
        Return Me.BeginInvoke("ConsultaDM_RepTot", New Object() {ticket, proyectoID, Fecha, PlazaSucursal, TipoLoteID, Moneda}, callback, asyncState)
    End Function
    
    '''<remarks/>
    Public Function EndConsultaDM_RepTot(ByVal asyncResult As System.IAsyncResult) As System.Data.DataSet
        Dim results() As Object = Me.EndInvoke(asyncResult)
        Return CType(results(0),System.Data.DataSet)
    End Function
    
    '''<remarks/>
    Public Overloads Sub ConsultaDM_RepTotAsync(ByVal ticket As IDTicket, ByVal proyectoID As Integer, ByVal Fecha As Date, ByVal PlazaSucursal As String, ByVal TipoLoteID As Integer, ByVal Moneda As Integer)
        ' Forwards with a Nothing state object.
        Me.ConsultaDM_RepTotAsync(ticket, proyectoID, Fecha, PlazaSucursal, TipoLoteID, Moneda, Nothing)
    End Sub
    
    '''<remarks/>
    Public Overloads Sub ConsultaDM_RepTotAsync(ByVal ticket As IDTicket, ByVal proyectoID As Integer, ByVal Fecha As Date, ByVal PlazaSucursal As String, ByVal TipoLoteID As Integer, ByVal Moneda As Integer, ByVal userState As Object)
        If (Me.ConsultaDM_RepTotOperationCompleted Is Nothing) Then
            Me.ConsultaDM_RepTotOperationCompleted = AddressOf Me.OnConsultaDM_RepTotOperationCompleted
        End If
        ' Completion goes to OnConsultaDM_RepTotOperationCompleted, which raises
        ' ConsultaDM_RepTotCompleted only when a handler is attached.
        Me.InvokeAsync("ConsultaDM_RepTot", New Object() {ticket, proyectoID, Fecha, PlazaSucursal, TipoLoteID, Moneda}, Me.ConsultaDM_RepTotOperationCompleted, userState)
    End Sub
    
    Private Sub OnConsultaDM_RepTotOperationCompleted(ByVal arg As Object)
        If (Not (Me.ConsultaDM_RepTotCompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            RaiseEvent ConsultaDM_RepTotCompleted(Me, New ConsultaDM_RepTotCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    '''<remarks/>
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/Consulta_DMRepSob", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
    Public Function Consulta_DMRepSob(ByVal ticket As IDTicket, ByVal proyectoID As Integer, ByVal PlazaSucursal As String, ByVal Fecha As Date, ByVal TipoLoteID As Integer, ByVal MonedaID As Integer, ByRef Resp As String) As System.Data.DataSet
        ' Resp goes out with its current value, and the service may send back a new one. Invoke
        ' returns it as element 1, after the DataSet in element 0.
        Dim results() As Object = Me.Invoke("Consulta_DMRepSob", New Object() {ticket, proyectoID, PlazaSucursal, Fecha, TipoLoteID, MonedaID, Resp})
        ' Written to the caller's ByRef variable before the DataSet is returned, so the caller
        ' sees both outputs. A Nothing element sets Resp to Nothing.
        Resp = CType(results(1),String)
        Return CType(results(0),System.Data.DataSet)
    End Function
    
    '''<remarks/>
    Public Function BeginConsulta_DMRepSob(ByVal ticket As IDTicket, ByVal proyectoID As Integer, ByVal PlazaSucursal As String, ByVal Fecha As Date, ByVal TipoLoteID As Integer, ByVal MonedaID As Integer, ByVal Resp As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
        ' Resp is ByVal here because a Begin call cannot write back to the caller's variable. The
        ' updated value is recovered through the ByRef Resp parameter of EndConsulta_DMRepSob.
        Return Me.BeginInvoke("Consulta_DMRepSob", New Object() {ticket, proyectoID, PlazaSucursal, Fecha, TipoLoteID, MonedaID, Resp}, callback, asyncState)
    End Function
    
    '''<remarks/>
    Public Function EndConsulta_DMRepSob(ByVal asyncResult As System.IAsyncResult, ByRef Resp As String) As System.Data.DataSet
        Dim results() As Object = Me.EndInvoke(asyncResult)
        ' Same index layout as the blocking call: element 1 is the returned Resp and element 0 the
        ' DataSet.
        Resp = CType(results(1),String)
        Return CType(results(0),System.Data.DataSet)
    End Function
    
    '''<remarks/>
    Public Overloads Sub Consulta_DMRepSobAsync(ByVal ticket As IDTicket, ByVal proyectoID As Integer, ByVal PlazaSucursal As String, ByVal Fecha As Date, ByVal TipoLoteID As Integer, ByVal MonedaID As Integer, ByVal Resp As String)
        ' On the event-based path Resp is also passed by value and is never written back to the
        ' caller. The returned string arrives only inside the completion event's results, after
        ' the DataSet.
        Me.Consulta_DMRepSobAsync(ticket, proyectoID, PlazaSucursal, Fecha, TipoLoteID, MonedaID, Resp, Nothing)
    End Sub
    
    '''<remarks/>
    Public Overloads Sub Consulta_DMRepSobAsync(ByVal ticket As IDTicket, ByVal proyectoID As Integer, ByVal PlazaSucursal As String, ByVal Fecha As Date, ByVal TipoLoteID As Integer, ByVal MonedaID As Integer, ByVal Resp As String, ByVal userState As Object)
        If (Me.Consulta_DMRepSobOperationCompleted Is Nothing) Then
            Me.Consulta_DMRepSobOperationCompleted = AddressOf Me.OnConsulta_DMRepSobOperationCompleted
        End If
        ' The seven values are sent in the same order as the blocking call, including the outgoing
        ' Resp.
        Me.InvokeAsync("Consulta_DMRepSob", New Object() {ticket, proyectoID, PlazaSucursal, Fecha, TipoLoteID, MonedaID, Resp}, Me.Consulta_DMRepSobOperationCompleted, userState)
    End Sub
    
    Private Sub OnConsulta_DMRepSobOperationCompleted(ByVal arg As Object)
        If (Not (Me.Consulta_DMRepSobCompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            ' invokeArgs.Results holds both outputs in the order DataSet then Resp, and
            ' Consulta_DMRepSobCompletedEventArgs receives that array as is.
            RaiseEvent Consulta_DMRepSobCompleted(Me, New Consulta_DMRepSobCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    '''<remarks/>
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/Consulta_DMRepSobDet", RequestElementName:="Consulta_DMRepSobDet", RequestNamespace:="http://tempuri.org/", ResponseElementName:="Consulta_DMRepSobDetResponse", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
    <System.Web.Services.WebMethodAttribute(MessageName:="Consulta_DMRepSobDet1")>  _
    Public Function Consulta_DMRepSobDet(ByVal ticket As IDTicket, ByVal proyectoID As Integer, ByVal PlazaSucursal As String, ByVal Fecha As Date, ByVal TipoLoteID As Integer, ByVal LoteID As Integer, ByVal MonedaID As Integer, ByRef Resp As String) As <System.Xml.Serialization.XmlElementAttribute("Consulta_DMRepSobDetResult")> System.Data.DataSet
        ' Invoke is given Consulta_DMRepSobDet1, the MessageName from WebMethodAttribute, not the
        ' .NET method name. On the wire the request and response still use Consulta_DMRepSobDet
        ' and Consulta_DMRepSobDetResponse from RequestElementName and ResponseElementName, and
        ' the return value is read from the Consulta_DMRepSobDetResult element. Changing the name
        ' string without the attribute breaks the metadata lookup.
        Dim results() As Object = Me.Invoke("Consulta_DMRepSobDet1", New Object() {ticket, proyectoID, PlazaSucursal, Fecha, TipoLoteID, LoteID, MonedaID, Resp})
        ' As in Consulta_DMRepSob, Resp is element 1 and the DataSet element 0. LoteID, placed
        ' between TipoLoteID and MonedaID, is the only input that call does not have.
        Resp = CType(results(1),String)
        Return CType(results(0),System.Data.DataSet)
    End Function
    
    '''<remarks/>
    Public Function BeginConsulta_DMRepSobDet1(ByVal ticket As IDTicket, ByVal proyectoID As Integer, ByVal PlazaSucursal As String, ByVal Fecha As Date, ByVal TipoLoteID As Integer, ByVal LoteID As Integer, ByVal MonedaID As Integer, ByVal Resp As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
        ' Begin, End and Async names take the 1 suffix of the MessageName, while the blocking call
        ' keeps the plain name.
        Return Me.BeginInvoke("Consulta_DMRepSobDet1", New Object() {ticket, proyectoID, PlazaSucursal, Fecha, TipoLoteID, LoteID, MonedaID, Resp}, callback, asyncState)
    End Function
    
    '''<remarks/>
    Public Function EndConsulta_DMRepSobDet1(ByVal asyncResult As System.IAsyncResult, ByRef Resp As String) As System.Data.DataSet
        Dim results() As Object = Me.EndInvoke(asyncResult)
        ' Recovers the returned Resp from element 1 for the caller's ByRef variable, matching the
        ' blocking call.
        Resp = CType(results(1),String)
        Return CType(results(0),System.Data.DataSet)
    End Function
    
    '''<remarks/>
    Public Overloads Sub Consulta_DMRepSobDet1Async(ByVal ticket As IDTicket, ByVal proyectoID As Integer, ByVal PlazaSucursal As String, ByVal Fecha As Date, ByVal TipoLoteID As Integer, ByVal LoteID As Integer, ByVal MonedaID As Integer, ByVal Resp As String)
        ' Forwards the eight values with a Nothing state object.
        Me.Consulta_DMRepSobDet1Async(ticket, proyectoID, PlazaSucursal, Fecha, TipoLoteID, LoteID, MonedaID, Resp, Nothing)
    End Sub
    
    '''<remarks/>
    Public Overloads Sub Consulta_DMRepSobDet1Async(ByVal ticket As IDTicket, ByVal proyectoID As Integer, ByVal PlazaSucursal As String, ByVal Fecha As Date, ByVal TipoLoteID As Integer, ByVal LoteID As Integer, ByVal MonedaID As Integer, ByVal Resp As String, ByVal userState As Object)
        If (Me.Consulta_DMRepSobDet1OperationCompleted Is Nothing) Then
            Me.Consulta_DMRepSobDet1OperationCompleted = AddressOf Me.OnConsulta_DMRepSobDet1OperationCompleted
        End If
        ' Uses the MessageName string Consulta_DMRepSobDet1, the same one the blocking and Begin
        ' forms use.
        Me.InvokeAsync("Consulta_DMRepSobDet1", New Object() {ticket, proyectoID, PlazaSucursal, Fecha, TipoLoteID, LoteID, MonedaID, Resp}, Me.Consulta_DMRepSobDet1OperationCompleted, userState)
    End Sub
    
    Private Sub OnConsulta_DMRepSobDet1OperationCompleted(ByVal arg As Object)
        If (Not (Me.Consulta_DMRepSobDet1CompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            ' Handlers receive both the DataSet and the returned Resp through the Results array
            ' inside Consulta_DMRepSobDet1CompletedEventArgs.
            RaiseEvent Consulta_DMRepSobDet1Completed(Me, New Consulta_DMRepSobDet1CompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    '''<remarks/>
    Public Shadows Sub CancelAsync(ByVal userState As Object)
        ' Shadows the base CancelAsync and forwards to it, so callers of this type reach it
        ' directly. It targets the pending event-based call started with the same userState
        ' object.
        MyBase.CancelAsync(userState)
    End Sub
    
    ''' <summary>
    ''' Reports whether url points at localhost on port 1024 or higher. Nothing or an empty string
    ''' returns False before any parsing. Any other string goes to New Uri, which throws
    ''' UriFormatException for a relative or malformed address instead of returning False.
    ''' </summary>
    Private Function IsLocalFileSystemWebService(ByVal url As String) As Boolean
        If ((url Is Nothing)  _
                    OrElse (url Is String.Empty)) Then
            Return false
        End If
        Dim wsUri As System.Uri = New System.Uri(url)
        ' Both tests must hold. A localhost address on port 8080 gives Port 8080 and a host that
        ' matches regardless of case, so the result is True. A localhost http address with no port
        ' gets the default Port 80, so the result is False. A non-local host on port 8080 fails
        ' the host test, so the result is False.
        If ((wsUri.Port >= 1024)  _
                    AndAlso (String.Compare(wsUri.Host, "localHost", System.StringComparison.OrdinalIgnoreCase) = 0)) Then
            Return true
        End If
        Return false
    End Function
End Class
