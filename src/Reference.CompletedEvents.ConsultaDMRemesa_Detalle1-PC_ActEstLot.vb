' Carries the outcome of asynchronous web-service operations back to their completion handlers.
' For each operation, a delegate type fixes the handler signature (sender plus a typed event-args
' object), and a matching AsyncCompletedEventArgs subclass holds the raw results array alongside
' the error, the cancellation flag and the caller state. The Friend constructor stores the array
' as given, and typed read-only properties later pull fixed slots out of it: slot 0 as Result and,
' where present, slot 1 as Resp. Every property getter first calls RaiseExceptionIfNecessary, so a
' failed or cancelled call surfaces as an exception at read time instead of as a bad value.
' Handlers should therefore check Error and Cancelled before reading Result or Resp.
Imports System.ComponentModel
Imports System.Web.Services
Imports System.Web.Services.Protocols
Imports System.Xml.Serialization


'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.9032.0")>  _
Public Delegate Sub ConsultaDMRemesa_Detalle1CompletedEventHandler(ByVal sender As Object, ByVal e As ConsultaDMRemesa_Detalle1CompletedEventArgs)

<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.9032.0"),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code")>  _
Partial Public Class ConsultaDMRemesa_Detalle1CompletedEventArgs
    Inherits System.ComponentModel.AsyncCompletedEventArgs
    
    ''' <summary>
    ''' Holds the operation's raw output array, and slot 0 is the only one this class reads. The
    ''' constructor assigns the caller's array reference, so later changes to that array show
    ''' through Result.
    ''' </summary>
    Private results() As Object
    
    ''' <summary>
    ''' Friend, so only code in the same assembly can build these args. The three trailing arguments
    ''' go straight to the base class, which exposes them as Error, Cancelled and UserState.
    ''' </summary>
    Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
        ' The base must receive the failure state before anything reads results, because
        ' RaiseExceptionIfNecessary decides from the Error and Cancelled values set here.
        MyBase.New(exception, cancelled, userState)
        ' No check is made here. A Nothing array is accepted and only fails later, with
        ' NullReferenceException, when Result is read on a call that neither errored nor was
        ' cancelled.
        Me.results = results
    End Sub
    
    Public ReadOnly Property Result() As System.Data.DataSet
        Get
            ' Runs before the array is touched. If Error is set it throws
            ' TargetInvocationException with that error as InnerException; otherwise, if Cancelled
            ' is True, it throws InvalidOperationException. This order keeps a failed call from
            ' handing back missing or partial data.
            Me.RaiseExceptionIfNecessary
            ' An entry of Nothing comes back as Nothing, and an entry of any type other than
            ' DataSet throws InvalidCastException.
            Return CType(Me.results(0),System.Data.DataSet)
        End Get
    End Property
End Class

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.9032.0")>  _
Public Delegate Sub Consulta_SizeChequesCompletedEventHandler(ByVal sender As Object, ByVal e As Consulta_SizeChequesCompletedEventArgs)

<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.9032.0"),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code")>  _
Partial Public Class Consulta_SizeChequesCompletedEventArgs
    Inherits System.ComponentModel.AsyncCompletedEventArgs
    
    ''' <summary>
    ''' Same layout as the previous args: one DataSet expected at index 0 and nothing else read.
    ''' </summary>
    Private results() As Object
    
    Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
        MyBase.New(exception, cancelled, userState)
        Me.results = results
    End Sub
    
    ''' <summary>
    ''' The value is not cached, so every read re-runs the error check and the cast.
    ''' </summary>
    Public ReadOnly Property Result() As System.Data.DataSet
        Get
            ' Example: a call cancelled by the caller has Cancelled True and Error Nothing, so
            ' this line throws InvalidOperationException and the results array is never indexed.
            Me.RaiseExceptionIfNecessary
            Return CType(Me.results(0),System.Data.DataSet)
        End Get
    End Property
End Class

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.9032.0")>  _
Public Delegate Sub UpdateChequeTransCompletedEventHandler(ByVal sender As Object, ByVal e As UpdateChequeTransCompletedEventArgs)

<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.9032.0"),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code")>  _
Partial Public Class UpdateChequeTransCompletedEventArgs
    Inherits System.ComponentModel.AsyncCompletedEventArgs
    
    Private results() As Object
    
    ''' <summary>
    ''' Passing both a non-Nothing exception and a results array is allowed, but Result will then
    ''' always throw, so those results cannot be reached through this class.
    ''' </summary>
    Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
        MyBase.New(exception, cancelled, userState)
        Me.results = results
    End Sub
    
    Public ReadOnly Property Result() As System.Data.DataSet
        Get
            Me.RaiseExceptionIfNecessary
            ' An empty results array passes the constructor but makes this index throw
            ' IndexOutOfRangeException.
            Return CType(Me.results(0),System.Data.DataSet)
        End Get
    End Property
End Class

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.9032.0")>  _
Public Delegate Sub GetCatBancosCompletedEventHandler(ByVal sender As Object, ByVal e As GetCatBancosCompletedEventArgs)

<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.9032.0"),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code")>  _
Partial Public Class GetCatBancosCompletedEventArgs
    Inherits System.ComponentModel.AsyncCompletedEventArgs
    
    ''' <summary>
    ''' Kept private, so handlers only see the typed Result view of slot 0.
    ''' </summary>
    Private results() As Object
    
    Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
        MyBase.New(exception, cancelled, userState)
        Me.results = results
    End Sub
    
    Public ReadOnly Property Result() As System.Data.DataSet
        Get
            ' If Error holds a transport failure, the handler sees TargetInvocationException here.
            ' The original failure is its InnerException, and it can also be read directly through
            ' Error without throwing.
            Me.RaiseExceptionIfNecessary
            Return CType(Me.results(0),System.Data.DataSet)
        End Get
    End Property
