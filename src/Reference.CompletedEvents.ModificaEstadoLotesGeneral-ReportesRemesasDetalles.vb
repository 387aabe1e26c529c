' Defines, for each remote operation, a completion delegate and an event-argument class that hands
' the outcome of an asynchronous call to a handler. Each argument class passes the error,
' cancellation flag and caller token to AsyncCompletedEventArgs and keeps the returned values in a
' private Object array set once, in its Friend constructor. Every value property first calls
' RaiseExceptionIfNecessary, so a failed or cancelled call throws instead of yielding a value, and
' only then converts one array element to its declared type with CType. Most classes read only
' element 0; SaveDataImagesRecRemesasCompletedEventArgs reads four slots and
' UpdateDataImagesRecRemesasCompletedEventArgs reads three. Option Strict Off allows implicit
' narrowing, but the conversions here are explicit CType calls and follow VB runtime conversion
' rules either way.
Option Strict Off
Option Explicit On

Imports System
Imports System.ComponentModel
Imports System.Data
Imports System.Diagnostics
Imports System.Web.Services
Imports System.Web.Services.Protocols
Imports System.Xml.Serialization


'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.9032.0")>  _
Public Delegate Sub ModificaEstadoLotesGeneralCompletedEventHandler(ByVal sender As Object, ByVal e As ModificaEstadoLotesGeneralCompletedEventArgs)

<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.9032.0"),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code")>  _
Partial Public Class ModificaEstadoLotesGeneralCompletedEventArgs
    Inherits System.ComponentModel.AsyncCompletedEventArgs
    
    ''' <summary>
    ''' Holds the values returned by the call. Result reads only element 0, so a Nothing array
    ''' raises NullReferenceException and an empty one raises IndexOutOfRangeException.
    ''' </summary>
    Private results() As Object
    
    ''' <summary>
    ''' Friend means only code in this assembly can create these arguments. Exception, cancelled
    ''' and userState go to the base class, which exposes them as Error, Cancelled and UserState
    ''' so a handler can match a completion to the call that started it.
    ''' </summary>
    Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
        ' Runs before the field assignment, as a VB constructor requires of a base call. From here
        ' on Error, Cancelled and UserState are fixed, and they decide on each read whether Result
        ' throws.
        MyBase.New(exception, cancelled, userState)
        ' The array is stored by reference, not copied. Result reflects whatever element 0
        ' holds at the moment it is read.
        Me.results = results
    End Sub
    
    ''' <summary>
    ''' The error check runs on every read, so after a failed or cancelled call each read of
    ''' Result throws again.
    ''' </summary>
    Public ReadOnly Property Result() As Boolean
        Get
            ' Throws before anything is read: a TargetInvocationException wrapping Error when
            ' the call failed, or InvalidOperationException when it was cancelled. A handler
            ' that must not throw should test Error and Cancelled first.
            Me.RaiseExceptionIfNecessary
            ' VB conversion turns a Nothing element into False, so a missing answer looks the
            ' same as a reported False. Numbers convert by value: 0 gives False and 5 gives
            ' True.
            Return CType(Me.results(0),Boolean)
        End Get
    End Property
End Class

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.9032.0")>  _
Public Delegate Sub GetTotalLotesSucursalCompletedEventHandler(ByVal sender As Object, ByVal e As GetTotalLotesSucursalCompletedEventArgs)

<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.9032.0"),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code")>  _
Partial Public Class GetTotalLotesSucursalCompletedEventArgs
    Inherits System.ComponentModel.AsyncCompletedEventArgs
    
    ''' <summary>
    ''' Same layout as the other completion arguments; only the Integer at index 0 is used.
    ''' </summary>
    Private results() As Object
    
    ''' <summary>
    ''' When exception is non-Nothing, results may be Nothing or empty without harm, because Result
    ''' throws from the error check before it ever indexes the array.
    ''' </summary>
    Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
        ' With cancelled True and exception Nothing, every Result read throws
        ' InvalidOperationException, whatever results holds.
        MyBase.New(exception, cancelled, userState)
        ' With results = {17}, Result returns 17 on every successful read.
        Me.results = results
    End Sub
    
    ''' <summary>
    ''' Each read repeats the check and the conversion, with no caching. A Long element of
    ''' 3000000000 exceeds the Integer range and raises OverflowException here instead of returning
    ''' a total.
    ''' </summary>
    Public ReadOnly Property Result() As Integer
        Get
            ' Read the total only after a successful completion; otherwise this throws.
            Me.RaiseExceptionIfNecessary
            ' A Nothing element converts to 0, so an absent value cannot be told apart from a
            ' total of zero. A String "42" converts to 42, and a Double 2.5 becomes 2 under
            ' banker's rounding.
            Return CType(Me.results(0),Integer)
        End Get
    End Property
End Class

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.9032.0")>  _
Public Delegate Sub ModificaEstadoXLoteCompletedEventHandler(ByVal sender As Object, ByVal e As ModificaEstadoXLoteCompletedEventArgs)

<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.9032.0"),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code")>  _
Partial Public Class ModificaEstadoXLoteCompletedEventArgs
    Inherits System.ComponentModel.AsyncCompletedEventArgs
    
    ''' <summary>
    ''' Single Boolean outcome at index 0, as in the other status-change arguments.
    ''' </summary>
    Private results() As Object
    
    ''' <summary>
    ''' Friend scope keeps outside code from building an instance. Handlers only receive ones
    ''' constructed inside this assembly and passed through
    ''' ModificaEstadoXLoteCompletedEventHandler.
    ''' </summary>
    Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
        ' Handlers can inspect the error, cancellation flag and caller token through the base
        ' without touching Result, and so without triggering its throw.
        MyBase.New(exception, cancelled, userState)
        ' Nothing is validated here, so a Nothing or empty array only shows up later, when Result
        ' is read after a successful completion.
        Me.results = results
    End Sub
    
    ''' <summary>
    ''' Object-to-Boolean conversion follows VB rules: a String "True" or "false" converts by its
    ''' text, while a String such as "yes" raises InvalidCastException.
    ''' </summary>
    Public ReadOnly Property Result() As Boolean
        Get
            ' Throws on failure or cancellation, so False here always means the call completed
            ' and returned False or nothing.
            Me.RaiseExceptionIfNecessary
            ' Nothing converts to False, as in the other Boolean results.
            Return CType(Me.results(0),Boolean)
        End Get
    End Property
End Class

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.9032.0")>  _
Public Delegate Sub ModificaEstadoXLoteRemesaCompletedEventHandler(ByVal sender As Object, ByVal e As ModificaEstadoXLoteRemesaCompletedEventArgs)

<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.9032.0"),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code")>  _
Partial Public Class ModificaEstadoXLoteRemesaCompletedEventArgs
    Inherits System.ComponentModel.AsyncCompletedEventArgs
    
    ''' <summary>
    ''' Single Boolean outcome at index 0.
    ''' </summary>
    Private results() As Object
    
    ''' <summary>
    ''' Takes the same four arguments as the other completion classes. userState is handed back
    ''' untouched, so a handler can tell several outstanding calls apart.
    ''' </summary>
    Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
        ' The base call must come first in a VB constructor. The exception kept here is the one
        ' Result later rethrows, wrapped.
        MyBase.New(exception, cancelled, userState)
        ' The caller's array is shared, not duplicated, so replacing element 0 afterwards changes
        ' what Result reports.
        Me.results = results
    End Sub
    
    ''' <summary>
    ''' Handlers get the outcome only through this read-only property. With no setter, this class
    ''' never changes the stored array after construction.
    ''' </summary>
    Public ReadOnly Property Result() As Boolean
        Get
            ' When both an error and cancellation are recorded, the error wins: the base tests
            ' Error before Cancelled, so the exception is a TargetInvocationException.
            Me.RaiseExceptionIfNecessary
            ' A Nothing element reads as False.
            Return CType(Me.results(0),Boolean)
        End Get
    End Property
End Class

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.9032.0")>  _
Public Delegate Sub ModificaEstadoXLotePadreRemesaCompletedEventHandler(ByVal sender As Object, ByVal e As ModificaEstadoXLotePadreRemesaCompletedEventArgs)

<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.9032.0"),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code")>  _
Partial Public Class ModificaEstadoXLotePadreRemesaCompletedEventArgs
    Inherits System.ComponentModel.AsyncCompletedEventArgs
    
    ''' <summary>
    ''' Single Boolean outcome at index 0.
    ''' </summary>
    Private results() As Object
    
    ''' <summary>
    ''' Construction never throws for a bad results array. Problems only appear when Result indexes
    ''' it.
    ''' </summary>
    Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
        ' The exception is only stored at this point; throwing it is deferred until Result is
        ' read.
        MyBase.New(exception, cancelled, userState)
        ' Element 0 is the only slot this class reads, so any extra elements are ignored.
        Me.results = results
    End Sub
    
    ''' <summary>
    ''' A handler that only needs to know whether the call ended, not its value, can test Error and
    ''' Cancelled and never read this property.
    ''' </summary>
    Public ReadOnly Property Result() As Boolean
        Get
            ' The TargetInvocationException thrown here holds the stored error as InnerException,
            ' which is how a handler reaches the original exception.
            Me.RaiseExceptionIfNecessary
            ' A Nothing element reads as False; a failed call throws instead.
            Return CType(Me.results(0),Boolean)
        End Get
    End Property
End Class

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.9032.0")>  _
Public Delegate Sub GeneraFolioCompletedEventHandler(ByVal sender As Object, ByVal e As GeneraFolioCompletedEventArgs)

<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.9032.0"),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code")>  _
Partial Public Class GeneraFolioCompletedEventArgs
    Inherits System.ComponentModel.AsyncCompletedEventArgs
    
    ''' <summary>
    ''' Holds the folio string at index 0.
    ''' </summary>
    Private results() As Object
    
    ''' <summary>
    ''' Arguments for a call whose outcome is a String. No conversion happens at construction, so
    ''' element 0 is not checked yet.
    ''' </summary>
    Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
        ' Error, Cancelled and UserState live on the base, where a handler can read them without
        ' the throw that Result performs.
        MyBase.New(exception, cancelled, userState)
        ' The conversion to String happens on each Result read, not here.
        Me.results = results
    End Sub
    
    ''' <summary>
    ''' The conversion follows VB rules: a String element comes back as is, an Integer 5 becomes "5"
    ''' and True becomes "True". A non-String value of a convertible type therefore does not throw.
    ''' </summary>
    Public ReadOnly Property Result() As String
        Get
            ' A failed or cancelled call throws here rather than returning an empty folio.
            Me.RaiseExceptionIfNecessary
            ' A Nothing element stays Nothing rather than becoming an empty string, so callers
            ' must handle both cases.
            Return CType(Me.results(0),String)
        End Get
    End Property
End Class

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.9032.0")>  _
Public Delegate Sub Get_CatParametrosCompletedEventHandler(ByVal sender As Object, ByVal e As Get_CatParametrosCompletedEventArgs)

<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.9032.0"),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code")>  _
Partial Public Class Get_CatParametrosCompletedEventArgs
    Inherits System.ComponentModel.AsyncCompletedEventArgs
    
    ''' <summary>
    ''' Holds a DataSet at index 0.
    ''' </summary>
    Private results() As Object
    
    ''' <summary>
    ''' Completion arguments for a call that returns a DataSet. The constructor stores references
    ''' and copies nothing.
    ''' </summary>
    Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
        ' From this point Error, Cancelled and UserState are read-only on the base.
        MyBase.New(exception, cancelled, userState)
        ' The DataSet reaches handlers only through this array. This class keeps no other
        ' reference to it.
        Me.results = results
    End Sub
    
    ''' <summary>
    ''' The conversion to DataSet is a reference conversion, so a typed DataSet subclass passes it
    ''' unchanged.
    ''' </summary>
    Public ReadOnly Property Result() As System.Data.DataSet
        Get
            ' Throws before the cast, so a failed call never reaches the InvalidCastException path
            ' below.
            Me.RaiseExceptionIfNecessary
            ' A Nothing element stays Nothing, and a non-DataSet value raises
            ' InvalidCastException. Every read returns the same instance, so changes made by
            ' one handler are seen by later readers.
            Return CType(Me.results(0),System.Data.DataSet)
        End Get
    End Property
End Class

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.9032.0")>  _
Public Delegate Sub GetArchivosGeneradosCompletedEventHandler(ByVal sender As Object, ByVal e As GetArchivosGeneradosCompletedEventArgs)

<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.9032.0"),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code")>  _
Partial Public Class GetArchivosGeneradosCompletedEventArgs
    Inherits System.ComponentModel.AsyncCompletedEventArgs
    
    ''' <summary>
    ''' Holds an Integer at index 0.
    ''' </summary>
    Private results() As Object
    
    ''' <summary>
    ''' Completion arguments for an Integer outcome. The three trailing parameters go straight to
    ''' AsyncCompletedEventArgs.
    ''' </summary>
    Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
        ' After this call Cancelled is fixed. Passing cancelled True makes every later Result read
        ' throw InvalidOperationException.
        MyBase.New(exception, cancelled, userState)
        ' With results = {3}, a successful Result returns 3. With results = {"3"}, the String is
        ' parsed and Result also returns 3.
        Me.results = results
    End Sub
    
    ''' <summary>
    ''' Nothing is cached: element 0 is converted again on each read, so a String element is parsed
    ''' every time.
    ''' </summary>
    Public ReadOnly Property Result() As Integer
        Get
            ' This check must come before the index. On a failed call results might be Nothing,
            ' and indexing it would raise a NullReferenceException that hides the real error.
            Me.RaiseExceptionIfNecessary
            ' Nothing converts to 0, so zero and no value look alike.
            Return CType(Me.results(0),Integer)
        End Get
    End Property
