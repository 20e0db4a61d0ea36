' Calls the remote function RSFEC_DATA_WRITE through the SAP .NET Connector, sending a table of
' file records and returning a status code. BExGeneratedRSFEC holds the RfcDestination used for
' the call. RSFEC describes one record as eight string fields, and RSFECTable is the typed list of
' those records passed as I_T_DATA. The call runs in order: create the function, fill the table
' parameter, invoke it, then read the E_SUBRC export. Later steps are skipped when creation
' returns Nothing or invocation returns False.
Imports System.Web.Services
Imports System.Web.Services.Protocols
Imports System.Xml.Serialization
Imports SAP.Middleware.Connector
Imports com.sap.bi.et

Namespace com.sap.bi.et.Communication.RSFEC
    
    ''' <summary>
    ''' The binding and SOAP attributes only describe element names and namespaces for XML tooling.
    ''' The call itself goes through the RFC helpers in Nco3Support, not through SOAP.
    ''' </summary>
    <System.Web.Services.WebServiceBindingAttribute(Name:="dummy.Binding", [Namespace]:="urn:sap-com:document:sap:rfc:functions"),  _
     System.Serializable()>  _
    Public Class BExGeneratedRSFEC
        
        ''' <summary>
        ''' Shared by every call on this instance. RSFEC_DATA_WRITE reads it at call time and uses
        ''' the same destination for both creating and invoking the function.
        ''' </summary>
        Private mNCoDestination As RfcDestination
        
        Public Property NCoDestination() As RfcDestination
            Get
                Return mNCoDestination
            End Get
            Set
                mNCoDestination = value
            End Set
        End Property
        
        ''' <summary>
        ''' Overridable, so a subclass can replace the remote call while keeping the same signature.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/RSFEC_DATA_WRITE", RequestNamespace:="urn:sap-com:document:sap:rfc:functions", RequestElementName:="RSFEC_DATA_WRITE", ResponseNamespace:="urn:sap-com:document:sap:rfc:functions", ResponseElementName:="RSFEC_DATA_WRITE.Response")>  _
        Public Overridable Sub RSFEC_DATA_WRITE(<System.Xml.Serialization.XmlElementAttribute("E_SUBRC", IsNullable:=false, Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)> ByRef E_SUBRC As Integer, <System.Xml.Serialization.XmlArrayAttribute("I_T_DATA", IsNullable:=false, Form:=System.Xml.Schema.XmlSchemaForm.Unqualified), System.Xml.Serialization.XmlArrayItemAttribute("item", IsNullable:=false, Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)> ByRef I_T_DATA As RSFECTable)
            Dim rfcFunction As Global.SAP.Middleware.Connector.IRfcFunction
            Dim rfcReturnString As String = Nothing
            ' E_SUBRC is handed to the helper along with the destination and function name. When
            ' the helper returns Nothing, the method ends without sending anything, and E_SUBRC
            ' keeps whatever value it holds at that point.
            rfcFunction = Nco3Support.CreateRfcFunction(Me.mNCoDestination, "RSFEC_DATA_WRITE", E_SUBRC)
            If Not (rfcFunction Is Nothing) Then
                ' Copies the rows of I_T_DATA into the function's table parameter, using RSFEC as
                ' the row type for mapping fields.
                Nco3Support.FillImportSapTable(rfcFunction, "I_T_DATA", GetType(RSFEC), I_T_DATA)
                ' The export is read only when this returns True. E_SUBRC is passed here too, so
                ' the helper sees the current status.
                If Nco3Support.InvokeRfcFunction(Me.mNCoDestination, rfcFunction, E_SUBRC, rfcReturnString) Then
                    ' Reads the export only while E_SUBRC is still 0. For example, if invocation
                    ' leaves it at 0 and the remote side exports 4, the caller sees 4. A nonzero
                    ' value present at this point is kept, and the export is not read.
                    If (E_SUBRC = 0) Then
                        ' CType converts the export value to Integer and throws if it cannot be
                        ' converted.
                        E_SUBRC = CType(Nco3Support.GetExportParameter(rfcFunction, "E_SUBRC"),Integer)
                    End If
                End If
            End If
        End Sub
    End Class
    
    ''' <summary>
    ''' Describes one file record. Every field, including FILESIZE and FILEDATE, is text, so this
    ''' class does no numeric or date parsing or formatting.
    ''' </summary>
    <System.Serializable()>  _
    Public Class RSFEC
        Private _CHECKDATE As String
        Private _HOSTNAME As String
        Private _TYPE As String
        Private _FILENAME As String
        Private _FILEVERSION As String
        Private _FILESIZE As String
        Private _FILEDATE As String
        Private _FILEPATH As String
        
        ''' <summary>
        ''' The attributes fix each element name, so renaming a property does not change the
        ''' serialized names.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute("CHECKDATE", Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
        Public Property CHECKDATE() As String
            Get
                Return _CHECKDATE
            End Get
            Set
                _CHECKDATE = value
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute("HOSTNAME", Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
        Public Property HOSTNAME() As String
            Get
                Return _HOSTNAME
            End Get
            Set
                _HOSTNAME = value
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute("TYPE", Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
        Public Property TYPE() As String
            Get
                Return _TYPE
            End Get
            Set
                _TYPE = value
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute("FILENAME", Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
        Public Property FILENAME() As String
            Get
                Return _FILENAME
            End Get
            Set
                _FILENAME = value
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute("FILEVERSION", Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
        Public Property FILEVERSION() As String
            Get
                Return _FILEVERSION
            End Get
            Set
                _FILEVERSION = value
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute("FILESIZE", Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
        Public Property FILESIZE() As String
            Get
                Return _FILESIZE
            End Get
            Set
                _FILESIZE = value
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute("FILEDATE", Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
        Public Property FILEDATE() As String
            Get
                Return _FILEDATE
            End Get
            Set
                _FILEDATE = value
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute("FILEPATH", Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
        Public Property FILEPATH() As String
            Get
                Return _FILEPATH
            End Get
            Set
                _FILEPATH = value
            End Set
        End Property
    End Class
    
    ''' <summary>
    ''' Typed list of RSFEC rows passed as the I_T_DATA table. Its GetElementType gives the same
    ''' class as the GetType(RSFEC) passed to FillImportSapTable.
    ''' </summary>
    <System.Serializable()>  _
    Public Class RSFECTable
        Inherits BExTable
        
        Public Function GetElementType() As System.Type
            Return GetType(RSFEC)
        End Function

        ''' <summary>
        ''' A blank record has every field set to Nothing.
        ''' </summary>
        Public Function CreateNewRow() As Object
            Return New RSFEC
        End Function

        Default Public Property Item(ByVal index As Integer) As RSFEC
            Get
                Return CType(List(index),RSFEC)
            End Get
            Set
                List(index) = value
            End Set
        End Property

        ''' <summary>
        ''' Returns the position that List.Add reports for the new record.
        ''' </summary>
        Public Function Add(ByVal value As RSFEC) As Integer
            Return List.Add(value)
        End Function

        Public Sub Insert(ByVal index As Integer, ByVal value As RSFEC)
            List.Insert(index, value)
        End Sub

        Public Function IndexOf(ByVal value As RSFEC) As Integer
            Return List.IndexOf(value)
        End Function

        Public Function Contains(ByVal value As RSFEC) As Boolean
            Return List.Contains(value)
        End Function

        Public Sub Remove(ByVal value As RSFEC)
            List.Remove(value)
        End Sub

        ''' <summary>
        ''' Copies records into an RSFEC array, starting at index.
        ''' </summary>
        Public Sub CopyTo(ByVal array As RSFEC(), ByVal index As Integer)
            List.CopyTo(array, index)
        End Sub
    End Class
    
End Namespace
