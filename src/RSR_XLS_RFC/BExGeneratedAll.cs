/*
 * Declares three record types that mirror fixed-layout structures exchanged with an SAP system
 * through the SAP .NET Connector. Each type keeps one private backing field per structure
 * component behind a plain get/set property. The RfcStructure and RfcField attributes give each
 * component its ABAP name, its wire type and two byte layouts. In the first layout every character
 * takes one byte; in the second it takes two. The XmlElement attributes map every property to an
 * unqualified element carrying the same ABAP name, so XML serialization and RFC marshalling use
 * one naming scheme. No property validates or converts its value: widths, padding and numeric-text
 * formats come only from the attributes.
 */
namespace com.sap.bi.et.Communication.RSR_XLS_RFC
{
	using System.Xml.Serialization;
	using System;
	using System.Xml.Schema;
	using System.Web.Services;
	using System.Web.Services.Protocols;
	using SAP.Connector;
	
	
	/// <summary>
	/// RSR_NET_CON_S is 24 bytes in the first layout and 32 in the second. In the first, two ints
	/// fill 0–7 and ACTIVE, CONTYPE and EXCABSREL take bytes 8, 9 and 10. IOBJNM_S then moves to 12
	/// so the int starts on a four-byte boundary. The six one-character fields after it end at 22,
	/// and the total is padded up to 24. In the second layout each character field takes two bytes,
	/// so IOBJNM_S lands on 16 and the last field ends exactly at 32.
	/// </summary>
	[System.SerializableAttribute()]
	[SAP.Connector.RfcStructureAttribute(AbapName="RSR_NET_CON_S", Length=24, Length2=32)]
	public class RSR_NET_CON_S : SAPStructure
	{
		
		/// <summary>
		/// Int backing fields start at 0 and string backing fields at null until a caller or the
		/// connector assigns them.
		/// </summary>
		private int _Eltuid_S;
		private int _Description_S;
		/// <summary>
		/// These string fields back one-character CHAR or NUM components. The setters accept a
		/// string of any length, so the one-character width comes only from the RfcField Length
		/// values.
		/// </summary>
		private string _Active;
		private string _Contype;
		private string _Excabsrel;
		private int _Iobjnm_S;
		private string _Static;
		private string _Exc_No_Disp_Cell;
		private string _Exc_Disp_Tuple;
		private string _Exc_Aft_Listcalc;
		private string _Cond_Disp_Sub_Results;
		private string _Cond_Disp_Others;
		
		/// <summary>
		/// Bytes 0–3 in both layouts, because an int keeps four bytes whatever the character width.
		/// </summary>
		[System.Xml.Serialization.XmlElementAttribute("ELTUID_S", Form=System.Xml.Schema.XmlSchemaForm.Unqualified)]
		[SAP.Connector.RfcFieldAttribute(AbapName="ELTUID_S", RfcType=RFCTYPE.RFCTYPE_INT, Length=4, Length2=4, Offset=0, Offset2=0)]
		public int Eltuid_S
		{
			// Plain read with no conversion, so a caller sees exactly the value last stored by a
			// setter or by the connector.
			get
			{
				return this._Eltuid_S;
			}
			set
			{
				this._Eltuid_S = value;
			}
		}
		
		/// <summary>
		/// Also an int at 4–7 in both layouts. The character fields are the only reason the two
		/// layouts differ.
		/// </summary>
		[System.Xml.Serialization.XmlElementAttribute("DESCRIPTION_S", Form=System.Xml.Schema.XmlSchemaForm.Unqualified)]
		[SAP.Connector.RfcFieldAttribute(AbapName="DESCRIPTION_S", RfcType=RFCTYPE.RFCTYPE_INT, Length=4, Length2=4, Offset=4, Offset2=4)]
		public int Description_S
		{
			get
			{
				return this._Description_S;
			}
			set
			{
				this._Description_S = value;
			}
		}
		
		/// <summary>
		/// ACTIVE is the first character component, at byte 8 in both layouts. From here on, each
		/// character field in the second layout takes twice the room.
		/// </summary>
		[System.Xml.Serialization.XmlElementAttribute("ACTIVE", Form=System.Xml.Schema.XmlSchemaForm.Unqualified)]
		[SAP.Connector.RfcFieldAttribute(AbapName="ACTIVE", RfcType=RFCTYPE.RFCTYPE_CHAR, Length=1, Length2=2, Offset=8, Offset2=8)]
		public string Active
		{
			get
			{
				return this._Active;
			}
			set
			{
				this._Active = value;
			}
		}
		
