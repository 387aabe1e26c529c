' Gives callers typed access to a remote SOAP service's operations, all carried out by the
' SoapHttpClientProtocol base class. Each operation comes in up to three forms: a blocking method
' that calls Invoke and unpacks the reply array, a Begin/End pair over BeginInvoke and EndInvoke,
' and event-based Async overloads that call InvokeAsync and report through a Completed event. Each
' Invoke, BeginInvoke and InvokeAsync call passes the operation name as a string plus an Object
' array whose order must mirror the blocking method's parameters, because the base class finds
' that method's SOAP attribute by name and pairs values with element names by position. The
' completion delegates are per-instance fields created lazily on first use.
Imports System.ComponentModel
Imports System.Web.Services
Imports System.Web.Services.Protocols
Imports System.Xml.Serialization


Partial Public Class WsCheques
    Inherits System.Web.Services.Protocols.SoapHttpClientProtocol
    
    '''<remarks/>
    Public Function EndDeleteDataImages(ByVal asyncResult As System.IAsyncResult) As Boolean
        ' EndInvoke blocks until the call tied to asyncResult has finished and rethrows any SOAP
        ' fault or transport error it hit; asyncResult must come from a BeginInvoke on this same
        ' proxy.
        Dim results() As Object = Me.EndInvoke(asyncResult)
        ' Element 0 of the reply array is the operation's return value; in VB, CType of a Nothing
        ' element to Boolean gives False instead of throwing.
        Return CType(results(0),Boolean)
    End Function
    
    '''<remarks/>
    Public Overloads Sub DeleteDataImagesAsync(ByVal ticket As IDTicket, ByVal proyectoID As Integer, ByVal DocumentoID As Integer)
        ' Passing Nothing as userState means handlers cannot tell overlapping calls of this
        ' operation apart by UserState.
        Me.DeleteDataImagesAsync(ticket, proyectoID, DocumentoID, Nothing)
    End Sub
    
    '''<remarks/>
    Public Overloads Sub DeleteDataImagesAsync(ByVal ticket As IDTicket, ByVal proyectoID As Integer, ByVal DocumentoID As Integer, ByVal userState As Object)
        ' The completion delegate is created once per proxy instance and then reused; without the
        ' Is Nothing test every call would allocate a new one.
        If (Me.DeleteDataImagesOperationCompleted Is Nothing) Then
            Me.DeleteDataImagesOperationCompleted = AddressOf Me.OnDeleteDataImagesOperationCompleted
        End If
        ' InvokeAsync returns at once; when the reply arrives the base class calls the delegate
        ' with an InvokeCompletedEventArgs, normally on the synchronization context that was
        ' current here, such as a UI thread.
        Me.InvokeAsync("DeleteDataImages", New Object() {ticket, proyectoID, DocumentoID}, Me.DeleteDataImagesOperationCompleted, userState)
    End Sub
    
    ''' <summary>
    ''' Bridges the base class callback to the DeleteDataImagesCompleted event; arg is the
    ''' InvokeCompletedEventArgs that InvokeAsync supplies.
    ''' </summary>
    Private Sub OnDeleteDataImagesOperationCompleted(ByVal arg As Object)
        ' DeleteDataImagesCompletedEvent is the backing field VB declares for the event; with no
        ' handler attached, the result and any Error are silently dropped.
        If (Not (Me.DeleteDataImagesCompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            ' Results, Error, Cancelled and UserState pass unchanged into the operation's own args
            ' class, which is what handlers receive.
            RaiseEvent DeleteDataImagesCompleted(Me, New DeleteDataImagesCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    '''<remarks/>
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/DeleteDataImagesRemesas", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
    Public Function DeleteDataImagesRemesas(ByVal ticket As IDTicket, ByVal proyectoID As Integer, ByVal DocumentoID As Integer) As Boolean
        ' Invoke serializes the array in order as the wrapped request body, following the
        ' SoapDocumentMethodAttribute above, and blocks until the reply is parsed; a SOAP fault
        ' surfaces here as a SoapException.
        Dim results() As Object = Me.Invoke("DeleteDataImagesRemesas", New Object() {ticket, proyectoID, DocumentoID})
        ' Only element 0 is read because this operation has no ByRef parameters that would add
        ' further reply elements.
        Return CType(results(0),Boolean)
    End Function
    
    '''<remarks/>
    Public Function BeginDeleteDataImagesRemesas(ByVal ticket As IDTicket, ByVal proyectoID As Integer, ByVal DocumentoID As Integer, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
        ' The string must stay equal to the blocking method's name, because BeginInvoke looks up
        ' that method's SOAP settings by it; keep the returned IAsyncResult for
        ' EndDeleteDataImagesRemesas.
        Return Me.BeginInvoke("DeleteDataImagesRemesas", New Object() {ticket, proyectoID, DocumentoID}, callback, asyncState)
    End Function
    
    '''<remarks/>
    Public Function EndDeleteDataImagesRemesas(ByVal asyncResult As System.IAsyncResult) As Boolean
        ' Call once per IAsyncResult; failures on the wire are thrown here, not from
        ' BeginDeleteDataImagesRemesas.
        Dim results() As Object = Me.EndInvoke(asyncResult)
        Return CType(results(0),Boolean)
    End Function
    
    '''<remarks/>
    Public Overloads Sub DeleteDataImagesRemesasAsync(ByVal ticket As IDTicket, ByVal proyectoID As Integer, ByVal DocumentoID As Integer)
        ' Use the four-argument overload instead to tag the request, so its completion can be
        ' matched or cancelled through CancelAsync with that state.
        Me.DeleteDataImagesRemesasAsync(ticket, proyectoID, DocumentoID, Nothing)
    End Sub
    
    '''<remarks/>
    Public Overloads Sub DeleteDataImagesRemesasAsync(ByVal ticket As IDTicket, ByVal proyectoID As Integer, ByVal DocumentoID As Integer, ByVal userState As Object)
        ' Same lazy rule as above: one OnDeleteDataImagesRemesasOperationCompleted delegate per
        ' proxy, kept across calls.
        If (Me.DeleteDataImagesRemesasOperationCompleted Is Nothing) Then
            Me.DeleteDataImagesRemesasOperationCompleted = AddressOf Me.OnDeleteDataImagesRemesasOperationCompleted
        End If
        ' userState travels untouched and comes back as UserState in the completed event, letting
        ' a caller running several deletions at once match each result to its request.
        Me.InvokeAsync("DeleteDataImagesRemesas", New Object() {ticket, proyectoID, DocumentoID}, Me.DeleteDataImagesRemesasOperationCompleted, userState)
    End Sub
    
    ''' <summary>
    ''' Runs once per finished DeleteDataImagesRemesasAsync call; handlers should check Error and
    ''' Cancelled before using the result, since both arrive unchanged from the base class.
    ''' </summary>
    Private Sub OnDeleteDataImagesRemesasOperationCompleted(ByVal arg As Object)
        If (Not (Me.DeleteDataImagesRemesasCompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            RaiseEvent DeleteDataImagesRemesasCompleted(Me, New DeleteDataImagesRemesasCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    '''<remarks/>
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/DeleteDataImagesXLote", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
    Public Function DeleteDataImagesXLote(ByVal ticket As IDTicket, ByVal proyectoID As Integer, ByVal LoteID As Integer) As Boolean
        ' In wrapped literal style each element is named after its parameter, so this call sends
        ' LoteID where the other deletions send DocumentoID; renaming a parameter changes the XML
        ' sent.
        Dim results() As Object = Me.Invoke("DeleteDataImagesXLote", New Object() {ticket, proyectoID, LoteID})
        Return CType(results(0),Boolean)
    End Function
    
    '''<remarks/>
    Public Function BeginDeleteDataImagesXLote(ByVal ticket As IDTicket, ByVal proyectoID As Integer, ByVal LoteID As Integer, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
        ' The array order mirrors DeleteDataImagesXLote's parameters exactly, since BeginInvoke
        ' pairs values with element names by position.
        Return Me.BeginInvoke("DeleteDataImagesXLote", New Object() {ticket, proyectoID, LoteID}, callback, asyncState)
    End Function
    
    '''<remarks/>
    Public Function EndDeleteDataImagesXLote(ByVal asyncResult As System.IAsyncResult) As Boolean
        Dim results() As Object = Me.EndInvoke(asyncResult)
        ' Unboxes element 0 as the Boolean result once EndInvoke has returned without throwing.
        Return CType(results(0),Boolean)
    End Function
    
    '''<remarks/>
    Public Overloads Sub DeleteDataImagesXLoteAsync(ByVal ticket As IDTicket, ByVal proyectoID As Integer, ByVal LoteID As Integer)
        ' This form returns nothing itself; the Boolean outcome reaches the caller only through
        ' DeleteDataImagesXLoteCompleted.
        Me.DeleteDataImagesXLoteAsync(ticket, proyectoID, LoteID, Nothing)
    End Sub
    
    '''<remarks/>
    Public Overloads Sub DeleteDataImagesXLoteAsync(ByVal ticket As IDTicket, ByVal proyectoID As Integer, ByVal LoteID As Integer, ByVal userState As Object)
        If (Me.DeleteDataImagesXLoteOperationCompleted Is Nothing) Then
            Me.DeleteDataImagesXLoteOperationCompleted = AddressOf Me.OnDeleteDataImagesXLoteOperationCompleted
        End If
        ' A second call before the first finishes runs alongside it, and both report through the
        ' same shared delegate and event.
        Me.InvokeAsync("DeleteDataImagesXLote", New Object() {ticket, proyectoID, LoteID}, Me.DeleteDataImagesXLoteOperationCompleted, userState)
    End Sub
    
    Private Sub OnDeleteDataImagesXLoteOperationCompleted(ByVal arg As Object)
        ' The cast and args object are only built when someone is listening, since they exist only
        ' to feed RaiseEvent.
        If (Not (Me.DeleteDataImagesXLoteCompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            RaiseEvent DeleteDataImagesXLoteCompleted(Me, New DeleteDataImagesXLoteCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    '''<remarks/>
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/GetInfoLoteRemesa", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
    Public Function GetInfoLoteRemesa(ByVal ticket As IDTicket, ByVal proyectoID As Integer, ByVal Lote As Integer) As System.Data.DataSet
        ' Lote goes out as the third element; the base class turns the reply into a DataSet before
        ' Invoke returns.
        Dim results() As Object = Me.Invoke("GetInfoLoteRemesa", New Object() {ticket, proyectoID, Lote})
        ' A Nothing reply element converts to Nothing, so callers should test the result before
        ' reading its Tables.
        Return CType(results(0),System.Data.DataSet)
    End Function
    
    '''<remarks/>
    Public Function BeginGetInfoLoteRemesa(ByVal ticket As IDTicket, ByVal proyectoID As Integer, ByVal Lote As Integer, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
        ' Starts the call without blocking; callback, if given, runs when the reply arrives, not
        ' necessarily on the caller's thread, and should call EndGetInfoLoteRemesa there.
        Return Me.BeginInvoke("GetInfoLoteRemesa", New Object() {ticket, proyectoID, Lote}, callback, asyncState)
    End Function
    
    '''<remarks/>
    Public Function EndGetInfoLoteRemesa(ByVal asyncResult As System.IAsyncResult) As System.Data.DataSet
        ' Returns the same DataSet the blocking call would, or rethrows that call's failure.
        Dim results() As Object = Me.EndInvoke(asyncResult)
        Return CType(results(0),System.Data.DataSet)
    End Function
    
    '''<remarks/>
    Public Overloads Sub GetInfoLoteRemesaAsync(ByVal ticket As IDTicket, ByVal proyectoID As Integer, ByVal Lote As Integer)
        ' Forwards with Nothing as userState.
        Me.GetInfoLoteRemesaAsync(ticket, proyectoID, Lote, Nothing)
    End Sub
    
    '''<remarks/>
    Public Overloads Sub GetInfoLoteRemesaAsync(ByVal ticket As IDTicket, ByVal proyectoID As Integer, ByVal Lote As Integer, ByVal userState As Object)
        If (Me.GetInfoLoteRemesaOperationCompleted Is Nothing) Then
            Me.GetInfoLoteRemesaOperationCompleted = AddressOf Me.OnGetInfoLoteRemesaOperationCompleted
        End If
        ' No DataSet comes back from this method; GetInfoLoteRemesaCompleted handlers get it
        ' through the event args.
        Me.InvokeAsync("GetInfoLoteRemesa", New Object() {ticket, proyectoID, Lote}, Me.GetInfoLoteRemesaOperationCompleted, userState)
    End Sub
    
    Private Sub OnGetInfoLoteRemesaOperationCompleted(ByVal arg As Object)
        ' No subscriber means no event and the reply is discarded.
        If (Not (Me.GetInfoLoteRemesaCompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            RaiseEvent GetInfoLoteRemesaCompleted(Me, New GetInfoLoteRemesaCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    '''<remarks/>
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/GetChequesXLote", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
    Public Function GetChequesXLote(ByVal ticket As IDTicket, ByVal proyectoID As Integer, ByVal id As Integer) As System.Data.DataSet
        ' The third parameter goes out under the element name id; the returned DataSet is whatever
        ' the service sends for that value.
        Dim results() As Object = Me.Invoke("GetChequesXLote", New Object() {ticket, proyectoID, id})
        Return CType(results(0),System.Data.DataSet)
    End Function
    
    '''<remarks/>
    Public Function BeginGetChequesXLote(ByVal ticket As IDTicket, ByVal proyectoID As Integer, ByVal id As Integer, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
        ' Same three-element array as the blocking call, in the same order.
        Return Me.BeginInvoke("GetChequesXLote", New Object() {ticket, proyectoID, id}, callback, asyncState)
    End Function
    
    '''<remarks/>
    Public Function EndGetChequesXLote(ByVal asyncResult As System.IAsyncResult) As System.Data.DataSet
        Dim results() As Object = Me.EndInvoke(asyncResult)
        ' Rethrows the call's error first; only a successful call reaches the cast of element 0.
        Return CType(results(0),System.Data.DataSet)
    End Function
    
    '''<remarks/>
    Public Overloads Sub GetChequesXLoteAsync(ByVal ticket As IDTicket, ByVal proyectoID As Integer, ByVal id As Integer)
        ' Forwards with Nothing as userState.
        Me.GetChequesXLoteAsync(ticket, proyectoID, id, Nothing)
    End Sub
    
    '''<remarks/>
    Public Overloads Sub GetChequesXLoteAsync(ByVal ticket As IDTicket, ByVal proyectoID As Integer, ByVal id As Integer, ByVal userState As Object)
        If (Me.GetChequesXLoteOperationCompleted Is Nothing) Then
            Me.GetChequesXLoteOperationCompleted = AddressOf Me.OnGetChequesXLoteOperationCompleted
        End If
        ' The delegate created above is shared by every GetChequesXLoteAsync call on this proxy.
        Me.InvokeAsync("GetChequesXLote", New Object() {ticket, proyectoID, id}, Me.GetChequesXLoteOperationCompleted, userState)
    End Sub
    
    Private Sub OnGetChequesXLoteOperationCompleted(ByVal arg As Object)
        ' Drops the completion when no handler is attached to GetChequesXLoteCompleted.
        If (Not (Me.GetChequesXLoteCompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            RaiseEvent GetChequesXLoteCompleted(Me, New GetChequesXLoteCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    '''<remarks/>
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/ModificaConfParametros", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
    Public Function ModificaConfParametros(ByVal strAtributoXML As String, ByVal proyectoID As Integer) As Boolean
        ' Unlike the other operations here it sends no IDTicket, only the strAtributoXML text and
        ' the project id, so the request body carries two elements.
        Dim results() As Object = Me.Invoke("ModificaConfParametros", New Object() {strAtributoXML, proyectoID})
        ' strAtributoXML is sent as string content, so any markup in it is escaped as text rather
        ' than embedded as XML elements.
        Return CType(results(0),Boolean)
    End Function
    
    '''<remarks/>
    Public Function BeginModificaConfParametros(ByVal strAtributoXML As String, ByVal proyectoID As Integer, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
        ' Two-element array, matching ModificaConfParametros's two parameters.
        Return Me.BeginInvoke("ModificaConfParametros", New Object() {strAtributoXML, proyectoID}, callback, asyncState)
    End Function
    
    '''<remarks/>
    Public Function EndModificaConfParametros(ByVal asyncResult As System.IAsyncResult) As Boolean
        Dim results() As Object = Me.EndInvoke(asyncResult)
        Return CType(results(0),Boolean)
    End Function
    
    '''<remarks/>
    Public Overloads Sub ModificaConfParametrosAsync(ByVal strAtributoXML As String, ByVal proyectoID As Integer)
        ' Forwards with Nothing as userState.
        Me.ModificaConfParametrosAsync(strAtributoXML, proyectoID, Nothing)
    End Sub
    
    '''<remarks/>
    Public Overloads Sub ModificaConfParametrosAsync(ByVal strAtributoXML As String, ByVal proyectoID As Integer, ByVal userState As Object)
        If (Me.ModificaConfParametrosOperationCompleted Is Nothing) Then
            Me.ModificaConfParametrosOperationCompleted = AddressOf Me.OnModificaConfParametrosOperationCompleted
        End If
        ' Reports through ModificaConfParametrosCompleted; nothing is returned here.
        Me.InvokeAsync("ModificaConfParametros", New Object() {strAtributoXML, proyectoID}, Me.ModificaConfParametrosOperationCompleted, userState)
    End Sub
    
    Private Sub OnModificaConfParametrosOperationCompleted(ByVal arg As Object)
        ' Same no-subscriber guard as the other completion bridges.
        If (Not (Me.ModificaConfParametrosCompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            RaiseEvent ModificaConfParametrosCompleted(Me, New ModificaConfParametrosCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    '''<remarks/>
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/getTipoDocDesc", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
    Public Function getTipoDocDesc(ByVal ticket As IDTicket, ByVal proyectoID As Integer, ByVal tipodoc As Integer) As System.Data.DataSet
        ' The name string keeps the lowercase leading g, which also appears in the SOAP action in
        ' the attribute above; both must stay in step with the service.
        Dim results() As Object = Me.Invoke("getTipoDocDesc", New Object() {ticket, proyectoID, tipodoc})
        Return CType(results(0),System.Data.DataSet)
    End Function
    
    '''<remarks/>
    Public Function BegingetTipoDocDesc(ByVal ticket As IDTicket, ByVal proyectoID As Integer, ByVal tipodoc As Integer, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
        ' Begin and End keep the operation's lowercase spelling; pair this with EndgetTipoDocDesc.
        Return Me.BeginInvoke("getTipoDocDesc", New Object() {ticket, proyectoID, tipodoc}, callback, asyncState)
    End Function
    
    '''<remarks/>
    Public Function EndgetTipoDocDesc(ByVal asyncResult As System.IAsyncResult) As System.Data.DataSet
        ' Rethrows any failure of the call before element 0 is cast to DataSet.
        Dim results() As Object = Me.EndInvoke(asyncResult)
        Return CType(results(0),System.Data.DataSet)
    End Function
    
    '''<remarks/>
    Public Overloads Sub getTipoDocDescAsync(ByVal ticket As IDTicket, ByVal proyectoID As Integer, ByVal tipodoc As Integer)
        ' Forwards with Nothing as userState.
        Me.getTipoDocDescAsync(ticket, proyectoID, tipodoc, Nothing)
    End Sub
    
    '''<remarks/>
    Public Overloads Sub getTipoDocDescAsync(ByVal ticket As IDTicket, ByVal proyectoID As Integer, ByVal tipodoc As Integer, ByVal userState As Object)
        If (Me.getTipoDocDescOperationCompleted Is Nothing) Then
            Me.getTipoDocDescOperationCompleted = AddressOf Me.OngetTipoDocDescOperationCompleted
        End If
        ' tipodoc is sent third, after the ticket and project id.
        Me.InvokeAsync("getTipoDocDesc", New Object() {ticket, proyectoID, tipodoc}, Me.getTipoDocDescOperationCompleted, userState)
    End Sub
    
    Private Sub OngetTipoDocDescOperationCompleted(ByVal arg As Object)
        ' Raises getTipoDocDescCompleted only if a handler is attached.
        If (Not (Me.getTipoDocDescCompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            RaiseEvent getTipoDocDescCompleted(Me, New getTipoDocDescCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    '''<remarks/>
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/InsertaTEI", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
    Public Function InsertaTEI(ByVal ticket As IDTicket, ByVal proyectoID As Integer, ByVal ArregloTEI() As Object, ByVal Fecha As Date, ByRef Repetidos As Integer) As Boolean
        ' Repetidos is ByRef: its incoming value is sent as the fifth element and the service's
        ' value returns as element 1; for example, passing 0 with a reply of {True, 3} returns
        ' True and leaves Repetidos at 3.
        Dim results() As Object = Me.Invoke("InsertaTEI", New Object() {ticket, proyectoID, ArregloTEI, Fecha, Repetidos})
        ' Reply elements are the return value first, then ByRef parameters in declaration order,
        ' which is why the count sits at index 1.
        Repetidos = CType(results(1),Integer)
        ' Read after Repetidos is set, so the caller's variable is updated even when the result is
        ' False.
        Return CType(results(0),Boolean)
    End Function
    
    '''<remarks/>
    Public Function BeginInsertaTEI(ByVal ticket As IDTicket, ByVal proyectoID As Integer, ByVal ArregloTEI() As Object, ByVal Fecha As Date, ByVal Repetidos As Integer, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
        ' Here Repetidos is ByVal and only sent; the value the service returns is recovered
        ' through EndInsertaTEI's ByRef parameter.
        Return Me.BeginInvoke("InsertaTEI", New Object() {ticket, proyectoID, ArregloTEI, Fecha, Repetidos}, callback, asyncState)
    End Function
    
    '''<remarks/>
    Public Function EndInsertaTEI(ByVal asyncResult As System.IAsyncResult, ByRef Repetidos As Integer) As Boolean
        Dim results() As Object = Me.EndInvoke(asyncResult)
        ' Same unpacking as the blocking call: element 1 to Repetidos, element 0 as the result.
        Repetidos = CType(results(1),Integer)
        Return CType(results(0),Boolean)
    End Function
    
    '''<remarks/>
    Public Overloads Sub InsertaTEIAsync(ByVal ticket As IDTicket, ByVal proyectoID As Integer, ByVal ArregloTEI() As Object, ByVal Fecha As Date, ByVal Repetidos As Integer)
        ' Repetidos is only sent in this form; the count the service returns reaches the caller
        ' only through InsertaTEICompleted.
        Me.InsertaTEIAsync(ticket, proyectoID, ArregloTEI, Fecha, Repetidos, Nothing)
    End Sub
    
    '''<remarks/>
    Public Overloads Sub InsertaTEIAsync(ByVal ticket As IDTicket, ByVal proyectoID As Integer, ByVal ArregloTEI() As Object, ByVal Fecha As Date, ByVal Repetidos As Integer, ByVal userState As Object)
        If (Me.InsertaTEIOperationCompleted Is Nothing) Then
            Me.InsertaTEIOperationCompleted = AddressOf Me.OnInsertaTEIOperationCompleted
        End If
        ' ArregloTEI is one array element, so the whole Object array becomes a single request
        ' element; Fecha travels as an XML date-time.
        Me.InvokeAsync("InsertaTEI", New Object() {ticket, proyectoID, ArregloTEI, Fecha, Repetidos}, Me.InsertaTEIOperationCompleted, userState)
    End Sub
    
    Private Sub OnInsertaTEIOperationCompleted(ByVal arg As Object)
        ' Skips raising InsertaTEICompleted when nobody subscribed, so the returned count is lost.
        If (Not (Me.InsertaTEICompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            RaiseEvent InsertaTEICompleted(Me, New InsertaTEICompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    '''<remarks/>
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/Get_Sucursales", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
    Public Function Get_Sucursales(ByVal ticket As IDTicket, ByVal proyectoID As Integer, ByVal intStatusID As Integer) As System.Data.DataSet
        ' intStatusID is sent as the third element; the DataSet reply comes from element 0.
        Dim results() As Object = Me.Invoke("Get_Sucursales", New Object() {ticket, proyectoID, intStatusID})
        Return CType(results(0),System.Data.DataSet)
    End Function
    
    '''<remarks/>
    Public Function BeginGet_Sucursales(ByVal ticket As IDTicket, ByVal proyectoID As Integer, ByVal intStatusID As Integer, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
        ' Same argument order as Get_Sucursales, plus the callback and state for the APM pattern.
        Return Me.BeginInvoke("Get_Sucursales", New Object() {ticket, proyectoID, intStatusID}, callback, asyncState)
    End Function
    
    '''<remarks/>
    Public Function EndGet_Sucursales(ByVal asyncResult As System.IAsyncResult) As System.Data.DataSet
        Dim results() As Object = Me.EndInvoke(asyncResult)
        ' Rethrows the call's failure before element 0 is cast.
        Return CType(results(0),System.Data.DataSet)
    End Function
    
    '''<remarks/>
    Public Overloads Sub Get_SucursalesAsync(ByVal ticket As IDTicket, ByVal proyectoID As Integer, ByVal intStatusID As Integer)
        ' Forwards with Nothing as userState.
        Me.Get_SucursalesAsync(ticket, proyectoID, intStatusID, Nothing)
    End Sub
    
    '''<remarks/>
    Public Overloads Sub Get_SucursalesAsync(ByVal ticket As IDTicket, ByVal proyectoID As Integer, ByVal intStatusID As Integer, ByVal userState As Object)
        If (Me.Get_SucursalesOperationCompleted Is Nothing) Then
            Me.Get_SucursalesOperationCompleted = AddressOf Me.OnGet_SucursalesOperationCompleted
        End If
        ' Results arrive through Get_SucursalesCompleted, not a return value.
        Me.InvokeAsync("Get_Sucursales", New Object() {ticket, proyectoID, intStatusID}, Me.Get_SucursalesOperationCompleted, userState)
    End Sub
    
    Private Sub OnGet_SucursalesOperationCompleted(ByVal arg As Object)
        ' Raises Get_SucursalesCompleted only when a handler is attached.
        If (Not (Me.Get_SucursalesCompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            RaiseEvent Get_SucursalesCompleted(Me, New Get_SucursalesCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    '''<remarks/>
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/RepTEIvsDIG", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
    Public Function RepTEIvsDIG(ByVal ticket As IDTicket, ByVal proyectoID As Integer, ByVal strFecIni As Date, ByVal strFecFin As Date, ByVal intTipLot As Integer, ByVal intTipMon As Integer, ByVal intTipImp As Integer) As System.Data.DataSet
        ' Seven values travel in a fixed order: ticket, project, the two Date bounds, then
        ' intTipLot, intTipMon and intTipImp; reordering the array alone would attach values to
        ' the wrong elements.
        Dim results() As Object = Me.Invoke("RepTEIvsDIG", New Object() {ticket, proyectoID, strFecIni, strFecFin, intTipLot, intTipMon, intTipImp})
        Return CType(results(0),System.Data.DataSet)
    End Function
    
    '''<remarks/>
    Public Function BeginRepTEIvsDIG(ByVal ticket As IDTicket, ByVal proyectoID As Integer, ByVal strFecIni As Date, ByVal strFecFin As Date, ByVal intTipLot As Integer, ByVal intTipMon As Integer, ByVal intTipImp As Integer, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
        ' The array here must stay identical in order to the blocking call's.
        Return Me.BeginInvoke("RepTEIvsDIG", New Object() {ticket, proyectoID, strFecIni, strFecFin, intTipLot, intTipMon, intTipImp}, callback, asyncState)
    End Function
    
    '''<remarks/>
    Public Function EndRepTEIvsDIG(ByVal asyncResult As System.IAsyncResult) As System.Data.DataSet
        ' Rethrows the call's failure, else returns element 0 as a DataSet.
        Dim results() As Object = Me.EndInvoke(asyncResult)
        Return CType(results(0),System.Data.DataSet)
    End Function
    
    '''<remarks/>
    Public Overloads Sub RepTEIvsDIGAsync(ByVal ticket As IDTicket, ByVal proyectoID As Integer, ByVal strFecIni As Date, ByVal strFecFin As Date, ByVal intTipLot As Integer, ByVal intTipMon As Integer, ByVal intTipImp As Integer)
        ' Forwards with Nothing as userState.
        Me.RepTEIvsDIGAsync(ticket, proyectoID, strFecIni, strFecFin, intTipLot, intTipMon, intTipImp, Nothing)
    End Sub
    
    '''<remarks/>
    Public Overloads Sub RepTEIvsDIGAsync(ByVal ticket As IDTicket, ByVal proyectoID As Integer, ByVal strFecIni As Date, ByVal strFecFin As Date, ByVal intTipLot As Integer, ByVal intTipMon As Integer, ByVal intTipImp As Integer, ByVal userState As Object)
        If (Me.RepTEIvsDIGOperationCompleted Is Nothing) Then
            Me.RepTEIvsDIGOperationCompleted = AddressOf Me.OnRepTEIvsDIGOperationCompleted
        End If
        ' Reports the DataSet through RepTEIvsDIGCompleted.
        Me.InvokeAsync("RepTEIvsDIG", New Object() {ticket, proyectoID, strFecIni, strFecFin, intTipLot, intTipMon, intTipImp}, Me.RepTEIvsDIGOperationCompleted, userState)
    End Sub
    
    Private Sub OnRepTEIvsDIGOperationCompleted(ByVal arg As Object)
        ' No handler, no event; the report result is dropped.
        If (Not (Me.RepTEIvsDIGCompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            RaiseEvent RepTEIvsDIGCompleted(Me, New RepTEIvsDIGCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    '''<remarks/>
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/RepTEIvsDIG_Con", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
    Public Function RepTEIvsDIG_Con(ByVal ticket As IDTicket, ByVal proyectoID As Integer, ByVal strFecIni As Date, ByVal strFecFin As Date, ByVal intTipLot As Integer, ByVal intTipMon As Integer, ByVal intTipImp As Integer) As System.Data.DataSet
        ' Takes the same seven arguments as RepTEIvsDIG and differs only in operation name and
        ' SOAP action, so which report runs depends only on which method is called.
        Dim results() As Object = Me.Invoke("RepTEIvsDIG_Con", New Object() {ticket, proyectoID, strFecIni, strFecFin, intTipLot, intTipMon, intTipImp})
        Return CType(results(0),System.Data.DataSet)
    End Function
    
    '''<remarks/>
    Public Function BeginRepTEIvsDIG_Con(ByVal ticket As IDTicket, ByVal proyectoID As Integer, ByVal strFecIni As Date, ByVal strFecFin As Date, ByVal intTipLot As Integer, ByVal intTipMon As Integer, ByVal intTipImp As Integer, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
        ' The name string here is RepTEIvsDIG_Con, not RepTEIvsDIG; confusing the two silently
        ' runs the other report.
        Return Me.BeginInvoke("RepTEIvsDIG_Con", New Object() {ticket, proyectoID, strFecIni, strFecFin, intTipLot, intTipMon, intTipImp}, callback, asyncState)
    End Function
    
    '''<remarks/>
    Public Function EndRepTEIvsDIG_Con(ByVal asyncResult As System.IAsyncResult) As System.Data.DataSet
        ' Rethrows the call's failure before element 0 is cast.
        Dim results() As Object = Me.EndInvoke(asyncResult)
        Return CType(results(0),System.Data.DataSet)
    End Function
    
    '''<remarks/>
    Public Overloads Sub RepTEIvsDIG_ConAsync(ByVal ticket As IDTicket, ByVal proyectoID As Integer, ByVal strFecIni As Date, ByVal strFecFin As Date, ByVal intTipLot As Integer, ByVal intTipMon As Integer, ByVal intTipImp As Integer)
        ' Forwards with Nothing as userState.
        Me.RepTEIvsDIG_ConAsync(ticket, proyectoID, strFecIni, strFecFin, intTipLot, intTipMon, intTipImp, Nothing)
    End Sub
    
    '''<remarks/>
    Public Overloads Sub RepTEIvsDIG_ConAsync(ByVal ticket As IDTicket, ByVal proyectoID As Integer, ByVal strFecIni As Date, ByVal strFecFin As Date, ByVal intTipLot As Integer, ByVal intTipMon As Integer, ByVal intTipImp As Integer, ByVal userState As Object)
        If (Me.RepTEIvsDIG_ConOperationCompleted Is Nothing) Then
            Me.RepTEIvsDIG_ConOperationCompleted = AddressOf Me.OnRepTEIvsDIG_ConOperationCompleted
        End If
        ' Reports through RepTEIvsDIG_ConCompleted, separately from RepTEIvsDIGCompleted.
        Me.InvokeAsync("RepTEIvsDIG_Con", New Object() {ticket, proyectoID, strFecIni, strFecFin, intTipLot, intTipMon, intTipImp}, Me.RepTEIvsDIG_ConOperationCompleted, userState)
    End Sub
    
    Private Sub OnRepTEIvsDIG_ConOperationCompleted(ByVal arg As Object)
        ' Same no-subscriber guard as the other completion bridges.
        If (Not (Me.RepTEIvsDIG_ConCompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            RaiseEvent RepTEIvsDIG_ConCompleted(Me, New RepTEIvsDIG_ConCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    '''<remarks/>
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/InsertaArchivosSF", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
    Public Function InsertaArchivosSF(ByVal ticket As IDTicket, ByVal proyectoID As Integer, ByVal SFID As String, ByVal SFError As Integer, ByVal SFErrorDesc As String, ByVal tareaId As Integer, ByVal LoteId As Integer) As Boolean
        ' Seven elements in order: ticket, project, the string SFID, the integer SFError with its
        ' text SFErrorDesc, then tareaId and LoteId.
        Dim results() As Object = Me.Invoke("InsertaArchivosSF", New Object() {ticket, proyectoID, SFID, SFError, SFErrorDesc, tareaId, LoteId})
        Return CType(results(0),Boolean)
    End Function
    
    '''<remarks/>
    Public Function BeginInsertaArchivosSF(ByVal ticket As IDTicket, ByVal proyectoID As Integer, ByVal SFID As String, ByVal SFError As Integer, ByVal SFErrorDesc As String, ByVal tareaId As Integer, ByVal LoteId As Integer, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
        ' The array must keep the blocking call's order, since elements are matched by position.
        Return Me.BeginInvoke("InsertaArchivosSF", New Object() {ticket, proyectoID, SFID, SFError, SFErrorDesc, tareaId, LoteId}, callback, asyncState)
    End Function
    
    '''<remarks/>
    Public Function EndInsertaArchivosSF(ByVal asyncResult As System.IAsyncResult) As Boolean
        ' Rethrows the call's failure, else returns element 0 as the Boolean result.
        Dim results() As Object = Me.EndInvoke(asyncResult)
        Return CType(results(0),Boolean)
    End Function
    
    '''<remarks/>
    Public Overloads Sub InsertaArchivosSFAsync(ByVal ticket As IDTicket, ByVal proyectoID As Integer, ByVal SFID As String, ByVal SFError As Integer, ByVal SFErrorDesc As String, ByVal tareaId As Integer, ByVal LoteId As Integer)
        ' Forwards with Nothing as userState, so the completed event carries no caller state for
        ' this request.
        Me.InsertaArchivosSFAsync(ticket, proyectoID, SFID, SFError, SFErrorDesc, tareaId, LoteId, Nothing)
    End Sub
    
End Class
