' Wraps one remote function call, RSR_NET_INTERFACE, and defines the row and table types that
' carry its structured parameters and those of related calls. The call class holds a destination
' and builds the function through Nco3Support. It copies scalar and table inputs onto the
' function, invokes it, and on success copies the export values and tables back into the caller's
' ByRef arguments. Each row class is a flat set of auto-properties whose XML element names match
' the remote field names. Each table class is a typed BExTable, itself a CollectionBase, and holds
' rows of one row type; each _MASS row repeats its plain counterpart's fields after a leading
' Int16 Dpno.
Option Strict Off
Option Explicit On

Imports System
Imports System.Web.Services
Imports System.Web.Services.Protocols
Imports System.Xml.Serialization

Imports System.Web
Imports SAP.Middleware.Connector


Namespace com.sap.bi.et.Communication.RSR_XLS_RFC
    
''' <summary>
''' The SOAP binding and method attributes describe the XML shape of the call for web-service
''' tooling; the method body talks to the remote side only through the RFC connector and never reads
''' these attributes.
''' </summary>
<System.SerializableAttribute(), _
 System.Web.Services.WebServiceBindingAttribute(Name:="dummy.Binding", [Namespace]:="urn:sap-com:document:sap:rfc:functions")>  _
Public Class BExGeneratedRSR_XLS_RFC_2

    ''' <summary>
    ''' Destination used for both creating and invoking the function. It has to be assigned through
    ''' NCoDestination before Rsr_Net_Interface is called, because the method reads the field
    ''' directly for both steps and has no fallback.
    ''' </summary>
    Private mNCoDestination As RfcDestination
    Public Property NCoDestination() As RfcDestination
        Get
            Return mNCoDestination
        End Get
        Set(ByVal value As RfcDestination)
            mNCoDestination = value
        End Set
    End Property
    
    ''' <summary>
    ''' Parameters are matched to remote fields by the literal names passed to SetValue and the
    ''' Nco3Support helpers, not by these XML attributes. Renaming a VB parameter is therefore
    ''' harmless, but changing one of those strings breaks the mapping. E_T_Mime travels both ways:
    ''' its current rows are sent before the call and the table is refilled from the result
    ''' afterwards.
    ''' </summary>
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/RSR_NET_INTERFACE", RequestNamespace:="urn:sap-com:document:sap:rfc:functions", RequestElementName:="RSR_NET_INTERFACE", ResponseNamespace:="urn:sap-com:document:sap:rfc:functions", ResponseElementName:="RSR_NET_INTERFACE.Response")> _
    Public Overridable Sub Rsr_Net_Interface(<System.Xml.Serialization.XmlElementAttribute("I_INPUT", IsNullable:=false, Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)> ByVal I_Input As String, <System.Xml.Serialization.XmlElementAttribute("I_STATISTIC_STEP_CLOSE", IsNullable:=false, Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)> ByVal I_Statistic_Step_Close As String, <System.Xml.Serialization.XmlElementAttribute("E_OUTPUT", IsNullable:=false, Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)> ByRef E_Output As String, <System.Xml.Serialization.XmlElementAttribute("E_SUBRC", IsNullable:=false, Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)> ByRef E_Subrc As Integer, <System.Xml.Serialization.XmlArrayAttribute("E_T_MESSAGE", IsNullable:=false, Form:=System.Xml.Schema.XmlSchemaForm.Unqualified), System.Xml.Serialization.XmlArrayItemAttribute("item", IsNullable:=false, Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)> ByRef E_T_Message As BICS_PROV_T_MESSAGE, <System.Xml.Serialization.XmlArrayAttribute("E_T_MIME", IsNullable:=false, Form:=System.Xml.Schema.XmlSchemaForm.Unqualified), System.Xml.Serialization.XmlArrayItemAttribute("item", IsNullable:=false, Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)> ByRef E_T_Mime As RSRWBSTORETable, <System.Xml.Serialization.XmlArrayAttribute("I_T_STATISTIC_INFO", IsNullable:=false, Form:=System.Xml.Schema.XmlSchemaForm.Unqualified), System.Xml.Serialization.XmlArrayItemAttribute("item", IsNullable:=false, Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)> ByRef I_T_Statistic_Info As RSSTA_S_EVENTINPUTTable)
        ' When this yields Nothing the whole body is skipped. E_Output and both ByRef tables then
        ' keep whatever the caller passed in, and E_Subrc carries only what the factory helper
        ' left in it.
        Dim internal_function As IRfcFunction = Nco3Support.CreateRfcFunction(mNCoDestination, "RSR_NET_INTERFACE", E_Subrc)

        If Not internal_function Is Nothing Then
            ' Both scalar inputs go to the function exactly as given; no trimming, defaulting or
            ' null handling happens at this point.
            internal_function.SetValue("I_INPUT", I_Input)
            internal_function.SetValue("I_STATISTIC_STEP_CLOSE", I_Statistic_Step_Close)

            ' Input tables are copied onto the function before the invoke, each with the row type
            ' expected in the collection passed explicitly alongside it.
            Nco3Support.FillImportSapTable(internal_function, "I_T_STATISTIC_INFO", GetType(RSSTA_S_EVENTINPUT), I_T_Statistic_Info)

            ' E_T_MIME is filled as an import as well, so rows the caller already holds in
            ' E_T_Mime are sent to the remote side. A table that still contains rows from a
            ' previous call sends them again.
            Nco3Support.FillImportSapTable(internal_function, "E_T_MIME", GetType(RSRWBSTORE), E_T_Mime)

            ' The helper's Boolean result gates all reading of results. On False nothing is copied
            ' back and E_Subrc holds whatever the invoke helper set, which is why the status
            ' argument is passed to it too.
            If Nco3Support.InvokeRfcFunction(mNCoDestination, internal_function, E_Subrc, Nothing) Then
                ' E_Output is assigned only on this successful path; on every other exit it keeps
                ' the caller's value.
                E_Output = Nco3Support.GetExportParameter(internal_function, "E_OUTPUT")

                ' A nonzero status already in E_Subrc takes precedence over the remote E_SUBRC. If
                ' E_Subrc is 4 after the invoke, it stays 4 even when the remote export reads 0.
                ' If it is 0 and the export reads "8", CInt turns it into 8.
                If E_Subrc = 0 Then
                    E_Subrc = CInt(Nco3Support.GetExportParameter(internal_function, "E_SUBRC"))
                End If

                ' Export tables are written into the caller's collections through their
                ' CollectionBase view. The CType calls compile because each BExTable subclass here
                ' derives from CollectionBase.
                Nco3Support.FillExportSapTable(internal_function, "E_T_MESSAGE", GetType(BICS_PROV_MESSAGE), CType(E_T_Message, CollectionBase), True)

                ' E_T_MIME is read back after the invoke, so the caller's E_T_Mime ends up holding
                ' the remote result rather than the rows it sent; the last argument is True for
                ' both export tables.
                Nco3Support.FillExportSapTable(internal_function, "E_T_MIME", GetType(RSRWBSTORE), CType(E_T_Mime, CollectionBase), True)
            End If
        End If
    End Sub
    
    Public Const X_Message As String = "X_MESSAGE"
End Class

''' <summary>
''' Row of the E_T_MESSAGE table. The properties are plain auto-properties with no validation, so
''' text lengths and formats are whatever the remote side sends, and Context_Id is 0 on a row built
''' locally.
''' </summary>
<System.SerializableAttribute()>  _
Public Class BICS_PROV_MESSAGE

    <System.Xml.Serialization.XmlElementAttribute("CONTEXT_ID", Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)> _
    Public Property Context_Id() As Int32
    
    <System.Xml.Serialization.XmlElementAttribute("MSGTY", Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)> _
    Public Property Msgty() As String
    
    <System.Xml.Serialization.XmlElementAttribute("MSGID", Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)> _
    Public Property Msgid() As String
    
    <System.Xml.Serialization.XmlElementAttribute("MSGNO", Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)> _
    Public Property Msgno() As String
    
    <System.Xml.Serialization.XmlElementAttribute("MSGV1", Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)> _
    Public Property Msgv1() As String
    
    <System.Xml.Serialization.XmlElementAttribute("MSGV2", Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)> _
    Public Property Msgv2() As String
    
    <System.Xml.Serialization.XmlElementAttribute("MSGV3", Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)> _
    Public Property Msgv3() As String
    
    <System.Xml.Serialization.XmlElementAttribute("MSGV4", Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)> _
    Public Property Msgv4() As String
    
    <System.Xml.Serialization.XmlElementAttribute("TEXT", Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)> _
    Public Property Text() As String
    
