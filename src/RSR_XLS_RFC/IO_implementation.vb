Imports System.Xml
Imports System.Xml.Serialization


Imports sapnco
Imports sapnco_utils
Imports com.sap.bi.et.Communication.RSR_XLS_RFC
Imports com.sap.bi.et.sap.cg.common


Namespace com.sap.bi.et.Communication.RSR_XLS_RFC


#Region "Generated table RSR_XLS_RAW"

''' <summary>
''' One row holding workbook content as bytes. XmlSerializer and CreateNewRow both need a public
''' parameterless constructor. Declaring a constructor with parameters removes the implicit one, so
''' a parameterless one would then have to be written out.
''' </summary>
<Serializable()> Public Class RSR_XLS_RAW

    Private _Raw As Byte()

''' <summary>
''' XmlSerializer writes a Byte() as base64 text inside RAW. A Nothing array writes no RAW element,
''' so it reads back as Nothing, not as an empty array.
''' </summary>
<XmlElement("RAW", Form:=Schema.XmlSchemaForm.Unqualified)> Public Property Raw() As Byte ()
Get
    ' Returns the stored array itself, not a copy, so a caller that changes its bytes changes this
    ' row.
    Return _Raw
End Get
Set(ByVal value As Byte())
    _Raw = value
End Set
End Property


End Class


''' <summary>
''' Typed wrapper over the inherited List. GetElementType, CreateNewRow and the cast in Item must
''' all name RSR_XLS_RAW. If one of them names another type, rows built from it fail the cast in
''' Item.
''' </summary>
<Serializable()> Public Class RSR_XLS_RAWTable
    Inherits BExTable

    Public Function GetElementType() As System.Type
        Return GetType(RSR_XLS_RAW)
    End Function

Public Function CreateNewRow() As Object
    Return new RSR_XLS_RAW()
End Function

Public Default Property Item(ByVal index As Integer) As RSR_XLS_RAW
Get
    ' CType throws InvalidCastException if the slot holds anything other than an RSR_XLS_RAW.
    Return CType(Me.List(index),RSR_XLS_RAW)
End Get
Set
    ' Only this typed setter guards the element type. Code that writes to List directly can put
    ' any object in, and the getter then throws.
    Me.List(index) = value
End Set
End Property

Public Function Add(ByVal value As RSR_XLS_RAW) As Integer
    Return List.Add(value)
End Function

Public Sub Insert(ByVal index As Integer, ByVal value As RSR_XLS_RAW)
    List.Insert(index, value)
End Sub


''' <summary>
''' RSR_XLS_RAW keeps Object's Equals, so IndexOf, Contains and Remove match only the same instance.
''' A new row with identical bytes is not found.
''' </summary>
Public Function IndexOf(ByVal value As RSR_XLS_RAW ) As Integer
    Return List.IndexOf(value)
End Function

Public Function Contains(ByVal value As RSR_XLS_RAW) as Boolean
    Return List.Contains(value)
End Function

Public Sub Remove (ByVal value As RSR_XLS_RAW)
    List.Remove(value)
End Sub

Public Sub CopyTo(ByVal array() As RSR_XLS_RAW, ByVal index As Integer)
    List.CopyTo(array, index)
End Sub

End Class

#End region

#Region "Generated table RSR_XLS_SYMBOLS"

