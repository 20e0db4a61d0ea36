' Defines a serializable row of twelve values and a typed table that holds such rows in the List
' it inherits from BExTable. The row has one Short, three Int32 values and eight strings, each
' mapped to an unqualified upper-case XML element. Callers fill a row through its properties and
' then add it to the table. GetElementType and CreateNewRow both name the row class, so rows built
' generically through the table match what the typed indexer casts to. Option Strict Off lets
' implicit narrowing conversions compile anywhere in the file.
Option Strict Off
Imports System
Imports System.Web.Services
Imports System.Web.Services.Protocols
Imports System.Xml.Serialization

Namespace com.sap.bi.et.Communication.RSR_XLS_RFC


  ''' <summary>
  ''' Each property reads and writes its own backing field with no checks, so Nothing strings and
  ''' zero numbers pass through unchanged. The XML names come from the explicit ElementName values,
  ''' so renaming a property leaves the XML as it is, while changing an ElementName alters it.
  ''' </summary>
  <Serializable()> Public Class RSR_XLS_SYMBOLS_MASS
  ''' <summary>
  ''' Dpno is held as a Short, so only -32768 to 32767 fit. With Option Strict Off, an Integer
  ''' assigned to Dpno is narrowed at run time and throws OverflowException when it is out of that
  ''' range.
  ''' </summary>
  Private _Dpno As Short
  Private _X As Int32
  Private _Y As Int32
  Private _Type As String
  Private _Axis As String
  Private _Node_Posit As String
  Private _Tlevel As String
  Private _Txtid As String
  Private _Txtindex As String
  Private _Icon_Shift As String
  Private _Position As Int32
  Private _Url As String

  <Xml.Serialization.XmlElementAttribute(ElementName:="DPNO", Form:=Xml.Schema.XmlSchemaForm.Unqualified)> Public Property Dpno As Short
    Get
      Return Me._Dpno
    End Get
    Set(ByVal value As Short)
      Me._Dpno = value
    End Set
  End Property

  <Xml.Serialization.XmlElementAttribute(ElementName:="X", Form:=Xml.Schema.XmlSchemaForm.Unqualified)> Public Property X As Int32
    Get
      Return Me._X
    End Get
    Set(ByVal value As Int32)
      Me._X = value
    End Set
  End Property

  <Xml.Serialization.XmlElementAttribute(ElementName:="Y", Form:=Xml.Schema.XmlSchemaForm.Unqualified)> Public Property Y As Int32
    Get
      Return Me._Y
    End Get
    Set(ByVal value As Int32)
      Me._Y = value
    End Set
  End Property

    <Xml.Serialization.XmlElementAttribute(ElementName:="TYPE", Form:=Xml.Schema.XmlSchemaForm.Unqualified)> Public Property Type As String
    Get
      Return Me._Type
    End Get
    Set(ByVal value As String)
      Me._Type = value
    End Set
  End Property

    <Xml.Serialization.XmlElementAttribute(ElementName:="AXIS", Form:=Xml.Schema.XmlSchemaForm.Unqualified)> Public Property Axis As String
    Get
      Return Me._Axis
    End Get
    Set(ByVal value As String)
      Me._Axis = value
    End Set
  End Property

    <Xml.Serialization.XmlElementAttribute(ElementName:="NODE_POSIT", Form:=Xml.Schema.XmlSchemaForm.Unqualified)> Public Property Node_Posit As String
    Get
      Return Me._Node_Posit
    End Get
    Set(ByVal value As String)
      Me._Node_Posit = value
    End Set
  End Property

    <Xml.Serialization.XmlElementAttribute(ElementName:="TLEVEL", Form:=Xml.Schema.XmlSchemaForm.Unqualified)> Public Property Tlevel As String
    Get
      Return Me._Tlevel
    End Get
    Set(ByVal value As String)
      Me._Tlevel = value
    End Set
  End Property

    <Xml.Serialization.XmlElementAttribute(ElementName:="TXTID", Form:=Xml.Schema.XmlSchemaForm.Unqualified)> Public Property Txtid As String
    Get
      Return Me._Txtid
    End Get
    Set(ByVal value As String)
      Me._Txtid = value
    End Set
  End Property

    <Xml.Serialization.XmlElementAttribute(ElementName:="TXTINDEX", Form:=Xml.Schema.XmlSchemaForm.Unqualified)> Public Property Txtindex As String
    Get
      Return Me._Txtindex
    End Get
    Set(ByVal value As String)
      Me._Txtindex = value
    End Set
  End Property

    <Xml.Serialization.XmlElementAttribute(ElementName:="ICON_SHIFT", Form:=Xml.Schema.XmlSchemaForm.Unqualified)> Public Property Icon_Shift As String
    Get
      Return Me._Icon_Shift
    End Get
    Set(ByVal value As String)
      Me._Icon_Shift = value
    End Set
  End Property

  <Xml.Serialization.XmlElementAttribute(ElementName:="POSITION", Form:=Xml.Schema.XmlSchemaForm.Unqualified)> Public Property Position As Int32
    Get
      Return Me._Position
    End Get
    Set(ByVal value As Int32)
      Me._Position = value
    End Set
  End Property

    <Xml.Serialization.XmlElementAttribute(ElementName:="URL", Form:=Xml.Schema.XmlSchemaForm.Unqualified)> Public Property Url As String
    Get
      Return Me._Url
    End Get
    Set(ByVal value As String)
      Me._Url = value
    End Set
  End Property
