' Defines, for each asynchronous service operation, a handler delegate and a completion-argument
' class that carries that operation's return values to the event's subscribers. The code that
' finishes an operation builds the argument with the raw results array, any exception, the cancel
' flag and the caller's state token, and then hands it to the matching delegate. A subscriber
' reads typed properties. Each getter first asks the base class to throw if the operation failed
' or was cancelled, and only then converts one fixed slot of the array. The slot order must
' therefore match the order in which the finishing code packed the values: slot 0 for Result, and
' slots 1 to 3 for the extra outputs some operations return.
Option Strict Off
Option Explicit On

Imports System
Imports System.ComponentModel
Imports System.Diagnostics
Imports System.Web.Services
Imports System.Web.Services.Protocols
Imports System.Xml.Serialization


'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.9032.0")>  _
Public Delegate Sub InsColaTrabajoCompletedEventHandler(ByVal sender As Object, ByVal e As InsColaTrabajoCompletedEventArgs)

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.9032.0"),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code")>  _
Public Partial Class InsColaTrabajoCompletedEventArgs
    Inherits System.ComponentModel.AsyncCompletedEventArgs
    
    ''' <summary>
    ''' Holds the InsColaTrabajo outputs in the order the finishing code packed them. Only slot 0 is
    ''' read here, as a Boolean. The array reference is stored as given and is not copied, so later
    ''' writes to that array by its owner show through Result.
    ''' </summary>
    Private results() As Object
    
    ''' <summary>
    ''' Friend scope means only code in the same assembly can build this argument, normally the code
    ''' that finishes the InsColaTrabajo call and raises the matching event.
    ''' </summary>
    Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
        ' The base class keeps the exception, the cancel flag and the state token. These back
        ' Error, Cancelled and UserState, and they drive the check made before any result is read.
        MyBase.New(exception, cancelled, userState)
        Me.results = results
    End Sub
    
    '''<remarks/>
    Public ReadOnly Property Result() As Boolean
        Get
            ' Throws a TargetInvocationException wrapping Error if the call failed, otherwise an
            ' InvalidOperationException if it was cancelled. A handler that wants no exception
            ' must test Error and Cancelled before touching Result.
            Me.RaiseExceptionIfNecessary
            ' Uses the Visual Basic runtime conversion from Object. A slot holding Nothing reads
            ' as False, and an empty array raises IndexOutOfRangeException here rather than in the
            ' constructor.
            Return CType(Me.results(0),Boolean)
        End Get
    End Property
End Class

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.9032.0")>  _
Public Delegate Sub BuscaColaTrabajoCompletedEventHandler(ByVal sender As Object, ByVal e As BuscaColaTrabajoCompletedEventArgs)

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.9032.0"),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code")>  _
Public Partial Class BuscaColaTrabajoCompletedEventArgs
    Inherits System.ComponentModel.AsyncCompletedEventArgs
    
    ''' <summary>
    ''' Slot 0 of the BuscaColaTrabajo outputs must hold a DataSet or Nothing. Any other type fails
    ''' only when Result is read.
    ''' </summary>
    Private results() As Object
    
    ''' <summary>
    ''' Stores its arguments without checking them, so a Nothing or short results array is accepted
    ''' here and surfaces later as an exception from the getter.
    ''' </summary>
    Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
        MyBase.New(exception, cancelled, userState)
        Me.results = results
    End Sub
    
    '''<remarks/>
    Public ReadOnly Property Result() As System.Data.DataSet
        Get
            ' The guard runs on every read, not once. Each access to Result after a failed call
            ' throws again.
            Me.RaiseExceptionIfNecessary
            ' This is a conversion to a reference type. Nothing passes through as Nothing, and any
            ' other type raises InvalidCastException. Each read returns the same DataSet instance,
            ' so changes one handler makes to its tables are seen by later handlers of the same
            ' event.
            Return CType(Me.results(0),System.Data.DataSet)
        End Get
    End Property
End Class

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.9032.0")>  _
Public Delegate Sub ActualizaColaTrabajoCompletedEventHandler(ByVal sender As Object, ByVal e As ActualizaColaTrabajoCompletedEventArgs)

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.9032.0"),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code")>  _
Public Partial Class ActualizaColaTrabajoCompletedEventArgs
    Inherits System.ComponentModel.AsyncCompletedEventArgs
    
    ''' <summary>
    ''' Slot 0 carries the Boolean outcome of ActualizaColaTrabajo. Nothing else in the array is
    ''' read.
    ''' </summary>
    Private results() As Object
    
    ''' <summary>
    ''' Parameter order is results, exception, cancelled, userState. Only the first is kept here;
    ''' the other three go straight to the base class.
    ''' </summary>
    Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
        MyBase.New(exception, cancelled, userState)
        Me.results = results
    End Sub
    
    '''<remarks/>
    Public ReadOnly Property Result() As Boolean
        Get
            ' The class-level DebuggerStepThrough attribute makes the debugger step over this
            ' getter, so an exception thrown here appears at the line in the handler that read
            ' Result.
            Me.RaiseExceptionIfNecessary
            ' Because the conversion goes through the runtime, a boxed String also converts.
            ' "True" or "1" reads as True, "0" reads as False, and text such as "abc" raises
            ' InvalidCastException.
            Return CType(Me.results(0),Boolean)
        End Get
    End Property
