' Defines pairs of XML-serializable types. Each plain row class holds only String properties, and
' each property maps one-to-one to an unqualified XML element with the same name. Each companion
' ...Table class inherits BExTable and wraps the inherited list with accessors typed to its row
' class. Rows are created with New or with the table's CreateNewRow, filled through their
' properties, and stored with Add or Insert; reads go through the default Item property, which
' casts back to the row type. The table classes hold no state of their own, so every operation
' acts on the list that BExTable holds, and GetElementType and CreateNewRow in each table must
' name the same row type.
Imports System.Xml.Schema
Imports System.Xml.Serialization
Imports com.sap.bi.et.XMLAccess


Namespace com.sap.bi.et.Communication.RZX2


''' <summary>
''' Row class for RSZW_EPAR_OBJDELETETable. It has one String property and no other state, and it
''' declares no base class, so MyBase.New in its constructor reaches Object.
''' </summary>
<System.Serializable()> _
Public Class RSZW_EPAR_OBJDELETE


    ''' <summary>
    ''' Leaves _DUMMY as Nothing. XmlSerializer writes no element for a null String without
    ''' IsNullable, so a fresh row serializes with no DUMMY element at all.
    ''' </summary>
    Public sub New()
        MyBase.New()
    End Sub
    
    ''' <summary>
    ''' Backing field for DUMMY. Neither accessor trims it, limits its length or checks it for null,
    ''' so any text, including an empty string, round-trips as given.
    ''' </summary>
    Private _DUMMY As String
    ''' <summary>
    ''' The unqualified form writes the element with no namespace qualification. The element name
    ''' comes from this literal, so renaming the property in code leaves the XML unchanged, but
    ''' editing the literal changes it.
    ''' </summary>
    <XmlElement("DUMMY", form:=XmlSchemaForm.unqualified)> _
    Public Property DUMMY() As String
        Get
            ' Assigning to the property name sets VB's implicit return value, which has the same
            ' effect as Return _DUMMY.
            DUMMY = _DUMMY
        End Get
        Set(ByVal Value As String)
            _DUMMY = Value
        End Set
    End Property
    
End Class


''' <summary>
''' Typed wrapper for RSZW_EPAR_OBJDELETE rows. It declares no fields, so each member below forwards
''' to the list inherited from BExTable.
''' </summary>
<System.Serializable()> _
Public Class RSZW_EPAR_OBJDELETETable
    Inherits com.sap.bi.et.XMLAccess.BExTable
    
    
    ''' <summary>
    ''' Chains to the BExTable constructor and sets up nothing table-specific.
    ''' </summary>
    Public Sub new()
        MyBase.new()
    End Sub
    
    
    ''' <summary>
    ''' Returns the row class this table stores. It must name the same type that CreateNewRow builds
    ''' and that Item casts to, or the table would report one type while holding another.
    ''' </summary>
    Public Function GetElementType() As Type
        Return GetType(RSZW_EPAR_OBJDELETE)
    End Function
    
    ''' <summary>
    ''' Builds an empty row typed as Object but does not store it. The caller must pass it to Add or
    ''' Insert before the table holds it.
    ''' </summary>
    Public Function CreateNewRow() As Object
        Return New RSZW_EPAR_OBJDELETE()
    End Function
    
    ''' <summary>
    ''' Default property, so table(i) reads or writes row i directly. The getter's CType throws
    ''' InvalidCastException if the element at that slot is not an RSZW_EPAR_OBJDELETE.
    ''' </summary>
    Default Public Property Item(ByVal index As Integer) As RSZW_EPAR_OBJDELETE
        Get
            Return (CType(list(index), RSZW_EPAR_OBJDELETE))
        End Get
        Set(ByVal value As RSZW_EPAR_OBJDELETE)
            ' Overwrites slot index in place, and the table stops holding the row that was there
            ' before.
            me.list(index) = value
        End Set
    End Property
    
    ''' <summary>
    ''' Passes on the inherited list's Add result. Under the IList contract that result is the new
    ''' row's position, for example 0 for the first row in an empty table.
    ''' </summary>
    Public Function Add(ByVal value As RSZW_EPAR_OBJDELETE) As Integer
        Return (me.list.Add(value))
    End Function
    
    ''' <summary>
    ''' Places the row at index instead of appending it. Under the IList contract, rows A,B followed
    ''' by Insert(1, C) give A,C,B.
    ''' </summary>
    Public Sub Insert(ByVal index As Integer, ByVal value As RSZW_EPAR_OBJDELETE)
        me.list.Insert(index, value)
    End Sub
    
    ''' <summary>
    ''' The row class does not override Equals, so the lookup compares references. A separate row
    ''' whose DUMMY text is identical is not found.
    ''' </summary>
    Public Function IndexOf(ByVal value As RSZW_EPAR_OBJDELETE) As Integer
        Return (Me.list.IndexOf(value))
    End Function
    
    ''' <summary>
    ''' Uses the same reference comparison as IndexOf, so only the very object that was added counts
    ''' as contained.
    ''' </summary>
    Public Function Contains(ByVal value As RSZW_EPAR_OBJDELETE) As Boolean
        Return (Me.list.Contains(value))
    End Function
    
    ''' <summary>
    ''' Removes by reference. If one row object was added twice, the IList contract removes only its
    ''' first occurrence.
    ''' </summary>
    Public Sub Remove(ByVal value As RSZW_EPAR_OBJDELETE)
        me.list.Remove(value)
    End Sub
    
    ''' <summary>
    ''' Copies the rows into array starting at position index, so the array needs room for every row
    ''' from that position onward.
    ''' </summary>
    Public Sub CopyTo(ByVal array() As RSZW_EPAR_OBJDELETE, ByVal index As Integer)
        Me.list.CopyTo(array, index)
    End Sub
    
End Class


