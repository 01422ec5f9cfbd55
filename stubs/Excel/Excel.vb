' Stand-in for Microsoft Office Excel's interop assembly: Excel cannot be had here. It holds only
' the members that DataAccessLayer.DLWriter.WriteXLS calls. SaveAs writes the cells it was given to
' the file, a line a row (the header row first), the cells of a row separated by tabs.
Imports System.IO

Public Class Application
    Public ReadOnly Property Workbooks As New Workbooks
    Public Property Visible As Boolean

    Public Property Cells(ByVal iRow As Integer, ByVal iColumn As Integer) As Object
        Get
            Return Workbooks.oActive.ActiveSheet.Cell(iRow, iColumn)
        End Get
        Set(ByVal value As Object)
            Workbooks.oActive.ActiveSheet.Cell(iRow, iColumn) = value
        End Set
    End Property

    Public Sub Quit()
        Workbooks.oActive = Nothing
    End Sub
End Class

Public Class Workbooks
    Friend oActive As Workbook

    Public Function Add() As Workbook
        oActive = New Workbook
        Return oActive
    End Function

    Public Function Open(ByVal sFileName As String) As Workbook
        Dim oBook As New Workbook
        Dim iRow As Integer
        For Each sLine As String In File.ReadAllLines(sFileName)
            iRow += 1
            Dim arrCells As String() = sLine.Split(ControlChars.Tab)
            For iColumn As Integer = 1 To arrCells.Length
                oBook.ActiveSheet.Cell(iRow, iColumn) = arrCells(iColumn - 1)
            Next
        Next
        oActive = oBook
        Return oBook
    End Function
End Class

Public Class Workbook
    Public ReadOnly Property ActiveSheet As New Worksheet

    Public Sub SaveAs(ByVal sFileName As String)
        Dim oWriter As New StringWriter
        For iRow As Integer = 1 To ActiveSheet.iRows
            Dim arrCells(ActiveSheet.iColumns - 1) As String
            For iColumn As Integer = 1 To ActiveSheet.iColumns
                arrCells(iColumn - 1) = Convert.ToString(ActiveSheet.Cell(iRow, iColumn))
            Next
            oWriter.WriteLine(String.Join(ControlChars.Tab, arrCells))
        Next
        File.WriteAllText(sFileName, oWriter.ToString)
    End Sub
End Class

Public Class Worksheet
    Private ReadOnly dicCells As New Dictionary(Of String, Object)
    Friend iRows, iColumns As Integer
    Public Property Name As String
    Public ReadOnly Property Columns As New Range

    Friend Property Cell(ByVal iRow As Integer, ByVal iColumn As Integer) As Object
        Get
            Dim oValue As Object = Nothing
            dicCells.TryGetValue(iRow & "," & iColumn, oValue)
            Return oValue
        End Get
        Set(ByVal value As Object)
            dicCells(iRow & "," & iColumn) = value
            iRows = Math.Max(iRows, iRow)
            iColumns = Math.Max(iColumns, iColumn)
        End Set
    End Property
End Class

Public Class Range
    ' Column widths mean nothing in a text file.
    Public Sub AutoFit()
    End Sub
End Class