End Class

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.9032.0")>  _
Public Delegate Sub SaveDataImagesChequesCompletedEventHandler(ByVal sender As Object, ByVal e As SaveDataImagesChequesCompletedEventArgs)

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.9032.0"),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code")>  _
Public Partial Class SaveDataImagesChequesCompletedEventArgs
    Inherits System.ComponentModel.AsyncCompletedEventArgs
    
    ''' <summary>
    ''' SaveDataImagesCheques returns two values. Slot 0 is read as a DataSet for Result and slot 1
    ''' as an Integer for Rep, so the finishing code must pack at least two elements.
    ''' </summary>
    Private results() As Object
    
    ''' <summary>
    ''' Only code in this assembly can create the argument, so subscribers can rely on receiving it
    ''' from the completion path rather than constructing their own.
    ''' </summary>
    Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
        MyBase.New(exception, cancelled, userState)
        Me.results = results
    End Sub
    
    '''<remarks/>
    Public ReadOnly Property Result() As System.Data.DataSet
        Get
            ' Both Result and Rep apply the same guard, so neither value is reachable once the
            ' call failed or was cancelled.
            Me.RaiseExceptionIfNecessary
            ' With a one-element array this read still works while Rep fails, because each getter
            ' touches only its own slot.
            Return CType(Me.results(0),System.Data.DataSet)
        End Get
    End Property
    
    '''<remarks/>
    Public ReadOnly Property Rep() As Integer
        Get
            ' Repeats the error and cancel check independently of Result, so reading Rep alone is
            ' enough to surface a failure.
            Me.RaiseExceptionIfNecessary
            ' The Integer conversion treats Nothing as 0. A boxed Double is rounded to nearest
            ' with ties to even, so 2.5 gives 2 and 3.5 gives 4. A value outside the Integer range
            ' raises OverflowException.
            Return CType(Me.results(1),Integer)
        End Get
    End Property
End Class

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.9032.0")>  _
Public Delegate Sub GetReportsRemesasCompletedEventHandler(ByVal sender As Object, ByVal e As GetReportsRemesasCompletedEventArgs)

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.9032.0"),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code")>  _
Public Partial Class GetReportsRemesasCompletedEventArgs
    Inherits System.ComponentModel.AsyncCompletedEventArgs
    
    ''' <summary>
    ''' Slot 0 of the GetReportsRemesas outputs carries a DataSet or Nothing.
    ''' </summary>
    Private results() As Object
    
    ''' <summary>
    ''' The userState passed on is returned unchanged by UserState, which lets a subscriber match
    ''' this completion to the call that started it when several calls overlap.
    ''' </summary>
    Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
        MyBase.New(exception, cancelled, userState)
        Me.results = results
    End Sub
    
    '''<remarks/>
    Public ReadOnly Property Result() As System.Data.DataSet
        Get
            ' The error is checked before the cancel flag, so a call that both failed and was
            ' cancelled reports the failure.
            Me.RaiseExceptionIfNecessary
            ' Returns the stored reference itself. A handler that disposes of this DataSet affects
            ' every later reader of the same argument.
            Return CType(Me.results(0),System.Data.DataSet)
        End Get
    End Property
End Class

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.9032.0")>  _
Public Delegate Sub GetMicrCompletedEventHandler(ByVal sender As Object, ByVal e As GetMicrCompletedEventArgs)

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.9032.0"),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code")>  _
Public Partial Class GetMicrCompletedEventArgs
    Inherits System.ComponentModel.AsyncCompletedEventArgs
    
    ''' <summary>
    ''' Slot 0 of the GetMicr outputs is read as a String.
    ''' </summary>
    Private results() As Object
    
    ''' <summary>
    ''' The array is kept by reference, so the String read later is whatever slot 0 holds at the
    ''' moment of reading.
    ''' </summary>
    Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
        MyBase.New(exception, cancelled, userState)
        Me.results = results
    End Sub
    
    '''<remarks/>
    Public ReadOnly Property Result() As String
        Get
            ' When Error is set, the guard throws before the slot is converted, so a partially
            ' filled array from a failed call is never read.
            Me.RaiseExceptionIfNecessary
            ' Nothing stays Nothing, so callers must check for it before using String members. A
            ' boxed number converts to its text, so 12 reads as "12".
            Return CType(Me.results(0),String)
        End Get
    End Property
End Class

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.9032.0")>  _
Public Delegate Sub UpdateDataImagesRemesasCompletedEventHandler(ByVal sender As Object, ByVal e As UpdateDataImagesRemesasCompletedEventArgs)

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.9032.0"),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code")>  _
Public Partial Class UpdateDataImagesRemesasCompletedEventArgs
    Inherits System.ComponentModel.AsyncCompletedEventArgs
    
    ''' <summary>
    ''' UpdateDataImagesRemesas returns three values: slot 0 for the Boolean Result, slot 1 for Rep
    ''' and slot 2 for ErroresDevol. The array needs at least three elements for all getters to
    ''' succeed.
    ''' </summary>
    Private results() As Object
    
    ''' <summary>
    ''' No length check happens here. The minimum of three elements is enforced only indirectly, by
    ''' the getters' index reads.
    ''' </summary>
    Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
        MyBase.New(exception, cancelled, userState)
        Me.results = results
    End Sub
    
    '''<remarks/>
    Public ReadOnly Property Result() As Boolean
        Get
            ' Every getter repeats this guard, so the order in which a handler reads the three
            ' properties makes no difference to when an exception appears.
            Me.RaiseExceptionIfNecessary
            ' A False here comes either from the operation or from a Nothing in slot 0. The two
            ' cases cannot be told apart from this property.
            Return CType(Me.results(0),Boolean)
        End Get
    End Property
    
    '''<remarks/>
    Public ReadOnly Property Rep() As Integer
        Get
            ' Guards Rep the same way as Result before reading slot 1.
            Me.RaiseExceptionIfNecessary
            ' Slot 1 converts to Integer with Nothing read as 0. A numeric String such as "7"
            ' converts to 7.
            Return CType(Me.results(1),Integer)
        End Get
    End Property
    
    '''<remarks/>
    Public ReadOnly Property ErroresDevol() As Integer
        Get
            ' ErroresDevol depends on the same success check, so it cannot be read after a failure
            ' even if slot 2 was filled.
            Me.RaiseExceptionIfNecessary
            ' Reads slot 2. A two-element array raises IndexOutOfRangeException here only.
            Return CType(Me.results(2),Integer)
        End Get
    End Property