''' <summary>
''' Row class for RSZW_EPAR_OBJSAVECHKTable. Its shape matches RSZW_EPAR_OBJDELETE, with one String
''' written as a DUMMY element, but the two classes are separate types, and neither table accepts
''' the other's rows.
''' </summary>
<System.Serializable()> _
Public Class RSZW_EPAR_OBJSAVECHK


    ''' <summary>
    ''' Leaves _DUMMY as Nothing, so the DUMMY element is omitted on serialization until a value is
    ''' set.
    ''' </summary>
    Public sub New()
        MyBase.New()
    End Sub
    
    Private _DUMMY As String
    ''' <summary>
    ''' Element name and unqualified form match the other DUMMY properties in this namespace. Each
    ''' is set on its own attribute, so changing one does not change the others.
    ''' </summary>
    <XmlElement("DUMMY", form:=XmlSchemaForm.unqualified)> _
    Public Property DUMMY() As String
        Get
            DUMMY = _DUMMY
        End Get
        Set(ByVal Value As String)
            _DUMMY = Value
        End Set
    End Property
    
End Class


''' <summary>
''' Typed wrapper for RSZW_EPAR_OBJSAVECHK rows. It adds no state of its own and forwards everything
''' to the inherited list.
''' </summary>
<System.Serializable()> _
Public Class RSZW_EPAR_OBJSAVECHKTable
    Inherits com.sap.bi.et.XMLAccess.BExTable
    
    
    Public Sub new()
        MyBase.new()
    End Sub
    
    
    ''' <summary>
    ''' Must stay in step with CreateNewRow and the Item cast below, because all three name
    ''' RSZW_EPAR_OBJSAVECHK.
    ''' </summary>
    Public Function GetElementType() As Type
        Return GetType(RSZW_EPAR_OBJSAVECHK)
    End Function
    
    ''' <summary>
    ''' Returns an unattached row. Calling it twice gives two distinct objects, and neither one is
    ''' stored until it is added.
    ''' </summary>
    Public Function CreateNewRow() As Object
        Return New RSZW_EPAR_OBJSAVECHK()
    End Function
    
    ''' <summary>
    ''' The getter throws InvalidCastException when the stored element is not an
    ''' RSZW_EPAR_OBJSAVECHK.
    ''' </summary>
    Default Public Property Item(ByVal index As Integer) As RSZW_EPAR_OBJSAVECHK
        Get
            Return (CType(list(index), RSZW_EPAR_OBJSAVECHK))
        End Get
        Set(ByVal value As RSZW_EPAR_OBJSAVECHK)
            me.list(index) = value
        End Set
    End Property
    
    Public Function Add(ByVal value As RSZW_EPAR_OBJSAVECHK) As Integer
        Return (me.list.Add(value))
    End Function
    
    Public Sub Insert(ByVal index As Integer, ByVal value As RSZW_EPAR_OBJSAVECHK)
        me.list.Insert(index, value)
    End Sub
    
    ''' <summary>
    ''' The lookup is by reference, because the row class keeps Object's Equals.
    ''' </summary>
    Public Function IndexOf(ByVal value As RSZW_EPAR_OBJSAVECHK) As Integer
        Return (Me.list.IndexOf(value))
    End Function
    
    Public Function Contains(ByVal value As RSZW_EPAR_OBJSAVECHK) As Boolean
        Return (Me.list.Contains(value))
    End Function
    
    Public Sub Remove(ByVal value As RSZW_EPAR_OBJSAVECHK)
        me.list.Remove(value)
    End Sub
    
    ''' <summary>
    ''' The typed array parameter means rows can only be copied into an RSZW_EPAR_OBJSAVECHK array.
    ''' </summary>
    Public Sub CopyTo(ByVal array() As RSZW_EPAR_OBJSAVECHK, ByVal index As Integer)
        Me.list.CopyTo(array, index)
    End Sub
    
End Class


''' <summary>
''' Row class for RSZW_EPAR_OOBJGETTable. It has one String mapped to the DUMMY element.
''' </summary>
<System.Serializable()> _
Public Class RSZW_EPAR_OOBJGET


    Public sub New()
        MyBase.New()
    End Sub
    
    ''' <summary>
    ''' Starts as Nothing, so no DUMMY element is written until it is assigned.
    ''' </summary>
    Private _DUMMY As String
    <XmlElement("DUMMY", form:=XmlSchemaForm.unqualified)> _
    Public Property DUMMY() As String
        Get
            DUMMY = _DUMMY
        End Get
        Set(ByVal Value As String)
            _DUMMY = Value
        End Set
    End Property
    
End Class


''' <summary>
''' Typed wrapper for RSZW_EPAR_OOBJGET rows over the inherited list.
''' </summary>
<System.Serializable()> _
Public Class RSZW_EPAR_OOBJGETTable
    Inherits com.sap.bi.et.XMLAccess.BExTable
    
    
    Public Sub new()
        MyBase.new()
    End Sub
    
    
    ''' <summary>
    ''' Paired with CreateNewRow, and both must name RSZW_EPAR_OOBJGET.
    ''' </summary>
    Public Function GetElementType() As Type
        Return GetType(RSZW_EPAR_OOBJGET)
    End Function
    
    Public Function CreateNewRow() As Object
        Return New RSZW_EPAR_OOBJGET()
    End Function
    
    ''' <summary>
    ''' The CType cast fails for any element of another type that reaches the list.
    ''' </summary>
    Default Public Property Item(ByVal index As Integer) As RSZW_EPAR_OOBJGET
        Get
            Return (CType(list(index), RSZW_EPAR_OOBJGET))
        End Get
        Set(ByVal value As RSZW_EPAR_OOBJGET)
            me.list(index) = value
        End Set
    End Property
    
    Public Function Add(ByVal value As RSZW_EPAR_OOBJGET) As Integer
        Return (me.list.Add(value))
    End Function
    
    Public Sub Insert(ByVal index As Integer, ByVal value As RSZW_EPAR_OOBJGET)
        me.list.Insert(index, value)
    End Sub
    
    Public Function IndexOf(ByVal value As RSZW_EPAR_OOBJGET) As Integer
        Return (Me.list.IndexOf(value))
    End Function
    
    ''' <summary>
    ''' Compares by reference, so a copy with equal DUMMY text reports False.
    ''' </summary>
    Public Function Contains(ByVal value As RSZW_EPAR_OOBJGET) As Boolean
        Return (Me.list.Contains(value))
    End Function
    
    Public Sub Remove(ByVal value As RSZW_EPAR_OOBJGET)
        me.list.Remove(value)
    End Sub
    
    Public Sub CopyTo(ByVal array() As RSZW_EPAR_OOBJGET, ByVal index As Integer)
        Me.list.CopyTo(array, index)
    End Sub
    
End Class


''' <summary>
''' Row class for RSZW_EPAR_TMPLGETTable. It has two independent String properties, and no code here
''' limits their values to any fixed set, so each holds any text as given.
''' </summary>
<System.Serializable()> _
Public Class RSZW_EPAR_TMPLGET


    Public sub New()
        MyBase.New()
    End Sub
    
    ''' <summary>
    ''' Field behind CHANGE_AUTH. It is read and written only through the property below and never
    ''' checked against DISPL_AUTH.
    ''' </summary>
    Private _CHANGE_AUTH As String
    <XmlElement("CHANGE_AUTH", form:=XmlSchemaForm.unqualified)> _
    Public Property CHANGE_AUTH() As String
        Get
            CHANGE_AUTH = _CHANGE_AUTH
        End Get
        Set(ByVal Value As String)
            _CHANGE_AUTH = Value
        End Set
    End Property
    
    ''' <summary>
    ''' Field behind DISPL_AUTH. Its null, empty and non-empty states are each kept as given, and
    ''' null means the element is omitted when serialized.
    ''' </summary>
    Private _DISPL_AUTH As String
    <XmlElement("DISPL_AUTH", form:=XmlSchemaForm.unqualified)> _
    Public Property DISPL_AUTH() As String
        Get
            DISPL_AUTH = _DISPL_AUTH
        End Get
        Set(ByVal Value As String)
            _DISPL_AUTH = Value
        End Set
    End Property
    
End Class


''' <summary>
''' Typed wrapper for RSZW_EPAR_TMPLGET rows over the inherited list.
''' </summary>
<System.Serializable()> _
Public Class RSZW_EPAR_TMPLGETTable
    Inherits com.sap.bi.et.XMLAccess.BExTable
    
    
    Public Sub new()
        MyBase.new()
    End Sub
    
    
    ''' <summary>
    ''' Must name the same type as CreateNewRow and the Item cast.
    ''' </summary>
    Public Function GetElementType() As Type
        Return GetType(RSZW_EPAR_TMPLGET)
    End Function
    
    Public Function CreateNewRow() As Object
        Return New RSZW_EPAR_TMPLGET()
    End Function
    
    ''' <summary>
    ''' table(i) returns row i already cast to RSZW_EPAR_TMPLGET, so CHANGE_AUTH and DISPL_AUTH can
    ''' be read without an extra cast.
    ''' </summary>
    Default Public Property Item(ByVal index As Integer) As RSZW_EPAR_TMPLGET
        Get
            Return (CType(list(index), RSZW_EPAR_TMPLGET))
        End Get
        Set(ByVal value As RSZW_EPAR_TMPLGET)
            me.list(index) = value
        End Set
    End Property
    
    Public Function Add(ByVal value As RSZW_EPAR_TMPLGET) As Integer
        Return (me.list.Add(value))
    End Function
    
    Public Sub Insert(ByVal index As Integer, ByVal value As RSZW_EPAR_TMPLGET)
        me.list.Insert(index, value)
    End Sub
    
    Public Function IndexOf(ByVal value As RSZW_EPAR_TMPLGET) As Integer
        Return (Me.list.IndexOf(value))
    End Function
    
    ''' <summary>
    ''' Matches only the same row object, not one with equal CHANGE_AUTH and DISPL_AUTH values.
    ''' </summary>
    Public Function Contains(ByVal value As RSZW_EPAR_TMPLGET) As Boolean
        Return (Me.list.Contains(value))
    End Function
    
    Public Sub Remove(ByVal value As RSZW_EPAR_TMPLGET)
        me.list.Remove(value)
    End Sub
    
    Public Sub CopyTo(ByVal array() As RSZW_EPAR_TMPLGET, ByVal index As Integer)
        Me.list.CopyTo(array, index)
    End Sub
    
