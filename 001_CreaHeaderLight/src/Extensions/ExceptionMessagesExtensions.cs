/*
 * Joins the message of an exception with those of up to two nested inner exceptions into one text,
 * labelling each line Ex1, Ex2 and Ex3.
 */
using System;

namespace CreaHeader_Light.Extensions
{
    public static class ExceptionMessagesExtensions
    {
        /// <summary>
        /// Restituisce l'elenco delle eccezioni, 
        /// a partire dalla prima del catch, a tutte le eccezioni innestate, 
        /// fino all'ultima del catch
        /// </summary>
        /// <param name="ex"></param>
        /// <returns></returns>
        public static string GetCallStackMessages(this Exception ex)
        {
            var strResult = string.Empty;

            // ex must not be null, because its Message is read directly.
            strResult = "Ex1:" + ex.Message + "\n";

            if (ex.InnerException != null)
            {
                strResult += "Ex2:" + ex.InnerException.Message + "\n";

                // Deeper inner exceptions are not walked, and the Ex3 line gets no trailing
                // newline. For example, a chain of a, b and c yields "Ex1:a\nEx2:b\nEx3:c".
                if (ex.InnerException.InnerException != null)
                {
                    strResult += "Ex3:" + ex.InnerException.InnerException.Message;
                }
            }
            return strResult;
        }
    }
}
