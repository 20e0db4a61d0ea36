Imports SAP.Middleware.Connector

' What the tests' backend handlers share: writing and reading the rows of a function's tables.
Module Rfc
    Sub AddRow(table As IRfcTable, ParamArray fieldsAndValues As Object())
        table.Append(1)
        For index As Integer = 0 To fieldsAndValues.Length - 1 Step 2
            table.SetValue(CStr(fieldsAndValues(index)), fieldsAndValues(index + 1))
        Next
    End Sub

    Function Column(table As IRfcTable, field As String) As String()
        Dim values(table.RowCount - 1) As String
        For index As Integer = 0 To table.RowCount - 1
            table.CurrentIndex = index
            values(index) = table.GetString(field)
        Next
        Return values
    End Function
End Module