End Class

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.9032.0")>  _
Public Delegate Sub UpdateDataImagesChequesCompletedEventHandler(ByVal sender As Object, ByVal e As UpdateDataImagesChequesCompletedEventArgs)

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.9032.0"),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code")>  _
Public Partial Class UpdateDataImagesChequesCompletedEventArgs
    Inherits System.ComponentModel.AsyncCompletedEventArgs
    
    ''' <summary>
    ''' UpdateDataImagesCheques packs four values: a Boolean in slot 0, two Integers in slots 1 and
    ''' 2, and a Double in slot 3.
    ''' </summary>
    Private results() As Object
    
    ''' <summary>
    ''' The base class stores the exception as Error. The getters wrap it in
    ''' TargetInvocationException, so handlers that catch around a property read find the original
    ''' error in InnerException.
    ''' </summary>
    Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
        MyBase.New(exception, cancelled, userState)
        Me.results = results
    End Sub
    
    '''<remarks/>
    Public ReadOnly Property Result() As Boolean
        Get
            ' Each of the four getters begins with this guard.
            Me.RaiseExceptionIfNecessary
            ' Slot 0 is converted from Object each time it is read. A handler that needs the value
            ' several times can keep it in a local variable after one successful read.
            Return CType(Me.results(0),Boolean)
        End Get
    End Property
    
    '''<remarks/>
    Public ReadOnly Property Rep() As Integer
        Get
            ' Guard for Rep, identical to the one on Result.
            Me.RaiseExceptionIfNecessary
            ' Slot 1 is rounded to an Integer if it holds a fractional number, for example 4.5
            ' becomes 4 under ties-to-even.
            Return CType(Me.results(1),Integer)
        End Get
    End Property
    
    '''<remarks/>
    Public ReadOnly Property ErroresDevol() As Integer
        Get
            ' Guard for ErroresDevol before slot 2 is touched.
            Me.RaiseExceptionIfNecessary
            ' Slot 2 uses the same Integer rules as slot 1. Nothing reads as 0.
            Return CType(Me.results(2),Integer)
        End Get
    End Property
    
    '''<remarks/>
    Public ReadOnly Property Importe() As Double
        Get
            ' Importe is guarded like the other three values.
            Me.RaiseExceptionIfNecessary
            ' Converts slot 3 to Double. Nothing reads as 0, and a boxed Integer 5 widens to 5.0
            ' without loss.
            Return CType(Me.results(3),Double)
        End Get
    End Property
End Class

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.9032.0")>  _
Public Delegate Sub GetDocumentosSucursalGeneracionRemesasCompletedEventHandler(ByVal sender As Object, ByVal e As GetDocumentosSucursalGeneracionRemesasCompletedEventArgs)

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.9032.0"),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code")>  _
Public Partial Class GetDocumentosSucursalGeneracionRemesasCompletedEventArgs
    Inherits System.ComponentModel.AsyncCompletedEventArgs
    
    ''' <summary>
    ''' Slot 0 of the GetDocumentosSucursalGeneracionRemesas outputs holds the DataSet read by
    ''' Result.
    ''' </summary>
    Private results() As Object
    
    ''' <summary>
    ''' Built once per completed call. The event argument is not reused across calls, since results
    ''' is only set here.
    ''' </summary>
    Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
        MyBase.New(exception, cancelled, userState)
        Me.results = results
    End Sub
    
    '''<remarks/>
    Public ReadOnly Property Result() As System.Data.DataSet
        Get
            ' A cancelled call throws InvalidOperationException here even when slot 0 already
            ' holds a DataSet.
            Me.RaiseExceptionIfNecessary
            ' Returns Nothing when slot 0 is Nothing, so handlers should check before using
            ' Tables.
            Return CType(Me.results(0),System.Data.DataSet)
        End Get
    End Property
End Class

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.9032.0")>  _
Public Delegate Sub GetDocumentosSucursalGeneracionRemesasXLoteCompletedEventHandler(ByVal sender As Object, ByVal e As GetDocumentosSucursalGeneracionRemesasXLoteCompletedEventArgs)

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.9032.0"),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code")>  _
Public Partial Class GetDocumentosSucursalGeneracionRemesasXLoteCompletedEventArgs
    Inherits System.ComponentModel.AsyncCompletedEventArgs
    
    ''' <summary>
    ''' Same single-slot layout as the non-XLote variant above, read as a DataSet.
    ''' </summary>
    Private results() As Object
    
    ''' <summary>
    ''' Keeps the array reference and passes the completion status to the base class.
    ''' </summary>
    Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
        MyBase.New(exception, cancelled, userState)
        Me.results = results
    End Sub
    
    '''<remarks/>
    Public ReadOnly Property Result() As System.Data.DataSet
        Get
            ' Guards against reading outputs of a failed or cancelled call.
            Me.RaiseExceptionIfNecessary
            ' A slot holding something other than a DataSet raises InvalidCastException rather
            ' than returning Nothing.
            Return CType(Me.results(0),System.Data.DataSet)
        End Get
    End Property
End Class

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.9032.0")>  _
Public Delegate Sub DeleteDataImagesCompletedEventHandler(ByVal sender As Object, ByVal e As DeleteDataImagesCompletedEventArgs)

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.9032.0"),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code")>  _
Public Partial Class DeleteDataImagesCompletedEventArgs
    Inherits System.ComponentModel.AsyncCompletedEventArgs
    
    ''' <summary>
    ''' Slot 0 of the DeleteDataImages outputs is read as a Boolean.
    ''' </summary>
    Private results() As Object
    
    ''' <summary>
    ''' Friend constructor that stores the outputs for the Boolean Result.
    ''' </summary>
    Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
        MyBase.New(exception, cancelled, userState)
        Me.results = results
    End Sub
    
    '''<remarks/>
    Public ReadOnly Property Result() As Boolean
        Get
            ' Throws before conversion when the call failed.
            Me.RaiseExceptionIfNecessary
            ' Nothing in slot 0 reads as False, the same as a reported False.
            Return CType(Me.results(0),Boolean)
        End Get
    End Property
