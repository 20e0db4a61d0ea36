' Row of nine string values, shaped for XML serialization. Each property wraps a private field and
' becomes an unqualified element of the same name. The class does no checking, parsing or
' defaulting, so every value, including those whose names end in VARS, is a single string rather
' than a list. Unset properties stay Nothing and are left out of the serialized XML.
Imports System.Web.Services
Namespace com.sap.bi.et.Communication.RZX0
<System.Serializable()> Public Class RSZX_IPAR_VAR_GET 
   ''' <summary>
   ''' Each backing field is private through class-level Dim and starts as Nothing.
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
   ''' <summary>
   ''' VARTYP accepts any text; no set of allowed values is checked here.
   ''' </summary>
   Dim _VARTYP As String
   <System.Xml.Serialization.XmlElement(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)> Public Property VARTYP() As String
      Get
          Return _VARTYP
      End Get
      Set(ByVal Value As String)
          _VARTYP = Value
      End Set
   End Property
   ''' <summary>
   ''' Like HNODEVARS, HIERVARS, VERSVARS and DATEVARS, this is a plain String that the class stores
   ''' and returns without looking at its content.
   ''' </summary>
   Dim _VALUEVARS As String
   <System.Xml.Serialization.XmlElement(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)> Public Property VALUEVARS() As String
      Get
          Return _VALUEVARS
      End Get
      Set(ByVal Value As String)
          _VALUEVARS = Value
      End Set
   End Property
   Dim _HNODEVARS As String
   <System.Xml.Serialization.XmlElement(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)> Public Property HNODEVARS() As String
      Get
          Return _HNODEVARS
      End Get
      Set(ByVal Value As String)
          _HNODEVARS = Value
      End Set
   End Property
   Dim _HIERVARS As String
   <System.Xml.Serialization.XmlElement(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)> Public Property HIERVARS() As String
      Get
          Return _HIERVARS
      End Get
      Set(ByVal Value As String)
          _HIERVARS = Value
      End Set
   End Property
   Dim _VERSVARS As String
   <System.Xml.Serialization.XmlElement(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)> Public Property VERSVARS() As String
      Get
          Return _VERSVARS
      End Get
      Set(ByVal Value As String)
          _VERSVARS = Value
      End Set
   End Property
   Dim _DATEVARS As String
   <System.Xml.Serialization.XmlElement(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)> Public Property DATEVARS() As String
        Get
            Return _DATEVARS
        End Get
        Set(ByVal Value As String)
            _DATEVARS = Value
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
   ''' <summary>
   ''' Renaming this property would rename the XML element too, because the element name is taken
   ''' from the property name.
   ''' </summary>
   Dim _SELECTOR_VERSION As String
   <System.Xml.Serialization.XmlElement(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)> Public Property SELECTOR_VERSION() As String
      Get
          Return _SELECTOR_VERSION
      End Get
      Set(ByVal Value As String)
          _SELECTOR_VERSION = Value
      End Set
   End Property
End Class
End Namespace