End Class

''' <summary>
''' Typed collection for BICS_PROV_MESSAGE rows, used as the E_T_Message argument above. Every
''' member delegates to CollectionBase.List, so each change passes through the base class's
''' validation and change hooks. The typed signatures stop wrong row types only at compile time, for
''' code that uses this class directly.
''' </summary>
<System.SerializableAttribute()>  _
Public Class BICS_PROV_T_MESSAGE
    Inherits BExTable

    ''' <summary>
    ''' Declared Overloads, not Overrides. A call made through a variable typed as BExTable binds to
    ''' the base member with the same signature; only calls through this class's own type reach this
    ''' body.
    ''' </summary>
    Public Overloads Function GetElementType() As System.Type
        Return GetType(BICS_PROV_MESSAGE)
    End Function

    ''' <summary>
    ''' Returns a fresh row with all strings Nothing and Context_Id 0. The row is not added to the
    ''' collection, so the caller must Add or Insert it.
    ''' </summary>
    Public Overloads Function CreateNewRow() As Object
        Return New BICS_PROV_MESSAGE
    End Function

    ''' <summary>
    ''' The getter casts what List holds, so a row of another type put in through the untyped IList
    ''' view fails here with InvalidCastException. An index outside 0 to Count - 1 throws
    ''' ArgumentOutOfRangeException.
    ''' </summary>
    Default Public Overloads Property Item(ByVal index As Integer) As BICS_PROV_MESSAGE
        Get
            Return CType(Me.List(index), BICS_PROV_MESSAGE)
        End Get
        Set(ByVal value As BICS_PROV_MESSAGE)
            Me.List(index) = value
        End Set
    End Property

    ''' <summary>
    ''' Returns the position of the new row, which equals the previous Count; on an empty table the
    ''' first Add returns 0.
    ''' </summary>
    Public Function Add(ByVal value As BICS_PROV_MESSAGE) As Integer
        Return Me.List.Add(value)
    End Function

    ''' <summary>
    ''' Valid indexes run from 0 to Count. Inserting at Count appends, and every later row shifts up
    ''' by one.
    ''' </summary>
    Public Sub Insert(ByVal index As Integer, ByVal value As BICS_PROV_MESSAGE)
        Me.List.Insert(index, value)
    End Sub

    ''' <summary>
    ''' The row classes do not override Equals, so IndexOf, Contains and Remove compare references.
    ''' A different row with identical field values yields -1 here and False from Contains.
    ''' </summary>
    Public Function IndexOf(ByVal value As BICS_PROV_MESSAGE) As Integer
        Return Me.List.IndexOf(value)
    End Function

    Public Function Contains(ByVal value As BICS_PROV_MESSAGE) As Boolean
        Return Me.List.Contains(value)
    End Function

    ''' <summary>
    ''' Removes only the first occurrence of that exact instance; CollectionBase's list throws
    ''' ArgumentException when the instance is not present.
    ''' </summary>
    Public Sub Remove(ByVal value As BICS_PROV_MESSAGE)
        Me.List.Remove(value)
    End Sub

    ''' <summary>
    ''' Copies in list order starting at index, so the array needs Count free slots from there. For
    ''' example, 3 rows fit into a length-5 array at index 2 (slots 2 to 4) but throw
    ''' ArgumentException at index 3.
    ''' </summary>
    Public Sub CopyTo(ByVal array() As BICS_PROV_MESSAGE, ByVal index As Integer)
        Me.List.CopyTo(array, index)
    End Sub
End Class

''' <summary>
''' Row holding an Int32 and a string under the element names ID and VALUE, stored in
''' RRS_NET_S_DELTATable.
''' </summary>
<System.SerializableAttribute()>  _
Public Class RRS_NET_S_DELTA

    <System.Xml.Serialization.XmlElementAttribute("ID", Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)> _
    Public Property Id() As Int32
    
    <System.Xml.Serialization.XmlElementAttribute("VALUE", Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)> _
    Public Property Value() As String
    
End Class

''' <summary>
''' Same typed-collection pattern as BICS_PROV_T_MESSAGE, holding RRS_NET_S_DELTA rows. The rules
''' described there apply unchanged: reference equality, index ranges and CopyTo sizing.
''' </summary>
<System.SerializableAttribute()>  _
Public Class RRS_NET_S_DELTATable
    Inherits BExTable

    Public Overloads Function GetElementType() As System.Type
        Return GetType(RRS_NET_S_DELTA)
    End Function

    Public Overloads Function CreateNewRow() As Object
        Return New RRS_NET_S_DELTA
    End Function

    Default Public Overloads Property Item(ByVal index As Integer) As RRS_NET_S_DELTA
        Get
            Return CType(Me.List(index), RRS_NET_S_DELTA)
        End Get
        Set(ByVal value As RRS_NET_S_DELTA)
            Me.List(index) = value
        End Set
    End Property

    Public Function Add(ByVal value As RRS_NET_S_DELTA) As Integer
        Return Me.List.Add(value)
    End Function

    Public Sub Insert(ByVal index As Integer, ByVal value As RRS_NET_S_DELTA)
        Me.List.Insert(index, value)
    End Sub

    Public Function IndexOf(ByVal value As RRS_NET_S_DELTA) As Integer
        Return Me.List.IndexOf(value)
    End Function

    Public Function Contains(ByVal value As RRS_NET_S_DELTA) As Boolean
        Return Me.List.Contains(value)
    End Function

    Public Sub Remove(ByVal value As RRS_NET_S_DELTA)
        Me.List.Remove(value)
    End Sub

    Public Sub CopyTo(ByVal array() As RRS_NET_S_DELTA, ByVal index As Integer)
        Me.List.CopyTo(array, index)
    End Sub
End Class

''' <summary>
''' Row with four Int32 fields and two strings, Content and Vbformat. On a locally created row the
''' Int32 fields are 0 and the strings Nothing until set.
''' </summary>
<System.SerializableAttribute()>  _
Public Class RRX_RANGES

    <System.Xml.Serialization.XmlElementAttribute("X1", Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)> _
    Public Property X1() As Int32
    
    <System.Xml.Serialization.XmlElementAttribute("Y1", Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)> _
    Public Property Y1() As Int32
    
    <System.Xml.Serialization.XmlElementAttribute("X2", Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)> _
    Public Property X2() As Int32
    
    <System.Xml.Serialization.XmlElementAttribute("Y2", Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)> _
    Public Property Y2() As Int32
    
    <System.Xml.Serialization.XmlElementAttribute("CONTENT", Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)> _
    Public Property Content() As String
    
    <System.Xml.Serialization.XmlElementAttribute("VBFORMAT", Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)> _
    Public Property Vbformat() As String
    
End Class

''' <summary>
''' Typed collection of RRX_RANGES rows, behaving like the other BExTable subclasses in this file.
''' </summary>
<System.SerializableAttribute()>  _
Public Class RRX_RANGESTable
    Inherits BExTable

    Public Overloads Function GetElementType() As System.Type
        Return GetType(RRX_RANGES)
    End Function

    Public Overloads Function CreateNewRow() As Object
        Return New RRX_RANGES
    End Function

    Default Public Overloads Property Item(ByVal index As Integer) As RRX_RANGES
        Get
            Return CType(Me.List(index), RRX_RANGES)
        End Get
        Set(ByVal value As RRX_RANGES)
            Me.List(index) = value
        End Set
    End Property

    Public Function Add(ByVal value As RRX_RANGES) As Integer
        Return Me.List.Add(value)
    End Function

    Public Sub Insert(ByVal index As Integer, ByVal value As RRX_RANGES)
        Me.List.Insert(index, value)
    End Sub

    Public Function IndexOf(ByVal value As RRX_RANGES) As Integer
        Return Me.List.IndexOf(value)
    End Function

    Public Function Contains(ByVal value As RRX_RANGES) As Boolean
        Return Me.List.Contains(value)
    End Function

    Public Sub Remove(ByVal value As RRX_RANGES)
        Me.List.Remove(value)
    End Sub

    Public Sub CopyTo(ByVal array() As RRX_RANGES, ByVal index As Integer)
        Me.List.CopyTo(array, index)
    End Sub
