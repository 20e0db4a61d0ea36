' Typed collection of RSZX_IPAR_UID_GET rows over the list that BExTable supplies. Each member
' simply forwards to that list, so there is no separate state to keep in step. GetElementType and
' CreateNewRow answer for the row type when the table is used through its base class.
Imports System.Web.Services
Namespace com.sap.bi.et.Communication.RZX0
<System.Serializable()> Public Class RSZX_IPAR_UID_GETTable
    Inherits BExTable
   Default Public Property Item(ByVal index As Integer) As RSZX_IPAR_UID_GET
        Get
            Return CType(list.Item(index), RSZX_IPAR_UID_GET)
        End Get
        Set(ByVal Value As RSZX_IPAR_UID_GET)
            list.Item(index) = Value
        End Set
    End Property
    Public Overrides Function GetElementType() As System.Type
        Return GetType(RSZX_IPAR_UID_GET)
    End Function 'GetElementType
    Public Overrides Function CreateNewRow() As Object
        ' The new row has NUMBER left as Nothing until a caller sets it.
        Return New RSZX_IPAR_UID_GET
    End Function
    Public Function Add(ByVal value As RSZX_IPAR_UID_GET) As Integer
        Return List.Add (value)
    End Function 'Add
    Public Sub Insert(ByVal index As Integer, ByVal value As RSZX_IPAR_UID_GET)
        List.Insert(index, value)
    End Sub 'Insert
    Public Function IndexOf(ByVal value As RSZX_IPAR_UID_GET) As Integer
        Return list.IndexOf(value)
    End Function 'indexOf
    Public Function Contains(ByVal value As RSZX_IPAR_UID_GET) As Boolean
        ' RSZX_IPAR_UID_GET does not override Equals, so two rows with the same NUMBER are still
        ' different objects.
        Return list.Contains(value)
    End Function ' contains
    Public Sub Remove(ByVal value As RSZX_IPAR_UID_GET)
        List.Remove(value)
    End Sub 'Remove
    Public Sub CopyTo(ByVal array As RSZX_IPAR_UID_GET(), ByVal index As Integer)
        list.CopyTo(array , index)
    End Sub 'CopyTo
End Class
End Namespace
