' Builds a SOAP client whose endpoint comes from application settings, tracking whether default
' credentials were chosen explicitly or only implied by a local endpoint.
Option Strict Off
Option Explicit On

Imports System
Imports System.Web.Services
Imports System.Web.Services.Protocols
Imports System.Xml.Serialization


Partial Public Class TelvinoInterface
    Inherits System.Web.Services.Protocols.SoapHttpClientProtocol
    

    Public Sub New()
        MyBase.New
        Me.Url = My.MySettings.Default.dgOutCorpDB_1_25_TelvinoWebServices_TelvinoInterface
        ' Local endpoints get default credentials implicitly; leaving the flag false lets the Url
        ' setter withdraw them later.
        If (Me.IsLocalFileSystemWebService(Me.Url) = true) Then
            Me.UseDefaultCredentials = true
            Me.useDefaultCredentialsSetExplicitly = false
        Else
            Me.useDefaultCredentialsSetExplicitly = true
        End If
    End Sub
    
    Public Shadows Property Url() As String
        Get
            Return MyBase.Url
        End Get
        Set
            ' For example, a local Url at construction followed by a remote Url, with no explicit
            ' credential choice in between, switches credentials off.
            If (((Me.IsLocalFileSystemWebService(MyBase.Url) = true)  _
                        AndAlso (Me.useDefaultCredentialsSetExplicitly = false))  _
                        AndAlso (Me.IsLocalFileSystemWebService(value) = false)) Then
                MyBase.UseDefaultCredentials = false
            End If
            MyBase.Url = value
        End Set
    End Property
    
    Public Shadows Property UseDefaultCredentials() As Boolean
        Get
            Return MyBase.UseDefaultCredentials
        End Get
        Set
            MyBase.UseDefaultCredentials = value
            ' Any explicit assignment stops later Url changes from overriding this value.
            Me.useDefaultCredentialsSetExplicitly = true
        End Set
    End Property
    
End Class