End Class

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.9032.0")>  _
Public Delegate Sub GetLotesDigitalizadosCompletedEventHandler(ByVal sender As Object, ByVal e As GetLotesDigitalizadosCompletedEventArgs)

<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.9032.0"),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code")>  _
Partial Public Class GetLotesDigitalizadosCompletedEventArgs
    Inherits System.ComponentModel.AsyncCompletedEventArgs
    
    ''' <summary>
    ''' Holds a DataSet at index 0.
    ''' </summary>
    Private results() As Object
    
    ''' <summary>
    ''' Follows the same pattern as the other DataSet completion arguments: store the base state,
    ''' then the results array.
    ''' </summary>
    Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
        ' Sets the state that RaiseExceptionIfNecessary tests on every Result read.
        MyBase.New(exception, cancelled, userState)
        ' A DataSet with zero tables is still a non-Nothing result, so an empty answer and a
        ' missing one can be told apart here.
        Me.results = results
    End Sub
    
    ''' <summary>
    ''' Handlers should check Tables.Count as well as Nothing, since a successful call can deliver
    ''' either an empty DataSet or none at all.
    ''' </summary>
    Public ReadOnly Property Result() As System.Data.DataSet
        Get
            ' A cancelled call throws InvalidOperationException here rather than returning
            ' Nothing.
            Me.RaiseExceptionIfNecessary
            ' The same DataSet instance is returned on each read; Nothing passes through
            ' unchanged.
            Return CType(Me.results(0),System.Data.DataSet)
        End Get
    End Property
End Class

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.9032.0")>  _
Public Delegate Sub GetRutaTransmisionXTipoLoteIDCompletedEventHandler(ByVal sender As Object, ByVal e As GetRutaTransmisionXTipoLoteIDCompletedEventArgs)

<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.9032.0"),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code")>  _
Partial Public Class GetRutaTransmisionXTipoLoteIDCompletedEventArgs
    Inherits System.ComponentModel.AsyncCompletedEventArgs
    
    ''' <summary>
    ''' Holds a path string at index 0.
    ''' </summary>
    Private results() As Object
    
    ''' <summary>
    ''' Receives the path string in element 0 of results, plus the base completion state.
    ''' </summary>
    Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
        ' Stores exception, cancelled and userState before the field, following VB's rule that the
        ' base constructor runs first.
        MyBase.New(exception, cancelled, userState)
        ' Nothing is converted at construction, so a Nothing array only fails when Result is read
        ' after a successful call.
        Me.results = results
    End Sub
    
    ''' <summary>
    ''' An empty String element comes back as the empty string, which differs from the Nothing case.
    ''' Callers checking for a usable path can test both with String.IsNullOrEmpty.
    ''' </summary>
    Public ReadOnly Property Result() As String
        Get
            ' This check ensures no path is returned from a failed or cancelled call.
            Me.RaiseExceptionIfNecessary
            ' Nothing passes through as Nothing; it is not turned into an empty string.
            Return CType(Me.results(0),String)
        End Get
    End Property
End Class

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.9032.0")>  _
Public Delegate Sub GuardaLogConnectDirectCompletedEventHandler(ByVal sender As Object, ByVal e As GuardaLogConnectDirectCompletedEventArgs)

<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.9032.0"),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code")>  _
Partial Public Class GuardaLogConnectDirectCompletedEventArgs
    Inherits System.ComponentModel.AsyncCompletedEventArgs
    
    ''' <summary>
    ''' Holds a Boolean at index 0.
    ''' </summary>
    Private results() As Object
    
    ''' <summary>
    ''' Completion arguments for a Boolean outcome. Nothing is validated at construction.
    ''' </summary>
    Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
        ' Error stays on the base, so a handler can log e.Error without reading Result and without
        ' any throw.
        MyBase.New(exception, cancelled, userState)
        ' With results = {True}, Result returns True.
        Me.results = results
    End Sub
    
    ''' <summary>
    ''' Numeric elements convert by value, so an Integer 1 reads as True and 0 as False.
    ''' </summary>
    Public ReadOnly Property Result() As Boolean
        Get
            ' A failed call throws here instead of returning False, so a False result never stands
            ' for a failure.
            Me.RaiseExceptionIfNecessary
            ' Nothing converts to False, so an unreported outcome reads as a failed save.
            Return CType(Me.results(0),Boolean)
        End Get
    End Property
End Class

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.9032.0")>  _
Public Delegate Sub BuscaLogConnectDirectXFechaCompletedEventHandler(ByVal sender As Object, ByVal e As BuscaLogConnectDirectXFechaCompletedEventArgs)

<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.9032.0"),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code")>  _
Partial Public Class BuscaLogConnectDirectXFechaCompletedEventArgs
    Inherits System.ComponentModel.AsyncCompletedEventArgs
    
    ''' <summary>
    ''' Holds a DataSet at index 0.
    ''' </summary>
    Private results() As Object
    
    ''' <summary>
    ''' Completion arguments carrying a DataSet in results(0), together with the base completion
    ''' state.
    ''' </summary>
    Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
        ' Runs first. The error and cancel flags it records are what make Result throw.
        MyBase.New(exception, cancelled, userState)
        ' The array is not copied, so later changes to it by its creator show through Result.
        Me.results = results
    End Sub
    
    ''' <summary>
    ''' Read-only and uncached: each access repeats the check and the reference cast.
    ''' </summary>
    Public ReadOnly Property Result() As System.Data.DataSet
        Get
            ' The base checks Error before Cancelled, so a call that both failed and was cancelled
            ' reports the failure.
            Me.RaiseExceptionIfNecessary
            ' Nothing passes through; a value of another type raises InvalidCastException.
            Return CType(Me.results(0),System.Data.DataSet)
        End Get
    End Property
End Class

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.9032.0")>  _
Public Delegate Sub BuscaLogConnectDirectXIdCompletedEventHandler(ByVal sender As Object, ByVal e As BuscaLogConnectDirectXIdCompletedEventArgs)

<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.9032.0"),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code")>  _
Partial Public Class BuscaLogConnectDirectXIdCompletedEventArgs
    Inherits System.ComponentModel.AsyncCompletedEventArgs
    
    ''' <summary>
    ''' Holds a DataSet at index 0.
    ''' </summary>
    Private results() As Object
    
    ''' <summary>
    ''' Same layout as the other DataSet completion classes; only the element type of the result is
    ''' specific to the call.
    ''' </summary>
    Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
        ' The userState passed here comes back unchanged as UserState, which lets a handler match
        ' this completion to the call that supplied it.
        MyBase.New(exception, cancelled, userState)
        ' The array may hold more than one element, but only index 0 is read.
        Me.results = results
    End Sub
    
    ''' <summary>
    ''' A handler that replaces rows in the returned DataSet is editing the only instance this
    ''' object holds.
    ''' </summary>
    Public ReadOnly Property Result() As System.Data.DataSet
        Get
            ' A TargetInvocationException thrown here carries the call's own exception in
            ' InnerException.
            Me.RaiseExceptionIfNecessary
            ' Nothing passes through, and the same instance is shared by every reader.
            Return CType(Me.results(0),System.Data.DataSet)
        End Get
    End Property
End Class

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.9032.0")>  _
Public Delegate Sub BuscaTotalNumCashLetterCompletedEventHandler(ByVal sender As Object, ByVal e As BuscaTotalNumCashLetterCompletedEventArgs)

<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.9032.0"),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code")>  _
Partial Public Class BuscaTotalNumCashLetterCompletedEventArgs
    Inherits System.ComponentModel.AsyncCompletedEventArgs
    
    ''' <summary>
    ''' Holds a DataSet at index 0.
    ''' </summary>
    Private results() As Object
    
    ''' <summary>
    ''' Stores the completion state for a call whose answer is a DataSet.
    ''' </summary>
    Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
        ' The base constructor comes first, as VB requires. It fixes the state that Result tests.
        MyBase.New(exception, cancelled, userState)
        ' results(0) should hold a DataSet or Nothing. Any other type fails only when Result is
        ' read.
        Me.results = results
    End Sub
    
    ''' <summary>
    ''' A DataSet returned from a successful call may still contain no tables, so check Tables.Count
    ''' before indexing Tables(0).
    ''' </summary>
    Public ReadOnly Property Result() As System.Data.DataSet
        Get
            ' Throws on failure before the cast, so any InvalidCastException below can only come
            ' from a completed call with an unexpected value.
            Me.RaiseExceptionIfNecessary
            ' Nothing passes through unchanged.
            Return CType(Me.results(0),System.Data.DataSet)
        End Get
    End Property
End Class

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.9032.0")>  _
Public Delegate Sub BuscaTotalBundleIdCompletedEventHandler(ByVal sender As Object, ByVal e As BuscaTotalBundleIdCompletedEventArgs)

<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.9032.0"),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code")>  _
Partial Public Class BuscaTotalBundleIdCompletedEventArgs
    Inherits System.ComponentModel.AsyncCompletedEventArgs
    
    ''' <summary>
    ''' Holds a DataSet at index 0.
    ''' </summary>
    Private results() As Object
    
    ''' <summary>
    ''' DataSet completion arguments. The constructor stores its inputs and validates none of them.
    ''' </summary>
    Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
        ' The base records the state that governs every Result read.
        MyBase.New(exception, cancelled, userState)
        ' Only index 0 of this array is ever read.
        Me.results = results
    End Sub
    
    ''' <summary>
    ''' In a handler, reading Tables(0) when the Tables collection is empty raises
    ''' IndexOutOfRangeException, so check Tables.Count first.
    ''' </summary>
    Public ReadOnly Property Result() As System.Data.DataSet
        Get
            ' An error recorded together with cancellation is reported as the error.
            Me.RaiseExceptionIfNecessary
            ' Nothing passes through unchanged.
            Return CType(Me.results(0),System.Data.DataSet)
        End Get
    End Property
End Class

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.9032.0")>  _
Public Delegate Sub BuscaTotalCashIdCompletedEventHandler(ByVal sender As Object, ByVal e As BuscaTotalCashIdCompletedEventArgs)

<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.9032.0"),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code")>  _
Partial Public Class BuscaTotalCashIdCompletedEventArgs
    Inherits System.ComponentModel.AsyncCompletedEventArgs
    
    ''' <summary>
    ''' Holds a DataSet at index 0.
    ''' </summary>
    Private results() As Object
    
    ''' <summary>
    ''' Same layout: base state plus a DataSet at index 0.
    ''' </summary>
    Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
        ' userState is stored unchanged and returned as UserState.
        MyBase.New(exception, cancelled, userState)
        ' The caller's array reference is kept, not duplicated, so its element 0 is what Result
        ' reads.
        Me.results = results
    End Sub
    
    ''' <summary>
    ''' Not cached. Two reads still return the same DataSet reference, because the element itself is
    ''' returned.
    ''' </summary>
    Public ReadOnly Property Result() As System.Data.DataSet
        Get
            ' Throws before the cast, so bad data cannot hide a failed call.
            Me.RaiseExceptionIfNecessary
            ' Nothing passes through unchanged.
            Return CType(Me.results(0),System.Data.DataSet)
        End Get
    End Property
End Class

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.9032.0")>  _
Public Delegate Sub BuscaRegIDXNombreCompletedEventHandler(ByVal sender As Object, ByVal e As BuscaRegIDXNombreCompletedEventArgs)

<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.9032.0"),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code")>  _
Partial Public Class BuscaRegIDXNombreCompletedEventArgs
    Inherits System.ComponentModel.AsyncCompletedEventArgs
    
    ''' <summary>
    ''' Holds an Integer at index 0.
    ''' </summary>
    Private results() As Object
    
    ''' <summary>
    ''' Completion arguments for an Integer outcome. A failed call need not supply a usable array,
    ''' since Result throws before reading it.
    ''' </summary>
    Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
        ' Error and Cancelled stored here make Result throw before it indexes results.
        MyBase.New(exception, cancelled, userState)
        ' With results = {"8"}, a successful Result parses the String and returns 8.
        Me.results = results
    End Sub
    
    ''' <summary>
    ''' Each read converts element 0 again, so a String "x" raises InvalidCastException every time.
    ''' </summary>
    Public ReadOnly Property Result() As Integer
        Get
            ' On failure, the thrown TargetInvocationException has the call's error as
            ' InnerException.
            Me.RaiseExceptionIfNecessary
            ' Nothing converts to 0, so a zero here may also mean no value was returned.
            Return CType(Me.results(0),Integer)
        End Get
    End Property
End Class

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.9032.0")>  _
Public Delegate Sub GetMonedasXLoteIDCompletedEventHandler(ByVal sender As Object, ByVal e As GetMonedasXLoteIDCompletedEventArgs)

<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.9032.0"),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code")>  _
Partial Public Class GetMonedasXLoteIDCompletedEventArgs
    Inherits System.ComponentModel.AsyncCompletedEventArgs
    
    ''' <summary>
    ''' Holds a DataSet at index 0.
    ''' </summary>
    Private results() As Object
    
    ''' <summary>
    ''' Constructor for DataSet completion arguments. Nothing is converted here.
    ''' </summary>
    Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
        ' The base call comes first, as VB requires. It holds the state Result checks.
        MyBase.New(exception, cancelled, userState)
        ' Holds the array whose index 0 Result reads.
        Me.results = results
    End Sub
    
    ''' <summary>
    ''' A DataSet subclass returned by the call passes the cast without change.
    ''' </summary>
    Public ReadOnly Property Result() As System.Data.DataSet
        Get
            ' Cancellation without an error throws InvalidOperationException here.
            Me.RaiseExceptionIfNecessary
            ' The same DataSet instance is returned on each read; Nothing passes through.
            Return CType(Me.results(0),System.Data.DataSet)
        End Get
    End Property
