' Row of three strings for XML serialization, each written as an unqualified element named after
' its property.
Imports System.Web.Services
Namespace com.sap.bi.et.Communication.RZX0
<System.Serializable()> Public Class RSZX_SHAPEFILE_LIST 
   ''' <summary>
   ''' Fields start as Nothing and stay out of the XML until set.
   ''' </summary>
   Dim _SHAPEFILE As String
   <System.Xml.Serialization.XmlElement(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)> Public Property SHAPEFILE() As String
      Get
          Return _SHAPEFILE
      End Get
      Set(ByVal Value As String)
          _SHAPEFILE = Value
      End Set
   End Property
   ''' <summary>
   ''' LC_DATE and LC_TIME are kept as separate strings, not a DateTime, so no parsing, format check
   ''' or time-zone handling happens here.
   ''' </summary>
   Dim _LC_DATE As String
   <System.Xml.Serialization.XmlElement(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)> Public Property LC_DATE() As String
      Get
          Return _LC_DATE
      End Get
      Set(ByVal Value As String)
          _LC_DATE = Value
      End Set
   End Property
   Dim _LC_TIME As String
   <System.Xml.Serialization.XmlElement(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)> Public Property LC_TIME() As String
      Get
          Return _LC_TIME
      End Get
      Set(ByVal Value As String)
          _LC_TIME = Value
      End Set
   End Property
End Class
End Namespace
