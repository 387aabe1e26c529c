' Sends each remote operation of a cheque web service as a SOAP request and reads back the reply,
' with the message building and parsing done by the SoapHttpClientProtocol base class. Every
' operation is offered in three shapes: a blocking call through Invoke, a Begin/End pair over
' BeginInvoke and EndInvoke, and event-based Async overloads over InvokeAsync that report through
' a Completed event. Each shape packs its arguments into an object array in signature order and
' takes the return value from element 0 of the result array. Each operation has its own lazily
' created completion delegate field and Completed event, and an End call must be given the
' IAsyncResult returned by the matching Begin call.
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
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/EsUsuarioCentralizadora", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
    Public Function EsUsuarioCentralizadora(ByVal ticket As IDTicket, ByVal proyectoID As Integer, ByVal strUserID As String) As System.Data.DataSet
        ' Invoke finds this method by the name string and reads its SOAP attribute. It serializes
        ' the array elements by position as wrapped child elements named after the parameters,
        ' posts the request to the instance's Url and blocks until the reply is parsed. An error
        ' reply from the server is thrown here as a SoapException, so the name string, parameter
        ' order and parameter names must stay in step with the service contract.
        Dim results() As Object = Me.Invoke("EsUsuarioCentralizadora", New Object() {ticket, proyectoID, strUserID})
        ' Element 0 of the result array holds the deserialized return value; if that element is
        ' Nothing, CType to DataSet gives Nothing rather than raising an error.
        Return CType(results(0),System.Data.DataSet)
    End Function
    
    '''<remarks/>
    Public Function BeginEsUsuarioCentralizadora(ByVal ticket As IDTicket, ByVal proyectoID As Integer, ByVal strUserID As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
        ' Starts the same request without blocking and returns at once. callback, if not Nothing,
        ' runs when the reply arrives, and asyncState is never sent to the server but comes back
        ' as AsyncState on the returned IAsyncResult.
        Return Me.BeginInvoke("EsUsuarioCentralizadora", New Object() {ticket, proyectoID, strUserID}, callback, asyncState)
    End Function
    
    '''<remarks/>
    Public Function EndEsUsuarioCentralizadora(ByVal asyncResult As System.IAsyncResult) As System.Data.DataSet
        ' EndInvoke waits for the call begun by BeginEsUsuarioCentralizadora if it has not
        ' finished yet, and rethrows any failure from that call, such as a SoapException or a
        ' network error.
        Dim results() As Object = Me.EndInvoke(asyncResult)
        ' Reads the result exactly as the blocking call does, so both paths yield the same DataSet
        ' for the same reply.
        Return CType(results(0),System.Data.DataSet)
    End Function
    
    '''<remarks/>
    Public Overloads Sub EsUsuarioCentralizadoraAsync(ByVal ticket As IDTicket, ByVal proyectoID As Integer, ByVal strUserID As String)
        ' Nothing as userState gives the call no identifying token of its own. The base class keys
        ' pending Async calls by userState, so only one Nothing-state call can be pending per
        ' instance; a concurrent call needs the other overload with a distinct userState.
        Me.EsUsuarioCentralizadoraAsync(ticket, proyectoID, strUserID, Nothing)
    End Sub
    
    '''<remarks/>
    Public Overloads Sub EsUsuarioCentralizadoraAsync(ByVal ticket As IDTicket, ByVal proyectoID As Integer, ByVal strUserID As String, ByVal userState As Object)
        ' The completion delegate is created on the first Async call and cached in this field, so
        ' later calls on this instance reuse one delegate instead of allocating a new one each
        ' time.
        If (Me.EsUsuarioCentralizadoraOperationCompleted Is Nothing) Then
            Me.EsUsuarioCentralizadoraOperationCompleted = AddressOf Me.OnEsUsuarioCentralizadoraOperationCompleted
        End If
        ' InvokeAsync captures the caller's synchronization context and queues the request. When
        ' the request ends it posts the stored delegate back to that context with an
        ' InvokeCompletedEventArgs, so a call started on a UI thread reports back on that thread.
        Me.InvokeAsync("EsUsuarioCentralizadora", New Object() {ticket, proyectoID, strUserID}, Me.EsUsuarioCentralizadoraOperationCompleted, userState)
    End Sub
    
    ''' <summary>
    ''' Turns the untyped SendOrPostCallback completion into the typed
    ''' EsUsuarioCentralizadoraCompleted event.
    ''' </summary>
    Private Sub OnEsUsuarioCentralizadoraOperationCompleted(ByVal arg As Object)
        ' Reads the event's backing delegate so the event args are built only when a handler is
        ' attached. With no handler, the outcome of the call, including any error, goes nowhere.
        If (Not (Me.EsUsuarioCentralizadoraCompletedEvent) Is Nothing) Then
            ' The argument posted by InvokeAsync is an InvokeCompletedEventArgs, and its Results
            ' array has the same layout as the array returned by Invoke.
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            ' Error, Cancelled and UserState pass through unchanged, so a handler can tell from
            ' its userState which pending call finished and can check Error before reading any
            ' result.
            RaiseEvent EsUsuarioCentralizadoraCompleted(Me, New EsUsuarioCentralizadoraCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    '''<remarks/>
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/ContestaImagenCheque", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
    Public Function ContestaImagenCheque(ByVal ticket As IDTicket, ByVal proyectoID As Integer, ByVal nombreArchivo As String, ByVal CS As String, ByVal NumCuenta As String, ByVal NumCheque As String, ByVal TipoImagen As Boolean) As ArchivoCIICheques
        ' Seven values go in signature order, including the Boolean TipoImagen, the only argument
        ' that is not also sent by ContestaImagenChequeToPDF. Swapping two of the strings would
        ' silently send each value under the other's element name.
        Dim results() As Object = Me.Invoke("ContestaImagenCheque", New Object() {ticket, proyectoID, nombreArchivo, CS, NumCuenta, NumCheque, TipoImagen})
        ' XmlSerializer maps the reply body onto an ArchivoCIICheques object by matching element
        ' names to that class's serializable members.
        Return CType(results(0),ArchivoCIICheques)
    End Function
    
    '''<remarks/>
    Public Function BeginContestaImagenCheque(ByVal ticket As IDTicket, ByVal proyectoID As Integer, ByVal nombreArchivo As String, ByVal CS As String, ByVal NumCuenta As String, ByVal NumCheque As String, ByVal TipoImagen As Boolean, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
        ' The seven values match the blocking call in the same order, so both shapes send
        ' identical requests for the same arguments.
        Return Me.BeginInvoke("ContestaImagenCheque", New Object() {ticket, proyectoID, nombreArchivo, CS, NumCuenta, NumCheque, TipoImagen}, callback, asyncState)
    End Function
    
    '''<remarks/>
    Public Function EndContestaImagenCheque(ByVal asyncResult As System.IAsyncResult) As ArchivoCIICheques
        ' Must receive the handle returned by BeginContestaImagenCheque, because the result is
        ' cast to that operation's return type.
        Dim results() As Object = Me.EndInvoke(asyncResult)
        ' Element 0 is the deserialized return value; any output parameters would follow it, and
        ' this operation has none.
        Return CType(results(0),ArchivoCIICheques)
    End Function
    
    '''<remarks/>
    Public Overloads Sub ContestaImagenChequeAsync(ByVal ticket As IDTicket, ByVal proyectoID As Integer, ByVal nombreArchivo As String, ByVal CS As String, ByVal NumCuenta As String, ByVal NumCheque As String, ByVal TipoImagen As Boolean)
        ' Forwards with Nothing, so it shares the single Nothing-state slot with every other
        ' Nothing-state Async call on this instance.
        Me.ContestaImagenChequeAsync(ticket, proyectoID, nombreArchivo, CS, NumCuenta, NumCheque, TipoImagen, Nothing)
    End Sub
    
    '''<remarks/>
    Public Overloads Sub ContestaImagenChequeAsync(ByVal ticket As IDTicket, ByVal proyectoID As Integer, ByVal nombreArchivo As String, ByVal CS As String, ByVal NumCuenta As String, ByVal NumCheque As String, ByVal TipoImagen As Boolean, ByVal userState As Object)
        ' This field belongs to ContestaImagenCheque alone, so its completions go to its own
        ' handler and never to another operation's event.
        If (Me.ContestaImagenChequeOperationCompleted Is Nothing) Then
            Me.ContestaImagenChequeOperationCompleted = AddressOf Me.OnContestaImagenChequeOperationCompleted
        End If
        ' Failures of the remote call itself do not come back from this method; they arrive later
        ' in the Error property of the Completed event's arguments.
        Me.InvokeAsync("ContestaImagenCheque", New Object() {ticket, proyectoID, nombreArchivo, CS, NumCuenta, NumCheque, TipoImagen}, Me.ContestaImagenChequeOperationCompleted, userState)
    End Sub
    
    ''' <summary>
    ''' Runs on the context captured by InvokeAsync, once for each ContestaImagenCheque call that
    ''' finishes, fails or is cancelled.
    ''' </summary>
    Private Sub OnContestaImagenChequeOperationCompleted(ByVal arg As Object)
        If (Not (Me.ContestaImagenChequeCompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            ' invokeArgs.Results is handed over as is, and its element 0 is the ArchivoCIICheques
            ' reply.
            RaiseEvent ContestaImagenChequeCompleted(Me, New ContestaImagenChequeCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    '''<remarks/>
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/ContestaImagenChequeToPDF", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
    Public Function ContestaImagenChequeToPDF(ByVal ticket As IDTicket, ByVal proyectoID As Integer, ByVal nombreArchivo As String, ByVal CS As String, ByVal NumCuenta As String, ByVal NumCheque As String) As ArchivoCIICheques
        ' Takes the same arguments as ContestaImagenCheque minus TipoImagen. The parameter names
        ' become XML element names, so CS, NumCuenta and NumCheque must keep their exact spelling
        ' and casing.
        Dim results() As Object = Me.Invoke("ContestaImagenChequeToPDF", New Object() {ticket, proyectoID, nombreArchivo, CS, NumCuenta, NumCheque})
        ' The return type is the same ArchivoCIICheques as ContestaImagenCheque, so one piece of
        ' code can handle either reply.
        Return CType(results(0),ArchivoCIICheques)
    End Function
    
    '''<remarks/>
    Public Function BeginContestaImagenChequeToPDF(ByVal ticket As IDTicket, ByVal proyectoID As Integer, ByVal nombreArchivo As String, ByVal CS As String, ByVal NumCuenta As String, ByVal NumCheque As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
        ' The returned IAsyncResult can be polled through IsCompleted or waited on through
        ' AsyncWaitHandle before EndContestaImagenChequeToPDF is called.
        Return Me.BeginInvoke("ContestaImagenChequeToPDF", New Object() {ticket, proyectoID, nombreArchivo, CS, NumCuenta, NumCheque}, callback, asyncState)
    End Function
    
    '''<remarks/>
    Public Function EndContestaImagenChequeToPDF(ByVal asyncResult As System.IAsyncResult) As ArchivoCIICheques
        ' Calling End before the request finishes blocks the calling thread until it does.
        Dim results() As Object = Me.EndInvoke(asyncResult)
        Return CType(results(0),ArchivoCIICheques)
    End Function
    
    '''<remarks/>
    Public Overloads Sub ContestaImagenChequeToPDFAsync(ByVal ticket As IDTicket, ByVal proyectoID As Integer, ByVal nombreArchivo As String, ByVal CS As String, ByVal NumCuenta As String, ByVal NumCheque As String)
        ' Convenience overload for callers that never need to tell concurrent ToPDF calls apart.
        Me.ContestaImagenChequeToPDFAsync(ticket, proyectoID, nombreArchivo, CS, NumCuenta, NumCheque, Nothing)
    End Sub
    
    '''<remarks/>
    Public Overloads Sub ContestaImagenChequeToPDFAsync(ByVal ticket As IDTicket, ByVal proyectoID As Integer, ByVal nombreArchivo As String, ByVal CS As String, ByVal NumCuenta As String, ByVal NumCheque As String, ByVal userState As Object)
        If (Me.ContestaImagenChequeToPDFOperationCompleted Is Nothing) Then
            Me.ContestaImagenChequeToPDFOperationCompleted = AddressOf Me.OnContestaImagenChequeToPDFOperationCompleted
        End If
        ' A pending call is cancelled through the base class's CancelAsync with this same
        ' userState, and a cancelled call still reaches the Completed event, with Cancelled set.
        Me.InvokeAsync("ContestaImagenChequeToPDF", New Object() {ticket, proyectoID, nombreArchivo, CS, NumCuenta, NumCheque}, Me.ContestaImagenChequeToPDFOperationCompleted, userState)
    End Sub
    
    ''' <summary>
    ''' Completion bridge for ContestaImagenChequeToPDF, built the same way as for the other
    ''' operations.
    ''' </summary>
    Private Sub OnContestaImagenChequeToPDFOperationCompleted(ByVal arg As Object)
        If (Not (Me.ContestaImagenChequeToPDFCompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            ' Cancelled is true here when the call was stopped through CancelAsync rather than
            ' finished by the server.
            RaiseEvent ContestaImagenChequeToPDFCompleted(Me, New ContestaImagenChequeToPDFCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    '''<remarks/>
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/ContestaImagenChequeCifrado", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
    Public Function ContestaImagenChequeCifrado(ByVal ticket As IDTicket, ByVal proyectoID As Integer, ByVal plazaSucursal As String, ByVal pathImg As String) As ChequeCII
        ' Unlike the image calls above, this request carries the plazaSucursal and pathImg
        ' strings, and the reply is read as a ChequeCII object rather than ArchivoCIICheques.
        Dim results() As Object = Me.Invoke("ContestaImagenChequeCifrado", New Object() {ticket, proyectoID, plazaSucursal, pathImg})
        ' An error reply never reaches this line because Invoke throws first, so reaching here
        ' means the reply body was parsed.
        Return CType(results(0),ChequeCII)
    End Function
    
    '''<remarks/>
    Public Function BeginContestaImagenChequeCifrado(ByVal ticket As IDTicket, ByVal proyectoID As Integer, ByVal plazaSucursal As String, ByVal pathImg As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
        ' The APM callback is not marshalled to the caller's synchronization context, unlike the
        ' Completed event of the Async overloads.
        Return Me.BeginInvoke("ContestaImagenChequeCifrado", New Object() {ticket, proyectoID, plazaSucursal, pathImg}, callback, asyncState)
    End Function
    
    '''<remarks/>
    Public Function EndContestaImagenChequeCifrado(ByVal asyncResult As System.IAsyncResult) As ChequeCII
        Dim results() As Object = Me.EndInvoke(asyncResult)
        Return CType(results(0),ChequeCII)
    End Function
    
    '''<remarks/>
    Public Overloads Sub ContestaImagenChequeCifradoAsync(ByVal ticket As IDTicket, ByVal proyectoID As Integer, ByVal plazaSucursal As String, ByVal pathImg As String)
        Me.ContestaImagenChequeCifradoAsync(ticket, proyectoID, plazaSucursal, pathImg, Nothing)
    End Sub
    
    '''<remarks/>
    Public Overloads Sub ContestaImagenChequeCifradoAsync(ByVal ticket As IDTicket, ByVal proyectoID As Integer, ByVal plazaSucursal As String, ByVal pathImg As String, ByVal userState As Object)
        If (Me.ContestaImagenChequeCifradoOperationCompleted Is Nothing) Then
            Me.ContestaImagenChequeCifradoOperationCompleted = AddressOf Me.OnContestaImagenChequeCifradoOperationCompleted
        End If
        ' Sends the same four values in the same order as the blocking and Begin shapes.
        Me.InvokeAsync("ContestaImagenChequeCifrado", New Object() {ticket, proyectoID, plazaSucursal, pathImg}, Me.ContestaImagenChequeCifradoOperationCompleted, userState)
    End Sub
    
    Private Sub OnContestaImagenChequeCifradoOperationCompleted(ByVal arg As Object)
        ' The handler check happens at completion time, so handlers attached after the call has
        ' finished never see its result.
        If (Not (Me.ContestaImagenChequeCifradoCompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            RaiseEvent ContestaImagenChequeCifradoCompleted(Me, New ContestaImagenChequeCifradoCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    '''<remarks/>
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/Get_CatMotivosDev", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
    Public Function [Get_CatMotivosDev](ByVal ticket As IDTicket, ByVal proyectoID As Integer, <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)> ByVal intMotivoID As System.Nullable(Of Integer)) As System.Data.DataSet
        ' The string carries no brackets because they only escape the method name. intMotivoID is
        ' Nullable(Of Integer) with IsNullable set, so Nothing goes out as an element marked
        ' xsi:nil rather than being left out, and a value goes out as a plain integer.
        Dim results() As Object = Me.Invoke("Get_CatMotivosDev", New Object() {ticket, proyectoID, intMotivoID})
        Return CType(results(0),System.Data.DataSet)
    End Function
    
    '''<remarks/>
    Public Function BeginGet_CatMotivosDev(ByVal ticket As IDTicket, ByVal proyectoID As Integer, ByVal intMotivoID As System.Nullable(Of Integer), ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
        ' The Begin variant has no XmlElement attribute on intMotivoID, yet the request is still
        ' shaped by the blocking Get_CatMotivosDev method's metadata, which BeginInvoke finds
        ' through the name string.
        Return Me.BeginInvoke("Get_CatMotivosDev", New Object() {ticket, proyectoID, intMotivoID}, callback, asyncState)
    End Function
    
    '''<remarks/>
    Public Function EndGet_CatMotivosDev(ByVal asyncResult As System.IAsyncResult) As System.Data.DataSet
        Dim results() As Object = Me.EndInvoke(asyncResult)
        Return CType(results(0),System.Data.DataSet)
    End Function
    
    '''<remarks/>
    Public Overloads Sub Get_CatMotivosDevAsync(ByVal ticket As IDTicket, ByVal proyectoID As Integer, ByVal intMotivoID As System.Nullable(Of Integer))
        Me.Get_CatMotivosDevAsync(ticket, proyectoID, intMotivoID, Nothing)
    End Sub
    
    '''<remarks/>
    Public Overloads Sub Get_CatMotivosDevAsync(ByVal ticket As IDTicket, ByVal proyectoID As Integer, ByVal intMotivoID As System.Nullable(Of Integer), ByVal userState As Object)
        If (Me.Get_CatMotivosDevOperationCompleted Is Nothing) Then
            Me.Get_CatMotivosDevOperationCompleted = AddressOf Me.OnGet_CatMotivosDevOperationCompleted
        End If
        ' The same nil handling applies to intMotivoID here, because InvokeAsync also serializes
        ' the request from the blocking method's metadata.
        Me.InvokeAsync("Get_CatMotivosDev", New Object() {ticket, proyectoID, intMotivoID}, Me.Get_CatMotivosDevOperationCompleted, userState)
    End Sub
    
    Private Sub OnGet_CatMotivosDevOperationCompleted(ByVal arg As Object)
        If (Not (Me.Get_CatMotivosDevCompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            RaiseEvent Get_CatMotivosDevCompleted(Me, New Get_CatMotivosDevCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    '''<remarks/>
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/SaveReceipt", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
    Public Function SaveReceipt(ByVal ticket As IDTicket, ByVal proyectoID As Integer, ByVal Receipt As [CExpReceipt]) As Long
        ' CExpReceipt is serialized into the request by XmlSerializer; the brackets around its
        ' name are plain identifier escaping and do not change the type.
        Dim results() As Object = Me.Invoke("SaveReceipt", New Object() {ticket, proyectoID, Receipt})
        ' The reply is a boxed Long. If results(0) were Nothing, CType would give 0 instead of
        ' throwing, so a zero return cannot by itself be told apart from an absent value.
        Return CType(results(0),Long)
    End Function
    
    '''<remarks/>
    Public Function BeginSaveReceipt(ByVal ticket As IDTicket, ByVal proyectoID As Integer, ByVal Receipt As [CExpReceipt], ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
        Return Me.BeginInvoke("SaveReceipt", New Object() {ticket, proyectoID, Receipt}, callback, asyncState)
    End Function
    
    '''<remarks/>
    Public Function EndSaveReceipt(ByVal asyncResult As System.IAsyncResult) As Long
        Dim results() As Object = Me.EndInvoke(asyncResult)
        ' Uses the same Long conversion as SaveReceipt, so both paths treat the return
        ' identically.
        Return CType(results(0),Long)
    End Function
    
    '''<remarks/>
    Public Overloads Sub SaveReceiptAsync(ByVal ticket As IDTicket, ByVal proyectoID As Integer, ByVal Receipt As [CExpReceipt])
        Me.SaveReceiptAsync(ticket, proyectoID, Receipt, Nothing)
    End Sub
    
    '''<remarks/>
    Public Overloads Sub SaveReceiptAsync(ByVal ticket As IDTicket, ByVal proyectoID As Integer, ByVal Receipt As [CExpReceipt], ByVal userState As Object)
        If (Me.SaveReceiptOperationCompleted Is Nothing) Then
            Me.SaveReceiptOperationCompleted = AddressOf Me.OnSaveReceiptOperationCompleted
        End If
        ' The table of pending calls is shared by all operations on the instance, so userState
        ' must differ from every pending call of any operation, not only from other SaveReceipt
        ' calls.
        Me.InvokeAsync("SaveReceipt", New Object() {ticket, proyectoID, Receipt}, Me.SaveReceiptOperationCompleted, userState)
    End Sub
    
    Private Sub OnSaveReceiptOperationCompleted(ByVal arg As Object)
        If (Not (Me.SaveReceiptCompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            ' At this point the Long is still boxed inside Results; nothing is converted here.
            RaiseEvent SaveReceiptCompleted(Me, New SaveReceiptCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    '''<remarks/>
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/SaveReceiptDetReg", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
    Public Function SaveReceiptDetReg(ByVal ticket As IDTicket, ByVal proyectoID As Integer, ByVal Receipt As [CExpReceipt]) As Long
        ' Takes the same three arguments as SaveReceipt, so the same CExpReceipt can be sent to
        ' either operation; only the action and the wrapper element name differ in the request.
        Dim results() As Object = Me.Invoke("SaveReceiptDetReg", New Object() {ticket, proyectoID, Receipt})
        Return CType(results(0),Long)
    End Function
    
    '''<remarks/>
    Public Function BeginSaveReceiptDetReg(ByVal ticket As IDTicket, ByVal proyectoID As Integer, ByVal Receipt As [CExpReceipt], ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
        Return Me.BeginInvoke("SaveReceiptDetReg", New Object() {ticket, proyectoID, Receipt}, callback, asyncState)
    End Function
    
    '''<remarks/>
    Public Function EndSaveReceiptDetReg(ByVal asyncResult As System.IAsyncResult) As Long
        ' Blocks until the SaveReceiptDetReg reply arrives, then returns its Long just as the
        ' blocking call does.
        Dim results() As Object = Me.EndInvoke(asyncResult)
        Return CType(results(0),Long)
    End Function
    
    '''<remarks/>
    Public Overloads Sub SaveReceiptDetRegAsync(ByVal ticket As IDTicket, ByVal proyectoID As Integer, ByVal Receipt As [CExpReceipt])
        Me.SaveReceiptDetRegAsync(ticket, proyectoID, Receipt, Nothing)
    End Sub
    
    '''<remarks/>
    Public Overloads Sub SaveReceiptDetRegAsync(ByVal ticket As IDTicket, ByVal proyectoID As Integer, ByVal Receipt As [CExpReceipt], ByVal userState As Object)
        ' Having its own delegate field keeps SaveReceiptDetReg completions out of the SaveReceipt
        ' handler, even though both operations take the same arguments.
        If (Me.SaveReceiptDetRegOperationCompleted Is Nothing) Then
            Me.SaveReceiptDetRegOperationCompleted = AddressOf Me.OnSaveReceiptDetRegOperationCompleted
        End If
        Me.InvokeAsync("SaveReceiptDetReg", New Object() {ticket, proyectoID, Receipt}, Me.SaveReceiptDetRegOperationCompleted, userState)
    End Sub
    
    Private Sub OnSaveReceiptDetRegOperationCompleted(ByVal arg As Object)
        If (Not (Me.SaveReceiptDetRegCompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            RaiseEvent SaveReceiptDetRegCompleted(Me, New SaveReceiptDetRegCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    '''<remarks/>
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/SaveItem", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
    Public Function SaveItem(ByVal ticket As IDTicket, ByVal proyectoID As Integer, ByVal Item As [CExpItem]) As Long
        ' Sends one CExpItem. SaveItem, SaveItemEncDep and SaveItemDetReg take identical arguments
        ' and differ only in the operation invoked.
        Dim results() As Object = Me.Invoke("SaveItem", New Object() {ticket, proyectoID, Item})
        Return CType(results(0),Long)
    End Function
    
    '''<remarks/>
    Public Function BeginSaveItem(ByVal ticket As IDTicket, ByVal proyectoID As Integer, ByVal Item As [CExpItem], ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
        Return Me.BeginInvoke("SaveItem", New Object() {ticket, proyectoID, Item}, callback, asyncState)
    End Function
    
    '''<remarks/>
    Public Function EndSaveItem(ByVal asyncResult As System.IAsyncResult) As Long
        Dim results() As Object = Me.EndInvoke(asyncResult)
        Return CType(results(0),Long)
    End Function
    
    '''<remarks/>
    Public Overloads Sub SaveItemAsync(ByVal ticket As IDTicket, ByVal proyectoID As Integer, ByVal Item As [CExpItem])
        ' Only the userState overload can start a second SaveItem while one is still pending on
        ' this instance.
        Me.SaveItemAsync(ticket, proyectoID, Item, Nothing)
    End Sub
    
    '''<remarks/>
    Public Overloads Sub SaveItemAsync(ByVal ticket As IDTicket, ByVal proyectoID As Integer, ByVal Item As [CExpItem], ByVal userState As Object)
        If (Me.SaveItemOperationCompleted Is Nothing) Then
            Me.SaveItemOperationCompleted = AddressOf Me.OnSaveItemOperationCompleted
        End If
        Me.InvokeAsync("SaveItem", New Object() {ticket, proyectoID, Item}, Me.SaveItemOperationCompleted, userState)
    End Sub
    
    Private Sub OnSaveItemOperationCompleted(ByVal arg As Object)
        If (Not (Me.SaveItemCompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            ' Handlers attached to SaveItemCompleted see only SaveItem results, never those of the
            ' two other item operations that share its argument list.
            RaiseEvent SaveItemCompleted(Me, New SaveItemCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    '''<remarks/>
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/SaveItemEncDep", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
    Public Function SaveItemEncDep(ByVal ticket As IDTicket, ByVal proyectoID As Integer, ByVal Item As [CExpItem]) As Long
        ' Same payload as SaveItem under the SaveItemEncDep action. Invoke finds the action
        ' through this name string, so renaming the method without the string breaks the lookup.
        Dim results() As Object = Me.Invoke("SaveItemEncDep", New Object() {ticket, proyectoID, Item})
        Return CType(results(0),Long)
    End Function
    
    '''<remarks/>
    Public Function BeginSaveItemEncDep(ByVal ticket As IDTicket, ByVal proyectoID As Integer, ByVal Item As [CExpItem], ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
        Return Me.BeginInvoke("SaveItemEncDep", New Object() {ticket, proyectoID, Item}, callback, asyncState)
    End Function
    
    '''<remarks/>
    Public Function EndSaveItemEncDep(ByVal asyncResult As System.IAsyncResult) As Long
        Dim results() As Object = Me.EndInvoke(asyncResult)
        Return CType(results(0),Long)
    End Function
    
    '''<remarks/>
    Public Overloads Sub SaveItemEncDepAsync(ByVal ticket As IDTicket, ByVal proyectoID As Integer, ByVal Item As [CExpItem])
        Me.SaveItemEncDepAsync(ticket, proyectoID, Item, Nothing)
    End Sub
    
    '''<remarks/>
    Public Overloads Sub SaveItemEncDepAsync(ByVal ticket As IDTicket, ByVal proyectoID As Integer, ByVal Item As [CExpItem], ByVal userState As Object)
        If (Me.SaveItemEncDepOperationCompleted Is Nothing) Then
            Me.SaveItemEncDepOperationCompleted = AddressOf Me.OnSaveItemEncDepOperationCompleted
        End If
        ' Uses the SaveItemEncDep name and delegate together; mixing one operation's name with
        ' another's delegate would raise the wrong Completed event.
        Me.InvokeAsync("SaveItemEncDep", New Object() {ticket, proyectoID, Item}, Me.SaveItemEncDepOperationCompleted, userState)
    End Sub
    
    Private Sub OnSaveItemEncDepOperationCompleted(ByVal arg As Object)
        If (Not (Me.SaveItemEncDepCompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            RaiseEvent SaveItemEncDepCompleted(Me, New SaveItemEncDepCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    '''<remarks/>
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/SaveItemDetReg", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
    Public Function SaveItemDetReg(ByVal ticket As IDTicket, ByVal proyectoID As Integer, ByVal Item As [CExpItem]) As Long
        ' Third operation with the CExpItem payload; its reply is converted to Long in the same
        ' way as SaveItem's.
        Dim results() As Object = Me.Invoke("SaveItemDetReg", New Object() {ticket, proyectoID, Item})
        Return CType(results(0),Long)
    End Function
    
    '''<remarks/>
    Public Function BeginSaveItemDetReg(ByVal ticket As IDTicket, ByVal proyectoID As Integer, ByVal Item As [CExpItem], ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
        Return Me.BeginInvoke("SaveItemDetReg", New Object() {ticket, proyectoID, Item}, callback, asyncState)
    End Function
    
    '''<remarks/>
    Public Function EndSaveItemDetReg(ByVal asyncResult As System.IAsyncResult) As Long
        Dim results() As Object = Me.EndInvoke(asyncResult)
        Return CType(results(0),Long)
    End Function
    
    '''<remarks/>
    Public Overloads Sub SaveItemDetRegAsync(ByVal ticket As IDTicket, ByVal proyectoID As Integer, ByVal Item As [CExpItem])
        Me.SaveItemDetRegAsync(ticket, proyectoID, Item, Nothing)
    End Sub
    
    '''<remarks/>
    Public Overloads Sub SaveItemDetRegAsync(ByVal ticket As IDTicket, ByVal proyectoID As Integer, ByVal Item As [CExpItem], ByVal userState As Object)
        If (Me.SaveItemDetRegOperationCompleted Is Nothing) Then
            Me.SaveItemDetRegOperationCompleted = AddressOf Me.OnSaveItemDetRegOperationCompleted
        End If
        ' The userState given here comes back unchanged in the SaveItemDetRegCompleted arguments.
        Me.InvokeAsync("SaveItemDetReg", New Object() {ticket, proyectoID, Item}, Me.SaveItemDetRegOperationCompleted, userState)
    End Sub
    
    Private Sub OnSaveItemDetRegOperationCompleted(ByVal arg As Object)
        If (Not (Me.SaveItemDetRegCompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            RaiseEvent SaveItemDetRegCompleted(Me, New SaveItemDetRegCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    '''<remarks/>
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/GetReceiptFecha", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
    Public Function GetReceiptFecha(ByVal ticket As IDTicket, ByVal proyectoID As Integer, ByVal strFecCreArc As Date) As System.Data.DataSet
        ' strFecCreArc is a Date, not a string, and goes out as an XML dateTime. XmlSerializer
        ' writes a Local value with its offset, a Utc value with Z and an Unspecified value with
        ' no zone, so the Kind of the caller's Date changes the request text.
        Dim results() As Object = Me.Invoke("GetReceiptFecha", New Object() {ticket, proyectoID, strFecCreArc})
        Return CType(results(0),System.Data.DataSet)
    End Function
    
    '''<remarks/>
    Public Function BeginGetReceiptFecha(ByVal ticket As IDTicket, ByVal proyectoID As Integer, ByVal strFecCreArc As Date, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
        ' The Date is serialized under the same rules as in the blocking call, so its Kind matters
        ' here too.
        Return Me.BeginInvoke("GetReceiptFecha", New Object() {ticket, proyectoID, strFecCreArc}, callback, asyncState)
    End Function
    
    '''<remarks/>
    Public Function EndGetReceiptFecha(ByVal asyncResult As System.IAsyncResult) As System.Data.DataSet
        Dim results() As Object = Me.EndInvoke(asyncResult)
        Return CType(results(0),System.Data.DataSet)
    End Function
    
    '''<remarks/>
    Public Overloads Sub GetReceiptFechaAsync(ByVal ticket As IDTicket, ByVal proyectoID As Integer, ByVal strFecCreArc As Date)
        Me.GetReceiptFechaAsync(ticket, proyectoID, strFecCreArc, Nothing)
    End Sub
    
    '''<remarks/>
    Public Overloads Sub GetReceiptFechaAsync(ByVal ticket As IDTicket, ByVal proyectoID As Integer, ByVal strFecCreArc As Date, ByVal userState As Object)
        If (Me.GetReceiptFechaOperationCompleted Is Nothing) Then
            Me.GetReceiptFechaOperationCompleted = AddressOf Me.OnGetReceiptFechaOperationCompleted
        End If
        Me.InvokeAsync("GetReceiptFecha", New Object() {ticket, proyectoID, strFecCreArc}, Me.GetReceiptFechaOperationCompleted, userState)
    End Sub
    
    Private Sub OnGetReceiptFechaOperationCompleted(ByVal arg As Object)
        If (Not (Me.GetReceiptFechaCompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            ' Raised on the captured context with the DataSet still inside Results.
            RaiseEvent GetReceiptFechaCompleted(Me, New GetReceiptFechaCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    '''<remarks/>
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/GetArcTransmitido", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
    Public Function GetArcTransmitido(ByVal ticket As IDTicket, ByVal proyectoID As Integer, ByVal lngRecID As Long) As System.Data.DataSet
        ' lngRecID is a Long, the same type that SaveReceipt returns, so a value from that call
        ' can be passed here without conversion; it goes out as an xs:long element.
        Dim results() As Object = Me.Invoke("GetArcTransmitido", New Object() {ticket, proyectoID, lngRecID})
        Return CType(results(0),System.Data.DataSet)
    End Function
    
    '''<remarks/>
    Public Function BeginGetArcTransmitido(ByVal ticket As IDTicket, ByVal proyectoID As Integer, ByVal lngRecID As Long, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
        ' Gives back the handle that EndGetArcTransmitido needs; asyncState stays on the client
        ' side.
        Return Me.BeginInvoke("GetArcTransmitido", New Object() {ticket, proyectoID, lngRecID}, callback, asyncState)
    End Function
    
    '''<remarks/>
    Public Function EndGetArcTransmitido(ByVal asyncResult As System.IAsyncResult) As System.Data.DataSet
        Dim results() As Object = Me.EndInvoke(asyncResult)
        ' Returns the reply DataSet, or Nothing if element 0 is empty.
        Return CType(results(0),System.Data.DataSet)
    End Function
    
    '''<remarks/>
    Public Overloads Sub GetArcTransmitidoAsync(ByVal ticket As IDTicket, ByVal proyectoID As Integer, ByVal lngRecID As Long)
        ' Forwards to the four-argument overload with a Nothing userState.
        Me.GetArcTransmitidoAsync(ticket, proyectoID, lngRecID, Nothing)
    End Sub
    
End Class
