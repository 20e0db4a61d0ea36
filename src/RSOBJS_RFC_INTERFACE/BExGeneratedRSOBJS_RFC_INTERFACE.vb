' Exposes a group of remote function modules as typed .NET methods that run over one RFC
' connection held in a single destination field. Every method follows the same sequence: create
' the remote function from the destination, copy the caller's structures, tables or strings into
' its import parameters, invoke it, and copy the export structures and tables back into the
' caller's ByRef arguments only when the invoke helper returns True. A status value travels
' through creation and invocation and is then replaced by the function's own exported status only
' while it is still zero. The SOAP and XML attributes describe a message shape, but the method
' bodies make no use of them.
Option Strict Off
Option Explicit On

Imports System
Imports System.Web.Services
Imports System.Web.Services.Protocols
Imports System.ComponentModel.DesignerCategoryAttribute
Imports System.Xml.Schema
Imports System.Xml.Serialization
Imports Nco3Support 
Imports SAP.Middleware.Connector

Namespace com.sap.bi.et.Communication.RSOBJS_RFC_INTERFACE

    ''' <summary>
    ''' Each method reads the destination field when it is called rather than when the instance is
    ''' built, so one instance talks to whichever destination was assigned most recently.
    ''' </summary>
    <Serializable(), WebServiceBindingAttribute(Name:="dummy.Binding", [Namespace]:="urn:sap-com:document:sap:rfc:functions")>
    Public Class BExGeneratedRSOBJS_RFC_INTERFACE
        ''' <summary>
        ''' Backing field shared by every method. It is passed unchanged to both the create helper
        ''' and the invoke helper, and only the property setter assigns it.
        ''' </summary>
        Private mNCoDestination As RfcDestination

        ''' <summary>
        ''' A plain get and set with no validation, so a Nothing destination is stored as given and
        ''' only has an effect once a method passes it to the helpers.
        ''' </summary>
        Public Property NCoDestination As RfcDestination
            Get
                Return mNCoDestination
            End Get
            Set(value As RfcDestination)
                mNCoDestination = value
            End Set
        End Property

        ''' <summary>
        ''' Fixes the request and response element names and the namespace for this operation. The
        ''' parameter attributes mark every element as unqualified and non-nullable, and each table
        ''' is serialized as an array of "item" elements.
        ''' </summary>
        <SoapDocumentMethodAttribute("http://tempuri.org/RSOBJS_CHECK", RequestNamespace:="urn:sap-com:document:sap:rfc:functions", ResponseNamespace:="urn:sap-com:document:sap:rfc:functions", ResponseElementName:="RSOBJS_CHECK.Response", RequestElementName:="RSOBJS_CHECK")>
        Public Overridable Sub RSOBJS_CHECK(
            <XmlElementAttribute("I_S_PARAMS", Form:=XmlSchemaForm.Unqualified, IsNullable:=false)> ByVal I_S_PARAMS As RSOBJS_S_CHECK_RFC,
            <XmlElementAttribute("E_S_CHECK_RESULT", Form:=XmlSchemaForm.Unqualified, IsNullable:=false)> ByRef E_S_CHECK_RESULT As RSOBJS_S_CHECK_RESULT_RFC,
            <XmlElementAttribute("E_SUBRC", Form:=XmlSchemaForm.Unqualified, IsNullable:=false)> ByRef E_SUBRC As Integer,
            <XmlArrayAttribute("E_T_WHERE_USED_LIST", Form:=XmlSchemaForm.Unqualified, IsNullable:=false), XmlArrayItemAttribute("item", Form:=XmlSchemaForm.Unqualified, IsNullable:=false)> ByRef E_T_WHERE_USED_LIST As RSOBJS_T_WHERE_USED_LIST,
            <XmlArrayAttribute("E_T_MESSAGE", Form:=XmlSchemaForm.Unqualified, IsNullable:=false), XmlArrayItemAttribute("item", Form:=XmlSchemaForm.Unqualified, IsNullable:=false)> ByRef E_T_MESSAGE As BICS_PROV_T_MESSAGE)

            Dim func As IRfcFunction
            ' E_SUBRC is handed to the creation helper together with the destination and the
            ' remote function name. If the helper yields Nothing, the method returns at once and
            ' leaves every export argument exactly as the caller passed it.
            func = Nco3Support.CreateRfcFunction(mNCoDestination, "RSOBJS_CHECK", E_SUBRC)
            If func Is Nothing Then Return
            ' The caller's structure goes into the import parameter I_S_PARAMS, and the .NET type
            ' tells the helper which class to map the fields from.
            Nco3Support.FillImportSapStructure(func, "I_S_PARAMS", GetType(RSOBJS_S_CHECK_RFC), I_S_PARAMS)
            ' The same status variable is passed again, with Nothing in the fourth slot. The
            ' export block below runs only when the helper returns True; on False, the result
            ' structure and both tables stay as the caller supplied them.
            If (Nco3Support.InvokeRfcFunction(mNCoDestination, func, E_SUBRC, Nothing)) Then
                ' The exported E_SUBRC is read only if the status is still zero after invoking, so
                ' a nonzero value at this point is kept, whether a helper set it or the caller
                ' passed it in. For example, a status of 0 after invoke and an exported E_SUBRC of
                ' 4 gives 4, while a status of 8 after invoke stays 8.
                If E_SUBRC = 0 Then
                    E_SUBRC = Nco3Support.GetExportParameter(func, "E_SUBRC")
                End If
                ' The export structure is written through the caller's ByRef argument, so the
                ' caller sees it after the method returns.
                Nco3Support.FillExportSapStructure(func, "E_S_CHECK_RESULT", GetType(RSOBJS_S_CHECK_RESULT_RFC), E_S_CHECK_RESULT)
                ' The parentheses around the table argument make Visual Basic pass the reference
                ' by value. The helper can therefore populate the table object the caller
                ' supplied, but any new object it assigns to its parameter never reaches the
                ' caller's variable. Every export-table fill in this class uses this form and
                ' passes True as the last argument.
                Nco3Support.FillExportSapTable(func, "E_T_WHERE_USED_LIST", GetType(RSOBJS_S_WHERE_USED_LIST), (E_T_WHERE_USED_LIST), True)
                Nco3Support.FillExportSapTable(func, "E_T_MESSAGE", GetType(BICS_PROV_MESSAGE), (E_T_MESSAGE), True)
            End If
        End Sub

        ''' <summary>
        ''' Besides the parameter structure, this operation takes a scalar string. It returns a
        ''' structure of values plus two data tables and the message table.
        ''' </summary>
        <SoapDocumentMethodAttribute("http://tempuri.org/RSOBJS_INIT", RequestNamespace:="urn:sap-com:document:sap:rfc:functions", ResponseNamespace:="urn:sap-com:document:sap:rfc:functions", ResponseElementName:="RSOBJS_INIT.Response", RequestElementName:="RSOBJS_INIT")>
        Public Overridable Sub RSOBJS_INIT(
            <XmlElementAttribute("I_S_PARAMS", Form:=XmlSchemaForm.Unqualified, IsNullable:=false)> ByVal I_S_PARAMS As RSOBJS_S_INIT_PARAMS_RFC,
            <XmlElementAttribute("I_B4HANA_CLIENT", Form:=XmlSchemaForm.Unqualified, IsNullable:=false)> ByVal I_B4HANA_CLIENT As String,
            <XmlElementAttribute("E_S_INIT_PARAMS", Form:=XmlSchemaForm.Unqualified, IsNullable:=false)> ByRef E_S_INIT_PARAMS As RSOBJS_S_INIT_VALUES_RFC,
            <XmlElementAttribute("E_SUBRC", Form:=XmlSchemaForm.Unqualified, IsNullable:=false)> ByRef E_SUBRC As Integer,
            <XmlArrayAttribute("E_T_INIT_PARAMS_TABLE", Form:=XmlSchemaForm.Unqualified, IsNullable:=false), XmlArrayItemAttribute("item", Form:=XmlSchemaForm.Unqualified, IsNullable:=false)> ByRef E_T_INIT_PARAMS_TABLE As RSOBJS_T_DISP_VALUES_RFC,
            <XmlArrayAttribute("E_T_SEARCH_ATTR", Form:=XmlSchemaForm.Unqualified, IsNullable:=false), XmlArrayItemAttribute("item", Form:=XmlSchemaForm.Unqualified, IsNullable:=false)> ByRef E_T_SEARCH_ATTR As RSOBJS_T_SEARCH_ATTR,
            <XmlArrayAttribute("E_T_MESSAGE", Form:=XmlSchemaForm.Unqualified, IsNullable:=false), XmlArrayItemAttribute("item", Form:=XmlSchemaForm.Unqualified, IsNullable:=false)> ByRef E_T_MESSAGE As BICS_PROV_T_MESSAGE)

            Dim func As IRfcFunction
            func = Nco3Support.CreateRfcFunction(mNCoDestination, "RSOBJS_INIT", E_SUBRC)
            If func Is Nothing Then Return
            ' Setting the scalar client value directly on the function is wrapped in a catch-all.
            ' If the function rejects this parameter name or value, the exception is discarded and
            ' the call goes ahead with that parameter left unset.
            Try
                func.SetValue("I_B4HANA_CLIENT", I_B4HANA_CLIENT)
            Catch ex As Exception
            End Try
            ' The structure import is filled after the scalar and, unlike the scalar, it is not
            ' wrapped in a Try here. Any exception the helper lets escape therefore propagates to
            ' the caller before the invoke happens.
            Nco3Support.FillImportSapStructure(func, "I_S_PARAMS", GetType(RSOBJS_S_INIT_PARAMS_RFC), I_S_PARAMS)
            If (Nco3Support.InvokeRfcFunction(mNCoDestination, func, E_SUBRC, Nothing)) Then
                If E_SUBRC = 0 Then
                    E_SUBRC = Nco3Support.GetExportParameter(func, "E_SUBRC")
                End If
                Nco3Support.FillExportSapStructure(func, "E_S_INIT_PARAMS", GetType(RSOBJS_S_INIT_VALUES_RFC), E_S_INIT_PARAMS)
                ' The display-values table and the search-attribute table are each mapped with
                ' their row type, not their table type, which matches how every export table in
                ' this class is read.
                Nco3Support.FillExportSapTable(func, "E_T_INIT_PARAMS_TABLE", GetType(RSOBJS_S_DISP_VALUES_RFC), (E_T_INIT_PARAMS_TABLE), True)
                Nco3Support.FillExportSapTable(func, "E_T_SEARCH_ATTR", GetType(RSOBJS_S_SEARCH_ATTR), (E_T_SEARCH_ATTR), True)
                Nco3Support.FillExportSapTable(func, "E_T_MESSAGE", GetType(BICS_PROV_MESSAGE), (E_T_MESSAGE), True)
            End If
        End Sub

        ''' <summary>
        ''' Returns the same result structure and tables as the check operation, but takes a
        ''' delete-options structure alongside its parameter structure. Both structures are filled
        ''' into the one function before the single invoke.
        ''' </summary>
        <SoapDocumentMethodAttribute("http://tempuri.org/RSOBJS_DELETE", RequestNamespace:="urn:sap-com:document:sap:rfc:functions", ResponseNamespace:="urn:sap-com:document:sap:rfc:functions", ResponseElementName:="RSOBJS_DELETE.Response", RequestElementName:="RSOBJS_DELETE")>
        Public Overridable Sub RSOBJS_DELETE(
            <XmlElementAttribute("I_DELETE_OPTIONS", Form:=XmlSchemaForm.Unqualified, IsNullable:=false)> ByVal I_DELETE_OPTIONS As RSOBJS_S_DELETE_OPTIONS,
            <XmlElementAttribute("I_S_PARAMS", Form:=XmlSchemaForm.Unqualified, IsNullable:=false)> ByVal I_S_PARAMS As RSOBJS_S_DELETE_RFC,
            <XmlElementAttribute("E_S_CHECK_RESULT", Form:=XmlSchemaForm.Unqualified, IsNullable:=false)> ByRef E_S_CHECK_RESULT As RSOBJS_S_CHECK_RESULT_RFC,
            <XmlElementAttribute("E_SUBRC", Form:=XmlSchemaForm.Unqualified, IsNullable:=false)> ByRef E_SUBRC As Integer,
            <XmlArrayAttribute("E_T_WHERE_USED_LIST", Form:=XmlSchemaForm.Unqualified, IsNullable:=false), XmlArrayItemAttribute("item", Form:=XmlSchemaForm.Unqualified, IsNullable:=false)> ByRef E_T_WHERE_USED_LIST As RSOBJS_T_WHERE_USED_LIST,
            <XmlArrayAttribute("E_T_MESSAGE", Form:=XmlSchemaForm.Unqualified, IsNullable:=false), XmlArrayItemAttribute("item", Form:=XmlSchemaForm.Unqualified, IsNullable:=false)> ByRef E_T_MESSAGE As BICS_PROV_T_MESSAGE)

            Dim func As IRfcFunction
            func = Nco3Support.CreateRfcFunction(mNCoDestination, "RSOBJS_DELETE", E_SUBRC)
            If func Is Nothing Then Return
            Nco3Support.FillImportSapStructure(func, "I_S_PARAMS", GetType(RSOBJS_S_DELETE_RFC), I_S_PARAMS)
            ' The options structure is mapped with its own type, separately from the parameter
            ' structure, so each import comes only from its own argument.
            Nco3Support.FillImportSapStructure(func, "I_DELETE_OPTIONS", GetType(RSOBJS_S_DELETE_OPTIONS), I_DELETE_OPTIONS)
            If (Nco3Support.InvokeRfcFunction(mNCoDestination, func, E_SUBRC, Nothing)) Then
                If E_SUBRC = 0 Then
                    E_SUBRC = Nco3Support.GetExportParameter(func, "E_SUBRC")
                End If
                Nco3Support.FillExportSapStructure(func, "E_S_CHECK_RESULT", GetType(RSOBJS_S_CHECK_RESULT_RFC), E_S_CHECK_RESULT)
                Nco3Support.FillExportSapTable(func, "E_T_WHERE_USED_LIST", GetType(RSOBJS_S_WHERE_USED_LIST), (E_T_WHERE_USED_LIST), True)
                Nco3Support.FillExportSapTable(func, "E_T_MESSAGE", GetType(BICS_PROV_MESSAGE), (E_T_MESSAGE), True)
            End If
        End Sub

        ''' <summary>
        ''' Follows the delete pattern and takes the same delete-options structure as input. It adds
        ''' an exported structure describing a node, and the status and both tables are handled
        ''' exactly as in the delete operation.
        ''' </summary>
        <SoapDocumentMethodAttribute("http://tempuri.org/RSOBJS_ALTER_NODE_REFS", RequestNamespace:="urn:sap-com:document:sap:rfc:functions", ResponseNamespace:="urn:sap-com:document:sap:rfc:functions", ResponseElementName:="RSOBJS_ALTER_NODE_REFS.Response", RequestElementName:="RSOBJS_ALTER_NODE_REFS")>
        Public Overridable Sub RSOBJS_ALTER_NODE_REFS(
            <XmlElementAttribute("I_DELETE_OPTIONS", Form:=XmlSchemaForm.Unqualified, IsNullable:=false)> ByVal I_DELETE_OPTIONS As RSOBJS_S_DELETE_OPTIONS,
            <XmlElementAttribute("I_S_PARAMS", Form:=XmlSchemaForm.Unqualified, IsNullable:=false)> ByVal I_S_PARAMS As RSOBJS_S_ALTER_NODE_REFS_RFC,
            <XmlElementAttribute("E_S_CHECK_RESULT", Form:=XmlSchemaForm.Unqualified, IsNullable:=false)> ByRef E_S_CHECK_RESULT As RSOBJS_S_CHECK_RESULT_RFC,
            <XmlElementAttribute("E_S_NEW_NODE", Form:=XmlSchemaForm.Unqualified, IsNullable:=false)> ByRef E_S_NEW_NODE As RSOBJS_S_NODES_RFC,
            <XmlElementAttribute("E_SUBRC", Form:=XmlSchemaForm.Unqualified, IsNullable:=false)> ByRef E_SUBRC As Integer,
            <XmlArrayAttribute("E_T_WHERE_USED_LIST", Form:=XmlSchemaForm.Unqualified, IsNullable:=false), XmlArrayItemAttribute("item", Form:=XmlSchemaForm.Unqualified, IsNullable:=false)> ByRef E_T_WHERE_USED_LIST As RSOBJS_T_WHERE_USED_LIST,
            <XmlArrayAttribute("E_T_MESSAGE", Form:=XmlSchemaForm.Unqualified, IsNullable:=false), XmlArrayItemAttribute("item", Form:=XmlSchemaForm.Unqualified, IsNullable:=false)> ByRef E_T_MESSAGE As BICS_PROV_T_MESSAGE)

            Dim func As IRfcFunction
            func = Nco3Support.CreateRfcFunction(mNCoDestination, "RSOBJS_ALTER_NODE_REFS", E_SUBRC)
            If func Is Nothing Then Return
            Nco3Support.FillImportSapStructure(func, "I_S_PARAMS", GetType(RSOBJS_S_ALTER_NODE_REFS_RFC), I_S_PARAMS)
            Nco3Support.FillImportSapStructure(func, "I_DELETE_OPTIONS", GetType(RSOBJS_S_DELETE_OPTIONS), I_DELETE_OPTIONS)
            If (Nco3Support.InvokeRfcFunction(mNCoDestination, func, E_SUBRC, Nothing)) Then
                If E_SUBRC = 0 Then
                    E_SUBRC = Nco3Support.GetExportParameter(func, "E_SUBRC")
                End If
                Nco3Support.FillExportSapStructure(func, "E_S_CHECK_RESULT", GetType(RSOBJS_S_CHECK_RESULT_RFC), E_S_CHECK_RESULT)
                ' The new-node structure has the same type that the node searches use for table
                ' rows and that the children lookup takes as its parent. A returned node can
                ' therefore be passed straight to the children lookup without conversion.
                Nco3Support.FillExportSapStructure(func, "E_S_NEW_NODE", GetType(RSOBJS_S_NODES_RFC), E_S_NEW_NODE)
                Nco3Support.FillExportSapTable(func, "E_T_WHERE_USED_LIST", GetType(RSOBJS_S_WHERE_USED_LIST), (E_T_WHERE_USED_LIST), True)
                Nco3Support.FillExportSapTable(func, "E_T_MESSAGE", GetType(BICS_PROV_MESSAGE), (E_T_MESSAGE), True)
            End If
        End Sub

        ''' <summary>
        ''' A search operation with three inputs, two structures and a table of search attributes.
        ''' It returns node properties and nodes as two separate tables along with messages.
        ''' </summary>
        <SoapDocumentMethodAttribute("http://tempuri.org/RSOBJS_GET_NODES", RequestNamespace:="urn:sap-com:document:sap:rfc:functions", ResponseNamespace:="urn:sap-com:document:sap:rfc:functions", ResponseElementName:="RSOBJS_GET_NODES.Response", RequestElementName:="RSOBJS_GET_NODES")>
        Public Overridable Sub RSOBJS_GET_NODES(
            <XmlElementAttribute("I_S_PARAMS", Form:=XmlSchemaForm.Unqualified, IsNullable:=false)> ByVal I_S_PARAMS As RSOBJS_S_INPUT_PARAMS,
            <XmlElementAttribute("I_S_SEARCH_PARAMS", Form:=XmlSchemaForm.Unqualified, IsNullable:=false)> ByVal I_S_SEARCH_PARAMS As RSOBJS_S_SEARCH_PARAMS,
            <XmlArrayAttribute("I_T_SEARCH_ATTR", Form:=XmlSchemaForm.Unqualified, IsNullable:=false), XmlArrayItemAttribute("item", Form:=XmlSchemaForm.Unqualified, IsNullable:=false)> ByVal I_T_SEARCH_ATTR As RSOBJS_T_SEARCH_ATTR,
            <XmlElementAttribute("E_SUBRC", Form:=XmlSchemaForm.Unqualified, IsNullable:=false)> ByRef E_SUBRC As Integer,
            <XmlArrayAttribute("E_T_NODE_PROPERTIES", Form:=XmlSchemaForm.Unqualified, IsNullable:=false), XmlArrayItemAttribute("item", Form:=XmlSchemaForm.Unqualified, IsNullable:=false)> ByRef E_T_NODE_PROPERTIES As RSOBJS_T_NODE_PROPERTIES,
            <XmlArrayAttribute("E_T_NODES", Form:=XmlSchemaForm.Unqualified, IsNullable:=false), XmlArrayItemAttribute("item", Form:=XmlSchemaForm.Unqualified, IsNullable:=false)> ByRef E_T_NODES As RSOBJS_T_NODES_RFC,
            <XmlArrayAttribute("E_T_MESSAGE", Form:=XmlSchemaForm.Unqualified, IsNullable:=false), XmlArrayItemAttribute("item", Form:=XmlSchemaForm.Unqualified, IsNullable:=false)> ByRef E_T_MESSAGE As BICS_PROV_T_MESSAGE)

            Dim func As IRfcFunction
            func = Nco3Support.CreateRfcFunction(mNCoDestination, "RSOBJS_GET_NODES", E_SUBRC)
            If func Is Nothing Then Return
            Nco3Support.FillImportSapStructure(func, "I_S_PARAMS", GetType(RSOBJS_S_INPUT_PARAMS), I_S_PARAMS)
            Nco3Support.FillImportSapStructure(func, "I_S_SEARCH_PARAMS", GetType(RSOBJS_S_SEARCH_PARAMS), I_S_SEARCH_PARAMS)
            ' The search-attribute table is the only table import here. It is mapped with the row
            ' type RSOBJS_S_SEARCH_ATTR, mirroring how the export tables are read.
            Nco3Support.FillImportSapTable(func, "I_T_SEARCH_ATTR", GetType(RSOBJS_S_SEARCH_ATTR), I_T_SEARCH_ATTR)
            If (Nco3Support.InvokeRfcFunction(mNCoDestination, func, E_SUBRC, Nothing)) Then
                If E_SUBRC = 0 Then
                    E_SUBRC = Nco3Support.GetExportParameter(func, "E_SUBRC")
                End If
                ' All three export tables are read one after another from the same function
                ' instance after the single invoke, so they reflect the same remote call.
                Nco3Support.FillExportSapTable(func, "E_T_NODE_PROPERTIES", GetType(RSOBJS_S_NODE_PROPERTIES), (E_T_NODE_PROPERTIES), True)
                Nco3Support.FillExportSapTable(func, "E_T_NODES", GetType(RSOBJS_S_NODES_RFC), (E_T_NODES), True)
                Nco3Support.FillExportSapTable(func, "E_T_MESSAGE", GetType(BICS_PROV_MESSAGE), (E_T_MESSAGE), True)
            End If
        End Sub

        ''' <summary>
        ''' Takes the object key and the object type as plain strings rather than as a structure,
        ''' and returns the usage table and messages.
        ''' </summary>
        <SoapDocumentMethodAttribute("http://tempuri.org/RSOBJS_WHERE_USED_LIST", RequestNamespace:="urn:sap-com:document:sap:rfc:functions", ResponseNamespace:="urn:sap-com:document:sap:rfc:functions", ResponseElementName:="RSOBJS_WHERE_USED_LIST.Response", RequestElementName:="RSOBJS_WHERE_USED_LIST")>
        Public Overridable Sub RSOBJS_WHERE_USED_LIST(
            <XmlElementAttribute("I_OBJ_KEY", Form:=XmlSchemaForm.Unqualified, IsNullable:=false)> ByVal I_OBJ_KEY As String,
            <XmlElementAttribute("I_OBJ_TYPE", Form:=XmlSchemaForm.Unqualified, IsNullable:=false)> ByVal I_OBJ_TYPE As String,
            <XmlElementAttribute("E_SUBRC", Form:=XmlSchemaForm.Unqualified, IsNullable:=false)> ByRef E_SUBRC As Integer,
            <XmlArrayAttribute("E_T_WHERE_USED_LIST", Form:=XmlSchemaForm.Unqualified, IsNullable:=false), XmlArrayItemAttribute("item", Form:=XmlSchemaForm.Unqualified, IsNullable:=false)> ByRef E_T_WHERE_USED_LIST As RSOBJS_T_WHERE_USED_LIST,
            <XmlArrayAttribute("E_T_MESSAGE", Form:=XmlSchemaForm.Unqualified, IsNullable:=false), XmlArrayItemAttribute("item", Form:=XmlSchemaForm.Unqualified, IsNullable:=false)> ByRef E_T_MESSAGE As BICS_PROV_T_MESSAGE)

            Dim func As IRfcFunction
            func = Nco3Support.CreateRfcFunction(mNCoDestination, "RSOBJS_WHERE_USED_LIST", E_SUBRC)
            If func Is Nothing Then Return
            ' Here the scalar strings are set directly on the function with no catch, unlike the
            ' client value in the init operation. An exception from SetValue here therefore
            ' reaches the caller before any invoke.
            func.SetValue("I_OBJ_KEY", I_OBJ_KEY)
            func.SetValue("I_OBJ_TYPE", I_OBJ_TYPE)
            ' Applies the same rules as the other operations: exports are read only on a True
            ' result, and the exported status is merged only while the status is still zero.
            If (Nco3Support.InvokeRfcFunction(mNCoDestination, func, E_SUBRC, Nothing)) Then
                If E_SUBRC = 0 Then
                    E_SUBRC = Nco3Support.GetExportParameter(func, "E_SUBRC")
                End If
                Nco3Support.FillExportSapTable(func, "E_T_WHERE_USED_LIST", GetType(RSOBJS_S_WHERE_USED_LIST), (E_T_WHERE_USED_LIST), True)
                Nco3Support.FillExportSapTable(func, "E_T_MESSAGE", GetType(BICS_PROV_MESSAGE), (E_T_MESSAGE), True)
            End If
        End Sub

        ''' <summary>
        ''' Has no status parameter. The literal 0 goes to both helpers in place of a status
        ''' variable, so the only sign of a failed creation or invoke is that the two tables are
        ''' left as the caller passed them.
        ''' </summary>
        <SoapDocumentMethodAttribute("http://tempuri.org/RSOBJS_GET_CHILDREN", RequestNamespace:="urn:sap-com:document:sap:rfc:functions", ResponseNamespace:="urn:sap-com:document:sap:rfc:functions", ResponseElementName:="RSOBJS_GET_CHILDREN.Response", RequestElementName:="RSOBJS_GET_CHILDREN")>
        Public Overridable Sub RSOBJS_GET_CHILDREN(
            <XmlElementAttribute("I_S_PARENT_NODE", Form:=XmlSchemaForm.Unqualified, IsNullable:=false)> ByVal I_S_PARENT_NODE As RSOBJS_S_NODES_RFC,
            <XmlArrayAttribute("E_T_CHILDREN_NODES", Form:=XmlSchemaForm.Unqualified, IsNullable:=false), XmlArrayItemAttribute("item", Form:=XmlSchemaForm.Unqualified, IsNullable:=false)> ByRef E_T_CHILDREN_NODES As RSOBJS_T_NODES_RFC,
            <XmlArrayAttribute("E_T_MESSAGE", Form:=XmlSchemaForm.Unqualified, IsNullable:=false), XmlArrayItemAttribute("item", Form:=XmlSchemaForm.Unqualified, IsNullable:=false)> ByRef E_T_MESSAGE As BICS_PROV_T_MESSAGE)

            Dim func As IRfcFunction = Nco3Support.CreateRfcFunction(mNCoDestination, "RSOBJS_GET_CHILDREN", 0)
            If func Is Nothing Then Return
            Nco3Support.FillImportSapStructure(func, "I_S_PARENT_NODE", GetType(RSOBJS_S_NODES_RFC), I_S_PARENT_NODE)
            ' Only the two tables are read back, because there is no status export to merge with
            ' the caller's status.
            If (Nco3Support.InvokeRfcFunction(mNCoDestination, func, 0, Nothing)) Then
                Nco3Support.FillExportSapTable(func, "E_T_CHILDREN_NODES", GetType(RSOBJS_S_NODES_RFC), (E_T_CHILDREN_NODES), True)
                Nco3Support.FillExportSapTable(func, "E_T_MESSAGE", GetType(BICS_PROV_MESSAGE), (E_T_MESSAGE), True)
            End If
        End Sub

        ''' <summary>
        ''' Uses the same inputs and export tables as the node search, but calls a different
        ''' function name and declares its parameters in a different order. The search-attribute
        ''' table comes last and is declared ByRef, and the body only copies it into the import
        ''' parameter.
        ''' </summary>
        <SoapDocumentMethodAttribute("http://tempuri.org/RSOBJS_GET_NODES_X", RequestNamespace:="urn:sap-com:document:sap:rfc:functions", ResponseNamespace:="urn:sap-com:document:sap:rfc:functions", ResponseElementName:="RSOBJS_GET_NODES_X.Response", RequestElementName:="RSOBJS_GET_NODES_X")>
        Public Overridable Sub RSOBJS_GET_NODES_X(
            <XmlElementAttribute("I_S_PARAMS", Form:=XmlSchemaForm.Unqualified, IsNullable:=false)> ByVal I_S_PARAMS As RSOBJS_S_INPUT_PARAMS,
            <XmlElementAttribute("I_S_SEARCH_PARAMS", Form:=XmlSchemaForm.Unqualified, IsNullable:=false)> ByVal I_S_SEARCH_PARAMS As RSOBJS_S_SEARCH_PARAMS,
            <XmlElementAttribute("E_SUBRC", Form:=XmlSchemaForm.Unqualified, IsNullable:=false)> ByRef E_SUBRC As Integer,
            <XmlArrayAttribute("E_T_MESSAGE", Form:=XmlSchemaForm.Unqualified, IsNullable:=false), XmlArrayItemAttribute("item", Form:=XmlSchemaForm.Unqualified, IsNullable:=false)> ByRef E_T_MESSAGE As BICS_PROV_T_MESSAGE,
            <XmlArrayAttribute("E_T_NODE_PROPERTIES", Form:=XmlSchemaForm.Unqualified, IsNullable:=false), XmlArrayItemAttribute("item", Form:=XmlSchemaForm.Unqualified, IsNullable:=false)> ByRef E_T_NODE_PROPERTIES As RSOBJS_T_NODE_PROPERTIES,
            <XmlArrayAttribute("E_T_NODES", Form:=XmlSchemaForm.Unqualified, IsNullable:=false), XmlArrayItemAttribute("item", Form:=XmlSchemaForm.Unqualified, IsNullable:=false)> ByRef E_T_NODES As RSOBJS_T_NODES_RFC,
            <XmlArrayAttribute("I_T_SEARCH_ATTR", Form:=XmlSchemaForm.Unqualified, IsNullable:=false), XmlArrayItemAttribute("item", Form:=XmlSchemaForm.Unqualified, IsNullable:=false)> ByRef I_T_SEARCH_ATTR As RSOBJS_T_SEARCH_ATTR)

            Dim func As IRfcFunction
            func = Nco3Support.CreateRfcFunction(mNCoDestination, "RSOBJS_GET_NODES_X", E_SUBRC)
            If func Is Nothing Then Return
            Nco3Support.FillImportSapStructure(func, "I_S_PARAMS", GetType(RSOBJS_S_INPUT_PARAMS), I_S_PARAMS)
            Nco3Support.FillImportSapStructure(func, "I_S_SEARCH_PARAMS", GetType(RSOBJS_S_SEARCH_PARAMS), I_S_SEARCH_PARAMS)
            ' The search-attribute table is copied into the import in the same way as in the node
            ' search, so both operations send identical inputs for the same arguments.
            Nco3Support.FillImportSapTable(func, "I_T_SEARCH_ATTR", GetType(RSOBJS_S_SEARCH_ATTR), I_T_SEARCH_ATTR)
            If (Nco3Support.InvokeRfcFunction(mNCoDestination, func, E_SUBRC, Nothing)) Then
                If E_SUBRC = 0 Then
                    E_SUBRC = Nco3Support.GetExportParameter(func, "E_SUBRC")
                End If
                ' Here the message table is read before the two node tables, the reverse of the
                ' node search order. Each read targets its own export parameter, so the order does
                ' not change which data lands in which argument.
                Nco3Support.FillExportSapTable(func, "E_T_MESSAGE", GetType(BICS_PROV_MESSAGE), (E_T_MESSAGE), True)
                Nco3Support.FillExportSapTable(func, "E_T_NODE_PROPERTIES", GetType(RSOBJS_S_NODE_PROPERTIES), (E_T_NODE_PROPERTIES), True)
                Nco3Support.FillExportSapTable(func, "E_T_NODES", GetType(RSOBJS_S_NODES_RFC), (E_T_NODES), True)
            End If
        End Sub

    End Class

End Namespace
