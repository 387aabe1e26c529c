' Wraps remote SOAP operations as methods on this proxy class, most of them in three calling
' styles. The synchronous form passes the operation name and an argument array to Invoke and casts
' the first result. The Begin/End pair splits that same call into a start that returns an
' IAsyncResult and a finish that returns the same cast value. The Async overloads store a
' completion delegate in a per-operation field on first use and start InvokeAsync; the matching
' private handler turns the framework's completion arguments into a typed event for subscribers.
' The operation name string ties every style to the attributed synchronous method, whose parameter
' list fixes the order of the argument array.
Option Strict Off
Option Explicit On

Imports System
Imports System.ComponentModel
Imports System.Web.Services
Imports System.Web.Services.Protocols
Imports System.Xml.Serialization


Partial Public Class WsCheques
    Inherits System.Web.Services.Protocols.SoapHttpClientProtocol
    
    ''' <summary>
    ''' Starts GeneraFolio without blocking. The nine values are packed in parameter order, and
    ''' userState is not sent; it comes back in the completion event arguments, so a caller running
    ''' several requests can tell which one finished. With Option Strict Off, callers can pass wider
    ''' numeric types, and Visual Basic narrows them implicitly at the call site.
    ''' </summary>
    Public Overloads Sub GeneraFolioAsync(ByVal ticket As IDTicket, ByVal proyectoID As Integer, ByVal fecha As Date, ByVal sucursal As Integer, ByVal tipoLoteID As Integer, ByVal tipoMonedaID As Integer, ByVal idCfgGolio As Integer, ByVal estadoLoteID As Integer, ByVal prefijoCheques As Integer, ByVal userState As Object)
        ' The completion delegate is created on the first async call and reused by later ones, so
        ' repeated calls do not build a new delegate each time.
        If (Me.GeneraFolioOperationCompleted Is Nothing) Then
            Me.GeneraFolioOperationCompleted = AddressOf Me.OnGeneraFolioOperationCompleted
        End If
        ' InvokeAsync returns at once. When the response or a fault arrives, the stored delegate
        ' runs. Values are serialized by position, so the array order must match the operation's
        ' parameter list.
        Me.InvokeAsync("GeneraFolio", New Object() {ticket, proyectoID, fecha, sucursal, tipoLoteID, tipoMonedaID, idCfgGolio, estadoLoteID, prefijoCheques}, Me.GeneraFolioOperationCompleted, userState)
    End Sub
    
    ''' <summary>
    ''' Receives the framework's completion object for GeneraFolio and republishes it as the typed
    ''' GeneraFolioCompleted event.
    ''' </summary>
    Private Sub OnGeneraFolioOperationCompleted(ByVal arg As Object)
        ' GeneraFolioCompletedEvent is the hidden backing field Visual Basic creates for the
        ' event. When no handler is attached it is Nothing, no event args are built, and the
        ' outcome of the call is dropped.
        If (Not (Me.GeneraFolioCompletedEvent) Is Nothing) Then
            ' InvokeAsync hands its completion callback an InvokeCompletedEventArgs, so for calls
            ' started above this cast matches the object received.
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            ' Errors and cancellation reach subscribers inside the event args instead of being
            ' thrown here, so a handler must check Error and Cancelled before using the results.
            RaiseEvent GeneraFolioCompleted(Me, New GeneraFolioCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    ''' <summary>
    ''' The document/literal wrapped binding sends one element named after the operation, with one
    ''' child per parameter named after that parameter. Renaming a parameter therefore changes the
    ''' XML on the wire, and the server may stop binding it. The first argument is the SOAPAction
    ''' value sent with the request.
    ''' </summary>
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/Get_CatParametros", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
    Public Function Get_CatParametros(ByVal ticket As IDTicket, ByVal proyectoID As Integer) As System.Data.DataSet
        ' Invoke blocks until the response arrives and throws a SoapException if the server
        ' returns a fault. The array it returns holds the return value at index 0, followed by any
        ' ByRef parameters, and this signature has none.
        Dim results() As Object = Me.Invoke("Get_CatParametros", New Object() {ticket, proyectoID})
        ' If the response element is empty, results(0) is Nothing and so is the returned DataSet,
        ' so callers should test for Nothing before reading its tables.
        Return CType(results(0),System.Data.DataSet)
    End Function
    
    ''' <summary>
    ''' BeginInvoke looks up the serialization metadata of Get_CatParametros through this name
    ''' string, so the string must match that method's name exactly. The callback runs when the
    ''' response is ready, and asyncState is exposed on the returned IAsyncResult.
    ''' </summary>
    Public Function BeginGet_CatParametros(ByVal ticket As IDTicket, ByVal proyectoID As Integer, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
        Return Me.BeginInvoke("Get_CatParametros", New Object() {ticket, proyectoID}, callback, asyncState)
    End Function
    
    Public Function EndGet_CatParametros(ByVal asyncResult As System.IAsyncResult) As System.Data.DataSet
        ' EndInvoke waits if the call has not finished and rethrows any error from the request, so
        ' faults surface here rather than at Begin. It must receive the IAsyncResult from the
        ' matching Begin call.
        Dim results() As Object = Me.EndInvoke(asyncResult)
        Return CType(results(0),System.Data.DataSet)
    End Function
    
    ''' <summary>
    ''' Forwards with Nothing as userState, which gives subscribers no token to tell overlapping
    ''' requests apart.
    ''' </summary>
    Public Overloads Sub Get_CatParametrosAsync(ByVal ticket As IDTicket, ByVal proyectoID As Integer)
        Me.Get_CatParametrosAsync(ticket, proyectoID, Nothing)
    End Sub
    
    ''' <summary>
    ''' Same lazy delegate setup and InvokeAsync start as GeneraFolioAsync, with the two values sent
    ''' in the order ticket, proyectoID.
    ''' </summary>
    Public Overloads Sub Get_CatParametrosAsync(ByVal ticket As IDTicket, ByVal proyectoID As Integer, ByVal userState As Object)
        If (Me.Get_CatParametrosOperationCompleted Is Nothing) Then
            Me.Get_CatParametrosOperationCompleted = AddressOf Me.OnGet_CatParametrosOperationCompleted
        End If
        Me.InvokeAsync("Get_CatParametros", New Object() {ticket, proyectoID}, Me.Get_CatParametrosOperationCompleted, userState)
    End Sub
    
    ''' <summary>
    ''' Republishes the completion of Get_CatParametros as the Get_CatParametrosCompleted event, and
    ''' only when a handler is attached.
    ''' </summary>
    Private Sub OnGet_CatParametrosOperationCompleted(ByVal arg As Object)
        If (Not (Me.Get_CatParametrosCompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            ' Results is forwarded as the whole array, so the DataSet sits at element 0, just as
            ' in the synchronous path.
            RaiseEvent Get_CatParametrosCompleted(Me, New Get_CatParametrosCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    ''' <summary>
    ''' Same wrapped literal binding. Here the response carries a single Integer.
    ''' </summary>
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/GetArchivosGenerados", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
    Public Function GetArchivosGenerados(ByVal ticket As IDTicket, ByVal proyectoID As Integer, ByVal SucursalID As Integer, ByVal MonedaID As Integer, ByVal FechaProceso As String) As Integer
        ' The five values go in signature order. FechaProceso travels as plain text, so its format
        ' is whatever the caller supplies, and nothing on this side checks it.
        Dim results() As Object = Me.Invoke("GetArchivosGenerados", New Object() {ticket, proyectoID, SucursalID, MonedaID, FechaProceso})
        ' In Visual Basic, CType of Nothing to Integer gives 0. An empty return element therefore
        ' reads as 0, which cannot be told apart from a real result of 0.
        Return CType(results(0),Integer)
    End Function
    
    Public Function BeginGetArchivosGenerados(ByVal ticket As IDTicket, ByVal proyectoID As Integer, ByVal SucursalID As Integer, ByVal MonedaID As Integer, ByVal FechaProceso As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
        ' Starts the same request without blocking. The name string must match
        ' GetArchivosGenerados for BeginInvoke to find its metadata.
        Return Me.BeginInvoke("GetArchivosGenerados", New Object() {ticket, proyectoID, SucursalID, MonedaID, FechaProceso}, callback, asyncState)
    End Function
    
    Public Function EndGetArchivosGenerados(ByVal asyncResult As System.IAsyncResult) As Integer
        Dim results() As Object = Me.EndInvoke(asyncResult)
        ' Rethrows any request error, and applies the same Nothing-to-0 conversion as the
        ' synchronous form.
        Return CType(results(0),Integer)
    End Function
    
    Public Overloads Sub GetArchivosGeneradosAsync(ByVal ticket As IDTicket, ByVal proyectoID As Integer, ByVal SucursalID As Integer, ByVal MonedaID As Integer, ByVal FechaProceso As String)
        ' Forwards with Nothing as userState.
        Me.GetArchivosGeneradosAsync(ticket, proyectoID, SucursalID, MonedaID, FechaProceso, Nothing)
    End Sub
    
    Public Overloads Sub GetArchivosGeneradosAsync(ByVal ticket As IDTicket, ByVal proyectoID As Integer, ByVal SucursalID As Integer, ByVal MonedaID As Integer, ByVal FechaProceso As String, ByVal userState As Object)
        ' Creates the completion delegate once and keeps it for later GetArchivosGenerados calls.
        If (Me.GetArchivosGeneradosOperationCompleted Is Nothing) Then
            Me.GetArchivosGeneradosOperationCompleted = AddressOf Me.OnGetArchivosGeneradosOperationCompleted
        End If
        ' The argument array must list the same five values, in the same order, as the synchronous
        ' call.
        Me.InvokeAsync("GetArchivosGenerados", New Object() {ticket, proyectoID, SucursalID, MonedaID, FechaProceso}, Me.GetArchivosGeneradosOperationCompleted, userState)
    End Sub
    
    ''' <summary>
    ''' Raises GetArchivosGeneradosCompleted only when a subscriber exists. Otherwise the result is
    ''' discarded.
    ''' </summary>
    Private Sub OnGetArchivosGeneradosOperationCompleted(ByVal arg As Object)
        If (Not (Me.GetArchivosGeneradosCompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            ' A server fault reaches the handler through Error rather than as a thrown exception.
            RaiseEvent GetArchivosGeneradosCompleted(Me, New GetArchivosGeneradosCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    ''' <summary>
    ''' Same binding. The response is a DataSet.
    ''' </summary>
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/GetLotesDigitalizados", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
    Public Function GetLotesDigitalizados(ByVal ticket As IDTicket, ByVal proyectoID As Integer, ByVal sucursal As Integer, ByVal cajeroID As Integer, ByVal fecha As Date) As System.Data.DataSet
        ' fecha is a Date and is serialized as an XML dateTime, so its time of day is sent too. A
        ' value built from a date alone carries midnight.
        Dim results() As Object = Me.Invoke("GetLotesDigitalizados", New Object() {ticket, proyectoID, sucursal, cajeroID, fecha})
        ' An empty response yields Nothing rather than an empty DataSet.
        Return CType(results(0),System.Data.DataSet)
    End Function
    
    Public Function BeginGetLotesDigitalizados(ByVal ticket As IDTicket, ByVal proyectoID As Integer, ByVal sucursal As Integer, ByVal cajeroID As Integer, ByVal fecha As Date, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
        ' The parameter order must match GetLotesDigitalizados, because BeginInvoke reuses that
        ' method's metadata by name.
        Return Me.BeginInvoke("GetLotesDigitalizados", New Object() {ticket, proyectoID, sucursal, cajeroID, fecha}, callback, asyncState)
    End Function
    
    Public Function EndGetLotesDigitalizados(ByVal asyncResult As System.IAsyncResult) As System.Data.DataSet
        Dim results() As Object = Me.EndInvoke(asyncResult)
        ' Throws here if the request failed; otherwise returns element 0 cast to DataSet.
        Return CType(results(0),System.Data.DataSet)
    End Function
    
    Public Overloads Sub GetLotesDigitalizadosAsync(ByVal ticket As IDTicket, ByVal proyectoID As Integer, ByVal sucursal As Integer, ByVal cajeroID As Integer, ByVal fecha As Date)
        ' Forwards with Nothing as userState.
        Me.GetLotesDigitalizadosAsync(ticket, proyectoID, sucursal, cajeroID, fecha, Nothing)
    End Sub
    
    Public Overloads Sub GetLotesDigitalizadosAsync(ByVal ticket As IDTicket, ByVal proyectoID As Integer, ByVal sucursal As Integer, ByVal cajeroID As Integer, ByVal fecha As Date, ByVal userState As Object)
        ' Creates the completion delegate on the first call and reuses it after that.
        If (Me.GetLotesDigitalizadosOperationCompleted Is Nothing) Then
            Me.GetLotesDigitalizadosOperationCompleted = AddressOf Me.OnGetLotesDigitalizadosOperationCompleted
        End If
        ' Values are sent positionally: ticket, proyectoID, sucursal, cajeroID, fecha.
        Me.InvokeAsync("GetLotesDigitalizados", New Object() {ticket, proyectoID, sucursal, cajeroID, fecha}, Me.GetLotesDigitalizadosOperationCompleted, userState)
    End Sub
    
    Private Sub OnGetLotesDigitalizadosOperationCompleted(ByVal arg As Object)
        ' Raises the event only if a handler is attached.
        If (Not (Me.GetLotesDigitalizadosCompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            ' Forwards results, error, cancellation flag and userState unchanged.
            RaiseEvent GetLotesDigitalizadosCompleted(Me, New GetLotesDigitalizadosCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    ''' <summary>
    ''' Same binding. The response is a single string.
    ''' </summary>
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/GetRutaTransmisionXTipoLoteID", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
    Public Function GetRutaTransmisionXTipoLoteID(ByVal ticket As IDTicket, ByVal proyectoID As Integer, ByVal tipoloteID As Short) As String
        ' tipoloteID is a Short and is serialized as such. Because Option Strict is Off, a caller
        ' passing an Integer is narrowed implicitly; with default overflow checking, a value such
        ' as 40000 raises OverflowException before any request is sent.
        Dim results() As Object = Me.Invoke("GetRutaTransmisionXTipoLoteID", New Object() {ticket, proyectoID, tipoloteID})
        ' CType of Nothing to String stays Nothing, so an absent value comes back as Nothing
        ' rather than an empty string.
        Return CType(results(0),String)
    End Function
    
    Public Function BeginGetRutaTransmisionXTipoLoteID(ByVal ticket As IDTicket, ByVal proyectoID As Integer, ByVal tipoloteID As Short, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
        ' The name string must match GetRutaTransmisionXTipoLoteID for BeginInvoke to reuse its
        ' serialization metadata.
        Return Me.BeginInvoke("GetRutaTransmisionXTipoLoteID", New Object() {ticket, proyectoID, tipoloteID}, callback, asyncState)
    End Function
    
    Public Function EndGetRutaTransmisionXTipoLoteID(ByVal asyncResult As System.IAsyncResult) As String
        Dim results() As Object = Me.EndInvoke(asyncResult)
        ' Rethrows request errors; an absent value is still Nothing.
        Return CType(results(0),String)
    End Function
    
    Public Overloads Sub GetRutaTransmisionXTipoLoteIDAsync(ByVal ticket As IDTicket, ByVal proyectoID As Integer, ByVal tipoloteID As Short)
        ' Forwards with Nothing as userState.
        Me.GetRutaTransmisionXTipoLoteIDAsync(ticket, proyectoID, tipoloteID, Nothing)
    End Sub
    
    Public Overloads Sub GetRutaTransmisionXTipoLoteIDAsync(ByVal ticket As IDTicket, ByVal proyectoID As Integer, ByVal tipoloteID As Short, ByVal userState As Object)
        ' The delegate field is filled once and shared by all later calls of this operation.
        If (Me.GetRutaTransmisionXTipoLoteIDOperationCompleted Is Nothing) Then
            Me.GetRutaTransmisionXTipoLoteIDOperationCompleted = AddressOf Me.OnGetRutaTransmisionXTipoLoteIDOperationCompleted
        End If
        ' Values are sent in the order ticket, proyectoID, tipoloteID.
        Me.InvokeAsync("GetRutaTransmisionXTipoLoteID", New Object() {ticket, proyectoID, tipoloteID}, Me.GetRutaTransmisionXTipoLoteIDOperationCompleted, userState)
    End Sub
    
    Private Sub OnGetRutaTransmisionXTipoLoteIDOperationCompleted(ByVal arg As Object)
        ' Skips building event args when there are no subscribers.
        If (Not (Me.GetRutaTransmisionXTipoLoteIDCompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            ' The handler receives the raw results array and must check Error and Cancelled before
            ' using it.
            RaiseEvent GetRutaTransmisionXTipoLoteIDCompleted(Me, New GetRutaTransmisionXTipoLoteIDCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    ''' <summary>
    ''' Same binding. The response is a Boolean.
    ''' </summary>
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/GuardaLogConnectDirect", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
    Public Function GuardaLogConnectDirect(ByVal ticket As IDTicket, ByVal proyectoID As Integer, ByVal nombreArchivo As String, ByVal estadoTransmision As String, ByVal bancoDestino As String, ByVal fechaInicio As Date, ByVal fechaFin As Date, ByVal TipoLoteID As Integer) As Boolean
        ' The eight values are sent in signature order. fechaInicio and fechaFin are passed as
        ' given, with no check here that the start comes before the end.
        Dim results() As Object = Me.Invoke("GuardaLogConnectDirect", New Object() {ticket, proyectoID, nombreArchivo, estadoTransmision, bancoDestino, fechaInicio, fechaFin, TipoLoteID})
        ' CType of Nothing to Boolean gives False, so a missing return value reads the same as a
        ' server reply of False.
        Return CType(results(0),Boolean)
    End Function
    
    Public Function BeginGuardaLogConnectDirect(ByVal ticket As IDTicket, ByVal proyectoID As Integer, ByVal nombreArchivo As String, ByVal estadoTransmision As String, ByVal bancoDestino As String, ByVal fechaInicio As Date, ByVal fechaFin As Date, ByVal TipoLoteID As Integer, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
        ' Starts the same request without blocking. The argument array must mirror the synchronous
        ' call.
        Return Me.BeginInvoke("GuardaLogConnectDirect", New Object() {ticket, proyectoID, nombreArchivo, estadoTransmision, bancoDestino, fechaInicio, fechaFin, TipoLoteID}, callback, asyncState)
    End Function
    
    Public Function EndGuardaLogConnectDirect(ByVal asyncResult As System.IAsyncResult) As Boolean
        Dim results() As Object = Me.EndInvoke(asyncResult)
        ' Rethrows errors from the request; otherwise converts element 0 to Boolean.
        Return CType(results(0),Boolean)
    End Function
    
    Public Overloads Sub GuardaLogConnectDirectAsync(ByVal ticket As IDTicket, ByVal proyectoID As Integer, ByVal nombreArchivo As String, ByVal estadoTransmision As String, ByVal bancoDestino As String, ByVal fechaInicio As Date, ByVal fechaFin As Date, ByVal TipoLoteID As Integer)
        ' Forwards with Nothing as userState.
        Me.GuardaLogConnectDirectAsync(ticket, proyectoID, nombreArchivo, estadoTransmision, bancoDestino, fechaInicio, fechaFin, TipoLoteID, Nothing)
    End Sub
    
    Public Overloads Sub GuardaLogConnectDirectAsync(ByVal ticket As IDTicket, ByVal proyectoID As Integer, ByVal nombreArchivo As String, ByVal estadoTransmision As String, ByVal bancoDestino As String, ByVal fechaInicio As Date, ByVal fechaFin As Date, ByVal TipoLoteID As Integer, ByVal userState As Object)
        ' Creates the completion delegate once, on the first async call.
        If (Me.GuardaLogConnectDirectOperationCompleted Is Nothing) Then
            Me.GuardaLogConnectDirectOperationCompleted = AddressOf Me.OnGuardaLogConnectDirectOperationCompleted
        End If
        ' Positional order: ticket, proyectoID, nombreArchivo, estadoTransmision, bancoDestino,
        ' fechaInicio, fechaFin, TipoLoteID.
        Me.InvokeAsync("GuardaLogConnectDirect", New Object() {ticket, proyectoID, nombreArchivo, estadoTransmision, bancoDestino, fechaInicio, fechaFin, TipoLoteID}, Me.GuardaLogConnectDirectOperationCompleted, userState)
    End Sub
    
    Private Sub OnGuardaLogConnectDirectOperationCompleted(ByVal arg As Object)
        ' Raises the event only when a handler exists.
        If (Not (Me.GuardaLogConnectDirectCompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            ' Passes the error through, so a failed call still raises the event.
            RaiseEvent GuardaLogConnectDirectCompleted(Me, New GuardaLogConnectDirectCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    ''' <summary>
    ''' Same binding. The response is a DataSet.
    ''' </summary>
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/BuscaLogConnectDirectXFecha", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
    Public Function BuscaLogConnectDirectXFecha(ByVal ticket As IDTicket, ByVal proyectoID As Integer, ByVal Fecha As Date, ByVal TipoLoteID As Integer) As System.Data.DataSet
        ' Fecha is sent as an XML dateTime, including its time part.
        Dim results() As Object = Me.Invoke("BuscaLogConnectDirectXFecha", New Object() {ticket, proyectoID, Fecha, TipoLoteID})
        ' Yields Nothing when the response carries no data set.
        Return CType(results(0),System.Data.DataSet)
    End Function
    
    Public Function BeginBuscaLogConnectDirectXFecha(ByVal ticket As IDTicket, ByVal proyectoID As Integer, ByVal Fecha As Date, ByVal TipoLoteID As Integer, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
        ' The name string must match BuscaLogConnectDirectXFecha so the same metadata is used.
        Return Me.BeginInvoke("BuscaLogConnectDirectXFecha", New Object() {ticket, proyectoID, Fecha, TipoLoteID}, callback, asyncState)
    End Function
    
    Public Function EndBuscaLogConnectDirectXFecha(ByVal asyncResult As System.IAsyncResult) As System.Data.DataSet
        Dim results() As Object = Me.EndInvoke(asyncResult)
        ' Surfaces request errors here.
        Return CType(results(0),System.Data.DataSet)
    End Function
    
    Public Overloads Sub BuscaLogConnectDirectXFechaAsync(ByVal ticket As IDTicket, ByVal proyectoID As Integer, ByVal Fecha As Date, ByVal TipoLoteID As Integer)
        ' Forwards with Nothing as userState.
        Me.BuscaLogConnectDirectXFechaAsync(ticket, proyectoID, Fecha, TipoLoteID, Nothing)
    End Sub
    
    Public Overloads Sub BuscaLogConnectDirectXFechaAsync(ByVal ticket As IDTicket, ByVal proyectoID As Integer, ByVal Fecha As Date, ByVal TipoLoteID As Integer, ByVal userState As Object)
        ' Creates the completion delegate once and reuses it.
        If (Me.BuscaLogConnectDirectXFechaOperationCompleted Is Nothing) Then
            Me.BuscaLogConnectDirectXFechaOperationCompleted = AddressOf Me.OnBuscaLogConnectDirectXFechaOperationCompleted
        End If
        ' Values are sent as ticket, proyectoID, Fecha, TipoLoteID.
        Me.InvokeAsync("BuscaLogConnectDirectXFecha", New Object() {ticket, proyectoID, Fecha, TipoLoteID}, Me.BuscaLogConnectDirectXFechaOperationCompleted, userState)
    End Sub
    
    Private Sub OnBuscaLogConnectDirectXFechaOperationCompleted(ByVal arg As Object)
        ' Event args are built only for attached handlers.
        If (Not (Me.BuscaLogConnectDirectXFechaCompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            ' Error and Cancelled travel with the results, so the handler decides what to do with
            ' them.
            RaiseEvent BuscaLogConnectDirectXFechaCompleted(Me, New BuscaLogConnectDirectXFechaCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    ''' <summary>
    ''' Same binding. Here Id is a String, unlike the Integer Id of the operations below, and it is
    ''' serialized as text accordingly.
    ''' </summary>
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/BuscaLogConnectDirectXId", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
    Public Function BuscaLogConnectDirectXId(ByVal ticket As IDTicket, ByVal proyectoID As Integer, ByVal Id As String) As System.Data.DataSet
        ' Sends three values and receives a DataSet.
        Dim results() As Object = Me.Invoke("BuscaLogConnectDirectXId", New Object() {ticket, proyectoID, Id})
        ' An empty response gives Nothing.
        Return CType(results(0),System.Data.DataSet)
    End Function
    
    Public Function BeginBuscaLogConnectDirectXId(ByVal ticket As IDTicket, ByVal proyectoID As Integer, ByVal Id As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
        ' The name string must match BuscaLogConnectDirectXId.
        Return Me.BeginInvoke("BuscaLogConnectDirectXId", New Object() {ticket, proyectoID, Id}, callback, asyncState)
    End Function
    
    Public Function EndBuscaLogConnectDirectXId(ByVal asyncResult As System.IAsyncResult) As System.Data.DataSet
        Dim results() As Object = Me.EndInvoke(asyncResult)
        ' Rethrows any request error.
        Return CType(results(0),System.Data.DataSet)
    End Function
    
    Public Overloads Sub BuscaLogConnectDirectXIdAsync(ByVal ticket As IDTicket, ByVal proyectoID As Integer, ByVal Id As String)
        ' Forwards with Nothing as userState.
        Me.BuscaLogConnectDirectXIdAsync(ticket, proyectoID, Id, Nothing)
    End Sub
    
    Public Overloads Sub BuscaLogConnectDirectXIdAsync(ByVal ticket As IDTicket, ByVal proyectoID As Integer, ByVal Id As String, ByVal userState As Object)
        ' Creates the delegate once and reuses it.
        If (Me.BuscaLogConnectDirectXIdOperationCompleted Is Nothing) Then
            Me.BuscaLogConnectDirectXIdOperationCompleted = AddressOf Me.OnBuscaLogConnectDirectXIdOperationCompleted
        End If
        ' Values are sent as ticket, proyectoID, Id.
        Me.InvokeAsync("BuscaLogConnectDirectXId", New Object() {ticket, proyectoID, Id}, Me.BuscaLogConnectDirectXIdOperationCompleted, userState)
    End Sub
    
    Private Sub OnBuscaLogConnectDirectXIdOperationCompleted(ByVal arg As Object)
        ' Raises the event only for subscribers.
        If (Not (Me.BuscaLogConnectDirectXIdCompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            ' Forwards the completion data unchanged.
            RaiseEvent BuscaLogConnectDirectXIdCompleted(Me, New BuscaLogConnectDirectXIdCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    ''' <summary>
    ''' Same binding. Id is an Integer, and a DataSet comes back.
    ''' </summary>
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/BuscaTotalNumCashLetter", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
    Public Function BuscaTotalNumCashLetter(ByVal ticket As IDTicket, ByVal proyectoID As Integer, ByVal Id As Integer) As System.Data.DataSet
        ' Blocks until the reply arrives, then casts element 0 as the other DataSet operations do.
        Dim results() As Object = Me.Invoke("BuscaTotalNumCashLetter", New Object() {ticket, proyectoID, Id})
        Return CType(results(0),System.Data.DataSet)
    End Function
    
    Public Function BeginBuscaTotalNumCashLetter(ByVal ticket As IDTicket, ByVal proyectoID As Integer, ByVal Id As Integer, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
        ' The name string must match BuscaTotalNumCashLetter for BeginInvoke to find its metadata.
        Return Me.BeginInvoke("BuscaTotalNumCashLetter", New Object() {ticket, proyectoID, Id}, callback, asyncState)
    End Function
    
    Public Function EndBuscaTotalNumCashLetter(ByVal asyncResult As System.IAsyncResult) As System.Data.DataSet
        Dim results() As Object = Me.EndInvoke(asyncResult)
        ' Throws on failure; otherwise returns the DataSet, or Nothing when the response is empty.
        Return CType(results(0),System.Data.DataSet)
    End Function
    
    Public Overloads Sub BuscaTotalNumCashLetterAsync(ByVal ticket As IDTicket, ByVal proyectoID As Integer, ByVal Id As Integer)
        ' Forwards with Nothing as userState.
        Me.BuscaTotalNumCashLetterAsync(ticket, proyectoID, Id, Nothing)
    End Sub
    
    Public Overloads Sub BuscaTotalNumCashLetterAsync(ByVal ticket As IDTicket, ByVal proyectoID As Integer, ByVal Id As Integer, ByVal userState As Object)
        ' Creates the completion delegate on the first use.
        If (Me.BuscaTotalNumCashLetterOperationCompleted Is Nothing) Then
            Me.BuscaTotalNumCashLetterOperationCompleted = AddressOf Me.OnBuscaTotalNumCashLetterOperationCompleted
        End If
        ' Values are sent positionally: ticket, proyectoID, Id.
        Me.InvokeAsync("BuscaTotalNumCashLetter", New Object() {ticket, proyectoID, Id}, Me.BuscaTotalNumCashLetterOperationCompleted, userState)
    End Sub
    
    Private Sub OnBuscaTotalNumCashLetterOperationCompleted(ByVal arg As Object)
        ' Does nothing when no handler is attached.
        If (Not (Me.BuscaTotalNumCashLetterCompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            ' Wraps results, error, cancellation and userState into the typed event args.
            RaiseEvent BuscaTotalNumCashLetterCompleted(Me, New BuscaTotalNumCashLetterCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    ''' <summary>
    ''' Same binding and the same three-value shape as BuscaTotalNumCashLetter, under a different
    ''' operation name.
    ''' </summary>
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/BuscaTotalBundleId", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
    Public Function BuscaTotalBundleId(ByVal ticket As IDTicket, ByVal proyectoID As Integer, ByVal Id As Integer) As System.Data.DataSet
        ' The operation name in this string, not the method's own name, decides which server
        ' operation runs.
        Dim results() As Object = Me.Invoke("BuscaTotalBundleId", New Object() {ticket, proyectoID, Id})
        Return CType(results(0),System.Data.DataSet)
    End Function
    
    Public Function BeginBuscaTotalBundleId(ByVal ticket As IDTicket, ByVal proyectoID As Integer, ByVal Id As Integer, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
        ' Must use the same name string as the synchronous method.
        Return Me.BeginInvoke("BuscaTotalBundleId", New Object() {ticket, proyectoID, Id}, callback, asyncState)
    End Function
    
    Public Function EndBuscaTotalBundleId(ByVal asyncResult As System.IAsyncResult) As System.Data.DataSet
        Dim results() As Object = Me.EndInvoke(asyncResult)
        ' Rethrows request errors; the DataSet may be Nothing.
        Return CType(results(0),System.Data.DataSet)
    End Function
    
    Public Overloads Sub BuscaTotalBundleIdAsync(ByVal ticket As IDTicket, ByVal proyectoID As Integer, ByVal Id As Integer)
        ' Forwards with Nothing as userState.
        Me.BuscaTotalBundleIdAsync(ticket, proyectoID, Id, Nothing)
    End Sub
    
    Public Overloads Sub BuscaTotalBundleIdAsync(ByVal ticket As IDTicket, ByVal proyectoID As Integer, ByVal Id As Integer, ByVal userState As Object)
        ' Creates the delegate once and keeps it in this operation's own field.
        If (Me.BuscaTotalBundleIdOperationCompleted Is Nothing) Then
            Me.BuscaTotalBundleIdOperationCompleted = AddressOf Me.OnBuscaTotalBundleIdOperationCompleted
        End If
        ' Values are sent as ticket, proyectoID, Id.
        Me.InvokeAsync("BuscaTotalBundleId", New Object() {ticket, proyectoID, Id}, Me.BuscaTotalBundleIdOperationCompleted, userState)
    End Sub
    
    Private Sub OnBuscaTotalBundleIdOperationCompleted(ByVal arg As Object)
        ' Skips raising the event when nothing is subscribed.
        If (Not (Me.BuscaTotalBundleIdCompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            ' Passes the completion data through unchanged.
            RaiseEvent BuscaTotalBundleIdCompleted(Me, New BuscaTotalBundleIdCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    ''' <summary>
    ''' Same binding and argument shape again. The response is a DataSet.
    ''' </summary>
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/BuscaTotalCashId", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
    Public Function BuscaTotalCashId(ByVal ticket As IDTicket, ByVal proyectoID As Integer, ByVal Id As Integer) As System.Data.DataSet
        ' Sends ticket, proyectoID and Id and blocks until the reply arrives.
        Dim results() As Object = Me.Invoke("BuscaTotalCashId", New Object() {ticket, proyectoID, Id})
        Return CType(results(0),System.Data.DataSet)
    End Function
    
    Public Function BeginBuscaTotalCashId(ByVal ticket As IDTicket, ByVal proyectoID As Integer, ByVal Id As Integer, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
        ' The name string must match BuscaTotalCashId exactly.
        Return Me.BeginInvoke("BuscaTotalCashId", New Object() {ticket, proyectoID, Id}, callback, asyncState)
    End Function
    
    Public Function EndBuscaTotalCashId(ByVal asyncResult As System.IAsyncResult) As System.Data.DataSet
        Dim results() As Object = Me.EndInvoke(asyncResult)
        ' Throws on failure; otherwise returns element 0 as a DataSet.
        Return CType(results(0),System.Data.DataSet)
    End Function
    
    Public Overloads Sub BuscaTotalCashIdAsync(ByVal ticket As IDTicket, ByVal proyectoID As Integer, ByVal Id As Integer)
        ' Forwards with Nothing as userState.
        Me.BuscaTotalCashIdAsync(ticket, proyectoID, Id, Nothing)
    End Sub
    
    Public Overloads Sub BuscaTotalCashIdAsync(ByVal ticket As IDTicket, ByVal proyectoID As Integer, ByVal Id As Integer, ByVal userState As Object)
        ' Creates the completion delegate on the first call.
        If (Me.BuscaTotalCashIdOperationCompleted Is Nothing) Then
            Me.BuscaTotalCashIdOperationCompleted = AddressOf Me.OnBuscaTotalCashIdOperationCompleted
        End If
        ' Values are sent positionally.
        Me.InvokeAsync("BuscaTotalCashId", New Object() {ticket, proyectoID, Id}, Me.BuscaTotalCashIdOperationCompleted, userState)
    End Sub
    
    Private Sub OnBuscaTotalCashIdOperationCompleted(ByVal arg As Object)
        ' Raises the event only when a handler exists.
        If (Not (Me.BuscaTotalCashIdCompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            ' The handler must check Error before using Results.
            RaiseEvent BuscaTotalCashIdCompleted(Me, New BuscaTotalCashIdCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    ''' <summary>
    ''' Same binding. Nombre is sent as text, and the response is a single Integer.
    ''' </summary>
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/BuscaRegIDXNombre", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
    Public Function BuscaRegIDXNombre(ByVal ticket As IDTicket, ByVal proyectoID As Integer, ByVal Nombre As String) As Integer
        ' Blocks until the server answers or faults.
        Dim results() As Object = Me.Invoke("BuscaRegIDXNombre", New Object() {ticket, proyectoID, Nombre})
        ' An empty return element converts to 0, which cannot be told apart from a real result of
        ' 0.
        Return CType(results(0),Integer)
    End Function
    
    Public Function BeginBuscaRegIDXNombre(ByVal ticket As IDTicket, ByVal proyectoID As Integer, ByVal Nombre As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
        ' The name string must match BuscaRegIDXNombre for BeginInvoke to reuse its metadata.
        Return Me.BeginInvoke("BuscaRegIDXNombre", New Object() {ticket, proyectoID, Nombre}, callback, asyncState)
    End Function
    
    Public Function EndBuscaRegIDXNombre(ByVal asyncResult As System.IAsyncResult) As Integer
        Dim results() As Object = Me.EndInvoke(asyncResult)
        ' Rethrows request errors and applies the same Nothing-to-0 conversion.
        Return CType(results(0),Integer)
    End Function
    
    Public Overloads Sub BuscaRegIDXNombreAsync(ByVal ticket As IDTicket, ByVal proyectoID As Integer, ByVal Nombre As String)
        ' Forwards with Nothing as userState, so overlapping calls cannot be told apart in the
        ' completion event.
        Me.BuscaRegIDXNombreAsync(ticket, proyectoID, Nombre, Nothing)
    End Sub
    
End Class
