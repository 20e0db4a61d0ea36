' Defines data rows that can be serialized to XML or copied by the runtime serializers, and a
' strongly typed table class for each row class, covering five record shapes. Every row class
' holds only String properties, each mapped to an unqualified XML element of the same name, so
' every field is carried as text and any conversion to numbers or flags happens outside these
' classes. Each table class inherits BExTable and keeps its rows in the inherited List; its own
' members only cast to and from the row type and pass each call through. GetElementType and
' CreateNewRow in each table name and build the row type that the table holds. The table classes
' have no fields of their own, so row storage, ordering and index checks all come from BExTable's
' List.
Option Explicit On
Option Strict On

Namespace com.sap.bi.et.Communication.RZX0
''' <summary>
''' Serializable allows runtime serializers to copy a row field by field, while the XmlElement
''' attributes control the XmlSerializer form. The table classes are also Serializable and hold
''' these rows, so a table can be serialized this way only if its rows can be too.
''' </summary>
<Serializable()> _
Public Class RSZX_VARIABLES

   ''' <summary>
   ''' Form Unqualified makes XmlSerializer write and expect this element without a namespace, even
   ''' inside a qualified parent. Every property in this file uses the same setting. The property
   ''' defaults to Nothing, and XmlSerializer writes no element for a Nothing string, so an unset
   ''' field and a missing element round-trip to the same state.
   ''' </summary>
   <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)> _
   Public Property VARUNIID() As String

   <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)> _
   Public Property VNAM() As String

   <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)> _
   Public Property TEXT() As String

   <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)> _
   Public Property ICONID() As String

   <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)> _
   Public Property VPARSEL() As String

   <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)> _
   Public Property VERSION() As String

   <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)> _
   Public Property CONTEXT_FREE() As String

   <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)> _
   Public Property VARINPUT() As String

   ''' <summary>
   ''' RSZ_X_COBPRO has a property with this same name, but neither class refers to the other, so
   ''' any matching of rows on this value is left to callers.
   ''' </summary>
   <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)> _
   Public Property IOBJNM() As String

   <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)> _
   Public Property VPROCTP() As String

   <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)> _
   Public Property FLAGR() As String


End Class
''' <summary>
''' Typed collection of RSZX_VARIABLES rows. It declares no fields, so its count, order and storage
''' are those of the List inherited from BExTable.
''' </summary>
<Serializable()> _
Public Class RSZX_VARIABLESTable
   Inherits BExTable

   ''' <summary>
   ''' Returns the same type that CreateNewRow builds. Both methods must change together if the row
   ''' class is replaced, or a caller would build rows of one type while the table reports another.
   ''' </summary>
   Public Function GetElementType() As Type
      Return GetType(RSZX_VARIABLES)
   End Function
   ''' <summary>
   ''' Builds an empty row with every property Nothing and returns it typed as Object, so callers
   ''' must cast it. The new row is not added to the table; a separate call to Add or Insert is
   ''' needed.
   ''' </summary>
   Public Function CreateNewRow() As Object
      Return New RSZX_VARIABLES
   End Function
   ''' <summary>
   ''' Shadows hides the base Item instead of overriding it, so code that holds the table through a
   ''' BExTable reference reaches the base member, not this typed one.
   ''' </summary>
   Default Public Shadows Property Item(ByVal index As Integer) As RSZX_VARIABLES
      Get
         ' CType throws InvalidCastException if the slot at index holds an object of any other
         ' type.
         Return CType(List(index), RSZX_VARIABLES)
      End Get
      Set(ByVal value As RSZX_VARIABLES)
         List(index) = value
      End Set
   End Property

   ''' <summary>
   ''' Returns the position that List.Add reports for the new row, so a caller can keep it for later
   ''' Item access.
   ''' </summary>
   Public Function Add(ByVal value As RSZX_VARIABLES) As Integer
      Return List.Add(value)
   End Function

   ''' <summary>
   ''' Passes index straight to List.Insert, so the valid range and any shifting of later rows are
   ''' those of the inherited List.
   ''' </summary>
   Public Sub Insert(ByVal index As Integer, ByVal value As RSZX_VARIABLES)
      List.Insert(index, value)
   End Sub

   ''' <summary>
   ''' RSZX_VARIABLES does not override Equals, so lookups compare references: two rows with
   ''' identical field values are different rows here unless they are the same instance.
   ''' </summary>
   Public Function IndexOf(ByVal value As RSZX_VARIABLES) As Integer
      Return List.IndexOf(value)
   End Function

   ''' <summary>
   ''' Uses the same reference comparison as IndexOf, so a freshly built copy of a stored row
   ''' reports False.
   ''' </summary>
   Public Function Contains(ByVal value As RSZX_VARIABLES) As Boolean
      Return List.Contains(value)
   End Function

   ''' <summary>
   ''' Removes only a row that is the same instance as the one given; passing a copy with equal
   ''' fields leaves the table unchanged.
   ''' </summary>
   Public Sub Remove(ByVal value As RSZX_VARIABLES)
      List.Remove(value)
   End Sub

   ''' <summary>
   ''' Overloads keeps the base CopyTo available beside this typed form. The target array must have
   ''' room from index onward for every row.
   ''' </summary>
   Public Overloads Sub CopyTo(ByVal array() As RSZX_VARIABLES, ByVal index As Integer)
      List.CopyTo(array, index)
   End Sub
