using System;
using System.Xml.Serialization;
using System.Web.Services;
using System.Web.Services.Protocols;
using System.Xml.Schema;



namespace com.sap.bi.et.Communication.RSR_XLS_RFC {
	/// <summary>
	/// C#-Class for RFC Structure RSR_NET_DIM_S
	/// </summary>
	[System.Serializable(), SAP.Connector.RfcStructureAttribute(AbapName="RSR_NET_DIM_S", Length=176, Length2=236)]
	public class RSR_NET_DIM_S: SAP.Connector.SAPStructure {

		/// <summary>
		/// Field order, offsets and lengths in the attributes must match the server structure byte
		/// for byte. Offset is the non-Unicode layout and Offset2 the Unicode one. Character and
		/// numeric-text fields take two bytes per character in the Unicode layout, so their Length2
		/// is double their Length, while 4-byte integers keep 4 in both. The class attribute gives
		/// the totals of 176 and 236: the last field, Iniview_Prio, ends at 174+1=175, padded to
		/// 176, or at 232+2=234, padded to 236, so the size stays a multiple of 4.
		/// </summary>
		private int _Iobjnm_S;

		/// <summary>
		/// Mapping Property for RFC Field _Iobjnm_S
		/// </summary>
		/// <value> Length: 4, Length2: 4, Offset: 0, Offset2: 0</value>
		[System.Xml.Serialization.XmlElement("IOBJNM_S", Form=System.Xml.Schema.XmlSchemaForm.Unqualified), SAP.Connector.RfcFieldAttribute(AbapName="IOBJNM_S", RfcType = SAP.Connector.RFCTYPE.TYPE_INT, Length=4, Length2=4, Offset=0, Offset2=0)]
		public int Iobjnm_S {
			// Nothing here validates or converts the value; the RFC attributes above decide how it
			// is marshalled.
			get {
				return _Iobjnm_S;
			}
			set {
				_Iobjnm_S = value;
			}
		}

		/// <summary>
		/// Integer fields start on a multiple of 4 in both layouts. Iobjnm_S takes bytes 0 to 3, so
		/// this field starts at 4 in both.
		/// </summary>
		private int _Iobjtxt_S;

		/// <summary>
		/// Mapping Property for RFC Field _Iobjtxt_S
		/// </summary>
		/// <value> Length: 4, Length2: 4, Offset: 4, Offset2: 4</value>
		[System.Xml.Serialization.XmlElement("IOBJTXT_S", Form=System.Xml.Schema.XmlSchemaForm.Unqualified), SAP.Connector.RfcFieldAttribute(AbapName="IOBJTXT_S", RfcType = SAP.Connector.RFCTYPE.TYPE_INT, Length=4, Length2=4, Offset=4, Offset2=4)]
		public int Iobjtxt_S {
			get {
				return _Iobjtxt_S;
			}
			set {
				_Iobjtxt_S = value;
			}
		}

		/// <summary>
		/// TYPE_CHAR with Length 1 holds one character. The property is a string, so null, empty or
		/// longer values can be assigned; this class does not check them.
		/// </summary>
		private string _Sumable;

		/// <summary>
		/// Mapping Property for RFC Field _Sumable
		/// </summary>
		/// <value> Length: 1, Length2: 2, Offset: 8, Offset2: 8</value>
		[System.Xml.Serialization.XmlElement("SUMABLE", Form=System.Xml.Schema.XmlSchemaForm.Unqualified), SAP.Connector.RfcFieldAttribute(AbapName="SUMABLE", RfcType = SAP.Connector.RFCTYPE.TYPE_CHAR, Length=1, Length2=2, Offset=8, Offset2=8)]
		public string Sumable {
			get {
				return _Sumable;
			}
			set {
				_Sumable = value;
			}
		}

		/// <summary>
		/// Offsets drift apart from here on. In the non-Unicode layout each 1-character field adds
		/// 1 byte; in the Unicode layout it adds 2. Sumable is at 8 and 8, so this field is at 9
		/// and 10.
		/// </summary>
		private string _Is_Structure;

		/// <summary>
		/// Mapping Property for RFC Field _Is_Structure
		/// </summary>
		/// <value> Length: 1, Length2: 2, Offset: 9, Offset2: 10</value>
		[System.Xml.Serialization.XmlElement("IS_STRUCTURE", Form=System.Xml.Schema.XmlSchemaForm.Unqualified), SAP.Connector.RfcFieldAttribute(AbapName="IS_STRUCTURE", RfcType = SAP.Connector.RFCTYPE.TYPE_CHAR, Length=1, Length2=2, Offset=9, Offset2=10)]
		public string Is_Structure {
			get {
				return _Is_Structure;
			}
			set {
				_Is_Structure = value;
			}
		}

		private string _Axis;

		/// <summary>
		/// Mapping Property for RFC Field _Axis
		/// </summary>
		/// <value> Length: 1, Length2: 2, Offset: 10, Offset2: 12</value>
		[System.Xml.Serialization.XmlElement("AXIS", Form=System.Xml.Schema.XmlSchemaForm.Unqualified), SAP.Connector.RfcFieldAttribute(AbapName="AXIS", RfcType = SAP.Connector.RFCTYPE.TYPE_CHAR, Length=1, Length2=2, Offset=10, Offset2=12)]
		public string Axis {
			get {
				return _Axis;
			}
			set {
				_Axis = value;
			}
		}

		/// <summary>
		/// TYPE_NUM is a fixed-width run of digit characters carried as a string, not a number.
		/// Keep it a string so leading zeros and the 4-digit width survive the round trip. It spans
		/// 11 to 14 in one layout and 14 to 21 in the other.
		/// </summary>
		private string _Posit;

		/// <summary>
		/// Mapping Property for RFC Field _Posit
		/// </summary>
		/// <value> Length: 4, Length2: 8, Offset: 11, Offset2: 14</value>
		[System.Xml.Serialization.XmlElement("POSIT", Form=System.Xml.Schema.XmlSchemaForm.Unqualified), SAP.Connector.RfcFieldAttribute(AbapName="POSIT", RfcType = SAP.Connector.RFCTYPE.TYPE_NUM, Length=4, Length2=8, Offset=11, Offset2=14)]
		public string Posit {
			get {
				return _Posit;
			}
			set {
				_Posit = value;
			}
		}

		/// <summary>
		/// Alignment padding happens here. The previous field ends at 15 in the non-Unicode layout,
		/// so this field starts at 16. In the Unicode layout it ends at 22, so this field starts at
		/// 24. Moving or resizing Posit would shift every offset below.
		/// </summary>
		private int _Chavl_Ext_S;