End Class

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.9032.0")>  _
Public Delegate Sub DeleteDataImagesRemesasCompletedEventHandler(ByVal sender As Object, ByVal e As DeleteDataImagesRemesasCompletedEventArgs)

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.9032.0"),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code")>  _
Public Partial Class DeleteDataImagesRemesasCompletedEventArgs
    Inherits System.ComponentModel.AsyncCompletedEventArgs
    
    ''' <summary>
    ''' Slot 0 of the DeleteDataImagesRemesas outputs is read as a Boolean.
    ''' </summary>
    Private results() As Object
    
    ''' <summary>
    ''' Stores the outputs and completion status for one DeleteDataImagesRemesas call.
    ''' </summary>
    Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
        MyBase.New(exception, cancelled, userState)
        Me.results = results
    End Sub
    
    '''<remarks/>
    Public ReadOnly Property Result() As Boolean
        Get
            ' Must run before the slot is read, so that a failure surfaces as an exception instead
            ' of a default False.
            Me.RaiseExceptionIfNecessary
            ' Runtime Boolean conversion: a nonzero number reads as True, and 0 reads as False.
            Return CType(Me.results(0),Boolean)
        End Get
    End Property
End Class

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.9032.0")>  _
Public Delegate Sub DeleteDataImagesXLoteCompletedEventHandler(ByVal sender As Object, ByVal e As DeleteDataImagesXLoteCompletedEventArgs)

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.9032.0"),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code")>  _
Public Partial Class DeleteDataImagesXLoteCompletedEventArgs
    Inherits System.ComponentModel.AsyncCompletedEventArgs
    
    ''' <summary>
    ''' Slot 0 of the DeleteDataImagesXLote outputs is read as a Boolean.
    ''' </summary>
    Private results() As Object
    
    ''' <summary>
    ''' The three status arguments feed the base class, and the array is kept for Result.
    ''' </summary>
    Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
        MyBase.New(exception, cancelled, userState)
        Me.results = results
    End Sub
    
    '''<remarks/>
    Public ReadOnly Property Result() As Boolean
        Get
            ' Throws on failure or cancellation.
            Me.RaiseExceptionIfNecessary
            ' An empty array raises IndexOutOfRangeException here.
            Return CType(Me.results(0),Boolean)
        End Get
    End Property
End Class

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.9032.0")>  _
Public Delegate Sub GetInfoLoteRemesaCompletedEventHandler(ByVal sender As Object, ByVal e As GetInfoLoteRemesaCompletedEventArgs)

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.9032.0"),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code")>  _
Public Partial Class GetInfoLoteRemesaCompletedEventArgs
    Inherits System.ComponentModel.AsyncCompletedEventArgs
    
    ''' <summary>
    ''' Slot 0 of the GetInfoLoteRemesa outputs is read as a DataSet.
    ''' </summary>
    Private results() As Object
    
    ''' <summary>
    ''' Stores the output array by reference.
    ''' </summary>
    Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
        MyBase.New(exception, cancelled, userState)
        Me.results = results
    End Sub
    
    '''<remarks/>
    Public ReadOnly Property Result() As System.Data.DataSet
        Get
            ' Reading Result without first testing Error or Cancelled means this line can throw
            ' inside the handler.
            Me.RaiseExceptionIfNecessary
            ' Returns the DataSet instance from slot 0 unchanged.
            Return CType(Me.results(0),System.Data.DataSet)
        End Get
    End Property
End Class

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.9032.0")>  _
Public Delegate Sub GetChequesXLoteCompletedEventHandler(ByVal sender As Object, ByVal e As GetChequesXLoteCompletedEventArgs)

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.9032.0"),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code")>  _
Public Partial Class GetChequesXLoteCompletedEventArgs
    Inherits System.ComponentModel.AsyncCompletedEventArgs
    
    ''' <summary>
    ''' Slot 0 of the GetChequesXLote outputs is read as a DataSet.
    ''' </summary>
    Private results() As Object
    
    ''' <summary>
    ''' Creates the argument for one completed GetChequesXLote call.
    ''' </summary>
    Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
        MyBase.New(exception, cancelled, userState)
        Me.results = results
    End Sub
    
    '''<remarks/>
    Public ReadOnly Property Result() As System.Data.DataSet
        Get
            ' Guard against failed or cancelled calls.
            Me.RaiseExceptionIfNecessary
            ' Nothing passes through; any non-DataSet value raises InvalidCastException.
            Return CType(Me.results(0),System.Data.DataSet)
        End Get
    End Property
End Class

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.9032.0")>  _
Public Delegate Sub ModificaConfParametrosCompletedEventHandler(ByVal sender As Object, ByVal e As ModificaConfParametrosCompletedEventArgs)

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.9032.0"),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code")>  _
Public Partial Class ModificaConfParametrosCompletedEventArgs
    Inherits System.ComponentModel.AsyncCompletedEventArgs
    
    ''' <summary>
    ''' Slot 0 of the ModificaConfParametros outputs is read as a Boolean.
    ''' </summary>
    Private results() As Object
    
    ''' <summary>
    ''' Stores the outputs and completion status.
    ''' </summary>
    Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
        MyBase.New(exception, cancelled, userState)
        Me.results = results
    End Sub
    
    '''<remarks/>
    Public ReadOnly Property Result() As Boolean
        Get
            ' Throws TargetInvocationException when Error is set.
            Me.RaiseExceptionIfNecessary
            ' A Nothing slot reads as False, so False does not prove the operation ran.
            Return CType(Me.results(0),Boolean)
        End Get
    End Property
End Class

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.9032.0")>  _
Public Delegate Sub getTipoDocDescCompletedEventHandler(ByVal sender As Object, ByVal e As getTipoDocDescCompletedEventArgs)

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.9032.0"),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code")>  _
Public Partial Class getTipoDocDescCompletedEventArgs
    Inherits System.ComponentModel.AsyncCompletedEventArgs
    
    ''' <summary>
    ''' Slot 0 of the getTipoDocDesc outputs is read as a DataSet.
    ''' </summary>
    Private results() As Object
    
    ''' <summary>
    ''' Stores the outputs; the lowercase type name is kept exactly as the delegate declares it.
    ''' </summary>
    Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
        MyBase.New(exception, cancelled, userState)
        Me.results = results
    End Sub
    
    '''<remarks/>
    Public ReadOnly Property Result() As System.Data.DataSet
        Get
            ' Throws before reading when the call failed or was cancelled.
            Me.RaiseExceptionIfNecessary
            ' Returns the shared DataSet reference held in slot 0.
            Return CType(Me.results(0),System.Data.DataSet)
        End Get
    End Property
