Imports SAP.Middleware.Connector
Imports StandIn
Imports Xunit
Imports BICS = com.sap.bi.et.Communication.RSBOLAP_BICS
Imports MIME = com.sap.bi.et.Communication.RS_MIME_BROWSER
Imports REPORT = com.sap.bi.et.Communication.RS_BEX_REPORT
Imports RRXWS = com.sap.bi.et.Communication.RRXWS
Imports RSAH = com.sap.bi.et.Communication.RSAH
Imports RSFEC = com.sap.bi.et.Communication.RSFEC
Imports RSOBJS = com.sap.bi.et.Communication.RSOBJS_RFC_INTERFACE
Imports RSR = com.sap.bi.et.Communication.RSR_XLS_RFC
Imports RSWAD = com.sap.bi.et.Communication.RSWAD
Imports RZX0 = com.sap.bi.et.Communication.RZX0
Imports RZX2 = com.sap.bi.et.Communication.RZX2
Imports SUNI = com.sap.bi.et.Communication.SUNI

' One test a job: the test serves the backend function on the stand-in, and a proxy calls it.
Public Class JobTests
    ''' <summary>
    ''' xUnit builds a new JobTests instance for each test, so every test starts with an empty
    ''' Backend and serves only the function it declares; a second Serve of the same name would
    ''' replace the first entry in the name lookup.
    ''' </summary>
    Private ReadOnly backend As New Backend()
    ''' <summary>
    ''' Proxy calls on this destination reach Backend.Invoke through its Repository, which runs the
    ''' handler given to Serve for the called function's metadata.
    ''' </summary>
    Private ReadOnly destination As New RfcDestination(backend)

    <Fact>
    Public Sub QueryComponentsOfOneTypeAreListed()
        ' Serve returns the metadata object it has just stored, so the chained Add calls below
        ' extend the very parameters the proxy will later fetch: four CHAR imports, E_SUBRC as INT
        ' and E_T_COMP_F4 as a table with two CHAR columns.
        backend.Serve("RSZ_X_COMPONENT_LIST_GET", Sub(f)
                                                      For Each query As String In {"REP:ZSALES:Sales", "REP:ZSTOCK:Stock", "VAR:ZYEAR:Year"}
                                                          Dim parts As String() = query.Split(":"c)
                                                          ' A row goes to E_T_COMP_F4 only when the entry's
                                                          ' type equals I_DEFTP, so "REP" keeps ZSALES and
                                                          ' ZSTOCK and drops ZYEAR; the text part is sent only
                                                          ' when I_WITH_TEXTS is "X", otherwise TEXT stays
                                                          ' empty.
                                                          If parts(0) = f.GetString("I_DEFTP") Then AddRow(f.GetTable("E_T_COMP_F4"), "TECHNAME", parts(1), "TEXT", If(f.GetString("I_WITH_TEXTS") = "X", parts(2), ""))
                                                      Next
                                                  End Sub, "I_DEFTP", "I_LANGU", "I_OBJVERS", "I_WITH_TEXTS") _
            .Add("E_SUBRC", RfcDataType.INT).Add("E_T_COMP_F4", RfcDataType.TABLE, lineType:=New RfcMetadata("TECHNAME", "TEXT"))
        Dim proxy As New RZX0.BExGeneratedRZX0() With {.NCoDestination = destination}
        Dim subrc As Integer
        Dim components As New RZX0.RSZ_X_TREECONTENTTable()

        ' The test relies on "REP" reaching I_DEFTP and "X" reaching I_WITH_TEXTS; the four
        ' strings follow the order in which the CHAR imports were declared.
        proxy.RSZ_X_COMPONENT_LIST_GET("REP", "E", "A", "X", subrc, components, Nothing, Nothing, Nothing)

        ' The handler never writes E_SUBRC, so 0 here is the initial INT value that
        ' Convert(Nothing) gives the field when the function is created.
        Assert.Equal(0, subrc)
        Assert.Equal(2, components.Count)
        ' Rows keep the backend's order: index 0 is ZSALES and index 1 is ZSTOCK, which carries
        ' its text because I_WITH_TEXTS was "X".
        Assert.Equal("ZSTOCK", components(1).TECHNAME)
        Assert.Equal("Stock", components(1).TEXT)
    End Sub

    <Fact>
    Public Sub MemberTextComesWithItsDependencies()
        ' C_T_DEP is both read and written by the handler, so it checks a table that goes to the
        ' backend filled and comes back changed; I_T_PARAMS is only read, and its SELTP values are
        ' echoed into E_T_PARAMS.
        backend.Serve("RSZ_X_MEMBER_TEXT_GET", Sub(f)
                                                   f.SetValue("E_MEMBER_INT", "INT_" & f.GetString("I_MEMBER_EXT"))
                                                   f.SetValue("E_TXTLG", f.GetString("I_IOBJNM") & " " & f.GetString("I_MEMBER_EXT"))
                                                   Dim rows As IRfcTable = f.GetTable("C_T_DEP")
                                                   For index As Integer = 0 To rows.RowCount - 1
                                                       ' By-name reads and writes on an IRfcTable go to its
                                                       ' current row, so the index must be moved before
                                                       ' each row is read or changed.
                                                       rows.CurrentIndex = index
                                                       ' For the second dependency this gives "0DIVISION" &
                                                       ' " " & "01" = "0DIVISION 01", the value asserted
                                                       ' below.
                                                       rows.SetValue("TXTLG", rows.GetString("CHANM") & " " & rows.GetString("CHAVL_EXT"))
                                                   Next
                                                   For Each selectionType As String In Column(f.GetTable("I_T_PARAMS"), "SELTP")
                                                       AddRow(f.GetTable("E_T_PARAMS"), "DUMMY", selectionType)
                                                   Next
                                               End Sub, "I_CHECK_EXISTANCE", "I_IOBJNM", "I_LANGU", "I_MEMBER_EXT", "I_SELTP", "E_MEMBER_INT", "E_TXTLG") _
            .Add("E_SUBRC", RfcDataType.INT) _
            .Add("C_T_DEP", RfcDataType.TABLE, lineType:=New RfcMetadata("CHANM", "CHAVL_EXT", "TXTLG")) _
            .Add("E_T_PARAMS", RfcDataType.TABLE, lineType:=New RfcMetadata("DUMMY")) _
            .Add("I_T_PARAMS", RfcDataType.TABLE, lineType:=New RfcMetadata("SELTP"))
        Dim proxy As New RZX0.BExGeneratedRZX0() With {.NCoDestination = destination}
        Dim memberExt, memberInt, textLong, textShort As String
        Dim subrc As Integer
        Dim dependencies As New RZX0.RSRDEPTable()
        dependencies.Add(New RZX0.RSRDEP() With {.CHANM = "0PLANT", .CHAVL_EXT = "1000"})
        dependencies.Add(New RZX0.RSRDEP() With {.CHANM = "0DIVISION", .CHAVL_EXT = "01"})
        Dim parameters As New RZX0.RSZX_EPAR_MEMBER_TEXT_GETTable()
        Dim inputs As New RZX0.RSZX_IPAR_MEMBER_TEXT_GETTable()
        inputs.Add(New RZX0.RSZX_IPAR_MEMBER_TEXT_GET() With {.SELTP = "K"})

        ' "0MATERIAL" and "M-01" have to land in I_IOBJNM and I_MEMBER_EXT for the expected texts;
        ' the five inputs follow the declared order I_CHECK_EXISTANCE, I_IOBJNM, I_LANGU,
        ' I_MEMBER_EXT, I_SELTP.
        proxy.RSZ_X_MEMBER_TEXT_GET("", "0MATERIAL", "E", "M-01", "", memberExt, memberInt, subrc, textLong, textShort, dependencies, parameters, inputs)

        Assert.Equal("INT_M-01", memberInt)
        Assert.Equal("0MATERIAL M-01", textLong)
        ' Still two rows: the changed C_T_DEP rows come back in place of the ones sent, not after
        ' them.
        Assert.Equal(2, dependencies.Count)
        Assert.Equal("0DIVISION 01", dependencies(1).TXTLG)
        ' The single SELTP "K" sent in I_T_PARAMS is copied by the handler into the first
        ' E_T_PARAMS row.
        Assert.Equal("K", parameters(0).DUMMY)
    End Sub

    <Fact>
    Public Sub OpenDialogDeletesTheNodesSent()
        ' The list stands for what the backend holds; the handler removes entries from it, which
        ' lets the test check the side effect and not only the returned rows.
        Dim stored As New List(Of String) From {"Q1", "Q2"}
        backend.Serve("RSZ_X_OPEN_DELETE", Sub(f)
                                               For Each key As String In Column(f.GetTable("I_T_NODES_TREE"), "OBJECT_KEY")
                                                   ' List.Remove returns whether the key was present,
                                                   ' so one call both deletes Q1 and picks the suffix;
                                                   ' Q9 is absent and gets " not found".
                                                   AddRow(f.GetTable("E_T_PARAMS"), "DUMMY", key & If(stored.Remove(key), " deleted", " not found"))
                                               Next
                                           End Sub) _
            .Add("E_SUBRC", RfcDataType.INT) _
            .Add("E_T_PARAMS", RfcDataType.TABLE, lineType:=New RfcMetadata("DUMMY")) _
            .Add("I_T_NODES_TREE", RfcDataType.TABLE, lineType:=New RfcMetadata("OBJECT_KEY", "TEXT"))
        Dim proxy As New RZX0.BExGeneratedRZX0() With {.NCoDestination = destination}
        Dim subrc As Integer
        Dim result As New RZX0.RSZX_EPAR_OPEN_DELETETable()
        Dim nodes As New RZX0.RSBB_NODES_TREETable()
        nodes.Add(New RZX0.RSBB_NODES_TREE() With {.OBJECT_KEY = "Q1"})
        nodes.Add(New RZX0.RSBB_NODES_TREE() With {.OBJECT_KEY = "Q9"})

        ' Only the nodes table carries data in; result receives one DUMMY row per node sent, in
        ' the order sent.
        proxy.RSZ_X_OPEN_DELETE(subrc, result, Nothing, nodes, Nothing, Nothing, Nothing)

        ' Q1 was deleted and Q2 was never sent, so only Q2 remains.
        Assert.Equal({"Q2"}, stored)
        Assert.Equal("Q1 deleted", result(0).DUMMY)
        Assert.Equal("Q9 not found", result(1).DUMMY)
    End Sub

    <Fact>
    Public Sub WebObjectsAreFoundBySearchString()
        backend.Serve("RZX2_OPEN_OBJECTS_GET", Sub(f)
                                                   ' Only the first SEARCH_STRING row is read; the test
                                                   ' sends exactly one, "T_".
                                                   Dim search As String = Column(f.GetTable("I_T_PARAMS"), "SEARCH_STRING")(0)
                                                   Dim found As Integer = 0
                                                   For Each webObject As String In {"T_SALES:Sales template", "T_STOCK:Stock template", "I_CHART:Chart item"}
                                                       Dim parts As String() = webObject.Split(":"c)
                                                       ' StartsWith with "T_" matches T_SALES and T_STOCK
                                                       ' but not I_CHART, so found ends at 2.
                                                       If parts(0).StartsWith(search) Then
                                                           AddRow(f.GetTable("E_T_NODES"), "OBJTECHNAME", parts(0), "OBJTEXT", parts(1))
                                                           found += 1
                                                       End If
                                                   Next
                                                   ' DUMMY is a CHAR field, so Convert turns the
                                                   ' integer 2 into the string "2" on the way in; that
                                                   ' is why the assert below compares with "2".
                                                   AddRow(f.GetTable("E_T_PARAMS"), "DUMMY", found)
                                               End Sub) _
            .Add("E_SUBRC", RfcDataType.INT) _
            .Add("E_T_NODES", RfcDataType.TABLE, lineType:=New RfcMetadata("OBJTECHNAME", "OBJTEXT")) _
            .Add("E_T_PARAMS", RfcDataType.TABLE, lineType:=New RfcMetadata("DUMMY")) _
            .Add("I_T_PARAMS", RfcDataType.TABLE, lineType:=New RfcMetadata("SEARCH_STRING"))
        Dim proxy As New RZX2.BExGeneratedRZX2() With {.NCoDestination = destination}
        Dim subrc As Integer
        Dim nodes As New RZX2.RSZW_TREENODESTable()
        Dim result As New RZX2.RSZW_EPAR_OOBJGETTable()
        Dim inputs As New RZX2.RSZW_IPAR_OOBJGETTable()
        inputs.Add(New RZX2.RSZW_IPAR_OOBJGET() With {.SEARCH_STRING = "T_"})

        proxy.RZX2_OPEN_OBJECTS_GET(subrc, Nothing, nodes, result, Nothing, inputs)

        Assert.Equal(2, nodes.Count)
        Assert.Equal("Stock template", nodes(1).OBJTEXT)
        Assert.Equal("2", result(0).DUMMY)
    End Sub

    <Fact>
    Public Sub ItemTagIsRenderedWithItsReturnMessage()
        backend.Serve("RRXWS_GET_ITEM_TAG", Sub(f)
                                                ' The doubled quotes inside the literal yield the
                                                ' attribute quotes, giving <object id="ITEM_7"> once
                                                ' I_ITEMID holds ITEM_7.
                                                AddRow(f.GetTable("E_T_HTML"), "LINE", "<object id=""" & f.GetString("I_ITEMID") & """>")
                                                AddRow(f.GetTable("E_T_HTML"), "LINE", "</object>")
                                                ' C_S_RETURN is a structure that travels both ways:
                                                ' PARAMETER is filled by the test before the call
                                                ' and read here, and MESSAGE is written here and
                                                ' read by the test afterwards.
                                                Dim returnStructure As IRfcStructure = f.GetStructure("C_S_RETURN")
                                                returnStructure.SetValue("MESSAGE", "tag for " & f.GetString("I_ITEM_NAME") & " in " & returnStructure.GetString("PARAMETER"))
                                            End Sub, "I_ITEM_NAME", "I_ITEMID", "I_VIEW_NAME", "I_VIEWID", "I_WBID_ITEM", "I_WBID_VIEW") _
            .Add("C_S_RETURN", RfcDataType.STRUCTURE, lineType:=New RfcMetadata("MESSAGE", "PARAMETER")) _
            .Add("E_T_HTML", RfcDataType.TABLE, lineType:=New RfcMetadata("LINE"))
        Dim proxy As New RRXWS.BExGeneratedRRXWS() With {.NCoDestination = destination}
        ' PARAMETER set here has to reach the backend, since the expected message ends with
        ' VIEW_1.
        Dim result As New RRXWS.BAPIRET2() With {.PARAMETER = "VIEW_1"}
        Dim html As New RRXWS.W3HTMLTable()

        ' The first two strings fill I_ITEM_NAME and I_ITEMID, following the declared order of the
        ' six imports.
        proxy.RRXWS_GET_ITEM_TAG("CHART", "ITEM_7", "", "", "", "", result, html)

        Assert.Equal("tag for CHART in VIEW_1", result.MESSAGE)
        Assert.Equal(2, html.Count)
        Assert.Equal("<object id=""ITEM_7"">", html(0).LINE)
    End Sub

    <Fact>
    Public Sub ResultSetGridComesBackCellByCell()
        ' Two rows by two columns; the handler treats dimension 0 as y and dimension 1 as x.
        Dim cells As Double(,) = {{1.5, 2.25}, {3.0, 4.75}}
        backend.Serve("RSR_NET_RESULTSET_GET_S", Sub(f)
                                                     ' GetLength(1) counts columns and becomes E_MAX_X,
                                                     ' while GetLength(0) counts rows and becomes
                                                     ' E_MAX_Y; both are 2 here, so only maxX is
                                                     ' asserted.
                                                     f.SetValue("E_MAX_X", cells.GetLength(1))
                                                     f.SetValue("E_MAX_Y", cells.GetLength(0))
                                                     ' y is the outer loop, so rows arrive as (x,y) =
                                                     ' (1,1), (2,1), (1,2), (2,2); grid(3) is x = 2, y =
                                                     ' 2, and its DATA is cells(1, 1) = 4.75. Coordinates
                                                     ' start at 1 while the array starts at 0, hence the
                                                     ' -1 on both indices.
                                                     For y As Integer = 1 To cells.GetLength(0)
                                                         For x As Integer = 1 To cells.GetLength(1)
                                                             ' X and Y go into INT fields and DATA into a FLOAT
                                                             ' field, so each is converted on the way in; CONTENT
                                                             ' is CHAR and joins I_DATAPROVIDERNM with the cell
                                                             ' value.
                                                             AddRow(f.GetTable("E_T_GRID_DATA"), "X", x, "Y", y, "DATA", cells(y - 1, x - 1), "CONTENT", f.GetString("I_DATAPROVIDERNM") & ":" & cells(y - 1, x - 1))
                                                         Next
                                                     Next
                                                 End Sub, "I_APPLICATION", "I_DATAPROVIDERNM", "I_WITHBUFFER") _
            .Add("E_MAX_X", RfcDataType.INT).Add("E_MAX_Y", RfcDataType.INT).Add("E_SUBRC", RfcDataType.INT) _
            .Add("E_T_GRID_DATA", RfcDataType.TABLE, lineType:=New RfcMetadata("CONTENT").Add("X", RfcDataType.INT).Add("Y", RfcDataType.INT).Add("DATA", RfcDataType.FLOAT))
        Dim proxy As New RSR.BExGeneratedRSR_XLS_RFC() With {.NCoDestination = destination}
        Dim editable, maxX, maxY, subrc As Integer
        Dim grid As New RSR.RSR_NET_GRID_DATA_STable()

        ' "DP_1" has to reach I_DATAPROVIDERNM, because the expected CONTENT "DP_1:4.75" depends
        ' on it; the other out arguments and tables are not checked.
        proxy.Rsr_Net_Resultset_Get_S("APP", "DP_1", "X", editable, maxX, maxY, subrc, Nothing, Nothing, Nothing, grid, Nothing, Nothing, Nothing, Nothing, Nothing, Nothing, Nothing, Nothing)

        Assert.Equal(2, maxX)
        Assert.Equal(4, grid.Count)
        Assert.Equal(2, grid(3).X)
        Assert.Equal(2, grid(3).Y)
        ' Data comes back as the Double written into the FLOAT field.
        Assert.Equal(4.75, grid(3).Data)
        Assert.Equal("DP_1:4.75", grid(3).Content)
    End Sub

    <Fact>
    Public Sub DesignerTextsAreLookedUpByKey()
        ' Only BTN_OK and BTN_CANCEL have texts, so a request for BTN_HELP takes the warning
        ' branch.
        Dim texts As New Dictionary(Of String, String) From {{"BTN_OK", "OK"}, {"BTN_CANCEL", "Cancel"}}
        backend.Serve("RSBEX_TEXTS_GET", Sub(f)
                                             Dim textRows As IRfcTable = f.GetTable("C_T_R3TEXT")
                                             For index As Integer = 0 To textRows.RowCount - 1
                                                 textRows.CurrentIndex = index
                                                 Dim key As String = textRows.GetString("TXTKEY")
                                                 ' A known key fills ENTRY and LENGTH on the same
                                                 ' row, and "Cancel" has 6 characters. An unknown key
                                                 ' leaves the row as sent and records a W message and
                                                 ' message type instead.
                                                 If texts.ContainsKey(key) Then
                                                     textRows.SetValue("ENTRY", texts(key))
                                                     textRows.SetValue("LENGTH", texts(key).Length)
                                                 Else
                                                     ' E_MAX_MESSAGE_TYPE is set to "W" for each missing
                                                     ' key, so it stays "W" however many keys are
                                                     ' missing.
                                                     f.SetValue("E_MAX_MESSAGE_TYPE", "W")
                                                     AddRow(f.GetTable("E_T_MESSAGE"), "MSGTY", "W", "TEXT", "No text for " & key)
                                                 End If
                                             Next
                                         End Sub, "E_MAX_MESSAGE_TYPE") _
            .Add("E_SUBRC", RfcDataType.INT) _
            .Add("C_T_R3TEXT", RfcDataType.TABLE, lineType:=New RfcMetadata("TXTKEY", "ENTRY").Add("LENGTH", RfcDataType.INT)) _
            .Add("E_T_MESSAGE", RfcDataType.TABLE, lineType:=New RfcMetadata("MSGTY", "TEXT"))
        Dim proxy As New RSWAD.BExGeneratedRSWAD() With {.NCoDestination = destination}
        Dim noChange, noDelete, maxMessageType, text As String
        Dim subrc As Integer
        Dim rows As New RSWAD.RSZW_X_TEXTTable()
        rows.Add(New RSWAD.RSZW_X_TEXT() With {.TXTKEY = "BTN_CANCEL"})
        rows.Add(New RSWAD.RSZW_X_TEXT() With {.TXTKEY = "BTN_HELP"})
        Dim messages As New RSWAD.BICS_PROV_T_MESSAGE()

        ' rows is a changing table: BTN_CANCEL and BTN_HELP go in, and the first row comes back
        ' with its ENTRY and LENGTH filled.
        proxy.RSBEX_TEXTS_GET(noChange, noDelete, maxMessageType, text, subrc, rows, Nothing, messages)

        Assert.Equal("Cancel", rows(0).ENTRY)
        Assert.Equal(6, rows(0).LENGTH)
        Assert.Equal("W", maxMessageType)
        Assert.Equal("No text for BTN_HELP", messages(0).TEXT)
    End Sub

    <Fact>
    Public Sub ChildrenOfAnObjectNode()
        backend.Serve("RSOBJS_GET_CHILDREN", Sub(f)
                                                 ' The parent is read from a structure import, which
                                                 ' the test fills with the RSOBJS_S_NODES_RFC it
                                                 ' passes in the call.
                                                 Dim parent As String = f.GetStructure("I_S_PARENT_NODE").GetString("NODE_ID")
                                                 For Each edge As String In {"ROOT>F1", "ROOT>F2", "F1>Q1"}
                                                     ' Matching on parent & ">" keeps a parent named F
                                                     ' from matching F1>Q1; Substring(parent.Length + 1)
                                                     ' drops "ROOT>" and leaves F1 or F2.
                                                     If edge.StartsWith(parent & ">") Then AddRow(f.GetTable("E_T_CHILDREN_NODES"), "NODE_ID", edge.Substring(parent.Length + 1), "PARENT_ID", parent)
                                                 Next
                                             End Sub) _
            .Add("I_S_PARENT_NODE", RfcDataType.STRUCTURE, lineType:=New RfcMetadata("NODE_ID")) _
            .Add("E_T_CHILDREN_NODES", RfcDataType.TABLE, lineType:=New RfcMetadata("NODE_ID", "PARENT_ID"))
        Dim proxy As New RSOBJS.BExGeneratedRSOBJS_RFC_INTERFACE() With {.NCoDestination = destination}
        Dim children As New RSOBJS.RSOBJS_T_NODES_RFC()

        proxy.RSOBJS_GET_CHILDREN(New RSOBJS.RSOBJS_S_NODES_RFC() With {.NODE_ID = "ROOT"}, children, Nothing)

        ' Of the three edges only ROOT>F1 and ROOT>F2 start with "ROOT>", and F2 comes second.
        Assert.Equal(2, children.Count)
        Assert.Equal("F2", children(1).NODE_ID)
        Assert.Equal("ROOT", children(1).PARENT_ID)
    End Sub

    <Fact>
    Public Sub ReportIsLoadedWithHeaderAndText()
        backend.Serve("RS_BEX_REPORT_LOAD_RFC", Sub(f)
                                                    ' OBJID comes from the I_S_PARAMS structure, which
                                                    ' the test builds inline in the call with OBJID
                                                    ' "R1".
                                                    Dim id As String = f.GetStructure("I_S_PARAMS").GetString("OBJID")
                                                    f.SetValue("E_REPORT_DESIGN_XML", "<report id=""" & id & """/>")
                                                    f.GetStructure("E_REPORT_HEADER").SetValue("REPORT_ID", id)
                                                    ' TIMESTMP is declared BCD with no decimals, so
                                                    ' Convert.ToDecimal stores the whole-number Decimal
                                                    ' unchanged, and it comes back equal.
                                                    f.GetStructure("E_REPORT_HEADER").SetValue("TIMESTMP", 20261215123000D)
                                                    f.GetStructure("E_REPORT_TEXT").SetValue("TEXT", "Report " & id)
                                                End Sub, "E_REPORT_DESIGN_XML") _
            .Add("E_SUBRC", RfcDataType.INT) _
            .Add("I_S_PARAMS", RfcDataType.STRUCTURE, lineType:=New RfcMetadata("OBJID")) _
            .Add("E_REPORT_HEADER", RfcDataType.STRUCTURE, lineType:=New RfcMetadata("REPORT_ID").Add("TIMESTMP", RfcDataType.BCD)) _
            .Add("E_REPORT_TEXT", RfcDataType.STRUCTURE, lineType:=New RfcMetadata("TEXT"))
        Dim proxy As New REPORT.BExGeneratedRS_BEX_REPORT() With {.NCoDestination = destination}
        Dim maxMessageType, designXml, runtimeXml, version As String
        Dim subrc As Integer
        Dim header As New REPORT.RSER_X_HEADER()
        Dim text As New REPORT.RSER_X_TEXT()

        ' header and text are exports passed in empty; the asserts check that their fields are
        ' filled from E_REPORT_HEADER and E_REPORT_TEXT.
        proxy.RS_BEX_REPORT_LOAD_RFC(New REPORT.RSER_IPAR_OBJGET() With {.OBJID = "R1"}, maxMessageType, designXml, header, runtimeXml, text, version, Nothing, subrc, Nothing, Nothing, Nothing)

        Assert.Equal("<report id=""R1""/>", designXml)
        Assert.Equal("R1", header.REPORT_ID)
        Assert.Equal(20261215123000D, header.TIMESTMP)
        Assert.Equal("Report R1", text.TEXT)
    End Sub

    <Fact>
    Public Sub MimeFilesComeWithTheirData()
        ' Keys must match the URLs sent exactly; a URL not in the dictionary makes the handler's
        ' lookup throw KeyNotFoundException.
        Dim files As New Dictionary(Of String, Byte()) From {{"/logo.gif", {1, 2, 3}}, {"/style.css", {65, 66}}}
        backend.Serve("RS_BEX_GET_MIMES", Sub(f)
                                              Dim mimeRows As IRfcTable = f.GetTable("C_T_MIMES")
                                              For index As Integer = 0 To mimeRows.RowCount - 1
                                                  mimeRows.CurrentIndex = index
                                                  Dim content As Byte() = files(mimeRows.GetString("URL"))
                                                  ' LOIO and LENGTH are written back into the sent
                                                  ' row, and the same LOIO goes on the E_T_MIME_DATA
                                                  ' row so the two tables can be matched: index 1,
                                                  ' /style.css, gets "L1".
                                                  mimeRows.SetValue("LOIO", "L" & index)
                                                  mimeRows.SetValue("LENGTH", content.Length)
                                                  ' DATA is an XSTRING field, so Convert keeps the
                                                  ' Byte array as it is; for /style.css that is {65,
                                                  ' 66}, two bytes, which is also its LENGTH.
                                                  AddRow(f.GetTable("E_T_MIME_DATA"), "LOIO", "L" & index, "DATA", content)
                                              Next
                                          End Sub) _
            .Add("C_T_MIMES", RfcDataType.TABLE, lineType:=New RfcMetadata("URL", "LOIO").Add("LENGTH", RfcDataType.INT)) _
            .Add("E_T_MIME_DATA", RfcDataType.TABLE, lineType:=New RfcMetadata("LOIO").Add("DATA", RfcDataType.XSTRING))
        Dim proxy As New MIME.BExGeneratedRS_MIME_BROWSER() With {.NCoDestination = destination}
        Dim maxMessageType As String
        Dim mimes As New MIME.RSER_X_MIME_URLTable()
        mimes.Add(New MIME.RSER_X_MIME_URL() With {.URL = "/logo.gif"})
        mimes.Add(New MIME.RSER_X_MIME_URL() With {.URL = "/style.css"})
        Dim data As New MIME.RSER_X_MIME_DATATable()

        proxy.RS_BEX_GET_MIMES(maxMessageType, mimes, Nothing, data)

        Assert.Equal("/style.css", mimes(1).URL)
        Assert.Equal(2, mimes(1).LENGTH)
        Assert.Equal("L1", data(1).LOIO)
        Assert.Equal(New Byte() {65, 66}, data(1).DATA)
    End Sub

    ' BCD values go out rounded to the field's decimals, a midpoint to the even digit, and come
    ' back as Decimal.
    <Fact>
    Public Sub OlapStatisticsOfTheEventsSent()
        ' Events go in through I_T_STATISTIC_INFO, whose EVTIME has 2 decimals, and come back
        ' through E_T_OLAP, whose EVTIME has 3.
        backend.Serve("RSBOLAP_BICS_GET_OLAP_STATISTI", Sub(f)
                                                            Dim eventRows As IRfcTable = f.GetTable("I_T_STATISTIC_INFO")
                                                            For index As Integer = 0 To eventRows.RowCount - 1
                                                                eventRows.CurrentIndex = index
                                                                ' GetDecimal takes an index, not a name, so the
                                                                ' index of the EVTIME column is looked up with
                                                                ' TryNameToIndex first.
                                                                AddRow(f.GetTable("E_T_OLAP"), "EVENTID", eventRows.GetString("EVENTID"), "EVTIME", eventRows.GetDecimal(eventRows.Metadata.TryNameToIndex("EVTIME")))
                                                            Next
                                                        End Sub) _
            .Add("I_T_STATISTIC_INFO", RfcDataType.TABLE, lineType:=New RfcMetadata("EVENTID").Add("EVTIME", RfcDataType.BCD, 2)) _
            .Add("E_T_OLAP", RfcDataType.TABLE, lineType:=New RfcMetadata("EVENTID").Add("EVTIME", RfcDataType.BCD, 3))
        Dim proxy As New BICS.BExGeneratedRSBOLAP_BICS() With {.NCoDestination = destination}
        Dim statistics As New BICS.RSSTA_S_STATOLAPTable()
        Dim events As New BICS.RSSTA_S_EVENTINPUTTable()
        ' Both 12.345 and 0.135 lie halfway between two 2-decimal values; rounded to the even
        ' digit they become 12.34 and 0.14, whereas rounding away from zero would give 12.35 for
        ' the first.
        events.Add(New BICS.RSSTA_S_EVENTINPUT() With {.EVENTID = "2500", .EVTIME = 12.345D})
        events.Add(New BICS.RSSTA_S_EVENTINPUT() With {.EVENTID = "2600", .EVTIME = 0.135D})

        proxy.RSBOLAP_BICS_GET_OLAP_STATISTI(Nothing, Nothing, statistics, events)

        Assert.Equal(2, statistics.Count)
        Assert.Equal("2600", statistics(1).EVENTID)
        ' E_T_OLAP allows three decimals, so the already rounded values come back as they are:
        ' 12.340 equals 12.34 as a Decimal.
        Assert.Equal(12.34D, statistics(0).EVTIME)
        Assert.Equal(0.14D, statistics(1).EVTIME)
    End Sub

    <Fact>
    Public Sub DataWriteStoresTheRowsSent()
        Dim written As New List(Of String)
        backend.Serve("RSFEC_DATA_WRITE", Sub(f)
                                              written.AddRange(Column(f.GetTable("I_T_DATA"), "FILENAME"))
                                              ' E_SUBRC is set to the number of empty FILENAME
                                              ' values, which is 1 here because the second row is
                                              ' sent without one.
                                              f.SetValue("E_SUBRC", written.FindAll(Function(name) name = "").Count)
                                          End Sub) _
            .Add("E_SUBRC", RfcDataType.INT) _
            .Add("I_T_DATA", RfcDataType.TABLE, lineType:=New RfcMetadata("HOSTNAME", "FILENAME"))
        Dim proxy As New RSFEC.BExGeneratedRSFEC() With {.NCoDestination = destination}
        Dim subrc As Integer
        Dim rows As New RSFEC.RSFECTable()
        rows.Add(New RSFEC.RSFEC() With {.HOSTNAME = "pc1", .FILENAME = "a.dll"})
        ' FILENAME is left unset on this row; it reaches the handler as "", which is also what a
        ' CHAR field gives for Nothing.
        rows.Add(New RSFEC.RSFEC() With {.HOSTNAME = "pc1"})

        proxy.RSFEC_DATA_WRITE(subrc, rows)

        ' written holds the FILENAME of every row, in order, including the empty one.
        Assert.Equal({"a.dll", ""}, written)
        Assert.Equal(1, subrc)
    End Sub

    <Fact>
    Public Sub FunctionExistsAnswersForKnownAndUnknownFunctions()
        Dim groups As New Dictionary(Of String, String) From {{"RSZ_X_QUERY_GET", "RSZX"}, {"RZX2_ITEM_GET", "RZX2"}}
        backend.Serve("FUNCTION_EXISTS", Sub(f)
                                             ' RSAH_CALL_SERVER is not in groups either, so it has
                                             ' to be tested first; in the other order it would
                                             ' raise FUNCTION_NOT_EXIST instead of NO_AUTHORITY.
                                             If f.GetString("FUNCNAME") = "RSAH_CALL_SERVER" Then
                                                 ' The second argument becomes the exception's Key,
                                                 ' and the test tells the two backend exceptions
                                                 ' apart only by this key.
                                                 Throw New RfcBaseException("not authorized", "NO_AUTHORITY")
                                             ElseIf Not groups.ContainsKey(f.GetString("FUNCNAME")) Then
                                                 Throw New RfcBaseException("no such function", "FUNCTION_NOT_EXIST")
                                             End If
                                             ' This line is reached only for names in groups, so
                                             ' both lookups succeed; RSZ_X_QUERY_GET gives group
                                             ' RSZX and include "L" & "RSZX" & "U01" = "LRSZXU01".
                                             f.SetValue("GROUP", groups(f.GetString("FUNCNAME")))
                                             f.SetValue("INCLUDE", "L" & groups(f.GetString("FUNCNAME")) & "U01")
                                         End Sub, "FUNCNAME", "GROUP", "INCLUDE", "NAMESPACE", "STR_AREA")
        Dim proxy As New SUNI.BExGeneratedSUNI() With {.NCoDestination = destination}
        Dim group, include, functionNamespace, area As String

        Assert.True(proxy.FUNCTION_EXISTS("RSZ_X_QUERY_GET", group, include, functionNamespace, area))
        Assert.Equal("RSZX", group)
        Assert.Equal("LRSZXU01", include)
        ' Z_NONE raises FUNCTION_NOT_EXIST, which the test expects back as False rather than as an
        ' exception.
        Assert.False(proxy.FUNCTION_EXISTS("Z_NONE", group, include, functionNamespace, area))
        ' Assert.Throws checks for exactly Exception, not a subclass, and the message must equal
        ' the key NO_AUTHORITY, so this backend exception is expected to surface as a plain
        ' Exception carrying the key.
        Assert.Equal("NO_AUTHORITY", Assert.Throws(Of Exception)(Function() proxy.FUNCTION_EXISTS("RSAH_CALL_SERVER", group, include, functionNamespace, area)).Message)
    End Sub

    <Fact>
    Public Sub ReportHelpListsTheReportsOfATitle()
        backend.Serve("RSAH_DISPLAY_REPORT_F4", Sub(f)
                                                    For Each report As String In {"SALES_2025", "SALES_2026", "STOCK_2026"}
                                                        ' With I_TITLE "SALES", two of the three reports
                                                        ' match, and they stay in list order.
                                                        If report.StartsWith(f.GetString("I_TITLE")) Then AddRow(f.GetTable("E_T_GENUNIID"), "LINE", report)
                                                    Next
                                                End Sub, "I_TITLE") _
            .Add("E_SUBRC", RfcDataType.INT) _
            .Add("E_T_GENUNIID", RfcDataType.TABLE, lineType:=New RfcMetadata("LINE"))
        Dim proxy As New RSAH.BExGeneratedRSAH() With {.NCoDestination = destination}
        Dim subrc As Integer
        Dim reports As New RSAH.W3HTMLTable()

        proxy.RSAH_DISPLAY_REPORT_F4("SALES", subrc, reports)

        Assert.Equal(2, reports.Count)
        Assert.Equal("SALES_2026", reports(1).LINE)
    End Sub

    <Fact>
    Public Sub ResultSetsOfSeveralDataProvidersInOneCall()
        ' Each data provider's cells form one row of values: DP_SALES has two and DP_STOCK one, so
        ' three grid rows come back.
        Dim cells As New Dictionary(Of String, Double()) From {{"DP_SALES", {10.5, 20.0}}, {"DP_STOCK", {7.25}}}
        backend.Serve("RSR_NET_RESULTSET_GET_MASS", Sub(f)
                                                        Dim sent As IRfcTable = f.GetTable("C_T_DATAPROVIDERS")
                                                        For index As Integer = 0 To sent.RowCount - 1
                                                            sent.CurrentIndex = index
                                                            ' A DPNAME that is not in cells would make this
                                                            ' lookup throw; the test sends only the two known
                                                            ' names.
                                                            Dim values As Double() = cells(sent.GetString("DPNAME"))
                                                            ' MAX_X is written back into the sent row, so
                                                            ' providers(0) gets 2, the count of DP_SALES values.
                                                            sent.SetValue("MAX_X", values.Length)
                                                            For x As Integer = 1 To values.Length
                                                                ' DPNO is read as a string ("1" or "2") and stored
                                                                ' into the INT2 field of E_T_GRID_DATA, where
                                                                ' Convert.ToInt16 turns it back into a Short; that
                                                                ' is why the assert compares with 1S and 2S.
                                                                AddRow(f.GetTable("E_T_GRID_DATA"), "DPNO", sent.GetString("DPNO"), "X", x, "Y", 1, "DATA", values(x - 1))
                                                            Next
                                                        Next
                                                    End Sub, "I_APPLICATION") _
            .Add("E_SUBRC", RfcDataType.INT) _
            .Add("C_T_DATAPROVIDERS", RfcDataType.TABLE, lineType:=New RfcMetadata("DPNAME").Add("DPNO", RfcDataType.INT2).Add("MAX_X", RfcDataType.INT)) _
            .Add("E_T_GRID_DATA", RfcDataType.TABLE, lineType:=New RfcMetadata().Add("DPNO", RfcDataType.INT2).Add("X", RfcDataType.INT).Add("Y", RfcDataType.INT).Add("DATA", RfcDataType.FLOAT))
        Dim proxy As New RSR.BExGeneratedRSR_XLS_RFC() With {.NCoDestination = destination}
        Dim subrc As Integer
        Dim providers As New RSR.RSR_NET_S_DPTable()
        providers.Add(New RSR.RSR_NET_S_DP() With {.Dpno = 1, .Dpname = "DP_SALES"})
        providers.Add(New RSR.RSR_NET_S_DP() With {.Dpno = 2, .Dpname = "DP_STOCK"})
        Dim grid As New RSR.RSR_NET_GRID_DATA_MASSTable()

        proxy.Rsr_Net_Resultset_Get_Mass("APP", subrc, providers, Nothing, Nothing, Nothing, grid, Nothing, Nothing, Nothing, Nothing, Nothing, Nothing, Nothing, Nothing)

        Assert.Equal(0, subrc)
        Assert.Equal(2, providers(0).Max_X)
        ' Two rows for DPNO 1 come first, then one for DPNO 2, following the order the providers
        ' were sent; grid(2) is DP_STOCK's single cell, 7.25.
        Assert.Equal({1S, 1S, 2S}, grid.Cast(Of RSR.RSR_NET_GRID_DATA_MASS)().Select(Function(row) row.Dpno))
        Assert.Equal(7.25, grid(2).Data)
    End Sub

    <Fact>
    Public Sub ComponentTextsComeBackInTheLanguageSent()
        ' Keys join language and element id, so one element can have a text per language; E2 has a
        ' text only under "D".
        Dim texts As New Dictionary(Of String, String) From {{"D:E1", "Umsatz"}, {"D:E2", "Menge"}, {"E:E1", "Sales"}}
        backend.Serve("RSZ_X_COMPONENT_GET", Sub(f)
                                                 Dim rows As IRfcTable = f.GetTable("C_T_ELTTXT_UI")
                                                 For index As Integer = 0 To rows.RowCount - 1
                                                     rows.CurrentIndex = index
                                                     ' A missing language:ELTUID pair throws
                                                     ' KeyNotFoundException in the handler, so every sent
                                                     ' row must have a text in the language sent.
                                                     rows.SetValue("TXTLG", texts(f.GetString("I_LANGUAGE") & ":" & rows.GetString("ELTUID")))
                                                 Next
                                             End Sub, "I_BY_INFOCUBE", "I_COMPID", "I_COMPUID", "I_DESIGNTIME_CALL", "I_GENUNIID", "I_LANGUAGE", "I_OBJVERS", "I_QD_VERSION",
                                             "I_TEMPLATE_TYPE", "I_USE_BUFFER", "I_VARIABLE_INFOOBJECT", "I_VARIABLE_TYPES", "I_WITH_TEMPLATES") _
            .Add("E_SUBRC", RfcDataType.INT) _
            .Add("C_T_ELTTXT_UI", RfcDataType.TABLE, lineType:=New RfcMetadata("ELTUID", "LINE_NUMBER", "TXTLG"))
        Dim proxy As New RZX0.BExGeneratedRZX0() With {.NCoDestination = destination}
        Dim backupExists, compUid As String
        Dim subrc As Integer
        Dim elementTexts As New RZX0.RSZ_X_ELTTXT_UITable()
        elementTexts.Add(New RZX0.RSZ_X_ELTTXT_UI() With {.ELTUID = "E1"})
        elementTexts.Add(New RZX0.RSZ_X_ELTTXT_UI() With {.ELTUID = "E2"})

        ' "ZSALES" and "D" fill the 2nd and 6th imports, I_COMPID and I_LANGUAGE in the declared
        ' order; only I_LANGUAGE affects the texts.
        proxy.RSZ_X_COMPONENT_GET("", "ZSALES", "", "", "", "D", "A", "", "", "", "", "", "", backupExists, compUid, subrc,
                                  Nothing, Nothing, Nothing, Nothing, Nothing, Nothing, Nothing, Nothing, Nothing, Nothing, elementTexts, Nothing, Nothing, Nothing, Nothing, Nothing, Nothing)

        ' The handler never sets E_SUBRC, so 0 is its initial INT value.
        Assert.Equal(0, subrc)
        ' With I_LANGUAGE "D", E1 gives Umsatz and E2 gives Menge, and the rows keep the order
        ' they were sent in.
        Assert.Equal({"Umsatz", "Menge"}, elementTexts.Cast(Of RZX0.RSZ_X_ELTTXT_UI)().Select(Function(row) row.TXTLG))
    End Sub
End Class
