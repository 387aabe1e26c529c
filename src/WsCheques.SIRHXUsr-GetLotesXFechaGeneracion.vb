' Calls a set of remote SOAP operations, each offered four ways: a blocking method, a Begin/End
' pair, and two event-based Async overloads that feed a private completion handler. Every path
' packs its arguments into an Object array in the same order as the attributed method's parameters
' and hands it, with the operation name, to the SoapHttpClientProtocol base. The base serializes
' the request and returns the reply values as an array whose first element is cast to the method's
' return type. Per-operation delegate fields are created on first asynchronous use and then
' reused, and each End call needs the IAsyncResult from its matching Begin call.
Option Strict Off
Option Explicit On

Imports System.ComponentModel
Imports System.Web.Services
Imports System.Web.Services.Protocols
Imports System.Xml.Serialization


Partial Public Class WsCheques
    Inherits System.Web.Services.Protocols.SoapHttpClientProtocol
    
    '''<remarks/>
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/SIRHXUsr", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
    Public Function SIRHXUsr(ByVal ticket As IDTicket, ByVal proyectoID As Integer, ByVal UserID As String) As System.Data.DataSet
        ' Invoke finds the operation by this string among the class's methods that carry
        ' SoapDocumentMethodAttribute, so it must equal the method name exactly. The array is
        ' matched to that method's parameters by position, so reordering either side sends values
        ' under the wrong element names. The call blocks until the reply arrives; a SOAP fault
        ' surfaces as a SoapException and transport failures as a WebException.
        Dim results() As Object = Me.Invoke("SIRHXUsr", New Object() {ticket, proyectoID, UserID})
        ' The reply's return value sits at index 0 of the results array, with any out parameters
        ' after it. The DataSet is rebuilt on the client from the response XML, so edits made to
        ' it stay local.
        Return CType(results(0),System.Data.DataSet)
    End Function
    
    '''<remarks/>
    Public Function BeginSIRHXUsr(ByVal ticket As IDTicket, ByVal proyectoID As Integer, ByVal UserID As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
        ' Starts the same request without blocking, with the same name and argument order as
        ' SIRHXUsr. The returned IAsyncResult must later be passed to EndSIRHXUsr, from the
        ' callback or elsewhere, or the outcome is never read.
        Return Me.BeginInvoke("SIRHXUsr", New Object() {ticket, proyectoID, UserID}, callback, asyncState)
    End Function
    
    '''<remarks/>
    Public Function EndSIRHXUsr(ByVal asyncResult As System.IAsyncResult) As System.Data.DataSet
        ' EndInvoke waits if the call is still running and rethrows any failure from it, so errors
        ' from a Begin call surface only at this point. The handle must come from BeginSIRHXUsr,
        ' because index 0 is cast to DataSet.
        Dim results() As Object = Me.EndInvoke(asyncResult)
        Return CType(results(0),System.Data.DataSet)
    End Function
    
    '''<remarks/>
    Public Overloads Sub SIRHXUsrAsync(ByVal ticket As IDTicket, ByVal proyectoID As Integer, ByVal UserID As String)
        ' Passing Nothing as the state makes the completion event report UserState as Nothing, so
        ' the caller cannot single this call out from other state-less ones, nor cancel it alone
        ' through CancelAsync.
        Me.SIRHXUsrAsync(ticket, proyectoID, UserID, Nothing)
    End Sub
    
    '''<remarks/>
    Public Overloads Sub SIRHXUsrAsync(ByVal ticket As IDTicket, ByVal proyectoID As Integer, ByVal UserID As String, ByVal userState As Object)
        ' The completion delegate is created only on the first asynchronous call and kept in this
        ' field. Every later SIRHXUsrAsync call on this instance reuses the same
        ' SendOrPostCallback instead of allocating a new one.
        If (Me.SIRHXUsrOperationCompleted Is Nothing) Then
            Me.SIRHXUsrOperationCompleted = AddressOf Me.OnSIRHXUsrOperationCompleted
        End If
        ' InvokeAsync returns at once. When the reply arrives, the base class posts the handler
        ' through the SynchronizationContext that was current here, so a call started on a UI
        ' thread raises its event on that thread. The userState is the key CancelAsync uses, so
        ' overlapping calls need distinct state objects.
        Me.InvokeAsync("SIRHXUsr", New Object() {ticket, proyectoID, UserID}, Me.SIRHXUsrOperationCompleted, userState)
    End Sub
    
    ''' <summary>
    ''' The parameter is typed Object because the handler has to match SendOrPostCallback. The base
    ''' class passes an InvokeCompletedEventArgs, which the cast below relies on.
    ''' </summary>
    Private Sub OnSIRHXUsrOperationCompleted(ByVal arg As Object)
        ' SIRHXUsrCompletedEvent is the hidden backing field of the SIRHXUsrCompleted event. When
        ' nobody has subscribed, the reply, including any error, is dropped without notice.
        If (Not (Me.SIRHXUsrCompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            ' Failures are not thrown here but carried in Error, and Cancelled is set after
            ' CancelAsync. Subscribers should check both before using the Results passed on.
            RaiseEvent SIRHXUsrCompleted(Me, New SIRHXUsrCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    '''<remarks/>
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/TransitaLote", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
    Public Function TransitaLote(ByVal ticket As IDTicket, ByVal proyectoID As Integer, ByVal loteID As Integer, ByVal estadoID As Integer) As Integer
        ' The four values travel as child elements named after the parameters. XML names are
        ' case-sensitive, so this operation sends its lot element as loteID while the later
        ' operations send LoteID; renaming a parameter changes what the service receives.
        Dim results() As Object = Me.Invoke("TransitaLote", New Object() {ticket, proyectoID, loteID, estadoID})
        ' CType unboxes the integer reply. Should the first element be Nothing, the conversion
        ' yields 0 rather than throwing, so a 0 result may also come from an empty reply.
        Return CType(results(0),Integer)
    End Function
    
    '''<remarks/>
    Public Function BeginTransitaLote(ByVal ticket As IDTicket, ByVal proyectoID As Integer, ByVal loteID As Integer, ByVal estadoID As Integer, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
        ' The argument array is the same as TransitaLote's. Keeping the three copies of this array
        ' identical in order is what keeps the synchronous, Begin and Async paths sending the same
        ' request.
        Return Me.BeginInvoke("TransitaLote", New Object() {ticket, proyectoID, loteID, estadoID}, callback, asyncState)
    End Function
    
    '''<remarks/>
    Public Function EndTransitaLote(ByVal asyncResult As System.IAsyncResult) As Integer
        ' Rethrows any failure of the background call. The IAsyncResult must come from
        ' BeginTransitaLote, since the result is unboxed as Integer.
        Dim results() As Object = Me.EndInvoke(asyncResult)
        Return CType(results(0),Integer)
    End Function
    
    '''<remarks/>
    Public Overloads Sub TransitaLoteAsync(ByVal ticket As IDTicket, ByVal proyectoID As Integer, ByVal loteID As Integer, ByVal estadoID As Integer)
        ' Forwards to the five-argument overload with no state object, so the completion event
        ' reports UserState as Nothing.
        Me.TransitaLoteAsync(ticket, proyectoID, loteID, estadoID, Nothing)
    End Sub
    
    '''<remarks/>
    Public Overloads Sub TransitaLoteAsync(ByVal ticket As IDTicket, ByVal proyectoID As Integer, ByVal loteID As Integer, ByVal estadoID As Integer, ByVal userState As Object)
        ' Set once per proxy instance; the field is shared by every TransitaLoteAsync call on it.
        If (Me.TransitaLoteOperationCompleted Is Nothing) Then
            Me.TransitaLoteOperationCompleted = AddressOf Me.OnTransitaLoteOperationCompleted
        End If
        ' Returns before the service answers. The outcome reaches callers only through the
        ' TransitaLoteCompleted event raised by the handler below.
        Me.InvokeAsync("TransitaLote", New Object() {ticket, proyectoID, loteID, estadoID}, Me.TransitaLoteOperationCompleted, userState)
    End Sub
    
    Private Sub OnTransitaLoteOperationCompleted(ByVal arg As Object)
        ' With no subscriber, the integer reply and any error are discarded.
        If (Not (Me.TransitaLoteCompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            ' The event arguments wrap the raw Results array, the Error, the Cancelled flag and
            ' the caller's userState, exactly as the base class delivered them.
            RaiseEvent TransitaLoteCompleted(Me, New TransitaLoteCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    '''<remarks/>
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/GetInfoLote", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
    Public Function GetInfoLote(ByVal ticket As IDTicket, ByVal proyectoID As Integer, ByVal LoteID As Integer) As System.Data.DataSet
        ' Sends three values, the last as a LoteID element. The DataSet in the reply carries its
        ' own schema, so its tables and columns are whatever the service returns for that lot.
        Dim results() As Object = Me.Invoke("GetInfoLote", New Object() {ticket, proyectoID, LoteID})
        ' A Nothing reply element gives Nothing here, so callers should check the value before
        ' touching its Tables.
        Return CType(results(0),System.Data.DataSet)
    End Function
    
    '''<remarks/>
    Public Function BeginGetInfoLote(ByVal ticket As IDTicket, ByVal proyectoID As Integer, ByVal LoteID As Integer, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
        ' Non-blocking start of GetInfoLote; pair it with EndGetInfoLote.
        Return Me.BeginInvoke("GetInfoLote", New Object() {ticket, proyectoID, LoteID}, callback, asyncState)
    End Function
    
    '''<remarks/>
    Public Function EndGetInfoLote(ByVal asyncResult As System.IAsyncResult) As System.Data.DataSet
        ' Blocks until the call is done and rethrows any failure raised while it ran in the
        ' background.
        Dim results() As Object = Me.EndInvoke(asyncResult)
        Return CType(results(0),System.Data.DataSet)
    End Function
    
    '''<remarks/>
    Public Overloads Sub GetInfoLoteAsync(ByVal ticket As IDTicket, ByVal proyectoID As Integer, ByVal LoteID As Integer)
        ' With no state object, the completion cannot be told apart from other state-less
        ' GetInfoLoteAsync calls.
        Me.GetInfoLoteAsync(ticket, proyectoID, LoteID, Nothing)
    End Sub
    
    '''<remarks/>
    Public Overloads Sub GetInfoLoteAsync(ByVal ticket As IDTicket, ByVal proyectoID As Integer, ByVal LoteID As Integer, ByVal userState As Object)
        ' Uses the same lazy setup as the other operations; the handler stays attached to this
        ' proxy for as long as the proxy lives.
        If (Me.GetInfoLoteOperationCompleted Is Nothing) Then
            Me.GetInfoLoteOperationCompleted = AddressOf Me.OnGetInfoLoteOperationCompleted
        End If
        ' Completion is posted to the captured SynchronizationContext, or runs on a thread-pool
        ' thread when there was none.
        Me.InvokeAsync("GetInfoLote", New Object() {ticket, proyectoID, LoteID}, Me.GetInfoLoteOperationCompleted, userState)
    End Sub
    
    Private Sub OnGetInfoLoteOperationCompleted(ByVal arg As Object)
        ' Checking for subscribers before the cast means unobserved calls allocate no event
        ' arguments.
        If (Not (Me.GetInfoLoteCompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            ' The event is raised on the context that started GetInfoLoteAsync.
            RaiseEvent GetInfoLoteCompleted(Me, New GetInfoLoteCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    '''<remarks/>
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/NuevoLoteCheques", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
    Public Function NuevoLoteCheques(ByVal ticket As IDTicket, ByVal proyectoID As Integer, ByVal LoteCheques As CLoteCheques) As Integer
        ' XmlSerializer turns the CLoteCheques argument into a nested element built from its
        ' public read/write members. Data held only in private fields or read-only properties
        ' never reaches the service.
        Dim results() As Object = Me.Invoke("NuevoLoteCheques", New Object() {ticket, proyectoID, LoteCheques})
        ' The integer at index 0 is returned exactly as received, with no check here.
        Return CType(results(0),Integer)
    End Function
    
    '''<remarks/>
    Public Function BeginNuevoLoteCheques(ByVal ticket As IDTicket, ByVal proyectoID As Integer, ByVal LoteCheques As CLoteCheques, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
        ' Starts the upload without blocking; pair it with EndNuevoLoteCheques.
        Return Me.BeginInvoke("NuevoLoteCheques", New Object() {ticket, proyectoID, LoteCheques}, callback, asyncState)
    End Function
    
    '''<remarks/>
    Public Function EndNuevoLoteCheques(ByVal asyncResult As System.IAsyncResult) As Integer
        ' Any fault from the service appears as an exception here, not in BeginNuevoLoteCheques.
        Dim results() As Object = Me.EndInvoke(asyncResult)
        Return CType(results(0),Integer)
    End Function
    
    '''<remarks/>
    Public Overloads Sub NuevoLoteChequesAsync(ByVal ticket As IDTicket, ByVal proyectoID As Integer, ByVal LoteCheques As CLoteCheques)
        ' No state object is given, so the event's UserState is Nothing.
        Me.NuevoLoteChequesAsync(ticket, proyectoID, LoteCheques, Nothing)
    End Sub
    
    '''<remarks/>
    Public Overloads Sub NuevoLoteChequesAsync(ByVal ticket As IDTicket, ByVal proyectoID As Integer, ByVal LoteCheques As CLoteCheques, ByVal userState As Object)
        ' This field is reused by every NuevoLoteChequesAsync call on this instance.
        If (Me.NuevoLoteChequesOperationCompleted Is Nothing) Then
            Me.NuevoLoteChequesOperationCompleted = AddressOf Me.OnNuevoLoteChequesOperationCompleted
        End If
        ' Returns immediately; NuevoLoteChequesCompleted carries the outcome.
        Me.InvokeAsync("NuevoLoteCheques", New Object() {ticket, proyectoID, LoteCheques}, Me.NuevoLoteChequesOperationCompleted, userState)
    End Sub
    
    Private Sub OnNuevoLoteChequesOperationCompleted(ByVal arg As Object)
        ' With no subscriber, the reply is dropped.
        If (Not (Me.NuevoLoteChequesCompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            RaiseEvent NuevoLoteChequesCompleted(Me, New NuevoLoteChequesCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    '''<remarks/>
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/CierraLote", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
    Public Function CierraLote(ByVal ticket As IDTicket, ByVal proyectoID As Integer, ByVal LoteID As Integer) As Integer
        ' CierraLote and CierraLoteRemesas take the same arguments and differ only in the
        ' operation name string and SOAP action. Copying one into the other without changing the
        ' string silently calls the wrong service operation.
        Dim results() As Object = Me.Invoke("CierraLote", New Object() {ticket, proyectoID, LoteID})
        ' A Nothing reply element would convert to 0 here.
        Return CType(results(0),Integer)
    End Function
    
    '''<remarks/>
    Public Function BeginCierraLote(ByVal ticket As IDTicket, ByVal proyectoID As Integer, ByVal LoteID As Integer, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
        ' Begin half of CierraLote; its IAsyncResult goes to EndCierraLote.
        Return Me.BeginInvoke("CierraLote", New Object() {ticket, proyectoID, LoteID}, callback, asyncState)
    End Function
    
    '''<remarks/>
    Public Function EndCierraLote(ByVal asyncResult As System.IAsyncResult) As Integer
        ' Rethrows failures of the background call at this point.
        Dim results() As Object = Me.EndInvoke(asyncResult)
        Return CType(results(0),Integer)
    End Function
    
    '''<remarks/>
    Public Overloads Sub CierraLoteAsync(ByVal ticket As IDTicket, ByVal proyectoID As Integer, ByVal LoteID As Integer)
        Me.CierraLoteAsync(ticket, proyectoID, LoteID, Nothing)
    End Sub
    
    '''<remarks/>
    Public Overloads Sub CierraLoteAsync(ByVal ticket As IDTicket, ByVal proyectoID As Integer, ByVal LoteID As Integer, ByVal userState As Object)
        ' The delegate is created lazily, as for the other operations.
        If (Me.CierraLoteOperationCompleted Is Nothing) Then
            Me.CierraLoteOperationCompleted = AddressOf Me.OnCierraLoteOperationCompleted
        End If
        ' The call returns before the service replies.
        Me.InvokeAsync("CierraLote", New Object() {ticket, proyectoID, LoteID}, Me.CierraLoteOperationCompleted, userState)
    End Sub
    
    Private Sub OnCierraLoteOperationCompleted(ByVal arg As Object)
        ' The result is dropped when the event has no subscriber.
        If (Not (Me.CierraLoteCompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            RaiseEvent CierraLoteCompleted(Me, New CierraLoteCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    '''<remarks/>
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/CierraLoteRemesas", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
    Public Function CierraLoteRemesas(ByVal ticket As IDTicket, ByVal proyectoID As Integer, ByVal LoteID As Integer) As Integer
        ' Same shape as CierraLote, but this name addresses the CierraLoteRemesas operation.
        Dim results() As Object = Me.Invoke("CierraLoteRemesas", New Object() {ticket, proyectoID, LoteID})
        Return CType(results(0),Integer)
    End Function
    
    '''<remarks/>
    Public Function BeginCierraLoteRemesas(ByVal ticket As IDTicket, ByVal proyectoID As Integer, ByVal LoteID As Integer, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
        ' The three values must stay in the order used by the synchronous call.
        Return Me.BeginInvoke("CierraLoteRemesas", New Object() {ticket, proyectoID, LoteID}, callback, asyncState)
    End Function
    
    '''<remarks/>
    Public Function EndCierraLoteRemesas(ByVal asyncResult As System.IAsyncResult) As Integer
        ' Any failure recorded by BeginCierraLoteRemesas is rethrown here.
        Dim results() As Object = Me.EndInvoke(asyncResult)
        Return CType(results(0),Integer)
    End Function
    
    '''<remarks/>
    Public Overloads Sub CierraLoteRemesasAsync(ByVal ticket As IDTicket, ByVal proyectoID As Integer, ByVal LoteID As Integer)
        Me.CierraLoteRemesasAsync(ticket, proyectoID, LoteID, Nothing)
    End Sub
    
    '''<remarks/>
    Public Overloads Sub CierraLoteRemesasAsync(ByVal ticket As IDTicket, ByVal proyectoID As Integer, ByVal LoteID As Integer, ByVal userState As Object)
        ' Filled on first use and kept for later CierraLoteRemesasAsync calls.
        If (Me.CierraLoteRemesasOperationCompleted Is Nothing) Then
            Me.CierraLoteRemesasOperationCompleted = AddressOf Me.OnCierraLoteRemesasOperationCompleted
        End If
        ' The outcome arrives only through CierraLoteRemesasCompleted.
        Me.InvokeAsync("CierraLoteRemesas", New Object() {ticket, proyectoID, LoteID}, Me.CierraLoteRemesasOperationCompleted, userState)
    End Sub
    
    Private Sub OnCierraLoteRemesasOperationCompleted(ByVal arg As Object)
        ' Nothing is raised when no handler is attached.
        If (Not (Me.CierraLoteRemesasCompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            RaiseEvent CierraLoteRemesasCompleted(Me, New CierraLoteRemesasCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    '''<remarks/>
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/AbreLote", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
    Public Function AbreLote(ByVal ticket As IDTicket, ByVal proyectoID As Integer, ByVal LoteID As Integer) As Integer
        ' Like the closing calls, this sends three values and reads one Integer back from index 0.
        Dim results() As Object = Me.Invoke("AbreLote", New Object() {ticket, proyectoID, LoteID})
        Return CType(results(0),Integer)
    End Function
    
    '''<remarks/>
    Public Function BeginAbreLote(ByVal ticket As IDTicket, ByVal proyectoID As Integer, ByVal LoteID As Integer, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
        ' Non-blocking form of AbreLote, ended by EndAbreLote.
        Return Me.BeginInvoke("AbreLote", New Object() {ticket, proyectoID, LoteID}, callback, asyncState)
    End Function
    
    '''<remarks/>
    Public Function EndAbreLote(ByVal asyncResult As System.IAsyncResult) As Integer
        ' Waits for completion and rethrows any error from the call.
        Dim results() As Object = Me.EndInvoke(asyncResult)
        Return CType(results(0),Integer)
    End Function
    
    '''<remarks/>
    Public Overloads Sub AbreLoteAsync(ByVal ticket As IDTicket, ByVal proyectoID As Integer, ByVal LoteID As Integer)
        Me.AbreLoteAsync(ticket, proyectoID, LoteID, Nothing)
    End Sub
    
    '''<remarks/>
    Public Overloads Sub AbreLoteAsync(ByVal ticket As IDTicket, ByVal proyectoID As Integer, ByVal LoteID As Integer, ByVal userState As Object)
        ' Lazily stores the completion delegate for reuse by later calls.
        If (Me.AbreLoteOperationCompleted Is Nothing) Then
            Me.AbreLoteOperationCompleted = AddressOf Me.OnAbreLoteOperationCompleted
        End If
        ' Returns immediately; AbreLoteCompleted reports the result.
        Me.InvokeAsync("AbreLote", New Object() {ticket, proyectoID, LoteID}, Me.AbreLoteOperationCompleted, userState)
    End Sub
    
    Private Sub OnAbreLoteOperationCompleted(ByVal arg As Object)
        ' An unobserved reply is discarded.
        If (Not (Me.AbreLoteCompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            RaiseEvent AbreLoteCompleted(Me, New AbreLoteCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    '''<remarks/>
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/AbreLoteRemesas", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
    Public Function AbreLoteRemesas(ByVal ticket As IDTicket, ByVal proyectoID As Integer, ByVal LoteID As Integer) As Integer
        ' Pairs with AbreLote the way CierraLoteRemesas pairs with CierraLote; only the operation
        ' string tells them apart.
        Dim results() As Object = Me.Invoke("AbreLoteRemesas", New Object() {ticket, proyectoID, LoteID})
        Return CType(results(0),Integer)
    End Function
    
    '''<remarks/>
    Public Function BeginAbreLoteRemesas(ByVal ticket As IDTicket, ByVal proyectoID As Integer, ByVal LoteID As Integer, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
        ' Same argument order as AbreLoteRemesas.
        Return Me.BeginInvoke("AbreLoteRemesas", New Object() {ticket, proyectoID, LoteID}, callback, asyncState)
    End Function
    
    '''<remarks/>
    Public Function EndAbreLoteRemesas(ByVal asyncResult As System.IAsyncResult) As Integer
        ' The IAsyncResult must come from BeginAbreLoteRemesas.
        Dim results() As Object = Me.EndInvoke(asyncResult)
        Return CType(results(0),Integer)
    End Function
    
    '''<remarks/>
    Public Overloads Sub AbreLoteRemesasAsync(ByVal ticket As IDTicket, ByVal proyectoID As Integer, ByVal LoteID As Integer)
        Me.AbreLoteRemesasAsync(ticket, proyectoID, LoteID, Nothing)
    End Sub
    
    '''<remarks/>
    Public Overloads Sub AbreLoteRemesasAsync(ByVal ticket As IDTicket, ByVal proyectoID As Integer, ByVal LoteID As Integer, ByVal userState As Object)
        ' The delegate is created once and reused.
        If (Me.AbreLoteRemesasOperationCompleted Is Nothing) Then
            Me.AbreLoteRemesasOperationCompleted = AddressOf Me.OnAbreLoteRemesasOperationCompleted
        End If
        ' Completion is posted through the captured SynchronizationContext.
        Me.InvokeAsync("AbreLoteRemesas", New Object() {ticket, proyectoID, LoteID}, Me.AbreLoteRemesasOperationCompleted, userState)
    End Sub
    
    Private Sub OnAbreLoteRemesasOperationCompleted(ByVal arg As Object)
        ' Skips building event arguments when nobody listens.
        If (Not (Me.AbreLoteRemesasCompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            RaiseEvent AbreLoteRemesasCompleted(Me, New AbreLoteRemesasCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    '''<remarks/>
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/CierraLotes", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
    Public Function CierraLotes(ByVal ticket As IDTicket, ByVal proyectoID As Integer, ByVal Fecha As Date, ByVal Sucursal As Integer) As Integer
        ' Fecha is written as an XML dateTime. XmlSerializer adds an offset for a Local value, a Z
        ' suffix for Utc and nothing for Unspecified, so the Kind of the Date passed affects what
        ' the service reads.
        Dim results() As Object = Me.Invoke("CierraLotes", New Object() {ticket, proyectoID, Fecha, Sucursal})
        ' A Nothing reply element would convert to 0.
        Return CType(results(0),Integer)
    End Function
    
    '''<remarks/>
    Public Function BeginCierraLotes(ByVal ticket As IDTicket, ByVal proyectoID As Integer, ByVal Fecha As Date, ByVal Sucursal As Integer, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
        ' Fecha is boxed into the array here, so later changes to the caller's variable do not
        ' alter the request.
        Return Me.BeginInvoke("CierraLotes", New Object() {ticket, proyectoID, Fecha, Sucursal}, callback, asyncState)
    End Function
    
    '''<remarks/>
    Public Function EndCierraLotes(ByVal asyncResult As System.IAsyncResult) As Integer
        ' Rethrows any failure from BeginCierraLotes.
        Dim results() As Object = Me.EndInvoke(asyncResult)
        Return CType(results(0),Integer)
    End Function
    
    '''<remarks/>
    Public Overloads Sub CierraLotesAsync(ByVal ticket As IDTicket, ByVal proyectoID As Integer, ByVal Fecha As Date, ByVal Sucursal As Integer)
        ' No state object, so UserState is Nothing in the completion event.
        Me.CierraLotesAsync(ticket, proyectoID, Fecha, Sucursal, Nothing)
    End Sub
    
    '''<remarks/>
    Public Overloads Sub CierraLotesAsync(ByVal ticket As IDTicket, ByVal proyectoID As Integer, ByVal Fecha As Date, ByVal Sucursal As Integer, ByVal userState As Object)
        ' Shared by every CierraLotesAsync call on this proxy.
        If (Me.CierraLotesOperationCompleted Is Nothing) Then
            Me.CierraLotesOperationCompleted = AddressOf Me.OnCierraLotesOperationCompleted
        End If
        ' The Date's Kind handling is the same as in the synchronous call.
        Me.InvokeAsync("CierraLotes", New Object() {ticket, proyectoID, Fecha, Sucursal}, Me.CierraLotesOperationCompleted, userState)
    End Sub
    
    Private Sub OnCierraLotesOperationCompleted(ByVal arg As Object)
        ' With no subscriber, the result is discarded.
        If (Not (Me.CierraLotesCompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            RaiseEvent CierraLotesCompleted(Me, New CierraLotesCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    '''<remarks/>
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/GetLotesXFecha", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
    Public Function GetLotesXFecha(ByVal ticket As IDTicket, ByVal proyectoID As Integer, ByVal Fecha As Date, ByVal Sucursal As Integer, ByVal TipoLoteID As Integer, ByVal monedaID As Integer) As System.Data.DataSet
        ' Sends six values. monedaID is the only one that GetLotesXFechaRemesas does not take, and
        ' its element name keeps the lower-case first letter.
        Dim results() As Object = Me.Invoke("GetLotesXFecha", New Object() {ticket, proyectoID, Fecha, Sucursal, TipoLoteID, monedaID})
        ' The DataSet is built locally from the reply's schema and data.
        Return CType(results(0),System.Data.DataSet)
    End Function
    
    '''<remarks/>
    Public Function BeginGetLotesXFecha(ByVal ticket As IDTicket, ByVal proyectoID As Integer, ByVal Fecha As Date, ByVal Sucursal As Integer, ByVal TipoLoteID As Integer, ByVal monedaID As Integer, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
        ' The order must match GetLotesXFecha's parameter list, since Invoke maps the array by
        ' position.
        Return Me.BeginInvoke("GetLotesXFecha", New Object() {ticket, proyectoID, Fecha, Sucursal, TipoLoteID, monedaID}, callback, asyncState)
    End Function
    
    '''<remarks/>
    Public Function EndGetLotesXFecha(ByVal asyncResult As System.IAsyncResult) As System.Data.DataSet
        ' The handle must come from BeginGetLotesXFecha.
        Dim results() As Object = Me.EndInvoke(asyncResult)
        Return CType(results(0),System.Data.DataSet)
    End Function
    
    '''<remarks/>
    Public Overloads Sub GetLotesXFechaAsync(ByVal ticket As IDTicket, ByVal proyectoID As Integer, ByVal Fecha As Date, ByVal Sucursal As Integer, ByVal TipoLoteID As Integer, ByVal monedaID As Integer)
        ' Forwards with Nothing as the state object.
        Me.GetLotesXFechaAsync(ticket, proyectoID, Fecha, Sucursal, TipoLoteID, monedaID, Nothing)
    End Sub
    
    '''<remarks/>
    Public Overloads Sub GetLotesXFechaAsync(ByVal ticket As IDTicket, ByVal proyectoID As Integer, ByVal Fecha As Date, ByVal Sucursal As Integer, ByVal TipoLoteID As Integer, ByVal monedaID As Integer, ByVal userState As Object)
        ' Set on first use and reused afterwards.
        If (Me.GetLotesXFechaOperationCompleted Is Nothing) Then
            Me.GetLotesXFechaOperationCompleted = AddressOf Me.OnGetLotesXFechaOperationCompleted
        End If
        ' Six values, in the same order as the synchronous call.
        Me.InvokeAsync("GetLotesXFecha", New Object() {ticket, proyectoID, Fecha, Sucursal, TipoLoteID, monedaID}, Me.GetLotesXFechaOperationCompleted, userState)
    End Sub
    
    Private Sub OnGetLotesXFechaOperationCompleted(ByVal arg As Object)
        ' The reply is dropped when the event has no handler.
        If (Not (Me.GetLotesXFechaCompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            ' Error and Cancelled must be checked before the Results are used.
            RaiseEvent GetLotesXFechaCompleted(Me, New GetLotesXFechaCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    '''<remarks/>
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/GetLotesXFechaRemesas", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
    Public Function GetLotesXFechaRemesas(ByVal ticket As IDTicket, ByVal proyectoID As Integer, ByVal Fecha As Date, ByVal Sucursal As Integer, ByVal TipoLoteID As Integer) As System.Data.DataSet
        ' Sends five values without monedaID; the service receives only these elements, in this
        ' order.
        Dim results() As Object = Me.Invoke("GetLotesXFechaRemesas", New Object() {ticket, proyectoID, Fecha, Sucursal, TipoLoteID})
        Return CType(results(0),System.Data.DataSet)
    End Function
    
    '''<remarks/>
    Public Function BeginGetLotesXFechaRemesas(ByVal ticket As IDTicket, ByVal proyectoID As Integer, ByVal Fecha As Date, ByVal Sucursal As Integer, ByVal TipoLoteID As Integer, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
        ' This array must match the five-value array in GetLotesXFechaRemesas.
        Return Me.BeginInvoke("GetLotesXFechaRemesas", New Object() {ticket, proyectoID, Fecha, Sucursal, TipoLoteID}, callback, asyncState)
    End Function
    
    '''<remarks/>
    Public Function EndGetLotesXFechaRemesas(ByVal asyncResult As System.IAsyncResult) As System.Data.DataSet
        ' Rethrows any error from the background call.
        Dim results() As Object = Me.EndInvoke(asyncResult)
        Return CType(results(0),System.Data.DataSet)
    End Function
    
    '''<remarks/>
    Public Overloads Sub GetLotesXFechaRemesasAsync(ByVal ticket As IDTicket, ByVal proyectoID As Integer, ByVal Fecha As Date, ByVal Sucursal As Integer, ByVal TipoLoteID As Integer)
        ' No state object, so the event cannot identify this call.
        Me.GetLotesXFechaRemesasAsync(ticket, proyectoID, Fecha, Sucursal, TipoLoteID, Nothing)
    End Sub
    
    '''<remarks/>
    Public Overloads Sub GetLotesXFechaRemesasAsync(ByVal ticket As IDTicket, ByVal proyectoID As Integer, ByVal Fecha As Date, ByVal Sucursal As Integer, ByVal TipoLoteID As Integer, ByVal userState As Object)
        ' The delegate is created on first use and then kept.
        If (Me.GetLotesXFechaRemesasOperationCompleted Is Nothing) Then
            Me.GetLotesXFechaRemesasOperationCompleted = AddressOf Me.OnGetLotesXFechaRemesasOperationCompleted
        End If
        ' Returns before the reply arrives.
        Me.InvokeAsync("GetLotesXFechaRemesas", New Object() {ticket, proyectoID, Fecha, Sucursal, TipoLoteID}, Me.GetLotesXFechaRemesasOperationCompleted, userState)
    End Sub
    
    Private Sub OnGetLotesXFechaRemesasOperationCompleted(ByVal arg As Object)
        ' The result is discarded without subscribers.
        If (Not (Me.GetLotesXFechaRemesasCompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            RaiseEvent GetLotesXFechaRemesasCompleted(Me, New GetLotesXFechaRemesasCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    '''<remarks/>
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/GetLotesXFechaGeneracion", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
    Public Function GetLotesXFechaGeneracion(ByVal ticket As IDTicket, ByVal proyectoID As Integer, ByVal Fecha As Date, ByVal Sucursal As Integer, ByVal TipoLoteID As Integer, ByVal EstadoID As Integer) As System.Data.DataSet
        ' EstadoID takes the sixth position, where GetLotesXFecha sends monedaID, and it travels
        ' as an element named EstadoID.
        Dim results() As Object = Me.Invoke("GetLotesXFechaGeneracion", New Object() {ticket, proyectoID, Fecha, Sucursal, TipoLoteID, EstadoID})
        ' A Nothing reply gives Nothing rather than an empty DataSet.
        Return CType(results(0),System.Data.DataSet)
    End Function
    
    '''<remarks/>
    Public Function BeginGetLotesXFechaGeneracion(ByVal ticket As IDTicket, ByVal proyectoID As Integer, ByVal Fecha As Date, ByVal Sucursal As Integer, ByVal TipoLoteID As Integer, ByVal EstadoID As Integer, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
        ' Keep this array identical to the synchronous one so both paths send the same request.
        Return Me.BeginInvoke("GetLotesXFechaGeneracion", New Object() {ticket, proyectoID, Fecha, Sucursal, TipoLoteID, EstadoID}, callback, asyncState)
    End Function
    
    '''<remarks/>
    Public Function EndGetLotesXFechaGeneracion(ByVal asyncResult As System.IAsyncResult) As System.Data.DataSet
        ' Blocks if needed and rethrows any failure from BeginGetLotesXFechaGeneracion.
        Dim results() As Object = Me.EndInvoke(asyncResult)
        Return CType(results(0),System.Data.DataSet)
    End Function
    
    '''<remarks/>
    Public Overloads Sub GetLotesXFechaGeneracionAsync(ByVal ticket As IDTicket, ByVal proyectoID As Integer, ByVal Fecha As Date, ByVal Sucursal As Integer, ByVal TipoLoteID As Integer, ByVal EstadoID As Integer)
        ' Forwards with no state object, so completion reports UserState as Nothing.
        Me.GetLotesXFechaGeneracionAsync(ticket, proyectoID, Fecha, Sucursal, TipoLoteID, EstadoID, Nothing)
    End Sub
    
    '''<remarks/>
    Public Overloads Sub GetLotesXFechaGeneracionAsync(ByVal ticket As IDTicket, ByVal proyectoID As Integer, ByVal Fecha As Date, ByVal Sucursal As Integer, ByVal TipoLoteID As Integer, ByVal EstadoID As Integer, ByVal userState As Object)
        ' The completion delegate is created on the first call and reused for later ones on this
        ' instance.
        If (Me.GetLotesXFechaGeneracionOperationCompleted Is Nothing) Then
            Me.GetLotesXFechaGeneracionOperationCompleted = AddressOf Me.OnGetLotesXFechaGeneracionOperationCompleted
        End If
        ' Returns immediately; the reply is delivered through the stored completion delegate on
        ' the captured context.
        Me.InvokeAsync("GetLotesXFechaGeneracion", New Object() {ticket, proyectoID, Fecha, Sucursal, TipoLoteID, EstadoID}, Me.GetLotesXFechaGeneracionOperationCompleted, userState)
    End Sub
    
End Class
