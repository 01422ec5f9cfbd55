/*
 * Pins down the exact results of the ULConverter, ULDataHandler and ULMain helpers, passing ref
 * arguments where the callers do, so a change to their quoting, matching or key rules shows up
 * here.
 */
using System.Data;
using System.Windows.Forms;
using Microsoft.VisualBasic;
using UniversalLayer;
using Xunit;

// J15 UniversalLayer, called as its callers do.
public class UniversalLayerTests
{
    [Fact]
    public void CleanAndRestoreRoundTrip()
    {
        string sSQL = "O'Neil";
        // A single quote comes back doubled for a SQL literal and RestoreSQL turns it back; the
        // XML pair does the same with the three entity escapes.
        Assert.Equal("O''Neil", ULConverter.CleanSQL(ref sSQL));
        Assert.Equal("O'Neil", ULConverter.RestoreSQL(ref sSQL));
        string sXML = "a & <b>";
        Assert.Equal("a &amp; &lt;b&gt;", ULConverter.CleanXML(ref sXML));
        Assert.Equal("a & <b>", ULConverter.RestoreXML(ref sXML));
    }

    [Fact]
    public void YesNoConversionsKeepTheStyle()
    {
        Assert.True(ULConverter.ConvertStringToBool("yes"));
        Assert.False(ULConverter.ConvertStringToBool("maybe"));
        string sYes = "Yes", sChr = "Y";
        // The answer keeps the form of the input: the word Yes gives No and the letter Y gives N.
        Assert.Equal("No", ULConverter.ToggleBoolText(ref sYes));
        Assert.Equal("N", ULConverter.ToggleBoolText(ref sChr));
    }

    [Fact]
    public void ListsAndTableCopies()
    {
        string sList = "", sItem = " a ", sNext = "b";
        ULDataHandler.AddItemsToList(ref sList, ref sItem);
        ULDataHandler.AddItemsToList(ref sList, ref sNext);
        // Items are trimmed, single-quoted and joined with commas, so ' a ' then 'b' give 'a','b'.
        Assert.Equal("'a','b'", sList);

        var dtSource = new DataTable();
        dtSource.Columns.Add("Meta"); dtSource.Columns.Add("Value");
        dtSource.Rows.Add("Fields", "1"); dtSource.Rows.Add("Poster", "2");
        DataTable dtTarget = null;
        // The target starts null and comes back holding only the rows that pass the filter and
        // only the named column.
        ULDataHandler.CopyDataTable(dtSource, ref dtTarget, "Meta = 'Poster'", "Value");
        Assert.Single(dtTarget.Rows);
        Assert.Equal("2", dtTarget.Rows[0]["Value"]);
        Assert.Single(dtTarget.Columns);
    }

    [Fact]
    public void InArrayComparesAsAsked()
    {
        // The comma-separated overload matches without regard to case; the array overload needs
        // exact case.
        Assert.True(ULMain.InArray("Title,Director", "director"));
        Assert.False(ULMain.InArray(new[] { "Title", "Director" }, "director"));
        Assert.True(ULMain.InArray(new[] { "Title", "Director" }, "Director"));
    }

    [Fact]
    public void NumericKeysOnly()
    {
        var e = new KeyPressEventArgs('a');
        // True means the key is refused: under Numeric a letter or symbol gives true, while a
        // digit or backspace gives false.
        Assert.True(ULMain.IsKeyAllowed(ref e, eKeypressValidation.Numeric));
        e = new KeyPressEventArgs('7');
        Assert.False(ULMain.IsKeyAllowed(ref e, eKeypressValidation.Numeric));
        e = new KeyPressEventArgs('#');
        Assert.True(ULMain.IsKeyAllowed(ref e, eKeypressValidation.Numeric));
        e = new KeyPressEventArgs('\b');
        Assert.False(ULMain.IsKeyAllowed(ref e, eKeypressValidation.Numeric));
        e = new KeyPressEventArgs('a');
        Assert.False(ULMain.IsKeyAllowed(ref e, eKeypressValidation.AlphaNumeric));
    }

    [Fact]
    public void CheckValidCharactersForEachKind()
    {
        // AlphaOnly needs every character to be a letter, while the other kinds pass when at least
        // one character of that kind is present, as 'ABc' for LCaseAlpha shows.
        Assert.True(ULMain.CheckValidCharacters("Jane", ULMain.eCharacterType.AlphaOnly));
        Assert.False(ULMain.CheckValidCharacters("Jane2", ULMain.eCharacterType.AlphaOnly));
        Assert.True(ULMain.CheckValidCharacters("ABc", ULMain.eCharacterType.LCaseAlpha));
        Assert.False(ULMain.CheckValidCharacters("ABC", ULMain.eCharacterType.LCaseAlpha));
        Assert.False(ULMain.CheckValidCharacters("abc", ULMain.eCharacterType.UCaseAlpha));
        Assert.True(ULMain.CheckValidCharacters("ab1", ULMain.eCharacterType.Numeral));
        Assert.True(ULMain.CheckValidCharacters("ab#", ULMain.eCharacterType.SpChar));
        Assert.False(ULMain.CheckValidCharacters("ab1", ULMain.eCharacterType.SpChar));
    }
}
