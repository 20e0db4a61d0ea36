' Carries three string flags as one serializable object, each read from and written to an
' unqualified XML element of the same name. Unlike the row types beside it, it has no table class
' and is exchanged as a single value.
Imports com.sap.bi.et.Communication.ConnectionHandler
Imports System.Xml
Imports System.Xml.Serialization
Imports System

Namespace com.sap.bi.et.Communication.RZX0

    <Serializable()> _
    Public Class RSZ_X_INFOPROV_CAPABILITIES
        ''' <summary>
        ''' The flags are kept as text and never converted to Boolean, so callers compare the exact
        ''' strings received.
        ''' </summary>
        Private _INPUT_ALLOWED As String
        Private _FILTER_EXIST As String
        Private _SHEET_EXIST As String


        <XmlElement("INPUT_ALLOWED", Form:=Schema.XmlSchemaForm.Unqualified)> _
        Public Property INPUT_ALLOWED() As String
            Get
                Return Me._INPUT_ALLOWED
            End Get
            Set(ByVal value As String)
                Me._INPUT_ALLOWED = value
            End Set
        End Property

        <XmlElement("FILTER_EXIST", Form:=Schema.XmlSchemaForm.Unqualified)> _
        Public Property FILTER_EXIST() As String
            Get
                Return Me._FILTER_EXIST
            End Get
            Set(ByVal value As String)
                Me._FILTER_EXIST = value
            End Set
        End Property

        <XmlElement("SHEET_EXIST", Form:=Schema.XmlSchemaForm.Unqualified)> _
        Public Property SHEET_EXIST() As String
            Get
                Return Me._SHEET_EXIST
            End Get
            Set(ByVal value As String)
                Me._SHEET_EXIST = value
            End Set
        End Property

    End Class

End Namespace
