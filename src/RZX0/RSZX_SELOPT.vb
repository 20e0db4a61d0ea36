' Row of five strings for XML serialization, each property mapping to an unqualified element of
' its own name over a private field, with no validation.
Imports System.Web.Services
Namespace com.sap.bi.et.Communication.RZX0
<System.Serializable()> Public Class RSZX_SELOPT
   Dim _IOBJNM As String
   <System.Xml.Serialization.XmlElement(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)> Public Property IOBJNM() As String
      Get
          Return _IOBJNM
      End Get
      Set(ByVal Value As String)
          _IOBJNM = Value
      End Set
   End Property
   ''' <summary>
   ''' SIGN accepts any text; no set of allowed values is enforced here.
   ''' </summary>
   Dim _SIGN As String
   <System.Xml.Serialization.XmlElement(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)> Public Property SIGN() As String
      Get
          Return _SIGN
      End Get
      Set(ByVal Value As String)
          _SIGN = Value
      End Set
   End Property
   Dim _OPTION As String
   ''' <summary>
   ''' OPTION is a Visual Basic keyword and so is bracketed; the element is written as OPTION.
   ''' </summary>
   <System.Xml.Serialization.XmlElement(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)> Public Property [OPTION]() As String
      Get
          Return _OPTION
      End Get
      Set(ByVal Value As String)
          _OPTION = Value
      End Set
   End Property
   ''' <summary>
   ''' LOW and HIGH are independent strings. The class does not compare them or require HIGH when
   ''' LOW is set.
   ''' </summary>
   Dim _LOW As String
   <System.Xml.Serialization.XmlElement(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)> Public Property LOW() As String
      Get
          Return _LOW
      End Get
      Set(ByVal Value As String)
          _LOW = Value
      End Set
   End Property
   Dim _HIGH As String
   <System.Xml.Serialization.XmlElement(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)> Public Property HIGH() As String
      Get
          Return _HIGH
      End Get
      Set(ByVal Value As String)
          _HIGH = Value
      End Set
   End Property
End Class
End Namespace
