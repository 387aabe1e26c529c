' Handles the completion of asynchronous web-service calls. Each operation has a delegate and an
' event-arguments class derived from AsyncCompletedEventArgs. Each arguments class keeps the raw
' Object array passed to its Friend constructor and forwards the error, the cancellation flag and
' the caller state to the base class. Reading Result, or Repetidos on the insert variants, first
' calls RaiseExceptionIfNecessary, so a failed or cancelled call throws instead of returning data.
' Only after that check is a fixed slot of the array converted to the declared type. Slot 0 holds
' the main return value, and slot 1 is read only by the Repetidos properties.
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
Public Delegate Sub ConsultaLotesUserIDXSucursal1CompletedEventHandler(ByVal sender As Object, ByVal e As ConsultaLotesUserIDXSucursal1CompletedEventArgs)

''' <summary>
''' Carries the outcome of the ConsultaLotesUserIDXSucursal1 call to handlers of the matching
''' delegate. DebuggerStepThrough makes the debugger step over these members.
''' DesignerCategory("code") keeps the IDE opening the class in the code editor rather than a
''' designer surface.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.9032.0"),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code")>  _
Public Class ConsultaLotesUserIDXSucursal1CompletedEventArgs
    Inherits System.ComponentModel.AsyncCompletedEventArgs
    
    ''' <summary>
    ''' Raw return slots of the call, with slot 0 expected to hold a DataSet. Nothing checks the
    ''' array's length or contents, so a wrong shape surfaces only when Result is read.
    ''' </summary>
    Private results() As Object
    
    ''' <summary>
    ''' The constructor is Friend, so only code in this assembly can build these arguments; handlers
    ''' elsewhere can only receive them. The exception, flag and state are not stored here. The base
    ''' class exposes them as Error, Cancelled and UserState.
    ''' </summary>
    Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
        ' The base call has to be the first statement of a Visual Basic constructor. It records
        ' the state that RaiseExceptionIfNecessary consults later.
        MyBase.New(exception, cancelled, userState)
        ' Stores the caller's array reference itself, not a copy, so writes to that array after
        ' construction show up in Result.
        Me.results = results
    End Sub
    
    '''<remarks/>
    Public ReadOnly Property Result() As System.Data.DataSet
        Get
            ' Throws before the array is touched. Failure gives a TargetInvocationException
            ' wrapping Error, and cancellation gives InvalidOperationException. Without this
            ' order, a call that failed with results left as Nothing would surface as a
            ' NullReferenceException.
            Me.RaiseExceptionIfNecessary
            ' Reference cast. A DataSet or Nothing in slot 0 passes through unchanged. Any other
            ' object type raises InvalidCastException, and an empty array raises
            ' IndexOutOfRangeException.
            Return CType(Me.results(0),System.Data.DataSet)
        End Get
    End Property
End Class

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.9032.0")>  _
Public Delegate Sub ConsultaLotesUserIDXSucursal2CompletedEventHandler(ByVal sender As Object, ByVal e As ConsultaLotesUserIDXSucursal2CompletedEventArgs)

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.9032.0"),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code")>  _
Public Class ConsultaLotesUserIDXSucursal2CompletedEventArgs
    Inherits System.ComponentModel.AsyncCompletedEventArgs
    
    ''' <summary>
    ''' Same layout as the Sucursal1 arguments: one DataSet expected at index 0, with no check on
    ''' construction.
    ''' </summary>
    Private results() As Object
    
    Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
        MyBase.New(exception, cancelled, userState)
        ' The array is held by reference. If the creator reuses or clears it after raising the
        ' event, this property sees the change.
        Me.results = results
    End Sub
    
    '''<remarks/>
    Public ReadOnly Property Result() As System.Data.DataSet
        Get
            ' Because the guard lives in the getter, a handler that never looks at e.Error still
            ' cannot read data from a failed call; it gets the exception instead.
            Me.RaiseExceptionIfNecessary
            Return CType(Me.results(0),System.Data.DataSet)
        End Get
    End Property
End Class

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.9032.0")>  _
Public Delegate Sub ConsultaLotesUserIDXSucursal3CompletedEventHandler(ByVal sender As Object, ByVal e As ConsultaLotesUserIDXSucursal3CompletedEventArgs)

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.9032.0"),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code")>  _
Public Class ConsultaLotesUserIDXSucursal3CompletedEventArgs
    Inherits System.ComponentModel.AsyncCompletedEventArgs
    
    Private results() As Object
    
    ''' <summary>
    ''' The base class checks Error before Cancelled. So if True is passed for cancelled together
    ''' with a real exception, reading Result reports the wrapped exception, not the cancellation.
    ''' </summary>
    Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
        MyBase.New(exception, cancelled, userState)
        Me.results = results
    End Sub
    
    '''<remarks/>
    Public ReadOnly Property Result() As System.Data.DataSet
        Get
            Me.RaiseExceptionIfNecessary
            ' A Nothing in slot 0 comes back as Nothing, not an empty DataSet, so a handler should
            ' test for it before reading Tables.
            Return CType(Me.results(0),System.Data.DataSet)
        End Get
    End Property
End Class

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.9032.0")>  _
Public Delegate Sub ConsultaLotesXSucursalCompletedEventHandler(ByVal sender As Object, ByVal e As ConsultaLotesXSucursalCompletedEventArgs)

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.9032.0"),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code")>  _
Public Class ConsultaLotesXSucursalCompletedEventArgs
    Inherits System.ComponentModel.AsyncCompletedEventArgs
    
    ''' <summary>
    ''' Only index 0 is ever read. Extra elements in the array are kept but never exposed.
    ''' </summary>
    Private results() As Object
    
    Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
        MyBase.New(exception, cancelled, userState)
        Me.results = results
    End Sub
    
    '''<remarks/>
    Public ReadOnly Property Result() As System.Data.DataSet
        Get
            ' On a cancelled call this throws InvalidOperationException even when slot 0 holds a
            ' DataSet, because the check runs before the cast.
            Me.RaiseExceptionIfNecessary
            Return CType(Me.results(0),System.Data.DataSet)
        End Get
    End Property
End Class

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.9032.0")>  _
Public Delegate Sub Rep_ObtenIncompletosCompletedEventHandler(ByVal sender As Object, ByVal e As Rep_ObtenIncompletosCompletedEventArgs)

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.9032.0"),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code")>  _
Public Class Rep_ObtenIncompletosCompletedEventArgs
    Inherits System.ComponentModel.AsyncCompletedEventArgs
    
    Private results() As Object
    
    ''' <summary>
    ''' Construction performs no validation. A Nothing or zero-length array is accepted here and
    ''' fails only when Result is read.
    ''' </summary>
    Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
        MyBase.New(exception, cancelled, userState)
        Me.results = results
    End Sub
    
    '''<remarks/>
    Public ReadOnly Property Result() As System.Data.DataSet
        Get
            Me.RaiseExceptionIfNecessary
            ' A typed subclass of DataSet also passes this cast, because CType on a reference type
            ' accepts derived instances and returns them as the base type.
            Return CType(Me.results(0),System.Data.DataSet)
        End Get
    End Property
