/*
 * Records an exception passed in by a caller, then logs it to a file, to the database and to an
 * on-screen viewer, each switched on by settings loaded through the data layer. ThrowBLException
 * is the only public entry point, and it records the exception rather than rethrowing it. It fills
 * the static fields with the exception, the caller's name, where the exception came from and the
 * caller's file and line. The three private methods read those fields, so they work only after
 * ThrowBLException has set them.
 */
using DataAccessLayer;
using UniversalLayer;
using System;
using System.Data;
using System.IO;
using System.Text;
using VB = Microsoft.VisualBasic;

namespace BusinessLogicLayer
{
    public sealed class BLException : Exception
    {
        /// <summary>
        /// Static state shared between ThrowBLException and the logging methods; each call
        /// overwrites all of it.
        /// </summary>
        private static Exception oException;
        private static string sExceptionSource;
        private static string sInitiatorMethod;
        private static string sFileDetails;
        private static string sNotesComments;
        private static bool bDisplayErrorMessage;
        private static DataTable dtSettingsMain;

        /// <summary>
        /// Whatever is passed as sInitiatorMethodName is replaced from the stack frame, and
        /// bDisplayError controls both the notes prompt and the viewer.
        /// </summary>
        public static void ThrowBLException(Exception ex, string sInitiatorMethodName, bool bDisplayError = true)
        {
            DLSettings oSettings = null;
            System.Diagnostics.StackFrame oStackFrame = null;

            try
            {
                //Determine the original caller of the method
                oStackFrame = new System.Diagnostics.StackFrame(1, true);
                // The passed-in name is always replaced by the name taken from the stack frame.
                // Constructors report as ".ctor"; they are renamed to "New", so "Ns.Form1..ctor"
                // becomes "Ns.Form1.New".
                sInitiatorMethodName = string.Concat(oStackFrame.GetMethod().ReflectedType.FullName, ".", VB.Strings.Replace(oStackFrame.GetMethod().Name, ".ctor", "New"));
                sFileDetails = string.Concat("File: ", oStackFrame.GetFileName(), "\r\nLine: ", oStackFrame.GetFileLineNumber().ToString());
            }
            finally
            {
                oStackFrame = null;
            }

            oException = ex;
            sInitiatorMethod = sInitiatorMethodName;
            // This is where ex was raised, which can differ from the initiator, the method that
            // called ThrowBLException.
            sExceptionSource = string.Concat(ex.TargetSite.ReflectedType.FullName, ".", ex.TargetSite.Name);
            bDisplayErrorMessage = bDisplayError;

            DataTable dtSettings = null;

            try
            {
                // dtSettings goes in by ref as null; the full settings table is then fetched into
                // dtSettingsMain, which the three checks below read.
                oSettings = new DLSettings(ref dtSettings);
                dtSettingsMain = oSettings.FetchAllSettings();
            }
            finally
            {
                oSettings = null;
            }

            // Notes are only asked for when a display was requested; otherwise none are logged.
            sNotesComments = null;
            if (bDisplayErrorMessage)
                sNotesComments = VB.Interaction.InputBox("Please input your Notes and Comments..\r\n(1000 characters allowed)", "Notes and Comments", sInitiatorMethod);

            // Each flag is read from the "ErrorLog" section and converted with Visual Basic rules;
            // file and database logging run whatever bDisplayError is.
            if (VB.CompilerServices.Conversions.ToBoolean(DLSettings.FetchOneSetting(dtSettingsMain, "ErrorLog", "FileLog")))
                LogToFile();

            if (VB.CompilerServices.Conversions.ToBoolean(DLSettings.FetchOneSetting(dtSettingsMain, "ErrorLog", "DBLog")))
                LogToDB();

            // The non-short-circuit & evaluates both sides, and the viewer opens only when the
            // setting and bDisplayError are both true.
            if (VB.CompilerServices.Conversions.ToBoolean(DLSettings.FetchOneSetting(dtSettingsMain, "ErrorLog", "Display")) & bDisplayErrorMessage)
                DisplayErrorMessage();
        }

