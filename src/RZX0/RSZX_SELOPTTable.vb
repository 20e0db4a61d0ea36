' Wraps the BExTable list as a typed list of RSZX_SELOPT rows, forwarding every member to it so
' all calls share one store. The overrides give the row type and a new empty row to base-class
' callers.
Imports System.Web.Services
Namespace com.sap.bi.et.Communication.RZX0
<System.Serializable()> Public Class RSZX_SELOPTTable
    Inherits BExTable
   Default Public Property Item(ByVal index As Integer) As RSZX_SELOPT
        Get
            ' Throws InvalidCastException if a non-RSZX_SELOPT object is in the slot; an empty
            ' slot gives Nothing.
            Return CType(list.Item(index), RSZX_SELOPT)
        End Get
        Set(ByVal Value As RSZX_SELOPT)
            list.Item(index) = Value
        End Set
    End Property
    Public Overrides Function GetElementType() As System.Type
        Return GetType(RSZX_SELOPT)
    End Function 'GetElementType
    Public Overrides Function CreateNewRow() As Object
        Return New RSZX_SELOPT
    End Function
    Public Function Add(ByVal value As RSZX_SELOPT) As Integer
        Return List.Add (value)
    End Function 'Add
    Public Sub Insert(ByVal index As Integer, ByVal value As RSZX_SELOPT)
        List.Insert(index, value)
    End Sub 'Insert
    Public Function IndexOf(ByVal value As RSZX_SELOPT) As Integer
        Return list.IndexOf(value)
    End Function 'indexOf
    Public Function Contains(ByVal value As RSZX_SELOPT) As Boolean
        Return list.Contains(value)
    End Function ' contains
    Public Sub Remove(ByVal value As RSZX_SELOPT)
        List.Remove(value)
    End Sub 'Remove
    Public Sub CopyTo(ByVal array As RSZX_SELOPT(), ByVal index As Integer)
        ' The target array is typed RSZX_SELOPT(), so only this row type can be copied into it
        ' through this member.
        list.CopyTo(array , index)
    End Sub 'CopyTo
End Class
End Namespace
