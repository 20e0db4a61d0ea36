' Defines plain row classes and a typed table class for each. Each row class maps its public
' String properties one-to-one onto unqualified XML elements, and each table class derives from
' BExTable and wraps its inherited List. Callers fill or read a table through its typed Add,
' Insert and default indexer. GetElementType and CreateNewRow let code that holds only the table
' learn the row type and make a blank row of it. The row classes contain no logic, and every value
' is carried as text and never parsed here, including ones named like flags, counts or dates, so
' any conversion is left to callers.
Imports System.Xml.Serialization

Namespace com.sap.bi.et.Communication.RZX0

''' <summary>
''' Serializable marks the type for runtime serializers such as BinaryFormatter, while XmlSerializer
''' works from the public properties and does not need it. This row carries a single string element,
''' DUMMY.
''' </summary>
<System.Serializable()> _
Public Class RSZX_EPAR_SHAPE_DOWNLOAD
    ''' <summary>
    ''' Unqualified form writes the element with no namespace qualification. Because no ElementName
    ''' is given, the element takes the property name, so renaming DUMMY changes the XML that is
    ''' produced and expected. With IsNullable left unset, a Nothing value is omitted from the
    ''' output entirely.
    ''' </summary>
    <XmlElement(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)> _
    Public Property DUMMY() As String
End Class

''' <summary>
''' Typed collection for RSZX_EPAR_SHAPE_DOWNLOAD rows. Every member forwards to the List inherited
''' from BExTable and adds only the parameter type on writes and a cast on reads.
''' </summary>
<System.Serializable()> _
Public Class RSZX_EPAR_SHAPE_DOWNLOADTable
    Inherits BExTable
    ''' <summary>
    ''' Reports the row type to code that holds the table only as BExTable or Object. This method,
    ''' CreateNewRow and the indexer all name the same class, so changing the row class means
    ''' changing all three together.
    ''' </summary>
    Public Function GetElementType() As System.Type
        Return GetType(RSZX_EPAR_SHAPE_DOWNLOAD)
    End Function
    ''' <summary>
    ''' Returns a new row with every property Nothing, typed as Object so callers need not name the
    ''' class. The row is not added here, so the caller must still pass it to Add or Insert.
    ''' </summary>
    Public Function CreateNewRow() As Object
        Return New RSZX_EPAR_SHAPE_DOWNLOAD()
    End Function
    ''' <summary>
    ''' As the Default property, it makes table(i) read a row. CType throws InvalidCastException if
    ''' the list holds a different type at that index, and a Nothing entry comes back as Nothing.
    ''' </summary>
    Public Default Property Item(ByVal index As Integer) As RSZX_EPAR_SHAPE_DOWNLOAD
        Get
            Return CType(List.Item(index), RSZX_EPAR_SHAPE_DOWNLOAD)
        End Get
        Set(ByVal Value As RSZX_EPAR_SHAPE_DOWNLOAD)
            ' Replaces the row at index in place. The setter accepts only this row type, but it
            ' makes no check against storing Nothing.
            List.Item(index) = Value
        End Set
    End Property
    ''' <summary>
    ''' No duplicate check is made here, and the result is whatever List.Add returns.
    ''' </summary>
    Public Function Add(ByVal value As RSZX_EPAR_SHAPE_DOWNLOAD) As Integer
        Return List.Add(value)
    End Function

    Public Sub Insert(ByVal index As Integer, ByVal value As RSZX_EPAR_SHAPE_DOWNLOAD)
        List.Insert(index, value)
    End Sub

    ''' <summary>
    ''' None of the row classes here override Equals, so IndexOf, Contains and Remove match by
    ''' object identity under default equality. A new row holding the same DUMMY text is therefore
    ''' not found.
    ''' </summary>
    Public Function IndexOf(ByVal value As RSZX_EPAR_SHAPE_DOWNLOAD) As Integer
        Return List.IndexOf(value)
    End Function

    Public Function Contains(ByVal value As RSZX_EPAR_SHAPE_DOWNLOAD) As Boolean
        Return List.Contains(value)
    End Function

    ''' <summary>
    ''' Remove needs the very row object that was added, not a separately built row with equal DUMMY
    ''' text.
    ''' </summary>
    Public Sub Remove(ByVal value As RSZX_EPAR_SHAPE_DOWNLOAD)
        List.Remove(value)
    End Sub

    ''' <summary>
    ''' Fills a caller-supplied array starting at index, so the array needs room for every row from
    ''' there. For example, three rows copied at index 2 need an array length of at least 5.
    ''' </summary>
    Public Sub CopyTo(ByVal array() As RSZX_EPAR_SHAPE_DOWNLOAD, ByVal index As Integer)
        List.CopyTo(array, index)
    End Sub
