' Defines row classes that carry values to and from XML, and typed table classes that hold lists
' of those rows. Each row class keeps one private field per value and exposes it through a
' property whose XmlElement attribute fixes the element name the XML serializer reads and writes.
' Each table class inherits from BExTable and wraps the inherited List with members that accept
' and return a single row type. Neither kind of class validates, converts or trims anything, so
' values move through exactly as set or as read from XML. No state is shared between instances,
' and no call order is needed beyond putting only the matching row type into a table.
Option Explicit On

Imports System.Xml
Imports System.IO
Imports System.Web
Imports System.Xml.Serialization
Imports com.sap.bi.et.GeneratedProxy
Imports com.sap.bi.pablicbe.entity
Imports com.sap.bi.et.Communication.RSWAD
Imports com.SAP.BI.et.com
Imports com.SAP.BI.et.com.sap.sapsys
Imports com.SAP.BI.et.Communication.RSR
Imports com.SAP.BI.et.Communication.RSW
Imports com.SAP.BI.et.esp
Imports com.SAP.BI.et.Communication.RSPC
Imports com.SAP.BI.et.Communication.SDODM.sap.RepositoryOperations
Imports com.SAP.BI.et.Communication.SDODM
Imports com.SAP.BI.et.Communication.SBMSA.sap.SBMSA
Imports com.sap.bi.et.Communication.ESH.sap.universe
Imports com.SAP.BI.et.Communication.Transport
Imports com.SAP.BI.et.Communication.SDODM.sap.releasenotes
Imports com.sap.bi.et.Communication.ESH.sap.messages
Imports com.SAP.BI.et.Communication.ESH.sap.services
Imports com.sap.bi.et.Communication.SDR.Metadata
Imports com.sap.bi.et.Communication.R3.sap.global_calls
Imports com.sap.bi.et.Communication.R3.sap.global_rfc_create_and_query
Imports com.sap.bi.et.Communication.R3
Imports com.sap.bi.et.Communication.R3.sap.notes
Imports com.sap.bi.et.Communication.R3.sap.partner_content_management_vl
Imports com.sap.bi.et.Communication.RSBOWL.Metadata.ThirdPartyOperations.Common.Communication
Imports com.sap.bi.et.Communication.RSBOWL.Metadata.ThirdPartyOperations.Common.Processing
Imports com.sap.bi.et.Communication.RSBOWL.Metadata
Imports com.sap.bi.et.Communication.RSBOWL.Utils
Imports com.SAP.BI.et.Communication.RSRC.Metadata
Imports com.sap.bi.et.Communication.RSW.RSWTransport
Imports com.SAP.BI.et.Communication.RSTLG.Metadata
Imports com.SAP.BI.et.Communication.STMS.tp
Imports com.SAP.BI.et.common.pi
Imports com.SAP.BI.et.Communication.SDOK
Imports com.SAP.BI.et.Communication.BEXR3Gateway
Imports com.SAP.BI.et.Communication.BICS.BICSProv
Imports com.SAP.BI.et.Communication.BICS.BICSDataAccess
Imports com.SAP.BI.et.Communication.BEXR3Gateway.DDIC
Imports com.sap.bi.et.tm.odswb.cts
Imports com.sap.bi.et.tm.odswb.Infosource
Imports com.sap.bi.et.tm.odswb
Imports com.sap.bi.et.tm.dbmetadata.odswb
Imports com.sap.bi.et.odstools.tptools
Imports com.sap.bi.et.odstools.otcsrv
Imports com.sap.bi.et.odstools.odsadmin
Imports com.sap.bi.et.tm.dbmetadata
Imports com.sap.bi.et.odstools
Imports com.sap.bi.et.odssvc
Imports com.sap.bi.et.odstools.odsOTC
Imports com.sap.bi.et.odstools.dbutil
Imports com.sap.bi.et.odstools.genericrfc
Imports com.SAP.BI.et.Communication.BEXR3Gateway.BEXQuery
Imports com.SAP.BI.et.Communication.BEXR3Gateway.BEXSource
Imports com.SAP.BI.et.Communication.SDOKCNTBIN
Imports com.SAP.BI.et.Communication
Imports com.SAP.BI.et.pib.clients
Imports com.SAP.BI.et.Communication.BICS
Imports com.SAP.BI.et.Communication.BEXR3Gateway.OlapService
Imports com.sap.bi.et.Communication.SBMSA.Metadata
Imports com.SAP.BI.et.common
Imports com.sap.bi.et.tm.infra.bwrevtool
Imports com.SAP.BI.et.Communication.RFC
Imports com.SAP.BI.et.com.sap
Imports com.sap.bi.et.communication.apex.adm
Imports com.sap.bi.et.communication.apex
Namespace com.sap.bi.et.Communication.RSWAD
''' <summary>
''' Row of five text values and one integer length. The Serializable attribute lets runtime
''' serializers copy the private fields directly, while XmlSerializer goes through the public
''' properties. Each XmlElement name equals its property name, so renaming a property alone does not
''' change the XML, but changing the attribute string does.
''' </summary>
<System.Serializable()> Public Class [RSZW_X_TEXT]
	''' <summary>Text type</summary>
	Private _TXTTYPE As String

''' <summary>
''' Form Unqualified writes and reads this element without a namespace qualifier, so incoming XML
''' must carry the element unqualified for the value to be picked up.
''' </summary>
<System.Xml.Serialization.XmlElement("TXTTYPE", Form:=Schema.XmlSchemaForm.Unqualified)>  Public Property [TXTTYPE]() As String
	Get
		' Returns the field exactly as stored, which is Nothing until a value is assigned or the
		' element appears in deserialized XML.
		Return [_TXTTYPE]
	End Get
	Set
		[_TXTTYPE] = value
	End Set
End Property

	''' <summary>ISO Language Code</summary>
	Private _LANG2 As String

<System.Xml.Serialization.XmlElement("LANG2", Form:=Schema.XmlSchemaForm.Unqualified)>  Public Property [LANG2]() As String
	Get
		Return [_LANG2]
	End Get
	Set
		[_LANG2] = value
	End Set
End Property

	''' <summary>ABAP Program Name</summary>
	Private _REPORTNAME As String

<System.Xml.Serialization.XmlElement("REPORTNAME", Form:=Schema.XmlSchemaForm.Unqualified)>  Public Property [REPORTNAME]() As String
	Get
		Return [_REPORTNAME]
	End Get
	Set
		[_REPORTNAME] = value
	End Set
End Property

	''' <summary>Text ID</summary>
	Private _TXTKEY As String

<System.Xml.Serialization.XmlElement("TXTKEY", Form:=Schema.XmlSchemaForm.Unqualified)>  Public Property [TXTKEY]() As String
	Get
		Return [_TXTKEY]
	End Get
	Set
		[_TXTKEY] = value
	End Set
