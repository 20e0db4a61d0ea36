' Defines a grid record whose properties each map to one upper-case, unqualified XML element, plus
' a typed table of such records. Each property is a plain get/set over its private field with no
' validation, so any Integer or String, including Nothing, is stored and returned unchanged.
' RRX_XLS_GRIDTable narrows the untyped List inherited from BExTable to this record by casting on
' read and by typed parameters on its helpers. The XmlElement names, not the property names, fix
' the XML shape: renaming a property leaves the XML unchanged, while editing an element name
' changes it.
Namespace com.sap.bi.et.Communication.RSR_XLS_RFC
<Serializable()> _
Public Class RRX_XLS_GRID
    ''' <summary>
    ''' Integer field, so an unset row reads 0 and XmlSerializer still writes an X element with 0
    ''' rather than leaving it out.
    ''' </summary>
    Private _X As Integer
    ''' <summary>
    ''' Unqualified form makes X carry no namespace even when the enclosing element has one; every
    ''' element in this document uses the same form.
    ''' </summary>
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
    ''' Y, like X, starts at 0, and nothing here links it to X or rejects negative values.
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
    ''' DATA is text here, whereas the RSR_NET_GRID records hold DATA_S as an Integer, so values
    ''' cannot be moved between them without conversion.
    ''' </summary>
    Private _Data As String
    <System.Xml.Serialization.XmlElement("DATA", Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)> _
    Public Property Data() As String
        Get
            Return Me._Data
        End Get
        Set(ByVal Value As String)
            Me._Data = Value
        End Set
    End Property

    ''' <summary>
    ''' String fields start as Nothing, and XmlSerializer omits the element for a Nothing string, so
    ''' after a round trip a missing CONTENT element and an unset property look the same.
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

    ''' <summary>
    ''' TLEVEL is held as a String, so no numeric parsing or range check happens here.
    ''' </summary>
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
    ''' Stored verbatim; any length or content is accepted.
    ''' </summary>
    Private _Mwkz As String
    <System.Xml.Serialization.XmlElement("MWKZ", Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)> _
    Public Property Mwkz() As String
        Get
            Return Me._Mwkz
        End Get
        Set(ByVal Value As String)
            Me._Mwkz = Value
        End Set
    End Property

    ''' <summary>
    ''' NUM_PREC and NUM_SCALE are Strings, so code that does arithmetic with them must parse them
    ''' first and handle empty or non-numeric text.
    ''' </summary>
    Private _Num_Prec As String
    <System.Xml.Serialization.XmlElement("NUM_PREC", Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)> _
    Public Property Num_Prec() As String
        Get
            Return Me._Num_Prec
        End Get
        Set(ByVal Value As String)
            Me._Num_Prec = Value
        End Set
    End Property

    Private _Num_Scale As String
    <System.Xml.Serialization.XmlElement("NUM_SCALE", Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)> _
    Public Property Num_Scale() As String
        Get
            Return Me._Num_Scale
        End Get
        Set(ByVal Value As String)
            Me._Num_Scale = Value
        End Set
    End Property

    ''' <summary>
    ''' CURRENCY and UNIT are independent; nothing here requires one to be set when the other is.
    ''' </summary>
    Private _Currency As String
    <System.Xml.Serialization.XmlElement("CURRENCY", Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)> _
    Public Property Currency() As String
        Get
            Return Me._Currency
        End Get
        Set(ByVal Value As String)
            Me._Currency = Value
        End Set
    End Property

    Private _Unit As String
    <System.Xml.Serialization.XmlElement("UNIT", Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)> _
    Public Property Unit() As String
        Get
            Return Me._Unit
        End Get
        Set(ByVal Value As String)
            Me._Unit = Value
        End Set
    End Property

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

    ''' <summary>
    ''' Free text; this class enforces no set of allowed values.
    ''' </summary>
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
    ''' CHAVL_EXT is a String here, while the RSR_NET_GRID_CHAVL records carry CHAVL_EXT_S as an
    ''' Integer.
    ''' </summary>
    Private _Chavl_Ext As String
    <System.Xml.Serialization.XmlElement("CHAVL_EXT", Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)> _
    Public Property Chavl_Ext() As String
        Get
            Return Me._Chavl_Ext
        End Get
        Set(ByVal Value As String)
            Me._Chavl_Ext = Value
        End Set
    End Property

    ''' <summary>
    ''' IOBJNM, IOBJNM_COLUMN and IOBJNM_ROW are Strings here but Integers with an _S suffix in the
    ''' RSR_NET_GRID_CHA records.
    ''' </summary>
    Private _Iobjnm As String
    <System.Xml.Serialization.XmlElement("IOBJNM", Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)> _
    Public Property Iobjnm() As String
        Get
            Return Me._Iobjnm
        End Get
        Set(ByVal Value As String)
            Me._Iobjnm = Value
        End Set
    End Property

    Private _Iobjnm_Column As String
    <System.Xml.Serialization.XmlElement("IOBJNM_COLUMN", Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)> _
    Public Property Iobjnm_Column() As String
        Get
            Return Me._Iobjnm_Column
        End Get
        Set(ByVal Value As String)
            Me._Iobjnm_Column = Value
        End Set
    End Property

    Private _Iobjnm_Row As String
    <System.Xml.Serialization.XmlElement("IOBJNM_ROW", Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)> _
    Public Property Iobjnm_Row() As String
        Get
            Return Me._Iobjnm_Row
        End Get
        Set(ByVal Value As String)
            Me._Iobjnm_Row = Value
        End Set
    End Property

    ''' <summary>
    ''' ELTUID1 and ELTUID2 are separate strings with no pairing or ordering rule enforced.
    ''' </summary>
    Private _Eltuid1 As String
    <System.Xml.Serialization.XmlElement("ELTUID1", Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)> _
    Public Property Eltuid1() As String
        Get
            Return Me._Eltuid1
        End Get
        Set(ByVal Value As String)
            Me._Eltuid1 = Value
        End Set
    End Property

    Private _Eltuid2 As String
    <System.Xml.Serialization.XmlElement("ELTUID2", Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)> _
    Public Property Eltuid2() As String
        Get
            Return Me._Eltuid2
        End Get
        Set(ByVal Value As String)
            Me._Eltuid2 = Value
        End Set
    End Property

    ''' <summary>
    ''' ROW and COLUMN sit beside X and Y; nothing here derives one pair from the other or keeps
    ''' them in step.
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

    ''' <summary>
    ''' NODE_IOBJNM is text here, whereas the CHAVL records hold NODE_IOBJNM_S as an Integer.
    ''' </summary>
    Private _Node_Iobjnm As String
    <System.Xml.Serialization.XmlElement("NODE_IOBJNM", Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)> _
    Public Property Node_Iobjnm() As String
        Get
            Return Me._Node_Iobjnm
        End Get
        Set(ByVal Value As String)
            Me._Node_Iobjnm = Value
        End Set
    End Property

    Private _Input As String
    <System.Xml.Serialization.XmlElement("INPUT", Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)> _
    Public Property Input() As String
        Get
            Return Me._Input
        End Get
        Set(ByVal Value As String)
            Me._Input = Value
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
''' Typed table of RRX_XLS_GRID rows on BExTable; it is Serializable so binary serialization of the
''' table can include its rows, which are Serializable as well.
''' </summary>
<Serializable()> _
Public Class RRX_XLS_GRIDTable
Inherits BExTable

    ''' <summary>
    ''' Reports the row type; it, CreateNewRow and the Item cast must all name the same class, or
    ''' rows created and rows read will not match.
    ''' </summary>
    Public Function GetElementType() As Type
        Return GetType(RRX_XLS_GRID)
    End Function

    ''' <summary>
    ''' Returns a new row with every Integer at 0 and every String Nothing, typed as Object so a
    ''' caller needs no compile-time knowledge of the row class.
    ''' </summary>
    Public Function CreateNewRow() As Object
        Return New RRX_XLS_GRID()
    End Function

    ''' <summary>
    ''' Shadows hides the base Item by name and gives a typed indexer; the getter casts with CType,
    ''' so a List element of another type throws InvalidCastException, while a Nothing element comes
    ''' back as Nothing.
    ''' </summary>
    Public Shadows Default Property Item(ByVal index As Integer) As RRX_XLS_GRID
        Get
            Return CType(List(index), RRX_XLS_GRID)
        End Get
        Set(ByVal Value As RRX_XLS_GRID)
            List(index) = Value
        End Set
    End Property

    ''' <summary>
    ''' Returns the position reported by the inherited List.Add, which can be passed straight to
    ''' Item.
    ''' </summary>
    Public Function Add(ByVal value As RRX_XLS_GRID) As Integer
        Return List.Add(value)
    End Function

    Public Sub Insert(ByVal index As Integer, ByVal value As RRX_XLS_GRID)
        List.Insert(index, value)
    End Sub

    ''' <summary>
    ''' The row class keeps Object's reference equality, so IndexOf finds only the same instance,
    ''' not a separate row with equal field values.
    ''' </summary>
    Public Function IndexOf(ByVal value As RRX_XLS_GRID) As Integer
        Return List.IndexOf(value)
    End Function

    ''' <summary>
    ''' Like IndexOf, Contains matches by reference.
    ''' </summary>
    Public Function Contains(ByVal value As RRX_XLS_GRID) As Boolean
        Return List.Contains(value)
    End Function

    ''' <summary>
    ''' Removes by reference for the same reason; a copy with equal values is not matched.
    ''' </summary>
    Public Sub Remove(ByVal value As RRX_XLS_GRID)
        List.Remove(value)
    End Sub

    ''' <summary>
    ''' Copies rows into a typed array from index onward; the array needs room for every row from
    ''' that position.
    ''' </summary>
    Public Sub CopyTo(ByVal array() As RRX_XLS_GRID, ByVal index As Integer)
        List.CopyTo(array, index)
    End Sub

End Class
End Namespace
