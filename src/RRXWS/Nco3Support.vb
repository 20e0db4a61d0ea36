' Copies values between plain .NET row objects and RFC function parameters of the
' SAP.Middleware.Connector library by reflection, pairing each public instance property with the
' field of the same name in the parameter's metadata. A caller creates a function with
' CreateRfcFunction, fills inputs with FillImportSapStructure and FillImportSapTable, runs
' InvokeRfcFunction, then reads results with FillExportSapStructure, FillExportSapTable or the
' GetExportParameter helpers. A property with no matching field is skipped. A parameter the
' function lacks ends the fill step quietly. The row classes in the namespace block are such
' targets, and the file compiles only when EXTERNAL_NCO is not 3.
#If EXTERNAL_NCO <> 3 Then

Imports SAP.Middleware.Connector
Imports System.Reflection
Imports System.Xml.Serialization
Imports System.Xml.Schema



Namespace com.sap.bi.et.Communication.RRXWS
''' <summary>
''' One result-cell row with every value held as a string. The property names must equal the table's
''' field names, because the reflection helpers match them by name. The XmlElement attributes give
''' each property an unqualified element of the same name.
''' </summary>
<Serializable()>
Public Class BAPI6111CD
    <XmlElement("CELL_ORDINAL", Form:=XmlSchemaForm.Unqualified)>
    Property CELL_ORDINAL() As String
    <XmlElement("VALUE", Form:=XmlSchemaForm.Unqualified)>
    Property VALUE() As String
    <XmlElement("FORMATTED_VALUE", Form:=XmlSchemaForm.Unqualified)>
    Property FORMATTED_VALUE() As String
    <XmlElement("VALUE_TYPE", Form:=XmlSchemaForm.Unqualified)>
    Property VALUE_TYPE() As String
    <XmlElement("CURRENCY", Form:=XmlSchemaForm.Unqualified)>
    Property CURRENCY() As String
    <XmlElement("UNIT", Form:=XmlSchemaForm.Unqualified)>
    Property UNIT() As String
    <XmlElement("MWKZ", Form:=XmlSchemaForm.Unqualified)>
    Property MWKZ() As String
    <XmlElement("NUM_SCALE", Form:=XmlSchemaForm.Unqualified)>
    Property NUM_SCALE() As String
    <XmlElement("NUM_PREC", Form:=XmlSchemaForm.Unqualified)>
    Property NUM_PREC() As String
    <XmlElement("CELL_STATUS", Form:=XmlSchemaForm.Unqualified)>
    Property CELL_STATUS() As String
    <XmlElement("BACK_COLOR", Form:=XmlSchemaForm.Unqualified)>
    Property BACK_COLOR() As String
End Class

''' <summary>
''' Typed collection of BAPI6111CD rows over the List inherited from BExTable. Every member is
''' declared Shadows, so these versions run only when the caller's reference is typed as
''' BAPI6111CDTable; a BExTable-typed reference reaches the base members instead.
''' </summary>
<Serializable()>
Public Class BAPI6111CDTable
    Inherits BExTable

    ''' <summary>
    ''' Reports the row type, so code holding this collection knows which class one row is.
    ''' </summary>
    Public Shadows Function GetElementType() As System.Type
        Return GetType(BAPI6111CD)
    End Function

    ''' <summary>
    ''' Returns a fresh, unfilled row; it is not added to the list.
    ''' </summary>
    Public Shadows Function CreateNewRow() As Object
        Return New BAPI6111CD()
    End Function

    ''' <summary>
    ''' CType throws InvalidCastException if the underlying list holds an element of another type at
    ''' that index.
    ''' </summary>
    Default Public Shadows Property Item(ByVal index As Integer) As BAPI6111CD
        Get
            Return CType(List(index), BAPI6111CD)
        End Get
        Set(ByVal value As BAPI6111CD)
            List(index) = value
        End Set
    End Property

    ''' <summary>
    ''' Returns the position of the new element as given by IList.Add, for example 0 for the first
    ''' row added.
    ''' </summary>
    Public Shadows Function Add(ByVal value As BAPI6111CD) As Integer
        Return List.Add(value)
    End Function

    Public Shadows Sub Insert(ByVal index As Integer, ByVal value As BAPI6111CD)
        List.Insert(index, value)
    End Sub

    Public Shadows Function IndexOf(ByVal value As BAPI6111CD) As Integer
        Return List.IndexOf(value)
    End Function

    Public Shadows Function Contains(ByVal value As BAPI6111CD) As Boolean
        Return List.Contains(value)
    End Function

    Public Shadows Sub Remove(ByVal value As BAPI6111CD)
        List.Remove(value)
    End Sub

    Public Shadows Sub CopyTo(ByVal array As BAPI6111CD(), ByVal index As Integer)
        List.CopyTo(array, index)
    End Sub