End Class

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.9032.0")>  _
Public Delegate Sub InsertaTEICompletedEventHandler(ByVal sender As Object, ByVal e As InsertaTEICompletedEventArgs)

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.9032.0"),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code")>  _
Public Partial Class InsertaTEICompletedEventArgs
    Inherits System.ComponentModel.AsyncCompletedEventArgs
    
    ''' <summary>
    ''' InsertaTEI packs two values: a Boolean in slot 0 for Result and an Integer in slot 1 for
    ''' Repetidos.
    ''' </summary>
    Private results() As Object
    
    ''' <summary>
    ''' The array must contain both slots for both properties to be readable.
    ''' </summary>
    Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
        MyBase.New(exception, cancelled, userState)
        Me.results = results
    End Sub
    
    '''<remarks/>
    Public ReadOnly Property Result() As Boolean
        Get
            ' The guard runs before slot 0 is read.
            Me.RaiseExceptionIfNecessary
            ' Result and Repetidos are independent reads of the same array. Reading one does not
            ' cache or validate the other.
            Return CType(Me.results(0),Boolean)
        End Get
    End Property
    
    '''<remarks/>
    Public ReadOnly Property Repetidos() As Integer
        Get
            ' Repetidos is blocked by the same error and cancel check.
            Me.RaiseExceptionIfNecessary
            ' Nothing in slot 1 reads as 0, and a one-element array raises
            ' IndexOutOfRangeException.
            Return CType(Me.results(1),Integer)
        End Get
    End Property
End Class

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.9032.0")>  _
Public Delegate Sub Get_SucursalesCompletedEventHandler(ByVal sender As Object, ByVal e As Get_SucursalesCompletedEventArgs)

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.9032.0"),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code")>  _
Public Partial Class Get_SucursalesCompletedEventArgs
    Inherits System.ComponentModel.AsyncCompletedEventArgs
    
    ''' <summary>
    ''' Slot 0 of the Get_Sucursales outputs is read as a DataSet.
    ''' </summary>
    Private results() As Object
    
    ''' <summary>
    ''' Stores the outputs for one Get_Sucursales completion.
    ''' </summary>
    Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
        MyBase.New(exception, cancelled, userState)
        Me.results = results
    End Sub
    
    '''<remarks/>
    Public ReadOnly Property Result() As System.Data.DataSet
        Get
            ' Throws when the call did not complete successfully.
            Me.RaiseExceptionIfNecessary
            ' Returns Nothing or the DataSet instance held in slot 0.
            Return CType(Me.results(0),System.Data.DataSet)
        End Get
    End Property
End Class

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.9032.0")>  _
Public Delegate Sub RepTEIvsDIGCompletedEventHandler(ByVal sender As Object, ByVal e As RepTEIvsDIGCompletedEventArgs)

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.9032.0"),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code")>  _
Public Partial Class RepTEIvsDIGCompletedEventArgs
    Inherits System.ComponentModel.AsyncCompletedEventArgs
    
    ''' <summary>
    ''' Slot 0 of the RepTEIvsDIG outputs is read as a DataSet.
    ''' </summary>
    Private results() As Object
    
    ''' <summary>
    ''' Stores the array and forwards the status.
    ''' </summary>
    Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
        MyBase.New(exception, cancelled, userState)
        Me.results = results
    End Sub
    
    '''<remarks/>
    Public ReadOnly Property Result() As System.Data.DataSet
        Get
            ' Throws on failure or cancellation.
            Me.RaiseExceptionIfNecessary
            ' A wrong slot type raises InvalidCastException.
            Return CType(Me.results(0),System.Data.DataSet)
        End Get
    End Property
End Class

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.9032.0")>  _
Public Delegate Sub RepTEIvsDIG_ConCompletedEventHandler(ByVal sender As Object, ByVal e As RepTEIvsDIG_ConCompletedEventArgs)

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.9032.0"),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code")>  _
Public Partial Class RepTEIvsDIG_ConCompletedEventArgs
    Inherits System.ComponentModel.AsyncCompletedEventArgs
    
    ''' <summary>
    ''' Slot 0 of the RepTEIvsDIG_Con outputs is read as a DataSet, separate from the RepTEIvsDIG
    ''' argument above.
    ''' </summary>
    Private results() As Object
    
    ''' <summary>
    ''' Stores the outputs for this completion.
    ''' </summary>
    Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
        MyBase.New(exception, cancelled, userState)
        Me.results = results
    End Sub
    
    '''<remarks/>
    Public ReadOnly Property Result() As System.Data.DataSet
        Get
            ' Guard before the slot is read.
            Me.RaiseExceptionIfNecessary
            ' Returns the same instance on every read.
            Return CType(Me.results(0),System.Data.DataSet)
        End Get
    End Property
End Class

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.9032.0")>  _
Public Delegate Sub InsertaArchivosSFCompletedEventHandler(ByVal sender As Object, ByVal e As InsertaArchivosSFCompletedEventArgs)

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.9032.0"),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code")>  _
Public Partial Class InsertaArchivosSFCompletedEventArgs
    Inherits System.ComponentModel.AsyncCompletedEventArgs
    
    ''' <summary>
    ''' Slot 0 of the InsertaArchivosSF outputs is read as a Boolean.
    ''' </summary>
    Private results() As Object
    
    ''' <summary>
    ''' Stores the outputs and completion status.
    ''' </summary>
    Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
        MyBase.New(exception, cancelled, userState)
        Me.results = results
    End Sub
    
    '''<remarks/>
    Public ReadOnly Property Result() As Boolean
        Get
            ' Throws before a failed call's slot can be read.
            Me.RaiseExceptionIfNecessary
            ' Converts slot 0. A String "False" reads as False.
            Return CType(Me.results(0),Boolean)
        End Get
    End Property
