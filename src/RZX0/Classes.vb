' Wraps four remote function modules behind ordinary .NET methods and defines the row and table
' classes their parameters use. Each wrapper builds a function object from the shared destination
' field, copies its inputs into it, invokes it, and then copies scalar exports and export tables
' back through its ByRef parameters. The row classes are plain property holders. Each typed table
' class adds strongly typed list access over the inherited List and can report its row type and
' make a blank row. The SOAP and XML attributes on the wrappers describe their serialized shape,
' while the method bodies talk to the remote system through the Nco3Support helpers.
Option Strict On
Option Explicit On

Imports System.Xml.Serialization

Namespace com.sap.bi.et.Communication.RZX0
    Partial Public Class BExGeneratedRZX0
 
        ''' <summary>
        ''' Connector destination that all four wrappers pass to Nco3Support, once to create the
        ''' function object and again to invoke it, so it has to refer to a usable destination
        ''' before any wrapper is called.
        ''' </summary>
        Dim mNCoDestination As Global.SAP.Middleware.Connector.RfcDestination
  
        ''' <summary>
        ''' Sends three selection tables and returns a status code plus three result tables. The
        ''' SOAP attribute names the request element after the function and the response element
        ''' with a ".Response" suffix, and every parameter is a non-nullable, unqualified XML
        ''' element. Array parameters serialize each row as an "item" element. Every table is ByRef,
        ''' but the body only reads the I_ tables and writes rows into the E_ tables.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/RSZ_X_VALUES_GET", RequestNamespace:="urn:sap-com:document:sap:rfc:functions", RequestElementName:="RSZ_X_VALUES_GET", ResponseNamespace:="urn:sap-com:document:sap:rfc:functions", ResponseElementName:="RSZ_X_VALUES_GET.Response")> _
         Public Overridable Sub RSZ_X_VALUES_GET(<System.Xml.Serialization.XmlElementAttribute("E_SUBRC", IsNullable:=False, Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)> ByRef E_SUBRC As Integer, <System.Xml.Serialization.XmlArrayAttribute("E_T_ATRVALUES", IsNullable:=False, Form:=System.Xml.Schema.XmlSchemaForm.Unqualified), System.Xml.Serialization.XmlArrayItemAttribute("item", IsNullable:=False, Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)> ByRef E_T_ATRVALUES As RSZX_VALUESTable, <System.Xml.Serialization.XmlArrayAttribute("E_T_PARAMS", IsNullable:=False, Form:=System.Xml.Schema.XmlSchemaForm.Unqualified), System.Xml.Serialization.XmlArrayItemAttribute("item", IsNullable:=False, Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)> ByRef E_T_PARAMS As RSZX_EPAR_VAL_GETTable, <System.Xml.Serialization.XmlArrayAttribute("E_T_VALUES", IsNullable:=False, Form:=System.Xml.Schema.XmlSchemaForm.Unqualified), System.Xml.Serialization.XmlArrayItemAttribute("item", IsNullable:=False, Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)> ByRef E_T_VALUES As RSZX_CHAVLKEYTEXTTable, <System.Xml.Serialization.XmlArrayAttribute("I_T_ATTRINM", IsNullable:=False, Form:=System.Xml.Schema.XmlSchemaForm.Unqualified), System.Xml.Serialization.XmlArrayItemAttribute("item", IsNullable:=False, Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)> ByRef I_T_ATTRINM As RSZX_ATTRINMTable, <System.Xml.Serialization.XmlArrayAttribute("I_T_PARAMS", IsNullable:=False, Form:=System.Xml.Schema.XmlSchemaForm.Unqualified), System.Xml.Serialization.XmlArrayItemAttribute("item", IsNullable:=False, Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)> ByRef I_T_PARAMS As RSZX_IPAR_VAL_GETTable, <System.Xml.Serialization.XmlArrayAttribute("I_T_SELOPT", IsNullable:=False, Form:=System.Xml.Schema.XmlSchemaForm.Unqualified), System.Xml.Serialization.XmlArrayItemAttribute("item", IsNullable:=False, Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)> ByRef I_T_SELOPT As RSZX_SELOPTTable)
  
            Dim irfcfunction As Global.SAP.Middleware.Connector.IRfcFunction
  
            ' E_SUBRC is handed to the helper along with the function name. If the helper returns
            ' Nothing, nothing below runs, so the E_ tables keep whatever rows the caller passed
            ' in.
            irfcfunction = Nco3Support.CreateRfcFunction(mNCoDestination, "RSZ_X_VALUES_GET", E_SUBRC)
  
            ' Everything that touches the function object sits inside this guard, so a failed
            ' creation skips filling, invoking and reading results entirely.
            If Not irfcfunction Is Nothing Then
  
                ' Copies the caller's rows into the named import tables before invocation, each
                ' with the row type that matches the collection. The three calls are independent
                ' of each other, but all must finish before InvokeRfcFunction, since the remote
                ' call sees only what has been filled by then.
                Nco3Support.FillImportSapTable(irfcfunction, "I_T_ATTRINM", GetType(RSZX_ATTRINM), I_T_ATTRINM)
                Nco3Support.FillImportSapTable(irfcfunction, "I_T_PARAMS", GetType(RSZX_IPAR_VAL_GET), I_T_PARAMS)
                Nco3Support.FillImportSapTable(irfcfunction, "I_T_SELOPT", GetType(RSZX_SELOPT), I_T_SELOPT)
  
                ' Reading results only when the helper reports success keeps a failed call from
                ' producing partial output. The E_SUBRC reference is also given to the helper, so
                ' the check below sees whatever the helper left in it.
                If Nco3Support.InvokeRfcFunction(mNCoDestination, irfcfunction, E_SUBRC) Then
                    ' The exported code is read only while E_SUBRC is still 0. For example, if
                    ' E_SUBRC is 4 at this point, the remote value is not fetched and 4 is kept.
                    ' The result tables below are filled in either case, because they sit outside
                    ' this If.
                    If E_SUBRC = 0 Then
  
                        ' Option Strict On rules out implicit narrowing from the Object that
                        ' GetExportParameter returns, so the explicit CType to Integer is required
                        ' here.
                        E_SUBRC = CType(Nco3Support.GetExportParameter(irfcfunction, "E_SUBRC"), Integer)
                    End If
  
                    ' The parentheses around the ByRef argument make VB pass a temporary copy of
                    ' the reference. The helper therefore works on the caller's table object, and
                    ' rows reach the caller only by being written into that object. A different
                    ' object assigned by the helper would stay local.
                    Nco3Support.FillExportSapTable(irfcfunction, "E_T_ATRVALUES", GetType(RSZX_VALUES), (E_T_ATRVALUES), True)
                    Nco3Support.FillExportSapTable(irfcfunction, "E_T_PARAMS", GetType(RSZX_EPAR_VAL_GET), (E_T_PARAMS), True)
                    Nco3Support.FillExportSapTable(irfcfunction, "E_T_VALUES", GetType(RSZX_CHAVLKEYTEXT), (E_T_VALUES), True)
                End If
  
            End If
  
        End Sub
  
        ''' <summary>
        ''' Sends one parameter table and returns a status code plus six result tables. Five of them
        ''' share the RSZX_VARIABLES row type and one uses RSZX_EPAR_VAR_GET. Creation, invocation
        ''' and status handling follow RSZ_X_VALUES_GET exactly.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/RSZ_X_VARIABLES_GET", RequestNamespace:="urn:sap-com:document:sap:rfc:functions", RequestElementName:="RSZ_X_VARIABLES_GET", ResponseNamespace:="urn:sap-com:document:sap:rfc:functions", ResponseElementName:="RSZ_X_VARIABLES_GET.Response")> _
         Public Overridable Sub RSZ_X_VARIABLES_GET(<System.Xml.Serialization.XmlElementAttribute("E_SUBRC", IsNullable:=False, Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)> ByRef E_SUBRC As Integer, <System.Xml.Serialization.XmlArrayAttribute("E_T_DATEVARS", IsNullable:=False, Form:=System.Xml.Schema.XmlSchemaForm.Unqualified), System.Xml.Serialization.XmlArrayItemAttribute("item", IsNullable:=False, Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)> ByRef E_T_DATEVARS As RSZX_VARIABLESTable, <System.Xml.Serialization.XmlArrayAttribute("E_T_HIERVARS", IsNullable:=False, Form:=System.Xml.Schema.XmlSchemaForm.Unqualified), System.Xml.Serialization.XmlArrayItemAttribute("item", IsNullable:=False, Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)> ByRef E_T_HIERVARS As RSZX_VARIABLESTable, <System.Xml.Serialization.XmlArrayAttribute("E_T_HNODEVARS", IsNullable:=False, Form:=System.Xml.Schema.XmlSchemaForm.Unqualified), System.Xml.Serialization.XmlArrayItemAttribute("item", IsNullable:=False, Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)> ByRef E_T_HNODEVARS As RSZX_VARIABLESTable, <System.Xml.Serialization.XmlArrayAttribute("E_T_PARAMS", IsNullable:=False, Form:=System.Xml.Schema.XmlSchemaForm.Unqualified), System.Xml.Serialization.XmlArrayItemAttribute("item", IsNullable:=False, Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)> ByRef E_T_PARAMS As RSZX_EPAR_VAR_GETTable, <System.Xml.Serialization.XmlArrayAttribute("E_T_VALUEVARS", IsNullable:=False, Form:=System.Xml.Schema.XmlSchemaForm.Unqualified), System.Xml.Serialization.XmlArrayItemAttribute("item", IsNullable:=False, Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)> ByRef E_T_VALUEVARS As RSZX_VARIABLESTable, <System.Xml.Serialization.XmlArrayAttribute("E_T_VERSVARS", IsNullable:=False, Form:=System.Xml.Schema.XmlSchemaForm.Unqualified), System.Xml.Serialization.XmlArrayItemAttribute("item", IsNullable:=False, Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)> ByRef E_T_VERSVARS As RSZX_VARIABLESTable, <System.Xml.Serialization.XmlArrayAttribute("I_T_PARAMS", IsNullable:=False, Form:=System.Xml.Schema.XmlSchemaForm.Unqualified), System.Xml.Serialization.XmlArrayItemAttribute("item", IsNullable:=False, Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)> ByRef I_T_PARAMS As RSZX_IPAR_VAR_GETTable)
  
            Dim irfcfunction As Global.SAP.Middleware.Connector.IRfcFunction
  
            irfcfunction = Nco3Support.CreateRfcFunction(mNCoDestination, "RSZ_X_VARIABLES_GET", E_SUBRC)
  
            If Not irfcfunction Is Nothing Then
  
                ' This function takes only this one import table, so it is the only input that
                ' needs copying in before invocation.
                Nco3Support.FillImportSapTable(irfcfunction, "I_T_PARAMS", GetType(RSZX_IPAR_VAR_GET), I_T_PARAMS)
  
                ' Same gate as the other wrappers: the status and tables are read back only after
                ' the helper reports a successful invoke.
                If Nco3Support.InvokeRfcFunction(mNCoDestination, irfcfunction, E_SUBRC) Then
                    ' A nonzero E_SUBRC at this point is kept, and the exported code replaces it
                    ' only when it is still 0.
                    If E_SUBRC = 0 Then
  
                        E_SUBRC = CType(Nco3Support.GetExportParameter(irfcfunction, "E_SUBRC"), Integer)
                    End If
  
                    ' The date, hierarchy, hierarchy-node, value and version variable tables all
                    ' use RSZX_VARIABLES as their row type, so a change to that class affects all
                    ' five result collections at once.
                    Nco3Support.FillExportSapTable(irfcfunction, "E_T_DATEVARS", GetType(RSZX_VARIABLES), (E_T_DATEVARS), True)
                    Nco3Support.FillExportSapTable(irfcfunction, "E_T_HIERVARS", GetType(RSZX_VARIABLES), (E_T_HIERVARS), True)
                    Nco3Support.FillExportSapTable(irfcfunction, "E_T_HNODEVARS", GetType(RSZX_VARIABLES), (E_T_HNODEVARS), True)
                    ' E_T_PARAMS is the only export in this wrapper with a different row type.
                    ' Passing a mismatched GetType here would describe the wrong fields for these
                    ' rows.
                    Nco3Support.FillExportSapTable(irfcfunction, "E_T_PARAMS", GetType(RSZX_EPAR_VAR_GET), (E_T_PARAMS), True)
                    Nco3Support.FillExportSapTable(irfcfunction, "E_T_VALUEVARS", GetType(RSZX_VARIABLES), (E_T_VALUEVARS), True)
                    Nco3Support.FillExportSapTable(irfcfunction, "E_T_VERSVARS", GetType(RSZX_VARIABLES), (E_T_VERSVARS), True)
                End If
  
            End If
  
        End Sub
  
        ''' <summary>
        ''' Looks up usage for a single element. It takes four scalar string inputs by value and
        ''' returns a status code plus tree structure, usage-info and tree-content tables. Unlike
        ''' the other wrappers it has no import tables, so its inputs are written directly onto the
        ''' function object.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/RSZ_X_WHERE_USED_LIST_GET", RequestNamespace:="urn:sap-com:document:sap:rfc:functions", RequestElementName:="RSZ_X_WHERE_USED_LIST_GET", ResponseNamespace:="urn:sap-com:document:sap:rfc:functions", ResponseElementName:="RSZ_X_WHERE_USED_LIST_GET.Response")> _
         Public Overridable Sub RSZ_X_WHERE_USED_LIST_GET(<System.Xml.Serialization.XmlElementAttribute("I_ELTUID", IsNullable:=False, Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)> ByVal I_ELTUID As String, <System.Xml.Serialization.XmlElementAttribute("I_IS_APOLLO", IsNullable:=False, Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)> ByVal I_IS_APOLLO As String, <System.Xml.Serialization.XmlElementAttribute("I_IS_QUERY", IsNullable:=False, Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)> ByVal I_IS_QUERY As String, <System.Xml.Serialization.XmlElementAttribute("I_OBJVERS", IsNullable:=False, Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)> ByVal I_OBJVERS As String, <System.Xml.Serialization.XmlElementAttribute("E_SUBRC", IsNullable:=False, Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)> ByRef E_SUBRC As Integer, <System.Xml.Serialization.XmlArrayAttribute("E_T_TREESTRUCTURE", IsNullable:=False, Form:=System.Xml.Schema.XmlSchemaForm.Unqualified), System.Xml.Serialization.XmlArrayItemAttribute("item", IsNullable:=False, Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)> ByRef E_T_TREESTRUCTURE As RSZ_X_TREESTRUCTURETable, <System.Xml.Serialization.XmlArrayAttribute("E_T_WHERE_USED_INFO", IsNullable:=False, Form:=System.Xml.Schema.XmlSchemaForm.Unqualified), System.Xml.Serialization.XmlArrayItemAttribute("item", IsNullable:=False, Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)> ByRef E_T_WHERE_USED_INFO As RSZ_X_WHERE_USED_INFOTable, <System.Xml.Serialization.XmlArrayAttribute("E_T_WHERE_USED_LIST", IsNullable:=False, Form:=System.Xml.Schema.XmlSchemaForm.Unqualified), System.Xml.Serialization.XmlArrayItemAttribute("item", IsNullable:=False, Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)> ByRef E_T_WHERE_USED_LIST As RSZ_X_TREECONTENTTable)
  
            Dim irfcfunction As Global.SAP.Middleware.Connector.IRfcFunction
  
            ' As elsewhere, a Nothing result skips every later step and leaves the three output
            ' tables unchanged.
            irfcfunction = Nco3Support.CreateRfcFunction(mNCoDestination, "RSZ_X_WHERE_USED_LIST_GET", E_SUBRC)
  
            If Not irfcfunction Is Nothing Then
  
                ' Each scalar input is assigned by parameter name on the function object, so these
                ' four assignments need not follow the order of the method's parameter list. The
                ' strings are passed exactly as the caller supplied them, with no trimming or
                ' validation here.
                irfcfunction.SetValue("I_ELTUID", I_ELTUID)
                irfcfunction.SetValue("I_IS_QUERY", I_IS_QUERY)
                irfcfunction.SetValue("I_IS_APOLLO", I_IS_APOLLO)
                irfcfunction.SetValue("I_OBJVERS", I_OBJVERS)
  
                ' Only a successful invoke leads to reading E_SUBRC and the three tables below.
                If Nco3Support.InvokeRfcFunction(mNCoDestination, irfcfunction, E_SUBRC) Then
                    If E_SUBRC = 0 Then
  
                        ' The exported code is fetched only when E_SUBRC is still 0 after the
                        ' invoke, matching the other wrappers.
                        E_SUBRC = CType(Nco3Support.GetExportParameter(irfcfunction, "E_SUBRC"), Integer)
                    End If
  
                    ' Each export table is paired with its own row type. The tree-content rows go
                    ' into the E_T_WHERE_USED_LIST parameter even though its name differs from the
                    ' row class.
                    Nco3Support.FillExportSapTable(irfcfunction, "E_T_TREESTRUCTURE", GetType(RSZ_X_TREESTRUCTURE), (E_T_TREESTRUCTURE), True)
                    Nco3Support.FillExportSapTable(irfcfunction, "E_T_WHERE_USED_INFO", GetType(RSZ_X_WHERE_USED_INFO), (E_T_WHERE_USED_INFO), True)
                    Nco3Support.FillExportSapTable(irfcfunction, "E_T_WHERE_USED_LIST", GetType(RSZ_X_TREECONTENT), (E_T_WHERE_USED_LIST), True)
                End If
  
            End If
  
        End Sub
  
        ''' <summary>
        ''' Returns six scalar strings and one table describing the remote system. This wrapper has
        ''' no E_SUBRC parameter, so a caller cannot tell a failed create or invoke from an empty
        ''' reply, except that the ByRef strings keep their incoming values.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/SCSI_GET_SYSTEM_INFO", RequestNamespace:="urn:sap-com:document:sap:rfc:functions", RequestElementName:="SCSI_GET_SYSTEM_INFO", ResponseNamespace:="urn:sap-com:document:sap:rfc:functions", ResponseElementName:="SCSI_GET_SYSTEM_INFO.Response")> _
         Public Overridable Sub SCSI_GET_SYSTEM_INFO(<System.Xml.Serialization.XmlElementAttribute("EV_INST_NO", IsNullable:=False, Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)> ByRef EV_INST_NO As String, <System.Xml.Serialization.XmlElementAttribute("SY_DBSYS", IsNullable:=False, Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)> ByRef SY_DBSYS As String, <System.Xml.Serialization.XmlElementAttribute("SY_OPSYS", IsNullable:=False, Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)> ByRef SY_OPSYS As String, <System.Xml.Serialization.XmlElementAttribute("SY_SAPRL", IsNullable:=False, Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)> ByRef SY_SAPRL As String, <System.Xml.Serialization.XmlElementAttribute("SY_SYSID", IsNullable:=False, Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)> ByRef SY_SYSID As String, <System.Xml.Serialization.XmlElementAttribute("SY_UNAME", IsNullable:=False, Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)> ByRef SY_UNAME As String, <System.Xml.Serialization.XmlArrayAttribute("ET_CVERS", IsNullable:=False, Form:=System.Xml.Schema.XmlSchemaForm.Unqualified), System.Xml.Serialization.XmlArrayItemAttribute("item", IsNullable:=False, Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)> ByRef ET_CVERS As CVERSTable)
  
            Dim irfcfunction As Global.SAP.Middleware.Connector.IRfcFunction
  
            ' Calls the helper overload without a status argument, since there is no return code
            ' to report to.
            irfcfunction = Nco3Support.CreateRfcFunction(mNCoDestination, "SCSI_GET_SYSTEM_INFO")
  
            If Not irfcfunction Is Nothing Then
  
                ' If the invoke is not reported as successful, none of the six scalars or the
                ' table is touched.
                If Nco3Support.InvokeRfcFunction(mNCoDestination, irfcfunction) Then
  
                    ' CStr is required under Option Strict because GetExportParameter returns
                    ' Object. Each scalar is read independently by its export name.
                    EV_INST_NO = CStr(Nco3Support.GetExportParameter(irfcfunction, "EV_INST_NO"))
                    SY_DBSYS = CStr(Nco3Support.GetExportParameter(irfcfunction, "SY_DBSYS"))
                    SY_OPSYS = CStr(Nco3Support.GetExportParameter(irfcfunction, "SY_OPSYS"))
                    SY_SAPRL = CStr(Nco3Support.GetExportParameter(irfcfunction, "SY_SAPRL"))
                    SY_SYSID = CStr(Nco3Support.GetExportParameter(irfcfunction, "SY_SYSID"))
                    SY_UNAME = CStr(Nco3Support.GetExportParameter(irfcfunction, "SY_UNAME"))
  
                    ' Component rows are written into the caller's CVERSTable through the
                    ' parenthesized argument, so the caller has to supply the table object that
                    ' will receive them.
                    Nco3Support.FillExportSapTable(irfcfunction, "ET_CVERS", GetType(CVERS), (ET_CVERS), True)
  
                End If
  
            End If
  
        End Sub

    End Class
  
    ''' <summary>
    ''' Row type for the ET_CVERS export: four string fields, each exposed through a plain property.
    ''' All fields start as Nothing until they are filled.
    ''' </summary>
    Public Class CVERS

        Private _COMPONENT As String

        Private _RELEASE As String

        Private _EXTRELEASE As String

        Private _COMP_TYPE As String

        ''' <summary>
        ''' The explicit parameterless constructor lets XmlSerializer and CVERSTable.CreateNewRow
        ''' build empty rows before their fields are assigned.
        ''' </summary>
        Public Sub New()

        End Sub

        ''' <summary>
        ''' Getters and setters here pass values through unchanged, with no trimming, length checks
        ''' or conversion.
        ''' </summary>
        Public Property COMPONENT() As String
            Get
                Return Me._COMPONENT
            End Get
            Set(ByVal value As String)

                Me._COMPONENT = value
            End Set
        End Property

        Public Property RELEASE() As String
            Get
                Return Me._RELEASE
            End Get
            Set(ByVal value As String)

                Me._RELEASE = value
            End Set
        End Property

        Public Property EXTRELEASE() As String
            Get
                Return Me._EXTRELEASE
            End Get
            Set(ByVal value As String)

                Me._EXTRELEASE = value
            End Set
        End Property

        Public Property COMP_TYPE() As String
            Get
                Return Me._COMP_TYPE
            End Get
            Set(ByVal value As String)

                Me._COMP_TYPE = value
            End Set
        End Property
    End Class

    ''' <summary>
    ''' Typed collection of CVERS rows over the List inherited from BExTable. The members below add
    ''' CVERS-typed signatures around that list.
    ''' </summary>
    Public Class CVERSTable
        Inherits BExTable

        Public Sub New()

        End Sub

        ''' <summary>
        ''' Returns the same row type that SCSI_GET_SYSTEM_INFO passes alongside a table of this
        ''' kind, so code holding only the table can discover what its rows are.
        ''' </summary>
        Public Function GetElementType() As System.Type
            Return GetType(CVERS)
        End Function

        ''' <summary>
        ''' Each call returns a new, empty CVERS. Rows are not shared or cached, and the result is
        ''' typed Object.
        ''' </summary>
        Public Function CreateNewRow() As Object
            Return New CVERS()
        End Function

        ''' <summary>
        ''' This is the default property, so table(i) reads or writes the zero-based row at i. The
        ''' getter's CType throws InvalidCastException if the inherited List holds an object that is
        ''' not a CVERS.
        ''' </summary>
        Default Public Property Item(ByVal index As Integer) As CVERS
            Get
                Return CType(Me.List(index), CVERS)
            End Get
            Set(ByVal value As CVERS)
                Me.List(index) = value
            End Set
        End Property

        ''' <summary>
        ''' These list members have no access modifier, so VB makes them Public. Add returns the
        ''' index the new row received in the underlying list.
        ''' </summary>
        Function Add(ByVal value As CVERS) As Integer
            Return MyBase.List.Add(value)
        End Function

        ''' <summary>
        ''' Inserting at index shifts the row previously at that position and every later row up by
        ''' one.
        ''' </summary>
        Sub Insert(ByVal index As Integer, ByVal value As CVERS)

            MyBase.List.Insert(index, value)
        End Sub

        ''' <summary>
        ''' Returns the zero-based position of this exact row object, or -1 if the list does not
        ''' contain it.
        ''' </summary>
        Function IndexOf(ByVal value As CVERS) As Integer
            Return MyBase.List.IndexOf(value)
        End Function

        ''' <summary>
        ''' Matching uses Equals, which CVERS does not override. The test is therefore by reference:
        ''' a different CVERS with identical field values does not count as contained.
        ''' </summary>
        Function Contains(ByVal value As CVERS) As Boolean
            Return MyBase.List.Contains(value)
        End Function

        ''' <summary>
        ''' Like Contains, this finds rows by object identity, so only the very instance that was
        ''' added can be removed this way.
        ''' </summary>
        Sub Remove(ByVal value As CVERS)
            MyBase.List.Remove(value)
        End Sub

        ''' <summary>
        ''' Copies every row into the array starting at the given index, so the array needs room for
        ''' Count elements from that position.
        ''' </summary>
        Sub CopyTo(ByVal array() As CVERS, ByVal index As Integer)
            MyBase.List.CopyTo(array, index)
        End Sub

    End Class

  
    ''' <summary>
    ''' Marked Serializable, unlike CVERS, so runtime serializers that check for this attribute
    ''' accept it. Its single string field starts as Nothing.
    ''' </summary>
    <System.Serializable()> _
    Public Class HTMLLINE

        Private _TDLINE As String

        Public Sub New()

        End Sub

        Public Property TDLINE() As String
            Get
                Return Me._TDLINE
            End Get
            Set(ByVal value As String)

                Me._TDLINE = value
            End Set
        End Property
    End Class

    ''' <summary>
    ''' Typed table for HTMLLINE rows.
    ''' </summary>
    <System.Serializable()> _
    Public Class HTMLLINETable
        Inherits BExTable

        Public Sub New()

        End Sub

        ''' <summary>
        ''' Reports HTMLLINE as the row type of this table and is the typed counterpart of
        ''' CreateNewRow below.
        ''' </summary>
        Public Function GetElementType() As System.Type
            Return GetType(HTMLLINE)
        End Function

        ''' <summary>
        ''' Returns a fresh HTMLLINE with TDLINE still Nothing.
        ''' </summary>
        Public Function CreateNewRow() As Object
            Return New HTMLLINE()
        End Function

        ''' <summary>
        ''' Default indexed access casts from the inherited List, so a row of any other type stored
        ''' there makes the getter throw InvalidCastException.
        ''' </summary>
        Default Public Property Item(ByVal index As Integer) As HTMLLINE
            Get
                Return CType(Me.List(index), HTMLLINE)
            End Get
            Set(ByVal value As HTMLLINE)
                Me.List(index) = value
            End Set
        End Property

        ''' <summary>
        ''' Add, Insert, IndexOf, Contains, Remove and CopyTo forward to the base list unchanged.
        ''' Lookups compare by reference, because HTMLLINE does not override Equals.
        ''' </summary>
        Function Add(ByVal value As HTMLLINE) As Integer
            Return MyBase.List.Add(value)
        End Function

        Sub Insert(ByVal index As Integer, ByVal value As HTMLLINE)

            MyBase.List.Insert(index, value)
        End Sub

        Function IndexOf(ByVal value As HTMLLINE) As Integer
            Return MyBase.List.IndexOf(value)
        End Function

        Function Contains(ByVal value As HTMLLINE) As Boolean
            Return MyBase.List.Contains(value)
        End Function

        Sub Remove(ByVal value As HTMLLINE)
            MyBase.List.Remove(value)
        End Sub

        Sub CopyTo(ByVal array() As HTMLLINE, ByVal index As Integer)
            MyBase.List.CopyTo(array, index)
        End Sub

    End Class

  
    ''' <summary>
    ''' Row class made of thirteen string fields and two Integer fields. None of its setters
    ''' validate or convert the values they receive.
    ''' </summary>
    Public Class RRX_ATR

        Private _IOBJNM As String

        Private _ATTRINM As String

        Private _ATTRITXT As String

        Private _POSIT As String

        Private _HIDDEN As String

        Private _IOBJPRSNT As String

        ''' <summary>
        ''' FLAT_POSIT and FLAT_S_POSIT are Integers, so an unset value reads as 0 and cannot be
        ''' told apart from an explicit 0. The string fields read as Nothing until they are
        ''' assigned.
        ''' </summary>
        Private _FLAT_POSIT As Integer

        Private _FLAT_S_POSIT As Integer

        Private _FLAT_S_TYP As String

        Private _FLAT_S_DIR As String

        Private _ELTUID As String

        Private _MA_ACTIVE As String

        Private _MA_POSIT As String

        Private _MA_IOBJPRSNT As String

        Private _AUTHRELFL As String

        Public Sub New()

        End Sub

        Public Property IOBJNM() As String
            Get
                Return Me._IOBJNM
            End Get
            Set(ByVal value As String)

                Me._IOBJNM = value
            End Set
        End Property

        Public Property ATTRINM() As String
            Get
                Return Me._ATTRINM
            End Get
            Set(ByVal value As String)

                Me._ATTRINM = value
            End Set
        End Property

        Public Property ATTRITXT() As String
            Get
                Return Me._ATTRITXT
            End Get
            Set(ByVal value As String)

                Me._ATTRITXT = value
            End Set
        End Property

        Public Property POSIT() As String
            Get
                Return Me._POSIT
            End Get
            Set(ByVal value As String)

                Me._POSIT = value
            End Set
        End Property

        Public Property HIDDEN() As String
            Get
                Return Me._HIDDEN
            End Get
            Set(ByVal value As String)

                Me._HIDDEN = value
            End Set
        End Property

        Public Property IOBJPRSNT() As String
            Get
                Return Me._IOBJPRSNT
            End Get
            Set(ByVal value As String)

                Me._IOBJPRSNT = value
            End Set
        End Property

        Public Property FLAT_POSIT() As Integer
            Get
                Return Me._FLAT_POSIT
            End Get
            Set(ByVal value As Integer)

                Me._FLAT_POSIT = value
            End Set
        End Property

        Public Property FLAT_S_POSIT() As Integer
            Get
                Return Me._FLAT_S_POSIT
            End Get
            Set(ByVal value As Integer)

                Me._FLAT_S_POSIT = value
            End Set
        End Property

        Public Property FLAT_S_TYP() As String
            Get
                Return Me._FLAT_S_TYP
            End Get
            Set(ByVal value As String)

                Me._FLAT_S_TYP = value
            End Set
        End Property

        Public Property FLAT_S_DIR() As String
            Get
                Return Me._FLAT_S_DIR
            End Get
            Set(ByVal value As String)

                Me._FLAT_S_DIR = value
            End Set
        End Property

        Public Property ELTUID() As String
            Get
                Return Me._ELTUID
            End Get
            Set(ByVal value As String)

                Me._ELTUID = value
            End Set
        End Property

        Public Property MA_ACTIVE() As String
            Get
                Return Me._MA_ACTIVE
            End Get
            Set(ByVal value As String)

                Me._MA_ACTIVE = value
            End Set
        End Property

        Public Property MA_POSIT() As String
            Get
                Return Me._MA_POSIT
            End Get
            Set(ByVal value As String)

                Me._MA_POSIT = value
            End Set
        End Property

        Public Property MA_IOBJPRSNT() As String
            Get
                Return Me._MA_IOBJPRSNT
            End Get
            Set(ByVal value As String)

                Me._MA_IOBJPRSNT = value
            End Set
        End Property

        Public Property AUTHRELFL() As String
            Get
                Return Me._AUTHRELFL
            End Get
            Set(ByVal value As String)

                Me._AUTHRELFL = value
            End Set
        End Property
    End Class

    ''' <summary>
    ''' Typed table of RRX_ATR rows built on BExTable, with the same member set as the other table
    ''' classes in this namespace.
    ''' </summary>
    Public Class RRX_ATRTable
        Inherits BExTable

        Public Sub New()

        End Sub

        ''' <summary>
        ''' Returns RRX_ATR, and CreateNewRow below builds empty instances of that same type.
        ''' </summary>
        Public Function GetElementType() As System.Type
            Return GetType(RRX_ATR)
        End Function

        Public Function CreateNewRow() As Object
            Return New RRX_ATR()
        End Function

        ''' <summary>
        ''' The cast in the getter means a foreign object placed in the inherited List surfaces here
        ''' as an InvalidCastException, not as a Nothing result.
        ''' </summary>
        Default Public Property Item(ByVal index As Integer) As RRX_ATR
            Get
                Return CType(Me.List(index), RRX_ATR)
            End Get
            Set(ByVal value As RRX_ATR)
                Me.List(index) = value
            End Set
        End Property

        Function Add(ByVal value As RRX_ATR) As Integer
            Return MyBase.List.Add(value)
        End Function

        Sub Insert(ByVal index As Integer, ByVal value As RRX_ATR)

            MyBase.List.Insert(index, value)
        End Sub

        ''' <summary>
        ''' Because RRX_ATR does not override Equals, IndexOf, Contains and Remove match only the
        ''' same instance. A copy with equal fields gives -1, False or no removal.
        ''' </summary>
        Function IndexOf(ByVal value As RRX_ATR) As Integer
            Return MyBase.List.IndexOf(value)
        End Function

        Function Contains(ByVal value As RRX_ATR) As Boolean
            Return MyBase.List.Contains(value)
        End Function

        Sub Remove(ByVal value As RRX_ATR)
            MyBase.List.Remove(value)
        End Sub

        Sub CopyTo(ByVal array() As RRX_ATR, ByVal index As Integer)
            MyBase.List.CopyTo(array, index)
        End Sub

    End Class

  
    ''' <summary>
    ''' Serializable row class of eleven string fields plus the two Integer position fields
    ''' FLAT_POSIT and FLAT_S_POSIT, which default to 0.
    ''' </summary>
    <System.Serializable()> _
    Public Class RRX_CEL

        ''' <summary>
        ''' ELTUID1 and ELTUID2 are independent strings. Nothing in this class keeps them consistent
        ''' with each other.
        ''' </summary>
        Private _ELTUID1 As String

        Private _ELTUID2 As String

        Private _NUM_SCALE As String

        Private _NUM_PREC As String

        Private _EMPHASIS As String

        Private _PLEVEL As String

        Private _CUMUL As String

        Private _LAGGR As String

        Private _NSUBR As String

        ''' <summary>
        ''' An unset FLAT_POSIT or FLAT_S_POSIT reads 0, the same default that RRX_ATR has for its
        ''' fields of the same names.
        ''' </summary>
        Private _FLAT_POSIT As Integer

        Private _FLAT_S_POSIT As Integer

        Private _FLAT_S_TYP As String

        Private _FLAT_S_DIR As String

        Public Sub New()

        End Sub

        Public Property ELTUID1() As String
            Get
                Return Me._ELTUID1
            End Get
            Set(ByVal value As String)

                Me._ELTUID1 = value
            End Set
        End Property

        Public Property ELTUID2() As String
            Get
                Return Me._ELTUID2
            End Get
            Set(ByVal value As String)

                Me._ELTUID2 = value
            End Set
        End Property

        Public Property NUM_SCALE() As String
            Get
                Return Me._NUM_SCALE
            End Get
            Set(ByVal value As String)

                Me._NUM_SCALE = value
            End Set
        End Property

        Public Property NUM_PREC() As String
            Get
                Return Me._NUM_PREC
            End Get
            Set(ByVal value As String)

                Me._NUM_PREC = value
            End Set
        End Property

        Public Property EMPHASIS() As String
            Get
                Return Me._EMPHASIS
            End Get
            Set(ByVal value As String)

                Me._EMPHASIS = value
            End Set
        End Property

        Public Property PLEVEL() As String
            Get
                Return Me._PLEVEL
            End Get
            Set(ByVal value As String)

                Me._PLEVEL = value
            End Set
        End Property

        Public Property CUMUL() As String
            Get
                Return Me._CUMUL
            End Get
            Set(ByVal value As String)

                Me._CUMUL = value
            End Set
        End Property

        Public Property LAGGR() As String
            Get
                Return Me._LAGGR
            End Get
            Set(ByVal value As String)

                Me._LAGGR = value
            End Set
        End Property

        Public Property NSUBR() As String
            Get
                Return Me._NSUBR
            End Get
            Set(ByVal value As String)

                Me._NSUBR = value
            End Set
        End Property

        Public Property FLAT_POSIT() As Integer
            Get
                Return Me._FLAT_POSIT
            End Get
            Set(ByVal value As Integer)

                Me._FLAT_POSIT = value
            End Set
        End Property

        Public Property FLAT_S_POSIT() As Integer
            Get
                Return Me._FLAT_S_POSIT
            End Get
            Set(ByVal value As Integer)

                Me._FLAT_S_POSIT = value
            End Set
        End Property

        Public Property FLAT_S_TYP() As String
            Get
                Return Me._FLAT_S_TYP
            End Get
            Set(ByVal value As String)

                Me._FLAT_S_TYP = value
            End Set
        End Property

        Public Property FLAT_S_DIR() As String
            Get
                Return Me._FLAT_S_DIR
            End Get
            Set(ByVal value As String)

                Me._FLAT_S_DIR = value
            End Set
        End Property
    End Class

    ''' <summary>
    ''' Serializable typed table for RRX_CEL rows, matching the serializability of its row class.
    ''' </summary>
    <System.Serializable()> _
    Public Class RRX_CELTable
        Inherits BExTable

        Public Sub New()

        End Sub

        Public Function GetElementType() As System.Type
            Return GetType(RRX_CEL)
        End Function

        Public Function CreateNewRow() As Object
            Return New RRX_CEL()
        End Function

        ''' <summary>
        ''' Indexed read casts from the base list and indexed write replaces the row at that
        ''' position in place. Neither changes Count.
        ''' </summary>
        Default Public Property Item(ByVal index As Integer) As RRX_CEL
            Get
                Return CType(Me.List(index), RRX_CEL)
            End Get
            Set(ByVal value As RRX_CEL)
                Me.List(index) = value
            End Set
        End Property

        Function Add(ByVal value As RRX_CEL) As Integer
            Return MyBase.List.Add(value)
        End Function

        Sub Insert(ByVal index As Integer, ByVal value As RRX_CEL)

            MyBase.List.Insert(index, value)
        End Sub

        Function IndexOf(ByVal value As RRX_CEL) As Integer
            Return MyBase.List.IndexOf(value)
        End Function

        Function Contains(ByVal value As RRX_CEL) As Boolean
            Return MyBase.List.Contains(value)
        End Function

        Sub Remove(ByVal value As RRX_CEL)
            MyBase.List.Remove(value)
        End Sub

        Sub CopyTo(ByVal array() As RRX_CEL, ByVal index As Integer)
            MyBase.List.CopyTo(array, index)
        End Sub

    End Class

  
    ''' <summary>
    ''' Row class of twelve string properties with no Integer fields, so every unset value here
    ''' reads as Nothing.
    ''' </summary>
    Public Class RRX_CON

        Private _ELTUID As String

        Private _DESCRIPTION As String

        Private _ACTIVE As String

        Private _CONTYPE As String

        Private _EXCABSREL As String

        Private _IOBJNM As String

        Private _STATIC As String

        Private _EXC_NO_DISP_CELL As String

        Private _EXC_DISP_TUPLE As String

        Private _EXC_AFT_LISTCALC As String

        Private _COND_DISP_SUB_RESULTS As String

        Private _COND_DISP_OTHERS As String

        Public Sub New()

        End Sub

        Public Property ELTUID() As String
            Get
                Return Me._ELTUID
            End Get
            Set(ByVal value As String)

                Me._ELTUID = value
            End Set
        End Property

        Public Property DESCRIPTION() As String
            Get
                Return Me._DESCRIPTION
            End Get
            Set(ByVal value As String)

                Me._DESCRIPTION = value
            End Set
        End Property

        Public Property ACTIVE() As String
            Get
                Return Me._ACTIVE
            End Get
            Set(ByVal value As String)

                Me._ACTIVE = value
            End Set
        End Property

        Public Property CONTYPE() As String
            Get
                Return Me._CONTYPE
            End Get
            Set(ByVal value As String)

                Me._CONTYPE = value
            End Set
        End Property

        Public Property EXCABSREL() As String
            Get
                Return Me._EXCABSREL
            End Get
            Set(ByVal value As String)

                Me._EXCABSREL = value
            End Set
        End Property

        Public Property IOBJNM() As String
            Get
                Return Me._IOBJNM
            End Get
            Set(ByVal value As String)

                Me._IOBJNM = value
            End Set
        End Property

        ''' <summary>
        ''' STATIC is bracketed because Static is a VB keyword. The brackets let the property keep
        ''' the plain name STATIC while the backing field uses _STATIC.
        ''' </summary>
        Public Property [STATIC]() As String
            Get
                Return Me._STATIC
            End Get
            Set(ByVal value As String)

                Me._STATIC = value
            End Set
        End Property

        Public Property EXC_NO_DISP_CELL() As String
            Get
                Return Me._EXC_NO_DISP_CELL
            End Get
            Set(ByVal value As String)

                Me._EXC_NO_DISP_CELL = value
            End Set
        End Property

        Public Property EXC_DISP_TUPLE() As String
            Get
                Return Me._EXC_DISP_TUPLE
            End Get
            Set(ByVal value As String)

                Me._EXC_DISP_TUPLE = value
            End Set
        End Property

        Public Property EXC_AFT_LISTCALC() As String
            Get
                Return Me._EXC_AFT_LISTCALC
            End Get
            Set(ByVal value As String)

                Me._EXC_AFT_LISTCALC = value
            End Set
        End Property

        Public Property COND_DISP_SUB_RESULTS() As String
            Get
                Return Me._COND_DISP_SUB_RESULTS
            End Get
            Set(ByVal value As String)

                Me._COND_DISP_SUB_RESULTS = value
            End Set
        End Property

        Public Property COND_DISP_OTHERS() As String
            Get
                Return Me._COND_DISP_OTHERS
            End Get
            Set(ByVal value As String)

                Me._COND_DISP_OTHERS = value
            End Set
        End Property
    End Class

    ''' <summary>
    ''' Typed table for RRX_CON rows. It is not marked Serializable, unlike RRX_CELTable and
    ''' HTMLLINETable.
    ''' </summary>
    Public Class RRX_CONTable
        Inherits BExTable

        Public Sub New()

        End Sub

        Public Function GetElementType() As System.Type
            Return GetType(RRX_CON)
        End Function

        Public Function CreateNewRow() As Object
            Return New RRX_CON()
        End Function

        ''' <summary>
        ''' Default property: table(i) returns the RRX_CON at zero-based position i, casting from
        ''' the inherited List.
        ''' </summary>
        Default Public Property Item(ByVal index As Integer) As RRX_CON
            Get
                Return CType(Me.List(index), RRX_CON)
            End Get
            Set(ByVal value As RRX_CON)
                Me.List(index) = value
            End Set
        End Property

        Function Add(ByVal value As RRX_CON) As Integer
            Return MyBase.List.Add(value)
        End Function

        Sub Insert(ByVal index As Integer, ByVal value As RRX_CON)

            MyBase.List.Insert(index, value)
        End Sub

        Function IndexOf(ByVal value As RRX_CON) As Integer
            Return MyBase.List.IndexOf(value)
        End Function

        ''' <summary>
        ''' Returns True only for the same RRX_CON instance, because the row class keeps the default
        ''' reference equality.
        ''' </summary>
        Function Contains(ByVal value As RRX_CON) As Boolean
            Return MyBase.List.Contains(value)
        End Function

        Sub Remove(ByVal value As RRX_CON)
            MyBase.List.Remove(value)
        End Sub

        ''' <summary>
        ''' Copies rows into a typed RRX_CON array from the given start index, so the array must
        ''' have room for every row from that position on.
        ''' </summary>
        Sub CopyTo(ByVal array() As RRX_CON, ByVal index As Integer)
            MyBase.List.CopyTo(array, index)
        End Sub

    End Class

 
End Namespace