End Class

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.9032.0")>  _
Public Delegate Sub GetMonedasCompletedEventHandler(ByVal sender As Object, ByVal e As GetMonedasCompletedEventArgs)

<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.9032.0"),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code")>  _
Partial Public Class GetMonedasCompletedEventArgs
    Inherits System.ComponentModel.AsyncCompletedEventArgs
    
    ''' <summary>
    ''' Holds a DataSet at index 0.
    ''' </summary>
    Private results() As Object
    
    ''' <summary>
    ''' Takes the completion outcome. A Nothing results is harmless whenever exception or cancelled
    ''' is set, because Result throws first.
    ''' </summary>
    Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
        ' Fixes Error, Cancelled and UserState for the lifetime of this object.
        MyBase.New(exception, cancelled, userState)
        ' No copy of the array is made.
        Me.results = results
    End Sub
    
    ''' <summary>
    ''' A successful call that found nothing may deliver a DataSet with no tables rather than
    ''' Nothing.
    ''' </summary>
    Public ReadOnly Property Result() As System.Data.DataSet
        Get
            ' Handlers can avoid this throw by checking e.Error and e.Cancelled first.
            Me.RaiseExceptionIfNecessary
            ' Nothing passes through unchanged.
            Return CType(Me.results(0),System.Data.DataSet)
        End Get
    End Property
End Class

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.9032.0")>  _
Public Delegate Sub GetSucursalesCompletedEventHandler(ByVal sender As Object, ByVal e As GetSucursalesCompletedEventArgs)

<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.9032.0"),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code")>  _
Partial Public Class GetSucursalesCompletedEventArgs
    Inherits System.ComponentModel.AsyncCompletedEventArgs
    
    ''' <summary>
    ''' Holds a DataSet at index 0.
    ''' </summary>
    Private results() As Object
    
    ''' <summary>
    ''' Completion arguments whose value is a DataSet.
    ''' </summary>
    Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
        ' From here on, Error and Cancelled cannot change.
        MyBase.New(exception, cancelled, userState)
        ' Index 0 is the only slot read.
        Me.results = results
    End Sub
    
    ''' <summary>
    ''' Each access repeats the error check and the cast.
    ''' </summary>
    Public ReadOnly Property Result() As System.Data.DataSet
        Get
            ' The error from a failed call reaches the handler as the InnerException of a
            ' TargetInvocationException.
            Me.RaiseExceptionIfNecessary
            ' The same instance is shared by all readers; Nothing passes through.
            Return CType(Me.results(0),System.Data.DataSet)
        End Get
    End Property
End Class

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.9032.0")>  _
Public Delegate Sub BorraArchivosGeneradosXLoteCompletedEventHandler(ByVal sender As Object, ByVal e As BorraArchivosGeneradosXLoteCompletedEventArgs)

<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.9032.0"),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code")>  _
Partial Public Class BorraArchivosGeneradosXLoteCompletedEventArgs
    Inherits System.ComponentModel.AsyncCompletedEventArgs
    
    ''' <summary>
    ''' Holds a Boolean at index 0.
    ''' </summary>
    Private results() As Object
    
    ''' <summary>
    ''' Completion arguments for a Boolean outcome.
    ''' </summary>
    Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
        ' Cancellation recorded here makes every Result read throw InvalidOperationException.
        MyBase.New(exception, cancelled, userState)
        ' With results = {True}, a successful Result returns True.
        Me.results = results
    End Sub
    
    ''' <summary>
    ''' Integer elements convert by value: 0 reads as False and any other number as True.
    ''' </summary>
    Public ReadOnly Property Result() As Boolean
        Get
            ' A failure throws here, so False only comes from a completed call.
            Me.RaiseExceptionIfNecessary
            ' Nothing converts to False, so an absent outcome reads as nothing deleted.
            Return CType(Me.results(0),Boolean)
        End Get
    End Property
End Class

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.9032.0")>  _
Public Delegate Sub BorraArchivosGeneradosXLoteRemesasCompletedEventHandler(ByVal sender As Object, ByVal e As BorraArchivosGeneradosXLoteRemesasCompletedEventArgs)

<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.9032.0"),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code")>  _
Partial Public Class BorraArchivosGeneradosXLoteRemesasCompletedEventArgs
    Inherits System.ComponentModel.AsyncCompletedEventArgs
    
    ''' <summary>
    ''' Holds a Boolean at index 0.
    ''' </summary>
    Private results() As Object
    
    ''' <summary>
    ''' Same Boolean layout. Construction accepts any array, including Nothing.
    ''' </summary>
    Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
        ' The base keeps the error, cancel flag and token for the handler to inspect without
        ' reading Result.
        MyBase.New(exception, cancelled, userState)
        ' Later writes to element 0 by the array's creator change what Result reports.
        Me.results = results
    End Sub
    
    ''' <summary>
    ''' A String element converts by its text: "True" gives True, while "yes" raises
    ''' InvalidCastException.
    ''' </summary>
    Public ReadOnly Property Result() As Boolean
        Get
            ' The error is reported before cancellation.
            Me.RaiseExceptionIfNecessary
            ' Nothing converts to False.
            Return CType(Me.results(0),Boolean)
        End Get
    End Property
End Class

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.9032.0")>  _
Public Delegate Sub ConsultaDMRemesaCompletedEventHandler(ByVal sender As Object, ByVal e As ConsultaDMRemesaCompletedEventArgs)

<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.9032.0"),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code")>  _
Partial Public Class ConsultaDMRemesaCompletedEventArgs
    Inherits System.ComponentModel.AsyncCompletedEventArgs
    
    ''' <summary>
    ''' Holds a DataSet at index 0.
    ''' </summary>
    Private results() As Object
    
    ''' <summary>
    ''' Completion arguments holding a DataSet at index 0.
    ''' </summary>
    Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
        ' The base constructor runs first and stores the state Result checks.
        MyBase.New(exception, cancelled, userState)
        ' Only index 0 is read; extra elements are ignored.
        Me.results = results
    End Sub
    
    ''' <summary>
    ''' The DataSet is not copied, so modifying the returned one changes the stored one.
    ''' </summary>
    Public ReadOnly Property Result() As System.Data.DataSet
        Get
            ' Throws on failure or cancellation before the cast.
            Me.RaiseExceptionIfNecessary
            ' Nothing passes through unchanged.
            Return CType(Me.results(0),System.Data.DataSet)
        End Get
    End Property
End Class

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.9032.0")>  _
Public Delegate Sub FindDispositivoXidCompletedEventHandler(ByVal sender As Object, ByVal e As FindDispositivoXidCompletedEventArgs)

<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.9032.0"),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code")>  _
Partial Public Class FindDispositivoXidCompletedEventArgs
    Inherits System.ComponentModel.AsyncCompletedEventArgs
    
    ''' <summary>
    ''' Holds a DataSet at index 0.
    ''' </summary>
    Private results() As Object
    
    ''' <summary>
    ''' Completion arguments with a DataSet at index 0.
    ''' </summary>
    Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
        ' userState is passed back unchanged as UserState.
        MyBase.New(exception, cancelled, userState)
        ' The array is stored exactly as passed, with no length check.
        Me.results = results
    End Sub
    
    ''' <summary>
    ''' A non-DataSet element raises InvalidCastException, but only after a successful completion.
    ''' </summary>
    Public ReadOnly Property Result() As System.Data.DataSet
        Get
            ' The check is repeated each time Result is read.
            Me.RaiseExceptionIfNecessary
            ' Nothing passes through unchanged.
            Return CType(Me.results(0),System.Data.DataSet)
        End Get
    End Property
End Class

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.9032.0")>  _
Public Delegate Sub SaveArchivosGeneradosCompletedEventHandler(ByVal sender As Object, ByVal e As SaveArchivosGeneradosCompletedEventArgs)

<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.9032.0"),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code")>  _
Partial Public Class SaveArchivosGeneradosCompletedEventArgs
    Inherits System.ComponentModel.AsyncCompletedEventArgs
    
    ''' <summary>
    ''' Holds a Boolean at index 0.
    ''' </summary>
    Private results() As Object
    
    ''' <summary>
    ''' Boolean completion arguments. results is stored without checks.
    ''' </summary>
    Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
        ' A recorded error or cancellation overrides any value in results.
        MyBase.New(exception, cancelled, userState)
        ' With results = {False}, Result returns False, the same as with results = {Nothing}.
        Me.results = results
    End Sub
    
    ''' <summary>
    ''' Numbers convert by value: a Double 0.0 gives False and -1 gives True.
    ''' </summary>
    Public ReadOnly Property Result() As Boolean
        Get
            ' A failure throws TargetInvocationException here instead of returning False.
            Me.RaiseExceptionIfNecessary
            ' Nothing converts to False, so an absent outcome reads as a failed save.
            Return CType(Me.results(0),Boolean)
        End Get
    End Property
End Class

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.9032.0")>  _
Public Delegate Sub SaveArchivosGeneradosRemesasCompletedEventHandler(ByVal sender As Object, ByVal e As SaveArchivosGeneradosRemesasCompletedEventArgs)

