' Points a SOAP client at the endpoint stored in application settings and keeps
' UseDefaultCredentials in step with that endpoint. A local file-system URL turns default
' credentials on. Moving later to a non-local URL turns them off again, unless a caller has set
' them.
Option Strict Off
Option Explicit On

Imports System
Imports System.Web.Services
Imports System.Web.Services.Protocols
Imports System.Xml.Serialization


Partial Public Class WsCheques
    Inherits System.Web.Services.Protocols.SoapHttpClientProtocol
    
    Public Sub New()
        MyBase.New
        Me.Url = My.MySettings.Default.ControlGenCheck21_WsCheques_WsCheques
        If (Me.IsLocalFileSystemWebService(Me.Url) = true) Then
            Me.UseDefaultCredentials = true
            ' The UseDefaultCredentials setter marks the value as explicit, so this clears the
            ' flag to show the constructor chose it.
            Me.useDefaultCredentialsSetExplicitly = false
        Else
            Me.useDefaultCredentialsSetExplicitly = true
        End If
    End Sub
    
    Public Overloads Property Url() As String
        Get
            Return MyBase.Url
        End Get
        Set
            ' For example, a local URL with the constructor's credentials, switched to a non-local
            ' URL, drops default credentials first.
            If (((Me.IsLocalFileSystemWebService(MyBase.Url) = true)  _
                        AndAlso (Me.useDefaultCredentialsSetExplicitly = false))  _
                        AndAlso (Me.IsLocalFileSystemWebService(value) = false)) Then
                MyBase.UseDefaultCredentials = false
            End If
            MyBase.Url = value
        End Set
    End Property
    
    Public Overloads Property UseDefaultCredentials() As Boolean
        Get
            Return MyBase.UseDefaultCredentials
        End Get
        Set
            MyBase.UseDefaultCredentials = value
            Me.useDefaultCredentialsSetExplicitly = true
        End Set
    End Property
    
End Class