End Class

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.9032.0")>  _
Public Delegate Sub GetChequesXLoteErrorCompletedEventHandler(ByVal sender As Object, ByVal e As GetChequesXLoteErrorCompletedEventArgs)

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.9032.0"),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code")>  _
Public Class GetChequesXLoteErrorCompletedEventArgs
    Inherits System.ComponentModel.AsyncCompletedEventArgs
    
    Private results() As Object
    
    ''' <summary>
    ''' The userState given here comes back unchanged through UserState. A handler can use it to
    ''' tell apart overlapping GetChequesXLoteError calls that share one handler.
    ''' </summary>
    Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
        MyBase.New(exception, cancelled, userState)
        Me.results = results
    End Sub
    
    '''<remarks/>
    Public ReadOnly Property Result() As System.Data.DataSet
        Get
            ' Each read of Result repeats the check and the cast. Reading it twice costs little
            ' and never changes the outcome, since nothing in the class updates the stored state.
            Me.RaiseExceptionIfNecessary
            ' The same DataSet instance is returned on every read. Edits a handler makes to its
            ' tables are seen by later reads through this object.
            Return CType(Me.results(0),System.Data.DataSet)
        End Get
    End Property
End Class

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.9032.0")>  _
Public Delegate Sub ConsultaTotalesSucursalesCompletedEventHandler(ByVal sender As Object, ByVal e As ConsultaTotalesSucursalesCompletedEventArgs)

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.9032.0"),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code")>  _
Public Class ConsultaTotalesSucursalesCompletedEventArgs
    Inherits System.ComponentModel.AsyncCompletedEventArgs
    
    Private results() As Object
    
    ''' <summary>
    ''' Mirrors the other DataSet-returning arguments. A failure to cast is reported as
    ''' InvalidCastException from the getter, not at construction.
    ''' </summary>
    Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
        MyBase.New(exception, cancelled, userState)
        Me.results = results
    End Sub
    
    '''<remarks/>
    Public ReadOnly Property Result() As System.Data.DataSet
        Get
            ' If the call neither failed nor was cancelled, the check returns silently and the
            ' cast below decides the outcome.
            Me.RaiseExceptionIfNecessary
            Return CType(Me.results(0),System.Data.DataSet)
        End Get
    End Property
End Class

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.9032.0")>  _
Public Delegate Sub ValidaEstatusLoteCompletedEventHandler(ByVal sender As Object, ByVal e As ValidaEstatusLoteCompletedEventArgs)

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.9032.0"),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code")>  _
Public Class ValidaEstatusLoteCompletedEventArgs
    Inherits System.ComponentModel.AsyncCompletedEventArgs
    
    Private results() As Object
    
    ''' <summary>
    ''' Arguments for ValidaEstatusLote, whose result is an EstatusLote value rather than a DataSet.
    ''' </summary>
    Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
        MyBase.New(exception, cancelled, userState)
        Me.results = results
    End Sub
    
    '''<remarks/>
    Public ReadOnly Property Result() As EstatusLote
        Get
            ' Guard first, so an error or cancellation is reported before any conversion to
            ' EstatusLote is attempted.
            Me.RaiseExceptionIfNecessary
            ' CType converts the boxed slot-0 value to EstatusLote. A value that cannot be
            ' converted to that type raises InvalidCastException here.
            Return CType(Me.results(0),EstatusLote)
        End Get
    End Property