End Class

''' <summary>
''' Holds CHAVL_EXT with a LONGITUDE and LATITUDE pair, all as strings. No numeric parse or range
''' check happens here, so text such as "-12.5" is stored and serialized exactly as given.
''' </summary>
<System.Serializable()> _
Public Class RSZX_GEO_COORD
    ''' <summary>
    ''' Each property becomes an element of the same name with no namespace. A Nothing value is left
    ''' out rather than written empty, so after a round trip a missing element and an unset property
    ''' look alike.
    ''' </summary>
    <XmlElement(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)> _
    Public Property CHAVL_EXT() As String

    <XmlElement(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)> _
    Public Property LONGITUDE() As String

    <XmlElement(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)> _
    Public Property LATITUDE() As String
End Class

''' <summary>
''' Collection of coordinate rows. Like every table class in this file it declares no fields of its
''' own, so the inherited List is its only storage.
''' </summary>
<System.Serializable()> _
Public Class RSZX_GEO_COORDTable
    Inherits BExTable
    Public Function GetElementType() As System.Type
        Return GetType(RSZX_GEO_COORD)
    End Function
    ''' <summary>
    ''' The returned row has CHAVL_EXT, LONGITUDE and LATITUDE all Nothing until the caller sets
    ''' them.
    ''' </summary>
    Public Function CreateNewRow() As Object
        Return New RSZX_GEO_COORD()
    End Function
    Public Default Property Item(ByVal index As Integer) As RSZX_GEO_COORD
        Get
            Return CType(List.Item(index), RSZX_GEO_COORD)
        End Get
        Set(ByVal Value As RSZX_GEO_COORD)
            List.Item(index) = Value
        End Set
    End Property
    ''' <summary>
    ''' Passes List.Add's result back unchanged. Nothing here requires LONGITUDE or LATITUDE to be
    ''' set before the row goes in.
    ''' </summary>
    Public Function Add(ByVal value As RSZX_GEO_COORD) As Integer
        Return List.Add(value)
    End Function

    Public Sub Insert(ByVal index As Integer, ByVal value As RSZX_GEO_COORD)
        List.Insert(index, value)
    End Sub

    Public Function IndexOf(ByVal value As RSZX_GEO_COORD) As Integer
        Return List.IndexOf(value)
    End Function

    Public Function Contains(ByVal value As RSZX_GEO_COORD) As Boolean
        Return List.Contains(value)
    End Function

    Public Sub Remove(ByVal value As RSZX_GEO_COORD)
        List.Remove(value)
    End Sub

    Public Sub CopyTo(ByVal array() As RSZX_GEO_COORD, ByVal index As Integer)
        List.CopyTo(array, index)
    End Sub
End Class


''' <summary>
''' Holds TLOGO, OBJECT_NAME and READ_ONLY as text. READ_ONLY is a String, not a Boolean, so
''' whatever flag text a caller assigns is sent as is, with no True/False conversion in this class.
''' </summary>
<System.Serializable()> _
Public Class RSZX_IPAR_BDN_LAUNCH
    <XmlElement(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)> _
    Public Property TLOGO() As String

    <XmlElement(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)> _
    Public Property OBJECT_NAME() As String

    <XmlElement(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)> _
    Public Property READ_ONLY() As String
End Class

''' <summary>
''' Typed wrapper for RSZX_IPAR_BDN_LAUNCH rows, following the same forwarding pattern as the other
''' tables here.
''' </summary>
<System.Serializable()> _
Public Class RSZX_IPAR_BDN_LAUNCHTable
    Inherits BExTable
    Public Function GetElementType() As System.Type
        Return GetType(RSZX_IPAR_BDN_LAUNCH)
    End Function
    Public Function CreateNewRow() As Object
        Return New RSZX_IPAR_BDN_LAUNCH()
    End Function
    ''' <summary>
    ''' The index goes straight to List.Item with no bounds check in this class, so the inherited
    ''' list decides what an out-of-range index does.
    ''' </summary>
    Public Default Property Item(ByVal index As Integer) As RSZX_IPAR_BDN_LAUNCH
        Get
            Return CType(List.Item(index), RSZX_IPAR_BDN_LAUNCH)
        End Get
        Set(ByVal Value As RSZX_IPAR_BDN_LAUNCH)
            List.Item(index) = Value
        End Set
    End Property
    Public Function Add(ByVal value As RSZX_IPAR_BDN_LAUNCH) As Integer
        Return List.Add(value)
    End Function

    Public Sub Insert(ByVal index As Integer, ByVal value As RSZX_IPAR_BDN_LAUNCH)
        List.Insert(index, value)
    End Sub

    Public Function IndexOf(ByVal value As RSZX_IPAR_BDN_LAUNCH) As Integer
        Return List.IndexOf(value)
    End Function

    Public Function Contains(ByVal value As RSZX_IPAR_BDN_LAUNCH) As Boolean
        Return List.Contains(value)
    End Function

    Public Sub Remove(ByVal value As RSZX_IPAR_BDN_LAUNCH)
        List.Remove(value)
    End Sub

    Public Sub CopyTo(ByVal array() As RSZX_IPAR_BDN_LAUNCH, ByVal index As Integer)
        List.CopyTo(array, index)
    End Sub
End Class

''' <summary>
''' Carries SEARCH_STRING plus the two text settings SEARCH_IN_TEXT and SEARCH_IN_TECHNAME. All
''' three are serialized verbatim, with no trimming or case folding of the search text here.
''' </summary>
<System.Serializable()> _
Public Class RSZX_IPAR_COMP_LIST_FIND
    <XmlElement(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)> _
    Public Property SEARCH_STRING() As String

    <XmlElement(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)> _
    Public Property SEARCH_IN_TEXT() As String

    <XmlElement(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)> _
    Public Property SEARCH_IN_TECHNAME() As String
End Class

''' <summary>
''' Typed wrapper for RSZX_IPAR_COMP_LIST_FIND rows.
''' </summary>
<System.Serializable()> _
Public Class RSZX_IPAR_COMP_LIST_FINDTable
    Inherits BExTable
    Public Function GetElementType() As System.Type
        Return GetType(RSZX_IPAR_COMP_LIST_FIND)
    End Function
    Public Function CreateNewRow() As Object
        Return New RSZX_IPAR_COMP_LIST_FIND()
    End Function
    Public Default Property Item(ByVal index As Integer) As RSZX_IPAR_COMP_LIST_FIND
        Get
            Return CType(List.Item(index), RSZX_IPAR_COMP_LIST_FIND)
        End Get
        Set(ByVal Value As RSZX_IPAR_COMP_LIST_FIND)
            List.Item(index) = Value
        End Set
    End Property
    ''' <summary>
    ''' Rows stay in the order that Add and Insert place them. Nothing merges two rows that carry
    ''' the same SEARCH_STRING.
    ''' </summary>
    Public Function Add(ByVal value As RSZX_IPAR_COMP_LIST_FIND) As Integer
        Return List.Add(value)
    End Function

    Public Sub Insert(ByVal index As Integer, ByVal value As RSZX_IPAR_COMP_LIST_FIND)
        List.Insert(index, value)
    End Sub

    Public Function IndexOf(ByVal value As RSZX_IPAR_COMP_LIST_FIND) As Integer
        Return List.IndexOf(value)
    End Function

    Public Function Contains(ByVal value As RSZX_IPAR_COMP_LIST_FIND) As Boolean
        Return List.Contains(value)
    End Function

    Public Sub Remove(ByVal value As RSZX_IPAR_COMP_LIST_FIND)
        List.Remove(value)
    End Sub

    Public Sub CopyTo(ByVal array() As RSZX_IPAR_COMP_LIST_FIND, ByVal index As Integer)
        List.CopyTo(array, index)
    End Sub
