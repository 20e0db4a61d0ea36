' Defines the row classes and typed row tables that carry this namespace's data through XML
' serialization. Each row class is a set of String properties, and each property maps to one
' unqualified XML element whose name comes from its XmlElementAttribute. Those element names, not
' the property names, decide what is read and written. Each table class derives from BExTable and
' keeps its rows in the inherited List. It reports its row type through GetElementType and builds
' an empty row through CreateNewRow, so code that holds only the table can learn and create its
' row class. Every field is text, so flags, ids, counters and timestamps are never parsed here.
Imports System
Imports System.Xml
Imports System.Xml.Serialization
Imports System.IO
Imports System.CodeDom.Compiler

Namespace com.sap.bi.et.Communication.RZX2

''' <summary>
''' Row describing one item. ITEMID also appears on RSZW_ITEMATTR, but nothing in either class links
''' the two, so matching attribute rows to their item is up to the caller.
''' </summary>
<System.Serializable()> _
  Public Class RSZW_ITEM

    ''' <summary>
    ''' Backing field, Nothing until set. XmlSerializer writes no element for a String property that
    ''' is Nothing, so an unset ITEMID is absent from the XML rather than written as an empty
    ''' element. The same holds for every backing field in this file.
    ''' </summary>
    Dim _ITEMID As String

    ''' <summary>
    ''' Form Unqualified writes the element without a namespace prefix even when the enclosing type
    ''' is namespaced. Renaming the string in this attribute changes the XML contract while leaving
    ''' code callers unaffected, so the name must match what the other side sends. This applies to
    ''' every attribute in this file.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute("ITEMID", Form:=Schema.XmlSchemaForm.Unqualified)> _
     Public Property ITEMID() As String
        Get
            Return Me._ITEMID
        End Get
        Set(ByVal value As String)
            Me._ITEMID = value
        End Set
    End Property

    Dim _TYPE As String

    ''' <summary>
    ''' TYPE is kept as free text; no values are checked or restricted here.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute("TYPE", Form:=Schema.XmlSchemaForm.Unqualified)> _
     Public Property TYPE() As String
        Get
            Return Me._TYPE
        End Get
        Set(ByVal value As String)
            Me._TYPE = value
        End Set
    End Property

    Dim _REN_NAME As String

    ''' <summary>
    ''' REN_NAME and REN_ICONID are stored separately from TEXT and ITEMID; the class does not
    ''' derive one from another.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute("REN_NAME", Form:=Schema.XmlSchemaForm.Unqualified)> _
     Public Property REN_NAME() As String
        Get
            Return Me._REN_NAME
        End Get
        Set(ByVal value As String)
            Me._REN_NAME = value
        End Set
    End Property

    Dim _REN_ICONID As String

    <System.Xml.Serialization.XmlElementAttribute("REN_ICONID", Form:=Schema.XmlSchemaForm.Unqualified)> _
     Public Property REN_ICONID() As String
        Get
            Return Me._REN_ICONID
        End Get
        Set(ByVal value As String)
            Me._REN_ICONID = value
        End Set
    End Property

    Dim _TEXT As String

    <System.Xml.Serialization.XmlElementAttribute("TEXT", Form:=Schema.XmlSchemaForm.Unqualified)> _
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
''' Name/value row attached to an item by ITEMID. Nothing prevents several rows with the same ITEMID
''' and NAME, so a reader that wants one value per name must pick among duplicates itself.
''' </summary>
<System.Serializable()> _
  Public Class RSZW_ITEMATTR

    Dim _ITEMID As String

    <System.Xml.Serialization.XmlElementAttribute("ITEMID", Form:=Schema.XmlSchemaForm.Unqualified)> _
     Public Property ITEMID() As String
        Get
            Return Me._ITEMID
        End Get
        Set(ByVal value As String)
            Me._ITEMID = value
        End Set
    End Property

    Dim _NAME As String

    <System.Xml.Serialization.XmlElementAttribute("NAME", Form:=Schema.XmlSchemaForm.Unqualified)> _
     Public Property NAME() As String
        Get
            Return Me._NAME
        End Get
        Set(ByVal value As String)
            Me._NAME = value
        End Set
    End Property

    Dim _VALUE As String

    ''' <summary>
    ''' VALUE is always a String, so any numeric or Boolean attribute arrives as text and must be
    ''' converted by the caller.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute("VALUE", Form:=Schema.XmlSchemaForm.Unqualified)> _
     Public Property VALUE() As String
        Get
            Return Me._VALUE
        End Get
        Set(ByVal value As String)
            Me._VALUE = value
        End Set
    End Property

End Class

''' <summary>
''' Typed table of RSZW_ITEMATTR rows. Its members only wrap the inherited List with casts to and
''' from the row class; the same layout repeats in every table class below.
''' </summary>
<System.Serializable()> _
Public Class RSZW_ITEMATTRTable
Inherits BExTable
#Region "Constructor"
    ''' <summary>
    ''' Adds nothing to the base construction, so a new table holds whatever BExTable starts with.
    ''' </summary>
    Public Sub New()
    End Sub
#End Region

