' Wraps remote SAP function modules as overridable methods whose parameters carry XML
' serialization attributes, so each call can be described as a SOAP document operation but runs
' over RFC. Every method follows one path: build the function object on the destination held in
' mNCoDestination, copy ByVal scalars with SetValue and input tables with FillImportSapTable,
' invoke it, then copy scalars, structures and tables back into the ByRef arguments. E_SUBRC is
' the one status value threaded through every helper call, and the helpers write to it as well as
' reading it. Inputs must all be set before the invoke, and outputs are read only after it reports
' success.
Imports System.Web.Services.Protocols
Imports System.Xml.Schema
Imports System.Xml.Serialization
Imports SAP.Middleware.Connector

Namespace com.sap.bi.et.Communication.RZX0
    Partial Public Class BExGeneratedRZX0

        ''' <summary>
        ''' The attribute fixes the SOAP request and response element names, and the parameter
        ''' attributes write each value as an unqualified, non-nullable element, with table rows
        ''' wrapped as item elements. This method sends one parameter table and returns a status
        ''' code, a parameter table and a coordinate table.
        ''' </summary>
        <SoapDocumentMethod("http://tempuri.org/RSZ_X_GEO_COORDS_GET", RequestNamespace:="urn:sap-com:document:sap:rfc:functions", RequestElementName:="RSZ_X_GEO_COORDS_GET", ResponseNamespace:="urn:sap-com:document:sap:rfc:functions", ResponseElementName:="RSZ_X_GEO_COORDS_GET.Response")> _
        Public Overridable Sub RSZ_X_GEO_COORDS_GET(<XmlElement("E_SUBRC", IsNullable:=False, Form:=XmlSchemaForm.Unqualified)> ByRef E_SUBRC As System.Int32, <XmlArray("E_T_GEO_COORD", IsNullable:=False, Form:=XmlSchemaForm.Unqualified), XmlArrayItem("item", IsNullable:=False, Form:=XmlSchemaForm.Unqualified)> ByRef E_T_GEO_COORD As RSZX_GEO_COORDTable, <XmlArray("E_T_PARAMS", IsNullable:=False, Form:=XmlSchemaForm.Unqualified), XmlArrayItem("item", IsNullable:=False, Form:=XmlSchemaForm.Unqualified)> ByRef E_T_PARAMS As RSZX_EPAR_GEO_COORD_GETTable, <XmlArray("I_T_PARAMS", IsNullable:=False, Form:=XmlSchemaForm.Unqualified), XmlArrayItem("item", IsNullable:=False, Form:=XmlSchemaForm.Unqualified)> ByRef I_T_PARAMS As RSZX_IPAR_GEO_COORD_GETTable)
            ' E_SUBRC is passed ByRef so creation problems can be reported through the same status
            ' the caller reads. A Nothing result skips the whole body, so every ByRef output keeps
            ' whatever the caller passed in.
            Dim rfcFunction As IRfcFunction = Nco3Support.CreateRfcFunction(mNCoDestination, "RSZ_X_GEO_COORDS_GET", E_SUBRC)
            If rfcFunction IsNot Nothing Then
                ' The import table has to be copied into the function before InvokeRfcFunction,
                ' because the call sends only what is on the function object at that moment. The
                ' row type tells the helper how to map each entry.
                Nco3Support.FillImportSapTable(rfcFunction, "I_T_PARAMS", GetType(RSZX_IPAR_GEO_COORD_GET), I_T_PARAMS)
                ' Exports are copied only when the invoke helper returns True. On False the output
                ' tables are left untouched, and E_SUBRC holds whatever the helpers set.
                If Nco3Support.InvokeRfcFunction(mNCoDestination, rfcFunction, E_SUBRC, Nothing) Then
                    ' The server's E_SUBRC replaces the local value only while the local value is
                    ' still 0, so a nonzero code left by the helpers takes precedence. For
                    ' example, a local 4 with a server 0 gives the caller 4, and a local 0 with a
                    ' server 8 gives the caller 8.
                    If E_SUBRC = 0 Then
                        E_SUBRC = CType(Nco3Support.GetExportParameter(rfcFunction, "E_SUBRC"), Integer)
                    End If
                    ' The generated table types derive from CollectionBase, which lets one helper
                    ' fill any of them from a named RFC table. The GetType argument gives the row
                    ' class to build for each entry.
                    Nco3Support.FillExportSapTable(rfcFunction, "E_T_PARAMS", GetType(RSZX_EPAR_GEO_COORD_GET), CType(E_T_PARAMS, CollectionBase), True)
                    ' The coordinate rows are copied the same way as the parameter table, into the
                    ' caller's ByRef collection.
                    Nco3Support.FillExportSapTable(rfcFunction, "E_T_GEO_COORD", GetType(RSZX_GEO_COORD), CType(E_T_GEO_COORD, CollectionBase), True)
                End If
            End If
        End Sub


        ''' <summary>
        ''' This method has the same shape as RSZ_X_GEO_COORDS_GET, but exchanges hierarchy-level
        ''' parameter tables and returns a table of hierarchy values.
        ''' </summary>
        <SoapDocumentMethod("http://tempuri.org/RSZ_X_HIERLEVEL_GET", RequestNamespace:="urn:sap-com:document:sap:rfc:functions", RequestElementName:="RSZ_X_HIERLEVEL_GET", ResponseNamespace:="urn:sap-com:document:sap:rfc:functions", ResponseElementName:="RSZ_X_HIERLEVEL_GET.Response")> _
        Public Overridable Sub RSZ_X_HIERLEVEL_GET(<XmlElement("E_SUBRC", IsNullable:=False, Form:=XmlSchemaForm.Unqualified)> ByRef E_SUBRC As System.Int32, <XmlArray("E_T_HVALUES", IsNullable:=False, Form:=XmlSchemaForm.Unqualified), XmlArrayItem("item", IsNullable:=False, Form:=XmlSchemaForm.Unqualified)> ByRef E_T_HVALUES As RSZX_HVALUESTable, <XmlArray("E_T_PARAMS", IsNullable:=False, Form:=XmlSchemaForm.Unqualified), XmlArrayItem("item", IsNullable:=False, Form:=XmlSchemaForm.Unqualified)> ByRef E_T_PARAMS As RSZX_EPAR_HLVL_GETTable, <XmlArray("I_T_PARAMS", IsNullable:=False, Form:=XmlSchemaForm.Unqualified), XmlArrayItem("item", IsNullable:=False, Form:=XmlSchemaForm.Unqualified)> ByRef I_T_PARAMS As RSZX_IPAR_HLVL_GETTable)
            ' A Nothing result leaves E_T_HVALUES and E_T_PARAMS exactly as the caller supplied
            ' them.
            Dim rfcFunction As IRfcFunction = Nco3Support.CreateRfcFunction(mNCoDestination, "RSZ_X_HIERLEVEL_GET", E_SUBRC)
            If rfcFunction IsNot Nothing Then
                ' I_T_PARAMS is the only input, so this single fill is all that must happen before
                ' the invoke.
                Nco3Support.FillImportSapTable(rfcFunction, "I_T_PARAMS", GetType(RSZX_IPAR_HLVL_GET), I_T_PARAMS)
                If Nco3Support.InvokeRfcFunction(mNCoDestination, rfcFunction, E_SUBRC, Nothing) Then
                    ' This uses the same status precedence as the other methods here: a nonzero
                    ' code from the helpers is never overwritten by the server's export.
                    If E_SUBRC = 0 Then
                        E_SUBRC = CType(Nco3Support.GetExportParameter(rfcFunction, "E_SUBRC"), Integer)
                    End If
                    ' The row type RSZX_HVALUES must match the layout of the E_T_HVALUES table, or
                    ' the helper cannot map the fields.
                    Nco3Support.FillExportSapTable(rfcFunction, "E_T_HVALUES", GetType(RSZX_HVALUES), CType(E_T_HVALUES, CollectionBase), True)
                    Nco3Support.FillExportSapTable(rfcFunction, "E_T_PARAMS", GetType(RSZX_EPAR_HLVL_GET), CType(E_T_PARAMS, CollectionBase), True)
                End If
            End If
        End Sub


        ''' <summary>
        ''' This method takes one parameter table and returns only a status code and a result
        ''' parameter table for hierarchy-node properties.
        ''' </summary>
        <SoapDocumentMethod("http://tempuri.org/RSZ_X_HIERNODE_PROP_GET", RequestNamespace:="urn:sap-com:document:sap:rfc:functions", RequestElementName:="RSZ_X_HIERNODE_PROP_GET", ResponseNamespace:="urn:sap-com:document:sap:rfc:functions", ResponseElementName:="RSZ_X_HIERNODE_PROP_GET.Response")> _
        Public Overridable Sub RSZ_X_HIERNODE_PROP_GET(<XmlElement("E_SUBRC", IsNullable:=False, Form:=XmlSchemaForm.Unqualified)> ByRef E_SUBRC As System.Int32, <XmlArray("E_T_PARAMS", IsNullable:=False, Form:=XmlSchemaForm.Unqualified), XmlArrayItem("item", IsNullable:=False, Form:=XmlSchemaForm.Unqualified)> ByRef E_T_PARAMS As RSZX_EPAR_HIER_PROP_GETTable, <XmlArray("I_T_PARAMS", IsNullable:=False, Form:=XmlSchemaForm.Unqualified), XmlArrayItem("item", IsNullable:=False, Form:=XmlSchemaForm.Unqualified)> ByRef I_T_PARAMS As RSZX_IPAR_HIER_PROP_GETTable)
            ' Without a function object the method ends silently, so callers have to check E_SUBRC
            ' instead of expecting an exception from this method.
            Dim rfcFunction As IRfcFunction = Nco3Support.CreateRfcFunction(mNCoDestination, "RSZ_X_HIERNODE_PROP_GET", E_SUBRC)
            If rfcFunction IsNot Nothing Then
                ' The input rows are mapped using RSZX_IPAR_HIER_PROP_GET as the row type.
                Nco3Support.FillImportSapTable(rfcFunction, "I_T_PARAMS", GetType(RSZX_IPAR_HIER_PROP_GET), I_T_PARAMS)
                If Nco3Support.InvokeRfcFunction(mNCoDestination, rfcFunction, E_SUBRC, Nothing) Then
                    ' The server's status is adopted only when the invoke left E_SUBRC at 0.
                    If E_SUBRC = 0 Then
                        E_SUBRC = CType(Nco3Support.GetExportParameter(rfcFunction, "E_SUBRC"), Integer)
                    End If
                    ' E_T_PARAMS is the only result table, and it is filled only after a
                    ' successful invoke.
                    Nco3Support.FillExportSapTable(rfcFunction, "E_T_PARAMS", GetType(RSZX_EPAR_HIER_PROP_GET), CType(E_T_PARAMS, CollectionBase), True)
                End If
            End If
        End Sub


        ''' <summary>
        ''' Unlike the table-driven methods, this one sends two plain string inputs and no parameter
        ''' table. It returns flags, texts, a capabilities structure and four detail tables.
        ''' </summary>
        <SoapDocumentMethod("http://tempuri.org/RSZ_X_INFO_OBJECTS_GET", RequestNamespace:="urn:sap-com:document:sap:rfc:functions", RequestElementName:="RSZ_X_INFO_OBJECTS_GET", ResponseNamespace:="urn:sap-com:document:sap:rfc:functions", ResponseElementName:="RSZ_X_INFO_OBJECTS_GET.Response")> _
        Public Overridable Sub RSZ_X_INFO_OBJECTS_GET(<XmlElement("I_INFOCUBE", IsNullable:=False, Form:=XmlSchemaForm.Unqualified)> ByVal I_INFOCUBE As System.String, <XmlElement("I_OBJVERS", IsNullable:=False, Form:=XmlSchemaForm.Unqualified)> ByVal I_OBJVERS As System.String, <XmlElement("E_CALCULATED_EXIST", IsNullable:=False, Form:=XmlSchemaForm.Unqualified)> ByRef E_CALCULATED_EXIST As System.String, <XmlElement("E_RESTRICTED_EXIST", IsNullable:=False, Form:=XmlSchemaForm.Unqualified)> ByRef E_RESTRICTED_EXIST As System.String, <XmlElement("E_S_INFOPROV_CAPABILITIES", IsNullable:=False, Form:=XmlSchemaForm.Unqualified)> ByRef E_S_INFOPROV_CAPABILITIES As RSZ_X_INFOPROV_CAPABILITIES, <XmlElement("E_SUBRC", IsNullable:=False, Form:=XmlSchemaForm.Unqualified)> ByRef E_SUBRC As System.Int32, <XmlElement("E_TEMPLATES_EXIST", IsNullable:=False, Form:=XmlSchemaForm.Unqualified)> ByRef E_TEMPLATES_EXIST As System.String, <XmlElement("E_TXTLG", IsNullable:=False, Form:=XmlSchemaForm.Unqualified)> ByRef E_TXTLG As System.String, <XmlElement("E_TXTSH", IsNullable:=False, Form:=XmlSchemaForm.Unqualified)> ByRef E_TXTSH As System.String, <XmlArray("E_T_COB_PRO", IsNullable:=False, Form:=XmlSchemaForm.Unqualified), XmlArrayItem("item", IsNullable:=False, Form:=XmlSchemaForm.Unqualified)> ByRef E_T_COB_PRO As RSZ_X_COBPROTable, <XmlArray("E_T_DIMET", IsNullable:=False, Form:=XmlSchemaForm.Unqualified), XmlArrayItem("item", IsNullable:=False, Form:=XmlSchemaForm.Unqualified)> ByRef E_T_DIMET As RSZ_X_DIMETTable, <XmlArray("E_T_IOBJ_CMP", IsNullable:=False, Form:=XmlSchemaForm.Unqualified), XmlArrayItem("item", IsNullable:=False, Form:=XmlSchemaForm.Unqualified)> ByRef E_T_IOBJ_CMP As RSZ_X_IOBJ_CMPTable, <XmlArray("E_T_IOBJ_HIE", IsNullable:=False, Form:=XmlSchemaForm.Unqualified), XmlArrayItem("item", IsNullable:=False, Form:=XmlSchemaForm.Unqualified)> ByRef E_T_IOBJ_HIE As RSZ_X_IOBJ_HIETable)
            ' A Nothing function object leaves all thirteen outputs at their incoming values.
            Dim rfcFunction As IRfcFunction = Nco3Support.CreateRfcFunction(mNCoDestination, "RSZ_X_INFO_OBJECTS_GET", E_SUBRC)
            If rfcFunction IsNot Nothing Then
                ' The scalar inputs are set by name, so each name must match the remote interface
                ' exactly. A wrong name makes SetValue fail at run time instead of at compile
                ' time.
                rfcFunction.SetValue("I_INFOCUBE", I_INFOCUBE)
                rfcFunction.SetValue("I_OBJVERS", I_OBJVERS)
                ' These two SetValue calls are the only inputs, and they have to be in place
                ' before this invoke sends them.
                If Nco3Support.InvokeRfcFunction(mNCoDestination, rfcFunction, E_SUBRC, Nothing) Then
                    ' The flag and text exports are assigned before E_SUBRC is checked. They are
                    ' therefore overwritten even when the final status is nonzero, so callers
                    ' should test E_SUBRC before trusting them.
                    E_CALCULATED_EXIST = CType(Nco3Support.GetExportParameter(rfcFunction, "E_CALCULATED_EXIST"), String)
                    E_RESTRICTED_EXIST = CType(Nco3Support.GetExportParameter(rfcFunction, "E_RESTRICTED_EXIST"), String)
                    E_TEMPLATES_EXIST = CType(Nco3Support.GetExportParameter(rfcFunction, "E_TEMPLATES_EXIST"), String)
                    E_TXTLG = CType(Nco3Support.GetExportParameter(rfcFunction, "E_TXTLG"), String)
                    E_TXTSH = CType(Nco3Support.GetExportParameter(rfcFunction, "E_TXTSH"), String)
                    ' The server's status is copied only if no helper has already set a nonzero
                    ' code.
                    If E_SUBRC = 0 Then
                        E_SUBRC = CType(Nco3Support.GetExportParameter(rfcFunction, "E_SUBRC"), Integer)
                    End If
                    ' This export is a single structure rather than a table, so it goes through
                    ' FillExportSapStructure without a CollectionBase cast.
                    Nco3Support.FillExportSapStructure(rfcFunction, "E_S_INFOPROV_CAPABILITIES", GetType(RSZ_X_INFOPROV_CAPABILITIES), E_S_INFOPROV_CAPABILITIES)
                    ' Each of the four tables below is copied with its own row type. A mismatched
                    ' row type affects only that table's mapping.
                    Nco3Support.FillExportSapTable(rfcFunction, "E_T_COB_PRO", GetType(RSZ_X_COBPRO), CType(E_T_COB_PRO, CollectionBase), True)
                    Nco3Support.FillExportSapTable(rfcFunction, "E_T_DIMET", GetType(RSZ_X_DIMET), CType(E_T_DIMET, CollectionBase), True)
                    Nco3Support.FillExportSapTable(rfcFunction, "E_T_IOBJ_CMP", GetType(RSZ_X_IOBJ_CMP), CType(E_T_IOBJ_CMP, CollectionBase), True)
                    Nco3Support.FillExportSapTable(rfcFunction, "E_T_IOBJ_HIE", GetType(RSZ_X_IOBJ_HIE), CType(E_T_IOBJ_HIE, CollectionBase), True)
                End If
            End If
        End Sub


        ''' <summary>
        ''' This method sends selector parameters and returns an attribute table and a hierarchy
        ''' table, plus a parameter table.
        ''' </summary>
        <SoapDocumentMethod("http://tempuri.org/RSZ_X_INFO4SELECTOR_GET", RequestNamespace:="urn:sap-com:document:sap:rfc:functions", RequestElementName:="RSZ_X_INFO4SELECTOR_GET", ResponseNamespace:="urn:sap-com:document:sap:rfc:functions", ResponseElementName:="RSZ_X_INFO4SELECTOR_GET.Response")> _
        Public Overridable Sub RSZ_X_INFO4SELECTOR_GET(<XmlElement("E_SUBRC", IsNullable:=False, Form:=XmlSchemaForm.Unqualified)> ByRef E_SUBRC As System.Int32, <XmlArray("E_T_ATTRIBUTES", IsNullable:=False, Form:=XmlSchemaForm.Unqualified), XmlArrayItem("item", IsNullable:=False, Form:=XmlSchemaForm.Unqualified)> ByRef E_T_ATTRIBUTES As RSZX_ATTRIBUTETable, <XmlArray("E_T_HIERARCHIES", IsNullable:=False, Form:=XmlSchemaForm.Unqualified), XmlArrayItem("item", IsNullable:=False, Form:=XmlSchemaForm.Unqualified)> ByRef E_T_HIERARCHIES As RSZX_HIERARCHYTable, <XmlArray("E_T_PARAMS", IsNullable:=False, Form:=XmlSchemaForm.Unqualified), XmlArrayItem("item", IsNullable:=False, Form:=XmlSchemaForm.Unqualified)> ByRef E_T_PARAMS As RSZX_EPAR_I4SEL_GETTable, <XmlArray("I_T_PARAMS", IsNullable:=False, Form:=XmlSchemaForm.Unqualified), XmlArrayItem("item", IsNullable:=False, Form:=XmlSchemaForm.Unqualified)> ByRef I_T_PARAMS As RSZX_IPAR_I4SEL_GETTable)
            ' E_SUBRC is handed to creation, then to the invoke, and only then compared with the
            ' server's value, in that order.
            Dim rfcFunction As IRfcFunction = Nco3Support.CreateRfcFunction(mNCoDestination, "RSZ_X_INFO4SELECTOR_GET", E_SUBRC)
            If rfcFunction IsNot Nothing Then
                ' The parameter table is the only input and has to be filled before the invoke.
                Nco3Support.FillImportSapTable(rfcFunction, "I_T_PARAMS", GetType(RSZX_IPAR_I4SEL_GET), I_T_PARAMS)
                If Nco3Support.InvokeRfcFunction(mNCoDestination, rfcFunction, E_SUBRC, Nothing) Then
                    ' This uses the same precedence rule as the other methods, where a local
                    ' nonzero status wins.
                    If E_SUBRC = 0 Then
                        E_SUBRC = CType(Nco3Support.GetExportParameter(rfcFunction, "E_SUBRC"), Integer)
                    End If
                    Nco3Support.FillExportSapTable(rfcFunction, "E_T_PARAMS", GetType(RSZX_EPAR_I4SEL_GET), CType(E_T_PARAMS, CollectionBase), True)
                    ' Attributes and hierarchies come back as separate tables. Each fill maps into
                    ' the ByRef collection the caller passed.
                    Nco3Support.FillExportSapTable(rfcFunction, "E_T_ATTRIBUTES", GetType(RSZX_ATTRIBUTE), CType(E_T_ATTRIBUTES, CollectionBase), True)
                    Nco3Support.FillExportSapTable(rfcFunction, "E_T_HIERARCHIES", GetType(RSZX_HIERARCHY), CType(E_T_HIERARCHIES, CollectionBase), True)
                End If
            End If
        End Sub


        ''' <summary>
        ''' This method combines a scalar input with a parameter table, and returns tree-structure
        ''' and tree-content tables for a selection list.
        ''' </summary>
        <SoapDocumentMethod("http://tempuri.org/RSZ_X_INFOCUBES_GET", RequestNamespace:="urn:sap-com:document:sap:rfc:functions", RequestElementName:="RSZ_X_INFOCUBES_GET", ResponseNamespace:="urn:sap-com:document:sap:rfc:functions", ResponseElementName:="RSZ_X_INFOCUBES_GET.Response")> _
        Public Overridable Sub RSZ_X_INFOCUBES_GET(<XmlElement("I_FORCE_FOLDERS", IsNullable:=False, Form:=XmlSchemaForm.Unqualified)> ByVal I_FORCE_FOLDERS As System.String, <XmlElement("E_SUBRC", IsNullable:=False, Form:=XmlSchemaForm.Unqualified)> ByRef E_SUBRC As System.Int32, <XmlArray("E_T_INFOCUBE_F4", IsNullable:=False, Form:=XmlSchemaForm.Unqualified), XmlArrayItem("item", IsNullable:=False, Form:=XmlSchemaForm.Unqualified)> ByRef E_T_INFOCUBE_F4 As RSZ_X_TREECONTENTTable, <XmlArray("E_T_PARAMS", IsNullable:=False, Form:=XmlSchemaForm.Unqualified), XmlArrayItem("item", IsNullable:=False, Form:=XmlSchemaForm.Unqualified)> ByRef E_T_PARAMS As RSZX_EPAR_IC_LIST_GETTable, <XmlArray("E_T_TREESTRUCTURE", IsNullable:=False, Form:=XmlSchemaForm.Unqualified), XmlArrayItem("item", IsNullable:=False, Form:=XmlSchemaForm.Unqualified)> ByRef E_T_TREESTRUCTURE As RSZ_X_TREESTRUCTURETable, <XmlArray("I_T_PARAMS", IsNullable:=False, Form:=XmlSchemaForm.Unqualified), XmlArrayItem("item", IsNullable:=False, Form:=XmlSchemaForm.Unqualified)> ByRef I_T_PARAMS As RSZX_IPAR_IC_LIST_GETTable)
            ' If creation fails, neither input is sent and all three output tables stay unchanged.
            Dim rfcFunction As IRfcFunction = Nco3Support.CreateRfcFunction(mNCoDestination, "RSZ_X_INFOCUBES_GET", E_SUBRC)
            If rfcFunction IsNot Nothing Then
                ' Both the scalar and the table input are set before the invoke. Moving either one
                ' after it would mean that input is never sent.
                rfcFunction.SetValue("I_FORCE_FOLDERS", I_FORCE_FOLDERS)
                Nco3Support.FillImportSapTable(rfcFunction, "I_T_PARAMS", GetType(RSZX_IPAR_IC_LIST_GET), I_T_PARAMS)
                If Nco3Support.InvokeRfcFunction(mNCoDestination, rfcFunction, E_SUBRC, Nothing) Then
                    ' The server's status is adopted only while the local status is still 0.
                    If E_SUBRC = 0 Then
                        E_SUBRC = CType(Nco3Support.GetExportParameter(rfcFunction, "E_SUBRC"), Integer)
                    End If
                    Nco3Support.FillExportSapTable(rfcFunction, "E_T_PARAMS", GetType(RSZX_EPAR_IC_LIST_GET), CType(E_T_PARAMS, CollectionBase), True)
                    ' The tree-structure rows and the content rows are filled as two independent
                    ' tables with different row types.
                    Nco3Support.FillExportSapTable(rfcFunction, "E_T_TREESTRUCTURE", GetType(RSZ_X_TREESTRUCTURE), CType(E_T_TREESTRUCTURE, CollectionBase), True)
                    Nco3Support.FillExportSapTable(rfcFunction, "E_T_INFOCUBE_F4", GetType(RSZ_X_TREECONTENT), CType(E_T_INFOCUBE_F4, CollectionBase), True)
                End If
            End If
        End Sub


        ''' <summary>
        ''' This method sends five scalar inputs plus two tables and returns member identifiers and
        ''' texts. C_T_DEP is both sent and read back.
        ''' </summary>
        <SoapDocumentMethod("http://tempuri.org/RSZ_X_MEMBER_TEXT_GET", RequestNamespace:="urn:sap-com:document:sap:rfc:functions", RequestElementName:="RSZ_X_MEMBER_TEXT_GET", ResponseNamespace:="urn:sap-com:document:sap:rfc:functions", ResponseElementName:="RSZ_X_MEMBER_TEXT_GET.Response")> _
        Public Overridable Sub RSZ_X_MEMBER_TEXT_GET(<XmlElement("I_CHECK_EXISTANCE", IsNullable:=False, Form:=XmlSchemaForm.Unqualified)> ByVal I_CHECK_EXISTANCE As System.String, <XmlElement("I_IOBJNM", IsNullable:=False, Form:=XmlSchemaForm.Unqualified)> ByVal I_IOBJNM As System.String, <XmlElement("I_LANGU", IsNullable:=False, Form:=XmlSchemaForm.Unqualified)> ByVal I_LANGU As System.String, <XmlElement("I_MEMBER_EXT", IsNullable:=False, Form:=XmlSchemaForm.Unqualified)> ByVal I_MEMBER_EXT As System.String, <XmlElement("I_SELTP", IsNullable:=False, Form:=XmlSchemaForm.Unqualified)> ByVal I_SELTP As System.String, <XmlElement("E_MEMBER_EXT", IsNullable:=False, Form:=XmlSchemaForm.Unqualified)> ByRef E_MEMBER_EXT As System.String, <XmlElement("E_MEMBER_INT", IsNullable:=False, Form:=XmlSchemaForm.Unqualified)> ByRef E_MEMBER_INT As System.String, <XmlElement("E_SUBRC", IsNullable:=False, Form:=XmlSchemaForm.Unqualified)> ByRef E_SUBRC As System.Int32, <XmlElement("E_TXTLG", IsNullable:=False, Form:=XmlSchemaForm.Unqualified)> ByRef E_TXTLG As System.String, <XmlElement("E_TXTSH", IsNullable:=False, Form:=XmlSchemaForm.Unqualified)> ByRef E_TXTSH As System.String, <XmlArray("C_T_DEP", IsNullable:=False, Form:=XmlSchemaForm.Unqualified), XmlArrayItem("item", IsNullable:=False, Form:=XmlSchemaForm.Unqualified)> ByRef C_T_DEP As RSRDEPTable, <XmlArray("E_T_PARAMS", IsNullable:=False, Form:=XmlSchemaForm.Unqualified), XmlArrayItem("item", IsNullable:=False, Form:=XmlSchemaForm.Unqualified)> ByRef E_T_PARAMS As RSZX_EPAR_MEMBER_TEXT_GETTable, <XmlArray("I_T_PARAMS", IsNullable:=False, Form:=XmlSchemaForm.Unqualified), XmlArrayItem("item", IsNullable:=False, Form:=XmlSchemaForm.Unqualified)> ByRef I_T_PARAMS As RSZX_IPAR_MEMBER_TEXT_GETTable)
            ' A Nothing result leaves the member identifiers, texts and both output tables as
            ' passed in.
            Dim rfcFunction As IRfcFunction = Nco3Support.CreateRfcFunction(mNCoDestination, "RSZ_X_MEMBER_TEXT_GET", E_SUBRC)
            If rfcFunction IsNot Nothing Then
                ' All five scalars are set by exact parameter name, including the spelling
                ' I_CHECK_EXISTANCE, which must match the remote interface as written.
                rfcFunction.SetValue("I_CHECK_EXISTANCE", I_CHECK_EXISTANCE)
                rfcFunction.SetValue("I_IOBJNM", I_IOBJNM)
                rfcFunction.SetValue("I_LANGU", I_LANGU)
                rfcFunction.SetValue("I_MEMBER_EXT", I_MEMBER_EXT)
                rfcFunction.SetValue("I_SELTP", I_SELTP)
                ' Both input tables are filled before the invoke, because any input set later
                ' would not be sent.
                Nco3Support.FillImportSapTable(rfcFunction, "I_T_PARAMS", GetType(RSZX_IPAR_MEMBER_TEXT_GET), I_T_PARAMS)
                ' C_T_DEP goes out as an input here and is read back after the call, so the
                ' caller's rows serve as its starting content.
                Nco3Support.FillImportSapTable(rfcFunction, "C_T_DEP", GetType(RSRDEP), C_T_DEP)
                If Nco3Support.InvokeRfcFunction(mNCoDestination, rfcFunction, E_SUBRC, Nothing) Then
                    ' Member identifiers and texts are assigned before E_SUBRC is checked, so they
                    ' are overwritten even when the call ends with a nonzero status.
                    E_MEMBER_EXT = CType(Nco3Support.GetExportParameter(rfcFunction, "E_MEMBER_EXT"), String)
                    E_MEMBER_INT = CType(Nco3Support.GetExportParameter(rfcFunction, "E_MEMBER_INT"), String)
                    E_TXTLG = CType(Nco3Support.GetExportParameter(rfcFunction, "E_TXTLG"), String)
                    E_TXTSH = CType(Nco3Support.GetExportParameter(rfcFunction, "E_TXTSH"), String)
                    ' A local nonzero status takes precedence over the server's E_SUBRC export.
                    If E_SUBRC = 0 Then
                        E_SUBRC = CType(Nco3Support.GetExportParameter(rfcFunction, "E_SUBRC"), Integer)
                    End If
                    ' The same RSRDEP row type is used in both directions, so the rows the server
                    ' returns map back onto the caller's collection in the same layout it sent.
                    Nco3Support.FillExportSapTable(rfcFunction, "C_T_DEP", GetType(RSRDEP), CType(C_T_DEP, CollectionBase), True)
                    Nco3Support.FillExportSapTable(rfcFunction, "E_T_PARAMS", GetType(RSZX_EPAR_MEMBER_TEXT_GET), CType(E_T_PARAMS, CollectionBase), True)
                End If
            End If
        End Sub

    End Class
End Namespace
