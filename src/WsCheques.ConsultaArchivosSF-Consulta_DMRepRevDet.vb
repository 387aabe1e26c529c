' Extends the WsCheques SOAP client with calls for remote operations on SF files, keys and the
' Consulta_DMRep report queries. Most operations come in three shapes, all built on the inherited
' SoapHttpClientProtocol: a blocking call through Invoke, a Begin/End pair through BeginInvoke and
' EndInvoke, and an event-based Async call through InvokeAsync. The Async call's completion lands
' in a private On...OperationCompleted handler, which raises the matching ...Completed event.
' Every shape packs its arguments into an Object array in parameter order and reads the reply
' array back, with element 0 as the return value and element 1 as the returned Resp where an
' operation has one. All Async calls of the same operation on one instance share a completion
' delegate field that is created on first use.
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
    Public Overloads Sub InsertaArchivosSFAsync(ByVal ticket As IDTicket, ByVal proyectoID As Integer, ByVal SFID As String, ByVal SFError As Integer, ByVal SFErrorDesc As String, ByVal tareaId As Integer, ByVal LoteId As Integer, ByVal userState As Object)
        ' The completion delegate is created only on the first InsertaArchivosSF async call on
        ' this instance and reused afterwards, so every pending call of this operation goes
        ' through the same handler; the Is Nothing test stops each call from building a new
        ' delegate.
        If (Me.InsertaArchivosSFOperationCompleted Is Nothing) Then
            Me.InsertaArchivosSFOperationCompleted = AddressOf Me.OnInsertaArchivosSFOperationCompleted
        End If
        ' InvokeAsync finds the operation's SOAP description by the .NET method name given as the
        ' first argument, so this string must equal that method's name exactly. The array must
        ' list the values in that method's parameter order, or they are serialized into the wrong
        ' elements. userState is carried through untouched to the completed event, where it
        ' identifies which call finished.
        Me.InvokeAsync("InsertaArchivosSF", New Object() {ticket, proyectoID, SFID, SFError, SFErrorDesc, tareaId, LoteId}, Me.InsertaArchivosSFOperationCompleted, userState)
    End Sub
    
    ''' <summary>
    ''' Runs once when an InsertaArchivosSF async call finishes, whether it succeeded, failed or was
    ''' cancelled. The framework hands it an InvokeCompletedEventArgs boxed as Object, and the CType
    ''' below relies on that.
    ''' </summary>
    Private Sub OnInsertaArchivosSFOperationCompleted(ByVal arg As Object)
        ' InsertaArchivosSFCompletedEvent is the hidden delegate field that Visual Basic creates
        ' for the InsertaArchivosSFCompleted event. With no subscribers it is Nothing, and the
        ' reply is dropped without building any event arguments.
        If (Not (Me.InsertaArchivosSFCompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            ' Results, Error, Cancelled and UserState are copied as they are into the typed
            ' arguments, so subscribers should check Error and Cancelled before they trust the
            ' result.
            RaiseEvent InsertaArchivosSFCompleted(Me, New InsertaArchivosSFCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    '''<remarks/>
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/ConsultaArchivosSF", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
    Public Function ConsultaArchivosSF(ByVal ticket As IDTicket, ByVal proyectoID As Integer, ByVal SFID As String, ByVal tareaId As Integer, ByVal LoteId As Integer) As System.Data.DataSet
        ' Invoke serializes the array as the ConsultaArchivosSF request, blocks until the reply
        ' arrives, and returns the response values as an Object array. A SOAP fault or transport
        ' failure surfaces here as an exception, not as a return value.
        Dim results() As Object = Me.Invoke("ConsultaArchivosSF", New Object() {ticket, proyectoID, SFID, tareaId, LoteId})
        ' Element 0 holds the return value. If the reply carried no DataSet, the CType gives
        ' Nothing, so callers must allow for a missing DataSet.
        Return CType(results(0),System.Data.DataSet)
    End Function

    ''' <summary>
    ''' Sends the same request as ConsultaArchivosSF without blocking. callback runs when the
    ''' exchange ends, and asyncState comes back through the returned IAsyncResult's AsyncState.
    ''' </summary>
    Public Function BeginConsultaArchivosSF(ByVal ticket As IDTicket, ByVal proyectoID As Integer, ByVal SFID As String, ByVal tareaId As Integer, ByVal LoteId As Integer, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
        Return Me.BeginInvoke("ConsultaArchivosSF", New Object() {ticket, proyectoID, SFID, tareaId, LoteId}, callback, asyncState)
    End Function

    ''' <summary>
    ''' asyncResult must be the one returned by BeginConsultaArchivosSF on this instance. EndInvoke
    ''' waits if the reply is not in yet, and it throws any fault from the exchange here rather than
    ''' in the callback.
    ''' </summary>
    Public Function EndConsultaArchivosSF(ByVal asyncResult As System.IAsyncResult) As System.Data.DataSet
        Dim results() As Object = Me.EndInvoke(asyncResult)
        Return CType(results(0),System.Data.DataSet)
    End Function

    '''<remarks/>
    Public Overloads Sub ConsultaArchivosSFAsync(ByVal ticket As IDTicket, ByVal proyectoID As Integer, ByVal SFID As String, ByVal tareaId As Integer, ByVal LoteId As Integer)
        ' Passes Nothing as userState, so completed events from overlapping calls made through
        ' this overload cannot be told apart by UserState.
        Me.ConsultaArchivosSFAsync(ticket, proyectoID, SFID, tareaId, LoteId, Nothing)
    End Sub
    
    '''<remarks/>
    Public Overloads Sub ConsultaArchivosSFAsync(ByVal ticket As IDTicket, ByVal proyectoID As Integer, ByVal SFID As String, ByVal tareaId As Integer, ByVal LoteId As Integer, ByVal userState As Object)
        ' Builds the shared completion delegate lazily, as the other operations do; one handler
        ' serves every pending ConsultaArchivosSF async call on this client.
        If (Me.ConsultaArchivosSFOperationCompleted Is Nothing) Then
            Me.ConsultaArchivosSFOperationCompleted = AddressOf Me.OnConsultaArchivosSFOperationCompleted
        End If
        ' The values and their order match the synchronous ConsultaArchivosSF request exactly, so
        ' both paths put the same message on the wire.
        Me.InvokeAsync("ConsultaArchivosSF", New Object() {ticket, proyectoID, SFID, tareaId, LoteId}, Me.ConsultaArchivosSFOperationCompleted, userState)
    End Sub
    
    ''' <summary>
    ''' Turns the untyped completion into the ConsultaArchivosSFCompleted event and does nothing
    ''' when that event has no handlers.
    ''' </summary>
    Private Sub OnConsultaArchivosSFOperationCompleted(ByVal arg As Object)
        If (Not (Me.ConsultaArchivosSFCompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            ' The raw Results array is passed through, so element 0, the DataSet, reaches
            ' subscribers through the typed event arguments.
            RaiseEvent ConsultaArchivosSFCompleted(Me, New ConsultaArchivosSFCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    '''<remarks/>
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/ActualizaArchivosSF", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
    Public Function ActualizaArchivosSF(ByVal ticket As IDTicket, ByVal proyectoID As Integer, ByVal SFID As String, ByVal SFErrorDesc As String) As Boolean
        ' ActualizaArchivosSF sends no tareaId or LoteId; the request is identified only by
        ' ticket, proyectoID and SFID, plus the SFErrorDesc text.
        Dim results() As Object = Me.Invoke("ActualizaArchivosSF", New Object() {ticket, proyectoID, SFID, SFErrorDesc})
        ' CType of Nothing to Boolean gives False in Visual Basic, so a reply with no result value
        ' cannot be told apart from an explicit False.
        Return CType(results(0),Boolean)
    End Function

    ''' <summary>
    ''' Starts ActualizaArchivosSF asynchronously. Each Begin call must later be closed by
    ''' EndActualizaArchivosSF on the same IAsyncResult to read the Boolean.
    ''' </summary>
    Public Function BeginActualizaArchivosSF(ByVal ticket As IDTicket, ByVal proyectoID As Integer, ByVal SFID As String, ByVal SFErrorDesc As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
        Return Me.BeginInvoke("ActualizaArchivosSF", New Object() {ticket, proyectoID, SFID, SFErrorDesc}, callback, asyncState)
    End Function

    ''' <summary>
    ''' Unpacks the reply just as the synchronous call does; element 0 is the Boolean outcome.
    ''' </summary>
    Public Function EndActualizaArchivosSF(ByVal asyncResult As System.IAsyncResult) As Boolean
        Dim results() As Object = Me.EndInvoke(asyncResult)
        Return CType(results(0),Boolean)
    End Function

    '''<remarks/>
    Public Overloads Sub ActualizaArchivosSFAsync(ByVal ticket As IDTicket, ByVal proyectoID As Integer, ByVal SFID As String, ByVal SFErrorDesc As String)
        ' Convenience overload without userState; the null state is forwarded as it is.
        Me.ActualizaArchivosSFAsync(ticket, proyectoID, SFID, SFErrorDesc, Nothing)
    End Sub
    
    '''<remarks/>
    Public Overloads Sub ActualizaArchivosSFAsync(ByVal ticket As IDTicket, ByVal proyectoID As Integer, ByVal SFID As String, ByVal SFErrorDesc As String, ByVal userState As Object)
        ' Creates the completion delegate for ActualizaArchivosSF only once per instance, on the
        ' first call.
        If (Me.ActualizaArchivosSFOperationCompleted Is Nothing) Then
            Me.ActualizaArchivosSFOperationCompleted = AddressOf Me.OnActualizaArchivosSFOperationCompleted
        End If
        ' The operation name string and the four values must stay in step with the
        ' ActualizaArchivosSF declaration above, or the lookup or the serialization fails.
        Me.InvokeAsync("ActualizaArchivosSF", New Object() {ticket, proyectoID, SFID, SFErrorDesc}, Me.ActualizaArchivosSFOperationCompleted, userState)
    End Sub
    
    ''' <summary>
    ''' Raises ActualizaArchivosSFCompleted only when some handler is attached; otherwise the
    ''' outcome is discarded.
    ''' </summary>
    Private Sub OnActualizaArchivosSFOperationCompleted(ByVal arg As Object)
        If (Not (Me.ActualizaArchivosSFCompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            ' Wraps the completion data without looking at it. A failed call still raises the
            ' event, with Error set.
            RaiseEvent ActualizaArchivosSFCompleted(Me, New ActualizaArchivosSFCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    '''<remarks/>
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/DelArchivosEnviadosSF", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
    Public Function DelArchivosEnviadosSF(ByVal ticket As IDTicket, ByVal proyectoID As Integer, ByVal tareaId As Integer, ByVal LoteId As Integer) As Boolean
        ' DelArchivosEnviadosSF sends no SFID: the request names only proyectoID, tareaId and
        ' LoteId besides the ticket, so whatever it acts on is chosen by those ids alone.
        Dim results() As Object = Me.Invoke("DelArchivosEnviadosSF", New Object() {ticket, proyectoID, tareaId, LoteId})
        ' As with the other Boolean replies, a missing value converts to False.
        Return CType(results(0),Boolean)
    End Function

    ''' <summary>
    ''' Non-blocking form of DelArchivosEnviadosSF. The same four values go in the same order,
    ''' followed by the callback and state that BeginInvoke expects.
    ''' </summary>
    Public Function BeginDelArchivosEnviadosSF(ByVal ticket As IDTicket, ByVal proyectoID As Integer, ByVal tareaId As Integer, ByVal LoteId As Integer, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
        Return Me.BeginInvoke("DelArchivosEnviadosSF", New Object() {ticket, proyectoID, tareaId, LoteId}, callback, asyncState)
    End Function

    ''' <summary>
    ''' Must receive the IAsyncResult from BeginDelArchivosEnviadosSF; any fault raised by the
    ''' remote call comes out of EndInvoke here.
    ''' </summary>
    Public Function EndDelArchivosEnviadosSF(ByVal asyncResult As System.IAsyncResult) As Boolean
        Dim results() As Object = Me.EndInvoke(asyncResult)
        Return CType(results(0),Boolean)
    End Function

    '''<remarks/>
    Public Overloads Sub DelArchivosEnviadosSFAsync(ByVal ticket As IDTicket, ByVal proyectoID As Integer, ByVal tareaId As Integer, ByVal LoteId As Integer)
        ' Forwards with a null userState, so concurrent calls share one indistinguishable state
        ' value.
        Me.DelArchivosEnviadosSFAsync(ticket, proyectoID, tareaId, LoteId, Nothing)
    End Sub
    
    '''<remarks/>
    Public Overloads Sub DelArchivosEnviadosSFAsync(ByVal ticket As IDTicket, ByVal proyectoID As Integer, ByVal tareaId As Integer, ByVal LoteId As Integer, ByVal userState As Object)
        ' Lazily sets up the shared DelArchivosEnviadosSF completion delegate.
        If (Me.DelArchivosEnviadosSFOperationCompleted Is Nothing) Then
            Me.DelArchivosEnviadosSFOperationCompleted = AddressOf Me.OnDelArchivosEnviadosSFOperationCompleted
        End If
        ' The value order proyectoID, tareaId, LoteId matches the synchronous request above.
        Me.InvokeAsync("DelArchivosEnviadosSF", New Object() {ticket, proyectoID, tareaId, LoteId}, Me.DelArchivosEnviadosSFOperationCompleted, userState)
    End Sub
    
    ''' <summary>
    ''' Converts the framework completion into DelArchivosEnviadosSFCompleted when there are
    ''' subscribers.
    ''' </summary>
    Private Sub OnDelArchivosEnviadosSFOperationCompleted(ByVal arg As Object)
        If (Not (Me.DelArchivosEnviadosSFCompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            RaiseEvent DelArchivosEnviadosSFCompleted(Me, New DelArchivosEnviadosSFCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    '''<remarks/>
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/GetKeysPlazaSucursal", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
    Public Function GetKeysPlazaSucursal(ByVal ticket As IDTicket, ByVal proyectoID As Integer, ByVal PlazaSucursal As String) As System.Data.DataSet
        ' Returns a DataSet like GetKeys but is keyed by the PlazaSucursal string instead of an
        ' integer SucursalID; the two are separate remote operations.
        Dim results() As Object = Me.Invoke("GetKeysPlazaSucursal", New Object() {ticket, proyectoID, PlazaSucursal})
        ' Element 0 is the DataSet, or Nothing when the reply holds none.
        Return CType(results(0),System.Data.DataSet)
    End Function

    ''' <summary>
    ''' Starts GetKeysPlazaSucursal without blocking; pair it with EndGetKeysPlazaSucursal.
    ''' </summary>
    Public Function BeginGetKeysPlazaSucursal(ByVal ticket As IDTicket, ByVal proyectoID As Integer, ByVal PlazaSucursal As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
        Return Me.BeginInvoke("GetKeysPlazaSucursal", New Object() {ticket, proyectoID, PlazaSucursal}, callback, asyncState)
    End Function

    ''' <summary>
    ''' Blocks, if needed, until the call begun above finishes, then returns its DataSet or throws
    ''' its fault.
    ''' </summary>
    Public Function EndGetKeysPlazaSucursal(ByVal asyncResult As System.IAsyncResult) As System.Data.DataSet
        Dim results() As Object = Me.EndInvoke(asyncResult)
        Return CType(results(0),System.Data.DataSet)
    End Function

    '''<remarks/>
    Public Overloads Sub GetKeysPlazaSucursalAsync(ByVal ticket As IDTicket, ByVal proyectoID As Integer, ByVal PlazaSucursal As String)
        ' Overload that supplies Nothing as userState.
        Me.GetKeysPlazaSucursalAsync(ticket, proyectoID, PlazaSucursal, Nothing)
    End Sub
    
    '''<remarks/>
    Public Overloads Sub GetKeysPlazaSucursalAsync(ByVal ticket As IDTicket, ByVal proyectoID As Integer, ByVal PlazaSucursal As String, ByVal userState As Object)
        ' Creates the GetKeysPlazaSucursal completion delegate once and then reuses it.
        If (Me.GetKeysPlazaSucursalOperationCompleted Is Nothing) Then
            Me.GetKeysPlazaSucursalOperationCompleted = AddressOf Me.OnGetKeysPlazaSucursalOperationCompleted
        End If
        ' Sends the three values in the same order as the synchronous GetKeysPlazaSucursal call.
        Me.InvokeAsync("GetKeysPlazaSucursal", New Object() {ticket, proyectoID, PlazaSucursal}, Me.GetKeysPlazaSucursalOperationCompleted, userState)
    End Sub
    
    ''' <summary>
    ''' Raises GetKeysPlazaSucursalCompleted with the raw results, error, cancel flag and state, and
    ''' only when handlers exist.
    ''' </summary>
    Private Sub OnGetKeysPlazaSucursalOperationCompleted(ByVal arg As Object)
        If (Not (Me.GetKeysPlazaSucursalCompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            RaiseEvent GetKeysPlazaSucursalCompleted(Me, New GetKeysPlazaSucursalCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    '''<remarks/>
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/GetKeys", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
    Public Function GetKeys(ByVal ticket As IDTicket, ByVal proyectoID As Integer, ByVal SucursalID As Integer) As System.Data.DataSet
        ' SucursalID is sent as an integer; for example, passing 0 sends 0 to the service, and
        ' nothing here checks the value.
        Dim results() As Object = Me.Invoke("GetKeys", New Object() {ticket, proyectoID, SucursalID})
        ' Unpacks element 0 as the DataSet.
        Return CType(results(0),System.Data.DataSet)
    End Function

    ''' <summary>
    ''' Begin form of GetKeys; callback and asyncState are handled by BeginInvoke, not by the
    ''' service.
    ''' </summary>
    Public Function BeginGetKeys(ByVal ticket As IDTicket, ByVal proyectoID As Integer, ByVal SucursalID As Integer, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
        Return Me.BeginInvoke("GetKeys", New Object() {ticket, proyectoID, SucursalID}, callback, asyncState)
    End Function

    ''' <summary>
    ''' Closes a GetKeys call started with BeginGetKeys and rethrows any failure from it.
    ''' </summary>
    Public Function EndGetKeys(ByVal asyncResult As System.IAsyncResult) As System.Data.DataSet
        Dim results() As Object = Me.EndInvoke(asyncResult)
        Return CType(results(0),System.Data.DataSet)
    End Function

    '''<remarks/>
    Public Overloads Sub GetKeysAsync(ByVal ticket As IDTicket, ByVal proyectoID As Integer, ByVal SucursalID As Integer)
        ' Forwards to the full overload with no userState.
        Me.GetKeysAsync(ticket, proyectoID, SucursalID, Nothing)
    End Sub
    
    '''<remarks/>
    Public Overloads Sub GetKeysAsync(ByVal ticket As IDTicket, ByVal proyectoID As Integer, ByVal SucursalID As Integer, ByVal userState As Object)
        ' Creates the GetKeys completion delegate only once per client instance.
        If (Me.GetKeysOperationCompleted Is Nothing) Then
            Me.GetKeysOperationCompleted = AddressOf Me.OnGetKeysOperationCompleted
        End If
        ' Uses the same operation name as the synchronous GetKeys, which InvokeAsync needs to find
        ' its SOAP mapping.
        Me.InvokeAsync("GetKeys", New Object() {ticket, proyectoID, SucursalID}, Me.GetKeysOperationCompleted, userState)
    End Sub
    
    ''' <summary>
    ''' Raises GetKeysCompleted only if subscribed, after wrapping the completion data in typed
    ''' arguments.
    ''' </summary>
    Private Sub OnGetKeysOperationCompleted(ByVal arg As Object)
        If (Not (Me.GetKeysCompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            RaiseEvent GetKeysCompleted(Me, New GetKeysCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    '''<remarks/>
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/Consulta_DMRepSobDet por Fecha Ingreso", RequestElementName:="Consulta_DMRepSobDet por Fecha Ingreso", RequestNamespace:="http://tempuri.org/", ResponseElementName:="Consulta_DMRepSobDet por Fecha IngresoResponse", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
    Public Function Consulta_DMRepSobDet(ByVal ticket As IDTicket, ByVal proyectoID As Integer, ByVal PlazaSucursal As String, ByVal FechaIni As Date, ByVal FechaFin As Date, ByVal TipoLoteID As Integer, ByVal LoteID As Integer, ByVal MonedaID As Integer, ByVal fechaIngreso As Boolean, ByRef Resp As String) As <System.Xml.Serialization.XmlElementAttribute("Consulta_DMRepSobDet por Fecha IngresoResult")> System.Data.DataSet
        ' The first argument is the .NET method name, not the wire name. The attribute above maps
        ' this method to the action and request element "Consulta_DMRepSobDet por Fecha Ingreso",
        ' and the XmlElementAttribute on the return type names the result element. Renaming the
        ' method without changing this string breaks the lookup. Resp is ByRef, so its current
        ' value is sent with the request as well as read back from the reply.
        Dim results() As Object = Me.Invoke("Consulta_DMRepSobDet", New Object() {ticket, proyectoID, PlazaSucursal, FechaIni, FechaFin, TipoLoteID, LoteID, MonedaID, fechaIngreso, Resp})
        ' Out values follow the return value in the reply array, so the updated Resp is element 1.
        ' If Invoke throws, this line never runs and the caller's Resp keeps the value it had
        ' before the call.
        Resp = CType(results(1),String)
        ' The DataSet is returned only after Resp has been written back, so a caller sees both or,
        ' on an exception, neither.
        Return CType(results(0),System.Data.DataSet)
    End Function

    ''' <summary>
    ''' Resp is taken ByVal here because the call has not run yet; its returned value can be
    ''' collected only through the ByRef parameter of EndConsulta_DMRepSobDet.
    ''' </summary>
    Public Function BeginConsulta_DMRepSobDet(ByVal ticket As IDTicket, ByVal proyectoID As Integer, ByVal PlazaSucursal As String, ByVal FechaIni As Date, ByVal FechaFin As Date, ByVal TipoLoteID As Integer, ByVal LoteID As Integer, ByVal MonedaID As Integer, ByVal fechaIngreso As Boolean, ByVal Resp As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
        Return Me.BeginInvoke("Consulta_DMRepSobDet", New Object() {ticket, proyectoID, PlazaSucursal, FechaIni, FechaFin, TipoLoteID, LoteID, MonedaID, fechaIngreso, Resp}, callback, asyncState)
    End Function

    ''' <summary>
    ''' Must receive the IAsyncResult from BeginConsulta_DMRepSobDet. It fills Resp from the reply
    ''' and returns the DataSet.
    ''' </summary>
    Public Function EndConsulta_DMRepSobDet(ByVal asyncResult As System.IAsyncResult, ByRef Resp As String) As System.Data.DataSet
        Dim results() As Object = Me.EndInvoke(asyncResult)
        ' Element 1 of the reply array is the returned Resp, as in the synchronous call.
        Resp = CType(results(1),String)
        Return CType(results(0),System.Data.DataSet)
    End Function

    '''<remarks/>
    Public Overloads Sub Consulta_DMRepSobDetAsync(ByVal ticket As IDTicket, ByVal proyectoID As Integer, ByVal PlazaSucursal As String, ByVal FechaIni As Date, ByVal FechaFin As Date, ByVal TipoLoteID As Integer, ByVal LoteID As Integer, ByVal MonedaID As Integer, ByVal fechaIngreso As Boolean, ByVal Resp As String)
        ' Resp is still sent as an input. The event-based path has no ByRef variable to fill, so
        ' the returned Resp reaches the caller only inside the completed event's Results.
        Me.Consulta_DMRepSobDetAsync(ticket, proyectoID, PlazaSucursal, FechaIni, FechaFin, TipoLoteID, LoteID, MonedaID, fechaIngreso, Resp, Nothing)
    End Sub
    
    '''<remarks/>
    Public Overloads Sub Consulta_DMRepSobDetAsync(ByVal ticket As IDTicket, ByVal proyectoID As Integer, ByVal PlazaSucursal As String, ByVal FechaIni As Date, ByVal FechaFin As Date, ByVal TipoLoteID As Integer, ByVal LoteID As Integer, ByVal MonedaID As Integer, ByVal fechaIngreso As Boolean, ByVal Resp As String, ByVal userState As Object)
        ' Creates the Consulta_DMRepSobDet completion delegate once and then reuses it.
        If (Me.Consulta_DMRepSobDetOperationCompleted Is Nothing) Then
            Me.Consulta_DMRepSobDetOperationCompleted = AddressOf Me.OnConsulta_DMRepSobDetOperationCompleted
        End If
        ' The ten values keep the same order as the synchronous call, and Resp is the last of
        ' them.
        Me.InvokeAsync("Consulta_DMRepSobDet", New Object() {ticket, proyectoID, PlazaSucursal, FechaIni, FechaFin, TipoLoteID, LoteID, MonedaID, fechaIngreso, Resp}, Me.Consulta_DMRepSobDetOperationCompleted, userState)
    End Sub
    
    ''' <summary>
    ''' Raises Consulta_DMRepSobDetCompleted only when handlers exist.
    ''' </summary>
    Private Sub OnConsulta_DMRepSobDetOperationCompleted(ByVal arg As Object)
        If (Not (Me.Consulta_DMRepSobDetCompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            ' The whole Results array is handed to the typed arguments, so element 0, the DataSet,
            ' and element 1, the returned Resp, both reach subscribers.
            RaiseEvent Consulta_DMRepSobDetCompleted(Me, New Consulta_DMRepSobDetCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    '''<remarks/>
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/Consulta_DMRepFal", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
    Public Function Consulta_DMRepFal(ByVal ticket As IDTicket, ByVal proyectoID As Integer, ByVal PlazaSucursal As String, ByVal Fecha As Date, ByVal TipoLoteID As Integer, ByVal MonedaID As Integer, ByRef Resp As String) As System.Data.DataSet
        ' Consulta_DMRepFal takes a single Fecha instead of the FechaIni and FechaFin pair of
        ' Consulta_DMRepSobDet, and sends no LoteID or fechaIngreso flag. Resp goes out with the
        ' request and comes back in the reply.
        Dim results() As Object = Me.Invoke("Consulta_DMRepFal", New Object() {ticket, proyectoID, PlazaSucursal, Fecha, TipoLoteID, MonedaID, Resp})
        ' Writes the returned Resp, element 1, into the caller's variable before the DataSet is
        ' returned.
        Resp = CType(results(1),String)
        Return CType(results(0),System.Data.DataSet)
    End Function

    ''' <summary>
    ''' Resp is sent by value; the updated text is recovered through EndConsulta_DMRepFal.
    ''' </summary>
    Public Function BeginConsulta_DMRepFal(ByVal ticket As IDTicket, ByVal proyectoID As Integer, ByVal PlazaSucursal As String, ByVal Fecha As Date, ByVal TipoLoteID As Integer, ByVal MonedaID As Integer, ByVal Resp As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
        Return Me.BeginInvoke("Consulta_DMRepFal", New Object() {ticket, proyectoID, PlazaSucursal, Fecha, TipoLoteID, MonedaID, Resp}, callback, asyncState)
    End Function

    ''' <summary>
    ''' Reads Resp from element 1 and the DataSet from element 0 of the completed call's reply.
    ''' </summary>
    Public Function EndConsulta_DMRepFal(ByVal asyncResult As System.IAsyncResult, ByRef Resp As String) As System.Data.DataSet
        Dim results() As Object = Me.EndInvoke(asyncResult)
        Resp = CType(results(1),String)
        Return CType(results(0),System.Data.DataSet)
    End Function

    '''<remarks/>
    Public Overloads Sub Consulta_DMRepFalAsync(ByVal ticket As IDTicket, ByVal proyectoID As Integer, ByVal PlazaSucursal As String, ByVal Fecha As Date, ByVal TipoLoteID As Integer, ByVal MonedaID As Integer, ByVal Resp As String)
        ' Overload without userState; Resp is forwarded only as an input.
        Me.Consulta_DMRepFalAsync(ticket, proyectoID, PlazaSucursal, Fecha, TipoLoteID, MonedaID, Resp, Nothing)
    End Sub
    
    '''<remarks/>
    Public Overloads Sub Consulta_DMRepFalAsync(ByVal ticket As IDTicket, ByVal proyectoID As Integer, ByVal PlazaSucursal As String, ByVal Fecha As Date, ByVal TipoLoteID As Integer, ByVal MonedaID As Integer, ByVal Resp As String, ByVal userState As Object)
        ' Lazily creates the Consulta_DMRepFal completion delegate, which is shared by later
        ' calls.
        If (Me.Consulta_DMRepFalOperationCompleted Is Nothing) Then
            Me.Consulta_DMRepFalOperationCompleted = AddressOf Me.OnConsulta_DMRepFalOperationCompleted
        End If
        ' The array order must stay ticket, proyectoID, PlazaSucursal, Fecha, TipoLoteID,
        ' MonedaID, Resp to match the synchronous request.
        Me.InvokeAsync("Consulta_DMRepFal", New Object() {ticket, proyectoID, PlazaSucursal, Fecha, TipoLoteID, MonedaID, Resp}, Me.Consulta_DMRepFalOperationCompleted, userState)
    End Sub
    
    ''' <summary>
    ''' Raises Consulta_DMRepFalCompleted only when handlers exist; the returned Resp travels in the
    ''' Results array.
    ''' </summary>
    Private Sub OnConsulta_DMRepFalOperationCompleted(ByVal arg As Object)
        If (Not (Me.Consulta_DMRepFalCompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            RaiseEvent Consulta_DMRepFalCompleted(Me, New Consulta_DMRepFalCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    '''<remarks/>
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/Consulta_DMRepFalDet", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
    Public Function Consulta_DMRepFalDet(ByVal ticket As IDTicket, ByVal proyectoID As Integer, ByVal PlazaSucursal As String, ByVal Fecha As Date, ByVal TipoLoteID As Integer, ByVal Terminal As String, ByVal MonedaID As Integer, ByRef Resp As String) As System.Data.DataSet
        ' Same request as Consulta_DMRepFal plus a Terminal string between TipoLoteID and
        ' MonedaID; every shape of this operation must keep Terminal in that position.
        Dim results() As Object = Me.Invoke("Consulta_DMRepFalDet", New Object() {ticket, proyectoID, PlazaSucursal, Fecha, TipoLoteID, Terminal, MonedaID, Resp})
        ' The returned Resp is element 1, right after the DataSet in element 0.
        Resp = CType(results(1),String)
        Return CType(results(0),System.Data.DataSet)
    End Function

    ''' <summary>
    ''' Begin form of Consulta_DMRepFalDet; the returned Resp can be read only through
    ''' EndConsulta_DMRepFalDet.
    ''' </summary>
    Public Function BeginConsulta_DMRepFalDet(ByVal ticket As IDTicket, ByVal proyectoID As Integer, ByVal PlazaSucursal As String, ByVal Fecha As Date, ByVal TipoLoteID As Integer, ByVal Terminal As String, ByVal MonedaID As Integer, ByVal Resp As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
        Return Me.BeginInvoke("Consulta_DMRepFalDet", New Object() {ticket, proyectoID, PlazaSucursal, Fecha, TipoLoteID, Terminal, MonedaID, Resp}, callback, asyncState)
    End Function

    ''' <summary>
    ''' Must receive the IAsyncResult from BeginConsulta_DMRepFalDet, and throws that call's fault
    ''' if it failed.
    ''' </summary>
    Public Function EndConsulta_DMRepFalDet(ByVal asyncResult As System.IAsyncResult, ByRef Resp As String) As System.Data.DataSet
        Dim results() As Object = Me.EndInvoke(asyncResult)
        Resp = CType(results(1),String)
        Return CType(results(0),System.Data.DataSet)
    End Function

    '''<remarks/>
    Public Overloads Sub Consulta_DMRepFalDetAsync(ByVal ticket As IDTicket, ByVal proyectoID As Integer, ByVal PlazaSucursal As String, ByVal Fecha As Date, ByVal TipoLoteID As Integer, ByVal Terminal As String, ByVal MonedaID As Integer, ByVal Resp As String)
        ' Passes Nothing as userState and sends Resp only as an input.
        Me.Consulta_DMRepFalDetAsync(ticket, proyectoID, PlazaSucursal, Fecha, TipoLoteID, Terminal, MonedaID, Resp, Nothing)
    End Sub
    
    '''<remarks/>
    Public Overloads Sub Consulta_DMRepFalDetAsync(ByVal ticket As IDTicket, ByVal proyectoID As Integer, ByVal PlazaSucursal As String, ByVal Fecha As Date, ByVal TipoLoteID As Integer, ByVal Terminal As String, ByVal MonedaID As Integer, ByVal Resp As String, ByVal userState As Object)
        ' Creates the Consulta_DMRepFalDet completion delegate once per instance.
        If (Me.Consulta_DMRepFalDetOperationCompleted Is Nothing) Then
            Me.Consulta_DMRepFalDetOperationCompleted = AddressOf Me.OnConsulta_DMRepFalDetOperationCompleted
        End If
        ' Keeps Terminal in sixth position, as the synchronous request does.
        Me.InvokeAsync("Consulta_DMRepFalDet", New Object() {ticket, proyectoID, PlazaSucursal, Fecha, TipoLoteID, Terminal, MonedaID, Resp}, Me.Consulta_DMRepFalDetOperationCompleted, userState)
    End Sub
    
    ''' <summary>
    ''' Raises Consulta_DMRepFalDetCompleted only when subscribed, passing the raw completion data
    ''' through.
    ''' </summary>
    Private Sub OnConsulta_DMRepFalDetOperationCompleted(ByVal arg As Object)
        If (Not (Me.Consulta_DMRepFalDetCompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            RaiseEvent Consulta_DMRepFalDetCompleted(Me, New Consulta_DMRepFalDetCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    '''<remarks/>
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/Consulta_DMRepRev", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
    Public Function Consulta_DMRepRev(ByVal ticket As IDTicket, ByVal proyectoID As Integer, ByVal PlazaSucursal As String, ByVal Fecha As Date, ByVal TipoLoteID As Integer, ByVal MonedaID As Integer, ByRef Resp As String) As System.Data.DataSet
        ' Consulta_DMRepRev sends the same parameters as Consulta_DMRepFal, but it is a separate
        ' remote operation with its own name and reply.
        Dim results() As Object = Me.Invoke("Consulta_DMRepRev", New Object() {ticket, proyectoID, PlazaSucursal, Fecha, TipoLoteID, MonedaID, Resp})
        ' Copies the returned Resp from element 1 into the caller's variable; on an exception from
        ' Invoke this line is skipped.
        Resp = CType(results(1),String)
        Return CType(results(0),System.Data.DataSet)
    End Function

    ''' <summary>
    ''' Starts Consulta_DMRepRev without blocking; Resp here is only the value sent.
    ''' </summary>
    Public Function BeginConsulta_DMRepRev(ByVal ticket As IDTicket, ByVal proyectoID As Integer, ByVal PlazaSucursal As String, ByVal Fecha As Date, ByVal TipoLoteID As Integer, ByVal MonedaID As Integer, ByVal Resp As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
        Return Me.BeginInvoke("Consulta_DMRepRev", New Object() {ticket, proyectoID, PlazaSucursal, Fecha, TipoLoteID, MonedaID, Resp}, callback, asyncState)
    End Function

    ''' <summary>
    ''' Collects the Consulta_DMRepRev reply and writes the returned Resp back through the ByRef
    ''' parameter.
    ''' </summary>
    Public Function EndConsulta_DMRepRev(ByVal asyncResult As System.IAsyncResult, ByRef Resp As String) As System.Data.DataSet
        Dim results() As Object = Me.EndInvoke(asyncResult)
        Resp = CType(results(1),String)
        Return CType(results(0),System.Data.DataSet)
    End Function

    '''<remarks/>
    Public Overloads Sub Consulta_DMRepRevAsync(ByVal ticket As IDTicket, ByVal proyectoID As Integer, ByVal PlazaSucursal As String, ByVal Fecha As Date, ByVal TipoLoteID As Integer, ByVal MonedaID As Integer, ByVal Resp As String)
        ' Forwards to the full overload with a null userState.
        Me.Consulta_DMRepRevAsync(ticket, proyectoID, PlazaSucursal, Fecha, TipoLoteID, MonedaID, Resp, Nothing)
    End Sub
    
    '''<remarks/>
    Public Overloads Sub Consulta_DMRepRevAsync(ByVal ticket As IDTicket, ByVal proyectoID As Integer, ByVal PlazaSucursal As String, ByVal Fecha As Date, ByVal TipoLoteID As Integer, ByVal MonedaID As Integer, ByVal Resp As String, ByVal userState As Object)
        ' Creates the Consulta_DMRepRev completion delegate lazily, as for the other operations.
        If (Me.Consulta_DMRepRevOperationCompleted Is Nothing) Then
            Me.Consulta_DMRepRevOperationCompleted = AddressOf Me.OnConsulta_DMRepRevOperationCompleted
        End If
        ' The seven values keep the order of the synchronous Consulta_DMRepRev request.
        Me.InvokeAsync("Consulta_DMRepRev", New Object() {ticket, proyectoID, PlazaSucursal, Fecha, TipoLoteID, MonedaID, Resp}, Me.Consulta_DMRepRevOperationCompleted, userState)
    End Sub
    
    ''' <summary>
    ''' Raises Consulta_DMRepRevCompleted only when handlers are attached; otherwise the result and
    ''' the returned Resp are discarded.
    ''' </summary>
    Private Sub OnConsulta_DMRepRevOperationCompleted(ByVal arg As Object)
        If (Not (Me.Consulta_DMRepRevCompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            RaiseEvent Consulta_DMRepRevCompleted(Me, New Consulta_DMRepRevCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    '''<remarks/>
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/Consulta_DMRepRevDet", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
    Public Function Consulta_DMRepRevDet(ByVal ticket As IDTicket, ByVal proyectoID As Integer, ByVal PlazaSucursal As String, ByVal Fecha As Date, ByVal TipoLoteID As Integer, ByVal Terminal As String, ByVal MonedaID As Integer, ByRef Resp As String) As System.Data.DataSet
        ' Consulta_DMRepRevDet sends the Consulta_DMRepRev parameters plus Terminal, placed
        ' between TipoLoteID and MonedaID just as in Consulta_DMRepFalDet.
        Dim results() As Object = Me.Invoke("Consulta_DMRepRevDet", New Object() {ticket, proyectoID, PlazaSucursal, Fecha, TipoLoteID, Terminal, MonedaID, Resp})
        ' The updated Resp comes from element 1 and is written back before the DataSet is
        ' returned.
        Resp = CType(results(1),String)
        Return CType(results(0),System.Data.DataSet)
    End Function

    ''' <summary>
    ''' Starts Consulta_DMRepRevDet asynchronously. Resp is sent by value, and callback and
    ''' asyncState are handled by BeginInvoke.
    ''' </summary>
    Public Function BeginConsulta_DMRepRevDet(ByVal ticket As IDTicket, ByVal proyectoID As Integer, ByVal PlazaSucursal As String, ByVal Fecha As Date, ByVal TipoLoteID As Integer, ByVal Terminal As String, ByVal MonedaID As Integer, ByVal Resp As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
        ' The array must match the synchronous Consulta_DMRepRevDet order, with Terminal sixth and
        ' Resp last, so that both paths build the same request.
        Return Me.BeginInvoke("Consulta_DMRepRevDet", New Object() {ticket, proyectoID, PlazaSucursal, Fecha, TipoLoteID, Terminal, MonedaID, Resp}, callback, asyncState)
    End Function

End Class
