' Wraps four backend RFC function modules as overridable methods of the partial class
' BExGeneratedRZX0, and each one follows the same steps: create the function by name on the
' destination held in mNCoDestination, copy the scalar imports and import tables into it by
' parameter name, invoke it, and copy exports back into the ByRef parameters only when the invoke
' returns True. The SOAP and XML attributes fix the element names and namespaces of each
' signature, while the method bodies reach the backend through NCo via the Nco3Support helpers.
' Where E_SUBRC exists, it is handed to both the create and the invoke helper. It is then
' overwritten by the backend's own E_SUBRC only while it is still zero. None of the methods relies
' on another being called first, and they share no state except mNCoDestination. Option Strict Off
' allows implicit narrowing conversions and late binding throughout the file.
Option Strict Off
Option Explicit On

Imports System
Imports System.Web.Services
Imports System.Web.Services.Protocols
Imports System.Xml.Schema
Imports System.Xml.Serialization
Imports SAP.Middleware.Connector
Imports com.sap.bi.et.Communication
Imports com.sap.valuepoint.businessconnector.Communication

Namespace com.sap.bi.et.Communication.RZX0 

Partial Public Class BExGeneratedRZX0

    ' connection to the backend system

     <SoapDocumentMethodAttribute("http://tempuri.org/RSZ_X_COMPONENT_SET_NEW", RequestNamespace:="urn:sap-com:document:sap:rfc:functions", RequestElementName:="RSZ_X_COMPONENT_SET_NEW", ResponseNamespace:="urn:sap-com:document:sap:rfc:functions", ResponseElementName:="RSZ_X_COMPONENT_SET_NEW.Response")>  _
