Imports SAP.Middleware.Connector
Imports StandIn
Imports Xunit
Imports com.sap.bi.et.Communication.RZX0

Public Class MetadataTests
    <Fact>
    Public Sub AttributesOfACharacteristic()
        Dim backend As New Backend()
        backend.Serve("RSZ_X_ATTRIBUTES_GET", Sub(f)
                                                  Dim rows As IRfcTable = f.GetTable("E_T_ATTRIBUTES")
                                                  For Each attribute As String In {"COLOR", "SIZE"}
                                                      rows.Append(1)
                                                      rows.SetValue("CHABASNM", f.GetString("I_CHABASNM"))
                                                      rows.SetValue("ATTRINM", attribute)
                                                  Next
                                                  f.SetValue("E_SUBRC", 4)
                                              End Sub, "I_CHABASNM", "I_INFOCUBE", "I_SKIP_AUTHORITY") _
            .Add("E_SUBRC", RfcDataType.NUM).Add("E_T_ATTRIBUTES", RfcDataType.TABLE, lineType:=New RfcMetadata("CHABASNM", "ATTRINM"))
        Dim proxy As New BExGeneratedRZX0() With {.NCoDestination = New RfcDestination(backend)}
        Dim subrc As Integer
        Dim attributes As New RSZ_X_ATTRIBUTESTable()

        proxy.RSZ_X_ATTRIBUTES_GET("0MATERIAL", "CUBE", "", subrc, attributes)

        Assert.Equal(4, subrc)
        Assert.Equal(2, attributes.Count)
        Assert.Equal("0MATERIAL", attributes(1).CHABASNM)
        Assert.Equal("SIZE", attributes(1).ATTRINM)
    End Sub
End Class
