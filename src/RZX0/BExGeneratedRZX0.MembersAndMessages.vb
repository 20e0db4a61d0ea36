' Each method here runs one remote function module on an SAP system through the NCo connector,
' using the destination held in mNCoDestination and the Nco3Support helpers. Every method follows
' the same sequence: create the function, set the scalar imports, load any import tables, invoke,
' then copy exports and tables back into the caller's ByRef arguments. Nothing is read back unless
' creation returned an object and the invoke helper returned True, so on either failure the
' caller's output arguments keep whatever they held before. E_SUBRC goes to both helpers, and the
' remote E_SUBRC export only replaces it while it is still 0. Option Strict Off allows implicit
' narrowing conversions and late binding throughout the file.
Option Strict Off
Option Explicit On

Imports System.Web.Services
Imports System.Web.Services.Protocols
Imports System.Xml.Serialization
Imports SAP.Middleware.Connector
Imports System


Namespace com.sap.bi.et.Communication.RZX0
	
Partial Public Class BExGeneratedRZX0

    ''' <summary>
    ''' The SOAP attributes only describe the XML shape: the function name becomes the request
    ''' element in the rfc functions namespace, scalars become unqualified elements, and tables
    ''' become arrays of "item" elements. The body itself calls over NCo. The parameter names must
    ''' match the remote function's parameter names, because the body passes the same strings to
    ''' SetValue and the table helpers.
    ''' </summary>
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/RSZ_X_MEMBER_TEXT_GET_740", RequestNamespace:="urn:sap-com:document:sap:rfc:functions", RequestElementName:="RSZ_X_MEMBER_TEXT_GET_740", ResponseNamespace:="urn:sap-com:document:sap:rfc:functions", ResponseElementName:="RSZ_X_MEMBER_TEXT_GET_740.Response")>  _
Public Overridable Sub RSZ_X_MEMBER_TEXT_GET_740(<System.Xml.Serialization.XmlElementAttribute("I_CHECK_EXISTANCE", IsNullable:=false, Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)> ByVal I_CHECK_EXISTANCE As String, <System.Xml.Serialization.XmlElementAttribute("I_IOBJNM", IsNullable:=false, Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)> ByVal I_IOBJNM As String, <System.Xml.Serialization.XmlElementAttribute("I_LANGU", IsNullable:=false, Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)> ByVal I_LANGU As String, <System.Xml.Serialization.XmlElementAttribute("I_MEMBER_EXT", IsNullable:=false, Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)> ByVal I_MEMBER_EXT As String, <System.Xml.Serialization.XmlElementAttribute("I_SELTP", IsNullable:=false, Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)> ByVal I_SELTP As String, <System.Xml.Serialization.XmlElementAttribute("E_MEMBER_EXT", IsNullable:=false, Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)> ByRef E_MEMBER_EXT As String, <System.Xml.Serialization.XmlElementAttribute("E_MEMBER_INT", IsNullable:=false, Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)> ByRef E_MEMBER_INT As String, <System.Xml.Serialization.XmlElementAttribute("E_SUBRC", IsNullable:=false, Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)> ByRef E_SUBRC As Integer, <System.Xml.Serialization.XmlElementAttribute("E_TXTLG", IsNullable:=false, Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)> ByRef E_TXTLG As String, <System.Xml.Serialization.XmlElementAttribute("E_TXTSH", IsNullable:=false, Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)> ByRef E_TXTSH As String, <System.Xml.Serialization.XmlArrayAttribute("C_T_DEP", IsNullable:=false, Form:=System.Xml.Schema.XmlSchemaForm.Unqualified), System.Xml.Serialization.XmlArrayItemAttribute("item", IsNullable:=false, Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)> ByRef C_T_DEP As RSR_X_DEPTable, <System.Xml.Serialization.XmlArrayAttribute("E_T_PARAMS", IsNullable:=false, Form:=System.Xml.Schema.XmlSchemaForm.Unqualified), System.Xml.Serialization.XmlArrayItemAttribute("item", IsNullable:=false, Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)> ByRef E_T_PARAMS As RSZX_EPAR_MEMBER_TEXT_GETTable, <System.Xml.Serialization.XmlArrayAttribute("I_T_PARAMS", IsNullable:=false, Form:=System.Xml.Schema.XmlSchemaForm.Unqualified), System.Xml.Serialization.XmlArrayItemAttribute("item", IsNullable:=false, Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)> ByRef I_T_PARAMS As RSZX_IPAR_MEMBER_TEXT_GETTable)
        ' The function name and the destination are the only inputs to creation. E_SUBRC goes
        ' along so the helper can report a creation problem in it; if creation fails, every later
        ' step is skipped.
        Dim oRfcFunction As IRfcFunction = Nco3Support.CreateRfcFunction(mNCoDestination, "RSZ_X_MEMBER_TEXT_GET_740", E_SUBRC)
        ' A Nothing function object means the call never reaches the remote system. The method
        ' then returns with E_SUBRC as the create helper left it and all other outputs untouched.
        If (oRfcFunction Is Nothing = False) Then
            ' Every scalar import has to be set before InvokeRfcFunction, because the values are
            ' carried on oRfcFunction and sent when it is invoked.
            oRfcFunction.SetValue("I_CHECK_EXISTANCE", I_CHECK_EXISTANCE)
            oRfcFunction.SetValue("I_IOBJNM", I_IOBJNM)
            oRfcFunction.SetValue("I_LANGU", I_LANGU)
            oRfcFunction.SetValue("I_MEMBER_EXT", I_MEMBER_EXT)
            oRfcFunction.SetValue("I_SELTP", I_SELTP)
            ' I_T_PARAMS is only sent. It is never refilled after the call, so the ByRef on it
            ' changes nothing here. The row type given must match the table's element type.
            Nco3Support.FillImportSapTable(oRfcFunction, "I_T_PARAMS", GetType(RSZX_IPAR_MEMBER_TEXT_GET), I_T_PARAMS)
            ' C_T_DEP is a changing table: it is sent here and read back from the same function
            ' after the call. This method uses the RSR_X_DEP row type, while RSZ_X_MEMBERS_GET
            ' uses RSRDEP.
            Nco3Support.FillImportSapTable(oRfcFunction, "C_T_DEP", GetType(RSR_X_DEP), C_T_DEP)
            ' Exports are read only when the invoke helper reports success. If it returns False,
            ' the text and member outputs and both tables keep their prior contents.
            If (Nco3Support.InvokeRfcFunction(mNCoDestination, oRfcFunction, E_SUBRC, Nothing) = True) Then
                ' The export values are assigned straight into the String arguments. Option Strict
                ' Off allows this without an explicit conversion.
                E_MEMBER_EXT = Nco3Support.GetExportParameter(oRfcFunction, "E_MEMBER_EXT")
                E_MEMBER_INT = Nco3Support.GetExportParameter(oRfcFunction, "E_MEMBER_INT")
                E_TXTLG = Nco3Support.GetExportParameter(oRfcFunction, "E_TXTLG")
                E_TXTSH = Nco3Support.GetExportParameter(oRfcFunction, "E_TXTSH")
                ' Only a zero E_SUBRC is replaced by the remote one. For example, a helper-set 3
                ' stays 3, while 0 becomes whatever the function exported.
                If (E_SUBRC = 0) Then
                    ' CType converts the exported value to Integer, so a textual value such as "4"
                    ' becomes 4.
                    E_SUBRC = CType(Nco3Support.GetExportParameter(oRfcFunction, "E_SUBRC"), Integer)
                End If
                ' The changing table is refilled from the function's result, so the caller sees
                ' the remote side's version of C_T_DEP. CType to CollectionBase requires the table
                ' classes to derive from CollectionBase.
                Nco3Support.FillExportSapTable(oRfcFunction, "C_T_DEP", GetType(RSR_X_DEP), CType(C_T_DEP, CollectionBase), True)
                ' E_T_PARAMS exists only as an export, so it is filled here and never sent.
                Nco3Support.FillExportSapTable(oRfcFunction, "E_T_PARAMS", GetType(RSZX_EPAR_MEMBER_TEXT_GET), CType(E_T_PARAMS, CollectionBase), True)
            End If
        End If
    End Sub

    ''' <summary>
    ''' Same SOAP mapping pattern as above. This older variant takes C_T_DEP as RSRDEPTable instead
    ''' of RSR_X_DEPTable, and its body passes I_LIMIT as an Integer.
    ''' </summary>
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/RSZ_X_MEMBERS_GET", RequestNamespace:="urn:sap-com:document:sap:rfc:functions", RequestElementName:="RSZ_X_MEMBERS_GET", ResponseNamespace:="urn:sap-com:document:sap:rfc:functions", ResponseElementName:="RSZ_X_MEMBERS_GET.Response")>  _
Public Overridable Sub RSZ_X_MEMBERS_GET(<System.Xml.Serialization.XmlElementAttribute("I_DATETO", IsNullable:=false, Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)> ByVal I_DATETO As String, <System.Xml.Serialization.XmlElementAttribute("I_GIVE_ALL", IsNullable:=false, Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)> ByVal I_GIVE_ALL As String, <System.Xml.Serialization.XmlElementAttribute("I_INFOCUBE", IsNullable:=false, Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)> ByVal I_INFOCUBE As String, <System.Xml.Serialization.XmlElementAttribute("I_IOBJNM", IsNullable:=false, Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)> ByVal I_IOBJNM As String, <System.Xml.Serialization.XmlElementAttribute("I_IOBJTP", IsNullable:=false, Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)> ByVal I_IOBJTP As String, <System.Xml.Serialization.XmlElementAttribute("I_LIMIT", IsNullable:=false, Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)> ByVal I_LIMIT As Integer, <System.Xml.Serialization.XmlElementAttribute("I_MEMBER_EXT", IsNullable:=false, Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)> ByVal I_MEMBER_EXT As String, <System.Xml.Serialization.XmlElementAttribute("I_OBJVERS", IsNullable:=false, Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)> ByVal I_OBJVERS As String, <System.Xml.Serialization.XmlElementAttribute("E_MORE_MEMBERS_EXIST", IsNullable:=false, Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)> ByRef E_MORE_MEMBERS_EXIST As String, <System.Xml.Serialization.XmlElementAttribute("E_SUBRC", IsNullable:=false, Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)> ByRef E_SUBRC As Integer, <System.Xml.Serialization.XmlArrayAttribute("C_T_DEP", IsNullable:=false, Form:=System.Xml.Schema.XmlSchemaForm.Unqualified), System.Xml.Serialization.XmlArrayItemAttribute("item", IsNullable:=false, Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)> ByRef C_T_DEP As RSRDEPTable, <System.Xml.Serialization.XmlArrayAttribute("E_T_MEMBER_LIST", IsNullable:=false, Form:=System.Xml.Schema.XmlSchemaForm.Unqualified), System.Xml.Serialization.XmlArrayItemAttribute("item", IsNullable:=false, Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)> ByRef E_T_MEMBER_LIST As RSZ_X_MEMBER_LISTTable)
        ' The function name string must match the remote module exactly; the _740 method below
        ' differs only in this name, the C_T_DEP row type and how I_LIMIT is passed.
        Dim oRfcFunction As IRfcFunction = Nco3Support.CreateRfcFunction(mNCoDestination, "RSZ_X_MEMBERS_GET", E_SUBRC)
        If (oRfcFunction Is Nothing = False) Then
            oRfcFunction.SetValue("I_DATETO", I_DATETO)
            oRfcFunction.SetValue("I_GIVE_ALL", I_GIVE_ALL)
            oRfcFunction.SetValue("I_INFOCUBE", I_INFOCUBE)
            oRfcFunction.SetValue("I_IOBJNM", I_IOBJNM)
            ' ToString on a String returns the same string, so this sends I_IOBJTP unchanged.
            oRfcFunction.SetValue("I_IOBJTP", I_IOBJTP.ToString())
            ' I_LIMIT goes as an Integer here. The _740 variant sends it as text instead.
            oRfcFunction.SetValue("I_LIMIT", I_LIMIT)
            oRfcFunction.SetValue("I_MEMBER_EXT", I_MEMBER_EXT)
            oRfcFunction.SetValue("I_OBJVERS", I_OBJVERS)
            ' The only import table in this call is C_T_DEP, sent with the RSRDEP row type; it is
            ' read back after the call.
            Nco3Support.FillImportSapTable(oRfcFunction, "C_T_DEP", GetType(RSRDEP), C_T_DEP)
            ' All exports below depend on this success check. A False result leaves
            ' E_MORE_MEMBERS_EXIST and E_T_MEMBER_LIST as the caller passed them.
            If (Nco3Support.InvokeRfcFunction(mNCoDestination, oRfcFunction, E_SUBRC, Nothing) = True) Then
                ' E_MORE_MEMBERS_EXIST is read unconditionally once the call succeeds, independent
                ' of the E_SUBRC check that follows.
                E_MORE_MEMBERS_EXIST = Nco3Support.GetExportParameter(oRfcFunction, "E_MORE_MEMBERS_EXIST")
                If (E_SUBRC = 0) Then
                    E_SUBRC = CType(Nco3Support.GetExportParameter(oRfcFunction, "E_SUBRC"), Integer)
                End If
                ' The same RSRDEP row type used when sending C_T_DEP is used to rebuild it, so the
                ' sent and returned rows have one shape.
                Nco3Support.FillExportSapTable(oRfcFunction, "C_T_DEP", GetType(RSRDEP), CType(C_T_DEP, CollectionBase), True)
                ' E_T_MEMBER_LIST is export-only and receives the member rows returned by the
                ' call.
                Nco3Support.FillExportSapTable(oRfcFunction, "E_T_MEMBER_LIST", GetType(RSZ_X_MEMBER_LIST), CType(E_T_MEMBER_LIST, CollectionBase), True)
            End If
        End If
    End Sub

    ''' <summary>
    ''' The 740 variant keeps the RSZ_X_MEMBERS_GET signature but types C_T_DEP as RSR_X_DEPTable.
    ''' </summary>
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/RSZ_X_MEMBERS_GET_740", RequestNamespace:="urn:sap-com:document:sap:rfc:functions", RequestElementName:="RSZ_X_MEMBERS_GET_740", ResponseNamespace:="urn:sap-com:document:sap:rfc:functions", ResponseElementName:="RSZ_X_MEMBERS_GET_740.Response")>  _
Public Overridable Sub RSZ_X_MEMBERS_GET_740(<System.Xml.Serialization.XmlElementAttribute("I_DATETO", IsNullable:=false, Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)> ByVal I_DATETO As String, <System.Xml.Serialization.XmlElementAttribute("I_GIVE_ALL", IsNullable:=false, Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)> ByVal I_GIVE_ALL As String, <System.Xml.Serialization.XmlElementAttribute("I_INFOCUBE", IsNullable:=false, Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)> ByVal I_INFOCUBE As String, <System.Xml.Serialization.XmlElementAttribute("I_IOBJNM", IsNullable:=false, Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)> ByVal I_IOBJNM As String, <System.Xml.Serialization.XmlElementAttribute("I_IOBJTP", IsNullable:=false, Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)> ByVal I_IOBJTP As String, <System.Xml.Serialization.XmlElementAttribute("I_LIMIT", IsNullable:=false, Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)> ByVal I_LIMIT As Integer, <System.Xml.Serialization.XmlElementAttribute("I_MEMBER_EXT", IsNullable:=false, Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)> ByVal I_MEMBER_EXT As String, <System.Xml.Serialization.XmlElementAttribute("I_OBJVERS", IsNullable:=false, Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)> ByVal I_OBJVERS As String, <System.Xml.Serialization.XmlElementAttribute("E_MORE_MEMBERS_EXIST", IsNullable:=false, Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)> ByRef E_MORE_MEMBERS_EXIST As String, <System.Xml.Serialization.XmlElementAttribute("E_SUBRC", IsNullable:=false, Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)> ByRef E_SUBRC As Integer, <System.Xml.Serialization.XmlArrayAttribute("C_T_DEP", IsNullable:=false, Form:=System.Xml.Schema.XmlSchemaForm.Unqualified), System.Xml.Serialization.XmlArrayItemAttribute("item", IsNullable:=false, Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)> ByRef C_T_DEP As RSR_X_DEPTable, <System.Xml.Serialization.XmlArrayAttribute("E_T_MEMBER_LIST", IsNullable:=false, Form:=System.Xml.Schema.XmlSchemaForm.Unqualified), System.Xml.Serialization.XmlArrayItemAttribute("item", IsNullable:=false, Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)> ByRef E_T_MEMBER_LIST As RSZ_X_MEMBER_LISTTable)
        ' Creation targets RSZ_X_MEMBERS_GET_740. The sequence of setting imports, invoking and
        ' reading back matches the non-740 method.
        Dim oRfcFunction As IRfcFunction = Nco3Support.CreateRfcFunction(mNCoDestination, "RSZ_X_MEMBERS_GET_740", E_SUBRC)
        If (oRfcFunction Is Nothing = False) Then
            oRfcFunction.SetValue("I_DATETO", I_DATETO)
            oRfcFunction.SetValue("I_GIVE_ALL", I_GIVE_ALL)
            oRfcFunction.SetValue("I_INFOCUBE", I_INFOCUBE)
            oRfcFunction.SetValue("I_IOBJNM", I_IOBJNM)
            ' I_IOBJTP is passed as given, with no ToString call.
            oRfcFunction.SetValue("I_IOBJTP", I_IOBJTP)
            ' The limit is sent as its decimal text; for example, 500 is set as "500", not as the
            ' Integer 500.
            oRfcFunction.SetValue("I_LIMIT", I_LIMIT.ToString())
            oRfcFunction.SetValue("I_MEMBER_EXT", I_MEMBER_EXT)
            oRfcFunction.SetValue("I_OBJVERS", I_OBJVERS)
            ' C_T_DEP uses the RSR_X_DEP row type in both directions for this variant.
            Nco3Support.FillImportSapTable(oRfcFunction, "C_T_DEP", GetType(RSR_X_DEP), C_T_DEP)
            If (Nco3Support.InvokeRfcFunction(mNCoDestination, oRfcFunction, E_SUBRC, Nothing) = True) Then
                E_MORE_MEMBERS_EXIST = Nco3Support.GetExportParameter(oRfcFunction, "E_MORE_MEMBERS_EXIST")
                If (E_SUBRC = 0) Then
                    E_SUBRC = CType(Nco3Support.GetExportParameter(oRfcFunction, "E_SUBRC"), Integer)
                End If
                ' The changing table is refilled from the remote result with the same RSR_X_DEP
                ' row type that was used to send it.
                Nco3Support.FillExportSapTable(oRfcFunction, "C_T_DEP", GetType(RSR_X_DEP), CType(C_T_DEP, CollectionBase), True)
                ' The member list is rebuilt from the export table. The RSZ_X_MEMBER_LIST row type
                ' is shared with the non-740 variant.
                Nco3Support.FillExportSapTable(oRfcFunction, "E_T_MEMBER_LIST", GetType(RSZ_X_MEMBER_LIST), CType(E_T_MEMBER_LIST, CollectionBase), True)
            End If
        End If
    End Sub

    ''' <summary>
    ''' Only scalar imports are sent, and the only data returned is E_SUBRC plus the E_T_HTML table
    ''' of HTMLLINE rows.
    ''' </summary>
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/RSZ_X_MESSAGE_HELP_GET", RequestNamespace:="urn:sap-com:document:sap:rfc:functions", RequestElementName:="RSZ_X_MESSAGE_HELP_GET", ResponseNamespace:="urn:sap-com:document:sap:rfc:functions", ResponseElementName:="RSZ_X_MESSAGE_HELP_GET.Response")>  _
Public Overridable Sub RSZ_X_MESSAGE_HELP_GET(<System.Xml.Serialization.XmlElementAttribute("I_MSG_CLASS", IsNullable:=false, Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)> ByVal I_MSG_CLASS As String, <System.Xml.Serialization.XmlElementAttribute("I_MSG_NUMBER", IsNullable:=false, Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)> ByVal I_MSG_NUMBER As String, <System.Xml.Serialization.XmlElementAttribute("I_MSG_VAR_1", IsNullable:=false, Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)> ByVal I_MSG_VAR_1 As String, <System.Xml.Serialization.XmlElementAttribute("I_MSG_VAR_2", IsNullable:=false, Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)> ByVal I_MSG_VAR_2 As String, <System.Xml.Serialization.XmlElementAttribute("I_MSG_VAR_3", IsNullable:=false, Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)> ByVal I_MSG_VAR_3 As String, <System.Xml.Serialization.XmlElementAttribute("I_MSG_VAR_4", IsNullable:=false, Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)> ByVal I_MSG_VAR_4 As String, <System.Xml.Serialization.XmlElementAttribute("E_SUBRC", IsNullable:=false, Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)> ByRef E_SUBRC As Integer, <System.Xml.Serialization.XmlArrayAttribute("E_T_HTML", IsNullable:=false, Form:=System.Xml.Schema.XmlSchemaForm.Unqualified), System.Xml.Serialization.XmlArrayItemAttribute("item", IsNullable:=false, Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)> ByRef E_T_HTML As HTMLLINETable)
        ' Creation failure skips the whole call, and E_T_HTML is left as the caller passed it.
        Dim oRfcFunction As IRfcFunction = Nco3Support.CreateRfcFunction(mNCoDestination, "RSZ_X_MESSAGE_HELP_GET", E_SUBRC)
        If (oRfcFunction Is Nothing = False) Then
            ' Message class and number are sent together with up to four message variables; each
            ' is set individually before the invoke.
            oRfcFunction.SetValue("I_MSG_CLASS", I_MSG_CLASS)
            oRfcFunction.SetValue("I_MSG_NUMBER", I_MSG_NUMBER)
            oRfcFunction.SetValue("I_MSG_VAR_1", I_MSG_VAR_1)
            oRfcFunction.SetValue("I_MSG_VAR_2", I_MSG_VAR_2)
            oRfcFunction.SetValue("I_MSG_VAR_3", I_MSG_VAR_3)
            oRfcFunction.SetValue("I_MSG_VAR_4", I_MSG_VAR_4)
            ' The HTML lines come back only after a successful invoke, so on failure E_T_HTML is
            ' unchanged.
            If (Nco3Support.InvokeRfcFunction(mNCoDestination, oRfcFunction, E_SUBRC, Nothing) = True) Then
                ' As in the other methods, a nonzero E_SUBRC already set by the helpers takes
                ' precedence over the exported one.
                If (E_SUBRC = 0) Then
                    E_SUBRC = CType(Nco3Support.GetExportParameter(oRfcFunction, "E_SUBRC"), Integer)
                End If
                ' E_T_HTML is export-only and is filled from the function's result table.
                Nco3Support.FillExportSapTable(oRfcFunction, "E_T_HTML", GetType(HTMLLINE), CType(E_T_HTML, CollectionBase), True)
            End If
        End If
    End Sub

    ''' <summary>
    ''' A single string import selects what is fetched, and the messages come back in E_T_MESG.
    ''' </summary>
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/RSZ_X_MESSAGES_GET", RequestNamespace:="urn:sap-com:document:sap:rfc:functions", RequestElementName:="RSZ_X_MESSAGES_GET", ResponseNamespace:="urn:sap-com:document:sap:rfc:functions", ResponseElementName:="RSZ_X_MESSAGES_GET.Response")>  _
Public Overridable Sub RSZ_X_MESSAGES_GET(<System.Xml.Serialization.XmlElementAttribute("I_LAST_N_CALLS", IsNullable:=false, Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)> ByVal I_LAST_N_CALLS As String, <System.Xml.Serialization.XmlElementAttribute("E_SUBRC", IsNullable:=false, Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)> ByRef E_SUBRC As Integer, <System.Xml.Serialization.XmlArrayAttribute("E_T_MESG", IsNullable:=false, Form:=System.Xml.Schema.XmlSchemaForm.Unqualified), System.Xml.Serialization.XmlArrayItemAttribute("item", IsNullable:=false, Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)> ByRef E_T_MESG As RRX_MESGTable)
        ' The create helper receives E_SUBRC just as in the other methods, so a creation problem
        ' can surface there.
        Dim oRfcFunction As IRfcFunction = Nco3Support.CreateRfcFunction(mNCoDestination, "RSZ_X_MESSAGES_GET", E_SUBRC)
        If (oRfcFunction Is Nothing = False) Then
            ' I_LAST_N_CALLS is typed String and sent as given, even though the name suggests a
            ' count.
            oRfcFunction.SetValue("I_LAST_N_CALLS", I_LAST_N_CALLS)
            ' On success, the status and then the message table are read. On failure, both keep
            ' the caller's values.
            If (Nco3Support.InvokeRfcFunction(mNCoDestination, oRfcFunction, E_SUBRC, Nothing) = True) Then
                If (E_SUBRC = 0) Then
                    E_SUBRC = CType(Nco3Support.GetExportParameter(oRfcFunction, "E_SUBRC"), Integer)
                End If
                ' E_T_MESG is rebuilt from the result table using the RRX_MESG row type.
                Nco3Support.FillExportSapTable(oRfcFunction, "E_T_MESG", GetType(RRX_MESG), CType(E_T_MESG, CollectionBase), True)
            End If
        End If
    End Sub

    ''' <summary>
    ''' No scalar imports exist here. All input goes through the I_T_PARAMS, C_T_MEMBERS and C_T_DEP
    ''' tables, and only E_SUBRC is a scalar output.
    ''' </summary>
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/RSZ_X_MULTI_MEMBER_TEXT_GET", RequestNamespace:="urn:sap-com:document:sap:rfc:functions", RequestElementName:="RSZ_X_MULTI_MEMBER_TEXT_GET", ResponseNamespace:="urn:sap-com:document:sap:rfc:functions", ResponseElementName:="RSZ_X_MULTI_MEMBER_TEXT_GET.Response")>  _
Public Overridable Sub RSZ_X_MULTI_MEMBER_TEXT_GET(<System.Xml.Serialization.XmlElementAttribute("E_SUBRC", IsNullable:=false, Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)> ByRef E_SUBRC As Integer, <System.Xml.Serialization.XmlArrayAttribute("C_T_DEP", IsNullable:=false, Form:=System.Xml.Schema.XmlSchemaForm.Unqualified), System.Xml.Serialization.XmlArrayItemAttribute("item", IsNullable:=false, Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)> ByRef C_T_DEP As RSRDEPTable, <System.Xml.Serialization.XmlArrayAttribute("C_T_MEMBERS", IsNullable:=false, Form:=System.Xml.Schema.XmlSchemaForm.Unqualified), System.Xml.Serialization.XmlArrayItemAttribute("item", IsNullable:=false, Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)> ByRef C_T_MEMBERS As RSZX_MEMBERTable, <System.Xml.Serialization.XmlArrayAttribute("E_T_PARAMS", IsNullable:=false, Form:=System.Xml.Schema.XmlSchemaForm.Unqualified), System.Xml.Serialization.XmlArrayItemAttribute("item", IsNullable:=false, Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)> ByRef E_T_PARAMS As RSZX_EPAR_MMTEXT_GETTable, <System.Xml.Serialization.XmlArrayAttribute("I_T_PARAMS", IsNullable:=false, Form:=System.Xml.Schema.XmlSchemaForm.Unqualified), System.Xml.Serialization.XmlArrayItemAttribute("item", IsNullable:=false, Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)> ByRef I_T_PARAMS As RSZX_IPAR_MMTEXT_GETTable)
        ' Creation works as in the other methods. A Nothing result means none of the three tables
        ' are sent or refreshed.
        Dim oRfcFunction As IRfcFunction = Nco3Support.CreateRfcFunction(mNCoDestination, "RSZ_X_MULTI_MEMBER_TEXT_GET", E_SUBRC)
        If (oRfcFunction Is Nothing = False) Then
            ' I_T_PARAMS is sent only, and C_T_MEMBERS and C_T_DEP are changing tables. All three
            ' must be loaded before the invoke because it sends what oRfcFunction holds.
            Nco3Support.FillImportSapTable(oRfcFunction, "I_T_PARAMS", GetType(RSZX_IPAR_MMTEXT_GET), I_T_PARAMS)
            Nco3Support.FillImportSapTable(oRfcFunction, "C_T_MEMBERS", GetType(RSZX_MEMBER), C_T_MEMBERS)
            ' This method uses the RSRDEP row type for C_T_DEP, matching RSZ_X_MEMBERS_GET rather
            ' than the _740 methods.
            Nco3Support.FillImportSapTable(oRfcFunction, "C_T_DEP", GetType(RSRDEP), C_T_DEP)
            ' After a successful invoke, both changing tables and the export-only E_T_PARAMS are
            ' refilled.
            If (Nco3Support.InvokeRfcFunction(mNCoDestination, oRfcFunction, E_SUBRC, Nothing) = True) Then
                If (E_SUBRC = 0) Then
                    E_SUBRC = CType(Nco3Support.GetExportParameter(oRfcFunction, "E_SUBRC"), Integer)
                End If
                ' C_T_DEP is read back with the same RSRDEP row type used to send it.
                Nco3Support.FillExportSapTable(oRfcFunction, "C_T_DEP", GetType(RSRDEP), CType(C_T_DEP, CollectionBase), True)
                ' C_T_MEMBERS is rebuilt from the function's result, so the caller receives the
                ' member rows as returned by the remote side.
                Nco3Support.FillExportSapTable(oRfcFunction, "C_T_MEMBERS", GetType(RSZX_MEMBER), CType(C_T_MEMBERS, CollectionBase), True)
                ' E_T_PARAMS is filled last and exists only as an export; its RSZX_EPAR_MMTEXT_GET
                ' row type differs from the one used by RSZ_X_MEMBER_TEXT_GET_740.
                Nco3Support.FillExportSapTable(oRfcFunction, "E_T_PARAMS", GetType(RSZX_EPAR_MMTEXT_GET), CType(E_T_PARAMS, CollectionBase), True)
            End If
        End If
    End Sub

End Class

End Namespace