End Class

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.9032.0")>  _
Public Delegate Sub ValidaEstatusLote1CompletedEventHandler(ByVal sender As Object, ByVal e As ValidaEstatusLote1CompletedEventArgs)

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.9032.0"),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code")>  _
Public Class ValidaEstatusLote1CompletedEventArgs
    Inherits System.ComponentModel.AsyncCompletedEventArgs
    
    Private results() As Object
    
    ''' <summary>
    ''' Same parameter order and ownership rules as ValidaEstatusLoteCompletedEventArgs: the array
    ''' is kept, and the other three values go to the base.
    ''' </summary>
    Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
        MyBase.New(exception, cancelled, userState)
        Me.results = results
    End Sub
    
    '''<remarks/>
    Public ReadOnly Property Result() As EstatusLote
        Get
            Me.RaiseExceptionIfNecessary
            ' Converts slot 0 to EstatusLote in the same way as the ValidaEstatusLote arguments,
            ' so both variants hand back the same type to their handlers.
            Return CType(Me.results(0),EstatusLote)
        End Get
    End Property
End Class

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.9032.0")>  _
Public Delegate Sub ConsultaRemesasXSucursalCompletedEventHandler(ByVal sender As Object, ByVal e As ConsultaRemesasXSucursalCompletedEventArgs)

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.9032.0"),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code")>  _
Public Class ConsultaRemesasXSucursalCompletedEventArgs
    Inherits System.ComponentModel.AsyncCompletedEventArgs
    
    Private results() As Object
    
    ''' <summary>
    ''' The results array is not copied or inspected. A DataSet placed at index 0 by the caller is
    ''' what ConsultaRemesasXSucursal handlers will read.
    ''' </summary>
    Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
        MyBase.New(exception, cancelled, userState)
        Me.results = results
    End Sub
    
    '''<remarks/>
    Public ReadOnly Property Result() As System.Data.DataSet
        Get
            ' A cancelled ConsultaRemesasXSucursal call throws here, so handlers that must
            ' tolerate cancellation should test e.Cancelled before touching Result.
            Me.RaiseExceptionIfNecessary
            Return CType(Me.results(0),System.Data.DataSet)
        End Get
    End Property
End Class

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.9032.0")>  _
Public Delegate Sub GetTotalSobrantesCompletedEventHandler(ByVal sender As Object, ByVal e As GetTotalSobrantesCompletedEventArgs)

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.9032.0"),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code")>  _
Public Class GetTotalSobrantesCompletedEventArgs
    Inherits System.ComponentModel.AsyncCompletedEventArgs
    
    Private results() As Object
    
    ''' <summary>
    ''' Arguments whose result is an Integer. Unlike the DataSet variants, CType on a value type
    ''' converts instead of just casting.
    ''' </summary>
    Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
        MyBase.New(exception, cancelled, userState)
        Me.results = results
    End Sub
    
    '''<remarks/>
    Public ReadOnly Property Result() As Integer
        Get
            ' Runs before conversion so that a failed call throws rather than producing a
            ' misleading 0.
            Me.RaiseExceptionIfNecessary
            ' Conversion from Object to Integer: a boxed 17 gives 17, and Nothing gives 0. The
            ' string "42" gives 42, a boxed Double 2.5 rounds to even and gives 2, and a boxed
            ' Boolean True gives -1. A value beyond Integer.MaxValue raises OverflowException.
            Return CType(Me.results(0),Integer)
        End Get
    End Property
End Class

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.9032.0")>  _
Public Delegate Sub GetTotalSobrantesByLoteIDCompletedEventHandler(ByVal sender As Object, ByVal e As GetTotalSobrantesByLoteIDCompletedEventArgs)

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.9032.0"),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code")>  _
Public Class GetTotalSobrantesByLoteIDCompletedEventArgs
    Inherits System.ComponentModel.AsyncCompletedEventArgs
    
    Private results() As Object
    
    ''' <summary>
    ''' Same shape as GetTotalSobrantesCompletedEventArgs: one Integer expected in slot 0.
    ''' </summary>
    Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
        MyBase.New(exception, cancelled, userState)
        Me.results = results
    End Sub
    
    '''<remarks/>
    Public ReadOnly Property Result() As Integer
        Get
            ' After this check passes, a 0 result can still mean the slot held Nothing, because
            ' the conversion below cannot tell the two apart.
            Me.RaiseExceptionIfNecessary
            ' A boxed Long 5 converts to 5. A boxed Long 3000000000 exceeds Integer range and
            ' throws OverflowException. A non-numeric string such as "abc" throws
            ' InvalidCastException.
            Return CType(Me.results(0),Integer)
        End Get
    End Property
End Class

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.9032.0")>  _
Public Delegate Sub GetTotalNoCompensableCompletedEventHandler(ByVal sender As Object, ByVal e As GetTotalNoCompensableCompletedEventArgs)

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.9032.0"),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code")>  _
Public Class GetTotalNoCompensableCompletedEventArgs
    Inherits System.ComponentModel.AsyncCompletedEventArgs
    
    Private results() As Object
    
    ''' <summary>
    ''' Integer-result arguments for GetTotalNoCompensable. The array is kept by reference and the
    ''' rest is forwarded to the base.
    ''' </summary>
    Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
        MyBase.New(exception, cancelled, userState)
        Me.results = results
    End Sub
    
    '''<remarks/>
    Public ReadOnly Property Result() As Integer
        Get
            ' An error from the call surfaces as TargetInvocationException. Its InnerException is
            ' the exception passed to the constructor.
            Me.RaiseExceptionIfNecessary
            ' A boxed Decimal 7.5 rounds to even and gives 8, while 6.5 gives 6. Handlers should
            ' not expect truncation.
            Return CType(Me.results(0),Integer)
        End Get
    End Property