#Region "List-Methods"


    ''' <summary>
    ''' Tells generic code which class each row of this table is. It must name the same class that
    ''' CreateNewRow builds and Item casts to, or rows built from this type would fail the cast in
    ''' Item.
    ''' </summary>
    Public Function GetElementType() As System.Type
        Return GetType(RSZW_ITEMATTR)
    End Function

    ''' <summary>
    ''' Returns a fresh row with every field Nothing, typed as Object, so the caller must cast it
    ''' before setting fields. The row is not added to the table; Add or Insert must be called
    ''' afterwards.
    ''' </summary>
    Public Function CreateNewRow() As Object
        Return New RSZW_ITEMATTR
    End Function

    ''' <summary>
    ''' Default makes this the indexer, so table(i) reads and writes rows directly. The getter's
    ''' CType throws InvalidCastException if the slot holds an object of another type.
    ''' </summary>
    Default Public Property Item(ByVal index As Integer) As RSZW_ITEMATTR
        Get
            Return CType(List(index), RSZW_ITEMATTR)
        End Get
        Set(ByVal Value As RSZW_ITEMATTR)
            List(index) = Value
        End Set
    End Property


    ''' <summary>
    ''' Appends at the end and returns the index List.Add reports; with two rows already present the
    ''' new row's index is 2.
    ''' </summary>
    Public Function Add(ByVal value As RSZW_ITEMATTR) As Integer
        Return List.Add(value)
    End Function

    ''' <summary>
    ''' Puts the row at index and moves each later row up one place, so indexes saved earlier for
    ''' those rows become stale.
    ''' </summary>
    Public Sub Insert(ByVal index As Integer, ByVal value As RSZW_ITEMATTR)
        List.Insert(index, value)
    End Sub

    ''' <summary>
    ''' The row classes here do not override Equals, so lookup matches the same object, not another
    ''' row with identical field values.
    ''' </summary>
    Public Function IndexOf(ByVal value As RSZW_ITEMATTR) As Integer
        Return List.IndexOf(value)
    End Function

    ''' <summary>
    ''' Same matching rule as IndexOf: a separately built copy of a stored row is not found.
    ''' </summary>
    Public Function Contains(ByVal value As RSZW_ITEMATTR) As Boolean
        Return List.Contains(value)
    End Function

    ''' <summary>
    ''' Removes the matched object only; an equal-looking copy removes nothing.
    ''' </summary>
    Public Sub Remove(ByVal value As RSZW_ITEMATTR)
        List.Remove(value)
    End Sub

    ''' <summary>
    ''' Copies rows into array starting at array position index, so the array needs room for all
    ''' rows from that position on; with 3 rows and index 2 the array needs length 5 or more.
    ''' </summary>
    Public Sub CopyTo(ByVal array() As RSZW_ITEMATTR, ByVal index As Integer)
        List.CopyTo(array, index)
    End Sub

#End Region

End Class

''' <summary>
''' Typed table of RSZW_ITEM rows, with the same members and rules as RSZW_ITEMATTRTable.
''' </summary>
<System.Serializable()> _
Public Class RSZW_ITEMTable
Inherits BExTable
#Region "Constructor"
    Public Sub New()
    End Sub
#End Region

#Region "List-Methods"


    ''' <summary>
    ''' Must stay in step with CreateNewRow and Item for the same reason as in the attribute table.
    ''' </summary>
    Public Function GetElementType() As System.Type
        Return GetType(RSZW_ITEM)
    End Function

    Public Function CreateNewRow() As Object
        Return New RSZW_ITEM
    End Function

    ''' <summary>
    ''' Indexer with a cast to RSZW_ITEM; a foreign object in the list fails here, not when it was
    ''' stored.
    ''' </summary>
    Default Public Property Item(ByVal index As Integer) As RSZW_ITEM
        Get
            Return CType(List(index), RSZW_ITEM)
        End Get
        Set(ByVal Value As RSZW_ITEM)
            List(index) = Value
        End Set
    End Property


    ''' <summary>
    ''' Returns the new row's position, which later Insert calls ahead of it will shift.
    ''' </summary>
    Public Function Add(ByVal value As RSZW_ITEM) As Integer
        Return List.Add(value)
    End Function

    Public Sub Insert(ByVal index As Integer, ByVal value As RSZW_ITEM)
        List.Insert(index, value)
    End Sub

    Public Function IndexOf(ByVal value As RSZW_ITEM) As Integer
        Return List.IndexOf(value)
    End Function

    Public Function Contains(ByVal value As RSZW_ITEM) As Boolean
        Return List.Contains(value)
    End Function

    Public Sub Remove(ByVal value As RSZW_ITEM)
        List.Remove(value)
    End Sub

    ''' <summary>
    ''' The target array must be typed RSZW_ITEM and long enough from index onward.
    ''' </summary>
    Public Sub CopyTo(ByVal array() As RSZW_ITEM, ByVal index As Integer)
        List.CopyTo(array, index)
    End Sub

#End Region

End Class

''' <summary>
''' Row of one property of an object. OBJID, OBJTYPE and NODEID identify the object and PROPNAME the
''' property; PROPTEXT and PROPVALTEXT hold its label and value as text.
''' </summary>
<System.Serializable()> _
  Public Class RSZW_PROPERTIES

    Dim _OBJID As String

    <System.Xml.Serialization.XmlElementAttribute("OBJID", Form:=Schema.XmlSchemaForm.Unqualified)> _
     Public Property OBJID() As String
        Get
            Return Me._OBJID
        End Get
        Set(ByVal value As String)
            Me._OBJID = value
        End Set
    End Property

    Dim _OBJTYPE As String

    <System.Xml.Serialization.XmlElementAttribute("OBJTYPE", Form:=Schema.XmlSchemaForm.Unqualified)> _
     Public Property OBJTYPE() As String
        Get
            Return Me._OBJTYPE
        End Get
        Set(ByVal value As String)
            Me._OBJTYPE = value
        End Set
    End Property

    ''' <summary>
    ''' NODEID has the same element name as on RSZW_TREENODES, but no code here ties a property row
    ''' to a tree node.
    ''' </summary>
    Dim _NODEID As String

    <System.Xml.Serialization.XmlElementAttribute("NODEID", Form:=Schema.XmlSchemaForm.Unqualified)> _
     Public Property NODEID() As String
        Get
            Return Me._NODEID
        End Get
        Set(ByVal value As String)
            Me._NODEID = value
        End Set
    End Property

    Dim _OBJTECHNAME As String

    <System.Xml.Serialization.XmlElementAttribute("OBJTECHNAME", Form:=Schema.XmlSchemaForm.Unqualified)> _
     Public Property OBJTECHNAME() As String
        Get
            Return Me._OBJTECHNAME
        End Get
        Set(ByVal value As String)
            Me._OBJTECHNAME = value
        End Set
    End Property

    Dim _ICONID As String

    <System.Xml.Serialization.XmlElementAttribute("ICONID", Form:=Schema.XmlSchemaForm.Unqualified)> _
     Public Property ICONID() As String
        Get
            Return Me._ICONID
        End Get
        Set(ByVal value As String)
            Me._ICONID = value
        End Set
    End Property

    Dim _PROPNAME As String

    <System.Xml.Serialization.XmlElementAttribute("PROPNAME", Form:=Schema.XmlSchemaForm.Unqualified)> _
     Public Property PROPNAME() As String
        Get
            Return Me._PROPNAME
        End Get
        Set(ByVal value As String)
            Me._PROPNAME = value
        End Set
    End Property

    ''' <summary>
    ''' PROPVALTEXT carries the value only as text, so there is no typed value to fall back on when
    ''' the text is empty.
    ''' </summary>
    Dim _PROPTEXT As String

    <System.Xml.Serialization.XmlElementAttribute("PROPTEXT", Form:=Schema.XmlSchemaForm.Unqualified)> _
     Public Property PROPTEXT() As String
        Get
            Return Me._PROPTEXT
        End Get
        Set(ByVal value As String)
            Me._PROPTEXT = value
        End Set
    End Property

    Dim _PROPVALTEXT As String

    <System.Xml.Serialization.XmlElementAttribute("PROPVALTEXT", Form:=Schema.XmlSchemaForm.Unqualified)> _
     Public Property PROPVALTEXT() As String
        Get
            Return Me._PROPVALTEXT
        End Get
        Set(ByVal value As String)
            Me._PROPVALTEXT = value
        End Set
    End Property

