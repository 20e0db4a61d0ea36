' Defines XML-serializable row records and a typed collection for each. Every row class keeps
' private backing fields behind public properties, and each property is bound by XmlElement to an
' unqualified element whose name is fixed in the attribute, so XmlSerializer reads and writes each
' row as a flat record of child elements. Each Table class pairs with one row class. It inherits
' BExTable, reports its row type through GetElementType, makes empty rows through CreateNewRow,
' and passes its typed add, insert, lookup, removal and copy calls to the inherited List. No other
' state is shared, and no call order is required.
Imports System
Imports System.Xml.Serialization
Imports System.Web.Services.Protocols
Imports System.ComponentModel


Namespace com.sap.bi.et.Communication.RRXWS

''' <summary>
''' Plain record of five strings. Every field starts as Nothing, and XmlSerializer leaves out the
''' element of a String property that is still Nothing, so a freshly made row writes no child
''' elements.
''' </summary>
<Serializable()> _
Public Class RRX_ATTR_DATA
		
	'CHRNL-TUPOR
	Private _TUPLE_ORDINAL as [String]
	
	''' <summary>
	''' The string in XmlElement, not the property name, sets the element name in the XML. Renaming
	''' the property keeps the format only while this argument stays unchanged. Unqualified means
	''' the child element carries no namespace prefix of its own.
	''' </summary>
	<XmlElement("TUPLE_ORDINAL",Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)> _
	Public Property TUPLE_ORDINAL() As [String]
		Get
			Return _TUPLE_ORDINAL
		End Get
		Set
			' The value is stored exactly as given, with no trimming or checking, so an empty
			' string and Nothing both pass through unchanged; the other setters in this file
			' behave the same way.
			_TUPLE_ORDINAL = Value
		End Set
	End Property
	
	'CHRNL-CHANM
	Private _CHANM as [String]
	
	<XmlElement("CHANM",Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)> _
	Public Property CHANM() As [String]
		Get
			Return _CHANM
		End Get
		Set
			_CHANM = Value
		End Set
	End Property
	
	'CHRNL-ATTRINM
	Private _ATTRINM as [String]
	
	<XmlElement("ATTRINM",Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)> _
	Public Property ATTRINM() As [String]
		Get
			Return _ATTRINM
		End Get
		Set
			_ATTRINM = Value
		End Set
	End Property
	
	'CHRNL-ATTRIVL
	Private _ATTRIVL as [String]
	
	<XmlElement("ATTRIVL",Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)> _
	Public Property ATTRIVL() As [String]
		Get
			Return _ATTRIVL
		End Get
		Set
			_ATTRIVL = Value
		End Set
	End Property
	
	'CHRNL-CAPTION
	Private _CAPTION as [String]
	
	<XmlElement("CAPTION",Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)> _
	Public Property CAPTION() As [String]
		Get
			Return _CAPTION
		End Get
		Set
			_CAPTION = Value
		End Set
	End Property
	
End Class


