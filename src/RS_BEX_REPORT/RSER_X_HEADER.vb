' Describes one report header as a single serializable record made of identifying strings, two
' Decimal time stamp fields, and status and owner strings, each bound to an unqualified XML
' element of the same name. This file defines no table class for it, so the header travels as one
' object rather than as a list of rows.
Imports System.Xml.Serialization
Imports System
Imports System.Xml
Imports System.Xml.Schema
Imports System.Web.Services
Imports System.Web.Services.Protocols
Imports com.sap.bi.et.Communication

Namespace com.sap.bi.et.Communication.RS_BEX_REPORT

	<System.SerializableAttribute()> _
	Public Class  RSER_X_HEADER

		Private _REPORT_ID As String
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
		<System.Xml.Serialization.XmlElementAttribute("OBJVERS", Form:=Schema.XmlSchemaForm.Unqualified)> _
		Public Property [OBJVERS]() as String
			Get
	  	    	Return Me._OBJVERS
			End Get
			Set(ByVal value As String)
				Me._OBJVERS = value
			End Set
		End Property

		Private _TSTPNM As String
		<System.Xml.Serialization.XmlElementAttribute("TSTPNM", Form:=Schema.XmlSchemaForm.Unqualified)> _
		Public Property [TSTPNM]() as String
			Get
	  	    	Return Me._TSTPNM
			End Get
			Set(ByVal value As String)
				Me._TSTPNM = value
			End Set
		End Property

		''' <summary>
		''' Decimal is a value type, so an unset TIMESTMP reads as 0 rather than Nothing, and
		''' XmlSerializer always writes the element; a 0 therefore cannot be told apart from a
		''' missing value.
		''' </summary>
		Private _TIMESTMP As Decimal
		<System.Xml.Serialization.XmlElementAttribute("TIMESTMP", Form:=Schema.XmlSchemaForm.Unqualified)> _
		Public Property [TIMESTMP]() as Decimal
			Get
	  	    	Return Me._TIMESTMP
			End Get
			Set(ByVal value As Decimal)
				Me._TIMESTMP = value
			End Set
		End Property

		Private _OBJSTAT As String
		<System.Xml.Serialization.XmlElementAttribute("OBJSTAT", Form:=Schema.XmlSchemaForm.Unqualified)> _
		Public Property [OBJSTAT]() as String
			Get
	  	    	Return Me._OBJSTAT
			End Get
			Set(ByVal value As String)
				Me._OBJSTAT = value
			End Set
		End Property

		Private _CONTREL As String
		<System.Xml.Serialization.XmlElementAttribute("CONTREL", Form:=Schema.XmlSchemaForm.Unqualified)> _
		Public Property [CONTREL]() as String
			Get
	  	    	Return Me._CONTREL
			End Get
			Set(ByVal value As String)
				Me._CONTREL = value
			End Set
		End Property

		''' <summary>
		''' The same Decimal rule applies as for TIMESTMP: an unset value means 0, and this class
		''' never converts the digits to a date.
		''' </summary>
		Private _CONTTIMESTMP As Decimal
		<System.Xml.Serialization.XmlElementAttribute("CONTTIMESTMP", Form:=Schema.XmlSchemaForm.Unqualified)> _
		Public Property [CONTTIMESTMP]() as Decimal
			Get
	  	    	Return Me._CONTTIMESTMP
			End Get
			Set(ByVal value As Decimal)
				Me._CONTTIMESTMP = value
			End Set
		End Property

		''' <summary>
		''' A plain string with no validation; both empty and Nothing are accepted, and
		''' XmlSerializer leaves a Nothing value out of the serialized XML.
		''' </summary>
		Private _OWNER As String
		<System.Xml.Serialization.XmlElementAttribute("OWNER", Form:=Schema.XmlSchemaForm.Unqualified)> _
		Public Property [OWNER]() as String
			Get
	  	    	Return Me._OWNER
			End Get
			Set(ByVal value As String)
				Me._OWNER = value
			End Set
		End Property

		Private _BWAPPL As String
		<System.Xml.Serialization.XmlElementAttribute("BWAPPL", Form:=Schema.XmlSchemaForm.Unqualified)> _
		Public Property [BWAPPL]() as String
			Get
	  	    	Return Me._BWAPPL
			End Get
			Set(ByVal value As String)
				Me._BWAPPL = value
			End Set
		End Property

	End Class


End Namespace