		/// <summary>
		/// RFCTYPE_NUM is numeric text, a digit held as a character, which is why this property is
		/// a string rather than an int. It sits at 10 in the second layout because ACTIVE before it
		/// takes bytes 8–9.
		/// </summary>
		[System.Xml.Serialization.XmlElementAttribute("CONTYPE", Form=System.Xml.Schema.XmlSchemaForm.Unqualified)]
		[SAP.Connector.RfcFieldAttribute(AbapName="CONTYPE", RfcType=RFCTYPE.RFCTYPE_NUM, Length=1, Length2=2, Offset=9, Offset2=10)]
		public string Contype
		{
			get
			{
				return this._Contype;
			}
			set
			{
				this._Contype = value;
			}
		}
		
		[System.Xml.Serialization.XmlElementAttribute("EXCABSREL", Form=System.Xml.Schema.XmlSchemaForm.Unqualified)]
		[SAP.Connector.RfcFieldAttribute(AbapName="EXCABSREL", RfcType=RFCTYPE.RFCTYPE_NUM, Length=1, Length2=2, Offset=10, Offset2=12)]
		public string Excabsrel
		{
			get
			{
				return this._Excabsrel;
			}
			set
			{
				this._Excabsrel = value;
			}
		}
		
		/// <summary>
		/// Offset 12 rather than 11: the three one-byte fields end at 11, and the int is aligned to
		/// the next multiple of four. In the second layout those fields end at 14, and alignment
		/// gives 16.
		/// </summary>
		[System.Xml.Serialization.XmlElementAttribute("IOBJNM_S", Form=System.Xml.Schema.XmlSchemaForm.Unqualified)]
		[SAP.Connector.RfcFieldAttribute(AbapName="IOBJNM_S", RfcType=RFCTYPE.RFCTYPE_INT, Length=4, Length2=4, Offset=12, Offset2=16)]
		public int Iobjnm_S
		{
			get
			{
				return this._Iobjnm_S;
			}
			set
			{
				this._Iobjnm_S = value;
			}
		}
		
		[System.Xml.Serialization.XmlElementAttribute("STATIC", Form=System.Xml.Schema.XmlSchemaForm.Unqualified)]
		[SAP.Connector.RfcFieldAttribute(AbapName="STATIC", RfcType=RFCTYPE.RFCTYPE_CHAR, Length=1, Length2=2, Offset=16, Offset2=20)]
		public string Static
		{
			get
			{
				return this._Static;
			}
			set
			{
				this._Static = value;
			}
		}
		
		/// <summary>
		/// Character fields follow IOBJNM_S with no padding: 16, 17, 18 and so on in the first
		/// layout, and 20, 22, 24 and so on in the second.
		/// </summary>
		[System.Xml.Serialization.XmlElementAttribute("EXC_NO_DISP_CELL", Form=System.Xml.Schema.XmlSchemaForm.Unqualified)]
		[SAP.Connector.RfcFieldAttribute(AbapName="EXC_NO_DISP_CELL", RfcType=RFCTYPE.RFCTYPE_CHAR, Length=1, Length2=2, Offset=17, Offset2=22)]
		public string Exc_No_Disp_Cell
		{
			get
			{
				return this._Exc_No_Disp_Cell;
			}
			set
			{
				this._Exc_No_Disp_Cell = value;
			}
		}
		
		[System.Xml.Serialization.XmlElementAttribute("EXC_DISP_TUPLE", Form=System.Xml.Schema.XmlSchemaForm.Unqualified)]
		[SAP.Connector.RfcFieldAttribute(AbapName="EXC_DISP_TUPLE", RfcType=RFCTYPE.RFCTYPE_NUM, Length=1, Length2=2, Offset=18, Offset2=24)]
		public string Exc_Disp_Tuple
		{
			get
			{
				return this._Exc_Disp_Tuple;
			}
			set
			{
				this._Exc_Disp_Tuple = value;
			}
		}
		
		[System.Xml.Serialization.XmlElementAttribute("EXC_AFT_LISTCALC", Form=System.Xml.Schema.XmlSchemaForm.Unqualified)]
		[SAP.Connector.RfcFieldAttribute(AbapName="EXC_AFT_LISTCALC", RfcType=RFCTYPE.RFCTYPE_CHAR, Length=1, Length2=2, Offset=19, Offset2=26)]
		public string Exc_Aft_Listcalc
		{
			get
			{
				return this._Exc_Aft_Listcalc;
			}
			set
			{
				this._Exc_Aft_Listcalc = value;
			}
		}
		
		[System.Xml.Serialization.XmlElementAttribute("COND_DISP_SUB_RESULTS", Form=System.Xml.Schema.XmlSchemaForm.Unqualified)]
		[SAP.Connector.RfcFieldAttribute(AbapName="COND_DISP_SUB_RESULTS", RfcType=RFCTYPE.RFCTYPE_CHAR, Length=1, Length2=2, Offset=20, Offset2=28)]
		public string Cond_Disp_Sub_Results
		{
			get
			{
				return this._Cond_Disp_Sub_Results;
			}
			set
			{
				this._Cond_Disp_Sub_Results = value;
			}
		}
		
