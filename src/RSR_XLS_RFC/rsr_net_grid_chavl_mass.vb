' Defines a grid record serialized as upper-case, unqualified XML elements, plus a typed table of
' such records. It matches RSR_NET_GRID_CHAVL_S field for field apart from the leading DPNO.
' Compared with the CHA records it has CHAVL_EXT_S and NODE_IOBJNM_S in place of IOBJNM_COLUMN_S,
' IOBJNM_ROW_S and ATTRINM_S, and it adds ROW and COLUMN after VALTYPE. The table class casts the
' items of BExTable's untyped List to this record, and no property checks its value.
Namespace com.sap.bi.et.Communication.RSR_XLS_RFC
<Serializable()> _
Public Class RSR_NET_GRID_CHAVL_MASS
    ''' <summary>
    ''' As Int16, DPNO holds only -32768 to 32767, and assigning a wider value outside that range
    ''' throws OverflowException under Visual Basic's checked conversion.
    ''' </summary>
    Private _Dpno As Int16
    <System.Xml.Serialization.XmlElement("DPNO", Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)> _
    Public Property Dpno() As Int16
        Get
            Return Me._Dpno
        End Get
        Set(ByVal Value As Int16)
            Me._Dpno = Value
        End Set
    End Property

    ''' <summary>
    ''' X and Y read 0 until set and are written to XML even when 0.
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
    ''' DATA_S is an Integer, not the DATA string found in RRX_XLS_GRID.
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
    ''' CONTENT is text; XmlSerializer leaves it out when it is Nothing.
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
    ''' CHAVL_EXT_S is an Integer, whereas RRX_XLS_GRID holds CHAVL_EXT as a String, so values need
    ''' conversion when moved between the two.
    ''' </summary>
    Private _Chavl_Ext_S As Integer
    <System.Xml.Serialization.XmlElement("CHAVL_EXT_S", Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)> _
    Public Property Chavl_Ext_S() As Integer
        Get
            Return Me._Chavl_Ext_S
        End Get
        Set(ByVal Value As Integer)
            Me._Chavl_Ext_S = Value
        End Set
    End Property

    ''' <summary>
    ''' IOBJNM_S defaults to 0 and is not range-checked.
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

    ''' <summary>
    ''' NODE_IOBJNM_S is an Integer counterpart of the NODE_IOBJNM string in RRX_XLS_GRID.
    ''' </summary>
    Private _Node_Iobjnm_S As Integer
    <System.Xml.Serialization.XmlElement("NODE_IOBJNM_S", Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)> _
    Public Property Node_Iobjnm_S() As Integer
        Get
            Return Me._Node_Iobjnm_S
        End Get
        Set(ByVal Value As Integer)
            Me._Node_Iobjnm_S = Value
        End Set
    End Property

    ''' <summary>
    ''' Free text with no allowed values enforced here.
    ''' </summary>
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

    ''' <summary>
    ''' ROW and COLUMN sit beside X and Y with no link enforced between the pairs; all four read 0
    ''' until set.
    ''' </summary>
    Private _Row As Integer
    <System.Xml.Serialization.XmlElement("ROW", Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)> _
    Public Property Row() As Integer
        Get
            Return Me._Row
        End Get
        Set(ByVal Value As Integer)
            Me._Row = Value
        End Set
    End Property

    Private _Column As Integer
    <System.Xml.Serialization.XmlElement("COLUMN", Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)> _
    Public Property Column() As Integer
        Get
            Return Me._Column
        End Get
        Set(ByVal Value As Integer)
            Me._Column = Value
        End Set
    End Property

End Class

''' <summary>
''' Same shape as the other tables here; only the row type differs.
''' </summary>
<Serializable()> _
Public Class RSR_NET_GRID_CHAVL_MASSTable
Inherits BExTable

    ''' <summary>
    ''' Must name the same class that CreateNewRow returns and Item casts to.
    ''' </summary>
    Public Function GetElementType() As Type
        Return GetType(RSR_NET_GRID_CHAVL_MASS)
    End Function

    ''' <summary>
    ''' New row with DPNO and every other Integer at 0 and every String Nothing.
    ''' </summary>
    Public Function CreateNewRow() As Object
        Return New RSR_NET_GRID_CHAVL_MASS()
    End Function

    ''' <summary>
    ''' The cast throws InvalidCastException if List holds another record type, such as
    ''' RSR_NET_GRID_CHAVL_S, despite the shared field names.
    ''' </summary>
    Public Shadows Default Property Item(ByVal index As Integer) As RSR_NET_GRID_CHAVL_MASS
        Get
            Return CType(List(index), RSR_NET_GRID_CHAVL_MASS)
        End Get
        Set(ByVal Value As RSR_NET_GRID_CHAVL_MASS)
            List(index) = Value
        End Set
    End Property

    ''' <summary>
    ''' Returns the position reported by the inherited List.Add.
    ''' </summary>
    Public Function Add(ByVal value As RSR_NET_GRID_CHAVL_MASS) As Integer
        Return List.Add(value)
    End Function

    Public Sub Insert(ByVal index As Integer, ByVal value As RSR_NET_GRID_CHAVL_MASS)
        List.Insert(index, value)
    End Sub

    ''' <summary>
    ''' Matches by reference, since the row class does not override Equals.
    ''' </summary>
    Public Function IndexOf(ByVal value As RSR_NET_GRID_CHAVL_MASS) As Integer
        Return List.IndexOf(value)
    End Function

    ''' <summary>
    ''' Like IndexOf, Contains matches by reference.
    ''' </summary>
    Public Function Contains(ByVal value As RSR_NET_GRID_CHAVL_MASS) As Boolean
        Return List.Contains(value)
    End Function

    ''' <summary>
    ''' A separate row with equal values is not matched and stays in the list.
    ''' </summary>
    Public Sub Remove(ByVal value As RSR_NET_GRID_CHAVL_MASS)
        List.Remove(value)
    End Sub

    ''' <summary>
    ''' The target array needs room for every row from index onward.
    ''' </summary>
    Public Sub CopyTo(ByVal array() As RSR_NET_GRID_CHAVL_MASS, ByVal index As Integer)
        List.CopyTo(array, index)
    End Sub

End Class
End Namespace
