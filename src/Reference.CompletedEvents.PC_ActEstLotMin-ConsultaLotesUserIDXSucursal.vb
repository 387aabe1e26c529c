' Defines, for each of many web service operations, a completion delegate and a matching
' event-argument class that carries the operation's outcome to whoever handles the completed
' event. Each argument class keeps the raw Object array it was constructed with and exposes typed
' read-only properties that read fixed slots of that array. Every property first calls the base
' class's RaiseExceptionIfNecessary, so reading a result after a failed or cancelled call throws
' instead of returning data. The slot each property reads must match the order in which the
' constructing code fills the array, because nothing here checks the array's length or element
' types.
Imports System
Imports System.ComponentModel
Imports System.Diagnostics
Imports System.Web.Services
Imports System.Web.Services.Protocols
Imports System.Xml.Serialization


'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.9032.0")>  _
Public Delegate Sub PC_ActEstLotMinCompletedEventHandler(ByVal sender As Object, ByVal e As PC_ActEstLotMinCompletedEventArgs)

''' <summary>
''' Completion arguments for PC_ActEstLotMin, with a DataSet in slot 0 and a String in slot 1.
''' DebuggerStepThroughAttribute makes the debugger step over these accessors.
''' DesignerCategoryAttribute("code") keeps design tools from opening the class in a designer view.
''' Every class in this file carries the same three attributes.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.9032.0"),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code")>  _
Public Class PC_ActEstLotMinCompletedEventArgs
    Inherits System.ComponentModel.AsyncCompletedEventArgs
    
    ''' <summary>
    ''' Holds the operation's return values by position. It is assigned once in the constructor and
    ''' only read afterwards, so the order of its elements is the contract between the code that
    ''' builds this object and the properties below.
    ''' </summary>
    Private results() As Object
    
    ''' <summary>
    ''' Friend, so only code in the same assembly can create these arguments. Callers pass the
    ''' results array together with the failure and cancellation state of the call.
    ''' </summary>
    Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
        ' The base class keeps exception, cancelled and userState and exposes them as Error,
        ' Cancelled and UserState. RaiseExceptionIfNecessary later reads the first two.
        MyBase.New(exception, cancelled, userState)
        ' Stores the array reference itself. If the caller later changes an element of that array,
        ' the properties will see the change.
        Me.results = results
    End Sub
    
    '''<remarks/>
    Public ReadOnly Property Result() As System.Data.DataSet
        Get
            ' Throws a TargetInvocationException wrapping Error when the call failed. Otherwise it
            ' throws an InvalidOperationException when Cancelled is True. Only when neither
            ' applies does the read below run.
            Me.RaiseExceptionIfNecessary
            ' Slot 0 is cast to DataSet. A Nothing element comes back as Nothing, and an element
            ' of any other type throws InvalidCastException. An empty or Nothing results array
            ' makes the indexing itself throw.
            Return CType(Me.results(0),System.Data.DataSet)
        End Get
    End Property
    
    '''<remarks/>
    Public ReadOnly Property Resp() As String
        Get
            ' The same failure and cancellation guard as Result. Each property checks
            ' independently, so the order in which a handler reads them does not matter.
            Me.RaiseExceptionIfNecessary
            ' Slot 1 is read as a String. Nothing stays Nothing. The array therefore needs at
            ' least two elements, for example {dataSet, "text"}, or this read throws
            ' IndexOutOfRangeException.
            Return CType(Me.results(1),String)
        End Get
    End Property
End Class

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.9032.0")>  _
Public Delegate Sub PC_GetRptSucursalesCompletedEventHandler(ByVal sender As Object, ByVal e As PC_GetRptSucursalesCompletedEventArgs)

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.9032.0"),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code")>  _
Public Class PC_GetRptSucursalesCompletedEventArgs
    Inherits System.ComponentModel.AsyncCompletedEventArgs
    
    ''' <summary>
    ''' Positional results for PC_GetRptSucursales, with the same layout as PC_ActEstLotMin: a
    ''' DataSet at index 0 and a String at index 1.
    ''' </summary>
    Private results() As Object
    
    ''' <summary>
    ''' Friend constructor. The results array and the call's error and cancellation state arrive
    ''' together from the completion path.
    ''' </summary>
    Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
        ' Hands the error, the cancelled flag and the caller's state token to
        ' AsyncCompletedEventArgs, which owns them from here on.
        MyBase.New(exception, cancelled, userState)
        ' Keeps the array reference for the two properties below.
        Me.results = results
    End Sub
    
    '''<remarks/>
    Public ReadOnly Property Result() As System.Data.DataSet
        Get
            ' Any stored error or cancellation surfaces here as an exception before index 0 is
            ' touched.
            Me.RaiseExceptionIfNecessary
            ' Index 0 is cast to DataSet. A null slot yields Nothing rather than an exception.
            Return CType(Me.results(0),System.Data.DataSet)
        End Get
    End Property
    
    '''<remarks/>
    Public ReadOnly Property Resp() As String
        Get
            ' The guard is repeated so that Resp cannot be read on a failed call even if Result
            ' was never read.
            Me.RaiseExceptionIfNecessary
            ' Index 1 is read as a String. This requires results.Length >= 2.
            Return CType(Me.results(1),String)
        End Get
    End Property
End Class

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.9032.0")>  _
Public Delegate Sub PC_GetRptDiarioCompletedEventHandler(ByVal sender As Object, ByVal e As PC_GetRptDiarioCompletedEventArgs)

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.9032.0"),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code")>  _
Public Class PC_GetRptDiarioCompletedEventArgs
    Inherits System.ComponentModel.AsyncCompletedEventArgs
    
    ''' <summary>
    ''' Positional results for PC_GetRptDiario: a DataSet first and a String second.
    ''' </summary>
    Private results() As Object
    
    ''' <summary>
    ''' Only same-assembly code can construct this. The array layout must be {DataSet, String}.
    ''' </summary>
    Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
        ' Error, Cancelled and UserState come from this base call.
        MyBase.New(exception, cancelled, userState)
        ' Saves the results array reference for later reads.
        Me.results = results
    End Sub
    
    '''<remarks/>
    Public ReadOnly Property Result() As System.Data.DataSet
        Get
            ' Throws when Error is set, wrapping it in TargetInvocationException, or when
            ' Cancelled is True.
            Me.RaiseExceptionIfNecessary
            ' Element 0 is cast to DataSet. A different runtime type throws InvalidCastException.
            Return CType(Me.results(0),System.Data.DataSet)
        End Get
    End Property
    
    '''<remarks/>
    Public ReadOnly Property Resp() As String
        Get
            ' The guard runs again, so Resp is also unreadable on failure or cancellation.
            Me.RaiseExceptionIfNecessary
            ' Element 1 becomes the String response. For a two-element array {ds, "x"} this
            ' returns "x".
            Return CType(Me.results(1),String)
        End Get
    End Property