<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.9032.0"),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code")>  _
Partial Public Class SaveArchivosGeneradosRemesasCompletedEventArgs
    Inherits System.ComponentModel.AsyncCompletedEventArgs
    
    ''' <summary>
    ''' Holds a Boolean at index 0.
    ''' </summary>
    Private results() As Object
    
    ''' <summary>
    ''' Boolean completion arguments for another call of the same shape.
    ''' </summary>
    Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
        ' Completion state is only stored here; nothing is thrown until Result is read.
        MyBase.New(exception, cancelled, userState)
        ' The array is shared with its creator rather than copied.
        Me.results = results
    End Sub
    
    ''' <summary>
    ''' Read-only, so handlers cannot alter the stored outcome through it.
    ''' </summary>
    Public ReadOnly Property Result() As Boolean
        Get
            ' Cancellation alone makes this throw InvalidOperationException.
            Me.RaiseExceptionIfNecessary
            ' Nothing converts to False.
            Return CType(Me.results(0),Boolean)
        End Get
    End Property
End Class

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.9032.0")>  _
Public Delegate Sub GetLoteTypeCompletedEventHandler(ByVal sender As Object, ByVal e As GetLoteTypeCompletedEventArgs)

<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.9032.0"),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code")>  _
Partial Public Class GetLoteTypeCompletedEventArgs
    Inherits System.ComponentModel.AsyncCompletedEventArgs
    
    ''' <summary>
    ''' Holds a DataSet at index 0.
    ''' </summary>
    Private results() As Object
    
    ''' <summary>
    ''' DataSet completion arguments built only within this assembly.
    ''' </summary>
    Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
        ' Stores the state that decides whether Result returns or throws.
        MyBase.New(exception, cancelled, userState)
        ' Index 0 holds the DataSet.
        Me.results = results
    End Sub
    
    ''' <summary>
    ''' No table count is checked, so an empty DataSet comes back as is.
    ''' </summary>
    Public ReadOnly Property Result() As System.Data.DataSet
        Get
            ' Throws before the cast on failure or cancellation.
            Me.RaiseExceptionIfNecessary
            ' Nothing passes through unchanged.
            Return CType(Me.results(0),System.Data.DataSet)
        End Get
    End Property
End Class

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.9032.0")>  _
Public Delegate Sub GetCatalogoTareaCompletedEventHandler(ByVal sender As Object, ByVal e As GetCatalogoTareaCompletedEventArgs)

<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.9032.0"),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code")>  _
Partial Public Class GetCatalogoTareaCompletedEventArgs
    Inherits System.ComponentModel.AsyncCompletedEventArgs
    
    ''' <summary>
    ''' Holds a DataSet at index 0.
    ''' </summary>
    Private results() As Object
    
    ''' <summary>
    ''' DataSet completion arguments; only code in this assembly can construct them.
    ''' </summary>
    Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
        ' The base state is fixed here and never changes afterwards.
        MyBase.New(exception, cancelled, userState)
        ' The array is stored as passed; its contents are read only when Result is.
        Me.results = results
    End Sub
    
    ''' <summary>
    ''' A typed DataSet subclass passes the cast as is.
    ''' </summary>
    Public ReadOnly Property Result() As System.Data.DataSet
        Get
            ' Any recorded error is rethrown wrapped in TargetInvocationException.
            Me.RaiseExceptionIfNecessary
            ' Nothing passes through unchanged.
            Return CType(Me.results(0),System.Data.DataSet)
        End Get
    End Property
End Class

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.9032.0")>  _
Public Delegate Sub GetCatalogoTarea1CompletedEventHandler(ByVal sender As Object, ByVal e As GetCatalogoTarea1CompletedEventArgs)

<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.9032.0"),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code")>  _
Partial Public Class GetCatalogoTarea1CompletedEventArgs
    Inherits System.ComponentModel.AsyncCompletedEventArgs
    
    ''' <summary>
    ''' Holds a DataSet at index 0; same layout as the class above it.
    ''' </summary>
    Private results() As Object
    
    ''' <summary>
    ''' Same constructor as the class above.
    ''' </summary>
    Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
        ' userState comes back through UserState.
        MyBase.New(exception, cancelled, userState)
        ' The array reference is retained, so index 0 is resolved at each read.
        Me.results = results
    End Sub
    
    ''' <summary>
    ''' Every reader is handed the same instance.
    ''' </summary>
    Public ReadOnly Property Result() As System.Data.DataSet
        Get
            ' The error takes precedence over cancellation here.
            Me.RaiseExceptionIfNecessary
            ' Nothing passes through unchanged.
            Return CType(Me.results(0),System.Data.DataSet)
        End Get
    End Property
End Class

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.9032.0")>  _
Public Delegate Sub FindMonedaCompletedEventHandler(ByVal sender As Object, ByVal e As FindMonedaCompletedEventArgs)

<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.9032.0"),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code")>  _
Partial Public Class FindMonedaCompletedEventArgs
    Inherits System.ComponentModel.AsyncCompletedEventArgs
    
    ''' <summary>
    ''' Holds a DataSet at index 0.
    ''' </summary>
    Private results() As Object
    
    ''' <summary>
    ''' DataSet completion arguments.
    ''' </summary>
    Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
        ' Stores the state that Result consults before reading results.
        MyBase.New(exception, cancelled, userState)
        ' Only element 0 is read.
        Me.results = results
    End Sub
    
    ''' <summary>
    ''' Each read repeats the check and the cast; no result is cached.
    ''' </summary>
    Public ReadOnly Property Result() As System.Data.DataSet
        Get
            ' A handler that tests e.Error first avoids this throw.
            Me.RaiseExceptionIfNecessary
            ' Nothing passes through unchanged.
            Return CType(Me.results(0),System.Data.DataSet)
        End Get
    End Property
End Class

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.9032.0")>  _
Public Delegate Sub GetInfoSucursalCompletedEventHandler(ByVal sender As Object, ByVal e As GetInfoSucursalCompletedEventArgs)

<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.9032.0"),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code")>  _
Partial Public Class GetInfoSucursalCompletedEventArgs
    Inherits System.ComponentModel.AsyncCompletedEventArgs
    
    ''' <summary>
    ''' Holds a DataSet at index 0.
    ''' </summary>
    Private results() As Object
    
    ''' <summary>
    ''' DataSet completion arguments. Nothing is validated at construction.
    ''' </summary>
    Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
        ' The base state is set first, as VB requires.
        MyBase.New(exception, cancelled, userState)
        ' The array is shared with its creator.
        Me.results = results
    End Sub
    
    ''' <summary>
    ''' A DataSet with no tables still reads as non-Nothing.
    ''' </summary>
    Public ReadOnly Property Result() As System.Data.DataSet
        Get
            ' Throws on failure before any index is read.
            Me.RaiseExceptionIfNecessary
            ' Nothing passes through unchanged.
            Return CType(Me.results(0),System.Data.DataSet)
        End Get
    End Property
End Class

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.9032.0")>  _
Public Delegate Sub ContestaImagenURLCompletedEventHandler(ByVal sender As Object, ByVal e As ContestaImagenURLCompletedEventArgs)

<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.9032.0"),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code")>  _
Partial Public Class ContestaImagenURLCompletedEventArgs
    Inherits System.ComponentModel.AsyncCompletedEventArgs
    
    ''' <summary>
    ''' Holds the image bytes at index 0.
    ''' </summary>
    Private results() As Object
    
    ''' <summary>
    ''' Arguments for a call that returns bytes. A Nothing array is harmless when exception is set.
    ''' </summary>
    Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
        ' The error stored here is what Result rethrows, wrapped.
        MyBase.New(exception, cancelled, userState)
        ' Neither the array nor the byte array inside it is copied.
        Me.results = results
    End Sub
    
    ''' <summary>
    ''' An element of a type other than Byte() raises InvalidCastException. A zero-length Byte() is
    ''' returned as is, which is different from Nothing.
    ''' </summary>
    Public ReadOnly Property Result() As Byte()
        Get
            ' Throws on failure or cancellation, so a returned array always comes from a
            ' completed call.
            Me.RaiseExceptionIfNecessary
            ' The array is returned without copying, so writing into it changes what later
            ' reads see. A Nothing element gives Nothing, not an empty array.
            Return CType(Me.results(0),Byte())
        End Get
    End Property
End Class

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.9032.0")>  _
Public Delegate Sub ContestaImagenRemesasURLCompletedEventHandler(ByVal sender As Object, ByVal e As ContestaImagenRemesasURLCompletedEventArgs)

<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.9032.0"),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code")>  _
Partial Public Class ContestaImagenRemesasURLCompletedEventArgs
    Inherits System.ComponentModel.AsyncCompletedEventArgs
    
    ''' <summary>
    ''' Holds the image bytes at index 0.
    ''' </summary>
    Private results() As Object
    
    ''' <summary>
    ''' Same byte-array layout as the class above.
    ''' </summary>
    Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
        ' The base state is recorded first.
        MyBase.New(exception, cancelled, userState)
        ' The array is stored without copying.
        Me.results = results
    End Sub
    
    ''' <summary>
    ''' Handlers should check for both Nothing and Length = 0 before using the bytes.
    ''' </summary>
    Public ReadOnly Property Result() As Byte()
        Get
            ' A failed call throws here instead of returning bytes.
            Me.RaiseExceptionIfNecessary
            ' The same array is shared with every reader, and Nothing passes through as
            ' Nothing.
            Return CType(Me.results(0),Byte())
        End Get
    End Property
End Class

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.9032.0")>  _
Public Delegate Sub EliminarArchivoCifLoteCompletedEventHandler(ByVal sender As Object, ByVal e As EliminarArchivoCifLoteCompletedEventArgs)

<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.9032.0"),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code")>  _
Partial Public Class EliminarArchivoCifLoteCompletedEventArgs
    Inherits System.ComponentModel.AsyncCompletedEventArgs
    
    ''' <summary>
    ''' Holds a Boolean at index 0.
    ''' </summary>
    Private results() As Object
    
    ''' <summary>
    ''' Boolean completion arguments.
    ''' </summary>
    Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
        ' Cancellation recorded here turns each Result read into an InvalidOperationException.
        MyBase.New(exception, cancelled, userState)
        ' The array is stored exactly as passed.
        Me.results = results
    End Sub
    
    ''' <summary>
    ''' Read-only; the value is converted on each read.
    ''' </summary>
    Public ReadOnly Property Result() As Boolean
        Get
            ' A thrown TargetInvocationException carries the call's error as InnerException.
            Me.RaiseExceptionIfNecessary
            ' Nothing converts to False.
            Return CType(Me.results(0),Boolean)
        End Get
    End Property
End Class

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.9032.0")>  _
Public Delegate Sub Get_ConChequesCentralizadoraCompletedEventHandler(ByVal sender As Object, ByVal e As Get_ConChequesCentralizadoraCompletedEventArgs)

<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.9032.0"),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code")>  _
Partial Public Class Get_ConChequesCentralizadoraCompletedEventArgs
    Inherits System.ComponentModel.AsyncCompletedEventArgs
    
    ''' <summary>
    ''' Holds a DataSet at index 0.
    ''' </summary>
    Private results() As Object
    
    ''' <summary>
    ''' DataSet completion arguments.
    ''' </summary>
    Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
        ' The error and cancel state recorded here govern every Result read.
        MyBase.New(exception, cancelled, userState)
        ' Index 0 holds the DataSet.
        Me.results = results
    End Sub
    
    ''' <summary>
    ''' Edits to the returned DataSet persist in the stored instance.
    ''' </summary>
    Public ReadOnly Property Result() As System.Data.DataSet
        Get
            ' Throws before the cast on a failed or cancelled call.
            Me.RaiseExceptionIfNecessary
            ' Nothing passes through unchanged.
            Return CType(Me.results(0),System.Data.DataSet)
        End Get
    End Property
End Class

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.9032.0")>  _
Public Delegate Sub ConsultaTotalesLotesUserIDXSucursalCompletedEventHandler(ByVal sender As Object, ByVal e As ConsultaTotalesLotesUserIDXSucursalCompletedEventArgs)

<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.9032.0"),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code")>  _
Partial Public Class ConsultaTotalesLotesUserIDXSucursalCompletedEventArgs
    Inherits System.ComponentModel.AsyncCompletedEventArgs
    
    ''' <summary>
    ''' Holds a DataSet at index 0.
    ''' </summary>
    Private results() As Object
    
    ''' <summary>
    ''' DataSet completion arguments.
    ''' </summary>
    Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
        ' The base call comes first, as VB requires.
        MyBase.New(exception, cancelled, userState)
        ' Later writes to the array by its creator are seen by Result.
        Me.results = results
    End Sub
    
    ''' <summary>
    ''' An empty DataSet is a successful result, distinct from Nothing.
    ''' </summary>
    Public ReadOnly Property Result() As System.Data.DataSet
        Get
            ' The error is reported before cancellation.
            Me.RaiseExceptionIfNecessary
            ' Nothing passes through unchanged.
            Return CType(Me.results(0),System.Data.DataSet)
        End Get
    End Property
