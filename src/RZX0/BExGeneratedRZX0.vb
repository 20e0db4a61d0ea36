Option Strict Off
Option Explicit On

Imports System.Web.Services
Imports System.Web.Services.Protocols
Imports System.Xml.Serialization
Imports SAP.Middleware.Connector
Imports com.sap.bi.et.Nco3Supporter

Namespace com.sap.bi.et.Communication.RZX0
<Serializable()>
Partial Public Class BExGeneratedRZX0

    ''' <summary>
    ''' The destination every method in this class calls through. The getter and setter read and
    ''' write the backing field directly, so a new value affects only calls made after it is
    ''' assigned.
    ''' </summary>
    Public Property NCoDestination As RfcDestination
        Get
            Return mNCoDestination
        End Get
        Set
            mNCoDestination = value
        End Set
    End Property

    ''' <summary>
    ''' Does not assign a destination itself, so callers set NCoDestination after construction and
    ''' before invoking any method.
    ''' </summary>
    Public Sub New()
        MyBase.New()
    End Sub

    ''' <summary>
    ''' Maps the method to a document-style SOAP operation. The request element is named after the
    ''' function, and the response element adds ".Response"; both sit in the rfc functions
    ''' namespace. Parameter attributes make the elements unqualified and non-nullable, and
    ''' serialize output tables as arrays of "item" elements. The method body itself calls over RFC
    ''' through the destination.
    ''' </summary>
    <Protocols.SoapDocumentMethodAttribute("http://tempuri.org/RSZ_X_ATTRIBUTES_GET", RequestNamespace:="urn:sap-com:document:sap:rfc:functions", RequestElementName:="RSZ_X_ATTRIBUTES_GET", ResponseNamespace:="urn:sap-com:document:sap:rfc:functions", ResponseElementName:="RSZ_X_ATTRIBUTES_GET.Response")>
    Public Overloads Overridable Sub RSZ_X_ATTRIBUTES_GET(<System.Xml.Serialization.XmlElementAttribute(IsNullable:=False, Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)> ByVal I_CHABASNM As String, <System.Xml.Serialization.XmlElementAttribute(IsNullable:=False, Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)> ByVal I_INFOCUBE As String, <System.Xml.Serialization.XmlElementAttribute(IsNullable:=False, Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)> ByVal I_SKIP_AUTHORITY As String, <System.Xml.Serialization.XmlElementAttribute(IsNullable:=False, Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)> ByRef E_SUBRC As Integer, <Xml.Serialization.XmlArrayAttribute(IsNullable:=False, Form:=System.Xml.Schema.XmlSchemaForm.Unqualified), Xml.Serialization.XmlArrayItemAttribute("item", IsNullable:=False, Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)> ByRef E_T_ATTRIBUTES As RSZ_X_ATTRIBUTESTable)

        Dim HANFunc As IRfcFunction

        ' Looks up the function by name on the destination. If this returns Nothing, the rest of
        ' the method is skipped, and the outputs keep whatever values they had on entry, apart
        ' from anything the helper did with E_SUBRC.
        HANFunc = Nco3Support.CreateRfcFunction(mNCoDestination, "RSZ_X_ATTRIBUTES_GET", E_SUBRC)

        If HANFunc IsNot Nothing Then

            ' SetValue finds each parameter by name in the function's metadata, so these strings
            ' must match the module's import parameter names exactly.
            HANFunc.SetValue("I_CHABASNM", I_CHABASNM)
            HANFunc.SetValue("I_INFOCUBE", I_INFOCUBE)
            HANFunc.SetValue("I_SKIP_AUTHORITY", I_SKIP_AUTHORITY)

            ' The Boolean result decides whether any results are read. When it is False, neither
            ' the status export nor E_T_ATTRIBUTES is taken from the function.
            If Nco3Support.InvokeRfcFunction(mNCoDestination, HANFunc, E_SUBRC, Nothing) Then

                ' A nonzero code already in E_SUBRC takes priority over the remote export. For
                ' example, if E_SUBRC is 4 here, it stays 4 and the export is not read. If it is 0
                ' and the function exports 8, the caller receives 8.
                If E_SUBRC = 0 Then
                    E_SUBRC = Nco3Support.GetExportParameter(HANFunc, "E_SUBRC")
                End If

                ' Filled whenever invocation succeeded, even if E_SUBRC ended up nonzero, so
                ' callers should check the status before relying on the rows. Each row is built as
                ' RSZ_X_ATTRIBUTES.
                Nco3Support.FillExportSapTable(HANFunc, "E_T_ATTRIBUTES", GetType(RSZ_X_ATTRIBUTES), E_T_ATTRIBUTES, True)


            End If

        End If

    End Sub


    ''' <summary>
    ''' Same SOAP mapping pattern as the other methods. I_T_PARAMS is declared ByRef, but the method
    ''' only reads it, as the input table for the function.
    ''' </summary>
    <Protocols.SoapDocumentMethodAttribute("http://tempuri.org/RSZ_X_BDN_LAUNCH", RequestNamespace:="urn:sap-com:document:sap:rfc:functions", RequestElementName:="RSZ_X_BDN_LAUNCH", ResponseNamespace:="urn:sap-com:document:sap:rfc:functions", ResponseElementName:="RSZ_X_BDN_LAUNCH.Response")>
    Public Overloads Overridable Sub RSZ_X_BDN_LAUNCH(<System.Xml.Serialization.XmlElementAttribute(IsNullable:=False, Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)> ByRef E_SUBRC As Integer, <Xml.Serialization.XmlArrayAttribute(IsNullable:=False, Form:=System.Xml.Schema.XmlSchemaForm.Unqualified), Xml.Serialization.XmlArrayItemAttribute("item", IsNullable:=False, Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)> ByRef E_T_PARAMS As RSZX_EPAR_BDN_LAUNCHTable, <Xml.Serialization.XmlArrayAttribute(IsNullable:=False, Form:=System.Xml.Schema.XmlSchemaForm.Unqualified), Xml.Serialization.XmlArrayItemAttribute("item", IsNullable:=False, Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)> ByRef I_T_PARAMS As RSZX_IPAR_BDN_LAUNCHTable)

        Dim HANFunc As IRfcFunction

        HANFunc = Nco3Support.CreateRfcFunction(mNCoDestination, "RSZ_X_BDN_LAUNCH", E_SUBRC)

        If HANFunc IsNot Nothing Then

            ' Copies the caller's rows, typed RSZX_IPAR_BDN_LAUNCH, into the function's I_T_PARAMS
            ' table. This has to happen before InvokeRfcFunction, because the call sends whatever
            ' the function holds at that moment.
            Nco3Support.FillImportSapTable(HANFunc, "I_T_PARAMS", GetType(RSZX_IPAR_BDN_LAUNCH), I_T_PARAMS)

            ' When this returns False, E_T_PARAMS is left as the caller passed it.
            If Nco3Support.InvokeRfcFunction(mNCoDestination, HANFunc, E_SUBRC, Nothing) Then

                If E_SUBRC = 0 Then
                    ' Same priority rule: the remote status replaces E_SUBRC only while no earlier
                    ' nonzero code is present.
                    E_SUBRC = Nco3Support.GetExportParameter(HANFunc, "E_SUBRC")
                End If

                ' Populated from the function's E_T_PARAMS after every successful invocation,
                ' regardless of E_SUBRC, with rows typed as RSZX_EPAR_BDN_LAUNCH.
                Nco3Support.FillExportSapTable(HANFunc, "E_T_PARAMS", GetType(RSZX_EPAR_BDN_LAUNCH), E_T_PARAMS, True)

            End If

        End If

    End Sub

    ''' <summary>
    ''' The function returns nothing but a status code. E_SUBRC is therefore the only outcome the
    ''' caller gets, and a failed creation or invocation has to show up there as well.
    ''' </summary>
    <Protocols.SoapDocumentMethodAttribute("http://tempuri.org/RSZ_X_COMPONENT_AUTHTY_CHECK", RequestNamespace:="urn:sap-com:document:sap:rfc:functions", RequestElementName:="RSZ_X_COMPONENT_AUTHTY_CHECK", ResponseNamespace:="urn:sap-com:document:sap:rfc:functions", ResponseElementName:="RSZ_X_COMPONENT_AUTHTY_CHECK.Response")>
    Public Overloads Overridable Sub RSZ_X_COMPONENT_AUTHTY_CHECK(<System.Xml.Serialization.XmlElementAttribute(IsNullable:=False, Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)> ByVal I_ACTVT As String, <System.Xml.Serialization.XmlElementAttribute(IsNullable:=False, Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)> ByVal I_COMPID As String, <System.Xml.Serialization.XmlElementAttribute(IsNullable:=False, Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)> ByVal I_COMPTYPE As String, <System.Xml.Serialization.XmlElementAttribute(IsNullable:=False, Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)> ByVal I_COMPUID As String, <System.Xml.Serialization.XmlElementAttribute(IsNullable:=False, Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)> ByVal I_GENUNIID As String, <System.Xml.Serialization.XmlElementAttribute(IsNullable:=False, Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)> ByVal I_INFOCUBE As String, <System.Xml.Serialization.XmlElementAttribute(IsNullable:=False, Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)> ByRef E_SUBRC As Integer)

        Dim HANFunc As IRfcFunction

        HANFunc = Nco3Support.CreateRfcFunction(mNCoDestination, "RSZ_X_COMPONENT_AUTHTY_CHECK", E_SUBRC)

        If HANFunc IsNot Nothing Then

            ' Six scalar inputs are set by name. All of them are applied before the single
            ' invocation, so their order does not matter.
            HANFunc.SetValue("I_ACTVT", I_ACTVT)
            HANFunc.SetValue("I_COMPID", I_COMPID)
            HANFunc.SetValue("I_COMPTYPE", I_COMPTYPE)
            HANFunc.SetValue("I_COMPUID", I_COMPUID)
            HANFunc.SetValue("I_GENUNIID", I_GENUNIID)
            HANFunc.SetValue("I_INFOCUBE", I_INFOCUBE)

            If Nco3Support.InvokeRfcFunction(mNCoDestination, HANFunc, E_SUBRC, Nothing) Then

                If E_SUBRC = 0 Then
                    ' This is the only export read in this method, and it is read only while
                    ' E_SUBRC is still zero.
                    E_SUBRC = Nco3Support.GetExportParameter(HANFunc, "E_SUBRC")
                End If

            End If

        End If

    End Sub

    ''' <summary>
    ''' Sends five scalar flags and identifiers to the delete function and returns only a status
    ''' code.
    ''' </summary>
    <Protocols.SoapDocumentMethodAttribute("http://tempuri.org/RSZ_X_COMPONENT_DELETE", RequestNamespace:="urn:sap-com:document:sap:rfc:functions", RequestElementName:="RSZ_X_COMPONENT_DELETE", ResponseNamespace:="urn:sap-com:document:sap:rfc:functions", ResponseElementName:="RSZ_X_COMPONENT_DELETE.Response")>
    Public Overloads Overridable Sub RSZ_X_COMPONENT_DELETE(<System.Xml.Serialization.XmlElementAttribute(IsNullable:=False, Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)> ByVal I_COMPUID As String, <System.Xml.Serialization.XmlElementAttribute(IsNullable:=False, Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)> ByVal I_DELETE_VARIABLES As String, <System.Xml.Serialization.XmlElementAttribute(IsNullable:=False, Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)> ByVal I_ENQMODE As String, <System.Xml.Serialization.XmlElementAttribute(IsNullable:=False, Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)> ByVal I_NO_TRANSPORT As String, <System.Xml.Serialization.XmlElementAttribute(IsNullable:=False, Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)> ByVal I_OBJVERS As String, <System.Xml.Serialization.XmlElementAttribute(IsNullable:=False, Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)> ByRef E_SUBRC As Integer)

        Dim HANFunc As IRfcFunction

        HANFunc = Nco3Support.CreateRfcFunction(mNCoDestination, "RSZ_X_COMPONENT_DELETE", E_SUBRC)

        If HANFunc IsNot Nothing Then

            HANFunc.SetValue("I_COMPUID", I_COMPUID)
            HANFunc.SetValue("I_DELETE_VARIABLES", I_DELETE_VARIABLES)
            HANFunc.SetValue("I_ENQMODE", I_ENQMODE)
            HANFunc.SetValue("I_OBJVERS", I_OBJVERS)

            ' Set after the other inputs. The position has no effect, because the function is sent
            ' only when InvokeRfcFunction runs.
            HANFunc.SetValue("I_NO_TRANSPORT", I_NO_TRANSPORT)

            If Nco3Support.InvokeRfcFunction(mNCoDestination, HANFunc, E_SUBRC, Nothing) Then

                If E_SUBRC = 0 Then
                    ' As in the other methods, the remote status overrides only a zero value, so a
                    ' code from a helper is never masked by a later success.
                    E_SUBRC = Nco3Support.GetExportParameter(HANFunc, "E_SUBRC")
                End If

            End If

        End If

    End Sub

    ''' <summary>
    ''' Passes five scalar inputs to the dequeue function and reports the result only through
    ''' E_SUBRC.
    ''' </summary>
    <Protocols.SoapDocumentMethodAttribute("http://tempuri.org/RSZ_X_COMPONENT_DEQUEUE", RequestNamespace:="urn:sap-com:document:sap:rfc:functions", RequestElementName:="RSZ_X_COMPONENT_DEQUEUE", ResponseNamespace:="urn:sap-com:document:sap:rfc:functions", ResponseElementName:="RSZ_X_COMPONENT_DEQUEUE.Response")>
    Public Overloads Overridable Sub RSZ_X_COMPONENT_DEQUEUE(<System.Xml.Serialization.XmlElementAttribute(IsNullable:=False, Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)> ByVal I_COMPID As String, <System.Xml.Serialization.XmlElementAttribute(IsNullable:=False, Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)> ByVal I_COMPUID As String, <System.Xml.Serialization.XmlElementAttribute(IsNullable:=False, Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)> ByVal I_GENUNIID As String, <System.Xml.Serialization.XmlElementAttribute(IsNullable:=False, Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)> ByVal I_MODE As String, <System.Xml.Serialization.XmlElementAttribute(IsNullable:=False, Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)> ByVal I_OBJVERS As String, <System.Xml.Serialization.XmlElementAttribute(IsNullable:=False, Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)> ByRef E_SUBRC As Integer)

        Dim HANFunc As IRfcFunction

        HANFunc = Nco3Support.CreateRfcFunction(mNCoDestination, "RSZ_X_COMPONENT_DEQUEUE", E_SUBRC)

        If HANFunc IsNot Nothing Then

            HANFunc.SetValue("I_COMPID", I_COMPID)
            HANFunc.SetValue("I_COMPUID", I_COMPUID)
            HANFunc.SetValue("I_GENUNIID", I_GENUNIID)
            HANFunc.SetValue("I_MODE", I_MODE)
            HANFunc.SetValue("I_OBJVERS", I_OBJVERS)

            ' When this returns False, E_SUBRC keeps whatever value the helpers or the caller left
            ' in it.
            If Nco3Support.InvokeRfcFunction(mNCoDestination, HANFunc, E_SUBRC, Nothing) Then

                If E_SUBRC = 0 Then
                    E_SUBRC = Nco3Support.GetExportParameter(HANFunc, "E_SUBRC")
                End If

            End If

        End If

    End Sub

    ''' <summary>
    ''' Sets seven scalar inputs and returns a cancel flag, a status code and a task table. All
    ''' three outputs are read only after a successful invocation.
    ''' </summary>
    <Protocols.SoapDocumentMethodAttribute("http://tempuri.org/RSZ_X_COMPONENT_ENQUEUE", RequestNamespace:="urn:sap-com:document:sap:rfc:functions", RequestElementName:="RSZ_X_COMPONENT_ENQUEUE", ResponseNamespace:="urn:sap-com:document:sap:rfc:functions", ResponseElementName:="RSZ_X_COMPONENT_ENQUEUE.Response")>
    Public Overloads Overridable Sub RSZ_X_COMPONENT_ENQUEUE(<System.Xml.Serialization.XmlElementAttribute(IsNullable:=False, Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)> ByVal I_COMPID As String, <System.Xml.Serialization.XmlElementAttribute(IsNullable:=False, Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)> ByVal I_COMPUID As String, <System.Xml.Serialization.XmlElementAttribute(IsNullable:=False, Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)> ByVal I_ENQUEUE_SCOPE As String, <System.Xml.Serialization.XmlElementAttribute(IsNullable:=False, Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)> ByVal I_GENUNIID As String, <System.Xml.Serialization.XmlElementAttribute(IsNullable:=False, Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)> ByVal I_MODE As String, <System.Xml.Serialization.XmlElementAttribute(IsNullable:=False, Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)> ByVal I_NO_GUI As String, <System.Xml.Serialization.XmlElementAttribute(IsNullable:=False, Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)> ByVal I_OBJVERS As String, <System.Xml.Serialization.XmlElementAttribute(IsNullable:=False, Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)> ByRef E_CANCELED As String, <System.Xml.Serialization.XmlElementAttribute(IsNullable:=False, Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)> ByRef E_SUBRC As Integer, <Xml.Serialization.XmlArrayAttribute(IsNullable:=False, Form:=System.Xml.Schema.XmlSchemaForm.Unqualified), Xml.Serialization.XmlArrayItemAttribute("item", IsNullable:=False, Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)> ByRef E_T_ELTTASK As RSZ_X_ELTTASKTable)

        Dim HANFunc As IRfcFunction

        HANFunc = Nco3Support.CreateRfcFunction(mNCoDestination, "RSZ_X_COMPONENT_ENQUEUE", E_SUBRC)

        If HANFunc IsNot Nothing Then

            HANFunc.SetValue("I_COMPID", I_COMPID)
            HANFunc.SetValue("I_COMPUID", I_COMPUID)
            HANFunc.SetValue("I_ENQUEUE_SCOPE", I_ENQUEUE_SCOPE)
            HANFunc.SetValue("I_GENUNIID", I_GENUNIID)
            HANFunc.SetValue("I_MODE", I_MODE)
            HANFunc.SetValue("I_NO_GUI", I_NO_GUI)
            HANFunc.SetValue("I_OBJVERS", I_OBJVERS)

            ' If this returns False, E_CANCELED and E_T_ELTTASK keep their incoming values, so
            ' callers should check E_SUBRC before reading them.
            If Nco3Support.InvokeRfcFunction(mNCoDestination, HANFunc, E_SUBRC, Nothing) Then

                ' Read before the status check and without conditions, so E_CANCELED reflects the
                ' function's export even when E_SUBRC is already nonzero.
                E_CANCELED = Nco3Support.GetExportParameter(HANFunc, "E_CANCELED")

                If E_SUBRC = 0 Then
                    E_SUBRC = Nco3Support.GetExportParameter(HANFunc, "E_SUBRC")
                End If

                ' Filled with RSZ_X_ELTTASK rows after any successful invocation, independent of
                ' the status code.
                Nco3Support.FillExportSapTable(HANFunc, "E_T_ELTTASK", GetType(RSZ_X_ELTTASK), E_T_ELTTASK, True)

            End If

        End If

    End Sub

    ''' <summary>
    ''' Returns several scalar exports describing the looked-up component, plus a separate not-found
    ''' flag and the usual status code.
    ''' </summary>
    <Protocols.SoapDocumentMethodAttribute("http://tempuri.org/RSZ_X_COMPONENT_EXIST", RequestNamespace:="urn:sap-com:document:sap:rfc:functions", RequestElementName:="RSZ_X_COMPONENT_EXIST", ResponseNamespace:="urn:sap-com:document:sap:rfc:functions", ResponseElementName:="RSZ_X_COMPONENT_EXIST.Response")>
    Public Overloads Overridable Sub RSZ_X_COMPONENT_EXIST(<System.Xml.Serialization.XmlElementAttribute(IsNullable:=False, Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)> ByVal I_CHECK_NAME As String, <System.Xml.Serialization.XmlElementAttribute(IsNullable:=False, Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)> ByVal I_COMPID As String, <System.Xml.Serialization.XmlElementAttribute(IsNullable:=False, Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)> ByVal I_COMPUID As String, <System.Xml.Serialization.XmlElementAttribute(IsNullable:=False, Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)> ByVal I_NO_MESSAGES As String, <System.Xml.Serialization.XmlElementAttribute(IsNullable:=False, Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)> ByVal I_OBJVERS As String, <System.Xml.Serialization.XmlElementAttribute(IsNullable:=False, Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)> ByVal I_RETURN_DEFTP As String, <System.Xml.Serialization.XmlElementAttribute(IsNullable:=False, Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)> ByVal I_RETURN_TXTLG As String, <System.Xml.Serialization.XmlElementAttribute(IsNullable:=False, Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)> ByRef E_COMPID As String, <System.Xml.Serialization.XmlElementAttribute(IsNullable:=False, Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)> ByRef E_COMPONENT_NOT_FOUND As String, <System.Xml.Serialization.XmlElementAttribute(IsNullable:=False, Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)> ByRef E_COMPUID As String, <System.Xml.Serialization.XmlElementAttribute(IsNullable:=False, Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)> ByRef E_DEFTP As String, <System.Xml.Serialization.XmlElementAttribute(IsNullable:=False, Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)> ByRef E_INFOCUBE As String, <System.Xml.Serialization.XmlElementAttribute(IsNullable:=False, Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)> ByRef E_SUBRC As Integer, <System.Xml.Serialization.XmlElementAttribute(IsNullable:=False, Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)> ByRef E_TXTLG As String)

        Dim HANFunc As IRfcFunction

        HANFunc = Nco3Support.CreateRfcFunction(mNCoDestination, "RSZ_X_COMPONENT_EXIST", E_SUBRC)

        If HANFunc IsNot Nothing Then

            ' Inputs are matched by name, so these SetValue calls can be grouped in any order
            ' before the invocation.
            HANFunc.SetValue("I_CHECK_NAME", I_CHECK_NAME)
            HANFunc.SetValue("I_COMPID", I_COMPID)
            HANFunc.SetValue("I_COMPUID", I_COMPUID)
            HANFunc.SetValue("I_OBJVERS", I_OBJVERS)

            HANFunc.SetValue("I_CHECK_NAME", I_CHECK_NAME)
            HANFunc.SetValue("I_RETURN_DEFTP", I_RETURN_DEFTP)
            HANFunc.SetValue("I_RETURN_TXTLG", I_RETURN_TXTLG)

            HANFunc.SetValue("I_NO_MESSAGES", I_NO_MESSAGES)

            ' Every string export below is read only when this returns True. If it returns False,
            ' E_COMPID, E_COMPUID, E_DEFTP, E_INFOCUBE, E_TXTLG and E_COMPONENT_NOT_FOUND keep the
            ' caller's values.
            If Nco3Support.InvokeRfcFunction(mNCoDestination, HANFunc, E_SUBRC, Nothing) Then

                ' These exports are read without checking E_SUBRC, so they hold whatever the
                ' function exported even when a nonzero status is returned.
                E_COMPID = Nco3Support.GetExportParameter(HANFunc, "E_COMPID")
                E_COMPUID = Nco3Support.GetExportParameter(HANFunc, "E_COMPUID")
                E_DEFTP = Nco3Support.GetExportParameter(HANFunc, "E_DEFTP")
                E_INFOCUBE = Nco3Support.GetExportParameter(HANFunc, "E_INFOCUBE")
                E_TXTLG = Nco3Support.GetExportParameter(HANFunc, "E_TXTLG")

                ' The not-found flag comes from its own export and is read regardless of E_SUBRC.
                ' Callers must inspect it separately rather than rely on the status code alone.
                E_COMPONENT_NOT_FOUND = Nco3Support.GetExportParameter(HANFunc, "E_COMPONENT_NOT_FOUND")

                If E_SUBRC = 0 Then
                    ' The final status follows the same zero-only override as every other method
                    ' in the class.
                    E_SUBRC = Nco3Support.GetExportParameter(HANFunc, "E_SUBRC")
                End If

            End If

        End If

    End Sub

End Class
End Namespace