End Class


''' <summary>
''' Row class for RSZW_EPAR_TMPLINFOGETTable. TEMPLATE_EXISTS is declared as a String, not a
''' Boolean, so whatever text the XML carries is kept unchanged and nothing here converts it.
''' </summary>
<System.Serializable()> _
Public Class RSZW_EPAR_TMPLINFOGET


    Public sub New()
        MyBase.New()
    End Sub
    
    ''' <summary>
    ''' Backing field for TEMPLATE_EXISTS, which is Nothing until set.
    ''' </summary>
    Private _TEMPLATE_EXISTS As String
    <XmlElement("TEMPLATE_EXISTS", form:=XmlSchemaForm.unqualified)> _
    Public Property TEMPLATE_EXISTS() As String
        Get
            TEMPLATE_EXISTS = _TEMPLATE_EXISTS
        End Get
        Set(ByVal Value As String)
            _TEMPLATE_EXISTS = Value
        End Set
    End Property
    
End Class


''' <summary>
''' Typed wrapper for RSZW_EPAR_TMPLINFOGET rows over the inherited list.
''' </summary>
<System.Serializable()> _
Public Class RSZW_EPAR_TMPLINFOGETTable
    Inherits com.sap.bi.et.XMLAccess.BExTable
    
    
    Public Sub new()
        MyBase.new()
    End Sub
    
    
    Public Function GetElementType() As Type
        Return GetType(RSZW_EPAR_TMPLINFOGET)
    End Function
    
    ''' <summary>
    ''' Returns a row whose TEMPLATE_EXISTS is Nothing, so serializing it before the property is set
    ''' writes no TEMPLATE_EXISTS element.
    ''' </summary>
    Public Function CreateNewRow() As Object
        Return New RSZW_EPAR_TMPLINFOGET()
    End Function
    
    Default Public Property Item(ByVal index As Integer) As RSZW_EPAR_TMPLINFOGET
        Get
            Return (CType(list(index), RSZW_EPAR_TMPLINFOGET))
        End Get
        Set(ByVal value As RSZW_EPAR_TMPLINFOGET)
            me.list(index) = value
        End Set
    End Property
    
    ''' <summary>
    ''' Returns the new row's position, as the inherited list reports it.
    ''' </summary>
    Public Function Add(ByVal value As RSZW_EPAR_TMPLINFOGET) As Integer
        Return (me.list.Add(value))
    End Function
    
    Public Sub Insert(ByVal index As Integer, ByVal value As RSZW_EPAR_TMPLINFOGET)
        me.list.Insert(index, value)
    End Sub
    
    Public Function IndexOf(ByVal value As RSZW_EPAR_TMPLINFOGET) As Integer
        Return (Me.list.IndexOf(value))
    End Function
    
    Public Function Contains(ByVal value As RSZW_EPAR_TMPLINFOGET) As Boolean
        Return (Me.list.Contains(value))
    End Function
    
    Public Sub Remove(ByVal value As RSZW_EPAR_TMPLINFOGET)
        me.list.Remove(value)
    End Sub
    
    Public Sub CopyTo(ByVal array() As RSZW_EPAR_TMPLINFOGET, ByVal index As Integer)
        Me.list.CopyTo(array, index)
    End Sub
    
End Class


''' <summary>
''' Row class for RSZW_EPAR_TMPLSETTable, with the same single DUMMY element as the other DUMMY
''' rows.
''' </summary>
<System.Serializable()> _
Public Class RSZW_EPAR_TMPLSET


    Public sub New()
        MyBase.New()
    End Sub
    
    ''' <summary>
    ''' Nothing until set, which means the element is omitted on output.
    ''' </summary>
    Private _DUMMY As String
    <XmlElement("DUMMY", form:=XmlSchemaForm.unqualified)> _
    Public Property DUMMY() As String
        Get
            DUMMY = _DUMMY
        End Get
        Set(ByVal Value As String)
            _DUMMY = Value
        End Set
    End Property
    
