' Stand-in for sqlformat.exe, the SQL formatter that GUIPopulator.FormatSQL starts: it reformats
' the SQL on the clipboard, one line a main clause, and puts it back on the clipboard.
Imports System.Text.RegularExpressions

Module SqlFormat

    <STAThread>
    Sub Main()
        Dim sSQL As String = Clipboard.GetText()
        If sSQL.Trim.Length = 0 Then Return
        sSQL = Regex.Replace(Regex.Replace(sSQL, "\s+", " ").Trim, "\s+(?=\b(FROM|WHERE|INNER JOIN|LEFT JOIN|ORDER BY|GROUP BY|HAVING|UNION)\b)", vbNewLine, RegexOptions.IgnoreCase)
        Clipboard.SetDataObject(sSQL, True)
        ' An X11 clipboard holds the text only while its owner runs, so the formatter stays a while.
        Dim dtUntil As DateTime = Now.AddSeconds(3)
        While Now < dtUntil
            Application.DoEvents()
            Threading.Thread.Sleep(50)
        End While
    End Sub

End Module