End Class

''' <summary>
''' Four independent string settings. Each is omitted from the XML while it is Nothing, so a caller
''' that needs an element present must assign it a non-Nothing string.
''' </summary>
<System.Serializable()> _
Public Class RSZX_IPAR_COMP_LIST_GET
    <XmlElement(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)> _
    Public Property READ_ALL() As String

    <XmlElement(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)> _
    Public Property EXPAND_NO_CHILDREN() As String

    <XmlElement(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)> _
    Public Property RETURN_GENUNIID() As String

    <XmlElement(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)> _
    Public Property ADD_NEW_QRY_NODE() As String
End Class

''' <summary>
''' Typed wrapper for RSZX_IPAR_COMP_LIST_GET rows. Its indexer casts exactly as the other tables
''' do.
''' </summary>
<System.Serializable()> _
Public Class RSZX_IPAR_COMP_LIST_GETTable
    Inherits BExTable
    Public Function GetElementType() As System.Type
        Return GetType(RSZX_IPAR_COMP_LIST_GET)
    End Function
    Public Function CreateNewRow() As Object
        Return New RSZX_IPAR_COMP_LIST_GET()
    End Function
    Public Default Property Item(ByVal index As Integer) As RSZX_IPAR_COMP_LIST_GET
        Get
            Return CType(List.Item(index), RSZX_IPAR_COMP_LIST_GET)
        End Get
        Set(ByVal Value As RSZX_IPAR_COMP_LIST_GET)
            List.Item(index) = Value
        End Set
    End Property
    Public Function Add(ByVal value As RSZX_IPAR_COMP_LIST_GET) As Integer
        Return List.Add(value)
    End Function

    Public Sub Insert(ByVal index As Integer, ByVal value As RSZX_IPAR_COMP_LIST_GET)
        List.Insert(index, value)
    End Sub

    Public Function IndexOf(ByVal value As RSZX_IPAR_COMP_LIST_GET) As Integer
        Return List.IndexOf(value)
    End Function

    Public Function Contains(ByVal value As RSZX_IPAR_COMP_LIST_GET) As Boolean
        Return List.Contains(value)
    End Function

    Public Sub Remove(ByVal value As RSZX_IPAR_COMP_LIST_GET)
        List.Remove(value)
    End Sub

    Public Sub CopyTo(ByVal array() As RSZX_IPAR_COMP_LIST_GET, ByVal index As Integer)
        List.CopyTo(array, index)
    End Sub
