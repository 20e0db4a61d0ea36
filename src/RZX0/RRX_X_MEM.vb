' Defines RRX_X_MEM, a serializable record of string fields, and RRX_X_MEMTable, a BExTable
' subclass that wraps the inherited List with members typed to RRX_X_MEM. Rows are filled through
' plain setters with no checks and then added to the table. Every read casts the stored object
' back to RRX_X_MEM.
Namespace com.sap.bi.et.Communication.RZX0

''' <summary>
''' Serializable, so the private field names make up the stored form; renaming one breaks reading
''' data saved earlier. Every field starts as Nothing.
''' </summary>
<System.Serializable()> _
Public Class RRX_X_MEM

    Private _IOBJNM As String

    Public Property IOBJNM() As String
        Get
            Return Me._IOBJNM
        End Get
        Set(ByVal Value As String)
            Me._IOBJNM = Value
        End Set
    End Property

    ''' <summary>
    ''' CHAVL and CHAVLTXT are set separately. Nothing keeps the text in step with the value, so
    ''' editing one leaves the other as it was.
    ''' </summary>
    Private _CHAVL As String

    Public Property CHAVL() As String
        Get
            Return Me._CHAVL
        End Get
        Set(ByVal Value As String)
            Me._CHAVL = Value
        End Set
    End Property

    Private _CHAVLTXT As String

    Public Property CHAVLTXT() As String
        Get
            Return Me._CHAVLTXT
        End Get
        Set(ByVal Value As String)
            Me._CHAVLTXT = Value
        End Set
    End Property

    ''' <summary>
    ''' POSIT is a String, so sorting rows by it compares text. For example, "10" sorts before "9"
    ''' unless the caller first converts it to a number.
    ''' </summary>
    Private _POSIT As String

    Public Property POSIT() As String
        Get
            Return Me._POSIT
        End Get
        Set(ByVal Value As String)
            Me._POSIT = Value
        End Set
    End Property

    Private _HIDDEN As String

    Public Property HIDDEN() As String
        Get
            Return Me._HIDDEN
        End Get
        Set(ByVal Value As String)
            Me._HIDDEN = Value
        End Set
    End Property

    Private _MEM_TYPE As String

    Public Property MEM_TYPE() As String
        Get
            Return Me._MEM_TYPE
        End Get
        Set(ByVal Value As String)
            Me._MEM_TYPE = Value
        End Set
    End Property

    ''' <summary>
    ''' PARENT is stored as plain text. No link to another row is resolved or checked, so a PARENT
    ''' that names no row in the table is accepted.
    ''' </summary>
    Private _PARENT As String

    Public Property PARENT() As String
        Get
            Return Me._PARENT
        End Get
        Set(ByVal Value As String)
            Me._PARENT = Value
        End Set
    End Property

    Private _DRILLSTATE As String

    Public Property DRILLSTATE() As String
        Get
            Return Me._DRILLSTATE
        End Get
        Set(ByVal Value As String)
            Me._DRILLSTATE = Value
        End Set
    End Property

    Private _HASDEFAULTDOCU As String

    Public Property HASDEFAULTDOCU() As String
        Get
            Return Me._HASDEFAULTDOCU
        End Get
        Set(ByVal Value As String)
            Me._HASDEFAULTDOCU = Value
        End Set
    End Property

    ''' <summary>
    ''' The four BASED_ON fields are independent, and setting one neither clears nor fills the
    ''' others.
    ''' </summary>
    Private _BASED_ON_TLOGO As String

    Public Property BASED_ON_TLOGO() As String
        Get
            Return Me._BASED_ON_TLOGO
        End Get
        Set(ByVal Value As String)
            Me._BASED_ON_TLOGO = Value
        End Set
    End Property

    Private _BASED_ON_OBJNM As String

    Public Property BASED_ON_OBJNM() As String
        Get
            Return Me._BASED_ON_OBJNM
        End Get
        Set(ByVal Value As String)
            Me._BASED_ON_OBJNM = Value
        End Set
    End Property

    Private _BASED_ON_COMPID As String

    Public Property BASED_ON_COMPID() As String
        Get
            Return Me._BASED_ON_COMPID
        End Get
        Set(ByVal Value As String)
            Me._BASED_ON_COMPID = Value
        End Set
    End Property

    Private _BASED_ON_TEXT As String

    Public Property BASED_ON_TEXT() As String
        Get
            Return Me._BASED_ON_TEXT
        End Get
        Set(ByVal Value As String)
            Me._BASED_ON_TEXT = Value
        End Set
    End Property

End Class


''' <summary>
''' Typsichere Auflistung von RRX_X_MEM.
''' </summary>
<System.Serializable()> _
Public Class RRX_X_MEMTable
    Inherits BExTable
    ''' <summary>
    ''' Gibt den Typ der Elemente in der Auflistung zurück.
    ''' </summary>
    ''' <returns>System.Type</returns>
    Public Function GetElementType() As System.Type
        Return GetType(RRX_X_MEM)
    End Function
    ''' <summary>
    ''' Erstellen ein neues Objekt von diesem Typ.
    ''' </summary>
    ''' <returns>RRX_X_MEM</returns>
    Public Function CreateNewRow() As Object
        ' Returns a new, empty row that is not yet in the table.
        Return New RRX_X_MEM
    End Function
    Public Default Property Item(ByVal index As Integer) As RRX_X_MEM
        Get
            ' The cast fails with InvalidCastException if a non-RRX_X_MEM object was stored at
            ' this index. A Nothing entry comes back as Nothing.
            Return CType(List(index), RRX_X_MEM)
        End Get
        Set(ByVal Value As RRX_X_MEM)
            List(index) = Value
        End Set
    End Property
    Public Function Add(ByVal value As RRX_X_MEM) As Integer
        Return List.Add(value)
    End Function
    Public Sub Insert(ByVal index As Integer, ByVal value As RRX_X_MEM)
        List.Insert(index, value)
    End Sub
    ''' <summary>
    ''' RRX_X_MEM has no Equals override, so when List compares with Equals a lookup matches only
    ''' the exact instance that was added, not a copy with equal fields.
    ''' </summary>
    Public Function IndexOf(ByVal value As RRX_X_MEM) As Integer
        Return List.IndexOf(value)
    End Function
    Public Function Contains(ByVal value As RRX_X_MEM) As Boolean
        Return List.Contains(value)
    End Function
    ''' <summary>
    ''' Removes the matching row if List finds one. The row object itself is left unchanged.
    ''' </summary>
    Public Sub Remove(ByVal value As RRX_X_MEM)
        List.Remove(value)
    End Sub
    Public Sub CopyTo(ByVal array() As RRX_X_MEM, ByVal index As Integer)
        List.CopyTo(array, index)
    End Sub
End Class
End namespace
