/*
 * Reads the settings table once per construction into nine public integer limits (minimum, maximum
 * and default for release year, discs and run time). It also records a title as watched in
 * WatchlistMain, updating a pending entry before falling back to inserting one.
 */
using DataAccessLayer;
using UniversalLayer;
using System;
using System.Data;
using System.Data.SqlClient;
using VB = Microsoft.VisualBasic;

namespace BusinessLogicLayer
{
    /// <summary>
    /// Business entry point of the forms: the ranges of the settings and the watchlist.
    /// </summary>
    public class BLMain
    {
        public enum eInitMode
        {
            Normal,
            Users,
            Settings,
            InitForAdd,
            OpenToReadOnly
        }

        public int iMinimumRelYr, iMaximumRelYr, iDefaultRelYr;
        public int iMinimumDiscs, iMaximumDiscs, iDefaultDiscs;
        public int iMinimumRunTime, iMaximumRunTime, iDefaultRunTime;

        public BLMain(eInitMode iInitMode)
        {
            DataTable dtSettings = null;
            DataTable dtSettingsMain;
            // The one table returned here serves all nine lookups below.
            dtSettingsMain = new DLSettings(ref dtSettings).FetchAllSettings();
            iMinimumRelYr = FetchRange(dtSettingsMain, eRangeMeta.ReleaseYear, eRangeType.Minimum);
            iMaximumRelYr = FetchRange(dtSettingsMain, eRangeMeta.ReleaseYear, eRangeType.Maximum);
            iDefaultRelYr = FetchRange(dtSettingsMain, eRangeMeta.ReleaseYear, eRangeType.Default);
            iMinimumDiscs = FetchRange(dtSettingsMain, eRangeMeta.nDiscs, eRangeType.Minimum);
            iMaximumDiscs = FetchRange(dtSettingsMain, eRangeMeta.nDiscs, eRangeType.Maximum);
            iDefaultDiscs = FetchRange(dtSettingsMain, eRangeMeta.nDiscs, eRangeType.Default);
            iMinimumRunTime = FetchRange(dtSettingsMain, eRangeMeta.RunTime, eRangeType.Minimum);
            iMaximumRunTime = FetchRange(dtSettingsMain, eRangeMeta.RunTime, eRangeType.Maximum);
            iDefaultRunTime = FetchRange(dtSettingsMain, eRangeMeta.RunTime, eRangeType.Default);
        }

        private static int FetchRange(DataTable dtSettingsMain, eRangeMeta iRangeMeta, eRangeType iRangeType)
        {
            // The enum member names are the two keys, so renaming a member of eRangeMeta or
            // eRangeType changes which setting is read. ToInteger throws on text that is not a
            // number, which makes the constructor fail.
            return VB.CompilerServices.Conversions.ToInteger(DLSettings.FetchOneSetting(dtSettingsMain, iRangeMeta.ToString(), iRangeType.ToString(), ""));
        }

        /// <summary>
        /// Records dtWatched as the watched date of the title's pending watchlist entry, or as a new
        /// watched entry when none is pending.
        /// </summary>
        public void WatchlistToday(string sEntertainmentMainPKey, DateTime dtWatched)
        {
            SqlConnection con = null;
            SqlCommand oCommand = null;
            try
            {
                new DLConnector().CreateConnection(ref con, "BLMain", "");
                oCommand = new SqlCommand("UPDATE WatchlistMain SET DateWatched = @DateWatched WHERE EntertainmentMainPKey = @PKey AND DateWatched IS NULL", con);
                oCommand.Parameters.AddWithValue("@DateWatched", dtWatched);
                // A key that is not numeric throws here, before any SQL runs, and the finally
                // block still closes the connection.
                oCommand.Parameters.AddWithValue("@PKey", VB.CompilerServices.Conversions.ToInteger(sEntertainmentMainPKey));
                // The update touches every pending entry of the title. A new row is inserted only
                // when it changed none, for instance when all entries already have a date. That
                // row takes dtWatched as both its added and watched date, reusing the command's
                // two parameters.
                if (oCommand.ExecuteNonQuery() == 0)
                {
                    oCommand.CommandText = "INSERT INTO WatchlistMain(EntertainmentMainPKey, DateAdded, DateWatched) VALUES(@PKey, @DateWatched, @DateWatched)";
                    oCommand.ExecuteNonQuery();
                }
            }
            finally
            {
                if (con != null) con.Close();
                oCommand = null;
                con = null;
            }
        }
    }
}
