' Acts as the client side of a SOAP service, offering each remote operation as a blocking call, a
' Begin/End pair and an event-based Async call built on the Invoke, BeginInvoke and InvokeAsync
' methods of SoapHttpClientProtocol. Each path packs the IDTicket, the project number and the
' operation's own arguments into an Object array in signature order. The name passed with that
' array selects the web method whose attributes set the SOAP action and elements. The first entry
' of the reply is cast to a DataSet, a Byte array or a Boolean. Async calls share one lazily built
' completion delegate per operation and raise that operation's Completed event.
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
    <System.Web.Services.WebMethodAttribute(MessageName:="GetCatalogoTarea1")>  _
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/CatID vacio", RequestElementName:="CatID vacio", RequestNamespace:="http://tempuri.org/", ResponseElementName:="CatID vacioResponse", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
    Public Function GetCatalogoTarea(ByVal ticket As IDTicket, ByVal proyectoID As Integer, ByVal tipoCatalogo As Integer) As <System.Xml.Serialization.XmlElementAttribute("CatID vacioResult")> System.Data.DataSet
        ' Invoke finds the call by its MessageName, "GetCatalogoTarea1", not by the .NET
        ' method name. The SOAP action, request element and result element all come from the
        ' attributes. Renaming this function alone therefore leaves the wire format unchanged.
        Dim results() As Object = Me.Invoke("GetCatalogoTarea1", New Object() {ticket, proyectoID, tipoCatalogo})
        ' With the wrapped style, results(0) holds the return value. A SOAP fault from the
        ' service is raised as an exception by Invoke, so this cast only runs on a normal
        ' reply.
        Return CType(results(0),System.Data.DataSet)
    End Function
    
    '''<remarks/>
    Public Function BeginGetCatalogoTarea1(ByVal ticket As IDTicket, ByVal proyectoID As Integer, ByVal tipoCatalogo As Integer, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
        ' Each Begin call must be matched by the End call with the IAsyncResult returned here.
        ' The reply is only read, and any fault only surfaced, in that End call.
        Return Me.BeginInvoke("GetCatalogoTarea1", New Object() {ticket, proyectoID, tipoCatalogo}, callback, asyncState)
    End Function
    
    '''<remarks/>
    Public Function EndGetCatalogoTarea1(ByVal asyncResult As System.IAsyncResult) As System.Data.DataSet
        ' EndInvoke blocks until the reply arrives and rethrows here any exception raised
        ' during the call.
        Dim results() As Object = Me.EndInvoke(asyncResult)
        ' When the reply has no result element, results(0) can be Nothing. This cast then returns
        ' Nothing instead of a DataSet, so callers of the End method may receive Nothing.
        Return CType(results(0),System.Data.DataSet)
    End Function
    
    '''<remarks/>
    Public Overloads Sub GetCatalogoTarea1Async(ByVal ticket As IDTicket, ByVal proyectoID As Integer, ByVal tipoCatalogo As Integer)
        ' Passing Nothing as userState lets several of these calls be pending at once, but
        ' none can be singled out for cancellation.
        Me.GetCatalogoTarea1Async(ticket, proyectoID, tipoCatalogo, Nothing)
    End Sub
    
    '''<remarks/>
    Public Overloads Sub GetCatalogoTarea1Async(ByVal ticket As IDTicket, ByVal proyectoID As Integer, ByVal tipoCatalogo As Integer, ByVal userState As Object)
        ' No lock guards this check. Two first calls racing on separate threads could each assign
        ' a delegate, but both delegates point at the same handler, so either assignment works.
        If (Me.GetCatalogoTarea1OperationCompleted Is Nothing) Then
            ' The completion delegate is created on first use and reused by every later call
            ' on this instance.
            Me.GetCatalogoTarea1OperationCompleted = AddressOf Me.OnGetCatalogoTarea1OperationCompleted
        End If
        ' userState identifies this call among the pending ones. A non-null value must differ
        ' from every other outstanding call on this proxy, or InvokeAsync throws. Nothing
        ' allows overlapping calls, but none of them can then be cancelled individually.
        Me.InvokeAsync("GetCatalogoTarea1", New Object() {ticket, proyectoID, tipoCatalogo}, Me.GetCatalogoTarea1OperationCompleted, userState)
    End Sub
    
    ''' <summary>
    ''' Called once for each finished InvokeAsync request of this operation, whether it succeeded,
    ''' failed or was cancelled. The outcome travels inside arg rather than as a thrown exception.
    ''' </summary>
    Private Sub OnGetCatalogoTarea1OperationCompleted(ByVal arg As Object)
        ' With no subscriber to the completed event, the reply is discarded, including any
        ' error it carries.
        If (Not (Me.GetCatalogoTarea1CompletedEvent) Is Nothing) Then
            ' InvokeAsync hands its callback an InvokeCompletedEventArgs typed as Object. This
            ' cast recovers the Results array, the Error, the Cancelled flag and the UserState.
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            ' This runs on the synchronization context captured when the call began. In
            ' Windows Forms that is the UI thread if the call was started there, so handlers
            ' can update controls directly.
            RaiseEvent GetCatalogoTarea1Completed(Me, New GetCatalogoTarea1CompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    '''<remarks/>
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/FindMoneda", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
    Public Function FindMoneda(ByVal ticket As IDTicket, ByVal proyectoID As Integer, ByVal id As Integer) As System.Data.DataSet
        ' FindMoneda has no MessageName, so the .NET method name is the lookup key. This string
        ' has to match the function name exactly.
        Dim results() As Object = Me.Invoke("FindMoneda", New Object() {ticket, proyectoID, id})
        ' Invoke raises a SOAP fault as an exception before this line, so reaching the cast means
        ' the service answered normally.
        Return CType(results(0),System.Data.DataSet)
    End Function
    
    '''<remarks/>
    Public Function BeginFindMoneda(ByVal ticket As IDTicket, ByVal proyectoID As Integer, ByVal id As Integer, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
        ' asyncState comes back unchanged as the AsyncState of the returned IAsyncResult, so one
        ' callback can tell several pending FindMoneda calls apart.
        Return Me.BeginInvoke("FindMoneda", New Object() {ticket, proyectoID, id}, callback, asyncState)
    End Function
    
    '''<remarks/>
    Public Function EndFindMoneda(ByVal asyncResult As System.IAsyncResult) As System.Data.DataSet
        ' Must be given the IAsyncResult that BeginFindMoneda returned on this same proxy.
        ' EndInvoke waits here if the reply is still on its way.
        Dim results() As Object = Me.EndInvoke(asyncResult)
        ' results(0) is the deserialized FindMonedaResult element. It gets the default Result
        ' suffix because no XmlElement attribute on the return type overrides it.
        Return CType(results(0),System.Data.DataSet)
    End Function
    
    '''<remarks/>
    Public Overloads Sub FindMonedaAsync(ByVal ticket As IDTicket, ByVal proyectoID As Integer, ByVal id As Integer)
        ' Adds Nothing as userState, so the completion handler later sees Nothing in UserState for
        ' calls started this way.
        Me.FindMonedaAsync(ticket, proyectoID, id, Nothing)
    End Sub
    
    '''<remarks/>
    Public Overloads Sub FindMonedaAsync(ByVal ticket As IDTicket, ByVal proyectoID As Integer, ByVal id As Integer, ByVal userState As Object)
        ' Each operation has its own delegate field, so creating it here affects only FindMoneda
        ' requests. Later calls reuse it without allocating a new delegate.
        If (Me.FindMonedaOperationCompleted Is Nothing) Then
            Me.FindMonedaOperationCompleted = AddressOf Me.OnFindMonedaOperationCompleted
        End If
        ' Returns as soon as the request is queued. The DataSet or the error arrives later through
        ' OnFindMonedaOperationCompleted.
        Me.InvokeAsync("FindMoneda", New Object() {ticket, proyectoID, id}, Me.FindMonedaOperationCompleted, userState)
    End Sub
    
    Private Sub OnFindMonedaOperationCompleted(ByVal arg As Object)
        ' FindMonedaCompletedEvent is the backing field Visual Basic creates for the
        ' FindMonedaCompleted event. Testing it for Nothing skips building the event args when no
        ' handler is attached.
        If (Not (Me.FindMonedaCompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            ' The typed args receive the same Results array, so the DataSet stays at index 0.
            ' Error is passed through, so a failed call still reaches handlers.
            RaiseEvent FindMonedaCompleted(Me, New FindMonedaCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    '''<remarks/>
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/GetInfoSucursal", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
    Public Function GetInfoSucursal(ByVal ticket As IDTicket, ByVal proyectoID As Integer, ByVal plazaSuc As String) As System.Data.DataSet
        ' plazaSuc is a String, so its exact text, including any spaces or letter case, is what
        ' the service receives for this element.
        Dim results() As Object = Me.Invoke("GetInfoSucursal", New Object() {ticket, proyectoID, plazaSuc})
        Return CType(results(0),System.Data.DataSet)
    End Function
    
    '''<remarks/>
    Public Function BeginGetInfoSucursal(ByVal ticket As IDTicket, ByVal proyectoID As Integer, ByVal plazaSuc As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
        ' Same three values in the same order as GetInfoSucursal. callback and asyncState stay out
        ' of the array and go to BeginInvoke on their own.
        Return Me.BeginInvoke("GetInfoSucursal", New Object() {ticket, proyectoID, plazaSuc}, callback, asyncState)
    End Function
    
    '''<remarks/>
    Public Function EndGetInfoSucursal(ByVal asyncResult As System.IAsyncResult) As System.Data.DataSet
        ' Blocks until the reply is in. Called from the callback, it returns at once because the
        ' request has already finished.
        Dim results() As Object = Me.EndInvoke(asyncResult)
        Return CType(results(0),System.Data.DataSet)
    End Function
    
    '''<remarks/>
    Public Overloads Sub GetInfoSucursalAsync(ByVal ticket As IDTicket, ByVal proyectoID As Integer, ByVal plazaSuc As String)
        ' With Nothing as userState, handlers of GetInfoSucursalCompleted cannot use UserState to
        ' tell which of several overlapping requests replied.
        Me.GetInfoSucursalAsync(ticket, proyectoID, plazaSuc, Nothing)
    End Sub
    
    '''<remarks/>
    Public Overloads Sub GetInfoSucursalAsync(ByVal ticket As IDTicket, ByVal proyectoID As Integer, ByVal plazaSuc As String, ByVal userState As Object)
        If (Me.GetInfoSucursalOperationCompleted Is Nothing) Then
            Me.GetInfoSucursalOperationCompleted = AddressOf Me.OnGetInfoSucursalOperationCompleted
        End If
        ' The Object array is built fresh on every call, so each pending request keeps its own
        ' copy of the arguments.
        Me.InvokeAsync("GetInfoSucursal", New Object() {ticket, proyectoID, plazaSuc}, Me.GetInfoSucursalOperationCompleted, userState)
    End Sub
    
    ''' <summary>
    ''' Receives the raw completion data of a GetInfoSucursal request started through InvokeAsync.
    ''' </summary>
    Private Sub OnGetInfoSucursalOperationCompleted(ByVal arg As Object)
        ' GetInfoSucursalCompletedEvent stays Nothing until a handler is attached, either with
        ' AddHandler or through a Handles clause on a WithEvents variable.
        If (Not (Me.GetInfoSucursalCompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            ' RaiseEvent passes Me as sender, so a handler shared by several WsCheques instances
            ' can tell which proxy finished.
            RaiseEvent GetInfoSucursalCompleted(Me, New GetInfoSucursalCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    '''<remarks/>
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/ContestaImagenURL", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
    Public Function ContestaImagenURL(ByVal ticket As IDTicket, ByVal proyectoID As Integer, ByVal pathImg As String) As <System.Xml.Serialization.XmlElementAttribute(DataType:="base64Binary")> Byte()
        ' Carries the same ticket, project and path shape as ContestaImagenRemesasURL. Only the
        ' message name decides which operation the service runs.
        Dim results() As Object = Me.Invoke("ContestaImagenURL", New Object() {ticket, proyectoID, pathImg})
        ' The image arrives as base64 text inside the XML and is decoded into this array. The
        ' whole image is held in memory at once.
        Return CType(results(0),Byte())
    End Function
    
    '''<remarks/>
    Public Function BeginContestaImagenURL(ByVal ticket As IDTicket, ByVal proyectoID As Integer, ByVal pathImg As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
        ' The decoded bytes are only available from EndContestaImagenURL once this request
        ' completes.
        Return Me.BeginInvoke("ContestaImagenURL", New Object() {ticket, proyectoID, pathImg}, callback, asyncState)
    End Function
    
    '''<remarks/>
    Public Function EndContestaImagenURL(ByVal asyncResult As System.IAsyncResult) As Byte()
        ' EndContestaImagenURL has no XML attributes of its own. Decoding follows the metadata of
        ' ContestaImagenURL, found through the name that was passed to BeginInvoke.
        Dim results() As Object = Me.EndInvoke(asyncResult)
        Return CType(results(0),Byte())
    End Function
    
    '''<remarks/>
    Public Overloads Sub ContestaImagenURLAsync(ByVal ticket As IDTicket, ByVal proyectoID As Integer, ByVal pathImg As String)
        Me.ContestaImagenURLAsync(ticket, proyectoID, pathImg, Nothing)
    End Sub
    
    '''<remarks/>
    Public Overloads Sub ContestaImagenURLAsync(ByVal ticket As IDTicket, ByVal proyectoID As Integer, ByVal pathImg As String, ByVal userState As Object)
        If (Me.ContestaImagenURLOperationCompleted Is Nothing) Then
            Me.ContestaImagenURLOperationCompleted = AddressOf Me.OnContestaImagenURLOperationCompleted
        End If
        ' The completion goes to OnContestaImagenURLOperationCompleted, which passes the Results
        ' array holding the image bytes into ContestaImagenURLCompletedEventArgs.
        Me.InvokeAsync("ContestaImagenURL", New Object() {ticket, proyectoID, pathImg}, Me.ContestaImagenURLOperationCompleted, userState)
    End Sub
    
    Private Sub OnContestaImagenURLOperationCompleted(ByVal arg As Object)
        If (Not (Me.ContestaImagenURLCompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            RaiseEvent ContestaImagenURLCompleted(Me, New ContestaImagenURLCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    '''<remarks/>
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/ContestaImagenRemesasURL", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
    Public Function ContestaImagenRemesasURL(ByVal ticket As IDTicket, ByVal proyectoID As Integer, ByVal pathImg As String) As <System.Xml.Serialization.XmlElementAttribute(DataType:="base64Binary")> Byte()
        ' Swapping this name with ContestaImagenURL would still serialize, because the parameters
        ' match, but the request would then run the other operation.
        Dim results() As Object = Me.Invoke("ContestaImagenRemesasURL", New Object() {ticket, proyectoID, pathImg})
        Return CType(results(0),Byte())
    End Function
    
    '''<remarks/>
    Public Function BeginContestaImagenRemesasURL(ByVal ticket As IDTicket, ByVal proyectoID As Integer, ByVal pathImg As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
        ' Begin form of the second image call. The bytes come back only through
        ' EndContestaImagenRemesasURL.
        Return Me.BeginInvoke("ContestaImagenRemesasURL", New Object() {ticket, proyectoID, pathImg}, callback, asyncState)
    End Function
    
    '''<remarks/>
    Public Function EndContestaImagenRemesasURL(ByVal asyncResult As System.IAsyncResult) As Byte()
        ' Both image calls return a plain IAsyncResult, so nothing in the types stops a
        ' ContestaImagenURL result from being passed here. Pair each End with its own Begin.
        Dim results() As Object = Me.EndInvoke(asyncResult)
        Return CType(results(0),Byte())
    End Function
    
    '''<remarks/>
    Public Overloads Sub ContestaImagenRemesasURLAsync(ByVal ticket As IDTicket, ByVal proyectoID As Integer, ByVal pathImg As String)
        ' The shorter overload supplies Nothing as userState, following the same pattern as every
        ' other Async pair in this class.
        Me.ContestaImagenRemesasURLAsync(ticket, proyectoID, pathImg, Nothing)
    End Sub
    
    '''<remarks/>
    Public Overloads Sub ContestaImagenRemesasURLAsync(ByVal ticket As IDTicket, ByVal proyectoID As Integer, ByVal pathImg As String, ByVal userState As Object)
        ' The field is specific to ContestaImagenRemesasURL and is shared by all of its async
        ' calls on this instance.
        If (Me.ContestaImagenRemesasURLOperationCompleted Is Nothing) Then
            Me.ContestaImagenRemesasURLOperationCompleted = AddressOf Me.OnContestaImagenRemesasURLOperationCompleted
        End If
        ' Shares no delegate or event with ContestaImagenURL, so handlers for the two image calls
        ' are subscribed separately.
        Me.InvokeAsync("ContestaImagenRemesasURL", New Object() {ticket, proyectoID, pathImg}, Me.ContestaImagenRemesasURLOperationCompleted, userState)
    End Sub
    
    Private Sub OnContestaImagenRemesasURLOperationCompleted(ByVal arg As Object)
        If (Not (Me.ContestaImagenRemesasURLCompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            RaiseEvent ContestaImagenRemesasURLCompleted(Me, New ContestaImagenRemesasURLCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    '''<remarks/>
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/EliminarArchivoCifLote", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
    Public Function EliminarArchivoCifLote(ByVal ticket As IDTicket, ByVal proyectoID As Integer, ByVal rutaArchivoCif As String) As Boolean
        ' This operation answers with a Boolean. The proxy adds no check of its own, so the value
        ' is exactly what the service sent.
        Dim results() As Object = Me.Invoke("EliminarArchivoCifLote", New Object() {ticket, proyectoID, rutaArchivoCif})
        ' A SOAP fault reaches the caller as an exception from Invoke, not as a False result.
        Return CType(results(0),Boolean)
    End Function
    
    '''<remarks/>
    Public Function BeginEliminarArchivoCifLote(ByVal ticket As IDTicket, ByVal proyectoID As Integer, ByVal rutaArchivoCif As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
        ' rutaArchivoCif travels third, after the ticket and the project number, in the blocking,
        ' Begin and Async forms alike.
        Return Me.BeginInvoke("EliminarArchivoCifLote", New Object() {ticket, proyectoID, rutaArchivoCif}, callback, asyncState)
    End Function
    
    '''<remarks/>
    Public Function EndEliminarArchivoCifLote(ByVal asyncResult As System.IAsyncResult) As Boolean
        Dim results() As Object = Me.EndInvoke(asyncResult)
        ' In Visual Basic, CType of Nothing to Boolean yields False. An empty result would
        ' therefore also come back as False rather than raising an error.
        Return CType(results(0),Boolean)
    End Function
    
    '''<remarks/>
    Public Overloads Sub EliminarArchivoCifLoteAsync(ByVal ticket As IDTicket, ByVal proyectoID As Integer, ByVal rutaArchivoCif As String)
        Me.EliminarArchivoCifLoteAsync(ticket, proyectoID, rutaArchivoCif, Nothing)
    End Sub
    
    '''<remarks/>
    Public Overloads Sub EliminarArchivoCifLoteAsync(ByVal ticket As IDTicket, ByVal proyectoID As Integer, ByVal rutaArchivoCif As String, ByVal userState As Object)
        ' The delegate for EliminarArchivoCifLote is created on first async use and kept for the
        ' life of the proxy.
        If (Me.EliminarArchivoCifLoteOperationCompleted Is Nothing) Then
            Me.EliminarArchivoCifLoteOperationCompleted = AddressOf Me.OnEliminarArchivoCifLoteOperationCompleted
        End If
        ' A failure shows up in the completed event's Error rather than as a False result, the
        ' same split as in the blocking call.
        Me.InvokeAsync("EliminarArchivoCifLote", New Object() {ticket, proyectoID, rutaArchivoCif}, Me.EliminarArchivoCifLoteOperationCompleted, userState)
    End Sub
    
    Private Sub OnEliminarArchivoCifLoteOperationCompleted(ByVal arg As Object)
        If (Not (Me.EliminarArchivoCifLoteCompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            ' Results(0) inside the typed args holds the Boolean. A failed call arrives with Error
            ' set instead.
            RaiseEvent EliminarArchivoCifLoteCompleted(Me, New EliminarArchivoCifLoteCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    '''<remarks/>
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/Get_ConChequesCentralizadora", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
    Public Function Get_ConChequesCentralizadora(ByVal ticket As IDTicket, ByVal proyectoID As Integer, ByVal strUserID As String, ByVal strSucursal As String, ByVal strMoneda As String, ByVal strCuenta As String, ByVal strFechaInicio As String, ByVal strFechaFin As String, ByVal strNumCheque As String, ByVal tipoLoteID As String, ByVal strFiltroCliente As String, ByVal strOrden As String, ByVal strPosicion As Integer, ByVal strPaginacion As Integer) As System.Data.DataSet
        ' Invoke matches these values to the method's parameters by position, so all 14
        ' entries must stay in signature order. Swapping two String arguments would still
        ' serialize, but each value would go out under the other's element.
        Dim results() As Object = Me.Invoke("Get_ConChequesCentralizadora", New Object() {ticket, proyectoID, strUserID, strSucursal, strMoneda, strCuenta, strFechaInicio, strFechaFin, strNumCheque, tipoLoteID, strFiltroCliente, strOrden, strPosicion, strPaginacion})
        ' strPosicion and strPaginacion are Integers, so the paging values go out as numbers. The
        ' dates, account and check number travel as strings in whatever format the caller
        ' supplies.
        Return CType(results(0),System.Data.DataSet)
    End Function
    
    '''<remarks/>
    Public Function BeginGet_ConChequesCentralizadora(ByVal ticket As IDTicket, ByVal proyectoID As Integer, ByVal strUserID As String, ByVal strSucursal As String, ByVal strMoneda As String, ByVal strCuenta As String, ByVal strFechaInicio As String, ByVal strFechaFin As String, ByVal strNumCheque As String, ByVal tipoLoteID As String, ByVal strFiltroCliente As String, ByVal strOrden As String, ByVal strPosicion As Integer, ByVal strPaginacion As Integer, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
        ' Must repeat the 14-value order of the blocking call. Any change to this parameter list
        ' has to be made in all three array literals of this operation: the Invoke, BeginInvoke
        ' and InvokeAsync calls.
        Return Me.BeginInvoke("Get_ConChequesCentralizadora", New Object() {ticket, proyectoID, strUserID, strSucursal, strMoneda, strCuenta, strFechaInicio, strFechaFin, strNumCheque, tipoLoteID, strFiltroCliente, strOrden, strPosicion, strPaginacion}, callback, asyncState)
    End Function
    
    '''<remarks/>
    Public Function EndGet_ConChequesCentralizadora(ByVal asyncResult As System.IAsyncResult) As System.Data.DataSet
        Dim results() As Object = Me.EndInvoke(asyncResult)
        Return CType(results(0),System.Data.DataSet)
    End Function
    
    '''<remarks/>
    Public Overloads Sub Get_ConChequesCentralizadoraAsync(ByVal ticket As IDTicket, ByVal proyectoID As Integer, ByVal strUserID As String, ByVal strSucursal As String, ByVal strMoneda As String, ByVal strCuenta As String, ByVal strFechaInicio As String, ByVal strFechaFin As String, ByVal strNumCheque As String, ByVal tipoLoteID As String, ByVal strFiltroCliente As String, ByVal strOrden As String, ByVal strPosicion As Integer, ByVal strPaginacion As Integer)
        ' Forwards all 14 values unchanged and adds Nothing as userState.
        Me.Get_ConChequesCentralizadoraAsync(ticket, proyectoID, strUserID, strSucursal, strMoneda, strCuenta, strFechaInicio, strFechaFin, strNumCheque, tipoLoteID, strFiltroCliente, strOrden, strPosicion, strPaginacion, Nothing)
    End Sub
    
    '''<remarks/>
    Public Overloads Sub Get_ConChequesCentralizadoraAsync(ByVal ticket As IDTicket, ByVal proyectoID As Integer, ByVal strUserID As String, ByVal strSucursal As String, ByVal strMoneda As String, ByVal strCuenta As String, ByVal strFechaInicio As String, ByVal strFechaFin As String, ByVal strNumCheque As String, ByVal tipoLoteID As String, ByVal strFiltroCliente As String, ByVal strOrden As String, ByVal strPosicion As Integer, ByVal strPaginacion As Integer, ByVal userState As Object)
        If (Me.Get_ConChequesCentralizadoraOperationCompleted Is Nothing) Then
            Me.Get_ConChequesCentralizadoraOperationCompleted = AddressOf Me.OnGet_ConChequesCentralizadoraOperationCompleted
        End If
        ' The array order must match the parameter order here too. The DataSet returns later
        ' through Get_ConChequesCentralizadoraCompleted.
        Me.InvokeAsync("Get_ConChequesCentralizadora", New Object() {ticket, proyectoID, strUserID, strSucursal, strMoneda, strCuenta, strFechaInicio, strFechaFin, strNumCheque, tipoLoteID, strFiltroCliente, strOrden, strPosicion, strPaginacion}, Me.Get_ConChequesCentralizadoraOperationCompleted, userState)
    End Sub
    
    ''' <summary>
    ''' Handles the finished Get_ConChequesCentralizadora request and forwards its DataSet or its
    ''' error unchanged.
    ''' </summary>
    Private Sub OnGet_ConChequesCentralizadoraOperationCompleted(ByVal arg As Object)
        If (Not (Me.Get_ConChequesCentralizadoraCompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            RaiseEvent Get_ConChequesCentralizadoraCompleted(Me, New Get_ConChequesCentralizadoraCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    '''<remarks/>
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/ConsultaTotalesLotesUserIDXSucursalXFechaIngreso_MonID", RequestElementName:="ConsultaTotalesLotesUserIDXSucursalXFechaIngreso_MonID", RequestNamespace:="http://tempuri.org/", ResponseElementName:="ConsultaTotalesLotesUserIDXSucursalXFechaIngreso_MonIDResponse", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
    Public Overloads Function ConsultaTotalesLotesUserIDXSucursal(ByVal ticket As IDTicket, ByVal proyectoID As Integer, ByVal tipoLote As Integer, ByVal transitoATercero As Boolean, ByVal userID As String, ByVal fecha As String, ByVal FechaIngreso As Boolean, ByVal monedaID As Short) As <System.Xml.Serialization.XmlElementAttribute("ConsultaTotalesLotesUserIDXSucursalXFechaIngreso_MonIDResult")> System.Data.DataSet
        ' This overload has no MessageName, so the method name itself is its lookup key. On
        ' the wire, the request element is the one named in the attribute, and the reply is
        ' read from the Result element named on the return type.
        Dim results() As Object = Me.Invoke("ConsultaTotalesLotesUserIDXSucursal", New Object() {ticket, proyectoID, tipoLote, transitoATercero, userID, fecha, FechaIngreso, monedaID})
        ' results(0) is read from the Result element named on the return type, not from a default
        ' name built from the method name.
        Return CType(results(0),System.Data.DataSet)
    End Function
    
    '''<remarks/>
    Public Function BeginConsultaTotalesLotesUserIDXSucursal(ByVal ticket As IDTicket, ByVal proyectoID As Integer, ByVal tipoLote As Integer, ByVal transitoATercero As Boolean, ByVal userID As String, ByVal fecha As String, ByVal FechaIngreso As Boolean, ByVal monedaID As Short, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
        ' The unsuffixed name ties this Begin/End pair to the overload that sends monedaID, as its
        ' eight-value array shows.
        Return Me.BeginInvoke("ConsultaTotalesLotesUserIDXSucursal", New Object() {ticket, proyectoID, tipoLote, transitoATercero, userID, fecha, FechaIngreso, monedaID}, callback, asyncState)
    End Function
    
    '''<remarks/>
    Public Function EndConsultaTotalesLotesUserIDXSucursal(ByVal asyncResult As System.IAsyncResult) As System.Data.DataSet
        ' Only a result from BeginConsultaTotalesLotesUserIDXSucursal belongs here. One from the
        ' suffixed Begin must go to EndConsultaTotalesLotesUserIDXSucursal1.
        Dim results() As Object = Me.EndInvoke(asyncResult)
        Return CType(results(0),System.Data.DataSet)
    End Function
    
    '''<remarks/>
    Public Overloads Sub ConsultaTotalesLotesUserIDXSucursalAsync(ByVal ticket As IDTicket, ByVal proyectoID As Integer, ByVal tipoLote As Integer, ByVal transitoATercero As Boolean, ByVal userID As String, ByVal fecha As String, ByVal FechaIngreso As Boolean, ByVal monedaID As Short)
        ' monedaID is a Short, so it must fit in the range -32768 to 32767. An Integer such as
        ' 40000 passed from code that uses implicit conversion throws an OverflowException before
        ' this call runs.
        Me.ConsultaTotalesLotesUserIDXSucursalAsync(ticket, proyectoID, tipoLote, transitoATercero, userID, fecha, FechaIngreso, monedaID, Nothing)
    End Sub
    
    '''<remarks/>
    Public Overloads Sub ConsultaTotalesLotesUserIDXSucursalAsync(ByVal ticket As IDTicket, ByVal proyectoID As Integer, ByVal tipoLote As Integer, ByVal transitoATercero As Boolean, ByVal userID As String, ByVal fecha As String, ByVal FechaIngreso As Boolean, ByVal monedaID As Short, ByVal userState As Object)
        ' This unsuffixed delegate field serves only the overload that includes monedaID.
        If (Me.ConsultaTotalesLotesUserIDXSucursalOperationCompleted Is Nothing) Then
            Me.ConsultaTotalesLotesUserIDXSucursalOperationCompleted = AddressOf Me.OnConsultaTotalesLotesUserIDXSucursalOperationCompleted
        End If
        ' The async pair without a suffix belongs to the overload that sends monedaID. The
        ' overload without it uses the names ending in "1", matching its MessageName.
        Me.InvokeAsync("ConsultaTotalesLotesUserIDXSucursal", New Object() {ticket, proyectoID, tipoLote, transitoATercero, userID, fecha, FechaIngreso, monedaID}, Me.ConsultaTotalesLotesUserIDXSucursalOperationCompleted, userState)
    End Sub
    
    Private Sub OnConsultaTotalesLotesUserIDXSucursalOperationCompleted(ByVal arg As Object)
        If (Not (Me.ConsultaTotalesLotesUserIDXSucursalCompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            RaiseEvent ConsultaTotalesLotesUserIDXSucursalCompleted(Me, New ConsultaTotalesLotesUserIDXSucursalCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    '''<remarks/>
    <System.Web.Services.WebMethodAttribute(MessageName:="ConsultaTotalesLotesUserIDXSucursal1")>  _
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/ConsultaTotalesLotesUserIDXSucursalXFechaIngreso", RequestElementName:="ConsultaTotalesLotesUserIDXSucursalXFechaIngreso", RequestNamespace:="http://tempuri.org/", ResponseElementName:="ConsultaTotalesLotesUserIDXSucursalXFechaIngresoResponse", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
    Public Overloads Function ConsultaTotalesLotesUserIDXSucursal(ByVal ticket As IDTicket, ByVal proyectoID As Integer, ByVal tipoLote As Integer, ByVal transitoATercero As Boolean, ByVal userID As String, ByVal fecha As String, ByVal FechaIngreso As Boolean) As <System.Xml.Serialization.XmlElementAttribute("ConsultaTotalesLotesUserIDXSucursalXFechaIngresoResult")> System.Data.DataSet
        ' The name passed to Invoke picks the web method by its MessageName, not by the .NET
        ' method name. Passing "ConsultaTotalesLotesUserIDXSucursal" here would send this
        ' request as the other overload, the one that also carries monedaID.
        Dim results() As Object = Me.Invoke("ConsultaTotalesLotesUserIDXSucursal1", New Object() {ticket, proyectoID, tipoLote, transitoATercero, userID, fecha, FechaIngreso})
        ' The array holds seven values, the same as the other overload's minus monedaID, in the
        ' same order.
        Return CType(results(0),System.Data.DataSet)
    End Function
    
    '''<remarks/>
    Public Function BeginConsultaTotalesLotesUserIDXSucursal1(ByVal ticket As IDTicket, ByVal proyectoID As Integer, ByVal tipoLote As Integer, ByVal transitoATercero As Boolean, ByVal userID As String, ByVal fecha As String, ByVal FechaIngreso As Boolean, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
        ' This Begin variant carries the "1" suffix because both overloads share the same .NET
        ' name. The string passed to BeginInvoke must stay equal to the MessageName.
        Return Me.BeginInvoke("ConsultaTotalesLotesUserIDXSucursal1", New Object() {ticket, proyectoID, tipoLote, transitoATercero, userID, fecha, FechaIngreso}, callback, asyncState)
    End Function
    
    '''<remarks/>
    Public Function EndConsultaTotalesLotesUserIDXSucursal1(ByVal asyncResult As System.IAsyncResult) As System.Data.DataSet
        ' EndInvoke reads the reply through the metadata of the suffixed message. The result is
        ' therefore taken from the XFechaIngresoResult element named on the seven-parameter
        ' overload.
        Dim results() As Object = Me.EndInvoke(asyncResult)
        Return CType(results(0),System.Data.DataSet)
    End Function
    
    '''<remarks/>
    Public Overloads Sub ConsultaTotalesLotesUserIDXSucursal1Async(ByVal ticket As IDTicket, ByVal proyectoID As Integer, ByVal tipoLote As Integer, ByVal transitoATercero As Boolean, ByVal userID As String, ByVal fecha As String, ByVal FechaIngreso As Boolean)
        ' Adds Nothing as userState to the suffixed Async overload. The unsuffixed Async name
        ' belongs to the overload that includes monedaID.
        Me.ConsultaTotalesLotesUserIDXSucursal1Async(ticket, proyectoID, tipoLote, transitoATercero, userID, fecha, FechaIngreso, Nothing)
    End Sub
    
    '''<remarks/>
    Public Overloads Sub ConsultaTotalesLotesUserIDXSucursal1Async(ByVal ticket As IDTicket, ByVal proyectoID As Integer, ByVal tipoLote As Integer, ByVal transitoATercero As Boolean, ByVal userID As String, ByVal fecha As String, ByVal FechaIngreso As Boolean, ByVal userState As Object)
        If (Me.ConsultaTotalesLotesUserIDXSucursal1OperationCompleted Is Nothing) Then
            Me.ConsultaTotalesLotesUserIDXSucursal1OperationCompleted = AddressOf Me.OnConsultaTotalesLotesUserIDXSucursal1OperationCompleted
        End If
        ' This shares the lazy delegate pattern of the other async calls but keeps its own
        ' completion delegate and event. Replies from the two overloads never reach each
        ' other's handlers.
        Me.InvokeAsync("ConsultaTotalesLotesUserIDXSucursal1", New Object() {ticket, proyectoID, tipoLote, transitoATercero, userID, fecha, FechaIngreso}, Me.ConsultaTotalesLotesUserIDXSucursal1OperationCompleted, userState)
    End Sub
    
    ''' <summary>
    ''' Handles only replies of the seven-value overload and raises the suffixed Completed event.
    ''' </summary>
    Private Sub OnConsultaTotalesLotesUserIDXSucursal1OperationCompleted(ByVal arg As Object)
        If (Not (Me.ConsultaTotalesLotesUserIDXSucursal1CompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            RaiseEvent ConsultaTotalesLotesUserIDXSucursal1Completed(Me, New ConsultaTotalesLotesUserIDXSucursal1CompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    '''<remarks/>
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/MarcaDevolucionesCheques", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
    Public Function MarcaDevolucionesCheques(ByVal ticket As IDTicket, ByVal proyectoID As Integer, ByVal strUserID As String, ByVal strIdsDocumentos As String) As System.Data.DataSet
        ' The user and document identifiers are sent as two plain strings. The service
        ' receives strIdsDocumentos as a single value, exactly as built by the caller.
        Dim results() As Object = Me.Invoke("MarcaDevolucionesCheques", New Object() {ticket, proyectoID, strUserID, strIdsDocumentos})
        Return CType(results(0),System.Data.DataSet)
    End Function
    
    '''<remarks/>
    Public Function BeginMarcaDevolucionesCheques(ByVal ticket As IDTicket, ByVal proyectoID As Integer, ByVal strUserID As String, ByVal strIdsDocumentos As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
        ' Same four values and order as MarcaDevolucionesCheques. asyncState is returned through
        ' the IAsyncResult for the callback.
        Return Me.BeginInvoke("MarcaDevolucionesCheques", New Object() {ticket, proyectoID, strUserID, strIdsDocumentos}, callback, asyncState)
    End Function
    
    '''<remarks/>
    Public Function EndMarcaDevolucionesCheques(ByVal asyncResult As System.IAsyncResult) As System.Data.DataSet
        Dim results() As Object = Me.EndInvoke(asyncResult)
        Return CType(results(0),System.Data.DataSet)
    End Function
    
    '''<remarks/>
    Public Overloads Sub MarcaDevolucionesChequesAsync(ByVal ticket As IDTicket, ByVal proyectoID As Integer, ByVal strUserID As String, ByVal strIdsDocumentos As String)
        Me.MarcaDevolucionesChequesAsync(ticket, proyectoID, strUserID, strIdsDocumentos, Nothing)
    End Sub
    
    '''<remarks/>
    Public Overloads Sub MarcaDevolucionesChequesAsync(ByVal ticket As IDTicket, ByVal proyectoID As Integer, ByVal strUserID As String, ByVal strIdsDocumentos As String, ByVal userState As Object)
        ' The first async MarcaDevolucionesCheques call on this proxy builds the delegate, and
        ' every later one reuses it.
        If (Me.MarcaDevolucionesChequesOperationCompleted Is Nothing) Then
            Me.MarcaDevolucionesChequesOperationCompleted = AddressOf Me.OnMarcaDevolucionesChequesOperationCompleted
        End If
        ' Each request gets its own argument array. The DataSet arrives later through
        ' MarcaDevolucionesChequesCompleted, if a handler is attached.
        Me.InvokeAsync("MarcaDevolucionesCheques", New Object() {ticket, proyectoID, strUserID, strIdsDocumentos}, Me.MarcaDevolucionesChequesOperationCompleted, userState)
    End Sub
    
    Private Sub OnMarcaDevolucionesChequesOperationCompleted(ByVal arg As Object)
        ' The event is checked at completion time, so a handler attached after the call starts but
        ' before the reply arrives still receives the reply.
        If (Not (Me.MarcaDevolucionesChequesCompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            ' Me is the sender. invokeArgs.UserState is the value that was given to
            ' MarcaDevolucionesChequesAsync, or Nothing if the shorter overload started the call.
            RaiseEvent MarcaDevolucionesChequesCompleted(Me, New MarcaDevolucionesChequesCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
End Class