End Class

''' <summary>
''' Same fields as RRX_RANGES with a leading Dpno. Being Int16, Dpno accepts only -32768 to 32767,
''' so assigning a wider integer such as 40000 throws OverflowException at run time.
''' </summary>
<System.SerializableAttribute()>  _
Public Class RRX_RANGES_MASS

    <System.Xml.Serialization.XmlElementAttribute("DPNO", Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)> _
    Public Property Dpno() As Int16
    
    <System.Xml.Serialization.XmlElementAttribute("X1", Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)> _
    Public Property X1() As Int32
    
    <System.Xml.Serialization.XmlElementAttribute("Y1", Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)> _
    Public Property Y1() As Int32
    
    <System.Xml.Serialization.XmlElementAttribute("X2", Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)> _
    Public Property X2() As Int32
    
    <System.Xml.Serialization.XmlElementAttribute("Y2", Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)> _
    Public Property Y2() As Int32
    
    <System.Xml.Serialization.XmlElementAttribute("CONTENT", Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)> _
    Public Property Content() As String
    
    <System.Xml.Serialization.XmlElementAttribute("VBFORMAT", Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)> _
    Public Property Vbformat() As String
    
End Class

''' <summary>
''' Collection of RRX_RANGES_MASS rows. Each row carries its own Dpno, so one table can hold rows
''' with different Dpno values side by side, and nothing here groups or sorts them.
''' </summary>
<System.SerializableAttribute()>  _
Public Class RRX_RANGES_MASSTable
    Inherits BExTable

    Public Overloads Function GetElementType() As System.Type
        Return GetType(RRX_RANGES_MASS)
    End Function

    Public Overloads Function CreateNewRow() As Object
        Return New RRX_RANGES_MASS
    End Function

    Default Public Overloads Property Item(ByVal index As Integer) As RRX_RANGES_MASS
        Get
            Return CType(Me.List(index), RRX_RANGES_MASS)
        End Get
        Set(ByVal value As RRX_RANGES_MASS)
            Me.List(index) = value
        End Set
    End Property

    Public Function Add(ByVal value As RRX_RANGES_MASS) As Integer
        Return Me.List.Add(value)
    End Function

    Public Sub Insert(ByVal index As Integer, ByVal value As RRX_RANGES_MASS)
        Me.List.Insert(index, value)
    End Sub

    Public Function IndexOf(ByVal value As RRX_RANGES_MASS) As Integer
        Return Me.List.IndexOf(value)
    End Function

    Public Function Contains(ByVal value As RRX_RANGES_MASS) As Boolean
        Return Me.List.Contains(value)
    End Function

    Public Sub Remove(ByVal value As RRX_RANGES_MASS)
        Me.List.Remove(value)
    End Sub

    Public Sub CopyTo(ByVal array() As RRX_RANGES_MASS, ByVal index As Integer)
        Me.List.CopyTo(array, index)
    End Sub
