' Describes one tree node as a flat record of strings in RSBB_NODES_TREE, plus
' RSBB_NODES_TREETable, which stores nodes in the inherited BExTable List behind typed members.
' The tree exists only through the key fields on each row; no code here links, orders or validates
' nodes. A caller builds nodes with the setters, adds them in any order, and reads them back by
' index.
Namespace com.sap.bi.et.Communication.RZX0

''' <summary>
''' Unlike the serializable row types beside it, this class has no Serializable attribute. .NET
''' binary formatting of a node therefore raises SerializationException.
''' </summary>
Public Class RSBB_NODES_TREE

    ''' <summary>
    ''' OBJECT_KEY and PARENT_KEY are plain strings, and the class builds no tree from them. Cycles,
    ''' missing parents and duplicate keys are all accepted, so code that walks the rows must handle
    ''' them.
    ''' </summary>
    Private _OBJECT_KEY As String

    Public Property OBJECT_KEY() As String
        Get
            Return _OBJECT_KEY
        End Get
        Set(ByVal Value As String)
            _OBJECT_KEY = Value
        End Set
    End Property

    Private _PARENT_KEY As String

    Public Property PARENT_KEY() As String
        Get
            Return Me._PARENT_KEY
        End Get
        Set(ByVal Value As String)
            Me._PARENT_KEY = Value
        End Set
    End Property

    Private _GUID As String

    Public Property GUID() As String
        Get
            Return Me._GUID
        End Get
        Set(ByVal Value As String)
            Me._GUID = Value
        End Set
    End Property

    Private _TEXT As String

    Public Property TEXT() As String
        Get
            Return _TEXT
        End Get
        Set(ByVal Value As String)
            _TEXT = Value
        End Set
    End Property

    Private _ICONID As String

    Public Property ICONID() As String
        Get
            Return _ICONID
        End Get
        Set(ByVal Value As String)
            _ICONID = Value
        End Set
    End Property

    Private _DISABLED_ICONID As String

    Public Property DISABLED_ICONID() As String
        Get
            Return _DISABLED_ICONID
        End Get
        Set(ByVal Value As String)
            _DISABLED_ICONID = Value
        End Set
    End Property

    ''' <summary>
    ''' HIDDEN, DISABLED, ISFOLDER, EXPANDED and EXPANDER are held as text, not Boolean, so any test
    ''' must compare strings. An unset one reads as Nothing.
    ''' </summary>
    Private _HIDDEN As String

    Public Property HIDDEN() As String
        Get
            Return _HIDDEN
        End Get
        Set(ByVal Value As String)
            _HIDDEN = Value
        End Set
    End Property

    Private _DISABLED As String

    Public Property DISABLED() As String
        Get
            Return _DISABLED
        End Get
        Set(ByVal Value As String)
            _DISABLED = Value
        End Set
    End Property

    Private _ISFOLDER As String

    Public Property ISFOLDER() As String
        Get
            Return _ISFOLDER
        End Get
        Set(ByVal Value As String)
            _ISFOLDER = Value
        End Set
    End Property

    Private _EXPANDED As String

    Public Property EXPANDED() As String
        Get
            Return _EXPANDED
        End Get
        Set(ByVal Value As String)
            _EXPANDED = Value
        End Set
    End Property

    Private _EXPANDER As String

    Public Property EXPANDER() As String
        Get
            Return _EXPANDER
        End Get
        Set(ByVal Value As String)
            _EXPANDER = Value
        End Set
    End Property

End Class


''' <summary>
''' Typsichere Auflistung von RSBB_NODES_TREE.
''' </summary>
Public Class RSBB_NODES_TREETable
    Inherits BExTable
    ''' <summary>
    ''' Gibt den Typ der Elemente in der Auflistung zurück.
    ''' </summary>
    ''' <returns>System.Type</returns>
    Public Function GetElementType() As System.Type
        Return GetType(RSBB_NODES_TREE)
    End Function
    ''' <summary>
    ''' Erstellen ein neues Objekt von diesem Typ.
    ''' </summary>
    ''' <returns>RSBB_NODES_TREE</returns>
    Public Function CreateNewRow() As Object
        ' Creates a node with every field Nothing. It is not inserted anywhere until Add or Insert
        ' is called.
        Return New RSBB_NODES_TREE
    End Function
    Public Default Property Item(ByVal index As Integer) As RSBB_NODES_TREE
        Get
            ' Raises InvalidCastException if the entry at index is not an RSBB_NODES_TREE.
            Return CType(List(index), RSBB_NODES_TREE)
        End Get
        Set(ByVal Value As RSBB_NODES_TREE)
            List(index) = Value
        End Set
    End Property
    ''' <summary>
    ''' Does not check for a duplicate OBJECT_KEY, so adding two nodes with the same key leaves both
    ''' in the table.
    ''' </summary>
    Public Function Add(ByVal value As RSBB_NODES_TREE) As Integer
        Return List.Add(value)
    End Function
    Public Sub Insert(ByVal index As Integer, ByVal value As RSBB_NODES_TREE)
        List.Insert(index, value)
    End Sub
    ''' <summary>
    ''' With no Equals override, a new node built with the same OBJECT_KEY will not match the stored
    ''' one. To find a node by key, iterate and compare OBJECT_KEY.
    ''' </summary>
    Public Function IndexOf(ByVal value As RSBB_NODES_TREE) As Integer
        Return List.IndexOf(value)
    End Function
    Public Function Contains(ByVal value As RSBB_NODES_TREE) As Boolean
        Return List.Contains(value)
    End Function
    Public Sub Remove(ByVal value As RSBB_NODES_TREE)
        List.Remove(value)
    End Sub
    Public Sub CopyTo(ByVal array() As RSBB_NODES_TREE, ByVal index As Integer)
        List.CopyTo(array, index)
    End Sub
End Class
End namespace