End Class

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.9032.0")>  _
Public Delegate Sub PC_GetRptGlobalCompletedEventHandler(ByVal sender As Object, ByVal e As PC_GetRptGlobalCompletedEventArgs)

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.9032.0"),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code")>  _
Public Class PC_GetRptGlobalCompletedEventArgs
    Inherits System.ComponentModel.AsyncCompletedEventArgs
    
    ''' <summary>
    ''' Holds the PC_GetRptGlobal results in the order {DataSet, String}.
    ''' </summary>
    Private results() As Object
    
    ''' <summary>
    ''' Friend constructor that takes the results and the completion state of the call.
    ''' </summary>
    Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
        ' The base class stores the completion state that the guard checks.
        MyBase.New(exception, cancelled, userState)
        ' Array reference kept for Result and Resp.
        Me.results = results
    End Sub
    
    '''<remarks/>
    Public ReadOnly Property Result() As System.Data.DataSet
        Get
            ' The guard prevents returning a partial or absent result after an error or a
            ' cancellation.
            Me.RaiseExceptionIfNecessary
            ' Reads slot 0 as DataSet. Nothing passes through unchanged.
            Return CType(Me.results(0),System.Data.DataSet)
        End Get
    End Property
    
    '''<remarks/>
    Public ReadOnly Property Resp() As String
        Get
            ' The failure and cancellation check runs before Resp is read.
            Me.RaiseExceptionIfNecessary
            ' Reads slot 1 as String. An array with only one element throws
            ' IndexOutOfRangeException here.
            Return CType(Me.results(1),String)
        End Get
    End Property
End Class

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.9032.0")>  _
Public Delegate Sub PC_ActImpCeroCompletedEventHandler(ByVal sender As Object, ByVal e As PC_ActImpCeroCompletedEventArgs)

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.9032.0"),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code")>  _
Public Class PC_ActImpCeroCompletedEventArgs
    Inherits System.ComponentModel.AsyncCompletedEventArgs
    
    ''' <summary>
    ''' Results for PC_ActImpCero, using the same two-slot DataSet and String layout as the classes
    ''' above.
    ''' </summary>
    Private results() As Object
    
    ''' <summary>
    ''' Constructed only inside the assembly, with the results array and the call's final state.
    ''' </summary>
    Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
        ' The base class takes ownership of the exception, the cancelled flag and the user state.
        MyBase.New(exception, cancelled, userState)
        ' Keeps the array for the indexed reads below.
        Me.results = results
    End Sub
    
    '''<remarks/>
    Public ReadOnly Property Result() As System.Data.DataSet
        Get
            ' An exception raised here means the call did not complete successfully. Check e.Error
            ' or e.Cancelled first to avoid it.
            Me.RaiseExceptionIfNecessary
            ' Slot 0 is cast to DataSet.
            Return CType(Me.results(0),System.Data.DataSet)
        End Get
    End Property
    
    '''<remarks/>
    Public ReadOnly Property Resp() As String
        Get
            ' The same guard as Result, applied before the string slot is read.
            Me.RaiseExceptionIfNecessary
            ' Slot 1 is read as a String.
            Return CType(Me.results(1),String)
        End Get
    End Property
End Class

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.9032.0")>  _
Public Delegate Sub PC_GetDatLotesCompletedEventHandler(ByVal sender As Object, ByVal e As PC_GetDatLotesCompletedEventArgs)

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.9032.0"),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code")>  _
Public Class PC_GetDatLotesCompletedEventArgs
    Inherits System.ComponentModel.AsyncCompletedEventArgs
    
    ''' <summary>
    ''' Results for PC_GetDatLotes, with index 0 as DataSet and index 1 as String.
    ''' </summary>
    Private results() As Object
    
    ''' <summary>
    ''' Friend constructor, fed by the completion path with the results array and the outcome flags.
    ''' </summary>
    Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
        ' Passes the outcome to the base class, which exposes it through Error, Cancelled and
        ' UserState.
        MyBase.New(exception, cancelled, userState)
        ' Stores the results array.
        Me.results = results
    End Sub
    
    '''<remarks/>
    Public ReadOnly Property Result() As System.Data.DataSet
        Get
            ' Reading Result on an errored or cancelled call throws here.
            Me.RaiseExceptionIfNecessary
            ' Index 0 is cast to DataSet. A null element returns Nothing.
            Return CType(Me.results(0),System.Data.DataSet)
        End Get
    End Property
    
    '''<remarks/>
    Public ReadOnly Property Resp() As String
        Get
            ' The guard repeats for the second property.
            Me.RaiseExceptionIfNecessary
            ' Index 1 is read as String.
            Return CType(Me.results(1),String)
        End Get
    End Property
End Class

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.9032.0")>  _
Public Delegate Sub PC_InsConDevCompletedEventHandler(ByVal sender As Object, ByVal e As PC_InsConDevCompletedEventArgs)

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.9032.0"),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code")>  _
Public Class PC_InsConDevCompletedEventArgs
    Inherits System.ComponentModel.AsyncCompletedEventArgs
    
    ''' <summary>
    ''' Results for PC_InsConDev use three slots: a Boolean at 0, an Integer at 1 and a String at 2.
    ''' A shorter array breaks the later properties.
    ''' </summary>
    Private results() As Object
    
    ''' <summary>
    ''' Friend constructor. The array must hold at least three elements for every property here to
    ''' work.
    ''' </summary>
    Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
        ' The base class records the error, cancellation and user state.
        MyBase.New(exception, cancelled, userState)
        ' Keeps the three-slot array.
        Me.results = results
    End Sub
    
    '''<remarks/>
    Public ReadOnly Property Result() As Boolean
        Get
            ' The failure and cancellation guard runs before the Boolean is read.
            Me.RaiseExceptionIfNecessary
            ' Slot 0 is converted to Boolean. A Nothing element yields False rather than an error,
            ' so False alone does not tell apart a null slot from a real False.
            Return CType(Me.results(0),Boolean)
        End Get
    End Property
    
    '''<remarks/>
    Public ReadOnly Property Repetidos() As Integer
        Get
            ' Same guard for the count in slot 1.
            Me.RaiseExceptionIfNecessary
            ' Slot 1 is converted to Integer. Nothing becomes 0. A Boolean or String element goes
            ' through VB conversion rules and throws if it cannot convert.
            Return CType(Me.results(1),Integer)
        End Get
    End Property
    
    '''<remarks/>
    Public ReadOnly Property Resp() As String
        Get
            ' Guard before the trailing string slot.
            Me.RaiseExceptionIfNecessary
            ' Slot 2 holds the String. With {True, 3, "ok"} the three properties return True, 3
            ' and "ok".
            Return CType(Me.results(2),String)
        End Get
    End Property
