' Defines RSRDEP, a record of mostly string fields plus one Integer, and RSRDEPTable, a BExTable
' subclass that stores RSRDEP rows in the inherited List through typed members. Values pass
' through the setters without conversion or checks. Table reads cast each stored object back to
' RSRDEP.
Namespace com.sap.bi.et.Communication.RZX0

''' <summary>
''' Carries no Serializable attribute, so .NET binary formatting of this type fails. RSR_X_DEP
''' declares the same fields and is serializable.
''' </summary>
Public Class RSRDEP

    Private _CHANM As String

    Public Property CHANM() As String
        Get
            Return Me._CHANM
        End Get
        Set(ByVal Value As String)
            Me._CHANM = Value
        End Set
    End Property

    ''' <summary>
    ''' CHAVL_INT and CHAVL_EXT are stored separately, and nothing converts one into the other or
    ''' checks that they agree.
    ''' </summary>
    Private _CHAVL_INT As String

    Public Property CHAVL_INT() As String
        Get
            Return Me._CHAVL_INT
        End Get
        Set(ByVal Value As String)
            Me._CHAVL_INT = Value
        End Set
    End Property

    Private _CHAVL_EXT As String

    Public Property CHAVL_EXT() As String
        Get
            Return Me._CHAVL_EXT
        End Get
        Set(ByVal Value As String)
            Me._CHAVL_EXT = Value
        End Set
    End Property

    Private _TXTSH As String

    Public Property TXTSH() As String
        Get
            Return Me._TXTSH
        End Get
        Set(ByVal Value As String)
            Me._TXTSH = Value
        End Set
    End Property

    Private _TXTMD As String

    Public Property TXTMD() As String
        Get
            Return Me._TXTMD
        End Get
        Set(ByVal Value As String)
            Me._TXTMD = Value
        End Set
    End Property

    Private _TXTLG As String

    Public Property TXTLG() As String
        Get
            Return Me._TXTLG
        End Get
        Set(ByVal Value As String)
            Me._TXTLG = Value
        End Set
    End Property

    ''' <summary>
    ''' FIXKZ is stored as given, with no restriction on its value.
    ''' </summary>
    Private _FIXKZ As String

    Public Property FIXKZ() As String
        Get
            Return Me._FIXKZ
        End Get
        Set(ByVal Value As String)
            Me._FIXKZ = Value
        End Set
    End Property

    ''' <summary>
    ''' DEPCHECK is the only Integer here, and it starts at 0 rather than Nothing. A row that never
    ''' set it cannot be told apart from one explicitly set to 0.
    ''' </summary>
    Private _DEPCHECK As Integer

    Public Property DEPCHECK() As Integer
        Get
            Return Me._DEPCHECK
        End Get
        Set(ByVal Value As Integer)
            Me._DEPCHECK = Value
        End Set
    End Property

    ''' <summary>
    ''' INTLEN is a String, so any numeric use needs a parse by the caller.
    ''' </summary>
    Private _INTLEN As String

    Public Property INTLEN() As String
        Get
            Return Me._INTLEN
        End Get
        Set(ByVal Value As String)
            Me._INTLEN = Value
        End Set
    End Property

    Private _LOWERCASE As String

    Public Property LOWERCASE() As String
        Get
            Return Me._LOWERCASE
        End Get
        Set(ByVal Value As String)
            Me._LOWERCASE = Value
        End Set
    End Property

End Class


''' <summary>
''' Typsichere Auflistung von RSRDEP.
''' </summary>
Public Class RSRDEPTable
    Inherits BExTable
    ''' <summary>
    ''' Gibt den Typ der Elemente in der Auflistung zurück.
    ''' </summary>
    ''' <returns>System.Type</returns>
    Public Function GetElementType() As System.Type
        Return GetType(RSRDEP)
    End Function
    ''' <summary>
    ''' Erstellen ein neues Objekt von diesem Typ.
    ''' </summary>
    ''' <returns>RSRDEP</returns>
    Public Function CreateNewRow() As Object
        ' Returns a new row in which DEPCHECK is 0 and every String field is Nothing.
        Return New RSRDEP
    End Function
    Public Default Property Item(ByVal index As Integer) As RSRDEP
        Get
            ' Raises InvalidCastException if a non-RSRDEP object sits at index.
            Return CType(List(index), RSRDEP)
        End Get
        Set(ByVal Value As RSRDEP)
            List(index) = Value
        End Set
    End Property
    Public Function Add(ByVal value As RSRDEP) As Integer
        Return List.Add(value)
    End Function
    Public Sub Insert(ByVal index As Integer, ByVal value As RSRDEP)
        List.Insert(index, value)
    End Sub
    ''' <summary>
    ''' Lookups compare by reference, because RSRDEP does not override Equals.
    ''' </summary>
    Public Function IndexOf(ByVal value As RSRDEP) As Integer
        Return List.IndexOf(value)
    End Function
    Public Function Contains(ByVal value As RSRDEP) As Boolean
        Return List.Contains(value)
    End Function
    Public Sub Remove(ByVal value As RSRDEP)
        List.Remove(value)
    End Sub
    Public Sub CopyTo(ByVal array() As RSRDEP, ByVal index As Integer)
        List.CopyTo(array, index)
    End Sub
End Class
End namespace
