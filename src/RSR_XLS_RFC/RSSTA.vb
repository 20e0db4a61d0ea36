' Defines a serializable event-input row and a typed table that holds such rows in the List
' inherited from BExTable. The row has four strings and two Decimal values, each mapped to an
' unqualified upper-case XML element. The table reports the row type through GetElementType and
' builds blank rows through CreateNewRow. Its indexer and collection methods pass straight through
' to List, with the row type fixed in their signatures.
Option Strict Off
Imports System
Imports System.Web.Services
Imports System.Web.Services.Protocols
Imports System.Xml.Serialization

Namespace com.sap.bi.et.Communication.RSR_XLS_RFC


  ''' <summary>
  ''' The properties only store and return their fields, so any validation of identifiers or counts
  ''' has to happen before values are assigned.
  ''' </summary>
  <System.SerializableAttribute()> Public Class RSSTA_S_EVENTINPUT
    Private _Eventid As String
    Private _Handleid As String
    Private _Handletp As String
    Private _Objname As String
    ''' <summary>
    ''' Evtime and Evcount are Decimal rather than integer, so fractional values are kept exactly. A
    ''' new row starts with 0 in both and Nothing in every string until set.
    ''' </summary>
    Private _Evtime As Decimal
    Private _Evcount As Decimal

    <System.Xml.Serialization.XmlElementAttribute(ElementName:="EVENTID", Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)> Public Property Eventid As String
      Get
        Return Me._Eventid
      End Get
      Set(ByVal value As String)
        Me._Eventid = value
      End Set
    End Property

    <System.Xml.Serialization.XmlElementAttribute(ElementName:="HANDLEID", Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)> Public Property Handleid As String
      Get
        Return Me._Handleid
      End Get
      Set(ByVal value As String)
        Me._Handleid = value
      End Set
    End Property

    <System.Xml.Serialization.XmlElementAttribute(ElementName:="HANDLETP", Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)> Public Property Handletp As String
      Get
        Return Me._Handletp
      End Get
      Set(ByVal value As String)
        Me._Handletp = value
      End Set
    End Property

    <System.Xml.Serialization.XmlElementAttribute(ElementName:="OBJNAME", Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)> Public Property Objname As String
      Get
        Return Me._Objname
      End Get
      Set(ByVal value As String)
        Me._Objname = value
      End Set
    End Property

    <System.Xml.Serialization.XmlElementAttribute(ElementName:="EVTIME", Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)> Public Property Evtime As Decimal
      Get
        Return Me._Evtime
      End Get
      Set(ByVal value As Decimal)
        Me._Evtime = value
      End Set
    End Property

    <System.Xml.Serialization.XmlElementAttribute(ElementName:="EVCOUNT", Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)> Public Property Evcount As Decimal
      Get
        Return Me._Evcount
      End Get
      Set(ByVal value As Decimal)
        Me._Evcount = value
      End Set
    End Property
  End Class

  ''' <summary>
  ''' GetElementType and CreateNewRow must name the same class that the indexer casts to. If they
  ''' differed, rows produced through CreateNewRow would make the indexer throw
  ''' InvalidCastException.
  ''' </summary>
  <Serializable()> Public Class RSSTA_S_EVENTINPUTTable
    Inherits BExTable

    Public Function GetElementType() As Type
      Return GetType(RSSTA_S_EVENTINPUT)
    End Function

    Public Function CreateNewRow() As [Object]
      Return New RSSTA_S_EVENTINPUT()
    End Function

    Default Public Property Item(ByVal index As Integer) As RSSTA_S_EVENTINPUT
      Get
        ' DirectCast throws InvalidCastException if List holds an element that is not an
        ' RSSTA_S_EVENTINPUT.
        Return DirectCast(List(index), RSSTA_S_EVENTINPUT)
      End Get
      Set(ByVal value As RSSTA_S_EVENTINPUT)
        List(index) = value
      End Set
    End Property

    ''' <summary>
    ''' Returns the index reported by List.Add. Nothing here rejects a row that is already in the
    ''' table.
    ''' </summary>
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

    ''' <summary>
    ''' Equality for Remove, IndexOf and Contains is whatever List applies. The row class has no
    ''' Equals override, so a separate row with the same field values does not match.
    ''' </summary>
    Public Sub Remove(ByVal value As RSSTA_S_EVENTINPUT)
      List.Remove(value)
    End Sub

    Public Sub CopyTo(ByVal array() As RSSTA_S_EVENTINPUT, ByVal index As Integer)
      List.CopyTo(array, index)
    End Sub
  End Class

End Namespace
