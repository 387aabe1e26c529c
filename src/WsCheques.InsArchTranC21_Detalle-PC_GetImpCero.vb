' Sends SOAP requests for a cheque-processing web service and turns each reply into .NET values,
' one service operation per group of methods. Every operation has three ways to call it, and all
' of them go through the base SoapHttpClientProtocol: a blocking call built on Invoke, a Begin/End
' pair built on BeginInvoke and EndInvoke, and an event-based Async pair built on InvokeAsync. A
' reply arrives as an object array: slot 0 holds the operation's return value and later slots hold
' ByRef outputs, which is why the readers index results(0) and, where a Resp string exists,
' results(1). On the event-based path each operation caches one completion delegate, and its
' Completed event is raised only when a handler is attached.
Imports System.ComponentModel
Imports System.Web.Services
Imports System.Web.Services.Protocols
Imports System.Xml.Serialization


Partial Public Class WsCheques
    Inherits System.Web.Services.Protocols.SoapHttpClientProtocol
    
    ''' <summary>
    ''' The action string is sent as the SOAPAction header. Literal with Wrapped makes the request
    ''' body a single element named after the operation, with one child element per parameter below,
    ''' written by XmlSerializer in declaration order. Renaming or reordering a parameter therefore
    ''' changes the message the service receives.
    ''' </summary>
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/InsArchTranC21_Detalle", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
    Public Function InsArchTranC21_Detalle(ByVal ticket As IDTicket, ByVal proyectoID As Integer, ByVal RegId As Long, ByVal Secuencial As String, ByVal CashId As Integer, ByVal BundleId As Integer, ByVal ItemId As Integer, ByVal Imp As Decimal) As Long
        ' Invoke finds this method's SOAP metadata by the name string, so the string must equal
        ' this method's name. The array must list every parameter in the same order and count. The
        ' call blocks until the reply arrives and throws a SoapException if the server returns a
        ' fault.
        Dim results() As Object = Me.Invoke("InsArchTranC21_Detalle", New Object() {ticket, proyectoID, RegId, Secuencial, CashId, BundleId, ItemId, Imp})
        ' Slot 0 holds the return value, already deserialized to the declared type. A reply
        ' element containing 42 comes back here as the Long 42.
        Return CType(results(0),Long)
    End Function
    
    ''' <summary>
    ''' Sends the same request without blocking and returns at once. The callback runs when the
    ''' reply arrives, and asyncState rides along on the returned IAsyncResult, which must later be
    ''' passed to EndInsArchTranC21_Detalle to obtain the value.
    ''' </summary>
    Public Function BeginInsArchTranC21_Detalle(ByVal ticket As IDTicket, ByVal proyectoID As Integer, ByVal RegId As Long, ByVal Secuencial As String, ByVal CashId As Integer, ByVal BundleId As Integer, ByVal ItemId As Integer, ByVal Imp As Decimal, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
        ' BeginInvoke uses the same per-method metadata as Invoke, so this array must mirror the
        ' synchronous method's parameter list exactly.
        Return Me.BeginInvoke("InsArchTranC21_Detalle", New Object() {ticket, proyectoID, RegId, Secuencial, CashId, BundleId, ItemId, Imp}, callback, asyncState)
    End Function
    
    ''' <summary>
    ''' Takes the IAsyncResult from BeginInsArchTranC21_Detalle. EndInvoke waits if the request is
    ''' still running and rethrows any transport or SOAP fault the call produced.
    ''' </summary>
    Public Function EndInsArchTranC21_Detalle(ByVal asyncResult As System.IAsyncResult) As Long
        Dim results() As Object = Me.EndInvoke(asyncResult)
        ' Unpacks the reply the same way as the blocking call: slot 0 is the Long returned by the
        ' service.
        Return CType(results(0),Long)
    End Function
    
    ''' <summary>
    ''' Passes Nothing as userState. A handler of InsArchTranC21_DetalleCompleted then has no state
    ''' object to tell overlapping calls of this operation apart.
    ''' </summary>
    Public Overloads Sub InsArchTranC21_DetalleAsync(ByVal ticket As IDTicket, ByVal proyectoID As Integer, ByVal RegId As Long, ByVal Secuencial As String, ByVal CashId As Integer, ByVal BundleId As Integer, ByVal ItemId As Integer, ByVal Imp As Decimal)
        Me.InsArchTranC21_DetalleAsync(ticket, proyectoID, RegId, Secuencial, CashId, BundleId, ItemId, Imp, Nothing)
    End Sub
    
    ''' <summary>
    ''' Starts the call and returns immediately. The outcome is delivered later through the
    ''' InsArchTranC21_DetalleCompleted event instead of a return value, and userState reaches that
    ''' event unchanged.
    ''' </summary>
    Public Overloads Sub InsArchTranC21_DetalleAsync(ByVal ticket As IDTicket, ByVal proyectoID As Integer, ByVal RegId As Long, ByVal Secuencial As String, ByVal CashId As Integer, ByVal BundleId As Integer, ByVal ItemId As Integer, ByVal Imp As Decimal, ByVal userState As Object)
        ' The completion delegate is created on the first async call only. Every later call reuses
        ' it, so repeated calls share one delegate instead of allocating a new one each time.
        If (Me.InsArchTranC21_DetalleOperationCompleted Is Nothing) Then
            Me.InsArchTranC21_DetalleOperationCompleted = AddressOf Me.OnInsArchTranC21_DetalleOperationCompleted
        End If
        ' InvokeAsync captures the current synchronization context. When the call starts on a UI
        ' thread, the completion delegate runs back on that thread. Argument order must again
        ' match the synchronous method.
        Me.InvokeAsync("InsArchTranC21_Detalle", New Object() {ticket, proyectoID, RegId, Secuencial, CashId, BundleId, ItemId, Imp}, Me.InsArchTranC21_DetalleOperationCompleted, userState)
    End Sub
    
    ''' <summary>
    ''' Runs when the InvokeAsync request finishes, whether it succeeded, failed or was cancelled.
    ''' It converts the generic completion data into this operation's own event.
    ''' </summary>
    Private Sub OnInsArchTranC21_DetalleOperationCompleted(ByVal arg As Object)
        ' When no handler is subscribed, the completion is discarded together with any error. An
        ' Async caller therefore learns the outcome only if it attaches a handler before the call
        ' ends.
        If (Not (Me.InsArchTranC21_DetalleCompletedEvent) Is Nothing) Then
            ' InvokeAsync hands its callback an InvokeCompletedEventArgs as the single argument,
            ' so this cast matches what calls started by this class deliver.
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            ' Results, Error and Cancelled are forwarded unchanged. A server fault is not thrown
            ' here; it reaches the handler in the Error value instead.
            RaiseEvent InsArchTranC21_DetalleCompleted(Me, New InsArchTranC21_DetalleCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    ''' <summary>
    ''' Another Literal, Wrapped document operation. The parameter names below become element names
    ''' on the wire, so Tamano and the others must keep their exact spelling.
    ''' </summary>
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/UpArchivosTransmisionC21", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
    Public Function UpArchivosTransmisionC21(ByVal ticket As IDTicket, ByVal proyectoID As Integer, ByVal RegId As Long, ByVal Tamano As Integer) As Integer
        ' Sends four values, in signature order, as children of the wrapper element.
        Dim results() As Object = Me.Invoke("UpArchivosTransmisionC21", New Object() {ticket, proyectoID, RegId, Tamano})
        ' This operation returns an Integer, not the Long returned by InsArchTranC21_Detalle, so
        ' the unboxing type differs from the operation above.
        Return CType(results(0),Integer)
    End Function
    
    ''' <summary>
    ''' Begin half of the non-blocking pair. Its result is collected only through
    ''' EndUpArchivosTransmisionC21 with the IAsyncResult returned here.
    ''' </summary>
    Public Function BeginUpArchivosTransmisionC21(ByVal ticket As IDTicket, ByVal proyectoID As Integer, ByVal RegId As Long, ByVal Tamano As Integer, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
        Return Me.BeginInvoke("UpArchivosTransmisionC21", New Object() {ticket, proyectoID, RegId, Tamano}, callback, asyncState)
    End Function
    
    Public Function EndUpArchivosTransmisionC21(ByVal asyncResult As System.IAsyncResult) As Integer
        ' Waits for completion if needed and rethrows any fault from the request before slot 0 is
        ' read.
        Dim results() As Object = Me.EndInvoke(asyncResult)
        Return CType(results(0),Integer)
    End Function
    
    Public Overloads Sub UpArchivosTransmisionC21Async(ByVal ticket As IDTicket, ByVal proyectoID As Integer, ByVal RegId As Long, ByVal Tamano As Integer)
        ' Same as the overload below, with no userState.
        Me.UpArchivosTransmisionC21Async(ticket, proyectoID, RegId, Tamano, Nothing)
    End Sub
    
    Public Overloads Sub UpArchivosTransmisionC21Async(ByVal ticket As IDTicket, ByVal proyectoID As Integer, ByVal RegId As Long, ByVal Tamano As Integer, ByVal userState As Object)
        ' This operation caches its own completion delegate, so its completions never reach the
        ' handlers of other operations in this class.
        If (Me.UpArchivosTransmisionC21OperationCompleted Is Nothing) Then
            Me.UpArchivosTransmisionC21OperationCompleted = AddressOf Me.OnUpArchivosTransmisionC21OperationCompleted
        End If
        ' The reply is delivered through OnUpArchivosTransmisionC21OperationCompleted, the
        ' delegate cached above.
        Me.InvokeAsync("UpArchivosTransmisionC21", New Object() {ticket, proyectoID, RegId, Tamano}, Me.UpArchivosTransmisionC21OperationCompleted, userState)
    End Sub
    
    Private Sub OnUpArchivosTransmisionC21OperationCompleted(ByVal arg As Object)
        ' Drops the completion, including any error, when UpArchivosTransmisionC21Completed has no
        ' subscriber.
        If (Not (Me.UpArchivosTransmisionC21CompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            ' The raw Results array, still holding the Integer in slot 0, is wrapped into the
            ' operation-specific event arguments.
            RaiseEvent UpArchivosTransmisionC21Completed(Me, New UpArchivosTransmisionC21CompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    ''' <summary>
    ''' xmlToUpdate is declared as a String. XmlSerializer writes it as escaped text inside its
    ''' element, not as nested markup, so the service receives the XML as character data.
    ''' </summary>
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/ActualizaImportes", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
    Public Function ActualizaImportes(ByVal ticket As IDTicket, ByVal proyectoID As Integer, ByVal xmlToUpdate As String) As System.Data.DataSet
        Dim results() As Object = Me.Invoke("ActualizaImportes", New Object() {ticket, proyectoID, xmlToUpdate})
        ' Slot 0 is a DataSet rebuilt from the schema and rows in the reply. If the reply carries
        ' no DataSet, CType yields Nothing instead of throwing, so callers should check for
        ' Nothing.
        Return CType(results(0),System.Data.DataSet)
    End Function
    
    Public Function BeginActualizaImportes(ByVal ticket As IDTicket, ByVal proyectoID As Integer, ByVal xmlToUpdate As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
        ' Same three arguments as the blocking call. The DataSet is obtained later through
        ' EndActualizaImportes.
        Return Me.BeginInvoke("ActualizaImportes", New Object() {ticket, proyectoID, xmlToUpdate}, callback, asyncState)
    End Function
    
    Public Function EndActualizaImportes(ByVal asyncResult As System.IAsyncResult) As System.Data.DataSet
        Dim results() As Object = Me.EndInvoke(asyncResult)
        ' Like the blocking call, this returns Nothing when the reply holds no DataSet.
        Return CType(results(0),System.Data.DataSet)
    End Function
    
    Public Overloads Sub ActualizaImportesAsync(ByVal ticket As IDTicket, ByVal proyectoID As Integer, ByVal xmlToUpdate As String)
        ' Passes Nothing as userState, so ActualizaImportesCompleted handlers receive no state
        ' object for this call.
        Me.ActualizaImportesAsync(ticket, proyectoID, xmlToUpdate, Nothing)
    End Sub
    
    Public Overloads Sub ActualizaImportesAsync(ByVal ticket As IDTicket, ByVal proyectoID As Integer, ByVal xmlToUpdate As String, ByVal userState As Object)
        ' The completion delegate is created once and cached for all later ActualizaImportes async
        ' calls.
        If (Me.ActualizaImportesOperationCompleted Is Nothing) Then
            Me.ActualizaImportesOperationCompleted = AddressOf Me.OnActualizaImportesOperationCompleted
        End If
        Me.InvokeAsync("ActualizaImportes", New Object() {ticket, proyectoID, xmlToUpdate}, Me.ActualizaImportesOperationCompleted, userState)
    End Sub
    
    Private Sub OnActualizaImportesOperationCompleted(ByVal arg As Object)
        ' Without a subscriber, the returned DataSet and any error are both discarded.
        If (Not (Me.ActualizaImportesCompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            RaiseEvent ActualizaImportesCompleted(Me, New ActualizaImportesCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    ''' <summary>
    ''' Resp is ByRef, so the caller's current Resp value is sent with the request and then
    ''' overwritten with the value the service returns for it. The two Date parameters are sent as
    ''' XML dateTime values, time part included.
    ''' </summary>
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/PC_ActConDev", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
    Public Function PC_ActConDev(ByVal ticket As IDTicket, ByVal proyectoID As Integer, ByVal FechaContable As Date, ByVal PlazaSuc As String, ByVal CS As String, ByVal Transito As String, ByVal NoCta As String, ByVal NoCheque As String, ByVal LoteID As Integer, ByVal FechaContLote As Date, ByVal ConsLote As Integer, ByRef Resp As String) As System.Data.DataSet
        ' Resp sits last in the array, matching its position in the signature, which is why its
        ' incoming value is part of the request.
        Dim results() As Object = Me.Invoke("PC_ActConDev", New Object() {ticket, proyectoID, FechaContable, PlazaSuc, CS, Transito, NoCta, NoCheque, LoteID, FechaContLote, ConsLote, Resp})
        ' Output parameters follow the return value in the reply array, so slot 1 is Resp. A reply
        ' of {dataSet, "abc"} sets Resp to "abc" and returns dataSet. Resp is assigned before the
        ' return, so the caller sees the new value as soon as the call returns.
        Resp = CType(results(1),String)
        Return CType(results(0),System.Data.DataSet)
    End Function
    
    ''' <summary>
    ''' Resp is ByVal here because no value can flow back before the call completes. It is only
    ''' sent, and the returned Resp is read later through EndPC_ActConDev.
    ''' </summary>
    Public Function BeginPC_ActConDev(ByVal ticket As IDTicket, ByVal proyectoID As Integer, ByVal FechaContable As Date, ByVal PlazaSuc As String, ByVal CS As String, ByVal Transito As String, ByVal NoCta As String, ByVal NoCheque As String, ByVal LoteID As Integer, ByVal FechaContLote As Date, ByVal ConsLote As Integer, ByVal Resp As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
        Return Me.BeginInvoke("PC_ActConDev", New Object() {ticket, proyectoID, FechaContable, PlazaSuc, CS, Transito, NoCta, NoCheque, LoteID, FechaContLote, ConsLote, Resp}, callback, asyncState)
    End Function
    
    ''' <summary>
    ''' Resp is ByRef here so the output read from slot 1 can be written into the caller's variable,
    ''' just as the blocking overload does.
    ''' </summary>
    Public Function EndPC_ActConDev(ByVal asyncResult As System.IAsyncResult, ByRef Resp As String) As System.Data.DataSet
        Dim results() As Object = Me.EndInvoke(asyncResult)
        Resp = CType(results(1),String)
        ' Slot 0 holds the DataSet, or Nothing when the reply has none.
        Return CType(results(0),System.Data.DataSet)
    End Function
    
    ''' <summary>
    ''' Resp is sent with the request, but this path cannot write it back into the caller's
    ''' variable. The returned value is available only through the Results carried by
    ''' PC_ActConDevCompleted.
    ''' </summary>
    Public Overloads Sub PC_ActConDevAsync(ByVal ticket As IDTicket, ByVal proyectoID As Integer, ByVal FechaContable As Date, ByVal PlazaSuc As String, ByVal CS As String, ByVal Transito As String, ByVal NoCta As String, ByVal NoCheque As String, ByVal LoteID As Integer, ByVal FechaContLote As Date, ByVal ConsLote As Integer, ByVal Resp As String)
        Me.PC_ActConDevAsync(ticket, proyectoID, FechaContable, PlazaSuc, CS, Transito, NoCta, NoCheque, LoteID, FechaContLote, ConsLote, Resp, Nothing)
    End Sub
    
    Public Overloads Sub PC_ActConDevAsync(ByVal ticket As IDTicket, ByVal proyectoID As Integer, ByVal FechaContable As Date, ByVal PlazaSuc As String, ByVal CS As String, ByVal Transito As String, ByVal NoCta As String, ByVal NoCheque As String, ByVal LoteID As Integer, ByVal FechaContLote As Date, ByVal ConsLote As Integer, ByVal Resp As String, ByVal userState As Object)
        ' The completion delegate is created on the first async call of this operation and cached
        ' afterward.
        If (Me.PC_ActConDevOperationCompleted Is Nothing) Then
            Me.PC_ActConDevOperationCompleted = AddressOf Me.OnPC_ActConDevOperationCompleted
        End If
        ' Twelve arguments, in the exact order of the synchronous signature, including the
        ' outgoing Resp.
        Me.InvokeAsync("PC_ActConDev", New Object() {ticket, proyectoID, FechaContable, PlazaSuc, CS, Transito, NoCta, NoCheque, LoteID, FechaContLote, ConsLote, Resp}, Me.PC_ActConDevOperationCompleted, userState)
    End Sub
    
    Private Sub OnPC_ActConDevOperationCompleted(ByVal arg As Object)
        ' Without a subscriber, both the DataSet and the returned Resp in Results are lost.
        If (Not (Me.PC_ActConDevCompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            ' Results still holds the DataSet in slot 0 and Resp in slot 1 when it is wrapped into
            ' the event arguments.
            RaiseEvent PC_ActConDevCompleted(Me, New PC_ActConDevCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    ''' <summary>
    ''' Same shape as PC_ActConDev: a DataSet return plus a ByRef Resp. Every operation in this
    ''' class with a Resp parameter reads it from slot 1.
    ''' </summary>
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/PC_ActPlaza", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
    Public Function PC_ActPlaza(ByVal ticket As IDTicket, ByVal proyectoID As Integer, ByVal PlazaID As String, ByVal ZonaID As String, ByVal DesPla As String, ByRef Resp As String) As System.Data.DataSet
        ' PlazaID, ZonaID and DesPla go out as strings, followed by the current Resp value.
        Dim results() As Object = Me.Invoke("PC_ActPlaza", New Object() {ticket, proyectoID, PlazaID, ZonaID, DesPla, Resp})
        ' Resp is written from slot 1 before the DataSet is returned, so it is updated even if the
        ' caller ignores the DataSet.
        Resp = CType(results(1),String)
        Return CType(results(0),System.Data.DataSet)
    End Function
    
    Public Function BeginPC_ActPlaza(ByVal ticket As IDTicket, ByVal proyectoID As Integer, ByVal PlazaID As String, ByVal ZonaID As String, ByVal DesPla As String, ByVal Resp As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
        ' Resp is sent ByVal only. The updated Resp is read through EndPC_ActPlaza.
        Return Me.BeginInvoke("PC_ActPlaza", New Object() {ticket, proyectoID, PlazaID, ZonaID, DesPla, Resp}, callback, asyncState)
    End Function
    
    Public Function EndPC_ActPlaza(ByVal asyncResult As System.IAsyncResult, ByRef Resp As String) As System.Data.DataSet
        Dim results() As Object = Me.EndInvoke(asyncResult)
        ' EndInvoke has already rethrown any fault, so this line runs only for a completed reply,
        ' and slot 1 is Resp.
        Resp = CType(results(1),String)
        Return CType(results(0),System.Data.DataSet)
    End Function
    
    Public Overloads Sub PC_ActPlazaAsync(ByVal ticket As IDTicket, ByVal proyectoID As Integer, ByVal PlazaID As String, ByVal ZonaID As String, ByVal DesPla As String, ByVal Resp As String)
        ' Passes Nothing as userState.
        Me.PC_ActPlazaAsync(ticket, proyectoID, PlazaID, ZonaID, DesPla, Resp, Nothing)
    End Sub
    
    Public Overloads Sub PC_ActPlazaAsync(ByVal ticket As IDTicket, ByVal proyectoID As Integer, ByVal PlazaID As String, ByVal ZonaID As String, ByVal DesPla As String, ByVal Resp As String, ByVal userState As Object)
        ' The completion delegate is cached after the first PC_ActPlaza async call.
        If (Me.PC_ActPlazaOperationCompleted Is Nothing) Then
            Me.PC_ActPlazaOperationCompleted = AddressOf Me.OnPC_ActPlazaOperationCompleted
        End If
        Me.InvokeAsync("PC_ActPlaza", New Object() {ticket, proyectoID, PlazaID, ZonaID, DesPla, Resp}, Me.PC_ActPlazaOperationCompleted, userState)
    End Sub
    
    Private Sub OnPC_ActPlazaOperationCompleted(ByVal arg As Object)
        ' Skips raising PC_ActPlazaCompleted, dropping the reply, when no handler is attached.
        If (Not (Me.PC_ActPlazaCompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            RaiseEvent PC_ActPlazaCompleted(Me, New PC_ActPlazaCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    ''' <summary>
    ''' Pagina and StatusID are Integers, so they are value types and cannot be Nothing. The three
    ''' string parameters and Resp can be Nothing.
    ''' </summary>
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/PC_ActSucursal", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
    Public Function PC_ActSucursal(ByVal ticket As IDTicket, ByVal proyectoID As Integer, ByVal PlazaID As String, ByVal Sucursal As String, ByVal DesSuc As String, ByVal Pagina As Integer, ByVal StatusID As Integer, ByRef Resp As String) As System.Data.DataSet
        ' Eight arguments in signature order, with Resp last.
        Dim results() As Object = Me.Invoke("PC_ActSucursal", New Object() {ticket, proyectoID, PlazaID, Sucursal, DesSuc, Pagina, StatusID, Resp})
        ' Slot 1 carries the service's Resp, overwriting whatever the caller passed in.
        Resp = CType(results(1),String)
        Return CType(results(0),System.Data.DataSet)
    End Function
    
    Public Function BeginPC_ActSucursal(ByVal ticket As IDTicket, ByVal proyectoID As Integer, ByVal PlazaID As String, ByVal Sucursal As String, ByVal DesSuc As String, ByVal Pagina As Integer, ByVal StatusID As Integer, ByVal Resp As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
        ' Resp is sent ByVal only; EndPC_ActSucursal returns the updated value.
        Return Me.BeginInvoke("PC_ActSucursal", New Object() {ticket, proyectoID, PlazaID, Sucursal, DesSuc, Pagina, StatusID, Resp}, callback, asyncState)
    End Function
    
    Public Function EndPC_ActSucursal(ByVal asyncResult As System.IAsyncResult, ByRef Resp As String) As System.Data.DataSet
        Dim results() As Object = Me.EndInvoke(asyncResult)
        ' The updated Resp comes from slot 1 after EndInvoke has confirmed the call completed.
        Resp = CType(results(1),String)
        Return CType(results(0),System.Data.DataSet)
    End Function
    
    Public Overloads Sub PC_ActSucursalAsync(ByVal ticket As IDTicket, ByVal proyectoID As Integer, ByVal PlazaID As String, ByVal Sucursal As String, ByVal DesSuc As String, ByVal Pagina As Integer, ByVal StatusID As Integer, ByVal Resp As String)
        ' Passes Nothing as userState.
        Me.PC_ActSucursalAsync(ticket, proyectoID, PlazaID, Sucursal, DesSuc, Pagina, StatusID, Resp, Nothing)
    End Sub
    
    Public Overloads Sub PC_ActSucursalAsync(ByVal ticket As IDTicket, ByVal proyectoID As Integer, ByVal PlazaID As String, ByVal Sucursal As String, ByVal DesSuc As String, ByVal Pagina As Integer, ByVal StatusID As Integer, ByVal Resp As String, ByVal userState As Object)
        ' The completion delegate is cached once for PC_ActSucursal async calls.
        If (Me.PC_ActSucursalOperationCompleted Is Nothing) Then
            Me.PC_ActSucursalOperationCompleted = AddressOf Me.OnPC_ActSucursalOperationCompleted
        End If
        Me.InvokeAsync("PC_ActSucursal", New Object() {ticket, proyectoID, PlazaID, Sucursal, DesSuc, Pagina, StatusID, Resp}, Me.PC_ActSucursalOperationCompleted, userState)
    End Sub
    
    Private Sub OnPC_ActSucursalOperationCompleted(ByVal arg As Object)
        ' Without a subscriber, the DataSet and the returned Resp are discarded.
        If (Not (Me.PC_ActSucursalCompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            RaiseEvent PC_ActSucursalCompleted(Me, New PC_ActSucursalCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    ''' <summary>
    ''' Sends only two Integers beyond the ticket and project id, plus Resp, and returns a DataSet
    ''' together with the updated Resp.
    ''' </summary>
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/PC_DelLotDig", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
    Public Function PC_DelLotDig(ByVal ticket As IDTicket, ByVal proyectoID As Integer, ByVal LoteID As Integer, ByVal TipoLoteID As Integer, ByRef Resp As String) As System.Data.DataSet
        ' Argument order must stay LoteID, TipoLoteID, Resp, matching the signature.
        Dim results() As Object = Me.Invoke("PC_DelLotDig", New Object() {ticket, proyectoID, LoteID, TipoLoteID, Resp})
        ' Slot 1 is the Resp written back by the service.
        Resp = CType(results(1),String)
        Return CType(results(0),System.Data.DataSet)
    End Function
    
    Public Function BeginPC_DelLotDig(ByVal ticket As IDTicket, ByVal proyectoID As Integer, ByVal LoteID As Integer, ByVal TipoLoteID As Integer, ByVal Resp As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
        ' Resp is sent ByVal; the returned value is collected by EndPC_DelLotDig.
        Return Me.BeginInvoke("PC_DelLotDig", New Object() {ticket, proyectoID, LoteID, TipoLoteID, Resp}, callback, asyncState)
    End Function
    
    Public Function EndPC_DelLotDig(ByVal asyncResult As System.IAsyncResult, ByRef Resp As String) As System.Data.DataSet
        Dim results() As Object = Me.EndInvoke(asyncResult)
        ' Slot 1 is Resp, read once EndInvoke confirms completion.
        Resp = CType(results(1),String)
        Return CType(results(0),System.Data.DataSet)
    End Function
    
    Public Overloads Sub PC_DelLotDigAsync(ByVal ticket As IDTicket, ByVal proyectoID As Integer, ByVal LoteID As Integer, ByVal TipoLoteID As Integer, ByVal Resp As String)
        ' Passes Nothing as userState.
        Me.PC_DelLotDigAsync(ticket, proyectoID, LoteID, TipoLoteID, Resp, Nothing)
    End Sub
    
    Public Overloads Sub PC_DelLotDigAsync(ByVal ticket As IDTicket, ByVal proyectoID As Integer, ByVal LoteID As Integer, ByVal TipoLoteID As Integer, ByVal Resp As String, ByVal userState As Object)
        ' The completion delegate is cached for later PC_DelLotDig async calls.
        If (Me.PC_DelLotDigOperationCompleted Is Nothing) Then
            Me.PC_DelLotDigOperationCompleted = AddressOf Me.OnPC_DelLotDigOperationCompleted
        End If
        Me.InvokeAsync("PC_DelLotDig", New Object() {ticket, proyectoID, LoteID, TipoLoteID, Resp}, Me.PC_DelLotDigOperationCompleted, userState)
    End Sub
    
    Private Sub OnPC_DelLotDigOperationCompleted(ByVal arg As Object)
        ' Without a subscriber, the reply and any error are dropped.
        If (Not (Me.PC_DelLotDigCompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            RaiseEvent PC_DelLotDigCompleted(Me, New PC_DelLotDigCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    ''' <summary>
    ''' PC_GetCheques and PC_GetChequesRes take identical parameters and differ only in operation
    ''' name and action string. Calling the wrong one compiles fine and sends the same values to the
    ''' other service operation.
    ''' </summary>
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/PC_GetCheques", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
    Public Function PC_GetCheques(ByVal ticket As IDTicket, ByVal proyectoID As Integer, ByVal TipoLoteID As Integer, ByVal CS As String, ByVal Transito As String, ByVal NoCta As String, ByVal NoCheque As String, ByRef Resp As String) As System.Data.DataSet
        ' The order TipoLoteID, CS, Transito, NoCta, NoCheque, Resp must match the signature.
        Dim results() As Object = Me.Invoke("PC_GetCheques", New Object() {ticket, proyectoID, TipoLoteID, CS, Transito, NoCta, NoCheque, Resp})
        ' Slot 1 is Resp, assigned before the DataSet in slot 0 is returned.
        Resp = CType(results(1),String)
        Return CType(results(0),System.Data.DataSet)
    End Function
    
    Public Function BeginPC_GetCheques(ByVal ticket As IDTicket, ByVal proyectoID As Integer, ByVal TipoLoteID As Integer, ByVal CS As String, ByVal Transito As String, ByVal NoCta As String, ByVal NoCheque As String, ByVal Resp As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
        ' Resp is sent ByVal only; EndPC_GetCheques returns the updated value.
        Return Me.BeginInvoke("PC_GetCheques", New Object() {ticket, proyectoID, TipoLoteID, CS, Transito, NoCta, NoCheque, Resp}, callback, asyncState)
    End Function
    
    Public Function EndPC_GetCheques(ByVal asyncResult As System.IAsyncResult, ByRef Resp As String) As System.Data.DataSet
        Dim results() As Object = Me.EndInvoke(asyncResult)
        ' Resp comes from slot 1 once EndInvoke has rethrown any fault or returned the reply.
        Resp = CType(results(1),String)
        Return CType(results(0),System.Data.DataSet)
    End Function
    
    Public Overloads Sub PC_GetChequesAsync(ByVal ticket As IDTicket, ByVal proyectoID As Integer, ByVal TipoLoteID As Integer, ByVal CS As String, ByVal Transito As String, ByVal NoCta As String, ByVal NoCheque As String, ByVal Resp As String)
        ' Passes Nothing as userState.
        Me.PC_GetChequesAsync(ticket, proyectoID, TipoLoteID, CS, Transito, NoCta, NoCheque, Resp, Nothing)
    End Sub
    
    Public Overloads Sub PC_GetChequesAsync(ByVal ticket As IDTicket, ByVal proyectoID As Integer, ByVal TipoLoteID As Integer, ByVal CS As String, ByVal Transito As String, ByVal NoCta As String, ByVal NoCheque As String, ByVal Resp As String, ByVal userState As Object)
        ' The completion delegate is cached once for PC_GetCheques async calls.
        If (Me.PC_GetChequesOperationCompleted Is Nothing) Then
            Me.PC_GetChequesOperationCompleted = AddressOf Me.OnPC_GetChequesOperationCompleted
        End If
        Me.InvokeAsync("PC_GetCheques", New Object() {ticket, proyectoID, TipoLoteID, CS, Transito, NoCta, NoCheque, Resp}, Me.PC_GetChequesOperationCompleted, userState)
    End Sub
    
    Private Sub OnPC_GetChequesOperationCompleted(ByVal arg As Object)
        ' Without a subscriber, the reply and any error are discarded.
        If (Not (Me.PC_GetChequesCompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            RaiseEvent PC_GetChequesCompleted(Me, New PC_GetChequesCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    ''' <summary>
    ''' Same parameters as PC_GetCheques. Only the operation name in the strings and the attribute
    ''' selects this service operation instead.
    ''' </summary>
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/PC_GetChequesRes", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
    Public Function PC_GetChequesRes(ByVal ticket As IDTicket, ByVal proyectoID As Integer, ByVal TipoLoteID As Integer, ByVal CS As String, ByVal Transito As String, ByVal NoCta As String, ByVal NoCheque As String, ByRef Resp As String) As System.Data.DataSet
        ' The name string here must stay PC_GetChequesRes; using the PC_GetCheques name would look
        ' up that method's metadata instead.
        Dim results() As Object = Me.Invoke("PC_GetChequesRes", New Object() {ticket, proyectoID, TipoLoteID, CS, Transito, NoCta, NoCheque, Resp})
        ' Slot 1 is Resp, assigned before the DataSet in slot 0 is returned.
        Resp = CType(results(1),String)
        Return CType(results(0),System.Data.DataSet)
    End Function
    
    Public Function BeginPC_GetChequesRes(ByVal ticket As IDTicket, ByVal proyectoID As Integer, ByVal TipoLoteID As Integer, ByVal CS As String, ByVal Transito As String, ByVal NoCta As String, ByVal NoCheque As String, ByVal Resp As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
        ' Resp is sent ByVal only; EndPC_GetChequesRes returns the updated value.
        Return Me.BeginInvoke("PC_GetChequesRes", New Object() {ticket, proyectoID, TipoLoteID, CS, Transito, NoCta, NoCheque, Resp}, callback, asyncState)
    End Function
    
    Public Function EndPC_GetChequesRes(ByVal asyncResult As System.IAsyncResult, ByRef Resp As String) As System.Data.DataSet
        Dim results() As Object = Me.EndInvoke(asyncResult)
        ' Same unpacking as the blocking call: Resp from slot 1, then the DataSet from slot 0.
        Resp = CType(results(1),String)
        Return CType(results(0),System.Data.DataSet)
    End Function
    
    Public Overloads Sub PC_GetChequesResAsync(ByVal ticket As IDTicket, ByVal proyectoID As Integer, ByVal TipoLoteID As Integer, ByVal CS As String, ByVal Transito As String, ByVal NoCta As String, ByVal NoCheque As String, ByVal Resp As String)
        ' Passes Nothing as userState.
        Me.PC_GetChequesResAsync(ticket, proyectoID, TipoLoteID, CS, Transito, NoCta, NoCheque, Resp, Nothing)
    End Sub
    
    Public Overloads Sub PC_GetChequesResAsync(ByVal ticket As IDTicket, ByVal proyectoID As Integer, ByVal TipoLoteID As Integer, ByVal CS As String, ByVal Transito As String, ByVal NoCta As String, ByVal NoCheque As String, ByVal Resp As String, ByVal userState As Object)
        ' The completion delegate is cached once for PC_GetChequesRes async calls.
        If (Me.PC_GetChequesResOperationCompleted Is Nothing) Then
            Me.PC_GetChequesResOperationCompleted = AddressOf Me.OnPC_GetChequesResOperationCompleted
        End If
        Me.InvokeAsync("PC_GetChequesRes", New Object() {ticket, proyectoID, TipoLoteID, CS, Transito, NoCta, NoCheque, Resp}, Me.PC_GetChequesResOperationCompleted, userState)
    End Sub
    
    Private Sub OnPC_GetChequesResOperationCompleted(ByVal arg As Object)
        ' Without a subscriber, the reply and any error are discarded.
        If (Not (Me.PC_GetChequesResCompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            RaiseEvent PC_GetChequesResCompleted(Me, New PC_GetChequesResCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    ''' <summary>
    ''' Fecha is sent as an XML dateTime, so its time part and kind travel with it. The reply is a
    ''' DataSet plus the ByRef Resp.
    ''' </summary>
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/PC_GetImpCero", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
    Public Function PC_GetImpCero(ByVal ticket As IDTicket, ByVal proyectoID As Integer, ByVal Fecha As Date, ByVal TipoLoteID As Integer, ByRef Resp As String) As System.Data.DataSet
        ' The order Fecha, TipoLoteID, Resp must match the signature.
        Dim results() As Object = Me.Invoke("PC_GetImpCero", New Object() {ticket, proyectoID, Fecha, TipoLoteID, Resp})
        ' Slot 1 is Resp, written back into the caller's variable before the DataSet is returned.
        Resp = CType(results(1),String)
        Return CType(results(0),System.Data.DataSet)
    End Function
    
    Public Function BeginPC_GetImpCero(ByVal ticket As IDTicket, ByVal proyectoID As Integer, ByVal Fecha As Date, ByVal TipoLoteID As Integer, ByVal Resp As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
        ' Resp is sent ByVal only; EndPC_GetImpCero returns the updated value.
        Return Me.BeginInvoke("PC_GetImpCero", New Object() {ticket, proyectoID, Fecha, TipoLoteID, Resp}, callback, asyncState)
    End Function
    
    Public Function EndPC_GetImpCero(ByVal asyncResult As System.IAsyncResult, ByRef Resp As String) As System.Data.DataSet
        Dim results() As Object = Me.EndInvoke(asyncResult)
        ' Resp is read from slot 1 after EndInvoke has waited for the reply and rethrown any
        ' fault.
        Resp = CType(results(1),String)
        Return CType(results(0),System.Data.DataSet)
    End Function
    
    Public Overloads Sub PC_GetImpCeroAsync(ByVal ticket As IDTicket, ByVal proyectoID As Integer, ByVal Fecha As Date, ByVal TipoLoteID As Integer, ByVal Resp As String)
        ' Passes Nothing as userState.
        Me.PC_GetImpCeroAsync(ticket, proyectoID, Fecha, TipoLoteID, Resp, Nothing)
    End Sub
    
    Public Overloads Sub PC_GetImpCeroAsync(ByVal ticket As IDTicket, ByVal proyectoID As Integer, ByVal Fecha As Date, ByVal TipoLoteID As Integer, ByVal Resp As String, ByVal userState As Object)
        ' The completion delegate is created on the first PC_GetImpCero async call and reused
        ' afterward.
        If (Me.PC_GetImpCeroOperationCompleted Is Nothing) Then
            Me.PC_GetImpCeroOperationCompleted = AddressOf Me.OnPC_GetImpCeroOperationCompleted
        End If
        ' The reply is handed to OnPC_GetImpCeroOperationCompleted through the cached delegate,
        ' with userState passed through unchanged.
        Me.InvokeAsync("PC_GetImpCero", New Object() {ticket, proyectoID, Fecha, TipoLoteID, Resp}, Me.PC_GetImpCeroOperationCompleted, userState)
    End Sub
    
End Class
