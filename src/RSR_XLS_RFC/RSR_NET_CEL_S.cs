/*
 * Maps one row of the ABAP structure RSR_NET_CEL_S to a .NET object, so the SAP connector can copy
 * it into and out of a remote function call. XmlSerializer can also write it, using element names
 * equal to the ABAP field names. Each public property only reads or writes its private backing
 * field, with no conversion, checking or defaulting, so string fields stay null until set. The
 * RfcFieldAttribute offsets and lengths, not the order of the properties, fix where each value
 * sits in the transferred bytes, with one set of numbers for each of two layouts.
 */
using System;
using System.Xml;
using System.Xml.Serialization;
using SAP.Connector;
namespace com.sap.bi.et.Communication.RSR_XLS_RFC
{
	/// <summary>
	/// Length is the byte size of the first layout and Length2 of the second, in which every
	/// character field takes twice its first-layout bytes while four-byte integers stay four bytes;
	/// for example NUM_PREC moves from offset 9 to 10 and the last integer KID from 28 to 36,
	/// giving totals of 32 and 40. Any field change must keep both totals and all later offsets
	/// consistent.
	/// </summary>
	[global::SAP.Connector.RfcStructureAttribute(AbapName = "RSR_NET_CEL_S", Length = 32, Length2 = 40)]
	[global::System.Serializable()]
	public class RSR_NET_CEL_S : SAP.Connector.SAPStructure
	{
		private System.Int32 _Eltuid1_S;
		/// <summary>
		/// The two leading Int32 fields sit at offsets 0 and 4 in both layouts, so the
		/// single-character fields start at 8 either way.
		/// </summary>
		[global::SAP.Connector.RfcFieldAttribute(AbapName = "ELTUID1_S", RfcType = global::SAP.Connector.RFCTYPE.RFCTYPE_INT, Length = 4, Length2 = 4, Offset = 0, Offset2 = 0)]
		[global::System.Xml.Serialization.XmlElementAttribute("ELTUID1_S", Form=global::System.Xml.Schema.XmlSchemaForm.Unqualified)]
		public System.Int32 Eltuid1_S
		{
			get
			{
				return _Eltuid1_S;
			}
			set
			{
				_Eltuid1_S = value;
			}
		}
		
		private System.Int32 _Eltuid2_S;
		[global::SAP.Connector.RfcFieldAttribute(AbapName = "ELTUID2_S", RfcType = global::SAP.Connector.RFCTYPE.RFCTYPE_INT, Length = 4, Length2 = 4, Offset = 4, Offset2 = 4)]
		[global::System.Xml.Serialization.XmlElementAttribute("ELTUID2_S", Form=global::System.Xml.Schema.XmlSchemaForm.Unqualified)]
		public System.Int32 Eltuid2_S
		{
			get
			{
				return _Eltuid2_S;
			}
			set
			{
				_Eltuid2_S = value;
			}
		}
		
		private System.String _Num_Scale;
		/// <summary>
		/// From here each one-character field advances the first-layout offset by 1 and the second
		/// by 2: NUM_SCALE 8/8, NUM_PREC 9/10, EMPHASIS 10/12, PLEVEL 11/14, CUMUL 12/16.
		/// </summary>
		[global::SAP.Connector.RfcFieldAttribute(AbapName = "NUM_SCALE", RfcType = global::SAP.Connector.RFCTYPE.RFCTYPE_CHAR, Length = 1, Length2 = 2, Offset = 8, Offset2 = 8)]
		[global::System.Xml.Serialization.XmlElementAttribute("NUM_SCALE", Form=global::System.Xml.Schema.XmlSchemaForm.Unqualified)]
		public System.String Num_Scale
		{
			get
			{
				return _Num_Scale;
			}
			set
			{
				_Num_Scale = value;
			}
		}
		
		private System.String _Num_Prec;
		[global::SAP.Connector.RfcFieldAttribute(AbapName = "NUM_PREC", RfcType = global::SAP.Connector.RFCTYPE.RFCTYPE_CHAR, Length = 1, Length2 = 2, Offset = 9, Offset2 = 10)]
		[global::System.Xml.Serialization.XmlElementAttribute("NUM_PREC", Form=global::System.Xml.Schema.XmlSchemaForm.Unqualified)]
		public System.String Num_Prec
		{
			get
			{
				return _Num_Prec;
			}
			set
			{
				_Num_Prec = value;
			}
		}
		
		private System.String _Emphasis;
		[global::SAP.Connector.RfcFieldAttribute(AbapName = "EMPHASIS", RfcType = global::SAP.Connector.RFCTYPE.RFCTYPE_CHAR, Length = 1, Length2 = 2, Offset = 10, Offset2 = 12)]
		[global::System.Xml.Serialization.XmlElementAttribute("EMPHASIS", Form=global::System.Xml.Schema.XmlSchemaForm.Unqualified)]
		public System.String Emphasis
		{
			get
			{
				return _Emphasis;
			}
			set
			{
				_Emphasis = value;
			}
		}
		
		private System.String _Plevel;
		[global::SAP.Connector.RfcFieldAttribute(AbapName = "PLEVEL", RfcType = global::SAP.Connector.RFCTYPE.RFCTYPE_CHAR, Length = 1, Length2 = 2, Offset = 11, Offset2 = 14)]
		[global::System.Xml.Serialization.XmlElementAttribute("PLEVEL", Form=global::System.Xml.Schema.XmlSchemaForm.Unqualified)]
		public System.String Plevel
		{
			get
			{
				return _Plevel;
			}
			set
			{
				_Plevel = value;
			}
		}
		