End Class

''' <summary>
''' Carries only HAS_PROPERTIES, a single value kept as text.
''' </summary>
<System.Serializable()> _
Public Class RSZX_EPAR_OPEN_PROP_GET
    <XmlElement(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)> _
    Public Property HAS_PROPERTIES() As String
End Class

''' <summary>
''' Typed wrapper for RSZX_EPAR_OPEN_PROP_GET rows.
''' </summary>
<System.Serializable()> _
Public Class RSZX_EPAR_OPEN_PROP_GETTable
    Inherits BExTable
    Public Function GetElementType() As System.Type
        Return GetType(RSZX_EPAR_OPEN_PROP_GET)
    End Function
    Public Function CreateNewRow() As Object
        Return New RSZX_EPAR_OPEN_PROP_GET()
    End Function
    Public Default Property Item(ByVal index As Integer) As RSZX_EPAR_OPEN_PROP_GET
        Get
            Return CType(List.Item(index), RSZX_EPAR_OPEN_PROP_GET)
        End Get
        Set(ByVal Value As RSZX_EPAR_OPEN_PROP_GET)
            List.Item(index) = Value
        End Set
    End Property
    Public Function Add(ByVal value As RSZX_EPAR_OPEN_PROP_GET) As Integer
        Return List.Add(value)
    End Function

    Public Sub Insert(ByVal index As Integer, ByVal value As RSZX_EPAR_OPEN_PROP_GET)
        List.Insert(index, value)
    End Sub

    Public Function IndexOf(ByVal value As RSZX_EPAR_OPEN_PROP_GET) As Integer
        Return List.IndexOf(value)
    End Function

    Public Function Contains(ByVal value As RSZX_EPAR_OPEN_PROP_GET) As Boolean
        Return List.Contains(value)
    End Function

    Public Sub Remove(ByVal value As RSZX_EPAR_OPEN_PROP_GET)
        List.Remove(value)
    End Sub

    Public Sub CopyTo(ByVal array() As RSZX_EPAR_OPEN_PROP_GET, ByVal index As Integer)
        List.CopyTo(array, index)
    End Sub