		/// <summary>
		/// Mapping Property for RFC Field _Chavl_Ext_S
		/// </summary>
		/// <value> Length: 4, Length2: 4, Offset: 16, Offset2: 24</value>
		[System.Xml.Serialization.XmlElement("CHAVL_EXT_S", Form=System.Xml.Schema.XmlSchemaForm.Unqualified), SAP.Connector.RfcFieldAttribute(AbapName="CHAVL_EXT_S", RfcType = SAP.Connector.RFCTYPE.TYPE_INT, Length=4, Length2=4, Offset=16, Offset2=24)]
		public int Chavl_Ext_S {
			get {
				return _Chavl_Ext_S;
			}
			set {
				_Chavl_Ext_S = value;
			}
		}

		private int _Chavl_Txt_S;

		/// <summary>
		/// Mapping Property for RFC Field _Chavl_Txt_S
		/// </summary>
		/// <value> Length: 4, Length2: 4, Offset: 20, Offset2: 28</value>
		[System.Xml.Serialization.XmlElement("CHAVL_TXT_S", Form=System.Xml.Schema.XmlSchemaForm.Unqualified), SAP.Connector.RfcFieldAttribute(AbapName="CHAVL_TXT_S", RfcType = SAP.Connector.RFCTYPE.TYPE_INT, Length=4, Length2=4, Offset=20, Offset2=28)]
		public int Chavl_Txt_S {
			get {
				return _Chavl_Txt_S;
			}
			set {
				_Chavl_Txt_S = value;
			}
		}

		private int _Chavl_S;

		/// <summary>
		/// Mapping Property for RFC Field _Chavl_S
		/// </summary>
		/// <value> Length: 4, Length2: 4, Offset: 24, Offset2: 32</value>
		[System.Xml.Serialization.XmlElement("CHAVL_S", Form=System.Xml.Schema.XmlSchemaForm.Unqualified), SAP.Connector.RfcFieldAttribute(AbapName="CHAVL_S", RfcType = SAP.Connector.RFCTYPE.TYPE_INT, Length=4, Length2=4, Offset=24, Offset2=32)]
		public int Chavl_S {
			get {
				return _Chavl_S;
			}
			set {
				_Chavl_S = value;
			}
		}

		private int _Node_Iobjnm_S;

		/// <summary>
		/// Mapping Property for RFC Field _Node_Iobjnm_S
		/// </summary>
		/// <value> Length: 4, Length2: 4, Offset: 28, Offset2: 36</value>
		[System.Xml.Serialization.XmlElement("NODE_IOBJNM_S", Form=System.Xml.Schema.XmlSchemaForm.Unqualified), SAP.Connector.RfcFieldAttribute(AbapName="NODE_IOBJNM_S", RfcType = SAP.Connector.RFCTYPE.TYPE_INT, Length=4, Length2=4, Offset=28, Offset2=36)]
		public int Node_Iobjnm_S {
			get {
				return _Node_Iobjnm_S;
			}
			set {
				_Node_Iobjnm_S = value;
			}
		}

		private string _Cumul;

		/// <summary>
		/// Mapping Property for RFC Field _Cumul
		/// </summary>
		/// <value> Length: 1, Length2: 2, Offset: 32, Offset2: 40</value>
		[System.Xml.Serialization.XmlElement("CUMUL", Form=System.Xml.Schema.XmlSchemaForm.Unqualified), SAP.Connector.RfcFieldAttribute(AbapName="CUMUL", RfcType = SAP.Connector.RFCTYPE.TYPE_CHAR, Length=1, Length2=2, Offset=32, Offset2=40)]
		public string Cumul {
			get {
				return _Cumul;
			}
			set {
				_Cumul = value;
			}
		}

		private string _Plevel;

		/// <summary>
		/// Mapping Property for RFC Field _Plevel
		/// </summary>
		/// <value> Length: 1, Length2: 2, Offset: 33, Offset2: 42</value>
		[System.Xml.Serialization.XmlElement("PLEVEL", Form=System.Xml.Schema.XmlSchemaForm.Unqualified), SAP.Connector.RfcFieldAttribute(AbapName="PLEVEL", RfcType = SAP.Connector.RFCTYPE.TYPE_CHAR, Length=1, Length2=2, Offset=33, Offset2=42)]
		public string Plevel {
			get {
				return _Plevel;
			}
			set {
				_Plevel = value;
			}
		}

		private string _Nosums;

		/// <summary>
		/// Mapping Property for RFC Field _Nosums
		/// </summary>
		/// <value> Length: 1, Length2: 2, Offset: 34, Offset2: 44</value>
		[System.Xml.Serialization.XmlElement("NOSUMS", Form=System.Xml.Schema.XmlSchemaForm.Unqualified), SAP.Connector.RfcFieldAttribute(AbapName="NOSUMS", RfcType = SAP.Connector.RFCTYPE.TYPE_CHAR, Length=1, Length2=2, Offset=34, Offset2=44)]
		public string Nosums {
			get {
				return _Nosums;
			}
			set {
				_Nosums = value;
			}
		}

		private string _Iobjprsnt;

		/// <summary>
		/// Mapping Property for RFC Field _Iobjprsnt
		/// </summary>
		/// <value> Length: 1, Length2: 2, Offset: 35, Offset2: 46</value>
		[System.Xml.Serialization.XmlElement("IOBJPRSNT", Form=System.Xml.Schema.XmlSchemaForm.Unqualified), SAP.Connector.RfcFieldAttribute(AbapName="IOBJPRSNT", RfcType = SAP.Connector.RFCTYPE.TYPE_CHAR, Length=1, Length2=2, Offset=35, Offset2=46)]
		public string Iobjprsnt {
			get {
				return _Iobjprsnt;
			}
			set {
				_Iobjprsnt = value;
			}
		}

		/// <summary>
		/// A 2-digit numeric-text field: 2 bytes in the non-Unicode layout, 4 in the Unicode
		/// layout.
		/// </summary>
		private string _Strt_Lvl;

		/// <summary>
		/// Mapping Property for RFC Field _Strt_Lvl
		/// </summary>
		/// <value> Length: 2, Length2: 4, Offset: 36, Offset2: 48</value>
		[System.Xml.Serialization.XmlElement("STRT_LVL", Form=System.Xml.Schema.XmlSchemaForm.Unqualified), SAP.Connector.RfcFieldAttribute(AbapName="STRT_LVL", RfcType = SAP.Connector.RFCTYPE.TYPE_NUM, Length=2, Length2=4, Offset=36, Offset2=48)]
		public string Strt_Lvl {
			get {
				return _Strt_Lvl;
			}
			set {
				_Strt_Lvl = value;
			}
		}

		private string _Hry_Active;