''' <summary>
''' Typed front over the inherited List. Its own signatures accept and return only RRX_ATTR_DATA,
''' while storage and counting come from BExTable.
''' </summary>
<Serializable()> _
Public Class RRX_ATTR_DATATable
	Inherits BExTable
	''' <summary>
	''' Reports the row type, so code that holds only the table can learn what kind of element it
	''' contains.
	''' </summary>
	Public Function GetElementType() As System.Type
        Return GetType(RRX_ATTR_DATA)
    End Function
	
    ''' <summary>
    ''' Returns a new empty row typed as Object. The row is not added to the table, so the caller
    ''' must cast it and pass it to Add or Insert.
    ''' </summary>
    Public Function CreateNewRow() As Object
        Return New RRX_ATTR_DATA()
    End Function
	
	''' <summary>
	''' This property does not override a base member. If BExTable declares an Item with the same
	''' parameter, a call through a BExTable reference binds to the base version instead of this
	''' one.
	''' </summary>
	Default Public Overloads Property Item(index As Integer) As RRX_ATTR_DATA
        Get
            ' DirectCast throws InvalidCastException when the stored element is another type, for
            ' example one placed into List without these typed methods. A stored Nothing comes
            ' back as Nothing.
            Return DirectCast(List(index), RRX_ATTR_DATA)
        End Get
        Set(value As RRX_ATTR_DATA)
            ' Replaces the element at that position in place, so the count stays the same.
            List(index) = value
        End Set
    End Property
	
	''' <summary>
	''' Returns the position that List.Add reports, which a caller can later pass to Item.
	''' </summary>
	Public Function Add(value As RRX_ATTR_DATA) As Integer
        Return List.Add(value)
    End Function
	
	''' <summary>
	''' Elements at index and after it move up by one, so a position saved from an earlier Add may
	''' no longer point at the same row.
	''' </summary>
	Public Sub Insert(index As Integer, value As RRX_ATTR_DATA)
        List.Insert(index, value)
    End Sub
	
	''' <summary>
	''' The row classes in this file do not override Equals, so the match is by instance. A new row
	''' whose fields equal a stored row's fields still gives -1.
	''' </summary>
	Public Function IndexOf(value As RRX_ATTR_DATA) As Integer
        Return List.IndexOf(value)
    End Function
	
	''' <summary>
	''' Uses the same instance match as IndexOf, so an equal-looking copy is reported as absent.
	''' </summary>
	Public Function Contains(value As RRX_ATTR_DATA) As Boolean
        Return List.Contains(value)
    End Function
	
	''' <summary>
	''' Finds the element to remove by the same instance match as IndexOf.
	''' </summary>
	Public Sub Remove(value As RRX_ATTR_DATA)
        List.Remove(value)
    End Sub
	
	''' <summary>
	''' The target must be an RRX_ATTR_DATA array with room from index onward for every element in
	''' the table.
	''' </summary>
	Public Sub CopyTo(array As RRX_ATTR_DATA(), index As Integer)
        List.CopyTo(array, index)
    End Sub
	
End Class


''' <summary>
''' Five-string record that shares the CHANM, ATTRINM and CAPTION element names with RRX_ATTR_DATA.
''' The two classes are unrelated types, so a row of one cannot be stored in the other's table.
''' </summary>
<Serializable()> _
Public Class RRX_AXIS_ATTRS
		
	'_RRI_AXIS_ATTRS-AXIS
	Private _AXIS as [String]
	
	<XmlElement("AXIS",Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)> _
	Public Property AXIS() As [String]
		Get
			Return _AXIS
		End Get
		Set
			_AXIS = Value
		End Set
	End Property
	
	'_RRI_AXIS_ATTRS-CHANM
	Private _CHANM as [String]
	
	<XmlElement("CHANM",Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)> _
	Public Property CHANM() As [String]
		Get
			Return _CHANM
		End Get
		Set
			_CHANM = Value
		End Set
	End Property
	
	'_RRI_AXIS_ATTRS-ATTRINM
	Private _ATTRINM as [String]
	
	<XmlElement("ATTRINM",Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)> _
	Public Property ATTRINM() As [String]
		Get
			Return _ATTRINM
		End Get
		Set
			_ATTRINM = Value
		End Set
	End Property
	
	'_RRI_AXIS_ATTRS-CHAPRSNT
	Private _CHAPRSNT as [String]
	
	<XmlElement("CHAPRSNT",Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)> _
	Public Property CHAPRSNT() As [String]
		Get
			Return _CHAPRSNT
		End Get
		Set
			_CHAPRSNT = Value
		End Set
	End Property
	
	'CHRNL-CAPTION
	Private _CAPTION as [String]
	
	<XmlElement("CAPTION",Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)> _
	Public Property CAPTION() As [String]
		Get
			Return _CAPTION
		End Get
		Set
			_CAPTION = Value
		End Set
	End Property
	
End Class


