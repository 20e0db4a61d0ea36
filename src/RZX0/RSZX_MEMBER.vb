' One row of seven string values, serialized by XmlSerializer with each property as an unqualified
' element named after it. Each property passes straight through to a private field, so the class
' holds data only and applies no rules between its fields.
Imports System.Web.Services
Namespace com.sap.bi.et.Communication.RZX0
<System.Serializable()> Public Class RSZX_MEMBER 
   Dim _IOBJNM As String
   <System.Xml.Serialization.XmlElement(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)> Public Property IOBJNM() As String
      Get
          Return _IOBJNM
      End Get
      Set(ByVal Value As String)
          _IOBJNM = Value
      End Set
   End Property
   Dim _MEMBER_EXT As String
   <System.Xml.Serialization.XmlElement(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)> Public Property MEMBER_EXT() As String
      Get
          Return _MEMBER_EXT
      End Get
      Set(ByVal Value As String)
          _MEMBER_EXT = Value
      End Set
   End Property
   ''' <summary>
   ''' MEMBER_EXT and MEMBER_INT are stored independently; nothing here derives one from the other.
   ''' </summary>
   Dim _MEMBER_INT As String
   <System.Xml.Serialization.XmlElement(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)> Public Property MEMBER_INT() As String
      Get
          Return _MEMBER_INT
      End Get
      Set(ByVal Value As String)
          _MEMBER_INT = Value
      End Set
   End Property
   Dim _MEMBER_TXTLG As String
   <System.Xml.Serialization.XmlElement(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)> Public Property MEMBER_TXTLG() As String
      Get
          Return _MEMBER_TXTLG
      End Get
      Set(ByVal Value As String)
          _MEMBER_TXTLG = Value
      End Set
   End Property
   ''' <summary>
   ''' The spelling CHECK_EXISTANCE is also the XML element name, since no ElementName overrides it,
   ''' so changing the spelling would change the element on the wire.
   ''' </summary>
   Dim _CHECK_EXISTANCE As String
   <System.Xml.Serialization.XmlElement(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)> Public Property CHECK_EXISTANCE() As String
      Get
          Return _CHECK_EXISTANCE
      End Get
      Set(ByVal Value As String)
          _CHECK_EXISTANCE = Value
      End Set
   End Property
   ''' <summary>
   ''' INT_TO_EXT is text, not a Boolean; the class passes along whatever is set.
   ''' </summary>
   Dim _INT_TO_EXT As String
   <System.Xml.Serialization.XmlElement(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)> Public Property INT_TO_EXT() As String
      Get
          Return _INT_TO_EXT
      End Get
      Set(ByVal Value As String)
          _INT_TO_EXT = Value
      End Set
   End Property
   ''' <summary>
   ''' ACCESS starts as Nothing and is left out of the XML until set.
   ''' </summary>
   Dim _ACCESS As String
   <System.Xml.Serialization.XmlElement(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)> Public Property ACCESS() As String
      Get
          Return _ACCESS
      End Get
      Set(ByVal Value As String)
          _ACCESS = Value
      End Set
   End Property
End Class
End Namespace
