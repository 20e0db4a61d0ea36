' Option Strict Off permits late binding and implicit narrowing conversions throughout the file.
' The code defines a flat record of thirteen string fields and one integer field, ROW. Each field
' is exposed through a property that the XML serializer maps to an element of the same name.
' BAPIRET2Table keeps these records in the List inherited from BExTable and adds typed accessors
' around it. GetElementType and CreateNewRow let code that only knows the table discover its row
' type and build blank rows to fill and Add.
Option Strict Off
Imports Microsoft.VisualBasic
Imports System
Imports System.Xml.Serialization


Imports System.Web.Services.Protocols
Imports com.sap.bi.et.Util

Namespace com.sap.bi.et.Communication.RRXWS

    ''' <summary>
    ''' Serializable covers the private fields for runtime formatters. XmlSerializer instead goes
    ''' through the public properties and the implicit parameterless constructor.
    ''' </summary>
    <System.Serializable()>
    Public Class BAPIRET2

        ''' <summary>
        ''' The backing fields start as Nothing. XmlSerializer omits a Nothing string element on
        ''' output, so an unset property produces no element at all.
        ''' </summary>
        Private _TYPE As String


        Private _ID As String


        Private _NUMBER As String


        Private _MESSAGE As String


        Private _LOG_NO As String


        Private _LOG_MSG_NO As String


        Private _MESSAGE_V1 As String


        Private _MESSAGE_V2 As String


        Private _MESSAGE_V3 As String


        Private _MESSAGE_V4 As String


        Private _PARAMETER As String


        ''' <summary>
        ''' Unlike the string fields, ROW is a value type: it reads 0 when never set and is always
        ''' written out. An absent ROW element and a row of 0 therefore look the same after reading.
        ''' </summary>
        Private _ROW As Integer


        Private _FIELD As String


        Private _SYSTEM As String

        ''' <summary>
        ''' Unqualified form writes and reads the element with no namespace. Incoming XML must
        ''' therefore use an unprefixed element whose name matches exactly, e.g. TYPE, because XML
        ''' names are case-sensitive.
        ''' </summary>
        <XmlElementAttribute(Form:=Global.System.Xml.Schema.XmlSchemaForm.Unqualified)> _
        Public Property TYPE() As String
            Get
                Return Me._TYPE
            End Get
            Set(ByVal value As String)
                Me._TYPE = value
            End Set
        End Property

        <XmlElementAttribute(Form:=Global.System.Xml.Schema.XmlSchemaForm.Unqualified)> _
        Public Property ID() As String
            Get
                Return Me._ID
            End Get
            Set(ByVal value As String)
                Me._ID = value
            End Set
        End Property

        <XmlElementAttribute(Form:=Global.System.Xml.Schema.XmlSchemaForm.Unqualified)> _
        Public Property NUMBER() As String
            Get
                Return Me._NUMBER
            End Get
            Set(ByVal value As String)
                Me._NUMBER = value
            End Set
        End Property

        <XmlElementAttribute(Form:=Global.System.Xml.Schema.XmlSchemaForm.Unqualified)> _
        Public Property MESSAGE() As String
            Get
                Return Me._MESSAGE
            End Get
            Set(ByVal value As String)
                Me._MESSAGE = value
            End Set
        End Property

        <XmlElementAttribute(Form:=Global.System.Xml.Schema.XmlSchemaForm.Unqualified)> _
        Public Property LOG_NO() As String
            Get
                Return Me._LOG_NO
            End Get
            Set(ByVal value As String)
                Me._LOG_NO = value
            End Set
        End Property

        <XmlElementAttribute(Form:=Global.System.Xml.Schema.XmlSchemaForm.Unqualified)> _
        Public Property LOG_MSG_NO() As String
            Get
                Return Me._LOG_MSG_NO
            End Get
            Set(ByVal value As String)
                Me._LOG_MSG_NO = value
            End Set
        End Property

        <XmlElementAttribute(Form:=Global.System.Xml.Schema.XmlSchemaForm.Unqualified)> _
        Public Property MESSAGE_V1() As String
            Get
                Return Me._MESSAGE_V1
            End Get
            Set(ByVal value As String)
                Me._MESSAGE_V1 = value
            End Set
        End Property

        <XmlElementAttribute(Form:=Global.System.Xml.Schema.XmlSchemaForm.Unqualified)> _
        Public Property MESSAGE_V2() As String
            Get
                Return Me._MESSAGE_V2
            End Get
            Set(ByVal value As String)
                Me._MESSAGE_V2 = value
            End Set
        End Property

        <XmlElementAttribute(Form:=Global.System.Xml.Schema.XmlSchemaForm.Unqualified)> _
        Public Property MESSAGE_V3() As String
            Get
                Return Me._MESSAGE_V3
            End Get
            Set(ByVal value As String)
                Me._MESSAGE_V3 = value
            End Set
        End Property

        <XmlElementAttribute(Form:=Global.System.Xml.Schema.XmlSchemaForm.Unqualified)> _
        Public Property MESSAGE_V4() As String
            Get
                Return Me._MESSAGE_V4
            End Get
            Set(ByVal value As String)
                Me._MESSAGE_V4 = value
            End Set
        End Property

        <XmlElementAttribute(Form:=Global.System.Xml.Schema.XmlSchemaForm.Unqualified)> _
        Public Property PARAMETER() As String
            Get
                Return Me._PARAMETER
            End Get
            Set(ByVal value As String)
                Me._PARAMETER = value
            End Set
        End Property

        <XmlElementAttribute(Form:=Global.System.Xml.Schema.XmlSchemaForm.Unqualified)> _
        Public Property ROW() As Integer
            Get
                Return Me._ROW
            End Get
            Set(ByVal value As Integer)
                Me._ROW = value
            End Set
        End Property

        <XmlElementAttribute(Form:=Global.System.Xml.Schema.XmlSchemaForm.Unqualified)> _
        Public Property FIELD() As String
            Get
                Return Me._FIELD
            End Get
            Set(ByVal value As String)
                Me._FIELD = value
            End Set
        End Property

        ''' <summary>
        ''' Visual Basic names are case-insensitive, so inside this class System resolves to this
        ''' property. That is why the member attributes spell out Global.System.
        ''' </summary>
        <XmlElementAttribute(Form:=Global.System.Xml.Schema.XmlSchemaForm.Unqualified)> _
        Public Property SYSTEM() As String
            Get
                Return Me._SYSTEM
            End Get
            Set(ByVal value As String)
                Me._SYSTEM = value
            End Set
        End Property


    End Class


    <System.Serializable()>
    Public Class BAPIRET2Table
        Inherits BExTable
        ''' <summary>
        ''' Reports the row type so generic handling of the table can work without an existing row
        ''' instance.
        ''' </summary>
        Public Function GetElementType() As System.Type
            Return GetType(BAPIRET2)
        End Function

        ''' <summary>
        ''' The new record has every string Nothing and ROW 0. It is not added to the table; the
        ''' caller must pass it to Add.
        ''' </summary>
        Public Function CreateNewRow() As Object
            Return New BAPIRET2()
        End Function

        ' actual strongly typed methods for accessing the list
        Default Public Property Item(ByVal index As Integer) As BAPIRET2
            Get
                ' DirectCast throws InvalidCastException if the stored element is not a BAPIRET2,
                ' so every entry is expected to be one.
                Return DirectCast(List(index), BAPIRET2)
            End Get
            Set(ByVal Value As BAPIRET2)
                List(index) = Value
            End Set
        End Property

        ''' <summary>
        ''' Returns the position the row took. For example, adding to a table of 3 rows gives 3.
        ''' </summary>
        Public Function Add(ByVal value As BAPIRET2) As Integer
            Return List.Add(value)
        End Function

        Public Sub Insert(ByVal index As Integer, ByVal value As BAPIRET2)
            List.Insert(index, value)
        End Sub

        ''' <summary>
        ''' BAPIRET2 does not override Equals, so an equality check falls back to reference
        ''' identity. A separate record with identical field values is not found, giving -1.
        ''' </summary>
        Public Function IndexOf(ByVal value As BAPIRET2) As Integer
            Return List.IndexOf(value)
        End Function

        Public Function Contains(ByVal value As BAPIRET2) As Boolean
            Return List.Contains(value)
        End Function

        ''' <summary>
        ''' Matching follows the same reference rule as IndexOf, so only the exact instance stored
        ''' is removed.
        ''' </summary>
        Public Sub Remove(ByVal value As BAPIRET2)
            List.Remove(value)
        End Sub

        ''' <summary>
        ''' Rows are written into the target array starting at index. The array needs at least index
        ''' plus the row count slots.
        ''' </summary>
        Public Sub CopyTo(ByVal array() As BAPIRET2, ByVal index As Integer)
            List.CopyTo(array, index)
        End Sub
    End Class
End Namespace
