' Client-side SOAP proxy that forwards report, lot, document-lookup and insert operations to a
' remote web service through the base SoapHttpClientProtocol. Each operation comes in three
' shapes: a blocking call through Invoke, a Begin/End pair through BeginInvoke and EndInvoke, and
' an event-based Async pair through InvokeAsync. The short Async overload passes a Nothing user
' state to the long one. The long one creates a per-operation completion callback once, caches it
' in a field and hands it to the base class, which calls it when the reply arrives; the handler
' then raises the operation's Completed event. Every reply is an object array whose element 0 is
' the return value and whose element 1, for the insert operations, is the updated count. The
' operation-name string and the order of each argument array have to match the method's declared
' parameters and SOAP attribute, because the base class serializes by them.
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
    Public Overloads Sub Con_RepLoteLotes1Async(ByVal ticket As IDTicket, ByVal proyectoID As Integer, ByVal intTipLot As Integer, ByVal strFecha As Date, ByVal intSucursal As Integer, ByVal fechaIngreso As Boolean, ByVal MonedaID As Integer, ByVal userState As Object)
        ' The completion delegate is built on the first asynchronous call and reused afterwards,
        ' so repeated calls do not allocate a new delegate each time. Every later call on this
        ' proxy shares the same cached handler.
        If (Me.Con_RepLoteLotes1OperationCompleted Is Nothing) Then
            Me.Con_RepLoteLotes1OperationCompleted = AddressOf Me.OnCon_RepLoteLotes1OperationCompleted
        End If
        ' Seven arguments are sent, in this order, including the currency and the entry-date flag.
        ' The base class returns at once, and userState comes back unchanged on the Completed
        ' event so a caller can match each reply to its request.
        Me.InvokeAsync("Con_RepLoteLotes1", New Object() {ticket, proyectoID, intTipLot, strFecha, intSucursal, fechaIngreso, MonedaID}, Me.Con_RepLoteLotes1OperationCompleted, userState)
    End Sub
    
    ''' <summary>
    ''' The base class invokes this callback with an InvokeCompletedEventArgs typed as Object, once
    ''' the asynchronous request has finished, failed or been cancelled.
    ''' </summary>
    Private Sub OnCon_RepLoteLotes1OperationCompleted(ByVal arg As Object)
        ' Con_RepLoteLotes1CompletedEvent is the backing field Visual Basic generates for the
        ' event. When no handler is attached it is Nothing, and the finished call is dropped
        ' without building event args.
        If (Not (Me.Con_RepLoteLotes1CompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            ' Results, Error, Cancelled and UserState are copied across unchanged. A server fault
            ' therefore reaches subscribers through Error rather than as a thrown exception,
            ' unlike the blocking form.
            RaiseEvent Con_RepLoteLotes1Completed(Me, New Con_RepLoteLotes1CompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    '''<remarks/>
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/Con_RepLoteDetalle", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
    Public Function Con_RepLoteDetalle(ByVal ticket As IDTicket, ByVal proyectoID As Integer, ByVal intTipLot As Integer, ByVal strFecha As Date, ByVal intLote As Integer, ByVal fechaIngreso As Boolean) As DataSet
        ' The call blocks until the reply arrives. A SOAP fault or transport failure surfaces as
        ' an exception from Invoke. The argument array follows the parameter order exactly, and
        ' strFecha travels as a Date even though its prefix suggests a string.
        Dim results() As Object = Me.Invoke("Con_RepLoteDetalle", New Object() {ticket, proyectoID, intTipLot, strFecha, intLote, fechaIngreso})
        ' Element 0 holds the deserialized return value. If the service returns no DataSet, the
        ' cast yields Nothing, so callers should check for it before reading tables.
        Return CType(results(0),DataSet)
    End Function
    
    '''<remarks/>
    Public Function BeginCon_RepLoteDetalle(ByVal ticket As IDTicket, ByVal proyectoID As Integer, ByVal intTipLot As Integer, ByVal strFecha As Date, ByVal intLote As Integer, ByVal fechaIngreso As Boolean, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
        ' BeginInvoke sends the same six arguments without waiting. The returned IAsyncResult must
        ' later be passed to EndCon_RepLoteDetalle to collect the result or any fault.
        Return Me.BeginInvoke("Con_RepLoteDetalle", New Object() {ticket, proyectoID, intTipLot, strFecha, intLote, fechaIngreso}, callback, asyncState)
    End Function
    
    '''<remarks/>
    Public Function EndCon_RepLoteDetalle(ByVal asyncResult As System.IAsyncResult) As DataSet
        ' EndInvoke waits if the request is still running and rethrows any failure that occurred
        ' during it. Call it exactly once for each Begin.
        Dim results() As Object = Me.EndInvoke(asyncResult)
        Return CType(results(0),DataSet)
    End Function
    
    '''<remarks/>
    Public Overloads Sub Con_RepLoteDetalleAsync(ByVal ticket As IDTicket, ByVal proyectoID As Integer, ByVal intTipLot As Integer, ByVal strFecha As Date, ByVal intLote As Integer, ByVal fechaIngreso As Boolean)
        ' Forwards to the full overload with a Nothing user state, which is enough when only one
        ' request is outstanding at a time.
        Me.Con_RepLoteDetalleAsync(ticket, proyectoID, intTipLot, strFecha, intLote, fechaIngreso, Nothing)
    End Sub
    
    '''<remarks/>
    Public Overloads Sub Con_RepLoteDetalleAsync(ByVal ticket As IDTicket, ByVal proyectoID As Integer, ByVal intTipLot As Integer, ByVal strFecha As Date, ByVal intLote As Integer, ByVal fechaIngreso As Boolean, ByVal userState As Object)
        ' Same lazy caching of the completion delegate as the other Async methods, kept in a field
        ' of its own for this operation.
        If (Me.Con_RepLoteDetalleOperationCompleted Is Nothing) Then
            Me.Con_RepLoteDetalleOperationCompleted = AddressOf Me.OnCon_RepLoteDetalleOperationCompleted
        End If
        ' The reply is delivered later through OnCon_RepLoteDetalleOperationCompleted, not
        ' returned here.
        Me.InvokeAsync("Con_RepLoteDetalle", New Object() {ticket, proyectoID, intTipLot, strFecha, intLote, fechaIngreso}, Me.Con_RepLoteDetalleOperationCompleted, userState)
    End Sub
    
    Private Sub OnCon_RepLoteDetalleOperationCompleted(ByVal arg As Object)
        ' The event is raised only when at least one handler is attached; otherwise the completed
        ' result is discarded.
        If (Not (Me.Con_RepLoteDetalleCompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            ' The event args carry the raw results array, so the DataSet is its first element, in
            ' the same way as the blocking form.
            RaiseEvent Con_RepLoteDetalleCompleted(Me, New Con_RepLoteDetalleCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    '''<remarks/>
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/Con_RepLoteDetalleTotal", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
    Public Function Con_RepLoteDetalleTotal(ByVal ticket As IDTicket, ByVal proyectoID As Integer, ByVal intTipLot As Integer, ByVal strFecha As Date) As DataSet
        ' Only four arguments are sent here. Unlike the detail call, no lot number or date-flag is
        ' passed.
        Dim results() As Object = Me.Invoke("Con_RepLoteDetalleTotal", New Object() {ticket, proyectoID, intTipLot, strFecha})
        ' A missing DataSet in the reply casts to Nothing rather than throwing.
        Return CType(results(0),DataSet)
    End Function
    
    '''<remarks/>
    Public Function BeginCon_RepLoteDetalleTotal(ByVal ticket As IDTicket, ByVal proyectoID As Integer, ByVal intTipLot As Integer, ByVal strFecha As Date, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
        ' Starts the request in the background; the caller owns the IAsyncResult until it is
        ' passed to EndCon_RepLoteDetalleTotal.
        Return Me.BeginInvoke("Con_RepLoteDetalleTotal", New Object() {ticket, proyectoID, intTipLot, strFecha}, callback, asyncState)
    End Function
    
    '''<remarks/>
    Public Function EndCon_RepLoteDetalleTotal(ByVal asyncResult As System.IAsyncResult) As DataSet
        Dim results() As Object = Me.EndInvoke(asyncResult)
        ' Same extraction as the blocking form, applied after EndInvoke has completed the
        ' exchange.
        Return CType(results(0),DataSet)
    End Function
    
    '''<remarks/>
    Public Overloads Sub Con_RepLoteDetalleTotalAsync(ByVal ticket As IDTicket, ByVal proyectoID As Integer, ByVal intTipLot As Integer, ByVal strFecha As Date)
        ' Convenience overload that supplies no user state to the full Async call.
        Me.Con_RepLoteDetalleTotalAsync(ticket, proyectoID, intTipLot, strFecha, Nothing)
    End Sub
    
    '''<remarks/>
    Public Overloads Sub Con_RepLoteDetalleTotalAsync(ByVal ticket As IDTicket, ByVal proyectoID As Integer, ByVal intTipLot As Integer, ByVal strFecha As Date, ByVal userState As Object)
        ' The handler delegate for this operation is created once and cached for later calls.
        If (Me.Con_RepLoteDetalleTotalOperationCompleted Is Nothing) Then
            Me.Con_RepLoteDetalleTotalOperationCompleted = AddressOf Me.OnCon_RepLoteDetalleTotalOperationCompleted
        End If
        ' The four arguments are boxed in declaration order, and the callback plus userState go to
        ' the base class for delivery on completion.
        Me.InvokeAsync("Con_RepLoteDetalleTotal", New Object() {ticket, proyectoID, intTipLot, strFecha}, Me.Con_RepLoteDetalleTotalOperationCompleted, userState)
    End Sub
    
    Private Sub OnCon_RepLoteDetalleTotalOperationCompleted(ByVal arg As Object)
        ' Skips building event args when nobody has subscribed to
        ' Con_RepLoteDetalleTotalCompleted.
        If (Not (Me.Con_RepLoteDetalleTotalCompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            ' Wraps the base-class completion data in the operation-specific args type before
            ' raising the event.
            RaiseEvent Con_RepLoteDetalleTotalCompleted(Me, New Con_RepLoteDetalleTotalCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    '''<remarks/>
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/ExisteDM", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
    Public Function ExisteDM(ByVal ticket As IDTicket, ByVal proyectoID As Integer, ByVal PlazaSucursal As String, ByVal Fecha As Date, ByVal TipoLoteID As Integer) As Boolean
        ' PlazaSucursal is sent as a String, and TipoLoteID as the final argument, matching the
        ' method signature position by position.
        Dim results() As Object = Me.Invoke("ExisteDM", New Object() {ticket, proyectoID, PlazaSucursal, Fecha, TipoLoteID})
        ' The Boolean reply is unboxed from element 0. Under Visual Basic conversion rules a
        ' Nothing element would become False, so False and an empty reply cannot be told apart
        ' here.
        Return CType(results(0),Boolean)
    End Function
    
    '''<remarks/>
    Public Function BeginExisteDM(ByVal ticket As IDTicket, ByVal proyectoID As Integer, ByVal PlazaSucursal As String, ByVal Fecha As Date, ByVal TipoLoteID As Integer, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
        ' Background form of ExisteDM; pair the result with EndExisteDM.
        Return Me.BeginInvoke("ExisteDM", New Object() {ticket, proyectoID, PlazaSucursal, Fecha, TipoLoteID}, callback, asyncState)
    End Function
    
    '''<remarks/>
    Public Function EndExisteDM(ByVal asyncResult As System.IAsyncResult) As Boolean
        Dim results() As Object = Me.EndInvoke(asyncResult)
        ' Unboxes the Boolean after EndInvoke, which rethrows any fault raised during the request.
        Return CType(results(0),Boolean)
    End Function
    
    '''<remarks/>
    Public Overloads Sub ExisteDMAsync(ByVal ticket As IDTicket, ByVal proyectoID As Integer, ByVal PlazaSucursal As String, ByVal Fecha As Date, ByVal TipoLoteID As Integer)
        ' Delegates to the full Async overload with no user state.
        Me.ExisteDMAsync(ticket, proyectoID, PlazaSucursal, Fecha, TipoLoteID, Nothing)
    End Sub
    
    '''<remarks/>
    Public Overloads Sub ExisteDMAsync(ByVal ticket As IDTicket, ByVal proyectoID As Integer, ByVal PlazaSucursal As String, ByVal Fecha As Date, ByVal TipoLoteID As Integer, ByVal userState As Object)
        ' Creates the cached completion delegate for ExisteDM on first use.
        If (Me.ExisteDMOperationCompleted Is Nothing) Then
            Me.ExisteDMOperationCompleted = AddressOf Me.OnExisteDMOperationCompleted
        End If
        ' Five arguments plus the cached callback are passed. The Boolean result arrives later
        ' inside ExisteDMCompletedEventArgs.
        Me.InvokeAsync("ExisteDM", New Object() {ticket, proyectoID, PlazaSucursal, Fecha, TipoLoteID}, Me.ExisteDMOperationCompleted, userState)
    End Sub
    
    Private Sub OnExisteDMOperationCompleted(ByVal arg As Object)
        ' Raising is conditional on the event having subscribers.
        If (Not (Me.ExisteDMCompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            ' Error and Cancelled are forwarded, so handlers must check them before trusting the
            ' result.
            RaiseEvent ExisteDMCompleted(Me, New ExisteDMCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    '''<remarks/>
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/DM", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
    Public Function DM(ByVal ticket As IDTicket, ByVal proyectoID As Integer, ByVal PlazaSucursal As String, ByVal Fecha As Date) As DataSet
        ' Four arguments identify the request. The reply is a DataSet taken from element 0.
        Dim results() As Object = Me.Invoke("DM", New Object() {ticket, proyectoID, PlazaSucursal, Fecha})
        ' Returns Nothing when the service sends no DataSet.
        Return CType(results(0),DataSet)
    End Function
    
    '''<remarks/>
    Public Function BeginDM(ByVal ticket As IDTicket, ByVal proyectoID As Integer, ByVal PlazaSucursal As String, ByVal Fecha As Date, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
        ' Starts DM without blocking; EndDM completes it.
        Return Me.BeginInvoke("DM", New Object() {ticket, proyectoID, PlazaSucursal, Fecha}, callback, asyncState)
    End Function
    
    '''<remarks/>
    Public Function EndDM(ByVal asyncResult As System.IAsyncResult) As DataSet
        Dim results() As Object = Me.EndInvoke(asyncResult)
        ' EndInvoke must be reached for every BeginDM so the request resources are released and
        ' faults surface.
        Return CType(results(0),DataSet)
    End Function
    
    '''<remarks/>
    Public Overloads Sub DMAsync(ByVal ticket As IDTicket, ByVal proyectoID As Integer, ByVal PlazaSucursal As String, ByVal Fecha As Date)
        ' Passes Nothing as the user state to the full overload.
        Me.DMAsync(ticket, proyectoID, PlazaSucursal, Fecha, Nothing)
    End Sub
    
    '''<remarks/>
    Public Overloads Sub DMAsync(ByVal ticket As IDTicket, ByVal proyectoID As Integer, ByVal PlazaSucursal As String, ByVal Fecha As Date, ByVal userState As Object)
        If (Me.DMOperationCompleted Is Nothing) Then
            ' The delegate is bound once and stored in DMOperationCompleted for reuse.
            Me.DMOperationCompleted = AddressOf Me.OnDMOperationCompleted
        End If
        ' The reply is routed to OnDMOperationCompleted through the cached delegate.
        Me.InvokeAsync("DM", New Object() {ticket, proyectoID, PlazaSucursal, Fecha}, Me.DMOperationCompleted, userState)
    End Sub
    
    Private Sub OnDMOperationCompleted(ByVal arg As Object)
        ' Completion is silently dropped if DMCompleted has no handlers.
        If (Not (Me.DMCompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            ' Raises DMCompleted with the unchanged results, error, cancellation flag and user
            ' state.
            RaiseEvent DMCompleted(Me, New DMCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    '''<remarks/>
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/InsertaDM_List", RequestElementName:="InsertaDM_List", RequestNamespace:="http://tempuri.org/", ResponseElementName:="InsertaDM_ListResponse", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
    Public Function InsertaDM(ByVal ticket As IDTicket, ByVal proyectoID As Integer, ByVal LDM() As CDM, ByRef Repetidos As Integer) As <System.Xml.Serialization.XmlElementAttribute("InsertaDM_ListResult")> Boolean
        ' Repetidos is sent to the service with its current value and also returned by it. The
        ' request and response element names come from the attribute above, which distinguishes
        ' this list overload from the array overload.
        Dim results() As Object = Me.Invoke("InsertaDM", New Object() {ticket, proyectoID, LDM, Repetidos})
        ' Element 1 carries the returned Repetidos value, written back to the caller's variable
        ' through ByRef before the Boolean result is read. A missing element value would convert
        ' to 0 under Visual Basic rules.
        Repetidos = CType(results(1),Integer)
        ' The Boolean result is element 0; an empty value becomes False.
        Return CType(results(0),Boolean)
    End Function
    
    '''<remarks/>
    Public Function BeginInsertaDM(ByVal ticket As IDTicket, ByVal proyectoID As Integer, ByVal LDM() As CDM, ByVal Repetidos As Integer, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
        ' Here Repetidos is ByVal, so only its outgoing value is sent; the count the service
        ' returns has to be read back through EndInsertaDM.
        Return Me.BeginInvoke("InsertaDM", New Object() {ticket, proyectoID, LDM, Repetidos}, callback, asyncState)
    End Function
    
    '''<remarks/>
    Public Function EndInsertaDM(ByVal asyncResult As System.IAsyncResult, ByRef Repetidos As Integer) As Boolean
        ' After EndInvoke, the same two-element layout applies: result first, Repetidos second.
        Dim results() As Object = Me.EndInvoke(asyncResult)
        ' Updates the caller's Repetidos through ByRef, mirroring the blocking form.
        Repetidos = CType(results(1),Integer)
        Return CType(results(0),Boolean)
    End Function
    
    '''<remarks/>
    Public Overloads Sub InsertaDMAsync(ByVal ticket As IDTicket, ByVal proyectoID As Integer, ByVal LDM() As CDM, ByVal Repetidos As Integer)
        ' Starts the list insert with no user state. The returned count is only reachable through
        ' the results inside the Completed event args.
        Me.InsertaDMAsync(ticket, proyectoID, LDM, Repetidos, Nothing)
    End Sub
    
    '''<remarks/>
    Public Overloads Sub InsertaDMAsync(ByVal ticket As IDTicket, ByVal proyectoID As Integer, ByVal LDM() As CDM, ByVal Repetidos As Integer, ByVal userState As Object)
        ' Lazily creates the completion delegate for the list-based insert.
        If (Me.InsertaDMOperationCompleted Is Nothing) Then
            Me.InsertaDMOperationCompleted = AddressOf Me.OnInsertaDMOperationCompleted
        End If
        ' The outgoing Repetidos is boxed into the argument array. The caller's variable is never
        ' updated by this path.
        Me.InvokeAsync("InsertaDM", New Object() {ticket, proyectoID, LDM, Repetidos}, Me.InsertaDMOperationCompleted, userState)
    End Sub
    
    Private Sub OnInsertaDMOperationCompleted(ByVal arg As Object)
        ' Handlers that are absent cause the completed insert result to be discarded.
        If (Not (Me.InsertaDMCompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            ' Both the Boolean and the returned count stay inside Results for the event args to
            ' expose.
            RaiseEvent InsertaDMCompleted(Me, New InsertaDMCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    '''<remarks/>
    <System.Web.Services.WebMethodAttribute(MessageName:="InsertaDM1"),  _
     System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/InsertaDM_ArrayList", RequestElementName:="InsertaDM_ArrayList", RequestNamespace:="http://tempuri.org/", ResponseElementName:="InsertaDM_ArrayListResponse", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
    Public Function InsertaDM(ByVal ticket As IDTicket, ByVal proyectoID As Integer, ByVal ArregloDM() As Object, ByVal Fecha As Date, ByRef Repetidos As Integer) As <System.Xml.Serialization.XmlElementAttribute("InsertaDM_ArrayListResult")> Boolean
        ' "InsertaDM1" matches the MessageName in the attribute, which is how the base class tells
        ' this overload apart from the list overload of the same name. Renaming either side alone
        ' would break the lookup.
        Dim results() As Object = Me.Invoke("InsertaDM1", New Object() {ticket, proyectoID, ArregloDM, Fecha, Repetidos})
        ' Writes back the returned Repetidos from element 1, as in the list overload, after the
        ' call with the extra Fecha argument.
        Repetidos = CType(results(1),Integer)
        ' Element 0 is the Boolean outcome of the array insert.
        Return CType(results(0),Boolean)
    End Function
    
    '''<remarks/>
    Public Function BeginInsertaDM1(ByVal ticket As IDTicket, ByVal proyectoID As Integer, ByVal ArregloDM() As Object, ByVal Fecha As Date, ByVal Repetidos As Integer, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
        ' The Begin and End methods carry the 1 suffix because both insert overloads need distinct
        ' names for their asynchronous forms.
        Return Me.BeginInvoke("InsertaDM1", New Object() {ticket, proyectoID, ArregloDM, Fecha, Repetidos}, callback, asyncState)
    End Function
    
    '''<remarks/>
    Public Function EndInsertaDM1(ByVal asyncResult As System.IAsyncResult, ByRef Repetidos As Integer) As Boolean
        ' Completes a request started by BeginInsertaDM1; passing an IAsyncResult from another
        ' operation would mismatch the reply layout.
        Dim results() As Object = Me.EndInvoke(asyncResult)
        ' Copies the returned Repetidos into the caller's ByRef variable.
        Repetidos = CType(results(1),Integer)
        Return CType(results(0),Boolean)
    End Function
    
    '''<remarks/>
    Public Overloads Sub InsertaDM1Async(ByVal ticket As IDTicket, ByVal proyectoID As Integer, ByVal ArregloDM() As Object, ByVal Fecha As Date, ByVal Repetidos As Integer)
        ' Forwards to the full InsertaDM1Async with a Nothing user state.
        Me.InsertaDM1Async(ticket, proyectoID, ArregloDM, Fecha, Repetidos, Nothing)
    End Sub
    
    '''<remarks/>
    Public Overloads Sub InsertaDM1Async(ByVal ticket As IDTicket, ByVal proyectoID As Integer, ByVal ArregloDM() As Object, ByVal Fecha As Date, ByVal Repetidos As Integer, ByVal userState As Object)
        ' The array insert keeps its own cached delegate, separate from the list insert's, so the
        ' two operations raise different events.
        If (Me.InsertaDM1OperationCompleted Is Nothing) Then
            Me.InsertaDM1OperationCompleted = AddressOf Me.OnInsertaDM1OperationCompleted
        End If
        ' The untyped ArregloDM array is sent as is, and its elements must be types the service's
        ' serializer accepts.
        Me.InvokeAsync("InsertaDM1", New Object() {ticket, proyectoID, ArregloDM, Fecha, Repetidos}, Me.InsertaDM1OperationCompleted, userState)
    End Sub
    
    Private Sub OnInsertaDM1OperationCompleted(ByVal arg As Object)
        ' Raises nothing when InsertaDM1Completed has no subscribers.
        If (Not (Me.InsertaDM1CompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            ' The args expose the raw results, including the returned Repetidos in the second
            ' slot.
            RaiseEvent InsertaDM1Completed(Me, New InsertaDM1CompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    '''<remarks/>
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/CargaDM", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
    Public Function CargaDM(ByVal ticket As IDTicket, ByVal proyectoID As Integer, ByVal PlazaSucursal As String, ByVal FechaProceso As Date) As Boolean
        ' FechaProceso is the last of four arguments, and the service answers with a Boolean.
        Dim results() As Object = Me.Invoke("CargaDM", New Object() {ticket, proyectoID, PlazaSucursal, FechaProceso})
        ' A failed call throws from Invoke, whereas an empty Boolean reply reads as False.
        Return CType(results(0),Boolean)
    End Function
    
    '''<remarks/>
    Public Function BeginCargaDM(ByVal ticket As IDTicket, ByVal proyectoID As Integer, ByVal PlazaSucursal As String, ByVal FechaProceso As Date, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
        ' Sends CargaDM in the background; collect the outcome with EndCargaDM.
        Return Me.BeginInvoke("CargaDM", New Object() {ticket, proyectoID, PlazaSucursal, FechaProceso}, callback, asyncState)
    End Function
    
    '''<remarks/>
    Public Function EndCargaDM(ByVal asyncResult As System.IAsyncResult) As Boolean
        Dim results() As Object = Me.EndInvoke(asyncResult)
        ' Returns the Boolean after EndInvoke has finished the exchange.
        Return CType(results(0),Boolean)
    End Function
    
    '''<remarks/>
    Public Overloads Sub CargaDMAsync(ByVal ticket As IDTicket, ByVal proyectoID As Integer, ByVal PlazaSucursal As String, ByVal FechaProceso As Date)
        ' User-state-free shortcut into the full CargaDMAsync overload.
        Me.CargaDMAsync(ticket, proyectoID, PlazaSucursal, FechaProceso, Nothing)
    End Sub
    
    '''<remarks/>
    Public Overloads Sub CargaDMAsync(ByVal ticket As IDTicket, ByVal proyectoID As Integer, ByVal PlazaSucursal As String, ByVal FechaProceso As Date, ByVal userState As Object)
        If (Me.CargaDMOperationCompleted Is Nothing) Then
            ' Binds OnCargaDMOperationCompleted once and caches it.
            Me.CargaDMOperationCompleted = AddressOf Me.OnCargaDMOperationCompleted
        End If
        ' The outcome is delivered through CargaDMCompleted instead of being returned.
        Me.InvokeAsync("CargaDM", New Object() {ticket, proyectoID, PlazaSucursal, FechaProceso}, Me.CargaDMOperationCompleted, userState)
    End Sub
    
    Private Sub OnCargaDMOperationCompleted(ByVal arg As Object)
        ' The event is not raised when no handler is attached.
        If (Not (Me.CargaDMCompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            ' Packages the base-class results for CargaDMCompleted subscribers.
            RaiseEvent CargaDMCompleted(Me, New CargaDMCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    '''<remarks/>
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/InsertaDEVCon", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
    Public Function InsertaDEVCon(ByVal ticket As IDTicket, ByVal proyectoID As Integer, ByVal ArregloDev() As CDevolucionesCons, ByRef Repetidos As Integer) As Boolean
        ' Sends a typed array of CDevolucionesCons. Repetidos is both input and output, in the
        ' same way as the DM inserts.
        Dim results() As Object = Me.Invoke("InsertaDEVCon", New Object() {ticket, proyectoID, ArregloDev, Repetidos})
        ' The second reply element overwrites the caller's Repetidos.
        Repetidos = CType(results(1),Integer)
        ' Element 0 holds the Boolean result of the insert.
        Return CType(results(0),Boolean)
    End Function
    
    '''<remarks/>
    Public Function BeginInsertaDEVCon(ByVal ticket As IDTicket, ByVal proyectoID As Integer, ByVal ArregloDev() As CDevolucionesCons, ByVal Repetidos As Integer, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
        ' ByVal Repetidos here means the updated count is recovered only in EndInsertaDEVCon.
        Return Me.BeginInvoke("InsertaDEVCon", New Object() {ticket, proyectoID, ArregloDev, Repetidos}, callback, asyncState)
    End Function
    
    '''<remarks/>
    Public Function EndInsertaDEVCon(ByVal asyncResult As System.IAsyncResult, ByRef Repetidos As Integer) As Boolean
        ' Reply layout matches the blocking form: Boolean, then count.
        Dim results() As Object = Me.EndInvoke(asyncResult)
        ' Writes the service's count back through the ByRef parameter.
        Repetidos = CType(results(1),Integer)
        Return CType(results(0),Boolean)
    End Function
    
    '''<remarks/>
    Public Overloads Sub InsertaDEVConAsync(ByVal ticket As IDTicket, ByVal proyectoID As Integer, ByVal ArregloDev() As CDevolucionesCons, ByVal Repetidos As Integer)
        ' Starts the insert with no user state attached.
        Me.InsertaDEVConAsync(ticket, proyectoID, ArregloDev, Repetidos, Nothing)
    End Sub
    
    '''<remarks/>
    Public Overloads Sub InsertaDEVConAsync(ByVal ticket As IDTicket, ByVal proyectoID As Integer, ByVal ArregloDev() As CDevolucionesCons, ByVal Repetidos As Integer, ByVal userState As Object)
        If (Me.InsertaDEVConOperationCompleted Is Nothing) Then
            ' Caches the completion delegate for this operation on first call.
            Me.InsertaDEVConOperationCompleted = AddressOf Me.OnInsertaDEVConOperationCompleted
        End If
        ' Sends the array and the outgoing count. The returned count arrives only inside the event
        ' args.
        Me.InvokeAsync("InsertaDEVCon", New Object() {ticket, proyectoID, ArregloDev, Repetidos}, Me.InsertaDEVConOperationCompleted, userState)
    End Sub
    
    Private Sub OnInsertaDEVConOperationCompleted(ByVal arg As Object)
        ' Drops the completion if InsertaDEVConCompleted has no handlers.
        If (Not (Me.InsertaDEVConCompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            ' Forwards results, error, cancellation and state to subscribers.
            RaiseEvent InsertaDEVConCompleted(Me, New InsertaDEVConCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    '''<remarks/>
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/Get_DocLote", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
    Public Function Get_DocLote(ByVal ticket As IDTicket, ByVal proyectoID As Integer, ByVal strPlaza As String, ByVal strSucursal As String, ByVal strCS As String, ByVal strTransito As String, ByVal strCuenta As String, ByVal strNoCheque As String, ByVal strMonedaID As String, ByVal strTipoLoteID As String) As DataSet
        ' Ten arguments, all filters after proyectoID being strings, are sent in signature order.
        ' Swapping any two would send a value under the wrong parameter name.
        Dim results() As Object = Me.Invoke("Get_DocLote", New Object() {ticket, proyectoID, strPlaza, strSucursal, strCS, strTransito, strCuenta, strNoCheque, strMonedaID, strTipoLoteID})
        ' Element 0 is cast to DataSet and is Nothing when the service returns none.
        Return CType(results(0),DataSet)
    End Function
    
    '''<remarks/>
    Public Function BeginGet_DocLote(ByVal ticket As IDTicket, ByVal proyectoID As Integer, ByVal strPlaza As String, ByVal strSucursal As String, ByVal strCS As String, ByVal strTransito As String, ByVal strCuenta As String, ByVal strNoCheque As String, ByVal strMonedaID As String, ByVal strTipoLoteID As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
        ' Background form with the same ten arguments; finish it with EndGet_DocLote.
        Return Me.BeginInvoke("Get_DocLote", New Object() {ticket, proyectoID, strPlaza, strSucursal, strCS, strTransito, strCuenta, strNoCheque, strMonedaID, strTipoLoteID}, callback, asyncState)
    End Function
    
    '''<remarks/>
    Public Function EndGet_DocLote(ByVal asyncResult As System.IAsyncResult) As DataSet
        Dim results() As Object = Me.EndInvoke(asyncResult)
        ' Extracts the DataSet once EndInvoke has rethrown any fault or returned.
        Return CType(results(0),DataSet)
    End Function
    
    '''<remarks/>
    Public Overloads Sub Get_DocLoteAsync(ByVal ticket As IDTicket, ByVal proyectoID As Integer, ByVal strPlaza As String, ByVal strSucursal As String, ByVal strCS As String, ByVal strTransito As String, ByVal strCuenta As String, ByVal strNoCheque As String, ByVal strMonedaID As String, ByVal strTipoLoteID As String)
        ' Forwards all ten filters with a Nothing user state.
        Me.Get_DocLoteAsync(ticket, proyectoID, strPlaza, strSucursal, strCS, strTransito, strCuenta, strNoCheque, strMonedaID, strTipoLoteID, Nothing)
    End Sub
    
    '''<remarks/>
    Public Overloads Sub Get_DocLoteAsync(ByVal ticket As IDTicket, ByVal proyectoID As Integer, ByVal strPlaza As String, ByVal strSucursal As String, ByVal strCS As String, ByVal strTransito As String, ByVal strCuenta As String, ByVal strNoCheque As String, ByVal strMonedaID As String, ByVal strTipoLoteID As String, ByVal userState As Object)
        ' Lazily binds and caches OnGet_DocLoteOperationCompleted.
        If (Me.Get_DocLoteOperationCompleted Is Nothing) Then
            Me.Get_DocLoteOperationCompleted = AddressOf Me.OnGet_DocLoteOperationCompleted
        End If
        ' The cached delegate receives the reply once the service answers.
        Me.InvokeAsync("Get_DocLote", New Object() {ticket, proyectoID, strPlaza, strSucursal, strCS, strTransito, strCuenta, strNoCheque, strMonedaID, strTipoLoteID}, Me.Get_DocLoteOperationCompleted, userState)
    End Sub
    
    Private Sub OnGet_DocLoteOperationCompleted(ByVal arg As Object)
        ' Completion is ignored when Get_DocLoteCompleted has no subscribers.
        If (Not (Me.Get_DocLoteCompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            ' The results array is handed to Get_DocLoteCompletedEventArgs unchanged.
            RaiseEvent Get_DocLoteCompleted(Me, New Get_DocLoteCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    '''<remarks/>
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/Get_DocDev", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
    Public Function Get_DocDev(ByVal ticket As IDTicket, ByVal proyectoID As Integer, ByVal strPlaza As String, ByVal strMoneda As String, ByVal strCuenta As String) As DataSet
        ' Three string filters follow the ticket and project, and the reply is a DataSet.
        Dim results() As Object = Me.Invoke("Get_DocDev", New Object() {ticket, proyectoID, strPlaza, strMoneda, strCuenta})
        ' Returns Nothing if no DataSet is in the reply.
        Return CType(results(0),DataSet)
    End Function
    
    '''<remarks/>
    Public Function BeginGet_DocDev(ByVal ticket As IDTicket, ByVal proyectoID As Integer, ByVal strPlaza As String, ByVal strMoneda As String, ByVal strCuenta As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
        ' Starts Get_DocDev without waiting; the IAsyncResult goes to EndGet_DocDev.
        Return Me.BeginInvoke("Get_DocDev", New Object() {ticket, proyectoID, strPlaza, strMoneda, strCuenta}, callback, asyncState)
    End Function
    
    '''<remarks/>
    Public Function EndGet_DocDev(ByVal asyncResult As System.IAsyncResult) As DataSet
        ' Blocks until completion if necessary and rethrows any failure that occurred.
        Dim results() As Object = Me.EndInvoke(asyncResult)
        ' Same DataSet cast as the blocking call.
        Return CType(results(0),DataSet)
    End Function
    
    '''<remarks/>
    Public Overloads Sub Get_DocDevAsync(ByVal ticket As IDTicket, ByVal proyectoID As Integer, ByVal strPlaza As String, ByVal strMoneda As String, ByVal strCuenta As String)
        ' Supplies Nothing as the user state to the full overload.
        Me.Get_DocDevAsync(ticket, proyectoID, strPlaza, strMoneda, strCuenta, Nothing)
    End Sub
    
    '''<remarks/>
    Public Overloads Sub Get_DocDevAsync(ByVal ticket As IDTicket, ByVal proyectoID As Integer, ByVal strPlaza As String, ByVal strMoneda As String, ByVal strCuenta As String, ByVal userState As Object)
        ' Creates the cached completion delegate on first use.
        If (Me.Get_DocDevOperationCompleted Is Nothing) Then
            Me.Get_DocDevOperationCompleted = AddressOf Me.OnGet_DocDevOperationCompleted
        End If
        ' The five arguments are boxed in order, and the reply is routed to
        ' OnGet_DocDevOperationCompleted.
        Me.InvokeAsync("Get_DocDev", New Object() {ticket, proyectoID, strPlaza, strMoneda, strCuenta}, Me.Get_DocDevOperationCompleted, userState)
    End Sub
    
    Private Sub OnGet_DocDevOperationCompleted(ByVal arg As Object)
        ' Skips raising when Get_DocDevCompleted has no handlers.
        If (Not (Me.Get_DocDevCompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            ' Raises Get_DocDevCompleted with the unchanged completion data.
            RaiseEvent Get_DocDevCompleted(Me, New Get_DocDevCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
End Class
