' Client-side calls to a SOAP web service. Each remote operation is offered three ways: a blocking
' call through Invoke, a Begin/End pair on the IAsyncResult pattern, and an event-based Async
' overload that reports through a Completed event. Every form packs its arguments into an Object
' array in declared parameter order and reads the remote return value from element 0 of the result
' array. The event-based form keeps one callback delegate per operation in an instance field,
' created on first use, and raises the operation's event only when a handler is attached.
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
    Public Function BeginDeleteDataImagesRecRemesas(ByVal ticket As IDTicket, ByVal proyectoID As Integer, ByVal DocumentoID As Integer, ByVal TipoLoteID As Integer, ByVal StatusDM As Integer, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
        ' BeginInvoke sends the request and returns at once. The callback runs when the call
        ' completes, and asyncState comes back through IAsyncResult.AsyncState. The string must
        ' name a web method of this proxy, because the base class looks up that method's SOAP
        ' attributes by name to serialize these five values. The values must stay in the order of
        ' that method's parameters.
        Return Me.BeginInvoke("DeleteDataImagesRecRemesas", New Object() {ticket, proyectoID, DocumentoID, TipoLoteID, StatusDM}, callback, asyncState)
    End Function
    
    '''<remarks/>
    Public Function EndDeleteDataImagesRecRemesas(ByVal asyncResult As System.IAsyncResult) As Boolean
        ' EndInvoke blocks if the call has not finished yet. Any failure of the call, such as a
        ' SOAP fault or a transport error, is rethrown here rather than from
        ' BeginDeleteDataImagesRecRemesas.
        Dim results() As Object = Me.EndInvoke(asyncResult)
        ' Element 0 holds the web method's return value. If it is Nothing, CType(Nothing, Boolean)
        ' gives False, so a missing value cannot be told apart from a real False.
        Return CType(results(0),Boolean)
    End Function
    
    '''<remarks/>
    Public Overloads Sub DeleteDataImagesRecRemesasAsync(ByVal ticket As IDTicket, ByVal proyectoID As Integer, ByVal DocumentoID As Integer, ByVal TipoLoteID As Integer, ByVal StatusDM As Integer)
        ' Passes Nothing as userState. Every call started through this overload therefore carries
        ' the same state, and the Completed handler cannot tell these calls apart by UserState.
        Me.DeleteDataImagesRecRemesasAsync(ticket, proyectoID, DocumentoID, TipoLoteID, StatusDM, Nothing)
    End Sub
    
    '''<remarks/>
    Public Overloads Sub DeleteDataImagesRecRemesasAsync(ByVal ticket As IDTicket, ByVal proyectoID As Integer, ByVal DocumentoID As Integer, ByVal TipoLoteID As Integer, ByVal StatusDM As Integer, ByVal userState As Object)
        ' The completion delegate is built on the first Async call and stored in the field. Every
        ' later call of this operation on this instance reuses it instead of creating a new one.
        If (Me.DeleteDataImagesRecRemesasOperationCompleted Is Nothing) Then
            Me.DeleteDataImagesRecRemesasOperationCompleted = AddressOf Me.OnDeleteDataImagesRecRemesasOperationCompleted
        End If
        ' InvokeAsync captures the caller's synchronization context. The completion delegate, and
        ' with it the Completed event, runs on that context, for example the UI thread of a form.
        ' userState travels with the call, comes back in the event args, and is the key the base
        ' class's CancelAsync uses to cancel this particular call.
        Me.InvokeAsync("DeleteDataImagesRecRemesas", New Object() {ticket, proyectoID, DocumentoID, TipoLoteID, StatusDM}, Me.DeleteDataImagesRecRemesasOperationCompleted, userState)
    End Sub
    
    ''' <summary>
    ''' Runs once for each finished Async call of this operation. arg is the
    ''' InvokeCompletedEventArgs built by the base class, whether the call succeeded, failed or was
    ''' cancelled.
    ''' </summary>
    Private Sub OnDeleteDataImagesRecRemesasOperationCompleted(ByVal arg As Object)
        ' DeleteDataImagesRecRemesasCompletedEvent is the hidden backing delegate that Visual
        ' Basic creates for the event. When nothing is subscribed it is Nothing, and the outcome,
        ' including any Error, is dropped without notice.
        If (Not (Me.DeleteDataImagesRecRemesasCompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            ' Results, Error, Cancelled and UserState are handed to the typed event args
            ' unchanged. This method inspects none of them, so a failure reaches subscribers only
            ' through the Error property.
            RaiseEvent DeleteDataImagesRecRemesasCompleted(Me, New DeleteDataImagesRecRemesasCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    '''<remarks/>
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/GetDatRecRem", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
    Public Function GetDatRecRem(ByVal ticket As IDTicket, ByVal proyectoID As Integer, ByVal Cheque_CS As String, ByVal Cheque_Transito As String, ByVal Cheque_Cuenta As String, ByVal Cheque_NoCheque As String, ByVal StatusDM As Integer, ByVal TipoLoteID As Integer, ByVal strFecha As Date) As System.Data.DataSet
        ' Blocks the calling thread until the response arrives. Under the Wrapped, Literal style
        ' in the attribute above, the request body is one element named after the method, with one
        ' child element per parameter, named after that parameter. Renaming Cheque_CS or any other
        ' parameter therefore changes the XML the server receives. Swapping StatusDM and
        ' TipoLoteID in this array would still compile, since both are Integer, but each value
        ' would be sent under the other's name.
        Dim results() As Object = Me.Invoke("GetDatRecRem", New Object() {ticket, proyectoID, Cheque_CS, Cheque_Transito, Cheque_Cuenta, Cheque_NoCheque, StatusDM, TipoLoteID, strFecha})
        ' A Nothing result stays Nothing after the cast, so callers must check it before touching
        ' its tables. Failures never reach this line: Invoke throws a SoapException for a server
        ' fault or a WebException for a transport error.
        Return CType(results(0),System.Data.DataSet)
    End Function
    
    '''<remarks/>
    Public Function BeginGetDatRecRem(ByVal ticket As IDTicket, ByVal proyectoID As Integer, ByVal Cheque_CS As String, ByVal Cheque_Transito As String, ByVal Cheque_Cuenta As String, ByVal Cheque_NoCheque As String, ByVal StatusDM As Integer, ByVal TipoLoteID As Integer, ByVal strFecha As Date, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
        ' Sends the same nine values, in the same order, as the blocking GetDatRecRem. strFecha is
        ' a Date, which XmlSerializer writes as an xs:dateTime. Its Kind (local, UTC or
        ' unspecified) can change the offset written on the wire.
        Return Me.BeginInvoke("GetDatRecRem", New Object() {ticket, proyectoID, Cheque_CS, Cheque_Transito, Cheque_Cuenta, Cheque_NoCheque, StatusDM, TipoLoteID, strFecha}, callback, asyncState)
    End Function
    
    '''<remarks/>
    Public Function EndGetDatRecRem(ByVal asyncResult As System.IAsyncResult) As System.Data.DataSet
        ' Pass the IAsyncResult that BeginGetDatRecRem returned. Calling this before the response
        ' has arrived blocks until the DataSet is available or the failure is rethrown.
        Dim results() As Object = Me.EndInvoke(asyncResult)
        ' As in the blocking call, element 0 is the returned DataSet, or Nothing when the service
        ' sends none.
        Return CType(results(0),System.Data.DataSet)
    End Function
    
    '''<remarks/>
    Public Overloads Sub GetDatRecRemAsync(ByVal ticket As IDTicket, ByVal proyectoID As Integer, ByVal Cheque_CS As String, ByVal Cheque_Transito As String, ByVal Cheque_Cuenta As String, ByVal Cheque_NoCheque As String, ByVal StatusDM As Integer, ByVal TipoLoteID As Integer, ByVal strFecha As Date)
        ' Uses Nothing as userState, so concurrent calls started through this overload are
        ' indistinguishable in the GetDatRecRemCompleted handler.
        Me.GetDatRecRemAsync(ticket, proyectoID, Cheque_CS, Cheque_Transito, Cheque_Cuenta, Cheque_NoCheque, StatusDM, TipoLoteID, strFecha, Nothing)
    End Sub
    
    '''<remarks/>
    Public Overloads Sub GetDatRecRemAsync(ByVal ticket As IDTicket, ByVal proyectoID As Integer, ByVal Cheque_CS As String, ByVal Cheque_Transito As String, ByVal Cheque_Cuenta As String, ByVal Cheque_NoCheque As String, ByVal StatusDM As Integer, ByVal TipoLoteID As Integer, ByVal strFecha As Date, ByVal userState As Object)
        ' The delegate is created once per proxy instance and reused. Every GetDatRecRem Async
        ' call therefore completes through the same OnGetDatRecRemOperationCompleted method.
        If (Me.GetDatRecRemOperationCompleted Is Nothing) Then
            Me.GetDatRecRemOperationCompleted = AddressOf Me.OnGetDatRecRemOperationCompleted
        End If
        ' The argument array must match the order of the blocking GetDatRecRem exactly. The base
        ' class serializes it against that method's metadata, which is found by the name string.
        Me.InvokeAsync("GetDatRecRem", New Object() {ticket, proyectoID, Cheque_CS, Cheque_Transito, Cheque_Cuenta, Cheque_NoCheque, StatusDM, TipoLoteID, strFecha}, Me.GetDatRecRemOperationCompleted, userState)
    End Sub
    
    ''' <summary>
    ''' Called on the context captured by InvokeAsync once the GetDatRecRem call has ended,
    ''' including when it ended with an error or by cancellation.
    ''' </summary>
    Private Sub OnGetDatRecRemOperationCompleted(ByVal arg As Object)
        ' Without subscribers the result DataSet and any error are discarded. Attach the
        ' GetDatRecRemCompleted handler before calling GetDatRecRemAsync, or the outcome is lost.
        If (Not (Me.GetDatRecRemCompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            ' The cast holds because the base class always passes InvokeCompletedEventArgs to a
            ' completion delegate registered through InvokeAsync.
            RaiseEvent GetDatRecRemCompleted(Me, New GetDatRecRemCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    '''<remarks/>
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/GetDatRecRemXBanda", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
    Public Function GetDatRecRemXBanda(ByVal ticket As IDTicket, ByVal proyectoID As Integer, ByVal Banda As String, ByVal StatusDM As Integer, ByVal TipoLoteID As Integer, ByVal strFecha As Date) As System.Data.DataSet
        ' Banda is a String. XmlSerializer omits the element when the string is Nothing but sends
        ' an empty element for an empty string, so the server may treat the two differently.
        Dim results() As Object = Me.Invoke("GetDatRecRemXBanda", New Object() {ticket, proyectoID, Banda, StatusDM, TipoLoteID, strFecha})
        Return CType(results(0),System.Data.DataSet)
    End Function
    
    '''<remarks/>
    Public Function BeginGetDatRecRemXBanda(ByVal ticket As IDTicket, ByVal proyectoID As Integer, ByVal Banda As String, ByVal StatusDM As Integer, ByVal TipoLoteID As Integer, ByVal strFecha As Date, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
        ' Same six values, in the same order, as the blocking GetDatRecRemXBanda. The callback is
        ' invoked when the call completes, and asyncState returns through IAsyncResult.AsyncState.
        Return Me.BeginInvoke("GetDatRecRemXBanda", New Object() {ticket, proyectoID, Banda, StatusDM, TipoLoteID, strFecha}, callback, asyncState)
    End Function
    
    '''<remarks/>
    Public Function EndGetDatRecRemXBanda(ByVal asyncResult As System.IAsyncResult) As System.Data.DataSet
        ' Blocks until the GetDatRecRemXBanda call started by the matching Begin call ends. Any
        ' error from that call is rethrown here.
        Dim results() As Object = Me.EndInvoke(asyncResult)
        Return CType(results(0),System.Data.DataSet)
    End Function
    
    '''<remarks/>
    Public Overloads Sub GetDatRecRemXBandaAsync(ByVal ticket As IDTicket, ByVal proyectoID As Integer, ByVal Banda As String, ByVal StatusDM As Integer, ByVal TipoLoteID As Integer, ByVal strFecha As Date)
        ' Overload without a state. The Completed event then carries Nothing as UserState.
        Me.GetDatRecRemXBandaAsync(ticket, proyectoID, Banda, StatusDM, TipoLoteID, strFecha, Nothing)
    End Sub
    
    '''<remarks/>
    Public Overloads Sub GetDatRecRemXBandaAsync(ByVal ticket As IDTicket, ByVal proyectoID As Integer, ByVal Banda As String, ByVal StatusDM As Integer, ByVal TipoLoteID As Integer, ByVal strFecha As Date, ByVal userState As Object)
        ' Lazy creation of the per-operation completion delegate, as for the other operations in
        ' this class.
        If (Me.GetDatRecRemXBandaOperationCompleted Is Nothing) Then
            Me.GetDatRecRemXBandaOperationCompleted = AddressOf Me.OnGetDatRecRemXBandaOperationCompleted
        End If
        ' userState also identifies this call to CancelAsync. If the call is cancelled, the
        ' Completed event still fires, with Cancelled set.
        Me.InvokeAsync("GetDatRecRemXBanda", New Object() {ticket, proyectoID, Banda, StatusDM, TipoLoteID, strFecha}, Me.GetDatRecRemXBandaOperationCompleted, userState)
    End Sub
    
    ''' <summary>
    ''' Relays the base class's completion notification for GetDatRecRemXBanda to the public event.
    ''' </summary>
    Private Sub OnGetDatRecRemXBandaOperationCompleted(ByVal arg As Object)
        ' Checks the event's backing delegate, so nothing is raised, and the outcome is dropped,
        ' when no handler is attached.
        If (Not (Me.GetDatRecRemXBandaCompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            ' The Results array is passed whole. The typed event args decide how element 0 is
            ' exposed to subscribers.
            RaiseEvent GetDatRecRemXBandaCompleted(Me, New GetDatRecRemXBandaCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    '''<remarks/>
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/GetDatRecRemXID", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
    Public Function GetDatRecRemXID(ByVal ticket As IDTicket, ByVal proyectoID As Integer, ByVal IDDataM As Long) As System.Data.DataSet
        ' IDDataM is a Long, so it travels as an xs:long. A value above Integer.MaxValue, such as
        ' 3000000000, reaches the server intact.
        Dim results() As Object = Me.Invoke("GetDatRecRemXID", New Object() {ticket, proyectoID, IDDataM})
        Return CType(results(0),System.Data.DataSet)
    End Function
    
    '''<remarks/>
    Public Function BeginGetDatRecRemXID(ByVal ticket As IDTicket, ByVal proyectoID As Integer, ByVal IDDataM As Long, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
        ' Three values only: ticket, proyectoID and IDDataM, in that order, matching the blocking
        ' GetDatRecRemXID.
        Return Me.BeginInvoke("GetDatRecRemXID", New Object() {ticket, proyectoID, IDDataM}, callback, asyncState)
    End Function
    
    '''<remarks/>
    Public Function EndGetDatRecRemXID(ByVal asyncResult As System.IAsyncResult) As System.Data.DataSet
        ' EndInvoke returns the same result array the blocking Invoke would. Element 0 is the
        ' DataSet.
        Dim results() As Object = Me.EndInvoke(asyncResult)
        Return CType(results(0),System.Data.DataSet)
    End Function
    
    '''<remarks/>
    Public Overloads Sub GetDatRecRemXIDAsync(ByVal ticket As IDTicket, ByVal proyectoID As Integer, ByVal IDDataM As Long)
        ' Passes Nothing as userState.
        Me.GetDatRecRemXIDAsync(ticket, proyectoID, IDDataM, Nothing)
    End Sub
    
    '''<remarks/>
    Public Overloads Sub GetDatRecRemXIDAsync(ByVal ticket As IDTicket, ByVal proyectoID As Integer, ByVal IDDataM As Long, ByVal userState As Object)
        ' Built once, then shared by all GetDatRecRemXID Async calls on this instance.
        If (Me.GetDatRecRemXIDOperationCompleted Is Nothing) Then
            Me.GetDatRecRemXIDOperationCompleted = AddressOf Me.OnGetDatRecRemXIDOperationCompleted
        End If
        ' The array order must match the parameter order of the blocking GetDatRecRemXID, because
        ' the values are serialized against that method's parameters.
        Me.InvokeAsync("GetDatRecRemXID", New Object() {ticket, proyectoID, IDDataM}, Me.GetDatRecRemXIDOperationCompleted, userState)
    End Sub
    
    ''' <summary>
    ''' Runs for every completed GetDatRecRemXID Async call, whatever its outcome.
    ''' </summary>
    Private Sub OnGetDatRecRemXIDOperationCompleted(ByVal arg As Object)
        ' With no subscriber, a failed lookup goes unnoticed, because the Error is never surfaced
        ' anywhere else.
        If (Not (Me.GetDatRecRemXIDCompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            ' Wraps the base class's results unchanged for the GetDatRecRemXIDCompleted
            ' subscribers.
            RaiseEvent GetDatRecRemXIDCompleted(Me, New GetDatRecRemXIDCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    '''<remarks/>
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/GetDatRecRemXDocID", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
    Public Function GetDatRecRemXDocID(ByVal ticket As IDTicket, ByVal proyectoID As Integer, ByVal DocumentoID As Long) As System.Data.DataSet
        ' DocumentoID is a Long here but an Integer in the DeleteDataImagesRecRemesas calls above.
        ' Under Option Strict Off, a Long of 3000000000 passed to those Integer parameters
        ' compiles, but throws OverflowException at the call site before any request is sent.
        Dim results() As Object = Me.Invoke("GetDatRecRemXDocID", New Object() {ticket, proyectoID, DocumentoID})
        Return CType(results(0),System.Data.DataSet)
    End Function
    
    '''<remarks/>
    Public Function BeginGetDatRecRemXDocID(ByVal ticket As IDTicket, ByVal proyectoID As Integer, ByVal DocumentoID As Long, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
        ' Same three values as the blocking GetDatRecRemXDocID. DocumentoID keeps its Long type in
        ' the array, so the serializer writes it as an xs:long.
        Return Me.BeginInvoke("GetDatRecRemXDocID", New Object() {ticket, proyectoID, DocumentoID}, callback, asyncState)
    End Function
    
    '''<remarks/>
    Public Function EndGetDatRecRemXDocID(ByVal asyncResult As System.IAsyncResult) As System.Data.DataSet
        ' Blocks until the call ends and rethrows any failure. Call it once for each Begin call.
        Dim results() As Object = Me.EndInvoke(asyncResult)
        Return CType(results(0),System.Data.DataSet)
    End Function
    
    '''<remarks/>
    Public Overloads Sub GetDatRecRemXDocIDAsync(ByVal ticket As IDTicket, ByVal proyectoID As Integer, ByVal DocumentoID As Long)
        ' Passes Nothing as userState.
        Me.GetDatRecRemXDocIDAsync(ticket, proyectoID, DocumentoID, Nothing)
    End Sub
    
    '''<remarks/>
    Public Overloads Sub GetDatRecRemXDocIDAsync(ByVal ticket As IDTicket, ByVal proyectoID As Integer, ByVal DocumentoID As Long, ByVal userState As Object)
        ' One delegate per operation, created on the first Async call.
        If (Me.GetDatRecRemXDocIDOperationCompleted Is Nothing) Then
            Me.GetDatRecRemXDocIDOperationCompleted = AddressOf Me.OnGetDatRecRemXDocIDOperationCompleted
        End If
        ' Completion is posted back to the synchronization context captured here, so the event
        ' handler may update UI owned by the calling thread.
        Me.InvokeAsync("GetDatRecRemXDocID", New Object() {ticket, proyectoID, DocumentoID}, Me.GetDatRecRemXDocIDOperationCompleted, userState)
    End Sub
    
    ''' <summary>
    ''' Forwards the completion of a GetDatRecRemXDocID Async call to the public event.
    ''' </summary>
    Private Sub OnGetDatRecRemXDocIDOperationCompleted(ByVal arg As Object)
        ' Subscribers must be attached before the call finishes. A handler added afterwards never
        ' sees that call's result.
        If (Not (Me.GetDatRecRemXDocIDCompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            ' UserState lets a handler match this completion with the call that started it when
            ' several calls are in flight.
            RaiseEvent GetDatRecRemXDocIDCompleted(Me, New GetDatRecRemXDocIDCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    '''<remarks/>
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/ConsultaDMRemesas", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
    Public Function ConsultaDMRemesas(ByVal ticket As IDTicket, ByVal proyectoID As Integer, ByVal FechaContable As Date, ByVal Sucursal As Integer, ByVal TipoLoteID As Integer) As System.Data.DataSet
        ' Five values: FechaContable is a Date sent as an xs:dateTime, and Sucursal and TipoLoteID
        ' are both Integer. A swap between the last two compiles silently, so keep this order in
        ' step with the parameter list.
        Dim results() As Object = Me.Invoke("ConsultaDMRemesas", New Object() {ticket, proyectoID, FechaContable, Sucursal, TipoLoteID})
        Return CType(results(0),System.Data.DataSet)
    End Function
    
    '''<remarks/>
    Public Function BeginConsultaDMRemesas(ByVal ticket As IDTicket, ByVal proyectoID As Integer, ByVal FechaContable As Date, ByVal Sucursal As Integer, ByVal TipoLoteID As Integer, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
        ' The Begin form of ConsultaDMRemesas. It sends the same five values and returns
        ' immediately.
        Return Me.BeginInvoke("ConsultaDMRemesas", New Object() {ticket, proyectoID, FechaContable, Sucursal, TipoLoteID}, callback, asyncState)
    End Function
    
    '''<remarks/>
    Public Function EndConsultaDMRemesas(ByVal asyncResult As System.IAsyncResult) As System.Data.DataSet
        ' Element 0 of the EndInvoke result is the DataSet returned by ConsultaDMRemesas, or
        ' Nothing.
        Dim results() As Object = Me.EndInvoke(asyncResult)
        Return CType(results(0),System.Data.DataSet)
    End Function
    
    '''<remarks/>
    Public Overloads Sub ConsultaDMRemesasAsync(ByVal ticket As IDTicket, ByVal proyectoID As Integer, ByVal FechaContable As Date, ByVal Sucursal As Integer, ByVal TipoLoteID As Integer)
        ' Passes Nothing as userState.
        Me.ConsultaDMRemesasAsync(ticket, proyectoID, FechaContable, Sucursal, TipoLoteID, Nothing)
    End Sub
    
    '''<remarks/>
    Public Overloads Sub ConsultaDMRemesasAsync(ByVal ticket As IDTicket, ByVal proyectoID As Integer, ByVal FechaContable As Date, ByVal Sucursal As Integer, ByVal TipoLoteID As Integer, ByVal userState As Object)
        ' Lazily creates the completion delegate shared by every ConsultaDMRemesas Async call.
        If (Me.ConsultaDMRemesasOperationCompleted Is Nothing) Then
            Me.ConsultaDMRemesasOperationCompleted = AddressOf Me.OnConsultaDMRemesasOperationCompleted
        End If
        ' The name string, not the enclosing method, decides which remote operation is called and
        ' which parameter metadata is used for serialization.
        Me.InvokeAsync("ConsultaDMRemesas", New Object() {ticket, proyectoID, FechaContable, Sucursal, TipoLoteID}, Me.ConsultaDMRemesasOperationCompleted, userState)
    End Sub
    
    ''' <summary>
    ''' Runs when a ConsultaDMRemesas Async call ends, on the context captured by InvokeAsync.
    ''' </summary>
    Private Sub OnConsultaDMRemesasOperationCompleted(ByVal arg As Object)
        ' Skips raising the event, and so drops the outcome, when no handler is attached.
        If (Not (Me.ConsultaDMRemesasCompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            ' Passes results, error, cancellation flag and state unchanged to the
            ' ConsultaDMRemesasCompleted subscribers.
            RaiseEvent ConsultaDMRemesasCompleted(Me, New ConsultaDMRemesasCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    '''<remarks/>
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/GetRepRemesasXzona", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
    Public Function GetRepRemesasXzona(ByVal ticket As IDTicket, ByVal proyectoID As Integer, ByVal intTipoLoteID As Integer, ByVal strFecha As Date) As System.Data.DataSet
        ' GetRepRemesasXzona, GetRepRemesasXPlaza and GetRepRemesasXSucursal take the same four
        ' values and differ only in the name string. A copy that keeps the signature but not the
        ' name would call a different server operation.
        Dim results() As Object = Me.Invoke("GetRepRemesasXzona", New Object() {ticket, proyectoID, intTipoLoteID, strFecha})
        Return CType(results(0),System.Data.DataSet)
    End Function
    
    '''<remarks/>
    Public Function BeginGetRepRemesasXzona(ByVal ticket As IDTicket, ByVal proyectoID As Integer, ByVal intTipoLoteID As Integer, ByVal strFecha As Date, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
        ' Same four values, in the same order, as the blocking GetRepRemesasXzona.
        Return Me.BeginInvoke("GetRepRemesasXzona", New Object() {ticket, proyectoID, intTipoLoteID, strFecha}, callback, asyncState)
    End Function
    
    '''<remarks/>
    Public Function EndGetRepRemesasXzona(ByVal asyncResult As System.IAsyncResult) As System.Data.DataSet
        ' Rethrows any failure of the call started by BeginGetRepRemesasXzona. Otherwise it
        ' returns element 0 as a DataSet.
        Dim results() As Object = Me.EndInvoke(asyncResult)
        Return CType(results(0),System.Data.DataSet)
    End Function
    
    '''<remarks/>
    Public Overloads Sub GetRepRemesasXzonaAsync(ByVal ticket As IDTicket, ByVal proyectoID As Integer, ByVal intTipoLoteID As Integer, ByVal strFecha As Date)
        ' Passes Nothing as userState.
        Me.GetRepRemesasXzonaAsync(ticket, proyectoID, intTipoLoteID, strFecha, Nothing)
    End Sub
    
    '''<remarks/>
    Public Overloads Sub GetRepRemesasXzonaAsync(ByVal ticket As IDTicket, ByVal proyectoID As Integer, ByVal intTipoLoteID As Integer, ByVal strFecha As Date, ByVal userState As Object)
        ' Creates the completion delegate on first use and keeps it for later calls.
        If (Me.GetRepRemesasXzonaOperationCompleted Is Nothing) Then
            Me.GetRepRemesasXzonaOperationCompleted = AddressOf Me.OnGetRepRemesasXzonaOperationCompleted
        End If
        ' userState comes back in the Completed event and can be passed to CancelAsync to cancel
        ' this call.
        Me.InvokeAsync("GetRepRemesasXzona", New Object() {ticket, proyectoID, intTipoLoteID, strFecha}, Me.GetRepRemesasXzonaOperationCompleted, userState)
    End Sub
    
    ''' <summary>
    ''' Relays the GetRepRemesasXzona completion to its public event.
    ''' </summary>
    Private Sub OnGetRepRemesasXzonaOperationCompleted(ByVal arg As Object)
        ' No event is raised, and the result is lost, when the GetRepRemesasXzonaCompleted event
        ' has no subscriber.
        If (Not (Me.GetRepRemesasXzonaCompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            ' The base class's InvokeCompletedEventArgs is repackaged into the operation-specific
            ' event args.
            RaiseEvent GetRepRemesasXzonaCompleted(Me, New GetRepRemesasXzonaCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    '''<remarks/>
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/GetRepRemesasXPlaza", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
    Public Function GetRepRemesasXPlaza(ByVal ticket As IDTicket, ByVal proyectoID As Integer, ByVal intTipoLoteID As Integer, ByVal strFecha As Date) As System.Data.DataSet
        ' Same argument shape as GetRepRemesasXzona. Only the name string selects this report.
        Dim results() As Object = Me.Invoke("GetRepRemesasXPlaza", New Object() {ticket, proyectoID, intTipoLoteID, strFecha})
        Return CType(results(0),System.Data.DataSet)
    End Function
    
    '''<remarks/>
    Public Function BeginGetRepRemesasXPlaza(ByVal ticket As IDTicket, ByVal proyectoID As Integer, ByVal intTipoLoteID As Integer, ByVal strFecha As Date, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
        ' Starts GetRepRemesasXPlaza without blocking. Pair it with EndGetRepRemesasXPlaza.
        Return Me.BeginInvoke("GetRepRemesasXPlaza", New Object() {ticket, proyectoID, intTipoLoteID, strFecha}, callback, asyncState)
    End Function
    
    '''<remarks/>
    Public Function EndGetRepRemesasXPlaza(ByVal asyncResult As System.IAsyncResult) As System.Data.DataSet
        ' Blocks until the GetRepRemesasXPlaza call ends and returns element 0 as a DataSet.
        Dim results() As Object = Me.EndInvoke(asyncResult)
        Return CType(results(0),System.Data.DataSet)
    End Function
    
    '''<remarks/>
    Public Overloads Sub GetRepRemesasXPlazaAsync(ByVal ticket As IDTicket, ByVal proyectoID As Integer, ByVal intTipoLoteID As Integer, ByVal strFecha As Date)
        ' Passes Nothing as userState.
        Me.GetRepRemesasXPlazaAsync(ticket, proyectoID, intTipoLoteID, strFecha, Nothing)
    End Sub
    
    '''<remarks/>
    Public Overloads Sub GetRepRemesasXPlazaAsync(ByVal ticket As IDTicket, ByVal proyectoID As Integer, ByVal intTipoLoteID As Integer, ByVal strFecha As Date, ByVal userState As Object)
        ' One delegate per operation, built on the first Async call.
        If (Me.GetRepRemesasXPlazaOperationCompleted Is Nothing) Then
            Me.GetRepRemesasXPlazaOperationCompleted = AddressOf Me.OnGetRepRemesasXPlazaOperationCompleted
        End If
        ' The array must keep intTipoLoteID before strFecha to match the blocking method's
        ' parameters.
        Me.InvokeAsync("GetRepRemesasXPlaza", New Object() {ticket, proyectoID, intTipoLoteID, strFecha}, Me.GetRepRemesasXPlazaOperationCompleted, userState)
    End Sub
    
    ''' <summary>
    ''' Raises GetRepRemesasXPlazaCompleted for each finished Async call that has a subscriber.
    ''' </summary>
    Private Sub OnGetRepRemesasXPlazaOperationCompleted(ByVal arg As Object)
        If (Not (Me.GetRepRemesasXPlazaCompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            ' Error and Cancelled are passed through, and subscribers should check them before
            ' using the result.
            RaiseEvent GetRepRemesasXPlazaCompleted(Me, New GetRepRemesasXPlazaCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    '''<remarks/>
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/GetRepRemesasXSucursal", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
    Public Function GetRepRemesasXSucursal(ByVal ticket As IDTicket, ByVal proyectoID As Integer, ByVal intTipoLoteID As Integer, ByVal strFecha As Date) As System.Data.DataSet
        ' Same four values as the zone and plaza reports. The name string alone selects this
        ' operation.
        Dim results() As Object = Me.Invoke("GetRepRemesasXSucursal", New Object() {ticket, proyectoID, intTipoLoteID, strFecha})
        Return CType(results(0),System.Data.DataSet)
    End Function
    
    '''<remarks/>
    Public Function BeginGetRepRemesasXSucursal(ByVal ticket As IDTicket, ByVal proyectoID As Integer, ByVal intTipoLoteID As Integer, ByVal strFecha As Date, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
        ' Non-blocking form of GetRepRemesasXSucursal.
        Return Me.BeginInvoke("GetRepRemesasXSucursal", New Object() {ticket, proyectoID, intTipoLoteID, strFecha}, callback, asyncState)
    End Function
    
    '''<remarks/>
    Public Function EndGetRepRemesasXSucursal(ByVal asyncResult As System.IAsyncResult) As System.Data.DataSet
        ' Returns element 0 of the result array as a DataSet, or rethrows the call's failure.
        Dim results() As Object = Me.EndInvoke(asyncResult)
        Return CType(results(0),System.Data.DataSet)
    End Function
    
    '''<remarks/>
    Public Overloads Sub GetRepRemesasXSucursalAsync(ByVal ticket As IDTicket, ByVal proyectoID As Integer, ByVal intTipoLoteID As Integer, ByVal strFecha As Date)
        ' Passes Nothing as userState.
        Me.GetRepRemesasXSucursalAsync(ticket, proyectoID, intTipoLoteID, strFecha, Nothing)
    End Sub
    
    '''<remarks/>
    Public Overloads Sub GetRepRemesasXSucursalAsync(ByVal ticket As IDTicket, ByVal proyectoID As Integer, ByVal intTipoLoteID As Integer, ByVal strFecha As Date, ByVal userState As Object)
        ' The delegate is created once and reused for all GetRepRemesasXSucursal Async calls.
        If (Me.GetRepRemesasXSucursalOperationCompleted Is Nothing) Then
            Me.GetRepRemesasXSucursalOperationCompleted = AddressOf Me.OnGetRepRemesasXSucursalOperationCompleted
        End If
        ' Completion is marshalled to the caller's synchronization context captured here.
        Me.InvokeAsync("GetRepRemesasXSucursal", New Object() {ticket, proyectoID, intTipoLoteID, strFecha}, Me.GetRepRemesasXSucursalOperationCompleted, userState)
    End Sub
    
    ''' <summary>
    ''' Relays the GetRepRemesasXSucursal completion to its public event.
    ''' </summary>
    Private Sub OnGetRepRemesasXSucursalOperationCompleted(ByVal arg As Object)
        ' With no handler attached, the completion is ignored.
        If (Not (Me.GetRepRemesasXSucursalCompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            ' Passes the base class's four completion values unchanged.
            RaiseEvent GetRepRemesasXSucursalCompleted(Me, New GetRepRemesasXSucursalCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    '''<remarks/>
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/GetRepRemesasXLote", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
    Public Function GetRepRemesasXLote(ByVal ticket As IDTicket, ByVal proyectoID As Integer, ByVal intTipoLoteID As Integer, ByVal strFecha As Date, ByVal intSucursalID As Integer) As System.Data.DataSet
        ' Five values, with intSucursalID last. intTipoLoteID and intSucursalID are both Integer,
        ' so a swap between them compiles but sends each value under the other's element name.
        Dim results() As Object = Me.Invoke("GetRepRemesasXLote", New Object() {ticket, proyectoID, intTipoLoteID, strFecha, intSucursalID})
        Return CType(results(0),System.Data.DataSet)
    End Function
    
    '''<remarks/>
    Public Function BeginGetRepRemesasXLote(ByVal ticket As IDTicket, ByVal proyectoID As Integer, ByVal intTipoLoteID As Integer, ByVal strFecha As Date, ByVal intSucursalID As Integer, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
        ' Same five values, in the same order, as the blocking GetRepRemesasXLote.
        Return Me.BeginInvoke("GetRepRemesasXLote", New Object() {ticket, proyectoID, intTipoLoteID, strFecha, intSucursalID}, callback, asyncState)
    End Function
    
    '''<remarks/>
    Public Function EndGetRepRemesasXLote(ByVal asyncResult As System.IAsyncResult) As System.Data.DataSet
        ' Element 0 is the DataSet returned by GetRepRemesasXLote.
        Dim results() As Object = Me.EndInvoke(asyncResult)
        Return CType(results(0),System.Data.DataSet)
    End Function
    
    '''<remarks/>
    Public Overloads Sub GetRepRemesasXLoteAsync(ByVal ticket As IDTicket, ByVal proyectoID As Integer, ByVal intTipoLoteID As Integer, ByVal strFecha As Date, ByVal intSucursalID As Integer)
        ' Passes Nothing as userState.
        Me.GetRepRemesasXLoteAsync(ticket, proyectoID, intTipoLoteID, strFecha, intSucursalID, Nothing)
    End Sub
    
    '''<remarks/>
    Public Overloads Sub GetRepRemesasXLoteAsync(ByVal ticket As IDTicket, ByVal proyectoID As Integer, ByVal intTipoLoteID As Integer, ByVal strFecha As Date, ByVal intSucursalID As Integer, ByVal userState As Object)
        ' Lazily creates the completion delegate for GetRepRemesasXLote.
        If (Me.GetRepRemesasXLoteOperationCompleted Is Nothing) Then
            Me.GetRepRemesasXLoteOperationCompleted = AddressOf Me.OnGetRepRemesasXLoteOperationCompleted
        End If
        ' userState comes back in the Completed event and identifies this call to CancelAsync.
        Me.InvokeAsync("GetRepRemesasXLote", New Object() {ticket, proyectoID, intTipoLoteID, strFecha, intSucursalID}, Me.GetRepRemesasXLoteOperationCompleted, userState)
    End Sub
    
    ''' <summary>
    ''' Forwards the completion of a GetRepRemesasXLote Async call to the public event.
    ''' </summary>
    Private Sub OnGetRepRemesasXLoteOperationCompleted(ByVal arg As Object)
        ' Drops the outcome when the GetRepRemesasXLoteCompleted event has no subscriber.
        If (Not (Me.GetRepRemesasXLoteCompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            ' Passes results, error, cancellation flag and state unchanged.
            RaiseEvent GetRepRemesasXLoteCompleted(Me, New GetRepRemesasXLoteCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    '''<remarks/>
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/GetRepRemesasXcheques", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
    Public Function GetRepRemesasXcheques(ByVal ticket As IDTicket, ByVal proyectoID As Integer, ByVal intTipoLoteID As Integer, ByVal strFecha As Date, ByVal intSucursalID As Integer) As System.Data.DataSet
        ' Same five-value shape as GetRepRemesasXLote, with intSucursalID last. The name string
        ' alone selects the per-cheque report.
        Dim results() As Object = Me.Invoke("GetRepRemesasXcheques", New Object() {ticket, proyectoID, intTipoLoteID, strFecha, intSucursalID})
        Return CType(results(0),System.Data.DataSet)
    End Function
    
    '''<remarks/>
    Public Function BeginGetRepRemesasXcheques(ByVal ticket As IDTicket, ByVal proyectoID As Integer, ByVal intTipoLoteID As Integer, ByVal strFecha As Date, ByVal intSucursalID As Integer, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
        ' Starts the GetRepRemesasXcheques call without blocking. The matching End call returns
        ' the DataSet.
        Return Me.BeginInvoke("GetRepRemesasXcheques", New Object() {ticket, proyectoID, intTipoLoteID, strFecha, intSucursalID}, callback, asyncState)
    End Function
    
    '''<remarks/>
    Public Function EndGetRepRemesasXcheques(ByVal asyncResult As System.IAsyncResult) As System.Data.DataSet
        ' Blocks until the call ends, then returns element 0 or rethrows the failure.
        Dim results() As Object = Me.EndInvoke(asyncResult)
        Return CType(results(0),System.Data.DataSet)
    End Function
    
    '''<remarks/>
    Public Overloads Sub GetRepRemesasXchequesAsync(ByVal ticket As IDTicket, ByVal proyectoID As Integer, ByVal intTipoLoteID As Integer, ByVal strFecha As Date, ByVal intSucursalID As Integer)
        ' Passes Nothing as userState.
        Me.GetRepRemesasXchequesAsync(ticket, proyectoID, intTipoLoteID, strFecha, intSucursalID, Nothing)
    End Sub
    
    '''<remarks/>
    Public Overloads Sub GetRepRemesasXchequesAsync(ByVal ticket As IDTicket, ByVal proyectoID As Integer, ByVal intTipoLoteID As Integer, ByVal strFecha As Date, ByVal intSucursalID As Integer, ByVal userState As Object)
        ' The delegate is built once per instance, pointing at
        ' OnGetRepRemesasXchequesOperationCompleted, and reused by every later Async call of this
        ' operation.
        If (Me.GetRepRemesasXchequesOperationCompleted Is Nothing) Then
            Me.GetRepRemesasXchequesOperationCompleted = AddressOf Me.OnGetRepRemesasXchequesOperationCompleted
        End If
        ' The values must keep the blocking method's parameter order. userState is returned to the
        ' completion delegate and serves as the CancelAsync key.
        Me.InvokeAsync("GetRepRemesasXcheques", New Object() {ticket, proyectoID, intTipoLoteID, strFecha, intSucursalID}, Me.GetRepRemesasXchequesOperationCompleted, userState)
    End Sub
    
End Class
