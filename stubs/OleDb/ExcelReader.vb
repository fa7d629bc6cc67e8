' STAND-IN, part of the Jet stand-in (OleDb.vb): Jet's Excel reader. A connection whose Extended
' Properties name Excel has an .xls workbook as its Data Source, read through NPOI. A select from
' [Sheet$A1:B1000] reads that sheet and range ([Sheet$] reads the sheet's used cells). As Jet does by
' default (HDR=Yes), the range's first row gives the column names (a blank title becomes F1, F2, ...),
' rows run to the last one with a value in the range, and empty cells are DBNull. A column whose
' values are all numbers is Double; any other column is text.
Imports System.Text.RegularExpressions
Imports NPOI.SS.UserModel
Imports NPOI.SS.Util

Namespace Global.System.Data.OleDb

    Friend Module ExcelReader

        Friend Function IsExcel(ByVal connection As OleDbConnection) As Boolean
            Return connection.Part("Extended Properties").IndexOf("Excel", StringComparison.OrdinalIgnoreCase) >= 0
        End Function

        Friend Function Fill(ByVal command As OleDbCommand, ByVal dataSet As DataSet) As Integer
            If Not dataSet.Tables.Contains("Table") Then dataSet.Tables.Add("Table")
            Return Fill(command, dataSet.Tables("Table"))
        End Function

        Friend Function Fill(ByVal command As OleDbCommand, ByVal table As DataTable) As Integer
            Dim source As Match = Regex.Match(command.CommandText, "\bfrom\s*\[([^\]]*)\$([^\]]*)\]", RegexOptions.IgnoreCase)
            If Not source.Success Then Throw New InvalidOperationException("Syntax error in FROM clause.")
            Dim book As IWorkbook
            Using file As New IO.FileStream(command.Connection.FilePath, IO.FileMode.Open, IO.FileAccess.Read, IO.FileShare.ReadWrite)
                book = WorkbookFactory.Create(file)
            End Using
            Dim sheet As ISheet = book.GetSheet(source.Groups(1).Value)
            If sheet Is Nothing Then
                Throw New InvalidOperationException("The Microsoft Jet database engine could not find the object '" & source.Groups(1).Value & "$" & source.Groups(2).Value &
                                                    "'.  Make sure the object exists and that you spell its name and the path name correctly.")
            End If
            Dim area As CellRangeAddress
            If source.Groups(2).Value = "" Then
                Dim width As Integer = 1
                For r As Integer = sheet.FirstRowNum To sheet.LastRowNum
                    If sheet.GetRow(r) IsNot Nothing Then width = Math.Max(width, sheet.GetRow(r).LastCellNum)
                Next
                area = New CellRangeAddress(sheet.FirstRowNum, sheet.LastRowNum, 0, width - 1)
            Else
                area = CellRangeAddress.ValueOf(source.Groups(2).Value)
            End If

            ' The cells' values, row by row, with Nothing for an empty cell.
            Dim grid As New List(Of Object())
            Dim format As New DataFormatter()
            Dim formulas As IFormulaEvaluator = book.GetCreationHelper().CreateFormulaEvaluator()
            Dim last As Integer = -1
            For r As Integer = area.FirstRow To Math.Min(area.LastRow, sheet.LastRowNum)
                Dim values(area.LastColumn - area.FirstColumn) As Object
                Dim line As IRow = sheet.GetRow(r)
                For c As Integer = area.FirstColumn To area.LastColumn
                    Dim cell As ICell = If(line Is Nothing, Nothing, line.GetCell(c))
                    If cell IsNot Nothing Then
                        Dim kind As CellType = If(cell.CellType = CellType.Formula, cell.CachedFormulaResultType, cell.CellType)
                        If kind = CellType.Numeric AndAlso Not DateUtil.IsCellDateFormatted(cell) Then
                            values(c - area.FirstColumn) = cell.NumericCellValue
                        ElseIf kind <> CellType.Blank AndAlso kind <> CellType.Error Then
                            Dim text As String = format.FormatCellValue(cell, formulas)
                            If text <> "" Then values(c - area.FirstColumn) = text
                        End If
                    End If
                    If values(c - area.FirstColumn) IsNot Nothing Then last = grid.Count
                Next
                grid.Add(values)
            Next
            If grid.Count = 0 Then grid.Add(New Object(area.LastColumn - area.FirstColumn) {})

            ' Column names from the first row, types from the rows below it.
            Dim names(area.LastColumn - area.FirstColumn) As String
            For c As Integer = 0 To names.Length - 1
                names(c) = If(grid(0)(c) Is Nothing, "", CStr(grid(0)(c)))
                If names(c) = "" OrElse Array.IndexOf(names, names(c)) < c Then names(c) = "F" & (c + 1)
                If Not table.Columns.Contains(names(c)) Then
                    Dim numbers As Boolean = True
                    For r As Integer = 1 To last
                        If grid(r)(c) IsNot Nothing AndAlso TypeOf grid(r)(c) IsNot Double Then numbers = False
                    Next
                    table.Columns.Add(names(c), If(numbers, GetType(Double), GetType(String)))
                End If
            Next
            For r As Integer = 1 To last
                Dim row As DataRow = table.NewRow()
                For c As Integer = 0 To names.Length - 1
                    If grid(r)(c) IsNot Nothing Then row(names(c)) = grid(r)(c)
                Next
                table.Rows.Add(row)
            Next
            table.AcceptChanges()
            Return Math.Max(last, 0)
        End Function

    End Module

End Namespace