End Class

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.9032.0")>  _
Public Delegate Sub InsArchTranC21_DetalleCompletedEventHandler(ByVal sender As Object, ByVal e As InsArchTranC21_DetalleCompletedEventArgs)

<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.9032.0"),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code")>  _
Partial Public Class InsArchTranC21_DetalleCompletedEventArgs
    Inherits System.ComponentModel.AsyncCompletedEventArgs
    
    ''' <summary>
    ''' For this operation, slot 0 carries a numeric value rather than a DataSet.
    ''' </summary>
    Private results() As Object
    
    Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
        MyBase.New(exception, cancelled, userState)
        Me.results = results
    End Sub
    
    ''' <summary>
    ''' Typed as Long, so the handler receives a value type with no Nothing state to test.
    ''' </summary>
    Public ReadOnly Property Result() As Long
        Get
            Me.RaiseExceptionIfNecessary
            ' CType from Object uses the runtime's Long conversion. An entry of Nothing becomes 0,
            ' a boxed Integer 5 widens to 5, and a numeric String "12" parses to 12. A missing
            ' value and a genuine zero therefore look the same to the handler.
            Return CType(Me.results(0),Long)
        End Get
    End Property
End Class

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.9032.0")>  _
Public Delegate Sub UpArchivosTransmisionC21CompletedEventHandler(ByVal sender As Object, ByVal e As UpArchivosTransmisionC21CompletedEventArgs)

<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.9032.0"),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code")>  _
Partial Public Class UpArchivosTransmisionC21CompletedEventArgs
    Inherits System.ComponentModel.AsyncCompletedEventArgs
    
    ''' <summary>
    ''' Slot 0 here is expected to hold an Integer-compatible value.
    ''' </summary>
    Private results() As Object
    
    Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
        MyBase.New(exception, cancelled, userState)
        Me.results = results
    End Sub
    
    ''' <summary>
    ''' Typed as Integer, the narrowest result among these args.
    ''' </summary>
    Public ReadOnly Property Result() As Integer
        Get
            Me.RaiseExceptionIfNecessary
            ' An entry of Nothing becomes 0. A boxed Long outside the Integer range, such as
            ' 3000000000, throws OverflowException instead of being truncated.
            Return CType(Me.results(0),Integer)
        End Get
    End Property
End Class

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.9032.0")>  _
Public Delegate Sub ActualizaImportesCompletedEventHandler(ByVal sender As Object, ByVal e As ActualizaImportesCompletedEventArgs)

<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.9032.0"),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code")>  _
Partial Public Class ActualizaImportesCompletedEventArgs
    Inherits System.ComponentModel.AsyncCompletedEventArgs
    
    ''' <summary>
    ''' One DataSet at index 0, read through Result only.
    ''' </summary>
    Private results() As Object
    
    Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
        ' Passing userState through lets the handler match this completion to the request that
        ' started it when several calls run at once.
        MyBase.New(exception, cancelled, userState)
        Me.results = results
    End Sub
    
    Public ReadOnly Property Result() As System.Data.DataSet
        Get
            ' The check comes first, so a handler that ignores Error still cannot read data from a
            ' failed call; the read throws.
            Me.RaiseExceptionIfNecessary
            Return CType(Me.results(0),System.Data.DataSet)
        End Get
    End Property
End Class

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.9032.0")>  _
Public Delegate Sub PC_ActConDevCompletedEventHandler(ByVal sender As Object, ByVal e As PC_ActConDevCompletedEventArgs)

<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.9032.0"),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code")>  _
Partial Public Class PC_ActConDevCompletedEventArgs
    Inherits System.ComponentModel.AsyncCompletedEventArgs
    
    ''' <summary>
    ''' Here the array has two meaningful slots: index 0 is read as Result and index 1 as Resp.
    ''' </summary>
    Private results() As Object
    
    Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
        MyBase.New(exception, cancelled, userState)
        Me.results = results
    End Sub
    
    Public ReadOnly Property Result() As System.Data.DataSet
        Get
            ' Only Error and Cancelled are checked, not the contents of slot 0, so a successful
            ' call that returned no DataSet yields Nothing here.
            Me.RaiseExceptionIfNecessary
            Return CType(Me.results(0),System.Data.DataSet)
        End Get
    End Property
    
    ''' <summary>
    ''' Second output of the operation, read from slot 1 independently of Result. It runs its own
    ''' error check, so reading only Resp on a failed call still throws.
    ''' </summary>
    Public ReadOnly Property Resp() As String
        Get
            Me.RaiseExceptionIfNecessary
            ' A results array with a single entry makes this line throw IndexOutOfRangeException
            ' even though Result reads fine. An entry of Nothing returns Nothing.
            Return CType(Me.results(1),String)
        End Get
    End Property