End Class

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.9032.0")>  _
Public Delegate Sub GetCatalogosRemesasCompletedEventHandler(ByVal sender As Object, ByVal e As GetCatalogosRemesasCompletedEventArgs)

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.9032.0"),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code")>  _
Public Class GetCatalogosRemesasCompletedEventArgs
    Inherits System.ComponentModel.AsyncCompletedEventArgs
    
    ''' <summary>
    ''' GetCatalogosRemesas returns a single value, so only slot 0 is used.
    ''' </summary>
    Private results() As Object
    
    ''' <summary>
    ''' Friend constructor taking a one-element (or longer) results array.
    ''' </summary>
    Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
        ' Outcome state goes to the base class.
        MyBase.New(exception, cancelled, userState)
        ' Stores the array. Elements after index 0 are ignored by this class.
        Me.results = results
    End Sub
    
    '''<remarks/>
    Public ReadOnly Property Result() As System.Data.DataSet
        Get
            ' Throws for errored or cancelled calls before the DataSet is read.
            Me.RaiseExceptionIfNecessary
            ' Slot 0 is cast to DataSet.
            Return CType(Me.results(0),System.Data.DataSet)
        End Get
    End Property
End Class

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.9032.0")>  _
Public Delegate Sub GetLotesHijosCompletedEventHandler(ByVal sender As Object, ByVal e As GetLotesHijosCompletedEventArgs)

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.9032.0"),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code")>  _
Public Class GetLotesHijosCompletedEventArgs
    Inherits System.ComponentModel.AsyncCompletedEventArgs
    
    ''' <summary>
    ''' Single-slot results for GetLotesHijos.
    ''' </summary>
    Private results() As Object
    
    ''' <summary>
    ''' Friend constructor. Only index 0 of the array is ever read.
    ''' </summary>
    Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
        ' The base class takes the completion state.
        MyBase.New(exception, cancelled, userState)
        ' Array reference retained.
        Me.results = results
    End Sub
    
    '''<remarks/>
    Public ReadOnly Property Result() As System.Data.DataSet
        Get
            ' Guard that turns a stored error or cancellation into an exception.
            Me.RaiseExceptionIfNecessary
            ' Returns slot 0 as DataSet, or Nothing for a null slot.
            Return CType(Me.results(0),System.Data.DataSet)
        End Get
    End Property
End Class

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.9032.0")>  _
Public Delegate Sub NuevoLoteRemesasCompletedEventHandler(ByVal sender As Object, ByVal e As NuevoLoteRemesasCompletedEventArgs)

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.9032.0"),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code")>  _
Public Class NuevoLoteRemesasCompletedEventArgs
    Inherits System.ComponentModel.AsyncCompletedEventArgs
    
    ''' <summary>
    ''' NuevoLoteRemesas produces one Integer at index 0.
    ''' </summary>
    Private results() As Object
    
    ''' <summary>
    ''' Friend constructor with the results and outcome state.
    ''' </summary>
    Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
        ' The base class keeps the error, cancellation and user token.
        MyBase.New(exception, cancelled, userState)
        ' Stores the results array.
        Me.results = results
    End Sub
    
    '''<remarks/>
    Public ReadOnly Property Result() As Integer
        Get
            ' Guard before the numeric read.
            Me.RaiseExceptionIfNecessary
            ' Index 0 is converted to Integer. Nothing reads as 0, so 0 cannot tell apart an empty
            ' slot from a returned zero.
            Return CType(Me.results(0),Integer)
        End Get
    End Property
End Class

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.9032.0")>  _
Public Delegate Sub NuevoLoteRemesasXGrupoCompletedEventHandler(ByVal sender As Object, ByVal e As NuevoLoteRemesasXGrupoCompletedEventArgs)

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.9032.0"),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code")>  _
Public Class NuevoLoteRemesasXGrupoCompletedEventArgs
    Inherits System.ComponentModel.AsyncCompletedEventArgs
    
    ''' <summary>
    ''' One Integer result for NuevoLoteRemesasXGrupo.
    ''' </summary>
    Private results() As Object
    
    ''' <summary>
    ''' Friend constructor.
    ''' </summary>
    Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
        ' Completion state passed to the base class.
        MyBase.New(exception, cancelled, userState)
        ' Array kept for Result.
        Me.results = results
    End Sub
    
    '''<remarks/>
    Public ReadOnly Property Result() As Integer
        Get
            ' Throws on error or cancellation.
            Me.RaiseExceptionIfNecessary
            ' Slot 0 is converted to Integer. A Nothing slot yields 0.
            Return CType(Me.results(0),Integer)
        End Get
    End Property
