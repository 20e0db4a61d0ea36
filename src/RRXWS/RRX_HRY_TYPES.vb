' Defines a row type with eleven properties, each mapped to one unqualified XML element of the
' same name, and a BExTable subclass that holds such rows. The row carries no logic: every
' accessor only stores or returns its backing field, so values pass through XmlSerializer or
' runtime serialization unchanged. The table overrides GetElementType and CreateNewRow so base
' code can learn the row type and build blank rows. Its other members cast to the row type or
' forward to the inherited List.
Imports System
Imports System.Xml.Serialization
Imports com.sap.bi.et.Communication.Base

Namespace com.sap.bi.et.Communication.RRXWS
    ''' <summary>
    ''' Serializable lets the runtime serializer persist the private backing fields, while the XML
    ''' element names come from the attributes on the public properties.
    ''' </summary>
    <Serializable()>
   Public Class RRX_HRY_TYPES
        Private _IOBJNM as String
        ''' <summary>
        ''' Form Unqualified makes XmlSerializer write and expect the element without a namespace
        ''' prefix, even when the enclosing document declares a default namespace. Renaming the
        ''' string changes the wire format, and a Nothing value is left out of the output.
        ''' </summary>
        <XmlElementAttribute("IOBJNM", Form := System.Xml.Schema.XmlSchemaForm.Unqualified)>
        Public Property IOBJNM as String
            Get
                Return _IOBJNM
            End Get
            Set
                _IOBJNM = value
            End Set
        End Property

        ''' <summary>
        ''' CHANMID, TLEVEL and NTYPEID are Integers, so they default to 0 and XmlSerializer always
        ''' emits them. A missing element and an explicit 0 therefore read back the same.
        ''' </summary>
        Private _CHANMID as Integer
        <XmlElementAttribute("CHANMID", Form := System.Xml.Schema.XmlSchemaForm.Unqualified)>
        Public Property CHANMID as Integer
            Get
                Return _CHANMID
            End Get
            Set
                _CHANMID = value
            End Set
        End Property

        Private _IOBJTXT as String
        <XmlElementAttribute("IOBJTXT", Form := System.Xml.Schema.XmlSchemaForm.Unqualified)>
        Public Property IOBJTXT as String
            Get
                Return _IOBJTXT
            End Get
            Set
                _IOBJTXT = value
            End Set
        End Property

        Private _OBSOLETE as String
        <XmlElementAttribute("OBSOLETE", Form := System.Xml.Schema.XmlSchemaForm.Unqualified)>
        Public Property OBSOLETE as String
            Get
                Return _OBSOLETE
            End Get
            Set
                _OBSOLETE = value
            End Set
        End Property

        Private _TYP as String
        <XmlElementAttribute("TYP", Form := System.Xml.Schema.XmlSchemaForm.Unqualified)>
        Public Property TYP as String
            Get
                Return _TYP
            End Get
            Set
                _TYP = value
            End Set
        End Property

        Private _TLEVEL as Integer
        <XmlElementAttribute("TLEVEL", Form := System.Xml.Schema.XmlSchemaForm.Unqualified)>
        Public Property TLEVEL as Integer
            Get
                Return _TLEVEL
            End Get
            Set
                _TLEVEL = value
            End Set
        End Property

        Private _NTYPEID as Integer
        <XmlElementAttribute("NTYPEID", Form := System.Xml.Schema.XmlSchemaForm.Unqualified)>
        Public Property NTYPEID as Integer
            Get
                Return _NTYPEID
            End Get
            Set
                _NTYPEID = value
            End Set
        End Property

        Private _NCHANM as String
        <XmlElementAttribute("NCHANM", Form := System.Xml.Schema.XmlSchemaForm.Unqualified)>
        Public Property NCHANM as String
            Get
                Return _NCHANM
            End Get
            Set
                _NCHANM = value
            End Set
        End Property

        Private _CHAPRSNT as String
        <XmlElementAttribute("CHAPRSNT", Form := System.Xml.Schema.XmlSchemaForm.Unqualified)>
        Public Property CHAPRSNT as String
            Get
                Return _CHAPRSNT
            End Get
            Set
                _CHAPRSNT = value
            End Set
        End Property

        Private _OFFLAG as String
        <XmlElementAttribute("OFFLAG", Form := System.Xml.Schema.XmlSchemaForm.Unqualified)>
        Public Property OFFLAG as String
            Get
                Return _OFFLAG
            End Get
            Set
                _OFFLAG = value
            End Set
        End Property

        Private _REFTYPE as String
        <XmlElementAttribute("REFTYPE", Form := System.Xml.Schema.XmlSchemaForm.Unqualified)>
        Public Property REFTYPE as String
            Get
                Return _REFTYPE
            End Get
            Set
                _REFTYPE = value
            End Set
        End Property


    End class

    <Serializable()>
   Public Class RRX_HRY_TYPESTable
        Inherits BExTable
        Public Sub New()
            MyBase.New()
        End Sub


        Public Overloads  Overrides function GetElementType() as Type
        	Return GetType(RRX_HRY_TYPES)
        End function

        ''' <summary>
        ''' Returns a fresh row in which every string is Nothing and every Integer is 0.
        ''' </summary>
        Public  Overloads Overrides function CreateNewRow() as object
            Return new RRX_HRY_TYPES()
        End function

    ''' <summary>
    ''' Shadows the base indexer with a typed one. The getter's CType throws InvalidCastException if
    ''' a foreign object got into the list through the base members.
    ''' </summary>
    Default Public Overloads Property Item(ByVal index As Integer) As RRX_HRY_TYPES
            Get
                Return CType(List(index), RRX_HRY_TYPES)
            End Get
            Set
                List(index) = value
            End Set
        End Property

        ''' <summary>
        ''' Returns whatever position the inherited list's Add reports for the new row.
        ''' </summary>
        Public Function Add(ByVal value As RRX_HRY_TYPES) As Integer
            Return List.Add(value)
        End Function

        Public Sub Insert(ByVal index As Integer, ByVal value As RRX_HRY_TYPES)
            List.Insert(index, value)
        End Sub

        Public Function IndexOf(ByVal value As RRX_HRY_TYPES) As Integer
            Return List.IndexOf(value)
        End Function

        ''' <summary>
        ''' RRX_HRY_TYPES does not override Equals, so an Equals-based lookup matches only the same
        ''' instance, never a separate row with identical values.
        ''' </summary>
        Public Function Contains(ByVal value As RRX_HRY_TYPES) As Boolean
            Return List.Contains(value)
        End Function

        ''' <summary>
        ''' Under the IList contract, removing a row that is not in the list leaves it unchanged and
        ''' raises no error.
        ''' </summary>
        Public Sub Remove(ByVal value As RRX_HRY_TYPES)
            List.Remove(value)
        End Sub

        Public Sub CopyTo(ByVal array() As RRX_HRY_TYPES, ByVal index As Integer)
            List.CopyTo(array, index)
        End Sub


    End class

End Namespace