''' <summary>
''' One symbol placed at a grid cell. X, Y and Position are Integer and are always written, so an
''' unset one goes out as 0 and looks the same as a real 0. The String fields stay Nothing until set
''' and are then left out of the XML.
''' </summary>
<Serializable()> Public Class RSR_XLS_SYMBOLS

    ''' <summary>
    ''' Every field has to be of a serializable type, or binary serialization of the whole row fails
    ''' under the Serializable attribute.
    ''' </summary>
    Private _X As Integer
    Private _Y As integer
    Private _Type As String
    Private _Axis As String
    Private _Node_Posit As String
    Private _Tlevel As String
    Private _Txtid As String
    Private _Txtindex As String
    Private _Icon_Shift As String
    Private _Position As integer
    Private _Url As String

''' <summary>
''' The element name is the server field name, written unqualified. Renaming the property does not
''' touch the XML. Changing the string in XmlElement breaks the match with the server data.
''' </summary>
<XmlElement("X", Form:=Schema.XmlSchemaForm.Unqualified)> Public Property X() As integer 
Get
    Return _X
End Get
Set(ByVal value As integer)
    _X = value
End Set
End Property


<XmlElement("Y", Form:=Schema.XmlSchemaForm.Unqualified)> Public Property Y() As integer 
Get
    Return _Y
End Get
Set(ByVal value As integer)
    _Y = value
End Set
End Property


<XmlElement("TYPE", Form:=Schema.XmlSchemaForm.Unqualified)> Public Property Type() As String
Get
    Return _Type
End Get
Set(ByVal value As String)
    _Type = value
End Set
End Property

<XmlElement("AXIS", Form:=Schema.XmlSchemaForm.Unqualified)> Public Property Axis() As String
Get
    Return _Axis
End Get
Set(ByVal value As String)
    _Axis = value
End Set
End Property

<XmlElement("NODE_POSIT", Form:=Schema.XmlSchemaForm.Unqualified)> Public Property Node_Posit() As String
Get
    Return _Node_Posit
End Get
Set(ByVal value As String)
    _Node_Posit = value
End Set
End Property

<XmlElement("TLEVEL", Form:=Schema.XmlSchemaForm.Unqualified)> Public Property Tlevel() As String
Get
    Return _Tlevel
End Get
Set(ByVal value As String)
    _Tlevel = value
End Set
End Property

<XmlElement("TXTID", Form:=Schema.XmlSchemaForm.Unqualified)> Public Property Txtid() As String
Get
    Return _Txtid
End Get
Set(ByVal value As String)
    _Txtid = value
End Set
End Property

<XmlElement("TXTINDEX", Form:=Schema.XmlSchemaForm.Unqualified)> Public Property Txtindex() As String
Get
    Return _Txtindex
End Get
Set(ByVal value As String)
    _Txtindex = value
End Set
End Property

''' <summary>
''' Icon_Shift is kept as text, and no conversion is done in this class.
''' </summary>
<XmlElement("ICON_SHIFT", Form:=Schema.XmlSchemaForm.Unqualified)> Public Property Icon_Shift() As String
Get
    Return _Icon_Shift
End Get
Set(ByVal value As String)
    _Icon_Shift = value
End Set
End Property

<XmlElement("POSITION", Form:=Schema.XmlSchemaForm.Unqualified)> Public Property Position() As integer 
Get
    Return _Position
End Get
Set(ByVal value As integer)
    _Position = value
End Set
End Property

<XmlElement("URL", Form:=Schema.XmlSchemaForm.Unqualified)> Public Property Url() As String
Get
    Return _Url
End Get
Set(ByVal value As String)
    _Url = value
End Set
End Property


End Class


''' <summary>
''' Typed wrapper for symbol rows. GetElementType, CreateNewRow and the Item cast must keep naming
''' RSR_XLS_SYMBOLS.
''' </summary>
<Serializable()> Public Class RSR_XLS_SYMBOLSTable
    Inherits BExTable

    Public Function GetElementType() As System.Type
        Return GetType(RSR_XLS_SYMBOLS)
    End Function

Public Function CreateNewRow() As Object
    Return new RSR_XLS_SYMBOLS()
End Function

Public Default Property Item(ByVal index As Integer) As RSR_XLS_SYMBOLS
Get
    ' Throws InvalidCastException if the slot holds another type.
    Return CType(Me.List(index),RSR_XLS_SYMBOLS)
End Get
Set
    Me.List(index) = value
End Set
End Property

Public Function Add(ByVal value As RSR_XLS_SYMBOLS) As Integer
    Return List.Add(value)
End Function

Public Sub Insert(ByVal index As Integer, ByVal value As RSR_XLS_SYMBOLS)
    List.Insert(index, value)
End Sub


''' <summary>
''' Matches by reference, because RSR_XLS_SYMBOLS keeps Object's Equals. Two symbols with equal X
''' and Y are still different entries.
''' </summary>
Public Function IndexOf(ByVal value As RSR_XLS_SYMBOLS ) As Integer
    Return List.IndexOf(value)
End Function

Public Function Contains(ByVal value As RSR_XLS_SYMBOLS) as Boolean
    Return List.Contains(value)
End Function

Public Sub Remove (ByVal value As RSR_XLS_SYMBOLS)
    List.Remove(value)
End Sub

Public Sub CopyTo(ByVal array() As RSR_XLS_SYMBOLS, ByVal index As Integer)
    List.CopyTo(array, index)
End Sub

End Class

#End region

End Namespace


Namespace com.sap.bi.et.Communication.RSR_XLS_RFC


#Region "Generated table RSR_NET_S_DP"

''' <summary>
''' Data-provider row. Dpno is Short, so it holds -32768 to 32767. The MASS grid rows below use the
''' same DPNO element name and the same Short type.
''' </summary>
<Serializable()> Public Class RSR_NET_S_DP

    Private _Dpno As short
    Private _Dpname As String
    Private _Max_X As integer
    Private _Max_Y As integer
    Private _Editable As String

