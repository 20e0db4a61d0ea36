' Exposes six remote function modules of an SAP system as overridable methods, each running one
' call sequence against the connector destination held in mNCoDestination. A method has
' Nco3Support create the function by name, copies the input and changing tables into it, and
' invokes it. Only if the invoke helper reports success does it read the status code and copy
' changing and export tables back into the caller's ByRef collections. The alert, node, RRI and
' tree-content tables from RSZ_X_OPEN_FIND share row types with the inputs of RSZ_X_OPEN_DELETE
' and RSZ_X_OPEN_PROP_TXT_GET and the changing tables of RSZ_X_OPEN_TREE_GET, so results pass
' between them without conversion.
Option Strict Off
Option Explicit On

Imports System.Web.Services
Imports System.Web.Services.Protocols
Imports System.Xml.Serialization
Imports SAP.Middleware.Connector

Imports com.sap.bi.et.Communication
Imports com.sap.bi.et.Communication.RZX0

Namespace com.sap.bi.et.Communication.RZX0
Partial Public Class BExGeneratedRZX0

''' <summary>
''' Document-style SOAP mapping: the request element carries the function name and the response
''' element appends .Response, both in the RFC functions namespace. Every parameter is an
''' unqualified, non-nullable element, and each table is serialized as an array of item elements.
''' </summary>
<SoapDocumentMethodAttribute("http://tempuri.org/RSZ_X_MULTI_MEMBER_TEXT_GET740", RequestNamespace:="urn:sap-com:document:sap:rfc:functions", RequestElementName:="RSZ_X_MULTI_MEMBER_TEXT_GET740", ResponseNamespace:="urn:sap-com:document:sap:rfc:functions", ResponseElementName:="RSZ_X_MULTI_MEMBER_TEXT_GET740.Response")> _
Public Overridable Sub RSZ_X_MULTI_MEMBER_TEXT_GET740(<System.Xml.Serialization.XmlElementAttribute("E_SUBRC", Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, IsNullable:=False)> ByRef E_SUBRC As Integer, <System.Xml.Serialization.XmlArrayAttribute("C_T_DEP", Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, IsNullable:=False), System.Xml.Serialization.XmlArrayItemAttribute("item", Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, IsNullable:=False)> ByRef C_T_DEP As RSR_X_DEPTable, <System.Xml.Serialization.XmlArrayAttribute("C_T_MEMBERS", Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, IsNullable:=False), System.Xml.Serialization.XmlArrayItemAttribute("item", Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, IsNullable:=False)> ByRef C_T_MEMBERS As RSZX_MEMBERTable, <System.Xml.Serialization.XmlArrayAttribute("E_T_PARAMS", Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, IsNullable:=False), System.Xml.Serialization.XmlArrayItemAttribute("item", Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, IsNullable:=False)> ByRef E_T_PARAMS As RSZX_EPAR_MMTEXT_GETTable, <System.Xml.Serialization.XmlArrayAttribute("I_T_PARAMS", Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, IsNullable:=False), System.Xml.Serialization.XmlArrayItemAttribute("item", Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, IsNullable:=False)> ByRef I_T_PARAMS As RSZX_IPAR_MMTEXT_GETTable)

        ' The brackets are needed because Function is a reserved word in Visual Basic. The
        ' variable holds the function object that carries parameters both ways for this one call.
        Dim [function] As IRfcFunction

        ' E_SUBRC goes by reference so the helper can set a status while looking up the function
        ' on the destination. If it returns Nothing, the rest of the body is skipped. Every ByRef
        ' table then reaches the caller exactly as passed in, and the only sign of the skip is
        ' whatever the helper left in E_SUBRC.
        [function] = Nco3Support.CreateRfcFunction(Me.mNCoDestination, "RSZ_X_MULTI_MEMBER_TEXT_GET740", E_SUBRC)
        If (Not ([function]) Is Nothing) Then
            ' I_T_PARAMS and both changing tables are sent before the call. C_T_DEP and
            ' C_T_MEMBERS are read back again after it. E_T_PARAMS is not sent, so whatever it
            ' holds on entry plays no part in the request.
            Nco3Support.FillImportSapTable([function], "I_T_PARAMS", GetType(RSZX_IPAR_MMTEXT_GET), I_T_PARAMS)
            Nco3Support.FillImportSapTable([function], "C_T_DEP", GetType(RSR_X_DEP), C_T_DEP)
            Nco3Support.FillImportSapTable([function], "C_T_MEMBERS", GetType(RSZX_MEMBER), C_T_MEMBERS)

            ' All input tables must be filled before this point, since the function object goes
            ' out as it stands. A False result skips every read-back, leaving E_SUBRC as the
            ' helpers set it and all output tables untouched.
            If (Nco3Support.InvokeRfcFunction(Me.mNCoDestination, [function], E_SUBRC, Nothing)) Then
                ' The remote E_SUBRC is fetched only while the local one is still 0, so a nonzero
                ' code set during creation or invocation is kept. Example: 0 here and the function
                ' exports 4, so E_SUBRC ends as 4. With 8 here, the export is never read and 8
                ' stays.
                If (E_SUBRC = 0) Then
                    ' CType turns the untyped export value into an Integer, and throws if that
                    ' value cannot be converted.
                    E_SUBRC = CType(Nco3Support.GetExportParameter([function], "E_SUBRC"), Integer)
                End If
                ' Tables are copied back whenever the invoke succeeded, even if E_SUBRC is now
                ' nonzero. C_T_DEP was sent above and now receives the function's version. The
                ' cast to CollectionBase lets one helper serve every table type.
                Nco3Support.FillExportSapTable([function], "C_T_DEP", GetType(RSR_X_DEP), CType(C_T_DEP, CollectionBase), True)
                ' C_T_MEMBERS is refilled from the function in the same way, replacing what the
                ' caller sent.
                Nco3Support.FillExportSapTable([function], "C_T_MEMBERS", GetType(RSZX_MEMBER), CType(C_T_MEMBERS, CollectionBase), True)
                ' E_T_PARAMS appears only on the way back, so its contents come entirely from the
                ' function.
                Nco3Support.FillExportSapTable([function], "E_T_PARAMS", GetType(RSZX_EPAR_MMTEXT_GET), CType(E_T_PARAMS, CollectionBase), True)
            End If
        End If
    End Sub

''' <summary>
''' The smallest wrapper here: one input table and one export table, with no changing tables.
''' </summary>
<SoapDocumentMethodAttribute("http://tempuri.org/RSZ_X_NEW_UID_GET", RequestNamespace:="urn:sap-com:document:sap:rfc:functions", RequestElementName:="RSZ_X_NEW_UID_GET", ResponseNamespace:="urn:sap-com:document:sap:rfc:functions", ResponseElementName:="RSZ_X_NEW_UID_GET.Response")> _
Public Overridable Sub RSZ_X_NEW_UID_GET(<System.Xml.Serialization.XmlElementAttribute("E_SUBRC", Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, IsNullable:=False)> ByRef E_SUBRC As Integer, <System.Xml.Serialization.XmlArrayAttribute("E_T_PARAMS", Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, IsNullable:=False), System.Xml.Serialization.XmlArrayItemAttribute("item", Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, IsNullable:=False)> ByRef E_T_PARAMS As RSZX_EPAR_UID_GETTable, <System.Xml.Serialization.XmlArrayAttribute("I_T_PARAMS", Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, IsNullable:=False), System.Xml.Serialization.XmlArrayItemAttribute("item", Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, IsNullable:=False)> ByRef I_T_PARAMS As RSZX_IPAR_UID_GETTable)

        ' Holds the function object between creation, filling, invocation and read-back.
        Dim [function] As IRfcFunction

        ' On a failed lookup E_SUBRC keeps whatever the helper set and E_T_PARAMS is left as
        ' passed in.
        [function] = Nco3Support.CreateRfcFunction(Me.mNCoDestination, "RSZ_X_NEW_UID_GET", E_SUBRC)
        If (Not ([function]) Is Nothing) Then
            ' Only I_T_PARAMS is sent; it is never read back, so any change the function makes to
            ' it stays on the remote side.
            Nco3Support.FillImportSapTable([function], "I_T_PARAMS", GetType(RSZX_IPAR_UID_GET), I_T_PARAMS)

            ' Nothing is passed as the last argument here, as in every method of this class.
            If (Nco3Support.InvokeRfcFunction(Me.mNCoDestination, [function], E_SUBRC, Nothing)) Then
                ' The same guard as in the other wrappers keeps an earlier nonzero code from being
                ' replaced by the remote one.
                If (E_SUBRC = 0) Then
                    E_SUBRC = CType(Nco3Support.GetExportParameter([function], "E_SUBRC"), Integer)
                End If
                ' Filled whenever the invoke succeeded, so callers should check E_SUBRC before
                ' trusting the returned rows.
                Nco3Support.FillExportSapTable([function], "E_T_PARAMS", GetType(RSZX_EPAR_UID_GET), CType(E_T_PARAMS, CollectionBase), True)
            End If
        End If
    End Sub

