' Defines a row type of seventeen string fields and a typed list of such rows, both shaped for XML
' serialization. Each property reads and writes one private backing field and maps to an
' unqualified XML element of the same name, so element names in a message must match the property
' names exactly. The table class adds no storage of its own: every member forwards to the List
' inherited from BExTable, typing or casting the values as RSZ_X_COMPDIR. GetElementType and
' CreateNewRow expose the row type and a blank row without the caller naming RSZ_X_COMPDIR.
Imports System
Imports System.Web.Services
Imports System.Xml
Imports System.Xml.Schema
Imports System.Xml.Serialization

Namespace com.sap.bi.et.Communication.RZX0
''' <summary>
''' Serializable lets the runtime serializer copy the private fields, while the XmlElement
''' attributes below govern XML. A new row has every field Nothing, and XmlSerializer leaves out
''' elements for Nothing strings, so only fields that have been set appear in output.
''' </summary>
<Serializable()> Public Class RSZ_X_COMPDIR
Private _COMPUID As String
<XmlElement("COMPUID", Form:= XmlSchemaForm.Unqualified)> Public Property COMPUID() As String
Get
 Return _COMPUID
End Get
Set(ByVal value As String)
 _COMPUID = value
End Set
End Property

Private _COMPID As String
<XmlElement("COMPID", Form:= XmlSchemaForm.Unqualified)> Public Property COMPID() As String
Get
 Return _COMPID
End Get
Set(ByVal value As String)
 _COMPID = value
End Set
End Property

Private _VERSION As String
<XmlElement("VERSION", Form:= XmlSchemaForm.Unqualified)> Public Property VERSION() As String
Get
 Return _VERSION
End Get
Set(ByVal value As String)
 _VERSION = value
End Set
End Property

Private _OBJSTAT As String
<XmlElement("OBJSTAT", Form:= XmlSchemaForm.Unqualified)> Public Property OBJSTAT() As String
Get
 Return _OBJSTAT
End Get
Set(ByVal value As String)
 _OBJSTAT = value
End Set
End Property

Private _CONTREL As String
<XmlElement("CONTREL", Form:= XmlSchemaForm.Unqualified)> Public Property CONTREL() As String
Get
 Return _CONTREL
End Get
Set(ByVal value As String)
 _CONTREL = value
End Set
End Property

Private _OWNER As String
<XmlElement("OWNER", Form:= XmlSchemaForm.Unqualified)> Public Property OWNER() As String
Get
 Return _OWNER
End Get
Set(ByVal value As String)
 _OWNER = value
End Set
End Property

''' <summary>
''' Dates, times and timestamps are held as plain strings, so no format or range is checked here;
''' whatever text the XML carries is stored unchanged.
''' </summary>
Private _CONTTIMESTMP As String
<XmlElement("CONTTIMESTMP", Form:= XmlSchemaForm.Unqualified)> Public Property CONTTIMESTMP() As String
Get
 Return _CONTTIMESTMP
End Get
Set(ByVal value As String)
 _CONTTIMESTMP = value
End Set
End Property

Private _COMPDIM As String
<XmlElement("COMPDIM", Form:= XmlSchemaForm.Unqualified)> Public Property COMPDIM() As String
Get
 Return _COMPDIM
End Get
Set(ByVal value As String)
 _COMPDIM = value
End Set
End Property

Private _TSTPNM As String
<XmlElement("TSTPNM", Form:= XmlSchemaForm.Unqualified)> Public Property TSTPNM() As String
Get
 Return _TSTPNM
End Get
Set(ByVal value As String)
 _TSTPNM = value
End Set
End Property

Private _TSTPDAT As String
<XmlElement("TSTPDAT", Form:= XmlSchemaForm.Unqualified)> Public Property TSTPDAT() As String
Get
 Return _TSTPDAT
End Get
Set(ByVal value As String)
 _TSTPDAT = value
End Set
End Property

Private _TSTPTIM As String
<XmlElement("TSTPTIM", Form:= XmlSchemaForm.Unqualified)> Public Property TSTPTIM() As String
Get
 Return _TSTPTIM
End Get
Set(ByVal value As String)
 _TSTPTIM = value
End Set
End Property

Private _TIMESTMP As String
<XmlElement("TIMESTMP", Form:= XmlSchemaForm.Unqualified)> Public Property TIMESTMP() As String
Get
 Return _TIMESTMP
End Get
Set(ByVal value As String)
 _TIMESTMP = value
End Set
End Property

''' <summary>
''' Flag-like fields such as this are strings too, so any text passes through, not only a yes or no
''' value.
''' </summary>
Private _NOT_CHANGED As String
<XmlElement("NOT_CHANGED", Form:= XmlSchemaForm.Unqualified)> Public Property NOT_CHANGED() As String
Get
 Return _NOT_CHANGED
End Get
Set(ByVal value As String)
 _NOT_CHANGED = value
End Set
End Property

Private _CHANGED_WITH As String
<XmlElement("CHANGED_WITH", Form:= XmlSchemaForm.Unqualified)> Public Property CHANGED_WITH() As String
Get
 Return _CHANGED_WITH
End Get
Set(ByVal value As String)
 _CHANGED_WITH = value
End Set
End Property

Private _CREATEDDAT As String
<XmlElement("CREATEDDAT", Form:= XmlSchemaForm.Unqualified)> Public Property CREATEDDAT() As String
Get
 Return _CREATEDDAT
End Get
Set(ByVal value As String)
 _CREATEDDAT = value
End Set
End Property

Private _CREATEDTIM As String
<XmlElement("CREATEDTIM", Form:= XmlSchemaForm.Unqualified)> Public Property CREATEDTIM() As String
Get
 Return _CREATEDTIM
End Get
Set(ByVal value As String)
 _CREATEDTIM = value
End Set
End Property

Private _ACCESS As String
<XmlElement("ACCESS", Form:= XmlSchemaForm.Unqualified)> Public Property ACCESS() As String
Get
 Return _ACCESS
End Get
Set(ByVal value As String)
 _ACCESS = value
End Set
End Property
End Class

<Serializable()> Public Class RSZ_X_COMPDIRTable
    Inherits BExTable
''' <summary>
''' Returns the row type, so a caller holding only the table can tell what CreateNewRow builds and
''' what the list is meant to hold.
''' </summary>
Public Function GetElementType() As Type
	Return GetType(RSZ_X_COMPDIR)
End Function
''' <summary>
''' Returns a fresh row with every property Nothing. It is not added to the table, so the caller
''' must Add or Insert it.
''' </summary>
Public Function CreateNewRow() As Object
	Return New RSZ_X_COMPDIR
End Function
''' <summary>
''' The getter casts with CType, so an element of another type in the list raises
''' InvalidCastException, while a Nothing entry comes back as Nothing. The setter replaces the row
''' at index in place.
''' </summary>
Public Default Property Item(ByVal index As Integer) As RSZ_X_COMPDIR
Get
	Return CType(List(index), RSZ_X_COMPDIR)
