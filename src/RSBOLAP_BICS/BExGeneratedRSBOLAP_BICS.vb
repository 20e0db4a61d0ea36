Option Strict Off
Option Explicit On

Imports System
Imports System.Web.Services
Imports System.Web.Services.Protocols
Imports System.Xml.Serialization
Imports SAP.Middleware.Connector


Namespace com.sap.bi.et.Communication.RSBOLAP_BICS
''' <summary>
''' The binding namespace is the same one used as request and response namespace on the method
''' attribute below, so the serialized method and its parameters share one namespace.
''' </summary>
<System.Serializable()>
<System.Web.Services.WebServiceBinding(Name:="dummy.Binding", Namespace:="urn:sap-com:document:sap:rfc:functions")>
Public Class BExGeneratedRSBOLAP_BICS 

    ''' <summary>
    ''' Shared state of the wrapper, read twice per call: once to create the function and once to
    ''' invoke it. It stays Nothing until the property is set, and the method passes it on to the
    ''' helper without checking it first.
    ''' </summary>
    Private mNCoDestination As RfcDestination

    ''' <summary>
    ''' Must be assigned before calling the method. The same destination is used for both creation
    ''' and invocation, so changing it between calls switches which system every later call goes to.
    ''' </summary>
    Public Property NCoDestination() As RfcDestination
        Get
            Return mNCoDestination
        End Get
        Set(ByVal Value As RfcDestination)
            mNCoDestination = Value
        End Set
    End Property

    ''' <summary>
    ''' Leaves the destination unset, so a new instance can't make a call until NCoDestination is
    ''' assigned.
    ''' </summary>
    Public Sub New()
    End Sub

    ''' <summary>
    ''' The SOAP attribute names the request element after the function and the response element
    ''' with a ".Response" suffix, and it affects only XML serialization, while the body talks RFC.
    ''' All four parameters are ByRef, including the input table I_T_STATISTIC_INFO, and each
    ''' serializes as an array of "item" elements.
    ''' </summary>
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute(
        "http://tempuri.org/RSBOLAP_BICS_GET_OLAP_STATISTI", RequestNamespace:="urn:sap-com:document:sap:rfc:functions",
        ResponseNamespace:="urn:sap-com:document:sap:rfc:functions",
        requestelementname:="RSBOLAP_BICS_GET_OLAP_STATISTI",
        responseelementname:="RSBOLAP_BICS_GET_OLAP_STATISTI.Response"
        )>
    Public Overridable Sub RSBOLAP_BICS_GET_OLAP_STATISTI(<[System].Xml.Serialization.XmlArrayAttribute("E_T_DATA_MANAGER", IsNullable:=False, Form:=[System].Xml.Schema.XmlSchemaForm.Unqualified)> <[System].Xml.Serialization.XmlArrayItemAttribute("item", IsNullable:=False, Form:=[System].Xml.Schema.XmlSchemaForm.Unqualified)> ByRef E_T_DATA_MANAGER As RSDDSTATDMTable, <[System].Xml.Serialization.XmlArrayAttribute("E_T_MESSAGE", IsNullable:=False, Form:=[System].Xml.Schema.XmlSchemaForm.Unqualified)> <[System].Xml.Serialization.XmlArrayItemAttribute("item", IsNullable:=False, Form:=[System].Xml.Schema.XmlSchemaForm.Unqualified)> ByRef E_T_MESSAGE As BICS_PROV_MESSAGETable, <[System].Xml.Serialization.XmlArrayAttribute("E_T_OLAP", IsNullable:=False, Form:=[System].Xml.Schema.XmlSchemaForm.Unqualified)> <[System].Xml.Serialization.XmlArrayItemAttribute("item", IsNullable:=False, Form:=[System].Xml.Schema.XmlSchemaForm.Unqualified)> ByRef E_T_OLAP As RSSTA_S_STATOLAPTable, <[System].Xml.Serialization.XmlArrayAttribute("I_T_STATISTIC_INFO", IsNullable:=False, Form:=[System].Xml.Schema.XmlSchemaForm.Unqualified)> <[System].Xml.Serialization.XmlArrayItemAttribute("item", IsNullable:=False, Form:=[System].Xml.Schema.XmlSchemaForm.Unqualified)> ByRef I_T_STATISTIC_INFO As RSSTA_S_EVENTINPUTTable)
        ' The function is looked up by its exact remote name, so this string must match the
        ' function on the server. Row data only goes in after this handle exists.
        Dim sapFunction As IRfcFunction = Nco3Support.CreateRfcFunction(mNCoDestination, "RSBOLAP_BICS_GET_OLAP_STATISTI", 0)
        ' If no function could be created, the Sub returns without doing anything. It reports no
        ' status, so the caller sees this only as its ByRef tables left exactly as they were
        ' passed in.
        If (sapFunction Is Nothing = False) Then
            ' Input rows must be copied into the import table before the invoke, or the call goes
            ' out without them. The row type given here, RSSTA_S_EVENTINPUT, is the same type that
            ' RSSTA_S_EVENTINPUTTable.GetElementType returns.
            Nco3Support.FillImportSapTable(sapFunction, "I_T_STATISTIC_INFO", GetType(RSSTA_S_EVENTINPUT), I_T_STATISTIC_INFO)
            ' Exports are read only when the invoke reports True. On False the three output tables
            ' keep whatever the caller passed in.
            If (Nco3Support.InvokeRfcFunction(mNCoDestination, sapFunction, 0, Nothing) = True) Then
                ' Each fill reads a different named export table, so the three fills don't depend
                ' on each other's order. Because the argument is ByRef, the helper may assign a
                ' different table instance to the caller's variable.
                Nco3Support.FillExportSapTable(sapFunction, "E_T_DATA_MANAGER", GetType(RSDDSTATDM), E_T_DATA_MANAGER, True)
                Nco3Support.FillExportSapTable(sapFunction, "E_T_MESSAGE", GetType(BICS_PROV_MESSAGE), E_T_MESSAGE, True)
                Nco3Support.FillExportSapTable(sapFunction, "E_T_OLAP", GetType(RSSTA_S_STATOLAP), E_T_OLAP, True)
            End If
        End If
	End Sub

End Class


''' <summary>
''' One message row returned in E_T_MESSAGE. CONTEXT_ID is its only numeric field and defaults to 0,
''' while the string fields stay Nothing until they are set.
''' </summary>
<System.Serializable()> Public Class BICS_PROV_MESSAGE

    Private _CONTEXT_ID As Int32
    Private _MSGTY As String
    Private _MSGID As String
    Private _MSGNO As String
    Private _MSGV1 As String
    Private _MSGV2 As String
    Private _MSGV3 As String
    Private _MSGV4 As String
    Private _TEXT As String

    Public Sub New()
    End Sub

    ''' <summary>
    ''' The XmlElement name matches the property name, so renaming the property does not change the
    ''' serialized element as long as the attribute string is kept.
    ''' </summary>
    <[System].Xml.Serialization.XmlElement("CONTEXT_ID", Form:=[System].Xml.Schema.XmlSchemaForm.Unqualified)>
    Public Property CONTEXT_ID() As Int32
        Get
            Return _CONTEXT_ID
        End Get
        Set(ByVal Value As Int32)
            _CONTEXT_ID = Value
        End Set
    End Property

    <[System].Xml.Serialization.XmlElement("MSGTY", Form:=[System].Xml.Schema.XmlSchemaForm.Unqualified)>
    Public Property MSGTY() As String
        Get
            Return _MSGTY
        End Get
        Set(ByVal Value As String)
            _MSGTY = Value
        End Set
    End Property

    <[System].Xml.Serialization.XmlElement("MSGID", Form:=[System].Xml.Schema.XmlSchemaForm.Unqualified)>
    Public Property MSGID() As String
        Get
            Return _MSGID
        End Get
        Set(ByVal Value As String)
            _MSGID = Value
        End Set
    End Property

    <[System].Xml.Serialization.XmlElement("MSGNO", Form:=[System].Xml.Schema.XmlSchemaForm.Unqualified)>
    Public Property MSGNO() As String
        Get
            Return _MSGNO
        End Get
        Set(ByVal Value As String)
            _MSGNO = Value
        End Set
    End Property

    <[System].Xml.Serialization.XmlElement("MSGV1", Form:=[System].Xml.Schema.XmlSchemaForm.Unqualified)>
    Public Property MSGV1() As String
        Get
            Return _MSGV1
        End Get
        Set(ByVal Value As String)
            _MSGV1 = Value
        End Set
    End Property

    <[System].Xml.Serialization.XmlElement("MSGV2", Form:=[System].Xml.Schema.XmlSchemaForm.Unqualified)>
    Public Property MSGV2() As String
        Get
            Return _MSGV2
        End Get
        Set(ByVal Value As String)
            _MSGV2 = Value
        End Set
    End Property

    <[System].Xml.Serialization.XmlElement("MSGV3", Form:=[System].Xml.Schema.XmlSchemaForm.Unqualified)>
    Public Property MSGV3() As String
        Get
            Return _MSGV3
        End Get
        Set(ByVal Value As String)
            _MSGV3 = Value
        End Set
    End Property

    <[System].Xml.Serialization.XmlElement("MSGV4", Form:=[System].Xml.Schema.XmlSchemaForm.Unqualified)>
    Public Property MSGV4() As String
        Get
            Return _MSGV4
        End Get
        Set(ByVal Value As String)
            _MSGV4 = Value
        End Set
    End Property

    <[System].Xml.Serialization.XmlElement("TEXT", Form:=[System].Xml.Schema.XmlSchemaForm.Unqualified)>
    Public Property TEXT() As String
        Get
            Return _TEXT
        End Get
        Set(ByVal Value As String)
            _TEXT = Value
        End Set
    End Property

End Class


''' <summary>
''' A typed collection of BICS_PROV_MESSAGE rows. Every member forwards to the base class's List,
''' adding only the cast or parameter type.
''' </summary>
<System.Serializable()>
Public Class BICS_PROV_MESSAGETable
    Inherits BExTable

    Public Sub New()
        MyBase.New()
    End Sub

    ''' <summary>
    ''' Returns the row type for this table. It matches the GetType(BICS_PROV_MESSAGE) passed
    ''' alongside an instance of this table to FillExportSapTable.
    ''' </summary>
    Public Function GetElementType() As Type
        Return GetType(BICS_PROV_MESSAGE)
    End Function

    ''' <summary>
    ''' Hands back a new blank row typed as Object. Its fields hold defaults: 0 for numbers, Nothing
    ''' for strings.
    ''' </summary>
    Public Function CreateNewRow() As Object

        Return New BICS_PROV_MESSAGE()
    End Function

    ''' <summary>
    ''' Overloads hides any base indexer with the same signature. The getter's CType raises
    ''' InvalidCastException if the List holds an element of another type, and an out-of-range index
    ''' fails in the underlying List.
    ''' </summary>
    Default Public Overloads Property Item(ByVal index As Integer) As BICS_PROV_MESSAGE
        Get
            Return CType(MyBase.List(index), BICS_PROV_MESSAGE)
        End Get
        Set(ByVal value As BICS_PROV_MESSAGE)
            MyBase.List(index) = value
        End Set
    End Property

    ''' <summary>
    ''' Returns the position the row was added at. For example, adding to an empty table returns 0.
    ''' </summary>
    Public Function Add(ByVal value As BICS_PROV_MESSAGE) As Integer
        Return MyBase.List.Add(value)
    End Function

    Public Sub Insert(ByVal index As Integer, ByVal value As BICS_PROV_MESSAGE)
        MyBase.List.Insert(index, value)
    End Sub

    ''' <summary>
    ''' None of the row classes override Equals, so lookups match by reference. A separately built
    ''' row with identical field values is not found.
    ''' </summary>
    Public Function IndexOf(ByVal value As BICS_PROV_MESSAGE) As Integer
        Return MyBase.List.IndexOf(value)
    End Function

    Public Function Contains(ByVal value As BICS_PROV_MESSAGE) As Boolean
        Return MyBase.List.Contains(value)
    End Function

    ''' <summary>
    ''' Removes the first element equal to the given row, using the same reference comparison as
    ''' IndexOf.
    ''' </summary>
    Public Sub Remove(ByVal value As BICS_PROV_MESSAGE)
        MyBase.List.Remove(value)
    End Sub

    ''' <summary>
    ''' Copies rows into the array starting at index. The array needs room for every row from that
    ''' position on.
    ''' </summary>
    Public Sub CopyTo(ByVal array As BICS_PROV_MESSAGE(), ByVal index As Integer)
        MyBase.List.CopyTo(array, index)
    End Sub

End Class


''' <summary>
''' One row of the E_T_DATA_MANAGER export. Identifiers and ACCESSCNT are held as String, so
''' ACCESSCNT arrives as text and not as a number, while the TIME* fields are Decimal and DBSEL,
''' DBTRANS and WP_ID are Int32.
''' </summary>
<System.Serializable()> Public Class RSDDSTATDM

    Private _STEPUID As String
    Private _HANDLEID As String
    Private _HANDLETP As String
    Private _DMUID As String
    ''' <summary>
    ''' Kept as String even though other count-like fields on this row use Int32, so code that sums
    ''' it must parse it first.
    ''' </summary>
    Private _ACCESSCNT As String
    Private _INFOPROV As String
    Private _PARTPROV As String
    Private _AGGREGATE As String
    Private _TABLTP As String
    ''' <summary>
    ''' The six TIME* fields use Decimal, so fractional values come through without binary rounding.
    ''' They read 0 until filled.
    ''' </summary>
    Private _TIMEDMPREP As Decimal
    Private _TIMEDMPOST As Decimal
    Private _TIMEREAD As Decimal
    Private _TIMESID As Decimal
    Private _TIMENAVATTR As Decimal
    Private _TIMEHIERARCHY As Decimal
    ''' <summary>
    ''' These three Int32 fields default to 0, which makes an unfilled value indistinguishable from
    ''' a real zero.
    ''' </summary>
    Private _DBSEL As Int32
    Private _DBTRANS As Int32
    Private _WP_ID As Int32

    Public Sub New()
    End Sub

    ''' <summary>
    ''' The XmlElement names repeat the remote field names exactly, so the serialized element names
    ''' don't depend on the property names.
    ''' </summary>
    <[System].Xml.Serialization.XmlElement("STEPUID", Form:=[System].Xml.Schema.XmlSchemaForm.Unqualified)>
    Public Property STEPUID() As String
        Get
            Return _STEPUID
        End Get
        Set(ByVal Value As String)
            _STEPUID = Value
        End Set
    End Property

    <[System].Xml.Serialization.XmlElement("HANDLEID", Form:=[System].Xml.Schema.XmlSchemaForm.Unqualified)>
    Public Property HANDLEID() As String
        Get
            Return _HANDLEID
        End Get
        Set(ByVal Value As String)
            _HANDLEID = Value
        End Set
    End Property

    <[System].Xml.Serialization.XmlElement("HANDLETP", Form:=[System].Xml.Schema.XmlSchemaForm.Unqualified)>
    Public Property HANDLETP() As String
        Get
            Return _HANDLETP
        End Get
        Set(ByVal Value As String)
            _HANDLETP = Value
        End Set
    End Property

    <[System].Xml.Serialization.XmlElement("DMUID", Form:=[System].Xml.Schema.XmlSchemaForm.Unqualified)>
    Public Property DMUID() As String
        Get
            Return _DMUID
        End Get
        Set(ByVal Value As String)
            _DMUID = Value
        End Set
    End Property

    <[System].Xml.Serialization.XmlElement("ACCESSCNT", Form:=[System].Xml.Schema.XmlSchemaForm.Unqualified)>
    Public Property ACCESSCNT() As String
        Get
            Return _ACCESSCNT
        End Get
        Set(ByVal Value As String)
            _ACCESSCNT = Value
        End Set
    End Property

    <[System].Xml.Serialization.XmlElement("INFOPROV", Form:=[System].Xml.Schema.XmlSchemaForm.Unqualified)>
    Public Property INFOPROV() As String
        Get
            Return _INFOPROV
        End Get
        Set(ByVal Value As String)
            _INFOPROV = Value
        End Set
    End Property

    <[System].Xml.Serialization.XmlElement("PARTPROV", Form:=[System].Xml.Schema.XmlSchemaForm.Unqualified)>
    Public Property PARTPROV() As String
        Get
            Return _PARTPROV
        End Get
        Set(ByVal Value As String)
            _PARTPROV = Value
        End Set
    End Property

    <[System].Xml.Serialization.XmlElement("AGGREGATE", Form:=[System].Xml.Schema.XmlSchemaForm.Unqualified)>
    Public Property AGGREGATE() As String
        Get
            Return _AGGREGATE
        End Get
        Set(ByVal Value As String)
            _AGGREGATE = Value
        End Set
    End Property

    <[System].Xml.Serialization.XmlElement("TABLTP", Form:=[System].Xml.Schema.XmlSchemaForm.Unqualified)>
    Public Property TABLTP() As String
        Get
            Return _TABLTP
        End Get
        Set(ByVal Value As String)
            _TABLTP = Value
        End Set
    End Property

    <[System].Xml.Serialization.XmlElement("TIMEDMPREP", Form:=[System].Xml.Schema.XmlSchemaForm.Unqualified)>
    Public Property TIMEDMPREP() As Decimal
        Get
            Return _TIMEDMPREP
        End Get
        Set(ByVal Value As Decimal)
            _TIMEDMPREP = Value
        End Set
    End Property

    <[System].Xml.Serialization.XmlElement("TIMEDMPOST", Form:=[System].Xml.Schema.XmlSchemaForm.Unqualified)>
    Public Property TIMEDMPOST() As Decimal
        Get
            Return _TIMEDMPOST
        End Get
        Set(ByVal Value As Decimal)
            _TIMEDMPOST = Value
        End Set
    End Property

    <[System].Xml.Serialization.XmlElement("TIMEREAD", Form:=[System].Xml.Schema.XmlSchemaForm.Unqualified)>
    Public Property TIMEREAD() As Decimal
        Get
            Return _TIMEREAD
        End Get
        Set(ByVal Value As Decimal)
            _TIMEREAD = Value
        End Set
    End Property

    <[System].Xml.Serialization.XmlElement("TIMESID", Form:=[System].Xml.Schema.XmlSchemaForm.Unqualified)>
    Public Property TIMESID() As Decimal
        Get
            Return _TIMESID
        End Get
        Set(ByVal Value As Decimal)
            _TIMESID = Value
        End Set
    End Property

    <[System].Xml.Serialization.XmlElement("TIMENAVATTR", Form:=[System].Xml.Schema.XmlSchemaForm.Unqualified)>
    Public Property TIMENAVATTR() As Decimal
        Get
            Return _TIMENAVATTR
        End Get
        Set(ByVal Value As Decimal)
            _TIMENAVATTR = Value
        End Set
    End Property

    <[System].Xml.Serialization.XmlElement("TIMEHIERARCHY", Form:=[System].Xml.Schema.XmlSchemaForm.Unqualified)>
    Public Property TIMEHIERARCHY() As Decimal
        Get
            Return _TIMEHIERARCHY
        End Get
        Set(ByVal Value As Decimal)
            _TIMEHIERARCHY = Value
        End Set
    End Property

    <[System].Xml.Serialization.XmlElement("DBSEL", Form:=[System].Xml.Schema.XmlSchemaForm.Unqualified)>
    Public Property DBSEL() As Int32
        Get
            Return _DBSEL
        End Get
        Set(ByVal Value As Int32)
            _DBSEL = Value
        End Set
    End Property

    <[System].Xml.Serialization.XmlElement("DBTRANS", Form:=[System].Xml.Schema.XmlSchemaForm.Unqualified)>
    Public Property DBTRANS() As Int32
        Get
            Return _DBTRANS
        End Get
        Set(ByVal Value As Int32)
            _DBTRANS = Value
        End Set
    End Property

    <[System].Xml.Serialization.XmlElement("WP_ID", Form:=[System].Xml.Schema.XmlSchemaForm.Unqualified)>
    Public Property WP_ID() As Int32
        Get
            Return _WP_ID
        End Get
        Set(ByVal Value As Int32)
            _WP_ID = Value
        End Set
    End Property

