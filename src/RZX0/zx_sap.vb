' Holds pairs of classes for XML and binary data exchange. In each pair, a row class keeps string
' properties mapped one-to-one to XML elements. Its matching table class derives from BExTable and
' wraps the inherited List with members typed to that row. A caller obtains a row from
' CreateNewRow or New, fills its properties, and places it with Add or Insert; reads go back
' through the typed Item indexer. Each table works only on its own inherited List, and no state is
' shared between classes.
Namespace com.sap.bi.et.Communication.RZX0

''' <summary>
''' Typed table for RSZX_CHAVLKEYTEXT rows, whose class is defined outside this namespace block.
''' Like every table here, it adds no storage of its own; each member forwards to the List inherited
''' through BExTable.
''' </summary>
Public Class RSZX_CHAVLKEYTEXTTable
    Inherits BExTable

    ''' <summary>
    ''' Reports the row type, so code holding only the table can discover what element it carries.
    ''' It must stay in step with the casts in Item and with CreateNewRow, or rows built from this
    ''' type could fail the getter's cast.
    ''' </summary>
    Public Function GetElementType() As System.Type
        Return GetType(RSZX_CHAVLKEYTEXT)
    End Function

    ''' <summary>
    ''' Builds a fresh, empty row but does not add it. The caller must pass it to Add or Insert for
    ''' the table to hold it. The return type is Object, so callers that know the table's type cast
    ''' it back themselves.
    ''' </summary>
    Public Function CreateNewRow() As Object
        Return New RSZX_CHAVLKEYTEXT
    End Function

    ''' <summary>
    ''' Shadows hides any base member named Item by name. Code that reaches this table through a
    ''' BExTable-typed reference calls the base member, not this typed indexer, so a typed access
    ''' needs a reference of this class's type.
    ''' </summary>
    Default Public Shadows Property Item(ByVal index As Integer) As RSZX_CHAVLKEYTEXT
        Get
            ' Casts the stored element back to the row type. A Nothing element comes back as
            ' Nothing, while an element of any other type makes CType throw InvalidCastException.
            Return CType(List(index), RSZX_CHAVLKEYTEXT)
        End Get
        Set(ByVal value As RSZX_CHAVLKEYTEXT)
            ' Replaces the row at index without shifting the others. The index must lie between 0
            ' and Count minus one; unlike Insert, it cannot be used to append.
            List(index) = value
        End Set
    End Property

    ''' <summary>
    ''' Returns the position the row landed at, per the IList contract. On an empty table, the first
    ''' Add returns 0 and the next returns 1.
    ''' </summary>
    Public Function Add(ByVal value As RSZX_CHAVLKEYTEXT) As Integer
        Return List.Add(value)
    End Function

    ''' <summary>
    ''' Shifts the row at index and all later rows up by one. With rows A, B, calling Insert(1, C)
    ''' gives A, C, B. Passing index equal to Count appends at the end.
    ''' </summary>
    Public Sub Insert(ByVal index As Integer, ByVal value As RSZX_CHAVLKEYTEXT)
        List.Insert(index, value)
    End Sub

    ''' <summary>
    ''' Returns the zero-based position of the first match, or -1 when the row is not present.
    ''' Matching uses the row type's Equals.
    ''' </summary>
    Public Function IndexOf(ByVal value As RSZX_CHAVLKEYTEXT) As Integer
        Return List.IndexOf(value)
    End Function

    ''' <summary>
    ''' True when IndexOf would find the row. This is useful before Remove, so only present rows are
    ''' handed to it.
    ''' </summary>
    Public Function Contains(ByVal value As RSZX_CHAVLKEYTEXT) As Boolean
        Return List.Contains(value)
    End Function

    ''' <summary>
    ''' Removes only the first matching row; any later duplicates of the same reference stay in the
    ''' table.
    ''' </summary>
    Public Sub Remove(ByVal value As RSZX_CHAVLKEYTEXT)
        List.Remove(value)
    End Sub

    ''' <summary>
    ''' Copies rows in table order into array, starting at array position index. The array needs
    ''' room for Count elements from that position onward.
    ''' </summary>
    Public Sub CopyTo(ByVal array() As RSZX_CHAVLKEYTEXT, ByVal index As Integer)
        List.CopyTo(array, index)
    End Sub

End Class

''' <summary>
''' Single-property row carrying one string, DUMMY. Serializable lets the runtime's binary formatter
''' persist its private field.
''' </summary>
<Serializable()> _
Public Class RSZX_EPAR_BDN_LAUNCH
    ''' <summary>
    ''' Starts as Nothing. XmlSerializer then omits the DUMMY element entirely, rather than writing
    ''' an empty one.
    ''' </summary>
    Private _DUMMY As String

    ''' <summary>
    ''' Fixes the XML element name to DUMMY, independent of the property's name, and writes it
    ''' without a namespace prefix. Renaming the property leaves the XML unchanged, but editing this
    ''' string breaks readers expecting the old element.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute("DUMMY", Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)> _
    Public Property DUMMY() As String
        Get
            Return _DUMMY
        End Get
        Set(ByVal value As String)
            _DUMMY = value
        End Set
    End Property
End Class


