' Defines row records and typed table collections that carry data for the RSOBJS RFC interface as
' XML. Each row class is a flat set of string properties, and XmlSerializer maps each one to an
' unqualified child element of the same name. Each table class inherits BExTable and wraps the
' inherited List with members typed to one row class, so callers can add and read rows without
' casting. GetElementType and CreateNewRow return a table's row class and a fresh blank row.
Imports System.Xml.Serialization



Namespace com.sap.bi.et.Communication.RSOBJS_RFC_INTERFACE

'''<remarks/>
<Serializable()>  _
Public Class RSOS_S_SRCHATTR
    
    ''' <summary>
    ''' Backing fields start as Nothing, and XmlSerializer writes no element for an XmlElement
    ''' property whose value is Nothing, so an unset field is absent from the XML rather than empty.
    ''' The Serializable attribute lets binary formatters copy these private fields directly,
    ''' bypassing the properties.
    ''' </summary>
    Private _OBJ_TYPE As String
    
    Private _SEARCH_ATR As String
    
    Private _TXTLG As String
    
    Private _VALUE As String
    
    '''<remarks/>
    <XmlElement("OBJ_TYPE",Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
    Public Property OBJ_TYPE() As String
        Get
            ' Getters and setters do no trimming, checking or conversion, so any string, Nothing
            ' included, reaches the XML exactly as stored.
            Return Me._OBJ_TYPE
        End Get
        Set
            ' Inside a setter the implicit parameter named value shadows any member of the same
            ' name, so this stores the incoming string.
            Me._OBJ_TYPE = value
        End Set
    End Property
    
    '''<remarks/>
    <XmlElement("SEARCH_ATR",Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
    Public Property SEARCH_ATR() As String
        Get
            ' The wire name SEARCH_ATR comes from the attribute string, not the property name, so
            ' renaming the property leaves the XML unchanged and editing the attribute does not.
            Return Me._SEARCH_ATR
        End Get
        Set
            Me._SEARCH_ATR = value
        End Set
    End Property
    
    '''<remarks/>
    <XmlElement("TXTLG",Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
    Public Property TXTLG() As String
        Get
            ' Like every row property here, TXTLG is serialized as an unqualified element, so it
            ' carries no namespace prefix even when the enclosing document declares one.
            Return Me._TXTLG
        End Get
        Set
            Me._TXTLG = value
        End Set
    End Property
    
    '''<remarks/>
    <XmlElement("VALUE",Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
    Public Property VALUE() As String
        Get
            ' The property is named VALUE and the setter parameter value; VB ignores case, but the
            ' parameter wins inside Set, so the next setter line stores the argument rather than
            ' reading the property back.
            Return Me._VALUE
        End Get
        Set
            Me._VALUE = value
        End Set
    End Property
End Class

'''<remarks/>
<Serializable()>  _
Public Class RSOS_T_SRCHATTR
        Inherits BExTable
    
    '''<remarks/>
    Public Function GetElementType() As System.Type
        ' Returns the row class itself, not an instance. It must name the same class as
        ' CreateNewRow and the Item property, or a row made by one would fail the CType cast in
        ' the other.
        Return GetType(RSOS_S_SRCHATTR)
    End Function

    '''<remarks/>
    Public Overloads Function CreateNewRow() As Object
        ' Returns a blank row with every field Nothing, typed as Object. The row is not added to
        ' the table, so the caller must fill it and call Add.
        Return New RSOS_S_SRCHATTR
    End Function

    '''<remarks/>
    Default Public Shadows Property Item(ByVal index As Integer) As RSOS_S_SRCHATTR
        Get
            ' CType on a slot holding Nothing returns Nothing, but a slot holding an object of any
            ' other class throws InvalidCastException here rather than when the row is stored.
            Return CType(Me.List(index),RSOS_S_SRCHATTR)
        End Get
        Set
            ' The typed parameter lets only RSOS_S_SRCHATTR rows or Nothing be stored through this
            ' indexer, replacing the entry at an existing position.
            Me.List(index) = value
        End Set
    End Property

    '''<remarks/>
    Public Overloads Function Add(ByVal value As RSOS_S_SRCHATTR) As Integer
        ' Returns the index the underlying list reports for the appended row. For example, adding
        ' to a table that already has 3 rows reports position 3.
        Return MyBase.List.Add(value)
    End Function 

    '''<remarks/>
    Public Overloads Sub Insert(ByVal index As Integer, ByVal value As RSOS_S_SRCHATTR)
        ' Rows at and after index move up one place. For example, inserting at 1 into rows A, B, C
        ' gives A, new row, B, C.
        MyBase.List.Insert((index), value)
    End Sub

    '''<remarks/>
    Public Overloads Function IndexOf(ByVal value As RSOS_S_SRCHATTR) As Integer
        ' RSOS_S_SRCHATTR does not override Equals, so matching is by reference. A separate row
        ' with identical field values is not found, and the result is -1.
        Return MyBase.List.IndexOf(value)
    End Function

    '''<remarks/>
    Public Overloads Function Contains(ByVal value As RSOS_S_SRCHATTR) As Boolean
        ' Uses the same reference match as IndexOf, so this is True only for the very row object
        ' that was added.
        Return MyBase.List.Contains(value)
    End Function

    '''<remarks/>
    Public Overloads Sub Remove(ByVal value As RSOS_S_SRCHATTR)
        ' Removes the first entry that is the same object as value. A look-alike row with equal
        ' fields removes nothing.
        MyBase.List.Remove(value)
    End Sub

    '''<remarks/>
    Public Overloads Sub CopyTo(ByVal array() As RSOS_S_SRCHATTR, ByVal index As Integer)
        ' Copies rows in table order into array, starting at index. The array needs room for every
        ' row from that position on.
        MyBase.List.CopyTo(array, index)
    End Sub
End Class

'''<remarks/>
<Serializable()>  _
Public Class RSOBJS_S_WHERE_USED_LIST
    
    ''' <summary>
    ''' RSOBJS_S_WHERE_USED_LIST also has no Equals override, so IndexOf, Contains and Remove on
    ''' RSOBJS_T_WHERE_USED_LIST match rows by object reference, not by field values.
    ''' </summary>
    Private _OBJ_TYPE As String
    
    Private _OBJ_KEY As String
    
    Private _OBJ_TEXT As String
    
    Private _ROLE As String
    
    Private _ROLE_TEXT As String
    
    Private _PARENT_TEXT As String
    
    '''<remarks/>
    <XmlElement("OBJ_TYPE",Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
    Public Property OBJ_TYPE() As String
        Get
            ' All six properties are independent strings. Nothing here links OBJ_TYPE to OBJ_KEY
            ' or ROLE to ROLE_TEXT, so any consistency between them is left to the caller.
            Return Me._OBJ_TYPE
        End Get
        Set
            Me._OBJ_TYPE = value
        End Set
    End Property
    
    '''<remarks/>
    <XmlElement("OBJ_KEY",Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
    Public Property OBJ_KEY() As String
        Get
            Return Me._OBJ_KEY
        End Get
        Set
            Me._OBJ_KEY = value
        End Set
    End Property
    
    '''<remarks/>
    <XmlElement("OBJ_TEXT",Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
    Public Property OBJ_TEXT() As String
        Get
            Return Me._OBJ_TEXT
        End Get
        Set
            Me._OBJ_TEXT = value
        End Set
    End Property
    
    '''<remarks/>
    <XmlElement("ROLE",Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
    Public Property ROLE() As String
        Get
            Return Me._ROLE
        End Get
        Set
            ' Setting ROLE leaves ROLE_TEXT as it was; each field is stored and serialized on its
            ' own.
            Me._ROLE = value
        End Set
    End Property
    
    '''<remarks/>
    <XmlElement("ROLE_TEXT",Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
    Public Property ROLE_TEXT() As String
        Get
            Return Me._ROLE_TEXT
        End Get
        Set
            Me._ROLE_TEXT = value
        End Set
    End Property
    
    '''<remarks/>
    <XmlElement("PARENT_TEXT",Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
    Public Property PARENT_TEXT() As String
        Get
            Return Me._PARENT_TEXT
        End Get
        Set
            ' PARENT_TEXT is serialized as the last child element, following the order in which
            ' the properties are declared.
            Me._PARENT_TEXT = value
        End Set
    End Property
End Class

'''<remarks/>
<Serializable()>  _
Public Class RSOBJS_T_NAME_VALUES_RFC
        Inherits BExTable
    
    '''<remarks/>
    Public Function GetElementType() As System.Type
        ' Uses the same typed-wrapper pattern as RSOS_T_SRCHATTR. RSOBJS_S_NAME_VALUES_RFC appears
        ' in every member below, and all of them must change together if the row class changes.
        Return GetType(RSOBJS_S_NAME_VALUES_RFC)
    End Function

    '''<remarks/>
    Public Overloads Function CreateNewRow() As Object
        Return New RSOBJS_S_NAME_VALUES_RFC
    End Function

    '''<remarks/>
    Default Public Shadows Property Item(ByVal index As Integer) As RSOBJS_S_NAME_VALUES_RFC
        Get
            ' Throws InvalidCastException if the entry is an object of some other class; an entry
            ' holding Nothing comes back as Nothing.
            Return CType(Me.List(index),RSOBJS_S_NAME_VALUES_RFC)
        End Get
        Set
            Me.List(index) = value
        End Set
    End Property

    '''<remarks/>
    Public Overloads Function Add(ByVal value As RSOBJS_S_NAME_VALUES_RFC) As Integer
        ' Returns the index the underlying list reports for the appended row.
        Return MyBase.List.Add(value)
    End Function 

    '''<remarks/>
    Public Overloads Sub Insert(ByVal index As Integer, ByVal value As RSOBJS_S_NAME_VALUES_RFC)
        MyBase.List.Insert((index), value)
    End Sub

    '''<remarks/>
    Public Overloads Function IndexOf(ByVal value As RSOBJS_S_NAME_VALUES_RFC) As Integer
        Return MyBase.List.IndexOf(value)
    End Function

    '''<remarks/>
    Public Overloads Function Contains(ByVal value As RSOBJS_S_NAME_VALUES_RFC) As Boolean
        Return MyBase.List.Contains(value)
    End Function

    '''<remarks/>
    Public Overloads Sub Remove(ByVal value As RSOBJS_S_NAME_VALUES_RFC)
        MyBase.List.Remove(value)
    End Sub

    '''<remarks/>
    Public Overloads Sub CopyTo(ByVal array() As RSOBJS_S_NAME_VALUES_RFC, ByVal index As Integer)
        MyBase.List.CopyTo(array, index)
    End Sub
End Class

'''<remarks/>
<Serializable()>  _
Public Class RSOBJS_T_DISP_VALUES_RFC
        Inherits BExTable
    
    '''<remarks/>
    Public Function GetElementType() As System.Type
        ' Row type for this table; it must agree with CreateNewRow and the Item cast.
        Return GetType(RSOBJS_S_DISP_VALUES_RFC)
    End Function

    '''<remarks/>
    Public Overloads Function CreateNewRow() As Object
        Return New RSOBJS_S_DISP_VALUES_RFC
    End Function

    '''<remarks/>
    Default Public Shadows Property Item(ByVal index As Integer) As RSOBJS_S_DISP_VALUES_RFC
        Get
            ' The cast is the only place a wrongly typed entry is detected.
            Return CType(Me.List(index),RSOBJS_S_DISP_VALUES_RFC)
        End Get
        Set
            Me.List(index) = value
        End Set
    End Property

    '''<remarks/>
    Public Overloads Function Add(ByVal value As RSOBJS_S_DISP_VALUES_RFC) As Integer
        Return MyBase.List.Add(value)
    End Function 

    '''<remarks/>
    Public Overloads Sub Insert(ByVal index As Integer, ByVal value As RSOBJS_S_DISP_VALUES_RFC)
        ' Later rows shift up by one, so any indexes saved before the insert point to different
        ' rows afterwards.
        MyBase.List.Insert((index), value)
    End Sub

    '''<remarks/>
    Public Overloads Function IndexOf(ByVal value As RSOBJS_S_DISP_VALUES_RFC) As Integer
        Return MyBase.List.IndexOf(value)
    End Function

    '''<remarks/>
    Public Overloads Function Contains(ByVal value As RSOBJS_S_DISP_VALUES_RFC) As Boolean
        Return MyBase.List.Contains(value)
    End Function

    '''<remarks/>
    Public Overloads Sub Remove(ByVal value As RSOBJS_S_DISP_VALUES_RFC)
        MyBase.List.Remove(value)
    End Sub

    '''<remarks/>
    Public Overloads Sub CopyTo(ByVal array() As RSOBJS_S_DISP_VALUES_RFC, ByVal index As Integer)
        MyBase.List.CopyTo(array, index)
    End Sub
End Class

'''<remarks/>
<Serializable()>  _
Public Class RSOBJS_T_NODES_RFC
        Inherits BExTable
    
    '''<remarks/>
    Public Function GetElementType() As System.Type
        ' Row type for this table; CreateNewRow and Item depend on it naming the same class.
        Return GetType(RSOBJS_S_NODES_RFC)
    End Function

    '''<remarks/>
    Public Overloads Function CreateNewRow() As Object
        Return New RSOBJS_S_NODES_RFC
    End Function

    '''<remarks/>
    Default Public Shadows Property Item(ByVal index As Integer) As RSOBJS_S_NODES_RFC
        Get
            Return CType(Me.List(index),RSOBJS_S_NODES_RFC)
        End Get
        Set
            Me.List(index) = value
        End Set
    End Property

    '''<remarks/>
    Public Overloads Function Add(ByVal value As RSOBJS_S_NODES_RFC) As Integer
        Return MyBase.List.Add(value)
    End Function 

    '''<remarks/>
    Public Overloads Sub Insert(ByVal index As Integer, ByVal value As RSOBJS_S_NODES_RFC)
        ' Later rows shift up by one, so indexes saved before the insert now point one row too
        ' early.
        MyBase.List.Insert((index), value)
    End Sub

    '''<remarks/>
    Public Overloads Function IndexOf(ByVal value As RSOBJS_S_NODES_RFC) As Integer
        Return MyBase.List.IndexOf(value)
    End Function

    '''<remarks/>
    Public Overloads Function Contains(ByVal value As RSOBJS_S_NODES_RFC) As Boolean
        Return MyBase.List.Contains(value)
    End Function

    '''<remarks/>
    Public Overloads Sub Remove(ByVal value As RSOBJS_S_NODES_RFC)
        MyBase.List.Remove(value)
    End Sub

    '''<remarks/>
    Public Overloads Sub CopyTo(ByVal array() As RSOBJS_S_NODES_RFC, ByVal index As Integer)
        MyBase.List.CopyTo(array, index)
    End Sub
End Class

'''<remarks/>
<Serializable()>  _
Public Class RSOBJS_T_NODE_PROPERTIES
        Inherits BExTable
    
    '''<remarks/>
    Public Function GetElementType() As System.Type
        ' Row type for this table; it must match CreateNewRow and the Item cast.
        Return GetType(RSOBJS_S_NODE_PROPERTIES)
    End Function

    '''<remarks/>
    Public Overloads Function CreateNewRow() As Object
        Return New RSOBJS_S_NODE_PROPERTIES
    End Function

    '''<remarks/>
    Default Public Shadows Property Item(ByVal index As Integer) As RSOBJS_S_NODE_PROPERTIES
        Get
            Return CType(Me.List(index),RSOBJS_S_NODE_PROPERTIES)
        End Get
        Set
            Me.List(index) = value
        End Set
    End Property

    '''<remarks/>
    Public Overloads Function Add(ByVal value As RSOBJS_S_NODE_PROPERTIES) As Integer
        Return MyBase.List.Add(value)
    End Function 

    '''<remarks/>
    Public Overloads Sub Insert(ByVal index As Integer, ByVal value As RSOBJS_S_NODE_PROPERTIES)
        ' Rows at and after index move up one place; for example, inserting at 0 into a one-row
        ' table leaves the old row at 1.
        MyBase.List.Insert((index), value)
    End Sub

    '''<remarks/>
    Public Overloads Function IndexOf(ByVal value As RSOBJS_S_NODE_PROPERTIES) As Integer
        Return MyBase.List.IndexOf(value)
    End Function

    '''<remarks/>
    Public Overloads Function Contains(ByVal value As RSOBJS_S_NODE_PROPERTIES) As Boolean
        Return MyBase.List.Contains(value)
    End Function

    '''<remarks/>
    Public Overloads Sub Remove(ByVal value As RSOBJS_S_NODE_PROPERTIES)
        MyBase.List.Remove(value)
    End Sub

    '''<remarks/>
    Public Overloads Sub CopyTo(ByVal array() As RSOBJS_S_NODE_PROPERTIES, ByVal index As Integer)
        MyBase.List.CopyTo(array, index)
    End Sub
End Class

'''<remarks/>
<Serializable()>  _
Public Class RSOBJS_T_SEARCH_ATTR
        Inherits BExTable
    
    '''<remarks/>
    Public Function GetElementType() As System.Type
        ' Row type for this table, paired with CreateNewRow and the Item cast below.
        Return GetType(RSOBJS_S_SEARCH_ATTR)
    End Function

    '''<remarks/>
    Public Overloads Function CreateNewRow() As Object
        Return New RSOBJS_S_SEARCH_ATTR
    End Function

    '''<remarks/>
    Default Public Shadows Property Item(ByVal index As Integer) As RSOBJS_S_SEARCH_ATTR
        Get
            Return CType(Me.List(index),RSOBJS_S_SEARCH_ATTR)
        End Get
        Set
            Me.List(index) = value
        End Set
    End Property

    '''<remarks/>
    Public Overloads Function Add(ByVal value As RSOBJS_S_SEARCH_ATTR) As Integer
        Return MyBase.List.Add(value)
    End Function 

    '''<remarks/>
    Public Overloads Sub Insert(ByVal index As Integer, ByVal value As RSOBJS_S_SEARCH_ATTR)
        ' Rows at and after index move up one place.
        MyBase.List.Insert((index), value)
    End Sub

    '''<remarks/>
    Public Overloads Function IndexOf(ByVal value As RSOBJS_S_SEARCH_ATTR) As Integer
        Return MyBase.List.IndexOf(value)
    End Function

    '''<remarks/>
    Public Overloads Function Contains(ByVal value As RSOBJS_S_SEARCH_ATTR) As Boolean
        Return MyBase.List.Contains(value)
    End Function

    '''<remarks/>
    Public Overloads Sub Remove(ByVal value As RSOBJS_S_SEARCH_ATTR)
        MyBase.List.Remove(value)
    End Sub

    '''<remarks/>
    Public Overloads Sub CopyTo(ByVal array() As RSOBJS_S_SEARCH_ATTR, ByVal index As Integer)
        MyBase.List.CopyTo(array, index)
    End Sub
End Class

'''<remarks/>
<Serializable()>  _
Public Class RSOBJS_T_WHERE_USED_LIST
        Inherits BExTable
    
    '''<remarks/>
    Public Function GetElementType() As System.Type
        ' The row class RSOBJS_S_WHERE_USED_LIST is declared in this file, and its six string
        ' properties are what each entry of this table serializes.
        Return GetType(RSOBJS_S_WHERE_USED_LIST)
    End Function

    '''<remarks/>
    Public Overloads Function CreateNewRow() As Object
        ' The new row has all six fields set to Nothing and is not yet in the table.
        Return New RSOBJS_S_WHERE_USED_LIST
    End Function

    '''<remarks/>
    Default Public Shadows Property Item(ByVal index As Integer) As RSOBJS_S_WHERE_USED_LIST
        Get
            Return CType(Me.List(index),RSOBJS_S_WHERE_USED_LIST)
        End Get
        Set
            Me.List(index) = value
        End Set
    End Property

    '''<remarks/>
    Public Overloads Function Add(ByVal value As RSOBJS_S_WHERE_USED_LIST) As Integer
        Return MyBase.List.Add(value)
    End Function 

    '''<remarks/>
    Public Overloads Sub Insert(ByVal index As Integer, ByVal value As RSOBJS_S_WHERE_USED_LIST)
        MyBase.List.Insert((index), value)
    End Sub

    '''<remarks/>
    Public Overloads Function IndexOf(ByVal value As RSOBJS_S_WHERE_USED_LIST) As Integer
        ' Matches by reference because RSOBJS_S_WHERE_USED_LIST does not override Equals; a copy
        ' with equal fields gives -1.
        Return MyBase.List.IndexOf(value)
    End Function

    '''<remarks/>
    Public Overloads Function Contains(ByVal value As RSOBJS_S_WHERE_USED_LIST) As Boolean
        Return MyBase.List.Contains(value)
    End Function

    '''<remarks/>
    Public Overloads Sub Remove(ByVal value As RSOBJS_S_WHERE_USED_LIST)
        ' Only the identical row object is removed; a separate row with equal text stays where it
        ' is.
        MyBase.List.Remove(value)
    End Sub

    '''<remarks/>
    Public Overloads Sub CopyTo(ByVal array() As RSOBJS_S_WHERE_USED_LIST, ByVal index As Integer)
        ' Copies rows in table order into array, starting at index; the array needs room for all
        ' of them from there on.
        MyBase.List.CopyTo(array, index)
    End Sub
End Class
End Namespace
