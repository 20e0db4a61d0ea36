/*
 * Defines three record types that the SAP .NET Connector maps to and from the ABAP structures
 * RSR_NET_ATR_S, RSBOOL and RSR_NET_DRILL_S, each a SAPStructure subclass with one private field
 * and one plain get/set property per ABAP component. The connector finds each component through
 * the RfcFieldAttribute on its property: Offset and Length describe one byte layout, and Offset2
 * and Length2 describe a second layout in which every CHAR or NUM character takes two bytes while
 * INT stays at four. The RfcStructureAttribute lengths are the total sizes of those two layouts.
 * The XmlElementAttribute names let XmlSerializer write the same components under their ABAP
 * names, with no namespace.
 */
namespace com.sap.bi.et.Communication.RSR_XLS_RFC {
    using System;
    using SAP.Connector;
    using System.Xml.Serialization;
    using SAP.Connector.Exceptions;
    
    
    /// <summary>
    /// Die Struktur Rsr_Net_Atr_S hat die folgenden Felder:<br/>
    /// <list type="number">
    /// <item> Iobjnm_S Fixe Länge 4 Datentyp Int<br/></item>
    /// <item> Attrinm_S Fixe Länge 4 Datentyp Int<br/></item>
    /// <item> Attritxt_S Fixe Länge 4 Datentyp Int<br/></item>
    /// <item> Posit Fixe Länge 4 Datentyp String<br/></item>
    /// <item> Hidden Fixe Länge 1 Datentyp String<br/></item>
    /// <item> Iobjprsnt Fixe Länge 1 Datentyp String<br/></item>
    /// <item> Flat_Posit Fixe Länge 4 Datentyp Int<br/></item>
    /// <item> Flat_S_Posit Fixe Länge 4 Datentyp Int<br/></item>
    /// <item> Flat_S_Typ Fixe Länge 1 Datentyp String<br/></item>
    /// <item> Flat_S_Dir Fixe Länge 1 Datentyp String<br/></item>
    /// <item> Eltuid_S Fixe Länge 4 Datentyp Int<br/></item>
    /// <item> Ma_Active Fixe Länge 1 Datentyp String<br/></item>
    /// <item> Ma_Posit Fixe Länge 4 Datentyp String<br/></item>
    /// <item> Ma_Iobjprsnt Fixe Länge 1 Datentyp String<br/></item>
    /// </list>
    /// </summary>
    [System.SerializableAttribute()]
    [RfcStructureAttribute(AbapName = "RSR_NET_ATR_S", Length = 44, Length2 = 52)]
    public class RSR_NET_ATR_S : SAPStructure {
        
        /// <summary>
        /// Backing fields hold values exactly as set. Int fields start at 0 and string fields start
        /// at null until the connector or a caller fills them, so readers of the string properties
        /// must allow for null.
        /// </summary>
        private int _Iobjnm_S;
        
        private int _Attrinm_S;
        
        private int _Attritxt_S;
        
        private string _Posit;
        
        private string _Hidden;
        
        private string _Iobjprsnt;
        
        private int _Flat_Posit;
        
        private int _Flat_S_Posit;
        
        private string _Flat_S_Typ;
        
        private string _Flat_S_Dir;
        
        private int _Eltuid_S;
        
        private string _Ma_Active;
        
        private string _Ma_Posit;
        
        private string _Ma_Iobjprsnt;
        
        /// <summary>
        /// The first INT sits at offset 0 in both layouts. The INT fields that follow step by 4
        /// bytes, so they keep the same offsets (0, 4, 8) in both layouts.
        /// </summary>
        [RfcFieldAttribute(AbapName = "IOBJNM_S", RfcType = RFCTYPE.RFCTYPE_INT, Length = 4, Length2 = 4, Offset = 0, Offset2 = 0)]
        [System.Xml.Serialization.XmlElementAttribute("IOBJNM_S", Form=System.Xml.Schema.XmlSchemaForm.Unqualified)]
        public int Iobjnm_S {
            // The getter and setter only read and write the backing field, with no range or length
            // check. Values are constrained only when the connector packs them into the fixed byte
            // layout.
            get {
                return this._Iobjnm_S;
            }
            set {
                this._Iobjnm_S = value;
            }
        }
        