''' <summary>
''' Typed table for RSZX_EPAR_BDN_LAUNCH rows. Unlike the later tables it carries no Serializable
''' attribute of its own, so binary serialization of an instance relies on whether the runtime
''' accepts the type.
''' </summary>
Public Class RSZX_EPAR_BDN_LAUNCHTable
    Inherits BExTable

    ''' <summary>
    ''' Must name the same type that CreateNewRow builds and Item casts to, so generic code that
    ''' creates rows from this type produces rows the indexer accepts.
    ''' </summary>
    Public Function GetElementType() As System.Type
        Return GetType(RSZX_EPAR_BDN_LAUNCH)
    End Function

    ''' <summary>
    ''' The returned row has DUMMY set to Nothing until the caller assigns it.
    ''' </summary>
    Public Function CreateNewRow() As Object
        Return New RSZX_EPAR_BDN_LAUNCH
    End Function

    Default Public Shadows Property Item(ByVal index As Integer) As RSZX_EPAR_BDN_LAUNCH
        Get
            ' A stored Nothing comes back as Nothing. An element of a type other than
            ' RSZX_EPAR_BDN_LAUNCH raises InvalidCastException here, not when it was stored.
            Return CType(List(index), RSZX_EPAR_BDN_LAUNCH)
        End Get
        Set(ByVal value As RSZX_EPAR_BDN_LAUNCH)
            ' Overwrites the slot in place, so Count stays the same.
            List(index) = value
        End Set
    End Property

    Public Function Add(ByVal value As RSZX_EPAR_BDN_LAUNCH) As Integer
        ' The returned index stays valid only until an Insert or Remove at or before it shifts the
        ' rows.
        Return List.Add(value)
    End Function

    Public Sub Insert(ByVal index As Integer, ByVal value As RSZX_EPAR_BDN_LAUNCH)
        ' An index above Count is out of range. Count itself appends, matching what Add does.
        List.Insert(index, value)
    End Sub

    Public Function IndexOf(ByVal value As RSZX_EPAR_BDN_LAUNCH) As Integer
        ' The row class does not override Equals, so matching is by reference. Two separate rows
        ' with the same DUMMY text are not equal, and IndexOf returns -1 for a copy.
        Return List.IndexOf(value)
    End Function

    Public Function Contains(ByVal value As RSZX_EPAR_BDN_LAUNCH) As Boolean
        ' By the same reference rule, this is true only for the exact instance that was added.
        Return List.Contains(value)
    End Function

    Public Sub Remove(ByVal value As RSZX_EPAR_BDN_LAUNCH)
        ' Removes the first slot holding this exact instance; rows after it move down one
        ' position.
        List.Remove(value)
    End Sub

    Public Sub CopyTo(ByVal array() As RSZX_EPAR_BDN_LAUNCH, ByVal index As Integer)
        ' Copies row references, not clones, so changing a property through the array also changes
        ' the row held by the table.
        List.CopyTo(array, index)
    End Sub

End Class

''' <summary>
''' Row class with one string, DUMMY, laid out like the other DUMMY-only rows here.
''' </summary>
<Serializable()> _
Public Class RSZX_EPAR_COMP_LIST_FIND
    ''' <summary>
    ''' Nothing until set; a row left this way serializes to XML with no DUMMY element.
    ''' </summary>
    Private _DUMMY As String

    ''' <summary>
    ''' The element name is written as given, so XML readers depend on this exact string.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute("DUMMY", Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)> _
    Public Property DUMMY() As String
        Get
            Return _DUMMY
        End Get
        Set(ByVal value As String)
            _DUMMY = value
        End Set
    End Property
End Class


''' <summary>
''' Typed table for RSZX_EPAR_COMP_LIST_FIND rows. It follows the same forwarding pattern as the
''' other tables.
''' </summary>
Public Class RSZX_EPAR_COMP_LIST_FINDTable
    Inherits BExTable

    ''' <summary>
    ''' Keep this in step with CreateNewRow and the Item cast.
    ''' </summary>
    Public Function GetElementType() As System.Type
        Return GetType(RSZX_EPAR_COMP_LIST_FIND)
    End Function

    Public Function CreateNewRow() As Object
        ' Rows come out empty and unattached; Add or Insert is still needed.
        Return New RSZX_EPAR_COMP_LIST_FIND
    End Function

    Default Public Shadows Property Item(ByVal index As Integer) As RSZX_EPAR_COMP_LIST_FIND
        Get
            ' Throws InvalidCastException when the stored element is not an
            ' RSZX_EPAR_COMP_LIST_FIND.
            Return CType(List(index), RSZX_EPAR_COMP_LIST_FIND)
        End Get
        Set(ByVal value As RSZX_EPAR_COMP_LIST_FIND)
            List(index) = value
        End Set
    End Property

    Public Function Add(ByVal value As RSZX_EPAR_COMP_LIST_FIND) As Integer
        ' For example, after three Adds, a fourth returns 3.
        Return List.Add(value)
    End Function

    Public Sub Insert(ByVal index As Integer, ByVal value As RSZX_EPAR_COMP_LIST_FIND)
        ' Later rows move up one slot, so indexes returned earlier by Add can go stale.
        List.Insert(index, value)
    End Sub

    Public Function IndexOf(ByVal value As RSZX_EPAR_COMP_LIST_FIND) As Integer
        ' Reference match, since the row class has no Equals override. A value-identical copy is
        ' reported as -1.
        Return List.IndexOf(value)
    End Function

    Public Function Contains(ByVal value As RSZX_EPAR_COMP_LIST_FIND) As Boolean
        Return List.Contains(value)
    End Function

    Public Sub Remove(ByVal value As RSZX_EPAR_COMP_LIST_FIND)
        ' Only the first matching reference is removed.
        List.Remove(value)
    End Sub

    Public Sub CopyTo(ByVal array() As RSZX_EPAR_COMP_LIST_FIND, ByVal index As Integer)
        ' Fills the array from index in table order.
        List.CopyTo(array, index)
    End Sub

End Class

''' <summary>
''' DUMMY-only row class, as in the other single-property rows.
''' </summary>
<Serializable()> _
Public Class RSZX_EPAR_COMP_LIST_GET
    Private _DUMMY As String

    <System.Xml.Serialization.XmlElementAttribute("DUMMY", Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)> _
    Public Property DUMMY() As String
        Get
            Return _DUMMY
        End Get
        Set(ByVal value As String)
            _DUMMY = value
        End Set
    End Property
