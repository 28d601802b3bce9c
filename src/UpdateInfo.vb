' Carries an update check result (URL, availability flag, new version string) that XmlSerializer
' maps to XML in the tempuri.org namespace.
Option Strict Off
Option Explicit On

Imports System
Imports System.ComponentModel
Imports System.Diagnostics
Imports System.Web.Services
Imports System.Web.Services.Protocols
Imports System.Xml.Serialization


''' <summary>
''' Without per-member attributes, each XML element is named exactly after its property, so the
''' lowercase newVersion must match the incoming element's casing.
''' </summary>
<System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://tempuri.org/")>  _
Public Class UpdateInfo
    
    Private urlField As String
    
    ''' <summary>
    ''' Stays False when the element is absent, so a missing flag reads as no update.
    ''' </summary>
    Private isAvailableField As Boolean
    
    Private newVersionField As String
    
    Public Property Url() As String
        Get
            Return Me.urlField
        End Get
        Set
            Me.urlField = value
        End Set
    End Property
    
    Public Property IsAvailable() As Boolean
        Get
            Return Me.isAvailableField
        End Get
        Set
            Me.isAvailableField = value
        End Set
    End Property
    
    Public Property newVersion() As String
        Get
            Return Me.newVersionField
        End Get
        Set
            Me.newVersionField = value
        End Set
    End Property
End Class
