' Defines row classes and matching typed table classes for exchanging structured records, with
' each property mapped to an XML element of the same name. Each table class derives from BExTable
' and wraps its inherited List with members typed to one row class, so callers can add, insert,
' look up and remove rows without casting. GetElementType and CreateNewRow let generic code learn
' a table's row class and create a blank row for it. None of the classes keep shared state; each
' instance holds only its own rows or field values.
Imports System.Web.Services
Imports System.Web.Services.Protocols
Imports System.Xml.Serialization
Imports SAP.Middleware.Connector
Imports com.sap.bi.et

Namespace com.sap.bi.et.Communication.RSBOLAP_BICS_CONSUMER
    
    ''' <summary>
    ''' Serializable lets a table instance be carried by .NET serialization. The row class it pairs
    ''' with is BICS_PROV_MESSAGE.
    ''' </summary>
    <System.Serializable()>  _
    Public Class BICS_PROV_MESSAGETable
        Inherits BExTable
        
        ''' <summary>
        ''' Reports the row class this table holds. It must name the same class that CreateNewRow
        ''' builds and that the indexer casts to, or rows made by generic code will fail the cast in
        ''' Item.
        ''' </summary>
        Public Function GetElementType() As System.Type
            Return GetType(BICS_PROV_MESSAGE)
        End Function

        ''' <summary>
        ''' Returns a fresh row with every field at its default. It is typed as Object so it can be
        ''' used where the row class is not known at compile time.
        ''' </summary>
        Public Function CreateNewRow() As Object
            Return New BICS_PROV_MESSAGE
        End Function

        Default Public Property Item(ByVal index As Integer) As BICS_PROV_MESSAGE
            Get
                ' The cast throws InvalidCastException if an entry of another type was put into
                ' List by code outside these typed members.
                Return CType(List(index),BICS_PROV_MESSAGE)
            End Get
            Set
                List(index) = value
            End Set
        End Property

        ''' <summary>
        ''' Returns the position that List.Add reports for the new row, which a caller can pass to
        ''' Item later.
        ''' </summary>
        Public Function Add(ByVal value As BICS_PROV_MESSAGE) As Integer
            Return List.Add(value)
        End Function

        Public Sub Insert(ByVal index As Integer, ByVal value As BICS_PROV_MESSAGE)
            List.Insert(index, value)
        End Sub

        Public Function IndexOf(ByVal value As BICS_PROV_MESSAGE) As Integer
            Return List.IndexOf(value)
        End Function

        Public Function Contains(ByVal value As BICS_PROV_MESSAGE) As Boolean
            Return List.Contains(value)
        End Function

        Public Sub Remove(ByVal value As BICS_PROV_MESSAGE)
            List.Remove(value)
        End Sub

        ''' <summary>
        ''' Copies rows into a caller-supplied array starting at index. The array needs room for
        ''' every row from that offset onward.
        ''' </summary>
        Public Sub CopyTo(ByVal array As BICS_PROV_MESSAGE(), ByVal index As Integer)
            List.CopyTo(array, index)
        End Sub
    End Class
    
    ''' <summary>
    ''' Holds one name/value pair of strings. Both fields stay Nothing until set, and XML
    ''' serialization writes them as NAME and VALUE elements without a namespace prefix.
    ''' </summary>
    <System.Serializable()>  _
    Public Class RSBOLAP_S_NAME_VALUE
        Private _NAME As String
        Private _VALUE As String
        
        ''' <summary>
        ''' The attribute fixes the XML element name. Renaming the property leaves the wire format
        ''' unchanged, while editing the string changes it.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute("NAME", Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
        Public Property NAME() As String
            Get
                Return _NAME
            End Get
            Set
                _NAME = value
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute("VALUE", Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
        Public Property VALUE() As String
            Get
                Return _VALUE
            End Get
            Set
                _VALUE = value
            End Set
        End Property
    End Class
    
    ''' <summary>
    ''' Typed table of RSBOLAP_S_NAME_VALUE rows. It mirrors BICS_PROV_MESSAGETable member for
    ''' member, so a change to the shared pattern belongs in every table class.
    ''' </summary>
    <System.Serializable()>  _
    Public Class RSBOLAP_S_NAME_VALUETable
        Inherits BExTable
        
        Public Function GetElementType() As System.Type
            Return GetType(RSBOLAP_S_NAME_VALUE)
        End Function

        Public Function CreateNewRow() As Object
            Return New RSBOLAP_S_NAME_VALUE
        End Function

        Default Public Property Item(ByVal index As Integer) As RSBOLAP_S_NAME_VALUE
            Get
                Return CType(List(index),RSBOLAP_S_NAME_VALUE)
            End Get
            Set
                List(index) = value
            End Set
        End Property

        Public Function Add(ByVal value As RSBOLAP_S_NAME_VALUE) As Integer
            Return List.Add(value)
        End Function

        Public Sub Insert(ByVal index As Integer, ByVal value As RSBOLAP_S_NAME_VALUE)
            List.Insert(index, value)
        End Sub

        ''' <summary>
        ''' IndexOf, Contains and Remove match rows by Equals, which RSBOLAP_S_NAME_VALUE does not
        ''' override. Two pairs with identical NAME and VALUE are therefore still different rows
        ''' here.
        ''' </summary>
        Public Function IndexOf(ByVal value As RSBOLAP_S_NAME_VALUE) As Integer
            Return List.IndexOf(value)
        End Function

        Public Function Contains(ByVal value As RSBOLAP_S_NAME_VALUE) As Boolean
            Return List.Contains(value)
        End Function

        Public Sub Remove(ByVal value As RSBOLAP_S_NAME_VALUE)
            List.Remove(value)
        End Sub

        Public Sub CopyTo(ByVal array As RSBOLAP_S_NAME_VALUE(), ByVal index As Integer)
            List.CopyTo(array, index)
        End Sub
    End Class
    
    ''' <summary>
    ''' Event record with four text fields and two Decimal counters. EVTIME and EVCOUNT default to 0
    ''' rather than Nothing, so an unset value looks the same as a real zero.
    ''' </summary>
    <System.Serializable()>  _
    Public Class RSSTA_S_EVENTINPUT
        Private _EVENTID As String
        Private _HANDLEID As String
        Private _HANDLETP As String
        Private _OBJNAME As String
        Private _EVTIME As Decimal
        Private _EVCOUNT As Decimal
        
        <System.Xml.Serialization.XmlElementAttribute("EVENTID", Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
        Public Property EVENTID() As String
            Get
                Return _EVENTID
            End Get
            Set
                _EVENTID = value
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute("HANDLEID", Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
        Public Property HANDLEID() As String
            Get
                Return _HANDLEID
            End Get
            Set
                _HANDLEID = value
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute("HANDLETP", Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
        Public Property HANDLETP() As String
            Get
                Return _HANDLETP
            End Get
            Set
                _HANDLETP = value
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute("OBJNAME", Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
        Public Property OBJNAME() As String
            Get
                Return _OBJNAME
            End Get
            Set
                _OBJNAME = value
            End Set
        End Property
        
        ''' <summary>
        ''' Decimal keeps the value exact, with no binary rounding, when it round-trips through XML.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute("EVTIME", Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
        Public Property EVTIME() As Decimal
            Get
                Return _EVTIME
            End Get
            Set
                _EVTIME = value
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute("EVCOUNT", Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
        Public Property EVCOUNT() As Decimal
            Get
                Return _EVCOUNT
            End Get
            Set
                _EVCOUNT = value
            End Set
        End Property
    End Class
    
    ''' <summary>
    ''' Typed table of RSSTA_S_EVENTINPUT rows, built the same way as the other tables in this
    ''' namespace.
    ''' </summary>
    <System.Serializable()>  _
    Public Class RSSTA_S_EVENTINPUTTable
        Inherits BExTable
        
        Public Function GetElementType() As System.Type
            Return GetType(RSSTA_S_EVENTINPUT)
        End Function

        ''' <summary>
        ''' The new row has Nothing in its four strings and 0 in both Decimals, matching the field
        ''' defaults of RSSTA_S_EVENTINPUT.
        ''' </summary>
        Public Function CreateNewRow() As Object
            Return New RSSTA_S_EVENTINPUT
        End Function

        Default Public Property Item(ByVal index As Integer) As RSSTA_S_EVENTINPUT
            Get
                Return CType(List(index),RSSTA_S_EVENTINPUT)
            End Get
            Set
                List(index) = value
            End Set
        End Property

        Public Function Add(ByVal value As RSSTA_S_EVENTINPUT) As Integer
            Return List.Add(value)
        End Function

        Public Sub Insert(ByVal index As Integer, ByVal value As RSSTA_S_EVENTINPUT)
            List.Insert(index, value)
        End Sub

        Public Function IndexOf(ByVal value As RSSTA_S_EVENTINPUT) As Integer
            Return List.IndexOf(value)
        End Function

        Public Function Contains(ByVal value As RSSTA_S_EVENTINPUT) As Boolean
            Return List.Contains(value)
        End Function

        Public Sub Remove(ByVal value As RSSTA_S_EVENTINPUT)
            List.Remove(value)
        End Sub

        ''' <summary>
        ''' The array is typed RSSTA_S_EVENTINPUT(), so rows of another class cannot be copied into
        ''' it.
        ''' </summary>
        Public Sub CopyTo(ByVal array As RSSTA_S_EVENTINPUT(), ByVal index As Integer)
            List.CopyTo(array, index)
        End Sub
    End Class
    
End Namespace
