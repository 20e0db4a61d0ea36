' Models a name and value pair as a serializable row with two string elements, plus a typed table
' of such pairs built on BExTable. The table does not key rows by NAME, so the same name can
' appear in several rows. IndexOf and Contains match row objects, not names.
Imports System.Xml.Serialization
Imports System
Imports System.Xml
Imports System.Xml.Schema
Imports System.Web.Services
Imports System.Web.Services.Protocols
Imports com.sap.bi.et.Communication

Namespace com.sap.bi.et.Communication.RS_BEX_REPORT

	<System.SerializableAttribute()> _
	Public Class  RSER_X_QUERY_NAME

		Private _NAME As String
		<System.Xml.Serialization.XmlElementAttribute("NAME", Form:=Schema.XmlSchemaForm.Unqualified)> _
		Public Property [NAME]() as String
			Get
	  	    	Return Me._NAME
			End Get
			Set(ByVal value As String)
				Me._NAME = value
			End Set
		End Property

		Private _VALUE As String
		<System.Xml.Serialization.XmlElementAttribute("VALUE", Form:=Schema.XmlSchemaForm.Unqualified)> _
		Public Property [VALUE]() as String
			Get
	  	    	Return Me._VALUE
			End Get
			Set(ByVal value As String)
				Me._VALUE = value
			End Set
		End Property

	End Class


	<System.SerializableAttribute()> _
	Public Class RSER_X_QUERY_NAMETable
		Inherits BExTable
		
		Public Function GetElementType() as Type
			return GetType(RSER_X_QUERY_NAME)
		End Function
      
		''' <summary>
		''' Gives a blank pair, with NAME and VALUE both Nothing, to code that fills tables without
		''' knowing the row type.
		''' </summary>
		Public Function CreateNewRow() as Object
			return New RSER_X_QUERY_NAME()
		End Function

		Default Public Property Item(ByVal index As Integer) As RSER_X_QUERY_NAME
		Get
			Return CType(List(index), RSER_X_QUERY_NAME)
		End Get
		Set(ByVal Value As RSER_X_QUERY_NAME)
			List(index) = Value
		End Set
		End Property

		Public Function Add(ByVal value As RSER_X_QUERY_NAME) As Integer
			Return List.Add(value)
		End Function

		Public Sub Insert(ByVal index As Integer, ByVal value As RSER_X_QUERY_NAME)
		    List.Insert(index, value)
		End Sub

		Public Function IndexOf(ByVal value As RSER_X_QUERY_NAME) As Integer
		    return List.IndexOf(value)
		End Function

		Public Function Contains(ByVal value As RSER_X_QUERY_NAME) As Boolean
		    return List.Contains(value)
		End Function

		Public Sub Remove(ByVal value As RSER_X_QUERY_NAME)
			List.Remove(value)
		End Sub
		''' <summary>
		''' The target array must have room for Count rows starting at index; otherwise the
		''' underlying list copy throws.
		''' </summary>
		Public Sub CopyTo(ByVal array() As RSER_X_QUERY_NAME, ByVal index As Integer)
			List.CopyTo(array, index)
		End Sub
	End Class

End Namespace