		/// <summary>
		/// This is the last component. It ends at 22 in the first layout, which is padded to the
		/// declared 24, and at 32 in the second, which matches Length2 exactly.
		/// </summary>
		[System.Xml.Serialization.XmlElementAttribute("COND_DISP_OTHERS", Form=System.Xml.Schema.XmlSchemaForm.Unqualified)]
		[SAP.Connector.RfcFieldAttribute(AbapName="COND_DISP_OTHERS", RfcType=RFCTYPE.RFCTYPE_CHAR, Length=1, Length2=2, Offset=21, Offset2=30)]
		public string Cond_Disp_Others
		{
			get
			{
				return this._Cond_Disp_Others;
			}
			set
			{
				this._Cond_Disp_Others = value;
			}
		}
	}
	
	/// <summary>
	/// RSR_NET_HRY_TYPES_S is 32 bytes in the first layout and 36 in the second. Three ints fill
	/// 0–11 and TYP takes byte 12 (12–13 in the second). TLEVEL, NTYPEID and NCHANM_S then occupy
	/// 16–27 in both layouts, because padding to the next four-byte boundary absorbs TYP's extra
	/// byte. Only the three trailing character fields make the totals differ.
	/// </summary>
	[System.SerializableAttribute()]
	[SAP.Connector.RfcStructureAttribute(AbapName="RSR_NET_HRY_TYPES_S", Length=32, Length2=36)]
	public class RSR_NET_HRY_TYPES_S : SAPStructure
	{
		
		/// <summary>
		/// Seven int fields and three one-character string fields. The ints start at 0 and the
		/// strings at null until assigned.
		/// </summary>
		private int _Iobjnm_S;
		private int _Chanmid;
		private int _Iobjtxt_S;
		private string _Typ;
		private int _Tlevel;
		private int _Ntypeid;
		private int _Nchanm_S;
		private string _Chaprsnt;
		private string _Offlag;
		private string _Reftype;
		
		[System.Xml.Serialization.XmlElementAttribute("IOBJNM_S", Form=System.Xml.Schema.XmlSchemaForm.Unqualified)]
		[SAP.Connector.RfcFieldAttribute(AbapName="IOBJNM_S", RfcType=RFCTYPE.RFCTYPE_INT, Length=4, Length2=4, Offset=0, Offset2=0)]
		public int Iobjnm_S
		{
			get
			{
				return this._Iobjnm_S;
			}
			set
			{
				this._Iobjnm_S = value;
			}
		}
		
		[System.Xml.Serialization.XmlElementAttribute("CHANMID", Form=System.Xml.Schema.XmlSchemaForm.Unqualified)]
		[SAP.Connector.RfcFieldAttribute(AbapName="CHANMID", RfcType=RFCTYPE.RFCTYPE_INT, Length=4, Length2=4, Offset=4, Offset2=4)]
		public int Chanmid
		{
			get
			{
				return this._Chanmid;
			}
			set
			{
				this._Chanmid = value;
			}
		}
		
		[System.Xml.Serialization.XmlElementAttribute("IOBJTXT_S", Form=System.Xml.Schema.XmlSchemaForm.Unqualified)]
		[SAP.Connector.RfcFieldAttribute(AbapName="IOBJTXT_S", RfcType=RFCTYPE.RFCTYPE_INT, Length=4, Length2=4, Offset=8, Offset2=8)]
		public int Iobjtxt_S
		{
			get
			{
				return this._Iobjtxt_S;
			}
			set
			{
				this._Iobjtxt_S = value;
			}
		}
		
		/// <summary>
		/// TYP is the only character field before TLEVEL. TLEVEL nevertheless starts at 16 in both
		/// layouts, because TYP ends at 13 or 14 and the int is aligned upward.
		/// </summary>
		[System.Xml.Serialization.XmlElementAttribute("TYP", Form=System.Xml.Schema.XmlSchemaForm.Unqualified)]
		[SAP.Connector.RfcFieldAttribute(AbapName="TYP", RfcType=RFCTYPE.RFCTYPE_CHAR, Length=1, Length2=2, Offset=12, Offset2=12)]
		public string Typ
		{
			get
			{
				return this._Typ;
			}
			set
			{
				this._Typ = value;
			}
		}
		
		[System.Xml.Serialization.XmlElementAttribute("TLEVEL", Form=System.Xml.Schema.XmlSchemaForm.Unqualified)]
		[SAP.Connector.RfcFieldAttribute(AbapName="TLEVEL", RfcType=RFCTYPE.RFCTYPE_INT, Length=4, Length2=4, Offset=16, Offset2=16)]
		public int Tlevel
		{
			get
			{
				return this._Tlevel;
			}
			set
			{
				this._Tlevel = value;
			}
		}
		
