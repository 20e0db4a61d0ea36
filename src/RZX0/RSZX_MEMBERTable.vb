' Collection of RSZX_MEMBER rows over the BExTable base. The indexer and list-style members just
' forward to the inherited list, keeping one shared store. The overrides supply the row type and a
' new empty row.
Imports System.Web.Services
Namespace com.sap.bi.et.Communication.RZX0
<System.Serializable()> Public Class RSZX_MEMBERTable
    Inherits BExTable
   Default Public Property Item(ByVal index As Integer) As RSZX_MEMBER
        Get
            Return CType(list.Item(index), RSZX_MEMBER)
        End Get
        Set(ByVal Value As RSZX_MEMBER)
            list.Item(index) = Value
        End Set
    End Property
    Public Overrides Function GetElementType() As System.Type
        Return GetType(RSZX_MEMBER)
    End Function 'GetElementType
    Public Overrides Function CreateNewRow() As Object
        ' The new row has all seven properties set to Nothing.
        Return New RSZX_MEMBER
    End Function
    Public Function Add(ByVal value As RSZX_MEMBER) As Integer
        Return List.Add (value)
    End Function 'Add
    Public Sub Insert(ByVal index As Integer, ByVal value As RSZX_MEMBER)
        List.Insert(index, value)
    End Sub 'Insert
    Public Function IndexOf(ByVal value As RSZX_MEMBER) As Integer
        Return list.IndexOf(value)
    End Function 'indexOf
    Public Function Contains(ByVal value As RSZX_MEMBER) As Boolean
        ' RSZX_MEMBER keeps the default Equals, so a row with the same field values but a
        ' different identity is a different object.
        Return list.Contains(value)
    End Function ' contains
    Public Sub Remove(ByVal value As RSZX_MEMBER)
        List.Remove(value)
    End Sub 'Remove
    Public Sub CopyTo(ByVal array As RSZX_MEMBER(), ByVal index As Integer)
        list.CopyTo(array , index)
    End Sub 'CopyTo
End Class
End Namespace