		/// <summary>
		/// Mapping Property for RFC Field _Hry_Active
		/// </summary>
		/// <value> Length: 1, Length2: 2, Offset: 38, Offset2: 52</value>
		[System.Xml.Serialization.XmlElement("HRY_ACTIVE", Form=System.Xml.Schema.XmlSchemaForm.Unqualified), SAP.Connector.RfcFieldAttribute(AbapName="HRY_ACTIVE", RfcType = SAP.Connector.RFCTYPE.TYPE_CHAR, Length=1, Length2=2, Offset=38, Offset2=52)]
		public string Hry_Active {
			get {
				return _Hry_Active;
			}
			set {
				_Hry_Active = value;
			}
		}

		/// <summary>
		/// The previous field ends at 39 in the non-Unicode layout and at 54 in the Unicode one.
		/// Both are padded up to the next multiple of 4, giving offsets 40 and 56.
		/// </summary>
		private int _Hienm_S;

		/// <summary>
		/// Mapping Property for RFC Field _Hienm_S
		/// </summary>
		/// <value> Length: 4, Length2: 4, Offset: 40, Offset2: 56</value>
		[System.Xml.Serialization.XmlElement("HIENM_S", Form=System.Xml.Schema.XmlSchemaForm.Unqualified), SAP.Connector.RfcFieldAttribute(AbapName="HIENM_S", RfcType = SAP.Connector.RFCTYPE.TYPE_INT, Length=4, Length2=4, Offset=40, Offset2=56)]
		public int Hienm_S {
			get {
				return _Hienm_S;
			}
			set {
				_Hienm_S = value;
			}
		}

		private int _Version_S;

		/// <summary>
		/// Mapping Property for RFC Field _Version_S
		/// </summary>
		/// <value> Length: 4, Length2: 4, Offset: 44, Offset2: 60</value>
		[System.Xml.Serialization.XmlElement("VERSION_S", Form=System.Xml.Schema.XmlSchemaForm.Unqualified), SAP.Connector.RfcFieldAttribute(AbapName="VERSION_S", RfcType = SAP.Connector.RFCTYPE.TYPE_INT, Length=4, Length2=4, Offset=44, Offset2=60)]
		public int Version_S {
			get {
				return _Version_S;
			}
			set {
				_Version_S = value;
			}
		}

		private int _Dateto_S;

		/// <summary>
		/// Mapping Property for RFC Field _Dateto_S
		/// </summary>
		/// <value> Length: 4, Length2: 4, Offset: 48, Offset2: 64</value>
		[System.Xml.Serialization.XmlElement("DATETO_S", Form=System.Xml.Schema.XmlSchemaForm.Unqualified), SAP.Connector.RfcFieldAttribute(AbapName="DATETO_S", RfcType = SAP.Connector.RFCTYPE.TYPE_INT, Length=4, Length2=4, Offset=48, Offset2=64)]
		public int Dateto_S {
			get {
				return _Dateto_S;
			}
			set {
				_Dateto_S = value;
			}
		}

		private string _S_Typ;

		/// <summary>
		/// Mapping Property for RFC Field _S_Typ
		/// </summary>
		/// <value> Length: 1, Length2: 2, Offset: 52, Offset2: 68</value>
		[System.Xml.Serialization.XmlElement("S_TYP", Form=System.Xml.Schema.XmlSchemaForm.Unqualified), SAP.Connector.RfcFieldAttribute(AbapName="S_TYP", RfcType = SAP.Connector.RFCTYPE.TYPE_CHAR, Length=1, Length2=2, Offset=52, Offset2=68)]
		public string S_Typ {
			get {
				return _S_Typ;
			}
			set {
				_S_Typ = value;
			}
		}

		/// <summary>
		/// S_Typ ends at 53 in one layout and at 70 in the other. Alignment pads them to 56 and 72.
		/// </summary>
		private int _S_Obj_S;

		/// <summary>
		/// Mapping Property for RFC Field _S_Obj_S
		/// </summary>
		/// <value> Length: 4, Length2: 4, Offset: 56, Offset2: 72</value>
		[System.Xml.Serialization.XmlElement("S_OBJ_S", Form=System.Xml.Schema.XmlSchemaForm.Unqualified), SAP.Connector.RfcFieldAttribute(AbapName="S_OBJ_S", RfcType = SAP.Connector.RFCTYPE.TYPE_INT, Length=4, Length2=4, Offset=56, Offset2=72)]
		public int S_Obj_S {
			get {
				return _S_Obj_S;
			}
			set {
				_S_Obj_S = value;
			}
		}

		private string _S_Dir;

		/// <summary>
		/// Mapping Property for RFC Field _S_Dir
		/// </summary>
		/// <value> Length: 1, Length2: 2, Offset: 60, Offset2: 76</value>
		[System.Xml.Serialization.XmlElement("S_DIR", Form=System.Xml.Schema.XmlSchemaForm.Unqualified), SAP.Connector.RfcFieldAttribute(AbapName="S_DIR", RfcType = SAP.Connector.RFCTYPE.TYPE_CHAR, Length=1, Length2=2, Offset=60, Offset2=76)]
		public string S_Dir {
			get {
				return _S_Dir;
			}
			set {
				_S_Dir = value;
			}
		}

		/// <summary>
		/// S_Dir ends at 61 in one layout and at 78 in the other. Alignment pads them to 64 and 80.
		/// </summary>
		private int _S_Eltuid1_S;

		/// <summary>
		/// Mapping Property for RFC Field _S_Eltuid1_S
		/// </summary>
		/// <value> Length: 4, Length2: 4, Offset: 64, Offset2: 80</value>
		[System.Xml.Serialization.XmlElement("S_ELTUID1_S", Form=System.Xml.Schema.XmlSchemaForm.Unqualified), SAP.Connector.RfcFieldAttribute(AbapName="S_ELTUID1_S", RfcType = SAP.Connector.RFCTYPE.TYPE_INT, Length=4, Length2=4, Offset=64, Offset2=80)]
		public int S_Eltuid1_S {
			get {
				return _S_Eltuid1_S;
			}
			set {
				_S_Eltuid1_S = value;
			}
		}

		private int _S_Eltuid2_S;

		/// <summary>
		/// Mapping Property for RFC Field _S_Eltuid2_S
		/// </summary>
		/// <value> Length: 4, Length2: 4, Offset: 68, Offset2: 84</value>
		[System.Xml.Serialization.XmlElement("S_ELTUID2_S", Form=System.Xml.Schema.XmlSchemaForm.Unqualified), SAP.Connector.RfcFieldAttribute(AbapName="S_ELTUID2_S", RfcType = SAP.Connector.RFCTYPE.TYPE_INT, Length=4, Length2=4, Offset=68, Offset2=84)]
		public int S_Eltuid2_S {
			get {
				return _S_Eltuid2_S;
			}
			set {
				_S_Eltuid2_S = value;
			}
		}