		[System.Xml.Serialization.XmlElementAttribute("NTYPEID", Form=System.Xml.Schema.XmlSchemaForm.Unqualified)]
		[SAP.Connector.RfcFieldAttribute(AbapName="NTYPEID", RfcType=RFCTYPE.RFCTYPE_INT, Length=4, Length2=4, Offset=20, Offset2=20)]
		public int Ntypeid
		{
			get
			{
				return this._Ntypeid;
			}
			set
			{
				this._Ntypeid = value;
			}
		}
		
		[System.Xml.Serialization.XmlElementAttribute("NCHANM_S", Form=System.Xml.Schema.XmlSchemaForm.Unqualified)]
		[SAP.Connector.RfcFieldAttribute(AbapName="NCHANM_S", RfcType=RFCTYPE.RFCTYPE_INT, Length=4, Length2=4, Offset=24, Offset2=24)]
		public int Nchanm_S
		{
			get
			{
				return this._Nchanm_S;
			}
			set
			{
				this._Nchanm_S = value;
			}
		}
		
		/// <summary>
		/// From here the layouts diverge. In the first, CHAPRSNT, OFFLAG and REFTYPE sit at 28, 29
		/// and 30, end at 31 and are padded to 32. In the second they sit at 28, 30 and 32, end at
		/// 34 and are padded to 36.
		/// </summary>
		[System.Xml.Serialization.XmlElementAttribute("CHAPRSNT", Form=System.Xml.Schema.XmlSchemaForm.Unqualified)]
		[SAP.Connector.RfcFieldAttribute(AbapName="CHAPRSNT", RfcType=RFCTYPE.RFCTYPE_CHAR, Length=1, Length2=2, Offset=28, Offset2=28)]
		public string Chaprsnt
		{
			get
			{
				return this._Chaprsnt;
			}
			set
			{
				this._Chaprsnt = value;
			}
		}
		
		[System.Xml.Serialization.XmlElementAttribute("OFFLAG", Form=System.Xml.Schema.XmlSchemaForm.Unqualified)]
		[SAP.Connector.RfcFieldAttribute(AbapName="OFFLAG", RfcType=RFCTYPE.RFCTYPE_CHAR, Length=1, Length2=2, Offset=29, Offset2=30)]
		public string Offlag
		{
			get
			{
				return this._Offlag;
			}
			set
			{
				this._Offlag = value;
			}
		}
		
		[System.Xml.Serialization.XmlElementAttribute("REFTYPE", Form=System.Xml.Schema.XmlSchemaForm.Unqualified)]
		[SAP.Connector.RfcFieldAttribute(AbapName="REFTYPE", RfcType=RFCTYPE.RFCTYPE_CHAR, Length=1, Length2=2, Offset=30, Offset2=32)]
		public string Reftype
		{
			get
			{
				return this._Reftype;
			}
			set
			{
				this._Reftype = value;
			}
		}
	}
	
	/// <summary>
	/// RSR_NET_FAC_S is 120 bytes in the first layout and 168 in the second. It mixes ints, numeric
	/// text one, two or four digits wide, and character fields one to ten characters wide. Ints are
	/// realigned to four bytes after odd-length character runs; for example, LOWTXTLG_S starts at
	/// 68 after SHIFTHIGH ends at 66. Character and numeric-text fields are packed with no
	/// alignment.
	/// </summary>
	[System.SerializableAttribute()]
	[SAP.Connector.RfcStructureAttribute(AbapName="RSR_NET_FAC_S", Length=120, Length2=168)]
	public class RSR_NET_FAC_S : SAPStructure
	{
		
		/// <summary>
		/// Several components come as an int value followed by a one-digit numeric-text flag, such
		/// as HIENM/HIENMFLAG, VERSION_S/VERSIONFLAG and DATETO/DATETOFLAG. The flags are strings,
		/// not ints, because RFCTYPE_NUM is carried as text.
		/// </summary>
		private int _Eltuid_S;
		private int _Iobjnm_S;
		private int _Attrinm_S;
		private string _Term;
		private string _Factor;
		private string _Factortype;
		private string _Seloptline;
		private string _Sign;
		private string _Opt;
		private int _Low_S;
		private int _High_S;
		private int _Lowext_S;
		private int _Highext_S;
		private string _Lowflag;
		private string _Shiftlow;
		private string _Highflag;
		private string _Shifthigh;
		private int _Lowtxtlg_S;
		private int _Hightxtlg_S;
		private string _Waers;
		private string _Meeht;
		private int _Hienm;
		private string _Hienmflag;
		private int _Hietxtlg_S;
		private int _Version_S;
		private string _Versionflag;
		private int _Dateto;
		private string _Datetoflag;
		private int _Datetoext;
		private string _Chaprsnt;
		private string _Alertlevel;

