' Defines one tree column or item layout row for XML exchange and a typed table over the List
' inherited from BExTable. Each property maps to an unqualified element named by its XmlElement
' attribute. Numeric-looking values such as COLINDEX and WIDTH are stored as strings, so callers
' must convert them before doing arithmetic.
Imports System.Xml.Serialization
Namespace com.sap.bi.et.Communication.RZX0
<Serializable()> _
Public Class RSZ_X_TREESTRUCTURE


    <XmlElement("TABLENAME", Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)> _
    Public Property TABLENAME As String
    <XmlElement("ITEMKEY", Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)> _
    Public Property ITEMKEY As String
    <XmlElement("ITEMTEXT", Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)> _
    Public Property ITEMTEXT As String
    <XmlElement("ITEMTYPE", Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)> _
    Public Property ITEMTYPE As String
    ''' <summary>
    ''' COLINDEX is text, so sorting rows by it as strings would put values such as 10 before 2.
    ''' </summary>
    <XmlElement("COLINDEX", Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)> _
    Public Property COLINDEX As String
    <XmlElement("HIDDEN", Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)> _
    Public Property HIDDEN As String
    <XmlElement("EDITABLE", Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)> _
    Public Property EDITABLE As String
    <XmlElement("EXPAND_ON_DBLCLK", Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)> _
    Public Property EXPAND_ON_DBLCLK As String
    <XmlElement("DISABLED", Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)> _
    Public Property DISABLED As String
    <XmlElement("FOCUS", Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)> _
    Public Property FOCUS As String
    <XmlElement("ALIGN", Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)> _
    Public Property ALIGN As String
    <XmlElement("WIDTH", Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)> _
    Public Property WIDTH As String
    <XmlElement("MINWIDTH", Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)> _
    Public Property MINWIDTH As String
    <XmlElement("MAXWIDTH", Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)> _
    Public Property MAXWIDTH As String

End Class

''' <summary>
''' All members forward to the inherited List, which owns the rows and their order.
''' </summary>
<Serializable()> _
Public Class RSZ_X_TREESTRUCTURETable
    Inherits BExTable

    Public Function GetElementType() As Type
        Return GetType(RSZ_X_TREESTRUCTURE)
    End Function


    Public Function CreateNewRow() As Object
        Return New RSZ_X_TREESTRUCTURE
    End Function

    Default Public Property Item(ByVal index As Integer) As RSZ_X_TREESTRUCTURE
        Get
            ' Throws InvalidCastException if the slot holds an object of another type.
            Return CType(List(index), RSZ_X_TREESTRUCTURE)
        End Get
        Set(ByVal value As RSZ_X_TREESTRUCTURE)
            List(index) = value
        End Set
    End Property

    Public Function Add(ByVal value As RSZ_X_TREESTRUCTURE) As Integer
        Return List.Add(value)
    End Function

    Public Sub Insert(ByVal index As Integer, ByVal value As RSZ_X_TREESTRUCTURE)
        List.Insert(index, value)
    End Sub

    ''' <summary>
    ''' Matching uses the row's default reference equality, so a copy with equal fields is not
    ''' found.
    ''' </summary>
    Public Function IndexOf(ByVal value As RSZ_X_TREESTRUCTURE) As Integer
        Return List.IndexOf(value)
    End Function

    Public Function Contains(ByVal value As RSZ_X_TREESTRUCTURE) As Boolean
        Return List.Contains(value)
    End Function

    Public Sub Remove(ByVal value As RSZ_X_TREESTRUCTURE)
        List.Remove(value)
    End Sub

    ''' <summary>
    ''' index is the first slot written in the destination array.
    ''' </summary>
    Public Sub CopyTo(ByVal array() As RSZ_X_TREESTRUCTURE, ByVal index As Integer)
        List.CopyTo(array, index)
    End Sub
End Class
End Namespace
