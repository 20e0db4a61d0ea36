/*
 * Holds one record of the ABAP structure RSR_NET_MEM_S so the SAP connector can move it over RFC
 * and the XML serializer can write it. Each public property only reads or writes its private
 * backing field. The record's whole layout lives in the attributes, which give every field its
 * ABAP name, its RFC type and its byte position in two layouts: one 44 bytes long and one 52 bytes
 * long. No member checks its input or depends on another, so a new instance holds zero integers
 * and null strings until they are set.
 */
namespace com.sap.bi.et.Communication.RSR_XLS_RFC
{
    using System;
    using System.Web.Services;
    using System.Xml.Serialization;
    using SAP.Connector;


    /// <summary>
    /// The RFC attribute ties the class to the ABAP structure by name and gives its total byte
    /// length in each layout, while Serializable lets the runtime serialize instances.
    /// </summary>
    [Serializable]
    [RfcStructureAttribute(AbapName="RSR_NET_MEM_S", Length=44, Length2=52)]
    public class RSR_NET_MEM_S : SAPStructure
    {
        /// <summary>
        /// The int fields hold the RFCTYPE_INT values, and the string fields hold the NUM and CHAR
        /// values as text.
        /// </summary>
        private int _Iobjnm_S;
        private int _Chavl_S;
        private int _Chavltxt_S;
        private string _Posit;
        private string _Hidden;
        private string _Mem_Type;
        private int _Parent_S;
        private string _Drillstate;
        private string _Hasdefaultdocu;
        private string _Based_On_Tlogo;
        private int _Based_On_Objnm_S;
        private int _Based_On_Compid_S;
        private int _Based_On_Text_S;
        
