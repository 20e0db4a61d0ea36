' Defines one range row as an XML-serializable record, plus a typed table of such rows.
' XmlSerializer maps each public property to an unqualified child element, and the XmlElement
' attribute fixes that element's name. Renaming a property therefore leaves the XML unchanged.
' Every field is a String, so bounds and flags travel as raw text that is neither parsed nor
' checked here. RSZ_X_RANGETable wraps the List inherited from BExTable with accessors typed to
' RSZ_X_RANGE.
Imports System.Xml.Serialization
Namespace com.sap.bi.et.Communication.RZX0
''' <summary>
''' Serializable also allows runtime serialization. XmlSerializer relies on the public parameterless
''' constructor this class gets by default because it declares none.
''' </summary>
<Serializable()> _
Public Class RSZ_X_RANGE


    ''' <summary>
    ''' No Order is given, so XmlSerializer writes elements in declaration order and moving a
    ''' property moves its element. A property left Nothing is omitted rather than written as an
    ''' empty element.
    ''' </summary>
    <XmlElement("ELTUID", Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)> _
    Public Property ELTUID As String
    <XmlElement("IOBJNM", Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)> _
    Public Property IOBJNM As String
    ''' <summary>
    ''' The brackets are needed because Enum is a Visual Basic keyword; the element name stays ENUM.
    ''' </summary>
    <XmlElement("ENUM", Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)> _
    Public Property [ENUM] As String
    <XmlElement("FACIOBJNM", Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)> _
    Public Property FACIOBJNM As String
    <XmlElement("ATTRINM", Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)> _
    Public Property ATTRINM As String
    <XmlElement("TERM", Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)> _
    Public Property TERM As String
    <XmlElement("FACTOR", Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)> _
    Public Property FACTOR As String
    <XmlElement("FACTORTYPE", Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)> _
    Public Property FACTORTYPE As String
    <XmlElement("SELTP", Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)> _
    Public Property SELTP As String
    <XmlElement("SIGN", Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)> _
    Public Property SIGN As String
    <XmlElement("OPT", Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)> _
    Public Property OPT As String
    <XmlElement("LOW", Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)> _
    Public Property LOW As String
    <XmlElement("HIGH", Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)> _
    Public Property HIGH As String
    <XmlElement("LOWFLAG", Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)> _
    Public Property LOWFLAG As String
    <XmlElement("SHIFTLOW", Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)> _
    Public Property SHIFTLOW As String
    <XmlElement("HIGHFLAG", Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)> _
    Public Property HIGHFLAG As String
    <XmlElement("SHIFTHIGH", Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)> _
    Public Property SHIFTHIGH As String
    <XmlElement("LOWTXTLG", Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)> _
    Public Property LOWTXTLG As String
    <XmlElement("HIGHTXTLG", Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)> _
    Public Property HIGHTXTLG As String
    <XmlElement("HIENM", Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)> _
    Public Property HIENM As String
    <XmlElement("HIENMFLAG", Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)> _
    Public Property HIENMFLAG As String
    <XmlElement("HIETXTLG", Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)> _
    Public Property HIETXTLG As String
    <XmlElement("VERSION", Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)> _
    Public Property VERSION As String
    <XmlElement("VERSIONFLAG", Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)> _
    Public Property VERSIONFLAG As String
    <XmlElement("DATETO", Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)> _
    Public Property DATETO As String
    <XmlElement("DATETOFLAG", Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)> _
    Public Property DATETOFLAG As String
    <XmlElement("WAERS", Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)> _
    Public Property WAERS As String
    <XmlElement("MEEHT", Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)> _
    Public Property MEEHT As String
    <XmlElement("CHAPRSNT", Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)> _
    Public Property CHAPRSNT As String
    <XmlElement("ALERTLEVEL", Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)> _
    Public Property ALERTLEVEL As String
    <XmlElement("SOTP", Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)> _
    Public Property SOTP As String
    <XmlElement("THJT", Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)> _
    Public Property THJT As String

End Class

''' <summary>
''' The table keeps no storage of its own. Every member forwards to the inherited List, which holds
''' the rows and their order.
''' </summary>
<Serializable()> _
Public Class RSZ_X_RANGETable
    Inherits BExTable

    ''' <summary>
    ''' Reports the row type to code that holds this object only as a BExTable.
    ''' </summary>
    Public Function GetElementType() As Type
        Return GetType(RSZ_X_RANGE)
    End Function


    ''' <summary>
    ''' Returns a fresh row with every property Nothing. It is not added, so the caller must pass it
    ''' to Add or Insert to keep it.
    ''' </summary>
    Public Function CreateNewRow() As Object
        Return New RSZ_X_RANGE
    End Function

    Default Public Property Item(ByVal index As Integer) As RSZ_X_RANGE
        Get
            ' The cast throws InvalidCastException if an untyped path has put an object of another
            ' type in this slot.
            Return CType(List(index), RSZ_X_RANGE)
        End Get
        Set(ByVal value As RSZ_X_RANGE)
            List(index) = value
        End Set
    End Property

    ''' <summary>
    ''' Passes through the value List.Add returns. Nothing here rejects a row equal to one already
    ''' present.
    ''' </summary>
    Public Function Add(ByVal value As RSZ_X_RANGE) As Integer
        Return List.Add(value)
    End Function

    Public Sub Insert(ByVal index As Integer, ByVal value As RSZ_X_RANGE)
        List.Insert(index, value)
    End Sub

    ''' <summary>
    ''' RSZ_X_RANGE does not override Equals. When the list compares with Equals, two rows with
    ''' identical fields still differ unless they are the same instance, and Contains and Remove
    ''' behave the same way.
    ''' </summary>
    Public Function IndexOf(ByVal value As RSZ_X_RANGE) As Integer
        Return List.IndexOf(value)
    End Function

    Public Function Contains(ByVal value As RSZ_X_RANGE) As Boolean
        Return List.Contains(value)
    End Function

    Public Sub Remove(ByVal value As RSZ_X_RANGE)
        List.Remove(value)
    End Sub

    ''' <summary>
    ''' index is the first destination slot, and the array needs room for every row from there on.
    ''' </summary>
    Public Sub CopyTo(ByVal array() As RSZ_X_RANGE, ByVal index As Integer)
        List.CopyTo(array, index)
    End Sub
End Class
End Namespace