End Class

''' <summary>
''' Holds four string fields: GUID_COLINDEX, ALLOW_FIND, ALLOW_DELETE and HAS_PROP_TEXTS. None of
''' them is interpreted or validated in this file.
''' </summary>
<System.Serializable()> _
Public Class RSZX_EPAR_OPEN_TREE_GET
    <XmlElement(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)> _
    Public Property GUID_COLINDEX() As String

    <XmlElement(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)> _
    Public Property ALLOW_FIND() As String

    <XmlElement(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)> _
    Public Property ALLOW_DELETE() As String

    <XmlElement(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)> _
    Public Property HAS_PROP_TEXTS() As String
End Class

''' <summary>
''' Typed wrapper for RSZX_EPAR_OPEN_TREE_GET rows.
''' </summary>
<System.Serializable()> _
Public Class RSZX_EPAR_OPEN_TREE_GETTable
    Inherits BExTable
    Public Function GetElementType() As System.Type
        Return GetType(RSZX_EPAR_OPEN_TREE_GET)
    End Function
    Public Function CreateNewRow() As Object
        Return New RSZX_EPAR_OPEN_TREE_GET()
    End Function
    Public Default Property Item(ByVal index As Integer) As RSZX_EPAR_OPEN_TREE_GET
        Get
            Return CType(List.Item(index), RSZX_EPAR_OPEN_TREE_GET)
        End Get
        Set(ByVal Value As RSZX_EPAR_OPEN_TREE_GET)
            List.Item(index) = Value
        End Set
    End Property
    Public Function Add(ByVal value As RSZX_EPAR_OPEN_TREE_GET) As Integer
        Return List.Add(value)
    End Function

    Public Sub Insert(ByVal index As Integer, ByVal value As RSZX_EPAR_OPEN_TREE_GET)
        List.Insert(index, value)
    End Sub

    Public Function IndexOf(ByVal value As RSZX_EPAR_OPEN_TREE_GET) As Integer
        Return List.IndexOf(value)
    End Function

    Public Function Contains(ByVal value As RSZX_EPAR_OPEN_TREE_GET) As Boolean
        Return List.Contains(value)
    End Function

    Public Sub Remove(ByVal value As RSZX_EPAR_OPEN_TREE_GET)
        List.Remove(value)
    End Sub

    Public Sub CopyTo(ByVal array() As RSZX_EPAR_OPEN_TREE_GET, ByVal index As Integer)
        List.CopyTo(array, index)
    End Sub
End Class


''' <summary>
''' Holds one UID as a String rather than a Guid, so no format is checked when it is set or
''' deserialized.
''' </summary>
<System.Serializable()> _
Public Class RSZX_EPAR_UID_GET
    <XmlElement(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)> _
    Public Property UID() As String
End Class

''' <summary>
''' Typed wrapper for RSZX_EPAR_UID_GET rows.
''' </summary>
<System.Serializable()> _
Public Class RSZX_EPAR_UID_GETTable
    Inherits BExTable
    Public Function GetElementType() As System.Type
        Return GetType(RSZX_EPAR_UID_GET)
    End Function
    Public Function CreateNewRow() As Object
        Return New RSZX_EPAR_UID_GET()
    End Function
    Public Default Property Item(ByVal index As Integer) As RSZX_EPAR_UID_GET
        Get
            Return CType(List.Item(index), RSZX_EPAR_UID_GET)
        End Get
        Set(ByVal Value As RSZX_EPAR_UID_GET)
            List.Item(index) = Value
        End Set
    End Property
    Public Function Add(ByVal value As RSZX_EPAR_UID_GET) As Integer
        Return List.Add(value)
    End Function

    Public Sub Insert(ByVal index As Integer, ByVal value As RSZX_EPAR_UID_GET)
        List.Insert(index, value)
    End Sub

    Public Function IndexOf(ByVal value As RSZX_EPAR_UID_GET) As Integer
        Return List.IndexOf(value)
    End Function

    Public Function Contains(ByVal value As RSZX_EPAR_UID_GET) As Boolean
        Return List.Contains(value)
    End Function

    Public Sub Remove(ByVal value As RSZX_EPAR_UID_GET)
        List.Remove(value)
    End Sub

    Public Sub CopyTo(ByVal array() As RSZX_EPAR_UID_GET, ByVal index As Integer)
        List.CopyTo(array, index)
    End Sub