End Class

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.9032.0")>  _
Public Delegate Sub GetTotalNoCompensableByLoteIDCompletedEventHandler(ByVal sender As Object, ByVal e As GetTotalNoCompensableByLoteIDCompletedEventArgs)

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.9032.0"),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code")>  _
Public Class GetTotalNoCompensableByLoteIDCompletedEventArgs
    Inherits System.ComponentModel.AsyncCompletedEventArgs
    
    Private results() As Object
    
    ''' <summary>
    ''' Integer-result arguments for the by-LoteID variant. Construction accepts any array, and
    ''' problems show only on reading.
    ''' </summary>
    Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
        MyBase.New(exception, cancelled, userState)
        Me.results = results
    End Sub
    
    '''<remarks/>
    Public ReadOnly Property Result() As Integer
        Get
            ' Throws InvalidOperationException when the call was cancelled and no error was
            ' recorded.
            Me.RaiseExceptionIfNecessary
            ' A boxed Short or Byte widens to Integer without loss. For example, a Byte 200 gives
            ' 200.
            Return CType(Me.results(0),Integer)
        End Get
    End Property
End Class

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.9032.0")>  _
Public Delegate Sub GetFaltantesCompletedEventHandler(ByVal sender As Object, ByVal e As GetFaltantesCompletedEventArgs)

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.9032.0"),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code")>  _
Public Class GetFaltantesCompletedEventArgs
    Inherits System.ComponentModel.AsyncCompletedEventArgs
    
    Private results() As Object
    
    ''' <summary>
    ''' Integer-result arguments for GetFaltantes, read from slot 0 like the other total counters
    ''' here.
    ''' </summary>
    Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
        MyBase.New(exception, cancelled, userState)
        Me.results = results
    End Sub
    
    '''<remarks/>
    Public ReadOnly Property Result() As Integer
        Get
            ' The check is repeated on every read, so copying Result into a local once is enough
            ' for repeated use.
            Me.RaiseExceptionIfNecessary
            ' Nothing converts to 0 rather than throwing. An absent value and a real zero look the
            ' same to the handler.
            Return CType(Me.results(0),Integer)
        End Get
    End Property
End Class

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.9032.0")>  _
Public Delegate Sub Con_RepLoteZonaCompletedEventHandler(ByVal sender As Object, ByVal e As Con_RepLoteZonaCompletedEventArgs)

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.9032.0"),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code")>  _
Public Class Con_RepLoteZonaCompletedEventArgs
    Inherits System.ComponentModel.AsyncCompletedEventArgs
    
    Private results() As Object
    
    ''' <summary>
    ''' DataSet-result arguments for Con_RepLoteZona, built without validating the array.
    ''' </summary>
    Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
        MyBase.New(exception, cancelled, userState)
        Me.results = results
    End Sub
    
    '''<remarks/>
    Public ReadOnly Property Result() As System.Data.DataSet
        Get
            ' Errors take precedence over cancellation in this check, matching the base-class
            ' order.
            Me.RaiseExceptionIfNecessary
            ' The returned DataSet is the object from slot 0, not a clone. Disposing it in one
            ' handler affects any later reader of Result.
            Return CType(Me.results(0),System.Data.DataSet)
        End Get
    End Property
End Class

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.9032.0")>  _
Public Delegate Sub Con_RepLoteZona1CompletedEventHandler(ByVal sender As Object, ByVal e As Con_RepLoteZona1CompletedEventArgs)

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.9032.0"),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code")>  _
Public Class Con_RepLoteZona1CompletedEventArgs
    Inherits System.ComponentModel.AsyncCompletedEventArgs
    
    Private results() As Object
    
    ''' <summary>
    ''' Same construction rules as Con_RepLoteZonaCompletedEventArgs. The two classes differ only in
    ''' name and in the delegate that carries them.
    ''' </summary>
    Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
        MyBase.New(exception, cancelled, userState)
        Me.results = results
    End Sub
    
    '''<remarks/>
    Public ReadOnly Property Result() As System.Data.DataSet
        Get
            Me.RaiseExceptionIfNecessary
            ' A zero-length results array with no error and no cancellation ends here in
            ' IndexOutOfRangeException.
            Return CType(Me.results(0),System.Data.DataSet)
        End Get
    End Property
End Class

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.9032.0")>  _
Public Delegate Sub Con_RepLotePlazaCompletedEventHandler(ByVal sender As Object, ByVal e As Con_RepLotePlazaCompletedEventArgs)

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.9032.0"),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code")>  _
Public Class Con_RepLotePlazaCompletedEventArgs
    Inherits System.ComponentModel.AsyncCompletedEventArgs
    
    Private results() As Object
    
    ''' <summary>
    ''' DataSet-result arguments for Con_RepLotePlaza. The stored array is never resized or
    ''' reassigned after this constructor.
    ''' </summary>
    Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
        MyBase.New(exception, cancelled, userState)
        Me.results = results
    End Sub
    
    '''<remarks/>
    Public ReadOnly Property Result() As System.Data.DataSet
        Get
            ' Called in the getter, not the constructor, so the arguments can be created and
            ' passed around for a failed call without throwing.
            Me.RaiseExceptionIfNecessary
            ' Reference cast with no conversion. A string or number in slot 0 is rejected with
            ' InvalidCastException rather than wrapped in a DataSet.
            Return CType(Me.results(0),System.Data.DataSet)
        End Get
    End Property
End Class

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.9032.0")>  _
Public Delegate Sub Con_RepLotePlaza1CompletedEventHandler(ByVal sender As Object, ByVal e As Con_RepLotePlaza1CompletedEventArgs)

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.9032.0"),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code")>  _
Public Class Con_RepLotePlaza1CompletedEventArgs
    Inherits System.ComponentModel.AsyncCompletedEventArgs
    
    Private results() As Object
    
    ''' <summary>
    ''' Arguments for Con_RepLotePlaza1. They follow the same rules as the Con_RepLotePlaza
    ''' arguments.
    ''' </summary>
    Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
        MyBase.New(exception, cancelled, userState)
        Me.results = results
    End Sub
    
    '''<remarks/>
    Public ReadOnly Property Result() As System.Data.DataSet
        Get
            Me.RaiseExceptionIfNecessary
            ' Returns whatever DataSet the caller placed first in the array, including Nothing.
            Return CType(Me.results(0),System.Data.DataSet)
        End Get
    End Property
End Class

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.9032.0")>  _
Public Delegate Sub Con_RepLoteSucCompletedEventHandler(ByVal sender As Object, ByVal e As Con_RepLoteSucCompletedEventArgs)

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.9032.0"),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code")>  _
Public Class Con_RepLoteSucCompletedEventArgs
    Inherits System.ComponentModel.AsyncCompletedEventArgs
    
    Private results() As Object
    
    ''' <summary>
    ''' DataSet-result arguments for Con_RepLoteSuc. The exception, cancelled and userState
    ''' parameters feed the base class only.
    ''' </summary>
    Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
        MyBase.New(exception, cancelled, userState)
        Me.results = results
    End Sub
    
    '''<remarks/>
    Public ReadOnly Property Result() As System.Data.DataSet
        Get
            ' A handler can avoid this exception by checking e.Error and e.Cancelled first, since
            ' those base properties do not throw.
            Me.RaiseExceptionIfNecessary
            ' When several handlers read Result on the same arguments object, they all receive the
            ' same DataSet reference.
            Return CType(Me.results(0),System.Data.DataSet)
        End Get
    End Property
