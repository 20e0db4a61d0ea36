' Defines BAPIRET2, a serializable message row, and BAPIRET2Table, a typed wrapper that stores
' such rows in the List inherited from BExTable. The row has thirteen strings and one Int32, each
' mapped to an unqualified XML element whose name equals the property name. Rows are filled
' through their properties and then added to the table. Code that builds rows generically asks the
' table for GetElementType or CreateNewRow, and both name BAPIRET2, so the indexer's cast succeeds
' on those rows. Every member in the file only stores, returns or forwards values; none validates
' or transforms them.
Option Strict Off
Imports System
Imports System.Web.Services
Imports System.Web.Services.Protocols
Imports System.Xml.Serialization

Namespace com.sap.bi.et.Communication.RSWAD


  ''' <summary>
  ''' Every property name equals its ElementName, so the member names and serialized names match.
  ''' Renaming a property alone would not change the XML, because ElementName is stated explicitly.
  ''' </summary>
  <System.SerializableAttribute()> Public Class BAPIRET2
      Private _TYPE As String
      Private _ID As String
      ''' <summary>
      ''' NUMBER is kept as text, so a value such as "007" keeps its leading zeros and is never
      ''' parsed on get or set.
      ''' </summary>
      Private _NUMBER As String
      ''' <summary>
      ''' MESSAGE and MESSAGE_V1 to MESSAGE_V4 are independent strings. Nothing in this class joins
      ''' or substitutes them into one another.
      ''' </summary>
      Private _MESSAGE As String
      Private _LOG_NO As String
      Private _LOG_MSG_NO As String
      Private _MESSAGE_V1 As String
      Private _MESSAGE_V2 As String
      Private _MESSAGE_V3 As String
      Private _MESSAGE_V4 As String
      Private _PARAMETER As String
      ''' <summary>
      ''' ROW is the only numeric field. An unset row reports 0, which cannot be told apart from an
      ''' explicit 0.
      ''' </summary>
      Private _ROW As Int32
      Private _FIELD As String
      Private _SYSTEM As String

      <Global.System.Xml.Serialization.XmlElementAttribute(ElementName:="TYPE", Form:=Global.System.Xml.Schema.XmlSchemaForm.Unqualified)> Public Property TYPE As String
          Get
              Return Me._TYPE
          End Get
          Set(ByVal value As String)
              Me._TYPE = value
          End Set
      End Property

      <Global.System.Xml.Serialization.XmlElementAttribute(ElementName:="ID", Form:=Global.System.Xml.Schema.XmlSchemaForm.Unqualified)> Public Property ID As String
          Get
              Return Me._ID
          End Get
          Set(ByVal value As String)
              Me._ID = value
          End Set
      End Property

      <Global.System.Xml.Serialization.XmlElementAttribute(ElementName:="NUMBER", Form:=Global.System.Xml.Schema.XmlSchemaForm.Unqualified)> Public Property NUMBER As String
          Get
              Return Me._NUMBER
          End Get
          Set(ByVal value As String)
              Me._NUMBER = value
          End Set
      End Property

      <Global.System.Xml.Serialization.XmlElementAttribute(ElementName:="MESSAGE", Form:=Global.System.Xml.Schema.XmlSchemaForm.Unqualified)> Public Property MESSAGE As String
          Get
              Return Me._MESSAGE
          End Get
          Set(ByVal value As String)
              Me._MESSAGE = value
          End Set
      End Property

      <Global.System.Xml.Serialization.XmlElementAttribute(ElementName:="LOG_NO", Form:=Global.System.Xml.Schema.XmlSchemaForm.Unqualified)> Public Property LOG_NO As String
          Get
              Return Me._LOG_NO
          End Get
          Set(ByVal value As String)
              Me._LOG_NO = value
          End Set
      End Property

      <Global.System.Xml.Serialization.XmlElementAttribute(ElementName:="LOG_MSG_NO", Form:=Global.System.Xml.Schema.XmlSchemaForm.Unqualified)> Public Property LOG_MSG_NO As String
          Get
              Return Me._LOG_MSG_NO
          End Get
          Set(ByVal value As String)
              Me._LOG_MSG_NO = value
          End Set
      End Property

      <Global.System.Xml.Serialization.XmlElementAttribute(ElementName:="MESSAGE_V1", Form:=Global.System.Xml.Schema.XmlSchemaForm.Unqualified)> Public Property MESSAGE_V1 As String
          Get
              Return Me._MESSAGE_V1
          End Get
          Set(ByVal value As String)
              Me._MESSAGE_V1 = value
          End Set
      End Property

      <Global.System.Xml.Serialization.XmlElementAttribute(ElementName:="MESSAGE_V2", Form:=Global.System.Xml.Schema.XmlSchemaForm.Unqualified)> Public Property MESSAGE_V2 As String
          Get
              Return Me._MESSAGE_V2
          End Get
          Set(ByVal value As String)
              Me._MESSAGE_V2 = value
          End Set
      End Property

      <Global.System.Xml.Serialization.XmlElementAttribute(ElementName:="MESSAGE_V3", Form:=Global.System.Xml.Schema.XmlSchemaForm.Unqualified)> Public Property MESSAGE_V3 As String
          Get
              Return Me._MESSAGE_V3
          End Get
          Set(ByVal value As String)
              Me._MESSAGE_V3 = value
          End Set
      End Property

      <Global.System.Xml.Serialization.XmlElementAttribute(ElementName:="MESSAGE_V4", Form:=Global.System.Xml.Schema.XmlSchemaForm.Unqualified)> Public Property MESSAGE_V4 As String
          Get
              Return Me._MESSAGE_V4
          End Get
          Set(ByVal value As String)
              Me._MESSAGE_V4 = value
          End Set
      End Property

      <Global.System.Xml.Serialization.XmlElementAttribute(ElementName:="PARAMETER", Form:=Global.System.Xml.Schema.XmlSchemaForm.Unqualified)> Public Property PARAMETER As String
          Get
              Return Me._PARAMETER
          End Get
          Set(ByVal value As String)
              Me._PARAMETER = value
          End Set
      End Property

      <Global.System.Xml.Serialization.XmlElementAttribute(ElementName:="ROW", Form:=Global.System.Xml.Schema.XmlSchemaForm.Unqualified)> Public Property ROW As Int32
          Get
              Return Me._ROW
          End Get
          Set(ByVal value As Int32)
              Me._ROW = value
          End Set
      End Property

      <Global.System.Xml.Serialization.XmlElementAttribute(ElementName:="FIELD", Form:=Global.System.Xml.Schema.XmlSchemaForm.Unqualified)> Public Property FIELD As String
          Get
              Return Me._FIELD
          End Get
          Set(ByVal value As String)
              Me._FIELD = value
          End Set
      End Property

      ''' <summary>
      ''' Inside this class the name SYSTEM would otherwise be found before the framework namespace,
      ''' since Visual Basic ignores case. That is why every attribute here is written with
      ''' Global.System.
      ''' </summary>
      <Global.System.Xml.Serialization.XmlElementAttribute(ElementName:="SYSTEM", Form:=Global.System.Xml.Schema.XmlSchemaForm.Unqualified)> Public Property SYSTEM As String
          Get
              Return Me._SYSTEM
          End Get
          Set(ByVal value As String)
              Me._SYSTEM = value
          End Set
      End Property
  End Class

  ''' <summary>
  ''' Unlike the row class, this class has no SYSTEM member of its own. Its attributes and its Type
  ''' references therefore resolve without a Global prefix.
  ''' </summary>
  <Serializable()> Public Class BAPIRET2Table
      Inherits BExTable

      Public Function GetElementType() As Type
          Return GetType(BAPIRET2)
      End Function

      ''' <summary>
      ''' Returns a blank BAPIRET2 with every string Nothing and ROW 0. The caller is expected to
      ''' fill it and then pass it to Add or Insert.
      ''' </summary>
      Public Function CreateNewRow() As [Object]
          Return New BAPIRET2()
      End Function

      Default Public Property Item(ByVal index As Integer) As BAPIRET2
          Get
              ' DirectCast throws InvalidCastException if List holds anything other than a
              ' BAPIRET2. The index is handed to List unchanged.
              Return DirectCast(List(index), BAPIRET2)
          End Get
          Set(ByVal value As BAPIRET2)
              List(index) = value
          End Set
      End Property

      ''' <summary>
      ''' Returns the index that List.Add reports for the new row. No duplicate check is made, so
      ''' one row object can appear twice.
      ''' </summary>
      Public Function Add(ByVal value As BAPIRET2) As Integer
          Return List.Add(value)
      End Function

      Public Sub Insert(ByVal index As Integer, ByVal value As BAPIRET2)
          List.Insert(index, value)
      End Sub

      Public Function IndexOf(ByVal value As BAPIRET2) As Integer
          Return List.IndexOf(value)
      End Function

      ''' <summary>
      ''' Contains, IndexOf and Remove use the equality List applies. BAPIRET2 has no Equals
      ''' override, so two message rows with identical fields count as different objects.
      ''' </summary>
      Public Function Contains(ByVal value As BAPIRET2) As Boolean
          Return List.Contains(value)
      End Function

      Public Sub Remove(ByVal value As BAPIRET2)
          List.Remove(value)
      End Sub

      ''' <summary>
      ''' Copies the rows into the array beginning at position index, so the array must have room
      ''' for every row in the table from that point.
      ''' </summary>
      Public Sub CopyTo(ByVal array() As BAPIRET2, ByVal index As Integer)
          List.CopyTo(array, index)
      End Sub
  End Class

End Namespace
