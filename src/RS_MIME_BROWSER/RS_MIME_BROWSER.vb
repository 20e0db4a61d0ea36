' Connects a client to two remote function modules and defines the row and table types that their
' results land in. A caller assigns NCoDestination, then calls one of the two wrappers with its
' inputs and table objects. Each wrapper asks Nco3Support for the named function, copies the
' inputs into it and invokes it on the destination. Only when the call succeeds does the wrapper
' read the maximum message type and fill the output tables. When the function cannot be created or
' the call fails, every ByRef argument stays exactly as the caller passed it.
Imports System.Xml.Serialization
Imports System.Collections
Imports System
Imports System.Xml
Imports System.Xml.Schema
Imports System.ComponentModel
Imports System.Web.Services
Imports System.Web.Services.Protocols
Imports com.sap.bi.et.Communication

Namespace com.sap.bi.et.Communication.RS_MIME_BROWSER

	''' <summary>
	''' One message row returned by the remote functions: an Integer context id, plus string fields
	''' for type, id, number, four variables and text. CONTEXT_ID is 0 when not set, and the strings
	''' are Nothing.
	''' </summary>
	<System.SerializableAttribute()> _
	Public Class  BICS_PROV_MESSAGE

		Private _CONTEXT_ID As Integer
		<System.Xml.Serialization.XmlElementAttribute("CONTEXT_ID", Form:=Schema.XmlSchemaForm.Unqualified)> _
		Public Property [CONTEXT_ID]() as Integer
			Get
	  	    	Return Me._CONTEXT_ID
			End Get
			Set(ByVal value As Integer)
				Me._CONTEXT_ID = value
			End Set
		End Property

		Private _MSGTY As String
		<System.Xml.Serialization.XmlElementAttribute("MSGTY", Form:=Schema.XmlSchemaForm.Unqualified)> _
		Public Property [MSGTY]() as String
			Get
	  	    	Return Me._MSGTY
			End Get
			Set(ByVal value As String)
				Me._MSGTY = value
			End Set
		End Property

		Private _MSGID As String
		<System.Xml.Serialization.XmlElementAttribute("MSGID", Form:=Schema.XmlSchemaForm.Unqualified)> _
		Public Property [MSGID]() as String
			Get
	  	    	Return Me._MSGID
			End Get
			Set(ByVal value As String)
				Me._MSGID = value
			End Set
		End Property

		Private _MSGNO As String
		<System.Xml.Serialization.XmlElementAttribute("MSGNO", Form:=Schema.XmlSchemaForm.Unqualified)> _
		Public Property [MSGNO]() as String
			Get
	  	    	Return Me._MSGNO
			End Get
			Set(ByVal value As String)
				Me._MSGNO = value
			End Set
		End Property

		Private _MSGV1 As String
		<System.Xml.Serialization.XmlElementAttribute("MSGV1", Form:=Schema.XmlSchemaForm.Unqualified)> _
		Public Property [MSGV1]() as String
			Get
	  	    	Return Me._MSGV1
			End Get
			Set(ByVal value As String)
				Me._MSGV1 = value
			End Set
		End Property

		Private _MSGV2 As String
		<System.Xml.Serialization.XmlElementAttribute("MSGV2", Form:=Schema.XmlSchemaForm.Unqualified)> _
		Public Property [MSGV2]() as String
			Get
	  	    	Return Me._MSGV2
			End Get
			Set(ByVal value As String)
				Me._MSGV2 = value
			End Set
		End Property

		Private _MSGV3 As String
		<System.Xml.Serialization.XmlElementAttribute("MSGV3", Form:=Schema.XmlSchemaForm.Unqualified)> _
		Public Property [MSGV3]() as String
			Get
	  	    	Return Me._MSGV3
			End Get
			Set(ByVal value As String)
				Me._MSGV3 = value
			End Set
		End Property

		Private _MSGV4 As String
		<System.Xml.Serialization.XmlElementAttribute("MSGV4", Form:=Schema.XmlSchemaForm.Unqualified)> _
		Public Property [MSGV4]() as String
			Get
	  	    	Return Me._MSGV4
			End Get
			Set(ByVal value As String)
				Me._MSGV4 = value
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


	''' <summary>
	''' Typed table of message rows; both wrappers fill their E_T_MESSAGE argument through this
	''' type, with BICS_PROV_MESSAGE given as the row type.
	''' </summary>
	<System.SerializableAttribute()> _
	Public Class BICS_PROV_T_MESSAGE
		Inherits BExTable
		
		Public Function GetElementType() as Type
			return GetType(BICS_PROV_MESSAGE)
		End Function
      
		Public Function CreateNewRow() as Object
			return New BICS_PROV_MESSAGE()
		End Function

		''' <summary>
		''' Each read casts the stored item to BICS_PROV_MESSAGE, so the list must contain only that
		''' type.
		''' </summary>
		Default Public Property Item(ByVal index As Integer) As BICS_PROV_MESSAGE
		Get
			Return CType(List(index), BICS_PROV_MESSAGE)
		End Get
		Set(ByVal Value As BICS_PROV_MESSAGE)
			List(index) = Value
		End Set
		End Property

		Public Function Add(ByVal value As BICS_PROV_MESSAGE) As Integer
			Return List.Add(value)
		End Function

		Public Sub Insert(ByVal index As Integer, ByVal value As BICS_PROV_MESSAGE)
		    List.Insert(index, value)
		End Sub

		Public Function IndexOf(ByVal value As BICS_PROV_MESSAGE) As Integer
		    return List.IndexOf(value)
		End Function

		Public Function Contains(ByVal value As BICS_PROV_MESSAGE) As Boolean
		    return List.Contains(value)
		End Function

		Public Sub Remove(ByVal value As BICS_PROV_MESSAGE)
			List.Remove(value)
		End Sub
		Public Sub CopyTo(ByVal array() As BICS_PROV_MESSAGE, ByVal index As Integer)
			List.CopyTo(array, index)
		End Sub
	End Class

	''' <summary>
	''' Pairs a LOIO string with raw bytes. XmlSerializer writes DATA as base64 text, and an unset
	''' DATA is Nothing rather than an empty array.
	''' </summary>
	<System.SerializableAttribute()> _
	Public Class  RSER_X_MIME_DATA

		Private _LOIO As String
		<System.Xml.Serialization.XmlElementAttribute("LOIO", Form:=Schema.XmlSchemaForm.Unqualified)> _
		Public Property [LOIO]() as String
			Get
	  	    	Return Me._LOIO
			End Get
			Set(ByVal value As String)
				Me._LOIO = value
			End Set
		End Property

		Private _DATA() As Byte
		<System.Xml.Serialization.XmlElementAttribute("DATA", Form:=Schema.XmlSchemaForm.Unqualified)> _
		Public Property [DATA]() as Byte()
			Get
	  	    	Return Me._DATA
			End Get
			Set(ByVal value As Byte())
				Me._DATA = value
			End Set
		End Property

	End Class


	''' <summary>
	''' Table type for the E_T_MIME_DATA output of RS_BEX_GET_MIMES.
	''' </summary>
	<System.SerializableAttribute()> _
	Public Class RSER_X_MIME_DATATable
		Inherits BExTable
		
		Public Function GetElementType() as Type
			return GetType(RSER_X_MIME_DATA)
		End Function
      
		Public Function CreateNewRow() as Object
			return New RSER_X_MIME_DATA()
		End Function

		Default Public Property Item(ByVal index As Integer) As RSER_X_MIME_DATA
		Get
			Return CType(List(index), RSER_X_MIME_DATA)
		End Get
		Set(ByVal Value As RSER_X_MIME_DATA)
			List(index) = Value
		End Set
		End Property

		Public Function Add(ByVal value As RSER_X_MIME_DATA) As Integer
			Return List.Add(value)
		End Function

		Public Sub Insert(ByVal index As Integer, ByVal value As RSER_X_MIME_DATA)
		    List.Insert(index, value)
		End Sub

		Public Function IndexOf(ByVal value As RSER_X_MIME_DATA) As Integer
		    return List.IndexOf(value)
		End Function

		Public Function Contains(ByVal value As RSER_X_MIME_DATA) As Boolean
		    return List.Contains(value)
		End Function

		Public Sub Remove(ByVal value As RSER_X_MIME_DATA)
			List.Remove(value)
		End Sub
		Public Sub CopyTo(ByVal array() As RSER_X_MIME_DATA, ByVal index As Integer)
			List.CopyTo(array, index)
		End Sub
	End Class

	''' <summary>
	''' Describes one entry of a MIME listing: URL, DESCRIPTION, TYPE, LOIO and an Integer LENGTH.
	''' The same row type serves the files, the folders and the list passed into RS_BEX_GET_MIMES.
	''' </summary>
	<System.SerializableAttribute()> _
	Public Class  RSER_X_MIME_URL

		Private _URL As String
		<System.Xml.Serialization.XmlElementAttribute("URL", Form:=Schema.XmlSchemaForm.Unqualified)> _
		Public Property [URL]() as String
			Get
	  	    	Return Me._URL
			End Get
			Set(ByVal value As String)
				Me._URL = value
			End Set
		End Property

		Private _DESCRIPTION As String
		<System.Xml.Serialization.XmlElementAttribute("DESCRIPTION", Form:=Schema.XmlSchemaForm.Unqualified)> _
		Public Property [DESCRIPTION]() as String
			Get
	  	    	Return Me._DESCRIPTION
			End Get
			Set(ByVal value As String)
				Me._DESCRIPTION = value
			End Set
		End Property

		Private _TYPE As String
		<System.Xml.Serialization.XmlElementAttribute("TYPE", Form:=Schema.XmlSchemaForm.Unqualified)> _
		Public Property [TYPE]() as String
			Get
	  	    	Return Me._TYPE
			End Get
			Set(ByVal value As String)
				Me._TYPE = value
			End Set
		End Property

		Private _LOIO As String
		<System.Xml.Serialization.XmlElementAttribute("LOIO", Form:=Schema.XmlSchemaForm.Unqualified)> _
		Public Property [LOIO]() as String
			Get
	  	    	Return Me._LOIO
			End Get
			Set(ByVal value As String)
				Me._LOIO = value
			End Set
		End Property

		''' <summary>
		''' Integer, so an unset LENGTH reads as 0 and is still serialized; nothing checks it
		''' against the size of any DATA array.
		''' </summary>
		Private _LENGTH As Integer
		<System.Xml.Serialization.XmlElementAttribute("LENGTH", Form:=Schema.XmlSchemaForm.Unqualified)> _
		Public Property [LENGTH]() as Integer
			Get
	  	    	Return Me._LENGTH
			End Get
			Set(ByVal value As Integer)
				Me._LENGTH = value
			End Set
		End Property

	End Class


	''' <summary>
	''' Shared table type for E_T_FILES, E_T_FOLDERS and C_T_MIMES.
	''' </summary>
	<System.SerializableAttribute()> _
	Public Class RSER_X_MIME_URLTable
		Inherits BExTable
		
		Public Function GetElementType() as Type
			return GetType(RSER_X_MIME_URL)
		End Function
      
		Public Function CreateNewRow() as Object
			return New RSER_X_MIME_URL()
		End Function

		Default Public Property Item(ByVal index As Integer) As RSER_X_MIME_URL
		Get
			Return CType(List(index), RSER_X_MIME_URL)
		End Get
		Set(ByVal Value As RSER_X_MIME_URL)
			List(index) = Value
		End Set
		End Property

		Public Function Add(ByVal value As RSER_X_MIME_URL) As Integer
			Return List.Add(value)
		End Function

		Public Sub Insert(ByVal index As Integer, ByVal value As RSER_X_MIME_URL)
		    List.Insert(index, value)
		End Sub

		Public Function IndexOf(ByVal value As RSER_X_MIME_URL) As Integer
		    return List.IndexOf(value)
		End Function

		Public Function Contains(ByVal value As RSER_X_MIME_URL) As Boolean
		    return List.Contains(value)
		End Function

		Public Sub Remove(ByVal value As RSER_X_MIME_URL)
			List.Remove(value)
		End Sub
		Public Sub CopyTo(ByVal array() As RSER_X_MIME_URL, ByVal index As Integer)
			List.CopyTo(array, index)
		End Sub
	End Class

	''' <summary>
	''' Wraps two remote function modules behind methods whose SOAP attributes describe the request
	''' and response element names, while the method bodies make the call over an RFC destination
	''' through Nco3Support. The methods are Overridable, so a subclass can replace either call.
	''' </summary>
	<System.Web.Services.WebServiceBinding(Name:="dummy.Binding", [Namespace]:="urn:sap-com:document:sap:rfc:functions")> _
	<Serializable()> _
	Public Class BExGeneratedRS_MIME_BROWSER
		
		Public Const FOLDER_NOT_FOUND As String = "FOLDER_NOT_FOUND"

		Public Const MIME_NOT_FOUND As String = "MIME_NOT_FOUND"

		''' <summary>
		''' Every Nco3Support call in this class receives this destination, and nothing here sets
		''' it, so assign it before calling either wrapper.
		''' </summary>
		public Property NCoDestination() As Global.SAP.Middleware.Connector.RfcDestination
			Get
				return mNCoDestination
			End Get
			Set(ByVal value As Global.SAP.Middleware.Connector.RfcDestination)
				mNCoDestination = value
			End Set
		End Property
		
		Private mNCoDestination As Global.SAP.Middleware.Connector.RfcDestination
		
		''' <summary>
		''' Sends I_CHECK_AUTHORITY and I_FOLDER_NAME as scalar imports to
		''' RS_BEX_MIME_GET_FOLDERS_FILES. E_MAX_MESSAGE_TYPE, E_T_FILES, E_T_FOLDERS and
		''' E_T_MESSAGE are outputs only and receive data only after a successful call.
		''' </summary>
		<System.Web.Services.Protocols.SoapDocumentMethod("http://tempuri.org/RS_BEX_MIME_GET_FOLDERS_FILES", RequestNamespace:="urn:sap-com:document:sap:rfc:functions", RequestElementName:="RS_BEX_MIME_GET_FOLDERS_FILES", ResponseNamespace:="urn:sap-com:" & _ 
			"document:sap:rfc:functions", ResponseElementName:="RS_BEX_MIME_GET_FOLDERS_FILES.Response")> _
		Public Overridable Sub RS_BEX_MIME_GET_FOLDERS_FILES(<System.Xml.Serialization.XmlElementAttribute("I_CHECK_AUTHORITY", IsNullable:=False, Form:=Schema.XmlSchemaForm.Unqualified)> ByVal I_CHECK_AUTHORITY As String,<System.Xml.Serialization.XmlElementAttribute("I_FOLDER_NAME", IsNullable:=False, Form:=Schema.XmlSchemaForm.Unqualified)> ByVal I_FOLDER_NAME As String,<System.Xml.Serialization.XmlElementAttribute("E_MAX_MESSAGE_TYPE", IsNullable:=False, Form:=Schema.XmlSchemaForm.Unqualified)> ByRef E_MAX_MESSAGE_TYPE As String,<System.Xml.Serialization.XmlArrayAttribute("E_T_FILES", IsNullable:=False, Form:=Schema.XmlSchemaForm.Unqualified), _
			 System.Xml.Serialization.XmlArrayItemAttribute("item", Form:=Schema.XmlSchemaForm.Unqualified, IsNullable:=False)> ByRef E_T_FILES As RSER_X_MIME_URLTable,<System.Xml.Serialization.XmlArrayAttribute("E_T_FOLDERS", IsNullable:=False, Form:=Schema.XmlSchemaForm.Unqualified), _
			 System.Xml.Serialization.XmlArrayItemAttribute("item", Form:=Schema.XmlSchemaForm.Unqualified, IsNullable:=False)> ByRef E_T_FOLDERS As RSER_X_MIME_URLTable,<System.Xml.Serialization.XmlArrayAttribute("E_T_MESSAGE", IsNullable:=False, Form:=Schema.XmlSchemaForm.Unqualified), _
			 System.Xml.Serialization.XmlArrayItemAttribute("item", Form:=Schema.XmlSchemaForm.Unqualified, IsNullable:=False)> ByRef E_T_MESSAGE As BICS_PROV_T_MESSAGE)
			' A Nothing result means the function could not be prepared; the whole body is then
			' skipped and no output is touched.
			Dim _nco_function As Global.SAP.Middleware.Connector.IRfcFunction = Nco3Support.CreateRfcFunction(mNCoDestination, "RS_BEX_MIME_GET_FOLDERS_FILES", 0)
			If _nco_function IsNot Nothing Then
				' The imports must be set before the invoke below, because the function object is
				' sent with whatever values it holds at that point.
				_nco_function.SetValue("I_CHECK_AUTHORITY", I_CHECK_AUTHORITY)
				_nco_function.SetValue("I_FOLDER_NAME", I_FOLDER_NAME)
				' Exports are read only when InvokeRfcFunction returns True. On False the ByRef
				' outputs keep the values the caller passed in, so an unchanged table does not
				' mean an empty result.
				If (Nco3Support.InvokeRfcFunction(mNCoDestination, _nco_function, 0, Nothing)) Then
					E_MAX_MESSAGE_TYPE = Nco3Support.GetExportParameter(_nco_function, "E_MAX_MESSAGE_TYPE")
					' One CollectionBase variable is reused for all three tables. Each assignment
					' points it at the next caller table, and that table is then filled from the
					' export of the same name, with the matching row type passed alongside.
					Dim _nco_table As CollectionBase = E_T_FILES
					Nco3Support.FillExportSapTable(_nco_function, "E_T_FILES", GetType(RSER_X_MIME_URL), _nco_table, True)
					_nco_table = E_T_FOLDERS
					Nco3Support.FillExportSapTable(_nco_function, "E_T_FOLDERS", GetType(RSER_X_MIME_URL), _nco_table, True)
					_nco_table = E_T_MESSAGE
					Nco3Support.FillExportSapTable(_nco_function, "E_T_MESSAGE", GetType(BICS_PROV_MESSAGE), _nco_table, True)
				End If
			End If
		End Sub
		
		''' <summary>
		''' Sends C_T_MIMES to RS_BEX_GET_MIMES and reads it back, so that table is both an input
		''' and an output; the other arguments are outputs only.
		''' </summary>
		<System.Web.Services.Protocols.SoapDocumentMethod("http://tempuri.org/RS_BEX_GET_MIMES", RequestNamespace:="urn:sap-com:document:sap:rfc:functions", RequestElementName:="RS_BEX_GET_MIMES", ResponseNamespace:="urn:sap-com:" & _ 
			"document:sap:rfc:functions", ResponseElementName:="RS_BEX_GET_MIMES.Response")> _
		Public Overridable Sub RS_BEX_GET_MIMES(<System.Xml.Serialization.XmlElementAttribute("E_MAX_MESSAGE_TYPE", IsNullable:=False, Form:=Schema.XmlSchemaForm.Unqualified)> ByRef E_MAX_MESSAGE_TYPE As String,<System.Xml.Serialization.XmlArrayAttribute("C_T_MIMES", IsNullable:=False, Form:=Schema.XmlSchemaForm.Unqualified), _
			 System.Xml.Serialization.XmlArrayItemAttribute("item", Form:=Schema.XmlSchemaForm.Unqualified, IsNullable:=False)> ByRef C_T_MIMES As RSER_X_MIME_URLTable,<System.Xml.Serialization.XmlArrayAttribute("E_T_MESSAGE", IsNullable:=False, Form:=Schema.XmlSchemaForm.Unqualified), _
			 System.Xml.Serialization.XmlArrayItemAttribute("item", Form:=Schema.XmlSchemaForm.Unqualified, IsNullable:=False)> ByRef E_T_MESSAGE As BICS_PROV_T_MESSAGE,<System.Xml.Serialization.XmlArrayAttribute("E_T_MIME_DATA", IsNullable:=False, Form:=Schema.XmlSchemaForm.Unqualified), _
			 System.Xml.Serialization.XmlArrayItemAttribute("item", Form:=Schema.XmlSchemaForm.Unqualified, IsNullable:=False)> ByRef E_T_MIME_DATA As RSER_X_MIME_DATATable)
			Dim _nco_function As Global.SAP.Middleware.Connector.IRfcFunction = Nco3Support.CreateRfcFunction(mNCoDestination, "RS_BEX_GET_MIMES", 0)
			If _nco_function IsNot Nothing Then
				' C_T_MIMES is copied into the function as an import table of RSER_X_MIME_URL rows
				' before the call, whereas the other wrapper sends only scalar inputs.
				Nco3Support.FillImportSapTable(_nco_function, "C_T_MIMES", GetType(RSER_X_MIME_URL), C_T_MIMES)
				If (Nco3Support.InvokeRfcFunction(mNCoDestination, _nco_function, 0, Nothing)) Then
					E_MAX_MESSAGE_TYPE = Nco3Support.GetExportParameter(_nco_function, "E_MAX_MESSAGE_TYPE")
					' After the call, the same caller table is filled from the returned C_T_MIMES,
					' so the rows the remote side gives back for it end up in the caller's own
					' object.
					Dim _nco_table As CollectionBase = C_T_MIMES
					Nco3Support.FillExportSapTable(_nco_function, "C_T_MIMES", GetType(RSER_X_MIME_URL), _nco_table, True)
					_nco_table = E_T_MESSAGE
					Nco3Support.FillExportSapTable(_nco_function, "E_T_MESSAGE", GetType(BICS_PROV_MESSAGE), _nco_table, True)
					' E_T_MIME_DATA is filled last, with RSER_X_MIME_DATA rows whose DATA holds
					' the returned bytes.
					_nco_table = E_T_MIME_DATA
					Nco3Support.FillExportSapTable(_nco_function, "E_T_MIME_DATA", GetType(RSER_X_MIME_DATA), _nco_table, True)
				End If
			End If
		End Sub
		
	End Class

End Namespace