End Class

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.9032.0")>  _
Public Delegate Sub PC_ActPlazaCompletedEventHandler(ByVal sender As Object, ByVal e As PC_ActPlazaCompletedEventArgs)

<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.9032.0"),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code")>  _
Partial Public Class PC_ActPlazaCompletedEventArgs
    Inherits System.ComponentModel.AsyncCompletedEventArgs
    
    ''' <summary>
    ''' Two-slot array again: a DataSet at 0 and a String at 1.
    ''' </summary>
    Private results() As Object
    
    Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
        MyBase.New(exception, cancelled, userState)
        Me.results = results
    End Sub
    
    Public ReadOnly Property Result() As System.Data.DataSet
        Get
            Me.RaiseExceptionIfNecessary
            Return CType(Me.results(0),System.Data.DataSet)
        End Get
    End Property
    
    ''' <summary>
    ''' Resp and Result come from the same array, so they always describe the same completion, and
    ''' reading one does not change the other.
    ''' </summary>
    Public ReadOnly Property Resp() As String
        Get
            Me.RaiseExceptionIfNecessary
            ' CType from Object to String converts non-String entries too, so a boxed number 7
            ' comes back as "7" rather than failing.
            Return CType(Me.results(1),String)
        End Get
    End Property
End Class

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.9032.0")>  _
Public Delegate Sub PC_ActSucursalCompletedEventHandler(ByVal sender As Object, ByVal e As PC_ActSucursalCompletedEventArgs)

<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.9032.0"),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code")>  _
Partial Public Class PC_ActSucursalCompletedEventArgs
    Inherits System.ComponentModel.AsyncCompletedEventArgs
    
    ''' <summary>
    ''' Same two-slot contract as the preceding args.
    ''' </summary>
    Private results() As Object
    
    Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
        MyBase.New(exception, cancelled, userState)
        Me.results = results
    End Sub
    
    Public ReadOnly Property Result() As System.Data.DataSet
        Get
            ' Throws on error or cancellation before the cast, matching the check in Resp below.
            Me.RaiseExceptionIfNecessary
            Return CType(Me.results(0),System.Data.DataSet)
        End Get
    End Property
    
    ''' <summary>
    ''' Read Resp after confirming Error is Nothing. Otherwise the getter throws
    ''' TargetInvocationException instead of returning a message.
    ''' </summary>
    Public ReadOnly Property Resp() As String
        Get
            Me.RaiseExceptionIfNecessary
            ' Index 1 is fixed; if the operation's outputs were reordered, this and Result would
            ' silently swap meaning or fail the cast.
            Return CType(Me.results(1),String)
        End Get
    End Property
End Class

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.9032.0")>  _
Public Delegate Sub PC_DelLotDigCompletedEventHandler(ByVal sender As Object, ByVal e As PC_DelLotDigCompletedEventArgs)

<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.9032.0"),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code")>  _
Partial Public Class PC_DelLotDigCompletedEventArgs
    Inherits System.ComponentModel.AsyncCompletedEventArgs
    
    ''' <summary>
    ''' Slot 0 is a DataSet and slot 1 a String, as in the other two-output args.
    ''' </summary>
    Private results() As Object
    
    Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
        ' The base constructor stores the cancellation flag that later makes both getters throw
        ' InvalidOperationException.
        MyBase.New(exception, cancelled, userState)
        Me.results = results
    End Sub
    
    Public ReadOnly Property Result() As System.Data.DataSet
        Get
            Me.RaiseExceptionIfNecessary
            ' The DataSet returned is the object held in the array, so changes a handler makes to
            ' it are visible to any other reader of these args.
            Return CType(Me.results(0),System.Data.DataSet)
        End Get
    End Property
    
    Public ReadOnly Property Resp() As String
        Get
            Me.RaiseExceptionIfNecessary
            ' Nothing in slot 1 gives Nothing, so callers comparing Resp should allow for a null
            ' string.
            Return CType(Me.results(1),String)
        End Get
    End Property
End Class

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.9032.0")>  _
Public Delegate Sub PC_GetChequesCompletedEventHandler(ByVal sender As Object, ByVal e As PC_GetChequesCompletedEventArgs)

<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.9032.0"),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code")>  _
Partial Public Class PC_GetChequesCompletedEventArgs
    Inherits System.ComponentModel.AsyncCompletedEventArgs
    
    ''' <summary>
    ''' Raw outputs; only indices 0 and 1 are read.
    ''' </summary>
    Private results() As Object
    
    ''' <summary>
    ''' Arguments are stored without validation; all checking happens lazily in the getters.
    ''' </summary>
    Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
        MyBase.New(exception, cancelled, userState)
        Me.results = results
    End Sub
    
    Public ReadOnly Property Result() As System.Data.DataSet
        Get
            Me.RaiseExceptionIfNecessary
            ' Example: results = {ds, "OK"} with no error gives ds here and "OK" from Resp.
            Return CType(Me.results(0),System.Data.DataSet)
        End Get
    End Property
    
    Public ReadOnly Property Resp() As String
        Get
            Me.RaiseExceptionIfNecessary
            ' With results = {ds}, Result works but this line throws IndexOutOfRangeException.
            Return CType(Me.results(1),String)
        End Get
    End Property
End Class

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.9032.0")>  _
Public Delegate Sub PC_GetChequesResCompletedEventHandler(ByVal sender As Object, ByVal e As PC_GetChequesResCompletedEventArgs)

<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.9032.0"),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code")>  _
Partial Public Class PC_GetChequesResCompletedEventArgs
    Inherits System.ComponentModel.AsyncCompletedEventArgs
    
    ''' <summary>
    ''' Same two-slot layout as the other args.
    ''' </summary>
    Private results() As Object
    
    Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
        MyBase.New(exception, cancelled, userState)
        Me.results = results
    End Sub
    
    Public ReadOnly Property Result() As System.Data.DataSet
        Get
            ' A cancelled call throws here even if the array was filled before cancellation.
            Me.RaiseExceptionIfNecessary
            Return CType(Me.results(0),System.Data.DataSet)
        End Get
    End Property
    
    Public ReadOnly Property Resp() As String
        Get
            Me.RaiseExceptionIfNecessary
            ' Returns slot 1 converted to String, or Nothing when that slot is Nothing.
            Return CType(Me.results(1),String)
        End Get
    End Property