End Class

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.9032.0")>  _
Public Delegate Sub ModificaLoteRemesasCompletedEventHandler(ByVal sender As Object, ByVal e As ModificaLoteRemesasCompletedEventArgs)

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.9032.0"),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code")>  _
Public Class ModificaLoteRemesasCompletedEventArgs
    Inherits System.ComponentModel.AsyncCompletedEventArgs
    
    ''' <summary>
    ''' ModificaLoteRemesas returns an Integer in slot 0.
    ''' </summary>
    Private results() As Object
    
    ''' <summary>
    ''' Friend constructor receiving the results and the completion state.
    ''' </summary>
    Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
        ' The base class stores the outcome.
        MyBase.New(exception, cancelled, userState)
        ' Keeps the results array.
        Me.results = results
    End Sub
    
    '''<remarks/>
    Public ReadOnly Property Result() As Integer
        Get
            ' The guard runs before any read.
            Me.RaiseExceptionIfNecessary
            ' Slot 0 is converted to Integer.
            Return CType(Me.results(0),Integer)
        End Get
    End Property
End Class

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.9032.0")>  _
Public Delegate Sub GetInfoLoteRemesasCompletedEventHandler(ByVal sender As Object, ByVal e As GetInfoLoteRemesasCompletedEventArgs)

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.9032.0"),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code")>  _
Public Class GetInfoLoteRemesasCompletedEventArgs
    Inherits System.ComponentModel.AsyncCompletedEventArgs
    
    ''' <summary>
    ''' GetInfoLoteRemesas carries a DataSet at index 0.
    ''' </summary>
    Private results() As Object
    
    ''' <summary>
    ''' Friend constructor.
    ''' </summary>
    Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
        ' The base class takes the error, cancellation and user state.
        MyBase.New(exception, cancelled, userState)
        ' Array reference stored.
        Me.results = results
    End Sub
    
    '''<remarks/>
    Public ReadOnly Property Result() As System.Data.DataSet
        Get
            ' Raises the recorded failure or cancellation, if any.
            Me.RaiseExceptionIfNecessary
            ' Index 0 is cast to DataSet.
            Return CType(Me.results(0),System.Data.DataSet)
        End Get
    End Property
End Class

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.9032.0")>  _
Public Delegate Sub SaveDataImagesRemesasCompletedEventHandler(ByVal sender As Object, ByVal e As SaveDataImagesRemesasCompletedEventArgs)

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.9032.0"),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code")>  _
Public Class SaveDataImagesRemesasCompletedEventArgs
    Inherits System.ComponentModel.AsyncCompletedEventArgs
    
    ''' <summary>
    ''' SaveDataImagesRemesas returns three values: a DataSet at 0 and Integers at 1 and 2, read by
    ''' Result, rep and errores in that order.
    ''' </summary>
    Private results() As Object
    
    ''' <summary>
    ''' Friend constructor. The array needs three elements for all three properties.
    ''' </summary>
    Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
        ' The base class holds the outcome flags the guards check.
        MyBase.New(exception, cancelled, userState)
        ' Keeps the three-slot array.
        Me.results = results
    End Sub
    
    '''<remarks/>
    Public ReadOnly Property Result() As System.Data.DataSet
        Get
            ' Guard before the DataSet slot.
            Me.RaiseExceptionIfNecessary
            ' Slot 0 is cast to DataSet.
            Return CType(Me.results(0),System.Data.DataSet)
        End Get
    End Property
    
    '''<remarks/>
    Public ReadOnly Property rep() As Integer
        Get
            ' Guard before the first Integer slot.
            Me.RaiseExceptionIfNecessary
            ' Slot 1 is converted to Integer. Nothing gives 0.
            Return CType(Me.results(1),Integer)
        End Get
    End Property
    
    '''<remarks/>
    Public ReadOnly Property errores() As Integer
        Get
            ' Guard before the last slot.
            Me.RaiseExceptionIfNecessary
            ' Slot 2 is converted to Integer. For {ds, 4, 1}, rep returns 4 and errores returns 1.
            Return CType(Me.results(2),Integer)
        End Get
    End Property
End Class

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.9032.0")>  _
Public Delegate Sub GetRemesasXLoteCompletedEventHandler(ByVal sender As Object, ByVal e As GetRemesasXLoteCompletedEventArgs)

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.9032.0"),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code")>  _
Public Class GetRemesasXLoteCompletedEventArgs
    Inherits System.ComponentModel.AsyncCompletedEventArgs
    
    ''' <summary>
    ''' A single DataSet result for GetRemesasXLote.
    ''' </summary>
    Private results() As Object
    
    ''' <summary>
    ''' Friend constructor.
    ''' </summary>
    Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
        ' Completion state goes to the base class.
        MyBase.New(exception, cancelled, userState)
        ' Stores the array.
        Me.results = results
    End Sub
    
    '''<remarks/>
    Public ReadOnly Property Result() As System.Data.DataSet
        Get
            ' Throws if the call errored or was cancelled.
            Me.RaiseExceptionIfNecessary
            ' Index 0 is cast to DataSet.
            Return CType(Me.results(0),System.Data.DataSet)
        End Get
    End Property
End Class

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.9032.0")>  _
Public Delegate Sub CapturaT7CompletedEventHandler(ByVal sender As Object, ByVal e As CapturaT7CompletedEventArgs)

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.9032.0"),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code")>  _
Public Class CapturaT7CompletedEventArgs
    Inherits System.ComponentModel.AsyncCompletedEventArgs
    
    ''' <summary>
    ''' CapturaT7 returns a single Boolean in slot 0.
    ''' </summary>
    Private results() As Object
    
    ''' <summary>
    ''' Friend constructor taking the results and the outcome.
    ''' </summary>
    Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
        ' The base class records the outcome.
        MyBase.New(exception, cancelled, userState)
        ' Array kept for Result.
        Me.results = results
    End Sub
    
    '''<remarks/>
    Public ReadOnly Property Result() As Boolean
        Get
            ' Guard before the Boolean is read.
            Me.RaiseExceptionIfNecessary
            ' Slot 0 is converted to Boolean. A Nothing element reads as False.
            Return CType(Me.results(0),Boolean)
        End Get
    End Property