End Class


''' <summary>
''' Eleven string properties. Even POSIT, STARTLEVEL, DATETO and DATETOINT are strings, so rows
''' sorted by them as text put "10" before "9", and a caller needing numeric or date order must
''' convert first.
''' </summary>
<System.Serializable()> _
Public Class RSZX_HIERARCHY
    <XmlElement(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)> _
    Public Property HIEID() As String

    <XmlElement(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)> _
    Public Property HIENM() As String

    <XmlElement(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)> _
    Public Property VERSION() As String

    <XmlElement(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)> _
    Public Property DATETO() As String

    <XmlElement(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)> _
    Public Property DATETOINT() As String

    <XmlElement(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)> _
    Public Property IOBJNM() As String

    <XmlElement(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)> _
    Public Property TEXT() As String

    <XmlElement(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)> _
    Public Property POSIT() As String

    <XmlElement(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)> _
    Public Property CHAPRSNT() As String

    <XmlElement(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)> _
    Public Property ICONID() As String

    <XmlElement(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)> _
    Public Property STARTLEVEL() As String
End Class

''' <summary>
''' Collection of RSZX_HIERARCHY rows. Nothing here sorts by POSIT or any other field, so rows stay
''' in the order callers add them.
''' </summary>
<System.Serializable()> _
Public Class RSZX_HIERARCHYTable
    Inherits BExTable
    Public Function GetElementType() As System.Type
        Return GetType(RSZX_HIERARCHY)
    End Function
    Public Function CreateNewRow() As Object
        Return New RSZX_HIERARCHY()
    End Function
    Public Default Property Item(ByVal index As Integer) As RSZX_HIERARCHY
        Get
            Return CType(List.Item(index), RSZX_HIERARCHY)
        End Get
        Set(ByVal Value As RSZX_HIERARCHY)
            List.Item(index) = Value
        End Set
    End Property
    Public Function Add(ByVal value As RSZX_HIERARCHY) As Integer
        Return List.Add(value)
    End Function

    ''' <summary>
    ''' Unlike Add, Insert lets the caller choose the row's position. With Add alone, rows keep the
    ''' order they were added in.
    ''' </summary>
    Public Sub Insert(ByVal index As Integer, ByVal value As RSZX_HIERARCHY)
        List.Insert(index, value)
    End Sub

    Public Function IndexOf(ByVal value As RSZX_HIERARCHY) As Integer
        Return List.IndexOf(value)
    End Function

    Public Function Contains(ByVal value As RSZX_HIERARCHY) As Boolean
        Return List.Contains(value)
    End Function

    Public Sub Remove(ByVal value As RSZX_HIERARCHY)
        List.Remove(value)
    End Sub

    Public Sub CopyTo(ByVal array() As RSZX_HIERARCHY, ByVal index As Integer)
        List.CopyTo(array, index)
    End Sub
End Class


''' <summary>
''' Eleven string fields. No link between NODEKEY and RELATKEY is enforced across rows, so any
''' consistency between them within a table depends on the code that fills it.
''' </summary>
<System.Serializable()> _
Public Class RSZX_HVALUES
    <XmlElement(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)> _
    Public Property NODEKEY() As String

    <XmlElement(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)> _
    Public Property RELATKEY() As String

    <XmlElement(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)> _
    Public Property CHAVL() As String

    <XmlElement(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)> _
    Public Property CHAVL_EXT() As String

    <XmlElement(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)> _
    Public Property TXTLG() As String

    <XmlElement(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)> _
    Public Property NIOBJNM() As String

    <XmlElement(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)> _
    Public Property IS_FOLDER() As String

    <XmlElement(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)> _
    Public Property ICONID() As String

    <XmlElement(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)> _
    Public Property HIENM() As String

    <XmlElement(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)> _
    Public Property VERSION() As String

    ''' <summary>
    ''' The brackets escape the Visual Basic keyword Date, and both the property and its XML element
    ''' are still named DATE. Removing the brackets makes the line fail to compile.
    ''' </summary>
    <XmlElement(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)> _
    Public Property [DATE]() As String
End Class

''' <summary>
''' Typed wrapper for RSZX_HVALUES rows.
''' </summary>
<System.Serializable()> _
Public Class RSZX_HVALUESTable
    Inherits BExTable
    Public Function GetElementType() As System.Type
        Return GetType(RSZX_HVALUES)
    End Function
    Public Function CreateNewRow() As Object
        Return New RSZX_HVALUES()
    End Function
    Public Default Property Item(ByVal index As Integer) As RSZX_HVALUES
        Get
            Return CType(List.Item(index), RSZX_HVALUES)
        End Get
        Set(ByVal Value As RSZX_HVALUES)
            List.Item(index) = Value
        End Set
    End Property
    Public Function Add(ByVal value As RSZX_HVALUES) As Integer
        Return List.Add(value)
    End Function

    Public Sub Insert(ByVal index As Integer, ByVal value As RSZX_HVALUES)
        List.Insert(index, value)
    End Sub

    Public Function IndexOf(ByVal value As RSZX_HVALUES) As Integer
        Return List.IndexOf(value)
    End Function

    Public Function Contains(ByVal value As RSZX_HVALUES) As Boolean
        Return List.Contains(value)
    End Function

    Public Sub Remove(ByVal value As RSZX_HVALUES)
        List.Remove(value)
    End Sub

    Public Sub CopyTo(ByVal array() As RSZX_HVALUES, ByVal index As Integer)
        List.CopyTo(array, index)
    End Sub
