' Defines a row type of twenty properties, four Integers and the rest strings, each bound to an
' unqualified XML element of the same name. It also defines a BExTable subclass that holds such
' rows. Every property is a plain stored value: no property reads, derives or checks another, so
' related fields such as a text and its length only agree if the caller sets both. The table
' supplies the element type and blank rows to its base through two overrides, and otherwise casts
' or forwards to the inherited List.
Imports System
Imports System.Xml.Serialization
Imports com.sap.bi.et.Communication.Base


Namespace com.sap.bi.et.Communication.RRXWS
    ''' <summary>
    ''' Serializable covers the private fields for runtime serialization, while XmlSerializer works
    ''' through the public properties and their element attributes.
    ''' </summary>
    <Serializable()>
   Public Class RRX_VAR
        Private _VNAM as String
        ''' <summary>
        ''' Form Unqualified means the element carries no namespace prefix, and a Nothing value
        ''' produces no element at all.
        ''' </summary>
        <XmlElementAttribute("VNAM", Form := System.Xml.Schema.XmlSchemaForm.Unqualified)>
        Public Property VNAM as String
            Get
                Return _VNAM
            End Get
            Set
                _VNAM = value
            End Set
        End Property

        Private _VARTYP as String
        <XmlElementAttribute("VARTYP", Form := System.Xml.Schema.XmlSchemaForm.Unqualified)>
        Public Property VARTYP as String
            Get
                Return _VARTYP
            End Get
            Set
                _VARTYP = value
            End Set
        End Property

        Private _VPARSEL as String
        <XmlElementAttribute("VPARSEL", Form := System.Xml.Schema.XmlSchemaForm.Unqualified)>
        Public Property VPARSEL as String
            Get
                Return _VPARSEL
            End Get
            Set
                _VPARSEL = value
            End Set
        End Property

        ''' <summary>
        ''' SIGN and OPT are free strings. Nothing here restricts them to a set of codes or checks
        ''' them against LOW and HIGH.
        ''' </summary>
        Private _SIGN as String
        <XmlElementAttribute("SIGN", Form := System.Xml.Schema.XmlSchemaForm.Unqualified)>
        Public Property SIGN as String
            Get
                Return _SIGN
            End Get
            Set
                _SIGN = value
            End Set
        End Property

        Private _OPT as String
        <XmlElementAttribute("OPT", Form := System.Xml.Schema.XmlSchemaForm.Unqualified)>
        Public Property OPT as String
            Get
                Return _OPT
            End Get
            Set
                _OPT = value
            End Set
        End Property

        ''' <summary>
        ''' LOW and HIGH are unrelated as far as this class goes. A row may hold HIGH without LOW,
        ''' or values in any order, and they round-trip unchanged.
        ''' </summary>
        Private _LOW as String
        <XmlElementAttribute("LOW", Form := System.Xml.Schema.XmlSchemaForm.Unqualified)>
        Public Property LOW as String
            Get
                Return _LOW
            End Get
            Set
                _LOW = value
            End Set
        End Property

        ''' <summary>
        ''' LOW_EXT is a separate field: setting LOW does not update it, and both are serialized
        ''' independently.
        ''' </summary>
        Private _LOW_EXT as String
        <XmlElementAttribute("LOW_EXT", Form := System.Xml.Schema.XmlSchemaForm.Unqualified)>
        Public Property LOW_EXT as String
            Get
                Return _LOW_EXT
            End Get
            Set
                _LOW_EXT = value
            End Set
        End Property

        Private _HIGH as String
        <XmlElementAttribute("HIGH", Form := System.Xml.Schema.XmlSchemaForm.Unqualified)>
        Public Property HIGH as String
            Get
                Return _HIGH
            End Get
            Set
                _HIGH = value
            End Set
        End Property

        Private _HIGH_EXT as String
        <XmlElementAttribute("HIGH_EXT", Form := System.Xml.Schema.XmlSchemaForm.Unqualified)>
        Public Property HIGH_EXT as String
            Get
                Return _HIGH_EXT
            End Get
            Set
                _HIGH_EXT = value
            End Set
        End Property

        Private _LOWTXT as String
        <XmlElementAttribute("LOWTXT", Form := System.Xml.Schema.XmlSchemaForm.Unqualified)>
        Public Property LOWTXT as String
            Get
                Return _LOWTXT
            End Get
            Set
                _LOWTXT = value
            End Set
        End Property

        ''' <summary>
        ''' Nothing keeps this in step with LOWTXT. Setting LOWTXT to a five-character text on a new
        ''' row leaves LOWTXT_LEN at 0 until the caller sets it to 5. As an Integer it is always
        ''' written by XmlSerializer, even when 0.
        ''' </summary>
        Private _LOWTXT_LEN as Integer
        <XmlElementAttribute("LOWTXT_LEN", Form := System.Xml.Schema.XmlSchemaForm.Unqualified)>
        Public Property LOWTXT_LEN as Integer
            Get
                Return _LOWTXT_LEN
            End Get
            Set
                _LOWTXT_LEN = value
            End Set
        End Property

        Private _HIGHTXT as String
        <XmlElementAttribute("HIGHTXT", Form := System.Xml.Schema.XmlSchemaForm.Unqualified)>
        Public Property HIGHTXT as String
            Get
                Return _HIGHTXT
            End Get
            Set
                _HIGHTXT = value
            End Set
        End Property

        ''' <summary>
        ''' HIGHTXT_LEN follows the same rule as LOWTXT_LEN: it is a stored number, not computed
        ''' from HIGHTXT.
        ''' </summary>
        Private _HIGHTXT_LEN as Integer
        <XmlElementAttribute("HIGHTXT_LEN", Form := System.Xml.Schema.XmlSchemaForm.Unqualified)>
        Public Property HIGHTXT_LEN as Integer
            Get
                Return _HIGHTXT_LEN
            End Get
            Set
                _HIGHTXT_LEN = value
            End Set
        End Property

        Private _HRYTXT as String
        <XmlElementAttribute("HRYTXT", Form := System.Xml.Schema.XmlSchemaForm.Unqualified)>
        Public Property HRYTXT as String
            Get
                Return _HRYTXT
            End Get
            Set
                _HRYTXT = value
            End Set
        End Property

        ''' <summary>
        ''' HRYTXT_LEN and VTXT_LEN are likewise independent of their texts. An absent element reads
        ''' back as 0.
        ''' </summary>
        Private _HRYTXT_LEN as Integer
        <XmlElementAttribute("HRYTXT_LEN", Form := System.Xml.Schema.XmlSchemaForm.Unqualified)>
        Public Property HRYTXT_LEN as Integer
            Get
                Return _HRYTXT_LEN
            End Get
            Set
                _HRYTXT_LEN = value
            End Set
        End Property

        Private _VTXT as String
        <XmlElementAttribute("VTXT", Form := System.Xml.Schema.XmlSchemaForm.Unqualified)>
        Public Property VTXT as String
            Get
                Return _VTXT
            End Get
            Set
                _VTXT = value
            End Set
        End Property

        Private _VTXT_LEN as Integer
        <XmlElementAttribute("VTXT_LEN", Form := System.Xml.Schema.XmlSchemaForm.Unqualified)>
        Public Property VTXT_LEN as Integer
            Get
                Return _VTXT_LEN
            End Get
            Set
                _VTXT_LEN = value
            End Set
        End Property

        Private _HELP_AVAIL as String
        <XmlElementAttribute("HELP_AVAIL", Form := System.Xml.Schema.XmlSchemaForm.Unqualified)>
        Public Property HELP_AVAIL as String
            Get
                Return _HELP_AVAIL
            End Get
            Set
                _HELP_AVAIL = value
            End Set
        End Property

        ''' <summary>
        ''' MSG_NR is held as a string, so leading zeros or non-digit text survive serialization
        ''' untouched.
        ''' </summary>
        Private _MSG_NR as String
        <XmlElementAttribute("MSG_NR", Form := System.Xml.Schema.XmlSchemaForm.Unqualified)>
        Public Property MSG_NR as String
            Get
                Return _MSG_NR
            End Get
            Set
                _MSG_NR = value
            End Set
        End Property

        Private _IOBJNM as String
        <XmlElementAttribute("IOBJNM", Form := System.Xml.Schema.XmlSchemaForm.Unqualified)>
        Public Property IOBJNM as String
            Get
                Return _IOBJNM
            End Get
            Set
                _IOBJNM = value
            End Set
        End Property


    End class

    ''' <summary>
    ''' Holds RRX_VAR rows. The typed members add no sorting, uniqueness or filtering, so rows stay
    ''' in insertion order unless Insert places them elsewhere.
    ''' </summary>
    <Serializable()>
   Public Class RRX_VARTable
        Inherits BExTable
        Public Sub New()
            MyBase.New()
        End Sub


        Public Overloads  Overrides function GetElementType() as Type
        	Return GetType(RRX_VAR)
        End function

        ''' <summary>
        ''' The new row has every string Nothing and all four length fields 0.
        ''' </summary>
        Public  Overloads Overrides function CreateNewRow() as object
            Return new RRX_VAR()
        End function

    ''' <summary>
    ''' The getter casts with CType and throws InvalidCastException if a non-RRX_VAR object was
    ''' stored through the untyped base members.
    ''' </summary>
    Default Public Overloads Property Item(ByVal index As Integer) As RRX_VAR
            Get
                Return CType(List(index), RRX_VAR)
            End Get
            Set
                List(index) = value
            End Set
        End Property

        ''' <summary>
        ''' Returns the position the inherited list reports for the new row. Duplicate rows are
        ''' accepted.
        ''' </summary>
        Public Function Add(ByVal value As RRX_VAR) As Integer
            Return List.Add(value)
        End Function

        ''' <summary>
        ''' Under the IList contract, index may run from 0 to the current count, and rows from index
        ''' onward shift back one place.
        ''' </summary>
        Public Sub Insert(ByVal index As Integer, ByVal value As RRX_VAR)
            List.Insert(index, value)
        End Sub

        ''' <summary>
        ''' Gives -1 when absent. RRX_VAR does not override Equals, so a different row with the same
        ''' VNAM and values is not matched.
        ''' </summary>
        Public Function IndexOf(ByVal value As RRX_VAR) As Integer
            Return List.IndexOf(value)
        End Function

        Public Function Contains(ByVal value As RRX_VAR) As Boolean
            Return List.Contains(value)
        End Function

        ''' <summary>
        ''' Removes the first matching entry only. A missing row leaves the list unchanged without
        ''' an error.
        ''' </summary>
        Public Sub Remove(ByVal value As RRX_VAR)
            List.Remove(value)
        End Sub

        ''' <summary>
        ''' The destination array needs room for every row from index onward.
        ''' </summary>
        Public Sub CopyTo(ByVal array() As RRX_VAR, ByVal index As Integer)
            List.CopyTo(array, index)
        End Sub


    End class

End Namespace