End Class


''' <summary>
''' Typed wrapper for RSZW_EPAR_TMPLSET rows over the inherited list.
''' </summary>
<System.Serializable()> _
Public Class RSZW_EPAR_TMPLSETTable
    Inherits com.sap.bi.et.XMLAccess.BExTable
    
    
    Public Sub new()
        MyBase.new()
    End Sub
    
    
    ''' <summary>
    ''' Kept in step with CreateNewRow and the Item cast, because all of them name
    ''' RSZW_EPAR_TMPLSET.
    ''' </summary>
    Public Function GetElementType() As Type
        Return GetType(RSZW_EPAR_TMPLSET)
    End Function
    
    Public Function CreateNewRow() As Object
        Return New RSZW_EPAR_TMPLSET()
    End Function
    
    Default Public Property Item(ByVal index As Integer) As RSZW_EPAR_TMPLSET
        Get
            Return (CType(list(index), RSZW_EPAR_TMPLSET))
        End Get
        Set(ByVal value As RSZW_EPAR_TMPLSET)
            me.list(index) = value
        End Set
    End Property
    
    Public Function Add(ByVal value As RSZW_EPAR_TMPLSET) As Integer
        Return (me.list.Add(value))
    End Function
    
    Public Sub Insert(ByVal index As Integer, ByVal value As RSZW_EPAR_TMPLSET)
        me.list.Insert(index, value)
    End Sub
    
    Public Function IndexOf(ByVal value As RSZW_EPAR_TMPLSET) As Integer
        Return (Me.list.IndexOf(value))
    End Function
    
    Public Function Contains(ByVal value As RSZW_EPAR_TMPLSET) As Boolean
        Return (Me.list.Contains(value))
    End Function
    
    ''' <summary>
    ''' Removes the matching row object by reference and leaves equal-looking rows in place.
    ''' </summary>
    Public Sub Remove(ByVal value As RSZW_EPAR_TMPLSET)
        me.list.Remove(value)
    End Sub
    
    Public Sub CopyTo(ByVal array() As RSZW_EPAR_TMPLSET, ByVal index As Integer)
        Me.list.CopyTo(array, index)
    End Sub
    
End Class


''' <summary>
''' Row class for RSZW_FILTERTable. It has five String properties. No code here relates LOW to HIGH,
''' compares them, or checks FILTOP, so the validity and order of these values are left to whoever
''' fills the row.
''' </summary>
<System.Serializable()> _
Public Class RSZW_FILTER


    Public sub New()
        MyBase.New()
    End Sub
    
    ''' <summary>
    ''' Field behind FILTOBJNAME. No check is made against FILTATTRNAME.
    ''' </summary>
    Private _FILTOBJNAME As String
    <XmlElement("FILTOBJNAME", form:=XmlSchemaForm.unqualified)> _
    Public Property FILTOBJNAME() As String
        Get
            FILTOBJNAME = _FILTOBJNAME
        End Get
        Set(ByVal Value As String)
            _FILTOBJNAME = Value
        End Set
    End Property
    
    Private _FILTATTRNAME As String
    <XmlElement("FILTATTRNAME", form:=XmlSchemaForm.unqualified)> _
    Public Property FILTATTRNAME() As String
        Get
            FILTATTRNAME = _FILTATTRNAME
        End Get
        Set(ByVal Value As String)
            _FILTATTRNAME = Value
        End Set
    End Property
    
    ''' <summary>
    ''' Field behind FILTOP. It is kept as free text with no enumeration applied.
    ''' </summary>
    Private _FILTOP As String
    <XmlElement("FILTOP", form:=XmlSchemaForm.unqualified)> _
    Public Property FILTOP() As String
        Get
            FILTOP = _FILTOP
        End Get
        Set(ByVal Value As String)
            _FILTOP = Value
        End Set
    End Property
    
    ''' <summary>
    ''' LOW and HIGH are independent strings. A row with LOW set and HIGH left as Nothing serializes
    ''' only the LOW element.
    ''' </summary>
    Private _LOW As String
    <XmlElement("LOW", form:=XmlSchemaForm.unqualified)> _
    Public Property LOW() As String
        Get
            LOW = _LOW
        End Get
        Set(ByVal Value As String)
            _LOW = Value
        End Set
    End Property
    
    ''' <summary>
    ''' HIGH is stored exactly as given. Because both values are strings, any comparison with LOW
    ''' would be up to the reader, not this class.
    ''' </summary>
    Private _HIGH As String
    <XmlElement("HIGH", form:=XmlSchemaForm.unqualified)> _
    Public Property HIGH() As String
        Get
            HIGH = _HIGH
        End Get
        Set(ByVal Value As String)
            _HIGH = Value
        End Set
    End Property
    
End Class


''' <summary>
''' Typed wrapper for RSZW_FILTER rows over the inherited list.
''' </summary>
<System.Serializable()> _
Public Class RSZW_FILTERTable
    Inherits com.sap.bi.et.XMLAccess.BExTable
    
    
    Public Sub new()
        MyBase.new()
    End Sub
    
    
    Public Function GetElementType() As Type
        Return GetType(RSZW_FILTER)
    End Function
    
    ''' <summary>
    ''' Returns a filter whose five properties are all Nothing, so it serializes with none of their
    ''' elements until they are set.
    ''' </summary>
    Public Function CreateNewRow() As Object
        Return New RSZW_FILTER()
    End Function
    
    Default Public Property Item(ByVal index As Integer) As RSZW_FILTER
        Get
            Return (CType(list(index), RSZW_FILTER))
        End Get
        Set(ByVal value As RSZW_FILTER)
            me.list(index) = value
        End Set
    End Property
    
    Public Function Add(ByVal value As RSZW_FILTER) As Integer
        Return (me.list.Add(value))
    End Function
    
    Public Sub Insert(ByVal index As Integer, ByVal value As RSZW_FILTER)
        me.list.Insert(index, value)
    End Sub
    
    ''' <summary>
    ''' Two filter objects with the same five values are still different entries here, because the
    ''' lookup is by reference.
    ''' </summary>
    Public Function IndexOf(ByVal value As RSZW_FILTER) As Integer
        Return (Me.list.IndexOf(value))
    End Function
    
    Public Function Contains(ByVal value As RSZW_FILTER) As Boolean
        Return (Me.list.Contains(value))
    End Function
    
    Public Sub Remove(ByVal value As RSZW_FILTER)
        me.list.Remove(value)
    End Sub
    
    ''' <summary>
    ''' Copies only references, so a row edited through the array is also edited in the table.
    ''' </summary>
    Public Sub CopyTo(ByVal array() As RSZW_FILTER, ByVal index As Integer)
        Me.list.CopyTo(array, index)
    End Sub
    
End Class


''' <summary>
''' Row class for RSZW_IPAR_ESCAPETable. It stores STRVALUE as given and does no escaping of its
''' own; when XmlSerializer writes the value, it escapes XML special characters such as &lt; and
''' &amp; in the text.
''' </summary>
<System.Serializable()> _
Public Class RSZW_IPAR_ESCAPE


    Public sub New()
        MyBase.New()
    End Sub
    
    ''' <summary>
    ''' Backing field for STRVALUE, which is Nothing until set.
    ''' </summary>
    Private _STRVALUE As String
    <XmlElement("STRVALUE", form:=XmlSchemaForm.unqualified)> _
    Public Property STRVALUE() As String
        Get
            STRVALUE = _STRVALUE
        End Get
        Set(ByVal Value As String)
            _STRVALUE = Value
        End Set
    End Property
    
End Class


''' <summary>
''' Typed wrapper for RSZW_IPAR_ESCAPE rows over the inherited list.
''' </summary>
<System.Serializable()> _
Public Class RSZW_IPAR_ESCAPETable
    Inherits com.sap.bi.et.XMLAccess.BExTable
    
    
    Public Sub new()
        MyBase.new()
    End Sub
    
    
    Public Function GetElementType() As Type
        Return GetType(RSZW_IPAR_ESCAPE)
    End Function
    
    Public Function CreateNewRow() As Object
        Return New RSZW_IPAR_ESCAPE()
    End Function
    
    ''' <summary>
    ''' The default property's getter casts to RSZW_IPAR_ESCAPE and throws if the stored element is
    ''' of another type.
    ''' </summary>
    Default Public Property Item(ByVal index As Integer) As RSZW_IPAR_ESCAPE
        Get
            Return (CType(list(index), RSZW_IPAR_ESCAPE))
        End Get
        Set(ByVal value As RSZW_IPAR_ESCAPE)
            me.list(index) = value
        End Set
    End Property
    
    Public Function Add(ByVal value As RSZW_IPAR_ESCAPE) As Integer
        Return (me.list.Add(value))
    End Function
    
    Public Sub Insert(ByVal index As Integer, ByVal value As RSZW_IPAR_ESCAPE)
        me.list.Insert(index, value)
    End Sub
    
    Public Function IndexOf(ByVal value As RSZW_IPAR_ESCAPE) As Integer
        Return (Me.list.IndexOf(value))
    End Function
    
    Public Function Contains(ByVal value As RSZW_IPAR_ESCAPE) As Boolean
        Return (Me.list.Contains(value))
    End Function
    
    Public Sub Remove(ByVal value As RSZW_IPAR_ESCAPE)
        me.list.Remove(value)
    End Sub
    
    Public Sub CopyTo(ByVal array() As RSZW_IPAR_ESCAPE, ByVal index As Integer)
        Me.list.CopyTo(array, index)
    End Sub
    