''' <summary>
''' Sends five input tables and returns only E_T_PARAMS. None of the inputs is copied back after the
''' call.
''' </summary>
<SoapDocumentMethodAttribute("http://tempuri.org/RSZ_X_OPEN_DELETE", RequestNamespace:="urn:sap-com:document:sap:rfc:functions", RequestElementName:="RSZ_X_OPEN_DELETE", ResponseNamespace:="urn:sap-com:document:sap:rfc:functions", ResponseElementName:="RSZ_X_OPEN_DELETE.Response")> _
Public Overridable Sub RSZ_X_OPEN_DELETE(<System.Xml.Serialization.XmlElementAttribute("E_SUBRC", Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, IsNullable:=False)> ByRef E_SUBRC As Integer, <System.Xml.Serialization.XmlArrayAttribute("E_T_PARAMS", Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, IsNullable:=False), System.Xml.Serialization.XmlArrayItemAttribute("item", Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, IsNullable:=False)> ByRef E_T_PARAMS As RSZX_EPAR_OPEN_DELETETable, <System.Xml.Serialization.XmlArrayAttribute("I_T_ALERTS", Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, IsNullable:=False), System.Xml.Serialization.XmlArrayItemAttribute("item", Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, IsNullable:=False)> ByRef I_T_ALERTS As RSZ_X_TREECONTENTTable, <System.Xml.Serialization.XmlArrayAttribute("I_T_NODES_TREE", Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, IsNullable:=False), System.Xml.Serialization.XmlArrayItemAttribute("item", Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, IsNullable:=False)> ByRef I_T_NODES_TREE As RSBB_NODES_TREETable, <System.Xml.Serialization.XmlArrayAttribute("I_T_PARAMS", Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, IsNullable:=False), System.Xml.Serialization.XmlArrayItemAttribute("item", Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, IsNullable:=False)> ByRef I_T_PARAMS As RSZX_IPAR_OPEN_DELETETable, <System.Xml.Serialization.XmlArrayAttribute("I_T_RRI", Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, IsNullable:=False), System.Xml.Serialization.XmlArrayItemAttribute("item", Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, IsNullable:=False)> ByRef I_T_RRI As RSZX_RRI_TREECONTENTTable, <System.Xml.Serialization.XmlArrayAttribute("I_T_TREECONTENT", Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, IsNullable:=False), System.Xml.Serialization.XmlArrayItemAttribute("item", Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, IsNullable:=False)> ByRef I_T_TREECONTENT As RSZ_X_TREECONTENTTable)

        ' Function object for RSZ_X_OPEN_DELETE; it lives only for this call.
        Dim [function] As IRfcFunction

        ' The function name passed here must match the RFC name the destination knows, or no
        ' function object comes back.
        [function] = Nco3Support.CreateRfcFunction(Me.mNCoDestination, "RSZ_X_OPEN_DELETE", E_SUBRC)
        If (Not ([function]) Is Nothing) Then
            ' I_T_ALERTS and I_T_TREECONTENT share the row type RSZ_X_TREECONTENT but fill
            ' separate function tables. Swapping the two arguments still compiles, yet sends each
            ' table under the other's name.
            Nco3Support.FillImportSapTable([function], "I_T_ALERTS", GetType(RSZ_X_TREECONTENT), I_T_ALERTS)
            ' Node tree rows use RSBB_NODES_TREE, the same type RSZ_X_OPEN_FIND returns in
            ' E_T_NODES_TREE.
            Nco3Support.FillImportSapTable([function], "I_T_NODES_TREE", GetType(RSBB_NODES_TREE), I_T_NODES_TREE)
            Nco3Support.FillImportSapTable([function], "I_T_PARAMS", GetType(RSZX_IPAR_OPEN_DELETE), I_T_PARAMS)
            ' RRI rows use RSZX_RRI_TREECONTENT, which matches E_T_RRI from RSZ_X_OPEN_FIND.
            Nco3Support.FillImportSapTable([function], "I_T_RRI", GetType(RSZX_RRI_TREECONTENT), I_T_RRI)
            Nco3Support.FillImportSapTable([function], "I_T_TREECONTENT", GetType(RSZ_X_TREECONTENT), I_T_TREECONTENT)

            ' If this returns False, E_T_PARAMS keeps its incoming contents, and the caller can
            ' tell only from E_SUBRC.
            If (Nco3Support.InvokeRfcFunction(Me.mNCoDestination, [function], E_SUBRC, Nothing)) Then
                If (E_SUBRC = 0) Then
                    ' Read only when no earlier step has set a nonzero code.
                    E_SUBRC = CType(Nco3Support.GetExportParameter([function], "E_SUBRC"), Integer)
                End If
                ' E_T_PARAMS is the only result of this function, so it is all the caller can
                ' inspect beyond E_SUBRC.
                Nco3Support.FillExportSapTable([function], "E_T_PARAMS", GetType(RSZX_EPAR_OPEN_DELETE), CType(E_T_PARAMS, CollectionBase), True)
            End If
        End If
    End Sub