End Class

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.9032.0")>  _
Public Delegate Sub ConsultaTotalesLotesUserIDXSucursal1CompletedEventHandler(ByVal sender As Object, ByVal e As ConsultaTotalesLotesUserIDXSucursal1CompletedEventArgs)

<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.9032.0"),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code")>  _
Partial Public Class ConsultaTotalesLotesUserIDXSucursal1CompletedEventArgs
    Inherits System.ComponentModel.AsyncCompletedEventArgs
    
    ''' <summary>
    ''' Holds a DataSet at index 0; same layout as the class above it.
    ''' </summary>
    Private results() As Object
    
    ''' <summary>
    ''' Same shape as the class above it.
    ''' </summary>
    Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
        ' userState is returned as UserState.
        MyBase.New(exception, cancelled, userState)
        ' Only index 0 is read.
        Me.results = results
    End Sub
    
    ''' <summary>
    ''' A typed subclass of DataSet passes the cast.
    ''' </summary>
    Public ReadOnly Property Result() As System.Data.DataSet
        Get
            ' The check is repeated on each read.
            Me.RaiseExceptionIfNecessary
            ' Nothing passes through unchanged.
            Return CType(Me.results(0),System.Data.DataSet)
        End Get
    End Property
End Class

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.9032.0")>  _
Public Delegate Sub MarcaDevolucionesChequesCompletedEventHandler(ByVal sender As Object, ByVal e As MarcaDevolucionesChequesCompletedEventArgs)

<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.9032.0"),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code")>  _
Partial Public Class MarcaDevolucionesChequesCompletedEventArgs
    Inherits System.ComponentModel.AsyncCompletedEventArgs
    
    ''' <summary>
    ''' Holds a DataSet at index 0.
    ''' </summary>
    Private results() As Object
    
    ''' <summary>
    ''' DataSet completion arguments.
    ''' </summary>
    Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
        ' Stores the state that Result checks.
        MyBase.New(exception, cancelled, userState)
        ' No copy of the array is made.
        Me.results = results
    End Sub
    
    ''' <summary>
    ''' Check Tables.Count before reading Tables(0) in a handler.
    ''' </summary>
    Public ReadOnly Property Result() As System.Data.DataSet
        Get
            ' Throws on failure before the cast.
            Me.RaiseExceptionIfNecessary
            ' Nothing passes through, and the instance is shared by all readers.
            Return CType(Me.results(0),System.Data.DataSet)
        End Get
    End Property
End Class

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.9032.0")>  _
Public Delegate Sub EsUsuarioCentralizadoraCompletedEventHandler(ByVal sender As Object, ByVal e As EsUsuarioCentralizadoraCompletedEventArgs)

<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.9032.0"),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code")>  _
Partial Public Class EsUsuarioCentralizadoraCompletedEventArgs
    Inherits System.ComponentModel.AsyncCompletedEventArgs
    
    ''' <summary>
    ''' Holds a DataSet at index 0.
    ''' </summary>
    Private results() As Object
    
    ''' <summary>
    ''' DataSet completion arguments.
    ''' </summary>
    Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
        ' The base state is fixed here.
        MyBase.New(exception, cancelled, userState)
        ' The array is stored as passed.
        Me.results = results
    End Sub
    
    ''' <summary>
    ''' A non-DataSet element raises InvalidCastException, but only after a successful completion.
    ''' </summary>
    Public ReadOnly Property Result() As System.Data.DataSet
        Get
            ' Testing e.Error and e.Cancelled first avoids this throw.
            Me.RaiseExceptionIfNecessary
            ' Nothing passes through unchanged.
            Return CType(Me.results(0),System.Data.DataSet)
        End Get
    End Property
End Class

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.9032.0")>  _
Public Delegate Sub ContestaImagenChequeCompletedEventHandler(ByVal sender As Object, ByVal e As ContestaImagenChequeCompletedEventArgs)

<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.9032.0"),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code")>  _
Partial Public Class ContestaImagenChequeCompletedEventArgs
    Inherits System.ComponentModel.AsyncCompletedEventArgs
    
    ''' <summary>
    ''' Holds an ArchivoCIICheques object at index 0.
    ''' </summary>
    Private results() As Object
    
    ''' <summary>
    ''' Completion arguments whose value is an ArchivoCIICheques object.
    ''' </summary>
    Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
        ' The base call runs first and records the state that Result checks.
        MyBase.New(exception, cancelled, userState)
        ' The object handed out by Result is the very one in this array.
        Me.results = results
    End Sub
    
    ''' <summary>
    ''' The stored object is returned without copying, so changes made by one handler show in later
    ''' reads.
    ''' </summary>
    Public ReadOnly Property Result() As ArchivoCIICheques
        Get
            ' Throws on failure or cancellation before the cast.
            Me.RaiseExceptionIfNecessary
            ' Nothing passes through as Nothing; an object of any other type raises
            ' InvalidCastException.
            Return CType(Me.results(0),ArchivoCIICheques)
        End Get
    End Property
End Class

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.9032.0")>  _
Public Delegate Sub ContestaImagenChequeToPDFCompletedEventHandler(ByVal sender As Object, ByVal e As ContestaImagenChequeToPDFCompletedEventArgs)

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.9032.0"),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code")>  _
Public Class ContestaImagenChequeToPDFCompletedEventArgs
    Inherits System.ComponentModel.AsyncCompletedEventArgs
    
    ''' <summary>
    ''' Element 0 holds the value exposed by Result, and it is read only after the error check
    ''' passes.
    ''' </summary>
    Private results() As Object
    
    ''' <summary>
    ''' Outside code cannot create these arguments; only code in this assembly builds them with the
    ''' outcome of a call.
    ''' </summary>
    Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
        MyBase.New(exception, cancelled, userState)
        Me.results = results
    End Sub
    
    '''<remarks/>
    Public ReadOnly Property Result() As ArchivoCIICheques
        Get
            ' On failure this throws TargetInvocationException wrapping the call's error; on
            ' cancellation it throws InvalidOperationException.
            Me.RaiseExceptionIfNecessary
            ' A reference cast: Nothing stays Nothing, and an object of an unrelated type raises
            ' InvalidCastException.
            Return CType(Me.results(0),ArchivoCIICheques)
        End Get
    End Property
End Class

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.9032.0")>  _
Public Delegate Sub ContestaImagenChequeCifradoCompletedEventHandler(ByVal sender As Object, ByVal e As ContestaImagenChequeCifradoCompletedEventArgs)

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.9032.0"),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code")>  _
Public Class ContestaImagenChequeCifradoCompletedEventArgs
    Inherits System.ComponentModel.AsyncCompletedEventArgs
    
    ''' <summary>
    ''' Holds the returned object at index 0. The array is not copied from the constructor argument.
    ''' </summary>
    Private results() As Object
    
    Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
        ' Records the completion state first; Result consults it on every read.
        MyBase.New(exception, cancelled, userState)
        Me.results = results
    End Sub
    
    '''<remarks/>
    Public ReadOnly Property Result() As ChequeCII
        Get
            ' Ensures that any value handed out comes from a call that neither failed nor was
            ' cancelled.
            Me.RaiseExceptionIfNecessary
            ' Beyond the type check there is no conversion, so the handler receives the exact
            ' instance stored in the array.
            Return CType(Me.results(0),ChequeCII)
        End Get
    End Property
End Class

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.9032.0")>  _
Public Delegate Sub Get_CatMotivosDevCompletedEventHandler(ByVal sender As Object, ByVal e As Get_CatMotivosDevCompletedEventArgs)

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.9032.0"),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code")>  _
Public Class Get_CatMotivosDevCompletedEventArgs
    Inherits System.ComponentModel.AsyncCompletedEventArgs
    
    ''' <summary>
    ''' Element 0 carries the DataSet, and only that slot is read.
    ''' </summary>
    Private results() As Object
    
    ''' <summary>
    ''' exception Nothing with cancelled False marks a successful call, the only state in which
    ''' Result returns.
    ''' </summary>
    Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
        MyBase.New(exception, cancelled, userState)
        Me.results = results
    End Sub
    
    '''<remarks/>
    Public ReadOnly Property Result() As System.Data.DataSet
        Get
            ' Handlers that prefer not to catch can test e.Error IsNot Nothing and e.Cancelled
            ' before reading Result.
            Me.RaiseExceptionIfNecessary
            ' A Nothing element yields Nothing. A handler that reads Tables on it raises
            ' NullReferenceException, so test for Nothing first.
            Return CType(Me.results(0),System.Data.DataSet)
        End Get
    End Property
End Class

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.9032.0")>  _
Public Delegate Sub SaveReceiptCompletedEventHandler(ByVal sender As Object, ByVal e As SaveReceiptCompletedEventArgs)

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.9032.0"),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code")>  _
Public Class SaveReceiptCompletedEventArgs
    Inherits System.ComponentModel.AsyncCompletedEventArgs
    
    ''' <summary>
    ''' Element 0 holds a numeric outcome that Result reads as Long.
    ''' </summary>
    Private results() As Object
    
    ''' <summary>
    ''' The outcome is stored as Object, and the Long conversion is deferred to each Result read.
    ''' </summary>
    Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
        MyBase.New(exception, cancelled, userState)
        Me.results = results
    End Sub
    
    '''<remarks/>
    Public ReadOnly Property Result() As Long
        Get
            ' A handler wrapping this read in Try can catch TargetInvocationException and use
            ' InnerException to reach the call's own error.
            Me.RaiseExceptionIfNecessary
            ' VB conversion rules apply: Nothing gives 0, an Integer 7 widens to 7, a String "123"
            ' parses to 123, and a Double 3.5 rounds to 4 under banker's rounding.
            Return CType(Me.results(0),Long)
        End Get
    End Property
End Class

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.9032.0")>  _
Public Delegate Sub SaveReceiptDetRegCompletedEventHandler(ByVal sender As Object, ByVal e As SaveReceiptDetRegCompletedEventArgs)

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.9032.0"),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code")>  _
Public Class SaveReceiptDetRegCompletedEventArgs
    Inherits System.ComponentModel.AsyncCompletedEventArgs
    
    ''' <summary>
    ''' Same single-slot layout as the other Long results.
    ''' </summary>
    Private results() As Object
    
    Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
        ' Keeps the cancellation flag that turns every Result read into an
        ' InvalidOperationException.
        MyBase.New(exception, cancelled, userState)
        Me.results = results
    End Sub
    
    '''<remarks/>
    Public ReadOnly Property Result() As Long
        Get
            ' Throws before indexing, so a Nothing results array on a failed call never causes a
            ' NullReferenceException here.
            Me.RaiseExceptionIfNecessary
            ' A zero here may be either a returned 0 or a Nothing element, since Nothing converts
            ' to 0.
            Return CType(Me.results(0),Long)
        End Get
    End Property
End Class

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.9032.0")>  _
Public Delegate Sub SaveItemCompletedEventHandler(ByVal sender As Object, ByVal e As SaveItemCompletedEventArgs)

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.9032.0"),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code")>  _
Public Class SaveItemCompletedEventArgs
    Inherits System.ComponentModel.AsyncCompletedEventArgs
    
    ''' <summary>
    ''' Element 0 holds the value; no other index is read.
    ''' </summary>
    Private results() As Object
    
    ''' <summary>
    ''' Only code in this assembly can construct these, so each array comes from the code that
    ''' completes the call.
    ''' </summary>
    Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
        MyBase.New(exception, cancelled, userState)
        Me.results = results
    End Sub
    
    '''<remarks/>
    Public ReadOnly Property Result() As Long
        Get
            ' This check is repeated on every read, so reading Result twice after a failure throws
            ' twice.
            Me.RaiseExceptionIfNecessary
            ' A Decimal or Double beyond the Long range raises OverflowException rather than
            ' wrapping around, and a String "abc" raises InvalidCastException.
            Return CType(Me.results(0),Long)
        End Get
    End Property
End Class

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.9032.0")>  _
Public Delegate Sub SaveItemEncDepCompletedEventHandler(ByVal sender As Object, ByVal e As SaveItemEncDepCompletedEventArgs)

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.9032.0"),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code")>  _
Public Class SaveItemEncDepCompletedEventArgs
    Inherits System.ComponentModel.AsyncCompletedEventArgs
    
    ''' <summary>
    ''' Stores the Long outcome as Object in index 0.
    ''' </summary>
    Private results() As Object
    
    Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
        ' The base call comes first, as a VB constructor requires. It records the state Result
        ' checks.
        MyBase.New(exception, cancelled, userState)
        Me.results = results
    End Sub
    
    '''<remarks/>
    Public ReadOnly Property Result() As Long
        Get
            ' Cancellation is tested only when no error is recorded.
            Me.RaiseExceptionIfNecessary
            ' Under VB rules a Boolean True element converts to -1 and False to 0.
            Return CType(Me.results(0),Long)
        End Get
    End Property
End Class

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.9032.0")>  _
Public Delegate Sub SaveItemDetRegCompletedEventHandler(ByVal sender As Object, ByVal e As SaveItemDetRegCompletedEventArgs)

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.9032.0"),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code")>  _
Public Class SaveItemDetRegCompletedEventArgs
    Inherits System.ComponentModel.AsyncCompletedEventArgs
    
    ''' <summary>
    ''' Single Long outcome at index 0.
    ''' </summary>
    Private results() As Object
    
    ''' <summary>
    ''' userState comes back as UserState, so a handler can tell concurrent calls apart.
    ''' </summary>
    Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
        MyBase.New(exception, cancelled, userState)
        Me.results = results
    End Sub
    
    '''<remarks/>
    Public ReadOnly Property Result() As Long
        Get
            ' Ensures the Long below comes from a completed call.
            Me.RaiseExceptionIfNecessary
            ' An Integer element widens to Long without loss: 2147483647 stays 2147483647.
            Return CType(Me.results(0),Long)
        End Get
    End Property
