/*
 * Carries one RSR_NET_HRYS_S row between the SAP connector and .NET, with integer fields as Int32
 * and character and date fields as plain strings; the properties only store and return values.
 */
using System;
using System.Xml;
using System.Xml.Serialization;
using SAP.Connector;
namespace com.sap.bi.et.Communication.RSR_XLS_RFC
{
	[global::SAP.Connector.RfcStructureAttribute(AbapName = "RSR_NET_HRYS_S", Length = 24, Length2 = 36)]
	[global::System.Serializable()]
	public class RSR_NET_HRYS_S : SAP.Connector.SAPStructure
	{
		private System.Int32 _Iobjnm_S;
		[global::SAP.Connector.RfcFieldAttribute(AbapName = "IOBJNM_S", RfcType = global::SAP.Connector.RFCTYPE.RFCTYPE_INT, Length = 4, Length2 = 4, Offset = 0, Offset2 = 0)]
		[global::System.Xml.Serialization.XmlElementAttribute("IOBJNM_S", Form=global::System.Xml.Schema.XmlSchemaForm.Unqualified)]
		public System.Int32 Iobjnm_S
		{
			get
			{
				return _Iobjnm_S;
			}
			set
			{
				_Iobjnm_S = value;
			}
		}
		
		private System.String _Version;
		[global::SAP.Connector.RfcFieldAttribute(AbapName = "VERSION", RfcType = global::SAP.Connector.RFCTYPE.RFCTYPE_CHAR, Length = 3, Length2 = 6, Offset = 4, Offset2 = 4)]
		[global::System.Xml.Serialization.XmlElementAttribute("VERSION", Form=global::System.Xml.Schema.XmlSchemaForm.Unqualified)]
		public System.String Version
		{
			get
			{
				return _Version;
			}
			set
			{
				_Version = value;
			}
		}
		
		private System.String _Dateto;
		/// <summary>
		/// DATETO is an RFC date field of 8 characters held as a string, not a DateTime, so no
		/// parsing or validation happens here; it follows the three-character VERSION, starting at
		/// 7 in the first layout and at 10 (4 plus 6) in the second.
		/// </summary>
		[global::SAP.Connector.RfcFieldAttribute(AbapName = "DATETO", RfcType = global::SAP.Connector.RFCTYPE.RFCTYPE_DATE, Length = 8, Length2 = 16, Offset = 7, Offset2 = 10)]
		[global::System.Xml.Serialization.XmlElementAttribute("DATETO", Form=global::System.Xml.Schema.XmlSchemaForm.Unqualified)]
		public System.String Dateto
		{
			get
			{
				return _Dateto;
			}
			set
			{
				_Dateto = value;
			}
		}
		
		private System.Int32 _Hienm_S;
		/// <summary>
		/// DATETO ends at 15 and 26, so HIENM_S is padded to the next four-byte boundary, 16 and
		/// 28; TEXT_S then closes the structure at 24 and 36, matching the structure attribute.
		/// </summary>
		[global::SAP.Connector.RfcFieldAttribute(AbapName = "HIENM_S", RfcType = global::SAP.Connector.RFCTYPE.RFCTYPE_INT, Length = 4, Length2 = 4, Offset = 16, Offset2 = 28)]
		[global::System.Xml.Serialization.XmlElementAttribute("HIENM_S", Form=global::System.Xml.Schema.XmlSchemaForm.Unqualified)]
		public System.Int32 Hienm_S
		{
			get
			{
				return _Hienm_S;
			}
			set
			{
				_Hienm_S = value;
			}
		}
		
		private System.Int32 _Text_S;
		[global::SAP.Connector.RfcFieldAttribute(AbapName = "TEXT_S", RfcType = global::SAP.Connector.RFCTYPE.RFCTYPE_INT, Length = 4, Length2 = 4, Offset = 20, Offset2 = 32)]
		[global::System.Xml.Serialization.XmlElementAttribute("TEXT_S", Form=global::System.Xml.Schema.XmlSchemaForm.Unqualified)]
		public System.Int32 Text_S
		{
			get
			{
				return _Text_S;
			}
			set
			{
				_Text_S = value;
			}
		}
		
	}
}
