''' <summary>Products, categories and units, stock and popstock, through the program's forms and subs.</summary>
Public Class ProductosTests
    ''' <summary>
    ''' Inserts by position without a column list, so it needs t_productos to have exactly these
    ''' nine columns in this order. The fifth value is fixed at 1 and the sixth and seventh at 1.5
    ''' and 2.5. By default a product gets category 1, supplier 1, minimum 0 and quantity 5.
    ''' </summary>
    Private Shared Sub Seed(ByVal codigo As String, ByVal descripcion As String, Optional ByVal cat As Integer = 1, Optional ByVal prov As Integer = 1, Optional ByVal minimo As Integer = 0, Optional ByVal cantidad As Integer = 5)
        Ui.Exec("INSERT INTO t_productos VALUES ('" & codigo & "'," & cat & ",'" & descripcion & "'," & prov & ",1,1.5,2.5," & minimo & "," & cantidad & ")")
    End Sub

    Private Shared Sub SeedCatProv()
        ' Adds category 2 and supplier 2 beside the built-in ones numbered 1, so each filter has
        ' two values to tell apart.
        Ui.Exec("INSERT INTO t_categorias VALUES (2,'Tornilleria'); INSERT INTO t_proveedores (N_Proveedor, Nombre) VALUES (2,'Acme')")
    End Sub

    Private Shared Function Codes(ByVal lv As ListView) As String()
        ' Returns the first-column text of the rows in list order, so assertions check both the
        ' contents and the order.
        Return lv.Items.Cast(Of ListViewItem).Select(Function(i) i.Text).ToArray()
    End Function

    Private Shared Sub Pick(ByVal lv As ListView, ByVal text As String)
        ' First throws if no row has the text. Setting Focused and Selected together gives the row
        ' the same state a click would.
        Dim item = lv.Items.Cast(Of ListViewItem).First(Function(i) i.Text = text)
        item.Focused = True
        item.Selected = True
    End Sub

    Private Shared Sub Choose(ByVal combo As ComboBox, ByVal text As String)
        ' IndexOf returns -1 for a text that is not in the combo, which leaves the combo with no
        ' selection.
        combo.SelectedIndex = combo.Items.IndexOf(text)
    End Sub

    Private Shared Sub Fill(ByVal codigo As String, ByVal descripcion As String, Optional ByVal categoria As String = "General")
        With Forms.productosalta
            .TextBox1.Text = codigo
            .TextBox2.Text = descripcion
            ' An empty categoria skips the choice, so the combo keeps whatever it already holds;
            ' the cancelled-edit test relies on this.
            If categoria <> "" Then Choose(.ComboBox1, categoria)
            Choose(.ComboBox2, "Proveedor de Sistema")
            Choose(.ComboBox3, "Pieza")
            ' These four values appear at the end of the q_productos row as 10|15|2|3. The edit
            ' test writes 9 into TextBox6 and reads it back as Cantidad.
            .TextBox3.Text = "10"
            .TextBox4.Text = "15"
            .TextBox5.Text = "2"
            .TextBox6.Text = "3"
        End With
    End Sub

    Private Shared Function Rows(ByVal query As String) As String()
        ' Joins each row's values with '|', so a whole row compares as one string, with numbers in
        ' their default text form.
        Return Ui.Sql(query).Rows.Cast(Of DataRow).Select(Function(r) String.Join("|", r.ItemArray)).ToArray()
    End Function

    <Fact>
    Public Sub NewProductIsSavedAndListed()
        Ui.Run(Sub()
                   Ui.SignIn()
                   Forms.Mainmenu.ArticulosItem.PerformClick()
                   Forms.Mainmenu.Button1.PerformClick()
                   ' Button1 stays disabled while the add form is open and is enabled again after
                   ' saving, as checked at the end.
                   Assert.False(Forms.Mainmenu.Button1.Enabled)
                   Fill("A1", "Martillo")
                   Forms.productosalta.Button5.PerformClick()
                   Assert.Contains("Registro Guardado Correctamente", Ui.Messages)
                   Assert.Equal({"A1"}, Codes(Forms.productos.ListView1))
                   ' q_productos shows names for category, supplier and unit, while t_productos
                   ' stores their numbers.
                   Assert.Equal({"A1|General|Martillo|Proveedor de Sistema|Pieza|10|15|2|3"}, Rows("SELECT * FROM q_productos"))
                   Assert.True(Forms.productos.Visible)
                   Assert.False(Forms.productosalta.Visible)
                   Assert.True(Forms.Mainmenu.Button1.Enabled)
               End Sub)
    End Sub

    <Fact>
    Public Sub EditKeepsCodeAndChangesFields()
        Ui.Run(Sub()
                   Ui.SignIn()
                   SeedCatProv()
                   Seed("E1", "Pinza")
                   Forms.Mainmenu.ArticulosItem.PerformClick()
                   Pick(Forms.productos.ListView1, "E1")
                   Forms.Mainmenu.Button2.PerformClick()
                   ' The code box is locked in edit mode, and the category combo shows the name of
                   ' category 1.
                   Assert.False(Forms.productosalta.TextBox1.Enabled)
                   Assert.Equal("General", Forms.productosalta.ComboBox1.Text)
                   Forms.productosalta.TextBox2.Text = "Pinza larga"
                   Choose(Forms.productosalta.ComboBox1, "Tornilleria")
                   Forms.productosalta.TextBox6.Text = "9"
                   Forms.productosalta.Button1.PerformClick()
                   Assert.Contains("Producto Actualizado Correctamente", Ui.Messages)
                   ' Category becomes 2, and the description and Cantidad change, while the code
                   ' and supplier keep their values.
                   Assert.Equal({"E1|2|Pinza larga|1|9"}, Rows("SELECT Codigo, Categoria, Descripcion, Proveedor, Cantidad FROM t_productos"))
                   ' productos.id holds the picked code and is cleared after the update is saved.
                   Assert.Equal("", Forms.productos.id.Text)
               End Sub)
    End Sub

    <Fact>
    Public Sub ToolbarDeleteRemovesSelectedProduct()
        Ui.Run(Sub()
                   Ui.SignIn()
                   Seed("D1", "Uno")
                   Seed("D2", "Dos")
                   Forms.Mainmenu.ArticulosItem.PerformClick()
                   Pick(Forms.productos.ListView1, "D1")
                   ' Picking a row copies its code into productos.id, and the toolbar delete then
                   ' removes D1, the picked product.
                   Assert.Equal("D1", Forms.productos.id.Text)
                   Forms.Mainmenu.Button3.PerformClick()
                   Assert.Contains("Registro Eliminado", Ui.Messages)
                   Assert.Equal({"D2"}, Rows("SELECT Codigo FROM t_productos"))
                   Assert.Equal({"D2"}, Codes(Forms.productos.ListView1))
                   Assert.Equal("", Forms.productos.id.Text)
               End Sub)
    End Sub

    <Fact>
    Public Sub ProductListFiltersByTextCategoryAndSupplier()
        Ui.Run(Sub()
                   Ui.SignIn()
                   SeedCatProv()
                   Seed("F1", "Tornillo")
                   Seed("F2", "Destornillador", 2, 2)
                   Forms.Mainmenu.ArticulosItem.PerformClick()
                   Pick(Forms.productos.ListView1, "F1")
                   Forms.productos.TextBox7.Text = "tor"
                   ' 'tor' is found in both descriptions regardless of case, and typing it clears
                   ' the code held in id.
                   Assert.Equal({"F1", "F2"}, Codes(Forms.productos.ListView1))
                   Assert.Equal("", Forms.productos.id.Text)
                   Forms.productos.RadioButton1.Checked = True
                   ' With RadioButton1 checked, the same text keeps only F1.
                   Assert.Equal({"F1"}, Codes(Forms.productos.ListView1))
                   Choose(Forms.productos.ComboBox1, "Tornilleria")
                   ' The category filter is run right after the choice; F2 is the only product in
                   ' category 2.
                   prodlistcat()
                   Assert.Equal({"F2"}, Codes(Forms.productos.ListView1))
                   Choose(Forms.productos.ComboBox2, "Proveedor de Sistema")
                   ' Supplier 1 is the system supplier, and only F1 was seeded with it.
                   prodlistprov()
                   Assert.Equal({"F1"}, Codes(Forms.productos.ListView1))
               End Sub)
    End Sub

    <Fact>
    Public Sub CategoryIsAddedRenamedAndDeleted()
        Ui.Run(Sub()
                   Ui.SignIn()
                   Forms.Mainmenu.CategoriasItem.PerformClick()
                   Dim f = Forms.categorias
                   ' The queued answer is the name the add prompt receives; the new category gets
                   ' id 2, after the built-in 1.
                   Ui.Answer("Herramientas")
                   f.Button1.PerformClick()
                   Assert.Equal({"1|General", "2|Herramientas"}, Rows("SELECT * FROM t_categorias"))
                   ' The add form's category combo gains the new name without being reopened.
                   Assert.Contains("Herramientas", Forms.productosalta.ComboBox1.Items.Cast(Of String))
                   Pick(f.ListView1, "2")
                   Ui.Answer("Ferreteria")
                   f.Button2.PerformClick()
                   Assert.Equal({"1|General", "2|Ferreteria"}, Rows("SELECT * FROM t_categorias"))
                   Pick(f.ListView1, "2")
                   ' Deleting needs no answer, and only id 1 remains in the table and the list.
                   f.Button3.PerformClick()
                   Assert.Equal({"1|General"}, Rows("SELECT * FROM t_categorias"))
                   Assert.Equal({"1"}, Codes(f.ListView1))
               End Sub)
    End Sub

    <Fact>
    Public Sub UnitIsAddedRenamedAndDeleted()
        Ui.Run(Sub()
                   Ui.SignIn()
                   Forms.Mainmenu.ArticulosItem.PerformClick()
                   ' productos.Button1 opens the same categorias form, whose second list and
                   ' Buttons 4 to 6 manage the units in t_medidas.
                   Forms.productos.Button1.PerformClick()
                   Dim f = Forms.categorias
                   Ui.Answer("Caja")
                   f.Button4.PerformClick()
                   Assert.Equal({"1|Pieza", "2|Caja"}, Rows("SELECT * FROM t_medidas"))
                   Pick(f.ListView2, "2")
                   Ui.Answer("Paquete")
                   f.Button5.PerformClick()
                   Assert.Equal({"1|Pieza", "2|Paquete"}, Rows("SELECT * FROM t_medidas"))
                   Pick(f.ListView2, "2")
                   f.Button6.PerformClick()
                   Assert.Equal({"1|Pieza"}, Rows("SELECT * FROM t_medidas"))
                   ' Button7 closes the form.
                   f.Button7.PerformClick()
                   Assert.False(f.Visible)
               End Sub)
    End Sub

    <Fact>
    Public Sub StockListsAndFilters()
        Ui.Run(Sub()
                   Ui.SignIn()
                   SeedCatProv()
                   Seed("S1", "Tornillo")
                   Seed("S2", "Taladro", 2, 2)
                   Forms.Mainmenu.StockItem.PerformClick()
                   ' TextBox2 on the main menu holds 'stock' while the stock screen is open.
                   Assert.Equal("stock", Forms.Mainmenu.TextBox2.Text)
                   Assert.Equal({"S1", "S2"}, Codes(Forms.stock.ListView1))
                   Forms.stock.TextBox7.Text = "tala"
                   ' 'tala' is found only in S2's description.
                   Assert.Equal({"S2"}, Codes(Forms.stock.ListView1))
                   Choose(Forms.stock.ComboBox1, "General")
                   stocklistcat()
                   ' Category 1 is General, and only S1 has it.
                   Assert.Equal({"S1"}, Codes(Forms.stock.ListView1))
                   Choose(Forms.stock.ComboBox2, "Acme")
                   stocklistprov()
                   ' The chosen supplier is number 2, which only S2 has.
                   Assert.Equal({"S2"}, Codes(Forms.stock.ListView1))
               End Sub)
    End Sub

    <Fact>
    Public Sub PopstockListsProductsAtOrUnderMinimumAfterSignIn()
        Ui.Run(Sub()
                   ' The databases are reset and seeded before signing in with fresh:=False, so
                   ' the sign-in sees these products and opens popstock with them.
                   Ui.FreshDatabases()
                   Seed("P1", "Bajo", minimo:=5, cantidad:=3)
                   Seed("P2", "Bien", minimo:=1, cantidad:=10)
                   Ui.SignIn(fresh:=False)
                   Assert.True(Forms.popstock.Visible)
                   ' P1 at 3 is under its minimum of 5, and P2 at 10 is above its minimum of 1, so
                   ' only P1 is listed.
                   Assert.Equal({"P1"}, Codes(Forms.popstock.ListView1))
               End Sub)
    End Sub

    <Fact>
    Public Sub NewProductAfterCancelledEditNeedsItsOwnCategory()
        Ui.Run(Sub()
                   Ui.SignIn()
                   Seed("X1", "Uno")
                   Forms.Mainmenu.ArticulosItem.PerformClick()
                   Pick(Forms.productos.ListView1, "X1")
                   Forms.Mainmenu.Button2.PerformClick()
                   ' Button2 on the edit form cancels, returning to the list with Button1 enabled
                   ' again.
                   Forms.productosalta.Button2.PerformClick()
                   Assert.True(Forms.productos.Visible)
                   Assert.True(Forms.Mainmenu.Button1.Enabled)
                   Forms.Mainmenu.Button1.PerformClick()
                   ' Passing an empty category keeps the combo as the cancelled edit left it;
                   ' saving must still refuse, so the edited product's category does not carry
                   ' over into a new one.
                   Fill("X2", "Dos", "")
                   Forms.productosalta.Button5.PerformClick()
                   Assert.Contains("El Campo Categoria es Necesario", Ui.Messages)
                   Assert.Equal({"X1"}, Rows("SELECT Codigo FROM t_productos"))
               End Sub)
    End Sub

    <Fact>
    Public Sub DuplicateCodeIsRefused()
        Ui.Run(Sub()
                   Ui.SignIn()
                   Seed("X1", "Uno")
                   Forms.Mainmenu.ArticulosItem.PerformClick()
                   Forms.Mainmenu.Button1.PerformClick()
                   Fill("X1", "Otro")
                   Forms.productosalta.Button5.PerformClick()
                   Assert.Contains("El Codigo: X1 Ya Existe en los Registros", Ui.Messages)
                   ' The existing X1 keeps its description Uno.
                   Assert.Equal({"X1|Uno"}, Rows("SELECT Codigo, Descripcion FROM t_productos"))
               End Sub)
    End Sub

    <Fact>
    Public Sub SystemCategoryCannotBeDeleted()
        Ui.Run(Sub()
                   Ui.SignIn()
                   Forms.Mainmenu.CategoriasItem.PerformClick()
                   Pick(Forms.categorias.ListView1, "1")
                   ' Category 1 is the system category, and deleting it is refused.
                   Forms.categorias.Button3.PerformClick()
                   Assert.Contains("No se puede eliminar la Categoria de Sistema", Ui.Messages)
                   Assert.Equal({"1|General"}, Rows("SELECT * FROM t_categorias"))
               End Sub)
    End Sub

    <Fact>
    Public Sub EleventhProductIsRefusedInTrial()
        Ui.Run(Sub()
                   Ui.SignIn()
                   ' Ten products are seeded directly, and the eleventh, added through the form,
                   ' is refused, so the table still holds 10 rows.
                   For i = 1 To 10
                       Seed("T" & i, "Art " & i)
                   Next
                   Forms.Mainmenu.ArticulosItem.PerformClick()
                   Forms.Mainmenu.Button1.PerformClick()
                   Fill("T11", "Once")
                   Forms.productosalta.Button5.PerformClick()
                   Assert.Contains("Limitacion de Trial", Ui.Messages)
                   Assert.Equal(10, Ui.Sql("SELECT * FROM t_productos").Rows.Count)
               End Sub)
    End Sub
End Class
