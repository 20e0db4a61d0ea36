Imports System.Xml.Serialization
Imports System
Imports System.Xml
Imports System.Xml.Schema
Imports System.Web.Services
Imports System.Web.Services.Protocols
Imports com.sap.bi.et.Communication

Namespace com.sap.bi.et.Communication.RS_BEX_REPORT

	''' <summary>
	''' Unlike RSER_X_ERPTTEXTS it has no TEXT_KEY or TEXT_ORDNUMC. Rows of this type can therefore
	''' be told apart only by REPORT_ID, OBJVERS and LANGU.
	''' </summary>
	<System.SerializableAttribute()> _
	Public Class  RSER_X_TEXT

		''' <summary>
		''' Backing field that the property reads and writes unchanged; no trimming, length check or
		''' default is applied, so it stays Nothing until set.
		''' </summary>
		Private _REPORT_ID As String
		''' <summary>
		''' Serialized as an element named REPORT_ID with no namespace qualification; XmlSerializer
		''' leaves the element out entirely while the value is Nothing.
		''' </summary>
		<System.Xml.Serialization.XmlElementAttribute("REPORT_ID", Form:=Schema.XmlSchemaForm.Unqualified)> _
		Public Property [REPORT_ID]() as String
			Get
	  	    	Return Me._REPORT_ID
			End Get
			Set(ByVal value As String)
				Me._REPORT_ID = value
			End Set
		End Property

		Private _OBJVERS As String
		''' <summary>
		''' Same mapping as REPORT_ID, so leaving this Nothing drops OBJVERS from the XML.
		''' </summary>
		<System.Xml.Serialization.XmlElementAttribute("OBJVERS", Form:=Schema.XmlSchemaForm.Unqualified)> _
		Public Property [OBJVERS]() as String
			Get
	  	    	Return Me._OBJVERS
			End Get
			Set(ByVal value As String)
				Me._OBJVERS = value
			End Set
		End Property

		Private _LANGU As String
		''' <summary>
		''' Unqualified like the other elements.
		''' </summary>
		<System.Xml.Serialization.XmlElementAttribute("LANGU", Form:=Schema.XmlSchemaForm.Unqualified)> _
		Public Property [LANGU]() as String
			Get
	  	    	Return Me._LANGU
			End Get
			Set(ByVal value As String)
				Me._LANGU = value
			End Set
		End Property

		Private _TEXT As String
		''' <summary>
		''' The XML writer escapes the text content, so characters such as &lt; or &amp; in TEXT
		''' round-trip as literal text.
		''' </summary>
		<System.Xml.Serialization.XmlElementAttribute("TEXT", Form:=Schema.XmlSchemaForm.Unqualified)> _
		Public Property [TEXT]() as String
			Get
	  	    	Return Me._TEXT
			End Get
			Set(ByVal value As String)
				Me._TEXT = value
			End Set
		End Property

	End Class


End Namespace
