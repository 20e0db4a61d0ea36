' Holds VIRTUAL and ACTUAL as strings, which XmlSerializer writes as unqualified child elements of
' those names.
Imports System.Xml.Serialization
Namespace com.sap.bi.et.Communication.RZX0
<Serializable()> _
Public Class RSZ_X_UID_SERVER


    <XmlElement("VIRTUAL", Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)> _
    Public Property VIRTUAL As String
    <XmlElement("ACTUAL", Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)> _
    Public Property ACTUAL As String

End Class
End Namespace
