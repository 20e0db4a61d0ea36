' Represents one entry of four string fields and a typed list of such entries over BExTable.
' XmlSerializer maps each property to the unqualified element named in its attribute. The list
' class lets callers work with entries as this type, while the inherited List does the storage.
Imports com.sap.bi.et.Communication.ConnectionHandler
Imports System.Collections.Generic
Imports System.Xml
Imports System.Xml.Serialization
Imports System

Namespace com.sap.bi.et.Communication.RZX0

    <Serializable()> _
    Public Class RSZ_X_MEMBER_LIST
        ''' <summary>
        ''' CHAVL_INT and CHAVL_EXT are separate fields with no conversion between them. Setting one
        ''' leaves the other as it was.
        ''' </summary>
        Private _CHAVL_INT As String
        Private _CHAVL_EXT As String
        Private _CHATEXT As String
        Private _ACCESS As String


        <XmlElement("CHAVL_INT", Form:=Schema.XmlSchemaForm.Unqualified)> _
        Public Property CHAVL_INT() As String
            Get
                Return Me._CHAVL_INT
            End Get
            Set(ByVal value As String)
                Me._CHAVL_INT = value
            End Set
        End Property

        <XmlElement("CHAVL_EXT", Form:=Schema.XmlSchemaForm.Unqualified)> _
        Public Property CHAVL_EXT() As String
            Get
                Return Me._CHAVL_EXT
            End Get
            Set(ByVal value As String)
                Me._CHAVL_EXT = value
            End Set
        End Property

        <XmlElement("CHATEXT", Form:=Schema.XmlSchemaForm.Unqualified)> _
        Public Property CHATEXT() As String
            Get
                Return Me._CHATEXT
            End Get
            Set(ByVal value As String)
                Me._CHATEXT = value
            End Set
        End Property

        ''' <summary>
        ''' ACCESS is passed through as the raw string received. No code here interprets it.
        ''' </summary>
        <XmlElement("ACCESS", Form:=Schema.XmlSchemaForm.Unqualified)> _
        Public Property ACCESS() As String
            Get
                Return Me._ACCESS
            End Get
            Set(ByVal value As String)
                Me._ACCESS = value
            End Set
        End Property

    End Class

    <Serializable()> _
    Public Class RSZ_X_MEMBER_LISTTable
        Inherits BExTable

        Default Public Overloads Property Item(ByVal index As Integer) As RSZ_X_MEMBER_LIST
            Get
                Return CType(List(index), RSZ_X_MEMBER_LIST)
            End Get
            Set(ByVal Value As RSZ_X_MEMBER_LIST)
                List(index) = Value
            End Set
        End Property

        ''' <summary>
        ''' Reports the row type to code that only holds a BExTable. It matches the object that
        ''' CreateNewRow returns.
        ''' </summary>
        Public Overrides Function GetElementType() As System.Type
            Return GetType(RSZ_X_MEMBER_LIST)
        End Function

        Public Overrides Function CreateNewRow() As Object
            Return New RSZ_X_MEMBER_LIST
        End Function

        ''' <summary>
        ''' Returns the index at which the inherited List placed the row. This method passes Nothing
        ''' and repeated instances through instead of rejecting them.
        ''' </summary>
        Public Overloads Function Add(ByVal value As RSZ_X_MEMBER_LIST) As Integer
            Return List.Add(value)
        End Function

        Public Overloads Sub Insert(ByVal index As Integer, ByVal value As RSZ_X_MEMBER_LIST)
            List.Insert(index, value)
        End Sub

        Public Overloads Function IndexOf(ByVal value As RSZ_X_MEMBER_LIST) As Integer
            Return List.IndexOf(value)
        End Function

        Public Overloads Function Contains(ByVal value As RSZ_X_MEMBER_LIST) As Boolean
            Return List.Contains(value)
        End Function

        Public Overloads Sub Remove(ByVal value As RSZ_X_MEMBER_LIST)
            List.Remove(value)
        End Sub

        Public Overloads Sub CopyTo(ByVal array() As RSZ_X_MEMBER_LIST, ByVal index As Integer)
            List.CopyTo(array, index)
        End Sub
    End Class

End Namespace