End Class

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.9032.0")>  _
Public Delegate Sub ConsultaArchivosSFCompletedEventHandler(ByVal sender As Object, ByVal e As ConsultaArchivosSFCompletedEventArgs)

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.9032.0"),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code")>  _
Public Partial Class ConsultaArchivosSFCompletedEventArgs
    Inherits System.ComponentModel.AsyncCompletedEventArgs
    
    ''' <summary>
    ''' Slot 0 of the ConsultaArchivosSF outputs is read as a DataSet.
    ''' </summary>
    Private results() As Object
    
    ''' <summary>
    ''' Stores the outputs for this completion.
    ''' </summary>
    Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
        MyBase.New(exception, cancelled, userState)
        Me.results = results
    End Sub
    
    '''<remarks/>
    Public ReadOnly Property Result() As System.Data.DataSet
        Get
            ' Throws on failure or cancellation.
            Me.RaiseExceptionIfNecessary
            ' Nothing passes through unchanged.
            Return CType(Me.results(0),System.Data.DataSet)
        End Get
    End Property
End Class

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.9032.0")>  _
Public Delegate Sub ActualizaArchivosSFCompletedEventHandler(ByVal sender As Object, ByVal e As ActualizaArchivosSFCompletedEventArgs)

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.9032.0"),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code")>  _
Public Partial Class ActualizaArchivosSFCompletedEventArgs
    Inherits System.ComponentModel.AsyncCompletedEventArgs
    
    ''' <summary>
    ''' Slot 0 of the ActualizaArchivosSF outputs is read as a Boolean.
    ''' </summary>
    Private results() As Object
    
    ''' <summary>
    ''' Stores the outputs and status.
    ''' </summary>
    Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
        MyBase.New(exception, cancelled, userState)
        Me.results = results
    End Sub
    
    '''<remarks/>
    Public ReadOnly Property Result() As Boolean
        Get
            ' Guard before the slot is read.
            Me.RaiseExceptionIfNecessary
            ' Nothing reads as False.
            Return CType(Me.results(0),Boolean)
        End Get
    End Property
End Class

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.9032.0")>  _
Public Delegate Sub DelArchivosEnviadosSFCompletedEventHandler(ByVal sender As Object, ByVal e As DelArchivosEnviadosSFCompletedEventArgs)

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.9032.0"),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code")>  _
Public Partial Class DelArchivosEnviadosSFCompletedEventArgs
    Inherits System.ComponentModel.AsyncCompletedEventArgs
    
    ''' <summary>
    ''' Slot 0 of the DelArchivosEnviadosSF outputs is read as a Boolean.
    ''' </summary>
    Private results() As Object
    
    ''' <summary>
    ''' Stores the outputs and status.
    ''' </summary>
    Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
        MyBase.New(exception, cancelled, userState)
        Me.results = results
    End Sub
    
    '''<remarks/>
    Public ReadOnly Property Result() As Boolean
        Get
            ' Throws when Error is set or the call was cancelled.
            Me.RaiseExceptionIfNecessary
            ' An empty array raises IndexOutOfRangeException here.
            Return CType(Me.results(0),Boolean)
        End Get
    End Property
End Class

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.9032.0")>  _
Public Delegate Sub GetKeysPlazaSucursalCompletedEventHandler(ByVal sender As Object, ByVal e As GetKeysPlazaSucursalCompletedEventArgs)

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.9032.0"),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code")>  _
Public Partial Class GetKeysPlazaSucursalCompletedEventArgs
    Inherits System.ComponentModel.AsyncCompletedEventArgs
    
    ''' <summary>
    ''' Slot 0 of the GetKeysPlazaSucursal outputs is read as a DataSet.
    ''' </summary>
    Private results() As Object
    
    ''' <summary>
    ''' Stores the outputs for this completion.
    ''' </summary>
    Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
        MyBase.New(exception, cancelled, userState)
        Me.results = results
    End Sub
    
    '''<remarks/>
    Public ReadOnly Property Result() As System.Data.DataSet
        Get
            ' Guard before the slot is read.
            Me.RaiseExceptionIfNecessary
            ' Returns the DataSet reference from slot 0.
            Return CType(Me.results(0),System.Data.DataSet)
        End Get
    End Property
End Class

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.9032.0")>  _
Public Delegate Sub GetKeysCompletedEventHandler(ByVal sender As Object, ByVal e As GetKeysCompletedEventArgs)

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.9032.0"),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code")>  _
Public Partial Class GetKeysCompletedEventArgs
    Inherits System.ComponentModel.AsyncCompletedEventArgs
    
    ''' <summary>
    ''' Slot 0 of the GetKeys outputs is read as a DataSet.
    ''' </summary>
    Private results() As Object
    
    ''' <summary>
    ''' Stores the outputs and status.
    ''' </summary>
    Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
        MyBase.New(exception, cancelled, userState)
        Me.results = results
    End Sub
    
    '''<remarks/>
    Public ReadOnly Property Result() As System.Data.DataSet
        Get
            ' Throws on failure or cancellation.
            Me.RaiseExceptionIfNecessary
            ' A wrong type raises InvalidCastException.
            Return CType(Me.results(0),System.Data.DataSet)
        End Get
    End Property
End Class

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.9032.0")>  _
Public Delegate Sub Consulta_DMRepSobDetCompletedEventHandler(ByVal sender As Object, ByVal e As Consulta_DMRepSobDetCompletedEventArgs)

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.9032.0"),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code")>  _
Public Partial Class Consulta_DMRepSobDetCompletedEventArgs
    Inherits System.ComponentModel.AsyncCompletedEventArgs
    
    ''' <summary>
    ''' Consulta_DMRepSobDet packs a DataSet in slot 0 and a String in slot 1, read as Result and
    ''' Resp. The Consulta_DMRep classes below use the same two-slot layout.
    ''' </summary>
    Private results() As Object
    
    ''' <summary>
    ''' Both slots must be present for Resp to be readable.
    ''' </summary>
    Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
        MyBase.New(exception, cancelled, userState)
        Me.results = results
    End Sub
    
    '''<remarks/>
    Public ReadOnly Property Result() As System.Data.DataSet
        Get
            ' Guard before slot 0 is read.
            Me.RaiseExceptionIfNecessary
            ' Returns the DataSet, or Nothing if slot 0 is Nothing.
            Return CType(Me.results(0),System.Data.DataSet)
        End Get
    End Property
    
    '''<remarks/>
    Public ReadOnly Property Resp() As String
        Get
            ' Resp is blocked by the same check, so a failed call exposes no Resp text.
            Me.RaiseExceptionIfNecessary
            ' Nothing stays Nothing, and a boxed number converts to its text.
            Return CType(Me.results(1),String)
        End Get
    End Property