End Class

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.9032.0")>  _
Public Delegate Sub PC_GetImpCeroCompletedEventHandler(ByVal sender As Object, ByVal e As PC_GetImpCeroCompletedEventArgs)

<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.9032.0"),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code")>  _
Partial Public Class PC_GetImpCeroCompletedEventArgs
    Inherits System.ComponentModel.AsyncCompletedEventArgs
    
    ''' <summary>
    ''' Two-output array: a DataSet at 0 and a String at 1.
    ''' </summary>
    Private results() As Object
    
    Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
        MyBase.New(exception, cancelled, userState)
        ' The reference is kept as is, so no copy protects these args from later edits to the
        ' array.
        Me.results = results
    End Sub
    
    Public ReadOnly Property Result() As System.Data.DataSet
        Get
            Me.RaiseExceptionIfNecessary
            ' An InvalidCastException here means slot 0 held something other than a DataSet.
            Return CType(Me.results(0),System.Data.DataSet)
        End Get
    End Property
    
    Public ReadOnly Property Resp() As String
        Get
            Me.RaiseExceptionIfNecessary
            ' Each read repeats the error check, so calling Resp many times costs one check and
            ' one conversion per call.
            Return CType(Me.results(1),String)
        End Get
    End Property
End Class

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.9032.0")>  _
Public Delegate Sub PC_GetDetLoteCompletedEventHandler(ByVal sender As Object, ByVal e As PC_GetDetLoteCompletedEventArgs)

<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.9032.0"),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code")>  _
Partial Public Class PC_GetDetLoteCompletedEventArgs
    Inherits System.ComponentModel.AsyncCompletedEventArgs
    
    ''' <summary>
    ''' DataSet at index 0 and String at index 1.
    ''' </summary>
    Private results() As Object
    
    Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
        MyBase.New(exception, cancelled, userState)
        ' Fills the only field this class adds; Error, Cancelled and UserState live in the base.
        Me.results = results
    End Sub
    
    Public ReadOnly Property Result() As System.Data.DataSet
        Get
            Me.RaiseExceptionIfNecessary
            ' Returns Nothing rather than an empty DataSet when slot 0 is Nothing.
            Return CType(Me.results(0),System.Data.DataSet)
        End Get
    End Property
    
    Public ReadOnly Property Resp() As String
        Get
            Me.RaiseExceptionIfNecessary
            ' Independent of Result, so Resp can be read alone.
            Return CType(Me.results(1),String)
        End Get
    End Property
End Class

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.9032.0")>  _
Public Delegate Sub PC_GetDataMatchCompletedEventHandler(ByVal sender As Object, ByVal e As PC_GetDataMatchCompletedEventArgs)

<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.9032.0"),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code")>  _
Partial Public Class PC_GetDataMatchCompletedEventArgs
    Inherits System.ComponentModel.AsyncCompletedEventArgs
    
    ''' <summary>
    ''' Holds the two outputs this class exposes.
    ''' </summary>
    Private results() As Object
    
    Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
        MyBase.New(exception, cancelled, userState)
        Me.results = results
    End Sub
    
    Public ReadOnly Property Result() As System.Data.DataSet
        Get
            ' Error takes priority: when Error is set and Cancelled is True, the exception is
            ' TargetInvocationException, not InvalidOperationException.
            Me.RaiseExceptionIfNecessary
            Return CType(Me.results(0),System.Data.DataSet)
        End Get
    End Property
    
    Public ReadOnly Property Resp() As String
        Get
            Me.RaiseExceptionIfNecessary
            ' A numeric entry such as 0 would come back as "0", so a non-empty Resp alone does not
            ' prove the slot held a String.
            Return CType(Me.results(1),String)
        End Get
    End Property
End Class

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.9032.0")>  _
Public Delegate Sub PC_GetDataMatchResCompletedEventHandler(ByVal sender As Object, ByVal e As PC_GetDataMatchResCompletedEventArgs)

<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.9032.0"),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code")>  _
Partial Public Class PC_GetDataMatchResCompletedEventArgs
    Inherits System.ComponentModel.AsyncCompletedEventArgs
    
    ''' <summary>
    ''' DataSet at 0, String at 1, as in the preceding args.
    ''' </summary>
    Private results() As Object
    
    Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
        ' UserState given here is returned unchanged through the base's UserState property.
        MyBase.New(exception, cancelled, userState)
        Me.results = results
    End Sub
    
    Public ReadOnly Property Result() As System.Data.DataSet
        Get
            Me.RaiseExceptionIfNecessary
            ' On success this yields whatever DataSet the call produced, including one with no
            ' tables.
            Return CType(Me.results(0),System.Data.DataSet)
        End Get
    End Property
    
    Public ReadOnly Property Resp() As String
        Get
            Me.RaiseExceptionIfNecessary
            ' The same getter pattern applies: check, then index 1, then convert.
            Return CType(Me.results(1),String)
        End Get
    End Property
