using System.Collections.Generic;

namespace WKSystem.WKDataApplicationDiagram
{
    /// <summary>The four text criteria of a search, under both the names the callers use.</summary>
    public enum enSearchCriteria
    {
        ALL_WORDS = 0,
        ALL_PHASE = 1,
        ONE_WORD = 2,
        NO_WORDS = 3,
        AllWords = ALL_WORDS,
        ExactPhrase = ALL_PHASE,
        AnyWord = ONE_WORD,
        NoneOfWords = NO_WORDS
    }

    /// <summary>A search engine the explorer loads from CustomSearchEngineString: it fills res with the documents found.</summary>
    public interface IWKSearchEngine
    {
        string AdvancedFilter { get; set; }
        void StartSearch(enSearchCriteria crSearch, string strSearch, WKSearchResultCollection res);
        void StartSearch(enSearchCriteria crSearch, string strSearch, string strID, WKSearchResultCollection res);
        bool ExtendSearchInGestDoc();
    }

    /// <summary>One document found.</summary>
    public class WKSearchResult
    {
        public string Path { get; set; }
        public string Icon { get; set; }
        public string GUID { get; set; }
        public string Description { get; set; }
        public string DescrDocumento { get; set; }
        public string PathDB { get; set; }
        public string Code { get; set; }
        public string FileFullName { get; set; }
        public int IDInstance { get; set; }
    }

    public class WKSearchResultCollection : List<WKSearchResult>
    {
    }
}
