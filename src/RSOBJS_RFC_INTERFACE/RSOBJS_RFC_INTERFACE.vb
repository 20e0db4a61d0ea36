' Holds plain data records that are exchanged as XML: requests that name an object, a check, a
' deletion, a search or an initialisation, and the rows that describe nodes, node properties,
' check results and messages. Each record keeps its values in private fields behind public
' properties. Each property carries an XmlElement attribute that fixes its element name, so
' XmlSerializer can write and read the records without extra mapping. No setter validates, trims
' or converts anything, so a value leaves exactly as it was set. BICS_PROV_T_MESSAGE is the only
' collection here: a typed list of BICS_PROV_MESSAGE rows built on BExTable.
Imports com.sap.bi.et.[Interface]

Namespace com.sap.bi.et.Communication.RSOBJS_RFC_INTERFACE
    ''' <summary>
    ''' Describes one node of an object tree together with the request details for it: type, key,
    ''' technical name, text, view, role, URL, a folder flag, an action code and an all-references
    ''' flag. It declares no constructor, so the implicit parameterless one applies, and
    ''' XmlSerializer needs that to create it when reading. Every field starts as Nothing until it
    ''' is set.
    ''' </summary>
    <System.Serializable()> _
    Public Class RSOBJS_S_ALTER_NODE_REFS_RFC

        ''' <summary>
        ''' Binary serialisation, enabled by the Serializable attribute, stores private fields by
        ''' name, while XML uses the name in each XmlElement attribute. Renaming a field changes
        ''' only the binary form, and renaming a property leaves the XML unchanged as long as the
        ''' attribute stays.
        ''' </summary>
        Private _OBJ_TYPE As String
        ''' <summary>
        ''' <para>Type of object (technical name of the querycomponent, BIMODEL, CREF)</para>
        ''' <para>Maximum Length: 30 Characters</para>
        ''' </summary>
        <Xml.Serialization.XmlElement("OBJ_TYPE", Form:=Xml.Schema.XmlSchemaForm.Unqualified)> _
        Public Property OBJ_TYPE() As String
            Get
                ' The getter returns the field untouched, so a property that was never set or
                ' never read from XML comes back as Nothing, not as an empty string.
                Return _OBJ_TYPE
            End Get
            Set(ByVal value As String)
                ' The setter stores the value whole, whatever its length; a 45-character type name
                ' is kept at 45 characters even though the summary gives 30 as the limit.
                _OBJ_TYPE = value
            End Set
        End Property
        ''' <summary>
        ''' The summary lists single-letter codes but allows up to 10 characters, and nothing here
        ''' checks the value against S, D or C. Any string, including Nothing, is stored and sent as
        ''' given.
        ''' </summary>
        Private _ACTION As String
        ''' <summary>
        ''' <para>Action to perform: S (Search), D (Drilldown), C (check)</para>
        ''' <para>Maximum Length: 10 Characters</para>
        ''' </summary>
        <Xml.Serialization.XmlElement("ACTION", Form:=Xml.Schema.XmlSchemaForm.Unqualified)> _
        Public Property ACTION() As String
            Get
                Return _ACTION
            End Get
            Set(ByVal value As String)
                _ACTION = value
            End Set
        End Property
        ''' <summary>
        ''' OBJ_VIEW and OBJ_TYPE also appear in RSOBJS_S_INPUT_PARAMS with the same element names
        ''' and limits, but the two classes share no state; each instance keeps its own copy.
        ''' </summary>
        Private _OBJ_VIEW As String
        ''' <summary>
        ''' <para>View of the object</para>
        ''' <para>Maximum Length: 10 Characters</para>
        ''' </summary>
        <Xml.Serialization.XmlElement("OBJ_VIEW", Form:=Xml.Schema.XmlSchemaForm.Unqualified)> _
        Public Property OBJ_VIEW() As String
            Get
                Return _OBJ_VIEW
            End Get
            Set(ByVal value As String)
                _OBJ_VIEW = value
            End Set
        End Property
        ''' <summary>
        ''' The folder flag stays a one-character String rather than a Boolean, so the wire value
        ''' passes through unchanged. Per the summary, "X" marks a folder; code that tests it must
        ''' compare against that exact character.
        ''' </summary>
        Private _IS_FOLDER As String
        ''' <summary>
        ''' <para>Flag, determining whether node is a folder (X) or an object (blank)</para>
        ''' <para>Maximum Length: 1 Characters</para>
        ''' </summary>
        <Xml.Serialization.XmlElement("IS_FOLDER", Form:=Xml.Schema.XmlSchemaForm.Unqualified)> _
        Public Property IS_FOLDER() As String
            Get
                Return _IS_FOLDER
            End Get
            Set(ByVal value As String)
                _IS_FOLDER = value
            End Set
        End Property
        ''' <summary>
        ''' ROLE_KEY is also declared on RSOBJS_S_NODES_RFC with the same 10-character limit, so a
        ''' value read from a node row can be copied here unchanged.
        ''' </summary>
        Private _ROLE_KEY As String
        ''' <summary>
        ''' <para>Role of object (Workbench, transport)</para>
        ''' <para>Maximum Length: 10 Characters</para>
        ''' </summary>
        <Xml.Serialization.XmlElement("ROLE_KEY", Form:=Xml.Schema.XmlSchemaForm.Unqualified)> _
        Public Property ROLE_KEY() As String
            Get
                Return _ROLE_KEY
            End Get
            Set(ByVal value As String)
                _ROLE_KEY = value
            End Set
        End Property
        ''' <summary>
        ''' OBJ_KEY and OBJ_TECHNAME are separate fields, with limits of 30 and 40 characters, so an
        ''' object can carry a key that differs from its technical name.
        ''' </summary>
        Private _OBJ_KEY As String
        ''' <summary>
        ''' <para>(Technical) key of the object</para>
        ''' <para>Maximum Length: 30 Characters</para>
        ''' </summary>
        <Xml.Serialization.XmlElement("OBJ_KEY", Form:=Xml.Schema.XmlSchemaForm.Unqualified)> _
        Public Property OBJ_KEY() As String
            Get
                Return _OBJ_KEY
            End Get
            Set(ByVal value As String)
                _OBJ_KEY = value
            End Set
        End Property
        Private _OBJ_TECHNAME As String
        ''' <summary>
        ''' <para>Technical name of the object</para>
        ''' <para>Maximum Length: 40 Characters</para>
        ''' </summary>
        <Xml.Serialization.XmlElement("OBJ_TECHNAME", Form:=Xml.Schema.XmlSchemaForm.Unqualified)> _
        Public Property OBJ_TECHNAME() As String
            Get
                Return _OBJ_TECHNAME
            End Get
            Set(ByVal value As String)
                _OBJ_TECHNAME = value
            End Set
        End Property
        Private _OBJ_TEXT As String
        ''' <summary>
        ''' <para>Description of the object</para>
        ''' <para>Maximum Length: 60 Characters</para>
        ''' </summary>
        <Xml.Serialization.XmlElement("OBJ_TEXT", Form:=Xml.Schema.XmlSchemaForm.Unqualified)> _
        Public Property OBJ_TEXT() As String
            Get
                Return _OBJ_TEXT
            End Get
            Set(ByVal value As String)
                _OBJ_TEXT = value
            End Set
        End Property
        ''' <summary>
        ''' This field has the largest limit in the class, 255 characters; it is a free-form String
        ''' with no URL parsing or escaping applied here beyond what XmlSerializer does for element
        ''' text.
        ''' </summary>
        Private _OBJ_URL As String
        ''' <summary>
        ''' <para>ReportReport start for Analytical Services</para>
        ''' <para>Maximum Length: 255 Characters</para>
        ''' </summary>
        <Xml.Serialization.XmlElement("OBJ_URL", Form:=Xml.Schema.XmlSchemaForm.Unqualified)> _
        Public Property OBJ_URL() As String
            Get
                Return _OBJ_URL
            End Get
            Set(ByVal value As String)
                _OBJ_URL = value
            End Set
        End Property
        ''' <summary>
        ''' Like IS_FOLDER, this is a one-character text flag; leaving it Nothing makes
        ''' XmlSerializer omit the element entirely rather than write an empty one.
        ''' </summary>
        Private _WITH_ALL_REFS As String
        ''' <summary>
        ''' <para>Flag, if all refs have to be retrieved</para>
        ''' <para>Maximum Length: 1 Characters</para>
        ''' </summary>
        <Xml.Serialization.XmlElement("WITH_ALL_REFS", Form:=Xml.Schema.XmlSchemaForm.Unqualified)> _
        Public Property WITH_ALL_REFS() As String
            Get
                Return _WITH_ALL_REFS
            End Get
            Set(ByVal value As String)
                _WITH_ALL_REFS = value
            End Set
        End Property
    End Class

    ''' <summary>
    ''' Carries the outcome of an object check as independent one-character flags plus the name of a
    ''' locking user. Nothing in the class links the flags, so OVERALL_OK is not computed from
    ''' OBJ_EXISTS, TECHNAME_OK, AUTHORIZED or LOCKED; each holds only what was set or read.
    ''' </summary>
    <System.Serializable()> _
    Public Class RSOBJS_S_CHECK_RESULT_RFC

        ''' <summary>
        ''' Because every flag is stored separately, a record can hold OVERALL_OK set while another
        ''' flag is not; a consumer that needs the overall result should read this field rather than
        ''' combine the others itself.
        ''' </summary>
        Private _OVERALL_OK As String
        ''' <summary>
        ''' <para>Flag, wether all checks on the object are OK</para>
        ''' <para>Maximum Length: 1 Characters</para>
        ''' </summary>
        <Xml.Serialization.XmlElement("OVERALL_OK", Form:=Xml.Schema.XmlSchemaForm.Unqualified)> _
        Public Property OVERALL_OK() As String
            Get
                Return _OVERALL_OK
            End Get
            Set(ByVal value As String)
                _OVERALL_OK = value
            End Set
        End Property
        Private _OBJ_EXISTS As String
        ''' <summary>
        ''' <para>Flag, if Object exists</para>
        ''' <para>Maximum Length: 1 Characters</para>
        ''' </summary>
        <Xml.Serialization.XmlElement("OBJ_EXISTS", Form:=Xml.Schema.XmlSchemaForm.Unqualified)> _
        Public Property OBJ_EXISTS() As String
            Get
                Return _OBJ_EXISTS
            End Get
            Set(ByVal value As String)
                _OBJ_EXISTS = value
            End Set
        End Property
        Private _TECHNAME_OK As String
        ''' <summary>
        ''' <para>Flag, if Technical Name is correct</para>
        ''' <para>Maximum Length: 1 Characters</para>
        ''' </summary>
        <Xml.Serialization.XmlElement("TECHNAME_OK", Form:=Xml.Schema.XmlSchemaForm.Unqualified)> _
        Public Property TECHNAME_OK() As String
            Get
                Return _TECHNAME_OK
            End Get
            Set(ByVal value As String)
                _TECHNAME_OK = value
            End Set
        End Property
        Private _AUTHORIZED As String
        ''' <summary>
        ''' <para>Flag, if user is authorized to work on the object</para>
        ''' <para>Maximum Length: 1 Characters</para>
        ''' </summary>
        <Xml.Serialization.XmlElement("AUTHORIZED", Form:=Xml.Schema.XmlSchemaForm.Unqualified)> _
        Public Property AUTHORIZED() As String
            Get
                Return _AUTHORIZED
            End Get
            Set(ByVal value As String)
                _AUTHORIZED = value
            End Set
        End Property
        ''' <summary>
        ''' LOCKED and LOCKUSER are set independently; a record can report a lock with LOCKUSER
        ''' still Nothing, so callers should handle a missing user name.
        ''' </summary>
        Private _LOCKED As String
        ''' <summary>
        ''' <para>Flag, if object is locked</para>
        ''' <para>Maximum Length: 1 Characters</para>
        ''' </summary>
        <Xml.Serialization.XmlElement("LOCKED", Form:=Xml.Schema.XmlSchemaForm.Unqualified)> _
        Public Property LOCKED() As String
            Get
                Return _LOCKED
            End Get
            Set(ByVal value As String)
                _LOCKED = value
            End Set
        End Property
        ''' <summary>
        ''' The 12-character limit matches LAST_CHANGED_BY on RSOBJS_S_NODES_RFC, so both hold user
        ''' names of the same size.
        ''' </summary>
        Private _LOCKUSER As String
        ''' <summary>
        ''' <para>Locking user</para>
        ''' <para>Maximum Length: 12 Characters</para>
        ''' </summary>
        <Xml.Serialization.XmlElement("LOCKUSER", Form:=Xml.Schema.XmlSchemaForm.Unqualified)> _
        Public Property LOCKUSER() As String
            Get
                Return _LOCKUSER
            End Get
            Set(ByVal value As String)
                _LOCKUSER = value
            End Set
        End Property
    End Class

    ''' <summary>
    ''' Names the object to check by type, key, technical name and text, and says which check to run
    ''' through CHECK_TYPE. Its identifying fields use the same element names and limits as
    ''' RSOBJS_S_DELETE_RFC, so one object can be described to both with the same values.
    ''' </summary>
    <System.Serializable()> _
    Public Class RSOBJS_S_CHECK_RFC

        ''' <summary>
        ''' CHECK_TYPE is a plain String, not an enumeration, so a new check name needs no change
        ''' here. A misspelled name is likewise not caught on this side.
        ''' </summary>
        Private _CHECK_TYPE As String
        ''' <summary>
        ''' <para>Type of check (ALL, EXISTENCE, ,AUTHORIZATION, TECHNAME_AND_EXISTENCE)</para>
        ''' <para>Maximum Length: 30 Characters</para>
        ''' </summary>
        <Xml.Serialization.XmlElement("CHECK_TYPE", Form:=Xml.Schema.XmlSchemaForm.Unqualified)> _
        Public Property CHECK_TYPE() As String
            Get
                Return _CHECK_TYPE
            End Get
            Set(ByVal value As String)
                _CHECK_TYPE = value
            End Set
        End Property
        Private _OBJ_TYPE As String
        ''' <summary>
        ''' <para>Type of object</para>
        ''' <para>Maximum Length: 30 Characters</para>
        ''' </summary>
        <Xml.Serialization.XmlElement("OBJ_TYPE", Form:=Xml.Schema.XmlSchemaForm.Unqualified)> _
        Public Property OBJ_TYPE() As String
            Get
                Return _OBJ_TYPE
            End Get
            Set(ByVal value As String)
                _OBJ_TYPE = value
            End Set
        End Property
        Private _OBJ_KEY As String
        ''' <summary>
        ''' <para>Key of object</para>
        ''' <para>Maximum Length: 30 Characters</para>
        ''' </summary>
        <Xml.Serialization.XmlElement("OBJ_KEY", Form:=Xml.Schema.XmlSchemaForm.Unqualified)> _
        Public Property OBJ_KEY() As String
            Get
                Return _OBJ_KEY
            End Get
            Set(ByVal value As String)
                _OBJ_KEY = value
            End Set
        End Property
        Private _OBJ_TECHNAME As String
        ''' <summary>
        ''' <para>Technical name of object</para>
        ''' <para>Maximum Length: 40 Characters</para>
        ''' </summary>
        <Xml.Serialization.XmlElement("OBJ_TECHNAME", Form:=Xml.Schema.XmlSchemaForm.Unqualified)> _
        Public Property OBJ_TECHNAME() As String
            Get
                Return _OBJ_TECHNAME
            End Get
            Set(ByVal value As String)
                _OBJ_TECHNAME = value
            End Set
        End Property
        Private _OBJ_TEXT As String
        ''' <summary>
        ''' <para>Text of object</para>
        ''' <para>Maximum Length: 60 Characters</para>
        ''' </summary>
        <Xml.Serialization.XmlElement("OBJ_TEXT", Form:=Xml.Schema.XmlSchemaForm.Unqualified)> _
        Public Property OBJ_TEXT() As String
            Get
                Return _OBJ_TEXT
            End Get
            Set(ByVal value As String)
                _OBJ_TEXT = value
            End Set
        End Property
    End Class

    ''' <summary>
    ''' Holds three one-character options that control a deletion; it carries no object identity,
    ''' which travels separately in RSOBJS_S_DELETE_RFC.
    ''' </summary>
    <System.Serializable()> _
    Public Class RSOBJS_S_DELETE_OPTIONS

        ''' <summary>
        ''' All three fields in this class share the same summary text, so only the element names
        ''' CHECK_ONLY, DELETE_IF_LOCKED and DELETE_IF_USED tell them apart on the wire. Keep the
        ''' XmlElement names unchanged when editing.
        ''' </summary>
        Private _CHECK_ONLY As String
        ''' <summary>
        ''' <para>Deletion of an infoobject</para>
        ''' <para>Maximum Length: 1 Characters</para>
        ''' </summary>
        <Xml.Serialization.XmlElement("CHECK_ONLY", Form:=Xml.Schema.XmlSchemaForm.Unqualified)> _
        Public Property CHECK_ONLY() As String
            Get
                Return _CHECK_ONLY
            End Get
            Set(ByVal value As String)
                _CHECK_ONLY = value
            End Set
        End Property
        Private _DELETE_IF_LOCKED As String
        ''' <summary>
        ''' <para>Deletion of an infoobject</para>
        ''' <para>Maximum Length: 1 Characters</para>
        ''' </summary>
        <Xml.Serialization.XmlElement("DELETE_IF_LOCKED", Form:=Xml.Schema.XmlSchemaForm.Unqualified)> _
        Public Property DELETE_IF_LOCKED() As String
            Get
                Return _DELETE_IF_LOCKED
            End Get
            Set(ByVal value As String)
                _DELETE_IF_LOCKED = value
            End Set
        End Property
        Private _DELETE_IF_USED As String
        ''' <summary>
        ''' <para>Deletion of an infoobject</para>
        ''' <para>Maximum Length: 1 Characters</para>
        ''' </summary>
        <Xml.Serialization.XmlElement("DELETE_IF_USED", Form:=Xml.Schema.XmlSchemaForm.Unqualified)> _
        Public Property DELETE_IF_USED() As String
            Get
                Return _DELETE_IF_USED
            End Get
            Set(ByVal value As String)
                _DELETE_IF_USED = value
            End Set
        End Property
    End Class

    ''' <summary>
    ''' Identifies one object for deletion by type, key and technical name only; it has no text
    ''' field, unlike RSOBJS_S_CHECK_RFC.
    ''' </summary>
    <System.Serializable()> _
    Public Class RSOBJS_S_DELETE_RFC

        Private _OBJ_TYPE As String
        ''' <summary>
        ''' <para>BEx object type, it is technical name of the corresponding info</para>
        ''' <para>Maximum Length: 30 Characters</para>
        ''' </summary>
        <Xml.Serialization.XmlElement("OBJ_TYPE", Form:=Xml.Schema.XmlSchemaForm.Unqualified)> _
        Public Property OBJ_TYPE() As String
            Get
                Return _OBJ_TYPE
            End Get
            Set(ByVal value As String)
                _OBJ_TYPE = value
            End Set
        End Property
        Private _OBJ_KEY As String
        ''' <summary>
        ''' <para>Object key</para>
        ''' <para>Maximum Length: 30 Characters</para>
        ''' </summary>
        <Xml.Serialization.XmlElement("OBJ_KEY", Form:=Xml.Schema.XmlSchemaForm.Unqualified)> _
        Public Property OBJ_KEY() As String
            Get
                Return _OBJ_KEY
            End Get
            Set(ByVal value As String)
                _OBJ_KEY = value
            End Set
        End Property
        Private _OBJ_TECHNAME As String
        ''' <summary>
        ''' <para>Object technical name</para>
        ''' <para>Maximum Length: 40 Characters</para>
        ''' </summary>
        <Xml.Serialization.XmlElement("OBJ_TECHNAME", Form:=Xml.Schema.XmlSchemaForm.Unqualified)> _
        Public Property OBJ_TECHNAME() As String
            Get
                Return _OBJ_TECHNAME
            End Get
            Set(ByVal value As String)
                _OBJ_TECHNAME = value
            End Set
        End Property
    End Class

    ''' <summary>
    ''' Pairs an object type and display mode with a name, value and text for one initial value;
    ''' several of these rows can describe several values for the same type and mode.
    ''' </summary>
    <System.Serializable()> _
    Public Class RSOBJS_S_DISP_VALUES_RFC

        Private _OBJ_TYPE As String
        ''' <summary>
        ''' <para>Type of object</para>
        ''' <para>Maximum Length: 30 Characters</para>
        ''' </summary>
        <Xml.Serialization.XmlElement("OBJ_TYPE", Form:=Xml.Schema.XmlSchemaForm.Unqualified)> _
        Public Property OBJ_TYPE() As String
            Get
                Return _OBJ_TYPE
            End Get
            Set(ByVal value As String)
                _OBJ_TYPE = value
            End Set
        End Property
        ''' <summary>
        ''' DISP_MODE uses the same element name and 30-character limit as the field in
        ''' RSOBJS_S_INPUT_PARAMS.
        ''' </summary>
        Private _DISP_MODE As String
        ''' <summary>
        ''' <para>Display mode (technical names, ...)_</para>
        ''' <para>Maximum Length: 30 Characters</para>
        ''' </summary>
        <Xml.Serialization.XmlElement("DISP_MODE", Form:=Xml.Schema.XmlSchemaForm.Unqualified)> _
        Public Property DISP_MODE() As String
            Get
                Return _DISP_MODE
            End Get
            Set(ByVal value As String)
                _DISP_MODE = value
            End Set
        End Property
        Private _NAME As String
        ''' <summary>
        ''' <para>Name of the initial value</para>
        ''' <para>Maximum Length: 30 Characters</para>
        ''' </summary>
        <Xml.Serialization.XmlElement("NAME", Form:=Xml.Schema.XmlSchemaForm.Unqualified)> _
        Public Property NAME() As String
            Get
                Return _NAME
            End Get
            Set(ByVal value As String)
                _NAME = value
            End Set
        End Property
        Private _VALUE As String
        ''' <summary>
        ''' <para>Value of the initial value</para>
        ''' <para>Maximum Length: 30 Characters</para>
        ''' </summary>
        <Xml.Serialization.XmlElement("VALUE", Form:=Xml.Schema.XmlSchemaForm.Unqualified)> _
        Public Property VALUE() As String
            Get
                Return _VALUE
            End Get
            Set(ByVal value As String)
                _VALUE = value
            End Set
        End Property
        Private _TEXT As String
        ''' <summary>
        ''' <para>Text of the init value</para>
        ''' <para>Maximum Length: 30 Characters</para>
        ''' </summary>
        <Xml.Serialization.XmlElement("TEXT", Form:=Xml.Schema.XmlSchemaForm.Unqualified)> _
        Public Property TEXT() As String
            Get
                Return _TEXT
            End Get
            Set(ByVal value As String)
                _TEXT = value
            End Set
        End Property
    End Class

    ''' <summary>
    ''' Carries a single object type as the only initialisation input; an instance with OBJ_TYPE
    ''' left Nothing serialises with no child elements at all.
    ''' </summary>
    <System.Serializable()> _
    Public Class RSOBJS_S_INIT_PARAMS_RFC

        Private _OBJ_TYPE As String
        ''' <summary>
        ''' <para>Type of object (BICS_PROV__F_REP, BICS_PROV__F_REPCMP, ...)</para>
        ''' <para>Maximum Length: 30 Characters</para>
        ''' </summary>
        <Xml.Serialization.XmlElement("OBJ_TYPE", Form:=Xml.Schema.XmlSchemaForm.Unqualified)> _
        Public Property OBJ_TYPE() As String
            Get
                Return _OBJ_TYPE
            End Get
            Set(ByVal value As String)
                _OBJ_TYPE = value
            End Set
        End Property
    End Class

    ''' <summary>
    ''' Returns per-type settings: text flags for what to show and enable, an object type label, an
    ''' attribute label and a delete permission flag. Each flag is a one-character String, so no
    ''' Boolean conversion happens here and comparisons must use the exact character the other side
    ''' sends.
    ''' </summary>
    <System.Serializable()> _
    Public Class RSOBJS_S_INIT_VALUES_RFC

        Private _SHOW_TECHNAME As String
        ''' <summary>
        ''' <para>Flag, if technical name should be visible</para>
        ''' <para>Maximum Length: 1 Characters</para>
        ''' </summary>
        <Xml.Serialization.XmlElement("SHOW_TECHNAME", Form:=Xml.Schema.XmlSchemaForm.Unqualified)> _
        Public Property SHOW_TECHNAME() As String
            Get
                Return _SHOW_TECHNAME
            End Get
            Set(ByVal value As String)
                _SHOW_TECHNAME = value
            End Set
        End Property
        Private _SHOW_PROPERTIES As String
        ''' <summary>
        ''' <para>Flag, if properties are visible</para>
        ''' <para>Maximum Length: 1 Characters</para>
        ''' </summary>
        <Xml.Serialization.XmlElement("SHOW_PROPERTIES", Form:=Xml.Schema.XmlSchemaForm.Unqualified)> _
        Public Property SHOW_PROPERTIES() As String
            Get
                Return _SHOW_PROPERTIES
            End Get
            Set(ByVal value As String)
                _SHOW_PROPERTIES = value
            End Set
        End Property
        ''' <summary>
        ''' The flag chooses between key and technical name, which RSOBJS_S_NODES_RFC keeps as
        ''' separate OBJ_KEY and OBJ_TECHNAME fields.
        ''' </summary>
        Private _KEY_NOT_TECHNAME As String
        ''' <summary>
        ''' <para>Flag, if key, not techname is the first lowest level </para>
        ''' <para>Maximum Length: 1 Characters</para>
        ''' </summary>
        <Xml.Serialization.XmlElement("KEY_NOT_TECHNAME", Form:=Xml.Schema.XmlSchemaForm.Unqualified)> _
        Public Property KEY_NOT_TECHNAME() As String
            Get
                Return _KEY_NOT_TECHNAME
            End Get
            Set(ByVal value As String)
                _KEY_NOT_TECHNAME = value
            End Set
        End Property
        Private _HAS_ATTRIB As String
        ''' <summary>
        ''' <para>Flag, if attribute search should be enabled at all</para>
        ''' <para>Maximum Length: 1 Characters</para>
        ''' </summary>
        <Xml.Serialization.XmlElement("HAS_ATTRIB", Form:=Xml.Schema.XmlSchemaForm.Unqualified)> _
        Public Property HAS_ATTRIB() As String
            Get
                Return _HAS_ATTRIB
            End Get
            Set(ByVal value As String)
                _HAS_ATTRIB = value
            End Set
        End Property
        ''' <summary>
        ''' Despite its summary wording, the declared limit is a single character, the same as the
        ''' other flags in this class, so it cannot hold an attribute name.
        ''' </summary>
        Private _HAS_ATTRIB_KEY As String
        ''' <summary>
        ''' <para>Attribute, which key should be considered as object key</para>
        ''' <para>Maximum Length: 1 Characters</para>
        ''' </summary>
        <Xml.Serialization.XmlElement("HAS_ATTRIB_KEY", Form:=Xml.Schema.XmlSchemaForm.Unqualified)> _
        Public Property HAS_ATTRIB_KEY() As String
            Get
                Return _HAS_ATTRIB_KEY
            End Get
            Set(ByVal value As String)
                _HAS_ATTRIB_KEY = value
            End Set
        End Property
        ''' <summary>
        ''' The 60-character limits on OBJ_TYPE_TEXT and ATTRIB_TEXT match the text fields of the
        ''' node rows, so labels and node texts share one size.
        ''' </summary>
        Private _OBJ_TYPE_TEXT As String
        ''' <summary>
        ''' <para>Objekt type text</para>
        ''' <para>Maximum Length: 60 Characters</para>
        ''' </summary>
        <Xml.Serialization.XmlElement("OBJ_TYPE_TEXT", Form:=Xml.Schema.XmlSchemaForm.Unqualified)> _
        Public Property OBJ_TYPE_TEXT() As String
            Get
                Return _OBJ_TYPE_TEXT
            End Get
            Set(ByVal value As String)
                _OBJ_TYPE_TEXT = value
            End Set
        End Property
        Private _ATTRIB_TEXT As String
        ''' <summary>
        ''' <para>Node Attribute name for search</para>
        ''' <para>Maximum Length: 60 Characters</para>
        ''' </summary>
        <Xml.Serialization.XmlElement("ATTRIB_TEXT", Form:=Xml.Schema.XmlSchemaForm.Unqualified)> _
        Public Property ATTRIB_TEXT() As String
            Get
                Return _ATTRIB_TEXT
            End Get
            Set(ByVal value As String)
                _ATTRIB_TEXT = value
            End Set
        End Property
        Private _HAS_ADV_SEARCH As String
        ''' <summary>
        ''' <para>Flag, if advanced search UI should be used</para>
        ''' <para>Maximum Length: 1 Characters</para>
        ''' </summary>
        <Xml.Serialization.XmlElement("HAS_ADV_SEARCH", Form:=Xml.Schema.XmlSchemaForm.Unqualified)> _
        Public Property HAS_ADV_SEARCH() As String
            Get
                Return _HAS_ADV_SEARCH
            End Get
            Set(ByVal value As String)
                _HAS_ADV_SEARCH = value
            End Set
        End Property
        ''' <summary>
        ''' ALLOW_DELETE is only a stored flag; nothing in this class blocks a deletion request when
        ''' it is unset.
        ''' </summary>
        Private _ALLOW_DELETE As String
        ''' <summary>
        ''' <para>Indicator, if deletion of object is possible from frontend</para>
        ''' <para>Maximum Length: 1 Characters</para>
        ''' </summary>
        <Xml.Serialization.XmlElement("ALLOW_DELETE", Form:=Xml.Schema.XmlSchemaForm.Unqualified)> _
        Public Property ALLOW_DELETE() As String
            Get
                Return _ALLOW_DELETE
            End Get
            Set(ByVal value As String)
                _ALLOW_DELETE = value
            End Set
        End Property
    End Class

    ''' <summary>
    ''' Describes one tree request: which object type and view, which node to expand, which object
    ''' key and which display mode. Each field is independent, and any left as Nothing is omitted
    ''' from the XML.
    ''' </summary>
    <System.Serializable()> _
    Public Class RSOBJS_S_INPUT_PARAMS

        Private _OBJ_TYPE As String
        ''' <summary>
        ''' <para>Type of object</para>
        ''' <para>Maximum Length: 30 Characters</para>
        ''' </summary>
        <Xml.Serialization.XmlElement("OBJ_TYPE", Form:=Xml.Schema.XmlSchemaForm.Unqualified)> _
        Public Property OBJ_TYPE() As String
            Get
                Return _OBJ_TYPE
            End Get
            Set(ByVal value As String)
                _OBJ_TYPE = value
            End Set
        End Property
        Private _OBJ_VIEW As String
        ''' <summary>
        ''' <para>View of the object</para>
        ''' <para>Maximum Length: 10 Characters</para>
        ''' </summary>
        <Xml.Serialization.XmlElement("OBJ_VIEW", Form:=Xml.Schema.XmlSchemaForm.Unqualified)> _
        Public Property OBJ_VIEW() As String
            Get
                Return _OBJ_VIEW
            End Get
            Set(ByVal value As String)
                _OBJ_VIEW = value
            End Set
        End Property
        ''' <summary>
        ''' The 20-character limit matches NODE_ID and PARENT_ID on RSOBJS_S_NODES_RFC, so a node id
        ''' returned there fits here unchanged when that node is expanded next.
        ''' </summary>
        Private _EXPAND_NODE_ID As String
        ''' <summary>
        ''' <para>Node id, which is currently expanded</para>
        ''' <para>Maximum Length: 20 Characters</para>
        ''' </summary>
        <Xml.Serialization.XmlElement("EXPAND_NODE_ID", Form:=Xml.Schema.XmlSchemaForm.Unqualified)> _
        Public Property EXPAND_NODE_ID() As String
            Get
                Return _EXPAND_NODE_ID
            End Get
            Set(ByVal value As String)
                _EXPAND_NODE_ID = value
            End Set
        End Property
        Private _OBJ_KEY As String
        ''' <summary>
        ''' <para>(Technical) key of the object</para>
        ''' <para>Maximum Length: 30 Characters</para>
        ''' </summary>
        <Xml.Serialization.XmlElement("OBJ_KEY", Form:=Xml.Schema.XmlSchemaForm.Unqualified)> _
        Public Property OBJ_KEY() As String
            Get
                Return _OBJ_KEY
            End Get
            Set(ByVal value As String)
                _OBJ_KEY = value
            End Set
        End Property
        Private _DISP_MODE As String
        ''' <summary>
        ''' <para>Display mode (technical names, ...)_</para>
        ''' <para>Maximum Length: 30 Characters</para>
        ''' </summary>
        <Xml.Serialization.XmlElement("DISP_MODE", Form:=Xml.Schema.XmlSchemaForm.Unqualified)> _
        Public Property DISP_MODE() As String
            Get
                Return _DISP_MODE
            End Get
            Set(ByVal value As String)
                _DISP_MODE = value
            End Set
        End Property
    End Class

    ''' <summary>
    ''' A bare name and value pair, each up to 30 characters; repeated rows form a list of settings,
    ''' and duplicate names are not detected here.
    ''' </summary>
    <System.Serializable()> _
    Public Class RSOBJS_S_NAME_VALUES_RFC

        Private _NAME As String
        ''' <summary>
        ''' <para>Initialization or field name (i.e ObjType)</para>
        ''' <para>Maximum Length: 30 Characters</para>
        ''' </summary>
        <Xml.Serialization.XmlElement("NAME", Form:=Xml.Schema.XmlSchemaForm.Unqualified)> _
        Public Property NAME() As String
            Get
                Return _NAME
            End Get
            Set(ByVal value As String)
                _NAME = value
            End Set
        End Property
        Private _VALUE As String
        ''' <summary>
        ''' <para>Initialization or field value</para>
        ''' <para>Maximum Length: 30 Characters</para>
        ''' </summary>
        <Xml.Serialization.XmlElement("VALUE", Form:=Xml.Schema.XmlSchemaForm.Unqualified)> _
        Public Property VALUE() As String
            Get
                Return _VALUE
            End Get
            Set(ByVal value As String)
                _VALUE = value
            End Set
        End Property
    End Class

    ''' <summary>
    ''' One row of a flat node list. Each row names its parent by PARENT_ID instead of holding a
    ''' reference to another row, so a whole tree serialises as a flat sequence without nested
    ''' elements. It also carries identity, texts, search attribute names, folder and expander
    ''' flags, change data and an icon name.
    ''' </summary>
    <System.Serializable()> _
    Public Class RSOBJS_S_NODES_RFC

        ''' <summary>
        ''' Rows are linked only through matching strings, so NODE_ID values must be unique within
        ''' one list for PARENT_ID lookups to be unambiguous.
        ''' </summary>
        Private _NODE_ID As String
        ''' <summary>
        ''' <para>Node id</para>
        ''' <para>Maximum Length: 20 Characters</para>
        ''' </summary>
        <Xml.Serialization.XmlElement("NODE_ID", Form:=Xml.Schema.XmlSchemaForm.Unqualified)> _
        Public Property NODE_ID() As String
            Get
                Return _NODE_ID
            End Get
            Set(ByVal value As String)
                _NODE_ID = value
            End Set
        End Property
        ''' <summary>
        ''' With a 20-character limit, a parent id fits the same size as NODE_ID, so any node id can
        ''' appear here unchanged.
        ''' </summary>
        Private _PARENT_ID As String
        ''' <summary>
        ''' <para>ID of the parrent</para>
        ''' <para>Maximum Length: 20 Characters</para>
        ''' </summary>
        <Xml.Serialization.XmlElement("PARENT_ID", Form:=Xml.Schema.XmlSchemaForm.Unqualified)> _
        Public Property PARENT_ID() As String
            Get
                Return _PARENT_ID
            End Get
            Set(ByVal value As String)
                _PARENT_ID = value
            End Set
        End Property
        Private _ROLE_KEY As String
        ''' <summary>
        ''' <para>Role of object (Workbench, transport)</para>
        ''' <para>Maximum Length: 10 Characters</para>
        ''' </summary>
        <Xml.Serialization.XmlElement("ROLE_KEY", Form:=Xml.Schema.XmlSchemaForm.Unqualified)> _
        Public Property ROLE_KEY() As String
            Get
                Return _ROLE_KEY
            End Get
            Set(ByVal value As String)
                _ROLE_KEY = value
            End Set
        End Property
        Private _OBJ_KEY As String
        ''' <summary>
        ''' <para>(Technical) key of the object</para>
        ''' <para>Maximum Length: 30 Characters</para>
        ''' </summary>
        <Xml.Serialization.XmlElement("OBJ_KEY", Form:=Xml.Schema.XmlSchemaForm.Unqualified)> _
        Public Property OBJ_KEY() As String
            Get
                Return _OBJ_KEY
            End Get
            Set(ByVal value As String)
                _OBJ_KEY = value
            End Set
        End Property
        Private _OBJ_TYPE As String
        ''' <summary>
        ''' <para>Type of object</para>
        ''' <para>Maximum Length: 30 Characters</para>
        ''' </summary>
        <Xml.Serialization.XmlElement("OBJ_TYPE", Form:=Xml.Schema.XmlSchemaForm.Unqualified)> _
        Public Property OBJ_TYPE() As String
            Get
                Return _OBJ_TYPE
            End Get
            Set(ByVal value As String)
                _OBJ_TYPE = value
            End Set
        End Property
        ''' <summary>
        ''' OBJ_TEXT and OBJ_DESC are two separate 60-character texts; neither falls back to the
        ''' other when empty.
        ''' </summary>
        Private _OBJ_TEXT As String
        ''' <summary>
        ''' <para>Description of the object</para>
        ''' <para>Maximum Length: 60 Characters</para>
        ''' </summary>
        <Xml.Serialization.XmlElement("OBJ_TEXT", Form:=Xml.Schema.XmlSchemaForm.Unqualified)> _
        Public Property OBJ_TEXT() As String
            Get
                Return _OBJ_TEXT
            End Get
            Set(ByVal value As String)
                _OBJ_TEXT = value
            End Set
        End Property
        Private _OBJ_DESC As String
        ''' <summary>
        ''' <para>Description2 of the object</para>
        ''' <para>Maximum Length: 60 Characters</para>
        ''' </summary>
        <Xml.Serialization.XmlElement("OBJ_DESC", Form:=Xml.Schema.XmlSchemaForm.Unqualified)> _
        Public Property OBJ_DESC() As String
            Get
                Return _OBJ_DESC
            End Get
            Set(ByVal value As String)
                _OBJ_DESC = value
            End Set
        End Property
        Private _OBJ_TECHNAME As String
        ''' <summary>
        ''' <para>Technical name of the object</para>
        ''' <para>Maximum Length: 40 Characters</para>
        ''' </summary>
        <Xml.Serialization.XmlElement("OBJ_TECHNAME", Form:=Xml.Schema.XmlSchemaForm.Unqualified)> _
        Public Property OBJ_TECHNAME() As String
            Get
                Return _OBJ_TECHNAME
            End Get
            Set(ByVal value As String)
                _OBJ_TECHNAME = value
            End Set
        End Property
        Private _SUBOBJECT_TYPE As String
        ''' <summary>
        ''' <para>Sub object type (InfoObject Navigational attribute or char relation attribute like see, reversed see, time dependent, ...)</para>
        ''' <para>Maximum Length: 30 Characters</para>
        ''' </summary>
        <Xml.Serialization.XmlElement("SUBOBJECT_TYPE", Form:=Xml.Schema.XmlSchemaForm.Unqualified)> _
        Public Property SUBOBJECT_TYPE() As String
            Get
                Return _SUBOBJECT_TYPE
            End Get
            Set(ByVal value As String)
                _SUBOBJECT_TYPE = value
            End Set
        End Property
        Private _ATTRIB_KEY As String
        ''' <summary>
        ''' <para>Attribute name for search</para>
        ''' <para>Maximum Length: 60 Characters</para>
        ''' </summary>
        <Xml.Serialization.XmlElement("ATTRIB_KEY", Form:=Xml.Schema.XmlSchemaForm.Unqualified)> _
        Public Property ATTRIB_KEY() As String
            Get
                Return _ATTRIB_KEY
            End Get
            Set(ByVal value As String)
                _ATTRIB_KEY = value
            End Set
        End Property
        Private _ATTRIB_TEXT As String
        ''' <summary>
        ''' <para>Node Attribute name for search</para>
        ''' <para>Maximum Length: 60 Characters</para>
        ''' </summary>
        <Xml.Serialization.XmlElement("ATTRIB_TEXT", Form:=Xml.Schema.XmlSchemaForm.Unqualified)> _
        Public Property ATTRIB_TEXT() As String
            Get
                Return _ATTRIB_TEXT
            End Get
            Set(ByVal value As String)
                _ATTRIB_TEXT = value
            End Set
        End Property
        ''' <summary>
        ''' ISFOLDER and EXPANDER are separate one-character flags; a folder row need not be
        ''' expandable and an expandable row need not be a folder.
        ''' </summary>
        Private _ISFOLDER As String
        ''' <summary>
        ''' <para>Flag, if subtree is a folder subtree</para>
        ''' <para>Maximum Length: 1 Characters</para>
        ''' </summary>
        <Xml.Serialization.XmlElement("ISFOLDER", Form:=Xml.Schema.XmlSchemaForm.Unqualified)> _
        Public Property ISFOLDER() As String
            Get
                Return _ISFOLDER
            End Get
            Set(ByVal value As String)
                _ISFOLDER = value
            End Set
        End Property
        Private _EXPANDER As String
        ''' <summary>
        ''' <para>Flag, if node is expandable</para>
        ''' <para>Maximum Length: 1 Characters</para>
        ''' </summary>
        <Xml.Serialization.XmlElement("EXPANDER", Form:=Xml.Schema.XmlSchemaForm.Unqualified)> _
        Public Property EXPANDER() As String
            Get
                Return _EXPANDER
            End Get
            Set(ByVal value As String)
                _EXPANDER = value
            End Set
        End Property
        ''' <summary>
        ''' The timestamp stays a String of up to 20 characters, and nothing here parses or compares
        ''' it as a date, so its format is whatever was set or received.
        ''' </summary>
        Private _LAST_CHANGED As String
        ''' <summary>
        ''' <para>Timestamp of last changed</para>
        ''' <para>Maximum Length: 20 Characters</para>
        ''' </summary>
        <Xml.Serialization.XmlElement("LAST_CHANGED", Form:=Xml.Schema.XmlSchemaForm.Unqualified)> _
        Public Property LAST_CHANGED() As String
            Get
                Return _LAST_CHANGED
            End Get
            Set(ByVal value As String)
                _LAST_CHANGED = value
            End Set
        End Property
        ''' <summary>
        ''' Up to 12 characters, the same as LOCKUSER on RSOBJS_S_CHECK_RESULT_RFC.
        ''' </summary>
        Private _LAST_CHANGED_BY As String
        ''' <summary>
        ''' <para>Last changed by user</para>
        ''' <para>Maximum Length: 12 Characters</para>
        ''' </summary>
        <Xml.Serialization.XmlElement("LAST_CHANGED_BY", Form:=Xml.Schema.XmlSchemaForm.Unqualified)> _
        Public Property LAST_CHANGED_BY() As String
            Get
                Return _LAST_CHANGED_BY
            End Get
            Set(ByVal value As String)
                _LAST_CHANGED_BY = value
            End Set
        End Property
        ''' <summary>
        ''' The icon name is just text up to 50 characters; this class does not map it to an image.
        ''' </summary>
        Private _ICON_TYPE As String
        ''' <summary>
        ''' <para>Name of the icon to display</para>
        ''' <para>Maximum Length: 50 Characters</para>
        ''' </summary>
        <Xml.Serialization.XmlElement("ICON_TYPE", Form:=Xml.Schema.XmlSchemaForm.Unqualified)> _
        Public Property ICON_TYPE() As String
            Get
                Return _ICON_TYPE
            End Get
            Set(ByVal value As String)
                _ICON_TYPE = value
            End Set
        End Property
    End Class
    ''' <summary>
    ''' A key, name and value triple describing one property of a node. Keys and names are limited
    ''' to 30 characters and values to 60; a node's properties arrive as several such rows.
    ''' </summary>
    <System.Serializable()> _
    Public Class RSOBJS_S_NODE_PROPERTIES

        Private _PROP_KEY As String
        ''' <summary>
        ''' <para>Property Key</para>
        ''' <para>Maximum Length: 30 Characters</para>
        ''' </summary>
        <Xml.Serialization.XmlElement("PROP_KEY", Form:=Xml.Schema.XmlSchemaForm.Unqualified)> _
        Public Property PROP_KEY() As String
            Get
                Return _PROP_KEY
            End Get
            Set(ByVal value As String)
                _PROP_KEY = value
            End Set
        End Property
        Private _PROP_NAME As String
        ''' <summary>
        ''' <para>Property Name</para>
        ''' <para>Maximum Length: 30 Characters</para>
        ''' </summary>
        <Xml.Serialization.XmlElement("PROP_NAME", Form:=Xml.Schema.XmlSchemaForm.Unqualified)> _
        Public Property PROP_NAME() As String
            Get
                Return _PROP_NAME
            End Get
            Set(ByVal value As String)
                _PROP_NAME = value
            End Set
        End Property
        Private _PROP_VALUE As String
        ''' <summary>
        ''' <para>Property Value</para>
        ''' <para>Maximum Length: 60 Characters</para>
        ''' </summary>
        <Xml.Serialization.XmlElement("PROP_VALUE", Form:=Xml.Schema.XmlSchemaForm.Unqualified)> _
        Public Property PROP_VALUE() As String
            Get
                Return _PROP_VALUE
            End Get
            Set(ByVal value As String)
                _PROP_VALUE = value
            End Set
        End Property
    End Class
    ''' <summary>
    ''' Describes one search attribute for an object type: the attribute used for searching, a
    ''' display name, a value and a one-character attribute type.
    ''' </summary>
    <System.Serializable()> _
    Public Class RSOBJS_S_SEARCH_ATTR

        Private _OBJ_TYPE As String
        ''' <summary>
        ''' <para>type of object</para>
        ''' <para>Maximum Length: 30 Characters</para>
        ''' </summary>
        <Xml.Serialization.XmlElement("OBJ_TYPE", Form:=Xml.Schema.XmlSchemaForm.Unqualified)> _
        Public Property OBJ_TYPE() As String
            Get
                Return _OBJ_TYPE
            End Get
            Set(ByVal value As String)
                _OBJ_TYPE = value
            End Set
        End Property
        ''' <summary>
        ''' SEARCH_ATR has a 60-character limit, but VALUE allows only 30, so a value longer than 30
        ''' characters still exceeds its declared limit even though the setter accepts it.
        ''' </summary>
        Private _SEARCH_ATR As String
        ''' <summary>
        ''' <para>Attribute name for search</para>
        ''' <para>Maximum Length: 60 Characters</para>
        ''' </summary>
        <Xml.Serialization.XmlElement("SEARCH_ATR", Form:=Xml.Schema.XmlSchemaForm.Unqualified)> _
        Public Property SEARCH_ATR() As String
            Get
                Return _SEARCH_ATR
            End Get
            Set(ByVal value As String)
                _SEARCH_ATR = value
            End Set
        End Property
        Private _NAME As String
        ''' <summary>
        ''' <para>Attribute name</para>
        ''' <para>Maximum Length: 60 Characters</para>
        ''' </summary>
        <Xml.Serialization.XmlElement("NAME", Form:=Xml.Schema.XmlSchemaForm.Unqualified)> _
        Public Property NAME() As String
            Get
                Return _NAME
            End Get
            Set(ByVal value As String)
                _NAME = value
            End Set
        End Property
        Private _VALUE As String
        ''' <summary>
        ''' <para>Attribute value</para>
        ''' <para>Maximum Length: 30 Characters</para>
        ''' </summary>
        <Xml.Serialization.XmlElement("VALUE", Form:=Xml.Schema.XmlSchemaForm.Unqualified)> _
        Public Property VALUE() As String
            Get
                Return _VALUE
            End Get
            Set(ByVal value As String)
                _VALUE = value
            End Set
        End Property
        ''' <summary>
        ''' ATR_TYPE is a single character; the summary only says it distinguishes key from name, so
        ''' callers must use the exact character the other side expects.
        ''' </summary>
        Private _ATR_TYPE As String
        ''' <summary>
        ''' <para>1char  (key or name)</para>
        ''' <para>Maximum Length: 1 Characters</para>
        ''' </summary>
        <Xml.Serialization.XmlElement("ATR_TYPE", Form:=Xml.Schema.XmlSchemaForm.Unqualified)> _
        Public Property ATR_TYPE() As String
            Get
                Return _ATR_TYPE
            End Get
            Set(ByVal value As String)
                _ATR_TYPE = value
            End Set
        End Property
    End Class
    ''' <summary>
    ''' Holds a search string of up to 40 characters and two one-character flags that choose whether
    ''' keys, texts or both are searched. With both flags left Nothing, neither element is written.
    ''' </summary>
    <System.Serializable()> _
    Public Class RSOBJS_S_SEARCH_PARAMS

        Private _SEARCH_STRING As String
        ''' <summary>
        ''' <para>Search string</para>
        ''' <para>Maximum Length: 40 Characters</para>
        ''' </summary>
        <Xml.Serialization.XmlElement("SEARCH_STRING", Form:=Xml.Schema.XmlSchemaForm.Unqualified)> _
        Public Property SEARCH_STRING() As String
            Get
                Return _SEARCH_STRING
            End Get
            Set(ByVal value As String)
                _SEARCH_STRING = value
            End Set
        End Property
        Private _SEARCH_IN_KEY As String
        ''' <summary>
        ''' <para>Flag, if key should be search</para>
        ''' <para>Maximum Length: 1 Characters</para>
        ''' </summary>
        <Xml.Serialization.XmlElement("SEARCH_IN_KEY", Form:=Xml.Schema.XmlSchemaForm.Unqualified)> _
        Public Property SEARCH_IN_KEY() As String
            Get
                Return _SEARCH_IN_KEY
            End Get
            Set(ByVal value As String)
                _SEARCH_IN_KEY = value
            End Set
        End Property
        Private _SEARCH_IN_TEXT As String
        ''' <summary>
        ''' <para>Flag, if tecxt should be searched</para>
        ''' <para>Maximum Length: 1 Characters</para>
        ''' </summary>
        <Xml.Serialization.XmlElement("SEARCH_IN_TEXT", Form:=Xml.Schema.XmlSchemaForm.Unqualified)> _
        Public Property SEARCH_IN_TEXT() As String
            Get
                Return _SEARCH_IN_TEXT
            End Get
            Set(ByVal value As String)
                _SEARCH_IN_TEXT = value
            End Set
        End Property
    End Class
    ''' <summary>
    ''' One message row: a numeric context id, a message type letter, class, number, four variable
    ''' slots and a text. Only CONTEXT_ID is a value type, so a new instance starts with CONTEXT_ID
    ''' 0 and every other field Nothing.
    ''' </summary>
    <System.Serializable()> _
    Public Class BICS_PROV_MESSAGE

        ''' <summary>
        ''' Being an Integer, CONTEXT_ID can never be Nothing, so XmlSerializer always writes it,
        ''' with 0 when unset. A reader cannot tell an unset id from a real 0.
        ''' </summary>
        Private _CONTEXT_ID As Integer
        ''' <summary>
        ''' <para>Context ID</para>
        ''' <para>Decimal Precision: 10</para>
        ''' </summary>
        <Xml.Serialization.XmlElement("CONTEXT_ID", Form:=Xml.Schema.XmlSchemaForm.Unqualified)> _
        Public Property CONTEXT_ID() As Integer
            Get
                Return _CONTEXT_ID
            End Get
            Set(ByVal value As Integer)
                _CONTEXT_ID = value
            End Set
        End Property
        ''' <summary>
        ''' The summary names I, W and E, but nothing restricts the letter; any one-character
        ''' String, or a longer one, is stored unchanged.
        ''' </summary>
        Private _MSGTY As String
        ''' <summary>
        ''' <para>Message Type (I/W/E)</para>
        ''' <para>Maximum Length: 1 Characters</para>
        ''' </summary>
        <Xml.Serialization.XmlElement("MSGTY", Form:=Xml.Schema.XmlSchemaForm.Unqualified)> _
        Public Property MSGTY() As String
            Get
                Return _MSGTY
            End Get
            Set(ByVal value As String)
                _MSGTY = value
            End Set
        End Property
        Private _MSGID As String
        ''' <summary>
        ''' <para>Message Class</para>
        ''' <para>Maximum Length: 20 Characters</para>
        ''' </summary>
        <Xml.Serialization.XmlElement("MSGID", Form:=Xml.Schema.XmlSchemaForm.Unqualified)> _
        Public Property MSGID() As String
            Get
                Return _MSGID
            End Get
            Set(ByVal value As String)
                _MSGID = value
            End Set
        End Property
        ''' <summary>
        ''' Keeping the number as a String preserves leading zeros: "007" stays "007", whereas
        ''' converting it to Integer would give 7.
        ''' </summary>
        Private _MSGNO As String
        ''' <summary>
        ''' <para>Message Number</para>
        ''' <para>Maximum Length: 3 Characters</para>
        ''' </summary>
        <Xml.Serialization.XmlElement("MSGNO", Form:=Xml.Schema.XmlSchemaForm.Unqualified)> _
        Public Property MSGNO() As String
            Get
                Return _MSGNO
            End Get
            Set(ByVal value As String)
                _MSGNO = value
            End Set
        End Property
        ''' <summary>
        ''' The four variable slots MSGV1 to MSGV4 are separate fields of up to 80 characters each;
        ''' TEXT has the same limit.
        ''' </summary>
        Private _MSGV1 As String
        ''' <summary>
        ''' <para>Message Variable</para>
        ''' <para>Maximum Length: 80 Characters</para>
        ''' </summary>
        <Xml.Serialization.XmlElement("MSGV1", Form:=Xml.Schema.XmlSchemaForm.Unqualified)> _
        Public Property MSGV1() As String
            Get
                Return _MSGV1
            End Get
            Set(ByVal value As String)
                _MSGV1 = value
            End Set
        End Property
        Private _MSGV2 As String
        ''' <summary>
        ''' <para>Message Variable</para>
        ''' <para>Maximum Length: 80 Characters</para>
        ''' </summary>
        <Xml.Serialization.XmlElement("MSGV2", Form:=Xml.Schema.XmlSchemaForm.Unqualified)> _
        Public Property MSGV2() As String
            Get
                Return _MSGV2
            End Get
            Set(ByVal value As String)
                _MSGV2 = value
            End Set
        End Property
        Private _MSGV3 As String
        ''' <summary>
        ''' <para>Message Variable</para>
        ''' <para>Maximum Length: 80 Characters</para>
        ''' </summary>
        <Xml.Serialization.XmlElement("MSGV3", Form:=Xml.Schema.XmlSchemaForm.Unqualified)> _
        Public Property MSGV3() As String
            Get
                Return _MSGV3
            End Get
            Set(ByVal value As String)
                _MSGV3 = value
            End Set
        End Property
        Private _MSGV4 As String
        ''' <summary>
        ''' <para>Message Variable</para>
        ''' <para>Maximum Length: 80 Characters</para>
        ''' </summary>
        <Xml.Serialization.XmlElement("MSGV4", Form:=Xml.Schema.XmlSchemaForm.Unqualified)> _
        Public Property MSGV4() As String
            Get
                Return _MSGV4
            End Get
            Set(ByVal value As String)
                _MSGV4 = value
            End Set
        End Property
        Private _TEXT As String
        ''' <summary>
        ''' <para>Message Text</para>
        ''' <para>Maximum Length: 80 Characters</para>
        ''' </summary>
        <Xml.Serialization.XmlElement("TEXT", Form:=Xml.Schema.XmlSchemaForm.Unqualified)> _
        Public Property TEXT() As String
            Get
                Return _TEXT
            End Get
            Set(ByVal value As String)
                _TEXT = value
            End Set
        End Property
    End Class

    ''' <summary>
    ''' A typed list of BICS_PROV_MESSAGE rows built on BExTable. Each member below passes straight
    ''' through to the inherited List, casting or typing the element as BICS_PROV_MESSAGE on the way
    ''' in or out.
    ''' </summary>
    <System.Serializable()> _
    Public Class BICS_PROV_T_MESSAGE
        Inherits BExTable



#Region "Default Implementation"


        ''' <summary>
        ''' A public parameterless constructor, which XmlSerializer requires to create the
        ''' collection; it only runs the base constructor.
        ''' </summary>
        Public Sub New()
            MyBase.New()
        End Sub

        ''' <summary>
        ''' Reports the element type. It must stay in step with CreateNewRow and the typed members
        ''' below, which all use BICS_PROV_MESSAGE.
        ''' </summary>
        Public Function GetElementType() As System.Type
            Return GetType(BICS_PROV_MESSAGE)
        End Function

        ''' <summary>
        ''' Returns a fresh row with all defaults, CONTEXT_ID 0 and every String Nothing, typed as
        ''' Object; the row is not added to the list.
        ''' </summary>
        Public Function CreateNewRow() As Object
            Return New BICS_PROV_MESSAGE()
        End Function


        ''' <summary>
        ''' The Default keyword makes table(i) shorthand for table.Item(i); Overloads keeps base
        ''' members of the same name with other signatures available.
        ''' </summary>
        Default Public Overloads Property Item(ByVal index As Integer) As BICS_PROV_MESSAGE
            Get
                ' CType throws InvalidCastException if the slot holds an object that is not a
                ' BICS_PROV_MESSAGE.
                Return CType(List(index), BICS_PROV_MESSAGE)
            End Get
            Set(ByVal value As BICS_PROV_MESSAGE)
                ' The setter replaces the row at index in place; the list length stays the same.
                List(index) = value
            End Set
        End Property


        ''' <summary>
        ''' Returns the position the inherited List reports for the new row; adding to a list of 3
        ''' rows gives index 3.
        ''' </summary>
        Public Overloads Function Add(ByVal value As BICS_PROV_MESSAGE) As Integer
            Return List.Add(value)
        End Function


        ''' <summary>
        ''' Inserting at index 1 in a list of 3 rows moves the rows at 1 and 2 to positions 2 and 3.
        ''' </summary>
        Public Overloads Sub Insert(ByVal index As Integer, ByVal value As BICS_PROV_MESSAGE)
            List.Insert(index, value)
        End Sub


        ''' <summary>
        ''' BICS_PROV_MESSAGE does not override Equals, so the lookup matches by reference. A new
        ''' instance with identical field values is not found unless it is the same object that was
        ''' added.
        ''' </summary>
        Public Overloads Function IndexOf(ByVal value As BICS_PROV_MESSAGE) As Integer
            Return List.IndexOf(value)
        End Function


        ''' <summary>
        ''' Uses the same reference comparison as IndexOf, so Contains is True only for the exact
        ''' instance stored.
        ''' </summary>
        Public Overloads Function Contains(ByVal value As BICS_PROV_MESSAGE) As Boolean
            Return List.Contains(value)
        End Function


        ''' <summary>
        ''' Removal also matches by reference, so passing a copy with equal fields leaves the stored
        ''' row in place.
        ''' </summary>
        Public Overloads Sub Remove(ByVal value As BICS_PROV_MESSAGE)
            List.Remove(value)
        End Sub

        ''' <summary>
        ''' Copies rows in list order into the array, starting at index. With 3 rows and index 2,
        ''' the array needs at least 5 slots, and slots 2 to 4 receive the rows.
        ''' </summary>
        Public Overloads Sub CopyTo(ByVal array As BICS_PROV_MESSAGE(), ByVal index As Integer)
            List.CopyTo(array, index)
        End Sub

#End Region


    End Class

End Namespace
