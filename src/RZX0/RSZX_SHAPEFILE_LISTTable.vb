' Presents the list inherited from BExTable as a collection of RSZX_SHAPEFILE_LIST rows. Every
' member forwards to that list, so the table keeps no state of its own. The overrides supply the
' row type and blank rows for base-class code.
Imports System.Web.Services
Namespace com.sap.bi.et.Communication.RZX0
<System.Serializable()> Public Class RSZX_SHAPEFILE_LISTTable
    Inherits BExTable
   Default Public Property Item(ByVal index As Integer) As RSZX_SHAPEFILE_LIST
        Get
            Return CType(list.Item(index), RSZX_SHAPEFILE_LIST)
        End Get
        Set(ByVal Value As RSZX_SHAPEFILE_LIST)
            list.Item(index) = Value
        End Set
    End Property
    Public Overrides Function GetElementType() As System.Type
        Return GetType(RSZX_SHAPEFILE_LIST)
    End Function 'GetElementType
    Public Overrides Function CreateNewRow() As Object
        ' The blank row has SHAPEFILE, LC_DATE and LC_TIME set to Nothing.
        Return New RSZX_SHAPEFILE_LIST
    End Function
    Public Function Add(ByVal value As RSZX_SHAPEFILE_LIST) As Integer
        Return List.Add (value)
    End Function 'Add
    Public Sub Insert(ByVal index As Integer, ByVal value As RSZX_SHAPEFILE_LIST)
        List.Insert(index, value)
    End Sub 'Insert
    Public Function IndexOf(ByVal value As RSZX_SHAPEFILE_LIST) As Integer
        Return list.IndexOf(value)
    End Function 'indexOf
    Public Function Contains(ByVal value As RSZX_SHAPEFILE_LIST) As Boolean
        ' RSZX_SHAPEFILE_LIST keeps the default Equals, so two rows with equal fields remain
        ' distinct objects.
        Return list.Contains(value)
    End Function ' contains
    Public Sub Remove(ByVal value As RSZX_SHAPEFILE_LIST)
        List.Remove(value)
    End Sub 'Remove
    Public Sub CopyTo(ByVal array As RSZX_SHAPEFILE_LIST(), ByVal index As Integer)
        list.CopyTo(array , index)
    End Sub 'CopyTo
End Class
End Namespace
