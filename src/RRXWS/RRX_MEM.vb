' Defines a row type made only of string properties, each bound to an unqualified XML element of
' the same name, and a BExTable subclass that stores those rows. No property validates, trims or
' converts its input, so whatever text is set is exactly what is serialized. Base code reaches the
' row type through GetElementType and gets blank rows from CreateNewRow. The typed members forward
' to the inherited List and add only the cast back to RRX_MEM.
Imports System
Imports System.Xml.Serialization
Imports com.sap.bi.et.Communication.Base



Namespace com.sap.bi.et.Communication.RRXWS
    ''' <summary>
    ''' All thirteen properties are strings, so XmlSerializer omits any that are Nothing and reads
    ''' an absent element back as Nothing.
    ''' </summary>
    <Serializable()>
   Public Class RRX_MEM
        Private _IOBJNM as String
        ''' <summary>
        ''' Because Form is Unqualified, the element is matched by local name only. Changing the
        ''' name string breaks round-tripping with data written under the old name.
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

        Private _CHAVLTXT as String
        <XmlElementAttribute("CHAVLTXT", Form := System.Xml.Schema.XmlSchemaForm.Unqualified)>
        Public Property CHAVLTXT as String
            Get
                Return _CHAVLTXT
            End Get
            Set
                _CHAVLTXT = value
            End Set
        End Property

        Private _POSIT as String
        <XmlElementAttribute("POSIT", Form := System.Xml.Schema.XmlSchemaForm.Unqualified)>
        Public Property POSIT as String
            Get
                Return _POSIT
            End Get
            Set
                _POSIT = value
            End Set
        End Property

        ''' <summary>
        ''' HIDDEN is kept as text. No Boolean conversion happens here, so any comparison against a
        ''' flag value must be done by the caller on the raw string.
        ''' </summary>
        Private _HIDDEN as String
        <XmlElementAttribute("HIDDEN", Form := System.Xml.Schema.XmlSchemaForm.Unqualified)>
        Public Property HIDDEN as String
            Get
                Return _HIDDEN
            End Get
            Set
                _HIDDEN = value
            End Set
        End Property

        Private _MEM_TYPE as String
        <XmlElementAttribute("MEM_TYPE", Form := System.Xml.Schema.XmlSchemaForm.Unqualified)>
        Public Property MEM_TYPE as String
            Get
                Return _MEM_TYPE
            End Get
            Set
                _MEM_TYPE = value
            End Set
        End Property

        ''' <summary>
        ''' PARENT is plain text. No lookup against other rows in the table happens in this class,
        ''' so keeping those values consistent is up to whoever fills the table.
        ''' </summary>
        Private _PARENT as String
        <XmlElementAttribute("PARENT", Form := System.Xml.Schema.XmlSchemaForm.Unqualified)>
        Public Property PARENT as String
            Get
                Return _PARENT
            End Get
            Set
                _PARENT = value
            End Set
        End Property

        Private _DRILLSTATE as String
        <XmlElementAttribute("DRILLSTATE", Form := System.Xml.Schema.XmlSchemaForm.Unqualified)>
        Public Property DRILLSTATE as String
            Get
                Return _DRILLSTATE
            End Get
            Set
                _DRILLSTATE = value
            End Set
        End Property

        Private _HASDEFAULTDOCU as String
        <XmlElementAttribute("HASDEFAULTDOCU", Form := System.Xml.Schema.XmlSchemaForm.Unqualified)>
        Public Property HASDEFAULTDOCU as String
            Get
                Return _HASDEFAULTDOCU
            End Get
            Set
                _HASDEFAULTDOCU = value
            End Set
        End Property

        ''' <summary>
        ''' BASED_ON_TLOGO, BASED_ON_OBJNM, BASED_ON_COMPID and BASED_ON_TEXT are independent
        ''' fields. Setting one neither fills nor clears the others.
        ''' </summary>
        Private _BASED_ON_TLOGO as String
        <XmlElementAttribute("BASED_ON_TLOGO", Form := System.Xml.Schema.XmlSchemaForm.Unqualified)>
        Public Property BASED_ON_TLOGO as String
            Get
                Return _BASED_ON_TLOGO
            End Get
            Set
                _BASED_ON_TLOGO = value
            End Set
        End Property

        Private _BASED_ON_OBJNM as String
        <XmlElementAttribute("BASED_ON_OBJNM", Form := System.Xml.Schema.XmlSchemaForm.Unqualified)>
        Public Property BASED_ON_OBJNM as String
            Get
                Return _BASED_ON_OBJNM
            End Get
            Set
                _BASED_ON_OBJNM = value
            End Set
        End Property

        Private _BASED_ON_COMPID as String
        <XmlElementAttribute("BASED_ON_COMPID", Form := System.Xml.Schema.XmlSchemaForm.Unqualified)>
        Public Property BASED_ON_COMPID as String
            Get
                Return _BASED_ON_COMPID
            End Get
            Set
                _BASED_ON_COMPID = value
            End Set
        End Property

        Private _BASED_ON_TEXT as String
        <XmlElementAttribute("BASED_ON_TEXT", Form := System.Xml.Schema.XmlSchemaForm.Unqualified)>
        Public Property BASED_ON_TEXT as String
            Get
                Return _BASED_ON_TEXT
            End Get
            Set
                _BASED_ON_TEXT = value
            End Set
        End Property


    End class

    ''' <summary>
    ''' Holds RRX_MEM rows in the inherited List. The typed members add compile-time checks but no
    ''' ordering, uniqueness or null handling of their own.
    ''' </summary>
    <Serializable()>
   Public Class RRX_MEMTable
        Inherits BExTable
        Public Sub New()
            MyBase.New()
        End Sub


        Public Overloads  Overrides function GetElementType() as Type
        	Return GetType(RRX_MEM)
        End function

        ''' <summary>
        ''' Gives base code a row with every field Nothing, ready to be filled.
        ''' </summary>
        Public  Overloads Overrides function CreateNewRow() as object
            Return new RRX_MEM()
        End function

    ''' <summary>
    ''' The setter stores the given reference as is. The getter casts back and throws
    ''' InvalidCastException if a non-RRX_MEM object was stored through base members.
    ''' </summary>
    Default Public Overloads Property Item(ByVal index As Integer) As RRX_MEM
            Get
                Return CType(List(index), RRX_MEM)
            End Get
            Set
                List(index) = value
            End Set
        End Property

        ''' <summary>
        ''' Duplicates are accepted: adding the same instance twice stores it twice.
        ''' </summary>
        Public Function Add(ByVal value As RRX_MEM) As Integer
            Return List.Add(value)
        End Function

        ''' <summary>
        ''' Under the IList contract, index may range from 0 to the current count, and rows at or
        ''' after it move one place later.
        ''' </summary>
        Public Sub Insert(ByVal index As Integer, ByVal value As RRX_MEM)
            List.Insert(index, value)
        End Sub

        ''' <summary>
        ''' Returns -1 when the row is absent. RRX_MEM keeps the default Object.Equals, so only the
        ''' identical instance is found.
        ''' </summary>
        Public Function IndexOf(ByVal value As RRX_MEM) As Integer
            Return List.IndexOf(value)
        End Function

        Public Function Contains(ByVal value As RRX_MEM) As Boolean
            Return List.Contains(value)
        End Function

        Public Sub Remove(ByVal value As RRX_MEM)
            List.Remove(value)
        End Sub

        ''' <summary>
        ''' The destination array needs room for every row from index onward.
        ''' </summary>
        Public Sub CopyTo(ByVal array() As RRX_MEM, ByVal index As Integer)
            List.CopyTo(array, index)
        End Sub


    End class

End Namespace
