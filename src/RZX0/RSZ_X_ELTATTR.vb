' Defines an eleven-field row type and a typed list of such rows for XML serialization. Ten
' properties are strings; MA_POSIT is the only Integer, which changes how it round-trips. Each
' property maps one private field to an unqualified element named like the property. The table
' forwards every call to the List inherited from BExTable, typed as RSZ_X_ELTATTR.
Imports System
Imports System.Web.Services
Imports System.Xml
Imports System.Xml.Schema
Imports System.Xml.Serialization

Namespace com.sap.bi.et.Communication.RZX0
<Serializable()> Public Class RSZ_X_ELTATTR
Private _ELTUID As String
<XmlElement("ELTUID", Form:= XmlSchemaForm.Unqualified)> Public Property ELTUID() As String
Get
 Return _ELTUID
End Get
Set(ByVal value As String)
 _ELTUID = value
End Set
End Property

Private _IOBJNM As String
<XmlElement("IOBJNM", Form:= XmlSchemaForm.Unqualified)> Public Property IOBJNM() As String
Get
 Return _IOBJNM
End Get
Set(ByVal value As String)
 _IOBJNM = value
End Set
End Property

Private _ATTRINM As String
<XmlElement("ATTRINM", Form:= XmlSchemaForm.Unqualified)> Public Property ATTRINM() As String
Get
 Return _ATTRINM
End Get
Set(ByVal value As String)
 _ATTRINM = value
End Set
End Property

Private _IOBJPRSNT As String
<XmlElement("IOBJPRSNT", Form:= XmlSchemaForm.Unqualified)> Public Property IOBJPRSNT() As String
Get
 Return _IOBJPRSNT
End Get
Set(ByVal value As String)
 _IOBJPRSNT = value
End Set
End Property

''' <summary>
''' POSIT is kept as a string, while MA_POSIT below is an Integer, so the two positions cannot be
''' compared directly. Text such as "3" must be parsed first.
''' </summary>
Private _POSIT As String
<XmlElement("POSIT", Form:= XmlSchemaForm.Unqualified)> Public Property POSIT() As String
Get
 Return _POSIT
End Get
Set(ByVal value As String)
 _POSIT = value
End Set
End Property

Private _HIDDEN As String
<XmlElement("HIDDEN", Form:= XmlSchemaForm.Unqualified)> Public Property HIDDEN() As String
Get
 Return _HIDDEN
End Get
Set(ByVal value As String)
 _HIDDEN = value
End Set
End Property

Private _ATTRUID As String
<XmlElement("ATTRUID", Form:= XmlSchemaForm.Unqualified)> Public Property ATTRUID() As String
Get
 Return _ATTRUID
End Get
Set(ByVal value As String)
 _ATTRUID = value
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

Private _MA_ACTIVE As String
<XmlElement("MA_ACTIVE", Form:= XmlSchemaForm.Unqualified)> Public Property MA_ACTIVE() As String
Get
 Return _MA_ACTIVE
End Get
Set(ByVal value As String)
 _MA_ACTIVE = value
End Set
End Property

Private _MA_IOBJPRSNT As String
<XmlElement("MA_IOBJPRSNT", Form:= XmlSchemaForm.Unqualified)> Public Property MA_IOBJPRSNT() As String
Get
 Return _MA_IOBJPRSNT
End Get
Set(ByVal value As String)
 _MA_IOBJPRSNT = value
End Set
End Property

''' <summary>
''' As a value type, MA_POSIT defaults to 0, and XmlSerializer always writes it, so an unset row
''' sends 0 rather than omitting the element. XML text that is not a valid integer makes
''' deserialization fail.
''' </summary>
Private _MA_POSIT As Integer
<XmlElement("MA_POSIT", Form:= XmlSchemaForm.Unqualified)> Public Property MA_POSIT() As Integer
Get
 Return _MA_POSIT
End Get
Set(ByVal value As Integer)
 _MA_POSIT = value
End Set
End Property
End Class

<Serializable()> Public Class RSZ_X_ELTATTRTable
    Inherits BExTable
Public Function GetElementType() As Type
	Return GetType(RSZ_X_ELTATTR)
End Function
''' <summary>
''' The new row has MA_POSIT at 0 and every string at Nothing, so serializing it untouched yields
''' only the MA_POSIT element.
''' </summary>
Public Function CreateNewRow() As Object
	Return New RSZ_X_ELTATTR
End Function
Public Default Property Item(ByVal index As Integer) As RSZ_X_ELTATTR
Get
	Return CType(List(index), RSZ_X_ELTATTR)
End Get
Set
	List(index) = value
End Set
End Property

Public Function Add(ByVal value As RSZ_X_ELTATTR) As Integer
	Return List.Add(value)
End Function

Public Sub Insert(ByVal index As Integer, ByVal value As RSZ_X_ELTATTR)
	List.Insert(index, value)
End Sub
Public Function IndexOf(ByVal value As RSZ_X_ELTATTR) As Integer
    Return List.IndexOf(value)
End Function
Public Function Contains(ByVal value As RSZ_X_ELTATTR) As Boolean
	Return List.Contains(value)
End Function

Public Sub Remove(ByVal value As RSZ_X_ELTATTR)
	List.Remove(value)
End Sub
''' <summary>
''' Copies the rows from List into array starting at index. It throws when the array is too short,
''' and the table itself stays unchanged.
''' </summary>
Public Sub CopyTo(ByVal array() As RSZ_X_ELTATTR, ByVal index As Integer)
	List.CopyTo(array, index)
End Sub
End Class

End Namespace
