' Client-side SOAP proxy that turns local method calls into document/literal requests to a remote
' service, and turns the replies back into DataSets or into updated ticket and response objects.
' Each operation comes in three styles, all built on the base protocol class: a blocking call
' through Invoke, a Begin/End pair through BeginInvoke and EndInvoke, and Async overloads that go
' through InvokeAsync. The Async overloads share per-operation delegate fields that are filled on
' first use and reused by later calls. The IAsyncResult from a Begin call must be handed to the
' matching End method, which is where the reply is read and where any fault from the call
' surfaces.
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
    
    '''<remarks/>
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/MarcaChequesDevoluciones", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
    Public Function MarcaChequesDevoluciones(ByVal ticket As IDTicket, ByVal proyectoID As Integer, ByVal F_contable As String, ByVal Cons As Integer, ByVal PlazaSuc As String, ByVal CS As String, ByVal Transito As String, ByVal NoCta As String, ByVal Nocheque As String, ByVal Importe As Double, ByVal MotivoID As Short, ByVal CuentaNo As String, ByVal LoteID As Integer, ByVal ConsLote As Short, ByVal FechaContLote As String, ByVal PlazaPromotora As String) As System.Data.DataSet
        ' Invoke finds this method through the name string and the SoapDocumentMethod attribute
        ' above. It then maps the array by position onto the method's sixteen parameters, so the
        ' array order must match the signature exactly; reordering only one of them sends values
        ' under the wrong element names or fails on a type mismatch. The call blocks until the
        ' reply arrives or the protocol's Timeout elapses.
        Dim results() As Object = Me.Invoke("MarcaChequesDevoluciones", New Object() {ticket, proyectoID, F_contable, Cons, PlazaSuc, CS, Transito, NoCta, Nocheque, Importe, MotivoID, CuentaNo, LoteID, ConsLote, FechaContLote, PlazaPromotora})
        ' Slot 0 of the results array holds the return value. If that slot is Nothing, CType
        ' passes Nothing through instead of throwing, so callers should check the DataSet before
        ' reading its Tables.
        Return CType(results(0),System.Data.DataSet)
    End Function
    
    '''<remarks/>
    Public Function BeginMarcaChequesDevoluciones(ByVal ticket As IDTicket, ByVal proyectoID As Integer, ByVal F_contable As String, ByVal Cons As Integer, ByVal PlazaSuc As String, ByVal CS As String, ByVal Transito As String, ByVal NoCta As String, ByVal Nocheque As String, ByVal Importe As Double, ByVal MotivoID As Short, ByVal CuentaNo As String, ByVal LoteID As Integer, ByVal ConsLote As Short, ByVal FechaContLote As String, ByVal PlazaPromotora As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
        ' Sends the same request without blocking. The returned IAsyncResult is the only handle to
        ' the reply; callback, if given, runs when the reply is ready, and asyncState travels on
        ' the IAsyncResult.
        Return Me.BeginInvoke("MarcaChequesDevoluciones", New Object() {ticket, proyectoID, F_contable, Cons, PlazaSuc, CS, Transito, NoCta, Nocheque, Importe, MotivoID, CuentaNo, LoteID, ConsLote, FechaContLote, PlazaPromotora}, callback, asyncState)
    End Function
    
    '''<remarks/>
    Public Function EndMarcaChequesDevoluciones(ByVal asyncResult As System.IAsyncResult) As System.Data.DataSet
        ' EndInvoke waits if the request is still running. It rethrows here any fault or transport
        ' error from the call, so a failed Begin call shows up when End is called, not when Begin
        ' is called.
        Dim results() As Object = Me.EndInvoke(asyncResult)
        ' Same slot-0 rule as the blocking call, because EndInvoke returns the results array in
        ' the same shape as Invoke.
        Return CType(results(0),System.Data.DataSet)
    End Function
    
    '''<remarks/>
    Public Overloads Sub MarcaChequesDevolucionesAsync(ByVal ticket As IDTicket, ByVal proyectoID As Integer, ByVal F_contable As String, ByVal Cons As Integer, ByVal PlazaSuc As String, ByVal CS As String, ByVal Transito As String, ByVal NoCta As String, ByVal Nocheque As String, ByVal Importe As Double, ByVal MotivoID As Short, ByVal CuentaNo As String, ByVal LoteID As Integer, ByVal ConsLote As Short, ByVal FechaContLote As String, ByVal PlazaPromotora As String)
        ' Passing Nothing as userState gives the call no token of its own. With two calls of this
        ' operation in flight and no state, a Completed handler cannot tell which reply it
        ' received.
        Me.MarcaChequesDevolucionesAsync(ticket, proyectoID, F_contable, Cons, PlazaSuc, CS, Transito, NoCta, Nocheque, Importe, MotivoID, CuentaNo, LoteID, ConsLote, FechaContLote, PlazaPromotora, Nothing)
    End Sub
    
    '''<remarks/>
    Public Overloads Sub MarcaChequesDevolucionesAsync(ByVal ticket As IDTicket, ByVal proyectoID As Integer, ByVal F_contable As String, ByVal Cons As Integer, ByVal PlazaSuc As String, ByVal CS As String, ByVal Transito As String, ByVal NoCta As String, ByVal Nocheque As String, ByVal Importe As Double, ByVal MotivoID As Short, ByVal CuentaNo As String, ByVal LoteID As Integer, ByVal ConsLote As Short, ByVal FechaContLote As String, ByVal PlazaPromotora As String, ByVal userState As Object)
        ' The completion delegate is built once and cached in the field, so repeated Async calls
        ' reuse one delegate instead of creating a new one each time.
        If (Me.MarcaChequesDevolucionesOperationCompleted Is Nothing) Then
            Me.MarcaChequesDevolucionesOperationCompleted = AddressOf Me.OnMarcaChequesDevolucionesOperationCompleted
        End If
        ' InvokeAsync returns at once. When the reply arrives, it invokes the cached delegate with
        ' an InvokeCompletedEventArgs, posted through the synchronization context captured at this
        ' call; in a UI application, the handler therefore runs on the thread that started the
        ' call.
        Me.InvokeAsync("MarcaChequesDevoluciones", New Object() {ticket, proyectoID, F_contable, Cons, PlazaSuc, CS, Transito, NoCta, Nocheque, Importe, MotivoID, CuentaNo, LoteID, ConsLote, FechaContLote, PlazaPromotora}, Me.MarcaChequesDevolucionesOperationCompleted, userState)
    End Sub
    
    ''' <summary>
    ''' Turns the untyped completion callback into the typed MarcaChequesDevolucionesCompleted
    ''' event.
    ''' </summary>
    Private Sub OnMarcaChequesDevolucionesOperationCompleted(ByVal arg As Object)
        ' The event's hidden backing field is Nothing while no handler is attached. Testing it
        ' first skips the cast and the event-args object when nobody would receive them.
        If (Not (Me.MarcaChequesDevolucionesCompletedEvent) Is Nothing) Then
            ' InvokeAsync passes its InvokeCompletedEventArgs boxed as Object, so the cast is
            ' needed to reach Results, Error, Cancelled and UserState.
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            ' The four values are passed on to the typed args as received. A fault from the call
            ' arrives here in Error instead of being thrown, so handlers should test Error and
            ' Cancelled before using the reply.
            RaiseEvent MarcaChequesDevolucionesCompleted(Me, New MarcaChequesDevolucionesCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    '''<remarks/>
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/ExecuteDataSet", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
    Public Function ExecuteDataSet(ByVal ticket As IDTicket, ByVal proyectoID As Integer, ByVal NombreSP As String, ByVal Parametros As String) As System.Data.DataSet
        ' The four arguments go out in signature order with no checks on this side. NombreSP and
        ' Parametros are sent as plain strings in whatever form the caller built them.
        Dim results() As Object = Me.Invoke("ExecuteDataSet", New Object() {ticket, proyectoID, NombreSP, Parametros})
        ' Slot 0 is the returned DataSet, or Nothing if the reply carried none.
        Return CType(results(0),System.Data.DataSet)
    End Function
    
    '''<remarks/>
    Public Function BeginExecuteDataSet(ByVal ticket As IDTicket, ByVal proyectoID As Integer, ByVal NombreSP As String, ByVal Parametros As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
        ' Non-blocking form of ExecuteDataSet. Keep the IAsyncResult, because EndExecuteDataSet is
        ' the only way to get the DataSet or the error.
        Return Me.BeginInvoke("ExecuteDataSet", New Object() {ticket, proyectoID, NombreSP, Parametros}, callback, asyncState)
    End Function
    
    '''<remarks/>
    Public Function EndExecuteDataSet(ByVal asyncResult As System.IAsyncResult) As System.Data.DataSet
        ' Waits for completion if needed and rethrows any failure from the request here.
        Dim results() As Object = Me.EndInvoke(asyncResult)
        ' Same return slot as the blocking form.
        Return CType(results(0),System.Data.DataSet)
    End Function
    
    '''<remarks/>
    Public Overloads Sub ExecuteDataSetAsync(ByVal ticket As IDTicket, ByVal proyectoID As Integer, ByVal NombreSP As String, ByVal Parametros As String)
        ' Forwards with a Nothing userState. Use the five-argument overload when several
        ' ExecuteDataSet calls can be in flight at once.
        Me.ExecuteDataSetAsync(ticket, proyectoID, NombreSP, Parametros, Nothing)
    End Sub
    
    '''<remarks/>
    Public Overloads Sub ExecuteDataSetAsync(ByVal ticket As IDTicket, ByVal proyectoID As Integer, ByVal NombreSP As String, ByVal Parametros As String, ByVal userState As Object)
        ' The handler is created on first use and kept for every later ExecuteDataSetAsync call on
        ' this proxy instance.
        If (Me.ExecuteDataSetOperationCompleted Is Nothing) Then
            Me.ExecuteDataSetOperationCompleted = AddressOf Me.OnExecuteDataSetOperationCompleted
        End If
        ' The request starts in the background and this Sub returns immediately; the result is
        ' delivered only through the completion path below.
        Me.InvokeAsync("ExecuteDataSet", New Object() {ticket, proyectoID, NombreSP, Parametros}, Me.ExecuteDataSetOperationCompleted, userState)
    End Sub
    
    ''' <summary>
    ''' Raises ExecuteDataSetCompleted on the context captured when the call was started.
    ''' </summary>
    Private Sub OnExecuteDataSetOperationCompleted(ByVal arg As Object)
        ' With no subscriber attached, nothing is built or raised and the reply is dropped.
        If (Not (Me.ExecuteDataSetCompletedEvent) Is Nothing) Then
            ' The cast restores the typed completion args that InvokeAsync boxed as Object.
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            ' The typed args receive the results array unchanged, so the DataSet is still in slot
            ' 0 there.
            RaiseEvent ExecuteDataSetCompleted(Me, New ExecuteDataSetCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    '''<remarks/>
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/ActualizaTicket", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
    Public Sub ActualizaTicket(ByRef Ticket As IDTicket, ByRef rRespuesta As Respuesta)
        ' Both arguments are ByRef: their current values go out in the request, and updated values
        ' come back in the reply. Because this is a Sub with no return value, the results array
        ' starts directly with the out values.
        Dim results() As Object = Me.Invoke("ActualizaTicket", New Object() {Ticket, rRespuesta})
        ' For example, a reply array of {updated ticket, updated response} puts the ticket in slot
        ' 0, and the caller's Ticket variable is reassigned to it.
        Ticket = CType(results(0),IDTicket)
        ' Slot 1 then reassigns the caller's rRespuesta. Both slots are cast, so a reply element
        ' of another type throws InvalidCastException here.
        rRespuesta = CType(results(1),Respuesta)
    End Sub
    
    '''<remarks/>
    Public Function BeginActualizaTicket(ByVal Ticket As IDTicket, ByVal rRespuesta As Respuesta, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
        ' Begin takes the two values ByVal because their updated forms can only be read after
        ' completion. They come back through the ByRef parameters of EndActualizaTicket.
        Return Me.BeginInvoke("ActualizaTicket", New Object() {Ticket, rRespuesta}, callback, asyncState)
    End Function
    
    '''<remarks/>
    Public Sub EndActualizaTicket(ByVal asyncResult As System.IAsyncResult, ByRef Ticket As IDTicket, ByRef rRespuesta As Respuesta)
        ' EndInvoke blocks until this request finishes and rethrows any error before either ByRef
        ' parameter is touched.
        Dim results() As Object = Me.EndInvoke(asyncResult)
        ' Same slot layout as the blocking call: slot 0 is the ticket, because there is no return
        ' value ahead of it.
        Ticket = CType(results(0),IDTicket)
        ' Slot 1 is the response object.
        rRespuesta = CType(results(1),Respuesta)
    End Sub
    
    '''<remarks/>
    Public Overloads Sub ActualizaTicketAsync(ByVal Ticket As IDTicket, ByVal rRespuesta As Respuesta)
        ' Starts the update with no userState token.
        Me.ActualizaTicketAsync(Ticket, rRespuesta, Nothing)
    End Sub
    
    '''<remarks/>
    Public Overloads Sub ActualizaTicketAsync(ByVal Ticket As IDTicket, ByVal rRespuesta As Respuesta, ByVal userState As Object)
        ' Lazy one-time creation of the completion delegate for this operation, shared by every
        ' ActualizaTicketAsync call on this instance.
        If (Me.ActualizaTicketOperationCompleted Is Nothing) Then
            Me.ActualizaTicketOperationCompleted = AddressOf Me.OnActualizaTicketOperationCompleted
        End If
        ' The caller's variables are not updated by this path. The refreshed Ticket and rRespuesta
        ' arrive only in the event args' results array, in the same slot order as the blocking
        ' call.
        Me.InvokeAsync("ActualizaTicket", New Object() {Ticket, rRespuesta}, Me.ActualizaTicketOperationCompleted, userState)
    End Sub
    
    ''' <summary>
    ''' Raises ActualizaTicketCompleted once the background update finishes.
    ''' </summary>
    Private Sub OnActualizaTicketOperationCompleted(ByVal arg As Object)
        ' Skips all work when no handler is subscribed.
        If (Not (Me.ActualizaTicketCompletedEvent) Is Nothing) Then
            ' The cast exposes the results array holding the updated ticket and response.
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            ' The typed args receive slots 0 and 1 in the same order as the blocking call, along
            ' with any error, the cancel flag and the caller's state.
            RaiseEvent ActualizaTicketCompleted(Me, New ActualizaTicketCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    '''<remarks/>
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/ObtieneParametrosPeticion", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
    Public Function ObtieneParametrosPeticion(ByRef ticket As IDTicket, ByVal cliente As String, ByVal proyectoId As Integer, ByRef resp As Respuesta) As System.Data.DataSet
        ' All four arguments go out in the request. The reply array is {DataSet, ticket, resp}:
        ' the return value comes first, then the ByRef parameters in signature order, while the
        ' ByVal cliente and proyectoId have no slot.
        Dim results() As Object = Me.Invoke("ObtieneParametrosPeticion", New Object() {ticket, cliente, proyectoId, resp})
        ' Example: the refreshed ticket is in slot 1, not slot 0, because this method is a
        ' Function and slot 0 holds its return value.
        ticket = CType(results(1),IDTicket)
        ' Slot 2 holds the updated response object.
        resp = CType(results(2),Respuesta)
        ' The DataSet is returned last only because the ByRef assignments above have to happen
        ' before the method exits.
        Return CType(results(0),System.Data.DataSet)
    End Function
    
    '''<remarks/>
    Public Function BeginObtieneParametrosPeticion(ByVal ticket As IDTicket, ByVal cliente As String, ByVal proyectoId As Integer, ByVal resp As Respuesta, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
        ' Non-blocking start. The ticket and response go out by value; their updated forms are
        ' read in EndObtieneParametrosPeticion.
        Return Me.BeginInvoke("ObtieneParametrosPeticion", New Object() {ticket, cliente, proyectoId, resp}, callback, asyncState)
    End Function
    
    '''<remarks/>
    Public Function EndObtieneParametrosPeticion(ByVal asyncResult As System.IAsyncResult, ByRef ticket As IDTicket, ByRef resp As Respuesta) As System.Data.DataSet
        ' Any fault from the request is rethrown here, before the ByRef parameters are assigned,
        ' so on failure the caller's variables keep their old values.
        Dim results() As Object = Me.EndInvoke(asyncResult)
        ' Same layout as the blocking call: slot 1 is the ticket.
        ticket = CType(results(1),IDTicket)
        ' Slot 2 is the response.
        resp = CType(results(2),Respuesta)
        ' Slot 0 is the DataSet result.
        Return CType(results(0),System.Data.DataSet)
    End Function
    
    '''<remarks/>
    Public Overloads Sub ObtieneParametrosPeticionAsync(ByVal ticket As IDTicket, ByVal cliente As String, ByVal proyectoId As Integer, ByVal resp As Respuesta)
        ' Uses no userState. Supply one when calls for different cliente values may overlap.
        Me.ObtieneParametrosPeticionAsync(ticket, cliente, proyectoId, resp, Nothing)
    End Sub
    
    '''<remarks/>
    Public Overloads Sub ObtieneParametrosPeticionAsync(ByVal ticket As IDTicket, ByVal cliente As String, ByVal proyectoId As Integer, ByVal resp As Respuesta, ByVal userState As Object)
        ' Cached completion delegate, created only on the first Async call.
        If (Me.ObtieneParametrosPeticionOperationCompleted Is Nothing) Then
            Me.ObtieneParametrosPeticionOperationCompleted = AddressOf Me.OnObtieneParametrosPeticionOperationCompleted
        End If
        ' The updated ticket and response come back only inside the event's results array, at
        ' slots 1 and 2, with the DataSet at slot 0.
        Me.InvokeAsync("ObtieneParametrosPeticion", New Object() {ticket, cliente, proyectoId, resp}, Me.ObtieneParametrosPeticionOperationCompleted, userState)
    End Sub
    
    ''' <summary>
    ''' Raises ObtieneParametrosPeticionCompleted from the untyped callback.
    ''' </summary>
    Private Sub OnObtieneParametrosPeticionOperationCompleted(ByVal arg As Object)
        ' Nothing is raised when no handler is attached.
        If (Not (Me.ObtieneParametrosPeticionCompletedEvent) Is Nothing) Then
            ' Cast from the boxed completion args.
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            ' The typed args get the full three-slot results array, with error, cancellation and
            ' user state.
            RaiseEvent ObtieneParametrosPeticionCompleted(Me, New ObtieneParametrosPeticionCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    '''<remarks/>
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/GetCamaraPresentada", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
    Public Function GetCamaraPresentada(ByVal ticket As IDTicket, ByVal proyectoID As Integer, ByVal loteID As Integer, ByVal Fecha As Date) As System.Data.DataSet
        ' Fecha is a Date and is serialized as an XML dateTime, so its time part is sent along
        ' with the date.
        Dim results() As Object = Me.Invoke("GetCamaraPresentada", New Object() {ticket, proyectoID, loteID, Fecha})
        ' Slot 0 holds the DataSet, or Nothing.
        Return CType(results(0),System.Data.DataSet)
    End Function
    
    '''<remarks/>
    Public Function BeginGetCamaraPresentada(ByVal ticket As IDTicket, ByVal proyectoID As Integer, ByVal loteID As Integer, ByVal Fecha As Date, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
        ' Begin form of GetCamaraPresentada; pair it with EndGetCamaraPresentada.
        Return Me.BeginInvoke("GetCamaraPresentada", New Object() {ticket, proyectoID, loteID, Fecha}, callback, asyncState)
    End Function
    
    '''<remarks/>
    Public Function EndGetCamaraPresentada(ByVal asyncResult As System.IAsyncResult) As System.Data.DataSet
        ' Any fault surfaces here.
        Dim results() As Object = Me.EndInvoke(asyncResult)
        ' Same result slot as the blocking call.
        Return CType(results(0),System.Data.DataSet)
    End Function
    
    '''<remarks/>
    Public Overloads Sub GetCamaraPresentadaAsync(ByVal ticket As IDTicket, ByVal proyectoID As Integer, ByVal loteID As Integer, ByVal Fecha As Date)
        ' Forwards with a Nothing userState.
        Me.GetCamaraPresentadaAsync(ticket, proyectoID, loteID, Fecha, Nothing)
    End Sub
    
    '''<remarks/>
    Public Overloads Sub GetCamaraPresentadaAsync(ByVal ticket As IDTicket, ByVal proyectoID As Integer, ByVal loteID As Integer, ByVal Fecha As Date, ByVal userState As Object)
        ' One-time creation of the cached completion delegate.
        If (Me.GetCamaraPresentadaOperationCompleted Is Nothing) Then
            Me.GetCamaraPresentadaOperationCompleted = AddressOf Me.OnGetCamaraPresentadaOperationCompleted
        End If
        ' Returns at once; the reply comes back through the handler below.
        Me.InvokeAsync("GetCamaraPresentada", New Object() {ticket, proyectoID, loteID, Fecha}, Me.GetCamaraPresentadaOperationCompleted, userState)
    End Sub
    
    ''' <summary>
    ''' Raises GetCamaraPresentadaCompleted when the reply arrives.
    ''' </summary>
    Private Sub OnGetCamaraPresentadaOperationCompleted(ByVal arg As Object)
        ' No subscriber means no work.
        If (Not (Me.GetCamaraPresentadaCompletedEvent) Is Nothing) Then
            ' Cast to reach the completion details.
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            ' Results, Error, Cancelled and UserState are passed on as received.
            RaiseEvent GetCamaraPresentadaCompleted(Me, New GetCamaraPresentadaCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    '''<remarks/>
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/GetRemesas", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
    Public Function GetRemesas(ByVal ticket As IDTicket, ByVal proyectoID As Integer, ByVal loteId As Integer, ByVal Fecha As Date) As System.Data.DataSet
        ' Same argument shape as GetCamaraPresentada (ticket, project, lot id, date); only the
        ' SOAP action differs.
        Dim results() As Object = Me.Invoke("GetRemesas", New Object() {ticket, proyectoID, loteId, Fecha})
        ' Slot 0 holds the DataSet, or Nothing.
        Return CType(results(0),System.Data.DataSet)
    End Function
    
    '''<remarks/>
    Public Function BeginGetRemesas(ByVal ticket As IDTicket, ByVal proyectoID As Integer, ByVal loteId As Integer, ByVal Fecha As Date, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
        ' Non-blocking start; keep the IAsyncResult for EndGetRemesas.
        Return Me.BeginInvoke("GetRemesas", New Object() {ticket, proyectoID, loteId, Fecha}, callback, asyncState)
    End Function
    
    '''<remarks/>
    Public Function EndGetRemesas(ByVal asyncResult As System.IAsyncResult) As System.Data.DataSet
        ' Rethrows any failure from the request.
        Dim results() As Object = Me.EndInvoke(asyncResult)
        ' Same slot-0 return.
        Return CType(results(0),System.Data.DataSet)
    End Function
    
    '''<remarks/>
    Public Overloads Sub GetRemesasAsync(ByVal ticket As IDTicket, ByVal proyectoID As Integer, ByVal loteId As Integer, ByVal Fecha As Date)
        ' Forwards with no userState.
        Me.GetRemesasAsync(ticket, proyectoID, loteId, Fecha, Nothing)
    End Sub
    
    '''<remarks/>
    Public Overloads Sub GetRemesasAsync(ByVal ticket As IDTicket, ByVal proyectoID As Integer, ByVal loteId As Integer, ByVal Fecha As Date, ByVal userState As Object)
        ' Delegate cached on first use.
        If (Me.GetRemesasOperationCompleted Is Nothing) Then
            Me.GetRemesasOperationCompleted = AddressOf Me.OnGetRemesasOperationCompleted
        End If
        ' Background call; the result is delivered only through the handler below.
        Me.InvokeAsync("GetRemesas", New Object() {ticket, proyectoID, loteId, Fecha}, Me.GetRemesasOperationCompleted, userState)
    End Sub
    
    ''' <summary>
    ''' Raises GetRemesasCompleted.
    ''' </summary>
    Private Sub OnGetRemesasOperationCompleted(ByVal arg As Object)
        ' Skipped when nobody is listening.
        If (Not (Me.GetRemesasCompletedEvent) Is Nothing) Then
            ' Cast from the boxed completion args.
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            ' Any error is delivered in the args, not thrown.
            RaiseEvent GetRemesasCompleted(Me, New GetRemesasCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    '''<remarks/>
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/GetExtemporaneos", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
    Public Function GetExtemporaneos(ByVal ticket As IDTicket, ByVal proyectoID As Integer, ByVal loteID As Integer, ByVal Fecha As Date) As System.Data.DataSet
        ' Takes the same four values as GetRemesas, sent under the GetExtemporaneos action.
        Dim results() As Object = Me.Invoke("GetExtemporaneos", New Object() {ticket, proyectoID, loteID, Fecha})
        ' Slot 0 holds the DataSet, or Nothing.
        Return CType(results(0),System.Data.DataSet)
    End Function
    
    '''<remarks/>
    Public Function BeginGetExtemporaneos(ByVal ticket As IDTicket, ByVal proyectoID As Integer, ByVal loteID As Integer, ByVal Fecha As Date, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
        ' Pair with EndGetExtemporaneos to collect the reply.
        Return Me.BeginInvoke("GetExtemporaneos", New Object() {ticket, proyectoID, loteID, Fecha}, callback, asyncState)
    End Function
    
    '''<remarks/>
    Public Function EndGetExtemporaneos(ByVal asyncResult As System.IAsyncResult) As System.Data.DataSet
        ' Blocks until done and rethrows any failure from the call.
        Dim results() As Object = Me.EndInvoke(asyncResult)
        ' Same return slot.
        Return CType(results(0),System.Data.DataSet)
    End Function
    
    '''<remarks/>
    Public Overloads Sub GetExtemporaneosAsync(ByVal ticket As IDTicket, ByVal proyectoID As Integer, ByVal loteID As Integer, ByVal Fecha As Date)
        ' Forwards with no userState.
        Me.GetExtemporaneosAsync(ticket, proyectoID, loteID, Fecha, Nothing)
    End Sub
    
    '''<remarks/>
    Public Overloads Sub GetExtemporaneosAsync(ByVal ticket As IDTicket, ByVal proyectoID As Integer, ByVal loteID As Integer, ByVal Fecha As Date, ByVal userState As Object)
        ' Created once, then reused by later calls.
        If (Me.GetExtemporaneosOperationCompleted Is Nothing) Then
            Me.GetExtemporaneosOperationCompleted = AddressOf Me.OnGetExtemporaneosOperationCompleted
        End If
        ' Starts the request in the background.
        Me.InvokeAsync("GetExtemporaneos", New Object() {ticket, proyectoID, loteID, Fecha}, Me.GetExtemporaneosOperationCompleted, userState)
    End Sub
    
    ''' <summary>
    ''' Raises GetExtemporaneosCompleted.
    ''' </summary>
    Private Sub OnGetExtemporaneosOperationCompleted(ByVal arg As Object)
        ' No handler means nothing is raised.
        If (Not (Me.GetExtemporaneosCompletedEvent) Is Nothing) Then
            ' Cast from the boxed completion args.
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            ' Handlers should check Error and Cancelled before reading the results.
            RaiseEvent GetExtemporaneosCompleted(Me, New GetExtemporaneosCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    '''<remarks/>
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/Rep_GetMayores", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
    Public Function Rep_GetMayores(ByVal ticket As IDTicket, ByVal proyectoID As Integer, ByVal strFecha As Date, ByVal intTipLot As Integer) As System.Data.DataSet
        ' strFecha is typed Date despite its prefix and goes out as an XML dateTime; intTipLot
        ' goes out as an integer. Keep the array order identical to the signature.
        Dim results() As Object = Me.Invoke("Rep_GetMayores", New Object() {ticket, proyectoID, strFecha, intTipLot})
        ' Slot 0 holds the DataSet, or Nothing.
        Return CType(results(0),System.Data.DataSet)
    End Function
    
    '''<remarks/>
    Public Function BeginRep_GetMayores(ByVal ticket As IDTicket, ByVal proyectoID As Integer, ByVal strFecha As Date, ByVal intTipLot As Integer, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
        ' Non-blocking form; pair it with EndRep_GetMayores.
        Return Me.BeginInvoke("Rep_GetMayores", New Object() {ticket, proyectoID, strFecha, intTipLot}, callback, asyncState)
    End Function
    
    '''<remarks/>
    Public Function EndRep_GetMayores(ByVal asyncResult As System.IAsyncResult) As System.Data.DataSet
        ' Any failure from the request is rethrown here.
        Dim results() As Object = Me.EndInvoke(asyncResult)
        ' Same slot-0 return.
        Return CType(results(0),System.Data.DataSet)
    End Function
    
    '''<remarks/>
    Public Overloads Sub Rep_GetMayoresAsync(ByVal ticket As IDTicket, ByVal proyectoID As Integer, ByVal strFecha As Date, ByVal intTipLot As Integer)
        ' Forwards with no userState.
        Me.Rep_GetMayoresAsync(ticket, proyectoID, strFecha, intTipLot, Nothing)
    End Sub
    
    '''<remarks/>
    Public Overloads Sub Rep_GetMayoresAsync(ByVal ticket As IDTicket, ByVal proyectoID As Integer, ByVal strFecha As Date, ByVal intTipLot As Integer, ByVal userState As Object)
        ' The completion delegate is built on the first call only.
        If (Me.Rep_GetMayoresOperationCompleted Is Nothing) Then
            Me.Rep_GetMayoresOperationCompleted = AddressOf Me.OnRep_GetMayoresOperationCompleted
        End If
        ' Returns immediately; the reply arrives through the handler below.
        Me.InvokeAsync("Rep_GetMayores", New Object() {ticket, proyectoID, strFecha, intTipLot}, Me.Rep_GetMayoresOperationCompleted, userState)
    End Sub
    
    ''' <summary>
    ''' Raises Rep_GetMayoresCompleted.
    ''' </summary>
    Private Sub OnRep_GetMayoresOperationCompleted(ByVal arg As Object)
        ' Skipped with no subscriber.
        If (Not (Me.Rep_GetMayoresCompletedEvent) Is Nothing) Then
            ' Cast from the boxed completion args.
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            ' The typed args receive the results array, error, cancellation flag and state
            ' unchanged.
            RaiseEvent Rep_GetMayoresCompleted(Me, New Rep_GetMayoresCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    '''<remarks/>
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/Rep_GetIncompletos", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
    Public Function Rep_GetIncompletos(ByVal ticket As IDTicket, ByVal proyectoID As Integer, ByVal strFecha As Date, ByVal intTipLot As Integer) As System.Data.DataSet
        ' Same argument shape as Rep_GetMayores, including the Date-typed strFecha; only the SOAP
        ' action name differs.
        Dim results() As Object = Me.Invoke("Rep_GetIncompletos", New Object() {ticket, proyectoID, strFecha, intTipLot})
        ' Slot 0 holds the DataSet, or Nothing.
        Return CType(results(0),System.Data.DataSet)
    End Function
    
    '''<remarks/>
    Public Function BeginRep_GetIncompletos(ByVal ticket As IDTicket, ByVal proyectoID As Integer, ByVal strFecha As Date, ByVal intTipLot As Integer, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
        ' Non-blocking form; the reply is read with EndRep_GetIncompletos.
        Return Me.BeginInvoke("Rep_GetIncompletos", New Object() {ticket, proyectoID, strFecha, intTipLot}, callback, asyncState)
    End Function
    
    '''<remarks/>
    Public Function EndRep_GetIncompletos(ByVal asyncResult As System.IAsyncResult) As System.Data.DataSet
        ' Rethrows any failure from the request.
        Dim results() As Object = Me.EndInvoke(asyncResult)
        ' Same return slot as the blocking form.
        Return CType(results(0),System.Data.DataSet)
    End Function
    
    '''<remarks/>
    Public Overloads Sub Rep_GetIncompletosAsync(ByVal ticket As IDTicket, ByVal proyectoID As Integer, ByVal strFecha As Date, ByVal intTipLot As Integer)
        ' Forwards with a Nothing userState.
        Me.Rep_GetIncompletosAsync(ticket, proyectoID, strFecha, intTipLot, Nothing)
    End Sub
    
    '''<remarks/>
    Public Overloads Sub Rep_GetIncompletosAsync(ByVal ticket As IDTicket, ByVal proyectoID As Integer, ByVal strFecha As Date, ByVal intTipLot As Integer, ByVal userState As Object)
        ' Same lazy, one-time caching of the completion delegate as the other operations.
        If (Me.Rep_GetIncompletosOperationCompleted Is Nothing) Then
            Me.Rep_GetIncompletosOperationCompleted = AddressOf Me.OnRep_GetIncompletosOperationCompleted
        End If
        ' Starts the request in the background and returns immediately; the cached delegate
        ' receives the completion args when the reply arrives.
        Me.InvokeAsync("Rep_GetIncompletos", New Object() {ticket, proyectoID, strFecha, intTipLot}, Me.Rep_GetIncompletosOperationCompleted, userState)
    End Sub
    
End Class