		/// <summary>
		/// On this class the RfcField and XmlElement attributes appear in either order. Both are
		/// looked up by attribute type, so their order has no effect.
		/// </summary>
		[SAP.Connector.RfcFieldAttribute(AbapName="ELTUID_S", RfcType=RFCTYPE.RFCTYPE_INT, Length=4, Length2=4, Offset=0, Offset2=0)]
		[System.Xml.Serialization.XmlElementAttribute("ELTUID_S", Form=System.Xml.Schema.XmlSchemaForm.Unqualified)]
		public int Eltuid_S
		{
			get
			{
				return this._Eltuid_S;
			}
			set
			{
				this._Eltuid_S = value;
			}
		}
		
		[System.Xml.Serialization.XmlElementAttribute("IOBJNM_S", Form=System.Xml.Schema.XmlSchemaForm.Unqualified)]
		[SAP.Connector.RfcFieldAttribute(AbapName="IOBJNM_S", RfcType=RFCTYPE.RFCTYPE_INT, Length=4, Length2=4, Offset=4, Offset2=4)]
		public int Iobjnm_S
		{
			get
			{
				return this._Iobjnm_S;
			}
			set
			{
				this._Iobjnm_S = value;
			}
		}
		
		[SAP.Connector.RfcFieldAttribute(AbapName="ATTRINM_S", RfcType=RFCTYPE.RFCTYPE_INT, Length=4, Length2=4, Offset=8, Offset2=8)]
		[System.Xml.Serialization.XmlElementAttribute("ATTRINM_S", Form=System.Xml.Schema.XmlSchemaForm.Unqualified)]
		public int Attrinm_S
		{
			get
			{
				return this._Attrinm_S;
			}
			set
			{
				this._Attrinm_S = value;
			}
		}
		
		/// <summary>
		/// Four digits of numeric text, which take eight bytes in the second layout. TERM starts at
		/// 12 in both layouts because the three ints before it are width-independent.
		/// </summary>
		[System.Xml.Serialization.XmlElementAttribute("TERM", Form=System.Xml.Schema.XmlSchemaForm.Unqualified)]
		[SAP.Connector.RfcFieldAttribute(AbapName="TERM", RfcType=RFCTYPE.RFCTYPE_NUM, Length=4, Length2=8, Offset=12, Offset2=12)]
		public string Term
		{
			get
			{
				return this._Term;
			}
			set
			{
				this._Term = value;
			}
		}
		
		/// <summary>
		/// FACTOR follows TERM directly: bytes 16–19 in the first layout and 20–27 in the second.
		/// </summary>
		[System.Xml.Serialization.XmlElementAttribute("FACTOR", Form=System.Xml.Schema.XmlSchemaForm.Unqualified)]
		[SAP.Connector.RfcFieldAttribute(AbapName="FACTOR", RfcType=RFCTYPE.RFCTYPE_NUM, Length=4, Length2=8, Offset=16, Offset2=20)]
		public string Factor
		{
			get
			{
				return this._Factor;
			}
			set
			{
				this._Factor = value;
			}
		}
		
		[System.Xml.Serialization.XmlElementAttribute("FACTORTYPE", Form=System.Xml.Schema.XmlSchemaForm.Unqualified)]
		[SAP.Connector.RfcFieldAttribute(AbapName="FACTORTYPE", RfcType=RFCTYPE.RFCTYPE_NUM, Length=1, Length2=2, Offset=20, Offset2=28)]
		public string Factortype
		{
			get
			{
				return this._Factortype;
			}
			set
			{
				this._Factortype = value;
			}
		}
		
		/// <summary>
		/// Starts at the unaligned offset 21 (30 in the second layout), since numeric text needs no
		/// alignment. It runs to 25 (38 in the second layout).
		/// </summary>
		[System.Xml.Serialization.XmlElementAttribute("SELOPTLINE", Form=System.Xml.Schema.XmlSchemaForm.Unqualified)]
		[SAP.Connector.RfcFieldAttribute(AbapName="SELOPTLINE", RfcType=RFCTYPE.RFCTYPE_NUM, Length=4, Length2=8, Offset=21, Offset2=30)]
		public string Seloptline
		{
			get
			{
				return this._Seloptline;
			}
			set
			{
				this._Seloptline = value;
			}
		}
		
		[System.Xml.Serialization.XmlElementAttribute("SIGN", Form=System.Xml.Schema.XmlSchemaForm.Unqualified)]
		[SAP.Connector.RfcFieldAttribute(AbapName="SIGN", RfcType=RFCTYPE.RFCTYPE_CHAR, Length=1, Length2=2, Offset=25, Offset2=38)]
		public string Sign
		{
			get
			{
				return this._Sign;
			}
			set
			{
				this._Sign = value;
			}
		}
		
