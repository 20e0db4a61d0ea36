' Wraps four SAP back-end function modules as methods of the partial class, each called through
' the SAP .NET Connector over the shared destination field mNCoDestination. Every method follows
' the same sequence. It creates the function by name, sets scalar inputs with SetValue and input
' tables with FillImportSapTable, and invokes it. Only after a successful invoke does it copy
' exported scalars and tables back into the ByRef arguments. E_SUBRC carries the status through
' every step: it is handed to the helpers at creation and at invocation, and the function's own
' exported E_SUBRC replaces it only while it is still zero. The SOAP and XML serialization
' attributes describe each method as a document-style operation, but the method bodies never read
' them.
Imports System.Xml.Serialization
Imports SAP.Middleware.Connector

Namespace com.sap.bi.et.Communication.RZX0

    Partial Public Class BExGeneratedRZX0

        ''' <summary>
        ''' The attribute maps the method to a document-literal SOAP operation whose request and
        ''' response wrappers carry the function module name, with .Response added for the response,
        ''' both in the RFC functions namespace. I_ parameters are inputs passed by value, E_
        ''' parameters are outputs passed by reference, and C_T_ tables are passed by reference
        ''' because they travel both ways. Array parameters serialize with unqualified child
        ''' elements named item, and IsNullable False makes XmlSerializer omit a Nothing table
        ''' instead of writing a nil element.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/RSZ_X_COMPONENT_GET", RequestNamespace:="urn:sap-com:document:sap:rfc:functions", ResponseNamespace:="urn:sap-com:document:sap:rfc:functions", RequestElementName:="RSZ_X_COMPONENT_GET", ResponseElementName:="RSZ_X_COMPONENT_GET.Response")> _
        Public Overridable Sub RSZ_X_COMPONENT_GET( _
                     <System.Xml.Serialization.XmlElementAttribute("I_BY_INFOCUBE", IsNullable:=False, Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)> ByVal I_BY_INFOCUBE As String, _
                     <System.Xml.Serialization.XmlElementAttribute("I_COMPID", IsNullable:=False, Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)> ByVal I_COMPID As String, _
                     <System.Xml.Serialization.XmlElementAttribute("I_COMPUID", IsNullable:=False, Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)> ByVal I_COMPUID As String, _
                     <System.Xml.Serialization.XmlElementAttribute("I_DESIGNTIME_CALL", IsNullable:=False, Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)> ByVal I_DESIGNTIME_CALL As String, _
                     <System.Xml.Serialization.XmlElementAttribute("I_GENUNIID", IsNullable:=False, Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)> ByVal I_GENUNIID As String, _
                     <System.Xml.Serialization.XmlElementAttribute("I_LANGUAGE", IsNullable:=False, Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)> ByVal I_LANGUAGE As String, _
                     <System.Xml.Serialization.XmlElementAttribute("I_OBJVERS", IsNullable:=False, Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)> ByVal I_OBJVERS As String, _
                     <System.Xml.Serialization.XmlElementAttribute("I_QD_VERSION", IsNullable:=False, Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)> ByVal I_QD_VERSION As String, _
                     <System.Xml.Serialization.XmlElementAttribute("I_TEMPLATE_TYPE", IsNullable:=False, Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)> ByVal I_TEMPLATE_TYPE As String, _
                     <System.Xml.Serialization.XmlElementAttribute("I_USE_BUFFER", IsNullable:=False, Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)> ByVal I_USE_BUFFER As String, _
                     <System.Xml.Serialization.XmlElementAttribute("I_VARIABLE_INFOOBJECT", IsNullable:=False, Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)> ByVal I_VARIABLE_INFOOBJECT As String, _
                     <System.Xml.Serialization.XmlElementAttribute("I_VARIABLE_TYPES", IsNullable:=False, Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)> ByVal I_VARIABLE_TYPES As String, _
                     <System.Xml.Serialization.XmlElementAttribute("I_WITH_TEMPLATES", IsNullable:=False, Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)> ByVal I_WITH_TEMPLATES As String, _
                     <System.Xml.Serialization.XmlElementAttribute("E_BACKUP_EXISTS", IsNullable:=False, Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)> ByRef E_BACKUP_EXISTS As String, _
                     <System.Xml.Serialization.XmlElementAttribute("E_COMPUID", IsNullable:=False, Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)> ByRef E_COMPUID As String, _
                     <System.Xml.Serialization.XmlElementAttribute("E_SUBRC", IsNullable:=False, Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)> ByRef E_SUBRC As Integer, _
                     <System.Xml.Serialization.XmlArrayAttribute("C_T_CALC", IsNullable:=False, Form:=System.Xml.Schema.XmlSchemaForm.Unqualified), System.Xml.Serialization.XmlArrayItemAttribute("item", IsNullable:=False, Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)> ByRef C_T_CALC As RSZ_X_CALCTable, _
                     <System.Xml.Serialization.XmlArrayAttribute("C_T_CELL", IsNullable:=False, Form:=System.Xml.Schema.XmlSchemaForm.Unqualified), System.Xml.Serialization.XmlArrayItemAttribute("item", IsNullable:=False, Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)> ByRef C_T_CELL As RSZ_X_CELTable, _
                     <System.Xml.Serialization.XmlArrayAttribute("C_T_COMPDIR", IsNullable:=False, Form:=System.Xml.Schema.XmlSchemaForm.Unqualified), System.Xml.Serialization.XmlArrayItemAttribute("item", IsNullable:=False, Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)> ByRef C_T_COMPDIR As RSZ_X_COMPDIRTable, _
                     <System.Xml.Serialization.XmlArrayAttribute("C_T_COMPIC", IsNullable:=False, Form:=System.Xml.Schema.XmlSchemaForm.Unqualified), System.Xml.Serialization.XmlArrayItemAttribute("item", IsNullable:=False, Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)> ByRef C_T_COMPIC As RSZ_X_COMPICTable, _
                     <System.Xml.Serialization.XmlArrayAttribute("C_T_ELTATTR", IsNullable:=False, Form:=System.Xml.Schema.XmlSchemaForm.Unqualified), System.Xml.Serialization.XmlArrayItemAttribute("item", IsNullable:=False, Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)> ByRef C_T_ELTATTR As RSZ_X_ELTATTRTable, _
                     <System.Xml.Serialization.XmlArrayAttribute("C_T_ELTDIR", IsNullable:=False, Form:=System.Xml.Schema.XmlSchemaForm.Unqualified), System.Xml.Serialization.XmlArrayItemAttribute("item", IsNullable:=False, Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)> ByRef C_T_ELTDIR As RSZ_X_ELTDIRTable, _
                     <System.Xml.Serialization.XmlArrayAttribute("C_T_ELTPRIO", IsNullable:=False, Form:=System.Xml.Schema.XmlSchemaForm.Unqualified), System.Xml.Serialization.XmlArrayItemAttribute("item", IsNullable:=False, Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)> ByRef C_T_ELTPRIO As RSZ_X_ELTPRIOTable, _
                     <System.Xml.Serialization.XmlArrayAttribute("C_T_ELTPRIO_2", IsNullable:=False, Form:=System.Xml.Schema.XmlSchemaForm.Unqualified), System.Xml.Serialization.XmlArrayItemAttribute("item", IsNullable:=False, Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)> ByRef C_T_ELTPRIO_2 As RSZ_X_ELTPRIO_2Table, _
                     <System.Xml.Serialization.XmlArrayAttribute("C_T_ELTPROP", IsNullable:=False, Form:=System.Xml.Schema.XmlSchemaForm.Unqualified), System.Xml.Serialization.XmlArrayItemAttribute("item", IsNullable:=False, Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)> ByRef C_T_ELTPROP As RSZ_X_ELTPROPTable, _
                     <System.Xml.Serialization.XmlArrayAttribute("C_T_ELTTXT", IsNullable:=False, Form:=System.Xml.Schema.XmlSchemaForm.Unqualified), System.Xml.Serialization.XmlArrayItemAttribute("item", IsNullable:=False, Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)> ByRef C_T_ELTTXT As RSZELTTXTTable, _
                     <System.Xml.Serialization.XmlArrayAttribute("C_T_ELTTXT_UI", IsNullable:=False, Form:=System.Xml.Schema.XmlSchemaForm.Unqualified), System.Xml.Serialization.XmlArrayItemAttribute("item", IsNullable:=False, Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)> ByRef C_T_ELTTXT_UI As RSZ_X_ELTTXT_UITable, _
                     <System.Xml.Serialization.XmlArrayAttribute("C_T_ELTXREF", IsNullable:=False, Form:=System.Xml.Schema.XmlSchemaForm.Unqualified), System.Xml.Serialization.XmlArrayItemAttribute("item", IsNullable:=False, Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)> ByRef C_T_ELTXREF As RSZ_X_ELTXREFTable, _
                     <System.Xml.Serialization.XmlArrayAttribute("C_T_RANGE", IsNullable:=False, Form:=System.Xml.Schema.XmlSchemaForm.Unqualified), System.Xml.Serialization.XmlArrayItemAttribute("item", IsNullable:=False, Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)> ByRef C_T_RANGE As RSZ_X_RANGETable, _
                     <System.Xml.Serialization.XmlArrayAttribute("C_T_SELECT", IsNullable:=False, Form:=System.Xml.Schema.XmlSchemaForm.Unqualified), System.Xml.Serialization.XmlArrayItemAttribute("item", IsNullable:=False, Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)> ByRef C_T_SELECT As RSZ_X_SELECTTable, _
                     <System.Xml.Serialization.XmlArrayAttribute("C_T_UID_SERVER", IsNullable:=False, Form:=System.Xml.Schema.XmlSchemaForm.Unqualified), System.Xml.Serialization.XmlArrayItemAttribute("item", IsNullable:=False, Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)> ByRef C_T_UID_SERVER As RSZ_X_UID_SERVERTable, _
                     <System.Xml.Serialization.XmlArrayAttribute("C_T_VAR", IsNullable:=False, Form:=System.Xml.Schema.XmlSchemaForm.Unqualified), System.Xml.Serialization.XmlArrayItemAttribute("item", IsNullable:=False, Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)> ByRef C_T_VAR As RSZ_X_VARTable, _
                     <System.Xml.Serialization.XmlArrayAttribute("E_T_HIER_INFO", IsNullable:=False, Form:=System.Xml.Schema.XmlSchemaForm.Unqualified), System.Xml.Serialization.XmlArrayItemAttribute("item", IsNullable:=False, Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)> ByRef E_T_HIER_INFO As RSZ_X_HIER_INFOTable)
            ' E_SUBRC is handed to the creation helper, so any code it leaves there is what the
            ' caller sees if no function object comes back.
            Dim lRfcFunction As IRfcFunction = Nco3Support.CreateRfcFunction(mNCoDestination, "RSZ_X_COMPONENT_GET", E_SUBRC)
            ' When creation returns Nothing the whole body is skipped: no call is made, and every
            ' ByRef table and scalar keeps the value the caller passed in.
            If Not (lRfcFunction Is Nothing) Then
                ' NCo addresses parameters by name, so these thirteen SetValue calls can run in a
                ' different order from the signature without effect. Adding an input means adding
                ' both a method parameter and a SetValue line with the matching name.
                lRfcFunction.SetValue("I_COMPID", I_COMPID)
                lRfcFunction.SetValue("I_COMPUID", I_COMPUID)
                lRfcFunction.SetValue("I_GENUNIID", I_GENUNIID)
                lRfcFunction.SetValue("I_WITH_TEMPLATES", I_WITH_TEMPLATES)
                lRfcFunction.SetValue("I_TEMPLATE_TYPE", I_TEMPLATE_TYPE)
                lRfcFunction.SetValue("I_BY_INFOCUBE", I_BY_INFOCUBE)
                lRfcFunction.SetValue("I_VARIABLE_INFOOBJECT", I_VARIABLE_INFOOBJECT)
                lRfcFunction.SetValue("I_VARIABLE_TYPES", I_VARIABLE_TYPES)
                lRfcFunction.SetValue("I_QD_VERSION", I_QD_VERSION)
                lRfcFunction.SetValue("I_USE_BUFFER", I_USE_BUFFER)
                lRfcFunction.SetValue("I_OBJVERS", I_OBJVERS)
                lRfcFunction.SetValue("I_DESIGNTIME_CALL", I_DESIGNTIME_CALL)
                lRfcFunction.SetValue("I_LANGUAGE", I_LANGUAGE)
                ' The sixteen changing tables are copied into the function before the call, each
                ' with the row type the helper should use for it. The same name and row type pairs
                ' reappear in the export block after the call, so renaming or retyping a table
                ' means changing both places.
                Nco3Support.FillImportSapTable(lRfcFunction, "C_T_CALC", GetType(RSZ_X_CALC), C_T_CALC)
                Nco3Support.FillImportSapTable(lRfcFunction, "C_T_CELL", GetType(RSZ_X_CEL), C_T_CELL)
                Nco3Support.FillImportSapTable(lRfcFunction, "C_T_COMPDIR", GetType(RSZ_X_COMPDIR), C_T_COMPDIR)
                Nco3Support.FillImportSapTable(lRfcFunction, "C_T_COMPIC", GetType(RSZ_X_COMPIC), C_T_COMPIC)
                Nco3Support.FillImportSapTable(lRfcFunction, "C_T_ELTATTR", GetType(RSZ_X_ELTATTR), C_T_ELTATTR)
                Nco3Support.FillImportSapTable(lRfcFunction, "C_T_ELTDIR", GetType(RSZ_X_ELTDIR), C_T_ELTDIR)
                ' C_T_ELTTXT is the one table whose row type is RSZELTTXT, without the _X_ infix
                ' used by the others; the matching export call uses the same type.
                Nco3Support.FillImportSapTable(lRfcFunction, "C_T_ELTTXT", GetType(RSZELTTXT), C_T_ELTTXT)
                Nco3Support.FillImportSapTable(lRfcFunction, "C_T_ELTTXT_UI", GetType(RSZ_X_ELTTXT_UI), C_T_ELTTXT_UI)
                Nco3Support.FillImportSapTable(lRfcFunction, "C_T_ELTPRIO", GetType(RSZ_X_ELTPRIO), C_T_ELTPRIO)
                Nco3Support.FillImportSapTable(lRfcFunction, "C_T_ELTPROP", GetType(RSZ_X_ELTPROP), C_T_ELTPROP)
                Nco3Support.FillImportSapTable(lRfcFunction, "C_T_ELTXREF", GetType(RSZ_X_ELTXREF), C_T_ELTXREF)
                Nco3Support.FillImportSapTable(lRfcFunction, "C_T_RANGE", GetType(RSZ_X_RANGE), C_T_RANGE)
                Nco3Support.FillImportSapTable(lRfcFunction, "C_T_SELECT", GetType(RSZ_X_SELECT), C_T_SELECT)
                Nco3Support.FillImportSapTable(lRfcFunction, "C_T_VAR", GetType(RSZ_X_VAR), C_T_VAR)
                Nco3Support.FillImportSapTable(lRfcFunction, "C_T_UID_SERVER", GetType(RSZ_X_UID_SERVER), C_T_UID_SERVER)
                Nco3Support.FillImportSapTable(lRfcFunction, "C_T_ELTPRIO_2", GetType(RSZ_X_ELTPRIO_2), C_T_ELTPRIO_2)

                ' Outputs are read only when the invoke helper returns True. On False nothing
                ' below runs, so the ByRef outputs keep their incoming values and E_SUBRC holds
                ' whatever the helper left in it.
                If Nco3Support.InvokeRfcFunction(mNCoDestination, lRfcFunction, E_SUBRC, Nothing) Then
                    ' E_COMPUID and E_BACKUP_EXISTS are read before E_SUBRC is examined, so they
                    ' are overwritten on every successful invoke, even when the function reports a
                    ' nonzero return code.
                    E_COMPUID = Nco3Support.GetExportParameter(lRfcFunction, "E_COMPUID")
                    E_BACKUP_EXISTS = Nco3Support.GetExportParameter(lRfcFunction, "E_BACKUP_EXISTS")
                    ' A nonzero E_SUBRC at this point came from the helpers and is kept; the
                    ' function's own exported E_SUBRC is taken only while the value is still zero.
                    ' For example, if the invoke left 0 and the function exports 4, the method
                    ' returns 4; if the helpers had already set a nonzero code, the exported value
                    ' is never read.
                    If (E_SUBRC = 0) Then
                        ' CInt converts the exported value and throws InvalidCastException if it
                        ' cannot be read as an integer. That exception leaves the method before
                        ' any of the tables below are copied back.
                        E_SUBRC = CInt(Nco3Support.GetExportParameter(lRfcFunction, "E_SUBRC"))
                    End If
                    ' Every changing table is read back after the call, even when E_SUBRC is
                    ' nonzero. Each typed collection is converted to CollectionBase so one helper
                    ' serves all of them, which holds only while every table class derives from
                    ' CollectionBase.
                    Nco3Support.FillExportSapTable(lRfcFunction, "C_T_CALC", GetType(RSZ_X_CALC), CType(C_T_CALC, System.Collections.CollectionBase), True)
                    Nco3Support.FillExportSapTable(lRfcFunction, "C_T_CELL", GetType(RSZ_X_CEL), CType(C_T_CELL, System.Collections.CollectionBase), True)
                    Nco3Support.FillExportSapTable(lRfcFunction, "C_T_COMPDIR", GetType(RSZ_X_COMPDIR), CType(C_T_COMPDIR, System.Collections.CollectionBase), True)
                    Nco3Support.FillExportSapTable(lRfcFunction, "C_T_COMPIC", GetType(RSZ_X_COMPIC), CType(C_T_COMPIC, System.Collections.CollectionBase), True)
                    Nco3Support.FillExportSapTable(lRfcFunction, "C_T_ELTATTR", GetType(RSZ_X_ELTATTR), CType(C_T_ELTATTR, System.Collections.CollectionBase), True)
                    Nco3Support.FillExportSapTable(lRfcFunction, "C_T_ELTDIR", GetType(RSZ_X_ELTDIR), CType(C_T_ELTDIR, System.Collections.CollectionBase), True)
                    Nco3Support.FillExportSapTable(lRfcFunction, "C_T_ELTTXT", GetType(RSZELTTXT), CType(C_T_ELTTXT, System.Collections.CollectionBase), True)
                    Nco3Support.FillExportSapTable(lRfcFunction, "C_T_ELTTXT_UI", GetType(RSZ_X_ELTTXT_UI), CType(C_T_ELTTXT_UI, System.Collections.CollectionBase), True)
                    Nco3Support.FillExportSapTable(lRfcFunction, "C_T_ELTPRIO", GetType(RSZ_X_ELTPRIO), CType(C_T_ELTPRIO, System.Collections.CollectionBase), True)
                    Nco3Support.FillExportSapTable(lRfcFunction, "C_T_ELTPROP", GetType(RSZ_X_ELTPROP), CType(C_T_ELTPROP, System.Collections.CollectionBase), True)
                    Nco3Support.FillExportSapTable(lRfcFunction, "C_T_ELTXREF", GetType(RSZ_X_ELTXREF), CType(C_T_ELTXREF, System.Collections.CollectionBase), True)
                    Nco3Support.FillExportSapTable(lRfcFunction, "C_T_RANGE", GetType(RSZ_X_RANGE), CType(C_T_RANGE, System.Collections.CollectionBase), True)
                    Nco3Support.FillExportSapTable(lRfcFunction, "C_T_SELECT", GetType(RSZ_X_SELECT), CType(C_T_SELECT, System.Collections.CollectionBase), True)
                    Nco3Support.FillExportSapTable(lRfcFunction, "C_T_VAR", GetType(RSZ_X_VAR), CType(C_T_VAR, System.Collections.CollectionBase), True)
                    Nco3Support.FillExportSapTable(lRfcFunction, "C_T_UID_SERVER", GetType(RSZ_X_UID_SERVER), CType(C_T_UID_SERVER, System.Collections.CollectionBase), True)
                    Nco3Support.FillExportSapTable(lRfcFunction, "C_T_ELTPRIO_2", GetType(RSZ_X_ELTPRIO_2), CType(C_T_ELTPRIO_2, System.Collections.CollectionBase), True)
                    ' E_T_HIER_INFO is export only: it is never filled in before the call, so this
                    ' copy is its only fill in the method.
                    Nco3Support.FillExportSapTable(lRfcFunction, "E_T_HIER_INFO", GetType(RSZ_X_HIER_INFO), CType(E_T_HIER_INFO, System.Collections.CollectionBase), True)

                End If
            End If
        End Sub

        ''' <summary>
        ''' Same SOAP and XML mapping as the method above, but with no scalar inputs. The search
        ''' criteria travel only in I_T_PARAMS, and results come back as a component list, a
        ''' parameter table and a tree structure. I_T_PARAMS is declared ByRef but is only sent,
        ''' never read back.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/RSZ_X_COMPONENT_LIST_FIND", RequestNamespace:="urn:sap-com:document:sap:rfc:functions", ResponseNamespace:="urn:sap-com:document:sap:rfc:functions", RequestElementName:="RSZ_X_COMPONENT_LIST_FIND", ResponseElementName:="RSZ_X_COMPONENT_LIST_FIND.Response")> _
        Public Overridable Sub RSZ_X_COMPONENT_LIST_FIND( _
                     <System.Xml.Serialization.XmlElementAttribute("E_SUBRC", IsNullable:=False, Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)> ByRef E_SUBRC As Integer, _
                     <System.Xml.Serialization.XmlArrayAttribute("E_T_COMP_F4", IsNullable:=False, Form:=System.Xml.Schema.XmlSchemaForm.Unqualified), System.Xml.Serialization.XmlArrayItemAttribute("item", IsNullable:=False, Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)> ByRef E_T_COMP_F4 As RSZ_X_TREECONTENTTable, _
                     <System.Xml.Serialization.XmlArrayAttribute("E_T_PARAMS", IsNullable:=False, Form:=System.Xml.Schema.XmlSchemaForm.Unqualified), System.Xml.Serialization.XmlArrayItemAttribute("item", IsNullable:=False, Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)> ByRef E_T_PARAMS As RSZX_EPAR_COMP_LIST_FINDTable, _
                     <System.Xml.Serialization.XmlArrayAttribute("E_T_TREESTRUCTURE", IsNullable:=False, Form:=System.Xml.Schema.XmlSchemaForm.Unqualified), System.Xml.Serialization.XmlArrayItemAttribute("item", IsNullable:=False, Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)> ByRef E_T_TREESTRUCTURE As RSZ_X_TREESTRUCTURETable, _
                     <System.Xml.Serialization.XmlArrayAttribute("I_T_PARAMS", IsNullable:=False, Form:=System.Xml.Schema.XmlSchemaForm.Unqualified), System.Xml.Serialization.XmlArrayItemAttribute("item", IsNullable:=False, Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)> ByRef I_T_PARAMS As RSZX_IPAR_COMP_LIST_FINDTable)
            ' Same creation step and Nothing guard as RSZ_X_COMPONENT_GET: without a function
            ' object no call happens, and the output tables keep their incoming values.
            Dim lRfcFunction As IRfcFunction = Nco3Support.CreateRfcFunction(mNCoDestination, "RSZ_X_COMPONENT_LIST_FIND", E_SUBRC)
            If Not (lRfcFunction Is Nothing) Then
                ' The sole input is the parameter table, copied in with row type
                ' RSZX_IPAR_COMP_LIST_FIND.
                Nco3Support.FillImportSapTable(lRfcFunction, "I_T_PARAMS", GetType(RSZX_IPAR_COMP_LIST_FIND), I_T_PARAMS)

                ' Outputs are read only after a True from the invoke helper; on False the three
                ' result tables are left as the caller passed them.
                If Nco3Support.InvokeRfcFunction(mNCoDestination, lRfcFunction, E_SUBRC, Nothing) Then
                    ' E_SUBRC follows the same rule as in the other methods: an earlier nonzero
                    ' code stays, and a zero is replaced by the function's exported E_SUBRC.
                    If (E_SUBRC = 0) Then
                        E_SUBRC = CInt(Nco3Support.GetExportParameter(lRfcFunction, "E_SUBRC"))
                    End If
                    ' The three result tables are copied out whatever E_SUBRC is, so their content
                    ' alone does not show whether the function succeeded.
                    Nco3Support.FillExportSapTable(lRfcFunction, "E_T_COMP_F4", GetType(RSZ_X_TREECONTENT), CType(E_T_COMP_F4, System.Collections.CollectionBase), True)
                    Nco3Support.FillExportSapTable(lRfcFunction, "E_T_PARAMS", GetType(RSZX_EPAR_COMP_LIST_FIND), CType(E_T_PARAMS, System.Collections.CollectionBase), True)
                    Nco3Support.FillExportSapTable(lRfcFunction, "E_T_TREESTRUCTURE", GetType(RSZ_X_TREESTRUCTURE), CType(E_T_TREESTRUCTURE, System.Collections.CollectionBase), True)

                End If
            End If
        End Sub

        ''' <summary>
        ''' Unlike the find variant, this method sends four scalar inputs alongside I_T_PARAMS and
        ''' uses the _GET row types for both parameter tables. The component list and tree structure
        ''' tables share their types with RSZ_X_COMPONENT_LIST_FIND, so the two methods return
        ''' results in the same shape.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/RSZ_X_COMPONENT_LIST_GET", RequestNamespace:="urn:sap-com:document:sap:rfc:functions", ResponseNamespace:="urn:sap-com:document:sap:rfc:functions", RequestElementName:="RSZ_X_COMPONENT_LIST_GET", ResponseElementName:="RSZ_X_COMPONENT_LIST_GET.Response")> _
        Public Overridable Sub RSZ_X_COMPONENT_LIST_GET( _
                     <System.Xml.Serialization.XmlElementAttribute("I_DEFTP", IsNullable:=False, Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)> ByVal I_DEFTP As String, _
                     <System.Xml.Serialization.XmlElementAttribute("I_LANGU", IsNullable:=False, Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)> ByVal I_LANGU As String, _
                     <System.Xml.Serialization.XmlElementAttribute("I_OBJVERS", IsNullable:=False, Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)> ByVal I_OBJVERS As String, _
                     <System.Xml.Serialization.XmlElementAttribute("I_WITH_TEXTS", IsNullable:=False, Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)> ByVal I_WITH_TEXTS As String, _
                     <System.Xml.Serialization.XmlElementAttribute("E_SUBRC", IsNullable:=False, Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)> ByRef E_SUBRC As Integer, _
                     <System.Xml.Serialization.XmlArrayAttribute("E_T_COMP_F4", IsNullable:=False, Form:=System.Xml.Schema.XmlSchemaForm.Unqualified), System.Xml.Serialization.XmlArrayItemAttribute("item", IsNullable:=False, Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)> ByRef E_T_COMP_F4 As RSZ_X_TREECONTENTTable, _
                     <System.Xml.Serialization.XmlArrayAttribute("E_T_PARAMS", IsNullable:=False, Form:=System.Xml.Schema.XmlSchemaForm.Unqualified), System.Xml.Serialization.XmlArrayItemAttribute("item", IsNullable:=False, Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)> ByRef E_T_PARAMS As RSZX_EPAR_COMP_LIST_GETTable, _
                     <System.Xml.Serialization.XmlArrayAttribute("E_T_TREESTRUCTURE", IsNullable:=False, Form:=System.Xml.Schema.XmlSchemaForm.Unqualified), System.Xml.Serialization.XmlArrayItemAttribute("item", IsNullable:=False, Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)> ByRef E_T_TREESTRUCTURE As RSZ_X_TREESTRUCTURETable, _
                     <System.Xml.Serialization.XmlArrayAttribute("I_T_PARAMS", IsNullable:=False, Form:=System.Xml.Schema.XmlSchemaForm.Unqualified), System.Xml.Serialization.XmlArrayItemAttribute("item", IsNullable:=False, Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)> ByRef I_T_PARAMS As RSZX_IPAR_COMP_LIST_GETTable)
            ' Creation and the Nothing guard work as in the other methods; without a function
            ' object, E_SUBRC is the only value the helper may have changed.
            Dim lRfcFunction As IRfcFunction = Nco3Support.CreateRfcFunction(mNCoDestination, "RSZ_X_COMPONENT_LIST_GET", E_SUBRC)
            If Not (lRfcFunction Is Nothing) Then
                ' The four scalars are set by name before the table is filled, though NCo does not
                ' depend on that order.
                lRfcFunction.SetValue("I_DEFTP", I_DEFTP)
                lRfcFunction.SetValue("I_LANGU", I_LANGU)
                lRfcFunction.SetValue("I_OBJVERS", I_OBJVERS)
                lRfcFunction.SetValue("I_WITH_TEXTS", I_WITH_TEXTS)
                ' I_T_PARAMS is input only here as well, sent with row type
                ' RSZX_IPAR_COMP_LIST_GET and not read back after the call.
                Nco3Support.FillImportSapTable(lRfcFunction, "I_T_PARAMS", GetType(RSZX_IPAR_COMP_LIST_GET), I_T_PARAMS)

                ' The exported code and tables are read only when the invoke helper returns True.
                If Nco3Support.InvokeRfcFunction(mNCoDestination, lRfcFunction, E_SUBRC, Nothing) Then
                    ' Only a zero E_SUBRC is replaced by the exported one; for example, a 0 left
                    ' by the invoke and an exported 8 give 8, while a nonzero code from the helper
                    ' stays as it is.
                    If (E_SUBRC = 0) Then
                        E_SUBRC = CInt(Nco3Support.GetExportParameter(lRfcFunction, "E_SUBRC"))
                    End If
                    ' The result tables are copied back unconditionally once the invoke succeeded,
                    ' using the same row types as the find method except for the _GET parameter
                    ' table.
                    Nco3Support.FillExportSapTable(lRfcFunction, "E_T_COMP_F4", GetType(RSZ_X_TREECONTENT), CType(E_T_COMP_F4, System.Collections.CollectionBase), True)
                    Nco3Support.FillExportSapTable(lRfcFunction, "E_T_PARAMS", GetType(RSZX_EPAR_COMP_LIST_GET), CType(E_T_PARAMS, System.Collections.CollectionBase), True)
                    Nco3Support.FillExportSapTable(lRfcFunction, "E_T_TREESTRUCTURE", GetType(RSZ_X_TREESTRUCTURE), CType(E_T_TREESTRUCTURE, System.Collections.CollectionBase), True)

                End If
            End If
        End Sub

        ''' <summary>
        ''' The smallest wrapper here takes one scalar input and returns only a code, so E_SUBRC is
        ''' the entire result of the check.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/RSZ_X_COMPONENT_NAME_CHECK", RequestNamespace:="urn:sap-com:document:sap:rfc:functions", ResponseNamespace:="urn:sap-com:document:sap:rfc:functions", RequestElementName:="RSZ_X_COMPONENT_NAME_CHECK", ResponseElementName:="RSZ_X_COMPONENT_NAME_CHECK.Response")> _
        Public Overridable Sub RSZ_X_COMPONENT_NAME_CHECK( _
                     <System.Xml.Serialization.XmlElementAttribute("I_COMPID", IsNullable:=False, Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)> ByVal I_COMPID As String, _
                     <System.Xml.Serialization.XmlElementAttribute("E_SUBRC", IsNullable:=False, Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)> ByRef E_SUBRC As Integer)
            ' If no function object comes back, E_SUBRC is the only output and holds whatever
            ' creation left in it.
            Dim lRfcFunction As IRfcFunction = Nco3Support.CreateRfcFunction(mNCoDestination, "RSZ_X_COMPONENT_NAME_CHECK", E_SUBRC)
            If Not (lRfcFunction Is Nothing) Then
                ' The component name is the only value sent; no tables are involved in this call.
                lRfcFunction.SetValue("I_COMPID", I_COMPID)

                ' When the invoke helper returns False, the method ends with E_SUBRC as the helper
                ' left it.
                If Nco3Support.InvokeRfcFunction(mNCoDestination, lRfcFunction, E_SUBRC, Nothing) Then
                    If (E_SUBRC = 0) Then
                        ' The function's exported code is taken only while E_SUBRC is still zero,
                        ' so an exported zero keeps the result at zero, and a nonzero export is
                        ' passed straight back to the caller.
                        E_SUBRC = CInt(Nco3Support.GetExportParameter(lRfcFunction, "E_SUBRC"))
                    End If

                End If
            End If
        End Sub
    End Class

End Namespace