        [System.Xml.Serialization.XmlElementAttribute("ATTRINM_S", Form=System.Xml.Schema.XmlSchemaForm.Unqualified)]
        [RfcFieldAttribute(AbapName = "ATTRINM_S", RfcType = RFCTYPE.RFCTYPE_INT, Length = 4, Length2 = 4, Offset = 4, Offset2 = 4)]
        public int Attrinm_S {
            get {
                return this._Attrinm_S;
            }
            set {
                this._Attrinm_S = value;
            }
        }
        
        [System.Xml.Serialization.XmlElementAttribute("ATTRITXT_S", Form=System.Xml.Schema.XmlSchemaForm.Unqualified)]
        [RfcFieldAttribute(AbapName = "ATTRITXT_S", RfcType = RFCTYPE.RFCTYPE_INT, Length = 4, Length2 = 4, Offset = 8, Offset2 = 8)]
        public int Attritxt_S {
            get {
                return this._Attritxt_S;
            }
            set {
                this._Attritxt_S = value;
            }
        }
        
        /// <summary>
        /// POSIT is an ABAP NUM of 4 digits kept as a string. It takes 4 bytes at offset 12 in the
        /// first layout and 8 bytes in the second, which pushes every later field's Offset2 past
        /// its Offset.
        /// </summary>
        [RfcFieldAttribute(AbapName = "POSIT", RfcType = RFCTYPE.RFCTYPE_NUM, Length = 4, Length2 = 8, Offset = 12, Offset2 = 12)]
        [System.Xml.Serialization.XmlElementAttribute("POSIT", Form=System.Xml.Schema.XmlSchemaForm.Unqualified)]
        public string Posit {
            get {
                return this._Posit;
            }
            set {
                this._Posit = value;
            }
        }
        
        /// <summary>
        /// HIDDEN starts at 16 in the first layout (12 + 4) and at 20 in the second (12 + 8). That
        /// gap of 4 is carried forward and grows by one for each later CHAR byte.
        /// </summary>
        [RfcFieldAttribute(AbapName = "HIDDEN", RfcType = RFCTYPE.RFCTYPE_CHAR, Length = 1, Length2 = 2, Offset = 16, Offset2 = 20)]
        [System.Xml.Serialization.XmlElementAttribute("HIDDEN", Form=System.Xml.Schema.XmlSchemaForm.Unqualified)]
        public string Hidden {
            get {
                return this._Hidden;
            }
            set {
                this._Hidden = value;
            }
        }
        
        /// <summary>
        /// This CHAR field follows HIDDEN directly: 16 + 1 = 17 in the first layout and 20 + 2 = 22
        /// in the second.
        /// </summary>
        [RfcFieldAttribute(AbapName = "IOBJPRSNT", RfcType = RFCTYPE.RFCTYPE_CHAR, Length = 1, Length2 = 2, Offset = 17, Offset2 = 22)]
        [System.Xml.Serialization.XmlElementAttribute("IOBJPRSNT", Form=System.Xml.Schema.XmlSchemaForm.Unqualified)]
        public string Iobjprsnt {
            get {
                return this._Iobjprsnt;
            }
            set {
                this._Iobjprsnt = value;
            }
        }
        
        /// <summary>
        /// FLAT_POSIT is an INT aligned to a multiple of 4. After IOBJPRSNT ends at 18 in the first
        /// layout, bytes 18 and 19 are padding and the field starts at 20. In the second layout
        /// IOBJPRSNT ends at exactly 24, so there is no gap.
        /// </summary>
        [System.Xml.Serialization.XmlElementAttribute("FLAT_POSIT", Form=System.Xml.Schema.XmlSchemaForm.Unqualified)]
        [RfcFieldAttribute(AbapName = "FLAT_POSIT", RfcType = RFCTYPE.RFCTYPE_INT, Length = 4, Length2 = 4, Offset = 20, Offset2 = 24)]
        public int Flat_Posit {
            get {
                return this._Flat_Posit;
            }
            set {
                this._Flat_Posit = value;
            }
        }
        