End Class

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.9032.0")>  _
Public Delegate Sub ConsultaT7CompletedEventHandler(ByVal sender As Object, ByVal e As ConsultaT7CompletedEventArgs)

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.9032.0"),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code")>  _
Public Class ConsultaT7CompletedEventArgs
    Inherits System.ComponentModel.AsyncCompletedEventArgs
    
    ''' <summary>
    ''' ConsultaT7 returns a DataSet in slot 0.
    ''' </summary>
    Private results() As Object
    
    ''' <summary>
    ''' Friend constructor.
    ''' </summary>
    Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
        ' The base class stores the error and cancellation state.
        MyBase.New(exception, cancelled, userState)
        ' Keeps the results array.
        Me.results = results
    End Sub
    
    '''<remarks/>
    Public ReadOnly Property Result() As System.Data.DataSet
        Get
            ' Throws on failure or cancellation.
            Me.RaiseExceptionIfNecessary
            ' Slot 0 is cast to DataSet.
            Return CType(Me.results(0),System.Data.DataSet)
        End Get
    End Property
End Class

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.9032.0")>  _
Public Delegate Sub GetReceiptCompletedEventHandler(ByVal sender As Object, ByVal e As GetReceiptCompletedEventArgs)

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.9032.0"),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code")>  _
Public Class GetReceiptCompletedEventArgs
    Inherits System.ComponentModel.AsyncCompletedEventArgs
    
    ''' <summary>
    ''' GetReceipt returns one Long, a 64-bit value, in slot 0.
    ''' </summary>
    Private results() As Object
    
    ''' <summary>
    ''' Friend constructor.
    ''' </summary>
    Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
        ' The base class receives the outcome state.
        MyBase.New(exception, cancelled, userState)
        ' Stores the array.
        Me.results = results
    End Sub
    
    '''<remarks/>
    Public ReadOnly Property Result() As Long
        Get
            ' Guard before the numeric read.
            Me.RaiseExceptionIfNecessary
            ' Index 0 is converted to Long. Nothing becomes 0.
            Return CType(Me.results(0),Long)
        End Get
    End Property
End Class

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.9032.0")>  _
Public Delegate Sub ObtenLoginCompletedEventHandler(ByVal sender As Object, ByVal e As ObtenLoginCompletedEventArgs)

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.9032.0"),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code")>  _
Public Class ObtenLoginCompletedEventArgs
    Inherits System.ComponentModel.AsyncCompletedEventArgs
    
    ''' <summary>
    ''' ObtenLogin returns an IDTicket object in slot 0.
    ''' </summary>
    Private results() As Object
    
    ''' <summary>
    ''' Friend constructor with the results and the outcome.
    ''' </summary>
    Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
        ' The base class keeps the error, cancelled flag and user state.
        MyBase.New(exception, cancelled, userState)
        ' Array reference saved.
        Me.results = results
    End Sub
    
    '''<remarks/>
    Public ReadOnly Property Result() As IDTicket
        Get
            ' Guard so that no IDTicket is handed out after a failed or cancelled call.
            Me.RaiseExceptionIfNecessary
            ' Slot 0 is cast to IDTicket. A null slot yields Nothing, and another type throws
            ' InvalidCastException.
            Return CType(Me.results(0),IDTicket)
        End Get
    End Property
End Class

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.9032.0")>  _
Public Delegate Sub ValidarTicketCifradoCompletedEventHandler(ByVal sender As Object, ByVal e As ValidarTicketCifradoCompletedEventArgs)

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.9032.0"),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code")>  _
Public Class ValidarTicketCifradoCompletedEventArgs
    Inherits System.ComponentModel.AsyncCompletedEventArgs
    
    ''' <summary>
    ''' ValidarTicketCifrado exposes its single value through rRespuesta rather than Result.
    ''' </summary>
    Private results() As Object
    
    ''' <summary>
    ''' Friend constructor.
    ''' </summary>
    Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
        ' The base class stores the outcome.
        MyBase.New(exception, cancelled, userState)
        ' Keeps the array.
        Me.results = results
    End Sub
    
    '''<remarks/>
    Public ReadOnly Property rRespuesta() As Respuesta
        Get
            ' Failure and cancellation guard.
            Me.RaiseExceptionIfNecessary
            ' Slot 0 is cast to Respuesta.
            Return CType(Me.results(0),Respuesta)
        End Get
    End Property
End Class

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.9032.0")>  _
Public Delegate Sub SIRHXUsrCompletedEventHandler(ByVal sender As Object, ByVal e As SIRHXUsrCompletedEventArgs)

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.9032.0"),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code")>  _
Public Class SIRHXUsrCompletedEventArgs
    Inherits System.ComponentModel.AsyncCompletedEventArgs
    
    ''' <summary>
    ''' SIRHXUsr returns a DataSet at index 0.
    ''' </summary>
    Private results() As Object
    
    ''' <summary>
    ''' Friend constructor.
    ''' </summary>
    Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
        ' The base class records the error and cancellation state.
        MyBase.New(exception, cancelled, userState)
        ' Stores the results array.
        Me.results = results
    End Sub
    
    '''<remarks/>
    Public ReadOnly Property Result() As System.Data.DataSet
        Get
            ' Throws when the call errored or was cancelled.
            Me.RaiseExceptionIfNecessary
            ' Index 0 is cast to DataSet.
            Return CType(Me.results(0),System.Data.DataSet)
        End Get
    End Property
End Class

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.9032.0")>  _
Public Delegate Sub TransitaLoteCompletedEventHandler(ByVal sender As Object, ByVal e As TransitaLoteCompletedEventArgs)

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.9032.0"),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code")>  _
Public Class TransitaLoteCompletedEventArgs
    Inherits System.ComponentModel.AsyncCompletedEventArgs
    
    ''' <summary>
    ''' TransitaLote returns one Integer.
    ''' </summary>
    Private results() As Object
    
    ''' <summary>
    ''' Friend constructor.
    ''' </summary>
    Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
        ' Outcome passed to the base class.
        MyBase.New(exception, cancelled, userState)
        ' Array kept for Result.
        Me.results = results
    End Sub
    
    '''<remarks/>
    Public ReadOnly Property Result() As Integer
        Get
            ' Guard before the Integer is read.
            Me.RaiseExceptionIfNecessary
            ' Slot 0 is converted to Integer, with Nothing giving 0.
            Return CType(Me.results(0),Integer)
        End Get
    End Property
