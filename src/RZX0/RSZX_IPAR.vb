' Defines parameter records made only of string properties. Every record except the final one has
' a matching table class that gives typed access to a List inherited from BExTable. A caller
' builds a row with New or with the table's CreateNewRow, sets its properties, and appends it with
' Add or Insert. Reads come back through the default Item property, which casts each stored
' element to the row type. Each property's XmlElement attribute makes XmlSerializer write it as an
' unqualified child element named after the property. No property validates or changes its value.
Namespace com.sap.bi.et.Communication.RZX0

    ''' <summary>
    ''' A row with a single property. A new instance holds Nothing in IOBJNM. XmlSerializer leaves
    ''' out a string element whose value is Nothing, so an unset row serializes as an element with
    ''' no children.
    ''' </summary>
    <Serializable()> _
    Public Class RSZX_IPAR_GEO_COORD_GET

        ''' <summary>
        ''' Backing field for IOBJNM. Serializable lets runtime serializers copy this private field
        ''' directly, while XmlSerializer reads and writes it only through the public property.
        ''' </summary>
        Private _IOBJNM As String

          ''' <summary>
          ''' Form Unqualified places the IOBJNM element in no namespace, whatever namespace its
          ''' parent element carries. Every other property in this namespace uses the same setting.
          ''' </summary>
          <System.Xml.Serialization.XmlElement(Form:=Xml.Schema.XmlSchemaForm.Unqualified)> _
        Public Property IOBJNM() As String
            Get
                Return _IOBJNM
            End Get
            Set(ByVal Value As String)
                ' The value is stored exactly as given, whether it is an empty string, Nothing or
                ' any length of text. A length or format rule has to be applied before this setter
                ' is called.
                _IOBJNM = Value
            End Set
        End Property

    End Class

    ''' <summary>
    ''' Typed table of GEO rows. Every member except the constructor forwards to the List inherited
    ''' from BExTable, with its parameter or return type narrowed to RSZX_IPAR_GEO_COORD_GET so that
    ''' callers handle rows instead of Object.
    ''' </summary>
    <Serializable()> _
    Public Class RSZX_IPAR_GEO_COORD_GETTable
        Inherits BExTable

        ''' <summary>
        ''' A public parameterless constructor lets the table be created with New. XmlSerializer
        ''' needs such a constructor to build the collection while reading.
        ''' </summary>
        Public Sub New()
        End Sub

        ''' <summary>
        ''' Returns the row type held by this table, so a caller can learn the element type without
        ''' naming the class. Because it is declared with Overloads and not Overrides, a
        ''' same-signature base member is hidden, not overridden, and the declared type of the
        ''' reference decides which one runs.
        ''' </summary>
        Public Overloads Function GetElementType() As System.Type
            Return GetType(RSZX_IPAR_GEO_COORD_GET)
        End Function

        ''' <summary>
        ''' Builds a fresh row with every property Nothing. The row is not added to the table, so
        ''' the caller must still pass it to Add or Insert, or it is lost.
        ''' </summary>
        Public Overloads Function CreateNewRow() As Object
            Return New RSZX_IPAR_GEO_COORD_GET
        End Function

        ''' <summary>
        ''' Default property, so table(i) reads or replaces a row directly. CType raises
        ''' InvalidCastException if an element of another non-null type reached the list through an
        ''' untyped path; a Nothing element comes back as Nothing.
        ''' </summary>
        Default Public Overloads Property Item(ByVal index As Integer) As RSZX_IPAR_GEO_COORD_GET
            Get
                Return CType(List.Item(index), RSZX_IPAR_GEO_COORD_GET)
            End Get
            Set(ByVal Value As RSZX_IPAR_GEO_COORD_GET)
                ' Replaces the element at index in place, so Count does not change and no later
                ' row moves.
                List.Item(index) = Value
            End Set
        End Property

        ''' <summary>
        ''' Appends at the end and returns the index the new row now occupies. For example, adding
        ''' to a table that already holds two rows returns 2.
        ''' </summary>
        Public Overloads Function Add(ByVal value As RSZX_IPAR_GEO_COORD_GET) As Integer
            Return (List.Add(value))
        End Function

        ''' <summary>
        ''' Places the row before the element currently at index and shifts later rows up by one.
        ''' Inserting x at 0 into [a, b] gives [x, a, b]. Valid indexes run from 0 to Count, and
        ''' Count appends.
        ''' </summary>
        Public Overloads Sub Insert(ByVal index As Integer, ByVal value As RSZX_IPAR_GEO_COORD_GET)
            List.Insert(index, value)
        End Sub

        ''' <summary>
        ''' Matches with Equals. The row class does not override Equals, so matching is by
        ''' reference: a separate row holding identical property values returns -1.
        ''' </summary>
        Public Overloads Function IndexOf(ByVal value As RSZX_IPAR_GEO_COORD_GET) As Integer
            Return (List.IndexOf(value))
        End Function

        ''' <summary>
        ''' Uses the same reference match as IndexOf, so it returns True only for the exact instance
        ''' that was added, not for a copy with equal values.
        ''' </summary>
        Public Overloads Function Contains(ByVal value As RSZX_IPAR_GEO_COORD_GET) As Boolean
            Return (List.Contains(value))
        End Function

        ''' <summary>
        ''' Removes the first position that holds this same instance. Other rows with equal values
        ''' stay in the table.
        ''' </summary>
        Public Overloads Sub Remove(ByVal value As RSZX_IPAR_GEO_COORD_GET)
            List.Remove(value)
        End Sub

        ''' <summary>
        ''' Copies rows into array starting at array(index). For example, three rows copied at index
        ''' 1 fill positions 1 to 3, so the array needs a length of at least 4.
        ''' </summary>
        Public Overloads Sub CopyTo(ByVal array() As RSZX_IPAR_GEO_COORD_GET, ByVal index As Integer)
            List.CopyTo(array, index)
        End Sub

    End Class

    ''' <summary>
    ''' Eight string properties that this code does not link in any way. Setting DATETO leaves
    ''' DATETO_EXT untouched, and IOBJVL and IOBJVL_EXT are likewise stored separately, so the
    ''' caller fills in each pair.
    ''' </summary>
    <Serializable()> _
    Public Class RSZX_IPAR_HIER_PROP_GET

        Private _IOBJNM As String

          <System.Xml.Serialization.XmlElement(Form:=Xml.Schema.XmlSchemaForm.Unqualified)> _
        Public Property IOBJNM() As String
            Get
                Return _IOBJNM
            End Get
            Set(ByVal Value As String)
                _IOBJNM = Value
            End Set
        End Property

        ''' <summary>
        ''' HIENM also appears in RSZX_IPAR_HLVL_GET. The two classes share no base type, so a value
        ''' has to be copied from one to the other explicitly.
        ''' </summary>
        Private _HIENM As String

          <System.Xml.Serialization.XmlElement(Form:=Xml.Schema.XmlSchemaForm.Unqualified)> _
        Public Property HIENM() As String
            Get
                Return _HIENM
            End Get
            Set(ByVal Value As String)
                _HIENM = Value
            End Set
        End Property

        ''' <summary>
        ''' Typed String, not a number, so no parsing takes place. The exact text that is set is the
        ''' text that gets serialized, leading zeros included.
        ''' </summary>
        Private _VERSION As String

          <System.Xml.Serialization.XmlElement(Form:=Xml.Schema.XmlSchemaForm.Unqualified)> _
        Public Property VERSION() As String
            Get
                Return _VERSION
            End Get
            Set(ByVal Value As String)
                _VERSION = Value
            End Set
        End Property

        ''' <summary>
        ''' Held as a String and not a Date, so serializing it involves no culture-dependent
        ''' formatting. Whatever text format the caller sets is sent as is.
        ''' </summary>
        Private _DATETO As String

          <System.Xml.Serialization.XmlElement(Form:=Xml.Schema.XmlSchemaForm.Unqualified)> _
        Public Property DATETO() As String
            Get
                Return _DATETO
            End Get
            Set(ByVal Value As String)
                _DATETO = Value
            End Set
        End Property

        Private _DATETO_EXT As String

          <System.Xml.Serialization.XmlElement(Form:=Xml.Schema.XmlSchemaForm.Unqualified)> _
        Public Property DATETO_EXT() As String
            Get
                Return _DATETO_EXT
            End Get
            Set(ByVal Value As String)
                _DATETO_EXT = Value
            End Set
        End Property

        ''' <summary>
        ''' Another plain string with no relation in code to IOBJNM. Both can be set independently,
        ''' and either can be left as Nothing.
        ''' </summary>
        Private _NIOBJNM As String

          <System.Xml.Serialization.XmlElement(Form:=Xml.Schema.XmlSchemaForm.Unqualified)> _
        Public Property NIOBJNM() As String
            Get
                Return _NIOBJNM
            End Get
            Set(ByVal Value As String)
                _NIOBJNM = Value
            End Set
        End Property

        Private _IOBJVL As String

          <System.Xml.Serialization.XmlElement(Form:=Xml.Schema.XmlSchemaForm.Unqualified)> _
        Public Property IOBJVL() As String
            Get
                Return _IOBJVL
            End Get
            Set(ByVal Value As String)
                _IOBJVL = Value
            End Set
        End Property

        Private _IOBJVL_EXT As String

          <System.Xml.Serialization.XmlElement(Form:=Xml.Schema.XmlSchemaForm.Unqualified)> _
        Public Property IOBJVL_EXT() As String
            Get
                Return _IOBJVL_EXT
            End Get
            Set(ByVal Value As String)
                _IOBJVL_EXT = Value
            End Set
        End Property

    End Class

    ''' <summary>
    ''' Has the same forwarding shape as the GEO table but is fixed to RSZX_IPAR_HIER_PROP_GET.
    ''' Passing a row of any other record class to these typed members fails at compile time.
    ''' </summary>
    <Serializable()> _
    Public Class RSZX_IPAR_HIER_PROP_GETTable
        Inherits BExTable

        Public Sub New()
        End Sub

        Public Overloads Function GetElementType() As System.Type
            Return GetType(RSZX_IPAR_HIER_PROP_GET)
        End Function

        ''' <summary>
        ''' Each call returns a new, separate instance. Adding two such rows puts two distinct
        ''' entries in the table even when their values match, and IndexOf tells them apart.
        ''' </summary>
        Public Overloads Function CreateNewRow() As Object
            Return New RSZX_IPAR_HIER_PROP_GET
        End Function

        Default Public Overloads Property Item(ByVal index As Integer) As RSZX_IPAR_HIER_PROP_GET
            Get
                ' The CType succeeds for Nothing and for this row type only. Any other object
                ' stored at this position makes the read throw.
                Return CType(List.Item(index), RSZX_IPAR_HIER_PROP_GET)
            End Get
            Set(ByVal Value As RSZX_IPAR_HIER_PROP_GET)
                List.Item(index) = Value
            End Set
        End Property

        Public Overloads Function Add(ByVal value As RSZX_IPAR_HIER_PROP_GET) As Integer
            Return (List.Add(value))
        End Function

        Public Overloads Sub Insert(ByVal index As Integer, ByVal value As RSZX_IPAR_HIER_PROP_GET)
            ' Existing rows from index upward move one place later, so an index saved before the
            ' insert now points at the preceding row.
            List.Insert(index, value)
        End Sub

        Public Overloads Function IndexOf(ByVal value As RSZX_IPAR_HIER_PROP_GET) As Integer
            Return (List.IndexOf(value))
        End Function

        Public Overloads Function Contains(ByVal value As RSZX_IPAR_HIER_PROP_GET) As Boolean
            Return (List.Contains(value))
        End Function

        Public Overloads Sub Remove(ByVal value As RSZX_IPAR_HIER_PROP_GET)
            List.Remove(value)
        End Sub

        Public Overloads Sub CopyTo(ByVal array() As RSZX_IPAR_HIER_PROP_GET, ByVal index As Integer)
            List.CopyTo(array, index)
        End Sub

    End Class

    ''' <summary>
    ''' The largest record here, with sixteen string properties. Every member, including WITH_REST,
    ''' SEARCH_IN_KEY and BACK, is a String, and none is converted to Boolean or Date on the way in
    ''' or out.
    ''' </summary>
    <Serializable()> _
    Public Class RSZX_IPAR_HLVL_GET

        ''' <summary>
        ''' CHANM stands first and, like the rest, has no default. A new row serializes without it
        ''' until a value is set.
        ''' </summary>
        Private _CHANM As String

          <System.Xml.Serialization.XmlElement(Form:=Xml.Schema.XmlSchemaForm.Unqualified)> _
        Public Property CHANM() As String
            Get
                Return _CHANM
            End Get
            Set(ByVal Value As String)
                _CHANM = Value
            End Set
        End Property

        Private _HIENM As String

          <System.Xml.Serialization.XmlElement(Form:=Xml.Schema.XmlSchemaForm.Unqualified)> _
        Public Property HIENM() As String
            Get
                Return _HIENM
            End Get
            Set(ByVal Value As String)
                _HIENM = Value
            End Set
        End Property

        Private _VERSION As String

          <System.Xml.Serialization.XmlElement(Form:=Xml.Schema.XmlSchemaForm.Unqualified)> _
        Public Property VERSION() As String
            Get
                Return _VERSION
            End Get
            Set(ByVal Value As String)
                _VERSION = Value
            End Set
        End Property

        Private _DATE As String

          ''' <summary>
          ''' The brackets only escape the Visual Basic keyword Date and are not part of the name,
          ''' so the property is called DATE and XmlSerializer writes an element named DATE.
          ''' </summary>
          <System.Xml.Serialization.XmlElement(Form:=Xml.Schema.XmlSchemaForm.Unqualified)> _
        Public Property [DATE]() As String
            Get
                Return _DATE
            End Get
            Set(ByVal Value As String)
                _DATE = Value
            End Set
        End Property

        ''' <summary>
        ''' Stored verbatim. An empty string and Nothing serialize differently: an empty string
        ''' gives an empty element, while Nothing gives no element at all.
        ''' </summary>
        Private _WITH_REST As String

          <System.Xml.Serialization.XmlElement(Form:=Xml.Schema.XmlSchemaForm.Unqualified)> _
        Public Property WITH_REST() As String
            Get
                Return _WITH_REST
            End Get
            Set(ByVal Value As String)
                _WITH_REST = Value
            End Set
        End Property

        Private _NODEKEY As String

          <System.Xml.Serialization.XmlElement(Form:=Xml.Schema.XmlSchemaForm.Unqualified)> _
        Public Property NODEKEY() As String
            Get
                Return _NODEKEY
            End Get
            Set(ByVal Value As String)
                _NODEKEY = Value
            End Set
        End Property

        ''' <summary>
        ''' HANDLE and CONTEXT also appear in RSZX_IPAR_I4SEL_GET as unrelated copies, so setting
        ''' one here has no effect on a row of that class.
        ''' </summary>
        Private _HANDLE As String

          <System.Xml.Serialization.XmlElement(Form:=Xml.Schema.XmlSchemaForm.Unqualified)> _
        Public Property HANDLE() As String
            Get
                Return _HANDLE
            End Get
            Set(ByVal Value As String)
                _HANDLE = Value
            End Set
        End Property

        Private _CONTEXT As String

          <System.Xml.Serialization.XmlElement(Form:=Xml.Schema.XmlSchemaForm.Unqualified)> _
        Public Property CONTEXT() As String
            Get
                Return _CONTEXT
            End Get
            Set(ByVal Value As String)
                _CONTEXT = Value
            End Set
        End Property

        Private _INFOCUBE As String

          <System.Xml.Serialization.XmlElement(Form:=Xml.Schema.XmlSchemaForm.Unqualified)> _
        Public Property INFOCUBE() As String
            Get
                Return _INFOCUBE
            End Get
            Set(ByVal Value As String)
                _INFOCUBE = Value
            End Set
        End Property

        ''' <summary>
        ''' No escaping happens in this class. XmlSerializer escapes characters such as &lt; and
        ''' &amp; itself when writing the element, so raw search text can be assigned.
        ''' </summary>
        Private _SEARCH_STRING As String

          <System.Xml.Serialization.XmlElement(Form:=Xml.Schema.XmlSchemaForm.Unqualified)> _
        Public Property SEARCH_STRING() As String
            Get
                Return _SEARCH_STRING
            End Get
            Set(ByVal Value As String)
                _SEARCH_STRING = Value
            End Set
        End Property

        Private _SEARCH_IN_TEXT As String

          <System.Xml.Serialization.XmlElement(Form:=Xml.Schema.XmlSchemaForm.Unqualified)> _
        Public Property SEARCH_IN_TEXT() As String
            Get
                Return _SEARCH_IN_TEXT
            End Get
            Set(ByVal Value As String)
                _SEARCH_IN_TEXT = Value
            End Set
        End Property

        Private _SEARCH_IN_KEY As String

          <System.Xml.Serialization.XmlElement(Form:=Xml.Schema.XmlSchemaForm.Unqualified)> _
        Public Property SEARCH_IN_KEY() As String
            Get
                Return _SEARCH_IN_KEY
            End Get
            Set(ByVal Value As String)
                _SEARCH_IN_KEY = Value
            End Set
        End Property

        ''' <summary>
        ''' HIERKEY and NODEKEY are separate strings, and nothing here derives one from the other.
        ''' </summary>
        Private _HIERKEY As String

          <System.Xml.Serialization.XmlElement(Form:=Xml.Schema.XmlSchemaForm.Unqualified)> _
        Public Property HIERKEY() As String
            Get
                Return _HIERKEY
            End Get
            Set(ByVal Value As String)
                _HIERKEY = Value
            End Set
        End Property

        Private _BACK As String

          <System.Xml.Serialization.XmlElement(Form:=Xml.Schema.XmlSchemaForm.Unqualified)> _
        Public Property BACK() As String
            Get
                Return _BACK
            End Get
            Set(ByVal Value As String)
                _BACK = Value
            End Set
        End Property

        ''' <summary>
        ''' TEXT_DATE and STRUCT_DATE are held apart from DATE. No code here keeps the three
        ''' date-named members consistent with each other.
        ''' </summary>
        Private _TEXT_DATE As String

          <System.Xml.Serialization.XmlElement(Form:=Xml.Schema.XmlSchemaForm.Unqualified)> _
        Public Property TEXT_DATE() As String
            Get
                Return _TEXT_DATE
            End Get
            Set(ByVal Value As String)
                _TEXT_DATE = Value
            End Set
        End Property

        Private _STRUCT_DATE As String

          <System.Xml.Serialization.XmlElement(Form:=Xml.Schema.XmlSchemaForm.Unqualified)> _
        Public Property STRUCT_DATE() As String
            Get
                Return _STRUCT_DATE
            End Get
            Set(ByVal Value As String)
                _STRUCT_DATE = Value
            End Set
        End Property

    End Class

    ''' <summary>
    ''' A typed table of RSZX_IPAR_HLVL_GET rows, built with the same forwarding members as the
    ''' tables above.
    ''' </summary>
    <Serializable()> _
    Public Class RSZX_IPAR_HLVL_GETTable
        Inherits BExTable

        Public Sub New()
        End Sub

        Public Overloads Function GetElementType() As System.Type
            Return GetType(RSZX_IPAR_HLVL_GET)
        End Function

        Public Overloads Function CreateNewRow() As Object
            ' Returns an empty sixteen-property row. The caller must fill in the needed members
            ' before adding it, because the table applies no defaults.
            Return New RSZX_IPAR_HLVL_GET
        End Function

        Default Public Overloads Property Item(ByVal index As Integer) As RSZX_IPAR_HLVL_GET
            Get
                Return CType(List.Item(index), RSZX_IPAR_HLVL_GET)
            End Get
            Set(ByVal Value As RSZX_IPAR_HLVL_GET)
                List.Item(index) = Value
            End Set
        End Property

        Public Overloads Function Add(ByVal value As RSZX_IPAR_HLVL_GET) As Integer
            Return (List.Add(value))
        End Function

        Public Overloads Sub Insert(ByVal index As Integer, ByVal value As RSZX_IPAR_HLVL_GET)
            List.Insert(index, value)
        End Sub

        Public Overloads Function IndexOf(ByVal value As RSZX_IPAR_HLVL_GET) As Integer
            ' Because the search uses reference equality, a value-equal row that was built
            ' separately returns -1 even when one with the same values is in the table.
            Return (List.IndexOf(value))
        End Function

        Public Overloads Function Contains(ByVal value As RSZX_IPAR_HLVL_GET) As Boolean
            Return (List.Contains(value))
        End Function

        Public Overloads Sub Remove(ByVal value As RSZX_IPAR_HLVL_GET)
            List.Remove(value)
        End Sub

        Public Overloads Sub CopyTo(ByVal array() As RSZX_IPAR_HLVL_GET, ByVal index As Integer)
            List.CopyTo(array, index)
        End Sub

    End Class

    ''' <summary>
    ''' Five strings. INFOCUBE, HANDLE and CONTEXT repeat names from RSZX_IPAR_HLVL_GET, but the two
    ''' classes are unrelated types, and neither can be cast to the other.
    ''' </summary>
    <Serializable()> _
    Public Class RSZX_IPAR_I4SEL_GET

        Private _INFOCUBE As String

          <System.Xml.Serialization.XmlElement(Form:=Xml.Schema.XmlSchemaForm.Unqualified)> _
        Public Property INFOCUBE() As String
            Get
                Return _INFOCUBE
            End Get
            Set(ByVal Value As String)
                _INFOCUBE = Value
            End Set
        End Property

        Private _IOBJNM As String

          <System.Xml.Serialization.XmlElement(Form:=Xml.Schema.XmlSchemaForm.Unqualified)> _
        Public Property IOBJNM() As String
            Get
                Return _IOBJNM
            End Get
            Set(ByVal Value As String)
                _IOBJNM = Value
            End Set
        End Property

        ''' <summary>
        ''' ATTRINM is found only in this record, so this is the only row class in this namespace
        ''' that serializes an ATTRINM element.
        ''' </summary>
        Private _ATTRINM As String

          <System.Xml.Serialization.XmlElement(Form:=Xml.Schema.XmlSchemaForm.Unqualified)> _
        Public Property ATTRINM() As String
            Get
                Return _ATTRINM
            End Get
            Set(ByVal Value As String)
                _ATTRINM = Value
            End Set
        End Property

        Private _HANDLE As String

          <System.Xml.Serialization.XmlElement(Form:=Xml.Schema.XmlSchemaForm.Unqualified)> _
        Public Property HANDLE() As String
            Get
                Return _HANDLE
            End Get
            Set(ByVal Value As String)
                _HANDLE = Value
            End Set
        End Property

        Private _CONTEXT As String

          <System.Xml.Serialization.XmlElement(Form:=Xml.Schema.XmlSchemaForm.Unqualified)> _
        Public Property CONTEXT() As String
            Get
                Return _CONTEXT
            End Get
            Set(ByVal Value As String)
                _CONTEXT = Value
            End Set
        End Property

    End Class

    ''' <summary>
    ''' A typed table of RSZX_IPAR_I4SEL_GET rows. Its Add, Insert and Remove change the shared
    ''' inherited List directly.
    ''' </summary>
    <Serializable()> _
    Public Class RSZX_IPAR_I4SEL_GETTable
        Inherits BExTable

        Public Sub New()
        End Sub

        Public Overloads Function GetElementType() As System.Type
            Return GetType(RSZX_IPAR_I4SEL_GET)
        End Function

        Public Overloads Function CreateNewRow() As Object
            Return New RSZX_IPAR_I4SEL_GET
        End Function

        Default Public Overloads Property Item(ByVal index As Integer) As RSZX_IPAR_I4SEL_GET
            Get
                Return CType(List.Item(index), RSZX_IPAR_I4SEL_GET)
            End Get
            Set(ByVal Value As RSZX_IPAR_I4SEL_GET)
                ' Assigning to an index replaces the row object held there. The replaced row is no
                ' longer reachable through this table.
                List.Item(index) = Value
            End Set
        End Property

        Public Overloads Function Add(ByVal value As RSZX_IPAR_I4SEL_GET) As Integer
            Return (List.Add(value))
        End Function

        Public Overloads Sub Insert(ByVal index As Integer, ByVal value As RSZX_IPAR_I4SEL_GET)
            List.Insert(index, value)
        End Sub

        Public Overloads Function IndexOf(ByVal value As RSZX_IPAR_I4SEL_GET) As Integer
            Return (List.IndexOf(value))
        End Function

        Public Overloads Function Contains(ByVal value As RSZX_IPAR_I4SEL_GET) As Boolean
            Return (List.Contains(value))
        End Function

        Public Overloads Sub Remove(ByVal value As RSZX_IPAR_I4SEL_GET)
            List.Remove(value)
        End Sub

        Public Overloads Sub CopyTo(ByVal array() As RSZX_IPAR_I4SEL_GET, ByVal index As Integer)
            List.CopyTo(array, index)
        End Sub

    End Class

    ''' <summary>
    ''' Holds a single property, DUMMY. Left as Nothing, it makes XmlSerializer write the row as an
    ''' element with no children.
    ''' </summary>
    <Serializable()> _
    Public Class RSZX_IPAR_IC_LIST_GET

        Private _DUMMY As String

          <System.Xml.Serialization.XmlElement(Form:=Xml.Schema.XmlSchemaForm.Unqualified)> _
        Public Property DUMMY() As String
            Get
                Return _DUMMY
            End Get
            Set(ByVal Value As String)
                _DUMMY = Value
            End Set
        End Property

    End Class

    ''' <summary>
    ''' A typed table of RSZX_IPAR_IC_LIST_GET rows. Each row carries only DUMMY, so a row's
    ''' identity in the table is its reference.
    ''' </summary>
    <Serializable()> _
    Public Class RSZX_IPAR_IC_LIST_GETTable
        Inherits BExTable

        Public Sub New()
        End Sub

        Public Overloads Function GetElementType() As System.Type
            Return GetType(RSZX_IPAR_IC_LIST_GET)
        End Function

        Public Overloads Function CreateNewRow() As Object
            ' Gives a row whose only property is Nothing, ready for Add.
            Return New RSZX_IPAR_IC_LIST_GET
        End Function

        Default Public Overloads Property Item(ByVal index As Integer) As RSZX_IPAR_IC_LIST_GET
            Get
                Return CType(List.Item(index), RSZX_IPAR_IC_LIST_GET)
            End Get
            Set(ByVal Value As RSZX_IPAR_IC_LIST_GET)
                List.Item(index) = Value
            End Set
        End Property

        Public Overloads Function Add(ByVal value As RSZX_IPAR_IC_LIST_GET) As Integer
            Return (List.Add(value))
        End Function

        Public Overloads Sub Insert(ByVal index As Integer, ByVal value As RSZX_IPAR_IC_LIST_GET)
            List.Insert(index, value)
        End Sub

        Public Overloads Function IndexOf(ByVal value As RSZX_IPAR_IC_LIST_GET) As Integer
            Return (List.IndexOf(value))
        End Function

        Public Overloads Function Contains(ByVal value As RSZX_IPAR_IC_LIST_GET) As Boolean
            Return (List.Contains(value))
        End Function

        Public Overloads Sub Remove(ByVal value As RSZX_IPAR_IC_LIST_GET)
            List.Remove(value)
        End Sub

        Public Overloads Sub CopyTo(ByVal array() As RSZX_IPAR_IC_LIST_GET, ByVal index As Integer)
            List.CopyTo(array, index)
        End Sub

    End Class

    ''' <summary>
    ''' Holds SELTP only. RSZX_IPAR_MMTEXT_GET adds LANGU next to the same property, so a row of
    ''' this type never produces a LANGU element.
    ''' </summary>
    <Serializable()> _
    Public Class RSZX_IPAR_MEMBER_TEXT_GET

        Private _SELTP As String

          <System.Xml.Serialization.XmlElement(Form:=Xml.Schema.XmlSchemaForm.Unqualified)> _
        Public Property SELTP() As String
            Get
                Return _SELTP
            End Get
            Set(ByVal Value As String)
                _SELTP = Value
            End Set
        End Property

    End Class

    ''' <summary>
    ''' A typed table of RSZX_IPAR_MEMBER_TEXT_GET rows. Its members mirror the other tables, with
    ''' the type narrowed to this record.
    ''' </summary>
    <Serializable()> _
    Public Class RSZX_IPAR_MEMBER_TEXT_GETTable
        Inherits BExTable

        Public Sub New()
        End Sub

        Public Overloads Function GetElementType() As System.Type
            Return GetType(RSZX_IPAR_MEMBER_TEXT_GET)
        End Function

        Public Overloads Function CreateNewRow() As Object
            Return New RSZX_IPAR_MEMBER_TEXT_GET
        End Function

        Default Public Overloads Property Item(ByVal index As Integer) As RSZX_IPAR_MEMBER_TEXT_GET
            Get
                Return CType(List.Item(index), RSZX_IPAR_MEMBER_TEXT_GET)
            End Get
            Set(ByVal Value As RSZX_IPAR_MEMBER_TEXT_GET)
                List.Item(index) = Value
            End Set
        End Property

        Public Overloads Function Add(ByVal value As RSZX_IPAR_MEMBER_TEXT_GET) As Integer
            Return (List.Add(value))
        End Function

        Public Overloads Sub Insert(ByVal index As Integer, ByVal value As RSZX_IPAR_MEMBER_TEXT_GET)
            List.Insert(index, value)
        End Sub

        Public Overloads Function IndexOf(ByVal value As RSZX_IPAR_MEMBER_TEXT_GET) As Integer
            Return (List.IndexOf(value))
        End Function

        Public Overloads Function Contains(ByVal value As RSZX_IPAR_MEMBER_TEXT_GET) As Boolean
            Return (List.Contains(value))
        End Function

        Public Overloads Sub Remove(ByVal value As RSZX_IPAR_MEMBER_TEXT_GET)
            List.Remove(value)
        End Sub

        Public Overloads Sub CopyTo(ByVal array() As RSZX_IPAR_MEMBER_TEXT_GET, ByVal index As Integer)
            List.CopyTo(array, index)
        End Sub

    End Class

    ''' <summary>
    ''' LANGU and SELTP are independent strings. This class does not check or change the case or
    ''' length of LANGU.
    ''' </summary>
    <Serializable()> _
    Public Class RSZX_IPAR_MMTEXT_GET

        Private _LANGU As String

          <System.Xml.Serialization.XmlElement(Form:=Xml.Schema.XmlSchemaForm.Unqualified)> _
        Public Property LANGU() As String
            Get
                Return _LANGU
            End Get
            Set(ByVal Value As String)
                _LANGU = Value
            End Set
        End Property

        Private _SELTP As String

          <System.Xml.Serialization.XmlElement(Form:=Xml.Schema.XmlSchemaForm.Unqualified)> _
        Public Property SELTP() As String
            Get
                Return _SELTP
            End Get
            Set(ByVal Value As String)
                _SELTP = Value
            End Set
        End Property

    End Class

    ''' <summary>
    ''' A typed table of RSZX_IPAR_MMTEXT_GET rows that follows the same forwarding pattern.
    ''' </summary>
    <Serializable()> _
    Public Class RSZX_IPAR_MMTEXT_GETTable
        Inherits BExTable

        Public Sub New()
        End Sub

        Public Overloads Function GetElementType() As System.Type
            Return GetType(RSZX_IPAR_MMTEXT_GET)
        End Function

        Public Overloads Function CreateNewRow() As Object
            Return New RSZX_IPAR_MMTEXT_GET
        End Function

        Default Public Overloads Property Item(ByVal index As Integer) As RSZX_IPAR_MMTEXT_GET
            Get
                Return CType(List.Item(index), RSZX_IPAR_MMTEXT_GET)
            End Get
            Set(ByVal Value As RSZX_IPAR_MMTEXT_GET)
                List.Item(index) = Value
            End Set
        End Property

        Public Overloads Function Add(ByVal value As RSZX_IPAR_MMTEXT_GET) As Integer
            Return (List.Add(value))
        End Function

        Public Overloads Sub Insert(ByVal index As Integer, ByVal value As RSZX_IPAR_MMTEXT_GET)
            List.Insert(index, value)
        End Sub

        Public Overloads Function IndexOf(ByVal value As RSZX_IPAR_MMTEXT_GET) As Integer
            Return (List.IndexOf(value))
        End Function

        Public Overloads Function Contains(ByVal value As RSZX_IPAR_MMTEXT_GET) As Boolean
            Return (List.Contains(value))
        End Function

        Public Overloads Sub Remove(ByVal value As RSZX_IPAR_MMTEXT_GET)
            List.Remove(value)
        End Sub

        Public Overloads Sub CopyTo(ByVal array() As RSZX_IPAR_MMTEXT_GET, ByVal index As Integer)
            ' The target array is typed to this row class, so a copy succeeds only when the array
            ' has enough room from index onward.
            List.CopyTo(array, index)
        End Sub

    End Class

    ''' <summary>
    ''' REQUESTED_TREE and SUBTREE_FILTER recur in the OPEN_FIND, OPEN_PROP_GET and OPEN_TREE_GET
    ''' records. This class and OPEN_PROP_GET have exactly the same two members but are distinct
    ''' types. Serialized as a root object, each takes its own class name as the element name.
    ''' </summary>
    <Serializable()> _
    Public Class RSZX_IPAR_OPEN_DELETE

        Private _REQUESTED_TREE As String

          <System.Xml.Serialization.XmlElement(Form:=Xml.Schema.XmlSchemaForm.Unqualified)> _
        Public Property REQUESTED_TREE() As String
            Get
                Return _REQUESTED_TREE
            End Get
            Set(ByVal Value As String)
                _REQUESTED_TREE = Value
            End Set
        End Property

        ''' <summary>
        ''' Stored as plain text. No parsing or filtering happens in this class.
        ''' </summary>
        Private _SUBTREE_FILTER As String

          <System.Xml.Serialization.XmlElement(Form:=Xml.Schema.XmlSchemaForm.Unqualified)> _
        Public Property SUBTREE_FILTER() As String
            Get
                Return _SUBTREE_FILTER
            End Get
            Set(ByVal Value As String)
                _SUBTREE_FILTER = Value
            End Set
        End Property

    End Class

    ''' <summary>
    ''' A typed table of RSZX_IPAR_OPEN_DELETE rows. Because this row type matches
    ''' RSZX_IPAR_OPEN_PROP_GET in shape, the two tables still reject each other's rows at compile
    ''' time.
    ''' </summary>
    <Serializable()> _
    Public Class RSZX_IPAR_OPEN_DELETETable
        Inherits BExTable

        Public Sub New()
        End Sub

        Public Overloads Function GetElementType() As System.Type
            Return GetType(RSZX_IPAR_OPEN_DELETE)
        End Function

        Public Overloads Function CreateNewRow() As Object
            Return New RSZX_IPAR_OPEN_DELETE
        End Function

        Default Public Overloads Property Item(ByVal index As Integer) As RSZX_IPAR_OPEN_DELETE
            Get
                Return CType(List.Item(index), RSZX_IPAR_OPEN_DELETE)
            End Get
            Set(ByVal Value As RSZX_IPAR_OPEN_DELETE)
                List.Item(index) = Value
            End Set
        End Property

        Public Overloads Function Add(ByVal value As RSZX_IPAR_OPEN_DELETE) As Integer
            Return (List.Add(value))
        End Function

        Public Overloads Sub Insert(ByVal index As Integer, ByVal value As RSZX_IPAR_OPEN_DELETE)
            List.Insert(index, value)
        End Sub

        Public Overloads Function IndexOf(ByVal value As RSZX_IPAR_OPEN_DELETE) As Integer
            Return (List.IndexOf(value))
        End Function

        Public Overloads Function Contains(ByVal value As RSZX_IPAR_OPEN_DELETE) As Boolean
            Return (List.Contains(value))
        End Function

        Public Overloads Sub Remove(ByVal value As RSZX_IPAR_OPEN_DELETE)
            List.Remove(value)
        End Sub

        Public Overloads Sub CopyTo(ByVal array() As RSZX_IPAR_OPEN_DELETE, ByVal index As Integer)
            List.CopyTo(array, index)
        End Sub

    End Class

    ''' <summary>
    ''' Five strings. Here SEARCH_IN_TECHNAME takes the place that SEARCH_IN_KEY fills in
    ''' RSZX_IPAR_HLVL_GET, so search settings copied between the two records need mapping by hand.
    ''' </summary>
    <Serializable()> _
    Public Class RSZX_IPAR_OPEN_FIND

        Private _REQUESTED_TREE As String

          <System.Xml.Serialization.XmlElement(Form:=Xml.Schema.XmlSchemaForm.Unqualified)> _
        Public Property REQUESTED_TREE() As String
            Get
                Return _REQUESTED_TREE
            End Get
            Set(ByVal Value As String)
                _REQUESTED_TREE = Value
            End Set
        End Property

        Private _SEARCH_STRING As String

          <System.Xml.Serialization.XmlElement(Form:=Xml.Schema.XmlSchemaForm.Unqualified)> _
        Public Property SEARCH_STRING() As String
            Get
                Return _SEARCH_STRING
            End Get
            Set(ByVal Value As String)
                _SEARCH_STRING = Value
            End Set
        End Property

        Private _SEARCH_IN_TEXT As String

          <System.Xml.Serialization.XmlElement(Form:=Xml.Schema.XmlSchemaForm.Unqualified)> _
        Public Property SEARCH_IN_TEXT() As String
            Get
                Return _SEARCH_IN_TEXT
            End Get
            Set(ByVal Value As String)
                _SEARCH_IN_TEXT = Value
            End Set
        End Property

        ''' <summary>
        ''' An independent string like SEARCH_IN_TEXT. Setting one does not clear or change the
        ''' other.
        ''' </summary>
        Private _SEARCH_IN_TECHNAME As String

          <System.Xml.Serialization.XmlElement(Form:=Xml.Schema.XmlSchemaForm.Unqualified)> _
        Public Property SEARCH_IN_TECHNAME() As String
            Get
                Return _SEARCH_IN_TECHNAME
            End Get
            Set(ByVal Value As String)
                _SEARCH_IN_TECHNAME = Value
            End Set
        End Property

        Private _SUBTREE_FILTER As String

          <System.Xml.Serialization.XmlElement(Form:=Xml.Schema.XmlSchemaForm.Unqualified)> _
        Public Property SUBTREE_FILTER() As String
            Get
                Return _SUBTREE_FILTER
            End Get
            Set(ByVal Value As String)
                _SUBTREE_FILTER = Value
            End Set
        End Property

    End Class

    ''' <summary>
    ''' A typed table of RSZX_IPAR_OPEN_FIND rows that forwards to the inherited List.
    ''' </summary>
    <Serializable()> _
    Public Class RSZX_IPAR_OPEN_FINDTable
        Inherits BExTable

        Public Sub New()
        End Sub

        Public Overloads Function GetElementType() As System.Type
            Return GetType(RSZX_IPAR_OPEN_FIND)
        End Function

        Public Overloads Function CreateNewRow() As Object
            Return New RSZX_IPAR_OPEN_FIND
        End Function

        Default Public Overloads Property Item(ByVal index As Integer) As RSZX_IPAR_OPEN_FIND
            Get
                Return CType(List.Item(index), RSZX_IPAR_OPEN_FIND)
            End Get
            Set(ByVal Value As RSZX_IPAR_OPEN_FIND)
                List.Item(index) = Value
            End Set
        End Property

        Public Overloads Function Add(ByVal value As RSZX_IPAR_OPEN_FIND) As Integer
            Return (List.Add(value))
        End Function

        Public Overloads Sub Insert(ByVal index As Integer, ByVal value As RSZX_IPAR_OPEN_FIND)
            List.Insert(index, value)
        End Sub

        Public Overloads Function IndexOf(ByVal value As RSZX_IPAR_OPEN_FIND) As Integer
            Return (List.IndexOf(value))
        End Function

        Public Overloads Function Contains(ByVal value As RSZX_IPAR_OPEN_FIND) As Boolean
            Return (List.Contains(value))
        End Function

        Public Overloads Sub Remove(ByVal value As RSZX_IPAR_OPEN_FIND)
            List.Remove(value)
        End Sub

        Public Overloads Sub CopyTo(ByVal array() As RSZX_IPAR_OPEN_FIND, ByVal index As Integer)
            List.CopyTo(array, index)
        End Sub

    End Class

    ''' <summary>
    ''' The same two members as RSZX_IPAR_OPEN_DELETE, kept as a separate class, so values move
    ''' between the two only by copying each property.
    ''' </summary>
    <Serializable()> _
    Public Class RSZX_IPAR_OPEN_PROP_GET

        Private _REQUESTED_TREE As String

          <System.Xml.Serialization.XmlElement(Form:=Xml.Schema.XmlSchemaForm.Unqualified)> _
        Public Property REQUESTED_TREE() As String
            Get
                Return _REQUESTED_TREE
            End Get
            Set(ByVal Value As String)
                _REQUESTED_TREE = Value
            End Set
        End Property

        Private _SUBTREE_FILTER As String

          <System.Xml.Serialization.XmlElement(Form:=Xml.Schema.XmlSchemaForm.Unqualified)> _
        Public Property SUBTREE_FILTER() As String
            Get
                Return _SUBTREE_FILTER
            End Get
            Set(ByVal Value As String)
                _SUBTREE_FILTER = Value
            End Set
        End Property

    End Class

    ''' <summary>
    ''' A typed table of RSZX_IPAR_OPEN_PROP_GET rows with the usual forwarding members.
    ''' </summary>
    <Serializable()> _
    Public Class RSZX_IPAR_OPEN_PROP_GETTable
        Inherits BExTable

        Public Sub New()
        End Sub

        Public Overloads Function GetElementType() As System.Type
            Return GetType(RSZX_IPAR_OPEN_PROP_GET)
        End Function

        Public Overloads Function CreateNewRow() As Object
            Return New RSZX_IPAR_OPEN_PROP_GET
        End Function

        Default Public Overloads Property Item(ByVal index As Integer) As RSZX_IPAR_OPEN_PROP_GET
            Get
                Return CType(List.Item(index), RSZX_IPAR_OPEN_PROP_GET)
            End Get
            Set(ByVal Value As RSZX_IPAR_OPEN_PROP_GET)
                List.Item(index) = Value
            End Set
        End Property

        Public Overloads Function Add(ByVal value As RSZX_IPAR_OPEN_PROP_GET) As Integer
            Return (List.Add(value))
        End Function

        Public Overloads Sub Insert(ByVal index As Integer, ByVal value As RSZX_IPAR_OPEN_PROP_GET)
            List.Insert(index, value)
        End Sub

        Public Overloads Function IndexOf(ByVal value As RSZX_IPAR_OPEN_PROP_GET) As Integer
            Return (List.IndexOf(value))
        End Function

        Public Overloads Function Contains(ByVal value As RSZX_IPAR_OPEN_PROP_GET) As Boolean
            Return (List.Contains(value))
        End Function

        Public Overloads Sub Remove(ByVal value As RSZX_IPAR_OPEN_PROP_GET)
            List.Remove(value)
        End Sub

        Public Overloads Sub CopyTo(ByVal array() As RSZX_IPAR_OPEN_PROP_GET, ByVal index As Integer)
            List.CopyTo(array, index)
        End Sub

    End Class

    ''' <summary>
    ''' Four strings. EXPAND_NO_CHILDREN and OPEN_MODE are text, not Boolean or enum values, so any
    ''' string, including Nothing, is accepted and passed on unchanged.
    ''' </summary>
    <Serializable()> _
    Public Class RSZX_IPAR_OPEN_TREE_GET

        Private _REQUESTED_TREE As String

          <System.Xml.Serialization.XmlElement(Form:=Xml.Schema.XmlSchemaForm.Unqualified)> _
        Public Property REQUESTED_TREE() As String
            Get
                Return _REQUESTED_TREE
            End Get
            Set(ByVal Value As String)
                _REQUESTED_TREE = Value
            End Set
        End Property

        Private _EXPAND_NO_CHILDREN As String

          <System.Xml.Serialization.XmlElement(Form:=Xml.Schema.XmlSchemaForm.Unqualified)> _
        Public Property EXPAND_NO_CHILDREN() As String
            Get
                Return _EXPAND_NO_CHILDREN
            End Get
            Set(ByVal Value As String)
                _EXPAND_NO_CHILDREN = Value
            End Set
        End Property

        Private _OPEN_MODE As String

          <System.Xml.Serialization.XmlElement(Form:=Xml.Schema.XmlSchemaForm.Unqualified)> _
        Public Property OPEN_MODE() As String
            Get
                Return _OPEN_MODE
            End Get
            Set(ByVal Value As String)
                _OPEN_MODE = Value
            End Set
        End Property

        Private _SUBTREE_FILTER As String

          <System.Xml.Serialization.XmlElement(Form:=Xml.Schema.XmlSchemaForm.Unqualified)> _
        Public Property SUBTREE_FILTER() As String
            Get
                Return _SUBTREE_FILTER
            End Get
            Set(ByVal Value As String)
                _SUBTREE_FILTER = Value
            End Set
        End Property

    End Class

    ''' <summary>
    ''' A typed table of RSZX_IPAR_OPEN_TREE_GET rows. CopyTo and the Item getter return references
    ''' to the stored rows, so changing a returned row changes the row held in the table.
    ''' </summary>
    <Serializable()> _
    Public Class RSZX_IPAR_OPEN_TREE_GETTable
        Inherits BExTable

        Public Sub New()
        End Sub

        Public Overloads Function GetElementType() As System.Type
            Return GetType(RSZX_IPAR_OPEN_TREE_GET)
        End Function

        Public Overloads Function CreateNewRow() As Object
            Return New RSZX_IPAR_OPEN_TREE_GET
        End Function

        Default Public Overloads Property Item(ByVal index As Integer) As RSZX_IPAR_OPEN_TREE_GET
            Get
                Return CType(List.Item(index), RSZX_IPAR_OPEN_TREE_GET)
            End Get
            Set(ByVal Value As RSZX_IPAR_OPEN_TREE_GET)
                List.Item(index) = Value
            End Set
        End Property

        Public Overloads Function Add(ByVal value As RSZX_IPAR_OPEN_TREE_GET) As Integer
            Return (List.Add(value))
        End Function

        Public Overloads Sub Insert(ByVal index As Integer, ByVal value As RSZX_IPAR_OPEN_TREE_GET)
            List.Insert(index, value)
        End Sub

        Public Overloads Function IndexOf(ByVal value As RSZX_IPAR_OPEN_TREE_GET) As Integer
            Return (List.IndexOf(value))
        End Function

        Public Overloads Function Contains(ByVal value As RSZX_IPAR_OPEN_TREE_GET) As Boolean
            Return (List.Contains(value))
        End Function

        Public Overloads Sub Remove(ByVal value As RSZX_IPAR_OPEN_TREE_GET)
            List.Remove(value)
        End Sub

        Public Overloads Sub CopyTo(ByVal array() As RSZX_IPAR_OPEN_TREE_GET, ByVal index As Integer)
            List.CopyTo(array, index)
        End Sub

    End Class

    ''' <summary>
    ''' Three strings, and the only record in this namespace that is not followed by a matching
    ''' typed table class.
    ''' </summary>
    <Serializable()> _
    Public Class RSZX_IPAR_SHAPE_DOWNLOAD

        ''' <summary>
        ''' Kept as plain text. Nothing here checks that it names an existing folder or normalizes
        ''' path separators.
        ''' </summary>
        Private _DIRECTORY As String

          <System.Xml.Serialization.XmlElement(Form:=Xml.Schema.XmlSchemaForm.Unqualified)> _
        Public Property DIRECTORY() As String
            Get
                Return _DIRECTORY
            End Get
            Set(ByVal Value As String)
                _DIRECTORY = Value
            End Set
        End Property

        Private _IOBJNM As String

          <System.Xml.Serialization.XmlElement(Form:=Xml.Schema.XmlSchemaForm.Unqualified)> _
        Public Property IOBJNM() As String
            Get
                Return _IOBJNM
            End Get
            Set(ByVal Value As String)
                _IOBJNM = Value
            End Set
        End Property

        ''' <summary>
        ''' Typed String like every other member, so no Boolean or number conversion happens when it
        ''' is set or serialized.
        ''' </summary>
        Private _DELTA As String

          <System.Xml.Serialization.XmlElement(Form:=Xml.Schema.XmlSchemaForm.Unqualified)> _
        Public Property DELTA() As String
            Get
                Return _DELTA
            End Get
            Set(ByVal Value As String)
                _DELTA = Value
            End Set
        End Property

    End Class

End Namespace
