' Two-string row that XmlSerializer writes as unqualified elements named after its properties,
' leaving each out while it is Nothing.
Imports System.Web.Services
Namespace com.sap.bi.et.Communication.RZX0
''' <summary>
''' Serializable also allows runtime serialization of the private fields.
''' </summary>
<System.Serializable()> Public Class RSZX_MAP 
   Dim _ELTUID As String
   <System.Xml.Serialization.XmlElement(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)> Public Property ELTUID() As String
      Get
          Return _ELTUID
      End Get
      Set(ByVal Value As String)
          _ELTUID = Value
      End Set
   End Property
   Dim _MAPNAME As String
   <System.Xml.Serialization.XmlElement(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)> Public Property MAPNAME() As String
      Get
          Return _MAPNAME
      End Get
      Set(ByVal Value As String)
          _MAPNAME = Value
      End Set
   End Property
End Class
End Namespace