End Class


''' <summary>
''' Typed table for RSZX_EPAR_COMP_LIST_GET rows.
''' </summary>
Public Class RSZX_EPAR_COMP_LIST_GETTable
    Inherits BExTable

    Public Function GetElementType() As System.Type
        Return GetType(RSZX_EPAR_COMP_LIST_GET)
    End Function

    Public Function CreateNewRow() As Object
        ' New row with DUMMY left as Nothing.
        Return New RSZX_EPAR_COMP_LIST_GET
    End Function

    Default Public Shadows Property Item(ByVal index As Integer) As RSZX_EPAR_COMP_LIST_GET
        Get
            ' Cast fails with InvalidCastException for any other stored type.
            Return CType(List(index), RSZX_EPAR_COMP_LIST_GET)
        End Get
        Set(ByVal value As RSZX_EPAR_COMP_LIST_GET)
            List(index) = value
        End Set
    End Property

    Public Function Add(ByVal value As RSZX_EPAR_COMP_LIST_GET) As Integer
        Return List.Add(value)
    End Function

    Public Sub Insert(ByVal index As Integer, ByVal value As RSZX_EPAR_COMP_LIST_GET)
        List.Insert(index, value)
    End Sub

    Public Function IndexOf(ByVal value As RSZX_EPAR_COMP_LIST_GET) As Integer
        ' Returns -1 when this exact instance is not stored.
        Return List.IndexOf(value)
    End Function

    Public Function Contains(ByVal value As RSZX_EPAR_COMP_LIST_GET) As Boolean
        Return List.Contains(value)
    End Function

    Public Sub Remove(ByVal value As RSZX_EPAR_COMP_LIST_GET)
        List.Remove(value)
    End Sub

    Public Sub CopyTo(ByVal array() As RSZX_EPAR_COMP_LIST_GET, ByVal index As Integer)
        List.CopyTo(array, index)
    End Sub

End Class

''' <summary>
''' DUMMY-only row class for this exchange.
''' </summary>
<Serializable()> _
Public Class RSZX_EPAR_GEO_COORD_GET
    Private _DUMMY As String

    <System.Xml.Serialization.XmlElementAttribute("DUMMY", Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)> _
    Public Property DUMMY() As String
        Get
            Return _DUMMY
        End Get
        Set(ByVal value As String)
            _DUMMY = value
        End Set
    End Property
End Class


