' Carries one kind of report cross-reference row, seven string fields bound to unqualified XML
' elements of the same names, together with a strongly typed collection of those rows. Data moves
' only by assignment: callers or a serializer set the properties, and the table stores the row
' objects themselves in the List it inherits from BExTable. GetElementType and CreateNewRow let a
' filler that knows only the table make and type new rows. The other table members are thin typed
' wrappers that add no checks of their own.
Imports System.Xml.Serialization
Imports System
Imports System.Xml
Imports System.Xml.Schema
Imports System.Web.Services
Imports System.Web.Services.Protocols
Imports com.sap.bi.et.Communication

Namespace com.sap.bi.et.Communication.RS_BEX_REPORT

	<System.SerializableAttribute()> _
	Public Class  RSER_X_ERPTXREF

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

		''' <summary>
		''' COUNTER is a string, not a number, so this class enforces no ordering or uniqueness
		''' across rows; duplicates are stored as given.
		''' </summary>
		Private _COUNTER As String
		<System.Xml.Serialization.XmlElementAttribute("COUNTER", Form:=Schema.XmlSchemaForm.Unqualified)> _
		Public Property [COUNTER]() as String
			Get
	  	    	Return Me._COUNTER
			End Get
			Set(ByVal value As String)
				Me._COUNTER = value
			End Set
		End Property

		Private _TLOGO As String
		<System.Xml.Serialization.XmlElementAttribute("TLOGO", Form:=Schema.XmlSchemaForm.Unqualified)> _
		Public Property [TLOGO]() as String
			Get
	  	    	Return Me._TLOGO
			End Get
			Set(ByVal value As String)
				Me._TLOGO = value
			End Set
		End Property

		Private _OBJNM As String
		<System.Xml.Serialization.XmlElementAttribute("OBJNM", Form:=Schema.XmlSchemaForm.Unqualified)> _
		Public Property [OBJNM]() as String
			Get
	  	    	Return Me._OBJNM
			End Get
			Set(ByVal value As String)
				Me._OBJNM = value
			End Set
		End Property

		Private _ASC_TYPE As String
		<System.Xml.Serialization.XmlElementAttribute("ASC_TYPE", Form:=Schema.XmlSchemaForm.Unqualified)> _
		Public Property [ASC_TYPE]() as String
			Get
	  	    	Return Me._ASC_TYPE
			End Get
			Set(ByVal value As String)
				Me._ASC_TYPE = value
			End Set
		End Property

		Private _SUBTYPE As String
		<System.Xml.Serialization.XmlElementAttribute("SUBTYPE", Form:=Schema.XmlSchemaForm.Unqualified)> _
		Public Property [SUBTYPE]() as String
			Get
	  	    	Return Me._SUBTYPE
			End Get
			Set(ByVal value As String)
				Me._SUBTYPE = value
			End Set
		End Property

	End Class


	<System.SerializableAttribute()> _
	Public Class RSER_X_ERPTXREFTable
		Inherits BExTable
		
		Public Function GetElementType() as Type
			return GetType(RSER_X_ERPTXREF)
		End Function
      
		''' <summary>
		''' Returns a fresh row with every field set to Nothing. The row is not added to the table,
		''' so the caller must still call Add or Insert.
		''' </summary>
		Public Function CreateNewRow() as Object
			return New RSER_X_ERPTXREF()
		End Function

		Default Public Property Item(ByVal index As Integer) As RSER_X_ERPTXREF
		Get
			Return CType(List(index), RSER_X_ERPTXREF)
		End Get
		Set(ByVal Value As RSER_X_ERPTXREF)
			List(index) = Value
		End Set
		End Property

		Public Function Add(ByVal value As RSER_X_ERPTXREF) As Integer
			Return List.Add(value)
		End Function

		''' <summary>
		''' Accepts an index from 0 to Count; the row at that position and every row after it shift
		''' up by one.
		''' </summary>
		Public Sub Insert(ByVal index As Integer, ByVal value As RSER_X_ERPTXREF)
		    List.Insert(index, value)
		End Sub

		''' <summary>
		''' Returns -1 when the row is absent. The lookup compares rows with Equals, which this row
		''' type does not override, so only the same instance matches, not a row with equal field
		''' values.
		''' </summary>
		Public Function IndexOf(ByVal value As RSER_X_ERPTXREF) As Integer
		    return List.IndexOf(value)
		End Function

		Public Function Contains(ByVal value As RSER_X_ERPTXREF) As Boolean
		    return List.Contains(value)
		End Function

		Public Sub Remove(ByVal value As RSER_X_ERPTXREF)
			List.Remove(value)
		End Sub
		Public Sub CopyTo(ByVal array() As RSER_X_ERPTXREF, ByVal index As Integer)
			List.CopyTo(array, index)
		End Sub
	End Class

End Namespace
