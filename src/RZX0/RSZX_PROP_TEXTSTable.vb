' Typed view over the list inherited from BExTable for RSZX_PROP_TEXTS rows. Each member delegates
' to that list, so the table adds type safety but no state of its own. The two overrides give
' base-class code the row type and a fresh row.
Imports System.Web.Services
Namespace com.sap.bi.et.Communication.RZX0
<System.Serializable()> Public Class RSZX_PROP_TEXTSTable
    Inherits BExTable
   Default Public Property Item(ByVal index As Integer) As RSZX_PROP_TEXTS
        Get
            ' Rows reach the list through members typed RSZX_PROP_TEXTS, so this cast holds for
            ' them. Other objects placed in the list make it throw.
            Return CType(list.Item(index), RSZX_PROP_TEXTS)
        End Get
        Set(ByVal Value As RSZX_PROP_TEXTS)
            list.Item(index) = Value
        End Set
    End Property
    Public Overrides Function GetElementType() As System.Type
        Return GetType(RSZX_PROP_TEXTS)
    End Function 'GetElementType
    Public Overrides Function CreateNewRow() As Object
        Return New RSZX_PROP_TEXTS
    End Function
    Public Function Add(ByVal value As RSZX_PROP_TEXTS) As Integer
        Return List.Add (value)
    End Function 'Add
    Public Sub Insert(ByVal index As Integer, ByVal value As RSZX_PROP_TEXTS)
        List.Insert(index, value)
    End Sub 'Insert
    Public Function IndexOf(ByVal value As RSZX_PROP_TEXTS) As Integer
        Return list.IndexOf(value)
    End Function 'indexOf
    Public Function Contains(ByVal value As RSZX_PROP_TEXTS) As Boolean
        Return list.Contains(value)
    End Function ' contains
    Public Sub Remove(ByVal value As RSZX_PROP_TEXTS)
        List.Remove(value)
    End Sub 'Remove
    Public Sub CopyTo(ByVal array As RSZX_PROP_TEXTS(), ByVal index As Integer)
        list.CopyTo(array , index)
    End Sub 'CopyTo
End Class
End Namespace
