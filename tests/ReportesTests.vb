''' <summary>
''' Exercises report and label printing through the program's forms and routines. Before each test,
''' ReportFiles copies the DATAREPORTS.xsd schema and the REPMOD templates from the test output
''' folder into Ui.Folder. Each test seeds rows, clicks buttons and reads results back in two ways:
''' from windows found by their exact caption with Window, or from the text file that Printed
''' returns for a printer name.
''' </summary>
Public Class ReportesTests

    ''' <summary>Puts the shipped schema and templates beside the program, as the build does for the exe.</summary>
    Private Shared Sub ReportFiles()
        ' Copying with overwrite set restores a template that an earlier test deleted, and
        ' replaces stale copies instead of failing on files that already exist.
        Dim built = AppDomain.CurrentDomain.BaseDirectory
        IO.File.Copy(IO.Path.Combine(built, "DATAREPORTS.xsd"), IO.Path.Combine(Ui.Folder, "DATAREPORTS.xsd"), True)
        Dim folder = IO.Path.Combine(Ui.Folder, "Reportes", "REPMOD")
        IO.Directory.CreateDirectory(folder)
        For Each f In IO.Directory.GetFiles(IO.Path.Combine(built, "Reportes", "REPMOD"))
            IO.File.Copy(f, IO.Path.Combine(folder, IO.Path.GetFileName(f)), True)
        Next
    End Sub

    Private Shared Function Window(ByVal title As String) As Form
        ' Single throws when no open form, or more than one, has exactly this caption, so a report
        ' opened twice or under another title fails here.
        Return Application.OpenForms.Cast(Of Form).Single(Function(f) f.Text = title)
    End Function

    Private Shared Function Printed(ByVal printer As String) As String
        Dim file = IO.Path.Combine(Ui.Folder, "Impresiones", printer & ".txt")
        ' A missing file reads as empty text, so a test can assert that nothing was printed
        ' without handling a file exception.
        Return If(IO.File.Exists(file), IO.File.ReadAllText(file), "")
    End Function

    ''' <summary>Signs in, ships the schema and templates, adds two products and opens etiquetas from the menu.</summary>
    Private Shared Sub OpenLabels()
        ReportFiles()
        Ui.SignIn()
        Ui.Exec("INSERT INTO t_productos (Codigo, Categoria, Descripcion, Proveedor, Medida) VALUES ('A1', 1, 'Tornillo', 1, 1), ('B2', 1, 'Tuerca', 1, 1)")
        Forms.Mainmenu.EtiquetasItem.PerformClick()
    End Sub

    <Fact>
    Public Sub ShipmentReportRegistersBothShipmentsUnderTheSchemaTables()
        Ui.Run(Sub()
                   ReportFiles()
                   Ui.SignIn()
                   Ui.Exec("INSERT INTO t_emb_detalle (ID, Embarco, Cliente, Fecha, Verificado, Maquina) VALUES (1, 'admin', 'Cliente Uno', '10/05/2024', 1, 'Cerrado'), (2, 'admin', 'Cliente Dos', '11/05/2024', 1, 'Cerrado')")
                   Forms.registros.TextBox9.Text = "01/01/2024"
                   Forms.registros.TextBox10.Text = "31/12/2024"
                   embarquerep()
                   reporteemb()
                   Dim report = Window("REPEMB")
                   ' The report window's first child holds ListViews named after the schema
                   ' tables, and t_repemb carries one item per shipment ID.
                   Dim rows = report.Controls(0).Controls.OfType(Of ListView).Single(Function(l) l.Name = "t_repemb").Items
                   Assert.Equal({"1", "2"}, rows.Cast(Of ListViewItem).Select(Function(i) i.Text).OrderBy(Function(s) s))
                   Assert.Equal("Cliente Dos", rows.Cast(Of ListViewItem).Single(Function(i) i.Text = "2").SubItems(2).Text)
                   Dim header = report.Controls(0).Controls.OfType(Of ListView).Single(Function(l) l.Name = "t_repembDetalle").Items
                   ' No user was chosen on registros, so the header's first column is expected to
                   ' read Sin Usuario.
                   Assert.Equal("Sin Usuario", header(0).Text)
               End Sub)
    End Sub

    <Fact>
    Public Sub ReceiptsByUserAndDatesNeedAUser()
        Ui.Run(Sub()
                   ReportFiles()
                   Ui.SignIn()
                   ' CheckBox4 asks for a report by user and dates while no user is chosen, so
                   ' recepcionrep must stop at its prompt.
                   Forms.registros.CheckBox4.Checked = True
                   Forms.registros.ListView2.Items.Add("previo")
                   recepcionrep()
                   Assert.Contains("Favor de seleccionar el Usuario", Ui.Messages)
                   Assert.Equal("previo", Forms.registros.ListView2.Items(0).Text)
               End Sub)
    End Sub

    <Fact>
    Public Sub TickedLabelsPrintOnePerCopyWithTheirCodes()
        Ui.Run(Sub()
                   OpenLabels()
                   Dim items = Forms.etiquetas.ListView1.Items
                   Assert.Equal(2, items.Count)
                   ' An item's text is its copy count. "3" on A1 should print three A1 labels, and
                   ' B2 keeps the count it was loaded with, which yields one.
                   items(0).Text = "3"
                   items(0).Checked = True
                   items(1).Checked = True
                   Forms.etiquetas.TextBox3.Text = "PruebaEtiquetas"
                   IO.File.Delete(IO.Path.Combine(Ui.Folder, "Impresiones", "PruebaEtiquetas.txt"))
                   Forms.etiquetas.Button1.PerformClick()
                   ' Only the output's "Codigo: " lines are kept after splitting on line feeds, so
                   ' the expected list is three A1 lines followed by one B2 line.
                   Dim codes = Printed("PruebaEtiquetas").Split({vbLf}, StringSplitOptions.None).Where(Function(l) l.StartsWith("Codigo: ")).ToList()
                   Assert.Equal({"Codigo: A1", "Codigo: A1", "Codigo: A1", "Codigo: B2"}, codes)
                   Assert.True(Forms.etiquetas.Button1.Enabled)
               End Sub)
    End Sub

    <Fact>
    Public Sub MissingTemplateShowsTheErrorAndPrintsNothing()
        Ui.Run(Sub()
                   OpenLabels()
                   ' RadioButton2 picks the 4x3 template, whose file was just deleted. The error
                   ' must name that file, and no output may be printed.
                   IO.File.Delete(IO.Path.Combine(Ui.Folder, "Reportes", "REPMOD", "Etiqueta4x3.mrt"))
                   Forms.etiquetas.ListView1.Items(0).Checked = True
                   Forms.etiquetas.RadioButton2.Checked = True
                   Forms.etiquetas.TextBox3.Text = "PruebaFalta"
                   IO.File.Delete(IO.Path.Combine(Ui.Folder, "Impresiones", "PruebaFalta.txt"))
                   Forms.etiquetas.Button1.PerformClick()
                   Assert.Contains(Ui.Messages, Function(m) m.Contains("Etiqueta4x3.mrt"))
                   Assert.Equal("", Printed("PruebaFalta"))
                   Assert.True(Forms.etiquetas.ListView1.Enabled)
               End Sub)
    End Sub

    <Fact>
    Public Sub SavedPrinterComesBackForTheSameUser()
        Ui.Run(Sub()
                   Assert.Contains("PDF", System.Drawing.Printing.PrinterSettings.InstalledPrinters.Cast(Of String)())
                   Ui.SignIn()
                   ' This second user has a different saved printer, so the test shows that the
                   ' printer is read for the signed-in user rather than taken from some other row.
                   Ui.Exec("INSERT INTO t_user (Usuario, Contra, Impresora) VALUES ('otro', 'x', 'Bodega')")
                   Forms.Mainmenu.EtiquetasItem.PerformClick()
                   Ui.Answer(MsgBoxResult.Ok)
                   Forms.etiquetas.Button2.PerformClick()
                   Assert.Equal("PDF", Forms.etiquetas.TextBox3.Text)
                   ' TextBox3 is cleared first, so the next assertion passes only if
                   ' cargarimpresora itself reloads the saved printer.
                   Forms.etiquetas.TextBox3.Text = ""
                   cargarimpresora()
                   Assert.Equal("PDF", Forms.etiquetas.TextBox3.Text)
               End Sub)
    End Sub

    <Fact>
    Public Sub LabelDesignOpensTheChosenTemplateWithSampleValues()
        Ui.Run(Sub()
                   OpenLabels()
                   ' Button3 opens modifietiquetas, where RadioButton3 selects the 3x2 template;
                   ' its design window carries that template's name in the caption.
                   Forms.etiquetas.Button3.PerformClick()
                   Forms.modifietiquetas.RadioButton3.Checked = True
                   Forms.modifietiquetas.Button1.PerformClick()
                   Dim text = Window("Diseño: Etiqueta3x2").Controls(0).Text
                   Assert.Contains("Codigo = 123E45B6", text)
               End Sub)
    End Sub
End Class