		private string _Hs_Typ;

		/// <summary>
		/// Mapping Property for RFC Field _Hs_Typ
		/// </summary>
		/// <value> Length: 1, Length2: 2, Offset: 72, Offset2: 88</value>
		[System.Xml.Serialization.XmlElement("HS_TYP", Form=System.Xml.Schema.XmlSchemaForm.Unqualified), SAP.Connector.RfcFieldAttribute(AbapName="HS_TYP", RfcType = SAP.Connector.RFCTYPE.TYPE_CHAR, Length=1, Length2=2, Offset=72, Offset2=88)]
		public string Hs_Typ {
			get {
				return _Hs_Typ;
			}
			set {
				_Hs_Typ = value;
			}
		}

		private int _Hs_Obj_S;

		/// <summary>
		/// Mapping Property for RFC Field _Hs_Obj_S
		/// </summary>
		/// <value> Length: 4, Length2: 4, Offset: 76, Offset2: 92</value>
		[System.Xml.Serialization.XmlElement("HS_OBJ_S", Form=System.Xml.Schema.XmlSchemaForm.Unqualified), SAP.Connector.RfcFieldAttribute(AbapName="HS_OBJ_S", RfcType = SAP.Connector.RFCTYPE.TYPE_INT, Length=4, Length2=4, Offset=76, Offset2=92)]
		public int Hs_Obj_S {
			get {
				return _Hs_Obj_S;
			}
			set {
				_Hs_Obj_S = value;
			}
		}

		private string _Hs_Dir;

		/// <summary>
		/// Mapping Property for RFC Field _Hs_Dir
		/// </summary>
		/// <value> Length: 1, Length2: 2, Offset: 80, Offset2: 96</value>
		[System.Xml.Serialization.XmlElement("HS_DIR", Form=System.Xml.Schema.XmlSchemaForm.Unqualified), SAP.Connector.RfcFieldAttribute(AbapName="HS_DIR", RfcType = SAP.Connector.RFCTYPE.TYPE_CHAR, Length=1, Length2=2, Offset=80, Offset2=96)]
		public string Hs_Dir {
			get {
				return _Hs_Dir;
			}
			set {
				_Hs_Dir = value;
			}
		}

		private int _Hs_Eltuid1_S;

		/// <summary>
		/// Mapping Property for RFC Field _Hs_Eltuid1_S
		/// </summary>
		/// <value> Length: 4, Length2: 4, Offset: 84, Offset2: 100</value>
		[System.Xml.Serialization.XmlElement("HS_ELTUID1_S", Form=System.Xml.Schema.XmlSchemaForm.Unqualified), SAP.Connector.RfcFieldAttribute(AbapName="HS_ELTUID1_S", RfcType = SAP.Connector.RFCTYPE.TYPE_INT, Length=4, Length2=4, Offset=84, Offset2=100)]
		public int Hs_Eltuid1_S {
			get {
				return _Hs_Eltuid1_S;
			}
			set {
				_Hs_Eltuid1_S = value;
			}
		}

		private int _Hs_Eltuid2_S;

		/// <summary>
		/// Mapping Property for RFC Field _Hs_Eltuid2_S
		/// </summary>
		/// <value> Length: 4, Length2: 4, Offset: 88, Offset2: 104</value>
		[System.Xml.Serialization.XmlElement("HS_ELTUID2_S", Form=System.Xml.Schema.XmlSchemaForm.Unqualified), SAP.Connector.RfcFieldAttribute(AbapName="HS_ELTUID2_S", RfcType = SAP.Connector.RFCTYPE.TYPE_INT, Length=4, Length2=4, Offset=88, Offset2=104)]
		public int Hs_Eltuid2_S {
			get {
				return _Hs_Eltuid2_S;
			}
			set {
				_Hs_Eltuid2_S = value;
			}
		}

		private string _Hplevel;

		/// <summary>
		/// Mapping Property for RFC Field _Hplevel
		/// </summary>
		/// <value> Length: 1, Length2: 2, Offset: 92, Offset2: 108</value>
		[System.Xml.Serialization.XmlElement("HPLEVEL", Form=System.Xml.Schema.XmlSchemaForm.Unqualified), SAP.Connector.RfcFieldAttribute(AbapName="HPLEVEL", RfcType = SAP.Connector.RFCTYPE.TYPE_CHAR, Length=1, Length2=2, Offset=92, Offset2=108)]
		public string Hplevel {
			get {
				return _Hplevel;
			}
			set {
				_Hplevel = value;
			}
		}

		/// <summary>
		/// An 8-digit numeric-text field: 8 bytes in the non-Unicode layout, 16 in the Unicode one.
		/// It starts at the odd offset 93, which is allowed because only integers need 4-byte
		/// alignment.
		/// </summary>
		private string _Nodeid;

		/// <summary>
		/// Mapping Property for RFC Field _Nodeid
		/// </summary>
		/// <value> Length: 8, Length2: 16, Offset: 93, Offset2: 110</value>
		[System.Xml.Serialization.XmlElement("NODEID", Form=System.Xml.Schema.XmlSchemaForm.Unqualified), SAP.Connector.RfcFieldAttribute(AbapName="NODEID", RfcType = SAP.Connector.RFCTYPE.TYPE_NUM, Length=8, Length2=16, Offset=93, Offset2=110)]
		public string Nodeid {
			get {
				return _Nodeid;
			}
			set {
				_Nodeid = value;
			}
		}

		private string _Cond_Nr;

		/// <summary>
		/// Mapping Property for RFC Field _Cond_Nr
		/// </summary>
		/// <value> Length: 4, Length2: 8, Offset: 101, Offset2: 126</value>
		[System.Xml.Serialization.XmlElement("COND_NR", Form=System.Xml.Schema.XmlSchemaForm.Unqualified), SAP.Connector.RfcFieldAttribute(AbapName="COND_NR", RfcType = SAP.Connector.RFCTYPE.TYPE_NUM, Length=4, Length2=8, Offset=101, Offset2=126)]
		public string Cond_Nr {
			get {
				return _Cond_Nr;
			}
			set {
				_Cond_Nr = value;
			}
		}

		private string _Contains_Kyf;

		/// <summary>
		/// Mapping Property for RFC Field _Contains_Kyf
		/// </summary>
		/// <value> Length: 1, Length2: 2, Offset: 105, Offset2: 134</value>
		[System.Xml.Serialization.XmlElement("CONTAINS_KYF", Form=System.Xml.Schema.XmlSchemaForm.Unqualified), SAP.Connector.RfcFieldAttribute(AbapName="CONTAINS_KYF", RfcType = SAP.Connector.RFCTYPE.TYPE_CHAR, Length=1, Length2=2, Offset=105, Offset2=134)]
		public string Contains_Kyf {
			get {
				return _Contains_Kyf;
			}
			set {
				_Contains_Kyf = value;
			}
		}

