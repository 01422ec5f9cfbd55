using System;
using System.Data;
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
        new DLWriter("Tests").ExecuteTransactSQL("UPDATE SettingsMain SET Value = '" + sValue + "' WHERE Meta = 'ErrorLog' AND ID IN ('FileLog', 'DBLog')", DLWriter.eTransactSQL.Update);
    }

    static void Throw(string sMessage)
    {
        try { throw new InvalidOperationException(sMessage); }
        catch (Exception ex) { BLException.ThrowBLException(ex, "Tests", false); }
    }

    [Fact]
    public void ErrorsAreLoggedAsTheSettingsSay()
    {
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
            SetLogging("True");
        }
        string[] arrFiles = Directory.GetFiles(sLogs, "ErrorLog_*");
        Assert.Single(arrFiles);
        Assert.Contains("Error :: Logged", File.ReadAllText(arrFiles[0]));
        Assert.Equal(iRows + 1, ErrorRows());
    }

    [Fact]
    public void UrlsAreValidatedAndObjectsReleased()
    {
        var oRegex = new BLRegex();
        Assert.True(oRegex.RegexValidator(BLRegex.eFormat.ValidUrl, "https://www.imdb.com/title/tt0068646/"));
        Assert.True(oRegex.RegexValidator(BLRegex.eFormat.ValidUrl, "ftp://files.example.org"));
        Assert.False(oRegex.RegexValidator(BLRegex.eFormat.ValidUrl, "www.imdb.com"));
        Assert.False(oRegex.RegexValidator(BLRegex.eFormat.ValidUrl, ""));
        BLDisposer.ReleaseObject(new object());
        var oDisposer = new BLDisposer(IntPtr.Zero);
        oDisposer.Dispose();
        oDisposer.Dispose();
    }

    [Fact]
    public void RangesComeFromTheSettings()
    {
        var oMain = new BLMain(BLMain.eInitMode.Settings);
        Assert.Equal(new[] { 1900, 2000, 2100 }, new[] { oMain.iMinimumRelYr, oMain.iDefaultRelYr, oMain.iMaximumRelYr });
        Assert.Equal(new[] { 1, 1, 10 }, new[] { oMain.iMinimumDiscs, oMain.iDefaultDiscs, oMain.iMaximumDiscs });
        Assert.Equal(90, oMain.iDefaultRunTime);
    }
}