''' <summary>
''' Typed table for RSZX_EPAR_GEO_COORD_GET rows.
''' </summary>
Public Class RSZX_EPAR_GEO_COORD_GETTable
    Inherits BExTable

    Public Function GetElementType() As System.Type
        Return GetType(RSZX_EPAR_GEO_COORD_GET)
    End Function

    Public Function CreateNewRow() As Object
        ' Empty row that the table does not hold until it is added.
        Return New RSZX_EPAR_GEO_COORD_GET
    End Function

    Default Public Shadows Property Item(ByVal index As Integer) As RSZX_EPAR_GEO_COORD_GET
        Get
            ' A stored Nothing is returned as Nothing, not as an empty row.
            Return CType(List(index), RSZX_EPAR_GEO_COORD_GET)
        End Get
        Set(ByVal value As RSZX_EPAR_GEO_COORD_GET)
            List(index) = value
        End Set
    End Property

    Public Function Add(ByVal value As RSZX_EPAR_GEO_COORD_GET) As Integer
        Return List.Add(value)
    End Function

    Public Sub Insert(ByVal index As Integer, ByVal value As RSZX_EPAR_GEO_COORD_GET)
        List.Insert(index, value)
    End Sub

    Public Function IndexOf(ByVal value As RSZX_EPAR_GEO_COORD_GET) As Integer
        Return List.IndexOf(value)
    End Function

    Public Function Contains(ByVal value As RSZX_EPAR_GEO_COORD_GET) As Boolean
        ' Because there is no Equals override, this is true only for the same instance.
        Return List.Contains(value)
    End Function

    Public Sub Remove(ByVal value As RSZX_EPAR_GEO_COORD_GET)
        List.Remove(value)
    End Sub

    Public Sub CopyTo(ByVal array() As RSZX_EPAR_GEO_COORD_GET, ByVal index As Integer)
        List.CopyTo(array, index)
    End Sub

End Class

''' <summary>
''' Row with seven string properties. Each one serializes as its own unqualified XML element of the
''' same name.
''' </summary>
<Serializable()> _
Public Class RSZX_EPAR_HIER_PROP_GET
    ''' <summary>
    ''' Every field here is a String, including ones such as STARTLEVEL and NODEPOSITION. The class
    ''' parses and validates nothing, so any conversion to numbers or flags is the caller's job.
    ''' </summary>
    Private _HIER_TXTLG As String
    Private _STARTLEVEL As String
    Private _NODEPOSITION As String
    Private _ALEAFNODSP As String
    Private _ALEAFNODCH As String
    Private _SPOC_FLAG As String
    Private _HIERNODE_TXTLG As String

    ''' <summary>
    ''' Like every property in this class, it is a plain pass-through with no checks. An assigned
    ''' value, even Nothing or an empty string, is stored and serialized as is.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute("HIER_TXTLG", Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)> _
    Public Property HIER_TXTLG() As String
        Get
            Return _HIER_TXTLG
        End Get
        Set(ByVal value As String)
            _HIER_TXTLG = value
        End Set
    End Property

    <System.Xml.Serialization.XmlElementAttribute("STARTLEVEL", Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)> _
    Public Property STARTLEVEL() As String
        Get
            Return _STARTLEVEL
        End Get
        Set(ByVal value As String)
            _STARTLEVEL = value
        End Set
    End Property

    <System.Xml.Serialization.XmlElementAttribute("NODEPOSITION", Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)> _
    Public Property NODEPOSITION() As String
        Get
            Return _NODEPOSITION
        End Get
        Set(ByVal value As String)
            _NODEPOSITION = value
        End Set
    End Property

    ''' <summary>
    ''' This property and ALEAFNODCH are independent fields; setting one never changes the other.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute("ALEAFNODSP", Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)> _
    Public Property ALEAFNODSP() As String
        Get
            Return _ALEAFNODSP
        End Get
        Set(ByVal value As String)
            _ALEAFNODSP = value
        End Set
    End Property

    <System.Xml.Serialization.XmlElementAttribute("ALEAFNODCH", Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)> _
    Public Property ALEAFNODCH() As String
        Get
            Return _ALEAFNODCH
        End Get
        Set(ByVal value As String)
            _ALEAFNODCH = value
        End Set
    End Property

    ''' <summary>
    ''' Stored verbatim as text. Any flag meaning depends on code outside this class.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute("SPOC_FLAG", Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)> _
    Public Property SPOC_FLAG() As String
        Get
            Return _SPOC_FLAG
        End Get
        Set(ByVal value As String)
            _SPOC_FLAG = value
        End Set
    End Property

    ''' <summary>
    ''' The last of the seven elements. A row where it is Nothing writes no HIERNODE_TXTLG element
    ''' at all.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute("HIERNODE_TXTLG", Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)> _
    Public Property HIERNODE_TXTLG() As String
        Get
            Return _HIERNODE_TXTLG
        End Get
        Set(ByVal value As String)
            _HIERNODE_TXTLG = value
        End Set
    End Property

End Class

''' <summary>
''' Typed table for RSZX_EPAR_HIER_PROP_GET rows, marked Serializable like the row class it holds.
''' </summary>
<Serializable()> _
Public Class RSZX_EPAR_HIER_PROP_GETTable
    Inherits BExTable

    Public Function GetElementType() As System.Type
        Return GetType(RSZX_EPAR_HIER_PROP_GET)
    End Function

    Public Function CreateNewRow() As Object
        ' All seven properties of the new row start as Nothing, so a row added without filling
        ' them serializes with none of its elements.
        Return New RSZX_EPAR_HIER_PROP_GET
    End Function

    Default Public Shadows Property Item(ByVal index As Integer) As RSZX_EPAR_HIER_PROP_GET
        Get
            ' Throws InvalidCastException if the slot holds another type.
            Return CType(List(index), RSZX_EPAR_HIER_PROP_GET)
        End Get
        Set(ByVal value As RSZX_EPAR_HIER_PROP_GET)
            List(index) = value
        End Set
    End Property

    Public Function Add(ByVal value As RSZX_EPAR_HIER_PROP_GET) As Integer
        ' Appends after the last row and returns its index.
        Return List.Add(value)
    End Function

    Public Sub Insert(ByVal index As Integer, ByVal value As RSZX_EPAR_HIER_PROP_GET)
        List.Insert(index, value)
    End Sub

    Public Function IndexOf(ByVal value As RSZX_EPAR_HIER_PROP_GET) As Integer
        ' Rows are matched by reference, because the seven string properties take no part in
        ' equality.
        Return List.IndexOf(value)
    End Function

    Public Function Contains(ByVal value As RSZX_EPAR_HIER_PROP_GET) As Boolean
        Return List.Contains(value)
    End Function

    Public Sub Remove(ByVal value As RSZX_EPAR_HIER_PROP_GET)
        List.Remove(value)
    End Sub

    Public Sub CopyTo(ByVal array() As RSZX_EPAR_HIER_PROP_GET, ByVal index As Integer)
        ' The array shares the row objects with the table.
        List.CopyTo(array, index)
    End Sub

End Class

''' <summary>
''' DUMMY-only row class.
''' </summary>
<Serializable()> _
Public Class RSZX_EPAR_HLVL_GET
    Private _DUMMY As String

    <System.Xml.Serialization.XmlElementAttribute("DUMMY", Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)> _
    Public Property DUMMY() As String
        Get
            Return _DUMMY
        End Get
        Set(ByVal value As String)
            _DUMMY = value
        End Set
    End Property
End Class


''' <summary>
''' Typed table for RSZX_EPAR_HLVL_GET rows.
''' </summary>
<Serializable()> _
Public Class RSZX_EPAR_HLVL_GETTable
    Inherits BExTable

    Public Function GetElementType() As System.Type
        Return GetType(RSZX_EPAR_HLVL_GET)
    End Function

    Public Function CreateNewRow() As Object
        ' Fresh row, not yet in the table.
        Return New RSZX_EPAR_HLVL_GET
    End Function

    Default Public Shadows Property Item(ByVal index As Integer) As RSZX_EPAR_HLVL_GET
        Get
            Return CType(List(index), RSZX_EPAR_HLVL_GET)
        End Get
        Set(ByVal value As RSZX_EPAR_HLVL_GET)
            List(index) = value
        End Set
    End Property

    Public Function Add(ByVal value As RSZX_EPAR_HLVL_GET) As Integer
        ' Returns the new row's zero-based position.
        Return List.Add(value)
    End Function

    Public Sub Insert(ByVal index As Integer, ByVal value As RSZX_EPAR_HLVL_GET)
        List.Insert(index, value)
    End Sub

    Public Function IndexOf(ByVal value As RSZX_EPAR_HLVL_GET) As Integer
        Return List.IndexOf(value)
    End Function

    Public Function Contains(ByVal value As RSZX_EPAR_HLVL_GET) As Boolean
        ' Reference match only.
        Return List.Contains(value)
    End Function

    Public Sub Remove(ByVal value As RSZX_EPAR_HLVL_GET)
        List.Remove(value)
    End Sub

    Public Sub CopyTo(ByVal array() As RSZX_EPAR_HLVL_GET, ByVal index As Integer)
        List.CopyTo(array, index)
    End Sub