End Property

	''' <summary>Text</summary>
	Private _ENTRY As String

<System.Xml.Serialization.XmlElement("ENTRY", Form:=Schema.XmlSchemaForm.Unqualified)>  Public Property [ENTRY]() As String
	Get
		Return [_ENTRY]
	End Get
	Set
		[_ENTRY] = value
	End Set
End Property

	''' <summary>Character Length</summary>
	Private _LENGTH As Integer

''' <summary>
''' Being an Integer, this field reads as 0 when the LENGTH element is absent, so a missing length
''' and an explicit zero cannot be told apart. Element text that is not a whole number makes XML
''' deserialization fail instead of yielding a default.
''' </summary>
<System.Xml.Serialization.XmlElement("LENGTH", Form:=Schema.XmlSchemaForm.Unqualified)>  Public Property [LENGTH]() As Integer
	Get
		Return [_LENGTH]
	End Get
	Set
		[_LENGTH] = value
	End Set
End Property

End Class
''' <summary>Table with line type RSZW_X_TEXT, derived from BExTable</summary>
<System.Serializable()> Public Class [RSZW_X_TEXTTable]
	Inherits BExTable
		''' <summary>
		''' Reports the row type as a Type object, the same type that CreateNewRow builds and that
		''' Item casts to, so these three members must be changed together if the row class changes.
		''' </summary>
		Public Function [GetElementType]() As System.Type
			Return GetType(RSZW_X_TEXT)
		End Function
		''' <summary>
		''' Builds an empty row typed as Object: every string field is Nothing and LENGTH is 0. The
		''' row is not added to the table; the caller must still pass it to Add or Insert.
		''' </summary>
		Public Function [CreateNewRow]() As Object
			Return New RSZW_X_TEXT()
		End Function
		''' <summary>
		''' The getter casts the stored entry back to RSZW_X_TEXT with DirectCast, which throws
		''' InvalidCastException if something of another type was placed in the inherited List by
		''' code that bypassed the typed Add, Insert and setter. The setter replaces the row at that
		''' position and does not grow the table.
		''' </summary>
		Default Public Property [Item](ByVal index As Integer) As RSZW_X_TEXT
			Get
				Return DirectCast(List(index), RSZW_X_TEXT)
			End Get
			Set
				List(index) = value
			End Set
		End Property
		''' <summary>
		''' Returns List.Add's result, the position given to the new row, for example 3 when three
		''' rows were already present. The same row object can be added more than once, and the
		''' table then holds several references to it.
		''' </summary>
		Public Function [Add](ByVal value As RSZW_X_TEXT) As Integer
			Return List.Add(value)
		End Function
		''' <summary>
		''' Places the row at the given position and moves later rows one step back, so inserting at
		''' 0 into a table of two rows leaves the former rows at positions 1 and 2.
		''' </summary>
		Public Sub [Insert](ByVal index As Integer, ByVal value As RSZW_X_TEXT)
            List.Insert(index, value)
        End Sub
        ''' <summary>
        ''' The row classes here do not override Equals, so with default Object equality only the
        ''' very same object is found, and a separately built row with equal field values is
        ''' reported as absent.
        ''' </summary>
        Public Function [IndexOf](ByVal value As RSZW_X_TEXT) As Integer
            Return List.IndexOf(value)
        End Function
        ''' <summary>
        ''' Uses the same equality as IndexOf, so it answers whether this exact object is held, not
        ''' whether a row with matching values exists.
        ''' </summary>
        Public Function [Contains](ByVal value As RSZW_X_TEXT) As Boolean
            Return List.Contains(value)
        End Function
        ''' <summary>
        ''' Removes a row matched by the same reference equality; when the same object was added
        ''' twice, each call removes one occurrence.
        ''' </summary>
        Public Sub [Remove](ByVal value As RSZW_X_TEXT)
            List.Remove(value)
        End Sub
        ''' <summary>
        ''' Copies the rows, in table order, into the array starting at the given slot, so the array
        ''' needs at least the row count plus that index in length; for example four rows copied at
        ''' index 2 fill slots 2 to 5 of a six-element array.
        ''' </summary>
        Public Sub [CopyTo](ByVal array As RSZW_X_TEXT(), ByVal index As Integer)
            List.CopyTo(array, index)
        End Sub
End Class
''' <summary>
''' Holds the same four text keys as RSZW_X_TEXT, with identical element names, but without the text
''' entry and length, so XML for one class can be read into the other, the missing or extra elements
''' being ignored or left unset.
''' </summary>
<System.Serializable()> Public Class [RSZW_X_TEXTRESOURCE]
	''' <summary>Text type</summary>
	Private _TXTTYPE As String

<System.Xml.Serialization.XmlElement("TXTTYPE", Form:=Schema.XmlSchemaForm.Unqualified)>  Public Property [TXTTYPE]() As String
	Get
		Return [_TXTTYPE]
	End Get
	Set
		[_TXTTYPE] = value
	End Set
End Property

	''' <summary>ISO Language Code</summary>
	Private _LANG2 As String

<System.Xml.Serialization.XmlElement("LANG2", Form:=Schema.XmlSchemaForm.Unqualified)>  Public Property [LANG2]() As String
	Get
		Return [_LANG2]
	End Get
	Set
		[_LANG2] = value
	End Set
End Property

	''' <summary>ABAP Program Name</summary>
	Private _REPORTNAME As String

<System.Xml.Serialization.XmlElement("REPORTNAME", Form:=Schema.XmlSchemaForm.Unqualified)>  Public Property [REPORTNAME]() As String
	Get
		Return [_REPORTNAME]
	End Get
	Set
		[_REPORTNAME] = value
	End Set
End Property

	''' <summary>Text ID</summary>
	Private _TXTKEY As String

<System.Xml.Serialization.XmlElement("TXTKEY", Form:=Schema.XmlSchemaForm.Unqualified)>  Public Property [TXTKEY]() As String
	Get
		Return [_TXTKEY]
	End Get
	Set
		[_TXTKEY] = value
	End Set
End Property

