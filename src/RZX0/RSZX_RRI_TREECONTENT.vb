' Holds thirteen string values in one row for XML serialization. Each property maps to an
' unqualified element of its own name and is backed by a private field. The class keeps no
' relations between the values: the icon pair, the key pair and the state values are set and read
' independently, with no checks. Anything left as Nothing is omitted when XmlSerializer writes the
' row.
Imports System.Web.Services
Namespace com.sap.bi.et.Communication.RZX0
<System.Serializable()> Public Class RSZX_RRI_TREECONTENT 
   ''' <summary>
   ''' Every backing field here is private by class-level Dim and starts as Nothing.
   ''' </summary>
   Dim _ICONID As String
   <System.Xml.Serialization.XmlElement(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)> Public Property ICONID() As String
      Get
          Return _ICONID
      End Get
      Set(ByVal Value As String)
          _ICONID = Value
      End Set
   End Property
   ''' <summary>
   ''' DISABLED_ICONID is a separate value; nothing switches between it and ICONID based on
   ''' DISABLED.
   ''' </summary>
   Dim _DISABLED_ICONID As String
   <System.Xml.Serialization.XmlElement(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)> Public Property DISABLED_ICONID() As String
      Get
          Return _DISABLED_ICONID
      End Get
      Set(ByVal Value As String)
          _DISABLED_ICONID = Value
      End Set
   End Property
   Dim _RBKEY As String
   <System.Xml.Serialization.XmlElement(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)> Public Property RBKEY() As String
      Get
          Return _RBKEY
      End Get
      Set(ByVal Value As String)
          _RBKEY = Value
      End Set
   End Property
   ''' <summary>
   ''' RBKEY and RELKEY are independent strings; the class neither links nor checks them.
   ''' </summary>
   Dim _RELKEY As String
   <System.Xml.Serialization.XmlElement(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)> Public Property RELKEY() As String
      Get
          Return _RELKEY
      End Get
      Set(ByVal Value As String)
          _RELKEY = Value
      End Set
   End Property
   Dim _RECEIVER As String
   <System.Xml.Serialization.XmlElement(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)> Public Property RECEIVER() As String
      Get
          Return _RECEIVER
      End Get
      Set(ByVal Value As String)
          _RECEIVER = Value
      End Set
   End Property
   Dim _TYPE As String
   ''' <summary>
   ''' TYPE is a Visual Basic keyword, hence the brackets; the XML element name is still TYPE.
   ''' </summary>
   <System.Xml.Serialization.XmlElement(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)> Public Property [TYPE]() As String
      Get
          Return _TYPE
      End Get
      Set(ByVal Value As String)
          _TYPE = Value
      End Set
   End Property
   Dim _TECHNAME As String
   <System.Xml.Serialization.XmlElement(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)> Public Property TECHNAME() As String
      Get
          Return _TECHNAME
      End Get
      Set(ByVal Value As String)
          _TECHNAME = Value
      End Set
   End Property
   ''' <summary>
   ''' An empty string and Nothing differ here: an empty TEXT still produces an element, while
   ''' Nothing produces none.
   ''' </summary>
   Dim _TEXT As String
   <System.Xml.Serialization.XmlElement(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)> Public Property TEXT() As String
      Get
          Return _TEXT
      End Get
      Set(ByVal Value As String)
          _TEXT = Value
      End Set
   End Property
   ''' <summary>
   ''' HIDDEN, DISABLED, ISFOLDER, EXPANDED and EXPANDER are all Strings, not Booleans, so whatever
   ''' text is assigned is written out unchanged.
   ''' </summary>
   Dim _HIDDEN As String
   <System.Xml.Serialization.XmlElement(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)> Public Property HIDDEN() As String
      Get
          Return _HIDDEN
      End Get
      Set(ByVal Value As String)
          _HIDDEN = Value
      End Set
   End Property
   Dim _DISABLED As String
   <System.Xml.Serialization.XmlElement(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)> Public Property DISABLED() As String
      Get
          Return _DISABLED
      End Get
      Set(ByVal Value As String)
          _DISABLED = Value
      End Set
   End Property
   Dim _ISFOLDER As String
   <System.Xml.Serialization.XmlElement(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)> Public Property ISFOLDER() As String
      Get
          Return _ISFOLDER
      End Get
      Set(ByVal Value As String)
          _ISFOLDER = Value
      End Set
   End Property
   ''' <summary>
   ''' EXPANDED and EXPANDER are two distinct members despite the similar names; setting one leaves
   ''' the other as it was.
   ''' </summary>
   Dim _EXPANDED As String
   <System.Xml.Serialization.XmlElement(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)> Public Property EXPANDED() As String
      Get
          Return _EXPANDED
      End Get
      Set(ByVal Value As String)
          _EXPANDED = Value
      End Set
   End Property
   Dim _EXPANDER As String
   <System.Xml.Serialization.XmlElement(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)> Public Property EXPANDER() As String
      Get
          Return _EXPANDER
      End Get
      Set(ByVal Value As String)
          _EXPANDER = Value
      End Set
   End Property
End Class
End Namespace
