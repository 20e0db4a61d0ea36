' Defines RSR_X_DEP, a serializable record with the same field names and types as RSRDEP, and
' RSR_X_DEPTable, a BExTable subclass that stores such rows in the inherited List through typed
' members. No code here converts between RSRDEP and RSR_X_DEP, so moving data between them means
' copying each field. Setters store values unchecked, and table reads cast back to RSR_X_DEP.
Namespace com.sap.bi.et.Communication.RZX0

''' <summary>
''' Serializable, so formatters write the private fields by name, and renaming one breaks data saved
''' earlier.
''' </summary>
<System.Serializable()> _
Public Class RSR_X_DEP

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
    ''' CHAVL_INT and CHAVL_EXT are independent, and setting one leaves the other untouched.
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
    ''' DEPCHECK starts at 0, so an unset value and an explicit 0 look the same to readers. It also
    ''' serializes as 0.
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

    Private _INTLEN As String

    Public Property INTLEN() As String
        Get
            Return Me._INTLEN
        End Get
        Set(ByVal Value As String)
            Me._INTLEN = Value
        End Set
    End Property

    ''' <summary>
    ''' LOWERCASE is kept as text like the other flags here, and no Boolean conversion happens.
    ''' </summary>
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
''' Typsichere Auflistung von RSR_X_DEP.
''' </summary>
<System.Serializable()> _
Public Class RSR_X_DEPTable
    Inherits BExTable
    ''' <summary>
    ''' Gibt den Typ der Elemente in der Auflistung zurück.
    ''' </summary>
    ''' <returns>System.Type</returns>
    Public Function GetElementType() As System.Type
        Return GetType(RSR_X_DEP)
    End Function
    ''' <summary>
    ''' Erstellen ein neues Objekt von diesem Typ.
    ''' </summary>
    ''' <returns>RSR_X_DEP</returns>
    Public Function CreateNewRow() As Object
        ' The new row has DEPCHECK 0 and every String field Nothing. It is not in the table until
        ' added.
        Return New RSR_X_DEP
    End Function
    Public Default Property Item(ByVal index As Integer) As RSR_X_DEP
        Get
            ' The cast raises InvalidCastException if another type was stored at index.
            Return CType(List(index), RSR_X_DEP)
        End Get
        Set(ByVal Value As RSR_X_DEP)
            List(index) = Value
        End Set
    End Property
    Public Function Add(ByVal value As RSR_X_DEP) As Integer
        Return List.Add(value)
    End Function
    Public Sub Insert(ByVal index As Integer, ByVal value As RSR_X_DEP)
        List.Insert(index, value)
    End Sub
    ''' <summary>
    ''' Matches only the stored instance, because RSR_X_DEP has no Equals override. A row copied
    ''' field by field from RSRDEP is never found.
    ''' </summary>
    Public Function IndexOf(ByVal value As RSR_X_DEP) As Integer
        Return List.IndexOf(value)
    End Function
    Public Function Contains(ByVal value As RSR_X_DEP) As Boolean
        Return List.Contains(value)
    End Function
    Public Sub Remove(ByVal value As RSR_X_DEP)
        List.Remove(value)
    End Sub
    Public Sub CopyTo(ByVal array() As RSR_X_DEP, ByVal index As Integer)
        List.CopyTo(array, index)
    End Sub
End Class
End namespace
