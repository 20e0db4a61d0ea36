/*
 * Holds rows of twelve SAP structure types in typed tables built on SAP.Connector.SAPTable, with
 * one table class per row type. Each class names its row type through GetElementType and makes
 * blank rows through CreateNewRow. Its typed members pass every call to the untyped base.List and
 * cast results on the way out. The classes share no state. Each instance keeps its rows only in
 * its own base list, so all typed members of one table read and change the same sequence.
 */
namespace com.sap.bi.et.Communication.RSR_XLS_RFC {
    using System;
    
    
    ///<summary>
    ///Table/Structure Array RSR_NET_S_DATA_PROVIDER
    ///</summary>
	[Serializable()]
	public class RSR_NET_S_DATA_PROVIDERTable : SAP.Connector.SAPTable {
		/// <summary>
		/// Must name the same type that CreateNewRow builds and the indexer casts to. If these
		/// disagree, a row from CreateNewRow that lands in the list would fail the indexer's cast.
		/// </summary>
		public override System.Type GetElementType() {
			return typeof(RSR_NET_S_DATA_PROVIDER);
		}
		
		/// <summary>
		/// Returns a new, empty row on every call, so a caller that fills it gets its own instance
		/// rather than one shared with other rows.
		/// </summary>
		public override object CreateNewRow() {
			return new RSR_NET_S_DATA_PROVIDER();
		}
		
		/// <summary>
		/// The getter casts the stored object back to the row type. An element of any other type
		/// placed through base.List throws InvalidCastException here, while a null entry comes back
		/// as null. Range checks on index are left to the base list.
		/// </summary>
		public RSR_NET_S_DATA_PROVIDER this[int index] {
			get {
				return (RSR_NET_S_DATA_PROVIDER)(base.List[index]);
			}
			set {
				base.List[index] = value;
			}
		}
		
		/// <summary>
		/// Returns the position the base list reports for the new row, which by the IList contract
		/// is its index. For example, the first row added to an empty table gives 0.
		/// </summary>
		public int Add(RSR_NET_S_DATA_PROVIDER value) {
			return base.List.Add(value);
		}
		
		/// <summary>
		/// Rows at index and after move one place up, and an index equal to the row count appends.
		/// </summary>
		public void Insert(int index, RSR_NET_S_DATA_PROVIDER value) {
			base.List.Insert(index, value);
		}
		
		/// <summary>
		/// Gives -1 when the row is not present, so check the result before using it as an index.
		/// </summary>
		public int IndexOf(RSR_NET_S_DATA_PROVIDER value) {
			return base.List.IndexOf(value);
		}
		
		public bool Contains(RSR_NET_S_DATA_PROVIDER value) {
			return base.List.Contains(value);
		}
		
		public void Remove(RSR_NET_S_DATA_PROVIDER value) {
			base.List.Remove(value);
		}
		
		/// <summary>
		/// Copies every row into array starting at index, so array needs room for index plus the
		/// row count. For example, 3 rows copied at index 2 need a length of 5 or more.
		/// </summary>
		public void CopyTo(RSR_NET_S_DATA_PROVIDER[] array, int index) {
			base.List.CopyTo(array, index);
		}
	}
	
	/// <summary>
	/// Marked serializable like the other tables, so a table can go through .NET runtime
	/// serialization along with its rows.
	/// </summary>
	[Serializable()]
	public class RSR_NET_HRY_TYPES_STable : SAP.Connector.SAPTable {
		public override System.Type GetElementType() {
			return typeof(RSR_NET_HRY_TYPES_S);
		}
		
		public override object CreateNewRow() {
			return new RSR_NET_HRY_TYPES_S();
		}
		
		/// <summary>
		/// Reads cast to RSR_NET_HRY_TYPES_S, and writes replace the row at that position without
		/// changing the row count.
		/// </summary>
		public RSR_NET_HRY_TYPES_S this[int index] {
			get {
				return (RSR_NET_HRY_TYPES_S)(base.List[index]);
			}
			set {
				base.List[index] = value;
			}
		}
		
		public int Add(RSR_NET_HRY_TYPES_S value) {
			return base.List.Add(value);
		}
		
		public void Insert(int index, RSR_NET_HRY_TYPES_S value) {
			base.List.Insert(index, value);
		}
		
		public int IndexOf(RSR_NET_HRY_TYPES_S value) {
			return base.List.IndexOf(value);
		}
		
		public bool Contains(RSR_NET_HRY_TYPES_S value) {
			return base.List.Contains(value);
		}
		
		public void Remove(RSR_NET_HRY_TYPES_S value) {
			base.List.Remove(value);
		}
		
