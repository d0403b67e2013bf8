using System;
using System.Xml.Serialization;
using System.Xml.Schema;
using System.ComponentModel;

namespace GartaLix {
    /// <remarks/>
    [System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.7.2556.0")]
    [System.SerializableAttribute()]
    [System.ComponentModel.DesignerCategoryAttribute("code")]
    [System.Xml.Serialization.XmlTypeAttribute(Namespace="urn:www.agenziaentrate.gov.it:specificheTecniche:sco:suc:v1")]
    [System.Xml.Serialization.XmlRootAttribute(Namespace="urn:www.agenziaentrate.gov.it:specificheTecniche:sco:suc:v1", IsNullable=true)]
    public class Firma_ModelloSuc_Type {
        
        private sbyte casellaEAField;
        
        private bool casellaEAFieldSpecified;
        
        private sbyte casellaEBField;
        
        private bool casellaEBFieldSpecified;
        
        private sbyte casellaECField;
        
        private bool casellaECFieldSpecified;
        
        private sbyte casellaEDField;
        
        private bool casellaEDFieldSpecified;
        
        private sbyte casellaEEField;
        
        private bool casellaEEFieldSpecified;
        
        private sbyte casellaEFField;
        
        private bool casellaEFFieldSpecified;
        
        private sbyte casellaEGField;
        
        private bool casellaEGFieldSpecified;
        
        private sbyte casellaEHField;
        
        private bool casellaEHFieldSpecified;
        
        private sbyte casellaEIField;
        
        private bool casellaEIFieldSpecified;
        
        private sbyte casellaELField;
        
        private bool casellaELFieldSpecified;
        
        private sbyte casellaEMField;
        
        private bool casellaEMFieldSpecified;
        
        private sbyte casellaENField;
        
        private bool casellaENFieldSpecified;
        
        private sbyte casellaEOField;
        
        private bool casellaEOFieldSpecified;
        
        private sbyte casellaEPField;
        
        private bool casellaEPFieldSpecified;
        
        private sbyte casellaEQField;
        
        private bool casellaEQFieldSpecified;
        
        private sbyte casellaERField;
        
        private bool casellaERFieldSpecified;
        
        private sbyte casellaESField;
        
        private bool casellaESFieldSpecified;
        
        private sbyte firmaDichiaranteField;
        
        private bool firmaDichiaranteFieldSpecified;

        /// <remarks/>
        [System.Xml.Serialization.XmlElementAttribute(Order=0)]
        public sbyte CasellaEA {
            get {
                return this.casellaEAField;
            }
            set {
                this.casellaEAField = value;
            }
        }
        
        /// <remarks/>
        [System.Xml.Serialization.XmlIgnoreAttribute()]
        public bool CasellaEASpecified {
            get {
                return this.casellaEAFieldSpecified;
            }
            set {
                this.casellaEAFieldSpecified = value;
            }
        }
        
        /// <remarks/>
        [System.Xml.Serialization.XmlElementAttribute(Order=1)]
        public sbyte CasellaEB {
            get {
                return this.casellaEBField;
            }
            set {
                this.casellaEBField = value;
            }
        }
        
        /// <remarks/>
        [System.Xml.Serialization.XmlIgnoreAttribute()]
        public bool CasellaEBSpecified {
            get {
                return this.casellaEBFieldSpecified;
            }
            set {
                this.casellaEBFieldSpecified = value;
            }
        }
        
        /// <remarks/>
        [System.Xml.Serialization.XmlElementAttribute(Order=2)]
        public sbyte CasellaEC {
            get {
                return this.casellaECField;
            }
            set {
                this.casellaECField = value;
            }
        }
        
        /// <remarks/>
        [System.Xml.Serialization.XmlIgnoreAttribute()]
        public bool CasellaECSpecified {
            get {
                return this.casellaECFieldSpecified;
            }
            set {
                this.casellaECFieldSpecified = value;
            }
        }
        
        /// <remarks/>
        [System.Xml.Serialization.XmlElementAttribute(Order=3)]
        public sbyte CasellaED {
            get {
                return this.casellaEDField;
            }
            set {
                this.casellaEDField = value;
            }
        }
        
        /// <remarks/>
        [System.Xml.Serialization.XmlIgnoreAttribute()]
        public bool CasellaEDSpecified {
            get {
                return this.casellaEDFieldSpecified;
            }
            set {
                this.casellaEDFieldSpecified = value;
            }
        }
        
        /// <remarks/>
        [System.Xml.Serialization.XmlElementAttribute(Order=4)]
        public sbyte CasellaEE {
            get {
                return this.casellaEEField;
            }
            set {
                this.casellaEEField = value;
            }
        }
        
        /// <remarks/>
        [System.Xml.Serialization.XmlIgnoreAttribute()]
        public bool CasellaEESpecified {
            get {
                return this.casellaEEFieldSpecified;
            }
            set {
                this.casellaEEFieldSpecified = value;
            }
        }
        
        /// <remarks/>
        [System.Xml.Serialization.XmlElementAttribute(Order=5)]
        public sbyte CasellaEF {
            get {
                return this.casellaEFField;
            }
            set {
                this.casellaEFField = value;
            }
        }
        
        /// <remarks/>
        [System.Xml.Serialization.XmlIgnoreAttribute()]
        public bool CasellaEFSpecified {
            get {
                return this.casellaEFFieldSpecified;
            }
            set {
                this.casellaEFFieldSpecified = value;
            }
        }
        
        /// <remarks/>
        [System.Xml.Serialization.XmlElementAttribute(Order=6)]
        public sbyte CasellaEG {
            get {
                return this.casellaEGField;
            }
            set {
                this.casellaEGField = value;
            }
        }
        
        /// <remarks/>
        [System.Xml.Serialization.XmlIgnoreAttribute()]
        public bool CasellaEGSpecified {
            get {
                return this.casellaEGFieldSpecified;
            }
            set {
                this.casellaEGFieldSpecified = value;
            }
        }
        
        /// <remarks/>
        [System.Xml.Serialization.XmlElementAttribute(Order=7)]
        public sbyte CasellaEH {
            get {
                return this.casellaEHField;
            }
            set {
                this.casellaEHField = value;
            }
        }
        
        /// <remarks/>
        [System.Xml.Serialization.XmlIgnoreAttribute()]
        public bool CasellaEHSpecified {
            get {
                return this.casellaEHFieldSpecified;
            }
            set {
                this.casellaEHFieldSpecified = value;
            }
        }
        
        /// <remarks/>
        [System.Xml.Serialization.XmlElementAttribute(Order=8)]
        public sbyte CasellaEI {
            get {
                return this.casellaEIField;
            }
            set {
                this.casellaEIField = value;
            }
        }
        
        /// <remarks/>
        [System.Xml.Serialization.XmlIgnoreAttribute()]
        public bool CasellaEISpecified {
            get {
                return this.casellaEIFieldSpecified;
            }
            set {
                this.casellaEIFieldSpecified = value;
            }
        }
        
        /// <remarks/>
        [System.Xml.Serialization.XmlElementAttribute(Order=9)]
        public sbyte CasellaEL {
            get {
                return this.casellaELField;
            }
            set {
                this.casellaELField = value;
            }
        }
        
        /// <remarks/>
        [System.Xml.Serialization.XmlIgnoreAttribute()]
        public bool CasellaELSpecified {
            get {
                return this.casellaELFieldSpecified;
            }
            set {
                this.casellaELFieldSpecified = value;
            }
        }
        
        /// <remarks/>
        [System.Xml.Serialization.XmlElementAttribute(Order=10)]
        public sbyte CasellaEM {
            get {
                return this.casellaEMField;
            }
            set {
                this.casellaEMField = value;
            }
        }
        
        /// <remarks/>
        [System.Xml.Serialization.XmlIgnoreAttribute()]
        public bool CasellaEMSpecified {
            get {
                return this.casellaEMFieldSpecified;
            }
            set {
                this.casellaEMFieldSpecified = value;
            }
        }
        
        /// <remarks/>
        [System.Xml.Serialization.XmlElementAttribute(Order=11)]
        public sbyte CasellaEN {
            get {
                return this.casellaENField;
            }
            set {
                this.casellaENField = value;
            }
        }
        
        /// <remarks/>
        [System.Xml.Serialization.XmlIgnoreAttribute()]
        public bool CasellaENSpecified {
            get {
                return this.casellaENFieldSpecified;
            }
            set {
                this.casellaENFieldSpecified = value;
            }
        }
        
        /// <remarks/>
        [System.Xml.Serialization.XmlElementAttribute(Order=12)]
        public sbyte CasellaEO {
            get {
                return this.casellaEOField;
            }
            set {
                this.casellaEOField = value;
            }
        }
        
        /// <remarks/>
        [System.Xml.Serialization.XmlIgnoreAttribute()]
        public bool CasellaEOSpecified {
            get {
                return this.casellaEOFieldSpecified;
            }
            set {
                this.casellaEOFieldSpecified = value;
            }
        }
        
        /// <remarks/>
        [System.Xml.Serialization.XmlElementAttribute(Order=13)]
        public sbyte CasellaEP {
            get {
                return this.casellaEPField;
            }
            set {
                this.casellaEPField = value;
            }
        }
        
        /// <remarks/>
        [System.Xml.Serialization.XmlIgnoreAttribute()]
        public bool CasellaEPSpecified {
            get {
                return this.casellaEPFieldSpecified;
            }
            set {
                this.casellaEPFieldSpecified = value;
            }
        }
        
        /// <remarks/>
        [System.Xml.Serialization.XmlElementAttribute(Order=14)]
        public sbyte CasellaEQ {
            get {
                return this.casellaEQField;
            }
            set {
                this.casellaEQField = value;
            }
        }
        
        /// <remarks/>
        [System.Xml.Serialization.XmlIgnoreAttribute()]
        public bool CasellaEQSpecified {
            get {
                return this.casellaEQFieldSpecified;
            }
            set {
                this.casellaEQFieldSpecified = value;
            }
        }
        
        /// <remarks/>
        [System.Xml.Serialization.XmlElementAttribute(Order=15)]
        public sbyte CasellaER {
            get {
                return this.casellaERField;
            }
            set {
                this.casellaERField = value;
            }
        }
        
        /// <remarks/>
        [System.Xml.Serialization.XmlIgnoreAttribute()]
        public bool CasellaERSpecified {
            get {
                return this.casellaERFieldSpecified;
            }
            set {
                this.casellaERFieldSpecified = value;
            }
        }
        
        /// <remarks/>
        [System.Xml.Serialization.XmlElementAttribute(Order=16)]
        public sbyte CasellaES {
            get {
                return this.casellaESField;
            }
            set {
                this.casellaESField = value;
            }
        }
        
        /// <remarks/>
        [System.Xml.Serialization.XmlIgnoreAttribute()]
        public bool CasellaESSpecified {
            get {
                return this.casellaESFieldSpecified;
            }
            set {
                this.casellaESFieldSpecified = value;
            }
        }
        
        /// <remarks/>
        [System.Xml.Serialization.XmlElementAttribute(Order=17)]
        public sbyte FirmaDichiarante {
            get {
                return this.firmaDichiaranteField;
            }
            set {
                this.firmaDichiaranteField = value;
            }
        }
        
        /// <remarks/>
        [System.Xml.Serialization.XmlIgnoreAttribute()]
        public bool FirmaDichiaranteSpecified {
            get {
                return this.firmaDichiaranteFieldSpecified;
            }
            set {
                this.firmaDichiaranteFieldSpecified = value;
            }
        }
    }
}
