' Defines XML-mappable row classes whose values are all plain strings, plus typed list classes
' that hold those rows on top of BExTable. Each row class keeps one private String field behind
' each public property. XmlElement maps each property to an unqualified element of the same name,
' so rows move to and from XML with no conversion or validation. Each table class reports its row
' type through GetElementType and builds blank rows through CreateNewRow. Every typed add, insert,
' lookup, removal and copy is passed to the inherited List, so that list is the only store the
' typed members share.
Imports System.Xml
Imports System.Xml.Serialization

Namespace com.sap.bi.et.Communication.RZX0

#Region " ZBXD "

    ''' <summary>
    ''' Serializable opts this table into runtime serialization; the typed members below only wrap
    ''' the inherited List, so they add no state of their own to persist.
    ''' </summary>
    <Serializable()> _
Public Class RSZ_X_UID_SERVERTable
        Inherits BExTable

        ''' <summary>
        ''' Reports the row type so code that handles a BExTable generically can learn what its
        ''' entries are without having an instance; keep it naming the same type that CreateNewRow
        ''' builds, or the two will disagree.
        ''' </summary>
        Public Function GetElementType() As System.Type
            Return GetType(RSZ_X_UID_SERVER)
        End Function

        ''' <summary>
        ''' Builds a blank row but does not add it, so a caller must still pass it to Add or Insert;
        ''' it is typed Object, so callers that need the row's properties must cast it.
        ''' </summary>
        Public Overloads Function CreateNewRow() As Object
            Return New RSZ_X_UID_SERVER()
        End Function

        ''' <summary>
        ''' Default property, so table(i) reads and writes the inherited List directly; there is no
        ''' range check here, so a bad index fails inside that List.
        ''' </summary>
        Default Public Overloads Property Item(ByVal index As Integer) As RSZ_X_UID_SERVER
            Get
                ' CType throws InvalidCastException if an entry of another type reached the list
                ' through the untyped List; a Nothing entry comes back as Nothing.
                Return CType(List(index), RSZ_X_UID_SERVER)
            End Get

            Set(ByVal value As RSZ_X_UID_SERVER)
                ' Replaces the entry in place without checking for Nothing or for the same row
                ' already being elsewhere in the list.
                List(index) = value
            End Set
        End Property

        ''' <summary>
        ''' Returns what the inherited List.Add returns, which for an IList is the new entry's
        ''' position; for example, adding to an empty table gives 0. Nothing stops the same row
        ''' being added twice.
        ''' </summary>
        Public Function Add(ByVal value As RSZ_X_UID_SERVER) As Integer
            Return List.Add(value)
        End Function

        ''' <summary>
        ''' Shifts later entries up one place; inserting value at 1 into [a, b] gives [a, value, b].
        ''' </summary>
        Public Sub Insert(ByVal index As Integer, ByVal value As RSZ_X_UID_SERVER)
            List.Insert(index, value)
        End Sub

        ''' <summary>
        ''' Returns the position of the first match, or -1 when there is none, as an IList does.
        ''' </summary>
        Public Function IndexOf(ByVal value As RSZ_X_UID_SERVER) As Integer
            Return List.IndexOf(value)
        End Function

        Public Function Contains(ByVal value As RSZ_X_UID_SERVER) As Boolean
            Return List.Contains(value)
        End Function

        Public Sub Remove(ByVal value As RSZ_X_UID_SERVER)
            List.Remove(value)
        End Sub

        ''' <summary>
        ''' Copies entries in list order starting at array(index); the array needs room for every
        ''' entry from index onward, or the copy fails.
        ''' </summary>
        Public Sub CopyTo(ByVal array() As RSZ_X_UID_SERVER, ByVal index As Integer)
            List.CopyTo(array, index)
        End Sub

    End Class

#End Region