End Class

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.9032.0")>  _
Public Delegate Sub Consulta_DMRepFalCompletedEventHandler(ByVal sender As Object, ByVal e As Consulta_DMRepFalCompletedEventArgs)

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.9032.0"),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code")>  _
Public Partial Class Consulta_DMRepFalCompletedEventArgs
    Inherits System.ComponentModel.AsyncCompletedEventArgs
    
    ''' <summary>
    ''' DataSet in slot 0 and String in slot 1 for Consulta_DMRepFal.
    ''' </summary>
    Private results() As Object
    
    ''' <summary>
    ''' Stores the outputs and completion status.
    ''' </summary>
    Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
        MyBase.New(exception, cancelled, userState)
        Me.results = results
    End Sub
    
    '''<remarks/>
    Public ReadOnly Property Result() As System.Data.DataSet
        Get
            ' Guard before the DataSet slot.
            Me.RaiseExceptionIfNecessary
            ' Reads slot 0 as a DataSet.
            Return CType(Me.results(0),System.Data.DataSet)
        End Get
    End Property
    
    '''<remarks/>
    Public ReadOnly Property Resp() As String
        Get
            ' Guard before the String slot.
            Me.RaiseExceptionIfNecessary
            ' A one-element array raises IndexOutOfRangeException here while Result still works.
            Return CType(Me.results(1),String)
        End Get
    End Property
End Class

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.9032.0")>  _
Public Delegate Sub Consulta_DMRepFalDetCompletedEventHandler(ByVal sender As Object, ByVal e As Consulta_DMRepFalDetCompletedEventArgs)

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.9032.0"),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code")>  _
Public Partial Class Consulta_DMRepFalDetCompletedEventArgs
    Inherits System.ComponentModel.AsyncCompletedEventArgs
    
    ''' <summary>
    ''' DataSet in slot 0 and String in slot 1 for Consulta_DMRepFalDet.
    ''' </summary>
    Private results() As Object
    
    ''' <summary>
    ''' Stores the outputs and status.
    ''' </summary>
    Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
        MyBase.New(exception, cancelled, userState)
        Me.results = results
    End Sub
    
    '''<remarks/>
    Public ReadOnly Property Result() As System.Data.DataSet
        Get
            ' Throws on failure or cancellation.
            Me.RaiseExceptionIfNecessary
            ' Returns the shared DataSet reference.
            Return CType(Me.results(0),System.Data.DataSet)
        End Get
    End Property
    
    '''<remarks/>
    Public ReadOnly Property Resp() As String
        Get
            ' Guard before slot 1.
            Me.RaiseExceptionIfNecessary
            ' Resp converts slot 1 to String. It may be Nothing.
            Return CType(Me.results(1),String)
        End Get
    End Property
End Class

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.9032.0")>  _
Public Delegate Sub Consulta_DMRepRevCompletedEventHandler(ByVal sender As Object, ByVal e As Consulta_DMRepRevCompletedEventArgs)

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.9032.0"),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code")>  _
Public Partial Class Consulta_DMRepRevCompletedEventArgs
    Inherits System.ComponentModel.AsyncCompletedEventArgs
    
    ''' <summary>
    ''' DataSet in slot 0 and String in slot 1 for Consulta_DMRepRev.
    ''' </summary>
    Private results() As Object
    
    ''' <summary>
    ''' Stores the outputs and status.
    ''' </summary>
    Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
        MyBase.New(exception, cancelled, userState)
        Me.results = results
    End Sub
    
    '''<remarks/>
    Public ReadOnly Property Result() As System.Data.DataSet
        Get
            ' Guard before slot 0.
            Me.RaiseExceptionIfNecessary
            ' A wrong type raises InvalidCastException.
            Return CType(Me.results(0),System.Data.DataSet)
        End Get
    End Property
    
    '''<remarks/>
    Public ReadOnly Property Resp() As String
        Get
            ' Guard before slot 1.
            Me.RaiseExceptionIfNecessary
            ' Reads slot 1 as a String.
            Return CType(Me.results(1),String)
        End Get
    End Property
End Class

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.9032.0")>  _
Public Delegate Sub Consulta_DMRepRevDetCompletedEventHandler(ByVal sender As Object, ByVal e As Consulta_DMRepRevDetCompletedEventArgs)

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.9032.0"),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code")>  _
Public Partial Class Consulta_DMRepRevDetCompletedEventArgs
    Inherits System.ComponentModel.AsyncCompletedEventArgs
    
    ''' <summary>
    ''' DataSet in slot 0 and String in slot 1 for Consulta_DMRepRevDet.
    ''' </summary>
    Private results() As Object
    
    ''' <summary>
    ''' Stores the outputs and status.
    ''' </summary>
    Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
        MyBase.New(exception, cancelled, userState)
        Me.results = results
    End Sub
    
    '''<remarks/>
    Public ReadOnly Property Result() As System.Data.DataSet
        Get
            ' Throws when the call failed or was cancelled.
            Me.RaiseExceptionIfNecessary
            ' Reads slot 0 as a DataSet.
            Return CType(Me.results(0),System.Data.DataSet)
        End Get
    End Property
    
    '''<remarks/>
    Public ReadOnly Property Resp() As String
        Get
            ' Guard before slot 1.
            Me.RaiseExceptionIfNecessary
            ' Reads slot 1 as a String; Nothing stays Nothing.
            Return CType(Me.results(1),String)
        End Get
    End Property
