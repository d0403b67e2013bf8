/*
 * Declares the numeric codes for search criteria, and the operation types whose XML form is their
 * number.
 */
using System;
using System.Xml.Serialization;
using WKSystem.WKServicesLibrary;
using WKSystem.WKSearch;
using WKSystem.WKDataApplicationDiagram;
using WKSystem.WKData;

namespace WKSystem.WKSearch
{
    /// <summary>
    /// Criteria
    /// Array contenente i criteri di ricerca
    /// ALL_WORDS=0 .. ALL_PHASE=1  .. ONE_WORD=2  .. NO_WORDS=3 .. TO_DATE_LWD = 4 .. FROM_DATE_LWD= 5  .. DATE_LWD= 6  .. TO_DATE_CD= 7
    /// FROM_DATE_CD = 8  .. DATE_CD= 9  .. CUSTOM = 10
    /// </summary>
    public enum Criteria
    {
        ALL_WORDS = 0,
        ALL_PHASE = 1,
        ONE_WORD = 2,
        NO_WORDS = 3,
        TO_DATE_LWD = 4,
        FROM_DATE_LWD = 5,
        DATE_LWD = 6,
        TO_DATE_CD = 7,
        FROM_DATE_CD = 8,
        DATE_CD = 9,
        CUSTOM = 10
    }


        /// <summary>
        /// XmlEnum makes XmlSerializer write and read these values as "1", "2" and "3". Cancella
        /// and Modifica get 2 and 3 by implicit increment after Inserimento = 1, which matches
        /// their XML names.
        /// </summary>
        [Serializable]
        public enum TipoOperazione
        {
            [System.Xml.Serialization.XmlEnum("1")]Inserimento = 1,
            [System.Xml.Serialization.XmlEnum("2")]Cancella,
            [System.Xml.Serialization.XmlEnum("3")]Modifica
        }
    }