Public Overridable Sub RSZ_X_COMPONENT_SET_NEW(<XmlElementAttribute("I_COMPUID", Form:=XmlSchemaForm.Unqualified, IsNullable:=false)> ByVal I_COMPUID As String, <XmlElementAttribute("I_COPY_MODE", Form:=XmlSchemaForm.Unqualified, IsNullable:=false)> ByVal I_COPY_MODE As String, <XmlElementAttribute("I_LANGUAGE", Form:=XmlSchemaForm.Unqualified, IsNullable:=false)> ByVal I_LANGUAGE As String, <XmlElementAttribute("I_NO_TRANSPORT", Form:=XmlSchemaForm.Unqualified, IsNullable:=false)> ByVal I_NO_TRANSPORT As String, <XmlElementAttribute("I_NODE", Form:=XmlSchemaForm.Unqualified, IsNullable:=false)> ByVal I_NODE As String, <XmlElementAttribute("I_OBJVERS", Form:=XmlSchemaForm.Unqualified, IsNullable:=false)> ByVal I_OBJVERS As String, <XmlElementAttribute("I_QD_VERSION", Form:=XmlSchemaForm.Unqualified, IsNullable:=false)> ByVal I_QD_VERSION As String, <XmlElementAttribute("I_ROLE", Form:=XmlSchemaForm.Unqualified, IsNullable:=false)> ByVal I_ROLE As String, <XmlElementAttribute("E_FORCE_MESSAGE_READ", Form:=XmlSchemaForm.Unqualified, IsNullable:=false)> ByRef E_FORCE_MESSAGE_READ As String, <XmlElementAttribute("E_GENUNIID", Form:=XmlSchemaForm.Unqualified, IsNullable:=false)> ByRef E_GENUNIID As String, <XmlElementAttribute("E_SUBRC", Form:=XmlSchemaForm.Unqualified, IsNullable:=false)> ByRef E_SUBRC As Integer, <XmlArrayAttribute("C_T_CALC", Form:=XmlSchemaForm.Unqualified, IsNullable:=false), XmlArrayItemAttribute("item", Form:=XmlSchemaForm.Unqualified, IsNullable:=false)> ByRef C_T_CALC As RSZ_X_CALCTable, <XmlArrayAttribute("C_T_CELL", Form:=XmlSchemaForm.Unqualified, IsNullable:=false), XmlArrayItemAttribute("item", Form:=XmlSchemaForm.Unqualified, IsNullable:=false)> ByRef C_T_CELL As RSZ_X_CELTable, <XmlArrayAttribute("C_T_COMPDIR", Form:=XmlSchemaForm.Unqualified, IsNullable:=false), XmlArrayItemAttribute("item", Form:=XmlSchemaForm.Unqualified, IsNullable:=false)> ByRef C_T_COMPDIR As RSZ_X_COMPDIRTable, <XmlArrayAttribute("C_T_COMPIC", Form:=XmlSchemaForm.Unqualified, IsNullable:=false), XmlArrayItemAttribute("item", Form:=XmlSchemaForm.Unqualified, IsNullable:=false)> ByRef C_T_COMPIC As RSZ_X_COMPICTable, <XmlArrayAttribute("C_T_ELTATTR", Form:=XmlSchemaForm.Unqualified, IsNullable:=false), XmlArrayItemAttribute("item", Form:=XmlSchemaForm.Unqualified, IsNullable:=false)> ByRef C_T_ELTATTR As RSZ_X_ELTATTRTable, <XmlArrayAttribute("C_T_ELTDIR", Form:=XmlSchemaForm.Unqualified, IsNullable:=false), XmlArrayItemAttribute("item", Form:=XmlSchemaForm.Unqualified, IsNullable:=false)> ByRef C_T_ELTDIR As RSZ_X_ELTDIRTable, <XmlArrayAttribute("C_T_ELTPRIO", Form:=XmlSchemaForm.Unqualified, IsNullable:=false), XmlArrayItemAttribute("item", Form:=XmlSchemaForm.Unqualified, IsNullable:=false)> ByRef C_T_ELTPRIO As RSZ_X_ELTPRIOTable, <XmlArrayAttribute("C_T_ELTPRIO_2", Form:=XmlSchemaForm.Unqualified, IsNullable:=false), XmlArrayItemAttribute("item", Form:=XmlSchemaForm.Unqualified, IsNullable:=false)> ByRef C_T_ELTPRIO_2 As RSZ_X_ELTPRIO_2Table, <XmlArrayAttribute("C_T_ELTPROP", Form:=XmlSchemaForm.Unqualified, IsNullable:=false), XmlArrayItemAttribute("item", Form:=XmlSchemaForm.Unqualified, IsNullable:=false)> ByRef C_T_ELTPROP As RSZ_X_ELTPROPTable, <XmlArrayAttribute("C_T_ELTTXT", Form:=XmlSchemaForm.Unqualified, IsNullable:=false), XmlArrayItemAttribute("item", Form:=XmlSchemaForm.Unqualified, IsNullable:=false)> ByRef C_T_ELTTXT As RSZELTTXTTable, <XmlArrayAttribute("C_T_ELTXREF", Form:=XmlSchemaForm.Unqualified, IsNullable:=false), XmlArrayItemAttribute("item", Form:=XmlSchemaForm.Unqualified, IsNullable:=false)> ByRef C_T_ELTXREF As RSZ_X_ELTXREFTable, <XmlArrayAttribute("C_T_RANGE", Form:=XmlSchemaForm.Unqualified, IsNullable:=false), XmlArrayItemAttribute("item", Form:=XmlSchemaForm.Unqualified, IsNullable:=false)> ByRef C_T_RANGE As RSZ_X_RANGETable, <XmlArrayAttribute("C_T_SELECT", Form:=XmlSchemaForm.Unqualified, IsNullable:=false), XmlArrayItemAttribute("item", Form:=XmlSchemaForm.Unqualified, IsNullable:=false)> ByRef C_T_SELECT As RSZ_X_SELECTTable, <XmlArrayAttribute("C_T_UID_SERVER", Form:=XmlSchemaForm.Unqualified, IsNullable:=false), XmlArrayItemAttribute("item", Form:=XmlSchemaForm.Unqualified, IsNullable:=false)> ByRef C_T_UID_SERVER As RSZ_X_UID_SERVERTable, <XmlArrayAttribute("C_T_VAR", Form:=XmlSchemaForm.Unqualified, IsNullable:=false), XmlArrayItemAttribute("item", Form:=XmlSchemaForm.Unqualified, IsNullable:=false)> ByRef C_T_VAR As RSZ_X_VARTable)
    ' RfcFunction needed to execute RFC function with NCo
    Dim rfcFunction As Global.SAP.Middleware.Connector.IRfcFunction

    ' The function is looked up by its exact RFC name on mNCoDestination. E_SUBRC goes to this
    ' helper and to the invoke helper, and the backend's E_SUBRC is read later only if this
    ' variable is still 0. A caller that reuses a nonzero status variable from an earlier call may
    ' therefore never see the backend's value, unless one of the helpers resets it.
    rfcFunction = Nco3Support.CreateRfcFunction(mNCoDestination, "RSZ_X_COMPONENT_SET_NEW", E_SUBRC)

    ' There is no Else branch, so if creation yields Nothing this method returns without calling
    ' the backend. Every ByRef output, including each C_T_ table, then keeps the value the caller
    ' passed in.
    If Not rfcFunction Is Nothing Then
    
        ' Import values assigned to local variables
        rfcFunction.SetValue("I_COMPUID", I_COMPUID)
        ' Import values assigned to local variables
        rfcFunction.SetValue("I_COPY_MODE", I_COPY_MODE)
        ' Import values assigned to local variables
        rfcFunction.SetValue("I_LANGUAGE", I_LANGUAGE)
        ' Import values assigned to local variables
        rfcFunction.SetValue("I_NODE", I_NODE)
        ' Import values assigned to local variables
        rfcFunction.SetValue("I_OBJVERS", I_OBJVERS)
        ' Import values assigned to local variables
        rfcFunction.SetValue("I_ROLE", I_ROLE)
        ' Import values assigned to local variables
        rfcFunction.SetValue("I_NO_TRANSPORT", I_NO_TRANSPORT)
        ' Import values assigned to local variables
        rfcFunction.SetValue("I_QD_VERSION", I_QD_VERSION)
        ' Fill table parameters into RfcTables
        Nco3Support.FillImportSapTable(rfcFunction, "C_T_CALC", GetType(RSZ_X_CALC), C_T_CALC)

        ' Every C_T_ table is sent here and read back after a successful call, so these act as
        ' changing parameters. The caller's rows go in, and the backend's rows come back through
        ' the same table references.
        Nco3Support.FillImportSapTable(rfcFunction, "C_T_CELL", GetType(RSZ_X_CEL), C_T_CELL)

        ' Each fill names its own RFC parameter, so the order of these calls follows neither the
        ' signature nor any dependency visible in this method.
        Nco3Support.FillImportSapTable(rfcFunction, "C_T_COMPDIR", GetType(RSZ_X_COMPDIR), C_T_COMPDIR)

        Nco3Support.FillImportSapTable(rfcFunction, "C_T_COMPIC", GetType(RSZ_X_COMPIC), C_T_COMPIC)

        Nco3Support.FillImportSapTable(rfcFunction, "C_T_ELTATTR", GetType(RSZ_X_ELTATTR), C_T_ELTATTR)

        Nco3Support.FillImportSapTable(rfcFunction, "C_T_ELTDIR", GetType(RSZ_X_ELTDIR), C_T_ELTDIR)

        ' This row type is RSZELTTXT, not an RSZ_X_ name. The GetType argument and the table
        ' object are passed separately, so if a table class changes, its GetType must change in
        ' both the import fill and the export fill.
        Nco3Support.FillImportSapTable(rfcFunction, "C_T_ELTTXT", GetType(RSZELTTXT), C_T_ELTTXT)

        Nco3Support.FillImportSapTable(rfcFunction, "C_T_ELTPRIO", GetType(RSZ_X_ELTPRIO), C_T_ELTPRIO)

        Nco3Support.FillImportSapTable(rfcFunction, "C_T_ELTPROP", GetType(RSZ_X_ELTPROP), C_T_ELTPROP)

        Nco3Support.FillImportSapTable(rfcFunction, "C_T_ELTXREF", GetType(RSZ_X_ELTXREF), C_T_ELTXREF)

        Nco3Support.FillImportSapTable(rfcFunction, "C_T_RANGE", GetType(RSZ_X_RANGE), C_T_RANGE)

        Nco3Support.FillImportSapTable(rfcFunction, "C_T_SELECT", GetType(RSZ_X_SELECT), C_T_SELECT)

        Nco3Support.FillImportSapTable(rfcFunction, "C_T_VAR", GetType(RSZ_X_VAR), C_T_VAR)

        Nco3Support.FillImportSapTable(rfcFunction, "C_T_UID_SERVER", GetType(RSZ_X_UID_SERVER), C_T_UID_SERVER)

        ' C_T_ELTPRIO_2 is filled last and read back last. Its table class and row type are
        ' distinct from C_T_ELTPRIO's, and it is a separate RFC parameter, not part of that table.
        Nco3Support.FillImportSapTable(rfcFunction, "C_T_ELTPRIO_2", GetType(RSZ_X_ELTPRIO_2), C_T_ELTPRIO_2)

        ' Execute RFC call
        If Nco3Support.InvokeRfcFunction(mNCoDestination, rfcFunction, E_SUBRC, Nothing) Then
        
            ' Set exporting parameter
            E_GENUNIID = Nco3Support.GetExportParameter(rfcFunction, "E_GENUNIID")
            ' Set exporting parameter
            E_FORCE_MESSAGE_READ = Nco3Support.GetExportParameter(rfcFunction, "E_FORCE_MESSAGE_READ")
            ' Set exporting parameter
            ' Set exporting structure value when no exception is set to subroutine E_SUBRC
            If E_SUBRC = 0 Then
                ' CInt converts the backend's E_SUBRC into the Integer output and throws if the
                ' value can't be converted. For example, if E_SUBRC is still 0 here and the
                ' backend returns 4, E_SUBRC becomes 4. If it already holds 8, whether passed in
                ' by the caller or left by a helper, the backend value is not read and 8 stays.
                E_SUBRC = CInt(Nco3Support.GetExportParameter(rfcFunction, "E_SUBRC"))
            End If
            ' These reads run only after a successful invoke. On failure, the C_T_ tables still
            ' hold exactly what the caller sent. The parentheses make VB pass a copy of the
            ' reference, so even if the helper's parameter is ByRef it cannot replace the caller's
            ' table variable. Results can flow back only by changing the existing table object,
            ' and a caller that passes Nothing still has Nothing afterwards.
            Nco3Support.FillExportSapTable(rfcFunction, "C_T_CALC", GetType(RSZ_X_CALC), (C_T_CALC), True)
            Nco3Support.FillExportSapTable(rfcFunction, "C_T_CELL", GetType(RSZ_X_CEL), (C_T_CELL), True)
            Nco3Support.FillExportSapTable(rfcFunction, "C_T_COMPDIR", GetType(RSZ_X_COMPDIR), (C_T_COMPDIR), True)
            Nco3Support.FillExportSapTable(rfcFunction, "C_T_COMPIC", GetType(RSZ_X_COMPIC), (C_T_COMPIC), True)
            Nco3Support.FillExportSapTable(rfcFunction, "C_T_ELTATTR", GetType(RSZ_X_ELTATTR), (C_T_ELTATTR), True)
            Nco3Support.FillExportSapTable(rfcFunction, "C_T_ELTDIR", GetType(RSZ_X_ELTDIR), (C_T_ELTDIR), True)
            ' Uses the same pairing of RSZELTTXT with RSZELTTXTTable as the import fill, and it
            ' must stay in step with that call.
            Nco3Support.FillExportSapTable(rfcFunction, "C_T_ELTTXT", GetType(RSZELTTXT), (C_T_ELTTXT), True)
            Nco3Support.FillExportSapTable(rfcFunction, "C_T_ELTPRIO", GetType(RSZ_X_ELTPRIO), (C_T_ELTPRIO), True)
            Nco3Support.FillExportSapTable(rfcFunction, "C_T_ELTPROP", GetType(RSZ_X_ELTPROP), (C_T_ELTPROP), True)
            Nco3Support.FillExportSapTable(rfcFunction, "C_T_ELTXREF", GetType(RSZ_X_ELTXREF), (C_T_ELTXREF), True)
            Nco3Support.FillExportSapTable(rfcFunction, "C_T_RANGE", GetType(RSZ_X_RANGE), (C_T_RANGE), True)
            Nco3Support.FillExportSapTable(rfcFunction, "C_T_SELECT", GetType(RSZ_X_SELECT), (C_T_SELECT), True)
            Nco3Support.FillExportSapTable(rfcFunction, "C_T_VAR", GetType(RSZ_X_VAR), (C_T_VAR), True)
            Nco3Support.FillExportSapTable(rfcFunction, "C_T_UID_SERVER", GetType(RSZ_X_UID_SERVER), (C_T_UID_SERVER), True)
            ' The tables are read after E_SUBRC is settled, and there is no check on it first. All
            ' fifteen tables are therefore refreshed whenever the invoke succeeds, even when
            ' E_SUBRC ends up nonzero.
            Nco3Support.FillExportSapTable(rfcFunction, "C_T_ELTPRIO_2", GetType(RSZ_X_ELTPRIO_2), (C_T_ELTPRIO_2), True)

        End If

    End If 'rfcFunction Is Nothing

    End Sub 'RSZ_X_COMPONENT_SET_NEW

     ''' <summary>
     ''' Sends five scalar identifiers and a timestamp string, then returns E_TIMESTAMP,
     ''' E_FORCE_RELOAD and E_SUBRC. No tables are involved, so the whole round trip is scalar
     ''' values set and read by name.
     ''' </summary>
     <SoapDocumentMethodAttribute("http://tempuri.org/RSZ_X_COMPONENT_TIMESTAMP_CHK", RequestNamespace:="urn:sap-com:document:sap:rfc:functions", RequestElementName:="RSZ_X_COMPONENT_TIMESTAMP_CHK", ResponseNamespace:="urn:sap-com:document:sap:rfc:functions", ResponseElementName:="RSZ_X_COMPONENT_TIMESTAMP_CHK.Response")>  _
Public Overridable Sub RSZ_X_COMPONENT_TIMESTAMP_CHK(<XmlElementAttribute("I_COMPID", Form:=XmlSchemaForm.Unqualified, IsNullable:=false)> ByVal I_COMPID As String, <XmlElementAttribute("I_COMPUID", Form:=XmlSchemaForm.Unqualified, IsNullable:=false)> ByVal I_COMPUID As String, <XmlElementAttribute("I_GENUNIID", Form:=XmlSchemaForm.Unqualified, IsNullable:=false)> ByVal I_GENUNIID As String, <XmlElementAttribute("I_OBJVERS", Form:=XmlSchemaForm.Unqualified, IsNullable:=false)> ByVal I_OBJVERS As String, <XmlElementAttribute("I_TIMESTAMP", Form:=XmlSchemaForm.Unqualified, IsNullable:=false)> ByVal I_TIMESTAMP As String, <XmlElementAttribute("E_FORCE_RELOAD", Form:=XmlSchemaForm.Unqualified, IsNullable:=false)> ByRef E_FORCE_RELOAD As String, <XmlElementAttribute("E_SUBRC", Form:=XmlSchemaForm.Unqualified, IsNullable:=false)> ByRef E_SUBRC As Integer, <XmlElementAttribute("E_TIMESTAMP", Form:=XmlSchemaForm.Unqualified, IsNullable:=false)> ByRef E_TIMESTAMP As String)
    ' RfcFunction needed to execute RFC function with NCo
    Dim rfcFunction As Global.SAP.Middleware.Connector.IRfcFunction

    ' Same create-and-guard steps as the component-set method. E_SUBRC takes part in the same zero
    ' check further down, so a nonzero incoming value keeps the backend's E_SUBRC from being read.
    rfcFunction = Nco3Support.CreateRfcFunction(mNCoDestination, "RSZ_X_COMPONENT_TIMESTAMP_CHK", E_SUBRC)

    ' If creation yields Nothing, E_TIMESTAMP and E_FORCE_RELOAD keep their incoming values. This
    ' method cannot be told apart from one that succeeded without changing them.
    If Not rfcFunction Is Nothing Then
    
        ' Import values assigned to local variables
        rfcFunction.SetValue("I_COMPID", I_COMPID)
        ' Import values assigned to local variables
        rfcFunction.SetValue("I_COMPUID", I_COMPUID)
        ' Import values assigned to local variables
        rfcFunction.SetValue("I_GENUNIID", I_GENUNIID)
        ' Import values assigned to local variables
        rfcFunction.SetValue("I_OBJVERS", I_OBJVERS)
        ' Import values assigned to local variables
        rfcFunction.SetValue("I_TIMESTAMP", I_TIMESTAMP)
        ' Execute RFC call
        If Nco3Support.InvokeRfcFunction(mNCoDestination, rfcFunction, E_SUBRC, Nothing) Then
        
            ' Set exporting parameter
            E_TIMESTAMP = Nco3Support.GetExportParameter(rfcFunction, "E_TIMESTAMP")
            ' Set exporting parameter
            E_FORCE_RELOAD = Nco3Support.GetExportParameter(rfcFunction, "E_FORCE_RELOAD")
            ' Set exporting parameter
            ' Set exporting structure value when no exception is set to subroutine E_SUBRC
            If E_SUBRC = 0 Then
                ' E_TIMESTAMP and E_FORCE_RELOAD are read before this check. They are set whenever
                ' the invoke succeeds, even when E_SUBRC ends up nonzero. Only E_SUBRC itself
                ' depends on the zero test.
                E_SUBRC = CInt(Nco3Support.GetExportParameter(rfcFunction, "E_SUBRC"))
            End If

        End If

    End If 'rfcFunction Is Nothing

    End Sub 'RSZ_X_COMPONENT_TIMESTAMP_CHK

     ''' <summary>
     ''' Takes a language and a text group plus an I_T_PARAMS table, and returns version fields,
     ''' flags, a URL prefix string and four E_T_ tables. I_T_PARAMS is declared ByRef but is only
     ''' sent and never read back. The E_T_ tables are only read and never sent.
     ''' </summary>
     <SoapDocumentMethodAttribute("http://tempuri.org/RSZ_X_CONTROL_TEXTS_GET", RequestNamespace:="urn:sap-com:document:sap:rfc:functions", RequestElementName:="RSZ_X_CONTROL_TEXTS_GET", ResponseNamespace:="urn:sap-com:document:sap:rfc:functions", ResponseElementName:="RSZ_X_CONTROL_TEXTS_GET.Response")>  _