End Class

''' <summary>
''' Row with 22 string properties, each mapped to an unqualified XML element of the same name. The
''' class keeps no link between related pairs; for example, OPT_AUTH_ENABLE and OPT_AUTH_INITVAL are
''' set and serialized separately.
''' </summary>
<Serializable()> _
Public Class RSZX_EPAR_I4SEL_GET
    ''' <summary>
    ''' As with every field here, it is plain text. The class neither enforces nor interprets the
    ''' allowed values, and Nothing means the element is left out of the XML.
    ''' </summary>
    Private _CHAVL_MULTI As String
    Private _HNODE_MULTI As String
    Private _RANGE_MULTI As String
    Private _PATTERN_MULTI As String
    ''' <summary>
    ''' Stored as a string, not a Boolean. Whatever text is assigned is written out unchanged.
    ''' </summary>
    Private _EMPTYSEL_ALLOWED As String
    Private _CHAVL_EXCLUDE As String
    Private _HNODE_EXCLUDE As String
    Private _RANGE_EXCLUDE As String
    Private _PATTERN_EXCLUDE As String
    Private _VARSALLOWED As String
    Private _FILTERALLOWED As String
    ''' <summary>
    ''' Each OPT_..._ENABLE field has an OPT_..._INITVAL partner below, and nothing here requires
    ''' both to be set together.
    ''' </summary>
    Private _OPT_FIRSTN_ENABLE As String
    Private _OPT_FIRSTN_INITVAL As String
    Private _OPT_AUTH_ENABLE As String
    Private _OPT_AUTH_INITVAL As String
    Private _OPT_FACTS_ENABLE As String
    Private _OPT_FACTS_INITVAL As String
    Private _OPT_INFOCUBE_ENABLE As String
    Private _OPT_INFOCUBE_INITVAL As String
    Private _CHAVLTEXTTYPE As String
    Private _SYLANGU As String
    ''' <summary>
    ''' Kept as text; no date format is checked or applied by this class.
    ''' </summary>
    Private _MASK_DATE As String

    ''' <summary>
    ''' The element name matches the property name exactly. Changing either the string or the
    ''' property's role shifts the XML contract.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute("CHAVL_MULTI", Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)> _
    Public Property CHAVL_MULTI() As String
        Get
            Return _CHAVL_MULTI
        End Get
        Set(ByVal value As String)
            _CHAVL_MULTI = value
        End Set
    End Property

    <System.Xml.Serialization.XmlElementAttribute("HNODE_MULTI", Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)> _
    Public Property HNODE_MULTI() As String
        Get
            Return _HNODE_MULTI
        End Get
        Set(ByVal value As String)
            _HNODE_MULTI = value
        End Set
    End Property

    <System.Xml.Serialization.XmlElementAttribute("RANGE_MULTI", Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)> _
    Public Property RANGE_MULTI() As String
        Get
            Return _RANGE_MULTI
        End Get
        Set(ByVal value As String)
            _RANGE_MULTI = value
        End Set
    End Property

    <System.Xml.Serialization.XmlElementAttribute("PATTERN_MULTI", Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)> _
    Public Property PATTERN_MULTI() As String
        Get
            Return _PATTERN_MULTI
        End Get
        Set(ByVal value As String)
            _PATTERN_MULTI = value
        End Set
    End Property

    <System.Xml.Serialization.XmlElementAttribute("EMPTYSEL_ALLOWED", Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)> _
    Public Property EMPTYSEL_ALLOWED() As String
        Get
            Return _EMPTYSEL_ALLOWED
        End Get
        Set(ByVal value As String)
            _EMPTYSEL_ALLOWED = value
        End Set
    End Property

    <System.Xml.Serialization.XmlElementAttribute("CHAVL_EXCLUDE", Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)> _
    Public Property CHAVL_EXCLUDE() As String
        Get
            Return _CHAVL_EXCLUDE
        End Get
        Set(ByVal value As String)
            _CHAVL_EXCLUDE = value
        End Set
    End Property

    <System.Xml.Serialization.XmlElementAttribute("HNODE_EXCLUDE", Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)> _
    Public Property HNODE_EXCLUDE() As String
        Get
            Return _HNODE_EXCLUDE
        End Get
        Set(ByVal value As String)
            _HNODE_EXCLUDE = value
        End Set
    End Property

    <System.Xml.Serialization.XmlElementAttribute("RANGE_EXCLUDE", Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)> _
    Public Property RANGE_EXCLUDE() As String
        Get
            Return _RANGE_EXCLUDE
        End Get
        Set(ByVal value As String)
            _RANGE_EXCLUDE = value
        End Set
    End Property

    <System.Xml.Serialization.XmlElementAttribute("PATTERN_EXCLUDE", Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)> _
    Public Property PATTERN_EXCLUDE() As String
        Get
            Return _PATTERN_EXCLUDE
        End Get
        Set(ByVal value As String)
            _PATTERN_EXCLUDE = value
        End Set
    End Property

    <System.Xml.Serialization.XmlElementAttribute("VARSALLOWED", Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)> _
    Public Property VARSALLOWED() As String
        Get
            Return _VARSALLOWED
        End Get
        Set(ByVal value As String)
            _VARSALLOWED = value
        End Set
    End Property

    <System.Xml.Serialization.XmlElementAttribute("FILTERALLOWED", Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)> _
    Public Property FILTERALLOWED() As String
        Get
            Return _FILTERALLOWED
        End Get
        Set(ByVal value As String)
            _FILTERALLOWED = value
        End Set
    End Property

    ''' <summary>
    ''' Independent of OPT_FIRSTN_INITVAL; setting one leaves the other untouched.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute("OPT_FIRSTN_ENABLE", Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)> _
    Public Property OPT_FIRSTN_ENABLE() As String
        Get
            Return _OPT_FIRSTN_ENABLE
        End Get
        Set(ByVal value As String)
            _OPT_FIRSTN_ENABLE = value
        End Set
    End Property

    <System.Xml.Serialization.XmlElementAttribute("OPT_FIRSTN_INITVAL", Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)> _
    Public Property OPT_FIRSTN_INITVAL() As String
        Get
            Return _OPT_FIRSTN_INITVAL
        End Get
        Set(ByVal value As String)
            _OPT_FIRSTN_INITVAL = value
        End Set
    End Property

    <System.Xml.Serialization.XmlElementAttribute("OPT_AUTH_ENABLE", Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)> _
    Public Property OPT_AUTH_ENABLE() As String
        Get
            Return _OPT_AUTH_ENABLE
        End Get
        Set(ByVal value As String)
            _OPT_AUTH_ENABLE = value
        End Set
    End Property

    <System.Xml.Serialization.XmlElementAttribute("OPT_AUTH_INITVAL", Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)> _
    Public Property OPT_AUTH_INITVAL() As String
        Get
            Return _OPT_AUTH_INITVAL
        End Get
        Set(ByVal value As String)
            _OPT_AUTH_INITVAL = value
        End Set
    End Property

    <System.Xml.Serialization.XmlElementAttribute("OPT_FACTS_ENABLE", Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)> _
    Public Property OPT_FACTS_ENABLE() As String
        Get
            Return _OPT_FACTS_ENABLE
        End Get
        Set(ByVal value As String)
            _OPT_FACTS_ENABLE = value
        End Set
    End Property

    <System.Xml.Serialization.XmlElementAttribute("OPT_FACTS_INITVAL", Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)> _
    Public Property OPT_FACTS_INITVAL() As String
        Get
            Return _OPT_FACTS_INITVAL
        End Get
        Set(ByVal value As String)
            _OPT_FACTS_INITVAL = value
        End Set
    End Property

    <System.Xml.Serialization.XmlElementAttribute("OPT_INFOCUBE_ENABLE", Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)> _
    Public Property OPT_INFOCUBE_ENABLE() As String
        Get
            Return _OPT_INFOCUBE_ENABLE
        End Get
        Set(ByVal value As String)
            _OPT_INFOCUBE_ENABLE = value
        End Set
    End Property

    <System.Xml.Serialization.XmlElementAttribute("OPT_INFOCUBE_INITVAL", Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)> _
    Public Property OPT_INFOCUBE_INITVAL() As String
        Get
            Return _OPT_INFOCUBE_INITVAL
        End Get
        Set(ByVal value As String)
            _OPT_INFOCUBE_INITVAL = value
        End Set
    End Property

    ''' <summary>
    ''' Like SYLANGU below, it is passed through as text, with no lookup or check here.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute("CHAVLTEXTTYPE", Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)> _
    Public Property CHAVLTEXTTYPE() As String
        Get
            Return _CHAVLTEXTTYPE
        End Get
        Set(ByVal value As String)
            _CHAVLTEXTTYPE = value
        End Set
    End Property

    <System.Xml.Serialization.XmlElementAttribute("SYLANGU", Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)> _
    Public Property SYLANGU() As String
        Get
            Return _SYLANGU
        End Get
        Set(ByVal value As String)
            _SYLANGU = value
        End Set
    End Property

    ''' <summary>
    ''' The last property in the class. A row where it is Nothing writes no MASK_DATE element.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute("MASK_DATE", Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)> _
    Public Property MASK_DATE() As String
        Get
            Return _MASK_DATE
        End Get
        Set(ByVal value As String)
            _MASK_DATE = value
        End Set
    End Property