<XmlElement("DPNO", Form:=Schema.XmlSchemaForm.Unqualified)> Public Property Dpno() As short 
Get
    Return _Dpno
End Get
Set(ByVal value As short)
    _Dpno = value
End Set
End Property


<XmlElement("DPNAME", Form:=Schema.XmlSchemaForm.Unqualified)> Public Property Dpname() As String
Get
    Return _Dpname
End Get
Set(ByVal value As String)
    _Dpname = value
End Set
End Property

''' <summary>
''' Max_X and Max_Y are plain values, and nothing here checks grid rows against them.
''' </summary>
<XmlElement("MAX_X", Form:=Schema.XmlSchemaForm.Unqualified)> Public Property Max_X() As integer 
Get
    Return _Max_X
End Get
Set(ByVal value As integer)
    _Max_X = value
End Set
End Property

<XmlElement("MAX_Y", Form:=Schema.XmlSchemaForm.Unqualified)> Public Property Max_Y() As integer 
Get
    Return _Max_Y
End Get
Set(ByVal value As integer)
    _Max_Y = value
End Set
End Property

''' <summary>
''' Editable is left as the text the server sends; it is not turned into a Boolean here.
''' </summary>
<XmlElement("EDITABLE", Form:=Schema.XmlSchemaForm.Unqualified)> Public Property Editable() As String
Get
    Return _Editable
End Get
Set(ByVal value As String)
    _Editable = value
End Set
End Property


End Class


''' <summary>
''' Typed wrapper for data-provider rows. Its three type references must stay in step, as in the
''' other tables.
''' </summary>
<Serializable()> Public Class RSR_NET_S_DPTable
    Inherits BExTable

    Public Function GetElementType() As System.Type
        Return GetType(RSR_NET_S_DP)
    End Function

Public Function CreateNewRow() As Object
    Return new RSR_NET_S_DP()
End Function

Public Default Property Item(ByVal index As Integer) As RSR_NET_S_DP
Get
    ' Throws InvalidCastException if the slot holds another type.
    Return CType(Me.List(index),RSR_NET_S_DP)
End Get
Set
    Me.List(index) = value
End Set
End Property

Public Function Add(ByVal value As RSR_NET_S_DP) As Integer
    Return List.Add(value)
End Function

Public Sub Insert(ByVal index As Integer, ByVal value As RSR_NET_S_DP)
    List.Insert(index, value)
End Sub


''' <summary>
''' Reference match only. A second row carrying the same Dpno is a separate entry, and nothing here
''' stops duplicates.
''' </summary>
Public Function IndexOf(ByVal value As RSR_NET_S_DP ) As Integer
    Return List.IndexOf(value)
End Function

Public Function Contains(ByVal value As RSR_NET_S_DP) as Boolean
    Return List.Contains(value)
End Function

Public Sub Remove (ByVal value As RSR_NET_S_DP)
    List.Remove(value)
End Sub

Public Sub CopyTo(ByVal array() As RSR_NET_S_DP, ByVal index As Integer)
    List.CopyTo(array, index)
End Sub

End Class

#End region

#Region "Generated table RSR_NET_GRID_DATA_MASS"

''' <summary>
''' Same fields as RSR_NET_GRID_DATA_S plus Dpno. A field added or retyped in one class has to be
''' matched in the other, or the two XML shapes drift apart.
''' </summary>
<Serializable()> Public Class RSR_NET_GRID_DATA_MASS

    Private _Dpno As short
    Private _X As Integer
    Private _Y As integer
    Private _Data As Double
    Private _Content As String
    Private _Kid As Integer
    Private _Num_Prec As String
    Private _Num_Scale As String
    Private _Row As integer
    Private _Column As integer
    Private _Input As String
    Private _Isstring As String
    Private _Valtype As String

''' <summary>
''' Short like RSR_NET_S_DP.Dpno. Widening it in one class only would break any comparison that
''' assumes the same range.
''' </summary>
<XmlElement("DPNO", Form:=Schema.XmlSchemaForm.Unqualified)> Public Property Dpno() As short 
Get
    Return _Dpno
End Get
Set(ByVal value As short)
    _Dpno = value
End Set
End Property


<XmlElement("X", Form:=Schema.XmlSchemaForm.Unqualified)> Public Property X() As Integer
Get
    Return _X
End Get
Set(ByVal value As Integer)
    _X = value
End Set
End Property


<XmlElement("Y", Form:=Schema.XmlSchemaForm.Unqualified)> Public Property Y() As integer 
Get
    Return _Y
End Get
Set(ByVal value As integer)
    _Y = value
End Set
End Property