End Class


''' <summary>
''' A typed list of RSDDSTATDM rows, built the same way as the message table. Its element type
''' matches the GetType(RSDDSTATDM) passed with it when E_T_DATA_MANAGER is filled.
''' </summary>
<System.Serializable()>
Public Class RSDDSTATDMTable
    Inherits BExTable

    Public Sub New()
        MyBase.New()
    End Sub

    ''' <summary>
    ''' Returns the row type, kept in step with the type argument used for this table's export fill.
    ''' </summary>
    Public Function GetElementType() As Type
        Return GetType(RSDDSTATDM)
    End Function

    Public Function CreateNewRow() As Object

        Return New RSDDSTATDM()
    End Function

    ''' <summary>
    ''' Casts on read, so an element of another type stored through the base List surfaces as
    ''' InvalidCastException here.
    ''' </summary>
    Default Public Overloads Property Item(ByVal index As Integer) As RSDDSTATDM
        Get
            Return CType(MyBase.List(index), RSDDSTATDM)
        End Get
        Set(ByVal value As RSDDSTATDM)
            MyBase.List(index) = value
        End Set
    End Property

    ''' <summary>
    ''' Returns the new row's index.
    ''' </summary>
    Public Function Add(ByVal value As RSDDSTATDM) As Integer
        Return MyBase.List.Add(value)
    End Function

    Public Sub Insert(ByVal index As Integer, ByVal value As RSDDSTATDM)
        MyBase.List.Insert(index, value)
    End Sub

    Public Function IndexOf(ByVal value As RSDDSTATDM) As Integer
        Return MyBase.List.IndexOf(value)
    End Function

    Public Function Contains(ByVal value As RSDDSTATDM) As Boolean
        Return MyBase.List.Contains(value)
    End Function

    Public Sub Remove(ByVal value As RSDDSTATDM)
        MyBase.List.Remove(value)
    End Sub

    Public Sub CopyTo(ByVal array As RSDDSTATDM(), ByVal index As Integer)
        MyBase.List.CopyTo(array, index)
    End Sub

