' Defines a grid record whose fields are those of RSR_NET_GRID_CHA_MASS without DPNO, each
' serialized as an upper-case, unqualified XML element, plus a typed table of such records.
' Integer fields read 0 and String fields read Nothing until set, and no property validates or
' transforms its value. RSR_NET_GRID_CHA_STable casts the items of BExTable's untyped List to this
' record and takes it as a typed parameter in its helpers.
Namespace com.sap.bi.et.Communication.RSR_XLS_RFC
<Serializable()> _
Public Class RSR_NET_GRID_CHA_S
    ''' <summary>
    ''' X and Y are Integers that read 0 until set and are written to XML even when 0.
    ''' </summary>
    Private _X As Integer
    <System.Xml.Serialization.XmlElement("X", Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)> _
    Public Property X() As Integer
        Get
            Return Me._X
        End Get
        Set(ByVal Value As Integer)
            Me._X = Value
        End Set
    End Property

    ''' <summary>
    ''' Nothing here links Y to X or rejects negative values.
    ''' </summary>
    Private _Y As Integer
    <System.Xml.Serialization.XmlElement("Y", Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)> _
    Public Property Y() As Integer
        Get
            Return Me._Y
        End Get
        Set(ByVal Value As Integer)
            Me._Y = Value
        End Set
    End Property

    ''' <summary>
    ''' DATA_S is an Integer, unlike the DATA string in RRX_XLS_GRID.
    ''' </summary>
    Private _Data_S As Integer
    <System.Xml.Serialization.XmlElement("DATA_S", Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)> _
    Public Property Data_S() As Integer
        Get
            Return Me._Data_S
        End Get
        Set(ByVal Value As Integer)
            Me._Data_S = Value
        End Set
    End Property

    ''' <summary>
    ''' CONTENT is text; XmlSerializer omits the element when it is Nothing.
    ''' </summary>
    Private _Content As String
    <System.Xml.Serialization.XmlElement("CONTENT", Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)> _
    Public Property Content() As String
        Get
            Return Me._Content
        End Get
        Set(ByVal Value As String)
            Me._Content = Value
        End Set
    End Property

    Private _Tlevel As String
    <System.Xml.Serialization.XmlElement("TLEVEL", Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)> _
    Public Property Tlevel() As String
        Get
            Return Me._Tlevel
        End Get
        Set(ByVal Value As String)
            Me._Tlevel = Value
        End Set
    End Property

    Private _Drillstate As String
    <System.Xml.Serialization.XmlElement("DRILLSTATE", Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)> _
    Public Property Drillstate() As String
        Get
            Return Me._Drillstate
        End Get
        Set(ByVal Value As String)
            Me._Drillstate = Value
        End Set
    End Property

    ''' <summary>
    ''' Stored as unparsed text.
    ''' </summary>
    Private _Icon_Shift As String
    <System.Xml.Serialization.XmlElement("ICON_SHIFT", Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)> _
    Public Property Icon_Shift() As String
        Get
            Return Me._Icon_Shift
        End Get
        Set(ByVal Value As String)
            Me._Icon_Shift = Value
        End Set
    End Property

    Private _Datacelltype As String
    <System.Xml.Serialization.XmlElement("DATACELLTYPE", Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)> _
    Public Property Datacelltype() As String
        Get
            Return Me._Datacelltype
        End Get
        Set(ByVal Value As String)
            Me._Datacelltype = Value
        End Set
    End Property

    ''' <summary>
    ''' IOBJNM_S, IOBJNM_COLUMN_S and IOBJNM_ROW_S are Integers here but Strings without the suffix
    ''' in RRX_XLS_GRID, so copying between the two records needs conversion.
    ''' </summary>
    Private _Iobjnm_S As Integer
    <System.Xml.Serialization.XmlElement("IOBJNM_S", Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)> _
    Public Property Iobjnm_S() As Integer
        Get
            Return Me._Iobjnm_S
        End Get
        Set(ByVal Value As Integer)
            Me._Iobjnm_S = Value
        End Set
    End Property

    Private _Iobjnm_Column_S As Integer
    <System.Xml.Serialization.XmlElement("IOBJNM_COLUMN_S", Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)> _
    Public Property Iobjnm_Column_S() As Integer
        Get
            Return Me._Iobjnm_Column_S
        End Get
        Set(ByVal Value As Integer)
            Me._Iobjnm_Column_S = Value
        End Set
    End Property

    Private _Iobjnm_Row_S As Integer
    <System.Xml.Serialization.XmlElement("IOBJNM_ROW_S", Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)> _
    Public Property Iobjnm_Row_S() As Integer
        Get
            Return Me._Iobjnm_Row_S
        End Get
        Set(ByVal Value As Integer)
            Me._Iobjnm_Row_S = Value
        End Set
    End Property

    ''' <summary>
    ''' ATTRINM_S defaults to 0 and is not range-checked.
    ''' </summary>
    Private _Attrinm_S As Integer
    <System.Xml.Serialization.XmlElement("ATTRINM_S", Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)> _
    Public Property Attrinm_S() As Integer
        Get
            Return Me._Attrinm_S
        End Get
        Set(ByVal Value As Integer)
            Me._Attrinm_S = Value
        End Set
    End Property

    Private _Valtype As String
    <System.Xml.Serialization.XmlElement("VALTYPE", Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)> _
    Public Property Valtype() As String
        Get
            Return Me._Valtype
        End Get
        Set(ByVal Value As String)
            Me._Valtype = Value
        End Set
    End Property