''' <summary>
''' Same delegating pattern as RRX_ATTR_DATATable, bound to RRX_AXIS_ATTRS.
''' </summary>
<Serializable()> _
Public Class RRX_AXIS_ATTRSTable
	Inherits BExTable
	Public Function GetElementType() As System.Type
        Return GetType(RRX_AXIS_ATTRS)
    End Function
	
    ''' <summary>
    ''' Each call gives a separate instance, so two rows made this way never match each other
    ''' through IndexOf or Contains.
    ''' </summary>
    Public Function CreateNewRow() As Object
        Return New RRX_AXIS_ATTRS()
    End Function
	
	Default Public Overloads Property Item(index As Integer) As RRX_AXIS_ATTRS
        Get
            ' The cast succeeds only for an RRX_AXIS_ATTRS or Nothing. Anything else stored in
            ' List throws here.
            Return DirectCast(List(index), RRX_AXIS_ATTRS)
        End Get
        Set(value As RRX_AXIS_ATTRS)
            List(index) = value
        End Set
    End Property
	
	''' <summary>
	''' Adds the row as the same instance, so later changes through the caller's reference show up
	''' in the table.
	''' </summary>
	Public Function Add(value As RRX_AXIS_ATTRS) As Integer
        Return List.Add(value)
    End Function
	
	Public Sub Insert(index As Integer, value As RRX_AXIS_ATTRS)
        List.Insert(index, value)
    End Sub
	
	Public Function IndexOf(value As RRX_AXIS_ATTRS) As Integer
        Return List.IndexOf(value)
    End Function
	
	Public Function Contains(value As RRX_AXIS_ATTRS) As Boolean
        Return List.Contains(value)
    End Function
	
	Public Sub Remove(value As RRX_AXIS_ATTRS)
        List.Remove(value)
    End Sub
	
	Public Sub CopyTo(array As RRX_AXIS_ATTRS(), index As Integer)
        List.CopyTo(array, index)
    End Sub
	
End Class


''' <summary>
''' Differs from RRX_AXIS_ATTRS only by CHATYP in place of ATTRINM. XML written from one class and
''' read as the other loses that element's value, because XmlSerializer skips elements it has no
''' property for.
''' </summary>
<Serializable()> _
Public Class RRX_AXIS_CHARS
		
	'_RRI_AXIS_CHARS-AXIS
	Private _AXIS as [String]
	
	<XmlElement("AXIS",Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)> _
	Public Property AXIS() As [String]
		Get
			Return _AXIS
		End Get
		Set
			_AXIS = Value
		End Set
	End Property
	
	'_RRI_AXIS_CHARS-CHANM
	Private _CHANM as [String]
	
	<XmlElement("CHANM",Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)> _
	Public Property CHANM() As [String]
		Get
			Return _CHANM
		End Get
		Set
			_CHANM = Value
		End Set
	End Property
	
	'_RRI_AXIS_CHARS-CHAPRSNT
	Private _CHAPRSNT as [String]
	
	<XmlElement("CHAPRSNT",Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)> _
	Public Property CHAPRSNT() As [String]
		Get
			Return _CHAPRSNT
		End Get
		Set
			_CHAPRSNT = Value
		End Set
	End Property
	
	'_RRI_AXIS_CHARS-CHATYP
	Private _CHATYP as [String]
	
	<XmlElement("CHATYP",Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)> _
	Public Property CHATYP() As [String]
		Get
			Return _CHATYP
		End Get
		Set
			_CHATYP = Value
		End Set
	End Property
	
	'CHRNL-CAPTION
	Private _CAPTION as [String]
	
	<XmlElement("CAPTION",Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)> _
	Public Property CAPTION() As [String]
		Get
			Return _CAPTION
		End Get
		Set
			_CAPTION = Value
		End Set
	End Property
	
End Class


