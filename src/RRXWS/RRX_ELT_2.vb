' Defines the row classes exchanged with the RRXWS web service, and a typed list class for each
' row type built on BExTable. Each row class is a plain holder of private fields behind public
' properties. XmlElementAttribute fixes the element name that the XmlSerializer reads and writes,
' and Serializable lets the runtime formatters copy the fields. Each table class wraps the List it
' inherits from BExTable with members typed to one row class and casts on every read. It also
' reports its row type and builds blank rows, so code that knows only BExTable can fill it. The
' classes share no state and need no particular call order.
Namespace com.sap.bi.et.Communication.RRXWS
    ''11.04.2007  : After Code Generation Phase: RuntimeReflectorWebService.asmx.vb modified to Support Casting All Tables(used as Imp/Exp Params) to BExTable 
    ''Type.GetElementType() & Type.CreateNewRow() for Type Primitive & Complex Types are implemented here
    '''<remarks/>

    <System.SerializableAttribute()> _
    Public Class BICS_PROV_MESSAGE

        ''' <summary>
        ''' One message row with no behaviour beyond storing what it is given. CONTEXT_ID is its
        ''' only Integer member, so a row never lacks it. A new row holds 0, the XmlSerializer
        ''' always writes the element, and a reply without CONTEXT_ID leaves 0 in place, which
        ''' cannot be told apart from a real 0.
        ''' </summary>
        Private _CONTEXT_ID As Integer

        ''' <summary>
        ''' String members start as Nothing. The XmlSerializer leaves out the element for a Nothing
        ''' property, so an unset MSGTY does not appear in the XML at all. Reading such XML back
        ''' gives Nothing, so check for Nothing before using the text.
        ''' </summary>
        Private _MSGTY As String

        ''' <summary>
        ''' The XmlElementAttribute string decides the XML element name, not the property name, and
        ''' Form Unqualified writes it without a namespace prefix. Renaming MSGID in code leaves the
        ''' XML unchanged. Editing the attribute string would stop the element matching the
        ''' service's XML.
        ''' </summary>
        Private _MSGID As String

        ''' <summary>
        ''' MSGNO is a String, so a value such as 005 keeps its leading zeros through serialization.
        ''' Converting it to a number would lose them.
        ''' </summary>
        Private _MSGNO As String

        ''' <summary>
        ''' MSGV1 to MSGV4 are independent strings. Nothing here joins them into TEXT or counts how
        ''' many are filled, so whatever fills the row must set each one it needs.
        ''' </summary>
        Private _MSGV1 As String

        Private _MSGV2 As String

        Private _MSGV3 As String

        ''' <summary>
        ''' Binary and SOAP formatters copy these private fields by name, while the XmlSerializer
        ''' uses the public properties. Renaming a field therefore changes the binary form even when
        ''' the XML stays the same.
        ''' </summary>
        Private _MSGV4 As String

        Private _TEXT As String

        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute("CONTEXT_ID", Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)> _
        Public Property CONTEXT_ID() As Integer
            Get
                Return Me._CONTEXT_ID
            End Get
            Set(ByVal value As Integer)
                ' The setter stores the argument as is, with no trimming, length check or Nothing
                ' check. The same holds for every setter in this file.
                Me._CONTEXT_ID = value
            End Set
        End Property

        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute("MSGTY", Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)> _
        Public Property MSGTY() As String
            Get
                Return Me._MSGTY
            End Get
            Set(ByVal value As String)
                Me._MSGTY = value
            End Set
        End Property

        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute("MSGID", Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)> _
        Public Property MSGID() As String
            Get
                Return Me._MSGID
            End Get
            Set(ByVal value As String)
                Me._MSGID = value
            End Set
        End Property

        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute("MSGNO", Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)> _
        Public Property MSGNO() As String
            Get
                Return Me._MSGNO
            End Get
            Set(ByVal value As String)
                Me._MSGNO = value
            End Set
        End Property

        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute("MSGV1", Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)> _
        Public Property MSGV1() As String
            Get
                Return Me._MSGV1
            End Get
            Set(ByVal value As String)
                Me._MSGV1 = value
            End Set
        End Property

        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute("MSGV2", Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)> _
           Public Property MSGV2() As String
            Get
                Return Me._MSGV2
            End Get
            Set(ByVal value As String)
                Me._MSGV2 = value
            End Set
        End Property

        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute("MSGV3", Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)> _
            Public Property MSGV3() As String
            Get
                Return Me._MSGV3
            End Get
            Set(ByVal value As String)
                Me._MSGV3 = value
            End Set
        End Property

        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute("MSGV4", Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)> _
            Public Property MSGV4() As String
            Get
                Return Me._MSGV4
            End Get
            Set(ByVal value As String)
                Me._MSGV4 = value
            End Set
        End Property

        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute("TEXT", Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)> _
            Public Property TEXT() As String
            Get
                Return Me._TEXT
            End Get
            Set(ByVal value As String)
                Me._TEXT = value
            End Set
        End Property
    End Class

    ''' <summary>
    ''' Typed list of BICS_PROV_MESSAGE rows built on the List that BExTable provides.
    ''' SerializableAttribute is not inherited, so every table class here repeats it. Binary
    ''' serialization also needs BExTable itself to be serializable.
    ''' </summary>
    <Serializable()> _