End Class
''' <summary>Table with line type RSZW_X_TEXTRESOURCE, derived from BExTable</summary>
<System.Serializable()> Public Class [RSZW_X_TEXTRESOURCETable]
	Inherits BExTable
		''' <summary>
		''' Identical in shape to RSZW_X_TEXTTable; only the row type differs, and rows of one table
		''' type cannot be passed to the other's typed members.
		''' </summary>
		Public Function [GetElementType]() As System.Type
			Return GetType(RSZW_X_TEXTRESOURCE)
		End Function
		Public Function [CreateNewRow]() As Object
			Return New RSZW_X_TEXTRESOURCE()
		End Function
		Default Public Property [Item](ByVal index As Integer) As RSZW_X_TEXTRESOURCE
			Get
				Return DirectCast(List(index), RSZW_X_TEXTRESOURCE)
			End Get
			Set
				List(index) = value
			End Set
		End Property
		Public Function [Add](ByVal value As RSZW_X_TEXTRESOURCE) As Integer
			Return List.Add(value)
		End Function
		Public Sub [Insert](ByVal index As Integer, ByVal value As RSZW_X_TEXTRESOURCE)
            List.Insert(index, value)
        End Sub
        Public Function [IndexOf](ByVal value As RSZW_X_TEXTRESOURCE) As Integer
            Return List.IndexOf(value)
        End Function
        Public Function [Contains](ByVal value As RSZW_X_TEXTRESOURCE) As Boolean
            Return List.Contains(value)
        End Function
        Public Sub [Remove](ByVal value As RSZW_X_TEXTRESOURCE)
            List.Remove(value)
        End Sub
        Public Sub [CopyTo](ByVal array As RSZW_X_TEXTRESOURCE(), ByVal index As Integer)
            List.CopyTo(array, index)
        End Sub
End Class
''' <summary>
''' Row holding a single byte array. XmlSerializer writes a Byte() property as base64 text, so the
''' XML carries the bytes encoded, not as readable characters.
''' </summary>
<System.Serializable()> Public Class [RSZW_BLOBDATA]
	Private _LINE() As Byte
	''' <summary>
	''' The setter stores the array reference itself, so later changes made to that array by the
	''' caller are visible through this row, and the getter hands out the same array.
	''' </summary>
	<System.Xml.Serialization.XmlElement("LINE", Form:=Schema.XmlSchemaForm.Unqualified)>  Public Property [LINE]() As Byte()
    Get
        Return [_LINE]
    End Get
    Set
        [_LINE] = value
    End Set
End Property
End Class
''' <summary>Table with line type RSZW_BLOBDATA, derived from BExTable</summary>
<System.Serializable()> Public Class [RSZW_T_BLOBDATA]
	Inherits BExTable
    ''' <summary>
    ''' Table of byte rows; it adds nothing beyond typed access, so any meaning of row order or
    ''' per-row length lies with the code that fills and reads it.
    ''' </summary>
    Public Function [GetElementType]() As System.Type
        Return GetType(RSZW_BLOBDATA)
    End Function
    Public Function [CreateNewRow]() As Object
        Return New RSZW_BLOBDATA()
    End Function
    Default Public Property [Item](ByVal index As Integer) As RSZW_BLOBDATA
        Get
            Return DirectCast(List(index), RSZW_BLOBDATA)
        End Get
        Set
            List(index) = value
        End Set
    End Property
    Public Function [Add](ByVal value As RSZW_BLOBDATA) As Integer
        Return List.Add(value)
    End Function
    Public Sub [Insert](ByVal index As Integer, ByVal value As RSZW_BLOBDATA)
        List.Insert(index, value)
    End Sub
    Public Function [IndexOf](ByVal value As RSZW_BLOBDATA) As Integer
        Return List.IndexOf(value)
    End Function
    Public Function [Contains](ByVal value As RSZW_BLOBDATA) As Boolean
        Return List.Contains(value)
    End Function
    Public Sub [Remove](ByVal value As RSZW_BLOBDATA)
        List.Remove(value)
    End Sub
    Public Sub [CopyTo](ByVal array As RSZW_BLOBDATA(), ByVal index As Integer)
        List.CopyTo(array, index)
    End Sub
End Class
''' <summary>
''' The attribute sits on its own line joined by the line continuation character, which applies it
''' to the property exactly as if it were written on the same line.
''' </summary>
<System.Serializable()> Public Class [RSZWMD_X_MIME]
	''' <summary>resource file name</summary>
	Private _NAME As String

<System.Xml.Serialization.XmlElement("NAME", Form:=Schema.XmlSchemaForm.Unqualified)> _
Public Property [NAME]() As String
	Get
		Return [_NAME]
	End Get
	Set
		[_NAME] = value
	End Set
End Property

	''' <summary>resource type</summary>
	Private _MIMETYPE As String

<System.Xml.Serialization.XmlElement("MIMETYPE", Form:=Schema.XmlSchemaForm.Unqualified)> _
Public Property [MIMETYPE]() As String
	Get
		Return [_MIMETYPE]
	End Get
	Set
		[_MIMETYPE] = value
	End Set
End Property

	''' <summary>length in bytes</summary>
	Private _LENGTH As Integer

''' <summary>
''' The byte length is kept only as a stored number; nothing in this class checks it against any
''' actual content.
''' </summary>
<System.Xml.Serialization.XmlElement("LENGTH", Form:=Schema.XmlSchemaForm.Unqualified)> _
Public Property [LENGTH]() As Integer
	Get
		Return [_LENGTH]
	End Get
	Set
		[_LENGTH] = value
	End Set
End Property

End Class
''' <summary>Table with line type RSZWMD_X_MIME, derived from BExTable</summary>
<System.Serializable()> Public Class [RSZWMD_TX_MIME]
	Inherits BExTable
            ''' <summary>
            ''' Same typed wrapper as the other tables, bound to RSZWMD_X_MIME, so every member's
            ''' cast and parameter type must stay in step with that row class.
            ''' </summary>
            Public Function [GetElementType]() As System.Type
                Return GetType(RSZWMD_X_MIME)
            End Function
            Public Function [CreateNewRow]() As Object
                Return New RSZWMD_X_MIME()
            End Function
            Default Public Property [Item](ByVal index As Integer) As RSZWMD_X_MIME
                Get
                    Return DirectCast(List(index), RSZWMD_X_MIME)
                End Get
                Set
                    List(index) = value
                End Set
            End Property
            Public Function [Add](ByVal value As RSZWMD_X_MIME) As Integer
                Return List.Add(value)
            End Function
            Public Sub [Insert](ByVal index As Integer, ByVal value As RSZWMD_X_MIME)
            List.Insert(index, value)
        End Sub
        Public Function [IndexOf](ByVal value As RSZWMD_X_MIME) As Integer
            Return List.IndexOf(value)
        End Function
        Public Function [Contains](ByVal value As RSZWMD_X_MIME) As Boolean
            Return List.Contains(value)
        End Function
        Public Sub [Remove](ByVal value As RSZWMD_X_MIME)
            List.Remove(value)
        End Sub
        Public Sub [CopyTo](ByVal array As RSZWMD_X_MIME(), ByVal index As Integer)
            List.CopyTo(array, index)
        End Sub
