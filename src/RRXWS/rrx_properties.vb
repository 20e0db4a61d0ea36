' Defines a two-field string row, ID and VALUE, each bound to an unqualified XML element, and a
' BExTable subclass holding those rows. The row does no lookup or validation of its own. The table
' gives base code the row type and blank rows through its overrides, and otherwise casts or
' forwards to the inherited List.
Imports System
Imports System.Xml.Serialization
Imports com.sap.bi.et.Communication.Base



Namespace com.sap.bi.et.Communication.RRXWS
    <Serializable()>
   Public Class RRX_PROPERTIES
        ''' <summary>
        ''' ID is plain text. Neither the row nor the table checks it for Nothing or uniqueness.
        ''' </summary>
        Private _ID as String
        <XmlElementAttribute("ID", Form := System.Xml.Schema.XmlSchemaForm.Unqualified)>
        Public Property ID as String
            Get
                Return _ID
            End Get
            Set
                _ID = value
            End Set
        End Property

        ''' <summary>
        ''' Inside the Set block, value resolves to the implicit setter parameter, which shadows the
        ''' property name VALUE in case-insensitive VB. The assignment therefore stores the incoming
        ''' value rather than reading the property back.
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


    End class

    ''' <summary>
    ''' No rule makes ID unique. Adding two rows with the same ID keeps both, so any lookup by ID
    ''' must decide which one counts.
    ''' </summary>
    <Serializable()>
   Public Class RRX_PROPERTIESTable
        Inherits BExTable
        Public Sub New()
            MyBase.New()
        End Sub


        Public Overloads  Overrides function GetElementType() as Type
        	Return GetType(RRX_PROPERTIES)
        End function

        ''' <summary>
        ''' The blank row has both ID and VALUE as Nothing, so neither element appears in XML output
        ''' until set.
        ''' </summary>
        Public  Overloads Overrides function CreateNewRow() as object
            Return new RRX_PROPERTIES()
        End function

    ''' <summary>
    ''' The getter's CType throws InvalidCastException if a non-RRX_PROPERTIES object was stored
    ''' through base members.
    ''' </summary>
    Default Public Overloads Property Item(ByVal index As Integer) As RRX_PROPERTIES
            Get
                Return CType(List(index), RRX_PROPERTIES)
            End Get
            Set
                List(index) = value
            End Set
        End Property

        Public Function Add(ByVal value As RRX_PROPERTIES) As Integer
            Return List.Add(value)
        End Function

        Public Sub Insert(ByVal index As Integer, ByVal value As RRX_PROPERTIES)
            List.Insert(index, value)
        End Sub

        Public Function IndexOf(ByVal value As RRX_PROPERTIES) As Integer
            Return List.IndexOf(value)
        End Function

        Public Function Contains(ByVal value As RRX_PROPERTIES) As Boolean
            Return List.Contains(value)
        End Function

        Public Sub Remove(ByVal value As RRX_PROPERTIES)
            List.Remove(value)
        End Sub

        Public Sub CopyTo(ByVal array() As RRX_PROPERTIES, ByVal index As Integer)
            List.CopyTo(array, index)
        End Sub


    End class

End Namespace