End Class

''' <summary>
''' Typed table of RSZW_PROPERTIES rows. Several rows for one object are expected, one per property
''' name, but uniqueness of OBJID plus PROPNAME is not enforced.
''' </summary>
<System.Serializable()> _
Public Class RSZW_PROPERTIESTable
Inherits BExTable
#Region "Constructor"
    Public Sub New()
    End Sub
#End Region

#Region "List-Methods"


    ''' <summary>
    ''' Names RSZW_PROPERTIES as the row class for generic readers.
    ''' </summary>
    Public Function GetElementType() As System.Type
        Return GetType(RSZW_PROPERTIES)
    End Function

    Public Function CreateNewRow() As Object
        Return New RSZW_PROPERTIES
    End Function

    ''' <summary>
    ''' Indexer that casts each stored object to RSZW_PROPERTIES.
    ''' </summary>
    Default Public Property Item(ByVal index As Integer) As RSZW_PROPERTIES
        Get
            Return CType(List(index), RSZW_PROPERTIES)
        End Get
        Set(ByVal Value As RSZW_PROPERTIES)
            List(index) = Value
        End Set
    End Property


    ''' <summary>
    ''' Appends without checking for a row with the same OBJID and PROPNAME.
    ''' </summary>
    Public Function Add(ByVal value As RSZW_PROPERTIES) As Integer
        Return List.Add(value)
    End Function

    Public Sub Insert(ByVal index As Integer, ByVal value As RSZW_PROPERTIES)
        List.Insert(index, value)
    End Sub

    Public Function IndexOf(ByVal value As RSZW_PROPERTIES) As Integer
        Return List.IndexOf(value)
    End Function

    Public Function Contains(ByVal value As RSZW_PROPERTIES) As Boolean
        Return List.Contains(value)
    End Function

    Public Sub Remove(ByVal value As RSZW_PROPERTIES)
        List.Remove(value)
    End Sub

    Public Sub CopyTo(ByVal array() As RSZW_PROPERTIES, ByVal index As Integer)
        List.CopyTo(array, index)
    End Sub

#End Region

End Class

''' <summary>
''' Row describing a query or query view. IS_QUERY is a String, not a Boolean, so telling a query
''' from a view is a text comparison done by the caller.
''' </summary>
<System.Serializable()> _
  Public Class RSZW_QUERYVIEW

    Dim _QUERYVIEWID As String

    <System.Xml.Serialization.XmlElementAttribute("QUERYVIEWID", Form:=Schema.XmlSchemaForm.Unqualified)> _
     Public Property QUERYVIEWID() As String
        Get
            Return Me._QUERYVIEWID
        End Get
        Set(ByVal value As String)
            Me._QUERYVIEWID = value
        End Set
    End Property

    ''' <summary>
    ''' Holds the flag text as received; nothing maps it to True or False here.
    ''' </summary>
    Dim _IS_QUERY As String

    <System.Xml.Serialization.XmlElementAttribute("IS_QUERY", Form:=Schema.XmlSchemaForm.Unqualified)> _
     Public Property IS_QUERY() As String
        Get
            Return Me._IS_QUERY
        End Get
        Set(ByVal value As String)
            Me._IS_QUERY = value
        End Set
    End Property

    ''' <summary>
    ''' INFOCUBE names the data source as free text; it is not looked up or validated.
    ''' </summary>
    Dim _INFOCUBE As String

    <System.Xml.Serialization.XmlElementAttribute("INFOCUBE", Form:=Schema.XmlSchemaForm.Unqualified)> _
     Public Property INFOCUBE() As String
        Get
            Return Me._INFOCUBE
        End Get
        Set(ByVal value As String)
            Me._INFOCUBE = value
        End Set
    End Property

    Dim _TEXT As String

    <System.Xml.Serialization.XmlElementAttribute("TEXT", Form:=Schema.XmlSchemaForm.Unqualified)> _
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
''' Typed table of RSZW_QUERYVIEW rows, with the same members and rules as the tables above.
''' </summary>
<System.Serializable()> _
Public Class RSZW_QUERYVIEWTable
Inherits BExTable
#Region "Constructor"
    Public Sub New()
    End Sub
#End Region

#Region "List-Methods"


    ''' <summary>
    ''' Must name the same class that CreateNewRow creates.
    ''' </summary>
    Public Function GetElementType() As System.Type
        Return GetType(RSZW_QUERYVIEW)
    End Function

    Public Function CreateNewRow() As Object
        Return New RSZW_QUERYVIEW
    End Function

    ''' <summary>
    ''' Indexer with a cast to RSZW_QUERYVIEW.
    ''' </summary>
    Default Public Property Item(ByVal index As Integer) As RSZW_QUERYVIEW
        Get
            Return CType(List(index), RSZW_QUERYVIEW)
        End Get
        Set(ByVal Value As RSZW_QUERYVIEW)
            List(index) = Value
        End Set
    End Property


    ''' <summary>
    ''' Appends at the end; no check for a repeated QUERYVIEWID.
    ''' </summary>
    Public Function Add(ByVal value As RSZW_QUERYVIEW) As Integer
        Return List.Add(value)
    End Function

    Public Sub Insert(ByVal index As Integer, ByVal value As RSZW_QUERYVIEW)
        List.Insert(index, value)
    End Sub

    Public Function IndexOf(ByVal value As RSZW_QUERYVIEW) As Integer
        Return List.IndexOf(value)
    End Function

    Public Function Contains(ByVal value As RSZW_QUERYVIEW) As Boolean
        Return List.Contains(value)
    End Function

    Public Sub Remove(ByVal value As RSZW_QUERYVIEW)
        List.Remove(value)
    End Sub

    Public Sub CopyTo(ByVal array() As RSZW_QUERYVIEW, ByVal index As Integer)
        List.CopyTo(array, index)
    End Sub

