/*
 * Static helpers that escape and unescape text for SQL literals and XML, and convert booleans to
 * and from text. The text helpers take the string by ref, so the caller's variable is rewritten as
 * well as returned. ConvertStringToBool reads many spellings and ConvertBoolToString writes one
 * chosen style. GetBooleanTextType detects the style of a given text, which lets ToggleBoolText
 * flip a value while keeping its form, and ConvertBoolText re-spell a value in a chosen style.
 */
using System;
using Microsoft.VisualBasic;

namespace UniversalLayer
{
    public class ULConverter
    {
        #region "Enum Types"
        /// <summary>
        /// Only BoolText, Int, Chr and FullText produce output in ConvertBoolToString; BoolChr
        /// yields null there, and GetBooleanTextType never returns it.
        /// </summary>
        public enum eBooleanStyle
        {
            Int = 0,
            Chr = 1,
            FullText = 2,
            BoolChr = -1,
            BoolText = -2
        }
        #endregion

        #region "Text Converter"
        /// <summary>
        /// Doubles each single quote so the text can sit inside a quoted SQL literal, e.g. it's
        /// becomes it''s; running it twice doubles again, giving four quotes. Null is returned
        /// unchanged.
        /// </summary>
        public static string CleanSQL(ref string sString)
        {
            if(sString!=null) sString = sString.Replace("'", "''");
            return sString;
        }

        /// <summary>
        /// Reverses CleanSQL by collapsing each pair of quotes back to one.
        /// </summary>
        public static string RestoreSQL(ref string sString)
        {
            if(sString!=null) sString = sString.Replace("''", "'");
            return sString;
        }

        /// <summary>
        /// Escapes the five XML special characters; null passes through untouched.
        /// </summary>
        public static string CleanXML(ref string sString)
        {
            if (sString != null)
            {
                // Ampersand must be escaped first, otherwise the '&' in the entities added below
                // would be escaped again, e.g. "<" would end up as "&amp;lt;".
                sString = sString.Replace("&", "&amp;");
                sString = sString.Replace("<", "&lt;");
                sString = sString.Replace(">", "&gt;");
                sString = sString.Replace("'", "&apos;");
                sString = sString.Replace("\"", "&quot;");
            }
            return sString;
        }

        public static string RestoreXML(ref string sString)
        {
            if (sString != null)
            {
                sString = sString.Replace("&lt;", "<");
                sString = sString.Replace("&gt;", ">");
                sString = sString.Replace("&apos;", "'");
                sString = sString.Replace("&quot;", "\"");
                // Ampersand is restored last so text such as "&amp;lt;" comes back as "&lt;" and
                // is not turned further into "<".
                sString = sString.Replace("&amp;", "&");
            }
            return sString;
        }
        #endregion

        #region "Bool Converter"
        /// <summary>
        /// Matching is case-insensitive through ToUpper, so yes, Yes and YES are all true.
        /// Unrecognised text, such as maybe or an empty string, also gives false, the same result
        /// as an explicit no; a null argument throws at ToUpper.
        /// </summary>
        public static bool ConvertStringToBool(string sBoolFriendly)
        {
            string sCompare = sBoolFriendly.ToUpper();
            if (sCompare == "Y" || sCompare == "YES" || sCompare == "TRUE" || sCompare == "1" || sCompare == "T")
            {
                return true;
            }
            else if (sCompare == "N" || sCompare == "NO" || sCompare == "FALSE" || sCompare == "0" || sCompare == "F")
            {
                return false;
            }
            return false;
        }
        public static string ConvertBoolToString(bool bValue, eBooleanStyle eBooleanStyle = eBooleanStyle.Chr)
        {
            string sOut;
            switch (eBooleanStyle)
            {
                case eBooleanStyle.BoolText:
                    if (bValue) { sOut = "True"; } else { sOut = "False"; }
                    break;
                case eBooleanStyle.Int:
                    if (bValue) { sOut = "1"; } else { sOut = "0"; }
                    break;
                case eBooleanStyle.Chr:
                    if (bValue) { sOut = "Y"; } else { sOut = "N"; }
                    break;
                case eBooleanStyle.FullText:
                    if (bValue) { sOut = "Yes"; } else { sOut = "No"; }
                    break;
                default:
                    sOut = null;
                    break;
            }
            return sOut;
        }
        /// <summary>
        /// Unlike ConvertStringToBool this match is case-sensitive, so TRUE or yes are not
        /// recognised and fall back to Int.
        /// </summary>
        public static eBooleanStyle GetBooleanTextType(string sBooleanText)
        {
            if (sBooleanText == "True" || sBooleanText == "False")
                return eBooleanStyle.BoolText;
            if (sBooleanText == "1" || sBooleanText == "0")
                return eBooleanStyle.Int;
            if (sBooleanText == "Y" || sBooleanText == "N")
                return eBooleanStyle.Chr;
            if (sBooleanText == "Yes" || sBooleanText == "No")
                return eBooleanStyle.FullText;
            return eBooleanStyle.Int;
        }
        /// <summary>
        /// Example: yes with Int style reads as true and becomes 1; maybe reads as false and
        /// becomes 0.
        /// </summary>
        public static string ConvertBoolText(ref string sBooleanText,  eBooleanStyle eBooleanStyle)
        {
            sBooleanText = ConvertBoolToString(ConvertStringToBool(sBooleanText), eBooleanStyle);
            return sBooleanText;
        }
        /// <summary>
        /// The style is detected before flipping so the result keeps the input's form: Y becomes N,
        /// and True becomes False. Text the detector does not know keeps only its meaning: TRUE
        /// reads as true, gets Int style, and becomes 0.
        /// </summary>
        public static string ToggleBoolText(ref string sBoolText)
        {
            sBoolText = ConvertBoolToString(!ConvertStringToBool(sBoolText), GetBooleanTextType(sBoolText));
            return sBoolText;
        }
        #endregion
    }
}
