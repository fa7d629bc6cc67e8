Imports NPOI.HSSF.UserModel

''' <summary>
''' Exports the clients list to .xls files under the Excel folder of Ui.Folder and imports products
''' from a sheet; workbooks built here use NPOI's HSSF classes, which write the .xls format.
''' </summary>
Public Class ExcelTests
    ''' <summary>An .xls workbook in the temp folder whose sheet "Hoja1" holds these rows (columns A, B).</summary>
    Private Shared Function Workbook(ByVal ParamArray rows()() As String) As String
        ' Rows may differ in length: a row of one string fills only column A. A new GUID in the
        ' name keeps files of different tests apart; the caller deletes the file.
        Dim book As New HSSFWorkbook()
        Dim sheet = book.CreateSheet("Hoja1")
        For r As Integer = 0 To rows.Length - 1
            Dim line = sheet.CreateRow(r)
            For c As Integer = 0 To rows(r).Length - 1
                line.CreateCell(c).SetCellValue(rows(r)(c))
            Next
        Next
        Dim file = IO.Path.Combine(IO.Path.GetTempPath(), "importar" & Guid.NewGuid().ToString("N") & ".xls")
        Using stream As New IO.FileStream(file, IO.FileMode.Create)
            book.Write(stream)
        End Using
        Return file
    End Function

    Private Shared Function Kept() As String()
        Dim folder = IO.Path.Combine(Ui.Folder, "Excel")
        ' An absent folder yields no files, so the before and after lists still compare on the
        ' first export.
        Return If(IO.Directory.Exists(folder), IO.Directory.GetFiles(folder, "*.xls"), New String() {})
    End Function

    <Fact>
    Public Sub ExportOfTwoClientsGivesTheirRowsUnderABoldHeader()
        Ui.Run(Sub()
                   Ui.SignIn()
                   Ui.Exec("INSERT INTO t_clientes VALUES (1, 'Ana Ruiz', 'Calle 1', 'RUAA800101', 'Ana', '5551', 'ana@mail.mx', '01/02/2024'), " &
                           "(2, 'Beto Paz', 'Calle 2', 'PABE800101', 'Beto', '5552', 'beto@mail.mx', '01/02/2024')")
                   Dim before = Kept()
                   clienteslist()
                   exclientes()
                   ' Single fails unless the export added exactly one file.
                   Dim file = Kept().Except(before).Single()
                   Dim sheet As NPOI.SS.UserModel.ISheet
                   Using stream As New IO.FileStream(file, IO.FileMode.Open)
                       sheet = New HSSFWorkbook(stream).GetSheetAt(0)
                   End Using
                   IO.File.Delete(file)
                   ' Joins cells 0 to 6 of a row with "|"; only the last header cell's font is
                   ' checked for bold.
                   Dim text = Function(r As Integer) String.Join("|", Enumerable.Range(0, 7).Select(Function(c) sheet.GetRow(r).GetCell(c).StringCellValue))
                   Assert.Equal("ID|Nombre|Direccion|RFC|Contacto|Telefono|E-mail", text(0))
                   Assert.True(sheet.GetRow(0).GetCell(6).CellStyle.GetFont(sheet.Workbook).IsBold)
                   Assert.Equal("1|Ana Ruiz|Calle 1|RUAA800101|Ana|5551|ana@mail.mx", text(1))
                   Assert.Equal("2|Beto Paz|Calle 2|PABE800101|Beto|5552|beto@mail.mx", text(2))
                   ' No fourth row: the two clients are the only data under the header.
                   Assert.Null(sheet.GetRow(3))
               End Sub)
    End Sub

    ''' <summary>
    ''' With no clients the export shows its message, whose text begins with a space, and writes no
    ''' file.
    ''' </summary>
    <Fact>
    Public Sub EmptyListIsNotExported()
        Ui.Run(Sub()
                   Ui.SignIn()
                   Dim before = Kept()
                   clienteslist()
                   exclientes()
                   Assert.Contains(" No existen Registros a Exportar", Ui.Messages)
                   Assert.Equal(before, Kept())
               End Sub)
    End Sub

    ''' <summary>
    ''' Button1 takes the first sheet row as column titles, so the grid holds the two products plus
    ''' its empty new-row line, three in all. The path is handed to Ui.Answer before each load
    ''' click. Button3 saves, reports, closes the form and gives each new product Categoria,
    ''' Proveedor and Medida 1.
    ''' </summary>
    <Fact>
    Public Sub TwoRowSheetLoadedAndSavedAddsBothProducts()
        Dim file = Workbook({"Codigo", "Descripcion"}, {"M-1", "Martillo"}, {"C-2", "Clavos"})
        Ui.Run(Sub()
                   Ui.SignIn()
                   Dim form = Forms.importarexcel
                   form.Show()
                   form.TextBox1.Text = "Hoja1"
                   Ui.Answer(file)
                   form.Button1.PerformClick()
                   Assert.Equal(3, form.DataGridView1.Rows.Count)
                   form.Button3.PerformClick()
                   Assert.Contains("Proceso Finalizado....", Ui.Messages)
                   Assert.True(form.IsDisposed)
                   Dim added = Ui.Sql("SELECT Codigo, Descripcion, Categoria, Proveedor, Medida FROM t_productos ORDER BY Codigo")
                   Assert.Equal({"C-2|Clavos|1|1|1", "M-1|Martillo|1|1|1"}, added.Rows.Cast(Of DataRow).Select(Function(r) String.Join("|", r.ItemArray)))
               End Sub)
        IO.File.Delete(file)
    End Sub

    <Fact>
    Public Sub ExistingCodeIsCountedNotAddedAndMissingDescriptionIsBlank()
        ' Excel's own loader reads from row 1, with no titles; T-3 has no description.
        Dim file = Workbook({"M-1", "Martillo nuevo"}, {"C-2", "Clavos"}, {"T-3"})
        ' M-1 is already stored, so it is counted in the discard message and keeps its old
        ' description; C-2 is added and T-3 is saved with an empty description.
        Ui.Run(Sub()
                   Ui.SignIn()
                   Ui.Exec("INSERT INTO t_productos (Codigo, Categoria, Descripcion, Proveedor, Medida) VALUES ('M-1', 1, 'Martillo', 1, 1)")
                   Forms.importarexcel.Show()
                   Forms.importarexcel.TextBox1.Text = "Hoja1"
                   Ui.Answer(file)
                   Forms.importarexcel.Button2.PerformClick()
                   Forms.importarexcel.Button3.PerformClick()
                   Assert.Contains("1 Articulos fueron descartados porque su codigo ya existia en la Base de Datos...", Ui.Messages)
                   Dim rows = Ui.Sql("SELECT Codigo, Descripcion FROM t_productos ORDER BY Codigo")
                   Assert.Equal({"C-2|Clavos", "M-1|Martillo", "T-3|"}, rows.Rows.Cast(Of DataRow).Select(Function(r) String.Join("|", r.ItemArray)))
               End Sub)
        IO.File.Delete(file)
    End Sub

    <Fact>
    Public Sub EmptySheetNameIsAskedFor()
        Dim file = Workbook({"Codigo", "Descripcion"}, {"M-1", "Martillo"})
        Ui.Run(Sub()
                   Ui.SignIn()
                   Forms.importarexcel.Show()
                   Ui.Answer(file)
                   Forms.importarexcel.Button1.PerformClick()
                   Assert.Contains("Asignar el Nombre de Libro", Ui.Messages)
                   Assert.Equal(0, Forms.importarexcel.DataGridView1.Columns.Count)
               End Sub)
        IO.File.Delete(file)
    End Sub

    <Fact>
    Public Sub MissingSheetIsReportedByBothLoaders()
        Dim file = Workbook({"Codigo", "Descripcion"}, {"M-1", "Martillo"})
        Ui.Run(Sub()
                   Ui.SignIn()
                   Forms.importarexcel.Show()
                   Forms.importarexcel.TextBox1.Text = "Precios"
                   Ui.Answer(file)
                   Forms.importarexcel.Button1.PerformClick()
                   Assert.Contains(Ui.Messages, Function(m) m.Contains("could not find the object 'Precios$A1:B1000'"))
                   Ui.Answer(file)
                   Forms.importarexcel.Button2.PerformClick()
                   Assert.Contains("La hoja especificada no existe en el archivo seleccionado", Ui.Messages)
                   Assert.Equal(1, Forms.importarexcel.DataGridView1.Rows.Count)
                   Assert.True(Forms.importarexcel.DataGridView1.Enabled)
               End Sub)
        IO.File.Delete(file)
    End Sub
End Class
