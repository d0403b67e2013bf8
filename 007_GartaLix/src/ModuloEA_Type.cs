namespace GartaLix
{
    /// <remarks/>
    [System.SerializableAttribute()]
    [System.Xml.Serialization.XmlTypeAttribute(Namespace = "urn:www.agenziaentrate.gov.it:specificheTecniche:sco:suc:v1")]
    [System.Xml.Serialization.XmlRootAttribute(Namespace = "urn:www.agenziaentrate.gov.it:specificheTecniche:sco:suc:v1", IsNullable = true)]
    [System.ComponentModel.DesignerCategoryAttribute("code")]
    [System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.7.2556.0")]
    public class ModuloEA_Type
    {
        private System.Collections.Generic.List<Soggetto_Type> soggettoField;

        private bool soggettoFieldSpecified;

        /// <remarks/>
        public ModuloEA_Type()
        {
            this.soggettoField = new System.Collections.Generic.List<Soggetto_Type>();
        }

        /// <remarks/>
        [System.Xml.Serialization.XmlElementAttribute("Soggetto", Order = 0)]
        public System.Collections.Generic.List<Soggetto_Type> Soggetto
        {
            get
            {
                return this.soggettoField;
            }
            set
            {
                this.soggettoField = value;
            }
        }

        /// <remarks/>
        [System.Xml.Serialization.XmlIgnoreAttribute()]
        public bool SoggettoSpecified
        {
            get
            {
                return this.soggettoFieldSpecified;
            }
            set
            {
                this.soggettoFieldSpecified = value;
            }
        }
    }
}
