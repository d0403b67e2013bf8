namespace GartaLix
{
    /// <remarks/>
    [System.SerializableAttribute()]
    [System.Xml.Serialization.XmlTypeAttribute(AnonymousType = true, Namespace = "urn:www.agenziaentrate.gov.it:specificheTecniche:sco:suc:v1")]
    [System.ComponentModel.DesignerCategoryAttribute("code")]
    [System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.7.2556.0")]
    public class Dichiarazione_SUC_TypeModuloDonazioniEstremiRegistrazione : EstremiRegistrazione_Type
    {
        private string dataStipulaField;

        private string valoreField;

        private string valoreAttualizzatoField;

        private bool dataStipulaFieldSpecified;

        private bool valoreFieldSpecified;

        private bool valoreAttualizzatoFieldSpecified;

        /// <remarks/>
        [System.Xml.Serialization.XmlElementAttribute(Order = 0)]
        public string DataStipula
        {
            get
            {
                return this.dataStipulaField;
            }
            set
            {
                this.dataStipulaField = value;
            }
        }

        /// <remarks/>
        [System.Xml.Serialization.XmlElementAttribute(Order = 1)]
        public string Valore
        {
            get
            {
                return this.valoreField;
            }
            set
            {
                this.valoreField = value;
            }
        }

        /// <remarks/>
        [System.Xml.Serialization.XmlElementAttribute(Order = 2)]
        public string ValoreAttualizzato
        {
            get
            {
                return this.valoreAttualizzatoField;
            }
            set
            {
                this.valoreAttualizzatoField = value;
            }
        }

        /// <remarks/>
        [System.Xml.Serialization.XmlIgnoreAttribute()]
        public bool DataStipulaSpecified
        {
            get
            {
                return this.dataStipulaFieldSpecified;
            }
            set
            {
                this.dataStipulaFieldSpecified = value;
            }
        }

        /// <remarks/>
        [System.Xml.Serialization.XmlIgnoreAttribute()]
        public bool ValoreSpecified
        {
            get
            {
                return this.valoreFieldSpecified;
            }
            set
            {
                this.valoreFieldSpecified = value;
            }
        }

        /// <remarks/>
        [System.Xml.Serialization.XmlIgnoreAttribute()]
        public bool ValoreAttualizzatoSpecified
        {
            get
            {
                return this.valoreAttualizzatoFieldSpecified;
            }
            set
            {
                this.valoreAttualizzatoFieldSpecified = value;
            }
        }
    }
}