Public Class BICS_PROV_T_MESSAGE
        Inherits BExTable

        ''' <summary>
        ''' This is the default property, so callers can write messages(i). Valid indexes run from 0
        ''' to Count minus 1, and the underlying list refuses anything outside that range.
        ''' </summary>
        Default Public Property Item(ByVal index As Integer) As BICS_PROV_MESSAGE
            Get
                ' The cast runs on every read. An element of another type in List throws
                ' InvalidCastException here, while a stored Nothing comes back as Nothing.
                Return CType(Me.List(index), BICS_PROV_MESSAGE)
            End Get
            Set(ByVal Value As BICS_PROV_MESSAGE)
                ' Replaces the row at index in place, so Count does not change. This class does
                ' not reject a Nothing value.
                Me.List(index) = Value
            End Set
        End Property

        ''' <summary>
        ''' Returns whatever List.Add returns. For a standard IList that is the new row's position:
        ''' with rows 0 to 2 present, it returns 3. No duplicate check is made, so adding the same
        ''' row twice stores it twice.
        ''' </summary>
        Public Function Add(ByVal value As BICS_PROV_MESSAGE) As Integer
            Return (Me.List.Add(value))
        End Function

        ''' <summary>
        ''' index may run from 0 to Count. With 3 rows, Insert(3, row) appends, and Insert(0, row)
        ''' moves the existing rows to positions 1 to 3.
        ''' </summary>
        Public Sub Insert(ByVal index As Integer, ByVal value As BICS_PROV_MESSAGE)
            Me.List.Insert(index, value)
        End Sub

        ''' <summary>
        ''' The row classes define no Equals, so a standard list matches rows by reference. A
        ''' separate row with identical field values is not found and gives -1.
        ''' </summary>
        Public Function IndexOf(ByVal value As BICS_PROV_MESSAGE) As Integer
            Return (Me.List.IndexOf(value))
        End Function

        ''' <summary>
        ''' Uses the same reference matching as IndexOf, so only the very row object that was added
        ''' counts as contained.
        ''' </summary>
        Public Function Contains(ByVal value As BICS_PROV_MESSAGE) As Boolean
            Return (Me.List.Contains(value))
        End Function

        ''' <summary>
        ''' Takes out the first occurrence of that same row object. A copy with equal values stays
        ''' in the table.
        ''' </summary>
        Public Sub Remove(ByVal value As BICS_PROV_MESSAGE)
            Me.List.Remove(value)
        End Sub

        ''' <summary>
        ''' The target array must have room from index onward. Copying 4 rows at index 2 needs an
        ''' array of at least 6 elements.
        ''' </summary>
        Public Sub CopyTo(ByVal array() As BICS_PROV_MESSAGE, ByVal index As Integer)
            Me.List.CopyTo(array, index)
        End Sub

        ''' <summary>
        ''' Returns the row type, so code holding the table only as BExTable can inspect the row's
        ''' properties without naming this class.
        ''' </summary>
        Public Function GetElementType() As System.Type
            Return GetType(BICS_PROV_MESSAGE)
        End Function

        ''' <summary>
        ''' Returns a new blank row with every String Nothing and CONTEXT_ID 0. The row is not added
        ''' to the table, so the caller must fill it and then call Add.
        ''' </summary>
        Public Function CreateNewRow() As Object
            Return New BICS_PROV_MESSAGE
        End Function
    End Class

    '''<remarks/>
    '''Type must be declared Serializable to SERialize(Xml format) its state  into Stream.
    <System.SerializableAttribute()> _
    Public Class RRXW1_FIXVAL

        ''' <summary>
        ''' Row of three Strings and no Integer. A freshly built row therefore serializes to an
        ''' element with no children until some property is set.
        ''' </summary>
        Private _DOMAIN As String

        ''' <summary>
        ''' CHAVL and TEXT are stored independently. Nothing in this class keeps them paired or
        ''' checks that both are filled.
        ''' </summary>
        Private _CHAVL As String

        Private _TEXT As String

        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute("DOMAIN", Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)> _
        Public Property DOMAIN() As String
            Get
                Return Me._DOMAIN
            End Get
            Set(ByVal value As String)
                Me._DOMAIN = value
            End Set
        End Property

        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute("CHAVL", Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)> _
        Public Property CHAVL() As String
            Get
                Return Me._CHAVL
            End Get
            Set(ByVal value As String)
                Me._CHAVL = value
            End Set
        End Property

        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute("TEXT", Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)> _
        Public Property TEXT() As String
            Get
                Return Me._TEXT
            End Get
            Set(ByVal value As String)
                Me._TEXT = value
            End Set
        End Property
    End Class

    ''' <summary>
    ''' Same typed-list shape as BICS_PROV_T_MESSAGE, bound to RRXW1_FIXVAL rows. The table classes
    ''' share no code beyond BExTable, so a change to this pattern has to be repeated in each of
    ''' them.
    ''' </summary>
    <Serializable()> _
    Public Class RRXW1_FIXVALTable
        Inherits BExTable

        Default Public Property Item(ByVal index As Integer) As RRXW1_FIXVAL
            Get
                ' The cast checks each element on read. An element that is not an RRXW1_FIXVAL
                ' fails here, not when it was stored.
                Return CType(Me.List(index), RRXW1_FIXVAL)
            End Get
            Set(ByVal Value As RRXW1_FIXVAL)
                Me.List(index) = Value
            End Set
        End Property

        ''' <summary>
        ''' Every call appends another row. Two rows with the same DOMAIN and CHAVL are both kept,
        ''' because nothing here compares field values.
        ''' </summary>
        Public Function Add(ByVal value As RRXW1_FIXVAL) As Integer
            Return (Me.List.Add(value))
        End Function

        Public Sub Insert(ByVal index As Integer, ByVal value As RRXW1_FIXVAL)
            Me.List.Insert(index, value)
        End Sub

        Public Function IndexOf(ByVal value As RRXW1_FIXVAL) As Integer
            Return (Me.List.IndexOf(value))
        End Function

        Public Function Contains(ByVal value As RRXW1_FIXVAL) As Boolean
            Return (Me.List.Contains(value))
        End Function

        Public Sub Remove(ByVal value As RRXW1_FIXVAL)
            Me.List.Remove(value)
        End Sub

        Public Sub CopyTo(ByVal array() As RRXW1_FIXVAL, ByVal index As Integer)
            Me.List.CopyTo(array, index)
        End Sub

        ''' <summary>
        ''' Gives generic code the row type to reflect over, for example to read the DOMAIN, CHAVL
        ''' and TEXT element names from their attributes.
        ''' </summary>
        Public Function GetElementType() As System.Type
            Return GetType(RRXW1_FIXVAL)
        End Function

        ''' <summary>
        ''' New RRXW1_FIXVAL with all three Strings Nothing. It is not added to the table.
        ''' </summary>
        Public Function CreateNewRow() As Object
            Return New RRXW1_FIXVAL
        End Function
    End Class

    ''' <summary>
    ''' Typed list whose rows are W3HTML objects. It follows the same List-wrapping pattern as the
    ''' other tables in this file.
    ''' </summary>
    <Serializable()> _
Public Class RRXW3THTML
        Inherits BExTable

        ''' <summary>
        ''' Reads cast the stored element to W3HTML, so any other type held in List throws
        ''' InvalidCastException here.
        ''' </summary>
        Default Public Property Item(ByVal index As Integer) As W3HTML
            Get
                Return CType(Me.List(index), W3HTML)
            End Get
            Set(ByVal Value As W3HTML)
                Me.List(index) = Value
            End Set
        End Property

        ''' <summary>
        ''' Appends without any check on the row's content and returns the position that List.Add
        ''' reports.
        ''' </summary>
        Public Function Add(ByVal value As W3HTML) As Integer
            Return (Me.List.Add(value))
        End Function

        Public Sub Insert(ByVal index As Integer, ByVal value As W3HTML)
            Me.List.Insert(index, value)
        End Sub

        ''' <summary>
        ''' Matching goes through the list's own comparison. Unless W3HTML defines Equals, only the
        ''' same object is found.
        ''' </summary>
        Public Function IndexOf(ByVal value As W3HTML) As Integer
            Return (Me.List.IndexOf(value))
        End Function

        Public Function Contains(ByVal value As W3HTML) As Boolean
            Return (Me.List.Contains(value))
        End Function

        Public Sub Remove(ByVal value As W3HTML)
            Me.List.Remove(value)
        End Sub

        ''' <summary>
        ''' Lets code that sees only BExTable discover that rows here are W3HTML.
        ''' </summary>
        Public Function GetElementType() As System.Type
            Return GetType(W3HTML)
        End Function

        Public Function CreateNewRow() As Object
            ' Requires W3HTML to have an accessible parameterless constructor. The new row is
            ' returned to the caller and not stored in the table.
            Return New W3HTML
        End Function
    End Class

    ''' <remarks/>
    '''Type must be declared Serializable to SERialize(Xml format) its state  into Stream.
    ''' public --- should the structure returned by webservice better be visible??? Depends on needs of developer for their UI
    ''' --- for eg: We write provider logic using this structure and datatable here also uses the same structure to hold data
    <System.SerializableAttribute()> _
    Public Class RRXWS_ATTRIBUTE

        ''' <summary>
        ''' Every member of this row is a String, including CHR_MAX_LEN and POSN. No range or format
        ''' check happens here, and any numeric use needs a conversion that fails on Nothing or
        ''' non-digit text.
        ''' </summary>
        Private _REN_NAME As String

        Private _ATR_NAME As String

        Private _ATR_TYP As String

        Private _CAPTION As String

        Private _DESCRIPTION As String

        ''' <summary>
        ''' Held as text, and text ordering differs from numeric ordering: "10" sorts before "9".
        ''' Convert before comparing lengths.
        ''' </summary>
        Private _CHR_MAX_LEN As String

        ''' <summary>
        ''' A String rather than a Boolean. This class gives no meaning to any particular value, so
        ''' the reader of the row decides which text counts as set.
        ''' </summary>
        Private _MANDATORY As String

        Private _VALUE As String

        ''' <summary>
        ''' A position kept as text, with the same ordering caveat as CHR_MAX_LEN. Nothing here
        ''' keeps POSN unique within a table or in step with the row's index in the list.
        ''' </summary>
        Private _POSN As String

        Private _MULTI_SELECT As String

        ''' <summary>
        ''' F4TYPE, F4DOMAIN, SELECT_FROM_LIST and F1_HELP are independent Strings. Setting one
        ''' neither sets nor clears another.
        ''' </summary>
        Private _F4TYPE As String

        Private _F4DOMAIN As String

        Private _SELECT_FROM_LIST As String

        Private _F1_HELP As String

        Private _OD_TYPE As String

        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute("REN_NAME", Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)> _
        Public Property REN_NAME() As String
            Get
                Return Me._REN_NAME
            End Get
            Set(ByVal value As String)
                Me._REN_NAME = value
            End Set
        End Property

        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute("ATR_NAME", Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)> _
        Public Property ATR_NAME() As String
            Get
                Return Me._ATR_NAME
            End Get
            Set(ByVal value As String)
                Me._ATR_NAME = value
            End Set
        End Property

        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute("ATR_TYP", Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)> _
    Public Property ATR_TYP() As String
            Get
                Return Me._ATR_TYP
            End Get
            Set(ByVal value As String)
                Me._ATR_TYP = value
            End Set
        End Property

        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute("CAPTION", Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)> _
    Public Property CAPTION() As String
            Get
                Return Me._CAPTION
            End Get
            Set(ByVal value As String)
                Me._CAPTION = value
            End Set
        End Property

        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute("DESCRIPTION", Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)> _
    Public Property DESCRIPTION() As String
            Get
                Return Me._DESCRIPTION
            End Get
            Set(ByVal value As String)
                Me._DESCRIPTION = value
            End Set
        End Property

        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute("CHR_MAX_LEN", Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)> _
    Public Property CHR_MAX_LEN() As String
            Get
                Return Me._CHR_MAX_LEN
            End Get
            Set(ByVal value As String)
                Me._CHR_MAX_LEN = value
            End Set
        End Property

        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute("MANDATORY", Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)> _
    Public Property MANDATORY() As String
            Get
                Return Me._MANDATORY
            End Get
            Set(ByVal value As String)
                Me._MANDATORY = value
            End Set
        End Property

        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute("VALUE", Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)> _
    Public Property VALUE() As String
            Get
                Return Me._VALUE
            End Get
            Set(ByVal value As String)
                ' VB names are not case-sensitive, so inside this setter value is the parameter,
                ' and it hides the property VALUE. The line stores the argument in the field and
                ' does not call the property again.
                Me._VALUE = value
            End Set
        End Property

        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute("POSN", Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)> _
        Public Property POSN() As String
            Get
                Return Me._POSN
            End Get
            Set(ByVal value As String)
                Me._POSN = value
            End Set
        End Property

        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute("MULTI_SELECT", Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)> _
    Public Property MULTI_SELECT() As String
            Get
                Return Me._MULTI_SELECT
            End Get
            Set(ByVal value As String)
                Me._MULTI_SELECT = value
            End Set
        End Property

        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute("F4TYPE", Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)> _
    Public Property F4TYPE() As String
            Get
                Return Me._F4TYPE
            End Get
            Set(ByVal value As String)
                Me._F4TYPE = value
            End Set
        End Property

        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute("F4DOMAIN", Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)> _
    Public Property F4DOMAIN() As String
            Get
                Return Me._F4DOMAIN
            End Get
            Set(ByVal value As String)
                Me._F4DOMAIN = value
            End Set
        End Property

        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute("SELECT_FROM_LIST", Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)> _
    Public Property SELECT_FROM_LIST() As String
            Get
                Return Me._SELECT_FROM_LIST
            End Get
            Set(ByVal value As String)
                Me._SELECT_FROM_LIST = value
            End Set
        End Property

        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute("F1_HELP", Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)> _
    Public Property F1_HELP() As String
            Get
                Return Me._F1_HELP
            End Get
            Set(ByVal value As String)
                Me._F1_HELP = value
            End Set
        End Property

        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute("OD_TYPE", Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)> _
    Public Property OD_TYPE() As String
            Get
                Return Me._OD_TYPE
            End Get
            Set(ByVal value As String)
                Me._OD_TYPE = value
            End Set
        End Property
    End Class

    ''' <summary>
    ''' Typed list of RRXWS_ATTRIBUTE rows. It offers the same members, with the same behaviour and
    ''' limits, as BICS_PROV_T_MESSAGE.
    ''' </summary>
    <Serializable()> _
Public Class RRXWS_ATTRIBUTETable
        Inherits BExTable

        Default Public Property Item(ByVal index As Integer) As RRXWS_ATTRIBUTE
            Get
                ' A wrong element type in List shows up only on this read, as an
                ' InvalidCastException.
                Return CType(Me.List(index), RRXWS_ATTRIBUTE)
            End Get
            Set(ByVal Value As RRXWS_ATTRIBUTE)
                Me.List(index) = Value
            End Set
        End Property

        ''' <summary>
        ''' Appends at the end, so the list order is the order of the Add calls. That order is
        ''' unrelated to the POSN text in each row.
        ''' </summary>
        Public Function Add(ByVal value As RRXWS_ATTRIBUTE) As Integer
            Return (Me.List.Add(value))
        End Function

        Public Sub Insert(ByVal index As Integer, ByVal value As RRXWS_ATTRIBUTE)
            Me.List.Insert(index, value)
        End Sub

        Public Function IndexOf(ByVal value As RRXWS_ATTRIBUTE) As Integer
            Return (Me.List.IndexOf(value))
        End Function

        Public Function Contains(ByVal value As RRXWS_ATTRIBUTE) As Boolean
            Return (Me.List.Contains(value))
        End Function

        Public Sub Remove(ByVal value As RRXWS_ATTRIBUTE)
            Me.List.Remove(value)
        End Sub

        Public Sub CopyTo(ByVal array() As RRXWS_ATTRIBUTE, ByVal index As Integer)
            Me.List.CopyTo(array, index)
        End Sub

        Public Function GetElementType() As System.Type
            Return GetType(RRXWS_ATTRIBUTE)
        End Function

        ''' <summary>
        ''' New RRXWS_ATTRIBUTE with all fifteen Strings Nothing. The caller must fill it and Add
        ''' it.
        ''' </summary>
        Public Function CreateNewRow() As Object
            Return New RRXWS_ATTRIBUTE
        End Function
    End Class

    ''' <remarks/>
    <System.SerializableAttribute()> _
    Public Class RRXWS_RENDERER

        ''' <summary>
        ''' Renderer row of ten Strings. REN_NAME uses the same element name as in RRXWS_ATTRIBUTE,
        ''' RRXWS_RENDERER_DEP and RRXWS_RENDER_ATR. No object reference links those rows, so
        ''' related rows can only be found by comparing REN_NAME strings.
        ''' </summary>
        Private _REN_NAME As String

        Private _REN_CLASS As String

        Private _CAPTION As String

        Private _DESCRIPTION As String

        Private _REN_TYPE As String

        Private _REN_ICONID As String

        ''' <summary>
        ''' A String flag, not a Boolean. The XML carries whatever text is set, and Nothing leaves
        ''' the element out.
        ''' </summary>
        Private _WITH_DATABIND As String

        Private _POSN As String

        ''' <summary>
        ''' ICON_GIF and PREVIEW_GIF are plain strings. This class neither loads nor checks their
        ''' content.
        ''' </summary>
        Private _ICON_GIF As String

        Private _PREVIEW_GIF As String

        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute("REN_NAME", Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)> _
        Public Property REN_NAME() As String
            Get
                Return Me._REN_NAME
            End Get
            Set(ByVal value As String)
                Me._REN_NAME = value
            End Set
        End Property

        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute("REN_CLASS", Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)> _
    Public Property REN_CLASS() As String
            Get
                Return Me._REN_CLASS
            End Get
            Set(ByVal value As String)
                Me._REN_CLASS = value
            End Set
        End Property

        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute("CAPTION", Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)> _
        Public Property CAPTION() As String
            Get
                Return Me._CAPTION
            End Get
            Set(ByVal value As String)
                Me._CAPTION = value
            End Set
        End Property

        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute("DESCRIPTION", Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)> _
    Public Property DESCRIPTION() As String
            Get
                Return Me._DESCRIPTION
            End Get
            Set(ByVal value As String)
                Me._DESCRIPTION = value
            End Set
        End Property

        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute("REN_TYPE", Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)> _
        Public Property REN_TYPE() As String
            Get
                Return Me._REN_TYPE
            End Get
            Set(ByVal value As String)
                Me._REN_TYPE = value
            End Set
        End Property

        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute("REN_ICONID", Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)> _
        Public Property REN_ICONID() As String
            Get
                Return Me._REN_ICONID
            End Get
            Set(ByVal value As String)
                Me._REN_ICONID = value
            End Set
        End Property

        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute("WITH_DATABIND", Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)> _
        Public Property WITH_DATABIND() As String
            Get
                Return Me._WITH_DATABIND
            End Get
            Set(ByVal value As String)
                Me._WITH_DATABIND = value
            End Set
        End Property

        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute("POSN", Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)> _
        Public Property POSN() As String
            Get
                Return Me._POSN
            End Get
            Set(ByVal value As String)
                Me._POSN = value
            End Set
        End Property

        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute("ICON_GIF", Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)> _
    Public Property ICON_GIF() As String
            Get
                Return Me._ICON_GIF
            End Get
            Set(ByVal value As String)
                Me._ICON_GIF = value
            End Set
        End Property

        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute("PREVIEW_GIF", Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)> _
    Public Property PREVIEW_GIF() As String
            Get
                Return Me._PREVIEW_GIF
            End Get
            Set(ByVal value As String)
                Me._PREVIEW_GIF = value
            End Set
        End Property
    End Class

    ''' <summary>
    ''' Typed list of RRXWS_RENDERER rows. Nothing here prevents two rows with the same REN_NAME.
    ''' </summary>
    <Serializable()> _
