/*
 * Wraps RSR_NET_S_DATA_PROVIDER, whose only field NAME is 30 characters of text, so the structure
 * length equals the field length: 30 bytes in the first layout and 60 in the second.
 */
using System;
using System.Xml;
using System.Xml.Serialization;
using SAP.Connector;
namespace com.sap.bi.et.Communication.RSR_XLS_RFC
{
	[global::SAP.Connector.RfcStructureAttribute(AbapName = "RSR_NET_S_DATA_PROVIDER", Length = 30, Length2 = 60)]
	[global::System.Serializable()]
	public class RSR_NET_S_DATA_PROVIDER : SAP.Connector.SAPStructure
	{
		private System.String _Name;
		[global::SAP.Connector.RfcFieldAttribute(AbapName = "NAME", RfcType = global::SAP.Connector.RFCTYPE.RFCTYPE_CHAR, Length = 30, Length2 = 60, Offset = 0, Offset2 = 0)]
		[global::System.Xml.Serialization.XmlElementAttribute("NAME", Form=global::System.Xml.Schema.XmlSchemaForm.Unqualified)]
		public System.String Name
		{
			get
			{
				return _Name;
			}
			set
			{
				_Name = value;
			}
		}
		
	}
}
