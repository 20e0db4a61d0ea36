' Wraps the remote function BICS_CONS_GET_VIEW_DEFINITION, called through the SAP .NET Connector.
' After NCoDestination is set, the method sets one scalar import and fills two import tables from
' the caller's tables, then invokes the function. Only on success does it read back a byte array,
' three string values and a message table into the caller's ByRef variables. The message row class
' is a plain property bag named like the remote fields.
Option Strict Off
Option Explicit On

Imports System
Imports System.Web.Services
Imports System.Web.Services.Protocols
Imports System.Xml.Serialization
Imports SAP.Middleware.Connector


Namespace com.sap.bi.et.Communication.RSBOLAP_BICS_CONSUMER
<System.Serializable()>
<System.Web.Services.WebServiceBinding(Name:="dummy.Binding", Namespace:="urn:sap-com:document:sap:rfc:functions")>
Public Class BExGeneratedRSBOLAP_BICS_CONSUMER 

    ''' <summary>
    ''' Used for both creating and invoking the function. It is Nothing until assigned, so it must
    ''' be set before every call.
    ''' </summary>
    Private mNCoDestination As RfcDestination

    Public Property NCoDestination() As RfcDestination
        Get
            Return mNCoDestination
        End Get
        Set(ByVal Value As RfcDestination)
            mNCoDestination = Value
        End Set
    End Property

    Public Sub New()
    End Sub

    ''' <summary>
    ''' I_APPLY_SAMPLE_VARIABLE_VALUES is the only ByVal parameter. Every other argument, including
    ''' the two input tables, is ByRef, and the outputs change only after a successful invoke.
    ''' </summary>
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute(
        "http://tempuri.org/BICS_CONS_GET_VIEW_DEFINITION", RequestNamespace:="urn:sap-com:document:sap:rfc:functions",
        ResponseNamespace:="urn:sap-com:document:sap:rfc:functions",
        requestelementname:="BICS_CONS_GET_VIEW_DEFINITION",
        responseelementname:="BICS_CONS_GET_VIEW_DEFINITION.Response"
        )>
    Public Overridable Sub BICS_CONS_GET_VIEW_DEFINITION(<[System].Xml.Serialization.XmlElementAttribute("I_APPLY_SAMPLE_VARIABLE_VALUES", IsNullable:=False, Form:=[System].Xml.Schema.XmlSchemaForm.Unqualified)> I_APPLY_SAMPLE_VARIABLE_VALUES As String, <[System].Xml.Serialization.XmlElementAttribute("E_DEFINITION", IsNullable:=False, Form:=[System].Xml.Schema.XmlSchemaForm.Unqualified)> ByRef E_DEFINITION() As Byte, <[System].Xml.Serialization.XmlElementAttribute("E_HAS_INPUT_VARIABLES", IsNullable:=False, Form:=[System].Xml.Schema.XmlSchemaForm.Unqualified)> ByRef E_HAS_INPUT_VARIABLES As String, <[System].Xml.Serialization.XmlElementAttribute("E_MAX_MESSAGE_TYPE", IsNullable:=False, Form:=[System].Xml.Schema.XmlSchemaForm.Unqualified)> ByRef E_MAX_MESSAGE_TYPE As String, <[System].Xml.Serialization.XmlElementAttribute("E_REQUIRES_VARIABLE_INPUT", IsNullable:=False, Form:=[System].Xml.Schema.XmlSchemaForm.Unqualified)> ByRef E_REQUIRES_VARIABLE_INPUT As String, <[System].Xml.Serialization.XmlArrayAttribute("E_T_MESSAGE", IsNullable:=False, Form:=[System].Xml.Schema.XmlSchemaForm.Unqualified)> <[System].Xml.Serialization.XmlArrayItemAttribute("item", IsNullable:=False, Form:=[System].Xml.Schema.XmlSchemaForm.Unqualified)> ByRef E_T_MESSAGE As BICS_PROV_MESSAGETable, <[System].Xml.Serialization.XmlArrayAttribute("I_T_SERVICE_DESC_PROPERTIES", IsNullable:=False, Form:=[System].Xml.Schema.XmlSchemaForm.Unqualified)> <[System].Xml.Serialization.XmlArrayItemAttribute("item", IsNullable:=False, Form:=[System].Xml.Schema.XmlSchemaForm.Unqualified)> ByRef I_T_SERVICE_DESC_PROPERTIES As RSBOLAP_S_NAME_VALUETable, <[System].Xml.Serialization.XmlArrayAttribute("I_T_STATISTIC_INFO", IsNullable:=False, Form:=[System].Xml.Schema.XmlSchemaForm.Unqualified)> <[System].Xml.Serialization.XmlArrayItemAttribute("item", IsNullable:=False, Form:=[System].Xml.Schema.XmlSchemaForm.Unqualified)> ByRef I_T_STATISTIC_INFO As RSSTA_S_EVENTINPUTTable)
        Dim sapFunction As IRfcFunction = Nco3Support.CreateRfcFunction(mNCoDestination, "BICS_CONS_GET_VIEW_DEFINITION", 0)
        ' When no function is created, the Sub returns without a status. The caller can tell only
        ' because E_DEFINITION and the other outputs keep their incoming values.
        If (sapFunction Is Nothing = False) Then
            ' The scalar import is set directly on the function handle, and the two tables go
            ' through the helper. All three must be in place before the invoke sends them.
            sapFunction.SetValue("I_APPLY_SAMPLE_VARIABLE_VALUES", I_APPLY_SAMPLE_VARIABLE_VALUES)
            Nco3Support.FillImportSapTable(sapFunction, "I_T_SERVICE_DESC_PROPERTIES", GetType(RSBOLAP_S_NAME_VALUE), I_T_SERVICE_DESC_PROPERTIES)
            ' Uses the same row type, RSSTA_S_EVENTINPUT, as the statistics wrapper's input table.
            Nco3Support.FillImportSapTable(sapFunction, "I_T_STATISTIC_INFO", GetType(RSSTA_S_EVENTINPUT), I_T_STATISTIC_INFO)
            ' If this returns anything but True, none of the five outputs is touched.
            If (Nco3Support.InvokeRfcFunction(mNCoDestination, sapFunction, 0, Nothing) = True) Then
                ' The definition comes back as raw bytes and is not converted to text here.
                E_DEFINITION = Nco3Support.GetExportParameterAsByteArray(sapFunction, "E_DEFINITION")
                ' These three flags and the message type arrive as strings, so any test on them
                ' compares text.
                E_HAS_INPUT_VARIABLES = Nco3Support.GetExportParameter(sapFunction, "E_HAS_INPUT_VARIABLES")
                E_MAX_MESSAGE_TYPE = Nco3Support.GetExportParameter(sapFunction, "E_MAX_MESSAGE_TYPE")
                E_REQUIRES_VARIABLE_INPUT = Nco3Support.GetExportParameter(sapFunction, "E_REQUIRES_VARIABLE_INPUT")
                ' Read last, and only on success. The ByRef parameter lets the helper hand back a
                ' different table instance.
                Nco3Support.FillExportSapTable(sapFunction, "E_T_MESSAGE", GetType(BICS_PROV_MESSAGE), E_T_MESSAGE, True)
            End If
        End If
	End Sub

End Class


''' <summary>
''' The RSBOLAP_BICS namespace declares a class with the same name and fields. Because the two live
''' in different namespaces they are distinct types, and a row of one can't be stored where the
''' other is expected.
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
    ''' CONTEXT_ID is the one Int32 field and defaults to 0. The remaining fields are strings that
    ''' stay Nothing until set.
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


End Namespace
