/*
 * Static helpers used across the layer: disk existence checks, empty tests overloaded by type,
 * membership tests on delimited lists or arrays, keypress filtering for WinForms input and regex
 * checks on character kinds. None of them keep state. The string form of InArray splits its text
 * and hands the array to the array form, which picks exact or case-insensitive matching.
 */
using System;
using System.Collections.Generic;
using System.Windows.Forms;
using Microsoft.VisualBasic;
using System.IO;
using System.Data;
using System.Data.SqlClient;
using System.Resources;

namespace UniversalLayer
{
    public enum eActionModes
    {
        mNew = 0,
        mEdit = 1
    }
    public enum eApprovalType
    {
        Admin = 0,
        Approved = 1,
        Pending = 2,
        Revoked = 3,
        Rejected = 4
    }
    public enum eEntertainmentType
    {
        Muvee = 0,
        TVSeries = 1,
        Games = 2,
        Softwares = 3
    }
    public enum eKeypressValidation
    {
        Numeric = 0,
        Alphabetical = 1,
        AlphaNumeric = 2
    }
    public enum eRangeMeta
    {
        nDiscs = 0,
        ReleaseYear = 1,
        RunTime = 2,
        TVEpisode = 3,
        TVSeason = 4,
        WatchlistCalendar = 5,
        Ratings = 6
    }
    public enum eRangeType
    {
         Minimum = -1,
         Default = 0,
         Maximum = 1
    }
    public class ULMain
    {
        #region "Disk Helper"
        public static bool IsFileExists(string sPath)
        {
            if (File.Exists(sPath))
                return true;
            else
                return false;
        }
        /// <summary>
        /// Creates the directory only when its immediate parent already exists, so at most one
        /// missing level is added; deeper missing paths return false.
        /// </summary>
        public static bool IsDirectoryExists(string sDirPath, bool bCreate = false)
        {
            // try and see if its actually existing
            if (Directory.Exists(sDirPath))
                return true;
            else
            {
                // lets try and create it, if set to true
                if (bCreate)
                {
                    // check whether the parent level exists
                    if (Directory.Exists(Directory.GetParent(sDirPath).FullName))
                    {
                        // without order guarrantee, we try to create the directory afterwhich we check and verify if the directory really does exists
                        Directory.CreateDirectory(sDirPath);
                        if (Directory.Exists(sDirPath))
                            return true;
                        else
                            // we could not causse the target directory cannot be created
                            return false;
                    }
                    else
                        // we could not causse the parent level does not exist
                        return false;
                }
                else
                   return false;
            }
        }
        #endregion
        #region "Null Checker"
        /// <summary>
        /// Treats both null and DBNull.Value as empty, so values read from data rows can be tested
        /// directly. A string argument binds to the string overload instead.
        /// </summary>
        public static bool IsEmpty(object objCheck)
        {
            if (objCheck == null || Convert.IsDBNull(objCheck))
                return true;
            return false;
        }
        /// <summary>
        /// DateTime.MinValue is also default(DateTime), so an unassigned date counts as empty;
        /// Compare looks at ticks only, so Kind does not matter.
        /// </summary>
        public static bool IsEmpty(DateTime dateCheck)
        {
            if (DateTime.Compare(dateCheck,DateTime.MinValue) == 0)
                return true;

            return false;
        }
        /// <summary>
        /// Whitespace-only text is empty too, e.g. three spaces returns true.
        /// </summary>
        public static bool IsEmpty(string strCheck)
        {
            if (strCheck == null)
                return true;
            if (strCheck.Trim() == "")
                return true;
            return false;
        }
        /// <summary>
        /// A table with columns but no rows counts as empty.
        /// </summary>
        public static bool IsEmpty(DataTable dtTable)
        {
            if (ReferenceEquals(dtTable, null) || dtTable.Rows.Count == 0)
                return true;

            return false;
        }
        #endregion

