/*
 * Typed list of RRX_MEM rows: the two overrides give the base SAPTable the row type and a fresh
 * empty row, and the other members forward to the inherited List.
 */
using System;
using System.Xml.Serialization;
using SAP.Connector;
namespace com.sap.bi.et.Communication.RZX0
{
	[Serializable]
	public class RRX_MEMTable : SAP.Connector.SAPTable
	{
		public override System.Type GetElementType()
		{
			return typeof(RRX_MEM);
		}
		
		public override System.Object CreateNewRow()
		{
			return new RRX_MEM();
		}
		

		public new RRX_MEM this[int index] {
			// The cast throws InvalidCastException if the stored item is not an RRX_MEM.
			get { return (RRX_MEM)List[index]; }
			set { List[index] = value; } 
		}

		public int Add(RRX_MEM value)
		{
			return List.Add(value);
		}

		public void Insert(int index, RRX_MEM value)
		{
			List.Insert(index, value);
		}

		public int IndexOf(RRX_MEM value)
		{
			return List.IndexOf(value);
		}
	
		public bool Contains(RRX_MEM value)
		{
			return List.Contains(value);
		}
	
		public void Remove(RRX_MEM value)
		{
			List.Remove(value);
		}

		public void CopyTo(RRX_MEM[] array, int index) {
			List.CopyTo(array, index);
		}	

	}
}