End Class


''' <summary>
''' Typed table for RSZX_EPAR_I4SEL_GET rows, marked Serializable.
''' </summary>
<Serializable()> _
Public Class RSZX_EPAR_I4SEL_GETTable
    Inherits BExTable

    Public Function GetElementType() As System.Type
        Return GetType(RSZX_EPAR_I4SEL_GET)
    End Function

    Public Function CreateNewRow() As Object
        ' All 22 properties of the new row start as Nothing.
        Return New RSZX_EPAR_I4SEL_GET
    End Function

    Default Public Shadows Property Item(ByVal index As Integer) As RSZX_EPAR_I4SEL_GET
        Get
            ' InvalidCastException if the slot holds a different type.
            Return CType(List(index), RSZX_EPAR_I4SEL_GET)
        End Get
        Set(ByVal value As RSZX_EPAR_I4SEL_GET)
            List(index) = value
        End Set
    End Property

    Public Function Add(ByVal value As RSZX_EPAR_I4SEL_GET) As Integer
        Return List.Add(value)
    End Function

    Public Sub Insert(ByVal index As Integer, ByVal value As RSZX_EPAR_I4SEL_GET)
        ' Insert at Count appends; lower indexes push later rows up.
        List.Insert(index, value)
    End Sub

    Public Function IndexOf(ByVal value As RSZX_EPAR_I4SEL_GET) As Integer
        ' Two rows with identical text in all 22 properties still count as different, since Equals
        ' is not overridden.
        Return List.IndexOf(value)
    End Function

    Public Function Contains(ByVal value As RSZX_EPAR_I4SEL_GET) As Boolean
        Return List.Contains(value)
    End Function

    Public Sub Remove(ByVal value As RSZX_EPAR_I4SEL_GET)
        List.Remove(value)
    End Sub

    Public Sub CopyTo(ByVal array() As RSZX_EPAR_I4SEL_GET, ByVal index As Integer)
        ' Copies references, so edits through the array reach the table's rows.
        List.CopyTo(array, index)
    End Sub

End Class

''' <summary>
''' DUMMY-only row class.
''' </summary>
<Serializable()> _
Public Class RSZX_EPAR_IC_LIST_GET
    Private _DUMMY As String

    <System.Xml.Serialization.XmlElementAttribute("DUMMY", Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)> _
    Public Property DUMMY() As String
        Get
            Return _DUMMY
        End Get
        Set(ByVal value As String)
            _DUMMY = value
        End Set
    End Property
