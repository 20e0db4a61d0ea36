' Defines a row of PARAMETER, VALUE and INDEX, each bound to an unqualified XML element, and two
' BExTable subclasses that hold that same row type through identical typed members. Each table
' reports the element type and builds blank rows for its base via two overrides, and otherwise
' casts or forwards to the inherited List. A row's INDEX is stored data only: neither table reads,
' sets or renumbers it, so it can differ from the row's actual list position.
Imports System
Imports System.Xml.Serialization
Imports com.sap.bi.et.Communication.Base


Namespace com.sap.bi.et.Communication.RRXWS
    ''' <summary>
    ''' PARAMETER and VALUE are strings omitted from XML when Nothing, while INDEX is an Integer
    ''' that is always written.
    ''' </summary>
    <Serializable()>
   Public Class RSWEBPUB_S_PARAMETER
        Private _PARAMETER as String
        <XmlElementAttribute("PARAMETER", Form := System.Xml.Schema.XmlSchemaForm.Unqualified)>
        Public Property PARAMETER as String
            Get
                Return _PARAMETER
            End Get
            Set
                _PARAMETER = value
            End Set
        End Property

        ''' <summary>
        ''' In the Set block, value is the implicit setter parameter, which shadows this property's
        ''' name in case-insensitive VB. The assignment stores the incoming value.
        ''' </summary>
        Private _VALUE as String
        <XmlElementAttribute("VALUE", Form := System.Xml.Schema.XmlSchemaForm.Unqualified)>
        Public Property VALUE as String
            Get
                Return _VALUE
            End Get
            Set
                _VALUE = value
            End Set
        End Property

        ''' <summary>
        ''' INDEX defaults to 0 and is independent of list position. Inserting a row at position 2
        ''' leaves its INDEX unchanged, and two rows may share the same INDEX.
        ''' </summary>
        Private _INDEX as Integer
        <XmlElementAttribute("INDEX", Form := System.Xml.Schema.XmlSchemaForm.Unqualified)>
        Public Property INDEX as Integer
            Get
                Return _INDEX
            End Get
            Set
                _INDEX = value
            End Set
        End Property


    End class

    ''' <summary>
    ''' No lookup by PARAMETER is offered, and duplicate names are accepted as separate rows.
    ''' </summary>
    <Serializable()>
   Public Class RSWEBPUB_S_PARAMETERTable
        Inherits BExTable
        Public Sub New()
            MyBase.New()
        End Sub


        Public Overloads  Overrides function GetElementType() as Type
        	Return GetType(RSWEBPUB_S_PARAMETER)
        End function

        Public  Overloads Overrides function CreateNewRow() as object
            Return new RSWEBPUB_S_PARAMETER()
        End function

    Default Public Overloads Property Item(ByVal index As Integer) As RSWEBPUB_S_PARAMETER
            Get
                ' The CType cast throws InvalidCastException if a non-RSWEBPUB_S_PARAMETER object
                ' was stored through base members.
                Return CType(List(index), RSWEBPUB_S_PARAMETER)
            End Get
            Set
                List(index) = value
            End Set
        End Property

        Public Function Add(ByVal value As RSWEBPUB_S_PARAMETER) As Integer
            Return List.Add(value)
        End Function

        ''' <summary>
        ''' Under the IList contract, rows from index onward shift back one place, but their INDEX
        ''' properties keep their old values.
        ''' </summary>
        Public Sub Insert(ByVal index As Integer, ByVal value As RSWEBPUB_S_PARAMETER)
            List.Insert(index, value)
        End Sub

        Public Function IndexOf(ByVal value As RSWEBPUB_S_PARAMETER) As Integer
            Return List.IndexOf(value)
        End Function

        Public Function Contains(ByVal value As RSWEBPUB_S_PARAMETER) As Boolean
            Return List.Contains(value)
        End Function

        Public Sub Remove(ByVal value As RSWEBPUB_S_PARAMETER)
            List.Remove(value)
        End Sub

        Public Sub CopyTo(ByVal array() As RSWEBPUB_S_PARAMETER, ByVal index As Integer)
            List.CopyTo(array, index)
        End Sub


    End class

    ''' <summary>
    ''' Same row type and members as RSWEBPUB_S_PARAMETERTable, declared as a separate .NET type, so
    ''' instances of the two tables are not interchangeable.
    ''' </summary>
    <Serializable()>
   Public Class RSWEBPUB_T_PARAMETER
        Inherits BExTable
        Public Sub New()
            MyBase.New()
        End Sub


        Public Overloads  Overrides function GetElementType() as Type
        	Return GetType(RSWEBPUB_S_PARAMETER)
        End function

        Public  Overloads Overrides function CreateNewRow() as object
            ' The blank row starts with PARAMETER and VALUE as Nothing and INDEX as 0.
            Return new RSWEBPUB_S_PARAMETER()
        End function

    Default Public Overloads Property Item(ByVal index As Integer) As RSWEBPUB_S_PARAMETER
            Get
                Return CType(List(index), RSWEBPUB_S_PARAMETER)
            End Get
            Set
                List(index) = value
            End Set
        End Property

        Public Function Add(ByVal value As RSWEBPUB_S_PARAMETER) As Integer
            Return List.Add(value)
        End Function

        Public Sub Insert(ByVal index As Integer, ByVal value As RSWEBPUB_S_PARAMETER)
            List.Insert(index, value)
        End Sub

        ''' <summary>
        ''' Gives -1 when absent. RSWEBPUB_S_PARAMETER keeps the default Equals, so a new row with
        ''' matching fields is not found.
        ''' </summary>
        Public Function IndexOf(ByVal value As RSWEBPUB_S_PARAMETER) As Integer
            Return List.IndexOf(value)
        End Function

        Public Function Contains(ByVal value As RSWEBPUB_S_PARAMETER) As Boolean
            Return List.Contains(value)
        End Function

        Public Sub Remove(ByVal value As RSWEBPUB_S_PARAMETER)
            List.Remove(value)
        End Sub

        ''' <summary>
        ''' The destination array needs room for every row from index onward.
        ''' </summary>
        Public Sub CopyTo(ByVal array() As RSWEBPUB_S_PARAMETER, ByVal index As Integer)
            List.CopyTo(array, index)
        End Sub


    End class

End Namespace
