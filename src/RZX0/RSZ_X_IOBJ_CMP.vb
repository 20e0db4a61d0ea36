' Defines a serializable row of five string fields and a BExTable-based list of them. The row
' class is a passive container: each getter and setter touches only its own backing field, and
' XmlElement attributes bind each property to an unqualified element of the same name. The list
' class exposes the inherited List through members typed to this row, so reads need no cast at the
' call site.
Imports com.sap.bi.et.Communication.ConnectionHandler
Imports System.Collections.Generic
Imports System.Xml
Imports System.Xml.Serialization
Imports System

Namespace com.sap.bi.et.Communication.RZX0

    <Serializable()> _
    Public Class RSZ_X_IOBJ_CMP
        Private _IOBJNM As String
        Private _OBJVERS As String
        ''' <summary>
        ''' POSIT is stored as text, so ordering rows by it gives string order. For example, "10"
        ''' comes before "2" unless the values are zero-padded.
        ''' </summary>
        Private _POSIT As String
        Private _IOBJCMP As String
        ''' <summary>
        ''' No field is required: a row with only IOBJNM set serializes with just that element,
        ''' because XmlSerializer omits the Nothing fields.
        ''' </summary>
        Private _CMPTP As String


        <XmlElement("IOBJNM", Form:=Schema.XmlSchemaForm.Unqualified)> _
        Public Property IOBJNM() As String
            Get
                Return Me._IOBJNM
            End Get
            Set(ByVal value As String)
                Me._IOBJNM = value
            End Set
        End Property

        <XmlElement("OBJVERS", Form:=Schema.XmlSchemaForm.Unqualified)> _
        Public Property OBJVERS() As String
            Get
                Return Me._OBJVERS
            End Get
            Set(ByVal value As String)
                Me._OBJVERS = value
            End Set
        End Property

        <XmlElement("POSIT", Form:=Schema.XmlSchemaForm.Unqualified)> _
        Public Property POSIT() As String
            Get
                Return Me._POSIT
            End Get
            Set(ByVal value As String)
                Me._POSIT = value
            End Set
        End Property

        <XmlElement("IOBJCMP", Form:=Schema.XmlSchemaForm.Unqualified)> _
        Public Property IOBJCMP() As String
            Get
                Return Me._IOBJCMP
            End Get
            Set(ByVal value As String)
                Me._IOBJCMP = value
            End Set
        End Property

        <XmlElement("CMPTP", Form:=Schema.XmlSchemaForm.Unqualified)> _
        Public Property CMPTP() As String
            Get
                Return Me._CMPTP
            End Get
            Set(ByVal value As String)
                Me._CMPTP = value
            End Set
        End Property

    End Class

    <Serializable()> _
    Public Class RSZ_X_IOBJ_CMPTable
        Inherits BExTable

        ''' <summary>
        ''' Reading a slot that holds Nothing returns Nothing, since CType of Nothing yields Nothing
        ''' rather than throwing.
        ''' </summary>
        Default Public Overloads Property Item(ByVal index As Integer) As RSZ_X_IOBJ_CMP
            Get
                Return CType(List(index), RSZ_X_IOBJ_CMP)
            End Get
            Set(ByVal Value As RSZ_X_IOBJ_CMP)
                List(index) = Value
            End Set
        End Property

        Public Overrides Function GetElementType() As System.Type
            Return GetType(RSZ_X_IOBJ_CMP)
        End Function

        ''' <summary>
        ''' Overriding this lets code that only holds a BExTable build a blank row of the right
        ''' type, with all fields starting as Nothing.
        ''' </summary>
        Public Overrides Function CreateNewRow() As Object
            Return New RSZ_X_IOBJ_CMP
        End Function

        Public Overloads Function Add(ByVal value As RSZ_X_IOBJ_CMP) As Integer
            Return List.Add(value)
        End Function

        Public Overloads Sub Insert(ByVal index As Integer, ByVal value As RSZ_X_IOBJ_CMP)
            List.Insert(index, value)
        End Sub

        Public Overloads Function IndexOf(ByVal value As RSZ_X_IOBJ_CMP) As Integer
            Return List.IndexOf(value)
        End Function

        ''' <summary>
        ''' Contains compares by reference because the row defines no Equals override. A new row
        ''' with the same values as a stored one is reported absent.
        ''' </summary>
        Public Overloads Function Contains(ByVal value As RSZ_X_IOBJ_CMP) As Boolean
            Return List.Contains(value)
        End Function

        Public Overloads Sub Remove(ByVal value As RSZ_X_IOBJ_CMP)
            List.Remove(value)
        End Sub

        Public Overloads Sub CopyTo(ByVal array() As RSZ_X_IOBJ_CMP, ByVal index As Integer)
            List.CopyTo(array, index)
        End Sub
    End Class

End Namespace
