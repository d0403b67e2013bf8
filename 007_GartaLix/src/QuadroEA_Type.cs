namespace GartaLix
{
    /// <remarks/>
    [System.SerializableAttribute()]
    [System.Xml.Serialization.XmlTypeAttribute(Namespace = "urn:www.agenziaentrate.gov.it:specificheTecniche:sco:suc:v1")]
    [System.Xml.Serialization.XmlRootAttribute(Namespace = "urn:www.agenziaentrate.gov.it:specificheTecniche:sco:suc:v1", IsNullable = true)]
    [System.ComponentModel.DesignerCategoryAttribute("code")]
    [System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.7.2556.0")]
    public class QuadroEA_Type
    {
        private System.Collections.Generic.List<Soggetto_Type> moduloField;

        private bool moduloFieldSpecified;

        /// <remarks/>
        public QuadroEA_Type()
        {
            this.moduloField = new System.Collections.Generic.List<Soggetto_Type>();
        }

        /// <remarks/>
        [System.Xml.Serialization.XmlArrayItemAttribute("Soggetto", typeof(Soggetto_Type), IsNullable = false)]
        [System.Xml.Serialization.XmlArrayAttribute(Order = 0)]
        public System.Collections.Generic.List<Soggetto_Type> Modulo
        {
            get
            {
                return this.moduloField;
            }
            set
            {
                this.moduloField = value;
            }
        }

        /// <remarks/>
        [System.Xml.Serialization.XmlIgnoreAttribute()]
        public bool ModuloSpecified
        {
            get
            {
                return this.moduloFieldSpecified;
            }
            set
            {
                this.moduloFieldSpecified = value;
            }
        }
    }
}
