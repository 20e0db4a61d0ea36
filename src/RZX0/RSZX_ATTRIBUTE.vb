' Defines RSZX_ATTRIBUTE, a record of string fields each mapped to an unqualified XML element of
' the same name, and RSZX_ATTRIBUTETable, a BExTable subclass that stores these rows in the
' inherited List through typed members. Apart from its leading fields, the record holds FLAGOP and
' INEXOP fields paired by suffix. No code here relates the members of a pair or checks any value.
' A caller fills a row through the setters, adds it to the table, and reads rows back through
' casts.
Option Strict Off
Imports System.Xml.Serialization
Imports System.Xml.Schema

Namespace com.sap.bi.et.Communication.RZX0

''' <summary>
''' Serializable for .NET formatters, which write the private fields by name. XML output is governed
''' by the XmlElement attributes on the properties instead.
''' </summary>
<System.Serializable()> _
Public Class RSZX_ATTRIBUTE
    
    Private _CHABASNM As String

    ''' <summary>
    ''' The explicit element name keeps the XML stable if the property is renamed. A Nothing value
    ''' produces no element, and an absent element reads back as Nothing.
    ''' </summary>
    <XmlElement("CHABASNM", Form:=XmlSchemaForm.Unqualified)>
    Public Property CHABASNM() As String
        Get
            Return Me._CHABASNM
        End Get
        Set(ByVal Value As String)
            Me._CHABASNM = Value
        End Set
    End Property
    
    Private _ATTRINM As String

    <XmlElement("ATTRINM", Form:=XmlSchemaForm.Unqualified)>
    Public Property ATTRINM() As String
        Get
            Return Me._ATTRINM
        End Get
        Set(ByVal Value As String)
            Me._ATTRINM = Value
        End Set
    End Property
    
    ''' <summary>
    ''' POSIT is text, so ordering by it compares strings; for example, "10" comes before "2" unless
    ''' the caller parses it first.
    ''' </summary>
    Private _POSIT As String

    <XmlElement("POSIT", Form:=XmlSchemaForm.Unqualified)>
    Public Property POSIT() As String
        Get
            Return Me._POSIT
        End Get
        Set(ByVal Value As String)
            Me._POSIT = Value
        End Set
    End Property
    
    Private _ATTRITP As String

    <XmlElement("ATTRITP", Form:=XmlSchemaForm.Unqualified)>
    Public Property ATTRITP() As String
        Get
            Return Me._ATTRITP
        End Get
        Set(ByVal Value As String)
            Me._ATTRITP = Value
        End Set
    End Property
    
    Private _TXTLG As String

    <XmlElement("TXTLG", Form:=XmlSchemaForm.Unqualified)>
    Public Property TXTLG() As String
        Get
            Return Me._TXTLG
        End Get
        Set(ByVal Value As String)
            Me._TXTLG = Value
        End Set
    End Property
    
    ''' <summary>
    ''' ISTEXTATTR is stored as a string, not a Boolean, so callers must compare text to test it.
    ''' </summary>
    Private _ISTEXTATTR As String

    <XmlElement("ISTEXTATTR", Form:=XmlSchemaForm.Unqualified)>
    Public Property ISTEXTATTR() As String
        Get
            Return Me._ISTEXTATTR
        End Get
        Set(ByVal Value As String)
            Me._ISTEXTATTR = Value
        End Set
    End Property
    
    ''' <summary>
    ''' For each suffix (EQ, BT, GE, LE, GT, LT, CP) there is one FLAGOP field and one INEXOP field.
    ''' They are set independently, so a FLAGOP can be set while its INEXOP stays Nothing.
    ''' </summary>
    Private _FLAGOPEQ As String

    <XmlElement("FLAGOPEQ", Form:=XmlSchemaForm.Unqualified)>
    Public Property FLAGOPEQ() As String
        Get
            Return Me._FLAGOPEQ
        End Get
        Set(ByVal Value As String)
            Me._FLAGOPEQ = Value
        End Set
    End Property
    
    Private _INEXOPEQ As String

    <XmlElement("INEXOPEQ", Form:=XmlSchemaForm.Unqualified)>
    Public Property INEXOPEQ() As String
        Get
            Return Me._INEXOPEQ
        End Get
        Set(ByVal Value As String)
            Me._INEXOPEQ = Value
        End Set
    End Property
    
    Private _FLAGOPBT As String

    <XmlElement("FLAGOPBT", Form:=XmlSchemaForm.Unqualified)>
    Public Property FLAGOPBT() As String
        Get
            Return Me._FLAGOPBT
        End Get
        Set(ByVal Value As String)
            Me._FLAGOPBT = Value
        End Set
    End Property
    
    Private _INEXOPBT As String

    <XmlElement("INEXOPBT", Form:=XmlSchemaForm.Unqualified)>
    Public Property INEXOPBT() As String
        Get
            Return Me._INEXOPBT
        End Get
        Set(ByVal Value As String)
            Me._INEXOPBT = Value
        End Set
    End Property
    
    Private _FLAGOPGE As String

    <XmlElement("FLAGOPGE", Form:=XmlSchemaForm.Unqualified)>
    Public Property FLAGOPGE() As String
        Get
            Return Me._FLAGOPGE
        End Get
        Set(ByVal Value As String)
            Me._FLAGOPGE = Value
        End Set
    End Property
    
    Private _INEXOPGE As String

    <XmlElement("INEXOPGE", Form:=XmlSchemaForm.Unqualified)>
    Public Property INEXOPGE() As String
        Get
            Return Me._INEXOPGE
        End Get
        Set(ByVal Value As String)
            Me._INEXOPGE = Value
        End Set
    End Property
    
    Private _FLAGOPLE As String

    <XmlElement("FLAGOPLE", Form:=XmlSchemaForm.Unqualified)>
    Public Property FLAGOPLE() As String
        Get
            Return Me._FLAGOPLE
        End Get
        Set(ByVal Value As String)
            Me._FLAGOPLE = Value
        End Set
    End Property
    
    Private _INEXOPLE As String

    <XmlElement("INEXOPLE", Form:=XmlSchemaForm.Unqualified)>
    Public Property INEXOPLE() As String
        Get
            Return Me._INEXOPLE
        End Get
        Set(ByVal Value As String)
            Me._INEXOPLE = Value
        End Set
    End Property
    
    Private _FLAGOPGT As String

    <XmlElement("FLAGOPGT", Form:=XmlSchemaForm.Unqualified)>
    Public Property FLAGOPGT() As String
        Get
            Return Me._FLAGOPGT
        End Get
        Set(ByVal Value As String)
            Me._FLAGOPGT = Value
        End Set
    End Property
    
    Private _INEXOPGT As String

    <XmlElement("INEXOPGT", Form:=XmlSchemaForm.Unqualified)>
    Public Property INEXOPGT() As String
        Get
            Return Me._INEXOPGT
        End Get
        Set(ByVal Value As String)
            Me._INEXOPGT = Value
        End Set
    End Property
    
    Private _FLAGOPLT As String

    <XmlElement("FLAGOPLT", Form:=XmlSchemaForm.Unqualified)>
    Public Property FLAGOPLT() As String
        Get
            Return Me._FLAGOPLT
        End Get
        Set(ByVal Value As String)
            Me._FLAGOPLT = Value
        End Set
    End Property
    
    Private _INEXOPLT As String

    <XmlElement("INEXOPLT", Form:=XmlSchemaForm.Unqualified)>
    Public Property INEXOPLT() As String
        Get
            Return Me._INEXOPLT
        End Get
        Set(ByVal Value As String)
            Me._INEXOPLT = Value
        End Set
    End Property
    
    Private _FLAGOPCP As String

    <XmlElement("FLAGOPCP", Form:=XmlSchemaForm.Unqualified)>
    Public Property FLAGOPCP() As String
        Get
            Return Me._FLAGOPCP
        End Get
        Set(ByVal Value As String)
            Me._FLAGOPCP = Value
        End Set
    End Property
    
    Private _INEXOPCP As String

    <XmlElement("INEXOPCP", Form:=XmlSchemaForm.Unqualified)>
    Public Property INEXOPCP() As String
        Get
            Return Me._INEXOPCP
        End Get
        Set(ByVal Value As String)
            Me._INEXOPCP = Value
        End Set
    End Property
    
End Class


''' <summary>
''' Typiserte Aufzaehlung von RSZX_ATTRIBUTE.
''' </summary>
Public Class RSZX_ATTRIBUTETable
    Inherits BExTable
    ''' <summary>
    ''' Gibt den Typ der Elemente in der Auflistung zurueck.
    ''' <returns>System.Type</returns>
    ''' </summary>
    Public Function GetElementType() As System.Type
        ' Always reports RSZX_ATTRIBUTE, whatever the table holds.
        Return GetType(RSZX_ATTRIBUTE)
    End Function
    ''' <summary>
    ''' Erstellen ein neues Objekt von diesem Typ.
    ''' <returns>RSZX_ATTRIBUTE</returns>
    ''' </summary>
    Public Function CreateNewRow() As Object
        ' Builds an empty row that is not yet in the table.
        Return New RSZX_ATTRIBUTE
    End Function
    Public Default Property Item(ByVal index As Integer) As RSZX_ATTRIBUTE
        Get
            ' The cast raises InvalidCastException if a different type was stored at index.
            Return CType(List(index), RSZX_ATTRIBUTE)
        End Get
        Set(ByVal Value As RSZX_ATTRIBUTE)
            List(index) = Value
        End Set
    End Property
    ''' <summary>
    ''' Adds the row as given, with no check for Nothing or for a row with the same CHABASNM and
    ''' ATTRINM.
    ''' </summary>
    Public Function Add(ByVal value As RSZX_ATTRIBUTE) As Integer
        Return List.Add(value)
    End Function
    Public Sub Insert(ByVal index As Integer, ByVal value As RSZX_ATTRIBUTE)
        List.Insert(index, value)
    End Sub
    ''' <summary>
    ''' Without an Equals override on RSZX_ATTRIBUTE, a row is found only by the same instance.
    ''' </summary>
    Public Function IndexOf(ByVal value As RSZX_ATTRIBUTE) As Integer
        Return List.IndexOf(value)
    End Function
    Public Function Contains(ByVal value As RSZX_ATTRIBUTE) As Boolean
        Return List.Contains(value)
    End Function
    Public Sub Remove(ByVal value As RSZX_ATTRIBUTE)
        List.Remove(value)
    End Sub
    ''' <summary>
    ''' The target array must have room for all rows from index on, or List raises an error.
    ''' </summary>
    Public Sub CopyTo(ByVal array() As RSZX_ATTRIBUTE, ByVal index As Integer)
        List.CopyTo(array, index)
    End Sub
End Class
End namespace