End Class

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.9032.0")>  _
Public Delegate Sub Con_RepLoteSuc1CompletedEventHandler(ByVal sender As Object, ByVal e As Con_RepLoteSuc1CompletedEventArgs)

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.9032.0"),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code")>  _
Public Class Con_RepLoteSuc1CompletedEventArgs
    Inherits System.ComponentModel.AsyncCompletedEventArgs
    
    Private results() As Object
    
    ''' <summary>
    ''' Arguments for Con_RepLoteSuc1. Slot layout and error handling match Con_RepLoteSuc.
    ''' </summary>
    Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
        MyBase.New(exception, cancelled, userState)
        Me.results = results
    End Sub
    
    '''<remarks/>
    Public ReadOnly Property Result() As System.Data.DataSet
        Get
            Me.RaiseExceptionIfNecessary
            ' Any DataSet-derived object in slot 0 is returned typed as DataSet. Callers needing
            ' the derived type must cast again.
            Return CType(Me.results(0),System.Data.DataSet)
        End Get
    End Property
End Class

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.9032.0")>  _
Public Delegate Sub Con_RepLoteLotesCompletedEventHandler(ByVal sender As Object, ByVal e As Con_RepLoteLotesCompletedEventArgs)

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.9032.0"),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code")>  _
Public Class Con_RepLoteLotesCompletedEventArgs
    Inherits System.ComponentModel.AsyncCompletedEventArgs
    
    Private results() As Object
    
    ''' <summary>
    ''' DataSet-result arguments for Con_RepLoteLotes, holding the array reference unchanged.
    ''' </summary>
    Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
        MyBase.New(exception, cancelled, userState)
        Me.results = results
    End Sub
    
    '''<remarks/>
    Public ReadOnly Property Result() As System.Data.DataSet
        Get
            ' The guard rethrows a stored error on each read, not only on the first one.
            Me.RaiseExceptionIfNecessary
            ' Slot 0 only; if the array carried a second element it would be ignored by this
            ' class.
            Return CType(Me.results(0),System.Data.DataSet)
        End Get
    End Property
End Class

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.9032.0")>  _
Public Delegate Sub Con_RepLoteLotes1CompletedEventHandler(ByVal sender As Object, ByVal e As Con_RepLoteLotes1CompletedEventArgs)

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.9032.0"),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code")>  _
Public Class Con_RepLoteLotes1CompletedEventArgs
    Inherits System.ComponentModel.AsyncCompletedEventArgs
    
    Private results() As Object
    
    ''' <summary>
    ''' Arguments for Con_RepLoteLotes1, built the same way as the Con_RepLoteLotes arguments.
    ''' </summary>
    Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
        MyBase.New(exception, cancelled, userState)
        Me.results = results
    End Sub
    
    '''<remarks/>
    Public ReadOnly Property Result() As System.Data.DataSet
        Get
            Me.RaiseExceptionIfNecessary
            ' A slot-0 value of the wrong reference type raises InvalidCastException at this read,
            ' after the error check has passed.
            Return CType(Me.results(0),System.Data.DataSet)
        End Get
    End Property
End Class

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.9032.0")>  _
Public Delegate Sub Con_RepLoteDetalleCompletedEventHandler(ByVal sender As Object, ByVal e As Con_RepLoteDetalleCompletedEventArgs)

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.9032.0"),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code")>  _
Public Class Con_RepLoteDetalleCompletedEventArgs
    Inherits System.ComponentModel.AsyncCompletedEventArgs
    
    Private results() As Object
    
    ''' <summary>
    ''' DataSet-result arguments for Con_RepLoteDetalle. No state besides the array is kept in the
    ''' derived class.
    ''' </summary>
    Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
        MyBase.New(exception, cancelled, userState)
        Me.results = results
    End Sub
    
    '''<remarks/>
    Public ReadOnly Property Result() As System.Data.DataSet
        Get
            ' Stops the read for any failed or cancelled call before the array is indexed.
            Me.RaiseExceptionIfNecessary
            ' Returns Nothing without complaint if slot 0 is Nothing, so an empty answer and a
            ' missing one look alike.
            Return CType(Me.results(0),System.Data.DataSet)
        End Get
    End Property
End Class

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.9032.0")>  _
Public Delegate Sub Con_RepLoteDetalleTotalCompletedEventHandler(ByVal sender As Object, ByVal e As Con_RepLoteDetalleTotalCompletedEventArgs)

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.9032.0"),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code")>  _
Public Class Con_RepLoteDetalleTotalCompletedEventArgs
    Inherits System.ComponentModel.AsyncCompletedEventArgs
    
    Private results() As Object
    
    ''' <summary>
    ''' DataSet-result arguments for Con_RepLoteDetalleTotal, separate from Con_RepLoteDetalle only
    ''' by type.
    ''' </summary>
    Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
        MyBase.New(exception, cancelled, userState)
        Me.results = results
    End Sub
    
    '''<remarks/>
    Public ReadOnly Property Result() As System.Data.DataSet
        Get
            Me.RaiseExceptionIfNecessary
            ' The cast neither copies nor validates the tables inside the DataSet; it only checks
            ' the object's type.
            Return CType(Me.results(0),System.Data.DataSet)
        End Get
    End Property