		/// <summary>
		/// Declared TYPE_NUM although it is one character wide, so it is a single digit character,
		/// not a flag letter.
		/// </summary>
		private string _Gistp;

		/// <summary>
		/// Mapping Property for RFC Field _Gistp
		/// </summary>
		/// <value> Length: 1, Length2: 2, Offset: 106, Offset2: 136</value>
		[System.Xml.Serialization.XmlElement("GISTP", Form=System.Xml.Schema.XmlSchemaForm.Unqualified), SAP.Connector.RfcFieldAttribute(AbapName="GISTP", RfcType = SAP.Connector.RFCTYPE.TYPE_NUM, Length=1, Length2=2, Offset=106, Offset2=136)]
		public string Gistp {
			get {
				return _Gistp;
			}
			set {
				_Gistp = value;
			}
		}

		/// <summary>
		/// Gistp ends at 107 in one layout and at 138 in the other. Alignment pads them to 108 and
		/// 140.
		/// </summary>
		private int _Gisattrinm_S;

		/// <summary>
		/// Mapping Property for RFC Field _Gisattrinm_S
		/// </summary>
		/// <value> Length: 4, Length2: 4, Offset: 108, Offset2: 140</value>
		[System.Xml.Serialization.XmlElement("GISATTRINM_S", Form=System.Xml.Schema.XmlSchemaForm.Unqualified), SAP.Connector.RfcFieldAttribute(AbapName="GISATTRINM_S", RfcType = SAP.Connector.RFCTYPE.TYPE_INT, Length=4, Length2=4, Offset=108, Offset2=140)]
		public int Gisattrinm_S {
			get {
				return _Gisattrinm_S;
			}
			set {
				_Gisattrinm_S = value;
			}
		}

		private string _Active_Selection;

		/// <summary>
		/// Mapping Property for RFC Field _Active_Selection
		/// </summary>
		/// <value> Length: 1, Length2: 2, Offset: 112, Offset2: 144</value>
		[System.Xml.Serialization.XmlElement("ACTIVE_SELECTION", Form=System.Xml.Schema.XmlSchemaForm.Unqualified), SAP.Connector.RfcFieldAttribute(AbapName="ACTIVE_SELECTION", RfcType = SAP.Connector.RFCTYPE.TYPE_CHAR, Length=1, Length2=2, Offset=112, Offset2=144)]
		public string Active_Selection {
			get {
				return _Active_Selection;
			}
			set {
				_Active_Selection = value;
			}
		}

		private string _Active_Condition;

		/// <summary>
		/// Mapping Property for RFC Field _Active_Condition
		/// </summary>
		/// <value> Length: 1, Length2: 2, Offset: 113, Offset2: 146</value>
		[System.Xml.Serialization.XmlElement("ACTIVE_CONDITION", Form=System.Xml.Schema.XmlSchemaForm.Unqualified), SAP.Connector.RfcFieldAttribute(AbapName="ACTIVE_CONDITION", RfcType = SAP.Connector.RFCTYPE.TYPE_CHAR, Length=1, Length2=2, Offset=113, Offset2=146)]
		public string Active_Condition {
			get {
				return _Active_Condition;
			}
			set {
				_Active_Condition = value;
			}
		}

		private string _Hry_Node_Posit;

		/// <summary>
		/// Mapping Property for RFC Field _Hry_Node_Posit
		/// </summary>
		/// <value> Length: 1, Length2: 2, Offset: 114, Offset2: 148</value>
		[System.Xml.Serialization.XmlElement("HRY_NODE_POSIT", Form=System.Xml.Schema.XmlSchemaForm.Unqualified), SAP.Connector.RfcFieldAttribute(AbapName="HRY_NODE_POSIT", RfcType = SAP.Connector.RFCTYPE.TYPE_CHAR, Length=1, Length2=2, Offset=114, Offset2=148)]
		public string Hry_Node_Posit {
			get {
				return _Hry_Node_Posit;
			}
			set {
				_Hry_Node_Posit = value;
			}
		}

		/// <summary>
		/// Hienmflag, Versionflag and Datetoflag are one-digit TYPE_NUM fields, not TYPE_CHAR,
		/// despite their names.
		/// </summary>
		private string _Hienmflag;

		/// <summary>
		/// Mapping Property for RFC Field _Hienmflag
		/// </summary>
		/// <value> Length: 1, Length2: 2, Offset: 115, Offset2: 150</value>
		[System.Xml.Serialization.XmlElement("HIENMFLAG", Form=System.Xml.Schema.XmlSchemaForm.Unqualified), SAP.Connector.RfcFieldAttribute(AbapName="HIENMFLAG", RfcType = SAP.Connector.RFCTYPE.TYPE_NUM, Length=1, Length2=2, Offset=115, Offset2=150)]
		public string Hienmflag {
			get {
				return _Hienmflag;
			}
			set {
				_Hienmflag = value;
			}
		}

		private string _Versionflag;

		/// <summary>
		/// Mapping Property for RFC Field _Versionflag
		/// </summary>
		/// <value> Length: 1, Length2: 2, Offset: 116, Offset2: 152</value>
		[System.Xml.Serialization.XmlElement("VERSIONFLAG", Form=System.Xml.Schema.XmlSchemaForm.Unqualified), SAP.Connector.RfcFieldAttribute(AbapName="VERSIONFLAG", RfcType = SAP.Connector.RFCTYPE.TYPE_NUM, Length=1, Length2=2, Offset=116, Offset2=152)]
		public string Versionflag {
			get {
				return _Versionflag;
			}
			set {
				_Versionflag = value;
			}
		}

		private string _Datetoflag;

		/// <summary>
		/// Mapping Property for RFC Field _Datetoflag
		/// </summary>
		/// <value> Length: 1, Length2: 2, Offset: 117, Offset2: 154</value>
		[System.Xml.Serialization.XmlElement("DATETOFLAG", Form=System.Xml.Schema.XmlSchemaForm.Unqualified), SAP.Connector.RfcFieldAttribute(AbapName="DATETOFLAG", RfcType = SAP.Connector.RFCTYPE.TYPE_NUM, Length=1, Length2=2, Offset=117, Offset2=154)]
		public string Datetoflag {
			get {
				return _Datetoflag;
			}
			set {
				_Datetoflag = value;
			}
		}

		/// <summary>
		/// Datetoflag ends at 118 in one layout and at 156 in the other. The non-Unicode offset is
		/// padded to 120; the Unicode one, 156, is already a multiple of 4.
		/// </summary>
		private int _Flat_Posit;