		private System.String _Cumul;
		[global::SAP.Connector.RfcFieldAttribute(AbapName = "CUMUL", RfcType = global::SAP.Connector.RFCTYPE.RFCTYPE_CHAR, Length = 1, Length2 = 2, Offset = 12, Offset2 = 16)]
		[global::System.Xml.Serialization.XmlElementAttribute("CUMUL", Form=global::System.Xml.Schema.XmlSchemaForm.Unqualified)]
		public System.String Cumul
		{
			get
			{
				return _Cumul;
			}
			set
			{
				_Cumul = value;
			}
		}
		
		private System.String _Laggr;
		/// <summary>
		/// LAGGR is a two-digit numeric text field held as a .NET string rather than a number, so
		/// callers parse it themselves if they need arithmetic; it spans bytes 13-14 in the first
		/// layout and 18-21 in the second.
		/// </summary>
		[global::SAP.Connector.RfcFieldAttribute(AbapName = "LAGGR", RfcType = global::SAP.Connector.RFCTYPE.RFCTYPE_NUM, Length = 2, Length2 = 4, Offset = 13, Offset2 = 18)]
		[global::System.Xml.Serialization.XmlElementAttribute("LAGGR", Form=global::System.Xml.Schema.XmlSchemaForm.Unqualified)]
		public System.String Laggr
		{
			get
			{
				return _Laggr;
			}
			set
			{
				_Laggr = value;
			}
		}
		
		private System.String _Nsubr;
		[global::SAP.Connector.RfcFieldAttribute(AbapName = "NSUBR", RfcType = global::SAP.Connector.RFCTYPE.RFCTYPE_CHAR, Length = 1, Length2 = 2, Offset = 15, Offset2 = 22)]
		[global::System.Xml.Serialization.XmlElementAttribute("NSUBR", Form=global::System.Xml.Schema.XmlSchemaForm.Unqualified)]
		public System.String Nsubr
		{
			get
			{
				return _Nsubr;
			}
			set
			{
				_Nsubr = value;
			}
		}
		
		private System.Int32 _Flat_Posit;
		/// <summary>
		/// NSUBR ends at 16 and 24 respectively, both multiples of four, so FLAT_POSIT follows with
		/// no gap in either layout.
		/// </summary>
		[global::SAP.Connector.RfcFieldAttribute(AbapName = "FLAT_POSIT", RfcType = global::SAP.Connector.RFCTYPE.RFCTYPE_INT, Length = 4, Length2 = 4, Offset = 16, Offset2 = 24)]
		[global::System.Xml.Serialization.XmlElementAttribute("FLAT_POSIT", Form=global::System.Xml.Schema.XmlSchemaForm.Unqualified)]
		public System.Int32 Flat_Posit
		{
			get
			{
				return _Flat_Posit;
			}
			set
			{
				_Flat_Posit = value;
			}
		}
		
		private System.Int32 _Flat_S_Posit;
		[global::SAP.Connector.RfcFieldAttribute(AbapName = "FLAT_S_POSIT", RfcType = global::SAP.Connector.RFCTYPE.RFCTYPE_INT, Length = 4, Length2 = 4, Offset = 20, Offset2 = 28)]
		[global::System.Xml.Serialization.XmlElementAttribute("FLAT_S_POSIT", Form=global::System.Xml.Schema.XmlSchemaForm.Unqualified)]
		public System.Int32 Flat_S_Posit
		{
			get
			{
				return _Flat_S_Posit;
			}
			set
			{
				_Flat_S_Posit = value;
			}
		}
		
		private System.String _Flat_S_Typ;
		/// <summary>
		/// FLAT_S_TYP and FLAT_S_DIR are one character each, at 24/32 and 25/34, directly after the
		/// Int32 FLAT_S_POSIT.
		/// </summary>
		[global::SAP.Connector.RfcFieldAttribute(AbapName = "FLAT_S_TYP", RfcType = global::SAP.Connector.RFCTYPE.RFCTYPE_CHAR, Length = 1, Length2 = 2, Offset = 24, Offset2 = 32)]
		[global::System.Xml.Serialization.XmlElementAttribute("FLAT_S_TYP", Form=global::System.Xml.Schema.XmlSchemaForm.Unqualified)]
		public System.String Flat_S_Typ
		{
			get
			{
				return _Flat_S_Typ;
			}
			set
			{
				_Flat_S_Typ = value;
			}
		}
		
		private System.String _Flat_S_Dir;
		[global::SAP.Connector.RfcFieldAttribute(AbapName = "FLAT_S_DIR", RfcType = global::SAP.Connector.RFCTYPE.RFCTYPE_CHAR, Length = 1, Length2 = 2, Offset = 25, Offset2 = 34)]
		[global::System.Xml.Serialization.XmlElementAttribute("FLAT_S_DIR", Form=global::System.Xml.Schema.XmlSchemaForm.Unqualified)]
		public System.String Flat_S_Dir
		{
			get
			{
				return _Flat_S_Dir;
			}
			set
			{
				_Flat_S_Dir = value;
			}
		}
		
		private System.Int32 _Kid;
		/// <summary>
		/// After FLAT_S_DIR the first layout ends at 26, so KID is padded up to the next four-byte
		/// boundary at 28; the second layout ends at 36, already aligned, so KID starts there with
		/// no padding and fills up to the declared totals 32 and 40.
		/// </summary>
		[global::SAP.Connector.RfcFieldAttribute(AbapName = "KID", RfcType = global::SAP.Connector.RFCTYPE.RFCTYPE_INT, Length = 4, Length2 = 4, Offset = 28, Offset2 = 36)]
		[global::System.Xml.Serialization.XmlElementAttribute("KID", Form=global::System.Xml.Schema.XmlSchemaForm.Unqualified)]
		public System.Int32 Kid
		{
			get
			{
				return _Kid;
			}
			set
			{
				_Kid = value;
			}
		}
		
	}
}