		public void CopyTo(RSR_NET_HRY_TYPES_S[] array, int index) {
			base.List.CopyTo(array, index);
		}
	}
	
	[Serializable()]
	public class RSR_NET_FAC_STable : SAP.Connector.SAPTable {
		public override System.Type GetElementType() {
			return typeof(RSR_NET_FAC_S);
		}
		
		/// <summary>
		/// Every call hands out a fresh RSR_NET_FAC_S, never a row already in the table.
		/// </summary>
		public override object CreateNewRow() {
			return new RSR_NET_FAC_S();
		}
		
		public RSR_NET_FAC_S this[int index] {
			get {
				return (RSR_NET_FAC_S)(base.List[index]);
			}
			set {
				base.List[index] = value;
			}
		}
		
		public int Add(RSR_NET_FAC_S value) {
			return base.List.Add(value);
		}
		
		public void Insert(int index, RSR_NET_FAC_S value) {
			base.List.Insert(index, value);
		}
		
		public int IndexOf(RSR_NET_FAC_S value) {
			return base.List.IndexOf(value);
		}
		
		public bool Contains(RSR_NET_FAC_S value) {
			return base.List.Contains(value);
		}
		
		/// <summary>
		/// Removes the first matching row the base list finds, and the rows after it shift down one
		/// index.
		/// </summary>
		public void Remove(RSR_NET_FAC_S value) {
			base.List.Remove(value);
		}
		
		public void CopyTo(RSR_NET_FAC_S[] array, int index) {
			base.List.CopyTo(array, index);
		}
	}
	
	[Serializable()]
	public class RSR_NET_PROPERTIES_STable : SAP.Connector.SAPTable {
		/// <summary>
		/// Ties this table to RSR_NET_PROPERTIES_S, so keep it in step with CreateNewRow and the
		/// indexer cast below.
		/// </summary>
		public override System.Type GetElementType() {
			return typeof(RSR_NET_PROPERTIES_S);
		}
		
		public override object CreateNewRow() {
			return new RSR_NET_PROPERTIES_S();
		}
		
		public RSR_NET_PROPERTIES_S this[int index] {
			get {
				return (RSR_NET_PROPERTIES_S)(base.List[index]);
			}
			set {
				base.List[index] = value;
			}
		}
		
		public int Add(RSR_NET_PROPERTIES_S value) {
			return base.List.Add(value);
		}
		
		/// <summary>
		/// Inserting at 0 puts the row first and pushes every existing row one index up.
		/// </summary>
		public void Insert(int index, RSR_NET_PROPERTIES_S value) {
			base.List.Insert(index, value);
		}
		
		public int IndexOf(RSR_NET_PROPERTIES_S value) {
			return base.List.IndexOf(value);
		}
		
		public bool Contains(RSR_NET_PROPERTIES_S value) {
			return base.List.Contains(value);
		}
		
		public void Remove(RSR_NET_PROPERTIES_S value) {
			base.List.Remove(value);
		}
		
		public void CopyTo(RSR_NET_PROPERTIES_S[] array, int index) {
			base.List.CopyTo(array, index);
		}
	}
	
	[Serializable()]
	public class RSR_NET_HRYS_STable : SAP.Connector.SAPTable {
		public override System.Type GetElementType() {
			return typeof(RSR_NET_HRYS_S);
		}
		
		public override object CreateNewRow() {
			return new RSR_NET_HRYS_S();
		}
		
		/// <summary>
		/// Setting a row at an index past the last one does not grow the table; growing goes
		/// through Add or Insert.
		/// </summary>
		public RSR_NET_HRYS_S this[int index] {
			get {
				return (RSR_NET_HRYS_S)(base.List[index]);
			}
			set {
				base.List[index] = value;
			}
		}
		
		public int Add(RSR_NET_HRYS_S value) {
			return base.List.Add(value);
		}
		
		public void Insert(int index, RSR_NET_HRYS_S value) {
			base.List.Insert(index, value);
		}
		
		/// <summary>
		/// Returns the first matching position, so with duplicate rows the later copies are not
		/// reported.
		/// </summary>
		public int IndexOf(RSR_NET_HRYS_S value) {
			return base.List.IndexOf(value);
		}
		
		public bool Contains(RSR_NET_HRYS_S value) {
			return base.List.Contains(value);
		}
		
		public void Remove(RSR_NET_HRYS_S value) {
			base.List.Remove(value);
		}
		
		public void CopyTo(RSR_NET_HRYS_S[] array, int index) {
			base.List.CopyTo(array, index);
		}
	}
	