        #region "List/Array Member Checker"
        /// <summary>
        /// Defaults to case-insensitive Text matching, unlike the array overload. Example:
        /// InArray("a,B,c", "b") splits into a, B, c and finds B. Items keep surrounding spaces, so
        /// "a, b" does not contain b. A null list throws from Split, since only the array overload
        /// catches errors.
        /// </summary>
        public static bool InArray(string sList, string sItem, char cDelimeter = ',', CompareMethod iCompareMethod = CompareMethod.Text)
        {
            string[] arrItems;

            try
            {
                arrItems = sList.Split(cDelimeter);
                return InArray(arrItems, sItem, iCompareMethod);
            }
            finally
            {
                arrItems = null; sItem = null; cDelimeter = (char)0;
            }
        }

        /// <summary>
        /// Binary uses exact ordinal matching through Array.IndexOf; Text lowercases both sides and
        /// skips null items. Any exception, such as a null array or a null item in Text mode, ends
        /// in false.
        /// </summary>
        public static bool InArray(string[] arrItems, string sItem, CompareMethod iCompareMethod = CompareMethod.Binary)
        {
            bool bReturn=false;
            try {
                switch (iCompareMethod)
                {
                    case CompareMethod.Binary:
                        bReturn= Array.IndexOf(arrItems, sItem) >= 0;
                        break;
                    case CompareMethod.Text:
                        foreach (string sEach in arrItems)
                        {
                            if (sEach != null && sEach.ToLower() == sItem.ToLower())
                                bReturn = true;
                        }
                        break;
                }
            }
            catch (Exception ex)
            {
                bReturn = false;
            }
            finally
            {
                arrItems = null; sItem = null;
            }
            return bReturn;
        }
        #endregion
        #region "Input Validator"

        public enum eCharacterType
        {
            LCaseAlpha = 0,
            UCaseAlpha = 1,
            Numeral = 2,
            SpChar = 3,
            AlphaNumeric = 100,
            AlphaOnly = 101,
            NumericOnly = 102
        }
        /// <summary>
        /// The return value mirrors e.Handled, so true means the key was suppressed.
        /// </summary>
        public static bool IsKeyAllowed(ref KeyPressEventArgs e, eKeypressValidation iKeypressValidation)
        {
            switch(System.Convert.ToInt32(e.KeyChar))
            {
                case 8: //backspace
                case 27: //escape
                // 45 and 46 are the hyphen and full stop characters, allowed in every mode.
                case 45:
                case 46:
                    e.Handled = false;
                    break;
                default:
                    switch(iKeypressValidation)
                    {
                        case eKeypressValidation.Numeric:
                            int nAscii = System.Convert.ToInt32(e.KeyChar);
                            // Codes 48 to 57 are the digits 0 to 9; anything else is suppressed by
                            // setting Handled.
                            if (47 < nAscii && nAscii < 58)
                                e.Handled = false;
                            else
                            {
                                e.Handled = true;
                            }
                            break;
                        case eKeypressValidation.Alphabetical:
                            break;
                        case eKeypressValidation.AlphaNumeric:
                            break;
                   }
                    break;
            }
            return e.Handled;
        }
        /// <summary>
        /// A single kind means at least one such character; the ...Only and AlphaNumeric kinds mean
        /// nothing else.
        /// </summary>
        public static bool CheckValidCharacters(string sTextToValidate, eCharacterType iCharacterType)
        {
            string sPattern = null;
            // Example: abc1 matches LCaseAlpha because one lowercase letter is enough, but fails
            // AlphaOnly because the digit breaks the anchored pattern. SpChar counts any character
            // outside ASCII letters and digits, spaces included.
            switch (iCharacterType)
            {
                case eCharacterType.LCaseAlpha: sPattern = "[a-z]"; break;
                case eCharacterType.UCaseAlpha: sPattern = "[A-Z]"; break;
                case eCharacterType.Numeral: sPattern = "[0-9]"; break;
                case eCharacterType.SpChar: sPattern = "[^A-Za-z0-9]"; break;
                case eCharacterType.AlphaNumeric: sPattern = "^[A-Za-z0-9]+$"; break;
                case eCharacterType.AlphaOnly: sPattern = "^[A-Za-z]+$"; break;
                case eCharacterType.NumericOnly: sPattern = "^[0-9]+$"; break;
            }
            // Null text returns false before the regex runs.
            return sTextToValidate != null && System.Text.RegularExpressions.Regex.IsMatch(sTextToValidate, sPattern);
        }
        #endregion
    }
}
