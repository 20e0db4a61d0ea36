' Defines plain record classes whose public properties are all strings, apart from the integer
' FLAT_POSIT and FLAT_S_POSIT, plus typed table classes that hold rows of three of those records.
' Each table inherits BExTable and routes every member through the inherited List. Each member
' adds only a cast or a typed parameter, so callers deal with RRX_MESG, RRX_PROPERTIES or
' RRX_X_DIM instead of Object. GetElementType and CreateNewRow let code that holds only a table
' learn its row type and build an empty row. The records hold no logic and share no state.
Namespace com.sap.bi.et.Communication.RZX0
    ''' <summary>
    ''' Carries the same members, in the same order, as RRX_X_DIM, but has no Serializable attribute
    ''' and no table class among these types. Values move between the two types only by copying each
    ''' property.
    ''' </summary>
    Public Class RRX_DIM
        Public Property IOBJNM As String
        Public Property IOBJTXT As String
        Public Property SUMABLE As String
        Public Property IS_STRUCTURE As String
        Public Property AXIS As String
        Public Property POSIT As String
        Public Property CHAVL_EXT As String
        Public Property CHAVL_TXT As String
        Public Property CHAVL As String
        Public Property NODE_IOBJNM As String
        Public Property CUMUL As String
        Public Property PLEVEL As String
        Public Property NOSUMS As String
        Public Property IOBJPRSNT As String
        Public Property STRT_LVL As String
        Public Property HRY_ACTIVE As String
        Public Property HIENM As String
        Public Property VERSION As String
        Public Property DATETO As String
        Public Property S_TYP As String
        Public Property S_OBJ As String
        Public Property S_DIR As String
        Public Property S_ELTUID1 As String
        Public Property S_ELTUID2 As String
        Public Property HS_TYP As String
        Public Property HS_OBJ As String
        Public Property HS_DIR As String
        Public Property HS_ELTUID1 As String
        Public Property HS_ELTUID2 As String
        Public Property HPLEVEL As String
        Public Property NODEID As String
        Public Property COND_NR As String
        Public Property CONTAINS_KYF As String
        Public Property GISTP As String
        Public Property GISATTRINM As String
        Public Property ACTIVE_SELECTION As String
        Public Property ACTIVE_CONDITION As String
        Public Property HRY_NODE_POSIT As String
        Public Property HIENMFLAG As String
        Public Property VERSIONFLAG As String
        Public Property DATETOFLAG As String
        ''' <summary>
        ''' FLAT_POSIT and FLAT_S_POSIT are the only non-string members, so on a new instance they
        ''' read 0 rather than Nothing, and an unset position cannot be told apart from a real
        ''' position 0.
        ''' </summary>
        Public Property FLAT_POSIT As Integer
        Public Property FLAT_S_POSIT As Integer
        Public Property FLAT_S_TYP As String
        Public Property FLAT_S_DIR As String
        Public Property ALEAFNODSP As String
        Public Property ALEAFNODCH As String
        Public Property SPOC As String
        Public Property ELTUID As String
        Public Property MA_S_OBJ As String
        Public Property FLAG2 As String
        Public Property THJT As String
        Public Property FLAG4 As String
        Public Property MA_S_DIR As String
        Public Property MA_ACTIVE As String
        Public Property MA_POSIT As String
        Public Property SELECTION_TYPE As String
        Public Property MA_IOBJPRSNT As String
        Public Property MA_S_TYP As String
    End Class


    ''' <summary>
    ''' Every member is a String that starts as Nothing. Without Serializable or a table type,
    ''' nothing in these classes collects or serializes instances of it.
    ''' </summary>
    Public Class RRX_FAC
        Public Property ELTUID As String
        Public Property IOBJNM As String
        Public Property ATTRINM As String
        Public Property TERM As String
        Public Property FACTOR As String
        Public Property FACTORTYPE As String
        Public Property SELOPTLINE As String
        Public Property SIGN As String
        Public Property OPT As String
        Public Property LOW As String
        Public Property HIGH As String
        Public Property LOWEXT As String
        Public Property HIGHEXT As String
        Public Property LOWFLAG As String
        Public Property SHIFTLOW As String
        Public Property HIGHFLAG As String
        Public Property SHIFTHIGH As String
        Public Property LOWTXTLG As String
        Public Property HIGHTXTLG As String
        Public Property WAERS As String
        Public Property MEEHT As String
        Public Property HIENM As String
        Public Property HIENMFLAG As String
        Public Property HIETXTLG As String
        Public Property VERSION As String
        Public Property VERSIONFLAG As String
        Public Property DATETO As String
        Public Property DATETOFLAG As String
        Public Property DATETOEXT As String
        Public Property CHAPRSNT As String
        Public Property ALERTLEVEL As String
    End Class


    ''' <summary>
    ''' PARENT holds a string value only. Nothing here links it to another RRX_MEM instance or
    ''' checks that such an instance exists.
    ''' </summary>
    Public Class RRX_MEM
        Public Property IOBJNM As String
        Public Property CHAVL As String
        Public Property CHAVLTXT As String
        Public Property POSIT As String
        Public Property HIDDEN As String
        Public Property MEM_TYPE As String
        Public Property PARENT As String
        Public Property DRILLSTATE As String
        Public Property HASDEFAULTDOCU As String
        Public Property BASED_ON_TLOGO As String
        Public Property BASED_ON_OBJNM As String
        Public Property BASED_ON_COMPID As String
        Public Property BASED_ON_TEXT As String
    End Class


    ''' <summary>
    ''' Serializable is needed because RRX_MESGTable is itself marked Serializable, and serializing
    ''' the table also serializes each row it holds.
    ''' </summary>
    <System.Serializable()> _
    Public Class RRX_MESG
        Public Property ZEILE As String
        Public Property MSGTY As String
        Public Property TEXT As String
        Public Property ARBGB As String
        Public Property TXTNR As String
        Public Property MSGV1 As String
        Public Property MSGV2 As String
        Public Property MSGV3 As String
        Public Property MSGV4 As String
    End Class

    ''' <summary>
    ''' Each member delegates to the inherited List, so ordering, capacity and index checks are
    ''' whatever List provides. The wrapper only fixes the row type at compile time.
    ''' </summary>
    <Serializable()> _
    Public Class RRX_MESGTable
        Inherits BExTable

        ''' <summary>
        ''' Lets code that holds the table but no row learn that its rows are RRX_MESG.
        ''' </summary>
        Public Function GetElementType() As Type
            Return GetType(RRX_MESG)
        End Function

        ''' <summary>
        ''' Returns a fresh RRX_MESG with every field Nothing, typed as Object. It is not placed in
        ''' the table, so the caller must still pass it to Add.
        ''' </summary>
        Public Function CreateNewRow() As Object
            Return New RRX_MESG()
        End Function

        ''' <summary>
        ''' The getter casts with CType, so an entry of another type stored through the base class
        ''' throws InvalidCastException here, while a Nothing entry comes back as Nothing.
        ''' </summary>
        Default Public Property Item(ByVal index As Integer) As RRX_MESG
            Get
                Return CType(List(index), RRX_MESG)
            End Get
            Set(ByVal Value As RRX_MESG)
                List(index) = Value
            End Set
        End Property

        ''' <summary>
        ''' Passes back the position List.Add reports, for example 0 for the first row added to an
        ''' empty table and 1 for the next.
        ''' </summary>
        Public Function Add(ByVal value As RRX_MESG) As Integer
            Return List.Add(value)
        End Function

        ''' <summary>
        ''' Rows at index and beyond move up one place, so indexes held from before the insert point
        ''' to different rows afterwards.
        ''' </summary>
        Public Sub Insert(ByVal index As Integer, ByVal value As RRX_MESG)
            List.Insert(index, value)
        End Sub

        ''' <summary>
        ''' RRX_MESG does not override Equals, so matching is by instance: a separate row with
        ''' identical text is not found and yields -1.
        ''' </summary>
        Public Function IndexOf(ByVal value As RRX_MESG) As Integer
            Return List.IndexOf(value)
        End Function

        ''' <summary>
        ''' Same instance matching as IndexOf, so a copy with equal field values reports False.
        ''' </summary>
        Public Function Contains(ByVal value As RRX_MESG) As Boolean
            Return List.Contains(value)
        End Function

        ''' <summary>
        ''' Removes only the given instance. A distinct row with the same text stays in the table.
        ''' </summary>
        Public Sub Remove(ByVal value As RRX_MESG)
            List.Remove(value)
        End Sub

        ''' <summary>
        ''' Rows are written into array starting at index, so the array needs room for every row
        ''' from that slot on.
        ''' </summary>
        Public Sub CopyTo(ByVal array() As RRX_MESG, ByVal index As Integer)
            List.CopyTo(array, index)
        End Sub

    End Class


    ''' <summary>
    ''' A single ID and VALUE pair. Nothing in the table stops two rows from sharing an ID, so a
    ''' lookup by ID has to scan the rows and decide which match counts.
    ''' </summary>
    <System.Serializable()> _
    Public Class RRX_PROPERTIES
        Public Property ID As String
        Public Property VALUE As String
    End Class

    ''' <summary>
    ''' Same delegation to List as RRX_MESGTable, with RRX_PROPERTIES as the row type.
    ''' </summary>
    <Serializable()> _
    Public Class RRX_PROPERTIESTable
        Inherits BExTable

        ''' <summary>
        ''' Reports RRX_PROPERTIES as the row type for code that only holds the table.
        ''' </summary>
        Public Function GetElementType() As Type
            Return GetType(RRX_PROPERTIES)
        End Function

        ''' <summary>
        ''' The new row has ID and VALUE set to Nothing and is not yet in the table.
        ''' </summary>
        Public Function CreateNewRow() As Object
            Return New RRX_PROPERTIES()
        End Function

        ''' <summary>
        ''' As with the other tables, the getter's CType fails on an entry of another type and
        ''' passes Nothing through unchanged.
        ''' </summary>
        Default Public Property Item(ByVal index As Integer) As RRX_PROPERTIES
            Get
                Return CType(List(index), RRX_PROPERTIES)
            End Get
            Set(ByVal Value As RRX_PROPERTIES)
                List(index) = Value
            End Set
        End Property

        ''' <summary>
        ''' No check on ID, so adding a second row with an existing ID succeeds and returns its own
        ''' new index.
        ''' </summary>
        Public Function Add(ByVal value As RRX_PROPERTIES) As Integer
            Return List.Add(value)
        End Function

        Public Sub Insert(ByVal index As Integer, ByVal value As RRX_PROPERTIES)
            List.Insert(index, value)
        End Sub

        ''' <summary>
        ''' Matching is by instance, because RRX_PROPERTIES does not override Equals. It cannot find
        ''' a row by its ID or VALUE.
        ''' </summary>
        Public Function IndexOf(ByVal value As RRX_PROPERTIES) As Integer
            Return List.IndexOf(value)
        End Function

        Public Function Contains(ByVal value As RRX_PROPERTIES) As Boolean
            Return List.Contains(value)
        End Function

        ''' <summary>
        ''' Removes only that exact instance, leaving any other row with the same ID in place.
        ''' </summary>
        Public Sub Remove(ByVal value As RRX_PROPERTIES)
            List.Remove(value)
        End Sub

        Public Sub CopyTo(ByVal array() As RRX_PROPERTIES, ByVal index As Integer)
            List.CopyTo(array, index)
        End Sub

    End Class


    ''' <summary>
    ''' Member for member identical to RRX_DIM, but it is a separate type with no conversion between
    ''' the two. The Serializable attribute lets RRX_X_DIMTable serialize its rows.
    ''' </summary>
    <System.Serializable()> _
    Public Class RRX_X_DIM
        Public Property IOBJNM As String
        Public Property IOBJTXT As String
        Public Property SUMABLE As String
        Public Property IS_STRUCTURE As String
        Public Property AXIS As String
        Public Property POSIT As String
        Public Property CHAVL_EXT As String
        Public Property CHAVL_TXT As String
        Public Property CHAVL As String
        Public Property NODE_IOBJNM As String
        Public Property CUMUL As String
        Public Property PLEVEL As String
        Public Property NOSUMS As String
        Public Property IOBJPRSNT As String
        Public Property STRT_LVL As String
        Public Property HRY_ACTIVE As String
        Public Property HIENM As String
        Public Property VERSION As String
        Public Property DATETO As String
        Public Property S_TYP As String
        Public Property S_OBJ As String
        Public Property S_DIR As String
        Public Property S_ELTUID1 As String
        Public Property S_ELTUID2 As String
        Public Property HS_TYP As String
        Public Property HS_OBJ As String
        Public Property HS_DIR As String
        Public Property HS_ELTUID1 As String
        Public Property HS_ELTUID2 As String
        Public Property HPLEVEL As String
        Public Property NODEID As String
        Public Property COND_NR As String
        Public Property CONTAINS_KYF As String
        Public Property GISTP As String
        Public Property GISATTRINM As String
        Public Property ACTIVE_SELECTION As String
        Public Property ACTIVE_CONDITION As String
        Public Property HRY_NODE_POSIT As String
        Public Property HIENMFLAG As String
        Public Property VERSIONFLAG As String
        Public Property DATETOFLAG As String
        ''' <summary>
        ''' As in RRX_DIM, these two Integer members start at 0, while every other member starts as
        ''' Nothing.
        ''' </summary>
        Public Property FLAT_POSIT As Integer
        Public Property FLAT_S_POSIT As Integer
        Public Property FLAT_S_TYP As String
        Public Property FLAT_S_DIR As String
        Public Property ALEAFNODSP As String
        Public Property ALEAFNODCH As String
        Public Property SPOC As String
        Public Property ELTUID As String
        Public Property MA_S_OBJ As String
        Public Property FLAG2 As String
        Public Property THJT As String
        Public Property FLAG4 As String
        Public Property MA_S_DIR As String
        Public Property MA_ACTIVE As String
        Public Property MA_POSIT As String
        Public Property SELECTION_TYPE As String
        Public Property MA_IOBJPRSNT As String
        Public Property MA_S_TYP As String
    End Class

    ''' <summary>
    ''' Holds RRX_X_DIM rows with the same List delegation as the other two tables. An RRX_DIM
    ''' cannot be passed to its typed members.
    ''' </summary>
    <Serializable()> _
    Public Class RRX_X_DIMTable
        Inherits BExTable

        Public Function GetElementType() As Type
            Return GetType(RRX_X_DIM)
        End Function

        ''' <summary>
        ''' The blank row has all strings Nothing and both FLAT positions at 0. It must still be
        ''' added with Add or Insert.
        ''' </summary>
        Public Function CreateNewRow() As Object
            Return New RRX_X_DIM()
        End Function

        ''' <summary>
        ''' A cast failure here means something other than RRX_X_DIM was stored through the base
        ''' class.
        ''' </summary>
        Default Public Property Item(ByVal index As Integer) As RRX_X_DIM
            Get
                Return CType(List(index), RRX_X_DIM)
            End Get
            Set(ByVal Value As RRX_X_DIM)
                List(index) = Value
            End Set
        End Property

        ''' <summary>
        ''' Returns the new row's position as reported by List.Add. The row itself is stored, not a
        ''' copy, so later changes to it show in the table.
        ''' </summary>
        Public Function Add(ByVal value As RRX_X_DIM) As Integer
            Return List.Add(value)
        End Function

        Public Sub Insert(ByVal index As Integer, ByVal value As RRX_X_DIM)
            List.Insert(index, value)
        End Sub

        ''' <summary>
        ''' Finds rows by instance, since RRX_X_DIM does not override Equals. Two rows with the same
        ''' IOBJNM and POSIT are still different entries.
        ''' </summary>
        Public Function IndexOf(ByVal value As RRX_X_DIM) As Integer
            Return List.IndexOf(value)
        End Function

        Public Function Contains(ByVal value As RRX_X_DIM) As Boolean
            Return List.Contains(value)
        End Function

        Public Sub Remove(ByVal value As RRX_X_DIM)
            List.Remove(value)
        End Sub

        ''' <summary>
        ''' The target array must be typed RRX_X_DIM and large enough for all rows from index
        ''' onward.
        ''' </summary>
        Public Sub CopyTo(ByVal array() As RRX_X_DIM, ByVal index As Integer)
            List.CopyTo(array, index)
        End Sub

    End Class


End Namespace
