' Stores one node record of five string fields and a typed table of such records built on
' BExTable. No code here relates NODEID to PARENTID across rows. The table keeps rows in the order
' they were added or inserted and does not check that a referenced id exists. Each property maps
' to an unqualified XML element of the same name for XmlSerializer.
Imports com.sap.bi.et.Communication.ConnectionHandler
Imports System.Collections.Generic
Imports System.Xml
Imports System.Xml.Serialization
Imports System

Namespace com.sap.bi.et.Communication.RZX0

    <Serializable()> _
    Public Class RSZ_X_IOBJ_HIE
        ''' <summary>
        ''' The fields start as Nothing and are filled either by the setters or by XmlSerializer
        ''' while it reads.
        ''' </summary>
        Private _NODEID As String
        Private _PARENTID As String
        Private _NODETYPE As String
        Private _NODENAME As String
        Private _TXTLG As String


        <XmlElement("NODEID", Form:=Schema.XmlSchemaForm.Unqualified)> _
        Public Property NODEID() As String
            Get
                Return Me._NODEID
            End Get
            Set(ByVal value As String)
                Me._NODEID = value
            End Set
        End Property

        ''' <summary>
        ''' Any string is accepted here, including Nothing or a value equal to this row's own
        ''' NODEID. Nothing in this class checks it.
        ''' </summary>
        <XmlElement("PARENTID", Form:=Schema.XmlSchemaForm.Unqualified)> _
        Public Property PARENTID() As String
            Get
                Return Me._PARENTID
            End Get
            Set(ByVal value As String)
                Me._PARENTID = value
            End Set
        End Property

        <XmlElement("NODETYPE", Form:=Schema.XmlSchemaForm.Unqualified)> _
        Public Property NODETYPE() As String
            Get
                Return Me._NODETYPE
            End Get
            Set(ByVal value As String)
                Me._NODETYPE = value
            End Set
        End Property

        <XmlElement("NODENAME", Form:=Schema.XmlSchemaForm.Unqualified)> _
        Public Property NODENAME() As String
            Get
                Return Me._NODENAME
            End Get
            Set(ByVal value As String)
                Me._NODENAME = value
            End Set
        End Property

        <XmlElement("TXTLG", Form:=Schema.XmlSchemaForm.Unqualified)> _
        Public Property TXTLG() As String
            Get
                Return Me._TXTLG
            End Get
            Set(ByVal value As String)
                Me._TXTLG = value
            End Set
        End Property

    End Class

    <Serializable()> _
    Public Class RSZ_X_IOBJ_HIETable
        Inherits BExTable

        ''' <summary>
        ''' Default makes table(i) shorthand for this property. The setter replaces whatever row sat
        ''' at i with the given value.
        ''' </summary>
        Default Public Overloads Property Item(ByVal index As Integer) As RSZ_X_IOBJ_HIE
            Get
                Return CType(List(index), RSZ_X_IOBJ_HIE)
            End Get
            Set(ByVal Value As RSZ_X_IOBJ_HIE)
                List(index) = Value
            End Set
        End Property

        Public Overrides Function GetElementType() As System.Type
            Return GetType(RSZ_X_IOBJ_HIE)
        End Function

        ''' <summary>
        ''' Gives code that holds only the base table a blank record of this class, with all five
        ''' fields Nothing.
        ''' </summary>
        Public Overrides Function CreateNewRow() As Object
            Return New RSZ_X_IOBJ_HIE
        End Function

        Public Overloads Function Add(ByVal value As RSZ_X_IOBJ_HIE) As Integer
            Return List.Add(value)
        End Function

        Public Overloads Sub Insert(ByVal index As Integer, ByVal value As RSZ_X_IOBJ_HIE)
            List.Insert(index, value)
        End Sub

        Public Overloads Function IndexOf(ByVal value As RSZ_X_IOBJ_HIE) As Integer
            Return List.IndexOf(value)
        End Function

        Public Overloads Function Contains(ByVal value As RSZ_X_IOBJ_HIE) As Boolean
            Return List.Contains(value)
        End Function

        ''' <summary>
        ''' Remove matches by reference, since the row does not override Equals. A value-equal copy
        ''' of a stored row therefore removes nothing.
        ''' </summary>
        Public Overloads Sub Remove(ByVal value As RSZ_X_IOBJ_HIE)
            List.Remove(value)
        End Sub

        Public Overloads Sub CopyTo(ByVal array() As RSZ_X_IOBJ_HIE, ByVal index As Integer)
            List.CopyTo(array, index)
        End Sub
    End Class

End Namespace