''' <summary>
''' Typed collection for RRX_AXIS_CHARS, built the same way as the other Table classes here.
''' </summary>
<Serializable()> _
Public Class RRX_AXIS_CHARSTable
	Inherits BExTable
	Public Function GetElementType() As System.Type
        Return GetType(RRX_AXIS_CHARS)
    End Function
	
    Public Function CreateNewRow() As Object
        Return New RRX_AXIS_CHARS()
    End Function
	
	Default Public Overloads Property Item(index As Integer) As RRX_AXIS_CHARS
        Get
            ' Throws InvalidCastException if the element at index is not an RRX_AXIS_CHARS.
            Return DirectCast(List(index), RRX_AXIS_CHARS)
        End Get
        Set(value As RRX_AXIS_CHARS)
            List(index) = value
        End Set
    End Property
	
	Public Function Add(value As RRX_AXIS_CHARS) As Integer
        Return List.Add(value)
    End Function
	
	Public Sub Insert(index As Integer, value As RRX_AXIS_CHARS)
        List.Insert(index, value)
    End Sub
	
	''' <summary>
	''' Compares by instance, since RRX_AXIS_CHARS keeps the default Equals.
	''' </summary>
	Public Function IndexOf(value As RRX_AXIS_CHARS) As Integer
        Return List.IndexOf(value)
    End Function
	
	Public Function Contains(value As RRX_AXIS_CHARS) As Boolean
        Return List.Contains(value)
    End Function
	
	Public Sub Remove(value As RRX_AXIS_CHARS)
        List.Remove(value)
    End Sub
	
	Public Sub CopyTo(array As RRX_AXIS_CHARS(), index As Integer)
        List.CopyTo(array, index)
    End Sub
	
End Class


''' <summary>
''' The widest of the string records, with nine properties. All are typed String, so the serializer
''' does no type conversion or range check on any of them, and every value arrives as raw text.
''' </summary>
<Serializable()> _
Public Class RRX_AXIS_DATA
		
	'CHRNL-TUPOR
	Private _TUPLE_ORDINAL as [String]
	
	<XmlElement("TUPLE_ORDINAL",Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)> _
	Public Property TUPLE_ORDINAL() As [String]
		Get
			Return _TUPLE_ORDINAL
		End Get
		Set
			_TUPLE_ORDINAL = Value
		End Set
	End Property
	
	'CHRNL-CHANM
	Private _CHANM as [String]
	
	<XmlElement("CHANM",Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)> _
	Public Property CHANM() As [String]
		Get
			Return _CHANM
		End Get
		Set
			_CHANM = Value
		End Set
	End Property
	
	'CHRNL-CAPTION
	Private _CAPTION as [String]
	
	<XmlElement("CAPTION",Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)> _
	Public Property CAPTION() As [String]
		Get
			Return _CAPTION
		End Get
		Set
			_CAPTION = Value
		End Set
	End Property
	
	'CHRNL-CHAVL
	Private _CHAVL as [String]
	
	<XmlElement("CHAVL",Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)> _
	Public Property CHAVL() As [String]
		Get
			Return _CHAVL
		End Get
		Set
			_CHAVL = Value
		End Set
	End Property
	
	'CHRNL-CHAVL_EXT
	Private _CHAVL_EXT as [String]
	
	<XmlElement("CHAVL_EXT",Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)> _
	Public Property CHAVL_EXT() As [String]
		Get
			Return _CHAVL_EXT
		End Get
		Set
			_CHAVL_EXT = Value
		End Set
	End Property
	
	'CHRNL-NIOBJNM
	Private _NIOBJNM as [String]
	
	<XmlElement("NIOBJNM",Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)> _
	Public Property NIOBJNM() As [String]
		Get
			Return _NIOBJNM
		End Get
		Set
			_NIOBJNM = Value
		End Set
	End Property
	
	'CHRNL-TLEVEL
	Private _TLEVEL as [String]
	
	''' <summary>
	''' Typed String, so text such as 03 and 3 stays distinct; a caller that needs a number must
	''' parse it and handle Nothing when the element was absent.
	''' </summary>
	<XmlElement("TLEVEL",Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)> _
	Public Property TLEVEL() As [String]
		Get
			Return _TLEVEL
		End Get
		Set
			_TLEVEL = Value
		End Set
	End Property
	
	'CHRNL-DRILLSTATE
	Private _DRILLSTATE as [String]
	
	<XmlElement("DRILLSTATE",Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)> _
	Public Property DRILLSTATE() As [String]
		Get
			Return _DRILLSTATE
		End Get
		Set
			_DRILLSTATE = Value
		End Set
	End Property
	
	'CHRNL-OPT
	Private _OPT as [String]
	
	<XmlElement("OPT",Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)> _
	Public Property OPT() As [String]
		Get
			Return _OPT
		End Get
		Set
			_OPT = Value
		End Set
	End Property
	
