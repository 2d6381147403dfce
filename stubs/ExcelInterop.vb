' Stand-in for Microsoft Office's Excel interop types, which need Excel and COM (neither is here).
' Only the members excelimport calls; the workbook is really read, by the ExcelDataReader package.
Imports System.IO
Imports System.Text.RegularExpressions
Imports ExcelDataReader

Namespace Global.Microsoft.Office.Interop.Excel

    Public Class Application
        Public Property Visible As Boolean
        Public ReadOnly Property Workbooks As New Workbooks

        Public Sub Quit()
        End Sub
    End Class

    Public Class Workbooks
        ''' <summary>Reads every sheet of an .xlsx or .xls file; an unreadable file throws.</summary>
        Public Function Open(ByVal Filename As String) As Workbook
            Dim book As New Workbook
            Using stream As FileStream = File.OpenRead(Filename), reader As IExcelDataReader = ExcelReaderFactory.CreateReader(stream)
                Do
                    Dim sheet As New Worksheet
                    Do While reader.Read()
                        Dim row(reader.FieldCount - 1) As Object
                        For i As Integer = 0 To reader.FieldCount - 1
                            row(i) = reader.GetValue(i)
                        Next
                        sheet.Rows.Add(row)
                    Loop
                    book.Worksheets.Add(reader.Name, sheet)
                Loop While reader.NextResult()
            End Using
            Return book
        End Function
    End Class

    Public Class Workbook
        Public ReadOnly Property Worksheets As New Sheets

        Public Sub Close()
        End Sub
    End Class

    Public Class Sheets
        Private ReadOnly byName As New Dictionary(Of String, Worksheet)(StringComparer.OrdinalIgnoreCase)

        Friend Sub Add(ByVal name As String, ByVal sheet As Worksheet)
            byName(name) = sheet
        End Sub

        ''' <summary>The sheet with this tab name; an unknown name throws, as in Excel.</summary>
        Public Function Item(ByVal Index As Object) As Object
            Return byName(CStr(Index))
        End Function
    End Class

    Public Class Worksheet
        Friend ReadOnly Rows As New List(Of Object())

        ''' <summary>One cell by its A1 address (e.g. "B4", rows from 1, columns A to XFD); any other reference throws.</summary>
        Public Function Range(ByVal Cell1 As Object) As Range
            Dim address As Match = Regex.Match(CStr(Cell1).Trim(), "^\$?([A-Za-z]{1,3})\$?([0-9]+)$")
            Dim column As Integer = 0
            For Each letter As Char In address.Groups(1).Value.ToUpperInvariant()
                column = column * 26 + (AscW(letter) - AscW("A"c) + 1)
            Next
            If Not address.Success OrElse column > 16384 OrElse CLng(address.Groups(2).Value) < 1 Then Throw New ArgumentException("Invalid cell reference: " & CStr(Cell1))
            Dim rowIndex As Integer = CInt(address.Groups(2).Value) - 1
            Dim cellValue As Object = Nothing
            If rowIndex >= 0 AndAlso rowIndex < Rows.Count AndAlso column - 1 < Rows(rowIndex).Length Then
                cellValue = Rows(rowIndex)(column - 1)
            End If
            Return New Range(cellValue)
        End Function
    End Class

    Public Class Range
        Public ReadOnly Property Value As Object

        Friend Sub New(ByVal cellValue As Object)
            Value = cellValue
        End Sub
    End Class

End Namespace