''' <summary>
''' The reverse of RSZ_X_OPEN_DELETE in shape: only I_T_PARAMS goes out and six tables come back.
''' </summary>
<SoapDocumentMethodAttribute("http://tempuri.org/RSZ_X_OPEN_FIND", RequestNamespace:="urn:sap-com:document:sap:rfc:functions", RequestElementName:="RSZ_X_OPEN_FIND", ResponseNamespace:="urn:sap-com:document:sap:rfc:functions", ResponseElementName:="RSZ_X_OPEN_FIND.Response")> _
Public Overridable Sub RSZ_X_OPEN_FIND(<System.Xml.Serialization.XmlElementAttribute("E_SUBRC", Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, IsNullable:=False)> ByRef E_SUBRC As Integer, <System.Xml.Serialization.XmlArrayAttribute("E_T_ALERTS", Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, IsNullable:=False), System.Xml.Serialization.XmlArrayItemAttribute("item", Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, IsNullable:=False)> ByRef E_T_ALERTS As RSZ_X_TREECONTENTTable, <System.Xml.Serialization.XmlArrayAttribute("E_T_NODES_TREE", Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, IsNullable:=False), System.Xml.Serialization.XmlArrayItemAttribute("item", Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, IsNullable:=False)> ByRef E_T_NODES_TREE As RSBB_NODES_TREETable, <System.Xml.Serialization.XmlArrayAttribute("E_T_PARAMS", Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, IsNullable:=False), System.Xml.Serialization.XmlArrayItemAttribute("item", Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, IsNullable:=False)> ByRef E_T_PARAMS As RSZX_EPAR_OPEN_FINDTable, <System.Xml.Serialization.XmlArrayAttribute("E_T_RRI", Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, IsNullable:=False), System.Xml.Serialization.XmlArrayItemAttribute("item", Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, IsNullable:=False)> ByRef E_T_RRI As RSZX_RRI_TREECONTENTTable, <System.Xml.Serialization.XmlArrayAttribute("E_T_TREECONTENT", Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, IsNullable:=False), System.Xml.Serialization.XmlArrayItemAttribute("item", Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, IsNullable:=False)> ByRef E_T_TREECONTENT As RSZ_X_TREECONTENTTable, <System.Xml.Serialization.XmlArrayAttribute("E_T_TREESTRUCTURE", Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, IsNullable:=False), System.Xml.Serialization.XmlArrayItemAttribute("item", Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, IsNullable:=False)> ByRef E_T_TREESTRUCTURE As RSZ_X_TREESTRUCTURETable, <System.Xml.Serialization.XmlArrayAttribute("I_T_PARAMS", Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, IsNullable:=False), System.Xml.Serialization.XmlArrayItemAttribute("item", Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, IsNullable:=False)> ByRef I_T_PARAMS As RSZX_IPAR_OPEN_FINDTable)

        Dim [function] As IRfcFunction

        ' The one input table must be in place before invocation; the six E_ tables are not
        ' consulted on the way out.
        [function] = Nco3Support.CreateRfcFunction(Me.mNCoDestination, "RSZ_X_OPEN_FIND", E_SUBRC)
        If (Not ([function]) Is Nothing) Then
            ' I_T_PARAMS is the only table sent to this function.
            Nco3Support.FillImportSapTable([function], "I_T_PARAMS", GetType(RSZX_IPAR_OPEN_FIND), I_T_PARAMS)

            ' Every one of the six exports depends on this returning True; on False, all keep
            ' their incoming contents.
            If (Nco3Support.InvokeRfcFunction(Me.mNCoDestination, [function], E_SUBRC, Nothing)) Then
                If (E_SUBRC = 0) Then
                    ' An example of the guard: with E_SUBRC at 0 and an export of 4, the method
                    ' returns 4 alongside the six filled tables.
                    E_SUBRC = CType(Nco3Support.GetExportParameter([function], "E_SUBRC"), Integer)
                End If
                ' The six exports are copied in a fixed sequence. E_T_ALERTS and E_T_TREECONTENT
                ' share RSZ_X_TREECONTENT, so each must stay paired with its own function table
                ' name.
                Nco3Support.FillExportSapTable([function], "E_T_ALERTS", GetType(RSZ_X_TREECONTENT), CType(E_T_ALERTS, CollectionBase), True)
                ' Results here have the row types that RSZ_X_OPEN_DELETE, RSZ_X_OPEN_PROP_TXT_GET
                ' and RSZ_X_OPEN_TREE_GET take as input.
                Nco3Support.FillExportSapTable([function], "E_T_NODES_TREE", GetType(RSBB_NODES_TREE), CType(E_T_NODES_TREE, CollectionBase), True)
                Nco3Support.FillExportSapTable([function], "E_T_PARAMS", GetType(RSZX_EPAR_OPEN_FIND), CType(E_T_PARAMS, CollectionBase), True)
                Nco3Support.FillExportSapTable([function], "E_T_RRI", GetType(RSZX_RRI_TREECONTENT), CType(E_T_RRI, CollectionBase), True)
                Nco3Support.FillExportSapTable([function], "E_T_TREECONTENT", GetType(RSZ_X_TREECONTENT), CType(E_T_TREECONTENT, CollectionBase), True)
                ' E_T_TREESTRUCTURE is filled here and in RSZ_X_OPEN_TREE_GET, but no method in
                ' this class takes it as input.
                Nco3Support.FillExportSapTable([function], "E_T_TREESTRUCTURE", GetType(RSZ_X_TREESTRUCTURE), CType(E_T_TREESTRUCTURE, CollectionBase), True)
            End If
        End If
    End Sub

''' <summary>
''' Takes the same five input tables as RSZ_X_OPEN_DELETE, with the same row types, and returns a
''' parameter table plus E_T_PROP_TXT.
''' </summary>
<SoapDocumentMethodAttribute("http://tempuri.org/RSZ_X_OPEN_PROP_TXT_GET", RequestNamespace:="urn:sap-com:document:sap:rfc:functions", RequestElementName:="RSZ_X_OPEN_PROP_TXT_GET", ResponseNamespace:="urn:sap-com:document:sap:rfc:functions", ResponseElementName:="RSZ_X_OPEN_PROP_TXT_GET.Response")> _
Public Overridable Sub RSZ_X_OPEN_PROP_TXT_GET(<System.Xml.Serialization.XmlElementAttribute("E_SUBRC", Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, IsNullable:=False)> ByRef E_SUBRC As Integer, <System.Xml.Serialization.XmlArrayAttribute("E_T_PARAMS", Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, IsNullable:=False), System.Xml.Serialization.XmlArrayItemAttribute("item", Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, IsNullable:=False)> ByRef E_T_PARAMS As RSZX_EPAR_OPEN_PROP_GETTable, <System.Xml.Serialization.XmlArrayAttribute("E_T_PROP_TXT", Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, IsNullable:=False), System.Xml.Serialization.XmlArrayItemAttribute("item", Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, IsNullable:=False)> ByRef E_T_PROP_TXT As RSZX_PROP_TEXTSTable, <System.Xml.Serialization.XmlArrayAttribute("I_T_ALERTS", Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, IsNullable:=False), System.Xml.Serialization.XmlArrayItemAttribute("item", Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, IsNullable:=False)> ByRef I_T_ALERTS As RSZ_X_TREECONTENTTable, <System.Xml.Serialization.XmlArrayAttribute("I_T_NODES_TREE", Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, IsNullable:=False), System.Xml.Serialization.XmlArrayItemAttribute("item", Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, IsNullable:=False)> ByRef I_T_NODES_TREE As RSBB_NODES_TREETable, <System.Xml.Serialization.XmlArrayAttribute("I_T_PARAMS", Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, IsNullable:=False), System.Xml.Serialization.XmlArrayItemAttribute("item", Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, IsNullable:=False)> ByRef I_T_PARAMS As RSZX_IPAR_OPEN_PROP_GETTable, <System.Xml.Serialization.XmlArrayAttribute("I_T_RRI", Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, IsNullable:=False), System.Xml.Serialization.XmlArrayItemAttribute("item", Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, IsNullable:=False)> ByRef I_T_RRI As RSZX_RRI_TREECONTENTTable, <System.Xml.Serialization.XmlArrayAttribute("I_T_TREECONTENT", Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, IsNullable:=False), System.Xml.Serialization.XmlArrayItemAttribute("item", Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, IsNullable:=False)> ByRef I_T_TREECONTENT As RSZ_X_TREECONTENTTable)

        ' Function object for RSZ_X_OPEN_PROP_TXT_GET, built fresh on each call.
        Dim [function] As IRfcFunction

        ' A Nothing result skips the body, leaving E_T_PARAMS and E_T_PROP_TXT as passed in.
        [function] = Nco3Support.CreateRfcFunction(Me.mNCoDestination, "RSZ_X_OPEN_PROP_TXT_GET", E_SUBRC)
        If (Not ([function]) Is Nothing) Then
            ' The five fills mirror RSZ_X_OPEN_DELETE, so the same tables from RSZ_X_OPEN_FIND can
            ' be passed to either method.
            Nco3Support.FillImportSapTable([function], "I_T_ALERTS", GetType(RSZ_X_TREECONTENT), I_T_ALERTS)
            Nco3Support.FillImportSapTable([function], "I_T_NODES_TREE", GetType(RSBB_NODES_TREE), I_T_NODES_TREE)
            ' The parameter row type here is RSZX_IPAR_OPEN_PROP_GET, which differs from the table
            ' used by RSZ_X_OPEN_DELETE.
            Nco3Support.FillImportSapTable([function], "I_T_PARAMS", GetType(RSZX_IPAR_OPEN_PROP_GET), I_T_PARAMS)
            Nco3Support.FillImportSapTable([function], "I_T_RRI", GetType(RSZX_RRI_TREECONTENT), I_T_RRI)
            Nco3Support.FillImportSapTable([function], "I_T_TREECONTENT", GetType(RSZ_X_TREECONTENT), I_T_TREECONTENT)

            ' The five input tables go out only here; none of them is read back afterwards.
            If (Nco3Support.InvokeRfcFunction(Me.mNCoDestination, [function], E_SUBRC, Nothing)) Then
                If (E_SUBRC = 0) Then
                    ' Replaces a zero E_SUBRC with the function's own code; a nonzero value is
                    ' left alone.
                    E_SUBRC = CType(Nco3Support.GetExportParameter([function], "E_SUBRC"), Integer)
                End If
                ' Both exports are filled whenever the invoke succeeded, regardless of E_SUBRC.
                Nco3Support.FillExportSapTable([function], "E_T_PARAMS", GetType(RSZX_EPAR_OPEN_PROP_GET), CType(E_T_PARAMS, CollectionBase), True)
                ' E_T_PROP_TXT rows are of type RSZX_PROP_TEXTS and come only from the function.
                Nco3Support.FillExportSapTable([function], "E_T_PROP_TXT", GetType(RSZX_PROP_TEXTS), CType(E_T_PROP_TXT, CollectionBase), True)
            End If
        End If
    End Sub

''' <summary>
''' Works in both directions: four changing tables go out with I_T_PARAMS and come back, plus two
''' export-only tables.
''' </summary>
<SoapDocumentMethodAttribute("http://tempuri.org/RSZ_X_OPEN_TREE_GET", RequestNamespace:="urn:sap-com:document:sap:rfc:functions", RequestElementName:="RSZ_X_OPEN_TREE_GET", ResponseNamespace:="urn:sap-com:document:sap:rfc:functions", ResponseElementName:="RSZ_X_OPEN_TREE_GET.Response")> _
Public Overridable Sub RSZ_X_OPEN_TREE_GET(<System.Xml.Serialization.XmlElementAttribute("E_SUBRC", Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, IsNullable:=False)> ByRef E_SUBRC As Integer, <System.Xml.Serialization.XmlArrayAttribute("C_T_ALERTS", Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, IsNullable:=False), System.Xml.Serialization.XmlArrayItemAttribute("item", Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, IsNullable:=False)> ByRef C_T_ALERTS As RSZ_X_TREECONTENTTable, <System.Xml.Serialization.XmlArrayAttribute("C_T_NODES_TREE", Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, IsNullable:=False), System.Xml.Serialization.XmlArrayItemAttribute("item", Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, IsNullable:=False)> ByRef C_T_NODES_TREE As RSBB_NODES_TREETable, <System.Xml.Serialization.XmlArrayAttribute("C_T_RRI", Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, IsNullable:=False), System.Xml.Serialization.XmlArrayItemAttribute("item", Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, IsNullable:=False)> ByRef C_T_RRI As RSZX_RRI_TREECONTENTTable, <System.Xml.Serialization.XmlArrayAttribute("C_T_TREECONTENT", Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, IsNullable:=False), System.Xml.Serialization.XmlArrayItemAttribute("item", Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, IsNullable:=False)> ByRef C_T_TREECONTENT As RSZ_X_TREECONTENTTable, <System.Xml.Serialization.XmlArrayAttribute("E_T_PARAMS", Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, IsNullable:=False), System.Xml.Serialization.XmlArrayItemAttribute("item", Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, IsNullable:=False)> ByRef E_T_PARAMS As RSZX_EPAR_OPEN_TREE_GETTable, <System.Xml.Serialization.XmlArrayAttribute("E_T_TREESTRUCTURE", Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, IsNullable:=False), System.Xml.Serialization.XmlArrayItemAttribute("item", Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, IsNullable:=False)> ByRef E_T_TREESTRUCTURE As RSZ_X_TREESTRUCTURETable, <System.Xml.Serialization.XmlArrayAttribute("I_T_PARAMS", Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, IsNullable:=False), System.Xml.Serialization.XmlArrayItemAttribute("item", Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, IsNullable:=False)> ByRef I_T_PARAMS As RSZX_IPAR_OPEN_TREE_GETTable)

        ' Holds the function object through both the sending and the read-back of the four
        ' changing tables.
        Dim [function] As IRfcFunction

        ' On a failed lookup, all six tables and E_SUBRC stay as the caller and the helper left
        ' them.
        [function] = Nco3Support.CreateRfcFunction(Me.mNCoDestination, "RSZ_X_OPEN_TREE_GET", E_SUBRC)
        If (Not ([function]) Is Nothing) Then
            ' I_T_PARAMS is the only import-only table; the C_ tables that follow travel both
            ' ways.
            Nco3Support.FillImportSapTable([function], "I_T_PARAMS", GetType(RSZX_IPAR_OPEN_TREE_GET), I_T_PARAMS)
            ' C_T_ALERTS and C_T_TREECONTENT share RSZ_X_TREECONTENT, so each must stay paired
            ' with its own name here and in the read-back.
            Nco3Support.FillImportSapTable([function], "C_T_ALERTS", GetType(RSZ_X_TREECONTENT), C_T_ALERTS)
            Nco3Support.FillImportSapTable([function], "C_T_NODES_TREE", GetType(RSBB_NODES_TREE), C_T_NODES_TREE)
            Nco3Support.FillImportSapTable([function], "C_T_RRI", GetType(RSZX_RRI_TREECONTENT), C_T_RRI)
            Nco3Support.FillImportSapTable([function], "C_T_TREECONTENT", GetType(RSZ_X_TREECONTENT), C_T_TREECONTENT)

            ' The changing tables are sent as they stand now and are read back only if this
            ' returns True.
            If (Nco3Support.InvokeRfcFunction(Me.mNCoDestination, [function], E_SUBRC, Nothing)) Then
                If (E_SUBRC = 0) Then
                    ' The same zero check as elsewhere, so a code set by the invoke helper wins
                    ' over the exported one.
                    E_SUBRC = CType(Nco3Support.GetExportParameter([function], "E_SUBRC"), Integer)
                End If
                ' All four changing tables are refilled from the function, so after a successful
                ' invoke the caller's C_ arguments no longer hold what was sent.
                Nco3Support.FillExportSapTable([function], "C_T_ALERTS", GetType(RSZ_X_TREECONTENT), CType(C_T_ALERTS, CollectionBase), True)
                Nco3Support.FillExportSapTable([function], "C_T_NODES_TREE", GetType(RSBB_NODES_TREE), CType(C_T_NODES_TREE, CollectionBase), True)
                Nco3Support.FillExportSapTable([function], "C_T_RRI", GetType(RSZX_RRI_TREECONTENT), CType(C_T_RRI, CollectionBase), True)
                Nco3Support.FillExportSapTable([function], "C_T_TREECONTENT", GetType(RSZ_X_TREECONTENT), CType(C_T_TREECONTENT, CollectionBase), True)
                ' E_T_PARAMS and E_T_TREESTRUCTURE are export-only and were never sent.
                Nco3Support.FillExportSapTable([function], "E_T_PARAMS", GetType(RSZX_EPAR_OPEN_TREE_GET), CType(E_T_PARAMS, CollectionBase), True)
                Nco3Support.FillExportSapTable([function], "E_T_TREESTRUCTURE", GetType(RSZ_X_TREESTRUCTURE), CType(E_T_TREESTRUCTURE, CollectionBase), True)
            End If
        End If
    End Sub

End Class
End Namespace
