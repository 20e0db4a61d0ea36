Option Strict Off
Option Explicit On

Imports SAP.Middleware.Connector


Namespace com.sap.bi.et.Communication.RZX0

Partial Public Class BExGeneratedRZX0

#Region "RZX0 Functions"

    ''' <summary>
    ''' Sends three scalar keys and thirteen C_T_ tables to RSZ_X_QUERY_CHECK, then reads the same
    ''' thirteen tables back into the caller's arguments. Every table is therefore both input and
    ''' output: the rows passed in are what the backend receives, and after a successful invoke the
    ''' same ByRef argument holds the returned rows. Scalars go through d.SetValue and tables
    ''' through FillImportSapTable before the invoke. Results come back through GetExportParameter
    ''' and FillExportSapTable after it. Being Overridable, a subclass can replace the whole
    ''' exchange.
    ''' </summary>
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/RSZ_X_QUERY_CHECK", RequestNamespace:="urn:sap-com:document:sap:rfc:functions", ResponseNamespace:="urn:sap-com:document:sap:rfc:functions", RequestElementName:="RSZ_X_QUERY_CHECK", ResponseElementName:="RSZ_X_QUERY_CHECK.Response")>
    Public Overridable Sub RSZ_X_QUERY_CHECK(<System.Xml.Serialization.XmlElementAttribute("I_COMPUID", Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, IsNullable:=False)> ByVal I_COMPUID As String, <System.Xml.Serialization.XmlElementAttribute("I_EXECUTABLE", Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, IsNullable:=False)> ByVal I_EXECUTABLE As String, <System.Xml.Serialization.XmlElementAttribute("I_OBJVERS", Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, IsNullable:=False)> ByVal I_OBJVERS As String, <System.Xml.Serialization.XmlElementAttribute("E_SUBRC", Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, IsNullable:=False)> ByRef E_SUBRC As Integer, <System.Xml.Serialization.XmlArrayAttribute("C_T_CALC", Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, IsNullable:=False), System.Xml.Serialization.XmlArrayItemAttribute("item", Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, IsNullable:=False)> ByRef C_T_CALC As RSZ_X_CALCTable, <System.Xml.Serialization.XmlArrayAttribute("C_T_CELL", Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, IsNullable:=False), System.Xml.Serialization.XmlArrayItemAttribute("item", Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, IsNullable:=False)> ByRef C_T_CELL As RSZ_X_CELTable, <System.Xml.Serialization.XmlArrayAttribute("C_T_COMPDIR", Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, IsNullable:=False), System.Xml.Serialization.XmlArrayItemAttribute("item", Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, IsNullable:=False)> ByRef C_T_COMPDIR As RSZ_X_COMPDIRTable, <System.Xml.Serialization.XmlArrayAttribute("C_T_COMPIC", Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, IsNullable:=False), System.Xml.Serialization.XmlArrayItemAttribute("item", Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, IsNullable:=False)> ByRef C_T_COMPIC As RSZ_X_COMPICTable, <System.Xml.Serialization.XmlArrayAttribute("C_T_ELTATTR", Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, IsNullable:=False), System.Xml.Serialization.XmlArrayItemAttribute("item", Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, IsNullable:=False)> ByRef C_T_ELTATTR As RSZ_X_ELTATTRTable, <System.Xml.Serialization.XmlArrayAttribute("C_T_ELTDIR", Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, IsNullable:=False), System.Xml.Serialization.XmlArrayItemAttribute("item", Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, IsNullable:=False)> ByRef C_T_ELTDIR As RSZ_X_ELTDIRTable, <System.Xml.Serialization.XmlArrayAttribute("C_T_ELTPRIO", Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, IsNullable:=False), System.Xml.Serialization.XmlArrayItemAttribute("item", Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, IsNullable:=False)> ByRef C_T_ELTPRIO As RSZ_X_ELTPRIOTable, <System.Xml.Serialization.XmlArrayAttribute("C_T_ELTPRIO_2", Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, IsNullable:=False), System.Xml.Serialization.XmlArrayItemAttribute("item", Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, IsNullable:=False)> ByRef C_T_ELTPRIO_2 As RSZ_X_ELTPRIO_2Table, <System.Xml.Serialization.XmlArrayAttribute("C_T_ELTPROP", Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, IsNullable:=False), System.Xml.Serialization.XmlArrayItemAttribute("item", Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, IsNullable:=False)> ByRef C_T_ELTPROP As RSZ_X_ELTPROPTable, <System.Xml.Serialization.XmlArrayAttribute("C_T_ELTXREF", Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, IsNullable:=False), System.Xml.Serialization.XmlArrayItemAttribute("item", Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, IsNullable:=False)> ByRef C_T_ELTXREF As RSZ_X_ELTXREFTable, <System.Xml.Serialization.XmlArrayAttribute("C_T_RANGE", Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, IsNullable:=False), System.Xml.Serialization.XmlArrayItemAttribute("item", Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, IsNullable:=False)> ByRef C_T_RANGE As RSZ_X_RANGETable, <System.Xml.Serialization.XmlArrayAttribute("C_T_SELECT", Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, IsNullable:=False), System.Xml.Serialization.XmlArrayItemAttribute("item", Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, IsNullable:=False)> ByRef C_T_SELECT As RSZ_X_SELECTTable, <System.Xml.Serialization.XmlArrayAttribute("C_T_VAR", Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, IsNullable:=False), System.Xml.Serialization.XmlArrayItemAttribute("item", Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, IsNullable:=False)> ByRef C_T_VAR As RSZ_X_VARTable)
        ' E_SUBRC is passed into creation. If creation yields Nothing, the method ends without
        ' sending or reading anything, so every ByRef table keeps what the caller supplied and
        ' E_SUBRC holds whatever value it has at that point.
        Dim d As IRfcFunction = Nco3Support.CreateRfcFunction(mNCoDestination, "RSZ_X_QUERY_CHECK", E_SUBRC)
        If d IsNot Nothing Then
            ' Scalar imports are addressed by parameter name on the function object, so each
            ' string here must match the remote function's parameter name exactly.
            d.SetValue("I_COMPUID", I_COMPUID)
            d.SetValue("I_EXECUTABLE", I_EXECUTABLE)
            d.SetValue("I_OBJVERS", I_OBJVERS)
            ' Each table is copied into the function by name, with GetType naming the row class
            ' the helper works with. The order of these thirteen calls differs from the parameter
            ' order (C_T_ELTPRIO_2 comes last), because each one targets its table by name rather
            ' than by position.
            Nco3Support.FillImportSapTable(d, "C_T_CALC", GetType(RSZ_X_CALC), C_T_CALC)
            Nco3Support.FillImportSapTable(d, "C_T_CELL", GetType(RSZ_X_CEL), C_T_CELL)
            Nco3Support.FillImportSapTable(d, "C_T_COMPDIR", GetType(RSZ_X_COMPDIR), C_T_COMPDIR)
            Nco3Support.FillImportSapTable(d, "C_T_COMPIC", GetType(RSZ_X_COMPIC), C_T_COMPIC)
            Nco3Support.FillImportSapTable(d, "C_T_ELTATTR", GetType(RSZ_X_ELTATTR), C_T_ELTATTR)
            Nco3Support.FillImportSapTable(d, "C_T_ELTDIR", GetType(RSZ_X_ELTDIR), C_T_ELTDIR)
            Nco3Support.FillImportSapTable(d, "C_T_ELTPRIO", GetType(RSZ_X_ELTPRIO), C_T_ELTPRIO)
            Nco3Support.FillImportSapTable(d, "C_T_ELTPROP", GetType(RSZ_X_ELTPROP), C_T_ELTPROP)
            Nco3Support.FillImportSapTable(d, "C_T_ELTXREF", GetType(RSZ_X_ELTXREF), C_T_ELTXREF)
            Nco3Support.FillImportSapTable(d, "C_T_RANGE", GetType(RSZ_X_RANGE), C_T_RANGE)
            Nco3Support.FillImportSapTable(d, "C_T_SELECT", GetType(RSZ_X_SELECT), C_T_SELECT)
            Nco3Support.FillImportSapTable(d, "C_T_VAR", GetType(RSZ_X_VAR), C_T_VAR)
            Nco3Support.FillImportSapTable(d, "C_T_ELTPRIO_2", GetType(RSZ_X_ELTPRIO_2), C_T_ELTPRIO_2)
            ' The export section runs only when the invoke helper returns True. If it returns
            ' False, no export scalar is read and no table is refilled from the function.
            If Nco3Support.InvokeRfcFunction(mNCoDestination, d, E_SUBRC, Nothing) Then
                ' A non-zero E_SUBRC after the invoke takes priority over the backend's exported
                ' code. For example, if E_SUBRC is 3 at this point it stays 3; if it is 0 and the
                ' function exports 4, it becomes 4.
                If E_SUBRC = 0 Then
                    ' CInt converts the exported status into the Integer argument. If the export
                    ' cannot be converted, CInt throws an exception instead of returning a
                    ' default.
                    E_SUBRC = CInt(Nco3Support.GetExportParameter(d, "E_SUBRC"))
                End If
                ' Each typed table is cast to CollectionBase so one helper can refill any table,
                ' with GetType naming the row class. The tables are refilled even when E_SUBRC
                ' ends up non-zero, because only the invoke result guards this block.
                Nco3Support.FillExportSapTable(d, "C_T_CALC", GetType(RSZ_X_CALC), CType(C_T_CALC, System.Collections.CollectionBase), True)
                Nco3Support.FillExportSapTable(d, "C_T_CELL", GetType(RSZ_X_CEL), CType(C_T_CELL, System.Collections.CollectionBase), True)
                Nco3Support.FillExportSapTable(d, "C_T_COMPDIR", GetType(RSZ_X_COMPDIR), CType(C_T_COMPDIR, System.Collections.CollectionBase), True)
                Nco3Support.FillExportSapTable(d, "C_T_COMPIC", GetType(RSZ_X_COMPIC), CType(C_T_COMPIC, System.Collections.CollectionBase), True)
                Nco3Support.FillExportSapTable(d, "C_T_ELTATTR", GetType(RSZ_X_ELTATTR), CType(C_T_ELTATTR, System.Collections.CollectionBase), True)
                Nco3Support.FillExportSapTable(d, "C_T_ELTDIR", GetType(RSZ_X_ELTDIR), CType(C_T_ELTDIR, System.Collections.CollectionBase), True)
                Nco3Support.FillExportSapTable(d, "C_T_ELTPRIO", GetType(RSZ_X_ELTPRIO), CType(C_T_ELTPRIO, System.Collections.CollectionBase), True)
                Nco3Support.FillExportSapTable(d, "C_T_ELTPROP", GetType(RSZ_X_ELTPROP), CType(C_T_ELTPROP, System.Collections.CollectionBase), True)
                Nco3Support.FillExportSapTable(d, "C_T_ELTXREF", GetType(RSZ_X_ELTXREF), CType(C_T_ELTXREF, System.Collections.CollectionBase), True)
                Nco3Support.FillExportSapTable(d, "C_T_RANGE", GetType(RSZ_X_RANGE), CType(C_T_RANGE, System.Collections.CollectionBase), True)
                Nco3Support.FillExportSapTable(d, "C_T_SELECT", GetType(RSZ_X_SELECT), CType(C_T_SELECT, System.Collections.CollectionBase), True)
                Nco3Support.FillExportSapTable(d, "C_T_VAR", GetType(RSZ_X_VAR), CType(C_T_VAR, System.Collections.CollectionBase), True)
                Nco3Support.FillExportSapTable(d, "C_T_ELTPRIO_2", GetType(RSZ_X_ELTPRIO_2), CType(C_T_ELTPRIO_2, System.Collections.CollectionBase), True)
            End If
        End If
    End Sub

    ''' <summary>
    ''' Calls RSZ_X_QUERY_DESIGNER_INIT with no inputs at all and returns only a status and the
    ''' E_T_OPERATOR table. It follows the same create, invoke, status-check and table-refill
    ''' sequence as the other methods, minus the import step.
    ''' </summary>
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/RSZ_X_QUERY_DESIGNER_INIT", RequestNamespace:="urn:sap-com:document:sap:rfc:functions", ResponseNamespace:="urn:sap-com:document:sap:rfc:functions", RequestElementName:="RSZ_X_QUERY_DESIGNER_INIT", ResponseElementName:="RSZ_X_QUERY_DESIGNER_INIT.Response")>
    Public Overridable Sub RSZ_X_QUERY_DESIGNER_INIT(<System.Xml.Serialization.XmlElementAttribute("E_SUBRC", Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, IsNullable:=False)> ByRef E_SUBRC As Integer, <System.Xml.Serialization.XmlArrayAttribute("E_T_OPERATOR", Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, IsNullable:=False), System.Xml.Serialization.XmlArrayItemAttribute("item", Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, IsNullable:=False)> ByRef E_T_OPERATOR As RSZ_X_OPERATORTable)
        ' If creation returns Nothing, E_T_OPERATOR is left exactly as the caller passed it.
        Dim d As IRfcFunction = Nco3Support.CreateRfcFunction(mNCoDestination, "RSZ_X_QUERY_DESIGNER_INIT", E_SUBRC)
        If d IsNot Nothing Then
            If Nco3Support.InvokeRfcFunction(mNCoDestination, d, E_SUBRC, Nothing) Then
                ' The exported E_SUBRC is used only while E_SUBRC is still zero; a non-zero value
                ' already present is kept.
                If E_SUBRC = 0 Then
                    E_SUBRC = CInt(Nco3Support.GetExportParameter(d, "E_SUBRC"))
                End If
                ' E_T_OPERATOR is refilled whenever the invoke succeeds, regardless of the final
                ' E_SUBRC.
                Nco3Support.FillExportSapTable(d, "E_T_OPERATOR", GetType(RSZ_X_OPERATOR), CType(E_T_OPERATOR, System.Collections.CollectionBase), True)
            End If
        End If
    End Sub

    ''' <summary>
    ''' Sends six scalar inputs to RSZ_X_QUERY_GET and returns E_COMPUID, a status and eight tables.
    ''' Unlike RSZ_X_QUERY_CHECK, the tables here are output only: none is copied into the function
    ''' before the invoke, so rows the caller puts in them are never sent. Each one is refilled
    ''' after a successful call.
    ''' </summary>
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/RSZ_X_QUERY_GET", RequestNamespace:="urn:sap-com:document:sap:rfc:functions", ResponseNamespace:="urn:sap-com:document:sap:rfc:functions", RequestElementName:="RSZ_X_QUERY_GET", ResponseElementName:="RSZ_X_QUERY_GET.Response")>
    Public Overridable Sub RSZ_X_QUERY_GET(<System.Xml.Serialization.XmlElementAttribute("I_CHECK_MODE", Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, IsNullable:=False)> ByVal I_CHECK_MODE As String, <System.Xml.Serialization.XmlElementAttribute("I_COMPID", Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, IsNullable:=False)> ByVal I_COMPID As String, <System.Xml.Serialization.XmlElementAttribute("I_COMPUID", Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, IsNullable:=False)> ByVal I_COMPUID As String, <System.Xml.Serialization.XmlElementAttribute("I_GENUNIID", Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, IsNullable:=False)> ByVal I_GENUNIID As String, <System.Xml.Serialization.XmlElementAttribute("I_OBJVERS", Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, IsNullable:=False)> ByVal I_OBJVERS As String, <System.Xml.Serialization.XmlElementAttribute("I_USE_XREF_BUFFER", Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, IsNullable:=False)> ByVal I_USE_XREF_BUFFER As String, <System.Xml.Serialization.XmlElementAttribute("E_COMPUID", Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, IsNullable:=False)> ByRef E_COMPUID As String, <System.Xml.Serialization.XmlElementAttribute("E_SUBRC", Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, IsNullable:=False)> ByRef E_SUBRC As Integer, <System.Xml.Serialization.XmlArrayAttribute("E_T_ATR", Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, IsNullable:=False), System.Xml.Serialization.XmlArrayItemAttribute("item", Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, IsNullable:=False)> ByRef E_T_ATR As RRX_ATRTable, <System.Xml.Serialization.XmlArrayAttribute("E_T_CEL", Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, IsNullable:=False), System.Xml.Serialization.XmlArrayItemAttribute("item", Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, IsNullable:=False)> ByRef E_T_CEL As RRX_CELTable, <System.Xml.Serialization.XmlArrayAttribute("E_T_CON", Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, IsNullable:=False), System.Xml.Serialization.XmlArrayItemAttribute("item", Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, IsNullable:=False)> ByRef E_T_CON As RRX_CONTable, <System.Xml.Serialization.XmlArrayAttribute("E_T_DIM", Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, IsNullable:=False), System.Xml.Serialization.XmlArrayItemAttribute("item", Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, IsNullable:=False)> ByRef E_T_DIM As RRX_X_DIMTable, <System.Xml.Serialization.XmlArrayAttribute("E_T_FAC", Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, IsNullable:=False), System.Xml.Serialization.XmlArrayItemAttribute("item", Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, IsNullable:=False)> ByRef E_T_FAC As RRX_X_FACTable, <System.Xml.Serialization.XmlArrayAttribute("E_T_MAP", Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, IsNullable:=False), System.Xml.Serialization.XmlArrayItemAttribute("item", Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, IsNullable:=False)> ByRef E_T_MAP As RSZX_MAPTable, <System.Xml.Serialization.XmlArrayAttribute("E_T_MEM", Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, IsNullable:=False), System.Xml.Serialization.XmlArrayItemAttribute("item", Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, IsNullable:=False)> ByRef E_T_MEM As RRX_X_MEMTable, <System.Xml.Serialization.XmlArrayAttribute("E_T_PRPTYS", Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, IsNullable:=False), System.Xml.Serialization.XmlArrayItemAttribute("item", Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, IsNullable:=False)> ByRef E_T_PRPTYS As RRX_PROPERTIESTable)
        Dim d As IRfcFunction = Nco3Support.CreateRfcFunction(mNCoDestination, "RSZ_X_QUERY_GET", E_SUBRC)
        If d IsNot Nothing Then
            ' Every scalar input is set unconditionally, including empty strings, so the backend
            ' always receives all six parameters.
            d.SetValue("I_CHECK_MODE", I_CHECK_MODE)
            d.SetValue("I_COMPID", I_COMPID)
            d.SetValue("I_COMPUID", I_COMPUID)
            d.SetValue("I_GENUNIID", I_GENUNIID)
            d.SetValue("I_OBJVERS", I_OBJVERS)
            d.SetValue("I_USE_XREF_BUFFER", I_USE_XREF_BUFFER)
            If Nco3Support.InvokeRfcFunction(mNCoDestination, d, E_SUBRC, Nothing) Then
                ' E_COMPUID is read before the status check, so it is assigned after every
                ' successful invoke, even when E_SUBRC ends up non-zero. Option Strict Off lets
                ' the helper's return value go straight into the String argument without an
                ' explicit conversion.
                E_COMPUID = Nco3Support.GetExportParameter(d, "E_COMPUID")
                ' The exported E_SUBRC overwrites E_SUBRC only while it is still zero, so an
                ' earlier non-zero status is preserved.
                If E_SUBRC = 0 Then
                    E_SUBRC = CInt(Nco3Support.GetExportParameter(d, "E_SUBRC"))
                End If
                ' All eight tables are refilled by name after a successful invoke, each with the
                ' row class given by GetType.
                Nco3Support.FillExportSapTable(d, "E_T_ATR", GetType(RRX_ATR), CType(E_T_ATR, System.Collections.CollectionBase), True)
                Nco3Support.FillExportSapTable(d, "E_T_CEL", GetType(RRX_CEL), CType(E_T_CEL, System.Collections.CollectionBase), True)
                Nco3Support.FillExportSapTable(d, "E_T_CON", GetType(RRX_CON), CType(E_T_CON, System.Collections.CollectionBase), True)
                Nco3Support.FillExportSapTable(d, "E_T_DIM", GetType(RRX_X_DIM), CType(E_T_DIM, System.Collections.CollectionBase), True)
                Nco3Support.FillExportSapTable(d, "E_T_FAC", GetType(RRX_X_FAC), CType(E_T_FAC, System.Collections.CollectionBase), True)
                Nco3Support.FillExportSapTable(d, "E_T_MAP", GetType(RSZX_MAP), CType(E_T_MAP, System.Collections.CollectionBase), True)
                Nco3Support.FillExportSapTable(d, "E_T_MEM", GetType(RRX_X_MEM), CType(E_T_MEM, System.Collections.CollectionBase), True)
                Nco3Support.FillExportSapTable(d, "E_T_PRPTYS", GetType(RRX_PROPERTIES), CType(E_T_PRPTYS, System.Collections.CollectionBase), True)
            End If
        End If
    End Sub

    ''' <summary>
    ''' Sends the I_T_PARAMS table to RSZ_X_SHAPEFILES_DOWNLOAD and returns a status plus two
    ''' tables, E_T_PARAMS and E_T_SHAPEFILE_LIST. I_T_PARAMS is declared ByRef but is only sent:
    ''' nothing is read back into it after the call.
    ''' </summary>
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/RSZ_X_SHAPEFILES_DOWNLOAD", RequestNamespace:="urn:sap-com:document:sap:rfc:functions", ResponseNamespace:="urn:sap-com:document:sap:rfc:functions", RequestElementName:="RSZ_X_SHAPEFILES_DOWNLOAD", ResponseElementName:="RSZ_X_SHAPEFILES_DOWNLOAD.Response")>
    Public Overridable Sub RSZ_X_SHAPEFILES_DOWNLOAD(<System.Xml.Serialization.XmlElementAttribute("E_SUBRC", Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, IsNullable:=False)> ByRef E_SUBRC As Integer, <System.Xml.Serialization.XmlArrayAttribute("E_T_PARAMS", Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, IsNullable:=False), System.Xml.Serialization.XmlArrayItemAttribute("item", Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, IsNullable:=False)> ByRef E_T_PARAMS As RSZX_EPAR_SHAPE_DOWNLOADTable, <System.Xml.Serialization.XmlArrayAttribute("E_T_SHAPEFILE_LIST", Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, IsNullable:=False), System.Xml.Serialization.XmlArrayItemAttribute("item", Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, IsNullable:=False)> ByRef E_T_SHAPEFILE_LIST As RSZX_SHAPEFILE_LISTTable, <System.Xml.Serialization.XmlArrayAttribute("I_T_PARAMS", Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, IsNullable:=False), System.Xml.Serialization.XmlArrayItemAttribute("item", Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, IsNullable:=False)> ByRef I_T_PARAMS As RSZX_IPAR_SHAPE_DOWNLOADTable)
        ' When creation returns Nothing, both output tables are left as the caller supplied them
        ' and I_T_PARAMS is not sent.
        Dim d As IRfcFunction = Nco3Support.CreateRfcFunction(mNCoDestination, "RSZ_X_SHAPEFILES_DOWNLOAD", E_SUBRC)
        If d IsNot Nothing Then
            ' The rows in I_T_PARAMS are the only input this function receives, since no scalar is
            ' set.
            Nco3Support.FillImportSapTable(d, "I_T_PARAMS", GetType(RSZX_IPAR_SHAPE_DOWNLOAD), I_T_PARAMS)
            If Nco3Support.InvokeRfcFunction(mNCoDestination, d, E_SUBRC, Nothing) Then
                ' The same zero-only rule applies: the exported E_SUBRC replaces E_SUBRC only
                ' while it is 0.
                If E_SUBRC = 0 Then
                    E_SUBRC = CInt(Nco3Support.GetExportParameter(d, "E_SUBRC"))
                End If
                ' Both output tables are refilled after every successful invoke, independent of
                ' the final E_SUBRC value.
                Nco3Support.FillExportSapTable(d, "E_T_PARAMS", GetType(RSZX_EPAR_SHAPE_DOWNLOAD), CType(E_T_PARAMS, System.Collections.CollectionBase), True)
                Nco3Support.FillExportSapTable(d, "E_T_SHAPEFILE_LIST", GetType(RSZX_SHAPEFILE_LIST), CType(E_T_SHAPEFILE_LIST, System.Collections.CollectionBase), True)
            End If
        End If
    End Sub

    ''' <summary>
    ''' Sends an object name, a version and the I_T_INFO_OBJECT table to
    ''' RSZ_X_SINGLE_INFO_OBJECT_GET, and returns a status, the text E_TXTLG and two tables. As in
    ''' RSZ_X_SHAPEFILES_DOWNLOAD, the input table is ByRef but is only sent and never refilled.
    ''' </summary>
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/RSZ_X_SINGLE_INFO_OBJECT_GET", RequestNamespace:="urn:sap-com:document:sap:rfc:functions", ResponseNamespace:="urn:sap-com:document:sap:rfc:functions", RequestElementName:="RSZ_X_SINGLE_INFO_OBJECT_GET", ResponseElementName:="RSZ_X_SINGLE_INFO_OBJECT_GET.Response")>
    Public Overridable Sub RSZ_X_SINGLE_INFO_OBJECT_GET(<System.Xml.Serialization.XmlElementAttribute("I_IOBJNM", Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, IsNullable:=False)> ByVal I_IOBJNM As String, <System.Xml.Serialization.XmlElementAttribute("I_OBJVERS", Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, IsNullable:=False)> ByVal I_OBJVERS As String, <System.Xml.Serialization.XmlElementAttribute("E_SUBRC", Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, IsNullable:=False)> ByRef E_SUBRC As Integer, <System.Xml.Serialization.XmlElementAttribute("E_TXTLG", Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, IsNullable:=False)> ByRef E_TXTLG As String, <System.Xml.Serialization.XmlArrayAttribute("E_T_COB_PRO", Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, IsNullable:=False), System.Xml.Serialization.XmlArrayItemAttribute("item", Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, IsNullable:=False)> ByRef E_T_COB_PRO As RSZ_X_COBPROTable, <System.Xml.Serialization.XmlArrayAttribute("E_T_IOBJ_CMP", Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, IsNullable:=False), System.Xml.Serialization.XmlArrayItemAttribute("item", Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, IsNullable:=False)> ByRef E_T_IOBJ_CMP As RSZ_X_IOBJ_CMPTable, <System.Xml.Serialization.XmlArrayAttribute("I_T_INFO_OBJECT", Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, IsNullable:=False), System.Xml.Serialization.XmlArrayItemAttribute("item", Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, IsNullable:=False)> ByRef I_T_INFO_OBJECT As RSZX_INFO_OBJECTTable)
        Dim d As IRfcFunction = Nco3Support.CreateRfcFunction(mNCoDestination, "RSZ_X_SINGLE_INFO_OBJECT_GET", E_SUBRC)
        If d IsNot Nothing Then
            ' Both scalar inputs and the input table are set before the invoke. The function
            ' object holds the values until the call, so the order of these three steps does not
            ' matter.
            d.SetValue("I_IOBJNM", I_IOBJNM)
            d.SetValue("I_OBJVERS", I_OBJVERS)
            Nco3Support.FillImportSapTable(d, "I_T_INFO_OBJECT", GetType(RSZX_INFO_OBJECT), I_T_INFO_OBJECT)
            If Nco3Support.InvokeRfcFunction(mNCoDestination, d, E_SUBRC, Nothing) Then
                ' E_TXTLG is read before the status check, so it is assigned on every successful
                ' invoke, even when E_SUBRC ends up non-zero.
                E_TXTLG = Nco3Support.GetExportParameter(d, "E_TXTLG")
                ' A non-zero E_SUBRC already present is kept. For example, 2 stays 2 even if the
                ' function exports 0, while 0 becomes whatever the function exports.
                If E_SUBRC = 0 Then
                    E_SUBRC = CInt(Nco3Support.GetExportParameter(d, "E_SUBRC"))
                End If
                ' E_T_COB_PRO and E_T_IOBJ_CMP are refilled whenever the invoke succeeds,
                ' regardless of the final status.
                Nco3Support.FillExportSapTable(d, "E_T_COB_PRO", GetType(RSZ_X_COBPRO), CType(E_T_COB_PRO, System.Collections.CollectionBase), True)
                Nco3Support.FillExportSapTable(d, "E_T_IOBJ_CMP", GetType(RSZ_X_IOBJ_CMP), CType(E_T_IOBJ_CMP, System.Collections.CollectionBase), True)
            End If
        End If
    End Sub

#End Region

End Class

End Namespace