        /// <summary>
        /// Shows the program's error viewer, made from its type name since this layer cannot
        /// reference the program.
        /// </summary>
        private static void DisplayErrorMessage()
        {
            System.Windows.Forms.Form oViewer = null;
            try
            {
                // The type is found by its assembly-qualified name; throwOnError true makes a
                // missing type throw rather than return null, and its constructor must take these
                // four arguments in this order.
                oViewer = (System.Windows.Forms.Form)Activator.CreateInstance(Type.GetType("EntertainmentManager.frmErrorViewer, EntertainmentManager", true), oException, sInitiatorMethod, sExceptionSource, sFileDetails);
                oViewer.ShowDialog();
            }
            finally
            {
                // A form shown with ShowDialog is not disposed when it closes, so it is disposed
                // here.
                if (oViewer != null) oViewer.Dispose();
                oViewer = null;
            }
        }

        private static void LogToDB()
        {
            DLWriter oWriter = null;

            try
            {
                // Notes are null here whenever no display was requested, because the prompt was
                // skipped.
                oWriter = new DLWriter("BLMain");
                oWriter.LogErrorToDB(oException, sInitiatorMethod, sExceptionSource, sNotesComments);
            }
            finally
            {
                oWriter = null;
            }
        }

        private static void LogToFile()
        {
            var oFileLog = new VB.Logging.FileLogTraceListener();
            string sLogFileName, sPath;
            string sAppPath = System.Windows.Forms.Application.StartupPath;

            System.Text.StringBuilder oSB;
            DateTime dtLog = DateTime.Now;
            StreamWriter oStreamWriter;

            try
            {
                //Set properties for file based logging of Application component
                sPath = Path.Combine(sAppPath, "Logs", VB.Strings.Format(dtLog, "yyyy-MM-dd"));

                sLogFileName = "ErrorLog_" + VB.Strings.Format(dtLog, "HHmmss");
                oFileLog.Append = true;
                oFileLog.Location = VB.Logging.LogFileLocation.Custom;
                oFileLog.CustomLocation = sPath;
                oFileLog.BaseFileName = sLogFileName;

                // Gives the full path that the listener builds from the location and base name;
                // reading it opens the listener's file, which is closed again at once.
                sLogFileName = oFileLog.FullLogFileName;
                oFileLog.Close();

                // The folder and an empty file are created when missing, so the writer below
                // always has an existing file to append to.
                if (ULMain.IsDirectoryExists(sPath, false) == false)
                    System.IO.Directory.CreateDirectory(sPath);

                if (ULMain.IsFileExists(sLogFileName) == false)
                    System.IO.File.Create(sLogFileName).Dispose();

                if (ULMain.IsFileExists(sLogFileName))
                {
                    oSB = new StringBuilder();
                    // Opens in append mode with the system default encoding.
                    oStreamWriter = new StreamWriter(sLogFileName, true, System.Text.Encoding.Default);

                    oSB.AppendLine("Error :: " + oException.Message);
                    oSB.AppendLine("Initiator Method :: " + sInitiatorMethod);
                    oSB.AppendLine("Error Source :: " + sExceptionSource);
                    // An empty format string gives the general date and time format.
                    oSB.AppendLine("Log time :: " + VB.Strings.Format(VB.DateAndTime.Now, "")).AppendLine();
                    oSB.AppendLine(oException.StackTrace);
                    // A separator line and a blank line keep appended entries apart.
                    oSB.AppendLine("=-=-=-=-=-=-=-=-=-=-=-=-=-=-=-=-=-=-=-=-=-=-=-=-=-=-=-=-=-=-=").AppendLine();

                    oStreamWriter.WriteLine(oSB.ToString());
                    oStreamWriter.Flush();
                    oStreamWriter.Close();

                }

            }
            finally
            {
                // Only the method's own locals are cleared; the static fields keep their values.
                sAppPath = null;
                dtLog = default;
                sPath = null;
                sLogFileName = null;
                oFileLog = null;
                oSB = null;
                oStreamWriter = null;
            }
        }

    }
}
