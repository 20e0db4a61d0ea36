' Holds XML-serializable row classes and typed table collections for node-property and W3HTML
' structures, plus a client that calls the remote function FUNCTION_EXISTS through an SAP NCo
' destination. Each table class stores its rows in the List inherited from BExTable and casts
' entries back to its row type. Each table class also reports that row type and can build an empty
' row. The client keeps a destination, two ticket strings and two status flags. FUNCTION_EXISTS
' raises MetaDataCall while it creates the function object, raises FunctionCall while it invokes
' it, and then copies four export values into its ByRef arguments, so NCoDestination must be set
' before the call.
Imports com.sap.bi.et.Communication
Imports System.Web.Services.Description
Imports System.Web.Services.Protocols
Imports System.Web.Services
Imports System.Xml.Serialization
Imports System.Xml.Schema
Imports System

Namespace com.sap.bi.et.Communication.RZX2

#Region "Structure RZX2_EPAR_NODE_PROPERTIES"

	''' <summary>
	''' Typed collection of RZX2_EPAR_NODE_PROPERTIES rows; every member below passes straight
	''' through to the inherited List.
	''' </summary>
	<System.Serializable()> _
	Public Class RZX2_EPAR_NODE_PROPERTIESTable
		Inherits BExTable

		''' <summary>
		''' Gives the row type this table holds, without needing a row instance.
		''' </summary>
		Public Function GetElementType() As System.Type
			Return GetType(RZX2_EPAR_NODE_PROPERTIES)
		End Function

		''' <summary>
		''' Builds an empty row, returned as Object rather than the row type.
		''' </summary>
		Public Function CreateNewRow() As Object
			Return New RZX2_EPAR_NODE_PROPERTIES()
		End Function

		''' <summary>
		''' The getter casts the stored entry with CType, so an entry of another type placed in the
		''' base list makes a read throw InvalidCastException.
		''' </summary>
		Default Public Overloads Property Item(ByVal index As Integer) As RZX2_EPAR_NODE_PROPERTIES
			Get
				Return CType(Me.List(index), RZX2_EPAR_NODE_PROPERTIES)
			End Get

			Set(ByVal value As RZX2_EPAR_NODE_PROPERTIES)
				Me.List(index) = value
			End Set
		End Property

		''' <summary>
		''' Returns the position List.Add gives the new row, which is the last index after the
		''' append.
		''' </summary>
		Public Overloads Function Add(ByVal value As RZX2_EPAR_NODE_PROPERTIES) As Integer
			Return List.Add(value)
		End Function

		Public Overloads Sub Insert(ByVal index As Integer, ByVal value As RZX2_EPAR_NODE_PROPERTIES)
			List.Insert(index, value)
		End Sub

		Public Overloads Function IndexOf(ByVal value As RZX2_EPAR_NODE_PROPERTIES) As Integer
			Return List.IndexOf(value)
		End Function

		Public Overloads Function Contains(ByVal value As RZX2_EPAR_NODE_PROPERTIES) As Boolean
			Return List.Contains(value)
		End Function

		Public Overloads Sub Remove(ByVal value As RZX2_EPAR_NODE_PROPERTIES)
			List.Remove(value)
		End Sub

		''' <summary>
		''' Rows are written into the array starting at the given index, so the array needs room for
		''' Count entries from that point.
		''' </summary>
		Public Overloads Sub CopyTo(ByVal array() As RZX2_EPAR_NODE_PROPERTIES, ByVal index As Integer)
			List.CopyTo(array, index)
		End Sub

	End Class

	' Structure covering the data
	<Serializable()> _
	Public Class RZX2_IPAR_NODE_PROPERTIES

		''' <summary>
		''' Each property serializes as an unqualified XML element named after it; a field left as
		''' Nothing produces no element.
		''' </summary>
		Private _MODE As [String]

		<XmlElement("MODE", Form:=XmlSchemaForm.Unqualified)> _
		Public Property MODE() As [String]
			Get
				Return _MODE
			End Get
			Set
				_MODE = Value
			End Set
		End Property

		Private _ROLE As [String]

		<XmlElement("ROLE", Form:=XmlSchemaForm.Unqualified)> _
		Public Property ROLE() As [String]
			Get
				Return _ROLE
			End Get
			Set
				_ROLE = Value
			End Set
		End Property

		Private _NODE As [String]

		<XmlElement("NODE", Form:=XmlSchemaForm.Unqualified)> _
		Public Property NODE() As [String]
			Get
				Return _NODE
			End Get
			Set
				_NODE = Value
			End Set
		End Property

		Private _SAP_GUID As [String]

		<XmlElement("SAP_GUID", Form:=XmlSchemaForm.Unqualified)> _
		Public Property SAP_GUID() As [String]
			Get
				Return _SAP_GUID
			End Get
			Set
				_SAP_GUID = Value
			End Set
		End Property

		Private _TEXT As [String]

		<XmlElement("TEXT", Form:=XmlSchemaForm.Unqualified)> _
		Public Property TEXT() As [String]
			Get
				Return _TEXT
			End Get
			Set
				_TEXT = Value
			End Set
		End Property

		Private _OBJTYPE As [String]

		<XmlElement("OBJTYPE", Form:=XmlSchemaForm.Unqualified)> _
		Public Property OBJTYPE() As [String]
			Get
				Return _OBJTYPE
			End Get
			Set
				_OBJTYPE = Value
			End Set
		End Property

		Private _URL As [String]

		<XmlElement("URL", Form:=XmlSchemaForm.Unqualified)> _
		Public Property URL() As [String]
			Get
				Return _URL
			End Get
			Set
				_URL = Value
			End Set
		End Property

	End Class

	' Structure covering a table
	<System.Serializable()> _
	Public Class RZX2_IPAR_NODE_PROPERTIESTable
		Inherits BExTable

		''' <summary>
		''' Same pattern as the EPAR table, but for RZX2_IPAR_NODE_PROPERTIES rows.
		''' </summary>
		Public Function GetElementType() As System.Type
			Return GetType(RZX2_IPAR_NODE_PROPERTIES)
		End Function

		Public Function CreateNewRow() As Object
			Return New RZX2_IPAR_NODE_PROPERTIES()
		End Function

		Default Public Overloads Property Item(ByVal index As Integer) As RZX2_IPAR_NODE_PROPERTIES
			Get
				Return CType(Me.List(index), RZX2_IPAR_NODE_PROPERTIES)
			End Get

			Set(ByVal value As RZX2_IPAR_NODE_PROPERTIES)
				Me.List(index) = value
			End Set
		End Property

		Public Overloads Function Add(ByVal value As RZX2_IPAR_NODE_PROPERTIES) As Integer
			Return List.Add(value)
		End Function

		Public Overloads Sub Insert(ByVal index As Integer, ByVal value As RZX2_IPAR_NODE_PROPERTIES)
			List.Insert(index, value)
		End Sub

		''' <summary>
		''' RZX2_IPAR_NODE_PROPERTIES does not override Equals, so IndexOf, Contains and Remove
		''' match by reference. A separate row with equal field values is not found.
		''' </summary>
		Public Overloads Function IndexOf(ByVal value As RZX2_IPAR_NODE_PROPERTIES) As Integer
			Return List.IndexOf(value)
		End Function

		Public Overloads Function Contains(ByVal value As RZX2_IPAR_NODE_PROPERTIES) As Boolean
			Return List.Contains(value)
		End Function

		Public Overloads Sub Remove(ByVal value As RZX2_IPAR_NODE_PROPERTIES)
			List.Remove(value)
		End Sub

		Public Overloads Sub CopyTo(ByVal array() As RZX2_IPAR_NODE_PROPERTIES, ByVal index As Integer)
			List.CopyTo(array, index)
		End Sub
	End Class

#End Region

#Region "Structure W3HTML"

	' Structure covering the data
	<Serializable()> _
	Public Class W3HTML

		''' <summary>
		''' One text line per row; the order of rows in a W3HTMLTable is the order of the lines.
		''' </summary>
		Private _LINE As [String]

		<XmlElement("LINE", Form:=XmlSchemaForm.Unqualified)> _
		Public Property LINE() As [String]
			Get
				Return _LINE
			End Get
			Set
				_LINE = Value
			End Set
		End Property

	End Class

	' Structure covering a table
	<System.Serializable()> _
	Public Class W3HTMLTable
		Inherits BExTable

		Public Function GetElementType() As System.Type
			Return GetType(W3HTML)
		End Function

		Public Function CreateNewRow() As Object
			Return New W3HTML()
		End Function

		Default Public Overloads Property Item(ByVal index As Integer) As W3HTML
			Get
				Return CType(Me.List(index), W3HTML)
			End Get

			Set(ByVal value As W3HTML)
				Me.List(index) = value
			End Set
		End Property

		''' <summary>
		''' Appends in order, so adding lines one by one keeps them in their original sequence.
		''' </summary>
		Public Overloads Function Add(ByVal value As W3HTML) As Integer
			Return List.Add(value)
		End Function

		Public Overloads Sub Insert(ByVal index As Integer, ByVal value As W3HTML)
			List.Insert(index, value)
		End Sub

		Public Overloads Function IndexOf(ByVal value As W3HTML) As Integer
			Return List.IndexOf(value)
		End Function

		Public Overloads Function Contains(ByVal value As W3HTML) As Boolean
			Return List.Contains(value)
		End Function

		Public Overloads Sub Remove(ByVal value As W3HTML)
			List.Remove(value)
		End Sub

		Public Overloads Sub CopyTo(ByVal array() As W3HTML, ByVal index As Integer)
			List.CopyTo(array, index)
		End Sub
	End Class

#End Region

End Namespace

Namespace com.sap.bi.et.Communication.SUNI

#Region "WebService BExGeneratedSUNI"

	<System.Web.Services.WebServiceBindingAttribute(Name:="dummy.Binding", [Namespace]:="urn:sap-com:document:sap:rfc:functions")> _
	<System.Serializable()> _
	Public Class BExGeneratedSUNI
		''' <summary>
		''' Used by FUNCTION_EXISTS both to create the function object and to invoke it; nothing
		''' here checks it for Nothing.
		''' </summary>
		Private mNCoDestination As Global.SAP.Middleware.Connector.RfcDestination
		Private mFirstTicket As String
		Private mSecondTicket As String
		''' <summary>
		''' Set to True only while FUNCTION_EXISTS is creating the function object.
		''' </summary>
		Private mMetadataCall As Boolean
		''' <summary>
		''' Set to True while FUNCTION_EXISTS is invoking the function.
		''' </summary>
		Private mFunctionCall As Boolean

		''' <summary>
		''' Error text that FUNCTION_EXISTS treats as the function being absent, not as a failure.
		''' </summary>
		Public Const FUNCTION_NOT_EXIST As String = "FUNCTION_NOT_EXIST"

		Public Property NCoDestination() As Global.SAP.Middleware.Connector.RfcDestination
			Get
				Return mNCoDestination
			End Get
			Set(ByVal value As Global.SAP.Middleware.Connector.RfcDestination)
				mNCoDestination = value
			End Set
		End Property

		Public Property FirstTicket() As String
			Get
				Return mFirstTicket
			End Get
			Set(ByVal value As String)
				mFirstTicket = value
			End Set
		End Property

		Public Property SecondTicket() As String
			Get
				Return mSecondTicket
			End Get
			Set(ByVal value As String)
				mSecondTicket = value
			End Set
		End Property

		Public Property FunctionCall() As Boolean
			Get
				Return mFunctionCall
			End Get
			Set(ByVal value As Boolean)
				mFunctionCall = value
			End Set
		End Property

		Public Property MetaDataCall() As Boolean
			Get
				Return mMetadataCall
			End Get
			Set(ByVal value As Boolean)
				mMetadataCall = value
			End Set
		End Property

		<System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/FUNCTION_EXISTS", RequestNamespace:="urn:sap-com:document:sap:rfc:functions", ResponseNamespace:="urn:sap-com:document:sap:rfc:functions", _
		RequestElementName:="FUNCTION_EXISTS", ResponseElementName:="FUNCTION_EXISTS.Response")> _
		Public Overridable Function FUNCTION_EXISTS(<System.Xml.Serialization.XmlElementAttribute("FUNCNAME", Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, IsNullable:=False)> ByVal FUNCNAME As String, _
		<System.Xml.Serialization.XmlElementAttribute("GROUP", Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, IsNullable:=False)> ByRef GROUP As String, _
		<System.Xml.Serialization.XmlElementAttribute("INCLUDE", Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, IsNullable:=False)> ByRef INCLUDE As String, _
		<System.Xml.Serialization.XmlElementAttribute("NAMESPACE", Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, IsNullable:=False)> ByRef [NAMESPACE] As String, _
		<System.Xml.Serialization.XmlElementAttribute("STR_AREA", Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, IsNullable:=False)> ByRef STR_AREA As String) As Boolean
			' Receives the failure text from InvokeRfcFunction. It starts empty, so it only gets
			' text when the invocation reports one.
			Dim errors As String = ""
			MetaDataCall = True
			Dim id As Integer
			' The same id is handed to InvokeRfcFunction later, which ties the invocation to this
			' creation.
			Dim function_ As Global.SAP.Middleware.Connector.IRfcFunction = Nco3Support.CreateRfcFunction(mNCoDestination, "FUNCTION_EXISTS", id)
			MetaDataCall = False
			' If the function object cannot be created, the result is False and the four ByRef
			' outputs keep whatever the caller passed in.
			If function_ Is Nothing Then
				Return False
			End If
			' FUNCNAME is the only import parameter sent; the function's other import parameters
			' are not set here.
			function_.SetValue("FUNCNAME", FUNCNAME)

			FunctionCall = True
			' The only failure that returns False is an error text equal to FUNCTION_NOT_EXIST.
			' Any other failure throws with the error text.
			If Not Nco3Support.InvokeRfcFunction(mNCoDestination, function_, id, errors) Then
				If errors = FUNCTION_NOT_EXIST Then
					Return False
				End If
				FunctionCall = False
				Throw New Exception(errors)
			End If
			FunctionCall = False

			' The outputs are written only after a successful invocation. On a False result or an
			' exception, the caller's variables are unchanged. Each value is read from the export
			' parameter with the same name.
			GROUP = Nco3Support.GetExportParameter(function_, "GROUP")
			INCLUDE = Nco3Support.GetExportParameter(function_, "INCLUDE")
			[NAMESPACE] = Nco3Support.GetExportParameter(function_, "NAMESPACE")
			STR_AREA = Nco3Support.GetExportParameter(function_, "STR_AREA")

			' True means the invocation succeeded and GROUP, INCLUDE, NAMESPACE and STR_AREA now
			' hold the returned values.
			Return True
		End Function

	End Class

#End Region

End Namespace
