' Defines one selection row for XML exchange and a typed table that stores such rows in the List
' inherited from BExTable. Each property becomes an unqualified element named by its XmlElement
' attribute. All values, including ones like ACTIVE or SORT, are carried as unparsed strings.
Imports System.Xml.Serialization
Namespace com.sap.bi.et.Communication.RZX0
''' <summary>
''' The default public constructor is what XmlSerializer uses to build each row on read.
''' </summary>
<Serializable()> _
Public Class RSZ_X_SELECT


    ''' <summary>
    ''' Element names, underscores included, come from the attribute strings. Renaming a property
    ''' does not change them, but reordering properties changes the element order XmlSerializer
    ''' writes.
    ''' </summary>
    <XmlElement("ELTUID", Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)> _
    Public Property ELTUID As String
    <XmlElement("IOBJNM", Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)> _
    Public Property IOBJNM As String
    <XmlElement("SORT", Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)> _
    Public Property SORT As String
    <XmlElement("CONIOBJNM", Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)> _
    Public Property CONIOBJNM As String
    <XmlElement("CONTYPE", Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)> _
    Public Property CONTYPE As String
    <XmlElement("ACTIVE", Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)> _
    Public Property ACTIVE As String
    <XmlElement("EXCABSREL", Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)> _
    Public Property EXCABSREL As String
    <XmlElement("CONSTSEL", Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)> _
    Public Property CONSTSEL As String
    <XmlElement("COMBINE_SELSPACE", Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)> _
    Public Property COMBINE_SELSPACE As String
    <XmlElement("COMBINE_SELSTATE", Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)> _
    Public Property COMBINE_SELSTATE As String
    <XmlElement("SOTP", Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)> _
    Public Property SOTP As String
    <XmlElement("SORT_SELSTATE", Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)> _
    Public Property SORT_SELSTATE As String
    <XmlElement("SOPARSEL", Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)> _
    Public Property SOPARSEL As String
    <XmlElement("EXC_NO_DISP_CELL", Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)> _
    Public Property EXC_NO_DISP_CELL As String
    <XmlElement("EXC_DISP_TUPLE", Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)> _
    Public Property EXC_DISP_TUPLE As String
    <XmlElement("EXC_BEF_LISTCALC", Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)> _
    Public Property EXC_BEF_LISTCALC As String

End Class

''' <summary>
''' Every member forwards to the inherited List, so ordering and duplicates follow that list's
''' rules.
''' </summary>
<Serializable()> _
Public Class RSZ_X_SELECTTable
    Inherits BExTable

    Public Function GetElementType() As Type
        Return GetType(RSZ_X_SELECT)
    End Function


    ''' <summary>
    ''' The new row has every field Nothing and belongs to no table until the caller adds it.
    ''' </summary>
    Public Function CreateNewRow() As Object
        Return New RSZ_X_SELECT
    End Function

    Default Public Property Item(ByVal index As Integer) As RSZ_X_SELECT
        Get
            ' Throws InvalidCastException if the slot holds a non-RSZ_X_SELECT object placed
            ' through an untyped path.
            Return CType(List(index), RSZ_X_SELECT)
        End Get
        Set(ByVal value As RSZ_X_SELECT)
            List(index) = value
        End Set
    End Property

    Public Function Add(ByVal value As RSZ_X_SELECT) As Integer
        Return List.Add(value)
    End Function

    Public Sub Insert(ByVal index As Integer, ByVal value As RSZ_X_SELECT)
        List.Insert(index, value)
    End Sub

    ''' <summary>
    ''' RSZ_X_SELECT keeps reference equality, so IndexOf finds a row only when given that same
    ''' instance.
    ''' </summary>
    Public Function IndexOf(ByVal value As RSZ_X_SELECT) As Integer
        Return List.IndexOf(value)
    End Function

    Public Function Contains(ByVal value As RSZ_X_SELECT) As Boolean
        Return List.Contains(value)
    End Function

    Public Sub Remove(ByVal value As RSZ_X_SELECT)
        List.Remove(value)
    End Sub

    Public Sub CopyTo(ByVal array() As RSZ_X_SELECT, ByVal index As Integer)
        List.CopyTo(array, index)
    End Sub
End Class
End Namespace