End Class

''' <summary>
''' Same shape as the other tables here; only the row type differs.
''' </summary>
<Serializable()> _
Public Class RSR_NET_GRID_CHA_STable
Inherits BExTable

    ''' <summary>
    ''' Keep this, CreateNewRow and the Item cast naming the same class.
    ''' </summary>
    Public Function GetElementType() As Type
        Return GetType(RSR_NET_GRID_CHA_S)
    End Function

    ''' <summary>
    ''' New row with every Integer at 0 and every String Nothing.
    ''' </summary>
    Public Function CreateNewRow() As Object
        Return New RSR_NET_GRID_CHA_S()
    End Function

    ''' <summary>
    ''' The cast throws InvalidCastException for a List element of another record type, including
    ''' RSR_NET_GRID_CHA_MASS despite its near-identical fields.
    ''' </summary>
    Public Shadows Default Property Item(ByVal index As Integer) As RSR_NET_GRID_CHA_S
        Get
            Return CType(List(index), RSR_NET_GRID_CHA_S)
        End Get
        Set(ByVal Value As RSR_NET_GRID_CHA_S)
            List(index) = Value
        End Set
    End Property

    ''' <summary>
    ''' Returns the position reported by the inherited List.Add.
    ''' </summary>
    Public Function Add(ByVal value As RSR_NET_GRID_CHA_S) As Integer
        Return List.Add(value)
    End Function

    Public Sub Insert(ByVal index As Integer, ByVal value As RSR_NET_GRID_CHA_S)
        List.Insert(index, value)
    End Sub

    ''' <summary>
    ''' Reference equality applies here, so only the same instance is found.
    ''' </summary>
    Public Function IndexOf(ByVal value As RSR_NET_GRID_CHA_S) As Integer
        Return List.IndexOf(value)
    End Function

    ''' <summary>
    ''' Like IndexOf, Contains matches by reference.
    ''' </summary>
    Public Function Contains(ByVal value As RSR_NET_GRID_CHA_S) As Boolean
        Return List.Contains(value)
    End Function

    ''' <summary>
    ''' Removes by reference; an equal-valued copy is not matched.
    ''' </summary>
    Public Sub Remove(ByVal value As RSR_NET_GRID_CHA_S)
        List.Remove(value)
    End Sub

    ''' <summary>
    ''' The target array must have room for every row from index onward.
    ''' </summary>
    Public Sub CopyTo(ByVal array() As RSR_NET_GRID_CHA_S, ByVal index As Integer)
        List.CopyTo(array, index)
    End Sub

End Class
End Namespace