End Class


''' <summary>
''' Carries LINES_OMITTED as a string. Any count or flag it holds must be parsed by the caller, and
''' a Nothing value produces no element.
''' </summary>
<System.Serializable()> _
Public Class RSZX_EPAR_VAL_GET
    <XmlElement(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)> _
    Public Property LINES_OMITTED() As String
End Class

''' <summary>
''' Typed wrapper for RSZX_EPAR_VAL_GET rows.
''' </summary>
<System.Serializable()> _
Public Class RSZX_EPAR_VAL_GETTable
    Inherits BExTable
    Public Function GetElementType() As System.Type
        Return GetType(RSZX_EPAR_VAL_GET)
    End Function
    Public Function CreateNewRow() As Object
        Return New RSZX_EPAR_VAL_GET()
    End Function
    Public Default Property Item(ByVal index As Integer) As RSZX_EPAR_VAL_GET
        Get
            Return CType(List.Item(index), RSZX_EPAR_VAL_GET)
        End Get
        Set(ByVal Value As RSZX_EPAR_VAL_GET)
            List.Item(index) = Value
        End Set
    End Property
    Public Function Add(ByVal value As RSZX_EPAR_VAL_GET) As Integer
        Return List.Add(value)
    End Function

    Public Sub Insert(ByVal index As Integer, ByVal value As RSZX_EPAR_VAL_GET)
        List.Insert(index, value)
    End Sub

    Public Function IndexOf(ByVal value As RSZX_EPAR_VAL_GET) As Integer
        Return List.IndexOf(value)
    End Function

    Public Function Contains(ByVal value As RSZX_EPAR_VAL_GET) As Boolean
        Return List.Contains(value)
    End Function

    Public Sub Remove(ByVal value As RSZX_EPAR_VAL_GET)
        List.Remove(value)
    End Sub

    Public Sub CopyTo(ByVal array() As RSZX_EPAR_VAL_GET, ByVal index As Integer)
        List.CopyTo(array, index)
    End Sub
End Class


''' <summary>
''' Same shape as RSZX_EPAR_SHAPE_DOWNLOAD, a single DUMMY element, but a distinct type. The typed
''' members therefore keep rows of one class out of the other class's table.
''' </summary>
<System.Serializable()> _
Public Class RSZX_EPAR_VAR_GET
    ''' <summary>
    ''' Written without empty parentheses, this is still the same kind of auto-implemented property
    ''' as DUMMY() elsewhere in the file.
    ''' </summary>
    <XmlElement(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)> _
    Public Property DUMMY As String
End Class

<System.Serializable()> _
Public Class RSZX_EPAR_VAR_GETTable
    Inherits BExTable
    Public Function GetElementType() As System.Type
        Return GetType(RSZX_EPAR_VAR_GET)
    End Function
    Public Function CreateNewRow() As Object
        Return New RSZX_EPAR_VAR_GET()
    End Function
    Public Default Property Item(ByVal index As Integer) As RSZX_EPAR_VAR_GET
        Get
            Return CType(List.Item(index), RSZX_EPAR_VAR_GET)
        End Get
        Set(ByVal Value As RSZX_EPAR_VAR_GET)
            List.Item(index) = Value
        End Set
    End Property
    Public Function Add(ByVal value As RSZX_EPAR_VAR_GET) As Integer
        Return List.Add(value)
    End Function

    Public Sub Insert(ByVal index As Integer, ByVal value As RSZX_EPAR_VAR_GET)
        List.Insert(index, value)
    End Sub

    Public Function IndexOf(ByVal value As RSZX_EPAR_VAR_GET) As Integer
        Return List.IndexOf(value)
    End Function

    Public Function Contains(ByVal value As RSZX_EPAR_VAR_GET) As Boolean
        Return List.Contains(value)
    End Function

    Public Sub Remove(ByVal value As RSZX_EPAR_VAR_GET)
        List.Remove(value)
    End Sub

    Public Sub CopyTo(ByVal array() As RSZX_EPAR_VAR_GET, ByVal index As Integer)
        List.CopyTo(array, index)
    End Sub
End Class

''' <summary>
''' Holds one NAME string per row.
''' </summary>
<System.Serializable()> _
Public Class RSZX_INFO_OBJECT
    <XmlElement(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)> _
    Public Property NAME() As String
