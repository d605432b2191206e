' SOAP client proxy whose endpoint comes from application settings; the shadowed Url and
' UseDefaultCredentials properties share a flag recording whether a caller chose the credentials
' setting.
Option Strict Off
Option Explicit On

Imports System
Imports System.Web.Services
Imports System.Web.Services.Protocols
Imports System.Xml.Serialization

Namespace Servicios_WebCloud
    
    Partial Public Class Service1
        Inherits System.Web.Services.Protocols.SoapHttpClientProtocol
        
        Public Sub New()
            MyBase.New
            Me.Url = My.MySettings.Default.Sincronizador_Cloud_Servicios_WebCloud_Service1
            ' Local-file endpoints get default credentials automatically, and the flag stays False
            ' so that a later remote Url can undo them.
            If (Me.IsLocalFileSystemWebService(Me.Url) = True) Then
                Me.UseDefaultCredentials = True
                Me.useDefaultCredentialsSetExplicitly = False
            Else
                Me.useDefaultCredentialsSetExplicitly = True
            End If
        End Sub
        
        Public Shadows Property Url() As String
            Get
                Return MyBase.Url
            End Get
            Set(ByVal value As String)
                ' Clears only automatically applied credentials, and only when moving from a local
                ' URL to a remote one; writing MyBase directly avoids marking them explicit.
                If (((Me.IsLocalFileSystemWebService(MyBase.Url) = True) _
                            AndAlso (Me.useDefaultCredentialsSetExplicitly = False)) _
                            AndAlso (Me.IsLocalFileSystemWebService(value) = False)) Then
                    MyBase.UseDefaultCredentials = False
                End If
                MyBase.Url = value
            End Set
        End Property
        
        Public Shadows Property UseDefaultCredentials() As Boolean
            Get
                Return MyBase.UseDefaultCredentials
            End Get
            Set(ByVal value As Boolean)
                MyBase.UseDefaultCredentials = value
                ' Any caller assignment, even False, stops a later Url change from resetting the
                ' credentials.
                Me.useDefaultCredentialsSetExplicitly = True
            End Set
        End Property
        
    End Class
End Namespace