	/// <summary>
	/// Holds RSR_NET_CEL_S rows. The typed members only narrow the parameter and return types of
	/// base.List calls and add no checks of their own.
	/// </summary>
	[Serializable()]
	public class RSR_NET_CEL_STable : SAP.Connector.SAPTable {
		public override System.Type GetElementType() {
			return typeof(RSR_NET_CEL_S);
		}
		
		public override object CreateNewRow() {
			return new RSR_NET_CEL_S();
		}
		
		public RSR_NET_CEL_S this[int index] {
			get {
				return (RSR_NET_CEL_S)(base.List[index]);
			}
			set {
				base.List[index] = value;
			}
		}
		
		/// <summary>
		/// The returned index stays valid only until an Insert or Remove before it shifts the rows.
		/// </summary>
		public int Add(RSR_NET_CEL_S value) {
			return base.List.Add(value);
		}
		
		public void Insert(int index, RSR_NET_CEL_S value) {
			base.List.Insert(index, value);
		}
		
		public int IndexOf(RSR_NET_CEL_S value) {
			return base.List.IndexOf(value);
		}
		
		public bool Contains(RSR_NET_CEL_S value) {
			return base.List.Contains(value);
		}
		
		public void Remove(RSR_NET_CEL_S value) {
			base.List.Remove(value);
		}
		
		public void CopyTo(RSR_NET_CEL_S[] array, int index) {
			base.List.CopyTo(array, index);
		}
	}
	
	[Serializable()]
	public class RSR_NET_MEM_STable : SAP.Connector.SAPTable {
		public override System.Type GetElementType() {
			return typeof(RSR_NET_MEM_S);
		}
		
		/// <summary>
		/// Yields a blank RSR_NET_MEM_S, and filling it in does not put it in the table until Add
		/// or Insert is called.
		/// </summary>
		public override object CreateNewRow() {
			return new RSR_NET_MEM_S();
		}
		
		public RSR_NET_MEM_S this[int index] {
			get {
				return (RSR_NET_MEM_S)(base.List[index]);
			}
			set {
				base.List[index] = value;
			}
		}
		
		public int Add(RSR_NET_MEM_S value) {
			return base.List.Add(value);
		}
		
		public void Insert(int index, RSR_NET_MEM_S value) {
			base.List.Insert(index, value);
		}
		
		public int IndexOf(RSR_NET_MEM_S value) {
			return base.List.IndexOf(value);
		}
		
		/// <summary>
		/// Matching for Contains, IndexOf and Remove is done by the base list, not by these
		/// wrappers.
		/// </summary>
		public bool Contains(RSR_NET_MEM_S value) {
			return base.List.Contains(value);
		}
		
		public void Remove(RSR_NET_MEM_S value) {
			base.List.Remove(value);
		}
		
		public void CopyTo(RSR_NET_MEM_S[] array, int index) {
			base.List.CopyTo(array, index);
		}
	}
	
	[Serializable()]
	public class RSR_NET_DIM_STable : SAP.Connector.SAPTable {
		/// <summary>
		/// Reports RSR_NET_DIM_S as the row type of this table, matching the cast used by its
		/// indexer.
		/// </summary>
		public override System.Type GetElementType() {
			return typeof(RSR_NET_DIM_S);
		}
		
		public override object CreateNewRow() {
			return new RSR_NET_DIM_S();
		}
		
		public RSR_NET_DIM_S this[int index] {
			get {
				return (RSR_NET_DIM_S)(base.List[index]);
			}
			set {
				base.List[index] = value;
			}
		}
		
		public int Add(RSR_NET_DIM_S value) {
			return base.List.Add(value);
		}
		
		public void Insert(int index, RSR_NET_DIM_S value) {
			base.List.Insert(index, value);
		}
		
		public int IndexOf(RSR_NET_DIM_S value) {
			return base.List.IndexOf(value);
		}
		
		public bool Contains(RSR_NET_DIM_S value) {
			return base.List.Contains(value);
		}
		
		public void Remove(RSR_NET_DIM_S value) {
			base.List.Remove(value);
		}
		
		/// <summary>
		/// As with the other tables, array must be long enough from index onward to take all rows.
		/// </summary>
		public void CopyTo(RSR_NET_DIM_S[] array, int index) {
			base.List.CopyTo(array, index);
		}
	}
	
	[Serializable()]
	public class RSR_NET_CON_STable : SAP.Connector.SAPTable {
		public override System.Type GetElementType() {
			return typeof(RSR_NET_CON_S);
		}
		
		public override object CreateNewRow() {
			return new RSR_NET_CON_S();
		}
		
		/// <summary>
		/// A read returns null only if a null was stored; otherwise it yields the RSR_NET_CON_S at
		/// that position.
		/// </summary>
		public RSR_NET_CON_S this[int index] {
			get {
				return (RSR_NET_CON_S)(base.List[index]);
			}
			set {
				base.List[index] = value;
			}
		}
		
