' Client-side SOAP proxy members that call remote web operations over HTTP. Each operation comes
' in up to four forms: a blocking call, a Begin/End pair built on IAsyncResult, and event-based
' Async overloads. Every form packs its arguments into an object array in the order of the
' blocking method's parameters and passes the operation name. The SoapHttpClientProtocol base uses
' that name to find the blocking method's SoapDocumentMethod attribute and write the request as
' wrapped, literal XML. The Async overloads lazily store a completion delegate per operation; its
' handler converts the library's InvokeCompletedEventArgs into operation-specific arguments and
' raises the matching Completed event only when someone is subscribed.
Imports System.ComponentModel
Imports System.Web.Services
Imports System.Web.Services.Protocols
Imports System.Xml.Serialization

Partial Public Class WsCheques
    Inherits System.Web.Services.Protocols.SoapHttpClientProtocol

    ''' <summary>
    ''' Completion handler for the event-based GetDocumentosFecha call. The base class hands over
    ''' the outcome boxed as Object, so arg must be an InvokeCompletedEventArgs or the cast below
    ''' throws InvalidCastException.
    ''' </summary>
    Private Sub OnGetDocumentosFechaOperationCompleted(ByVal arg As Object)
        ' In VB the hidden field named after an event plus Event holds its handler delegate. It is
        ' Nothing when nobody has subscribed, and then the result is dropped without building
        ' event args, including any error the call produced.
        If (Not (Me.GetDocumentosFechaCompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg, System.Web.Services.Protocols.InvokeCompletedEventArgs)
            ' Results, Error, Cancelled and UserState are forwarded unchanged. A subscriber
            ' therefore sees the returned values, a fault or transport exception, the cancel flag
            ' and the caller's own token exactly as the protocol reported them.
            RaiseEvent GetDocumentosFechaCompleted(Me, New GetDocumentosFechaCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub

    ''' <summary>
    ''' The first attribute argument becomes the SOAPAction header, and the namespaces qualify the
    ''' request and response wrapper elements. Literal sends parameters as schema-described XML
    ''' without SOAP encoding, and Wrapped nests them all in one element named after the operation.
    ''' The Begin and Async forms depend on this attribute too, because they pass this method's
    ''' name.
    ''' </summary>
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/GetExtemporaneosFecha", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)> _
    Public Function GetExtemporaneosFecha(ByVal ticket As IDTicket, ByVal proyectoID As Integer, ByVal TipoLoteID As Integer, ByVal MonedaID As Integer, ByVal Fecha As Date, ByVal Proceso As Integer) As System.Data.DataSet
        ' Blocks until the HTTP round trip ends. The string must equal this method's name, because
        ' the base class looks the method up by it to read the attribute and parameter names. The
        ' array must follow the declared parameter order: swapping proyectoID and TipoLoteID, both
        ' Integer, would compile and send wrong values. A SOAP fault from the server surfaces as
        ' an exception here, not as a return value.
        Dim results() As Object = Me.Invoke("GetExtemporaneosFecha", New Object() {ticket, proyectoID, TipoLoteID, MonedaID, Fecha, Proceso})
        ' results holds the return value first, followed by any ByRef values; with none declared,
        ' index 0 is the only element. A response carrying no DataSet converts to Nothing, so
        ' callers should check before reading Tables.
        Return CType(results(0), System.Data.DataSet)
    End Function

    ''' <summary>
    ''' Starts the same request and returns at once. callback, if given, runs when the response
    ''' arrives, and asyncState rides on the returned IAsyncResult for the caller's own use. The
    ''' DataSet can only be collected by passing that IAsyncResult to EndGetExtemporaneosFecha.
    ''' </summary>
    Public Function BeginGetExtemporaneosFecha(ByVal ticket As IDTicket, ByVal proyectoID As Integer, ByVal TipoLoteID As Integer, ByVal MonedaID As Integer, ByVal Fecha As Date, ByVal Proceso As Integer, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
        Return Me.BeginInvoke("GetExtemporaneosFecha", New Object() {ticket, proyectoID, TipoLoteID, MonedaID, Fecha, Proceso}, callback, asyncState)
    End Function

    ''' <summary>
    ''' Waits for the pending call if it has not finished, then returns its DataSet. A fault or
    ''' network failure recorded during the call is thrown here rather than at Begin. Pass only an
    ''' IAsyncResult that BeginGetExtemporaneosFecha returned.
    ''' </summary>
    Public Function EndGetExtemporaneosFecha(ByVal asyncResult As System.IAsyncResult) As System.Data.DataSet
        Dim results() As Object = Me.EndInvoke(asyncResult)
        Return CType(results(0), System.Data.DataSet)
    End Function

    ''' <summary>
    ''' Convenience overload with no user state. Its completed handler therefore cannot tell
    ''' overlapping calls of this operation apart by UserState.
    ''' </summary>
    Public Overloads Sub GetExtemporaneosFechaAsync(ByVal ticket As IDTicket, ByVal proyectoID As Integer, ByVal TipoLoteID As Integer, ByVal MonedaID As Integer, ByVal Fecha As Date, ByVal Proceso As Integer)
        Me.GetExtemporaneosFechaAsync(ticket, proyectoID, TipoLoteID, MonedaID, Fecha, Proceso, Nothing)
    End Sub

    ''' <summary>
    ''' Returns without waiting; the DataSet arrives later through the
    ''' GetExtemporaneosFechaCompleted event. userState comes back in that event's arguments and is
    ''' the value CancelAsync takes to cancel this particular call.
    ''' </summary>
    Public Overloads Sub GetExtemporaneosFechaAsync(ByVal ticket As IDTicket, ByVal proyectoID As Integer, ByVal TipoLoteID As Integer, ByVal MonedaID As Integer, ByVal Fecha As Date, ByVal Proceso As Integer, ByVal userState As Object)
        ' The delegate is created on the first call only and kept in the field. Every later call
        ' then passes the same instance instead of allocating a new one.
        If (Me.GetExtemporaneosFechaOperationCompleted Is Nothing) Then
            Me.GetExtemporaneosFechaOperationCompleted = AddressOf Me.OnGetExtemporaneosFechaOperationCompleted
        End If
        ' Uses the same operation name and argument order as the blocking GetExtemporaneosFecha.
        ' The stored delegate is the callback the base class invokes once the response, fault or
        ' cancellation is in.
        Me.InvokeAsync("GetExtemporaneosFecha", New Object() {ticket, proyectoID, TipoLoteID, MonedaID, Fecha, Proceso}, Me.GetExtemporaneosFechaOperationCompleted, userState)
    End Sub

    ''' <summary>
    ''' Unpacks the boxed completion for GetExtemporaneosFecha and forwards it to subscribers. When
    ''' Error is Nothing and Cancelled is False, the Results passed on hold the DataSet as their
    ''' first element.
    ''' </summary>
    Private Sub OnGetExtemporaneosFechaOperationCompleted(ByVal arg As Object)
        ' Checking the backing delegate first avoids allocating event args when nothing listens;
        ' the outcome is simply discarded in that case.
        If (Not (Me.GetExtemporaneosFechaCompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg, System.Web.Services.Protocols.InvokeCompletedEventArgs)
            RaiseEvent GetExtemporaneosFechaCompleted(Me, New GetExtemporaneosFechaCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub

    ''' <summary>
    ''' Same wrapped, literal binding as the other operations, with its own SOAPAction. Its
    ''' parameters match GetExtemporaneosFecha exactly in name, type and order, so only the
    ''' operation string distinguishes the two requests.
    ''' </summary>
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/GetDocumentosNoCompensablesFecha", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)> _
    Public Function GetDocumentosNoCompensablesFecha(ByVal ticket As IDTicket, ByVal proyectoID As Integer, ByVal TipoLoteID As Integer, ByVal MonedaID As Integer, ByVal Fecha As Date, ByVal Proceso As Integer) As System.Data.DataSet
        ' The six values are sent by position. Fecha is a Date, which the XML serializer writes as
        ' a date-time value, so its time of day is sent along with the day.
        Dim results() As Object = Me.Invoke("GetDocumentosNoCompensablesFecha", New Object() {ticket, proyectoID, TipoLoteID, MonedaID, Fecha, Proceso})
        Return CType(results(0), System.Data.DataSet)
    End Function

    ''' <summary>
    ''' Asynchronous start of GetDocumentosNoCompensablesFecha. Keep the returned IAsyncResult,
    ''' because it is the only handle for collecting the DataSet.
    ''' </summary>
    Public Function BeginGetDocumentosNoCompensablesFecha(ByVal ticket As IDTicket, ByVal proyectoID As Integer, ByVal TipoLoteID As Integer, ByVal MonedaID As Integer, ByVal Fecha As Date, ByVal Proceso As Integer, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
        Return Me.BeginInvoke("GetDocumentosNoCompensablesFecha", New Object() {ticket, proyectoID, TipoLoteID, MonedaID, Fecha, Proceso}, callback, asyncState)
    End Function

    ''' <summary>
    ''' Ends the call started by BeginGetDocumentosNoCompensablesFecha and casts the first result to
    ''' DataSet. The result is Nothing if the response carried none.
    ''' </summary>
    Public Function EndGetDocumentosNoCompensablesFecha(ByVal asyncResult As System.IAsyncResult) As System.Data.DataSet
        Dim results() As Object = Me.EndInvoke(asyncResult)
        Return CType(results(0), System.Data.DataSet)
    End Function

    ''' <summary>
    ''' Passes Nothing as user state to the full overload below.
    ''' </summary>
    Public Overloads Sub GetDocumentosNoCompensablesFechaAsync(ByVal ticket As IDTicket, ByVal proyectoID As Integer, ByVal TipoLoteID As Integer, ByVal MonedaID As Integer, ByVal Fecha As Date, ByVal Proceso As Integer)
        Me.GetDocumentosNoCompensablesFechaAsync(ticket, proyectoID, TipoLoteID, MonedaID, Fecha, Proceso, Nothing)
    End Sub

    ''' <summary>
    ''' Event-based form that returns immediately; the outcome is reported through
    ''' GetDocumentosNoCompensablesFechaCompleted.
    ''' </summary>
    Public Overloads Sub GetDocumentosNoCompensablesFechaAsync(ByVal ticket As IDTicket, ByVal proyectoID As Integer, ByVal TipoLoteID As Integer, ByVal MonedaID As Integer, ByVal Fecha As Date, ByVal Proceso As Integer, ByVal userState As Object)
        ' The lazy assignment gives this operation its own cached delegate, kept separate from the
        ' one used for GetExtemporaneosFecha.
        If (Me.GetDocumentosNoCompensablesFechaOperationCompleted Is Nothing) Then
            Me.GetDocumentosNoCompensablesFechaOperationCompleted = AddressOf Me.OnGetDocumentosNoCompensablesFechaOperationCompleted
        End If
        Me.InvokeAsync("GetDocumentosNoCompensablesFecha", New Object() {ticket, proyectoID, TipoLoteID, MonedaID, Fecha, Proceso}, Me.GetDocumentosNoCompensablesFechaOperationCompleted, userState)
    End Sub

    ''' <summary>
    ''' Builds GetDocumentosNoCompensablesFechaCompletedEventArgs only when a handler is subscribed.
    ''' </summary>
    Private Sub OnGetDocumentosNoCompensablesFechaOperationCompleted(ByVal arg As Object)
        If (Not (Me.GetDocumentosNoCompensablesFechaCompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg, System.Web.Services.Protocols.InvokeCompletedEventArgs)
            RaiseEvent GetDocumentosNoCompensablesFechaCompleted(Me, New GetDocumentosNoCompensablesFechaCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub

    ''' <summary>
    ''' Sends a whole DataSet as a parameter. The XML serializer writes its schema and rows into the
    ''' request body, so request size grows with the number of rows in Datos.
    ''' </summary>
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/ModificaEstadoLotesSucursal", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)> _
    Public Function ModificaEstadoLotesSucursal(ByVal ticket As IDTicket, ByVal ProyectoID As Integer, ByVal Datos As System.Data.DataSet, ByVal EstadoID As Integer) As Boolean
        ' Argument order is ticket, ProyectoID, Datos, EstadoID, matching the parameter list
        ' above.
        Dim results() As Object = Me.Invoke("ModificaEstadoLotesSucursal", New Object() {ticket, ProyectoID, Datos, EstadoID})
        ' CType unboxes the returned Boolean. If results(0) were Nothing, VB would convert it to
        ' False, which a caller could not distinguish from a real False.
        Return CType(results(0), Boolean)
    End Function

    ''' <summary>
    ''' Non-blocking start of the same request; the Boolean is read later through
    ''' EndModificaEstadoLotesSucursal.
    ''' </summary>
    Public Function BeginModificaEstadoLotesSucursal(ByVal ticket As IDTicket, ByVal ProyectoID As Integer, ByVal Datos As System.Data.DataSet, ByVal EstadoID As Integer, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
        Return Me.BeginInvoke("ModificaEstadoLotesSucursal", New Object() {ticket, ProyectoID, Datos, EstadoID}, callback, asyncState)
    End Function

    ''' <summary>
    ''' Waits if needed, then unboxes the Boolean. Faults from the call are thrown here rather than
    ''' at Begin.
    ''' </summary>
    Public Function EndModificaEstadoLotesSucursal(ByVal asyncResult As System.IAsyncResult) As Boolean
        Dim results() As Object = Me.EndInvoke(asyncResult)
        Return CType(results(0), Boolean)
    End Function

    ''' <summary>
    ''' Delegates to the full overload with Nothing as user state.
    ''' </summary>
    Public Overloads Sub ModificaEstadoLotesSucursalAsync(ByVal ticket As IDTicket, ByVal ProyectoID As Integer, ByVal Datos As System.Data.DataSet, ByVal EstadoID As Integer)
        Me.ModificaEstadoLotesSucursalAsync(ticket, ProyectoID, Datos, EstadoID, Nothing)
    End Sub

    ''' <summary>
    ''' The Boolean outcome arrives through ModificaEstadoLotesSucursalCompleted. The Datos
    ''' reference is held in the argument array until the base class writes the request.
    ''' </summary>
    Public Overloads Sub ModificaEstadoLotesSucursalAsync(ByVal ticket As IDTicket, ByVal ProyectoID As Integer, ByVal Datos As System.Data.DataSet, ByVal EstadoID As Integer, ByVal userState As Object)
        If (Me.ModificaEstadoLotesSucursalOperationCompleted Is Nothing) Then
            Me.ModificaEstadoLotesSucursalOperationCompleted = AddressOf Me.OnModificaEstadoLotesSucursalOperationCompleted
        End If
        Me.InvokeAsync("ModificaEstadoLotesSucursal", New Object() {ticket, ProyectoID, Datos, EstadoID}, Me.ModificaEstadoLotesSucursalOperationCompleted, userState)
    End Sub

    ''' <summary>
    ''' Forwards the outcome of the event-based call. The Boolean is the first element of Results
    ''' when no error occurred.
    ''' </summary>
    Private Sub OnModificaEstadoLotesSucursalOperationCompleted(ByVal arg As Object)
        If (Not (Me.ModificaEstadoLotesSucursalCompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg, System.Web.Services.Protocols.InvokeCompletedEventArgs)
            RaiseEvent ModificaEstadoLotesSucursalCompleted(Me, New ModificaEstadoLotesSucursalCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub

    ''' <summary>
    ''' Same shape as ModificaEstadoLotesSucursal (ticket, project, DataSet, state) but with a
    ''' distinct SOAPAction and wrapper element name. The two requests differ only in which
    ''' operation they name.
    ''' </summary>
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/ModificaEstadoLotesSucursalRemesas", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)> _
    Public Function ModificaEstadoLotesSucursalRemesas(ByVal ticket As IDTicket, ByVal proyectoID As Integer, ByVal Datos As System.Data.DataSet, ByVal EstadoID As Integer) As Boolean
        ' The parameter is spelled proyectoID here but ProyectoID in the sibling method. Only the
        ' position in this array and the blocking method's declared name matter for serialization.
        Dim results() As Object = Me.Invoke("ModificaEstadoLotesSucursalRemesas", New Object() {ticket, proyectoID, Datos, EstadoID})
        Return CType(results(0), Boolean)
    End Function

    ''' <summary>
    ''' Begin form. callback and asyncState are local to this client and are not sent to the server.
    ''' </summary>
    Public Function BeginModificaEstadoLotesSucursalRemesas(ByVal ticket As IDTicket, ByVal proyectoID As Integer, ByVal Datos As System.Data.DataSet, ByVal EstadoID As Integer, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
        Return Me.BeginInvoke("ModificaEstadoLotesSucursalRemesas", New Object() {ticket, proyectoID, Datos, EstadoID}, callback, asyncState)
    End Function

    ''' <summary>
    ''' Collects the Boolean of a call started by BeginModificaEstadoLotesSucursalRemesas; calling
    ''' it before completion blocks.
    ''' </summary>
    Public Function EndModificaEstadoLotesSucursalRemesas(ByVal asyncResult As System.IAsyncResult) As Boolean
        Dim results() As Object = Me.EndInvoke(asyncResult)
        Return CType(results(0), Boolean)
    End Function

    Public Overloads Sub ModificaEstadoLotesSucursalRemesasAsync(ByVal ticket As IDTicket, ByVal proyectoID As Integer, ByVal Datos As System.Data.DataSet, ByVal EstadoID As Integer)
        Me.ModificaEstadoLotesSucursalRemesasAsync(ticket, proyectoID, Datos, EstadoID, Nothing)
    End Sub

    ''' <summary>
    ''' The completion delegate is cached per operation, so this operation's events never fire for
    ''' the non-Remesas variant.
    ''' </summary>
    Public Overloads Sub ModificaEstadoLotesSucursalRemesasAsync(ByVal ticket As IDTicket, ByVal proyectoID As Integer, ByVal Datos As System.Data.DataSet, ByVal EstadoID As Integer, ByVal userState As Object)
        If (Me.ModificaEstadoLotesSucursalRemesasOperationCompleted Is Nothing) Then
            Me.ModificaEstadoLotesSucursalRemesasOperationCompleted = AddressOf Me.OnModificaEstadoLotesSucursalRemesasOperationCompleted
        End If
        Me.InvokeAsync("ModificaEstadoLotesSucursalRemesas", New Object() {ticket, proyectoID, Datos, EstadoID}, Me.ModificaEstadoLotesSucursalRemesasOperationCompleted, userState)
    End Sub

    ''' <summary>
    ''' Raises ModificaEstadoLotesSucursalRemesasCompleted with the unpacked outcome when anyone
    ''' listens.
    ''' </summary>
    Private Sub OnModificaEstadoLotesSucursalRemesasOperationCompleted(ByVal arg As Object)
        If (Not (Me.ModificaEstadoLotesSucursalRemesasCompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg, System.Web.Services.Protocols.InvokeCompletedEventArgs)
            RaiseEvent ModificaEstadoLotesSucursalRemesasCompleted(Me, New ModificaEstadoLotesSucursalRemesasCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub

    ''' <summary>
    ''' Unlike the DataSet-based variants, this operation identifies its target by Fecha, TipoLoteID
    ''' and Moneda rather than by rows. EstadoID comes before TipoLoteID in the parameter list.
    ''' </summary>
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/ModificaEstadoLotesGeneral", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)> _
    Public Function ModificaEstadoLotesGeneral(ByVal ticket As IDTicket, ByVal proyectoID As Integer, ByVal Fecha As Date, ByVal EstadoID As Integer, ByVal TipoLoteID As Integer, ByVal Moneda As Integer) As Boolean
        ' Six arguments in declared order: ticket, proyectoID, Fecha, EstadoID, TipoLoteID,
        ' Moneda. Three adjacent Integers mean the compiler would not catch a reordering mistake.
        Dim results() As Object = Me.Invoke("ModificaEstadoLotesGeneral", New Object() {ticket, proyectoID, Fecha, EstadoID, TipoLoteID, Moneda})
        Return CType(results(0), Boolean)
    End Function

    ''' <summary>
    ''' Same six arguments followed by the callback and state, which stay on the client.
    ''' </summary>
    Public Function BeginModificaEstadoLotesGeneral(ByVal ticket As IDTicket, ByVal proyectoID As Integer, ByVal Fecha As Date, ByVal EstadoID As Integer, ByVal TipoLoteID As Integer, ByVal Moneda As Integer, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
        Return Me.BeginInvoke("ModificaEstadoLotesGeneral", New Object() {ticket, proyectoID, Fecha, EstadoID, TipoLoteID, Moneda}, callback, asyncState)
    End Function

    ''' <summary>
    ''' Unboxes the Boolean; a Nothing first result would become False.
    ''' </summary>
    Public Function EndModificaEstadoLotesGeneral(ByVal asyncResult As System.IAsyncResult) As Boolean
        Dim results() As Object = Me.EndInvoke(asyncResult)
        Return CType(results(0), Boolean)
    End Function

    Public Overloads Sub ModificaEstadoLotesGeneralAsync(ByVal ticket As IDTicket, ByVal proyectoID As Integer, ByVal Fecha As Date, ByVal EstadoID As Integer, ByVal TipoLoteID As Integer, ByVal Moneda As Integer)
        Me.ModificaEstadoLotesGeneralAsync(ticket, proyectoID, Fecha, EstadoID, TipoLoteID, Moneda, Nothing)
    End Sub

    ''' <summary>
    ''' Completion is reported through ModificaEstadoLotesGeneralCompleted. userState is echoed back
    ''' there so callers can match the response to the request.
    ''' </summary>
    Public Overloads Sub ModificaEstadoLotesGeneralAsync(ByVal ticket As IDTicket, ByVal proyectoID As Integer, ByVal Fecha As Date, ByVal EstadoID As Integer, ByVal TipoLoteID As Integer, ByVal Moneda As Integer, ByVal userState As Object)
        If (Me.ModificaEstadoLotesGeneralOperationCompleted Is Nothing) Then
            Me.ModificaEstadoLotesGeneralOperationCompleted = AddressOf Me.OnModificaEstadoLotesGeneralOperationCompleted
        End If
        Me.InvokeAsync("ModificaEstadoLotesGeneral", New Object() {ticket, proyectoID, Fecha, EstadoID, TipoLoteID, Moneda}, Me.ModificaEstadoLotesGeneralOperationCompleted, userState)
    End Sub

    ''' <summary>
    ''' Unpacks the outcome for ModificaEstadoLotesGeneral and raises its event when subscribed.
    ''' </summary>
    Private Sub OnModificaEstadoLotesGeneralOperationCompleted(ByVal arg As Object)
        If (Not (Me.ModificaEstadoLotesGeneralCompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg, System.Web.Services.Protocols.InvokeCompletedEventArgs)
            RaiseEvent ModificaEstadoLotesGeneralCompleted(Me, New ModificaEstadoLotesGeneralCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub

    ''' <summary>
    ''' Returns an Integer. A response without a value would convert to 0 through CType, which is
    ''' indistinguishable from a genuine zero.
    ''' </summary>
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/GetTotalLotesSucursal", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)> _
    Public Function GetTotalLotesSucursal(ByVal ticket As IDTicket, ByVal proyectoID As Integer, ByVal Fecha As Date, ByVal Sucursal As Integer, ByVal TipoLoteID As Integer, ByVal monedaID As Integer) As Integer
        ' Order: ticket, proyectoID, Fecha, Sucursal, TipoLoteID, monedaID. Here the branch value
        ' sits between the date and the lote type.
        Dim results() As Object = Me.Invoke("GetTotalLotesSucursal", New Object() {ticket, proyectoID, Fecha, Sucursal, TipoLoteID, monedaID})
        Return CType(results(0), Integer)
    End Function

    Public Function BeginGetTotalLotesSucursal(ByVal ticket As IDTicket, ByVal proyectoID As Integer, ByVal Fecha As Date, ByVal Sucursal As Integer, ByVal TipoLoteID As Integer, ByVal monedaID As Integer, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
        Return Me.BeginInvoke("GetTotalLotesSucursal", New Object() {ticket, proyectoID, Fecha, Sucursal, TipoLoteID, monedaID}, callback, asyncState)
    End Function

    ''' <summary>
    ''' Unboxes the Integer result of a call started with BeginGetTotalLotesSucursal.
    ''' </summary>
    Public Function EndGetTotalLotesSucursal(ByVal asyncResult As System.IAsyncResult) As Integer
        Dim results() As Object = Me.EndInvoke(asyncResult)
        Return CType(results(0), Integer)
    End Function

    Public Overloads Sub GetTotalLotesSucursalAsync(ByVal ticket As IDTicket, ByVal proyectoID As Integer, ByVal Fecha As Date, ByVal Sucursal As Integer, ByVal TipoLoteID As Integer, ByVal monedaID As Integer)
        Me.GetTotalLotesSucursalAsync(ticket, proyectoID, Fecha, Sucursal, TipoLoteID, monedaID, Nothing)
    End Sub

    ''' <summary>
    ''' Event-based start; the Integer arrives through GetTotalLotesSucursalCompleted.
    ''' </summary>
    Public Overloads Sub GetTotalLotesSucursalAsync(ByVal ticket As IDTicket, ByVal proyectoID As Integer, ByVal Fecha As Date, ByVal Sucursal As Integer, ByVal TipoLoteID As Integer, ByVal monedaID As Integer, ByVal userState As Object)
        If (Me.GetTotalLotesSucursalOperationCompleted Is Nothing) Then
            Me.GetTotalLotesSucursalOperationCompleted = AddressOf Me.OnGetTotalLotesSucursalOperationCompleted
        End If
        Me.InvokeAsync("GetTotalLotesSucursal", New Object() {ticket, proyectoID, Fecha, Sucursal, TipoLoteID, monedaID}, Me.GetTotalLotesSucursalOperationCompleted, userState)
    End Sub

    ''' <summary>
    ''' Forwards the Integer outcome, or the error, to subscribers of
    ''' GetTotalLotesSucursalCompleted.
    ''' </summary>
    Private Sub OnGetTotalLotesSucursalOperationCompleted(ByVal arg As Object)
        If (Not (Me.GetTotalLotesSucursalCompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg, System.Web.Services.Protocols.InvokeCompletedEventArgs)
            RaiseEvent GetTotalLotesSucursalCompleted(Me, New GetTotalLotesSucursalCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub

    ''' <summary>
    ''' Targets a single lote by LoteID instead of by a date or DataSet selection. The four
    ''' arguments are ticket, proyectoID, LoteID, EstadoID.
    ''' </summary>
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/ModificaEstadoXLote", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)> _
    Public Function ModificaEstadoXLote(ByVal ticket As IDTicket, ByVal proyectoID As Integer, ByVal LoteID As Integer, ByVal EstadoID As Integer) As Boolean
        Dim results() As Object = Me.Invoke("ModificaEstadoXLote", New Object() {ticket, proyectoID, LoteID, EstadoID})
        ' Unboxes the Boolean returned for the single-lote change.
        Return CType(results(0), Boolean)
    End Function

    Public Function BeginModificaEstadoXLote(ByVal ticket As IDTicket, ByVal proyectoID As Integer, ByVal LoteID As Integer, ByVal EstadoID As Integer, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
        Return Me.BeginInvoke("ModificaEstadoXLote", New Object() {ticket, proyectoID, LoteID, EstadoID}, callback, asyncState)
    End Function

    ''' <summary>
    ''' Must receive the IAsyncResult from BeginModificaEstadoXLote; faults recorded during the call
    ''' are thrown here.
    ''' </summary>
    Public Function EndModificaEstadoXLote(ByVal asyncResult As System.IAsyncResult) As Boolean
        Dim results() As Object = Me.EndInvoke(asyncResult)
        Return CType(results(0), Boolean)
    End Function

    Public Overloads Sub ModificaEstadoXLoteAsync(ByVal ticket As IDTicket, ByVal proyectoID As Integer, ByVal LoteID As Integer, ByVal EstadoID As Integer)
        Me.ModificaEstadoXLoteAsync(ticket, proyectoID, LoteID, EstadoID, Nothing)
    End Sub

    ''' <summary>
    ''' Lazily caches the completion delegate and starts the call; the result is reported through
    ''' ModificaEstadoXLoteCompleted.
    ''' </summary>
    Public Overloads Sub ModificaEstadoXLoteAsync(ByVal ticket As IDTicket, ByVal proyectoID As Integer, ByVal LoteID As Integer, ByVal EstadoID As Integer, ByVal userState As Object)
        If (Me.ModificaEstadoXLoteOperationCompleted Is Nothing) Then
            Me.ModificaEstadoXLoteOperationCompleted = AddressOf Me.OnModificaEstadoXLoteOperationCompleted
        End If
        Me.InvokeAsync("ModificaEstadoXLote", New Object() {ticket, proyectoID, LoteID, EstadoID}, Me.ModificaEstadoXLoteOperationCompleted, userState)
    End Sub

    ''' <summary>
    ''' Raises ModificaEstadoXLoteCompleted only when a handler is attached.
    ''' </summary>
    Private Sub OnModificaEstadoXLoteOperationCompleted(ByVal arg As Object)
        If (Not (Me.ModificaEstadoXLoteCompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg, System.Web.Services.Protocols.InvokeCompletedEventArgs)
            RaiseEvent ModificaEstadoXLoteCompleted(Me, New ModificaEstadoXLoteCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub

    ''' <summary>
    ''' Same four-argument shape as ModificaEstadoXLote; only the operation name differs. The
    ''' strings in Invoke, BeginInvoke and InvokeAsync must all read ModificaEstadoXLoteRemesa for
    ''' the three forms to reach the same operation.
    ''' </summary>
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/ModificaEstadoXLoteRemesa", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)> _
    Public Function ModificaEstadoXLoteRemesa(ByVal ticket As IDTicket, ByVal proyectoID As Integer, ByVal LoteID As Integer, ByVal EstadoID As Integer) As Boolean
        Dim results() As Object = Me.Invoke("ModificaEstadoXLoteRemesa", New Object() {ticket, proyectoID, LoteID, EstadoID})
        Return CType(results(0), Boolean)
    End Function

    Public Function BeginModificaEstadoXLoteRemesa(ByVal ticket As IDTicket, ByVal proyectoID As Integer, ByVal LoteID As Integer, ByVal EstadoID As Integer, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
        Return Me.BeginInvoke("ModificaEstadoXLoteRemesa", New Object() {ticket, proyectoID, LoteID, EstadoID}, callback, asyncState)
    End Function

    ''' <summary>
    ''' Unboxes the Boolean for the Remesa variant.
    ''' </summary>
    Public Function EndModificaEstadoXLoteRemesa(ByVal asyncResult As System.IAsyncResult) As Boolean
        Dim results() As Object = Me.EndInvoke(asyncResult)
        Return CType(results(0), Boolean)
    End Function

    Public Overloads Sub ModificaEstadoXLoteRemesaAsync(ByVal ticket As IDTicket, ByVal proyectoID As Integer, ByVal LoteID As Integer, ByVal EstadoID As Integer)
        Me.ModificaEstadoXLoteRemesaAsync(ticket, proyectoID, LoteID, EstadoID, Nothing)
    End Sub

    ''' <summary>
    ''' Event-based form with its own cached delegate and its own Completed event.
    ''' </summary>
    Public Overloads Sub ModificaEstadoXLoteRemesaAsync(ByVal ticket As IDTicket, ByVal proyectoID As Integer, ByVal LoteID As Integer, ByVal EstadoID As Integer, ByVal userState As Object)
        If (Me.ModificaEstadoXLoteRemesaOperationCompleted Is Nothing) Then
            Me.ModificaEstadoXLoteRemesaOperationCompleted = AddressOf Me.OnModificaEstadoXLoteRemesaOperationCompleted
        End If
        Me.InvokeAsync("ModificaEstadoXLoteRemesa", New Object() {ticket, proyectoID, LoteID, EstadoID}, Me.ModificaEstadoXLoteRemesaOperationCompleted, userState)
    End Sub

    ''' <summary>
    ''' Forwards the Remesa outcome to its subscribers.
    ''' </summary>
    Private Sub OnModificaEstadoXLoteRemesaOperationCompleted(ByVal arg As Object)
        If (Not (Me.ModificaEstadoXLoteRemesaCompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg, System.Web.Services.Protocols.InvokeCompletedEventArgs)
            RaiseEvent ModificaEstadoXLoteRemesaCompleted(Me, New ModificaEstadoXLoteRemesaCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub

    ''' <summary>
    ''' Again ticket, proyectoID, LoteID, EstadoID, under yet another SOAPAction. The three
    ''' single-lote operations are told apart only by name.
    ''' </summary>
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/ModificaEstadoXLotePadreRemesa", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)> _
    Public Function ModificaEstadoXLotePadreRemesa(ByVal ticket As IDTicket, ByVal proyectoID As Integer, ByVal LoteID As Integer, ByVal EstadoID As Integer) As Boolean
        Dim results() As Object = Me.Invoke("ModificaEstadoXLotePadreRemesa", New Object() {ticket, proyectoID, LoteID, EstadoID})
        Return CType(results(0), Boolean)
    End Function

    Public Function BeginModificaEstadoXLotePadreRemesa(ByVal ticket As IDTicket, ByVal proyectoID As Integer, ByVal LoteID As Integer, ByVal EstadoID As Integer, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
        Return Me.BeginInvoke("ModificaEstadoXLotePadreRemesa", New Object() {ticket, proyectoID, LoteID, EstadoID}, callback, asyncState)
    End Function

    ''' <summary>
    ''' Unboxes the Boolean of the pending PadreRemesa call; this blocks if the call has not
    ''' finished.
    ''' </summary>
    Public Function EndModificaEstadoXLotePadreRemesa(ByVal asyncResult As System.IAsyncResult) As Boolean
        Dim results() As Object = Me.EndInvoke(asyncResult)
        Return CType(results(0), Boolean)
    End Function

    Public Overloads Sub ModificaEstadoXLotePadreRemesaAsync(ByVal ticket As IDTicket, ByVal proyectoID As Integer, ByVal LoteID As Integer, ByVal EstadoID As Integer)
        Me.ModificaEstadoXLotePadreRemesaAsync(ticket, proyectoID, LoteID, EstadoID, Nothing)
    End Sub

    ''' <summary>
    ''' Starts the call without waiting; the outcome arrives through
    ''' ModificaEstadoXLotePadreRemesaCompleted.
    ''' </summary>
    Public Overloads Sub ModificaEstadoXLotePadreRemesaAsync(ByVal ticket As IDTicket, ByVal proyectoID As Integer, ByVal LoteID As Integer, ByVal EstadoID As Integer, ByVal userState As Object)
        If (Me.ModificaEstadoXLotePadreRemesaOperationCompleted Is Nothing) Then
            Me.ModificaEstadoXLotePadreRemesaOperationCompleted = AddressOf Me.OnModificaEstadoXLotePadreRemesaOperationCompleted
        End If
        Me.InvokeAsync("ModificaEstadoXLotePadreRemesa", New Object() {ticket, proyectoID, LoteID, EstadoID}, Me.ModificaEstadoXLotePadreRemesaOperationCompleted, userState)
    End Sub

    ''' <summary>
    ''' Unpacks and raises the PadreRemesa completion when subscribed.
    ''' </summary>
    Private Sub OnModificaEstadoXLotePadreRemesaOperationCompleted(ByVal arg As Object)
        If (Not (Me.ModificaEstadoXLotePadreRemesaCompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg, System.Web.Services.Protocols.InvokeCompletedEventArgs)
            RaiseEvent ModificaEstadoXLotePadreRemesaCompleted(Me, New ModificaEstadoXLotePadreRemesaCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub

    ''' <summary>
    ''' Nine arguments, the longest list in this set. The result is a String, which stays Nothing if
    ''' the response has no value rather than becoming an empty string.
    ''' </summary>
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/GeneraFolio", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)> _
    Public Function GeneraFolio(ByVal ticket As IDTicket, ByVal proyectoID As Integer, ByVal fecha As Date, ByVal sucursal As Integer, ByVal tipoLoteID As Integer, ByVal tipoMonedaID As Integer, ByVal idCfgGolio As Integer, ByVal estadoLoteID As Integer, ByVal prefijoCheques As Integer) As String
        ' Order: ticket, proyectoID, fecha, sucursal, tipoLoteID, tipoMonedaID, idCfgGolio,
        ' estadoLoteID, prefijoCheques. The last six are all Integer, so only their position keeps
        ' them apart.
        Dim results() As Object = Me.Invoke("GeneraFolio", New Object() {ticket, proyectoID, fecha, sucursal, tipoLoteID, tipoMonedaID, idCfgGolio, estadoLoteID, prefijoCheques})
        Return CType(results(0), String)
    End Function

    ''' <summary>
    ''' The Begin form appends callback and asyncState after the nine operation arguments; neither
    ''' is sent to the server.
    ''' </summary>
    Public Function BeginGeneraFolio(ByVal ticket As IDTicket, ByVal proyectoID As Integer, ByVal fecha As Date, ByVal sucursal As Integer, ByVal tipoLoteID As Integer, ByVal tipoMonedaID As Integer, ByVal idCfgGolio As Integer, ByVal estadoLoteID As Integer, ByVal prefijoCheques As Integer, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
        Return Me.BeginInvoke("GeneraFolio", New Object() {ticket, proyectoID, fecha, sucursal, tipoLoteID, tipoMonedaID, idCfgGolio, estadoLoteID, prefijoCheques}, callback, asyncState)
    End Function

    ''' <summary>
    ''' Returns the String from the call started by BeginGeneraFolio; errors during the call are
    ''' thrown here.
    ''' </summary>
    Public Function EndGeneraFolio(ByVal asyncResult As System.IAsyncResult) As String
        Dim results() As Object = Me.EndInvoke(asyncResult)
        Return CType(results(0), String)
    End Function

    ''' <summary>
    ''' Starts GeneraFolio without waiting and with Nothing as user state. The string result is
    ''' delivered asynchronously by the overload that accepts a user state.
    ''' </summary>
    Public Overloads Sub GeneraFolioAsync(ByVal ticket As IDTicket, ByVal proyectoID As Integer, ByVal fecha As Date, ByVal sucursal As Integer, ByVal tipoLoteID As Integer, ByVal tipoMonedaID As Integer, ByVal idCfgGolio As Integer, ByVal estadoLoteID As Integer, ByVal prefijoCheques As Integer)
        Me.GeneraFolioAsync(ticket, proyectoID, fecha, sucursal, tipoLoteID, tipoMonedaID, idCfgGolio, estadoLoteID, prefijoCheques, Nothing)
    End Sub

End Class