End Class

''' <summary>
''' Three-string row whose XML names TXTID, FS and TXT match the property names; no field is
''' required or checked.
''' </summary>
<System.SerializableAttribute()>  _
Public Class RRX_TEXT

    <System.Xml.Serialization.XmlElementAttribute("TXTID", Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)> _
    Public Property Txtid() As String
    
    <System.Xml.Serialization.XmlElementAttribute("FS", Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)> _
    Public Property Fs() As String
    
    <System.Xml.Serialization.XmlElementAttribute("TXT", Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)> _
    Public Property Txt() As String
    
End Class

''' <summary>
''' Typed collection of RRX_TEXT rows under the same rules as the other tables.
''' </summary>
<System.SerializableAttribute()>  _
Public Class RRX_TEXTTable
    Inherits BExTable

    Public Overloads Function GetElementType() As System.Type
        Return GetType(RRX_TEXT)
    End Function

    Public Overloads Function CreateNewRow() As Object
        Return New RRX_TEXT
    End Function

    Default Public Overloads Property Item(ByVal index As Integer) As RRX_TEXT
        Get
            Return CType(Me.List(index), RRX_TEXT)
        End Get
        Set(ByVal value As RRX_TEXT)
            Me.List(index) = value
        End Set
    End Property

    Public Function Add(ByVal value As RRX_TEXT) As Integer
        Return Me.List.Add(value)
    End Function

    Public Sub Insert(ByVal index As Integer, ByVal value As RRX_TEXT)
        Me.List.Insert(index, value)
    End Sub

    Public Function IndexOf(ByVal value As RRX_TEXT) As Integer
        Return Me.List.IndexOf(value)
    End Function

    Public Function Contains(ByVal value As RRX_TEXT) As Boolean
        Return Me.List.Contains(value)
    End Function

    Public Sub Remove(ByVal value As RRX_TEXT)
        Me.List.Remove(value)
    End Sub

    Public Sub CopyTo(ByVal array() As RRX_TEXT, ByVal index As Integer)
        Me.List.CopyTo(array, index)
    End Sub
End Class

''' <summary>
''' RRX_TEXT plus a leading Int16 Dpno, with the same range limit as in RRX_RANGES_MASS.
''' </summary>
<System.SerializableAttribute()>  _
Public Class RRX_TEXT_MASS

    <System.Xml.Serialization.XmlElementAttribute("DPNO", Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)> _
    Public Property Dpno() As Int16
    
    <System.Xml.Serialization.XmlElementAttribute("TXTID", Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)> _
    Public Property Txtid() As String
    
    <System.Xml.Serialization.XmlElementAttribute("FS", Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)> _
    Public Property Fs() As String
    
    <System.Xml.Serialization.XmlElementAttribute("TXT", Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)> _
    Public Property Txt() As String
    