''' <summary>
''' XmlSerializer writes a Double in invariant form, so the decimal separator is "." whatever the
''' locale. NaN and infinities come out as NaN, INF and -INF.
''' </summary>
<XmlElement("DATA", Form:=Schema.XmlSchemaForm.Unqualified)> Public Property Data() As Double
Get
    Return _Data
End Get
Set(ByVal value As Double)
    _Data = value
End Set
End Property


<XmlElement("CONTENT", Form:=Schema.XmlSchemaForm.Unqualified)> Public Property Content() As String
Get
    Return _Content
End Get
Set(ByVal value As String)
    _Content = value
End Set
End Property


<XmlElement("KID", Form:=Schema.XmlSchemaForm.Unqualified)> Public Property Kid() As Integer
Get
    Return _Kid
End Get
Set(ByVal value As Integer)
    _Kid = value
End Set
End Property


''' <summary>
''' Num_Prec and Num_Scale are strings, not numbers. Arithmetic on them needs a parse first, and
''' that fails on Nothing or empty text.
''' </summary>
<XmlElement("NUM_PREC", Form:=Schema.XmlSchemaForm.Unqualified)> Public Property Num_Prec() As String
Get
    Return _Num_Prec
End Get
Set(ByVal value As String)
    _Num_Prec = value
End Set
End Property

<XmlElement("NUM_SCALE", Form:=Schema.XmlSchemaForm.Unqualified)> Public Property Num_Scale() As String
Get
    Return _Num_Scale
End Get
Set(ByVal value As String)
    _Num_Scale = value
End Set
End Property


''' <summary>
''' Row and Column are kept apart from X and Y. Both pairs are sent, and nothing here ties one pair
''' to the other.
''' </summary>
<XmlElement("ROW", Form:=Schema.XmlSchemaForm.Unqualified)> Public Property Row() As integer 
Get
    Return _Row
End Get
Set(ByVal value As integer)
    _Row = value
End Set
End Property

<XmlElement("COLUMN", Form:=Schema.XmlSchemaForm.Unqualified)> Public Property Column() As integer 
Get
    Return _Column
End Get
Set(ByVal value As integer)
    _Column = value
End Set
End Property


<XmlElement("INPUT", Form:=Schema.XmlSchemaForm.Unqualified)> Public Property Input() As String
Get
    Return _Input
End Get
Set(ByVal value As String)
    _Input = value
End Set
End Property

''' <summary>
''' Isstring is text, not a Boolean, so it has to be compared with the exact value the server sends.
''' </summary>
<XmlElement("ISSTRING", Form:=Schema.XmlSchemaForm.Unqualified)> Public Property Isstring() As String
Get
    Return _Isstring
End Get
Set(ByVal value As String)
    _Isstring = value
End Set
End Property


<XmlElement("VALTYPE", Form:=Schema.XmlSchemaForm.Unqualified)> Public Property Valtype() As String
Get
    Return _Valtype
End Get
Set(ByVal value As String)
    _Valtype = value
End Set
End Property


End Class


''' <summary>
''' Typed wrapper for grid-data rows that carry Dpno.
''' </summary>
<Serializable()> Public Class RSR_NET_GRID_DATA_MASSTable
    Inherits BExTable

    Public Function GetElementType() As System.Type
        Return GetType(RSR_NET_GRID_DATA_MASS)
    End Function

Public Function CreateNewRow() As Object
    Return new RSR_NET_GRID_DATA_MASS()
End Function

Public Default Property Item(ByVal index As Integer) As RSR_NET_GRID_DATA_MASS
Get
    ' Throws InvalidCastException if the slot holds another type.
    Return CType(Me.List(index),RSR_NET_GRID_DATA_MASS)
End Get
Set
    Me.List(index) = value
End Set
End Property

Public Function Add(ByVal value As RSR_NET_GRID_DATA_MASS) As Integer
    Return List.Add(value)
End Function

Public Sub Insert(ByVal index As Integer, ByVal value As RSR_NET_GRID_DATA_MASS)
    List.Insert(index, value)
End Sub


Public Function IndexOf(ByVal value As RSR_NET_GRID_DATA_MASS ) As Integer
    Return List.IndexOf(value)
End Function

Public Function Contains(ByVal value As RSR_NET_GRID_DATA_MASS) as Boolean
    Return List.Contains(value)
End Function

Public Sub Remove (ByVal value As RSR_NET_GRID_DATA_MASS)
    List.Remove(value)
End Sub

Public Sub CopyTo(ByVal array() As RSR_NET_GRID_DATA_MASS, ByVal index As Integer)
    List.CopyTo(array, index)
End Sub

End Class

#End region

#Region "Generated table RSR_NET_GRID_DATA_S"