Public Class RRXWS_RENDERERTable
        Inherits BExTable

        Default Public Property Item(ByVal index As Integer) As RRXWS_RENDERER
            Get
                ' The cast to RRXWS_RENDERER happens per read, so iterating the table checks each
                ' element as it is reached.
                Return CType(Me.List(index), RRXWS_RENDERER)
            End Get
            Set(ByVal Value As RRXWS_RENDERER)
                Me.List(index) = Value
            End Set
        End Property

        Public Function Add(ByVal value As RRXWS_RENDERER) As Integer
            Return (Me.List.Add(value))
        End Function

        Public Sub Insert(ByVal index As Integer, ByVal value As RRXWS_RENDERER)
            Me.List.Insert(index, value)
        End Sub

        Public Function IndexOf(ByVal value As RRXWS_RENDERER) As Integer
            Return (Me.List.IndexOf(value))
        End Function

        Public Function Contains(ByVal value As RRXWS_RENDERER) As Boolean
            Return (Me.List.Contains(value))
        End Function

        Public Sub Remove(ByVal value As RRXWS_RENDERER)
            Me.List.Remove(value)
        End Sub

        Public Sub CopyTo(ByVal array() As RRXWS_RENDERER, ByVal index As Integer)
            Me.List.CopyTo(array, index)
        End Sub

        Public Function GetElementType() As System.Type
            Return GetType(RRXWS_RENDERER)
        End Function

        ''' <summary>
        ''' New RRXWS_RENDERER with every member Nothing. It is not stored in the table.
        ''' </summary>
        Public Function CreateNewRow() As Object
            Return New RRXWS_RENDERER
        End Function
    End Class

    ''' <remarks/>
    <System.SerializableAttribute()> _
    Public Class RRXWS_RENDERER_DEP

        ''' <summary>
        ''' Row of six Strings. Nothing ties ATR_NAME or DEP_ATR_NAME to rows of another table, so a
        ''' value with no matching row elsewhere is kept as is. Renaming such a value means changing
        ''' every row that holds it.
        ''' </summary>
        Private _REN_NAME As String

        Private _ATR_NAME As String

        Private _ATR_VALUE As String

        Private _DEP_ATR_NAME As String

        Private _DEP_TYPE As String

        ''' <summary>
        ''' Position as text, so ordering rows by it needs a numeric conversion first: "2" would
        ''' otherwise sort after "10".
        ''' </summary>
        Private _POSN As String

        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute("REN_NAME", Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)> _
        Public Property REN_NAME() As String
            Get
                Return Me._REN_NAME
            End Get
            Set(ByVal value As String)
                Me._REN_NAME = value
            End Set
        End Property

        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute("ATR_NAME", Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)> _
        Public Property ATR_NAME() As String
            Get
                Return Me._ATR_NAME
            End Get
            Set(ByVal value As String)
                Me._ATR_NAME = value
            End Set
        End Property

        '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute("ATR_VALUE", Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)> _
        Public Property ATR_VALUE() As String
            Get
                Return Me._ATR_VALUE
            End Get
            Set(ByVal value As String)
                Me._ATR_VALUE = value
            End Set
        End Property

        '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute("DEP_ATR_NAME", Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)> _
        Public Property DEP_ATR_NAME() As String
            Get
                Return Me._DEP_ATR_NAME
            End Get
            Set(ByVal value As String)
                Me._DEP_ATR_NAME = value
            End Set
        End Property

        '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute("DEP_TYPE", Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)> _
        Public Property DEP_TYPE() As String
            Get
                Return Me._DEP_TYPE
            End Get
            Set(ByVal value As String)
                Me._DEP_TYPE = value
            End Set
        End Property

        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute("POSN", Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)> _
    Public Property POSN() As String
            Get
                Return Me._POSN
            End Get
            Set(ByVal value As String)
                Me._POSN = value
            End Set
        End Property
    End Class

    ''' <summary>
    ''' Typed list of RRXWS_RENDERER_DEP rows. Duplicate dependency rows are stored as given.
    ''' </summary>
    <Serializable()> _