End Class

''' <summary>
''' The row type is fixed in every signature, so only RSR_XLS_SYMBOLS_MASS values can be added
''' through these members.
''' </summary>
<Serializable()> Public Class RSR_XLS_SYMBOLS_MASSTable
  Inherits BExTable

  Public Function GetElementType() As Type
    Return GetType(RSR_XLS_SYMBOLS_MASS)
  End Function

  Public Function CreateNewRow() As [Object]
    Return New RSR_XLS_SYMBOLS_MASS()
  End Function

  ''' <summary>
  ''' The getter uses DirectCast, so an element of any other type that reached the inherited List
  ''' makes it throw InvalidCastException. The index is passed to List unchanged.
  ''' </summary>
  Default Public Property Item(ByVal index As Integer) As RSR_XLS_SYMBOLS_MASS
    Get
      Return DirectCast(List(index), RSR_XLS_SYMBOLS_MASS)
    End Get
    Set(ByVal value As RSR_XLS_SYMBOLS_MASS)
      List(index) = value
    End Set
  End Property

  ''' <summary>
  ''' Returns whatever index List.Add reports for the new row. No duplicate check is made here, so
  ''' the same row object can be added twice.
  ''' </summary>
  Public Function Add(ByVal value As RSR_XLS_SYMBOLS_MASS) As Integer
    Return List.Add(value)
  End Function

  Public Sub Insert(ByVal index As Integer, ByVal value As RSR_XLS_SYMBOLS_MASS)
    List.Insert(index, value)
  End Sub

  ''' <summary>
  ''' IndexOf, Contains and Remove rely on the equality List applies. The row class defines no
  ''' Equals override, so two rows with identical field values are not treated as the same unless
  ''' they are one object.
  ''' </summary>
  Public Function IndexOf(ByVal value As RSR_XLS_SYMBOLS_MASS) As Integer
    Return List.IndexOf(value)
  End Function

  Public Function Contains(ByVal value As RSR_XLS_SYMBOLS_MASS) As Boolean
    Return List.Contains(value)
  End Function

  Public Sub Remove(ByVal value As RSR_XLS_SYMBOLS_MASS)
    List.Remove(value)
  End Sub

  ''' <summary>
  ''' Rows are copied into the array from position index onward, so the array needs room for every
  ''' row in the table past that position.
  ''' </summary>
  Public Sub CopyTo(ByVal array() As RSR_XLS_SYMBOLS_MASS, ByVal index As Integer)
    List.CopyTo(array, index)
  End Sub
End Class

End Namespace