End Class
''' <summary>
''' One record of the attributes table, laid out the same way as RSZX_VARIABLES. ACCESS, TXTLG and
''' several other names also appear on RSZ_X_COBPRO, but the two classes share no type, so code
''' copying values between them must do it property by property.
''' </summary>
<Serializable()> _
Public Class RSZ_X_ATTRIBUTES

   <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)> _
   Public Property CHABASNM() As String

   <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)> _
   Public Property ATTRINM() As String

   ''' <summary>
   ''' POSIT is held as text like every field here. Comparing positions as strings puts "10" before
   ''' "9", so a numeric order needs parsing first.
   ''' </summary>
   <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)> _
   Public Property POSIT() As String

   <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)> _
   Public Property ATTRITP() As String

   <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)> _
   Public Property TXTLG() As String

   <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)> _
   Public Property IOBJTP() As String

   <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)> _
   Public Property DATATP() As String

   <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)> _
   Public Property KYFTP() As String

   <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)> _
   Public Property CHAPRSNT() As String

   <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)> _
   Public Property TXTSHFL() As String

   <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)> _
   Public Property TXTMDFL() As String

   <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)> _
   Public Property TXTLGFL() As String

   <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)> _
   Public Property ACCESS() As String

   <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)> _
   Public Property AUTHRELFL() As String


End Class
''' <summary>
''' Typed collection of RSZ_X_ATTRIBUTES rows with the same pass-through design as
''' RSZX_VARIABLESTable; every member delegates to the inherited List.
''' </summary>
<Serializable()> _
Public Class RSZ_X_ATTRIBUTESTable
   Inherits BExTable
   Public Function GetElementType() As Type
      Return GetType(RSZ_X_ATTRIBUTES)
   End Function
   Public Function CreateNewRow() As Object
      Return New RSZ_X_ATTRIBUTES
   End Function
   Default Public Shadows Property Item(ByVal index As Integer) As RSZ_X_ATTRIBUTES
      Get
         ' Throws InvalidCastException if the stored object is not an RSZ_X_ATTRIBUTES row.
         Return CType(List(index), RSZ_X_ATTRIBUTES)
      End Get
      Set(ByVal value As RSZ_X_ATTRIBUTES)
         List(index) = value
      End Set
   End Property

   Public Function Add(ByVal value As RSZ_X_ATTRIBUTES) As Integer
      Return List.Add(value)
   End Function

   Public Sub Insert(ByVal index As Integer, ByVal value As RSZ_X_ATTRIBUTES)
      List.Insert(index, value)
   End Sub

   ''' <summary>
   ''' RSZ_X_ATTRIBUTES keeps the default Equals, so IndexOf, Contains and Remove match by instance,
   ''' not by field values.
   ''' </summary>
   Public Function IndexOf(ByVal value As RSZ_X_ATTRIBUTES) As Integer
      Return List.IndexOf(value)
   End Function

   Public Function Contains(ByVal value As RSZ_X_ATTRIBUTES) As Boolean
      Return List.Contains(value)
   End Function

   Public Sub Remove(ByVal value As RSZ_X_ATTRIBUTES)
      List.Remove(value)
   End Sub

   Public Overloads Sub CopyTo(ByVal array() As RSZ_X_ATTRIBUTES, ByVal index As Integer)
      List.CopyTo(array, index)
   End Sub
End Class
''' <summary>
''' One record of the calculation table. Each numbered AGGRCHA property is its own fixed element
''' rather than an item in a list, so supporting another such value means declaring a new property.
''' </summary>
<Serializable()> _
Public Class RSZ_X_CALC

   <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)> _
   Public Property ELTUID() As String

   ''' <summary>
   ''' STEPNR is text, so ordering steps by comparing strings would place "10" before "2"; parse it
   ''' before sorting.
   ''' </summary>
   <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)> _
   Public Property STEPNR() As String

   <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)> _
   Public Property OPERA() As String

   <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)> _
   Public Property O1FLG() As String

   <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)> _
   Public Property OPER1() As String

   <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)> _
   Public Property O2FLG() As String

   <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)> _
   Public Property OPER2() As String

   <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)> _
   Public Property CALLATE() As String

   <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)> _
   Public Property SIMPL() As String

   <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)> _
   Public Property AGGRGEN() As String

   <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)> _
   Public Property AGGREXC() As String

   <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)> _
   Public Property AGGRCHA() As String

   <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)> _
   Public Property WHFAC() As String

   <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)> _
   Public Property MEFAC() As String

   <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)> _
   Public Property EXOT() As String

   <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)> _
   Public Property AGGRCHA2() As String

   <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)> _
   Public Property AGGRCHA3() As String

   <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)> _
   Public Property AGGRCHA4() As String

   <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)> _
   Public Property AGGRCHA5() As String

   <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)> _
   Public Property AGGREXCLUDE() As String


End Class
''' <summary>
''' Typed collection of RSZ_X_CALC rows. Rows keep the order in which they were added or inserted,
''' and nothing here sorts them by STEPNR or any other field.
''' </summary>
<Serializable()> _
Public Class RSZ_X_CALCTable
   Inherits BExTable
   Public Function GetElementType() As Type
      Return GetType(RSZ_X_CALC)
   End Function
   ''' <summary>
   ''' Returns a row with every property Nothing; serializing it unchanged writes an RSZ_X_CALC
   ''' element with no children.
   ''' </summary>
   Public Function CreateNewRow() As Object
      Return New RSZ_X_CALC
   End Function
   Default Public Shadows Property Item(ByVal index As Integer) As RSZ_X_CALC
      Get
         ' Throws InvalidCastException if the slot holds anything other than an RSZ_X_CALC.
         Return CType(List(index), RSZ_X_CALC)
      End Get
      Set(ByVal value As RSZ_X_CALC)
         List(index) = value
      End Set
   End Property

   Public Function Add(ByVal value As RSZ_X_CALC) As Integer
      Return List.Add(value)
   End Function

   Public Sub Insert(ByVal index As Integer, ByVal value As RSZ_X_CALC)
      List.Insert(index, value)
   End Sub

   Public Function IndexOf(ByVal value As RSZ_X_CALC) As Integer
      Return List.IndexOf(value)
   End Function

   ''' <summary>
   ''' Matches by reference, because RSZ_X_CALC keeps the default Equals.
   ''' </summary>
   Public Function Contains(ByVal value As RSZ_X_CALC) As Boolean
      Return List.Contains(value)
   End Function

   Public Sub Remove(ByVal value As RSZ_X_CALC)
      List.Remove(value)
   End Sub

   Public Overloads Sub CopyTo(ByVal array() As RSZ_X_CALC, ByVal index As Integer)
      List.CopyTo(array, index)
   End Sub