End Class

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.9032.0")>  _
Public Delegate Sub GetInfoLoteCompletedEventHandler(ByVal sender As Object, ByVal e As GetInfoLoteCompletedEventArgs)

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.9032.0"),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code")>  _
Public Class GetInfoLoteCompletedEventArgs
    Inherits System.ComponentModel.AsyncCompletedEventArgs
    
    ''' <summary>
    ''' GetInfoLote returns a DataSet in slot 0.
    ''' </summary>
    Private results() As Object
    
    ''' <summary>
    ''' Friend constructor.
    ''' </summary>
    Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
        ' The base class holds the completion state.
        MyBase.New(exception, cancelled, userState)
        ' Stores the array.
        Me.results = results
    End Sub
    
    '''<remarks/>
    Public ReadOnly Property Result() As System.Data.DataSet
        Get
            ' Raises any recorded error or cancellation.
            Me.RaiseExceptionIfNecessary
            ' Slot 0 is cast to DataSet.
            Return CType(Me.results(0),System.Data.DataSet)
        End Get
    End Property
End Class

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.9032.0")>  _
Public Delegate Sub NuevoLoteChequesCompletedEventHandler(ByVal sender As Object, ByVal e As NuevoLoteChequesCompletedEventArgs)

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.9032.0"),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code")>  _
Public Class NuevoLoteChequesCompletedEventArgs
    Inherits System.ComponentModel.AsyncCompletedEventArgs
    
    ''' <summary>
    ''' NuevoLoteCheques returns a single Integer.
    ''' </summary>
    Private results() As Object
    
    ''' <summary>
    ''' Friend constructor.
    ''' </summary>
    Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
        ' The base class stores the outcome flags.
        MyBase.New(exception, cancelled, userState)
        ' Keeps the results.
        Me.results = results
    End Sub
    
    '''<remarks/>
    Public ReadOnly Property Result() As Integer
        Get
            ' Guard before the read.
            Me.RaiseExceptionIfNecessary
            ' Index 0 is converted to Integer.
            Return CType(Me.results(0),Integer)
        End Get
    End Property
End Class

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.9032.0")>  _
Public Delegate Sub CierraLoteCompletedEventHandler(ByVal sender As Object, ByVal e As CierraLoteCompletedEventArgs)

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.9032.0"),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code")>  _
Public Class CierraLoteCompletedEventArgs
    Inherits System.ComponentModel.AsyncCompletedEventArgs
    
    ''' <summary>
    ''' CierraLote returns an Integer in slot 0.
    ''' </summary>
    Private results() As Object
    
    ''' <summary>
    ''' Friend constructor.
    ''' </summary>
    Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
        ' The base class takes the error, cancellation and user state.
        MyBase.New(exception, cancelled, userState)
        ' Array reference kept.
        Me.results = results
    End Sub
    
    '''<remarks/>
    Public ReadOnly Property Result() As Integer
        Get
            ' Throws on an errored or cancelled call.
            Me.RaiseExceptionIfNecessary
            ' Slot 0 is converted to Integer.
            Return CType(Me.results(0),Integer)
        End Get
    End Property
End Class

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.9032.0")>  _
Public Delegate Sub CierraLoteRemesasCompletedEventHandler(ByVal sender As Object, ByVal e As CierraLoteRemesasCompletedEventArgs)

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.9032.0"),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code")>  _
Public Class CierraLoteRemesasCompletedEventArgs
    Inherits System.ComponentModel.AsyncCompletedEventArgs
    
    ''' <summary>
    ''' CierraLoteRemesas returns one Integer.
    ''' </summary>
    Private results() As Object
    
    ''' <summary>
    ''' Friend constructor.
    ''' </summary>
    Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
        ' Completion state handed to the base class.
        MyBase.New(exception, cancelled, userState)
        ' Stores the array.
        Me.results = results
    End Sub
    
    '''<remarks/>
    Public ReadOnly Property Result() As Integer
        Get
            ' Guard before the numeric slot.
            Me.RaiseExceptionIfNecessary
            ' Slot 0 is converted to Integer. A null slot gives 0.
            Return CType(Me.results(0),Integer)
        End Get
    End Property
End Class

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.9032.0")>  _
Public Delegate Sub AbreLoteCompletedEventHandler(ByVal sender As Object, ByVal e As AbreLoteCompletedEventArgs)

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.9032.0"),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code")>  _
Public Class AbreLoteCompletedEventArgs
    Inherits System.ComponentModel.AsyncCompletedEventArgs
    
    ''' <summary>
    ''' AbreLote returns an Integer at index 0.
    ''' </summary>
    Private results() As Object
    
    ''' <summary>
    ''' Friend constructor.
    ''' </summary>
    Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
        ' The base class records the outcome.
        MyBase.New(exception, cancelled, userState)
        ' Keeps the results array.
        Me.results = results
    End Sub
    
    '''<remarks/>
    Public ReadOnly Property Result() As Integer
        Get
            ' Failure and cancellation guard.
            Me.RaiseExceptionIfNecessary
            ' Index 0 is converted to Integer.
            Return CType(Me.results(0),Integer)
        End Get
    End Property
End Class

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.9032.0")>  _
Public Delegate Sub AbreLoteRemesasCompletedEventHandler(ByVal sender As Object, ByVal e As AbreLoteRemesasCompletedEventArgs)

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.9032.0"),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code")>  _
Public Class AbreLoteRemesasCompletedEventArgs
    Inherits System.ComponentModel.AsyncCompletedEventArgs
    
    ''' <summary>
    ''' AbreLoteRemesas returns one Integer.
    ''' </summary>
    Private results() As Object
    
    ''' <summary>
    ''' Friend constructor.
    ''' </summary>
    Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
        ' The base class stores the error and cancellation.
        MyBase.New(exception, cancelled, userState)
        ' Array reference saved.
        Me.results = results
    End Sub
    
    '''<remarks/>
    Public ReadOnly Property Result() As Integer
        Get
            ' Throws before reading if the call did not succeed.
            Me.RaiseExceptionIfNecessary
            ' Slot 0 is converted to Integer.
            Return CType(Me.results(0),Integer)
        End Get
    End Property
