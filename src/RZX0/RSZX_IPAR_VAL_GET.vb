' Holds one row of nine text values for XML serialization. Each public property is backed by a
' private field and maps to an unqualified child element named after the property, since no
' ElementName is given. Nothing is validated or converted, and every field starts as Nothing.
' Because IsNullable is not set, XmlSerializer leaves such elements out, so a fresh instance
' writes only the properties that were assigned.
Imports System.Web.Services
Namespace com.sap.bi.et.Communication.RZX0
<System.Serializable()> Public Class RSZX_IPAR_VAL_GET 
   ''' <summary>
   ''' Class-level Dim makes the field Private, so the property is the only way in or out.
   ''' </summary>
   Dim _CHANM As String
   <System.Xml.Serialization.XmlElement(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)> Public Property CHANM() As String
      Get
          Return _CHANM
      End Get
      Set(ByVal Value As String)
          _CHANM = Value
      End Set
   End Property
   Dim _DATE As String
   ''' <summary>
   ''' DATE is a Visual Basic keyword, so the name is bracketed. The brackets are not part of the
   ''' name, and the element is still written as DATE.
   ''' </summary>
   <System.Xml.Serialization.XmlElement(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)> Public Property [DATE]() As String
      Get
          Return _DATE
      End Get
      Set(ByVal Value As String)
          _DATE = Value
      End Set
   End Property
   Dim _READ_ALL_ATR As String
   ''' <summary>
   ''' Kept as a String rather than a Boolean, so whatever text the caller assigns goes out
   ''' unchanged. The same holds for ONLY_AUTH, ONLY_FACTS and ONLY_INFOCUBE.
   ''' </summary>
   <System.Xml.Serialization.XmlElement(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)> Public Property READ_ALL_ATR() As String
      Get
          Return _READ_ALL_ATR
      End Get
      Set(ByVal Value As String)
          _READ_ALL_ATR = Value
      End Set
   End Property
   Dim _ONLY_AUTH As String
   <System.Xml.Serialization.XmlElement(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)> Public Property ONLY_AUTH() As String
      Get
          Return _ONLY_AUTH
      End Get
      Set(ByVal Value As String)
          _ONLY_AUTH = Value
      End Set
   End Property
   Dim _ONLY_FACTS As String
   <System.Xml.Serialization.XmlElement(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)> Public Property ONLY_FACTS() As String
      Get
          Return _ONLY_FACTS
      End Get
      Set(ByVal Value As String)
          _ONLY_FACTS = Value
      End Set
   End Property
   Dim _ONLY_INFOCUBE As String
   <System.Xml.Serialization.XmlElement(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)> Public Property ONLY_INFOCUBE() As String
      Get
          Return _ONLY_INFOCUBE
      End Get
      Set(ByVal Value As String)
          _ONLY_INFOCUBE = Value
      End Set
   End Property
   Dim _INFOCUBE As String
   <System.Xml.Serialization.XmlElement(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)> Public Property INFOCUBE() As String
      Get
          Return _INFOCUBE
      End Get
      Set(ByVal Value As String)
          _INFOCUBE = Value
      End Set
   End Property
   Dim _HANDLE As String
   <System.Xml.Serialization.XmlElement(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)> Public Property HANDLE() As String
      Get
          Return _HANDLE
      End Get
      Set(ByVal Value As String)
          _HANDLE = Value
      End Set
   End Property
   Dim _CONTEXT As String
   <System.Xml.Serialization.XmlElement(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)> Public Property CONTEXT() As String
      Get
          Return _CONTEXT
      End Get
      Set(ByVal Value As String)
          _CONTEXT = Value
      End Set
   End Property
End Class
End Namespace
