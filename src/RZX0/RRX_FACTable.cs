/*
 * Typed list of RRX_FAC rows: the two overrides give the base SAPTable the row type and a fresh
 * empty row, and the other members forward to the inherited List.
 */
using System;
using System.Xml.Serialization;
using SAP.Connector;
namespace com.sap.bi.et.Communication.RZX0
{
	[Serializable]
	public class RRX_FACTable : SAP.Connector.SAPTable
	{
		public override System.Type GetElementType()
		{
			return typeof(RRX_FAC);
		}
		
		public override System.Object CreateNewRow()
		{
			return new RRX_FAC();
		}
		

		public new RRX_FAC this[int index] {
			// The cast throws InvalidCastException if the stored item is not an RRX_FAC.
			get { return (RRX_FAC)List[index]; }
			set { List[index] = value; } 
		}

		public int Add(RRX_FAC value)
		{
			return List.Add(value);
		}

		public void Insert(int index, RRX_FAC value)
		{
			List.Insert(index, value);
		}

		public int IndexOf(RRX_FAC value)
		{
			return List.IndexOf(value);
		}
	
		public bool Contains(RRX_FAC value)
		{
			return List.Contains(value);
		}
	
		public void Remove(RRX_FAC value)
		{
			List.Remove(value);
		}

		public void CopyTo(RRX_FAC[] array, int index) {
			List.CopyTo(array, index);
		}	

	}
}
