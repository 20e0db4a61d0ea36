Namespace com.sap.bi.et.XMLAccess
''' <summary>
''' Base of every typed table: the rows are kept in the inherited List, and each table names its
''' row class through GetElementType and CreateNewRow.
''' </summary>
<Serializable()>
Public MustInherit Class BExTable
    Inherits System.Collections.CollectionBase

    Public Overridable Function GetElementType() As System.Type
        Return GetType(Object)
    End Function

    Public Overridable Function CreateNewRow() As Object
        Return System.Activator.CreateInstance(GetElementType())
    End Function
End Class
End Namespace
