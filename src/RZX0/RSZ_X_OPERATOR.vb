' Holds one operator description as ten string fields and a typed table of such descriptions based
' on BExTable. Every value, including ARGCOUNT and PRIORITY, stays text: nothing converts,
' validates or compares it, so any meaning is applied by the code that reads the table. Rows move
' in and out through XmlSerializer using the unqualified element names in the attributes. The
' table wraps the inherited List with members typed to this row.
Imports com.sap.bi.et.Communication.ConnectionHandler
Imports System.Collections.Generic
Imports System.Xml
Imports System.Xml.Serialization
Imports System

Namespace com.sap.bi.et.Communication.RZX0

    <Serializable()> _
    Public Class RSZ_X_OPERATOR
        ''' <summary>
        ''' Operator is a Visual Basic keyword, hence the bracketed property name below. The XML
        ''' element is still plain OPERATOR.
        ''' </summary>
        Private _OPERATOR As String
        Private _OPGROUP As String
        ''' <summary>
        ''' ARGCOUNT and PRIORITY are strings, so sorting rows by PRIORITY puts "10" before "9".
        ''' Callers must convert the values to numbers first to get numeric order.
        ''' </summary>
        Private _ARGCOUNT As String
        Private _PRIORITY As String
        Private _ASSOCIATIV As String
        Private _FUNCTION_FLAG As String
        Private _FORCE_BRACKETS As String
        Private _HIDDEN As String
        Private _TXTLG As String
        Private _LOIO As String


        <XmlElement("OPERATOR", Form:=Schema.XmlSchemaForm.Unqualified)> _
        Public Property [OPERATOR]() As String
            Get
                Return Me._OPERATOR
            End Get
            Set(ByVal value As String)
                Me._OPERATOR = value
            End Set
        End Property

        <XmlElement("OPGROUP", Form:=Schema.XmlSchemaForm.Unqualified)> _
        Public Property OPGROUP() As String
            Get
                Return Me._OPGROUP
            End Get
            Set(ByVal value As String)
                Me._OPGROUP = value
            End Set
        End Property

        <XmlElement("ARGCOUNT", Form:=Schema.XmlSchemaForm.Unqualified)> _
        Public Property ARGCOUNT() As String
            Get
                Return Me._ARGCOUNT
            End Get
            Set(ByVal value As String)
                Me._ARGCOUNT = value
            End Set
        End Property

        <XmlElement("PRIORITY", Form:=Schema.XmlSchemaForm.Unqualified)> _
        Public Property PRIORITY() As String
            Get
                Return Me._PRIORITY
            End Get
            Set(ByVal value As String)
                Me._PRIORITY = value
            End Set
        End Property

        <XmlElement("ASSOCIATIV", Form:=Schema.XmlSchemaForm.Unqualified)> _
        Public Property ASSOCIATIV() As String
            Get
                Return Me._ASSOCIATIV
            End Get
            Set(ByVal value As String)
                Me._ASSOCIATIV = value
            End Set
        End Property

        ''' <summary>
        ''' FUNCTION_FLAG, FORCE_BRACKETS and HIDDEN are kept as whatever text arrived. This code
        ''' never tests them, so any flag convention lives with the caller.
        ''' </summary>
        <XmlElement("FUNCTION_FLAG", Form:=Schema.XmlSchemaForm.Unqualified)> _
        Public Property FUNCTION_FLAG() As String
            Get
                Return Me._FUNCTION_FLAG
            End Get
            Set(ByVal value As String)
                Me._FUNCTION_FLAG = value
            End Set
        End Property

        <XmlElement("FORCE_BRACKETS", Form:=Schema.XmlSchemaForm.Unqualified)> _
        Public Property FORCE_BRACKETS() As String
            Get
                Return Me._FORCE_BRACKETS
            End Get
            Set(ByVal value As String)
                Me._FORCE_BRACKETS = value
            End Set
        End Property

        ''' <summary>
        ''' HIDDEN is stored only; neither this class nor its table filters rows on it.
        ''' </summary>
        <XmlElement("HIDDEN", Form:=Schema.XmlSchemaForm.Unqualified)> _
        Public Property HIDDEN() As String
            Get
                Return Me._HIDDEN
            End Get
            Set(ByVal value As String)
                Me._HIDDEN = value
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

        <XmlElement("LOIO", Form:=Schema.XmlSchemaForm.Unqualified)> _
        Public Property LOIO() As String
            Get
                Return Me._LOIO
            End Get
            Set(ByVal value As String)
                Me._LOIO = value
            End Set
        End Property

    End Class

    <Serializable()> _
    Public Class RSZ_X_OPERATORTable
        Inherits BExTable

        Default Public Overloads Property Item(ByVal index As Integer) As RSZ_X_OPERATOR
            Get
                ' The cast back to the row type throws InvalidCastException for a slot holding a
                ' different class, and passes Nothing through.
                Return CType(List(index), RSZ_X_OPERATOR)
            End Get
            Set(ByVal Value As RSZ_X_OPERATOR)
                List(index) = Value
            End Set
        End Property

        Public Overrides Function GetElementType() As System.Type
            Return GetType(RSZ_X_OPERATOR)
        End Function

        ''' <summary>
        ''' Supplies a blank description with all ten fields Nothing to code that only knows the
        ''' base table type.
        ''' </summary>
        Public Overrides Function CreateNewRow() As Object
            Return New RSZ_X_OPERATOR
        End Function

        Public Overloads Function Add(ByVal value As RSZ_X_OPERATOR) As Integer
            Return List.Add(value)
        End Function

        Public Overloads Sub Insert(ByVal index As Integer, ByVal value As RSZ_X_OPERATOR)
            List.Insert(index, value)
        End Sub

        Public Overloads Function IndexOf(ByVal value As RSZ_X_OPERATOR) As Integer
            Return List.IndexOf(value)
        End Function

        ''' <summary>
        ''' Contains, and IndexOf above, find a row only by identity, since the row has no Equals
        ''' override. A freshly built row with matching strings is not found.
        ''' </summary>
        Public Overloads Function Contains(ByVal value As RSZ_X_OPERATOR) As Boolean
            Return List.Contains(value)
        End Function

        Public Overloads Sub Remove(ByVal value As RSZ_X_OPERATOR)
            List.Remove(value)
        End Sub

        ''' <summary>
        ''' The array must have space from index to index plus the row count. For example, three
        ''' rows at index 0 need a length of 3 or more.
        ''' </summary>
        Public Overloads Sub CopyTo(ByVal array() As RSZ_X_OPERATOR, ByVal index As Integer)
            List.CopyTo(array, index)
        End Sub
    End Class

End Namespace