End Get
Set
	List(index) = value
End Set
End Property

''' <summary>
''' Returns the index List.Add reports for the new row. Duplicates are not rejected here, so the
''' same instance can be added twice.
''' </summary>
Public Function Add(ByVal value As RSZ_X_COMPDIR) As Integer
	Return List.Add(value)
End Function

Public Sub Insert(ByVal index As Integer, ByVal value As RSZ_X_COMPDIR)
	List.Insert(index, value)
End Sub
''' <summary>
''' Rows do not override Equals, so IndexOf, Contains and Remove find a row by the same instance
''' rather than by matching field values. IndexOf gives -1 when the row is absent.
''' </summary>
Public Function IndexOf(ByVal value As RSZ_X_COMPDIR) As Integer
    Return List.IndexOf(value)
End Function
Public Function Contains(ByVal value As RSZ_X_COMPDIR) As Boolean
	Return List.Contains(value)
End Function

Public Sub Remove(ByVal value As RSZ_X_COMPDIR)
	List.Remove(value)
End Sub
''' <summary>
''' Copies the rows into array starting at index; the array needs room for all of them from that
''' position onward.
''' </summary>
Public Sub CopyTo(ByVal array() As RSZ_X_COMPDIR, ByVal index As Integer)
	List.CopyTo(array, index)
End Sub
End Class

End Namespace
