/*
 * Defines the text analysis used when search queries are parsed. Apostrophes and dots are first
 * turned into spaces, and the text is then tokenized, normalized, lowercased and stripped of
 * single-letter stop words. WKAnalizer chains OAFilterReader and ItalianStopWords into one token
 * stream per field, and SearchFiles gives it to every query parser it builds.
 */
using System;
using System.IO;

using Lucene.Net.Analysis;
using Lucene.Net.Analysis.Standard;
using Lucene.Net.Analysis.Core;
using Lucene.Net.Analysis.Util;
using Lucene.Net.Util;

namespace WKSystem.WKSearch
{
    public class WKAnalizer : Analyzer
    {
        public WKAnalizer(Lucene.Net.Util.LuceneVersion version)
            : base()
        {

        }
        /// <summary>
        /// The tokenizer is fixed to LUCENE_30 whatever version the constructor received. Splitting
        /// "l'atto" at the apostrophe leaves "l" and "atto", and the stop filter then drops "l".
        /// </summary>
        protected override TextReader InitReader(System.String fieldName, TextReader reader)
        {
            // Output filter: sostituisce gli apostrofi e i punti con un carattere vuoto
            return new OAFilterReader(reader);
        }

        protected override TokenStreamComponents CreateComponents(System.String fieldName, TextReader reader)
        {
            // Inizializziamo il tokenizer
            Tokenizer source = new StandardTokenizer(Lucene.Net.Util.LuceneVersion.LUCENE_30, reader);
            // Rimuove l'apostrofo e il punto presenti nelle etichette
            TokenStream tokenizer = new StandardFilter(Lucene.Net.Util.LuceneVersion.LUCENE_30, source);
            // Converte tutte le lettere in minuscolo
            tokenizer = new LowerCaseFilter(Lucene.Net.Util.LuceneVersion.LUCENE_30, tokenizer);
            // Rimuove le stopwords
            tokenizer = new StopFilter(Lucene.Net.Util.LuceneVersion.LUCENE_30, tokenizer, StopFilter.MakeStopSet(Lucene.Net.Util.LuceneVersion.LUCENE_30, ItalianStopWords.getStopWords()));

            return new TokenStreamComponents(source, tokenizer);
        }
    }

    /// <summary>
    /// Builds the stop list on the first request and caches it in a static field. The list holds
    /// every single letter except a, e, i and o, so one-letter fragments left after splitting on
    /// apostrophes are discarded.
    /// </summary>
    sealed class ItalianStopWords
    {
       static String[] stopWords;

        ItalianStopWords() { }

        public static String[] getStopWords()
        {
            if (stopWords != null)
                return stopWords;

            stopWords = elaborateStopWords();

            return stopWords;
        }

        private static String[] elaborateStopWords()
        {
            string lista = "b c d f g h j k l m n p q r s t u v w x y z";

            return lista.Split(' ');
        }
    }

    /// <summary>
    /// Preso dalla distribuzione lucene-2.3.1 è stato codificato in C#
    /// </summary>
    sealed class OAFilterReader : TextReader
    {
        private TextReader source;
        private string charToBlank = "'.";

        public OAFilterReader(TextReader source)
        {
            this.source = source;
        }

        /// <summary>
        /// Replaces each apostrophe or dot in the block just read with a space, in place, and
        /// returns the same count the source returned. For off 0 and 3 characters read, outLen ends
        /// at 2, and 2 - 0 + 1 gives 3. A negative count from the source is passed straight
        /// through.
        /// </summary>
        public override int Read(char[] cbuf, int off, int len)
        {
            int l = source.Read(cbuf, off, len);
            if (l < 0)
                return l;
            int outLen = off - 1;
            for (int i = off; i <= off + (l - 1); i++)
            {
               
                // Set apostrofo e punto a vuoto
                if (charToBlank.IndexOf(cbuf[i]) != -1)
                    cbuf[i] = ' ';

                outLen++;

                // manda avanti il buffer di lettura
                if (outLen < i)
                    cbuf[outLen] = cbuf[i];
            }
            return outLen - off + 1;
        }

        /// <summary>
        /// Only drops the reference to the wrapped reader; that reader is not disposed here.
        /// </summary>
        protected override void Dispose(Boolean disposing)
        {
            source = null;

            base.Dispose(disposing);
        }
    }
}