#Region " ZBXX "

    ''' <summary>
    ''' Row of forty String fields with no logic beyond get and set; a new row has every field
    ''' Nothing, and XmlSerializer leaves out the element of any field still Nothing, so a partly
    ''' filled row produces partial XML.
    ''' </summary>
    <Serializable()> _
Public Class RSZ_X_VAR
#Region "Attributes"
        ''' <summary>
        ''' Backing fields; runtime serialization stores these private fields, while XML
        ''' serialization goes through the public properties, so renaming a field changes only the
        ''' former.
        ''' </summary>
        Private _VARUNIID As String
        Private _VNAM As String
        Private _VARTYP As String
        Private _VPROCTP As String
        Private _IOBJNM As String
        Private _VPARSEL As String
        Private _VARINPUT As String
        Private _ENTRYTP As String
        Private _FLAGLH As String
        Private _FLAGR As String
        Private _FOFFSET As String
        Private _FLENGTH As String
        Private _TLENGTH As String
        Private _WHFAC As String
        Private _MEFAC As String
        Private _MWKZ As String
        Private _WAERS As String
        Private _MEEHT As String
        Private _SIGN As String
        Private _OPT As String
        Private _LOW As String
        Private _LOWTXTLG As String
        Private _HIGH As String
        Private _HIGHTXTLG As String
        Private _HIENM As String
        Private _VERSION As String
        Private _DATETO As String
        Private _ATTRINM As String
        Private _COMPID As String
        Private _INFOCUBE As String
        Private _QUERYNM As String
        Private _DYNCHANGE As String
        Private _TIMESTMP As String
        Private _TSTPNM As String
        Private _PERSON As String
        Private _AS_BOOLEAN As String
        Private _CONTEXT_FREE As String
        Private _REFERENCE_UID As String
        Private _REFERENCE_ACTION As String
        Private _USE_STARTVIEW As String
