' Wraps a set of SOAP web-service operations as client-side methods on a partial proxy class. Each
' operation is exposed three ways: a blocking call, a Begin/End pair following the IAsyncResult
' pattern, and an event-based Async call whose completion is raised as a ...Completed event. Every
' path packs the arguments into an Object array in declared parameter order and passes it, with
' the operation name, to the base class Invoke, BeginInvoke or InvokeAsync, which send it as a
' wrapped literal SOAP body. Replies return as an Object array with the return value in slot 0 and
' the ByRef parameters in the following slots, in declaration order, and the callers copy them
' back out. Async calls use per-operation callback fields that are set on first use, and
' completions pass through private On...OperationCompleted handlers into the public events.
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
    ''' Runs as the completion callback that InvokeAsync posts back once an asynchronous call
    ''' finishes, turning the framework's untyped argument into the operation's typed event args.
    ''' </summary>
    Private Sub OnPC_ActPagSucOperationCompleted(ByVal arg As Object)
        ' The hidden backing field VB keeps for an event is Nothing while no handler is attached,
        ' so with no subscribers the outcome, including any error, is not delivered anywhere.
        If (Not (Me.PC_ActPagSucCompletedEvent) Is Nothing) Then
            ' The parameter is typed Object, but InvokeAsync supplies InvokeCompletedEventArgs
            ' carrying the Results array, the Error, the Cancelled flag and the caller's
            ' userState.
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            ' Results, Error, Cancelled and UserState are forwarded unchanged, so subscribers can
            ' tell a failed or cancelled call from a successful one.
            RaiseEvent PC_ActPagSucCompleted(Me, New PC_ActPagSucCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    '''<remarks/>
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/PC_ActEstLot", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
    Public Function PC_ActEstLot(ByVal ticket As IDTicket, ByVal proyectoID As Integer, ByVal LoteID As Integer, ByVal TipoLoteID As Integer, ByRef Resp As String) As System.Data.DataSet
        ' Blocks the calling thread until the SOAP response arrives. Invoke finds this method's
        ' metadata by the string name, so the string must stay equal to the method name. The array
        ' must follow the declared parameter order, because those parameter names become the XML
        ' element names. Resp is sent in the request as well as read back, and a server fault is
        ' raised here as an exception rather than reported through Resp.
        Dim results() As Object = Me.Invoke("PC_ActEstLot", New Object() {ticket, proyectoID, LoteID, TipoLoteID, Resp})
        ' ByRef outputs follow the return value in the results array, so with a single ByRef
        ' parameter Resp sits at index 1. Under Option Strict Off, a Nothing in that slot simply
        ' leaves Resp as Nothing.
        Resp = CType(results(1),String)
        ' Slot 0 holds the operation's return value. The DataSet is built by deserializing the
        ' response XML, so its tables and columns depend entirely on what the service sends.
        Return CType(results(0),System.Data.DataSet)
    End Function
    
    '''<remarks/>
    Public Function BeginPC_ActEstLot(ByVal ticket As IDTicket, ByVal proyectoID As Integer, ByVal LoteID As Integer, ByVal TipoLoteID As Integer, ByVal Resp As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
        ' Starts the same request without blocking and returns the IAsyncResult that must later be
        ' passed to EndPC_ActEstLot. Resp is ByVal here because outputs only become available at
        ' End time.
        Return Me.BeginInvoke("PC_ActEstLot", New Object() {ticket, proyectoID, LoteID, TipoLoteID, Resp}, callback, asyncState)
    End Function
    
    '''<remarks/>
    Public Function EndPC_ActEstLot(ByVal asyncResult As System.IAsyncResult, ByRef Resp As String) As System.Data.DataSet
        ' EndInvoke waits if the call is still running and rethrows any failure. Call it once,
        ' with the handle from the matching Begin method.
        Dim results() As Object = Me.EndInvoke(asyncResult)
        ' Uses the same slot layout as the blocking call: 0 for the DataSet and 1 for Resp.
        Resp = CType(results(1),String)
        Return CType(results(0),System.Data.DataSet)
    End Function
    
    '''<remarks/>
    Public Overloads Sub PC_ActEstLotAsync(ByVal ticket As IDTicket, ByVal proyectoID As Integer, ByVal LoteID As Integer, ByVal TipoLoteID As Integer, ByVal Resp As String)
        ' Delegates to the full overload with Nothing as userState, so completions started through
        ' this overload carry no caller state to tell them apart.
        Me.PC_ActEstLotAsync(ticket, proyectoID, LoteID, TipoLoteID, Resp, Nothing)
    End Sub
    
    '''<remarks/>
    Public Overloads Sub PC_ActEstLotAsync(ByVal ticket As IDTicket, ByVal proyectoID As Integer, ByVal LoteID As Integer, ByVal TipoLoteID As Integer, ByVal Resp As String, ByVal userState As Object)
        ' The delegate is created on the first async call and cached in the field, so later calls
        ' reuse one callback instead of allocating a new one each time.
        If (Me.PC_ActEstLotOperationCompleted Is Nothing) Then
            Me.PC_ActEstLotOperationCompleted = AddressOf Me.OnPC_ActEstLotOperationCompleted
        End If
        ' Queues the request and returns at once. When the request finishes, the framework posts
        ' the cached callback through the synchronization context current at this call, so in a UI
        ' application the handler runs on the calling thread. userState comes back untouched in
        ' the completion args, and the framework requires a distinct userState for each call that
        ' is pending at the same time.
        Me.InvokeAsync("PC_ActEstLot", New Object() {ticket, proyectoID, LoteID, TipoLoteID, Resp}, Me.PC_ActEstLotOperationCompleted, userState)
    End Sub
    
    ''' <summary>
    ''' Completion handler for the event-based PC_ActEstLot call; it differs from the other handlers
    ''' only in the event and the args type it uses.
    ''' </summary>
    Private Sub OnPC_ActEstLotOperationCompleted(ByVal arg As Object)
        If (Not (Me.PC_ActEstLotCompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            RaiseEvent PC_ActEstLotCompleted(Me, New PC_ActEstLotCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    '''<remarks/>
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/PC_ActEstLotMin", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
    Public Function PC_ActEstLotMin(ByVal ticket As IDTicket, ByVal proyectoID As Integer, ByVal Fecha As Date, ByVal TipoLoteID As Integer, ByVal Minutos As Integer, ByRef Resp As String) As System.Data.DataSet
        ' Same request shape as PC_ActEstLot, but keyed by a date and a minutes count instead of a
        ' lot id. XmlSerializer writes the Date as an xs:dateTime, so its Kind decides whether an
        ' offset or a UTC marker is written.
        Dim results() As Object = Me.Invoke("PC_ActEstLotMin", New Object() {ticket, proyectoID, Fecha, TipoLoteID, Minutos, Resp})
        ' Resp again takes slot 1 because it is the only ByRef parameter.
        Resp = CType(results(1),String)
        Return CType(results(0),System.Data.DataSet)
    End Function
    
    '''<remarks/>
    Public Function BeginPC_ActEstLotMin(ByVal ticket As IDTicket, ByVal proyectoID As Integer, ByVal Fecha As Date, ByVal TipoLoteID As Integer, ByVal Minutos As Integer, ByVal Resp As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
        ' The argument order, with Minutos before Resp, must match the blocking method, because
        ' the framework maps the array entries onto that method's parameters by position.
        Return Me.BeginInvoke("PC_ActEstLotMin", New Object() {ticket, proyectoID, Fecha, TipoLoteID, Minutos, Resp}, callback, asyncState)
    End Function
    
    '''<remarks/>
    Public Function EndPC_ActEstLotMin(ByVal asyncResult As System.IAsyncResult, ByRef Resp As String) As System.Data.DataSet
        Dim results() As Object = Me.EndInvoke(asyncResult)
        Resp = CType(results(1),String)
        ' The cast throws InvalidCastException if slot 0 holds something other than a DataSet; a
        ' Nothing result passes through as Nothing.
        Return CType(results(0),System.Data.DataSet)
    End Function
    
    '''<remarks/>
    Public Overloads Sub PC_ActEstLotMinAsync(ByVal ticket As IDTicket, ByVal proyectoID As Integer, ByVal Fecha As Date, ByVal TipoLoteID As Integer, ByVal Minutos As Integer, ByVal Resp As String)
        ' Same pattern as the other short overloads: userState is Nothing, so a handler cannot
        ' tell this call apart from another one started the same way.
        Me.PC_ActEstLotMinAsync(ticket, proyectoID, Fecha, TipoLoteID, Minutos, Resp, Nothing)
    End Sub
    
    '''<remarks/>
    Public Overloads Sub PC_ActEstLotMinAsync(ByVal ticket As IDTicket, ByVal proyectoID As Integer, ByVal Fecha As Date, ByVal TipoLoteID As Integer, ByVal Minutos As Integer, ByVal Resp As String, ByVal userState As Object)
        ' The cached delegate belongs to this operation alone; PC_ActEstLotMin completions never
        ' go through the PC_ActEstLot handler.
        If (Me.PC_ActEstLotMinOperationCompleted Is Nothing) Then
            Me.PC_ActEstLotMinOperationCompleted = AddressOf Me.OnPC_ActEstLotMinOperationCompleted
        End If
        ' Nothing here checks Minutos, so a zero or negative value reaches the service exactly as
        ' passed.
        Me.InvokeAsync("PC_ActEstLotMin", New Object() {ticket, proyectoID, Fecha, TipoLoteID, Minutos, Resp}, Me.PC_ActEstLotMinOperationCompleted, userState)
    End Sub
    
    Private Sub OnPC_ActEstLotMinOperationCompleted(ByVal arg As Object)
        ' With no handler attached to PC_ActEstLotMinCompleted, the result of the asynchronous
        ' call is discarded here.
        If (Not (Me.PC_ActEstLotMinCompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            RaiseEvent PC_ActEstLotMinCompleted(Me, New PC_ActEstLotMinCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    '''<remarks/>
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/PC_GetRptSucursales", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
    Public Function PC_GetRptSucursales(ByVal ticket As IDTicket, ByVal proyectoID As Integer, ByVal Fecha As Date, ByRef Resp As String) As System.Data.DataSet
        ' Report request for one project and date. It takes no lot or batch type, so the array
        ' holds four entries with Resp last.
        Dim results() As Object = Me.Invoke("PC_GetRptSucursales", New Object() {ticket, proyectoID, Fecha, Resp})
        Resp = CType(results(1),String)
        Return CType(results(0),System.Data.DataSet)
    End Function
    
    '''<remarks/>
    Public Function BeginPC_GetRptSucursales(ByVal ticket As IDTicket, ByVal proyectoID As Integer, ByVal Fecha As Date, ByVal Resp As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
        ' Takes the same four values as the blocking call; Resp is sent but its returned value is
        ' only available through EndPC_GetRptSucursales.
        Return Me.BeginInvoke("PC_GetRptSucursales", New Object() {ticket, proyectoID, Fecha, Resp}, callback, asyncState)
    End Function
    
    '''<remarks/>
    Public Function EndPC_GetRptSucursales(ByVal asyncResult As System.IAsyncResult, ByRef Resp As String) As System.Data.DataSet
        ' Any failure recorded during the asynchronous call is rethrown here by EndInvoke, so on
        ' that path Resp is never assigned.
        Dim results() As Object = Me.EndInvoke(asyncResult)
        Resp = CType(results(1),String)
        Return CType(results(0),System.Data.DataSet)
    End Function
    
    '''<remarks/>
    Public Overloads Sub PC_GetRptSucursalesAsync(ByVal ticket As IDTicket, ByVal proyectoID As Integer, ByVal Fecha As Date, ByVal Resp As String)
        ' Fills in Nothing for userState and passes everything else to the full overload
        ' unchanged.
        Me.PC_GetRptSucursalesAsync(ticket, proyectoID, Fecha, Resp, Nothing)
    End Sub
    
    '''<remarks/>
    Public Overloads Sub PC_GetRptSucursalesAsync(ByVal ticket As IDTicket, ByVal proyectoID As Integer, ByVal Fecha As Date, ByVal Resp As String, ByVal userState As Object)
        If (Me.PC_GetRptSucursalesOperationCompleted Is Nothing) Then
            ' Binds the report's own completion handler, so its event args are built with
            ' PC_GetRptSucursalesCompletedEventArgs.
            Me.PC_GetRptSucursalesOperationCompleted = AddressOf Me.OnPC_GetRptSucursalesOperationCompleted
        End If
        ' The array content matches the blocking call exactly, so the service receives the same
        ' request either way.
        Me.InvokeAsync("PC_GetRptSucursales", New Object() {ticket, proyectoID, Fecha, Resp}, Me.PC_GetRptSucursalesOperationCompleted, userState)
    End Sub
    
    Private Sub OnPC_GetRptSucursalesOperationCompleted(ByVal arg As Object)
        If (Not (Me.PC_GetRptSucursalesCompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            ' Subscribers receive the raw Results array wrapped in the typed args, together with
            ' any error and the cancellation flag.
            RaiseEvent PC_GetRptSucursalesCompleted(Me, New PC_GetRptSucursalesCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    '''<remarks/>
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/PC_GetRptDiario", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
    Public Function PC_GetRptDiario(ByVal ticket As IDTicket, ByVal proyectoID As Integer, ByVal Fecha As Date, ByRef Resp As String) As System.Data.DataSet
        ' Same four-argument shape as PC_GetRptSucursales; only the operation name differs, and
        ' with it the SOAPAction and the wrapper element. If this string named the other report,
        ' Invoke would use that method's metadata and call that operation instead.
        Dim results() As Object = Me.Invoke("PC_GetRptDiario", New Object() {ticket, proyectoID, Fecha, Resp})
        Resp = CType(results(1),String)
        Return CType(results(0),System.Data.DataSet)
    End Function
    
    '''<remarks/>
    Public Function BeginPC_GetRptDiario(ByVal ticket As IDTicket, ByVal proyectoID As Integer, ByVal Fecha As Date, ByVal Resp As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
        ' Non-blocking start of the daily report request; the returned handle belongs to
        ' EndPC_GetRptDiario.
        Return Me.BeginInvoke("PC_GetRptDiario", New Object() {ticket, proyectoID, Fecha, Resp}, callback, asyncState)
    End Function
    
    '''<remarks/>
    Public Function EndPC_GetRptDiario(ByVal asyncResult As System.IAsyncResult, ByRef Resp As String) As System.Data.DataSet
        Dim results() As Object = Me.EndInvoke(asyncResult)
        ' Slot 1 is Resp here as well; the reply layout matches the blocking call.
        Resp = CType(results(1),String)
        Return CType(results(0),System.Data.DataSet)
    End Function
    
    '''<remarks/>
    Public Overloads Sub PC_GetRptDiarioAsync(ByVal ticket As IDTicket, ByVal proyectoID As Integer, ByVal Fecha As Date, ByVal Resp As String)
        ' Short overload that passes Nothing as userState.
        Me.PC_GetRptDiarioAsync(ticket, proyectoID, Fecha, Resp, Nothing)
    End Sub
    
    '''<remarks/>
    Public Overloads Sub PC_GetRptDiarioAsync(ByVal ticket As IDTicket, ByVal proyectoID As Integer, ByVal Fecha As Date, ByVal Resp As String, ByVal userState As Object)
        If (Me.PC_GetRptDiarioOperationCompleted Is Nothing) Then
            ' Cached once per proxy instance, like the callbacks of the other operations.
            Me.PC_GetRptDiarioOperationCompleted = AddressOf Me.OnPC_GetRptDiarioOperationCompleted
        End If
        ' Returns before the service replies; the outcome arrives later through
        ' PC_GetRptDiarioCompleted.
        Me.InvokeAsync("PC_GetRptDiario", New Object() {ticket, proyectoID, Fecha, Resp}, Me.PC_GetRptDiarioOperationCompleted, userState)
    End Sub
    
    Private Sub OnPC_GetRptDiarioOperationCompleted(ByVal arg As Object)
        ' Raising the event is skipped when no subscriber is attached.
        If (Not (Me.PC_GetRptDiarioCompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            RaiseEvent PC_GetRptDiarioCompleted(Me, New PC_GetRptDiarioCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    '''<remarks/>
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/PC_GetRptGlobal", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
    Public Function PC_GetRptGlobal(ByVal ticket As IDTicket, ByVal proyectoID As Integer, ByVal Fecha As Date, ByRef Resp As String) As System.Data.DataSet
        ' Third report operation with the same inputs and outputs as the other two reports: a
        ' DataSet in slot 0 and Resp in slot 1.
        Dim results() As Object = Me.Invoke("PC_GetRptGlobal", New Object() {ticket, proyectoID, Fecha, Resp})
        Resp = CType(results(1),String)
        Return CType(results(0),System.Data.DataSet)
    End Function
    
    '''<remarks/>
    Public Function BeginPC_GetRptGlobal(ByVal ticket As IDTicket, ByVal proyectoID As Integer, ByVal Fecha As Date, ByVal Resp As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
        ' Start of the asynchronous global report call; the IAsyncResult must be passed to
        ' EndPC_GetRptGlobal.
        Return Me.BeginInvoke("PC_GetRptGlobal", New Object() {ticket, proyectoID, Fecha, Resp}, callback, asyncState)
    End Function
    
    '''<remarks/>
    Public Function EndPC_GetRptGlobal(ByVal asyncResult As System.IAsyncResult, ByRef Resp As String) As System.Data.DataSet
        Dim results() As Object = Me.EndInvoke(asyncResult)
        ' For a reply of {ds, s}, Resp becomes s and the function returns ds.
        Resp = CType(results(1),String)
        Return CType(results(0),System.Data.DataSet)
    End Function
    
    '''<remarks/>
    Public Overloads Sub PC_GetRptGlobalAsync(ByVal ticket As IDTicket, ByVal proyectoID As Integer, ByVal Fecha As Date, ByVal Resp As String)
        ' Passes Nothing as userState to the full overload.
        Me.PC_GetRptGlobalAsync(ticket, proyectoID, Fecha, Resp, Nothing)
    End Sub
    
    '''<remarks/>
    Public Overloads Sub PC_GetRptGlobalAsync(ByVal ticket As IDTicket, ByVal proyectoID As Integer, ByVal Fecha As Date, ByVal Resp As String, ByVal userState As Object)
        If (Me.PC_GetRptGlobalOperationCompleted Is Nothing) Then
            ' The delegate is assigned only when the field is still Nothing, so it is bound on the
            ' first call and then reused.
            Me.PC_GetRptGlobalOperationCompleted = AddressOf Me.OnPC_GetRptGlobalOperationCompleted
        End If
        ' Uses the cached callback, so the completion reaches OnPC_GetRptGlobalOperationCompleted.
        Me.InvokeAsync("PC_GetRptGlobal", New Object() {ticket, proyectoID, Fecha, Resp}, Me.PC_GetRptGlobalOperationCompleted, userState)
    End Sub
    
    Private Sub OnPC_GetRptGlobalOperationCompleted(ByVal arg As Object)
        If (Not (Me.PC_GetRptGlobalCompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            ' Wraps the completion data in PC_GetRptGlobalCompletedEventArgs before raising the
            ' event.
            RaiseEvent PC_GetRptGlobalCompleted(Me, New PC_GetRptGlobalCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    '''<remarks/>
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/PC_ActImpCero", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
    Public Function PC_ActImpCero(ByVal ticket As IDTicket, ByVal proyectoID As Integer, ByVal Fecha As Date, ByVal TipoLoteID As Integer, ByRef Resp As String) As System.Data.DataSet
        ' Takes a date and a batch type instead of a lot id; the reply still carries a DataSet in
        ' slot 0 and Resp in slot 1.
        Dim results() As Object = Me.Invoke("PC_ActImpCero", New Object() {ticket, proyectoID, Fecha, TipoLoteID, Resp})
        Resp = CType(results(1),String)
        Return CType(results(0),System.Data.DataSet)
    End Function
    
    '''<remarks/>
    Public Function BeginPC_ActImpCero(ByVal ticket As IDTicket, ByVal proyectoID As Integer, ByVal Fecha As Date, ByVal TipoLoteID As Integer, ByVal Resp As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
        ' Sends the same four inputs as the blocking call, with Resp appended last.
        Return Me.BeginInvoke("PC_ActImpCero", New Object() {ticket, proyectoID, Fecha, TipoLoteID, Resp}, callback, asyncState)
    End Function
    
    '''<remarks/>
    Public Function EndPC_ActImpCero(ByVal asyncResult As System.IAsyncResult, ByRef Resp As String) As System.Data.DataSet
        Dim results() As Object = Me.EndInvoke(asyncResult)
        ' Rethrown failures from EndInvoke stop execution before this line, so Resp keeps its
        ' previous value when the call fails.
        Resp = CType(results(1),String)
        Return CType(results(0),System.Data.DataSet)
    End Function
    
    '''<remarks/>
    Public Overloads Sub PC_ActImpCeroAsync(ByVal ticket As IDTicket, ByVal proyectoID As Integer, ByVal Fecha As Date, ByVal TipoLoteID As Integer, ByVal Resp As String)
        ' Convenience overload with Nothing as userState.
        Me.PC_ActImpCeroAsync(ticket, proyectoID, Fecha, TipoLoteID, Resp, Nothing)
    End Sub
    
    '''<remarks/>
    Public Overloads Sub PC_ActImpCeroAsync(ByVal ticket As IDTicket, ByVal proyectoID As Integer, ByVal Fecha As Date, ByVal TipoLoteID As Integer, ByVal Resp As String, ByVal userState As Object)
        If (Me.PC_ActImpCeroOperationCompleted Is Nothing) Then
            ' Binds this operation's own completion handler.
            Me.PC_ActImpCeroOperationCompleted = AddressOf Me.OnPC_ActImpCeroOperationCompleted
        End If
        ' Queues the request and returns immediately; the result arrives through
        ' PC_ActImpCeroCompleted.
        Me.InvokeAsync("PC_ActImpCero", New Object() {ticket, proyectoID, Fecha, TipoLoteID, Resp}, Me.PC_ActImpCeroOperationCompleted, userState)
    End Sub
    
    Private Sub OnPC_ActImpCeroOperationCompleted(ByVal arg As Object)
        If (Not (Me.PC_ActImpCeroCompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            ' The typed args receive the full Results array, so the DataSet and Resp both reach
            ' the subscriber.
            RaiseEvent PC_ActImpCeroCompleted(Me, New PC_ActImpCeroCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    '''<remarks/>
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/PC_GetDatLotes", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
    Public Function PC_GetDatLotes(ByVal ticket As IDTicket, ByVal proyectoID As Integer, ByVal LoteID As Integer, ByVal TipoLoteID As Integer, ByRef Resp As String) As System.Data.DataSet
        ' Looks up data for a single lot, using the same four inputs as PC_ActEstLot.
        Dim results() As Object = Me.Invoke("PC_GetDatLotes", New Object() {ticket, proyectoID, LoteID, TipoLoteID, Resp})
        Resp = CType(results(1),String)
        Return CType(results(0),System.Data.DataSet)
    End Function
    
    '''<remarks/>
    Public Function BeginPC_GetDatLotes(ByVal ticket As IDTicket, ByVal proyectoID As Integer, ByVal LoteID As Integer, ByVal TipoLoteID As Integer, ByVal Resp As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
        ' The argument order must match PC_GetDatLotes, because the framework maps the array onto
        ' that method's parameters by position.
        Return Me.BeginInvoke("PC_GetDatLotes", New Object() {ticket, proyectoID, LoteID, TipoLoteID, Resp}, callback, asyncState)
    End Function
    
    '''<remarks/>
    Public Function EndPC_GetDatLotes(ByVal asyncResult As System.IAsyncResult, ByRef Resp As String) As System.Data.DataSet
        Dim results() As Object = Me.EndInvoke(asyncResult)
        ' Reads Resp from slot 1 and the DataSet from slot 0, as the blocking call does.
        Resp = CType(results(1),String)
        Return CType(results(0),System.Data.DataSet)
    End Function
    
    '''<remarks/>
    Public Overloads Sub PC_GetDatLotesAsync(ByVal ticket As IDTicket, ByVal proyectoID As Integer, ByVal LoteID As Integer, ByVal TipoLoteID As Integer, ByVal Resp As String)
        ' Passes Nothing for userState.
        Me.PC_GetDatLotesAsync(ticket, proyectoID, LoteID, TipoLoteID, Resp, Nothing)
    End Sub
    
    '''<remarks/>
    Public Overloads Sub PC_GetDatLotesAsync(ByVal ticket As IDTicket, ByVal proyectoID As Integer, ByVal LoteID As Integer, ByVal TipoLoteID As Integer, ByVal Resp As String, ByVal userState As Object)
        If (Me.PC_GetDatLotesOperationCompleted Is Nothing) Then
            ' Lazy one-time binding of the completion callback for this operation.
            Me.PC_GetDatLotesOperationCompleted = AddressOf Me.OnPC_GetDatLotesOperationCompleted
        End If
        ' The request content is identical to the blocking PC_GetDatLotes call.
        Me.InvokeAsync("PC_GetDatLotes", New Object() {ticket, proyectoID, LoteID, TipoLoteID, Resp}, Me.PC_GetDatLotesOperationCompleted, userState)
    End Sub
    
    Private Sub OnPC_GetDatLotesOperationCompleted(ByVal arg As Object)
        If (Not (Me.PC_GetDatLotesCompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            ' Raised only when PC_GetDatLotesCompleted has at least one handler.
            RaiseEvent PC_GetDatLotesCompleted(Me, New PC_GetDatLotesCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    '''<remarks/>
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/PC_InsConDev", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
    Public Function PC_InsConDev(ByVal ticket As IDTicket, ByVal proyectoID As Integer, ByVal FechaContable As Date, ByVal Cons As Integer, ByVal PlazaSuc As String, ByVal CS As String, ByVal Transito As String, ByVal NoCta As String, ByVal NoCheque As String, ByVal Importe As Double, ByVal Moneda As String, ByVal MotivoID As Integer, ByVal CuentaNo As String, ByVal LoteID As Integer, ByVal ConsLote As Integer, ByVal FechaContLote As Date, ByVal PlazaPromotora As String, ByRef Repetidos As Integer, ByRef Resp As String) As Boolean
        ' The widest call: seventeen inputs plus two ByRef values. All nineteen go into the array
        ' in declaration order, including Repetidos and Resp, which the service both receives and
        ' returns. Importe is serialized as an xs:double, so the service gets a binary
        ' floating-point value rather than a decimal amount.
        Dim results() As Object = Me.Invoke("PC_InsConDev", New Object() {ticket, proyectoID, FechaContable, Cons, PlazaSuc, CS, Transito, NoCta, NoCheque, Importe, Moneda, MotivoID, CuentaNo, LoteID, ConsLote, FechaContLote, PlazaPromotora, Repetidos, Resp})
        ' With two ByRef parameters the reply has three slots. For a reply of {True, 1, s},
        ' Repetidos becomes 1, Resp becomes s and the function returns True. Under Option Strict
        ' Off, CType turns a Nothing in this slot into 0.
        Repetidos = CType(results(1),Integer)
        Resp = CType(results(2),String)
        ' The Boolean is returned separately from Repetidos and Resp, so callers get three
        ' independent outputs from one call.
        Return CType(results(0),Boolean)
    End Function
    
    '''<remarks/>
    Public Function BeginPC_InsConDev(ByVal ticket As IDTicket, ByVal proyectoID As Integer, ByVal FechaContable As Date, ByVal Cons As Integer, ByVal PlazaSuc As String, ByVal CS As String, ByVal Transito As String, ByVal NoCta As String, ByVal NoCheque As String, ByVal Importe As Double, ByVal Moneda As String, ByVal MotivoID As Integer, ByVal CuentaNo As String, ByVal LoteID As Integer, ByVal ConsLote As Integer, ByVal FechaContLote As Date, ByVal PlazaPromotora As String, ByVal Repetidos As Integer, ByVal Resp As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
        ' Repetidos and Resp are passed by value here; their returned values are only available
        ' through EndPC_InsConDev.
        Return Me.BeginInvoke("PC_InsConDev", New Object() {ticket, proyectoID, FechaContable, Cons, PlazaSuc, CS, Transito, NoCta, NoCheque, Importe, Moneda, MotivoID, CuentaNo, LoteID, ConsLote, FechaContLote, PlazaPromotora, Repetidos, Resp}, callback, asyncState)
    End Function
    
    '''<remarks/>
    Public Function EndPC_InsConDev(ByVal asyncResult As System.IAsyncResult, ByRef Repetidos As Integer, ByRef Resp As String) As Boolean
        Dim results() As Object = Me.EndInvoke(asyncResult)
        ' The slot order must stay 1 for Repetidos and 2 for Resp. If they were swapped, CType
        ' would try to convert the message string to an Integer and throw for non-numeric text.
        Repetidos = CType(results(1),Integer)
        Resp = CType(results(2),String)
        Return CType(results(0),Boolean)
    End Function
    
    '''<remarks/>
    Public Overloads Sub PC_InsConDevAsync(ByVal ticket As IDTicket, ByVal proyectoID As Integer, ByVal FechaContable As Date, ByVal Cons As Integer, ByVal PlazaSuc As String, ByVal CS As String, ByVal Transito As String, ByVal NoCta As String, ByVal NoCheque As String, ByVal Importe As Double, ByVal Moneda As String, ByVal MotivoID As Integer, ByVal CuentaNo As String, ByVal LoteID As Integer, ByVal ConsLote As Integer, ByVal FechaContLote As Date, ByVal PlazaPromotora As String, ByVal Repetidos As Integer, ByVal Resp As String)
        ' Forwards all nineteen values and adds Nothing as userState.
        Me.PC_InsConDevAsync(ticket, proyectoID, FechaContable, Cons, PlazaSuc, CS, Transito, NoCta, NoCheque, Importe, Moneda, MotivoID, CuentaNo, LoteID, ConsLote, FechaContLote, PlazaPromotora, Repetidos, Resp, Nothing)
    End Sub
    
    '''<remarks/>
    Public Overloads Sub PC_InsConDevAsync(ByVal ticket As IDTicket, ByVal proyectoID As Integer, ByVal FechaContable As Date, ByVal Cons As Integer, ByVal PlazaSuc As String, ByVal CS As String, ByVal Transito As String, ByVal NoCta As String, ByVal NoCheque As String, ByVal Importe As Double, ByVal Moneda As String, ByVal MotivoID As Integer, ByVal CuentaNo As String, ByVal LoteID As Integer, ByVal ConsLote As Integer, ByVal FechaContLote As Date, ByVal PlazaPromotora As String, ByVal Repetidos As Integer, ByVal Resp As String, ByVal userState As Object)
        If (Me.PC_InsConDevOperationCompleted Is Nothing) Then
            ' Caches the completion handler for this operation on first use.
            Me.PC_InsConDevOperationCompleted = AddressOf Me.OnPC_InsConDevOperationCompleted
        End If
        ' The array matches the blocking call's array entry for entry, so both paths send
        ' identical requests.
        Me.InvokeAsync("PC_InsConDev", New Object() {ticket, proyectoID, FechaContable, Cons, PlazaSuc, CS, Transito, NoCta, NoCheque, Importe, Moneda, MotivoID, CuentaNo, LoteID, ConsLote, FechaContLote, PlazaPromotora, Repetidos, Resp}, Me.PC_InsConDevOperationCompleted, userState)
    End Sub
    
    Private Sub OnPC_InsConDevOperationCompleted(ByVal arg As Object)
        If (Not (Me.PC_InsConDevCompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            ' Subscribers get the three-slot Results array through PC_InsConDevCompletedEventArgs,
            ' together with any error and the cancellation flag.
            RaiseEvent PC_InsConDevCompleted(Me, New PC_InsConDevCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    '''<remarks/>
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/GetCatalogosRemesas", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
    Public Function GetCatalogosRemesas(ByVal ticket As IDTicket, ByVal proyectoID As Integer) As System.Data.DataSet
        ' Takes only the ticket and project and has no ByRef parameters, so the reply has a single
        ' slot.
        Dim results() As Object = Me.Invoke("GetCatalogosRemesas", New Object() {ticket, proyectoID})
        ' Only slot 0 exists in this reply; reading slot 1, as the methods with Resp do, would
        ' throw IndexOutOfRangeException.
        Return CType(results(0),System.Data.DataSet)
    End Function
    
    '''<remarks/>
    Public Function BeginGetCatalogosRemesas(ByVal ticket As IDTicket, ByVal proyectoID As Integer, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
        ' The array has two entries, matching the two parameters of the blocking method.
        Return Me.BeginInvoke("GetCatalogosRemesas", New Object() {ticket, proyectoID}, callback, asyncState)
    End Function
    
    '''<remarks/>
    Public Function EndGetCatalogosRemesas(ByVal asyncResult As System.IAsyncResult) As System.Data.DataSet
        ' EndInvoke rethrows a failed call, and a successful reply yields only the DataSet.
        Dim results() As Object = Me.EndInvoke(asyncResult)
        Return CType(results(0),System.Data.DataSet)
    End Function
    
    '''<remarks/>
    Public Overloads Sub GetCatalogosRemesasAsync(ByVal ticket As IDTicket, ByVal proyectoID As Integer)
        ' Supplies Nothing as userState.
        Me.GetCatalogosRemesasAsync(ticket, proyectoID, Nothing)
    End Sub
    
    '''<remarks/>
    Public Overloads Sub GetCatalogosRemesasAsync(ByVal ticket As IDTicket, ByVal proyectoID As Integer, ByVal userState As Object)
        If (Me.GetCatalogosRemesasOperationCompleted Is Nothing) Then
            ' Binds OnGetCatalogosRemesasOperationCompleted the first time an async call is made.
            Me.GetCatalogosRemesasOperationCompleted = AddressOf Me.OnGetCatalogosRemesasOperationCompleted
        End If
        ' Returns at once; the catalog DataSet arrives later through GetCatalogosRemesasCompleted.
        Me.InvokeAsync("GetCatalogosRemesas", New Object() {ticket, proyectoID}, Me.GetCatalogosRemesasOperationCompleted, userState)
    End Sub
    
    Private Sub OnGetCatalogosRemesasOperationCompleted(ByVal arg As Object)
        If (Not (Me.GetCatalogosRemesasCompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            ' Wraps the one-slot Results array in GetCatalogosRemesasCompletedEventArgs for
            ' subscribers.
            RaiseEvent GetCatalogosRemesasCompleted(Me, New GetCatalogosRemesasCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    '''<remarks/>
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/GetLotesHijos", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
    Public Function GetLotesHijos(ByVal ticket As IDTicket, ByVal proyectoID As Integer, ByVal LoteID As Integer) As System.Data.DataSet
        ' Fetches data for one lot id. Like GetCatalogosRemesas, it returns only a DataSet with no
        ' Resp, so the reply has a single slot.
        Dim results() As Object = Me.Invoke("GetLotesHijos", New Object() {ticket, proyectoID, LoteID})
        Return CType(results(0),System.Data.DataSet)
    End Function
    
    '''<remarks/>
    Public Function BeginGetLotesHijos(ByVal ticket As IDTicket, ByVal proyectoID As Integer, ByVal LoteID As Integer, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
        ' Sends the ticket, project and lot id; the handle must later go to EndGetLotesHijos.
        Return Me.BeginInvoke("GetLotesHijos", New Object() {ticket, proyectoID, LoteID}, callback, asyncState)
    End Function
    
    '''<remarks/>
    Public Function EndGetLotesHijos(ByVal asyncResult As System.IAsyncResult) As System.Data.DataSet
        ' A failure during the asynchronous call surfaces here as an exception from EndInvoke.
        Dim results() As Object = Me.EndInvoke(asyncResult)
        Return CType(results(0),System.Data.DataSet)
    End Function
    
    '''<remarks/>
    Public Overloads Sub GetLotesHijosAsync(ByVal ticket As IDTicket, ByVal proyectoID As Integer, ByVal LoteID As Integer)
        ' Passes Nothing as userState to the full overload.
        Me.GetLotesHijosAsync(ticket, proyectoID, LoteID, Nothing)
    End Sub
    
    '''<remarks/>
    Public Overloads Sub GetLotesHijosAsync(ByVal ticket As IDTicket, ByVal proyectoID As Integer, ByVal LoteID As Integer, ByVal userState As Object)
        If (Me.GetLotesHijosOperationCompleted Is Nothing) Then
            ' Binds OnGetLotesHijosOperationCompleted as the callback and caches it in this
            ' operation's own field, like the other operations.
            Me.GetLotesHijosOperationCompleted = AddressOf Me.OnGetLotesHijosOperationCompleted
        End If
        ' Queues the three-argument request; the framework later posts the cached callback with
        ' the outcome and the given userState.
        Me.InvokeAsync("GetLotesHijos", New Object() {ticket, proyectoID, LoteID}, Me.GetLotesHijosOperationCompleted, userState)
    End Sub
    
End Class