End Class
''' <summary>
''' One record of the cell table. RSZ_X_CALC also has an ELTUID property, but neither class refers
''' to the other, so any matching of rows on it is left to callers.
''' </summary>
<Serializable()> _
Public Class RSZ_X_CEL

   <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)> _
   Public Property ELTUID() As String

   <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)> _
   Public Property MEMUID1() As String

   <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)> _
   Public Property MEMUID2() As String

   <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)> _
   Public Property CELLTP() As String


End Class
''' <summary>
''' Typed collection of RSZ_X_CEL rows, built on the same pattern as the other tables in this file.
''' </summary>
<Serializable()> _
Public Class RSZ_X_CELTable
   Inherits BExTable
   Public Function GetElementType() As Type
      Return GetType(RSZ_X_CEL)
   End Function
   Public Function CreateNewRow() As Object
      Return New RSZ_X_CEL
   End Function
   Default Public Shadows Property Item(ByVal index As Integer) As RSZ_X_CEL
      Get
         ' Throws InvalidCastException if the stored object is not an RSZ_X_CEL.
         Return CType(List(index), RSZ_X_CEL)
      End Get
      Set(ByVal value As RSZ_X_CEL)
         List(index) = value
      End Set
   End Property

   Public Function Add(ByVal value As RSZ_X_CEL) As Integer
      Return List.Add(value)
   End Function

   Public Sub Insert(ByVal index As Integer, ByVal value As RSZ_X_CEL)
      List.Insert(index, value)
   End Sub

   Public Function IndexOf(ByVal value As RSZ_X_CEL) As Integer
      Return List.IndexOf(value)
   End Function

   ''' <summary>
   ''' Two RSZ_X_CEL rows with identical ELTUID, MEMUID1, MEMUID2 and CELLTP are still different
   ''' entries here unless they are the same instance.
   ''' </summary>
   Public Function Contains(ByVal value As RSZ_X_CEL) As Boolean
      Return List.Contains(value)
   End Function

   Public Sub Remove(ByVal value As RSZ_X_CEL)
      List.Remove(value)
   End Sub

   Public Overloads Sub CopyTo(ByVal array() As RSZ_X_CEL, ByVal index As Integer)
      List.CopyTo(array, index)
   End Sub
End Class
''' <summary>
''' One record of the COBPRO table and the widest row class in this file. Every flag-like and
''' numeric-looking property is still a String, so callers must check for Nothing before parsing
''' one.
''' </summary>
<Serializable()> _
Public Class RSZ_X_COBPRO

   <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)> _
   Public Property INFOCUBE() As String

   <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)> _
   Public Property DIMENSION() As String

   <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)> _
   Public Property IOBJNM() As String

   <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)> _
   Public Property IOBJTP() As String

   ''' <summary>
   ''' DECIMALS is text: a value such as "2" must be converted to a number before arithmetic, and
   ''' Nothing when the element was missing.
   ''' </summary>
   <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)> _
   Public Property DECIMALS() As String

   <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)> _
   Public Property CHABASNM() As String

   <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)> _
   Public Property CMPSTA() As String

   <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)> _
   Public Property CHACONST() As String

   <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)> _
   Public Property CHAPRSNT() As String

   <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)> _
   Public Property CHANAV() As String

   <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)> _
   Public Property CHASEL() As String

   <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)> _
   Public Property NOVALFL() As String

   <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)> _
   Public Property ATTRIBFL() As String

   <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)> _
   Public Property TXTSH() As String

   <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)> _
   Public Property TXTLG() As String

   <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)> _
   Public Property HIETABFL() As String

   <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)> _
   Public Property HIEVERFL() As String

   <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)> _
   Public Property HIENMTFL() As String

   <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)> _
   Public Property SIDMONFL() As String

   <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)> _
   Public Property VAREXIST() As String

   <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)> _
   Public Property AGGRGEN() As String

   <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)> _
   Public Property AGGREXC() As String

   <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)> _
   Public Property AGGRCHA() As String

   <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)> _
   Public Property KYFTP() As String

   <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)> _
   Public Property INTTP() As String

   <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)> _
   Public Property TXTSHFL() As String

   <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)> _
   Public Property TXTMDFL() As String

   <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)> _
   Public Property TXTLGFL() As String

   <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)> _
   Public Property GISTP() As String

   <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)> _
   Public Property GISATTRINM() As String

   <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)> _
   Public Property LOWERCASE() As String

   <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)> _
   Public Property F4DEFAULT() As String

   <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)> _
   Public Property F4QUERYEXEC() As String

   <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)> _
   Public Property KYFDECIM() As String

   <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)> _
   Public Property KYFPRSNT() As String

   <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)> _
   Public Property IS_CHABAS() As String

   <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)> _
   Public Property ACCESS() As String

   <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)> _
   Public Property HIETIMEDEP() As String

   <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)> _
   Public Property HIESTRTIMEDEP() As String