End Class

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.9032.0")>  _
Public Delegate Sub ExisteDMCompletedEventHandler(ByVal sender As Object, ByVal e As ExisteDMCompletedEventArgs)

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.9032.0"),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code")>  _
Public Class ExisteDMCompletedEventArgs
    Inherits System.ComponentModel.AsyncCompletedEventArgs
    
    Private results() As Object
    
    ''' <summary>
    ''' Arguments whose result is a Boolean. Conversion rules differ from the DataSet variants
    ''' because Boolean is a value type.
    ''' </summary>
    Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
        MyBase.New(exception, cancelled, userState)
        Me.results = results
    End Sub
    
    '''<remarks/>
    Public ReadOnly Property Result() As Boolean
        Get
            ' A failed call throws here rather than reporting False, so False below comes only
            ' from the stored value.
            Me.RaiseExceptionIfNecessary
            ' Conversion from Object to Boolean: boxed True or False pass through, and Nothing
            ' gives False. A boxed 0 gives False, while -1 or 5 gives True. The string "True"
            ' gives True, and "abc" throws InvalidCastException.
            Return CType(Me.results(0),Boolean)
        End Get
    End Property
End Class

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.9032.0")>  _
Public Delegate Sub DMCompletedEventHandler(ByVal sender As Object, ByVal e As DMCompletedEventArgs)

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.9032.0"),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code")>  _
Public Class DMCompletedEventArgs
    Inherits System.ComponentModel.AsyncCompletedEventArgs
    
    Private results() As Object
    
    ''' <summary>
    ''' DataSet-result arguments for DM, with the array kept and the other values forwarded.
    ''' </summary>
    Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
        MyBase.New(exception, cancelled, userState)
        Me.results = results
    End Sub
    
    '''<remarks/>
    Public ReadOnly Property Result() As System.Data.DataSet
        Get
            Me.RaiseExceptionIfNecessary
            ' DataSet cast of slot 0. A failed or cancelled DM call never reaches this line.
            Return CType(Me.results(0),System.Data.DataSet)
        End Get
    End Property
End Class

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.9032.0")>  _
Public Delegate Sub InsertaDMCompletedEventHandler(ByVal sender As Object, ByVal e As InsertaDMCompletedEventArgs)

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.9032.0"),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code")>  _
Public Class InsertaDMCompletedEventArgs
    Inherits System.ComponentModel.AsyncCompletedEventArgs
    
    ''' <summary>
    ''' This results array is expected to hold two slots: the Boolean outcome at 0 and the Repetidos
    ''' count at 1.
    ''' </summary>
    Private results() As Object
    
    ''' <summary>
    ''' Both properties below index the same stored array, so one array supplies both values.
    ''' </summary>
    Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
        MyBase.New(exception, cancelled, userState)
        Me.results = results
    End Sub
    
    '''<remarks/>
    Public ReadOnly Property Result() As Boolean
        Get
            Me.RaiseExceptionIfNecessary
            ' Slot 0 becomes Result. With results {True, 3}, Result is True.
            Return CType(Me.results(0),Boolean)
        End Get
    End Property
    
    '''<remarks/>
    Public ReadOnly Property Repetidos() As Integer
        Get
            ' Repeated here because a handler may read Repetidos without ever reading Result, and
            ' a failed call must still throw.
            Me.RaiseExceptionIfNecessary
            ' Slot 1 becomes Repetidos. With results {True, 3} this gives 3. A one-element array
            ' throws IndexOutOfRangeException here even though Result works, and Nothing in slot 1
            ' gives 0.
            Return CType(Me.results(1),Integer)
        End Get
    End Property
End Class

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.9032.0")>  _
Public Delegate Sub InsertaDM1CompletedEventHandler(ByVal sender As Object, ByVal e As InsertaDM1CompletedEventArgs)

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.9032.0"),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code")>  _
Public Class InsertaDM1CompletedEventArgs
    Inherits System.ComponentModel.AsyncCompletedEventArgs
    
    Private results() As Object
    
    ''' <summary>
    ''' Two-slot arguments for InsertaDM1, laid out like InsertaDMCompletedEventArgs.
    ''' </summary>
    Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
        MyBase.New(exception, cancelled, userState)
        Me.results = results
    End Sub
    
    '''<remarks/>
    Public ReadOnly Property Result() As Boolean
        Get
            Me.RaiseExceptionIfNecessary
            ' Boolean from slot 0. The string "False" gives False, and Nothing also gives False.
            Return CType(Me.results(0),Boolean)
        End Get
    End Property
    
    '''<remarks/>
    Public ReadOnly Property Repetidos() As Integer
        Get
            ' Each of the two properties runs the guard independently, so reading both costs two
            ' checks.
            Me.RaiseExceptionIfNecessary
            ' Integer from slot 1. A boxed Double 1.5 rounds to even and gives 2, and a value
            ' above Integer.MaxValue throws OverflowException.
            Return CType(Me.results(1),Integer)
        End Get
    End Property
End Class

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.9032.0")>  _
Public Delegate Sub CargaDMCompletedEventHandler(ByVal sender As Object, ByVal e As CargaDMCompletedEventArgs)

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.9032.0"),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code")>  _
Public Class CargaDMCompletedEventArgs
    Inherits System.ComponentModel.AsyncCompletedEventArgs
    
    Private results() As Object
    
    ''' <summary>
    ''' Boolean-result arguments for CargaDM, reading only slot 0. Unlike the insert variants, this
    ''' class has no Repetidos property.
    ''' </summary>
    Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
        MyBase.New(exception, cancelled, userState)
        Me.results = results
    End Sub
    
    '''<remarks/>
    Public ReadOnly Property Result() As Boolean
        Get
            ' Ensures a cancelled CargaDM call throws InvalidOperationException instead of
            ' returning False.
            Me.RaiseExceptionIfNecessary
            ' Nothing in slot 0 gives False, so a missing value is indistinguishable from a
            ' negative answer.
            Return CType(Me.results(0),Boolean)
        End Get
    End Property