End Class


''' <summary>
''' Typed table for RSZX_EPAR_IC_LIST_GET rows.
''' </summary>
<Serializable()> _
Public Class RSZX_EPAR_IC_LIST_GETTable
    Inherits BExTable

    Public Function GetElementType() As System.Type
        Return GetType(RSZX_EPAR_IC_LIST_GET)
    End Function

    Public Function CreateNewRow() As Object
        ' Empty row; Add or Insert puts it in the table.
        Return New RSZX_EPAR_IC_LIST_GET
    End Function

    Default Public Shadows Property Item(ByVal index As Integer) As RSZX_EPAR_IC_LIST_GET
        Get
            Return CType(List(index), RSZX_EPAR_IC_LIST_GET)
        End Get
        Set(ByVal value As RSZX_EPAR_IC_LIST_GET)
            List(index) = value
        End Set
    End Property

    Public Function Add(ByVal value As RSZX_EPAR_IC_LIST_GET) As Integer
        Return List.Add(value)
    End Function

    Public Sub Insert(ByVal index As Integer, ByVal value As RSZX_EPAR_IC_LIST_GET)
        List.Insert(index, value)
    End Sub

    Public Function IndexOf(ByVal value As RSZX_EPAR_IC_LIST_GET) As Integer
        ' -1 when this instance is absent.
        Return List.IndexOf(value)
    End Function

    Public Function Contains(ByVal value As RSZX_EPAR_IC_LIST_GET) As Boolean
        Return List.Contains(value)
    End Function

    Public Sub Remove(ByVal value As RSZX_EPAR_IC_LIST_GET)
        List.Remove(value)
    End Sub

    Public Sub CopyTo(ByVal array() As RSZX_EPAR_IC_LIST_GET, ByVal index As Integer)
        List.CopyTo(array, index)
    End Sub

End Class

''' <summary>
''' DUMMY-only row class.
''' </summary>
<Serializable()> _
Public Class RSZX_EPAR_MEMBER_TEXT_GET
    Private _DUMMY As String

    <System.Xml.Serialization.XmlElementAttribute("DUMMY", Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)> _
    Public Property DUMMY() As String
        Get
            Return _DUMMY
        End Get
        Set(ByVal value As String)
            _DUMMY = value
        End Set
    End Property
End Class


''' <summary>
''' Typed table for RSZX_EPAR_MEMBER_TEXT_GET rows.
''' </summary>
<Serializable()> _
Public Class RSZX_EPAR_MEMBER_TEXT_GETTable
    Inherits BExTable

    Public Function GetElementType() As System.Type
        Return GetType(RSZX_EPAR_MEMBER_TEXT_GET)
    End Function

    Public Function CreateNewRow() As Object
        Return New RSZX_EPAR_MEMBER_TEXT_GET
    End Function

    Default Public Shadows Property Item(ByVal index As Integer) As RSZX_EPAR_MEMBER_TEXT_GET
        Get
            ' Returns Nothing for a stored Nothing; other types fail the cast.
            Return CType(List(index), RSZX_EPAR_MEMBER_TEXT_GET)
        End Get
        Set(ByVal value As RSZX_EPAR_MEMBER_TEXT_GET)
            List(index) = value
        End Set
    End Property

    Public Function Add(ByVal value As RSZX_EPAR_MEMBER_TEXT_GET) As Integer
        Return List.Add(value)
    End Function

    Public Sub Insert(ByVal index As Integer, ByVal value As RSZX_EPAR_MEMBER_TEXT_GET)
        List.Insert(index, value)
    End Sub

    Public Function IndexOf(ByVal value As RSZX_EPAR_MEMBER_TEXT_GET) As Integer
        Return List.IndexOf(value)
    End Function

    Public Function Contains(ByVal value As RSZX_EPAR_MEMBER_TEXT_GET) As Boolean
        Return List.Contains(value)
    End Function

    Public Sub Remove(ByVal value As RSZX_EPAR_MEMBER_TEXT_GET)
        ' Removes the first occurrence of this exact instance.
        List.Remove(value)
    End Sub

    Public Sub CopyTo(ByVal array() As RSZX_EPAR_MEMBER_TEXT_GET, ByVal index As Integer)
        List.CopyTo(array, index)
    End Sub

End Class

''' <summary>
''' DUMMY-only row class.
''' </summary>
<Serializable()> _
Public Class RSZX_EPAR_MMTEXT_GET
    Private _DUMMY As String

    <System.Xml.Serialization.XmlElementAttribute("DUMMY", Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)> _
    Public Property DUMMY() As String
        Get
            Return _DUMMY
        End Get
        Set(ByVal value As String)
            _DUMMY = value
        End Set
    End Property
End Class


