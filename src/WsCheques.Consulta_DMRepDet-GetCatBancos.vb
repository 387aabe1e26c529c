' Exposes the operations of a cheque-processing SOAP web service as methods on a client proxy, and
' every operation follows the same pattern. A blocking method calls Invoke and unpacks the
' returned object array. A Begin/End pair wraps BeginInvoke and EndInvoke for IAsyncResult-style
' callers. A pair of ...Async overloads calls InvokeAsync, and a private On...OperationCompleted
' callback later raises a ...Completed event. Each request array starts with the ticket and the
' project ID, and each result is a DataSet read from slot 0, with an output string in slot 1 where
' the operation has a Resp parameter.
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
    ''' Finishes a Consulta_DMRepRevDet call that was started with BeginInvoke. EndInvoke blocks
    ''' until the response has been parsed and rethrows any fault or transport error from the call.
    ''' The IAsyncResult passed in must be the one returned when this operation was started.
    ''' </summary>
    Public Function EndConsulta_DMRepRevDet(ByVal asyncResult As System.IAsyncResult, ByRef Resp As String) As System.Data.DataSet
        Dim results() As Object = Me.EndInvoke(asyncResult)
        ' SOAP results come back with the return value first and then each ByRef parameter in
        ' declaration order, so Resp is at index 1. If the service sent no value, CType yields
        ' Nothing instead of failing.
        Resp = CType(results(1),String)
        Return CType(results(0),System.Data.DataSet)
    End Function
    
    ''' <summary>
    ''' Passes Nothing as userState, so when several of these calls overlap their completions cannot
    ''' be told apart by UserState.
    ''' </summary>
    Public Overloads Sub Consulta_DMRepRevDetAsync(ByVal ticket As IDTicket, ByVal proyectoID As Integer, ByVal PlazaSucursal As String, ByVal Fecha As Date, ByVal TipoLoteID As Integer, ByVal Terminal As String, ByVal MonedaID As Integer, ByVal Resp As String)
        Me.Consulta_DMRepRevDetAsync(ticket, proyectoID, PlazaSucursal, Fecha, TipoLoteID, Terminal, MonedaID, Resp, Nothing)
    End Sub
    
    ''' <summary>
    ''' Starts the call without blocking and reports completion once through
    ''' Consulta_DMRepRevDetCompleted. Resp is sent only as input here; the value the service
    ''' returns for it reaches listeners inside the event's results. userState is handed back
    ''' unchanged in the event arguments and is also the key that CancelAsync uses to find this
    ''' call.
    ''' </summary>
    Public Overloads Sub Consulta_DMRepRevDetAsync(ByVal ticket As IDTicket, ByVal proyectoID As Integer, ByVal PlazaSucursal As String, ByVal Fecha As Date, ByVal TipoLoteID As Integer, ByVal Terminal As String, ByVal MonedaID As Integer, ByVal Resp As String, ByVal userState As Object)
        ' The completion delegate is created on first use and then reused for every later call of
        ' this operation.
        If (Me.Consulta_DMRepRevDetOperationCompleted Is Nothing) Then
            Me.Consulta_DMRepRevDetOperationCompleted = AddressOf Me.OnConsulta_DMRepRevDetOperationCompleted
        End If
        ' Values are matched to request elements by position, so the array must keep the
        ' operation's parameter order exactly.
        Me.InvokeAsync("Consulta_DMRepRevDet", New Object() {ticket, proyectoID, PlazaSucursal, Fecha, TipoLoteID, Terminal, MonedaID, Resp}, Me.Consulta_DMRepRevDetOperationCompleted, userState)
    End Sub
    
    ''' <summary>
    ''' InvokeAsync runs this callback when the call ends. It posts through the synchronization
    ''' context captured when the call started, if there was one (for example a UI thread).
    ''' </summary>
    Private Sub OnConsulta_DMRepRevDetOperationCompleted(ByVal arg As Object)
        ' Consulta_DMRepRevDetCompletedEvent is the delegate field that Visual Basic keeps behind
        ' the event. Testing it means the typed arguments are only built when a handler is
        ' attached; otherwise the results are dropped.
        If (Not (Me.Consulta_DMRepRevDetCompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            ' A failed or cancelled call still raises this event rather than throwing to the
            ' caller, so handlers must check Error and Cancelled before using the results.
            RaiseEvent Consulta_DMRepRevDetCompleted(Me, New Consulta_DMRepRevDetCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    ''' <summary>
    ''' Blocking date-range query. The SoapDocumentMethod attribute sets the SOAPAction and the
    ''' wrapper element names used on the wire, which differ from the method name. Those strings
    ''' must match what the service expects, while the method name only has to match the string
    ''' passed to Invoke.
    ''' </summary>
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/Consulta cheques Digitalizados Correctos", RequestElementName:="Consulta cheques Digitalizados Correctos", RequestNamespace:="http://tempuri.org/", ResponseElementName:="Consulta cheques Digitalizados CorrectosResponse", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
    Public Function Consulta_DMRepDet(ByVal ticket As IDTicket, ByVal proyectoID As Integer, ByVal PlazaSucursal As String, ByVal FechaProcesoIni As Date, ByVal FechaProcesoFin As Date, ByVal TipoLoteID As Integer, ByVal MonedaID As Integer, ByRef Resp As String) As <System.Xml.Serialization.XmlElementAttribute("Consulta cheques Digitalizados CorrectosResult")> System.Data.DataSet
        ' Invoke blocks the calling thread and throws on a SOAP fault or a network failure. The
        ' name string selects this method's SOAP settings, so renaming the method also requires
        ' changing the string here, in BeginConsulta_DMRepDet and in Consulta_DMRepDetAsync.
        Dim results() As Object = Me.Invoke("Consulta_DMRepDet", New Object() {ticket, proyectoID, PlazaSucursal, FechaProcesoIni, FechaProcesoFin, TipoLoteID, MonedaID, Resp})
        ' The caller's Resp is sent in the request and then overwritten with the value the service
        ' returns.
        Resp = CType(results(1),String)
        Return CType(results(0),System.Data.DataSet)
    End Function
    
    ''' <summary>
    ''' Sends the same request as Consulta_DMRepDet without blocking. callback runs when the call
    ''' completes, and asyncState is exposed on the returned IAsyncResult. Resp is ByVal here
    ''' because its returned value is only available from EndConsulta_DMRepDet.
    ''' </summary>
    Public Function BeginConsulta_DMRepDet(ByVal ticket As IDTicket, ByVal proyectoID As Integer, ByVal PlazaSucursal As String, ByVal FechaProcesoIni As Date, ByVal FechaProcesoFin As Date, ByVal TipoLoteID As Integer, ByVal MonedaID As Integer, ByVal Resp As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
        Return Me.BeginInvoke("Consulta_DMRepDet", New Object() {ticket, proyectoID, PlazaSucursal, FechaProcesoIni, FechaProcesoFin, TipoLoteID, MonedaID, Resp}, callback, asyncState)
    End Function
    
    ''' <summary>
    ''' Must receive the IAsyncResult from BeginConsulta_DMRepDet. It blocks if the call has not
    ''' finished and rethrows any error from the call.
    ''' </summary>
    Public Function EndConsulta_DMRepDet(ByVal asyncResult As System.IAsyncResult, ByRef Resp As String) As System.Data.DataSet
        Dim results() As Object = Me.EndInvoke(asyncResult)
        Resp = CType(results(1),String)
        Return CType(results(0),System.Data.DataSet)
    End Function
    
    ''' <summary>
    ''' Forwards with a Nothing userState.
    ''' </summary>
    Public Overloads Sub Consulta_DMRepDetAsync(ByVal ticket As IDTicket, ByVal proyectoID As Integer, ByVal PlazaSucursal As String, ByVal FechaProcesoIni As Date, ByVal FechaProcesoFin As Date, ByVal TipoLoteID As Integer, ByVal MonedaID As Integer, ByVal Resp As String)
        Me.Consulta_DMRepDetAsync(ticket, proyectoID, PlazaSucursal, FechaProcesoIni, FechaProcesoFin, TipoLoteID, MonedaID, Resp, Nothing)
    End Sub
    
    ''' <summary>
    ''' Starts the date-range query without blocking. Consulta_DMRepDetCompleted is raised when the
    ''' call ends, whether it succeeded, failed or was cancelled.
    ''' </summary>
    Public Overloads Sub Consulta_DMRepDetAsync(ByVal ticket As IDTicket, ByVal proyectoID As Integer, ByVal PlazaSucursal As String, ByVal FechaProcesoIni As Date, ByVal FechaProcesoFin As Date, ByVal TipoLoteID As Integer, ByVal MonedaID As Integer, ByVal Resp As String, ByVal userState As Object)
        If (Me.Consulta_DMRepDetOperationCompleted Is Nothing) Then
            Me.Consulta_DMRepDetOperationCompleted = AddressOf Me.OnConsulta_DMRepDetOperationCompleted
        End If
        Me.InvokeAsync("Consulta_DMRepDet", New Object() {ticket, proyectoID, PlazaSucursal, FechaProcesoIni, FechaProcesoFin, TipoLoteID, MonedaID, Resp}, Me.Consulta_DMRepDetOperationCompleted, userState)
    End Sub
    
    ''' <summary>
    ''' Runs once per finished call and converts the base-class completion arguments into
    ''' Consulta_DMRepDetCompletedEventArgs, but only when a listener is attached.
    ''' </summary>
    Private Sub OnConsulta_DMRepDetOperationCompleted(ByVal arg As Object)
        If (Not (Me.Consulta_DMRepDetCompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            RaiseEvent Consulta_DMRepDetCompleted(Me, New Consulta_DMRepDetCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    ''' <summary>
    ''' Overload of Consulta_DMRepDet with an extra fechaIngreso flag, mapped to a separate service
    ''' operation. Both overloads share a Visual Basic name, so the MessageName Consulta_DMRepDet1
    ''' gives this one a distinct name. That name is what Invoke, BeginInvoke and InvokeAsync use to
    ''' select it; passing Consulta_DMRepDet instead would send the other operation's request.
    ''' </summary>
    <System.Web.Services.WebMethodAttribute(MessageName:="Consulta_DMRepDet1"),  _
     System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/Consulta cheques Digitalizados Correctos por fechaIngreso", RequestElementName:="Consulta cheques Digitalizados Correctos por fechaIngreso", RequestNamespace:="http://tempuri.org/", ResponseElementName:="Consulta cheques Digitalizados Correctos por fechaIngresoResponse", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
    Public Function Consulta_DMRepDet(ByVal ticket As IDTicket, ByVal proyectoID As Integer, ByVal PlazaSucursal As String, ByVal FechaIni As Date, ByVal FechaFin As Date, ByVal TipoLoteID As Integer, ByVal MonedaID As Integer, ByVal fechaIngreso As Boolean, ByRef Resp As String) As <System.Xml.Serialization.XmlElementAttribute("Consulta cheques Digitalizados Correctos por fechaIngresoResult")> System.Data.DataSet
        ' Nine values are sent, with fechaIngreso placed before Resp to follow the parameter
        ' order. Resp is read back from slot 1, after the DataSet in slot 0.
        Dim results() As Object = Me.Invoke("Consulta_DMRepDet1", New Object() {ticket, proyectoID, PlazaSucursal, FechaIni, FechaFin, TipoLoteID, MonedaID, fechaIngreso, Resp})
        Resp = CType(results(1),String)
        Return CType(results(0),System.Data.DataSet)
    End Function
    
    ''' <summary>
    ''' Non-blocking start of the fechaIngreso variant; its results are collected with
    ''' EndConsulta_DMRepDet1.
    ''' </summary>
    Public Function BeginConsulta_DMRepDet1(ByVal ticket As IDTicket, ByVal proyectoID As Integer, ByVal PlazaSucursal As String, ByVal FechaIni As Date, ByVal FechaFin As Date, ByVal TipoLoteID As Integer, ByVal MonedaID As Integer, ByVal fechaIngreso As Boolean, ByVal Resp As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
        Return Me.BeginInvoke("Consulta_DMRepDet1", New Object() {ticket, proyectoID, PlazaSucursal, FechaIni, FechaFin, TipoLoteID, MonedaID, fechaIngreso, Resp}, callback, asyncState)
    End Function
    
    ''' <summary>
    ''' Returns the DataSet and the service's Resp for a call started by BeginConsulta_DMRepDet1.
    ''' </summary>
    Public Function EndConsulta_DMRepDet1(ByVal asyncResult As System.IAsyncResult, ByRef Resp As String) As System.Data.DataSet
        Dim results() As Object = Me.EndInvoke(asyncResult)
        Resp = CType(results(1),String)
        Return CType(results(0),System.Data.DataSet)
    End Function
    
    Public Overloads Sub Consulta_DMRepDet1Async(ByVal ticket As IDTicket, ByVal proyectoID As Integer, ByVal PlazaSucursal As String, ByVal FechaIni As Date, ByVal FechaFin As Date, ByVal TipoLoteID As Integer, ByVal MonedaID As Integer, ByVal fechaIngreso As Boolean, ByVal Resp As String)
        Me.Consulta_DMRepDet1Async(ticket, proyectoID, PlazaSucursal, FechaIni, FechaFin, TipoLoteID, MonedaID, fechaIngreso, Resp, Nothing)
    End Sub
    
    ''' <summary>
    ''' This variant has its own delegate and its own event, Consulta_DMRepDet1Completed. Handlers
    ''' attached to Consulta_DMRepDetCompleted are not told about these calls.
    ''' </summary>
    Public Overloads Sub Consulta_DMRepDet1Async(ByVal ticket As IDTicket, ByVal proyectoID As Integer, ByVal PlazaSucursal As String, ByVal FechaIni As Date, ByVal FechaFin As Date, ByVal TipoLoteID As Integer, ByVal MonedaID As Integer, ByVal fechaIngreso As Boolean, ByVal Resp As String, ByVal userState As Object)
        If (Me.Consulta_DMRepDet1OperationCompleted Is Nothing) Then
            Me.Consulta_DMRepDet1OperationCompleted = AddressOf Me.OnConsulta_DMRepDet1OperationCompleted
        End If
        Me.InvokeAsync("Consulta_DMRepDet1", New Object() {ticket, proyectoID, PlazaSucursal, FechaIni, FechaFin, TipoLoteID, MonedaID, fechaIngreso, Resp}, Me.Consulta_DMRepDet1OperationCompleted, userState)
    End Sub
    
    ''' <summary>
    ''' Raises Consulta_DMRepDet1Completed only when it has at least one handler.
    ''' </summary>
    Private Sub OnConsulta_DMRepDet1OperationCompleted(ByVal arg As Object)
        If (Not (Me.Consulta_DMRepDet1CompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            RaiseEvent Consulta_DMRepDet1Completed(Me, New Consulta_DMRepDet1CompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    ''' <summary>
    ''' Query by a numeric branch and a single date with no Resp output, so the response carries
    ''' only the DataSet. Sucursal is an Integer here, whereas the cheque queries above take
    ''' PlazaSucursal as a String.
    ''' </summary>
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/ConsultaDM_RepTotRemesa", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
    Public Function ConsultaDM_RepTotRemesa(ByVal ticket As IDTicket, ByVal proyectoID As Integer, ByVal Sucursal As Integer, ByVal Fecha As Date) As System.Data.DataSet
        ' No ByRef parameters, so slot 0 is the only result read.
        Dim results() As Object = Me.Invoke("ConsultaDM_RepTotRemesa", New Object() {ticket, proyectoID, Sucursal, Fecha})
        Return CType(results(0),System.Data.DataSet)
    End Function
    
    ''' <summary>
    ''' Non-blocking form of ConsultaDM_RepTotRemesa; finish it with EndConsultaDM_RepTotRemesa.
    ''' </summary>
    Public Function BeginConsultaDM_RepTotRemesa(ByVal ticket As IDTicket, ByVal proyectoID As Integer, ByVal Sucursal As Integer, ByVal Fecha As Date, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
        Return Me.BeginInvoke("ConsultaDM_RepTotRemesa", New Object() {ticket, proyectoID, Sucursal, Fecha}, callback, asyncState)
    End Function
    
    ''' <summary>
    ''' Exceptions from the call surface here through EndInvoke, not in
    ''' BeginConsultaDM_RepTotRemesa.
    ''' </summary>
    Public Function EndConsultaDM_RepTotRemesa(ByVal asyncResult As System.IAsyncResult) As System.Data.DataSet
        Dim results() As Object = Me.EndInvoke(asyncResult)
        Return CType(results(0),System.Data.DataSet)
    End Function
    
    Public Overloads Sub ConsultaDM_RepTotRemesaAsync(ByVal ticket As IDTicket, ByVal proyectoID As Integer, ByVal Sucursal As Integer, ByVal Fecha As Date)
        Me.ConsultaDM_RepTotRemesaAsync(ticket, proyectoID, Sucursal, Fecha, Nothing)
    End Sub
    
    ''' <summary>
    ''' proyectoID, Sucursal and Fecha are value types and are copied into the request array at this
    ''' point, so changing the caller's variables afterwards does not affect the request.
    ''' </summary>
    Public Overloads Sub ConsultaDM_RepTotRemesaAsync(ByVal ticket As IDTicket, ByVal proyectoID As Integer, ByVal Sucursal As Integer, ByVal Fecha As Date, ByVal userState As Object)
        If (Me.ConsultaDM_RepTotRemesaOperationCompleted Is Nothing) Then
            Me.ConsultaDM_RepTotRemesaOperationCompleted = AddressOf Me.OnConsultaDM_RepTotRemesaOperationCompleted
        End If
        Me.InvokeAsync("ConsultaDM_RepTotRemesa", New Object() {ticket, proyectoID, Sucursal, Fecha}, Me.ConsultaDM_RepTotRemesaOperationCompleted, userState)
    End Sub
    
    ''' <summary>
    ''' Raises ConsultaDM_RepTotRemesaCompleted only when a handler is attached.
    ''' </summary>
    Private Sub OnConsultaDM_RepTotRemesaOperationCompleted(ByVal arg As Object)
        If (Not (Me.ConsultaDM_RepTotRemesaCompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            RaiseEvent ConsultaDM_RepTotRemesaCompleted(Me, New ConsultaDM_RepTotRemesaCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    ''' <summary>
    ''' Queries by a single LoteID. Unlike the branch and date queries, it takes no date and no
    ''' currency.
    ''' </summary>
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/Consulta_DMRepRemesa", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
    Public Function Consulta_DMRepRemesa(ByVal ticket As IDTicket, ByVal proyectoID As Integer, ByVal LoteID As Integer) As System.Data.DataSet
        ' Three values are sent in parameter order, and only a DataSet comes back.
        Dim results() As Object = Me.Invoke("Consulta_DMRepRemesa", New Object() {ticket, proyectoID, LoteID})
        Return CType(results(0),System.Data.DataSet)
    End Function
    
    Public Function BeginConsulta_DMRepRemesa(ByVal ticket As IDTicket, ByVal proyectoID As Integer, ByVal LoteID As Integer, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
        Return Me.BeginInvoke("Consulta_DMRepRemesa", New Object() {ticket, proyectoID, LoteID}, callback, asyncState)
    End Function
    
    ''' <summary>
    ''' Pairs with BeginConsulta_DMRepRemesa and rethrows any error from that call.
    ''' </summary>
    Public Function EndConsulta_DMRepRemesa(ByVal asyncResult As System.IAsyncResult) As System.Data.DataSet
        Dim results() As Object = Me.EndInvoke(asyncResult)
        Return CType(results(0),System.Data.DataSet)
    End Function
    
    Public Overloads Sub Consulta_DMRepRemesaAsync(ByVal ticket As IDTicket, ByVal proyectoID As Integer, ByVal LoteID As Integer)
        Me.Consulta_DMRepRemesaAsync(ticket, proyectoID, LoteID, Nothing)
    End Sub
    
    ''' <summary>
    ''' Reports through Consulta_DMRepRemesaCompleted, with userState echoed back in the event
    ''' arguments.
    ''' </summary>
    Public Overloads Sub Consulta_DMRepRemesaAsync(ByVal ticket As IDTicket, ByVal proyectoID As Integer, ByVal LoteID As Integer, ByVal userState As Object)
        If (Me.Consulta_DMRepRemesaOperationCompleted Is Nothing) Then
            Me.Consulta_DMRepRemesaOperationCompleted = AddressOf Me.OnConsulta_DMRepRemesaOperationCompleted
        End If
        Me.InvokeAsync("Consulta_DMRepRemesa", New Object() {ticket, proyectoID, LoteID}, Me.Consulta_DMRepRemesaOperationCompleted, userState)
    End Sub
    
    ''' <summary>
    ''' The event is skipped, and its DataSet discarded, when no handler is attached.
    ''' </summary>
    Private Sub OnConsulta_DMRepRemesaOperationCompleted(ByVal arg As Object)
        If (Not (Me.Consulta_DMRepRemesaCompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            RaiseEvent Consulta_DMRepRemesaCompleted(Me, New Consulta_DMRepRemesaCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    ''' <summary>
    ''' Single-date detail query filtered by lot type, date, branch and currency. Values are matched
    ''' by position, so the order tipoLoteID, fecha, sucursalID, monedaID must not be rearranged.
    ''' </summary>
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/ConsultaDMRemesa_Detalle", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
    Public Function ConsultaDMRemesa_Detalle(ByVal ticket As IDTicket, ByVal proyectoID As Integer, ByVal tipoLoteID As Integer, ByVal fecha As Date, ByVal sucursalID As Integer, ByVal monedaID As Integer) As System.Data.DataSet
        Dim results() As Object = Me.Invoke("ConsultaDMRemesa_Detalle", New Object() {ticket, proyectoID, tipoLoteID, fecha, sucursalID, monedaID})
        Return CType(results(0),System.Data.DataSet)
    End Function
    
    Public Function BeginConsultaDMRemesa_Detalle(ByVal ticket As IDTicket, ByVal proyectoID As Integer, ByVal tipoLoteID As Integer, ByVal fecha As Date, ByVal sucursalID As Integer, ByVal monedaID As Integer, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
        ' Uses the same argument order as the blocking call.
        Return Me.BeginInvoke("ConsultaDMRemesa_Detalle", New Object() {ticket, proyectoID, tipoLoteID, fecha, sucursalID, monedaID}, callback, asyncState)
    End Function
    
    Public Function EndConsultaDMRemesa_Detalle(ByVal asyncResult As System.IAsyncResult) As System.Data.DataSet
        ' Only slot 0 is read, because this operation has no output parameters.
        Dim results() As Object = Me.EndInvoke(asyncResult)
        Return CType(results(0),System.Data.DataSet)
    End Function
    
    Public Overloads Sub ConsultaDMRemesa_DetalleAsync(ByVal ticket As IDTicket, ByVal proyectoID As Integer, ByVal tipoLoteID As Integer, ByVal fecha As Date, ByVal sucursalID As Integer, ByVal monedaID As Integer)
        Me.ConsultaDMRemesa_DetalleAsync(ticket, proyectoID, tipoLoteID, fecha, sucursalID, monedaID, Nothing)
    End Sub
    
    ''' <summary>
    ''' Raises ConsultaDMRemesa_DetalleCompleted when the call ends.
    ''' </summary>
    Public Overloads Sub ConsultaDMRemesa_DetalleAsync(ByVal ticket As IDTicket, ByVal proyectoID As Integer, ByVal tipoLoteID As Integer, ByVal fecha As Date, ByVal sucursalID As Integer, ByVal monedaID As Integer, ByVal userState As Object)
        If (Me.ConsultaDMRemesa_DetalleOperationCompleted Is Nothing) Then
            Me.ConsultaDMRemesa_DetalleOperationCompleted = AddressOf Me.OnConsultaDMRemesa_DetalleOperationCompleted
        End If
        Me.InvokeAsync("ConsultaDMRemesa_Detalle", New Object() {ticket, proyectoID, tipoLoteID, fecha, sucursalID, monedaID}, Me.ConsultaDMRemesa_DetalleOperationCompleted, userState)
    End Sub
    
    Private Sub OnConsultaDMRemesa_DetalleOperationCompleted(ByVal arg As Object)
        ' The check avoids building event arguments when nobody listens.
        If (Not (Me.ConsultaDMRemesa_DetalleCompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            RaiseEvent ConsultaDMRemesa_DetalleCompleted(Me, New ConsultaDMRemesa_DetalleCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    ''' <summary>
    ''' Date-range variant of ConsultaDMRemesa_Detalle with a fechaIngreso flag. The MessageName
    ''' ConsultaDMRemesa_Detalle1 keeps it separate from the single-date overload. Unlike
    ''' Consulta_DMRepDet1, it has no Resp parameter, so only the DataSet comes back.
    ''' </summary>
    <System.Web.Services.WebMethodAttribute(MessageName:="ConsultaDMRemesa_Detalle1"),  _
     System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/ConsultaDMRemesa_Detalle por fechaIngreso", RequestElementName:="ConsultaDMRemesa_Detalle por fechaIngreso", RequestNamespace:="http://tempuri.org/", ResponseElementName:="ConsultaDMRemesa_Detalle por fechaIngresoResponse", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
    Public Function ConsultaDMRemesa_Detalle(ByVal ticket As IDTicket, ByVal proyectoID As Integer, ByVal tipoLoteID As Integer, ByVal fechaIni As Date, ByVal fechaFin As Date, ByVal sucursalID As Integer, ByVal monedaID As Integer, ByVal fechaIngreso As Boolean) As <System.Xml.Serialization.XmlElementAttribute("ConsultaDMRemesa_Detalle por fechaIngresoResult")> System.Data.DataSet
        ' fechaIni and fechaFin take the place of the single fecha. This moves sucursalID and
        ' monedaID one slot later than in the single-date request (slots 5 and 6 instead of 4 and
        ' 5), and fechaIngreso goes last.
        Dim results() As Object = Me.Invoke("ConsultaDMRemesa_Detalle1", New Object() {ticket, proyectoID, tipoLoteID, fechaIni, fechaFin, sucursalID, monedaID, fechaIngreso})
        Return CType(results(0),System.Data.DataSet)
    End Function
    
    ''' <summary>
    ''' Must use the ConsultaDMRemesa_Detalle1 name so that the range variant's SOAP settings are
    ''' applied.
    ''' </summary>
    Public Function BeginConsultaDMRemesa_Detalle1(ByVal ticket As IDTicket, ByVal proyectoID As Integer, ByVal tipoLoteID As Integer, ByVal fechaIni As Date, ByVal fechaFin As Date, ByVal sucursalID As Integer, ByVal monedaID As Integer, ByVal fechaIngreso As Boolean, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
        Return Me.BeginInvoke("ConsultaDMRemesa_Detalle1", New Object() {ticket, proyectoID, tipoLoteID, fechaIni, fechaFin, sucursalID, monedaID, fechaIngreso}, callback, asyncState)
    End Function
    
    ''' <summary>
    ''' Collects the DataSet for a call started by BeginConsultaDMRemesa_Detalle1.
    ''' </summary>
    Public Function EndConsultaDMRemesa_Detalle1(ByVal asyncResult As System.IAsyncResult) As System.Data.DataSet
        Dim results() As Object = Me.EndInvoke(asyncResult)
        Return CType(results(0),System.Data.DataSet)
    End Function
    
    Public Overloads Sub ConsultaDMRemesa_Detalle1Async(ByVal ticket As IDTicket, ByVal proyectoID As Integer, ByVal tipoLoteID As Integer, ByVal fechaIni As Date, ByVal fechaFin As Date, ByVal sucursalID As Integer, ByVal monedaID As Integer, ByVal fechaIngreso As Boolean)
        Me.ConsultaDMRemesa_Detalle1Async(ticket, proyectoID, tipoLoteID, fechaIni, fechaFin, sucursalID, monedaID, fechaIngreso, Nothing)
    End Sub
    
    ''' <summary>
    ''' Reports through ConsultaDMRemesa_Detalle1Completed, independently of the single-date event.
    ''' </summary>
    Public Overloads Sub ConsultaDMRemesa_Detalle1Async(ByVal ticket As IDTicket, ByVal proyectoID As Integer, ByVal tipoLoteID As Integer, ByVal fechaIni As Date, ByVal fechaFin As Date, ByVal sucursalID As Integer, ByVal monedaID As Integer, ByVal fechaIngreso As Boolean, ByVal userState As Object)
        If (Me.ConsultaDMRemesa_Detalle1OperationCompleted Is Nothing) Then
            Me.ConsultaDMRemesa_Detalle1OperationCompleted = AddressOf Me.OnConsultaDMRemesa_Detalle1OperationCompleted
        End If
        Me.InvokeAsync("ConsultaDMRemesa_Detalle1", New Object() {ticket, proyectoID, tipoLoteID, fechaIni, fechaFin, sucursalID, monedaID, fechaIngreso}, Me.ConsultaDMRemesa_Detalle1OperationCompleted, userState)
    End Sub
    
    ''' <summary>
    ''' Raises ConsultaDMRemesa_Detalle1Completed only when a handler is attached.
    ''' </summary>
    Private Sub OnConsultaDMRemesa_Detalle1OperationCompleted(ByVal arg As Object)
        If (Not (Me.ConsultaDMRemesa_Detalle1CompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            RaiseEvent ConsultaDMRemesa_Detalle1Completed(Me, New ConsultaDMRemesa_Detalle1CompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    ''' <summary>
    ''' Only the ticket and the project ID are sent, and a DataSet comes back.
    ''' </summary>
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/Consulta_SizeCheques", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
    Public Function Consulta_SizeCheques(ByVal ticket As IDTicket, ByVal proyectoID As Integer) As System.Data.DataSet
        Dim results() As Object = Me.Invoke("Consulta_SizeCheques", New Object() {ticket, proyectoID})
        Return CType(results(0),System.Data.DataSet)
    End Function
    
    ''' <summary>
    ''' Non-blocking start; finish it with EndConsulta_SizeCheques.
    ''' </summary>
    Public Function BeginConsulta_SizeCheques(ByVal ticket As IDTicket, ByVal proyectoID As Integer, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
        Return Me.BeginInvoke("Consulta_SizeCheques", New Object() {ticket, proyectoID}, callback, asyncState)
    End Function
    
    ''' <summary>
    ''' Blocks until the call has finished and rethrows any error from it.
    ''' </summary>
    Public Function EndConsulta_SizeCheques(ByVal asyncResult As System.IAsyncResult) As System.Data.DataSet
        Dim results() As Object = Me.EndInvoke(asyncResult)
        Return CType(results(0),System.Data.DataSet)
    End Function
    
    Public Overloads Sub Consulta_SizeChequesAsync(ByVal ticket As IDTicket, ByVal proyectoID As Integer)
        Me.Consulta_SizeChequesAsync(ticket, proyectoID, Nothing)
    End Sub
    
    ''' <summary>
    ''' Reports through Consulta_SizeChequesCompleted, with userState echoed back.
    ''' </summary>
    Public Overloads Sub Consulta_SizeChequesAsync(ByVal ticket As IDTicket, ByVal proyectoID As Integer, ByVal userState As Object)
        If (Me.Consulta_SizeChequesOperationCompleted Is Nothing) Then
            Me.Consulta_SizeChequesOperationCompleted = AddressOf Me.OnConsulta_SizeChequesOperationCompleted
        End If
        Me.InvokeAsync("Consulta_SizeCheques", New Object() {ticket, proyectoID}, Me.Consulta_SizeChequesOperationCompleted, userState)
    End Sub
    
    ''' <summary>
    ''' Skips the event when no handler is attached.
    ''' </summary>
    Private Sub OnConsulta_SizeChequesOperationCompleted(ByVal arg As Object)
        If (Not (Me.Consulta_SizeChequesCompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            RaiseEvent Consulta_SizeChequesCompleted(Me, New Consulta_SizeChequesCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    ''' <summary>
    ''' Sends a CCheques object together with a lot type and a date, and returns a DataSet. The
    ''' cheque is written into the SOAP body by XmlSerializer, so only its public read/write fields
    ''' and properties reach the service.
    ''' </summary>
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/UpdateChequeTrans", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
    Public Function UpdateChequeTrans(ByVal ticket As IDTicket, ByVal proyectoID As Integer, ByVal cheque As CCheques, ByVal tipoLoteID As Integer, ByVal fechaP As Date) As System.Data.DataSet
        ' The cheque sits in slot 2, between the project ID and the lot type, following the
        ' parameter order.
        Dim results() As Object = Me.Invoke("UpdateChequeTrans", New Object() {ticket, proyectoID, cheque, tipoLoteID, fechaP})
        Return CType(results(0),System.Data.DataSet)
    End Function
    
    ''' <summary>
    ''' Non-blocking start; finish it with EndUpdateChequeTrans.
    ''' </summary>
    Public Function BeginUpdateChequeTrans(ByVal ticket As IDTicket, ByVal proyectoID As Integer, ByVal cheque As CCheques, ByVal tipoLoteID As Integer, ByVal fechaP As Date, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
        Return Me.BeginInvoke("UpdateChequeTrans", New Object() {ticket, proyectoID, cheque, tipoLoteID, fechaP}, callback, asyncState)
    End Function
    
    ''' <summary>
    ''' Any fault raised by the service for this request is rethrown here.
    ''' </summary>
    Public Function EndUpdateChequeTrans(ByVal asyncResult As System.IAsyncResult) As System.Data.DataSet
        Dim results() As Object = Me.EndInvoke(asyncResult)
        Return CType(results(0),System.Data.DataSet)
    End Function
    
    Public Overloads Sub UpdateChequeTransAsync(ByVal ticket As IDTicket, ByVal proyectoID As Integer, ByVal cheque As CCheques, ByVal tipoLoteID As Integer, ByVal fechaP As Date)
        Me.UpdateChequeTransAsync(ticket, proyectoID, cheque, tipoLoteID, fechaP, Nothing)
    End Sub
    
    ''' <summary>
    ''' Reports through UpdateChequeTransCompleted, with userState echoed back.
    ''' </summary>
    Public Overloads Sub UpdateChequeTransAsync(ByVal ticket As IDTicket, ByVal proyectoID As Integer, ByVal cheque As CCheques, ByVal tipoLoteID As Integer, ByVal fechaP As Date, ByVal userState As Object)
        If (Me.UpdateChequeTransOperationCompleted Is Nothing) Then
            Me.UpdateChequeTransOperationCompleted = AddressOf Me.OnUpdateChequeTransOperationCompleted
        End If
        Me.InvokeAsync("UpdateChequeTrans", New Object() {ticket, proyectoID, cheque, tipoLoteID, fechaP}, Me.UpdateChequeTransOperationCompleted, userState)
    End Sub
    
    ''' <summary>
    ''' Raises UpdateChequeTransCompleted only when a handler is attached.
    ''' </summary>
    Private Sub OnUpdateChequeTransOperationCompleted(ByVal arg As Object)
        If (Not (Me.UpdateChequeTransCompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            RaiseEvent UpdateChequeTransCompleted(Me, New UpdateChequeTransCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    ''' <summary>
    ''' Looks up data by a bank number sent as a Short, which the serializer writes as an xs:short
    ''' element. Values outside -32768 to 32767 cannot be passed.
    ''' </summary>
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/GetCatBancos", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
    Public Function GetCatBancos(ByVal ticket As IDTicket, ByVal proyectoID As Integer, ByVal banco As Short) As System.Data.DataSet
        ' The request array holds three values: the ticket, the project ID and the bank number.
        Dim results() As Object = Me.Invoke("GetCatBancos", New Object() {ticket, proyectoID, banco})
        Return CType(results(0),System.Data.DataSet)
    End Function
    
    ''' <summary>
    ''' Non-blocking start; finish it with EndGetCatBancos.
    ''' </summary>
    Public Function BeginGetCatBancos(ByVal ticket As IDTicket, ByVal proyectoID As Integer, ByVal banco As Short, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
        Return Me.BeginInvoke("GetCatBancos", New Object() {ticket, proyectoID, banco}, callback, asyncState)
    End Function
    
    ''' <summary>
    ''' Blocks until the call completes, rethrows any error, and returns the DataSet from slot 0.
    ''' </summary>
    Public Function EndGetCatBancos(ByVal asyncResult As System.IAsyncResult) As System.Data.DataSet
        Dim results() As Object = Me.EndInvoke(asyncResult)
        Return CType(results(0),System.Data.DataSet)
    End Function
    
    Public Overloads Sub GetCatBancosAsync(ByVal ticket As IDTicket, ByVal proyectoID As Integer, ByVal banco As Short)
        Me.GetCatBancosAsync(ticket, proyectoID, banco, Nothing)
    End Sub
    
    ''' <summary>
    ''' Reports through GetCatBancosCompleted. As with the other ...Async methods, the event is also
    ''' raised for failures and cancellations.
    ''' </summary>
    Public Overloads Sub GetCatBancosAsync(ByVal ticket As IDTicket, ByVal proyectoID As Integer, ByVal banco As Short, ByVal userState As Object)
        If (Me.GetCatBancosOperationCompleted Is Nothing) Then
            Me.GetCatBancosOperationCompleted = AddressOf Me.OnGetCatBancosOperationCompleted
        End If
        Me.InvokeAsync("GetCatBancos", New Object() {ticket, proyectoID, banco}, Me.GetCatBancosOperationCompleted, userState)
    End Sub
    
    ''' <summary>
    ''' When no handler is attached to GetCatBancosCompleted, the returned DataSet is discarded.
    ''' </summary>
    Private Sub OnGetCatBancosOperationCompleted(ByVal arg As Object)
        If (Not (Me.GetCatBancosCompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            RaiseEvent GetCatBancosCompleted(Me, New GetCatBancosCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
End Class