End Class

''' <summary>
''' Typed collection of RRX_TEXT_MASS rows; rows with different Dpno values can share one table.
''' </summary>
<System.SerializableAttribute()>  _
Public Class RRX_TEXT_MASSTable
    Inherits BExTable

    Public Overloads Function GetElementType() As System.Type
        Return GetType(RRX_TEXT_MASS)
    End Function

    Public Overloads Function CreateNewRow() As Object
        Return New RRX_TEXT_MASS
    End Function

    Default Public Overloads Property Item(ByVal index As Integer) As RRX_TEXT_MASS
        Get
            Return CType(Me.List(index), RRX_TEXT_MASS)
        End Get
        Set(ByVal value As RRX_TEXT_MASS)
            Me.List(index) = value
        End Set
    End Property

    Public Function Add(ByVal value As RRX_TEXT_MASS) As Integer
        Return Me.List.Add(value)
    End Function

    Public Sub Insert(ByVal index As Integer, ByVal value As RRX_TEXT_MASS)
        Me.List.Insert(index, value)
    End Sub

    Public Function IndexOf(ByVal value As RRX_TEXT_MASS) As Integer
        Return Me.List.IndexOf(value)
    End Function

    Public Function Contains(ByVal value As RRX_TEXT_MASS) As Boolean
        Return Me.List.Contains(value)
    End Function

    Public Sub Remove(ByVal value As RRX_TEXT_MASS)
        Me.List.Remove(value)
    End Sub

    Public Sub CopyTo(ByVal array() As RRX_TEXT_MASS, ByVal index As Integer)
        Me.List.CopyTo(array, index)
    End Sub
End Class

''' <summary>
''' Row of nine string fields. Even SYM_OUTPUTLEN is typed String, so any numeric use needs an
''' explicit conversion by the caller, and an empty or non-numeric value fails only at that
''' conversion.
''' </summary>
<System.SerializableAttribute()>  _
Public Class RRX_TXT_SYMBOLS

    <System.Xml.Serialization.XmlElementAttribute("SYM_TYPE", Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)> _
    Public Property Sym_Type() As String
    
    <System.Xml.Serialization.XmlElementAttribute("SYM_TIMEDEP", Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)> _
    Public Property Sym_Timedep() As String
    
    <System.Xml.Serialization.XmlElementAttribute("SYM_NAME", Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)> _
    Public Property Sym_Name() As String
    
    <System.Xml.Serialization.XmlElementAttribute("SYM_FS", Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)> _
    Public Property Sym_Fs() As String
    
    <System.Xml.Serialization.XmlElementAttribute("SYM_BEGIN_GROUP", Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)> _
    Public Property Sym_Begin_Group() As String
    
    <System.Xml.Serialization.XmlElementAttribute("SYM_CAPTION", Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)> _
    Public Property Sym_Caption() As String
    
    <System.Xml.Serialization.XmlElementAttribute("SYM_VALUE_TYPE", Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)> _
    Public Property Sym_Value_Type() As String
    
    <System.Xml.Serialization.XmlElementAttribute("SYM_VALUE", Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)> _
    Public Property Sym_Value() As String
    
    <System.Xml.Serialization.XmlElementAttribute("SYM_OUTPUTLEN", Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)> _
    Public Property Sym_Outputlen() As String
    