End Class

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.9032.0")>  _
Public Delegate Sub InsertaDEVConCompletedEventHandler(ByVal sender As Object, ByVal e As InsertaDEVConCompletedEventArgs)

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.9032.0"),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code")>  _
Public Class InsertaDEVConCompletedEventArgs
    Inherits System.ComponentModel.AsyncCompletedEventArgs
    
    Private results() As Object
    
    ''' <summary>
    ''' Two-slot arguments for InsertaDEVCon: the Boolean at index 0 and the Repetidos count at
    ''' index 1.
    ''' </summary>
    Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
        MyBase.New(exception, cancelled, userState)
        Me.results = results
    End Sub
    
    '''<remarks/>
    Public ReadOnly Property Result() As Boolean
        Get
            Me.RaiseExceptionIfNecessary
            ' Boolean from slot 0. A boxed Integer 1 gives True.
            Return CType(Me.results(0),Boolean)
        End Get
    End Property
    
    '''<remarks/>
    Public ReadOnly Property Repetidos() As Integer
        Get
            ' Guard repeated for the second property so that Repetidos alone still reports
            ' failures.
            Me.RaiseExceptionIfNecessary
            ' Integer from slot 1. With results {False, 0}, Result is False and Repetidos is 0. A
            ' two-slot array whose second element is "7" gives 7 after string conversion.
            Return CType(Me.results(1),Integer)
        End Get
    End Property
End Class

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.9032.0")>  _
Public Delegate Sub Get_DocLoteCompletedEventHandler(ByVal sender As Object, ByVal e As Get_DocLoteCompletedEventArgs)

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.9032.0"),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code")>  _
Public Class Get_DocLoteCompletedEventArgs
    Inherits System.ComponentModel.AsyncCompletedEventArgs
    
    Private results() As Object
    
    ''' <summary>
    ''' DataSet-result arguments for Get_DocLote, constructed without inspecting the array.
    ''' </summary>
    Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
        MyBase.New(exception, cancelled, userState)
        Me.results = results
    End Sub
    
    '''<remarks/>
    Public ReadOnly Property Result() As System.Data.DataSet
        Get
            Me.RaiseExceptionIfNecessary
            ' Returns the caller's DataSet object itself, typed as DataSet.
            Return CType(Me.results(0),System.Data.DataSet)
        End Get
    End Property
End Class

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.9032.0")>  _
Public Delegate Sub Get_DocDevCompletedEventHandler(ByVal sender As Object, ByVal e As Get_DocDevCompletedEventArgs)

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.9032.0"),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code")>  _
Public Class Get_DocDevCompletedEventArgs
    Inherits System.ComponentModel.AsyncCompletedEventArgs
    
    Private results() As Object
    
    ''' <summary>
    ''' DataSet-result arguments for Get_DocDev, with the same ownership of the array as the other
    ''' DataSet variants.
    ''' </summary>
    Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
        MyBase.New(exception, cancelled, userState)
        Me.results = results
    End Sub
    
    '''<remarks/>
    Public ReadOnly Property Result() As System.Data.DataSet
        Get
            ' Any recorded error is rethrown on every read, wrapped as TargetInvocationException.
            Me.RaiseExceptionIfNecessary
            Return CType(Me.results(0),System.Data.DataSet)
        End Get
    End Property
End Class

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.9032.0")>  _
Public Delegate Sub Get_ConDevolucionesCompletedEventHandler(ByVal sender As Object, ByVal e As Get_ConDevolucionesCompletedEventArgs)

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.9032.0"),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code")>  _
Public Class Get_ConDevolucionesCompletedEventArgs
    Inherits System.ComponentModel.AsyncCompletedEventArgs
    
    Private results() As Object
    
    ''' <summary>
    ''' DataSet-result arguments for Get_ConDevoluciones. The base class keeps the error and
    ''' cancellation data.
    ''' </summary>
    Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
        MyBase.New(exception, cancelled, userState)
        Me.results = results
    End Sub
    
    '''<remarks/>
    Public ReadOnly Property Result() As System.Data.DataSet
        Get
            Me.RaiseExceptionIfNecessary
            ' InvalidCastException here means slot 0 held some non-DataSet object, not that the
            ' call failed.
            Return CType(Me.results(0),System.Data.DataSet)
        End Get
    End Property
End Class

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.9032.0")>  _
Public Delegate Sub Get_ConImagenChequeCompletedEventHandler(ByVal sender As Object, ByVal e As Get_ConImagenChequeCompletedEventArgs)

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.9032.0"),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code")>  _
Public Class Get_ConImagenChequeCompletedEventArgs
    Inherits System.ComponentModel.AsyncCompletedEventArgs
    
    Private results() As Object
    
    ''' <summary>
    ''' DataSet-result arguments for Get_ConImagenCheque. The array is kept by reference as given.
    ''' </summary>
    Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
        MyBase.New(exception, cancelled, userState)
        Me.results = results
    End Sub
    
    '''<remarks/>
    Public ReadOnly Property Result() As System.Data.DataSet
        Get
            Me.RaiseExceptionIfNecessary
            ' Returns Nothing when slot 0 is Nothing, so callers should check before reading
            ' tables or rows.
            Return CType(Me.results(0),System.Data.DataSet)
        End Get
    End Property