        /// <summary>
        /// This INT directly follows FLAT_POSIT: 20 + 4 = 24 and 24 + 4 = 28.
        /// </summary>
        [System.Xml.Serialization.XmlElementAttribute("FLAT_S_POSIT", Form=System.Xml.Schema.XmlSchemaForm.Unqualified)]
        [RfcFieldAttribute(AbapName = "FLAT_S_POSIT", RfcType = RFCTYPE.RFCTYPE_INT, Length = 4, Length2 = 4, Offset = 24, Offset2 = 28)]
        public int Flat_S_Posit {
            get {
                return this._Flat_S_Posit;
            }
            set {
                this._Flat_S_Posit = value;
            }
        }
        
        /// <summary>
        /// FLAT_S_TYP and FLAT_S_DIR are single CHAR components placed back to back, at 28 and 29
        /// in the first layout and at 32 and 34 in the second.
        /// </summary>
        [RfcFieldAttribute(AbapName = "FLAT_S_TYP", RfcType = RFCTYPE.RFCTYPE_CHAR, Length = 1, Length2 = 2, Offset = 28, Offset2 = 32)]
        [System.Xml.Serialization.XmlElementAttribute("FLAT_S_TYP", Form=System.Xml.Schema.XmlSchemaForm.Unqualified)]
        public string Flat_S_Typ {
            get {
                return this._Flat_S_Typ;
            }
            set {
                this._Flat_S_Typ = value;
            }
        }
        
        [RfcFieldAttribute(AbapName = "FLAT_S_DIR", RfcType = RFCTYPE.RFCTYPE_CHAR, Length = 1, Length2 = 2, Offset = 29, Offset2 = 34)]
        [System.Xml.Serialization.XmlElementAttribute("FLAT_S_DIR", Form=System.Xml.Schema.XmlSchemaForm.Unqualified)]
        public string Flat_S_Dir {
            get {
                return this._Flat_S_Dir;
            }
            set {
                this._Flat_S_Dir = value;
            }
        }
        
        /// <summary>
        /// ELTUID_S needs 4-byte alignment. FLAT_S_DIR ends at 30 in the first layout, so 30 and 31
        /// are padding and it starts at 32. In the second layout FLAT_S_DIR ends at 36, which is
        /// already aligned.
        /// </summary>
        [System.Xml.Serialization.XmlElementAttribute("ELTUID_S", Form=System.Xml.Schema.XmlSchemaForm.Unqualified)]
        [RfcFieldAttribute(AbapName = "ELTUID_S", RfcType = RFCTYPE.RFCTYPE_INT, Length = 4, Length2 = 4, Offset = 32, Offset2 = 36)]
        public int Eltuid_S {
            get {
                return this._Eltuid_S;
            }
            set {
                this._Eltuid_S = value;
            }
        }
        
        /// <summary>
        /// MA_ACTIVE starts right after ELTUID_S: 32 + 4 = 36 and 36 + 4 = 40.
        /// </summary>
        [RfcFieldAttribute(AbapName = "MA_ACTIVE", RfcType = RFCTYPE.RFCTYPE_CHAR, Length = 1, Length2 = 2, Offset = 36, Offset2 = 40)]
        [System.Xml.Serialization.XmlElementAttribute("MA_ACTIVE", Form=System.Xml.Schema.XmlSchemaForm.Unqualified)]
        public string Ma_Active {
            get {
                return this._Ma_Active;
            }
            set {
                this._Ma_Active = value;
            }
        }
        
        /// <summary>
        /// MA_POSIT is a NUM, not an INT, so it gets no alignment and starts immediately at 37 in
        /// the first layout and at 42 in the second. It spans 4 or 8 bytes.
        /// </summary>
        [RfcFieldAttribute(AbapName = "MA_POSIT", RfcType = RFCTYPE.RFCTYPE_NUM, Length = 4, Length2 = 8, Offset = 37, Offset2 = 42)]
        [System.Xml.Serialization.XmlElementAttribute("MA_POSIT", Form=System.Xml.Schema.XmlSchemaForm.Unqualified)]
        public string Ma_Posit {
            get {
                return this._Ma_Posit;
            }
            set {
                this._Ma_Posit = value;
            }
        }
        