End Class

''' <summary>
''' Typed collection of RRX_TXT_SYMBOLS rows, following the same delegation to CollectionBase.List
''' as the others.
''' </summary>
<System.SerializableAttribute()>  _
Public Class RRX_TXT_SYMBOLSTable
    Inherits BExTable

    Public Overloads Function GetElementType() As System.Type
        Return GetType(RRX_TXT_SYMBOLS)
    End Function

    Public Overloads Function CreateNewRow() As Object
        Return New RRX_TXT_SYMBOLS
    End Function

    Default Public Overloads Property Item(ByVal index As Integer) As RRX_TXT_SYMBOLS
        Get
            Return CType(Me.List(index), RRX_TXT_SYMBOLS)
        End Get
        Set(ByVal value As RRX_TXT_SYMBOLS)
            Me.List(index) = value
        End Set
    End Property

    Public Function Add(ByVal value As RRX_TXT_SYMBOLS) As Integer
        Return Me.List.Add(value)
    End Function

    Public Sub Insert(ByVal index As Integer, ByVal value As RRX_TXT_SYMBOLS)
        Me.List.Insert(index, value)
    End Sub

    Public Function IndexOf(ByVal value As RRX_TXT_SYMBOLS) As Integer
        Return Me.List.IndexOf(value)
    End Function

    Public Function Contains(ByVal value As RRX_TXT_SYMBOLS) As Boolean
        Return Me.List.Contains(value)
    End Function

    Public Sub Remove(ByVal value As RRX_TXT_SYMBOLS)
        Me.List.Remove(value)
    End Sub

    Public Sub CopyTo(ByVal array() As RRX_TXT_SYMBOLS, ByVal index As Integer)
        Me.List.CopyTo(array, index)
    End Sub
