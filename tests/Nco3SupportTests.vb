Imports SAP.Middleware.Connector
Imports StandIn
Imports Xunit
Imports RRXWS = com.sap.bi.et.Communication.RRXWS
Imports RZX0 = com.sap.bi.et.Communication.RZX0
Imports RZX2 = com.sap.bi.et.Communication.RZX2

' The rules of Nco3Support that every proxy call rests on, and the proxy calls that once named the
' wrong row class or parameter.
Public Class Nco3SupportTests
    ''' <summary>
    ''' In-memory backend from StandIn that each test fills through Serve; a function name never
    ''' served makes the proxy report 20000, as the first test shows.
    ''' </summary>
    Private ReadOnly backend As New Backend()
    ''' <summary>
    ''' Every other proxy in these tests reuses this destination, so all calls reach the one backend
    ''' and see every function served on it.
    ''' </summary>
    Private ReadOnly proxy As New RZX0.BExGeneratedRZX0() With {.NCoDestination = New RfcDestination(backend)}
    ''' <summary>
    ''' Each test starts with exactly one row holding "OLD", so it can tell whether a call kept,
    ''' replaced or dropped the caller's rows.
    ''' </summary>
    Private ReadOnly attributes As New RZX0.RSZ_X_ATTRIBUTESTable()

    Public Sub New()
        attributes.Add(New RZX0.RSZ_X_ATTRIBUTES() With {.ATTRINM = "OLD"})
    End Sub

    ''' <summary>
    ''' Registers RSZ_X_ATTRIBUTES_GET with three import names, an INT E_SUBRC and an E_T_ATTRIBUTES
    ''' table whose rows have only ATTRINM; the handler alone decides whether the call fills rows,
    ''' sets a code or throws.
    ''' </summary>
    Private Sub ServeAttributes(handler As Action(Of IRfcFunction))
        backend.Serve("RSZ_X_ATTRIBUTES_GET", handler, "I_CHABASNM", "I_INFOCUBE", "I_SKIP_AUTHORITY") _
            .Add("E_SUBRC", RfcDataType.INT).Add("E_T_ATTRIBUTES", RfcDataType.TABLE, lineType:=New RfcMetadata("ATTRINM"))
    End Sub

    <Fact>
    Public Sub AFunctionTheBackendDoesNotServeGives20000AndKeepsTheOutputs()
        Dim subrc As Integer

        ' Nothing is served before this call, so the function is unknown to the backend and the
        ' caller's table must come back untouched.
        proxy.RSZ_X_ATTRIBUTES_GET("0MATERIAL", "", "", subrc, attributes)

        Assert.Equal(20000, subrc)
        Assert.Equal("OLD", attributes(0).ATTRINM)
    End Sub

    <Fact>
    Public Sub ABackendExceptionIsReportedAndKeepsTheOutputs()
        ' The handler writes a row before it throws, so the asserts show that a partly filled
        ' table is not copied back: the count stays 1 and the row stays "OLD".
        ServeAttributes(Sub(f)
                            AddRow(f.GetTable("E_T_ATTRIBUTES"), "ATTRINM", "NEW")
                            Throw New RfcBaseException("no such characteristic", "NOT_FOUND")
                        End Sub)
        Dim subrc As Integer

        proxy.RSZ_X_ATTRIBUTES_GET("0NONE", "", "", subrc, attributes)

        Assert.Equal(20000, subrc)
        Assert.Equal(1, attributes.Count)
        Assert.Equal("OLD", attributes(0).ATTRINM)
    End Sub

    <Fact>
    Public Sub TheBackendsReturnCodeDoesNotReplaceTheCallersNonzeroOne()
        ' The backend sets E_SUBRC to 4 while the caller passes 7. The caller's nonzero code
        ' survives, yet the table is still copied back ("NEW").
        ServeAttributes(Sub(f)
                            AddRow(f.GetTable("E_T_ATTRIBUTES"), "ATTRINM", "NEW")
                            f.SetValue("E_SUBRC", 4)
                        End Sub)
        Dim subrc As Integer = 7

        proxy.RSZ_X_ATTRIBUTES_GET("0MATERIAL", "", "", subrc, attributes)

        Assert.Equal(7, subrc)
        Assert.Equal("NEW", attributes(0).ATTRINM)
    End Sub

    ' A Nothing import table goes out empty, a Nothing output table stays Nothing, and an output
    ' table loses the rows that it held.
    <Fact>
    Public Sub NothingTablesAndOldRows()
        ' The handler writes the row count of I_T_PARAMS into DUMMY. Passing Nothing for the
        ' import table therefore shows up as "0" in the single output row, which replaced "OLD".
        backend.Serve("RZX2_OBJECT_DELETE", Sub(f)
                                                AddRow(f.GetTable("E_T_PARAMS"), "DUMMY", f.GetTable("I_T_PARAMS").RowCount)
                                                AddRow(f.GetTable("E_T_USEDBY"), "OBJID", "T_SALES")
                                            End Sub) _
            .Add("E_SUBRC", RfcDataType.INT) _
            .Add("E_T_PARAMS", RfcDataType.TABLE, lineType:=New RfcMetadata("DUMMY")) _
            .Add("E_T_USEDBY", RfcDataType.TABLE, lineType:=New RfcMetadata("OBJID")) _
            .Add("I_T_PARAMS", RfcDataType.TABLE, lineType:=New RfcMetadata("OBJID"))
        Dim subrc As Integer
        Dim result As New RZX2.RSZW_EPAR_OBJDELETETable()
        result.Add(New RZX2.RSZW_EPAR_OBJDELETE() With {.DUMMY = "OLD"})
        ' Left as Nothing on purpose: the handler does fill E_T_USEDBY, and the assert checks that
        ' no table is made for it.
        Dim usedBy As RZX2.RSZW_USELISTTable = Nothing

        ' The RZX2 proxy shares the destination, so functions served on this backend answer it
        ' too.
        Dim webProxy As New RZX2.BExGeneratedRZX2() With {.NCoDestination = proxy.NCoDestination}
        webProxy.RZX2_OBJECT_DELETE(subrc, result, usedBy, Nothing)

        Assert.Equal(1, result.Count)
        Assert.Equal("0", result(0).DUMMY)
        Assert.Null(usedBy)
    End Sub

    ' A property with no field of its name, and a table or structure that the function does not
    ' have, are passed over both ways.
    <Fact>
    Public Sub NamesTheBackendDoesNotHaveArePassedOver()
        ' The handler copies each OBJTYPE of I_T_PARAMS into E_T_NODES with a COLOR field. The
        ' input row's OBJID and the row class's OBJTEXT have no field in the served metadata, so
        ' they are skipped.
        backend.Serve("RZX2_OPEN_OBJECTS_GET", Sub(f)
                                                   For Each objectType As String In Column(f.GetTable("I_T_PARAMS"), "OBJTYPE")
                                                       AddRow(f.GetTable("E_T_NODES"), "OBJTYPE", objectType, "COLOR", "red")
                                                   Next
                                               End Sub) _
            .Add("E_T_NODES", RfcDataType.TABLE, lineType:=New RfcMetadata("OBJTYPE", "COLOR")) _
            .Add("I_T_PARAMS", RfcDataType.TABLE, lineType:=New RfcMetadata("OBJTYPE"))
        Dim subrc As Integer
        Dim properties As New RZX2.RSZW_PROPERTIESTable()
        properties.Add(New RZX2.RSZW_PROPERTIES() With {.PROPNAME = "KEPT"})
        Dim nodes As New RZX2.RSZW_TREENODESTable()
        Dim inputs As New RZX2.RSZW_IPAR_OOBJGETTable()
        ' OBJID is set so the call must pass over a field the served I_T_PARAMS lacks. The one row
        ' yields exactly one node.
        inputs.Add(New RZX2.RSZW_IPAR_OOBJGET() With {.OBJTYPE = "TMPL", .OBJID = "T1"})

        Dim webProxy As New RZX2.BExGeneratedRZX2() With {.NCoDestination = proxy.NCoDestination}
        webProxy.RZX2_OPEN_OBJECTS_GET(subrc, properties, nodes, Nothing, Nothing, inputs)

        Assert.Equal("KEPT", properties(0).PROPNAME)
        Assert.Equal("TMPL", nodes(0).OBJTYPE)
        Assert.Null(nodes(0).OBJTEXT)
    End Sub

    <Fact>
    Public Sub RrxwsCallsReadBackTheReturnedStructure()
        ' Each entry lists the function name, the name of the structure it returns (RETURN for the
        ' renderer, C_S_RETURN for the rest) and then its import names.
        For Each served As String() In {
                New String() {"RRXWS_RENDERER_GET", "RETURN", "I_PUBLISHER"},
                New String() {"RRXWS_SAVE_ITEM", "C_S_RETURN", "I_ITEMID", "I_VIEWID", "I_WBID"},
                New String() {"RRXWS_SAVE_VIEW", "C_S_RETURN", "I_DESCRIPTION", "I_OVERWRITE", "I_VIEWID", "I_VIEWIDGLOBAL", "I_WBID"},
                New String() {"RRXWS_LOAD_VIEW", "C_S_RETURN", "I_OBJVERS", "I_VIEWID", "I_WBID"},
                New String() {"RRXWS_LOAD_ITEM", "C_S_RETURN", "I_ITEMID", "I_OBJVERS", "I_PUBLISHER", "I_VIEWID", "I_WBID"}}
            Dim name As String = served(0)
            Dim structureName As String = served(1)
            ' Copying served(0) and served(1) into locals declared in the loop body gives each
            ' handler the name and structure of its own iteration. It then answers with "<name>
            ' done".
            backend.Serve(name, Sub(f) f.GetStructure(structureName).SetValue("MESSAGE", name & " done"), served.Skip(2).ToArray()) _
                .Add(structureName, RfcDataType.STRUCTURE, lineType:=New RfcMetadata("MESSAGE"))
        Next
        Dim rrxws As New RRXWS.BExGeneratedRRXWS() With {.NCoDestination = proxy.NCoDestination}
        ' One separate BAPIRET2 per call, in the order of the calls below, so the assert can pair
        ' each message with its function.
        Dim results = Enumerable.Range(0, 5).Select(Function(index) New RRXWS.BAPIRET2()).ToArray()
        Dim subrc As Integer

        rrxws.RRXWS_RENDERER_GET("", results(0), Nothing, Nothing, Nothing)
        rrxws.RRXWS_SAVE_ITEM("", "", "", results(1), Nothing, Nothing)
        rrxws.RRXWS_SAVE_VIEW("", "", "", "", "", results(2), subrc, Nothing, Nothing, Nothing, Nothing, Nothing, Nothing, Nothing, Nothing, Nothing, Nothing, Nothing)
        rrxws.RRXWS_LOAD_VIEW("", "", "", results(3), Nothing, Nothing, Nothing, Nothing, Nothing, Nothing, Nothing, Nothing, Nothing)
        rrxws.RRXWS_LOAD_ITEM("", "", "", "", "", results(4), Nothing, Nothing)

        Assert.Equal({"RRXWS_RENDERER_GET done", "RRXWS_SAVE_ITEM done", "RRXWS_SAVE_VIEW done", "RRXWS_LOAD_VIEW done", "RRXWS_LOAD_ITEM done"}, results.Select(Function(result) result.MESSAGE))
    End Sub

    <Fact>
    Public Sub ParameterTablesComeBackInTheirExportRowClass()
        ' Both functions return E_T_PARAMS. Each handler writes its own function name into DUMMY,
        ' so a table read into the wrong row class would show up in the asserts.
        For Each served As String() In {
                New String() {"RSZ_X_MEMBER_TEXT_GET_740", "I_CHECK_EXISTANCE", "I_IOBJNM", "I_LANGU", "I_MEMBER_EXT", "I_SELTP"},
                New String() {"RZX2_TEMPLATE_SET", "I_TEMPLATE"}}
            Dim name As String = served(0)
            backend.Serve(name, Sub(f) AddRow(f.GetTable("E_T_PARAMS"), "DUMMY", name), served.Skip(1).ToArray()) _
                .Add("E_T_PARAMS", RfcDataType.TABLE, lineType:=New RfcMetadata("DUMMY"))
        Next
        Dim memberParameters As New RZX0.RSZX_EPAR_MEMBER_TEXT_GETTable()
        Dim templateParameters As New RZX2.RSZW_EPAR_TMPLSETTable()
        Dim text As String
        Dim subrc As Integer

        ' The same text variable takes every string output, because only memberParameters is
        ' checked.
        proxy.RSZ_X_MEMBER_TEXT_GET_740("", "", "", "", "", text, text, subrc, text, text, Nothing, memberParameters, Nothing)
        Dim webProxy As New RZX2.BExGeneratedRZX2() With {.NCoDestination = proxy.NCoDestination}
        webProxy.RZX2_TEMPLATE_SET("", subrc, Nothing, Nothing, Nothing, templateParameters, Nothing)

        Assert.Equal("RSZ_X_MEMBER_TEXT_GET_740", memberParameters(0).DUMMY)
        Assert.Equal("RZX2_TEMPLATE_SET", templateParameters(0).DUMMY)
    End Sub
End Class