End Class

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.9032.0")>  _
Public Delegate Sub PC_GetConDMCompletedEventHandler(ByVal sender As Object, ByVal e As PC_GetConDMCompletedEventArgs)

<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.9032.0"),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code")>  _
Partial Public Class PC_GetConDMCompletedEventArgs
    Inherits System.ComponentModel.AsyncCompletedEventArgs
    
    ''' <summary>
    ''' Two outputs kept in one array.
    ''' </summary>
    Private results() As Object
    
    Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
        MyBase.New(exception, cancelled, userState)
        Me.results = results
    End Sub
    
    Public ReadOnly Property Result() As System.Data.DataSet
        Get
            Me.RaiseExceptionIfNecessary
            ' Throws InvalidCastException if slot 0 holds a String, for example if the slots were
            ' swapped.
            Return CType(Me.results(0),System.Data.DataSet)
        End Get
    End Property
    
    Public ReadOnly Property Resp() As String
        Get
            Me.RaiseExceptionIfNecessary
            ' Read after Error is checked to avoid an exception escaping the handler.
            Return CType(Me.results(1),String)
        End Get
    End Property
End Class

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.9032.0")>  _
Public Delegate Sub PC_GetConDevCompletedEventHandler(ByVal sender As Object, ByVal e As PC_GetConDevCompletedEventArgs)

<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.9032.0"),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code")>  _
Partial Public Class PC_GetConDevCompletedEventArgs
    Inherits System.ComponentModel.AsyncCompletedEventArgs
    
    ''' <summary>
    ''' Array whose first two entries map to Result and Resp.
    ''' </summary>
    Private results() As Object
    
    Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
        MyBase.New(exception, cancelled, userState)
        Me.results = results
    End Sub
    
    Public ReadOnly Property Result() As System.Data.DataSet
        Get
            Me.RaiseExceptionIfNecessary
            ' Nothing in slot 0 passes through as Nothing, so handlers should test for it before
            ' reading tables.
            Return CType(Me.results(0),System.Data.DataSet)
        End Get
    End Property
    
    Public ReadOnly Property Resp() As String
        Get
            Me.RaiseExceptionIfNecessary
            ' A one-element array fails here with IndexOutOfRangeException.
            Return CType(Me.results(1),String)
        End Get
    End Property
End Class

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.9032.0")>  _
Public Delegate Sub PC_GetConDevResCompletedEventHandler(ByVal sender As Object, ByVal e As PC_GetConDevResCompletedEventArgs)

<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.9032.0"),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code")>  _
Partial Public Class PC_GetConDevResCompletedEventArgs
    Inherits System.ComponentModel.AsyncCompletedEventArgs
    
    ''' <summary>
    ''' Same two-slot contract.
    ''' </summary>
    Private results() As Object
    
    Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
        MyBase.New(exception, cancelled, userState)
        Me.results = results
    End Sub
    
    Public ReadOnly Property Result() As System.Data.DataSet
        Get
            Me.RaiseExceptionIfNecessary
            ' Error and Cancelled are evaluated on every read, not once at construction.
            Return CType(Me.results(0),System.Data.DataSet)
        End Get
    End Property
    
    Public ReadOnly Property Resp() As String
        Get
            Me.RaiseExceptionIfNecessary
            ' Returns slot 1 as a String; Nothing stays Nothing.
            Return CType(Me.results(1),String)
        End Get
    End Property
End Class

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.9032.0")>  _
Public Delegate Sub PC_GetDMRemesasCompletedEventHandler(ByVal sender As Object, ByVal e As PC_GetDMRemesasCompletedEventArgs)

<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.9032.0"),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code")>  _
Partial Public Class PC_GetDMRemesasCompletedEventArgs
    Inherits System.ComponentModel.AsyncCompletedEventArgs
    
    ''' <summary>
    ''' Result at 0, Resp at 1.
    ''' </summary>
    Private results() As Object
    
    ''' <summary>
    ''' Friend keeps construction inside this assembly; handlers only receive instances.
    ''' </summary>
    Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
        MyBase.New(exception, cancelled, userState)
        Me.results = results
    End Sub
    
    Public ReadOnly Property Result() As System.Data.DataSet
        Get
            Me.RaiseExceptionIfNecessary
            ' The DataSet is shared with the array, not cloned.
            Return CType(Me.results(0),System.Data.DataSet)
        End Get
    End Property
    
    Public ReadOnly Property Resp() As String
        Get
            Me.RaiseExceptionIfNecessary
            ' A successful call with Nothing in slot 1 returns Nothing here, not an empty string.
            Return CType(Me.results(1),String)
        End Get
    End Property
End Class

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.9032.0")>  _
Public Delegate Sub PC_GetHistLoteCompletedEventHandler(ByVal sender As Object, ByVal e As PC_GetHistLoteCompletedEventArgs)

<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.9032.0"),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code")>  _
Partial Public Class PC_GetHistLoteCompletedEventArgs
    Inherits System.ComponentModel.AsyncCompletedEventArgs
    
    ''' <summary>
    ''' Two-output array, read by index.
    ''' </summary>
    Private results() As Object
    
    Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
        MyBase.New(exception, cancelled, userState)
        Me.results = results
    End Sub
    
    Public ReadOnly Property Result() As System.Data.DataSet
        Get
            Me.RaiseExceptionIfNecessary
            ' Example: Error set to a timeout makes this throw TargetInvocationException wrapping
            ' that timeout.
            Return CType(Me.results(0),System.Data.DataSet)
        End Get
    End Property
    
    Public ReadOnly Property Resp() As String
        Get
            Me.RaiseExceptionIfNecessary
            ' Independent read of slot 1 after its own check.
            Return CType(Me.results(1),String)
        End Get
    End Property
