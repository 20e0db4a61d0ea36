' Stand-in for the backend system, which is a host program and is not rebuilt here: a plain
' in-memory one. Whoever plays the backend declares each function that it serves, with its
' parameters, and a handler that reads the imports from the function object and writes the
' exports to it. A handler raises a backend exception by throwing an RfcBaseException with the
' exception's name as its key.
Imports SAP.Middleware.Connector

Namespace StandIn

    Public Class Backend
        Inherits RfcRepository

        Private ReadOnly functions As New Dictionary(Of String, RfcMetadata)
        Private ReadOnly handlers As New Dictionary(Of RfcMetadata, Action(Of IRfcFunction))

        ' The names given become CHAR parameters; Add on the result declares the others.
        Public Function Serve(name As String, handler As Action(Of IRfcFunction), ParamArray charParameters As String()) As RfcMetadata
            Dim parameters As New RfcMetadata(charParameters)
            functions(name) = parameters
            handlers(parameters) = handler
            Return parameters
        End Function

        Public Overrides Function GetFunctionMetadata(name As String) As RfcMetadata
            Dim parameters As RfcMetadata = Nothing
            If Not functions.TryGetValue(name, parameters) Then
                Throw New RfcBaseException("The backend serves no function " & name)
            End If
            Return parameters
        End Function

        Friend Overrides Sub Invoke(rfcFunction As IRfcFunction)
            handlers(rfcFunction.Metadata)(rfcFunction)
        End Sub
    End Class

End Namespace
