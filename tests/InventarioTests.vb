''' <summary>
''' Drives the physical-count screens end to end inside Ui.Run, checking both the form controls and
''' the tables read through Ui.Sql. NewCount seeds three products and starts a count, and Enter
''' imitates a scan by raising KeyDown with the Enter key on a box. Tests that apply a count go
''' through CountAndOpenToApply, so each starts from the same state: A counted twice, B once, C
''' never. Every test signs in through NewCount or CountAndOpenToApply before scanning, so the
''' products exist and a count is open when the first code is entered.
''' </summary>
Public Class InventarioTests
    ''' <summary>Signs in with products A (stock 5), B (7), C (9), opens Inventario Fisico and starts a count (Nuevo).</summary>
    Private Sub NewCount()
        Ui.SignIn()
        ' Stocks 5, 7 and 9 differ from every count the tests enter, so a changed Cantidad shows a
        ' count was applied and an unchanged one shows it was left alone.
        Ui.Exec("INSERT INTO t_productos (Codigo, Categoria, Descripcion, Proveedor, Medida, Cantidad) VALUES " &
                "('A', 1, 'Articulo A', 1, 1, 5), ('B', 1, 'Articulo B', 1, 1, 7), ('C', 1, 'Articulo C', 1, 1, 9)")
        Forms.Mainmenu.InventarioItem.PerformClick()
        ' Button1 is the shared toolbar button, and the menu item clicked just before decides what
        ' it starts; here it opens a new count on the inventario form.
        Forms.Mainmenu.Button1.PerformClick()
    End Sub

    ''' <summary>Types a code or quantity and presses Enter in the box.</summary>
    Private Sub Enter(ByVal box As TextBox, ByVal text As String)
        box.Text = text
        ' OnKeyDown is protected on Control, so it is reached through reflection and invoked on
        ' the box. This runs the form's Enter handling directly, without the box needing focus or
        ' a message loop to deliver the key.
        GetType(Control).GetMethod("OnKeyDown", Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Instance).Invoke(box, {New KeyEventArgs(Keys.Enter)})
    End Sub

    Private Sub SelectLine(ByVal i As Integer)
        ' Both Selected and Focused are set, so the form's buttons find the same line whichever of
        ' the two they read.
        Forms.inventario.ListView1.Items(i).Selected = True
        Forms.inventario.ListView1.Items(i).Focused = True
    End Sub

    Private Function Stock(ByVal code As String) As String
        ' Cantidad is returned as text so several stocks can be compared at once against a string
        ' array; Rows(0) throws if the code is not in t_productos.
        Return Ui.Sql("SELECT Cantidad FROM t_productos WHERE Codigo = '" & code & "'").Rows(0)(0).ToString()
    End Function

    ''' <summary>Closes a count of A x2 and B x1 and opens it in Aplicar Inventario up to the apply choice.</summary>
    Private Sub CountAndOpenToApply()
        NewCount()
        ' Scanning A twice gives a single A line with count 2, which is why the apply list below
        ' holds two lines, not three.
        For Each code In {"A", "A", "B"}
            Enter(Forms.inventario.TextBox3, code)
        Next
        Forms.inventario.Button3.PerformClick()
        Assert.Contains("Inventario Cerrado Correctamente", Ui.Messages)
        ' Closing empties t_inventario, yet the apply form still lists the two lines, so the
        ' closed count is read back from other tables.
        Assert.Equal(0, Ui.Sql("SELECT * FROM t_inventario").Rows.Count)
        Forms.Mainmenu.VerifiItem.PerformClick()
        ' Index 0 selects the only closed count, and selecting it fills ListView1 with that
        ' count's lines.
        Forms.inventarioold.ComboBox1.SelectedIndex = 0
        Assert.Equal(2, Forms.inventarioold.ListView1.Items.Count)
        Forms.inventarioold.Button1.PerformClick()
        ' GroupBox3 offers the two apply choices the tests use: Button3 applies to the counted
        ' products only, Button4 to all products.
        Assert.True(Forms.inventarioold.GroupBox3.Visible)
    End Sub

    <Fact>
    Public Sub FinishedCountAppliedToCountedSetsTheirStock()
        Ui.Run(Sub()
                   CountAndOpenToApply()
                   Forms.inventarioold.Button3.PerformClick()
                   ' A and B take their counted values 2 and 1, while C, never scanned, keeps its
                   ' seeded 9.
                   Assert.Equal({"2", "1", "9"}, {Stock("A"), Stock("B"), Stock("C")})
                   Assert.True(Forms.inventarioold.CheckBox1.Checked)
                   Assert.False(Forms.inventarioold.GroupBox3.Visible)
               End Sub)
    End Sub

    <Fact>
    Public Sub CountAppliedToAllZeroesTheUncounted()
        Ui.Run(Sub()
                   CountAndOpenToApply()
                   Forms.inventarioold.Button4.PerformClick()
                   ' Applying to all sets C to 0 because it was never counted, while A and B still
                   ' get 2 and 1.
                   Assert.Equal({"2", "1", "0"}, {Stock("A"), Stock("B"), Stock("C")})
                   ' Rows(0) relies on the single t_inv_detalle row, whose Actualizado becomes 1
                   ' once the count is applied.
                   Assert.Equal("1", Ui.Sql("SELECT Actualizado FROM t_inv_detalle").Rows(0)(0).ToString())
               End Sub)
    End Sub

    <Fact>
    Public Sub ApplyFormOpenedAgainListsTheCountClosedMeanwhile()
        Ui.Run(Sub()
                   NewCount()
                   Forms.Mainmenu.VerifiItem.PerformClick()
                   ' While a count is open and none is closed, the apply combo is empty.
                   Assert.Equal(0, Forms.inventarioold.ComboBox1.Items.Count)
                   Forms.Mainmenu.Button4.PerformClick()
                   ' Reopening through the menu item without pressing Button1 lands in the
                   ' still-open count, so A is scanned into it.
                   Forms.Mainmenu.InventarioItem.PerformClick()
                   Enter(Forms.inventario.TextBox3, "A")
                   Forms.inventario.Button3.PerformClick()
                   Forms.Mainmenu.VerifiItem.PerformClick()
                   ' Each closed count is listed by its number, and the first one is 1.
                   Assert.Equal({"1"}, Forms.inventarioold.ComboBox1.Items.Cast(Of String).ToArray())
                   Forms.Mainmenu.InventarioItem.PerformClick()
                   Forms.Mainmenu.Button1.PerformClick()
                   Enter(Forms.inventario.TextBox3, "B")
                   Forms.inventario.Button3.PerformClick()
                   Forms.Mainmenu.VerifiItem.PerformClick()
                   ' The combo is refilled each time the form is opened, newest first: count 2
                   ' comes before count 1.
                   Assert.Equal({"2", "1"}, Forms.inventarioold.ComboBox1.Items.Cast(Of String).ToArray())
               End Sub)
    End Sub

    <Fact>
    Public Sub FirstScanOfNewCodeShowsItsDescriptionAndOne()
        Ui.Run(Sub()
                   NewCount()
                   Enter(Forms.inventario.TextBox3, "A")
                   ' A code's first scan shows its description and a running count of 1;
                   ' SubItems(3) is the line's quantity column.
                   Assert.Equal("Articulo A", Forms.inventario.TextBox4.Text)
                   Assert.Equal("1", Forms.inventario.TextBox5.Text)
                   Assert.Equal("1", Forms.inventario.ListView1.Items(0).SubItems(3).Text)
               End Sub)
    End Sub

    <Fact>
    Public Sub LineQuantityIsChanged()
        Ui.Run(Sub()
                   NewCount()
                   Enter(Forms.inventario.TextBox3, "A")
                   SelectLine(0)
                   ' Ui.Answer queues the reply to the prompt that Button1 raises. The line goes
                   ' from 1 to 5, so the answer replaces the count rather than adding to it (which
                   ' would give 6).
                   Ui.Answer("5")
                   Forms.inventario.Button1.PerformClick()
                   Assert.Equal("5", Forms.inventario.ListView1.Items(0).SubItems(3).Text)
                   Assert.Equal("5", Ui.Sql("SELECT Conteo FROM t_inventario").Rows(0)(0).ToString())
               End Sub)
    End Sub

    <Fact>
    Public Sub LineIsRemoved()
        Ui.Run(Sub()
                   NewCount()
                   Enter(Forms.inventario.TextBox3, "A")
                   Enter(Forms.inventario.TextBox3, "B")
                   SelectLine(0)
                   Forms.inventario.Button2.PerformClick()
                   Assert.Equal(1, Forms.inventario.ListView1.Items.Count)
                   Assert.Equal("B", Ui.Sql("SELECT Codigo FROM t_inventario").Rows(0)(0).ToString())
               End Sub)
    End Sub

    <Fact>
    Public Sub CancellingTheOpenCountDeletesIt()
        Ui.Run(Sub()
                   NewCount()
                   Enter(Forms.inventario.TextBox3, "A")
                   ' Toolbar Button3 deletes the open count, and both of its tables end empty.
                   Forms.Mainmenu.Button3.PerformClick()
                   Assert.Contains("Inventario Eliminado Correctamente", Ui.Messages)
                   Assert.Equal(0, Ui.Sql("SELECT * FROM t_inv_detalle").Rows.Count)
                   Assert.Equal(0, Ui.Sql("SELECT * FROM t_inventario").Rows.Count)
               End Sub)
    End Sub

    <Fact>
    Public Sub QuantityModeAddsTheTypedQuantity()
        Ui.Run(Sub()
                   NewCount()
                   Enter(Forms.inventario.TextBox3, "A")
                   ' With RadioButton2 checked, a scan only picks the code and the quantity comes
                   ' from TextBox6. A goes from 1 to 1 + 4 = 5; if the second scan had also
                   ' counted, it would reach 6.
                   Forms.inventario.RadioButton2.Checked = True
                   Enter(Forms.inventario.TextBox3, "A")
                   Enter(Forms.inventario.TextBox6, "4")
                   Assert.Equal("5", Forms.inventario.TextBox5.Text)
                   Assert.Equal("5", Ui.Sql("SELECT Conteo FROM t_inventario").Rows(0)(0).ToString())
                   ' TextBox3 is enabled again once the quantity is taken, ready for the next
                   ' code.
                   Assert.True(Forms.inventario.TextBox3.Enabled)
               End Sub)
    End Sub

    <Fact>
    Public Sub CodeNotInProductsIsRefused()
        Ui.Run(Sub()
                   NewCount()
                   ' ZZ is not in t_productos, so the scan is refused and no count line is
                   ' written.
                   Enter(Forms.inventario.TextBox3, "ZZ")
                   Assert.Contains("El codigo no existe en la Base de Datos", Ui.Messages)
                   Assert.Equal(0, Ui.Sql("SELECT * FROM t_inventario").Rows.Count)
               End Sub)
    End Sub

    <Fact>
    Public Sub NonIntegerQuantityIsRefused()
        Ui.Run(Sub()
                   NewCount()
                   Forms.inventario.RadioButton2.Checked = True
                   Enter(Forms.inventario.TextBox3, "A")
                   ' The text is set directly and Button6 submits it, rather than pressing Enter
                   ' in the box.
                   Forms.inventario.TextBox6.Text = "2.5"
                   Forms.inventario.Button6.PerformClick()
                   Assert.Contains("Solo Se Admiten Valores Numericos Enteros", Ui.Messages)
                   ' The scan in quantity mode already wrote A's line with Conteo 0, and the
                   ' refused 2.5 leaves it at 0.
                   Assert.Equal("0", Ui.Sql("SELECT Conteo FROM t_inventario").Rows(0)(0).ToString())
                   ' TextBox6 stays enabled so that a whole number can be typed again.
                   Assert.True(Forms.inventario.TextBox6.Enabled)
               End Sub)
    End Sub
End Class