End Class

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.9032.0")>  _
Public Delegate Sub PC_GetLotXSucCompletedEventHandler(ByVal sender As Object, ByVal e As PC_GetLotXSucCompletedEventArgs)

<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.9032.0"),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code")>  _
Partial Public Class PC_GetLotXSucCompletedEventArgs
    Inherits System.ComponentModel.AsyncCompletedEventArgs
    
    ''' <summary>
    ''' Holds a DataSet at 0 and a String at 1.
    ''' </summary>
    Private results() As Object
    
    Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
        MyBase.New(exception, cancelled, userState)
        Me.results = results
    End Sub
    
    Public ReadOnly Property Result() As System.Data.DataSet
        Get
            Me.RaiseExceptionIfNecessary
            ' Cancelled with no error throws InvalidOperationException before this cast runs.
            Return CType(Me.results(0),System.Data.DataSet)
        End Get
    End Property
    
    Public ReadOnly Property Resp() As String
        Get
            Me.RaiseExceptionIfNecessary
            ' A non-String entry is converted rather than rejected.
            Return CType(Me.results(1),String)
        End Get
    End Property
End Class

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.9032.0")>  _
Public Delegate Sub PC_GetPaginasCompletedEventHandler(ByVal sender As Object, ByVal e As PC_GetPaginasCompletedEventArgs)

<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.9032.0"),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code")>  _
Partial Public Class PC_GetPaginasCompletedEventArgs
    Inherits System.ComponentModel.AsyncCompletedEventArgs
    
    ''' <summary>
    ''' Only slot 0 matters for this operation; no Resp property reads slot 1.
    ''' </summary>
    Private results() As Object
    
    Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
        MyBase.New(exception, cancelled, userState)
        Me.results = results
    End Sub
    
    Public ReadOnly Property Result() As System.Data.DataSet
        Get
            Me.RaiseExceptionIfNecessary
            ' Extra entries beyond index 0 are ignored; an empty array throws
            ' IndexOutOfRangeException.
            Return CType(Me.results(0),System.Data.DataSet)
        End Get
    End Property
End Class

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.9032.0")>  _
Public Delegate Sub PC_GetPlazasCompletedEventHandler(ByVal sender As Object, ByVal e As PC_GetPlazasCompletedEventArgs)

<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.9032.0"),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code")>  _
Partial Public Class PC_GetPlazasCompletedEventArgs
    Inherits System.ComponentModel.AsyncCompletedEventArgs
    
    ''' <summary>
    ''' Single-output layout: a DataSet at index 0.
    ''' </summary>
    Private results() As Object
    
    Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
        MyBase.New(exception, cancelled, userState)
        Me.results = results
    End Sub
    
    Public ReadOnly Property Result() As System.Data.DataSet
        Get
            Me.RaiseExceptionIfNecessary
            ' Returns Nothing when slot 0 is Nothing on a successful call.
            Return CType(Me.results(0),System.Data.DataSet)
        End Get
    End Property
End Class

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.9032.0")>  _
Public Delegate Sub PC_GetPlaXidCompletedEventHandler(ByVal sender As Object, ByVal e As PC_GetPlaXidCompletedEventArgs)

<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.9032.0"),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code")>  _
Partial Public Class PC_GetPlaXidCompletedEventArgs
    Inherits System.ComponentModel.AsyncCompletedEventArgs
    
    ''' <summary>
    ''' Only index 0 is read.
    ''' </summary>
    Private results() As Object
    
    Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
        MyBase.New(exception, cancelled, userState)
        Me.results = results
    End Sub
    
    Public ReadOnly Property Result() As System.Data.DataSet
        Get
            Me.RaiseExceptionIfNecessary
            ' Throws InvalidCastException for any non-DataSet entry.
            Return CType(Me.results(0),System.Data.DataSet)
        End Get
    End Property
