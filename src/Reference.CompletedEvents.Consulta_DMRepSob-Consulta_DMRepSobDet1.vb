' Event arguments that carry the outcome of two asynchronous calls, each paired with a handler
' delegate of matching signature. Each args object keeps the results array handed to its
' constructor and reads slot 0 as a DataSet through Result and slot 1 as a String through Resp.
' Both getters check for failure or cancellation first, so a handler should test Error or
' Cancelled before reading them.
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
Public Delegate Sub Consulta_DMRepSobCompletedEventHandler(ByVal sender As Object, ByVal e As Consulta_DMRepSobCompletedEventArgs)

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.9032.0"),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code")>  _
Public Class Consulta_DMRepSobCompletedEventArgs
    Inherits System.ComponentModel.AsyncCompletedEventArgs
    
    ''' <summary>
    ''' Kept as given: index 0 must hold the DataSet and index 1 the string, or the getters fail.
    ''' </summary>
    Private results() As Object
    
    ''' <summary>
    ''' Friend, so only code in this assembly can build one; exception, cancelled and userState go
    ''' to the base class, which exposes them as Error, Cancelled and UserState.
    ''' </summary>
    Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
        MyBase.New(exception, cancelled, userState)
        Me.results = results
    End Sub
    
    '''<remarks/>
    Public ReadOnly Property Result() As System.Data.DataSet
        Get
            ' Throws if the call was cancelled, or wraps and rethrows its error, so no partial
            ' result is read.
            Me.RaiseExceptionIfNecessary
            Return CType(Me.results(0),System.Data.DataSet)
        End Get
    End Property
    
    '''<remarks/>
    Public ReadOnly Property Resp() As String
        Get
            Me.RaiseExceptionIfNecessary
            ' A Nothing entry converts to Nothing rather than throwing.
            Return CType(Me.results(1),String)
        End Get
    End Property
End Class

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.9032.0")>  _
Public Delegate Sub Consulta_DMRepSobDet1CompletedEventHandler(ByVal sender As Object, ByVal e As Consulta_DMRepSobDet1CompletedEventArgs)

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.9032.0"),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code")>  _
Public Class Consulta_DMRepSobDet1CompletedEventArgs
    Inherits System.ComponentModel.AsyncCompletedEventArgs
    
    ''' <summary>
    ''' Same slot layout as the first class: DataSet at 0, string at 1.
    ''' </summary>
    Private results() As Object
    
    Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
        MyBase.New(exception, cancelled, userState)
        Me.results = results
    End Sub
    
    '''<remarks/>
    Public ReadOnly Property Result() As System.Data.DataSet
        Get
            Me.RaiseExceptionIfNecessary
            ' Same guard as above before casting slot 0.
            Return CType(Me.results(0),System.Data.DataSet)
        End Get
    End Property
    
    '''<remarks/>
    Public ReadOnly Property Resp() As String
        Get
            Me.RaiseExceptionIfNecessary
            Return CType(Me.results(1),String)
        End Get
    End Property
End Class
