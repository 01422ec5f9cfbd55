using System.Text.RegularExpressions;

namespace BusinessLogicLayer
{
    public class BLRegex
    {
        public enum eFormat
        {
            ValidUrl
        }

        /// <summary>
        /// True when sText has the given format; ValidUrl: a well-formed http, https or ftp address.
        /// </summary>
        public bool RegexValidator(eFormat iFormat, string sText)
        {
            string sPattern = null;
            switch (iFormat)
            {
                case eFormat.ValidUrl:
                    sPattern = @"^(https?|ftp)://[A-Za-z0-9\-._~%]+(:\d+)?(/[^\s]*)?$";
                    break;
            }
            return sText != null && Regex.IsMatch(sText, sPattern, RegexOptions.IgnoreCase);
        }
    }
}
