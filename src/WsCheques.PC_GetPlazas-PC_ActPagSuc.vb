' Wraps remote SOAP operations as client methods on the WsCheques proxy, most of them in three
' shapes: a blocking call, a Begin/End pair, and an event-based Async call that finishes through a
' private completion handler. The call shapes pack their arguments into an Object array in the
' order the service expects. They hand that array to the SoapHttpClientProtocol plumbing under an
' operation-name string, which must match the name of the method carrying the SoapDocumentMethod
' attribute. Replies come back as an Object array whose first element is a DataSet, and operations
' with a ByRef Resp also copy the second element back into it. The Async shapes keep one
' completion-delegate field per operation, created on first use and reused by every later call.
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
    ''' Completion handler for the event-based PC_GetPaginas call; InvokeAsync calls it once the
    ''' request has finished, whether it succeeded, failed or was cancelled.
    ''' </summary>
    Private Sub OnPC_GetPaginasOperationCompleted(ByVal arg As Object)
        ' PC_GetPaginasCompletedEvent is the backing delegate that VB keeps for the
        ' PC_GetPaginasCompleted event; while nobody has subscribed it is Nothing, and the
        ' finished call then raises no notification of any kind.
        If (Not (Me.PC_GetPaginasCompletedEvent) Is Nothing) Then
            ' The parameter is typed Object only to fit the SendOrPostCallback signature;
            ' InvokeAsync supplies an InvokeCompletedEventArgs holding the raw result array, any
            ' exception, the cancel flag and the caller's userState.
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            ' All four pieces are forwarded unchanged, so a subscriber has to check Error and
            ' Cancelled before it reads the result out of the event args.
            RaiseEvent PC_GetPaginasCompleted(Me, New PC_GetPaginasCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    '''<remarks/>
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/PC_GetPlazas", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
    Public Function PC_GetPlazas(ByVal ticket As IDTicket, ByVal proyectoID As Integer) As System.Data.DataSet
        ' Invoke looks up this method's SOAP metadata by the name string, so the string must stay
        ' equal to the method name if either is renamed; the call blocks until the reply arrives
        ' and throws if the request fails or the service answers with a SOAP fault.
        Dim results() As Object = Me.Invoke("PC_GetPlazas", New Object() {ticket, proyectoID})
        ' With no ByRef parameters, the reply array is read only at index 0, which holds the
        ' deserialized DataSet.
        Return CType(results(0),System.Data.DataSet)
    End Function
    
    '''<remarks/>
    Public Function BeginPC_GetPlazas(ByVal ticket As IDTicket, ByVal proyectoID As Integer, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
        ' Sends the same request without blocking and returns at once; callback runs when the
        ' reply arrives, and asyncState rides along on the returned IAsyncResult for the caller's
        ' own use.
        Return Me.BeginInvoke("PC_GetPlazas", New Object() {ticket, proyectoID}, callback, asyncState)
    End Function
    
    '''<remarks/>
    Public Function EndPC_GetPlazas(ByVal asyncResult As System.IAsyncResult) As System.Data.DataSet
        ' EndInvoke waits if the request is still running and rethrows any failure here. Each
        ' BeginPC_GetPlazas should therefore be matched by one call to this method, passing the
        ' IAsyncResult that it returned.
        Dim results() As Object = Me.EndInvoke(asyncResult)
        Return CType(results(0),System.Data.DataSet)
    End Function
    
    '''<remarks/>
    Public Overloads Sub PC_GetPlazasAsync(ByVal ticket As IDTicket, ByVal proyectoID As Integer)
        ' Passes Nothing as userState, so the UserState seen in PC_GetPlazasCompleted is Nothing
        ' and cannot tell overlapping calls apart.
        Me.PC_GetPlazasAsync(ticket, proyectoID, Nothing)
    End Sub
    
    '''<remarks/>
    Public Overloads Sub PC_GetPlazasAsync(ByVal ticket As IDTicket, ByVal proyectoID As Integer, ByVal userState As Object)
        ' The completion delegate is built on the first Async call and cached in this field; later
        ' calls reuse the same instance instead of allocating a new one each time.
        If (Me.PC_GetPlazasOperationCompleted Is Nothing) Then
            Me.PC_GetPlazasOperationCompleted = AddressOf Me.OnPC_GetPlazasOperationCompleted
        End If
        ' InvokeAsync returns immediately and later runs the cached delegate through the calling
        ' context's synchronization context, so in a UI application the completed event is raised
        ' on the thread that started the call.
        Me.InvokeAsync("PC_GetPlazas", New Object() {ticket, proyectoID}, Me.PC_GetPlazasOperationCompleted, userState)
    End Sub
    
    ''' <summary>
    ''' Turns the finished PC_GetPlazas request into the typed PC_GetPlazasCompleted event; the
    ''' event args receive the whole Results array, with the DataSet at index 0.
    ''' </summary>
    Private Sub OnPC_GetPlazasOperationCompleted(ByVal arg As Object)
        If (Not (Me.PC_GetPlazasCompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            RaiseEvent PC_GetPlazasCompleted(Me, New PC_GetPlazasCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    '''<remarks/>
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/PC_GetPlaXid", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
    Public Function PC_GetPlaXid(ByVal ticket As IDTicket, ByVal proyectoID As Integer, ByVal PlazaID As String) As System.Data.DataSet
        ' PlazaID goes out as the third array element and is a String here. Its counterpart
        ' SucursalID in PC_GetSucXid is an Integer, so the two lookups are not interchangeable.
        Dim results() As Object = Me.Invoke("PC_GetPlaXid", New Object() {ticket, proyectoID, PlazaID})
        Return CType(results(0),System.Data.DataSet)
    End Function
    
    '''<remarks/>
    Public Function BeginPC_GetPlaXid(ByVal ticket As IDTicket, ByVal proyectoID As Integer, ByVal PlazaID As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
        ' The array must list the same three values in the same order as the blocking
        ' PC_GetPlaXid, because both routes serialize against that method's signature.
        Return Me.BeginInvoke("PC_GetPlaXid", New Object() {ticket, proyectoID, PlazaID}, callback, asyncState)
    End Function
    
    '''<remarks/>
    Public Function EndPC_GetPlaXid(ByVal asyncResult As System.IAsyncResult) As System.Data.DataSet
        Dim results() As Object = Me.EndInvoke(asyncResult)
        Return CType(results(0),System.Data.DataSet)
    End Function
    
    '''<remarks/>
    Public Overloads Sub PC_GetPlaXidAsync(ByVal ticket As IDTicket, ByVal proyectoID As Integer, ByVal PlazaID As String)
        ' Forwards to the four-argument overload with Nothing as userState.
        Me.PC_GetPlaXidAsync(ticket, proyectoID, PlazaID, Nothing)
    End Sub
    
    '''<remarks/>
    Public Overloads Sub PC_GetPlaXidAsync(ByVal ticket As IDTicket, ByVal proyectoID As Integer, ByVal PlazaID As String, ByVal userState As Object)
        ' The first call to PC_GetPlaXidAsync stores the handler; a call made while
        ' PC_GetPlaXidOperationCompleted is already set skips the assignment.
        If (Me.PC_GetPlaXidOperationCompleted Is Nothing) Then
            Me.PC_GetPlaXidOperationCompleted = AddressOf Me.OnPC_GetPlaXidOperationCompleted
        End If
        Me.InvokeAsync("PC_GetPlaXid", New Object() {ticket, proyectoID, PlazaID}, Me.PC_GetPlaXidOperationCompleted, userState)
    End Sub
    
    ''' <summary>
    ''' Does nothing when PC_GetPlaXidCompleted has no subscribers; otherwise it wraps the
    ''' InvokeCompletedEventArgs in PC_GetPlaXidCompletedEventArgs.
    ''' </summary>
    Private Sub OnPC_GetPlaXidOperationCompleted(ByVal arg As Object)
        If (Not (Me.PC_GetPlaXidCompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            RaiseEvent PC_GetPlaXidCompleted(Me, New PC_GetPlaXidCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    '''<remarks/>
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/PC_GetPlaZon", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
    Public Function PC_GetPlaZon(ByVal ticket As IDTicket, ByVal proyectoID As Integer) As System.Data.DataSet
        ' Takes the same two arguments as PC_GetPlazas and PC_GetSucursales. Only the name string
        ' selects which remote operation runs, so a mistyped or copied string still compiles and
        ' calls the wrong service method.
        Dim results() As Object = Me.Invoke("PC_GetPlaZon", New Object() {ticket, proyectoID})
        Return CType(results(0),System.Data.DataSet)
    End Function
    
    '''<remarks/>
    Public Function BeginPC_GetPlaZon(ByVal ticket As IDTicket, ByVal proyectoID As Integer, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
        Return Me.BeginInvoke("PC_GetPlaZon", New Object() {ticket, proyectoID}, callback, asyncState)
    End Function
    
    '''<remarks/>
    Public Function EndPC_GetPlaZon(ByVal asyncResult As System.IAsyncResult) As System.Data.DataSet
        ' Any exception raised while the request ran surfaces from EndInvoke here, not from
        ' BeginPC_GetPlaZon.
        Dim results() As Object = Me.EndInvoke(asyncResult)
        Return CType(results(0),System.Data.DataSet)
    End Function
    
    '''<remarks/>
    Public Overloads Sub PC_GetPlaZonAsync(ByVal ticket As IDTicket, ByVal proyectoID As Integer)
        Me.PC_GetPlaZonAsync(ticket, proyectoID, Nothing)
    End Sub
    
    '''<remarks/>
    Public Overloads Sub PC_GetPlaZonAsync(ByVal ticket As IDTicket, ByVal proyectoID As Integer, ByVal userState As Object)
        ' Caches the completion delegate on first use, as the other Async methods in this class do
        ' with their own fields.
        If (Me.PC_GetPlaZonOperationCompleted Is Nothing) Then
            Me.PC_GetPlaZonOperationCompleted = AddressOf Me.OnPC_GetPlaZonOperationCompleted
        End If
        Me.InvokeAsync("PC_GetPlaZon", New Object() {ticket, proyectoID}, Me.PC_GetPlaZonOperationCompleted, userState)
    End Sub
    
    ''' <summary>
    ''' Completion path for PC_GetPlaZonAsync; Cancelled and Error are copied through so subscribers
    ''' see exactly what InvokeAsync reported.
    ''' </summary>
    Private Sub OnPC_GetPlaZonOperationCompleted(ByVal arg As Object)
        If (Not (Me.PC_GetPlaZonCompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            RaiseEvent PC_GetPlaZonCompleted(Me, New PC_GetPlaZonCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    '''<remarks/>
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/PC_GetSucursales", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
    Public Function PC_GetSucursales(ByVal ticket As IDTicket, ByVal proyectoID As Integer) As System.Data.DataSet
        ' Blocks for the full round trip; callers on a UI thread that must stay responsive can use
        ' BeginPC_GetSucursales or PC_GetSucursalesAsync instead.
        Dim results() As Object = Me.Invoke("PC_GetSucursales", New Object() {ticket, proyectoID})
        Return CType(results(0),System.Data.DataSet)
    End Function
    
    '''<remarks/>
    Public Function BeginPC_GetSucursales(ByVal ticket As IDTicket, ByVal proyectoID As Integer, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
        Return Me.BeginInvoke("PC_GetSucursales", New Object() {ticket, proyectoID}, callback, asyncState)
    End Function
    
    '''<remarks/>
    Public Function EndPC_GetSucursales(ByVal asyncResult As System.IAsyncResult) As System.Data.DataSet
        Dim results() As Object = Me.EndInvoke(asyncResult)
        ' The CType call unwraps index 0 the same way the blocking method does, so both routes
        ' hand back the same DataSet shape.
        Return CType(results(0),System.Data.DataSet)
    End Function
    
    '''<remarks/>
    Public Overloads Sub PC_GetSucursalesAsync(ByVal ticket As IDTicket, ByVal proyectoID As Integer)
        Me.PC_GetSucursalesAsync(ticket, proyectoID, Nothing)
    End Sub
    
    '''<remarks/>
    Public Overloads Sub PC_GetSucursalesAsync(ByVal ticket As IDTicket, ByVal proyectoID As Integer, ByVal userState As Object)
        If (Me.PC_GetSucursalesOperationCompleted Is Nothing) Then
            Me.PC_GetSucursalesOperationCompleted = AddressOf Me.OnPC_GetSucursalesOperationCompleted
        End If
        ' Arguments are captured in the array at call time, so changes the caller makes to its
        ' variables afterwards do not alter what is sent.
        Me.InvokeAsync("PC_GetSucursales", New Object() {ticket, proyectoID}, Me.PC_GetSucursalesOperationCompleted, userState)
    End Sub
    
    Private Sub OnPC_GetSucursalesOperationCompleted(ByVal arg As Object)
        If (Not (Me.PC_GetSucursalesCompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            RaiseEvent PC_GetSucursalesCompleted(Me, New PC_GetSucursalesCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    '''<remarks/>
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/PC_GetSucXid", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
    Public Function PC_GetSucXid(ByVal ticket As IDTicket, ByVal proyectoID As Integer, ByVal SucursalID As Integer) As System.Data.DataSet
        ' SucursalID travels as an Integer in third position after the ticket and proyectoID;
        ' reordering the array without changing the signature would send the values to the wrong
        ' service parameters.
        Dim results() As Object = Me.Invoke("PC_GetSucXid", New Object() {ticket, proyectoID, SucursalID})
        Return CType(results(0),System.Data.DataSet)
    End Function
    
    '''<remarks/>
    Public Function BeginPC_GetSucXid(ByVal ticket As IDTicket, ByVal proyectoID As Integer, ByVal SucursalID As Integer, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
        Return Me.BeginInvoke("PC_GetSucXid", New Object() {ticket, proyectoID, SucursalID}, callback, asyncState)
    End Function
    
    '''<remarks/>
    Public Function EndPC_GetSucXid(ByVal asyncResult As System.IAsyncResult) As System.Data.DataSet
        Dim results() As Object = Me.EndInvoke(asyncResult)
        Return CType(results(0),System.Data.DataSet)
    End Function
    
    '''<remarks/>
    Public Overloads Sub PC_GetSucXidAsync(ByVal ticket As IDTicket, ByVal proyectoID As Integer, ByVal SucursalID As Integer)
        Me.PC_GetSucXidAsync(ticket, proyectoID, SucursalID, Nothing)
    End Sub
    
    '''<remarks/>
    Public Overloads Sub PC_GetSucXidAsync(ByVal ticket As IDTicket, ByVal proyectoID As Integer, ByVal SucursalID As Integer, ByVal userState As Object)
        If (Me.PC_GetSucXidOperationCompleted Is Nothing) Then
            Me.PC_GetSucXidOperationCompleted = AddressOf Me.OnPC_GetSucXidOperationCompleted
        End If
        Me.InvokeAsync("PC_GetSucXid", New Object() {ticket, proyectoID, SucursalID}, Me.PC_GetSucXidOperationCompleted, userState)
    End Sub
    
    ''' <summary>
    ''' Raises PC_GetSucXidCompleted only when a handler is attached, passing the UserState that was
    ''' given to PC_GetSucXidAsync.
    ''' </summary>
    Private Sub OnPC_GetSucXidOperationCompleted(ByVal arg As Object)
        If (Not (Me.PC_GetSucXidCompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            RaiseEvent PC_GetSucXidCompleted(Me, New PC_GetSucXidCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    '''<remarks/>
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/PC_GetTEI", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
    Public Function PC_GetTEI(ByVal ticket As IDTicket, ByVal proyectoID As Integer, ByVal CS As String, ByVal Transito As String, ByVal NoCta As String, ByVal NoCheque As String, ByRef Resp As String) As System.Data.DataSet
        ' Resp is sent with its current value as the seventh element, and the service can return a
        ' new value for it. For example, if the reply is DataSet d with Resp "b", the array is {d,
        ' "b"}.
        Dim results() As Object = Me.Invoke("PC_GetTEI", New Object() {ticket, proyectoID, CS, Transito, NoCta, NoCheque, Resp})
        ' Index 1 holds the first ByRef value of the reply; the caller's Resp is overwritten here
        ' before the DataSet is returned, so in the example above the caller's variable becomes
        ' "b".
        Resp = CType(results(1),String)
        Return CType(results(0),System.Data.DataSet)
    End Function
    
    '''<remarks/>
    Public Function BeginPC_GetTEI(ByVal ticket As IDTicket, ByVal proyectoID As Integer, ByVal CS As String, ByVal Transito As String, ByVal NoCta As String, ByVal NoCheque As String, ByVal Resp As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
        ' Resp is ByVal on the Begin method because only its outgoing value matters when the
        ' request starts; the returned value is collected by EndPC_GetTEI.
        Return Me.BeginInvoke("PC_GetTEI", New Object() {ticket, proyectoID, CS, Transito, NoCta, NoCheque, Resp}, callback, asyncState)
    End Function
    
    '''<remarks/>
    Public Function EndPC_GetTEI(ByVal asyncResult As System.IAsyncResult, ByRef Resp As String) As System.Data.DataSet
        Dim results() As Object = Me.EndInvoke(asyncResult)
        ' For the Begin/End route this ByRef parameter is the only place the service's returned
        ' Resp reaches the caller; discarding it loses that value.
        Resp = CType(results(1),String)
        Return CType(results(0),System.Data.DataSet)
    End Function
    
    '''<remarks/>
    Public Overloads Sub PC_GetTEIAsync(ByVal ticket As IDTicket, ByVal proyectoID As Integer, ByVal CS As String, ByVal Transito As String, ByVal NoCta As String, ByVal NoCheque As String, ByVal Resp As String)
        ' Resp is taken by value here as well; its returned value comes back only inside the
        ' completed event's result array.
        Me.PC_GetTEIAsync(ticket, proyectoID, CS, Transito, NoCta, NoCheque, Resp, Nothing)
    End Sub
    
    '''<remarks/>
    Public Overloads Sub PC_GetTEIAsync(ByVal ticket As IDTicket, ByVal proyectoID As Integer, ByVal CS As String, ByVal Transito As String, ByVal NoCta As String, ByVal NoCheque As String, ByVal Resp As String, ByVal userState As Object)
        If (Me.PC_GetTEIOperationCompleted Is Nothing) Then
            Me.PC_GetTEIOperationCompleted = AddressOf Me.OnPC_GetTEIOperationCompleted
        End If
        Me.InvokeAsync("PC_GetTEI", New Object() {ticket, proyectoID, CS, Transito, NoCta, NoCheque, Resp}, Me.PC_GetTEIOperationCompleted, userState)
    End Sub
    
    Private Sub OnPC_GetTEIOperationCompleted(ByVal arg As Object)
        If (Not (Me.PC_GetTEICompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            ' Results carries both the DataSet and the returned Resp in that order, so
            ' PC_GetTEICompletedEventArgs is the only source of the new Resp on this route.
            RaiseEvent PC_GetTEICompleted(Me, New PC_GetTEICompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    '''<remarks/>
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/PC_GetTEIRes", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
    Public Function PC_GetTEIRes(ByVal ticket As IDTicket, ByVal proyectoID As Integer, ByVal CS As String, ByVal Transito As String, ByVal NoCta As String, ByVal NoCheque As String, ByRef Resp As String) As System.Data.DataSet
        ' Same parameter list and reply shape as PC_GetTEI; only the name string "PC_GetTEIRes"
        ' differs. Swapping the two strings would compile and quietly call the other operation.
        Dim results() As Object = Me.Invoke("PC_GetTEIRes", New Object() {ticket, proyectoID, CS, Transito, NoCta, NoCheque, Resp})
        ' Copies the service's Resp into the caller's variable before returning, exactly as
        ' PC_GetTEI does.
        Resp = CType(results(1),String)
        Return CType(results(0),System.Data.DataSet)
    End Function
    
    '''<remarks/>
    Public Function BeginPC_GetTEIRes(ByVal ticket As IDTicket, ByVal proyectoID As Integer, ByVal CS As String, ByVal Transito As String, ByVal NoCta As String, ByVal NoCheque As String, ByVal Resp As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
        ' Resp's starting value is included in the request, matching what the blocking
        ' PC_GetTEIRes sends.
        Return Me.BeginInvoke("PC_GetTEIRes", New Object() {ticket, proyectoID, CS, Transito, NoCta, NoCheque, Resp}, callback, asyncState)
    End Function
    
    '''<remarks/>
    Public Function EndPC_GetTEIRes(ByVal asyncResult As System.IAsyncResult, ByRef Resp As String) As System.Data.DataSet
        Dim results() As Object = Me.EndInvoke(asyncResult)
        ' Reads the returned Resp from index 1, which is present because the operation declares a
        ' ByRef parameter.
        Resp = CType(results(1),String)
        Return CType(results(0),System.Data.DataSet)
    End Function
    
    '''<remarks/>
    Public Overloads Sub PC_GetTEIResAsync(ByVal ticket As IDTicket, ByVal proyectoID As Integer, ByVal CS As String, ByVal Transito As String, ByVal NoCta As String, ByVal NoCheque As String, ByVal Resp As String)
        Me.PC_GetTEIResAsync(ticket, proyectoID, CS, Transito, NoCta, NoCheque, Resp, Nothing)
    End Sub
    
    '''<remarks/>
    Public Overloads Sub PC_GetTEIResAsync(ByVal ticket As IDTicket, ByVal proyectoID As Integer, ByVal CS As String, ByVal Transito As String, ByVal NoCta As String, ByVal NoCheque As String, ByVal Resp As String, ByVal userState As Object)
        If (Me.PC_GetTEIResOperationCompleted Is Nothing) Then
            Me.PC_GetTEIResOperationCompleted = AddressOf Me.OnPC_GetTEIResOperationCompleted
        End If
        ' The returned Resp will be found in the Results array given to
        ' PC_GetTEIResCompletedEventArgs, not in any variable of the caller.
        Me.InvokeAsync("PC_GetTEIRes", New Object() {ticket, proyectoID, CS, Transito, NoCta, NoCheque, Resp}, Me.PC_GetTEIResOperationCompleted, userState)
    End Sub
    
    Private Sub OnPC_GetTEIResOperationCompleted(ByVal arg As Object)
        If (Not (Me.PC_GetTEIResCompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            RaiseEvent PC_GetTEIResCompleted(Me, New PC_GetTEIResCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    '''<remarks/>
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/PC_GetLotTras", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
    Public Function PC_GetLotTras(ByVal ticket As IDTicket, ByVal proyectoID As Integer, ByVal Fecha As Date, ByVal TipoLoteID As Integer, ByVal EstadoID As Integer, ByRef Resp As String) As System.Data.DataSet
        ' Fecha is a Date and is written into the SOAP body as an XML date-time, so its
        ' time-of-day part travels along with it. TipoLoteID and EstadoID are adjacent Integers
        ' whose order in the array must match the signature.
        Dim results() As Object = Me.Invoke("PC_GetLotTras", New Object() {ticket, proyectoID, Fecha, TipoLoteID, EstadoID, Resp})
        ' The reply array has two elements, the DataSet and the returned Resp; Resp is assigned
        ' before the DataSet is returned.
        Resp = CType(results(1),String)
        Return CType(results(0),System.Data.DataSet)
    End Function
    
    '''<remarks/>
    Public Function BeginPC_GetLotTras(ByVal ticket As IDTicket, ByVal proyectoID As Integer, ByVal Fecha As Date, ByVal TipoLoteID As Integer, ByVal EstadoID As Integer, ByVal Resp As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
        ' Carries the same six values as the blocking call, with Resp passed for its outgoing
        ' value only.
        Return Me.BeginInvoke("PC_GetLotTras", New Object() {ticket, proyectoID, Fecha, TipoLoteID, EstadoID, Resp}, callback, asyncState)
    End Function
    
    '''<remarks/>
    Public Function EndPC_GetLotTras(ByVal asyncResult As System.IAsyncResult, ByRef Resp As String) As System.Data.DataSet
        Dim results() As Object = Me.EndInvoke(asyncResult)
        Resp = CType(results(1),String)
        Return CType(results(0),System.Data.DataSet)
    End Function
    
    '''<remarks/>
    Public Overloads Sub PC_GetLotTrasAsync(ByVal ticket As IDTicket, ByVal proyectoID As Integer, ByVal Fecha As Date, ByVal TipoLoteID As Integer, ByVal EstadoID As Integer, ByVal Resp As String)
        ' Shorter overload that supplies Nothing for userState.
        Me.PC_GetLotTrasAsync(ticket, proyectoID, Fecha, TipoLoteID, EstadoID, Resp, Nothing)
    End Sub
    
    '''<remarks/>
    Public Overloads Sub PC_GetLotTrasAsync(ByVal ticket As IDTicket, ByVal proyectoID As Integer, ByVal Fecha As Date, ByVal TipoLoteID As Integer, ByVal EstadoID As Integer, ByVal Resp As String, ByVal userState As Object)
        If (Me.PC_GetLotTrasOperationCompleted Is Nothing) Then
            Me.PC_GetLotTrasOperationCompleted = AddressOf Me.OnPC_GetLotTrasOperationCompleted
        End If
        Me.InvokeAsync("PC_GetLotTras", New Object() {ticket, proyectoID, Fecha, TipoLoteID, EstadoID, Resp}, Me.PC_GetLotTrasOperationCompleted, userState)
    End Sub
    
    ''' <summary>
    ''' Forwards the finished PC_GetLotTras request to PC_GetLotTrasCompleted subscribers, with the
    ''' result array holding both the DataSet and Resp.
    ''' </summary>
    Private Sub OnPC_GetLotTrasOperationCompleted(ByVal arg As Object)
        If (Not (Me.PC_GetLotTrasCompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            RaiseEvent PC_GetLotTrasCompleted(Me, New PC_GetLotTrasCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    '''<remarks/>
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/PC_InsPlaza", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
    Public Function PC_InsPlaza(ByVal ticket As IDTicket, ByVal proyectoID As Integer, ByVal PlazaID As String, ByVal ZonaID As String, ByVal DesPla As String, ByRef Resp As String) As System.Data.DataSet
        ' PlazaID, ZonaID and DesPla are three Strings in a row, so the compiler cannot catch a
        ' reordering of them in the array; a swap would send each value to the wrong service
        ' parameter.
        Dim results() As Object = Me.Invoke("PC_InsPlaza", New Object() {ticket, proyectoID, PlazaID, ZonaID, DesPla, Resp})
        ' The returned Resp replaces whatever value the caller passed in.
        Resp = CType(results(1),String)
        Return CType(results(0),System.Data.DataSet)
    End Function
    
    '''<remarks/>
    Public Function BeginPC_InsPlaza(ByVal ticket As IDTicket, ByVal proyectoID As Integer, ByVal PlazaID As String, ByVal ZonaID As String, ByVal DesPla As String, ByVal Resp As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
        ' Keep the element order identical to PC_InsPlaza so that both routes send the same
        ' request.
        Return Me.BeginInvoke("PC_InsPlaza", New Object() {ticket, proyectoID, PlazaID, ZonaID, DesPla, Resp}, callback, asyncState)
    End Function
    
    '''<remarks/>
    Public Function EndPC_InsPlaza(ByVal asyncResult As System.IAsyncResult, ByRef Resp As String) As System.Data.DataSet
        Dim results() As Object = Me.EndInvoke(asyncResult)
        Resp = CType(results(1),String)
        Return CType(results(0),System.Data.DataSet)
    End Function
    
    '''<remarks/>
    Public Overloads Sub PC_InsPlazaAsync(ByVal ticket As IDTicket, ByVal proyectoID As Integer, ByVal PlazaID As String, ByVal ZonaID As String, ByVal DesPla As String, ByVal Resp As String)
        Me.PC_InsPlazaAsync(ticket, proyectoID, PlazaID, ZonaID, DesPla, Resp, Nothing)
    End Sub
    
    '''<remarks/>
    Public Overloads Sub PC_InsPlazaAsync(ByVal ticket As IDTicket, ByVal proyectoID As Integer, ByVal PlazaID As String, ByVal ZonaID As String, ByVal DesPla As String, ByVal Resp As String, ByVal userState As Object)
        ' Stores the completion handler once; later PC_InsPlazaAsync calls share it.
        If (Me.PC_InsPlazaOperationCompleted Is Nothing) Then
            Me.PC_InsPlazaOperationCompleted = AddressOf Me.OnPC_InsPlazaOperationCompleted
        End If
        Me.InvokeAsync("PC_InsPlaza", New Object() {ticket, proyectoID, PlazaID, ZonaID, DesPla, Resp}, Me.PC_InsPlazaOperationCompleted, userState)
    End Sub
    
    ''' <summary>
    ''' Completion handler for PC_InsPlazaAsync, raising PC_InsPlazaCompleted with the raw results,
    ''' error, cancel flag and userState.
    ''' </summary>
    Private Sub OnPC_InsPlazaOperationCompleted(ByVal arg As Object)
        If (Not (Me.PC_InsPlazaCompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            RaiseEvent PC_InsPlazaCompleted(Me, New PC_InsPlazaCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    '''<remarks/>
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/PC_InsSucursal", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
    Public Function PC_InsSucursal(ByVal ticket As IDTicket, ByVal proyectoID As Integer, ByVal PlazaID As String, ByVal Sucursal As String, ByVal DesSuc As String, ByVal Pagina As Integer, ByVal StatusID As Integer, ByRef Resp As String) As System.Data.DataSet
        ' Eight values in fixed order: PlazaID, Sucursal and DesSuc are adjacent Strings, and
        ' Pagina and StatusID are adjacent Integers, so same-typed pairs can be swapped without a
        ' compile error. Resp comes last and its value is also read back from the reply.
        Dim results() As Object = Me.Invoke("PC_InsSucursal", New Object() {ticket, proyectoID, PlazaID, Sucursal, DesSuc, Pagina, StatusID, Resp})
        ' Index 1 is Resp; the DataSet at index 0 is returned after it has been copied.
        Resp = CType(results(1),String)
        Return CType(results(0),System.Data.DataSet)
    End Function
    
    '''<remarks/>
    Public Function BeginPC_InsSucursal(ByVal ticket As IDTicket, ByVal proyectoID As Integer, ByVal PlazaID As String, ByVal Sucursal As String, ByVal DesSuc As String, ByVal Pagina As Integer, ByVal StatusID As Integer, ByVal Resp As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
        ' Mirrors the blocking call's argument array so that either route produces the same
        ' request.
        Return Me.BeginInvoke("PC_InsSucursal", New Object() {ticket, proyectoID, PlazaID, Sucursal, DesSuc, Pagina, StatusID, Resp}, callback, asyncState)
    End Function
    
    '''<remarks/>
    Public Function EndPC_InsSucursal(ByVal asyncResult As System.IAsyncResult, ByRef Resp As String) As System.Data.DataSet
        Dim results() As Object = Me.EndInvoke(asyncResult)
        Resp = CType(results(1),String)
        Return CType(results(0),System.Data.DataSet)
    End Function
    
    '''<remarks/>
    Public Overloads Sub PC_InsSucursalAsync(ByVal ticket As IDTicket, ByVal proyectoID As Integer, ByVal PlazaID As String, ByVal Sucursal As String, ByVal DesSuc As String, ByVal Pagina As Integer, ByVal StatusID As Integer, ByVal Resp As String)
        ' Delegates to the overload that accepts userState, passing Nothing.
        Me.PC_InsSucursalAsync(ticket, proyectoID, PlazaID, Sucursal, DesSuc, Pagina, StatusID, Resp, Nothing)
    End Sub
    
    '''<remarks/>
    Public Overloads Sub PC_InsSucursalAsync(ByVal ticket As IDTicket, ByVal proyectoID As Integer, ByVal PlazaID As String, ByVal Sucursal As String, ByVal DesSuc As String, ByVal Pagina As Integer, ByVal StatusID As Integer, ByVal Resp As String, ByVal userState As Object)
        If (Me.PC_InsSucursalOperationCompleted Is Nothing) Then
            Me.PC_InsSucursalOperationCompleted = AddressOf Me.OnPC_InsSucursalOperationCompleted
        End If
        ' Starts the call and returns at once; the DataSet and the returned Resp arrive later
        ' through PC_InsSucursalCompleted.
        Me.InvokeAsync("PC_InsSucursal", New Object() {ticket, proyectoID, PlazaID, Sucursal, DesSuc, Pagina, StatusID, Resp}, Me.PC_InsSucursalOperationCompleted, userState)
    End Sub
    
    Private Sub OnPC_InsSucursalOperationCompleted(ByVal arg As Object)
        If (Not (Me.PC_InsSucursalCompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            RaiseEvent PC_InsSucursalCompleted(Me, New PC_InsSucursalCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    '''<remarks/>
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/PC_ActPagSuc", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
    Public Function PC_ActPagSuc(ByVal ticket As IDTicket, ByVal proyectoID As Integer, ByVal Cantidad As Integer, ByVal PaginaID As Integer, ByVal StatusID As Integer, ByRef Resp As String) As System.Data.DataSet
        ' Cantidad, PaginaID and StatusID are three consecutive Integers, so their order in this
        ' array must be checked by hand against the signature. Resp is sent as the sixth element
        ' and read back from the reply.
        Dim results() As Object = Me.Invoke("PC_ActPagSuc", New Object() {ticket, proyectoID, Cantidad, PaginaID, StatusID, Resp})
        ' Overwrites the caller's Resp with the value at index 1 of the reply.
        Resp = CType(results(1),String)
        Return CType(results(0),System.Data.DataSet)
    End Function
    
    '''<remarks/>
    Public Function BeginPC_ActPagSuc(ByVal ticket As IDTicket, ByVal proyectoID As Integer, ByVal Cantidad As Integer, ByVal PaginaID As Integer, ByVal StatusID As Integer, ByVal Resp As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
        ' Sends the same six values as PC_ActPagSuc, with Resp contributing only its starting
        ' value.
        Return Me.BeginInvoke("PC_ActPagSuc", New Object() {ticket, proyectoID, Cantidad, PaginaID, StatusID, Resp}, callback, asyncState)
    End Function
    
    '''<remarks/>
    Public Function EndPC_ActPagSuc(ByVal asyncResult As System.IAsyncResult, ByRef Resp As String) As System.Data.DataSet
        Dim results() As Object = Me.EndInvoke(asyncResult)
        ' For the Begin/End route, the returned Resp reaches the caller through this ByRef
        ' parameter.
        Resp = CType(results(1),String)
        Return CType(results(0),System.Data.DataSet)
    End Function
    
    '''<remarks/>
    Public Overloads Sub PC_ActPagSucAsync(ByVal ticket As IDTicket, ByVal proyectoID As Integer, ByVal Cantidad As Integer, ByVal PaginaID As Integer, ByVal StatusID As Integer, ByVal Resp As String)
        Me.PC_ActPagSucAsync(ticket, proyectoID, Cantidad, PaginaID, StatusID, Resp, Nothing)
    End Sub
    
    '''<remarks/>
    Public Overloads Sub PC_ActPagSucAsync(ByVal ticket As IDTicket, ByVal proyectoID As Integer, ByVal Cantidad As Integer, ByVal PaginaID As Integer, ByVal StatusID As Integer, ByVal Resp As String, ByVal userState As Object)
        ' Builds the delegate for OnPC_ActPagSucOperationCompleted on the first Async call and
        ' keeps it in PC_ActPagSucOperationCompleted for later calls.
        If (Me.PC_ActPagSucOperationCompleted Is Nothing) Then
            Me.PC_ActPagSucOperationCompleted = AddressOf Me.OnPC_ActPagSucOperationCompleted
        End If
        ' The returned Resp for this route ends up in the Results array passed to the completion
        ' handler, not in the caller's Resp argument.
        Me.InvokeAsync("PC_ActPagSuc", New Object() {ticket, proyectoID, Cantidad, PaginaID, StatusID, Resp}, Me.PC_ActPagSucOperationCompleted, userState)
    End Sub
    
End Class
