/*
 * Maps the ABAP structure RSR_NET_VAR_S to a .NET object for RFC transfer and XML serialization.
 * Four short character or numeric-text fields near the start and two near the end are strings, and
 * every other field is an Int32. The properties are plain get/set pairs over private fields with
 * no checks, so unset strings are null and unset integers are zero. The RfcFieldAttribute numbers
 * fix each value's byte position in two layouts, 72 and 80 bytes long, and changing any field's
 * size shifts every later offset.
 */
using System;
using System.Xml;
using System.Xml.Serialization;
using SAP.Connector;
namespace com.sap.bi.et.Communication.RSR_XLS_RFC
{
	/// <summary>
	/// The second length is only 8 bytes larger than the first: doubling the nine bytes of
	/// character fields (VARTYP, VPARSEL, SIGN, HELP_AVAIL 1 each, OPT 2, MSG_NR 3) adds 9. One
	/// byte less of padding is then needed before LOW_S (2 instead of 3), so 72 becomes 80.
	/// </summary>
	[global::SAP.Connector.RfcStructureAttribute(AbapName = "RSR_NET_VAR_S", Length = 72, Length2 = 80)]
	[global::System.Serializable()]
	public class RSR_NET_VAR_S : SAP.Connector.SAPStructure
	{
		private System.Int32 _Vnam_S;
		/// <summary>
		/// VNAM_S occupies bytes 0-3 in both layouts, so the first character field starts at 4
		/// either way.
		/// </summary>
		[global::SAP.Connector.RfcFieldAttribute(AbapName = "VNAM_S", RfcType = global::SAP.Connector.RFCTYPE.RFCTYPE_INT, Length = 4, Length2 = 4, Offset = 0, Offset2 = 0)]
		[global::System.Xml.Serialization.XmlElementAttribute("VNAM_S", Form=global::System.Xml.Schema.XmlSchemaForm.Unqualified)]
		public System.Int32 Vnam_S
		{
			get
			{
				return _Vnam_S;
			}
			set
			{
				_Vnam_S = value;
			}
		}
		
		private System.String _Vartyp;
		/// <summary>
		/// VARTYP is a one-digit numeric text field kept as a string; the .NET type does not
		/// restrict it to digits, so any parsing or range check is up to the caller.
		/// </summary>
		[global::SAP.Connector.RfcFieldAttribute(AbapName = "VARTYP", RfcType = global::SAP.Connector.RFCTYPE.RFCTYPE_NUM, Length = 1, Length2 = 2, Offset = 4, Offset2 = 4)]
		[global::System.Xml.Serialization.XmlElementAttribute("VARTYP", Form=global::System.Xml.Schema.XmlSchemaForm.Unqualified)]
		public System.String Vartyp
		{
			get
			{
				return _Vartyp;
			}
			set
			{
				_Vartyp = value;
			}
		}
		
		private System.String _Vparsel;
		/// <summary>
		/// VPARSEL and SIGN are one character each, at 5/6 and 6/8, each step adding 1 byte in the
		/// first layout and 2 in the second.
		/// </summary>
		[global::SAP.Connector.RfcFieldAttribute(AbapName = "VPARSEL", RfcType = global::SAP.Connector.RFCTYPE.RFCTYPE_CHAR, Length = 1, Length2 = 2, Offset = 5, Offset2 = 6)]
		[global::System.Xml.Serialization.XmlElementAttribute("VPARSEL", Form=global::System.Xml.Schema.XmlSchemaForm.Unqualified)]
		public System.String Vparsel
		{
			get
			{
				return _Vparsel;
			}
			set
			{
				_Vparsel = value;
			}
		}
		
		private System.String _Sign;
		[global::SAP.Connector.RfcFieldAttribute(AbapName = "SIGN", RfcType = global::SAP.Connector.RFCTYPE.RFCTYPE_CHAR, Length = 1, Length2 = 2, Offset = 6, Offset2 = 8)]
		[global::System.Xml.Serialization.XmlElementAttribute("SIGN", Form=global::System.Xml.Schema.XmlSchemaForm.Unqualified)]
		public System.String Sign
		{
			get
			{
				return _Sign;
			}
			set
			{
				_Sign = value;
			}
		}
		
