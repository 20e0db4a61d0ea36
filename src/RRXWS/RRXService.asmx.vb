Namespace com.sap.bi.et.Communication.RRXWS
    ''' <summary>
    ''' Record for one report dimension. Every String left as Nothing is omitted from the XML. "" is
    ''' written as an empty element and reads back as "", so Nothing and "" stay distinct across a
    ''' round trip.
    ''' </summary>
    <System.Serializable()> _
    Public Class RRX_DIM
        Inherits Object

        ''' <summary>
        ''' Because of Serializable, formatters that honour that attribute store the private field
        ''' names, not the property names. Renaming a field breaks reading data written before the
        ''' rename.
        ''' </summary>
        Private _IOBJNM As String

        ''' <summary>
        ''' Like every private field in these three classes, _IOBJTXT is invisible to XmlSerializer,
        ''' which reads and writes only the public properties. Its name matters only to formatters
        ''' driven by the Serializable attribute.
        ''' </summary>
        Private _IOBJTXT As String

        ''' <summary>
        ''' _SUMABLE holds text, not a Boolean. Whatever string arrives in the SUMABLE element is
        ''' kept as it is, so no value is brought to one fixed spelling.
        ''' </summary>
        Private _SUMABLE As String

        ''' <summary>
        ''' _IS_STRUCTURE is a String too. Code that tests it must compare text. Nothing and ""
        ''' differ under String.Equals, but VB's = operator treats them as equal.
        ''' </summary>
        Private _IS_STRUCTURE As String

        ''' <summary>
        ''' _AXIS is not limited to any set of values here. The setter accepts whatever text it
        ''' receives.
        ''' </summary>
        Private _AXIS As String

        ''' <summary>
        ''' _POSIT is text. The Integer _FLAT_POSIT further down is a separate field, and nothing
        ''' keeps the two in step.
        ''' </summary>
        Private _POSIT As String

        ''' <summary>
        ''' _CHAVL_EXT, _CHAVL_TXT and _CHAVL below are three separate storage slots. A row can
        ''' carry any combination of them set or left Nothing.
        ''' </summary>
        Private _CHAVL_EXT As String

        Private _CHAVL_TXT As String

        ''' <summary>
        ''' _CHAVL shares its element name with RRX_DRILL's CHAVL. The two classes are unrelated
        ''' types, and nothing here copies a value between them.
        ''' </summary>
        Private _CHAVL As String

        ''' <summary>
        ''' _NODE_IOBJNM is separate from _IOBJNM. Setting one leaves the other as it was, and they
        ''' may hold different text.
        ''' </summary>
        Private _NODE_IOBJNM As String

        ''' <summary>
        ''' _CUMUL is stored and written exactly as set, including any leading or trailing spaces.
        ''' </summary>
        Private _CUMUL As String

        ''' <summary>
        ''' _PLEVEL and _HPLEVEL are both text. If levels are compared as strings, "2" sorts after
        ''' "10", so convert them before ordering rows by level.
        ''' </summary>
        Private _PLEVEL As String

        ''' <summary>
        ''' _NOSUMS, like _SUMABLE, is a String rather than a Boolean. Any text, including "", is a
        ''' legal value here.
        ''' </summary>
        Private _NOSUMS As String

        ''' <summary>
        ''' _IOBJPRSNT and the later _MA_IOBJPRSNT are separate fields. Setting one does not fill
        ''' the other.
        ''' </summary>
        Private _IOBJPRSNT As String

        ''' <summary>
        ''' _STRT_LVL looks numeric but is stored as text. Converting it is left to callers, and
        ''' Integer.Parse("") throws FormatException, so "" and Nothing need handling before a
        ''' parse.
        ''' </summary>
        Private _STRT_LVL As String

        ''' <summary>
        ''' _HRY_ACTIVE is text. Whether a hierarchy is on is not derived from _HIENM or any other
        ''' field.
        ''' </summary>
        Private _HRY_ACTIVE As String

        ''' <summary>
        ''' _HIENM, _VERSION and _DATETO each have a matching FLAG field further down. All six are
        ''' set independently.
        ''' </summary>
        Private _HIENM As String

        Private _VERSION As String

        Private _DATETO As String

        ''' <summary>
        ''' _S_TYP starts a group of five fields with the suffixes TYP, OBJ, DIR, ELTUID1 and
        ''' ELTUID2. The _HS_ group repeats the same suffixes.
        ''' </summary>
        Private _S_TYP As String

        Private _S_OBJ As String

        Private _S_DIR As String

        ''' <summary>
        ''' _S_ELTUID1 and _S_ELTUID2 are two independent strings. Neither is derived from the other
        ''' or from _ELTUID.
        ''' </summary>
        Private _S_ELTUID1 As String

        Private _S_ELTUID2 As String

        ''' <summary>
        ''' _HS_TYP through _HS_ELTUID2 mirror the _S_ group name for name. Each field is still
        ''' stored and written on its own.
        ''' </summary>
        Private _HS_TYP As String

        Private _HS_OBJ As String

        Private _HS_DIR As String

        Private _HS_ELTUID1 As String

        Private _HS_ELTUID2 As String

        ''' <summary>
        ''' _HPLEVEL is text, like _PLEVEL. No arithmetic or range check is done on either.
        ''' </summary>
        Private _HPLEVEL As String

        ''' <summary>
        ''' _NODEID is text, and no uniqueness across rows is checked. Two rows in one RRX_DIMTable
        ''' may therefore carry the same NODEID.
        ''' </summary>
        Private _NODEID As String

        ''' <summary>
        ''' _COND_NR is a String. A number sent as "01" stays "01" and is not equal to "1" when
        ''' compared as text.
        ''' </summary>
        Private _COND_NR As String

        Private _CONTAINS_KYF As String

        Private _GISTP As String

        Private _GISATTRINM As String

        ''' <summary>
        ''' _ACTIVE_SELECTION and _ACTIVE_CONDITION are independent strings. Nothing here ties them
        ''' to _SELECTION_TYPE or _COND_NR.
        ''' </summary>
        Private _ACTIVE_SELECTION As String

        Private _ACTIVE_CONDITION As String

        ''' <summary>
        ''' _HRY_NODE_POSIT is a third position-like field, beside _POSIT and the Integer
        ''' _FLAT_POSIT. Like _POSIT, it is text.
        ''' </summary>
        Private _HRY_NODE_POSIT As String

        ''' <summary>
        ''' _HIENMFLAG, _VERSIONFLAG and _DATETOFLAG are Strings. On the wire they carry whatever
        ''' text was set, not a true/false value.
        ''' </summary>
        Private _HIENMFLAG As String

        Private _VERSIONFLAG As String

        Private _DATETOFLAG As String

        ''' <summary>
        ''' FLAT_POSIT and FLAT_S_POSIT are the only non-String members. Their default of 0 is a
        ''' real value on the wire, not an omission.
        ''' </summary>
        Private _FLAT_POSIT As Integer

        ''' <summary>
        ''' _FLAT_S_POSIT is the second Integer field. Like _FLAT_POSIT, it starts at 0 in a new row
        ''' and has no "unset" state.
        ''' </summary>
        Private _FLAT_S_POSIT As Integer

        ''' <summary>
        ''' _FLAT_S_TYP and _FLAT_S_DIR are text, unlike _FLAT_S_POSIT beside them. Only these two
        ''' of the three FLAT_S fields can be left out of the XML by leaving them Nothing.
        ''' </summary>
        Private _FLAT_S_TYP As String

        Private _FLAT_S_DIR As String

        ''' <summary>
        ''' _ALEAFNODSP and _ALEAFNODCH are two separate strings with no rule linking them.
        ''' </summary>
        Private _ALEAFNODSP As String

        Private _ALEAFNODCH As String

        Private _SPOC As String

        ''' <summary>
        ''' _ELTUID here and RRX_FAC's _ELTUID share an element name but live in different classes.
        ''' Nothing here matches a dimension row to a factor row by it.
        ''' </summary>
        Private _ELTUID As String

        ''' <summary>
        ''' _MA_S_OBJ begins the MA_ fields, which are declared among other fields rather than
        ''' together. Each is stored independently, like the _S_ and _HS_ groups.
        ''' </summary>
        Private _MA_S_OBJ As String

        ''' <summary>
        ''' _FLAG2, _THJT and _FLAG4 are plain Strings like the rest. Nothing in this class reads
        ''' them to decide anything.
        ''' </summary>
        Private _FLAG2 As String

        Private _THJT As String

        Private _FLAG4 As String

        Private _MA_S_DIR As String

        Private _MA_ACTIVE As String

        Private _MA_POSIT As String

        ''' <summary>
        ''' _SELECTION_TYPE is free text. No member of this class holds logic, so its value changes
        ''' no behaviour here.
        ''' </summary>
        Private _SELECTION_TYPE As String

        Private _MA_IOBJPRSNT As String

        Private _MA_S_TYP As String

        ''' <summary>
        ''' XmlSerializer needs a public parameterless constructor to build instances while reading.
        ''' Removing it, or offering only constructors with parameters, makes the type unusable for
        ''' it. After construction every String is Nothing and both Integers are 0.
        ''' </summary>
        Public Sub New()
            ' Calls Object's constructor. This class has no field initializers, so nothing else
            ' runs before the body ends.
            MyBase.New
        End Sub

        ''' <summary>
        ''' Only the element name given here appears on the wire. The property itself can be renamed
        ''' without changing the XML, but changing this string changes what callers must send and
        ''' read. Unqualified means the child element carries no namespace even when its parent
        ''' element does.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute("IOBJNM", Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)> _
        Public Property IOBJNM() As String
            Get
                ' Returns the stored reference as it is. That is Nothing for a row that was never
                ' given IOBJNM, or one read from XML without that element.
                Return Me._IOBJNM
            End Get
            Set(ByVal Value As String)
                ' VB names are case-insensitive, so value here is the Value parameter. No check is
                ' made, and Nothing, "" and any other text are stored as given.
                Me._IOBJNM = value
            End Set
        End Property

        ''' <summary>
        ''' On read, element names are matched case-sensitively. An incoming iobjtxt element is not
        ''' bound here and leaves IOBJTXT as Nothing; XmlSerializer skips elements it does not
        ''' recognise.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute("IOBJTXT", Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)> _
        Public Property IOBJTXT() As String
            Get
                Return Me._IOBJTXT
            End Get
            Set(ByVal Value As String)
                ' Strings are immutable, so storing the caller's reference is enough. Later
                ' changes the caller makes to its own variable do not reach this row.
                Me._IOBJTXT = value
            End Set
        End Property

        ''' <summary>
        ''' SUMABLE is written as its own element whenever it is not Nothing. Writing no longer
        ''' depends on the value being meaningful.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute("SUMABLE", Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)> _
        Public Property SUMABLE() As String
            Get
                Return Me._SUMABLE
            End Get
            Set(ByVal Value As String)
                Me._SUMABLE = value
            End Set
        End Property

        ''' <summary>
        ''' IS_STRUCTURE has no Order setting in its attribute, nor does any member here. Element
        ''' order is left to how the serializer walks the properties.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute("IS_STRUCTURE", Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)> _
        Public Property IS_STRUCTURE() As String
            Get
                Return Me._IS_STRUCTURE
            End Get
            Set(ByVal Value As String)
                Me._IS_STRUCTURE = value
            End Set
        End Property

        <System.Xml.Serialization.XmlElementAttribute("AXIS", Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)> _
        Public Property AXIS() As String
            Get
                Return Me._AXIS
            End Get
            Set(ByVal Value As String)
                ' No trimming or case change happens, so "x" and "X" are stored and sent as
                ' different values.
                Me._AXIS = value
            End Set
        End Property

        ''' <summary>
        ''' POSIT is text, so comparing two positions as strings puts "10" before "9". Nothing in
        ''' this class converts it to a number.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute("POSIT", Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)> _
        Public Property POSIT() As String
            Get
                Return Me._POSIT
            End Get
            Set(ByVal Value As String)
                Me._POSIT = value
            End Set
        End Property

        ''' <summary>
        ''' CHAVL, CHAVL_EXT and CHAVL_TXT are stored independently. Setting one does not change the
        ''' others, and nothing keeps them in agreement.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute("CHAVL_EXT", Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)> _
        Public Property CHAVL_EXT() As String
            Get
                Return Me._CHAVL_EXT
            End Get
            Set(ByVal Value As String)
                Me._CHAVL_EXT = value
            End Set
        End Property

        <System.Xml.Serialization.XmlElementAttribute("CHAVL_TXT", Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)> _
        Public Property CHAVL_TXT() As String
            Get
                Return Me._CHAVL_TXT
            End Get
            Set(ByVal Value As String)
                Me._CHAVL_TXT = value
            End Set
        End Property

        ''' <summary>
        ''' The CHAVL getter returns exactly what was last set or read. There is no fallback to
        ''' CHAVL_EXT or CHAVL_TXT when it is Nothing.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute("CHAVL", Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)> _
        Public Property CHAVL() As String
            Get
                Return Me._CHAVL
            End Get
            Set(ByVal Value As String)
                Me._CHAVL = value
            End Set
        End Property

        <System.Xml.Serialization.XmlElementAttribute("NODE_IOBJNM", Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)> _
        Public Property NODE_IOBJNM() As String
            Get
                Return Me._NODE_IOBJNM
            End Get
            Set(ByVal Value As String)
                Me._NODE_IOBJNM = value
            End Set
        End Property

        ''' <summary>
        ''' The CUMUL setter does no trimming, so " X" and "X" are different values both in memory
        ''' and on the wire.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute("CUMUL", Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)> _
        Public Property CUMUL() As String
            Get
                Return Me._CUMUL
            End Get
            Set(ByVal Value As String)
                Me._CUMUL = value
            End Set
        End Property

        ''' <summary>
        ''' PLEVEL is handed out as text. Callers that need a number must convert it, and an unset
        ''' row gives Nothing, not 0.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute("PLEVEL", Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)> _
        Public Property PLEVEL() As String
            Get
                Return Me._PLEVEL
            End Get
            Set(ByVal Value As String)
                Me._PLEVEL = value
            End Set
        End Property

        <System.Xml.Serialization.XmlElementAttribute("NOSUMS", Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)> _
        Public Property NOSUMS() As String
            Get
                Return Me._NOSUMS
            End Get
            Set(ByVal Value As String)
                Me._NOSUMS = value
            End Set
        End Property

        <System.Xml.Serialization.XmlElementAttribute("IOBJPRSNT", Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)> _
        Public Property IOBJPRSNT() As String
            Get
                Return Me._IOBJPRSNT
            End Get
            Set(ByVal Value As String)
                Me._IOBJPRSNT = value
            End Set
        End Property

        ''' <summary>
        ''' STRT_LVL follows the same text rule as PLEVEL. An empty element reads back as "", not as
        ''' a level.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute("STRT_LVL", Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)> _
        Public Property STRT_LVL() As String
            Get
                Return Me._STRT_LVL
            End Get
            Set(ByVal Value As String)
                Me._STRT_LVL = value
            End Set
        End Property

        ''' <summary>
        ''' VB's = treats Nothing like "". For example, HRY_ACTIVE = "" is True for a row where it
        ''' was never set, even though the XML omitted the element.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute("HRY_ACTIVE", Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)> _
        Public Property HRY_ACTIVE() As String
            Get
                Return Me._HRY_ACTIVE
            End Get
            Set(ByVal Value As String)
                Me._HRY_ACTIVE = value
            End Set
        End Property

        ''' <summary>
        ''' HIENM and HIENMFLAG are read and written separately. Setting HIENM does not set the
        ''' flag, and XML that carries one without the other leaves the missing one Nothing.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute("HIENM", Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)> _
        Public Property HIENM() As String
            Get
                Return Me._HIENM
            End Get
            Set(ByVal Value As String)
                Me._HIENM = value
            End Set
        End Property

        ''' <summary>
        ''' VERSION is independent of VERSIONFLAG in the same way HIENM is independent of HIENMFLAG.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute("VERSION", Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)> _
        Public Property VERSION() As String
            Get
                Return Me._VERSION
            End Get
            Set(ByVal Value As String)
                Me._VERSION = value
            End Set
        End Property

        ''' <summary>
        ''' DATETO is text. No date format is parsed or enforced here, so whatever string the caller
        ''' sets is sent unchanged.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute("DATETO", Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)> _
        Public Property DATETO() As String
            Get
                Return Me._DATETO
            End Get
            Set(ByVal Value As String)
                Me._DATETO = value
            End Set
        End Property

        ''' <summary>
        ''' S_TYP, S_OBJ and S_DIR are written only when set, so a row can send any subset of the
        ''' group.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute("S_TYP", Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)> _
        Public Property S_TYP() As String
            Get
                Return Me._S_TYP
            End Get
            Set(ByVal Value As String)
                Me._S_TYP = value
            End Set
        End Property

        <System.Xml.Serialization.XmlElementAttribute("S_OBJ", Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)> _
        Public Property S_OBJ() As String
            Get
                Return Me._S_OBJ
            End Get
            Set(ByVal Value As String)
                Me._S_OBJ = value
            End Set
        End Property

        <System.Xml.Serialization.XmlElementAttribute("S_DIR", Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)> _
        Public Property S_DIR() As String
            Get
                Return Me._S_DIR
            End Get
            Set(ByVal Value As String)
                Me._S_DIR = value
            End Set
        End Property

        ''' <summary>
        ''' S_ELTUID1 is copied nowhere. Giving it a value does not fill S_ELTUID2 or ELTUID.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute("S_ELTUID1", Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)> _
        Public Property S_ELTUID1() As String
            Get
                Return Me._S_ELTUID1
            End Get
            Set(ByVal Value As String)
                Me._S_ELTUID1 = value
            End Set
        End Property

        <System.Xml.Serialization.XmlElementAttribute("S_ELTUID2", Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)> _
        Public Property S_ELTUID2() As String
            Get
                Return Me._S_ELTUID2
            End Get
            Set(ByVal Value As String)
                Me._S_ELTUID2 = value
            End Set
        End Property

        ''' <summary>
        ''' HS_TYP has the same shape as S_TYP, but the two properties are distinct, and a value set
        ''' on one never shows up on the other.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute("HS_TYP", Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)> _
        Public Property HS_TYP() As String
            Get
                Return Me._HS_TYP
            End Get
            Set(ByVal Value As String)
                Me._HS_TYP = value
            End Set
        End Property

        <System.Xml.Serialization.XmlElementAttribute("HS_OBJ", Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)> _
        Public Property HS_OBJ() As String
            Get
                Return Me._HS_OBJ
            End Get
            Set(ByVal Value As String)
                Me._HS_OBJ = value
            End Set
        End Property

        <System.Xml.Serialization.XmlElementAttribute("HS_DIR", Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)> _
        Public Property HS_DIR() As String
            Get
                Return Me._HS_DIR
            End Get
            Set(ByVal Value As String)
                Me._HS_DIR = value
            End Set
        End Property

        <System.Xml.Serialization.XmlElementAttribute("HS_ELTUID1", Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)> _
        Public Property HS_ELTUID1() As String
            Get
                Return Me._HS_ELTUID1
            End Get
            Set(ByVal Value As String)
                Me._HS_ELTUID1 = value
            End Set
        End Property

        <System.Xml.Serialization.XmlElementAttribute("HS_ELTUID2", Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)> _
        Public Property HS_ELTUID2() As String
            Get
                Return Me._HS_ELTUID2
            End Get
            Set(ByVal Value As String)
                Me._HS_ELTUID2 = value
            End Set
        End Property

        ''' <summary>
        ''' HPLEVEL is text. Reading an element such as &lt;HPLEVEL&gt;3&lt;/HPLEVEL&gt; gives the
        ''' string "3".
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute("HPLEVEL", Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)> _
        Public Property HPLEVEL() As String
            Get
                Return Me._HPLEVEL
            End Get
            Set(ByVal Value As String)
                Me._HPLEVEL = value
            End Set
        End Property

        ''' <summary>
        ''' NODEID is returned as stored. Lookups by node across a table must scan the rows, since
        ''' the table offers only instance-based search.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute("NODEID", Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)> _
        Public Property NODEID() As String
            Get
                Return Me._NODEID
            End Get
            Set(ByVal Value As String)
                Me._NODEID = value
            End Set
        End Property

        ''' <summary>
        ''' COND_NR keeps leading zeros and spaces because it is never parsed.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute("COND_NR", Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)> _
        Public Property COND_NR() As String
            Get
                Return Me._COND_NR
            End Get
            Set(ByVal Value As String)
                Me._COND_NR = value
            End Set
        End Property

        <System.Xml.Serialization.XmlElementAttribute("CONTAINS_KYF", Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)> _
        Public Property CONTAINS_KYF() As String
            Get
                Return Me._CONTAINS_KYF
            End Get
            Set(ByVal Value As String)
                Me._CONTAINS_KYF = value
            End Set
        End Property

        <System.Xml.Serialization.XmlElementAttribute("GISTP", Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)> _
        Public Property GISTP() As String
            Get
                Return Me._GISTP
            End Get
            Set(ByVal Value As String)
                Me._GISTP = value
            End Set
        End Property

        <System.Xml.Serialization.XmlElementAttribute("GISATTRINM", Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)> _
        Public Property GISATTRINM() As String
            Get
                Return Me._GISATTRINM
            End Get
            Set(ByVal Value As String)
                Me._GISATTRINM = value
            End Set
        End Property

        ''' <summary>
        ''' ACTIVE_SELECTION and ACTIVE_CONDITION each appear in the XML only when set. An incoming
        ''' row may set either one, both or neither.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute("ACTIVE_SELECTION", Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)> _
        Public Property ACTIVE_SELECTION() As String
            Get
                Return Me._ACTIVE_SELECTION
            End Get
            Set(ByVal Value As String)
                Me._ACTIVE_SELECTION = value
            End Set
        End Property

        <System.Xml.Serialization.XmlElementAttribute("ACTIVE_CONDITION", Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)> _
        Public Property ACTIVE_CONDITION() As String
            Get
                Return Me._ACTIVE_CONDITION
            End Get
            Set(ByVal Value As String)
                Me._ACTIVE_CONDITION = value
            End Set
        End Property

        ''' <summary>
        ''' HRY_NODE_POSIT, like POSIT, sorts as text, so "10" comes before "9".
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute("HRY_NODE_POSIT", Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)> _
        Public Property HRY_NODE_POSIT() As String
            Get
                Return Me._HRY_NODE_POSIT
            End Get
            Set(ByVal Value As String)
                Me._HRY_NODE_POSIT = value
            End Set
        End Property

        ''' <summary>
        ''' Stored as text, not Boolean. Nothing here converts it, so "" and Nothing remain
        ''' different values, and any other string is kept verbatim.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute("HIENMFLAG", Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)> _
        Public Property HIENMFLAG() As String
            Get
                Return Me._HIENMFLAG
            End Get
            Set(ByVal Value As String)
                Me._HIENMFLAG = value
            End Set
        End Property

        ''' <summary>
        ''' VERSIONFLAG is a String like HIENMFLAG. Reading &lt;VERSIONFLAG/&gt; gives "", and a
        ''' missing element gives Nothing.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute("VERSIONFLAG", Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)> _
        Public Property VERSIONFLAG() As String
            Get
                Return Me._VERSIONFLAG
            End Get
            Set(ByVal Value As String)
                Me._VERSIONFLAG = value
            End Set
        End Property

        ''' <summary>
        ''' DATETOFLAG is set independently of DATETO. A row can carry a flag with no date, or a
        ''' date with no flag.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute("DATETOFLAG", Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)> _
        Public Property DATETOFLAG() As String
            Get
                Return Me._DATETOFLAG
            End Get
            Set(ByVal Value As String)
                Me._DATETOFLAG = value
            End Set
        End Property

        ''' <summary>
        ''' Unlike the String members, this is an Integer, so the serializer always writes it. An
        ''' unset row sends 0, and a reader cannot tell "never set" from 0. On input, an empty or
        ''' non-numeric FLAT_POSIT element makes deserialization fail instead of arriving as
        ''' Nothing.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute("FLAT_POSIT", Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)> _
        Public Property FLAT_POSIT() As Integer
            Get
                ' Sorting rows by this value is numeric: 9 comes before 10. Ordering by POSIT as
                ' text gives the opposite.
                Return Me._FLAT_POSIT
            End Get
            Set(ByVal Value As Integer)
                ' Any Int32 is accepted, including negative numbers. On read, a value such as
                ' 2147483648 is outside the Int32 range and makes deserialization fail instead of
                ' wrapping.
                Me._FLAT_POSIT = value
            End Set
        End Property

        ''' <summary>
        ''' Same rule as FLAT_POSIT: it is always written, with 0 when unset, and an empty element
        ''' on input fails deserialization.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute("FLAT_S_POSIT", Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)> _
        Public Property FLAT_S_POSIT() As Integer
            Get
                ' Returns 0 for a new row. Nothing in this class keeps it in line with FLAT_POSIT
                ' or POSIT.
                Return Me._FLAT_S_POSIT
            End Get
            Set(ByVal Value As Integer)
                ' Same range rule as FLAT_POSIT: −2147483648 to 2147483647, with out-of-range text
                ' rejected when the XML is read.
                Me._FLAT_S_POSIT = value
            End Set
        End Property

        ''' <summary>
        ''' FLAT_S_TYP is text and may be omitted. That is unlike FLAT_S_POSIT, which is written for
        ''' every row.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute("FLAT_S_TYP", Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)> _
        Public Property FLAT_S_TYP() As String
            Get
                Return Me._FLAT_S_TYP
            End Get
            Set(ByVal Value As String)
                Me._FLAT_S_TYP = value
            End Set
        End Property

        <System.Xml.Serialization.XmlElementAttribute("FLAT_S_DIR", Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)> _
        Public Property FLAT_S_DIR() As String
            Get
                Return Me._FLAT_S_DIR
            End Get
            Set(ByVal Value As String)
                Me._FLAT_S_DIR = value
            End Set
        End Property

        <System.Xml.Serialization.XmlElementAttribute("ALEAFNODSP", Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)> _
        Public Property ALEAFNODSP() As String
            Get
                Return Me._ALEAFNODSP
            End Get
            Set(ByVal Value As String)
                Me._ALEAFNODSP = value
            End Set
        End Property

        <System.Xml.Serialization.XmlElementAttribute("ALEAFNODCH", Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)> _
        Public Property ALEAFNODCH() As String
            Get
                Return Me._ALEAFNODCH
            End Get
            Set(ByVal Value As String)
                Me._ALEAFNODCH = value
            End Set
        End Property

        ''' <summary>
        ''' SPOC is stored as given. Nothing in this class reads it back.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute("SPOC", Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)> _
        Public Property SPOC() As String
            Get
                Return Me._SPOC
            End Get
            Set(ByVal Value As String)
                Me._SPOC = value
            End Set
        End Property

        ''' <summary>
        ''' ELTUID is independent of S_ELTUID1, S_ELTUID2, HS_ELTUID1 and HS_ELTUID2. None of them
        ''' is derived from another.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute("ELTUID", Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)> _
        Public Property ELTUID() As String
            Get
                Return Me._ELTUID
            End Get
            Set(ByVal Value As String)
                Me._ELTUID = value
            End Set
        End Property

        <System.Xml.Serialization.XmlElementAttribute("MA_S_OBJ", Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)> _
        Public Property MA_S_OBJ() As String
            Get
                Return Me._MA_S_OBJ
            End Get
            Set(ByVal Value As String)
                Me._MA_S_OBJ = value
            End Set
        End Property

        ''' <summary>
        ''' FLAG2 holds text, not a Boolean. "X", "" and Nothing are three different values.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute("FLAG2", Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)> _
        Public Property FLAG2() As String
            Get
                Return Me._FLAG2
            End Get
            Set(ByVal Value As String)
                Me._FLAG2 = value
            End Set
        End Property

        <System.Xml.Serialization.XmlElementAttribute("THJT", Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)> _
        Public Property THJT() As String
            Get
                Return Me._THJT
            End Get
            Set(ByVal Value As String)
                Me._THJT = value
            End Set
        End Property

        <System.Xml.Serialization.XmlElementAttribute("FLAG4", Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)> _
        Public Property FLAG4() As String
            Get
                Return Me._FLAG4
            End Get
            Set(ByVal Value As String)
                Me._FLAG4 = value
            End Set
        End Property

        <System.Xml.Serialization.XmlElementAttribute("MA_S_DIR", Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)> _
        Public Property MA_S_DIR() As String
            Get
                Return Me._MA_S_DIR
            End Get
            Set(ByVal Value As String)
                Me._MA_S_DIR = value
            End Set
        End Property

        ''' <summary>
        ''' MA_ACTIVE is separate from HRY_ACTIVE. Setting one leaves the other untouched.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute("MA_ACTIVE", Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)> _
        Public Property MA_ACTIVE() As String
            Get
                Return Me._MA_ACTIVE
            End Get
            Set(ByVal Value As String)
                Me._MA_ACTIVE = value
            End Set
        End Property

        <System.Xml.Serialization.XmlElementAttribute("MA_POSIT", Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)> _
        Public Property MA_POSIT() As String
            Get
                Return Me._MA_POSIT
            End Get
            Set(ByVal Value As String)
                Me._MA_POSIT = value
            End Set
        End Property

        ''' <summary>
        ''' SELECTION_TYPE is only carried, never checked, so any string, including "", is written
        ''' back as received.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute("SELECTION_TYPE", Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)> _
        Public Property SELECTION_TYPE() As String
            Get
                Return Me._SELECTION_TYPE
            End Get
            Set(ByVal Value As String)
                Me._SELECTION_TYPE = value
            End Set
        End Property

        <System.Xml.Serialization.XmlElementAttribute("MA_IOBJPRSNT", Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)> _
        Public Property MA_IOBJPRSNT() As String
            Get
                Return Me._MA_IOBJPRSNT
            End Get
            Set(ByVal Value As String)
                Me._MA_IOBJPRSNT = value
            End Set
        End Property

        ''' <summary>
        ''' MA_S_TYP is the last property of RRX_DIM. Like the other MA_ members, it is written only
        ''' when it is not Nothing.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute("MA_S_TYP", Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)> _
        Public Property MA_S_TYP() As String
            Get
                Return Me._MA_S_TYP
            End Get
            Set(ByVal Value As String)
                Me._MA_S_TYP = value
            End Set
        End Property
    End Class

    ''' <summary>
    ''' Typed list of RRX_DIM rows over BExTable. The typed members below stop compiled code from
    ''' adding another type, but every read still casts.
    ''' </summary>
    <System.Serializable()> _
    Public Class RRX_DIMTable
        Inherits BExTable

        Public Sub New()
            ' Runs BExTable's constructor. RRX_DIMTable declares no fields, so any state the table
            ' has lives in the base class.
            MyBase.New()

        End Sub

        ''' <summary>
        ''' Reports RRX_DIM as the row type, so code holding only the table can create and type its
        ''' rows. Keep this in step with CreateNewRow.
        ''' </summary>
        Public Function GetElementType() As Type
            Return GetType(RRX_DIM)
        End Function

        ''' <summary>
        ''' Returns a fresh row with every String Nothing and both Integers 0. The row is not added
        ''' to the table; call Add for that.
        ''' </summary>
        Public Function CreateNewRow() As Object
            ' Each call builds a new instance. Two calls never return the same row, and IndexOf
            ' treats them as different even while both are unchanged.
            Return New RRX_DIM()
        End Function

        ''' <summary>
        ''' CType returns Nothing for an empty slot. It throws InvalidCastException if anything
        ''' other than an RRX_DIM reached the underlying List.
        ''' </summary>
        Default Overloads Public Property Item(ByVal index As Integer) As RRX_DIM
            Get
                ' index counts from 0. Valid reads are 0 to Count-1 of the List inherited from
                ' BExTable, and the List, not this code, rejects any other index.
                Return CType(List(index), RRX_DIM)
            End Get

            Set(ByVal value As RRX_DIM)
                ' Assigning replaces the row in that slot. The replaced RRX_DIM stays usable by
                ' anyone still holding it, but this slot no longer refers to it.
                List(index) = value
            End Set

        End Property

        ''' <summary>
        ''' Returns the position the row was stored at, which can be passed back to Item.
        ''' </summary>
        Overloads Public Function Add(ByVal value As RRX_DIM) As Integer
            ' On an empty table, the first Add returns 0 and the second returns 1. Nothing here
            ' checks for duplicates, so one instance can be added twice and then sits at two
            ' positions.
            Return List.Add(value)
        End Function

        ''' <summary>
        ''' Rows at and after index move up by one, so positions previously returned by Add or
        ''' IndexOf no longer point at the same rows.
        ''' </summary>
        Overloads Public Sub Insert(ByVal index As Integer, ByVal value As RRX_DIM)
            ' With rows A, B and C at 0, 1 and 2, Insert(1, X) gives A, X, B, C, and B is now at
            ' 2. Passing Count as index appends at the end.
            List.Insert(index, value)
        End Sub

        ''' <summary>
        ''' RRX_DIM does not override Equals, so lookups match only the same instance. A separately
        ''' built row with identical field values is not found and gives -1.
        ''' </summary>
        Overloads Public Function IndexOf(ByVal value As RRX_DIM) As Integer
            ' If the same instance was added twice, the lower of its positions is returned.
            Return List.IndexOf(value)
        End Function

        ''' <summary>
        ''' Same identity rule as IndexOf: an equal-looking copy reports False.
        ''' </summary>
        Overloads Public Function Contains(ByVal value As RRX_DIM) As Boolean
            ' Gives the same answer as checking IndexOf(value) against -1, under the same identity
            ' rule.
            Return List.Contains(value)
        End Function

        ''' <summary>
        ''' Same identity rule: a copy with equal fields is not removed, and nothing signals that.
        ''' </summary>
        Overloads Public Sub Remove(ByVal value As RRX_DIM)
            ' When an instance occurs more than once, only its first occurrence goes. Rows after
            ' it move down by one, so earlier positions shift.
            List.Remove(value)
        End Sub

        Overloads Public Sub CopyTo(ByVal array() As RRX_DIM, ByVal index As Integer)
            ' Copies rows into array starting at array(index). For example, a 3-row table copied
            ' into a 5-slot array at index 2 fills slots 2 to 4; index 3 would need a sixth slot
            ' and is rejected.
            List.CopyTo(array, index)
        End Sub
    End Class

    ''' <summary>
    ''' Record for one drill-down step. All eight members are Strings, so a row built only with the
    ''' constructor serializes to an element with no children until a member is set.
    ''' </summary>
    <System.Serializable()> _
    Public Class RRX_DRILL

        ''' <summary>
        ''' RRX_DRILL's _POSIT is text, like RRX_DIM's POSIT. The two classes share element names
        ''' only, not fields or code.
        ''' </summary>
        Private _POSIT As String

        ''' <summary>
        ''' _IOBJNM, _NIOBJNM and _DRILL_IOBJNM are three separate names. Nothing copies one into
        ''' another.
        ''' </summary>
        Private _IOBJNM As String

        Private _CHAVL As String

        ''' <summary>
        ''' _NIOBJNM is independent of _IOBJNM. A row may set either, both or neither.
        ''' </summary>
        Private _NIOBJNM As String

        Private _HIENM As String

        Private _VERSION As String

        ''' <summary>
        ''' _DRILLSTATE is text. No set of states is enforced, so any string is stored and sent.
        ''' </summary>
        Private _DRILLSTATE As String

        Private _DRILL_IOBJNM As String

        ''' <summary>
        ''' Same requirement as RRX_DIM: XmlSerializer builds rows through this public parameterless
        ''' constructor.
        ''' </summary>
        Public Sub New()
            ' RRX_DRILL has no Inherits clause, so this calls Object's constructor. No field
            ' initializers run, and all eight members stay Nothing.
            MyBase.New()
        End Sub

        ''' <summary>
        ''' As in RRX_DIM, the element name equals the property name and is unqualified. XML written
        ''' for one class's POSIT has the same element shape as the other's.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute("POSIT", Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)> _
        Public Property POSIT() As String
            Get
                Return Me._POSIT
            End Get
            Set(ByVal Value As String)
                ' Stores the caller's string reference without a check. Setting Nothing removes
                ' POSIT from the next serialized output.
                Me._POSIT = value
            End Set
        End Property

        <System.Xml.Serialization.XmlElementAttribute("IOBJNM", Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)> _
        Public Property IOBJNM() As String
            Get
                Return Me._IOBJNM
            End Get
            Set(ByVal Value As String)
                Me._IOBJNM = value
            End Set
        End Property

        <System.Xml.Serialization.XmlElementAttribute("CHAVL", Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)> _
        Public Property CHAVL() As String
            Get
                Return Me._CHAVL
            End Get
            Set(ByVal Value As String)
                Me._CHAVL = value
            End Set
        End Property

        <System.Xml.Serialization.XmlElementAttribute("NIOBJNM", Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)> _
        Public Property NIOBJNM() As String
            Get
                Return Me._NIOBJNM
            End Get
            Set(ByVal Value As String)
                Me._NIOBJNM = value
            End Set
        End Property

        <System.Xml.Serialization.XmlElementAttribute("HIENM", Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)> _
        Public Property HIENM() As String
            Get
                Return Me._HIENM
            End Get
            Set(ByVal Value As String)
                Me._HIENM = value
            End Set
        End Property

        <System.Xml.Serialization.XmlElementAttribute("VERSION", Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)> _
        Public Property VERSION() As String
            Get
                Return Me._VERSION
            End Get
            Set(ByVal Value As String)
                Me._VERSION = value
            End Set
        End Property

        ''' <summary>
        ''' A row built only with New gives Nothing here. Compare with = if Nothing and "" should
        ''' count as the same.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute("DRILLSTATE", Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)> _
        Public Property DRILLSTATE() As String
            Get
                Return Me._DRILLSTATE
            End Get
            Set(ByVal Value As String)
                Me._DRILLSTATE = value
            End Set
        End Property

        ''' <summary>
        ''' DRILL_IOBJNM is the last member. Because every member of RRX_DRILL is a String, a row
        ''' with all of them Nothing writes no child elements at all.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute("DRILL_IOBJNM", Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)> _
        Public Property DRILL_IOBJNM() As String
            Get
                Return Me._DRILL_IOBJNM
            End Get
            Set(ByVal Value As String)
                Me._DRILL_IOBJNM = value
            End Set
        End Property
    End Class

    ''' <summary>
    ''' Same shape and rules as RRX_DIMTable, for RRX_DRILL rows.
    ''' </summary>
    <System.Serializable()> _
    Public Class RRX_DRILLTable
        Inherits BExTable

        Public Sub New()
            ' Runs BExTable's constructor. This table declares no fields of its own.
            MyBase.New()

        End Sub

        ''' <summary>
        ''' Must name the same type that CreateNewRow returns.
        ''' </summary>
        Public Function GetElementType() As Type
            Return GetType(RRX_DRILL)
        End Function

        ''' <summary>
        ''' Fresh RRX_DRILL with every member Nothing; it is not added to the table.
        ''' </summary>
        Public Function CreateNewRow() As Object
            Return New RRX_DRILL()
        End Function

        ''' <summary>
        ''' Returns Nothing for an empty slot. Throws InvalidCastException if the List holds
        ''' something other than an RRX_DRILL.
        ''' </summary>
        Default Overloads Public Property Item(ByVal index As Integer) As RRX_DRILL
            Get
                ' Valid indexes run from 0 to Count-1. Any other index is rejected by the
                ' inherited List.
                Return CType(List(index), RRX_DRILL)
            End Get

            Set(ByVal value As RRX_DRILL)
                ' Replaces whatever was in the slot. The previous RRX_DRILL is no longer
                ' referenced from this position.
                List(index) = value
            End Set

        End Property

        ''' <summary>
        ''' Returns the new row's position: 0 for the first Add on an empty table, then 1, 2 and so
        ''' on. Duplicates are not refused here.
        ''' </summary>
        Overloads Public Function Add(ByVal value As RRX_DRILL) As Integer
            Return List.Add(value)
        End Function

        ''' <summary>
        ''' Rows from index onward shift up by one. With rows P and Q, Insert(0, R) gives R, P, Q.
        ''' </summary>
        Overloads Public Sub Insert(ByVal index As Integer, ByVal value As RRX_DRILL)
            List.Insert(index, value)
        End Sub

        ''' <summary>
        ''' RRX_DRILL does not override Equals, so only the same instance is found; an equal-valued
        ''' copy gives -1.
        ''' </summary>
        Overloads Public Function IndexOf(ByVal value As RRX_DRILL) As Integer
            Return List.IndexOf(value)
        End Function

        ''' <summary>
        ''' Same identity rule as IndexOf: an equal-valued copy reports False.
        ''' </summary>
        Overloads Public Function Contains(ByVal value As RRX_DRILL) As Boolean
            Return List.Contains(value)
        End Function

        ''' <summary>
        ''' Identity match only, as with IndexOf.
        ''' </summary>
        Overloads Public Sub Remove(ByVal value As RRX_DRILL)
            List.Remove(value)
        End Sub

        ''' <summary>
        ''' Fills array from array(index). The array must have room for every row after that point,
        ''' or the List refuses the copy.
        ''' </summary>
        Overloads Public Sub CopyTo(ByVal array() As RRX_DRILL, ByVal index As Integer)
            List.CopyTo(array, index)
        End Sub
    End Class

    ''' <summary>
    ''' Record for one filter or selection factor. Every member, including LOW, HIGH and DATETO, is
    ''' plain text. No member constrains another, so a value and its related FLAG or EXT member can
    ''' be set independently.
    ''' </summary>
    <System.Serializable()> _
    Public Class RRX_FAC

        ''' <summary>
        ''' As in the other classes, formatters using Serializable store these private names, while
        ''' XmlSerializer sees only the public properties below.
        ''' </summary>
        Private _ELTUID As String

        ''' <summary>
        ''' RRX_FAC's _IOBJNM is unrelated to RRX_DIM's _IOBJNM. Nothing here joins a factor row to
        ''' a dimension row.
        ''' </summary>
        Private _IOBJNM As String

        Private _ATTRINM As String

        ''' <summary>
        ''' _TERM, _FACTOR and _FACTORTYPE are three independent strings. None is checked against
        ''' the others.
        ''' </summary>
        Private _TERM As String

        Private _FACTOR As String

        Private _FACTORTYPE As String

        Private _SELOPTLINE As String

        ''' <summary>
        ''' _SIGN and _OPT are free text. No list of allowed codes is checked, so any string,
        ''' including "", is stored.
        ''' </summary>
        Private _SIGN As String

        Private _OPT As String

        ''' <summary>
        ''' _LOW and _HIGH are text. A range where LOW is greater than HIGH is stored as given, and
        ''' as strings "9" compares greater than "10".
        ''' </summary>
        Private _LOW As String

        Private _HIGH As String

        ''' <summary>
        ''' _LOWEXT and _HIGHEXT are separate from _LOW and _HIGH. Neither pair is computed from the
        ''' other.
        ''' </summary>
        Private _LOWEXT As String

        Private _HIGHEXT As String

        ''' <summary>
        ''' _LOWFLAG, _SHIFTLOW, _HIGHFLAG and _SHIFTHIGH are plain Strings. None of them changes
        ''' _LOW or _HIGH when set.
        ''' </summary>
        Private _LOWFLAG As String

        Private _SHIFTLOW As String

        Private _HIGHFLAG As String

        Private _SHIFTHIGH As String

        ''' <summary>
        ''' _LOWTXTLG and _HIGHTXTLG are stored alongside the values they sit next to. Nothing fills
        ''' them in automatically.
        ''' </summary>
        Private _LOWTXTLG As String

        Private _HIGHTXTLG As String

        ''' <summary>
        ''' _WAERS and _MEEHT are plain text like the rest. Nothing checks them against _LOW or
        ''' _HIGH.
        ''' </summary>
        Private _WAERS As String

        Private _MEEHT As String

        ''' <summary>
        ''' _HIENM, _HIENMFLAG and _HIETXTLG are three independent fields. Setting one leaves the
        ''' other two as they were.
        ''' </summary>
        Private _HIENM As String

        Private _HIENMFLAG As String

        Private _HIETXTLG As String

        Private _VERSION As String

        Private _VERSIONFLAG As String

        ''' <summary>
        ''' _DATETO, _DATETOFLAG and _DATETOEXT are separate strings, so the three may disagree.
        ''' </summary>
        Private _DATETO As String

        Private _DATETOFLAG As String

        Private _DATETOEXT As String

        ''' <summary>
        ''' _CHAPRSNT is text and is only carried through. No member reads it.
        ''' </summary>
        Private _CHAPRSNT As String

        ''' <summary>
        ''' _ALERTLEVEL looks level-like but is text. Comparing "10" with "9" as strings puts "10"
        ''' first.
        ''' </summary>
        Private _ALERTLEVEL As String

        ''' <summary>
        ''' Public parameterless constructor required by XmlSerializer. It leaves every member
        ''' Nothing, so nothing is written until set.
        ''' </summary>
        Public Sub New()
            ' RRX_FAC has no Inherits clause either, so only Object's constructor runs before the
            ' body ends.
            MyBase.New()
        End Sub

        ''' <summary>
        ''' ELTUID in a factor row is written only when set. XML without it reads back as Nothing.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute("ELTUID", Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)> _
        Public Property ELTUID() As String
            Get
                Return Me._ELTUID
            End Get
            Set(ByVal Value As String)
                Me._ELTUID = value
            End Set
        End Property

        <System.Xml.Serialization.XmlElementAttribute("IOBJNM", Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)> _
        Public Property IOBJNM() As String
            Get
                Return Me._IOBJNM
            End Get
            Set(ByVal Value As String)
                Me._IOBJNM = value
            End Set
        End Property

        <System.Xml.Serialization.XmlElementAttribute("ATTRINM", Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)> _
        Public Property ATTRINM() As String
            Get
                Return Me._ATTRINM
            End Get
            Set(ByVal Value As String)
                Me._ATTRINM = value
            End Set
        End Property

        <System.Xml.Serialization.XmlElementAttribute("TERM", Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)> _
        Public Property TERM() As String
            Get
                Return Me._TERM
            End Get
            Set(ByVal Value As String)
                Me._TERM = value
            End Set
        End Property

        ''' <summary>
        ''' FACTOR keeps whatever text it is given. Numbers held here are not parsed, so "1.0" and
        ''' "1" stay different.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute("FACTOR", Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)> _
        Public Property FACTOR() As String
            Get
                Return Me._FACTOR
            End Get
            Set(ByVal Value As String)
                Me._FACTOR = value
            End Set
        End Property

        <System.Xml.Serialization.XmlElementAttribute("FACTORTYPE", Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)> _
        Public Property FACTORTYPE() As String
            Get
                Return Me._FACTORTYPE
            End Get
            Set(ByVal Value As String)
                Me._FACTORTYPE = value
            End Set
        End Property

        <System.Xml.Serialization.XmlElementAttribute("SELOPTLINE", Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)> _
        Public Property SELOPTLINE() As String
            Get
                Return Me._SELOPTLINE
            End Get
            Set(ByVal Value As String)
                Me._SELOPTLINE = value
            End Set
        End Property

        ''' <summary>
        ''' SIGN is written as its own element and is not combined with OPT into one value.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute("SIGN", Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)> _
        Public Property SIGN() As String
            Get
                Return Me._SIGN
            End Get
            Set(ByVal Value As String)
                Me._SIGN = value
            End Set
        End Property

        ''' <summary>
        ''' OPT accepts any string. A value that means nothing to the receiving side is still
        ''' serialized unchanged.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute("OPT", Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)> _
        Public Property OPT() As String
            Get
                Return Me._OPT
            End Get
            Set(ByVal Value As String)
                Me._OPT = value
            End Set
        End Property

        ''' <summary>
        ''' LOW and LOWEXT are separate members, and setting one does not update the other. Nothing
        ''' here relates LOW to HIGH.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute("LOW", Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)> _
        Public Property LOW() As String
            Get
                Return Me._LOW
            End Get
            Set(ByVal Value As String)
                Me._LOW = value
            End Set
        End Property

        <System.Xml.Serialization.XmlElementAttribute("HIGH", Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)> _
        Public Property HIGH() As String
            Get
                Return Me._HIGH
            End Get
            Set(ByVal Value As String)
                ' There is no check against LOW. Setting HIGH to "" writes an empty HIGH element,
                ' while Nothing leaves it out.
                Me._HIGH = value
            End Set
        End Property

        <System.Xml.Serialization.XmlElementAttribute("LOWEXT", Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)> _
        Public Property LOWEXT() As String
            Get
                Return Me._LOWEXT
            End Get
            Set(ByVal Value As String)
                Me._LOWEXT = value
            End Set
        End Property

        <System.Xml.Serialization.XmlElementAttribute("HIGHEXT", Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)> _
        Public Property HIGHEXT() As String
            Get
                Return Me._HIGHEXT
            End Get
            Set(ByVal Value As String)
                Me._HIGHEXT = value
            End Set
        End Property

        ''' <summary>
        ''' LOWFLAG is independent of LOW. A flag may be set while LOW stays Nothing.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute("LOWFLAG", Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)> _
        Public Property LOWFLAG() As String
            Get
                Return Me._LOWFLAG
            End Get
            Set(ByVal Value As String)
                Me._LOWFLAG = value
            End Set
        End Property

        ''' <summary>
        ''' SHIFTLOW is stored as text, with no arithmetic applied to LOW.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute("SHIFTLOW", Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)> _
        Public Property SHIFTLOW() As String
            Get
                Return Me._SHIFTLOW
            End Get
            Set(ByVal Value As String)
                Me._SHIFTLOW = value
            End Set
        End Property

        <System.Xml.Serialization.XmlElementAttribute("HIGHFLAG", Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)> _
        Public Property HIGHFLAG() As String
            Get
                Return Me._HIGHFLAG
            End Get
            Set(ByVal Value As String)
                Me._HIGHFLAG = value
            End Set
        End Property

        <System.Xml.Serialization.XmlElementAttribute("SHIFTHIGH", Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)> _
        Public Property SHIFTHIGH() As String
            Get
                Return Me._SHIFTHIGH
            End Get
            Set(ByVal Value As String)
                Me._SHIFTHIGH = value
            End Set
        End Property

        ''' <summary>
        ''' LOWTXTLG is not derived from LOW. If the two must agree, the caller has to set both.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute("LOWTXTLG", Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)> _
        Public Property LOWTXTLG() As String
            Get
                Return Me._LOWTXTLG
            End Get
            Set(ByVal Value As String)
                Me._LOWTXTLG = value
            End Set
        End Property

        <System.Xml.Serialization.XmlElementAttribute("HIGHTXTLG", Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)> _
        Public Property HIGHTXTLG() As String
            Get
                Return Me._HIGHTXTLG
            End Get
            Set(ByVal Value As String)
                Me._HIGHTXTLG = value
            End Set
        End Property

        ''' <summary>
        ''' WAERS is carried unchanged. No code list is applied.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute("WAERS", Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)> _
        Public Property WAERS() As String
            Get
                Return Me._WAERS
            End Get
            Set(ByVal Value As String)
                Me._WAERS = value
            End Set
        End Property

        <System.Xml.Serialization.XmlElementAttribute("MEEHT", Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)> _
        Public Property MEEHT() As String
            Get
                Return Me._MEEHT
            End Get
            Set(ByVal Value As String)
                Me._MEEHT = value
            End Set
        End Property

        ''' <summary>
        ''' HIENM in a factor row follows the same rule as in RRX_DIM: the name and its flag are set
        ''' separately.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute("HIENM", Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)> _
        Public Property HIENM() As String
            Get
                Return Me._HIENM
            End Get
            Set(ByVal Value As String)
                Me._HIENM = value
            End Set
        End Property

        <System.Xml.Serialization.XmlElementAttribute("HIENMFLAG", Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)> _
        Public Property HIENMFLAG() As String
            Get
                Return Me._HIENMFLAG
            End Get
            Set(ByVal Value As String)
                Me._HIENMFLAG = value
            End Set
        End Property

        <System.Xml.Serialization.XmlElementAttribute("HIETXTLG", Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)> _
        Public Property HIETXTLG() As String
            Get
                Return Me._HIETXTLG
            End Get
            Set(ByVal Value As String)
                Me._HIETXTLG = value
            End Set
        End Property

        ''' <summary>
        ''' VERSION is stored as text. "1" and "01" are different values.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute("VERSION", Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)> _
        Public Property VERSION() As String
            Get
                Return Me._VERSION
            End Get
            Set(ByVal Value As String)
                Me._VERSION = value
            End Set
        End Property

        <System.Xml.Serialization.XmlElementAttribute("VERSIONFLAG", Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)> _
        Public Property VERSIONFLAG() As String
            Get
                Return Me._VERSIONFLAG
            End Get
            Set(ByVal Value As String)
                Me._VERSIONFLAG = value
            End Set
        End Property

        ''' <summary>
        ''' Text only. No date format is checked, and DATETOEXT is not derived from it.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute("DATETO", Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)> _
        Public Property DATETO() As String
            Get
                Return Me._DATETO
            End Get
            Set(ByVal Value As String)
                Me._DATETO = value
            End Set
        End Property

        <System.Xml.Serialization.XmlElementAttribute("DATETOFLAG", Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)> _
        Public Property DATETOFLAG() As String
            Get
                Return Me._DATETOFLAG
            End Get
            Set(ByVal Value As String)
                Me._DATETOFLAG = value
            End Set
        End Property

        ''' <summary>
        ''' DATETOEXT is written from whatever was set, even when DATETO is Nothing.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute("DATETOEXT", Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)> _
        Public Property DATETOEXT() As String
            Get
                Return Me._DATETOEXT
            End Get
            Set(ByVal Value As String)
                Me._DATETOEXT = value
            End Set
        End Property

        ''' <summary>
        ''' CHAPRSNT is returned exactly as stored, or Nothing for a row that never had it.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute("CHAPRSNT", Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)> _
        Public Property CHAPRSNT() As String
            Get
                Return Me._CHAPRSNT
            End Get
            Set(ByVal Value As String)
                Me._CHAPRSNT = value
            End Set
        End Property

        ''' <summary>
        ''' ALERTLEVEL is the last member of RRX_FAC. Because every member is a String, a row built
        ''' only with New writes an element with no children.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute("ALERTLEVEL", Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)> _
        Public Property ALERTLEVEL() As String
            Get
                Return Me._ALERTLEVEL
            End Get
            Set(ByVal Value As String)
                Me._ALERTLEVEL = value
            End Set
        End Property
    End Class
End Namespace