End Class


''' <summary>
''' Typed collection for RRX_AXIS_DATA, built the same way as the other Table classes here.
''' </summary>
<Serializable()> _
Public Class RRX_AXIS_DATATable
	Inherits BExTable
	Public Function GetElementType() As System.Type
        Return GetType(RRX_AXIS_DATA)
    End Function
	
    ''' <summary>
    ''' The new row has all nine fields set to Nothing until the caller fills them.
    ''' </summary>
    Public Function CreateNewRow() As Object
        Return New RRX_AXIS_DATA()
    End Function
	
	Default Public Overloads Property Item(index As Integer) As RRX_AXIS_DATA
        Get
            Return DirectCast(List(index), RRX_AXIS_DATA)
        End Get
        Set(value As RRX_AXIS_DATA)
            List(index) = value
        End Set
    End Property
	
	Public Function Add(value As RRX_AXIS_DATA) As Integer
        Return List.Add(value)
    End Function
	
	Public Sub Insert(index As Integer, value As RRX_AXIS_DATA)
        List.Insert(index, value)
    End Sub
	
	Public Function IndexOf(value As RRX_AXIS_DATA) As Integer
        Return List.IndexOf(value)
    End Function
	
	Public Function Contains(value As RRX_AXIS_DATA) As Boolean
        Return List.Contains(value)
    End Function
	
	Public Sub Remove(value As RRX_AXIS_DATA)
        List.Remove(value)
    End Sub
	
	''' <summary>
	''' The array must be typed RRX_AXIS_DATA(), or the copy cannot store the elements.
	''' </summary>
	Public Sub CopyTo(array As RRX_AXIS_DATA(), index As Integer)
        List.CopyTo(array, index)
    End Sub
	
End Class


''' <summary>
''' A three-property record. NCHARS and NCOORDS are typed String, not Integer, so code that reads
''' them as numbers must parse them itself.
''' </summary>
<Serializable()> _
Public Class RRX_AXIS_INFO
		
	'_RRI_AXIS_INFO-AXIS
	Private _AXIS as [String]
	
	<XmlElement("AXIS",Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)> _
	Public Property AXIS() As [String]
		Get
			Return _AXIS
		End Get
		Set
			_AXIS = Value
		End Set
	End Property
	
	'_RRI_AXIS_INFO-NCHARS
	Private _NCHARS as [String]
	
	<XmlElement("NCHARS",Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)> _
	Public Property NCHARS() As [String]
		Get
			Return _NCHARS
		End Get
		Set
			_NCHARS = Value
		End Set
	End Property
	
	'_RRI_AXIS_INFO-NCOORDS
	Private _NCOORDS as [String]
	
	<XmlElement("NCOORDS",Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)> _
	Public Property NCOORDS() As [String]
		Get
			Return _NCOORDS
		End Get
		Set
			_NCOORDS = Value
		End Set
	End Property
	
End Class


''' <summary>
''' Typed collection for RRX_AXIS_INFO, built the same way as the other Table classes here.
''' </summary>
<Serializable()> _
Public Class RRX_AXIS_INFOTable
	Inherits BExTable
	Public Function GetElementType() As System.Type
        Return GetType(RRX_AXIS_INFO)
    End Function
	
    Public Function CreateNewRow() As Object
        Return New RRX_AXIS_INFO()
    End Function
	
	Default Public Overloads Property Item(index As Integer) As RRX_AXIS_INFO
        Get
            Return DirectCast(List(index), RRX_AXIS_INFO)
        End Get
        Set(value As RRX_AXIS_INFO)
            List(index) = value
        End Set
    End Property
	
	''' <summary>
	''' Returns the new element's position as reported by List.Add.
	''' </summary>
	Public Function Add(value As RRX_AXIS_INFO) As Integer
        Return List.Add(value)
    End Function
	
	Public Sub Insert(index As Integer, value As RRX_AXIS_INFO)
        List.Insert(index, value)
    End Sub
	
	Public Function IndexOf(value As RRX_AXIS_INFO) As Integer
        Return List.IndexOf(value)
    End Function
	
	Public Function Contains(value As RRX_AXIS_INFO) As Boolean
        Return List.Contains(value)
    End Function
	
	Public Sub Remove(value As RRX_AXIS_INFO)
        List.Remove(value)
    End Sub
	
	Public Sub CopyTo(array As RRX_AXIS_INFO(), index As Integer)
        List.CopyTo(array, index)
    End Sub
	
End Class


''' <summary>
''' Mixes eleven string properties with two Integer ones, FLAT_POSIT and FLAT_S_POSIT, which
''' XmlSerializer treats differently from the strings.
''' </summary>
<Serializable()> _
Public Class RRX_CEL
		
	'ELTUID1
	Private _ELTUID1 as [String]
	
	<XmlElement("ELTUID1",Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)> _
	Public Property ELTUID1() As [String]
		Get
			Return _ELTUID1
		End Get
		Set
			_ELTUID1 = Value
		End Set
	End Property
	
	'ELTUID2
	Private _ELTUID2 as [String]
	
	<XmlElement("ELTUID2",Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)> _
	Public Property ELTUID2() As [String]
		Get
			Return _ELTUID2
		End Get
		Set
			_ELTUID2 = Value
		End Set
	End Property
	
	'NUM_SCALE
	Private _NUM_SCALE as [String]
	
	<XmlElement("NUM_SCALE",Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)> _
	Public Property NUM_SCALE() As [String]
		Get
			Return _NUM_SCALE
		End Get
		Set
			_NUM_SCALE = Value
		End Set
	End Property
	
	'NUM_PREC
	Private _NUM_PREC as [String]
	
	<XmlElement("NUM_PREC",Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)> _
	Public Property NUM_PREC() As [String]
		Get
			Return _NUM_PREC
		End Get
		Set
			_NUM_PREC = Value
		End Set
	End Property
	
	'EMPHASIS
	Private _EMPHASIS as [String]
	
	<XmlElement("EMPHASIS",Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)> _
	Public Property EMPHASIS() As [String]
		Get
			Return _EMPHASIS
		End Get
		Set
			_EMPHASIS = Value
		End Set
	End Property
	
	'PLEVEL
	Private _PLEVEL as [String]
	
	<XmlElement("PLEVEL",Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)> _
	Public Property PLEVEL() As [String]
		Get
			Return _PLEVEL
		End Get
		Set
			_PLEVEL = Value
		End Set
	End Property
	
	'CUMUL
	Private _CUMUL as [String]
	
	<XmlElement("CUMUL",Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)> _
	Public Property CUMUL() As [String]
		Get
			Return _CUMUL
		End Get
		Set
			_CUMUL = Value
		End Set
	End Property
	
	'LAGGR
	Private _LAGGR as [String]
	
	<XmlElement("LAGGR",Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)> _
	Public Property LAGGR() As [String]
		Get
			Return _LAGGR
		End Get
		Set
			_LAGGR = Value
		End Set
	End Property
	
	'NSUBR
	Private _NSUBR as [String]
	
	<XmlElement("NSUBR",Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)> _
	Public Property NSUBR() As [String]
		Get
			Return _NSUBR
		End Get
		Set
			_NSUBR = Value
		End Set
	End Property
	
	'FLAT_POSIT
	Private _FLAT_POSIT as Integer
	
	''' <summary>
	''' As a value type this property is never Nothing. A new row holds 0 and always writes the
	''' element as 0, and reading XML without the element also leaves 0, so a stored 0 and a missing
	''' element cannot be told apart after reading.
	''' </summary>
	<XmlElement("FLAT_POSIT",Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)> _
	Public Property FLAT_POSIT() As Integer
		Get
			Return _FLAT_POSIT
		End Get
		Set
			_FLAT_POSIT = Value
		End Set
	End Property
	
	'FLAT_S_POSIT
	Private _FLAT_S_POSIT as Integer
	
	''' <summary>
	''' Element text must be a whole number within Int32 range. Text such as 2.5 or 3000000000 makes
	''' XmlSerializer throw during reading instead of storing a value.
	''' </summary>
	<XmlElement("FLAT_S_POSIT",Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)> _
	Public Property FLAT_S_POSIT() As Integer
		Get
			Return _FLAT_S_POSIT
		End Get
		Set
			_FLAT_S_POSIT = Value
		End Set
	End Property
	
	'FLAT_S_TYP
	Private _FLAT_S_TYP as [String]
	
	<XmlElement("FLAT_S_TYP",Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)> _
	Public Property FLAT_S_TYP() As [String]
		Get
			Return _FLAT_S_TYP
		End Get
		Set
			_FLAT_S_TYP = Value
		End Set
	End Property
	
	'FLAT_S_DIR
	Private _FLAT_S_DIR as [String]
	
	<XmlElement("FLAT_S_DIR",Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)> _
	Public Property FLAT_S_DIR() As [String]
		Get
			Return _FLAT_S_DIR
		End Get
		Set
			_FLAT_S_DIR = Value
		End Set
	End Property
	