		/// <summary>
		/// Mapping Property for RFC Field _Flat_Posit
		/// </summary>
		/// <value> Length: 4, Length2: 4, Offset: 120, Offset2: 156</value>
		[System.Xml.Serialization.XmlElement("FLAT_POSIT", Form=System.Xml.Schema.XmlSchemaForm.Unqualified), SAP.Connector.RfcFieldAttribute(AbapName="FLAT_POSIT", RfcType = SAP.Connector.RFCTYPE.TYPE_INT, Length=4, Length2=4, Offset=120, Offset2=156)]
		public int Flat_Posit {
			get {
				return _Flat_Posit;
			}
			set {
				_Flat_Posit = value;
			}
		}

		private int _Flat_S_Posit;

		/// <summary>
		/// Mapping Property for RFC Field _Flat_S_Posit
		/// </summary>
		/// <value> Length: 4, Length2: 4, Offset: 124, Offset2: 160</value>
		[System.Xml.Serialization.XmlElement("FLAT_S_POSIT", Form=System.Xml.Schema.XmlSchemaForm.Unqualified), SAP.Connector.RfcFieldAttribute(AbapName="FLAT_S_POSIT", RfcType = SAP.Connector.RFCTYPE.TYPE_INT, Length=4, Length2=4, Offset=124, Offset2=160)]
		public int Flat_S_Posit {
			get {
				return _Flat_S_Posit;
			}
			set {
				_Flat_S_Posit = value;
			}
		}

		private string _Flat_S_Typ;

		/// <summary>
		/// Mapping Property for RFC Field _Flat_S_Typ
		/// </summary>
		/// <value> Length: 1, Length2: 2, Offset: 128, Offset2: 164</value>
		[System.Xml.Serialization.XmlElement("FLAT_S_TYP", Form=System.Xml.Schema.XmlSchemaForm.Unqualified), SAP.Connector.RfcFieldAttribute(AbapName="FLAT_S_TYP", RfcType = SAP.Connector.RFCTYPE.TYPE_CHAR, Length=1, Length2=2, Offset=128, Offset2=164)]
		public string Flat_S_Typ {
			get {
				return _Flat_S_Typ;
			}
			set {
				_Flat_S_Typ = value;
			}
		}

		private string _Flat_S_Dir;

		/// <summary>
		/// Mapping Property for RFC Field _Flat_S_Dir
		/// </summary>
		/// <value> Length: 1, Length2: 2, Offset: 129, Offset2: 166</value>
		[System.Xml.Serialization.XmlElement("FLAT_S_DIR", Form=System.Xml.Schema.XmlSchemaForm.Unqualified), SAP.Connector.RfcFieldAttribute(AbapName="FLAT_S_DIR", RfcType = SAP.Connector.RFCTYPE.TYPE_CHAR, Length=1, Length2=2, Offset=129, Offset2=166)]
		public string Flat_S_Dir {
			get {
				return _Flat_S_Dir;
			}
			set {
				_Flat_S_Dir = value;
			}
		}

		private string _Aleafnodsp;

		/// <summary>
		/// Mapping Property for RFC Field _Aleafnodsp
		/// </summary>
		/// <value> Length: 1, Length2: 2, Offset: 130, Offset2: 168</value>
		[System.Xml.Serialization.XmlElement("ALEAFNODSP", Form=System.Xml.Schema.XmlSchemaForm.Unqualified), SAP.Connector.RfcFieldAttribute(AbapName="ALEAFNODSP", RfcType = SAP.Connector.RFCTYPE.TYPE_CHAR, Length=1, Length2=2, Offset=130, Offset2=168)]
		public string Aleafnodsp {
			get {
				return _Aleafnodsp;
			}
			set {
				_Aleafnodsp = value;
			}
		}

		private string _Aleafnodch;

		/// <summary>
		/// Mapping Property for RFC Field _Aleafnodch
		/// </summary>
		/// <value> Length: 1, Length2: 2, Offset: 131, Offset2: 170</value>
		[System.Xml.Serialization.XmlElement("ALEAFNODCH", Form=System.Xml.Schema.XmlSchemaForm.Unqualified), SAP.Connector.RfcFieldAttribute(AbapName="ALEAFNODCH", RfcType = SAP.Connector.RFCTYPE.TYPE_CHAR, Length=1, Length2=2, Offset=131, Offset2=170)]
		public string Aleafnodch {
			get {
				return _Aleafnodch;
			}
			set {
				_Aleafnodch = value;
			}
		}

		private string _Spoc;

		/// <summary>
		/// Mapping Property for RFC Field _Spoc
		/// </summary>
		/// <value> Length: 1, Length2: 2, Offset: 132, Offset2: 172</value>
		[System.Xml.Serialization.XmlElement("SPOC", Form=System.Xml.Schema.XmlSchemaForm.Unqualified), SAP.Connector.RfcFieldAttribute(AbapName="SPOC", RfcType = SAP.Connector.RFCTYPE.TYPE_CHAR, Length=1, Length2=2, Offset=132, Offset2=172)]
		public string Spoc {
			get {
				return _Spoc;
			}
			set {
				_Spoc = value;
			}
		}

		/// <summary>
		/// Spoc ends at 133 in one layout and at 174 in the other. Alignment pads them to 136 and
		/// 176.
		/// </summary>
		private int _Eltuid_S;

		/// <summary>
		/// Mapping Property for RFC Field _Eltuid_S
		/// </summary>
		/// <value> Length: 4, Length2: 4, Offset: 136, Offset2: 176</value>
		[System.Xml.Serialization.XmlElement("ELTUID_S", Form=System.Xml.Schema.XmlSchemaForm.Unqualified), SAP.Connector.RfcFieldAttribute(AbapName="ELTUID_S", RfcType = SAP.Connector.RFCTYPE.TYPE_INT, Length=4, Length2=4, Offset=136, Offset2=176)]
		public int Eltuid_S {
			get {
				return _Eltuid_S;
			}
			set {
				_Eltuid_S = value;
			}
		}

		private int _Ma_S_Obj;

		/// <summary>
		/// Mapping Property for RFC Field _Ma_S_Obj
		/// </summary>
		/// <value> Length: 4, Length2: 4, Offset: 140, Offset2: 180</value>
		[System.Xml.Serialization.XmlElement("MA_S_OBJ", Form=System.Xml.Schema.XmlSchemaForm.Unqualified), SAP.Connector.RfcFieldAttribute(AbapName="MA_S_OBJ", RfcType = SAP.Connector.RFCTYPE.TYPE_INT, Length=4, Length2=4, Offset=140, Offset2=180)]
		public int Ma_S_Obj {
			get {
				return _Ma_S_Obj;
			}
			set {
				_Ma_S_Obj = value;
			}
		}