End Class

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.9032.0")>  _
Public Delegate Sub PC_GetPlaZonCompletedEventHandler(ByVal sender As Object, ByVal e As PC_GetPlaZonCompletedEventArgs)

<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.9032.0"),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code")>  _
Partial Public Class PC_GetPlaZonCompletedEventArgs
    Inherits System.ComponentModel.AsyncCompletedEventArgs
    
    ''' <summary>
    ''' One DataSet expected at index 0.
    ''' </summary>
    Private results() As Object
    
    Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
        MyBase.New(exception, cancelled, userState)
        Me.results = results
    End Sub
    
    Public ReadOnly Property Result() As System.Data.DataSet
        Get
            ' Surfaces a stored error as TargetInvocationException on each read.
            Me.RaiseExceptionIfNecessary
            Return CType(Me.results(0),System.Data.DataSet)
        End Get
    End Property
End Class

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.9032.0")>  _
Public Delegate Sub PC_GetSucursalesCompletedEventHandler(ByVal sender As Object, ByVal e As PC_GetSucursalesCompletedEventArgs)

<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.9032.0"),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code")>  _
Partial Public Class PC_GetSucursalesCompletedEventArgs
    Inherits System.ComponentModel.AsyncCompletedEventArgs
    
    ''' <summary>
    ''' The raw array, read only at index 0.
    ''' </summary>
    Private results() As Object
    
    Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
        MyBase.New(exception, cancelled, userState)
        Me.results = results
    End Sub
    
    Public ReadOnly Property Result() As System.Data.DataSet
        Get
            Me.RaiseExceptionIfNecessary
            ' No Resp here, so any second output is unreachable through these args.
            Return CType(Me.results(0),System.Data.DataSet)
        End Get
    End Property
End Class

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.9032.0")>  _
Public Delegate Sub PC_GetSucXidCompletedEventHandler(ByVal sender As Object, ByVal e As PC_GetSucXidCompletedEventArgs)

<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.9032.0"),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code")>  _
Partial Public Class PC_GetSucXidCompletedEventArgs
    Inherits System.ComponentModel.AsyncCompletedEventArgs
    
    ''' <summary>
    ''' Single-output array.
    ''' </summary>
    Private results() As Object
    
    Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
        MyBase.New(exception, cancelled, userState)
        Me.results = results
    End Sub
    
    Public ReadOnly Property Result() As System.Data.DataSet
        Get
            Me.RaiseExceptionIfNecessary
            ' Error and Cancelled are checked first; then slot 0 is cast.
            Return CType(Me.results(0),System.Data.DataSet)
        End Get
    End Property
End Class

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.9032.0")>  _
Public Delegate Sub PC_GetTEICompletedEventHandler(ByVal sender As Object, ByVal e As PC_GetTEICompletedEventArgs)

<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.9032.0"),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code")>  _
Partial Public Class PC_GetTEICompletedEventArgs
    Inherits System.ComponentModel.AsyncCompletedEventArgs
    
    ''' <summary>
    ''' Two-output layout again: a DataSet at 0 and a String at 1.
    ''' </summary>
    Private results() As Object
    
    Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
        MyBase.New(exception, cancelled, userState)
        Me.results = results
    End Sub
    
    Public ReadOnly Property Result() As System.Data.DataSet
        Get
            Me.RaiseExceptionIfNecessary
            ' Same check-then-cast sequence as every other getter here.
            Return CType(Me.results(0),System.Data.DataSet)
        End Get
    End Property
    
    Public ReadOnly Property Resp() As String
        Get
            Me.RaiseExceptionIfNecessary
            ' Slot 1 is converted with the runtime's String conversion; Nothing stays Nothing.
            Return CType(Me.results(1),String)
        End Get
    End Property
End Class

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.9032.0")>  _
Public Delegate Sub PC_GetTEIResCompletedEventHandler(ByVal sender As Object, ByVal e As PC_GetTEIResCompletedEventArgs)

<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.9032.0"),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code")>  _
Partial Public Class PC_GetTEIResCompletedEventArgs
    Inherits System.ComponentModel.AsyncCompletedEventArgs
    
    ''' <summary>
    ''' DataSet at index 0 and String at index 1.
    ''' </summary>
    Private results() As Object
    
    Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
        MyBase.New(exception, cancelled, userState)
        Me.results = results
    End Sub
    
    Public ReadOnly Property Result() As System.Data.DataSet
        Get
            Me.RaiseExceptionIfNecessary
            ' Cancelled calls throw InvalidOperationException here.
            Return CType(Me.results(0),System.Data.DataSet)
        End Get
    End Property
    
    Public ReadOnly Property Resp() As String
        Get
            Me.RaiseExceptionIfNecessary
            ' With a one-element array, this throws while Result still succeeds.
            Return CType(Me.results(1),String)
        End Get
    End Property
End Class

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.9032.0")>  _
Public Delegate Sub PC_GetLotTrasCompletedEventHandler(ByVal sender As Object, ByVal e As PC_GetLotTrasCompletedEventArgs)

<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.9032.0"),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code")>  _
Partial Public Class PC_GetLotTrasCompletedEventArgs
    Inherits System.ComponentModel.AsyncCompletedEventArgs
    
    ''' <summary>
    ''' Holds both outputs of the operation.
    ''' </summary>
    Private results() As Object
    
    Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
        MyBase.New(exception, cancelled, userState)
        Me.results = results
    End Sub
    
    Public ReadOnly Property Result() As System.Data.DataSet
        Get
            Me.RaiseExceptionIfNecessary
            ' Returns the stored DataSet reference without copying.
            Return CType(Me.results(0),System.Data.DataSet)
        End Get
    End Property
    
    Public ReadOnly Property Resp() As String
        Get
            Me.RaiseExceptionIfNecessary
            ' A boxed number in slot 1 becomes its text form.
            Return CType(Me.results(1),String)
        End Get
    End Property