End Class

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.9032.0")>  _
Public Delegate Sub CierraLotesCompletedEventHandler(ByVal sender As Object, ByVal e As CierraLotesCompletedEventArgs)

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.9032.0"),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code")>  _
Public Class CierraLotesCompletedEventArgs
    Inherits System.ComponentModel.AsyncCompletedEventArgs
    
    ''' <summary>
    ''' CierraLotes returns a single Integer.
    ''' </summary>
    Private results() As Object
    
    ''' <summary>
    ''' Friend constructor.
    ''' </summary>
    Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
        ' Outcome goes to the base class.
        MyBase.New(exception, cancelled, userState)
        ' Keeps the results.
        Me.results = results
    End Sub
    
    '''<remarks/>
    Public ReadOnly Property Result() As Integer
        Get
            ' Guard before the read.
            Me.RaiseExceptionIfNecessary
            ' Slot 0 is converted to Integer, with Nothing giving 0.
            Return CType(Me.results(0),Integer)
        End Get
    End Property
End Class

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.9032.0")>  _
Public Delegate Sub GetLotesXFechaCompletedEventHandler(ByVal sender As Object, ByVal e As GetLotesXFechaCompletedEventArgs)

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.9032.0"),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code")>  _
Public Class GetLotesXFechaCompletedEventArgs
    Inherits System.ComponentModel.AsyncCompletedEventArgs
    
    ''' <summary>
    ''' GetLotesXFecha returns a DataSet at slot 0.
    ''' </summary>
    Private results() As Object
    
    ''' <summary>
    ''' Friend constructor.
    ''' </summary>
    Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
        ' The base class holds the completion state.
        MyBase.New(exception, cancelled, userState)
        ' Stores the array.
        Me.results = results
    End Sub
    
    '''<remarks/>
    Public ReadOnly Property Result() As System.Data.DataSet
        Get
            ' Throws on error or cancellation.
            Me.RaiseExceptionIfNecessary
            ' Slot 0 is cast to DataSet.
            Return CType(Me.results(0),System.Data.DataSet)
        End Get
    End Property
End Class

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.9032.0")>  _
Public Delegate Sub GetLotesXFechaRemesasCompletedEventHandler(ByVal sender As Object, ByVal e As GetLotesXFechaRemesasCompletedEventArgs)

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.9032.0"),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code")>  _
Public Class GetLotesXFechaRemesasCompletedEventArgs
    Inherits System.ComponentModel.AsyncCompletedEventArgs
    
    ''' <summary>
    ''' GetLotesXFechaRemesas returns a DataSet in slot 0.
    ''' </summary>
    Private results() As Object
    
    ''' <summary>
    ''' Friend constructor.
    ''' </summary>
    Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
        ' The base class records the outcome.
        MyBase.New(exception, cancelled, userState)
        ' Keeps the array reference.
        Me.results = results
    End Sub
    
    '''<remarks/>
    Public ReadOnly Property Result() As System.Data.DataSet
        Get
            ' Failure and cancellation guard.
            Me.RaiseExceptionIfNecessary
            ' Index 0 is cast to DataSet.
            Return CType(Me.results(0),System.Data.DataSet)
        End Get
    End Property
End Class

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.9032.0")>  _
Public Delegate Sub GetLotesXFechaGeneracionCompletedEventHandler(ByVal sender As Object, ByVal e As GetLotesXFechaGeneracionCompletedEventArgs)

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.9032.0"),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code")>  _
Public Class GetLotesXFechaGeneracionCompletedEventArgs
    Inherits System.ComponentModel.AsyncCompletedEventArgs
    
    ''' <summary>
    ''' GetLotesXFechaGeneracion returns one DataSet.
    ''' </summary>
    Private results() As Object
    
    ''' <summary>
    ''' Friend constructor.
    ''' </summary>
    Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
        ' The base class takes the outcome state.
        MyBase.New(exception, cancelled, userState)
        ' Stores the results.
        Me.results = results
    End Sub
    
    '''<remarks/>
    Public ReadOnly Property Result() As System.Data.DataSet
        Get
            ' Guard before the DataSet is read.
            Me.RaiseExceptionIfNecessary
            ' Slot 0 is cast to DataSet. A null slot returns Nothing.
            Return CType(Me.results(0),System.Data.DataSet)
        End Get
    End Property
End Class

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.9032.0")>  _
Public Delegate Sub GetLotesXFechaGeneracionRemesasCompletedEventHandler(ByVal sender As Object, ByVal e As GetLotesXFechaGeneracionRemesasCompletedEventArgs)

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.9032.0"),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code")>  _
Public Class GetLotesXFechaGeneracionRemesasCompletedEventArgs
    Inherits System.ComponentModel.AsyncCompletedEventArgs
    
    ''' <summary>
    ''' GetLotesXFechaGeneracionRemesas returns a DataSet at index 0.
    ''' </summary>
    Private results() As Object
    
    ''' <summary>
    ''' Friend constructor.
    ''' </summary>
    Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
        ' Completion state goes to the base class.
        MyBase.New(exception, cancelled, userState)
        ' Array reference retained.
        Me.results = results
    End Sub
    
    '''<remarks/>
    Public ReadOnly Property Result() As System.Data.DataSet
        Get
            ' Throws if the call errored or was cancelled.
            Me.RaiseExceptionIfNecessary
            ' Slot 0 is cast to DataSet.
            Return CType(Me.results(0),System.Data.DataSet)
        End Get
    End Property
End Class

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.9032.0")>  _
Public Delegate Sub ModificaLoteChequesCompletedEventHandler(ByVal sender As Object, ByVal e As ModificaLoteChequesCompletedEventArgs)

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.9032.0"),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code")>  _
Public Class ModificaLoteChequesCompletedEventArgs
    Inherits System.ComponentModel.AsyncCompletedEventArgs
    
    ''' <summary>
    ''' ModificaLoteCheques returns one Integer.
    ''' </summary>
    Private results() As Object
    
    ''' <summary>
    ''' Friend constructor.
    ''' </summary>
    Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
        ' The base class stores the error and cancellation flags.
        MyBase.New(exception, cancelled, userState)
        ' Keeps the results array.
        Me.results = results
    End Sub
    
    '''<remarks/>
    Public ReadOnly Property Result() As Integer
        Get
            ' Guard before the read.
            Me.RaiseExceptionIfNecessary
            ' Index 0 is converted to Integer.
            Return CType(Me.results(0),Integer)
        End Get
    End Property
