' Defines a two-field row pairing TARGETID with CAPTION, and a typed list of such rows, for XML
' serialization. Both properties are strings mapped to unqualified elements named like the
' properties. The table forwards each call to the inherited List.
Imports System
Imports System.Web.Services
Imports System.Xml
Imports System.Xml.Schema
Imports System.Xml.Serialization

Namespace com.sap.bi.et.Communication.RZX0
''' <summary>
''' A row made by CreateNewRow has both fields Nothing, so neither element is written until it is
''' set.
''' </summary>
<Serializable()> Public Class RSZ_X_CONTROL_TEXT
Private _TARGETID As String
<XmlElement("TARGETID", Form:= XmlSchemaForm.Unqualified)> Public Property TARGETID() As String
Get
 Return _TARGETID
End Get
Set(ByVal value As String)
 _TARGETID = value
End Set
End Property

Private _CAPTION As String
<XmlElement("CAPTION", Form:= XmlSchemaForm.Unqualified)> Public Property CAPTION() As String
Get
 Return _CAPTION
End Get
Set(ByVal value As String)
 _CAPTION = value
End Set
End Property
End Class

<Serializable()> Public Class RSZ_X_CONTROL_TEXTTable
    Inherits BExTable
Public Function GetElementType() As Type
	Return GetType(RSZ_X_CONTROL_TEXT)
End Function
Public Function CreateNewRow() As Object
	Return New RSZ_X_CONTROL_TEXT
End Function
Public Default Property Item(ByVal index As Integer) As RSZ_X_CONTROL_TEXT
Get
	Return CType(List(index), RSZ_X_CONTROL_TEXT)
End Get
Set
	List(index) = value
End Set
End Property

Public Function Add(ByVal value As RSZ_X_CONTROL_TEXT) As Integer
	Return List.Add(value)
End Function

Public Sub Insert(ByVal index As Integer, ByVal value As RSZ_X_CONTROL_TEXT)
	List.Insert(index, value)
End Sub
Public Function IndexOf(ByVal value As RSZ_X_CONTROL_TEXT) As Integer
    Return List.IndexOf(value)
End Function
''' <summary>
''' Matching goes by instance, so a new row with the same TARGETID and CAPTION is not found.
''' </summary>
Public Function Contains(ByVal value As RSZ_X_CONTROL_TEXT) As Boolean
	Return List.Contains(value)
End Function

Public Sub Remove(ByVal value As RSZ_X_CONTROL_TEXT)
	List.Remove(value)
End Sub
Public Sub CopyTo(ByVal array() As RSZ_X_CONTROL_TEXT, ByVal index As Integer)
	List.CopyTo(array, index)
End Sub
End Class

End Namespace
