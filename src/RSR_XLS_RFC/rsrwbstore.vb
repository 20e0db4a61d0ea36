' Defines a record holding WORKBOOKID, OBJVERS, LINENUMBER, an Int16 CLUSTR and a CLUSTD byte
' array, each serialized as an unqualified XML element, plus a typed table of such records.
' Nothing here orders, groups or validates records by WORKBOOKID or LINENUMBER, so any sequencing
' is left to the code that fills or reads the table.
Namespace com.sap.bi.et.Communication.RSR_XLS_RFC
<Serializable()> _
Public Class RSRWBSTORE
    Private _Workbookid As String
    <System.Xml.Serialization.XmlElement("WORKBOOKID", Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)> _
    Public Property Workbookid() As String
        Get
            Return Me._Workbookid
        End Get
        Set(ByVal Value As String)
            Me._Workbookid = Value
        End Set
    End Property

    Private _Objvers As String
    <System.Xml.Serialization.XmlElement("OBJVERS", Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)> _
    Public Property Objvers() As String
        Get
            Return Me._Objvers
        End Get
        Set(ByVal Value As String)
            Me._Objvers = Value
        End Set
    End Property

    ''' <summary>
    ''' Integer that reads 0 until set; duplicates and gaps are not detected here.
    ''' </summary>
    Private _Linenumber As Integer
    <System.Xml.Serialization.XmlElement("LINENUMBER", Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)> _
    Public Property Linenumber() As Integer
        Get
            Return Me._Linenumber
        End Get
        Set(ByVal Value As Integer)
            Me._Linenumber = Value
        End Set
    End Property

    ''' <summary>
    ''' As Int16, CLUSTR holds only -32768 to 32767.
    ''' </summary>
    Private _Clustr As Int16
    <System.Xml.Serialization.XmlElement("CLUSTR", Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)> _
    Public Property Clustr() As Int16
        Get
            Return Me._Clustr
        End Get
        Set(ByVal Value As Int16)
            Me._Clustr = Value
        End Set
    End Property

    ''' <summary>
    ''' XmlSerializer writes a byte array as base64 text and omits it when Nothing; the getter
    ''' returns the stored array itself, so changes made through it alter this record.
    ''' </summary>
    Private _Clustd() As Byte
    <System.Xml.Serialization.XmlElement("CLUSTD", Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)> _
    Public Property Clustd() As Byte()
        Get
            Return Me._Clustd
        End Get
        Set(ByVal Value() As Byte)
            Me._Clustd = Value
        End Set
    End Property

End Class

''' <summary>
''' Same shape as the other tables here, holding RSRWBSTORE rows.
''' </summary>
<Serializable()> _
Public Class RSRWBSTORETable
Inherits BExTable

    Public Function GetElementType() As Type
        Return GetType(RSRWBSTORE)
    End Function

    Public Function CreateNewRow() As Object
        Return New RSRWBSTORE()
    End Function

    ''' <summary>
    ''' The cast throws InvalidCastException for a List element of another type.
    ''' </summary>
    Public Shadows Default Property Item(ByVal index As Integer) As RSRWBSTORE
        Get
            Return CType(List(index), RSRWBSTORE)
        End Get
        Set(ByVal Value As RSRWBSTORE)
            List(index) = Value
        End Set
    End Property

    ''' <summary>
    ''' Returns the position the inherited List.Add reports.
    ''' </summary>
    Public Function Add(ByVal value As RSRWBSTORE) As Integer
        Return List.Add(value)
    End Function

    Public Sub Insert(ByVal index As Integer, ByVal value As RSRWBSTORE)
        List.Insert(index, value)
    End Sub

    Public Function IndexOf(ByVal value As RSRWBSTORE) As Integer
        Return List.IndexOf(value)
    End Function

    Public Function Contains(ByVal value As RSRWBSTORE) As Boolean
        Return List.Contains(value)
    End Function

    Public Sub Remove(ByVal value As RSRWBSTORE)
        List.Remove(value)
    End Sub

    Public Sub CopyTo(ByVal array() As RSRWBSTORE, ByVal index As Integer)
        List.CopyTo(array, index)
    End Sub

End Class
End Namespace