End Class

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.9032.0")>  _
Public Delegate Sub GetReceiptFechaCompletedEventHandler(ByVal sender As Object, ByVal e As GetReceiptFechaCompletedEventArgs)

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.9032.0"),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code")>  _
Public Class GetReceiptFechaCompletedEventArgs
    Inherits System.ComponentModel.AsyncCompletedEventArgs
    
    ''' <summary>
    ''' Index 0 is the DataSet slot.
    ''' </summary>
    Private results() As Object
    
    ''' <summary>
    ''' Nothing in results is copied or checked here.
    ''' </summary>
    Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
        MyBase.New(exception, cancelled, userState)
        Me.results = results
    End Sub
    
    '''<remarks/>
    Public ReadOnly Property Result() As System.Data.DataSet
        Get
            ' Throws TargetInvocationException on a recorded error, keeping the original exception
            ' as InnerException.
            Me.RaiseExceptionIfNecessary
            ' A typed DataSet subclass passes this cast unchanged; any non-DataSet object raises
            ' InvalidCastException.
            Return CType(Me.results(0),System.Data.DataSet)
        End Get
    End Property
End Class

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.9032.0")>  _
Public Delegate Sub GetArcTransmitidoCompletedEventHandler(ByVal sender As Object, ByVal e As GetArcTransmitidoCompletedEventArgs)

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.9032.0"),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code")>  _
Public Class GetArcTransmitidoCompletedEventArgs
    Inherits System.ComponentModel.AsyncCompletedEventArgs
    
    ''' <summary>
    ''' DataSet at index 0. The array reference is shared with whoever called the constructor.
    ''' </summary>
    Private results() As Object
    
    Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
        ' The base records the state that decides whether Result returns or throws.
        MyBase.New(exception, cancelled, userState)
        Me.results = results
    End Sub
    
    '''<remarks/>
    Public ReadOnly Property Result() As System.Data.DataSet
        Get
            ' Cancellation with no error throws InvalidOperationException here.
            Me.RaiseExceptionIfNecessary
            ' A successful call that found no data may still return a DataSet with no tables,
            ' which is different from Nothing.
            Return CType(Me.results(0),System.Data.DataSet)
        End Get
    End Property
End Class

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.9032.0")>  _
Public Delegate Sub GetDetAdendoCompletedEventHandler(ByVal sender As Object, ByVal e As GetDetAdendoCompletedEventArgs)

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.9032.0"),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code")>  _
Public Class GetDetAdendoCompletedEventArgs
    Inherits System.ComponentModel.AsyncCompletedEventArgs
    
    ''' <summary>
    ''' Holds the DataSet outcome; only element 0 is used.
    ''' </summary>
    Private results() As Object
    
    ''' <summary>
    ''' Friend constructor, so handlers outside this assembly can only read these values.
    ''' </summary>
    Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
        MyBase.New(exception, cancelled, userState)
        Me.results = results
    End Sub
    
    '''<remarks/>
    Public ReadOnly Property Result() As System.Data.DataSet
        Get
            ' Check e.Error and e.Cancelled first to read without a Try block.
            Me.RaiseExceptionIfNecessary
            ' Returns the stored reference, so two reads give the same object and an Is comparison
            ' between them is True.
            Return CType(Me.results(0),System.Data.DataSet)
        End Get
    End Property
End Class

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.9032.0")>  _
Public Delegate Sub GetAcuseReciboCompletedEventHandler(ByVal sender As Object, ByVal e As GetAcuseReciboCompletedEventArgs)

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.9032.0"),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code")>  _
Public Class GetAcuseReciboCompletedEventArgs
    Inherits System.ComponentModel.AsyncCompletedEventArgs
    
    ''' <summary>
    ''' Element 0 carries the DataSet result.
    ''' </summary>
    Private results() As Object
    
    ''' <summary>
    ''' All four parameters are stored, and none is validated.
    ''' </summary>
    Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
        MyBase.New(exception, cancelled, userState)
        Me.results = results
    End Sub
    
    '''<remarks/>
    Public ReadOnly Property Result() As System.Data.DataSet
        Get
            ' No result is exposed unless the call completed without error or cancellation.
            Me.RaiseExceptionIfNecessary
            ' A Nothing element gives Nothing; test it before reading Tables, or the handler
            ' raises NullReferenceException.
            Return CType(Me.results(0),System.Data.DataSet)
        End Get
    End Property
End Class

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.9032.0")>  _
Public Delegate Sub GetAcuseRemesasCompletedEventHandler(ByVal sender As Object, ByVal e As GetAcuseRemesasCompletedEventArgs)

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.9032.0"),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code")>  _
Public Class GetAcuseRemesasCompletedEventArgs
    Inherits System.ComponentModel.AsyncCompletedEventArgs
    
    ''' <summary>
    ''' The DataSet at index 0 is read on demand.
    ''' </summary>
    Private results() As Object
    
    Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
        ' The error stored here is kept until a Result read rethrows it, wrapped.
        MyBase.New(exception, cancelled, userState)
        Me.results = results
    End Sub
    
    '''<remarks/>
    Public ReadOnly Property Result() As System.Data.DataSet
        Get
            ' A failed call throws here, so no DataSet is handed out from a failure.
            Me.RaiseExceptionIfNecessary
            ' Edits to the returned DataSet are made on the stored instance and show in any later
            ' read.
            Return CType(Me.results(0),System.Data.DataSet)
        End Get
    End Property
End Class

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.9032.0")>  _
Public Delegate Sub GetCashLetterCompletedEventHandler(ByVal sender As Object, ByVal e As GetCashLetterCompletedEventArgs)

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.9032.0"),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code")>  _
Public Class GetCashLetterCompletedEventArgs
    Inherits System.ComponentModel.AsyncCompletedEventArgs
    
    ''' <summary>
    ''' DataSet slot at index 0.
    ''' </summary>
    Private results() As Object
    
    ''' <summary>
    ''' Builds the completion arguments; nothing is converted yet.
    ''' </summary>
    Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
        MyBase.New(exception, cancelled, userState)
        Me.results = results
    End Sub
    
    '''<remarks/>
    Public ReadOnly Property Result() As System.Data.DataSet
        Get
            ' The base check gives the error priority over cancellation.
            Me.RaiseExceptionIfNecessary
            ' A reference cast only: nothing is copied or merged, and an unrelated type raises
            ' InvalidCastException.
            Return CType(Me.results(0),System.Data.DataSet)
        End Get
    End Property
End Class

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.9032.0")>  _
Public Delegate Sub GetRechazosRemesasCompletedEventHandler(ByVal sender As Object, ByVal e As GetRechazosRemesasCompletedEventArgs)

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.9032.0"),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code")>  _
Public Class GetRechazosRemesasCompletedEventArgs
    Inherits System.ComponentModel.AsyncCompletedEventArgs
    
    ''' <summary>
    ''' Index 0 holds the DataSet. The field is assigned only in the constructor.
    ''' </summary>
    Private results() As Object
    
    Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
        ' Fixes the error and cancel state for the lifetime of this object.
        MyBase.New(exception, cancelled, userState)
        Me.results = results
    End Sub
    
    '''<remarks/>
    Public ReadOnly Property Result() As System.Data.DataSet
        Get
            ' A handler catching this throw finds the call's exception in InnerException.
            Me.RaiseExceptionIfNecessary
            ' An empty DataSet and Nothing are both possible after success, so check Tables.Count
            ' as well.
            Return CType(Me.results(0),System.Data.DataSet)
        End Get
    End Property
End Class

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.9032.0")>  _
Public Delegate Sub GetItemDetCompletedEventHandler(ByVal sender As Object, ByVal e As GetItemDetCompletedEventArgs)

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.9032.0"),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code")>  _
Public Class GetItemDetCompletedEventArgs
    Inherits System.ComponentModel.AsyncCompletedEventArgs
    
    ''' <summary>
    ''' The DataSet outcome is kept in element 0.
    ''' </summary>
    Private results() As Object
    
    ''' <summary>
    ''' Only code in this assembly can build these arguments.
    ''' </summary>
    Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
        MyBase.New(exception, cancelled, userState)
        Me.results = results
    End Sub
    
    '''<remarks/>
    Public ReadOnly Property Result() As System.Data.DataSet
        Get
            ' Each access repeats the check; no value is cached between reads.
            Me.RaiseExceptionIfNecessary
            ' Yields the stored DataSet as is, or Nothing if element 0 holds Nothing.
            Return CType(Me.results(0),System.Data.DataSet)
        End Get
    End Property
End Class

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.9032.0")>  _
Public Delegate Sub GetCashRechazadoCompletedEventHandler(ByVal sender As Object, ByVal e As GetCashRechazadoCompletedEventArgs)

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.9032.0"),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code")>  _
Public Class GetCashRechazadoCompletedEventArgs
    Inherits System.ComponentModel.AsyncCompletedEventArgs
    
    ''' <summary>
    ''' Element 0 holds the DataSet.
    ''' </summary>
    Private results() As Object
    
    Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
        ' Error, Cancelled and UserState can be inspected on the base without triggering the throw
        ' in Result.
        MyBase.New(exception, cancelled, userState)
        Me.results = results
    End Sub
    
    '''<remarks/>
    Public ReadOnly Property Result() As System.Data.DataSet
        Get
            ' Throws rather than return data from a failed or cancelled call.
            Me.RaiseExceptionIfNecessary
            ' A DataSet subclass is accepted as is by this cast.
            Return CType(Me.results(0),System.Data.DataSet)
        End Get
    End Property
End Class

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.9032.0")>  _
Public Delegate Sub ExisteDMRemesasCompletedEventHandler(ByVal sender As Object, ByVal e As ExisteDMRemesasCompletedEventArgs)

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.9032.0"),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code")>  _
Public Class ExisteDMRemesasCompletedEventArgs
    Inherits System.ComponentModel.AsyncCompletedEventArgs
    
    ''' <summary>
    ''' Element 0 holds the Boolean answer.
    ''' </summary>
    Private results() As Object
    
    ''' <summary>
    ''' The answer is stored as Object and converted on each Result read.
    ''' </summary>
    Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
        MyBase.New(exception, cancelled, userState)
        Me.results = results
    End Sub
    
    '''<remarks/>
    Public ReadOnly Property Result() As Boolean
        Get
            ' A False read below therefore always comes from a completed call.
            Me.RaiseExceptionIfNecessary
            ' Nothing converts to False, so a missing answer reads the same as a negative one; a
            ' String "yes" raises InvalidCastException.
            Return CType(Me.results(0),Boolean)
        End Get
    End Property