End Class


''' <summary>
''' Typed collection for RRX_CEL, built the same way as the other Table classes here.
''' </summary>
<Serializable()> _
Public Class RRX_CELTable
	Inherits BExTable
	Public Function GetElementType() As System.Type
        Return GetType(RRX_CEL)
    End Function
	
    ''' <summary>
    ''' The new row has both Integer properties at 0 and every string property at Nothing.
    ''' </summary>
    Public Function CreateNewRow() As Object
        Return New RRX_CEL()
    End Function
	
	''' <summary>
	''' Reads and writes RRX_CEL at a position; the getter casts, so a wrongly typed element throws.
	''' </summary>
	Default Public Overloads Property Item(index As Integer) As RRX_CEL
        Get
            Return DirectCast(List(index), RRX_CEL)
        End Get
        Set(value As RRX_CEL)
            List(index) = value
        End Set
    End Property
	
	Public Function Add(value As RRX_CEL) As Integer
        Return List.Add(value)
    End Function
	
	Public Sub Insert(index As Integer, value As RRX_CEL)
        List.Insert(index, value)
    End Sub
	
	''' <summary>
	''' Two RRX_CEL rows with identical values are still different elements to this search.
	''' </summary>
	Public Function IndexOf(value As RRX_CEL) As Integer
        Return List.IndexOf(value)
    End Function
	
	Public Function Contains(value As RRX_CEL) As Boolean
        Return List.Contains(value)
    End Function
	
	Public Sub Remove(value As RRX_CEL)
        List.Remove(value)
    End Sub
	
	Public Sub CopyTo(array As RRX_CEL(), index As Integer)
        List.CopyTo(array, index)
    End Sub
	
