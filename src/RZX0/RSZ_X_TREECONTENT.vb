' Defines one tree node row for XML exchange and a typed table that keeps such rows in the List
' inherited from BExTable. XmlSerializer writes each property as an unqualified element under the
' name its XmlElement attribute fixes, in declaration order. Every field is a String, so yes-or-no
' flags, keys and icon ids arrive as text. Any meaning such as parent links through RELKEY is left
' to callers.
Imports System.Xml.Serialization
Namespace com.sap.bi.et.Communication.RZX0
''' <summary>
''' XmlSerializer builds rows through the implicit public parameterless constructor, so adding a
''' constructor with parameters alone would stop deserialization.
''' </summary>
<Serializable()> _
Public Class RSZ_X_TREECONTENT


    ''' <summary>
    ''' A property that is Nothing is left out of the XML entirely, not written as an empty element.
    ''' </summary>
    <XmlElement("ICONID", Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)> _
    Public Property ICONID As String
    <XmlElement("DISABLED_ICONID", Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)> _
    Public Property DISABLED_ICONID As String
    <XmlElement("RBKEY", Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)> _
    Public Property RBKEY As String
    <XmlElement("RELKEY", Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)> _
    Public Property RELKEY As String
    <XmlElement("NODETYPE", Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)> _
    Public Property NODETYPE As String
    <XmlElement("TECHNAME", Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)> _
    Public Property TECHNAME As String
    <XmlElement("TEXT", Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)> _
    Public Property TEXT As String
    <XmlElement("HIDDEN_REPORT", Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)> _
    Public Property HIDDEN_REPORT As String
    <XmlElement("TEXT_FROM", Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)> _
    Public Property TEXT_FROM As String
    <XmlElement("TEXT_TO", Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)> _
    Public Property TEXT_TO As String
    <XmlElement("TECHNAME_FROM", Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)> _
    Public Property TECHNAME_FROM As String
    <XmlElement("TECHNAME_TO", Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)> _
    Public Property TECHNAME_TO As String
    ''' <summary>
    ''' HIDDEN, DISABLED, ISFOLDER and EXPANDED are plain strings, so callers decide how to read
    ''' their text as true or false.
    ''' </summary>
    <XmlElement("HIDDEN", Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)> _
    Public Property HIDDEN As String
    <XmlElement("DISABLED", Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)> _
    Public Property DISABLED As String
    <XmlElement("ISFOLDER", Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)> _
    Public Property ISFOLDER As String
    <XmlElement("EXPANDED", Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)> _
    Public Property EXPANDED As String
    <XmlElement("EXPANDER", Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)> _
    Public Property EXPANDER As String
    ''' <summary>
    ''' GUID is kept as text with no format check, so any string round-trips unchanged.
    ''' </summary>
    <XmlElement("GUID", Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)> _
    Public Property GUID As String
    <XmlElement("ALERT_ICONID", Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)> _
    Public Property ALERT_ICONID As String
    <XmlElement("RED", Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)> _
    Public Property RED As String
    <XmlElement("YELLOW", Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)> _
    Public Property YELLOW As String
    <XmlElement("GREEN", Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)> _
    Public Property GREEN As String
    <XmlElement("QUERY_GENUID", Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)> _
    Public Property QUERY_GENUID As String
    <XmlElement("INFOPROVIDER", Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)> _
    Public Property INFOPROVIDER As String
    <XmlElement("INFOPROVIDER_TEXT", Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)> _
    Public Property INFOPROVIDER_TEXT As String

End Class

''' <summary>
''' The typed members only forward to the inherited List and add compile-time typing over it.
''' </summary>
<Serializable()> _
Public Class RSZ_X_TREECONTENTTable
    Inherits BExTable

    Public Function GetElementType() As Type
        Return GetType(RSZ_X_TREECONTENT)
    End Function


    ''' <summary>
    ''' Gives generic code an empty row with all fields Nothing. It is not inserted into this table.
    ''' </summary>
    Public Function CreateNewRow() As Object
        Return New RSZ_X_TREECONTENT
    End Function

    Default Public Property Item(ByVal index As Integer) As RSZ_X_TREECONTENT
        Get
            Return CType(List(index), RSZ_X_TREECONTENT)
        End Get
        Set(ByVal value As RSZ_X_TREECONTENT)
            ' The setter replaces the row at index in place, so the table's count is unchanged.
            List(index) = value
        End Set
    End Property

    Public Function Add(ByVal value As RSZ_X_TREECONTENT) As Integer
        Return List.Add(value)
    End Function

    Public Sub Insert(ByVal index As Integer, ByVal value As RSZ_X_TREECONTENT)
        List.Insert(index, value)
    End Sub

    ''' <summary>
    ''' The row class does not override Equals, so lookups match by instance, not by equal field
    ''' values.
    ''' </summary>
    Public Function IndexOf(ByVal value As RSZ_X_TREECONTENT) As Integer
        Return List.IndexOf(value)
    End Function

    Public Function Contains(ByVal value As RSZ_X_TREECONTENT) As Boolean
        Return List.Contains(value)
    End Function

    Public Sub Remove(ByVal value As RSZ_X_TREECONTENT)
        List.Remove(value)
    End Sub

    Public Sub CopyTo(ByVal array() As RSZ_X_TREECONTENT, ByVal index As Integer)
        List.CopyTo(array, index)
    End Sub
End Class
End Namespace
