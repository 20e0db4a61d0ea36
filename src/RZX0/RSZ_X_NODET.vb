' Defines a serializable row of nine string fields and a typed table of such rows derived from
' BExTable. The property accessors only move values in and out of private fields. Each XmlElement
' attribute ties a property to an unqualified element with the same name, which is how rows cross
' the XML boundary in both directions. The table class overloads the inherited list members with
' versions typed to this row, and overrides GetElementType and CreateNewRow so generic code can
' learn and create the row type.
Imports com.sap.bi.et.Communication.ConnectionHandler
Imports System.Collections.Generic
Imports System.Xml
Imports System.Xml.Serialization
Imports System

Namespace com.sap.bi.et.Communication.RZX0

    <Serializable()> _
    Public Class RSZ_X_NODET
        ''' <summary>
        ''' HIENM, VERSION and DATETO also appear in RSZ_X_HIER_INFO, but nothing in either class
        ''' ties the copies together. Each row keeps its own text.
        ''' </summary>
        Private _HIENM As String
        Private _VERSION As String
        Private _DATETO As String
        Private _NODENAME As String
        ''' <summary>
        ''' The _NC fields are stored apart from their plain counterparts, and no setter derives one
        ''' from the other. A caller that fills NODENAME must also fill NODENAME_NC if both are
        ''' wanted.
        ''' </summary>
        Private _NODENAME_NC As String
        Private _NODENAME_EXT As String
        Private _NODENAME_EXT_NC As String
        Private _NIOBJNM As String
        Private _NODETXT As String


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

        <XmlElement("NODENAME", Form:=Schema.XmlSchemaForm.Unqualified)> _
        Public Property NODENAME() As String
            Get
                Return Me._NODENAME
            End Get
            Set(ByVal value As String)
                Me._NODENAME = value
            End Set
        End Property

        <XmlElement("NODENAME_NC", Form:=Schema.XmlSchemaForm.Unqualified)> _
        Public Property NODENAME_NC() As String
            Get
                Return Me._NODENAME_NC
            End Get
            Set(ByVal value As String)
                Me._NODENAME_NC = value
            End Set
        End Property

        <XmlElement("NODENAME_EXT", Form:=Schema.XmlSchemaForm.Unqualified)> _
        Public Property NODENAME_EXT() As String
            Get
                Return Me._NODENAME_EXT
            End Get
            Set(ByVal value As String)
                Me._NODENAME_EXT = value
            End Set
        End Property

        <XmlElement("NODENAME_EXT_NC", Form:=Schema.XmlSchemaForm.Unqualified)> _
        Public Property NODENAME_EXT_NC() As String
            Get
                Return Me._NODENAME_EXT_NC
            End Get
            Set(ByVal value As String)
                Me._NODENAME_EXT_NC = value
            End Set
        End Property

        ''' <summary>
        ''' NIOBJNM is a free string with no link to any other row or table in this code.
        ''' </summary>
        <XmlElement("NIOBJNM", Form:=Schema.XmlSchemaForm.Unqualified)> _
        Public Property NIOBJNM() As String
            Get
                Return Me._NIOBJNM
            End Get
            Set(ByVal value As String)
                Me._NIOBJNM = value
            End Set
        End Property

        <XmlElement("NODETXT", Form:=Schema.XmlSchemaForm.Unqualified)> _
        Public Property NODETXT() As String
            Get
                Return Me._NODETXT
            End Get
            Set(ByVal value As String)
                Me._NODETXT = value
            End Set
        End Property

    End Class

    <Serializable()> _
    Public Class RSZ_X_NODETTable
        Inherits BExTable

        ''' <summary>
        ''' CType fails with InvalidCastException when the stored object is some other class, and
        ''' yields Nothing for an empty slot.
        ''' </summary>
        Default Public Overloads Property Item(ByVal index As Integer) As RSZ_X_NODET
            Get
                Return CType(List(index), RSZ_X_NODET)
            End Get
            Set(ByVal Value As RSZ_X_NODET)
                List(index) = Value
            End Set
        End Property

        Public Overrides Function GetElementType() As System.Type
            Return GetType(RSZ_X_NODET)
        End Function

        ''' <summary>
        ''' Returns a blank row whose nine fields are all Nothing, so nothing is written for them
        ''' until they are set.
        ''' </summary>
        Public Overrides Function CreateNewRow() As Object
            Return New RSZ_X_NODET
        End Function

        Public Overloads Function Add(ByVal value As RSZ_X_NODET) As Integer
            Return List.Add(value)
        End Function

        Public Overloads Sub Insert(ByVal index As Integer, ByVal value As RSZ_X_NODET)
            List.Insert(index, value)
        End Sub

        Public Overloads Function IndexOf(ByVal value As RSZ_X_NODET) As Integer
            Return List.IndexOf(value)
        End Function

        Public Overloads Function Contains(ByVal value As RSZ_X_NODET) As Boolean
            Return List.Contains(value)
        End Function

        Public Overloads Sub Remove(ByVal value As RSZ_X_NODET)
            List.Remove(value)
        End Sub

        ''' <summary>
        ''' CopyTo writes the rows into the array from index onward. With four rows and index 1, the
        ''' array needs at least five slots.
        ''' </summary>
        Public Overloads Sub CopyTo(ByVal array() As RSZ_X_NODET, ByVal index As Integer)
            List.CopyTo(array, index)
        End Sub
    End Class

End Namespace
