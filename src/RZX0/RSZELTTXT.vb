' Defines RSZELTTXT, a record of six strings mapped to XML elements of the same names, and
' RSZELTTXTTable, a BExTable subclass that keeps such rows in the inherited List through typed
' members. The XmlElement attributes fix the element names apart from the property names, and Form
' Unqualified writes the elements without a namespace prefix. Rows are filled through unchecked
' setters and read back by casting.
Option Strict Off
Imports System.Xml.Serialization
Imports System.Xml.Schema

Namespace com.sap.bi.et.Communication.RZX0

''' <summary>
''' Serializable covers .NET formatters, which write the private fields. XmlSerializer instead uses
''' the public properties and their XmlElement names.
''' </summary>
<System.Serializable()> _
Public Class RSZELTTXT
    
    Private _ELTUID As String

    ''' <summary>
    ''' The element name is given explicitly, so renaming the property leaves the XML unchanged. A
    ''' Nothing value is left out of the XML, and a missing element leaves the property Nothing
    ''' after reading.
    ''' </summary>
    <XmlElement("ELTUID", Form:=XmlSchemaForm.Unqualified)>
    Public Property ELTUID() As String
        Get
            Return Me._ELTUID
        End Get
        Set(ByVal Value As String)
            Me._ELTUID = Value
        End Set
    End Property
    
    Private _OBJVERS As String

    <XmlElement("OBJVERS", Form:=XmlSchemaForm.Unqualified)>
    Public Property OBJVERS() As String
        Get
            Return Me._OBJVERS
        End Get
        Set(ByVal Value As String)
            Me._OBJVERS = Value
        End Set
    End Property
    
    Private _LANGU As String

    <XmlElement("LANGU", Form:=XmlSchemaForm.Unqualified)>
    Public Property LANGU() As String
        Get
            Return Me._LANGU
        End Get
        Set(ByVal Value As String)
            Me._LANGU = Value
        End Set
    End Property
    
    ''' <summary>
    ''' LINE_COUNT is a String, so it is written and read as text and never checked against the
    ''' number of rows or lines.
    ''' </summary>
    Private _LINE_COUNT As String

    <XmlElement("LINE_COUNT", Form:=XmlSchemaForm.Unqualified)>
    Public Property LINE_COUNT() As String
        Get
            Return Me._LINE_COUNT
        End Get
        Set(ByVal Value As String)
            Me._LINE_COUNT = Value
        End Set
    End Property
    
    ''' <summary>
    ''' TXTSH and TXTLG are independent, and setting one does not fill the other.
    ''' </summary>
    Private _TXTSH As String

    <XmlElement("TXTSH", Form:=XmlSchemaForm.Unqualified)>
    Public Property TXTSH() As String
        Get
            Return Me._TXTSH
        End Get
        Set(ByVal Value As String)
            Me._TXTSH = Value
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
    
End Class


''' <summary>
''' Typiserte Aufzaehlung von RSZELTTXT.
''' </summary>
Public Class RSZELTTXTTable
    Inherits BExTable
    ''' <summary>
    ''' Gibt den Typ der Elemente in der Auflistung zurueck.
    ''' <returns>System.Type</returns>
    ''' </summary>
    Public Function GetElementType() As System.Type
        Return GetType(RSZELTTXT)
    End Function
    ''' <summary>
    ''' Erstellen ein neues Objekt von diesem Typ.
    ''' <returns>RSZELTTXT</returns>
    ''' </summary>
    Public Function CreateNewRow() As Object
        ' Returns an empty row whose properties are all Nothing, so none of its elements would
        ' appear in XML output.
        Return New RSZELTTXT
    End Function
    Public Default Property Item(ByVal index As Integer) As RSZELTTXT
        Get
            ' Raises InvalidCastException if the entry at index is not an RSZELTTXT.
            Return CType(List(index), RSZELTTXT)
        End Get
        Set(ByVal Value As RSZELTTXT)
            List(index) = Value
        End Set
    End Property
    Public Function Add(ByVal value As RSZELTTXT) As Integer
        Return List.Add(value)
    End Function
    Public Sub Insert(ByVal index As Integer, ByVal value As RSZELTTXT)
        List.Insert(index, value)
    End Sub
    ''' <summary>
    ''' Matches by instance, because RSZELTTXT does not override Equals.
    ''' </summary>
    Public Function IndexOf(ByVal value As RSZELTTXT) As Integer
        Return List.IndexOf(value)
    End Function
    Public Function Contains(ByVal value As RSZELTTXT) As Boolean
        Return List.Contains(value)
    End Function
    Public Sub Remove(ByVal value As RSZELTTXT)
        List.Remove(value)
    End Sub
    Public Sub CopyTo(ByVal array() As RSZELTTXT, ByVal index As Integer)
        List.CopyTo(array, index)
    End Sub
End Class
End namespace
