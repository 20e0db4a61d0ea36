' Defines a fifteen-field string row type and a typed list of such rows, both shaped for XML
' serialization. Each property stores its value in one private field and maps to an unqualified
' XML element of the same name, so element names in a message must match exactly. The table holds
' nothing itself and sends every call to the List inherited from BExTable, casting results to
' RSZ_X_ELTDIR.
Imports System
Imports System.Web.Services
Imports System.Xml
Imports System.Xml.Schema
Imports System.Xml.Serialization

Namespace com.sap.bi.et.Communication.RZX0
''' <summary>
''' No field is validated or given a default. A new row carries Nothing in all fifteen fields, and
''' those elements are left out of the XML until they are set.
''' </summary>
<Serializable()> Public Class RSZ_X_ELTDIR
Private _ELTUID As String
<XmlElement("ELTUID", Form:= XmlSchemaForm.Unqualified)> Public Property ELTUID() As String
Get
 Return _ELTUID
End Get
Set(ByVal value As String)
 _ELTUID = value
End Set
End Property

''' <summary>
''' DELETED is only a stored string. The row stays in any table and nothing here skips it, so
''' readers must check the text themselves.
''' </summary>
Private _DELETED As String
<XmlElement("DELETED", Form:= XmlSchemaForm.Unqualified)> Public Property DELETED() As String
Get
 Return _DELETED
End Get
Set(ByVal value As String)
 _DELETED = value
End Set
End Property

Private _DEFTP As String
<XmlElement("DEFTP", Form:= XmlSchemaForm.Unqualified)> Public Property DEFTP() As String
Get
 Return _DEFTP
End Get
Set(ByVal value As String)
 _DEFTP = value
End Set
End Property

Private _REUSABLE As String
<XmlElement("REUSABLE", Form:= XmlSchemaForm.Unqualified)> Public Property REUSABLE() As String
Get
 Return _REUSABLE
End Get
Set(ByVal value As String)
 _REUSABLE = value
End Set
End Property

Private _TRKORR As String
<XmlElement("TRKORR", Form:= XmlSchemaForm.Unqualified)> Public Property TRKORR() As String
Get
 Return _TRKORR
End Get
Set(ByVal value As String)
 _TRKORR = value
End Set
End Property

Private _TXTSH As String
<XmlElement("TXTSH", Form:= XmlSchemaForm.Unqualified)> Public Property TXTSH() As String
Get
 Return _TXTSH
End Get
Set(ByVal value As String)
 _TXTSH = value
End Set
End Property

Private _TXTLG As String
<XmlElement("TXTLG", Form:= XmlSchemaForm.Unqualified)> Public Property TXTLG() As String
Get
 Return _TXTLG
End Get
Set(ByVal value As String)
 _TXTLG = value
End Set
End Property

''' <summary>
''' INSTANCE_ORDER is text, so sorting on it compares strings: "10" sorts before "9" unless the
''' values are parsed to numbers first.
''' </summary>
Private _INSTANCE_ORDER As String
<XmlElement("INSTANCE_ORDER", Form:= XmlSchemaForm.Unqualified)> Public Property INSTANCE_ORDER() As String
Get
 Return _INSTANCE_ORDER
End Get
Set(ByVal value As String)
 _INSTANCE_ORDER = value
End Set
End Property

Private _ISCELL As String
<XmlElement("ISCELL", Form:= XmlSchemaForm.Unqualified)> Public Property ISCELL() As String
Get
 Return _ISCELL
End Get
Set(ByVal value As String)
 _ISCELL = value
End Set
End Property

Private _MAPNAME As String
<XmlElement("MAPNAME", Form:= XmlSchemaForm.Unqualified)> Public Property MAPNAME() As String
Get
 Return _MAPNAME
End Get
Set(ByVal value As String)
 _MAPNAME = value
End Set
End Property

Private _IS_NEW As String
<XmlElement("IS_NEW", Form:= XmlSchemaForm.Unqualified)> Public Property IS_NEW() As String
Get
 Return _IS_NEW
End Get
Set(ByVal value As String)
 _IS_NEW = value
End Set
End Property

Private _SUBDEFTP As String
<XmlElement("SUBDEFTP", Form:= XmlSchemaForm.Unqualified)> Public Property SUBDEFTP() As String
Get
 Return _SUBDEFTP
End Get
Set(ByVal value As String)
 _SUBDEFTP = value
End Set
End Property

Private _DEFAULTTEXT As String
<XmlElement("DEFAULTTEXT", Form:= XmlSchemaForm.Unqualified)> Public Property DEFAULTTEXT() As String
Get
 Return _DEFAULTTEXT
End Get
Set(ByVal value As String)
 _DEFAULTTEXT = value
End Set
End Property

''' <summary>
''' DEFAULTHINT and DEFAULTHINTFLAG are set independently, and nothing keeps the flag in step with
''' the hint text.
''' </summary>
Private _DEFAULTHINT As String
<XmlElement("DEFAULTHINT", Form:= XmlSchemaForm.Unqualified)> Public Property DEFAULTHINT() As String
Get
 Return _DEFAULTHINT
End Get
Set(ByVal value As String)
 _DEFAULTHINT = value
End Set
End Property

Private _DEFAULTHINTFLAG As String
<XmlElement("DEFAULTHINTFLAG", Form:= XmlSchemaForm.Unqualified)> Public Property DEFAULTHINTFLAG() As String
Get
 Return _DEFAULTHINTFLAG
End Get
Set(ByVal value As String)
 _DEFAULTHINTFLAG = value
End Set
End Property
End Class

<Serializable()> Public Class RSZ_X_ELTDIRTable
    Inherits BExTable
Public Function GetElementType() As Type
	Return GetType(RSZ_X_ELTDIR)
End Function
Public Function CreateNewRow() As Object
	Return New RSZ_X_ELTDIR
End Function
''' <summary>
''' Reads cast with CType, so a non-row object stored through the untyped List surfaces here as
''' InvalidCastException. Writes replace the row at index without any check.
''' </summary>
Public Default Property Item(ByVal index As Integer) As RSZ_X_ELTDIR
Get
	Return CType(List(index), RSZ_X_ELTDIR)
End Get
Set
	List(index) = value
End Set
End Property

''' <summary>
''' Duplicates and Nothing are passed straight to List.Add, which decides whether to accept them.
''' The returned value is the new row's index.
''' </summary>
Public Function Add(ByVal value As RSZ_X_ELTDIR) As Integer
	Return List.Add(value)
End Function

Public Sub Insert(ByVal index As Integer, ByVal value As RSZ_X_ELTDIR)
	List.Insert(index, value)
End Sub
Public Function IndexOf(ByVal value As RSZ_X_ELTDIR) As Integer
    Return List.IndexOf(value)
End Function
Public Function Contains(ByVal value As RSZ_X_ELTDIR) As Boolean
	Return List.Contains(value)
End Function

''' <summary>
''' Remove matches by instance because the row keeps reference equality, so an equal-looking copy
''' leaves the table as it was.
''' </summary>
Public Sub Remove(ByVal value As RSZ_X_ELTDIR)
	List.Remove(value)
End Sub
Public Sub CopyTo(ByVal array() As RSZ_X_ELTDIR, ByVal index As Integer)
	List.CopyTo(array, index)
End Sub
End Class

End Namespace
