' Defines a five-field row type holding COMPUID, GENUNIID, INFOCUBE, IS_MASTER and FOLDER, plus a
' typed list of such rows. Each property maps one private field to an unqualified XML element of
' the same name. The table forwards every call to the List inherited from BExTable.
Imports System
Imports System.Web.Services
Imports System.Xml
Imports System.Xml.Schema
Imports System.Xml.Serialization

Namespace com.sap.bi.et.Communication.RZX0
<Serializable()> Public Class RSZ_X_COMPIC
Private _COMPUID As String
<XmlElement("COMPUID", Form:= XmlSchemaForm.Unqualified)> Public Property COMPUID() As String
Get
 Return _COMPUID
End Get
Set(ByVal value As String)
 _COMPUID = value
End Set
End Property

Private _GENUNIID As String
<XmlElement("GENUNIID", Form:= XmlSchemaForm.Unqualified)> Public Property GENUNIID() As String
Get
 Return _GENUNIID
End Get
Set(ByVal value As String)
 _GENUNIID = value
End Set
End Property

Private _INFOCUBE As String
<XmlElement("INFOCUBE", Form:= XmlSchemaForm.Unqualified)> Public Property INFOCUBE() As String
Get
 Return _INFOCUBE
End Get
Set(ByVal value As String)
 _INFOCUBE = value
End Set
End Property

''' <summary>
''' IS_MASTER is text, not Boolean, so the serializer accepts any string here and callers must
''' compare the text themselves.
''' </summary>
Private _IS_MASTER As String
<XmlElement("IS_MASTER", Form:= XmlSchemaForm.Unqualified)> Public Property IS_MASTER() As String
Get
 Return _IS_MASTER
End Get
Set(ByVal value As String)
 _IS_MASTER = value
End Set
End Property

Private _FOLDER As String
<XmlElement("FOLDER", Form:= XmlSchemaForm.Unqualified)> Public Property FOLDER() As String
Get
 Return _FOLDER
End Get
Set(ByVal value As String)
 _FOLDER = value
End Set
End Property
End Class

<Serializable()> Public Class RSZ_X_COMPICTable
    Inherits BExTable
Public Function GetElementType() As Type
	Return GetType(RSZ_X_COMPIC)
End Function
Public Function CreateNewRow() As Object
	Return New RSZ_X_COMPIC
End Function
''' <summary>
''' Because reads cast through CType, a foreign object in the list fails when it is read, not when
''' it was stored.
''' </summary>
Public Default Property Item(ByVal index As Integer) As RSZ_X_COMPIC
Get
	Return CType(List(index), RSZ_X_COMPIC)
End Get
Set
	List(index) = value
End Set
End Property

Public Function Add(ByVal value As RSZ_X_COMPIC) As Integer
	Return List.Add(value)
End Function

''' <summary>
''' Inserting at an index equal to the count appends. Later rows shift up by one, so any indexes
''' taken earlier become stale.
''' </summary>
Public Sub Insert(ByVal index As Integer, ByVal value As RSZ_X_COMPIC)
	List.Insert(index, value)
End Sub
Public Function IndexOf(ByVal value As RSZ_X_COMPIC) As Integer
    Return List.IndexOf(value)
End Function
Public Function Contains(ByVal value As RSZ_X_COMPIC) As Boolean
	Return List.Contains(value)
End Function

Public Sub Remove(ByVal value As RSZ_X_COMPIC)
	List.Remove(value)
End Sub
Public Sub CopyTo(ByVal array() As RSZ_X_COMPIC, ByVal index As Integer)
	List.CopyTo(array, index)
End Sub
End Class

End Namespace
