#Region " BExGeneratedTasks.vb - Generated tasks for BEx Query Designer XML. "

Option Strict On

Namespace com.sap.bi.et.Communication.RZX0

#Region " RSZ_X_ELTPROP table (XML Column) "

    ''' <summary>
    ''' One row of the element property table. Every column is a String, and the class has only the
    ''' implicit parameterless constructor. XmlSerializer needs that constructor to create rows, and
    ''' so does CreateNewRow. In Visual Basic, declaring a constructor with parameters removes the
    ''' implicit one unless a parameterless one is also declared.
    ''' </summary>
    <Serializable()> _
    Public Class RSZ_X_ELTPROP
        ''' <summary>
        ''' The &lt;Serializable()&gt; attribute makes runtime serialization record these private
        ''' fields by name. Renaming one breaks reading data stored under the old name, even though
        ''' the XML, which goes through the public properties, stays the same.
        ''' </summary>
        Private _ELTUID As String
        ''' <summary>
        ''' Each field from here down backs exactly one public property with the same name minus the
        ''' underscore. No accessor in this class reads or writes any field but its own, so setting
        ''' one column never moves another.
        ''' </summary>
        Private _PARENT As String
        ''' <summary>
        ''' XmlSerializer looks only at the public properties and never at these private fields.
        ''' Reordering or regrouping the field list therefore leaves the XML unchanged, although
        ''' runtime serialization still records each field by its name.
        ''' </summary>
        Private _NOMULTTXT As String
        Private _SHOWFORMATS As String
        Private _SUMPOSIT As String
        Private _NOSTYLES As String
        Private _SIGNPRSNT As String
        Private _NOZERO As String
        Private _KEYDATEFLAG As String
        ''' <summary>
        ''' _KEYDATE sits next to _KEYDATEFLAG only as a matter of layout. They are two unrelated
        ''' fields with no shared state, and both start as Nothing until their own property is
        ''' assigned.
        ''' </summary>
        Private _KEYDATE As String
        Private _RFCSUPPORT As String
        Private _FLAT_LIST As String
        Private _ZEROPRSNT As String
        Private _ZEROSTRING As String
        Private _DOKUURL As String
        Private _BORURL As String
        Private _HIERROWS As String
        Private _HIERCOLS As String
        Private _HIERROWSLEVEL As String
        Private _HIERCOLSLEVEL As String
        Private _CHAVL As String
        Private _NODE_IOBJNM As String
        ''' <summary>
        ''' _CUMUL is tied to _STRMEM_CUMUL further down only by its name. Each field is set and
        ''' read only through its own property.
        ''' </summary>
        Private _CUMUL As String
        Private _PLEVEL As String
        Private _NOSUMS As String
        Private _IOBJPRSNT As String
        Private _STRT_LVL As String
        Private _HRY_ACTIVE As String
        Private _HIENMFLAG As String
        Private _HIENM As String
        Private _HIETXTLG As String
        Private _VERSIONFLAG As String
        Private _VERSION As String
        Private _DATETOFLAG As String
        Private _DATETO As String
        Private _NUM_SCALE As String
        Private _NUM_PREC As String
        Private _EMPHASIS As String
        Private _TCURFLAG As String
        Private _TCUR As String
        Private _CTTNM As String
        Private _SIGNINV As String
        Private _FORMULACOLLSN As String
        Private _HIDDEN As String
        Private _STRMEM_CUMUL As String
        Private _STRMEM_LAGGR As String
        Private _STRMEM_PLEVEL As String
        Private _NSUBR As String
        Private _DRILLSTATE As String
        Private _S_TYP As String
        Private _S_OBJ As String
        Private _S_DIR As String
        Private _HS_TYP As String
        Private _HS_OBJ As String
        Private _HS_DIR As String
        Private _SPOC As String
        Private _HRY_NODE_POSIT As String
        Private _ALEAFNODSP As String
        Private _WEBQDENABLED As String
        Private _CONSTSEL As String
        Private _LAGGR_DIR As String
        Private _STRMEM_NOZERO As String
        Private _THJT As String
        Private _MA_ACTIVE As String
        Private _MA_IOBJPRSNT As String
        Private _MA_POSIT As String
        Private _MA_S_OBJ As String
        Private _MA_S_TYP As String
        Private _MA_S_DIR As String
        Private _INPUT_MODE As String
        Private _TCURDATEFLAG As String
        Private _TCURDATE As String
        Private _UOMNM As String
        Private _TUOMFLAG As String
        Private _TUOM As String
        ''' <summary>
        ''' Like every other field here, this one starts as Nothing. A freshly created row therefore
        ''' reports IS_EMPTY as Nothing, not as any particular flag text.
        ''' </summary>
        Private _IS_EMPTY As String
        Private _MA_READ_MODE As String
        Private _DRILLSTATE_EXEC As String
        Private _STRMEM_DIS As String
        Private _STRMEM_DISREF As String
        Private _HIER_DIS As String
        Private _PROPVERS As String
        Private _INIVIEW_PRIO As String
        Private _SWITCHID As String
        Private _ACTUALDATA As String
        Private _ACTUALDATAFLAG As String
        Private _ADDNLS As String
        Private _ADDNLSFLAG As String
        Private _EQSUPPORT As String
        Private _ODATASUPPORT As String
        Private _HANASUPPORT As String

        ''' <summary>
        ''' The XML element name is given here as a literal. The property can be renamed without
        ''' changing the XML, but editing this string changes the name the backend matches on.
        ''' Unqualified means the element is written without a namespace of its own, even when the
        ''' enclosing element has one.
        ''' </summary>
        <System.Xml.Serialization.XmlElement("ELTUID", Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)> _
        Public Property ELTUID() As String
            Get
                ' The field starts as Nothing, and XmlSerializer writes no element for a Nothing
                ' string. An empty string is written as an empty element. On reading, an absent
                ' element leaves Nothing and an empty element gives "", so the two states survive
                ' a round trip and mean different things on the wire.
                Return _ELTUID
            End Get
            Set(ByVal Value As String)
                ' The setter stores the value exactly as given, with no trimming, length check or
                ' format check. Flags, dates and numeric settings are all carried as raw text, and
                ' callers must convert them.
                _ELTUID = Value
            End Set
        End Property

        ''' <summary>
        ''' PARENT is plain text. Nothing in this class looks it up among other rows or compares it
        ''' with any ELTUID, so a value that names no existing row is kept and written exactly as
        ''' given.
        ''' </summary>
        <System.Xml.Serialization.XmlElement("PARENT", Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)> _
        Public Property PARENT() As String
            Get
                ' The getter returns the stored string reference. .NET strings are immutable, so a
                ' caller cannot change the row's text through the returned value and must assign
                ' through the setter instead.
                Return _PARENT
            End Get
            Set(ByVal Value As String)
                ' To keep PARENT out of the next write, a caller assigns Nothing. Assigning ""
                ' writes an empty PARENT element instead, which reads back as "" and not as
                ' Nothing.
                _PARENT = Value
            End Set
        End Property

        ''' <summary>
        ''' The attribute's element name matches the property name character for character, as it
        ''' does for every column in this class. XML names are case-sensitive, so an incoming
        ''' element spelled nomulttxt would not fill this property.
        ''' </summary>
        <System.Xml.Serialization.XmlElement("NOMULTTXT", Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)> _
        Public Property NOMULTTXT() As String
            Get
                Return _NOMULTTXT
            End Get
            Set(ByVal Value As String)
                _NOMULTTXT = Value
            End Set
        End Property

        ''' <summary>
        ''' By default XmlSerializer skips any incoming element that matches no XmlElement name
        ''' here. The value of such an element is not kept in the row and is missing when the row is
        ''' written back.
        ''' </summary>
        <System.Xml.Serialization.XmlElement("SHOWFORMATS", Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)> _
        Public Property SHOWFORMATS() As String
            Get
                Return _SHOWFORMATS
            End Get
            Set(ByVal Value As String)
                _SHOWFORMATS = Value
            End Set
        End Property

        ''' <summary>
        ''' XmlSerializer handles a String property only when it has both a public getter and a
        ''' public setter. Dropping the Set block would take this column out of both reading and
        ''' writing without any error.
        ''' </summary>
        <System.Xml.Serialization.XmlElement("SUMPOSIT", Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)> _
        Public Property SUMPOSIT() As String
            Get
                Return _SUMPOSIT
            End Get
            Set(ByVal Value As String)
                _SUMPOSIT = Value
            End Set
        End Property

        <System.Xml.Serialization.XmlElement("NOSTYLES", Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)> _
        Public Property NOSTYLES() As String
            Get
                Return _NOSTYLES
            End Get
            Set(ByVal Value As String)
                _NOSTYLES = Value
            End Set
        End Property

        <System.Xml.Serialization.XmlElement("SIGNPRSNT", Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)> _
        Public Property SIGNPRSNT() As String
            Get
                Return _SIGNPRSNT
            End Get
            Set(ByVal Value As String)
                _SIGNPRSNT = Value
            End Set
        End Property

        ''' <summary>
        ''' NOZERO and STRMEM_NOZERO, declared further down, are separate columns. The class never
        ''' copies one into the other, and each goes out under its own element name.
        ''' </summary>
        <System.Xml.Serialization.XmlElement("NOZERO", Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)> _
        Public Property NOZERO() As String
            Get
                Return _NOZERO
            End Get
            Set(ByVal Value As String)
                _NOZERO = Value
            End Set
        End Property

        ''' <summary>
        ''' Several columns come in NAME and NAMEFLAG pairs: KEYDATE, VERSION, DATETO, TCUR,
        ''' TCURDATE, TUOM, ACTUALDATA, ADDNLS and HIENM. The class keeps no link between the two
        ''' members of a pair. Setting one never changes or checks the other, so callers must keep
        ''' them consistent.
        ''' </summary>
        <System.Xml.Serialization.XmlElement("KEYDATEFLAG", Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)> _
        Public Property KEYDATEFLAG() As String
            Get
                Return _KEYDATEFLAG
            End Get
            Set(ByVal Value As String)
                _KEYDATEFLAG = Value
            End Set
        End Property

        ''' <summary>
        ''' KEYDATE is kept as text and never converted to DateTime. The characters written are
        ''' exactly those assigned, and no culture setting of the running process changes them on
        ''' the way out or back in.
        ''' </summary>
        <System.Xml.Serialization.XmlElement("KEYDATE", Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)> _
        Public Property KEYDATE() As String
            Get
                Return _KEYDATE
            End Get
            Set(ByVal Value As String)
                _KEYDATE = Value
            End Set
        End Property

        ''' <summary>
        ''' Flag-like columns such as this one are plain strings, so any test on them is a string
        ''' comparison. String.Equals is ordinal and case-sensitive, so "x" and "X" count as
        ''' different values, and Nothing equals neither.
        ''' </summary>
        <System.Xml.Serialization.XmlElement("RFCSUPPORT", Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)> _
        Public Property RFCSUPPORT() As String
            Get
                Return _RFCSUPPORT
            End Get
            Set(ByVal Value As String)
                _RFCSUPPORT = Value
            End Set
        End Property

        <System.Xml.Serialization.XmlElement("FLAT_LIST", Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)> _
        Public Property FLAT_LIST() As String
            Get
                Return _FLAT_LIST
            End Get
            Set(ByVal Value As String)
                _FLAT_LIST = Value
            End Set
        End Property

        <System.Xml.Serialization.XmlElement("ZEROPRSNT", Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)> _
        Public Property ZEROPRSNT() As String
            Get
                Return _ZEROPRSNT
            End Get
            Set(ByVal Value As String)
                _ZEROPRSNT = Value
            End Set
        End Property

        ''' <summary>
        ''' ZEROPRSNT and ZEROSTRING are set separately. Nothing here requires one when the other is
        ''' present, and either can be written while the other stays Nothing.
        ''' </summary>
        <System.Xml.Serialization.XmlElement("ZEROSTRING", Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)> _
        Public Property ZEROSTRING() As String
            Get
                Return _ZEROSTRING
            End Get
            Set(ByVal Value As String)
                _ZEROSTRING = Value
            End Set
        End Property

        ''' <summary>
        ''' The text is stored verbatim and escaped only on output. XmlSerializer writes a value
        ''' such as a=1&amp;b=2 as a=1&amp;amp;b=2 and reads it back as a=1&amp;b=2, so callers must
        ''' neither pre-escape nor unescape it themselves.
        ''' </summary>
        <System.Xml.Serialization.XmlElement("DOKUURL", Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)> _
        Public Property DOKUURL() As String
            Get
                Return _DOKUURL
            End Get
            Set(ByVal Value As String)
                _DOKUURL = Value
            End Set
        End Property

        <System.Xml.Serialization.XmlElement("BORURL", Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)> _
        Public Property BORURL() As String
            Get
                Return _BORURL
            End Get
            Set(ByVal Value As String)
                _BORURL = Value
            End Set
        End Property

        ''' <summary>
        ''' HIERROWS and HIERROWSLEVEL are separate columns with no link kept between them, and the
        ''' same holds for HIERCOLS and HIERCOLSLEVEL. Setting a level does not require the matching
        ''' HIER column, and the reverse is also true.
        ''' </summary>
        <System.Xml.Serialization.XmlElement("HIERROWS", Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)> _
        Public Property HIERROWS() As String
            Get
                Return _HIERROWS
            End Get
            Set(ByVal Value As String)
                _HIERROWS = Value
            End Set
        End Property

        <System.Xml.Serialization.XmlElement("HIERCOLS", Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)> _
        Public Property HIERCOLS() As String
            Get
                Return _HIERCOLS
            End Get
            Set(ByVal Value As String)
                _HIERCOLS = Value
            End Set
        End Property

        ''' <summary>
        ''' A level held as text must be parsed by the caller. Integer.Parse("2") gives 2, but
        ''' Integer.Parse("") throws FormatException and Integer.Parse(Nothing) throws
        ''' ArgumentNullException, so both states need a check or TryParse first.
        ''' </summary>
        <System.Xml.Serialization.XmlElement("HIERROWSLEVEL", Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)> _
        Public Property HIERROWSLEVEL() As String
            Get
                Return _HIERROWSLEVEL
            End Get
            Set(ByVal Value As String)
                _HIERROWSLEVEL = Value
            End Set
        End Property

        <System.Xml.Serialization.XmlElement("HIERCOLSLEVEL", Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)> _
        Public Property HIERCOLSLEVEL() As String
            Get
                Return _HIERCOLSLEVEL
            End Get
            Set(ByVal Value As String)
                _HIERCOLSLEVEL = Value
            End Set
        End Property

        <System.Xml.Serialization.XmlElement("CHAVL", Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)> _
        Public Property CHAVL() As String
            Get
                Return _CHAVL
            End Get
            Set(ByVal Value As String)
                _CHAVL = Value
            End Set
        End Property

        <System.Xml.Serialization.XmlElement("NODE_IOBJNM", Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)> _
        Public Property NODE_IOBJNM() As String
            Get
                Return _NODE_IOBJNM
            End Get
            Set(ByVal Value As String)
                _NODE_IOBJNM = Value
            End Set
        End Property

        ''' <summary>
        ''' CUMUL is independent of STRMEM_CUMUL. Assigning one leaves the other exactly as it was,
        ''' so code that wants both must set each.
        ''' </summary>
        <System.Xml.Serialization.XmlElement("CUMUL", Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)> _
        Public Property CUMUL() As String
            Get
                Return _CUMUL
            End Get
            Set(ByVal Value As String)
                _CUMUL = Value
            End Set
        End Property

        ''' <summary>
        ''' PLEVEL and STRMEM_PLEVEL are likewise two separate fields. Neither is derived from or
        ''' checked against the other.
        ''' </summary>
        <System.Xml.Serialization.XmlElement("PLEVEL", Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)> _
        Public Property PLEVEL() As String
            Get
                Return _PLEVEL
            End Get
            Set(ByVal Value As String)
                _PLEVEL = Value
            End Set
        End Property

        <System.Xml.Serialization.XmlElement("NOSUMS", Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)> _
        Public Property NOSUMS() As String
            Get
                Return _NOSUMS
            End Get
            Set(ByVal Value As String)
                _NOSUMS = Value
            End Set
        End Property

        ''' <summary>
        ''' IOBJPRSNT and MA_IOBJPRSNT are separate columns. The MA_ names make up a group of their
        ''' own and are not a view onto the unprefixed columns.
        ''' </summary>
        <System.Xml.Serialization.XmlElement("IOBJPRSNT", Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)> _
        Public Property IOBJPRSNT() As String
            Get
                Return _IOBJPRSNT
            End Get
            Set(ByVal Value As String)
                _IOBJPRSNT = Value
            End Set
        End Property

        <System.Xml.Serialization.XmlElement("STRT_LVL", Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)> _
        Public Property STRT_LVL() As String
            Get
                Return _STRT_LVL
            End Get
            Set(ByVal Value As String)
                _STRT_LVL = Value
            End Set
        End Property

        <System.Xml.Serialization.XmlElement("HRY_ACTIVE", Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)> _
        Public Property HRY_ACTIVE() As String
            Get
                Return _HRY_ACTIVE
            End Get
            Set(ByVal Value As String)
                _HRY_ACTIVE = Value
            End Set
        End Property

        ''' <summary>
        ''' HIENMFLAG and HIENM make up one of the NAME and NAMEFLAG pairs. HIETXTLG, declared after
        ''' them, is not part of that pair and is set on its own.
        ''' </summary>
        <System.Xml.Serialization.XmlElement("HIENMFLAG", Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)> _
        Public Property HIENMFLAG() As String
            Get
                Return _HIENMFLAG
            End Get
            Set(ByVal Value As String)
                _HIENMFLAG = Value
            End Set
        End Property

        <System.Xml.Serialization.XmlElement("HIENM", Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)> _
        Public Property HIENM() As String
            Get
                Return _HIENM
            End Get
            Set(ByVal Value As String)
                _HIENM = Value
            End Set
        End Property

        <System.Xml.Serialization.XmlElement("HIETXTLG", Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)> _
        Public Property HIETXTLG() As String
            Get
                Return _HIETXTLG
            End Get
            Set(ByVal Value As String)
                _HIETXTLG = Value
            End Set
        End Property

        <System.Xml.Serialization.XmlElement("VERSIONFLAG", Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)> _
        Public Property VERSIONFLAG() As String
            Get
                Return _VERSIONFLAG
            End Get
            Set(ByVal Value As String)
                _VERSIONFLAG = Value
            End Set
        End Property

        <System.Xml.Serialization.XmlElement("VERSION", Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)> _
        Public Property VERSION() As String
            Get
                Return _VERSION
            End Get
            Set(ByVal Value As String)
                _VERSION = Value
            End Set
        End Property

        <System.Xml.Serialization.XmlElement("DATETOFLAG", Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)> _
        Public Property DATETOFLAG() As String
            Get
                Return _DATETOFLAG
            End Get
            Set(ByVal Value As String)
                _DATETOFLAG = Value
            End Set
        End Property

        <System.Xml.Serialization.XmlElement("DATETO", Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)> _
        Public Property DATETO() As String
            Get
                Return _DATETO
            End Get
            Set(ByVal Value As String)
                _DATETO = Value
            End Set
        End Property

        ''' <summary>
        ''' Numeric settings come back as text. "3" converts to 3 with Integer.Parse, but an absent
        ''' element gives Nothing and an empty element gives "", and Integer.Parse throws for both,
        ''' so a caller needs TryParse or a prior check.
        ''' </summary>
        <System.Xml.Serialization.XmlElement("NUM_SCALE", Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)> _
        Public Property NUM_SCALE() As String
            Get
                Return _NUM_SCALE
            End Get
            Set(ByVal Value As String)
                _NUM_SCALE = Value
            End Set
        End Property

        ''' <summary>
        ''' NUM_PREC is independent of NUM_SCALE. Nothing here checks that the two agree with each
        ''' other or that either holds digits at all.
        ''' </summary>
        <System.Xml.Serialization.XmlElement("NUM_PREC", Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)> _
        Public Property NUM_PREC() As String
            Get
                Return _NUM_PREC
            End Get
            Set(ByVal Value As String)
                _NUM_PREC = Value
            End Set
        End Property

        <System.Xml.Serialization.XmlElement("EMPHASIS", Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)> _
        Public Property EMPHASIS() As String
            Get
                Return _EMPHASIS
            End Get
            Set(ByVal Value As String)
                _EMPHASIS = Value
            End Set
        End Property

        <System.Xml.Serialization.XmlElement("TCURFLAG", Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)> _
        Public Property TCURFLAG() As String
            Get
                Return _TCURFLAG
            End Get
            Set(ByVal Value As String)
                _TCURFLAG = Value
            End Set
        End Property

        <System.Xml.Serialization.XmlElement("TCUR", Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)> _
        Public Property TCUR() As String
            Get
                Return _TCUR
            End Get
            Set(ByVal Value As String)
                _TCUR = Value
            End Set
        End Property

        <System.Xml.Serialization.XmlElement("CTTNM", Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)> _
        Public Property CTTNM() As String
            Get
                Return _CTTNM
            End Get
            Set(ByVal Value As String)
                _CTTNM = Value
            End Set
        End Property

        <System.Xml.Serialization.XmlElement("SIGNINV", Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)> _
        Public Property SIGNINV() As String
            Get
                Return _SIGNINV
            End Get
            Set(ByVal Value As String)
                _SIGNINV = Value
            End Set
        End Property

        <System.Xml.Serialization.XmlElement("FORMULACOLLSN", Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)> _
        Public Property FORMULACOLLSN() As String
            Get
                Return _FORMULACOLLSN
            End Get
            Set(ByVal Value As String)
                _FORMULACOLLSN = Value
            End Set
        End Property

        <System.Xml.Serialization.XmlElement("HIDDEN", Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)> _
        Public Property HIDDEN() As String
            Get
                Return _HIDDEN
            End Get
            Set(ByVal Value As String)
                _HIDDEN = Value
            End Set
        End Property

        ''' <summary>
        ''' STRMEM_CUMUL, STRMEM_LAGGR and STRMEM_PLEVEL here, together with STRMEM_NOZERO,
        ''' STRMEM_DIS and STRMEM_DISREF further down, are fields of their own. None of them is
        ''' computed from an unprefixed column.
        ''' </summary>
        <System.Xml.Serialization.XmlElement("STRMEM_CUMUL", Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)> _
        Public Property STRMEM_CUMUL() As String
            Get
                Return _STRMEM_CUMUL
            End Get
            Set(ByVal Value As String)
                _STRMEM_CUMUL = Value
            End Set
        End Property

        ''' <summary>
        ''' STRMEM_LAGGR and LAGGR_DIR are unrelated in code. Setting one never fills or clears the
        ''' other.
        ''' </summary>
        <System.Xml.Serialization.XmlElement("STRMEM_LAGGR", Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)> _
        Public Property STRMEM_LAGGR() As String
            Get
                Return _STRMEM_LAGGR
            End Get
            Set(ByVal Value As String)
                _STRMEM_LAGGR = Value
            End Set
        End Property

        <System.Xml.Serialization.XmlElement("STRMEM_PLEVEL", Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)> _
        Public Property STRMEM_PLEVEL() As String
            Get
                Return _STRMEM_PLEVEL
            End Get
            Set(ByVal Value As String)
                _STRMEM_PLEVEL = Value
            End Set
        End Property

        <System.Xml.Serialization.XmlElement("NSUBR", Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)> _
        Public Property NSUBR() As String
            Get
                Return _NSUBR
            End Get
            Set(ByVal Value As String)
                _NSUBR = Value
            End Set
        End Property

        ''' <summary>
        ''' DRILLSTATE and DRILLSTATE_EXEC are stored apart. Writing one leaves the other untouched,
        ''' and each is serialized under its own element.
        ''' </summary>
        <System.Xml.Serialization.XmlElement("DRILLSTATE", Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)> _
        Public Property DRILLSTATE() As String
            Get
                Return _DRILLSTATE
            End Get
            Set(ByVal Value As String)
                _DRILLSTATE = Value
            End Set
        End Property

        ''' <summary>
        ''' S_TYP, S_OBJ and S_DIR are three separate columns. Nothing checks that they are set
        ''' together, so a row can carry an S_OBJ value while S_TYP is still Nothing.
        ''' </summary>
        <System.Xml.Serialization.XmlElement("S_TYP", Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)> _
        Public Property S_TYP() As String
            Get
                Return _S_TYP
            End Get
            Set(ByVal Value As String)
                _S_TYP = Value
            End Set
        End Property

        <System.Xml.Serialization.XmlElement("S_OBJ", Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)> _
        Public Property S_OBJ() As String
            Get
                Return _S_OBJ
            End Get
            Set(ByVal Value As String)
                _S_OBJ = Value
            End Set
        End Property

        <System.Xml.Serialization.XmlElement("S_DIR", Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)> _
        Public Property S_DIR() As String
            Get
                Return _S_DIR
            End Get
            Set(ByVal Value As String)
                _S_DIR = Value
            End Set
        End Property

        ''' <summary>
        ''' The HS_ columns follow the same three-part layout as the S_ columns, but each is its own
        ''' field. Copying values between the two groups is left entirely to callers.
        ''' </summary>
        <System.Xml.Serialization.XmlElement("HS_TYP", Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)> _
        Public Property HS_TYP() As String
            Get
                Return _HS_TYP
            End Get
            Set(ByVal Value As String)
                _HS_TYP = Value
            End Set
        End Property

        <System.Xml.Serialization.XmlElement("HS_OBJ", Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)> _
        Public Property HS_OBJ() As String
            Get
                Return _HS_OBJ
            End Get
            Set(ByVal Value As String)
                _HS_OBJ = Value
            End Set
        End Property

        <System.Xml.Serialization.XmlElement("HS_DIR", Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)> _
        Public Property HS_DIR() As String
            Get
                Return _HS_DIR
            End Get
            Set(ByVal Value As String)
                _HS_DIR = Value
            End Set
        End Property

        <System.Xml.Serialization.XmlElement("SPOC", Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)> _
        Public Property SPOC() As String
            Get
                Return _SPOC
            End Get
            Set(ByVal Value As String)
                _SPOC = Value
            End Set
        End Property

        <System.Xml.Serialization.XmlElement("HRY_NODE_POSIT", Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)> _
        Public Property HRY_NODE_POSIT() As String
            Get
                Return _HRY_NODE_POSIT
            End Get
            Set(ByVal Value As String)
                _HRY_NODE_POSIT = Value
            End Set
        End Property

        <System.Xml.Serialization.XmlElement("ALEAFNODSP", Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)> _
        Public Property ALEAFNODSP() As String
            Get
                Return _ALEAFNODSP
            End Get
            Set(ByVal Value As String)
                _ALEAFNODSP = Value
            End Set
        End Property

        <System.Xml.Serialization.XmlElement("WEBQDENABLED", Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)> _
        Public Property WEBQDENABLED() As String
            Get
                Return _WEBQDENABLED
            End Get
            Set(ByVal Value As String)
                _WEBQDENABLED = Value
            End Set
        End Property

        <System.Xml.Serialization.XmlElement("CONSTSEL", Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)> _
        Public Property CONSTSEL() As String
            Get
                Return _CONSTSEL
            End Get
            Set(ByVal Value As String)
                _CONSTSEL = Value
            End Set
        End Property

        <System.Xml.Serialization.XmlElement("LAGGR_DIR", Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)> _
        Public Property LAGGR_DIR() As String
            Get
                Return _LAGGR_DIR
            End Get
            Set(ByVal Value As String)
                _LAGGR_DIR = Value
            End Set
        End Property

        <System.Xml.Serialization.XmlElement("STRMEM_NOZERO", Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)> _
        Public Property STRMEM_NOZERO() As String
            Get
                Return _STRMEM_NOZERO
            End Get
            Set(ByVal Value As String)
                _STRMEM_NOZERO = Value
            End Set
        End Property

        <System.Xml.Serialization.XmlElement("THJT", Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)> _
        Public Property THJT() As String
            Get
                Return _THJT
            End Get
            Set(ByVal Value As String)
                _THJT = Value
            End Set
        End Property

        <System.Xml.Serialization.XmlElement("MA_ACTIVE", Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)> _
        Public Property MA_ACTIVE() As String
            Get
                Return _MA_ACTIVE
            End Get
            Set(ByVal Value As String)
                _MA_ACTIVE = Value
            End Set
        End Property

        <System.Xml.Serialization.XmlElement("MA_IOBJPRSNT", Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)> _
        Public Property MA_IOBJPRSNT() As String
            Get
                Return _MA_IOBJPRSNT
            End Get
            Set(ByVal Value As String)
                _MA_IOBJPRSNT = Value
            End Set
        End Property

        <System.Xml.Serialization.XmlElement("MA_POSIT", Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)> _
        Public Property MA_POSIT() As String
            Get
                Return _MA_POSIT
            End Get
            Set(ByVal Value As String)
                _MA_POSIT = Value
            End Set
        End Property

        ''' <summary>
        ''' The MA_ sort columns are declared in the order MA_S_OBJ, MA_S_TYP, MA_S_DIR, unlike the
        ''' S_ and HS_ groups, which run TYP, OBJ, DIR. Nothing in this class relies on either
        ''' order.
        ''' </summary>
        <System.Xml.Serialization.XmlElement("MA_S_OBJ", Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)> _
        Public Property MA_S_OBJ() As String
            Get
                Return _MA_S_OBJ
            End Get
            Set(ByVal Value As String)
                _MA_S_OBJ = Value
            End Set
        End Property

        <System.Xml.Serialization.XmlElement("MA_S_TYP", Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)> _
        Public Property MA_S_TYP() As String
            Get
                Return _MA_S_TYP
            End Get
            Set(ByVal Value As String)
                _MA_S_TYP = Value
            End Set
        End Property

        <System.Xml.Serialization.XmlElement("MA_S_DIR", Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)> _
        Public Property MA_S_DIR() As String
            Get
                Return _MA_S_DIR
            End Get
            Set(ByVal Value As String)
                _MA_S_DIR = Value
            End Set
        End Property

        <System.Xml.Serialization.XmlElement("INPUT_MODE", Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)> _
        Public Property INPUT_MODE() As String
            Get
                Return _INPUT_MODE
            End Get
            Set(ByVal Value As String)
                _INPUT_MODE = Value
            End Set
        End Property

        ''' <summary>
        ''' TCURDATEFLAG and TCURDATE form a pair separate from TCURFLAG and TCUR. Setting either
        ''' currency pair does not touch the date pair, and the reverse is also true.
        ''' </summary>
        <System.Xml.Serialization.XmlElement("TCURDATEFLAG", Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)> _
        Public Property TCURDATEFLAG() As String
            Get
                Return _TCURDATEFLAG
            End Get
            Set(ByVal Value As String)
                _TCURDATEFLAG = Value
            End Set
        End Property

        <System.Xml.Serialization.XmlElement("TCURDATE", Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)> _
        Public Property TCURDATE() As String
            Get
                Return _TCURDATE
            End Get
            Set(ByVal Value As String)
                _TCURDATE = Value
            End Set
        End Property

        ''' <summary>
        ''' UOMNM has no FLAG partner of its own. This class keeps no link between it and TUOM or
        ''' TUOMFLAG.
        ''' </summary>
        <System.Xml.Serialization.XmlElement("UOMNM", Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)> _
        Public Property UOMNM() As String
            Get
                Return _UOMNM
            End Get
            Set(ByVal Value As String)
                _UOMNM = Value
            End Set
        End Property

        <System.Xml.Serialization.XmlElement("TUOMFLAG", Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)> _
        Public Property TUOMFLAG() As String
            Get
                Return _TUOMFLAG
            End Get
            Set(ByVal Value As String)
                _TUOMFLAG = Value
            End Set
        End Property

        <System.Xml.Serialization.XmlElement("TUOM", Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)> _
        Public Property TUOM() As String
            Get
                Return _TUOM
            End Get
            Set(ByVal Value As String)
                _TUOM = Value
            End Set
        End Property

        ''' <summary>
        ''' IS_EMPTY is an ordinary column value. Nothing in this class computes it or reads it, and
        ''' it says nothing about whether the other properties are set.
        ''' </summary>
        <System.Xml.Serialization.XmlElement("IS_EMPTY", Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)> _
        Public Property IS_EMPTY() As String
            Get
                Return _IS_EMPTY
            End Get
            Set(ByVal Value As String)
                _IS_EMPTY = Value
            End Set
        End Property

        ''' <summary>
        ''' MA_READ_MODE is independent of INPUT_MODE. Each holds whatever text was last assigned or
        ''' read for it.
        ''' </summary>
        <System.Xml.Serialization.XmlElement("MA_READ_MODE", Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)> _
        Public Property MA_READ_MODE() As String
            Get
                Return _MA_READ_MODE
            End Get
            Set(ByVal Value As String)
                _MA_READ_MODE = Value
            End Set
        End Property

        <System.Xml.Serialization.XmlElement("DRILLSTATE_EXEC", Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)> _
        Public Property DRILLSTATE_EXEC() As String
            Get
                Return _DRILLSTATE_EXEC
            End Get
            Set(ByVal Value As String)
                _DRILLSTATE_EXEC = Value
            End Set
        End Property

        ''' <summary>
        ''' STRMEM_DIS and STRMEM_DISREF are independent of each other. A DISREF value is kept as
        ''' text and never resolved against another row or column.
        ''' </summary>
        <System.Xml.Serialization.XmlElement("STRMEM_DIS", Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)> _
        Public Property STRMEM_DIS() As String
            Get
                Return _STRMEM_DIS
            End Get
            Set(ByVal Value As String)
                _STRMEM_DIS = Value
            End Set
        End Property

        <System.Xml.Serialization.XmlElement("STRMEM_DISREF", Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)> _
        Public Property STRMEM_DISREF() As String
            Get
                Return _STRMEM_DISREF
            End Get
            Set(ByVal Value As String)
                _STRMEM_DISREF = Value
            End Set
        End Property

        <System.Xml.Serialization.XmlElement("HIER_DIS", Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)> _
        Public Property HIER_DIS() As String
            Get
                Return _HIER_DIS
            End Get
            Set(ByVal Value As String)
                _HIER_DIS = Value
            End Set
        End Property

        ''' <summary>
        ''' PROPVERS is a column of its own with no code link to VERSION or VERSIONFLAG. Updating
        ''' one of them never updates the others.
        ''' </summary>
        <System.Xml.Serialization.XmlElement("PROPVERS", Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)> _
        Public Property PROPVERS() As String
            Get
                Return _PROPVERS
            End Get
            Set(ByVal Value As String)
                _PROPVERS = Value
            End Set
        End Property

        ''' <summary>
        ''' A value that looks numeric is still compared as text by any string comparison. Ordinally
        ''' "10" sorts before "9", because the character '1' comes before '9', so callers that rank
        ''' rows by this column must parse it first.
        ''' </summary>
        <System.Xml.Serialization.XmlElement("INIVIEW_PRIO", Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)> _
        Public Property INIVIEW_PRIO() As String
            Get
                Return _INIVIEW_PRIO
            End Get
            Set(ByVal Value As String)
                _INIVIEW_PRIO = Value
            End Set
        End Property

        <System.Xml.Serialization.XmlElement("SWITCHID", Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)> _
        Public Property SWITCHID() As String
            Get
                Return _SWITCHID
            End Get
            Set(ByVal Value As String)
                _SWITCHID = Value
            End Set
        End Property

        ''' <summary>
        ''' ACTUALDATA is declared before ACTUALDATAFLAG, the reverse of KEYDATEFLAG before KEYDATE.
        ''' Nothing in this class depends on which member of a pair comes first.
        ''' </summary>
        <System.Xml.Serialization.XmlElement("ACTUALDATA", Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)> _
        Public Property ACTUALDATA() As String
            Get
                Return _ACTUALDATA
            End Get
            Set(ByVal Value As String)
                _ACTUALDATA = Value
            End Set
        End Property

        <System.Xml.Serialization.XmlElement("ACTUALDATAFLAG", Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)> _
        Public Property ACTUALDATAFLAG() As String
            Get
                Return _ACTUALDATAFLAG
            End Get
            Set(ByVal Value As String)
                _ACTUALDATAFLAG = Value
            End Set
        End Property

        ''' <summary>
        ''' ADDNLS also comes before its FLAG partner. As with the other pairs, the two fields are
        ''' set and read independently.
        ''' </summary>
        <System.Xml.Serialization.XmlElement("ADDNLS", Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)> _
        Public Property ADDNLS() As String
            Get
                Return _ADDNLS
            End Get
            Set(ByVal Value As String)
                _ADDNLS = Value
            End Set
        End Property

        <System.Xml.Serialization.XmlElement("ADDNLSFLAG", Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)> _
        Public Property ADDNLSFLAG() As String
            Get
                Return _ADDNLSFLAG
            End Get
            Set(ByVal Value As String)
                _ADDNLSFLAG = Value
            End Set
        End Property

        ''' <summary>
        ''' EQSUPPORT, ODATASUPPORT and HANASUPPORT, like RFCSUPPORT, are independent strings.
        ''' Assigning one of them never affects the others.
        ''' </summary>
        <System.Xml.Serialization.XmlElement("EQSUPPORT", Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)> _
        Public Property EQSUPPORT() As String
            Get
                Return _EQSUPPORT
            End Get
            Set(ByVal Value As String)
                _EQSUPPORT = Value
            End Set
        End Property

        <System.Xml.Serialization.XmlElement("ODATASUPPORT", Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)> _
        Public Property ODATASUPPORT() As String
            Get
                Return _ODATASUPPORT
            End Get
            Set(ByVal Value As String)
                _ODATASUPPORT = Value
            End Set
        End Property

        ''' <summary>
        ''' A new column needs both a field and a property with its own XmlElement name. No member
        ''' sets Order. The serializer rejects a type where only some members set it, so giving one
        ''' property an Order means giving every property one.
        ''' </summary>
        <System.Xml.Serialization.XmlElement("HANASUPPORT", Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)> _
        Public Property HANASUPPORT() As String
            Get
                ' On a row built by CreateNewRow, this returns Nothing until a value is assigned
                ' or read from XML.
                Return _HANASUPPORT
            End Get
            Set(ByVal Value As String)
                ' The class is a reference type, so a table holds the row object itself and not a
                ' copy. Setting a property on a row that is already in a table changes that
                ' table's row in place.
                _HANASUPPORT = Value
            End Set
        End Property

    End Class

    ''' <summary>
    ''' Typed collection over element property rows. The rows live in the inherited List, and this
    ''' class only adds casts and typed signatures around it.
    ''' </summary>
    <Serializable()> _
    Public Class RSZ_X_ELTPROPTable
        Inherits BExTable

        ''' <summary>
        ''' GetElementType, CreateNewRow and the typed members below must all name the same row
        ''' class. An entry of any other type in List makes Item throw InvalidCastException when it
        ''' is read back.
        ''' </summary>
        Public Function GetElementType() As System.Type
            ' GetType is resolved at compile time and yields the same Type object on every call,
            ' so callers can compare results with Is.
            Return GetType(RSZ_X_ELTPROP)
        End Function

        ''' <summary>
        ''' The result is typed Object, so under Option Strict On a caller needs CType or DirectCast
        ''' to reach the columns. Every column of the new row is Nothing, so writing it straight out
        ''' produces no column elements.
        ''' </summary>
        Public Function CreateNewRow() As Object
            ' Each call builds a separate instance that is not placed in the table. The table
            ' stays unchanged until the caller passes the row to Add or Insert.
            Return New RSZ_X_ELTPROP()
        End Function

        ''' <summary>
        ''' Index is passed straight to List. Range checking and the result of a bad index are left
        ''' to it.
        ''' </summary>
        Default Public Property Item(ByVal Index As Integer) As RSZ_X_ELTPROP
            Get
                ' Under Option Strict On, this explicit CType is required to narrow the stored
                ' Object. It throws InvalidCastException when the entry is some other type, and a
                ' Nothing entry comes back as Nothing without failing.
                Return CType(Me.List.Item(Index), RSZ_X_ELTPROP)
            End Get
            Set(ByVal Value As RSZ_X_ELTPROP)
                ' Replaces the entry at Index with Value. The row previously at that position is
                ' dropped from the table but not altered, so any other reference to it still sees
                ' the same column values.
                Me.List.Item(Index) = Value
            End Set
        End Property

        ''' <summary>
        ''' The typed parameter lets only an RSZ_X_ELTPROP or Nothing in through this member. As
        ''' long as every entry arrives through these typed members, the cast in Item cannot fail.
        ''' </summary>
        Public Function Add(ByVal value As RSZ_X_ELTPROP) As Integer
            ' The return value is the position reported by List.Add. This method does not check
            ' for Nothing or for a row already present, so the same instance can be added more
            ' than once.
            Return (Me.List.Add(value))
        End Function

        ''' <summary>
        ''' Worked example of the shift: inserting X at position 1 into A, B, C gives A, X, B, C. B
        ''' moves from 1 to 2 and C from 2 to 3, while A keeps position 0.
        ''' </summary>
        Public Sub Insert(ByVal index As Integer, ByVal value As RSZ_X_ELTPROP)
            ' No check is made on index or value here. Inserting shifts the positions of later
            ' rows, so indices saved earlier can point to a different row afterwards.
            Me.List.Insert(index, value)
        End Sub

        ''' <summary>
        ''' Under the IList contract a row that is not present gives -1. With A, B, C stored,
        ''' IndexOf(C) returns 2, and a separate row carrying C's exact values returns -1.
        ''' </summary>
        Public Function IndexOf(ByVal value As RSZ_X_ELTPROP) As Integer
            ' RSZ_X_ELTPROP does not override Equals, so IndexOf, Contains and Remove match on the
            ' instance. A separate row with identical column values is not found.
            Return (Me.List.IndexOf(value))
        End Function

        ''' <summary>
        ''' Uses the same instance match as IndexOf. It returns True only for the very row object
        ''' that was added, not for an equal-looking copy.
        ''' </summary>
        Public Function Contains(ByVal value As RSZ_X_ELTPROP) As Boolean
            Return (Me.List.Contains(value))
        End Function

        ''' <summary>
        ''' Under the IList contract only the first occurrence is removed. A row that Add accepted
        ''' twice needs two Remove calls before Contains reports False.
        ''' </summary>
        Public Sub Remove(ByVal value As RSZ_X_ELTPROP)
            Me.List.Remove(value)
        End Sub

        ''' <summary>
        ''' The typed array parameter only restricts what callers can pass. The copy itself is done
        ''' by List.CopyTo, starting at index in the destination array, which must have room for
        ''' every row.
        ''' </summary>
        Public Sub CopyTo(ByVal array() As RSZ_X_ELTPROP, ByVal index As Integer)
            ' Worked example: with 4 rows and index 2, the array needs a length of at least 6.
            ' Positions 2 through 5 receive the rows in table order, and positions 0 and 1 keep
            ' whatever they held.
            Me.List.CopyTo(array, index)
        End Sub

    End Class

#End Region

#Region " RSZ_X_ELTTASK table (XML Column) "

    ''' <summary>
    ''' One row of the element task table, holding ELTUID and TASK as text. ELTUID uses the same
    ''' element name as in RSZ_X_ELTPROP, but nothing here checks that a task row matches an
    ''' existing property row.
    ''' </summary>
    <Serializable()> _
    Public Class RSZ_X_ELTTASK
        ''' <summary>
        ''' This field belongs to the task row alone. Changing a property row's ELTUID does not
        ''' update task rows that carry the same text, so callers keep the two in step themselves.
        ''' </summary>
        Private _ELTUID As String
        Private _TASK As String

        ''' <summary>
        ''' Same naming rule as the property row: the literal sets the wire name, Unqualified drops
        ''' any namespace, and a Nothing value writes no element.
        ''' </summary>
        <System.Xml.Serialization.XmlElement("ELTUID", Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)> _
        Public Property ELTUID() As String
            Get
                Return _ELTUID
            End Get
            Set(ByVal Value As String)
                _ELTUID = Value
            End Set
        End Property

        ''' <summary>
        ''' TASK is plain text like every column here. No list of allowed values is checked, and
        ''' several task rows may share one ELTUID, because nothing enforces uniqueness.
        ''' </summary>
        <System.Xml.Serialization.XmlElement("TASK", Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)> _
        Public Property TASK() As String
            Get
                Return _TASK
            End Get
            Set(ByVal Value As String)
                _TASK = Value
            End Set
        End Property

    End Class

    ''' <summary>
    ''' Typed collection over task rows, with the same shape as RSZ_X_ELTPROPTable. The only
    ''' difference is the row type, so a change to one collection usually belongs in the other as
    ''' well.
    ''' </summary>
    <Serializable()> _
    Public Class RSZ_X_ELTTASKTable
        Inherits BExTable

        ''' <summary>
        ''' Must name the same class as CreateNewRow and the typed members, for the same reason as
        ''' in the property table.
        ''' </summary>
        Public Function GetElementType() As System.Type
            ' As in the property table, this returns the same Type object on every call.
            Return GetType(RSZ_X_ELTTASK)
        End Function

        ''' <summary>
        ''' The new task row has ELTUID and TASK both set to Nothing. It is not added to the table.
        ''' </summary>
        Public Function CreateNewRow() As Object
            Return New RSZ_X_ELTTASK()
        End Function

        Default Public Property Item(ByVal Index As Integer) As RSZ_X_ELTTASK
            Get
                ' Throws InvalidCastException when the stored entry is not an RSZ_X_ELTTASK, and
                ' returns Nothing for a Nothing entry.
                Return CType(Me.List.Item(Index), RSZ_X_ELTTASK)
            End Get
            Set(ByVal Value As RSZ_X_ELTTASK)
                ' Replaces the entry at Index. The old task row object is left unchanged and stays
                ' usable wherever else it is referenced.
                Me.List.Item(Index) = Value
            End Set
        End Property

        Public Function Add(ByVal value As RSZ_X_ELTTASK) As Integer
            ' Nothing and repeated instances are accepted without a check.
            Return (Me.List.Add(value))
        End Function

        ''' <summary>
        ''' Shifts positions the same way as in the property table. Inserting at 0 moves every
        ''' existing row up by one, so an index saved as 2 now refers to the row that was at 1.
        ''' </summary>
        Public Sub Insert(ByVal index As Integer, ByVal value As RSZ_X_ELTTASK)
            Me.List.Insert(index, value)
        End Sub

        Public Function IndexOf(ByVal value As RSZ_X_ELTTASK) As Integer
            ' RSZ_X_ELTTASK does not override Equals either. Two rows with equal ELTUID and TASK
            ' values are still different entries for IndexOf, Contains and Remove.
            Return (Me.List.IndexOf(value))
        End Function

        ''' <summary>
        ''' True only for the same task row object that was stored. A new row with identical ELTUID
        ''' and TASK text gives False.
        ''' </summary>
        Public Function Contains(ByVal value As RSZ_X_ELTTASK) As Boolean
            Return (Me.List.Contains(value))
        End Function

        ''' <summary>
        ''' Under the IList contract only the first occurrence of the instance is removed. Any later
        ''' duplicates of that instance stay in the table.
        ''' </summary>
        Public Sub Remove(ByVal value As RSZ_X_ELTTASK)
            Me.List.Remove(value)
        End Sub

        Public Sub CopyTo(ByVal array() As RSZ_X_ELTTASK, ByVal index As Integer)
            ' The destination must have room from index onward for every row. For 3 rows at index
            ' 2, the array needs a length of 5 or more, and the rows land at positions 2, 3 and 4.
            Me.List.CopyTo(array, index)
        End Sub

    End Class

#End Region

End Namespace

#End Region
