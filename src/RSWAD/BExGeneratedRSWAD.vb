Imports System.Xml.Serialization
Imports System.Web.Services.Protocols
Imports SAP.Middleware.Connector

Namespace com.sap.bi.et.Communication.RSWAD
    ''' <summary>
    ''' Each method calls one remote function module through the destination held in NCoDestination.
    ''' The SOAP and XML attributes describe the message shape, but the calls go through Nco3Support
    ''' with parameter names passed as strings. Renaming a parameter therefore means changing the
    ''' attribute, the argument and the string together.
    ''' </summary>
    <System.Serializable(),  _
     System.Web.Services.WebServiceBinding(name:="dummy.Binding", [Namespace]:="urn:sap-com:document:sap:rfc:functions")>  _
    Public Class BExGeneratedRSWAD
        ''' <summary>
        ''' Each constant holds its own name as its value. Nothing in this class reads them.
        ''' </summary>
        Public Const MISSING_F4DOMAIN As String = "MISSING_F4DOMAIN"

        ''' <summary>
        ''' Public Const values are copied into each calling assembly when it compiles, so a changed
        ''' value reaches other assemblies only after they are rebuilt.
        ''' </summary>
        Public Const AUTHENTICATION_ERROR As String = "AUTHENTICATION_ERROR"

        Public Const DB_ERROR As String = "DB_ERROR"

        Public Const DEPLOYMENT_ERROR As String = "DEPLOYMENT_ERROR"

        Public Const NOT_SUPPORTED_ACTION As String = "NOT_SUPPORTED_ACTION"

        Public Const PORTAL_CONFIGURATION_ERROR As String = "PORTAL_CONFIGURATION_ERROR"

        Public Const TARGET_SYSTEM_ERROR As String = "TARGET_SYSTEM_ERROR"

        Public Const TEMPLATE_FORMAT_ERROR As String = "TEMPLATE_FORMAT_ERROR"

        Public Const TEMPLATE_INTEGRITY_ERROR As String = "TEMPLATE_INTEGRITY_ERROR"
        ''' <summary>
        ''' Every method hands this destination to both the create step and the invoke step, so
        ''' assign it before the first call.
        ''' </summary>
        Private mNCoDestination As RfcDestination
        ''' <summary>
        ''' The call methods do not use this property; they read mNCoDestination directly. Each call
        ''' reads the field twice, once for CreateRfcFunction and once for InvokeRfcFunction. If the
        ''' destination is replaced while a call is running, the two steps can get different
        ''' destinations, so set it once and leave it unchanged while calls are in progress.
        ''' </summary>
        Public Property NCoDestination() As RfcDestination
            Get
                ' Returns Nothing until a destination has been assigned. No default destination is
                ' created here.
                Return mNCoDestination
            End Get
            Set(ByVal value As RfcDestination)
                ' Any value, including Nothing, is stored without a check. What a Nothing
                ' destination does inside the helpers is up to Nco3Support.
                mNCoDestination = value
            End Set
        End Property

        ''' <summary>
        ''' This call takes no scalar input: the request carries only the two C_T_ tables.
        ''' Afterwards those tables, the two authorization flag strings, the message type, E_STRING
        ''' and the message table are all taken from the response.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/RSBEX_TEXTS_GET", RequestNamespace:="urn:sap-com:document:sap:rfc:functions", RequestElementName:="RSBEX_TEXTS_GET", ResponseNamespace:="urn:sap-com:document:sap:rfc:functions", ResponseElementName:="RSBEX_TEXTS_GET.Response")>  _
        Public Overridable Sub RSBEX_TEXTS_GET( _
                    <System.Xml.Serialization.XmlElementAttribute("E_AUTH_BEX_NO_CHANGE", Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, IsNullable:=false)> ByRef E_AUTH_BEX_NO_CHANGE As String,  _
                    <System.Xml.Serialization.XmlElementAttribute("E_AUTH_BEX_NO_DELETE", Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, IsNullable:=false)> ByRef E_AUTH_BEX_NO_DELETE As String,  _
                    <System.Xml.Serialization.XmlElementAttribute("E_MAX_MESSAGE_TYPE", Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, IsNullable:=false)> ByRef E_MAX_MESSAGE_TYPE As String,  _
                    <System.Xml.Serialization.XmlElementAttribute("E_STRING", Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, IsNullable:=false)> ByRef E_STRING As String,  _
                    <System.Xml.Serialization.XmlElementAttribute("E_SUBRC", Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, IsNullable:=false)> ByRef E_SUBRC As Integer,  _
                    <System.Xml.Serialization.XmlArrayAttribute("C_T_R3TEXT", Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, IsNullable:=false),  _
                     System.Xml.Serialization.XmlArrayItemAttribute("item", IsNullable:=false)> ByRef C_T_R3TEXT As RSZW_X_TEXTTable,  _
                    <System.Xml.Serialization.XmlArrayAttribute("C_T_R3TEXTRESOURCE", Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, IsNullable:=false),  _
                     System.Xml.Serialization.XmlArrayItemAttribute("item", IsNullable:=false)> ByRef C_T_R3TEXTRESOURCE As RSZW_X_TEXTRESOURCETable,  _
                    <System.Xml.Serialization.XmlArrayAttribute("E_T_MESSAGE", Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, IsNullable:=false),  _
                     System.Xml.Serialization.XmlArrayItemAttribute("item", IsNullable:=false)> ByRef E_T_MESSAGE As BICS_PROV_T_MESSAGE)
            'Call RSBEX_TEXTS_GET

            Dim [function] As IRfcFunction = Nco3Support.CreateRfcFunction(Me.mNCoDestination, "RSBEX_TEXTS_GET", E_SUBRC)
            ' If CreateRfcFunction returns Nothing, no output is assigned and every ByRef argument
            ' keeps the value the caller passed in. E_SUBRC is the only one the helper can still
            ' have changed, because it was handed over by reference.
            If ([function] IsNot Nothing) Then

                ' The C_T_ tables are changing tables. The caller's rows go into the request here,
                ' and the same variables are filled again from the response after the call. The
                ' type given with GetType must be the row class of the table, here RSZW_X_TEXT for
                ' RSZW_X_TEXTTable.
                Nco3Support.FillImportSapTable([function], "C_T_R3TEXT", GetType(RSZW_X_TEXT), C_T_R3TEXT)
                ' Both changing tables must be written into the request before InvokeRfcFunction
                ' runs. A fill moved below the invoke would not be part of the call, and the
                ' server would not see the caller's rows.
                Nco3Support.FillImportSapTable([function], "C_T_R3TEXTRESOURCE", GetType(RSZW_X_TEXTRESOURCE), C_T_R3TEXTRESOURCE)
                ' Outputs are read only when InvokeRfcFunction returns True. On False, all strings
                ' and tables keep the caller's values, and E_SUBRC holds whatever the invoke
                ' helper left in it.
                If Nco3Support.InvokeRfcFunction(Me.mNCoDestination, [function], E_SUBRC, Nothing) Then

                    ' Scalar outputs are read by name from the function object after the call.
                    ' Each string literal must match the remote export name exactly, just as the
                    ' SetValue names must. The result replaces whatever value the caller's ByRef
                    ' variable held before.
                    E_AUTH_BEX_NO_CHANGE = Nco3Support.GetExportParameter([function], "E_AUTH_BEX_NO_CHANGE")
                    ' Both authorization outputs arrive as strings, not Boolean values. This code
                    ' does not interpret their content, so turning them into yes or no is left to
                    ' the caller.
                    E_AUTH_BEX_NO_DELETE = Nco3Support.GetExportParameter([function], "E_AUTH_BEX_NO_DELETE")
                    ' Every method in this class reads E_MAX_MESSAGE_TYPE before its E_SUBRC step.
                    ' So it always holds the server's value after a successful invoke, even when
                    ' E_SUBRC keeps an earlier nonzero code.
                    E_MAX_MESSAGE_TYPE = Nco3Support.GetExportParameter([function], "E_MAX_MESSAGE_TYPE")
                    ' E_STRING is assigned before the return-code step and does not depend on it.
                    ' It therefore comes from the response even when the server reports a failure
                    ' code.
                    E_STRING = Nco3Support.GetExportParameter([function], "E_STRING")
                    ' A code from the server is taken only while E_SUBRC is still 0. A nonzero
                    ' value already there wins over the exported one, whether the caller passed it
                    ' in or the create or invoke helper set it through the reference. For example,
                    ' a 4 set before this point stays 4 even if the server exports 0. Every method
                    ' here follows the same rule.
                    If E_SUBRC = 0 Then
                        ' A caller that reuses one Integer variable across calls should reset it
                        ' to 0 first. If a leftover 8 from an earlier call is passed back in, a
                        ' later call whose server exports 0 still ends with 8, and the caller
                        ' would wrongly see a failure.
                        E_SUBRC = Nco3Support.GetExportParameter([function], "E_SUBRC")
                    End If

                    ' CType to CollectionBase needs every table type used here to derive from
                    ' System.Collections.CollectionBase, or the cast fails at run time. A table
                    ' variable holding Nothing passes the cast as Nothing.
                    Nco3Support.FillExportSapTable([function], "C_T_R3TEXT", GetType(RSZW_X_TEXT), CType(C_T_R3TEXT, System.Collections.CollectionBase), True)

                    ' CType on a reference type returns the same object, not a copy. So the rows
                    ' FillExportSapTable writes go into the collection the caller holds. The last
                    ' argument is True in every FillExportSapTable call in this class.
                    Nco3Support.FillExportSapTable([function], "C_T_R3TEXTRESOURCE", GetType(RSZW_X_TEXTRESOURCE), CType(C_T_R3TEXTRESOURCE, System.Collections.CollectionBase), True)

                    ' E_T_MESSAGE is output only. It is never sent, only filled after the call,
                    ' and every method in this class returns it the same way.
                    Nco3Support.FillExportSapTable([function], "E_T_MESSAGE", GetType(BICS_PROV_MESSAGE), CType(E_T_MESSAGE, System.Collections.CollectionBase), True)

                End If

            End If

        End Sub

        ''' <summary>
        ''' Same shape as RSBEX_TEXTS_GET, with I_STRING as the one scalar input and without the two
        ''' authorization flags.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/RSBEX_TEXTS_SET", RequestNamespace:="urn:sap-com:document:sap:rfc:functions", RequestElementName:="RSBEX_TEXTS_SET", ResponseNamespace:="urn:sap-com:document:sap:rfc:functions", ResponseElementName:="RSBEX_TEXTS_SET.Response")>  _
        Public Overridable Sub RSBEX_TEXTS_SET( _
                    <System.Xml.Serialization.XmlElementAttribute("I_STRING", Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, IsNullable:=false)> ByVal I_STRING As String,  _
                    <System.Xml.Serialization.XmlElementAttribute("E_MAX_MESSAGE_TYPE", Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, IsNullable:=false)> ByRef E_MAX_MESSAGE_TYPE As String,  _
                    <System.Xml.Serialization.XmlElementAttribute("E_STRING", Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, IsNullable:=false)> ByRef E_STRING As String,  _
                    <System.Xml.Serialization.XmlElementAttribute("E_SUBRC", Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, IsNullable:=false)> ByRef E_SUBRC As Integer,  _
                    <System.Xml.Serialization.XmlArrayAttribute("C_T_R3TEXT", Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, IsNullable:=false),  _
                     System.Xml.Serialization.XmlArrayItemAttribute("item", IsNullable:=false)> ByRef C_T_R3TEXT As RSZW_X_TEXTTable,  _
                    <System.Xml.Serialization.XmlArrayAttribute("C_T_R3TEXTRESOURCE", Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, IsNullable:=false),  _
                     System.Xml.Serialization.XmlArrayItemAttribute("item", IsNullable:=false)> ByRef C_T_R3TEXTRESOURCE As RSZW_X_TEXTRESOURCETable,  _
                    <System.Xml.Serialization.XmlArrayAttribute("E_T_MESSAGE", Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, IsNullable:=false),  _
                     System.Xml.Serialization.XmlArrayItemAttribute("item", IsNullable:=false)> ByRef E_T_MESSAGE As BICS_PROV_T_MESSAGE)
            'Call RSBEX_TEXTS_SET
            Dim [function] As IRfcFunction = Nco3Support.CreateRfcFunction(Me.mNCoDestination, "RSBEX_TEXTS_SET", E_SUBRC)
            ' When no function object is created, I_STRING and both tables are never sent. The
            ' caller's tables come back as they were, because this method touches them only inside
            ' this branch.
            If ([function] IsNot Nothing) Then

                ' SetValue takes the remote parameter name as a string, so a misspelt name
                ' surfaces only at run time, not when compiling.
                [function].SetValue("I_STRING", I_STRING)

                ' RSBEX_TEXTS_SET uses the same row classes as RSBEX_TEXTS_GET. A change to
                ' RSZW_X_TEXT or RSZW_X_TEXTRESOURCE therefore affects both calls, in both the
                ' send and the read-back direction.
                Nco3Support.FillImportSapTable([function], "C_T_R3TEXT", GetType(RSZW_X_TEXT), C_T_R3TEXT)
                ' The resource table is sent after the text table, which is the same order in
                ' which both are read back below.
                Nco3Support.FillImportSapTable([function], "C_T_R3TEXTRESOURCE", GetType(RSZW_X_TEXTRESOURCE), C_T_R3TEXTRESOURCE)
                ' At this point the request holds I_STRING and both tables. If the invoke returns
                ' False, this method reads nothing back. The two tables then still hold the
                ' content they had before the call, and nothing shows whether the server processed
                ' them.
                If Nco3Support.InvokeRfcFunction(Me.mNCoDestination, [function], E_SUBRC, Nothing) Then

                    E_MAX_MESSAGE_TYPE = Nco3Support.GetExportParameter([function], "E_MAX_MESSAGE_TYPE")
                    ' E_STRING is read from the export. The I_STRING sent above is never copied
                    ' into it here, so any value it gets comes from the server's response.
                    E_STRING = Nco3Support.GetExportParameter([function], "E_STRING")
                    ' Same rule as in RSBEX_TEXTS_GET: the exported code replaces E_SUBRC only
                    ' while it is still 0.
                    If E_SUBRC = 0 Then
                        E_SUBRC = Nco3Support.GetExportParameter([function], "E_SUBRC")
                    End If

                    ' The changing tables are filled back before E_T_MESSAGE; each uses the same
                    ' row type it was sent with.
                    Nco3Support.FillExportSapTable([function], "C_T_R3TEXT", GetType(RSZW_X_TEXT), CType(C_T_R3TEXT, System.Collections.CollectionBase), True)

                    Nco3Support.FillExportSapTable([function], "C_T_R3TEXTRESOURCE", GetType(RSZW_X_TEXTRESOURCE), CType(C_T_R3TEXTRESOURCE, System.Collections.CollectionBase), True)

                    ' E_T_MESSAGE reaches the helper only through CType, so this method cannot
                    ' replace the caller's variable. A variable that held Nothing before the call
                    ' still holds Nothing after it; only an existing collection can receive rows.
                    Nco3Support.FillExportSapTable([function], "E_T_MESSAGE", GetType(BICS_PROV_MESSAGE), CType(E_T_MESSAGE, System.Collections.CollectionBase), True)

                End If

            End If

        End Sub

        ''' <summary>
        ''' Only scalar inputs are sent. E_T_DATA, E_T_MIME and E_T_MESSAGE are output only and are
        ''' filled after the call.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/RSWAD_MIME_DOWNLOAD", RequestNamespace:="urn:sap-com:document:sap:rfc:functions", RequestElementName:="RSWAD_MIME_DOWNLOAD", ResponseNamespace:="urn:sap-com:document:sap:rfc:functions", ResponseElementName:="RSWAD_MIME_DOWNLOAD.Response")>  _
        Public Overridable Sub RSWAD_MIME_DOWNLOAD( _
                    <System.Xml.Serialization.XmlElementAttribute("I_CHECK_AUTHORITY", Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, IsNullable:=false)> ByVal I_CHECK_AUTHORITY As String,  _
                    <System.Xml.Serialization.XmlElementAttribute("I_FE_ROOT", Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, IsNullable:=false)> ByVal I_FE_ROOT As String,  _
                    <System.Xml.Serialization.XmlElementAttribute("I_MIME_ROOT", Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, IsNullable:=false)> ByVal I_MIME_ROOT As String,  _
                    <System.Xml.Serialization.XmlElementAttribute("E_MAX_MESSAGE_TYPE", Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, IsNullable:=false)> ByRef E_MAX_MESSAGE_TYPE As String,  _
                    <System.Xml.Serialization.XmlElementAttribute("E_SUBRC", Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, IsNullable:=false)> ByRef E_SUBRC As Integer,  _
                    <System.Xml.Serialization.XmlArrayAttribute("E_T_DATA", Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, IsNullable:=false),  _
                     System.Xml.Serialization.XmlArrayItemAttribute("item", IsNullable:=false)> ByRef E_T_DATA As RSZW_T_BLOBDATA,  _
                    <System.Xml.Serialization.XmlArrayAttribute("E_T_MESSAGE", Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, IsNullable:=false),  _
                     System.Xml.Serialization.XmlArrayItemAttribute("item", IsNullable:=false)> ByRef E_T_MESSAGE As BICS_PROV_T_MESSAGE,  _
                    <System.Xml.Serialization.XmlArrayAttribute("E_T_MIME", Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, IsNullable:=false),  _
                     System.Xml.Serialization.XmlArrayItemAttribute("item", IsNullable:=false)> ByRef E_T_MIME As RSZWMD_TX_MIME)
            'Call RSWAD_MIME_DOWNLOAD
            Dim [function] As IRfcFunction = Nco3Support.CreateRfcFunction(Me.mNCoDestination, "RSWAD_MIME_DOWNLOAD", E_SUBRC)
            ' If creation fails, no input is sent. E_T_DATA, E_T_MIME and E_T_MESSAGE keep what
            ' the caller passed, because they are touched only inside the successful-invoke
            ' branch.
            If ([function] IsNot Nothing) Then

                ' SetValue picks each parameter by its name string, so the order of these three
                ' calls does not decide which parameter receives which value.
                [function].SetValue("I_CHECK_AUTHORITY", I_CHECK_AUTHORITY)
                [function].SetValue("I_FE_ROOT", I_FE_ROOT)
                ' I_MIME_ROOT and I_FE_ROOT are both plain strings. If the two name literals were
                ' swapped, the code would still compile and would send each value under the other
                ' parameter's name.
                [function].SetValue("I_MIME_ROOT", I_MIME_ROOT)
                ' Only scalars are in the request now. This call sends no table, so nothing the
                ' caller already put into E_T_DATA or E_T_MIME is sent to the server.
                If Nco3Support.InvokeRfcFunction(Me.mNCoDestination, [function], E_SUBRC, Nothing) Then

                    ' Only the message type and E_SUBRC are read as scalars here; this call
                    ' returns its payload only in tables.
                    E_MAX_MESSAGE_TYPE = Nco3Support.GetExportParameter([function], "E_MAX_MESSAGE_TYPE")
                    If E_SUBRC = 0 Then
                        ' Trace: E_SUBRC is passed as 0, both helpers leave it at 0, and the
                        ' server exports 4, so the method ends with 4. If the invoke helper had
                        ' already set 2 through the reference, the result would be 2 and the
                        ' server's 4 would never be read.
                        E_SUBRC = Nco3Support.GetExportParameter([function], "E_SUBRC")
                    End If

                    ' E_T_DATA rows are RSZW_BLOBDATA while E_T_MIME rows are RSZWMD_X_MIME. The
                    ' GetType argument has to match the row class of the table it fills.
                    Nco3Support.FillExportSapTable([function], "E_T_DATA", GetType(RSZW_BLOBDATA), CType(E_T_DATA, System.Collections.CollectionBase), True)

                    ' The MIME table is read after the data table. Nothing in this method links
                    ' rows of one table to rows of the other, so any matching between them is done
                    ' by the caller.
                    Nco3Support.FillExportSapTable([function], "E_T_MIME", GetType(RSZWMD_X_MIME), CType(E_T_MIME, System.Collections.CollectionBase), True)

                    ' The message table is the last fill here, as in most methods of this class;
                    ' RSWAD_STATIC_METADATA_IO reads another table after it.
                    Nco3Support.FillExportSapTable([function], "E_T_MESSAGE", GetType(BICS_PROV_MESSAGE), CType(E_T_MESSAGE, System.Collections.CollectionBase), True)

                End If

            End If

        End Sub

        ''' <summary>
        ''' Inputs arrive in three forms: plain strings through SetValue, I_PARAMMETADATA as one
        ''' structure and I_T_PARAMS as a table. Results come back as three strings, E_SUBRC and
        ''' three output tables.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/RSWAD_PF_WEBPUBGETVH", RequestNamespace:="urn:sap-com:document:sap:rfc:functions", RequestElementName:="RSWAD_PF_WEBPUBGETVH", ResponseNamespace:="urn:sap-com:document:sap:rfc:functions", ResponseElementName:="RSWAD_PF_WEBPUBGETVH.Response")>  _
        Public Overridable Sub RSWAD_PF_WEBPUBGETVH( _
                    <System.Xml.Serialization.XmlElementAttribute("I_CONTEXTXML", Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, IsNullable:=false)> ByVal I_CONTEXTXML As String,  _
                    <System.Xml.Serialization.XmlElementAttribute("I_OBJECTXML", Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, IsNullable:=false)> ByVal I_OBJECTXML As String,  _
                    <System.Xml.Serialization.XmlElementAttribute("I_PARAMMETADATA", Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, IsNullable:=false)> ByVal I_PARAMMETADATA As RSZWMD_X_ITEMPARAM,  _
                    <System.Xml.Serialization.XmlElementAttribute("I_PARAMXPATH", Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, IsNullable:=false)> ByVal I_PARAMXPATH As String,  _
                    <System.Xml.Serialization.XmlElementAttribute("I_REQUEST", Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, IsNullable:=false)> ByVal I_REQUEST As String,  _
                    <System.Xml.Serialization.XmlElementAttribute("I_TMPLID", Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, IsNullable:=false)> ByVal I_TMPLID As String,  _
                    <System.Xml.Serialization.XmlElementAttribute("E_MAX_MESSAGE_TYPE", Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, IsNullable:=false)> ByRef E_MAX_MESSAGE_TYPE As String,  _
                    <System.Xml.Serialization.XmlElementAttribute("E_MESSAGES", Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, IsNullable:=false)> ByRef E_MESSAGES As String,  _
                    <System.Xml.Serialization.XmlElementAttribute("E_RESULT", Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, IsNullable:=false)> ByRef E_RESULT As String,  _
                    <System.Xml.Serialization.XmlElementAttribute("E_SUBRC", Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, IsNullable:=false)> ByRef E_SUBRC As Integer,  _
                    <System.Xml.Serialization.XmlArrayAttribute("E_T_CHAVT", Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, IsNullable:=false),  _
                     System.Xml.Serialization.XmlArrayItemAttribute("item", IsNullable:=false)> ByRef E_T_CHAVT As RSWEBPUB_T_ATR_F4,  _
                    <System.Xml.Serialization.XmlArrayAttribute("E_T_HTML", Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, IsNullable:=false),  _
                     System.Xml.Serialization.XmlArrayItemAttribute("item", IsNullable:=false)> ByRef E_T_HTML As RRXW3THTML,  _
                    <System.Xml.Serialization.XmlArrayAttribute("E_T_MESSAGE", Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, IsNullable:=false),  _
                     System.Xml.Serialization.XmlArrayItemAttribute("item", IsNullable:=false)> ByRef E_T_MESSAGE As BICS_PROV_T_MESSAGE,  _
                    <System.Xml.Serialization.XmlArrayAttribute("I_T_PARAMS", Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, IsNullable:=false),  _
                     System.Xml.Serialization.XmlArrayItemAttribute("item", IsNullable:=false)> ByRef I_T_PARAMS As RSWEBPUB_T_PARAMETER)

            'Call RSWAD_PF_WEBPUBGETVH
            Dim [function] As IRfcFunction = Nco3Support.CreateRfcFunction(Me.mNCoDestination, "RSWAD_PF_WEBPUBGETVH", E_SUBRC)
            ' If the function cannot be created, none of the three input forms is sent, and the
            ' three output tables keep what the caller passed.
            If ([function] IsNot Nothing) Then

                ' The XML inputs are sent as plain strings. This code does not parse or check the
                ' text, so malformed XML is passed on unchanged.
                [function].SetValue("I_CONTEXTXML", I_CONTEXTXML)
                [function].SetValue("I_OBJECTXML", I_OBJECTXML)
                ' I_PARAMXPATH is declared after I_PARAMMETADATA in the signature but is set here
                ' with the other strings. The name, not the order, decides where each value goes.
                [function].SetValue("I_PARAMXPATH", I_PARAMXPATH)
                [function].SetValue("I_REQUEST", I_REQUEST)
                ' I_TMPLID is also an input of RSWAD_WEBPUB_CALL_SERVICE and
                ' RSWAD_TEMPLATE_SERVICES, and it is always sent as a plain string through
                ' SetValue.
                [function].SetValue("I_TMPLID", I_TMPLID)

                ' I_PARAMMETADATA is a single structure, so it goes through FillImportSapStructure
                ' rather than SetValue or a table fill. The type passed must stay
                ' RSZWMD_X_ITEMPARAM to match the argument.
                Nco3Support.FillImportSapStructure([function], "I_PARAMMETADATA", GetType(RSZWMD_X_ITEMPARAM), I_PARAMMETADATA)


                ' I_T_PARAMS is declared ByRef, but unlike the C_T_ tables it is only copied into
                ' the request and is not filled from the response after the call.
                Nco3Support.FillImportSapTable([function], "I_T_PARAMS", GetType(RSWEBPUB_S_PARAMETER), I_T_PARAMS)

                ' The request now holds five strings, the metadata structure and the parameter
                ' table. If the invoke returns False, the three string outputs and the three
                ' output tables keep what the caller passed.
                If Nco3Support.InvokeRfcFunction(Me.mNCoDestination, [function], E_SUBRC, Nothing) Then

                    E_MAX_MESSAGE_TYPE = Nco3Support.GetExportParameter([function], "E_MAX_MESSAGE_TYPE")
                    ' E_MESSAGES is a single string and is separate from the E_T_MESSAGE table
                    ' filled below. Both are read, and this code does not check that they agree.
                    E_MESSAGES = Nco3Support.GetExportParameter([function], "E_MESSAGES")
                    ' E_RESULT is assigned before the return-code step, so it comes from the
                    ' response even when E_SUBRC stays nonzero.
                    E_RESULT = Nco3Support.GetExportParameter([function], "E_RESULT")
                    ' Same rule as above: the exported code is used only while E_SUBRC is still 0.
                    If E_SUBRC = 0 Then
                        E_SUBRC = Nco3Support.GetExportParameter([function], "E_SUBRC")
                    End If

                    ' The row class RSWEBPUB_S_ATR_F4 goes with the table class RSWEBPUB_T_ATR_F4.
                    ' This follows the same S and T naming as RSWEBPUB_S_PARAMETER and
                    ' RSWEBPUB_T_PARAMETER used for I_T_PARAMS.
                    Nco3Support.FillExportSapTable([function], "E_T_CHAVT", GetType(RSWEBPUB_S_ATR_F4), CType(E_T_CHAVT, System.Collections.CollectionBase), True)

                    ' E_T_HTML takes W3HTML rows, the row class of RRXW3THTML. The same pairing is
                    ' used for E_T_SMIME_DATA in RSWAD_STATIC_METADATA_IO.
                    Nco3Support.FillExportSapTable([function], "E_T_HTML", GetType(W3HTML), CType(E_T_HTML, System.Collections.CollectionBase), True)


                    ' E_T_MESSAGE is read last, after the two content tables.
                    Nco3Support.FillExportSapTable([function], "E_T_MESSAGE", GetType(BICS_PROV_MESSAGE), CType(E_T_MESSAGE, System.Collections.CollectionBase), True)

                End If

            End If

        End Sub

        ''' <summary>
        ''' This is the widest call in the class. It has seven scalar inputs, one changing table
        ''' C_T_MDDATA, nine scalar outputs counting E_SUBRC, and eight output tables.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/RSWAD_STATIC_METADATA_IO", RequestNamespace:="urn:sap-com:document:sap:rfc:functions", RequestElementName:="RSWAD_STATIC_METADATA_IO", ResponseNamespace:="urn:sap-com:document:sap:rfc:functions", ResponseElementName:="RSWAD_STATIC_METADATA_IO.Response")>  _
        Public Overridable Sub RSWAD_STATIC_METADATA_IO( _
                    <System.Xml.Serialization.XmlElementAttribute("I_FEDIR_ROOT", Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, IsNullable:=false)> ByVal I_FEDIR_ROOT As String,  _
                    <System.Xml.Serialization.XmlElementAttribute("I_LANGPREF", Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, IsNullable:=false)> ByVal I_LANGPREF As String,  _
                    <System.Xml.Serialization.XmlElementAttribute("I_MDDATA", Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, IsNullable:=false)> ByVal I_MDDATA As Byte(),  _
                    <System.Xml.Serialization.XmlElementAttribute("I_RELEASE", Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, IsNullable:=false)> ByVal I_RELEASE As String,  _
                    <System.Xml.Serialization.XmlElementAttribute("I_REQUESTSTRING", Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, IsNullable:=false)> ByVal I_REQUESTSTRING As String,  _
                    <System.Xml.Serialization.XmlElementAttribute("I_TIMESTAMP", Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, IsNullable:=false)> ByVal I_TIMESTAMP As String,  _
                    <System.Xml.Serialization.XmlElementAttribute("I_VERSION", Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, IsNullable:=false)> ByVal I_VERSION As String,  _
                    <System.Xml.Serialization.XmlElementAttribute("E_MAX_MESSAGE_TYPE", Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, IsNullable:=false)> ByRef E_MAX_MESSAGE_TYPE As String,  _
                    <System.Xml.Serialization.XmlElementAttribute("E_MDDATA", Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, IsNullable:=false)> ByRef E_MDDATA As Byte(),  _
                    <System.Xml.Serialization.XmlElementAttribute("E_MDDATALEN", Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, IsNullable:=false)> ByRef E_MDDATALEN As Integer,  _
                    <System.Xml.Serialization.XmlElementAttribute("E_MDSTRING", Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, IsNullable:=false)> ByRef E_MDSTRING As String,  _
                    <System.Xml.Serialization.XmlElementAttribute("E_MDTEXT", Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, IsNullable:=false)> ByRef E_MDTEXT As String,  _
                    <System.Xml.Serialization.XmlElementAttribute("E_MDXML", Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, IsNullable:=false)> ByRef E_MDXML As String,  _
                    <System.Xml.Serialization.XmlElementAttribute("E_SUBRC", Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, IsNullable:=false)> ByRef E_SUBRC As Integer,  _
                    <System.Xml.Serialization.XmlElementAttribute("E_TIMESTAMP", Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, IsNullable:=false)> ByRef E_TIMESTAMP As String,  _
                    <System.Xml.Serialization.XmlElementAttribute("E_VERSION", Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, IsNullable:=false)> ByRef E_VERSION As String,  _
                    <System.Xml.Serialization.XmlArrayAttribute("C_T_MDDATA", Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, IsNullable:=false),  _
                     System.Xml.Serialization.XmlArrayItemAttribute("item", IsNullable:=false)> ByRef C_T_MDDATA As TBL4096Table,  _
                    <System.Xml.Serialization.XmlArrayAttribute("E_T_FIXVAL", Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, IsNullable:=false),  _
                     System.Xml.Serialization.XmlArrayItemAttribute("item", IsNullable:=false)> ByRef E_T_FIXVAL As RRXW1_FIXVALTable,  _
                    <System.Xml.Serialization.XmlArrayAttribute("E_T_MESSAGE", Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, IsNullable:=false),  _
                     System.Xml.Serialization.XmlArrayItemAttribute("item", IsNullable:=false)> ByRef E_T_MESSAGE As BICS_PROV_T_MESSAGE,  _
                    <System.Xml.Serialization.XmlArrayAttribute("E_T_MIME", Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, IsNullable:=false),  _
                     System.Xml.Serialization.XmlArrayItemAttribute("item", IsNullable:=false)> ByRef E_T_MIME As RSZWMD_TX_MIME,  _
                    <System.Xml.Serialization.XmlArrayAttribute("E_T_RETURN", Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, IsNullable:=false),  _
                     System.Xml.Serialization.XmlArrayItemAttribute("item", IsNullable:=false)> ByRef E_T_RETURN As BAPIRET2Table,  _
                    <System.Xml.Serialization.XmlArrayAttribute("E_T_SMIME_DATA", Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, IsNullable:=false),  _
                     System.Xml.Serialization.XmlArrayItemAttribute("item", IsNullable:=false)> ByRef E_T_SMIME_DATA As RRXW3THTML,  _
                    <System.Xml.Serialization.XmlArrayAttribute("E_T_SMIME_ENTRIES", Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, IsNullable:=false),  _
                     System.Xml.Serialization.XmlArrayItemAttribute("item", IsNullable:=false)> ByRef E_T_SMIME_ENTRIES As RSZWMD_TX_MIME,  _
                    <System.Xml.Serialization.XmlArrayAttribute("E_T_XMIME_DATA", Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, IsNullable:=false),  _
                     System.Xml.Serialization.XmlArrayItemAttribute("item", IsNullable:=false)> ByRef E_T_XMIME_DATA As RSZW_T_BLOBDATA,  _
                    <System.Xml.Serialization.XmlArrayAttribute("E_T_XMIME_ENTRIES", Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, IsNullable:=false),  _
                     System.Xml.Serialization.XmlArrayItemAttribute("item", IsNullable:=false)> ByRef E_T_XMIME_ENTRIES As RSZWMD_TX_MIME)

            'Call RSWAD_STATIC_METADATA_IO
            Dim [function] As IRfcFunction = Nco3Support.CreateRfcFunction(Me.mNCoDestination, "RSWAD_STATIC_METADATA_IO", E_SUBRC)
            ' If creation fails, the eight scalar outputs other than E_SUBRC keep the caller's
            ' values. This includes E_MDDATA, which may be Nothing. The eight output tables are
            ' not touched either.
            If ([function] IsNot Nothing) Then

                ' I_FEDIR_ROOT is sent as given. This code does not check that it names a real
                ' directory or that it has any particular form.
                [function].SetValue("I_FEDIR_ROOT", I_FEDIR_ROOT)
                [function].SetValue("I_LANGPREF", I_LANGPREF)
                ' I_MDDATA is a Byte array passed straight to SetValue. The matching output
                ' E_MDDATA is read with a separate byte-array helper, so the two directions do not
                ' use the same call.
                [function].SetValue("I_MDDATA", I_MDDATA)
                ' I_RELEASE, I_TIMESTAMP and I_VERSION are all sent as strings with no formatting
                ' or range check. The caller must supply them in the form the remote function
                ' expects.
                [function].SetValue("I_RELEASE", I_RELEASE)
                [function].SetValue("I_REQUESTSTRING", I_REQUESTSTRING)
                [function].SetValue("I_TIMESTAMP", I_TIMESTAMP)
                [function].SetValue("I_VERSION", I_VERSION)

                ' C_T_MDDATA is sent before the call and is the last table filled back after it.
                Nco3Support.FillImportSapTable([function], "C_T_MDDATA", GetType(TBL4096), C_T_MDDATA)

                ' At this point the request holds six strings, the I_MDDATA byte array and
                ' C_T_MDDATA. If the invoke returns False, E_MDDATA keeps the array the caller
                ' passed, which may be Nothing.
                If Nco3Support.InvokeRfcFunction(Me.mNCoDestination, [function], E_SUBRC, Nothing) Then

                    E_MAX_MESSAGE_TYPE = Nco3Support.GetExportParameter([function], "E_MAX_MESSAGE_TYPE")
                    ' E_MDDATA is the only output here read with GetExportParameterAsByteArray,
                    ' which fills the Byte() argument. All other scalars use GetExportParameter.
                    E_MDDATA = Nco3Support.GetExportParameterAsByteArray([function], "E_MDDATA")
                    ' E_MDDATALEN is its own Integer export and is not computed from E_MDDATA
                    ' here. The code never compares it with E_MDDATA.Length, so any check that the
                    ' two agree must be done by the caller.
                    E_MDDATALEN = Nco3Support.GetExportParameter([function], "E_MDDATALEN")
                    ' E_MDSTRING, E_MDTEXT and E_MDXML are three separate string exports. Each is
                    ' read by its own name, and none is derived from another here.
                    E_MDSTRING = Nco3Support.GetExportParameter([function], "E_MDSTRING")
                    E_MDTEXT = Nco3Support.GetExportParameter([function], "E_MDTEXT")
                    E_MDXML = Nco3Support.GetExportParameter([function], "E_MDXML")
                    ' E_TIMESTAMP and E_VERSION are returned as strings alongside the I_TIMESTAMP
                    ' and I_VERSION inputs. This code passes them through without comparing them
                    ' to the values that were sent.
                    E_TIMESTAMP = Nco3Support.GetExportParameter([function], "E_TIMESTAMP")
                    E_VERSION = Nco3Support.GetExportParameter([function], "E_VERSION")
                    ' Only the return code is gated here. The metadata strings above are assigned
                    ' whatever code the server reports.
                    If E_SUBRC = 0 Then
                        E_SUBRC = Nco3Support.GetExportParameter([function], "E_SUBRC")
                    End If

                    ' E_T_FIXVAL uses RRXW1_FIXVAL rows for the RRXW1_FIXVALTable class, and it is
                    ' the first of the eight output tables read.
                    Nco3Support.FillExportSapTable([function], "E_T_FIXVAL", GetType(RRXW1_FIXVAL), CType(E_T_FIXVAL, System.Collections.CollectionBase), True)

                    ' E_T_MIME here and both entries tables below use RSZWMD_X_MIME rows in the
                    ' RSZWMD_TX_MIME table class. RSWAD_MIME_DOWNLOAD uses the same pair for its
                    ' E_T_MIME.
                    Nco3Support.FillExportSapTable([function], "E_T_MIME", GetType(RSZWMD_X_MIME), CType(E_T_MIME, System.Collections.CollectionBase), True)

                    ' Here E_T_MESSAGE is read in the middle of the table reads, not last as in
                    ' most other methods.
                    Nco3Support.FillExportSapTable([function], "E_T_MESSAGE", GetType(BICS_PROV_MESSAGE), CType(E_T_MESSAGE, System.Collections.CollectionBase), True)

                    ' E_T_RETURN uses BAPIRET2 rows and is filled alongside E_T_MESSAGE, so this
                    ' call reports messages in two table formats.
                    Nco3Support.FillExportSapTable([function], "E_T_RETURN", GetType(BAPIRET2), CType(E_T_RETURN, System.Collections.CollectionBase), True)

                    ' SMIME and XMIME results each come as a data table plus an entries table.
                    ' Data rows are W3HTML for SMIME and RSZW_BLOBDATA for XMIME. Entries rows are
                    ' RSZWMD_X_MIME for both, the same row type as E_T_MIME.
                    Nco3Support.FillExportSapTable([function], "E_T_SMIME_DATA", GetType(W3HTML), CType(E_T_SMIME_DATA, System.Collections.CollectionBase), True)

                    ' The SMIME entries use the RSZWMD_X_MIME row class. A change to that class
                    ' therefore affects E_T_MIME and both entries tables of this call, as well as
                    ' RSWAD_MIME_DOWNLOAD.
                    Nco3Support.FillExportSapTable([function], "E_T_SMIME_ENTRIES", GetType(RSZWMD_X_MIME), CType(E_T_SMIME_ENTRIES, System.Collections.CollectionBase), True)

                    ' The XMIME data uses the same RSZW_BLOBDATA rows and RSZW_T_BLOBDATA table
                    ' class as E_T_DATA in RSWAD_MIME_DOWNLOAD.
                    Nco3Support.FillExportSapTable([function], "E_T_XMIME_DATA", GetType(RSZW_BLOBDATA), CType(E_T_XMIME_DATA, System.Collections.CollectionBase), True)

                    Nco3Support.FillExportSapTable([function], "E_T_XMIME_ENTRIES", GetType(RSZWMD_X_MIME), CType(E_T_XMIME_ENTRIES, System.Collections.CollectionBase), True)

                    ' C_T_MDDATA is the only changing table in this method and is read back last,
                    ' after all eight output tables. It uses the TBL4096 row class it was sent
                    ' with, so the two GetType arguments must be kept the same.
                    Nco3Support.FillExportSapTable([function], "C_T_MDDATA", GetType(TBL4096), CType(C_T_MDDATA, System.Collections.CollectionBase), True)

                End If

            End If

        End Sub

        ''' <summary>
        ''' Returns ten separate strings, E_DATA0 to E_DATA9, plus E_PATTERN. Each is read by its
        ''' own name, and the proxy does not join or check them.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/RSWAD_TRANSFORM_DATA_GET", RequestNamespace:="urn:sap-com:document:sap:rfc:functions", RequestElementName:="RSWAD_TRANSFORM_DATA_GET", ResponseNamespace:="urn:sap-com:document:sap:rfc:functions", ResponseElementName:="RSWAD_TRANSFORM_DATA_GET.Response")>  _
        Public Overridable Sub RSWAD_TRANSFORM_DATA_GET( _
                    <System.Xml.Serialization.XmlElementAttribute("I_COMPLETED", Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, IsNullable:=false)> ByVal I_COMPLETED As String,  _
                    <System.Xml.Serialization.XmlElementAttribute("I_TRANSFORMNAME", Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, IsNullable:=false)> ByVal I_TRANSFORMNAME As String,  _
                    <System.Xml.Serialization.XmlElementAttribute("I_TRANSFORMTYPE", Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, IsNullable:=false)> ByVal I_TRANSFORMTYPE As String,  _
                    <System.Xml.Serialization.XmlElementAttribute("E_DATA0", Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, IsNullable:=false)> ByRef E_DATA0 As String,  _
                    <System.Xml.Serialization.XmlElementAttribute("E_DATA1", Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, IsNullable:=false)> ByRef E_DATA1 As String,  _
                    <System.Xml.Serialization.XmlElementAttribute("E_DATA2", Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, IsNullable:=false)> ByRef E_DATA2 As String,  _
                    <System.Xml.Serialization.XmlElementAttribute("E_DATA3", Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, IsNullable:=false)> ByRef E_DATA3 As String,  _
                    <System.Xml.Serialization.XmlElementAttribute("E_DATA4", Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, IsNullable:=false)> ByRef E_DATA4 As String,  _
                    <System.Xml.Serialization.XmlElementAttribute("E_DATA5", Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, IsNullable:=false)> ByRef E_DATA5 As String,  _
                    <System.Xml.Serialization.XmlElementAttribute("E_DATA6", Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, IsNullable:=false)> ByRef E_DATA6 As String,  _
                    <System.Xml.Serialization.XmlElementAttribute("E_DATA7", Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, IsNullable:=false)> ByRef E_DATA7 As String,  _
                    <System.Xml.Serialization.XmlElementAttribute("E_DATA8", Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, IsNullable:=false)> ByRef E_DATA8 As String,  _
                    <System.Xml.Serialization.XmlElementAttribute("E_DATA9", Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, IsNullable:=false)> ByRef E_DATA9 As String,  _
                    <System.Xml.Serialization.XmlElementAttribute("E_MAX_MESSAGE_TYPE", Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, IsNullable:=false)> ByRef E_MAX_MESSAGE_TYPE As String,  _
                    <System.Xml.Serialization.XmlElementAttribute("E_PATTERN", Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, IsNullable:=false)> ByRef E_PATTERN As String,  _
                    <System.Xml.Serialization.XmlElementAttribute("E_SUBRC", Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, IsNullable:=false)> ByRef E_SUBRC As Integer,  _
                    <System.Xml.Serialization.XmlArrayAttribute("E_T_MESSAGE", Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, IsNullable:=false),  _
                     System.Xml.Serialization.XmlArrayItemAttribute("item", IsNullable:=false)> ByRef E_T_MESSAGE As BICS_PROV_T_MESSAGE)

            'Call RSWAD_TRANSFORM_DATA_GET
            Dim [function] As IRfcFunction = Nco3Support.CreateRfcFunction(Me.mNCoDestination, "RSWAD_TRANSFORM_DATA_GET", E_SUBRC)
            ' If creation fails, the ten data strings and E_PATTERN keep whatever the caller
            ' passed, and nothing is sent.
            If ([function] IsNot Nothing) Then

                ' I_COMPLETED is a string like the other two inputs. It is passed as given and is
                ' not turned into a Boolean here.
                [function].SetValue("I_COMPLETED", I_COMPLETED)
                [function].SetValue("I_TRANSFORMNAME", I_TRANSFORMNAME)
                ' I_TRANSFORMNAME and I_TRANSFORMTYPE are separate strings. This code does not
                ' combine them or check that they fit together.
                [function].SetValue("I_TRANSFORMTYPE", I_TRANSFORMTYPE)
                ' The three strings make up the whole request; no table is sent.
                If Nco3Support.InvokeRfcFunction(Me.mNCoDestination, [function], E_SUBRC, Nothing) Then

                    ' All ten data strings are assigned before the E_SUBRC step, so they are set
                    ' even when the server reports a nonzero code.
                    E_DATA0 = Nco3Support.GetExportParameter([function], "E_DATA0")
                    E_DATA1 = Nco3Support.GetExportParameter([function], "E_DATA1")
                    E_DATA2 = Nco3Support.GetExportParameter([function], "E_DATA2")
                    E_DATA3 = Nco3Support.GetExportParameter([function], "E_DATA3")
                    E_DATA4 = Nco3Support.GetExportParameter([function], "E_DATA4")
                    ' The ten reads differ only in their name literal. A slip such as reading
                    ' E_DATA5 twice would still compile and would give two variables the same
                    ' export.
                    E_DATA5 = Nco3Support.GetExportParameter([function], "E_DATA5")
                    E_DATA6 = Nco3Support.GetExportParameter([function], "E_DATA6")
                    E_DATA7 = Nco3Support.GetExportParameter([function], "E_DATA7")
                    E_DATA8 = Nco3Support.GetExportParameter([function], "E_DATA8")
                    ' E_DATA9 is the last data part. Adding or removing a part needs three
                    ' matching changes: a ByRef parameter, its XmlElementAttribute, and a
                    ' GetExportParameter line with the same name.
                    E_DATA9 = Nco3Support.GetExportParameter([function], "E_DATA9")
                    E_MAX_MESSAGE_TYPE = Nco3Support.GetExportParameter([function], "E_MAX_MESSAGE_TYPE")
                    ' E_PATTERN is read on its own and is not applied to the data strings here.
                    E_PATTERN = Nco3Support.GetExportParameter([function], "E_PATTERN")
                    If E_SUBRC = 0 Then
                        ' For example, if the caller passes 0 and the server exports 4, E_SUBRC
                        ' becomes 4, but E_DATA0 through E_DATA9 have already been filled from the
                        ' same response.
                        E_SUBRC = Nco3Support.GetExportParameter([function], "E_SUBRC")
                    End If

                    ' The message table is the only table this call returns.
                    Nco3Support.FillExportSapTable([function], "E_T_MESSAGE", GetType(BICS_PROV_MESSAGE), CType(E_T_MESSAGE, System.Collections.CollectionBase), True)

                End If

            End If

        End Sub

        ''' <summary>
        ''' Six string inputs and no tables are sent. Results are E_RESULT, E_MESSAGES as a single
        ''' string, and the E_T_MESSAGE table.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/RSWAD_WEBPUB_CALL_SERVICE", RequestNamespace:="urn:sap-com:document:sap:rfc:functions", RequestElementName:="RSWAD_WEBPUB_CALL_SERVICE", ResponseNamespace:="urn:sap-com:document:sap:rfc:functions", ResponseElementName:="RSWAD_WEBPUB_CALL_SERVICE.Response")>  _
        Public Overridable Sub RSWAD_WEBPUB_CALL_SERVICE( _
                    <System.Xml.Serialization.XmlElementAttribute("I_ACTION", Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, IsNullable:=false)> ByVal I_ACTION As String,  _
                    <System.Xml.Serialization.XmlElementAttribute("I_CONTEXTDESCRIPTION", Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, IsNullable:=false)> ByVal I_CONTEXTDESCRIPTION As String,  _
                    <System.Xml.Serialization.XmlElementAttribute("I_CONTEXTFRAGMENT", Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, IsNullable:=false)> ByVal I_CONTEXTFRAGMENT As String,  _
                    <System.Xml.Serialization.XmlElementAttribute("I_NODEFRAGMENT", Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, IsNullable:=false)> ByVal I_NODEFRAGMENT As String,  _
                    <System.Xml.Serialization.XmlElementAttribute("I_TEMPLATE", Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, IsNullable:=false)> ByVal I_TEMPLATE As String,  _
                    <System.Xml.Serialization.XmlElementAttribute("I_TMPLID", Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, IsNullable:=false)> ByVal I_TMPLID As String,  _
                    <System.Xml.Serialization.XmlElementAttribute("E_MAX_MESSAGE_TYPE", Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, IsNullable:=false)> ByRef E_MAX_MESSAGE_TYPE As String,  _
                    <System.Xml.Serialization.XmlElementAttribute("E_MESSAGES", Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, IsNullable:=false)> ByRef E_MESSAGES As String,  _
                    <System.Xml.Serialization.XmlElementAttribute("E_RESULT", Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, IsNullable:=false)> ByRef E_RESULT As String,  _
                    <System.Xml.Serialization.XmlElementAttribute("E_SUBRC", Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, IsNullable:=false)> ByRef E_SUBRC As Integer,  _
                    <System.Xml.Serialization.XmlArrayAttribute("E_T_MESSAGE", Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, IsNullable:=false),  _
                     System.Xml.Serialization.XmlArrayItemAttribute("item", IsNullable:=false)> ByRef E_T_MESSAGE As BICS_PROV_T_MESSAGE)

            'Call RSWAD_WEBPUB_CALL_SERVICE
            Dim [function] As IRfcFunction = Nco3Support.CreateRfcFunction(Me.mNCoDestination, "RSWAD_WEBPUB_CALL_SERVICE", E_SUBRC)
            ' If creation fails, none of the six strings is sent, and E_RESULT, E_MESSAGES and the
            ' message table keep what the caller passed.
            If ([function] IsNot Nothing) Then

                ' I_ACTION is also an input of RSWAD_TEMPLATE_SERVICES and RSWAD_URL_GET. In each
                ' method it is a plain string, and this code does not check it against any list of
                ' actions.
                [function].SetValue("I_ACTION", I_ACTION)
                [function].SetValue("I_CONTEXTDESCRIPTION", I_CONTEXTDESCRIPTION)
                ' I_CONTEXTFRAGMENT and I_NODEFRAGMENT are each sent as one whole string; no
                ' fragment is built or split here.
                [function].SetValue("I_CONTEXTFRAGMENT", I_CONTEXTFRAGMENT)
                [function].SetValue("I_NODEFRAGMENT", I_NODEFRAGMENT)
                ' I_TEMPLATE is sent as a single string, and this code sets no limit on its
                ' length.
                [function].SetValue("I_TEMPLATE", I_TEMPLATE)
                [function].SetValue("I_TMPLID", I_TMPLID)

                ' The request is six strings; no table is sent.
                If Nco3Support.InvokeRfcFunction(Me.mNCoDestination, [function], E_SUBRC, Nothing) Then

                    E_MAX_MESSAGE_TYPE = Nco3Support.GetExportParameter([function], "E_MAX_MESSAGE_TYPE")
                    ' E_MESSAGES is a single string, while E_T_MESSAGE below is a table. Both come
                    ' back, and this code keeps them separate without merging them.
                    E_MESSAGES = Nco3Support.GetExportParameter([function], "E_MESSAGES")
                    E_RESULT = Nco3Support.GetExportParameter([function], "E_RESULT")
                    If E_SUBRC = 0 Then
                        E_SUBRC = Nco3Support.GetExportParameter([function], "E_SUBRC")
                    End If

                    Nco3Support.FillExportSapTable([function], "E_T_MESSAGE", GetType(BICS_PROV_MESSAGE), CType(E_T_MESSAGE, System.Collections.CollectionBase), True)

                End If

            End If

        End Sub

        ''' <summary>
        ''' All five inputs are strings. The outputs include both E_RESULT and E_URL.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/RSWAD_TEMPLATE_SERVICES", RequestNamespace:="urn:sap-com:document:sap:rfc:functions", RequestElementName:="RSWAD_TEMPLATE_SERVICES", ResponseNamespace:="urn:sap-com:document:sap:rfc:functions", ResponseElementName:="RSWAD_TEMPLATE_SERVICES.Response")>  _
        Public Overridable Sub RSWAD_TEMPLATE_SERVICES( _
                    <System.Xml.Serialization.XmlElementAttribute("I_ACTION", Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, IsNullable:=false)> ByVal I_ACTION As String,  _
                    <System.Xml.Serialization.XmlElementAttribute("I_EXTENDED_CHECK", Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, IsNullable:=false)> ByVal I_EXTENDED_CHECK As String,  _
                    <System.Xml.Serialization.XmlElementAttribute("I_INPUT", Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, IsNullable:=false)> ByVal I_INPUT As String,  _
                    <System.Xml.Serialization.XmlElementAttribute("I_NO_TEXT_SUBST", Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, IsNullable:=false)> ByVal I_NO_TEXT_SUBST As String,  _
                    <System.Xml.Serialization.XmlElementAttribute("I_TMPLID", Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, IsNullable:=false)> ByVal I_TMPLID As String,  _
                    <System.Xml.Serialization.XmlElementAttribute("E_MAX_MESSAGE_TYPE", Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, IsNullable:=false)> ByRef E_MAX_MESSAGE_TYPE As String,  _
                    <System.Xml.Serialization.XmlElementAttribute("E_RESULT", Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, IsNullable:=false)> ByRef E_RESULT As String,  _
                    <System.Xml.Serialization.XmlElementAttribute("E_SUBRC", Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, IsNullable:=false)> ByRef E_SUBRC As Integer,  _
                    <System.Xml.Serialization.XmlElementAttribute("E_URL", Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, IsNullable:=false)> ByRef E_URL As String,  _
                    <System.Xml.Serialization.XmlArrayAttribute("E_T_MESSAGE", Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, IsNullable:=false),  _
                     System.Xml.Serialization.XmlArrayItemAttribute("item", IsNullable:=false)> ByRef E_T_MESSAGE As BICS_PROV_T_MESSAGE)

            'Call RSWAD_TEMPLATE_SERVICES
            Dim [function] As IRfcFunction = Nco3Support.CreateRfcFunction(Me.mNCoDestination, "RSWAD_TEMPLATE_SERVICES", E_SUBRC)
            ' Without a function object, E_RESULT and E_URL keep the caller's values, and none of
            ' the five inputs is sent.
            If ([function] IsNot Nothing) Then

                [function].SetValue("I_ACTION", I_ACTION)
                ' I_EXTENDED_CHECK and I_NO_TEXT_SUBST are passed as strings, with no conversion
                ' in this code.
                [function].SetValue("I_EXTENDED_CHECK", I_EXTENDED_CHECK)
                ' I_INPUT is sent as one string, and its content is not inspected here.
                [function].SetValue("I_INPUT", I_INPUT)
                [function].SetValue("I_NO_TEXT_SUBST", I_NO_TEXT_SUBST)
                [function].SetValue("I_TMPLID", I_TMPLID)

                ' The request is five strings; no table is sent.
                If Nco3Support.InvokeRfcFunction(Me.mNCoDestination, [function], E_SUBRC, Nothing) Then

                    E_MAX_MESSAGE_TYPE = Nco3Support.GetExportParameter([function], "E_MAX_MESSAGE_TYPE")
                    ' E_RESULT is assigned before the return-code step, so it comes from the
                    ' response even when E_SUBRC stays nonzero.
                    E_RESULT = Nco3Support.GetExportParameter([function], "E_RESULT")
                    If E_SUBRC = 0 Then
                        E_SUBRC = Nco3Support.GetExportParameter([function], "E_SUBRC")
                    End If
                    ' E_URL is read after the return-code step but is not gated by it, so it is
                    ' assigned whatever E_SUBRC holds.
                    E_URL = Nco3Support.GetExportParameter([function], "E_URL")

                    Nco3Support.FillExportSapTable([function], "E_T_MESSAGE", GetType(BICS_PROV_MESSAGE), CType(E_T_MESSAGE, System.Collections.CollectionBase), True)

                End If

            End If

        End Sub

        ''' <summary>
        ''' All six inputs are strings passed through SetValue. The results are E_URL, the message
        ''' type, E_SUBRC and the message table.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/RSWAD_URL_GET", RequestNamespace:="urn:sap-com:document:sap:rfc:functions", RequestElementName:="RSWAD_URL_GET", ResponseNamespace:="urn:sap-com:document:sap:rfc:functions", ResponseElementName:="RSWAD_URL_GET.Response")>  _
        Public Overridable Sub RSWAD_URL_GET( _
                    <System.Xml.Serialization.XmlElementAttribute("I_ACTION", Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, IsNullable:=false)> ByVal I_ACTION As String,  _
                    <System.Xml.Serialization.XmlElementAttribute("I_ADDITIONAL_QUERY_STRING", Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, IsNullable:=false)> ByVal I_ADDITIONAL_QUERY_STRING As String,  _
                    <System.Xml.Serialization.XmlElementAttribute("I_OBJTYPE", Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, IsNullable:=false)> ByVal I_OBJTYPE As String,  _
                    <System.Xml.Serialization.XmlElementAttribute("I_SERVICE_35", Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, IsNullable:=false)> ByVal I_SERVICE_35 As String,  _
                    <System.Xml.Serialization.XmlElementAttribute("I_SUFFIX_35", Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, IsNullable:=false)> ByVal I_SUFFIX_35 As String,  _
                    <System.Xml.Serialization.XmlElementAttribute("I_TECHNAME", Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, IsNullable:=false)> ByVal I_TECHNAME As String,  _
                    <System.Xml.Serialization.XmlElementAttribute("E_MAX_MESSAGE_TYPE", Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, IsNullable:=false)> ByRef E_MAX_MESSAGE_TYPE As String,  _
                    <System.Xml.Serialization.XmlElementAttribute("E_SUBRC", Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, IsNullable:=false)> ByRef E_SUBRC As Integer,  _
                    <System.Xml.Serialization.XmlElementAttribute("E_URL", Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, IsNullable:=false)> ByRef E_URL As String,  _
                    <System.Xml.Serialization.XmlArrayAttribute("E_T_MESSAGE", Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, IsNullable:=false),  _
                     System.Xml.Serialization.XmlArrayItemAttribute("item", IsNullable:=false)> ByRef E_T_MESSAGE As BICS_PROV_T_MESSAGE)

            'Call RSWAD_URL_GET
            Dim [function] As IRfcFunction = Nco3Support.CreateRfcFunction(Me.mNCoDestination, "RSWAD_URL_GET", E_SUBRC)
            ' If creation fails, E_URL keeps the caller's value. A URL left over from an earlier
            ' call on the same variable would then remain unchanged.
            If ([function] IsNot Nothing) Then

                [function].SetValue("I_ACTION", I_ACTION)
                ' I_ADDITIONAL_QUERY_STRING is sent as given. This code does not encode it or join
                ' it with anything.
                [function].SetValue("I_ADDITIONAL_QUERY_STRING", I_ADDITIONAL_QUERY_STRING)
                [function].SetValue("I_OBJTYPE", I_OBJTYPE)
                ' I_SERVICE_35 and I_SUFFIX_35 are used as they stand in the string literals, and
                ' they must match the remote parameter names exactly.
                [function].SetValue("I_SERVICE_35", I_SERVICE_35)
                [function].SetValue("I_SUFFIX_35", I_SUFFIX_35)
                [function].SetValue("I_TECHNAME", I_TECHNAME)

                ' This call sends no table; its only table is the message table read back below.
                If Nco3Support.InvokeRfcFunction(Me.mNCoDestination, [function], E_SUBRC, Nothing) Then

                    ' E_MAX_MESSAGE_TYPE is the only scalar read before the return-code step in
                    ' this method; E_URL is read after it.
                    E_MAX_MESSAGE_TYPE = Nco3Support.GetExportParameter([function], "E_MAX_MESSAGE_TYPE")
                    If E_SUBRC = 0 Then
                        E_SUBRC = Nco3Support.GetExportParameter([function], "E_SUBRC")
                    End If
                    ' As in RSWAD_TEMPLATE_SERVICES, E_URL is assigned regardless of the code in
                    ' E_SUBRC.
                    E_URL = Nco3Support.GetExportParameter([function], "E_URL")

                    Nco3Support.FillExportSapTable([function], "E_T_MESSAGE", GetType(BICS_PROV_MESSAGE), CType(E_T_MESSAGE, System.Collections.CollectionBase), True)

                End If

            End If

        End Sub

        ''' <summary>
        ''' C_T_TRANSPORT_OBJECTS is sent with the I_SIMULATE_WRITE flag. It is then filled again
        ''' from the response together with the E_PACKAGE_REQUIRED and E_REQUESTS_REQUIRED strings.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/RSBEXTR_CHECK_OBJECTS", RequestNamespace:="urn:sap-com:document:sap:rfc:functions", RequestElementName:="RSBEXTR_CHECK_OBJECTS", ResponseNamespace:="urn:sap-com:document:sap:rfc:functions", ResponseElementName:="RSBEXTR_CHECK_OBJECTS.Response")>  _
        Public Overridable Sub RSBEXTR_CHECK_OBJECTS( _
                    <System.Xml.Serialization.XmlElementAttribute("I_SIMULATE_WRITE", Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, IsNullable:=false)> ByVal I_SIMULATE_WRITE As String,  _
                    <System.Xml.Serialization.XmlElementAttribute("E_MAX_MESSAGE_TYPE", Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, IsNullable:=false)> ByRef E_MAX_MESSAGE_TYPE As String,  _
                    <System.Xml.Serialization.XmlElementAttribute("E_PACKAGE_REQUIRED", Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, IsNullable:=false)> ByRef E_PACKAGE_REQUIRED As String,  _
                    <System.Xml.Serialization.XmlElementAttribute("E_REQUESTS_REQUIRED", Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, IsNullable:=false)> ByRef E_REQUESTS_REQUIRED As String,  _
                    <System.Xml.Serialization.XmlElementAttribute("E_SUBRC", Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, IsNullable:=false)> ByRef E_SUBRC As Integer,  _
                    <System.Xml.Serialization.XmlArrayAttribute("C_T_TRANSPORT_OBJECTS", Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, IsNullable:=false),  _
                     System.Xml.Serialization.XmlArrayItemAttribute("item", IsNullable:=false)> ByRef C_T_TRANSPORT_OBJECTS As RSBEXTR_T_TLOGO_TRANS,  _
                    <System.Xml.Serialization.XmlArrayAttribute("E_T_MESSAGE", Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, IsNullable:=false),  _
                     System.Xml.Serialization.XmlArrayItemAttribute("item", IsNullable:=false)> ByRef E_T_MESSAGE As BICS_PROV_T_MESSAGE)

            'Call RSBEXTR_CHECK_OBJECTS
            Dim [function] As IRfcFunction = Nco3Support.CreateRfcFunction(Me.mNCoDestination, "RSBEXTR_CHECK_OBJECTS", E_SUBRC)
            ' If creation fails, this method does not touch C_T_TRANSPORT_OBJECTS, and
            ' E_PACKAGE_REQUIRED and E_REQUESTS_REQUIRED keep what the caller passed.
            If ([function] IsNot Nothing) Then

                ' I_SIMULATE_WRITE is the only scalar input and is passed as a string without
                ' conversion.
                [function].SetValue("I_SIMULATE_WRITE", I_SIMULATE_WRITE)

                ' RSBEXTR_S_TLOGO_TRANS is the row type both here and when the table is filled
                ' back after the call. Both places must change together.
                Nco3Support.FillImportSapTable([function], "C_T_TRANSPORT_OBJECTS", GetType(RSBEXTR_S_TLOGO_TRANS), C_T_TRANSPORT_OBJECTS)

                ' The request holds the I_SIMULATE_WRITE string and the transport-object table. If
                ' the invoke returns False, this method does not read the table back, so its
                ' content after the call says nothing about how the server handled it.
                If Nco3Support.InvokeRfcFunction(Me.mNCoDestination, [function], E_SUBRC, Nothing) Then

                    E_MAX_MESSAGE_TYPE = Nco3Support.GetExportParameter([function], "E_MAX_MESSAGE_TYPE")
                    ' Both strings are read before the E_SUBRC step, so they take the exported
                    ' values even when E_SUBRC keeps an earlier nonzero code.
                    E_PACKAGE_REQUIRED = Nco3Support.GetExportParameter([function], "E_PACKAGE_REQUIRED")
                    E_REQUESTS_REQUIRED = Nco3Support.GetExportParameter([function], "E_REQUESTS_REQUIRED")
                    If E_SUBRC = 0 Then
                        E_SUBRC = Nco3Support.GetExportParameter([function], "E_SUBRC")
                    End If

                    ' The changing table is read back before the message table, using the same row
                    ' class it was sent with.
                    Nco3Support.FillExportSapTable([function], "C_T_TRANSPORT_OBJECTS", GetType(RSBEXTR_S_TLOGO_TRANS), CType(C_T_TRANSPORT_OBJECTS, System.Collections.CollectionBase), True)

                    Nco3Support.FillExportSapTable([function], "E_T_MESSAGE", GetType(BICS_PROV_MESSAGE), CType(E_T_MESSAGE, System.Collections.CollectionBase), True)

                End If

            End If

        End Sub

    End Class



End Namespace
