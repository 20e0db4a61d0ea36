' Single-field row that holds NUMBER as a string, written by XmlSerializer as an unqualified
' NUMBER element and marked Serializable for runtime serialization.
Imports System.Web.Services
Namespace com.sap.bi.et.Communication.RZX0
<System.Serializable()> Public Class RSZX_IPAR_UID_GET 
   Dim _NUMBER As String
   <System.Xml.Serialization.XmlElement(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)> Public Property NUMBER() As String
      Get
          Return _NUMBER
      End Get
      Set(ByVal Value As String)
          _NUMBER = Value
      End Set
   End Property
End Class
End Namespace