''' <summary>
''' The grid-data layout without Dpno. Keep it in step with RSR_NET_GRID_DATA_MASS.
''' </summary>
<Serializable()> Public Class RSR_NET_GRID_DATA_S

    Private _X As Integer
    Private _Y As integer
    Private _Data As Double
    Private _Content As String
    Private _Kid As Integer
    Private _Num_Prec As String
    Private _Num_Scale As String
    Private _Row As integer
    Private _Column As integer
    Private _Input As String
    Private _Isstring As String
    Private _Valtype As String

<XmlElement("X", Form:=Schema.XmlSchemaForm.Unqualified)> Public Property X() As Integer
Get
    Return _X
End Get
Set(ByVal value As Integer)
    _X = value
End Set
End Property


<XmlElement("Y", Form:=Schema.XmlSchemaForm.Unqualified)> Public Property Y() As integer 
Get
    Return _Y
End Get
Set(ByVal value As integer)
    _Y = value
End Set
End Property


''' <summary>
''' Serialized in invariant form like the MASS variant's Data.
''' </summary>
<XmlElement("DATA", Form:=Schema.XmlSchemaForm.Unqualified)> Public Property Data() As Double
Get
    Return _Data
End Get
Set(ByVal value As Double)
    _Data = value
End Set
End Property


<XmlElement("CONTENT", Form:=Schema.XmlSchemaForm.Unqualified)> Public Property Content() As String
Get
    Return _Content
End Get
Set(ByVal value As String)
    _Content = value
End Set
End Property


<XmlElement("KID", Form:=Schema.XmlSchemaForm.Unqualified)> Public Property Kid() As Integer
Get
    Return _Kid
End Get
Set(ByVal value As Integer)
    _Kid = value
End Set
End Property


<XmlElement("NUM_PREC", Form:=Schema.XmlSchemaForm.Unqualified)> Public Property Num_Prec() As String
Get
    Return _Num_Prec
End Get
Set(ByVal value As String)
    _Num_Prec = value
End Set
End Property

<XmlElement("NUM_SCALE", Form:=Schema.XmlSchemaForm.Unqualified)> Public Property Num_Scale() As String
Get
    Return _Num_Scale
End Get
Set(ByVal value As String)
    _Num_Scale = value
End Set
End Property


<XmlElement("ROW", Form:=Schema.XmlSchemaForm.Unqualified)> Public Property Row() As integer 
Get
    Return _Row
End Get
Set(ByVal value As integer)
    _Row = value
End Set
End Property

<XmlElement("COLUMN", Form:=Schema.XmlSchemaForm.Unqualified)> Public Property Column() As integer 
Get
    Return _Column
End Get
Set(ByVal value As integer)
    _Column = value
End Set
End Property


<XmlElement("INPUT", Form:=Schema.XmlSchemaForm.Unqualified)> Public Property Input() As String
Get
    Return _Input
End Get
Set(ByVal value As String)
    _Input = value
End Set
End Property

<XmlElement("ISSTRING", Form:=Schema.XmlSchemaForm.Unqualified)> Public Property Isstring() As String
Get
    Return _Isstring
End Get
Set(ByVal value As String)
    _Isstring = value
End Set
End Property


<XmlElement("VALTYPE", Form:=Schema.XmlSchemaForm.Unqualified)> Public Property Valtype() As String
Get
    Return _Valtype
End Get
Set(ByVal value As String)
    _Valtype = value
End Set
End Property


End Class


