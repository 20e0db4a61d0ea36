' Defines two row shapes, RSZ_X_ELTPRIO with twelve text columns and RSZ_X_ELTPRIO_2 with five,
' plus a typed table class for each that wraps the List inherited from BExTable. Each row property
' reads and writes one private field and is mapped by XmlElementAttribute to an unqualified
' element, so XmlSerializer output follows those attribute strings. Each table class adds strongly
' typed indexing, adding, inserting, searching, removing and copying over the shared List.
' GetElementType and CreateNewRow let generic code discover and build the row type. Option Strict
' Off permits implicit narrowing and late binding in the whole file.
Option Strict Off
Option Explicit On

Imports System

Namespace com.sap.bi.et.Communication.RZX0
    
    ''' <summary>
    ''' SerializableAttribute makes the private fields, not the properties, the state captured by
    ''' runtime serialization, so renaming an underscore field changes that format even when the XML
    ''' stays the same.
    ''' </summary>
    <System.SerializableAttribute()>  _
    Public Class RSZ_X_ELTPRIO
        
        ''' <summary>
        ''' Every column is a String, including the counter-like ones, so nothing is parsed or
        ''' range-checked here; a field left Nothing is omitted by XmlSerializer because no
        ''' IsNullable is set.
        ''' </summary>
        Private _COMPUID As String
        
        Private _ELTUID As String
        
        Private _NUM_SCALE_CNT As String
        
        Private _NUM_PREC_CNT As String
        
        Private _TCUR_CNT As String
        
        Private _CTTNM_CNT As String
        
        Private _SIGNINV_CNT As String
        
        Private _EMPHASIS_CNT As String
        
        Private _FML_COLLSN_CNT As String
        
        Private _PLEVEL_CNT As String
        
        Private _CUMUL_CNT As String
        
        Private _LAGGR_CNT As String
        
        ''' <summary>
        ''' The attribute string fixes the element name, so renaming the property leaves the XML
        ''' unchanged, while editing the string changes what is read and written; Unqualified keeps
        ''' the element out of a namespace of its own.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute("COMPUID", Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
        Public Property COMPUID() As String
            Get
                Return Me._COMPUID
            End Get
            Set
                Me._COMPUID = value
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute("ELTUID", Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
        Public Property ELTUID() As String
            Get
                Return Me._ELTUID
            End Get
            Set
                Me._ELTUID = value
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute("NUM_SCALE_CNT", Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
        Public Property NUM_SCALE_CNT() As String
            Get
                Return Me._NUM_SCALE_CNT
            End Get
            Set
                Me._NUM_SCALE_CNT = value
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute("NUM_PREC_CNT", Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
        Public Property NUM_PREC_CNT() As String
            Get
                Return Me._NUM_PREC_CNT
            End Get
            Set
                Me._NUM_PREC_CNT = value
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute("TCUR_CNT", Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
        Public Property TCUR_CNT() As String
            Get
                Return Me._TCUR_CNT
            End Get
            Set
                Me._TCUR_CNT = value
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute("CTTNM_CNT", Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
        Public Property CTTNM_CNT() As String
            Get
                Return Me._CTTNM_CNT
            End Get
            Set
                Me._CTTNM_CNT = value
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute("SIGNINV_CNT", Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
        Public Property SIGNINV_CNT() As String
            Get
                Return Me._SIGNINV_CNT
            End Get
            Set
                Me._SIGNINV_CNT = value
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute("EMPHASIS_CNT", Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
        Public Property EMPHASIS_CNT() As String
            Get
                Return Me._EMPHASIS_CNT
            End Get
            Set
                Me._EMPHASIS_CNT = value
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute("FML_COLLSN_CNT", Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
        Public Property FML_COLLSN_CNT() As String
            Get
                Return Me._FML_COLLSN_CNT
            End Get
            Set
                Me._FML_COLLSN_CNT = value
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute("PLEVEL_CNT", Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
        Public Property PLEVEL_CNT() As String
            Get
                Return Me._PLEVEL_CNT
            End Get
            Set
                Me._PLEVEL_CNT = value
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute("CUMUL_CNT", Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
        Public Property CUMUL_CNT() As String
            Get
                Return Me._CUMUL_CNT
            End Get
            Set
                Me._CUMUL_CNT = value
            End Set
        End Property
        
        ''' <summary>
        ''' A new column needs its own field and property pair; without an XmlElementAttribute the
        ''' property name itself becomes the element name.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute("LAGGR_CNT", Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
        Public Property LAGGR_CNT() As String
            Get
                Return Me._LAGGR_CNT
            End Get
            Set
                Me._LAGGR_CNT = value
            End Set
        End Property
    End Class
    
    ''' <summary>
    ''' Rows sit in the inherited List as Object, so the typed members below are what keep stored
    ''' items of type RSZ_X_ELTPRIO.
    ''' </summary>
    <System.SerializableAttribute()>  _
    Public Class RSZ_X_ELTPRIOTable
        Inherits BExTable
        
        ''' <summary>
        ''' Returns the row Type so code handling any BExTable descendant can reflect over the
        ''' columns without naming this class.
        ''' </summary>
        Public Function GetElementType() As Type
            Return GetType(RSZ_X_ELTPRIO)
        End Function
        
        ''' <summary>
        ''' Returns an empty row typed as Object with every field Nothing; the caller must cast it
        ''' and call Add, since creating a row does not put it in the table.
        ''' </summary>
        Public Function CreateNewRow() As Object
            Return New RSZ_X_ELTPRIO
        End Function
        
        Default Public Property Item(ByVal index As Integer) As RSZ_X_ELTPRIO
            Get
                ' CType throws InvalidCastException if the item at index is not an RSZ_X_ELTPRIO,
                ' for example after something wrote to List around these typed members.
                Return CType(List(index),RSZ_X_ELTPRIO)
            End Get
            Set
                List(index) = value
            End Set
        End Property
        
        ''' <summary>
        ''' Returns the position List.Add reports, by the IList convention 0 for the first row added
        ''' to an empty table.
        ''' </summary>
        Public Function Add(ByVal value As RSZ_X_ELTPRIO) As Integer
            Return List.Add(value)
        End Function
        
        Public Sub Insert(ByVal index As Integer, ByVal value As RSZ_X_ELTPRIO)
            List.Insert(index, value)
        End Sub
        
        ''' <summary>
        ''' Matching uses Equals, which RSZ_X_ELTPRIO does not override, so only the same instance
        ''' is found; a separate row with identical values gives -1 under the IList convention, and
        ''' Contains answers False alike.
        ''' </summary>
        Public Function IndexOf(ByVal value As RSZ_X_ELTPRIO) As Integer
            Return List.IndexOf(value)
        End Function
        
        Public Function Contains(ByVal value As RSZ_X_ELTPRIO) As Boolean
            Return List.Contains(value)
        End Function
        
        ''' <summary>
        ''' Removal also goes by instance identity, so the argument must be the very object taken
        ''' from this table.
        ''' </summary>
        Public Sub Remove(ByVal value As RSZ_X_ELTPRIO)
            List.Remove(value)
        End Sub
        
        ''' <summary>
        ''' Copies rows into array starting at index, so the array needs room for every row from
        ''' that position on.
        ''' </summary>
        Public Sub CopyTo(ByVal array() As RSZ_X_ELTPRIO, ByVal index As Integer)
            List.CopyTo(array, index)
        End Sub
    End Class
    
    ''' <summary>
    ''' Same pattern as RSZ_X_ELTPRIO with a different set of columns, sharing only COMPUID and
    ''' ELTUID with it.
    ''' </summary>
    <System.SerializableAttribute()>  _
    Public Class RSZ_X_ELTPRIO_2
        
        Private _COMPUID As String
        
        Private _ELTUID As String
        
        ''' <summary>
        ''' As above, values are kept as text, with no conversion or validation in this class.
        ''' </summary>
        Private _INPUTABLE_CNT As String
        
        Private _UOMNM_CNT As String
        
        Private _DIS_CNT As String
        
        <System.Xml.Serialization.XmlElementAttribute("COMPUID", Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
        Public Property COMPUID() As String
            Get
                Return Me._COMPUID
            End Get
            Set
                Me._COMPUID = value
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute("ELTUID", Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
        Public Property ELTUID() As String
            Get
                Return Me._ELTUID
            End Get
            Set
                Me._ELTUID = value
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute("INPUTABLE_CNT", Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
        Public Property INPUTABLE_CNT() As String
            Get
                Return Me._INPUTABLE_CNT
            End Get
            Set
                Me._INPUTABLE_CNT = value
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute("UOMNM_CNT", Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
        Public Property UOMNM_CNT() As String
            Get
                Return Me._UOMNM_CNT
            End Get
            Set
                Me._UOMNM_CNT = value
            End Set
        End Property
        
        ''' <summary>
        ''' Last column of this row; its element name comes only from the attribute string, not from
        ''' the property name.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute("DIS_CNT", Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
        Public Property DIS_CNT() As String
            Get
                Return Me._DIS_CNT
            End Get
            Set
                Me._DIS_CNT = value
            End Set
        End Property
    End Class
    
    ''' <summary>
    ''' Typed table for RSZ_X_ELTPRIO_2 rows over the same inherited List.
    ''' </summary>
    <System.SerializableAttribute()>  _
    Public Class RSZ_X_ELTPRIO_2Table
        Inherits BExTable
        
        Public Function GetElementType() As Type
            Return GetType(RSZ_X_ELTPRIO_2)
        End Function
        
        ''' <summary>
        ''' The new row is not added to the table; the caller casts it and passes it to Add.
        ''' </summary>
        Public Function CreateNewRow() As Object
            Return New RSZ_X_ELTPRIO_2
        End Function
        
        Default Public Property Item(ByVal index As Integer) As RSZ_X_ELTPRIO_2
            Get
                ' Throws InvalidCastException if the stored item is of another type, such as an
                ' RSZ_X_ELTPRIO placed in List directly.
                Return CType(List(index),RSZ_X_ELTPRIO_2)
            End Get
            Set
                List(index) = value
            End Set
        End Property
        
        Public Function Add(ByVal value As RSZ_X_ELTPRIO_2) As Integer
            Return List.Add(value)
        End Function
        
        Public Sub Insert(ByVal index As Integer, ByVal value As RSZ_X_ELTPRIO_2)
            List.Insert(index, value)
        End Sub
        
        ''' <summary>
        ''' RSZ_X_ELTPRIO_2 does not override Equals either, so lookups match instances, not field
        ''' values.
        ''' </summary>
        Public Function IndexOf(ByVal value As RSZ_X_ELTPRIO_2) As Integer
            Return List.IndexOf(value)
        End Function
        
        Public Function Contains(ByVal value As RSZ_X_ELTPRIO_2) As Boolean
            Return List.Contains(value)
        End Function
        
        Public Sub Remove(ByVal value As RSZ_X_ELTPRIO_2)
            List.Remove(value)
        End Sub
        
        ''' <summary>
        ''' The target array must be typed RSZ_X_ELTPRIO_2 and have room from index onward for all
        ''' rows.
        ''' </summary>
        Public Sub CopyTo(ByVal array() As RSZ_X_ELTPRIO_2, ByVal index As Integer)
            List.CopyTo(array, index)
        End Sub
    End Class
End Namespace