End Class


''' <summary>
''' Row class for RSZW_IPAR_ITEMGETTable. It has two independent String properties, ITEMID and
''' ENQUEUE_MODE.
''' </summary>
<System.Serializable()> _
Public Class RSZW_IPAR_ITEMGET


    Public sub New()
        MyBase.New()
    End Sub
    
    Private _ITEMID As String
    <XmlElement("ITEMID", form:=XmlSchemaForm.unqualified)> _
    Public Property ITEMID() As String
        Get
            ITEMID = _ITEMID
        End Get
        Set(ByVal Value As String)
            _ITEMID = Value
        End Set
    End Property
    
    ''' <summary>
    ''' ENQUEUE_MODE is a separate String field in each row class that declares it. Values set here
    ''' are not shared with RSZW_IPAR_ITEMSET or RSZW_IPAR_OBJENQUEUE.
    ''' </summary>
    Private _ENQUEUE_MODE As String
    <XmlElement("ENQUEUE_MODE", form:=XmlSchemaForm.unqualified)> _
    Public Property ENQUEUE_MODE() As String
        Get
            ENQUEUE_MODE = _ENQUEUE_MODE
        End Get
        Set(ByVal Value As String)
            _ENQUEUE_MODE = Value
        End Set
    End Property
    
End Class


