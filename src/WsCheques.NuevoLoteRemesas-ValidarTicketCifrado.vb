' Exposes remote SOAP operations of the web service in four forms each: a blocking call, a
' Begin/End pair, and an event-based Async call with a private completion handler. Every form
' packs its arguments into an object array in the order of the SOAP message and hands it to the
' base SoapHttpClientProtocol, which sends them as document/literal wrapped XML under the
' tempuri.org namespaces. Replies come back as an object array whose element 0 is the return
' value, followed by any ByRef parameters in order. ObtenLogin returns the IDTicket that every
' other operation except ValidarTicketCifrado takes as its first argument. The Async forms create
' one completion delegate per operation on first use, keep it in a field and reuse it, and that
' delegate raises the matching Completed event only when a handler is attached.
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
    ''' Runs when an asynchronous GetLotesHijos call finishes. It copies the library's results,
    ''' error, cancelled flag and user state into the typed event args, and raises nothing when no
    ''' handler is subscribed, so the outcome of an unobserved call is dropped.
    ''' </summary>
    Private Sub OnGetLotesHijosOperationCompleted(ByVal arg As Object)
        ' GetLotesHijosCompletedEvent is the hidden backing field VB creates for the event; it is
        ' Nothing while no handler is attached, which is what this test checks.
        If (Not (Me.GetLotesHijosCompletedEvent) Is Nothing) Then
            ' The cast holds because InvokeAsync always hands its callback an
            ' InvokeCompletedEventArgs.
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            RaiseEvent GetLotesHijosCompleted(Me, New GetLotesHijosCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    ''' <summary>
    ''' With wrapped parameter style the arguments travel as child elements of one NuevoLoteRemesas
    ''' element, and the SOAPAction and namespaces must match the service description, since a
    ''' mismatch only shows up at run time when the call fails.
    ''' </summary>
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/NuevoLoteRemesas", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
    Public Function NuevoLoteRemesas(ByVal ticket As IDTicket, ByVal proyectoID As Integer, ByVal LoteRemesas As CLoteRemesas, ByVal Folios() As Object) As Integer
        ' Invoke blocks until the reply arrives and throws when the service answers with a SOAP
        ' fault or the transport fails, so no integer is returned then. Folios is an Object array,
        ' so each element is serialized by its run-time type.
        Dim results() As Object = Me.Invoke("NuevoLoteRemesas", New Object() {ticket, proyectoID, LoteRemesas, Folios})
        ' Element 0 is the return value; if it were Nothing, CType would turn it into 0 under VB
        ' conversion rules.
        Return CType(results(0),Integer)
    End Function
    
    ''' <summary>
    ''' Sends the same four arguments without blocking and returns at once; the IAsyncResult must
    ''' later go to EndNuevoLoteRemesas to obtain the integer or the exception.
    ''' </summary>
    Public Function BeginNuevoLoteRemesas(ByVal ticket As IDTicket, ByVal proyectoID As Integer, ByVal LoteRemesas As CLoteRemesas, ByVal Folios() As Object, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
        Return Me.BeginInvoke("NuevoLoteRemesas", New Object() {ticket, proyectoID, LoteRemesas, Folios}, callback, asyncState)
    End Function
    
    Public Function EndNuevoLoteRemesas(ByVal asyncResult As System.IAsyncResult) As Integer
        ' EndInvoke waits if the request is still running, and any failure of the request is
        ' thrown here rather than in BeginNuevoLoteRemesas.
        Dim results() As Object = Me.EndInvoke(asyncResult)
        Return CType(results(0),Integer)
    End Function
    
    ''' <summary>
    ''' Forwards with Nothing as user state, so the call carries no token of its own for telling it
    ''' apart from other pending calls.
    ''' </summary>
    Public Overloads Sub NuevoLoteRemesasAsync(ByVal ticket As IDTicket, ByVal proyectoID As Integer, ByVal LoteRemesas As CLoteRemesas, ByVal Folios() As Object)
        Me.NuevoLoteRemesasAsync(ticket, proyectoID, LoteRemesas, Folios, Nothing)
    End Sub
    
    ''' <summary>
    ''' userState travels with the call and comes back in the completed event args; the library uses
    ''' it to tell overlapping calls apart and refuses to start one whose state matches a call still
    ''' pending, Nothing included.
    ''' </summary>
    Public Overloads Sub NuevoLoteRemesasAsync(ByVal ticket As IDTicket, ByVal proyectoID As Integer, ByVal LoteRemesas As CLoteRemesas, ByVal Folios() As Object, ByVal userState As Object)
        ' The delegate is built only on the first asynchronous call and then reused, so every
        ' later call of this operation completes through the same handler.
        If (Me.NuevoLoteRemesasOperationCompleted Is Nothing) Then
            Me.NuevoLoteRemesasOperationCompleted = AddressOf Me.OnNuevoLoteRemesasOperationCompleted
        End If
        ' InvokeAsync returns immediately; the completion delegate is later posted through the
        ' caller's synchronization context, for example the UI thread of a forms application.
        Me.InvokeAsync("NuevoLoteRemesas", New Object() {ticket, proyectoID, LoteRemesas, Folios}, Me.NuevoLoteRemesasOperationCompleted, userState)
    End Sub
    
    ''' <summary>
    ''' Errors are not thrown here: they arrive in invokeArgs.Error, and Cancelled is set for a call
    ''' stopped through CancelAsync with the same user state.
    ''' </summary>
    Private Sub OnNuevoLoteRemesasOperationCompleted(ByVal arg As Object)
        If (Not (Me.NuevoLoteRemesasCompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            ' Results, Error, Cancelled and UserState are forwarded unchanged, so a handler reads
            ' the integer from the event args rather than from a return value.
            RaiseEvent NuevoLoteRemesasCompleted(Me, New NuevoLoteRemesasCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    ''' <summary>
    ''' Same request shape as NuevoLoteRemesas except that one integer LotePID replaces the Folios
    ''' array, so no object array is serialized.
    ''' </summary>
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/NuevoLoteRemesasXGrupo", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
    Public Function NuevoLoteRemesasXGrupo(ByVal ticket As IDTicket, ByVal proyectoID As Integer, ByVal LoteRemesas As CLoteRemesas, ByVal LotePID As Integer) As Integer
        ' The array order ticket, proyectoID, LoteRemesas, LotePID is the order of the child
        ' elements in the request; swapping the two integers would compile and still be sent.
        Dim results() As Object = Me.Invoke("NuevoLoteRemesasXGrupo", New Object() {ticket, proyectoID, LoteRemesas, LotePID})
        ' Element 0 holds the integer reply; any fault has already been thrown by Invoke before
        ' this line runs.
        Return CType(results(0),Integer)
    End Function
    
    ''' <summary>
    ''' The IAsyncResult returned here is the only handle for collecting the result, so it has to
    ''' reach EndNuevoLoteRemesasXGrupo.
    ''' </summary>
    Public Function BeginNuevoLoteRemesasXGrupo(ByVal ticket As IDTicket, ByVal proyectoID As Integer, ByVal LoteRemesas As CLoteRemesas, ByVal LotePID As Integer, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
        Return Me.BeginInvoke("NuevoLoteRemesasXGrupo", New Object() {ticket, proyectoID, LoteRemesas, LotePID}, callback, asyncState)
    End Function
    
    Public Function EndNuevoLoteRemesasXGrupo(ByVal asyncResult As System.IAsyncResult) As Integer
        ' EndInvoke rethrows a fault from the request and otherwise returns the reply array, whose
        ' element 0 is the integer.
        Dim results() As Object = Me.EndInvoke(asyncResult)
        Return CType(results(0),Integer)
    End Function
    
    ''' <summary>
    ''' Delegates with Nothing as user state.
    ''' </summary>
    Public Overloads Sub NuevoLoteRemesasXGrupoAsync(ByVal ticket As IDTicket, ByVal proyectoID As Integer, ByVal LoteRemesas As CLoteRemesas, ByVal LotePID As Integer)
        Me.NuevoLoteRemesasXGrupoAsync(ticket, proyectoID, LoteRemesas, LotePID, Nothing)
    End Sub
    
    Public Overloads Sub NuevoLoteRemesasXGrupoAsync(ByVal ticket As IDTicket, ByVal proyectoID As Integer, ByVal LoteRemesas As CLoteRemesas, ByVal LotePID As Integer, ByVal userState As Object)
        ' Lazily creates the shared completion delegate for this operation on first use.
        If (Me.NuevoLoteRemesasXGrupoOperationCompleted Is Nothing) Then
            Me.NuevoLoteRemesasXGrupoOperationCompleted = AddressOf Me.OnNuevoLoteRemesasXGrupoOperationCompleted
        End If
        ' Queues the request and returns; the outcome reaches
        ' OnNuevoLoteRemesasXGrupoOperationCompleted.
        Me.InvokeAsync("NuevoLoteRemesasXGrupo", New Object() {ticket, proyectoID, LoteRemesas, LotePID}, Me.NuevoLoteRemesasXGrupoOperationCompleted, userState)
    End Sub
    
    Private Sub OnNuevoLoteRemesasXGrupoOperationCompleted(ByVal arg As Object)
        ' Raising is skipped while no handler is attached to NuevoLoteRemesasXGrupoCompleted.
        If (Not (Me.NuevoLoteRemesasXGrupoCompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            ' Wraps the library's results into the operation's own event args type before raising
            ' the event.
            RaiseEvent NuevoLoteRemesasXGrupoCompleted(Me, New NuevoLoteRemesasXGrupoCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    ''' <summary>
    ''' Takes exactly the same four arguments as NuevoLoteRemesas; only the operation name and
    ''' SOAPAction differ, so exchanging the two names sends a request to the other operation with
    ''' no compile error.
    ''' </summary>
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/ModificaLoteRemesas", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
    Public Function ModificaLoteRemesas(ByVal ticket As IDTicket, ByVal proyectoID As Integer, ByVal LoteRemesas As CLoteRemesas, ByVal Folios() As Object) As Integer
        ' The operation name passed to Invoke must be this method's name, because the base class
        ' reads this method's SOAP attribute to build the message.
        Dim results() As Object = Me.Invoke("ModificaLoteRemesas", New Object() {ticket, proyectoID, LoteRemesas, Folios})
        ' Element 0 is the integer reply; a fault has already surfaced as an exception from
        ' Invoke.
        Return CType(results(0),Integer)
    End Function
    
    Public Function BeginModificaLoteRemesas(ByVal ticket As IDTicket, ByVal proyectoID As Integer, ByVal LoteRemesas As CLoteRemesas, ByVal Folios() As Object, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
        ' Starts the ModificaLoteRemesas request without waiting; pair it with
        ' EndModificaLoteRemesas.
        Return Me.BeginInvoke("ModificaLoteRemesas", New Object() {ticket, proyectoID, LoteRemesas, Folios}, callback, asyncState)
    End Function
    
    Public Function EndModificaLoteRemesas(ByVal asyncResult As System.IAsyncResult) As Integer
        ' Waits for completion if needed and throws any failure of the request.
        Dim results() As Object = Me.EndInvoke(asyncResult)
        Return CType(results(0),Integer)
    End Function
    
    Public Overloads Sub ModificaLoteRemesasAsync(ByVal ticket As IDTicket, ByVal proyectoID As Integer, ByVal LoteRemesas As CLoteRemesas, ByVal Folios() As Object)
        ' Forwards with Nothing as user state.
        Me.ModificaLoteRemesasAsync(ticket, proyectoID, LoteRemesas, Folios, Nothing)
    End Sub
    
    Public Overloads Sub ModificaLoteRemesasAsync(ByVal ticket As IDTicket, ByVal proyectoID As Integer, ByVal LoteRemesas As CLoteRemesas, ByVal Folios() As Object, ByVal userState As Object)
        ' One delegate per operation, created on first use and reused for every later call.
        If (Me.ModificaLoteRemesasOperationCompleted Is Nothing) Then
            Me.ModificaLoteRemesasOperationCompleted = AddressOf Me.OnModificaLoteRemesasOperationCompleted
        End If
        ' The argument array must list the same values in the same order as the blocking form.
        Me.InvokeAsync("ModificaLoteRemesas", New Object() {ticket, proyectoID, LoteRemesas, Folios}, Me.ModificaLoteRemesasOperationCompleted, userState)
    End Sub
    
    Private Sub OnModificaLoteRemesasOperationCompleted(ByVal arg As Object)
        ' Nothing is raised while ModificaLoteRemesasCompleted has no subscriber.
        If (Not (Me.ModificaLoteRemesasCompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            RaiseEvent ModificaLoteRemesasCompleted(Me, New ModificaLoteRemesasCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    ''' <summary>
    ''' Returns a DataSet; the reply carries its own schema, so the tables and columns depend
    ''' entirely on what the service sends.
    ''' </summary>
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/GetInfoLoteRemesas", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
    Public Function GetInfoLoteRemesas(ByVal ticket As IDTicket, ByVal proyectoID As Integer, ByVal Lote As Integer) As System.Data.DataSet
        ' Only three arguments here: the ticket, the project and the lot number.
        Dim results() As Object = Me.Invoke("GetInfoLoteRemesas", New Object() {ticket, proyectoID, Lote})
        ' CType to DataSet is a reference cast, so an empty result would stay Nothing instead of
        ' becoming a default value.
        Return CType(results(0),System.Data.DataSet)
    End Function
    
    Public Function BeginGetInfoLoteRemesas(ByVal ticket As IDTicket, ByVal proyectoID As Integer, ByVal Lote As Integer, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
        ' Begins the GetInfoLoteRemesas request without blocking.
        Return Me.BeginInvoke("GetInfoLoteRemesas", New Object() {ticket, proyectoID, Lote}, callback, asyncState)
    End Function
    
    Public Function EndGetInfoLoteRemesas(ByVal asyncResult As System.IAsyncResult) As System.Data.DataSet
        ' Rethrows any failure; otherwise element 0 is the DataSet.
        Dim results() As Object = Me.EndInvoke(asyncResult)
        Return CType(results(0),System.Data.DataSet)
    End Function
    
    Public Overloads Sub GetInfoLoteRemesasAsync(ByVal ticket As IDTicket, ByVal proyectoID As Integer, ByVal Lote As Integer)
        ' Forwards with Nothing as user state.
        Me.GetInfoLoteRemesasAsync(ticket, proyectoID, Lote, Nothing)
    End Sub
    
    Public Overloads Sub GetInfoLoteRemesasAsync(ByVal ticket As IDTicket, ByVal proyectoID As Integer, ByVal Lote As Integer, ByVal userState As Object)
        ' Lazily creates the completion delegate for GetInfoLoteRemesas.
        If (Me.GetInfoLoteRemesasOperationCompleted Is Nothing) Then
            Me.GetInfoLoteRemesasOperationCompleted = AddressOf Me.OnGetInfoLoteRemesasOperationCompleted
        End If
        Me.InvokeAsync("GetInfoLoteRemesas", New Object() {ticket, proyectoID, Lote}, Me.GetInfoLoteRemesasOperationCompleted, userState)
    End Sub
    
    Private Sub OnGetInfoLoteRemesasOperationCompleted(ByVal arg As Object)
        ' The DataSet reaches a handler only inside the forwarded results, and only if a handler
        ' is attached.
        If (Not (Me.GetInfoLoteRemesasCompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            RaiseEvent GetInfoLoteRemesasCompleted(Me, New GetInfoLoteRemesasCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    ''' <summary>
    ''' rep and errores are in/out: their current values are sent with the request and the values in
    ''' the reply replace them on return.
    ''' </summary>
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/SaveDataImagesRemesas", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
    Public Function SaveDataImagesRemesas(ByVal ticket As IDTicket, ByVal proyectoID As Integer, ByVal TipoLoteID As Integer, ByVal Documento As CDocumentos, ByVal ArrayCheque() As Object, ByRef rep As Integer, ByRef errores As Integer) As System.Data.DataSet
        ' rep and errores appear in the request array too, so whatever the caller holds in them is
        ' serialized and sent.
        Dim results() As Object = Me.Invoke("SaveDataImagesRemesas", New Object() {ticket, proyectoID, TipoLoteID, Documento, ArrayCheque, rep, errores})
        ' After the return value, the reply lists ByRef values in parameter order; a reply of {ds,
        ' 4, 1} sets rep to 4, errores to 1 and returns ds.
        rep = CType(results(1),Integer)
        errores = CType(results(2),Integer)
        ' The DataSet is read last, after both ByRef values have already been written back to the
        ' caller.
        Return CType(results(0),System.Data.DataSet)
    End Function
    
    ''' <summary>
    ''' Here rep and errores are taken by value because they can only be sent; their returned values
    ''' arrive through EndSaveDataImagesRemesas.
    ''' </summary>
    Public Function BeginSaveDataImagesRemesas(ByVal ticket As IDTicket, ByVal proyectoID As Integer, ByVal TipoLoteID As Integer, ByVal Documento As CDocumentos, ByVal ArrayCheque() As Object, ByVal rep As Integer, ByVal errores As Integer, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
        Return Me.BeginInvoke("SaveDataImagesRemesas", New Object() {ticket, proyectoID, TipoLoteID, Documento, ArrayCheque, rep, errores}, callback, asyncState)
    End Function
    
    Public Function EndSaveDataImagesRemesas(ByVal asyncResult As System.IAsyncResult, ByRef rep As Integer, ByRef errores As Integer) As System.Data.DataSet
        ' EndInvoke throws on failure, in which case rep and errores keep the values the caller
        ' had.
        Dim results() As Object = Me.EndInvoke(asyncResult)
        ' Same order as the blocking form: element 1 is rep, element 2 is errores.
        rep = CType(results(1),Integer)
        errores = CType(results(2),Integer)
        Return CType(results(0),System.Data.DataSet)
    End Function
    
    Public Overloads Sub SaveDataImagesRemesasAsync(ByVal ticket As IDTicket, ByVal proyectoID As Integer, ByVal TipoLoteID As Integer, ByVal Documento As CDocumentos, ByVal ArrayCheque() As Object, ByVal rep As Integer, ByVal errores As Integer)
        ' Forwards with Nothing as user state; rep and errores are still passed by value.
        Me.SaveDataImagesRemesasAsync(ticket, proyectoID, TipoLoteID, Documento, ArrayCheque, rep, errores, Nothing)
    End Sub
    
    Public Overloads Sub SaveDataImagesRemesasAsync(ByVal ticket As IDTicket, ByVal proyectoID As Integer, ByVal TipoLoteID As Integer, ByVal Documento As CDocumentos, ByVal ArrayCheque() As Object, ByVal rep As Integer, ByVal errores As Integer, ByVal userState As Object)
        ' Lazily creates the completion delegate for SaveDataImagesRemesas.
        If (Me.SaveDataImagesRemesasOperationCompleted Is Nothing) Then
            Me.SaveDataImagesRemesasOperationCompleted = AddressOf Me.OnSaveDataImagesRemesasOperationCompleted
        End If
        ' The event-based form writes nothing back into rep or errores; their returned values
        ' exist only in the results array handed to the event.
        Me.InvokeAsync("SaveDataImagesRemesas", New Object() {ticket, proyectoID, TipoLoteID, Documento, ArrayCheque, rep, errores}, Me.SaveDataImagesRemesasOperationCompleted, userState)
    End Sub
    
    Private Sub OnSaveDataImagesRemesasOperationCompleted(ByVal arg As Object)
        If (Not (Me.SaveDataImagesRemesasCompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            ' The whole results array, DataSet plus the two returned integers, goes into
            ' SaveDataImagesRemesasCompletedEventArgs.
            RaiseEvent SaveDataImagesRemesasCompleted(Me, New SaveDataImagesRemesasCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    ''' <summary>
    ''' Returns a DataSet for the given project and lot number.
    ''' </summary>
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/GetRemesasXLote", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
    Public Function GetRemesasXLote(ByVal ticket As IDTicket, ByVal proyectoID As Integer, ByVal lote As Integer) As System.Data.DataSet
        ' The lot number is the third element of the request, after the ticket and the project.
        Dim results() As Object = Me.Invoke("GetRemesasXLote", New Object() {ticket, proyectoID, lote})
        ' A reference cast, so a missing DataSet would come back as Nothing.
        Return CType(results(0),System.Data.DataSet)
    End Function
    
    Public Function BeginGetRemesasXLote(ByVal ticket As IDTicket, ByVal proyectoID As Integer, ByVal lote As Integer, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
        ' Starts GetRemesasXLote without waiting; pair with EndGetRemesasXLote.
        Return Me.BeginInvoke("GetRemesasXLote", New Object() {ticket, proyectoID, lote}, callback, asyncState)
    End Function
    
    Public Function EndGetRemesasXLote(ByVal asyncResult As System.IAsyncResult) As System.Data.DataSet
        ' Rethrows any failure of the request; otherwise element 0 is the DataSet.
        Dim results() As Object = Me.EndInvoke(asyncResult)
        Return CType(results(0),System.Data.DataSet)
    End Function
    
    Public Overloads Sub GetRemesasXLoteAsync(ByVal ticket As IDTicket, ByVal proyectoID As Integer, ByVal lote As Integer)
        ' Forwards with Nothing as user state.
        Me.GetRemesasXLoteAsync(ticket, proyectoID, lote, Nothing)
    End Sub
    
    Public Overloads Sub GetRemesasXLoteAsync(ByVal ticket As IDTicket, ByVal proyectoID As Integer, ByVal lote As Integer, ByVal userState As Object)
        ' The completion delegate is created once and kept in its field.
        If (Me.GetRemesasXLoteOperationCompleted Is Nothing) Then
            Me.GetRemesasXLoteOperationCompleted = AddressOf Me.OnGetRemesasXLoteOperationCompleted
        End If
        Me.InvokeAsync("GetRemesasXLote", New Object() {ticket, proyectoID, lote}, Me.GetRemesasXLoteOperationCompleted, userState)
    End Sub
    
    Private Sub OnGetRemesasXLoteOperationCompleted(ByVal arg As Object)
        ' Skips the event when no handler is attached to GetRemesasXLoteCompleted.
        If (Not (Me.GetRemesasXLoteCompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            RaiseEvent GetRemesasXLoteCompleted(Me, New GetRemesasXLoteCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    ''' <summary>
    ''' Sends eight values and gets back a Boolean; five of them are strings passed through as they
    ''' are.
    ''' </summary>
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/CapturaT7", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
    Public Function CapturaT7(ByVal ticket As IDTicket, ByVal proyectoID As Integer, ByVal documentoId As Integer, ByVal cliente As String, ByVal plaza As String, ByVal cuenta As String, ByVal referencia As String, ByVal moneda As String) As Boolean
        ' The array must follow the parameter order of the service operation; the five strings
        ' share one type, so a swapped pair would compile and still be sent.
        Dim results() As Object = Me.Invoke("CapturaT7", New Object() {ticket, proyectoID, documentoId, cliente, plaza, cuenta, referencia, moneda})
        ' A Boolean reply; if element 0 were Nothing it would convert to False, the same as a
        ' False reply.
        Return CType(results(0),Boolean)
    End Function
    
    Public Function BeginCapturaT7(ByVal ticket As IDTicket, ByVal proyectoID As Integer, ByVal documentoId As Integer, ByVal cliente As String, ByVal plaza As String, ByVal cuenta As String, ByVal referencia As String, ByVal moneda As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
        ' Starts CapturaT7 without blocking, with the same eight values in the same order.
        Return Me.BeginInvoke("CapturaT7", New Object() {ticket, proyectoID, documentoId, cliente, plaza, cuenta, referencia, moneda}, callback, asyncState)
    End Function
    
    Public Function EndCapturaT7(ByVal asyncResult As System.IAsyncResult) As Boolean
        ' EndInvoke rethrows a failure, so a False result here always comes from the reply itself.
        Dim results() As Object = Me.EndInvoke(asyncResult)
        Return CType(results(0),Boolean)
    End Function
    
    Public Overloads Sub CapturaT7Async(ByVal ticket As IDTicket, ByVal proyectoID As Integer, ByVal documentoId As Integer, ByVal cliente As String, ByVal plaza As String, ByVal cuenta As String, ByVal referencia As String, ByVal moneda As String)
        ' Forwards with Nothing as user state.
        Me.CapturaT7Async(ticket, proyectoID, documentoId, cliente, plaza, cuenta, referencia, moneda, Nothing)
    End Sub
    
    Public Overloads Sub CapturaT7Async(ByVal ticket As IDTicket, ByVal proyectoID As Integer, ByVal documentoId As Integer, ByVal cliente As String, ByVal plaza As String, ByVal cuenta As String, ByVal referencia As String, ByVal moneda As String, ByVal userState As Object)
        ' Lazily creates the completion delegate for CapturaT7.
        If (Me.CapturaT7OperationCompleted Is Nothing) Then
            Me.CapturaT7OperationCompleted = AddressOf Me.OnCapturaT7OperationCompleted
        End If
        Me.InvokeAsync("CapturaT7", New Object() {ticket, proyectoID, documentoId, cliente, plaza, cuenta, referencia, moneda}, Me.CapturaT7OperationCompleted, userState)
    End Sub
    
    Private Sub OnCapturaT7OperationCompleted(ByVal arg As Object)
        ' Nothing is raised when CapturaT7Completed has no handler.
        If (Not (Me.CapturaT7CompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            RaiseEvent CapturaT7Completed(Me, New CapturaT7CompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    ''' <summary>
    ''' Reads a DataSet for one document identifier within a project.
    ''' </summary>
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/ConsultaT7", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
    Public Function ConsultaT7(ByVal ticket As IDTicket, ByVal proyectoID As Integer, ByVal DocId As Integer) As System.Data.DataSet
        Dim results() As Object = Me.Invoke("ConsultaT7", New Object() {ticket, proyectoID, DocId})
        ' A reference cast; a missing DataSet stays Nothing.
        Return CType(results(0),System.Data.DataSet)
    End Function
    
    Public Function BeginConsultaT7(ByVal ticket As IDTicket, ByVal proyectoID As Integer, ByVal DocId As Integer, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
        ' Starts ConsultaT7 without blocking.
        Return Me.BeginInvoke("ConsultaT7", New Object() {ticket, proyectoID, DocId}, callback, asyncState)
    End Function
    
    Public Function EndConsultaT7(ByVal asyncResult As System.IAsyncResult) As System.Data.DataSet
        ' Rethrows any failure; otherwise element 0 is the DataSet.
        Dim results() As Object = Me.EndInvoke(asyncResult)
        Return CType(results(0),System.Data.DataSet)
    End Function
    
    Public Overloads Sub ConsultaT7Async(ByVal ticket As IDTicket, ByVal proyectoID As Integer, ByVal DocId As Integer)
        ' Forwards with Nothing as user state.
        Me.ConsultaT7Async(ticket, proyectoID, DocId, Nothing)
    End Sub
    
    Public Overloads Sub ConsultaT7Async(ByVal ticket As IDTicket, ByVal proyectoID As Integer, ByVal DocId As Integer, ByVal userState As Object)
        ' Lazily creates the completion delegate for ConsultaT7.
        If (Me.ConsultaT7OperationCompleted Is Nothing) Then
            Me.ConsultaT7OperationCompleted = AddressOf Me.OnConsultaT7OperationCompleted
        End If
        Me.InvokeAsync("ConsultaT7", New Object() {ticket, proyectoID, DocId}, Me.ConsultaT7OperationCompleted, userState)
    End Sub
    
    Private Sub OnConsultaT7OperationCompleted(ByVal arg As Object)
        ' Skips the event when ConsultaT7Completed has no handler.
        If (Not (Me.ConsultaT7CompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            RaiseEvent ConsultaT7Completed(Me, New ConsultaT7CompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    ''' <summary>
    ''' The Date argument is serialized as an XML dateTime and the Short as a 16-bit integer, so
    ''' values outside -32768 to 32767 cannot be passed.
    ''' </summary>
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/GetReceipt", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
    Public Function GetReceipt(ByVal ticket As IDTicket, ByVal proyectoID As Integer, ByVal strNomArc As String, ByVal strFecCreArc As Date, ByVal intHorCreArc As Short) As Long
        ' The string, Date and Short are sent as they are, in this order, after the ticket and the
        ' project.
        Dim results() As Object = Me.Invoke("GetReceipt", New Object() {ticket, proyectoID, strNomArc, strFecCreArc, intHorCreArc})
        ' The reply is read as a 64-bit Long, not an Integer like the lot operations.
        Return CType(results(0),Long)
    End Function
    
    Public Function BeginGetReceipt(ByVal ticket As IDTicket, ByVal proyectoID As Integer, ByVal strNomArc As String, ByVal strFecCreArc As Date, ByVal intHorCreArc As Short, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
        ' Starts GetReceipt without blocking.
        Return Me.BeginInvoke("GetReceipt", New Object() {ticket, proyectoID, strNomArc, strFecCreArc, intHorCreArc}, callback, asyncState)
    End Function
    
    Public Function EndGetReceipt(ByVal asyncResult As System.IAsyncResult) As Long
        ' Rethrows any failure; otherwise element 0 is the Long.
        Dim results() As Object = Me.EndInvoke(asyncResult)
        Return CType(results(0),Long)
    End Function
    
    Public Overloads Sub GetReceiptAsync(ByVal ticket As IDTicket, ByVal proyectoID As Integer, ByVal strNomArc As String, ByVal strFecCreArc As Date, ByVal intHorCreArc As Short)
        ' Forwards with Nothing as user state.
        Me.GetReceiptAsync(ticket, proyectoID, strNomArc, strFecCreArc, intHorCreArc, Nothing)
    End Sub
    
    Public Overloads Sub GetReceiptAsync(ByVal ticket As IDTicket, ByVal proyectoID As Integer, ByVal strNomArc As String, ByVal strFecCreArc As Date, ByVal intHorCreArc As Short, ByVal userState As Object)
        ' Lazily creates the completion delegate for GetReceipt.
        If (Me.GetReceiptOperationCompleted Is Nothing) Then
            Me.GetReceiptOperationCompleted = AddressOf Me.OnGetReceiptOperationCompleted
        End If
        Me.InvokeAsync("GetReceipt", New Object() {ticket, proyectoID, strNomArc, strFecCreArc, intHorCreArc}, Me.GetReceiptOperationCompleted, userState)
    End Sub
    
    Private Sub OnGetReceiptOperationCompleted(ByVal arg As Object)
        ' Skips the event when GetReceiptCompleted has no handler.
        If (Not (Me.GetReceiptCompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            RaiseEvent GetReceiptCompleted(Me, New GetReceiptCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    ''' <summary>
    ''' The only operation here that returns an IDTicket, and it takes no ticket itself; the
    ''' returned object is what the other operations send as their first argument.
    ''' </summary>
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/ObtenLogin", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
    Public Function ObtenLogin(ByVal UserID As String, ByVal ProyectoID As Integer, ByVal IP As String) As IDTicket
        ' User identifier, project and IP are sent as given; nothing here checks or formats the IP
        ' string.
        Dim results() As Object = Me.Invoke("ObtenLogin", New Object() {UserID, ProyectoID, IP})
        ' A reference cast, so a missing ticket would come back as Nothing rather than failing
        ' here.
        Return CType(results(0),IDTicket)
    End Function
    
    Public Function BeginObtenLogin(ByVal UserID As String, ByVal ProyectoID As Integer, ByVal IP As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
        ' Starts ObtenLogin without blocking; the ticket is available only through EndObtenLogin.
        Return Me.BeginInvoke("ObtenLogin", New Object() {UserID, ProyectoID, IP}, callback, asyncState)
    End Function
    
    Public Function EndObtenLogin(ByVal asyncResult As System.IAsyncResult) As IDTicket
        ' Rethrows any failure; otherwise element 0 is the ticket.
        Dim results() As Object = Me.EndInvoke(asyncResult)
        Return CType(results(0),IDTicket)
    End Function
    
    Public Overloads Sub ObtenLoginAsync(ByVal UserID As String, ByVal ProyectoID As Integer, ByVal IP As String)
        ' Forwards with Nothing as user state.
        Me.ObtenLoginAsync(UserID, ProyectoID, IP, Nothing)
    End Sub
    
    Public Overloads Sub ObtenLoginAsync(ByVal UserID As String, ByVal ProyectoID As Integer, ByVal IP As String, ByVal userState As Object)
        ' Lazily creates the completion delegate for ObtenLogin.
        If (Me.ObtenLoginOperationCompleted Is Nothing) Then
            Me.ObtenLoginOperationCompleted = AddressOf Me.OnObtenLoginOperationCompleted
        End If
        Me.InvokeAsync("ObtenLogin", New Object() {UserID, ProyectoID, IP}, Me.ObtenLoginOperationCompleted, userState)
    End Sub
    
    Private Sub OnObtenLoginOperationCompleted(ByVal arg As Object)
        ' The ticket reaches a handler only through the forwarded results, and only if a handler
        ' is attached.
        If (Not (Me.ObtenLoginCompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            RaiseEvent ObtenLoginCompleted(Me, New ObtenLoginCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    ''' <summary>
    ''' A Sub with a ByRef Respuesta: the caller's current object is sent with the request and
    ''' replaced by the object in the reply.
    ''' </summary>
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/ValidarTicketCifrado", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
    Public Sub ValidarTicketCifrado(ByVal strTicket As String, ByRef rRespuesta As Respuesta)
        ' rRespuesta is in the request array, so its current contents are serialized and sent
        ' along with the ticket string.
        Dim results() As Object = Me.Invoke("ValidarTicketCifrado", New Object() {strTicket, rRespuesta})
        ' With no return value, element 0 holds the ByRef parameter; the caller's variable is
        ' pointed at a new object, so other references to the old one do not see the reply.
        rRespuesta = CType(results(0),Respuesta)
    End Sub
    
    Public Function BeginValidarTicketCifrado(ByVal strTicket As String, ByVal rRespuesta As Respuesta, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
        ' Begin takes rRespuesta by value; the updated object comes back only through
        ' EndValidarTicketCifrado.
        Return Me.BeginInvoke("ValidarTicketCifrado", New Object() {strTicket, rRespuesta}, callback, asyncState)
    End Function
    
    Public Sub EndValidarTicketCifrado(ByVal asyncResult As System.IAsyncResult, ByRef rRespuesta As Respuesta)
        ' EndInvoke throws on failure, leaving the caller's rRespuesta as it was.
        Dim results() As Object = Me.EndInvoke(asyncResult)
        rRespuesta = CType(results(0),Respuesta)
    End Sub
    
    Public Overloads Sub ValidarTicketCifradoAsync(ByVal strTicket As String, ByVal rRespuesta As Respuesta)
        ' Forwards with Nothing as user state.
        Me.ValidarTicketCifradoAsync(strTicket, rRespuesta, Nothing)
    End Sub
    
    Public Overloads Sub ValidarTicketCifradoAsync(ByVal strTicket As String, ByVal rRespuesta As Respuesta, ByVal userState As Object)
        ' Lazily creates the completion delegate for ValidarTicketCifrado.
        If (Me.ValidarTicketCifradoOperationCompleted Is Nothing) Then
            Me.ValidarTicketCifradoOperationCompleted = AddressOf Me.OnValidarTicketCifradoOperationCompleted
        End If
        ' The event-based form never writes back into rRespuesta; the reply object exists only in
        ' the results passed to the event.
        Me.InvokeAsync("ValidarTicketCifrado", New Object() {strTicket, rRespuesta}, Me.ValidarTicketCifradoOperationCompleted, userState)
    End Sub
    
    Private Sub OnValidarTicketCifradoOperationCompleted(ByVal arg As Object)
        ' Skips the event when ValidarTicketCifradoCompleted has no handler, so the reply is
        ' dropped.
        If (Not (Me.ValidarTicketCifradoCompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            RaiseEvent ValidarTicketCifradoCompleted(Me, New ValidarTicketCifradoCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
End Class
