' Wraps the list inherited from BExTable with members typed for RSZX_IPAR_SHAPE_DOWNLOAD rows.
' Every member forwards to that single list, so the indexer, Add, Insert, Remove and CopyTo all
' read and change the same storage. The two overrides let code that holds only the base type ask
' for the row type and for a fresh, empty row.
Imports System.Web.Services
Namespace com.sap.bi.et.Communication.RZX0
<System.Serializable()> Public Class RSZX_IPAR_SHAPE_DOWNLOADTable
    Inherits BExTable
   Default Public Property Item(ByVal index As Integer) As RSZX_IPAR_SHAPE_DOWNLOAD
        Get
            ' CType throws InvalidCastException if the slot holds some other type, and passes a
            ' Nothing entry through as Nothing.
            Return CType(list.Item(index), RSZX_IPAR_SHAPE_DOWNLOAD)
        End Get
        Set(ByVal Value As RSZX_IPAR_SHAPE_DOWNLOAD)
            list.Item(index) = Value
        End Set
    End Property
    Public Overrides Function GetElementType() As System.Type
        Return GetType(RSZX_IPAR_SHAPE_DOWNLOAD)
    End Function 'GetElementType
    Public Overrides Function CreateNewRow() As Object
        Return New RSZX_IPAR_SHAPE_DOWNLOAD
    End Function
    Public Function Add(ByVal value As RSZX_IPAR_SHAPE_DOWNLOAD) As Integer
        Return List.Add (value)
    End Function 'Add
    Public Sub Insert(ByVal index As Integer, ByVal value As RSZX_IPAR_SHAPE_DOWNLOAD)
        List.Insert(index, value)
    End Sub 'Insert
    Public Function IndexOf(ByVal value As RSZX_IPAR_SHAPE_DOWNLOAD) As Integer
        Return list.IndexOf(value)
    End Function 'indexOf
    Public Function Contains(ByVal value As RSZX_IPAR_SHAPE_DOWNLOAD) As Boolean
        Return list.Contains(value)
    End Function ' contains
    Public Sub Remove(ByVal value As RSZX_IPAR_SHAPE_DOWNLOAD)
        List.Remove(value)
    End Sub 'Remove
    Public Sub CopyTo(ByVal array As RSZX_IPAR_SHAPE_DOWNLOAD(), ByVal index As Integer)
        list.CopyTo(array , index)
    End Sub 'CopyTo
End Class
End Namespace