End Class
''' <summary>Entities for the Item Parameter Structure</summary>
<System.Serializable()> Public Class [RSZWMD_X_ITEMPARAM]
	''' <summary>Namespace Prefix</summary>
	Private _NAMESPACEPREFIX As String

''' <summary>
''' Most of the seventeen values in this row are strings, including flags and limits, so callers
''' must interpret their text themselves. Only DISPLAYORDER is numeric.
''' </summary>
<System.Xml.Serialization.XmlElement("NAMESPACEPREFIX", Form:=Schema.XmlSchemaForm.Unqualified)>  Public Property [NAMESPACEPREFIX]() As String
	Get
		Return [_NAMESPACEPREFIX]
	End Get
	Set
		[_NAMESPACEPREFIX] = value
	End Set
End Property

	''' <summary>Web Item Name</summary>
	Private _MDITEMNAME As String

<System.Xml.Serialization.XmlElement("MDITEMNAME", Form:=Schema.XmlSchemaForm.Unqualified)>  Public Property [MDITEMNAME]() As String
	Get
		Return [_MDITEMNAME]
	End Get
	Set
		[_MDITEMNAME] = value
	End Set
End Property

	''' <summary>Version</summary>
	Private _VERSION As String

<System.Xml.Serialization.XmlElement("VERSION", Form:=Schema.XmlSchemaForm.Unqualified)>  Public Property [VERSION]() As String
	Get
		Return [_VERSION]
	End Get
	Set
		[_VERSION] = value
	End Set
End Property

	''' <summary>Name of Parameter</summary>
	Private _PARAMNAME As String

<System.Xml.Serialization.XmlElement("PARAMNAME", Form:=Schema.XmlSchemaForm.Unqualified)>  Public Property [PARAMNAME]() As String
	Get
		Return [_PARAMNAME]
	End Get
	Set
		[_PARAMNAME] = value
	End Set
End Property

	''' <summary>Mandatory Parameter</summary>
	Private _MANDATORY As String

''' <summary>
''' The mandatory marker is stored as raw text, not as a Boolean, so any test of it compares strings
''' and depends on the exact characters the XML supplies.
''' </summary>
<System.Xml.Serialization.XmlElement("MANDATORY", Form:=Schema.XmlSchemaForm.Unqualified)>  Public Property [MANDATORY]() As String
	Get
		Return [_MANDATORY]
	End Get
	Set
		[_MANDATORY] = value
	End Set
End Property

	''' <summary>Display Order</summary>
	Private _DISPLAYORDER As Integer

''' <summary>
''' As an Integer this reads as 0 when absent, so sorting parameters by it places unset entries
''' first and leaves ties between them in no order decided by this class.
''' </summary>
<System.Xml.Serialization.XmlElement("DISPLAYORDER", Form:=Schema.XmlSchemaForm.Unqualified)>  Public Property [DISPLAYORDER]() As Integer
	Get
		Return [_DISPLAYORDER]
	End Get
	Set
		[_DISPLAYORDER] = value
	End Set
End Property

	''' <summary>Parameter Type</summary>
	Private _PARAMTYPE As String

<System.Xml.Serialization.XmlElement("PARAMTYPE", Form:=Schema.XmlSchemaForm.Unqualified)>  Public Property [PARAMTYPE]() As String
	Get
		Return [_PARAMTYPE]
	End Get
	Set
		[_PARAMTYPE] = value
	End Set
End Property

	''' <summary>Parameter Category</summary>
	Private _PARAMCAT As String

<System.Xml.Serialization.XmlElement("PARAMCAT", Form:=Schema.XmlSchemaForm.Unqualified)>  Public Property [PARAMCAT]() As String
	Get
		Return [_PARAMCAT]
	End Get
	Set
		[_PARAMCAT] = value
	End Set
End Property

	''' <summary>Maximum Length for CHAR Parameters</summary>
	Private _CHR_MAX_LEN As String

''' <summary>
''' Although it describes a length, this value is a String, so using it as a number needs a parse
''' that can fail on empty or non-numeric text.
''' </summary>
<System.Xml.Serialization.XmlElement("CHR_MAX_LEN", Form:=Schema.XmlSchemaForm.Unqualified)>  Public Property [CHR_MAX_LEN]() As String
	Get
		Return [_CHR_MAX_LEN]
	End Get
	Set
		[_CHR_MAX_LEN] = value
	End Set
End Property

	''' <summary>Type for Possible Entries</summary>
	Private _F4TYPE As String

<System.Xml.Serialization.XmlElement("F4TYPE", Form:=Schema.XmlSchemaForm.Unqualified)>  Public Property [F4TYPE]() As String
	Get
		Return [_F4TYPE]
	End Get
	Set
		[_F4TYPE] = value
	End Set
End Property

	''' <summary>Domain for Possible Entries</summary>
	Private _F4DOMAIN As String

<System.Xml.Serialization.XmlElement("F4DOMAIN", Form:=Schema.XmlSchemaForm.Unqualified)>  Public Property [F4DOMAIN]() As String
	Get
		Return [_F4DOMAIN]
	End Get
	Set
		[_F4DOMAIN] = value
	End Set
End Property

	''' <summary>Online Help Object Name</summary>
	Private _F1HELP As String

<System.Xml.Serialization.XmlElement("F1HELP", Form:=Schema.XmlSchemaForm.Unqualified)>  Public Property [F1HELP]() As String
	Get
		Return [_F1HELP]
	End Get
	Set
		[_F1HELP] = value
	End Set
End Property

	''' <summary>Open Document Data Type</summary>
	Private _OD_TYPE As String

<System.Xml.Serialization.XmlElement("OD_TYPE", Form:=Schema.XmlSchemaForm.Unqualified)>  Public Property [OD_TYPE]() As String
	Get
		Return [_OD_TYPE]
	End Get
	Set
		[_OD_TYPE] = value
	End Set
End Property

	''' <summary>Field 'noroot' in Initialize Interface</summary>
	Private _NOROOT As String

<System.Xml.Serialization.XmlElement("NOROOT", Form:=Schema.XmlSchemaForm.Unqualified)>  Public Property [NOROOT]() As String
	Get
		Return [_NOROOT]
	End Get
	Set
		[_NOROOT] = value
	End Set
End Property

	''' <summary>VALUE for Fixed Values Query</summary>
	Private _VALUE As String

''' <summary>
''' Shares the element name VALUE with RSWEBPUB_S_PARAMETER, but the two classes are distinct and
''' their rows are not interchangeable in the typed tables.
''' </summary>
<System.Xml.Serialization.XmlElement("VALUE", Form:=Schema.XmlSchemaForm.Unqualified)>  Public Property [VALUE]() As String
	Get
		Return [_VALUE]
	End Get
	Set
		[_VALUE] = value
	End Set