		/// <summary>
		/// Two characters at 26–27 in the first layout and 40–43 in the second. LOW_S after it
		/// needs no padding in either layout, because 28 and 44 are already multiples of four.
		/// </summary>
		[System.Xml.Serialization.XmlElementAttribute("OPT", Form=System.Xml.Schema.XmlSchemaForm.Unqualified)]
		[SAP.Connector.RfcFieldAttribute(AbapName="OPT", RfcType=RFCTYPE.RFCTYPE_CHAR, Length=2, Length2=4, Offset=26, Offset2=40)]
		public string Opt
		{
			get
			{
				return this._Opt;
			}
			set
			{
				this._Opt = value;
			}
		}
		
		/// <summary>
		/// The four ints LOW_S, HIGH_S, LOWEXT_S and HIGHEXT_S are contiguous: 28–43 in the first
		/// layout and 44–59 in the second.
		/// </summary>
		[System.Xml.Serialization.XmlElementAttribute("LOW_S", Form=System.Xml.Schema.XmlSchemaForm.Unqualified)]
		[SAP.Connector.RfcFieldAttribute(AbapName="LOW_S", RfcType=RFCTYPE.RFCTYPE_INT, Length=4, Length2=4, Offset=28, Offset2=44)]
		public int Low_S
		{
			get
			{
				return this._Low_S;
			}
			set
			{
				this._Low_S = value;
			}
		}
		
		[System.Xml.Serialization.XmlElementAttribute("HIGH_S", Form=System.Xml.Schema.XmlSchemaForm.Unqualified)]
		[SAP.Connector.RfcFieldAttribute(AbapName="HIGH_S", RfcType=RFCTYPE.RFCTYPE_INT, Length=4, Length2=4, Offset=32, Offset2=48)]
		public int High_S
		{
			get
			{
				return this._High_S;
			}
			set
			{
				this._High_S = value;
			}
		}
		
		[System.Xml.Serialization.XmlElementAttribute("LOWEXT_S", Form=System.Xml.Schema.XmlSchemaForm.Unqualified)]
		[SAP.Connector.RfcFieldAttribute(AbapName="LOWEXT_S", RfcType=RFCTYPE.RFCTYPE_INT, Length=4, Length2=4, Offset=36, Offset2=52)]
		public int Lowext_S
		{
			get
			{
				return this._Lowext_S;
			}
			set
			{
				this._Lowext_S = value;
			}
		}
		
		[System.Xml.Serialization.XmlElementAttribute("HIGHEXT_S", Form=System.Xml.Schema.XmlSchemaForm.Unqualified)]
		[SAP.Connector.RfcFieldAttribute(AbapName="HIGHEXT_S", RfcType=RFCTYPE.RFCTYPE_INT, Length=4, Length2=4, Offset=40, Offset2=56)]
		public int Highext_S
		{
			get
			{
				return this._Highext_S;
			}
			set
			{
				this._Highext_S = value;
			}
		}
		
		/// <summary>
		/// A one-digit numeric-text flag at 44 (60 in the second layout), placed directly after
		/// HIGHEXT_S.
		/// </summary>
		[SAP.Connector.RfcFieldAttribute(AbapName="LOWFLAG", RfcType=RFCTYPE.RFCTYPE_NUM, Length=1, Length2=2, Offset=44, Offset2=60)]
		[System.Xml.Serialization.XmlElementAttribute("LOWFLAG", Form=System.Xml.Schema.XmlSchemaForm.Unqualified)]
		public string Lowflag
		{
			get
			{
				return this._Lowflag;
			}
			set
			{
				this._Lowflag = value;
			}
		}
		
		/// <summary>
		/// Ten characters: bytes 45–54 in the first layout and 62–81 in the second.
		/// </summary>
		[System.Xml.Serialization.XmlElementAttribute("SHIFTLOW", Form=System.Xml.Schema.XmlSchemaForm.Unqualified)]
		[SAP.Connector.RfcFieldAttribute(AbapName="SHIFTLOW", RfcType=RFCTYPE.RFCTYPE_CHAR, Length=10, Length2=20, Offset=45, Offset2=62)]
		public string Shiftlow
		{
			get
			{
				return this._Shiftlow;
			}
			set
			{
				this._Shiftlow = value;
			}
		}
		
		[SAP.Connector.RfcFieldAttribute(AbapName="HIGHFLAG", RfcType=RFCTYPE.RFCTYPE_NUM, Length=1, Length2=2, Offset=55, Offset2=82)]
		[System.Xml.Serialization.XmlElementAttribute("HIGHFLAG", Form=System.Xml.Schema.XmlSchemaForm.Unqualified)]
		public string Highflag
		{
			get
			{
				return this._Highflag;
			}
			set
			{
				this._Highflag = value;
			}
		}
		
