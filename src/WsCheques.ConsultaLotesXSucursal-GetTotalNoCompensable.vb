' Issues SOAP calls for a set of remote operations, each offered in up to four forms that send the
' same ordered argument array under the same operation name. The forms are a blocking call that
' returns the first element of the reply, a Begin/End pair for the IAsyncResult pattern, and an
' event-based Async overload pair that reports through a Completed event. The Async path keeps one
' lazily created callback delegate per operation in a field and reuses it on later calls. Its
' handler copies the base class's InvokeCompletedEventArgs into an operation-specific args object
' and raises the event only when a handler is attached. Every call goes through the
' SoapHttpClientProtocol base, so URL, credentials and timeout come from state shared by all
' operations on the instance.
Imports System.ComponentModel
Imports System.Web.Services
Imports System.Web.Services.Protocols
Imports System.Xml.Serialization


Partial Public Class WsCheques
    Inherits System.Web.Services.Protocols.SoapHttpClientProtocol
    
    '''<remarks/>
    Public Overloads Sub ConsultaLotesUserIDXSucursal3Async(ByVal ticket As IDTicket, ByVal proyectoID As Integer, ByVal tipoLote As Integer, ByVal userID As String, ByVal fecha As String, ByVal FechaIngreso As Boolean, ByVal userState As Object)
        ' The callback delegate is built only on the first Async call and then cached in this
        ' field. Later calls reuse the same instance, and once the field is set it is never
        ' replaced.
        If (Me.ConsultaLotesUserIDXSucursal3OperationCompleted Is Nothing) Then
            Me.ConsultaLotesUserIDXSucursal3OperationCompleted = AddressOf Me.OnConsultaLotesUserIDXSucursal3OperationCompleted
        End If
        ' InvokeAsync returns at once. The array is serialized by position against the proxy
        ' method registered under this name, so its order must follow that method's parameters.
        ' userState is handed back unchanged in the event args, which lets a caller tell
        ' overlapping calls apart.
        Me.InvokeAsync("ConsultaLotesUserIDXSucursal3", New Object() {ticket, proyectoID, tipoLote, userID, fecha, FechaIngreso}, Me.ConsultaLotesUserIDXSucursal3OperationCompleted, userState)
    End Sub
    
    ''' <summary>
    ''' InvokeAsync calls this when the call ends, with arg holding the base class's
    ''' InvokeCompletedEventArgs. Results, Error, Cancelled and UserState are copied through as they
    ''' are, so a failure or cancellation reaches the event rather than being thrown here.
    ''' </summary>
    Private Sub OnConsultaLotesUserIDXSucursal3OperationCompleted(ByVal arg As Object)
        ' ConsultaLotesUserIDXSucursal3CompletedEvent is the hidden backing field Visual Basic
        ' generates for the event. When no handler is attached, the outcome of the finished call
        ' is dropped without any error.
        If (Not (Me.ConsultaLotesUserIDXSucursal3CompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            ' Under the event-based async pattern, InvokeAsync posts its callback through the
            ' synchronization context captured when the call started, so in a UI application this
            ' event is raised on that thread.
            RaiseEvent ConsultaLotesUserIDXSucursal3Completed(Me, New ConsultaLotesUserIDXSucursal3CompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    '''<remarks/>
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/ConsultaLotesXSucursal", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
    Public Function ConsultaLotesXSucursal(ByVal ticket As IDTicket, ByVal proyectoID As Integer, ByVal tipoLote As Integer, ByVal userID As String, ByVal fecha As String, ByVal FechaIngreso As Boolean, ByVal SIRH As Integer) As System.Data.DataSet
        ' Invoke blocks until the reply arrives and throws if the server answers with a SOAP fault
        ' or the transport fails. The name string must match this method so the base class can
        ' find the SOAP attribute above it and read the action and namespaces from it. fecha is a
        ' String here, so its text format is whatever the caller supplies.
        Dim results() As Object = Me.Invoke("ConsultaLotesXSucursal", New Object() {ticket, proyectoID, tipoLote, userID, fecha, FechaIngreso, SIRH})
        ' results holds the return value first, followed by any ByRef outputs. Only element 0 is
        ' read because this method declares no ByRef parameters. If the reply carries no DataSet,
        ' the cast yields Nothing.
        Return CType(results(0),System.Data.DataSet)
    End Function
    
    '''<remarks/>
    Public Function BeginConsultaLotesXSucursal(ByVal ticket As IDTicket, ByVal proyectoID As Integer, ByVal tipoLote As Integer, ByVal userID As String, ByVal fecha As String, ByVal FechaIngreso As Boolean, ByVal SIRH As Integer, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
        ' Starts the same request on the base class's asynchronous path and returns immediately.
        ' callback, if supplied, runs once the reply is in, and asyncState is exposed through the
        ' returned IAsyncResult's AsyncState.
        Return Me.BeginInvoke("ConsultaLotesXSucursal", New Object() {ticket, proyectoID, tipoLote, userID, fecha, FechaIngreso, SIRH}, callback, asyncState)
    End Function
    
    '''<remarks/>
    Public Function EndConsultaLotesXSucursal(ByVal asyncResult As System.IAsyncResult) As System.Data.DataSet
        ' EndInvoke waits if the call is still running and rethrows any fault it produced. It must
        ' receive the IAsyncResult returned by BeginConsultaLotesXSucursal so that the reply is
        ' read as this operation's DataSet.
        Dim results() As Object = Me.EndInvoke(asyncResult)
        Return CType(results(0),System.Data.DataSet)
    End Function
    
    '''<remarks/>
    Public Overloads Sub ConsultaLotesXSucursalAsync(ByVal ticket As IDTicket, ByVal proyectoID As Integer, ByVal tipoLote As Integer, ByVal userID As String, ByVal fecha As String, ByVal FechaIngreso As Boolean, ByVal SIRH As Integer)
        ' This short overload passes Nothing as userState. Completions of overlapping calls made
        ' through it therefore carry the same UserState and cannot be told apart by it.
        Me.ConsultaLotesXSucursalAsync(ticket, proyectoID, tipoLote, userID, fecha, FechaIngreso, SIRH, Nothing)
    End Sub
    
    '''<remarks/>
    Public Overloads Sub ConsultaLotesXSucursalAsync(ByVal ticket As IDTicket, ByVal proyectoID As Integer, ByVal tipoLote As Integer, ByVal userID As String, ByVal fecha As String, ByVal FechaIngreso As Boolean, ByVal SIRH As Integer, ByVal userState As Object)
        ' The same lazy caching applies as for the other operations: the delegate is made once per
        ' proxy instance and shared by every later ConsultaLotesXSucursalAsync call.
        If (Me.ConsultaLotesXSucursalOperationCompleted Is Nothing) Then
            Me.ConsultaLotesXSucursalOperationCompleted = AddressOf Me.OnConsultaLotesXSucursalOperationCompleted
        End If
        ' The seven arguments, including SIRH, must appear in the same order as in
        ' ConsultaLotesXSucursal, because both paths serialize them against that one method
        ' declaration.
        Me.InvokeAsync("ConsultaLotesXSucursal", New Object() {ticket, proyectoID, tipoLote, userID, fecha, FechaIngreso, SIRH}, Me.ConsultaLotesXSucursalOperationCompleted, userState)
    End Sub
    
    ''' <summary>
    ''' The arg value comes from the base class as InvokeCompletedEventArgs, and the cast relies on
    ''' that. The handler only forwards the result and does not inspect Error or Cancelled.
    ''' </summary>
    Private Sub OnConsultaLotesXSucursalOperationCompleted(ByVal arg As Object)
        ' ConsultaLotesXSucursalCompletedEvent is the compiler-generated backing field of the
        ' event. When it is Nothing, nobody has subscribed and the result is discarded.
        If (Not (Me.ConsultaLotesXSucursalCompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            ' The new args object receives Results unopened, so reading the DataSet and checking
            ' Error are left to the event handler.
            RaiseEvent ConsultaLotesXSucursalCompleted(Me, New ConsultaLotesXSucursalCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    '''<remarks/>
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/Rep_ObtenIncompletos", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
    Public Function Rep_ObtenIncompletos(ByVal ticket As IDTicket, ByVal proyectoID As Integer, ByVal TipoLote As Integer, ByVal fecha As String, ByVal SucursalesID As String) As System.Data.DataSet
        ' SucursalesID travels as a single String rather than a list. Any packing of several
        ' values into it is a matter between the caller and the server.
        Dim results() As Object = Me.Invoke("Rep_ObtenIncompletos", New Object() {ticket, proyectoID, TipoLote, fecha, SucursalesID})
        Return CType(results(0),System.Data.DataSet)
    End Function
    
    '''<remarks/>
    Public Function BeginRep_ObtenIncompletos(ByVal ticket As IDTicket, ByVal proyectoID As Integer, ByVal TipoLote As Integer, ByVal fecha As String, ByVal SucursalesID As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
        ' Uses the same operation name and argument order as Rep_ObtenIncompletos. Finish the call
        ' with EndRep_ObtenIncompletos, passing the IAsyncResult returned here.
        Return Me.BeginInvoke("Rep_ObtenIncompletos", New Object() {ticket, proyectoID, TipoLote, fecha, SucursalesID}, callback, asyncState)
    End Function
    
    '''<remarks/>
    Public Function EndRep_ObtenIncompletos(ByVal asyncResult As System.IAsyncResult) As System.Data.DataSet
        ' Rethrows a fault from the server at this point rather than in BeginRep_ObtenIncompletos.
        ' The DataSet is element 0 of the unpacked reply.
        Dim results() As Object = Me.EndInvoke(asyncResult)
        Return CType(results(0),System.Data.DataSet)
    End Function
    
    '''<remarks/>
    Public Overloads Sub Rep_ObtenIncompletosAsync(ByVal ticket As IDTicket, ByVal proyectoID As Integer, ByVal TipoLote As Integer, ByVal fecha As String, ByVal SucursalesID As String)
        ' Delegates to the full overload with Nothing as userState.
        Me.Rep_ObtenIncompletosAsync(ticket, proyectoID, TipoLote, fecha, SucursalesID, Nothing)
    End Sub
    
    '''<remarks/>
    Public Overloads Sub Rep_ObtenIncompletosAsync(ByVal ticket As IDTicket, ByVal proyectoID As Integer, ByVal TipoLote As Integer, ByVal fecha As String, ByVal SucursalesID As String, ByVal userState As Object)
        ' Caches the completion delegate on first use so that every Rep_ObtenIncompletosAsync call
        ' routes through the same handler.
        If (Me.Rep_ObtenIncompletosOperationCompleted Is Nothing) Then
            Me.Rep_ObtenIncompletosOperationCompleted = AddressOf Me.OnRep_ObtenIncompletosOperationCompleted
        End If
        ' The five-element array mirrors the parameters of Rep_ObtenIncompletos. Adding or
        ' reordering an element here without changing that declaration would misalign the
        ' serialized request.
        Me.InvokeAsync("Rep_ObtenIncompletos", New Object() {ticket, proyectoID, TipoLote, fecha, SucursalesID}, Me.Rep_ObtenIncompletosOperationCompleted, userState)
    End Sub
    
    ''' <summary>
    ''' Converts the base class's completion args into Rep_ObtenIncompletosCompletedEventArgs,
    ''' keeping UserState so the caller can match the result to its request.
    ''' </summary>
    Private Sub OnRep_ObtenIncompletosOperationCompleted(ByVal arg As Object)
        ' The result is raised only when the event has at least one subscriber. Otherwise it is
        ' silently dropped.
        If (Not (Me.Rep_ObtenIncompletosCompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            RaiseEvent Rep_ObtenIncompletosCompleted(Me, New Rep_ObtenIncompletosCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    '''<remarks/>
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/GetChequesXLoteError", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
    Public Function GetChequesXLoteError(ByVal ticket As IDTicket, ByVal proyectoID As Integer, ByVal id As Integer) As System.Data.DataSet
        ' Sends three values: the ticket, proyectoID and id. The reply is read as a DataSet taken
        ' from element 0 of the results array.
        Dim results() As Object = Me.Invoke("GetChequesXLoteError", New Object() {ticket, proyectoID, id})
        Return CType(results(0),System.Data.DataSet)
    End Function
    
    '''<remarks/>
    Public Function BeginGetChequesXLoteError(ByVal ticket As IDTicket, ByVal proyectoID As Integer, ByVal id As Integer, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
        ' The callback and asyncState are passed through to the base class untouched. The request
        ' itself is identical to the blocking GetChequesXLoteError call.
        Return Me.BeginInvoke("GetChequesXLoteError", New Object() {ticket, proyectoID, id}, callback, asyncState)
    End Function
    
    '''<remarks/>
    Public Function EndGetChequesXLoteError(ByVal asyncResult As System.IAsyncResult) As System.Data.DataSet
        ' Pair this only with an IAsyncResult from BeginGetChequesXLoteError. A failed call
        ' surfaces here as an exception.
        Dim results() As Object = Me.EndInvoke(asyncResult)
        Return CType(results(0),System.Data.DataSet)
    End Function
    
    '''<remarks/>
    Public Overloads Sub GetChequesXLoteErrorAsync(ByVal ticket As IDTicket, ByVal proyectoID As Integer, ByVal id As Integer)
        ' Passes Nothing as userState, so callers who need to correlate several pending calls
        ' should use the four-argument overload instead.
        Me.GetChequesXLoteErrorAsync(ticket, proyectoID, id, Nothing)
    End Sub
    
    '''<remarks/>
    Public Overloads Sub GetChequesXLoteErrorAsync(ByVal ticket As IDTicket, ByVal proyectoID As Integer, ByVal id As Integer, ByVal userState As Object)
        ' Lazily binds OnGetChequesXLoteErrorOperationCompleted once and stores it for reuse.
        If (Me.GetChequesXLoteErrorOperationCompleted Is Nothing) Then
            Me.GetChequesXLoteErrorOperationCompleted = AddressOf Me.OnGetChequesXLoteErrorOperationCompleted
        End If
        ' Returns before the server answers. The outcome arrives later through
        ' GetChequesXLoteErrorCompleted, and only if a handler is attached.
        Me.InvokeAsync("GetChequesXLoteError", New Object() {ticket, proyectoID, id}, Me.GetChequesXLoteErrorOperationCompleted, userState)
    End Sub
    
    ''' <summary>
    ''' Runs after the asynchronous call ends and wraps the base class's results, error, cancel flag
    ''' and user state into the operation's own args type.
    ''' </summary>
    Private Sub OnGetChequesXLoteErrorOperationCompleted(ByVal arg As Object)
        If (Not (Me.GetChequesXLoteErrorCompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            ' Nothing is thrown from here even when the call failed, because the error travels
            ' inside the args for the subscriber to examine.
            RaiseEvent GetChequesXLoteErrorCompleted(Me, New GetChequesXLoteErrorCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    '''<remarks/>
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/ConsultaTotalesSucursales", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
    Public Function ConsultaTotalesSucursales(ByVal ticket As IDTicket, ByVal proyectoID As Integer, ByVal tipoLoteID As Integer, ByVal userID As String, ByVal fechaInicio As Date, ByVal FechaFin As Date) As System.Data.DataSet
        ' fechaInicio and FechaFin are Date values, so XmlSerializer writes them as xs:dateTime.
        ' This differs from operations in this class that take the date as a caller-formatted
        ' String.
        Dim results() As Object = Me.Invoke("ConsultaTotalesSucursales", New Object() {ticket, proyectoID, tipoLoteID, userID, fechaInicio, FechaFin})
        Return CType(results(0),System.Data.DataSet)
    End Function
    
    '''<remarks/>
    Public Function BeginConsultaTotalesSucursales(ByVal ticket As IDTicket, ByVal proyectoID As Integer, ByVal tipoLoteID As Integer, ByVal userID As String, ByVal fechaInicio As Date, ByVal FechaFin As Date, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
        ' Starts the range query asynchronously with the same six arguments in the same order as
        ' ConsultaTotalesSucursales.
        Return Me.BeginInvoke("ConsultaTotalesSucursales", New Object() {ticket, proyectoID, tipoLoteID, userID, fechaInicio, FechaFin}, callback, asyncState)
    End Function
    
    '''<remarks/>
    Public Function EndConsultaTotalesSucursales(ByVal asyncResult As System.IAsyncResult) As System.Data.DataSet
        ' Blocks until completion if needed, rethrows any failure, and casts element 0 to DataSet.
        Dim results() As Object = Me.EndInvoke(asyncResult)
        Return CType(results(0),System.Data.DataSet)
    End Function
    
    '''<remarks/>
    Public Overloads Sub ConsultaTotalesSucursalesAsync(ByVal ticket As IDTicket, ByVal proyectoID As Integer, ByVal tipoLoteID As Integer, ByVal userID As String, ByVal fechaInicio As Date, ByVal FechaFin As Date)
        ' This overload leaves userState as Nothing.
        Me.ConsultaTotalesSucursalesAsync(ticket, proyectoID, tipoLoteID, userID, fechaInicio, FechaFin, Nothing)
    End Sub
    
    '''<remarks/>
    Public Overloads Sub ConsultaTotalesSucursalesAsync(ByVal ticket As IDTicket, ByVal proyectoID As Integer, ByVal tipoLoteID As Integer, ByVal userID As String, ByVal fechaInicio As Date, ByVal FechaFin As Date, ByVal userState As Object)
        ' Creates the completion delegate only when the field is still empty, so the delegate is
        ' allocated once per proxy instance.
        If (Me.ConsultaTotalesSucursalesOperationCompleted Is Nothing) Then
            Me.ConsultaTotalesSucursalesOperationCompleted = AddressOf Me.OnConsultaTotalesSucursalesOperationCompleted
        End If
        ' The Date arguments are boxed into the Object array and serialized in the same way as in
        ' the blocking call.
        Me.InvokeAsync("ConsultaTotalesSucursales", New Object() {ticket, proyectoID, tipoLoteID, userID, fechaInicio, FechaFin}, Me.ConsultaTotalesSucursalesOperationCompleted, userState)
    End Sub
    
    ''' <summary>
    ''' Forwards the four values from InvokeCompletedEventArgs into
    ''' ConsultaTotalesSucursalesCompletedEventArgs without reading the DataSet.
    ''' </summary>
    Private Sub OnConsultaTotalesSucursalesOperationCompleted(ByVal arg As Object)
        ' Skips raising when nothing is subscribed, so an unobserved call leaves no trace.
        If (Not (Me.ConsultaTotalesSucursalesCompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            RaiseEvent ConsultaTotalesSucursalesCompleted(Me, New ConsultaTotalesSucursalesCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    '''<remarks/>
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/ValidaEstatusLote", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
    Public Function ValidaEstatusLote(ByVal ticket As IDTicket, ByVal proyectoID As Integer, ByVal loteID As Integer) As EstatusLote
        ' The XmlSerializer has already turned the reply into an EstatusLote before Invoke
        ' returns. The cast below only changes the static type from Object.
        Dim results() As Object = Me.Invoke("ValidaEstatusLote", New Object() {ticket, proyectoID, loteID})
        Return CType(results(0),EstatusLote)
    End Function
    
    '''<remarks/>
    Public Function BeginValidaEstatusLote(ByVal ticket As IDTicket, ByVal proyectoID As Integer, ByVal loteID As Integer, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
        ' Shares the operation name ValidaEstatusLote with the blocking three-argument overload,
        ' so the request carries three values.
        Return Me.BeginInvoke("ValidaEstatusLote", New Object() {ticket, proyectoID, loteID}, callback, asyncState)
    End Function
    
    '''<remarks/>
    Public Function EndValidaEstatusLote(ByVal asyncResult As System.IAsyncResult) As EstatusLote
        ' Unpacks the EstatusLote reply of a call started by BeginValidaEstatusLote and rethrows
        ' any fault from that call.
        Dim results() As Object = Me.EndInvoke(asyncResult)
        Return CType(results(0),EstatusLote)
    End Function
    
    '''<remarks/>
    Public Overloads Sub ValidaEstatusLoteAsync(ByVal ticket As IDTicket, ByVal proyectoID As Integer, ByVal loteID As Integer)
        ' Passes Nothing for userState to the full overload.
        Me.ValidaEstatusLoteAsync(ticket, proyectoID, loteID, Nothing)
    End Sub
    
    '''<remarks/>
    Public Overloads Sub ValidaEstatusLoteAsync(ByVal ticket As IDTicket, ByVal proyectoID As Integer, ByVal loteID As Integer, ByVal userState As Object)
        ' Caches OnValidaEstatusLoteOperationCompleted on first use. This delegate is separate
        ' from the one used by ValidaEstatusLote1Async.
        If (Me.ValidaEstatusLoteOperationCompleted Is Nothing) Then
            Me.ValidaEstatusLoteOperationCompleted = AddressOf Me.OnValidaEstatusLoteOperationCompleted
        End If
        ' Sends the three-argument form of the request under the name ValidaEstatusLote.
        Me.InvokeAsync("ValidaEstatusLote", New Object() {ticket, proyectoID, loteID}, Me.ValidaEstatusLoteOperationCompleted, userState)
    End Sub
    
    ''' <summary>
    ''' Repackages the completion data into ValidaEstatusLoteCompletedEventArgs so subscribers
    ''' receive the EstatusLote result, error, cancel flag and user state.
    ''' </summary>
    Private Sub OnValidaEstatusLoteOperationCompleted(ByVal arg As Object)
        If (Not (Me.ValidaEstatusLoteCompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            ' Raised only for subscribers of ValidaEstatusLoteCompleted, which is a different
            ' event from ValidaEstatusLote1Completed.
            RaiseEvent ValidaEstatusLoteCompleted(Me, New ValidaEstatusLoteCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    '''<remarks/>
    <System.Web.Services.WebMethod(MessageName:="ValidaEstatusLote1"),  _
     System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/ValidaEstatusLote2", RequestElementName:="ValidaEstatusLote2", RequestNamespace:="http://tempuri.org/", ResponseElementName:="ValidaEstatusLote2Response", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
    Public Function ValidaEstatusLote(ByVal ticket As IDTicket, ByVal proyectoID As Integer, ByVal loteID As Integer, ByVal tipoLoteID As Integer) As <System.Xml.Serialization.XmlElementAttribute("ValidaEstatusLote2Result")> EstatusLote
        ' This string is the MessageName ValidaEstatusLote1 from the WebMethod attribute, not the
        ' Visual Basic name. Both overloads are called ValidaEstatusLote, and the base class looks
        ' methods up by message name, so passing ValidaEstatusLote here would pick up the
        ' three-argument overload's metadata instead. On the wire the operation is
        ' ValidaEstatusLote2, with its result read from the ValidaEstatusLote2Result element.
        Dim results() As Object = Me.Invoke("ValidaEstatusLote1", New Object() {ticket, proyectoID, loteID, tipoLoteID})
        Return CType(results(0),EstatusLote)
    End Function
    
    '''<remarks/>
    Public Function BeginValidaEstatusLote1(ByVal ticket As IDTicket, ByVal proyectoID As Integer, ByVal loteID As Integer, ByVal tipoLoteID As Integer, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
        ' Uses the message name ValidaEstatusLote1 so that the four-argument metadata, including
        ' tipoLoteID, governs serialization.
        Return Me.BeginInvoke("ValidaEstatusLote1", New Object() {ticket, proyectoID, loteID, tipoLoteID}, callback, asyncState)
    End Function
    
    '''<remarks/>
    Public Function EndValidaEstatusLote1(ByVal asyncResult As System.IAsyncResult) As EstatusLote
        ' Must be given the IAsyncResult from BeginValidaEstatusLote1. The reply is read as
        ' EstatusLote.
        Dim results() As Object = Me.EndInvoke(asyncResult)
        Return CType(results(0),EstatusLote)
    End Function
    
    '''<remarks/>
    Public Overloads Sub ValidaEstatusLote1Async(ByVal ticket As IDTicket, ByVal proyectoID As Integer, ByVal loteID As Integer, ByVal tipoLoteID As Integer)
        ' Passes Nothing as userState to the five-argument overload.
        Me.ValidaEstatusLote1Async(ticket, proyectoID, loteID, tipoLoteID, Nothing)
    End Sub
    
    '''<remarks/>
    Public Overloads Sub ValidaEstatusLote1Async(ByVal ticket As IDTicket, ByVal proyectoID As Integer, ByVal loteID As Integer, ByVal tipoLoteID As Integer, ByVal userState As Object)
        ' Stores its own delegate, apart from the three-argument variant's, so the two completions
        ' raise different events.
        If (Me.ValidaEstatusLote1OperationCompleted Is Nothing) Then
            Me.ValidaEstatusLote1OperationCompleted = AddressOf Me.OnValidaEstatusLote1OperationCompleted
        End If
        ' The four values are sent under the ValidaEstatusLote1 message name, so the server
        ' receives the ValidaEstatusLote2 request with tipoLoteID included.
        Me.InvokeAsync("ValidaEstatusLote1", New Object() {ticket, proyectoID, loteID, tipoLoteID}, Me.ValidaEstatusLote1OperationCompleted, userState)
    End Sub
    
    ''' <summary>
    ''' Wraps the completion data for the four-argument variant and raises
    ''' ValidaEstatusLote1Completed.
    ''' </summary>
    Private Sub OnValidaEstatusLote1OperationCompleted(ByVal arg As Object)
        ' ValidaEstatusLote1CompletedEvent is the generated backing field of the event. When it is
        ' Nothing, no one is listening and the result is discarded.
        If (Not (Me.ValidaEstatusLote1CompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            RaiseEvent ValidaEstatusLote1Completed(Me, New ValidaEstatusLote1CompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    '''<remarks/>
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/ConsultaRemesasXSucursal", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
    Public Function ConsultaRemesasXSucursal(ByVal ticket As IDTicket, ByVal proyectoID As Integer, ByVal TipoLoteID As Integer, ByVal fechaProceso As Date, ByVal SucursalID As Integer, ByVal TipoConsulta As Integer, ByVal fechaIngreso As Boolean) As System.Data.DataSet
        ' fechaIngreso comes last here, whereas ConsultaLotesXSucursal takes it sixth. Each array
        ' follows its own method's declaration, and the two orders cannot be swapped.
        Dim results() As Object = Me.Invoke("ConsultaRemesasXSucursal", New Object() {ticket, proyectoID, TipoLoteID, fechaProceso, SucursalID, TipoConsulta, fechaIngreso})
        Return CType(results(0),System.Data.DataSet)
    End Function
    
    '''<remarks/>
    Public Function BeginConsultaRemesasXSucursal(ByVal ticket As IDTicket, ByVal proyectoID As Integer, ByVal TipoLoteID As Integer, ByVal fechaProceso As Date, ByVal SucursalID As Integer, ByVal TipoConsulta As Integer, ByVal fechaIngreso As Boolean, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
        ' Sends the same seven positional values as the blocking call. The callback fires when the
        ' reply or a failure is in.
        Return Me.BeginInvoke("ConsultaRemesasXSucursal", New Object() {ticket, proyectoID, TipoLoteID, fechaProceso, SucursalID, TipoConsulta, fechaIngreso}, callback, asyncState)
    End Function
    
    '''<remarks/>
    Public Function EndConsultaRemesasXSucursal(ByVal asyncResult As System.IAsyncResult) As System.Data.DataSet
        ' Unpacks the DataSet for a call started by BeginConsultaRemesasXSucursal.
        Dim results() As Object = Me.EndInvoke(asyncResult)
        Return CType(results(0),System.Data.DataSet)
    End Function
    
    '''<remarks/>
    Public Overloads Sub ConsultaRemesasXSucursalAsync(ByVal ticket As IDTicket, ByVal proyectoID As Integer, ByVal TipoLoteID As Integer, ByVal fechaProceso As Date, ByVal SucursalID As Integer, ByVal TipoConsulta As Integer, ByVal fechaIngreso As Boolean)
        ' Delegates with userState set to Nothing.
        Me.ConsultaRemesasXSucursalAsync(ticket, proyectoID, TipoLoteID, fechaProceso, SucursalID, TipoConsulta, fechaIngreso, Nothing)
    End Sub
    
    '''<remarks/>
    Public Overloads Sub ConsultaRemesasXSucursalAsync(ByVal ticket As IDTicket, ByVal proyectoID As Integer, ByVal TipoLoteID As Integer, ByVal fechaProceso As Date, ByVal SucursalID As Integer, ByVal TipoConsulta As Integer, ByVal fechaIngreso As Boolean, ByVal userState As Object)
        ' Sets up the shared completion delegate on the first call only.
        If (Me.ConsultaRemesasXSucursalOperationCompleted Is Nothing) Then
            Me.ConsultaRemesasXSucursalOperationCompleted = AddressOf Me.OnConsultaRemesasXSucursalOperationCompleted
        End If
        ' fechaProceso is a Date and is serialized as xs:dateTime, just as in the blocking form.
        Me.InvokeAsync("ConsultaRemesasXSucursal", New Object() {ticket, proyectoID, TipoLoteID, fechaProceso, SucursalID, TipoConsulta, fechaIngreso}, Me.ConsultaRemesasXSucursalOperationCompleted, userState)
    End Sub
    
    ''' <summary>
    ''' Passes the outcome of ConsultaRemesasXSucursalAsync to subscribers of
    ''' ConsultaRemesasXSucursalCompleted.
    ''' </summary>
    Private Sub OnConsultaRemesasXSucursalOperationCompleted(ByVal arg As Object)
        If (Not (Me.ConsultaRemesasXSucursalCompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            ' Error and Cancelled are carried in the args, so subscribers must check them before
            ' reading the result.
            RaiseEvent ConsultaRemesasXSucursalCompleted(Me, New ConsultaRemesasXSucursalCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    '''<remarks/>
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/GetTotalSobrantes", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
    Public Function GetTotalSobrantes(ByVal ticket As IDTicket, ByVal proyectoID As Integer, ByVal FechaProceso As Date, ByVal PlazaSuc As String, ByVal TipoLoteID As String) As Integer
        ' TipoLoteID is a String here, while some other operations in this class take it as
        ' Integer. A caller holding the number 3 must pass "3".
        Dim results() As Object = Me.Invoke("GetTotalSobrantes", New Object() {ticket, proyectoID, FechaProceso, PlazaSuc, TipoLoteID})
        ' Unboxes the deserialized value: if the reply carries 12, results is {12} and 12 is
        ' returned. A Nothing element would turn into 0 under Visual Basic conversion rules, so a
        ' result of 0 does not by itself prove the server sent a value.
        Return CType(results(0),Integer)
    End Function
    
    '''<remarks/>
    Public Function BeginGetTotalSobrantes(ByVal ticket As IDTicket, ByVal proyectoID As Integer, ByVal FechaProceso As Date, ByVal PlazaSuc As String, ByVal TipoLoteID As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
        ' Starts the same five-argument request asynchronously. Pair it with EndGetTotalSobrantes.
        Return Me.BeginInvoke("GetTotalSobrantes", New Object() {ticket, proyectoID, FechaProceso, PlazaSuc, TipoLoteID}, callback, asyncState)
    End Function
    
    '''<remarks/>
    Public Function EndGetTotalSobrantes(ByVal asyncResult As System.IAsyncResult) As Integer
        ' Performs the same Integer unboxing as the blocking call once the asynchronous reply is
        ' in, and rethrows any failure first.
        Dim results() As Object = Me.EndInvoke(asyncResult)
        Return CType(results(0),Integer)
    End Function
    
    '''<remarks/>
    Public Overloads Sub GetTotalSobrantesAsync(ByVal ticket As IDTicket, ByVal proyectoID As Integer, ByVal FechaProceso As Date, ByVal PlazaSuc As String, ByVal TipoLoteID As String)
        ' Uses Nothing as userState.
        Me.GetTotalSobrantesAsync(ticket, proyectoID, FechaProceso, PlazaSuc, TipoLoteID, Nothing)
    End Sub
    
    '''<remarks/>
    Public Overloads Sub GetTotalSobrantesAsync(ByVal ticket As IDTicket, ByVal proyectoID As Integer, ByVal FechaProceso As Date, ByVal PlazaSuc As String, ByVal TipoLoteID As String, ByVal userState As Object)
        ' Caches the delegate on first use and reuses it for every later GetTotalSobrantesAsync
        ' call.
        If (Me.GetTotalSobrantesOperationCompleted Is Nothing) Then
            Me.GetTotalSobrantesOperationCompleted = AddressOf Me.OnGetTotalSobrantesOperationCompleted
        End If
        ' Sends the five values in the same order as GetTotalSobrantes.
        Me.InvokeAsync("GetTotalSobrantes", New Object() {ticket, proyectoID, FechaProceso, PlazaSuc, TipoLoteID}, Me.GetTotalSobrantesOperationCompleted, userState)
    End Sub
    
    ''' <summary>
    ''' Forwards the boxed Integer result without unboxing it, together with the error and cancel
    ''' state, to GetTotalSobrantesCompletedEventArgs.
    ''' </summary>
    Private Sub OnGetTotalSobrantesOperationCompleted(ByVal arg As Object)
        ' Raises the event only when a handler is attached. Otherwise the total is discarded.
        If (Not (Me.GetTotalSobrantesCompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            RaiseEvent GetTotalSobrantesCompleted(Me, New GetTotalSobrantesCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    '''<remarks/>
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/GetTotalSobrantesByLoteID", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
    Public Function GetTotalSobrantesByLoteID(ByVal ticket As IDTicket, ByVal proyectoID As Integer, ByVal FechaProceso As Date, ByVal PlazaSuc As String, ByVal TipoLoteID As String, ByVal LoteID As Integer) As Integer
        ' Takes the same first five arguments as GetTotalSobrantes plus LoteID as the sixth
        ' element. The leading values must keep their positions for the request to line up.
        Dim results() As Object = Me.Invoke("GetTotalSobrantesByLoteID", New Object() {ticket, proyectoID, FechaProceso, PlazaSuc, TipoLoteID, LoteID})
        Return CType(results(0),Integer)
    End Function
    
    '''<remarks/>
    Public Function BeginGetTotalSobrantesByLoteID(ByVal ticket As IDTicket, ByVal proyectoID As Integer, ByVal FechaProceso As Date, ByVal PlazaSuc As String, ByVal TipoLoteID As String, ByVal LoteID As Integer, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
        ' Uses the six-element argument array of GetTotalSobrantesByLoteID, so LoteID is included
        ' in the asynchronous request as well.
        Return Me.BeginInvoke("GetTotalSobrantesByLoteID", New Object() {ticket, proyectoID, FechaProceso, PlazaSuc, TipoLoteID, LoteID}, callback, asyncState)
    End Function
    
    '''<remarks/>
    Public Function EndGetTotalSobrantesByLoteID(ByVal asyncResult As System.IAsyncResult) As Integer
        ' Unboxes element 0 to Integer. As in the blocking call, an absent value would come back
        ' as 0.
        Dim results() As Object = Me.EndInvoke(asyncResult)
        Return CType(results(0),Integer)
    End Function
    
    '''<remarks/>
    Public Overloads Sub GetTotalSobrantesByLoteIDAsync(ByVal ticket As IDTicket, ByVal proyectoID As Integer, ByVal FechaProceso As Date, ByVal PlazaSuc As String, ByVal TipoLoteID As String, ByVal LoteID As Integer)
        ' Forwards to the full overload with Nothing as userState.
        Me.GetTotalSobrantesByLoteIDAsync(ticket, proyectoID, FechaProceso, PlazaSuc, TipoLoteID, LoteID, Nothing)
    End Sub
    
    '''<remarks/>
    Public Overloads Sub GetTotalSobrantesByLoteIDAsync(ByVal ticket As IDTicket, ByVal proyectoID As Integer, ByVal FechaProceso As Date, ByVal PlazaSuc As String, ByVal TipoLoteID As String, ByVal LoteID As Integer, ByVal userState As Object)
        ' Binds OnGetTotalSobrantesByLoteIDOperationCompleted once and keeps it in the field.
        If (Me.GetTotalSobrantesByLoteIDOperationCompleted Is Nothing) Then
            Me.GetTotalSobrantesByLoteIDOperationCompleted = AddressOf Me.OnGetTotalSobrantesByLoteIDOperationCompleted
        End If
        ' Returns immediately. The total arrives through GetTotalSobrantesByLoteIDCompleted.
        Me.InvokeAsync("GetTotalSobrantesByLoteID", New Object() {ticket, proyectoID, FechaProceso, PlazaSuc, TipoLoteID, LoteID}, Me.GetTotalSobrantesByLoteIDOperationCompleted, userState)
    End Sub
    
    ''' <summary>
    ''' Copies the completion data into the operation-specific args type before raising the event.
    ''' </summary>
    Private Sub OnGetTotalSobrantesByLoteIDOperationCompleted(ByVal arg As Object)
        ' When no handler is attached, nothing is raised and the result is lost.
        If (Not (Me.GetTotalSobrantesByLoteIDCompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            RaiseEvent GetTotalSobrantesByLoteIDCompleted(Me, New GetTotalSobrantesByLoteIDCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    '''<remarks/>
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/GetTotalNoCompensable", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
    Public Function GetTotalNoCompensable(ByVal ticket As IDTicket, ByVal proyectoID As Integer, ByVal FechaProceso As Date, ByVal PlazaSuc As String, ByVal TipoLoteID As String) As Integer
        ' Has the same argument shape and Integer result as GetTotalSobrantes but sends a
        ' different operation name, so only the name string and the SOAP action separate the two
        ' requests.
        Dim results() As Object = Me.Invoke("GetTotalNoCompensable", New Object() {ticket, proyectoID, FechaProceso, PlazaSuc, TipoLoteID})
        ' Unboxes the Integer result. For a reply of 5, results is {5} and 5 is returned. A
        ' Nothing element would yield 0.
        Return CType(results(0),Integer)
    End Function
    
    '''<remarks/>
    Public Function BeginGetTotalNoCompensable(ByVal ticket As IDTicket, ByVal proyectoID As Integer, ByVal FechaProceso As Date, ByVal PlazaSuc As String, ByVal TipoLoteID As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
        ' Starts the asynchronous form of GetTotalNoCompensable. The returned IAsyncResult must be
        ' passed to EndGetTotalNoCompensable.
        Return Me.BeginInvoke("GetTotalNoCompensable", New Object() {ticket, proyectoID, FechaProceso, PlazaSuc, TipoLoteID}, callback, asyncState)
    End Function
    
    '''<remarks/>
    Public Function EndGetTotalNoCompensable(ByVal asyncResult As System.IAsyncResult) As Integer
        ' Waits if the call is still running, rethrows any fault, and then unboxes element 0 as an
        ' Integer.
        Dim results() As Object = Me.EndInvoke(asyncResult)
        Return CType(results(0),Integer)
    End Function
    
    '''<remarks/>
    Public Overloads Sub GetTotalNoCompensableAsync(ByVal ticket As IDTicket, ByVal proyectoID As Integer, ByVal FechaProceso As Date, ByVal PlazaSuc As String, ByVal TipoLoteID As String)
        ' Passes Nothing as userState, so completions from this overload all share the same
        ' UserState.
        Me.GetTotalNoCompensableAsync(ticket, proyectoID, FechaProceso, PlazaSuc, TipoLoteID, Nothing)
    End Sub
    
    '''<remarks/>
    Public Overloads Sub GetTotalNoCompensableAsync(ByVal ticket As IDTicket, ByVal proyectoID As Integer, ByVal FechaProceso As Date, ByVal PlazaSuc As String, ByVal TipoLoteID As String, ByVal userState As Object)
        ' As with the other operations, the completion delegate is created only on the first call
        ' and cached for reuse.
        If (Me.GetTotalNoCompensableOperationCompleted Is Nothing) Then
            Me.GetTotalNoCompensableOperationCompleted = AddressOf Me.OnGetTotalNoCompensableOperationCompleted
        End If
        ' The cached delegate points at OnGetTotalNoCompensableOperationCompleted, which
        ' InvokeAsync calls once the reply or a failure has arrived, passing back userState
        ' unchanged.
        Me.InvokeAsync("GetTotalNoCompensable", New Object() {ticket, proyectoID, FechaProceso, PlazaSuc, TipoLoteID}, Me.GetTotalNoCompensableOperationCompleted, userState)
    End Sub
    
End Class
