' Holds one row of string data in RRX_X_FAC and a typed list of such rows in RRX_X_FACTable, which
' inherits BExTable and forwards its work to the inherited List. A caller fills a row through the
' property setters, which store each value unchecked, then passes the row to the table. The
' table's members only cast to and from RRX_X_FAC around calls on List. Its type and factory
' functions let generic code learn the row type and make an empty row without naming the class. No
' member keeps one field consistent with another; that falls to whoever fills the row.
Namespace com.sap.bi.et.Communication.RZX0

''' <summary>
''' Marked Serializable, so .NET formatters write the private backing fields by their names.
''' Renaming any underscore field changes the serialized shape, and data written before the rename
''' can no longer be read back into it.
''' </summary>
<System.Serializable()> _
Public Class RRX_X_FAC

    ''' <summary>
    ''' Every backing field in this class is a String that stays Nothing, not an empty string, until
    ''' its setter runs. Readers must allow for Nothing on any property the sender left unset.
    ''' </summary>
    Private _ELTUID As String

    Public Property ELTUID() As String
        Get
            Return Me._ELTUID
        End Get
        Set(ByVal Value As String)
            Me._ELTUID = Value
        End Set
    End Property

    Private _IOBJNM As String

    Public Property IOBJNM() As String
        Get
            Return Me._IOBJNM
        End Get
        Set(ByVal Value As String)
            Me._IOBJNM = Value
        End Set
    End Property

    Private _ATTRINM As String

    Public Property ATTRINM() As String
        Get
            Return Me._ATTRINM
        End Get
        Set(ByVal Value As String)
            Me._ATTRINM = Value
        End Set
    End Property

    Private _TERM As String

    Public Property TERM() As String
        Get
            Return Me._TERM
        End Get
        Set(ByVal Value As String)
            Me._TERM = Value
        End Set
    End Property

    ''' <summary>
    ''' FACTOR and FACTORTYPE are kept as text and nothing here parses or checks them. A value such
    ''' as "1.5" stays the string "1.5", so any number conversion, with its culture and its failure
    ''' handling, belongs to the caller.
    ''' </summary>
    Private _FACTOR As String

    Public Property FACTOR() As String
        Get
            Return Me._FACTOR
        End Get
        Set(ByVal Value As String)
            Me._FACTOR = Value
        End Set
    End Property

    Private _FACTORTYPE As String

    Public Property FACTORTYPE() As String
        Get
            Return Me._FACTORTYPE
        End Get
        Set(ByVal Value As String)
            Me._FACTORTYPE = Value
        End Set
    End Property

    Private _SELOPTLINE As String

    Public Property SELOPTLINE() As String
        Get
            Return Me._SELOPTLINE
        End Get
        Set(ByVal Value As String)
            Me._SELOPTLINE = Value
        End Set
    End Property

    ''' <summary>
    ''' SIGN and OPT are stored exactly as given. No code here limits them to a fixed set of values,
    ''' so an unexpected value passes through unchanged.
    ''' </summary>
    Private _SIGN As String

    Public Property SIGN() As String
        Get
            Return Me._SIGN
        End Get
        Set(ByVal Value As String)
            Me._SIGN = Value
        End Set
    End Property

    Private _OPT As String

    Public Property OPT() As String
        Get
            Return Me._OPT
        End Get
        Set(ByVal Value As String)
            Me._OPT = Value
        End Set
    End Property

    ''' <summary>
    ''' LOW and HIGH are independent fields. Nothing compares them or requires HIGH when LOW is set,
    ''' so a row can carry a LOW while HIGH is still Nothing.
    ''' </summary>
    Private _LOW As String

    Public Property LOW() As String
        Get
            Return Me._LOW
        End Get
        Set(ByVal Value As String)
            Me._LOW = Value
        End Set
    End Property

    Private _HIGH As String

    Public Property HIGH() As String
        Get
            Return Me._HIGH
        End Get
        Set(ByVal Value As String)
            Me._HIGH = Value
        End Set
    End Property

    ''' <summary>
    ''' The EXT, FLAG, SHIFT and TXTLG fields next to LOW and HIGH have separate setters. Setting
    ''' LOW updates none of them, so a caller that changes one value must update its companions
    ''' itself.
    ''' </summary>
    Private _LOWEXT As String

    Public Property LOWEXT() As String
        Get
            Return Me._LOWEXT
        End Get
        Set(ByVal Value As String)
            Me._LOWEXT = Value
        End Set
    End Property

    Private _HIGHEXT As String

    Public Property HIGHEXT() As String
        Get
            Return Me._HIGHEXT
        End Get
        Set(ByVal Value As String)
            Me._HIGHEXT = Value
        End Set
    End Property

    Private _LOWFLAG As String

    Public Property LOWFLAG() As String
        Get
            Return Me._LOWFLAG
        End Get
        Set(ByVal Value As String)
            Me._LOWFLAG = Value
        End Set
    End Property

    Private _SHIFTLOW As String

    Public Property SHIFTLOW() As String
        Get
            Return Me._SHIFTLOW
        End Get
        Set(ByVal Value As String)
            Me._SHIFTLOW = Value
        End Set
    End Property

    Private _HIGHFLAG As String

    Public Property HIGHFLAG() As String
        Get
            Return Me._HIGHFLAG
        End Get
        Set(ByVal Value As String)
            Me._HIGHFLAG = Value
        End Set
    End Property

    Private _SHIFTHIGH As String

    Public Property SHIFTHIGH() As String
        Get
            Return Me._SHIFTHIGH
        End Get
        Set(ByVal Value As String)
            Me._SHIFTHIGH = Value
        End Set
    End Property

    Private _LOWTXTLG As String

    Public Property LOWTXTLG() As String
        Get
            Return Me._LOWTXTLG
        End Get
        Set(ByVal Value As String)
            Me._LOWTXTLG = Value
        End Set
    End Property

    Private _HIGHTXTLG As String

    Public Property HIGHTXTLG() As String
        Get
            Return Me._HIGHTXTLG
        End Get
        Set(ByVal Value As String)
            Me._HIGHTXTLG = Value
        End Set
    End Property

    Private _WAERS As String

    Public Property WAERS() As String
        Get
            Return Me._WAERS
        End Get
        Set(ByVal Value As String)
            Me._WAERS = Value
        End Set
    End Property

    Private _MEEHT As String

    Public Property MEEHT() As String
        Get
            Return Me._MEEHT
        End Get
        Set(ByVal Value As String)
            Me._MEEHT = Value
        End Set
    End Property

    Private _HIENM As String

    Public Property HIENM() As String
        Get
            Return Me._HIENM
        End Get
        Set(ByVal Value As String)
            Me._HIENM = Value
        End Set
    End Property

    Private _HIENMFLAG As String

    Public Property HIENMFLAG() As String
        Get
            Return Me._HIENMFLAG
        End Get
        Set(ByVal Value As String)
            Me._HIENMFLAG = Value
        End Set
    End Property

    Private _HIETXTLG As String

    Public Property HIETXTLG() As String
        Get
            Return Me._HIETXTLG
        End Get
        Set(ByVal Value As String)
            Me._HIETXTLG = Value
        End Set
    End Property

    Private _VERSION As String

    Public Property VERSION() As String
        Get
            Return Me._VERSION
        End Get
        Set(ByVal Value As String)
            Me._VERSION = Value
        End Set
    End Property

    Private _VERSIONFLAG As String

    Public Property VERSIONFLAG() As String
        Get
            Return Me._VERSIONFLAG
        End Get
        Set(ByVal Value As String)
            Me._VERSIONFLAG = Value
        End Set
    End Property

    ''' <summary>
    ''' DATETO is a String like the rest, so no date format is enforced. DATETO, DATETOFLAG and
    ''' DATETOEXT are each set on their own.
    ''' </summary>
    Private _DATETO As String

    Public Property DATETO() As String
        Get
            Return Me._DATETO
        End Get
        Set(ByVal Value As String)
            Me._DATETO = Value
        End Set
    End Property

    Private _DATETOFLAG As String

    Public Property DATETOFLAG() As String
        Get
            Return Me._DATETOFLAG
        End Get
        Set(ByVal Value As String)
            Me._DATETOFLAG = Value
        End Set
    End Property

    Private _DATETOEXT As String

    Public Property DATETOEXT() As String
        Get
            Return Me._DATETOEXT
        End Get
        Set(ByVal Value As String)
            Me._DATETOEXT = Value
        End Set
    End Property

    Private _CHAPRSNT As String

    Public Property CHAPRSNT() As String
        Get
            Return Me._CHAPRSNT
        End Get
        Set(ByVal Value As String)
            Me._CHAPRSNT = Value
        End Set
    End Property

    Private _ALERTLEVEL As String

    Public Property ALERTLEVEL() As String
        Get
            Return Me._ALERTLEVEL
        End Get
        Set(ByVal Value As String)
            Me._ALERTLEVEL = Value
        End Set
    End Property

End Class

''' <summary>
''' Typsichere Auflistung von RRX_X_FAC.
''' </summary>
<System.Serializable()> _
Public Class RRX_X_FACTable
    Inherits BExTable
    ''' <summary>
    ''' Gibt den Typ der Elemente in der Auflistung zurück.
    ''' </summary>
    ''' <returns>System.Type</returns>
    Public Function GetElementType() As System.Type
        ' Returns the declared row type and never inspects stored items, so it answers RRX_X_FAC
        ' even when the table is empty.
        Return GetType(RRX_X_FAC)
    End Function
    ''' <summary>
    ''' Erstellen ein neues Objekt von diesem Typ.
    ''' </summary>
    ''' <returns>RRX_X_FAC</returns>
    Public Function CreateNewRow() As Object
        ' Each call builds a new row with every field Nothing. The row is not added to the table,
        ' so the caller must still pass it to Add or Insert.
        Return New RRX_X_FAC
    End Function
    Public Default Property Item(ByVal index As Integer) As RRX_X_FAC
        Get
            ' CType raises InvalidCastException if List holds an object of another type at this
            ' index, and gives Nothing for a Nothing entry. Index bounds are checked by List, not
            ' here.
            Return CType(List(index), RRX_X_FAC)
        End Get
        Set(ByVal Value As RRX_X_FAC)
            ' Replaces the entry at index in place. The row that was there leaves the table but is
            ' not itself altered.
            List(index) = Value
        End Set
    End Property
    ''' <summary>
    ''' Returns the position that List reports for the new row. Nothing is passed on unchecked, so
    ''' whether List accepts it is decided there.
    ''' </summary>
    Public Function Add(ByVal value As RRX_X_FAC) As Integer
        Return List.Add(value)
    End Function
    Public Sub Insert(ByVal index As Integer, ByVal value As RRX_X_FAC)
        List.Insert(index, value)
    End Sub
    ''' <summary>
    ''' IndexOf, Contains and Remove locate a row through List. If List matches with Equals, as the
    ''' standard collections do, only the same instance matches, because RRX_X_FAC does not override
    ''' Equals. A second row with identical field values is therefore not found.
    ''' </summary>
    Public Function IndexOf(ByVal value As RRX_X_FAC) As Integer
        Return List.IndexOf(value)
    End Function
    Public Function Contains(ByVal value As RRX_X_FAC) As Boolean
        Return List.Contains(value)
    End Function
    Public Sub Remove(ByVal value As RRX_X_FAC)
        List.Remove(value)
    End Sub
    ''' <summary>
    ''' Copies the rows into array starting at index. The array must have room for every row from
    ''' that position on, or List raises an error.
    ''' </summary>
    Public Sub CopyTo(ByVal array() As RRX_X_FAC, ByVal index As Integer)
        List.CopyTo(array, index)
    End Sub
End Class
End namespace
