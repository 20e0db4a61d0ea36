' Defines a row of three strings, INFOCUBE, DIMENSION and TXTLG, and a typed list of such rows for
' XML transfer. Each property maps one private field to an unqualified element with the property's
' name. The table routes every call through the inherited List, typed as RSZ_X_DIMET.
Imports System
Imports System.Web.Services
Imports System.Xml
Imports System.Xml.Schema
Imports System.Xml.Serialization

Namespace com.sap.bi.et.Communication.RZX0
<Serializable()> Public Class RSZ_X_DIMET
''' <summary>
''' Nothing here requires INFOCUBE and DIMENSION to be filled or unique. Rows with the same pair can
''' coexist in the table.
''' </summary>
Private _INFOCUBE As String
<XmlElement("INFOCUBE", Form:= XmlSchemaForm.Unqualified)> Public Property INFOCUBE() As String
Get
 Return _INFOCUBE
End Get
Set(ByVal value As String)
 _INFOCUBE = value
End Set
End Property

Private _DIMENSION As String
<XmlElement("DIMENSION", Form:= XmlSchemaForm.Unqualified)> Public Property DIMENSION() As String
Get
 Return _DIMENSION
End Get
Set(ByVal value As String)
 _DIMENSION = value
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
End Class

<Serializable()> Public Class RSZ_X_DIMETTable
    Inherits BExTable
Public Function GetElementType() As Type
	Return GetType(RSZ_X_DIMET)
End Function
Public Function CreateNewRow() As Object
	Return New RSZ_X_DIMET
End Function
''' <summary>
''' Errors for an index out of range come from the inherited List, not from this wrapper.
''' </summary>
Public Default Property Item(ByVal index As Integer) As RSZ_X_DIMET
Get
	Return CType(List(index), RSZ_X_DIMET)
End Get
Set
	List(index) = value
End Set
End Property

Public Function Add(ByVal value As RSZ_X_DIMET) As Integer
	Return List.Add(value)
End Function

Public Sub Insert(ByVal index As Integer, ByVal value As RSZ_X_DIMET)
	List.Insert(index, value)
End Sub
Public Function IndexOf(ByVal value As RSZ_X_DIMET) As Integer
    Return List.IndexOf(value)
End Function
Public Function Contains(ByVal value As RSZ_X_DIMET) As Boolean
	Return List.Contains(value)
End Function

Public Sub Remove(ByVal value As RSZ_X_DIMET)
	List.Remove(value)
End Sub
Public Sub CopyTo(ByVal array() As RSZ_X_DIMET, ByVal index As Integer)
	List.CopyTo(array, index)
End Sub
End Class

End Namespace
