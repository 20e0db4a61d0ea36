' Stand-in for the RFC connector library, which no package registry serves. It holds only the
' members that src/RRXWS/Nco3Support.vb and the proxies call, written from those callers: a
' function holds its parameters by name, structures and table rows hold their fields, and every
' value is converted to its field's data type on the way in. The backend behind a destination is
' the stand-in in Backend.vb.
Imports System.Globalization

Namespace SAP.Middleware.Connector

    ' CHAR, NUM and BYTE stay in a row: Nco3Support tests them as the range CHAR To BYTE.
    Public Enum RfcDataType
        [CHAR] = 0
        NUM = 1
        [BYTE] = 2
        BCD = 3
        FLOAT = 7
        INT = 8
        INT2 = 9
        [STRING] = 17
        XSTRING = 18
        [STRUCTURE] = 99
        TABLE = 100
    End Enum

    ' Key is the name of the exception that the backend raised, where it raised one.
    Public Class RfcBaseException
        Inherits Exception

        Public ReadOnly Property Key As String

        Public Sub New(message As String, Optional key As String = Nothing)
            MyBase.New(message)
            Me.Key = key
        End Sub
    End Class

    Public Class RfcDestination
        Public ReadOnly Property Repository As RfcRepository

        ''' <summary>
        ''' In NCo a destination is obtained from RfcDestinationManager; here it is built directly
        ''' around the repository whose Invoke will serve its calls.
        ''' </summary>
        Public Sub New(repository As RfcRepository)
            Me.Repository = repository
        End Sub
    End Class

    Public MustInherit Class RfcRepository
        Public MustOverride Function GetFunctionMetadata(name As String) As RfcMetadata

        Friend MustOverride Sub Invoke(rfcFunction As IRfcFunction)
    End Class

    Public Class RfcFieldMetadata
        Public ReadOnly Property Name As String
        Public ReadOnly Property DataType As RfcDataType
        Public ReadOnly Property Decimals As Integer
        Public ReadOnly Property LineType As RfcMetadata

        Friend Sub New(name As String, dataType As RfcDataType, decimals As Integer, lineType As RfcMetadata)
            Me.Name = name
            Me.DataType = dataType
            Me.Decimals = decimals
            Me.LineType = lineType
        End Sub

        ' Nothing gives the field's initial value.
        Friend Function Convert(value As Object) As Object
            Select Case DataType
                Case RfcDataType.BCD
                    Return System.Convert.ToDecimal(If(value, 0D), CultureInfo.InvariantCulture)
                Case RfcDataType.FLOAT
                    Return System.Convert.ToDouble(If(value, 0.0), CultureInfo.InvariantCulture)
                Case RfcDataType.INT
                    Return System.Convert.ToInt32(If(value, 0), CultureInfo.InvariantCulture)
                Case RfcDataType.INT2
                    Return System.Convert.ToInt16(If(value, 0), CultureInfo.InvariantCulture)
                Case RfcDataType.BYTE, RfcDataType.XSTRING
                    Return CType(value, Byte())
                Case RfcDataType.STRUCTURE
                    Return If(CType(value, IRfcStructure), New RfcStructure(LineType))
                Case RfcDataType.TABLE
                    Return If(CType(value, IRfcTable), New RfcTable(LineType))
                Case Else
                    Return If(System.Convert.ToString(value, CultureInfo.InvariantCulture), "")
            End Select
        End Function
    End Class

    ' The parameters of a function, or the fields of a structure or of a table's rows.
    Public Class RfcMetadata
        Private ReadOnly fields As New List(Of RfcFieldMetadata)

        Public Sub New(ParamArray charFieldNames As String())
            For Each name As String In charFieldNames
                Add(name)
            Next
        End Sub

        Public Function Add(name As String, Optional dataType As RfcDataType = RfcDataType.CHAR, Optional decimals As Integer = 0, Optional lineType As RfcMetadata = Nothing) As RfcMetadata
            fields.Add(New RfcFieldMetadata(name, dataType, decimals, lineType))
            Return Me
        End Function

        Public ReadOnly Property Count As Integer
            Get
                Return fields.Count
            End Get
        End Property

        Default Public ReadOnly Property Item(index As Integer) As RfcFieldMetadata
            Get
                Return fields(index)
            End Get
        End Property

        ' Names match without regard to case; -1 when there is no such name.
        Public Function TryNameToIndex(name As String) As Integer
            Return fields.FindIndex(Function(field) String.Equals(field.Name, name, StringComparison.OrdinalIgnoreCase))
        End Function

        Public Function CreateFunction() As IRfcFunction
            Return New RfcFunction(Me)
        End Function
    End Class

    Public Interface IRfcDataContainer
        ReadOnly Property Metadata As RfcMetadata
        Sub SetValue(name As String, value As Object)
        Function GetValue(index As Integer) As Object
        Function GetString(name As String) As String
        Function GetDecimal(index As Integer) As Decimal
        Function GetDouble(index As Integer) As Double
        Function GetByteArray(name As String) As Byte()
        Function GetStructure(name As String) As IRfcStructure
        Function GetTable(name As String) As IRfcTable
    End Interface

    Public Interface IRfcField
        Sub SetValue(value As Object)
    End Interface

    Public Interface IRfcStructure
        Inherits IRfcDataContainer
        Default ReadOnly Property Item(index As Integer) As IRfcField
    End Interface

    Public Interface IRfcTable
        Inherits IRfcDataContainer
        Sub Append(count As Integer)
        Property CurrentIndex As Integer
        ReadOnly Property CurrentRow As IRfcStructure
        ReadOnly Property RowCount As Integer
    End Interface

    Public Interface IRfcFunction
        Inherits IRfcDataContainer
        Sub Invoke(destination As RfcDestination)
    End Interface

    ' The values of a structure, a function or, for a table, of its current row.
    Public MustInherit Class RfcDataContainer
        Implements IRfcDataContainer

        Public ReadOnly Property Metadata As RfcMetadata Implements IRfcDataContainer.Metadata

        Protected Sub New(metadata As RfcMetadata)
            Me.Metadata = metadata
        End Sub

        Friend MustOverride ReadOnly Property Values As Object()

        Private Function IndexOf(name As String) As Integer
            Dim index As Integer = Metadata.TryNameToIndex(name)
            If index < 0 Then
                Throw New RfcBaseException("No element " & name)
            End If
            Return index
        End Function

        Friend Sub SetValue(index As Integer, value As Object)
            Values(index) = Metadata(index).Convert(value)
        End Sub

        Public Sub SetValue(name As String, value As Object) Implements IRfcDataContainer.SetValue
            SetValue(IndexOf(name), value)
        End Sub

        Public Function GetValue(index As Integer) As Object Implements IRfcDataContainer.GetValue
            Return Values(index)
        End Function

        Public Function GetString(name As String) As String Implements IRfcDataContainer.GetString
            Return System.Convert.ToString(GetValue(IndexOf(name)), CultureInfo.InvariantCulture)
        End Function

        Public Function GetDecimal(index As Integer) As Decimal Implements IRfcDataContainer.GetDecimal
            Return System.Convert.ToDecimal(GetValue(index), CultureInfo.InvariantCulture)
        End Function

        Public Function GetDouble(index As Integer) As Double Implements IRfcDataContainer.GetDouble
            Return System.Convert.ToDouble(GetValue(index), CultureInfo.InvariantCulture)
        End Function

        Public Function GetByteArray(name As String) As Byte() Implements IRfcDataContainer.GetByteArray
            Return CType(GetValue(IndexOf(name)), Byte())
        End Function

        Public Function GetStructure(name As String) As IRfcStructure Implements IRfcDataContainer.GetStructure
            Return CType(GetValue(IndexOf(name)), IRfcStructure)
        End Function

        Public Function GetTable(name As String) As IRfcTable Implements IRfcDataContainer.GetTable
            Return CType(GetValue(IndexOf(name)), IRfcTable)
        End Function
    End Class

    Public Class RfcStructure
        Inherits RfcDataContainer
        Implements IRfcStructure

        Private ReadOnly ownValues As Object()

        Friend Sub New(metadata As RfcMetadata)
            MyBase.New(metadata)
            ownValues = New Object(metadata.Count - 1) {}
            For index As Integer = 0 To metadata.Count - 1
                ownValues(index) = metadata(index).Convert(Nothing)
            Next
        End Sub

        Friend Overrides ReadOnly Property Values As Object()
            Get
                Return ownValues
            End Get
        End Property

        Default Public ReadOnly Property Item(index As Integer) As IRfcField Implements IRfcStructure.Item
            Get
                Return New RfcField(Me, index)
            End Get
        End Property
    End Class

    Public Class RfcField
        Implements IRfcField

        Private ReadOnly container As RfcDataContainer
        Private ReadOnly index As Integer

        Friend Sub New(container As RfcDataContainer, index As Integer)
            Me.container = container
            Me.index = index
        End Sub

        Public Sub SetValue(value As Object) Implements IRfcField.SetValue
            container.SetValue(index, value)
        End Sub
    End Class

    Public Class RfcFunction
        Inherits RfcStructure
        Implements IRfcFunction

        Friend Sub New(metadata As RfcMetadata)
            MyBase.New(metadata)
        End Sub

        Public Sub Invoke(destination As RfcDestination) Implements IRfcFunction.Invoke
            ' The call stays in the same process: the repository runs the handler registered for
            ' this function's metadata synchronously, where NCo sends the call to a backend system
            ' over RFC.
            destination.Repository.Invoke(Me)
        End Sub
    End Class

    ' Reads and writes by name or index go to the current row.
    Public Class RfcTable
        Inherits RfcDataContainer
        Implements IRfcTable

        Private ReadOnly rows As New List(Of RfcStructure)

        Friend Sub New(metadata As RfcMetadata)
            MyBase.New(metadata)
        End Sub

        Public Property CurrentIndex As Integer Implements IRfcTable.CurrentIndex

        Public ReadOnly Property CurrentRow As IRfcStructure Implements IRfcTable.CurrentRow
            Get
                Return rows(CurrentIndex)
            End Get
        End Property

        Public ReadOnly Property RowCount As Integer Implements IRfcTable.RowCount
            Get
                Return rows.Count
            End Get
        End Property

        Friend Overrides ReadOnly Property Values As Object()
            Get
                Return rows(CurrentIndex).Values
            End Get
        End Property

        ' The first appended row becomes the current one.
        Public Sub Append(count As Integer) Implements IRfcTable.Append
            CurrentIndex = rows.Count
            For index As Integer = 1 To count
                rows.Add(New RfcStructure(Metadata))
            Next
        End Sub
    End Class

End Namespace
