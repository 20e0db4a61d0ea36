' The host's part: serves RSZ_X_ATTRIBUTES_GET on the backend stand-in, hands its destination to
' the proxy and prints what the call brings back for the characteristic named on the command line.
Imports SAP.Middleware.Connector
Imports com.sap.bi.et.Communication.RZX0

Module Program
    ' characteristic, attribute, text
    Private ReadOnly Attributes As String(,) = {
        {"0MATERIAL", "0MATL_GROUP", "Material group"},
        {"0MATERIAL", "0MATL_TYPE", "Material type"},
        {"0CUSTOMER", "0COUNTRY", "Country"},
        {"0CUSTOMER", "0CITY", "City"}}

    ''' <summary>
    ''' Appends one row for each entry whose characteristic equals I_CHABASNM. E_SUBRC is 4 when
    ''' nothing matched and 0 otherwise. For example, 0CUSTOMER yields two rows with POSIT 1 and 2.
    ''' </summary>
    Private Sub AttributesGet(f As IRfcFunction)
        Dim rows As IRfcTable = f.GetTable("E_T_ATTRIBUTES")
        For index As Integer = 0 To Attributes.GetLength(0) - 1
            If Attributes(index, 0) = f.GetString("I_CHABASNM") Then
                rows.Append(1)
                rows.SetValue("CHABASNM", Attributes(index, 0))
                rows.SetValue("ATTRINM", Attributes(index, 1))
                ' RowCount already includes the row just appended, so numbering starts at 1.
                rows.SetValue("POSIT", rows.RowCount)
                rows.SetValue("TXTLG", Attributes(index, 2))
            End If
        Next
        f.SetValue("E_SUBRC", If(rows.RowCount = 0, 4, 0))
    End Sub

    Function Main(args As String()) As Integer
        If args.Length < 1 Then
            Console.WriteLine("usage: Example.exe CHARACTERISTIC [INFOCUBE]")
            ' Exit code 2 means the characteristic argument is missing.
            Return 2
        End If
        Dim backend As New StandIn.Backend()
        ' Serve declares the three imports as CHAR parameters, and the chained Add calls declare
        ' the exports that AttributesGet writes.
        backend.Serve("RSZ_X_ATTRIBUTES_GET", AddressOf AttributesGet, "I_CHABASNM", "I_INFOCUBE", "I_SKIP_AUTHORITY") _
            .Add("E_SUBRC", RfcDataType.NUM) _
            .Add("E_T_ATTRIBUTES", RfcDataType.TABLE, lineType:=New RfcMetadata("CHABASNM", "ATTRINM", "POSIT", "TXTLG"))

        Dim proxy As New BExGeneratedRZX0()
        proxy.NCoDestination = New RfcDestination(backend)
        Dim subrc As Integer
        Dim rows As New RSZ_X_ATTRIBUTESTable()
        ' A missing INFOCUBE is passed as an empty string, and the call fills subrc and rows from
        ' the exports.
        proxy.RSZ_X_ATTRIBUTES_GET(args(0), If(args.Length > 1, args(1), ""), "", subrc, rows)

        Console.WriteLine("E_SUBRC " & subrc)
        For index As Integer = 0 To rows.Count - 1
            Console.WriteLine(String.Join(vbTab, rows(index).CHABASNM, rows(index).POSIT, rows(index).ATTRINM, rows(index).TXTLG))
        Next
        Return 0
    End Function
End Module