        /// <summary>
        /// Offset is the field's position in the 44-byte layout and Offset2 its position in the
        /// 52-byte one. The three leading INT fields sit at 0, 4 and 8 in both layouts.
        /// </summary>
        [System.Xml.Serialization.XmlElementAttribute( "IOBJNM_S", Form = System.Xml.Schema.XmlSchemaForm.Unqualified )]
        [RfcFieldAttribute(AbapName="IOBJNM_S", Offset=0, Offset2=0, Length=4, Length2=4, RfcType=RFCTYPE.RFCTYPE_INT)]
        public int Iobjnm_S
        {
            get {
  return this._Iobjnm_S; }
            set { this._Iobjnm_S = value; }
        }
        [System.Xml.Serialization.XmlElementAttribute( "CHAVL_S", Form = System.Xml.Schema.XmlSchemaForm.Unqualified )]
        [RfcFieldAttribute(AbapName="CHAVL_S", Offset=4, Offset2=4, Length=4, Length2=4, RfcType=RFCTYPE.RFCTYPE_INT)]
        public int Chavl_S
        {
            get {
  return this._Chavl_S; }
            set { this._Chavl_S = value; }
        }
        [System.Xml.Serialization.XmlElementAttribute("CHAVLTXT_S", Form=System.Xml.Schema.XmlSchemaForm.Unqualified)]
        [RfcFieldAttribute(AbapName="CHAVLTXT_S", Offset=8, Offset2=8, Length=4, Length2=4, RfcType=RFCTYPE.RFCTYPE_INT)]
        public int Chavltxt_S
        {
            get { return this._Chavltxt_S; }
            set { this._Chavltxt_S = value; }
        }
        /// <summary>
        /// POSIT is a NUM field held as a string. It takes 4 bytes in the first layout and 8 in the
        /// second, so every later Offset2 runs ahead of Offset: HIDDEN starts at 20 instead of 16.
        /// </summary>
        [System.Xml.Serialization.XmlElementAttribute( "POSIT", Form = System.Xml.Schema.XmlSchemaForm.Unqualified )]
        [RfcFieldAttribute(AbapName="POSIT", Offset=12, Offset2=12, Length=4, Length2=8, RfcType=RFCTYPE.RFCTYPE_NUM)]
        public string Posit
        {
            get {
  return this._Posit; }
            set { this._Posit = value; }
        }
        /// <summary>
        /// Each one-character CHAR field takes 2 bytes in the second layout, which widens the gap:
        /// HIDDEN ends at 17 or 22.
        /// </summary>
        [System.Xml.Serialization.XmlElementAttribute( "HIDDEN", Form = System.Xml.Schema.XmlSchemaForm.Unqualified )]
        [RfcFieldAttribute(AbapName="HIDDEN", Offset=16, Offset2=20, Length=1, Length2=2, RfcType=RFCTYPE.RFCTYPE_CHAR)]
        public string Hidden
        {
            get {
  return this._Hidden; }
            set { this._Hidden = value; }
        }
        [System.Xml.Serialization.XmlElementAttribute( "MEM_TYPE", Form = System.Xml.Schema.XmlSchemaForm.Unqualified )]
        [RfcFieldAttribute(AbapName="MEM_TYPE", Offset=17, Offset2=22, Length=1, Length2=2, RfcType=RFCTYPE.RFCTYPE_CHAR)]
        public string Mem_Type
        {
            get {
  return this._Mem_Type; }
            set { this._Mem_Type = value; }
        }
        /// <summary>
        /// In the first layout PARENT_S starts at 20, not 18, because bytes 18 and 19 are skipped,
        /// so like every INT offset here it is a multiple of 4. In the second layout MEM_TYPE
        /// already ends at 24, so there is no gap.
        /// </summary>
        [System.Xml.Serialization.XmlElementAttribute( "PARENT_S", Form = System.Xml.Schema.XmlSchemaForm.Unqualified )]
        [RfcFieldAttribute(AbapName="PARENT_S", Offset=20, Offset2=24, Length=4, Length2=4, RfcType=RFCTYPE.RFCTYPE_INT)]
        public int Parent_S
        {
            get { return this._Parent_S; }
            set { this._Parent_S = value; }
        }
        [System.Xml.Serialization.XmlElementAttribute( "DRILLSTATE", Form = System.Xml.Schema.XmlSchemaForm.Unqualified )]
        [RfcFieldAttribute(AbapName="DRILLSTATE", Offset=24, Offset2=28, Length=1, Length2=2, RfcType=RFCTYPE.RFCTYPE_CHAR)]
        public string Drillstate
        {
            get {
  return this._Drillstate; }
            set { this._Drillstate = value; }
        }
        [System.Xml.Serialization.XmlElementAttribute( "HASDEFAULTDOCU", Form = System.Xml.Schema.XmlSchemaForm.Unqualified )]
        [RfcFieldAttribute(AbapName="HASDEFAULTDOCU", Offset=25, Offset2=30, Length=1, Length2=2, RfcType=RFCTYPE.RFCTYPE_CHAR)]
        public string Hasdefaultdocu
        {
            get {
  return this._Hasdefaultdocu; }
            set { this._Hasdefaultdocu = value; }
        }
        /// <summary>
        /// BASED_ON_TLOGO is a 4-character CHAR field, 8 bytes in the second layout, ending at 30
        /// or 40. The next INT starts at 32 in the first layout, skipping two bytes again to reach
        /// a multiple of 4.
        /// </summary>
        [System.Xml.Serialization.XmlElementAttribute( "BASED_ON_TLOGO", Form = System.Xml.Schema.XmlSchemaForm.Unqualified )]
        [RfcFieldAttribute(AbapName="BASED_ON_TLOGO", Offset=26, Offset2=32, Length=4, Length2=8, RfcType=RFCTYPE.RFCTYPE_CHAR)]
        public string Based_On_Tlogo
        {
            get {
  return this._Based_On_Tlogo; }
            set { this._Based_On_Tlogo = value; }
        }
        /// <summary>
        /// The three trailing INT fields follow one another 4 bytes apart in both layouts.
        /// </summary>
        [System.Xml.Serialization.XmlElementAttribute( "BASED_ON_OBJNM_S", Form = System.Xml.Schema.XmlSchemaForm.Unqualified )]
        [RfcFieldAttribute(AbapName="BASED_ON_OBJNM_S", Offset=32, Offset2=40, Length=4, Length2=4, RfcType=RFCTYPE.RFCTYPE_INT)]
        public int Based_On_Objnm_S
        {
            get {
  return this._Based_On_Objnm_S; }
            set { this._Based_On_Objnm_S = value; }
        }
        [System.Xml.Serialization.XmlElementAttribute( "BASED_ON_COMPID_S", Form = System.Xml.Schema.XmlSchemaForm.Unqualified )]
        [RfcFieldAttribute(AbapName="BASED_ON_COMPID_S", Offset=36, Offset2=44, Length=4, Length2=4, RfcType=RFCTYPE.RFCTYPE_INT)]
        public int Based_On_Compid_S
        {
            get {
  return this._Based_On_Compid_S; }
            set { this._Based_On_Compid_S = value; }
        }
        /// <summary>
        /// This field ends at 40+4=44 in the first layout and 48+4=52 in the second, which are the
        /// two lengths on the class attribute, so moving or resizing any field means updating those
        /// totals too.
        /// </summary>
        [System.Xml.Serialization.XmlElementAttribute( "BASED_ON_TEXT_S", Form = System.Xml.Schema.XmlSchemaForm.Unqualified )]
        [RfcFieldAttribute(AbapName="BASED_ON_TEXT_S", Offset=40, Offset2=48, Length=4, Length2=4, RfcType=RFCTYPE.RFCTYPE_INT)]
        public int Based_On_Text_S
        {
            get {
  return this._Based_On_Text_S; }
            set { this._Based_On_Text_S = value; }
        }
    }

}
