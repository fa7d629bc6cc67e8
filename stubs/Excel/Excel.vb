' STAND-IN for Microsoft Excel's automation objects (Microsoft.Office.Interop.Excel). Excel is a
' host program that cannot be had here, so this plain stand-in lets src/MODexcel.vb run: it has only
' the members that module calls, and its workbooks are real .xls files, read and written through
' NPOI. Excel would keep a workbook the program built and showed on screen open for the user; here,
' a workbook made by Workbooks.Add that is still open and unsaved when a visible Application quits
' is written as <StartupPath>/Excel/LibroN.xls (the first free N), so the user has it.
' No type here may be named Windows or OLEDBConnection: MODexcel imports this namespace.
Imports System.IO
Imports System.Runtime.InteropServices
Imports NPOI.HSSF.UserModel
Imports NPOI.SS.UserModel
Imports NPOI.SS.Util

Namespace Global.Microsoft.Office.Interop.Excel

    Public Enum XlVAlign
        xlVAlignCenter = -4108
    End Enum

    ''' <summary>Excel itself. CreateObject("Excel.Application") finds it by its ProgId.</summary>
    <ProgId("Excel.Application")>
    Public Class Application
        Public Property Visible As Boolean
        Public Property UserControl As Boolean
        Public ReadOnly Property Workbooks As New Workbooks

        Public Sub Quit()
            For Each book As Workbook In Workbooks.Books.ToArray()
                If Visible AndAlso book.Source Is Nothing Then book.Keep()
                book.Close()
            Next
        End Sub
    End Class

    Public Class Workbooks
        Friend ReadOnly Books As New List(Of Workbook)

        ''' <summary>A new workbook with one empty sheet, as Excel makes it.</summary>
        Public Function Add() As Workbook
            Dim book As New HSSFWorkbook()
            book.CreateSheet("Hoja1")
            Return Track(New Workbook(Me, book, Nothing))
        End Function

        Public Function Open(ByVal Filename As String) As Workbook
            Using stream As New FileStream(Filename, FileMode.Open, FileAccess.Read, FileShare.ReadWrite)
                Return Track(New Workbook(Me, WorkbookFactory.Create(stream), Filename))
            End Using
        End Function

        Private Function Track(ByVal book As Workbook) As Workbook
            Books.Add(book)
            Return book
        End Function
    End Class

    Public Class Workbook
        Friend ReadOnly Book As IWorkbook
        ''' <summary>The file the workbook came from; Nothing for one made by Add and never saved.</summary>
        Friend ReadOnly Source As String
        Private ReadOnly Owner As Workbooks
        Private ReadOnly Styles As New Dictionary(Of String, ICellStyle)

        Friend Sub New(ByVal owner As Workbooks, ByVal book As IWorkbook, ByVal source As String)
            Me.Owner = owner
            Me.Book = book
            Me.Source = source
        End Sub

        Public ReadOnly Property ActiveSheet As Object
            Get
                Return New Worksheet(Me, Book.GetSheetAt(Book.ActiveSheetIndex))
            End Get
        End Property

        ''' <summary>The sheet of that name; an unknown name fails as Excel's Sheets.Item does.</summary>
        Public ReadOnly Property Sheets(ByVal Index As Object) As Object
            Get
                Dim sheet As ISheet = Book.GetSheet(CStr(Index))
                If sheet Is Nothing Then Throw New COMException("Invalid index. (Exception from HRESULT: 0x8002000B (DISP_E_BADINDEX))", &H8002000B)
                Return New Worksheet(Me, sheet)
            End Get
        End Property

        Public Sub Close()
            Owner.Books.Remove(Me)
            Book.Close()
        End Sub

        ''' <summary>A cell style with these two settings, made once per workbook (.xls holds few styles).</summary>
        Friend Function Style(ByVal bold As Boolean, ByVal center As Boolean) As ICellStyle
            Dim key As String = bold & "/" & center
            If Not Styles.ContainsKey(key) Then
                Dim font As IFont = Book.CreateFont()
                font.IsBold = bold
                Dim made As ICellStyle = Book.CreateCellStyle()
                made.SetFont(font)
                If center Then made.VerticalAlignment = VerticalAlignment.Center
                Styles(key) = made
            End If
            Return Styles(key)
        End Function

        ''' <summary>Writes the workbook beside the program as the next free Excel\LibroN.xls.</summary>
        Friend Sub Keep()
            Dim folder As String = Path.Combine(Global.System.Windows.Forms.Application.StartupPath, "Excel")
            Directory.CreateDirectory(folder)
            Dim n As Integer = 1
            Do While File.Exists(Path.Combine(folder, "Libro" & n & ".xls"))
                n += 1
            Loop
            Using stream As New FileStream(Path.Combine(folder, "Libro" & n & ".xls"), FileMode.CreateNew)
                Book.Write(stream)
            End Using
        End Sub
    End Class

    Public Class Worksheet
        Friend ReadOnly Book As Workbook
        Friend ReadOnly Sheet As ISheet

        Friend Sub New(ByVal book As Workbook, ByVal sheet As ISheet)
            Me.Book = book
            Me.Sheet = sheet
        End Sub

        ''' <summary>One cell; rows and columns count from 1.</summary>
        Public ReadOnly Property Cells(ByVal RowIndex As Integer, ByVal ColumnIndex As Integer) As Global.Microsoft.Office.Interop.Excel.Range
            Get
                Return New Global.Microsoft.Office.Interop.Excel.Range(Me, New CellRangeAddress(RowIndex - 1, RowIndex - 1, ColumnIndex - 1, ColumnIndex - 1))
            End Get
        End Property

        ''' <summary>Range("A1") or Range("A2", "G5"): the block spanning both references.</summary>
        Public ReadOnly Property Range(ByVal Cell1 As String, Optional ByVal Cell2 As String = Nothing) As Global.Microsoft.Office.Interop.Excel.Range
            Get
                Dim area As CellRangeAddress = CellRangeAddress.ValueOf(Cell1)
                If Cell2 IsNot Nothing Then
                    Dim other As CellRangeAddress = CellRangeAddress.ValueOf(Cell2)
                    area = New CellRangeAddress(Math.Min(area.FirstRow, other.FirstRow), Math.Max(area.LastRow, other.LastRow),
                                                Math.Min(area.FirstColumn, other.FirstColumn), Math.Max(area.LastColumn, other.LastColumn))
                End If
                Return New Global.Microsoft.Office.Interop.Excel.Range(Me, area)
            End Get
        End Property
    End Class

    Public Class Range
        Private ReadOnly Owner As Worksheet
        Private ReadOnly Area As CellRangeAddress

        Friend Sub New(ByVal owner As Worksheet, ByVal area As CellRangeAddress)
            Me.Owner = owner
            Me.Area = area
        End Sub

        ''' <summary>The cell at a sheet position (0-based), made if it is not there yet.</summary>
        Private Function CellAt(ByVal row As Integer, ByVal column As Integer) As ICell
            Dim line As IRow = If(Owner.Sheet.GetRow(row), Owner.Sheet.CreateRow(row))
            Return If(line.GetCell(column), line.CreateCell(column))
        End Function

        ''' <summary>
        ''' Get: the value of the top-left cell (Double, String, Boolean, or Nothing when empty).
        ''' Set: a single value goes into every cell; a 2-D array fills the range from its first
        ''' element, and only the part of the array that fits the range is written.
        ''' </summary>
        Public Property Value As Object
            Get
                Dim line As IRow = Owner.Sheet.GetRow(Area.FirstRow)
                Dim cell As ICell = If(line Is Nothing, Nothing, line.GetCell(Area.FirstColumn))
                If cell Is Nothing Then Return Nothing
                Dim kind As CellType = If(cell.CellType = CellType.Formula, cell.CachedFormulaResultType, cell.CellType)
                Select Case kind
                    Case CellType.Numeric
                        Return cell.NumericCellValue
                    Case CellType.String
                        Return cell.StringCellValue
                    Case CellType.Boolean
                        Return cell.BooleanCellValue
                    Case Else
                        Return Nothing
                End Select
            End Get
            Set(ByVal value As Object)
                Dim values As Array = TryCast(value, Array)
                For r As Integer = Area.FirstRow To Area.LastRow
                    For c As Integer = Area.FirstColumn To Area.LastColumn
                        If values Is Nothing Then
                            Put(CellAt(r, c), value)
                        Else
                            Dim i As Integer = values.GetLowerBound(0) + r - Area.FirstRow
                            Dim j As Integer = values.GetLowerBound(1) + c - Area.FirstColumn
                            If i <= values.GetUpperBound(0) AndAlso j <= values.GetUpperBound(1) Then Put(CellAt(r, c), values.GetValue(i, j))
                        End If
                    Next
                Next
            End Set
        End Property

        Private Shared Sub Put(ByVal cell As ICell, ByVal value As Object)
            If value Is Nothing OrElse CStr(value) = "" Then
                cell.SetBlank()
            Else
                cell.SetCellValue(CStr(value))
            End If
        End Sub

        Public ReadOnly Property Font As Font
            Get
                Return New Font(Me)
            End Get
        End Property

        Public WriteOnly Property VerticalAlignment As XlVAlign
            Set(ByVal value As XlVAlign)
                Restyle(Nothing, value = XlVAlign.xlVAlignCenter)
            End Set
        End Property

        ''' <summary>Gives every cell of the range a style with the given settings, keeping the other one.</summary>
        Friend Sub Restyle(ByVal bold As Boolean?, ByVal center As Boolean?)
            For r As Integer = Area.FirstRow To Area.LastRow
                For c As Integer = Area.FirstColumn To Area.LastColumn
                    Dim cell As ICell = CellAt(r, c)
                    Dim now As ICellStyle = cell.CellStyle
                    cell.CellStyle = Owner.Book.Style(If(bold, now.GetFont(Owner.Book.Book).IsBold),
                                                      If(center, now.VerticalAlignment = NPOI.SS.UserModel.VerticalAlignment.Center))
                Next
            Next
        End Sub

        Public ReadOnly Property EntireColumn As Range
            Get
                Return New Range(Owner, New CellRangeAddress(0, Owner.Sheet.Workbook.SpreadsheetVersion.LastRowIndex, Area.FirstColumn, Area.LastColumn))
            End Get
        End Property

        ''' <summary>Sizes each column of the range to its widest cell.</summary>
        Public Sub AutoFit()
            For c As Integer = Area.FirstColumn To Area.LastColumn
                Owner.Sheet.AutoSizeColumn(c)
            Next
        End Sub
    End Class

    Public Class Font
        Private ReadOnly Owner As Range

        Friend Sub New(ByVal owner As Range)
            Me.Owner = owner
        End Sub

        Public WriteOnly Property Bold As Boolean
            Set(ByVal value As Boolean)
                Owner.Restyle(value, Nothing)
            End Set
        End Property
    End Class

End Namespace