		private System.String _Opt;
		/// <summary>
		/// OPT holds two characters, so it spans 7-8 in the first layout and 10-13 in the second.
		/// </summary>
		[global::SAP.Connector.RfcFieldAttribute(AbapName = "OPT", RfcType = global::SAP.Connector.RFCTYPE.RFCTYPE_CHAR, Length = 2, Length2 = 4, Offset = 7, Offset2 = 10)]
		[global::System.Xml.Serialization.XmlElementAttribute("OPT", Form=global::System.Xml.Schema.XmlSchemaForm.Unqualified)]
		public System.String Opt
		{
			get
			{
				return _Opt;
			}
			set
			{
				_Opt = value;
			}
		}
		
		private System.Int32 _Low_S;
		/// <summary>
		/// OPT ends at 9 and 14, neither a multiple of four, so LOW_S is padded to 12 and 16; from
		/// here twelve Int32 fields, LOW_S through VTXT_LEN, follow back to back, each 4 bytes
		/// after the previous one in both layouts.
		/// </summary>
		[global::SAP.Connector.RfcFieldAttribute(AbapName = "LOW_S", RfcType = global::SAP.Connector.RFCTYPE.RFCTYPE_INT, Length = 4, Length2 = 4, Offset = 12, Offset2 = 16)]
		[global::System.Xml.Serialization.XmlElementAttribute("LOW_S", Form=global::System.Xml.Schema.XmlSchemaForm.Unqualified)]
		public System.Int32 Low_S
		{
			get
			{
				return _Low_S;
			}
			set
			{
				_Low_S = value;
			}
		}
		
		private System.Int32 _Low_Ext_S;
		[global::SAP.Connector.RfcFieldAttribute(AbapName = "LOW_EXT_S", RfcType = global::SAP.Connector.RFCTYPE.RFCTYPE_INT, Length = 4, Length2 = 4, Offset = 16, Offset2 = 20)]
		[global::System.Xml.Serialization.XmlElementAttribute("LOW_EXT_S", Form=global::System.Xml.Schema.XmlSchemaForm.Unqualified)]
		public System.Int32 Low_Ext_S
		{
			get
			{
				return _Low_Ext_S;
			}
			set
			{
				_Low_Ext_S = value;
			}
		}
		
		private System.Int32 _High_S;
		[global::SAP.Connector.RfcFieldAttribute(AbapName = "HIGH_S", RfcType = global::SAP.Connector.RFCTYPE.RFCTYPE_INT, Length = 4, Length2 = 4, Offset = 20, Offset2 = 24)]
		[global::System.Xml.Serialization.XmlElementAttribute("HIGH_S", Form=global::System.Xml.Schema.XmlSchemaForm.Unqualified)]
		public System.Int32 High_S
		{
			get
			{
				return _High_S;
			}
			set
			{
				_High_S = value;
			}
		}
		
		private System.Int32 _High_Ext_S;
		[global::SAP.Connector.RfcFieldAttribute(AbapName = "HIGH_EXT_S", RfcType = global::SAP.Connector.RFCTYPE.RFCTYPE_INT, Length = 4, Length2 = 4, Offset = 24, Offset2 = 28)]
		[global::System.Xml.Serialization.XmlElementAttribute("HIGH_EXT_S", Form=global::System.Xml.Schema.XmlSchemaForm.Unqualified)]
		public System.Int32 High_Ext_S
		{
			get
			{
				return _High_Ext_S;
			}
			set
			{
				_High_Ext_S = value;
			}
		}
		
		private System.Int32 _Lowtxt_S;
		/// <summary>
		/// LOWTXT_S and LOWTXT_LEN, like the HIGHTXT, HRYTXT and VTXT pairs below, are independent
		/// integers here; this class does not relate the two values or check one against the other.
		/// </summary>
		[global::SAP.Connector.RfcFieldAttribute(AbapName = "LOWTXT_S", RfcType = global::SAP.Connector.RFCTYPE.RFCTYPE_INT, Length = 4, Length2 = 4, Offset = 28, Offset2 = 32)]
		[global::System.Xml.Serialization.XmlElementAttribute("LOWTXT_S", Form=global::System.Xml.Schema.XmlSchemaForm.Unqualified)]
		public System.Int32 Lowtxt_S
		{
			get
			{
				return _Lowtxt_S;
			}
			set
			{
				_Lowtxt_S = value;
			}
		}
		