End Class

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.9032.0")>  _
Public Delegate Sub Consulta_DMRepDetCompletedEventHandler(ByVal sender As Object, ByVal e As Consulta_DMRepDetCompletedEventArgs)

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.9032.0"),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code")>  _
Public Partial Class Consulta_DMRepDetCompletedEventArgs
    Inherits System.ComponentModel.AsyncCompletedEventArgs
    
    ''' <summary>
    ''' DataSet in slot 0 and String in slot 1 for Consulta_DMRepDet.
    ''' </summary>
    Private results() As Object
    
    ''' <summary>
    ''' Stores the outputs and status.
    ''' </summary>
    Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
        MyBase.New(exception, cancelled, userState)
        Me.results = results
    End Sub
    
    '''<remarks/>
    Public ReadOnly Property Result() As System.Data.DataSet
        Get
            ' Guard before slot 0.
            Me.RaiseExceptionIfNecessary
            ' Returns the DataSet or Nothing.
            Return CType(Me.results(0),System.Data.DataSet)
        End Get
    End Property
    
    '''<remarks/>
    Public ReadOnly Property Resp() As String
        Get
            ' Guard before slot 1.
            Me.RaiseExceptionIfNecessary
            ' Reads slot 1 as a String.
            Return CType(Me.results(1),String)
        End Get
    End Property
End Class

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.9032.0")>  _
Public Delegate Sub Consulta_DMRepDet1CompletedEventHandler(ByVal sender As Object, ByVal e As Consulta_DMRepDet1CompletedEventArgs)

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.9032.0"),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code")>  _
Public Partial Class Consulta_DMRepDet1CompletedEventArgs
    Inherits System.ComponentModel.AsyncCompletedEventArgs
    
    ''' <summary>
    ''' DataSet in slot 0 and String in slot 1 for Consulta_DMRepDet1, a type separate from
    ''' Consulta_DMRepDet.
    ''' </summary>
    Private results() As Object
    
    ''' <summary>
    ''' Stores the outputs and status.
    ''' </summary>
    Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
        MyBase.New(exception, cancelled, userState)
        Me.results = results
    End Sub
    
    '''<remarks/>
    Public ReadOnly Property Result() As System.Data.DataSet
        Get
            ' Guard before slot 0.
            Me.RaiseExceptionIfNecessary
            ' Reads slot 0 as a DataSet.
            Return CType(Me.results(0),System.Data.DataSet)
        End Get
    End Property
    
    '''<remarks/>
    Public ReadOnly Property Resp() As String
        Get
            ' Guard before slot 1.
            Me.RaiseExceptionIfNecessary
            ' Reads slot 1 as a String.
            Return CType(Me.results(1),String)
        End Get
    End Property
End Class

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.9032.0")>  _
Public Delegate Sub ConsultaDM_RepTotRemesaCompletedEventHandler(ByVal sender As Object, ByVal e As ConsultaDM_RepTotRemesaCompletedEventArgs)

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.9032.0"),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code")>  _
Public Partial Class ConsultaDM_RepTotRemesaCompletedEventArgs
    Inherits System.ComponentModel.AsyncCompletedEventArgs
    
    ''' <summary>
    ''' Slot 0 of the ConsultaDM_RepTotRemesa outputs is read as a DataSet. This operation has no
    ''' Resp slot.
    ''' </summary>
    Private results() As Object
    
    ''' <summary>
    ''' Stores the outputs and status.
    ''' </summary>
    Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
        MyBase.New(exception, cancelled, userState)
        Me.results = results
    End Sub
    
    '''<remarks/>
    Public ReadOnly Property Result() As System.Data.DataSet
        Get
            ' Throws on failure or cancellation.
            Me.RaiseExceptionIfNecessary
            ' Returns the DataSet reference from slot 0.
            Return CType(Me.results(0),System.Data.DataSet)
        End Get
    End Property
End Class

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.9032.0")>  _
Public Delegate Sub Consulta_DMRepRemesaCompletedEventHandler(ByVal sender As Object, ByVal e As Consulta_DMRepRemesaCompletedEventArgs)

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.9032.0"),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code")>  _
Public Partial Class Consulta_DMRepRemesaCompletedEventArgs
    Inherits System.ComponentModel.AsyncCompletedEventArgs
    
    ''' <summary>
    ''' Slot 0 of the Consulta_DMRepRemesa outputs is read as a DataSet.
    ''' </summary>
    Private results() As Object
    
    ''' <summary>
    ''' Stores the outputs and status.
    ''' </summary>
    Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
        MyBase.New(exception, cancelled, userState)
        Me.results = results
    End Sub
    
    '''<remarks/>
    Public ReadOnly Property Result() As System.Data.DataSet
        Get
            ' Guard before the slot is read.
            Me.RaiseExceptionIfNecessary
            ' A wrong type raises InvalidCastException.
            Return CType(Me.results(0),System.Data.DataSet)
        End Get
    End Property
End Class

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.9032.0")>  _
Public Delegate Sub ConsultaDMRemesa_DetalleCompletedEventHandler(ByVal sender As Object, ByVal e As ConsultaDMRemesa_DetalleCompletedEventArgs)

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.9032.0"),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code")>  _
Public Partial Class ConsultaDMRemesa_DetalleCompletedEventArgs
    Inherits System.ComponentModel.AsyncCompletedEventArgs
    
    ''' <summary>
    ''' Slot 0 of the ConsultaDMRemesa_Detalle outputs is read as a DataSet.
    ''' </summary>
    Private results() As Object
    
    ''' <summary>
    ''' Stores the outputs and completion status for one ConsultaDMRemesa_Detalle call.
    ''' </summary>
    Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
        MyBase.New(exception, cancelled, userState)
        Me.results = results
    End Sub
    
    '''<remarks/>
    Public ReadOnly Property Result() As System.Data.DataSet
        Get
            ' Throws before reading if the call failed or was cancelled.
            Me.RaiseExceptionIfNecessary
            ' Returns Nothing or the DataSet instance held in slot 0.
            Return CType(Me.results(0),System.Data.DataSet)
        End Get
    End Property
End Class