#End Region

End Class

''' <summary>
''' Row of texts and type data for one object, identified by TLOGO and OBJNM. Its table is
''' RSZW_T_X_TLOGO_PROPERTIES, whose name differs from this one only in the letter after RSZW_.
''' </summary>
<System.Serializable()> _
  Public Class RSZW_S_X_TLOGO_PROPERTIES

    Dim _TLOGO As String

    <System.Xml.Serialization.XmlElementAttribute("TLOGO", Form:=Schema.XmlSchemaForm.Unqualified)> _
     Public Property TLOGO() As String
        Get
            Return Me._TLOGO
        End Get
        Set(ByVal value As String)
            Me._TLOGO = value
        End Set
    End Property

    Dim _OBJNM As String

    <System.Xml.Serialization.XmlElementAttribute("OBJNM", Form:=Schema.XmlSchemaForm.Unqualified)> _
     Public Property OBJNM() As String
        Get
            Return Me._OBJNM
        End Get
        Set(ByVal value As String)
            Me._OBJNM = value
        End Set
    End Property

    ''' <summary>
    ''' ASC_TYPE and ASC_TYPE_TEXT are stored side by side; the text is not derived from the code,
    ''' so they can disagree.
    ''' </summary>
    Dim _ASC_TYPE As String

    <System.Xml.Serialization.XmlElementAttribute("ASC_TYPE", Form:=Schema.XmlSchemaForm.Unqualified)> _
     Public Property ASC_TYPE() As String
        Get
            Return Me._ASC_TYPE
        End Get
        Set(ByVal value As String)
            Me._ASC_TYPE = value
        End Set
    End Property

    Dim _SUBTYPE As String

    <System.Xml.Serialization.XmlElementAttribute("SUBTYPE", Form:=Schema.XmlSchemaForm.Unqualified)> _
     Public Property SUBTYPE() As String
        Get
            Return Me._SUBTYPE
        End Get
        Set(ByVal value As String)
            Me._SUBTYPE = value
        End Set
    End Property

    Dim _ASC_TYPE_TEXT As String

    <System.Xml.Serialization.XmlElementAttribute("ASC_TYPE_TEXT", Form:=Schema.XmlSchemaForm.Unqualified)> _
     Public Property ASC_TYPE_TEXT() As String
        Get
            Return Me._ASC_TYPE_TEXT
        End Get
        Set(ByVal value As String)
            Me._ASC_TYPE_TEXT = value
        End Set
    End Property

    ''' <summary>
    ''' TXTLG and TXTSH are two independent text fields; neither is filled from the other when
    ''' empty.
    ''' </summary>
    Dim _TXTLG As String

    <System.Xml.Serialization.XmlElementAttribute("TXTLG", Form:=Schema.XmlSchemaForm.Unqualified)> _
     Public Property TXTLG() As String
        Get
            Return Me._TXTLG
        End Get
        Set(ByVal value As String)
            Me._TXTLG = value
        End Set
    End Property

    Dim _TXTSH As String

    <System.Xml.Serialization.XmlElementAttribute("TXTSH", Form:=Schema.XmlSchemaForm.Unqualified)> _
     Public Property TXTSH() As String
        Get
            Return Me._TXTSH
        End Get
        Set(ByVal value As String)
            Me._TXTSH = value
        End Set
    End Property

    Dim _ICON As String

    <System.Xml.Serialization.XmlElementAttribute("ICON", Form:=Schema.XmlSchemaForm.Unqualified)> _
     Public Property ICON() As String
        Get
            Return Me._ICON
        End Get
        Set(ByVal value As String)
            Me._ICON = value
        End Set
    End Property

    ''' <summary>
    ''' Like ASC_TYPE_TEXT, TLOGO_TEXT is supplied, not computed from TLOGO.
    ''' </summary>
    Dim _TLOGO_TEXT As String

    <System.Xml.Serialization.XmlElementAttribute("TLOGO_TEXT", Form:=Schema.XmlSchemaForm.Unqualified)> _
     Public Property TLOGO_TEXT() As String
        Get
            Return Me._TLOGO_TEXT
        End Get
        Set(ByVal value As String)
            Me._TLOGO_TEXT = value
        End Set
    End Property

End Class

''' <summary>
''' Row describing one template. VARIABLESCREEN and STATELESS are kept as text flags and must be
''' interpreted by the caller.
''' </summary>
<System.Serializable()> _
  Public Class RSZW_TEMPLATE

    ''' <summary>
    ''' TMPLID is the same element name used on RSZW_X_TEMPLATETEXT, which is how text rows can be
    ''' matched to a template, though no code here does that matching.
    ''' </summary>
    Dim _TMPLID As String

    <System.Xml.Serialization.XmlElementAttribute("TMPLID", Form:=Schema.XmlSchemaForm.Unqualified)> _
     Public Property TMPLID() As String
        Get
            Return Me._TMPLID
        End Get
        Set(ByVal value As String)
            Me._TMPLID = value
        End Set
    End Property

    Dim _TYPE As String

    <System.Xml.Serialization.XmlElementAttribute("TYPE", Form:=Schema.XmlSchemaForm.Unqualified)> _
     Public Property TYPE() As String
        Get
            Return Me._TYPE
        End Get
        Set(ByVal value As String)
            Me._TYPE = value
        End Set
    End Property

    Dim _VARIABLESCREEN As String

    <System.Xml.Serialization.XmlElementAttribute("VARIABLESCREEN", Form:=Schema.XmlSchemaForm.Unqualified)> _
     Public Property VARIABLESCREEN() As String
        Get
            Return Me._VARIABLESCREEN
        End Get
        Set(ByVal value As String)
            Me._VARIABLESCREEN = value
        End Set
    End Property

    ''' <summary>
    ''' STATELESS is a String, so an empty value and Nothing both count as distinct from any set
    ''' flag only if the caller treats them that way.
    ''' </summary>
    Dim _STATELESS As String

    <System.Xml.Serialization.XmlElementAttribute("STATELESS", Form:=Schema.XmlSchemaForm.Unqualified)> _
     Public Property STATELESS() As String
        Get
            Return Me._STATELESS
        End Get
        Set(ByVal value As String)
            Me._STATELESS = value
        End Set
    End Property

    ''' <summary>
    ''' ITEMLIB is stored as text; no item rows are loaded or checked from it here.
    ''' </summary>
    Dim _ITEMLIB As String

    <System.Xml.Serialization.XmlElementAttribute("ITEMLIB", Form:=Schema.XmlSchemaForm.Unqualified)> _
     Public Property ITEMLIB() As String
        Get
            Return Me._ITEMLIB
        End Get
        Set(ByVal value As String)
            Me._ITEMLIB = value
        End Set
    End Property

    Dim _TEXT As String

    <System.Xml.Serialization.XmlElementAttribute("TEXT", Form:=Schema.XmlSchemaForm.Unqualified)> _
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
''' Typed table of RSZW_TEMPLATE rows, with the same members and rules as the tables above.
''' </summary>
<System.Serializable()> _
Public Class RSZW_TEMPLATETable
Inherits BExTable
#Region "Constructor"
    Public Sub New()
    End Sub