End Class

''' <summary>
''' Symbol row with a leading Int16 Dpno followed by the same nine string fields as RRX_TXT_SYMBOLS,
''' in the same order.
''' </summary>
<System.SerializableAttribute()>  _
Public Class RRX_TXT_SYMBOLS_MASS

    <System.Xml.Serialization.XmlElementAttribute("DPNO", Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)> _
    Public Property Dpno() As Int16
    
    <System.Xml.Serialization.XmlElementAttribute("SYM_TYPE", Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)> _
    Public Property Sym_Type() As String
    
    <System.Xml.Serialization.XmlElementAttribute("SYM_TIMEDEP", Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)> _
    Public Property Sym_Timedep() As String
    
    <System.Xml.Serialization.XmlElementAttribute("SYM_NAME", Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)> _
    Public Property Sym_Name() As String
    
    <System.Xml.Serialization.XmlElementAttribute("SYM_FS", Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)> _
    Public Property Sym_Fs() As String
    
    <System.Xml.Serialization.XmlElementAttribute("SYM_BEGIN_GROUP", Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)> _
    Public Property Sym_Begin_Group() As String
    
    <System.Xml.Serialization.XmlElementAttribute("SYM_CAPTION", Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)> _
    Public Property Sym_Caption() As String
    
    <System.Xml.Serialization.XmlElementAttribute("SYM_VALUE_TYPE", Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)> _
    Public Property Sym_Value_Type() As String
    
    <System.Xml.Serialization.XmlElementAttribute("SYM_VALUE", Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)> _
    Public Property Sym_Value() As String
    
    <System.Xml.Serialization.XmlElementAttribute("SYM_OUTPUTLEN", Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)> _
    Public Property Sym_Outputlen() As String
    
