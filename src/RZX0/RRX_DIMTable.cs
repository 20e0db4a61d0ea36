/*
 * Typed list of RRX_DIM rows for the SAP connector: GetElementType and CreateNewRow tell the base
 * SAPTable which row class to build, and the other members wrap the inherited List with RRX_DIM
 * signatures.
 */
using System;
using System.Xml.Serialization;
using SAP.Connector;
namespace com.sap.bi.et.Communication.RZX0
{
	[Serializable]
	public class RRX_DIMTable : SAP.Connector.SAPTable
	{
		public override System.Type GetElementType()
		{
			return typeof(RRX_DIM);
		}
		
		public override System.Object CreateNewRow()
		{
			return new RRX_DIM();
		}
		

		public new RRX_DIM this[int index] {
			// The cast throws InvalidCastException if the stored item is not an RRX_DIM.
			get { return (RRX_DIM)List[index]; }
			set { List[index] = value; } 
		}

		public int Add(RRX_DIM value)
		{
			return List.Add(value);
		}

		public void Insert(int index, RRX_DIM value)
		{
			List.Insert(index, value);
		}

		public int IndexOf(RRX_DIM value)
		{
			return List.IndexOf(value);
		}
	
		public bool Contains(RRX_DIM value)
		{
			return List.Contains(value);
		}
	
		public void Remove(RRX_DIM value)
		{
			List.Remove(value);
		}

		public void CopyTo(RRX_DIM[] array, int index) {
			List.CopyTo(array, index);
		}	

	}
}