#End Region

#Region "List-Methods"


    ''' <summary>
    ''' Returns the template row class so generic readers create the right row.
    ''' </summary>
    Public Function GetElementType() As System.Type
        Return GetType(RSZW_TEMPLATE)
    End Function

    Public Function CreateNewRow() As Object
        Return New RSZW_TEMPLATE
    End Function

    ''' <summary>
    ''' Indexer with a cast to RSZW_TEMPLATE.
    ''' </summary>
    Default Public Property Item(ByVal index As Integer) As RSZW_TEMPLATE
        Get
            Return CType(List(index), RSZW_TEMPLATE)
        End Get
        Set(ByVal Value As RSZW_TEMPLATE)
            List(index) = Value
        End Set
    End Property


    ''' <summary>
    ''' Appends at the end; duplicate TMPLID values are accepted.
    ''' </summary>
    Public Function Add(ByVal value As RSZW_TEMPLATE) As Integer
        Return List.Add(value)
    End Function

    Public Sub Insert(ByVal index As Integer, ByVal value As RSZW_TEMPLATE)
        List.Insert(index, value)
    End Sub

    Public Function IndexOf(ByVal value As RSZW_TEMPLATE) As Integer
        Return List.IndexOf(value)
    End Function

    Public Function Contains(ByVal value As RSZW_TEMPLATE) As Boolean
        Return List.Contains(value)
    End Function

    Public Sub Remove(ByVal value As RSZW_TEMPLATE)
        List.Remove(value)
    End Sub

    Public Sub CopyTo(ByVal array() As RSZW_TEMPLATE, ByVal index As Integer)
        List.CopyTo(array, index)
    End Sub

#End Region

End Class

''' <summary>
''' Row of one node in a tree of objects. PARENTID names another row's NODEID, so the tree shape
''' exists only through these strings. Nothing here checks that a parent exists or that the links
''' form no cycle.
''' </summary>
<System.Serializable()> _
  Public Class RSZW_TREENODES

    Dim _NODEID As String

    <System.Xml.Serialization.XmlElementAttribute("NODEID", Form:=Schema.XmlSchemaForm.Unqualified)> _
     Public Property NODEID() As String
        Get
            Return Me._NODEID
        End Get
        Set(ByVal value As String)
            Me._NODEID = value
        End Set
    End Property

    ''' <summary>
    ''' A parent reference by id text; a row whose PARENTID matches no NODEID in the table is still
    ''' stored.
    ''' </summary>
    Dim _PARENTID As String

    <System.Xml.Serialization.XmlElementAttribute("PARENTID", Form:=Schema.XmlSchemaForm.Unqualified)> _
     Public Property PARENTID() As String
        Get
            Return Me._PARENTID
        End Get
        Set(ByVal value As String)
            Me._PARENTID = value
        End Set
    End Property

    Dim _OBJUID As String

    <System.Xml.Serialization.XmlElementAttribute("OBJUID", Form:=Schema.XmlSchemaForm.Unqualified)> _
     Public Property OBJUID() As String
        Get
            Return Me._OBJUID
        End Get
        Set(ByVal value As String)
            Me._OBJUID = value
        End Set
    End Property

    Dim _OBJTYPE As String

    <System.Xml.Serialization.XmlElementAttribute("OBJTYPE", Form:=Schema.XmlSchemaForm.Unqualified)> _
     Public Property OBJTYPE() As String
        Get
            Return Me._OBJTYPE
        End Get
        Set(ByVal value As String)
            Me._OBJTYPE = value
        End Set
    End Property

    Dim _OBJTEXT As String

    <System.Xml.Serialization.XmlElementAttribute("OBJTEXT", Form:=Schema.XmlSchemaForm.Unqualified)> _
     Public Property OBJTEXT() As String
        Get
            Return Me._OBJTEXT
        End Get
        Set(ByVal value As String)
            Me._OBJTEXT = value
        End Set
    End Property

    Dim _OBJTECHNAME As String

    <System.Xml.Serialization.XmlElementAttribute("OBJTECHNAME", Form:=Schema.XmlSchemaForm.Unqualified)> _
     Public Property OBJTECHNAME() As String
        Get
            Return Me._OBJTECHNAME
        End Get
        Set(ByVal value As String)
            Me._OBJTECHNAME = value
        End Set
    End Property

    ''' <summary>
    ''' ISFOLDER, EXPANDED, EXPANDER and AUTH are text flags, so every test on them is a string
    ''' comparison made by the caller.
    ''' </summary>
    Dim _ISFOLDER As String

    <System.Xml.Serialization.XmlElementAttribute("ISFOLDER", Form:=Schema.XmlSchemaForm.Unqualified)> _
     Public Property ISFOLDER() As String
        Get
            Return Me._ISFOLDER
        End Get
        Set(ByVal value As String)
            Me._ISFOLDER = value
        End Set
    End Property

    Dim _EXPANDED As String

    <System.Xml.Serialization.XmlElementAttribute("EXPANDED", Form:=Schema.XmlSchemaForm.Unqualified)> _
     Public Property EXPANDED() As String
        Get
            Return Me._EXPANDED
        End Get
        Set(ByVal value As String)
            Me._EXPANDED = value
        End Set
    End Property

    Dim _EXPANDER As String

    <System.Xml.Serialization.XmlElementAttribute("EXPANDER", Form:=Schema.XmlSchemaForm.Unqualified)> _
     Public Property EXPANDER() As String
        Get
            Return Me._EXPANDER
        End Get
        Set(ByVal value As String)
            Me._EXPANDER = value
        End Set
    End Property

    Dim _AUTH As String

    <System.Xml.Serialization.XmlElementAttribute("AUTH", Form:=Schema.XmlSchemaForm.Unqualified)> _
     Public Property AUTH() As String
        Get
            Return Me._AUTH
        End Get
        Set(ByVal value As String)
            Me._AUTH = value
        End Set
    End Property

    Dim _ICONID As String

    <System.Xml.Serialization.XmlElementAttribute("ICONID", Form:=Schema.XmlSchemaForm.Unqualified)> _
     Public Property ICONID() As String
        Get
            Return Me._ICONID
        End Get
        Set(ByVal value As String)
            Me._ICONID = value
        End Set
    End Property

    ''' <summary>
    ''' Timestamps are kept as text, so ordering them as strings is correct only when every value
    ''' has the same width and digit layout; "9" sorts after "10" as text.
    ''' </summary>
    Dim _TMSTMP_MOD As String

    <System.Xml.Serialization.XmlElementAttribute("TMSTMP_MOD", Form:=Schema.XmlSchemaForm.Unqualified)> _
     Public Property TMSTMP_MOD() As String
        Get
            Return Me._TMSTMP_MOD
        End Get
        Set(ByVal value As String)
            Me._TMSTMP_MOD = value
        End Set
    End Property

    Dim _TMSTMP_MOD_EXT As String

    <System.Xml.Serialization.XmlElementAttribute("TMSTMP_MOD_EXT", Form:=Schema.XmlSchemaForm.Unqualified)> _
     Public Property TMSTMP_MOD_EXT() As String
        Get
            Return Me._TMSTMP_MOD_EXT
        End Get
        Set(ByVal value As String)
            Me._TMSTMP_MOD_EXT = value
        End Set
    End Property

    Dim _USER_MOD As String

    <System.Xml.Serialization.XmlElementAttribute("USER_MOD", Form:=Schema.XmlSchemaForm.Unqualified)> _
     Public Property USER_MOD() As String
        Get
            Return Me._USER_MOD
        End Get
        Set(ByVal value As String)
            Me._USER_MOD = value
        End Set
    End Property

    ''' <summary>
    ''' ATTRIBKEY and ATTRIBTEXT are a key and its display text stored together; neither is looked
    ''' up from the other.
    ''' </summary>
    Dim _ATTRIBKEY As String

    <System.Xml.Serialization.XmlElementAttribute("ATTRIBKEY", Form:=Schema.XmlSchemaForm.Unqualified)> _
     Public Property ATTRIBKEY() As String
        Get
            Return Me._ATTRIBKEY
        End Get
        Set(ByVal value As String)
            Me._ATTRIBKEY = value
        End Set
    End Property

    Dim _ATTRIBTEXT As String

    <System.Xml.Serialization.XmlElementAttribute("ATTRIBTEXT", Form:=Schema.XmlSchemaForm.Unqualified)> _
     Public Property ATTRIBTEXT() As String
        Get
            Return Me._ATTRIBTEXT
        End Get
        Set(ByVal value As String)
            Me._ATTRIBTEXT = value
        End Set
    End Property

    ''' <summary>
    ''' PATH is supplied text and is not rebuilt from the PARENTID chain, so it can differ from the
    ''' tree the ids describe.
    ''' </summary>
    Dim _PATH As String

    <System.Xml.Serialization.XmlElementAttribute("PATH", Form:=Schema.XmlSchemaForm.Unqualified)> _
     Public Property PATH() As String
        Get
            Return Me._PATH
        End Get
        Set(ByVal value As String)
            Me._PATH = value
        End Set
    End Property

    Dim _QUERY_ROLE_ID As String

    <System.Xml.Serialization.XmlElementAttribute("QUERY_ROLE_ID", Form:=Schema.XmlSchemaForm.Unqualified)> _
     Public Property QUERY_ROLE_ID() As String
        Get
            Return Me._QUERY_ROLE_ID
        End Get
        Set(ByVal value As String)
            Me._QUERY_ROLE_ID = value
        End Set
    End Property

