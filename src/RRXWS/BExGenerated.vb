' Defines serializable row classes, typed row collections for remote function tables, and a client
' class in which each method calls one named remote function. Each client method asks Nco3Support
' to create the function from the destination in mNCoDestination, then copies its arguments into
' import parameters and tables. It then invokes the function, and only the methods with outputs
' copy export values or tables back into their ByRef arguments afterwards. Row classes such as
' RRX_VAR and W3HTML pair with Table collections whose element type is the same type passed to the
' Nco3Support table fill calls. Every call reads the single shared field mNCoDestination, so it is
' the one piece of state the calls depend on.
Imports com.sap.bi.et.BExConnect

Namespace com.sap.bi.et.Communication.RRXWS

    ''' <summary>
    ''' Record of six String fields, each written as an unqualified XML element of the same name.
    ''' Serializable also lets instances pass through runtime binary or remoting serialization.
    ''' </summary>
    <Serializable()> _
    Public Class RSZ_PUBL_MIME_EXPORT
        ''' <summary>
        ''' Backing fields start as Nothing; under XmlSerializer rules a Nothing String with no
        ''' IsNullable setting is left out of the XML rather than written as an empty element.
        ''' </summary>
        Private _FOLDER As String
        Private _EXPORT_GIF As String
        Private _EXPORT_SHEET_GIF As String
        Private _EXPORT_TMP_GIF As String
        Private _EXPORT_IMAGES As String
        Private _VERSION As String

        ''' <summary>
        ''' The public parameterless constructor is required by XmlSerializer and is also what
        ''' CreateNewRow in the matching table class calls.
        ''' </summary>
        Public Sub New()
            MyBase.New()
        End Sub

        ''' <summary>
        ''' Unqualified form writes the element without its parent's namespace, and the string given
        ''' here, not the property name, decides the element name if the two ever differ.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute("FOLDER", Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)> _
        Public Property FOLDER() As String
            Get
                Return _FOLDER
            End Get
            Set(ByVal Value As String)
                _FOLDER = Value
            End Set
        End Property

        <System.Xml.Serialization.XmlElementAttribute("EXPORT_GIF", Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)> _
        Public Property EXPORT_GIF() As String
            Get
                Return _EXPORT_GIF
            End Get
            Set(ByVal Value As String)
                _EXPORT_GIF = Value
            End Set
        End Property

        <System.Xml.Serialization.XmlElementAttribute("EXPORT_SHEET_GIF", Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)> _
        Public Property EXPORT_SHEET_GIF() As String
            Get
                Return _EXPORT_SHEET_GIF
            End Get
            Set(ByVal Value As String)
                _EXPORT_SHEET_GIF = Value
            End Set
        End Property

        <System.Xml.Serialization.XmlElementAttribute("EXPORT_TMP_GIF", Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)> _
        Public Property EXPORT_TMP_GIF() As String
            Get
                Return _EXPORT_TMP_GIF
            End Get
            Set(ByVal Value As String)
                _EXPORT_TMP_GIF = Value
            End Set
        End Property

        <System.Xml.Serialization.XmlElementAttribute("EXPORT_IMAGES", Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)> _
        Public Property EXPORT_IMAGES() As String
            Get
                Return _EXPORT_IMAGES
            End Get
            Set(ByVal Value As String)
                _EXPORT_IMAGES = Value
            End Set
        End Property

        ''' <summary>
        ''' VERSION appears here and alone in RSZ_PUBL_MIME_VERSION below; the two are separate
        ''' types, so a row of one cannot be stored in the other's table.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute("VERSION", Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)> _
        Public Property VERSION() As String
            Get
                Return _VERSION
            End Get
            Set(ByVal Value As String)
                _VERSION = Value
            End Set
        End Property

    End Class

    ''' <summary>
    ''' Typed list of RSZ_PUBL_MIME_EXPORT rows built on BExTable; every member forwards to the
    ''' inherited List, adding only the cast to or from the row type.
    ''' </summary>
    <Serializable()> _
     Public Class RSZ_PUBL_MIME_EXPORTTable
        Inherits BExTable

        Public Sub New()
            MyBase.New()
        End Sub

        ''' <summary>
        ''' Reports the row type to code that holds only a BExTable, so it must stay in step with
        ''' CreateNewRow and with the cast in Item.
        ''' </summary>
        Public Function GetElementType() As System.Type
            Return GetType(RSZ_PUBL_MIME_EXPORT)
        End Function

        ''' <summary>
        ''' Returns a new row with every field Nothing, typed as Object so a caller needs no
        ''' knowledge of the row class.
        ''' </summary>
        Public Function CreateNewRow() As Object
            Return New RSZ_PUBL_MIME_EXPORT
        End Function

        Default Public Property Item(ByVal index As Integer) As RSZ_PUBL_MIME_EXPORT
            Get
                ' CType on the stored Object fails with InvalidCastException if an item of another
                ' type was ever placed in List through the base class.
                Return CType(List.Item(index), RSZ_PUBL_MIME_EXPORT)
            End Get
            Set(ByVal Value As RSZ_PUBL_MIME_EXPORT)
                List.Item(index) = Value
            End Set
        End Property

        ''' <summary>
        ''' Returns the position List.Add reports for the new row; for an append onto an empty table
        ''' that is 0, onto a table of three rows it is 3.
        ''' </summary>
        Public Function Add(ByVal value As RSZ_PUBL_MIME_EXPORT) As Integer
            Return List.Add(value)
        End Function

        Public Sub Insert(ByVal index As Integer, ByVal value As RSZ_PUBL_MIME_EXPORT)
            List.Insert(index, value)
        End Sub

        ''' <summary>
        ''' The row classes do not override Equals, so the search matches only the same instance; a
        ''' different row with identical field values gives -1.
        ''' </summary>
        Public Function IndexOf(ByVal value As RSZ_PUBL_MIME_EXPORT) As Integer
            Return List.IndexOf(value)
        End Function

        Public Function Contains(ByVal value As RSZ_PUBL_MIME_EXPORT) As Boolean
            ' Uses the same instance comparison as IndexOf, so Contains is True only for an object
            ' that was actually added.
            Return List.Contains(value)
        End Function

        Public Sub Remove(ByVal value As RSZ_PUBL_MIME_EXPORT)
            List.Remove(value)
        End Sub

        ''' <summary>
        ''' Copies rows into array starting at index, so the array needs index plus the row count
        ''' slots; three rows copied at index 2 need a length of at least 5.
        ''' </summary>
        Public Sub CopyTo(ByVal array() As RSZ_PUBL_MIME_EXPORT, ByVal index As Integer)
            List.CopyTo(array, index)
        End Sub

    End Class

    ''' <summary>
    ''' Single-field record holding a VERSION string, with the same XML element rules as the export
    ''' record above.
    ''' </summary>
    <Serializable()> _
    Public Class RSZ_PUBL_MIME_VERSION
        Private _VERSION As String

        Public Sub New()
            MyBase.New()
        End Sub

        <System.Xml.Serialization.XmlElementAttribute("VERSION", Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)> _
        Public Property VERSION() As String
            Get
                Return _VERSION
            End Get
            Set(ByVal Value As String)
                _VERSION = Value
            End Set
        End Property

    End Class

    ''' <summary>
    ''' Same forwarding pattern as RSZ_PUBL_MIME_EXPORTTable, applied to RSZ_PUBL_MIME_VERSION rows.
    ''' </summary>
    <Serializable()> _
     Public Class RSZ_PUBL_MIME_VERSIONTable
        Inherits BExTable

        Public Sub New()
            MyBase.New()
        End Sub

        Public Function GetElementType() As System.Type
            ' Must name the same type that CreateNewRow builds and Item casts to; changing one
            ' without the others breaks code that relies on the reported type.
            Return GetType(RSZ_PUBL_MIME_VERSION)
        End Function

        Public Function CreateNewRow() As Object
            Return New RSZ_PUBL_MIME_VERSION
        End Function

        Default Public Property Item(ByVal index As Integer) As RSZ_PUBL_MIME_VERSION
            Get
                Return CType(List.Item(index), RSZ_PUBL_MIME_VERSION)
            End Get
            Set(ByVal Value As RSZ_PUBL_MIME_VERSION)
                List.Item(index) = Value
            End Set
        End Property

        Public Function Add(ByVal value As RSZ_PUBL_MIME_VERSION) As Integer
            Return List.Add(value)
        End Function

        Public Sub Insert(ByVal index As Integer, ByVal value As RSZ_PUBL_MIME_VERSION)
            List.Insert(index, value)
        End Sub

        Public Function IndexOf(ByVal value As RSZ_PUBL_MIME_VERSION) As Integer
            Return List.IndexOf(value)
        End Function

        Public Function Contains(ByVal value As RSZ_PUBL_MIME_VERSION) As Boolean
            Return List.Contains(value)
        End Function

        Public Sub Remove(ByVal value As RSZ_PUBL_MIME_VERSION)
            List.Remove(value)
        End Sub

        Public Sub CopyTo(ByVal array() As RSZ_PUBL_MIME_VERSION, ByVal index As Integer)
            List.CopyTo(array, index)
        End Sub

    End Class

    ''' <summary>
    ''' One text line per row. This W3HTML belongs to the RRXWS namespace and is a separate type
    ''' from the W3HTML declared in RSAH, even though both have the same shape.
    ''' </summary>
    <Serializable()> _
    Public Class W3HTML
        Private _LINE As String

        Public Sub New()
            MyBase.New()
        End Sub

        <System.Xml.Serialization.XmlElementAttribute("LINE", Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)> _
        Public Property LINE() As String
            Get
                Return _LINE
            End Get
            Set(ByVal Value As String)
                _LINE = Value
            End Set
        End Property

    End Class

    ''' <summary>
    ''' Typed list of RRXWS W3HTML rows; because Item and Add name this namespace's W3HTML, rows of
    ''' the RSAH W3HTML cannot be stored through these members.
    ''' </summary>
    <Serializable()> _
     Public Class W3HTMLTable
        Inherits BExTable

        Public Sub New()
            MyBase.New()
        End Sub

        Public Function GetElementType() As System.Type
            Return GetType(W3HTML)
        End Function

        Public Function CreateNewRow() As Object
            Return New W3HTML
        End Function

        Default Public Property Item(ByVal index As Integer) As W3HTML
            Get
                Return CType(List.Item(index), W3HTML)
            End Get
            Set(ByVal Value As W3HTML)
                List.Item(index) = Value
            End Set
        End Property

        Public Function Add(ByVal value As W3HTML) As Integer
            Return List.Add(value)
        End Function

        Public Sub Insert(ByVal index As Integer, ByVal value As W3HTML)
            List.Insert(index, value)
        End Sub

        Public Function IndexOf(ByVal value As W3HTML) As Integer
            Return List.IndexOf(value)
        End Function

        Public Function Contains(ByVal value As W3HTML) As Boolean
            Return List.Contains(value)
        End Function

        Public Sub Remove(ByVal value As W3HTML)
            List.Remove(value)
        End Sub

        Public Sub CopyTo(ByVal array() As W3HTML, ByVal index As Integer)
            List.CopyTo(array, index)
        End Sub

    End Class

End Namespace

Namespace com.sap.bi.et.Communication.RSAH

    ''' <summary>
    ''' The binding and the SOAP method attributes describe the calls for XML web-service tooling,
    ''' but every method body here reaches the backend only through Nco3Support and the connector
    ''' destination.
    ''' </summary>
    <System.Web.Services.WebServiceBindingAttribute(Name:="dummy.Binding", [Namespace]:="urn:sap-com:document:sap:rfc:functions")> _
    <Serializable()> _
    Public Class BExGeneratedRSAH
        ''' <summary>
        ''' Destination shared by all proxy methods; each method reads this field when it runs, so
        ''' replacing it sends every later call to the new destination.
        ''' </summary>
        Private mNCoDestination As Global.SAP.Middleware.Connector.RfcDestination

        ''' <summary>
        ''' Plain get and set with no validation; whatever is stored, including Nothing, is passed
        ''' unchanged to Nco3Support by the next call.
        ''' </summary>
        Public Property NCoDestination As Global.SAP.Middleware.Connector.RfcDestination
            Get
                Return Me.mNCoDestination
            End Get
            Set(ByVal value As Global.SAP.Middleware.Connector.RfcDestination)
                mNCoDestination = value
            End Set
        End Property

        ' ------------------Call back session key       Problem Key--------------------
        Public Const CONNECT_FALIED As String = "CONNECT_FALIED"
        Public Const NOT_INIT As String = "NOT_INIT"                                   ' 0: Java failed to init com client
        Public Const NOT_REGISTERED As String = "NOT_REGISTERED"                       ' 1: Visual Basic is not registered to SAP (no Java register operation after launch)
        Public Const EXCEL_VIEWER_NOT_INSTALLED As String = "EXCEL_VIEWER_NOT_INSTALLED" ' 2: Excel Viewer is not installed
        Public Const EXCEL_WRONG_VERSION As String = "EXCEL_WRONG_VERSION"             ' 3: Wrong Excel viewer version is installed
        Public Const WORKBOOK_NOT_ACTIVE As String = "WORKBOOK_NOT_ACTIVE"             ' 4: workbook is not active
        Public Const WORKBOOK_NOT_FOUND As String = "WORKBOOK_NOT_FOUND"               ' 5: workbook was not found
        ''' <summary>
        ''' Generic failure key; unlike the keys above it carries no numbered problem code.
        ''' </summary>
        Public Const FAILED As String = "FAILED"

        ''' <summary>
        ''' Sends four string imports and reads nothing back; the Boolean result of
        ''' InvokeRfcFunction is discarded, so this method itself gives the caller no indication of
        ''' success.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/RSAH_BIW_CALL_SERVER", RequestNamespace:="urn:sap-com:document:sap:rfc:functions", RequestElementName:="RSAH_BIW_CALL_SERVER", ResponseNamespace:="urn:sap-com:document:sap:rfc:functions", ResponseElementName:="RSAH_BIW_CALL_SERVER.Response")> _
        Public Overridable Sub RSAH_BIW_CALL_SERVER(<System.Xml.Serialization.XmlElementAttribute("GWHOST", IsNullable:=False, Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)> ByVal GWHOST As String, <System.Xml.Serialization.XmlElementAttribute("GWSERV", IsNullable:=False, Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)> ByVal GWSERV As String, <System.Xml.Serialization.XmlElementAttribute("I_HIDE_SAPGUI", IsNullable:=False, Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)> ByVal I_HIDE_SAPGUI As String, <System.Xml.Serialization.XmlElementAttribute("PROGID", IsNullable:=False, Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)> ByVal PROGID As String)
          ' Passed to CreateRfcFunction, so it must spell the remote function name exactly as the
          ' backend defines it.
          Const rfcFunctionName As String = "RSAH_BIW_CALL_SERVER"
          ' The third argument is 0 here, where RSAH_DISPLAY_REPORT_F4 passes its E_SUBRC instead.
          Dim func As Global.SAP.Middleware.Connector.IRfcFunction = Nco3Support.CreateRfcFunction(mNCoDestination, rfcFunctionName, 0)
          ' If creation yields Nothing, the method returns without setting parameters or invoking
          ' anything.
          If (Not func Is Nothing) Then

            ' fill import parameters
            func.SetValue("GWHOST", GWHOST)
            ' Parameter names are plain strings matched against the remote function's interface,
            ' so a misspelled name is only caught at run time.
            func.SetValue("GWSERV", GWSERV)
            func.SetValue("I_HIDE_SAPGUI", I_HIDE_SAPGUI)
            func.SetValue("PROGID", PROGID)

            ' invoke
            Nco3Support.InvokeRfcFunction(mNCoDestination, func, 0, Nothing)

          End If ' rfc function not null

        End Sub

        ''' <summary>
        ''' Besides four scalar imports, passes the caller's RRX_VAR rows as the table I_T_VAR.
        ''' Although the parameter is ByRef, this method assigns nothing to I_T_VAR after the
        ''' invoke.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/RSAH_LAUNCH_EXCEL", RequestNamespace:="urn:sap-com:document:sap:rfc:functions", RequestElementName:="RSAH_LAUNCH_EXCEL", ResponseNamespace:="urn:sap-com:document:sap:rfc:functions", ResponseElementName:="RSAH_LAUNCH_EXCEL.Response")> _
        Public Overridable Sub RSAH_LAUNCH_EXCEL(<System.Xml.Serialization.XmlElementAttribute("I_GENUNIID", IsNullable:=False, Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)> ByVal I_GENUNIID As String, <System.Xml.Serialization.XmlElementAttribute("I_HIDE_SAPGUI", IsNullable:=False, Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)> ByVal I_HIDE_SAPGUI As String, <System.Xml.Serialization.XmlElementAttribute("I_OBJVERS", IsNullable:=False, Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)> ByVal I_OBJVERS As String, <System.Xml.Serialization.XmlElementAttribute("I_WORKBOOKID", IsNullable:=False, Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)> ByVal I_WORKBOOKID As String, <System.Xml.Serialization.XmlArrayAttribute("I_T_VAR", IsNullable:=False, Form:=System.Xml.Schema.XmlSchemaForm.Unqualified), System.Xml.Serialization.XmlArrayItemAttribute("item", IsNullable:=False, Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)> ByRef I_T_VAR As RRX_VARTable)
          Const rfcFunctionName As String = "RSAH_LAUNCH_EXCEL"
          Dim func As Global.SAP.Middleware.Connector.IRfcFunction = Nco3Support.CreateRfcFunction(mNCoDestination, rfcFunctionName, 0)
          If (Not func Is Nothing) Then

            ' fill import parameters
            func.SetValue("I_GENUNIID", I_GENUNIID)
            func.SetValue("I_HIDE_SAPGUI", I_HIDE_SAPGUI)
            func.SetValue("I_OBJVERS", I_OBJVERS)
            func.SetValue("I_WORKBOOKID", I_WORKBOOKID)
            ' GetType(RRX_VAR) names the row class the helper reads; it must agree with the rows
            ' in I_T_VAR and with what RRX_VARTable.GetElementType reports.
            Nco3Support.FillImportSapTable(func, "I_T_VAR", GetType(RRX_VAR), I_T_VAR)

            ' invoke
            Nco3Support.InvokeRfcFunction(mNCoDestination, func, 0, Nothing)

          End If ' rfc function not null

        End Sub

        ''' <summary>
        ''' One TRANSACTION import and no outputs; the invoke result is discarded as in the other
        ''' void calls.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/RSAH_LAUNCH_TRANSACTION_SLAVE", RequestNamespace:="urn:sap-com:document:sap:rfc:functions", RequestElementName:="RSAH_LAUNCH_TRANSACTION_SLAVE", ResponseNamespace:="urn:sap-com:document:sap:rfc:functions", ResponseElementName:="RSAH_LAUNCH_TRANSACTION_SLAVE.Response")> _
        Public Overridable Sub RSAH_LAUNCH_TRANSACTION_SLAVE(<System.Xml.Serialization.XmlElementAttribute("TRANSACTION", IsNullable:=False, Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)> ByVal TRANSACTION As String)
          Const rfcFunctionName As String = "RSAH_LAUNCH_TRANSACTION_SLAVE"
          Dim func As Global.SAP.Middleware.Connector.IRfcFunction = Nco3Support.CreateRfcFunction(mNCoDestination, rfcFunctionName, 0)
          If (Not func Is Nothing) Then

            ' fill import parameters
            func.SetValue("TRANSACTION", TRANSACTION)

            ' invoke
            Nco3Support.InvokeRfcFunction(mNCoDestination, func, 0, Nothing)

          End If ' rfc function not null

        End Sub

        ''' <summary>
        ''' Sends the SWITCH string unchanged, with no check of its value in this method.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/RSAH_ENSURE_GUI_VISIBLE", RequestNamespace:="urn:sap-com:document:sap:rfc:functions", RequestElementName:="RSAH_ENSURE_GUI_VISIBLE", ResponseNamespace:="urn:sap-com:document:sap:rfc:functions", ResponseElementName:="RSAH_ENSURE_GUI_VISIBLE.Response")> _
        Public Overridable Sub RSAH_ENSURE_GUI_VISIBLE(<System.Xml.Serialization.XmlElementAttribute("SWITCH", IsNullable:=False, Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)> ByVal SWITCH As String)
          Const rfcFunctionName As String = "RSAH_ENSURE_GUI_VISIBLE"
          Dim func As Global.SAP.Middleware.Connector.IRfcFunction = Nco3Support.CreateRfcFunction(mNCoDestination, rfcFunctionName, 0)
          If (Not func Is Nothing) Then

            ' fill import parameters
            func.SetValue("SWITCH", SWITCH)

            ' invoke
            Nco3Support.InvokeRfcFunction(mNCoDestination, func, 0, Nothing)

          End If ' rfc function not null

        End Sub

        ''' <summary>
        ''' The only method here with a return code. E_SUBRC goes into both helper calls and may be
        ''' overwritten from the export, and E_T_GENUNIID receives rows of the RSAH W3HTML type.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/RSAH_DISPLAY_REPORT_F4", RequestNamespace:="urn:sap-com:document:sap:rfc:functions", RequestElementName:="RSAH_DISPLAY_REPORT_F4", ResponseNamespace:="urn:sap-com:document:sap:rfc:functions", ResponseElementName:="RSAH_DISPLAY_REPORT_F4.Response")> _
        Public Overridable Sub RSAH_DISPLAY_REPORT_F4(<System.Xml.Serialization.XmlElementAttribute("I_TITLE", IsNullable:=False, Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)> ByVal I_TITLE As String, <System.Xml.Serialization.XmlElementAttribute("E_SUBRC", IsNullable:=False, Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)> ByRef E_SUBRC As Integer, <System.Xml.Serialization.XmlArrayAttribute("E_T_GENUNIID", IsNullable:=False, Form:=System.Xml.Schema.XmlSchemaForm.Unqualified), System.Xml.Serialization.XmlArrayItemAttribute("item", IsNullable:=False, Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)> ByRef E_T_GENUNIID As W3HTMLTable)
          Const rfcFunctionName As String = "RSAH_DISPLAY_REPORT_F4"
          ' E_SUBRC is passed where every other method passes 0, so the caller's current value
          ' reaches CreateRfcFunction.
          Dim func As Global.SAP.Middleware.Connector.IRfcFunction = Nco3Support.CreateRfcFunction(mNCoDestination, rfcFunctionName, E_SUBRC)
          If (Not func Is Nothing) Then
            ' fill import parameters
            func.SetValue("I_TITLE", I_TITLE)


            ' invoke 
            If Nco3Support.InvokeRfcFunction(mNCoDestination, func, E_SUBRC, Nothing) Then

              ' fill export parameters 
              If E_SUBRC = 0 Then
                ' Reached only when the invoke returned True and E_SUBRC is still 0, so a nonzero
                ' code is kept and the export is not read. If E_SUBRC is 0 and the export holds 4,
                ' the caller sees 4; if E_SUBRC is already 8 here, it stays 8.
                E_SUBRC = CInt(Nco3Support.GetExportParameter(func, "E_SUBRC"))
              End If


              ' Runs whenever the invoke returned True, whatever E_SUBRC now holds, so rows can
              ' arrive together with a nonzero code. GetType(W3HTML) resolves to the RSAH W3HTML,
              ' matching the RSAH W3HTMLTable parameter.
              Nco3Support.FillExportSapTable(func, "E_T_GENUNIID", GetType(W3HTML), E_T_GENUNIID, True)
            End If ' InvokeRfcFunction(func)
          End If ' rfc function not null 

        End Sub

        ''' <summary>
        ''' Same shape as RSAH_LAUNCH_TRANSACTION_SLAVE, with one TRANSACTION import, but it calls a
        ''' different remote function name.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/RSAH_LAUNCH_TRANSACTION_MASTER", RequestNamespace:="urn:sap-com:document:sap:rfc:functions", RequestElementName:="RSAH_LAUNCH_TRANSACTION_MASTER", ResponseNamespace:="urn:sap-com:document:sap:rfc:functions", ResponseElementName:="RSAH_LAUNCH_TRANSACTION_MASTER.Response")> _
        Public Overridable Sub RSAH_LAUNCH_TRANSACTION_MASTER(<System.Xml.Serialization.XmlElementAttribute("TRANSACTION", IsNullable:=False, Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)> ByVal TRANSACTION As String)
          Const rfcFunctionName As String = "RSAH_LAUNCH_TRANSACTION_MASTER"
          Dim func As Global.SAP.Middleware.Connector.IRfcFunction = Nco3Support.CreateRfcFunction(mNCoDestination, rfcFunctionName, 0)
          If (Not func Is Nothing) Then

            ' fill import parameters
            func.SetValue("TRANSACTION", TRANSACTION)

            ' invoke
            Nco3Support.InvokeRfcFunction(mNCoDestination, func, 0, Nothing)

          End If ' rfc function not null

        End Sub

        ''' <summary>
        ''' Three string imports and no exports; an empty or Nothing value is passed to SetValue
        ''' unchanged, since this method checks none of them.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/RSAH_BIW_SERVER", RequestNamespace:="urn:sap-com:document:sap:rfc:functions", RequestElementName:="RSAH_BIW_SERVER", ResponseNamespace:="urn:sap-com:document:sap:rfc:functions", ResponseElementName:="RSAH_BIW_SERVER.Response")> _
        Public Overridable Sub RSAH_BIW_SERVER(<System.Xml.Serialization.XmlElementAttribute("CLIENT", IsNullable:=False, Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)> ByVal CLIENT As String, <System.Xml.Serialization.XmlElementAttribute("LANGU", IsNullable:=False, Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)> ByVal LANGU As String, <System.Xml.Serialization.XmlElementAttribute("USER", IsNullable:=False, Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)> ByVal USER As String)
          Const rfcFunctionName As String = "RSAH_BIW_SERVER"
          Dim func As Global.SAP.Middleware.Connector.IRfcFunction = Nco3Support.CreateRfcFunction(mNCoDestination, rfcFunctionName, 0)
          If (Not func Is Nothing) Then

            ' fill import parameters
            func.SetValue("CLIENT", CLIENT)
            func.SetValue("LANGU", LANGU)
            func.SetValue("USER", USER)

            ' invoke
            Nco3Support.InvokeRfcFunction(mNCoDestination, func, 0, Nothing)

          End If ' rfc function not null

        End Sub

        ''' <summary>
        ''' No imports and two string exports. If creation yields Nothing or the invoke returns
        ''' False, both ByRef arguments keep whatever the caller passed in, so a caller that clears
        ''' them first can tell whether they were set.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/RSAH_GET_ROUTING_INFO", RequestNamespace:="urn:sap-com:document:sap:rfc:functions", RequestElementName:="RSAH_GET_ROUTING_INFO", ResponseNamespace:="urn:sap-com:document:sap:rfc:functions", ResponseElementName:="RSAH_GET_ROUTING_INFO.Response")> _
        Public Overridable Sub RSAH_GET_ROUTING_INFO(<System.Xml.Serialization.XmlElementAttribute("E_DECORATE_GWHOST", IsNullable:=False, Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)> ByRef E_DECORATE_GWHOST As String, <System.Xml.Serialization.XmlElementAttribute("E_DECORATE_GWSERVICE", IsNullable:=False, Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)> ByRef E_DECORATE_GWSERVICE As String)
          Const rfcFunctionName As String = "RSAH_GET_ROUTING_INFO"
          Dim func As Global.SAP.Middleware.Connector.IRfcFunction = Nco3Support.CreateRfcFunction(mNCoDestination, rfcFunctionName, 0)
          If (Not func Is Nothing) Then

            ' fill import parameters
            ' No parameters

            ' invoke 
            If Nco3Support.InvokeRfcFunction(mNCoDestination, func, 0, Nothing) Then

              ' fill export parameters 
              E_DECORATE_GWHOST = CStr(Nco3Support.GetExportParameter(func, "E_DECORATE_GWHOST"))
              ' Read only after a successful invoke, like E_DECORATE_GWHOST above; CStr converts
              ' whatever GetExportParameter returns into a String.
              E_DECORATE_GWSERVICE = CStr(Nco3Support.GetExportParameter(func, "E_DECORATE_GWSERVICE"))

            End If ' InvokeRfcFunction(func)
          End If ' rfc function not null 

        End Sub
    End Class

    ''' <summary>
    ''' One row of the I_T_VAR table sent by RSAH_LAUNCH_EXCEL. It holds String fields plus four
    ''' Integer fields, and the Integer fields default to 0 and are always written by XmlSerializer,
    ''' unlike Strings left at Nothing.
    ''' </summary>
    <Serializable()> _
    Public Class RRX_VAR
        Private _VNAM As String
        Private _VARTYP As String
        Private _VPARSEL As String
        Private _SIGN As String
        Private _OPT As String
        Private _LOW As String
        Private _LOW_EXT As String
        Private _HIGH As String
        Private _HIGH_EXT As String
        Private _LOWTXT As String
        ''' <summary>
        ''' Declared Integer rather than String, so the value reaches XML and the table fill as a
        ''' number; an unset value is 0, not absent.
        ''' </summary>
        Private _LOWTXT_LEN As Integer
        Private _HIGHTXT As String
        Private _HIGHTXT_LEN As Integer
        Private _HRYTXT As String
        Private _HRYTXT_LEN As Integer
        Private _VTXT As String
        Private _VTXT_LEN As Integer
        Private _HELP_AVAIL As String
        Private _MSG_NR As String
        Private _IOBJNM As String

        ''' <summary>
        ''' The parameterless constructor lets CreateNewRow and XmlSerializer build an empty row;
        ''' every field starts at Nothing or 0.
        ''' </summary>
        Public Sub New()
            MyBase.New()
        End Sub

        <System.Xml.Serialization.XmlElementAttribute("VNAM", Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)> _
        Public Property VNAM() As String
            Get
                Return _VNAM
            End Get
            Set(ByVal Value As String)
                _VNAM = Value
            End Set
        End Property

        <System.Xml.Serialization.XmlElementAttribute("VARTYP", Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)> _
        Public Property VARTYP() As String
            Get
                Return _VARTYP
            End Get
            Set(ByVal Value As String)
                _VARTYP = Value
            End Set
        End Property

        <System.Xml.Serialization.XmlElementAttribute("VPARSEL", Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)> _
        Public Property VPARSEL() As String
            Get
                Return _VPARSEL
            End Get
            Set(ByVal Value As String)
                _VPARSEL = Value
            End Set
        End Property

        <System.Xml.Serialization.XmlElementAttribute("SIGN", Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)> _
        Public Property SIGN() As String
            Get
                Return _SIGN
            End Get
            Set(ByVal Value As String)
                _SIGN = Value
            End Set
        End Property

        <System.Xml.Serialization.XmlElementAttribute("OPT", Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)> _
        Public Property OPT() As String
            Get
                Return _OPT
            End Get
            Set(ByVal Value As String)
                _OPT = Value
            End Set
        End Property

        <System.Xml.Serialization.XmlElementAttribute("LOW", Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)> _
        Public Property LOW() As String
            Get
                Return _LOW
            End Get
            Set(ByVal Value As String)
                _LOW = Value
            End Set
        End Property

        <System.Xml.Serialization.XmlElementAttribute("LOW_EXT", Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)> _
        Public Property LOW_EXT() As String
            Get
                Return _LOW_EXT
            End Get
            Set(ByVal Value As String)
                _LOW_EXT = Value
            End Set
        End Property

        <System.Xml.Serialization.XmlElementAttribute("HIGH", Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)> _
        Public Property HIGH() As String
            Get
                Return _HIGH
            End Get
            Set(ByVal Value As String)
                _HIGH = Value
            End Set
        End Property

        <System.Xml.Serialization.XmlElementAttribute("HIGH_EXT", Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)> _
        Public Property HIGH_EXT() As String
            Get
                Return _HIGH_EXT
            End Get
            Set(ByVal Value As String)
                _HIGH_EXT = Value
            End Set
        End Property

        <System.Xml.Serialization.XmlElementAttribute("LOWTXT", Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)> _
        Public Property LOWTXT() As String
            Get
                Return _LOWTXT
            End Get
            Set(ByVal Value As String)
                _LOWTXT = Value
            End Set
        End Property

        <System.Xml.Serialization.XmlElementAttribute("LOWTXT_LEN", Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)> _
        Public Property LOWTXT_LEN() As Integer
            Get
                Return _LOWTXT_LEN
            End Get
            Set(ByVal Value As Integer)
                _LOWTXT_LEN = Value
            End Set
        End Property

        <System.Xml.Serialization.XmlElementAttribute("HIGHTXT", Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)> _
        Public Property HIGHTXT() As String
            Get
                Return _HIGHTXT
            End Get
            Set(ByVal Value As String)
                _HIGHTXT = Value
            End Set
        End Property

        <System.Xml.Serialization.XmlElementAttribute("HIGHTXT_LEN", Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)> _
        Public Property HIGHTXT_LEN() As Integer
            Get
                Return _HIGHTXT_LEN
            End Get
            Set(ByVal Value As Integer)
                _HIGHTXT_LEN = Value
            End Set
        End Property

        <System.Xml.Serialization.XmlElementAttribute("HRYTXT", Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)> _
        Public Property HRYTXT() As String
            Get
                Return _HRYTXT
            End Get
            Set(ByVal Value As String)
                _HRYTXT = Value
            End Set
        End Property

        <System.Xml.Serialization.XmlElementAttribute("HRYTXT_LEN", Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)> _
        Public Property HRYTXT_LEN() As Integer
            Get
                Return _HRYTXT_LEN
            End Get
            Set(ByVal Value As Integer)
                _HRYTXT_LEN = Value
            End Set
        End Property

        <System.Xml.Serialization.XmlElementAttribute("VTXT", Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)> _
        Public Property VTXT() As String
            Get
                Return _VTXT
            End Get
            Set(ByVal Value As String)
                _VTXT = Value
            End Set
        End Property

        <System.Xml.Serialization.XmlElementAttribute("VTXT_LEN", Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)> _
        Public Property VTXT_LEN() As Integer
            Get
                Return _VTXT_LEN
            End Get
            Set(ByVal Value As Integer)
                _VTXT_LEN = Value
            End Set
        End Property

        <System.Xml.Serialization.XmlElementAttribute("HELP_AVAIL", Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)> _
        Public Property HELP_AVAIL() As String
            Get
                Return _HELP_AVAIL
            End Get
            Set(ByVal Value As String)
                _HELP_AVAIL = Value
            End Set
        End Property

        <System.Xml.Serialization.XmlElementAttribute("MSG_NR", Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)> _
        Public Property MSG_NR() As String
            Get
                Return _MSG_NR
            End Get
            Set(ByVal Value As String)
                _MSG_NR = Value
            End Set
        End Property

        <System.Xml.Serialization.XmlElementAttribute("IOBJNM", Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)> _
        Public Property IOBJNM() As String
            Get
                Return _IOBJNM
            End Get
            Set(ByVal Value As String)
                _IOBJNM = Value
            End Set
        End Property

    End Class

    ''' <summary>
    ''' Typed list passed to RSAH_LAUNCH_EXCEL as I_T_VAR; same forwarding pattern as the other
    ''' table classes.
    ''' </summary>
    <Serializable()> _
     Public Class RRX_VARTable
        Inherits BExTable

        Public Sub New()
            MyBase.New()
        End Sub

        Public Function GetElementType() As System.Type
            ' Must keep returning GetType(RRX_VAR), the same type RSAH_LAUNCH_EXCEL passes to
            ' FillImportSapTable for this table.
            Return GetType(RRX_VAR)
        End Function

        Public Function CreateNewRow() As Object
            Return New RRX_VAR
        End Function

        Default Public Property Item(ByVal index As Integer) As RRX_VAR
            Get
                ' The cast here, like Add and Insert, accepts only RRX_VAR, so rows read from the
                ' table can be handed to the import fill without further checks.
                Return CType(List.Item(index), RRX_VAR)
            End Get
            Set(ByVal Value As RRX_VAR)
                List.Item(index) = Value
            End Set
        End Property

        Public Function Add(ByVal value As RRX_VAR) As Integer
            Return List.Add(value)
        End Function

        Public Sub Insert(ByVal index As Integer, ByVal value As RRX_VAR)
            List.Insert(index, value)
        End Sub

        Public Function IndexOf(ByVal value As RRX_VAR) As Integer
            Return List.IndexOf(value)
        End Function

        Public Function Contains(ByVal value As RRX_VAR) As Boolean
            Return List.Contains(value)
        End Function

        Public Sub Remove(ByVal value As RRX_VAR)
            List.Remove(value)
        End Sub

        Public Sub CopyTo(ByVal array() As RRX_VAR, ByVal index As Integer)
            List.CopyTo(array, index)
        End Sub

    End Class

    ''' <summary>
    ''' RSAH copy of W3HTML, distinct from the RRXWS type of the same name; RSAH_DISPLAY_REPORT_F4
    ''' fills rows of this type.
    ''' </summary>
    <Serializable()> _
    Public Class W3HTML
        Private _LINE As String

        Public Sub New()
            MyBase.New()
        End Sub

        <System.Xml.Serialization.XmlElementAttribute("LINE", Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)> _
        Public Property LINE() As String
            Get
                Return _LINE
            End Get
            Set(ByVal Value As String)
                _LINE = Value
            End Set
        End Property

    End Class

    ''' <summary>
    ''' Collection of RSAH W3HTML rows and the declared type of E_T_GENUNIID, so an RRXWS
    ''' W3HTMLTable cannot be passed in its place.
    ''' </summary>
    <Serializable()> _
     Public Class W3HTMLTable
        Inherits BExTable

        Public Sub New()
            MyBase.New()
        End Sub

        Public Function GetElementType() As System.Type
            ' Matches the GetType(W3HTML) passed to FillExportSapTable in RSAH_DISPLAY_REPORT_F4;
            ' both resolve to the W3HTML of this namespace.
            Return GetType(W3HTML)
        End Function

        Public Function CreateNewRow() As Object
            Return New W3HTML
        End Function

        Default Public Property Item(ByVal index As Integer) As W3HTML
            Get
                Return CType(List.Item(index), W3HTML)
            End Get
            Set(ByVal Value As W3HTML)
                List.Item(index) = Value
            End Set
        End Property

        Public Function Add(ByVal value As W3HTML) As Integer
            Return List.Add(value)
        End Function

        Public Sub Insert(ByVal index As Integer, ByVal value As W3HTML)
            List.Insert(index, value)
        End Sub

        ''' <summary>
        ''' Instance comparison again: a W3HTML with the same LINE text as a stored row is not found
        ''' unless it is that very object.
        ''' </summary>
        Public Function IndexOf(ByVal value As W3HTML) As Integer
            Return List.IndexOf(value)
        End Function

        Public Function Contains(ByVal value As W3HTML) As Boolean
            Return List.Contains(value)
        End Function

        Public Sub Remove(ByVal value As W3HTML)
            List.Remove(value)
        End Sub

        ''' <summary>
        ''' Destination array must be of the RSAH W3HTML type and large enough for index plus the
        ''' row count; two rows copied at index 0 need a length of 2.
        ''' </summary>
        Public Sub CopyTo(ByVal array() As W3HTML, ByVal index As Integer)
            List.CopyTo(array, index)
        End Sub

    End Class

End Namespace