End Class

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.9032.0")>  _
Public Delegate Sub getLoteFechaCompletedEventHandler(ByVal sender As Object, ByVal e As getLoteFechaCompletedEventArgs)

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.9032.0"),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code")>  _
Public Class getLoteFechaCompletedEventArgs
    Inherits System.ComponentModel.AsyncCompletedEventArgs
    
    ''' <summary>
    ''' getLoteFecha returns a DataSet in slot 0.
    ''' </summary>
    Private results() As Object
    
    ''' <summary>
    ''' Friend constructor.
    ''' </summary>
    Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
        ' The base class holds the outcome.
        MyBase.New(exception, cancelled, userState)
        ' Stores the array.
        Me.results = results
    End Sub
    
    '''<remarks/>
    Public ReadOnly Property Result() As System.Data.DataSet
        Get
            ' Raises a recorded failure or cancellation.
            Me.RaiseExceptionIfNecessary
            ' Slot 0 is cast to DataSet.
            Return CType(Me.results(0),System.Data.DataSet)
        End Get
    End Property
End Class

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.9032.0")>  _
Public Delegate Sub GetLotesAbiertosCompletedEventHandler(ByVal sender As Object, ByVal e As GetLotesAbiertosCompletedEventArgs)

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.9032.0"),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code")>  _
Public Class GetLotesAbiertosCompletedEventArgs
    Inherits System.ComponentModel.AsyncCompletedEventArgs
    
    ''' <summary>
    ''' GetLotesAbiertos returns a single DataSet.
    ''' </summary>
    Private results() As Object
    
    ''' <summary>
    ''' Friend constructor.
    ''' </summary>
    Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
        ' The base class records the completion state.
        MyBase.New(exception, cancelled, userState)
        ' Keeps the results.
        Me.results = results
    End Sub
    
    '''<remarks/>
    Public ReadOnly Property Result() As System.Data.DataSet
        Get
            ' Guard before the DataSet slot.
            Me.RaiseExceptionIfNecessary
            ' Index 0 is cast to DataSet.
            Return CType(Me.results(0),System.Data.DataSet)
        End Get
    End Property
End Class

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.9032.0")>  _
Public Delegate Sub UP_EstadoLoteCompletedEventHandler(ByVal sender As Object, ByVal e As UP_EstadoLoteCompletedEventArgs)

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.9032.0"),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code")>  _
Public Class UP_EstadoLoteCompletedEventArgs
    Inherits System.ComponentModel.AsyncCompletedEventArgs
    
    ''' <summary>
    ''' UP_EstadoLote returns an Integer at slot 0.
    ''' </summary>
    Private results() As Object
    
    ''' <summary>
    ''' Friend constructor.
    ''' </summary>
    Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
        ' Outcome handed to the base class.
        MyBase.New(exception, cancelled, userState)
        ' Array reference stored.
        Me.results = results
    End Sub
    
    '''<remarks/>
    Public ReadOnly Property Result() As Integer
        Get
            ' Throws on failure or cancellation.
            Me.RaiseExceptionIfNecessary
            ' Slot 0 is converted to Integer, with Nothing giving 0.
            Return CType(Me.results(0),Integer)
        End Get
    End Property
End Class

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.9032.0")>  _
Public Delegate Sub GetArchivosGeneradosRemesasCompletedEventHandler(ByVal sender As Object, ByVal e As GetArchivosGeneradosRemesasCompletedEventArgs)

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.9032.0"),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code")>  _
Public Class GetArchivosGeneradosRemesasCompletedEventArgs
    Inherits System.ComponentModel.AsyncCompletedEventArgs
    
    ''' <summary>
    ''' GetArchivosGeneradosRemesas returns one Integer.
    ''' </summary>
    Private results() As Object
    
    ''' <summary>
    ''' Friend constructor.
    ''' </summary>
    Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
        ' The base class stores the outcome.
        MyBase.New(exception, cancelled, userState)
        ' Keeps the results array.
        Me.results = results
    End Sub
    
    '''<remarks/>
    Public ReadOnly Property Result() As Integer
        Get
            ' Guard before the read.
            Me.RaiseExceptionIfNecessary
            ' Index 0 is converted to Integer.
            Return CType(Me.results(0),Integer)
        End Get
    End Property
End Class

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.9032.0")>  _
Public Delegate Sub ConsultaLotesUserIDXSucursalCompletedEventHandler(ByVal sender As Object, ByVal e As ConsultaLotesUserIDXSucursalCompletedEventArgs)

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.9032.0"),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code")>  _
Public Class ConsultaLotesUserIDXSucursalCompletedEventArgs
    Inherits System.ComponentModel.AsyncCompletedEventArgs
    
    ''' <summary>
    ''' ConsultaLotesUserIDXSucursal returns a DataSet in slot 0.
    ''' </summary>
    Private results() As Object
    
    ''' <summary>
    ''' Friend constructor, fed with the results and the call's final state.
    ''' </summary>
    Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
        ' The base class takes the error, cancellation and user state.
        MyBase.New(exception, cancelled, userState)
        ' Stores the array for Result.
        Me.results = results
    End Sub
    
    '''<remarks/>
    Public ReadOnly Property Result() As System.Data.DataSet
        Get
            ' Throws when the call failed or was cancelled, so a handler should check Error and
            ' Cancelled before reading Result.
            Me.RaiseExceptionIfNecessary
            ' Slot 0 is cast to DataSet. A null slot returns Nothing, and another type throws
            ' InvalidCastException.
            Return CType(Me.results(0),System.Data.DataSet)
        End Get
    End Property
End Class