''' <summary>
''' Typed table for RSZX_EPAR_MMTEXT_GET rows.
''' </summary>
<Serializable()> _
Public Class RSZX_EPAR_MMTEXT_GETTable
    Inherits BExTable

    Public Function GetElementType() As System.Type
        Return GetType(RSZX_EPAR_MMTEXT_GET)
    End Function

    Public Function CreateNewRow() As Object
        Return New RSZX_EPAR_MMTEXT_GET
    End Function

    Default Public Shadows Property Item(ByVal index As Integer) As RSZX_EPAR_MMTEXT_GET
        Get
            Return CType(List(index), RSZX_EPAR_MMTEXT_GET)
        End Get
        Set(ByVal value As RSZX_EPAR_MMTEXT_GET)
            List(index) = value
        End Set
    End Property

    Public Function Add(ByVal value As RSZX_EPAR_MMTEXT_GET) As Integer
        ' The index returned shifts if rows are later inserted or removed before it.
        Return List.Add(value)
    End Function

    Public Sub Insert(ByVal index As Integer, ByVal value As RSZX_EPAR_MMTEXT_GET)
        List.Insert(index, value)
    End Sub

    Public Function IndexOf(ByVal value As RSZX_EPAR_MMTEXT_GET) As Integer
        Return List.IndexOf(value)
    End Function

    Public Function Contains(ByVal value As RSZX_EPAR_MMTEXT_GET) As Boolean
        Return List.Contains(value)
    End Function

    Public Sub Remove(ByVal value As RSZX_EPAR_MMTEXT_GET)
        List.Remove(value)
    End Sub

    Public Sub CopyTo(ByVal array() As RSZX_EPAR_MMTEXT_GET, ByVal index As Integer)
        List.CopyTo(array, index)
    End Sub

End Class

''' <summary>
''' DUMMY-only row class.
''' </summary>
<Serializable()> _
Public Class RSZX_EPAR_OPEN_DELETE
    Private _DUMMY As String

    <System.Xml.Serialization.XmlElementAttribute("DUMMY", Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)> _
    Public Property DUMMY() As String
        Get
            Return _DUMMY
        End Get
        Set(ByVal value As String)
            _DUMMY = value
        End Set
    End Property
End Class


''' <summary>
''' Typed table for RSZX_EPAR_OPEN_DELETE rows.
''' </summary>
<Serializable()> _
Public Class RSZX_EPAR_OPEN_DELETETable
    Inherits BExTable

    Public Function GetElementType() As System.Type
        Return GetType(RSZX_EPAR_OPEN_DELETE)
    End Function

    Public Function CreateNewRow() As Object
        ' New row with DUMMY unset.
        Return New RSZX_EPAR_OPEN_DELETE
    End Function

    Default Public Shadows Property Item(ByVal index As Integer) As RSZX_EPAR_OPEN_DELETE
        Get
            Return CType(List(index), RSZX_EPAR_OPEN_DELETE)
        End Get
        Set(ByVal value As RSZX_EPAR_OPEN_DELETE)
            List(index) = value
        End Set
    End Property

    Public Function Add(ByVal value As RSZX_EPAR_OPEN_DELETE) As Integer
        Return List.Add(value)
    End Function

    Public Sub Insert(ByVal index As Integer, ByVal value As RSZX_EPAR_OPEN_DELETE)
        List.Insert(index, value)
    End Sub

    Public Function IndexOf(ByVal value As RSZX_EPAR_OPEN_DELETE) As Integer
        Return List.IndexOf(value)
    End Function

    Public Function Contains(ByVal value As RSZX_EPAR_OPEN_DELETE) As Boolean
        ' True only for the same instance that was added.
        Return List.Contains(value)
    End Function

    Public Sub Remove(ByVal value As RSZX_EPAR_OPEN_DELETE)
        List.Remove(value)
    End Sub

    Public Sub CopyTo(ByVal array() As RSZX_EPAR_OPEN_DELETE, ByVal index As Integer)
        List.CopyTo(array, index)
    End Sub

End Class

''' <summary>
''' DUMMY-only row class, the last row type in this namespace.
''' </summary>
<Serializable()> _
Public Class RSZX_EPAR_OPEN_FIND
    Private _DUMMY As String

    <System.Xml.Serialization.XmlElementAttribute("DUMMY", Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)> _
    Public Property DUMMY() As String
        Get
            Return _DUMMY
        End Get
        Set(ByVal value As String)
            _DUMMY = value
        End Set
    End Property
End Class


''' <summary>
''' Typed table for RSZX_EPAR_OPEN_FIND rows, built like the other tables.
''' </summary>
<Serializable()> _
Public Class RSZX_EPAR_OPEN_FINDTable
    Inherits BExTable

    Public Function GetElementType() As System.Type
        Return GetType(RSZX_EPAR_OPEN_FIND)
    End Function

    Public Function CreateNewRow() As Object
        ' Empty row that the table does not hold until it is added.
        Return New RSZX_EPAR_OPEN_FIND
    End Function

    Default Public Shadows Property Item(ByVal index As Integer) As RSZX_EPAR_OPEN_FIND
        Get
            ' Cast back to RSZX_EPAR_OPEN_FIND; another stored type throws InvalidCastException.
            Return CType(List(index), RSZX_EPAR_OPEN_FIND)
        End Get
        Set(ByVal value As RSZX_EPAR_OPEN_FIND)
            List(index) = value
        End Set
    End Property

    Public Function Add(ByVal value As RSZX_EPAR_OPEN_FIND) As Integer
        ' Returns the new row's index, which equals the previous Count.
        Return List.Add(value)
    End Function

    Public Sub Insert(ByVal index As Integer, ByVal value As RSZX_EPAR_OPEN_FIND)
        List.Insert(index, value)
    End Sub

    Public Function IndexOf(ByVal value As RSZX_EPAR_OPEN_FIND) As Integer
        ' Reference match; returns -1 when not present.
        Return List.IndexOf(value)
    End Function

    Public Function Contains(ByVal value As RSZX_EPAR_OPEN_FIND) As Boolean
        Return List.Contains(value)
    End Function

    Public Sub Remove(ByVal value As RSZX_EPAR_OPEN_FIND)
        ' Later rows shift down one slot after removal.
        List.Remove(value)
    End Sub

    Public Sub CopyTo(ByVal array() As RSZX_EPAR_OPEN_FIND, ByVal index As Integer)
        ' The array must have room for Count rows starting at index.
        List.CopyTo(array, index)
    End Sub

End Class

End Namespace
