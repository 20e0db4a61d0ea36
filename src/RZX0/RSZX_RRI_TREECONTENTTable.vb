' Strongly typed collection of RSZX_RRI_TREECONTENT rows layered on BExTable. All members pass
' through to the inherited list, which remains the only storage. The overrides report the row type
' and make an empty row for code that sees only the base class.
Imports System.Web.Services
Namespace com.sap.bi.et.Communication.RZX0
<System.Serializable()> Public Class RSZX_RRI_TREECONTENTTable
    Inherits BExTable
   Default Public Property Item(ByVal index As Integer) As RSZX_RRI_TREECONTENT
        Get
            Return CType(list.Item(index), RSZX_RRI_TREECONTENT)
        End Get
        Set(ByVal Value As RSZX_RRI_TREECONTENT)
            list.Item(index) = Value
        End Set
    End Property
    Public Overrides Function GetElementType() As System.Type
        Return GetType(RSZX_RRI_TREECONTENT)
    End Function 'GetElementType
    Public Overrides Function CreateNewRow() As Object
        ' The returned row has all thirteen properties set to Nothing.
        Return New RSZX_RRI_TREECONTENT
    End Function
    Public Function Add(ByVal value As RSZX_RRI_TREECONTENT) As Integer
        Return List.Add (value)
    End Function 'Add
    Public Sub Insert(ByVal index As Integer, ByVal value As RSZX_RRI_TREECONTENT)
        List.Insert(index, value)
    End Sub 'Insert
    Public Function IndexOf(ByVal value As RSZX_RRI_TREECONTENT) As Integer
        Return list.IndexOf(value)
    End Function 'indexOf
    Public Function Contains(ByVal value As RSZX_RRI_TREECONTENT) As Boolean
        Return list.Contains(value)
    End Function ' contains
    Public Sub Remove(ByVal value As RSZX_RRI_TREECONTENT)
        ' RSZX_RRI_TREECONTENT keeps the default Equals, so a copy with equal field values is not
        ' the same object as the stored row.
        List.Remove(value)
    End Sub 'Remove
    Public Sub CopyTo(ByVal array As RSZX_RRI_TREECONTENT(), ByVal index As Integer)
        list.CopyTo(array , index)
    End Sub 'CopyTo
End Class
End Namespace