Public Class RRXWS_RENDERER_DEPTable
        Inherits BExTable

        Default Public Property Item(ByVal index As Integer) As RRXWS_RENDERER_DEP
            Get
                Return CType(Me.List(index), RRXWS_RENDERER_DEP)
            End Get
            Set(ByVal Value As RRXWS_RENDERER_DEP)
                Me.List(index) = Value
            End Set
        End Property

        Public Function Add(ByVal value As RRXWS_RENDERER_DEP) As Integer
            Return (Me.List.Add(value))
        End Function

        Public Sub Insert(ByVal index As Integer, ByVal value As RRXWS_RENDERER_DEP)
            Me.List.Insert(index, value)
        End Sub

        Public Function IndexOf(ByVal value As RRXWS_RENDERER_DEP) As Integer
            Return (Me.List.IndexOf(value))
        End Function

        Public Function Contains(ByVal value As RRXWS_RENDERER_DEP) As Boolean
            Return (Me.List.Contains(value))
        End Function

        ''' <summary>
        ''' Removes that exact row object only. A row built again with the same six values is not
        ''' matched.
        ''' </summary>
        Public Sub Remove(ByVal value As RRXWS_RENDERER_DEP)
            Me.List.Remove(value)
        End Sub

        Public Sub CopyTo(ByVal array() As RRXWS_RENDERER_DEP, ByVal index As Integer)
            Me.List.CopyTo(array, index)
        End Sub

        Public Function GetElementType() As System.Type
            Return GetType(RRXWS_RENDERER_DEP)
        End Function

        ''' <summary>
        ''' New RRXWS_RENDERER_DEP with all six Strings Nothing. The caller must fill it and Add it.
        ''' </summary>
        Public Function CreateNewRow() As Object
            Return New RRXWS_RENDERER_DEP
        End Function
    End Class

    ''' <remarks/>
    ''Type must be declared Serializable to SERialize(Xml format) its state  into Stream.
    <System.SerializableAttribute()> _
    Public Class RRXWS_RENDER_ATR

        ''' <summary>
        ''' The eight members have the same names, types and element names as the first eight of
        ''' RRXWS_ATTRIBUTE, yet the two classes are unrelated types. A row of one cannot be cast to
        ''' the other or added to the other's table, so copying means assigning each property.
        ''' </summary>
        Private _REN_NAME As String

        Private _ATR_NAME As String

        Private _ATR_TYP As String

        Private _CAPTION As String

        Private _DESCRIPTION As String

        Private _CHR_MAX_LEN As String

        Private _MANDATORY As String

        Private _VALUE As String

        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute("REN_NAME", Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)> _
        Public Property REN_NAME() As String
            Get
                Return Me._REN_NAME
            End Get
            Set(ByVal value As String)
                Me._REN_NAME = value
            End Set
        End Property

        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute("ATR_NAME", Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)> _
        Public Property ATR_NAME() As String
            Get
                Return Me._ATR_NAME
            End Get
            Set(ByVal value As String)
                Me._ATR_NAME = value
            End Set
        End Property

        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute("ATR_TYP", Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)> _
        Public Property ATR_TYP() As String
            Get
                Return Me._ATR_TYP
            End Get
            Set(ByVal value As String)
                Me._ATR_TYP = value
            End Set
        End Property

        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute("CAPTION", Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)> _
        Public Property CAPTION() As String
            Get
                Return Me._CAPTION
            End Get
            Set(ByVal value As String)
                Me._CAPTION = value
            End Set
        End Property

        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute("DESCRIPTION", Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)> _
        Public Property DESCRIPTION() As String
            Get
                Return Me._DESCRIPTION
            End Get
            Set(ByVal value As String)
                Me._DESCRIPTION = value
            End Set
        End Property

        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute("CHR_MAX_LEN", Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)> _
        Public Property CHR_MAX_LEN() As String
            Get
                Return Me._CHR_MAX_LEN
            End Get
            Set(ByVal value As String)
                Me._CHR_MAX_LEN = value
            End Set
        End Property

        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute("MANDATORY", Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)> _
        Public Property MANDATORY() As String
            Get
                Return Me._MANDATORY
            End Get
            Set(ByVal value As String)
                Me._MANDATORY = value
            End Set
        End Property

        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute("VALUE", Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)> _
        Public Property VALUE() As String
            Get
                Return Me._VALUE
            End Get
            Set(ByVal value As String)
                ' As in RRXWS_ATTRIBUTE, value here is the setter argument, which hides the
                ' property of the same name, so the field receives the argument.
                Me._VALUE = value
            End Set
        End Property
    End Class

    ''' <summary>
    ''' Typed list of RRXWS_RENDER_ATR rows. It accepts only that type through its typed members,
    ''' even though RRXWS_ATTRIBUTE rows carry the same first eight elements.
    ''' </summary>
    <Serializable()> _
Public Class RRXWS_RENDER_ATRTable
        Inherits BExTable

        Default Public Property Item(ByVal index As Integer) As RRXWS_RENDER_ATR
            Get
                Return CType(Me.List(index), RRXWS_RENDER_ATR)
            End Get
            Set(ByVal Value As RRXWS_RENDER_ATR)
                Me.List(index) = Value
            End Set
        End Property

        Public Function Add(ByVal value As RRXWS_RENDER_ATR) As Integer
            Return (Me.List.Add(value))
        End Function

        Public Sub Insert(ByVal index As Integer, ByVal value As RRXWS_RENDER_ATR)
            Me.List.Insert(index, value)
        End Sub

        Public Function IndexOf(ByVal value As RRXWS_RENDER_ATR) As Integer
            Return (Me.List.IndexOf(value))
        End Function

        Public Function Contains(ByVal value As RRXWS_RENDER_ATR) As Boolean
            Return (Me.List.Contains(value))
        End Function

        Public Sub Remove(ByVal value As RRXWS_RENDER_ATR)
            Me.List.Remove(value)
        End Sub

        Public Sub CopyTo(ByVal array() As RRXWS_RENDER_ATR, ByVal index As Integer)
            Me.List.CopyTo(array, index)
        End Sub

        Public Function GetElementType() As System.Type
            Return GetType(RRXWS_RENDER_ATR)
        End Function

        ''' <summary>
        ''' New RRXWS_RENDER_ATR with all eight Strings Nothing. It is not added to the table.
        ''' </summary>
        Public Function CreateNewRow() As Object
            Return New RRXWS_RENDER_ATR
        End Function
    End Class

    ''' <remarks/>
    ''Type must be declared Serializable to SERialize(Xml format) its state  into Stream.
    <System.SerializableAttribute()> _
    Public Class RRXWS_S_F4_LIST

        ''' <summary>
        ''' ITEM is an ordinary String property, not a default property. The row(i) syntax works on
        ''' RRXWS_S_F4_LISTTable, not on a single row.
        ''' </summary>
        Private _ITEM As String

        Private _PARAMETER As String

        ''' <summary>
        ''' An Integer, so it defaults to 0 and is always serialized, and a row never given an INDEX
        ''' looks the same as one set to 0. It travels with the row and is independent of the row's
        ''' position in the table: inserting at position 0 does not renumber INDEX in the other
        ''' rows.
        ''' </summary>
        Private _INDEX As Integer

        Private _VALUE As String

        Private _TEXT As String

        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute("ITEM", Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)> _
        Public Property ITEM() As String
            Get
                Return Me._ITEM
            End Get
            Set(ByVal value As String)
                Me._ITEM = value
            End Set
        End Property

        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute("PARAMETER", Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)> _
        Public Property PARAMETER() As String
            Get
                Return Me._PARAMETER
            End Get
            Set(ByVal value As String)
                Me._PARAMETER = value
            End Set
        End Property

        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute("INDEX", Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)> _
        Public Property INDEX() As Integer
            Get
                Return Me._INDEX
            End Get
            Set(ByVal value As Integer)
                Me._INDEX = value
            End Set
        End Property

        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute("VALUE", Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)> _
        Public Property VALUE() As String
            Get
                Return Me._VALUE
            End Get
            Set(ByVal value As String)
                ' value is the setter argument and hides the property VALUE here, so the field
                ' gets the argument.
                Me._VALUE = value
            End Set
        End Property

        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute("TEXT", Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)> _
    Public Property TEXT() As String
            Get
                Return Me._TEXT
            End Get
            Set(ByVal value As String)
                Me._TEXT = value
            End Set
        End Property
    End Class

    ''' <summary>
    ''' Typed list of RRXWS_S_F4_LIST rows. Rows stay in the order they were added or inserted, with
    ''' no sorting by INDEX.
    ''' </summary>
    <Serializable()> _
Public Class RRXWS_S_F4_LISTTable
        Inherits BExTable

        Default Public Property Item(ByVal index As Integer) As RRXWS_S_F4_LIST
            Get
                Return CType(Me.List(index), RRXWS_S_F4_LIST)
            End Get
            Set(ByVal Value As RRXWS_S_F4_LIST)
                Me.List(index) = Value
            End Set
        End Property

        Public Function Add(ByVal value As RRXWS_S_F4_LIST) As Integer
            Return (Me.List.Add(value))
        End Function

        Public Sub Insert(ByVal index As Integer, ByVal value As RRXWS_S_F4_LIST)
            Me.List.Insert(index, value)
        End Sub

        ''' <summary>
        ''' Searches by row object, not by the INDEX field. To find a row by its INDEX value, loop
        ''' over the rows and compare INDEX.
        ''' </summary>
        Public Function IndexOf(ByVal value As RRXWS_S_F4_LIST) As Integer
            Return (Me.List.IndexOf(value))
        End Function

        Public Function Contains(ByVal value As RRXWS_S_F4_LIST) As Boolean
            Return (Me.List.Contains(value))
        End Function

        Public Sub Remove(ByVal value As RRXWS_S_F4_LIST)
            Me.List.Remove(value)
        End Sub

        Public Sub CopyTo(ByVal array() As RRXWS_S_F4_LIST, ByVal index As Integer)
            Me.List.CopyTo(array, index)
        End Sub

        Public Function GetElementType() As System.Type
            Return GetType(RRXWS_S_F4_LIST)
        End Function

        ''' <summary>
        ''' New RRXWS_S_F4_LIST with INDEX 0 and the four Strings Nothing. It is not yet in the
        ''' table.
        ''' </summary>
        Public Function CreateNewRow() As Object
            Return New RRXWS_S_F4_LIST
        End Function
    End Class

    ''' <remarks/>
    <System.SerializableAttribute()> _
    Public Class RRX_ATR

        ''' <summary>
        ''' Row of fourteen members, twelve Strings and two Integers, FLAT_POSIT and FLAT_S_POSIT.
        ''' Only those two are always present in the XML, so the others appear only once they have
        ''' been set.
        ''' </summary>
        Private _IOBJNM As String

        Private _ATTRINM As String

        Private _ATTRITXT As String

        ''' <summary>
        ''' POSIT and MA_POSIT are Strings, while FLAT_POSIT and FLAT_S_POSIT are Integers.
        ''' Comparing POSIT with FLAT_POSIT needs a conversion: "7" has to be parsed before it
        ''' equals 7.
        ''' </summary>
        Private _POSIT As String

        ''' <summary>
        ''' A String flag, not a Boolean, and this class gives no meaning to its values. The same
        ''' holds for MA_ACTIVE.
        ''' </summary>
        Private _HIDDEN As String

        Private _IOBJPRSNT As String

        ''' <summary>
        ''' Defaults to 0. A reply that omits FLAT_POSIT leaves 0, which looks the same as an
        ''' explicit 0.
        ''' </summary>
        Private _FLAT_POSIT As Integer

        Private _FLAT_S_POSIT As Integer

        Private _FLAT_S_TYP As String

        Private _FLAT_S_DIR As String

        ''' <summary>
        ''' Kept as text. The class generates no value itself, so a new row holds Nothing here until
        ''' the caller sets it.
        ''' </summary>
        Private _ELTUID As String

        Private _MA_ACTIVE As String

        Private _MA_POSIT As String

        Private _MA_IOBJPRSNT As String

        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute("IOBJNM", Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)> _
        Public Property IOBJNM() As String
            Get
                Return Me._IOBJNM
            End Get
            Set(ByVal value As String)
                Me._IOBJNM = value
            End Set
        End Property

        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute("ATTRINM", Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)> _
        Public Property ATTRINM() As String
            Get
                Return Me._ATTRINM
            End Get
            Set(ByVal value As String)
                Me._ATTRINM = value
            End Set
        End Property

        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute("ATTRITXT", Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)> _
    Public Property ATTRITXT() As String
            Get
                Return Me._ATTRITXT
            End Get
            Set(ByVal value As String)
                Me._ATTRITXT = value
            End Set
        End Property

        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute("POSIT", Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)> _
        Public Property POSIT() As String
            Get
                Return Me._POSIT
            End Get
            Set(ByVal value As String)
                Me._POSIT = value
            End Set
        End Property

        '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute("HIDDEN", Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)> _
        Public Property HIDDEN() As String
            Get
                Return Me._HIDDEN
            End Get
            Set(ByVal value As String)
                Me._HIDDEN = value
            End Set
        End Property

        '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute("IOBJPRSNT", Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)> _
        Public Property IOBJPRSNT() As String
            Get
                Return Me._IOBJPRSNT
            End Get
            Set(ByVal value As String)
                Me._IOBJPRSNT = value
            End Set
        End Property

        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute("FLAT_POSIT", Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)> _
        Public Property FLAT_POSIT() As Integer
            Get
                Return Me._FLAT_POSIT
            End Get
            Set(ByVal value As Integer)
                Me._FLAT_POSIT = value
            End Set
        End Property

        '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute("FLAT_S_POSIT", Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)> _
        Public Property FLAT_S_POSIT() As Integer
            Get
                Return Me._FLAT_S_POSIT
            End Get
            Set(ByVal value As Integer)
                Me._FLAT_S_POSIT = value
            End Set
        End Property

        '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute("FLAT_S_TYP", Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)> _
        Public Property FLAT_S_TYP() As String
            Get
                Return Me._FLAT_S_TYP
            End Get
            Set(ByVal value As String)
                Me._FLAT_S_TYP = value
            End Set
        End Property

        '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute("FLAT_S_DIR", Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)> _
        Public Property FLAT_S_DIR() As String
            Get
                Return Me._FLAT_S_DIR
            End Get
            Set(ByVal value As String)
                Me._FLAT_S_DIR = value
            End Set
        End Property

        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute("ELTUID", Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)> _
        Public Property ELTUID() As String
            Get
                Return Me._ELTUID
            End Get
            Set(ByVal value As String)
                Me._ELTUID = value
            End Set
        End Property

        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute("MA_ACTIVE", Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)> _
        Public Property MA_ACTIVE() As String
            Get
                Return Me._MA_ACTIVE
            End Get
            Set(ByVal value As String)
                Me._MA_ACTIVE = value
            End Set
        End Property

        '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute("MA_POSIT", Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)> _
        Public Property MA_POSIT() As String
            Get
                Return Me._MA_POSIT
            End Get
            Set(ByVal value As String)
                Me._MA_POSIT = value
            End Set
        End Property

        '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute("MA_IOBJPRSNT", Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)> _
        Public Property MA_IOBJPRSNT() As String
            Get
                Return Me._MA_IOBJPRSNT
            End Get
            Set(ByVal value As String)
                Me._MA_IOBJPRSNT = value
            End Set
        End Property
    End Class

    ''' <summary>
    ''' Typed list of RRX_ATR rows, built the same way as the other tables in this file.
    ''' </summary>
    <Serializable()> _
Public Class RRX_ATRTable
        Inherits BExTable

        Default Public Property Item(ByVal index As Integer) As RRX_ATR
            Get
                ' The cast to RRX_ATR runs on each read and fails for any other element type.
                Return CType(Me.List(index), RRX_ATR)
            End Get
            Set(ByVal Value As RRX_ATR)
                Me.List(index) = Value
            End Set
        End Property

        ''' <summary>
        ''' Appends the row and returns the position List.Add reports, with no check on IOBJNM or
        ''' ATTRINM for repeats.
        ''' </summary>
        Public Function Add(ByVal value As RRX_ATR) As Integer
            Return (Me.List.Add(value))
        End Function

        Public Sub Insert(ByVal index As Integer, ByVal value As RRX_ATR)
            Me.List.Insert(index, value)
        End Sub

        Public Function IndexOf(ByVal value As RRX_ATR) As Integer
            Return (Me.List.IndexOf(value))
        End Function

        Public Function Contains(ByVal value As RRX_ATR) As Boolean
            Return (Me.List.Contains(value))
        End Function

        Public Sub Remove(ByVal value As RRX_ATR)
            Me.List.Remove(value)
        End Sub

        ''' <summary>
        ''' The array needs room for all rows from index onward: 10 rows at index 0 need a length of
        ''' at least 10.
        ''' </summary>
        Public Sub CopyTo(ByVal array() As RRX_ATR, ByVal index As Integer)
            Me.List.CopyTo(array, index)
        End Sub

        Public Function GetElementType() As System.Type
            Return GetType(RRX_ATR)
        End Function

        ''' <summary>
        ''' New RRX_ATR with its twelve Strings Nothing and FLAT_POSIT and FLAT_S_POSIT 0. It is not
        ''' added to the table.
        ''' </summary>
        Public Function CreateNewRow() As Object
            Return New RRX_ATR
        End Function
    End Class
End Namespace
