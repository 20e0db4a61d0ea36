' Defines a row with a single DUMMY string field and a typed list of such rows. Both are set up
' for XML serialization in the same pattern as the other row types in this namespace.
Imports System
Imports System.Web.Services
Imports System.Xml
Imports System.Xml.Schema
Imports System.Xml.Serialization

Namespace com.sap.bi.et.Communication.RZX0
<Serializable()> Public Class RSZ_X_CTG_IPARAMS
''' <summary>
''' This is the row's only field. A row left at Nothing serializes as an element with no DUMMY
''' child.
''' </summary>
Private _DUMMY As String
<XmlElement("DUMMY", Form:= XmlSchemaForm.Unqualified)> Public Property DUMMY() As String
Get
 Return _DUMMY
End Get
Set(ByVal value As String)
 _DUMMY = value
End Set
End Property
End Class

<Serializable()> Public Class RSZ_X_CTG_IPARAMSTable
    Inherits BExTable
Public Function GetElementType() As Type
	Return GetType(RSZ_X_CTG_IPARAMS)
End Function
''' <summary>
''' Builds a row with DUMMY set to Nothing. Callers that need the element present in the output must
''' set it before serializing.
''' </summary>
Public Function CreateNewRow() As Object
	Return New RSZ_X_CTG_IPARAMS
End Function
Public Default Property Item(ByVal index As Integer) As RSZ_X_CTG_IPARAMS
Get
	Return CType(List(index), RSZ_X_CTG_IPARAMS)
End Get
Set
	List(index) = value
End Set
End Property

Public Function Add(ByVal value As RSZ_X_CTG_IPARAMS) As Integer
	Return List.Add(value)
End Function

Public Sub Insert(ByVal index As Integer, ByVal value As RSZ_X_CTG_IPARAMS)
	List.Insert(index, value)
End Sub
Public Function IndexOf(ByVal value As RSZ_X_CTG_IPARAMS) As Integer
    Return List.IndexOf(value)
End Function
Public Function Contains(ByVal value As RSZ_X_CTG_IPARAMS) As Boolean
	Return List.Contains(value)
End Function

Public Sub Remove(ByVal value As RSZ_X_CTG_IPARAMS)
	List.Remove(value)
End Sub
Public Sub CopyTo(ByVal array() As RSZ_X_CTG_IPARAMS, ByVal index As Integer)
	List.CopyTo(array, index)
End Sub
End Class

End Namespace
