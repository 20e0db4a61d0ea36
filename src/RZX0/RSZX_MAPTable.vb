' Exposes the list inherited from BExTable as a collection of RSZX_MAP rows, with every member
' passing straight through to it. The overrides name RSZX_MAP as the row type and create empty
' RSZX_MAP instances for base-class callers.
Imports System.Web.Services
Namespace com.sap.bi.et.Communication.RZX0
<System.Serializable()> Public Class RSZX_MAPTable
    Inherits BExTable
   Default Public Property Item(ByVal index As Integer) As RSZX_MAP
        Get
            ' The cast raises InvalidCastException for a stored object that is not an RSZX_MAP,
            ' and returns Nothing for an empty slot.
            Return CType(list.Item(index), RSZX_MAP)
        End Get
        Set(ByVal Value As RSZX_MAP)
            list.Item(index) = Value
        End Set
    End Property
    Public Overrides Function GetElementType() As System.Type
        Return GetType(RSZX_MAP)
    End Function 'GetElementType
    Public Overrides Function CreateNewRow() As Object
        Return New RSZX_MAP
    End Function
    Public Function Add(ByVal value As RSZX_MAP) As Integer
        Return List.Add (value)
    End Function 'Add
    Public Sub Insert(ByVal index As Integer, ByVal value As RSZX_MAP)
        List.Insert(index, value)
    End Sub 'Insert
    Public Function IndexOf(ByVal value As RSZX_MAP) As Integer
        Return list.IndexOf(value)
    End Function 'indexOf
    Public Function Contains(ByVal value As RSZX_MAP) As Boolean
        Return list.Contains(value)
    End Function ' contains
    Public Sub Remove(ByVal value As RSZX_MAP)
        List.Remove(value)
    End Sub 'Remove
    Public Sub CopyTo(ByVal array As RSZX_MAP(), ByVal index As Integer)
        list.CopyTo(array , index)
    End Sub 'CopyTo
End Class
End Namespace
