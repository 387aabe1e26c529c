' Client-side proxy methods send SOAP requests for remote operations on cheque images, work
' queues, remittance reports and document lookups, and turn the replies into typed values. Each
' operation goes through the base SoapHttpClientProtocol as a blocking Invoke call and as a
' Begin/End pair over BeginInvoke and EndInvoke. Most operations also offer an event-based call
' over InvokeAsync, whose completion handler raises a Completed event. In every form the arguments
' travel as an Object array in declared parameter order, and the reply comes back as an Object
' array with the return value at index 0, followed by any ByRef values in declaration order. The
' event-based calls share one callback delegate field per operation, which is created on first use
' and then kept for the life of the proxy instance.
Imports System.ComponentModel
Imports System.Web.Services
Imports System.Web.Services.Protocols
Imports System.Xml.Serialization


Partial Public Class WsCheques
    Inherits System.Web.Services.Protocols.SoapHttpClientProtocol
    
    '''<remarks/>
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/BuscaColaTrabajo", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
    Public Function BuscaColaTrabajo(ByVal ticket As IDTicket, ByVal proyectoID As Integer, ByVal estadoid As Integer, ByVal ipequipo As String, ByVal maxfiles As Integer) As System.Data.DataSet
        ' The string names the proxy method whose SoapDocumentMethodAttribute supplies the SOAP
        ' action and namespaces, and Invoke looks that method up by this name, so it must match
        ' the function name exactly. The array must follow the parameter list, because each slot
        ' is serialized as the parameter in the same position.
        Dim results() As Object = Me.Invoke("BuscaColaTrabajo", New Object() {ticket, proyectoID, estadoid, ipequipo, maxfiles})
        ' Index 0 holds the deserialized return value. If that slot is Nothing, CType yields
        ' Nothing rather than throwing, so callers must handle a missing DataSet.
        Return CType(results(0),System.Data.DataSet)
    End Function
    
    '''<remarks/>
    Public Function BeginBuscaColaTrabajo(ByVal ticket As IDTicket, ByVal proyectoID As Integer, ByVal estadoid As Integer, ByVal ipequipo As String, ByVal maxfiles As Integer, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
        ' Starts the same request without blocking. The returned IAsyncResult must later go to
        ' EndBuscaColaTrabajo, callback runs when the reply arrives, and asyncState comes back
        ' unchanged through IAsyncResult.AsyncState.
        Return Me.BeginInvoke("BuscaColaTrabajo", New Object() {ticket, proyectoID, estadoid, ipequipo, maxfiles}, callback, asyncState)
    End Function
    
    '''<remarks/>
    Public Function EndBuscaColaTrabajo(ByVal asyncResult As System.IAsyncResult) As System.Data.DataSet
        ' EndInvoke waits for the request begun by BeginBuscaColaTrabajo and rethrows any error
        ' from that call here, so failures surface at End rather than at Begin.
        Dim results() As Object = Me.EndInvoke(asyncResult)
        ' The reply is unpacked exactly as in the blocking form, with the DataSet at index 0.
        Return CType(results(0),System.Data.DataSet)
    End Function
    
    '''<remarks/>
    Public Overloads Sub BuscaColaTrabajoAsync(ByVal ticket As IDTicket, ByVal proyectoID As Integer, ByVal estadoid As Integer, ByVal ipequipo As String, ByVal maxfiles As Integer)
        ' Forwards to the userState overload with Nothing, so the completion event reports a
        ' UserState of Nothing for this call.
        Me.BuscaColaTrabajoAsync(ticket, proyectoID, estadoid, ipequipo, maxfiles, Nothing)
    End Sub
    
    '''<remarks/>
    Public Overloads Sub BuscaColaTrabajoAsync(ByVal ticket As IDTicket, ByVal proyectoID As Integer, ByVal estadoid As Integer, ByVal ipequipo As String, ByVal maxfiles As Integer, ByVal userState As Object)
        ' The delegate is built once per proxy instance and reused by every later call. The
        ' Nothing check avoids allocating a new delegate on each request.
        If (Me.BuscaColaTrabajoOperationCompleted Is Nothing) Then
            Me.BuscaColaTrabajoOperationCompleted = AddressOf Me.OnBuscaColaTrabajoOperationCompleted
        End If
        ' InvokeAsync returns at once. When the reply or an error arrives, it calls the cached
        ' delegate with an InvokeCompletedEventArgs, marshalled through the synchronization
        ' context that was current at this call, so in a UI application the handler runs on the
        ' calling thread. CancelAsync takes this same userState object to cancel the call.
        Me.InvokeAsync("BuscaColaTrabajo", New Object() {ticket, proyectoID, estadoid, ipequipo, maxfiles}, Me.BuscaColaTrabajoOperationCompleted, userState)
    End Sub
    
    ''' <summary>
    ''' Runs when the asynchronous BuscaColaTrabajo request ends, whether it succeeded, failed or
    ''' was cancelled, and turns the generic completion data into the operation-specific event
    ''' arguments.
    ''' </summary>
    Private Sub OnBuscaColaTrabajoOperationCompleted(ByVal arg As Object)
        ' BuscaColaTrabajoCompletedEvent is the backing delegate VB generates for the
        ' BuscaColaTrabajoCompleted event. When no handler is attached, the outcome is dropped
        ' without building any event arguments.
        If (Not (Me.BuscaColaTrabajoCompletedEvent) Is Nothing) Then
            ' The cast relies on InvokeAsync handing its callback an InvokeCompletedEventArgs.
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            ' Results, Error, Cancelled and UserState are forwarded as received. The results array
            ' has the same layout as the blocking reply, with the DataSet at index 0.
            RaiseEvent BuscaColaTrabajoCompleted(Me, New BuscaColaTrabajoCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    '''<remarks/>
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/ActualizaColaTrabajo", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
    Public Function ActualizaColaTrabajo(ByVal ticket As IDTicket, ByVal proyectoID As Integer, ByVal colaid As Integer, ByVal estadoid As Integer) As Boolean
        ' The argument order after the ticket is project, queue and state. Swapping colaid and
        ' estadoid would send each value under the other parameter's name without any error.
        Dim results() As Object = Me.Invoke("ActualizaColaTrabajo", New Object() {ticket, proyectoID, colaid, estadoid})
        ' CType turns a Nothing slot into False, so a reply that lacks the value reads as False
        ' instead of raising an error.
        Return CType(results(0),Boolean)
    End Function
    
    '''<remarks/>
    Public Function BeginActualizaColaTrabajo(ByVal ticket As IDTicket, ByVal proyectoID As Integer, ByVal colaid As Integer, ByVal estadoid As Integer, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
        ' The Boolean result is not available here; it is read later by passing this IAsyncResult
        ' to EndActualizaColaTrabajo.
        Return Me.BeginInvoke("ActualizaColaTrabajo", New Object() {ticket, proyectoID, colaid, estadoid}, callback, asyncState)
    End Function
    
    '''<remarks/>
    Public Function EndActualizaColaTrabajo(ByVal asyncResult As System.IAsyncResult) As Boolean
        Dim results() As Object = Me.EndInvoke(asyncResult)
        ' Index 0 is the Boolean result, converted the same way as in the blocking form.
        Return CType(results(0),Boolean)
    End Function
    
    '''<remarks/>
    Public Overloads Sub ActualizaColaTrabajoAsync(ByVal ticket As IDTicket, ByVal proyectoID As Integer, ByVal colaid As Integer, ByVal estadoid As Integer)
        ' Passes Nothing as userState, so the completion event carries no caller token.
        Me.ActualizaColaTrabajoAsync(ticket, proyectoID, colaid, estadoid, Nothing)
    End Sub
    
    '''<remarks/>
    Public Overloads Sub ActualizaColaTrabajoAsync(ByVal ticket As IDTicket, ByVal proyectoID As Integer, ByVal colaid As Integer, ByVal estadoid As Integer, ByVal userState As Object)
        ' Lazily creates the shared completion delegate for this operation, as the other
        ' event-based calls do.
        If (Me.ActualizaColaTrabajoOperationCompleted Is Nothing) Then
            Me.ActualizaColaTrabajoOperationCompleted = AddressOf Me.OnActualizaColaTrabajoOperationCompleted
        End If
        ' The callback fires after the reply is received; until then this Sub has already returned
        ' to the caller.
        Me.InvokeAsync("ActualizaColaTrabajo", New Object() {ticket, proyectoID, colaid, estadoid}, Me.ActualizaColaTrabajoOperationCompleted, userState)
    End Sub
    
    ''' <summary>
    ''' Bridges the protocol's completion callback to the ActualizaColaTrabajoCompleted event.
    ''' </summary>
    Private Sub OnActualizaColaTrabajoOperationCompleted(ByVal arg As Object)
        ' Skips all work when no handler is subscribed.
        If (Not (Me.ActualizaColaTrabajoCompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            ' Index 0 of invokeArgs.Results holds the Boolean reply when the call succeeded.
            RaiseEvent ActualizaColaTrabajoCompleted(Me, New ActualizaColaTrabajoCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    '''<remarks/>
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/SaveDataImagesCheques", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
    Public Function SaveDataImagesCheques(ByVal ticket As IDTicket, ByVal proyectoID As Integer, ByVal TipoLoteID As Integer, ByVal Documento As CDocumentos, ByVal ArrayCheque() As Object, ByRef Rep As Integer, ByVal Errores As Integer, ByVal ErroresDevol As Integer, ByVal DevolucionesError() As Object) As System.Data.DataSet
        ' Rep is sent with its current value and read back because it is ByRef. Errores,
        ' ErroresDevol and the two Object arrays are sent only, so changes made by the server to
        ' them do not reach the caller.
        Dim results() As Object = Me.Invoke("SaveDataImagesCheques", New Object() {ticket, proyectoID, TipoLoteID, Documento, ArrayCheque, Rep, Errores, ErroresDevol, DevolucionesError})
        ' With one ByRef parameter the reply array has two slots. For example, a reply of
        ' {dataSet, 4} sets Rep to 4 and returns dataSet.
        Rep = CType(results(1),Integer)
        Return CType(results(0),System.Data.DataSet)
    End Function
    
    '''<remarks/>
    Public Function BeginSaveDataImagesCheques(ByVal ticket As IDTicket, ByVal proyectoID As Integer, ByVal TipoLoteID As Integer, ByVal Documento As CDocumentos, ByVal ArrayCheque() As Object, ByVal Rep As Integer, ByVal Errores As Integer, ByVal ErroresDevol As Integer, ByVal DevolucionesError() As Object, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
        ' Unlike the blocking form, Rep is taken ByVal here. Its updated value only reaches the
        ' caller through the ByRef argument of EndSaveDataImagesCheques.
        Return Me.BeginInvoke("SaveDataImagesCheques", New Object() {ticket, proyectoID, TipoLoteID, Documento, ArrayCheque, Rep, Errores, ErroresDevol, DevolucionesError}, callback, asyncState)
    End Function
    
    '''<remarks/>
    Public Function EndSaveDataImagesCheques(ByVal asyncResult As System.IAsyncResult, ByRef Rep As Integer) As System.Data.DataSet
        Dim results() As Object = Me.EndInvoke(asyncResult)
        ' Slot 1 carries the returned Rep, matching its position as the only ByRef parameter of
        ' the operation.
        Rep = CType(results(1),Integer)
        ' The DataSet result stays at index 0 regardless of how many ByRef values follow it.
        Return CType(results(0),System.Data.DataSet)
    End Function
    
    '''<remarks/>
    Public Overloads Sub SaveDataImagesChequesAsync(ByVal ticket As IDTicket, ByVal proyectoID As Integer, ByVal TipoLoteID As Integer, ByVal Documento As CDocumentos, ByVal ArrayCheque() As Object, ByVal Rep As Integer, ByVal Errores As Integer, ByVal ErroresDevol As Integer, ByVal DevolucionesError() As Object)
        ' Rep is passed by value in the event-based form, so the server's updated Rep can only be
        ' read from the completion event's results array.
        Me.SaveDataImagesChequesAsync(ticket, proyectoID, TipoLoteID, Documento, ArrayCheque, Rep, Errores, ErroresDevol, DevolucionesError, Nothing)
    End Sub
    
    '''<remarks/>
    Public Overloads Sub SaveDataImagesChequesAsync(ByVal ticket As IDTicket, ByVal proyectoID As Integer, ByVal TipoLoteID As Integer, ByVal Documento As CDocumentos, ByVal ArrayCheque() As Object, ByVal Rep As Integer, ByVal Errores As Integer, ByVal ErroresDevol As Integer, ByVal DevolucionesError() As Object, ByVal userState As Object)
        ' Same lazy creation of the per-operation completion delegate.
        If (Me.SaveDataImagesChequesOperationCompleted Is Nothing) Then
            Me.SaveDataImagesChequesOperationCompleted = AddressOf Me.OnSaveDataImagesChequesOperationCompleted
        End If
        ' The nine arguments are packed in the same order as the blocking call, so the server sees
        ' identical requests from either form.
        Me.InvokeAsync("SaveDataImagesCheques", New Object() {ticket, proyectoID, TipoLoteID, Documento, ArrayCheque, Rep, Errores, ErroresDevol, DevolucionesError}, Me.SaveDataImagesChequesOperationCompleted, userState)
    End Sub
    
    Private Sub OnSaveDataImagesChequesOperationCompleted(ByVal arg As Object)
        ' Without a SaveDataImagesChequesCompleted subscriber, the reply, including the returned
        ' Rep, is discarded.
        If (Not (Me.SaveDataImagesChequesCompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            ' The forwarded results array holds the DataSet at index 0 and Rep at index 1.
            RaiseEvent SaveDataImagesChequesCompleted(Me, New SaveDataImagesChequesCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    '''<remarks/>
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/GetReportsRemesas", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
    Public Function GetReportsRemesas(ByVal ticket As IDTicket, ByVal proyectoID As Integer, ByVal Fecha As Date, ByVal PlazaID As String) As System.Data.DataSet
        ' Fecha travels as a Date and PlazaID as a String, in that order after the ticket and
        ' project.
        Dim results() As Object = Me.Invoke("GetReportsRemesas", New Object() {ticket, proyectoID, Fecha, PlazaID})
        ' A missing DataSet reaches the caller as Nothing.
        Return CType(results(0),System.Data.DataSet)
    End Function
    
    '''<remarks/>
    Public Function BeginGetReportsRemesas(ByVal ticket As IDTicket, ByVal proyectoID As Integer, ByVal Fecha As Date, ByVal PlazaID As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
        ' asyncState is returned untouched through the IAsyncResult so the callback can tell calls
        ' apart.
        Return Me.BeginInvoke("GetReportsRemesas", New Object() {ticket, proyectoID, Fecha, PlazaID}, callback, asyncState)
    End Function
    
    '''<remarks/>
    Public Function EndGetReportsRemesas(ByVal asyncResult As System.IAsyncResult) As System.Data.DataSet
        ' Any fault from the remote call is rethrown by EndInvoke at this point.
        Dim results() As Object = Me.EndInvoke(asyncResult)
        Return CType(results(0),System.Data.DataSet)
    End Function
    
    '''<remarks/>
    Public Overloads Sub GetReportsRemesasAsync(ByVal ticket As IDTicket, ByVal proyectoID As Integer, ByVal Fecha As Date, ByVal PlazaID As String)
        ' Defaults userState to Nothing.
        Me.GetReportsRemesasAsync(ticket, proyectoID, Fecha, PlazaID, Nothing)
    End Sub
    
    '''<remarks/>
    Public Overloads Sub GetReportsRemesasAsync(ByVal ticket As IDTicket, ByVal proyectoID As Integer, ByVal Fecha As Date, ByVal PlazaID As String, ByVal userState As Object)
        ' Creates the GetReportsRemesas completion delegate on first event-based call only.
        If (Me.GetReportsRemesasOperationCompleted Is Nothing) Then
            Me.GetReportsRemesasOperationCompleted = AddressOf Me.OnGetReportsRemesasOperationCompleted
        End If
        ' Completion is reported through OnGetReportsRemesasOperationCompleted, not through a
        ' return value.
        Me.InvokeAsync("GetReportsRemesas", New Object() {ticket, proyectoID, Fecha, PlazaID}, Me.GetReportsRemesasOperationCompleted, userState)
    End Sub
    
    Private Sub OnGetReportsRemesasOperationCompleted(ByVal arg As Object)
        ' No handler means no event arguments are built.
        If (Not (Me.GetReportsRemesasCompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            ' The DataSet sits at index 0 of the forwarded results.
            RaiseEvent GetReportsRemesasCompleted(Me, New GetReportsRemesasCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    '''<remarks/>
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/GetMicr", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
    Public Function GetMicr(ByVal ticket As IDTicket, ByVal proyectoID As Integer, ByVal Documentoid As Integer) As String
        ' Sends only the ticket, project and document identifier. The reply is a single String.
        Dim results() As Object = Me.Invoke("GetMicr", New Object() {ticket, proyectoID, Documentoid})
        ' A Nothing slot stays Nothing after CType to String, so callers must check for Nothing
        ' before using the value.
        Return CType(results(0),String)
    End Function
    
    '''<remarks/>
    Public Function BeginGetMicr(ByVal ticket As IDTicket, ByVal proyectoID As Integer, ByVal Documentoid As Integer, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
        ' The String result must be collected through EndGetMicr using this IAsyncResult.
        Return Me.BeginInvoke("GetMicr", New Object() {ticket, proyectoID, Documentoid}, callback, asyncState)
    End Function
    
    '''<remarks/>
    Public Function EndGetMicr(ByVal asyncResult As System.IAsyncResult) As String
        Dim results() As Object = Me.EndInvoke(asyncResult)
        ' Index 0 is the String result.
        Return CType(results(0),String)
    End Function
    
    '''<remarks/>
    Public Overloads Sub GetMicrAsync(ByVal ticket As IDTicket, ByVal proyectoID As Integer, ByVal Documentoid As Integer)
        ' Forwards with Nothing as userState.
        Me.GetMicrAsync(ticket, proyectoID, Documentoid, Nothing)
    End Sub
    
    '''<remarks/>
    Public Overloads Sub GetMicrAsync(ByVal ticket As IDTicket, ByVal proyectoID As Integer, ByVal Documentoid As Integer, ByVal userState As Object)
        ' Lazily creates the shared completion delegate for GetMicr.
        If (Me.GetMicrOperationCompleted Is Nothing) Then
            Me.GetMicrOperationCompleted = AddressOf Me.OnGetMicrOperationCompleted
        End If
        ' Returns immediately, and the result arrives via the GetMicrCompleted event.
        Me.InvokeAsync("GetMicr", New Object() {ticket, proyectoID, Documentoid}, Me.GetMicrOperationCompleted, userState)
    End Sub
    
    Private Sub OnGetMicrOperationCompleted(ByVal arg As Object)
        If (Not (Me.GetMicrCompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            ' The String reply is at index 0 of the forwarded results.
            RaiseEvent GetMicrCompleted(Me, New GetMicrCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    '''<remarks/>
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/UpdateDataImagesRemesas", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
    Public Function UpdateDataImagesRemesas(ByVal ticket As IDTicket, ByVal proyectoID As Integer, ByVal TipoLoteID As Integer, ByVal Remesa As CRemesas, ByRef Rep As Integer, ByRef ErroresDevol As Integer) As Boolean
        ' Rep and ErroresDevol are both ByRef, so their current values are sent and the reply
        ' carries them back at indices 1 and 2 in declaration order.
        Dim results() As Object = Me.Invoke("UpdateDataImagesRemesas", New Object() {ticket, proyectoID, TipoLoteID, Remesa, Rep, ErroresDevol})
        ' For example, a reply of {True, 2, 0} sets Rep to 2, ErroresDevol to 0 and returns True.
        Rep = CType(results(1),Integer)
        ErroresDevol = CType(results(2),Integer)
        ' The Boolean result is read last, after both ByRef values have been written back.
        Return CType(results(0),Boolean)
    End Function
    
    '''<remarks/>
    Public Function BeginUpdateDataImagesRemesas(ByVal ticket As IDTicket, ByVal proyectoID As Integer, ByVal TipoLoteID As Integer, ByVal Remesa As CRemesas, ByVal Rep As Integer, ByVal ErroresDevol As Integer, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
        ' Both counters are ByVal here, and their returned values only reach the caller through
        ' EndUpdateDataImagesRemesas.
        Return Me.BeginInvoke("UpdateDataImagesRemesas", New Object() {ticket, proyectoID, TipoLoteID, Remesa, Rep, ErroresDevol}, callback, asyncState)
    End Function
    
    '''<remarks/>
    Public Function EndUpdateDataImagesRemesas(ByVal asyncResult As System.IAsyncResult, ByRef Rep As Integer, ByRef ErroresDevol As Integer) As Boolean
        ' Waits for the matching Begin call and rethrows any fault from it.
        Dim results() As Object = Me.EndInvoke(asyncResult)
        Rep = CType(results(1),Integer)
        ErroresDevol = CType(results(2),Integer)
        ' The slots are read in the same order as in the blocking form, 1 for Rep, 2 for
        ' ErroresDevol and 0 for the result.
        Return CType(results(0),Boolean)
    End Function
    
    '''<remarks/>
    Public Overloads Sub UpdateDataImagesRemesasAsync(ByVal ticket As IDTicket, ByVal proyectoID As Integer, ByVal TipoLoteID As Integer, ByVal Remesa As CRemesas, ByVal Rep As Integer, ByVal ErroresDevol As Integer)
        ' Defaults userState to Nothing.
        Me.UpdateDataImagesRemesasAsync(ticket, proyectoID, TipoLoteID, Remesa, Rep, ErroresDevol, Nothing)
    End Sub
    
    '''<remarks/>
    Public Overloads Sub UpdateDataImagesRemesasAsync(ByVal ticket As IDTicket, ByVal proyectoID As Integer, ByVal TipoLoteID As Integer, ByVal Remesa As CRemesas, ByVal Rep As Integer, ByVal ErroresDevol As Integer, ByVal userState As Object)
        ' Creates the completion delegate for this operation once.
        If (Me.UpdateDataImagesRemesasOperationCompleted Is Nothing) Then
            Me.UpdateDataImagesRemesasOperationCompleted = AddressOf Me.OnUpdateDataImagesRemesasOperationCompleted
        End If
        ' The returned counters arrive only inside the completion event's results array.
        Me.InvokeAsync("UpdateDataImagesRemesas", New Object() {ticket, proyectoID, TipoLoteID, Remesa, Rep, ErroresDevol}, Me.UpdateDataImagesRemesasOperationCompleted, userState)
    End Sub
    
    Private Sub OnUpdateDataImagesRemesasOperationCompleted(ByVal arg As Object)
        ' Nothing is built when no UpdateDataImagesRemesasCompleted handler is attached.
        If (Not (Me.UpdateDataImagesRemesasCompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            ' The results array carries the Boolean at index 0, then Rep and ErroresDevol.
            RaiseEvent UpdateDataImagesRemesasCompleted(Me, New UpdateDataImagesRemesasCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    '''<remarks/>
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/UpdateDataImagesCheques", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
    Public Function UpdateDataImagesCheques(ByVal ticket As IDTicket, ByVal proyectoID As Integer, ByVal TipoLoteID As Integer, ByVal Cheque As CCheques, ByRef Rep As Integer, ByRef ErroresDevol As Integer, ByRef Importe As Double) As Boolean
        ' Three ByRef values, Rep, ErroresDevol and Importe, are sent with their current values
        ' and replaced from the reply.
        Dim results() As Object = Me.Invoke("UpdateDataImagesCheques", New Object() {ticket, proyectoID, TipoLoteID, Cheque, Rep, ErroresDevol, Importe})
        ' For example, a reply of {True, 3, 1, 150.5} sets Rep to 3, ErroresDevol to 1, Importe to
        ' 150.5 and returns True.
        Rep = CType(results(1),Integer)
        ErroresDevol = CType(results(2),Integer)
        ' Importe is a Double, so slot 3 must hold a value convertible to Double or CType throws.
        Importe = CType(results(3),Double)
        Return CType(results(0),Boolean)
    End Function
    
    '''<remarks/>
    Public Function BeginUpdateDataImagesCheques(ByVal ticket As IDTicket, ByVal proyectoID As Integer, ByVal TipoLoteID As Integer, ByVal Cheque As CCheques, ByVal Rep As Integer, ByVal ErroresDevol As Integer, ByVal Importe As Double, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
        ' All three counters are passed ByVal here, and their server values come back only through
        ' EndUpdateDataImagesCheques.
        Return Me.BeginInvoke("UpdateDataImagesCheques", New Object() {ticket, proyectoID, TipoLoteID, Cheque, Rep, ErroresDevol, Importe}, callback, asyncState)
    End Function
    
    '''<remarks/>
    Public Function EndUpdateDataImagesCheques(ByVal asyncResult As System.IAsyncResult, ByRef Rep As Integer, ByRef ErroresDevol As Integer, ByRef Importe As Double) As Boolean
        ' Blocks until the matching BeginUpdateDataImagesCheques call completes.
        Dim results() As Object = Me.EndInvoke(asyncResult)
        Rep = CType(results(1),Integer)
        ErroresDevol = CType(results(2),Integer)
        Importe = CType(results(3),Double)
        ' Slots 1 to 3 are written back before returning the Boolean at index 0.
        Return CType(results(0),Boolean)
    End Function
    
    '''<remarks/>
    Public Overloads Sub UpdateDataImagesChequesAsync(ByVal ticket As IDTicket, ByVal proyectoID As Integer, ByVal TipoLoteID As Integer, ByVal Cheque As CCheques, ByVal Rep As Integer, ByVal ErroresDevol As Integer, ByVal Importe As Double)
        ' Passes Nothing as userState.
        Me.UpdateDataImagesChequesAsync(ticket, proyectoID, TipoLoteID, Cheque, Rep, ErroresDevol, Importe, Nothing)
    End Sub
    
    '''<remarks/>
    Public Overloads Sub UpdateDataImagesChequesAsync(ByVal ticket As IDTicket, ByVal proyectoID As Integer, ByVal TipoLoteID As Integer, ByVal Cheque As CCheques, ByVal Rep As Integer, ByVal ErroresDevol As Integer, ByVal Importe As Double, ByVal userState As Object)
        ' Lazily creates the shared delegate used for every later event-based call.
        If (Me.UpdateDataImagesChequesOperationCompleted Is Nothing) Then
            Me.UpdateDataImagesChequesOperationCompleted = AddressOf Me.OnUpdateDataImagesChequesOperationCompleted
        End If
        ' The reply, with its three returned values, is delivered only through the completion
        ' event.
        Me.InvokeAsync("UpdateDataImagesCheques", New Object() {ticket, proyectoID, TipoLoteID, Cheque, Rep, ErroresDevol, Importe}, Me.UpdateDataImagesChequesOperationCompleted, userState)
    End Sub
    
    Private Sub OnUpdateDataImagesChequesOperationCompleted(ByVal arg As Object)
        ' Skips building event arguments when no handler is subscribed.
        If (Not (Me.UpdateDataImagesChequesCompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            ' Index 0 holds the Boolean, and indices 1 to 3 hold Rep, ErroresDevol and Importe.
            RaiseEvent UpdateDataImagesChequesCompleted(Me, New UpdateDataImagesChequesCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    '''<remarks/>
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/GetDocumentosSucursalGeneracionRemesas", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
    Public Function GetDocumentosSucursalGeneracionRemesas(ByVal ticket As IDTicket, ByVal proyectoID As Integer, ByVal TipoLoteID As Integer, ByVal SucursalID As Integer, ByVal MonedaID As Integer, ByVal Fecha As Date, ByVal Fechad As Date, ByVal LoteID As Integer, ByVal EstadoID As Integer, ByVal Sistema As Integer) As System.Data.DataSet
        ' Ten arguments, including two separate dates, Fecha and Fechad, must stay in this exact
        ' order to match the parameter list.
        Dim results() As Object = Me.Invoke("GetDocumentosSucursalGeneracionRemesas", New Object() {ticket, proyectoID, TipoLoteID, SucursalID, MonedaID, Fecha, Fechad, LoteID, EstadoID, Sistema})
        ' Returns the DataSet at index 0, or Nothing when the reply carries none.
        Return CType(results(0),System.Data.DataSet)
    End Function
    
    '''<remarks/>
    Public Function BeginGetDocumentosSucursalGeneracionRemesas(ByVal ticket As IDTicket, ByVal proyectoID As Integer, ByVal TipoLoteID As Integer, ByVal SucursalID As Integer, ByVal MonedaID As Integer, ByVal Fecha As Date, ByVal Fechad As Date, ByVal LoteID As Integer, ByVal EstadoID As Integer, ByVal Sistema As Integer, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
        ' Begins the same ten-argument request without waiting.
        Return Me.BeginInvoke("GetDocumentosSucursalGeneracionRemesas", New Object() {ticket, proyectoID, TipoLoteID, SucursalID, MonedaID, Fecha, Fechad, LoteID, EstadoID, Sistema}, callback, asyncState)
    End Function
    
    '''<remarks/>
    Public Function EndGetDocumentosSucursalGeneracionRemesas(ByVal asyncResult As System.IAsyncResult) As System.Data.DataSet
        ' Rethrows any fault raised by the remote call.
        Dim results() As Object = Me.EndInvoke(asyncResult)
        Return CType(results(0),System.Data.DataSet)
    End Function
    
    '''<remarks/>
    Public Overloads Sub GetDocumentosSucursalGeneracionRemesasAsync(ByVal ticket As IDTicket, ByVal proyectoID As Integer, ByVal TipoLoteID As Integer, ByVal SucursalID As Integer, ByVal MonedaID As Integer, ByVal Fecha As Date, ByVal Fechad As Date, ByVal LoteID As Integer, ByVal EstadoID As Integer, ByVal Sistema As Integer)
        ' Forwards with Nothing as userState.
        Me.GetDocumentosSucursalGeneracionRemesasAsync(ticket, proyectoID, TipoLoteID, SucursalID, MonedaID, Fecha, Fechad, LoteID, EstadoID, Sistema, Nothing)
    End Sub
    
    '''<remarks/>
    Public Overloads Sub GetDocumentosSucursalGeneracionRemesasAsync(ByVal ticket As IDTicket, ByVal proyectoID As Integer, ByVal TipoLoteID As Integer, ByVal SucursalID As Integer, ByVal MonedaID As Integer, ByVal Fecha As Date, ByVal Fechad As Date, ByVal LoteID As Integer, ByVal EstadoID As Integer, ByVal Sistema As Integer, ByVal userState As Object)
        ' Creates this operation's completion delegate once.
        If (Me.GetDocumentosSucursalGeneracionRemesasOperationCompleted Is Nothing) Then
            Me.GetDocumentosSucursalGeneracionRemesasOperationCompleted = AddressOf Me.OnGetDocumentosSucursalGeneracionRemesasOperationCompleted
        End If
        ' Argument order must match the blocking call.
        Me.InvokeAsync("GetDocumentosSucursalGeneracionRemesas", New Object() {ticket, proyectoID, TipoLoteID, SucursalID, MonedaID, Fecha, Fechad, LoteID, EstadoID, Sistema}, Me.GetDocumentosSucursalGeneracionRemesasOperationCompleted, userState)
    End Sub
    
    Private Sub OnGetDocumentosSucursalGeneracionRemesasOperationCompleted(ByVal arg As Object)
        ' No subscriber means the reply is discarded.
        If (Not (Me.GetDocumentosSucursalGeneracionRemesasCompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            ' The DataSet is at index 0 of the forwarded results.
            RaiseEvent GetDocumentosSucursalGeneracionRemesasCompleted(Me, New GetDocumentosSucursalGeneracionRemesasCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    '''<remarks/>
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/GetDocumentosSucursalGeneracionRemesasXLote", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
    Public Function GetDocumentosSucursalGeneracionRemesasXLote(ByVal ticket As IDTicket, ByVal proyectoID As Integer, ByVal TipoLoteID As Integer, ByVal SucursalID As Integer, ByVal MonedaID As Integer, ByVal Fecha As Date, ByVal Fechad As Date, ByVal LoteID As Integer, ByVal EstadoID As Integer, ByVal Sistema As Integer) As System.Data.DataSet
        ' Takes the same ten arguments as GetDocumentosSucursalGeneracionRemesas but names a
        ' separate remote method, so the two calls differ only in the SOAP action sent and the
        ' server's handling of it.
        Dim results() As Object = Me.Invoke("GetDocumentosSucursalGeneracionRemesasXLote", New Object() {ticket, proyectoID, TipoLoteID, SucursalID, MonedaID, Fecha, Fechad, LoteID, EstadoID, Sistema})
        ' A missing DataSet reaches the caller as Nothing.
        Return CType(results(0),System.Data.DataSet)
    End Function
    
    '''<remarks/>
    Public Function BeginGetDocumentosSucursalGeneracionRemesasXLote(ByVal ticket As IDTicket, ByVal proyectoID As Integer, ByVal TipoLoteID As Integer, ByVal SucursalID As Integer, ByVal MonedaID As Integer, ByVal Fecha As Date, ByVal Fechad As Date, ByVal LoteID As Integer, ByVal EstadoID As Integer, ByVal Sistema As Integer, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
        ' Begins the request without waiting for the reply.
        Return Me.BeginInvoke("GetDocumentosSucursalGeneracionRemesasXLote", New Object() {ticket, proyectoID, TipoLoteID, SucursalID, MonedaID, Fecha, Fechad, LoteID, EstadoID, Sistema}, callback, asyncState)
    End Function
    
    '''<remarks/>
    Public Function EndGetDocumentosSucursalGeneracionRemesasXLote(ByVal asyncResult As System.IAsyncResult) As System.Data.DataSet
        ' Rethrows any error from the matching Begin call.
        Dim results() As Object = Me.EndInvoke(asyncResult)
        Return CType(results(0),System.Data.DataSet)
    End Function
    
    '''<remarks/>
    Public Overloads Sub GetDocumentosSucursalGeneracionRemesasXLoteAsync(ByVal ticket As IDTicket, ByVal proyectoID As Integer, ByVal TipoLoteID As Integer, ByVal SucursalID As Integer, ByVal MonedaID As Integer, ByVal Fecha As Date, ByVal Fechad As Date, ByVal LoteID As Integer, ByVal EstadoID As Integer, ByVal Sistema As Integer)
        ' Defaults userState to Nothing.
        Me.GetDocumentosSucursalGeneracionRemesasXLoteAsync(ticket, proyectoID, TipoLoteID, SucursalID, MonedaID, Fecha, Fechad, LoteID, EstadoID, Sistema, Nothing)
    End Sub
    
    '''<remarks/>
    Public Overloads Sub GetDocumentosSucursalGeneracionRemesasXLoteAsync(ByVal ticket As IDTicket, ByVal proyectoID As Integer, ByVal TipoLoteID As Integer, ByVal SucursalID As Integer, ByVal MonedaID As Integer, ByVal Fecha As Date, ByVal Fechad As Date, ByVal LoteID As Integer, ByVal EstadoID As Integer, ByVal Sistema As Integer, ByVal userState As Object)
        ' Creates the completion delegate on first use only.
        If (Me.GetDocumentosSucursalGeneracionRemesasXLoteOperationCompleted Is Nothing) Then
            Me.GetDocumentosSucursalGeneracionRemesasXLoteOperationCompleted = AddressOf Me.OnGetDocumentosSucursalGeneracionRemesasXLoteOperationCompleted
        End If
        ' The result is delivered via GetDocumentosSucursalGeneracionRemesasXLoteCompleted.
        Me.InvokeAsync("GetDocumentosSucursalGeneracionRemesasXLote", New Object() {ticket, proyectoID, TipoLoteID, SucursalID, MonedaID, Fecha, Fechad, LoteID, EstadoID, Sistema}, Me.GetDocumentosSucursalGeneracionRemesasXLoteOperationCompleted, userState)
    End Sub
    
    Private Sub OnGetDocumentosSucursalGeneracionRemesasXLoteOperationCompleted(ByVal arg As Object)
        ' Skips event construction when no handler is attached.
        If (Not (Me.GetDocumentosSucursalGeneracionRemesasXLoteCompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            ' The forwarded results hold the DataSet at index 0.
            RaiseEvent GetDocumentosSucursalGeneracionRemesasXLoteCompleted(Me, New GetDocumentosSucursalGeneracionRemesasXLoteCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    '''<remarks/>
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/DeleteDataImages", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
    Public Function DeleteDataImages(ByVal ticket As IDTicket, ByVal proyectoID As Integer, ByVal DocumentoID As Integer) As Boolean
        ' Sends the ticket, project and document identifier. The reply holds a single Boolean.
        Dim results() As Object = Me.Invoke("DeleteDataImages", New Object() {ticket, proyectoID, DocumentoID})
        ' A Nothing slot becomes False through CType, so a missing reply value reads the same as a
        ' negative answer.
        Return CType(results(0),Boolean)
    End Function
    
    '''<remarks/>
    Public Function BeginDeleteDataImages(ByVal ticket As IDTicket, ByVal proyectoID As Integer, ByVal DocumentoID As Integer, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
        ' Starts DeleteDataImages without blocking. Passing this IAsyncResult to the protocol's
        ' EndInvoke yields an array with the Boolean at index 0.
        Return Me.BeginInvoke("DeleteDataImages", New Object() {ticket, proyectoID, DocumentoID}, callback, asyncState)
    End Function
    
End Class
