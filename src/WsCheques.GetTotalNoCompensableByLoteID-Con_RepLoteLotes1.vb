' Client proxy that sends SOAP document/literal requests to a remote web service and hands back
' either an integer count or a DataSet report. Each operation is offered three ways: a blocking
' call through Invoke, a Begin/End pair over IAsyncResult, and an event-based Async call whose
' completion handler raises a matching Completed event. The event-based calls share a pattern: a
' delegate field is created lazily on first use, passed to InvokeAsync, and later receives the raw
' completion object, which the handler unwraps into typed event arguments. Several report methods
' are .NET overloads with one name; they are told apart on the wire by a MessageName (the "1"
' variants), and each overload sends its own request element and SOAP action, so the string handed
' to Invoke, BeginInvoke and InvokeAsync must stay in step with those attributes.
Partial Public Class WsCheques
    Inherits System.Web.Services.Protocols.SoapHttpClientProtocol

    ''' <summary>
    ''' Completion handler for the event-based GetTotalNoCompensable call. The framework passes its
    ''' InvokeCompletedEventArgs typed as Object, so it is cast back once per property and its
    ''' Results, Error, Cancelled and UserState are passed into the operation's own event-argument
    ''' type before the event is raised.
    ''' </summary>
    Private Sub OnGetTotalNoCompensableOperationCompleted(ByVal arg As Object)
        ' A failed or cancelled call still ends here and raises the event; the failure reaches
        ' handlers only through the Error and Cancelled values passed along, not as a thrown
        ' exception, so handlers have to look at those first.
        RaiseEvent GetTotalNoCompensableCompleted(Me, New GetTotalNoCompensableCompletedEventArgs(CType(arg, System.Web.Services.Protocols.InvokeCompletedEventArgs).Results, CType(arg, System.Web.Services.Protocols.InvokeCompletedEventArgs).Error, CType(arg, System.Web.Services.Protocols.InvokeCompletedEventArgs).Cancelled, CType(arg, System.Web.Services.Protocols.InvokeCompletedEventArgs).UserState))
    End Sub

    '''<remarks/>
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/GetTotalNoCompensableByLoteID", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)> _
    Public Function GetTotalNoCompensableByLoteID(ByVal ticket As IDTicket, ByVal proyectoID As Integer, ByVal FechaProceso As Date, ByVal PlazaSuc As String, ByVal TipoLoteID As String, ByVal LoteID As Integer) As Integer
        ' Invoke serializes the array as one wrapped request element and blocks until the reply is
        ' parsed. The string must match this method's name so the framework can find the SOAP
        ' attributes above, and the array order must match the parameter order because values are
        ' bound by position. SOAP faults and transport failures surface here as exceptions.
        Dim results() As Object = Me.Invoke("GetTotalNoCompensableByLoteID", New Object() {ticket, proyectoID, FechaProceso, PlazaSuc, TipoLoteID, LoteID})
        ' results(0) holds the deserialized return value; any later entries would be ByRef
        ' parameters, and this operation has none.
        Return CType(results(0), Integer)
    End Function

    '''<remarks/>
    Public Function BeginGetTotalNoCompensableByLoteID(ByVal ticket As IDTicket, ByVal proyectoID As Integer, ByVal FechaProceso As Date, ByVal PlazaSuc As String, ByVal TipoLoteID As String, ByVal LoteID As Integer, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
        ' Sends the same six values without blocking; callback runs once the reply is in, and
        ' asyncState comes back unchanged through the returned IAsyncResult's AsyncState.
        Return Me.BeginInvoke("GetTotalNoCompensableByLoteID", New Object() {ticket, proyectoID, FechaProceso, PlazaSuc, TipoLoteID, LoteID}, callback, asyncState)
    End Function

    '''<remarks/>
    Public Function EndGetTotalNoCompensableByLoteID(ByVal asyncResult As System.IAsyncResult) As Integer
        ' EndInvoke must get the IAsyncResult that BeginGetTotalNoCompensableByLoteID returned; if
        ' the request is still running it waits, and any error the request hit is thrown here
        ' rather than in the callback.
        Dim results() As Object = Me.EndInvoke(asyncResult)
        ' Unpacked exactly as in the blocking form, so both paths return the same number for the
        ' same reply.
        Return CType(results(0), Integer)
    End Function

    '''<remarks/>
    Public Overloads Sub GetTotalNoCompensableByLoteIDAsync(ByVal ticket As IDTicket, ByVal proyectoID As Integer, ByVal FechaProceso As Date, ByVal PlazaSuc As String, ByVal TipoLoteID As String, ByVal LoteID As Integer)
        ' Forwards with Nothing as userState. The framework keys outstanding event-based calls by
        ' userState, so a second call through this overload while the first is still pending is
        ' refused with an ArgumentException; callers that overlap requests need the overload
        ' taking a distinct state object.
        Me.GetTotalNoCompensableByLoteIDAsync(ticket, proyectoID, FechaProceso, PlazaSuc, TipoLoteID, LoteID, Nothing)
    End Sub

    '''<remarks/>
    Public Overloads Sub GetTotalNoCompensableByLoteIDAsync(ByVal ticket As IDTicket, ByVal proyectoID As Integer, ByVal FechaProceso As Date, ByVal PlazaSuc As String, ByVal TipoLoteID As String, ByVal LoteID As Integer, ByVal userState As Object)
        ' The completion delegate is built on first use and kept in a field, so every later call
        ' reuses the same instance instead of creating one per request.
        If (Me.GetTotalNoCompensableByLoteIDOperationCompleted Is Nothing) Then
            Me.GetTotalNoCompensableByLoteIDOperationCompleted = AddressOf Me.OnGetTotalNoCompensableByLoteIDOperationCompleted
        End If
        ' InvokeAsync returns at once; when the reply arrives the framework posts the stored
        ' delegate through the synchronization context captured at this call, so in a UI
        ' application the Completed event is raised on the thread that started the request.
        Me.InvokeAsync("GetTotalNoCompensableByLoteID", New Object() {ticket, proyectoID, FechaProceso, PlazaSuc, TipoLoteID, LoteID}, Me.GetTotalNoCompensableByLoteIDOperationCompleted, userState)
    End Sub

    Private Sub OnGetTotalNoCompensableByLoteIDOperationCompleted(ByVal arg As Object)
        ' Results is the same object array the blocking form reads index 0 from; turning it into
        ' an Integer is left to the event-argument type, and it may hold nothing useful when Error
        ' is set.
        RaiseEvent GetTotalNoCompensableByLoteIDCompleted(Me, New GetTotalNoCompensableByLoteIDCompletedEventArgs(CType(arg, System.Web.Services.Protocols.InvokeCompletedEventArgs).Results, CType(arg, System.Web.Services.Protocols.InvokeCompletedEventArgs).Error, CType(arg, System.Web.Services.Protocols.InvokeCompletedEventArgs).Cancelled, CType(arg, System.Web.Services.Protocols.InvokeCompletedEventArgs).UserState))
    End Sub

    '''<remarks/>
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/GetFaltantes", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)> _
    Public Function GetFaltantes(ByVal ticket As IDTicket, ByVal proyectoID As Integer, ByVal FechaProceso As Date, ByVal PlazaSuc As String, ByVal TipoLoteID As String) As Integer
        ' Five values go out here, one fewer than in GetTotalNoCompensableByLoteID since there is
        ' no LoteID; the reply is again a single integer.
        Dim results() As Object = Me.Invoke("GetFaltantes", New Object() {ticket, proyectoID, FechaProceso, PlazaSuc, TipoLoteID})
        ' If results(0) were Nothing, VB's CType would turn it into 0, so callers cannot tell a
        ' zero count from an empty return value.
        Return CType(results(0), Integer)
    End Function

    '''<remarks/>
    Public Function BeginGetFaltantes(ByVal ticket As IDTicket, ByVal proyectoID As Integer, ByVal FechaProceso As Date, ByVal PlazaSuc As String, ByVal TipoLoteID As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
        ' The object array is built fresh on every call, so the five arguments are captured at
        ' this moment and later changes to caller variables do not affect the request.
        Return Me.BeginInvoke("GetFaltantes", New Object() {ticket, proyectoID, FechaProceso, PlazaSuc, TipoLoteID}, callback, asyncState)
    End Function

    '''<remarks/>
    Public Function EndGetFaltantes(ByVal asyncResult As System.IAsyncResult) As Integer
        ' Throws the request's exception if there was one; a caller that skips EndGetFaltantes
        ' never sees that error.
        Dim results() As Object = Me.EndInvoke(asyncResult)
        Return CType(results(0), Integer)
    End Function

    '''<remarks/>
    Public Overloads Sub GetFaltantesAsync(ByVal ticket As IDTicket, ByVal proyectoID As Integer, ByVal FechaProceso As Date, ByVal PlazaSuc As String, ByVal TipoLoteID As String)
        ' Passes Nothing as the state object, which allows only one GetFaltantesAsync call without
        ' a state object to be outstanding at a time.
        Me.GetFaltantesAsync(ticket, proyectoID, FechaProceso, PlazaSuc, TipoLoteID, Nothing)
    End Sub

    '''<remarks/>
    Public Overloads Sub GetFaltantesAsync(ByVal ticket As IDTicket, ByVal proyectoID As Integer, ByVal FechaProceso As Date, ByVal PlazaSuc As String, ByVal TipoLoteID As String, ByVal userState As Object)
        ' Lazily wires GetFaltantesOperationCompleted to the handler below; leaving the field set
        ' means repeated calls skip this branch.
        If (Me.GetFaltantesOperationCompleted Is Nothing) Then
            Me.GetFaltantesOperationCompleted = AddressOf Me.OnGetFaltantesOperationCompleted
        End If
        ' Completion of this request is reported through GetFaltantesCompleted; the userState
        ' given here is the value that event's UserState will carry, which lets a handler match
        ' replies to requests.
        Me.InvokeAsync("GetFaltantes", New Object() {ticket, proyectoID, FechaProceso, PlazaSuc, TipoLoteID}, Me.GetFaltantesOperationCompleted, userState)
    End Sub

    Private Sub OnGetFaltantesOperationCompleted(ByVal arg As Object)
        ' Cancelled is true only when the request was stopped by the framework's cancellation for
        ' this userState, and in that case Error and Results should not be relied on.
        RaiseEvent GetFaltantesCompleted(Me, New GetFaltantesCompletedEventArgs(CType(arg, System.Web.Services.Protocols.InvokeCompletedEventArgs).Results, CType(arg, System.Web.Services.Protocols.InvokeCompletedEventArgs).Error, CType(arg, System.Web.Services.Protocols.InvokeCompletedEventArgs).Cancelled, CType(arg, System.Web.Services.Protocols.InvokeCompletedEventArgs).UserState))
    End Sub

    '''<remarks/>
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/Con_RepLoteZona_MonID", RequestElementName:="Con_RepLoteZona_MonID", RequestNamespace:="http://tempuri.org/", ResponseElementName:="Con_RepLoteZona_MonIDResponse", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)> _
    Public Function Con_RepLoteZona(ByVal ticket As IDTicket, ByVal proyectoID As Integer, ByVal intTipLot As Integer, ByVal strFecha As Date, ByVal MonedaID As Integer) As <System.Xml.Serialization.XmlElementAttribute("Con_RepLoteZona_MonIDResult")> System.Data.DataSet
        ' This is the overload that takes MonedaID; "Con_RepLoteZona" resolves to it, so the
        ' request is sent as element Con_RepLoteZona_MonID with the SOAP action ending in that
        ' name. Example: Con_RepLoteZona(t, 3, 1, d, 2) lands here, while the same call without
        ' the final 2 lands in the four-argument overload and reaches the service's
        ' Con_RepLoteZona operation instead.
        Dim results() As Object = Me.Invoke("Con_RepLoteZona", New Object() {ticket, proyectoID, intTipLot, strFecha, MonedaID})
        ' The DataSet is read from the Con_RepLoteZona_MonIDResult element named on the return
        ' attribute; CType of a Nothing result gives Nothing, so callers should allow for an
        ' absent DataSet.
        Return CType(results(0), System.Data.DataSet)
    End Function

    '''<remarks/>
    Public Function BeginCon_RepLoteZona(ByVal ticket As IDTicket, ByVal proyectoID As Integer, ByVal intTipLot As Integer, ByVal strFecha As Date, ByVal MonedaID As Integer, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
        ' The Begin/End names have no suffix because this overload owns the message name
        ' Con_RepLoteZona; the pair for the four-argument overload carries the 1.
        Return Me.BeginInvoke("Con_RepLoteZona", New Object() {ticket, proyectoID, intTipLot, strFecha, MonedaID}, callback, asyncState)
    End Function

    '''<remarks/>
    Public Function EndCon_RepLoteZona(ByVal asyncResult As System.IAsyncResult) As System.Data.DataSet
        ' Must be paired with BeginCon_RepLoteZona, not with BeginCon_RepLoteZona1, so the result
        ' comes from the MonedaID request.
        Dim results() As Object = Me.EndInvoke(asyncResult)
        Return CType(results(0), System.Data.DataSet)
    End Function

    '''<remarks/>
    Public Overloads Sub Con_RepLoteZonaAsync(ByVal ticket As IDTicket, ByVal proyectoID As Integer, ByVal intTipLot As Integer, ByVal strFecha As Date, ByVal MonedaID As Integer)
        ' Forwards with no user state, like the other parameterless-state overloads.
        Me.Con_RepLoteZonaAsync(ticket, proyectoID, intTipLot, strFecha, MonedaID, Nothing)
    End Sub

    '''<remarks/>
    Public Overloads Sub Con_RepLoteZonaAsync(ByVal ticket As IDTicket, ByVal proyectoID As Integer, ByVal intTipLot As Integer, ByVal strFecha As Date, ByVal MonedaID As Integer, ByVal userState As Object)
        ' This field belongs only to the MonedaID overload; the four-argument overload keeps its
        ' own delegate field and handler.
        If (Me.Con_RepLoteZonaOperationCompleted Is Nothing) Then
            Me.Con_RepLoteZonaOperationCompleted = AddressOf Me.OnCon_RepLoteZonaOperationCompleted
        End If
        ' The string passed to InvokeAsync is the message name, not the service operation name:
        ' "Con_RepLoteZona" here still sends the Con_RepLoteZona_MonID request.
        Me.InvokeAsync("Con_RepLoteZona", New Object() {ticket, proyectoID, intTipLot, strFecha, MonedaID}, Me.Con_RepLoteZonaOperationCompleted, userState)
    End Sub

    Private Sub OnCon_RepLoteZonaOperationCompleted(ByVal arg As Object)
        ' Only calls started through Con_RepLoteZonaAsync raise Con_RepLoteZonaCompleted;
        ' four-argument calls report through Con_RepLoteZona1Completed, so a handler on one event
        ' never sees replies to the other.
        RaiseEvent Con_RepLoteZonaCompleted(Me, New Con_RepLoteZonaCompletedEventArgs(CType(arg, System.Web.Services.Protocols.InvokeCompletedEventArgs).Results, CType(arg, System.Web.Services.Protocols.InvokeCompletedEventArgs).Error, CType(arg, System.Web.Services.Protocols.InvokeCompletedEventArgs).Cancelled, CType(arg, System.Web.Services.Protocols.InvokeCompletedEventArgs).UserState))
    End Sub

    '''<remarks/>
    <System.Web.Services.WebMethodAttribute(MessageName:="Con_RepLoteZona1"), _
     System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/Con_RepLoteZona", RequestElementName:="Con_RepLoteZona", RequestNamespace:="http://tempuri.org/", ResponseElementName:="Con_RepLoteZonaResponse", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)> _
    Public Function Con_RepLoteZona(ByVal ticket As IDTicket, ByVal proyectoID As Integer, ByVal intTipLot As Integer, ByVal strFecha As Date) As <System.Xml.Serialization.XmlElementAttribute("Con_RepLoteZonaResult")> System.Data.DataSet
        ' "Con_RepLoteZona1" is this overload's MessageName, which Invoke needs to tell it apart
        ' from the five-argument method of the same .NET name; the wire request is still element
        ' Con_RepLoteZona with result element Con_RepLoteZonaResult. Changing either the
        ' MessageName or this string alone makes the lookup fail.
        Dim results() As Object = Me.Invoke("Con_RepLoteZona1", New Object() {ticket, proyectoID, intTipLot, strFecha})
        Return CType(results(0), System.Data.DataSet)
    End Function

    '''<remarks/>
    Public Function BeginCon_RepLoteZona1(ByVal ticket As IDTicket, ByVal proyectoID As Integer, ByVal intTipLot As Integer, ByVal strFecha As Date, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
        ' The 1 suffix follows the MessageName, so BeginCon_RepLoteZona1 sends only the four
        ' values of this overload.
        Return Me.BeginInvoke("Con_RepLoteZona1", New Object() {ticket, proyectoID, intTipLot, strFecha}, callback, asyncState)
    End Function

    '''<remarks/>
    Public Function EndCon_RepLoteZona1(ByVal asyncResult As System.IAsyncResult) As System.Data.DataSet
        ' Blocks until the reply to the matching BeginCon_RepLoteZona1 is read, then rethrows any
        ' failure it hit.
        Dim results() As Object = Me.EndInvoke(asyncResult)
        Return CType(results(0), System.Data.DataSet)
    End Function

    '''<remarks/>
    Public Overloads Sub Con_RepLoteZona1Async(ByVal ticket As IDTicket, ByVal proyectoID As Integer, ByVal intTipLot As Integer, ByVal strFecha As Date)
        ' Same forwarding as the MonedaID form, ending in the five-argument Con_RepLoteZona1Async
        ' overload below.
        Me.Con_RepLoteZona1Async(ticket, proyectoID, intTipLot, strFecha, Nothing)
    End Sub

    '''<remarks/>
    Public Overloads Sub Con_RepLoteZona1Async(ByVal ticket As IDTicket, ByVal proyectoID As Integer, ByVal intTipLot As Integer, ByVal strFecha As Date, ByVal userState As Object)
        ' Independent of Con_RepLoteZonaOperationCompleted, so the two overloads can be used side
        ' by side without sharing a callback.
        If (Me.Con_RepLoteZona1OperationCompleted Is Nothing) Then
            Me.Con_RepLoteZona1OperationCompleted = AddressOf Me.OnCon_RepLoteZona1OperationCompleted
        End If
        ' Uses the message name "Con_RepLoteZona1"; passing "Con_RepLoteZona" here would send the
        ' MonedaID request shape with only four values.
        Me.InvokeAsync("Con_RepLoteZona1", New Object() {ticket, proyectoID, intTipLot, strFecha}, Me.Con_RepLoteZona1OperationCompleted, userState)
    End Sub

    Private Sub OnCon_RepLoteZona1OperationCompleted(ByVal arg As Object)
        ' Raises Con_RepLoteZona1Completed with the unwrapped results of the four-argument
        ' request.
        RaiseEvent Con_RepLoteZona1Completed(Me, New Con_RepLoteZona1CompletedEventArgs(CType(arg, System.Web.Services.Protocols.InvokeCompletedEventArgs).Results, CType(arg, System.Web.Services.Protocols.InvokeCompletedEventArgs).Error, CType(arg, System.Web.Services.Protocols.InvokeCompletedEventArgs).Cancelled, CType(arg, System.Web.Services.Protocols.InvokeCompletedEventArgs).UserState))
    End Sub

    '''<remarks/>
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/Con_RepLotePlaza_MonID", RequestElementName:="Con_RepLotePlaza_MonID", RequestNamespace:="http://tempuri.org/", ResponseElementName:="Con_RepLotePlaza_MonIDResponse", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)> _
    Public Function Con_RepLotePlaza(ByVal ticket As IDTicket, ByVal proyectoID As Integer, ByVal intTipLot As Integer, ByVal strFecha As Date, ByVal intZona As Integer, ByVal MonedaID As Integer) As <System.Xml.Serialization.XmlElementAttribute("Con_RepLotePlaza_MonIDResult")> System.Data.DataSet
        ' Plaza report with MonedaID; intZona is sent as the fifth value and MonedaID last. Like
        ' the zone report, this overload answers to "Con_RepLotePlaza" and sends the
        ' Con_RepLotePlaza_MonID element.
        Dim results() As Object = Me.Invoke("Con_RepLotePlaza", New Object() {ticket, proyectoID, intTipLot, strFecha, intZona, MonedaID})
        ' Read from the Con_RepLotePlaza_MonIDResult element; Nothing passes through as Nothing.
        Return CType(results(0), System.Data.DataSet)
    End Function

    '''<remarks/>
    Public Function BeginCon_RepLotePlaza(ByVal ticket As IDTicket, ByVal proyectoID As Integer, ByVal intTipLot As Integer, ByVal strFecha As Date, ByVal intZona As Integer, ByVal MonedaID As Integer, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
        ' The six values are packed in the same order as in the blocking form, which the
        ' serializer depends on.
        Return Me.BeginInvoke("Con_RepLotePlaza", New Object() {ticket, proyectoID, intTipLot, strFecha, intZona, MonedaID}, callback, asyncState)
    End Function

    '''<remarks/>
    Public Function EndCon_RepLotePlaza(ByVal asyncResult As System.IAsyncResult) As System.Data.DataSet
        ' Call once per BeginCon_RepLotePlaza result; the IAsyncResult identifies which reply is
        ' returned.
        Dim results() As Object = Me.EndInvoke(asyncResult)
        Return CType(results(0), System.Data.DataSet)
    End Function

    '''<remarks/>
    Public Overloads Sub Con_RepLotePlazaAsync(ByVal ticket As IDTicket, ByVal proyectoID As Integer, ByVal intTipLot As Integer, ByVal strFecha As Date, ByVal intZona As Integer, ByVal MonedaID As Integer)
        ' Forwards with Nothing as state, so overlapping calls through this overload are refused
        ' until the first completes.
        Me.Con_RepLotePlazaAsync(ticket, proyectoID, intTipLot, strFecha, intZona, MonedaID, Nothing)
    End Sub

    '''<remarks/>
    Public Overloads Sub Con_RepLotePlazaAsync(ByVal ticket As IDTicket, ByVal proyectoID As Integer, ByVal intTipLot As Integer, ByVal strFecha As Date, ByVal intZona As Integer, ByVal MonedaID As Integer, ByVal userState As Object)
        If (Me.Con_RepLotePlazaOperationCompleted Is Nothing) Then
            ' Delegate set once and reused for every later Con_RepLotePlazaAsync call.
            Me.Con_RepLotePlazaOperationCompleted = AddressOf Me.OnCon_RepLotePlazaOperationCompleted
        End If
        ' Reports through Con_RepLotePlazaCompleted on the context captured here.
        Me.InvokeAsync("Con_RepLotePlaza", New Object() {ticket, proyectoID, intTipLot, strFecha, intZona, MonedaID}, Me.Con_RepLotePlazaOperationCompleted, userState)
    End Sub

    Private Sub OnCon_RepLotePlazaOperationCompleted(ByVal arg As Object)
        ' Unwraps the completion object into Con_RepLotePlazaCompletedEventArgs before raising the
        ' event.
        RaiseEvent Con_RepLotePlazaCompleted(Me, New Con_RepLotePlazaCompletedEventArgs(CType(arg, System.Web.Services.Protocols.InvokeCompletedEventArgs).Results, CType(arg, System.Web.Services.Protocols.InvokeCompletedEventArgs).Error, CType(arg, System.Web.Services.Protocols.InvokeCompletedEventArgs).Cancelled, CType(arg, System.Web.Services.Protocols.InvokeCompletedEventArgs).UserState))
    End Sub

    '''<remarks/>
    <System.Web.Services.WebMethodAttribute(MessageName:="Con_RepLotePlaza1"), _
     System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/Con_RepLotePlaza", RequestElementName:="Con_RepLotePlaza", RequestNamespace:="http://tempuri.org/", ResponseElementName:="Con_RepLotePlazaResponse", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)> _
    Public Function Con_RepLotePlaza(ByVal ticket As IDTicket, ByVal proyectoID As Integer, ByVal intTipLot As Integer, ByVal strFecha As Date, ByVal intZona As Integer) As <System.Xml.Serialization.XmlElementAttribute("Con_RepLotePlazaResult")> System.Data.DataSet
        ' Without MonedaID this overload uses MessageName "Con_RepLotePlaza1" yet sends the
        ' Con_RepLotePlaza element; e.g. Con_RepLotePlaza(t, 3, 1, d, 7) arrives here and reaches
        ' the service's Con_RepLotePlaza operation with intZona 7.
        Dim results() As Object = Me.Invoke("Con_RepLotePlaza1", New Object() {ticket, proyectoID, intTipLot, strFecha, intZona})
        Return CType(results(0), System.Data.DataSet)
    End Function

    '''<remarks/>
    Public Function BeginCon_RepLotePlaza1(ByVal ticket As IDTicket, ByVal proyectoID As Integer, ByVal intTipLot As Integer, ByVal strFecha As Date, ByVal intZona As Integer, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
        ' Five values only; MonedaID belongs to the other overload.
        Return Me.BeginInvoke("Con_RepLotePlaza1", New Object() {ticket, proyectoID, intTipLot, strFecha, intZona}, callback, asyncState)
    End Function

    '''<remarks/>
    Public Function EndCon_RepLotePlaza1(ByVal asyncResult As System.IAsyncResult) As System.Data.DataSet
        ' Rethrows any failure of the matching BeginCon_RepLotePlaza1 call.
        Dim results() As Object = Me.EndInvoke(asyncResult)
        Return CType(results(0), System.Data.DataSet)
    End Function

    '''<remarks/>
    Public Overloads Sub Con_RepLotePlaza1Async(ByVal ticket As IDTicket, ByVal proyectoID As Integer, ByVal intTipLot As Integer, ByVal strFecha As Date, ByVal intZona As Integer)
        ' Passes Nothing as userState.
        Me.Con_RepLotePlaza1Async(ticket, proyectoID, intTipLot, strFecha, intZona, Nothing)
    End Sub

    '''<remarks/>
    Public Overloads Sub Con_RepLotePlaza1Async(ByVal ticket As IDTicket, ByVal proyectoID As Integer, ByVal intTipLot As Integer, ByVal strFecha As Date, ByVal intZona As Integer, ByVal userState As Object)
        ' Separate delegate from the MonedaID form, so each overload raises its own event.
        If (Me.Con_RepLotePlaza1OperationCompleted Is Nothing) Then
            Me.Con_RepLotePlaza1OperationCompleted = AddressOf Me.OnCon_RepLotePlaza1OperationCompleted
        End If
        ' "Con_RepLotePlaza1" must stay aligned with the MessageName on the blocking method.
        Me.InvokeAsync("Con_RepLotePlaza1", New Object() {ticket, proyectoID, intTipLot, strFecha, intZona}, Me.Con_RepLotePlaza1OperationCompleted, userState)
    End Sub

    Private Sub OnCon_RepLotePlaza1OperationCompleted(ByVal arg As Object)
        ' Completion reaches Con_RepLotePlaza1Completed only.
        RaiseEvent Con_RepLotePlaza1Completed(Me, New Con_RepLotePlaza1CompletedEventArgs(CType(arg, System.Web.Services.Protocols.InvokeCompletedEventArgs).Results, CType(arg, System.Web.Services.Protocols.InvokeCompletedEventArgs).Error, CType(arg, System.Web.Services.Protocols.InvokeCompletedEventArgs).Cancelled, CType(arg, System.Web.Services.Protocols.InvokeCompletedEventArgs).UserState))
    End Sub

    '''<remarks/>
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/Con_RepLoteSuc_MonID", RequestElementName:="Con_RepLoteSuc_MonID", RequestNamespace:="http://tempuri.org/", ResponseElementName:="Con_RepLoteSuc_MonIDResponse", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)> _
    Public Function Con_RepLoteSuc(ByVal ticket As IDTicket, ByVal proyectoID As Integer, ByVal intTipLot As Integer, ByVal strFecha As Date, ByVal intPlaza As Integer, ByVal MonedaID As Integer) As <System.Xml.Serialization.XmlElementAttribute("Con_RepLoteSuc_MonIDResult")> System.Data.DataSet
        ' Branch report with MonedaID; intPlaza takes the fifth position. As with zone and plaza,
        ' the unsuffixed name carries MonedaID and sends the Con_RepLoteSuc_MonID element.
        Dim results() As Object = Me.Invoke("Con_RepLoteSuc", New Object() {ticket, proyectoID, intTipLot, strFecha, intPlaza, MonedaID})
        ' The DataSet comes from Con_RepLoteSuc_MonIDResult.
        Return CType(results(0), System.Data.DataSet)
    End Function

    '''<remarks/>
    Public Function BeginCon_RepLoteSuc(ByVal ticket As IDTicket, ByVal proyectoID As Integer, ByVal intTipLot As Integer, ByVal strFecha As Date, ByVal intPlaza As Integer, ByVal MonedaID As Integer, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
        ' Non-blocking form of the same six-value request.
        Return Me.BeginInvoke("Con_RepLoteSuc", New Object() {ticket, proyectoID, intTipLot, strFecha, intPlaza, MonedaID}, callback, asyncState)
    End Function

    '''<remarks/>
    Public Function EndCon_RepLoteSuc(ByVal asyncResult As System.IAsyncResult) As System.Data.DataSet
        ' Waits for and returns the reply to BeginCon_RepLoteSuc.
        Dim results() As Object = Me.EndInvoke(asyncResult)
        Return CType(results(0), System.Data.DataSet)
    End Function

    '''<remarks/>
    Public Overloads Sub Con_RepLoteSucAsync(ByVal ticket As IDTicket, ByVal proyectoID As Integer, ByVal intTipLot As Integer, ByVal strFecha As Date, ByVal intPlaza As Integer, ByVal MonedaID As Integer)
        ' Forwards with Nothing as userState.
        Me.Con_RepLoteSucAsync(ticket, proyectoID, intTipLot, strFecha, intPlaza, MonedaID, Nothing)
    End Sub

    '''<remarks/>
    Public Overloads Sub Con_RepLoteSucAsync(ByVal ticket As IDTicket, ByVal proyectoID As Integer, ByVal intTipLot As Integer, ByVal strFecha As Date, ByVal intPlaza As Integer, ByVal MonedaID As Integer, ByVal userState As Object)
        ' Creates the Con_RepLoteSuc completion delegate on first use only.
        If (Me.Con_RepLoteSucOperationCompleted Is Nothing) Then
            Me.Con_RepLoteSucOperationCompleted = AddressOf Me.OnCon_RepLoteSucOperationCompleted
        End If
        ' Reports through Con_RepLoteSucCompleted.
        Me.InvokeAsync("Con_RepLoteSuc", New Object() {ticket, proyectoID, intTipLot, strFecha, intPlaza, MonedaID}, Me.Con_RepLoteSucOperationCompleted, userState)
    End Sub

    Private Sub OnCon_RepLoteSucOperationCompleted(ByVal arg As Object)
        ' Errors and cancellation reach handlers only through the values passed here.
        RaiseEvent Con_RepLoteSucCompleted(Me, New Con_RepLoteSucCompletedEventArgs(CType(arg, System.Web.Services.Protocols.InvokeCompletedEventArgs).Results, CType(arg, System.Web.Services.Protocols.InvokeCompletedEventArgs).Error, CType(arg, System.Web.Services.Protocols.InvokeCompletedEventArgs).Cancelled, CType(arg, System.Web.Services.Protocols.InvokeCompletedEventArgs).UserState))
    End Sub

    '''<remarks/>
    <System.Web.Services.WebMethodAttribute(MessageName:="Con_RepLoteSuc1"), _
     System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/Con_RepLoteSuc", RequestElementName:="Con_RepLoteSuc", RequestNamespace:="http://tempuri.org/", ResponseElementName:="Con_RepLoteSucResponse", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)> _
    Public Function Con_RepLoteSuc(ByVal ticket As IDTicket, ByVal proyectoID As Integer, ByVal intTipLot As Integer, ByVal strFecha As Date, ByVal intPlaza As Integer) As <System.Xml.Serialization.XmlElementAttribute("Con_RepLoteSucResult")> System.Data.DataSet
        ' The four-plus-intPlaza overload: MessageName "Con_RepLoteSuc1" locates it, and it sends
        ' the Con_RepLoteSuc element without MonedaID.
        Dim results() As Object = Me.Invoke("Con_RepLoteSuc1", New Object() {ticket, proyectoID, intTipLot, strFecha, intPlaza})
        Return CType(results(0), System.Data.DataSet)
    End Function

    '''<remarks/>
    Public Function BeginCon_RepLoteSuc1(ByVal ticket As IDTicket, ByVal proyectoID As Integer, ByVal intTipLot As Integer, ByVal strFecha As Date, ByVal intPlaza As Integer, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
        ' Sends the five values; pair only with EndCon_RepLoteSuc1.
        Return Me.BeginInvoke("Con_RepLoteSuc1", New Object() {ticket, proyectoID, intTipLot, strFecha, intPlaza}, callback, asyncState)
    End Function

    '''<remarks/>
    Public Function EndCon_RepLoteSuc1(ByVal asyncResult As System.IAsyncResult) As System.Data.DataSet
        ' Returns the DataSet read from Con_RepLoteSucResult.
        Dim results() As Object = Me.EndInvoke(asyncResult)
        Return CType(results(0), System.Data.DataSet)
    End Function

    '''<remarks/>
    Public Overloads Sub Con_RepLoteSuc1Async(ByVal ticket As IDTicket, ByVal proyectoID As Integer, ByVal intTipLot As Integer, ByVal strFecha As Date, ByVal intPlaza As Integer)
        ' Forwards with Nothing as state.
        Me.Con_RepLoteSuc1Async(ticket, proyectoID, intTipLot, strFecha, intPlaza, Nothing)
    End Sub

    '''<remarks/>
    Public Overloads Sub Con_RepLoteSuc1Async(ByVal ticket As IDTicket, ByVal proyectoID As Integer, ByVal intTipLot As Integer, ByVal strFecha As Date, ByVal intPlaza As Integer, ByVal userState As Object)
        ' Own delegate field, separate from the MonedaID overload's.
        If (Me.Con_RepLoteSuc1OperationCompleted Is Nothing) Then
            Me.Con_RepLoteSuc1OperationCompleted = AddressOf Me.OnCon_RepLoteSuc1OperationCompleted
        End If
        ' Message name "Con_RepLoteSuc1" keeps this request on the overload without MonedaID.
        Me.InvokeAsync("Con_RepLoteSuc1", New Object() {ticket, proyectoID, intTipLot, strFecha, intPlaza}, Me.Con_RepLoteSuc1OperationCompleted, userState)
    End Sub

    Private Sub OnCon_RepLoteSuc1OperationCompleted(ByVal arg As Object)
        ' Raises Con_RepLoteSuc1Completed with the unwrapped completion values.
        RaiseEvent Con_RepLoteSuc1Completed(Me, New Con_RepLoteSuc1CompletedEventArgs(CType(arg, System.Web.Services.Protocols.InvokeCompletedEventArgs).Results, CType(arg, System.Web.Services.Protocols.InvokeCompletedEventArgs).Error, CType(arg, System.Web.Services.Protocols.InvokeCompletedEventArgs).Cancelled, CType(arg, System.Web.Services.Protocols.InvokeCompletedEventArgs).UserState))
    End Sub

    '''<remarks/>
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/Con_RepLoteLotes", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)> _
    Public Function Con_RepLoteLotes(ByVal ticket As IDTicket, ByVal proyectoID As Integer, ByVal intTipLot As Integer, ByVal strFecha As Date, ByVal intSucursal As Integer, ByVal fechaIngreso As Boolean) As System.Data.DataSet
        ' Unlike zone, plaza and branch, here the unsuffixed name is the form without MonedaID:
        ' "Con_RepLoteLotes" sends the Con_RepLoteLotes element, and fechaIngreso goes as a
        ' boolean after intSucursal. Callers should not assume the 1 suffix means no MonedaID.
        Dim results() As Object = Me.Invoke("Con_RepLoteLotes", New Object() {ticket, proyectoID, intTipLot, strFecha, intSucursal, fechaIngreso})
        ' Read from the default result element, since no element name is set on the return value.
        Return CType(results(0), System.Data.DataSet)
    End Function

    '''<remarks/>
    Public Function BeginCon_RepLoteLotes(ByVal ticket As IDTicket, ByVal proyectoID As Integer, ByVal intTipLot As Integer, ByVal strFecha As Date, ByVal intSucursal As Integer, ByVal fechaIngreso As Boolean, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
        ' Six values in the same order as the blocking form.
        Return Me.BeginInvoke("Con_RepLoteLotes", New Object() {ticket, proyectoID, intTipLot, strFecha, intSucursal, fechaIngreso}, callback, asyncState)
    End Function

    '''<remarks/>
    Public Function EndCon_RepLoteLotes(ByVal asyncResult As System.IAsyncResult) As System.Data.DataSet
        ' Rethrows any failure of the matching BeginCon_RepLoteLotes call.
        Dim results() As Object = Me.EndInvoke(asyncResult)
        Return CType(results(0), System.Data.DataSet)
    End Function

    '''<remarks/>
    Public Overloads Sub Con_RepLoteLotesAsync(ByVal ticket As IDTicket, ByVal proyectoID As Integer, ByVal intTipLot As Integer, ByVal strFecha As Date, ByVal intSucursal As Integer, ByVal fechaIngreso As Boolean)
        ' Forwards with Nothing as userState.
        Me.Con_RepLoteLotesAsync(ticket, proyectoID, intTipLot, strFecha, intSucursal, fechaIngreso, Nothing)
    End Sub

    '''<remarks/>
    Public Overloads Sub Con_RepLoteLotesAsync(ByVal ticket As IDTicket, ByVal proyectoID As Integer, ByVal intTipLot As Integer, ByVal strFecha As Date, ByVal intSucursal As Integer, ByVal fechaIngreso As Boolean, ByVal userState As Object)
        ' Delegate created once and reused for later Con_RepLoteLotesAsync calls.
        If (Me.Con_RepLoteLotesOperationCompleted Is Nothing) Then
            Me.Con_RepLoteLotesOperationCompleted = AddressOf Me.OnCon_RepLoteLotesOperationCompleted
        End If
        ' Reports through Con_RepLoteLotesCompleted on the captured context.
        Me.InvokeAsync("Con_RepLoteLotes", New Object() {ticket, proyectoID, intTipLot, strFecha, intSucursal, fechaIngreso}, Me.Con_RepLoteLotesOperationCompleted, userState)
    End Sub

    Private Sub OnCon_RepLoteLotesOperationCompleted(ByVal arg As Object)
        ' Unwraps the completion object into Con_RepLoteLotesCompletedEventArgs.
        RaiseEvent Con_RepLoteLotesCompleted(Me, New Con_RepLoteLotesCompletedEventArgs(CType(arg, System.Web.Services.Protocols.InvokeCompletedEventArgs).Results, CType(arg, System.Web.Services.Protocols.InvokeCompletedEventArgs).Error, CType(arg, System.Web.Services.Protocols.InvokeCompletedEventArgs).Cancelled, CType(arg, System.Web.Services.Protocols.InvokeCompletedEventArgs).UserState))
    End Sub

    '''<remarks/>
    <System.Web.Services.WebMethodAttribute(MessageName:="Con_RepLoteLotes1"), _
     System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/Con_RepLoteLotes_MonID", RequestElementName:="Con_RepLoteLotes_MonID", RequestNamespace:="http://tempuri.org/", ResponseElementName:="Con_RepLoteLotes_MonIDResponse", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)> _
    Public Function Con_RepLoteLotes(ByVal ticket As IDTicket, ByVal proyectoID As Integer, ByVal intTipLot As Integer, ByVal strFecha As Date, ByVal intSucursal As Integer, ByVal fechaIngreso As Boolean, ByVal MonedaID As Integer) As <System.Xml.Serialization.XmlElementAttribute("Con_RepLoteLotes_MonIDResult")> System.Data.DataSet
        ' The MonedaID form of the lot report carries MessageName "Con_RepLoteLotes1" yet sends
        ' the Con_RepLoteLotes_MonID element; e.g. Con_RepLoteLotes(t, 3, 1, d, 12, True, 2)
        ' arrives here, while the same call without the final 2 goes to the overload above.
        Dim results() As Object = Me.Invoke("Con_RepLoteLotes1", New Object() {ticket, proyectoID, intTipLot, strFecha, intSucursal, fechaIngreso, MonedaID})
        Return CType(results(0), System.Data.DataSet)
    End Function

    '''<remarks/>
    Public Function BeginCon_RepLoteLotes1(ByVal ticket As IDTicket, ByVal proyectoID As Integer, ByVal intTipLot As Integer, ByVal strFecha As Date, ByVal intSucursal As Integer, ByVal fechaIngreso As Boolean, ByVal MonedaID As Integer, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
        ' Seven values, MonedaID last, matching the blocking form.
        Return Me.BeginInvoke("Con_RepLoteLotes1", New Object() {ticket, proyectoID, intTipLot, strFecha, intSucursal, fechaIngreso, MonedaID}, callback, asyncState)
    End Function

    '''<remarks/>
    Public Function EndCon_RepLoteLotes1(ByVal asyncResult As System.IAsyncResult) As System.Data.DataSet
        ' Returns the DataSet from Con_RepLoteLotes_MonIDResult for the matching
        ' BeginCon_RepLoteLotes1 call.
        Dim results() As Object = Me.EndInvoke(asyncResult)
        Return CType(results(0), System.Data.DataSet)
    End Function

    '''<remarks/>
    Public Overloads Sub Con_RepLoteLotes1Async(ByVal ticket As IDTicket, ByVal proyectoID As Integer, ByVal intTipLot As Integer, ByVal strFecha As Date, ByVal intSucursal As Integer, ByVal fechaIngreso As Boolean, ByVal MonedaID As Integer)
        ' Forwards with Nothing as userState, so as with the other no-state overloads only one
        ' such call may be pending at a time.
        Me.Con_RepLoteLotes1Async(ticket, proyectoID, intTipLot, strFecha, intSucursal, fechaIngreso, MonedaID, Nothing)
    End Sub

End Class