End Class


''' <summary>
''' One input row for I_T_STATISTIC_INFO, the only table the method sends. EVTIME and EVCOUNT are
''' Decimal and the other four fields are String.
''' </summary>
<System.Serializable()> Public Class RSSTA_S_EVENTINPUT

    Private _EVENTID As String
    Private _HANDLEID As String
    Private _HANDLETP As String
    Private _OBJNAME As String
    ''' <summary>
    ''' Both numeric fields read 0 when not set, and that 0 is copied into the import table as is.
    ''' </summary>
    Private _EVTIME As Decimal
    Private _EVCOUNT As Decimal

    Public Sub New()
    End Sub

    <[System].Xml.Serialization.XmlElement("EVENTID", Form:=[System].Xml.Schema.XmlSchemaForm.Unqualified)>
    Public Property EVENTID() As String
        Get
            Return _EVENTID
        End Get
        Set(ByVal Value As String)
            _EVENTID = Value
        End Set
    End Property

    <[System].Xml.Serialization.XmlElement("HANDLEID", Form:=[System].Xml.Schema.XmlSchemaForm.Unqualified)>
    Public Property HANDLEID() As String
        Get
            Return _HANDLEID
        End Get
        Set(ByVal Value As String)
            _HANDLEID = Value
        End Set
    End Property

    <[System].Xml.Serialization.XmlElement("HANDLETP", Form:=[System].Xml.Schema.XmlSchemaForm.Unqualified)>
    Public Property HANDLETP() As String
        Get
            Return _HANDLETP
        End Get
        Set(ByVal Value As String)
            _HANDLETP = Value
        End Set
    End Property

    <[System].Xml.Serialization.XmlElement("OBJNAME", Form:=[System].Xml.Schema.XmlSchemaForm.Unqualified)>
    Public Property OBJNAME() As String
        Get
            Return _OBJNAME
        End Get
        Set(ByVal Value As String)
            _OBJNAME = Value
        End Set
    End Property

    <[System].Xml.Serialization.XmlElement("EVTIME", Form:=[System].Xml.Schema.XmlSchemaForm.Unqualified)>
    Public Property EVTIME() As Decimal
        Get
            Return _EVTIME
        End Get
        Set(ByVal Value As Decimal)
            _EVTIME = Value
        End Set
    End Property

    <[System].Xml.Serialization.XmlElement("EVCOUNT", Form:=[System].Xml.Schema.XmlSchemaForm.Unqualified)>
    Public Property EVCOUNT() As Decimal
        Get
            Return _EVCOUNT
        End Get
        Set(ByVal Value As Decimal)
            _EVCOUNT = Value
        End Set
    End Property

End Class


''' <summary>
''' A typed list of RSSTA_S_EVENTINPUT rows. The caller fills it before the call, and the method
''' passes it to FillImportSapTable together with this row type.
''' </summary>
<System.Serializable()>
Public Class RSSTA_S_EVENTINPUTTable
    Inherits BExTable

    Public Sub New()
        MyBase.New()
    End Sub

    ''' <summary>
    ''' Returns the row type, matching the GetType(RSSTA_S_EVENTINPUT) used with this table on the
    ''' import fill.
    ''' </summary>
    Public Function GetElementType() As Type
        Return GetType(RSSTA_S_EVENTINPUT)
    End Function

    Public Function CreateNewRow() As Object

        Return New RSSTA_S_EVENTINPUT()
    End Function

    Default Public Overloads Property Item(ByVal index As Integer) As RSSTA_S_EVENTINPUT
        Get
            Return CType(MyBase.List(index), RSSTA_S_EVENTINPUT)
        End Get
        Set(ByVal value As RSSTA_S_EVENTINPUT)
            MyBase.List(index) = value
        End Set
    End Property

    ''' <summary>
    ''' Returns the index of the appended row, so rows reach the import table in the order they are
    ''' added.
    ''' </summary>
    Public Function Add(ByVal value As RSSTA_S_EVENTINPUT) As Integer
        Return MyBase.List.Add(value)
    End Function

    Public Sub Insert(ByVal index As Integer, ByVal value As RSSTA_S_EVENTINPUT)
        MyBase.List.Insert(index, value)
    End Sub

    Public Function IndexOf(ByVal value As RSSTA_S_EVENTINPUT) As Integer
        Return MyBase.List.IndexOf(value)
    End Function

    Public Function Contains(ByVal value As RSSTA_S_EVENTINPUT) As Boolean
        Return MyBase.List.Contains(value)
    End Function

    Public Sub Remove(ByVal value As RSSTA_S_EVENTINPUT)
        MyBase.List.Remove(value)
    End Sub

    Public Sub CopyTo(ByVal array As RSSTA_S_EVENTINPUT(), ByVal index As Integer)
        MyBase.List.CopyTo(array, index)
    End Sub

End Class


''' <summary>
''' One row of the E_T_OLAP export. STEPCNT is a String, STARTTIME, EVTIME and EVCOUNT are Decimal,
''' and EVENTIDCNT is the only Int32.
''' </summary>
<System.Serializable()> Public Class RSSTA_S_STATOLAP

    Private _SESSIONUID As String
    Private _STEPUID As String
    Private _STEPTP As String
    ''' <summary>
    ''' Held as text despite the count-like name, unlike EVENTIDCNT, which is numeric.
    ''' </summary>
    Private _STEPCNT As String
    Private _UNAME As String
    Private _STARTTIME As Decimal
    Private _HANDLEID As String
    Private _HANDLETP As String
    Private _INFOPROV As String
    Private _OBJNAME As String
    Private _STATLEVEL As String
    Private _EVENTID As String
    Private _TXTSH As String
    Private _EVTIME As Decimal
    Private _EVCOUNT As Decimal
    ''' <summary>
    ''' Int32, so it reads 0 both when the row wasn't filled and when the value really is zero.
    ''' </summary>
    Private _EVENTIDCNT As Int32

    Public Sub New()
    End Sub

    <[System].Xml.Serialization.XmlElement("SESSIONUID", Form:=[System].Xml.Schema.XmlSchemaForm.Unqualified)>
    Public Property SESSIONUID() As String
        Get
            Return _SESSIONUID
        End Get
        Set(ByVal Value As String)
            _SESSIONUID = Value
        End Set
    End Property

    <[System].Xml.Serialization.XmlElement("STEPUID", Form:=[System].Xml.Schema.XmlSchemaForm.Unqualified)>
    Public Property STEPUID() As String
        Get
            Return _STEPUID
        End Get
        Set(ByVal Value As String)
            _STEPUID = Value
        End Set
    End Property

    <[System].Xml.Serialization.XmlElement("STEPTP", Form:=[System].Xml.Schema.XmlSchemaForm.Unqualified)>
    Public Property STEPTP() As String
        Get
            Return _STEPTP
        End Get
        Set(ByVal Value As String)
            _STEPTP = Value
        End Set
    End Property

    <[System].Xml.Serialization.XmlElement("STEPCNT", Form:=[System].Xml.Schema.XmlSchemaForm.Unqualified)>
    Public Property STEPCNT() As String
        Get
            Return _STEPCNT
        End Get
        Set(ByVal Value As String)
            _STEPCNT = Value
        End Set
    End Property

    <[System].Xml.Serialization.XmlElement("UNAME", Form:=[System].Xml.Schema.XmlSchemaForm.Unqualified)>
    Public Property UNAME() As String
        Get
            Return _UNAME
        End Get
        Set(ByVal Value As String)
            _UNAME = Value
        End Set
    End Property

    <[System].Xml.Serialization.XmlElement("STARTTIME", Form:=[System].Xml.Schema.XmlSchemaForm.Unqualified)>
    Public Property STARTTIME() As Decimal
        Get
            Return _STARTTIME
        End Get
        Set(ByVal Value As Decimal)
            _STARTTIME = Value
        End Set
    End Property

    <[System].Xml.Serialization.XmlElement("HANDLEID", Form:=[System].Xml.Schema.XmlSchemaForm.Unqualified)>
    Public Property HANDLEID() As String
        Get
            Return _HANDLEID
        End Get
        Set(ByVal Value As String)
            _HANDLEID = Value
        End Set
    End Property

    <[System].Xml.Serialization.XmlElement("HANDLETP", Form:=[System].Xml.Schema.XmlSchemaForm.Unqualified)>
    Public Property HANDLETP() As String
        Get
            Return _HANDLETP
        End Get
        Set(ByVal Value As String)
            _HANDLETP = Value
        End Set
    End Property

    <[System].Xml.Serialization.XmlElement("INFOPROV", Form:=[System].Xml.Schema.XmlSchemaForm.Unqualified)>
    Public Property INFOPROV() As String
        Get
            Return _INFOPROV
        End Get
        Set(ByVal Value As String)
            _INFOPROV = Value
        End Set
    End Property

    <[System].Xml.Serialization.XmlElement("OBJNAME", Form:=[System].Xml.Schema.XmlSchemaForm.Unqualified)>
    Public Property OBJNAME() As String
        Get
            Return _OBJNAME
        End Get
        Set(ByVal Value As String)
            _OBJNAME = Value
        End Set
    End Property

    <[System].Xml.Serialization.XmlElement("STATLEVEL", Form:=[System].Xml.Schema.XmlSchemaForm.Unqualified)>
    Public Property STATLEVEL() As String
        Get
            Return _STATLEVEL
        End Get
        Set(ByVal Value As String)
            _STATLEVEL = Value
        End Set
    End Property

    <[System].Xml.Serialization.XmlElement("EVENTID", Form:=[System].Xml.Schema.XmlSchemaForm.Unqualified)>
    Public Property EVENTID() As String
        Get
            Return _EVENTID
        End Get
        Set(ByVal Value As String)
            _EVENTID = Value
        End Set
    End Property

    <[System].Xml.Serialization.XmlElement("TXTSH", Form:=[System].Xml.Schema.XmlSchemaForm.Unqualified)>
    Public Property TXTSH() As String
        Get
            Return _TXTSH
        End Get
        Set(ByVal Value As String)
            _TXTSH = Value
        End Set
    End Property

    <[System].Xml.Serialization.XmlElement("EVTIME", Form:=[System].Xml.Schema.XmlSchemaForm.Unqualified)>
    Public Property EVTIME() As Decimal
        Get
            Return _EVTIME
        End Get
        Set(ByVal Value As Decimal)
            _EVTIME = Value
        End Set
    End Property

    <[System].Xml.Serialization.XmlElement("EVCOUNT", Form:=[System].Xml.Schema.XmlSchemaForm.Unqualified)>
    Public Property EVCOUNT() As Decimal
        Get
            Return _EVCOUNT
        End Get
        Set(ByVal Value As Decimal)
            _EVCOUNT = Value
        End Set
    End Property

    <[System].Xml.Serialization.XmlElement("EVENTIDCNT", Form:=[System].Xml.Schema.XmlSchemaForm.Unqualified)>
    Public Property EVENTIDCNT() As Int32
        Get
            Return _EVENTIDCNT
        End Get
        Set(ByVal Value As Int32)
            _EVENTIDCNT = Value
        End Set
    End Property

End Class


''' <summary>
''' A typed list of RSSTA_S_STATOLAP rows, filled from E_T_OLAP after a successful invoke.
''' </summary>
<System.Serializable()>
Public Class RSSTA_S_STATOLAPTable
    Inherits BExTable

    Public Sub New()
        MyBase.New()
    End Sub

    ''' <summary>
    ''' Returns the row type, which matches the GetType(RSSTA_S_STATOLAP) passed with this table to
    ''' FillExportSapTable.
    ''' </summary>
    Public Function GetElementType() As Type
        Return GetType(RSSTA_S_STATOLAP)
    End Function

    Public Function CreateNewRow() As Object

        Return New RSSTA_S_STATOLAP()
    End Function

    ''' <summary>
    ''' The getter casts each element, so only rows of this type read back without an exception.
    ''' </summary>
    Default Public Overloads Property Item(ByVal index As Integer) As RSSTA_S_STATOLAP
        Get
            Return CType(MyBase.List(index), RSSTA_S_STATOLAP)
        End Get
        Set(ByVal value As RSSTA_S_STATOLAP)
            MyBase.List(index) = value
        End Set
    End Property

    Public Function Add(ByVal value As RSSTA_S_STATOLAP) As Integer
        Return MyBase.List.Add(value)
    End Function

    Public Sub Insert(ByVal index As Integer, ByVal value As RSSTA_S_STATOLAP)
        MyBase.List.Insert(index, value)
    End Sub

    Public Function IndexOf(ByVal value As RSSTA_S_STATOLAP) As Integer
        Return MyBase.List.IndexOf(value)
    End Function

    Public Function Contains(ByVal value As RSSTA_S_STATOLAP) As Boolean
        Return MyBase.List.Contains(value)
    End Function

    Public Sub Remove(ByVal value As RSSTA_S_STATOLAP)
        MyBase.List.Remove(value)
    End Sub

    ''' <summary>
    ''' The target array must hold every row from index onward, or the underlying List's copy fails.
    ''' </summary>
    Public Sub CopyTo(ByVal array As RSSTA_S_STATOLAP(), ByVal index As Integer)
        MyBase.List.CopyTo(array, index)
    End Sub

End Class


End Namespace
