' Holds one row of six text fields and a typed list of such rows derived from BExTable. The row
' class carries no logic: getters and setters pass values straight to their backing fields, and
' the XmlElement attributes fix each element name. Renaming a property therefore leaves the XML
' format unchanged, while editing an attribute string changes it. The table class narrows the
' inherited List's members to this row type.
Imports com.sap.bi.et.Communication.ConnectionHandler
Imports System.Collections.Generic
Imports System.Xml
Imports System.Xml.Serialization
Imports System

Namespace com.sap.bi.et.Communication.RZX0

    <Serializable()> _
    Public Class RSZ_X_ELTXREF
        ''' <summary>
        ''' Every field is a string, and nothing here parses or range-checks it. Text such as "0003"
        ''' round-trips unchanged, and any comparison on it is textual, so "10" sorts before "9".
        ''' </summary>
        Private _SELTUID As String
        Private _TELTUID As String
        Private _LAYTP As String
        Private _POSN As String
        Private _FLAT_POSN As String
        Private _OPTIONAL As String


        <XmlElement("SELTUID", Form:=Schema.XmlSchemaForm.Unqualified)> _
        Public Property SELTUID() As String
            Get
                Return Me._SELTUID
            End Get
            Set(ByVal value As String)
                Me._SELTUID = value
            End Set
        End Property

        <XmlElement("TELTUID", Form:=Schema.XmlSchemaForm.Unqualified)> _
        Public Property TELTUID() As String
            Get
                Return Me._TELTUID
            End Get
            Set(ByVal value As String)
                Me._TELTUID = value
            End Set
        End Property

        <XmlElement("LAYTP", Form:=Schema.XmlSchemaForm.Unqualified)> _
        Public Property LAYTP() As String
            Get
                Return Me._LAYTP
            End Get
            Set(ByVal value As String)
                Me._LAYTP = value
            End Set
        End Property

        <XmlElement("POSN", Form:=Schema.XmlSchemaForm.Unqualified)> _
        Public Property POSN() As String
            Get
                Return Me._POSN
            End Get
            Set(ByVal value As String)
                Me._POSN = value
            End Set
        End Property

        <XmlElement("FLAT_POSN", Form:=Schema.XmlSchemaForm.Unqualified)> _
        Public Property FLAT_POSN() As String
            Get
                Return Me._FLAT_POSN
            End Get
            Set(ByVal value As String)
                Me._FLAT_POSN = value
            End Set
        End Property

        ''' <summary>
        ''' Optional is a Visual Basic keyword, so the property name needs brackets. The XmlElement
        ''' name stays OPTIONAL, so the bracket does not reach the XML.
        ''' </summary>
        <XmlElement("OPTIONAL", Form:=Schema.XmlSchemaForm.Unqualified)> _
        Public Property [OPTIONAL]() As String
            Get
                Return Me._OPTIONAL
            End Get
            Set(ByVal value As String)
                Me._OPTIONAL = value
            End Set
        End Property

    End Class

    <Serializable()> _
    Public Class RSZ_X_ELTXREFTable
        Inherits BExTable

        ''' <summary>
        ''' Default lets callers write table(i) instead of table.Item(i).
        ''' </summary>
        Default Public Overloads Property Item(ByVal index As Integer) As RSZ_X_ELTXREF
            Get
                Return CType(List(index), RSZ_X_ELTXREF)
            End Get
            Set(ByVal Value As RSZ_X_ELTXREF)
                List(index) = Value
            End Set
        End Property

        Public Overrides Function GetElementType() As System.Type
            Return GetType(RSZ_X_ELTXREF)
        End Function

        Public Overrides Function CreateNewRow() As Object
            Return New RSZ_X_ELTXREF
        End Function

        ''' <summary>
        ''' Returns the position of the new row as reported by the inherited List. This method does
        ''' not reject Nothing or a row instance that is already present.
        ''' </summary>
        Public Overloads Function Add(ByVal value As RSZ_X_ELTXREF) As Integer
            Return List.Add(value)
        End Function

        Public Overloads Sub Insert(ByVal index As Integer, ByVal value As RSZ_X_ELTXREF)
            List.Insert(index, value)
        End Sub

        Public Overloads Function IndexOf(ByVal value As RSZ_X_ELTXREF) As Integer
            Return List.IndexOf(value)
        End Function

        Public Overloads Function Contains(ByVal value As RSZ_X_ELTXREF) As Boolean
            Return List.Contains(value)
        End Function

        ''' <summary>
        ''' Remove and IndexOf rely on the row's equality. The row class does not override Equals,
        ''' so two rows with identical field values stay distinct and only the same instance
        ''' matches.
        ''' </summary>
        Public Overloads Sub Remove(ByVal value As RSZ_X_ELTXREF)
            List.Remove(value)
        End Sub

        Public Overloads Sub CopyTo(ByVal array() As RSZ_X_ELTXREF, ByVal index As Integer)
            List.CopyTo(array, index)
        End Sub
    End Class

End Namespace