''' <summary>
''' Typed wrapper for grid-data rows without Dpno.
''' </summary>
<Serializable()> Public Class RSR_NET_GRID_DATA_STable
    Inherits BExTable

    Public Function GetElementType() As System.Type
        Return GetType(RSR_NET_GRID_DATA_S)
    End Function

Public Function CreateNewRow() As Object
    Return new RSR_NET_GRID_DATA_S()
End Function

Public Default Property Item(ByVal index As Integer) As RSR_NET_GRID_DATA_S
Get
    ' Throws InvalidCastException if the slot holds another type.
    Return CType(Me.List(index),RSR_NET_GRID_DATA_S)
End Get
Set
    Me.List(index) = value
End Set
End Property

Public Function Add(ByVal value As RSR_NET_GRID_DATA_S) As Integer
    Return List.Add(value)
End Function

Public Sub Insert(ByVal index As Integer, ByVal value As RSR_NET_GRID_DATA_S)
    List.Insert(index, value)
End Sub


Public Function IndexOf(ByVal value As RSR_NET_GRID_DATA_S ) As Integer
    Return List.IndexOf(value)
End Function

Public Function Contains(ByVal value As RSR_NET_GRID_DATA_S) as Boolean
    Return List.Contains(value)
End Function

Public Sub Remove (ByVal value As RSR_NET_GRID_DATA_S)
    List.Remove(value)
End Sub

Public Sub CopyTo(ByVal array() As RSR_NET_GRID_DATA_S, ByVal index As Integer)
    List.CopyTo(array, index)
End Sub

End Class

#End region

#Region "Generated table RSR_NET_GRID_FORMAT_MASS"

''' <summary>
''' FORMAT_MASS and ERROR_MASS have identical fields, and so do FORMAT_S and ERROR_S. Each S layout
''' is the MASS layout without Dpno, so a change to one of the four usually belongs in all four.
''' </summary>
<Serializable()> Public Class RSR_NET_GRID_FORMAT_MASS

    Private _Dpno As short
    Private _X As Integer
    Private _Y As integer
    Private _Data_S As Integer
    Private _Content As String
    Private _Datacelltype As String

<XmlElement("DPNO", Form:=Schema.XmlSchemaForm.Unqualified)> Public Property Dpno() As short 
Get
    Return _Dpno
End Get
Set(ByVal value As short)
    _Dpno = value
End Set
End Property


<XmlElement("X", Form:=Schema.XmlSchemaForm.Unqualified)> Public Property X() As Integer
Get
    Return _X
End Get
Set(ByVal value As Integer)
    _X = value
End Set
End Property


<XmlElement("Y", Form:=Schema.XmlSchemaForm.Unqualified)> Public Property Y() As integer 
Get
    Return _Y
End Get
Set(ByVal value As integer)
    _Y = value
End Set
End Property


''' <summary>
''' Data_S is Integer, while Data in the grid-data rows is Double. Do not copy one into the other
''' without converting it.
''' </summary>
<XmlElement("DATA_S", Form:=Schema.XmlSchemaForm.Unqualified)> Public Property Data_S() As Integer
Get
    Return _Data_S
End Get
Set(ByVal value As Integer)
    _Data_S = value
End Set
End Property


<XmlElement("CONTENT", Form:=Schema.XmlSchemaForm.Unqualified)> Public Property Content() As String
Get
    Return _Content
End Get
Set(ByVal value As String)
    _Content = value
End Set
End Property


<XmlElement("DATACELLTYPE", Form:=Schema.XmlSchemaForm.Unqualified)> Public Property Datacelltype() As String
Get
    Return _Datacelltype
End Get
Set(ByVal value As String)
    _Datacelltype = value
End Set
End Property


End Class


''' <summary>
''' Typed wrapper for format rows that carry Dpno.
''' </summary>
<Serializable()> Public Class RSR_NET_GRID_FORMAT_MASSTable
    Inherits BExTable

    Public Function GetElementType() As System.Type
        Return GetType(RSR_NET_GRID_FORMAT_MASS)
    End Function

Public Function CreateNewRow() As Object
    Return new RSR_NET_GRID_FORMAT_MASS()
End Function

Public Default Property Item(ByVal index As Integer) As RSR_NET_GRID_FORMAT_MASS
Get
    ' Throws InvalidCastException if the slot holds another type.
    Return CType(Me.List(index),RSR_NET_GRID_FORMAT_MASS)
End Get
Set
    Me.List(index) = value
End Set
End Property

Public Function Add(ByVal value As RSR_NET_GRID_FORMAT_MASS) As Integer
    Return List.Add(value)
End Function

Public Sub Insert(ByVal index As Integer, ByVal value As RSR_NET_GRID_FORMAT_MASS)
    List.Insert(index, value)
End Sub


Public Function IndexOf(ByVal value As RSR_NET_GRID_FORMAT_MASS ) As Integer
    Return List.IndexOf(value)
End Function

Public Function Contains(ByVal value As RSR_NET_GRID_FORMAT_MASS) as Boolean
    Return List.Contains(value)
End Function

Public Sub Remove (ByVal value As RSR_NET_GRID_FORMAT_MASS)
    List.Remove(value)
End Sub

Public Sub CopyTo(ByVal array() As RSR_NET_GRID_FORMAT_MASS, ByVal index As Integer)
    List.CopyTo(array, index)
End Sub

End Class

#End region

#Region "Generated table RSR_NET_GRID_FORMAT_S"

''' <summary>
''' The format layout without Dpno. Keep it in step with RSR_NET_GRID_FORMAT_MASS and the error
''' classes.
''' </summary>
<Serializable()> Public Class RSR_NET_GRID_FORMAT_S

    Private _X As Integer
    Private _Y As integer
    Private _Data_S As Integer
    Private _Content As String
    Private _Datacelltype As String

<XmlElement("X", Form:=Schema.XmlSchemaForm.Unqualified)> Public Property X() As Integer
Get
    Return _X
End Get
Set(ByVal value As Integer)
    _X = value
End Set
End Property