End Class

''' <summary>
''' Typed table of RSZW_TREENODES rows. Row order is whatever order rows were added or inserted; it
''' is not sorted by NODEID or PARENTID.
''' </summary>
<System.Serializable()> _
Public Class RSZW_TREENODESTable
Inherits BExTable
#Region "Constructor"
    Public Sub New()
    End Sub
#End Region

#Region "List-Methods"


    ''' <summary>
    ''' Names RSZW_TREENODES as the row class.
    ''' </summary>
    Public Function GetElementType() As System.Type
        Return GetType(RSZW_TREENODES)
    End Function

    Public Function CreateNewRow() As Object
        Return New RSZW_TREENODES
    End Function

    ''' <summary>
    ''' Indexer with a cast to RSZW_TREENODES.
    ''' </summary>
    Default Public Property Item(ByVal index As Integer) As RSZW_TREENODES
        Get
            Return CType(List(index), RSZW_TREENODES)
        End Get
        Set(ByVal Value As RSZW_TREENODES)
            List(index) = Value
        End Set
    End Property


    ''' <summary>
    ''' Appends at the end; a child can be added before its parent because no link is checked.
    ''' </summary>
    Public Function Add(ByVal value As RSZW_TREENODES) As Integer
        Return List.Add(value)
    End Function

    ''' <summary>
    ''' Inserting shifts later rows, which does not change any PARENTID link because those links use
    ''' ids, not positions.
    ''' </summary>
    Public Sub Insert(ByVal index As Integer, ByVal value As RSZW_TREENODES)
        List.Insert(index, value)
    End Sub

    Public Function IndexOf(ByVal value As RSZW_TREENODES) As Integer
        Return List.IndexOf(value)
    End Function

    Public Function Contains(ByVal value As RSZW_TREENODES) As Boolean
        Return List.Contains(value)
    End Function

    Public Sub Remove(ByVal value As RSZW_TREENODES)
        List.Remove(value)
    End Sub

    Public Sub CopyTo(ByVal array() As RSZW_TREENODES, ByVal index As Integer)
        List.CopyTo(array, index)
    End Sub

#End Region

End Class

''' <summary>
''' Typed table whose rows are RSZW_S_X_TLOGO_PROPERTIES. Its name does not end in Table, so code
''' that finds tables by that suffix will miss it; every member names the S row class, not a class
''' with this table's name.
''' </summary>
<System.Serializable()> _
Public Class RSZW_T_X_TLOGO_PROPERTIES
Inherits BExTable
#Region "Constructor"
    Public Sub New()
    End Sub
