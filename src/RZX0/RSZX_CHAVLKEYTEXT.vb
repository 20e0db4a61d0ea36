' Defines RSZX_CHAVLKEYTEXT, a serializable record of seven strings, each mapped to an unqualified
' XML element of the same name. Values are stored through unchecked setters and read back
' unchanged. A Nothing value is left out when written by XmlSerializer.
Option Strict Off
Imports System.Xml.Serialization
Imports System.Xml.Schema

Namespace com.sap.bi.et.Communication.RZX0

''' <summary>
''' Serializable, so .NET formatters write the private fields by name, while XmlSerializer uses the
''' property names given in the XmlElement attributes.
''' </summary>
<System.Serializable()> _
Public Class RSZX_CHAVLKEYTEXT
    
    ''' <summary>
    ''' CHAVL, CHAVL_EXT and their _NC variants are four separate fields. Nothing derives one from
    ''' another, so each must be filled on its own.
    ''' </summary>
    Private _CHAVL As String

    <XmlElement("CHAVL", Form:=XmlSchemaForm.Unqualified)>
    Public Property CHAVL() As String
        Get
            Return Me._CHAVL
        End Get
        Set(ByVal Value As String)
            Me._CHAVL = Value
        End Set
    End Property
    
    Private _CHAVL_EXT As String

    <XmlElement("CHAVL_EXT", Form:=XmlSchemaForm.Unqualified)>
    Public Property CHAVL_EXT() As String
        Get
            Return Me._CHAVL_EXT
        End Get
        Set(ByVal Value As String)
            Me._CHAVL_EXT = Value
        End Set
    End Property
    
    Private _CHAVL_NC As String

    <XmlElement("CHAVL_NC", Form:=XmlSchemaForm.Unqualified)>
    Public Property CHAVL_NC() As String
        Get
            Return Me._CHAVL_NC
        End Get
        Set(ByVal Value As String)
            Me._CHAVL_NC = Value
        End Set
    End Property
    
    ''' <summary>
    ''' TEXT and ICONID are free text with no link to the key fields, so they can disagree with
    ''' CHAVL without any error.
    ''' </summary>
    Private _TEXT As String

    <XmlElement("TEXT", Form:=XmlSchemaForm.Unqualified)>
    Public Property TEXT() As String
        Get
            Return Me._TEXT
        End Get
        Set(ByVal Value As String)
            Me._TEXT = Value
        End Set
    End Property
    
    Private _ICONID As String

    <XmlElement("ICONID", Form:=XmlSchemaForm.Unqualified)>
    Public Property ICONID() As String
        Get
            Return Me._ICONID
        End Get
        Set(ByVal Value As String)
            Me._ICONID = Value
        End Set
    End Property
    
    Private _CHAVL_EXT_NC As String

    <XmlElement("CHAVL_EXT_NC", Form:=XmlSchemaForm.Unqualified)>
    Public Property CHAVL_EXT_NC() As String
        Get
            Return Me._CHAVL_EXT_NC
        End Get
        Set(ByVal Value As String)
            Me._CHAVL_EXT_NC = Value
        End Set
    End Property
    
    ''' <summary>
    ''' NODEID is stored as given and not checked against any other row.
    ''' </summary>
    Private _NODEID As String

    <XmlElement("NODEID", Form:=XmlSchemaForm.Unqualified)>
    Public Property NODEID() As String
        Get
            Return Me._NODEID
        End Get
        Set(ByVal Value As String)
            Me._NODEID = Value
        End Set
    End Property
    
End Class
End namespace