        /// <summary>
        /// The last component ends at 41 + 1 = 42 in the first layout, and the structure length of
        /// 44 adds 2 bytes of trailing padding. In the second layout it ends at 50 + 2 = 52, which
        /// matches Length2 with no padding.
        /// </summary>
        [RfcFieldAttribute(AbapName = "MA_IOBJPRSNT", RfcType = RFCTYPE.RFCTYPE_CHAR, Length = 1, Length2 = 2, Offset = 41, Offset2 = 50)]
        [System.Xml.Serialization.XmlElementAttribute("MA_IOBJPRSNT", Form=System.Xml.Schema.XmlSchemaForm.Unqualified)]
        public string Ma_Iobjprsnt {
            get {
                return this._Ma_Iobjprsnt;
            }
            set {
                this._Ma_Iobjprsnt = value;
            }
        }
    }
    
    /// <summary>
    /// Die Struktur Rsbool hat die folgenden Felder:<br/>
    /// <list type="number">
    /// <item> Bool Fixe Länge 1 Datentyp String<br/></item>
    /// </list>
    /// </summary>
    [System.SerializableAttribute()]
    [RfcStructureAttribute(AbapName = "RSBOOL", Length = 1, Length2 = 2)]
    public class RSBOOL : SAPStructure {
        
        /// <summary>
        /// The only component is the single-character ABAP flag BOOL, so the structure is 1 byte in
        /// the first layout and 2 bytes in the second.
        /// </summary>
        private string _Bool;
        
        /// <summary>
        /// Values are stored as given. Nothing here limits the string to one character or to
        /// particular flag values.
        /// </summary>
        [System.Xml.Serialization.XmlElementAttribute("BOOL", Form=System.Xml.Schema.XmlSchemaForm.Unqualified)]
        [RfcFieldAttribute(AbapName = "BOOL", RfcType = RFCTYPE.RFCTYPE_CHAR, Length = 1, Length2 = 2, Offset = 0, Offset2 = 0)]
        public string Bool {
            get {
                return this._Bool;
            }
            set {
                this._Bool = value;
            }
        }
    }
    
    /// <summary>
    /// Die Struktur Rsr_Net_Drill_S hat die folgenden Felder:<br/>
    /// <list type="number">
    /// <item> Posit Fixe Länge 4 Datentyp String<br/></item>
    /// <item> Iobjnm_S Fixe Länge 4 Datentyp Int<br/></item>
    /// <item> Chavl_S Fixe Länge 4 Datentyp Int<br/></item>
    /// <item> Niobjnm_S Fixe Länge 4 Datentyp Int<br/></item>
    /// <item> Hienm_S Fixe Länge 4 Datentyp Int<br/></item>
    /// <item> Version Fixe Länge 3 Datentyp String<br/></item>
    /// <item> Drillstate Fixe Länge 1 Datentyp String<br/></item>
    /// <item> Drill_Iobjnm_S Fixe Länge 4 Datentyp Int<br/></item>
    /// </list>
    /// </summary>
    [System.SerializableAttribute()]
    [RfcStructureAttribute(AbapName = "RSR_NET_DRILL_S", Length = 28, Length2 = 36)]
    public class RSR_NET_DRILL_S : SAPStructure {
        
        /// <summary>
        /// The components pack with no padding: POSIT (4/8 bytes), four INTs and then VERSION plus
        /// DRILLSTATE (3 + 1 CHAR). These reach 24 in the first layout and 32 in the second, both
        /// multiples of 4, so the final INT needs no gap.
        /// </summary>
        private string _Posit;
        
        private int _Iobjnm_S;
        
        private int _Chavl_S;
        
        private int _Niobjnm_S;
        
        private int _Hienm_S;
        
        private string _Version;
        
        private string _Drillstate;
        
        private int _Drill_Iobjnm_S;
        
        /// <summary>
        /// POSIT is a 4-digit NUM kept as a string. It leads the structure here, so the INT fields
        /// after it sit 4 bytes further along in the second layout (8, 12, 16, 20 instead of 4, 8,
        /// 12, 16).
        /// </summary>
        [RfcFieldAttribute(AbapName = "POSIT", RfcType = RFCTYPE.RFCTYPE_NUM, Length = 4, Length2 = 8, Offset = 0, Offset2 = 0)]
        [System.Xml.Serialization.XmlElementAttribute("POSIT", Form=System.Xml.Schema.XmlSchemaForm.Unqualified)]
        public string Posit {
            get {
                return this._Posit;
            }
            set {
                this._Posit = value;
            }
        }
        