#End Region

#Region "List-Methods"


    ''' <summary>
    ''' Returns RSZW_S_X_TLOGO_PROPERTIES; this must match the Item cast below.
    ''' </summary>
    Public Function GetElementType() As System.Type
        Return GetType(RSZW_S_X_TLOGO_PROPERTIES)
    End Function

    Public Function CreateNewRow() As Object
        Return New RSZW_S_X_TLOGO_PROPERTIES
    End Function

    ''' <summary>
    ''' Indexer that casts each stored object to RSZW_S_X_TLOGO_PROPERTIES.
    ''' </summary>
    Default Public Property Item(ByVal index As Integer) As RSZW_S_X_TLOGO_PROPERTIES
        Get
            Return CType(List(index), RSZW_S_X_TLOGO_PROPERTIES)
        End Get
        Set(ByVal Value As RSZW_S_X_TLOGO_PROPERTIES)
            List(index) = Value
        End Set
    End Property


    ''' <summary>
    ''' Appends without checking for a repeated TLOGO and OBJNM pair.
    ''' </summary>
    Public Function Add(ByVal value As RSZW_S_X_TLOGO_PROPERTIES) As Integer
        Return List.Add(value)
    End Function

    Public Sub Insert(ByVal index As Integer, ByVal value As RSZW_S_X_TLOGO_PROPERTIES)
        List.Insert(index, value)
    End Sub

    Public Function IndexOf(ByVal value As RSZW_S_X_TLOGO_PROPERTIES) As Integer
        Return List.IndexOf(value)
    End Function

    Public Function Contains(ByVal value As RSZW_S_X_TLOGO_PROPERTIES) As Boolean
        Return List.Contains(value)
    End Function

    Public Sub Remove(ByVal value As RSZW_S_X_TLOGO_PROPERTIES)
        List.Remove(value)
    End Sub

    Public Sub CopyTo(ByVal array() As RSZW_S_X_TLOGO_PROPERTIES, ByVal index As Integer)
        List.CopyTo(array, index)
    End Sub

#End Region

End Class

''' <summary>
''' Row of one use relation: OBJID and OBJTYPE name the object, and the REF fields name one object
''' that is related to it, with REFTYPE saying how. An object with several references needs one row
''' per reference.
''' </summary>
<System.Serializable()> _
  Public Class RSZW_USELIST

    Dim _OBJID As String

    <System.Xml.Serialization.XmlElementAttribute("OBJID", Form:=Schema.XmlSchemaForm.Unqualified)> _
     Public Property OBJID() As String
        Get
            Return Me._OBJID
        End Get
        Set(ByVal value As String)
            Me._OBJID = value
        End Set
    End Property

    Dim _OBJTYPE As String

    <System.Xml.Serialization.XmlElementAttribute("OBJTYPE", Form:=Schema.XmlSchemaForm.Unqualified)> _
     Public Property OBJTYPE() As String
        Get
            Return Me._OBJTYPE
        End Get
        Set(ByVal value As String)
            Me._OBJTYPE = value
        End Set
    End Property

    ''' <summary>
    ''' REFTYPE is free text; no set of relation kinds is defined here.
    ''' </summary>
    Dim _REFTYPE As String

    <System.Xml.Serialization.XmlElementAttribute("REFTYPE", Form:=Schema.XmlSchemaForm.Unqualified)> _
     Public Property REFTYPE() As String
        Get
            Return Me._REFTYPE
        End Get
        Set(ByVal value As String)
            Me._REFTYPE = value
        End Set
    End Property

    Dim _REFOBJID As String

    <System.Xml.Serialization.XmlElementAttribute("REFOBJID", Form:=Schema.XmlSchemaForm.Unqualified)> _
     Public Property REFOBJID() As String
        Get
            Return Me._REFOBJID
        End Get
        Set(ByVal value As String)
            Me._REFOBJID = value
        End Set
    End Property

    Dim _REFOBJTYPE As String

    <System.Xml.Serialization.XmlElementAttribute("REFOBJTYPE", Form:=Schema.XmlSchemaForm.Unqualified)> _
     Public Property REFOBJTYPE() As String
        Get
            Return Me._REFOBJTYPE
        End Get
        Set(ByVal value As String)
            Me._REFOBJTYPE = value
        End Set
    End Property

    ''' <summary>
    ''' REFOBJTEXT and REFOBJICON are display data carried with the row, not fetched from the
    ''' referenced object.
    ''' </summary>
    Dim _REFOBJTEXT As String

    <System.Xml.Serialization.XmlElementAttribute("REFOBJTEXT", Form:=Schema.XmlSchemaForm.Unqualified)> _
     Public Property REFOBJTEXT() As String
        Get
            Return Me._REFOBJTEXT
        End Get
        Set(ByVal value As String)
            Me._REFOBJTEXT = value
        End Set
    End Property

    Dim _REFOBJICON As String

    <System.Xml.Serialization.XmlElementAttribute("REFOBJICON", Form:=Schema.XmlSchemaForm.Unqualified)> _
     Public Property REFOBJICON() As String
        Get
            Return Me._REFOBJICON
        End Get
        Set(ByVal value As String)
            Me._REFOBJICON = value
        End Set
    End Property

End Class

''' <summary>
''' Typed table of RSZW_USELIST rows, with the same members and rules as the tables above.
''' </summary>
<System.Serializable()> _
Public Class RSZW_USELISTTable
Inherits BExTable
#Region "Constructor"
    Public Sub New()
    End Sub
#End Region