		private int _Thjt_S;

		/// <summary>
		/// Mapping Property for RFC Field _Thjt_S
		/// </summary>
		/// <value> Length: 4, Length2: 4, Offset: 144, Offset2: 184</value>
		[System.Xml.Serialization.XmlElement("THJT_S", Form=System.Xml.Schema.XmlSchemaForm.Unqualified), SAP.Connector.RfcFieldAttribute(AbapName="THJT_S", RfcType = SAP.Connector.RFCTYPE.TYPE_INT, Length=4, Length2=4, Offset=144, Offset2=184)]
		public int Thjt_S {
			get {
				return _Thjt_S;
			}
			set {
				_Thjt_S = value;
			}
		}

		private int _Flag4_S;

		/// <summary>
		/// Mapping Property for RFC Field _Flag4_S
		/// </summary>
		/// <value> Length: 4, Length2: 4, Offset: 148, Offset2: 188</value>
		[System.Xml.Serialization.XmlElement("FLAG4_S", Form=System.Xml.Schema.XmlSchemaForm.Unqualified), SAP.Connector.RfcFieldAttribute(AbapName="FLAG4_S", RfcType = SAP.Connector.RFCTYPE.TYPE_INT, Length=4, Length2=4, Offset=148, Offset2=188)]
		public int Flag4_S {
			get {
				return _Flag4_S;
			}
			set {
				_Flag4_S = value;
			}
		}

		private int _Ma_S_Dir_S;

		/// <summary>
		/// Mapping Property for RFC Field _Ma_S_Dir_S
		/// </summary>
		/// <value> Length: 4, Length2: 4, Offset: 152, Offset2: 192</value>
		[System.Xml.Serialization.XmlElement("MA_S_DIR_S", Form=System.Xml.Schema.XmlSchemaForm.Unqualified), SAP.Connector.RfcFieldAttribute(AbapName="MA_S_DIR_S", RfcType = SAP.Connector.RFCTYPE.TYPE_INT, Length=4, Length2=4, Offset=152, Offset2=192)]
		public int Ma_S_Dir_S {
			get {
				return _Ma_S_Dir_S;
			}
			set {
				_Ma_S_Dir_S = value;
			}
		}

		private string _Ma_Active;

		/// <summary>
		/// Mapping Property for RFC Field _Ma_Active
		/// </summary>
		/// <value> Length: 1, Length2: 2, Offset: 156, Offset2: 196</value>
		[System.Xml.Serialization.XmlElement("MA_ACTIVE", Form=System.Xml.Schema.XmlSchemaForm.Unqualified), SAP.Connector.RfcFieldAttribute(AbapName="MA_ACTIVE", RfcType = SAP.Connector.RFCTYPE.TYPE_CHAR, Length=1, Length2=2, Offset=156, Offset2=196)]
		public string Ma_Active {
			get {
				return _Ma_Active;
			}
			set {
				_Ma_Active = value;
			}
		}

		/// <summary>
		/// A 4-digit numeric-text field that starts at the unaligned offsets 157 and 198. Only
		/// integer fields below it would be re-padded if its size changed.
		/// </summary>
		private string _Ma_Posit;

		/// <summary>
		/// Mapping Property for RFC Field _Ma_Posit
		/// </summary>
		/// <value> Length: 4, Length2: 8, Offset: 157, Offset2: 198</value>
		[System.Xml.Serialization.XmlElement("MA_POSIT", Form=System.Xml.Schema.XmlSchemaForm.Unqualified), SAP.Connector.RfcFieldAttribute(AbapName="MA_POSIT", RfcType = SAP.Connector.RFCTYPE.TYPE_NUM, Length=4, Length2=8, Offset=157, Offset2=198)]
		public string Ma_Posit {
			get {
				return _Ma_Posit;
			}
			set {
				_Ma_Posit = value;
			}
		}

		private string _Selection_Type;

		/// <summary>
		/// Mapping Property for RFC Field _Selection_Type
		/// </summary>
		/// <value> Length: 1, Length2: 2, Offset: 161, Offset2: 206</value>
		[System.Xml.Serialization.XmlElement("SELECTION_TYPE", Form=System.Xml.Schema.XmlSchemaForm.Unqualified), SAP.Connector.RfcFieldAttribute(AbapName="SELECTION_TYPE", RfcType = SAP.Connector.RFCTYPE.TYPE_CHAR, Length=1, Length2=2, Offset=161, Offset2=206)]
		public string Selection_Type {
			get {
				return _Selection_Type;
			}
			set {
				_Selection_Type = value;
			}
		}

		private string _Ma_Iobjprsnt;

		/// <summary>
		/// Mapping Property for RFC Field _Ma_Iobjprsnt
		/// </summary>
		/// <value> Length: 1, Length2: 2, Offset: 162, Offset2: 208</value>
		[System.Xml.Serialization.XmlElement("MA_IOBJPRSNT", Form=System.Xml.Schema.XmlSchemaForm.Unqualified), SAP.Connector.RfcFieldAttribute(AbapName="MA_IOBJPRSNT", RfcType = SAP.Connector.RFCTYPE.TYPE_CHAR, Length=1, Length2=2, Offset=162, Offset2=208)]
		public string Ma_Iobjprsnt {
			get {
				return _Ma_Iobjprsnt;
			}
			set {
				_Ma_Iobjprsnt = value;
			}
		}

		private string _Ma_S_Typ;

		/// <summary>
		/// Mapping Property for RFC Field _Ma_S_Typ
		/// </summary>
		/// <value> Length: 1, Length2: 2, Offset: 163, Offset2: 210</value>
		[System.Xml.Serialization.XmlElement("MA_S_TYP", Form=System.Xml.Schema.XmlSchemaForm.Unqualified), SAP.Connector.RfcFieldAttribute(AbapName="MA_S_TYP", RfcType = SAP.Connector.RFCTYPE.TYPE_CHAR, Length=1, Length2=2, Offset=163, Offset2=210)]
		public string Ma_S_Typ {
			get {
				return _Ma_S_Typ;
			}
			set {
				_Ma_S_Typ = value;
			}
		}

		/// <summary>
		/// Mintlevel and Maxtlevel are 2-digit numeric-text fields. They are stored as strings, so
		/// nothing in this class compares one to the other.
		/// </summary>
		private string _Mintlevel;

		/// <summary>
		/// Mapping Property for RFC Field _Mintlevel
		/// </summary>
		/// <value> Length: 2, Length2: 4, Offset: 164, Offset2: 212</value>
		[System.Xml.Serialization.XmlElement("MINTLEVEL", Form=System.Xml.Schema.XmlSchemaForm.Unqualified), SAP.Connector.RfcFieldAttribute(AbapName="MINTLEVEL", RfcType = SAP.Connector.RFCTYPE.TYPE_NUM, Length=2, Length2=4, Offset=164, Offset2=212)]
		public string Mintlevel {
			get {
				return _Mintlevel;
			}
			set {
				_Mintlevel = value;
			}
		}