        /// <summary>
        /// Like the other INT fields in this structure, its Offset2 is exactly Offset + 4 because
        /// of the wider POSIT in front of it.
        /// </summary>
        [System.Xml.Serialization.XmlElementAttribute("IOBJNM_S", Form=System.Xml.Schema.XmlSchemaForm.Unqualified)]
        [RfcFieldAttribute(AbapName = "IOBJNM_S", RfcType = RFCTYPE.RFCTYPE_INT, Length = 4, Length2 = 4, Offset = 4, Offset2 = 8)]
        public int Iobjnm_S {
            get {
                return this._Iobjnm_S;
            }
            set {
                this._Iobjnm_S = value;
            }
        }
        
        [System.Xml.Serialization.XmlElementAttribute("CHAVL_S", Form=System.Xml.Schema.XmlSchemaForm.Unqualified)]
        [RfcFieldAttribute(AbapName = "CHAVL_S", RfcType = RFCTYPE.RFCTYPE_INT, Length = 4, Length2 = 4, Offset = 8, Offset2 = 12)]
        public int Chavl_S {
            get {
                return this._Chavl_S;
            }
            set {
                this._Chavl_S = value;
            }
        }
        
        [RfcFieldAttribute(AbapName = "NIOBJNM_S", RfcType = RFCTYPE.RFCTYPE_INT, Length = 4, Length2 = 4, Offset = 12, Offset2 = 16)]
        [System.Xml.Serialization.XmlElementAttribute("NIOBJNM_S", Form=System.Xml.Schema.XmlSchemaForm.Unqualified)]
        public int Niobjnm_S {
            get {
                return this._Niobjnm_S;
            }
            set {
                this._Niobjnm_S = value;
            }
        }
        
        [System.Xml.Serialization.XmlElementAttribute("HIENM_S", Form=System.Xml.Schema.XmlSchemaForm.Unqualified)]
        [RfcFieldAttribute(AbapName = "HIENM_S", RfcType = RFCTYPE.RFCTYPE_INT, Length = 4, Length2 = 4, Offset = 16, Offset2 = 20)]
        public int Hienm_S {
            get {
                return this._Hienm_S;
            }
            set {
                this._Hienm_S = value;
            }
        }
        
        /// <summary>
        /// VERSION is a 3-character CHAR: 3 bytes from 20 in the first layout and 6 bytes from 24
        /// in the second, ending at 23 and 30.
        /// </summary>
        [System.Xml.Serialization.XmlElementAttribute("VERSION", Form=System.Xml.Schema.XmlSchemaForm.Unqualified)]
        [RfcFieldAttribute(AbapName = "VERSION", RfcType = RFCTYPE.RFCTYPE_CHAR, Length = 3, Length2 = 6, Offset = 20, Offset2 = 24)]
        public string Version {
            get {
                return this._Version;
            }
            set {
                this._Version = value;
            }
        }
        
        /// <summary>
        /// DRILLSTATE fills the last byte before the 4-byte boundary: 23 + 1 = 24 in the first
        /// layout and 30 + 2 = 32 in the second.
        /// </summary>
        [RfcFieldAttribute(AbapName = "DRILLSTATE", RfcType = RFCTYPE.RFCTYPE_CHAR, Length = 1, Length2 = 2, Offset = 23, Offset2 = 30)]
        [System.Xml.Serialization.XmlElementAttribute("DRILLSTATE", Form=System.Xml.Schema.XmlSchemaForm.Unqualified)]
        public string Drillstate {
            get {
                return this._Drillstate;
            }
            set {
                this._Drillstate = value;
            }
        }
        
        /// <summary>
        /// The final INT ends at 24 + 4 = 28 and 32 + 4 = 36, which match the Length and Length2 of
        /// 28 and 36 declared on the class.
        /// </summary>
        [System.Xml.Serialization.XmlElementAttribute("DRILL_IOBJNM_S", Form=System.Xml.Schema.XmlSchemaForm.Unqualified)]
        [RfcFieldAttribute(AbapName = "DRILL_IOBJNM_S", RfcType = RFCTYPE.RFCTYPE_INT, Length = 4, Length2 = 4, Offset = 24, Offset2 = 32)]
        public int Drill_Iobjnm_S {
            get {
                return this._Drill_Iobjnm_S;
            }
            set {
                this._Drill_Iobjnm_S = value;
            }
        }
    }
}
