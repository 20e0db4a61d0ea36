' Wraps a set of remote function modules as ordinary .NET methods. Each method creates a function
' object on the shared destination, copies its scalar and table inputs into it, invokes it, and on
' success copies the exports back into the ByRef arguments. The Nco3Support helpers carry every
' step of that round trip: CreateRfcFunction, then SetValue or FillImportSapTable for inputs, then
' InvokeRfcFunction, then GetExportParameter and FillExportSapTable for outputs. NCoDestination is
' the only state the methods share, so it must be assigned before any call. The SOAP and XML
' attributes give every method and parameter the same name as the remote parameter it carries.
Option Strict Off
Option Explicit On

Imports System.Web.Services
Imports System.Web.Services.Protocols
Imports SAP.Middleware.Connector
Imports System.Xml
Imports System.Xml.Serialization
Namespace com.sap.bi.et.Communication.RSR_XLS_RFC
    ''' <summary>
    ''' The binding attribute places every operation in the functions namespace that each request
    ''' and response element below repeats. Serializable marks the class for runtime serialization.
    ''' </summary>
    <System.Serializable(), _
     System.Web.Services.WebServiceBinding(Name:="dummy.Binding", [Namespace]:="urn:sap-com:document:sap:rfc:functions")> _
    Public Class BExGeneratedRSR_XLS_RFC
        ''' <summary>
        ''' This value differs from the E_T_MESSAGE table name the methods pass as a literal, so it
        ''' cannot stand in for that name.
        ''' </summary>
        Public Const X_Message As String = "X_MESSAGE"
        ''' <summary>
        ''' Every call is made against this destination. It stays Nothing until NCoDestination is
        ''' assigned, because the constructor sets nothing.
        ''' </summary>
        Private mNCoDestination As RfcDestination

        ''' <summary>
        ''' The property reads and writes mNCoDestination with no checks. Each method reads the
        ''' field afresh, so a new destination takes effect on the next call.
        ''' </summary>
        Public Property NCoDestination() As RfcDestination
            Get
                Return mNCoDestination
            End Get
            Set(ByVal Value As RfcDestination)
                mNCoDestination = Value
            End Set
        End Property

        ''' <summary>
        ''' The new object has no destination and becomes usable only after NCoDestination is set.
        ''' </summary>
        Public Sub New()
        End Sub

        ''' <summary>
        ''' Sends the I_T_DELTA and I_T_STATISTIC_INFO tables and, after a successful call, fills
        ''' E_T_Delta and E_T_Message from the exports. The helpers receive a literal 0 where the
        ''' other methods pass E_Subrc, so no return code reaches the caller. If the create or
        ''' invoke step does not succeed, the output tables are simply left as the caller passed
        ''' them. E_T_Delta is used only for output; the outgoing delta rows come from I_T_Delta.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/RSR_NET_BUFFER", RequestNamespace:="urn:sap-com:document:sap:rfc:functions", RequestElementName:="RSR_NET_BUFFER", ResponseNamespace:="urn:sap-com:document:sap:rfc:functions", ResponseElementName:="RSR_NET_BUFFER.Response")> _
        Public Overridable Sub Rsr_Net_Buffer(<XmlArray("E_T_DELTA", IsNullable:=False, Form:=Schema.XmlSchemaForm.Unqualified), XmlArrayItem("item", IsNullable:=False, Form:=Schema.XmlSchemaForm.Unqualified)> Byref E_T_Delta as RRS_NET_S_DELTATable,
                         <XmlArray("E_T_MESSAGE", IsNullable:=False, Form:=Schema.XmlSchemaForm.Unqualified), XmlArrayItem("item", IsNullable:=False, Form:=Schema.XmlSchemaForm.Unqualified)> Byref E_T_Message as BICS_PROV_T_MESSAGE,
                         <XmlArray("I_T_DELTA", IsNullable:=False, Form:=Schema.XmlSchemaForm.Unqualified), XmlArrayItem("item", IsNullable:=False, Form:=Schema.XmlSchemaForm.Unqualified)> Byref I_T_Delta as RRS_NET_S_DELTATable,
                         <XmlArray("I_T_STATISTIC_INFO", IsNullable:=False, Form:=Schema.XmlSchemaForm.Unqualified), XmlArrayItem("item", IsNullable:=False, Form:=Schema.XmlSchemaForm.Unqualified)> Byref I_T_Statistic_Info as RSSTA_S_EVENTINPUTTable)

            Dim fce As IRfcFunction
            ' Builds the function object by its remote name on the current destination. If the
            ' result is Nothing, the whole call is skipped and every ByRef argument stays
            ' unchanged.
            fce=Nco3Support.CreateRfcFunction(mNCoDestination,"RSR_NET_BUFFER", 0)
            If Not fce Is Nothing then
                ' All inputs must be placed before InvokeRfcFunction, because the function object
                ' is sent with whatever it holds at invoke time. The type passed with each table
                ' names the row structure of that table.
                Nco3Support.FillImportSapTable(fce, "I_T_DELTA", GetType(RRS_NET_S_DELTA), I_T_Delta)
                Nco3Support.FillImportSapTable(fce, "I_T_STATISTIC_INFO", GetType(RSSTA_S_EVENTINPUT), I_T_Statistic_Info) 

                ' Exports are copied only when InvokeRfcFunction returns True. On False, the
                ' output arguments keep whatever the caller passed in.
                If Nco3Support.InvokeRfcFunction(mNCoDestination, fce, 0, Nothing) Then
                    ' Each CType to CollectionBase needs the table class to derive from
                    ' CollectionBase, so every output table type here must keep that base class.
                    Nco3Support.FillExportSapTable(fce, "E_T_DELTA", GetType(RRS_NET_S_DELTA), CType(E_T_Delta, System.Collections.CollectionBase), True)
                    Nco3Support.FillExportSapTable(fce, "E_T_MESSAGE", GetType(BICS_PROV_MESSAGE), CType(E_T_Message, System.Collections.CollectionBase), True)
                end if
            end If
        End Sub

        ''' <summary>
        ''' Sends a string payload with its size, a statistics step flag and the raw input table. It
        ''' returns the output string, its size, a return code and three tables. E_T_Mime is both
        ''' sent before the call and read back after it, so it travels in both directions.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/RSR_NET_INTERFACE", RequestNamespace:="urn:sap-com:document:sap:rfc:functions", RequestElementName:="RSR_NET_INTERFACE", ResponseNamespace:="urn:sap-com:document:sap:rfc:functions", ResponseElementName:="RSR_NET_INTERFACE.Response")> _
        Public Overridable Sub Rsr_Net_Interface(<XmlElement("I_INPUT", IsNullable:=False, Form:=Schema.XmlSchemaForm.Unqualified)> Byval I_Input as String, 
                         <XmlElement("I_INPUT_SIZE", IsNullable:=False, Form:=Schema.XmlSchemaForm.Unqualified)> Byval I_Input_Size  as Int32, 
                         <XmlElement("I_STATISTIC_STEP_CLOSE", IsNullable:=False, Form:=Schema.XmlSchemaForm.Unqualified)> Byval I_Statistic_Step_Close as String, 
                         <XmlElement("E_OUTPUT", IsNullable:=False, Form:=Schema.XmlSchemaForm.Unqualified)> Byref E_Output as String, 
                         <XmlElement("E_OUTPUT_SIZE", IsNullable:=False, Form:=Schema.XmlSchemaForm.Unqualified)> Byref E_Output_Size  as Int32, 
                         <XmlElement("E_SUBRC", IsNullable:=False, Form:=Schema.XmlSchemaForm.Unqualified)> Byref E_Subrc  as Int32, 
                         <XmlArray("E_T_MESSAGE", IsNullable:=False, Form:=Schema.XmlSchemaForm.Unqualified), XmlArrayItem("item", IsNullable:=False, Form:=Schema.XmlSchemaForm.Unqualified)> Byref E_T_Message as BICS_PROV_T_MESSAGE, 
                         <XmlArray("E_T_MIME", IsNullable:=False, Form:=Schema.XmlSchemaForm.Unqualified), XmlArrayItem("item", IsNullable:=False, Form:=Schema.XmlSchemaForm.Unqualified)> Byref E_T_Mime as RSRWBSTORETable, 
                         <XmlArray("E_T_OUTPUT", IsNullable:=False, Form:=Schema.XmlSchemaForm.Unqualified), XmlArrayItem("item", IsNullable:=False, Form:=Schema.XmlSchemaForm.Unqualified)> Byref E_T_Output as RSR_XLS_RAWTable, 
                         <XmlArray("I_T_INPUT", IsNullable:=False, Form:=Schema.XmlSchemaForm.Unqualified), XmlArrayItem("item", IsNullable:=False, Form:=Schema.XmlSchemaForm.Unqualified)> Byref I_T_Input as RSR_XLS_RAWTable, 
                         <XmlArray("I_T_STATISTIC_INFO", IsNullable:=False, Form:=Schema.XmlSchemaForm.Unqualified), XmlArrayItem("item", IsNullable:=False, Form:=Schema.XmlSchemaForm.Unqualified)> Byref I_T_Statistic_Info as RSSTA_S_EVENTINPUTTable)

            Dim fce As IRfcFunction
            ' E_Subrc goes to CreateRfcFunction and InvokeRfcFunction in place of the literal 0
            ' used in Rsr_Net_Buffer. Whatever those helpers leave in it is the value tested after
            ' the call.
            fce=Nco3Support.CreateRfcFunction(mNCoDestination,"RSR_NET_INTERFACE", E_Subrc)
            If Not fce Is Nothing then
                ' Scalars are set directly on the function object under the remote parameter name.
                ' Unlike Rsr_Net_Resultset_Get_S, no presence check is made, so all three
                ' parameters must exist in the remote definition.
                fce.SetValue("I_INPUT", I_Input)
                fce.SetValue("I_INPUT_SIZE", I_Input_Size)
                fce.SetValue("I_STATISTIC_STEP_CLOSE", I_Statistic_Step_Close)
                Nco3Support.FillImportSapTable(fce, "I_T_INPUT", GetType(RSR_XLS_RAW), I_T_Input)
                Nco3Support.FillImportSapTable(fce, "I_T_STATISTIC_INFO", GetType(RSSTA_S_EVENTINPUT), I_T_Statistic_Info) 
                ' E_T_MIME is also filled as an import, so the caller's table goes out with the
                ' request. After the call, the same argument is handed to FillExportSapTable.
                Nco3Support.FillImportSapTable(fce, "E_T_MIME", GetType(RSRWBSTORE), E_T_Mime) 

                If Nco3Support.InvokeRfcFunction(mNCoDestination, fce, E_Subrc, Nothing) Then
                    ' The output string and its size are read before E_SUBRC, so they are taken
                    ' even when the remote return code is nonzero. Option Strict Off allows the
                    ' helper's result to be assigned to String and Int32 without explicit casts.
                    E_Output = Nco3Support.GetExportParameter(fce, "E_OUTPUT")
                    E_Output_Size = Nco3Support.GetExportParameter(fce, "E_OUTPUT_SIZE")
                    ' If E_Subrc is still 0 here, it is replaced by the remote E_SUBRC; a remote 4
                    ' reaches the caller as 4. If E_Subrc is already nonzero, for example 8 from
                    ' the caller or from the helpers it was handed to, the remote value is not
                    ' read and 8 stays. A nonzero local code therefore wins over the remote one.
                    IF E_Subrc = 0 Then
                        E_Subrc = Nco3Support.GetExportParameter(fce, "E_SUBRC")
                    End If

                    ' The tables are read whatever the return code, so message rows that go with a
                    ' nonzero E_Subrc still reach the caller.
                    Nco3Support.FillExportSapTable(fce, "E_T_MESSAGE", GetType(BICS_PROV_MESSAGE), CType(E_T_Message, System.Collections.CollectionBase), True)
                    Nco3Support.FillExportSapTable(fce, "E_T_MIME", GetType(RSRWBSTORE), CType(E_T_Mime, System.Collections.CollectionBase), True)
                    Nco3Support.FillExportSapTable(fce, "E_T_OUTPUT", GetType(RSR_XLS_RAW), CType(E_T_Output, System.Collections.CollectionBase), True)
                end if
            end If
        End Sub

        ''' <summary>
        ''' Sends the object name, the object type and the I_CREATE_TICKET flag, and returns E_Url.
        ''' No return code is exposed because 0 is passed to the helpers. If the create or invoke
        ''' step does not succeed, E_Url keeps the value the caller supplied.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/RSR_NET_LAUNCH_URL_GET", RequestNamespace:="urn:sap-com:document:sap:rfc:functions", RequestElementName:="RSR_NET_LAUNCH_URL_GET", ResponseNamespace:="urn:sap-com:document:sap:rfc:functions", ResponseElementName:="RSR_NET_LAUNCH_URL_GET.Response")> _
        Public Overridable Sub Rsr_Net_Launch_Url_Get(<XmlElement("I_CREATE_TICKET", IsNullable:=False, Form:=Schema.XmlSchemaForm.Unqualified)> Byval I_Create_Ticket as String, 
                         <XmlElement("I_OBJNM", IsNullable:=False, Form:=Schema.XmlSchemaForm.Unqualified)> Byval I_Objnm as String, 
                         <XmlElement("I_OBJTYPE", IsNullable:=False, Form:=Schema.XmlSchemaForm.Unqualified)> Byval I_Objtype as String, 
                         <XmlElement("E_URL", IsNullable:=False, Form:=Schema.XmlSchemaForm.Unqualified)> Byref E_Url as String)

            Dim fce As IRfcFunction
            ' As in Rsr_Net_Buffer, a literal 0 takes the place of a return code variable.
            fce=Nco3Support.CreateRfcFunction(mNCoDestination,"RSR_NET_LAUNCH_URL_GET", 0)
            If Not fce Is Nothing then
                ' All three inputs are strings set exactly as given, and this call involves no
                ' table parameters.
                fce.SetValue("I_CREATE_TICKET", I_Create_Ticket)
                fce.SetValue("I_OBJNM", I_Objnm)
                fce.SetValue("I_OBJTYPE", I_Objtype)

                If Nco3Support.InvokeRfcFunction(mNCoDestination, fce, 0, Nothing) Then
                    ' E_Url is assigned only here. A caller can detect that no export was read by
                    ' passing a known value in and comparing it after the call.
                    E_Url = Nco3Support.GetExportParameter(fce, "E_URL")
                end if
            end If
        End Sub

        ''' <summary>
        ''' Sends the application and data provider names with the statistics table. It returns
        ''' three Int32 exports (E_EDITABLE, E_MAX_X, E_MAX_Y), a return code and six tables. Unlike
        ''' Rsr_Net_Resultset_Get_S, it sends no I_WITHBUFFER flag and returns neither E_T_DELTA nor
        ''' the split grid tables.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/RSR_NET_RESULTSET_GET", RequestNamespace:="urn:sap-com:document:sap:rfc:functions", RequestElementName:="RSR_NET_RESULTSET_GET", ResponseNamespace:="urn:sap-com:document:sap:rfc:functions", ResponseElementName:="RSR_NET_RESULTSET_GET.Response")> _
        Public Overridable Sub Rsr_Net_Resultset_Get(<XmlElement("I_APPLICATION", IsNullable:=False, Form:=Schema.XmlSchemaForm.Unqualified)> Byval I_Application as String, 
                         <XmlElement("I_DATAPROVIDERNM", IsNullable:=False, Form:=Schema.XmlSchemaForm.Unqualified)> Byval I_Dataprovidernm as String, 
                         <XmlElement("E_EDITABLE", IsNullable:=False, Form:=Schema.XmlSchemaForm.Unqualified)> Byref E_Editable  as Int32, 
                         <XmlElement("E_MAX_X", IsNullable:=False, Form:=Schema.XmlSchemaForm.Unqualified)> Byref E_Max_X  as Int32, 
                         <XmlElement("E_MAX_Y", IsNullable:=False, Form:=Schema.XmlSchemaForm.Unqualified)> Byref E_Max_Y  as Int32, 
                         <XmlElement("E_SUBRC", IsNullable:=False, Form:=Schema.XmlSchemaForm.Unqualified)> Byref E_Subrc  as Int32, 
                         <XmlArray("E_T_GRID", IsNullable:=False, Form:=Schema.XmlSchemaForm.Unqualified), XmlArrayItem("item", IsNullable:=False, Form:=Schema.XmlSchemaForm.Unqualified)> Byref E_T_Grid as RRX_XLS_GRIDTable, 
                         <XmlArray("E_T_MESSAGE", IsNullable:=False, Form:=Schema.XmlSchemaForm.Unqualified), XmlArrayItem("item", IsNullable:=False, Form:=Schema.XmlSchemaForm.Unqualified)> Byref E_T_Message as BICS_PROV_T_MESSAGE, 
                         <XmlArray("E_T_RANGES", IsNullable:=False, Form:=Schema.XmlSchemaForm.Unqualified), XmlArrayItem("item", IsNullable:=False, Form:=Schema.XmlSchemaForm.Unqualified)> Byref E_T_Ranges as RRX_RANGESTable, 
                         <XmlArray("E_T_SYMBOLS", IsNullable:=False, Form:=Schema.XmlSchemaForm.Unqualified), XmlArrayItem("item", IsNullable:=False, Form:=Schema.XmlSchemaForm.Unqualified)> Byref E_T_Symbols as RSR_XLS_SYMBOLSTable, 
                         <XmlArray("E_T_TEXT", IsNullable:=False, Form:=Schema.XmlSchemaForm.Unqualified), XmlArrayItem("item", IsNullable:=False, Form:=Schema.XmlSchemaForm.Unqualified)> Byref E_T_Text as RRX_TEXTTable, 
                         <XmlArray("E_T_TXT_ELEMENTS", IsNullable:=False, Form:=Schema.XmlSchemaForm.Unqualified), XmlArrayItem("item", IsNullable:=False, Form:=Schema.XmlSchemaForm.Unqualified)> Byref E_T_Txt_Elements as RRX_TXT_SYMBOLSTable, 
                         <XmlArray("I_T_STATISTIC_INFO", IsNullable:=False, Form:=Schema.XmlSchemaForm.Unqualified), XmlArrayItem("item", IsNullable:=False, Form:=Schema.XmlSchemaForm.Unqualified)> Byref I_T_Statistic_Info as RSSTA_S_EVENTINPUTTable)

            Dim fce As IRfcFunction
            ' If CreateRfcFunction returns Nothing, E_Subrc holds whatever that call left in it
            ' and every other output stays untouched.
            fce=Nco3Support.CreateRfcFunction(mNCoDestination,"RSR_NET_RESULTSET_GET", E_Subrc)
            If Not fce Is Nothing then
                fce.SetValue("I_APPLICATION", I_Application)
                fce.SetValue("I_DATAPROVIDERNM", I_Dataprovidernm)
                ' The statistics table is the only table input; every other table in this method
                ' is used only for output.
                Nco3Support.FillImportSapTable(fce, "I_T_STATISTIC_INFO", GetType(RSSTA_S_EVENTINPUT), I_T_Statistic_Info) 

                If Nco3Support.InvokeRfcFunction(mNCoDestination, fce, E_Subrc, Nothing) Then
                    ' The three Int32 exports depend on Option Strict Off to convert the helper's
                    ' result implicitly.
                    E_Editable = Nco3Support.GetExportParameter(fce, "E_EDITABLE")
                    E_Max_X = Nco3Support.GetExportParameter(fce, "E_MAX_X")
                    E_Max_Y = Nco3Support.GetExportParameter(fce, "E_MAX_Y")
                    ' The same keep-nonzero rule as in Rsr_Net_Interface applies: the remote
                    ' E_SUBRC is read only while E_Subrc is still 0.
                    IF E_Subrc = 0 Then
                        E_Subrc = Nco3Support.GetExportParameter(fce, "E_SUBRC")
                    End If

                    ' These tables use the single-provider row types. Rsr_Net_Resultset_Get_Mass
                    ' uses different row types under the same export names, so table objects
                    ' cannot be shared between the two methods.
                    Nco3Support.FillExportSapTable(fce, "E_T_GRID", GetType(RRX_XLS_GRID), CType(E_T_Grid, System.Collections.CollectionBase), True)
                    Nco3Support.FillExportSapTable(fce, "E_T_MESSAGE", GetType(BICS_PROV_MESSAGE), CType(E_T_Message, System.Collections.CollectionBase), True)
                    Nco3Support.FillExportSapTable(fce, "E_T_RANGES", GetType(RRX_RANGES), CType(E_T_Ranges, System.Collections.CollectionBase), True)
                    Nco3Support.FillExportSapTable(fce, "E_T_SYMBOLS", GetType(RSR_XLS_SYMBOLS), CType(E_T_Symbols, System.Collections.CollectionBase), True)
                    Nco3Support.FillExportSapTable(fce, "E_T_TEXT", GetType(RRX_TEXT), CType(E_T_Text, System.Collections.CollectionBase), True)
                    Nco3Support.FillExportSapTable(fce, "E_T_TXT_ELEMENTS", GetType(RRX_TXT_SYMBOLS), CType(E_T_Txt_Elements, System.Collections.CollectionBase), True)
                end if
            end If
        End Sub

        ''' <summary>
        ''' Serves several data providers in one call. C_T_Dataproviders is sent as an import and
        ''' read back as an export, so the caller's list goes out and the same argument is then
        ''' passed to FillExportSapTable. I_APPLICATION is the only scalar input and E_SUBRC the
        ''' only scalar export, so no size or editability values are returned.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/RSR_NET_RESULTSET_GET_MASS", RequestNamespace:="urn:sap-com:document:sap:rfc:functions", RequestElementName:="RSR_NET_RESULTSET_GET_MASS", ResponseNamespace:="urn:sap-com:document:sap:rfc:functions", ResponseElementName:="RSR_NET_RESULTSET_GET_MASS.Response")> _
        Public Overridable Sub Rsr_Net_Resultset_Get_Mass(<XmlElement("I_APPLICATION", IsNullable:=False, Form:=Schema.XmlSchemaForm.Unqualified)> Byval I_Application as String, 
                         <XmlElement("E_SUBRC", IsNullable:=False, Form:=Schema.XmlSchemaForm.Unqualified)> Byref E_Subrc  as Int32, 
                         <XmlArray("C_T_DATAPROVIDERS", IsNullable:=False, Form:=Schema.XmlSchemaForm.Unqualified), XmlArrayItem("item", IsNullable:=False, Form:=Schema.XmlSchemaForm.Unqualified)> Byref C_T_Dataproviders as RSR_NET_S_DPTable, 
                         <XmlArray("E_T_DELTA", IsNullable:=False, Form:=Schema.XmlSchemaForm.Unqualified), XmlArrayItem("item", IsNullable:=False, Form:=Schema.XmlSchemaForm.Unqualified)> Byref E_T_Delta as RRS_NET_S_DELTATable, 
                         <XmlArray("E_T_GRID_CHA", IsNullable:=False, Form:=Schema.XmlSchemaForm.Unqualified), XmlArrayItem("item", IsNullable:=False, Form:=Schema.XmlSchemaForm.Unqualified)> Byref E_T_Grid_Cha as RSR_NET_GRID_CHA_MASSTable, 
                         <XmlArray("E_T_GRID_CHAVL", IsNullable:=False, Form:=Schema.XmlSchemaForm.Unqualified), XmlArrayItem("item", IsNullable:=False, Form:=Schema.XmlSchemaForm.Unqualified)> Byref E_T_Grid_Chavl as RSR_NET_GRID_CHAVL_MASSTable, 
                         <XmlArray("E_T_GRID_DATA", IsNullable:=False, Form:=Schema.XmlSchemaForm.Unqualified), XmlArrayItem("item", IsNullable:=False, Form:=Schema.XmlSchemaForm.Unqualified)> Byref E_T_Grid_Data as RSR_NET_GRID_DATA_MASSTable, 
                         <XmlArray("E_T_GRID_ERROR", IsNullable:=False, Form:=Schema.XmlSchemaForm.Unqualified), XmlArrayItem("item", IsNullable:=False, Form:=Schema.XmlSchemaForm.Unqualified)> Byref E_T_Grid_Error as RSR_NET_GRID_ERROR_MASSTable, 
                         <XmlArray("E_T_GRID_FORMAT", IsNullable:=False, Form:=Schema.XmlSchemaForm.Unqualified), XmlArrayItem("item", IsNullable:=False, Form:=Schema.XmlSchemaForm.Unqualified)> Byref E_T_Grid_Format as RSR_NET_GRID_FORMAT_MASSTable, 
                         <XmlArray("E_T_MESSAGE", IsNullable:=False, Form:=Schema.XmlSchemaForm.Unqualified), XmlArrayItem("item", IsNullable:=False, Form:=Schema.XmlSchemaForm.Unqualified)> Byref E_T_Message as BICS_PROV_T_MESSAGE, 
                         <XmlArray("E_T_RANGES", IsNullable:=False, Form:=Schema.XmlSchemaForm.Unqualified), XmlArrayItem("item", IsNullable:=False, Form:=Schema.XmlSchemaForm.Unqualified)> Byref E_T_Ranges as RRX_RANGES_MASSTable, 
                         <XmlArray("E_T_SYMBOLS", IsNullable:=False, Form:=Schema.XmlSchemaForm.Unqualified), XmlArrayItem("item", IsNullable:=False, Form:=Schema.XmlSchemaForm.Unqualified)> Byref E_T_Symbols as RSR_XLS_SYMBOLS_MASSTable, 
                         <XmlArray("E_T_TEXT", IsNullable:=False, Form:=Schema.XmlSchemaForm.Unqualified), XmlArrayItem("item", IsNullable:=False, Form:=Schema.XmlSchemaForm.Unqualified)> Byref E_T_Text as RRX_TEXT_MASSTable, 
                         <XmlArray("E_T_TXT_ELEMENTS", IsNullable:=False, Form:=Schema.XmlSchemaForm.Unqualified), XmlArrayItem("item", IsNullable:=False, Form:=Schema.XmlSchemaForm.Unqualified)> Byref E_T_Txt_Elements as RRX_TXT_SYMBOLS_MASSTable, 
                         <XmlArray("I_T_STATISTIC_INFO", IsNullable:=False, Form:=Schema.XmlSchemaForm.Unqualified), XmlArrayItem("item", IsNullable:=False, Form:=Schema.XmlSchemaForm.Unqualified)> Byref I_T_Statistic_Info as RSSTA_S_EVENTINPUTTable)

            Dim fce As IRfcFunction
            ' E_Subrc is passed to the create and invoke helpers here, as in the other methods
            ' that expose a return code.
            fce=Nco3Support.CreateRfcFunction(mNCoDestination,"RSR_NET_RESULTSET_GET_MASS", E_Subrc)
            If Not fce Is Nothing then
                fce.SetValue("I_APPLICATION", I_Application)
                ' The data provider table must be filled before the invoke. It is the only table
                ' sent in both directions in this method.
                Nco3Support.FillImportSapTable(fce, "C_T_DATAPROVIDERS", GetType(RSR_NET_S_DP), C_T_Dataproviders)
                Nco3Support.FillImportSapTable(fce, "I_T_STATISTIC_INFO", GetType(RSSTA_S_EVENTINPUT), I_T_Statistic_Info) 

                If Nco3Support.InvokeRfcFunction(mNCoDestination, fce, E_Subrc, Nothing) Then
                    ' The remote E_SUBRC is read only while E_Subrc is still 0; a code that is
                    ' already nonzero is kept.
                    IF E_Subrc = 0 Then
                        E_Subrc = Nco3Support.GetExportParameter(fce, "E_SUBRC")
                    End If

                    ' The data provider table is read back first, then the result tables. The
                    ' grid, ranges, symbols, text and text element tables use the _MASS row types,
                    ' while E_T_DELTA and E_T_MESSAGE share their row types with the other
                    ' methods.
                    Nco3Support.FillExportSapTable(fce, "C_T_DATAPROVIDERS", GetType(RSR_NET_S_DP), CType(C_T_Dataproviders, System.Collections.CollectionBase), True)
                    Nco3Support.FillExportSapTable(fce, "E_T_DELTA", GetType(RRS_NET_S_DELTA), CType(E_T_Delta, System.Collections.CollectionBase), True)
                    Nco3Support.FillExportSapTable(fce, "E_T_GRID_CHA", GetType(RSR_NET_GRID_CHA_MASS), CType(E_T_Grid_Cha, System.Collections.CollectionBase), True)
                    Nco3Support.FillExportSapTable(fce, "E_T_GRID_CHAVL", GetType(RSR_NET_GRID_CHAVL_MASS), CType(E_T_Grid_Chavl, System.Collections.CollectionBase), True)
                    Nco3Support.FillExportSapTable(fce, "E_T_GRID_DATA", GetType(RSR_NET_GRID_DATA_MASS), CType(E_T_Grid_Data, System.Collections.CollectionBase), True)
                    Nco3Support.FillExportSapTable(fce, "E_T_GRID_ERROR", GetType(RSR_NET_GRID_ERROR_MASS), CType(E_T_Grid_Error, System.Collections.CollectionBase), True)
                    Nco3Support.FillExportSapTable(fce, "E_T_GRID_FORMAT", GetType(RSR_NET_GRID_FORMAT_MASS), CType(E_T_Grid_Format, System.Collections.CollectionBase), True)
                    Nco3Support.FillExportSapTable(fce, "E_T_MESSAGE", GetType(BICS_PROV_MESSAGE), CType(E_T_Message, System.Collections.CollectionBase), True)
                    Nco3Support.FillExportSapTable(fce, "E_T_RANGES", GetType(RRX_RANGES_MASS), CType(E_T_Ranges, System.Collections.CollectionBase), True)
                    Nco3Support.FillExportSapTable(fce, "E_T_SYMBOLS", GetType(RSR_XLS_SYMBOLS_MASS), CType(E_T_Symbols, System.Collections.CollectionBase), True)
                    Nco3Support.FillExportSapTable(fce, "E_T_TEXT", GetType(RRX_TEXT_MASS), CType(E_T_Text, System.Collections.CollectionBase), True)
                    Nco3Support.FillExportSapTable(fce, "E_T_TXT_ELEMENTS", GetType(RRX_TXT_SYMBOLS_MASS), CType(E_T_Txt_Elements, System.Collections.CollectionBase), True)
                end if
            end If
        End Sub

        ''' <summary>
        ''' Extends what Rsr_Net_Resultset_Get returns. It adds the I_WITHBUFFER input and, besides
        ''' the same three Int32 exports and the six tables, returns E_T_Delta and five grid tables
        ''' with _S row types.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/RSR_NET_RESULTSET_GET_S", RequestNamespace:="urn:sap-com:document:sap:rfc:functions", RequestElementName:="RSR_NET_RESULTSET_GET_S", ResponseNamespace:="urn:sap-com:document:sap:rfc:functions", ResponseElementName:="RSR_NET_RESULTSET_GET_S.Response")> _
        Public Overridable Sub Rsr_Net_Resultset_Get_S(<XmlElement("I_APPLICATION", IsNullable:=False, Form:=Schema.XmlSchemaForm.Unqualified)> Byval I_Application as String, 
                         <XmlElement("I_DATAPROVIDERNM", IsNullable:=False, Form:=Schema.XmlSchemaForm.Unqualified)> Byval I_Dataprovidernm as String, 
                         <XmlElement("I_WITHBUFFER", IsNullable:=False, Form:=Schema.XmlSchemaForm.Unqualified)> Byval I_Withbuffer as String, 
                         <XmlElement("E_EDITABLE", IsNullable:=False, Form:=Schema.XmlSchemaForm.Unqualified)> Byref E_Editable  as Int32, 
                         <XmlElement("E_MAX_X", IsNullable:=False, Form:=Schema.XmlSchemaForm.Unqualified)> Byref E_Max_X  as Int32, 
                         <XmlElement("E_MAX_Y", IsNullable:=False, Form:=Schema.XmlSchemaForm.Unqualified)> Byref E_Max_Y  as Int32, 
                         <XmlElement("E_SUBRC", IsNullable:=False, Form:=Schema.XmlSchemaForm.Unqualified)> Byref E_Subrc  as Int32, 
                         <XmlArray("E_T_DELTA", IsNullable:=False, Form:=Schema.XmlSchemaForm.Unqualified), XmlArrayItem("item", IsNullable:=False, Form:=Schema.XmlSchemaForm.Unqualified)> Byref E_T_Delta as RRS_NET_S_DELTATable, 
                         <XmlArray("E_T_GRID_CHA", IsNullable:=False, Form:=Schema.XmlSchemaForm.Unqualified), XmlArrayItem("item", IsNullable:=False, Form:=Schema.XmlSchemaForm.Unqualified)> Byref E_T_Grid_Cha as RSR_NET_GRID_CHA_STable, 
                         <XmlArray("E_T_GRID_CHAVL", IsNullable:=False, Form:=Schema.XmlSchemaForm.Unqualified), XmlArrayItem("item", IsNullable:=False, Form:=Schema.XmlSchemaForm.Unqualified)> Byref E_T_Grid_Chavl as RSR_NET_GRID_CHAVL_STable, 
                         <XmlArray("E_T_GRID_DATA", IsNullable:=False, Form:=Schema.XmlSchemaForm.Unqualified), XmlArrayItem("item", IsNullable:=False, Form:=Schema.XmlSchemaForm.Unqualified)> Byref E_T_Grid_Data as RSR_NET_GRID_DATA_STable, 
                         <XmlArray("E_T_GRID_ERROR", IsNullable:=False, Form:=Schema.XmlSchemaForm.Unqualified), XmlArrayItem("item", IsNullable:=False, Form:=Schema.XmlSchemaForm.Unqualified)> Byref E_T_Grid_Error as RSR_NET_GRID_ERROR_STable, 
                         <XmlArray("E_T_GRID_FORMAT", IsNullable:=False, Form:=Schema.XmlSchemaForm.Unqualified), XmlArrayItem("item", IsNullable:=False, Form:=Schema.XmlSchemaForm.Unqualified)> Byref E_T_Grid_Format as RSR_NET_GRID_FORMAT_STable, 
                         <XmlArray("E_T_MESSAGE", IsNullable:=False, Form:=Schema.XmlSchemaForm.Unqualified), XmlArrayItem("item", IsNullable:=False, Form:=Schema.XmlSchemaForm.Unqualified)> Byref E_T_Message as BICS_PROV_T_MESSAGE, 
                         <XmlArray("E_T_RANGES", IsNullable:=False, Form:=Schema.XmlSchemaForm.Unqualified), XmlArrayItem("item", IsNullable:=False, Form:=Schema.XmlSchemaForm.Unqualified)> Byref E_T_Ranges as RRX_RANGESTable, 
                         <XmlArray("E_T_SYMBOLS", IsNullable:=False, Form:=Schema.XmlSchemaForm.Unqualified), XmlArrayItem("item", IsNullable:=False, Form:=Schema.XmlSchemaForm.Unqualified)> Byref E_T_Symbols as RSR_XLS_SYMBOLSTable, 
                         <XmlArray("E_T_TEXT", IsNullable:=False, Form:=Schema.XmlSchemaForm.Unqualified), XmlArrayItem("item", IsNullable:=False, Form:=Schema.XmlSchemaForm.Unqualified)> Byref E_T_Text as RRX_TEXTTable, 
                         <XmlArray("E_T_TXT_ELEMENTS", IsNullable:=False, Form:=Schema.XmlSchemaForm.Unqualified), XmlArrayItem("item", IsNullable:=False, Form:=Schema.XmlSchemaForm.Unqualified)> Byref E_T_Txt_Elements as RRX_TXT_SYMBOLSTable, 
                         <XmlArray("I_T_STATISTIC_INFO", IsNullable:=False, Form:=Schema.XmlSchemaForm.Unqualified), XmlArrayItem("item", IsNullable:=False, Form:=Schema.XmlSchemaForm.Unqualified)> Byref I_T_Statistic_Info as RSSTA_S_EVENTINPUTTable)

            Dim fce As IRfcFunction
            ' If the function object cannot be created, every output keeps its incoming value
            ' apart from whatever CreateRfcFunction does with E_Subrc.
            fce=Nco3Support.CreateRfcFunction(mNCoDestination,"RSR_NET_RESULTSET_GET_S", E_Subrc)
            If Not fce Is Nothing then
                fce.SetValue("I_APPLICATION", I_Application)
                fce.SetValue("I_DATAPROVIDERNM", I_Dataprovidernm)
                ' I_WITHBUFFER is set only when the function metadata reports that parameter, so
                ' the call still works against definitions that lack it. In that case the caller's
                ' I_Withbuffer is silently ignored.
                If Nco3Support.MetaObjectExists(fce, "I_WITHBUFFER") Then
                    fce.SetValue("I_WITHBUFFER", I_Withbuffer)
                End If
                Nco3Support.FillImportSapTable(fce, "I_T_STATISTIC_INFO", GetType(RSSTA_S_EVENTINPUT), I_T_Statistic_Info) 

                ' On success, the three Int32 exports are read first, then E_SUBRC under the
                ' keep-nonzero rule, then all eleven tables.
                If Nco3Support.InvokeRfcFunction(mNCoDestination, fce, E_Subrc, Nothing) Then
                    E_Editable = Nco3Support.GetExportParameter(fce, "E_EDITABLE")
                    E_Max_X = Nco3Support.GetExportParameter(fce, "E_MAX_X")
                    E_Max_Y = Nco3Support.GetExportParameter(fce, "E_MAX_Y")
                    IF E_Subrc = 0 Then
                        E_Subrc = Nco3Support.GetExportParameter(fce, "E_SUBRC")
                    End If

                    ' E_T_Delta shares its row type with Rsr_Net_Buffer and
                    ' Rsr_Net_Resultset_Get_Mass. The five grid tables use the _S row types, which
                    ' differ from the _MASS ones.
                    Nco3Support.FillExportSapTable(fce, "E_T_DELTA", GetType(RRS_NET_S_DELTA), CType(E_T_Delta, System.Collections.CollectionBase), True)
                    Nco3Support.FillExportSapTable(fce, "E_T_GRID_CHA", GetType(RSR_NET_GRID_CHA_S), CType(E_T_Grid_Cha, System.Collections.CollectionBase), True)
                    Nco3Support.FillExportSapTable(fce, "E_T_GRID_CHAVL", GetType(RSR_NET_GRID_CHAVL_S), CType(E_T_Grid_Chavl, System.Collections.CollectionBase), True)
                    Nco3Support.FillExportSapTable(fce, "E_T_GRID_DATA", GetType(RSR_NET_GRID_DATA_S), CType(E_T_Grid_Data, System.Collections.CollectionBase), True)
                    Nco3Support.FillExportSapTable(fce, "E_T_GRID_ERROR", GetType(RSR_NET_GRID_ERROR_S), CType(E_T_Grid_Error, System.Collections.CollectionBase), True)
                    Nco3Support.FillExportSapTable(fce, "E_T_GRID_FORMAT", GetType(RSR_NET_GRID_FORMAT_S), CType(E_T_Grid_Format, System.Collections.CollectionBase), True)
                    ' The messages, ranges, symbols, text and text element tables use the same row
                    ' types as Rsr_Net_Resultset_Get, so table objects can be shared between these
                    ' two methods.
                    Nco3Support.FillExportSapTable(fce, "E_T_MESSAGE", GetType(BICS_PROV_MESSAGE), CType(E_T_Message, System.Collections.CollectionBase), True)
                    Nco3Support.FillExportSapTable(fce, "E_T_RANGES", GetType(RRX_RANGES), CType(E_T_Ranges, System.Collections.CollectionBase), True)
                    Nco3Support.FillExportSapTable(fce, "E_T_SYMBOLS", GetType(RSR_XLS_SYMBOLS), CType(E_T_Symbols, System.Collections.CollectionBase), True)
                    Nco3Support.FillExportSapTable(fce, "E_T_TEXT", GetType(RRX_TEXT), CType(E_T_Text, System.Collections.CollectionBase), True)
                    Nco3Support.FillExportSapTable(fce, "E_T_TXT_ELEMENTS", GetType(RRX_TXT_SYMBOLS), CType(E_T_Txt_Elements, System.Collections.CollectionBase), True)
                end if
            end If
        End Sub

    End Class
End Namespace