End Class

''' <summary>
''' Row holding a single binary LINE; XmlSerializer writes a Byte() property as base64 text.
''' </summary>
<Serializable()>
Public Class BAPICONTEN
    <XmlElement("LINE", Form:=XmlSchemaForm.Unqualified)>
    Property LINE() As Byte()
End Class

''' <summary>
''' Same typed-collection pattern as BAPI6111CDTable, for BAPICONTEN rows; the Shadows rule there
''' applies here too.
''' </summary>
<Serializable()>
Public Class BAPICONTENTable
    Inherits BExTable

    Public Shadows Function GetElementType() As System.Type
        Return GetType(BAPICONTEN)
    End Function

    Public Shadows Function CreateNewRow() As Object
        Return New BAPICONTEN()
    End Function

    Default Public Shadows Property Item(ByVal index As Integer) As BAPICONTEN
        Get
            Return CType(List(index), BAPICONTEN)
        End Get
        Set(ByVal value As BAPICONTEN)
            List(index) = value
        End Set
    End Property

    Public Shadows Function Add(ByVal value As BAPICONTEN) As Integer
        Return List.Add(value)
    End Function

    Public Shadows Sub Insert(ByVal index As Integer, ByVal value As BAPICONTEN)
        List.Insert(index, value)
    End Sub

    Public Shadows Function IndexOf(ByVal value As BAPICONTEN) As Integer
        Return List.IndexOf(value)
    End Function

    Public Shadows Function Contains(ByVal value As BAPICONTEN) As Boolean
        Return List.Contains(value)
    End Function

    Public Shadows Sub Remove(ByVal value As BAPICONTEN)
        List.Remove(value)
    End Sub

    Public Shadows Sub CopyTo(ByVal array As BAPICONTEN(), ByVal index As Integer)
        List.CopyTo(array, index)
    End Sub
End Class

End Namespace

Public Class Nco3Support

    ' Helper functions to read/write parameters to RFC functions
    ' We don't use strongly typed functions such as SetString etc to achieve case insensitivity

    Friend Shared Sub FillImportSapTable(ByVal iIRfcFunction As IRfcFunction, ByVal iTableName As String, ByVal iStructureType As System.Type, ByVal cCollectionBase As System.Collections.CollectionBase)
        ' Appends one table row per collection element, in collection order, and copies every
        ' non-Nothing property value into the field of the same name.
        Dim cSAPTable As IRfcTable
        Dim eIndex As Integer
        Dim iIndex As Integer
        Dim propertyValue As Object

        ' A Nothing collection sends no rows. An attached debugger pauses unless
        ' CheckForExceptionalEmptyTables accepts this table name in the current call stack.
        If cCollectionBase Is Nothing Then
            If Debugger.IsAttached AndAlso Not CheckForExceptionalEmptyTables(iTableName) Then
                Debugger.Break()
            End If
            Exit Sub
        End If

        Dim cSAPStructure As Object = System.Activator.CreateInstance(iStructureType)
        ' The property list is read once and reused for every row.
        Dim propertyInfos As PropertyInfo() = iStructureType.GetProperties(BindingFlags.Public Or BindingFlags.Instance)
        Dim cIndices(propertyInfos.Length) As Integer

        ' Get the table
        Try
            ' GetTable throws for a name the function does not have. The catch then separates "not
            ' in metadata" (ends quietly) from "present but failed" (pauses an attached debugger).
            cSAPTable = iIRfcFunction.GetTable(iTableName)
        Catch cException As Exception
            ' Table not present in metadata
            ' Do additional checks, might not be exception

            If MetaObjectExists(iIRfcFunction, iTableName) Then
                If Debugger.IsAttached Then
                    Debugger.Break()
                End If
            End If
            Exit Sub
        End Try

        ' Add the required number of rows
        cSAPTable.Append(cCollectionBase.Count)

        ' Prepare indices mapping NCo indices -> property info indices
        For iIndex = 0 To propertyInfos.Length - 1
            ' TryNameToIndex gives -1 for a name with no field. For example, if the table has no
            ' UNIT field, UNIT maps to -1 and is skipped on every row. The index array lets each
            ' row avoid repeating the name lookup.
            cIndices(iIndex) = cSAPTable.Metadata.TryNameToIndex(propertyInfos(iIndex).Name)
        Next iIndex

        ' Fill the table
        For iIndex = 0 To cCollectionBase.Count - 1
            ' Elements are taken by position through IList, so table row i receives collection
            ' element i.
            cSAPStructure = CType(cCollectionBase, IList).Item(iIndex)

            ' Set the new current row
            cSAPTable.CurrentIndex = iIndex

            For propertyIndex As Integer = 0 To propertyInfos.Length - 1
                eIndex = cIndices(propertyIndex)

                ' A Nothing value is not written, so that field keeps the default of the freshly
                ' appended row.
                If eIndex >= 0 Then
                    propertyValue = propertyInfos(propertyIndex).GetValue(cSAPStructure, Nothing)

                    ' NCo always tries to convert as well - c.f. RfcAbapTable.SetValue - so no conversion
                    ' necessary on our side

                    If Not propertyValue Is Nothing Then

                        ' Packed fields take only Decimals fractional digits. Decimal.Round rounds
                        ' half to even, so with Decimals = 2 a value of 12.3456 becomes 12.35 and
                        ' 1.005 becomes 1.00. CDec throws if the property value cannot be read as
                        ' a number.
                        If cSAPTable.Metadata(eIndex).DataType = RfcDataType.BCD Then
                            ' We round to the number of decimals to avoid an overflow
                            propertyValue = Decimal.Round(CDec(propertyValue), cSAPTable.Metadata(eIndex).Decimals)
                        End If

                        ' Set the value
                        cSAPTable.CurrentRow(eIndex).SetValue(propertyValue)
                    End If
                End If
            Next propertyIndex
        Next iIndex
    End Sub

    ''' <summary>
    ''' Copies non-Nothing property values into the named import structure, then writes the whole
    ''' structure back to the function with SetValue. Without that final write the copied values
    ''' would not reach the call.
    ''' </summary>
    Friend Shared Sub FillImportSapStructure(ByVal iIRfcFunction As IRfcFunction, ByVal iStructureName As String, ByVal iStructureType As System.Type, ByVal cSAPStructure As Object)
        If cSAPStructure Is Nothing Then
            If Debugger.IsAttached Then
                Debugger.Break()
            End If
            Exit Sub
        End If

        Dim cStructure As IRfcStructure
        Dim properties As PropertyInfo() = iStructureType.GetProperties(BindingFlags.Public Or BindingFlags.Instance)
        Dim eIndex As Integer
        Dim propertyValue As Object
        Dim cException As Exception

        Try
            cStructure = iIRfcFunction.GetStructure(iStructureName)
        Catch cException
            ' Structure not present in metadata
            If MetaObjectExists(iIRfcFunction, iStructureName) Then
                If Debugger.IsAttached Then
                    Debugger.Break()
                End If
            End If
            Exit Sub
        End Try

        ' Names are resolved again on every call; properties without a field are ignored, as in
        ' FillImportSapTable.
        For Each cProperty As PropertyInfo In properties
            eIndex = cStructure.Metadata.TryNameToIndex(cProperty.Name)

            If eIndex >= 0 Then
                propertyValue = cProperty.GetValue(cSAPStructure, Nothing)

                If Not propertyValue Is Nothing Then
                    cStructure(eIndex).SetValue(propertyValue)
                End If
            End If
        Next cProperty

        ' write the values back to the RFC function

        iIRfcFunction.SetValue(iStructureName, cStructure)
    End Sub

    ''' <summary>
    ''' Returns True only when the function's own parameter list has an element of this name. The
    ''' fill helpers use it to tell an absent parameter from a failed fetch.
    ''' </summary>
    Friend Shared Function MetaObjectExists(ByVal iIRfcFunction As IRfcFunction, ByVal iElementName As String) As Boolean
        ' Check if a specific element exists at all in a function module

        Dim eIndex As Integer = iIRfcFunction.Metadata.TryNameToIndex(iElementName)

        Return (eIndex >= 0)
    End Function

    ''' <summary>
    ''' Looks up the function's metadata in the destination's repository and creates a function
    ''' instance from it. Any exception yields Nothing and sets eSubrc to 20000. On success eSubrc
    ''' is left as the caller passed it.
    ''' </summary>
    Friend Shared Function CreateRfcFunction(ByVal iNCoDestination As RfcDestination, ByVal iAbapFunction As String, Optional ByRef eSubrc As Integer = 0) As IRfcFunction
        Dim cIRfcFunction As IRfcFunction

        Try
            cIRfcFunction = iNCoDestination.Repository.GetFunctionMetadata(iAbapFunction).CreateFunction()
        Catch cException As Exception
            eSubrc = 20000
            cIRfcFunction = Nothing
        End Try
        CreateRfcFunction = cIRfcFunction
    End Function


    Friend Shared Function InvokeRfcFunction(ByVal iNCoDestination As RfcDestination, ByRef iIRfcFunction As IRfcFunction, Optional ByRef eSubrc As Integer = 0, Optional ByRef eErrMsg As String = Nothing) As Boolean
        ' A Static local in a Shared method is one object for the whole process, so the SyncLock
        ' lets only one thread invoke a function at a time, whatever the destination.
        Static NCoTransactionLock As New ArrayList

        SyncLock NCoTransactionLock
            Try
                ' Only RfcBaseException is handled. Any other exception leaves the method, and
                ' SyncLock releases the lock on that path as on Return.
                iIRfcFunction.Invoke(iNCoDestination)
            Catch cException As RfcBaseException
                ' A failed call gives False, the name of the backend's exception in eErrMsg and
                ' the code 20000 in eSubrc.
                eSubrc = 20000
                eErrMsg = cException.Key
                Return False
            End Try
        End SyncLock
        ' On success eSubrc and eErrMsg keep the values the caller passed in.
        InvokeRfcFunction = True
    End Function

    ''' <summary>
    ''' Reads the named export structure after the call and copies each field with a same-named
    ''' property into cSAPStructure, choosing the reader by the field's data type.
    ''' </summary>
    Friend Shared Sub FillExportSapStructure(ByVal iIRfcFunction As IRfcFunction, ByVal iStructureName As String, ByVal iStructureType As System.Type, ByVal cSAPStructure As Object)
        If cSAPStructure Is Nothing Then
            If Debugger.IsAttached Then
                Debugger.Break()
            End If
            Exit Sub
        End If

        Dim cStructure As IRfcStructure
        Dim properties As PropertyInfo() = iStructureType.GetProperties(BindingFlags.Public Or BindingFlags.Instance)
        Dim eIndex As Integer

        Dim cIndices(properties.Length) As Integer

        Dim iIndex As Integer
        Dim iException As Exception

        ' Read the structure from the RfcDataContainer
        Try
            cStructure = iIRfcFunction.GetStructure(iStructureName)
        Catch iException
            ' Structure was not fetched
            If MetaObjectExists(iIRfcFunction, iStructureName) Then
                If Debugger.IsAttached Then
                    Debugger.Break()
                End If
            End If
            Exit Sub
        End Try

        For iIndex = 0 To properties.Length - 1
            ' Each property's field index is resolved first; -1 marks a property that is left
            ' untouched.
            cIndices(iIndex) = cStructure.Metadata.TryNameToIndex(properties(iIndex).Name)
        Next iIndex

        For iIndex = 0 To properties.Length - 1
            eIndex = cIndices(iIndex)
            If eIndex >= 0 Then
                ' PropertyInfo.SetValue does not convert types, so each property's type must
                ' accept what the chosen getter returns: Decimal for BCD, Double for FLOAT, the
                ' raw value otherwise.
                Select Case cStructure.Metadata(eIndex).DataType
                    ' CHAR, NUM, BYTE, STRING and XSTRING are copied with GetValue, without
                    ' type-specific conversion.
                    Case RfcDataType.CHAR To RfcDataType.BYTE, RfcDataType.STRING, RfcDataType.XSTRING
                        properties(iIndex).SetValue(cSAPStructure, cStructure.GetValue(eIndex), Nothing)
                    Case RfcDataType.BCD
                        properties(iIndex).SetValue(cSAPStructure, cStructure.GetDecimal(eIndex), Nothing)
                    Case RfcDataType.FLOAT
                        properties(iIndex).SetValue(cSAPStructure, cStructure.GetDouble(eIndex), Nothing)
                        If Debugger.IsAttached Then
                            If Not properties(iIndex).PropertyType.Equals(GetType(Double)) Then
                                Debugger.Break()
                            End If
                        End If
                    ' Any other data type is copied with GetValue; the debugger pause marks a type
                    ' the cases above do not cover.
                    Case Else
                        If Debugger.IsAttached Then
                            Debugger.Break()
                        End If
                        properties(iIndex).SetValue(cSAPStructure, cStructure.GetValue(eIndex), Nothing)
                End Select
            End If
        Next iIndex
    End Sub

    ''' <summary>
    ''' Builds one new row object per returned table row and adds it to cCollectionBase. With
    ''' iEnsureEmptyTable True (the default) existing elements are cleared first: 3 existing
    ''' elements and 2 table rows give 2 elements, or 5 when iEnsureEmptyTable is False.
    ''' </summary>
    Friend Shared Sub FillExportSapTable(ByVal iIRfcFunction As IRfcFunction, ByVal iTableName As String, ByVal iStructureType As System.Type, ByRef cCollectionBase As System.Collections.CollectionBase, Optional ByVal iEnsureEmptyTable As Boolean = True)
        Dim cSAPTable As IRfcTable
        Dim properties As PropertyInfo() = iStructureType.GetProperties(BindingFlags.Public Or BindingFlags.Instance)
        Dim eIndex As Integer
        Dim cIndices(properties.Length) As Integer
        Dim iIndex As Integer
        Dim iException As Exception

        Try
            ' The table is fetched before the collection is checked, so a table the function lacks
            ' ends the method even when the collection is Nothing.
            cSAPTable = iIRfcFunction.GetTable(iTableName)
        Catch iException
            ' Table was not fetched
            If MetaObjectExists(iIRfcFunction, iTableName) Then
                If Debugger.IsAttached Then
                    Debugger.Break()
                End If
            End If

            Exit Sub
        End Try


        ' With no collection to receive them, the returned rows are not read at all.
        If cCollectionBase Is Nothing Then
            If Debugger.IsAttached AndAlso Not CheckForExceptionalEmptyTables(iTableName) Then
                Debugger.Break()
            End If

            ' Null is an empty table
            Exit Sub
        End If


        If cCollectionBase.Count > 0 Then
            If iEnsureEmptyTable Then
                cCollectionBase.Clear()
            End If
        End If

        For iIndex = 0 To properties.Length - 1
            cIndices(iIndex) = cSAPTable.Metadata.TryNameToIndex(properties(iIndex).Name)
        Next iIndex


        ' Setting CurrentIndex first makes the index-based getters below read this row. The row
        ' object is added before its fields are filled, so an exception part-way leaves a partly
        ' filled row in the collection.
        For iRowIndex As Integer = 0 To cSAPTable.RowCount - 1
            Dim iRowStruct As Object

            cSAPTable.CurrentIndex = iRowIndex
            iRowStruct = System.Activator.CreateInstance(iStructureType)
            CType(cCollectionBase, IList).Add(iRowStruct)

            For iIndex = 0 To properties.Length - 1
                eIndex = cIndices(iIndex)
                If eIndex >= 0 Then
                    Select Case cSAPTable.Metadata(eIndex).DataType
                        Case RfcDataType.CHAR To RfcDataType.BYTE, RfcDataType.STRING, RfcDataType.XSTRING
                            properties(iIndex).SetValue(iRowStruct, cSAPTable.GetValue(eIndex), Nothing)
                        Case RfcDataType.BCD
                            ' note: GET_DECIMAL is returning a type decimal!
                            ' mapping of BCD to a double brings rounding errors!
                            If Debugger.IsAttached Then
                                Debugger.Break()
                            End If
                            properties(iIndex).SetValue(iRowStruct, cSAPTable.GetDecimal(eIndex), Nothing)
                        Case RfcDataType.FLOAT
                            properties(iIndex).SetValue(iRowStruct, cSAPTable.GetDouble(eIndex), Nothing)
                            If Debugger.IsAttached Then
                                If Not properties(iIndex).PropertyType.Equals(GetType(Double)) Then
                                    Debugger.Break()
                                End If
                            End If
                        Case Else
                            If Debugger.IsAttached Then
                                Debugger.Break()
                            End If
                            properties(iIndex).SetValue(iRowStruct, cSAPTable.GetValue(eIndex), Nothing)
                    End Select
                End If
            Next iIndex
        Next iRowIndex
    End Sub

    ''' <summary>
    ''' Returns True only when the table name and a method name found in the current stack trace
    ''' match one of the listed pairs. The callers use it only to decide whether a Nothing
    ''' collection should pause an attached debugger. Names with no case, and I_T_PARAMS, give
    ''' False. The stack trace is captured on every call.
    ''' </summary>
    Private Shared Function CheckForExceptionalEmptyTables(ByVal iTableName As String) As Boolean
        Dim result As Boolean
        Dim cStackTrace As String = Environment.StackTrace

        Select Case iTableName
            Case "C_T_ELTTXT"
                If cStackTrace.Contains("RZX0rfc.rszxComponentGet") OrElse cStackTrace.Contains("RZX0rfc.rszxComponentSetNew") Then
                    result = True
                End If
            Case "I_T_INPUT", "E_T_MIME", "E_T_OUTPUT"
                If cStackTrace.Contains("Rsr_Net_Interface") Then
                    result = True
                End If
            Case "E_T_TREESTRUCTURE", "E_T_WHERE_USED_LIST"
                If cStackTrace.Contains("RZX0rfc.rszxWhereUsedListGet") Then
                    result = True
                End If
            Case "I_T_INFO_OBJECT"
                If cStackTrace.Contains("RZX0rfc.rszxSingleInfoObjectGet") Then
                    result = True
                End If
            Case "I_T_STATISTIC_INFO"
                If cStackTrace.Contains("RSBOLAP_BICSrfc.RSBOLAP_BICS_GET_OLAP_STATISTI") OrElse cStackTrace.Contains("RSBOLAP_BICS_CONSUMERrfc.BICS_GET_Serialized_Queryview") Then
                    result = True
                End If
            Case "I_T_PARAMS"
                ' the two table parameters are optional - HTML Reporting code from BI-APP
        End Select
        Return result
    End Function

    Friend Shared Sub FillExportSapTableXML(ByVal iIRfcFunction As IRfcFunction, ByVal iTableName As String, ByVal iTableType As System.Type, ByRef cCollectionBase As System.Collections.CollectionBase)
    End Sub

    ''' <summary>
    ''' Returns the parameter as text, or Nothing when GetString raises RfcBaseException, for
    ''' example for a name the function does not have. Other exceptions pass through to the caller.
    ''' </summary>
    Friend Shared Function GetExportParameter(ByVal iIRfcFunction As IRfcFunction, ByVal iName As String) As String
        ' return a single line of text

        Dim cText As String = Nothing

        Try
            cText = iIRfcFunction.GetString(iName)
        Catch cEx As RfcBaseException
        End Try

        GetExportParameter = cText
    End Function

    ''' <summary>
    ''' Same pattern as GetExportParameter for binary parameters: any RfcBaseException yields
    ''' Nothing.
    ''' </summary>
    Friend Shared Function GetExportParameterAsByteArray(ByVal iIRfcFunction As IRfcFunction, ByVal iName As String) As Byte()
        Dim cEx As RfcBaseException

        Try
            GetExportParameterAsByteArray = iIRfcFunction.GetByteArray(iName)
        Catch cEx
            GetExportParameterAsByteArray = Nothing
        End Try


    End Function

    ''' <summary>
    ''' Returns the property's value as text. It returns Nothing when the property is not found, its
    ''' value is Nothing, or any exception occurs, including a Nothing iObject.
    ''' </summary>
    Friend Shared Function GetPropertyStringValue(ByVal iObject As Object, ByVal propertyName As String, ByVal flags As BindingFlags) As String
        ' used by debugging infrastructure only

        Dim cProperty As PropertyInfo
        Dim propertyValue As Object
        Dim cException As Exception

        propertyValue = Nothing

        Try
            cProperty = iObject.GetType().GetProperty(propertyName, flags)
            If Not cProperty Is Nothing Then
                propertyValue = cProperty.GetValue(iObject, Nothing)
            End If
        Catch cException
            ' no errors
        End Try

        If Not propertyValue Is Nothing Then
            Return propertyValue.ToString()
        Else
            Return Nothing
        End If
    End Function
End Class

#End If
