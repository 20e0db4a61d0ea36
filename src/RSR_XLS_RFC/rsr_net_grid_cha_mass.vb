' Defines a grid record serialized as upper-case, unqualified XML elements, plus a typed table of
' such records. Its fields match RSR_NET_GRID_CHA_S exactly except for the leading DPNO, and
' compared with RRX_XLS_GRID it carries DATA_S and the IOBJNM fields as Integers with an _S
' suffix, adds ATTRINM_S and drops the currency, unit and number fields.
' RSR_NET_GRID_CHA_MASSTable narrows BExTable's untyped List to this record through a cast on read
' and typed parameters elsewhere. Properties store whatever they are given without checks.
Namespace com.sap.bi.et.Communication.RSR_XLS_RFC
<Serializable()> _
Public Class RSR_NET_GRID_CHA_MASS
    ''' <summary>
    ''' DPNO is the only field this record has beyond RSR_NET_GRID_CHA_S; as Int16 it holds only
    ''' -32768 to 32767, and Visual Basic's checked conversion throws OverflowException when a wider
    ''' value outside that range is assigned.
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
    ''' DATA_S is an Integer where RRX_XLS_GRID has a DATA string, so an unset row writes 0 rather
    ''' than omitting the element.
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
    ''' CONTENT stays text; XmlSerializer omits it when the value is Nothing.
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
    ''' IOBJNM_S, IOBJNM_COLUMN_S, IOBJNM_ROW_S and ATTRINM_S are Integers defaulting to 0, and
    ''' nothing here range-checks them.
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
    ''' ATTRINM_S has no counterpart in RRX_XLS_GRID.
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

End Class

''' <summary>
''' Same shape as the other tables in this document; only the row type differs.
''' </summary>
<Serializable()> _
Public Class RSR_NET_GRID_CHA_MASSTable
Inherits BExTable

    ''' <summary>
    ''' Must name the same class that CreateNewRow returns and Item casts to.
    ''' </summary>
    Public Function GetElementType() As Type
        Return GetType(RSR_NET_GRID_CHA_MASS)
    End Function

    ''' <summary>
    ''' New row with DPNO and every other Integer at 0 and every String Nothing.
    ''' </summary>
    Public Function CreateNewRow() As Object
        Return New RSR_NET_GRID_CHA_MASS()
    End Function

    ''' <summary>
    ''' The cast throws InvalidCastException if List holds a row of another record, such as
    ''' RSR_NET_GRID_CHA_S, even though the two share almost every field name.
    ''' </summary>
    Public Shadows Default Property Item(ByVal index As Integer) As RSR_NET_GRID_CHA_MASS
        Get
            Return CType(List(index), RSR_NET_GRID_CHA_MASS)
        End Get
        Set(ByVal Value As RSR_NET_GRID_CHA_MASS)
            List(index) = Value
        End Set
    End Property

    ''' <summary>
    ''' Returns the position the inherited List.Add reports.
    ''' </summary>
    Public Function Add(ByVal value As RSR_NET_GRID_CHA_MASS) As Integer
        Return List.Add(value)
    End Function

    Public Sub Insert(ByVal index As Integer, ByVal value As RSR_NET_GRID_CHA_MASS)
        List.Insert(index, value)
    End Sub

    ''' <summary>
    ''' Matches by reference, since the row class does not override Equals.
    ''' </summary>
    Public Function IndexOf(ByVal value As RSR_NET_GRID_CHA_MASS) As Integer
        Return List.IndexOf(value)
    End Function

    Public Function Contains(ByVal value As RSR_NET_GRID_CHA_MASS) As Boolean
        ' Like IndexOf, Contains matches by reference.
        Return List.Contains(value)
    End Function

    Public Sub Remove(ByVal value As RSR_NET_GRID_CHA_MASS)
        ' A separate row with equal values is not matched and stays in the list.
        List.Remove(value)
    End Sub

    ''' <summary>
    ''' The target array needs room for every row from index onward.
    ''' </summary>
    Public Sub CopyTo(ByVal array() As RSR_NET_GRID_CHA_MASS, ByVal index As Integer)
        List.CopyTo(array, index)
    End Sub

End Class
End Namespace