		private string _Maxtlevel;

		/// <summary>
		/// Mapping Property for RFC Field _Maxtlevel
		/// </summary>
		/// <value> Length: 2, Length2: 4, Offset: 166, Offset2: 216</value>
		[System.Xml.Serialization.XmlElement("MAXTLEVEL", Form=System.Xml.Schema.XmlSchemaForm.Unqualified), SAP.Connector.RfcFieldAttribute(AbapName="MAXTLEVEL", RfcType = SAP.Connector.RFCTYPE.TYPE_NUM, Length=2, Length2=4, Offset=166, Offset2=216)]
		public string Maxtlevel {
			get {
				return _Maxtlevel;
			}
			set {
				_Maxtlevel = value;
			}
		}

		private string _Rs_Access_Mode;

		/// <summary>
		/// Mapping Property for RFC Field _Rs_Access_Mode
		/// </summary>
		/// <value> Length: 1, Length2: 2, Offset: 168, Offset2: 220</value>
		[System.Xml.Serialization.XmlElement("RS_ACCESS_MODE", Form=System.Xml.Schema.XmlSchemaForm.Unqualified), SAP.Connector.RfcFieldAttribute(AbapName="RS_ACCESS_MODE", RfcType = SAP.Connector.RFCTYPE.TYPE_CHAR, Length=1, Length2=2, Offset=168, Offset2=220)]
		public string Rs_Access_Mode {
			get {
				return _Rs_Access_Mode;
			}
			set {
				_Rs_Access_Mode = value;
			}
		}

		private string _Selection_Mode;

		/// <summary>
		/// Mapping Property for RFC Field _Selection_Mode
		/// </summary>
		/// <value> Length: 1, Length2: 2, Offset: 169, Offset2: 222</value>
		[System.Xml.Serialization.XmlElement("SELECTION_MODE", Form=System.Xml.Schema.XmlSchemaForm.Unqualified), SAP.Connector.RfcFieldAttribute(AbapName="SELECTION_MODE", RfcType = SAP.Connector.RFCTYPE.TYPE_CHAR, Length=1, Length2=2, Offset=169, Offset2=222)]
		public string Selection_Mode {
			get {
				return _Selection_Mode;
			}
			set {
				_Selection_Mode = value;
			}
		}

		private string _Member_Access_Mode;

		/// <summary>
		/// Mapping Property for RFC Field _Member_Access_Mode
		/// </summary>
		/// <value> Length: 1, Length2: 2, Offset: 170, Offset2: 224</value>
		[System.Xml.Serialization.XmlElement("MEMBER_ACCESS_MODE", Form=System.Xml.Schema.XmlSchemaForm.Unqualified), SAP.Connector.RfcFieldAttribute(AbapName="MEMBER_ACCESS_MODE", RfcType = SAP.Connector.RFCTYPE.TYPE_CHAR, Length=1, Length2=2, Offset=170, Offset2=224)]
		public string Member_Access_Mode {
			get {
				return _Member_Access_Mode;
			}
			set {
				_Member_Access_Mode = value;
			}
		}

		private string _Hier_Dis;

		/// <summary>
		/// Mapping Property for RFC Field _Hier_Dis
		/// </summary>
		/// <value> Length: 1, Length2: 2, Offset: 171, Offset2: 226</value>
		[System.Xml.Serialization.XmlElement("HIER_DIS", Form=System.Xml.Schema.XmlSchemaForm.Unqualified), SAP.Connector.RfcFieldAttribute(AbapName="HIER_DIS", RfcType = SAP.Connector.RFCTYPE.TYPE_CHAR, Length=1, Length2=2, Offset=171, Offset2=226)]
		public string Hier_Dis {
			get {
				return _Hier_Dis;
			}
			set {
				_Hier_Dis = value;
			}
		}

		private string _Detail_On_Selection;

		/// <summary>
		/// Mapping Property for RFC Field _Detail_On_Selection
		/// </summary>
		/// <value> Length: 1, Length2: 2, Offset: 172, Offset2: 228</value>
		[System.Xml.Serialization.XmlElement("DETAIL_ON_SELECTION", Form=System.Xml.Schema.XmlSchemaForm.Unqualified), SAP.Connector.RfcFieldAttribute(AbapName="DETAIL_ON_SELECTION", RfcType = SAP.Connector.RFCTYPE.TYPE_CHAR, Length=1, Length2=2, Offset=172, Offset2=228)]
		public string Detail_On_Selection {
			get {
				return _Detail_On_Selection;
			}
			set {
				_Detail_On_Selection = value;
			}
		}

		/// <summary>
		/// Declared TYPE_NUM with one digit, unlike the one-character TYPE_CHAR fields around it.
		/// </summary>
		private string _Hieracttp;

		/// <summary>
		/// Mapping Property for RFC Field _Hieracttp
		/// </summary>
		/// <value> Length: 1, Length2: 2, Offset: 173, Offset2: 230</value>
		[System.Xml.Serialization.XmlElement("HIERACTTP", Form=System.Xml.Schema.XmlSchemaForm.Unqualified), SAP.Connector.RfcFieldAttribute(AbapName="HIERACTTP", RfcType = SAP.Connector.RFCTYPE.TYPE_NUM, Length=1, Length2=2, Offset=173, Offset2=230)]
		public string Hieracttp {
			get {
				return _Hieracttp;
			}
			set {
				_Hieracttp = value;
			}
		}

		/// <summary>
		/// This is the last field. It ends at 175 in the non-Unicode layout and at 234 in the
		/// Unicode one. Adding a field after it changes the structure lengths in the class
		/// attribute, as well as the offsets.
		/// </summary>
		private string _Iniview_Prio;

		/// <summary>
		/// Mapping Property for RFC Field _Iniview_Prio
		/// </summary>
		/// <value> Length: 1, Length2: 2, Offset: 174, Offset2: 232</value>
		[System.Xml.Serialization.XmlElement("INIVIEW_PRIO", Form=System.Xml.Schema.XmlSchemaForm.Unqualified), SAP.Connector.RfcFieldAttribute(AbapName="INIVIEW_PRIO", RfcType = SAP.Connector.RFCTYPE.TYPE_CHAR, Length=1, Length2=2, Offset=174, Offset2=232)]
		public string Iniview_Prio {
			get {
				return _Iniview_Prio;
			}
			set {
				_Iniview_Prio = value;
			}
		}

	}

}
