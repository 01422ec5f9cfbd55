/*
 * Checks that BLException.ThrowBLException writes neither a log file nor an ErrorLogMain row while
 * the FileLog and DBLog settings are False, and writes one of each once they are True.
 */
using System;
using System.Data;
using System.Data.SqlClient;
using System.IO;
using BusinessLogicLayer;
using DataAccessLayer;
using Xunit;

// J14 error logging and the business layer's own rules.
public class BusinessLogicLayerTests
{
    static int ErrorRows() => Convert.ToInt32(new DLReader("Tests").ExecuteSQL("SELECT COUNT(*) AS N FROM ErrorLogMain")["N"]);

    static void SetLogging(string sValue)
    {
        SqlConnection con = null;
        new DLConnector().CreateConnection(ref con, "Tests", "");
        using (con)
        {
            var cmd = new SqlCommand("UPDATE SettingsMain SET Value = @Value WHERE Meta = 'ErrorLog' AND ID IN ('FileLog', 'DBLog')", con);
            cmd.Parameters.AddWithValue("@Value", sValue);
            cmd.ExecuteNonQuery();
        }
    }

    static void Throw(string sMessage)
    {
        try { throw new InvalidOperationException(sMessage); }
        catch (Exception ex) { BLException.ThrowBLException(ex, "Tests", false); }
    }

    [Fact]
    public void ErrorsAreLoggedAsTheSettingsSay()
    {
        // Today's log folder is cleared first, so a file found at the end can only come from this
        // run.
        string sLogs = Path.Combine(System.Windows.Forms.Application.StartupPath, "Logs", DateTime.Now.ToString("yyyy-MM-dd"));
        if (Directory.Exists(sLogs)) Directory.Delete(sLogs, true);
        int iRows = ErrorRows();
        try
        {
            SetLogging("False");
            Throw("Not logged");
            Assert.False(Directory.Exists(sLogs));
            Assert.Equal(iRows, ErrorRows());
            SetLogging("True");
            Throw("Logged");
        }
        finally
        {
            // Runs even when an assertion fails, so other tests do not inherit logging switched
            // off.
            SetLogging("True");
        }
        string[] arrFiles = Directory.GetFiles(sLogs, "ErrorLog_*");
        // There must be exactly one file, holding the second message, because the first call must
        // have logged nothing.
        Assert.Single(arrFiles);
        Assert.Contains("Error :: Logged", File.ReadAllText(arrFiles[0]));
        Assert.Equal(iRows + 1, ErrorRows());
    }
}