Public Overridable Sub RSZ_X_CONTROL_TEXTS_GET(<XmlElementAttribute("I_LANGU", Form:=XmlSchemaForm.Unqualified, IsNullable:=false)> ByVal I_LANGU As String, <XmlElementAttribute("I_TEXT_GROUP", Form:=XmlSchemaForm.Unqualified, IsNullable:=false)> ByVal I_TEXT_GROUP As String, <XmlElementAttribute("E_FRONTEND_MAJOR_VERSION", Form:=XmlSchemaForm.Unqualified, IsNullable:=false)> ByRef E_FRONTEND_MAJOR_VERSION As String, <XmlElementAttribute("E_FRONTEND_MINOR_VERSION", Form:=XmlSchemaForm.Unqualified, IsNullable:=false)> ByRef E_FRONTEND_MINOR_VERSION As String, <XmlElementAttribute("E_FRONTEND_REVISION", Form:=XmlSchemaForm.Unqualified, IsNullable:=false)> ByRef E_FRONTEND_REVISION As String, <XmlElementAttribute("E_MAX_FRONTEND_MAJOR_VERSION", Form:=XmlSchemaForm.Unqualified, IsNullable:=false)> ByRef E_MAX_FRONTEND_MAJOR_VERSION As String, <XmlElementAttribute("E_MAX_FRONTEND_MINOR_VERSION", Form:=XmlSchemaForm.Unqualified, IsNullable:=false)> ByRef E_MAX_FRONTEND_MINOR_VERSION As String, <XmlElementAttribute("E_MAX_FRONTEND_REVISION", Form:=XmlSchemaForm.Unqualified, IsNullable:=false)> ByRef E_MAX_FRONTEND_REVISION As String, <XmlElementAttribute("E_SERVER_VERSION", Form:=XmlSchemaForm.Unqualified, IsNullable:=false)> ByRef E_SERVER_VERSION As String, <XmlElementAttribute("E_SHOW_FOLDERS", Form:=XmlSchemaForm.Unqualified, IsNullable:=false)> ByRef E_SHOW_FOLDERS As String, <XmlElementAttribute("E_SHOW_HISTORY", Form:=XmlSchemaForm.Unqualified, IsNullable:=false)> ByRef E_SHOW_HISTORY As String, <XmlElementAttribute("E_SUBRC", Form:=XmlSchemaForm.Unqualified, IsNullable:=false)> ByRef E_SUBRC As Integer, <XmlElementAttribute("E_URL_PREFIX", Form:=XmlSchemaForm.Unqualified, IsNullable:=false)> ByRef E_URL_PREFIX As String, <XmlArrayAttribute("E_T_CONTROL_TEXT", Form:=XmlSchemaForm.Unqualified, IsNullable:=false), XmlArrayItemAttribute("item", Form:=XmlSchemaForm.Unqualified, IsNullable:=false)> ByRef E_T_CONTROL_TEXT As RSZ_X_CONTROL_TEXTTable, <XmlArrayAttribute("E_T_OPERATOR", Form:=XmlSchemaForm.Unqualified, IsNullable:=false), XmlArrayItemAttribute("item", Form:=XmlSchemaForm.Unqualified, IsNullable:=false)> ByRef E_T_OPERATOR As RSZ_X_TREECONTENTTable, <XmlArrayAttribute("E_T_PARAMS", Form:=XmlSchemaForm.Unqualified, IsNullable:=false), XmlArrayItemAttribute("item", Form:=XmlSchemaForm.Unqualified, IsNullable:=false)> ByRef E_T_PARAMS As RSZ_X_CTG_EPARAMSTable, <XmlArrayAttribute("E_T_TREESTRUCTURE", Form:=XmlSchemaForm.Unqualified, IsNullable:=false), XmlArrayItemAttribute("item", Form:=XmlSchemaForm.Unqualified, IsNullable:=false)> ByRef E_T_TREESTRUCTURE As RSZ_X_TREESTRUCTURETable, <XmlArrayAttribute("I_T_PARAMS", Form:=XmlSchemaForm.Unqualified, IsNullable:=false), XmlArrayItemAttribute("item", Form:=XmlSchemaForm.Unqualified, IsNullable:=false)> ByRef I_T_PARAMS As RSZ_X_CTG_IPARAMSTable)
    ' RfcFunction needed to execute RFC function with NCo
    Dim rfcFunction As Global.SAP.Middleware.Connector.IRfcFunction

    ' E_SUBRC is the status argument for both helpers here as well, so the zero rule described for
    ' the component-set method applies unchanged.
    rfcFunction = Nco3Support.CreateRfcFunction(mNCoDestination, "RSZ_X_CONTROL_TEXTS_GET", E_SUBRC)

    ' When creation fails, all ten scalar outputs and all four E_T_ tables keep whatever the
    ' caller supplied.
    If Not rfcFunction Is Nothing Then
    
        ' Import values assigned to local variables
        rfcFunction.SetValue("I_LANGU", I_LANGU)
        ' Import values assigned to local variables
        rfcFunction.SetValue("I_TEXT_GROUP", I_TEXT_GROUP)
        ' Fill table parameters into RfcTables
        Nco3Support.FillImportSapTable(rfcFunction, "I_T_PARAMS", GetType(RSZ_X_CTG_IPARAMS), I_T_PARAMS)

        ' Execute RFC call
        If Nco3Support.InvokeRfcFunction(mNCoDestination, rfcFunction, E_SUBRC, Nothing) Then
        
            ' Set exporting parameter
            E_FRONTEND_MAJOR_VERSION = Nco3Support.GetExportParameter(rfcFunction, "E_FRONTEND_MAJOR_VERSION")
            ' Set exporting parameter
            E_FRONTEND_MINOR_VERSION = Nco3Support.GetExportParameter(rfcFunction, "E_FRONTEND_MINOR_VERSION")
            ' Set exporting parameter
            E_FRONTEND_REVISION = Nco3Support.GetExportParameter(rfcFunction, "E_FRONTEND_REVISION")
            ' Set exporting parameter
            E_MAX_FRONTEND_MAJOR_VERSION = Nco3Support.GetExportParameter(rfcFunction, "E_MAX_FRONTEND_MAJOR_VERSION")
            ' Set exporting parameter
            E_MAX_FRONTEND_MINOR_VERSION = Nco3Support.GetExportParameter(rfcFunction, "E_MAX_FRONTEND_MINOR_VERSION")
            ' Set exporting parameter
            E_MAX_FRONTEND_REVISION = Nco3Support.GetExportParameter(rfcFunction, "E_MAX_FRONTEND_REVISION")
            ' Set exporting parameter
            E_SERVER_VERSION = Nco3Support.GetExportParameter(rfcFunction, "E_SERVER_VERSION")
            ' Set exporting parameter
            E_SHOW_FOLDERS = Nco3Support.GetExportParameter(rfcFunction, "E_SHOW_FOLDERS")
            ' Set exporting parameter
            E_SHOW_HISTORY = Nco3Support.GetExportParameter(rfcFunction, "E_SHOW_HISTORY")
            ' Set exporting parameter
            E_URL_PREFIX = Nco3Support.GetExportParameter(rfcFunction, "E_URL_PREFIX")
            ' Set exporting parameter
            ' Set exporting structure value when no exception is set to subroutine E_SUBRC
            If E_SUBRC = 0 Then
                ' The ten scalar exports above are assigned before this check and regardless of
                ' its outcome. Only E_SUBRC itself is conditional. A value that can't be converted
                ' by CInt throws here, after those exports have already been written to the
                ' caller's variables.
                E_SUBRC = CInt(Nco3Support.GetExportParameter(rfcFunction, "E_SUBRC"))
            End If
            ' The E_T_ tables were never filled on the way in, so their content comes only from
            ' the backend. As with the C_T_ tables, the parentheses stop the helper from replacing
            ' the caller's variable. A caller passing Nothing for any of these tables still holds
            ' Nothing after the call.
            Nco3Support.FillExportSapTable(rfcFunction, "E_T_CONTROL_TEXT", GetType(RSZ_X_CONTROL_TEXT), (E_T_CONTROL_TEXT), True)
            Nco3Support.FillExportSapTable(rfcFunction, "E_T_OPERATOR", GetType(RSZ_X_TREECONTENT), (E_T_OPERATOR), True)
            Nco3Support.FillExportSapTable(rfcFunction, "E_T_PARAMS", GetType(RSZ_X_CTG_EPARAMS), (E_T_PARAMS), True)
            ' This is the last read in the method. If an earlier table read throws, the tables
            ' after it are left as the caller passed them.
            Nco3Support.FillExportSapTable(rfcFunction, "E_T_TREESTRUCTURE", GetType(RSZ_X_TREESTRUCTURE), (E_T_TREESTRUCTURE), True)

        End If

    End If 'rfcFunction Is Nothing

    End Sub 'RSZ_X_CONTROL_TEXTS_GET

     ''' <summary>
     ''' Unlike the other three methods, this one has no E_SUBRC parameter. The literal 0 is given
     ''' in its place to both helpers, so any status they might produce has no way back to the
     ''' caller. E_URL stays as passed in when creation yields Nothing or the invoke returns False.
     ''' </summary>
     <SoapDocumentMethodAttribute("http://tempuri.org/RSZ_X_DOCU_URL_GET", RequestNamespace:="urn:sap-com:document:sap:rfc:functions", RequestElementName:="RSZ_X_DOCU_URL_GET", ResponseNamespace:="urn:sap-com:document:sap:rfc:functions", ResponseElementName:="RSZ_X_DOCU_URL_GET.Response")>  _
Public Overridable Sub RSZ_X_DOCU_URL_GET(<XmlElementAttribute("I_OBJNM", Form:=XmlSchemaForm.Unqualified, IsNullable:=false)> ByVal I_OBJNM As String, <XmlElementAttribute("I_TLOGO", Form:=XmlSchemaForm.Unqualified, IsNullable:=false)> ByVal I_TLOGO As String, <XmlElementAttribute("E_URL", Form:=XmlSchemaForm.Unqualified, IsNullable:=false)> ByRef E_URL As String)
    ' RfcFunction needed to execute RFC function with NCo
    Dim rfcFunction As Global.SAP.Middleware.Connector.IRfcFunction = _
Nco3Support.CreateRfcFunction(mNCoDestination, "RSZ_X_DOCU_URL_GET", 0)

    ' I_TLOGO is set before I_OBJNM, the reverse of the signature. NCo binds values by parameter
    ' name, so the order of these two SetValue calls does not matter.
    If Not rfcFunction Is Nothing Then
    
        ' Import values assigned to local variables
        rfcFunction.SetValue("I_TLOGO", I_TLOGO)
        ' Import values assigned to local variables
        rfcFunction.SetValue("I_OBJNM", I_OBJNM)
        ' Execute RFC call
        If Nco3Support.InvokeRfcFunction(mNCoDestination, rfcFunction, 0, Nothing) Then
        
            ' Set exporting parameter
            E_URL = Nco3Support.GetExportParameter(rfcFunction, "E_URL")

        End If

    End If 'rfcFunction Is Nothing

    End Sub 'RSZ_X_DOCU_URL_GET

End Class
End Namespace