End Class

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.9032.0")>  _
Public Delegate Sub PC_InsPlazaCompletedEventHandler(ByVal sender As Object, ByVal e As PC_InsPlazaCompletedEventArgs)

<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.9032.0"),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code")>  _
Partial Public Class PC_InsPlazaCompletedEventArgs
    Inherits System.ComponentModel.AsyncCompletedEventArgs
    
    ''' <summary>
    ''' Two slots used: Result at 0, Resp at 1.
    ''' </summary>
    Private results() As Object
    
    Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
        MyBase.New(exception, cancelled, userState)
        Me.results = results
    End Sub
    
    Public ReadOnly Property Result() As System.Data.DataSet
        Get
            Me.RaiseExceptionIfNecessary
            ' Throws TargetInvocationException if the call failed, wrapping the stored Error.
            Return CType(Me.results(0),System.Data.DataSet)
        End Get
    End Property
    
    Public ReadOnly Property Resp() As String
        Get
            Me.RaiseExceptionIfNecessary
            ' Reads slot 1 only after the shared error check passes.
            Return CType(Me.results(1),String)
        End Get
    End Property
End Class

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.9032.0")>  _
Public Delegate Sub PC_InsSucursalCompletedEventHandler(ByVal sender As Object, ByVal e As PC_InsSucursalCompletedEventArgs)

<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.9032.0"),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code")>  _
Partial Public Class PC_InsSucursalCompletedEventArgs
    Inherits System.ComponentModel.AsyncCompletedEventArgs
    
    ''' <summary>
    ''' DataSet at 0 and String at 1.
    ''' </summary>
    Private results() As Object
    
    Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
        MyBase.New(exception, cancelled, userState)
        Me.results = results
    End Sub
    
    Public ReadOnly Property Result() As System.Data.DataSet
        Get
            Me.RaiseExceptionIfNecessary
            ' A non-DataSet entry raises InvalidCastException.
            Return CType(Me.results(0),System.Data.DataSet)
        End Get
    End Property
    
    Public ReadOnly Property Resp() As String
        Get
            Me.RaiseExceptionIfNecessary
            ' Nothing in slot 1 returns Nothing.
            Return CType(Me.results(1),String)
        End Get
    End Property
End Class

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.9032.0")>  _
Public Delegate Sub PC_ActPagSucCompletedEventHandler(ByVal sender As Object, ByVal e As PC_ActPagSucCompletedEventArgs)

<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.9032.0"),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code")>  _
Partial Public Class PC_ActPagSucCompletedEventArgs
    Inherits System.ComponentModel.AsyncCompletedEventArgs
    
    ''' <summary>
    ''' Two-output array, read by fixed index.
    ''' </summary>
    Private results() As Object
    
    Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
        MyBase.New(exception, cancelled, userState)
        Me.results = results
    End Sub
    
    Public ReadOnly Property Result() As System.Data.DataSet
        Get
            Me.RaiseExceptionIfNecessary
            ' On success, yields slot 0 cast to DataSet, or Nothing if the slot is empty.
            Return CType(Me.results(0),System.Data.DataSet)
        End Get
    End Property
    
    Public ReadOnly Property Resp() As String
        Get
            Me.RaiseExceptionIfNecessary
            ' Repeats the error check independently of Result.
            Return CType(Me.results(1),String)
        End Get
    End Property
End Class

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.9032.0")>  _
Public Delegate Sub PC_ActEstLotCompletedEventHandler(ByVal sender As Object, ByVal e As PC_ActEstLotCompletedEventArgs)

<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.9032.0"),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code")>  _
Partial Public Class PC_ActEstLotCompletedEventArgs
    Inherits System.ComponentModel.AsyncCompletedEventArgs
    
    ''' <summary>
    ''' Results array whose index 0 feeds Result and index 1 feeds Resp.
    ''' </summary>
    Private results() As Object
    
    Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
        MyBase.New(exception, cancelled, userState)
        Me.results = results
    End Sub
    
    Public ReadOnly Property Result() As System.Data.DataSet
        Get
            Me.RaiseExceptionIfNecessary
            ' Failure or cancellation throws before this line, so a DataSet returned here comes
            ' from a completed call.
            Return CType(Me.results(0),System.Data.DataSet)
        End Get
    End Property
    
    Public ReadOnly Property Resp() As String
        Get
            Me.RaiseExceptionIfNecessary
            ' An array shorter than two entries throws IndexOutOfRangeException here; a numeric
            ' entry is returned as its text.
            Return CType(Me.results(1),String)
        End Get
    End Property
End Class