''' <summary>
''' Typed wrapper for RSZW_IPAR_ITEMGET rows over the inherited list.
''' </summary>
<System.Serializable()> _
Public Class RSZW_IPAR_ITEMGETTable
    Inherits com.sap.bi.et.XMLAccess.BExTable
    
    
    Public Sub new()
        MyBase.new()
    End Sub
    
    
    ''' <summary>
    ''' Paired with CreateNewRow, and both name RSZW_IPAR_ITEMGET.
    ''' </summary>
    Public Function GetElementType() As Type
        Return GetType(RSZW_IPAR_ITEMGET)
    End Function
    
    Public Function CreateNewRow() As Object
        Return New RSZW_IPAR_ITEMGET()
    End Function
    
    Default Public Property Item(ByVal index As Integer) As RSZW_IPAR_ITEMGET
        Get
            Return (CType(list(index), RSZW_IPAR_ITEMGET))
        End Get
        Set(ByVal value As RSZW_IPAR_ITEMGET)
            me.list(index) = value
        End Set
    End Property
    
    Public Function Add(ByVal value As RSZW_IPAR_ITEMGET) As Integer
        Return (me.list.Add(value))
    End Function
    
    Public Sub Insert(ByVal index As Integer, ByVal value As RSZW_IPAR_ITEMGET)
        me.list.Insert(index, value)
    End Sub
    
    Public Function IndexOf(ByVal value As RSZW_IPAR_ITEMGET) As Integer
        Return (Me.list.IndexOf(value))
    End Function
    
    ''' <summary>
    ''' Matches only the same row object, not another row with equal ITEMID and ENQUEUE_MODE.
    ''' </summary>
    Public Function Contains(ByVal value As RSZW_IPAR_ITEMGET) As Boolean
        Return (Me.list.Contains(value))
    End Function
    
    Public Sub Remove(ByVal value As RSZW_IPAR_ITEMGET)
        me.list.Remove(value)
    End Sub
    
    Public Sub CopyTo(ByVal array() As RSZW_IPAR_ITEMGET, ByVal index As Integer)
        Me.list.CopyTo(array, index)
    End Sub
    
End Class


''' <summary>
''' Row class for RSZW_IPAR_ITEMSETTable. It holds four String properties, and none of them is
''' checked against the others, so a row may carry both DEQUEUE_MODE and ENQUEUE_MODE or neither.
''' </summary>
<System.Serializable()> _
Public Class RSZW_IPAR_ITEMSET


    Public sub New()
        MyBase.New()
    End Sub
    
    Private _ITEMID As String
    <XmlElement("ITEMID", form:=XmlSchemaForm.unqualified)> _
    Public Property ITEMID() As String
        Get
            ITEMID = _ITEMID
        End Get
        Set(ByVal Value As String)
            _ITEMID = Value
        End Set
    End Property
    
    ''' <summary>
    ''' IS_NEW is text, not a Boolean, and is passed through unchanged.
    ''' </summary>
    Private _IS_NEW As String
    <XmlElement("IS_NEW", form:=XmlSchemaForm.unqualified)> _
    Public Property IS_NEW() As String
        Get
            IS_NEW = _IS_NEW
        End Get
        Set(ByVal Value As String)
            _IS_NEW = Value
        End Set
    End Property
    
    Private _DEQUEUE_MODE As String
    <XmlElement("DEQUEUE_MODE", form:=XmlSchemaForm.unqualified)> _
    Public Property DEQUEUE_MODE() As String
        Get
            DEQUEUE_MODE = _DEQUEUE_MODE
        End Get
        Set(ByVal Value As String)
            _DEQUEUE_MODE = Value
        End Set
    End Property
    
    Private _ENQUEUE_MODE As String
    <XmlElement("ENQUEUE_MODE", form:=XmlSchemaForm.unqualified)> _
    Public Property ENQUEUE_MODE() As String
        Get
            ENQUEUE_MODE = _ENQUEUE_MODE
        End Get
        Set(ByVal Value As String)
            _ENQUEUE_MODE = Value
        End Set
    End Property
    
End Class


''' <summary>
''' Typed wrapper for RSZW_IPAR_ITEMSET rows over the inherited list.
''' </summary>
<System.Serializable()> _
Public Class RSZW_IPAR_ITEMSETTable
    Inherits com.sap.bi.et.XMLAccess.BExTable
    
    
    Public Sub new()
        MyBase.new()
    End Sub
    
    
    Public Function GetElementType() As Type
        Return GetType(RSZW_IPAR_ITEMSET)
    End Function
    
    ''' <summary>
    ''' Returns a row with all four properties set to Nothing, and the row is not stored yet.
    ''' </summary>
    Public Function CreateNewRow() As Object
        Return New RSZW_IPAR_ITEMSET()
    End Function
    
    Default Public Property Item(ByVal index As Integer) As RSZW_IPAR_ITEMSET
        Get
            Return (CType(list(index), RSZW_IPAR_ITEMSET))
        End Get
        Set(ByVal value As RSZW_IPAR_ITEMSET)
            me.list(index) = value
        End Set
    End Property
    
    Public Function Add(ByVal value As RSZW_IPAR_ITEMSET) As Integer
        Return (me.list.Add(value))
    End Function
    
    ''' <summary>
    ''' Places the row at index, and rows from that index onward move back by one under the IList
    ''' contract.
    ''' </summary>
    Public Sub Insert(ByVal index As Integer, ByVal value As RSZW_IPAR_ITEMSET)
        me.list.Insert(index, value)
    End Sub
    
    Public Function IndexOf(ByVal value As RSZW_IPAR_ITEMSET) As Integer
        Return (Me.list.IndexOf(value))
    End Function
    
    Public Function Contains(ByVal value As RSZW_IPAR_ITEMSET) As Boolean
        Return (Me.list.Contains(value))
    End Function
    
    Public Sub Remove(ByVal value As RSZW_IPAR_ITEMSET)
        me.list.Remove(value)
    End Sub
    
    Public Sub CopyTo(ByVal array() As RSZW_IPAR_ITEMSET, ByVal index As Integer)
        Me.list.CopyTo(array, index)
    End Sub
    
End Class


''' <summary>
''' Row class for RSZW_IPAR_OBJDELETETable. It has two String properties, OBJID and OBJTYPE.
''' </summary>
<System.Serializable()> _
Public Class RSZW_IPAR_OBJDELETE


    Public sub New()
        MyBase.New()
    End Sub
    
    Private _OBJID As String
    <XmlElement("OBJID", form:=XmlSchemaForm.unqualified)> _
    Public Property OBJID() As String
        Get
            OBJID = _OBJID
        End Get
        Set(ByVal Value As String)
            _OBJID = Value
        End Set
    End Property
    
    ''' <summary>
    ''' OBJTYPE is free text with no link to OBJID enforced here.
    ''' </summary>
    Private _OBJTYPE As String
    <XmlElement("OBJTYPE", form:=XmlSchemaForm.unqualified)> _
    Public Property OBJTYPE() As String
        Get
            OBJTYPE = _OBJTYPE
        End Get
        Set(ByVal Value As String)
            _OBJTYPE = Value
        End Set
    End Property
    
End Class


''' <summary>
''' Typed wrapper for RSZW_IPAR_OBJDELETE rows over the inherited list.
''' </summary>
<System.Serializable()> _
Public Class RSZW_IPAR_OBJDELETETable
    Inherits com.sap.bi.et.XMLAccess.BExTable
    
    
    Public Sub new()
        MyBase.new()
    End Sub
    
    
    ''' <summary>
    ''' Must name the same type as CreateNewRow and the Item cast.
    ''' </summary>
    Public Function GetElementType() As Type
        Return GetType(RSZW_IPAR_OBJDELETE)
    End Function
    
    Public Function CreateNewRow() As Object
        Return New RSZW_IPAR_OBJDELETE()
    End Function
    
    Default Public Property Item(ByVal index As Integer) As RSZW_IPAR_OBJDELETE
        Get
            Return (CType(list(index), RSZW_IPAR_OBJDELETE))
        End Get
        Set(ByVal value As RSZW_IPAR_OBJDELETE)
            me.list(index) = value
        End Set
    End Property
    
    Public Function Add(ByVal value As RSZW_IPAR_OBJDELETE) As Integer
        Return (me.list.Add(value))
    End Function
    
    Public Sub Insert(ByVal index As Integer, ByVal value As RSZW_IPAR_OBJDELETE)
        me.list.Insert(index, value)
    End Sub
    
    Public Function IndexOf(ByVal value As RSZW_IPAR_OBJDELETE) As Integer
        Return (Me.list.IndexOf(value))
    End Function
    
    ''' <summary>
    ''' Compares by reference, so two rows with the same OBJID and OBJTYPE are treated as different
    ''' rows.
    ''' </summary>
    Public Function Contains(ByVal value As RSZW_IPAR_OBJDELETE) As Boolean
        Return (Me.list.Contains(value))
    End Function
    
    Public Sub Remove(ByVal value As RSZW_IPAR_OBJDELETE)
        me.list.Remove(value)
    End Sub
    
    Public Sub CopyTo(ByVal array() As RSZW_IPAR_OBJDELETE, ByVal index As Integer)
        Me.list.CopyTo(array, index)
    End Sub
    