#Region "List-Methods"


    ''' <summary>
    ''' Names RSZW_USELIST as the row class.
    ''' </summary>
    Public Function GetElementType() As System.Type
        Return GetType(RSZW_USELIST)
    End Function

    Public Function CreateNewRow() As Object
        Return New RSZW_USELIST
    End Function

    ''' <summary>
    ''' Indexer with a cast to RSZW_USELIST.
    ''' </summary>
    Default Public Property Item(ByVal index As Integer) As RSZW_USELIST
        Get
            Return CType(List(index), RSZW_USELIST)
        End Get
        Set(ByVal Value As RSZW_USELIST)
            List(index) = Value
        End Set
    End Property


    ''' <summary>
    ''' Appends at the end; repeated relation rows are kept as separate entries.
    ''' </summary>
    Public Function Add(ByVal value As RSZW_USELIST) As Integer
        Return List.Add(value)
    End Function

    Public Sub Insert(ByVal index As Integer, ByVal value As RSZW_USELIST)
        List.Insert(index, value)
    End Sub

    Public Function IndexOf(ByVal value As RSZW_USELIST) As Integer
        Return List.IndexOf(value)
    End Function

    Public Function Contains(ByVal value As RSZW_USELIST) As Boolean
        Return List.Contains(value)
    End Function

    Public Sub Remove(ByVal value As RSZW_USELIST)
        List.Remove(value)
    End Sub

    Public Sub CopyTo(ByVal array() As RSZW_USELIST, ByVal index As Integer)
        List.CopyTo(array, index)
    End Sub

#End Region

End Class

''' <summary>
''' Row of one text line of a template in one language. TMPLID, LANGU and TEXT_KEY select the text,
''' and TEXT_ORDNUMC gives its position among lines with the same key.
''' </summary>
<System.Serializable()> _
  Public Class RSZW_X_TEMPLATETEXT

    Dim _TMPLID As String

    <System.Xml.Serialization.XmlElementAttribute("TMPLID", Form:=Schema.XmlSchemaForm.Unqualified)> _
     Public Property TMPLID() As String
        Get
            Return Me._TMPLID
        End Get
        Set(ByVal value As String)
            Me._TMPLID = value
        End Set
    End Property

    Dim _LANGU As String

    <System.Xml.Serialization.XmlElementAttribute("LANGU", Form:=Schema.XmlSchemaForm.Unqualified)> _
     Public Property LANGU() As String
        Get
            Return Me._LANGU
        End Get
        Set(ByVal value As String)
            Me._LANGU = value
        End Set
    End Property

    Dim _TEXT_KEY As String

    <System.Xml.Serialization.XmlElementAttribute("TEXT_KEY", Form:=Schema.XmlSchemaForm.Unqualified)> _
     Public Property TEXT_KEY() As String
        Get
            Return Me._TEXT_KEY
        End Get
        Set(ByVal value As String)
            Me._TEXT_KEY = value
        End Set
    End Property

    ''' <summary>
    ''' The order number is text, so sorting on it as a string puts "10" before "9"; convert to a
    ''' number or rely on fixed-width values before ordering lines.
    ''' </summary>
    Dim _TEXT_ORDNUMC As String

    <System.Xml.Serialization.XmlElementAttribute("TEXT_ORDNUMC", Form:=Schema.XmlSchemaForm.Unqualified)> _
     Public Property TEXT_ORDNUMC() As String
        Get
            Return Me._TEXT_ORDNUMC
        End Get
        Set(ByVal value As String)
            Me._TEXT_ORDNUMC = value
        End Set
    End Property

    ''' <summary>
    ''' TEXT holds one piece of the text; joining the pieces of a key in order is left to the
    ''' caller.
    ''' </summary>
    Dim _TEXT As String

    <System.Xml.Serialization.XmlElementAttribute("TEXT", Form:=Schema.XmlSchemaForm.Unqualified)> _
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
''' Typed table of RSZW_X_TEMPLATETEXT rows. Rows keep insertion order, which need not follow
''' TEXT_ORDNUMC.
''' </summary>
<System.Serializable()> _
Public Class RSZW_X_TEMPLATETEXTTable
Inherits BExTable
#Region "Constructor"
    Public Sub New()
    End Sub
#End Region

#Region "List-Methods"


    ''' <summary>
    ''' Names RSZW_X_TEMPLATETEXT as the row class.
    ''' </summary>
    Public Function GetElementType() As System.Type
        Return GetType(RSZW_X_TEMPLATETEXT)
    End Function

    Public Function CreateNewRow() As Object
        Return New RSZW_X_TEMPLATETEXT
    End Function

    ''' <summary>
    ''' Indexer with a cast to RSZW_X_TEMPLATETEXT.
    ''' </summary>
    Default Public Property Item(ByVal index As Integer) As RSZW_X_TEMPLATETEXT
        Get
            Return CType(List(index), RSZW_X_TEMPLATETEXT)
        End Get
        Set(ByVal Value As RSZW_X_TEMPLATETEXT)
            List(index) = Value
        End Set
    End Property


    ''' <summary>
    ''' Appends at the end without placing the row by its order number.
    ''' </summary>
    Public Function Add(ByVal value As RSZW_X_TEMPLATETEXT) As Integer
        Return List.Add(value)
    End Function

    Public Sub Insert(ByVal index As Integer, ByVal value As RSZW_X_TEMPLATETEXT)
        List.Insert(index, value)
    End Sub

    Public Function IndexOf(ByVal value As RSZW_X_TEMPLATETEXT) As Integer
        Return List.IndexOf(value)
    End Function

    Public Function Contains(ByVal value As RSZW_X_TEMPLATETEXT) As Boolean
        Return List.Contains(value)
    End Function

    Public Sub Remove(ByVal value As RSZW_X_TEMPLATETEXT)
        List.Remove(value)
    End Sub

    Public Sub CopyTo(ByVal array() As RSZW_X_TEMPLATETEXT, ByVal index As Integer)
        List.CopyTo(array, index)
    End Sub

#End Region

End Class

''' <summary>
''' Two-field row pairing an id with a URL. No table class in this file holds it, so it is used as a
''' single object.
''' </summary>
<System.Serializable()> _
    Public Class RZX2_EPAR_NODE_PROPERTIES

    Dim _SAP_GUID As String

    <System.Xml.Serialization.XmlElementAttribute("SAP_GUID", Form:=Schema.XmlSchemaForm.Unqualified)> _
     Public Property SAP_GUID() As String
        Get
            Return Me._SAP_GUID
        End Get
        Set(ByVal value As String)
            Me._SAP_GUID = value
        End Set
    End Property

    ''' <summary>
    ''' URL is stored as plain text and is not parsed or checked as a URI.
    ''' </summary>
    Dim _URL As String

    <System.Xml.Serialization.XmlElementAttribute("URL", Form:=Schema.XmlSchemaForm.Unqualified)> _
     Public Property URL() As String
        Get
            Return Me._URL
        End Get
        Set(ByVal value As String)
            Me._URL = value
        End Set
    End Property

End Class

End Namespace