		private System.Int32 _Lowtxt_Len;
		[global::SAP.Connector.RfcFieldAttribute(AbapName = "LOWTXT_LEN", RfcType = global::SAP.Connector.RFCTYPE.RFCTYPE_INT, Length = 4, Length2 = 4, Offset = 32, Offset2 = 36)]
		[global::System.Xml.Serialization.XmlElementAttribute("LOWTXT_LEN", Form=global::System.Xml.Schema.XmlSchemaForm.Unqualified)]
		public System.Int32 Lowtxt_Len
		{
			get
			{
				return _Lowtxt_Len;
			}
			set
			{
				_Lowtxt_Len = value;
			}
		}
		
		private System.Int32 _Hightxt_S;
		[global::SAP.Connector.RfcFieldAttribute(AbapName = "HIGHTXT_S", RfcType = global::SAP.Connector.RFCTYPE.RFCTYPE_INT, Length = 4, Length2 = 4, Offset = 36, Offset2 = 40)]
		[global::System.Xml.Serialization.XmlElementAttribute("HIGHTXT_S", Form=global::System.Xml.Schema.XmlSchemaForm.Unqualified)]
		public System.Int32 Hightxt_S
		{
			get
			{
				return _Hightxt_S;
			}
			set
			{
				_Hightxt_S = value;
			}
		}
		
		private System.Int32 _Hightxt_Len;
		[global::SAP.Connector.RfcFieldAttribute(AbapName = "HIGHTXT_LEN", RfcType = global::SAP.Connector.RFCTYPE.RFCTYPE_INT, Length = 4, Length2 = 4, Offset = 40, Offset2 = 44)]
		[global::System.Xml.Serialization.XmlElementAttribute("HIGHTXT_LEN", Form=global::System.Xml.Schema.XmlSchemaForm.Unqualified)]
		public System.Int32 Hightxt_Len
		{
			get
			{
				return _Hightxt_Len;
			}
			set
			{
				_Hightxt_Len = value;
			}
		}
		
		private System.Int32 _Hrytxt_S;
		[global::SAP.Connector.RfcFieldAttribute(AbapName = "HRYTXT_S", RfcType = global::SAP.Connector.RFCTYPE.RFCTYPE_INT, Length = 4, Length2 = 4, Offset = 44, Offset2 = 48)]
		[global::System.Xml.Serialization.XmlElementAttribute("HRYTXT_S", Form=global::System.Xml.Schema.XmlSchemaForm.Unqualified)]
		public System.Int32 Hrytxt_S
		{
			get
			{
				return _Hrytxt_S;
			}
			set
			{
				_Hrytxt_S = value;
			}
		}
		
		private System.Int32 _Hrytxt_Len;
		[global::SAP.Connector.RfcFieldAttribute(AbapName = "HRYTXT_LEN", RfcType = global::SAP.Connector.RFCTYPE.RFCTYPE_INT, Length = 4, Length2 = 4, Offset = 48, Offset2 = 52)]
		[global::System.Xml.Serialization.XmlElementAttribute("HRYTXT_LEN", Form=global::System.Xml.Schema.XmlSchemaForm.Unqualified)]
		public System.Int32 Hrytxt_Len
		{
			get
			{
				return _Hrytxt_Len;
			}
			set
			{
				_Hrytxt_Len = value;
			}
		}
		
