' Wraps remote function modules on an SAP backend as typed Visual Basic methods. Each method
' builds an RFC call through the SAP .NET Connector, runs it on the destination held in
' NCoDestination and copies the results into the caller's ByRef arguments. Every method follows
' the same path: Nco3Support.CreateRfcFunction yields a function object, import scalars,
' structures and tables are written onto it, Nco3Support.InvokeRfcFunction executes it, and only
' when that returns True are exports read back. The destination field is the only state the
' methods share, so it must be assigned before any call. All methods except RZX2_TLOGO_TEXTS_GET
' report status through E_SUBRC, and the remote export replaces it only while it is still zero.
Option Explicit On

Imports System
Imports System.Web.Services
Imports System.Web.Services.Protocols
Imports System.Xml.Serialization
Imports SAP.Middleware.Connector

Namespace com.sap.bi.et.Communication.RZX2

''' <summary>
''' Serializable marks the class for runtime serialization. The binding attribute places the
''' method-level SoapDocumentMethod attributes in the RFC functions namespace. The class declares no
''' base type, so each body reaches the backend through the connector destination rather than
''' through a SOAP client.
''' </summary>
<System.SerializableAttribute(),  _
 System.Web.Services.WebServiceBindingAttribute(Name:="dummy.Binding", [Namespace]:="urn:sap-com:document:sap:rfc:functions")>  _
