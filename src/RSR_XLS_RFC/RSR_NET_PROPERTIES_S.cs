/*
 * Holds one RSR_NET_PROPERTIES_S row, a ten-digit numeric ID kept as a string plus one Int32, with
 * each property only storing its value.
 */
using System;
using System.Xml;
using System.Xml.Serialization;
using SAP.Connector;
namespace com.sap.bi.et.Communication.RSR_XLS_RFC
{
	[global::SAP.Connector.RfcStructureAttribute(AbapName = "RSR_NET_PROPERTIES_S", Length = 16, Length2 = 24)]
	[global::System.Serializable()]
	public class RSR_NET_PROPERTIES_S : SAP.Connector.SAPStructure
	{
		private System.String _Id;
		[global::SAP.Connector.RfcFieldAttribute(AbapName = "ID", RfcType = global::SAP.Connector.RFCTYPE.RFCTYPE_NUM, Length = 10, Length2 = 20, Offset = 0, Offset2 = 0)]
		[global::System.Xml.Serialization.XmlElementAttribute("ID", Form=global::System.Xml.Schema.XmlSchemaForm.Unqualified)]
		public System.String Id
		{
			get
			{
				return _Id;
			}
			set
			{
				_Id = value;
			}
		}
		
		private System.Int32 _Value_S;
		/// <summary>
		/// ID ends at 10 in the first layout, so VALUE_S is padded to 12; in the second layout ID
		/// takes 20 bytes, already aligned, so VALUE_S starts at 20 and the totals become 16 and
		/// 24.
		/// </summary>
		[global::SAP.Connector.RfcFieldAttribute(AbapName = "VALUE_S", RfcType = global::SAP.Connector.RFCTYPE.RFCTYPE_INT, Length = 4, Length2 = 4, Offset = 12, Offset2 = 20)]
		[global::System.Xml.Serialization.XmlElementAttribute("VALUE_S", Form=global::System.Xml.Schema.XmlSchemaForm.Unqualified)]
		public System.Int32 Value_S
		{
			get
			{
				return _Value_S;
			}
			set
			{
				_Value_S = value;
			}
		}
		
	}
}