		private System.Int32 _Vtxt_S;
		[global::SAP.Connector.RfcFieldAttribute(AbapName = "VTXT_S", RfcType = global::SAP.Connector.RFCTYPE.RFCTYPE_INT, Length = 4, Length2 = 4, Offset = 52, Offset2 = 56)]
		[global::System.Xml.Serialization.XmlElementAttribute("VTXT_S", Form=global::System.Xml.Schema.XmlSchemaForm.Unqualified)]
		public System.Int32 Vtxt_S
		{
			get
			{
				return _Vtxt_S;
			}
			set
			{
				_Vtxt_S = value;
			}
		}
		
		private System.Int32 _Vtxt_Len;
		[global::SAP.Connector.RfcFieldAttribute(AbapName = "VTXT_LEN", RfcType = global::SAP.Connector.RFCTYPE.RFCTYPE_INT, Length = 4, Length2 = 4, Offset = 56, Offset2 = 60)]
		[global::System.Xml.Serialization.XmlElementAttribute("VTXT_LEN", Form=global::System.Xml.Schema.XmlSchemaForm.Unqualified)]
		public System.Int32 Vtxt_Len
		{
			get
			{
				return _Vtxt_Len;
			}
			set
			{
				_Vtxt_Len = value;
			}
		}
		
		private System.String _Help_Avail;
		/// <summary>
		/// VTXT_LEN ends at 60 and 64, so HELP_AVAIL starts there without padding, as a single
		/// character.
		/// </summary>
		[global::SAP.Connector.RfcFieldAttribute(AbapName = "HELP_AVAIL", RfcType = global::SAP.Connector.RFCTYPE.RFCTYPE_CHAR, Length = 1, Length2 = 2, Offset = 60, Offset2 = 64)]
		[global::System.Xml.Serialization.XmlElementAttribute("HELP_AVAIL", Form=global::System.Xml.Schema.XmlSchemaForm.Unqualified)]
		public System.String Help_Avail
		{
			get
			{
				return _Help_Avail;
			}
			set
			{
				_Help_Avail = value;
			}
		}
		
		private System.String _Msg_Nr;
		/// <summary>
		/// MSG_NR is three characters held as a string, not a number; it spans 61-63 in the first
		/// layout and 66-71 in the second, ending on the four-byte boundaries 64 and 72.
		/// </summary>
		[global::SAP.Connector.RfcFieldAttribute(AbapName = "MSG_NR", RfcType = global::SAP.Connector.RFCTYPE.RFCTYPE_CHAR, Length = 3, Length2 = 6, Offset = 61, Offset2 = 66)]
		[global::System.Xml.Serialization.XmlElementAttribute("MSG_NR", Form=global::System.Xml.Schema.XmlSchemaForm.Unqualified)]
		public System.String Msg_Nr
		{
			get
			{
				return _Msg_Nr;
			}
			set
			{
				_Msg_Nr = value;
			}
		}
		
		private System.Int32 _Iobjnm_S;
		/// <summary>
		/// This IOBJNM_S belongs only to this structure and is not linked in code to the property
		/// of the same name in RSR_NET_HRYS_S; it starts at 64 and 72 with no padding because
		/// MSG_NR ended on a boundary.
		/// </summary>
		[global::SAP.Connector.RfcFieldAttribute(AbapName = "IOBJNM_S", RfcType = global::SAP.Connector.RFCTYPE.RFCTYPE_INT, Length = 4, Length2 = 4, Offset = 64, Offset2 = 72)]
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
		
		private System.Int32 _Low_Cmp_S;
		/// <summary>
		/// LOW_CMP_S is the last field, ending at 72 and 80, exactly the declared structure
		/// lengths, so any field added after it must also raise both lengths in the structure
		/// attribute.
		/// </summary>
		[global::SAP.Connector.RfcFieldAttribute(AbapName = "LOW_CMP_S", RfcType = global::SAP.Connector.RFCTYPE.RFCTYPE_INT, Length = 4, Length2 = 4, Offset = 68, Offset2 = 76)]
		[global::System.Xml.Serialization.XmlElementAttribute("LOW_CMP_S", Form=global::System.Xml.Schema.XmlSchemaForm.Unqualified)]
		public System.Int32 Low_Cmp_S
		{
			get
			{
				return _Low_Cmp_S;
			}
			set
			{
				_Low_Cmp_S = value;
			}
		}
		
	}
}