End Class


''' <summary>
''' Record of ten string properties. Flag-like values such as ACTIVE and STATIC are kept as text, so
''' the serializer applies no Boolean parsing to them.
''' </summary>
<Serializable()> _
Public Class RRX_CON
		
	'_RRI_CON-ELTUID
	Private _ELTUID as [String]
	
	<XmlElement("ELTUID",Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)> _
	Public Property ELTUID() As [String]
		Get
			Return _ELTUID
		End Get
		Set
			_ELTUID = Value
		End Set
	End Property
	
	'_RRI_CON-DESCRIPTION
	Private _DESCRIPTION as [String]
	
	<XmlElement("DESCRIPTION",Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)> _
	Public Property DESCRIPTION() As [String]
		Get
			Return _DESCRIPTION
		End Get
		Set
			_DESCRIPTION = Value
		End Set
	End Property
	
	'_RRI_CON-ACTIVE
	Private _ACTIVE as [String]
	
	<XmlElement("ACTIVE",Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)> _
	Public Property ACTIVE() As [String]
		Get
			Return _ACTIVE
		End Get
		Set
			_ACTIVE = Value
		End Set
	End Property
	
	'_RRI_CON-CONTYPE
	Private _CONTYPE as [String]
	
	<XmlElement("CONTYPE",Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)> _
	Public Property CONTYPE() As [String]
		Get
			Return _CONTYPE
		End Get
		Set
			_CONTYPE = Value
		End Set
	End Property
	
	'_RRI_CON-EXCABSREL
	Private _EXCABSREL as [String]
	
	<XmlElement("EXCABSREL",Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)> _
	Public Property EXCABSREL() As [String]
		Get
			Return _EXCABSREL
		End Get
		Set
			_EXCABSREL = Value
		End Set
	End Property
	
	'_RRI_CON-IOBJNM
	Private _IOBJNM as [String]
	
	<XmlElement("IOBJNM",Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)> _
	Public Property IOBJNM() As [String]
		Get
			Return _IOBJNM
		End Get
		Set
			_IOBJNM = Value
		End Set
	End Property
	
	'_RRI_CON-STATIC
	Private _STATIC as [String]
	
	''' <summary>
	''' The brackets escape Static, a Visual Basic keyword, so the property can be called STATIC.
	''' The XML name still comes from the attribute string.
	''' </summary>
	<XmlElement("STATIC",Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)> _
	Public Property [STATIC]() As [String]
		Get
			Return _STATIC
		End Get
		Set
			_STATIC = Value
		End Set
	End Property
	
	Private _EXC_NO_DISP_CELL as [String]
	
	<XmlElement("EXC_NO_DISP_CELL",Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)> _
	Public Property EXC_NO_DISP_CELL() As [String]
		Get
			Return _EXC_NO_DISP_CELL
		End Get
		Set
			_EXC_NO_DISP_CELL = Value
		End Set
	End Property
	
	'_RRI_CON-EXC_DISP_TUPLE
	Private _EXC_DISP_TUPLE as [String]
	
	<XmlElement("EXC_DISP_TUPLE",Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)> _
	Public Property EXC_DISP_TUPLE() As [String]
		Get
			Return _EXC_DISP_TUPLE
		End Get
		Set
			_EXC_DISP_TUPLE = Value
		End Set
	End Property
	
	'_RRI_CON-EXC_BEF_LISTCALC
	Private _EXC_BEF_LISTCALC as [String]
	
	<XmlElement("EXC_BEF_LISTCALC",Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)> _
	Public Property EXC_BEF_LISTCALC() As [String]
		Get
			Return _EXC_BEF_LISTCALC
		End Get
		Set
			_EXC_BEF_LISTCALC = Value
		End Set
	End Property
	
