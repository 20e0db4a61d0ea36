' Row of four string values, each serialized by XmlSerializer as an unqualified element with the
' same name as its property.
Imports System.Web.Services
Namespace com.sap.bi.et.Communication.RZX0
''' <summary>
''' Private fields back each property. All of them start as Nothing, and any still Nothing are left
''' out of the XML.
''' </summary>
<System.Serializable()> Public Class RSZX_PROP_TEXTS 
   Dim _PROPID As String
   <System.Xml.Serialization.XmlElement(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)> Public Property PROPID() As String
      Get
          Return _PROPID
      End Get
      Set(ByVal Value As String)
          _PROPID = Value
      End Set
   End Property
   Dim _PROPTXT As String
   <System.Xml.Serialization.XmlElement(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)> Public Property PROPTXT() As String
      Get
          Return _PROPTXT
      End Get
      Set(ByVal Value As String)
          _PROPTXT = Value
      End Set
   End Property
   Dim _PROPVALTXT As String
   <System.Xml.Serialization.XmlElement(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)> Public Property PROPVALTXT() As String
      Get
          Return _PROPVALTXT
      End Get
      Set(ByVal Value As String)
          _PROPVALTXT = Value
      End Set
   End Property
   ''' <summary>
   ''' PROPVALINT is a String like the others. No parsing or range check takes place, and any text
   ''' can be set.
   ''' </summary>
   Dim _PROPVALINT As String
   <System.Xml.Serialization.XmlElement(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)> Public Property PROPVALINT() As String
      Get
          Return _PROPVALINT
      End Get
      Set(ByVal Value As String)
          _PROPVALINT = Value
      End Set
   End Property
End Class
End Namespace