#End Region

        ''' <summary>
        ''' Form Unqualified writes the element without a namespace and, on reading, matches only an
        ''' unqualified element of this name; every property below uses the same pattern. Renaming
        ''' the property leaves the XML unchanged, but changing the name in the attribute stops
        ''' existing XML from filling it.
        ''' </summary>
        <XmlElement("VARUNIID", Form:=(Schema.XmlSchemaForm.Unqualified))> _
        Public Property VARUNIID() As String
            Get
                Return _VARUNIID
            End Get
            Set(ByVal value As String)
                _VARUNIID = value
            End Set
        End Property

        <XmlElement("VNAM", Form:=(Schema.XmlSchemaForm.Unqualified))> _
        Public Property VNAM() As String
            Get
                Return _VNAM
            End Get
            Set(ByVal value As String)
                _VNAM = value
            End Set
        End Property

        <XmlElement("VARTYP", Form:=(Schema.XmlSchemaForm.Unqualified))> _
        Public Property VARTYP() As String
            Get
                Return _VARTYP
            End Get
            Set(ByVal value As String)
                _VARTYP = value
            End Set
        End Property

        <XmlElement("VPROCTP", Form:=(Schema.XmlSchemaForm.Unqualified))> _
        Public Property VPROCTP() As String
            Get
                Return _VPROCTP
            End Get
            Set(ByVal value As String)
                _VPROCTP = value
            End Set
        End Property

        <XmlElement("IOBJNM", Form:=(Schema.XmlSchemaForm.Unqualified))> _
        Public Property IOBJNM() As String
            Get
                Return _IOBJNM
            End Get
            Set(ByVal value As String)
                _IOBJNM = value
            End Set
        End Property

        <XmlElement("VPARSEL", Form:=(Schema.XmlSchemaForm.Unqualified))> _
        Public Property VPARSEL() As String
            Get
                Return _VPARSEL
            End Get
            Set(ByVal value As String)
                _VPARSEL = value
            End Set
        End Property

        <XmlElement("VARINPUT", Form:=(Schema.XmlSchemaForm.Unqualified))> _
        Public Property VARINPUT() As String
            Get
                Return _VARINPUT
            End Get
            Set(ByVal value As String)
                _VARINPUT = value
            End Set
        End Property

        <XmlElement("ENTRYTP", Form:=(Schema.XmlSchemaForm.Unqualified))> _
        Public Property ENTRYTP() As String
            Get
                Return _ENTRYTP
            End Get
            Set(ByVal value As String)
                _ENTRYTP = value
            End Set
        End Property

        <XmlElement("FLAGLH", Form:=(Schema.XmlSchemaForm.Unqualified))> _
        Public Property FLAGLH() As String
            Get
                Return _FLAGLH
            End Get
            Set(ByVal value As String)
                _FLAGLH = value
            End Set
        End Property

        <XmlElement("FLAGR", Form:=(Schema.XmlSchemaForm.Unqualified))> _
        Public Property FLAGR() As String
            Get
                Return _FLAGR
            End Get
            Set(ByVal value As String)
                _FLAGR = value
            End Set
        End Property

        ''' <summary>
        ''' Kept as text like every other field; nothing here parses it, so any arithmetic, and the
        ''' handling of Nothing or empty values, is left to callers.
        ''' </summary>
        <XmlElement("FOFFSET", Form:=(Schema.XmlSchemaForm.Unqualified))> _
        Public Property FOFFSET() As String
            Get
                Return _FOFFSET
            End Get
            Set(ByVal value As String)
                _FOFFSET = value
            End Set
        End Property

        <XmlElement("FLENGTH", Form:=(Schema.XmlSchemaForm.Unqualified))> _
        Public Property FLENGTH() As String
            Get
                Return _FLENGTH
            End Get
            Set(ByVal value As String)
                _FLENGTH = value
            End Set
        End Property

        <XmlElement("TLENGTH", Form:=(Schema.XmlSchemaForm.Unqualified))> _
        Public Property TLENGTH() As String
            Get
                Return _TLENGTH
            End Get
            Set(ByVal value As String)
                _TLENGTH = value
            End Set
        End Property

        <XmlElement("WHFAC", Form:=(Schema.XmlSchemaForm.Unqualified))> _
        Public Property WHFAC() As String
            Get
                Return _WHFAC
            End Get
            Set(ByVal value As String)
                _WHFAC = value
            End Set
        End Property

        <XmlElement("MEFAC", Form:=(Schema.XmlSchemaForm.Unqualified))> _
        Public Property MEFAC() As String
            Get
                Return _MEFAC
            End Get
            Set(ByVal value As String)
                _MEFAC = value
            End Set
        End Property

        <XmlElement("MWKZ", Form:=(Schema.XmlSchemaForm.Unqualified))> _
        Public Property MWKZ() As String
            Get
                Return _MWKZ
            End Get
            Set(ByVal value As String)
                _MWKZ = value
            End Set
        End Property

        <XmlElement("WAERS", Form:=(Schema.XmlSchemaForm.Unqualified))> _
        Public Property WAERS() As String
            Get
                Return _WAERS
            End Get
            Set(ByVal value As String)
                _WAERS = value
            End Set
        End Property

        <XmlElement("MEEHT", Form:=(Schema.XmlSchemaForm.Unqualified))> _
        Public Property MEEHT() As String
            Get
                Return _MEEHT
            End Get
            Set(ByVal value As String)
                _MEEHT = value
            End Set
        End Property

        ''' <summary>
        ''' Any string is accepted; nothing here checks the value against a fixed set.
        ''' </summary>
        <XmlElement("SIGN", Form:=(Schema.XmlSchemaForm.Unqualified))> _
        Public Property SIGN() As String
            Get
                Return _SIGN
            End Get
            Set(ByVal value As String)
                _SIGN = value
            End Set
        End Property

        <XmlElement("OPT", Form:=(Schema.XmlSchemaForm.Unqualified))> _
        Public Property OPT() As String
            Get
                Return _OPT
            End Get
            Set(ByVal value As String)
                _OPT = value
            End Set
        End Property

        ''' <summary>
        ''' LOW and HIGH are set independently: nothing here requires HIGH to be filled or compares
        ''' the two values.
        ''' </summary>
        <XmlElement("LOW", Form:=(Schema.XmlSchemaForm.Unqualified))> _
        Public Property LOW() As String
            Get
                Return _LOW
            End Get
            Set(ByVal value As String)
                _LOW = value
            End Set
        End Property

        <XmlElement("LOWTXTLG", Form:=(Schema.XmlSchemaForm.Unqualified))> _
        Public Property LOWTXTLG() As String
            Get
                Return _LOWTXTLG
            End Get
            Set(ByVal value As String)
                _LOWTXTLG = value
            End Set
        End Property

        <XmlElement("HIGH", Form:=(Schema.XmlSchemaForm.Unqualified))> _
        Public Property HIGH() As String
            Get
                Return _HIGH
            End Get
            Set(ByVal value As String)
                _HIGH = value
            End Set
        End Property

        <XmlElement("HIGHTXTLG", Form:=(Schema.XmlSchemaForm.Unqualified))> _
        Public Property HIGHTXTLG() As String
            Get
                Return _HIGHTXTLG
            End Get
            Set(ByVal value As String)
                _HIGHTXTLG = value
            End Set
        End Property

        <XmlElement("HIENM", Form:=(Schema.XmlSchemaForm.Unqualified))> _
        Public Property HIENM() As String
            Get
                Return _HIENM
            End Get
            Set(ByVal value As String)
                _HIENM = value
            End Set
        End Property

        <XmlElement("VERSION", Form:=(Schema.XmlSchemaForm.Unqualified))> _
        Public Property VERSION() As String
            Get
                Return _VERSION
            End Get
            Set(ByVal value As String)
                _VERSION = value
            End Set
        End Property

        ''' <summary>
        ''' Stored as text rather than a date type, so the value round-trips exactly as received and
        ''' no format or time zone is applied.
        ''' </summary>
        <XmlElement("DATETO", Form:=(Schema.XmlSchemaForm.Unqualified))> _
        Public Property DATETO() As String
            Get
                Return _DATETO
            End Get
            Set(ByVal value As String)
                _DATETO = value
            End Set
        End Property

        <XmlElement("ATTRINM", Form:=(Schema.XmlSchemaForm.Unqualified))> _
        Public Property ATTRINM() As String
            Get
                Return _ATTRINM
            End Get
            Set(ByVal value As String)
                _ATTRINM = value
            End Set
        End Property

        <XmlElement("COMPID", Form:=(Schema.XmlSchemaForm.Unqualified))> _
        Public Property COMPID() As String
            Get
                Return _COMPID
            End Get
            Set(ByVal value As String)
                _COMPID = value
            End Set
        End Property

        <XmlElement("INFOCUBE", Form:=(Schema.XmlSchemaForm.Unqualified))> _
        Public Property INFOCUBE() As String
            Get
                Return _INFOCUBE
            End Get
            Set(ByVal value As String)
                _INFOCUBE = value
            End Set
        End Property

        <XmlElement("QUERYNM", Form:=(Schema.XmlSchemaForm.Unqualified))> _
        Public Property QUERYNM() As String
            Get
                Return _QUERYNM
            End Get
            Set(ByVal value As String)
                _QUERYNM = value
            End Set
        End Property

        <XmlElement("DYNCHANGE", Form:=(Schema.XmlSchemaForm.Unqualified))> _
        Public Property DYNCHANGE() As String
            Get
                Return _DYNCHANGE
            End Get
            Set(ByVal value As String)
                _DYNCHANGE = value
            End Set
        End Property

        ''' <summary>
        ''' Text rather than a date or number, so XML reading accepts whatever string arrives here.
        ''' </summary>
        <XmlElement("TIMESTMP", Form:=(Schema.XmlSchemaForm.Unqualified))> _
        Public Property TIMESTMP() As String
            Get
                Return _TIMESTMP
            End Get
            Set(ByVal value As String)
                _TIMESTMP = value
            End Set
        End Property

        <XmlElement("TSTPNM", Form:=(Schema.XmlSchemaForm.Unqualified))> _
        Public Property TSTPNM() As String
            Get
                Return _TSTPNM
            End Get
            Set(ByVal value As String)
                _TSTPNM = value
            End Set
        End Property

        <XmlElement("PERSON", Form:=(Schema.XmlSchemaForm.Unqualified))> _
        Public Property PERSON() As String
            Get
                Return _PERSON
            End Get
            Set(ByVal value As String)
                _PERSON = value
            End Set
        End Property

        ''' <summary>
        ''' Typed String, not Boolean, so XML reading accepts any text here rather than only
        ''' xs:boolean values, and callers decide how to read it.
        ''' </summary>
        <XmlElement("AS_BOOLEAN", Form:=(Schema.XmlSchemaForm.Unqualified))> _
        Public Property AS_BOOLEAN() As String
            Get
                Return _AS_BOOLEAN
            End Get
            Set(ByVal value As String)
                _AS_BOOLEAN = value
            End Set
        End Property

        <XmlElement("CONTEXT_FREE", Form:=(Schema.XmlSchemaForm.Unqualified))> _
        Public Property CONTEXT_FREE() As String
            Get
                Return _CONTEXT_FREE
            End Get
            Set(ByVal value As String)
                _CONTEXT_FREE = value
            End Set
        End Property

        ''' <summary>
        ''' Set independently of REFERENCE_ACTION; nothing links or checks the pair.
        ''' </summary>
        <XmlElement("REFERENCE_UID", Form:=(Schema.XmlSchemaForm.Unqualified))> _
        Public Property REFERENCE_UID() As String
            Get
                Return _REFERENCE_UID
            End Get
            Set(ByVal value As String)
                _REFERENCE_UID = value
            End Set
        End Property

        <XmlElement("REFERENCE_ACTION", Form:=(Schema.XmlSchemaForm.Unqualified))> _
        Public Property REFERENCE_ACTION() As String
            Get
                Return _REFERENCE_ACTION
            End Get
            Set(ByVal value As String)
                _REFERENCE_ACTION = value
            End Set
        End Property

        <XmlElement("USE_STARTVIEW", Form:=(Schema.XmlSchemaForm.Unqualified))> _
        Public Property USE_STARTVIEW() As String
            Get
                Return _USE_STARTVIEW
            End Get
            Set(ByVal value As String)
                _USE_STARTVIEW = value
            End Set
        End Property

    End Class

    ''' <summary>
    ''' Typed list of RSZ_X_VAR rows, built the same way as the table above and sharing BExTable's
    ''' inherited List as its only store.
    ''' </summary>
    <Serializable()> _
Public Class RSZ_X_VARTable
        Inherits BExTable

        ''' <summary>
        ''' Must stay in step with CreateNewRow, which builds the same RSZ_X_VAR type.
        ''' </summary>
        Public Function GetElementType() As System.Type
            Return GetType(RSZ_X_VAR)
        End Function

        Public Overloads Function CreateNewRow() As Object
            ' The new row has all forty fields Nothing until the caller fills them.
            Return New RSZ_X_VAR()
        End Function

        Default Public Overloads Property Item(ByVal index As Integer) As RSZ_X_VAR
            Get
                ' A wrong-typed entry placed through the untyped List makes this cast throw rather
                ' than return Nothing.
                Return CType(List(index), RSZ_X_VAR)
            End Get

            Set(ByVal value As RSZ_X_VAR)
                List(index) = value
            End Set
        End Property

        Public Function Add(ByVal value As RSZ_X_VAR) As Integer
            ' No check for Nothing or duplicates; the result is the position List.Add reports.
            Return List.Add(value)
        End Function

        Public Sub Insert(ByVal index As Integer, ByVal value As RSZ_X_VAR)
            ' Later rows move up one; an index past the end fails in the inherited List.
            List.Insert(index, value)
        End Sub

        Public Function IndexOf(ByVal value As RSZ_X_VAR) As Integer
            ' RSZ_X_VAR does not override Equals, so matching is by reference: a second row with
            ' identical field values is not found and gives -1.
            Return List.IndexOf(value)
        End Function

        Public Function Contains(ByVal value As RSZ_X_VAR) As Boolean
            ' Reference match as with IndexOf, so a copied row with equal values reports False.
            Return List.Contains(value)
        End Function

        Public Sub Remove(ByVal value As RSZ_X_VAR)
            ' Removes by reference, so only the very object that was added can be taken out this
            ' way.
            List.Remove(value)
        End Sub

        Public Sub CopyTo(ByVal array() As RSZ_X_VAR, ByVal index As Integer)
            ' Entries land in list order from array(index) onward, so the array needs room for all
            ' of them past that point.
            List.CopyTo(array, index)
        End Sub

    End Class

