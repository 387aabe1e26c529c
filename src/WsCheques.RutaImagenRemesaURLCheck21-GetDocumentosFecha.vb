' Client-side proxy calls for a set of SOAP operations on a remote web service, with each
' operation offered as a blocking call, a Begin/End pair and an event-based Async pair. Every path
' packs its arguments into an Object array in the order of the blocking method's parameters. It
' hands that array, with the operation name, to the Invoke, BeginInvoke or InvokeAsync inherited
' from SoapHttpClientProtocol, and casts the first element of the reply array to the result type.
' The Async path creates one completion delegate per operation on first use and keeps it in a
' field. That callback wraps the framework's InvokeCompletedEventArgs in an operation-specific
' args object and raises the matching Completed event. Option Strict Off permits late binding and
' implicit narrowing throughout the file.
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
    ''' Completion callback for Rep_GetIncompletos started through InvokeAsync; arg is the
    ''' InvokeCompletedEventArgs that InvokeAsync hands to its callback, so the CType below matches
    ''' what the base class passes.
    ''' </summary>
    Private Sub OnRep_GetIncompletosOperationCompleted(ByVal arg As Object)
        ' Rep_GetIncompletosCompletedEvent is the backing delegate VB generates for the
        ' Rep_GetIncompletosCompleted event; testing it for Nothing skips building the typed args
        ' when no handler is attached.
        If (Not (Me.Rep_GetIncompletosCompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            ' Results, Error, Cancelled and UserState are copied as they are into the typed args,
            ' so a handler has to check Error and Cancelled before it relies on the result.
            RaiseEvent Rep_GetIncompletosCompleted(Me, New Rep_GetIncompletosCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    '''<remarks/>
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/RutaImagenRemesaURLCheck21", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
    Public Function RutaImagenRemesaURLCheck21(ByVal ticket As IDTicket, ByVal proyectoID As Integer, ByVal rootPathImg As String, ByVal imagePath As String, ByVal defaultDateRangerImage As String) As String
        ' Invoke finds the proxy method whose name equals this string, uses its
        ' SoapDocumentMethodAttribute to build a wrapped literal request, writes the array
        ' elements positionally as that method's parameters, and blocks until the reply arrives; a
        ' SOAP fault or transport failure is thrown from here.
        Dim results() As Object = Me.Invoke("RutaImagenRemesaURLCheck21", New Object() {ticket, proyectoID, rootPathImg, imagePath, defaultDateRangerImage})
        ' results(0) carries the operation's return value; if the reply element is absent it is
        ' Nothing, and CType keeps it Nothing rather than producing an empty string.
        Return CType(results(0),String)
    End Function
    
    '''<remarks/>
    Public Function BeginRutaImagenRemesaURLCheck21(ByVal ticket As IDTicket, ByVal proyectoID As Integer, ByVal rootPathImg As String, ByVal imagePath As String, ByVal defaultDateRangerImage As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
        ' Starts the same request without blocking; the array must keep exactly the synchronous
        ' method's order, since it is matched to that parameter list by position. callback fires
        ' once the reply is in, and asyncState is exposed on the returned IAsyncResult.
        Return Me.BeginInvoke("RutaImagenRemesaURLCheck21", New Object() {ticket, proyectoID, rootPathImg, imagePath, defaultDateRangerImage}, callback, asyncState)
    End Function
    
    '''<remarks/>
    Public Function EndRutaImagenRemesaURLCheck21(ByVal asyncResult As System.IAsyncResult) As String
        ' EndInvoke waits for the call begun by BeginRutaImagenRemesaURLCheck21 if it is still
        ' running and rethrows any failure it hit, so exceptions from the asynchronous path
        ' surface here and not in the Begin method.
        Dim results() As Object = Me.EndInvoke(asyncResult)
        ' Same cast as the blocking call, so both paths give callers the same String result for
        ' the same reply.
        Return CType(results(0),String)
    End Function
    
    '''<remarks/>
    Public Overloads Sub RutaImagenRemesaURLCheck21Async(ByVal ticket As IDTicket, ByVal proyectoID As Integer, ByVal rootPathImg As String, ByVal imagePath As String, ByVal defaultDateRangerImage As String)
        ' Shorter overload that sends Nothing as userState, so Completed handlers cannot tell two
        ' concurrent calls made through it apart by UserState.
        Me.RutaImagenRemesaURLCheck21Async(ticket, proyectoID, rootPathImg, imagePath, defaultDateRangerImage, Nothing)
    End Sub
    
    '''<remarks/>
    Public Overloads Sub RutaImagenRemesaURLCheck21Async(ByVal ticket As IDTicket, ByVal proyectoID As Integer, ByVal rootPathImg As String, ByVal imagePath As String, ByVal defaultDateRangerImage As String, ByVal userState As Object)
        ' The completion delegate is created once per proxy instance and then reused by every
        ' later Async call of this operation instead of allocating a new one each time.
        If (Me.RutaImagenRemesaURLCheck21OperationCompleted Is Nothing) Then
            ' Binds the private callback below, which is the only place the typed Completed event
            ' for this operation is raised.
            Me.RutaImagenRemesaURLCheck21OperationCompleted = AddressOf Me.OnRutaImagenRemesaURLCheck21OperationCompleted
        End If
        ' InvokeAsync returns at once; when the reply arrives the stored delegate runs with an
        ' InvokeCompletedEventArgs on the synchronization context captured here, for example a UI
        ' thread, and userState comes back unchanged inside those args.
        Me.InvokeAsync("RutaImagenRemesaURLCheck21", New Object() {ticket, proyectoID, rootPathImg, imagePath, defaultDateRangerImage}, Me.RutaImagenRemesaURLCheck21OperationCompleted, userState)
    End Sub
    
    ''' <summary>
    ''' Runs on the context captured by RutaImagenRemesaURLCheck21Async and turns the generic
    ''' completion data into RutaImagenRemesaURLCheck21CompletedEventArgs for subscribers.
    ''' </summary>
    Private Sub OnRutaImagenRemesaURLCheck21OperationCompleted(ByVal arg As Object)
        ' Checks the VB-generated backing field of RutaImagenRemesaURLCheck21Completed, so nothing
        ' is allocated when nobody listens.
        If (Not (Me.RutaImagenRemesaURLCheck21CompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            ' Error and Cancelled are passed through as they are; a handler reading the result
            ' after a failed or cancelled call gets no valid value.
            RaiseEvent RutaImagenRemesaURLCheck21Completed(Me, New RutaImagenRemesaURLCheck21CompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    '''<remarks/>
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/ContestaImagenRemesaURLCheck21", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
    Public Function ContestaImagenRemesaURLCheck21(ByVal ticket As IDTicket, ByVal proyectoID As Integer, ByVal pathImg As String) As <System.Xml.Serialization.XmlElementAttribute(DataType:="base64Binary")> Byte()
        ' The XmlElementAttribute on the return type marks the reply element as base64Binary, so
        ' the serializer decodes its text into raw bytes before Invoke returns them in results(0).
        Dim results() As Object = Me.Invoke("ContestaImagenRemesaURLCheck21", New Object() {ticket, proyectoID, pathImg})
        ' The cast only retypes the decoded array; a reply without the element yields Nothing, so
        ' callers must test for Nothing before reading a length.
        Return CType(results(0),Byte())
    End Function
    
    '''<remarks/>
    Public Function BeginContestaImagenRemesaURLCheck21(ByVal ticket As IDTicket, ByVal proyectoID As Integer, ByVal pathImg As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
        ' Same three arguments in the same order as the blocking call; reordering them here would
        ' send proyectoID or pathImg in the wrong element without any compile error, because
        ' Object() accepts anything.
        Return Me.BeginInvoke("ContestaImagenRemesaURLCheck21", New Object() {ticket, proyectoID, pathImg}, callback, asyncState)
    End Function
    
    '''<remarks/>
    Public Function EndContestaImagenRemesaURLCheck21(ByVal asyncResult As System.IAsyncResult) As Byte()
        ' Blocks until the call begun by BeginContestaImagenRemesaURLCheck21 is complete and
        ' rethrows its failure, if any, before the result is read.
        Dim results() As Object = Me.EndInvoke(asyncResult)
        ' Returns the decoded bytes just as the blocking overload does.
        Return CType(results(0),Byte())
    End Function
    
    '''<remarks/>
    Public Overloads Sub ContestaImagenRemesaURLCheck21Async(ByVal ticket As IDTicket, ByVal proyectoID As Integer, ByVal pathImg As String)
        ' Delegates to the userState overload with Nothing, so all shared setup of the completion
        ' delegate lives in one place.
        Me.ContestaImagenRemesaURLCheck21Async(ticket, proyectoID, pathImg, Nothing)
    End Sub
    
    '''<remarks/>
    Public Overloads Sub ContestaImagenRemesaURLCheck21Async(ByVal ticket As IDTicket, ByVal proyectoID As Integer, ByVal pathImg As String, ByVal userState As Object)
        ' Lazily stores the callback the first time any caller uses the Async form of this
        ' operation; later calls skip the AddressOf.
        If (Me.ContestaImagenRemesaURLCheck21OperationCompleted Is Nothing) Then
            Me.ContestaImagenRemesaURLCheck21OperationCompleted = AddressOf Me.OnContestaImagenRemesaURLCheck21OperationCompleted
        End If
        ' Starts the request and returns at once; the decoded byte array reaches subscribers
        ' through ContestaImagenRemesaURLCheck21Completed, not through a return value.
        Me.InvokeAsync("ContestaImagenRemesaURLCheck21", New Object() {ticket, proyectoID, pathImg}, Me.ContestaImagenRemesaURLCheck21OperationCompleted, userState)
    End Sub
    
    ''' <summary>
    ''' Wraps the framework completion args into ContestaImagenRemesaURLCheck21CompletedEventArgs
    ''' and raises the event on the captured context.
    ''' </summary>
    Private Sub OnContestaImagenRemesaURLCheck21OperationCompleted(ByVal arg As Object)
        ' Without a subscriber the completion is dropped silently, including any Error it carries.
        If (Not (Me.ContestaImagenRemesaURLCheck21CompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            RaiseEvent ContestaImagenRemesaURLCheck21Completed(Me, New ContestaImagenRemesaURLCheck21CompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    '''<remarks/>
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/GetDetalleLotesXScurusal", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
    Public Function GetDetalleLotesXScurusal(ByVal ticket As IDTicket, ByVal proyectoID As Integer, ByVal SucursalID As Integer, ByVal Fecha As Date, ByVal TipoLoteID As Integer, ByVal monedaID As Integer) As System.Data.DataSet
        ' Fecha is sent as an XML dateTime, time of day included; the argument order here is
        ' SucursalID, Fecha, TipoLoteID, monedaID, which other operations in this class do not
        ' share.
        Dim results() As Object = Me.Invoke("GetDetalleLotesXScurusal", New Object() {ticket, proyectoID, SucursalID, Fecha, TipoLoteID, monedaID})
        ' The reply is deserialized into a DataSet with both schema and rows taken from the
        ' response; the proxy does not look at its tables.
        Return CType(results(0),System.Data.DataSet)
    End Function
    
    '''<remarks/>
    Public Function BeginGetDetalleLotesXScurusal(ByVal ticket As IDTicket, ByVal proyectoID As Integer, ByVal SucursalID As Integer, ByVal Fecha As Date, ByVal TipoLoteID As Integer, ByVal monedaID As Integer, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
        ' Argument order must mirror the synchronous method; the five Integers are positionally
        ' interchangeable to the compiler, so a swap of SucursalID and TipoLoteID would compile
        ' and send wrong values.
        Return Me.BeginInvoke("GetDetalleLotesXScurusal", New Object() {ticket, proyectoID, SucursalID, Fecha, TipoLoteID, monedaID}, callback, asyncState)
    End Function
    
    '''<remarks/>
    Public Function EndGetDetalleLotesXScurusal(ByVal asyncResult As System.IAsyncResult) As System.Data.DataSet
        ' Rethrows any fault or transport failure from the Begin call, then returns the DataSet
        ' from the first reply slot.
        Dim results() As Object = Me.EndInvoke(asyncResult)
        Return CType(results(0),System.Data.DataSet)
    End Function
    
    '''<remarks/>
    Public Overloads Sub GetDetalleLotesXScurusalAsync(ByVal ticket As IDTicket, ByVal proyectoID As Integer, ByVal SucursalID As Integer, ByVal Fecha As Date, ByVal TipoLoteID As Integer, ByVal monedaID As Integer)
        ' Forwards with Nothing as userState to the full overload.
        Me.GetDetalleLotesXScurusalAsync(ticket, proyectoID, SucursalID, Fecha, TipoLoteID, monedaID, Nothing)
    End Sub
    
    '''<remarks/>
    Public Overloads Sub GetDetalleLotesXScurusalAsync(ByVal ticket As IDTicket, ByVal proyectoID As Integer, ByVal SucursalID As Integer, ByVal Fecha As Date, ByVal TipoLoteID As Integer, ByVal monedaID As Integer, ByVal userState As Object)
        ' One completion delegate per operation per proxy instance, created on first use and kept
        ' for later calls.
        If (Me.GetDetalleLotesXScurusalOperationCompleted Is Nothing) Then
            Me.GetDetalleLotesXScurusalOperationCompleted = AddressOf Me.OnGetDetalleLotesXScurusalOperationCompleted
        End If
        ' Non-blocking; the DataSet arrives later through GetDetalleLotesXScurusalCompleted
        ' together with the userState given here.
        Me.InvokeAsync("GetDetalleLotesXScurusal", New Object() {ticket, proyectoID, SucursalID, Fecha, TipoLoteID, monedaID}, Me.GetDetalleLotesXScurusalOperationCompleted, userState)
    End Sub
    
    ''' <summary>
    ''' Translates InvokeCompletedEventArgs into GetDetalleLotesXScurusalCompletedEventArgs, raising
    ''' the event only when a handler exists.
    ''' </summary>
    Private Sub OnGetDetalleLotesXScurusalOperationCompleted(ByVal arg As Object)
        If (Not (Me.GetDetalleLotesXScurusalCompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            ' All four completion values are forwarded as they are, so Error and Cancelled must be
            ' checked by the handler.
            RaiseEvent GetDetalleLotesXScurusalCompleted(Me, New GetDetalleLotesXScurusalCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    '''<remarks/>
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/GetDetalleLotesXScurusalRemesas", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
    Public Function GetDetalleLotesXScurusalRemesas(ByVal ticket As IDTicket, ByVal proyectoID As Integer, ByVal SucursalID As Integer, ByVal Fecha As Date, ByVal TipoLoteID As Integer) As System.Data.DataSet
        ' Five arguments; unlike GetDetalleLotesXScurusal there is no monedaID, and the remaining
        ' ones keep the same relative order.
        Dim results() As Object = Me.Invoke("GetDetalleLotesXScurusalRemesas", New Object() {ticket, proyectoID, SucursalID, Fecha, TipoLoteID})
        ' Casts the first reply element to DataSet; Nothing passes through unchanged.
        Return CType(results(0),System.Data.DataSet)
    End Function
    
    '''<remarks/>
    Public Function BeginGetDetalleLotesXScurusalRemesas(ByVal ticket As IDTicket, ByVal proyectoID As Integer, ByVal SucursalID As Integer, ByVal Fecha As Date, ByVal TipoLoteID As Integer, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
        ' The array must match the synchronous signature element for element, since the serializer
        ' pairs them by position.
        Return Me.BeginInvoke("GetDetalleLotesXScurusalRemesas", New Object() {ticket, proyectoID, SucursalID, Fecha, TipoLoteID}, callback, asyncState)
    End Function
    
    '''<remarks/>
    Public Function EndGetDetalleLotesXScurusalRemesas(ByVal asyncResult As System.IAsyncResult) As System.Data.DataSet
        ' Waits for and finalizes the call begun by BeginGetDetalleLotesXScurusalRemesas,
        ' rethrowing its failure if it had one.
        Dim results() As Object = Me.EndInvoke(asyncResult)
        Return CType(results(0),System.Data.DataSet)
    End Function
    
    '''<remarks/>
    Public Overloads Sub GetDetalleLotesXScurusalRemesasAsync(ByVal ticket As IDTicket, ByVal proyectoID As Integer, ByVal SucursalID As Integer, ByVal Fecha As Date, ByVal TipoLoteID As Integer)
        ' Nothing as userState; callers that run several of these at once should use the other
        ' overload to tell results apart.
        Me.GetDetalleLotesXScurusalRemesasAsync(ticket, proyectoID, SucursalID, Fecha, TipoLoteID, Nothing)
    End Sub
    
    '''<remarks/>
    Public Overloads Sub GetDetalleLotesXScurusalRemesasAsync(ByVal ticket As IDTicket, ByVal proyectoID As Integer, ByVal SucursalID As Integer, ByVal Fecha As Date, ByVal TipoLoteID As Integer, ByVal userState As Object)
        ' The shared completion delegate is assigned once and reused for every later call through
        ' this proxy.
        If (Me.GetDetalleLotesXScurusalRemesasOperationCompleted Is Nothing) Then
            Me.GetDetalleLotesXScurusalRemesasOperationCompleted = AddressOf Me.OnGetDetalleLotesXScurusalRemesasOperationCompleted
        End If
        ' Returns immediately; completion is reported through
        ' GetDetalleLotesXScurusalRemesasCompleted on the captured synchronization context.
        Me.InvokeAsync("GetDetalleLotesXScurusalRemesas", New Object() {ticket, proyectoID, SucursalID, Fecha, TipoLoteID}, Me.GetDetalleLotesXScurusalRemesasOperationCompleted, userState)
    End Sub
    
    ''' <summary>
    ''' Builds GetDetalleLotesXScurusalRemesasCompletedEventArgs from the framework args when the
    ''' event has subscribers.
    ''' </summary>
    Private Sub OnGetDetalleLotesXScurusalRemesasOperationCompleted(ByVal arg As Object)
        If (Not (Me.GetDetalleLotesXScurusalRemesasCompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            RaiseEvent GetDetalleLotesXScurusalRemesasCompleted(Me, New GetDetalleLotesXScurusalRemesasCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    '''<remarks/>
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/TraeLotesHijosRemesas", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
    Public Function TraeLotesHijosRemesas(ByVal ticket As IDTicket, ByVal proyectoID As Integer, ByVal LoteID As Integer) As System.Data.DataSet
        ' Three-argument request keyed by LoteID; the name string must match this method's name,
        ' or Invoke cannot find the SOAP description it needs.
        Dim results() As Object = Me.Invoke("TraeLotesHijosRemesas", New Object() {ticket, proyectoID, LoteID})
        ' Returns the DataSet from the first reply element.
        Return CType(results(0),System.Data.DataSet)
    End Function
    
    '''<remarks/>
    Public Function BeginTraeLotesHijosRemesas(ByVal ticket As IDTicket, ByVal proyectoID As Integer, ByVal LoteID As Integer, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
        ' Same argument order as the blocking call; callback and asyncState are not part of the
        ' SOAP message.
        Return Me.BeginInvoke("TraeLotesHijosRemesas", New Object() {ticket, proyectoID, LoteID}, callback, asyncState)
    End Function
    
    '''<remarks/>
    Public Function EndTraeLotesHijosRemesas(ByVal asyncResult As System.IAsyncResult) As System.Data.DataSet
        ' Completes the asynchronous call, rethrowing any failure, and reads the result from the
        ' first slot.
        Dim results() As Object = Me.EndInvoke(asyncResult)
        Return CType(results(0),System.Data.DataSet)
    End Function
    
    '''<remarks/>
    Public Overloads Sub TraeLotesHijosRemesasAsync(ByVal ticket As IDTicket, ByVal proyectoID As Integer, ByVal LoteID As Integer)
        ' Forwards with no userState.
        Me.TraeLotesHijosRemesasAsync(ticket, proyectoID, LoteID, Nothing)
    End Sub
    
    '''<remarks/>
    Public Overloads Sub TraeLotesHijosRemesasAsync(ByVal ticket As IDTicket, ByVal proyectoID As Integer, ByVal LoteID As Integer, ByVal userState As Object)
        ' Creates the completion delegate only once per proxy instance.
        If (Me.TraeLotesHijosRemesasOperationCompleted Is Nothing) Then
            Me.TraeLotesHijosRemesasOperationCompleted = AddressOf Me.OnTraeLotesHijosRemesasOperationCompleted
        End If
        ' Starts the request; the DataSet later reaches TraeLotesHijosRemesasCompleted handlers
        ' along with userState.
        Me.InvokeAsync("TraeLotesHijosRemesas", New Object() {ticket, proyectoID, LoteID}, Me.TraeLotesHijosRemesasOperationCompleted, userState)
    End Sub
    
    ''' <summary>
    ''' Wraps the completion data into TraeLotesHijosRemesasCompletedEventArgs and raises the event
    ''' if anyone subscribed.
    ''' </summary>
    Private Sub OnTraeLotesHijosRemesasOperationCompleted(ByVal arg As Object)
        If (Not (Me.TraeLotesHijosRemesasCompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            RaiseEvent TraeLotesHijosRemesasCompleted(Me, New TraeLotesHijosRemesasCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    '''<remarks/>
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/ArchivosGeneradosXLote", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
    Public Function ArchivosGeneradosXLote(ByVal ticket As IDTicket, ByVal proyectoID As Integer, ByVal LoteID As Integer, ByVal Secuencia As String) As System.Data.DataSet
        ' Secuencia travels as a string element; a Nothing value is omitted from the request
        ' rather than sent as empty text.
        Dim results() As Object = Me.Invoke("ArchivosGeneradosXLote", New Object() {ticket, proyectoID, LoteID, Secuencia})
        ' The reply is deserialized into a DataSet.
        Return CType(results(0),System.Data.DataSet)
    End Function
    
    '''<remarks/>
    Public Function BeginArchivosGeneradosXLote(ByVal ticket As IDTicket, ByVal proyectoID As Integer, ByVal LoteID As Integer, ByVal Secuencia As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
        ' Positional array identical to the blocking call: ticket, proyectoID, LoteID, Secuencia.
        Return Me.BeginInvoke("ArchivosGeneradosXLote", New Object() {ticket, proyectoID, LoteID, Secuencia}, callback, asyncState)
    End Function
    
    '''<remarks/>
    Public Function EndArchivosGeneradosXLote(ByVal asyncResult As System.IAsyncResult) As System.Data.DataSet
        ' Ends the call begun by BeginArchivosGeneradosXLote and rethrows its failure before
        ' casting.
        Dim results() As Object = Me.EndInvoke(asyncResult)
        Return CType(results(0),System.Data.DataSet)
    End Function
    
    '''<remarks/>
    Public Overloads Sub ArchivosGeneradosXLoteAsync(ByVal ticket As IDTicket, ByVal proyectoID As Integer, ByVal LoteID As Integer, ByVal Secuencia As String)
        ' Delegates to the full overload with Nothing as userState.
        Me.ArchivosGeneradosXLoteAsync(ticket, proyectoID, LoteID, Secuencia, Nothing)
    End Sub
    
    '''<remarks/>
    Public Overloads Sub ArchivosGeneradosXLoteAsync(ByVal ticket As IDTicket, ByVal proyectoID As Integer, ByVal LoteID As Integer, ByVal Secuencia As String, ByVal userState As Object)
        ' Lazy, one-time creation of this operation's completion delegate.
        If (Me.ArchivosGeneradosXLoteOperationCompleted Is Nothing) Then
            Me.ArchivosGeneradosXLoteOperationCompleted = AddressOf Me.OnArchivosGeneradosXLoteOperationCompleted
        End If
        ' Returns at once; the result surfaces through ArchivosGeneradosXLoteCompleted.
        Me.InvokeAsync("ArchivosGeneradosXLote", New Object() {ticket, proyectoID, LoteID, Secuencia}, Me.ArchivosGeneradosXLoteOperationCompleted, userState)
    End Sub
    
    ''' <summary>
    ''' Converts framework completion args into ArchivosGeneradosXLoteCompletedEventArgs when the
    ''' event has handlers.
    ''' </summary>
    Private Sub OnArchivosGeneradosXLoteOperationCompleted(ByVal arg As Object)
        If (Not (Me.ArchivosGeneradosXLoteCompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            RaiseEvent ArchivosGeneradosXLoteCompleted(Me, New ArchivosGeneradosXLoteCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    '''<remarks/>
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/ArchivosGeneradosXLoteRemesas", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
    Public Function ArchivosGeneradosXLoteRemesas(ByVal ticket As IDTicket, ByVal proyectoID As Integer, ByVal LoteID As Integer, ByVal Secuencia As String) As System.Data.DataSet
        ' Same parameter list as ArchivosGeneradosXLote, but a different operation name; the name
        ' string is the only thing choosing which SOAP operation is called.
        Dim results() As Object = Me.Invoke("ArchivosGeneradosXLoteRemesas", New Object() {ticket, proyectoID, LoteID, Secuencia})
        ' Returns the DataSet from the reply.
        Return CType(results(0),System.Data.DataSet)
    End Function
    
    '''<remarks/>
    Public Function BeginArchivosGeneradosXLoteRemesas(ByVal ticket As IDTicket, ByVal proyectoID As Integer, ByVal LoteID As Integer, ByVal Secuencia As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
        ' Argument order mirrors the blocking overload.
        Return Me.BeginInvoke("ArchivosGeneradosXLoteRemesas", New Object() {ticket, proyectoID, LoteID, Secuencia}, callback, asyncState)
    End Function
    
    '''<remarks/>
    Public Function EndArchivosGeneradosXLoteRemesas(ByVal asyncResult As System.IAsyncResult) As System.Data.DataSet
        ' Completes the pending call and rethrows any failure it hit.
        Dim results() As Object = Me.EndInvoke(asyncResult)
        Return CType(results(0),System.Data.DataSet)
    End Function
    
    '''<remarks/>
    Public Overloads Sub ArchivosGeneradosXLoteRemesasAsync(ByVal ticket As IDTicket, ByVal proyectoID As Integer, ByVal LoteID As Integer, ByVal Secuencia As String)
        ' No userState is passed.
        Me.ArchivosGeneradosXLoteRemesasAsync(ticket, proyectoID, LoteID, Secuencia, Nothing)
    End Sub
    
    '''<remarks/>
    Public Overloads Sub ArchivosGeneradosXLoteRemesasAsync(ByVal ticket As IDTicket, ByVal proyectoID As Integer, ByVal LoteID As Integer, ByVal Secuencia As String, ByVal userState As Object)
        ' Creates and stores the completion delegate on first use.
        If (Me.ArchivosGeneradosXLoteRemesasOperationCompleted Is Nothing) Then
            Me.ArchivosGeneradosXLoteRemesasOperationCompleted = AddressOf Me.OnArchivosGeneradosXLoteRemesasOperationCompleted
        End If
        ' Non-blocking; completion is reported through ArchivosGeneradosXLoteRemesasCompleted.
        Me.InvokeAsync("ArchivosGeneradosXLoteRemesas", New Object() {ticket, proyectoID, LoteID, Secuencia}, Me.ArchivosGeneradosXLoteRemesasOperationCompleted, userState)
    End Sub
    
    ''' <summary>
    ''' Raises ArchivosGeneradosXLoteRemesasCompleted with typed args only when subscribers exist.
    ''' </summary>
    Private Sub OnArchivosGeneradosXLoteRemesasOperationCompleted(ByVal arg As Object)
        If (Not (Me.ArchivosGeneradosXLoteRemesasCompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            RaiseEvent ArchivosGeneradosXLoteRemesasCompleted(Me, New ArchivosGeneradosXLoteRemesasCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    '''<remarks/>
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/GetDocumentosSucursal", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
    Public Function GetDocumentosSucursal(ByVal ticket As IDTicket, ByVal proyectoID As Integer, ByVal TipoLoteID As Integer, ByVal SucursalID As Integer, ByVal MonedaID As Integer, ByVal Fecha As Date, ByVal LoteID As Integer) As System.Data.DataSet
        ' Order here is TipoLoteID, SucursalID, MonedaID, Fecha, LoteID, unlike
        ' GetDetalleLotesXScurusal, so porting a call between the two by copying arguments would
        ' silently misplace values.
        Dim results() As Object = Me.Invoke("GetDocumentosSucursal", New Object() {ticket, proyectoID, TipoLoteID, SucursalID, MonedaID, Fecha, LoteID})
        ' Casts the first reply element to DataSet.
        Return CType(results(0),System.Data.DataSet)
    End Function
    
    '''<remarks/>
    Public Function BeginGetDocumentosSucursal(ByVal ticket As IDTicket, ByVal proyectoID As Integer, ByVal TipoLoteID As Integer, ByVal SucursalID As Integer, ByVal MonedaID As Integer, ByVal Fecha As Date, ByVal LoteID As Integer, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
        ' Must keep the seven-argument order of the blocking method exactly, since elements are
        ' matched by position.
        Return Me.BeginInvoke("GetDocumentosSucursal", New Object() {ticket, proyectoID, TipoLoteID, SucursalID, MonedaID, Fecha, LoteID}, callback, asyncState)
    End Function
    
    '''<remarks/>
    Public Function EndGetDocumentosSucursal(ByVal asyncResult As System.IAsyncResult) As System.Data.DataSet
        ' Waits for and completes the call, rethrowing any fault before the cast.
        Dim results() As Object = Me.EndInvoke(asyncResult)
        Return CType(results(0),System.Data.DataSet)
    End Function
    
    '''<remarks/>
    Public Overloads Sub GetDocumentosSucursalAsync(ByVal ticket As IDTicket, ByVal proyectoID As Integer, ByVal TipoLoteID As Integer, ByVal SucursalID As Integer, ByVal MonedaID As Integer, ByVal Fecha As Date, ByVal LoteID As Integer)
        ' Forwards with Nothing as userState.
        Me.GetDocumentosSucursalAsync(ticket, proyectoID, TipoLoteID, SucursalID, MonedaID, Fecha, LoteID, Nothing)
    End Sub
    
    '''<remarks/>
    Public Overloads Sub GetDocumentosSucursalAsync(ByVal ticket As IDTicket, ByVal proyectoID As Integer, ByVal TipoLoteID As Integer, ByVal SucursalID As Integer, ByVal MonedaID As Integer, ByVal Fecha As Date, ByVal LoteID As Integer, ByVal userState As Object)
        ' One-time creation of the completion delegate for this operation.
        If (Me.GetDocumentosSucursalOperationCompleted Is Nothing) Then
            Me.GetDocumentosSucursalOperationCompleted = AddressOf Me.OnGetDocumentosSucursalOperationCompleted
        End If
        ' Returns immediately; the DataSet arrives through GetDocumentosSucursalCompleted.
        Me.InvokeAsync("GetDocumentosSucursal", New Object() {ticket, proyectoID, TipoLoteID, SucursalID, MonedaID, Fecha, LoteID}, Me.GetDocumentosSucursalOperationCompleted, userState)
    End Sub
    
    ''' <summary>
    ''' Wraps the framework args into GetDocumentosSucursalCompletedEventArgs when the event is
    ''' subscribed.
    ''' </summary>
    Private Sub OnGetDocumentosSucursalOperationCompleted(ByVal arg As Object)
        If (Not (Me.GetDocumentosSucursalCompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            RaiseEvent GetDocumentosSucursalCompleted(Me, New GetDocumentosSucursalCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    '''<remarks/>
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/GetDocumentosSucursalGeneracion", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
    Public Function GetDocumentosSucursalGeneracion(ByVal ticket As IDTicket, ByVal proyectoID As Integer, ByVal TipoLoteID As Integer, ByVal SucursalID As Integer, ByVal MonedaID As Integer, ByVal Fecha As Date, ByVal LoteID As Integer, ByVal EstadoID As Integer) As DocumentoGeneracion()
        ' Same arguments as GetDocumentosSucursal plus EstadoID last; the reply is deserialized
        ' into a typed DocumentoGeneracion array instead of a DataSet.
        Dim results() As Object = Me.Invoke("GetDocumentosSucursalGeneracion", New Object() {ticket, proyectoID, TipoLoteID, SucursalID, MonedaID, Fecha, LoteID, EstadoID})
        ' Casts the deserialized array; an absent reply element gives Nothing, not a zero-length
        ' array.
        Return CType(results(0),DocumentoGeneracion())
    End Function
    
    '''<remarks/>
    Public Function BeginGetDocumentosSucursalGeneracion(ByVal ticket As IDTicket, ByVal proyectoID As Integer, ByVal TipoLoteID As Integer, ByVal SucursalID As Integer, ByVal MonedaID As Integer, ByVal Fecha As Date, ByVal LoteID As Integer, ByVal EstadoID As Integer, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
        ' Eight positional arguments; EstadoID must stay last, matching the synchronous signature.
        Return Me.BeginInvoke("GetDocumentosSucursalGeneracion", New Object() {ticket, proyectoID, TipoLoteID, SucursalID, MonedaID, Fecha, LoteID, EstadoID}, callback, asyncState)
    End Function
    
    '''<remarks/>
    Public Function EndGetDocumentosSucursalGeneracion(ByVal asyncResult As System.IAsyncResult) As DocumentoGeneracion()
        ' Completes the call and returns the same DocumentoGeneracion array type as the blocking
        ' overload.
        Dim results() As Object = Me.EndInvoke(asyncResult)
        Return CType(results(0),DocumentoGeneracion())
    End Function
    
    '''<remarks/>
    Public Overloads Sub GetDocumentosSucursalGeneracionAsync(ByVal ticket As IDTicket, ByVal proyectoID As Integer, ByVal TipoLoteID As Integer, ByVal SucursalID As Integer, ByVal MonedaID As Integer, ByVal Fecha As Date, ByVal LoteID As Integer, ByVal EstadoID As Integer)
        ' Forwards with Nothing as userState.
        Me.GetDocumentosSucursalGeneracionAsync(ticket, proyectoID, TipoLoteID, SucursalID, MonedaID, Fecha, LoteID, EstadoID, Nothing)
    End Sub
    
    '''<remarks/>
    Public Overloads Sub GetDocumentosSucursalGeneracionAsync(ByVal ticket As IDTicket, ByVal proyectoID As Integer, ByVal TipoLoteID As Integer, ByVal SucursalID As Integer, ByVal MonedaID As Integer, ByVal Fecha As Date, ByVal LoteID As Integer, ByVal EstadoID As Integer, ByVal userState As Object)
        ' Lazily assigns the completion delegate once per proxy instance.
        If (Me.GetDocumentosSucursalGeneracionOperationCompleted Is Nothing) Then
            Me.GetDocumentosSucursalGeneracionOperationCompleted = AddressOf Me.OnGetDocumentosSucursalGeneracionOperationCompleted
        End If
        ' Starts the request; the array of documents is delivered through
        ' GetDocumentosSucursalGeneracionCompleted.
        Me.InvokeAsync("GetDocumentosSucursalGeneracion", New Object() {ticket, proyectoID, TipoLoteID, SucursalID, MonedaID, Fecha, LoteID, EstadoID}, Me.GetDocumentosSucursalGeneracionOperationCompleted, userState)
    End Sub
    
    ''' <summary>
    ''' Builds GetDocumentosSucursalGeneracionCompletedEventArgs from the framework completion args
    ''' when a handler is attached.
    ''' </summary>
    Private Sub OnGetDocumentosSucursalGeneracionOperationCompleted(ByVal arg As Object)
        If (Not (Me.GetDocumentosSucursalGeneracionCompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            RaiseEvent GetDocumentosSucursalGeneracionCompleted(Me, New GetDocumentosSucursalGeneracionCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    '''<remarks/>
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/GetDocumentosFecha", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
    Public Function GetDocumentosFecha(ByVal ticket As IDTicket, ByVal proyectoID As Integer, ByVal TipoLoteID As Integer, ByVal MonedaID As Integer, ByVal Fecha As Date, ByVal Proceso As Integer) As System.Data.DataSet
        ' No SucursalID here; Proceso is sent as the last element after Fecha, so the request is
        ' keyed by type, currency, date and Proceso.
        Dim results() As Object = Me.Invoke("GetDocumentosFecha", New Object() {ticket, proyectoID, TipoLoteID, MonedaID, Fecha, Proceso})
        ' Returns the DataSet from the first reply element.
        Return CType(results(0),System.Data.DataSet)
    End Function
    
    '''<remarks/>
    Public Function BeginGetDocumentosFecha(ByVal ticket As IDTicket, ByVal proyectoID As Integer, ByVal TipoLoteID As Integer, ByVal MonedaID As Integer, ByVal Fecha As Date, ByVal Proceso As Integer, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
        ' Argument order must match the blocking GetDocumentosFecha exactly.
        Return Me.BeginInvoke("GetDocumentosFecha", New Object() {ticket, proyectoID, TipoLoteID, MonedaID, Fecha, Proceso}, callback, asyncState)
    End Function
    
    '''<remarks/>
    Public Function EndGetDocumentosFecha(ByVal asyncResult As System.IAsyncResult) As System.Data.DataSet
        ' Rethrows any failure from the pending call, then casts the result.
        Dim results() As Object = Me.EndInvoke(asyncResult)
        Return CType(results(0),System.Data.DataSet)
    End Function
    
    '''<remarks/>
    Public Overloads Sub GetDocumentosFechaAsync(ByVal ticket As IDTicket, ByVal proyectoID As Integer, ByVal TipoLoteID As Integer, ByVal MonedaID As Integer, ByVal Fecha As Date, ByVal Proceso As Integer)
        ' Forwards to the full overload with Nothing as userState.
        Me.GetDocumentosFechaAsync(ticket, proyectoID, TipoLoteID, MonedaID, Fecha, Proceso, Nothing)
    End Sub
    
    '''<remarks/>
    Public Overloads Sub GetDocumentosFechaAsync(ByVal ticket As IDTicket, ByVal proyectoID As Integer, ByVal TipoLoteID As Integer, ByVal MonedaID As Integer, ByVal Fecha As Date, ByVal Proceso As Integer, ByVal userState As Object)
        ' Stores the completion delegate in its field on first use so later calls reuse it.
        If (Me.GetDocumentosFechaOperationCompleted Is Nothing) Then
            Me.GetDocumentosFechaOperationCompleted = AddressOf Me.OnGetDocumentosFechaOperationCompleted
        End If
        ' Non-blocking start; the stored delegate runs on the captured context when the reply
        ' arrives, carrying userState back with the result.
        Me.InvokeAsync("GetDocumentosFecha", New Object() {ticket, proyectoID, TipoLoteID, MonedaID, Fecha, Proceso}, Me.GetDocumentosFechaOperationCompleted, userState)
    End Sub
    
End Class