End Class


''' <summary>
''' Row class for RSZW_IPAR_OBJDEQUEUETable. It has the same OBJID and OBJTYPE elements as
''' RSZW_IPAR_OBJDELETE plus a DEQUEUE_MODE String, but the two classes are unrelated types.
''' </summary>
<System.Serializable()> _
Public Class RSZW_IPAR_OBJDEQUEUE


    Public sub New()
        MyBase.New()
    End Sub
    
    Private _OBJID As String
    <XmlElement("OBJID", form:=XmlSchemaForm.unqualified)> _
    Public Property OBJID() As String
        Get
            OBJID = _OBJID
        End Get
        Set(ByVal Value As String)
            _OBJID = Value
        End Set
    End Property
    
    Private _OBJTYPE As String
    <XmlElement("OBJTYPE", form:=XmlSchemaForm.unqualified)> _
    Public Property OBJTYPE() As String
        Get
            OBJTYPE = _OBJTYPE
        End Get
        Set(ByVal Value As String)
            _OBJTYPE = Value
        End Set
    End Property
    
    ''' <summary>
    ''' DEQUEUE_MODE is Nothing until set, and null means the element is left out of the XML.
    ''' </summary>
    Private _DEQUEUE_MODE As String
    <XmlElement("DEQUEUE_MODE", form:=XmlSchemaForm.unqualified)> _
    Public Property DEQUEUE_MODE() As String
        Get
            DEQUEUE_MODE = _DEQUEUE_MODE
        End Get
        Set(ByVal Value As String)
            _DEQUEUE_MODE = Value
        End Set
    End Property
    
End Class


''' <summary>
''' Typed wrapper for RSZW_IPAR_OBJDEQUEUE rows over the inherited list.
''' </summary>
<System.Serializable()> _
Public Class RSZW_IPAR_OBJDEQUEUETable
    Inherits com.sap.bi.et.XMLAccess.BExTable
    
    
    Public Sub new()
        MyBase.new()
    End Sub
    
    
    Public Function GetElementType() As Type
        Return GetType(RSZW_IPAR_OBJDEQUEUE)
    End Function
    
    Public Function CreateNewRow() As Object
        Return New RSZW_IPAR_OBJDEQUEUE()
    End Function
    
    ''' <summary>
    ''' table(i) casts to RSZW_IPAR_OBJDEQUEUE and throws InvalidCastException for an element of any
    ''' other type.
    ''' </summary>
    Default Public Property Item(ByVal index As Integer) As RSZW_IPAR_OBJDEQUEUE
        Get
            Return (CType(list(index), RSZW_IPAR_OBJDEQUEUE))
        End Get
        Set(ByVal value As RSZW_IPAR_OBJDEQUEUE)
            me.list(index) = value
        End Set
    End Property
    
    Public Function Add(ByVal value As RSZW_IPAR_OBJDEQUEUE) As Integer
        Return (me.list.Add(value))
    End Function
    
    Public Sub Insert(ByVal index As Integer, ByVal value As RSZW_IPAR_OBJDEQUEUE)
        me.list.Insert(index, value)
    End Sub
    
    Public Function IndexOf(ByVal value As RSZW_IPAR_OBJDEQUEUE) As Integer
        Return (Me.list.IndexOf(value))
    End Function
    
    Public Function Contains(ByVal value As RSZW_IPAR_OBJDEQUEUE) As Boolean
        Return (Me.list.Contains(value))
    End Function
    
    ''' <summary>
    ''' Removes the given object by reference, and a row that is not present leaves the table
    ''' unchanged under the IList contract.
    ''' </summary>
    Public Sub Remove(ByVal value As RSZW_IPAR_OBJDEQUEUE)
        me.list.Remove(value)
    End Sub
    
    Public Sub CopyTo(ByVal array() As RSZW_IPAR_OBJDEQUEUE, ByVal index As Integer)
        Me.list.CopyTo(array, index)
    End Sub
    
End Class


