' Defines a serializable row of three string values and a typed table of such rows built on
' BExTable. Each property is bound to an unqualified XML element of the same name, so
' XmlSerializer reads and writes these rows as plain child elements. The table class wraps the
' inherited List so callers can get and store this row type without casting.
Imports com.sap.bi.et.Communication.ConnectionHandler
Imports System.Collections.Generic
Imports System.Xml
Imports System.Xml.Serialization
Imports System

Namespace com.sap.bi.et.Communication.RZX0

    <Serializable()> _
    Public Class RSZ_X_ELTTXT_UI
        ''' <summary>
        ''' All three fields stay Nothing until set. XmlSerializer leaves out the element for a
        ''' field that is Nothing, and writes an empty element for an empty string.
        ''' </summary>
        Private _ELTUID As String
        Private _LINE_NUMBER As String
        Private _TXTLG As String


        ''' <summary>
        ''' Unqualified form means the element carries no namespace prefix, even when the enclosing
        ''' document uses a target namespace. The tag comes from this string, not from the property
        ''' name.
        ''' </summary>
        <XmlElement("ELTUID", Form:=Schema.XmlSchemaForm.Unqualified)> _
        Public Property ELTUID() As String
            Get
                Return Me._ELTUID
            End Get
            Set(ByVal value As String)
                Me._ELTUID = value
            End Set
        End Property

        <XmlElement("LINE_NUMBER", Form:=Schema.XmlSchemaForm.Unqualified)> _
        Public Property LINE_NUMBER() As String
            Get
                Return Me._LINE_NUMBER
            End Get
            Set(ByVal value As String)
                Me._LINE_NUMBER = value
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
    Public Class RSZ_X_ELTTXT_UITable
        Inherits BExTable

        Default Public Overloads Property Item(ByVal index As Integer) As RSZ_X_ELTTXT_UI
            Get
                ' CType throws InvalidCastException if the slot holds an object of another class.
                ' It yields Nothing for a slot that holds Nothing.
                Return CType(List(index), RSZ_X_ELTTXT_UI)
            End Get
            Set(ByVal Value As RSZ_X_ELTTXT_UI)
                List(index) = Value
            End Set
        End Property

        Public Overrides Function GetElementType() As System.Type
            Return GetType(RSZ_X_ELTTXT_UI)
        End Function

        ''' <summary>
        ''' Returns a fresh row with every field Nothing, so code that only holds a BExTable can
        ''' create an element of the right type.
        ''' </summary>
        Public Overrides Function CreateNewRow() As Object
            Return New RSZ_X_ELTTXT_UI
        End Function

        Public Overloads Function Add(ByVal value As RSZ_X_ELTTXT_UI) As Integer
            Return List.Add(value)
        End Function

        Public Overloads Sub Insert(ByVal index As Integer, ByVal value As RSZ_X_ELTTXT_UI)
            List.Insert(index, value)
        End Sub

        Public Overloads Function IndexOf(ByVal value As RSZ_X_ELTTXT_UI) As Integer
            Return List.IndexOf(value)
        End Function

        Public Overloads Function Contains(ByVal value As RSZ_X_ELTTXT_UI) As Boolean
            Return List.Contains(value)
        End Function

        Public Overloads Sub Remove(ByVal value As RSZ_X_ELTTXT_UI)
            List.Remove(value)
        End Sub

        Public Overloads Sub CopyTo(ByVal array() As RSZ_X_ELTTXT_UI, ByVal index As Integer)
            List.CopyTo(array, index)
        End Sub
    End Class

End Namespace