		[System.Xml.Serialization.XmlElementAttribute("SHIFTHIGH", Form=System.Xml.Schema.XmlSchemaForm.Unqualified)]
		[SAP.Connector.RfcFieldAttribute(AbapName="SHIFTHIGH", RfcType=RFCTYPE.RFCTYPE_CHAR, Length=10, Length2=20, Offset=56, Offset2=84)]
		public string Shifthigh
		{
			get
			{
				return this._Shifthigh;
			}
			set
			{
				this._Shifthigh = value;
			}
		}
		
		/// <summary>
		/// Offset 68 rather than 66: SHIFTHIGH ends at 66, so two padding bytes align this int. In
		/// the second layout SHIFTHIGH ends at 104, which is already aligned, so no padding is
		/// needed there.
		/// </summary>
		[System.Xml.Serialization.XmlElementAttribute("LOWTXTLG_S", Form=System.Xml.Schema.XmlSchemaForm.Unqualified)]
		[SAP.Connector.RfcFieldAttribute(AbapName="LOWTXTLG_S", RfcType=RFCTYPE.RFCTYPE_INT, Length=4, Length2=4, Offset=68, Offset2=104)]
		public int Lowtxtlg_S
		{
			get
			{
				return this._Lowtxtlg_S;
			}
			set
			{
				this._Lowtxtlg_S = value;
			}
		}
		
		[System.Xml.Serialization.XmlElementAttribute("HIGHTXTLG_S", Form=System.Xml.Schema.XmlSchemaForm.Unqualified)]
		[SAP.Connector.RfcFieldAttribute(AbapName="HIGHTXTLG_S", RfcType=RFCTYPE.RFCTYPE_INT, Length=4, Length2=4, Offset=72, Offset2=108)]
		public int Hightxtlg_S
		{
			get
			{
				return this._Hightxtlg_S;
			}
			set
			{
				this._Hightxtlg_S = value;
			}
		}
		
		/// <summary>
		/// Five characters, at 76–80 in the first layout and 112–121 in the second. MEEHT follows
		/// directly at 81 or 122, because character fields are not aligned.
		/// </summary>
		[SAP.Connector.RfcFieldAttribute(AbapName="WAERS", RfcType=RFCTYPE.RFCTYPE_CHAR, Length=5, Length2=10, Offset=76, Offset2=112)]
		[System.Xml.Serialization.XmlElementAttribute("WAERS", Form=System.Xml.Schema.XmlSchemaForm.Unqualified)]
		public string Waers
		{
			get
			{
				return this._Waers;
			}
			set
			{
				this._Waers = value;
			}
		}
		
		[System.Xml.Serialization.XmlElementAttribute("MEEHT", Form=System.Xml.Schema.XmlSchemaForm.Unqualified)]
		[SAP.Connector.RfcFieldAttribute(AbapName="MEEHT", RfcType=RFCTYPE.RFCTYPE_CHAR, Length=3, Length2=6, Offset=81, Offset2=122)]
		public string Meeht
		{
			get
			{
				return this._Meeht;
			}
			set
			{
				this._Meeht = value;
			}
		}
		
		/// <summary>
		/// MEEHT ends at 84 in the first layout and 128 in the second, both multiples of four, so
		/// HIENM starts there with no padding.
		/// </summary>
		[System.Xml.Serialization.XmlElementAttribute("HIENM", Form=System.Xml.Schema.XmlSchemaForm.Unqualified)]
		[SAP.Connector.RfcFieldAttribute(AbapName="HIENM", RfcType=RFCTYPE.RFCTYPE_INT, Length=4, Length2=4, Offset=84, Offset2=128)]
		public int Hienm
		{
			get
			{
				return this._Hienm;
			}
			set
			{
				this._Hienm = value;
			}
		}
		
		[SAP.Connector.RfcFieldAttribute(AbapName="HIENMFLAG", RfcType=RFCTYPE.RFCTYPE_NUM, Length=1, Length2=2, Offset=88, Offset2=132)]
		[System.Xml.Serialization.XmlElementAttribute("HIENMFLAG", Form=System.Xml.Schema.XmlSchemaForm.Unqualified)]
		public string Hienmflag
		{
			get
			{
				return this._Hienmflag;
			}
			set
			{
				this._Hienmflag = value;
			}
		}
		
