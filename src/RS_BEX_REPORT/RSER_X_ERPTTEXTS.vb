' Holds rows of report text as plain string properties, which XmlSerializer maps to unqualified
' elements named exactly like the properties, and a typed list of those rows. The row class has no
' logic: each property reads and writes its own private field, so an unset property stays Nothing.
' The table class passes every operation to the List of the BExTable base and casts items on the
' way out. GetElementType and CreateNewRow let code that holds only the table create and recognise
' rows without naming the row type.
Imports System.Xml.Serialization
Imports System
Imports System.Xml
Imports System.Xml.Schema
Imports System.Web.Services
Imports System.Web.Services.Protocols
Imports com.sap.bi.et.Communication

Namespace com.sap.bi.et.Communication.RS_BEX_REPORT

	''' <summary>
	''' Marked Serializable so instances can also go through runtime serialization; every member is
	''' a string, so all six default to Nothing until assigned.
	''' </summary>
	<System.SerializableAttribute()> _
	Public Class  RSER_X_ERPTTEXTS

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

		Private _LANGU As String
		<System.Xml.Serialization.XmlElementAttribute("LANGU", Form:=Schema.XmlSchemaForm.Unqualified)> _
		Public Property [LANGU]() as String
			Get
	  	    	Return Me._LANGU
			End Get
			Set(ByVal value As String)
				Me._LANGU = value
			End Set
		End Property

		Private _TEXT_KEY As String
		<System.Xml.Serialization.XmlElementAttribute("TEXT_KEY", Form:=Schema.XmlSchemaForm.Unqualified)> _
		Public Property [TEXT_KEY]() as String
			Get
	  	    	Return Me._TEXT_KEY
			End Get
			Set(ByVal value As String)
				Me._TEXT_KEY = value
			End Set
		End Property

		''' <summary>
		''' Typed as String, so nothing here parses the value or checks its range; the text is
		''' stored exactly as it was received.
		''' </summary>
		Private _TEXT_ORDNUMC As String
		<System.Xml.Serialization.XmlElementAttribute("TEXT_ORDNUMC", Form:=Schema.XmlSchemaForm.Unqualified)> _
		Public Property [TEXT_ORDNUMC]() as String
			Get
	  	    	Return Me._TEXT_ORDNUMC
			End Get
			Set(ByVal value As String)
				Me._TEXT_ORDNUMC = value
			End Set
		End Property

		Private _TEXT As String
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


	<System.SerializableAttribute()> _
	Public Class RSER_X_ERPTTEXTSTable
		Inherits BExTable
		
		''' <summary>
		''' Lets generic code learn the row type of this table without a compile-time reference to
		''' it.
		''' </summary>
		Public Function GetElementType() as Type
			return GetType(RSER_X_ERPTTEXTS)
		End Function
      
		Public Function CreateNewRow() as Object
			return New RSER_X_ERPTTEXTS()
		End Function

		''' <summary>
		''' Items come back through a CType cast, so the typed view relies on the list holding only
		''' RSER_X_ERPTTEXTS rows; the underlying list rejects an index outside 0 to Count - 1.
		''' </summary>
		Default Public Property Item(ByVal index As Integer) As RSER_X_ERPTTEXTS
		Get
			Return CType(List(index), RSER_X_ERPTTEXTS)
		End Get
		Set(ByVal Value As RSER_X_ERPTTEXTS)
			List(index) = Value
		End Set
		End Property

		Public Function Add(ByVal value As RSER_X_ERPTTEXTS) As Integer
			Return List.Add(value)
		End Function

		Public Sub Insert(ByVal index As Integer, ByVal value As RSER_X_ERPTTEXTS)
		    List.Insert(index, value)
		End Sub

		Public Function IndexOf(ByVal value As RSER_X_ERPTTEXTS) As Integer
		    return List.IndexOf(value)
		End Function

		Public Function Contains(ByVal value As RSER_X_ERPTTEXTS) As Boolean
		    return List.Contains(value)
		End Function

		Public Sub Remove(ByVal value As RSER_X_ERPTTEXTS)
			List.Remove(value)
		End Sub
		Public Sub CopyTo(ByVal array() As RSER_X_ERPTTEXTS, ByVal index As Integer)
			List.CopyTo(array, index)
		End Sub
	End Class

End Namespace