End Property

	''' <summary>Parameter Group Identifier or object type</summary>
	Private _GROUPNAME As String

''' <summary>
''' Unlike most fields in this class, this one holds either of two kinds of value, and this class
''' gives no marker of which one is present.
''' </summary>
<System.Xml.Serialization.XmlElement("GROUPNAME", Form:=Schema.XmlSchemaForm.Unqualified)>  Public Property [GROUPNAME]() As String
	Get
		Return [_GROUPNAME]
	End Get
	Set
		[_GROUPNAME] = value
	End Set
End Property

	''' <summary>Label Captions for Generic Labels</summary>
	Private _CAPTION As String

<System.Xml.Serialization.XmlElement("CAPTION", Form:=Schema.XmlSchemaForm.Unqualified)>  Public Property [CAPTION]() As String
	Get
		Return [_CAPTION]
	End Get
	Set
		[_CAPTION] = value
	End Set
End Property

	''' <summary>Description Text of Parameter</summary>
	Private _DESCRIPTION As String

<System.Xml.Serialization.XmlElement("DESCRIPTION", Form:=Schema.XmlSchemaForm.Unqualified)>  Public Property [DESCRIPTION]() As String
	Get
		Return [_DESCRIPTION]
	End Get
	Set
		[_DESCRIPTION] = value
	End Set
End Property

End Class
''' <summary>
''' Row pairing a parameter identifier and its value with an integer counter; the attributes are
''' written with line continuations and have the same effect as the single-line form used elsewhere.
''' </summary>
<System.Serializable()> Public Class [RSWEBPUB_S_PARAMETER]
	''' <summary>Parameter ID</summary>
	Private _PARAMETER As String

<System.Xml.Serialization.XmlElement("PARAMETER", Form:=Schema.XmlSchemaForm.Unqualified)> _
Public Property [PARAMETER]() As String
	Get
		Return [_PARAMETER]
	End Get
	Set
		[_PARAMETER] = value
	End Set
End Property

	''' <summary>Parameter Value</summary>
	Private _VALUE As String

<System.Xml.Serialization.XmlElement("VALUE", Form:=Schema.XmlSchemaForm.Unqualified)> _
Public Property [VALUE]() As String
	Get
		Return [_VALUE]
	End Get
	Set
		[_VALUE] = value
	End Set
End Property

	''' <summary>Current Number of Consecutive Use</summary>
	Private _INDEX As Integer

''' <summary>
''' Reads as 0 when the INDEX element is absent, so a first use numbered 0 and a missing counter
''' look the same.
''' </summary>
<System.Xml.Serialization.XmlElement("INDEX", Form:=Schema.XmlSchemaForm.Unqualified)> _
Public Property [INDEX]() As Integer
	Get
		Return [_INDEX]
	End Get
	Set
		[_INDEX] = value
	End Set
End Property

End Class
''' <summary>Table with line type RSWEBPUB_S_PARAMETER, derived from BExTable</summary>
<System.Serializable()> Public Class [RSWEBPUB_T_PARAMETER]
	Inherits BExTable
		''' <summary>
		''' Table of parameter rows; the same parameter identifier may appear in several rows, as
		''' nothing here enforces uniqueness, and INDEX is the only field that can tell such rows
		''' apart.
		''' </summary>
		Public Function [GetElementType]() As System.Type
			Return GetType(RSWEBPUB_S_PARAMETER)
		End Function
		Public Function [CreateNewRow]() As Object
			Return New RSWEBPUB_S_PARAMETER()
		End Function
		Default Public Property [Item](ByVal index As Integer) As RSWEBPUB_S_PARAMETER
			Get
				Return DirectCast(List(index), RSWEBPUB_S_PARAMETER)
			End Get
			Set
				List(index) = value
			End Set
		End Property
		Public Function [Add](ByVal value As RSWEBPUB_S_PARAMETER) As Integer
			Return List.Add(value)
		End Function
		Public Sub [Insert](ByVal index As Integer, ByVal value As RSWEBPUB_S_PARAMETER)
            List.Insert(index, value)
        End Sub
        Public Function [IndexOf](ByVal value As RSWEBPUB_S_PARAMETER) As Integer
            Return List.IndexOf(value)
        End Function
        Public Function [Contains](ByVal value As RSWEBPUB_S_PARAMETER) As Boolean
            Return List.Contains(value)
        End Function
        Public Sub [Remove](ByVal value As RSWEBPUB_S_PARAMETER)
            List.Remove(value)
        End Sub
        Public Sub [CopyTo](ByVal array As RSWEBPUB_S_PARAMETER(), ByVal index As Integer)
            List.CopyTo(array, index)
        End Sub
End Class
''' <summary>
''' Two-field row with the same CHAVL and TEXT element names as RRXW1_FIXVAL, minus DOMAIN, so the
''' text-pair part of XML is shaped alike for both.
''' </summary>
<System.Serializable()> Public Class [RSWEBPUB_S_ATR_F4]
	''' <summary>VALUE for Fixed Values Query</summary>
	Private _CHAVL As String

<System.Xml.Serialization.XmlElement("CHAVL", Form:=Schema.XmlSchemaForm.Unqualified)>  Public Property [CHAVL]() As String
	Get
		Return [_CHAVL]
	End Get
	Set
		[_CHAVL] = value
	End Set
End Property

	''' <summary>Shorttext</summary>
	Private _TEXT As String

<System.Xml.Serialization.XmlElement("TEXT", Form:=Schema.XmlSchemaForm.Unqualified)>  Public Property [TEXT]() As String
	Get
		Return [_TEXT]
	End Get
	Set
		[_TEXT] = value
	End Set
End Property

End Class
''' <summary>Table with line type RSWEBPUB_S_ATR_F4, derived from BExTable</summary>
<System.Serializable()> Public Class [RSWEBPUB_T_ATR_F4]
	Inherits BExTable
    ''' <summary>
    ''' Typed access for RSWEBPUB_S_ATR_F4 rows; the inherited List is what actually stores them.
    ''' </summary>
    Public Function [GetElementType]() As System.Type
        Return GetType(RSWEBPUB_S_ATR_F4)
    End Function
    Public Function [CreateNewRow]() As Object
        Return New RSWEBPUB_S_ATR_F4()
    End Function
    Default Public Property [Item](ByVal index As Integer) As RSWEBPUB_S_ATR_F4
        Get
            Return DirectCast(List(index), RSWEBPUB_S_ATR_F4)
        End Get
        Set
            List(index) = value
        End Set
    End Property
    Public Function [Add](ByVal value As RSWEBPUB_S_ATR_F4) As Integer
        Return List.Add(value)
    End Function
    Public Sub [Insert](ByVal index As Integer, ByVal value As RSWEBPUB_S_ATR_F4)
        List.Insert(index, value)
    End Sub
    Public Function [IndexOf](ByVal value As RSWEBPUB_S_ATR_F4) As Integer
        Return List.IndexOf(value)
    End Function
    Public Function [Contains](ByVal value As RSWEBPUB_S_ATR_F4) As Boolean
        Return List.Contains(value)
    End Function
    Public Sub [Remove](ByVal value As RSWEBPUB_S_ATR_F4)
        List.Remove(value)
    End Sub
    Public Sub [CopyTo](ByVal array As RSWEBPUB_S_ATR_F4(), ByVal index As Integer)
        List.CopyTo(array, index)
    End Sub
