' Stand-in for sqlformat.exe, the SQL formatter that GUIPopulator.FormatSQL starts: it reformats
' the SQL on the clipboard, one line a main clause, and puts it back on the clipboard.
Imports System.Text.RegularExpressions

Module SqlFormat

    <STAThread>
    Sub Main(ByVal arrArgs As String())
        ' An X11 clipboard holds the text only while its owner runs, so a second copy of the
        ' formatter formats and keeps the text, and this one ends once the text is there, as the
        ' formatter does on Windows.
        If arrArgs.Length = 0 Then
            Dim oHolder As Process = Process.Start(New ProcessStartInfo(Reflection.Assembly.GetEntryAssembly().Location, "hold") With {.UseShellExecute = False, .RedirectStandardOutput = True})
            oHolder.StandardOutput.ReadLine()
            Return
        End If
        Dim sSQL As String = Clipboard.GetText()
        If sSQL.Trim.Length > 0 Then
            sSQL = Regex.Replace(Regex.Replace(sSQL, "\s+", " ").Trim, "\s+(?=\b(FROM|WHERE|INNER JOIN|LEFT JOIN|ORDER BY|GROUP BY|HAVING|UNION)\b)", vbNewLine, RegexOptions.IgnoreCase)
            Clipboard.SetDataObject(sSQL, True)
        End If
        Console.WriteLine("formatted")
        Console.Out.Flush()
        ' The text is kept until another program puts its own on the clipboard, a minute at most.
        Dim dtUntil As DateTime = Now.AddMinutes(1)
        While sSQL.Trim.Length > 0 AndAlso Now < dtUntil AndAlso Clipboard.GetText() = sSQL
            Application.DoEvents()
            Threading.Thread.Sleep(50)
        End While
    End Sub

End Module