End Class


''' <summary>
''' Typed collection for RRX_CON, built the same way as the other Table classes here.
''' </summary>
<Serializable()> _
Public Class RRX_CONTable
	Inherits BExTable
	Public Function GetElementType() As System.Type
        Return GetType(RRX_CON)
    End Function
	
    Public Function CreateNewRow() As Object
        Return New RRX_CON()
    End Function
	
	Default Public Overloads Property Item(index As Integer) As RRX_CON
        Get
            ' Throws InvalidCastException when the element at index is not an RRX_CON.
            Return DirectCast(List(index), RRX_CON)
        End Get
        Set(value As RRX_CON)
            List(index) = value
        End Set
    End Property
	
	''' <summary>
	''' The row is stored as the caller's instance, not a copy made by this method.
	''' </summary>
	Public Function Add(value As RRX_CON) As Integer
        Return List.Add(value)
    End Function
	
	''' <summary>
	''' Rows at index and beyond shift up by one position.
	''' </summary>
	Public Sub Insert(index As Integer, value As RRX_CON)
        List.Insert(index, value)
    End Sub
	
	''' <summary>
	''' Compares by instance, since RRX_CON keeps the default Equals.
	''' </summary>
	Public Function IndexOf(value As RRX_CON) As Integer
        Return List.IndexOf(value)
    End Function
	
	Public Function Contains(value As RRX_CON) As Boolean
        Return List.Contains(value)
    End Function
	
	''' <summary>
	''' Removes the instance that the same match as IndexOf finds.
	''' </summary>
	Public Sub Remove(value As RRX_CON)
        List.Remove(value)
    End Sub
	
	''' <summary>
	''' The array must be typed RRX_CON() with enough room from index onward.
	''' </summary>
	Public Sub CopyTo(array As RRX_CON(), index As Integer)
        List.CopyTo(array, index)
    End Sub
	
End Class


End Namespace