End Class
''' <summary>
''' Typed collection of RSZ_X_COBPRO rows. Like the other tables it has no state of its own and
''' delegates every operation to the inherited List.
''' </summary>
<Serializable()> _
Public Class RSZ_X_COBPROTable
   Inherits BExTable
   Public Function GetElementType() As Type
      Return GetType(RSZ_X_COBPRO)
   End Function
   ''' <summary>
   ''' The returned row is not in the table until it is passed to Add or Insert.
   ''' </summary>
   Public Function CreateNewRow() As Object
      Return New RSZ_X_COBPRO
   End Function
   Default Public Shadows Property Item(ByVal index As Integer) As RSZ_X_COBPRO
      Get
         ' Throws InvalidCastException if the slot holds anything other than an RSZ_X_COBPRO.
         Return CType(List(index), RSZ_X_COBPRO)
      End Get
      Set(ByVal value As RSZ_X_COBPRO)
         List(index) = value
      End Set
   End Property

   Public Function Add(ByVal value As RSZ_X_COBPRO) As Integer
      Return List.Add(value)
   End Function

   Public Sub Insert(ByVal index As Integer, ByVal value As RSZ_X_COBPRO)
      List.Insert(index, value)
   End Sub

   ''' <summary>
   ''' Returns the position of the same instance only, because RSZ_X_COBPRO does not override
   ''' Equals.
   ''' </summary>
   Public Function IndexOf(ByVal value As RSZ_X_COBPRO) As Integer
      Return List.IndexOf(value)
   End Function

   Public Function Contains(ByVal value As RSZ_X_COBPRO) As Boolean
      Return List.Contains(value)
   End Function

   Public Sub Remove(ByVal value As RSZ_X_COBPRO)
      List.Remove(value)
   End Sub

   ''' <summary>
   ''' The target array must have room from index onward for all rows.
   ''' </summary>
   Public Overloads Sub CopyTo(ByVal array() As RSZ_X_COBPRO, ByVal index As Integer)
      List.CopyTo(array, index)
   End Sub
End Class
End Namespace
