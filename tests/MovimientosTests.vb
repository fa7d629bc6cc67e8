Imports System.Reflection

''' <summary>Shipments (embarques), receptions (recepcion) and their history (registros), run from the main menu.</summary>
Public Class MovimientosTests
    ''' <summary>Signs in and stocks two products (A1: 10, B1: 5) and two clients.</summary>
    Private Sub Prepare()
        Ui.SignIn()
        ' A1 at 10 and B1 at 5 are the baselines that every stock assertion in this class measures
        ' against.
        Ui.Exec("INSERT INTO t_productos (Codigo, Categoria, Descripcion, Proveedor, Medida, Costo, Precio_Venta, Cantidad) VALUES ('A1', 1, 'Tornillo', 1, 1, 0, 0, 10), ('B1', 1, 'Tuerca', 1, 1, 0, 0, 5)")
        ' Two clients are seeded so that the name search in ShipmentWithLines has to narrow two
        ' down to one.
        Ui.Exec("INSERT INTO t_clientes (N_Cliente, Nombre) VALUES (1, 'Ferreteria Lopez'), (2, 'Comercial Norte')")
    End Sub

    Private Function Stock(ByVal codigo As String) As Integer
        ' Rows(0) throws if the code is absent; otherwise the first cell is converted with CInt
        ' for numeric comparison.
        Return CInt(Ui.Sql("SELECT Cantidad FROM t_productos WHERE Codigo = '" & codigo & "'").Rows(0)(0))
    End Function

    ''' <summary>Raises a control's event as the user's action would (Enter key, double click).</summary>
    Private Sub Raise(ByVal c As Control, ByVal method As String, ByVal e As EventArgs)
        ' The lookup passes the argument's runtime type, so OnKeyDown resolves to its KeyEventArgs
        ' overload and OnDoubleClick to its EventArgs one. Searching with NonPublic and Instance
        ' also finds protected members inherited from base classes.
        c.GetType().GetMethod(method, BindingFlags.NonPublic Or BindingFlags.Instance, Nothing, {e.GetType()}, Nothing).Invoke(c, {e})
    End Sub

    Private Sub Scan(ByVal box As TextBox, ByVal ParamArray codes() As String)
        For Each code In codes
            box.Text = code
            ' Each code is written and then Enter is raised, so the codes are scanned one at a
            ' time in the order given.
            Raise(box, "OnKeyDown", New KeyEventArgs(Keys.Enter))
        Next
    End Sub

    ''' <summary>Double-clicks the first row of a list.</summary>
    Private Sub Pick(ByVal list As ListView)
        ' The row is focused first, so the double click has a current item, just as a real click
        ' would give it.
        list.FocusedItem = list.Items(0)
        Raise(list, "OnDoubleClick", EventArgs.Empty)
    End Sub

    ''' <summary>Menu → Embarques, toolbar Nuevo, scans A1 twice and B1 once, picks the client found by "norte".</summary>
    Private Sub ShipmentWithLines()
        Forms.Mainmenu.EmbarquesItem.PerformClick()
        Forms.Mainmenu.Button1.PerformClick()
        ' This gives an A1 line at 2 and a B1 line at 1; the closed-shipment test later changes
        ' B1's line to 3.
        Scan(Forms.embarques.TextBox1, "A1", "A1", "B1")
        ' Button1 shows the client search panel (GroupBox1), and picking a client hides it again.
        Forms.embarques.Button1.PerformClick()
        ' Setting the text runs the search, and only one of the two seeded client names contains
        ' it, which is checked before picking.
        Forms.embarques.TextBox6.Text = "norte"
        Assert.Equal(1, Forms.embarques.ListView2.Items.Count)
        Pick(Forms.embarques.ListView2)
    End Sub

    <Fact>
    Public Sub ClosedShipmentLowersStockByItsLines()
        Ui.Run(Sub()
                   Prepare()
                   ShipmentWithLines()
                   Assert.Equal("Comercial Norte", Forms.embarques.TextBox5.Text)
                   Assert.False(Forms.embarques.GroupBox1.Visible)
                   ' Row 1 is B1's line, and answering 3 replaces its quantity. Closing then
                   ' lowers A1 by 2 (10 − 2 = 8) and B1 by 3 (5 − 3 = 2).
                   Forms.embarques.ListView1.FocusedItem = Forms.embarques.ListView1.Items(1)
                   Ui.Answer("3")
                   Forms.embarques.Button2.PerformClick()
                   Assert.Equal("3", Forms.embarques.ListView1.Items(1).SubItems(3).Text)
                   Forms.embarques.Button7.PerformClick()
                   Assert.Contains("Embarque Guardado con Exito", Ui.Messages)
                   Assert.Equal(8, Stock("A1"))
                   Assert.Equal(2, Stock("B1"))
                   ' The closed shipment's t_emb_detalle row keeps the client name, Verificado = 1
                   ' and Maquina 'Cerrado'.
                   Assert.Equal("Comercial Norte", Ui.Sql("SELECT Cliente FROM t_emb_detalle WHERE ID = 1 AND Verificado = 1 AND Maquina = 'Cerrado'").Rows(0)(0))
                   ' t_embarques holds two rows under ID 1, one per product, while t_embarquesTEMP
                   ' is emptied.
                   Assert.Equal(2, Ui.Sql("SELECT * FROM t_embarques WHERE ID = 1").Rows.Count)
                   Assert.Equal(0, Ui.Sql("SELECT * FROM t_embarquesTEMP").Rows.Count)
                   ' TextBox4 shows the open shipment's number, as the reload test checks, and it
                   ' is cleared once the shipment closes.
                   Assert.Equal("", Forms.embarques.TextBox4.Text)
               End Sub)
    End Sub

    <Fact>
    Public Sub ClosedReceptionRaisesStockByItsLines()
        Ui.Run(Sub()
                   Prepare()
                   Forms.Mainmenu.RecepcionItem.PerformClick()
                   Forms.Mainmenu.Button1.PerformClick()
                   ' Scanning A1, B1, A1 gives two lines, A1 at 2 and B1 at 1, so row 1 is B1's
                   ' line.
                   Scan(Forms.recepcion.TextBox3, "A1", "B1", "A1")
                   Forms.recepcion.ListView1.FocusedItem = Forms.recepcion.ListView1.Items(1)
                   ' The queued OK confirms the removal prompt that Button3 raises, leaving only
                   ' the A1 line.
                   Ui.Answer(MsgBoxResult.Ok)
                   Forms.recepcion.Button3.PerformClick()
                   Assert.Equal(1, Forms.recepcion.ListView1.Items.Count)
                   ' Button10 lists the suppliers, and picking the first row fills TextBox2 with
                   ' the seeded system supplier.
                   Forms.recepcion.Button10.PerformClick()
                   Pick(Forms.recepcion.ListView2)
                   Assert.Equal("Proveedor de Sistema", Forms.recepcion.TextBox2.Text)
                   Forms.recepcion.Button7.PerformClick()
                   Assert.Contains("Recepcion Guardada con Exito", Ui.Messages)
                   ' Only A1 rises (10 + 2 = 12); B1 was removed before closing and stays at 5.
                   Assert.Equal(12, Stock("A1"))
                   Assert.Equal(5, Stock("B1"))
                   Assert.Equal(1, Ui.Sql("SELECT * FROM t_recepciones WHERE ID = 1 AND Codigo = 'A1' AND Cantidad_Recibida = 2").Rows.Count)
               End Sub)
    End Sub

    <Fact>
    Public Sub CancelledShipmentAndReceptionLeaveStockAlone()
        Ui.Run(Sub()
                   Prepare()
                   ShipmentWithLines()
                   ' Toolbar Button3 cancels the open shipment, and the queued OK answers its
                   ' confirmation; the same is then done for the reception.
                   Ui.Answer(MsgBoxResult.Ok)
                   Forms.Mainmenu.Button3.PerformClick()
                   Forms.Mainmenu.RecepcionItem.PerformClick()
                   Forms.Mainmenu.Button1.PerformClick()
                   Scan(Forms.recepcion.TextBox3, "A1")
                   Ui.Answer(MsgBoxResult.Ok)
                   Forms.Mainmenu.Button3.PerformClick()
                   Assert.Equal(10, Stock("A1"))
                   Assert.Equal(5, Stock("B1"))
                   ' Neither cancellation touched stock, and each of the six shipment and
                   ' reception tables is empty afterwards.
                   For Each table In {"t_emb_detalle", "t_embarquesTEMP", "t_embarques", "t_rec_detalle", "t_recepcionesTEMP", "t_recepciones"}
                       Assert.Equal(0, Ui.Sql("SELECT * FROM " & table).Rows.Count)
                   Next
                   Assert.False(Forms.recepcion.GroupBox2.Visible)
               End Sub)
    End Sub

    <Fact>
    Public Sub HistoryListsClosedShipmentWithLinesAndFiltersTerminal()
        Ui.Run(Sub()
                   Prepare()
                   ShipmentWithLines()
                   Forms.embarques.Button7.PerformClick()
                   ' A second closed row with Maquina 'TERMINAL' is inserted directly, which gives
                   ' the history two rows and gives the terminal filter something to keep.
                   Ui.Exec("INSERT INTO t_emb_detalle (ID, Embarco, Cliente, Fecha, Verificado, Maquina) VALUES (7, 'ter', 'Ferreteria Lopez', '01/01/2026', 1, 'TERMINAL')")
                   Forms.Mainmenu.RegistrosItem.PerformClick()
                   Dim r = Forms.registros
                   Assert.Equal(2, r.ListView1.Items.Count)
                   Assert.Contains("admin", r.ComboBox1.Items.Cast(Of String))
                   ' Focusing and selecting row 1, the shipment closed through the form, fills
                   ' TextBox1 with its number and TextBox3 with its client.
                   r.ListView1.Items(1).Focused = True
                   r.ListView1.Items(1).Selected = True
                   Assert.Equal("1", r.TextBox1.Text)
                   Assert.Equal("Comercial Norte", r.TextBox3.Text)
                   r.Button1.PerformClick()
                   Assert.True(r.GroupBox3.Visible)
                   ' SubItems 1 to 3 are joined as code, quantity and description, then sorted, so
                   ' the assertion does not depend on the order of the list.
                   Assert.Equal({"A1 2 Tornillo", "B1 1 Tuerca"}, r.ListView3.Items.Cast(Of ListViewItem).Select(Function(i) i.SubItems(1).Text & " " & i.SubItems(2).Text & " " & i.SubItems(3).Text).OrderBy(Function(s) s))
                   ' Checking CheckBox1 narrows the list to the TERMINAL row, ID 7.
                   r.CheckBox1.Checked = True
                   Assert.Equal("7", r.ListView1.Items.Cast(Of ListViewItem).Single().Text)
               End Sub)
    End Sub

    <Fact>
    Public Sub UnknownCodeAndClosingWithoutClientAreRefused()
        Ui.Run(Sub()
                   Prepare()
                   Forms.Mainmenu.EmbarquesItem.PerformClick()
                   Forms.Mainmenu.Button1.PerformClick()
                   ' The unknown code is refused without stopping the scans, so A1 still becomes
                   ' the one line.
                   Scan(Forms.embarques.TextBox1, "NOEXISTE", "A1")
                   Assert.Contains("El Producto no Existe en la Base de Datos", Ui.Messages)
                   Assert.Equal(1, Forms.embarques.ListView1.Items.Count)
                   ' Closing without a client is refused: stock stays at 10 and no t_emb_detalle
                   ' row is marked verified.
                   Forms.embarques.Button7.PerformClick()
                   Assert.Contains("Favor de Seleccionar al Cliente", Ui.Messages)
                   Assert.Equal(10, Stock("A1"))
                   Assert.Equal(0, Ui.Sql("SELECT * FROM t_emb_detalle WHERE Verificado = 1").Rows.Count)
               End Sub)
    End Sub

    <Fact>
    Public Sub OpenShipmentIsReloadedAndASecondOneRefused()
        Ui.Run(Sub()
                   Prepare()
                   Forms.Mainmenu.EmbarquesItem.PerformClick()
                   Forms.Mainmenu.Button1.PerformClick()
                   Scan(Forms.embarques.TextBox1, "A1")
               End Sub)
        ' The second Ui.Run signs in with fresh:=False, so the shipment left open by the first run
        ' is still in the tables.
        Ui.Run(Sub()
                   Ui.SignIn(fresh:=False)
                   Forms.Mainmenu.EmbarquesItem.PerformClick()
                   ' Opening Embarques reloads the open shipment, with number 1 and its A1 line.
                   Assert.Equal("1", Forms.embarques.TextBox4.Text)
                   Assert.Equal("A1", Forms.embarques.ListView1.Items(0).Text)
                   Forms.Mainmenu.Button1.PerformClick()
                   ' Button1 is refused while a shipment is open, and t_emb_detalle still holds
                   ' only the one row.
                   Assert.Contains("Existe un Embarque Abierto, Para crear Uno Nuevo Favor de Cerrar el Anterior", Ui.Messages)
                   Assert.Equal(1, Ui.Sql("SELECT * FROM t_emb_detalle").Rows.Count)
               End Sub)
    End Sub
End Class