Public Class BExGeneratedRZX2
    
    ''' <summary>
    ''' Destination that every method passes to both CreateRfcFunction and InvokeRfcFunction. It is
    ''' read again on each call and starts as Nothing, and only the property assigns it, so callers
    ''' set it before using any method.
    ''' </summary>
    Private mNCoDestination As Global.SAP.Middleware.Connector.RfcDestination
    
    ''' <summary>
    ''' Each of these three public constants holds text equal to its own name, so a comparison can
    ''' use the constant instead of a repeated literal.
    ''' </summary>
    Public Const X_MESSAGE As String = "X_MESSAGE"
    
    Public Const FOLDER_NOT_FOUND As String = "FOLDER_NOT_FOUND"
    
    Public Const NOTHING_FOUND As String = "NOTHING_FOUND"
    
    ''' <summary>
    ''' Plain pass-through over mNCoDestination with no check on the value. Assigning another
    ''' destination redirects every call made afterwards, because no method keeps its own copy.
    ''' </summary>
    Public Property NCoDestination() As Global.SAP.Middleware.Connector.RfcDestination
        Get
            Return Me.mNCoDestination
        End Get
        Set
            Me.mNCoDestination = value
        End Set
    End Property
    
    ''' <summary>
    ''' Sends I_DATA, the I_S_PARAMS structure, the C_S_HEAD structure and two text tables to
    ''' RZX2_BTMP_SET. Afterwards it returns the message type, the status, the head, the E_S_PARAMS
    ''' structure and the message table. The SOAP attribute names the request element after the
    ''' function and the response element with a .Response suffix. The call itself goes through the
    ''' connector code in the body.
    ''' </summary>
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/RZX2_BTMP_SET", RequestNamespace:="urn:sap-com:document:sap:rfc:functions", RequestElementName:="RZX2_BTMP_SET", ResponseNamespace:="urn:sap-com:document:sap:rfc:functions", ResponseElementName:="RZX2_BTMP_SET.Response")>  _
    Public Overridable Sub RZX2_BTMP_SET(<System.Xml.Serialization.XmlElementAttribute("I_DATA", IsNullable:=false, Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)> ByVal I_DATA As String _
                    , <System.Xml.Serialization.XmlElementAttribute("I_S_PARAMS", IsNullable:=false, Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)> ByVal I_S_PARAMS As RSDT_IPAR_OBJSET _
                    , <System.Xml.Serialization.XmlElementAttribute("E_MAX_MESSAGE_TYPE", IsNullable:=false, Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)> ByRef E_MAX_MESSAGE_TYPE As String _
                    , <System.Xml.Serialization.XmlElementAttribute("E_S_PARAMS", IsNullable:=false, Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)> ByRef E_S_PARAMS As RSDT_EPAR_OBJSET _
                    , <System.Xml.Serialization.XmlElementAttribute("E_SUBRC", IsNullable:=false, Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)> ByRef E_SUBRC As Integer _
                    , <System.Xml.Serialization.XmlElementAttribute("C_S_HEAD", IsNullable:=false, Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)> ByRef C_S_HEAD As RSDT_X_BTMPHEAD _
                    , <System.Xml.Serialization.XmlArrayAttribute("E_T_MESSAGE", IsNullable:=false, Form:=System.Xml.Schema.XmlSchemaForm.Unqualified), _
                     System.Xml.Serialization.XmlArrayItemAttribute("item", IsNullable:=false, Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)> ByRef E_T_MESSAGE As BICS_PROV_T_MESSAGE _
                    , <System.Xml.Serialization.XmlArrayAttribute("I_T_HEADTXT", IsNullable:=false, Form:=System.Xml.Schema.XmlSchemaForm.Unqualified), _
                     System.Xml.Serialization.XmlArrayItemAttribute("item", IsNullable:=false, Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)> ByRef I_T_HEADTXT As RSDT_X_HEADTXTTable _
                    , <System.Xml.Serialization.XmlArrayAttribute("I_T_TEXT", IsNullable:=false, Form:=System.Xml.Schema.XmlSchemaForm.Unqualified), _
                     System.Xml.Serialization.XmlArrayItemAttribute("item", IsNullable:=false, Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)> ByRef I_T_TEXT As RSZW_X_TEMPLATETEXTTable)
        ' The name string alone selects the remote function, and E_SUBRC is handed to the helper
        ' as well. Whatever E_SUBRC holds after creation and invocation decides, at the check
        ' further down, whether the remote E_SUBRC export is read at all.
        Dim mRfcFunction As Global.SAP.Middleware.Connector.IRfcFunction = Nco3Support.CreateRfcFunction(Me.mNCoDestination, "RZX2_BTMP_SET", E_SUBRC)
        ' When no function object comes back, the method assigns none of its ByRef arguments. The
        ' head, the export structure and the message table then keep the values the caller passed
        ' in.
        If (Not (mRfcFunction) Is Nothing) Then
            ' SetValue writes the scalar import by name on the connector function object, so the
            ' literal must match the remote parameter name exactly.
            mRfcFunction.SetValue("I_DATA", I_DATA)
            ' I_S_PARAMS arrives ByVal and is only sent; it is not read back from the result,
            ' unlike C_S_HEAD on the next line.
            Nco3Support.FillImportSapStructure(mRfcFunction, "I_S_PARAMS", GetType(RSDT_IPAR_OBJSET), I_S_PARAMS)
            ' C_S_HEAD is written here and passed to FillExportSapStructure again after the call,
            ' which makes it the one round-trip structure of this method.
            Nco3Support.FillImportSapStructure(mRfcFunction, "C_S_HEAD", GetType(RSDT_X_BTMPHEAD), C_S_HEAD)
            ' Each table call pairs the table object with the type of a single row, RSDT_X_HEADTXT
            ' for the RSDT_X_HEADTXTTable argument. When a parameter type changes, both must
            ' change in step.
            Nco3Support.FillImportSapTable(mRfcFunction, "I_T_HEADTXT", GetType(RSDT_X_HEADTXT), I_T_HEADTXT)
            ' All imports have to be on the function object before the invoke below, since nothing
            ' is written to it after that point.
            Nco3Support.FillImportSapTable(mRfcFunction, "I_T_TEXT", GetType(RSZW_X_TEMPLATETEXT), I_T_TEXT)
            ' Runs the remote function. Every export read sits inside this block, so a False
            ' return leaves all outputs as the caller supplied them, apart from whatever the
            ' helper itself does with E_SUBRC.
            If Nco3Support.InvokeRfcFunction(Me.mNCoDestination, mRfcFunction, E_SUBRC) Then
                ' The message type is read before the status and without any condition, so it is
                ' filled even when E_SUBRC ends up nonzero.
                E_MAX_MESSAGE_TYPE = Nco3Support.GetExportParameter(mRfcFunction, "E_MAX_MESSAGE_TYPE")
                ' A nonzero E_SUBRC at this point wins over the remote export. Example: if it
                ' already holds 4, the export is not read and the caller gets 4; if it holds 0 and
                ' the export is 8, the caller gets 8.
                If (E_SUBRC = 0) Then
                    ' CInt turns the exported value into an Integer and raises an exception if the
                    ' value is not numeric text.
                    E_SUBRC = CInt(Nco3Support.GetExportParameter(mRfcFunction, "E_SUBRC"))
                End If
                ' The head is taken from the result whatever the status is, overwriting the
                ' structure the caller sent in.
                Nco3Support.FillExportSapStructure(mRfcFunction, "C_S_HEAD", GetType(RSDT_X_BTMPHEAD), C_S_HEAD)
                ' E_S_PARAMS is export-only; nothing was written for it before the call.
                Nco3Support.FillExportSapStructure(mRfcFunction, "E_S_PARAMS", GetType(RSDT_EPAR_OBJSET), E_S_PARAMS)
                ' Message rows use BICS_PROV_MESSAGE as the row type for the BICS_PROV_T_MESSAGE
                ' argument. Every export table fill in this class passes True as its last
                ' argument.
                Nco3Support.FillExportSapTable(mRfcFunction, "E_T_MESSAGE", GetType(BICS_PROV_MESSAGE), E_T_MESSAGE, True)
            End If
        End If
    End Sub
    
    ''' <summary>
    ''' Read counterpart of RZX2_BTMP_SET: it sends only the I_S_PARAMS structure and returns
    ''' E_DATA, the message type, the head and parameter structures, the status and three tables.
    ''' E_S_HEAD, E_T_HEADTXT and E_T_TEXT use the same types that RZX2_BTMP_SET sends as C_S_HEAD,
    ''' I_T_HEADTXT and I_T_TEXT, so values read here can be passed there. The input structure is
    ''' the OBJGET type, not the OBJSET type.
    ''' </summary>
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/RZX2_BTMP_GET", RequestNamespace:="urn:sap-com:document:sap:rfc:functions", RequestElementName:="RZX2_BTMP_GET", ResponseNamespace:="urn:sap-com:document:sap:rfc:functions", ResponseElementName:="RZX2_BTMP_GET.Response")>  _
    Public Overridable Sub RZX2_BTMP_GET(<System.Xml.Serialization.XmlElementAttribute("I_S_PARAMS", IsNullable:=false, Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)> ByVal I_S_PARAMS As RSDT_IPAR_OBJGET _
                    , <System.Xml.Serialization.XmlElementAttribute("E_DATA", IsNullable:=false, Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)> ByRef E_DATA As String _
                    , <System.Xml.Serialization.XmlElementAttribute("E_MAX_MESSAGE_TYPE", IsNullable:=false, Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)> ByRef E_MAX_MESSAGE_TYPE As String _
                    , <System.Xml.Serialization.XmlElementAttribute("E_S_HEAD", IsNullable:=false, Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)> ByRef E_S_HEAD As RSDT_X_BTMPHEAD _
                    , <System.Xml.Serialization.XmlElementAttribute("E_S_PARAMS", IsNullable:=false, Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)> ByRef E_S_PARAMS As RSDT_EPAR_OBJGET _
                    , <System.Xml.Serialization.XmlElementAttribute("E_SUBRC", IsNullable:=false, Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)> ByRef E_SUBRC As Integer _
                    , <System.Xml.Serialization.XmlArrayAttribute("E_T_HEADTXT", IsNullable:=false, Form:=System.Xml.Schema.XmlSchemaForm.Unqualified), _
                     System.Xml.Serialization.XmlArrayItemAttribute("item", IsNullable:=false, Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)> ByRef E_T_HEADTXT As RSDT_X_HEADTXTTable _
                    , <System.Xml.Serialization.XmlArrayAttribute("E_T_MESSAGE", IsNullable:=false, Form:=System.Xml.Schema.XmlSchemaForm.Unqualified), _
                     System.Xml.Serialization.XmlArrayItemAttribute("item", IsNullable:=false, Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)> ByRef E_T_MESSAGE As BICS_PROV_T_MESSAGE _
                    , <System.Xml.Serialization.XmlArrayAttribute("E_T_TEXT", IsNullable:=false, Form:=System.Xml.Schema.XmlSchemaForm.Unqualified), _
                     System.Xml.Serialization.XmlArrayItemAttribute("item", IsNullable:=false, Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)> ByRef E_T_TEXT As RSZW_X_TEMPLATETEXTTable)
        ' Same creation step as every other method here. The SOAP attribute above carries the same
        ' function name but takes no part in this call.
        Dim mRfcFunction As Global.SAP.Middleware.Connector.IRfcFunction = Nco3Support.CreateRfcFunction(Me.mNCoDestination, "RZX2_BTMP_GET", E_SUBRC)
        ' If creation yields Nothing, E_DATA, the two structures and all three tables stay exactly
        ' as passed in.
        If (Not (mRfcFunction) Is Nothing) Then
            ' The single import of this method; the whole request is carried by this one
            ' structure.
            Nco3Support.FillImportSapStructure(mRfcFunction, "I_S_PARAMS", GetType(RSDT_IPAR_OBJGET), I_S_PARAMS)
            ' Exports are read only after a True return, so after a False return E_DATA still
            ' holds the caller's value.
            If Nco3Support.InvokeRfcFunction(Me.mNCoDestination, mRfcFunction, E_SUBRC) Then
                ' E_DATA is assigned even if the status read below turns out nonzero, so callers
                ' check E_SUBRC before relying on it.
                E_DATA = Nco3Support.GetExportParameter(mRfcFunction, "E_DATA")
                E_MAX_MESSAGE_TYPE = Nco3Support.GetExportParameter(mRfcFunction, "E_MAX_MESSAGE_TYPE")
                ' A status already set during creation or invocation is kept. Example: 0 at this
                ' point and an export of 4 gives 4; 2 at this point leaves 2 and skips the export.
                If (E_SUBRC = 0) Then
                    E_SUBRC = CInt(Nco3Support.GetExportParameter(mRfcFunction, "E_SUBRC"))
                End If
                ' Structures and tables are read back without regard to the status value. E_S_HEAD
                ' uses RSDT_X_BTMPHEAD, the head type RZX2_BTMP_SET sends.
                Nco3Support.FillExportSapStructure(mRfcFunction, "E_S_HEAD", GetType(RSDT_X_BTMPHEAD), E_S_HEAD)
                Nco3Support.FillExportSapStructure(mRfcFunction, "E_S_PARAMS", GetType(RSDT_EPAR_OBJGET), E_S_PARAMS)
                ' Header text rows come back as RSDT_X_HEADTXT, the same row type the set method
                ' imports.
                Nco3Support.FillExportSapTable(mRfcFunction, "E_T_HEADTXT", GetType(RSDT_X_HEADTXT), E_T_HEADTXT, True)
                Nco3Support.FillExportSapTable(mRfcFunction, "E_T_MESSAGE", GetType(BICS_PROV_MESSAGE), E_T_MESSAGE, True)
                ' E_T_TEXT rows are RSZW_X_TEMPLATETEXT, the type RZX2_BTMP_SET takes for
                ' I_T_TEXT.
                Nco3Support.FillExportSapTable(mRfcFunction, "E_T_TEXT", GetType(RSZW_X_TEMPLATETEXT), E_T_TEXT, True)
            End If
        End If
    End Sub
    
    ''' <summary>
    ''' Calls RZX2_OBJECT_DELETE with one import table and returns the status, an E_T_PARAMS result
    ''' table and E_T_USEDBY; there is no scalar input. Although two output tables come first in the
    ''' signature, I_T_PARAMS is the only value sent.
    ''' </summary>
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/RZX2_OBJECT_DELETE", RequestNamespace:="urn:sap-com:document:sap:rfc:functions", RequestElementName:="RZX2_OBJECT_DELETE", ResponseNamespace:="urn:sap-com:document:sap:rfc:functions", ResponseElementName:="RZX2_OBJECT_DELETE.Response")>  _
    Public Overridable Sub RZX2_OBJECT_DELETE(<System.Xml.Serialization.XmlElementAttribute("E_SUBRC", IsNullable:=false, Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)> ByRef E_SUBRC As Integer _
                    , <System.Xml.Serialization.XmlArrayAttribute("E_T_PARAMS", IsNullable:=false, Form:=System.Xml.Schema.XmlSchemaForm.Unqualified), _
                     System.Xml.Serialization.XmlArrayItemAttribute("item", IsNullable:=false, Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)> ByRef E_T_PARAMS As RSZW_EPAR_OBJDELETETable _
                    , <System.Xml.Serialization.XmlArrayAttribute("E_T_USEDBY", IsNullable:=false, Form:=System.Xml.Schema.XmlSchemaForm.Unqualified), _
                     System.Xml.Serialization.XmlArrayItemAttribute("item", IsNullable:=false, Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)> ByRef E_T_USEDBY As RSZW_USELISTTable _
                    , <System.Xml.Serialization.XmlArrayAttribute("I_T_PARAMS", IsNullable:=false, Form:=System.Xml.Schema.XmlSchemaForm.Unqualified), _
                     System.Xml.Serialization.XmlArrayItemAttribute("item", IsNullable:=false, Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)> ByRef I_T_PARAMS As RSZW_IPAR_OBJDELETETable)
        ' If neither helper changes E_SUBRC, a nonzero value the caller passes in survives to the
        ' check below and the remote status is never read. Passing 0 is how a caller gets the
        ' backend's value.
        Dim mRfcFunction As Global.SAP.Middleware.Connector.IRfcFunction = Nco3Support.CreateRfcFunction(Me.mNCoDestination, "RZX2_OBJECT_DELETE", E_SUBRC)
        If (Not (mRfcFunction) Is Nothing) Then
            ' The row type RSZW_IPAR_OBJDELETE must correspond to the rows held by
            ' RSZW_IPAR_OBJDELETETable.
            Nco3Support.FillImportSapTable(mRfcFunction, "I_T_PARAMS", GetType(RSZW_IPAR_OBJDELETE), I_T_PARAMS)
            ' Only a True return leads to the status and the two result tables being read.
            If Nco3Support.InvokeRfcFunction(Me.mNCoDestination, mRfcFunction, E_SUBRC) Then
                If (E_SUBRC = 0) Then
                    E_SUBRC = CInt(Nco3Support.GetExportParameter(mRfcFunction, "E_SUBRC"))
                End If
                ' E_T_USEDBY is read first and E_T_PARAMS second, the reverse of their order in
                ' the signature; both reads run whatever the status is.
                Nco3Support.FillExportSapTable(mRfcFunction, "E_T_USEDBY", GetType(RSZW_USELIST), E_T_USEDBY, True)
                Nco3Support.FillExportSapTable(mRfcFunction, "E_T_PARAMS", GetType(RSZW_EPAR_OBJDELETE), E_T_PARAMS, True)
            End If
        End If
    End Sub
    
    ''' <summary>
    ''' Fetches results of RZX2_OPEN_OBJECTS_GET. C_T_PROPS, I_T_FILTER and I_T_PARAMS are sent, and
    ''' C_T_PROPS, E_T_NODES and E_T_PARAMS come back. C_T_PROPS is the round-trip table, so after a
    ''' successful call it holds what the backend exported, not what the caller sent.
    ''' </summary>
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/RZX2_OPEN_OBJECTS_GET", RequestNamespace:="urn:sap-com:document:sap:rfc:functions", RequestElementName:="RZX2_OPEN_OBJECTS_GET", ResponseNamespace:="urn:sap-com:document:sap:rfc:functions", ResponseElementName:="RZX2_OPEN_OBJECTS_GET.Response")>  _
    Public Overridable Sub RZX2_OPEN_OBJECTS_GET(<System.Xml.Serialization.XmlElementAttribute("E_SUBRC", IsNullable:=false, Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)> ByRef E_SUBRC As Integer _
                    , <System.Xml.Serialization.XmlArrayAttribute("C_T_PROPS", IsNullable:=false, Form:=System.Xml.Schema.XmlSchemaForm.Unqualified), _
                     System.Xml.Serialization.XmlArrayItemAttribute("item", IsNullable:=false, Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)> ByRef C_T_PROPS As RSZW_PROPERTIESTable _
                    , <System.Xml.Serialization.XmlArrayAttribute("E_T_NODES", IsNullable:=false, Form:=System.Xml.Schema.XmlSchemaForm.Unqualified), _
                     System.Xml.Serialization.XmlArrayItemAttribute("item", IsNullable:=false, Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)> ByRef E_T_NODES As RSZW_TREENODESTable _
                    , <System.Xml.Serialization.XmlArrayAttribute("E_T_PARAMS", IsNullable:=false, Form:=System.Xml.Schema.XmlSchemaForm.Unqualified), _
                     System.Xml.Serialization.XmlArrayItemAttribute("item", IsNullable:=false, Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)> ByRef E_T_PARAMS As RSZW_EPAR_OOBJGETTable _
                    , <System.Xml.Serialization.XmlArrayAttribute("I_T_FILTER", IsNullable:=false, Form:=System.Xml.Schema.XmlSchemaForm.Unqualified), _
                     System.Xml.Serialization.XmlArrayItemAttribute("item", IsNullable:=false, Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)> ByRef I_T_FILTER As RSZW_FILTERTable _
                    , <System.Xml.Serialization.XmlArrayAttribute("I_T_PARAMS", IsNullable:=false, Form:=System.Xml.Schema.XmlSchemaForm.Unqualified), _
                     System.Xml.Serialization.XmlArrayItemAttribute("item", IsNullable:=false, Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)> ByRef I_T_PARAMS As RSZW_IPAR_OOBJGETTable)
        ' Creation and the status handling follow the same pattern as the other methods; only the
        ' function name and parameter set differ.
        Dim mRfcFunction As Global.SAP.Middleware.Connector.IRfcFunction = Nco3Support.CreateRfcFunction(Me.mNCoDestination, "RZX2_OPEN_OBJECTS_GET", E_SUBRC)
        If (Not (mRfcFunction) Is Nothing) Then
            ' C_T_PROPS goes out first and is handed to FillExportSapTable after the call, so the
            ' same ByRef argument carries data in both directions.
            Nco3Support.FillImportSapTable(mRfcFunction, "C_T_PROPS", GetType(RSZW_PROPERTIES), C_T_PROPS)
            ' I_T_FILTER is import only; no export fill receives it.
            Nco3Support.FillImportSapTable(mRfcFunction, "I_T_FILTER", GetType(RSZW_FILTER), I_T_FILTER)
            Nco3Support.FillImportSapTable(mRfcFunction, "I_T_PARAMS", GetType(RSZW_IPAR_OOBJGET), I_T_PARAMS)
            ' All three tables must be set before this invoke; nothing further is written to the
            ' function object afterwards.
            If Nco3Support.InvokeRfcFunction(Me.mNCoDestination, mRfcFunction, E_SUBRC) Then
                ' Keeps a nonzero status from the helpers and reads the remote one only when
                ' E_SUBRC is still 0.
                If (E_SUBRC = 0) Then
                    E_SUBRC = CInt(Nco3Support.GetExportParameter(mRfcFunction, "E_SUBRC"))
                End If
                ' C_T_PROPS is read back before the export-only tables, and all three fills run
                ' even when the status is nonzero.
                Nco3Support.FillExportSapTable(mRfcFunction, "C_T_PROPS", GetType(RSZW_PROPERTIES), C_T_PROPS, True)
                ' E_T_NODES uses RSZW_TREENODES rows, the same row type RZX2_NODE_MANIPULATION
                ' returns as E_T_TREENODES.
                Nco3Support.FillExportSapTable(mRfcFunction, "E_T_NODES", GetType(RSZW_TREENODES), E_T_NODES, True)
                Nco3Support.FillExportSapTable(mRfcFunction, "E_T_PARAMS", GetType(RSZW_EPAR_OOBJGET), E_T_PARAMS, True)
            End If
        End If
    End Sub
    
    ''' <summary>
    ''' Calls RZX2_BOBJ_DEQUEUE with one parameter table and returns E_MAX_MESSAGE_TYPE, the status
    ''' and message rows. It takes the same input table type as RZX2_OBJECT_DEQUEUE but, unlike that
    ''' method, also reads the message type and the message table.
    ''' </summary>
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/RZX2_BOBJ_DEQUEUE", RequestNamespace:="urn:sap-com:document:sap:rfc:functions", RequestElementName:="RZX2_BOBJ_DEQUEUE", ResponseNamespace:="urn:sap-com:document:sap:rfc:functions", ResponseElementName:="RZX2_BOBJ_DEQUEUE.Response")>  _
    Public Overridable Sub RZX2_BOBJ_DEQUEUE(<System.Xml.Serialization.XmlElementAttribute("E_MAX_MESSAGE_TYPE", IsNullable:=false, Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)> ByRef E_MAX_MESSAGE_TYPE As String _
                    , <System.Xml.Serialization.XmlElementAttribute("E_SUBRC", IsNullable:=false, Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)> ByRef E_SUBRC As Integer _
                    , <System.Xml.Serialization.XmlArrayAttribute("E_T_MESSAGE", IsNullable:=false, Form:=System.Xml.Schema.XmlSchemaForm.Unqualified), _
                     System.Xml.Serialization.XmlArrayItemAttribute("item", IsNullable:=false, Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)> ByRef E_T_MESSAGE As BICS_PROV_T_MESSAGE _
                    , <System.Xml.Serialization.XmlArrayAttribute("I_T_PARAMS", IsNullable:=false, Form:=System.Xml.Schema.XmlSchemaForm.Unqualified), _
                     System.Xml.Serialization.XmlArrayItemAttribute("item", IsNullable:=false, Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)> ByRef I_T_PARAMS As RSZW_IPAR_OBJDEQUEUETable)
        ' E_SUBRC goes into creation here too, so its value on entry can influence whether the
        ' remote status is later read.
        Dim mRfcFunction As Global.SAP.Middleware.Connector.IRfcFunction = Nco3Support.CreateRfcFunction(Me.mNCoDestination, "RZX2_BOBJ_DEQUEUE", E_SUBRC)
        If (Not (mRfcFunction) Is Nothing) Then
            ' RSZW_IPAR_OBJDEQUEUE is the row type for the I_T_PARAMS table; RZX2_OBJECT_DEQUEUE
            ' uses the same pairing.
            Nco3Support.FillImportSapTable(mRfcFunction, "I_T_PARAMS", GetType(RSZW_IPAR_OBJDEQUEUE), I_T_PARAMS)
            ' A False return skips every read below, leaving the message type and the message
            ' table untouched.
            If Nco3Support.InvokeRfcFunction(Me.mNCoDestination, mRfcFunction, E_SUBRC) Then
                ' The message type is read first and with no condition, so it reflects the remote
                ' result even when the status is nonzero.
                E_MAX_MESSAGE_TYPE = Nco3Support.GetExportParameter(mRfcFunction, "E_MAX_MESSAGE_TYPE")
                ' The same zero test guards the status read as elsewhere: 0 here and an export of
                ' 4 yields 4, while 1 here stays 1.
                If (E_SUBRC = 0) Then
                    E_SUBRC = CInt(Nco3Support.GetExportParameter(mRfcFunction, "E_SUBRC"))
                End If
                ' Message rows are read last, after the status, and regardless of its value.
                Nco3Support.FillExportSapTable(mRfcFunction, "E_T_MESSAGE", GetType(BICS_PROV_MESSAGE), E_T_MESSAGE, True)
            End If
        End If
    End Sub
    
    ''' <summary>
    ''' Calls RZX2_MIG3X70_DATA_GET, which takes no imports, and returns nine string exports E_DATA1
    ''' to E_DATA9 plus the message type, the status and the message table.
    ''' </summary>
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/RZX2_MIG3X70_DATA_GET", RequestNamespace:="urn:sap-com:document:sap:rfc:functions", RequestElementName:="RZX2_MIG3X70_DATA_GET", ResponseNamespace:="urn:sap-com:document:sap:rfc:functions", ResponseElementName:="RZX2_MIG3X70_DATA_GET.Response")>  _
    Public Overridable Sub RZX2_MIG3X70_DATA_GET(<System.Xml.Serialization.XmlElementAttribute("E_DATA1", IsNullable:=false, Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)> ByRef E_DATA1 As String _
                    , <System.Xml.Serialization.XmlElementAttribute("E_DATA2", IsNullable:=false, Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)> ByRef E_DATA2 As String _
                    , <System.Xml.Serialization.XmlElementAttribute("E_DATA3", IsNullable:=false, Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)> ByRef E_DATA3 As String _
                    , <System.Xml.Serialization.XmlElementAttribute("E_DATA4", IsNullable:=false, Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)> ByRef E_DATA4 As String _
                    , <System.Xml.Serialization.XmlElementAttribute("E_DATA5", IsNullable:=false, Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)> ByRef E_DATA5 As String _
                    , <System.Xml.Serialization.XmlElementAttribute("E_DATA6", IsNullable:=false, Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)> ByRef E_DATA6 As String _
                    , <System.Xml.Serialization.XmlElementAttribute("E_DATA7", IsNullable:=false, Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)> ByRef E_DATA7 As String _
                    , <System.Xml.Serialization.XmlElementAttribute("E_DATA8", IsNullable:=false, Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)> ByRef E_DATA8 As String _
                    , <System.Xml.Serialization.XmlElementAttribute("E_DATA9", IsNullable:=false, Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)> ByRef E_DATA9 As String _
                    , <System.Xml.Serialization.XmlElementAttribute("E_MAX_MESSAGE_TYPE", IsNullable:=false, Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)> ByRef E_MAX_MESSAGE_TYPE As String _
                    , <System.Xml.Serialization.XmlElementAttribute("E_SUBRC", IsNullable:=false, Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)> ByRef E_SUBRC As Integer _
                    , <System.Xml.Serialization.XmlArrayAttribute("E_T_MESSAGE", IsNullable:=false, Form:=System.Xml.Schema.XmlSchemaForm.Unqualified), _
                     System.Xml.Serialization.XmlArrayItemAttribute("item", IsNullable:=false, Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)> ByRef E_T_MESSAGE As BICS_PROV_T_MESSAGE)
        ' Creation receives E_SUBRC like the other methods; since there are no inputs, the
        ' destination is the only thing that varies between calls.
        Dim mRfcFunction As Global.SAP.Middleware.Connector.IRfcFunction = Nco3Support.CreateRfcFunction(Me.mNCoDestination, "RZX2_MIG3X70_DATA_GET", E_SUBRC)
        ' With no import step, a non-Nothing function object goes straight to invocation.
        If (Not (mRfcFunction) Is Nothing) Then
            ' Every export read depends on this returning True; otherwise all nine strings keep
            ' the caller's values.
            If Nco3Support.InvokeRfcFunction(Me.mNCoDestination, mRfcFunction, E_SUBRC) Then
                ' The nine data fields are read one by one in numeric order, each under its own
                ' export name. A new field needs both a new ByRef parameter and a matching read
                ' here.
                E_DATA1 = Nco3Support.GetExportParameter(mRfcFunction, "E_DATA1")
                E_DATA2 = Nco3Support.GetExportParameter(mRfcFunction, "E_DATA2")
                E_DATA3 = Nco3Support.GetExportParameter(mRfcFunction, "E_DATA3")
                E_DATA4 = Nco3Support.GetExportParameter(mRfcFunction, "E_DATA4")
                E_DATA5 = Nco3Support.GetExportParameter(mRfcFunction, "E_DATA5")
                E_DATA6 = Nco3Support.GetExportParameter(mRfcFunction, "E_DATA6")
                E_DATA7 = Nco3Support.GetExportParameter(mRfcFunction, "E_DATA7")
                E_DATA8 = Nco3Support.GetExportParameter(mRfcFunction, "E_DATA8")
                E_DATA9 = Nco3Support.GetExportParameter(mRfcFunction, "E_DATA9")
                ' Read after the data fields and before the status, again without any condition.
                E_MAX_MESSAGE_TYPE = Nco3Support.GetExportParameter(mRfcFunction, "E_MAX_MESSAGE_TYPE")
                ' The remote status is taken only when E_SUBRC is still 0 at this point.
                If (E_SUBRC = 0) Then
                    E_SUBRC = CInt(Nco3Support.GetExportParameter(mRfcFunction, "E_SUBRC"))
                End If
                ' Message rows are mapped with BICS_PROV_MESSAGE like every other message table in
                ' this class.
                Nco3Support.FillExportSapTable(mRfcFunction, "E_T_MESSAGE", GetType(BICS_PROV_MESSAGE), E_T_MESSAGE, True)
            End If
        End If
    End Sub
    
    ''' <summary>
    ''' Calls RZX2_OBJECT_DEQUEUE with one table and returns only E_SUBRC. Nothing else comes back,
    ''' so the status is the caller's sole indication of the outcome.
    ''' </summary>
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/RZX2_OBJECT_DEQUEUE", RequestNamespace:="urn:sap-com:document:sap:rfc:functions", RequestElementName:="RZX2_OBJECT_DEQUEUE", ResponseNamespace:="urn:sap-com:document:sap:rfc:functions", ResponseElementName:="RZX2_OBJECT_DEQUEUE.Response")>  _
    Public Overridable Sub RZX2_OBJECT_DEQUEUE(<System.Xml.Serialization.XmlElementAttribute("E_SUBRC", IsNullable:=false, Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)> ByRef E_SUBRC As Integer _
                    , <System.Xml.Serialization.XmlArrayAttribute("I_T_PARAMS", IsNullable:=false, Form:=System.Xml.Schema.XmlSchemaForm.Unqualified), _
                     System.Xml.Serialization.XmlArrayItemAttribute("item", IsNullable:=false, Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)> ByRef I_T_PARAMS As RSZW_IPAR_OBJDEQUEUETable)
        ' E_SUBRC is the only output, so whatever the helpers leave in it decides the whole result
        ' of this method.
        Dim mRfcFunction As Global.SAP.Middleware.Connector.IRfcFunction = Nco3Support.CreateRfcFunction(Me.mNCoDestination, "RZX2_OBJECT_DEQUEUE", E_SUBRC)
        If (Not (mRfcFunction) Is Nothing) Then
            ' The parameter table is the only import.
            Nco3Support.FillImportSapTable(mRfcFunction, "I_T_PARAMS", GetType(RSZW_IPAR_OBJDEQUEUE), I_T_PARAMS)
            ' After a True invoke only the status is read; there are no other exports to copy.
            If Nco3Support.InvokeRfcFunction(Me.mNCoDestination, mRfcFunction, E_SUBRC) Then
                ' If the value is 0 here, the remote export replaces it; a nonzero value is
                ' returned unchanged.
                If (E_SUBRC = 0) Then
                    E_SUBRC = CInt(Nco3Support.GetExportParameter(mRfcFunction, "E_SUBRC"))
                End If
            End If
        End If
    End Sub
    
    ''' <summary>
    ''' Sends I_T_PARAMS rows to RZX2_HTML_ESCAPE and returns E_T_PARAMS rows and the status. Any
    ''' transformation of the content happens remotely; this method only moves the two tables.
    ''' </summary>
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/RZX2_HTML_ESCAPE", RequestNamespace:="urn:sap-com:document:sap:rfc:functions", RequestElementName:="RZX2_HTML_ESCAPE", ResponseNamespace:="urn:sap-com:document:sap:rfc:functions", ResponseElementName:="RZX2_HTML_ESCAPE.Response")>  _
    Public Overridable Sub RZX2_HTML_ESCAPE(<System.Xml.Serialization.XmlElementAttribute("E_SUBRC", IsNullable:=false, Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)> ByRef E_SUBRC As Integer _
                    , <System.Xml.Serialization.XmlArrayAttribute("E_T_PARAMS", IsNullable:=false, Form:=System.Xml.Schema.XmlSchemaForm.Unqualified), _
                     System.Xml.Serialization.XmlArrayItemAttribute("item", IsNullable:=false, Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)> ByRef E_T_PARAMS As RSZW_EPAR_ESCAPETable _
                    , <System.Xml.Serialization.XmlArrayAttribute("I_T_PARAMS", IsNullable:=false, Form:=System.Xml.Schema.XmlSchemaForm.Unqualified), _
                     System.Xml.Serialization.XmlArrayItemAttribute("item", IsNullable:=false, Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)> ByRef I_T_PARAMS As RSZW_IPAR_ESCAPETable)
        ' Creation uses the same destination and status argument as the other methods.
        Dim mRfcFunction As Global.SAP.Middleware.Connector.IRfcFunction = Nco3Support.CreateRfcFunction(Me.mNCoDestination, "RZX2_HTML_ESCAPE", E_SUBRC)
        If (Not (mRfcFunction) Is Nothing) Then
            ' Input rows use RSZW_IPAR_ESCAPE; the output rows below use a different type,
            ' RSZW_EPAR_ESCAPE.
            Nco3Support.FillImportSapTable(mRfcFunction, "I_T_PARAMS", GetType(RSZW_IPAR_ESCAPE), I_T_PARAMS)
            ' Only a True return leads to the status and result table being read.
            If Nco3Support.InvokeRfcFunction(Me.mNCoDestination, mRfcFunction, E_SUBRC) Then
                ' Keeps an earlier nonzero status and otherwise takes the remote one.
                If (E_SUBRC = 0) Then
                    E_SUBRC = CInt(Nco3Support.GetExportParameter(mRfcFunction, "E_SUBRC"))
                End If
                ' The result table is read even when the status is nonzero, so callers check
                ' E_SUBRC before using its rows.
                Nco3Support.FillExportSapTable(mRfcFunction, "E_T_PARAMS", GetType(RSZW_EPAR_ESCAPE), E_T_PARAMS, True)
            End If
        End If
    End Sub
    
    ''' <summary>
    ''' Calls RZX2_ITEM_GET with one parameter table and returns five tables: blob data, blob info,
    ''' items, item attributes and result parameters. Its blob, item and attribute tables share
    ''' types with the C_ tables of RZX2_ITEM_SET, so rows read here can be passed there.
    ''' </summary>
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/RZX2_ITEM_GET", RequestNamespace:="urn:sap-com:document:sap:rfc:functions", RequestElementName:="RZX2_ITEM_GET", ResponseNamespace:="urn:sap-com:document:sap:rfc:functions", ResponseElementName:="RZX2_ITEM_GET.Response")>  _
    Public Overridable Sub RZX2_ITEM_GET(<System.Xml.Serialization.XmlElementAttribute("E_SUBRC", IsNullable:=false, Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)> ByRef E_SUBRC As Integer _
                    , <System.Xml.Serialization.XmlArrayAttribute("E_T_BLOBDATA", IsNullable:=false, Form:=System.Xml.Schema.XmlSchemaForm.Unqualified), _
                     System.Xml.Serialization.XmlArrayItemAttribute("item", IsNullable:=false, Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)> ByRef E_T_BLOBDATA As RSZW_BLOBDATATable _
                    , <System.Xml.Serialization.XmlArrayAttribute("E_T_BLOBINFO", IsNullable:=false, Form:=System.Xml.Schema.XmlSchemaForm.Unqualified), _
                     System.Xml.Serialization.XmlArrayItemAttribute("item", IsNullable:=false, Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)> ByRef E_T_BLOBINFO As RSZW_BLOBINFOTable _
                    , <System.Xml.Serialization.XmlArrayAttribute("E_T_ITEM", IsNullable:=false, Form:=System.Xml.Schema.XmlSchemaForm.Unqualified), _
                     System.Xml.Serialization.XmlArrayItemAttribute("item", IsNullable:=false, Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)> ByRef E_T_ITEM As RSZW_ITEMTable _
                    , <System.Xml.Serialization.XmlArrayAttribute("E_T_ITEMATTR", IsNullable:=false, Form:=System.Xml.Schema.XmlSchemaForm.Unqualified), _
                     System.Xml.Serialization.XmlArrayItemAttribute("item", IsNullable:=false, Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)> ByRef E_T_ITEMATTR As RSZW_ITEMATTRTable _
                    , <System.Xml.Serialization.XmlArrayAttribute("E_T_PARAMS", IsNullable:=false, Form:=System.Xml.Schema.XmlSchemaForm.Unqualified), _
                     System.Xml.Serialization.XmlArrayItemAttribute("item", IsNullable:=false, Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)> ByRef E_T_PARAMS As RSZW_EPAR_ITEMGETTable _
                    , <System.Xml.Serialization.XmlArrayAttribute("I_T_PARAMS", IsNullable:=false, Form:=System.Xml.Schema.XmlSchemaForm.Unqualified), _
                     System.Xml.Serialization.XmlArrayItemAttribute("item", IsNullable:=false, Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)> ByRef I_T_PARAMS As RSZW_IPAR_ITEMGETTable)
        ' Creation also receives E_SUBRC, and the same status rule as elsewhere applies after the
        ' invoke.
        Dim mRfcFunction As Global.SAP.Middleware.Connector.IRfcFunction = Nco3Support.CreateRfcFunction(Me.mNCoDestination, "RZX2_ITEM_GET", E_SUBRC)
        If (Not (mRfcFunction) Is Nothing) Then
            ' I_T_PARAMS is the only import; every other table parameter of this method is output
            ' only.
            Nco3Support.FillImportSapTable(mRfcFunction, "I_T_PARAMS", GetType(RSZW_IPAR_ITEMGET), I_T_PARAMS)
            ' A False return leaves all five output tables as the caller passed them.
            If Nco3Support.InvokeRfcFunction(Me.mNCoDestination, mRfcFunction, E_SUBRC) Then
                ' The remote status replaces E_SUBRC only when it is 0 at this point.
                If (E_SUBRC = 0) Then
                    E_SUBRC = CInt(Nco3Support.GetExportParameter(mRfcFunction, "E_SUBRC"))
                End If
                ' The five export tables are read in a fixed order after the status and regardless
                ' of its value; each read names its own export.
                Nco3Support.FillExportSapTable(mRfcFunction, "E_T_BLOBDATA", GetType(RSZW_BLOBDATA), E_T_BLOBDATA, True)
                Nco3Support.FillExportSapTable(mRfcFunction, "E_T_BLOBINFO", GetType(RSZW_BLOBINFO), E_T_BLOBINFO, True)
                ' Item rows are RSZW_ITEM, the same row type used for C_T_ITEM by RZX2_ITEM_SET
                ' and RZX2_TEMPLATE_INFO_GET.
                Nco3Support.FillExportSapTable(mRfcFunction, "E_T_ITEM", GetType(RSZW_ITEM), E_T_ITEM, True)
                Nco3Support.FillExportSapTable(mRfcFunction, "E_T_ITEMATTR", GetType(RSZW_ITEMATTR), E_T_ITEMATTR, True)
                ' The result parameters are read last, as RSZW_EPAR_ITEMGET rows.
                Nco3Support.FillExportSapTable(mRfcFunction, "E_T_PARAMS", GetType(RSZW_EPAR_ITEMGET), E_T_PARAMS, True)
            End If
        End If
    End Sub
    
    ''' <summary>
    ''' Calls RZX2_TREE_DELETE_RFC with a parameter table and returns only the status. Its row type
    ''' RSZW_IPAR_OBJ_DELETE is a distinct type from the RSZW_IPAR_OBJDELETE rows used by
    ''' RZX2_OBJECT_DELETE.
    ''' </summary>
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/RZX2_TREE_DELETE_RFC", RequestNamespace:="urn:sap-com:document:sap:rfc:functions", RequestElementName:="RZX2_TREE_DELETE_RFC", ResponseNamespace:="urn:sap-com:document:sap:rfc:functions", ResponseElementName:="RZX2_TREE_DELETE_RFC.Response")>  _
    Public Overridable Sub RZX2_TREE_DELETE_RFC(<System.Xml.Serialization.XmlElementAttribute("E_SUBRC", IsNullable:=false, Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)> ByRef E_SUBRC As Integer _
                    , <System.Xml.Serialization.XmlArrayAttribute("I_T_PARAMS", IsNullable:=false, Form:=System.Xml.Schema.XmlSchemaForm.Unqualified), _
                     System.Xml.Serialization.XmlArrayItemAttribute("item", IsNullable:=false, Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)> ByRef I_T_PARAMS As RSZW_IPAR_OBJ_DELETETable)
        ' Creation also receives E_SUBRC, which is the only value this method returns.
        Dim mRfcFunction As Global.SAP.Middleware.Connector.IRfcFunction = Nco3Support.CreateRfcFunction(Me.mNCoDestination, "RZX2_TREE_DELETE_RFC", E_SUBRC)
        If (Not (mRfcFunction) Is Nothing) Then
            ' The row type here contains an underscore before DELETE; it has to match the rows of
            ' RSZW_IPAR_OBJ_DELETETable.
            Nco3Support.FillImportSapTable(mRfcFunction, "I_T_PARAMS", GetType(RSZW_IPAR_OBJ_DELETE), I_T_PARAMS)
            ' After a True invoke only the status is read.
            If Nco3Support.InvokeRfcFunction(Me.mNCoDestination, mRfcFunction, E_SUBRC) Then
                ' A zero status lets the remote value through; anything else is kept as it is.
                If (E_SUBRC = 0) Then
                    E_SUBRC = CInt(Nco3Support.GetExportParameter(mRfcFunction, "E_SUBRC"))
                End If
            End If
        End If
    End Sub
    
    ''' <summary>
    ''' Sends four round-trip tables plus I_T_PARAMS to RZX2_ITEM_SET. After a True invoke it
    ''' refills the same four tables and E_T_PARAMS from the result. Because the C_ tables are
    ''' overwritten afterwards, a caller that needs its original rows keeps its own copy before
    ''' calling.
    ''' </summary>
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/RZX2_ITEM_SET", RequestNamespace:="urn:sap-com:document:sap:rfc:functions", RequestElementName:="RZX2_ITEM_SET", ResponseNamespace:="urn:sap-com:document:sap:rfc:functions", ResponseElementName:="RZX2_ITEM_SET.Response")>  _
    Public Overridable Sub RZX2_ITEM_SET(<System.Xml.Serialization.XmlElementAttribute("E_SUBRC", IsNullable:=false, Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)> ByRef E_SUBRC As Integer _
                    , <System.Xml.Serialization.XmlArrayAttribute("C_T_BLOBDATA", IsNullable:=false, Form:=System.Xml.Schema.XmlSchemaForm.Unqualified), _
                     System.Xml.Serialization.XmlArrayItemAttribute("item", IsNullable:=false, Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)> ByRef C_T_BLOBDATA As RSZW_BLOBDATATable _
                    , <System.Xml.Serialization.XmlArrayAttribute("C_T_BLOBINFO", IsNullable:=false, Form:=System.Xml.Schema.XmlSchemaForm.Unqualified), _
                     System.Xml.Serialization.XmlArrayItemAttribute("item", IsNullable:=false, Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)> ByRef C_T_BLOBINFO As RSZW_BLOBINFOTable _
                    , <System.Xml.Serialization.XmlArrayAttribute("C_T_ITEM", IsNullable:=false, Form:=System.Xml.Schema.XmlSchemaForm.Unqualified), _
                     System.Xml.Serialization.XmlArrayItemAttribute("item", IsNullable:=false, Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)> ByRef C_T_ITEM As RSZW_ITEMTable _
                    , <System.Xml.Serialization.XmlArrayAttribute("C_T_ITEMATTR", IsNullable:=false, Form:=System.Xml.Schema.XmlSchemaForm.Unqualified), _
                     System.Xml.Serialization.XmlArrayItemAttribute("item", IsNullable:=false, Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)> ByRef C_T_ITEMATTR As RSZW_ITEMATTRTable _
                    , <System.Xml.Serialization.XmlArrayAttribute("E_T_PARAMS", IsNullable:=false, Form:=System.Xml.Schema.XmlSchemaForm.Unqualified), _
                     System.Xml.Serialization.XmlArrayItemAttribute("item", IsNullable:=false, Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)> ByRef E_T_PARAMS As RSZW_EPAR_ITEMSETTable _
                    , <System.Xml.Serialization.XmlArrayAttribute("I_T_PARAMS", IsNullable:=false, Form:=System.Xml.Schema.XmlSchemaForm.Unqualified), _
                     System.Xml.Serialization.XmlArrayItemAttribute("item", IsNullable:=false, Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)> ByRef I_T_PARAMS As RSZW_IPAR_ITEMSETTable)
        ' Creation also receives E_SUBRC, as in the other methods.
        Dim mRfcFunction As Global.SAP.Middleware.Connector.IRfcFunction = Nco3Support.CreateRfcFunction(Me.mNCoDestination, "RZX2_ITEM_SET", E_SUBRC)
        If (Not (mRfcFunction) Is Nothing) Then
            ' Imports are written in the order blob data, blob info, item, item attributes,
            ' parameters; the reads after the call follow the same order for the C_ tables.
            Nco3Support.FillImportSapTable(mRfcFunction, "C_T_BLOBDATA", GetType(RSZW_BLOBDATA), C_T_BLOBDATA)
            Nco3Support.FillImportSapTable(mRfcFunction, "C_T_BLOBINFO", GetType(RSZW_BLOBINFO), C_T_BLOBINFO)
            Nco3Support.FillImportSapTable(mRfcFunction, "C_T_ITEM", GetType(RSZW_ITEM), C_T_ITEM)
            ' Item attribute rows are RSZW_ITEMATTR, the type RZX2_ITEM_GET returns in
            ' E_T_ITEMATTR.
            Nco3Support.FillImportSapTable(mRfcFunction, "C_T_ITEMATTR", GetType(RSZW_ITEMATTR), C_T_ITEMATTR)
            Nco3Support.FillImportSapTable(mRfcFunction, "I_T_PARAMS", GetType(RSZW_IPAR_ITEMSET), I_T_PARAMS)
            ' Exports are read only after a True return; otherwise the four C_ tables still hold
            ' what was sent.
            If Nco3Support.InvokeRfcFunction(Me.mNCoDestination, mRfcFunction, E_SUBRC) Then
                ' The status rule matches the other methods: 0 here and an export of 4 gives 4.
                If (E_SUBRC = 0) Then
                    E_SUBRC = CInt(Nco3Support.GetExportParameter(mRfcFunction, "E_SUBRC"))
                End If
                ' The round-trip tables are read back before E_T_PARAMS, and all five reads run
                ' whatever the status is.
                Nco3Support.FillExportSapTable(mRfcFunction, "C_T_BLOBDATA", GetType(RSZW_BLOBDATA), C_T_BLOBDATA, True)
                Nco3Support.FillExportSapTable(mRfcFunction, "C_T_BLOBINFO", GetType(RSZW_BLOBINFO), C_T_BLOBINFO, True)
                Nco3Support.FillExportSapTable(mRfcFunction, "C_T_ITEM", GetType(RSZW_ITEM), C_T_ITEM, True)
                Nco3Support.FillExportSapTable(mRfcFunction, "C_T_ITEMATTR", GetType(RSZW_ITEMATTR), C_T_ITEMATTR, True)
                ' The result parameters arrive as RSZW_EPAR_ITEMSET rows, a different type from
                ' the RSZW_IPAR_ITEMSET input rows.
                Nco3Support.FillExportSapTable(mRfcFunction, "E_T_PARAMS", GetType(RSZW_EPAR_ITEMSET), E_T_PARAMS, True)
            End If
        End If
    End Sub
    
    ''' <summary>
    ''' Calls RZX2_OBJECT_ENQUEUE with an RSZW_IPAR_OBJENQUEUE table and returns only the status,
    ''' the same shape as RZX2_OBJECT_DEQUEUE. RZX2_BOBJ_ENQUEUE takes the same row type and
    ''' additionally returns messages.
    ''' </summary>
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/RZX2_OBJECT_ENQUEUE", RequestNamespace:="urn:sap-com:document:sap:rfc:functions", RequestElementName:="RZX2_OBJECT_ENQUEUE", ResponseNamespace:="urn:sap-com:document:sap:rfc:functions", ResponseElementName:="RZX2_OBJECT_ENQUEUE.Response")>  _
    Public Overridable Sub RZX2_OBJECT_ENQUEUE(<System.Xml.Serialization.XmlElementAttribute("E_SUBRC", IsNullable:=false, Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)> ByRef E_SUBRC As Integer _
                    , <System.Xml.Serialization.XmlArrayAttribute("I_T_PARAMS", IsNullable:=false, Form:=System.Xml.Schema.XmlSchemaForm.Unqualified), _
                     System.Xml.Serialization.XmlArrayItemAttribute("item", IsNullable:=false, Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)> ByRef I_T_PARAMS As RSZW_IPAR_OBJENQUEUETable)
        ' E_SUBRC is the single output, so its value after the helpers and the zero check below is
        ' the whole result.
        Dim mRfcFunction As Global.SAP.Middleware.Connector.IRfcFunction = Nco3Support.CreateRfcFunction(Me.mNCoDestination, "RZX2_OBJECT_ENQUEUE", E_SUBRC)
        If (Not (mRfcFunction) Is Nothing) Then
            ' The parameter table is the only thing sent.
            Nco3Support.FillImportSapTable(mRfcFunction, "I_T_PARAMS", GetType(RSZW_IPAR_OBJENQUEUE), I_T_PARAMS)
            ' Only the status is read after a True invoke.
            If Nco3Support.InvokeRfcFunction(Me.mNCoDestination, mRfcFunction, E_SUBRC) Then
                ' A status already nonzero here is kept; otherwise the remote export is taken.
                If (E_SUBRC = 0) Then
                    E_SUBRC = CInt(Nco3Support.GetExportParameter(mRfcFunction, "E_SUBRC"))
                End If
            End If
        End If
    End Sub
    
    ''' <summary>
    ''' Sends RSZW_IPAR_STYLESH rows to RZX2_GET_STYLESHEETS and returns the status and an E_T_LIST
    ''' table of W3HTML rows.
    ''' </summary>
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/RZX2_GET_STYLESHEETS", RequestNamespace:="urn:sap-com:document:sap:rfc:functions", RequestElementName:="RZX2_GET_STYLESHEETS", ResponseNamespace:="urn:sap-com:document:sap:rfc:functions", ResponseElementName:="RZX2_GET_STYLESHEETS.Response")>  _
    Public Overridable Sub RZX2_GET_STYLESHEETS(<System.Xml.Serialization.XmlElementAttribute("E_SUBRC", IsNullable:=false, Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)> ByRef E_SUBRC As Integer _
                    , <System.Xml.Serialization.XmlArrayAttribute("E_T_LIST", IsNullable:=false, Form:=System.Xml.Schema.XmlSchemaForm.Unqualified), _
                     System.Xml.Serialization.XmlArrayItemAttribute("item", IsNullable:=false, Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)> ByRef E_T_LIST As W3HTMLTable _
                    , <System.Xml.Serialization.XmlArrayAttribute("I_T_PARAMS", IsNullable:=false, Form:=System.Xml.Schema.XmlSchemaForm.Unqualified), _
                     System.Xml.Serialization.XmlArrayItemAttribute("item", IsNullable:=false, Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)> ByRef I_T_PARAMS As RSZW_IPAR_STYLESHTable)
        ' Creation receives E_SUBRC as in the other methods.
        Dim mRfcFunction As Global.SAP.Middleware.Connector.IRfcFunction = Nco3Support.CreateRfcFunction(Me.mNCoDestination, "RZX2_GET_STYLESHEETS", E_SUBRC)
        If (Not (mRfcFunction) Is Nothing) Then
            ' The one import table.
            Nco3Support.FillImportSapTable(mRfcFunction, "I_T_PARAMS", GetType(RSZW_IPAR_STYLESH), I_T_PARAMS)
            ' A False return leaves E_T_LIST as passed in.
            If Nco3Support.InvokeRfcFunction(Me.mNCoDestination, mRfcFunction, E_SUBRC) Then
                ' The remote status is read only while E_SUBRC is 0.
                If (E_SUBRC = 0) Then
                    E_SUBRC = CInt(Nco3Support.GetExportParameter(mRfcFunction, "E_SUBRC"))
                End If
                ' E_T_LIST is read regardless of the status, using W3HTML as its row type.
                Nco3Support.FillExportSapTable(mRfcFunction, "E_T_LIST", GetType(W3HTML), E_T_LIST, True)
            End If
        End If
    End Sub
    
    ''' <summary>
    ''' Sends RSZW_IPAR_URLSET rows to RZX2_IVIEW_SAVE and returns only the status; no result table
    ''' is read.
    ''' </summary>
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/RZX2_IVIEW_SAVE", RequestNamespace:="urn:sap-com:document:sap:rfc:functions", RequestElementName:="RZX2_IVIEW_SAVE", ResponseNamespace:="urn:sap-com:document:sap:rfc:functions", ResponseElementName:="RZX2_IVIEW_SAVE.Response")>  _
    Public Overridable Sub RZX2_IVIEW_SAVE(<System.Xml.Serialization.XmlElementAttribute("E_SUBRC", IsNullable:=false, Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)> ByRef E_SUBRC As Integer _
                    , <System.Xml.Serialization.XmlArrayAttribute("I_T_PARAMS", IsNullable:=false, Form:=System.Xml.Schema.XmlSchemaForm.Unqualified), _
                     System.Xml.Serialization.XmlArrayItemAttribute("item", IsNullable:=false, Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)> ByRef I_T_PARAMS As RSZW_IPAR_URLSETTable)
        ' Creation receives E_SUBRC, the method's only output.
        Dim mRfcFunction As Global.SAP.Middleware.Connector.IRfcFunction = Nco3Support.CreateRfcFunction(Me.mNCoDestination, "RZX2_IVIEW_SAVE", E_SUBRC)
        If (Not (mRfcFunction) Is Nothing) Then
            ' The single import table.
            Nco3Support.FillImportSapTable(mRfcFunction, "I_T_PARAMS", GetType(RSZW_IPAR_URLSET), I_T_PARAMS)
            ' After a True invoke the status is the only export read.
            If Nco3Support.InvokeRfcFunction(Me.mNCoDestination, mRfcFunction, E_SUBRC) Then
                ' A nonzero status at this point is returned as is.
                If (E_SUBRC = 0) Then
                    E_SUBRC = CInt(Nco3Support.GetExportParameter(mRfcFunction, "E_SUBRC"))
                End If
            End If
        End If
    End Sub
    
    ''' <summary>
    ''' Calls RZX2_TEMPLATE_INFO_GET with I_T_PARAMS and two round-trip tables, C_T_ITEM and
    ''' C_T_QUERYVIEW, and returns seven further tables. The blob tables come in two pairs,
    ''' E_T_BLOBDATA/E_T_BLOBINFO and E_T_ITEMBLOBDATA/E_T_ITEMBLOBINFO, which share row types and
    ''' differ only in export name.
    ''' </summary>
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/RZX2_TEMPLATE_INFO_GET", RequestNamespace:="urn:sap-com:document:sap:rfc:functions", RequestElementName:="RZX2_TEMPLATE_INFO_GET", ResponseNamespace:="urn:sap-com:document:sap:rfc:functions", ResponseElementName:="RZX2_TEMPLATE_INFO_GET.Response")>  _
    Public Overridable Sub RZX2_TEMPLATE_INFO_GET(<System.Xml.Serialization.XmlElementAttribute("E_SUBRC", IsNullable:=false, Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)> ByRef E_SUBRC As Integer _
                    , <System.Xml.Serialization.XmlArrayAttribute("C_T_ITEM", IsNullable:=false, Form:=System.Xml.Schema.XmlSchemaForm.Unqualified), _
                     System.Xml.Serialization.XmlArrayItemAttribute("item", IsNullable:=false, Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)> ByRef C_T_ITEM As RSZW_ITEMTable _
                    , <System.Xml.Serialization.XmlArrayAttribute("C_T_QUERYVIEW", IsNullable:=false, Form:=System.Xml.Schema.XmlSchemaForm.Unqualified), _
                     System.Xml.Serialization.XmlArrayItemAttribute("item", IsNullable:=false, Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)> ByRef C_T_QUERYVIEW As RSZW_QUERYVIEWTable _
                    , <System.Xml.Serialization.XmlArrayAttribute("E_T_BLOBDATA", IsNullable:=false, Form:=System.Xml.Schema.XmlSchemaForm.Unqualified), _
                     System.Xml.Serialization.XmlArrayItemAttribute("item", IsNullable:=false, Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)> ByRef E_T_BLOBDATA As RSZW_BLOBDATATable _
                    , <System.Xml.Serialization.XmlArrayAttribute("E_T_BLOBINFO", IsNullable:=false, Form:=System.Xml.Schema.XmlSchemaForm.Unqualified), _
                     System.Xml.Serialization.XmlArrayItemAttribute("item", IsNullable:=false, Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)> ByRef E_T_BLOBINFO As RSZW_BLOBINFOTable _
                    , <System.Xml.Serialization.XmlArrayAttribute("E_T_ITEMATTR", IsNullable:=false, Form:=System.Xml.Schema.XmlSchemaForm.Unqualified), _
                     System.Xml.Serialization.XmlArrayItemAttribute("item", IsNullable:=false, Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)> ByRef E_T_ITEMATTR As RSZW_ITEMATTRTable _
                    , <System.Xml.Serialization.XmlArrayAttribute("E_T_ITEMBLOBDATA", IsNullable:=false, Form:=System.Xml.Schema.XmlSchemaForm.Unqualified), _
                     System.Xml.Serialization.XmlArrayItemAttribute("item", IsNullable:=false, Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)> ByRef E_T_ITEMBLOBDATA As RSZW_BLOBDATATable _
                    , <System.Xml.Serialization.XmlArrayAttribute("E_T_ITEMBLOBINFO", IsNullable:=false, Form:=System.Xml.Schema.XmlSchemaForm.Unqualified), _
                     System.Xml.Serialization.XmlArrayItemAttribute("item", IsNullable:=false, Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)> ByRef E_T_ITEMBLOBINFO As RSZW_BLOBINFOTable _
                    , <System.Xml.Serialization.XmlArrayAttribute("E_T_PARAMS", IsNullable:=false, Form:=System.Xml.Schema.XmlSchemaForm.Unqualified), _
                     System.Xml.Serialization.XmlArrayItemAttribute("item", IsNullable:=false, Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)> ByRef E_T_PARAMS As RSZW_EPAR_TMPLINFOGETTable _
                    , <System.Xml.Serialization.XmlArrayAttribute("E_T_TEMPLATE", IsNullable:=false, Form:=System.Xml.Schema.XmlSchemaForm.Unqualified), _
                     System.Xml.Serialization.XmlArrayItemAttribute("item", IsNullable:=false, Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)> ByRef E_T_TEMPLATE As RSZW_TEMPLATETable _
                    , <System.Xml.Serialization.XmlArrayAttribute("I_T_PARAMS", IsNullable:=false, Form:=System.Xml.Schema.XmlSchemaForm.Unqualified), _
                     System.Xml.Serialization.XmlArrayItemAttribute("item", IsNullable:=false, Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)> ByRef I_T_PARAMS As RSZW_IPAR_TMPLINFOGETTable)
        ' Creation receives E_SUBRC as elsewhere.
        Dim mRfcFunction As Global.SAP.Middleware.Connector.IRfcFunction = Nco3Support.CreateRfcFunction(Me.mNCoDestination, "RZX2_TEMPLATE_INFO_GET", E_SUBRC)
        If (Not (mRfcFunction) Is Nothing) Then
            ' C_T_ITEM and C_T_QUERYVIEW are written here and read back after the call, so their
            ' contents afterwards come from the backend.
            Nco3Support.FillImportSapTable(mRfcFunction, "C_T_ITEM", GetType(RSZW_ITEM), C_T_ITEM)
            Nco3Support.FillImportSapTable(mRfcFunction, "C_T_QUERYVIEW", GetType(RSZW_QUERYVIEW), C_T_QUERYVIEW)
            ' The parameter table is written last among the imports; all three must be set before
            ' the invoke.
            Nco3Support.FillImportSapTable(mRfcFunction, "I_T_PARAMS", GetType(RSZW_IPAR_TMPLINFOGET), I_T_PARAMS)
            ' A False return leaves all nine table arguments as passed in.
            If Nco3Support.InvokeRfcFunction(Me.mNCoDestination, mRfcFunction, E_SUBRC) Then
                ' The remote status replaces E_SUBRC only while it is 0.
                If (E_SUBRC = 0) Then
                    E_SUBRC = CInt(Nco3Support.GetExportParameter(mRfcFunction, "E_SUBRC"))
                End If
                ' The export-only tables are read first, all regardless of the status.
                Nco3Support.FillExportSapTable(mRfcFunction, "E_T_BLOBDATA", GetType(RSZW_BLOBDATA), E_T_BLOBDATA, True)
                Nco3Support.FillExportSapTable(mRfcFunction, "E_T_BLOBINFO", GetType(RSZW_BLOBINFO), E_T_BLOBINFO, True)
                Nco3Support.FillExportSapTable(mRfcFunction, "E_T_ITEMATTR", GetType(RSZW_ITEMATTR), E_T_ITEMATTR, True)
                ' Same row types as the two blob tables above but read from different exports, so
                ' the export name alone decides which set lands in which argument.
                Nco3Support.FillExportSapTable(mRfcFunction, "E_T_ITEMBLOBDATA", GetType(RSZW_BLOBDATA), E_T_ITEMBLOBDATA, True)
                Nco3Support.FillExportSapTable(mRfcFunction, "E_T_ITEMBLOBINFO", GetType(RSZW_BLOBINFO), E_T_ITEMBLOBINFO, True)
                ' The result parameters arrive as RSZW_EPAR_TMPLINFOGET rows.
                Nco3Support.FillExportSapTable(mRfcFunction, "E_T_PARAMS", GetType(RSZW_EPAR_TMPLINFOGET), E_T_PARAMS, True)
                Nco3Support.FillExportSapTable(mRfcFunction, "E_T_TEMPLATE", GetType(RSZW_TEMPLATE), E_T_TEMPLATE, True)
                ' The round-trip tables are read back last here, unlike RZX2_ITEM_SET and
                ' RZX2_TEMPLATE_SET, where the C_ tables come first.
                Nco3Support.FillExportSapTable(mRfcFunction, "C_T_ITEM", GetType(RSZW_ITEM), C_T_ITEM, True)
                Nco3Support.FillExportSapTable(mRfcFunction, "C_T_QUERYVIEW", GetType(RSZW_QUERYVIEW), C_T_QUERYVIEW, True)
            End If
        End If
    End Sub
    
    ''' <summary>
    ''' Sends the I_TEMPLATE string, three round-trip tables and I_T_PARAMS to RZX2_TEMPLATE_SET.
    ''' After a True invoke it refills the three C_ tables and E_T_PARAMS. I_TEMPLATE is ByVal and
    ''' is never read back; RZX2_TEMPLATE_GET is the method that returns a template string, as
    ''' E_TEMPLATE.
    ''' </summary>
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/RZX2_TEMPLATE_SET", RequestNamespace:="urn:sap-com:document:sap:rfc:functions", RequestElementName:="RZX2_TEMPLATE_SET", ResponseNamespace:="urn:sap-com:document:sap:rfc:functions", ResponseElementName:="RZX2_TEMPLATE_SET.Response")>  _
    Public Overridable Sub RZX2_TEMPLATE_SET(<System.Xml.Serialization.XmlElementAttribute("I_TEMPLATE", IsNullable:=false, Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)> ByVal I_TEMPLATE As String _
                    , <System.Xml.Serialization.XmlElementAttribute("E_SUBRC", IsNullable:=false, Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)> ByRef E_SUBRC As Integer _
                    , <System.Xml.Serialization.XmlArrayAttribute("C_T_BLOBDATA", IsNullable:=false, Form:=System.Xml.Schema.XmlSchemaForm.Unqualified), _
                     System.Xml.Serialization.XmlArrayItemAttribute("item", IsNullable:=false, Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)> ByRef C_T_BLOBDATA As RSZW_BLOBDATATable _
                    , <System.Xml.Serialization.XmlArrayAttribute("C_T_BLOBINFO", IsNullable:=false, Form:=System.Xml.Schema.XmlSchemaForm.Unqualified), _
                     System.Xml.Serialization.XmlArrayItemAttribute("item", IsNullable:=false, Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)> ByRef C_T_BLOBINFO As RSZW_BLOBINFOTable _
                    , <System.Xml.Serialization.XmlArrayAttribute("C_T_TEMPLATE", IsNullable:=false, Form:=System.Xml.Schema.XmlSchemaForm.Unqualified), _
                     System.Xml.Serialization.XmlArrayItemAttribute("item", IsNullable:=false, Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)> ByRef C_T_TEMPLATE As RSZW_TEMPLATETable _
                    , <System.Xml.Serialization.XmlArrayAttribute("E_T_PARAMS", IsNullable:=false, Form:=System.Xml.Schema.XmlSchemaForm.Unqualified), _
                     System.Xml.Serialization.XmlArrayItemAttribute("item", IsNullable:=false, Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)> ByRef E_T_PARAMS As RSZW_EPAR_TMPLSETTable _
                    , <System.Xml.Serialization.XmlArrayAttribute("I_T_PARAMS", IsNullable:=false, Form:=System.Xml.Schema.XmlSchemaForm.Unqualified), _
                     System.Xml.Serialization.XmlArrayItemAttribute("item", IsNullable:=false, Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)> ByRef I_T_PARAMS As RSZW_IPAR_TMPLSETTable)
        ' Creation receives E_SUBRC as in the other methods.
        Dim mRfcFunction As Global.SAP.Middleware.Connector.IRfcFunction = Nco3Support.CreateRfcFunction(Me.mNCoDestination, "RZX2_TEMPLATE_SET", E_SUBRC)
        If (Not (mRfcFunction) Is Nothing) Then
            ' The scalar import is set by name before the tables; each import has to be on the
            ' function object before the invoke below.
            mRfcFunction.SetValue("I_TEMPLATE", I_TEMPLATE)
            Nco3Support.FillImportSapTable(mRfcFunction, "C_T_BLOBDATA", GetType(RSZW_BLOBDATA), C_T_BLOBDATA)
            Nco3Support.FillImportSapTable(mRfcFunction, "C_T_BLOBINFO", GetType(RSZW_BLOBINFO), C_T_BLOBINFO)
            ' C_T_TEMPLATE uses RSZW_TEMPLATE rows, the type RZX2_TEMPLATE_INFO_GET returns in
            ' E_T_TEMPLATE.
            Nco3Support.FillImportSapTable(mRfcFunction, "C_T_TEMPLATE", GetType(RSZW_TEMPLATE), C_T_TEMPLATE)
            Nco3Support.FillImportSapTable(mRfcFunction, "I_T_PARAMS", GetType(RSZW_IPAR_TMPLSET), I_T_PARAMS)
            ' A False return leaves all four table arguments as passed in.
            If Nco3Support.InvokeRfcFunction(Me.mNCoDestination, mRfcFunction, E_SUBRC) Then
                ' A nonzero status from the helpers is kept; otherwise the remote value is taken.
                If (E_SUBRC = 0) Then
                    E_SUBRC = CInt(Nco3Support.GetExportParameter(mRfcFunction, "E_SUBRC"))
                End If
                ' The three C_ tables are read back first, then the result parameters, all
                ' regardless of the status.
                Nco3Support.FillExportSapTable(mRfcFunction, "C_T_BLOBDATA", GetType(RSZW_BLOBDATA), C_T_BLOBDATA, True)
                Nco3Support.FillExportSapTable(mRfcFunction, "C_T_BLOBINFO", GetType(RSZW_BLOBINFO), C_T_BLOBINFO, True)
                Nco3Support.FillExportSapTable(mRfcFunction, "C_T_TEMPLATE", GetType(RSZW_TEMPLATE), C_T_TEMPLATE, True)
                Nco3Support.FillExportSapTable(mRfcFunction, "E_T_PARAMS", GetType(RSZW_EPAR_TMPLSET), E_T_PARAMS, True)
            End If
        End If
    End Sub
    
    ''' <summary>
    ''' Follows the same sequence as RZX2_BTMP_SET, with RSDT_X_BITMHEAD in place of RSDT_X_BTMPHEAD
    ''' as the head type. I_DATA, I_S_PARAMS, the head and two text tables go out; the message type,
    ''' status, head, parameter structure and messages come back.
    ''' </summary>
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/RZX2_BITM_SET", RequestNamespace:="urn:sap-com:document:sap:rfc:functions", RequestElementName:="RZX2_BITM_SET", ResponseNamespace:="urn:sap-com:document:sap:rfc:functions", ResponseElementName:="RZX2_BITM_SET.Response")>  _
    Public Overridable Sub RZX2_BITM_SET(<System.Xml.Serialization.XmlElementAttribute("I_DATA", IsNullable:=false, Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)> ByVal I_DATA As String _
                    , <System.Xml.Serialization.XmlElementAttribute("I_S_PARAMS", IsNullable:=false, Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)> ByVal I_S_PARAMS As RSDT_IPAR_OBJSET _
                    , <System.Xml.Serialization.XmlElementAttribute("E_MAX_MESSAGE_TYPE", IsNullable:=false, Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)> ByRef E_MAX_MESSAGE_TYPE As String _
                    , <System.Xml.Serialization.XmlElementAttribute("E_S_PARAMS", IsNullable:=false, Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)> ByRef E_S_PARAMS As RSDT_EPAR_OBJSET _
                    , <System.Xml.Serialization.XmlElementAttribute("E_SUBRC", IsNullable:=false, Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)> ByRef E_SUBRC As Integer _
                    , <System.Xml.Serialization.XmlElementAttribute("C_S_HEAD", IsNullable:=false, Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)> ByRef C_S_HEAD As RSDT_X_BITMHEAD _
                    , <System.Xml.Serialization.XmlArrayAttribute("E_T_MESSAGE", IsNullable:=false, Form:=System.Xml.Schema.XmlSchemaForm.Unqualified), _
                     System.Xml.Serialization.XmlArrayItemAttribute("item", IsNullable:=false, Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)> ByRef E_T_MESSAGE As BICS_PROV_T_MESSAGE _
                    , <System.Xml.Serialization.XmlArrayAttribute("I_T_HEADTXT", IsNullable:=false, Form:=System.Xml.Schema.XmlSchemaForm.Unqualified), _
                     System.Xml.Serialization.XmlArrayItemAttribute("item", IsNullable:=false, Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)> ByRef I_T_HEADTXT As RSDT_X_HEADTXTTable _
                    , <System.Xml.Serialization.XmlArrayAttribute("I_T_TEXT", IsNullable:=false, Form:=System.Xml.Schema.XmlSchemaForm.Unqualified), _
                     System.Xml.Serialization.XmlArrayItemAttribute("item", IsNullable:=false, Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)> ByRef I_T_TEXT As RSZW_X_TEMPLATETEXTTable)
        ' Creation receives E_SUBRC, which then controls whether the remote status is read.
        Dim mRfcFunction As Global.SAP.Middleware.Connector.IRfcFunction = Nco3Support.CreateRfcFunction(Me.mNCoDestination, "RZX2_BITM_SET", E_SUBRC)
        If (Not (mRfcFunction) Is Nothing) Then
            ' I_DATA is set as a scalar by name, exactly as in RZX2_BTMP_SET.
            mRfcFunction.SetValue("I_DATA", I_DATA)
            Nco3Support.FillImportSapStructure(mRfcFunction, "I_S_PARAMS", GetType(RSDT_IPAR_OBJSET), I_S_PARAMS)
            ' The GetType argument names RSDT_X_BITMHEAD to match the declared type of C_S_HEAD,
            ' so both change together.
            Nco3Support.FillImportSapStructure(mRfcFunction, "C_S_HEAD", GetType(RSDT_X_BITMHEAD), C_S_HEAD)
            Nco3Support.FillImportSapTable(mRfcFunction, "I_T_HEADTXT", GetType(RSDT_X_HEADTXT), I_T_HEADTXT)
            ' The text tables use the same types as in RZX2_BTMP_SET; only the head structure
            ' differs between the two set methods.
            Nco3Support.FillImportSapTable(mRfcFunction, "I_T_TEXT", GetType(RSZW_X_TEMPLATETEXT), I_T_TEXT)
            ' Exports are read only after a True return.
            If Nco3Support.InvokeRfcFunction(Me.mNCoDestination, mRfcFunction, E_SUBRC) Then
                ' Read before the status and unconditionally.
                E_MAX_MESSAGE_TYPE = Nco3Support.GetExportParameter(mRfcFunction, "E_MAX_MESSAGE_TYPE")
                ' 0 here and an export of 4 gives 4; a nonzero value here is returned unchanged.
                If (E_SUBRC = 0) Then
                    E_SUBRC = CInt(Nco3Support.GetExportParameter(mRfcFunction, "E_SUBRC"))
                End If
                ' The head is overwritten from the result whatever the status, so the caller's
                ' structure reflects the backend afterwards.
                Nco3Support.FillExportSapStructure(mRfcFunction, "C_S_HEAD", GetType(RSDT_X_BITMHEAD), C_S_HEAD)
                Nco3Support.FillExportSapStructure(mRfcFunction, "E_S_PARAMS", GetType(RSDT_EPAR_OBJSET), E_S_PARAMS)
                ' Message rows are read last, after both structures.
                Nco3Support.FillExportSapTable(mRfcFunction, "E_T_MESSAGE", GetType(BICS_PROV_MESSAGE), E_T_MESSAGE, True)
            End If
        End If
    End Sub
    
    ''' <summary>
    ''' Sends RSZW_IPAR_OBJSAVECHK rows to RZX2_OBJECT_SAVE_CHECK and returns the status and an
    ''' E_T_PARAMS table of RSZW_EPAR_OBJSAVECHK rows.
    ''' </summary>
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/RZX2_OBJECT_SAVE_CHECK", RequestNamespace:="urn:sap-com:document:sap:rfc:functions", RequestElementName:="RZX2_OBJECT_SAVE_CHECK", ResponseNamespace:="urn:sap-com:document:sap:rfc:functions", ResponseElementName:="RZX2_OBJECT_SAVE_CHECK.Response")>  _
    Public Overridable Sub RZX2_OBJECT_SAVE_CHECK(<System.Xml.Serialization.XmlElementAttribute("E_SUBRC", IsNullable:=false, Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)> ByRef E_SUBRC As Integer _
                    , <System.Xml.Serialization.XmlArrayAttribute("E_T_PARAMS", IsNullable:=false, Form:=System.Xml.Schema.XmlSchemaForm.Unqualified), _
                     System.Xml.Serialization.XmlArrayItemAttribute("item", IsNullable:=false, Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)> ByRef E_T_PARAMS As RSZW_EPAR_OBJSAVECHKTable _
                    , <System.Xml.Serialization.XmlArrayAttribute("I_T_PARAMS", IsNullable:=false, Form:=System.Xml.Schema.XmlSchemaForm.Unqualified), _
                     System.Xml.Serialization.XmlArrayItemAttribute("item", IsNullable:=false, Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)> ByRef I_T_PARAMS As RSZW_IPAR_OBJSAVECHKTable)
        ' Creation receives E_SUBRC as in the other methods.
        Dim mRfcFunction As Global.SAP.Middleware.Connector.IRfcFunction = Nco3Support.CreateRfcFunction(Me.mNCoDestination, "RZX2_OBJECT_SAVE_CHECK", E_SUBRC)
        If (Not (mRfcFunction) Is Nothing) Then
            ' The single import table.
            Nco3Support.FillImportSapTable(mRfcFunction, "I_T_PARAMS", GetType(RSZW_IPAR_OBJSAVECHK), I_T_PARAMS)
            ' A False return leaves E_T_PARAMS as passed in.
            If Nco3Support.InvokeRfcFunction(Me.mNCoDestination, mRfcFunction, E_SUBRC) Then
                ' The remote status is read only while E_SUBRC is 0.
                If (E_SUBRC = 0) Then
                    E_SUBRC = CInt(Nco3Support.GetExportParameter(mRfcFunction, "E_SUBRC"))
                End If
                ' The result table is read whatever the status, so its rows can be present
                ' alongside a nonzero E_SUBRC.
                Nco3Support.FillExportSapTable(mRfcFunction, "E_T_PARAMS", GetType(RSZW_EPAR_OBJSAVECHK), E_T_PARAMS, True)
            End If
        End If
    End Sub
    
    ''' <summary>
    ''' Counterpart of RZX2_BOBJ_DEQUEUE with the same outputs, the message type, status and
    ''' messages, but with the RSZW_IPAR_OBJENQUEUE row type also used by RZX2_OBJECT_ENQUEUE.
    ''' </summary>
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/RZX2_BOBJ_ENQUEUE", RequestNamespace:="urn:sap-com:document:sap:rfc:functions", RequestElementName:="RZX2_BOBJ_ENQUEUE", ResponseNamespace:="urn:sap-com:document:sap:rfc:functions", ResponseElementName:="RZX2_BOBJ_ENQUEUE.Response")>  _
    Public Overridable Sub RZX2_BOBJ_ENQUEUE(<System.Xml.Serialization.XmlElementAttribute("E_MAX_MESSAGE_TYPE", IsNullable:=false, Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)> ByRef E_MAX_MESSAGE_TYPE As String _
                    , <System.Xml.Serialization.XmlElementAttribute("E_SUBRC", IsNullable:=false, Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)> ByRef E_SUBRC As Integer _
                    , <System.Xml.Serialization.XmlArrayAttribute("E_T_MESSAGE", IsNullable:=false, Form:=System.Xml.Schema.XmlSchemaForm.Unqualified), _
                     System.Xml.Serialization.XmlArrayItemAttribute("item", IsNullable:=false, Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)> ByRef E_T_MESSAGE As BICS_PROV_T_MESSAGE _
                    , <System.Xml.Serialization.XmlArrayAttribute("I_T_PARAMS", IsNullable:=false, Form:=System.Xml.Schema.XmlSchemaForm.Unqualified), _
                     System.Xml.Serialization.XmlArrayItemAttribute("item", IsNullable:=false, Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)> ByRef I_T_PARAMS As RSZW_IPAR_OBJENQUEUETable)
        ' Creation receives E_SUBRC as in the other methods.
        Dim mRfcFunction As Global.SAP.Middleware.Connector.IRfcFunction = Nco3Support.CreateRfcFunction(Me.mNCoDestination, "RZX2_BOBJ_ENQUEUE", E_SUBRC)
        If (Not (mRfcFunction) Is Nothing) Then
            ' The single import table.
            Nco3Support.FillImportSapTable(mRfcFunction, "I_T_PARAMS", GetType(RSZW_IPAR_OBJENQUEUE), I_T_PARAMS)
            ' Exports are read only after a True return.
            If Nco3Support.InvokeRfcFunction(Me.mNCoDestination, mRfcFunction, E_SUBRC) Then
                ' The message type is read before the status and without any condition.
                E_MAX_MESSAGE_TYPE = Nco3Support.GetExportParameter(mRfcFunction, "E_MAX_MESSAGE_TYPE")
                ' A status already nonzero here is kept.
                If (E_SUBRC = 0) Then
                    E_SUBRC = CInt(Nco3Support.GetExportParameter(mRfcFunction, "E_SUBRC"))
                End If
                ' Message rows are read regardless of the status.
                Nco3Support.FillExportSapTable(mRfcFunction, "E_T_MESSAGE", GetType(BICS_PROV_MESSAGE), E_T_MESSAGE, True)
            End If
        End If
    End Sub
    
    ''' <summary>
    ''' Sends RZX2_IPAR_NODE_PROPERTIES rows to RZX2_NODE_MANIPULATION and returns result parameters
    ''' and an E_T_TREENODES table. Its RSZW_TREENODES row type is also used by E_T_NODES in
    ''' RZX2_OPEN_OBJECTS_GET.
    ''' </summary>
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/RZX2_NODE_MANIPULATION", RequestNamespace:="urn:sap-com:document:sap:rfc:functions", RequestElementName:="RZX2_NODE_MANIPULATION", ResponseNamespace:="urn:sap-com:document:sap:rfc:functions", ResponseElementName:="RZX2_NODE_MANIPULATION.Response")>  _
    Public Overridable Sub RZX2_NODE_MANIPULATION(<System.Xml.Serialization.XmlElementAttribute("E_SUBRC", IsNullable:=false, Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)> ByRef E_SUBRC As Integer _
                    , <System.Xml.Serialization.XmlArrayAttribute("E_T_PARAMS", IsNullable:=false, Form:=System.Xml.Schema.XmlSchemaForm.Unqualified), _
                     System.Xml.Serialization.XmlArrayItemAttribute("item", IsNullable:=false, Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)> ByRef E_T_PARAMS As RZX2_EPAR_NODE_PROPERTIESTable _
                    , <System.Xml.Serialization.XmlArrayAttribute("E_T_TREENODES", IsNullable:=false, Form:=System.Xml.Schema.XmlSchemaForm.Unqualified), _
                     System.Xml.Serialization.XmlArrayItemAttribute("item", IsNullable:=false, Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)> ByRef E_T_TREENODES As RSZW_TREENODESTable _
                    , <System.Xml.Serialization.XmlArrayAttribute("I_T_PARAMS", IsNullable:=false, Form:=System.Xml.Schema.XmlSchemaForm.Unqualified), _
                     System.Xml.Serialization.XmlArrayItemAttribute("item", IsNullable:=false, Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)> ByRef I_T_PARAMS As RZX2_IPAR_NODE_PROPERTIESTable)
        ' Creation receives E_SUBRC as in the other methods.
        Dim mRfcFunction As Global.SAP.Middleware.Connector.IRfcFunction = Nco3Support.CreateRfcFunction(Me.mNCoDestination, "RZX2_NODE_MANIPULATION", E_SUBRC)
        If (Not (mRfcFunction) Is Nothing) Then
            ' The single import table.
            Nco3Support.FillImportSapTable(mRfcFunction, "I_T_PARAMS", GetType(RZX2_IPAR_NODE_PROPERTIES), I_T_PARAMS)
            ' A False return leaves both output tables as passed in.
            If Nco3Support.InvokeRfcFunction(Me.mNCoDestination, mRfcFunction, E_SUBRC) Then
                ' The remote status replaces E_SUBRC only when it is 0 here.
                If (E_SUBRC = 0) Then
                    E_SUBRC = CInt(Nco3Support.GetExportParameter(mRfcFunction, "E_SUBRC"))
                End If
                ' Both result tables are read regardless of the status, parameters first and tree
                ' nodes second.
                Nco3Support.FillExportSapTable(mRfcFunction, "E_T_PARAMS", GetType(RZX2_EPAR_NODE_PROPERTIES), E_T_PARAMS, True)
                Nco3Support.FillExportSapTable(mRfcFunction, "E_T_TREENODES", GetType(RSZW_TREENODES), E_T_TREENODES, True)
            End If
        End If
    End Sub
    
    ''' <summary>
    ''' Calls RZX2_TEMPLATE_GET with the round-trip C_T_TEMPLATE and I_T_PARAMS, and returns
    ''' E_TEMPLATE, the status and seven further tables. E_TEMPLATE is read before the status check,
    ''' so it holds the exported text even when E_SUBRC ends up nonzero.
    ''' </summary>
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/RZX2_TEMPLATE_GET", RequestNamespace:="urn:sap-com:document:sap:rfc:functions", RequestElementName:="RZX2_TEMPLATE_GET", ResponseNamespace:="urn:sap-com:document:sap:rfc:functions", ResponseElementName:="RZX2_TEMPLATE_GET.Response")>  _
    Public Overridable Sub RZX2_TEMPLATE_GET(<System.Xml.Serialization.XmlElementAttribute("E_SUBRC", IsNullable:=false, Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)> ByRef E_SUBRC As Integer _
                    , <System.Xml.Serialization.XmlElementAttribute("E_TEMPLATE", IsNullable:=false, Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)> ByRef E_TEMPLATE As String _
                    , <System.Xml.Serialization.XmlArrayAttribute("C_T_TEMPLATE", IsNullable:=false, Form:=System.Xml.Schema.XmlSchemaForm.Unqualified), _
                     System.Xml.Serialization.XmlArrayItemAttribute("item", IsNullable:=false, Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)> ByRef C_T_TEMPLATE As RSZW_TEMPLATETable _
                    , <System.Xml.Serialization.XmlArrayAttribute("E_T_BLOBDATA", IsNullable:=false, Form:=System.Xml.Schema.XmlSchemaForm.Unqualified), _
                     System.Xml.Serialization.XmlArrayItemAttribute("item", IsNullable:=false, Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)> ByRef E_T_BLOBDATA As RSZW_BLOBDATATable _
                    , <System.Xml.Serialization.XmlArrayAttribute("E_T_BLOBINFO", IsNullable:=false, Form:=System.Xml.Schema.XmlSchemaForm.Unqualified), _
                     System.Xml.Serialization.XmlArrayItemAttribute("item", IsNullable:=false, Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)> ByRef E_T_BLOBINFO As RSZW_BLOBINFOTable _
                    , <System.Xml.Serialization.XmlArrayAttribute("E_T_ITEM", IsNullable:=false, Form:=System.Xml.Schema.XmlSchemaForm.Unqualified), _
                     System.Xml.Serialization.XmlArrayItemAttribute("item", IsNullable:=false, Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)> ByRef E_T_ITEM As RSZW_ITEMTable _
                    , <System.Xml.Serialization.XmlArrayAttribute("E_T_ITEMATTR", IsNullable:=false, Form:=System.Xml.Schema.XmlSchemaForm.Unqualified), _
                     System.Xml.Serialization.XmlArrayItemAttribute("item", IsNullable:=false, Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)> ByRef E_T_ITEMATTR As RSZW_ITEMATTRTable _
                    , <System.Xml.Serialization.XmlArrayAttribute("E_T_ITEMBLOBDATA", IsNullable:=false, Form:=System.Xml.Schema.XmlSchemaForm.Unqualified), _
                     System.Xml.Serialization.XmlArrayItemAttribute("item", IsNullable:=false, Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)> ByRef E_T_ITEMBLOBDATA As RSZW_BLOBDATATable _
                    , <System.Xml.Serialization.XmlArrayAttribute("E_T_ITEMBLOBINFO", IsNullable:=false, Form:=System.Xml.Schema.XmlSchemaForm.Unqualified), _
                     System.Xml.Serialization.XmlArrayItemAttribute("item", IsNullable:=false, Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)> ByRef E_T_ITEMBLOBINFO As RSZW_BLOBINFOTable _
                    , <System.Xml.Serialization.XmlArrayAttribute("E_T_PARAMS", IsNullable:=false, Form:=System.Xml.Schema.XmlSchemaForm.Unqualified), _
                     System.Xml.Serialization.XmlArrayItemAttribute("item", IsNullable:=false, Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)> ByRef E_T_PARAMS As RSZW_EPAR_TMPLGETTable _
                    , <System.Xml.Serialization.XmlArrayAttribute("I_T_PARAMS", IsNullable:=false, Form:=System.Xml.Schema.XmlSchemaForm.Unqualified), _
                     System.Xml.Serialization.XmlArrayItemAttribute("item", IsNullable:=false, Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)> ByRef I_T_PARAMS As RSZW_IPAR_TMPLGETTable)
        ' Creation receives E_SUBRC as in the other methods.
        Dim mRfcFunction As Global.SAP.Middleware.Connector.IRfcFunction = Nco3Support.CreateRfcFunction(Me.mNCoDestination, "RZX2_TEMPLATE_GET", E_SUBRC)
        If (Not (mRfcFunction) Is Nothing) Then
            ' C_T_TEMPLATE is written here and read back after the call.
            Nco3Support.FillImportSapTable(mRfcFunction, "C_T_TEMPLATE", GetType(RSZW_TEMPLATE), C_T_TEMPLATE)
            ' The parameter table completes the imports before the invoke.
            Nco3Support.FillImportSapTable(mRfcFunction, "I_T_PARAMS", GetType(RSZW_IPAR_TMPLGET), I_T_PARAMS)
            ' A False return leaves E_TEMPLATE and every table as passed in.
            If Nco3Support.InvokeRfcFunction(Me.mNCoDestination, mRfcFunction, E_SUBRC) Then
                ' The template string is read unconditionally, before the status.
                E_TEMPLATE = Nco3Support.GetExportParameter(mRfcFunction, "E_TEMPLATE")
                ' A nonzero status here is kept; otherwise the remote value is taken.
                If (E_SUBRC = 0) Then
                    E_SUBRC = CInt(Nco3Support.GetExportParameter(mRfcFunction, "E_SUBRC"))
                End If
                ' C_T_TEMPLATE is read back first, then the export-only tables, all whatever the
                ' status is.
                Nco3Support.FillExportSapTable(mRfcFunction, "C_T_TEMPLATE", GetType(RSZW_TEMPLATE), C_T_TEMPLATE, True)
                Nco3Support.FillExportSapTable(mRfcFunction, "E_T_BLOBDATA", GetType(RSZW_BLOBDATA), E_T_BLOBDATA, True)
                Nco3Support.FillExportSapTable(mRfcFunction, "E_T_BLOBINFO", GetType(RSZW_BLOBINFO), E_T_BLOBINFO, True)
                Nco3Support.FillExportSapTable(mRfcFunction, "E_T_ITEM", GetType(RSZW_ITEM), E_T_ITEM, True)
                Nco3Support.FillExportSapTable(mRfcFunction, "E_T_ITEMATTR", GetType(RSZW_ITEMATTR), E_T_ITEMATTR, True)
                ' The item blob pair shares row types with the pair above and mirrors the one in
                ' RZX2_TEMPLATE_INFO_GET; only the export names tell them apart.
                Nco3Support.FillExportSapTable(mRfcFunction, "E_T_ITEMBLOBDATA", GetType(RSZW_BLOBDATA), E_T_ITEMBLOBDATA, True)
                Nco3Support.FillExportSapTable(mRfcFunction, "E_T_ITEMBLOBINFO", GetType(RSZW_BLOBINFO), E_T_ITEMBLOBINFO, True)
                ' The result parameters come last, as RSZW_EPAR_TMPLGET rows.
                Nco3Support.FillExportSapTable(mRfcFunction, "E_T_PARAMS", GetType(RSZW_EPAR_TMPLGET), E_T_PARAMS, True)
            End If
        End If
    End Sub
    
    ''' <summary>
    ''' Calls RZX2_TLOGO_TEXTS_GET with two strings and a property table, and returns a property
    ''' table of the same row type. It is the only method here without E_SUBRC, so a False invoke
    ''' leaves E_T_TLOGO_PROPERTIES as passed in, with no status value to show it.
    ''' </summary>
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/RZX2_TLOGO_TEXTS_GET", RequestNamespace:="urn:sap-com:document:sap:rfc:functions", RequestElementName:="RZX2_TLOGO_TEXTS_GET", ResponseNamespace:="urn:sap-com:document:sap:rfc:functions", ResponseElementName:="RZX2_TLOGO_TEXTS_GET.Response")>  _
    Public Overridable Sub RZX2_TLOGO_TEXTS_GET(<System.Xml.Serialization.XmlElementAttribute("I_ACTION", IsNullable:=false, Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)> ByVal I_ACTION As String _
                    , <System.Xml.Serialization.XmlElementAttribute("I_OBJVERS", IsNullable:=false, Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)> ByVal I_OBJVERS As String _
                    , <System.Xml.Serialization.XmlArrayAttribute("E_T_TLOGO_PROPERTIES", IsNullable:=false, Form:=System.Xml.Schema.XmlSchemaForm.Unqualified), _
                     System.Xml.Serialization.XmlArrayItemAttribute("item", IsNullable:=false, Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)> ByRef E_T_TLOGO_PROPERTIES As RSZW_T_X_TLOGO_PROPERTIES _
                    , <System.Xml.Serialization.XmlArrayAttribute("I_T_TLOGO_PROPERTIES", IsNullable:=false, Form:=System.Xml.Schema.XmlSchemaForm.Unqualified), _
                     System.Xml.Serialization.XmlArrayItemAttribute("item", IsNullable:=false, Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)> ByRef I_T_TLOGO_PROPERTIES As RSZW_T_X_TLOGO_PROPERTIES)
        ' Uses the CreateRfcFunction overload without a status argument; nothing in this method
        ' records a creation failure.
        Dim mRfcFunction As Global.SAP.Middleware.Connector.IRfcFunction = Nco3Support.CreateRfcFunction(Me.mNCoDestination, "RZX2_TLOGO_TEXTS_GET")
        If (Not (mRfcFunction) Is Nothing) Then
            ' Both scalar imports are set by name before the table.
            mRfcFunction.SetValue("I_ACTION", I_ACTION)
            mRfcFunction.SetValue("I_OBJVERS", I_OBJVERS)
            ' Input and output tables are both declared as RSZW_T_X_TLOGO_PROPERTIES and mapped
            ' with RSZW_S_X_TLOGO_PROPERTIES rows, so the same table type serves both directions.
            Nco3Support.FillImportSapTable(mRfcFunction, "I_T_TLOGO_PROPERTIES", GetType(RSZW_S_X_TLOGO_PROPERTIES), I_T_TLOGO_PROPERTIES)
            ' Invocation also uses the overload without a status argument.
            If Nco3Support.InvokeRfcFunction(Me.mNCoDestination, mRfcFunction) Then
                ' The output table is the only export read, and it is read only after a True
                ' return.
                Nco3Support.FillExportSapTable(mRfcFunction, "E_T_TLOGO_PROPERTIES", GetType(RSZW_S_X_TLOGO_PROPERTIES), E_T_TLOGO_PROPERTIES, True)
            End If
        End If
    End Sub
    
    ''' <summary>
    ''' Read counterpart of RZX2_BITM_SET that matches RZX2_BTMP_GET step for step but uses
    ''' RSDT_X_BITMHEAD as the head type. E_S_HEAD read here can be passed as C_S_HEAD to
    ''' RZX2_BITM_SET.
    ''' </summary>
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/RZX2_BITM_GET", RequestNamespace:="urn:sap-com:document:sap:rfc:functions", RequestElementName:="RZX2_BITM_GET", ResponseNamespace:="urn:sap-com:document:sap:rfc:functions", ResponseElementName:="RZX2_BITM_GET.Response")>  _
    Public Overridable Sub RZX2_BITM_GET(<System.Xml.Serialization.XmlElementAttribute("I_S_PARAMS", IsNullable:=false, Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)> ByVal I_S_PARAMS As RSDT_IPAR_OBJGET _
                    , <System.Xml.Serialization.XmlElementAttribute("E_DATA", IsNullable:=false, Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)> ByRef E_DATA As String _
                    , <System.Xml.Serialization.XmlElementAttribute("E_MAX_MESSAGE_TYPE", IsNullable:=false, Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)> ByRef E_MAX_MESSAGE_TYPE As String _
                    , <System.Xml.Serialization.XmlElementAttribute("E_S_HEAD", IsNullable:=false, Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)> ByRef E_S_HEAD As RSDT_X_BITMHEAD _
                    , <System.Xml.Serialization.XmlElementAttribute("E_S_PARAMS", IsNullable:=false, Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)> ByRef E_S_PARAMS As RSDT_EPAR_OBJGET _
                    , <System.Xml.Serialization.XmlElementAttribute("E_SUBRC", IsNullable:=false, Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)> ByRef E_SUBRC As Integer _
                    , <System.Xml.Serialization.XmlArrayAttribute("E_T_HEADTXT", IsNullable:=false, Form:=System.Xml.Schema.XmlSchemaForm.Unqualified), _
                     System.Xml.Serialization.XmlArrayItemAttribute("item", IsNullable:=false, Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)> ByRef E_T_HEADTXT As RSDT_X_HEADTXTTable _
                    , <System.Xml.Serialization.XmlArrayAttribute("E_T_MESSAGE", IsNullable:=false, Form:=System.Xml.Schema.XmlSchemaForm.Unqualified), _
                     System.Xml.Serialization.XmlArrayItemAttribute("item", IsNullable:=false, Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)> ByRef E_T_MESSAGE As BICS_PROV_T_MESSAGE _
                    , <System.Xml.Serialization.XmlArrayAttribute("E_T_TEXT", IsNullable:=false, Form:=System.Xml.Schema.XmlSchemaForm.Unqualified), _
                     System.Xml.Serialization.XmlArrayItemAttribute("item", IsNullable:=false, Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)> ByRef E_T_TEXT As RSZW_X_TEMPLATETEXTTable)
        ' Creation receives E_SUBRC as in the other methods.
        Dim mRfcFunction As Global.SAP.Middleware.Connector.IRfcFunction = Nco3Support.CreateRfcFunction(Me.mNCoDestination, "RZX2_BITM_GET", E_SUBRC)
        If (Not (mRfcFunction) Is Nothing) Then
            ' The input structure is the OBJGET type, the same one RZX2_BTMP_GET sends.
            Nco3Support.FillImportSapStructure(mRfcFunction, "I_S_PARAMS", GetType(RSDT_IPAR_OBJGET), I_S_PARAMS)
            ' A False return leaves E_DATA, both structures and the three tables as passed in.
            If Nco3Support.InvokeRfcFunction(Me.mNCoDestination, mRfcFunction, E_SUBRC) Then
                ' E_DATA is read before the status, so it is filled even when E_SUBRC ends up
                ' nonzero.
                E_DATA = Nco3Support.GetExportParameter(mRfcFunction, "E_DATA")
                E_MAX_MESSAGE_TYPE = Nco3Support.GetExportParameter(mRfcFunction, "E_MAX_MESSAGE_TYPE")
                ' The remote status is read only while E_SUBRC is 0.
                If (E_SUBRC = 0) Then
                    E_SUBRC = CInt(Nco3Support.GetExportParameter(mRfcFunction, "E_SUBRC"))
                End If
                ' The head is read as RSDT_X_BITMHEAD, the type that distinguishes this method
                ' from RZX2_BTMP_GET.
                Nco3Support.FillExportSapStructure(mRfcFunction, "E_S_HEAD", GetType(RSDT_X_BITMHEAD), E_S_HEAD)
                Nco3Support.FillExportSapStructure(mRfcFunction, "E_S_PARAMS", GetType(RSDT_EPAR_OBJGET), E_S_PARAMS)
                Nco3Support.FillExportSapTable(mRfcFunction, "E_T_HEADTXT", GetType(RSDT_X_HEADTXT), E_T_HEADTXT, True)
                Nco3Support.FillExportSapTable(mRfcFunction, "E_T_MESSAGE", GetType(BICS_PROV_MESSAGE), E_T_MESSAGE, True)
                ' E_T_TEXT is read last, as RSZW_X_TEMPLATETEXT rows, and like the other reads it
                ' runs whatever the status is.
                Nco3Support.FillExportSapTable(mRfcFunction, "E_T_TEXT", GetType(RSZW_X_TEMPLATETEXT), E_T_TEXT, True)
            End If
        End If
    End Sub
End Class
End Namespace