End Class
''' <summary>
''' Unlike the other row classes, none of these attributes sets Form, so the element form is left to
''' the serializer default rather than forced to unqualified.
''' </summary>
<System.Serializable()> Public Class [RSBEXTR_S_TLOGO_TRANS]
	''' <summary>LogicalKey (object type + object name)</summary>
	Private _TLOGO As String

''' <summary>
''' Every field in this row, including the yes-or-no style markers further down, is a String, so no
''' conversion happens on read or write.
''' </summary>
<System.Xml.Serialization.XmlElement("TLOGO")> _
Public Property [TLOGO]() As String
	Get
		Return [_TLOGO]
	End Get
	Set
		[_TLOGO] = value
	End Set
End Property

	''' <summary>Object Name in Object Directory Entry</summary>
	Private _OBJNM As String

<System.Xml.Serialization.XmlElement("OBJNM")> _
Public Property [OBJNM]() As String
	Get
		Return [_OBJNM]
	End Get
	Set
		[_OBJNM] = value
	End Set
End Property

	''' <summary>Target system</summary>
	Private _TARGET As String

<System.Xml.Serialization.XmlElement("TARGET")> _
Public Property [TARGET]() As String
	Get
		Return [_TARGET]
	End Get
	Set
		[_TARGET] = value
	End Set
End Property

	''' <summary>Package</summary>
	Private _DEVCLASS As String

<System.Xml.Serialization.XmlElement("DEVCLASS")> _
Public Property [DEVCLASS]() As String
	Get
		Return [_DEVCLASS]
	End Get
	Set
		[_DEVCLASS] = value
	End Set
End Property

	''' <summary>Request/Task</summary>
	Private _TRKORR As String

<System.Xml.Serialization.XmlElement("TRKORR")> _
Public Property [TRKORR]() As String
	Get
		Return [_TRKORR]
	End Get
	Set
		[_TRKORR] = value
	End Set
End Property

	''' <summary>Main Object</summary>
	Private _MAIN_OBJ As String

''' <summary>
''' The XML element name here is spelled differently from the property name, so XML must use this
''' exact element name; aligning it with the property name would stop existing data from mapping to
''' this field.
''' </summary>
<System.Xml.Serialization.XmlElement("MAIN_--5fOBJ")> _
Public Property [MAIN_OBJ]() As String
	Get
		Return [_MAIN_OBJ]
	End Get
	Set
		[_MAIN_OBJ] = value
	End Set
End Property

	''' <summary>Only Display Object</summary>
	Private _DISPLAY_ONLY As String

''' <summary>
''' Follows the same naming pattern as MAIN_OBJ: the element string, not the property name, decides
''' what the serializer matches.
''' </summary>
<System.Xml.Serialization.XmlElement("DISPLAY_--5fONLY")> _
Public Property [DISPLAY_ONLY]() As String
	Get
		Return [_DISPLAY_ONLY]
	End Get
	Set
		[_DISPLAY_ONLY] = value
	End Set
End Property

	''' <summary>Object is maintainable in Eclipse</summary>
	Private _MAINTAINABLE As String

<System.Xml.Serialization.XmlElement("MAINTAINABLE")> _
Public Property [MAINTAINABLE]() As String
	Get
		Return [_MAINTAINABLE]
	End Get
	Set
		[_MAINTAINABLE] = value
	End Set
End Property

	''' <summary>Package required for creating the object</summary>
	Private _PACKAGE_REQUIRED As String

''' <summary>
''' Another field whose element name differs from its property name; keep the attribute string
''' unchanged when renaming the property.
''' </summary>
<System.Xml.Serialization.XmlElement("PACKAGE_--5fREQUIRED")> _
Public Property [PACKAGE_REQUIRED]() As String
	Get
		Return [_PACKAGE_REQUIRED]
	End Get
	Set
		[_PACKAGE_REQUIRED] = value
	End Set
End Property

	''' <summary>Transport request required when creating the object</summary>
	Private _REQUEST_REQUIRED As String

''' <summary>
''' Last of the differently spelled element names in this class; a mismatch here leaves the field
''' Nothing after deserialization without raising an error.
''' </summary>
<System.Xml.Serialization.XmlElement("REQUEST_--5fREQUIRED")> _
Public Property [REQUEST_REQUIRED]() As String
	Get
		Return [_REQUEST_REQUIRED]
	End Get
	Set
		[_REQUEST_REQUIRED] = value
	End Set
End Property

End Class
''' <summary>Table with line type RSBEXTR_S_TLOGO_TRANS, derived from BExTable</summary>
<System.Serializable()> Public Class [RSBEXTR_T_TLOGO_TRANS]
	Inherits BExTable
    ''' <summary>
    ''' Table of object rows; duplicates and rows with every field Nothing are accepted, since
    ''' nothing here inspects the values.
    ''' </summary>
    Public Function [GetElementType]() As System.Type
        Return GetType(RSBEXTR_S_TLOGO_TRANS)
    End Function
    Public Function [CreateNewRow]() As Object
        Return New RSBEXTR_S_TLOGO_TRANS()
    End Function
    Default Public Property [Item](ByVal index As Integer) As RSBEXTR_S_TLOGO_TRANS
        Get
            Return DirectCast(List(index), RSBEXTR_S_TLOGO_TRANS)
        End Get
        Set
            List(index) = value
        End Set
    End Property
    Public Function [Add](ByVal value As RSBEXTR_S_TLOGO_TRANS) As Integer
        Return List.Add(value)
    End Function
    Public Sub [Insert](ByVal index As Integer, ByVal value As RSBEXTR_S_TLOGO_TRANS)
        List.Insert(index, value)
    End Sub
    Public Function [IndexOf](ByVal value As RSBEXTR_S_TLOGO_TRANS) As Integer
        Return List.IndexOf(value)
    End Function
    Public Function [Contains](ByVal value As RSBEXTR_S_TLOGO_TRANS) As Boolean
        Return List.Contains(value)
    End Function
    Public Sub [Remove](ByVal value As RSBEXTR_S_TLOGO_TRANS)
        List.Remove(value)
    End Sub
    Public Sub [CopyTo](ByVal array As RSBEXTR_S_TLOGO_TRANS(), ByVal index As Integer)
        List.CopyTo(array, index)
    End Sub