End Class

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.9032.0")>  _
Public Delegate Sub Get_CatPlazasCompletedEventHandler(ByVal sender As Object, ByVal e As Get_CatPlazasCompletedEventArgs)

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.9032.0"),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code")>  _
Public Class Get_CatPlazasCompletedEventArgs
    Inherits System.ComponentModel.AsyncCompletedEventArgs
    
    Private results() As Object
    
    ''' <summary>
    ''' DataSet-result arguments for Get_CatPlazas, following the single-slot layout.
    ''' </summary>
    Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
        MyBase.New(exception, cancelled, userState)
        Me.results = results
    End Sub
    
    '''<remarks/>
    Public ReadOnly Property Result() As System.Data.DataSet
        Get
            ' A cancelled Get_CatPlazas call throws here, so handlers that treat cancellation as
            ' normal should test e.Cancelled first.
            Me.RaiseExceptionIfNecessary
            Return CType(Me.results(0),System.Data.DataSet)
        End Get
    End Property
End Class

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.9032.0")>  _
Public Delegate Sub Get_CatMonedasCompletedEventHandler(ByVal sender As Object, ByVal e As Get_CatMonedasCompletedEventArgs)

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.9032.0"),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code")>  _
Public Class Get_CatMonedasCompletedEventArgs
    Inherits System.ComponentModel.AsyncCompletedEventArgs
    
    Private results() As Object
    
    ''' <summary>
    ''' DataSet-result arguments for Get_CatMonedas, which accept any array without checks.
    ''' </summary>
    Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
        MyBase.New(exception, cancelled, userState)
        Me.results = results
    End Sub
    
    '''<remarks/>
    Public ReadOnly Property Result() As System.Data.DataSet
        Get
            Me.RaiseExceptionIfNecessary
            ' Slot-0 cast to DataSet. An empty array gives IndexOutOfRangeException only after the
            ' error check has passed.
            Return CType(Me.results(0),System.Data.DataSet)
        End Get
    End Property
End Class

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.9032.0")>  _
Public Delegate Sub InsertaArchivosC21CompletedEventHandler(ByVal sender As Object, ByVal e As InsertaArchivosC21CompletedEventArgs)

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.9032.0"),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code")>  _
Public Class InsertaArchivosC21CompletedEventArgs
    Inherits System.ComponentModel.AsyncCompletedEventArgs
    
    Private results() As Object
    
    ''' <summary>
    ''' Arguments whose result is a Long. Conversion from Object is used, as for the Integer
    ''' variants.
    ''' </summary>
    Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
        MyBase.New(exception, cancelled, userState)
        Me.results = results
    End Sub
    
    '''<remarks/>
    Public ReadOnly Property Result() As Long
        Get
            ' Throws for failed or cancelled calls before the value is converted, so a 0 below
            ' never stands for an error.
            Me.RaiseExceptionIfNecessary
            ' Conversion from Object to Long: a boxed Integer 7 widens to 7, and Nothing gives 0.
            ' The string "9000000000" gives 9000000000, which would overflow an Integer.
            Return CType(Me.results(0),Long)
        End Get
    End Property
End Class

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.9032.0")>  _
Public Delegate Sub InsArchivosC21CompletedEventHandler(ByVal sender As Object, ByVal e As InsArchivosC21CompletedEventArgs)

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.9032.0"),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code")>  _
Public Class InsArchivosC21CompletedEventArgs
    Inherits System.ComponentModel.AsyncCompletedEventArgs
    
    Private results() As Object
    
    ''' <summary>
    ''' Long-result arguments for InsArchivosC21, built like the InsertaArchivosC21 arguments.
    ''' </summary>
    Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
        MyBase.New(exception, cancelled, userState)
        Me.results = results
    End Sub
    
    '''<remarks/>
    Public ReadOnly Property Result() As Long
        Get
            ' Guard before conversion, identical in effect to the one in
            ' InsertaArchivosC21CompletedEventArgs.
            Me.RaiseExceptionIfNecessary
            ' A boxed Double 2.5 rounds to even and gives 2, and a non-numeric string throws
            ' InvalidCastException.
            Return CType(Me.results(0),Long)
        End Get
    End Property
End Class

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.9032.0")>  _
Public Delegate Sub ConsultaDM_RepTotCompletedEventHandler(ByVal sender As Object, ByVal e As ConsultaDM_RepTotCompletedEventArgs)

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.9032.0"),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code")>  _
Public Class ConsultaDM_RepTotCompletedEventArgs
    Inherits System.ComponentModel.AsyncCompletedEventArgs
    
    Private results() As Object
    
    ''' <summary>
    ''' DataSet-result arguments for ConsultaDM_RepTot. The array is stored as given, and the
    ''' remaining three values go to the base.
    ''' </summary>
    Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
        MyBase.New(exception, cancelled, userState)
        Me.results = results
    End Sub
    
    '''<remarks/>
    Public ReadOnly Property Result() As System.Data.DataSet
        Get
            ' A failed ConsultaDM_RepTot call throws TargetInvocationException here, with the
            ' original exception as InnerException.
            Me.RaiseExceptionIfNecessary
            ' Returns the slot-0 DataSet, Nothing if that slot is Nothing, and
            ' InvalidCastException for any other object type.
            Return CType(Me.results(0),System.Data.DataSet)
        End Get
    End Property
End Class