End Class

''' <summary>
''' A table of these rows is a list of NAME values, and nothing prevents two rows with the same
''' NAME.
''' </summary>
<System.Serializable()> _
Public Class RSZX_INFO_OBJECTTable
    Inherits BExTable
    Public Function GetElementType() As System.Type
        Return GetType(RSZX_INFO_OBJECT)
    End Function
    Public Function CreateNewRow() As Object
        Return New RSZX_INFO_OBJECT()
    End Function
    Public Default Property Item(ByVal index As Integer) As RSZX_INFO_OBJECT
        Get
            Return CType(List.Item(index), RSZX_INFO_OBJECT)
        End Get
        Set(ByVal Value As RSZX_INFO_OBJECT)
            List.Item(index) = Value
        End Set
    End Property
    ''' <summary>
    ''' Returns List.Add's result. A row with NAME still Nothing is accepted like any other.
    ''' </summary>
    Public Function Add(ByVal value As RSZX_INFO_OBJECT) As Integer
        Return List.Add(value)
    End Function

    Public Sub Insert(ByVal index As Integer, ByVal value As RSZX_INFO_OBJECT)
        List.Insert(index, value)
    End Sub

    Public Function IndexOf(ByVal value As RSZX_INFO_OBJECT) As Integer
        Return List.IndexOf(value)
    End Function

    Public Function Contains(ByVal value As RSZX_INFO_OBJECT) As Boolean
        Return List.Contains(value)
    End Function

    Public Sub Remove(ByVal value As RSZX_INFO_OBJECT)
        List.Remove(value)
    End Sub

    ''' <summary>
    ''' The array must have room for every row from index onward. For example, two rows copied at
    ''' index 0 need an array length of at least 2.
    ''' </summary>
    Public Sub CopyTo(ByVal array() As RSZX_INFO_OBJECT, ByVal index As Integer)
        List.CopyTo(array, index)
    End Sub
End Class

End Namespace