#End Region

#Region " 8 Dimension "

    ''' <summary>
    ''' Row of five String fields; values are not validated, so any text from the XML is kept as
    ''' received.
    ''' </summary>
    <Serializable()> _
Public Class RSZ_X_WHERE_USED_INFO

#Region "Attributes"
        Private _GUID As String
        Private _TECHNAME As String
        Private _TEXT As String
        Private _TYPE As String
        Private _TYPE_TEXT As String
#End Region

        ''' <summary>
        ''' Held as text rather than System.Guid, so any string round-trips and no format is
        ''' enforced on reading or writing.
        ''' </summary>
        <XmlElement("GUID", Form:=(Schema.XmlSchemaForm.Unqualified))> _
        Public Property GUID() As String
            Get
                Return _GUID
            End Get
            Set(ByVal value As String)
                _GUID = value
            End Set
        End Property

        <XmlElement("TECHNAME", Form:=(Schema.XmlSchemaForm.Unqualified))> _
        Public Property TECHNAME() As String
            Get
                Return _TECHNAME
            End Get
            Set(ByVal value As String)
                _TECHNAME = value
            End Set
        End Property

        <XmlElement("TEXT", Form:=(Schema.XmlSchemaForm.Unqualified))> _
        Public Property TEXT() As String
            Get
                Return _TEXT
            End Get
            Set(ByVal value As String)
                _TEXT = value
            End Set
        End Property

        ''' <summary>
        ''' Plain text like the rest; nothing ties its value to TYPE_TEXT, so callers must keep the
        ''' two consistent themselves.
        ''' </summary>
        <XmlElement("TYPE", Form:=(Schema.XmlSchemaForm.Unqualified))> _
        Public Property TYPE() As String
            Get
                Return _TYPE
            End Get
            Set(ByVal value As String)
                _TYPE = value
            End Set
        End Property

        <XmlElement("TYPE_TEXT", Form:=(Schema.XmlSchemaForm.Unqualified))> _
        Public Property TYPE_TEXT() As String
            Get
                Return _TYPE_TEXT
            End Get
            Set(ByVal value As String)
                _TYPE_TEXT = value
            End Set
        End Property

    End Class

    ''' <summary>
    ''' Typed list of RSZ_X_WHERE_USED_INFO rows over the inherited List, following the same pattern
    ''' as the two tables above.
    ''' </summary>
    <Serializable()> _