''' <summary>
''' Row class for RSZW_IPAR_OBJENQUEUETable. It has OBJID, OBJTYPE and an ENQUEUE_MODE String.
''' </summary>
<System.Serializable()> _
Public Class RSZW_IPAR_OBJENQUEUE


    Public sub New()
        MyBase.New()
    End Sub
    
    Private _OBJID As String
    <XmlElement("OBJID", form:=XmlSchemaForm.unqualified)> _
    Public Property OBJID() As String
        Get
            OBJID = _OBJID
        End Get
        Set(ByVal Value As String)
            _OBJID = Value
        End Set
    End Property
    
    Private _OBJTYPE As String
    <XmlElement("OBJTYPE", form:=XmlSchemaForm.unqualified)> _
    Public Property OBJTYPE() As String
        Get
            OBJTYPE = _OBJTYPE
        End Get
        Set(ByVal Value As String)
            _OBJTYPE = Value
        End Set
    End Property
    
    ''' <summary>
    ''' Independent of the ENQUEUE_MODE fields in the item row classes, because each class keeps its
    ''' own copy.
    ''' </summary>
    Private _ENQUEUE_MODE As String
    <XmlElement("ENQUEUE_MODE", form:=XmlSchemaForm.unqualified)> _
    Public Property ENQUEUE_MODE() As String
        Get
            ENQUEUE_MODE = _ENQUEUE_MODE
        End Get
        Set(ByVal Value As String)
            _ENQUEUE_MODE = Value
        End Set
    End Property
    
End Class


''' <summary>
''' Typed wrapper for RSZW_IPAR_OBJENQUEUE rows over the inherited list.
''' </summary>
<System.Serializable()> _
Public Class RSZW_IPAR_OBJENQUEUETable
    Inherits com.sap.bi.et.XMLAccess.BExTable
    
    
    Public Sub new()
        MyBase.new()
    End Sub
    
    
    Public Function GetElementType() As Type
        Return GetType(RSZW_IPAR_OBJENQUEUE)
    End Function
    
    ''' <summary>
    ''' Returns an empty, unattached RSZW_IPAR_OBJENQUEUE, which must be added before the table
    ''' holds it.
    ''' </summary>
    Public Function CreateNewRow() As Object
        Return New RSZW_IPAR_OBJENQUEUE()
    End Function
    
    Default Public Property Item(ByVal index As Integer) As RSZW_IPAR_OBJENQUEUE
        Get
            Return (CType(list(index), RSZW_IPAR_OBJENQUEUE))
        End Get
        Set(ByVal value As RSZW_IPAR_OBJENQUEUE)
            me.list(index) = value
        End Set
    End Property
    
    Public Function Add(ByVal value As RSZW_IPAR_OBJENQUEUE) As Integer
        Return (me.list.Add(value))
    End Function
    
    Public Sub Insert(ByVal index As Integer, ByVal value As RSZW_IPAR_OBJENQUEUE)
        me.list.Insert(index, value)
    End Sub
    
    Public Function IndexOf(ByVal value As RSZW_IPAR_OBJENQUEUE) As Integer
        Return (Me.list.IndexOf(value))
    End Function
    
    ''' <summary>
    ''' Finds only the identical row object, because the row class keeps Object's Equals.
    ''' </summary>
    Public Function Contains(ByVal value As RSZW_IPAR_OBJENQUEUE) As Boolean
        Return (Me.list.Contains(value))
    End Function
    
    Public Sub Remove(ByVal value As RSZW_IPAR_OBJENQUEUE)
        me.list.Remove(value)
    End Sub
    
    Public Sub CopyTo(ByVal array() As RSZW_IPAR_OBJENQUEUE, ByVal index As Integer)
        Me.list.CopyTo(array, index)
    End Sub
    
End Class


''' <summary>
''' Row class for RSZW_IPAR_OBJSAVECHKTable. It has five String properties, and it is the only OBJ
''' row here that also carries OBJTEXT, FOLDERID and IS_NEW.
''' </summary>
<System.Serializable()> _
Public Class RSZW_IPAR_OBJSAVECHK


    Public sub New()
        MyBase.New()
    End Sub
    
    Private _OBJTYPE As String
    <XmlElement("OBJTYPE", form:=XmlSchemaForm.unqualified)> _
    Public Property OBJTYPE() As String
        Get
            OBJTYPE = _OBJTYPE
        End Get
        Set(ByVal Value As String)
            _OBJTYPE = Value
        End Set
    End Property
    
    Private _OBJID As String
    <XmlElement("OBJID", form:=XmlSchemaForm.unqualified)> _
    Public Property OBJID() As String
        Get
            OBJID = _OBJID
        End Get
        Set(ByVal Value As String)
            _OBJID = Value
        End Set
    End Property
    
    ''' <summary>
    ''' OBJTEXT is stored as given. When it is written, XmlSerializer escapes any XML special
    ''' characters it contains.
    ''' </summary>
    Private _OBJTEXT As String
    <XmlElement("OBJTEXT", form:=XmlSchemaForm.unqualified)> _
    Public Property OBJTEXT() As String
        Get
            OBJTEXT = _OBJTEXT
        End Get
        Set(ByVal Value As String)
            _OBJTEXT = Value
        End Set
    End Property
    
    ''' <summary>
    ''' FOLDERID is a plain String with no format or existence check made here.
    ''' </summary>
    Private _FOLDERID As String
    <XmlElement("FOLDERID", form:=XmlSchemaForm.unqualified)> _
    Public Property FOLDERID() As String
        Get
            FOLDERID = _FOLDERID
        End Get
        Set(ByVal Value As String)
            _FOLDERID = Value
        End Set
    End Property
    
    ''' <summary>
    ''' IS_NEW is text, the same as in RSZW_IPAR_ITEMSET, and is never converted to a Boolean.
    ''' </summary>
    Private _IS_NEW As String
    <XmlElement("IS_NEW", form:=XmlSchemaForm.unqualified)> _
    Public Property IS_NEW() As String
        Get
            IS_NEW = _IS_NEW
        End Get
        Set(ByVal Value As String)
            _IS_NEW = Value
        End Set
    End Property
    
End Class


''' <summary>
''' Typed wrapper for RSZW_IPAR_OBJSAVECHK rows over the inherited list.
''' </summary>
<System.Serializable()> _
Public Class RSZW_IPAR_OBJSAVECHKTable
    Inherits com.sap.bi.et.XMLAccess.BExTable
    
    
    Public Sub new()
        MyBase.new()
    End Sub
    
    
    ''' <summary>
    ''' Must stay in step with CreateNewRow and the Item cast, because all three name
    ''' RSZW_IPAR_OBJSAVECHK.
    ''' </summary>
    Public Function GetElementType() As Type
        Return GetType(RSZW_IPAR_OBJSAVECHK)
    End Function
    
    Public Function CreateNewRow() As Object
        Return New RSZW_IPAR_OBJSAVECHK()
    End Function
    
    Default Public Property Item(ByVal index As Integer) As RSZW_IPAR_OBJSAVECHK
        Get
            Return (CType(list(index), RSZW_IPAR_OBJSAVECHK))
        End Get
        Set(ByVal value As RSZW_IPAR_OBJSAVECHK)
            me.list(index) = value
        End Set
    End Property
    
    ''' <summary>
    ''' Returns the position that the inherited list reports for the newly added row.
    ''' </summary>
    Public Function Add(ByVal value As RSZW_IPAR_OBJSAVECHK) As Integer
        Return (me.list.Add(value))
    End Function
    
    Public Sub Insert(ByVal index As Integer, ByVal value As RSZW_IPAR_OBJSAVECHK)
        me.list.Insert(index, value)
    End Sub
    
    Public Function IndexOf(ByVal value As RSZW_IPAR_OBJSAVECHK) As Integer
        Return (Me.list.IndexOf(value))
    End Function
    
    Public Function Contains(ByVal value As RSZW_IPAR_OBJSAVECHK) As Boolean
        Return (Me.list.Contains(value))
    End Function
    
    Public Sub Remove(ByVal value As RSZW_IPAR_OBJSAVECHK)
        me.list.Remove(value)
    End Sub
    
    ''' <summary>
    ''' Copies row references into array from position index onward, and the array must be long
    ''' enough to hold them all.
    ''' </summary>
    Public Sub CopyTo(ByVal array() As RSZW_IPAR_OBJSAVECHK, ByVal index As Integer)
        Me.list.CopyTo(array, index)
    End Sub
    
End Class


End Namespace