<XmlElement("Y", Form:=Schema.XmlSchemaForm.Unqualified)> Public Property Y() As integer 
Get
    Return _Y
End Get
Set(ByVal value As integer)
    _Y = value
End Set
End Property


<XmlElement("DATA_S", Form:=Schema.XmlSchemaForm.Unqualified)> Public Property Data_S() As Integer
Get
    Return _Data_S
End Get
Set(ByVal value As Integer)
    _Data_S = value
End Set
End Property


<XmlElement("CONTENT", Form:=Schema.XmlSchemaForm.Unqualified)> Public Property Content() As String
Get
    Return _Content
End Get
Set(ByVal value As String)
    _Content = value
End Set
End Property


<XmlElement("DATACELLTYPE", Form:=Schema.XmlSchemaForm.Unqualified)> Public Property Datacelltype() As String
Get
    Return _Datacelltype
End Get
Set(ByVal value As String)
    _Datacelltype = value
End Set
End Property


End Class


''' <summary>
''' Typed wrapper for format rows without Dpno.
''' </summary>
<Serializable()> Public Class RSR_NET_GRID_FORMAT_STable
    Inherits BExTable

    Public Function GetElementType() As System.Type
        Return GetType(RSR_NET_GRID_FORMAT_S)
    End Function

Public Function CreateNewRow() As Object
    Return new RSR_NET_GRID_FORMAT_S()
End Function

Public Default Property Item(ByVal index As Integer) As RSR_NET_GRID_FORMAT_S
Get
    ' Throws InvalidCastException if the slot holds another type.
    Return CType(Me.List(index),RSR_NET_GRID_FORMAT_S)
End Get
Set
    Me.List(index) = value
End Set
End Property

Public Function Add(ByVal value As RSR_NET_GRID_FORMAT_S) As Integer
    Return List.Add(value)
End Function

Public Sub Insert(ByVal index As Integer, ByVal value As RSR_NET_GRID_FORMAT_S)
    List.Insert(index, value)
End Sub


Public Function IndexOf(ByVal value As RSR_NET_GRID_FORMAT_S ) As Integer
    Return List.IndexOf(value)
End Function

Public Function Contains(ByVal value As RSR_NET_GRID_FORMAT_S) as Boolean
    Return List.Contains(value)
End Function

Public Sub Remove (ByVal value As RSR_NET_GRID_FORMAT_S)
    List.Remove(value)
End Sub

Public Sub CopyTo(ByVal array() As RSR_NET_GRID_FORMAT_S, ByVal index As Integer)
    List.CopyTo(array, index)
End Sub

End Class

#End region

#Region "Generated table RSR_NET_GRID_ERROR_MASS"

''' <summary>
''' Same fields as RSR_NET_GRID_FORMAT_MASS, but a separate type. A format row cannot be stored in
''' an error table, because the Item cast rejects it.
''' </summary>
<Serializable()> Public Class RSR_NET_GRID_ERROR_MASS

    Private _Dpno As short
    Private _X As Integer
    Private _Y As integer
    Private _Data_S As Integer
    Private _Content As String
    Private _Datacelltype As String

<XmlElement("DPNO", Form:=Schema.XmlSchemaForm.Unqualified)> Public Property Dpno() As short 
Get
    Return _Dpno
End Get
Set(ByVal value As short)
    _Dpno = value
End Set
End Property


<XmlElement("X", Form:=Schema.XmlSchemaForm.Unqualified)> Public Property X() As Integer
Get
    Return _X
End Get
Set(ByVal value As Integer)
    _X = value
End Set
End Property


<XmlElement("Y", Form:=Schema.XmlSchemaForm.Unqualified)> Public Property Y() As integer 
Get
    Return _Y
End Get
Set(ByVal value As integer)
    _Y = value
End Set
End Property


<XmlElement("DATA_S", Form:=Schema.XmlSchemaForm.Unqualified)> Public Property Data_S() As Integer
Get
    Return _Data_S
End Get
Set(ByVal value As Integer)
    _Data_S = value
End Set
End Property


<XmlElement("CONTENT", Form:=Schema.XmlSchemaForm.Unqualified)> Public Property Content() As String
Get
    Return _Content
End Get
Set(ByVal value As String)
    _Content = value
End Set
End Property


<XmlElement("DATACELLTYPE", Form:=Schema.XmlSchemaForm.Unqualified)> Public Property Datacelltype() As String
Get
    Return _Datacelltype
End Get
Set(ByVal value As String)
    _Datacelltype = value
End Set
End Property


End Class


''' <summary>
''' Typed wrapper for error rows that carry Dpno.
''' </summary>
<Serializable()> Public Class RSR_NET_GRID_ERROR_MASSTable
    Inherits BExTable

    Public Function GetElementType() As System.Type
        Return GetType(RSR_NET_GRID_ERROR_MASS)
    End Function