Public Class RSZ_X_WHERE_USED_INFOTable
        Inherits BExTable

        Public Function GetElementType() As System.Type
            ' Must name the same type CreateNewRow returns, so code that creates rows and code
            ' that checks their type agree.
            Return GetType(RSZ_X_WHERE_USED_INFO)
        End Function

        Public Overloads Function CreateNewRow() As Object
            ' Returns a row with all five fields Nothing; the table is unchanged until the caller
            ' adds it.
            Return New RSZ_X_WHERE_USED_INFO()
        End Function

        Default Public Overloads Property Item(ByVal index As Integer) As RSZ_X_WHERE_USED_INFO
            Get
                ' Throws InvalidCastException if the list holds an entry of another type at this
                ' index.
                Return CType(List(index), RSZ_X_WHERE_USED_INFO)
            End Get

            Set(ByVal value As RSZ_X_WHERE_USED_INFO)
                List(index) = value
            End Set
        End Property

        Public Function Add(ByVal value As RSZ_X_WHERE_USED_INFO) As Integer
            ' Duplicates and Nothing are accepted; the result is the position reported by the
            ' inherited List.
            Return List.Add(value)
        End Function

        Public Sub Insert(ByVal index As Integer, ByVal value As RSZ_X_WHERE_USED_INFO)
            List.Insert(index, value)
        End Sub

        Public Function IndexOf(ByVal value As RSZ_X_WHERE_USED_INFO) As Integer
            ' RSZ_X_WHERE_USED_INFO has no Equals override, so two rows with the same GUID are
            ' still different entries here; the result is -1 when the exact object is absent.
            Return List.IndexOf(value)
        End Function

        Public Function Contains(ByVal value As RSZ_X_WHERE_USED_INFO) As Boolean
            ' Reference match, so True only for the same object that was added.
            Return List.Contains(value)
        End Function

        Public Sub Remove(ByVal value As RSZ_X_WHERE_USED_INFO)
            ' Removes the object itself, not rows with equal field values.
            List.Remove(value)
        End Sub

        Public Sub CopyTo(ByVal array() As RSZ_X_WHERE_USED_INFO, ByVal index As Integer)
            ' Copies in list order starting at array(index); the target array must hold every
            ' entry from there on.
            List.CopyTo(array, index)
        End Sub

    End Class

#End Region

End Namespace
