' Defines row classes that hold only string values and, for each row class, a typed list class
' that holds its rows. Every row field is a private String reached through a public property, and
' each property carries an XmlElementAttribute that fixes the element name and leaves it without a
' namespace prefix, so XmlSerializer writes a row as flat child elements named like its
' properties. Each Table class inherits BExTable and passes every list operation to the inherited
' List, adding only casts to its row type. GetElementType and CreateNewRow let code that holds
' only a table find out, or create, the kind of row it stores. No member validates a value or
' links one row to another: strings pass through exactly as given, and a new row starts with every
' field set to Nothing.
Imports System.Xml.Serialization
Imports System.Web.Services

Namespace com.sap.bi.et.Communication.RZX2

    ''' <summary>
    ''' Serializable lets the runtime's formatters copy the private fields directly, while
    ''' XmlSerializer reads and writes through the public properties, so both routes see the same
    ''' eight strings; none has an initializer, so a fresh row holds Nothing in each.
    ''' </summary>
    <System.Serializable()> _
    Public Class RSZW_IPAR_TMPLSET
        'Begin VB Proxy
        Private _TMPLID As String
        ''' <summary>
        ''' Because XmlSerializer leaves out string members that are Nothing, an unset field
        ''' produces no element at all, whereas an empty string produces an empty element such as
        ''' &lt;FILENAME /&gt;; callers that need the element present must assign at least "".
        ''' </summary>
        Private _FILENAME As String
        ''' <summary>
        ''' Kept as text, not Boolean, so whatever marker value the receiving side expects must be
        ''' supplied exactly; the class neither parses nor checks it.
        ''' </summary>
        Private _IS_NEW As String
        Private _ROLE As String
        Private _NODE As String
        ''' <summary>
        ''' No rule here ties _DEQUEUE_MODE to _ENQUEUE_MODE; either may be set alone, and each is
        ''' written independently.
        ''' </summary>
        Private _DEQUEUE_MODE As String
        Private _SAVEROLEREFONLY As String
        Private _ENQUEUE_MODE As String

        ''' <summary>
        ''' The element name is given explicitly, so renaming the property leaves the XML unchanged,
        ''' while editing the quoted name changes both what is written and what is matched on read;
        ''' for example TMPLID = "A1" is written as &lt;TMPLID&gt;A1&lt;/TMPLID&gt; with no
        ''' namespace prefix.
        ''' </summary>
        <XmlElementAttribute("TMPLID", Form:=Schema.XmlSchemaForm.Unqualified)> _
        Public Property TMPLID() As String
            Get
                Return Me._TMPLID
            End Get
            Set(ByVal Value As String)
                ' The setter stores the reference exactly as given, with no trimming, length limit
                ' or null guard, and every other setter in this namespace behaves the same way.
                Me._TMPLID = Value
            End Set
        End Property

        <XmlElementAttribute("FILENAME", Form:=Schema.XmlSchemaForm.Unqualified)> _
        Public Property FILENAME() As String
            Get
                Return Me._FILENAME
            End Get
            Set(ByVal Value As String)
                Me._FILENAME = Value
            End Set
        End Property

        <XmlElementAttribute("IS_NEW", Form:=Schema.XmlSchemaForm.Unqualified)> _
        Public Property IS_NEW() As String
            Get
                Return Me._IS_NEW
            End Get
            Set(ByVal Value As String)
                Me._IS_NEW = Value
            End Set
        End Property

        <XmlElementAttribute("ROLE", Form:=Schema.XmlSchemaForm.Unqualified)> _
        Public Property ROLE() As String
            Get
                Return Me._ROLE
            End Get
            Set(ByVal Value As String)
                Me._ROLE = Value
            End Set
        End Property

        <XmlElementAttribute("NODE", Form:=Schema.XmlSchemaForm.Unqualified)> _
        Public Property NODE() As String
            Get
                Return Me._NODE
            End Get
            Set(ByVal Value As String)
                Me._NODE = Value
            End Set
        End Property

        <XmlElementAttribute("DEQUEUE_MODE", Form:=Schema.XmlSchemaForm.Unqualified)> _
        Public Property DEQUEUE_MODE() As String
            Get
                Return Me._DEQUEUE_MODE
            End Get
            Set(ByVal Value As String)
                Me._DEQUEUE_MODE = Value
            End Set
        End Property

        ''' <summary>
        ''' The quoted name and the property name are identical throughout these classes, but only
        ''' the quoted string governs the XML, so keep it matched letter for letter to the element
        ''' the other side sends.
        ''' </summary>
        <XmlElementAttribute("SAVEROLEREFONLY", Form:=Schema.XmlSchemaForm.Unqualified)> _
        Public Property SAVEROLEREFONLY() As String
            Get
                Return Me._SAVEROLEREFONLY
            End Get
            Set(ByVal Value As String)
                Me._SAVEROLEREFONLY = Value
            End Set
        End Property

        <XmlElementAttribute("ENQUEUE_MODE", Form:=Schema.XmlSchemaForm.Unqualified)> _
        Public Property ENQUEUE_MODE() As String
            Get
                Return Me._ENQUEUE_MODE
            End Get
            Set(ByVal Value As String)
                Me._ENQUEUE_MODE = Value
            End Set
        End Property
        'End VB Proxy

    End Class

    ''' <summary>
    ''' Typed list of RSZW_IPAR_TMPLSET rows; the storage is the List inherited from BExTable, and
    ''' every member below works on it directly, adding only the cast or parameter typing for this
    ''' row class.
    ''' </summary>
    <System.Serializable()> _
    Public Class RSZW_IPAR_TMPLSETTable
        Inherits BExTable
        ''' <summary>
        ''' Returns the row class as a Type object, so code that sees only the table, for instance
        ''' through reflection or when building a serializer, can learn what its rows are without
        ''' hard-coding the class.
        ''' </summary>
        Public Function GetElementType() As System.Type
            Return GetType(RSZW_IPAR_TMPLSET)
        End Function

        ''' <summary>
        ''' Builds a new empty row and returns it typed as Object, but does not store it; the caller
        ''' must cast it, fill it and pass it to Add or Insert for it to become part of the table.
        ''' </summary>
        Public Function CreateNewRow() As Object
            Return New RSZW_IPAR_TMPLSET
        End Function
        ''' <summary>
        ''' The getter narrows the stored entry with CType, so an entry of some other class placed
        ''' directly into List fails with InvalidCastException when read here, while an entry that
        ''' is Nothing comes back as Nothing.
        ''' </summary>
        Default Public Property Item(ByVal index As Integer) As RSZW_IPAR_TMPLSET
            Get
                Return CType(Me.List(index), RSZW_IPAR_TMPLSET)
            End Get
            Set(ByVal value As RSZW_IPAR_TMPLSET)
                ' Replaces the entry already at index rather than growing the list, so index must
                ' point at an existing row; assigning Nothing is allowed by the parameter type.
                Me.List(index) = value
            End Set
        End Property

        ''' <summary>
        ''' Returns the position the new row took, as reported by List.Add; with an appending list
        ''' that is the count before the call, so the first row added to an empty table returns 0.
        ''' </summary>
        Public Function Add(ByVal value As RSZW_IPAR_TMPLSET) As Integer
            Return Me.List.Add(value)
        End Function

        ''' <summary>
        ''' The entry at index and all entries after it move up by one place; an index equal to the
        ''' current count places the row at the end.
        ''' </summary>
        Public Sub Insert(ByVal index As Integer, ByVal value As RSZW_IPAR_TMPLSET)
            Me.List.Insert(index, value)
        End Sub

        ''' <summary>
        ''' Matching goes through Equals, which none of the row classes here overrides, so only the
        ''' very same instance is found; a different row object holding identical field values
        ''' yields -1.
        ''' </summary>
        Public Function IndexOf(ByVal value As RSZW_IPAR_TMPLSET) As Integer
            Return Me.List.IndexOf(value)
        End Function

        ''' <summary>
        ''' True only when this exact instance is stored, for the same reason IndexOf matches by
        ''' instance rather than by field values.
        ''' </summary>
        Public Function Contains(ByVal value As RSZW_IPAR_TMPLSET) As Boolean
            Return Me.List.Contains(value)
        End Function

        ''' <summary>
        ''' Removes the first entry that is this same instance; if one row object was added twice,
        ''' the later entry stays in the table.
        ''' </summary>
        Public Sub Remove(ByVal value As RSZW_IPAR_TMPLSET)
            Me.List.Remove(value)
        End Sub

        ''' <summary>
        ''' Copies every row into array beginning at position index, keeping list order; array must
        ''' have room for all rows from that position, so copying 3 rows at index 2 needs a length
        ''' of at least 5.
        ''' </summary>
        Public Sub CopyTo(ByVal array() As RSZW_IPAR_TMPLSET, ByVal index As Integer)
            Me.List.CopyTo(array, index)
        End Sub
    End Class

    ''' <summary>
    ''' Seven string fields for a different parameter set; it shares the TMPLID, FILENAME and
    ''' ENQUEUE_MODE element names with RSZW_IPAR_TMPLSET, yet the two classes are unrelated, so a
    ''' row of one cannot be stored in the other's table.
    ''' </summary>
    <System.Serializable()> _
    Public Class RSZW_IPAR_TMPLGET
        'Begin VB Proxy
        Private _TMPLID As String
        Private _FILENAME As String
        ''' <summary>
        ''' Like the flag-like fields below it, _WITH_BLOBS is plain text; setting it to "" still
        ''' writes an element, which a receiver may treat differently from leaving it as Nothing.
        ''' </summary>
        Private _WITH_BLOBS As String
        Private _ITEMLIB As String
        Private _ENQUEUE_MODE As String
        Private _CHECK_AUTH_ONLY As String
        ''' <summary>
        ''' _AS_COPY is independent of every other field; nothing here clears or sets it when TMPLID
        ''' or FILENAME changes.
        ''' </summary>
        Private _AS_COPY As String

        ''' <summary>
        ''' Same quoted name as TMPLID in RSZW_IPAR_TMPLSET, so a value written by either class
        ''' lands in an element with the same name and no namespace.
        ''' </summary>
        <XmlElementAttribute("TMPLID", Form:=Schema.XmlSchemaForm.Unqualified)> _
        Public Property TMPLID() As String
            Get
                Return Me._TMPLID
            End Get
            Set(ByVal Value As String)
                Me._TMPLID = Value
            End Set
        End Property

        <XmlElementAttribute("FILENAME", Form:=Schema.XmlSchemaForm.Unqualified)> _
        Public Property FILENAME() As String
            Get
                Return Me._FILENAME
            End Get
            Set(ByVal Value As String)
                Me._FILENAME = Value
            End Set
        End Property

        <XmlElementAttribute("WITH_BLOBS", Form:=Schema.XmlSchemaForm.Unqualified)> _
        Public Property WITH_BLOBS() As String
            Get
                Return Me._WITH_BLOBS
            End Get
            Set(ByVal Value As String)
                Me._WITH_BLOBS = Value
            End Set
        End Property

        <XmlElementAttribute("ITEMLIB", Form:=Schema.XmlSchemaForm.Unqualified)> _
        Public Property ITEMLIB() As String
            Get
                Return Me._ITEMLIB
            End Get
            Set(ByVal Value As String)
                Me._ITEMLIB = Value
            End Set
        End Property

        <XmlElementAttribute("ENQUEUE_MODE", Form:=Schema.XmlSchemaForm.Unqualified)> _
        Public Property ENQUEUE_MODE() As String
            Get
                Return Me._ENQUEUE_MODE
            End Get
            Set(ByVal Value As String)
                Me._ENQUEUE_MODE = Value
            End Set
        End Property

        <XmlElementAttribute("CHECK_AUTH_ONLY", Form:=Schema.XmlSchemaForm.Unqualified)> _
        Public Property CHECK_AUTH_ONLY() As String
            Get
                Return Me._CHECK_AUTH_ONLY
            End Get
            Set(ByVal Value As String)
                Me._CHECK_AUTH_ONLY = Value
            End Set
        End Property

        <XmlElementAttribute("AS_COPY", Form:=Schema.XmlSchemaForm.Unqualified)> _
        Public Property AS_COPY() As String
            Get
                Return Me._AS_COPY
            End Get
            Set(ByVal Value As String)
                Me._AS_COPY = Value
            End Set
        End Property
        'End VB Proxy

    End Class

    ''' <summary>
    ''' Same list shape as RSZW_IPAR_TMPLSETTable, but bound to RSZW_IPAR_TMPLGET; because every
    ''' parameter and result is typed, these members accept and return only that row class.
    ''' </summary>
    <System.Serializable()> _
    Public Class RSZW_IPAR_TMPLGETTable
        Inherits BExTable
        Public Function GetElementType() As System.Type
            Return GetType(RSZW_IPAR_TMPLGET)
        End Function

        ''' <summary>
        ''' Each call makes a separate instance and never hands out a shared one, so filling one
        ''' returned row cannot change another.
        ''' </summary>
        Public Function CreateNewRow() As Object
            Return New RSZW_IPAR_TMPLGET
        End Function
        Default Public Property Item(ByVal index As Integer) As RSZW_IPAR_TMPLGET
            Get
                ' Throws InvalidCastException if the slot holds an object of another class; an
                ' index outside the stored range fails in the underlying List before the cast
                ' runs.
                Return CType(Me.List(index), RSZW_IPAR_TMPLGET)
            End Get
            Set(ByVal value As RSZW_IPAR_TMPLGET)
                Me.List(index) = value
            End Set
        End Property

        Public Function Add(ByVal value As RSZW_IPAR_TMPLGET) As Integer
            ' The return value is the row's position, usable straight away with Item, e.g.
            ' table(table.Add(row)) gives back the same row.
            Return Me.List.Add(value)
        End Function

        Public Sub Insert(ByVal index As Integer, ByVal value As RSZW_IPAR_TMPLGET)
            Me.List.Insert(index, value)
        End Sub

        Public Function IndexOf(ByVal value As RSZW_IPAR_TMPLGET) As Integer
            Return Me.List.IndexOf(value)
        End Function

        Public Function Contains(ByVal value As RSZW_IPAR_TMPLGET) As Boolean
            Return Me.List.Contains(value)
        End Function

        Public Sub Remove(ByVal value As RSZW_IPAR_TMPLGET)
            Me.List.Remove(value)
        End Sub

        Public Sub CopyTo(ByVal array() As RSZW_IPAR_TMPLGET, ByVal index As Integer)
            Me.List.CopyTo(array, index)
        End Sub
    End Class

    ''' <summary>
    ''' Eleven string fields; like the other row classes it has no constructor logic, so every field
    ''' is Nothing until a caller sets it.
    ''' </summary>
    <System.Serializable()> _
    Public Class RSZW_IPAR_URLSET
        'Begin VB Proxy
        Private _TEXT As String
        Private _URL As String
        Private _ROLE As String
        Private _NODE As String
        Private _SAP_GUID As String
        Private _PATH_ROLE As String
        Private _TEXT_LONG As String
        ''' <summary>
        ''' Carried as a single opaque string, so any inner structure is built and read by the code
        ''' on either side, never by this class.
        ''' </summary>
        Private _PROPERTIES As String
        Private _IVIEW_TEXT As String
        Private _IVIEW_TECHNAME As String
        Private _OBJECT_TYPE As String

        <XmlElementAttribute("TEXT", Form:=Schema.XmlSchemaForm.Unqualified)> _
        Public Property TEXT() As String
            Get
                Return Me._TEXT
            End Get
            Set(ByVal Value As String)
                Me._TEXT = Value
            End Set
        End Property

        ''' <summary>
        ''' Stored as plain text with no URI parsing, so a malformed address passes through
        ''' untouched; XmlSerializer escapes characters such as &amp; and &lt; in the value when
        ''' writing the element.
        ''' </summary>
        <XmlElementAttribute("URL", Form:=Schema.XmlSchemaForm.Unqualified)> _
        Public Property URL() As String
            Get
                Return Me._URL
            End Get
            Set(ByVal Value As String)
                Me._URL = Value
            End Set
        End Property

        <XmlElementAttribute("ROLE", Form:=Schema.XmlSchemaForm.Unqualified)> _
        Public Property ROLE() As String
            Get
                Return Me._ROLE
            End Get
            Set(ByVal Value As String)
                Me._ROLE = Value
            End Set
        End Property

        <XmlElementAttribute("NODE", Form:=Schema.XmlSchemaForm.Unqualified)> _
        Public Property NODE() As String
            Get
                Return Me._NODE
            End Get
            Set(ByVal Value As String)
                Me._NODE = Value
            End Set
        End Property

        ''' <summary>
        ''' _SAP_GUID uses the same element name as the field of the same name in
        ''' RSZW_IPAR_OBJ_DELETE, but the two values are unrelated at runtime, and nothing copies
        ''' one into the other.
        ''' </summary>
        <XmlElementAttribute("SAP_GUID", Form:=Schema.XmlSchemaForm.Unqualified)> _
        Public Property SAP_GUID() As String
            Get
                Return Me._SAP_GUID
            End Get
            Set(ByVal Value As String)
                Me._SAP_GUID = Value
            End Set
        End Property

        <XmlElementAttribute("PATH_ROLE", Form:=Schema.XmlSchemaForm.Unqualified)> _
        Public Property PATH_ROLE() As String
            Get
                Return Me._PATH_ROLE
            End Get
            Set(ByVal Value As String)
                Me._PATH_ROLE = Value
            End Set
        End Property

        <XmlElementAttribute("TEXT_LONG", Form:=Schema.XmlSchemaForm.Unqualified)> _
        Public Property TEXT_LONG() As String
            Get
                Return Me._TEXT_LONG
            End Get
            Set(ByVal Value As String)
                Me._TEXT_LONG = Value
            End Set
        End Property

        <XmlElementAttribute("PROPERTIES", Form:=Schema.XmlSchemaForm.Unqualified)> _
        Public Property PROPERTIES() As String
            Get
                Return Me._PROPERTIES
            End Get
            Set(ByVal Value As String)
                Me._PROPERTIES = Value
            End Set
        End Property

        <XmlElementAttribute("IVIEW_TEXT", Form:=Schema.XmlSchemaForm.Unqualified)> _
        Public Property IVIEW_TEXT() As String
            Get
                Return Me._IVIEW_TEXT
            End Get
            Set(ByVal Value As String)
                Me._IVIEW_TEXT = Value
            End Set
        End Property

        <XmlElementAttribute("IVIEW_TECHNAME", Form:=Schema.XmlSchemaForm.Unqualified)> _
        Public Property IVIEW_TECHNAME() As String
            Get
                Return Me._IVIEW_TECHNAME
            End Get
            Set(ByVal Value As String)
                Me._IVIEW_TECHNAME = Value
            End Set
        End Property

        <XmlElementAttribute("OBJECT_TYPE", Form:=Schema.XmlSchemaForm.Unqualified)> _
        Public Property OBJECT_TYPE() As String
            Get
                Return Me._OBJECT_TYPE
            End Get
            Set(ByVal Value As String)
                Me._OBJECT_TYPE = Value
            End Set
        End Property
        'End VB Proxy

    End Class

    ''' <summary>
    ''' Typed list for RSZW_IPAR_URLSET rows, with the same forwarding members and the same
    ''' instance-based matching as the other Table classes here.
    ''' </summary>
    <System.Serializable()> _
    Public Class RSZW_IPAR_URLSETTable
        Inherits BExTable
        Public Function GetElementType() As System.Type
            Return GetType(RSZW_IPAR_URLSET)
        End Function

        ''' <summary>
        ''' Returns Object, so a caller holding the concrete table should cast to RSZW_IPAR_URLSET
        ''' before setting properties; the row starts with all eleven fields set to Nothing.
        ''' </summary>
        Public Function CreateNewRow() As Object
            Return New RSZW_IPAR_URLSET
        End Function
        Default Public Property Item(ByVal index As Integer) As RSZW_IPAR_URLSET
            Get
                Return CType(Me.List(index), RSZW_IPAR_URLSET)
            End Get
            Set(ByVal value As RSZW_IPAR_URLSET)
                Me.List(index) = value
            End Set
        End Property

        Public Function Add(ByVal value As RSZW_IPAR_URLSET) As Integer
            Return Me.List.Add(value)
        End Function

        Public Sub Insert(ByVal index As Integer, ByVal value As RSZW_IPAR_URLSET)
            Me.List.Insert(index, value)
        End Sub

        Public Function IndexOf(ByVal value As RSZW_IPAR_URLSET) As Integer
            Return Me.List.IndexOf(value)
        End Function

        Public Function Contains(ByVal value As RSZW_IPAR_URLSET) As Boolean
            Return Me.List.Contains(value)
        End Function

        ''' <summary>
        ''' Removing a row does not clear its fields; the same object can be added again and will
        ''' carry its old values.
        ''' </summary>
        Public Sub Remove(ByVal value As RSZW_IPAR_URLSET)
            Me.List.Remove(value)
        End Sub

        Public Sub CopyTo(ByVal array() As RSZW_IPAR_URLSET, ByVal index As Integer)
            Me.List.CopyTo(array, index)
        End Sub
    End Class

    ''' <summary>
    ''' Twenty-two string fields, the largest row here; the search, date and parent fields have no
    ''' dependencies on one another in this class, so any subset may be set and only the fields that
    ''' are set are written.
    ''' </summary>
    <System.Serializable()> _
    Public Class RSZW_IPAR_OOBJGET
        'Begin VB Proxy
        Private _OBJVIEW As String
        Private _PARENTID As String
        Private _OBJID As String
        Private _OBJTYPE As String
        Private _AUTH As String
        Private _RES_AS_TREE As String
        Private _RES_WITH_AUTH As String
        Private _RES_WITH_PATH As String
        ''' <summary>
        ''' Every field in this class is a String, so a number must be turned into text by the
        ''' caller; for example 10 is stored as "10" and written as
        ''' &lt;HISTLEN&gt;10&lt;/HISTLEN&gt;.
        ''' </summary>
        Private _HISTLEN As String
        ''' <summary>
        ''' "" and Nothing serialize differently: "" writes &lt;SEARCH_STRING /&gt;, while Nothing
        ''' writes no element, which matters if the receiver treats an empty search differently from
        ''' no search.
        ''' </summary>
        Private _SEARCH_STRING As String
        Private _SEARCH_IN_TEXT As String
        Private _SEARCH_IN_KEY As String
        Private _SEARCH_START_NODE As String
        Private _SEARCH_CREATED As String
        Private _SEARCH_LASTMOD As String
        Private _USERNAME As String
        Private _TIMEINTERVAL As String
        ''' <summary>
        ''' Date values are strings here as well, so their format is whatever the caller supplies;
        ''' no parsing or range check happens, and a from value later than the to value is not
        ''' rejected.
        ''' </summary>
        Private _DATEFROMEXT As String
        Private _DATETOEXT As String
        Private _PARENT_OBJ_NAME As String
        Private _PARENT_OBJ_TYPE As String
        Private _OPEN_MODE As String

        ''' <summary>
        ''' Element name fixed by the attribute; with Unqualified form the element carries no
        ''' namespace prefix even when the enclosing document declares a default namespace for its
        ''' root.
        ''' </summary>
        <XmlElementAttribute("OBJVIEW", Form:=Schema.XmlSchemaForm.Unqualified)> _
        Public Property OBJVIEW() As String
            Get
                Return Me._OBJVIEW
            End Get
            Set(ByVal Value As String)
                Me._OBJVIEW = Value
            End Set
        End Property

        <XmlElementAttribute("PARENTID", Form:=Schema.XmlSchemaForm.Unqualified)> _
        Public Property PARENTID() As String
            Get
                Return Me._PARENTID
            End Get
            Set(ByVal Value As String)
                Me._PARENTID = Value
            End Set
        End Property

        <XmlElementAttribute("OBJID", Form:=Schema.XmlSchemaForm.Unqualified)> _
        Public Property OBJID() As String
            Get
                Return Me._OBJID
            End Get
            Set(ByVal Value As String)
                Me._OBJID = Value
            End Set
        End Property

        <XmlElementAttribute("OBJTYPE", Form:=Schema.XmlSchemaForm.Unqualified)> _
        Public Property OBJTYPE() As String
            Get
                Return Me._OBJTYPE
            End Get
            Set(ByVal Value As String)
                Me._OBJTYPE = Value
            End Set
        End Property

        <XmlElementAttribute("AUTH", Form:=Schema.XmlSchemaForm.Unqualified)> _
        Public Property AUTH() As String
            Get
                Return Me._AUTH
            End Get
            Set(ByVal Value As String)
                Me._AUTH = Value
            End Set
        End Property

        <XmlElementAttribute("RES_AS_TREE", Form:=Schema.XmlSchemaForm.Unqualified)> _
        Public Property RES_AS_TREE() As String
            Get
                Return Me._RES_AS_TREE
            End Get
            Set(ByVal Value As String)
                Me._RES_AS_TREE = Value
            End Set
        End Property

        <XmlElementAttribute("RES_WITH_AUTH", Form:=Schema.XmlSchemaForm.Unqualified)> _
        Public Property RES_WITH_AUTH() As String
            Get
                Return Me._RES_WITH_AUTH
            End Get
            Set(ByVal Value As String)
                Me._RES_WITH_AUTH = Value
            End Set
        End Property

        <XmlElementAttribute("RES_WITH_PATH", Form:=Schema.XmlSchemaForm.Unqualified)> _
        Public Property RES_WITH_PATH() As String
            Get
                Return Me._RES_WITH_PATH
            End Get
            Set(ByVal Value As String)
                Me._RES_WITH_PATH = Value
            End Set
        End Property

        <XmlElementAttribute("HISTLEN", Form:=Schema.XmlSchemaForm.Unqualified)> _
        Public Property HISTLEN() As String
            Get
                Return Me._HISTLEN
            End Get
            Set(ByVal Value As String)
                Me._HISTLEN = Value
            End Set
        End Property

        <XmlElementAttribute("SEARCH_STRING", Form:=Schema.XmlSchemaForm.Unqualified)> _
        Public Property SEARCH_STRING() As String
            Get
                Return Me._SEARCH_STRING
            End Get
            Set(ByVal Value As String)
                Me._SEARCH_STRING = Value
            End Set
        End Property

        <XmlElementAttribute("SEARCH_IN_TEXT", Form:=Schema.XmlSchemaForm.Unqualified)> _
        Public Property SEARCH_IN_TEXT() As String
            Get
                Return Me._SEARCH_IN_TEXT
            End Get
            Set(ByVal Value As String)
                Me._SEARCH_IN_TEXT = Value
            End Set
        End Property

        <XmlElementAttribute("SEARCH_IN_KEY", Form:=Schema.XmlSchemaForm.Unqualified)> _
        Public Property SEARCH_IN_KEY() As String
            Get
                Return Me._SEARCH_IN_KEY
            End Get
            Set(ByVal Value As String)
                Me._SEARCH_IN_KEY = Value
            End Set
        End Property

        <XmlElementAttribute("SEARCH_START_NODE", Form:=Schema.XmlSchemaForm.Unqualified)> _
        Public Property SEARCH_START_NODE() As String
            Get
                Return Me._SEARCH_START_NODE
            End Get
            Set(ByVal Value As String)
                Me._SEARCH_START_NODE = Value
            End Set
        End Property

        <XmlElementAttribute("SEARCH_CREATED", Form:=Schema.XmlSchemaForm.Unqualified)> _
        Public Property SEARCH_CREATED() As String
            Get
                Return Me._SEARCH_CREATED
            End Get
            Set(ByVal Value As String)
                Me._SEARCH_CREATED = Value
            End Set
        End Property

        <XmlElementAttribute("SEARCH_LASTMOD", Form:=Schema.XmlSchemaForm.Unqualified)> _
        Public Property SEARCH_LASTMOD() As String
            Get
                Return Me._SEARCH_LASTMOD
            End Get
            Set(ByVal Value As String)
                Me._SEARCH_LASTMOD = Value
            End Set
        End Property

        ''' <summary>
        ''' Text is stored as given, including case and any spaces around it; if trimming or
        ''' upper-casing is needed, the caller must do it before setting the value.
        ''' </summary>
        <XmlElementAttribute("USERNAME", Form:=Schema.XmlSchemaForm.Unqualified)> _
        Public Property USERNAME() As String
            Get
                Return Me._USERNAME
            End Get
            Set(ByVal Value As String)
                Me._USERNAME = Value
            End Set
        End Property

        <XmlElementAttribute("TIMEINTERVAL", Form:=Schema.XmlSchemaForm.Unqualified)> _
        Public Property TIMEINTERVAL() As String
            Get
                Return Me._TIMEINTERVAL
            End Get
            Set(ByVal Value As String)
                Me._TIMEINTERVAL = Value
            End Set
        End Property

        <XmlElementAttribute("DATEFROMEXT", Form:=Schema.XmlSchemaForm.Unqualified)> _
        Public Property DATEFROMEXT() As String
            Get
                Return Me._DATEFROMEXT
            End Get
            Set(ByVal Value As String)
                Me._DATEFROMEXT = Value
            End Set
        End Property

        <XmlElementAttribute("DATETOEXT", Form:=Schema.XmlSchemaForm.Unqualified)> _
        Public Property DATETOEXT() As String
            Get
                Return Me._DATETOEXT
            End Get
            Set(ByVal Value As String)
                Me._DATETOEXT = Value
            End Set
        End Property

        <XmlElementAttribute("PARENT_OBJ_NAME", Form:=Schema.XmlSchemaForm.Unqualified)> _
        Public Property PARENT_OBJ_NAME() As String
            Get
                Return Me._PARENT_OBJ_NAME
            End Get
            Set(ByVal Value As String)
                Me._PARENT_OBJ_NAME = Value
            End Set
        End Property

        <XmlElementAttribute("PARENT_OBJ_TYPE", Form:=Schema.XmlSchemaForm.Unqualified)> _
        Public Property PARENT_OBJ_TYPE() As String
            Get
                Return Me._PARENT_OBJ_TYPE
            End Get
            Set(ByVal Value As String)
                Me._PARENT_OBJ_TYPE = Value
            End Set
        End Property

        <XmlElementAttribute("OPEN_MODE", Form:=Schema.XmlSchemaForm.Unqualified)> _
        Public Property OPEN_MODE() As String
            Get
                Return Me._OPEN_MODE
            End Get
            Set(ByVal Value As String)
                Me._OPEN_MODE = Value
            End Set
        End Property
        'End VB Proxy

    End Class

    ''' <summary>
    ''' Typed list of RSZW_IPAR_OOBJGET rows; a table may hold several rows, and nothing here makes
    ''' their field values unique.
    ''' </summary>
    <System.Serializable()> _
    Public Class RSZW_IPAR_OOBJGETTable
        Inherits BExTable
        Public Function GetElementType() As System.Type
            Return GetType(RSZW_IPAR_OOBJGET)
        End Function

        Public Function CreateNewRow() As Object
            Return New RSZW_IPAR_OOBJGET
        End Function
        ''' <summary>
        ''' Get and set use the same zero-based index as the inherited List, so the first row is
        ''' table(0).
        ''' </summary>
        Default Public Property Item(ByVal index As Integer) As RSZW_IPAR_OOBJGET
            Get
                Return CType(Me.List(index), RSZW_IPAR_OOBJGET)
            End Get
            Set(ByVal value As RSZW_IPAR_OOBJGET)
                Me.List(index) = value
            End Set
        End Property

        Public Function Add(ByVal value As RSZW_IPAR_OOBJGET) As Integer
            Return Me.List.Add(value)
        End Function

        Public Sub Insert(ByVal index As Integer, ByVal value As RSZW_IPAR_OOBJGET)
            Me.List.Insert(index, value)
        End Sub

        Public Function IndexOf(ByVal value As RSZW_IPAR_OOBJGET) As Integer
            Return Me.List.IndexOf(value)
        End Function

        Public Function Contains(ByVal value As RSZW_IPAR_OOBJGET) As Boolean
            Return Me.List.Contains(value)
        End Function

        Public Sub Remove(ByVal value As RSZW_IPAR_OOBJGET)
            Me.List.Remove(value)
        End Sub

        Public Sub CopyTo(ByVal array() As RSZW_IPAR_OOBJGET, ByVal index As Integer)
            Me.List.CopyTo(array, index)
        End Sub
    End Class

    ''' <summary>
    ''' Three-field row; apart from sharing the TMPLID element name with the template rows above, it
    ''' has no link to them.
    ''' </summary>
    <System.Serializable()> _
    Public Class RSZW_IPAR_TMPLINFOGET
        'Begin VB Proxy
        Private _TMPLID As String
        ''' <summary>
        ''' The quoted element name on the property below must match the one the other side uses,
        ''' letter for letter, because XmlSerializer matches elements by exact name and skips any it
        ''' does not recognise.
        ''' </summary>
        Private _CHECK_EXISTANCE As String
        Private _READ_TMPLDATA As String

        <XmlElementAttribute("TMPLID", Form:=Schema.XmlSchemaForm.Unqualified)> _
        Public Property TMPLID() As String
            Get
                Return Me._TMPLID
            End Get
            Set(ByVal Value As String)
                Me._TMPLID = Value
            End Set
        End Property

        <XmlElementAttribute("CHECK_EXISTANCE", Form:=Schema.XmlSchemaForm.Unqualified)> _
        Public Property CHECK_EXISTANCE() As String
            Get
                Return Me._CHECK_EXISTANCE
            End Get
            Set(ByVal Value As String)
                Me._CHECK_EXISTANCE = Value
            End Set
        End Property

        <XmlElementAttribute("READ_TMPLDATA", Form:=Schema.XmlSchemaForm.Unqualified)> _
        Public Property READ_TMPLDATA() As String
            Get
                Return Me._READ_TMPLDATA
            End Get
            Set(ByVal Value As String)
                Me._READ_TMPLDATA = Value
            End Set
        End Property
        'End VB Proxy

    End Class

    ''' <summary>
    ''' Typed list for RSZW_IPAR_TMPLINFOGET rows, the same forwarding wrapper as the other Table
    ''' classes, bound to this row class.
    ''' </summary>
    <System.Serializable()> _
    Public Class RSZW_IPAR_TMPLINFOGETTable
        Inherits BExTable
        Public Function GetElementType() As System.Type
            Return GetType(RSZW_IPAR_TMPLINFOGET)
        End Function

        ''' <summary>
        ''' A new row has TMPLID, CHECK_EXISTANCE and READ_TMPLDATA all set to Nothing, so
        ''' serializing it unchanged writes no child elements.
        ''' </summary>
        Public Function CreateNewRow() As Object
            Return New RSZW_IPAR_TMPLINFOGET
        End Function
        Default Public Property Item(ByVal index As Integer) As RSZW_IPAR_TMPLINFOGET
            Get
                Return CType(Me.List(index), RSZW_IPAR_TMPLINFOGET)
            End Get
            Set(ByVal value As RSZW_IPAR_TMPLINFOGET)
                Me.List(index) = value
            End Set
        End Property

        Public Function Add(ByVal value As RSZW_IPAR_TMPLINFOGET) As Integer
            Return Me.List.Add(value)
        End Function

        Public Sub Insert(ByVal index As Integer, ByVal value As RSZW_IPAR_TMPLINFOGET)
            Me.List.Insert(index, value)
        End Sub

        Public Function IndexOf(ByVal value As RSZW_IPAR_TMPLINFOGET) As Integer
            Return Me.List.IndexOf(value)
        End Function

        Public Function Contains(ByVal value As RSZW_IPAR_TMPLINFOGET) As Boolean
            Return Me.List.Contains(value)
        End Function

        Public Sub Remove(ByVal value As RSZW_IPAR_TMPLINFOGET)
            Me.List.Remove(value)
        End Sub

        Public Sub CopyTo(ByVal array() As RSZW_IPAR_TMPLINFOGET, ByVal index As Integer)
            Me.List.CopyTo(array, index)
        End Sub
    End Class

    ''' <summary>
    ''' Single-field row; with FOLDER unset it serializes to an element with no children, and with
    ''' FOLDER = "" it holds one empty &lt;FOLDER /&gt; child.
    ''' </summary>
    <System.Serializable()> _
    Public Class RSZW_IPAR_STYLESH
        'Begin VB Proxy
        Private _FOLDER As String

        <XmlElementAttribute("FOLDER", Form:=Schema.XmlSchemaForm.Unqualified)> _
        Public Property FOLDER() As String
            Get
                Return Me._FOLDER
            End Get
            Set(ByVal Value As String)
                Me._FOLDER = Value
            End Set
        End Property
        'End VB Proxy

    End Class

    ''' <summary>
    ''' Typed list for RSZW_IPAR_STYLESH rows; even a one-field row gets the full set of list
    ''' members, so code that walks every table can treat this one like the rest.
    ''' </summary>
    <System.Serializable()> _
    Public Class RSZW_IPAR_STYLESHTable
        Inherits BExTable
        Public Function GetElementType() As System.Type
            Return GetType(RSZW_IPAR_STYLESH)
        End Function

        Public Function CreateNewRow() As Object
            Return New RSZW_IPAR_STYLESH
        End Function
        Default Public Property Item(ByVal index As Integer) As RSZW_IPAR_STYLESH
            Get
                Return CType(Me.List(index), RSZW_IPAR_STYLESH)
            End Get
            Set(ByVal value As RSZW_IPAR_STYLESH)
                Me.List(index) = value
            End Set
        End Property

        ''' <summary>
        ''' Nothing stops the same row instance from being added more than once; each Add stores
        ''' another reference to the same object.
        ''' </summary>
        Public Function Add(ByVal value As RSZW_IPAR_STYLESH) As Integer
            Return Me.List.Add(value)
        End Function

        Public Sub Insert(ByVal index As Integer, ByVal value As RSZW_IPAR_STYLESH)
            Me.List.Insert(index, value)
        End Sub

        Public Function IndexOf(ByVal value As RSZW_IPAR_STYLESH) As Integer
            Return Me.List.IndexOf(value)
        End Function

        Public Function Contains(ByVal value As RSZW_IPAR_STYLESH) As Boolean
            Return Me.List.Contains(value)
        End Function

        Public Sub Remove(ByVal value As RSZW_IPAR_STYLESH)
            Me.List.Remove(value)
        End Sub

        Public Sub CopyTo(ByVal array() As RSZW_IPAR_STYLESH, ByVal index As Integer)
            Me.List.CopyTo(array, index)
        End Sub
    End Class

    ''' <summary>
    ''' Seventeen string fields; it reuses the ROLE, NODE, SAP_GUID, URL and FOLDER element names
    ''' found in other rows, but as a separate class its values are never shared with theirs.
    ''' </summary>
    <System.Serializable()> _
    Public Class RSZW_IPAR_OBJ_DELETE
        'Begin VB Proxy
        Private _ROLE As String
        Private _NODE As String
        Private _SAP_GUID As String
        Private _WITH_ALL_REF As String
        ''' <summary>
        ''' Nothing in the class makes the object-kind fields from _WORKBOOK through _ITEM_LIBRARY
        ''' exclusive; several may be set on one row and each set one is written as its own element.
        ''' </summary>
        Private _WORKBOOK As String
        Private _URL As String
        Private _FOLDER As String
        Private _DOCUMENT As String
        Private _SHORTCUT As String
        Private _WEB_REPORT As String
        Private _QUERY As String
        Private _INFOSET_QUERY As String
        Private _CRYSTAL_REPORT As String
        Private _MINIAPP As String
        Private _TRANSACTION As String
        Private _TEMPLATE As String
        Private _ITEM_LIBRARY As String

        <XmlElementAttribute("ROLE", Form:=Schema.XmlSchemaForm.Unqualified)> _
        Public Property ROLE() As String
            Get
                Return Me._ROLE
            End Get
            Set(ByVal Value As String)
                Me._ROLE = Value
            End Set
        End Property

        <XmlElementAttribute("NODE", Form:=Schema.XmlSchemaForm.Unqualified)> _
        Public Property NODE() As String
            Get
                Return Me._NODE
            End Get
            Set(ByVal Value As String)
                Me._NODE = Value
            End Set
        End Property

        <XmlElementAttribute("SAP_GUID", Form:=Schema.XmlSchemaForm.Unqualified)> _
        Public Property SAP_GUID() As String
            Get
                Return Me._SAP_GUID
            End Get
            Set(ByVal Value As String)
                Me._SAP_GUID = Value
            End Set
        End Property

        ''' <summary>
        ''' Like the other fields it is free text; "X", "true" or "" are all accepted unchanged, so
        ''' the caller must know which value the receiver acts on.
        ''' </summary>
        <XmlElementAttribute("WITH_ALL_REF", Form:=Schema.XmlSchemaForm.Unqualified)> _
        Public Property WITH_ALL_REF() As String
            Get
                Return Me._WITH_ALL_REF
            End Get
            Set(ByVal Value As String)
                Me._WITH_ALL_REF = Value
            End Set
        End Property

        <XmlElementAttribute("WORKBOOK", Form:=Schema.XmlSchemaForm.Unqualified)> _
        Public Property WORKBOOK() As String
            Get
                Return Me._WORKBOOK
            End Get
            Set(ByVal Value As String)
                Me._WORKBOOK = Value
            End Set
        End Property

        <XmlElementAttribute("URL", Form:=Schema.XmlSchemaForm.Unqualified)> _
        Public Property URL() As String
            Get
                Return Me._URL
            End Get
            Set(ByVal Value As String)
                Me._URL = Value
            End Set
        End Property

        <XmlElementAttribute("FOLDER", Form:=Schema.XmlSchemaForm.Unqualified)> _
        Public Property FOLDER() As String
            Get
                Return Me._FOLDER
            End Get
            Set(ByVal Value As String)
                Me._FOLDER = Value
            End Set
        End Property

        <XmlElementAttribute("DOCUMENT", Form:=Schema.XmlSchemaForm.Unqualified)> _
        Public Property DOCUMENT() As String
            Get
                Return Me._DOCUMENT
            End Get
            Set(ByVal Value As String)
                Me._DOCUMENT = Value
            End Set
        End Property

        <XmlElementAttribute("SHORTCUT", Form:=Schema.XmlSchemaForm.Unqualified)> _
        Public Property SHORTCUT() As String
            Get
                Return Me._SHORTCUT
            End Get
            Set(ByVal Value As String)
                Me._SHORTCUT = Value
            End Set
        End Property

        <XmlElementAttribute("WEB_REPORT", Form:=Schema.XmlSchemaForm.Unqualified)> _
        Public Property WEB_REPORT() As String
            Get
                Return Me._WEB_REPORT
            End Get
            Set(ByVal Value As String)
                Me._WEB_REPORT = Value
            End Set
        End Property

        <XmlElementAttribute("QUERY", Form:=Schema.XmlSchemaForm.Unqualified)> _
        Public Property QUERY() As String
            Get
                Return Me._QUERY
            End Get
            Set(ByVal Value As String)
                Me._QUERY = Value
            End Set
        End Property

        <XmlElementAttribute("INFOSET_QUERY", Form:=Schema.XmlSchemaForm.Unqualified)> _
        Public Property INFOSET_QUERY() As String
            Get
                Return Me._INFOSET_QUERY
            End Get
            Set(ByVal Value As String)
                Me._INFOSET_QUERY = Value
            End Set
        End Property

        <XmlElementAttribute("CRYSTAL_REPORT", Form:=Schema.XmlSchemaForm.Unqualified)> _
        Public Property CRYSTAL_REPORT() As String
            Get
                Return Me._CRYSTAL_REPORT
            End Get
            Set(ByVal Value As String)
                Me._CRYSTAL_REPORT = Value
            End Set
        End Property

        <XmlElementAttribute("MINIAPP", Form:=Schema.XmlSchemaForm.Unqualified)> _
        Public Property MINIAPP() As String
            Get
                Return Me._MINIAPP
            End Get
            Set(ByVal Value As String)
                Me._MINIAPP = Value
            End Set
        End Property

        <XmlElementAttribute("TRANSACTION", Form:=Schema.XmlSchemaForm.Unqualified)> _
        Public Property TRANSACTION() As String
            Get
                Return Me._TRANSACTION
            End Get
            Set(ByVal Value As String)
                Me._TRANSACTION = Value
            End Set
        End Property

        <XmlElementAttribute("TEMPLATE", Form:=Schema.XmlSchemaForm.Unqualified)> _
        Public Property TEMPLATE() As String
            Get
                Return Me._TEMPLATE
            End Get
            Set(ByVal Value As String)
                Me._TEMPLATE = Value
            End Set
        End Property

        <XmlElementAttribute("ITEM_LIBRARY", Form:=Schema.XmlSchemaForm.Unqualified)> _
        Public Property ITEM_LIBRARY() As String
            Get
                Return Me._ITEM_LIBRARY
            End Get
            Set(ByVal Value As String)
                Me._ITEM_LIBRARY = Value
            End Set
        End Property
        'End VB Proxy

    End Class

    ''' <summary>
    ''' Typed list for RSZW_IPAR_OBJ_DELETE rows; as with the other tables, order is insertion order
    ''' unless Insert places a row earlier.
    ''' </summary>
    <System.Serializable()> _
    Public Class RSZW_IPAR_OBJ_DELETETable
        Inherits BExTable
        Public Function GetElementType() As System.Type
            Return GetType(RSZW_IPAR_OBJ_DELETE)
        End Function

        Public Function CreateNewRow() As Object
            Return New RSZW_IPAR_OBJ_DELETE
        End Function
        ''' <summary>
        ''' The setter replaces the reference in that slot, so the old row object stays intact and
        ''' usable if other code still holds it.
        ''' </summary>
        Default Public Property Item(ByVal index As Integer) As RSZW_IPAR_OBJ_DELETE
            Get
                Return CType(Me.List(index), RSZW_IPAR_OBJ_DELETE)
            End Get
            Set(ByVal value As RSZW_IPAR_OBJ_DELETE)
                Me.List(index) = value
            End Set
        End Property

        Public Function Add(ByVal value As RSZW_IPAR_OBJ_DELETE) As Integer
            Return Me.List.Add(value)
        End Function

        Public Sub Insert(ByVal index As Integer, ByVal value As RSZW_IPAR_OBJ_DELETE)
            Me.List.Insert(index, value)
        End Sub

        Public Function IndexOf(ByVal value As RSZW_IPAR_OBJ_DELETE) As Integer
            Return Me.List.IndexOf(value)
        End Function

        ''' <summary>
        ''' Two rows built separately with the same ROLE and NODE are still distinct here, since
        ''' matching is by instance, not by field values.
        ''' </summary>
        Public Function Contains(ByVal value As RSZW_IPAR_OBJ_DELETE) As Boolean
            Return Me.List.Contains(value)
        End Function

        Public Sub Remove(ByVal value As RSZW_IPAR_OBJ_DELETE)
            Me.List.Remove(value)
        End Sub

        ''' <summary>
        ''' Copies references, not new rows, so changing a field through the array also changes the
        ''' row still held in the table.
        ''' </summary>
        Public Sub CopyTo(ByVal array() As RSZW_IPAR_OBJ_DELETE, ByVal index As Integer)
            Me.List.CopyTo(array, index)
        End Sub
    End Class

End Namespace
