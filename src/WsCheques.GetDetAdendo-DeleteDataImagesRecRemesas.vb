' Client-side SOAP proxy calls for a cheque-processing web service, built on the
' SoapHttpClientProtocol base class. Each remote operation can be reached in up to three ways: a
' blocking call, a Begin/End pair built on IAsyncResult, and an event-based Async call whose
' outcome arrives through a Completed event. Every path packs the arguments into an object array
' in declaration order and sends it under the operation's method name. The reply comes back as a
' results array: element 0 is the return value, and any later elements are the ByRef outputs. On
' the Async path, each operation lazily creates one completion delegate and keeps it in its own
' field, and a private handler turns the base class's completion into the operation's public
' event.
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
    ''' Starts an event-based call that returns at once. The DataSet or fault arrives later through
    ''' GetArcTransmitidoCompleted, so callers must subscribe before calling. userState comes back
    ''' unchanged in the event args, and it is the key CancelAsync(userState) uses when several
    ''' calls overlap.
    ''' </summary>
    Public Overloads Sub GetArcTransmitidoAsync(ByVal ticket As IDTicket, ByVal proyectoID As Integer, ByVal lngRecID As Long, ByVal userState As Object)
        ' The delegate is built on the first Async call only; later calls of this operation reuse
        ' the same instance instead of creating a new one each time.
        If (Me.GetArcTransmitidoOperationCompleted Is Nothing) Then
            Me.GetArcTransmitidoOperationCompleted = AddressOf Me.OnGetArcTransmitidoOperationCompleted
        End If
        ' "GetArcTransmitido" must match a SOAP-attributed method on this proxy, because the base
        ' class finds the message format by that name. The array order (ticket, proyectoID,
        ' lngRecID) must match that method's parameter order.
        Me.InvokeAsync("GetArcTransmitido", New Object() {ticket, proyectoID, lngRecID}, Me.GetArcTransmitidoOperationCompleted, userState)
    End Sub
    
    ''' <summary>
    ''' The base class invokes this through the synchronization context captured when InvokeAsync
    ''' was called, so a Windows Forms caller receives it on its UI thread.
    ''' </summary>
    Private Sub OnGetArcTransmitidoOperationCompleted(ByVal arg As Object)
        ' With no subscriber the handler returns silently, so a server fault or a cancellation on
        ' this path goes unreported.
        If (Not (Me.GetArcTransmitidoCompletedEvent) Is Nothing) Then
            ' arg is the InvokeCompletedEventArgs the base class hands to SendOrPostCallback
            ' delegates, and the unchecked CType relies on that.
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            ' Results, Error, Cancelled and UserState are copied as they stand into the
            ' operation-specific args; the return value is still element 0 of Results.
            RaiseEvent GetArcTransmitidoCompleted(Me, New GetArcTransmitidoCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    ''' <summary>
    ''' The attribute fixes the wire format: the SOAPAction header, the request and response
    ''' namespaces, literal use and wrapped style. With wrapped style, the parameters travel as
    ''' child elements named after the VB parameter names inside a GetDetAdendo element, so renaming
    ''' ticket, proyectoID or lngRecID changes the request the service receives.
    ''' </summary>
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/GetDetAdendo", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
    Public Function GetDetAdendo(ByVal ticket As IDTicket, ByVal proyectoID As Integer, ByVal lngRecID As Long) As System.Data.DataSet
        ' Blocks the calling thread until the response arrives or the base class Timeout elapses.
        ' A SOAP fault or transport error is thrown here as an exception.
        Dim results() As Object = Me.Invoke("GetDetAdendo", New Object() {ticket, proyectoID, lngRecID})
        ' Element 0 carries the return value. If the service answers with no DataSet, the caller
        ' gets Nothing rather than an empty DataSet.
        Return CType(results(0),System.Data.DataSet)
    End Function
    
    ''' <summary>
    ''' Sends the same request without blocking. callback fires when the response is in, not on the
    ''' caller's thread, and asyncState is exposed as the returned IAsyncResult's AsyncState.
    ''' </summary>
    Public Function BeginGetDetAdendo(ByVal ticket As IDTicket, ByVal proyectoID As Integer, ByVal lngRecID As Long, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
        ' The operation name and argument order must stay identical to GetDetAdendo, since
        ' BeginInvoke reads the same attribute metadata by name.
        Return Me.BeginInvoke("GetDetAdendo", New Object() {ticket, proyectoID, lngRecID}, callback, asyncState)
    End Function
    
    ''' <summary>
    ''' Takes the IAsyncResult returned by BeginGetDetAdendo and blocks if the call has not
    ''' finished. Any fault from the request is thrown here, not in the Begin call.
    ''' </summary>
    Public Function EndGetDetAdendo(ByVal asyncResult As System.IAsyncResult) As System.Data.DataSet
        Dim results() As Object = Me.EndInvoke(asyncResult)
        Return CType(results(0),System.Data.DataSet)
    End Function
    
    ''' <summary>
    ''' Passes Nothing as userState, so completions of overlapping calls made through this overload
    ''' cannot be told apart by UserState in the event.
    ''' </summary>
    Public Overloads Sub GetDetAdendoAsync(ByVal ticket As IDTicket, ByVal proyectoID As Integer, ByVal lngRecID As Long)
        Me.GetDetAdendoAsync(ticket, proyectoID, lngRecID, Nothing)
    End Sub
    
    ''' <summary>
    ''' The result comes through GetDetAdendoCompleted; nothing is returned to the caller of this
    ''' method.
    ''' </summary>
    Public Overloads Sub GetDetAdendoAsync(ByVal ticket As IDTicket, ByVal proyectoID As Integer, ByVal lngRecID As Long, ByVal userState As Object)
        ' This operation keeps its own delegate field, so its completions raise
        ' GetDetAdendoCompleted and never another operation's event.
        If (Me.GetDetAdendoOperationCompleted Is Nothing) Then
            Me.GetDetAdendoOperationCompleted = AddressOf Me.OnGetDetAdendoOperationCompleted
        End If
        ' InvokeAsync returns immediately; the request runs in the background and later reaches
        ' OnGetDetAdendoOperationCompleted.
        Me.InvokeAsync("GetDetAdendo", New Object() {ticket, proyectoID, lngRecID}, Me.GetDetAdendoOperationCompleted, userState)
    End Sub
    
    Private Sub OnGetDetAdendoOperationCompleted(ByVal arg As Object)
        ' A completion with no handler attached is discarded, errors included.
        If (Not (Me.GetDetAdendoCompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            ' The args keep the whole Results array; the DataSet sits at index 0.
            RaiseEvent GetDetAdendoCompleted(Me, New GetDetAdendoCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    ''' <summary>
    ''' GetAcuseRecibo has the same three inputs and DataSet result as GetDetAdendo; only the
    ''' operation name and SOAPAction differ. The name string in every Invoke, BeginInvoke and
    ''' InvokeAsync call below must stay in step with this method's name.
    ''' </summary>
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/GetAcuseRecibo", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
    Public Function GetAcuseRecibo(ByVal ticket As IDTicket, ByVal proyectoID As Integer, ByVal lngRecID As Long) As System.Data.DataSet
        ' Synchronous request: the calling thread waits for the reply, and faults surface as
        ' exceptions.
        Dim results() As Object = Me.Invoke("GetAcuseRecibo", New Object() {ticket, proyectoID, lngRecID})
        ' The return value is element 0 of the results array.
        Return CType(results(0),System.Data.DataSet)
    End Function
    
    ''' <summary>
    ''' Non-blocking start; it must be paired with EndGetAcuseRecibo to obtain the DataSet or the
    ''' exception.
    ''' </summary>
    Public Function BeginGetAcuseRecibo(ByVal ticket As IDTicket, ByVal proyectoID As Integer, ByVal lngRecID As Long, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
        Return Me.BeginInvoke("GetAcuseRecibo", New Object() {ticket, proyectoID, lngRecID}, callback, asyncState)
    End Function
    
    ''' <summary>
    ''' Blocks until the call started by BeginGetAcuseRecibo finishes, then rethrows any fault it
    ''' hit.
    ''' </summary>
    Public Function EndGetAcuseRecibo(ByVal asyncResult As System.IAsyncResult) As System.Data.DataSet
        Dim results() As Object = Me.EndInvoke(asyncResult)
        Return CType(results(0),System.Data.DataSet)
    End Function
    
    ''' <summary>
    ''' Shorthand overload that passes Nothing as userState.
    ''' </summary>
    Public Overloads Sub GetAcuseReciboAsync(ByVal ticket As IDTicket, ByVal proyectoID As Integer, ByVal lngRecID As Long)
        Me.GetAcuseReciboAsync(ticket, proyectoID, lngRecID, Nothing)
    End Sub
    
    Public Overloads Sub GetAcuseReciboAsync(ByVal ticket As IDTicket, ByVal proyectoID As Integer, ByVal lngRecID As Long, ByVal userState As Object)
        ' Lazy one-time creation of the completion delegate for this operation.
        If (Me.GetAcuseReciboOperationCompleted Is Nothing) Then
            Me.GetAcuseReciboOperationCompleted = AddressOf Me.OnGetAcuseReciboOperationCompleted
        End If
        ' Same positional argument order as the blocking GetAcuseRecibo.
        Me.InvokeAsync("GetAcuseRecibo", New Object() {ticket, proyectoID, lngRecID}, Me.GetAcuseReciboOperationCompleted, userState)
    End Sub
    
    Private Sub OnGetAcuseReciboOperationCompleted(ByVal arg As Object)
        ' Raises GetAcuseReciboCompleted only when at least one handler is attached.
        If (Not (Me.GetAcuseReciboCompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            RaiseEvent GetAcuseReciboCompleted(Me, New GetAcuseReciboCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    ''' <summary>
    ''' GetAcuseRemesas follows the same pattern: ticket, project id and record id in, DataSet out,
    ''' wrapped literal SOAP under the namespace in the attribute.
    ''' </summary>
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/GetAcuseRemesas", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
    Public Function GetAcuseRemesas(ByVal ticket As IDTicket, ByVal proyectoID As Integer, ByVal lngRecID As Long) As System.Data.DataSet
        ' Waits for the response, and a server-side failure is thrown to the caller.
        Dim results() As Object = Me.Invoke("GetAcuseRemesas", New Object() {ticket, proyectoID, lngRecID})
        ' A reply with no DataSet yields Nothing here.
        Return CType(results(0),System.Data.DataSet)
    End Function
    
    ''' <summary>
    ''' Begin form; callback and asyncState are forwarded to the base class untouched.
    ''' </summary>
    Public Function BeginGetAcuseRemesas(ByVal ticket As IDTicket, ByVal proyectoID As Integer, ByVal lngRecID As Long, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
        Return Me.BeginInvoke("GetAcuseRemesas", New Object() {ticket, proyectoID, lngRecID}, callback, asyncState)
    End Function
    
    ''' <summary>
    ''' Pair of BeginGetAcuseRemesas; it blocks until completion and rethrows faults.
    ''' </summary>
    Public Function EndGetAcuseRemesas(ByVal asyncResult As System.IAsyncResult) As System.Data.DataSet
        Dim results() As Object = Me.EndInvoke(asyncResult)
        Return CType(results(0),System.Data.DataSet)
    End Function
    
    ''' <summary>
    ''' No userState is given, so UserState in the completed event is Nothing.
    ''' </summary>
    Public Overloads Sub GetAcuseRemesasAsync(ByVal ticket As IDTicket, ByVal proyectoID As Integer, ByVal lngRecID As Long)
        Me.GetAcuseRemesasAsync(ticket, proyectoID, lngRecID, Nothing)
    End Sub
    
    Public Overloads Sub GetAcuseRemesasAsync(ByVal ticket As IDTicket, ByVal proyectoID As Integer, ByVal lngRecID As Long, ByVal userState As Object)
        ' The delegate is built once and reused for later GetAcuseRemesasAsync calls.
        If (Me.GetAcuseRemesasOperationCompleted Is Nothing) Then
            Me.GetAcuseRemesasOperationCompleted = AddressOf Me.OnGetAcuseRemesasOperationCompleted
        End If
        Me.InvokeAsync("GetAcuseRemesas", New Object() {ticket, proyectoID, lngRecID}, Me.GetAcuseRemesasOperationCompleted, userState)
    End Sub
    
    Private Sub OnGetAcuseRemesasOperationCompleted(ByVal arg As Object)
        ' Completions with no subscriber are dropped.
        If (Not (Me.GetAcuseRemesasCompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            RaiseEvent GetAcuseRemesasCompleted(Me, New GetAcuseRemesasCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    ''' <summary>
    ''' GetCashLetter uses the three-input pattern; the attribute's SOAPAction must keep matching
    ''' the service's operation or the server will not route the request.
    ''' </summary>
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/GetCashLetter", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
    Public Function GetCashLetter(ByVal ticket As IDTicket, ByVal proyectoID As Integer, ByVal lngRecID As Long) As System.Data.DataSet
        ' Blocking call; on a fault nothing is returned and the exception propagates.
        Dim results() As Object = Me.Invoke("GetCashLetter", New Object() {ticket, proyectoID, lngRecID})
        Return CType(results(0),System.Data.DataSet)
    End Function
    
    ''' <summary>
    ''' Starts GetCashLetter asynchronously; EndGetCashLetter must be called with the returned
    ''' IAsyncResult.
    ''' </summary>
    Public Function BeginGetCashLetter(ByVal ticket As IDTicket, ByVal proyectoID As Integer, ByVal lngRecID As Long, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
        Return Me.BeginInvoke("GetCashLetter", New Object() {ticket, proyectoID, lngRecID}, callback, asyncState)
    End Function
    
    ''' <summary>
    ''' Collects the DataSet from element 0 once the Begin call finishes.
    ''' </summary>
    Public Function EndGetCashLetter(ByVal asyncResult As System.IAsyncResult) As System.Data.DataSet
        Dim results() As Object = Me.EndInvoke(asyncResult)
        Return CType(results(0),System.Data.DataSet)
    End Function
    
    Public Overloads Sub GetCashLetterAsync(ByVal ticket As IDTicket, ByVal proyectoID As Integer, ByVal lngRecID As Long)
        Me.GetCashLetterAsync(ticket, proyectoID, lngRecID, Nothing)
    End Sub
    
    ''' <summary>
    ''' The outcome is delivered only through GetCashLetterCompleted.
    ''' </summary>
    Public Overloads Sub GetCashLetterAsync(ByVal ticket As IDTicket, ByVal proyectoID As Integer, ByVal lngRecID As Long, ByVal userState As Object)
        If (Me.GetCashLetterOperationCompleted Is Nothing) Then
            Me.GetCashLetterOperationCompleted = AddressOf Me.OnGetCashLetterOperationCompleted
        End If
        Me.InvokeAsync("GetCashLetter", New Object() {ticket, proyectoID, lngRecID}, Me.GetCashLetterOperationCompleted, userState)
    End Sub
    
    Private Sub OnGetCashLetterOperationCompleted(ByVal arg As Object)
        ' When no handler is attached, the completed result is ignored.
        If (Not (Me.GetCashLetterCompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            RaiseEvent GetCashLetterCompleted(Me, New GetCashLetterCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    ''' <summary>
    ''' GetRechazosRemesas takes the same ticket, project id and record id, and returns a DataSet.
    ''' </summary>
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/GetRechazosRemesas", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
    Public Function GetRechazosRemesas(ByVal ticket As IDTicket, ByVal proyectoID As Integer, ByVal lngRecID As Long) As System.Data.DataSet
        ' Invoke serializes the three arguments positionally under their parameter names and waits
        ' for the reply.
        Dim results() As Object = Me.Invoke("GetRechazosRemesas", New Object() {ticket, proyectoID, lngRecID})
        Return CType(results(0),System.Data.DataSet)
    End Function
    
    ''' <summary>
    ''' Asynchronous start; the result is claimed through EndGetRechazosRemesas.
    ''' </summary>
    Public Function BeginGetRechazosRemesas(ByVal ticket As IDTicket, ByVal proyectoID As Integer, ByVal lngRecID As Long, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
        Return Me.BeginInvoke("GetRechazosRemesas", New Object() {ticket, proyectoID, lngRecID}, callback, asyncState)
    End Function
    
    ''' <summary>
    ''' Element 0 of the completed call's results is the DataSet; faults are rethrown here.
    ''' </summary>
    Public Function EndGetRechazosRemesas(ByVal asyncResult As System.IAsyncResult) As System.Data.DataSet
        Dim results() As Object = Me.EndInvoke(asyncResult)
        Return CType(results(0),System.Data.DataSet)
    End Function
    
    Public Overloads Sub GetRechazosRemesasAsync(ByVal ticket As IDTicket, ByVal proyectoID As Integer, ByVal lngRecID As Long)
        Me.GetRechazosRemesasAsync(ticket, proyectoID, lngRecID, Nothing)
    End Sub
    
    ''' <summary>
    ''' The delegate field for this operation is filled on first use.
    ''' </summary>
    Public Overloads Sub GetRechazosRemesasAsync(ByVal ticket As IDTicket, ByVal proyectoID As Integer, ByVal lngRecID As Long, ByVal userState As Object)
        If (Me.GetRechazosRemesasOperationCompleted Is Nothing) Then
            Me.GetRechazosRemesasOperationCompleted = AddressOf Me.OnGetRechazosRemesasOperationCompleted
        End If
        ' Arguments travel in the same order as the blocking overload.
        Me.InvokeAsync("GetRechazosRemesas", New Object() {ticket, proyectoID, lngRecID}, Me.GetRechazosRemesasOperationCompleted, userState)
    End Sub
    
    Private Sub OnGetRechazosRemesasOperationCompleted(ByVal arg As Object)
        ' Raises GetRechazosRemesasCompleted only when there are subscribers.
        If (Not (Me.GetRechazosRemesasCompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            RaiseEvent GetRechazosRemesasCompleted(Me, New GetRechazosRemesasCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    ''' <summary>
    ''' GetItemDet is one more three-input, DataSet-returning operation with wrapped literal SOAP.
    ''' </summary>
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/GetItemDet", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
    Public Function GetItemDet(ByVal ticket As IDTicket, ByVal proyectoID As Integer, ByVal lngRecID As Long) As System.Data.DataSet
        ' Synchronous request bound to the method named GetItemDet.
        Dim results() As Object = Me.Invoke("GetItemDet", New Object() {ticket, proyectoID, lngRecID})
        Return CType(results(0),System.Data.DataSet)
    End Function
    
    ''' <summary>
    ''' Non-blocking form; results are read in EndGetItemDet.
    ''' </summary>
    Public Function BeginGetItemDet(ByVal ticket As IDTicket, ByVal proyectoID As Integer, ByVal lngRecID As Long, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
        Return Me.BeginInvoke("GetItemDet", New Object() {ticket, proyectoID, lngRecID}, callback, asyncState)
    End Function
    
    ''' <summary>
    ''' Blocks until done and returns element 0 as a DataSet.
    ''' </summary>
    Public Function EndGetItemDet(ByVal asyncResult As System.IAsyncResult) As System.Data.DataSet
        Dim results() As Object = Me.EndInvoke(asyncResult)
        Return CType(results(0),System.Data.DataSet)
    End Function
    
    Public Overloads Sub GetItemDetAsync(ByVal ticket As IDTicket, ByVal proyectoID As Integer, ByVal lngRecID As Long)
        Me.GetItemDetAsync(ticket, proyectoID, lngRecID, Nothing)
    End Sub
    
    ''' <summary>
    ''' Event-based form; the outcome arrives via GetItemDetCompleted carrying userState.
    ''' </summary>
    Public Overloads Sub GetItemDetAsync(ByVal ticket As IDTicket, ByVal proyectoID As Integer, ByVal lngRecID As Long, ByVal userState As Object)
        If (Me.GetItemDetOperationCompleted Is Nothing) Then
            Me.GetItemDetOperationCompleted = AddressOf Me.OnGetItemDetOperationCompleted
        End If
        Me.InvokeAsync("GetItemDet", New Object() {ticket, proyectoID, lngRecID}, Me.GetItemDetOperationCompleted, userState)
    End Sub
    
    Private Sub OnGetItemDetOperationCompleted(ByVal arg As Object)
        ' Unsubscribed completions are discarded.
        If (Not (Me.GetItemDetCompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            RaiseEvent GetItemDetCompleted(Me, New GetItemDetCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    ''' <summary>
    ''' Five inputs instead of three: a String NomArc and two Integer ids, CashId and BundleId,
    ''' follow ticket and proyectoID. Under wrapped style these names become the request's element
    ''' names.
    ''' </summary>
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/GetCashRechazado", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
    Public Function GetCashRechazado(ByVal ticket As IDTicket, ByVal proyectoID As Integer, ByVal NomArc As String, ByVal CashId As Integer, ByVal BundleId As Integer) As System.Data.DataSet
        ' The array order must match the parameter list exactly, because Invoke pairs values with
        ' parameters by position.
        Dim results() As Object = Me.Invoke("GetCashRechazado", New Object() {ticket, proyectoID, NomArc, CashId, BundleId})
        Return CType(results(0),System.Data.DataSet)
    End Function
    
    ''' <summary>
    ''' Begin form with the same five inputs, followed by callback and asyncState.
    ''' </summary>
    Public Function BeginGetCashRechazado(ByVal ticket As IDTicket, ByVal proyectoID As Integer, ByVal NomArc As String, ByVal CashId As Integer, ByVal BundleId As Integer, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
        Return Me.BeginInvoke("GetCashRechazado", New Object() {ticket, proyectoID, NomArc, CashId, BundleId}, callback, asyncState)
    End Function
    
    ''' <summary>
    ''' Returns the DataSet from element 0, or throws the fault the call produced.
    ''' </summary>
    Public Function EndGetCashRechazado(ByVal asyncResult As System.IAsyncResult) As System.Data.DataSet
        Dim results() As Object = Me.EndInvoke(asyncResult)
        Return CType(results(0),System.Data.DataSet)
    End Function
    
    ''' <summary>
    ''' Forwards to the userState overload with Nothing.
    ''' </summary>
    Public Overloads Sub GetCashRechazadoAsync(ByVal ticket As IDTicket, ByVal proyectoID As Integer, ByVal NomArc As String, ByVal CashId As Integer, ByVal BundleId As Integer)
        Me.GetCashRechazadoAsync(ticket, proyectoID, NomArc, CashId, BundleId, Nothing)
    End Sub
    
    ''' <summary>
    ''' The completion delegate is created once, then the five-argument request is queued.
    ''' </summary>
    Public Overloads Sub GetCashRechazadoAsync(ByVal ticket As IDTicket, ByVal proyectoID As Integer, ByVal NomArc As String, ByVal CashId As Integer, ByVal BundleId As Integer, ByVal userState As Object)
        If (Me.GetCashRechazadoOperationCompleted Is Nothing) Then
            Me.GetCashRechazadoOperationCompleted = AddressOf Me.OnGetCashRechazadoOperationCompleted
        End If
        Me.InvokeAsync("GetCashRechazado", New Object() {ticket, proyectoID, NomArc, CashId, BundleId}, Me.GetCashRechazadoOperationCompleted, userState)
    End Sub
    
    Private Sub OnGetCashRechazadoOperationCompleted(ByVal arg As Object)
        ' No handler means the result is dropped.
        If (Not (Me.GetCashRechazadoCompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            RaiseEvent GetCashRechazadoCompleted(Me, New GetCashRechazadoCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    ''' <summary>
    ''' Returns a Boolean instead of a DataSet. Six inputs are sent; strFecha is a Date and is
    ''' serialized as an XML date-time value.
    ''' </summary>
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/ExisteDMRemesas", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
    Public Function ExisteDMRemesas(ByVal ticket As IDTicket, ByVal proyectoID As Integer, ByVal intPlazaSucursal As Integer, ByVal strFecha As Date, ByVal intTipoLoteID As Integer, ByVal intStatusDM As Integer) As Boolean
        ' The six values are packed in declaration order, which the positional mapping in Invoke
        ' requires.
        Dim results() As Object = Me.Invoke("ExisteDMRemesas", New Object() {ticket, proyectoID, intPlazaSucursal, strFecha, intTipoLoteID, intStatusDM})
        ' Element 0 converts to Boolean; a missing value would become False under VB conversion of
        ' Nothing.
        Return CType(results(0),Boolean)
    End Function
    
    ''' <summary>
    ''' Begin form taking the same six inputs.
    ''' </summary>
    Public Function BeginExisteDMRemesas(ByVal ticket As IDTicket, ByVal proyectoID As Integer, ByVal intPlazaSucursal As Integer, ByVal strFecha As Date, ByVal intTipoLoteID As Integer, ByVal intStatusDM As Integer, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
        Return Me.BeginInvoke("ExisteDMRemesas", New Object() {ticket, proyectoID, intPlazaSucursal, strFecha, intTipoLoteID, intStatusDM}, callback, asyncState)
    End Function
    
    ''' <summary>
    ''' Blocks until completion and returns the Boolean from element 0.
    ''' </summary>
    Public Function EndExisteDMRemesas(ByVal asyncResult As System.IAsyncResult) As Boolean
        Dim results() As Object = Me.EndInvoke(asyncResult)
        Return CType(results(0),Boolean)
    End Function
    
    ''' <summary>
    ''' Shorthand that passes Nothing as userState.
    ''' </summary>
    Public Overloads Sub ExisteDMRemesasAsync(ByVal ticket As IDTicket, ByVal proyectoID As Integer, ByVal intPlazaSucursal As Integer, ByVal strFecha As Date, ByVal intTipoLoteID As Integer, ByVal intStatusDM As Integer)
        Me.ExisteDMRemesasAsync(ticket, proyectoID, intPlazaSucursal, strFecha, intTipoLoteID, intStatusDM, Nothing)
    End Sub
    
    ''' <summary>
    ''' Event-based form; the Boolean is delivered through ExisteDMRemesasCompleted.
    ''' </summary>
    Public Overloads Sub ExisteDMRemesasAsync(ByVal ticket As IDTicket, ByVal proyectoID As Integer, ByVal intPlazaSucursal As Integer, ByVal strFecha As Date, ByVal intTipoLoteID As Integer, ByVal intStatusDM As Integer, ByVal userState As Object)
        If (Me.ExisteDMRemesasOperationCompleted Is Nothing) Then
            Me.ExisteDMRemesasOperationCompleted = AddressOf Me.OnExisteDMRemesasOperationCompleted
        End If
        Me.InvokeAsync("ExisteDMRemesas", New Object() {ticket, proyectoID, intPlazaSucursal, strFecha, intTipoLoteID, intStatusDM}, Me.ExisteDMRemesasOperationCompleted, userState)
    End Sub
    
    Private Sub OnExisteDMRemesasOperationCompleted(ByVal arg As Object)
        ' Raises the event only when it has subscribers.
        If (Not (Me.ExisteDMRemesasCompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            RaiseEvent ExisteDMRemesasCompleted(Me, New ExisteDMRemesasCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    ''' <summary>
    ''' Besides returning a DataSet, this operation has three in/out counters: Rep, Errores and
    ''' ErroresRechazos. Because they are ByRef, their current values are sent in the request and
    ''' the service's values come back in the response. ArrayCheque and RechazosError are ByVal
    ''' object arrays and are only sent.
    ''' </summary>
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/SaveDataImagesRecRemesas", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
    Public Function SaveDataImagesRecRemesas(ByVal ticket As IDTicket, ByVal proyectoID As Integer, ByVal TipoLoteID As Integer, ByVal StatusDM As Integer, ByVal strFecha As Date, ByVal Documento As CDocumentos, ByVal ArrayCheque() As Object, ByRef Rep As Integer, ByRef Errores As Integer, ByRef ErroresRechazos As Integer, ByVal RechazosError() As Object) As System.Data.DataSet
        ' The ByRef counters go into the array by value; the call cannot write to them directly,
        ' so the reply is copied back below.
        Dim results() As Object = Me.Invoke("SaveDataImagesRecRemesas", New Object() {ticket, proyectoID, TipoLoteID, StatusDM, strFecha, Documento, ArrayCheque, Rep, Errores, ErroresRechazos, RechazosError})
        ' The results array is laid out as return value first, then ByRef outputs in declaration
        ' order: index 0 DataSet, 1 Rep, 2 Errores, 3 ErroresRechazos. For example, if the reply
        ' carries Rep 5, Errores 0 and ErroresRechazos 2, the caller's variables hold 5, 0 and 2
        ' afterwards, whatever was sent.
        Rep = CType(results(1),Integer)
        Errores = CType(results(2),Integer)
        ErroresRechazos = CType(results(3),Integer)
        ' The DataSet is read last, after the counters have been written back.
        Return CType(results(0),System.Data.DataSet)
    End Function
    
    ''' <summary>
    ''' In the Begin form the counters are ByVal inputs only. Their returned values are obtained
    ''' through the ByRef parameters of EndSaveDataImagesRecRemesas.
    ''' </summary>
    Public Function BeginSaveDataImagesRecRemesas(ByVal ticket As IDTicket, ByVal proyectoID As Integer, ByVal TipoLoteID As Integer, ByVal StatusDM As Integer, ByVal strFecha As Date, ByVal Documento As CDocumentos, ByVal ArrayCheque() As Object, ByVal Rep As Integer, ByVal Errores As Integer, ByVal ErroresRechazos As Integer, ByVal RechazosError() As Object, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
        Return Me.BeginInvoke("SaveDataImagesRecRemesas", New Object() {ticket, proyectoID, TipoLoteID, StatusDM, strFecha, Documento, ArrayCheque, Rep, Errores, ErroresRechazos, RechazosError}, callback, asyncState)
    End Function
    
    ''' <summary>
    ''' Reads the same indices 1 to 3 as the blocking version. If the order of ByRef parameters in
    ''' the SOAP method changes, both methods must change with it.
    ''' </summary>
    Public Function EndSaveDataImagesRecRemesas(ByVal asyncResult As System.IAsyncResult, ByRef Rep As Integer, ByRef Errores As Integer, ByRef ErroresRechazos As Integer) As System.Data.DataSet
        Dim results() As Object = Me.EndInvoke(asyncResult)
        Rep = CType(results(1),Integer)
        Errores = CType(results(2),Integer)
        ErroresRechazos = CType(results(3),Integer)
        Return CType(results(0),System.Data.DataSet)
    End Function
    
    ''' <summary>
    ''' The counters passed here are sent as inputs only; no variable of the caller is updated.
    ''' </summary>
    Public Overloads Sub SaveDataImagesRecRemesasAsync(ByVal ticket As IDTicket, ByVal proyectoID As Integer, ByVal TipoLoteID As Integer, ByVal StatusDM As Integer, ByVal strFecha As Date, ByVal Documento As CDocumentos, ByVal ArrayCheque() As Object, ByVal Rep As Integer, ByVal Errores As Integer, ByVal ErroresRechazos As Integer, ByVal RechazosError() As Object)
        Me.SaveDataImagesRecRemesasAsync(ticket, proyectoID, TipoLoteID, StatusDM, strFecha, Documento, ArrayCheque, Rep, Errores, ErroresRechazos, RechazosError, Nothing)
    End Sub
    
    ''' <summary>
    ''' On the event path the returned counters stay in invokeArgs.Results at indices 1 to 3,
    ''' alongside the DataSet at index 0.
    ''' </summary>
    Public Overloads Sub SaveDataImagesRecRemesasAsync(ByVal ticket As IDTicket, ByVal proyectoID As Integer, ByVal TipoLoteID As Integer, ByVal StatusDM As Integer, ByVal strFecha As Date, ByVal Documento As CDocumentos, ByVal ArrayCheque() As Object, ByVal Rep As Integer, ByVal Errores As Integer, ByVal ErroresRechazos As Integer, ByVal RechazosError() As Object, ByVal userState As Object)
        If (Me.SaveDataImagesRecRemesasOperationCompleted Is Nothing) Then
            Me.SaveDataImagesRecRemesasOperationCompleted = AddressOf Me.OnSaveDataImagesRecRemesasOperationCompleted
        End If
        ' Packs all eleven inputs in the blocking method's parameter order.
        Me.InvokeAsync("SaveDataImagesRecRemesas", New Object() {ticket, proyectoID, TipoLoteID, StatusDM, strFecha, Documento, ArrayCheque, Rep, Errores, ErroresRechazos, RechazosError}, Me.SaveDataImagesRecRemesasOperationCompleted, userState)
    End Sub
    
    Private Sub OnSaveDataImagesRecRemesasOperationCompleted(ByVal arg As Object)
        ' Unsubscribed completions lose both the DataSet and the returned counters.
        If (Not (Me.SaveDataImagesRecRemesasCompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            RaiseEvent SaveDataImagesRecRemesasCompleted(Me, New SaveDataImagesRecRemesasCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    ''' <summary>
    ''' Returns a Boolean and has two in/out counters, rep and erroresRec. remesa is a CRemesas
    ''' object that XmlSerializer writes into the request, so its serializable members form part of
    ''' the message.
    ''' </summary>
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/UpdateDataImagesRecRemesas", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
    Public Function UpdateDataImagesRecRemesas(ByVal ticket As IDTicket, ByVal proyectoID As Integer, ByVal TipoLoteID As Integer, ByVal remesa As CRemesas, ByVal strFecha As Date, ByRef rep As Integer, ByRef erroresRec As Integer) As Boolean
        ' Both counters are sent with their current values as part of the request.
        Dim results() As Object = Me.Invoke("UpdateDataImagesRecRemesas", New Object() {ticket, proyectoID, TipoLoteID, remesa, strFecha, rep, erroresRec})
        ' The results layout is index 0 Boolean, 1 rep, 2 erroresRec, following the declaration
        ' order of the ByRef parameters.
        rep = CType(results(1),Integer)
        erroresRec = CType(results(2),Integer)
        ' A missing return value would convert to False.
        Return CType(results(0),Boolean)
    End Function
    
    ''' <summary>
    ''' Begin form; rep and erroresRec go out by value, and the returned values come back through
    ''' the End method.
    ''' </summary>
    Public Function BeginUpdateDataImagesRecRemesas(ByVal ticket As IDTicket, ByVal proyectoID As Integer, ByVal TipoLoteID As Integer, ByVal remesa As CRemesas, ByVal strFecha As Date, ByVal rep As Integer, ByVal erroresRec As Integer, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
        Return Me.BeginInvoke("UpdateDataImagesRecRemesas", New Object() {ticket, proyectoID, TipoLoteID, remesa, strFecha, rep, erroresRec}, callback, asyncState)
    End Function
    
    ''' <summary>
    ''' Copies indices 1 and 2 back into the caller's rep and erroresRec before returning the
    ''' Boolean at index 0.
    ''' </summary>
    Public Function EndUpdateDataImagesRecRemesas(ByVal asyncResult As System.IAsyncResult, ByRef rep As Integer, ByRef erroresRec As Integer) As Boolean
        Dim results() As Object = Me.EndInvoke(asyncResult)
        rep = CType(results(1),Integer)
        erroresRec = CType(results(2),Integer)
        Return CType(results(0),Boolean)
    End Function
    
    ''' <summary>
    ''' The counters here are request inputs only; their returned values appear in the completed
    ''' event's results.
    ''' </summary>
    Public Overloads Sub UpdateDataImagesRecRemesasAsync(ByVal ticket As IDTicket, ByVal proyectoID As Integer, ByVal TipoLoteID As Integer, ByVal remesa As CRemesas, ByVal strFecha As Date, ByVal rep As Integer, ByVal erroresRec As Integer)
        Me.UpdateDataImagesRecRemesasAsync(ticket, proyectoID, TipoLoteID, remesa, strFecha, rep, erroresRec, Nothing)
    End Sub
    
    Public Overloads Sub UpdateDataImagesRecRemesasAsync(ByVal ticket As IDTicket, ByVal proyectoID As Integer, ByVal TipoLoteID As Integer, ByVal remesa As CRemesas, ByVal strFecha As Date, ByVal rep As Integer, ByVal erroresRec As Integer, ByVal userState As Object)
        ' Lazy creation of this operation's completion delegate.
        If (Me.UpdateDataImagesRecRemesasOperationCompleted Is Nothing) Then
            Me.UpdateDataImagesRecRemesasOperationCompleted = AddressOf Me.OnUpdateDataImagesRecRemesasOperationCompleted
        End If
        Me.InvokeAsync("UpdateDataImagesRecRemesas", New Object() {ticket, proyectoID, TipoLoteID, remesa, strFecha, rep, erroresRec}, Me.UpdateDataImagesRecRemesasOperationCompleted, userState)
    End Sub
    
    Private Sub OnUpdateDataImagesRecRemesasOperationCompleted(ByVal arg As Object)
        ' If nothing is subscribed to UpdateDataImagesRecRemesasCompleted, the Boolean and the
        ' counters are discarded.
        If (Not (Me.UpdateDataImagesRecRemesasCompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            RaiseEvent UpdateDataImagesRecRemesasCompleted(Me, New UpdateDataImagesRecRemesasCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    ''' <summary>
    ''' Five Integer-valued inputs after the ticket and a Boolean result. With no ByRef parameters,
    ''' the results array holds only the return value.
    ''' </summary>
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/DeleteDataImagesRecRemesas", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
    Public Function DeleteDataImagesRecRemesas(ByVal ticket As IDTicket, ByVal proyectoID As Integer, ByVal DocumentoID As Integer, ByVal TipoLoteID As Integer, ByVal StatusDM As Integer) As Boolean
        ' Blocks until the service answers; a fault propagates as an exception instead of
        ' returning False.
        Dim results() As Object = Me.Invoke("DeleteDataImagesRecRemesas", New Object() {ticket, proyectoID, DocumentoID, TipoLoteID, StatusDM})
        ' A reply without a value converts to False, so False alone does not distinguish a refusal
        ' from an empty answer.
        Return CType(results(0),Boolean)
    End Function
    
End Class