End Class

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.9032.0")>  _
Public Delegate Sub SaveDataImagesRecRemesasCompletedEventHandler(ByVal sender As Object, ByVal e As SaveDataImagesRecRemesasCompletedEventArgs)

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.9032.0"),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code")>  _
Public Class SaveDataImagesRecRemesasCompletedEventArgs
    Inherits System.ComponentModel.AsyncCompletedEventArgs
    
    ''' <summary>
    ''' Four slots are read: slot 0 as a DataSet by Result, and slots 1, 2 and 3 as Integers by Rep,
    ''' Errores and ErroresRechazos. With results = {ds, 10, 2, 1}, the reads give ds, 10, 2 and 1.
    ''' </summary>
    Private results() As Object
    
    ''' <summary>
    ''' There is no length check. An array shorter than four builds fine, and the failure surfaces
    ''' only when a property reads a missing index.
    ''' </summary>
    Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
        ' One error and cancel state covers all four properties, so either all four throw or all
        ' four read.
        MyBase.New(exception, cancelled, userState)
        ' The same array backs all four properties, and none of them copies or caches its element.
        Me.results = results
    End Sub
    
    '''<remarks/>
    Public ReadOnly Property Result() As System.Data.DataSet
        Get
            ' Every property repeats this check, so after a failure the first property read
            ' throws.
            Me.RaiseExceptionIfNecessary
            ' The properties are independent: Rep, Errores or ErroresRechazos can be read without
            ' reading Result first.
            Return CType(Me.results(0),System.Data.DataSet)
        End Get
    End Property
    
    '''<remarks/>
    Public ReadOnly Property Rep() As Integer
        Get
            ' Same check as Result; nothing is remembered between properties.
            Me.RaiseExceptionIfNecessary
            ' Reads index 1. With a two-element array this works, while Errores and
            ' ErroresRechazos raise IndexOutOfRangeException.
            Return CType(Me.results(1),Integer)
        End Get
    End Property
    
    '''<remarks/>
    Public ReadOnly Property Errores() As Integer
        Get
            ' A failure or cancellation throws here too, even if Rep was never read.
            Me.RaiseExceptionIfNecessary
            ' Reads index 2. A Nothing element converts to 0, the same as a count of zero.
            Return CType(Me.results(2),Integer)
        End Get
    End Property
    
    '''<remarks/>
    Public ReadOnly Property ErroresRechazos() As Integer
        Get
            ' Checked again on this read, as in the three other properties.
            Me.RaiseExceptionIfNecessary
            ' Reads index 3, the highest slot read, so an array of four elements is the shortest
            ' that serves every property.
            Return CType(Me.results(3),Integer)
        End Get
    End Property
End Class

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.9032.0")>  _
Public Delegate Sub UpdateDataImagesRecRemesasCompletedEventHandler(ByVal sender As Object, ByVal e As UpdateDataImagesRecRemesasCompletedEventArgs)

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.9032.0"),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code")>  _
Public Class UpdateDataImagesRecRemesasCompletedEventArgs
    Inherits System.ComponentModel.AsyncCompletedEventArgs
    
    ''' <summary>
    ''' Three slots are read: slot 0 as Boolean by Result, and slots 1 and 2 as Integers by rep and
    ''' erroresRec. With results = {True, 5, 0}, the reads give True, 5 and 0.
    ''' </summary>
    Private results() As Object
    
    ''' <summary>
    ''' An array shorter than three is accepted here; only reading a missing index fails.
    ''' </summary>
    Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
        ' A single completion state governs all three properties.
        MyBase.New(exception, cancelled, userState)
        ' All three properties index this one array.
        Me.results = results
    End Sub
    
    '''<remarks/>
    Public ReadOnly Property Result() As Boolean
        Get
            ' Throws before any slot is touched.
            Me.RaiseExceptionIfNecessary
            ' Nothing converts to False, as an Integer 0 does.
            Return CType(Me.results(0),Boolean)
        End Get
    End Property
    
    '''<remarks/>
    Public ReadOnly Property rep() As Integer
        Get
            ' The check is repeated on each property, so reading rep does not depend on Result
            ' being read first.
            Me.RaiseExceptionIfNecessary
            ' Reads index 1. A two-element array serves rep, but makes erroresRec raise
            ' IndexOutOfRangeException.
            Return CType(Me.results(1),Integer)
        End Get
    End Property
    
    '''<remarks/>
    Public ReadOnly Property erroresRec() As Integer
        Get
            ' Same check as the other two properties.
            Me.RaiseExceptionIfNecessary
            ' Reads index 2. A Long above the Integer range raises OverflowException rather than
            ' giving a truncated count.
            Return CType(Me.results(2),Integer)
        End Get
    End Property
End Class

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.9032.0")>  _
Public Delegate Sub DeleteDataImagesRecRemesasCompletedEventHandler(ByVal sender As Object, ByVal e As DeleteDataImagesRecRemesasCompletedEventArgs)

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.9032.0"),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code")>  _
Public Class DeleteDataImagesRecRemesasCompletedEventArgs
    Inherits System.ComponentModel.AsyncCompletedEventArgs
    
    ''' <summary>
    ''' Boolean outcome at index 0.
    ''' </summary>
    Private results() As Object
    
    ''' <summary>
    ''' Only code in this assembly builds these; handlers receive them through
    ''' DeleteDataImagesRecRemesasCompletedEventHandler.
    ''' </summary>
    Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
        MyBase.New(exception, cancelled, userState)
        Me.results = results
    End Sub
    
    '''<remarks/>
    Public ReadOnly Property Result() As Boolean
        Get
            ' A failed call surfaces here as TargetInvocationException, not as False.
            Me.RaiseExceptionIfNecessary
            ' Nothing converts to False and a non-zero number to True.
            Return CType(Me.results(0),Boolean)
        End Get
    End Property
End Class

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.9032.0")>  _
Public Delegate Sub GetDatRecRemCompletedEventHandler(ByVal sender As Object, ByVal e As GetDatRecRemCompletedEventArgs)

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.9032.0"),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code")>  _
Public Class GetDatRecRemCompletedEventArgs
    Inherits System.ComponentModel.AsyncCompletedEventArgs
    
    ''' <summary>
    ''' DataSet at index 0.
    ''' </summary>
    Private results() As Object
    
    Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
        ' Records the state that Result checks before it reads the array.
        MyBase.New(exception, cancelled, userState)
        Me.results = results
    End Sub
    
    '''<remarks/>
    Public ReadOnly Property Result() As System.Data.DataSet
        Get
            ' Cancellation without an error throws InvalidOperationException here.
            Me.RaiseExceptionIfNecessary
            ' The stored DataSet is returned without copying.
            Return CType(Me.results(0),System.Data.DataSet)
        End Get
    End Property
End Class

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.9032.0")>  _
Public Delegate Sub GetDatRecRemXBandaCompletedEventHandler(ByVal sender As Object, ByVal e As GetDatRecRemXBandaCompletedEventArgs)

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.9032.0"),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code")>  _
Public Class GetDatRecRemXBandaCompletedEventArgs
    Inherits System.ComponentModel.AsyncCompletedEventArgs
    
    ''' <summary>
    ''' Only index 0 of this array is read.
    ''' </summary>
    Private results() As Object
    
    ''' <summary>
    ''' userState comes back through UserState, so the handler can match this completion to its
    ''' call.
    ''' </summary>
    Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
        MyBase.New(exception, cancelled, userState)
        Me.results = results
    End Sub
    
    '''<remarks/>
    Public ReadOnly Property Result() As System.Data.DataSet
        Get
            ' No value is returned from a failed call.
            Me.RaiseExceptionIfNecessary
            ' Anything other than a DataSet or Nothing in element 0 raises InvalidCastException
            ' here.
            Return CType(Me.results(0),System.Data.DataSet)
        End Get
    End Property
End Class

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.9032.0")>  _
Public Delegate Sub GetDatRecRemXIDCompletedEventHandler(ByVal sender As Object, ByVal e As GetDatRecRemXIDCompletedEventArgs)

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.9032.0"),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code")>  _
Public Class GetDatRecRemXIDCompletedEventArgs
    Inherits System.ComponentModel.AsyncCompletedEventArgs
    
    ''' <summary>
    ''' The DataSet is held in the first slot.
    ''' </summary>
    Private results() As Object
    
    Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
        ' Records the error, cancel flag and token before the field, as VB requires.
        MyBase.New(exception, cancelled, userState)
        Me.results = results
    End Sub
    
    '''<remarks/>
    Public ReadOnly Property Result() As System.Data.DataSet
        Get
            ' Reading Result in a handler without testing Error first can throw inside the
            ' handler.
            Me.RaiseExceptionIfNecessary
            ' A successful call can still yield a DataSet whose tables have no rows, so callers
            ' should check row counts as well as Nothing.
            Return CType(Me.results(0),System.Data.DataSet)
        End Get
    End Property
End Class

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.9032.0")>  _
Public Delegate Sub GetDatRecRemXDocIDCompletedEventHandler(ByVal sender As Object, ByVal e As GetDatRecRemXDocIDCompletedEventArgs)

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.9032.0"),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code")>  _
Public Class GetDatRecRemXDocIDCompletedEventArgs
    Inherits System.ComponentModel.AsyncCompletedEventArgs
    
    ''' <summary>
    ''' The first slot holds the DataSet outcome.
    ''' </summary>
    Private results() As Object
    
    ''' <summary>
    ''' The results array is stored but not inspected.
    ''' </summary>
    Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
        MyBase.New(exception, cancelled, userState)
        Me.results = results
    End Sub
    
    '''<remarks/>
    Public ReadOnly Property Result() As System.Data.DataSet
        Get
            ' An error is reported in preference to cancellation.
            Me.RaiseExceptionIfNecessary
            ' A reference cast, so the caller and every later read share this instance.
            Return CType(Me.results(0),System.Data.DataSet)
        End Get
    End Property
End Class

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.9032.0")>  _
Public Delegate Sub ConsultaDMRemesasCompletedEventHandler(ByVal sender As Object, ByVal e As ConsultaDMRemesasCompletedEventArgs)

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.9032.0"),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code")>  _
Public Class ConsultaDMRemesasCompletedEventArgs
    Inherits System.ComponentModel.AsyncCompletedEventArgs
    
    ''' <summary>
    ''' DataSet at index 0.
    ''' </summary>
    Private results() As Object
    
    ''' <summary>
    ''' Friend constructor, so the array and state come from code within this assembly.
    ''' </summary>
    Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
        MyBase.New(exception, cancelled, userState)
        Me.results = results
    End Sub
    
    '''<remarks/>
    Public ReadOnly Property Result() As System.Data.DataSet
        Get
            ' The check runs on each read, not once at construction.
            Me.RaiseExceptionIfNecessary
            ' A Nothing element stays Nothing, so test before use.
            Return CType(Me.results(0),System.Data.DataSet)
        End Get
    End Property
End Class

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.9032.0")>  _
Public Delegate Sub GetRepRemesasXzonaCompletedEventHandler(ByVal sender As Object, ByVal e As GetRepRemesasXzonaCompletedEventArgs)

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.9032.0"),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code")>  _
Public Class GetRepRemesasXzonaCompletedEventArgs
    Inherits System.ComponentModel.AsyncCompletedEventArgs
    
    ''' <summary>
    ''' Index 0 carries the DataSet.
    ''' </summary>
    Private results() As Object
    
    Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
        ' The base keeps the state that Result consults.
        MyBase.New(exception, cancelled, userState)
        Me.results = results
    End Sub
    
    '''<remarks/>
    Public ReadOnly Property Result() As System.Data.DataSet
        Get
            ' Throws on failure, so handlers never get data from an unsuccessful call.
            Me.RaiseExceptionIfNecessary
            ' The same instance comes back on every read, so changes made by a handler are visible
            ' later.
            Return CType(Me.results(0),System.Data.DataSet)
        End Get
    End Property
End Class

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.9032.0")>  _
Public Delegate Sub GetRepRemesasXPlazaCompletedEventHandler(ByVal sender As Object, ByVal e As GetRepRemesasXPlazaCompletedEventArgs)

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.9032.0"),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code")>  _
Public Class GetRepRemesasXPlazaCompletedEventArgs
    Inherits System.ComponentModel.AsyncCompletedEventArgs
    
    ''' <summary>
    ''' Single DataSet slot.
    ''' </summary>
    Private results() As Object
    
    Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
        ' The completion state is recorded before the array, following VB's constructor rule.
        MyBase.New(exception, cancelled, userState)
        Me.results = results
    End Sub
    
    '''<remarks/>
    Public ReadOnly Property Result() As System.Data.DataSet
        Get
            ' The InnerException of the thrown TargetInvocationException is the call's error.
            Me.RaiseExceptionIfNecessary
            ' A typed subclass of DataSet passes unchanged.
            Return CType(Me.results(0),System.Data.DataSet)
        End Get
    End Property
