' SOAP client proxy for the Exigo web service that reads its endpoint from application settings
' and turns default Windows credentials on for local file-system endpoints, keeping track of
' whether a caller chose the credentials setting so later endpoint changes can adjust it.
Option Strict Off
Option Explicit On

Imports System
Imports System.Web.Services
Imports System.Web.Services.Protocols
Imports System.Xml.Serialization


Partial Public Class ExigoApi
    Inherits System.Web.Services.Protocols.SoapHttpClientProtocol
    
    '''<remarks/>
    Public Sub New()
        MyBase.New
        Me.Url = My.MySettings.Default.ImportCommissionAdjustments_com_exigo_api_ExigoApi
        If (Me.IsLocalFileSystemWebService(Me.Url) = true) Then
            Me.UseDefaultCredentials = true
            ' Leaving the flag false lets the Url setter switch default credentials off again if
            ' the endpoint later moves to a non-local address.
            Me.useDefaultCredentialsSetExplicitly = false
        Else
            Me.useDefaultCredentialsSetExplicitly = true
        End If
    End Sub
    
    '''<remarks/>
    Public Property ApiAuthenticationValue() As ApiAuthentication
        Get
            Return Me.apiAuthenticationValueField
        End Get
        Set
            Me.apiAuthenticationValueField = value
        End Set
    End Property
    
    '''<remarks/>
    Public Overloads Property Url() As String
        Get
            Return MyBase.Url
        End Get
        Set
            ' For example, changing from a local file path to an http address clears default
            ' credentials, but only if no caller set UseDefaultCredentials.
            If (((Me.IsLocalFileSystemWebService(MyBase.Url) = true)  _
                        AndAlso (Me.useDefaultCredentialsSetExplicitly = false))  _
                        AndAlso (Me.IsLocalFileSystemWebService(value) = false)) Then
                MyBase.UseDefaultCredentials = false
            End If
            MyBase.Url = value
        End Set
    End Property
    
    '''<remarks/>
    Public Overloads Property UseDefaultCredentials() As Boolean
        Get
            Return MyBase.UseDefaultCredentials
        End Get
        Set
            MyBase.UseDefaultCredentials = value
            ' Recording the explicit choice stops later Url changes from overriding it.
            Me.useDefaultCredentialsSetExplicitly = true
        End Set
    End Property
    
End Class
