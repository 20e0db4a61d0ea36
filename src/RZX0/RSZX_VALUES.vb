' Row of three strings that XmlSerializer writes as unqualified elements named after their
' properties.
Imports System.Web.Services
Namespace com.sap.bi.et.Communication.RZX0
<System.Serializable()> Public Class RSZX_VALUES 
   Dim _CHAVL As String
   <System.Xml.Serialization.XmlElement(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)> Public Property CHAVL() As String
      Get
          Return _CHAVL
      End Get
      Set(ByVal Value As String)
          _CHAVL = Value
      End Set
   End Property
   Dim _IOBJNM As String
   <System.Xml.Serialization.XmlElement(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)> Public Property IOBJNM() As String
      Get
          Return _IOBJNM
      End Get
      Set(ByVal Value As String)
          _IOBJNM = Value
      End Set
   End Property
   Dim _VALUE As String
   <System.Xml.Serialization.XmlElement(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)> Public Property VALUE() As String
      Get
          Return _VALUE
      End Get
      Set(ByVal Value As String)
          ' Inside this setter, Value names the parameter, not the VALUE property. Visual Basic is
          ' case-insensitive and the parameter shadows the property, so this line stores the
          ' incoming text and does not recurse.
          _VALUE = Value
      End Set
   End Property
End Class
End Namespace
