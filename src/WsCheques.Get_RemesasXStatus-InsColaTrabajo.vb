' Client-side proxy members that send SOAP requests to remote operations and turn each reply into
' a DataSet, Boolean, Integer or Long. Each of the ten operations here ends at the same wire call
' through three routes: a blocking method built on Invoke, a Begin/End pair built on BeginInvoke
' and EndInvoke, and a pair of Async overloads built on InvokeAsync. Each Async route creates one
' callback per operation on first use and keeps it on the instance; InvokeAsync calls it when the
' reply arrives. The callback then wraps the base class's InvokeCompletedEventArgs in an
' operation-specific args type and raises the matching Completed event. Every call sends an
' IDTicket and a project id first, and each argument array must follow the order of the declaring
' method's parameters.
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
    ''' Completion callback for the event-based GetRepRemesasXcheques call. It passes the results,
    ''' error, cancel flag and user state from the base-class args on to
    ''' GetRepRemesasXchequesCompletedEventArgs.
    ''' </summary>
    Private Sub OnGetRepRemesasXchequesOperationCompleted(ByVal arg As Object)
        ' GetRepRemesasXchequesCompletedEvent is the hidden field Visual Basic creates behind the
        ' event. When no handler is attached it is Nothing, and the args object is never built.
        If (Not (Me.GetRepRemesasXchequesCompletedEvent) Is Nothing) Then
            ' This cast depends on InvokeAsync handing its callback an InvokeCompletedEventArgs.
            ' Any other object would throw InvalidCastException here.
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            ' InvokeAsync reports completion through an AsyncOperation, so handlers run in the
            ' synchronization context that was current when the call started. In a Windows Forms
            ' or WPF app that context is the starting UI thread.
            RaiseEvent GetRepRemesasXchequesCompleted(Me, New GetRepRemesasXchequesCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    ''' <summary>
    ''' The attribute sets the SOAP action and document/literal wrapped style. The request body is
    ''' one element named after the operation, with one child element per parameter, named after
    ''' that parameter. Renaming a parameter here changes the XML the server receives.
    ''' </summary>
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/Get_RemesasXStatus", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
    Public Function Get_RemesasXStatus(ByVal ticket As IDTicket, ByVal proyectoID As Integer, ByVal TipoLoteID As Integer, ByVal SucursalID As Integer, ByVal MonedaID As Integer, ByVal Fecha As Date, ByVal Fechad As Date, ByVal LoteID As Integer, ByVal EstadoID As Integer, ByVal sistema As Integer, ByVal status As Integer, ByVal DestinoID As Integer) As System.Data.DataSet
        ' Invoke looks up this proxy's method by the name string, so the string must match the
        ' method's own name exactly. The call blocks until the reply arrives. A server fault
        ' surfaces as an exception rather than a return value. The list ends with sistema, status,
        ' DestinoID; GetDocSucGenRem sends the same list without status.
        Dim results() As Object = Me.Invoke("Get_RemesasXStatus", New Object() {ticket, proyectoID, TipoLoteID, SucursalID, MonedaID, Fecha, Fechad, LoteID, EstadoID, sistema, status, DestinoID})
        ' The method has no ByRef parameters, so the reply yields a one-element array whose item 0
        ' is the return value. If the server sends no DataSet, this returns Nothing.
        Return CType(results(0),System.Data.DataSet)
    End Function
    
    ''' <summary>
    ''' Sends the same request without blocking. The callback runs when it finishes, and asyncState
    ''' comes back as IAsyncResult.AsyncState. The returned IAsyncResult must be handed to
    ''' EndGet_RemesasXStatus to obtain the DataSet.
    ''' </summary>
    Public Function BeginGet_RemesasXStatus(ByVal ticket As IDTicket, ByVal proyectoID As Integer, ByVal TipoLoteID As Integer, ByVal SucursalID As Integer, ByVal MonedaID As Integer, ByVal Fecha As Date, ByVal Fechad As Date, ByVal LoteID As Integer, ByVal EstadoID As Integer, ByVal sistema As Integer, ByVal status As Integer, ByVal DestinoID As Integer, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
        Return Me.BeginInvoke("Get_RemesasXStatus", New Object() {ticket, proyectoID, TipoLoteID, SucursalID, MonedaID, Fecha, Fechad, LoteID, EstadoID, sistema, status, DestinoID}, callback, asyncState)
    End Function
    
    ''' <summary>
    ''' Waits, if necessary, for the call started by BeginGet_RemesasXStatus. Any exception raised
    ''' by the request is thrown here, not in the Begin method.
    ''' </summary>
    Public Function EndGet_RemesasXStatus(ByVal asyncResult As System.IAsyncResult) As System.Data.DataSet
        Dim results() As Object = Me.EndInvoke(asyncResult)
        Return CType(results(0),System.Data.DataSet)
    End Function
    
    ''' <summary>
    ''' Passes Nothing as user state. Handlers of Get_RemesasXStatusCompleted therefore cannot use
    ''' UserState to tell this call apart from others started the same way.
    ''' </summary>
    Public Overloads Sub Get_RemesasXStatusAsync(ByVal ticket As IDTicket, ByVal proyectoID As Integer, ByVal TipoLoteID As Integer, ByVal SucursalID As Integer, ByVal MonedaID As Integer, ByVal Fecha As Date, ByVal Fechad As Date, ByVal LoteID As Integer, ByVal EstadoID As Integer, ByVal sistema As Integer, ByVal status As Integer, ByVal DestinoID As Integer)
        Me.Get_RemesasXStatusAsync(ticket, proyectoID, TipoLoteID, SucursalID, MonedaID, Fecha, Fechad, LoteID, EstadoID, sistema, status, DestinoID, Nothing)
    End Sub
    
    Public Overloads Sub Get_RemesasXStatusAsync(ByVal ticket As IDTicket, ByVal proyectoID As Integer, ByVal TipoLoteID As Integer, ByVal SucursalID As Integer, ByVal MonedaID As Integer, ByVal Fecha As Date, ByVal Fechad As Date, ByVal LoteID As Integer, ByVal EstadoID As Integer, ByVal sistema As Integer, ByVal status As Integer, ByVal DestinoID As Integer, ByVal userState As Object)
        ' The delegate is created on the first async call and reused afterwards. All
        ' Get_RemesasXStatusAsync calls on this instance share one callback, and their results
        ' differ only by user state.
        If (Me.Get_RemesasXStatusOperationCompleted Is Nothing) Then
            Me.Get_RemesasXStatusOperationCompleted = AddressOf Me.OnGet_RemesasXStatusOperationCompleted
        End If
        ' InvokeAsync returns at once, and the outcome arrives later through the callback.
        ' userState travels to the Completed event args and is also the key CancelAsync uses to
        ' cancel this particular call.
        Me.InvokeAsync("Get_RemesasXStatus", New Object() {ticket, proyectoID, TipoLoteID, SucursalID, MonedaID, Fecha, Fechad, LoteID, EstadoID, sistema, status, DestinoID}, Me.Get_RemesasXStatusOperationCompleted, userState)
    End Sub
    
    ''' <summary>
    ''' Turns the base-class completion args into Get_RemesasXStatusCompletedEventArgs. When
    ''' Cancelled is set or Error is not Nothing, the Results it carries should not be read as a
    ''' DataSet.
    ''' </summary>
    Private Sub OnGet_RemesasXStatusOperationCompleted(ByVal arg As Object)
        If (Not (Me.Get_RemesasXStatusCompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            RaiseEvent Get_RemesasXStatusCompleted(Me, New Get_RemesasXStatusCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    ''' <summary>
    ''' Same wrapped literal binding as the other operations. Only the ticket, the project id and a
    ''' file name string go in the request body.
    ''' </summary>
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/Update_RemesasStatus", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
    Public Function Update_RemesasStatus(ByVal ticket As IDTicket, ByVal proyectoID As Integer, ByVal FileName As String) As Boolean
        ' The result is Boolean, and the argument array has three elements, matching the three
        ' parameters in order.
        Dim results() As Object = Me.Invoke("Update_RemesasStatus", New Object() {ticket, proyectoID, FileName})
        ' Under Visual Basic conversion rules, CType of a Nothing item to Boolean yields False. A
        ' reply without a value is therefore indistinguishable from an explicit False.
        Return CType(results(0),Boolean)
    End Function
    
    ''' <summary>
    ''' Asynchronous start of Update_RemesasStatus. Pair every call with EndUpdate_RemesasStatus
    ''' using the returned IAsyncResult.
    ''' </summary>
    Public Function BeginUpdate_RemesasStatus(ByVal ticket As IDTicket, ByVal proyectoID As Integer, ByVal FileName As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
        Return Me.BeginInvoke("Update_RemesasStatus", New Object() {ticket, proyectoID, FileName}, callback, asyncState)
    End Function
    
    ''' <summary>
    ''' Blocks until that call ends and converts item 0 to Boolean, throwing here if the request
    ''' failed.
    ''' </summary>
    Public Function EndUpdate_RemesasStatus(ByVal asyncResult As System.IAsyncResult) As Boolean
        Dim results() As Object = Me.EndInvoke(asyncResult)
        Return CType(results(0),Boolean)
    End Function
    
    ''' <summary>
    ''' Overload without user state, forwarding Nothing to the full overload.
    ''' </summary>
    Public Overloads Sub Update_RemesasStatusAsync(ByVal ticket As IDTicket, ByVal proyectoID As Integer, ByVal FileName As String)
        Me.Update_RemesasStatusAsync(ticket, proyectoID, FileName, Nothing)
    End Sub
    
    Public Overloads Sub Update_RemesasStatusAsync(ByVal ticket As IDTicket, ByVal proyectoID As Integer, ByVal FileName As String, ByVal userState As Object)
        ' The callback is built once per instance and reused, as in the other Async methods.
        If (Me.Update_RemesasStatusOperationCompleted Is Nothing) Then
            Me.Update_RemesasStatusOperationCompleted = AddressOf Me.OnUpdate_RemesasStatusOperationCompleted
        End If
        ' Sends the same three-element array as the blocking call. The Boolean reaches handlers
        ' through Update_RemesasStatusCompletedEventArgs.
        Me.InvokeAsync("Update_RemesasStatus", New Object() {ticket, proyectoID, FileName}, Me.Update_RemesasStatusOperationCompleted, userState)
    End Sub
    
    ''' <summary>
    ''' Raises Update_RemesasStatusCompleted only when a handler is attached. Without one, the
    ''' completed call's outcome, including any error, is dropped.
    ''' </summary>
    Private Sub OnUpdate_RemesasStatusOperationCompleted(ByVal arg As Object)
        If (Not (Me.Update_RemesasStatusCompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            RaiseEvent Update_RemesasStatusCompleted(Me, New Update_RemesasStatusCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    ''' <summary>
    ''' Same query parameters as Get_RemesasXStatus except status. The request therefore carries
    ''' eleven elements: the ticket and ten values.
    ''' </summary>
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/GetDocSucGenRem", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
    Public Function GetDocSucGenRem(ByVal ticket As IDTicket, ByVal proyectoID As Integer, ByVal TipoLoteID As Integer, ByVal SucursalID As Integer, ByVal MonedaID As Integer, ByVal Fecha As Date, ByVal Fechad As Date, ByVal LoteID As Integer, ByVal EstadoID As Integer, ByVal sistema As Integer, ByVal DestinoID As Integer) As System.Data.DataSet
        ' The order is ticket, proyectoID, TipoLoteID, SucursalID, MonedaID, Fecha, Fechad,
        ' LoteID, EstadoID, sistema, DestinoID. Swapping two Integer entries would still compile
        ' but send values under the wrong element names.
        Dim results() As Object = Me.Invoke("GetDocSucGenRem", New Object() {ticket, proyectoID, TipoLoteID, SucursalID, MonedaID, Fecha, Fechad, LoteID, EstadoID, sistema, DestinoID})
        ' Returns the deserialized DataSet from item 0, or Nothing when the reply has none.
        Return CType(results(0),System.Data.DataSet)
    End Function
    
    ''' <summary>
    ''' Non-blocking start. Fecha and Fechad are Date values, so they can never be Nothing and are
    ''' always sent.
    ''' </summary>
    Public Function BeginGetDocSucGenRem(ByVal ticket As IDTicket, ByVal proyectoID As Integer, ByVal TipoLoteID As Integer, ByVal SucursalID As Integer, ByVal MonedaID As Integer, ByVal Fecha As Date, ByVal Fechad As Date, ByVal LoteID As Integer, ByVal EstadoID As Integer, ByVal sistema As Integer, ByVal DestinoID As Integer, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
        Return Me.BeginInvoke("GetDocSucGenRem", New Object() {ticket, proyectoID, TipoLoteID, SucursalID, MonedaID, Fecha, Fechad, LoteID, EstadoID, sistema, DestinoID}, callback, asyncState)
    End Function
    
    ''' <summary>
    ''' Completes the GetDocSucGenRem call, rethrowing any failure from the request.
    ''' </summary>
    Public Function EndGetDocSucGenRem(ByVal asyncResult As System.IAsyncResult) As System.Data.DataSet
        Dim results() As Object = Me.EndInvoke(asyncResult)
        Return CType(results(0),System.Data.DataSet)
    End Function
    
    ''' <summary>
    ''' Forwards to the full overload with Nothing as user state.
    ''' </summary>
    Public Overloads Sub GetDocSucGenRemAsync(ByVal ticket As IDTicket, ByVal proyectoID As Integer, ByVal TipoLoteID As Integer, ByVal SucursalID As Integer, ByVal MonedaID As Integer, ByVal Fecha As Date, ByVal Fechad As Date, ByVal LoteID As Integer, ByVal EstadoID As Integer, ByVal sistema As Integer, ByVal DestinoID As Integer)
        Me.GetDocSucGenRemAsync(ticket, proyectoID, TipoLoteID, SucursalID, MonedaID, Fecha, Fechad, LoteID, EstadoID, sistema, DestinoID, Nothing)
    End Sub
    
    Public Overloads Sub GetDocSucGenRemAsync(ByVal ticket As IDTicket, ByVal proyectoID As Integer, ByVal TipoLoteID As Integer, ByVal SucursalID As Integer, ByVal MonedaID As Integer, ByVal Fecha As Date, ByVal Fechad As Date, ByVal LoteID As Integer, ByVal EstadoID As Integer, ByVal sistema As Integer, ByVal DestinoID As Integer, ByVal userState As Object)
        ' Created once, then reused for every GetDocSucGenRemAsync call on this proxy instance.
        If (Me.GetDocSucGenRemOperationCompleted Is Nothing) Then
            Me.GetDocSucGenRemOperationCompleted = AddressOf Me.OnGetDocSucGenRemOperationCompleted
        End If
        ' Starts the request and returns immediately. The DataSet arrives later in
        ' GetDocSucGenRemCompletedEventArgs.
        Me.InvokeAsync("GetDocSucGenRem", New Object() {ticket, proyectoID, TipoLoteID, SucursalID, MonedaID, Fecha, Fechad, LoteID, EstadoID, sistema, DestinoID}, Me.GetDocSucGenRemOperationCompleted, userState)
    End Sub
    
    ''' <summary>
    ''' Raises GetDocSucGenRemCompleted in the context captured when the call began, passing along
    ''' the error and the cancel flag.
    ''' </summary>
    Private Sub OnGetDocSucGenRemOperationCompleted(ByVal arg As Object)
        If (Not (Me.GetDocSucGenRemCompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            RaiseEvent GetDocSucGenRemCompleted(Me, New GetDocSucGenRemCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    ''' <summary>
    ''' Operation taking three strings after the ticket and the project id. The reply is converted
    ''' to Integer.
    ''' </summary>
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/Update_AprendeRemesas", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
    Public Function Update_AprendeRemesas(ByVal ticket As IDTicket, ByVal proyectoID As Integer, ByVal Mirc As String, ByVal OCR As String, ByVal ValorFinal As String) As Integer
        ' Mirc, OCR and ValorFinal go out as the third to fifth elements, in that order.
        Dim results() As Object = Me.Invoke("Update_AprendeRemesas", New Object() {ticket, proyectoID, Mirc, OCR, ValorFinal})
        ' A Nothing item converts to 0 under CType. Callers cannot tell a missing value from a
        ' server result of 0.
        Return CType(results(0),Integer)
    End Function
    
    ''' <summary>
    ''' Non-blocking start. Finish it with EndUpdate_AprendeRemesas to read the Integer.
    ''' </summary>
    Public Function BeginUpdate_AprendeRemesas(ByVal ticket As IDTicket, ByVal proyectoID As Integer, ByVal Mirc As String, ByVal OCR As String, ByVal ValorFinal As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
        Return Me.BeginInvoke("Update_AprendeRemesas", New Object() {ticket, proyectoID, Mirc, OCR, ValorFinal}, callback, asyncState)
    End Function
    
    ''' <summary>
    ''' Waits for the call and converts item 0 to Integer. Request errors are thrown from here.
    ''' </summary>
    Public Function EndUpdate_AprendeRemesas(ByVal asyncResult As System.IAsyncResult) As Integer
        Dim results() As Object = Me.EndInvoke(asyncResult)
        Return CType(results(0),Integer)
    End Function
    
    ''' <summary>
    ''' Overload that passes Nothing as user state.
    ''' </summary>
    Public Overloads Sub Update_AprendeRemesasAsync(ByVal ticket As IDTicket, ByVal proyectoID As Integer, ByVal Mirc As String, ByVal OCR As String, ByVal ValorFinal As String)
        Me.Update_AprendeRemesasAsync(ticket, proyectoID, Mirc, OCR, ValorFinal, Nothing)
    End Sub
    
    Public Overloads Sub Update_AprendeRemesasAsync(ByVal ticket As IDTicket, ByVal proyectoID As Integer, ByVal Mirc As String, ByVal OCR As String, ByVal ValorFinal As String, ByVal userState As Object)
        ' Builds the callback delegate only on the first Update_AprendeRemesasAsync call.
        If (Me.Update_AprendeRemesasOperationCompleted Is Nothing) Then
            Me.Update_AprendeRemesasOperationCompleted = AddressOf Me.OnUpdate_AprendeRemesasOperationCompleted
        End If
        ' The five arguments match the blocking call. The Integer reaches handlers inside
        ' Update_AprendeRemesasCompletedEventArgs.
        Me.InvokeAsync("Update_AprendeRemesas", New Object() {ticket, proyectoID, Mirc, OCR, ValorFinal}, Me.Update_AprendeRemesasOperationCompleted, userState)
    End Sub
    
    ''' <summary>
    ''' Wraps the base-class args and raises Update_AprendeRemesasCompleted, but only if a handler
    ''' is attached.
    ''' </summary>
    Private Sub OnUpdate_AprendeRemesasOperationCompleted(ByVal arg As Object)
        If (Not (Me.Update_AprendeRemesasCompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            RaiseEvent Update_AprendeRemesasCompleted(Me, New Update_AprendeRemesasCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    ''' <summary>
    ''' Query operation taking a date range plus four strings. The reply is a DataSet.
    ''' </summary>
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/Consulta_DocRemesas", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
    Public Function Consulta_DocRemesas(ByVal ticket As IDTicket, ByVal proyectoID As Integer, ByVal TipoLoteID As Integer, ByVal FechaIni As Date, ByVal FechaFin As Date, ByVal RemeseroID As String, ByVal C1 As String, ByVal C4 As String, ByVal Folio As String) As System.Data.DataSet
        ' The array places FechaIni before FechaFin, followed by RemeseroID, C1, C4 and Folio.
        ' RemeseroID is a String here, not an Integer.
        Dim results() As Object = Me.Invoke("Consulta_DocRemesas", New Object() {ticket, proyectoID, TipoLoteID, FechaIni, FechaFin, RemeseroID, C1, C4, Folio})
        ' Item 0 is cast to DataSet. An empty reply gives Nothing rather than an empty DataSet.
        Return CType(results(0),System.Data.DataSet)
    End Function
    
    ''' <summary>
    ''' Starts Consulta_DocRemesas without blocking. asyncState is returned through the
    ''' IAsyncResult.
    ''' </summary>
    Public Function BeginConsulta_DocRemesas(ByVal ticket As IDTicket, ByVal proyectoID As Integer, ByVal TipoLoteID As Integer, ByVal FechaIni As Date, ByVal FechaFin As Date, ByVal RemeseroID As String, ByVal C1 As String, ByVal C4 As String, ByVal Folio As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
        Return Me.BeginInvoke("Consulta_DocRemesas", New Object() {ticket, proyectoID, TipoLoteID, FechaIni, FechaFin, RemeseroID, C1, C4, Folio}, callback, asyncState)
    End Function
    
    ''' <summary>
    ''' Completes the query and rethrows any request failure.
    ''' </summary>
    Public Function EndConsulta_DocRemesas(ByVal asyncResult As System.IAsyncResult) As System.Data.DataSet
        Dim results() As Object = Me.EndInvoke(asyncResult)
        Return CType(results(0),System.Data.DataSet)
    End Function
    
    ''' <summary>
    ''' Forwards Nothing as user state to the full overload.
    ''' </summary>
    Public Overloads Sub Consulta_DocRemesasAsync(ByVal ticket As IDTicket, ByVal proyectoID As Integer, ByVal TipoLoteID As Integer, ByVal FechaIni As Date, ByVal FechaFin As Date, ByVal RemeseroID As String, ByVal C1 As String, ByVal C4 As String, ByVal Folio As String)
        Me.Consulta_DocRemesasAsync(ticket, proyectoID, TipoLoteID, FechaIni, FechaFin, RemeseroID, C1, C4, Folio, Nothing)
    End Sub
    
    Public Overloads Sub Consulta_DocRemesasAsync(ByVal ticket As IDTicket, ByVal proyectoID As Integer, ByVal TipoLoteID As Integer, ByVal FechaIni As Date, ByVal FechaFin As Date, ByVal RemeseroID As String, ByVal C1 As String, ByVal C4 As String, ByVal Folio As String, ByVal userState As Object)
        ' Lazily creates the shared completion callback for Consulta_DocRemesas.
        If (Me.Consulta_DocRemesasOperationCompleted Is Nothing) Then
            Me.Consulta_DocRemesasOperationCompleted = AddressOf Me.OnConsulta_DocRemesasOperationCompleted
        End If
        ' Returns at once. Results are delivered through Consulta_DocRemesasCompleted.
        Me.InvokeAsync("Consulta_DocRemesas", New Object() {ticket, proyectoID, TipoLoteID, FechaIni, FechaFin, RemeseroID, C1, C4, Folio}, Me.Consulta_DocRemesasOperationCompleted, userState)
    End Sub
    
    ''' <summary>
    ''' Converts the base-class args and raises Consulta_DocRemesasCompleted when someone is
    ''' listening.
    ''' </summary>
    Private Sub OnConsulta_DocRemesasOperationCompleted(ByVal arg As Object)
        If (Not (Me.Consulta_DocRemesasCompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            RaiseEvent Consulta_DocRemesasCompleted(Me, New Consulta_DocRemesasCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    ''' <summary>
    ''' Operation taking four strings, c1 to c4, plus a Long document id and an Integer lot type. It
    ''' returns a Long.
    ''' </summary>
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/Val_BandaRem", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
    Public Function Val_BandaRem(ByVal ticket As IDTicket, ByVal proyectoID As Integer, ByVal c1 As String, ByVal c2 As String, ByVal c3 As String, ByVal c4 As String, ByVal documentoID As Long, ByVal tipoLoteID As Integer) As Long
        ' documentoID is declared Long here. Values above Integer.MaxValue (2,147,483,647) pass
        ' through without conversion, unlike UpdateDestinoRemesas, which takes an Integer id.
        Dim results() As Object = Me.Invoke("Val_BandaRem", New Object() {ticket, proyectoID, c1, c2, c3, c4, documentoID, tipoLoteID})
        ' A Nothing item converts to 0 under CType.
        Return CType(results(0),Long)
    End Function
    
    ''' <summary>
    ''' Non-blocking start. Finish it with EndVal_BandaRem to read the Long.
    ''' </summary>
    Public Function BeginVal_BandaRem(ByVal ticket As IDTicket, ByVal proyectoID As Integer, ByVal c1 As String, ByVal c2 As String, ByVal c3 As String, ByVal c4 As String, ByVal documentoID As Long, ByVal tipoLoteID As Integer, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
        Return Me.BeginInvoke("Val_BandaRem", New Object() {ticket, proyectoID, c1, c2, c3, c4, documentoID, tipoLoteID}, callback, asyncState)
    End Function
    
    ''' <summary>
    ''' Waits for the call and converts item 0 to Long, throwing any request error here.
    ''' </summary>
    Public Function EndVal_BandaRem(ByVal asyncResult As System.IAsyncResult) As Long
        Dim results() As Object = Me.EndInvoke(asyncResult)
        Return CType(results(0),Long)
    End Function
    
    ''' <summary>
    ''' Forwards Nothing as user state.
    ''' </summary>
    Public Overloads Sub Val_BandaRemAsync(ByVal ticket As IDTicket, ByVal proyectoID As Integer, ByVal c1 As String, ByVal c2 As String, ByVal c3 As String, ByVal c4 As String, ByVal documentoID As Long, ByVal tipoLoteID As Integer)
        Me.Val_BandaRemAsync(ticket, proyectoID, c1, c2, c3, c4, documentoID, tipoLoteID, Nothing)
    End Sub
    
    Public Overloads Sub Val_BandaRemAsync(ByVal ticket As IDTicket, ByVal proyectoID As Integer, ByVal c1 As String, ByVal c2 As String, ByVal c3 As String, ByVal c4 As String, ByVal documentoID As Long, ByVal tipoLoteID As Integer, ByVal userState As Object)
        ' Creates the Val_BandaRem callback once and keeps it for later calls.
        If (Me.Val_BandaRemOperationCompleted Is Nothing) Then
            Me.Val_BandaRemOperationCompleted = AddressOf Me.OnVal_BandaRemOperationCompleted
        End If
        ' Same eight arguments as the blocking call, in the same order.
        Me.InvokeAsync("Val_BandaRem", New Object() {ticket, proyectoID, c1, c2, c3, c4, documentoID, tipoLoteID}, Me.Val_BandaRemOperationCompleted, userState)
    End Sub
    
    ''' <summary>
    ''' Raises Val_BandaRemCompleted with the Long result wrapped in Val_BandaRemCompletedEventArgs.
    ''' </summary>
    Private Sub OnVal_BandaRemOperationCompleted(ByVal arg As Object)
        If (Not (Me.Val_BandaRemCompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            RaiseEvent Val_BandaRemCompleted(Me, New Val_BandaRemCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    ''' <summary>
    ''' Sends only c1 and c4 of the four strings Val_BandaRem takes, together with the Long document
    ''' id. It returns a Long.
    ''' </summary>
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/Upd_BandaRem", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
    Public Function Upd_BandaRem(ByVal ticket As IDTicket, ByVal proyectoID As Integer, ByVal c1 As String, ByVal c4 As String, ByVal documentoID As Long) As Long
        ' The element order is ticket, proyectoID, c1, c4, documentoID, and it must match the
        ' parameter order.
        Dim results() As Object = Me.Invoke("Upd_BandaRem", New Object() {ticket, proyectoID, c1, c4, documentoID})
        ' Converts item 0 to Long. A Nothing item gives 0.
        Return CType(results(0),Long)
    End Function
    
    ''' <summary>
    ''' Non-blocking start of Upd_BandaRem.
    ''' </summary>
    Public Function BeginUpd_BandaRem(ByVal ticket As IDTicket, ByVal proyectoID As Integer, ByVal c1 As String, ByVal c4 As String, ByVal documentoID As Long, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
        Return Me.BeginInvoke("Upd_BandaRem", New Object() {ticket, proyectoID, c1, c4, documentoID}, callback, asyncState)
    End Function
    
    ''' <summary>
    ''' Completes the call and rethrows failures from the request.
    ''' </summary>
    Public Function EndUpd_BandaRem(ByVal asyncResult As System.IAsyncResult) As Long
        Dim results() As Object = Me.EndInvoke(asyncResult)
        Return CType(results(0),Long)
    End Function
    
    ''' <summary>
    ''' Forwards Nothing as user state.
    ''' </summary>
    Public Overloads Sub Upd_BandaRemAsync(ByVal ticket As IDTicket, ByVal proyectoID As Integer, ByVal c1 As String, ByVal c4 As String, ByVal documentoID As Long)
        Me.Upd_BandaRemAsync(ticket, proyectoID, c1, c4, documentoID, Nothing)
    End Sub
    
    Public Overloads Sub Upd_BandaRemAsync(ByVal ticket As IDTicket, ByVal proyectoID As Integer, ByVal c1 As String, ByVal c4 As String, ByVal documentoID As Long, ByVal userState As Object)
        ' The callback is created on first use and reused by every later Upd_BandaRemAsync call.
        If (Me.Upd_BandaRemOperationCompleted Is Nothing) Then
            Me.Upd_BandaRemOperationCompleted = AddressOf Me.OnUpd_BandaRemOperationCompleted
        End If
        ' Starts the request. The Long result comes back through Upd_BandaRemCompleted.
        Me.InvokeAsync("Upd_BandaRem", New Object() {ticket, proyectoID, c1, c4, documentoID}, Me.Upd_BandaRemOperationCompleted, userState)
    End Sub
    
    ''' <summary>
    ''' Wraps the completion args and raises Upd_BandaRemCompleted when a handler exists.
    ''' </summary>
    Private Sub OnUpd_BandaRemOperationCompleted(ByVal arg As Object)
        If (Not (Me.Upd_BandaRemCompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            RaiseEvent Upd_BandaRemCompleted(Me, New Upd_BandaRemCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    ''' <summary>
    ''' Sets a destination for one document. Both ids are Integer here.
    ''' </summary>
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/UpdateDestinoRemesas", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
    Public Function UpdateDestinoRemesas(ByVal ticket As IDTicket, ByVal proyectoID As Integer, ByVal documentoid As Integer, ByVal destinoid As Integer) As Boolean
        ' The four-element array carries ticket, proyectoID, documentoid and destinoid.
        Dim results() As Object = Me.Invoke("UpdateDestinoRemesas", New Object() {ticket, proyectoID, documentoid, destinoid})
        ' A Nothing item converts to False, the same as a negative reply.
        Return CType(results(0),Boolean)
    End Function
    
    ''' <summary>
    ''' Non-blocking start of UpdateDestinoRemesas.
    ''' </summary>
    Public Function BeginUpdateDestinoRemesas(ByVal ticket As IDTicket, ByVal proyectoID As Integer, ByVal documentoid As Integer, ByVal destinoid As Integer, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
        Return Me.BeginInvoke("UpdateDestinoRemesas", New Object() {ticket, proyectoID, documentoid, destinoid}, callback, asyncState)
    End Function
    
    ''' <summary>
    ''' Blocks until the call ends and converts item 0 to Boolean.
    ''' </summary>
    Public Function EndUpdateDestinoRemesas(ByVal asyncResult As System.IAsyncResult) As Boolean
        Dim results() As Object = Me.EndInvoke(asyncResult)
        Return CType(results(0),Boolean)
    End Function
    
    ''' <summary>
    ''' Forwards Nothing as user state.
    ''' </summary>
    Public Overloads Sub UpdateDestinoRemesasAsync(ByVal ticket As IDTicket, ByVal proyectoID As Integer, ByVal documentoid As Integer, ByVal destinoid As Integer)
        Me.UpdateDestinoRemesasAsync(ticket, proyectoID, documentoid, destinoid, Nothing)
    End Sub
    
    Public Overloads Sub UpdateDestinoRemesasAsync(ByVal ticket As IDTicket, ByVal proyectoID As Integer, ByVal documentoid As Integer, ByVal destinoid As Integer, ByVal userState As Object)
        ' Lazily creates the shared completion callback.
        If (Me.UpdateDestinoRemesasOperationCompleted Is Nothing) Then
            Me.UpdateDestinoRemesasOperationCompleted = AddressOf Me.OnUpdateDestinoRemesasOperationCompleted
        End If
        ' Returns immediately. The Boolean is delivered in UpdateDestinoRemesasCompletedEventArgs.
        Me.InvokeAsync("UpdateDestinoRemesas", New Object() {ticket, proyectoID, documentoid, destinoid}, Me.UpdateDestinoRemesasOperationCompleted, userState)
    End Sub
    
    ''' <summary>
    ''' Raises UpdateDestinoRemesasCompleted only when a handler is attached.
    ''' </summary>
    Private Sub OnUpdateDestinoRemesasOperationCompleted(ByVal arg As Object)
        If (Not (Me.UpdateDestinoRemesasCompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            RaiseEvent UpdateDestinoRemesasCompleted(Me, New UpdateDestinoRemesasCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    ''' <summary>
    ''' Report operation keyed by a single date, fechaprod, that returns a DataSet.
    ''' </summary>
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/ReportesRemesasDetalles", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
    Public Function ReportesRemesasDetalles(ByVal ticket As IDTicket, ByVal proyectoID As Integer, ByVal fechaprod As Date) As System.Data.DataSet
        ' The three-element array carries the ticket, proyectoID and fechaprod. Date is a value
        ' type, so fechaprod is always sent.
        Dim results() As Object = Me.Invoke("ReportesRemesasDetalles", New Object() {ticket, proyectoID, fechaprod})
        ' Returns the DataSet from item 0, or Nothing when the reply has none.
        Return CType(results(0),System.Data.DataSet)
    End Function
    
    ''' <summary>
    ''' Non-blocking start of the report request.
    ''' </summary>
    Public Function BeginReportesRemesasDetalles(ByVal ticket As IDTicket, ByVal proyectoID As Integer, ByVal fechaprod As Date, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
        Return Me.BeginInvoke("ReportesRemesasDetalles", New Object() {ticket, proyectoID, fechaprod}, callback, asyncState)
    End Function
    
    ''' <summary>
    ''' Waits for the report and rethrows any request error.
    ''' </summary>
    Public Function EndReportesRemesasDetalles(ByVal asyncResult As System.IAsyncResult) As System.Data.DataSet
        Dim results() As Object = Me.EndInvoke(asyncResult)
        Return CType(results(0),System.Data.DataSet)
    End Function
    
    ''' <summary>
    ''' Forwards Nothing as user state.
    ''' </summary>
    Public Overloads Sub ReportesRemesasDetallesAsync(ByVal ticket As IDTicket, ByVal proyectoID As Integer, ByVal fechaprod As Date)
        Me.ReportesRemesasDetallesAsync(ticket, proyectoID, fechaprod, Nothing)
    End Sub
    
    Public Overloads Sub ReportesRemesasDetallesAsync(ByVal ticket As IDTicket, ByVal proyectoID As Integer, ByVal fechaprod As Date, ByVal userState As Object)
        ' Creates the ReportesRemesasDetalles callback once and keeps it on the instance.
        If (Me.ReportesRemesasDetallesOperationCompleted Is Nothing) Then
            Me.ReportesRemesasDetallesOperationCompleted = AddressOf Me.OnReportesRemesasDetallesOperationCompleted
        End If
        ' Starts the request. The DataSet arrives through ReportesRemesasDetallesCompleted.
        Me.InvokeAsync("ReportesRemesasDetalles", New Object() {ticket, proyectoID, fechaprod}, Me.ReportesRemesasDetallesOperationCompleted, userState)
    End Sub
    
    ''' <summary>
    ''' Converts the base-class args and raises ReportesRemesasDetallesCompleted.
    ''' </summary>
    Private Sub OnReportesRemesasDetallesOperationCompleted(ByVal arg As Object)
        If (Not (Me.ReportesRemesasDetallesCompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            RaiseEvent ReportesRemesasDetallesCompleted(Me, New ReportesRemesasDetallesCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    ''' <summary>
    ''' Sends a file name, a path, a size, a state id and a priority, and returns a Boolean.
    ''' </summary>
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/InsColaTrabajo", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
    Public Function InsColaTrabajo(ByVal ticket As IDTicket, ByVal proyectoID As Integer, ByVal nombrearchivo As String, ByVal ruta As String, ByVal fsize As Integer, ByVal estadoid As Integer, ByVal prioridad As Integer) As Boolean
        ' The seven elements go out in parameter order: ticket, proyectoID, nombrearchivo, ruta,
        ' fsize, estadoid, prioridad.
        Dim results() As Object = Me.Invoke("InsColaTrabajo", New Object() {ticket, proyectoID, nombrearchivo, ruta, fsize, estadoid, prioridad})
        ' A Nothing item converts to False.
        Return CType(results(0),Boolean)
    End Function
    
    ''' <summary>
    ''' Non-blocking start. Finish it with EndInsColaTrabajo.
    ''' </summary>
    Public Function BeginInsColaTrabajo(ByVal ticket As IDTicket, ByVal proyectoID As Integer, ByVal nombrearchivo As String, ByVal ruta As String, ByVal fsize As Integer, ByVal estadoid As Integer, ByVal prioridad As Integer, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
        Return Me.BeginInvoke("InsColaTrabajo", New Object() {ticket, proyectoID, nombrearchivo, ruta, fsize, estadoid, prioridad}, callback, asyncState)
    End Function
    
    ''' <summary>
    ''' Waits for the call and converts item 0 to Boolean, throwing request errors here.
    ''' </summary>
    Public Function EndInsColaTrabajo(ByVal asyncResult As System.IAsyncResult) As Boolean
        Dim results() As Object = Me.EndInvoke(asyncResult)
        Return CType(results(0),Boolean)
    End Function
    
    ''' <summary>
    ''' Forwards Nothing as user state.
    ''' </summary>
    Public Overloads Sub InsColaTrabajoAsync(ByVal ticket As IDTicket, ByVal proyectoID As Integer, ByVal nombrearchivo As String, ByVal ruta As String, ByVal fsize As Integer, ByVal estadoid As Integer, ByVal prioridad As Integer)
        Me.InsColaTrabajoAsync(ticket, proyectoID, nombrearchivo, ruta, fsize, estadoid, prioridad, Nothing)
    End Sub
    
    Public Overloads Sub InsColaTrabajoAsync(ByVal ticket As IDTicket, ByVal proyectoID As Integer, ByVal nombrearchivo As String, ByVal ruta As String, ByVal fsize As Integer, ByVal estadoid As Integer, ByVal prioridad As Integer, ByVal userState As Object)
        ' Builds the callback on the first InsColaTrabajoAsync call and reuses it afterwards.
        If (Me.InsColaTrabajoOperationCompleted Is Nothing) Then
            Me.InsColaTrabajoOperationCompleted = AddressOf Me.OnInsColaTrabajoOperationCompleted
        End If
        ' Returns at once. The Boolean reaches handlers through InsColaTrabajoCompletedEventArgs.
        Me.InvokeAsync("InsColaTrabajo", New Object() {ticket, proyectoID, nombrearchivo, ruta, fsize, estadoid, prioridad}, Me.InsColaTrabajoOperationCompleted, userState)
    End Sub
    
    ''' <summary>
    ''' Raises InsColaTrabajoCompleted when a handler is attached. Otherwise the result and any
    ''' error from the call are dropped.
    ''' </summary>
    Private Sub OnInsColaTrabajoOperationCompleted(ByVal arg As Object)
        If (Not (Me.InsColaTrabajoCompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            RaiseEvent InsColaTrabajoCompleted(Me, New InsColaTrabajoCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
End Class
