' Describes one record of eleven string settings and a typed collection of such records based on
' BExTable. Values enter through the property setters or through XmlSerializer, which matches each
' unqualified element name to its property, and they leave the same way. Nothing is validated or
' converted on the way in or out. The table class lets callers index, add, insert, find and remove
' records as this type, while storage stays in the inherited List.
Imports com.sap.bi.et.Communication.ConnectionHandler
Imports System.Collections.Generic
Imports System.Xml
Imports System.Xml.Serialization
Imports System

Namespace com.sap.bi.et.Communication.RZX0

    <Serializable()> _
    Public Class RSZ_X_HIER_INFO
        ''' <summary>
        ''' The fields are independent: no setter touches another field. A caller that changes one
        ''' value, such as HIENM, must update any related fields itself.
        ''' </summary>
        Private _IOBJNM As String
        Private _HIENM As String
        Private _VERSION As String
        ''' <summary>
        ''' DATETO is held as raw text in whatever format the sender supplied. No date parsing
        ''' happens, so a malformed date passes through unchanged.
        ''' </summary>
        Private _DATETO As String
        Private _HIETXTLG As String
        ''' <summary>
        ''' STRT_LVL is a string like the rest, so numeric meaning, if any, comes from the reader.
        ''' "02" and "2" are different values here.
        ''' </summary>
        Private _STRT_LVL As String
        Private _HRY_NODE_POSIT As String
        Private _ALEAFNODSP As String
        Private _ALEAFNODCH As String
        Private _SPOC As String
        Private _NORESTNODES As String


        <XmlElement("IOBJNM", Form:=Schema.XmlSchemaForm.Unqualified)> _
        Public Property IOBJNM() As String
            Get
                Return Me._IOBJNM
            End Get
            Set(ByVal value As String)
                Me._IOBJNM = value
            End Set
        End Property

        <XmlElement("HIENM", Form:=Schema.XmlSchemaForm.Unqualified)> _
        Public Property HIENM() As String
            Get
                Return Me._HIENM
            End Get
            Set(ByVal value As String)
                Me._HIENM = value
            End Set
        End Property

        <XmlElement("VERSION", Form:=Schema.XmlSchemaForm.Unqualified)> _
        Public Property VERSION() As String
            Get
                Return Me._VERSION
            End Get
            Set(ByVal value As String)
                Me._VERSION = value
            End Set
        End Property

        <XmlElement("DATETO", Form:=Schema.XmlSchemaForm.Unqualified)> _
        Public Property DATETO() As String
            Get
                Return Me._DATETO
            End Get
            Set(ByVal value As String)
                Me._DATETO = value
            End Set
        End Property

        <XmlElement("HIETXTLG", Form:=Schema.XmlSchemaForm.Unqualified)> _
        Public Property HIETXTLG() As String
            Get
                Return Me._HIETXTLG
            End Get
            Set(ByVal value As String)
                Me._HIETXTLG = value
            End Set
        End Property

        <XmlElement("STRT_LVL", Form:=Schema.XmlSchemaForm.Unqualified)> _
        Public Property STRT_LVL() As String
            Get
                Return Me._STRT_LVL
            End Get
            Set(ByVal value As String)
                Me._STRT_LVL = value
            End Set
        End Property

        ''' <summary>
        ''' As with every property in this class, the getter returns the stored reference and the
        ''' setter accepts Nothing. A Nothing value later drops the element from serialized output.
        ''' </summary>
        <XmlElement("HRY_NODE_POSIT", Form:=Schema.XmlSchemaForm.Unqualified)> _
        Public Property HRY_NODE_POSIT() As String
            Get
                Return Me._HRY_NODE_POSIT
            End Get
            Set(ByVal value As String)
                Me._HRY_NODE_POSIT = value
            End Set
        End Property

        <XmlElement("ALEAFNODSP", Form:=Schema.XmlSchemaForm.Unqualified)> _
        Public Property ALEAFNODSP() As String
            Get
                Return Me._ALEAFNODSP
            End Get
            Set(ByVal value As String)
                Me._ALEAFNODSP = value
            End Set
        End Property

        <XmlElement("ALEAFNODCH", Form:=Schema.XmlSchemaForm.Unqualified)> _
        Public Property ALEAFNODCH() As String
            Get
                Return Me._ALEAFNODCH
            End Get
            Set(ByVal value As String)
                Me._ALEAFNODCH = value
            End Set
        End Property

        <XmlElement("SPOC", Form:=Schema.XmlSchemaForm.Unqualified)> _
        Public Property SPOC() As String
            Get
                Return Me._SPOC
            End Get
            Set(ByVal value As String)
                Me._SPOC = value
            End Set
        End Property

        <XmlElement("NORESTNODES", Form:=Schema.XmlSchemaForm.Unqualified)> _
        Public Property NORESTNODES() As String
            Get
                Return Me._NORESTNODES
            End Get
            Set(ByVal value As String)
                Me._NORESTNODES = value
            End Set
        End Property

    End Class

    <Serializable()> _
    Public Class RSZ_X_HIER_INFOTable
        Inherits BExTable

        Default Public Overloads Property Item(ByVal index As Integer) As RSZ_X_HIER_INFO
            Get
                ' The getter casts each stored object back to the row type. The setter stores the
                ' given value without checking for Nothing.
                Return CType(List(index), RSZ_X_HIER_INFO)
            End Get
            Set(ByVal Value As RSZ_X_HIER_INFO)
                List(index) = Value
            End Set
        End Property

        Public Overrides Function GetElementType() As System.Type
            Return GetType(RSZ_X_HIER_INFO)
        End Function

        ''' <summary>
        ''' This override pairs with GetElementType, so code that only holds the base table can
        ''' create a blank record whose fields are all Nothing.
        ''' </summary>
        Public Overrides Function CreateNewRow() As Object
            Return New RSZ_X_HIER_INFO
        End Function

        Public Overloads Function Add(ByVal value As RSZ_X_HIER_INFO) As Integer
            Return List.Add(value)
        End Function

        ''' <summary>
        ''' This and each typed member below forward to the same-named member of the inherited List.
        ''' Behaviour on a bad index or on Nothing is therefore that list's own.
        ''' </summary>
        Public Overloads Sub Insert(ByVal index As Integer, ByVal value As RSZ_X_HIER_INFO)
            List.Insert(index, value)
        End Sub

        Public Overloads Function IndexOf(ByVal value As RSZ_X_HIER_INFO) As Integer
            Return List.IndexOf(value)
        End Function

        Public Overloads Function Contains(ByVal value As RSZ_X_HIER_INFO) As Boolean
            Return List.Contains(value)
        End Function

        Public Overloads Sub Remove(ByVal value As RSZ_X_HIER_INFO)
            List.Remove(value)
        End Sub

        ''' <summary>
        ''' CopyTo fills a caller-supplied array starting at index, so the array must have room for
        ''' every row from there on. For example, five rows copied at index 2 need an array length
        ''' of at least 7.
        ''' </summary>
        Public Overloads Sub CopyTo(ByVal array() As RSZ_X_HIER_INFO, ByVal index As Integer)
            List.CopyTo(array, index)
        End Sub
    End Class

End Namespace