End Class
''' <summary>
''' Byte-array row of the same shape and element name as RSZW_BLOBDATA, but a separate type; no
''' table class for it is declared in this file.
''' </summary>
<System.Serializable()> Public Class [SDOKCNTBIN]
	Private _LINE() As Byte
	<System.Xml.Serialization.XmlElement("LINE", Form:=Schema.XmlSchemaForm.Unqualified)>  Public Property [LINE]() As Byte()
    Get
        Return [_LINE]
    End Get
    Set
        [_LINE] = value
    End Set
End Property
End Class
''' <summary>
''' Third byte-array row with the LINE element; the array length is whatever the caller sets, as
''' neither getter nor setter checks or pads it.
''' </summary>
<System.Serializable()> Public Class [TBL4096]
	Private _LINE() As Byte
	<System.Xml.Serialization.XmlElement("LINE", Form:=Schema.XmlSchemaForm.Unqualified)>  Public Property [LINE]() As Byte()
    Get
        Return [_LINE]
    End Get
    Set
        [_LINE] = value
    End Set
End Property
End Class
''' <summary>Table with line type TBL4096, derived from BExTable</summary>
<System.Serializable()> Public Class [TBL4096Table]
	Inherits BExTable
    ''' <summary>
    ''' Typed access for TBL4096 rows, following the same pattern as the other table classes.
    ''' </summary>
    Public Function [GetElementType]() As System.Type
        Return GetType(TBL4096)
    End Function
    Public Function [CreateNewRow]() As Object
        Return New TBL4096()
    End Function
    Default Public Property [Item](ByVal index As Integer) As TBL4096
        Get
            Return DirectCast(List(index), TBL4096)
        End Get
        Set
            List(index) = value
        End Set
    End Property
    Public Function [Add](ByVal value As TBL4096) As Integer
        Return List.Add(value)
    End Function
    Public Sub [Insert](ByVal index As Integer, ByVal value As TBL4096)
        List.Insert(index, value)
    End Sub
    Public Function [IndexOf](ByVal value As TBL4096) As Integer
        Return List.IndexOf(value)
    End Function
    Public Function [Contains](ByVal value As TBL4096) As Boolean
        Return List.Contains(value)
    End Function
    Public Sub [Remove](ByVal value As TBL4096)
        List.Remove(value)
    End Sub
    Public Sub [CopyTo](ByVal array As TBL4096(), ByVal index As Integer)
        List.CopyTo(array, index)
    End Sub
End Class
''' <summary>
''' Same LINE element name as the byte rows, but typed as String, so the XML carries plain text
''' rather than base64 and the two kinds of row cannot share data directly.
''' </summary>
<System.Serializable()> Public Class [W3HTML]
	Private _LINE As String
	<System.Xml.Serialization.XmlElement("LINE", Form:=Schema.XmlSchemaForm.Unqualified)>  Public Property [LINE]() As String
    Get
        Return [_LINE]
    End Get
    Set
        [_LINE] = value
    End Set
End Property
End Class
''' <summary>Table with line type W3HTML, derived from BExTable</summary>
<System.Serializable()> Public Class [RRXW3THTML]
	Inherits BExTable
    ''' <summary>
    ''' Table of text lines; joining the lines back into one text is left to callers, since this
    ''' class only stores them in order.
    ''' </summary>
    Public Function [GetElementType]() As System.Type
        Return GetType(W3HTML)
    End Function
    Public Function [CreateNewRow]() As Object
        Return New W3HTML()
    End Function
    Default Public Property [Item](ByVal index As Integer) As W3HTML
        Get
            Return DirectCast(List(index), W3HTML)
        End Get
        Set
            List(index) = value
        End Set
    End Property
    Public Function [Add](ByVal value As W3HTML) As Integer
        Return List.Add(value)
    End Function
    Public Sub [Insert](ByVal index As Integer, ByVal value As W3HTML)
        List.Insert(index, value)
    End Sub
    Public Function [IndexOf](ByVal value As W3HTML) As Integer
        Return List.IndexOf(value)
    End Function
    Public Function [Contains](ByVal value As W3HTML) As Boolean
        Return List.Contains(value)
    End Function
    Public Sub [Remove](ByVal value As W3HTML)
        List.Remove(value)
    End Sub
    Public Sub [CopyTo](ByVal array As W3HTML(), ByVal index As Integer)
        List.CopyTo(array, index)
    End Sub
End Class
''' <summary>Table with line type RRXW1_FIXVAL, derived from BExTable</summary>
<System.Serializable()> Public Class [RRXW1_FIXVALTable]
	Inherits BExTable
        ''' <summary>
        ''' This table is declared before its row class, which Visual Basic allows because type
        ''' references resolve across the whole namespace regardless of order.
        ''' </summary>
        Public Function [GetElementType]() As System.Type
            Return GetType(RRXW1_FIXVAL)
        End Function
        Public Function [CreateNewRow]() As Object
            Return New RRXW1_FIXVAL()
        End Function
        Default Public Property [Item](ByVal index As Integer) As RRXW1_FIXVAL
            Get
                Return DirectCast(List(index), RRXW1_FIXVAL)
            End Get
            Set
                List(index) = value
            End Set
        End Property
        Public Function [Add](ByVal value As RRXW1_FIXVAL) As Integer
            Return List.Add(value)
        End Function
        Public Sub [Insert](ByVal index As Integer, ByVal value As RRXW1_FIXVAL)
        List.Insert(index, value)
    End Sub
    Public Function [IndexOf](ByVal value As RRXW1_FIXVAL) As Integer
        Return List.IndexOf(value)
    End Function
    Public Function [Contains](ByVal value As RRXW1_FIXVAL) As Boolean
        Return List.Contains(value)
    End Function
    Public Sub [Remove](ByVal value As RRXW1_FIXVAL)
        List.Remove(value)
    End Sub
    Public Sub [CopyTo](ByVal array As RRXW1_FIXVAL(), ByVal index As Integer)
        List.CopyTo(array, index)
    End Sub
End Class
''' <summary>
''' Row of a domain name, a value and its text; the same value may appear under different domains,
''' and nothing here checks pairs for uniqueness.
''' </summary>
<System.Serializable()> Public Class [RRXW1_FIXVAL]
	''' <summary>Domain name</summary>
	Private _DOMAIN As String

<System.Xml.Serialization.XmlElement("DOMAIN", Form:=Schema.XmlSchemaForm.Unqualified)>  Public Property [DOMAIN]() As String
	Get
		Return [_DOMAIN]
	End Get
	Set
		[_DOMAIN] = value
	End Set
End Property

	''' <summary>VALUE for Fixed Values Query</summary>
	Private _CHAVL As String