End Class

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.9032.0")>  _
Public Delegate Sub GetRepRemesasXSucursalCompletedEventHandler(ByVal sender As Object, ByVal e As GetRepRemesasXSucursalCompletedEventArgs)

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.9032.0"),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code")>  _
Public Class GetRepRemesasXSucursalCompletedEventArgs
    Inherits System.ComponentModel.AsyncCompletedEventArgs
    
    ''' <summary>
    ''' The DataSet outcome is kept as Object in the first element.
    ''' </summary>
    Private results() As Object
    
    Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
        ' Stores the state consulted by RaiseExceptionIfNecessary.
        MyBase.New(exception, cancelled, userState)
        Me.results = results
    End Sub
    
    '''<remarks/>
    Public ReadOnly Property Result() As System.Data.DataSet
        Get
            ' A handler can avoid this throw by testing e.Error and e.Cancelled first.
            Me.RaiseExceptionIfNecessary
            ' Zero tables and Nothing are separate outcomes, so handle both.
            Return CType(Me.results(0),System.Data.DataSet)
        End Get
    End Property
End Class

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.9032.0")>  _
Public Delegate Sub GetRepRemesasXLoteCompletedEventHandler(ByVal sender As Object, ByVal e As GetRepRemesasXLoteCompletedEventArgs)

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.9032.0"),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code")>  _
Public Class GetRepRemesasXLoteCompletedEventArgs
    Inherits System.ComponentModel.AsyncCompletedEventArgs
    
    ''' <summary>
    ''' Only element 0 is read.
    ''' </summary>
    Private results() As Object
    
    Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
        ' Passing cancelled True makes Result throw even when results holds a DataSet.
        MyBase.New(exception, cancelled, userState)
        Me.results = results
    End Sub
    
    '''<remarks/>
    Public ReadOnly Property Result() As System.Data.DataSet
        Get
            ' Checks the stored state on every read.
            Me.RaiseExceptionIfNecessary
            ' A reference cast with no copy; a non-DataSet value raises InvalidCastException.
            Return CType(Me.results(0),System.Data.DataSet)
        End Get
    End Property
End Class

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.9032.0")>  _
Public Delegate Sub GetRepRemesasXchequesCompletedEventHandler(ByVal sender As Object, ByVal e As GetRepRemesasXchequesCompletedEventArgs)

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.9032.0"),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code")>  _
Public Class GetRepRemesasXchequesCompletedEventArgs
    Inherits System.ComponentModel.AsyncCompletedEventArgs
    
    ''' <summary>
    ''' DataSet in the first slot.
    ''' </summary>
    Private results() As Object
    
    Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
        ' The base call comes first and keeps the error that Result later rethrows, wrapped.
        MyBase.New(exception, cancelled, userState)
        Me.results = results
    End Sub
    
    '''<remarks/>
    Public ReadOnly Property Result() As System.Data.DataSet
        Get
            ' A failed or cancelled call throws here rather than returning any value.
            Me.RaiseExceptionIfNecessary
            ' Returns the stored instance, or Nothing when element 0 holds Nothing.
            Return CType(Me.results(0),System.Data.DataSet)
        End Get
    End Property
End Class

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.9032.0")>  _
Public Delegate Sub Get_RemesasXStatusCompletedEventHandler(ByVal sender As Object, ByVal e As Get_RemesasXStatusCompletedEventArgs)

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.9032.0"),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code")>  _
Public Class Get_RemesasXStatusCompletedEventArgs
    Inherits System.ComponentModel.AsyncCompletedEventArgs
    
    ''' <summary>
    ''' DataSet result at index 0.
    ''' </summary>
    Private results() As Object
    
    Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
        ' userState is stored unchanged and exposed as UserState.
        MyBase.New(exception, cancelled, userState)
        Me.results = results
    End Sub
    
    '''<remarks/>
    Public ReadOnly Property Result() As System.Data.DataSet
        Get
            ' The base tests Error before Cancelled.
            Me.RaiseExceptionIfNecessary
            ' Handlers must test for Nothing and for an empty Tables collection.
            Return CType(Me.results(0),System.Data.DataSet)
        End Get
    End Property
End Class

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.9032.0")>  _
Public Delegate Sub Update_RemesasStatusCompletedEventHandler(ByVal sender As Object, ByVal e As Update_RemesasStatusCompletedEventArgs)

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.9032.0"),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code")>  _
Public Class Update_RemesasStatusCompletedEventArgs
    Inherits System.ComponentModel.AsyncCompletedEventArgs
    
    ''' <summary>
    ''' Boolean outcome in the first slot.
    ''' </summary>
    Private results() As Object
    
    Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
        ' A cancelled call recorded here makes every Result read throw.
        MyBase.New(exception, cancelled, userState)
        Me.results = results
    End Sub
    
    '''<remarks/>
    Public ReadOnly Property Result() As Boolean
        Get
            ' A False below therefore always comes from a completed call.
            Me.RaiseExceptionIfNecessary
            ' Nothing gives False, and an Integer 1 gives True.
            Return CType(Me.results(0),Boolean)
        End Get
    End Property
End Class

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.9032.0")>  _
Public Delegate Sub GetDocSucGenRemCompletedEventHandler(ByVal sender As Object, ByVal e As GetDocSucGenRemCompletedEventArgs)

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.9032.0"),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code")>  _
Public Class GetDocSucGenRemCompletedEventArgs
    Inherits System.ComponentModel.AsyncCompletedEventArgs
    
    ''' <summary>
    ''' Index 0 holds the DataSet.
    ''' </summary>
    Private results() As Object
    
    Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
        ' The base completion state is fixed from here on.
        MyBase.New(exception, cancelled, userState)
        Me.results = results
    End Sub
    
    '''<remarks/>
    Public ReadOnly Property Result() As System.Data.DataSet
        Get
            ' Throws before touching results.
            Me.RaiseExceptionIfNecessary
            ' Nothing is copied, so every read shares the same DataSet.
            Return CType(Me.results(0),System.Data.DataSet)
        End Get
    End Property
End Class

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.9032.0")>  _
Public Delegate Sub Update_AprendeRemesasCompletedEventHandler(ByVal sender As Object, ByVal e As Update_AprendeRemesasCompletedEventArgs)

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.9032.0"),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code")>  _
Public Class Update_AprendeRemesasCompletedEventArgs
    Inherits System.ComponentModel.AsyncCompletedEventArgs
    
    ''' <summary>
    ''' Index 0 holds a numeric outcome read as Integer.
    ''' </summary>
    Private results() As Object
    
    Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
        ' Stores the state that decides whether Result throws.
        MyBase.New(exception, cancelled, userState)
        Me.results = results
    End Sub
    
    '''<remarks/>
    Public ReadOnly Property Result() As Integer
        Get
            ' A failed call raises TargetInvocationException here instead of returning 0.
            Me.RaiseExceptionIfNecessary
            ' Nothing gives 0, a Long 3000000000 raises OverflowException, and a String "12" gives
            ' 12.
            Return CType(Me.results(0),Integer)
        End Get
    End Property
End Class

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.9032.0")>  _
Public Delegate Sub Consulta_DocRemesasCompletedEventHandler(ByVal sender As Object, ByVal e As Consulta_DocRemesasCompletedEventArgs)

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.9032.0"),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code")>  _
Public Class Consulta_DocRemesasCompletedEventArgs
    Inherits System.ComponentModel.AsyncCompletedEventArgs
    
    ''' <summary>
    ''' DataSet held at index 0.
    ''' </summary>
    Private results() As Object
    
    Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
        ' The error and cancel state recorded here are what Result tests.
        MyBase.New(exception, cancelled, userState)
        Me.results = results
    End Sub
    
    '''<remarks/>
    Public ReadOnly Property Result() As System.Data.DataSet
        Get
            ' Ensures the DataSet below comes from a successful call.
            Me.RaiseExceptionIfNecessary
            ' A reference cast: Nothing stays Nothing, a DataSet subclass is accepted, and any
            ' other type raises InvalidCastException.
            Return CType(Me.results(0),System.Data.DataSet)
        End Get
    End Property
End Class

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.9032.0")>  _
Public Delegate Sub Val_BandaRemCompletedEventHandler(ByVal sender As Object, ByVal e As Val_BandaRemCompletedEventArgs)

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.9032.0"),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code")>  _
Public Class Val_BandaRemCompletedEventArgs
    Inherits System.ComponentModel.AsyncCompletedEventArgs
    
    ''' <summary>
    ''' Index 0 holds the value read as Long.
    ''' </summary>
    Private results() As Object
    
    Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
        ' Records the completion state before the array, as VB requires.
        MyBase.New(exception, cancelled, userState)
        Me.results = results
    End Sub
    
    '''<remarks/>
    Public ReadOnly Property Result() As Long
        Get
            ' Cancellation alone throws InvalidOperationException here.
            Me.RaiseExceptionIfNecessary
            ' Nothing gives 0, so a zero cannot be told apart from no value; a Double 2.5 gives 2
            ' under banker's rounding.
            Return CType(Me.results(0),Long)
        End Get
    End Property
End Class

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.9032.0")>  _
Public Delegate Sub Upd_BandaRemCompletedEventHandler(ByVal sender As Object, ByVal e As Upd_BandaRemCompletedEventArgs)

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.9032.0"),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code")>  _
Public Class Upd_BandaRemCompletedEventArgs
    Inherits System.ComponentModel.AsyncCompletedEventArgs
    
    ''' <summary>
    ''' Single Long slot.
    ''' </summary>
    Private results() As Object
    
    Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
        ' Keeps the error that the check in Result rethrows.
        MyBase.New(exception, cancelled, userState)
        Me.results = results
    End Sub
    
    '''<remarks/>
    Public ReadOnly Property Result() As Long
        Get
            ' The check is repeated on each read.
            Me.RaiseExceptionIfNecessary
            ' An Integer widens to Long unchanged, while a Decimal beyond the Long range raises
            ' OverflowException.
            Return CType(Me.results(0),Long)
        End Get
    End Property
End Class

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.9032.0")>  _
Public Delegate Sub UpdateDestinoRemesasCompletedEventHandler(ByVal sender As Object, ByVal e As UpdateDestinoRemesasCompletedEventArgs)

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.9032.0"),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code")>  _
Public Class UpdateDestinoRemesasCompletedEventArgs
    Inherits System.ComponentModel.AsyncCompletedEventArgs
    
    ''' <summary>
    ''' Boolean outcome at index 0.
    ''' </summary>
    Private results() As Object
    
    Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
        ' The completion state is stored before the array.
        MyBase.New(exception, cancelled, userState)
        Me.results = results
    End Sub
    
    '''<remarks/>
    Public ReadOnly Property Result() As Boolean
        Get
            ' A failed call throws here rather than reading as False.
            Me.RaiseExceptionIfNecessary
            ' Nothing converts to False, and a String "False" converts by its text.
            Return CType(Me.results(0),Boolean)
        End Get
    End Property
End Class

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.9032.0")>  _
Public Delegate Sub ReportesRemesasDetallesCompletedEventHandler(ByVal sender As Object, ByVal e As ReportesRemesasDetallesCompletedEventArgs)

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.9032.0"),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code")>  _
Public Class ReportesRemesasDetallesCompletedEventArgs
    Inherits System.ComponentModel.AsyncCompletedEventArgs
    
    ''' <summary>
    ''' DataSet outcome in the first element.
    ''' </summary>
    Private results() As Object
    
    Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
        ' The base keeps the error, cancellation flag and token for the handler.
        MyBase.New(exception, cancelled, userState)
        Me.results = results
    End Sub
    
    '''<remarks/>
    Public ReadOnly Property Result() As System.Data.DataSet
        Get
            ' Throws TargetInvocationException on an error and InvalidOperationException on
            ' cancellation.
            Me.RaiseExceptionIfNecessary
            ' Returns the stored DataSet or Nothing, so a handler should test for Nothing and
            ' check Tables.Count before using it.
            Return CType(Me.results(0),System.Data.DataSet)
        End Get
    End Property
End Class