Public Function CreateNewRow() As Object
    Return new RSR_NET_GRID_ERROR_MASS()
End Function

Public Default Property Item(ByVal index As Integer) As RSR_NET_GRID_ERROR_MASS
Get
    ' Throws InvalidCastException if the slot holds another type.
    Return CType(Me.List(index),RSR_NET_GRID_ERROR_MASS)
End Get
Set
    Me.List(index) = value
End Set
End Property

Public Function Add(ByVal value As RSR_NET_GRID_ERROR_MASS) As Integer
    Return List.Add(value)
End Function

Public Sub Insert(ByVal index As Integer, ByVal value As RSR_NET_GRID_ERROR_MASS)
    List.Insert(index, value)
End Sub


Public Function IndexOf(ByVal value As RSR_NET_GRID_ERROR_MASS ) As Integer
    Return List.IndexOf(value)
End Function

Public Function Contains(ByVal value As RSR_NET_GRID_ERROR_MASS) as Boolean
    Return List.Contains(value)
End Function

Public Sub Remove (ByVal value As RSR_NET_GRID_ERROR_MASS)
    List.Remove(value)
End Sub

Public Sub CopyTo(ByVal array() As RSR_NET_GRID_ERROR_MASS, ByVal index As Integer)
    List.CopyTo(array, index)
End Sub

End Class

#End region

#Region "Generated table RSR_NET_GRID_ERROR_S"

''' <summary>
''' The error layout without Dpno. Keep it in step with RSR_NET_GRID_ERROR_MASS.
''' </summary>
<Serializable()> Public Class RSR_NET_GRID_ERROR_S

    Private _X As Integer
    Private _Y As integer
    Private _Data_S As Integer
    Private _Content As String
    Private _Datacelltype As String

<XmlElement("X", Form:=Schema.XmlSchemaForm.Unqualified)> Public Property X() As Integer
Get
    Return _X
End Get
Set(ByVal value As Integer)
    _X = value
End Set
End Property


<XmlElement("Y", Form:=Schema.XmlSchemaForm.Unqualified)> Public Property Y() As integer 
Get
    Return _Y
End Get
Set(ByVal value As integer)
    _Y = value
End Set
End Property


<XmlElement("DATA_S", Form:=Schema.XmlSchemaForm.Unqualified)> Public Property Data_S() As Integer
Get
    Return _Data_S
End Get
Set(ByVal value As Integer)
    _Data_S = value
End Set
End Property


<XmlElement("CONTENT", Form:=Schema.XmlSchemaForm.Unqualified)> Public Property Content() As String
Get
    Return _Content
End Get
Set(ByVal value As String)
    _Content = value
End Set
End Property


<XmlElement("DATACELLTYPE", Form:=Schema.XmlSchemaForm.Unqualified)> Public Property Datacelltype() As String
Get
    Return _Datacelltype
End Get
Set(ByVal value As String)
    _Datacelltype = value
End Set
End Property


End Class


''' <summary>
''' Typed wrapper for error rows without Dpno.
''' </summary>
<Serializable()> Public Class RSR_NET_GRID_ERROR_STable
    Inherits BExTable

    Public Function GetElementType() As System.Type
        Return GetType(RSR_NET_GRID_ERROR_S)
    End Function

Public Function CreateNewRow() As Object
    Return new RSR_NET_GRID_ERROR_S()
End Function

Public Default Property Item(ByVal index As Integer) As RSR_NET_GRID_ERROR_S
Get
    ' Throws InvalidCastException if the slot holds another type.
    Return CType(Me.List(index),RSR_NET_GRID_ERROR_S)
End Get
Set
    Me.List(index) = value
End Set
End Property

Public Function Add(ByVal value As RSR_NET_GRID_ERROR_S) As Integer
    Return List.Add(value)
End Function

Public Sub Insert(ByVal index As Integer, ByVal value As RSR_NET_GRID_ERROR_S)
    List.Insert(index, value)
End Sub


Public Function IndexOf(ByVal value As RSR_NET_GRID_ERROR_S ) As Integer
    Return List.IndexOf(value)
End Function

Public Function Contains(ByVal value As RSR_NET_GRID_ERROR_S) as Boolean
    Return List.Contains(value)
End Function

Public Sub Remove (ByVal value As RSR_NET_GRID_ERROR_S)
    List.Remove(value)
End Sub

Public Sub CopyTo(ByVal array() As RSR_NET_GRID_ERROR_S, ByVal index As Integer)
    List.CopyTo(array, index)
End Sub

End Class

#End region

End Namespace
