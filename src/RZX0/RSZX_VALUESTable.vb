' Typed collection of RSZX_VALUES rows over the BExTable base, with the indexer and list members
' delegating to the single inherited list. The overrides return the row type and a new, empty
' RSZX_VALUES for base-class callers.
Imports System.Web.Services
Namespace com.sap.bi.et.Communication.RZX0
<System.Serializable()> Public Class RSZX_VALUESTable
    Inherits BExTable
   Default Public Property Item(ByVal index As Integer) As RSZX_VALUES
        Get
            ' The cast throws InvalidCastException for a stored object of another type and yields
            ' Nothing for an empty slot.
            Return CType(list.Item(index), RSZX_VALUES)
        End Get
        Set(ByVal Value As RSZX_VALUES)
            list.Item(index) = Value
        End Set
    End Property
    Public Overrides Function GetElementType() As System.Type
        Return GetType(RSZX_VALUES)
    End Function 'GetElementType
    Public Overrides Function CreateNewRow() As Object
        ' The new row's CHAVL, IOBJNM and VALUE are all Nothing.
        Return New RSZX_VALUES
    End Function
    Public Function Add(ByVal value As RSZX_VALUES) As Integer
        Return List.Add (value)
    End Function 'Add
    Public Sub Insert(ByVal index As Integer, ByVal value As RSZX_VALUES)
        List.Insert(index, value)
    End Sub 'Insert
    Public Function IndexOf(ByVal value As RSZX_VALUES) As Integer
        Return list.IndexOf(value)
    End Function 'indexOf
    Public Function Contains(ByVal value As RSZX_VALUES) As Boolean
        Return list.Contains(value)
    End Function ' contains
    Public Sub Remove(ByVal value As RSZX_VALUES)
        List.Remove(value)
    End Sub 'Remove
    Public Sub CopyTo(ByVal array As RSZX_VALUES(), ByVal index As Integer)
        list.CopyTo(array , index)
    End Sub 'CopyTo
End Class
End Namespace
