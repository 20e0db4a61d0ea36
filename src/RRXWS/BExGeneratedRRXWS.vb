' Wraps a set of backend remote function modules as .NET methods, one method per function, all
' bound to a single RfcDestination held by the instance. Every method takes the same path: ask
' Nco3Support to create the function by name on that destination, copy scalar inputs with SetValue
' and table or structure inputs with the FillImport helpers, invoke it, and then, only if the
' invoke reports success, copy export scalars, structures and tables back into the ByRef
' arguments. NCoDestination must be assigned before any method is called, because every method
' reads it. If creation returns Nothing or the invoke returns False, a method returns without
' raising anything and its ByRef outputs keep what the caller passed in. No method catches
' exceptions, so anything thrown by SetValue, a conversion or a helper reaches the caller
' unchanged.
Option Strict Off
Option Explicit On
Imports System.Web.Services
Imports System.Web.Services.Protocols
Imports System.Xml.Serialization
Imports SAP.Middleware.Connector

Imports com.sap.bi.et
Imports com.sap.bi.et.cmod
Imports com.sap.bi.et.Communication
Imports com.sap.bi.et.Communication.Web
Imports com.sap.bi.et.Exceptions
Imports System.Xml.Schema

Imports SAP.Utils


Namespace com.sap.bi.et.Communication.RRXWS

    ''' <summary>
    ''' Holds the RFC destination that every call shares and exposes one Overridable method per
    ''' backend function, so a derived class can replace a single call without touching the others.
    ''' The class inherits only from Object, so the SOAP binding and method attributes do not send
    ''' anything by themselves; they fix the element names and namespace used when these parameters
    ''' are serialized, while the calls themselves go through the RFC destination.
    ''' </summary>
    <System.Serializable(), WebServiceBinding(name:="dummy.Binding", [Namespace]:="urn:sap-com:document:sap:rfc:functions")> _
    Public Class BExGeneratedRRXWS
        ''' <summary>
        ''' The one piece of instance state: every method hands this exact reference to Nco3Support
        ''' for both creating and invoking its function. No method checks it for Nothing before use,
        ''' so what happens on an unset destination depends entirely on the helpers.
        ''' </summary>
        Private mNCoDestination As RfcDestination
        Public Const X_MESSAGE As String = "X_MESSAGE"

        ''' <summary>
        ''' Plain accessor with no validation or locking. Assigning a new destination between calls
        ''' makes every later call go to that destination; a call already running keeps using
        ''' whatever the field held when it read it.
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
        ''' Leaves the destination unset, so NCoDestination has to be assigned after construction
        ''' and before the first call.
        ''' </summary>
        Public Sub New()
            MyBase.New()
        End Sub

        ''' <summary>
        ''' Calls RRXWS_RENDERER_GET_I, which takes no inputs and returns five tables, among them
        ''' E_T_RETURN, a table of BAPIRET2 message rows. Unlike RRXWS_RENDERER_GET further down, it
        ''' needs no publisher, adds the E_T_FIXVAL table and reports messages as a table instead of
        ''' a single RETURN structure.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethod("http://tempuri.org/RRXWS_RENDERER_GET_I", RequestNamespace:="urn:sap-com:document:sap:rfc:functions", RequestElementName:="RRXWS_RENDERER_GET_I", ResponseNamespace:="urn:sap-com:document:sap:rfc:functions", ResponseElementName:="RRXWS_RENDERER_GET_I.Response")> _
        Public Overridable Sub RRXWS_RENDERER_GET_I(<System.Xml.Serialization.XmlArrayAttribute("E_T_ATTR_DEP", [IsNullable]:=False, form:=System.Xml.Schema.XmlSchemaForm.Unqualified), System.Xml.Serialization.XmlArrayItemAttribute("item", IsNullable:=False, form:=System.Xml.Schema.XmlSchemaForm.Unqualified)> ByRef E_T_ATTR_DEP As RRXWS_RENDERER_DEPTable, <System.Xml.Serialization.XmlArrayAttribute("E_T_ATTRIBUTE", [IsNullable]:=False, form:=System.Xml.Schema.XmlSchemaForm.Unqualified), System.Xml.Serialization.XmlArrayItemAttribute("item", IsNullable:=False, form:=System.Xml.Schema.XmlSchemaForm.Unqualified)> ByRef E_T_ATTRIBUTE As RRXWS_ATTRIBUTETable, <System.Xml.Serialization.XmlArrayAttribute("E_T_FIXVAL", [IsNullable]:=False, form:=System.Xml.Schema.XmlSchemaForm.Unqualified), System.Xml.Serialization.XmlArrayItemAttribute("item", IsNullable:=False, form:=System.Xml.Schema.XmlSchemaForm.Unqualified)> ByRef E_T_FIXVAL As RRXW1_FIXVALTable, <System.Xml.Serialization.XmlArrayAttribute("E_T_RENDERER", [IsNullable]:=False, form:=System.Xml.Schema.XmlSchemaForm.Unqualified), System.Xml.Serialization.XmlArrayItemAttribute("item", IsNullable:=False, form:=System.Xml.Schema.XmlSchemaForm.Unqualified)> ByRef E_T_RENDERER As RRXWS_RENDERERTable, <System.Xml.Serialization.XmlArrayAttribute("E_T_RETURN", [IsNullable]:=False, form:=System.Xml.Schema.XmlSchemaForm.Unqualified), System.Xml.Serialization.XmlArrayItemAttribute("item", IsNullable:=False, form:=System.Xml.Schema.XmlSchemaForm.Unqualified)> ByRef E_T_RETURN As BAPIRET2Table)
            ' Stays Nothing if creation fails, which is what the guard below tests.
            Dim rfcFunc As IRfcFunction = Nothing
            ' The third argument is the literal 0 because this function has no E_SUBRC parameter;
            ' methods that do have one pass their ByRef E_SUBRC here instead.
            rfcFunc = Nco3Support.CreateRfcFunction(Me.mNCoDestination, "RRXWS_RENDERER_GET_I", 0)
            ' When creation fails the whole call is skipped silently: no exception, no message,
            ' and every ByRef table keeps the object the caller supplied.
            If Not (rfcFunc Is Nothing) Then
                ' Exports are read only when the invoke reports True; a False result leaves all
                ' five tables as they were on entry.
                If Nco3Support.InvokeRfcFunction(Me.mNCoDestination, rfcFunc, 0, Nothing) Then
                    ' CType gives the helper a converted expression, not the caller's variable, so
                    ' the helper cannot replace the caller's reference; rows reach the caller only
                    ' through the collection object that was passed in. Each table class must
                    ' derive from CollectionBase, or the cast throws at run time. The GetType
                    ' argument names the row class, here RRXWS_RENDERER_DEP for rows of
                    ' E_T_ATTR_DEP.
                    Nco3Support.FillExportSapTable(rfcFunc, "E_T_ATTR_DEP", GetType(RRXWS_RENDERER_DEP), CType(E_T_ATTR_DEP, System.Collections.CollectionBase), True)
                    Nco3Support.FillExportSapTable(rfcFunc, "E_T_ATTRIBUTE", GetType(RRXWS_ATTRIBUTE), CType(E_T_ATTRIBUTE, System.Collections.CollectionBase), True)
                    Nco3Support.FillExportSapTable(rfcFunc, "E_T_FIXVAL", GetType(RRXW1_FIXVAL), CType(E_T_FIXVAL, System.Collections.CollectionBase), True)
                    Nco3Support.FillExportSapTable(rfcFunc, "E_T_RENDERER", GetType(RRXWS_RENDERER), CType(E_T_RENDERER, System.Collections.CollectionBase), True)
                    ' The message table is read last, after the data tables, so a caller that
                    ' checks only E_T_RETURN still finds the data tables already filled.
                    Nco3Support.FillExportSapTable(rfcFunc, "E_T_RETURN", GetType(BAPIRET2), CType(E_T_RETURN, System.Collections.CollectionBase), True)
                End If
            End If
        End Sub


        ''' <summary>
        ''' Calls RRXWS_MIME_EXPORT: sends the folder table I_T_FOLDER and returns a return code in
        ''' E_SUBRC plus the table E_T_VERSION. It is one of the methods that hand their ByRef
        ''' E_SUBRC to the helpers instead of a literal 0.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethod("http://tempuri.org/RRXWS_MIME_EXPORT", RequestNamespace:="urn:sap-com:document:sap:rfc:functions", RequestElementName:="RRXWS_MIME_EXPORT", ResponseNamespace:="urn:sap-com:document:sap:rfc:functions", ResponseElementName:="RRXWS_MIME_EXPORT.Response")> _
        Public Overridable Sub RRXWS_MIME_EXPORT(<System.Xml.Serialization.XmlElementAttribute("E_SUBRC", [IsNullable]:=False, form:=System.Xml.Schema.XmlSchemaForm.Unqualified)> ByRef E_SUBRC As Integer, <System.Xml.Serialization.XmlArrayAttribute("E_T_VERSION", [IsNullable]:=False, form:=System.Xml.Schema.XmlSchemaForm.Unqualified), System.Xml.Serialization.XmlArrayItemAttribute("item", IsNullable:=False, form:=System.Xml.Schema.XmlSchemaForm.Unqualified)> ByRef E_T_VERSION As RSZ_PUBL_MIME_VERSIONTable, <System.Xml.Serialization.XmlArrayAttribute("I_T_FOLDER", [IsNullable]:=False, form:=System.Xml.Schema.XmlSchemaForm.Unqualified), System.Xml.Serialization.XmlArrayItemAttribute("item", IsNullable:=False, form:=System.Xml.Schema.XmlSchemaForm.Unqualified)> ByRef I_T_FOLDER As RSZ_PUBL_MIME_EXPORTTable)
            Dim rfcFunc As IRfcFunction = Nothing

            ' E_SUBRC is passed in where the fixed-output methods pass 0; its value after the
            ' invoke decides whether the backend's own return code is read below.
            rfcFunc = Nco3Support.CreateRfcFunction(Me.mNCoDestination, "RRXWS_MIME_EXPORT", E_SUBRC)

            If Not (rfcFunc Is Nothing) Then
                ' The import table has to be filled before the invoke, because values copied in
                ' afterwards would never reach the backend. It is not cast to CollectionBase here,
                ' so the helper receives the caller's ByRef variable itself.
                Nco3Support.FillImportSapTable(rfcFunc, "I_T_FOLDER", GetType(RSZ_PUBL_MIME_EXPORT), I_T_FOLDER)

                ' Parentheses around the call change nothing; it is the same success test as in
                ' the other methods.
                If (Nco3Support.InvokeRfcFunction(Me.mNCoDestination, rfcFunc, E_SUBRC, Nothing)) Then
                    ' The backend's E_SUBRC is read only while the local value is still 0.
                    ' Example: the caller passes 0, the invoke succeeds and the backend exports 4,
                    ' so the caller gets 4. If E_SUBRC is already non-zero here, for example
                    ' because the caller passed 8, that value is kept and the backend's code is
                    ' never read.
                    If E_SUBRC = 0 Then
                        ' CInt throws InvalidCastException if the exported value is not numeric;
                        ' nothing here catches it, and E_T_VERSION is then left unfilled because
                        ' its read comes after this line.
                        E_SUBRC = CInt(Nco3Support.GetExportParameter(rfcFunc, "E_SUBRC"))
                    End If

                    ' The version table is filled whenever the invoke succeeded, even when E_SUBRC
                    ' is non-zero, so callers should check E_SUBRC before trusting its rows.
                    Nco3Support.FillExportSapTable(rfcFunc, "E_T_VERSION", GetType(RSZ_PUBL_MIME_VERSION), CType(E_T_VERSION, System.Collections.CollectionBase), True)

                End If
            End If
        End Sub


        ''' <summary>
        ''' Calls RRXWS_LOAD_ITEM_I with an item, view and workbook id and returns custom
        ''' attributes, render attributes and a BAPIRET2 message table. RRXWS_LOAD_ITEM near the end
        ''' does the same job but also takes a version and a publisher, and reports through a single
        ''' C_S_RETURN structure instead of E_T_RETURN.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethod("http://tempuri.org/RRXWS_LOAD_ITEM_I", RequestNamespace:="urn:sap-com:document:sap:rfc:functions", RequestElementName:="RRXWS_LOAD_ITEM_I", ResponseNamespace:="urn:sap-com:document:sap:rfc:functions", ResponseElementName:="RRXWS_LOAD_ITEM_I.Response")> _
        Public Overridable Sub RRXWS_LOAD_ITEM_I(<System.Xml.Serialization.XmlElementAttribute("I_ITEMID", [IsNullable]:=False, form:=System.Xml.Schema.XmlSchemaForm.Unqualified)> ByVal I_ITEMID As String, <System.Xml.Serialization.XmlElementAttribute("I_VIEWID", [IsNullable]:=False, form:=System.Xml.Schema.XmlSchemaForm.Unqualified)> ByVal I_VIEWID As String, <System.Xml.Serialization.XmlElementAttribute("I_WBID", [IsNullable]:=False, form:=System.Xml.Schema.XmlSchemaForm.Unqualified)> ByVal I_WBID As String, <System.Xml.Serialization.XmlArrayAttribute("E_T_CUSTOM_ATR", [IsNullable]:=False, form:=System.Xml.Schema.XmlSchemaForm.Unqualified), System.Xml.Serialization.XmlArrayItemAttribute("item", IsNullable:=False, form:=System.Xml.Schema.XmlSchemaForm.Unqualified)> ByRef E_T_CUSTOM_ATR As BAPICONTENTable, <System.Xml.Serialization.XmlArrayAttribute("E_T_RENDER_ATR", [IsNullable]:=False, form:=System.Xml.Schema.XmlSchemaForm.Unqualified), System.Xml.Serialization.XmlArrayItemAttribute("item", IsNullable:=False, form:=System.Xml.Schema.XmlSchemaForm.Unqualified)> ByRef E_T_RENDER_ATR As RRXWS_RENDER_ATRTable, <System.Xml.Serialization.XmlArrayAttribute("E_T_RETURN", [IsNullable]:=False, form:=System.Xml.Schema.XmlSchemaForm.Unqualified), System.Xml.Serialization.XmlArrayItemAttribute("item", IsNullable:=False, form:=System.Xml.Schema.XmlSchemaForm.Unqualified)> ByRef E_T_RETURN As BAPIRET2Table)
            Dim rfcFunc As IRfcFunction = Nothing
            ' The literal 0 is passed because this function reports status only through
            ' E_T_RETURN, not through a numeric return code.
            rfcFunc = Nco3Support.CreateRfcFunction(Me.mNCoDestination, "RRXWS_LOAD_ITEM_I", 0)
            If Not (rfcFunc Is Nothing) Then
                ' Scalar inputs go in by parameter name with SetValue before the invoke; the names
                ' must match the backend function's parameter names exactly, and no check is made
                ' on the string values themselves.
                rfcFunc.SetValue("I_ITEMID", I_ITEMID)
                rfcFunc.SetValue("I_VIEWID", I_VIEWID)
                rfcFunc.SetValue("I_WBID", I_WBID)
                ' Only a True result leads to the three table reads; on False the caller's tables
                ' are left untouched.
                If Nco3Support.InvokeRfcFunction(Me.mNCoDestination, rfcFunc, 0, Nothing) Then
                    ' Custom attributes arrive as BAPICONTEN rows, the same row class that
                    ' RRXWS_SAVE_ITEM_I and RRXWS_SAVE_ITEM send back as I_T_CUSTOM_ATR, so loaded
                    ' rows can be passed straight to those methods.
                    Nco3Support.FillExportSapTable(rfcFunc, "E_T_CUSTOM_ATR", GetType(BAPICONTEN), CType(E_T_CUSTOM_ATR, System.Collections.CollectionBase), True)

                    ' Render attributes use RRXWS_RENDER_ATR rows, the same class the save methods
                    ' send as I_T_NAMED_ATR and RRXWS_GET_RENDERER_INPUT_FLAT returns as
                    ' E_T_NAMED_ATR.
                    Nco3Support.FillExportSapTable(rfcFunc, "E_T_RENDER_ATR", GetType(RRXWS_RENDER_ATR), CType(E_T_RENDER_ATR, System.Collections.CollectionBase), True)

                    ' Backend messages come back as a table of BAPIRET2 rows, not as the single
                    ' structure that some sibling methods use.
                    Nco3Support.FillExportSapTable(rfcFunc, "E_T_RETURN", GetType(BAPIRET2), CType(E_T_RETURN, System.Collections.CollectionBase), True)
                End If
            End If
        End Sub


        ''' <summary>
        ''' Calls RRXWS_GET_ITEM_TAG_I with six strings that name and identify an item and a view in
        ''' their workbooks, and returns the table E_T_ITEM of W3HTML rows. RRXWS_GET_ITEM_TAG below
        ''' takes the same six strings but also round-trips a C_S_RETURN structure and names its
        ''' table E_T_HTML.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethod("http://tempuri.org/RRXWS_GET_ITEM_TAG_I", RequestNamespace:="urn:sap-com:document:sap:rfc:functions", RequestElementName:="RRXWS_GET_ITEM_TAG_I", ResponseNamespace:="urn:sap-com:document:sap:rfc:functions", ResponseElementName:="RRXWS_GET_ITEM_TAG_I.Response")> _
        Public Overridable Sub RRXWS_GET_ITEM_TAG_I(<System.Xml.Serialization.XmlElementAttribute("I_ITEM_NAME", [IsNullable]:=False, form:=System.Xml.Schema.XmlSchemaForm.Unqualified)> ByVal I_ITEM_NAME As String, <System.Xml.Serialization.XmlElementAttribute("I_ITEMID", [IsNullable]:=False, form:=System.Xml.Schema.XmlSchemaForm.Unqualified)> ByVal I_ITEMID As String, <System.Xml.Serialization.XmlElementAttribute("I_VIEW_NAME", [IsNullable]:=False, form:=System.Xml.Schema.XmlSchemaForm.Unqualified)> ByVal I_VIEW_NAME As String, <System.Xml.Serialization.XmlElementAttribute("I_VIEWID", [IsNullable]:=False, form:=System.Xml.Schema.XmlSchemaForm.Unqualified)> ByVal I_VIEWID As String, <System.Xml.Serialization.XmlElementAttribute("I_WBID_ITEM", [IsNullable]:=False, form:=System.Xml.Schema.XmlSchemaForm.Unqualified)> ByVal I_WBID_ITEM As String, <System.Xml.Serialization.XmlElementAttribute("I_WBID_VIEW", [IsNullable]:=False, form:=System.Xml.Schema.XmlSchemaForm.Unqualified)> ByVal I_WBID_VIEW As String, <System.Xml.Serialization.XmlArrayAttribute("E_T_ITEM", [IsNullable]:=False, form:=System.Xml.Schema.XmlSchemaForm.Unqualified), System.Xml.Serialization.XmlArrayItemAttribute("item", IsNullable:=False, form:=System.Xml.Schema.XmlSchemaForm.Unqualified)> ByRef E_T_ITEM As W3HTMLTable)
            Dim rfcFunc As IRfcFunction = Nothing
            ' Fixed 0 as in the other functions that have no E_SUBRC parameter.
            rfcFunc = Nco3Support.CreateRfcFunction(Me.mNCoDestination, "RRXWS_GET_ITEM_TAG_I", 0)
            If Not (rfcFunc Is Nothing) Then
                ' All six strings are set one after another before the invoke; their order makes
                ' no difference because each is addressed by name.
                rfcFunc.SetValue("I_ITEM_NAME", I_ITEM_NAME)
                rfcFunc.SetValue("I_ITEMID", I_ITEMID)
                rfcFunc.SetValue("I_VIEW_NAME", I_VIEW_NAME)
                rfcFunc.SetValue("I_VIEWID", I_VIEWID)
                rfcFunc.SetValue("I_WBID_ITEM", I_WBID_ITEM)
                rfcFunc.SetValue("I_WBID_VIEW", I_WBID_VIEW)
                ' On a False result E_T_ITEM keeps whatever rows the caller's collection held on
                ' entry.
                If Nco3Support.InvokeRfcFunction(Me.mNCoDestination, rfcFunc, 0, Nothing) Then
                    ' The only export; W3HTML rows are the same row class returned by
                    ' RRXWS_GET_ITEM_TAG, RRXWS_WEBPUBGETF4, RRXWS_WEBPUBGETVH and
                    ' RRXWS_SAVE_VIEW.
                    Nco3Support.FillExportSapTable(rfcFunc, "E_T_ITEM", GetType(W3HTML), CType(E_T_ITEM, System.Collections.CollectionBase), True)
                End If
            End If
        End Sub

        ''' <summary>
        ''' Calls RRXWS_GET_RENDERER_INPUT_FLAT for one item and page and returns one scalar flag
        ''' plus twenty tables, the largest output set in this class. The page number travels as a
        ''' String, so callers format it themselves. Most of the tables share their names and row
        ''' classes with the view load and save methods, which lets rows read here be handed on to
        ''' those calls.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethod("http://tempuri.org/RRXWS_GET_RENDERER_INPUT_FLAT", RequestNamespace:="urn:sap-com:document:sap:rfc:functions", RequestElementName:="RRXWS_GET_RENDERER_INPUT_FLAT", ResponseNamespace:="urn:sap-com:document:sap:rfc:functions", ResponseElementName:="RRXWS_GET_RENDERER_INPUT_FLAT.Response")> _
        Public Overridable Sub RRXWS_GET_RENDERER_INPUT_FLAT(<System.Xml.Serialization.XmlElementAttribute("I_ITEMID", [IsNullable]:=False, form:=System.Xml.Schema.XmlSchemaForm.Unqualified)> ByVal I_ITEMID As String, <System.Xml.Serialization.XmlElementAttribute("I_PAGENO", [IsNullable]:=False, form:=System.Xml.Schema.XmlSchemaForm.Unqualified)> ByVal I_PAGENO As String, _
                                                         <System.Xml.Serialization.XmlElementAttribute("E_FORCE_STATEFULL", [IsNullable]:=False, form:=System.Xml.Schema.XmlSchemaForm.Unqualified)> ByRef E_FORCE_STATEFULL As String, _
                                                         <System.Xml.Serialization.XmlArrayAttribute("E_T_ATR", [IsNullable]:=False, form:=System.Xml.Schema.XmlSchemaForm.Unqualified), System.Xml.Serialization.XmlArrayItemAttribute("item", IsNullable:=False, form:=System.Xml.Schema.XmlSchemaForm.Unqualified)> ByRef E_T_ATR As RRX_ATRTable, _
                                                         <System.Xml.Serialization.XmlArrayAttribute("E_T_ATTR_DATA_COLUMNS", [IsNullable]:=False, form:=System.Xml.Schema.XmlSchemaForm.Unqualified), System.Xml.Serialization.XmlArrayItemAttribute("item", IsNullable:=False, form:=System.Xml.Schema.XmlSchemaForm.Unqualified)> ByRef E_T_ATTR_DATA_COLUMNS As RRX_ATTR_DATATable, _
                                                         <System.Xml.Serialization.XmlArrayAttribute("E_T_ATTR_DATA_ROWS", [IsNullable]:=False, form:=System.Xml.Schema.XmlSchemaForm.Unqualified), System.Xml.Serialization.XmlArrayItemAttribute("item", IsNullable:=False, form:=System.Xml.Schema.XmlSchemaForm.Unqualified)> ByRef E_T_ATTR_DATA_ROWS As RRX_ATTR_DATATable, _
                                                         <System.Xml.Serialization.XmlArrayAttribute("E_T_AXIS_ATTRS", [IsNullable]:=False, form:=System.Xml.Schema.XmlSchemaForm.Unqualified), System.Xml.Serialization.XmlArrayItemAttribute("item", IsNullable:=False, form:=System.Xml.Schema.XmlSchemaForm.Unqualified)> ByRef E_T_AXIS_ATTRS As RRX_AXIS_ATTRSTable, _
                                                         <System.Xml.Serialization.XmlArrayAttribute("E_T_AXIS_CHARS", [IsNullable]:=False, form:=System.Xml.Schema.XmlSchemaForm.Unqualified), System.Xml.Serialization.XmlArrayItemAttribute("item", IsNullable:=False, form:=System.Xml.Schema.XmlSchemaForm.Unqualified)> ByRef E_T_AXIS_CHARS As RRX_AXIS_CHARSTable, _
                                                         <System.Xml.Serialization.XmlArrayAttribute("E_T_AXIS_DATA_COLUMNS", [IsNullable]:=False, form:=System.Xml.Schema.XmlSchemaForm.Unqualified), System.Xml.Serialization.XmlArrayItemAttribute("item", IsNullable:=False, form:=System.Xml.Schema.XmlSchemaForm.Unqualified)> ByRef E_T_AXIS_DATA_COLUMNS As RRX_AXIS_DATATable, _
                                                         <System.Xml.Serialization.XmlArrayAttribute("E_T_AXIS_DATA_ROWS", [IsNullable]:=False, form:=System.Xml.Schema.XmlSchemaForm.Unqualified), System.Xml.Serialization.XmlArrayItemAttribute("item", IsNullable:=False, form:=System.Xml.Schema.XmlSchemaForm.Unqualified)> ByRef E_T_AXIS_DATA_ROWS As RRX_AXIS_DATATable, _
                                                         <System.Xml.Serialization.XmlArrayAttribute("E_T_AXIS_DATA_SLICER", [IsNullable]:=False, form:=System.Xml.Schema.XmlSchemaForm.Unqualified), System.Xml.Serialization.XmlArrayItemAttribute("item", IsNullable:=False, form:=System.Xml.Schema.XmlSchemaForm.Unqualified)> ByRef E_T_AXIS_DATA_SLICER As RRX_AXIS_DATATable, _
                                                         <System.Xml.Serialization.XmlArrayAttribute("E_T_AXIS_INFO", [IsNullable]:=False, form:=System.Xml.Schema.XmlSchemaForm.Unqualified), System.Xml.Serialization.XmlArrayItemAttribute("item", IsNullable:=False, form:=System.Xml.Schema.XmlSchemaForm.Unqualified)> ByRef E_T_AXIS_INFO As RRX_AXIS_INFOTable, _
                                                         <System.Xml.Serialization.XmlArrayAttribute("E_T_CEL", [IsNullable]:=False, form:=System.Xml.Schema.XmlSchemaForm.Unqualified), System.Xml.Serialization.XmlArrayItemAttribute("item", IsNullable:=False, form:=System.Xml.Schema.XmlSchemaForm.Unqualified)> ByRef E_T_CEL As RRX_CELTable, _
                                                         <System.Xml.Serialization.XmlArrayAttribute("E_T_CELL_DATA", [IsNullable]:=False, form:=System.Xml.Schema.XmlSchemaForm.Unqualified), System.Xml.Serialization.XmlArrayItemAttribute("item", IsNullable:=False, form:=System.Xml.Schema.XmlSchemaForm.Unqualified)> ByRef E_T_CELL_DATA As BAPI6111CDTable, _
                                                         <System.Xml.Serialization.XmlArrayAttribute("E_T_CON", [IsNullable]:=False, form:=System.Xml.Schema.XmlSchemaForm.Unqualified), System.Xml.Serialization.XmlArrayItemAttribute("item", IsNullable:=False, form:=System.Xml.Schema.XmlSchemaForm.Unqualified)> ByRef E_T_CON As RRX_CONTable, _
                                                         <System.Xml.Serialization.XmlArrayAttribute("E_T_CUSTOM_ATR", [IsNullable]:=False, form:=System.Xml.Schema.XmlSchemaForm.Unqualified), System.Xml.Serialization.XmlArrayItemAttribute("item", IsNullable:=False, form:=System.Xml.Schema.XmlSchemaForm.Unqualified)> ByRef E_T_CUSTOM_ATR As BAPICONTENTable, _
                                                         <System.Xml.Serialization.XmlArrayAttribute("E_T_DIM", [IsNullable]:=False, form:=System.Xml.Schema.XmlSchemaForm.Unqualified), System.Xml.Serialization.XmlArrayItemAttribute("item", IsNullable:=False, form:=System.Xml.Schema.XmlSchemaForm.Unqualified)> ByRef E_T_DIM As RRX_DIMTable, _
                                                         <System.Xml.Serialization.XmlArrayAttribute("E_T_FAC", [IsNullable]:=False, form:=System.Xml.Schema.XmlSchemaForm.Unqualified), System.Xml.Serialization.XmlArrayItemAttribute("item", IsNullable:=False, form:=System.Xml.Schema.XmlSchemaForm.Unqualified)> ByRef E_T_FAC As RRX_FACTable, _
                                                         <System.Xml.Serialization.XmlArrayAttribute("E_T_HRY_TYPES", [IsNullable]:=False, form:=System.Xml.Schema.XmlSchemaForm.Unqualified), System.Xml.Serialization.XmlArrayItemAttribute("item", IsNullable:=False, form:=System.Xml.Schema.XmlSchemaForm.Unqualified)> ByRef E_T_HRY_TYPES As RRX_HRY_TYPESTable, _
                                                         <System.Xml.Serialization.XmlArrayAttribute("E_T_MEM", [IsNullable]:=False, form:=System.Xml.Schema.XmlSchemaForm.Unqualified), System.Xml.Serialization.XmlArrayItemAttribute("item", IsNullable:=False, form:=System.Xml.Schema.XmlSchemaForm.Unqualified)> ByRef E_T_MEM As RRX_MEMTable, _
                                                         <System.Xml.Serialization.XmlArrayAttribute("E_T_NAMED_ATR", [IsNullable]:=False, form:=System.Xml.Schema.XmlSchemaForm.Unqualified), System.Xml.Serialization.XmlArrayItemAttribute("item", IsNullable:=False, form:=System.Xml.Schema.XmlSchemaForm.Unqualified)> ByRef E_T_NAMED_ATR As RRXWS_RENDER_ATRTable, _
                                                         <System.Xml.Serialization.XmlArrayAttribute("E_T_PRPTYS", [IsNullable]:=False, form:=System.Xml.Schema.XmlSchemaForm.Unqualified), System.Xml.Serialization.XmlArrayItemAttribute("item", IsNullable:=False, form:=System.Xml.Schema.XmlSchemaForm.Unqualified)> ByRef E_T_PRPTYS As RRX_PROPERTIESTable, _
                                                         <System.Xml.Serialization.XmlArrayAttribute("E_T_VAR", [IsNullable]:=False, form:=System.Xml.Schema.XmlSchemaForm.Unqualified), System.Xml.Serialization.XmlArrayItemAttribute("item", IsNullable:=False, form:=System.Xml.Schema.XmlSchemaForm.Unqualified)> ByRef E_T_VAR As RRX_VARTable)
            Dim rfcFunc As IRfcFunction = Nothing
            ' Fixed 0: this function has no E_SUBRC, so failure shows only through the invoke
            ' result.
            rfcFunc = Nco3Support.CreateRfcFunction(Me.mNCoDestination, "RRXWS_GET_RENDERER_INPUT_FLAT", 0)
            If Not (rfcFunc Is Nothing) Then
                ' I_ITEMID and I_PAGENO are the only inputs; no table or structure is sent.
                rfcFunc.SetValue("I_ITEMID", I_ITEMID)
                rfcFunc.SetValue("I_PAGENO", I_PAGENO)
                ' If the invoke fails, E_FORCE_STATEFULL and all twenty tables keep their entry
                ' values, so a caller cannot tell a failed call from a successful one that
                ' returned nothing unless it clears them first.
                If Nco3Support.InvokeRfcFunction(Me.mNCoDestination, rfcFunc, 0, Nothing) Then

                    ' The helper's result is assigned to a String without a cast; Option Strict
                    ' Off at the top of the file lets this compile even when the helper returns a
                    ' wider type.
                    E_FORCE_STATEFULL = Nco3Support.GetExportParameter(rfcFunc, "E_FORCE_STATEFULL")

                    ' The tables are read in alphabetical order of their backend names; the order
                    ' has no effect on the result, because each read is addressed by name.
                    Nco3Support.FillExportSapTable(rfcFunc, "E_T_ATR", GetType(RRX_ATR), CType(E_T_ATR, System.Collections.CollectionBase), True)
                    ' Column and row attribute data share the row class RRX_ATTR_DATA, so only the
                    ' backend table name tells them apart; swapping the names would swap the data
                    ' without any type error.
                    Nco3Support.FillExportSapTable(rfcFunc, "E_T_ATTR_DATA_COLUMNS", GetType(RRX_ATTR_DATA), CType(E_T_ATTR_DATA_COLUMNS, System.Collections.CollectionBase), True)
                    Nco3Support.FillExportSapTable(rfcFunc, "E_T_ATTR_DATA_ROWS", GetType(RRX_ATTR_DATA), CType(E_T_ATTR_DATA_ROWS, System.Collections.CollectionBase), True)
                    Nco3Support.FillExportSapTable(rfcFunc, "E_T_AXIS_ATTRS", GetType(RRX_AXIS_ATTRS), CType(E_T_AXIS_ATTRS, System.Collections.CollectionBase), True)
                    Nco3Support.FillExportSapTable(rfcFunc, "E_T_AXIS_CHARS", GetType(RRX_AXIS_CHARS), CType(E_T_AXIS_CHARS, System.Collections.CollectionBase), True)
                    ' Columns, rows and slicer all use RRX_AXIS_DATA rows; as with the attribute
                    ' data, the backend name in each call alone decides which argument receives
                    ' which axis.
                    Nco3Support.FillExportSapTable(rfcFunc, "E_T_AXIS_DATA_COLUMNS", GetType(RRX_AXIS_DATA), CType(E_T_AXIS_DATA_COLUMNS, System.Collections.CollectionBase), True)
                    Nco3Support.FillExportSapTable(rfcFunc, "E_T_AXIS_DATA_ROWS", GetType(RRX_AXIS_DATA), CType(E_T_AXIS_DATA_ROWS, System.Collections.CollectionBase), True)
                    Nco3Support.FillExportSapTable(rfcFunc, "E_T_AXIS_DATA_SLICER", GetType(RRX_AXIS_DATA), CType(E_T_AXIS_DATA_SLICER, System.Collections.CollectionBase), True)
                    Nco3Support.FillExportSapTable(rfcFunc, "E_T_AXIS_INFO", GetType(RRX_AXIS_INFO), CType(E_T_AXIS_INFO, System.Collections.CollectionBase), True)
                    Nco3Support.FillExportSapTable(rfcFunc, "E_T_CEL", GetType(RRX_CEL), CType(E_T_CEL, System.Collections.CollectionBase), True)
                    ' Cell data uses the row class BAPI6111CD, not an RRX_ class like the
                    ' neighbouring tables.
                    Nco3Support.FillExportSapTable(rfcFunc, "E_T_CELL_DATA", GetType(BAPI6111CD), CType(E_T_CELL_DATA, System.Collections.CollectionBase), True)
                    Nco3Support.FillExportSapTable(rfcFunc, "E_T_CON", GetType(RRX_CON), CType(E_T_CON, System.Collections.CollectionBase), True)
                    Nco3Support.FillExportSapTable(rfcFunc, "E_T_CUSTOM_ATR", GetType(BAPICONTEN), CType(E_T_CUSTOM_ATR, System.Collections.CollectionBase), True)
                    Nco3Support.FillExportSapTable(rfcFunc, "E_T_DIM", GetType(RRX_DIM), CType(E_T_DIM, System.Collections.CollectionBase), True)
                    Nco3Support.FillExportSapTable(rfcFunc, "E_T_FAC", GetType(RRX_FAC), CType(E_T_FAC, System.Collections.CollectionBase), True)
                    Nco3Support.FillExportSapTable(rfcFunc, "E_T_HRY_TYPES", GetType(RRX_HRY_TYPES), CType(E_T_HRY_TYPES, System.Collections.CollectionBase), True)
                    Nco3Support.FillExportSapTable(rfcFunc, "E_T_MEM", GetType(RRX_MEM), CType(E_T_MEM, System.Collections.CollectionBase), True)
                    ' E_T_NAMED_ATR takes RRXWS_RENDER_ATR rows, the same class the load item
                    ' methods return as E_T_RENDER_ATR and the save item methods send as
                    ' I_T_NAMED_ATR.
                    Nco3Support.FillExportSapTable(rfcFunc, "E_T_NAMED_ATR", GetType(RRXWS_RENDER_ATR), CType(E_T_NAMED_ATR, System.Collections.CollectionBase), True)
                    Nco3Support.FillExportSapTable(rfcFunc, "E_T_PRPTYS", GetType(RRX_PROPERTIES), CType(E_T_PRPTYS, System.Collections.CollectionBase), True)
                    ' The variables table is read last; like every other table here it is filled
                    ' only because the invoke returned True.
                    Nco3Support.FillExportSapTable(rfcFunc, "E_T_VAR", GetType(RRX_VAR), CType(E_T_VAR, System.Collections.CollectionBase), True)
                End If
            End If
        End Sub


        ''' <summary>
        ''' Calls RRXWS_WEBPUBGETF4: sends the parameter table I_T_PARAMS and returns E_SUBRC, the
        ''' E_T_CHAVT table of RSWEBPUB_S_ATR_F4 rows and an E_T_HTML table. RRXWS_WEBPUBGETVH
        ''' further down sends the same kind of parameter rows plus context and object XML, and
        ''' returns more outputs.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethod("http://tempuri.org/RRXWS_WEBPUBGETF4", RequestNamespace:="urn:sap-com:document:sap:rfc:functions", RequestElementName:="RRXWS_WEBPUBGETF4", ResponseNamespace:="urn:sap-com:document:sap:rfc:functions", ResponseElementName:="RRXWS_WEBPUBGETF4.Response")> _
        Public Overridable Sub RRXWS_WEBPUBGETF4(<System.Xml.Serialization.XmlElementAttribute("E_SUBRC", [IsNullable]:=False, form:=System.Xml.Schema.XmlSchemaForm.Unqualified)> ByRef E_SUBRC As Integer, <System.Xml.Serialization.XmlArrayAttribute("E_T_CHAVT", [IsNullable]:=False, form:=System.Xml.Schema.XmlSchemaForm.Unqualified), System.Xml.Serialization.XmlArrayItemAttribute("item", IsNullable:=False, form:=System.Xml.Schema.XmlSchemaForm.Unqualified)> ByRef E_T_CHAVT As RSWEBPUB_S_ATR_F4Table, <System.Xml.Serialization.XmlArrayAttribute("E_T_HTML", [IsNullable]:=False, form:=System.Xml.Schema.XmlSchemaForm.Unqualified), System.Xml.Serialization.XmlArrayItemAttribute("item", IsNullable:=False, form:=System.Xml.Schema.XmlSchemaForm.Unqualified)> ByRef E_T_HTML As W3HTMLTable, <System.Xml.Serialization.XmlArrayAttribute("I_T_PARAMS", [IsNullable]:=False, form:=System.Xml.Schema.XmlSchemaForm.Unqualified), System.Xml.Serialization.XmlArrayItemAttribute("item", IsNullable:=False, form:=System.Xml.Schema.XmlSchemaForm.Unqualified)> ByRef I_T_PARAMS As RSWEBPUB_S_PARAMETERTable)
            Dim rfcFunc As IRfcFunction = Nothing
            ' E_SUBRC goes to the helper instead of 0, as in every method that has a return code.
            rfcFunc = Nco3Support.CreateRfcFunction(Me.mNCoDestination, "RRXWS_WEBPUBGETF4", E_SUBRC)
            If Not (rfcFunc Is Nothing) Then
                ' Parameter rows must be in place before the invoke; each row is an
                ' RSWEBPUB_S_PARAMETER.
                Nco3Support.FillImportSapTable(rfcFunc, "I_T_PARAMS", GetType(RSWEBPUB_S_PARAMETER), I_T_PARAMS)
                If (Nco3Support.InvokeRfcFunction(Me.mNCoDestination, rfcFunc, E_SUBRC, Nothing)) Then
                    ' Same rule as in RRXWS_MIME_EXPORT: the backend's code replaces E_SUBRC only
                    ' while it is still 0, so a non-zero value present after the invoke wins over
                    ' the backend's.
                    If E_SUBRC = 0 Then
                        E_SUBRC = CInt(Nco3Support.GetExportParameter(rfcFunc, "E_SUBRC"))
                    End If
                    ' Both tables are filled after a successful invoke whatever E_SUBRC turned out
                    ' to be.
                    Nco3Support.FillExportSapTable(rfcFunc, "E_T_CHAVT", GetType(RSWEBPUB_S_ATR_F4), CType(E_T_CHAVT, System.Collections.CollectionBase), True)
                    Nco3Support.FillExportSapTable(rfcFunc, "E_T_HTML", GetType(W3HTML), CType(E_T_HTML, System.Collections.CollectionBase), True)
                End If
            End If
        End Sub


        ''' <summary>
        ''' Calls RRXWS_RENDERER_GET for one publisher and returns a single BAPIRET2 RETURN
        ''' structure plus three tables. RRXWS_RENDERER_GET_I above returns the same three tables
        ''' without a publisher input, but adds E_T_FIXVAL and reports messages as a table.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethod("http://tempuri.org/RRXWS_RENDERER_GET", RequestNamespace:="urn:sap-com:document:sap:rfc:functions", RequestElementName:="RRXWS_RENDERER_GET", ResponseNamespace:="urn:sap-com:document:sap:rfc:functions", ResponseElementName:="RRXWS_RENDERER_GET.Response")> _
        Public Overridable Sub RRXWS_RENDERER_GET(<System.Xml.Serialization.XmlElementAttribute("I_PUBLISHER", [IsNullable]:=False, form:=System.Xml.Schema.XmlSchemaForm.Unqualified)> ByVal I_PUBLISHER As String, <System.Xml.Serialization.XmlElementAttribute("RETURN", [IsNullable]:=False, form:=System.Xml.Schema.XmlSchemaForm.Unqualified)> ByRef [RETURN] As BAPIRET2, <System.Xml.Serialization.XmlArrayAttribute("E_T_ATTR_DEP", [IsNullable]:=False, form:=System.Xml.Schema.XmlSchemaForm.Unqualified), System.Xml.Serialization.XmlArrayItemAttribute("item", IsNullable:=False, form:=System.Xml.Schema.XmlSchemaForm.Unqualified)> ByRef E_T_ATTR_DEP As RRXWS_RENDERER_DEPTable, <System.Xml.Serialization.XmlArrayAttribute("E_T_ATTRIBUTE", [IsNullable]:=False, form:=System.Xml.Schema.XmlSchemaForm.Unqualified), System.Xml.Serialization.XmlArrayItemAttribute("item", IsNullable:=False, form:=System.Xml.Schema.XmlSchemaForm.Unqualified)> ByRef E_T_ATTRIBUTE As RRXWS_ATTRIBUTETable, <System.Xml.Serialization.XmlArrayAttribute("E_T_RENDERER", [IsNullable]:=False, form:=System.Xml.Schema.XmlSchemaForm.Unqualified), System.Xml.Serialization.XmlArrayItemAttribute("item", IsNullable:=False, form:=System.Xml.Schema.XmlSchemaForm.Unqualified)> ByRef E_T_RENDERER As RRXWS_RENDERERTable)
            Dim rfcFunc As IRfcFunction = Nothing
            ' Fixed 0, since this function reports through RETURN rather than through E_SUBRC.
            rfcFunc = Nco3Support.CreateRfcFunction(Me.mNCoDestination, "RRXWS_RENDERER_GET", 0)
            If Not (rfcFunc Is Nothing) Then
                ' The publisher is the only input, set before the invoke.
                rfcFunc.SetValue("I_PUBLISHER", I_PUBLISHER)
                If Nco3Support.InvokeRfcFunction(Me.mNCoDestination, rfcFunc, 0, Nothing) Then
                    ' RETURN is written in brackets because Return is a Visual Basic keyword. It
                    ' is passed as the caller's ByRef variable, not through CType, so the
                    ' structure helper may receive and fill the caller's own reference. It is read
                    ' only on success, so on failure it keeps the caller's value.
                    Nco3Support.FillExportSapStructure(rfcFunc, "RETURN", GetType(BAPIRET2), [RETURN])
                    Nco3Support.FillExportSapTable(rfcFunc, "E_T_ATTR_DEP", GetType(RRXWS_RENDERER_DEP), CType(E_T_ATTR_DEP, System.Collections.CollectionBase), True)
                    Nco3Support.FillExportSapTable(rfcFunc, "E_T_ATTRIBUTE", GetType(RRXWS_ATTRIBUTE), CType(E_T_ATTRIBUTE, System.Collections.CollectionBase), True)
                    ' The renderer list comes last; its rows are RRXWS_RENDERER, as in
                    ' RRXWS_RENDERER_GET_I.
                    Nco3Support.FillExportSapTable(rfcFunc, "E_T_RENDERER", GetType(RRXWS_RENDERER), CType(E_T_RENDERER, System.Collections.CollectionBase), True)
                End If
            End If
        End Sub


        ''' <summary>
        ''' Calls RRXWS_GET_ITEM_TAG with the same six strings as RRXWS_GET_ITEM_TAG_I and returns
        ''' E_T_HTML. It also sends and receives the C_S_RETURN structure, so the caller's BAPIRET2
        ''' both goes into the call and comes back updated.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethod("http://tempuri.org/RRXWS_GET_ITEM_TAG", RequestNamespace:="urn:sap-com:document:sap:rfc:functions", RequestElementName:="RRXWS_GET_ITEM_TAG", ResponseNamespace:="urn:sap-com:document:sap:rfc:functions", ResponseElementName:="RRXWS_GET_ITEM_TAG.Response")> _
        Public Overridable Sub RRXWS_GET_ITEM_TAG(<System.Xml.Serialization.XmlElementAttribute("I_ITEM_NAME", [IsNullable]:=False, form:=System.Xml.Schema.XmlSchemaForm.Unqualified)> ByVal I_ITEM_NAME As String, <System.Xml.Serialization.XmlElementAttribute("I_ITEMID", [IsNullable]:=False, form:=System.Xml.Schema.XmlSchemaForm.Unqualified)> ByVal I_ITEMID As String, <System.Xml.Serialization.XmlElementAttribute("I_VIEW_NAME", [IsNullable]:=False, form:=System.Xml.Schema.XmlSchemaForm.Unqualified)> ByVal I_VIEW_NAME As String, <System.Xml.Serialization.XmlElementAttribute("I_VIEWID", [IsNullable]:=False, form:=System.Xml.Schema.XmlSchemaForm.Unqualified)> ByVal I_VIEWID As String, <System.Xml.Serialization.XmlElementAttribute("I_WBID_ITEM", [IsNullable]:=False, form:=System.Xml.Schema.XmlSchemaForm.Unqualified)> ByVal I_WBID_ITEM As String, <System.Xml.Serialization.XmlElementAttribute("I_WBID_VIEW", [IsNullable]:=False, form:=System.Xml.Schema.XmlSchemaForm.Unqualified)> ByVal I_WBID_VIEW As String, <System.Xml.Serialization.XmlElementAttribute("C_S_RETURN", [IsNullable]:=False, form:=System.Xml.Schema.XmlSchemaForm.Unqualified)> ByRef C_S_RETURN As BAPIRET2, <System.Xml.Serialization.XmlArrayAttribute("E_T_HTML", [IsNullable]:=False, form:=System.Xml.Schema.XmlSchemaForm.Unqualified), System.Xml.Serialization.XmlArrayItemAttribute("item", IsNullable:=False, form:=System.Xml.Schema.XmlSchemaForm.Unqualified)> ByRef E_T_HTML As W3HTMLTable)
            Dim rfcFunc As IRfcFunction = Nothing
            ' Fixed 0: status comes back through C_S_RETURN, not through a numeric code.
            rfcFunc = Nco3Support.CreateRfcFunction(Me.mNCoDestination, "RRXWS_GET_ITEM_TAG", 0)
            If Not (rfcFunc Is Nothing) Then
                rfcFunc.SetValue("I_ITEM_NAME", I_ITEM_NAME)
                rfcFunc.SetValue("I_ITEMID", I_ITEMID)
                rfcFunc.SetValue("I_VIEW_NAME", I_VIEW_NAME)
                rfcFunc.SetValue("I_VIEWID", I_VIEWID)
                rfcFunc.SetValue("I_WBID_ITEM", I_WBID_ITEM)
                rfcFunc.SetValue("I_WBID_VIEW", I_WBID_VIEW)
                ' C_S_RETURN is copied in as an import before the invoke; without this step the
                ' backend would start from an empty structure instead of the caller's content.
                Nco3Support.FillImportSapStructure(rfcFunc, "C_S_RETURN", GetType(BAPIRET2), C_S_RETURN)
                ' A False result skips both reads below, so C_S_RETURN keeps the content the
                ' caller sent.
                If Nco3Support.InvokeRfcFunction(Me.mNCoDestination, rfcFunc, 0, Nothing) Then
                    ' The same structure is read back under the same name after the call, making
                    ' it a round trip: what the caller sent in is replaced by what the backend
                    ' left there.
                    Nco3Support.FillExportSapStructure(rfcFunc, "C_S_RETURN", GetType(BAPIRET2), C_S_RETURN)
                    ' HTML rows come back as W3HTML, the same row class as E_T_ITEM in
                    ' RRXWS_GET_ITEM_TAG_I.
                    Nco3Support.FillExportSapTable(rfcFunc, "E_T_HTML", GetType(W3HTML), CType(E_T_HTML, System.Collections.CollectionBase), True)
                End If
            End If
        End Sub


        ''' <summary>
        ''' Calls RRXWS_SAVE_ITEM_I: sends the item, view and workbook ids plus custom and named
        ''' attribute tables, and returns messages in the BAPIRET2 table E_T_RETURN. RRXWS_SAVE_ITEM
        ''' below sends the same inputs but reports through C_S_RETURN.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethod("http://tempuri.org/RRXWS_SAVE_ITEM_I", RequestNamespace:="urn:sap-com:document:sap:rfc:functions", RequestElementName:="RRXWS_SAVE_ITEM_I", ResponseNamespace:="urn:sap-com:document:sap:rfc:functions", ResponseElementName:="RRXWS_SAVE_ITEM_I.Response")> _
        Public Overridable Sub RRXWS_SAVE_ITEM_I(<System.Xml.Serialization.XmlElementAttribute("I_ITEMID", [IsNullable]:=False, form:=System.Xml.Schema.XmlSchemaForm.Unqualified)> ByVal I_ITEMID As String, <System.Xml.Serialization.XmlElementAttribute("I_VIEWID", [IsNullable]:=False, form:=System.Xml.Schema.XmlSchemaForm.Unqualified)> ByVal I_VIEWID As String, <System.Xml.Serialization.XmlElementAttribute("I_WBID", [IsNullable]:=False, form:=System.Xml.Schema.XmlSchemaForm.Unqualified)> ByVal I_WBID As String, <System.Xml.Serialization.XmlArrayAttribute("E_T_RETURN", [IsNullable]:=False, form:=System.Xml.Schema.XmlSchemaForm.Unqualified), System.Xml.Serialization.XmlArrayItemAttribute("item", IsNullable:=False, form:=System.Xml.Schema.XmlSchemaForm.Unqualified)> ByRef E_T_RETURN As BAPIRET2Table, <System.Xml.Serialization.XmlArrayAttribute("I_T_CUSTOM_ATR", [IsNullable]:=False, form:=System.Xml.Schema.XmlSchemaForm.Unqualified), System.Xml.Serialization.XmlArrayItemAttribute("item", IsNullable:=False, form:=System.Xml.Schema.XmlSchemaForm.Unqualified)> ByRef I_T_CUSTOM_ATR As BAPICONTENTable, <System.Xml.Serialization.XmlArrayAttribute("I_T_NAMED_ATR", [IsNullable]:=False, form:=System.Xml.Schema.XmlSchemaForm.Unqualified), System.Xml.Serialization.XmlArrayItemAttribute("item", IsNullable:=False, form:=System.Xml.Schema.XmlSchemaForm.Unqualified)> ByRef I_T_NAMED_ATR As RRXWS_RENDER_ATRTable)
            Dim rfcFunc As IRfcFunction = Nothing
            ' Fixed 0, since errors are reported only through E_T_RETURN.
            rfcFunc = Nco3Support.CreateRfcFunction(Me.mNCoDestination, "RRXWS_SAVE_ITEM_I", 0)
            If Not (rfcFunc Is Nothing) Then
                ' The three ids are set by name before the tables are filled; all of this has to
                ' happen before the invoke.
                rfcFunc.SetValue("I_ITEMID", I_ITEMID)
                rfcFunc.SetValue("I_VIEWID", I_VIEWID)
                rfcFunc.SetValue("I_WBID", I_WBID)
                ' The attribute tables are sent only; they are not read back after the call, so
                ' rows the backend might change in them do not return to the caller.
                Nco3Support.FillImportSapTable(rfcFunc, "I_T_CUSTOM_ATR", GetType(BAPICONTEN), I_T_CUSTOM_ATR)
                ' Named attributes travel as RRXWS_RENDER_ATR rows, the class that the load item
                ' methods return as E_T_RENDER_ATR.
                Nco3Support.FillImportSapTable(rfcFunc, "I_T_NAMED_ATR", GetType(RRXWS_RENDER_ATR), I_T_NAMED_ATR)
                If Nco3Support.InvokeRfcFunction(Me.mNCoDestination, rfcFunc, 0, Nothing) Then
                    ' The message table is the only export and is filled only on a successful
                    ' invoke; on failure it keeps the caller's rows.
                    Nco3Support.FillExportSapTable(rfcFunc, "E_T_RETURN", GetType(BAPIRET2), CType(E_T_RETURN, System.Collections.CollectionBase), True)
                End If
            End If
        End Sub


        ''' <summary>
        ''' Calls RRXWS_WEB_PUB_GET_F4_LIST, whose C_T_PARAMS table is both sent before the call and
        ''' read back after it, and whose return code arrives in E_SUBRC.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethod("http://tempuri.org/RRXWS_WEB_PUB_GET_F4_LIST", RequestNamespace:="urn:sap-com:document:sap:rfc:functions", RequestElementName:="RRXWS_WEB_PUB_GET_F4_LIST", ResponseNamespace:="urn:sap-com:document:sap:rfc:functions", ResponseElementName:="RRXWS_WEB_PUB_GET_F4_LIST.Response")> _
        Public Overridable Sub RRXWS_WEB_PUB_GET_F4_LIST(<System.Xml.Serialization.XmlElementAttribute("E_SUBRC", [IsNullable]:=False, form:=System.Xml.Schema.XmlSchemaForm.Unqualified)> ByRef E_SUBRC As Integer, <System.Xml.Serialization.XmlArrayAttribute("C_T_PARAMS", [IsNullable]:=False, form:=System.Xml.Schema.XmlSchemaForm.Unqualified), System.Xml.Serialization.XmlArrayItemAttribute("item", IsNullable:=False, form:=System.Xml.Schema.XmlSchemaForm.Unqualified)> ByRef C_T_PARAMS As RRXWS_S_F4_LISTTable)
            Dim rfcFunc As IRfcFunction = Nothing
            ' E_SUBRC is handed to the helper like in the other return-code methods.
            rfcFunc = Nco3Support.CreateRfcFunction(Me.mNCoDestination, "RRXWS_WEB_PUB_GET_F4_LIST", E_SUBRC)
            If Not (rfcFunc Is Nothing) Then
                ' The caller's rows go in as RRXWS_S_F4_LIST before the invoke.
                Nco3Support.FillImportSapTable(rfcFunc, "C_T_PARAMS", GetType(RRXWS_S_F4_LIST), C_T_PARAMS)
                If (Nco3Support.InvokeRfcFunction(Me.mNCoDestination, rfcFunc, E_SUBRC, Nothing)) Then
                    ' The backend's E_SUBRC is taken only if the value is still 0 after the
                    ' invoke; otherwise the existing non-zero value is returned.
                    If E_SUBRC = 0 Then
                        E_SUBRC = CInt(Nco3Support.GetExportParameter(rfcFunc, "E_SUBRC"))
                    End If
                    ' The same backend name and the same caller collection are used for the
                    ' export, so C_T_PARAMS is a round trip like the C_S_RETURN structures
                    ' elsewhere; the True flag passed to the helper controls how it fills the
                    ' collection.
                    Nco3Support.FillExportSapTable(rfcFunc, "C_T_PARAMS", GetType(RRXWS_S_F4_LIST), CType(C_T_PARAMS, System.Collections.CollectionBase), True)
                End If
            End If
        End Sub


        ''' <summary>
        ''' Calls RRXWS_SAVE_ITEM: sends the ids and both attribute tables like RRXWS_SAVE_ITEM_I,
        ''' but reports through the C_S_RETURN structure, which is sent in and read back.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethod("http://tempuri.org/RRXWS_SAVE_ITEM", RequestNamespace:="urn:sap-com:document:sap:rfc:functions", RequestElementName:="RRXWS_SAVE_ITEM", ResponseNamespace:="urn:sap-com:document:sap:rfc:functions", ResponseElementName:="RRXWS_SAVE_ITEM.Response")> _
        Public Overridable Sub RRXWS_SAVE_ITEM(<System.Xml.Serialization.XmlElementAttribute("I_ITEMID", [IsNullable]:=False, form:=System.Xml.Schema.XmlSchemaForm.Unqualified)> ByVal I_ITEMID As String, <System.Xml.Serialization.XmlElementAttribute("I_VIEWID", [IsNullable]:=False, form:=System.Xml.Schema.XmlSchemaForm.Unqualified)> ByVal I_VIEWID As String, <System.Xml.Serialization.XmlElementAttribute("I_WBID", [IsNullable]:=False, form:=System.Xml.Schema.XmlSchemaForm.Unqualified)> ByVal I_WBID As String, <System.Xml.Serialization.XmlElementAttribute("C_S_RETURN", [IsNullable]:=False, form:=System.Xml.Schema.XmlSchemaForm.Unqualified)> ByRef C_S_RETURN As BAPIRET2, <System.Xml.Serialization.XmlArrayAttribute("I_T_CUSTOM_ATR", [IsNullable]:=False, form:=System.Xml.Schema.XmlSchemaForm.Unqualified), System.Xml.Serialization.XmlArrayItemAttribute("item", IsNullable:=False, form:=System.Xml.Schema.XmlSchemaForm.Unqualified)> ByRef I_T_CUSTOM_ATR As BAPICONTENTable, <System.Xml.Serialization.XmlArrayAttribute("I_T_NAMED_ATR", [IsNullable]:=False, form:=System.Xml.Schema.XmlSchemaForm.Unqualified), System.Xml.Serialization.XmlArrayItemAttribute("item", IsNullable:=False, form:=System.Xml.Schema.XmlSchemaForm.Unqualified)> ByRef I_T_NAMED_ATR As RRXWS_RENDER_ATRTable)
            Dim rfcFunc As IRfcFunction = Nothing
            ' Fixed 0; the only status returned is C_S_RETURN.
            rfcFunc = Nco3Support.CreateRfcFunction(Me.mNCoDestination, "RRXWS_SAVE_ITEM", 0)
            If Not (rfcFunc Is Nothing) Then
                rfcFunc.SetValue("I_ITEMID", I_ITEMID)
                rfcFunc.SetValue("I_VIEWID", I_VIEWID)
                rfcFunc.SetValue("I_WBID", I_WBID)
                ' C_S_RETURN is filled before the invoke so the backend starts from the caller's
                ' content; it is filled before the tables, but because everything is addressed by
                ' name this order does not change what is sent.
                Nco3Support.FillImportSapStructure(rfcFunc, "C_S_RETURN", GetType(BAPIRET2), C_S_RETURN)
                ' Custom attributes go out as BAPICONTEN rows and, as in RRXWS_SAVE_ITEM_I, are
                ' not read back.
                Nco3Support.FillImportSapTable(rfcFunc, "I_T_CUSTOM_ATR", GetType(BAPICONTEN), I_T_CUSTOM_ATR)
                Nco3Support.FillImportSapTable(rfcFunc, "I_T_NAMED_ATR", GetType(RRXWS_RENDER_ATR), I_T_NAMED_ATR)
                If Nco3Support.InvokeRfcFunction(Me.mNCoDestination, rfcFunc, 0, Nothing) Then
                    ' C_S_RETURN is the only value read back, and only when the invoke succeeded;
                    ' otherwise the caller's structure is unchanged.
                    Nco3Support.FillExportSapStructure(rfcFunc, "C_S_RETURN", GetType(BAPIRET2), C_S_RETURN)
                End If
            End If
        End Sub


        ''' <summary>
        ''' Calls RRXWS_SAVE_VIEW with five strings, a C_S_RETURN structure and ten view tables, and
        ''' returns E_SUBRC, the updated C_S_RETURN and an E_T_MSG table of W3HTML rows. The ten
        ''' tables are the nine that RRXWS_LOAD_VIEW returns plus I_T_DRILL, which has no
        ''' counterpart among the load outputs, so a caller must build it separately. I_OVERWRITE is
        ''' passed as a String and sent as given, with no translation here.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethod("http://tempuri.org/RRXWS_SAVE_VIEW", RequestNamespace:="urn:sap-com:document:sap:rfc:functions", RequestElementName:="RRXWS_SAVE_VIEW", ResponseNamespace:="urn:sap-com:document:sap:rfc:functions", ResponseElementName:="RRXWS_SAVE_VIEW.Response")> _
        Public Overridable Sub RRXWS_SAVE_VIEW(<System.Xml.Serialization.XmlElementAttribute("I_DESCRIPTION", [IsNullable]:=False, form:=System.Xml.Schema.XmlSchemaForm.Unqualified)> ByVal I_DESCRIPTION As String, <System.Xml.Serialization.XmlElementAttribute("I_OVERWRITE", [IsNullable]:=False, form:=System.Xml.Schema.XmlSchemaForm.Unqualified)> ByVal I_OVERWRITE As String, <System.Xml.Serialization.XmlElementAttribute("I_VIEWID", [IsNullable]:=False, form:=System.Xml.Schema.XmlSchemaForm.Unqualified)> ByVal I_VIEWID As String, <System.Xml.Serialization.XmlElementAttribute("I_VIEWIDGLOBAL", [IsNullable]:=False, form:=System.Xml.Schema.XmlSchemaForm.Unqualified)> ByVal I_VIEWIDGLOBAL As String, <System.Xml.Serialization.XmlElementAttribute("I_WBID", [IsNullable]:=False, form:=System.Xml.Schema.XmlSchemaForm.Unqualified)> ByVal I_WBID As String, <System.Xml.Serialization.XmlElementAttribute("C_S_RETURN", [IsNullable]:=False, form:=System.Xml.Schema.XmlSchemaForm.Unqualified)> ByRef C_S_RETURN As BAPIRET2, <System.Xml.Serialization.XmlElementAttribute("E_SUBRC", [IsNullable]:=False, form:=System.Xml.Schema.XmlSchemaForm.Unqualified)> ByRef E_SUBRC As Integer, <System.Xml.Serialization.XmlArrayAttribute("E_T_MSG", [IsNullable]:=False, form:=System.Xml.Schema.XmlSchemaForm.Unqualified), System.Xml.Serialization.XmlArrayItemAttribute("item", IsNullable:=False, form:=System.Xml.Schema.XmlSchemaForm.Unqualified)> ByRef E_T_MSG As W3HTMLTable, <System.Xml.Serialization.XmlArrayAttribute("I_T_ATR", [IsNullable]:=False, form:=System.Xml.Schema.XmlSchemaForm.Unqualified), System.Xml.Serialization.XmlArrayItemAttribute("item", IsNullable:=False, form:=System.Xml.Schema.XmlSchemaForm.Unqualified)> ByRef I_T_ATR As RRX_ATRTable, <System.Xml.Serialization.XmlArrayAttribute("I_T_CEL", [IsNullable]:=False, form:=System.Xml.Schema.XmlSchemaForm.Unqualified), System.Xml.Serialization.XmlArrayItemAttribute("item", IsNullable:=False, form:=System.Xml.Schema.XmlSchemaForm.Unqualified)> ByRef I_T_CEL As RRX_CELTable, <System.Xml.Serialization.XmlArrayAttribute("I_T_CON", [IsNullable]:=False, form:=System.Xml.Schema.XmlSchemaForm.Unqualified), System.Xml.Serialization.XmlArrayItemAttribute("item", IsNullable:=False, form:=System.Xml.Schema.XmlSchemaForm.Unqualified)> ByRef I_T_CON As RRX_CONTable, <System.Xml.Serialization.XmlArrayAttribute("I_T_DIM", [IsNullable]:=False, form:=System.Xml.Schema.XmlSchemaForm.Unqualified), System.Xml.Serialization.XmlArrayItemAttribute("item", IsNullable:=False, form:=System.Xml.Schema.XmlSchemaForm.Unqualified)> ByRef I_T_DIM As RRX_DIMTable, <System.Xml.Serialization.XmlArrayAttribute("I_T_DRILL", [IsNullable]:=False, form:=System.Xml.Schema.XmlSchemaForm.Unqualified), System.Xml.Serialization.XmlArrayItemAttribute("item", IsNullable:=False, form:=System.Xml.Schema.XmlSchemaForm.Unqualified)> ByRef I_T_DRILL As RRX_DRILLTable, <System.Xml.Serialization.XmlArrayAttribute("I_T_FAC", [IsNullable]:=False, form:=System.Xml.Schema.XmlSchemaForm.Unqualified), System.Xml.Serialization.XmlArrayItemAttribute("item", IsNullable:=False, form:=System.Xml.Schema.XmlSchemaForm.Unqualified)> ByRef I_T_FAC As RRX_FACTable, <System.Xml.Serialization.XmlArrayAttribute("I_T_HRY_TYPES", [IsNullable]:=False, form:=System.Xml.Schema.XmlSchemaForm.Unqualified), System.Xml.Serialization.XmlArrayItemAttribute("item", IsNullable:=False, form:=System.Xml.Schema.XmlSchemaForm.Unqualified)> ByRef I_T_HRY_TYPES As RRX_HRY_TYPESTable, <System.Xml.Serialization.XmlArrayAttribute("I_T_MEM", [IsNullable]:=False, form:=System.Xml.Schema.XmlSchemaForm.Unqualified), System.Xml.Serialization.XmlArrayItemAttribute("item", IsNullable:=False, form:=System.Xml.Schema.XmlSchemaForm.Unqualified)> ByRef I_T_MEM As RRX_MEMTable, <System.Xml.Serialization.XmlArrayAttribute("I_T_PRPTYS", [IsNullable]:=False, form:=System.Xml.Schema.XmlSchemaForm.Unqualified), System.Xml.Serialization.XmlArrayItemAttribute("item", IsNullable:=False, form:=System.Xml.Schema.XmlSchemaForm.Unqualified)> ByRef I_T_PRPTYS As RRX_PROPERTIESTable, <System.Xml.Serialization.XmlArrayAttribute("I_T_VAR", [IsNullable]:=False, form:=System.Xml.Schema.XmlSchemaForm.Unqualified), System.Xml.Serialization.XmlArrayItemAttribute("item", IsNullable:=False, form:=System.Xml.Schema.XmlSchemaForm.Unqualified)> ByRef I_T_VAR As RRX_VARTable)
            Dim rfcFunc As IRfcFunction = Nothing
            ' E_SUBRC goes to the create helper, as in the other return-code methods.
            rfcFunc = Nco3Support.CreateRfcFunction(Me.mNCoDestination, "RRXWS_SAVE_VIEW", E_SUBRC)
            If Not (rfcFunc Is Nothing) Then
                ' The five scalar inputs are set by name; I_VIEWID and I_VIEWIDGLOBAL are two
                ' separate parameters and are sent exactly as given.
                rfcFunc.SetValue("I_DESCRIPTION", I_DESCRIPTION)
                rfcFunc.SetValue("I_OVERWRITE", I_OVERWRITE)
                rfcFunc.SetValue("I_VIEWID", I_VIEWID)
                rfcFunc.SetValue("I_VIEWIDGLOBAL", I_VIEWIDGLOBAL)
                rfcFunc.SetValue("I_WBID", I_WBID)
                ' C_S_RETURN is sent in before the call so the backend sees the caller's
                ' structure, and is read back after it.
                Nco3Support.FillImportSapStructure(rfcFunc, "C_S_RETURN", GetType(BAPIRET2), C_S_RETURN)
                ' The ten tables follow in alphabetical order of their backend names; each row
                ' class matches the one RRXWS_LOAD_VIEW uses for the table of the same name.
                Nco3Support.FillImportSapTable(rfcFunc, "I_T_ATR", GetType(RRX_ATR), I_T_ATR)
                Nco3Support.FillImportSapTable(rfcFunc, "I_T_CEL", GetType(RRX_CEL), I_T_CEL)
                Nco3Support.FillImportSapTable(rfcFunc, "I_T_CON", GetType(RRX_CON), I_T_CON)
                Nco3Support.FillImportSapTable(rfcFunc, "I_T_DIM", GetType(RRX_DIM), I_T_DIM)
                ' I_T_DRILL is the one table sent here that none of the load methods in this class
                ' return.
                Nco3Support.FillImportSapTable(rfcFunc, "I_T_DRILL", GetType(RRX_DRILL), I_T_DRILL)
                Nco3Support.FillImportSapTable(rfcFunc, "I_T_FAC", GetType(RRX_FAC), I_T_FAC)
                Nco3Support.FillImportSapTable(rfcFunc, "I_T_HRY_TYPES", GetType(RRX_HRY_TYPES), I_T_HRY_TYPES)
                Nco3Support.FillImportSapTable(rfcFunc, "I_T_MEM", GetType(RRX_MEM), I_T_MEM)
                Nco3Support.FillImportSapTable(rfcFunc, "I_T_PRPTYS", GetType(RRX_PROPERTIES), I_T_PRPTYS)
                Nco3Support.FillImportSapTable(rfcFunc, "I_T_VAR", GetType(RRX_VAR), I_T_VAR)
                ' All exports below depend on this result; on False, E_SUBRC, C_S_RETURN and
                ' E_T_MSG keep their entry values.
                If (Nco3Support.InvokeRfcFunction(Me.mNCoDestination, rfcFunc, E_SUBRC, Nothing)) Then
                    ' The backend's E_SUBRC is read only while the local value is 0, so a non-zero
                    ' value already present after the invoke is kept.
                    If E_SUBRC = 0 Then
                        E_SUBRC = CInt(Nco3Support.GetExportParameter(rfcFunc, "E_SUBRC"))
                    End If
                    ' C_S_RETURN is read back whatever E_SUBRC says, so callers may get both a
                    ' non-zero code and detailed messages in the structure.
                    Nco3Support.FillExportSapStructure(rfcFunc, "C_S_RETURN", GetType(BAPIRET2), C_S_RETURN)
                    ' Messages come back as W3HTML rows, the same row class used for HTML output
                    ' elsewhere, not as BAPIRET2 rows.
                    Nco3Support.FillExportSapTable(rfcFunc, "E_T_MSG", GetType(W3HTML), CType(E_T_MSG, System.Collections.CollectionBase), True)
                End If
            End If
        End Sub

        ''' <summary>
        ''' Calls RRXWS_WEBPUBGETVH with context XML, object XML, an XPath string, a template id, a
        ''' parameter metadata structure and parameter rows, and returns a result string, message
        ''' information and three tables. Unlike the other methods, its table arguments use the
        ''' RSWEBPUB_T_, RRXW3THTML and BICS_PROV_T_ collection classes instead of the classes
        ''' ending in Table, but the casts below still need them to derive from CollectionBase.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethod("http://tempuri.org/RRXWS_WEBPUBGETVH", RequestNamespace:="urn:sap-com:document:sap:rfc:functions", RequestElementName:="RRXWS_WEBPUBGETVH", ResponseNamespace:="urn:sap-com:document:sap:rfc:functions", ResponseElementName:="RRXWS_WEBPUBGETVH.Response")> _
        Public Overridable Sub RRXWS_WEBPUBGETVH(<System.Xml.Serialization.XmlElementAttribute("I_CONTEXTXML", [IsNullable]:=False, form:=System.Xml.Schema.XmlSchemaForm.Unqualified)> ByVal I_CONTEXTXML As String, _
                                                 <System.Xml.Serialization.XmlElementAttribute("I_OBJECTXML", [IsNullable]:=False, form:=System.Xml.Schema.XmlSchemaForm.Unqualified)> ByVal I_OBJECTXML As String, _
                                                 <System.Xml.Serialization.XmlElementAttribute("I_PARAMMETADATA", [IsNullable]:=False, form:=System.Xml.Schema.XmlSchemaForm.Unqualified)> ByVal I_PARAMMETADATA As RSZWMD_X_ITEMPARAM, _
                                                 <System.Xml.Serialization.XmlElementAttribute("I_PARAMXPATH", [IsNullable]:=False, form:=System.Xml.Schema.XmlSchemaForm.Unqualified)> ByVal I_PARAMXPATH As String, _
                                                 <System.Xml.Serialization.XmlElementAttribute("I_TMPLID", [IsNullable]:=False, form:=System.Xml.Schema.XmlSchemaForm.Unqualified)> ByVal I_TMPLID As String, _
                                                 <System.Xml.Serialization.XmlElementAttribute("E_MAX_MESSAGE_TYPE", [IsNullable]:=False, form:=System.Xml.Schema.XmlSchemaForm.Unqualified)> ByRef E_MAX_MESSAGE_TYPE As String, _
                                                 <System.Xml.Serialization.XmlElementAttribute("E_MESSAGES", [IsNullable]:=False, form:=System.Xml.Schema.XmlSchemaForm.Unqualified)> ByRef E_MESSAGES As String, _
                                                 <System.Xml.Serialization.XmlElementAttribute("E_RESULT", [IsNullable]:=False, form:=System.Xml.Schema.XmlSchemaForm.Unqualified)> ByRef E_RESULT As String, _
                                                 <System.Xml.Serialization.XmlElementAttribute("E_SUBRC", [IsNullable]:=False, form:=System.Xml.Schema.XmlSchemaForm.Unqualified)> ByRef E_SUBRC As Integer, _
                                                 <System.Xml.Serialization.XmlArrayAttribute("E_T_CHAVT", [IsNullable]:=False, form:=System.Xml.Schema.XmlSchemaForm.Unqualified), System.Xml.Serialization.XmlArrayItemAttribute("item", IsNullable:=False, form:=System.Xml.Schema.XmlSchemaForm.Unqualified)> ByRef E_T_CHAVT As RSWEBPUB_T_ATR_F4, _
                                                 <System.Xml.Serialization.XmlArrayAttribute("E_T_HTML", [IsNullable]:=False, form:=System.Xml.Schema.XmlSchemaForm.Unqualified), System.Xml.Serialization.XmlArrayItemAttribute("item", IsNullable:=False, form:=System.Xml.Schema.XmlSchemaForm.Unqualified)> ByRef E_T_HTML As RRXW3THTML, _
                                                 <System.Xml.Serialization.XmlArrayAttribute("E_T_MESSAGE", [IsNullable]:=False, form:=System.Xml.Schema.XmlSchemaForm.Unqualified), System.Xml.Serialization.XmlArrayItemAttribute("item", IsNullable:=False, form:=System.Xml.Schema.XmlSchemaForm.Unqualified)> ByRef E_T_MESSAGE As BICS_PROV_T_MESSAGE, _
                                                 <System.Xml.Serialization.XmlArrayAttribute("I_T_PARAMS", [IsNullable]:=False, form:=System.Xml.Schema.XmlSchemaForm.Unqualified), System.Xml.Serialization.XmlArrayItemAttribute("item", IsNullable:=False, form:=System.Xml.Schema.XmlSchemaForm.Unqualified)> ByRef I_T_PARAMS As RSWEBPUB_T_PARAMETER)
            Dim rfcFunc As IRfcFunction = Nothing
            ' E_SUBRC is passed to the helper as in the other return-code methods.
            rfcFunc = Nco3Support.CreateRfcFunction(Me.mNCoDestination, "RRXWS_WEBPUBGETVH", E_SUBRC)
            If Not (rfcFunc Is Nothing) Then
                ' The four strings are set by name; the XML and XPath strings are passed through
                ' as they are, with no parsing or checking here.
                rfcFunc.SetValue("I_CONTEXTXML", I_CONTEXTXML)
                rfcFunc.SetValue("I_OBJECTXML", I_OBJECTXML)
                rfcFunc.SetValue("I_PARAMXPATH", I_PARAMXPATH)
                rfcFunc.SetValue("I_TMPLID", I_TMPLID)
                ' I_PARAMMETADATA is taken ByVal, so it is only sent and never read back, unlike
                ' the ByRef C_S_RETURN structures in other methods.
                Nco3Support.FillImportSapStructure(rfcFunc, "I_PARAMMETADATA", GetType(RSZWMD_X_ITEMPARAM), I_PARAMMETADATA)
                ' I_T_PARAMS is an RSWEBPUB_T_PARAMETER collection, yet its rows are
                ' RSWEBPUB_S_PARAMETER, the same row class RRXWS_WEBPUBGETF4 sends.
                Nco3Support.FillImportSapTable(rfcFunc, "I_T_PARAMS", GetType(RSWEBPUB_S_PARAMETER), I_T_PARAMS)
                If (Nco3Support.InvokeRfcFunction(Me.mNCoDestination, rfcFunc, E_SUBRC, Nothing)) Then
                    ' Same return-code rule: the backend's E_SUBRC replaces the local value only
                    ' if that value is still 0 after the invoke.
                    If E_SUBRC = 0 Then
                        E_SUBRC = CInt(Nco3Support.GetExportParameter(rfcFunc, "E_SUBRC"))
                    End If
                    ' The three string exports are assigned without a cast, which compiles because
                    ' of Option Strict Off.
                    E_RESULT = Nco3Support.GetExportParameter(rfcFunc, "E_RESULT")
                    E_MAX_MESSAGE_TYPE = Nco3Support.GetExportParameter(rfcFunc, "E_MAX_MESSAGE_TYPE")
                    E_MESSAGES = Nco3Support.GetExportParameter(rfcFunc, "E_MESSAGES")
                    ' E_T_CHAVT gets RSWEBPUB_S_ATR_F4 rows, the same row class as in
                    ' RRXWS_WEBPUBGETF4, even though the collection class differs.
                    Nco3Support.FillExportSapTable(rfcFunc, "E_T_CHAVT", GetType(RSWEBPUB_S_ATR_F4), CType(E_T_CHAVT, System.Collections.CollectionBase), True)
                    Nco3Support.FillExportSapTable(rfcFunc, "E_T_HTML", GetType(W3HTML), CType(E_T_HTML, System.Collections.CollectionBase), True)
                    ' Message rows use BICS_PROV_MESSAGE and sit alongside the string exports
                    ' E_MAX_MESSAGE_TYPE and E_MESSAGES; all three are filled from the same
                    ' successful call.
                    Nco3Support.FillExportSapTable(rfcFunc, "E_T_MESSAGE", GetType(BICS_PROV_MESSAGE), CType(E_T_MESSAGE, System.Collections.CollectionBase), True)
                End If
            End If
        End Sub

        ''' <summary>
        ''' Calls RRXWS_LOAD_VIEW for one view in one workbook at the requested object version,
        ''' round-trips C_S_RETURN and returns nine view tables. Their names and row classes match
        ''' the inputs of RRXWS_SAVE_VIEW, except that no drill table is returned.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethod("http://tempuri.org/RRXWS_LOAD_VIEW", RequestNamespace:="urn:sap-com:document:sap:rfc:functions", RequestElementName:="RRXWS_LOAD_VIEW", ResponseNamespace:="urn:sap-com:document:sap:rfc:functions", ResponseElementName:="RRXWS_LOAD_VIEW.Response")> _
        Public Overridable Sub RRXWS_LOAD_VIEW(<System.Xml.Serialization.XmlElementAttribute("I_OBJVERS", [IsNullable]:=False, form:=System.Xml.Schema.XmlSchemaForm.Unqualified)> ByVal I_OBJVERS As String, _
                                               <System.Xml.Serialization.XmlElementAttribute("I_VIEWID", [IsNullable]:=False, form:=System.Xml.Schema.XmlSchemaForm.Unqualified)> ByVal I_VIEWID As String, _
                                               <System.Xml.Serialization.XmlElementAttribute("I_WBID", [IsNullable]:=False, form:=System.Xml.Schema.XmlSchemaForm.Unqualified)> ByVal I_WBID As String, _
                                               <System.Xml.Serialization.XmlElementAttribute("C_S_RETURN", [IsNullable]:=False, form:=System.Xml.Schema.XmlSchemaForm.Unqualified)> ByRef C_S_RETURN As BAPIRET2, _
                                               <System.Xml.Serialization.XmlArrayAttribute("E_T_ATR", [IsNullable]:=False, form:=System.Xml.Schema.XmlSchemaForm.Unqualified), System.Xml.Serialization.XmlArrayItemAttribute("item", IsNullable:=False, form:=System.Xml.Schema.XmlSchemaForm.Unqualified)> ByRef E_T_ATR As RRX_ATRTable, _
                                               <System.Xml.Serialization.XmlArrayAttribute("E_T_CEL", [IsNullable]:=False, form:=System.Xml.Schema.XmlSchemaForm.Unqualified), System.Xml.Serialization.XmlArrayItemAttribute("item", IsNullable:=False, form:=System.Xml.Schema.XmlSchemaForm.Unqualified)> ByRef E_T_CEL As RRX_CELTable, _
                                               <System.Xml.Serialization.XmlArrayAttribute("E_T_CON", [IsNullable]:=False, form:=System.Xml.Schema.XmlSchemaForm.Unqualified), System.Xml.Serialization.XmlArrayItemAttribute("item", IsNullable:=False, form:=System.Xml.Schema.XmlSchemaForm.Unqualified)> ByRef E_T_CON As RRX_CONTable, _
                                               <System.Xml.Serialization.XmlArrayAttribute("E_T_DIM", [IsNullable]:=False, form:=System.Xml.Schema.XmlSchemaForm.Unqualified), System.Xml.Serialization.XmlArrayItemAttribute("item", IsNullable:=False, form:=System.Xml.Schema.XmlSchemaForm.Unqualified)> ByRef E_T_DIM As RRX_DIMTable, _
                                               <System.Xml.Serialization.XmlArrayAttribute("E_T_FAC", [IsNullable]:=False, form:=System.Xml.Schema.XmlSchemaForm.Unqualified), System.Xml.Serialization.XmlArrayItemAttribute("item", IsNullable:=False, form:=System.Xml.Schema.XmlSchemaForm.Unqualified)> ByRef E_T_FAC As RRX_FACTable, _
                                               <System.Xml.Serialization.XmlArrayAttribute("E_T_HRY_TYPES", [IsNullable]:=False, form:=System.Xml.Schema.XmlSchemaForm.Unqualified), System.Xml.Serialization.XmlArrayItemAttribute("item", IsNullable:=False, form:=System.Xml.Schema.XmlSchemaForm.Unqualified)> ByRef E_T_HRY_TYPES As RRX_HRY_TYPESTable, _
                                               <System.Xml.Serialization.XmlArrayAttribute("E_T_MEM", [IsNullable]:=False, form:=System.Xml.Schema.XmlSchemaForm.Unqualified), System.Xml.Serialization.XmlArrayItemAttribute("item", IsNullable:=False, form:=System.Xml.Schema.XmlSchemaForm.Unqualified)> ByRef E_T_MEM As RRX_MEMTable, _
                                               <System.Xml.Serialization.XmlArrayAttribute("E_T_PRPTYS", [IsNullable]:=False, form:=System.Xml.Schema.XmlSchemaForm.Unqualified), System.Xml.Serialization.XmlArrayItemAttribute("item", IsNullable:=False, form:=System.Xml.Schema.XmlSchemaForm.Unqualified)> ByRef E_T_PRPTYS As RRX_PROPERTIESTable, _
                                               <System.Xml.Serialization.XmlArrayAttribute("E_T_VAR", [IsNullable]:=False, form:=System.Xml.Schema.XmlSchemaForm.Unqualified), System.Xml.Serialization.XmlArrayItemAttribute("item", IsNullable:=False, form:=System.Xml.Schema.XmlSchemaForm.Unqualified)> ByRef E_T_VAR As RRX_VARTable)
            Dim rfcFunc As IRfcFunction = Nothing
            ' Fixed 0: status is reported only through C_S_RETURN.
            rfcFunc = Nco3Support.CreateRfcFunction(Me.mNCoDestination, "RRXWS_LOAD_VIEW", 0)
            If Not (rfcFunc Is Nothing) Then
                ' I_OBJVERS is sent as a plain string next to the two ids, with no check of its
                ' value here.
                rfcFunc.SetValue("I_OBJVERS", I_OBJVERS)
                rfcFunc.SetValue("I_VIEWID", I_VIEWID)
                rfcFunc.SetValue("I_WBID", I_WBID)
                ' C_S_RETURN must be filled before the invoke so the backend starts from the
                ' caller's structure.
                Nco3Support.FillImportSapStructure(rfcFunc, "C_S_RETURN", GetType(BAPIRET2), C_S_RETURN)

                ' On a False result C_S_RETURN and all nine tables keep their entry values.
                If Nco3Support.InvokeRfcFunction(Me.mNCoDestination, rfcFunc, 0, Nothing) Then
                    ' The structure is read first, so it is already updated when the tables are
                    ' filled.
                    Nco3Support.FillExportSapStructure(rfcFunc, "C_S_RETURN", GetType(BAPIRET2), C_S_RETURN)
                    ' The nine tables are read in the same alphabetical order as the matching
                    ' inputs of RRXWS_SAVE_VIEW; each uses the same row class as that method's
                    ' table with the same suffix.
                    Nco3Support.FillExportSapTable(rfcFunc, "E_T_ATR", GetType(RRX_ATR), CType(E_T_ATR, System.Collections.CollectionBase), True)
                    Nco3Support.FillExportSapTable(rfcFunc, "E_T_CEL", GetType(RRX_CEL), CType(E_T_CEL, System.Collections.CollectionBase), True)
                    Nco3Support.FillExportSapTable(rfcFunc, "E_T_CON", GetType(RRX_CON), CType(E_T_CON, System.Collections.CollectionBase), True)
                    Nco3Support.FillExportSapTable(rfcFunc, "E_T_DIM", GetType(RRX_DIM), CType(E_T_DIM, System.Collections.CollectionBase), True)
                    Nco3Support.FillExportSapTable(rfcFunc, "E_T_FAC", GetType(RRX_FAC), CType(E_T_FAC, System.Collections.CollectionBase), True)
                    Nco3Support.FillExportSapTable(rfcFunc, "E_T_HRY_TYPES", GetType(RRX_HRY_TYPES), CType(E_T_HRY_TYPES, System.Collections.CollectionBase), True)
                    Nco3Support.FillExportSapTable(rfcFunc, "E_T_MEM", GetType(RRX_MEM), CType(E_T_MEM, System.Collections.CollectionBase), True)
                    Nco3Support.FillExportSapTable(rfcFunc, "E_T_PRPTYS", GetType(RRX_PROPERTIES), CType(E_T_PRPTYS, System.Collections.CollectionBase), True)
                    ' Variables are the last table read; after this line every output of the call
                    ' has been copied.
                    Nco3Support.FillExportSapTable(rfcFunc, "E_T_VAR", GetType(RRX_VAR), CType(E_T_VAR, System.Collections.CollectionBase), True)
                End If
            End If
        End Sub


        ''' <summary>
        ''' Calls RRXWS_PUBLISH_OBJECT with five strings and returns only the Integer E_RETURN. Here
        ''' E_RETURN is a plain number read through CInt, not a BAPIRET2 structure, and it is not
        ''' checked against 0 the way the E_SUBRC methods do.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethod("http://tempuri.org/RRXWS_PUBLISH_OBJECT", RequestNamespace:="urn:sap-com:document:sap:rfc:functions", RequestElementName:="RRXWS_PUBLISH_OBJECT", ResponseNamespace:="urn:sap-com:document:sap:rfc:functions", ResponseElementName:="RRXWS_PUBLISH_OBJECT.Response")> _
        Public Overridable Sub RRXWS_PUBLISH_OBJECT(<System.Xml.Serialization.XmlElementAttribute("I_EXTMODUL", [IsNullable]:=False, form:=System.Xml.Schema.XmlSchemaForm.Unqualified)> ByVal I_EXTMODUL As String, <System.Xml.Serialization.XmlElementAttribute("I_ITSTYPE", [IsNullable]:=False, form:=System.Xml.Schema.XmlSchemaForm.Unqualified)> ByVal I_ITSTYPE As String, <System.Xml.Serialization.XmlElementAttribute("I_MODULPOOL", [IsNullable]:=False, form:=System.Xml.Schema.XmlSchemaForm.Unqualified)> ByVal I_MODULPOOL As String, <System.Xml.Serialization.XmlElementAttribute("I_SERVICE", [IsNullable]:=False, form:=System.Xml.Schema.XmlSchemaForm.Unqualified)> ByVal I_SERVICE As String, <System.Xml.Serialization.XmlElementAttribute("I_THEME", [IsNullable]:=False, form:=System.Xml.Schema.XmlSchemaForm.Unqualified)> ByVal I_THEME As String, <System.Xml.Serialization.XmlElementAttribute("E_RETURN", [IsNullable]:=False, form:=System.Xml.Schema.XmlSchemaForm.Unqualified)> ByRef E_RETURN As Integer)
            Dim rfcFunc As IRfcFunction = Nothing
            ' Fixed 0 is passed even though the function has a numeric return value, because that
            ' value is E_RETURN, not E_SUBRC.
            rfcFunc = Nco3Support.CreateRfcFunction(Me.mNCoDestination, "RRXWS_PUBLISH_OBJECT", 0)
            If Not (rfcFunc Is Nothing) Then
                ' The five strings are set by name before the invoke; none of them is checked or
                ' changed here.
                rfcFunc.SetValue("I_EXTMODUL", I_EXTMODUL)
                rfcFunc.SetValue("I_ITSTYPE", I_ITSTYPE)
                rfcFunc.SetValue("I_MODULPOOL", I_MODULPOOL)
                rfcFunc.SetValue("I_SERVICE", I_SERVICE)
                rfcFunc.SetValue("I_THEME", I_THEME)
                ' If the invoke fails, E_RETURN keeps whatever the caller passed in, so a caller
                ' cannot tell a failed call from one that returned that same number.
                If Nco3Support.InvokeRfcFunction(Me.mNCoDestination, rfcFunc, 0, Nothing) Then
                    ' Read without any condition on its value; CInt throws InvalidCastException
                    ' for a non-numeric export, and nothing here catches it.
                    E_RETURN = CInt(Nco3Support.GetExportParameter(rfcFunc, "E_RETURN"))
                End If
            End If
        End Sub


        ''' <summary>
        ''' Calls RRXWS_LOAD_ITEM: like RRXWS_LOAD_ITEM_I it loads custom and render attributes for
        ''' an item, view and workbook, but it also sends an object version and a publisher, and
        ''' reports through the C_S_RETURN structure instead of an E_T_RETURN table.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethod("http://tempuri.org/RRXWS_LOAD_ITEM", RequestNamespace:="urn:sap-com:document:sap:rfc:functions", RequestElementName:="RRXWS_LOAD_ITEM", ResponseNamespace:="urn:sap-com:document:sap:rfc:functions", ResponseElementName:="RRXWS_LOAD_ITEM.Response")> _
        Public Overridable Sub RRXWS_LOAD_ITEM(<System.Xml.Serialization.XmlElementAttribute("I_ITEMID", [IsNullable]:=False, form:=System.Xml.Schema.XmlSchemaForm.Unqualified)> ByVal I_ITEMID As String, <System.Xml.Serialization.XmlElementAttribute("I_OBJVERS", [IsNullable]:=False, form:=System.Xml.Schema.XmlSchemaForm.Unqualified)> ByVal I_OBJVERS As String, <System.Xml.Serialization.XmlElementAttribute("I_PUBLISHER", [IsNullable]:=False, form:=System.Xml.Schema.XmlSchemaForm.Unqualified)> ByVal I_PUBLISHER As String, <System.Xml.Serialization.XmlElementAttribute("I_VIEWID", [IsNullable]:=False, form:=System.Xml.Schema.XmlSchemaForm.Unqualified)> ByVal I_VIEWID As String, <System.Xml.Serialization.XmlElementAttribute("I_WBID", [IsNullable]:=False, form:=System.Xml.Schema.XmlSchemaForm.Unqualified)> ByVal I_WBID As String, <System.Xml.Serialization.XmlElementAttribute("C_S_RETURN", [IsNullable]:=False, form:=System.Xml.Schema.XmlSchemaForm.Unqualified)> ByRef C_S_RETURN As BAPIRET2, <System.Xml.Serialization.XmlArrayAttribute("E_T_CUSTOM_ATR", [IsNullable]:=False, form:=System.Xml.Schema.XmlSchemaForm.Unqualified), System.Xml.Serialization.XmlArrayItemAttribute("item", IsNullable:=False, form:=System.Xml.Schema.XmlSchemaForm.Unqualified)> ByRef E_T_CUSTOM_ATR As BAPICONTENTable, <System.Xml.Serialization.XmlArrayAttribute("E_T_RENDER_ATR", [IsNullable]:=False, form:=System.Xml.Schema.XmlSchemaForm.Unqualified), System.Xml.Serialization.XmlArrayItemAttribute("item", IsNullable:=False, form:=System.Xml.Schema.XmlSchemaForm.Unqualified)> ByRef E_T_RENDER_ATR As RRXWS_RENDER_ATRTable)
            Dim rfcFunc As IRfcFunction = Nothing
            ' Fixed 0: status comes back only through C_S_RETURN.
            rfcFunc = Nco3Support.CreateRfcFunction(Me.mNCoDestination, "RRXWS_LOAD_ITEM", 0)
            If Not (rfcFunc Is Nothing) Then
                ' The five scalar inputs are set by name; I_OBJVERS and I_PUBLISHER are what set
                ' this call apart from RRXWS_LOAD_ITEM_I.
                rfcFunc.SetValue("I_ITEMID", I_ITEMID)
                rfcFunc.SetValue("I_OBJVERS", I_OBJVERS)
                rfcFunc.SetValue("I_PUBLISHER", I_PUBLISHER)
                rfcFunc.SetValue("I_VIEWID", I_VIEWID)
                rfcFunc.SetValue("I_WBID", I_WBID)

                ' C_S_RETURN is filled before the invoke so the backend receives the caller's
                ' structure, and it is read back after a successful call.
                Nco3Support.FillImportSapStructure(rfcFunc, "C_S_RETURN", GetType(BAPIRET2), C_S_RETURN)

                ' On a False result the structure and both tables keep their entry values.
                If Nco3Support.InvokeRfcFunction(Me.mNCoDestination, rfcFunc, 0, Nothing) Then
                    ' The structure is read before the tables, which uses the same order as
                    ' RRXWS_LOAD_VIEW.
                    Nco3Support.FillExportSapStructure(rfcFunc, "C_S_RETURN", GetType(BAPIRET2), C_S_RETURN)
                    Nco3Support.FillExportSapTable(rfcFunc, "E_T_CUSTOM_ATR", GetType(BAPICONTEN), CType(E_T_CUSTOM_ATR, System.Collections.CollectionBase), True)
                    ' Render attributes come back as RRXWS_RENDER_ATR rows, the class the save
                    ' item methods accept as I_T_NAMED_ATR, so loaded rows can be sent back
                    ' unchanged.
                    Nco3Support.FillExportSapTable(rfcFunc, "E_T_RENDER_ATR", GetType(RRXWS_RENDER_ATR), CType(E_T_RENDER_ATR, System.Collections.CollectionBase), True)
                End If
            End If
        End Sub


    End Class

End Namespace