End Class

''' <summary>
''' Typed collection holding RRX_TXT_SYMBOLS_MASS rows under the same rules as the other tables.
''' </summary>
<System.SerializableAttribute()>  _
Public Class RRX_TXT_SYMBOLS_MASSTable
    Inherits BExTable

    Public Overloads Function GetElementType() As System.Type
        Return GetType(RRX_TXT_SYMBOLS_MASS)
    End Function

    Public Overloads Function CreateNewRow() As Object
        Return New RRX_TXT_SYMBOLS_MASS
    End Function

    ''' <summary>
    ''' The setter only replaces the row at an existing index and cannot grow the table; Add or
    ''' Insert must be used for that.
    ''' </summary>
    Default Public Overloads Property Item(ByVal index As Integer) As RRX_TXT_SYMBOLS_MASS
        Get
            Return CType(Me.List(index), RRX_TXT_SYMBOLS_MASS)
        End Get
        Set(ByVal value As RRX_TXT_SYMBOLS_MASS)
            Me.List(index) = value
        End Set
    End Property

    Public Function Add(ByVal value As RRX_TXT_SYMBOLS_MASS) As Integer
        Return Me.List.Add(value)
    End Function

    Public Sub Insert(ByVal index As Integer, ByVal value As RRX_TXT_SYMBOLS_MASS)
        Me.List.Insert(index, value)
    End Sub

    Public Function IndexOf(ByVal value As RRX_TXT_SYMBOLS_MASS) As Integer
        Return Me.List.IndexOf(value)
    End Function

    Public Function Contains(ByVal value As RRX_TXT_SYMBOLS_MASS) As Boolean
        Return Me.List.Contains(value)
    End Function

    Public Sub Remove(ByVal value As RRX_TXT_SYMBOLS_MASS)
        Me.List.Remove(value)
    End Sub

    ''' <summary>
    ''' Copies references, not row clones, so editing a row through the array also changes the row
    ''' held in the table.
    ''' </summary>
    Public Sub CopyTo(ByVal array() As RRX_TXT_SYMBOLS_MASS, ByVal index As Integer)
        Me.List.CopyTo(array, index)
    End Sub
End Class

End Namespace
