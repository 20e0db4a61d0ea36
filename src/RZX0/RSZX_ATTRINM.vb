' Wraps a single string, ATTRINM, as an unqualified XML element in RSZX_ATTRINM, and keeps a typed
' list of these in RSZX_ATTRINMTable on top of BExTable's List. Unlike the other tables here, this
' one overrides the base's type and factory functions, so code holding a BExTable reference
' reaches them.
Option Strict Off
Imports System.Xml.Serialization
Imports System.Xml.Schema

Namespace com.sap.bi.et.Communication.RZX0

''' <summary>
''' The only field is ATTRINM, and it starts as Nothing.
''' </summary>
<System.Serializable()> _
Public Class RSZX_ATTRINM
    
    Private _ATTRINM As String

    <XmlElement("ATTRINM", Form:=XmlSchemaForm.Unqualified)>
    Public Property ATTRINM() As String
        Get
            Return Me._ATTRINM
        End Get
        Set(ByVal Value As String)
            Me._ATTRINM = Value
        End Set
    End Property
    
End Class


''' <summary>
''' Typiserte Aufzaehlung von RSZX_ATTRINM.
''' </summary>
Public Class RSZX_ATTRINMTable
    Inherits BExTable
    ''' <summary>
    ''' Gibt den Typ der Elemente in der Auflistung zurueck.
    ''' <returns>System.Type</returns>
    ''' </summary>
    Public Overrides Function GetElementType() As System.Type
        ' Overrides, so a call through a BExTable reference lands here and reports RSZX_ATTRINM.
        Return GetType(RSZX_ATTRINM)
    End Function
    ''' <summary>
    ''' Erstellen ein neues Objekt von diesem Typ.
    ''' <returns>RSZX_ATTRINM</returns>
    ''' </summary>
    Public Overrides Function CreateNewRow() As Object
        ' Also an override, so base-class code asking for a new row gets an RSZX_ATTRINM with
        ' ATTRINM set to Nothing.
        Return New RSZX_ATTRINM
    End Function
    Public Default Property Item(ByVal index As Integer) As RSZX_ATTRINM
        Get
            ' Raises InvalidCastException if a non-RSZX_ATTRINM object is stored at index.
            Return CType(List(index), RSZX_ATTRINM)
        End Get
        Set(ByVal Value As RSZX_ATTRINM)
            List(index) = Value
        End Set
    End Property
    Public Function Add(ByVal value As RSZX_ATTRINM) As Integer
        Return List.Add(value)
    End Function
    Public Sub Insert(ByVal index As Integer, ByVal value As RSZX_ATTRINM)
        List.Insert(index, value)
    End Sub
    ''' <summary>
    ''' Matching is by instance, because RSZX_ATTRINM does not override Equals, so two rows with the
    ''' same ATTRINM are distinct.
    ''' </summary>
    Public Function IndexOf(ByVal value As RSZX_ATTRINM) As Integer
        Return List.IndexOf(value)
    End Function
    Public Function Contains(ByVal value As RSZX_ATTRINM) As Boolean
        Return List.Contains(value)
    End Function
    Public Sub Remove(ByVal value As RSZX_ATTRINM)
        List.Remove(value)
    End Sub
    Public Sub CopyTo(ByVal array() As RSZX_ATTRINM, ByVal index As Integer)
        List.CopyTo(array, index)
    End Sub
End Class
End namespace
