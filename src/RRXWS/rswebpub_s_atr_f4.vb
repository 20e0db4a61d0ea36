' Defines a two-field string row, CHAVL and TEXT, and two BExTable subclasses that both hold that
' same row type through identical typed members. Each table tells its base the element type and
' makes blank rows via two overrides, then casts or forwards to the inherited List. The two tables
' are distinct .NET types, so one cannot be passed where the other is declared, even though their
' contents are interchangeable row for row.
Imports System
Imports System.Xml.Serialization
Imports com.sap.bi.et.Communication.Base


Namespace com.sap.bi.et.Communication.RRXWS
    ''' <summary>
    ''' Both properties are strings. A Nothing value is left out of XML output and an absent element
    ''' reads back as Nothing.
    ''' </summary>
    <Serializable()>
   Public Class RSWEBPUB_S_ATR_F4
        Private _CHAVL as String
        <XmlElementAttribute("CHAVL", Form := System.Xml.Schema.XmlSchemaForm.Unqualified)>
        Public Property CHAVL as String
            Get
                Return _CHAVL
            End Get
            Set
                _CHAVL = value
            End Set
        End Property

        ''' <summary>
        ''' TEXT is not derived from CHAVL. The two are set and serialized independently.
        ''' </summary>
        Private _TEXT as String
        <XmlElementAttribute("TEXT", Form := System.Xml.Schema.XmlSchemaForm.Unqualified)>
        Public Property TEXT as String
            Get
                Return _TEXT
            End Get
            Set
                _TEXT = value
            End Set
        End Property


    End class

    ''' <summary>
    ''' Rows are kept in insertion order. Duplicates and Nothing handling are left to the inherited
    ''' List, since the typed members add no checks.
    ''' </summary>
    <Serializable()>
   Public Class RSWEBPUB_S_ATR_F4Table
        Inherits BExTable
        Public Sub New()
            MyBase.New()
        End Sub


        Public Overloads  Overrides function GetElementType() as Type
        	Return GetType(RSWEBPUB_S_ATR_F4)
        End function

        Public  Overloads Overrides function CreateNewRow() as object
            Return new RSWEBPUB_S_ATR_F4()
        End function

    ''' <summary>
    ''' The getter's CType throws InvalidCastException if a foreign object reached the list through
    ''' base members.
    ''' </summary>
    Default Public Overloads Property Item(ByVal index As Integer) As RSWEBPUB_S_ATR_F4
            Get
                Return CType(List(index), RSWEBPUB_S_ATR_F4)
            End Get
            Set
                List(index) = value
            End Set
        End Property

        Public Function Add(ByVal value As RSWEBPUB_S_ATR_F4) As Integer
            Return List.Add(value)
        End Function

        Public Sub Insert(ByVal index As Integer, ByVal value As RSWEBPUB_S_ATR_F4)
            List.Insert(index, value)
        End Sub

        Public Function IndexOf(ByVal value As RSWEBPUB_S_ATR_F4) As Integer
            Return List.IndexOf(value)
        End Function

        Public Function Contains(ByVal value As RSWEBPUB_S_ATR_F4) As Boolean
            Return List.Contains(value)
        End Function

        Public Sub Remove(ByVal value As RSWEBPUB_S_ATR_F4)
            List.Remove(value)
        End Sub

        Public Sub CopyTo(ByVal array() As RSWEBPUB_S_ATR_F4, ByVal index As Integer)
            List.CopyTo(array, index)
        End Sub


    End class

    ''' <summary>
    ''' Same element type and behavior as RSWEBPUB_S_ATR_F4Table. A row held by one can be added to
    ''' the other, but the table objects themselves are not interchangeable.
    ''' </summary>
    <Serializable()>
   Public Class RSWEBPUB_T_ATR_F4
        Inherits BExTable
        Public Sub New()
            MyBase.New()
        End Sub


        Public Overloads  Overrides function GetElementType() as Type
        	Return GetType(RSWEBPUB_S_ATR_F4)
        End function

        ''' <summary>
        ''' Like the other table, it hands base code a row with both fields Nothing.
        ''' </summary>
        Public  Overloads Overrides function CreateNewRow() as object
            Return new RSWEBPUB_S_ATR_F4()
        End function

    Default Public Overloads Property Item(ByVal index As Integer) As RSWEBPUB_S_ATR_F4
            Get
                Return CType(List(index), RSWEBPUB_S_ATR_F4)
            End Get
            Set
                List(index) = value
            End Set
        End Property

        Public Function Add(ByVal value As RSWEBPUB_S_ATR_F4) As Integer
            Return List.Add(value)
        End Function

        Public Sub Insert(ByVal index As Integer, ByVal value As RSWEBPUB_S_ATR_F4)
            List.Insert(index, value)
        End Sub

        ''' <summary>
        ''' Returns -1 when absent. RSWEBPUB_S_ATR_F4 keeps the default Equals, so only the same
        ''' instance is found.
        ''' </summary>
        Public Function IndexOf(ByVal value As RSWEBPUB_S_ATR_F4) As Integer
            Return List.IndexOf(value)
        End Function

        Public Function Contains(ByVal value As RSWEBPUB_S_ATR_F4) As Boolean
            Return List.Contains(value)
        End Function

        Public Sub Remove(ByVal value As RSWEBPUB_S_ATR_F4)
            List.Remove(value)
        End Sub

        Public Sub CopyTo(ByVal array() As RSWEBPUB_S_ATR_F4, ByVal index As Integer)
            List.CopyTo(array, index)
        End Sub


    End class

End Namespace