<System.Xml.Serialization.XmlElement("CHAVL", Form:=Schema.XmlSchemaForm.Unqualified)>  Public Property [CHAVL]() As String
	Get
		Return [_CHAVL]
	End Get
	Set
		[_CHAVL] = value
	End Set
End Property

	''' <summary>Description</summary>
	Private _TEXT As String

<System.Xml.Serialization.XmlElement("TEXT", Form:=Schema.XmlSchemaForm.Unqualified)>  Public Property [TEXT]() As String
	Get
		Return [_TEXT]
	End Get
	Set
		[_TEXT] = value
	End Set
End Property

End Class
''' <summary>
''' Message row with a numeric context identifier, type, class, number, four variables and a text;
''' all but the identifier are strings kept exactly as received.
''' </summary>
<System.Serializable()> Public Class [BICS_PROV_MESSAGE]
	''' <summary>
	''' The only field in this class without a summary; as an Integer it reads as 0 when the element
	''' is missing.
	''' </summary>
	Private _CONTEXT_ID As Integer

<System.Xml.Serialization.XmlElement("CONTEXT_ID", Form:=Schema.XmlSchemaForm.Unqualified)>  Public Property [CONTEXT_ID]() As Integer
	Get
		Return [_CONTEXT_ID]
	End Get
	Set
		[_CONTEXT_ID] = value
	End Set
End Property

	''' <summary>Message Type (A, E, W, I, S)</summary>
	Private _MSGTY As String

''' <summary>
''' The type is a free string; the letters listed in its summary are not enforced, so any text,
''' including Nothing, is stored as given.
''' </summary>
<System.Xml.Serialization.XmlElement("MSGTY", Form:=Schema.XmlSchemaForm.Unqualified)>  Public Property [MSGTY]() As String
	Get
		Return [_MSGTY]
	End Get
	Set
		[_MSGTY] = value
	End Set
End Property

	''' <summary>Message Class</summary>
	Private _MSGID As String

<System.Xml.Serialization.XmlElement("MSGID", Form:=Schema.XmlSchemaForm.Unqualified)>  Public Property [MSGID]() As String
	Get
		Return [_MSGID]
	End Get
	Set
		[_MSGID] = value
	End Set
End Property

	''' <summary>Message Number</summary>
	Private _MSGNO As String

<System.Xml.Serialization.XmlElement("MSGNO", Form:=Schema.XmlSchemaForm.Unqualified)>  Public Property [MSGNO]() As String
	Get
		Return [_MSGNO]
	End Get
	Set
		[_MSGNO] = value
	End Set
End Property

	''' <summary>Message Variable</summary>
	Private _MSGV1 As String

''' <summary>
''' The four variables are separate fields, not an array, each mapped to its own element, so a
''' missing element leaves only that variable as Nothing.
''' </summary>
<System.Xml.Serialization.XmlElement("MSGV1", Form:=Schema.XmlSchemaForm.Unqualified)>  Public Property [MSGV1]() As String
	Get
		Return [_MSGV1]
	End Get
	Set
		[_MSGV1] = value
	End Set
End Property

	''' <summary>Message Variable</summary>
	Private _MSGV2 As String

<System.Xml.Serialization.XmlElement("MSGV2", Form:=Schema.XmlSchemaForm.Unqualified)>  Public Property [MSGV2]() As String
	Get
		Return [_MSGV2]
	End Get
	Set
		[_MSGV2] = value
	End Set
End Property

	''' <summary>Message Variable</summary>
	Private _MSGV3 As String

<System.Xml.Serialization.XmlElement("MSGV3", Form:=Schema.XmlSchemaForm.Unqualified)>  Public Property [MSGV3]() As String
	Get
		Return [_MSGV3]
	End Get
	Set
		[_MSGV3] = value
	End Set
End Property

	''' <summary>Message Variable</summary>
	Private _MSGV4 As String

<System.Xml.Serialization.XmlElement("MSGV4", Form:=Schema.XmlSchemaForm.Unqualified)>  Public Property [MSGV4]() As String
	Get
		Return [_MSGV4]
	End Get
	Set
		[_MSGV4] = value
	End Set
End Property

	''' <summary>Text of Error Message</summary>
	Private _TEXT As String

''' <summary>
''' Holds the message text as delivered; nothing in this class builds it from the class, number or
''' variables.
''' </summary>
<System.Xml.Serialization.XmlElement("TEXT", Form:=Schema.XmlSchemaForm.Unqualified)>  Public Property [TEXT]() As String
	Get
		Return [_TEXT]
	End Get
	Set
		[_TEXT] = value
	End Set
End Property

End Class
''' <summary>Table with line type BICS_PROV_MESSAGE, derived from BExTable</summary>
<System.Serializable()> Public Class [BICS_PROV_T_MESSAGE]
	Inherits BExTable
    ''' <summary>
    ''' Typed table for message rows, built on the same BExTable pattern as every other table in
    ''' this file.
    ''' </summary>
    Public Function [GetElementType]() As System.Type
        Return GetType(BICS_PROV_MESSAGE)
    End Function
    Public Function [CreateNewRow]() As Object
        Return New BICS_PROV_MESSAGE()
    End Function
    ''' <summary>
    ''' Same cast behavior as the other Item properties: a foreign object put into List makes the
    ''' getter throw InvalidCastException.
    ''' </summary>
    Default Public Property [Item](ByVal index As Integer) As BICS_PROV_MESSAGE
        Get
            Return DirectCast(List(index), BICS_PROV_MESSAGE)
        End Get
        Set
            List(index) = value
        End Set
    End Property
    Public Function [Add](ByVal value As BICS_PROV_MESSAGE) As Integer
        Return List.Add(value)
    End Function
    Public Sub [Insert](ByVal index As Integer, ByVal value As BICS_PROV_MESSAGE)
        List.Insert(index, value)
    End Sub
    Public Function [IndexOf](ByVal value As BICS_PROV_MESSAGE) As Integer
        Return List.IndexOf(value)
    End Function
    Public Function [Contains](ByVal value As BICS_PROV_MESSAGE) As Boolean
        Return List.Contains(value)
    End Function
    Public Sub [Remove](ByVal value As BICS_PROV_MESSAGE)
        List.Remove(value)
    End Sub
    ''' <summary>
    ''' Copies message rows in table order starting at the given array slot, with the same room
    ''' requirement as the other CopyTo members.
    ''' </summary>
    Public Sub [CopyTo](ByVal array As BICS_PROV_MESSAGE(), ByVal index As Integer)
        List.CopyTo(array, index)
    End Sub
End Class
End Namespace
