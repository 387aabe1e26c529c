' Exposes operations of a remote SOAP web service as client methods on a SoapHttpClientProtocol
' subclass, and each operation returns a DataSet. Every operation comes in three forms that share
' one wire description. The first is a blocking call through Invoke. The second is a Begin/End
' pair through BeginInvoke and EndInvoke. The third is an event-based call through InvokeAsync,
' whose completion delegate runs a private handler that raises a matching Completed event. Each
' operation here except PC_GetPaginas sends a Resp string in the request and reads the server's
' Resp back as the second element of the results array. Results are always read by position, with
' the return value at index 0.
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
    ''' Runs as the completion callback given to InvokeAsync for PC_GetImpCero. Its argument carries
    ''' the results array, any error, the cancelled flag and the caller's userState.
    ''' </summary>
    Private Sub OnPC_GetImpCeroOperationCompleted(ByVal arg As Object)
        ' PC_GetImpCeroCompletedEvent is the hidden backing field that Visual Basic generates for
        ' the PC_GetImpCeroCompleted event, and it is Nothing while no handler is attached. With
        ' no subscriber, the completion is dropped and no event args object is built.
        If (Not (Me.PC_GetImpCeroCompletedEvent) Is Nothing) Then
            ' The cast holds because InvokeAsync passes an InvokeCompletedEventArgs to its
            ' callback. Wiring this handler to any other source would throw InvalidCastException
            ' here.
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            ' The error and the cancelled flag are forwarded rather than thrown, so a failed call
            ' reaches subscribers as a raised event instead of an exception on the calling thread.
            RaiseEvent PC_GetImpCeroCompleted(Me, New PC_GetImpCeroCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    '''<remarks/>
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/PC_GetDetLote", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
    Public Function PC_GetDetLote(ByVal ticket As IDTicket, ByVal proyectoID As Integer, ByVal LoteID As Integer, ByVal TipoLoteID As Integer, ByRef Resp As String) As System.Data.DataSet
        ' Invoke finds this method by the name passed, reads its SoapDocumentMethodAttribute to
        ' build a wrapped literal request, and blocks until the response arrives. The array must
        ' list the arguments in this method's parameter order, so any change to the signature
        ' needs the same change here. A SOAP fault from the server is thrown from this line as a
        ' SoapException.
        Dim results() As Object = Me.Invoke("PC_GetDetLote", New Object() {ticket, proyectoID, LoteID, TipoLoteID, Resp})
        ' The results array holds the return value first, then each ByRef parameter in declaration
        ' order. Resp is the only ByRef parameter, so it sits at index 1 and overwrites the
        ' caller's variable with the server's value.
        Resp = CType(results(1),String)
        ' CType passes Nothing through unchanged, so a Nothing return value reaches the caller as
        ' Nothing rather than as an empty DataSet.
        Return CType(results(0),System.Data.DataSet)
    End Function
    
    '''<remarks/>
    Public Function BeginPC_GetDetLote(ByVal ticket As IDTicket, ByVal proyectoID As Integer, ByVal LoteID As Integer, ByVal TipoLoteID As Integer, ByVal Resp As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
        ' The name PC_GetDetLote ties this call to the synchronous method's SOAP metadata, so
        ' renaming that method without changing this string breaks the request. Resp goes by value
        ' here, and its returned value is read only through EndPC_GetDetLote.
        Return Me.BeginInvoke("PC_GetDetLote", New Object() {ticket, proyectoID, LoteID, TipoLoteID, Resp}, callback, asyncState)
    End Function
    
    '''<remarks/>
    Public Function EndPC_GetDetLote(ByVal asyncResult As System.IAsyncResult, ByRef Resp As String) As System.Data.DataSet
        ' EndInvoke waits if the call is still running and rethrows any failure of the call. An
        ' error started by BeginPC_GetDetLote therefore surfaces here, not in the AsyncCallback.
        Dim results() As Object = Me.EndInvoke(asyncResult)
        ' Unpacks the array in the same layout as the synchronous method, so both forms hand back
        ' Resp identically.
        Resp = CType(results(1),String)
        Return CType(results(0),System.Data.DataSet)
    End Function
    
    '''<remarks/>
    Public Overloads Sub PC_GetDetLoteAsync(ByVal ticket As IDTicket, ByVal proyectoID As Integer, ByVal LoteID As Integer, ByVal TipoLoteID As Integer, ByVal Resp As String)
        ' Passes Nothing as userState. Callers that overlap several calls should use the other
        ' overload with distinct states, because every completion raises the same event.
        Me.PC_GetDetLoteAsync(ticket, proyectoID, LoteID, TipoLoteID, Resp, Nothing)
    End Sub
    
    '''<remarks/>
    Public Overloads Sub PC_GetDetLoteAsync(ByVal ticket As IDTicket, ByVal proyectoID As Integer, ByVal LoteID As Integer, ByVal TipoLoteID As Integer, ByVal Resp As String, ByVal userState As Object)
        ' The completion delegate is created on first use and then reused for every later
        ' asynchronous call of this operation on the same instance.
        If (Me.PC_GetDetLoteOperationCompleted Is Nothing) Then
            Me.PC_GetDetLoteOperationCompleted = AddressOf Me.OnPC_GetDetLoteOperationCompleted
        End If
        ' InvokeAsync returns at once. When the response arrives, the delegate is run through the
        ' synchronization context captured at this call, such as a forms UI thread. Resp is only
        ' an input here, and the server's value travels in the results array passed to the
        ' completed event.
        Me.InvokeAsync("PC_GetDetLote", New Object() {ticket, proyectoID, LoteID, TipoLoteID, Resp}, Me.PC_GetDetLoteOperationCompleted, userState)
    End Sub
    
    ''' <summary>
    ''' Handler run by the PC_GetDetLote completion delegate. It turns the protocol's generic
    ''' completion data into the operation's own event args.
    ''' </summary>
    Private Sub OnPC_GetDetLoteOperationCompleted(ByVal arg As Object)
        ' Skips all work when PC_GetDetLoteCompleted has no subscribers.
        If (Not (Me.PC_GetDetLoteCompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            ' The whole results array is passed on, so the event args see both the DataSet at
            ' index 0 and the returned Resp at index 1.
            RaiseEvent PC_GetDetLoteCompleted(Me, New PC_GetDetLoteCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    '''<remarks/>
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/PC_GetDataMatch", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
    Public Function PC_GetDataMatch(ByVal ticket As IDTicket, ByVal proyectoID As Integer, ByVal TipoLoteID As Integer, ByVal CS As String, ByVal Transito As String, ByVal NoCta As String, ByVal NoCheque As String, ByRef Resp As String) As System.Data.DataSet
        ' Eight values go out in declaration order: the ticket, two integers, four strings and
        ' Resp. Swapping, say, NoCta and NoCheque here would send each value under the other's
        ' element name without any error.
        Dim results() As Object = Me.Invoke("PC_GetDataMatch", New Object() {ticket, proyectoID, TipoLoteID, CS, Transito, NoCta, NoCheque, Resp})
        ' Index 1 is Resp, the only ByRef parameter, as in every operation in this class that
        ' carries Resp.
        Resp = CType(results(1),String)
        Return CType(results(0),System.Data.DataSet)
    End Function
    
    '''<remarks/>
    Public Function BeginPC_GetDataMatch(ByVal ticket As IDTicket, ByVal proyectoID As Integer, ByVal TipoLoteID As Integer, ByVal CS As String, ByVal Transito As String, ByVal NoCta As String, ByVal NoCheque As String, ByVal Resp As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
        ' Uses the same argument layout as PC_GetDataMatch. The IAsyncResult returned must later
        ' be passed to EndPC_GetDataMatch to collect the DataSet and Resp.
        Return Me.BeginInvoke("PC_GetDataMatch", New Object() {ticket, proyectoID, TipoLoteID, CS, Transito, NoCta, NoCheque, Resp}, callback, asyncState)
    End Function
    
    '''<remarks/>
    Public Function EndPC_GetDataMatch(ByVal asyncResult As System.IAsyncResult, ByRef Resp As String) As System.Data.DataSet
        ' Throws here if the request failed, and blocks until completion if called early.
        Dim results() As Object = Me.EndInvoke(asyncResult)
        Resp = CType(results(1),String)
        Return CType(results(0),System.Data.DataSet)
    End Function
    
    '''<remarks/>
    Public Overloads Sub PC_GetDataMatchAsync(ByVal ticket As IDTicket, ByVal proyectoID As Integer, ByVal TipoLoteID As Integer, ByVal CS As String, ByVal Transito As String, ByVal NoCta As String, ByVal NoCheque As String, ByVal Resp As String)
        ' A convenience overload that supplies Nothing as userState.
        Me.PC_GetDataMatchAsync(ticket, proyectoID, TipoLoteID, CS, Transito, NoCta, NoCheque, Resp, Nothing)
    End Sub
    
    '''<remarks/>
    Public Overloads Sub PC_GetDataMatchAsync(ByVal ticket As IDTicket, ByVal proyectoID As Integer, ByVal TipoLoteID As Integer, ByVal CS As String, ByVal Transito As String, ByVal NoCta As String, ByVal NoCheque As String, ByVal Resp As String, ByVal userState As Object)
        ' The delegate field is set only once per instance, so repeated calls do not allocate new
        ' delegates.
        If (Me.PC_GetDataMatchOperationCompleted Is Nothing) Then
            Me.PC_GetDataMatchOperationCompleted = AddressOf Me.OnPC_GetDataMatchOperationCompleted
        End If
        ' Completion is reported through OnPC_GetDataMatchOperationCompleted rather than returned.
        ' Errors are delivered in the event args instead of being thrown from this call.
        Me.InvokeAsync("PC_GetDataMatch", New Object() {ticket, proyectoID, TipoLoteID, CS, Transito, NoCta, NoCheque, Resp}, Me.PC_GetDataMatchOperationCompleted, userState)
    End Sub
    
    Private Sub OnPC_GetDataMatchOperationCompleted(ByVal arg As Object)
        ' No event args are built if nothing is subscribed to PC_GetDataMatchCompleted.
        If (Not (Me.PC_GetDataMatchCompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            ' Forwards results, error, cancellation and userState unchanged to the
            ' operation-specific args.
            RaiseEvent PC_GetDataMatchCompleted(Me, New PC_GetDataMatchCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    '''<remarks/>
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/PC_GetDataMatchRes", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
    Public Function PC_GetDataMatchRes(ByVal ticket As IDTicket, ByVal proyectoID As Integer, ByVal TipoLoteID As Integer, ByVal CS As String, ByVal Transito As String, ByVal NoCta As String, ByVal NoCheque As String, ByRef Resp As String) As System.Data.DataSet
        ' Has the same parameter list as PC_GetDataMatch but targets the separate
        ' PC_GetDataMatchRes operation. The name string is what selects the SOAP action, so
        ' copying this line between the two methods must keep the names apart.
        Dim results() As Object = Me.Invoke("PC_GetDataMatchRes", New Object() {ticket, proyectoID, TipoLoteID, CS, Transito, NoCta, NoCheque, Resp})
        ' The server's Resp replaces the caller's value even when the request succeeded with an
        ' empty DataSet.
        Resp = CType(results(1),String)
        Return CType(results(0),System.Data.DataSet)
    End Function
    
    '''<remarks/>
    Public Function BeginPC_GetDataMatchRes(ByVal ticket As IDTicket, ByVal proyectoID As Integer, ByVal TipoLoteID As Integer, ByVal CS As String, ByVal Transito As String, ByVal NoCta As String, ByVal NoCheque As String, ByVal Resp As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
        ' Keyed on PC_GetDataMatchRes, so this call reuses the attribute of the synchronous method
        ' of that name.
        Return Me.BeginInvoke("PC_GetDataMatchRes", New Object() {ticket, proyectoID, TipoLoteID, CS, Transito, NoCta, NoCheque, Resp}, callback, asyncState)
    End Function
    
    '''<remarks/>
    Public Function EndPC_GetDataMatchRes(ByVal asyncResult As System.IAsyncResult, ByRef Resp As String) As System.Data.DataSet
        ' Must receive the IAsyncResult from BeginPC_GetDataMatchRes. Any failure of the call is
        ' rethrown at this point.
        Dim results() As Object = Me.EndInvoke(asyncResult)
        Resp = CType(results(1),String)
        Return CType(results(0),System.Data.DataSet)
    End Function
    
    '''<remarks/>
    Public Overloads Sub PC_GetDataMatchResAsync(ByVal ticket As IDTicket, ByVal proyectoID As Integer, ByVal TipoLoteID As Integer, ByVal CS As String, ByVal Transito As String, ByVal NoCta As String, ByVal NoCheque As String, ByVal Resp As String)
        ' Delegates to the userState overload with Nothing.
        Me.PC_GetDataMatchResAsync(ticket, proyectoID, TipoLoteID, CS, Transito, NoCta, NoCheque, Resp, Nothing)
    End Sub
    
    '''<remarks/>
    Public Overloads Sub PC_GetDataMatchResAsync(ByVal ticket As IDTicket, ByVal proyectoID As Integer, ByVal TipoLoteID As Integer, ByVal CS As String, ByVal Transito As String, ByVal NoCta As String, ByVal NoCheque As String, ByVal Resp As String, ByVal userState As Object)
        ' The delegate is created on first use and then shared by all later calls.
        If (Me.PC_GetDataMatchResOperationCompleted Is Nothing) Then
            Me.PC_GetDataMatchResOperationCompleted = AddressOf Me.OnPC_GetDataMatchResOperationCompleted
        End If
        ' The request is the same eight-value array as the blocking form, with completion routed
        ' through the shared delegate.
        Me.InvokeAsync("PC_GetDataMatchRes", New Object() {ticket, proyectoID, TipoLoteID, CS, Transito, NoCta, NoCheque, Resp}, Me.PC_GetDataMatchResOperationCompleted, userState)
    End Sub
    
    Private Sub OnPC_GetDataMatchResOperationCompleted(ByVal arg As Object)
        ' Raises nothing when no handler is attached to PC_GetDataMatchResCompleted.
        If (Not (Me.PC_GetDataMatchResCompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            RaiseEvent PC_GetDataMatchResCompleted(Me, New PC_GetDataMatchResCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    '''<remarks/>
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/PC_GetConDM", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
    Public Function PC_GetConDM(ByVal ticket As IDTicket, ByVal proyectoID As Integer, ByVal TipoLoteID As Integer, ByVal Plaza As String, ByVal Sucursal As String, ByVal Fecha As Date, ByRef Resp As String) As System.Data.DataSet
        ' Fecha is a Date, which XmlSerializer writes as an xs:dateTime element. The value travels
        ' between TipoLoteID and Resp in the order declared.
        Dim results() As Object = Me.Invoke("PC_GetConDM", New Object() {ticket, proyectoID, TipoLoteID, Plaza, Sucursal, Fecha, Resp})
        ' Resp comes back at index 1 after the DataSet, as in the other operations.
        Resp = CType(results(1),String)
        Return CType(results(0),System.Data.DataSet)
    End Function
    
    '''<remarks/>
    Public Function BeginPC_GetConDM(ByVal ticket As IDTicket, ByVal proyectoID As Integer, ByVal TipoLoteID As Integer, ByVal Plaza As String, ByVal Sucursal As String, ByVal Fecha As Date, ByVal Resp As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
        ' Same seven-value array as PC_GetConDM. Its results are read through EndPC_GetConDM.
        Return Me.BeginInvoke("PC_GetConDM", New Object() {ticket, proyectoID, TipoLoteID, Plaza, Sucursal, Fecha, Resp}, callback, asyncState)
    End Function
    
    '''<remarks/>
    Public Function EndPC_GetConDM(ByVal asyncResult As System.IAsyncResult, ByRef Resp As String) As System.Data.DataSet
        ' Waits for completion and surfaces a SOAP fault or transport error as an exception here.
        Dim results() As Object = Me.EndInvoke(asyncResult)
        Resp = CType(results(1),String)
        Return CType(results(0),System.Data.DataSet)
    End Function
    
    '''<remarks/>
    Public Overloads Sub PC_GetConDMAsync(ByVal ticket As IDTicket, ByVal proyectoID As Integer, ByVal TipoLoteID As Integer, ByVal Plaza As String, ByVal Sucursal As String, ByVal Fecha As Date, ByVal Resp As String)
        ' Uses Nothing as userState, so completions from overlapping calls cannot be told apart by
        ' state.
        Me.PC_GetConDMAsync(ticket, proyectoID, TipoLoteID, Plaza, Sucursal, Fecha, Resp, Nothing)
    End Sub
    
    '''<remarks/>
    Public Overloads Sub PC_GetConDMAsync(ByVal ticket As IDTicket, ByVal proyectoID As Integer, ByVal TipoLoteID As Integer, ByVal Plaza As String, ByVal Sucursal As String, ByVal Fecha As Date, ByVal Resp As String, ByVal userState As Object)
        ' The completion delegate is built lazily, once per instance.
        If (Me.PC_GetConDMOperationCompleted Is Nothing) Then
            Me.PC_GetConDMOperationCompleted = AddressOf Me.OnPC_GetConDMOperationCompleted
        End If
        ' Returns immediately, and the DataSet and Resp arrive through PC_GetConDMCompleted.
        Me.InvokeAsync("PC_GetConDM", New Object() {ticket, proyectoID, TipoLoteID, Plaza, Sucursal, Fecha, Resp}, Me.PC_GetConDMOperationCompleted, userState)
    End Sub
    
    Private Sub OnPC_GetConDMOperationCompleted(ByVal arg As Object)
        ' Skips raising the event when no handler is attached.
        If (Not (Me.PC_GetConDMCompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            RaiseEvent PC_GetConDMCompleted(Me, New PC_GetConDMCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    '''<remarks/>
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/PC_GetConDev", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
    Public Function PC_GetConDev(ByVal ticket As IDTicket, ByVal proyectoID As Integer, ByVal CS As String, ByVal Transito As String, ByVal NoCta As String, ByVal NoCheque As String, ByRef Resp As String) As System.Data.DataSet
        ' Unlike PC_GetDataMatch, there is no TipoLoteID, so the four strings follow proyectoID
        ' directly. The array holds seven values, matching this signature.
        Dim results() As Object = Me.Invoke("PC_GetConDev", New Object() {ticket, proyectoID, CS, Transito, NoCta, NoCheque, Resp})
        Resp = CType(results(1),String)
        ' The DataSet is cast from index 0. A Nothing value passes through as Nothing.
        Return CType(results(0),System.Data.DataSet)
    End Function
    
    '''<remarks/>
    Public Function BeginPC_GetConDev(ByVal ticket As IDTicket, ByVal proyectoID As Integer, ByVal CS As String, ByVal Transito As String, ByVal NoCta As String, ByVal NoCheque As String, ByVal Resp As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
        ' Sends the same seven values without blocking. EndPC_GetConDev must be called to read
        ' Resp and the DataSet.
        Return Me.BeginInvoke("PC_GetConDev", New Object() {ticket, proyectoID, CS, Transito, NoCta, NoCheque, Resp}, callback, asyncState)
    End Function
    
    '''<remarks/>
    Public Function EndPC_GetConDev(ByVal asyncResult As System.IAsyncResult, ByRef Resp As String) As System.Data.DataSet
        ' Rethrows any failure of the request and blocks if it has not finished.
        Dim results() As Object = Me.EndInvoke(asyncResult)
        Resp = CType(results(1),String)
        Return CType(results(0),System.Data.DataSet)
    End Function
    
    '''<remarks/>
    Public Overloads Sub PC_GetConDevAsync(ByVal ticket As IDTicket, ByVal proyectoID As Integer, ByVal CS As String, ByVal Transito As String, ByVal NoCta As String, ByVal NoCheque As String, ByVal Resp As String)
        ' Overload that forwards with Nothing as userState.
        Me.PC_GetConDevAsync(ticket, proyectoID, CS, Transito, NoCta, NoCheque, Resp, Nothing)
    End Sub
    
    '''<remarks/>
    Public Overloads Sub PC_GetConDevAsync(ByVal ticket As IDTicket, ByVal proyectoID As Integer, ByVal CS As String, ByVal Transito As String, ByVal NoCta As String, ByVal NoCheque As String, ByVal Resp As String, ByVal userState As Object)
        ' The first asynchronous call on this instance creates the delegate, and later calls reuse
        ' it.
        If (Me.PC_GetConDevOperationCompleted Is Nothing) Then
            Me.PC_GetConDevOperationCompleted = AddressOf Me.OnPC_GetConDevOperationCompleted
        End If
        ' Completion is routed to OnPC_GetConDevOperationCompleted through the delegate stored
        ' above.
        Me.InvokeAsync("PC_GetConDev", New Object() {ticket, proyectoID, CS, Transito, NoCta, NoCheque, Resp}, Me.PC_GetConDevOperationCompleted, userState)
    End Sub
    
    Private Sub OnPC_GetConDevOperationCompleted(ByVal arg As Object)
        ' No event args object is created when PC_GetConDevCompleted has no subscribers.
        If (Not (Me.PC_GetConDevCompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            RaiseEvent PC_GetConDevCompleted(Me, New PC_GetConDevCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    '''<remarks/>
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/PC_GetConDevRes", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
    Public Function PC_GetConDevRes(ByVal ticket As IDTicket, ByVal proyectoID As Integer, ByVal CS As String, ByVal Transito As String, ByVal NoCta As String, ByVal NoCheque As String, ByRef Resp As String) As System.Data.DataSet
        ' Same argument layout as PC_GetConDev but a separate operation name, which selects a
        ' different SOAP action and attribute.
        Dim results() As Object = Me.Invoke("PC_GetConDevRes", New Object() {ticket, proyectoID, CS, Transito, NoCta, NoCheque, Resp})
        ' Resp is taken from index 1, the first slot after the return value.
        Resp = CType(results(1),String)
        Return CType(results(0),System.Data.DataSet)
    End Function
    
    '''<remarks/>
    Public Function BeginPC_GetConDevRes(ByVal ticket As IDTicket, ByVal proyectoID As Integer, ByVal CS As String, ByVal Transito As String, ByVal NoCta As String, ByVal NoCheque As String, ByVal Resp As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
        ' Starts PC_GetConDevRes without blocking, and the IAsyncResult identifies the call to
        ' EndPC_GetConDevRes.
        Return Me.BeginInvoke("PC_GetConDevRes", New Object() {ticket, proyectoID, CS, Transito, NoCta, NoCheque, Resp}, callback, asyncState)
    End Function
    
    '''<remarks/>
    Public Function EndPC_GetConDevRes(ByVal asyncResult As System.IAsyncResult, ByRef Resp As String) As System.Data.DataSet
        ' Exceptions from the remote call are raised here, not from BeginPC_GetConDevRes.
        Dim results() As Object = Me.EndInvoke(asyncResult)
        Resp = CType(results(1),String)
        Return CType(results(0),System.Data.DataSet)
    End Function
    
    '''<remarks/>
    Public Overloads Sub PC_GetConDevResAsync(ByVal ticket As IDTicket, ByVal proyectoID As Integer, ByVal CS As String, ByVal Transito As String, ByVal NoCta As String, ByVal NoCheque As String, ByVal Resp As String)
        ' Supplies Nothing as userState to the full overload.
        Me.PC_GetConDevResAsync(ticket, proyectoID, CS, Transito, NoCta, NoCheque, Resp, Nothing)
    End Sub
    
    '''<remarks/>
    Public Overloads Sub PC_GetConDevResAsync(ByVal ticket As IDTicket, ByVal proyectoID As Integer, ByVal CS As String, ByVal Transito As String, ByVal NoCta As String, ByVal NoCheque As String, ByVal Resp As String, ByVal userState As Object)
        ' The shared completion delegate is assigned only while the field is still Nothing.
        If (Me.PC_GetConDevResOperationCompleted Is Nothing) Then
            Me.PC_GetConDevResOperationCompleted = AddressOf Me.OnPC_GetConDevResOperationCompleted
        End If
        ' Errors and cancellation are reported through the completed event rather than thrown from
        ' this call.
        Me.InvokeAsync("PC_GetConDevRes", New Object() {ticket, proyectoID, CS, Transito, NoCta, NoCheque, Resp}, Me.PC_GetConDevResOperationCompleted, userState)
    End Sub
    
    Private Sub OnPC_GetConDevResOperationCompleted(ByVal arg As Object)
        ' Guards against raising an event with no listeners.
        If (Not (Me.PC_GetConDevResCompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            RaiseEvent PC_GetConDevResCompleted(Me, New PC_GetConDevResCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    '''<remarks/>
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/PC_GetDMRemesas", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
    Public Function PC_GetDMRemesas(ByVal ticket As IDTicket, ByVal proyectoID As Integer, ByVal TipoLoteID As Integer, ByVal c1 As String, ByVal c2 As String, ByVal c3 As String, ByVal c4 As String, ByRef Resp As String) As System.Data.DataSet
        ' The four strings c1 to c4 are sent positionally between TipoLoteID and Resp, so their
        ' order here fixes which request element each one fills.
        Dim results() As Object = Me.Invoke("PC_GetDMRemesas", New Object() {ticket, proyectoID, TipoLoteID, c1, c2, c3, c4, Resp})
        Resp = CType(results(1),String)
        ' Returns the DataSet at index 0. Resp has already been copied back from index 1.
        Return CType(results(0),System.Data.DataSet)
    End Function
    
    '''<remarks/>
    Public Function BeginPC_GetDMRemesas(ByVal ticket As IDTicket, ByVal proyectoID As Integer, ByVal TipoLoteID As Integer, ByVal c1 As String, ByVal c2 As String, ByVal c3 As String, ByVal c4 As String, ByVal Resp As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
        ' The same eight values go out asynchronously, and results come back through
        ' EndPC_GetDMRemesas.
        Return Me.BeginInvoke("PC_GetDMRemesas", New Object() {ticket, proyectoID, TipoLoteID, c1, c2, c3, c4, Resp}, callback, asyncState)
    End Function
    
    '''<remarks/>
    Public Function EndPC_GetDMRemesas(ByVal asyncResult As System.IAsyncResult, ByRef Resp As String) As System.Data.DataSet
        ' Blocks until the call ends and rethrows its error, if any.
        Dim results() As Object = Me.EndInvoke(asyncResult)
        Resp = CType(results(1),String)
        Return CType(results(0),System.Data.DataSet)
    End Function
    
    '''<remarks/>
    Public Overloads Sub PC_GetDMRemesasAsync(ByVal ticket As IDTicket, ByVal proyectoID As Integer, ByVal TipoLoteID As Integer, ByVal c1 As String, ByVal c2 As String, ByVal c3 As String, ByVal c4 As String, ByVal Resp As String)
        ' Forwards with Nothing as userState.
        Me.PC_GetDMRemesasAsync(ticket, proyectoID, TipoLoteID, c1, c2, c3, c4, Resp, Nothing)
    End Sub
    
    '''<remarks/>
    Public Overloads Sub PC_GetDMRemesasAsync(ByVal ticket As IDTicket, ByVal proyectoID As Integer, ByVal TipoLoteID As Integer, ByVal c1 As String, ByVal c2 As String, ByVal c3 As String, ByVal c4 As String, ByVal Resp As String, ByVal userState As Object)
        ' Created once, then reused by every asynchronous PC_GetDMRemesas call on this instance.
        If (Me.PC_GetDMRemesasOperationCompleted Is Nothing) Then
            Me.PC_GetDMRemesasOperationCompleted = AddressOf Me.OnPC_GetDMRemesasOperationCompleted
        End If
        ' Returns at once. The response is delivered by raising PC_GetDMRemesasCompleted.
        Me.InvokeAsync("PC_GetDMRemesas", New Object() {ticket, proyectoID, TipoLoteID, c1, c2, c3, c4, Resp}, Me.PC_GetDMRemesasOperationCompleted, userState)
    End Sub
    
    Private Sub OnPC_GetDMRemesasOperationCompleted(ByVal arg As Object)
        ' Does nothing when no handler listens to PC_GetDMRemesasCompleted.
        If (Not (Me.PC_GetDMRemesasCompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            RaiseEvent PC_GetDMRemesasCompleted(Me, New PC_GetDMRemesasCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    '''<remarks/>
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/PC_GetHistLote", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
    Public Function PC_GetHistLote(ByVal ticket As IDTicket, ByVal proyectoID As Integer, ByVal LoteID As Integer, ByRef Resp As String) As System.Data.DataSet
        ' A short request of four values: the ticket, proyectoID, LoteID and Resp.
        Dim results() As Object = Me.Invoke("PC_GetHistLote", New Object() {ticket, proyectoID, LoteID, Resp})
        ' Resp at index 1 overwrites the caller's variable, as in the other operations.
        Resp = CType(results(1),String)
        Return CType(results(0),System.Data.DataSet)
    End Function
    
    '''<remarks/>
    Public Function BeginPC_GetHistLote(ByVal ticket As IDTicket, ByVal proyectoID As Integer, ByVal LoteID As Integer, ByVal Resp As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
        ' Begins the four-value request, and EndPC_GetHistLote completes it.
        Return Me.BeginInvoke("PC_GetHistLote", New Object() {ticket, proyectoID, LoteID, Resp}, callback, asyncState)
    End Function
    
    '''<remarks/>
    Public Function EndPC_GetHistLote(ByVal asyncResult As System.IAsyncResult, ByRef Resp As String) As System.Data.DataSet
        ' EndInvoke rethrows failures, so callers should wrap this call, not the Begin call, in
        ' error handling.
        Dim results() As Object = Me.EndInvoke(asyncResult)
        Resp = CType(results(1),String)
        Return CType(results(0),System.Data.DataSet)
    End Function
    
    '''<remarks/>
    Public Overloads Sub PC_GetHistLoteAsync(ByVal ticket As IDTicket, ByVal proyectoID As Integer, ByVal LoteID As Integer, ByVal Resp As String)
        ' Overload that passes Nothing as userState.
        Me.PC_GetHistLoteAsync(ticket, proyectoID, LoteID, Resp, Nothing)
    End Sub
    
    '''<remarks/>
    Public Overloads Sub PC_GetHistLoteAsync(ByVal ticket As IDTicket, ByVal proyectoID As Integer, ByVal LoteID As Integer, ByVal Resp As String, ByVal userState As Object)
        ' The delegate field is initialised lazily on the first asynchronous call.
        If (Me.PC_GetHistLoteOperationCompleted Is Nothing) Then
            Me.PC_GetHistLoteOperationCompleted = AddressOf Me.OnPC_GetHistLoteOperationCompleted
        End If
        ' The completion handler receives the results array holding the DataSet and the returned
        ' Resp.
        Me.InvokeAsync("PC_GetHistLote", New Object() {ticket, proyectoID, LoteID, Resp}, Me.PC_GetHistLoteOperationCompleted, userState)
    End Sub
    
    Private Sub OnPC_GetHistLoteOperationCompleted(ByVal arg As Object)
        ' Skips building event args when nothing is subscribed.
        If (Not (Me.PC_GetHistLoteCompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            RaiseEvent PC_GetHistLoteCompleted(Me, New PC_GetHistLoteCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    '''<remarks/>
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/PC_GetLotXSuc", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
    Public Function PC_GetLotXSuc(ByVal ticket As IDTicket, ByVal proyectoID As Integer, ByVal PlazaID As String, ByVal Sucursal As String, ByVal fecha As Date, ByVal TipoLoteID As Integer, ByRef Resp As String) As System.Data.DataSet
        ' Here TipoLoteID follows fecha, while in PC_GetConDM it comes second. Each array follows
        ' its own method's declaration, so the orders must not be harmonised by copying one into
        ' the other.
        Dim results() As Object = Me.Invoke("PC_GetLotXSuc", New Object() {ticket, proyectoID, PlazaID, Sucursal, fecha, TipoLoteID, Resp})
        ' Index 1 still holds Resp, because position in results depends only on the ByRef
        ' parameters, not on the inputs.
        Resp = CType(results(1),String)
        Return CType(results(0),System.Data.DataSet)
    End Function
    
    '''<remarks/>
    Public Function BeginPC_GetLotXSuc(ByVal ticket As IDTicket, ByVal proyectoID As Integer, ByVal PlazaID As String, ByVal Sucursal As String, ByVal fecha As Date, ByVal TipoLoteID As Integer, ByVal Resp As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
        ' Sends the same seven values in the same order as PC_GetLotXSuc.
        Return Me.BeginInvoke("PC_GetLotXSuc", New Object() {ticket, proyectoID, PlazaID, Sucursal, fecha, TipoLoteID, Resp}, callback, asyncState)
    End Function
    
    '''<remarks/>
    Public Function EndPC_GetLotXSuc(ByVal asyncResult As System.IAsyncResult, ByRef Resp As String) As System.Data.DataSet
        ' Rethrows any error of the request and waits if it is still running.
        Dim results() As Object = Me.EndInvoke(asyncResult)
        Resp = CType(results(1),String)
        Return CType(results(0),System.Data.DataSet)
    End Function
    
    '''<remarks/>
    Public Overloads Sub PC_GetLotXSucAsync(ByVal ticket As IDTicket, ByVal proyectoID As Integer, ByVal PlazaID As String, ByVal Sucursal As String, ByVal fecha As Date, ByVal TipoLoteID As Integer, ByVal Resp As String)
        ' Forwards with Nothing as userState.
        Me.PC_GetLotXSucAsync(ticket, proyectoID, PlazaID, Sucursal, fecha, TipoLoteID, Resp, Nothing)
    End Sub
    
    '''<remarks/>
    Public Overloads Sub PC_GetLotXSucAsync(ByVal ticket As IDTicket, ByVal proyectoID As Integer, ByVal PlazaID As String, ByVal Sucursal As String, ByVal fecha As Date, ByVal TipoLoteID As Integer, ByVal Resp As String, ByVal userState As Object)
        ' The completion delegate is created once per instance.
        If (Me.PC_GetLotXSucOperationCompleted Is Nothing) Then
            Me.PC_GetLotXSucOperationCompleted = AddressOf Me.OnPC_GetLotXSucOperationCompleted
        End If
        ' Completion arrives through OnPC_GetLotXSucOperationCompleted on the captured
        ' synchronization context.
        Me.InvokeAsync("PC_GetLotXSuc", New Object() {ticket, proyectoID, PlazaID, Sucursal, fecha, TipoLoteID, Resp}, Me.PC_GetLotXSucOperationCompleted, userState)
    End Sub
    
    Private Sub OnPC_GetLotXSucOperationCompleted(ByVal arg As Object)
        ' Raises nothing when PC_GetLotXSucCompleted has no handlers.
        If (Not (Me.PC_GetLotXSucCompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            RaiseEvent PC_GetLotXSucCompleted(Me, New PC_GetLotXSucCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    '''<remarks/>
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/PC_GetPaginas", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
    Public Function PC_GetPaginas(ByVal ticket As IDTicket, ByVal proyectoID As Integer) As System.Data.DataSet
        ' This operation has no Resp, so only the ticket and proyectoID are sent and the results
        ' array holds the return value alone.
        Dim results() As Object = Me.Invoke("PC_GetPaginas", New Object() {ticket, proyectoID})
        ' Only index 0 exists here. Reading index 1, as the other operations do, would throw
        ' IndexOutOfRangeException.
        Return CType(results(0),System.Data.DataSet)
    End Function
    
    '''<remarks/>
    Public Function BeginPC_GetPaginas(ByVal ticket As IDTicket, ByVal proyectoID As Integer, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
        ' A two-value request, with no Resp to pass or recover.
        Return Me.BeginInvoke("PC_GetPaginas", New Object() {ticket, proyectoID}, callback, asyncState)
    End Function
    
    '''<remarks/>
    Public Function EndPC_GetPaginas(ByVal asyncResult As System.IAsyncResult) As System.Data.DataSet
        ' Rethrows any failure of the call and waits if it is still running.
        Dim results() As Object = Me.EndInvoke(asyncResult)
        ' Returns the DataSet at index 0, the sole element of the results array.
        Return CType(results(0),System.Data.DataSet)
    End Function
    
    '''<remarks/>
    Public Overloads Sub PC_GetPaginasAsync(ByVal ticket As IDTicket, ByVal proyectoID As Integer)
        ' Forwards with Nothing as userState.
        Me.PC_GetPaginasAsync(ticket, proyectoID, Nothing)
    End Sub
    
    '''<remarks/>
    Public Overloads Sub PC_GetPaginasAsync(ByVal ticket As IDTicket, ByVal proyectoID As Integer, ByVal userState As Object)
        ' The completion delegate is set on first use and then reused.
        If (Me.PC_GetPaginasOperationCompleted Is Nothing) Then
            Me.PC_GetPaginasOperationCompleted = AddressOf Me.OnPC_GetPaginasOperationCompleted
        End If
        ' Starts the two-value request. The DataSet is delivered through the delegate stored above
        ' rather than returned.
        Me.InvokeAsync("PC_GetPaginas", New Object() {ticket, proyectoID}, Me.PC_GetPaginasOperationCompleted, userState)
    End Sub
    
End Class
