' Defines the message and object-header row classes exchanged through XML, plus typed list classes
' that hold rows of each kind. Each row class exposes public properties that map one-to-one to XML
' elements with fixed, unqualified names, and each property reads and writes its own private
' field. Each table class derives from BExTable and forwards every operation to the inherited
' List, with signatures narrowed to one row class. A caller fills a row through its setters, then
' adds it to the matching table; serializers read the rows back through the same properties or
' fields. Rows share no state with each other or with their tables, and no call order is required
' beyond creating a row before adding it.
Option Strict On
Option Explicit On

Namespace com.sap.bi.et.Communication.RZX2
    ''' <summary>
    ''' A row with one Integer and eight String elements. Serializable lets field-based formatters
    ''' write the private fields such as _CONTEXT_ID, while the XML serializer works through the
    ''' public properties. Because both paths exist, a new member needs a property and a backing
    ''' field in step, or one of the two serialized forms will lose it.
    ''' </summary>
    <System.Serializable()> _
    Public Class BICS_PROV_MESSAGE
        ''' <summary>
        ''' The attribute fixes the element name and writes it without a namespace prefix. Renaming
        ''' the property in code therefore leaves the XML name unchanged, and changing the string
        ''' here alters the wire format for every reader.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute("CONTEXT_ID", Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)> _
        Public Property CONTEXT_ID() As Integer
            Get
                ' CONTEXT_ID is a value type, so it is 0 on a fresh row and is written on every
                ' serialization. A reader cannot tell a real 0 from a row where CONTEXT_ID was
                ' never set.
                Return Me._CONTEXT_ID
            End Get
            Set(ByVal value As Integer)
                Me._CONTEXT_ID = value
            End Set
        End Property
        ''' <summary>
        ''' Dim at class level declares a Private field, so this backing store can only be reached
        ''' through the property above.
        ''' </summary>
        Dim _CONTEXT_ID As Integer
        <System.Xml.Serialization.XmlElementAttribute("MSGTY", Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)> _
        Public Property MSGTY() As String
            Get
                Return Me._MSGTY
            End Get
            Set(ByVal value As String)
                Me._MSGTY = value
            End Set
        End Property
        Dim _MSGTY As String
        <System.Xml.Serialization.XmlElementAttribute("MSGID", Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)> _
        Public Property MSGID() As String
            Get
                Return Me._MSGID
            End Get
            Set(ByVal value As String)
                Me._MSGID = value
            End Set
        End Property
        Dim _MSGID As String
        <System.Xml.Serialization.XmlElementAttribute("MSGNO", Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)> _
        Public Property MSGNO() As String
            Get
                Return Me._MSGNO
            End Get
            Set(ByVal value As String)
                Me._MSGNO = value
            End Set
        End Property
        Dim _MSGNO As String
        ''' <summary>
        ''' MSGV1 to MSGV4 are four independent string slots. Nothing here requires them to be
        ''' filled in order, so MSGV3 may be set while MSGV1 stays Nothing.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute("MSGV1", Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)> _
        Public Property MSGV1() As String
            Get
                Return Me._MSGV1
            End Get
            Set(ByVal value As String)
                Me._MSGV1 = value
            End Set
        End Property
        Dim _MSGV1 As String
        <System.Xml.Serialization.XmlElementAttribute("MSGV2", Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)> _
        Public Property MSGV2() As String
            Get
                Return Me._MSGV2
            End Get
            Set(ByVal value As String)
                Me._MSGV2 = value
            End Set
        End Property
        Dim _MSGV2 As String
        <System.Xml.Serialization.XmlElementAttribute("MSGV3", Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)> _
        Public Property MSGV3() As String
            Get
                Return Me._MSGV3
            End Get
            Set(ByVal value As String)
                Me._MSGV3 = value
            End Set
        End Property
        Dim _MSGV3 As String
        <System.Xml.Serialization.XmlElementAttribute("MSGV4", Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)> _
        Public Property MSGV4() As String
            Get
                Return Me._MSGV4
            End Get
            Set(ByVal value As String)
                Me._MSGV4 = value
            End Set
        End Property
        Dim _MSGV4 As String
        <System.Xml.Serialization.XmlElementAttribute("TEXT", Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)> _
        Public Property [TEXT]() As String
            Get
                Return Me._TEXT
            End Get
            Set(ByVal value As String)
                Me._TEXT = value
            End Set
        End Property
        Dim _TEXT As String
    End Class
    ''' <summary>
    ''' A typed list of BICS_PROV_MESSAGE rows. Every member forwards to the List inherited from
    ''' BExTable, so storage, growth and index rules come from that base. The typed signatures stop
    ''' callers of these methods from passing any other class at compile time.
    ''' </summary>
    <System.Serializable()> _
    Public Class BICS_PROV_T_MESSAGE
        Inherits BExTable
        ''' <summary>
        ''' GetElementType returns the row class as a Type by assigning to the implicit
        ''' function-name variable. Code that holds only the table can use it to learn what each
        ''' element is.
        ''' </summary>
        Public Function GetElementType() As System.Type
            GetElementType = GetType(BICS_PROV_MESSAGE)
        End Function
        ''' <summary>
        ''' CreateNewRow returns a fresh, empty row typed as Object. It does not add the row to the
        ''' table, so the caller must cast it and call Add to store it.
        ''' </summary>
        Public Function CreateNewRow() As Object
            CreateNewRow = New BICS_PROV_MESSAGE
        End Function
        ''' <summary>
        ''' Default makes table(i) shorthand for Item(i). CType casts the stored element to the row
        ''' class, and throws InvalidCastException if the list holds an element of another class.
        ''' </summary>
        Default Public Property Item(ByVal index As Integer) As BICS_PROV_MESSAGE
            Get
                Return CType(List.Item(index), BICS_PROV_MESSAGE)
            End Get
            Set(ByVal Value As BICS_PROV_MESSAGE)
                ' The setter replaces the element at index with the given reference as is,
                ' including Nothing. Index checking is left to List.
                List.Item(index) = Value
            End Set
        End Property
        ''' <summary>
        ''' Add returns whatever position List.Add reports. There is no duplicate check here, so the
        ''' same row instance can be added twice and then appears at two positions.
        ''' </summary>
        Public Function Add(ByVal value As BICS_PROV_MESSAGE) As Integer
            Return List.Add(value)
        End Function
        ''' <summary>
        ''' Insert places the row at index and defers index range handling to List. For example,
        ''' inserting at 0 into a three-row table makes the new row element 0 and shifts the old
        ''' rows to 1 through 3, if List behaves as an ordered list.
        ''' </summary>
        Public Sub Insert(ByVal index As Integer, ByVal value As BICS_PROV_MESSAGE)
            List.Insert(index, value)
        End Sub
        ''' <summary>
        ''' BICS_PROV_MESSAGE does not override Equals, so an equality-based lookup compares
        ''' references. Two rows with identical property values are not the same element.
        ''' </summary>
        Public Function IndexOf(ByVal value As BICS_PROV_MESSAGE) As Integer
            Return List.IndexOf(value)
        End Function
        Public Function Contains(ByVal value As BICS_PROV_MESSAGE) As Boolean
            Return List.Contains(value)
        End Function
        ''' <summary>
        ''' Following the reference equality above, Remove only takes out the same instance that was
        ''' added. A separately built row with matching values leaves the table unchanged.
        ''' </summary>
        Public Sub Remove(ByVal value As BICS_PROV_MESSAGE)
            List.Remove(value)
        End Sub
        ''' <summary>
        ''' CopyTo writes rows into a typed array starting at index. The array must be non-Nothing
        ''' and long enough: copying three rows at index 2 needs an array of at least five slots.
        ''' </summary>
        Public Sub CopyTo(ByVal array() As BICS_PROV_MESSAGE, ByVal index As Integer)
            List.CopyTo(array, index)
        End Sub
    End Class
    ''' <summary>
    ''' A pair of string elements, CHANGE_AUTH and DISPL_AUTH. Their content is not checked here, so
    ''' any value set by the caller is written unchanged.
    ''' </summary>
    <System.Serializable()> _
    Public Class RSDT_EPAR_OBJGET
        <System.Xml.Serialization.XmlElementAttribute("CHANGE_AUTH", Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)> _
        Public Property CHANGE_AUTH() As String
            Get
                Return Me._CHANGE_AUTH
            End Get
            Set(ByVal value As String)
                Me._CHANGE_AUTH = value
            End Set
        End Property
        Dim _CHANGE_AUTH As String
        <System.Xml.Serialization.XmlElementAttribute("DISPL_AUTH", Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)> _
        Public Property DISPL_AUTH() As String
            Get
                Return Me._DISPL_AUTH
            End Get
            Set(ByVal value As String)
                Me._DISPL_AUTH = value
            End Set
        End Property
        Dim _DISPL_AUTH As String
    End Class
    ''' <summary>
    ''' A row with a single string element, DUMMY. If DUMMY stays Nothing, the serialized element
    ''' has no children.
    ''' </summary>
    <System.Serializable()> _
    Public Class RSDT_EPAR_OBJSET
        <System.Xml.Serialization.XmlElementAttribute("DUMMY", Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)> _
        Public Property DUMMY() As String
            Get
                Return Me._DUMMY
            End Get
            Set(ByVal value As String)
                Me._DUMMY = value
            End Set
        End Property
        Dim _DUMMY As String
    End Class
    ''' <summary>
    ''' Four string elements with no cross-checks. OBJID, ENQUEUE_MODE, CHECK_AUTH_ONLY and AS_COPY
    ''' may each be Nothing independently.
    ''' </summary>
    <System.Serializable()> _
    Public Class RSDT_IPAR_OBJGET
        <System.Xml.Serialization.XmlElementAttribute("OBJID", Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)> _
        Public Property OBJID() As String
            Get
                Return Me._OBJID
            End Get
            Set(ByVal value As String)
                Me._OBJID = value
            End Set
        End Property
        Dim _OBJID As String
        <System.Xml.Serialization.XmlElementAttribute("ENQUEUE_MODE", Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)> _
        Public Property ENQUEUE_MODE() As String
            Get
                Return Me._ENQUEUE_MODE
            End Get
            Set(ByVal value As String)
                Me._ENQUEUE_MODE = value
            End Set
        End Property
        Dim _ENQUEUE_MODE As String
        <System.Xml.Serialization.XmlElementAttribute("CHECK_AUTH_ONLY", Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)> _
        Public Property CHECK_AUTH_ONLY() As String
            Get
                Return Me._CHECK_AUTH_ONLY
            End Get
            Set(ByVal value As String)
                Me._CHECK_AUTH_ONLY = value
            End Set
        End Property
        Dim _CHECK_AUTH_ONLY As String
        <System.Xml.Serialization.XmlElementAttribute("AS_COPY", Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)> _
        Public Property AS_COPY() As String
            Get
                Return Me._AS_COPY
            End Get
            Set(ByVal value As String)
                Me._AS_COPY = value
            End Set
        End Property
        Dim _AS_COPY As String
    End Class
    ''' <summary>
    ''' A row of seven string elements. It shares OBJID and ENQUEUE_MODE names with RSDT_IPAR_OBJGET
    ''' but is a separate class with no base type, so a change to a shared element must be made in
    ''' each class.
    ''' </summary>
    <System.Serializable()> _
    Public Class RSDT_IPAR_OBJSET
        <System.Xml.Serialization.XmlElementAttribute("OBJID", Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)> _
        Public Property OBJID() As String
            Get
                Return Me._OBJID
            End Get
            Set(ByVal value As String)
                Me._OBJID = value
            End Set
        End Property
        Dim _OBJID As String
        ''' <summary>
        ''' IS_NEW is a String, not a Boolean, so the serializer writes exactly the text given. No
        ''' conversion to true or false happens here.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute("IS_NEW", Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)> _
        Public Property IS_NEW() As String
            Get
                Return Me._IS_NEW
            End Get
            Set(ByVal value As String)
                Me._IS_NEW = value
            End Set
        End Property
        Dim _IS_NEW As String
        <System.Xml.Serialization.XmlElementAttribute("ROLE", Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)> _
        Public Property ROLE() As String
            Get
                Return Me._ROLE
            End Get
            Set(ByVal value As String)
                Me._ROLE = value
            End Set
        End Property
        Dim _ROLE As String
        <System.Xml.Serialization.XmlElementAttribute("NODE", Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)> _
        Public Property NODE() As String
            Get
                Return Me._NODE
            End Get
            Set(ByVal value As String)
                Me._NODE = value
            End Set
        End Property
        Dim _NODE As String
        ''' <summary>
        ''' DEQUEUE_MODE and ENQUEUE_MODE are independent fields. Setting one leaves the other as it
        ''' was, so callers that need both must set both.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute("DEQUEUE_MODE", Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)> _
        Public Property DEQUEUE_MODE() As String
            Get
                Return Me._DEQUEUE_MODE
            End Get
            Set(ByVal value As String)
                Me._DEQUEUE_MODE = value
            End Set
        End Property
        Dim _DEQUEUE_MODE As String
        <System.Xml.Serialization.XmlElementAttribute("SAVEROLEREFONLY", Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)> _
        Public Property SAVEROLEREFONLY() As String
            Get
                Return Me._SAVEROLEREFONLY
            End Get
            Set(ByVal value As String)
                Me._SAVEROLEREFONLY = value
            End Set
        End Property
        Dim _SAVEROLEREFONLY As String
        ''' <summary>
        ''' ENQUEUE_MODE is declared last in this class, while it sits second in RSDT_IPAR_OBJGET.
        ''' Each class carries its own copy of the element.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute("ENQUEUE_MODE", Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)> _
        Public Property ENQUEUE_MODE() As String
            Get
                Return Me._ENQUEUE_MODE
            End Get
            Set(ByVal value As String)
                Me._ENQUEUE_MODE = value
            End Set
        End Property
        Dim _ENQUEUE_MODE As String
    End Class
    ''' <summary>
    ''' A header row of mostly String elements, with VERSION as Integer and TIMESTMP and
    ''' CONTTIMESTMP as Decimal. The three value-type elements are always written, even on a fresh
    ''' row, while the string elements appear only once set.
    ''' </summary>
    <System.Serializable()> _
    Public Class RSDT_X_BITMHEAD
        <System.Xml.Serialization.XmlElementAttribute("OBJID", Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)> _
        Public Property OBJID() As String
            Get
                Return Me._OBJID
            End Get
            Set(ByVal value As String)
                Me._OBJID = value
            End Set
        End Property
        Dim _OBJID As String
        <System.Xml.Serialization.XmlElementAttribute("OBJVERS", Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)> _
        Public Property OBJVERS() As String
            Get
                Return Me._OBJVERS
            End Get
            Set(ByVal value As String)
                Me._OBJVERS = value
            End Set
        End Property
        Dim _OBJVERS As String
        ''' <summary>
        ''' VERSION defaults to 0. A row created by the default constructor therefore serializes
        ''' VERSION as 0 rather than leaving it out.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute("VERSION", Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)> _
        Public Property VERSION() As Integer
            Get
                Return Me._VERSION
            End Get
            Set(ByVal value As Integer)
                Me._VERSION = value
            End Set
        End Property
        Dim _VERSION As Integer
        <System.Xml.Serialization.XmlElementAttribute("TYPE", Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)> _
        Public Property TYPE() As String
            Get
                Return Me._TYPE
            End Get
            Set(ByVal value As String)
                Me._TYPE = value
            End Set
        End Property
        Dim _TYPE As String
        <System.Xml.Serialization.XmlElementAttribute("REN_NAME", Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)> _
        Public Property REN_NAME() As String
            Get
                Return Me._REN_NAME
            End Get
            Set(ByVal value As String)
                Me._REN_NAME = value
            End Set
        End Property
        Dim _REN_NAME As String
        <System.Xml.Serialization.XmlElementAttribute("CHART_TYPE", Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)> _
        Public Property CHART_TYPE() As String
            Get
                Return Me._CHART_TYPE
            End Get
            Set(ByVal value As String)
                Me._CHART_TYPE = value
            End Set
        End Property
        Dim _CHART_TYPE As String
        ''' <summary>
        ''' UPGRADE_DONE is held as text like the other flag-style members, so this class performs
        ''' no Boolean conversion.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute("UPGRADE_DONE", Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)> _
        Public Property UPGRADE_DONE() As String
            Get
                Return Me._UPGRADE_DONE
            End Get
            Set(ByVal value As String)
                Me._UPGRADE_DONE = value
            End Set
        End Property
        Dim _UPGRADE_DONE As String
        <System.Xml.Serialization.XmlElementAttribute("WORKBOOKID", Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)> _
        Public Property WORKBOOKID() As String
            Get
                Return Me._WORKBOOKID
            End Get
            Set(ByVal value As String)
                Me._WORKBOOKID = value
            End Set
        End Property
        Dim _WORKBOOKID As String
        <System.Xml.Serialization.XmlElementAttribute("OLDITEMID", Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)> _
        Public Property OLDITEMID() As String
            Get
                Return Me._OLDITEMID
            End Get
            Set(ByVal value As String)
                Me._OLDITEMID = value
            End Set
        End Property
        Dim _OLDITEMID As String
        <System.Xml.Serialization.XmlElementAttribute("BOOKMARK_COMP", Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)> _
        Public Property BOOKMARK_COMP() As String
            Get
                Return Me._BOOKMARK_COMP
            End Get
            Set(ByVal value As String)
                Me._BOOKMARK_COMP = value
            End Set
        End Property
        Dim _BOOKMARK_COMP As String
        <System.Xml.Serialization.XmlElementAttribute("BCTCOMP", Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)> _
        Public Property BCTCOMP() As String
            Get
                Return Me._BCTCOMP
            End Get
            Set(ByVal value As String)
                Me._BCTCOMP = value
            End Set
        End Property
        Dim _BCTCOMP As String
        <System.Xml.Serialization.XmlElementAttribute("TSTPNM", Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)> _
        Public Property TSTPNM() As String
            Get
                Return Me._TSTPNM
            End Get
            Set(ByVal value As String)
                Me._TSTPNM = value
            End Set
        End Property
        Dim _TSTPNM As String
        ''' <summary>
        ''' Decimal keeps every base-10 digit up to its precision. A 21-digit value such as
        ''' 123456789012345678901 survives a round trip exactly, where a Double would round it. The
        ''' field is 0 on a new row and always emitted.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute("TIMESTMP", Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)> _
        Public Property TIMESTMP() As Decimal
            Get
                Return Me._TIMESTMP
            End Get
            Set(ByVal value As Decimal)
                Me._TIMESTMP = value
            End Set
        End Property
        Dim _TIMESTMP As Decimal
        <System.Xml.Serialization.XmlElementAttribute("OBJSTAT", Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)> _
        Public Property OBJSTAT() As String
            Get
                Return Me._OBJSTAT
            End Get
            Set(ByVal value As String)
                Me._OBJSTAT = value
            End Set
        End Property
        Dim _OBJSTAT As String
        <System.Xml.Serialization.XmlElementAttribute("CONTREL", Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)> _
        Public Property CONTREL() As String
            Get
                Return Me._CONTREL
            End Get
            Set(ByVal value As String)
                Me._CONTREL = value
            End Set
        End Property
        Dim _CONTREL As String
        ''' <summary>
        ''' CONTTIMESTMP follows the same Decimal rules as TIMESTMP, but it is a separate field.
        ''' Setting one never changes the other.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute("CONTTIMESTMP", Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)> _
        Public Property CONTTIMESTMP() As Decimal
            Get
                Return Me._CONTTIMESTMP
            End Get
            Set(ByVal value As Decimal)
                Me._CONTTIMESTMP = value
            End Set
        End Property
        Dim _CONTTIMESTMP As Decimal
        ''' <summary>
        ''' OWNER is a free string with no check on its content here.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute("OWNER", Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)> _
        Public Property OWNER() As String
            Get
                Return Me._OWNER
            End Get
            Set(ByVal value As String)
                Me._OWNER = value
            End Set
        End Property
        Dim _OWNER As String
        <System.Xml.Serialization.XmlElementAttribute("BWAPPL", Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)> _
        Public Property BWAPPL() As String
            Get
                Return Me._BWAPPL
            End Get
            Set(ByVal value As String)
                Me._BWAPPL = value
            End Set
        End Property
        Dim _BWAPPL As String
        ''' <summary>
        ''' TXTLG is written as given. An empty string and Nothing differ on output: the empty
        ''' string yields an empty element, while Nothing yields no element.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute("TXTLG", Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)> _
        Public Property TXTLG() As String
            Get
                Return Me._TXTLG
            End Get
            Set(ByVal value As String)
                Me._TXTLG = value
            End Set
        End Property
        Dim _TXTLG As String
    End Class
    ''' <summary>
    ''' Shares OBJID through TYPE, UPGRADE_DONE, WORKBOOKID, BCTCOMP, TSTPNM, TIMESTMP, OBJSTAT,
    ''' CONTREL, CONTTIMESTMP, OWNER, BWAPPL and TXTLG with RSDT_X_BITMHEAD. In place of REN_NAME,
    ''' CHART_TYPE, OLDITEMID and BOOKMARK_COMP it has STATELESS, VARIABLESCREEN, ITEMLIB,
    ''' OLDTMPLID, SKWF_LOIO and SKWF_PHIO. There is no common base class, so the two classes do not
    ''' convert into each other.
    ''' </summary>
    <System.Serializable()> _
    Public Class RSDT_X_BTMPHEAD
        <System.Xml.Serialization.XmlElementAttribute("OBJID", Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)> _
        Public Property OBJID() As String
            Get
                Return Me._OBJID
            End Get
            Set(ByVal value As String)
                Me._OBJID = value
            End Set
        End Property
        Dim _OBJID As String
        <System.Xml.Serialization.XmlElementAttribute("OBJVERS", Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)> _
        Public Property OBJVERS() As String
            Get
                Return Me._OBJVERS
            End Get
            Set(ByVal value As String)
                Me._OBJVERS = value
            End Set
        End Property
        Dim _OBJVERS As String
        ''' <summary>
        ''' As in RSDT_X_BITMHEAD, VERSION is an Integer and is serialized as 0 until it is set.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute("VERSION", Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)> _
        Public Property VERSION() As Integer
            Get
                Return Me._VERSION
            End Get
            Set(ByVal value As Integer)
                Me._VERSION = value
            End Set
        End Property
        Dim _VERSION As Integer
        <System.Xml.Serialization.XmlElementAttribute("TYPE", Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)> _
        Public Property TYPE() As String
            Get
                Return Me._TYPE
            End Get
            Set(ByVal value As String)
                Me._TYPE = value
            End Set
        End Property
        Dim _TYPE As String
        ''' <summary>
        ''' STATELESS and VARIABLESCREEN are stored as strings, and nothing here restricts them to
        ''' particular values.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute("STATELESS", Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)> _
        Public Property STATELESS() As String
            Get
                Return Me._STATELESS
            End Get
            Set(ByVal value As String)
                Me._STATELESS = value
            End Set
        End Property
        Dim _STATELESS As String
        <System.Xml.Serialization.XmlElementAttribute("VARIABLESCREEN", Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)> _
        Public Property VARIABLESCREEN() As String
            Get
                Return Me._VARIABLESCREEN
            End Get
            Set(ByVal value As String)
                Me._VARIABLESCREEN = value
            End Set
        End Property
        Dim _VARIABLESCREEN As String
        <System.Xml.Serialization.XmlElementAttribute("ITEMLIB", Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)> _
        Public Property ITEMLIB() As String
            Get
                Return Me._ITEMLIB
            End Get
            Set(ByVal value As String)
                Me._ITEMLIB = value
            End Set
        End Property
        Dim _ITEMLIB As String
        <System.Xml.Serialization.XmlElementAttribute("UPGRADE_DONE", Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)> _
        Public Property UPGRADE_DONE() As String
            Get
                Return Me._UPGRADE_DONE
            End Get
            Set(ByVal value As String)
                Me._UPGRADE_DONE = value
            End Set
        End Property
        Dim _UPGRADE_DONE As String
        <System.Xml.Serialization.XmlElementAttribute("WORKBOOKID", Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)> _
        Public Property WORKBOOKID() As String
            Get
                Return Me._WORKBOOKID
            End Get
            Set(ByVal value As String)
                Me._WORKBOOKID = value
            End Set
        End Property
        Dim _WORKBOOKID As String
        <System.Xml.Serialization.XmlElementAttribute("OLDTMPLID", Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)> _
        Public Property OLDTMPLID() As String
            Get
                Return Me._OLDTMPLID
            End Get
            Set(ByVal value As String)
                Me._OLDTMPLID = value
            End Set
        End Property
        Dim _OLDTMPLID As String
        ''' <summary>
        ''' SKWF_LOIO and SKWF_PHIO are two independent string elements. Filling one does not
        ''' populate or validate the other.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute("SKWF_LOIO", Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)> _
        Public Property SKWF_LOIO() As String
            Get
                Return Me._SKWF_LOIO
            End Get
            Set(ByVal value As String)
                Me._SKWF_LOIO = value
            End Set
        End Property
        Dim _SKWF_LOIO As String
        <System.Xml.Serialization.XmlElementAttribute("SKWF_PHIO", Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)> _
        Public Property SKWF_PHIO() As String
            Get
                Return Me._SKWF_PHIO
            End Get
            Set(ByVal value As String)
                Me._SKWF_PHIO = value
            End Set
        End Property
        Dim _SKWF_PHIO As String
        <System.Xml.Serialization.XmlElementAttribute("BCTCOMP", Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)> _
        Public Property BCTCOMP() As String
            Get
                Return Me._BCTCOMP
            End Get
            Set(ByVal value As String)
                Me._BCTCOMP = value
            End Set
        End Property
        Dim _BCTCOMP As String
        <System.Xml.Serialization.XmlElementAttribute("TSTPNM", Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)> _
        Public Property TSTPNM() As String
            Get
                Return Me._TSTPNM
            End Get
            Set(ByVal value As String)
                Me._TSTPNM = value
            End Set
        End Property
        Dim _TSTPNM As String
        ''' <summary>
        ''' Same Decimal handling as in RSDT_X_BITMHEAD: exact digits, a default of 0, and always
        ''' present in the output.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute("TIMESTMP", Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)> _
        Public Property TIMESTMP() As Decimal
            Get
                Return Me._TIMESTMP
            End Get
            Set(ByVal value As Decimal)
                Me._TIMESTMP = value
            End Set
        End Property
        Dim _TIMESTMP As Decimal
        <System.Xml.Serialization.XmlElementAttribute("OBJSTAT", Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)> _
        Public Property OBJSTAT() As String
            Get
                Return Me._OBJSTAT
            End Get
            Set(ByVal value As String)
                Me._OBJSTAT = value
            End Set
        End Property
        Dim _OBJSTAT As String
        <System.Xml.Serialization.XmlElementAttribute("CONTREL", Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)> _
        Public Property CONTREL() As String
            Get
                Return Me._CONTREL
            End Get
            Set(ByVal value As String)
                Me._CONTREL = value
            End Set
        End Property
        Dim _CONTREL As String
        <System.Xml.Serialization.XmlElementAttribute("CONTTIMESTMP", Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)> _
        Public Property CONTTIMESTMP() As Decimal
            Get
                Return Me._CONTTIMESTMP
            End Get
            Set(ByVal value As Decimal)
                Me._CONTTIMESTMP = value
            End Set
        End Property
        Dim _CONTTIMESTMP As Decimal
        <System.Xml.Serialization.XmlElementAttribute("OWNER", Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)> _
        Public Property OWNER() As String
            Get
                Return Me._OWNER
            End Get
            Set(ByVal value As String)
                Me._OWNER = value
            End Set
        End Property
        Dim _OWNER As String
        <System.Xml.Serialization.XmlElementAttribute("BWAPPL", Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)> _
        Public Property BWAPPL() As String
            Get
                Return Me._BWAPPL
            End Get
            Set(ByVal value As String)
                Me._BWAPPL = value
            End Set
        End Property
        Dim _BWAPPL As String
        <System.Xml.Serialization.XmlElementAttribute("TXTLG", Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)> _
        Public Property TXTLG() As String
            Get
                Return Me._TXTLG
            End Get
            Set(ByVal value As String)
                Me._TXTLG = value
            End Set
        End Property
        Dim _TXTLG As String
    End Class
    ''' <summary>
    ''' A row of four strings: OBJID, OBJVERS, LANGU and TXTLG. Nothing here enforces uniqueness of
    ''' any combination, so a table may hold several rows with equal values.
    ''' </summary>
    <System.Serializable()> _
    Public Class RSDT_X_HEADTXT
        <System.Xml.Serialization.XmlElementAttribute("OBJID", Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)> _
        Public Property OBJID() As String
            Get
                Return Me._OBJID
            End Get
            Set(ByVal value As String)
                Me._OBJID = value
            End Set
        End Property
        Dim _OBJID As String
        <System.Xml.Serialization.XmlElementAttribute("OBJVERS", Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)> _
        Public Property OBJVERS() As String
            Get
                Return Me._OBJVERS
            End Get
            Set(ByVal value As String)
                Me._OBJVERS = value
            End Set
        End Property
        Dim _OBJVERS As String
        <System.Xml.Serialization.XmlElementAttribute("LANGU", Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)> _
        Public Property LANGU() As String
            Get
                Return Me._LANGU
            End Get
            Set(ByVal value As String)
                Me._LANGU = value
            End Set
        End Property
        Dim _LANGU As String
        <System.Xml.Serialization.XmlElementAttribute("TXTLG", Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)> _
        Public Property TXTLG() As String
            Get
                Return Me._TXTLG
            End Get
            Set(ByVal value As String)
                Me._TXTLG = value
            End Set
        End Property
        Dim _TXTLG As String
    End Class
    ''' <summary>
    ''' A typed list of RSDT_X_HEADTXT rows. It has the same forwarding shape as
    ''' BICS_PROV_T_MESSAGE, differing only in the row class named in each signature and cast.
    ''' </summary>
    <System.Serializable()> _
    Public Class RSDT_X_HEADTXTTable
        Inherits BExTable
        Public Function GetElementType() As System.Type
            GetElementType = GetType(RSDT_X_HEADTXT)
        End Function
        Public Function CreateNewRow() As Object
            ' The new row has all four strings set to Nothing. It stays outside the table until
            ' passed to Add.
            CreateNewRow = New RSDT_X_HEADTXT
        End Function
        ''' <summary>
        ''' The cast in the getter is what turns the stored element back into RSDT_X_HEADTXT under
        ''' Option Strict. A wrongly typed element fails here rather than at the caller.
        ''' </summary>
        Default Public Property Item(ByVal index As Integer) As RSDT_X_HEADTXT
            Get
                Return CType(List.Item(index), RSDT_X_HEADTXT)
            End Get
            Set(ByVal Value As RSDT_X_HEADTXT)
                List.Item(index) = Value
            End Set
        End Property
        ''' <summary>
        ''' A row added twice occupies two positions, and later changes to that instance show at
        ''' both positions because the list holds the reference.
        ''' </summary>
        Public Function Add(ByVal value As RSDT_X_HEADTXT) As Integer
            Return List.Add(value)
        End Function
        Public Sub Insert(ByVal index As Integer, ByVal value As RSDT_X_HEADTXT)
            List.Insert(index, value)
        End Sub
        Public Function IndexOf(ByVal value As RSDT_X_HEADTXT) As Integer
            Return List.IndexOf(value)
        End Function
        Public Function Contains(ByVal value As RSDT_X_HEADTXT) As Boolean
            Return List.Contains(value)
        End Function
        ''' <summary>
        ''' Remove relies on the list's equality test, and RSDT_X_HEADTXT keeps Object's reference
        ''' equality.
        ''' </summary>
        Public Sub Remove(ByVal value As RSDT_X_HEADTXT)
            List.Remove(value)
        End Sub
        Public Sub CopyTo(ByVal array() As RSDT_X_HEADTXT, ByVal index As Integer)
            List.CopyTo(array, index)
        End Sub
    End Class
    ''' <summary>
    ''' A row holding one byte array. The XML serializer writes a byte array as base64 text inside
    ''' the LINE element, and a Nothing array produces no LINE element.
    ''' </summary>
    <System.Serializable()> _
    Public Class RSZW_BLOBDATA
        <System.Xml.Serialization.XmlElementAttribute("LINE", Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)> _
        Public Property LINE() As Byte()
            Get
                ' The getter returns the field's own array reference, not a copy, so writing into
                ' the returned array changes the row's content.
                Return Me._LINE
            End Get
            Set(ByVal value As Byte())
                ' The setter keeps the caller's array reference. Later changes made by the caller
                ' to that array show through this row.
                Me._LINE = value
            End Set
        End Property
        ''' <summary>
        ''' Declaring the parentheses on the name makes _LINE a Byte array that is Nothing until
        ''' assigned.
        ''' </summary>
        Dim _LINE() As Byte
    End Class
    ''' <summary>
    ''' A typed list of RSZW_BLOBDATA rows. The rows keep the order in which they were added or
    ''' inserted, which matters to any reader that joins the LINE arrays end to end.
    ''' </summary>
    <System.Serializable()> _
    Public Class RSZW_BLOBDATATable
        Inherits BExTable
        Public Function GetElementType() As System.Type
            GetElementType = GetType(RSZW_BLOBDATA)
        End Function
        Public Function CreateNewRow() As Object
            CreateNewRow = New RSZW_BLOBDATA
        End Function
        ''' <summary>
        ''' Indexing returns the stored row itself, so table(0).LINE gives direct access to that
        ''' row's array.
        ''' </summary>
        Default Public Property Item(ByVal index As Integer) As RSZW_BLOBDATA
            Get
                Return CType(List.Item(index), RSZW_BLOBDATA)
            End Get
            Set(ByVal Value As RSZW_BLOBDATA)
                List.Item(index) = Value
            End Set
        End Property
        ''' <summary>
        ''' Add keeps the row reference rather than copying the bytes. Reusing one row object and
        ''' changing its LINE after adding it changes the stored content as well.
        ''' </summary>
        Public Function Add(ByVal value As RSZW_BLOBDATA) As Integer
            Return List.Add(value)
        End Function
        Public Sub Insert(ByVal index As Integer, ByVal value As RSZW_BLOBDATA)
            List.Insert(index, value)
        End Sub
        Public Function IndexOf(ByVal value As RSZW_BLOBDATA) As Integer
            Return List.IndexOf(value)
        End Function
        Public Function Contains(ByVal value As RSZW_BLOBDATA) As Boolean
            Return List.Contains(value)
        End Function
        Public Sub Remove(ByVal value As RSZW_BLOBDATA)
            List.Remove(value)
        End Sub
        ''' <summary>
        ''' CopyTo copies row references only. The byte arrays stay shared between the table's rows
        ''' and the target array.
        ''' </summary>
        Public Sub CopyTo(ByVal array() As RSZW_BLOBDATA, ByVal index As Integer)
            List.CopyTo(array, index)
        End Sub
    End Class
    ''' <summary>
    ''' Three string elements. BLOBLEN is held as text, so using it as a number needs an explicit
    ''' parse under Option Strict. Nothing here compares it with the size of any byte array.
    ''' </summary>
    <System.Serializable()> _
    Public Class RSZW_BLOBINFO
        <System.Xml.Serialization.XmlElementAttribute("BLOBID", Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)> _
        Public Property BLOBID() As String
            Get
                Return Me._BLOBID
            End Get
            Set(ByVal value As String)
                Me._BLOBID = value
            End Set
        End Property
        Dim _BLOBID As String
        <System.Xml.Serialization.XmlElementAttribute("BLOBLEN", Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)> _
        Public Property BLOBLEN() As String
            Get
                Return Me._BLOBLEN
            End Get
            Set(ByVal value As String)
                Me._BLOBLEN = value
            End Set
        End Property
        Dim _BLOBLEN As String
        <System.Xml.Serialization.XmlElementAttribute("CHARTTYPE", Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)> _
        Public Property CHARTTYPE() As String
            Get
                Return Me._CHARTTYPE
            End Get
            Set(ByVal value As String)
                Me._CHARTTYPE = value
            End Set
        End Property
        Dim _CHARTTYPE As String
    End Class
    ''' <summary>
    ''' A typed list of RSZW_BLOBINFO rows, built on the same forwarding pattern as the other tables
    ''' in this file.
    ''' </summary>
    <System.Serializable()> _
    Public Class RSZW_BLOBINFOTable
        Inherits BExTable
        Public Function GetElementType() As System.Type
            GetElementType = GetType(RSZW_BLOBINFO)
        End Function
        Public Function CreateNewRow() As Object
            CreateNewRow = New RSZW_BLOBINFO
        End Function
        ''' <summary>
        ''' An out-of-range index is handled by List, not here. The CType cast only runs once List
        ''' has returned an element.
        ''' </summary>
        Default Public Property Item(ByVal index As Integer) As RSZW_BLOBINFO
            Get
                Return CType(List.Item(index), RSZW_BLOBINFO)
            End Get
            Set(ByVal Value As RSZW_BLOBINFO)
                List.Item(index) = Value
            End Set
        End Property
        ''' <summary>
        ''' No check is made that BLOBID is unique across rows. Two rows with the same BLOBID are
        ''' both kept.
        ''' </summary>
        Public Function Add(ByVal value As RSZW_BLOBINFO) As Integer
            Return List.Add(value)
        End Function
        Public Sub Insert(ByVal index As Integer, ByVal value As RSZW_BLOBINFO)
            List.Insert(index, value)
        End Sub
        Public Function IndexOf(ByVal value As RSZW_BLOBINFO) As Integer
            Return List.IndexOf(value)
        End Function
        Public Function Contains(ByVal value As RSZW_BLOBINFO) As Boolean
            Return List.Contains(value)
        End Function
        Public Sub Remove(ByVal value As RSZW_BLOBINFO)
            List.Remove(value)
        End Sub
        Public Sub CopyTo(ByVal array() As RSZW_BLOBINFO, ByVal index As Integer)
            List.CopyTo(array, index)
        End Sub
    End Class
    ''' <summary>
    ''' A row with one string element, STRVALUE. The value is stored and serialized exactly as
    ''' given, with no escaping or transformation done in this class.
    ''' </summary>
    <System.Serializable()> _
    Public Class RSZW_EPAR_ESCAPE
        <System.Xml.Serialization.XmlElementAttribute("STRVALUE", Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)> _
        Public Property STRVALUE() As String
            Get
                Return Me._STRVALUE
            End Get
            Set(ByVal value As String)
                Me._STRVALUE = value
            End Set
        End Property
        Dim _STRVALUE As String
    End Class
    ''' <summary>
    ''' A typed list of RSZW_EPAR_ESCAPE rows. Each row carries a single STRVALUE, so the table is
    ''' an ordered list of strings in their XML element form.
    ''' </summary>
    <System.Serializable()> _
    Public Class RSZW_EPAR_ESCAPETable
        Inherits BExTable
        Public Function GetElementType() As System.Type
            GetElementType = GetType(RSZW_EPAR_ESCAPE)
        End Function
        Public Function CreateNewRow() As Object
            CreateNewRow = New RSZW_EPAR_ESCAPE
        End Function
        ''' <summary>
        ''' The getter's cast returns RSZW_EPAR_ESCAPE, so table(i).STRVALUE reads a value without
        ''' any further conversion.
        ''' </summary>
        Default Public Property Item(ByVal index As Integer) As RSZW_EPAR_ESCAPE
            Get
                Return CType(List.Item(index), RSZW_EPAR_ESCAPE)
            End Get
            Set(ByVal Value As RSZW_EPAR_ESCAPE)
                List.Item(index) = Value
            End Set
        End Property
        ''' <summary>
        ''' Add appends one row. For example, three calls on an empty table leave rows at positions
        ''' 0, 1 and 2 in call order, if List appends as an ordered list does.
        ''' </summary>
        Public Function Add(ByVal value As RSZW_EPAR_ESCAPE) As Integer
            Return List.Add(value)
        End Function
        Public Sub Insert(ByVal index As Integer, ByVal value As RSZW_EPAR_ESCAPE)
            List.Insert(index, value)
        End Sub
        Public Function IndexOf(ByVal value As RSZW_EPAR_ESCAPE) As Integer
            Return List.IndexOf(value)
        End Function
        Public Function Contains(ByVal value As RSZW_EPAR_ESCAPE) As Boolean
            Return List.Contains(value)
        End Function
        Public Sub Remove(ByVal value As RSZW_EPAR_ESCAPE)
            List.Remove(value)
        End Sub
        Public Sub CopyTo(ByVal array() As RSZW_EPAR_ESCAPE, ByVal index As Integer)
            List.CopyTo(array, index)
        End Sub
    End Class
    ''' <summary>
    ''' A row whose only element is DUMMY. It has the same shape as RSDT_EPAR_OBJSET and
    ''' RSZW_EPAR_ITEMSET, but remains a distinct type for the serializer.
    ''' </summary>
    <System.Serializable()> _
    Public Class RSZW_EPAR_ITEMGET
        <System.Xml.Serialization.XmlElementAttribute("DUMMY", Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)> _
        Public Property DUMMY() As String
            Get
                Return Me._DUMMY
            End Get
            Set(ByVal value As String)
                Me._DUMMY = value
            End Set
        End Property
        Dim _DUMMY As String
    End Class
    ''' <summary>
    ''' A typed list of RSZW_EPAR_ITEMGET rows, forwarding each call to the inherited List.
    ''' </summary>
    <System.Serializable()> _
    Public Class RSZW_EPAR_ITEMGETTable
        Inherits BExTable
        Public Function GetElementType() As System.Type
            GetElementType = GetType(RSZW_EPAR_ITEMGET)
        End Function
        Public Function CreateNewRow() As Object
            CreateNewRow = New RSZW_EPAR_ITEMGET
        End Function
        ''' <summary>
        ''' A default property on this table lets callers write table(i), and the result is typed
        ''' RSZW_EPAR_ITEMGET.
        ''' </summary>
        Default Public Property Item(ByVal index As Integer) As RSZW_EPAR_ITEMGET
            Get
                Return CType(List.Item(index), RSZW_EPAR_ITEMGET)
            End Get
            Set(ByVal Value As RSZW_EPAR_ITEMGET)
                List.Item(index) = Value
            End Set
        End Property
        Public Function Add(ByVal value As RSZW_EPAR_ITEMGET) As Integer
            Return List.Add(value)
        End Function
        Public Sub Insert(ByVal index As Integer, ByVal value As RSZW_EPAR_ITEMGET)
            List.Insert(index, value)
        End Sub
        Public Function IndexOf(ByVal value As RSZW_EPAR_ITEMGET) As Integer
            Return List.IndexOf(value)
        End Function
        Public Function Contains(ByVal value As RSZW_EPAR_ITEMGET) As Boolean
            Return List.Contains(value)
        End Function
        Public Sub Remove(ByVal value As RSZW_EPAR_ITEMGET)
            List.Remove(value)
        End Sub
        Public Sub CopyTo(ByVal array() As RSZW_EPAR_ITEMGET, ByVal index As Integer)
            List.CopyTo(array, index)
        End Sub
    End Class
    ''' <summary>
    ''' Another single-element DUMMY row. Because the classes are separate, a RSZW_EPAR_ITEMGET
    ''' instance cannot be added to the RSZW_EPAR_ITEMSET table through these typed methods.
    ''' </summary>
    <System.Serializable()> _
    Public Class RSZW_EPAR_ITEMSET
        <System.Xml.Serialization.XmlElementAttribute("DUMMY", Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)> _
        Public Property DUMMY() As String
            Get
                Return Me._DUMMY
            End Get
            Set(ByVal value As String)
                Me._DUMMY = value
            End Set
        End Property
        Dim _DUMMY As String
    End Class
    ''' <summary>
    ''' A typed list of RSZW_EPAR_ITEMSET rows. As with the other tables, CreateNewRow does not add
    ''' the new row it builds.
    ''' </summary>
    <System.Serializable()> _
    Public Class RSZW_EPAR_ITEMSETTable
        Inherits BExTable
        Public Function GetElementType() As System.Type
            GetElementType = GetType(RSZW_EPAR_ITEMSET)
        End Function
        Public Function CreateNewRow() As Object
            CreateNewRow = New RSZW_EPAR_ITEMSET
        End Function
        ''' <summary>
        ''' If the list holds an element that is not RSZW_EPAR_ITEMSET, the getter's CType throws
        ''' InvalidCastException.
        ''' </summary>
        Default Public Property Item(ByVal index As Integer) As RSZW_EPAR_ITEMSET
            Get
                Return CType(List.Item(index), RSZW_EPAR_ITEMSET)
            End Get
            Set(ByVal Value As RSZW_EPAR_ITEMSET)
                List.Item(index) = Value
            End Set
        End Property
        ''' <summary>
        ''' Add does not check for Nothing at this level, so a Nothing row is passed to List.Add
        ''' unchanged.
        ''' </summary>
        Public Function Add(ByVal value As RSZW_EPAR_ITEMSET) As Integer
            Return List.Add(value)
        End Function
        Public Sub Insert(ByVal index As Integer, ByVal value As RSZW_EPAR_ITEMSET)
            List.Insert(index, value)
        End Sub
        Public Function IndexOf(ByVal value As RSZW_EPAR_ITEMSET) As Integer
            Return List.IndexOf(value)
        End Function
        Public Function Contains(ByVal value As RSZW_EPAR_ITEMSET) As Boolean
            Return List.Contains(value)
        End Function
        Public Sub Remove(ByVal value As RSZW_EPAR_ITEMSET)
            List.Remove(value)
        End Sub
        ''' <summary>
        ''' The target array's element type is RSZW_EPAR_ITEMSET, so it needs room for every row
        ''' from index onward.
        ''' </summary>
        Public Sub CopyTo(ByVal array() As RSZW_EPAR_ITEMSET, ByVal index As Integer)
            List.CopyTo(array, index)
        End Sub
    End Class
End Namespace