		public int Add(RSR_NET_CON_S value) {
			return base.List.Add(value);
		}
		
		public void Insert(int index, RSR_NET_CON_S value) {
			base.List.Insert(index, value);
		}
		
		public int IndexOf(RSR_NET_CON_S value) {
			return base.List.IndexOf(value);
		}
		
		public bool Contains(RSR_NET_CON_S value) {
			return base.List.Contains(value);
		}
		
		public void Remove(RSR_NET_CON_S value) {
			base.List.Remove(value);
		}
		
		public void CopyTo(RSR_NET_CON_S[] array, int index) {
			base.List.CopyTo(array, index);
		}
	}
	
	[Serializable()]
	public class RSR_NET_DRILL_STable : SAP.Connector.SAPTable {
		public override System.Type GetElementType() {
			return typeof(RSR_NET_DRILL_S);
		}
		
		public override object CreateNewRow() {
			return new RSR_NET_DRILL_S();
		}
		
		public RSR_NET_DRILL_S this[int index] {
			get {
				return (RSR_NET_DRILL_S)(base.List[index]);
			}
			set {
				base.List[index] = value;
			}
		}
		
		/// <summary>
		/// The result can go straight into the indexer to reach the row just added.
		/// </summary>
		public int Add(RSR_NET_DRILL_S value) {
			return base.List.Add(value);
		}
		
		public void Insert(int index, RSR_NET_DRILL_S value) {
			base.List.Insert(index, value);
		}
		
		public int IndexOf(RSR_NET_DRILL_S value) {
			return base.List.IndexOf(value);
		}
		
		public bool Contains(RSR_NET_DRILL_S value) {
			return base.List.Contains(value);
		}
		
		public void Remove(RSR_NET_DRILL_S value) {
			base.List.Remove(value);
		}
		
		public void CopyTo(RSR_NET_DRILL_S[] array, int index) {
			base.List.CopyTo(array, index);
		}
	}
	
	[Serializable()]
	public class RSR_NET_VAR_STable : SAP.Connector.SAPTable {
		public override System.Type GetElementType() {
			return typeof(RSR_NET_VAR_S);
		}
		
		public override object CreateNewRow() {
			return new RSR_NET_VAR_S();
		}
		
		public RSR_NET_VAR_S this[int index] {
			get {
				return (RSR_NET_VAR_S)(base.List[index]);
			}
			set {
				base.List[index] = value;
			}
		}
		
		public int Add(RSR_NET_VAR_S value) {
			return base.List.Add(value);
		}
		
		/// <summary>
		/// A negative index or one above the row count is left for the base list to reject.
		/// </summary>
		public void Insert(int index, RSR_NET_VAR_S value) {
			base.List.Insert(index, value);
		}
		
		public int IndexOf(RSR_NET_VAR_S value) {
			return base.List.IndexOf(value);
		}
		
		public bool Contains(RSR_NET_VAR_S value) {
			return base.List.Contains(value);
		}
		
		public void Remove(RSR_NET_VAR_S value) {
			base.List.Remove(value);
		}
		
		public void CopyTo(RSR_NET_VAR_S[] array, int index) {
			base.List.CopyTo(array, index);
		}
	}
	
	/// <summary>
	/// Built the same way as the other tables, for RSR_NET_ATR_S rows.
	/// </summary>
	[Serializable()]
	public class RSR_NET_ATR_STable : SAP.Connector.SAPTable {
		public override System.Type GetElementType() {
			return typeof(RSR_NET_ATR_S);
		}
		
		public override object CreateNewRow() {
			return new RSR_NET_ATR_S();
		}
		
		public RSR_NET_ATR_S this[int index] {
			get {
				return (RSR_NET_ATR_S)(base.List[index]);
			}
			set {
				base.List[index] = value;
			}
		}
		
		public int Add(RSR_NET_ATR_S value) {
			return base.List.Add(value);
		}
		
		public void Insert(int index, RSR_NET_ATR_S value) {
			base.List.Insert(index, value);
		}
		
		public int IndexOf(RSR_NET_ATR_S value) {
			return base.List.IndexOf(value);
		}
		
		public bool Contains(RSR_NET_ATR_S value) {
			return base.List.Contains(value);
		}
		
		/// <summary>
		/// After removal the rows that followed move down one index, so saved indexes past the
		/// removed row point one place too far.
		/// </summary>
		public void Remove(RSR_NET_ATR_S value) {
			base.List.Remove(value);
		}
		
		public void CopyTo(RSR_NET_ATR_S[] array, int index) {
			base.List.CopyTo(array, index);
		}
	}
}
