' Client proxy methods for one SOAP web service, each covering a single remote operation in three
' calling styles: a blocking call, a Begin/End pair built on IAsyncResult, and an event-based pair
' of Async overloads with a private completion handler. Every style packs the arguments into an
' object array in the web method's parameter order, hands it to the SoapHttpClientProtocol base
' class with the operation name, and casts the first element of the returned array to the declared
' result type. The event-based path lazily creates one completion delegate per operation and keeps
' it in a class field. That delegate turns the base class's InvokeCompletedEventArgs into an
' operation-specific args object and raises the matching Completed event, but only when something
' has subscribed to it.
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
    Public Overloads Sub BuscaRegIDXNombreAsync(ByVal ticket As IDTicket, ByVal proyectoID As Integer, ByVal Nombre As String, ByVal userState As Object)
        ' The callback delegate is created on first use and then kept in the field, so later calls
        ' to this operation reuse the same delegate instance.
        If (Me.BuscaRegIDXNombreOperationCompleted Is Nothing) Then
            Me.BuscaRegIDXNombreOperationCompleted = AddressOf Me.OnBuscaRegIDXNombreOperationCompleted
        End If
        ' InvokeAsync returns at once and later calls the cached delegate with
        ' InvokeCompletedEventArgs carrying Results, Error, Cancelled and the userState passed
        ' here. The userState is also the key that CancelAsync takes to cancel this particular
        ' call.
        Me.InvokeAsync("BuscaRegIDXNombre", New Object() {ticket, proyectoID, Nombre}, Me.BuscaRegIDXNombreOperationCompleted, userState)
    End Sub
    
    ''' <summary>
    ''' Receives the base class's completion notice for BuscaRegIDXNombre and re-raises it as the
    ''' typed event that callers subscribe to.
    ''' </summary>
    Private Sub OnBuscaRegIDXNombreOperationCompleted(ByVal arg As Object)
        ' The Event-suffixed name is the backing delegate that Visual Basic creates for the event.
        ' When it is Nothing there are no handlers, so the result, and any error, is silently
        ' dropped.
        If (Not (Me.BuscaRegIDXNombreCompletedEvent) Is Nothing) Then
            ' The base class always passes InvokeCompletedEventArgs to this callback, which is why
            ' a direct CType without a type test is enough here.
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            ' Error, Cancelled and UserState are passed through unchanged. The typed args object
            ' wraps the raw Results array, so reading the result still goes through that args
            ' object.
            RaiseEvent BuscaRegIDXNombreCompleted(Me, New BuscaRegIDXNombreCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    '''<remarks/>
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/GetMonedasXLoteID", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
    Public Function GetMonedasXLoteID(ByVal ticket As IDTicket, ByVal proyectoID As Integer, ByVal loteID As Integer) As System.Data.DataSet
        ' Invoke looks up the SOAP metadata by this proxy method's name and serializes the array
        ' in order as ticket, proyectoID, loteID. For example, a call with project 5 and lot 12
        ' sends {ticket, 5, 12}. A SOAP fault returned by the service surfaces here as an
        ' exception instead of a return value.
        Dim results() As Object = Me.Invoke("GetMonedasXLoteID", New Object() {ticket, proyectoID, loteID})
        ' Element 0 holds the deserialized return value. If the service returns no DataSet, CType
        ' yields Nothing rather than failing, so callers should test for Nothing before reading
        ' tables.
        Return CType(results(0),System.Data.DataSet)
    End Function
    
    '''<remarks/>
    Public Function BeginGetMonedasXLoteID(ByVal ticket As IDTicket, ByVal proyectoID As Integer, ByVal loteID As Integer, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
        ' Starts the same request without blocking. The IAsyncResult returned here must be handed
        ' to EndGetMonedasXLoteID to get the DataSet or the exception.
        Return Me.BeginInvoke("GetMonedasXLoteID", New Object() {ticket, proyectoID, loteID}, callback, asyncState)
    End Function
    
    '''<remarks/>
    Public Function EndGetMonedasXLoteID(ByVal asyncResult As System.IAsyncResult) As System.Data.DataSet
        ' EndInvoke waits if the call is still running, and it rethrows any transport error or
        ' SOAP fault from the request started by BeginGetMonedasXLoteID.
        Dim results() As Object = Me.EndInvoke(asyncResult)
        Return CType(results(0),System.Data.DataSet)
    End Function
    
    '''<remarks/>
    Public Overloads Sub GetMonedasXLoteIDAsync(ByVal ticket As IDTicket, ByVal proyectoID As Integer, ByVal loteID As Integer)
        ' The convenience overload passes Nothing as userState, so the completion event cannot
        ' tell this call apart from other calls to the same operation that are still running.
        Me.GetMonedasXLoteIDAsync(ticket, proyectoID, loteID, Nothing)
    End Sub
    
    '''<remarks/>
    Public Overloads Sub GetMonedasXLoteIDAsync(ByVal ticket As IDTicket, ByVal proyectoID As Integer, ByVal loteID As Integer, ByVal userState As Object)
        ' Same lazy, cached setup of the completion delegate as for every other operation, so the
        ' field is written only on the first asynchronous call.
        If (Me.GetMonedasXLoteIDOperationCompleted Is Nothing) Then
            Me.GetMonedasXLoteIDOperationCompleted = AddressOf Me.OnGetMonedasXLoteIDOperationCompleted
        End If
        ' Argument order must match the blocking GetMonedasXLoteID call, because both go through
        ' the same serialization for the operation name.
        Me.InvokeAsync("GetMonedasXLoteID", New Object() {ticket, proyectoID, loteID}, Me.GetMonedasXLoteIDOperationCompleted, userState)
    End Sub
    
    ''' <summary>
    ''' Converts the raw completion into GetMonedasXLoteIDCompletedEventArgs. A failed call still
    ''' raises the event, with Error set, rather than throwing on this path.
    ''' </summary>
    Private Sub OnGetMonedasXLoteIDOperationCompleted(ByVal arg As Object)
        If (Not (Me.GetMonedasXLoteIDCompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            RaiseEvent GetMonedasXLoteIDCompleted(Me, New GetMonedasXLoteIDCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    '''<remarks/>
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/GetMonedas", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
    Public Function GetMonedas(ByVal ticket As IDTicket, ByVal proyectoID As Integer) As System.Data.DataSet
        ' GetMonedas takes no lot filter and sends only the ticket and project, so the array has
        ' two elements, in the order {ticket, proyectoID}.
        Dim results() As Object = Me.Invoke("GetMonedas", New Object() {ticket, proyectoID})
        Return CType(results(0),System.Data.DataSet)
    End Function
    
    '''<remarks/>
    Public Function BeginGetMonedas(ByVal ticket As IDTicket, ByVal proyectoID As Integer, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
        ' Begin half of the GetMonedas pair. The callback receives the IAsyncResult, and
        ' asyncState rides along in it for the caller's own use.
        Return Me.BeginInvoke("GetMonedas", New Object() {ticket, proyectoID}, callback, asyncState)
    End Function
    
    '''<remarks/>
    Public Function EndGetMonedas(ByVal asyncResult As System.IAsyncResult) As System.Data.DataSet
        ' Call this once per BeginGetMonedas result. A fault from the service is thrown here, not
        ' in BeginGetMonedas.
        Dim results() As Object = Me.EndInvoke(asyncResult)
        Return CType(results(0),System.Data.DataSet)
    End Function
    
    '''<remarks/>
    Public Overloads Sub GetMonedasAsync(ByVal ticket As IDTicket, ByVal proyectoID As Integer)
        ' Forwards with userState set to Nothing, so the result reaches GetMonedasCompleted
        ' handlers without any per-call tag.
        Me.GetMonedasAsync(ticket, proyectoID, Nothing)
    End Sub
    
    '''<remarks/>
    Public Overloads Sub GetMonedasAsync(ByVal ticket As IDTicket, ByVal proyectoID As Integer, ByVal userState As Object)
        ' The delegate field is specific to GetMonedas. Sharing it with another operation would
        ' route results to the wrong Completed event.
        If (Me.GetMonedasOperationCompleted Is Nothing) Then
            Me.GetMonedasOperationCompleted = AddressOf Me.OnGetMonedasOperationCompleted
        End If
        Me.InvokeAsync("GetMonedas", New Object() {ticket, proyectoID}, Me.GetMonedasOperationCompleted, userState)
    End Sub
    
    Private Sub OnGetMonedasOperationCompleted(ByVal arg As Object)
        ' Skipping the raise when there are no handlers also skips building the args object.
        If (Not (Me.GetMonedasCompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            RaiseEvent GetMonedasCompleted(Me, New GetMonedasCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    '''<remarks/>
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/GetSucursales", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
    Public Function GetSucursales(ByVal ticket As IDTicket, ByVal proyectoID As Integer) As System.Data.DataSet
        ' GetSucursales follows the same two-argument shape as GetMonedas. Only the operation name
        ' differs, and that name selects both the SOAP action and the wire element names from the
        ' attribute above.
        Dim results() As Object = Me.Invoke("GetSucursales", New Object() {ticket, proyectoID})
        Return CType(results(0),System.Data.DataSet)
    End Function
    
    '''<remarks/>
    Public Function BeginGetSucursales(ByVal ticket As IDTicket, ByVal proyectoID As Integer, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
        ' Begin half of the asynchronous GetSucursales call, with the same argument array as the
        ' blocking form.
        Return Me.BeginInvoke("GetSucursales", New Object() {ticket, proyectoID}, callback, asyncState)
    End Function
    
    '''<remarks/>
    Public Function EndGetSucursales(ByVal asyncResult As System.IAsyncResult) As System.Data.DataSet
        ' Returns the DataSet from the request started by BeginGetSucursales, or Nothing if the
        ' response carried none.
        Dim results() As Object = Me.EndInvoke(asyncResult)
        Return CType(results(0),System.Data.DataSet)
    End Function
    
    '''<remarks/>
    Public Overloads Sub GetSucursalesAsync(ByVal ticket As IDTicket, ByVal proyectoID As Integer)
        ' Convenience overload that starts GetSucursales with no userState.
        Me.GetSucursalesAsync(ticket, proyectoID, Nothing)
    End Sub
    
    '''<remarks/>
    Public Overloads Sub GetSucursalesAsync(ByVal ticket As IDTicket, ByVal proyectoID As Integer, ByVal userState As Object)
        ' Creates the GetSucursales completion delegate on the first asynchronous call only.
        If (Me.GetSucursalesOperationCompleted Is Nothing) Then
            Me.GetSucursalesOperationCompleted = AddressOf Me.OnGetSucursalesOperationCompleted
        End If
        Me.InvokeAsync("GetSucursales", New Object() {ticket, proyectoID}, Me.GetSucursalesOperationCompleted, userState)
    End Sub
    
    Private Sub OnGetSucursalesOperationCompleted(ByVal arg As Object)
        ' The handler reads the result through GetSucursalesCompletedEventArgs, never directly
        ' from the raw Results array.
        If (Not (Me.GetSucursalesCompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            RaiseEvent GetSucursalesCompleted(Me, New GetSucursalesCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    '''<remarks/>
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/BorraArchivosGeneradosXLote", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
    Public Function BorraArchivosGeneradosXLote(ByVal ticket As IDTicket, ByVal proyectoID As Integer, ByVal LoteID As Integer) As Boolean
        ' Sends the ticket, project and lot identifiers and waits for the service's Boolean
        ' answer.
        Dim results() As Object = Me.Invoke("BorraArchivosGeneradosXLote", New Object() {ticket, proyectoID, LoteID})
        ' Because Boolean is a value type, a missing (Nothing) element 0 converts to False. A
        ' caller therefore cannot tell an empty response from an explicit False.
        Return CType(results(0),Boolean)
    End Function
    
    '''<remarks/>
    Public Function BeginBorraArchivosGeneradosXLote(ByVal ticket As IDTicket, ByVal proyectoID As Integer, ByVal LoteID As Integer, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
        ' Asynchronous start of BorraArchivosGeneradosXLote. The lot argument goes third in the
        ' array, just as in the blocking call.
        Return Me.BeginInvoke("BorraArchivosGeneradosXLote", New Object() {ticket, proyectoID, LoteID}, callback, asyncState)
    End Function
    
    '''<remarks/>
    Public Function EndBorraArchivosGeneradosXLote(ByVal asyncResult As System.IAsyncResult) As Boolean
        Dim results() As Object = Me.EndInvoke(asyncResult)
        ' The same Nothing-to-False conversion as in the blocking call applies to the asynchronous
        ' result.
        Return CType(results(0),Boolean)
    End Function
    
    '''<remarks/>
    Public Overloads Sub BorraArchivosGeneradosXLoteAsync(ByVal ticket As IDTicket, ByVal proyectoID As Integer, ByVal LoteID As Integer)
        ' Forwards with no userState.
        Me.BorraArchivosGeneradosXLoteAsync(ticket, proyectoID, LoteID, Nothing)
    End Sub
    
    '''<remarks/>
    Public Overloads Sub BorraArchivosGeneradosXLoteAsync(ByVal ticket As IDTicket, ByVal proyectoID As Integer, ByVal LoteID As Integer, ByVal userState As Object)
        ' Lazy creation of the delegate for BorraArchivosGeneradosXLote completions.
        If (Me.BorraArchivosGeneradosXLoteOperationCompleted Is Nothing) Then
            Me.BorraArchivosGeneradosXLoteOperationCompleted = AddressOf Me.OnBorraArchivosGeneradosXLoteOperationCompleted
        End If
        Me.InvokeAsync("BorraArchivosGeneradosXLote", New Object() {ticket, proyectoID, LoteID}, Me.BorraArchivosGeneradosXLoteOperationCompleted, userState)
    End Sub
    
    Private Sub OnBorraArchivosGeneradosXLoteOperationCompleted(ByVal arg As Object)
        ' Handlers of BorraArchivosGeneradosXLoteCompleted should check Error before reading the
        ' result, because a failure still raises the event.
        If (Not (Me.BorraArchivosGeneradosXLoteCompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            RaiseEvent BorraArchivosGeneradosXLoteCompleted(Me, New BorraArchivosGeneradosXLoteCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    '''<remarks/>
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/BorraArchivosGeneradosXLoteRemesas", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
    Public Function BorraArchivosGeneradosXLoteRemesas(ByVal ticket As IDTicket, ByVal proyectoID As Integer, ByVal LoteID As Integer) As Boolean
        ' This operation takes the same three arguments as BorraArchivosGeneradosXLote and differs
        ' only in its operation name. Changing the string here sends the request to the other
        ' service operation.
        Dim results() As Object = Me.Invoke("BorraArchivosGeneradosXLoteRemesas", New Object() {ticket, proyectoID, LoteID})
        ' As with the other Boolean operations, an absent return element becomes False.
        Return CType(results(0),Boolean)
    End Function
    
    '''<remarks/>
    Public Function BeginBorraArchivosGeneradosXLoteRemesas(ByVal ticket As IDTicket, ByVal proyectoID As Integer, ByVal LoteID As Integer, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
        ' Begin half for the Remesas variant. Its IAsyncResult must go to
        ' EndBorraArchivosGeneradosXLoteRemesas, not to the non-Remesas End method.
        Return Me.BeginInvoke("BorraArchivosGeneradosXLoteRemesas", New Object() {ticket, proyectoID, LoteID}, callback, asyncState)
    End Function
    
    '''<remarks/>
    Public Function EndBorraArchivosGeneradosXLoteRemesas(ByVal asyncResult As System.IAsyncResult) As Boolean
        ' Waits for, and rethrows failures from, the request started by
        ' BeginBorraArchivosGeneradosXLoteRemesas.
        Dim results() As Object = Me.EndInvoke(asyncResult)
        Return CType(results(0),Boolean)
    End Function
    
    '''<remarks/>
    Public Overloads Sub BorraArchivosGeneradosXLoteRemesasAsync(ByVal ticket As IDTicket, ByVal proyectoID As Integer, ByVal LoteID As Integer)
        ' Forwards with no userState.
        Me.BorraArchivosGeneradosXLoteRemesasAsync(ticket, proyectoID, LoteID, Nothing)
    End Sub
    
    '''<remarks/>
    Public Overloads Sub BorraArchivosGeneradosXLoteRemesasAsync(ByVal ticket As IDTicket, ByVal proyectoID As Integer, ByVal LoteID As Integer, ByVal userState As Object)
        ' This operation keeps its own delegate field, separate from the one used by
        ' BorraArchivosGeneradosXLote.
        If (Me.BorraArchivosGeneradosXLoteRemesasOperationCompleted Is Nothing) Then
            Me.BorraArchivosGeneradosXLoteRemesasOperationCompleted = AddressOf Me.OnBorraArchivosGeneradosXLoteRemesasOperationCompleted
        End If
        Me.InvokeAsync("BorraArchivosGeneradosXLoteRemesas", New Object() {ticket, proyectoID, LoteID}, Me.BorraArchivosGeneradosXLoteRemesasOperationCompleted, userState)
    End Sub
    
    Private Sub OnBorraArchivosGeneradosXLoteRemesasOperationCompleted(ByVal arg As Object)
        ' The result is raised through BorraArchivosGeneradosXLoteRemesasCompleted only.
        If (Not (Me.BorraArchivosGeneradosXLoteRemesasCompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            RaiseEvent BorraArchivosGeneradosXLoteRemesasCompleted(Me, New BorraArchivosGeneradosXLoteRemesasCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    '''<remarks/>
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/ConsultaDMRemesa", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
    Public Function ConsultaDMRemesa(ByVal ticket As IDTicket, ByVal proyectoID As Integer, ByVal PlazaSucursal As String, ByVal Fecha As Date, ByVal TipoLoteID As Integer) As System.Data.DataSet
        ' Five arguments are sent, in the order ticket, project, PlazaSucursal, Fecha, TipoLoteID.
        ' The Date value is serialized as an XML dateTime, and a Nothing PlazaSucursal is sent as
        ' an absent or nil element rather than as an empty string.
        Dim results() As Object = Me.Invoke("ConsultaDMRemesa", New Object() {ticket, proyectoID, PlazaSucursal, Fecha, TipoLoteID})
        Return CType(results(0),System.Data.DataSet)
    End Function
    
    '''<remarks/>
    Public Function BeginConsultaDMRemesa(ByVal ticket As IDTicket, ByVal proyectoID As Integer, ByVal PlazaSucursal As String, ByVal Fecha As Date, ByVal TipoLoteID As Integer, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
        ' The array order here must stay identical to the blocking ConsultaDMRemesa call, because
        ' the serializer matches values to parameters by position.
        Return Me.BeginInvoke("ConsultaDMRemesa", New Object() {ticket, proyectoID, PlazaSucursal, Fecha, TipoLoteID}, callback, asyncState)
    End Function
    
    '''<remarks/>
    Public Function EndConsultaDMRemesa(ByVal asyncResult As System.IAsyncResult) As System.Data.DataSet
        Dim results() As Object = Me.EndInvoke(asyncResult)
        ' Returns the DataSet from the asynchronous call, or Nothing if the response carried none.
        Return CType(results(0),System.Data.DataSet)
    End Function
    
    '''<remarks/>
    Public Overloads Sub ConsultaDMRemesaAsync(ByVal ticket As IDTicket, ByVal proyectoID As Integer, ByVal PlazaSucursal As String, ByVal Fecha As Date, ByVal TipoLoteID As Integer)
        ' Forwards all five values and adds Nothing as the userState.
        Me.ConsultaDMRemesaAsync(ticket, proyectoID, PlazaSucursal, Fecha, TipoLoteID, Nothing)
    End Sub
    
    '''<remarks/>
    Public Overloads Sub ConsultaDMRemesaAsync(ByVal ticket As IDTicket, ByVal proyectoID As Integer, ByVal PlazaSucursal As String, ByVal Fecha As Date, ByVal TipoLoteID As Integer, ByVal userState As Object)
        ' Creates the completion delegate for ConsultaDMRemesa on first use.
        If (Me.ConsultaDMRemesaOperationCompleted Is Nothing) Then
            Me.ConsultaDMRemesaOperationCompleted = AddressOf Me.OnConsultaDMRemesaOperationCompleted
        End If
        Me.InvokeAsync("ConsultaDMRemesa", New Object() {ticket, proyectoID, PlazaSucursal, Fecha, TipoLoteID}, Me.ConsultaDMRemesaOperationCompleted, userState)
    End Sub
    
    Private Sub OnConsultaDMRemesaOperationCompleted(ByVal arg As Object)
        ' No event is raised unless ConsultaDMRemesaCompleted has at least one handler.
        If (Not (Me.ConsultaDMRemesaCompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            RaiseEvent ConsultaDMRemesaCompleted(Me, New ConsultaDMRemesaCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    '''<remarks/>
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/FindDispositivoXid", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
    Public Function FindDispositivoXid(ByVal ticket As IDTicket, ByVal proyectoID As Integer, ByVal DispositivoID As Integer) As System.Data.DataSet
        ' Looks up a single record by DispositivoID within the project and returns whatever
        ' DataSet the service sends back.
        Dim results() As Object = Me.Invoke("FindDispositivoXid", New Object() {ticket, proyectoID, DispositivoID})
        Return CType(results(0),System.Data.DataSet)
    End Function
    
    '''<remarks/>
    Public Function BeginFindDispositivoXid(ByVal ticket As IDTicket, ByVal proyectoID As Integer, ByVal DispositivoID As Integer, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
        ' Begin half of FindDispositivoXid, with the same three-element argument array.
        Return Me.BeginInvoke("FindDispositivoXid", New Object() {ticket, proyectoID, DispositivoID}, callback, asyncState)
    End Function
    
    '''<remarks/>
    Public Function EndFindDispositivoXid(ByVal asyncResult As System.IAsyncResult) As System.Data.DataSet
        Dim results() As Object = Me.EndInvoke(asyncResult)
        ' The cast yields Nothing rather than an error when the response carries no DataSet.
        Return CType(results(0),System.Data.DataSet)
    End Function
    
    '''<remarks/>
    Public Overloads Sub FindDispositivoXidAsync(ByVal ticket As IDTicket, ByVal proyectoID As Integer, ByVal DispositivoID As Integer)
        ' Forwards with no userState.
        Me.FindDispositivoXidAsync(ticket, proyectoID, DispositivoID, Nothing)
    End Sub
    
    '''<remarks/>
    Public Overloads Sub FindDispositivoXidAsync(ByVal ticket As IDTicket, ByVal proyectoID As Integer, ByVal DispositivoID As Integer, ByVal userState As Object)
        ' Lazy creation of the FindDispositivoXid completion delegate.
        If (Me.FindDispositivoXidOperationCompleted Is Nothing) Then
            Me.FindDispositivoXidOperationCompleted = AddressOf Me.OnFindDispositivoXidOperationCompleted
        End If
        Me.InvokeAsync("FindDispositivoXid", New Object() {ticket, proyectoID, DispositivoID}, Me.FindDispositivoXidOperationCompleted, userState)
    End Sub
    
    Private Sub OnFindDispositivoXidOperationCompleted(ByVal arg As Object)
        ' Wraps the outcome in FindDispositivoXidCompletedEventArgs for subscribers.
        If (Not (Me.FindDispositivoXidCompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            RaiseEvent FindDispositivoXidCompleted(Me, New FindDispositivoXidCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    '''<remarks/>
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/SaveArchivosGenerados", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
    Public Function SaveArchivosGenerados(ByVal ticket As IDTicket, ByVal proyectoID As Integer, ByVal ArchivosGenerado As CArchivosGenerados) As Boolean
        ' The CArchivosGenerados argument is XML-serialized, so only its members that
        ' XmlSerializer can write reach the service. Any other state on the object is not sent.
        Dim results() As Object = Me.Invoke("SaveArchivosGenerados", New Object() {ticket, proyectoID, ArchivosGenerado})
        ' A True or False comes back from the service, and an absent value becomes False.
        Return CType(results(0),Boolean)
    End Function
    
    '''<remarks/>
    Public Function BeginSaveArchivosGenerados(ByVal ticket As IDTicket, ByVal proyectoID As Integer, ByVal ArchivosGenerado As CArchivosGenerados, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
        ' Begin half of SaveArchivosGenerados. Its argument array matches the blocking form.
        Return Me.BeginInvoke("SaveArchivosGenerados", New Object() {ticket, proyectoID, ArchivosGenerado}, callback, asyncState)
    End Function
    
    '''<remarks/>
    Public Function EndSaveArchivosGenerados(ByVal asyncResult As System.IAsyncResult) As Boolean
        Dim results() As Object = Me.EndInvoke(asyncResult)
        ' EndInvoke rethrows any fault raised while saving, so the Boolean is only returned when
        ' the call itself succeeded.
        Return CType(results(0),Boolean)
    End Function
    
    '''<remarks/>
    Public Overloads Sub SaveArchivosGeneradosAsync(ByVal ticket As IDTicket, ByVal proyectoID As Integer, ByVal ArchivosGenerado As CArchivosGenerados)
        ' Forwards with no userState.
        Me.SaveArchivosGeneradosAsync(ticket, proyectoID, ArchivosGenerado, Nothing)
    End Sub
    
    '''<remarks/>
    Public Overloads Sub SaveArchivosGeneradosAsync(ByVal ticket As IDTicket, ByVal proyectoID As Integer, ByVal ArchivosGenerado As CArchivosGenerados, ByVal userState As Object)
        ' Lazy creation of the SaveArchivosGenerados completion delegate.
        If (Me.SaveArchivosGeneradosOperationCompleted Is Nothing) Then
            Me.SaveArchivosGeneradosOperationCompleted = AddressOf Me.OnSaveArchivosGeneradosOperationCompleted
        End If
        Me.InvokeAsync("SaveArchivosGenerados", New Object() {ticket, proyectoID, ArchivosGenerado}, Me.SaveArchivosGeneradosOperationCompleted, userState)
    End Sub
    
    Private Sub OnSaveArchivosGeneradosOperationCompleted(ByVal arg As Object)
        ' Raises SaveArchivosGeneradosCompleted only when it has handlers, so otherwise the
        ' saved-or-not outcome goes unseen.
        If (Not (Me.SaveArchivosGeneradosCompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            RaiseEvent SaveArchivosGeneradosCompleted(Me, New SaveArchivosGeneradosCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    '''<remarks/>
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/SaveArchivosGeneradosRemesas", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
    Public Function SaveArchivosGeneradosRemesas(ByVal ticket As IDTicket, ByVal proyectoID As Integer, ByVal ArchivosGenerado As CArchivosGenerados) As Boolean
        ' Takes the same arguments as SaveArchivosGenerados but targets the Remesas operation.
        ' Choosing between the two methods decides which server operation receives the object.
        Dim results() As Object = Me.Invoke("SaveArchivosGeneradosRemesas", New Object() {ticket, proyectoID, ArchivosGenerado})
        Return CType(results(0),Boolean)
    End Function
    
    '''<remarks/>
    Public Function BeginSaveArchivosGeneradosRemesas(ByVal ticket As IDTicket, ByVal proyectoID As Integer, ByVal ArchivosGenerado As CArchivosGenerados, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
        ' Begin half of the Remesas save. Pair its result with EndSaveArchivosGeneradosRemesas.
        Return Me.BeginInvoke("SaveArchivosGeneradosRemesas", New Object() {ticket, proyectoID, ArchivosGenerado}, callback, asyncState)
    End Function
    
    '''<remarks/>
    Public Function EndSaveArchivosGeneradosRemesas(ByVal asyncResult As System.IAsyncResult) As Boolean
        Dim results() As Object = Me.EndInvoke(asyncResult)
        ' An absent value converts to False here too.
        Return CType(results(0),Boolean)
    End Function
    
    '''<remarks/>
    Public Overloads Sub SaveArchivosGeneradosRemesasAsync(ByVal ticket As IDTicket, ByVal proyectoID As Integer, ByVal ArchivosGenerado As CArchivosGenerados)
        ' Forwards with no userState.
        Me.SaveArchivosGeneradosRemesasAsync(ticket, proyectoID, ArchivosGenerado, Nothing)
    End Sub
    
    '''<remarks/>
    Public Overloads Sub SaveArchivosGeneradosRemesasAsync(ByVal ticket As IDTicket, ByVal proyectoID As Integer, ByVal ArchivosGenerado As CArchivosGenerados, ByVal userState As Object)
        ' This delegate field is separate from the SaveArchivosGenerados one, so each operation
        ' raises its own event.
        If (Me.SaveArchivosGeneradosRemesasOperationCompleted Is Nothing) Then
            Me.SaveArchivosGeneradosRemesasOperationCompleted = AddressOf Me.OnSaveArchivosGeneradosRemesasOperationCompleted
        End If
        Me.InvokeAsync("SaveArchivosGeneradosRemesas", New Object() {ticket, proyectoID, ArchivosGenerado}, Me.SaveArchivosGeneradosRemesasOperationCompleted, userState)
    End Sub
    
    Private Sub OnSaveArchivosGeneradosRemesasOperationCompleted(ByVal arg As Object)
        ' Wraps the outcome in SaveArchivosGeneradosRemesasCompletedEventArgs for subscribers.
        If (Not (Me.SaveArchivosGeneradosRemesasCompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            RaiseEvent SaveArchivosGeneradosRemesasCompleted(Me, New SaveArchivosGeneradosRemesasCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    '''<remarks/>
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/GetLoteType", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
    Public Function GetLoteType(ByVal ticket As IDTicket, ByVal proyectoID As Integer) As System.Data.DataSet
        ' Needs only the ticket and project, so the array has two elements.
        Dim results() As Object = Me.Invoke("GetLoteType", New Object() {ticket, proyectoID})
        Return CType(results(0),System.Data.DataSet)
    End Function
    
    '''<remarks/>
    Public Function BeginGetLoteType(ByVal ticket As IDTicket, ByVal proyectoID As Integer, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
        ' Begin half of GetLoteType.
        Return Me.BeginInvoke("GetLoteType", New Object() {ticket, proyectoID}, callback, asyncState)
    End Function
    
    '''<remarks/>
    Public Function EndGetLoteType(ByVal asyncResult As System.IAsyncResult) As System.Data.DataSet
        Dim results() As Object = Me.EndInvoke(asyncResult)
        ' Returns the DataSet from the asynchronous call, or Nothing if the response carried none.
        Return CType(results(0),System.Data.DataSet)
    End Function
    
    '''<remarks/>
    Public Overloads Sub GetLoteTypeAsync(ByVal ticket As IDTicket, ByVal proyectoID As Integer)
        ' Forwards with no userState.
        Me.GetLoteTypeAsync(ticket, proyectoID, Nothing)
    End Sub
    
    '''<remarks/>
    Public Overloads Sub GetLoteTypeAsync(ByVal ticket As IDTicket, ByVal proyectoID As Integer, ByVal userState As Object)
        ' Lazy creation of the GetLoteType completion delegate.
        If (Me.GetLoteTypeOperationCompleted Is Nothing) Then
            Me.GetLoteTypeOperationCompleted = AddressOf Me.OnGetLoteTypeOperationCompleted
        End If
        Me.InvokeAsync("GetLoteType", New Object() {ticket, proyectoID}, Me.GetLoteTypeOperationCompleted, userState)
    End Sub
    
    Private Sub OnGetLoteTypeOperationCompleted(ByVal arg As Object)
        ' The typed event is raised only when there are subscribers.
        If (Not (Me.GetLoteTypeCompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            RaiseEvent GetLoteTypeCompleted(Me, New GetLoteTypeCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    '''<remarks/>
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/CatID no vacio", RequestElementName:="CatID no vacio", RequestNamespace:="http://tempuri.org/", ResponseElementName:="CatID no vacioResponse", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
    Public Function GetCatalogoTarea(ByVal ticket As IDTicket, ByVal proyectoID As Integer, ByVal tipoCatalogo As Integer, ByVal catID As Integer) As <System.Xml.Serialization.XmlElementAttribute("CatID no vacioResult")> System.Data.DataSet
        ' The string passed to Invoke must be this proxy method's name, GetCatalogoTarea, because
        ' the base class finds the metadata by method name. The SOAP action and the request,
        ' response and result element names on the wire come from the attribute and the
        ' return-value XmlElement setting above, not from this string.
        Dim results() As Object = Me.Invoke("GetCatalogoTarea", New Object() {ticket, proyectoID, tipoCatalogo, catID})
        Return CType(results(0),System.Data.DataSet)
    End Function
    
    '''<remarks/>
    Public Function BeginGetCatalogoTarea(ByVal ticket As IDTicket, ByVal proyectoID As Integer, ByVal tipoCatalogo As Integer, ByVal catID As Integer, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
        ' Begin half of GetCatalogoTarea. Its four arguments keep the order ticket, proyectoID,
        ' tipoCatalogo, catID.
        Return Me.BeginInvoke("GetCatalogoTarea", New Object() {ticket, proyectoID, tipoCatalogo, catID}, callback, asyncState)
    End Function
    
    '''<remarks/>
    Public Function EndGetCatalogoTarea(ByVal asyncResult As System.IAsyncResult) As System.Data.DataSet
        Dim results() As Object = Me.EndInvoke(asyncResult)
        ' The response is read using the result element name declared on GetCatalogoTarea, then
        ' cast to DataSet, which gives Nothing if no DataSet came back.
        Return CType(results(0),System.Data.DataSet)
    End Function
    
    '''<remarks/>
    Public Overloads Sub GetCatalogoTareaAsync(ByVal ticket As IDTicket, ByVal proyectoID As Integer, ByVal tipoCatalogo As Integer, ByVal catID As Integer)
        ' Forwards with no userState.
        Me.GetCatalogoTareaAsync(ticket, proyectoID, tipoCatalogo, catID, Nothing)
    End Sub
    
    '''<remarks/>
    Public Overloads Sub GetCatalogoTareaAsync(ByVal ticket As IDTicket, ByVal proyectoID As Integer, ByVal tipoCatalogo As Integer, ByVal catID As Integer, ByVal userState As Object)
        ' Lazy creation of the GetCatalogoTarea completion delegate, as for every other operation.
        If (Me.GetCatalogoTareaOperationCompleted Is Nothing) Then
            Me.GetCatalogoTareaOperationCompleted = AddressOf Me.OnGetCatalogoTareaOperationCompleted
        End If
        ' The operation name here must also stay GetCatalogoTarea, so that the asynchronous
        ' request uses the same wire names as the blocking call.
        Me.InvokeAsync("GetCatalogoTarea", New Object() {ticket, proyectoID, tipoCatalogo, catID}, Me.GetCatalogoTareaOperationCompleted, userState)
    End Sub
    
    Private Sub OnGetCatalogoTareaOperationCompleted(ByVal arg As Object)
        ' Raises GetCatalogoTareaCompleted only when it has handlers. Otherwise the result and any
        ' error are discarded.
        If (Not (Me.GetCatalogoTareaCompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            RaiseEvent GetCatalogoTareaCompleted(Me, New GetCatalogoTareaCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
End Class
