Imports System
Imports System.Web.Services
Imports System.Xml
Imports System.Xml.Schema
Imports System.Xml.Serialization

Namespace com.sap.bi.et.Communication.RZX0
''' <summary>
''' Export parameters. Version, revision and availability values are all strings, so the caller must
''' parse them before comparing. Compared as text, "10" sorts before "9".
''' </summary>
<Serializable()> Public Class RSZ_X_CTG_EPARAMS
''' <summary>
''' Stays Nothing until a setter or the XML deserializer assigns it; the same holds for every
''' backing field in this class.
''' </summary>
Private _SERVER_VERSION As String
''' <summary>
''' Unqualified form means the element is matched by its bare name with no namespace, so a
''' namespace-qualified SERVER_VERSION element in the payload would not bind and the property would
''' stay Nothing.
''' </summary>
<XmlElement("SERVER_VERSION", Form:= XmlSchemaForm.Unqualified)> Public Property SERVER_VERSION() As String
Get
 Return _SERVER_VERSION
End Get
Set(ByVal value As String)
 _SERVER_VERSION = value
End Set
End Property

Private _WAD_START_AUTH As String
''' <summary>
''' The value is kept as raw text, and nothing here checks it against a fixed set of flag values.
''' </summary>
<XmlElement("WAD_START_AUTH", Form:= XmlSchemaForm.Unqualified)> Public Property WAD_START_AUTH() As String
Get
 Return _WAD_START_AUTH
End Get
Set(ByVal value As String)
 _WAD_START_AUTH = value
End Set
End Property

Private _CTO_DLG_ACTIVE As String
<XmlElement("CTO_DLG_ACTIVE", Form:= XmlSchemaForm.Unqualified)> Public Property CTO_DLG_ACTIVE() As String
Get
 Return _CTO_DLG_ACTIVE
End Get
Set(ByVal value As String)
 _CTO_DLG_ACTIVE = value
End Set
End Property

Private _LOG_SYS_NAME As String
<XmlElement("LOG_SYS_NAME", Form:= XmlSchemaForm.Unqualified)> Public Property LOG_SYS_NAME() As String
Get
 Return _LOG_SYS_NAME
End Get
Set(ByVal value As String)
 _LOG_SYS_NAME = value
End Set
End Property

Private _MIN_WAD_VERSION As String
''' <summary>
''' Read with MIN_WAD_REVISION when checking a minimum; the two are set independently, so one can be
''' present while the other is Nothing.
''' </summary>
<XmlElement("MIN_WAD_VERSION", Form:= XmlSchemaForm.Unqualified)> Public Property MIN_WAD_VERSION() As String
Get
 Return _MIN_WAD_VERSION
End Get
Set(ByVal value As String)
 _MIN_WAD_VERSION = value
End Set
End Property

Private _MIN_WAD_REVISION As String
<XmlElement("MIN_WAD_REVISION", Form:= XmlSchemaForm.Unqualified)> Public Property MIN_WAD_REVISION() As String
Get
 Return _MIN_WAD_REVISION
End Get
Set(ByVal value As String)
 _MIN_WAD_REVISION = value
End Set
End Property

''' <summary>
''' Stored as received; no scheme or format check is made here.
''' </summary>
Private _HTTPS_PREFIX As String
<XmlElement("HTTPS_PREFIX", Form:= XmlSchemaForm.Unqualified)> Public Property HTTPS_PREFIX() As String
Get
 Return _HTTPS_PREFIX
End Get
Set(ByVal value As String)
 _HTTPS_PREFIX = value
End Set
End Property

''' <summary>
''' The availability fields are independent strings. Nothing keeps PORTAL_AVAILABLE and
''' PORTAL50_AVAILABLE consistent with each other.
''' </summary>
Private _PORTAL_AVAILABLE As String
<XmlElement("PORTAL_AVAILABLE", Form:= XmlSchemaForm.Unqualified)> Public Property PORTAL_AVAILABLE() As String
Get
 Return _PORTAL_AVAILABLE
End Get
Set(ByVal value As String)
 _PORTAL_AVAILABLE = value
End Set
End Property

Private _BROADCASTER_AVAILABLE As String
<XmlElement("BROADCASTER_AVAILABLE", Form:= XmlSchemaForm.Unqualified)> Public Property BROADCASTER_AVAILABLE() As String
Get
 Return _BROADCASTER_AVAILABLE
End Get
Set(ByVal value As String)
 _BROADCASTER_AVAILABLE = value
End Set
End Property

Private _PORTAL50_AVAILABLE As String
''' <summary>
''' Deserialization assigns each availability field only from its own element, so a missing element
''' leaves just that field Nothing.
''' </summary>
<XmlElement("PORTAL50_AVAILABLE", Form:= XmlSchemaForm.Unqualified)> Public Property PORTAL50_AVAILABLE() As String
Get
 Return _PORTAL50_AVAILABLE
End Get
Set(ByVal value As String)
 _PORTAL50_AVAILABLE = value
End Set
End Property
End Class

''' <summary>
''' The parameters are still wrapped in a row collection, so callers read them from index 0. An
''' empty table has no index 0.
''' </summary>
<Serializable()> Public Class RSZ_X_CTG_EPARAMSTable
    Inherits BExTable
''' <summary>
''' Reports the row type without needing an instance, so generic code can learn what each entry
''' holds.
''' </summary>
Public Function GetElementType() As Type
	Return GetType(RSZ_X_CTG_EPARAMS)
End Function
''' <summary>
''' Returns a new row with every field Nothing; the row is not placed in the table until Add or
''' Insert is called.
''' </summary>
Public Function CreateNewRow() As Object
	Return New RSZ_X_CTG_EPARAMS
End Function
Public Default Property Item(ByVal index As Integer) As RSZ_X_CTG_EPARAMS
Get
	' CType raises InvalidCastException if the stored entry is not an RSZ_X_CTG_EPARAMS.
	Return CType(List(index), RSZ_X_CTG_EPARAMS)
End Get
Set
	List(index) = value
End Set
End Property

''' <summary>
''' Returns the position the row was given, which matches the count before the call when it is
''' appended.
''' </summary>
Public Function Add(ByVal value As RSZ_X_CTG_EPARAMS) As Integer
	Return List.Add(value)
End Function

Public Sub Insert(ByVal index As Integer, ByVal value As RSZ_X_CTG_EPARAMS)
	' Rows at and after the index move up by one, so any index saved earlier may now point to a
	' different row.
	List.Insert(index, value)
End Sub
''' <summary>
''' The class does not override Equals, so this search matches the same instance, not an equal copy;
''' an absent row gives -1.
''' </summary>
Public Function IndexOf(ByVal value As RSZ_X_CTG_EPARAMS) As Integer
    Return List.IndexOf(value)
End Function
Public Function Contains(ByVal value As RSZ_X_CTG_EPARAMS) As Boolean
	Return List.Contains(value)
End Function

Public Sub Remove(ByVal value As RSZ_X_CTG_EPARAMS)
	List.Remove(value)
End Sub
''' <summary>
''' Writes the rows into the array starting at that index, so the array needs room for all of them.
''' </summary>
Public Sub CopyTo(ByVal array() As RSZ_X_CTG_EPARAMS, ByVal index As Integer)
	List.CopyTo(array, index)
End Sub
End Class

End Namespace