		/// <summary>
		/// HIENMFLAG ends at 89 (134 in the second layout), so this int is pushed forward to 92
		/// (136).
		/// </summary>
		[System.Xml.Serialization.XmlElementAttribute("HIETXTLG_S", Form=System.Xml.Schema.XmlSchemaForm.Unqualified)]
		[SAP.Connector.RfcFieldAttribute(AbapName="HIETXTLG_S", RfcType=RFCTYPE.RFCTYPE_INT, Length=4, Length2=4, Offset=92, Offset2=136)]
		public int Hietxtlg_S
		{
			get
			{
				return this._Hietxtlg_S;
			}
			set
			{
				this._Hietxtlg_S = value;
			}
		}
		
		[System.Xml.Serialization.XmlElementAttribute("VERSION_S", Form=System.Xml.Schema.XmlSchemaForm.Unqualified)]
		[SAP.Connector.RfcFieldAttribute(AbapName="VERSION_S", RfcType=RFCTYPE.RFCTYPE_INT, Length=4, Length2=4, Offset=96, Offset2=140)]
		public int Version_S
		{
			get
			{
				return this._Version_S;
			}
			set
			{
				this._Version_S = value;
			}
		}
		
		/// <summary>
		/// A one-digit flag at 100–101 (144–145 in the second layout). DATETO after it is therefore
		/// realigned to 104 (148).
		/// </summary>
		[SAP.Connector.RfcFieldAttribute(AbapName="VERSIONFLAG", RfcType=RFCTYPE.RFCTYPE_NUM, Length=1, Length2=2, Offset=100, Offset2=144)]
		[System.Xml.Serialization.XmlElementAttribute("VERSIONFLAG", Form=System.Xml.Schema.XmlSchemaForm.Unqualified)]
		public string Versionflag
		{
			get
			{
				return this._Versionflag;
			}
			set
			{
				this._Versionflag = value;
			}
		}
		
		/// <summary>
		/// DATETO is carried as an int, not a date type. Any meaning beyond a four-byte integer is
		/// left to the caller.
		/// </summary>
		[System.Xml.Serialization.XmlElementAttribute("DATETO", Form=System.Xml.Schema.XmlSchemaForm.Unqualified)]
		[SAP.Connector.RfcFieldAttribute(AbapName="DATETO", RfcType=RFCTYPE.RFCTYPE_INT, Length=4, Length2=4, Offset=104, Offset2=148)]
		public int Dateto
		{
			get
			{
				return this._Dateto;
			}
			set
			{
				this._Dateto = value;
			}
		}
		
		[System.Xml.Serialization.XmlElementAttribute("DATETOFLAG", Form=System.Xml.Schema.XmlSchemaForm.Unqualified)]
		[SAP.Connector.RfcFieldAttribute(AbapName="DATETOFLAG", RfcType=RFCTYPE.RFCTYPE_NUM, Length=1, Length2=2, Offset=108, Offset2=152)]
		public string Datetoflag
		{
			get
			{
				return this._Datetoflag;
			}
			set
			{
				this._Datetoflag = value;
			}
		}
		
		[SAP.Connector.RfcFieldAttribute(AbapName="DATETOEXT", RfcType=RFCTYPE.RFCTYPE_INT, Length=4, Length2=4, Offset=112, Offset2=156)]
		[System.Xml.Serialization.XmlElementAttribute("DATETOEXT", Form=System.Xml.Schema.XmlSchemaForm.Unqualified)]
		public int Datetoext
		{
			get
			{
				return this._Datetoext;
			}
			set
			{
				this._Datetoext = value;
			}
		}
		
		/// <summary>
		/// A single character at 116 (160 in the second layout), following DATETOEXT with no
		/// padding.
		/// </summary>
		[SAP.Connector.RfcFieldAttribute(AbapName="CHAPRSNT", RfcType=RFCTYPE.RFCTYPE_CHAR, Length=1, Length2=2, Offset=116, Offset2=160)]
		[System.Xml.Serialization.XmlElementAttribute("CHAPRSNT", Form=System.Xml.Schema.XmlSchemaForm.Unqualified)]
		public string Chaprsnt
		{
			get
			{
				return this._Chaprsnt;
			}
			set
			{
				this._Chaprsnt = value;
			}
		}
		
		/// <summary>
		/// This is the last component, two digits of numeric text ending at 119 (166 in the second
		/// layout). The declared lengths of 120 and 168 add the trailing padding that rounds each
		/// total to a multiple of four.
		/// </summary>
		[System.Xml.Serialization.XmlElementAttribute("ALERTLEVEL", Form=System.Xml.Schema.XmlSchemaForm.Unqualified)]
		[SAP.Connector.RfcFieldAttribute(AbapName="ALERTLEVEL", RfcType=RFCTYPE.RFCTYPE_NUM, Length=2, Length2=4, Offset=117, Offset2=162)]
		public string Alertlevel
		{
			get
			{
				return this._Alertlevel;
			}
			set
			{
				this._Alertlevel = value;
			}
		}

	}

}
