''' <summary>
''' Manages product records: it reads, adds, edits and deletes rows of t_productos, and renders
''' product and stock lists into the ListView controls of the productos, stock and popstock forms.
''' Each database routine branches on the shared TIPCON flag. It uses OleDb over DBACC when the flag
''' is 1 and SqlClient over BDEXP otherwise, with matching SQL. Editing runs productolist to fill
''' the grid, prodsele to copy the focused row into productosalta, then prodalta or produpdate to
''' save and refresh. selcat, provcat and medcat turn the names picked in combos that prodcombos
''' fills into keys in Label10 to Label12, which the save routines read.
''' </summary>
Module MODproductos
    ''' <summary>
    ''' Rebuilds productos.ListView1 from the q_productos query, filtered by the search text in
    ''' TextBox7. prodalta, produpdate and proddelete call it after each change, so the grid always
    ''' reflects what was just saved, with the current search text still applied.
    ''' </summary>
    Public Sub productolist()
        Dim limpiador As String
        Dim bddata As New DataTable
        limpiador = productos.TextBox7.Text
        ' Apostrophes become dashes here, just as prodalta and produpdate store them. A search for
        ' O'Ring therefore looks for O-Ring and still finds descriptions saved through this
        ' module.
        limpiador = limpiador.Replace("'", "-")
        ' TIPCON equal to 1 selects the OleDb provider over DBACC; any other value takes the
        ' SqlClient branch over BDEXP. Both branches fill the same DataTable, so the rendering
        ' code after End If is shared.
        If TIPCON = 1 Then
            Dim cmd As OleDb.OleDbCommand
            Dim da As OleDb.OleDbDataAdapter
            cmd = New OleDb.OleDbCommand
            da = New OleDb.OleDbDataAdapter
            ' RadioButton1 chooses a prefix match, otherwise a substring match. With the text tor,
            ' the pattern tor% finds tornillo but not destornillador, while %tor% finds both. An
            ' empty box gives % or %%, which lists every row.
            If productos.RadioButton1.Checked = True Then
                ' OleDb binds each ? placeholder by position, so the parameter name passed below
                ' is only a label and is not matched against the SQL text.
                cmd.CommandText = "SELECT * from q_productos where Descripcion Like ?"
                cmd.Parameters.AddWithValue("@descripcion", limpiador & "%")
            Else
                cmd.CommandText = "SELECT * from q_productos where Descripcion Like ?"
                cmd.Parameters.AddWithValue("@descripcion", "%" & limpiador & "%")
            End If
            cmd.Connection = DBACC
            da = New OleDb.OleDbDataAdapter(cmd)
            ' DataAdapter.Fill opens the connection itself when it is closed and restores its
            ' state afterward, so this read works whether or not DBACC is already open.
            da.Fill(bddata)
        Else
            Dim cmd As SqlClient.SqlCommand
            Dim da As SqlClient.SqlDataAdapter
            cmd = New SqlClient.SqlCommand
            da = New SqlClient.SqlDataAdapter
            If productos.RadioButton1.Checked = True Then
                ' SqlClient binds parameters by name, so @descripcion in the command text must
                ' match the name given to AddWithValue exactly, including the @ sign.
                cmd.CommandText = "SELECT * from q_productos where Descripcion Like @descripcion"
                cmd.Parameters.AddWithValue("@descripcion", limpiador & "%")
            Else
                cmd.CommandText = "SELECT * from q_productos where Descripcion Like @descripcion"
                cmd.Parameters.AddWithValue("@descripcion", "%" & limpiador & "%")
            End If
            cmd.Connection = BDEXP
            da = New SqlClient.SqlDataAdapter(cmd)
            ' Fill behaves the same on BDEXP: a closed connection is opened for the read and
            ' closed again, leaving an open one open.
            da.Fill(bddata)
        End If
        ' ListView.Clear drops items and columns alike, which is why all nine headers are
        ' recreated on every refresh rather than only the items.
        productos.ListView1.Clear()
        Dim header1 As New ColumnHeader
        Dim header2 As New ColumnHeader
        Dim header3 As New ColumnHeader
        Dim header4 As New ColumnHeader
        Dim header5 As New ColumnHeader
        Dim header6 As New ColumnHeader
        Dim header7 As New ColumnHeader
        Dim header8 As New ColumnHeader
        Dim header9 As New ColumnHeader
        ' Widths are in pixels. prodlistcat and prodlistprov build the same nine headers into this
        ' same ListView, so a change to the layout here must be repeated in both to keep the grid
        ' consistent between filters.
        header1.Text = "Codigo"
        header1.Width = 50
        header2.Text = "Categoria"
        header2.Width = 70
        header3.Text = "Descripcion"
        header3.Width = 190
        header4.Text = "Proveedor"
        header4.Width = 100
        header5.Text = "Medida"
        header5.Width = 70
        header6.Text = "Costo"
        header6.Width = 70
        header7.Text = "Precio Venta"
        header7.Width = 100
        header8.Text = "Punto de Reorden"
        header8.Width = 100
        header9.Text = "Stock"
        header9.Width = 80
        productos.ListView1.Columns.Clear()
        productos.ListView1.Columns.Add(header1)
        productos.ListView1.Columns.Add(header2)
        productos.ListView1.Columns.Add(header3)
        productos.ListView1.Columns.Add(header4)
        productos.ListView1.Columns.Add(header5)
        productos.ListView1.Columns.Add(header6)
        productos.ListView1.Columns.Add(header7)
        productos.ListView1.Columns.Add(header8)
        productos.ListView1.Columns.Add(header9)
        ' Details view is what makes the column headers and the subitems of each row visible; in
        ' other views only the first cell would show.
        productos.ListView1.View = View.Details
        For Each row As DataRow In bddata.Rows
            ' The array order must match the headers: the Nombre column of q_productos lands under
            ' Proveedor, Inventario_Minimo under Punto de Reorden and Cantidad under Stock.
            ' ToString turns DBNull into an empty string, so null fields show as blank cells.
            productos.ListView1.Items.Add(New ListViewItem(New String() {row("Codigo").ToString, row("Categoria").ToString, row("Descripcion").ToString, row("Nombre").ToString, row("Medida").ToString, row("Costo").ToString, row("Precio_Venta").ToString, row("Inventario_Minimo").ToString, row("Cantidad").ToString}))
        Next row
    End Sub

    ''' <summary>
    ''' Copies the focused row of productos.ListView1 into the productosalta form and opens that
    ''' form in edit mode; produpdate later writes the edited values back to t_productos.
    ''' </summary>
    Public Sub prodsele()
        ' Locals start empty and are all read before any control on productosalta is touched, so a
        ' failure part-way through the reads leaves that form unchanged.
        Dim vcodigo As String = ""
        Dim vcategoria As String = ""
        Dim vdescripcion As String = ""
        Dim vproveedor As String = ""
        Dim vmedida As String = ""
        Dim vcosto As String = ""
        Dim vprecioventa As String = ""
        Dim vpuntoreorden As String = ""
        Dim vstock As String = ""
        Try
            ' SubItems 0 to 8 follow the column order built in productolist, so changing that
            ' order there shifts every field read here. With no focused item, FocusedItem is
            ' Nothing: a message is shown and no edit form opens.
            vcodigo = productos.ListView1.Items(productos.ListView1.FocusedItem.Index).SubItems(0).Text
            vcategoria = productos.ListView1.Items(productos.ListView1.FocusedItem.Index).SubItems(1).Text
            vdescripcion = productos.ListView1.Items(productos.ListView1.FocusedItem.Index).SubItems(2).Text
            vproveedor = productos.ListView1.Items(productos.ListView1.FocusedItem.Index).SubItems(3).Text
            vmedida = productos.ListView1.Items(productos.ListView1.FocusedItem.Index).SubItems(4).Text
            vcosto = productos.ListView1.Items(productos.ListView1.FocusedItem.Index).SubItems(5).Text
            vprecioventa = productos.ListView1.Items(productos.ListView1.FocusedItem.Index).SubItems(6).Text
            vpuntoreorden = productos.ListView1.Items(productos.ListView1.FocusedItem.Index).SubItems(7).Text
            vstock = productos.ListView1.Items(productos.ListView1.FocusedItem.Index).SubItems(8).Text
        Catch ex As Exception
            MsgBox("Selecciona un articulo a editar", MsgBoxStyle.Information)
            Exit Sub
        End Try

        ' Only the combo texts are filled here; produpdate reads the keys in Label10 to Label12,
        ' which selcat, provcat and medcat derive from these texts. Any failure while opening the
        ' form is reported with the exception's own message.
        Try
            productosalta.TextBox1.Text = vcodigo
            productosalta.ComboBox1.Text = vcategoria
            productosalta.TextBox2.Text = vdescripcion
            productosalta.ComboBox2.Text = vproveedor
            productosalta.ComboBox3.Text = vmedida
            productosalta.TextBox3.Text = vcosto
            productosalta.TextBox4.Text = vprecioventa
            productosalta.TextBox5.Text = vpuntoreorden
            productosalta.TextBox6.Text = vstock
            ' Buttons 1 to 4 on Mainmenu stay disabled while productosalta is open; prodalta and
            ' produpdate enable them again after a successful save.
            Mainmenu.Button1.Enabled = False
            Mainmenu.Button2.Enabled = False
            Mainmenu.Button3.Enabled = False
            Mainmenu.Button4.Enabled = False
            ' productos is hidden rather than closed, so its list and search state survive while
            ' editing; prodalta and produpdate show it again afterward.
            productos.Hide()
            ' productosalta becomes an MDI child of Mainmenu placed at left 0, top 88, the same
            ' spot where productos is shown again after a save.
            productosalta.MdiParent = Mainmenu
            productosalta.StartPosition = "0,0"
            productosalta.Left = 0
            productosalta.Top = 88
            ' This routine shows Button1 and hides Button5 on productosalta; no other routine in
            ' this module changes either of them.
            productosalta.Button1.Visible = True
            productosalta.Button5.Visible = False
            ' The code box is locked because produpdate uses its text as the key in the WHERE
            ' clause; an edited code would target a different row or none.
            productosalta.TextBox1.Enabled = False
            productosalta.Show()

        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Sub

    ''' <summary>
    ''' Validates productosalta, refuses a duplicate Codigo, inserts one row into t_productos, then
    ''' clears the form and returns to the refreshed productos list.
    ''' </summary>
    Public Sub prodalta()
        ' When trialsis is 1 the count is skipped. Any other value reads every row of t_productos
        ' and stops the add once there are 10 or more. A table with 9 rows still accepts one more,
        ' and then further adds are blocked.
        If trialsis = 1 Then
        Else
            Dim bddata As New DataTable
            If TIPCON = 1 Then
                Dim cmd As OleDb.OleDbCommand
                Dim da As OleDb.OleDbDataAdapter
                cmd = New OleDb.OleDbCommand
                da = New OleDb.OleDbDataAdapter
                cmd.CommandText = "SELECT * from t_productos"
                cmd.Connection = DBACC
                da = New OleDb.OleDbDataAdapter(cmd)
                da.Fill(bddata)
            Else
                Dim cmd As SqlClient.SqlCommand
                Dim da As SqlClient.SqlDataAdapter
                cmd = New SqlClient.SqlCommand
                da = New SqlClient.SqlDataAdapter
                cmd.CommandText = "SELECT * from t_productos"
                cmd.Connection = BDEXP
                da = New SqlClient.SqlDataAdapter(cmd)
                da.Fill(bddata)
            End If
            If bddata.Rows.Count >= 10 Then
                MsgBox("Limitacion de Trial", MsgBoxStyle.Critical, "Trial")
                Exit Sub
            End If
        End If
        ' Categoria, Proveedor and Medida come from Label10 to Label12, the keys written by
        ' selcat, provcat and medcat, not from the visible combo text. The Categoria check below
        ' therefore passes only once Label10 holds a value.
        Dim Vcodigo As String
        Dim Vcategoria As String
        Dim Vdescri As String
        Dim Vproveedor As String
        Dim Vmedida As String
        Dim Vpreorden As String
        Dim Vstock As String
        Vcodigo = productosalta.TextBox1.Text
        Vcategoria = productosalta.Label10.Text
        Vdescri = productosalta.TextBox2.Text
        Vproveedor = productosalta.Label11.Text
        Vmedida = productosalta.Label12.Text
        Vpreorden = productosalta.TextBox5.Text
        Vstock = productosalta.TextBox6.Text
        ' Fields are checked in form order, and the first empty one gets a message and focus, so
        ' at most one message appears per attempt. Costo and Precio_Venta are not among these
        ' checks.
        If Vcodigo = "" Then
            MsgBox("El Campo Codigo es Necesario")
            productosalta.TextBox1.Focus()
            Exit Sub
        Else
            If Vcategoria = "" Then
                MsgBox("El Campo Categoria es Necesario")
                productosalta.ComboBox1.Focus()
                Exit Sub
            Else
                If Vdescri = "" Then
                    MsgBox("El Campo Descripcion es Necesario")
                    productosalta.TextBox2.Focus()
                    Exit Sub
                Else
                    If Vproveedor = "" Then
                        MsgBox("El Campo Proveedor es Necesario")
                        productosalta.ComboBox2.Focus()
                        Exit Sub
                    Else
                        If Vmedida = "" Then
                            MsgBox("El Campo Medida es Necesario")
                            productosalta.ComboBox3.Focus()
                            Exit Sub
                        Else
                            If Vpreorden = "" Then
                                MsgBox("El Campo Punto de Reorden es Necesario")
                                productosalta.TextBox5.Focus()
                                Exit Sub
                            Else
                                If Vstock = "" Then
                                    MsgBox("El Campo Stock es Necesario")
                                    productosalta.TextBox6.Focus()
                                    Exit Sub
                                Else
                                    ' Apostrophes in code and description are stored as dashes,
                                    ' matching the cleaning applied to search text in productolist
                                    ' and stocklistfound. A code entered as A'1 is both checked
                                    ' for duplicates and saved as A-1.
                                    Vcodigo = Vcodigo.Replace("'", "-")
                                    Vdescri = Vdescri.Replace("'", "-")
                                    Dim Vcosto As Decimal
                                    Dim Vprecio As Decimal
                                    ' Convert.ToDecimal parses cost and price with the current
                                    ' culture's decimal separator, so they reach the database as
                                    ' Decimal values rather than text.
                                    Vcosto = Convert.ToDecimal(productosalta.TextBox3.Text)
                                    Vprecio = Convert.ToDecimal(productosalta.TextBox4.Text)
                                    Dim bddata As New DataTable
                                    If TIPCON = 1 Then
                                        Dim cmd As OleDb.OleDbCommand
                                        Dim da As OleDb.OleDbDataAdapter
                                        cmd = New OleDb.OleDbCommand
                                        da = New OleDb.OleDbDataAdapter
                                        ' Duplicate check: if a row with the cleaned code already
                                        ' exists in t_productos, the insert is stopped with a
                                        ' warning and the form stays filled for correction.
                                        cmd.CommandText = "SELECT * from t_productos where Codigo=?"
                                        cmd.Parameters.AddWithValue("@codigo", Vcodigo)
                                        cmd.Connection = DBACC
                                        da = New OleDb.OleDbDataAdapter(cmd)
                                        da.Fill(bddata)
                                        If bddata.Rows.Count = 0 Then
                                            cmd.CommandText = " INSERT INTO t_productos ([Codigo],[Categoria], [Descripcion], [Proveedor], [Medida], [Costo], [Precio_Venta], [Inventario_Minimo], [Cantidad] ) Values (?,?,?,?,?,?,?,?,?)"
                                            ' The SELECT's @codigo parameter must be cleared
                                            ' before the nine insert values are added. With
                                            ' OleDb's positional binding, a leftover parameter
                                            ' would shift every value by one column.
                                            cmd.Parameters.Clear()
                                            ' Parameters must follow the column list order, since
                                            ' each ? takes the next parameter in the collection.
                                            cmd.Parameters.AddWithValue("@codigo", Vcodigo)
                                            cmd.Parameters.AddWithValue("@categoria", Vcategoria)
                                            cmd.Parameters.AddWithValue("@descripcion", Vdescri)
                                            cmd.Parameters.AddWithValue("@proveedor", Vproveedor)
                                            cmd.Parameters.AddWithValue("@medida", Vmedida)
                                            cmd.Parameters.AddWithValue("@costo", Vcosto)
                                            cmd.Parameters.AddWithValue("@precio", Vprecio)
                                            ' Punto de reorden and stock are passed as the raw
                                            ' text strings, unlike cost and price, which were
                                            ' converted to Decimal first.
                                            cmd.Parameters.AddWithValue("@minimo", Vpreorden)
                                            cmd.Parameters.AddWithValue("@cantidad", Vstock)
                                            ' ExecuteNonQuery, unlike Fill, does not open the
                                            ' connection itself, so DBACC must already be open
                                            ' when the insert runs.
                                            cmd.ExecuteNonQuery()
                                        Else
                                            MsgBox("El Codigo: " & Vcodigo & " Ya Existe en los Registros", MsgBoxStyle.Exclamation, "ARTICULO EXISTENTE")
                                            Exit Sub
                                        End If
                                    Else
                                        Dim cmd As SqlClient.SqlCommand
                                        Dim da As SqlClient.SqlDataAdapter
                                        cmd = New SqlClient.SqlCommand
                                        da = New SqlClient.SqlDataAdapter
                                        cmd.CommandText = "SELECT * from t_productos where Codigo=@codigo"
                                        cmd.Parameters.AddWithValue("@codigo", Vcodigo)
                                        cmd.Connection = BDEXP
                                        da = New SqlClient.SqlDataAdapter(cmd)
                                        da.Fill(bddata)
                                        If bddata.Rows.Count = 0 Then
                                            ' Same insert as the OleDb branch, but SqlClient
                                            ' matches parameters by name, so the order of the Add
                                            ' calls is not significant. Parameters.Clear still
                                            ' matters, because adding @codigo a second time would
                                            ' duplicate the name.
                                            cmd.CommandText = " INSERT INTO t_productos ([Codigo],[Categoria], [Descripcion], [Proveedor], [Medida], [Costo], [Precio_Venta], [Inventario_Minimo], [Cantidad] ) Values (@codigo,@categoria,@descripcion,@proveedor,@medida,@costo,@precio,@minimo,@cantidad)"
                                            cmd.Parameters.Clear()
                                            cmd.Parameters.AddWithValue("@codigo", Vcodigo)
                                            cmd.Parameters.AddWithValue("@categoria", Vcategoria)
                                            cmd.Parameters.AddWithValue("@descripcion", Vdescri)
                                            cmd.Parameters.AddWithValue("@proveedor", Vproveedor)
                                            cmd.Parameters.AddWithValue("@medida", Vmedida)
                                            cmd.Parameters.AddWithValue("@costo", Vcosto)
                                            cmd.Parameters.AddWithValue("@precio", Vprecio)
                                            cmd.Parameters.AddWithValue("@minimo", Vpreorden)
                                            cmd.Parameters.AddWithValue("@cantidad", Vstock)
                                            cmd.ExecuteNonQuery()
                                        Else
                                            MsgBox("El Codigo: " & Vcodigo & " Ya Existe en los Registros", MsgBoxStyle.Exclamation, "ARTICULO EXISTENTE")
                                            Exit Sub
                                        End If
                                    End If

                                    ' Form reset and list refresh run only after a successful
                                    ' insert; every validation or duplicate exit above leaves the
                                    ' form as the user typed it.
                                    MsgBox("Registro Guardado Correctamente", MsgBoxStyle.MsgBoxRight)
                                    productosalta.ComboBox1.Text = ""
                                    productosalta.ComboBox2.Text = ""
                                    productosalta.ComboBox3.Text = ""
                                    productosalta.TextBox1.Text = ""
                                    productosalta.TextBox2.Text = ""
                                    productosalta.TextBox3.Text = ""
                                    productosalta.TextBox4.Text = ""
                                    productosalta.TextBox5.Text = ""
                                    productosalta.TextBox6.Text = ""
                                    Mainmenu.Button1.Enabled = True
                                    Mainmenu.Button2.Enabled = True
                                    Mainmenu.Button3.Enabled = True
                                    Mainmenu.Button4.Enabled = True
                                    ' productolist reuses the current search text and radio choice
                                    ' on productos, so the refreshed list keeps the same filter
                                    ' the user had applied.
                                    productolist()
                                    productosalta.Hide()
                                    Mainmenu.TextBox2.Text = "articulos"
                                    productos.MdiParent = Mainmenu
                                    productos.StartPosition = "0,0"
                                    productos.Left = 0
                                    productos.Top = 88
                                    productos.Show()
                                End If
                            End If
                        End If
                    End If
                End If
            End If
        End If
    End Sub

    ''' <summary>
    ''' Saves edits from productosalta over the t_productos row whose Codigo matches TextBox1, using
    ''' the same required-field checks as prodalta. There is no existence check, so a code with no
    ''' matching row updates nothing and still reports success.
    ''' </summary>
    Public Sub produpdate()
        Dim Vcodigo As String
        Dim Vcategoria As String
        Dim Vdescri As String
        Dim Vproveedor As String
        Dim Vmedida As String
        Dim Vpreorden As String
        Dim Vstock As String
        ' Reads the same sources as prodalta: keys from Label10 to Label12 and raw text for the
        ' remaining fields.
        Vcodigo = productosalta.TextBox1.Text
        Vcategoria = productosalta.Label10.Text
        Vdescri = productosalta.TextBox2.Text
        Vproveedor = productosalta.Label11.Text
        Vmedida = productosalta.Label12.Text
        Vpreorden = productosalta.TextBox5.Text
        Vstock = productosalta.TextBox6.Text

        If Vcodigo = "" Then
            MsgBox("El Campo Codigo es Necesario")
            productosalta.TextBox1.Focus()
            Exit Sub
        Else
            If Vcategoria = "" Then
                MsgBox("El Campo Categoria es Necesario")
                productosalta.ComboBox1.Focus()
                Exit Sub
            Else
                If Vdescri = "" Then
                    MsgBox("El Campo Descripcion es Necesario")
                    productosalta.TextBox2.Focus()
                    Exit Sub
                Else
                    If Vproveedor = "" Then
                        MsgBox("El Campo Proveedor es Necesario")
                        productosalta.ComboBox2.Focus()
                        Exit Sub
                    Else
                        If Vmedida = "" Then
                            MsgBox("El Campo Medida es Necesario")
                            productosalta.ComboBox3.Focus()
                            Exit Sub
                        Else
                            If Vpreorden = "" Then
                                MsgBox("El Campo Punto de Reorden es Necesario")
                                productosalta.TextBox5.Focus()
                                Exit Sub
                            Else
                                If Vstock = "" Then
                                    MsgBox("El Campo Stock es Necesario")
                                    productosalta.TextBox6.Focus()
                                    Exit Sub
                                Else
                                    Dim Vcosto As Decimal
                                    Dim Vprecio As Decimal
                                    Vcosto = Convert.ToDecimal(productosalta.TextBox3.Text)
                                    Vprecio = Convert.ToDecimal(productosalta.TextBox4.Text)
                                    ' The code is cleaned exactly as prodalta cleaned it on
                                    ' insert, so the WHERE clause matches the stored form of a
                                    ' code that contained an apostrophe.
                                    Vcodigo = Vcodigo.Replace("'", "-")
                                    Vdescri = Vdescri.Replace("'", "-")
                                    If TIPCON = 1 Then
                                        Dim cmd As OleDb.OleDbCommand
                                        cmd = New OleDb.OleDbCommand
                                        ' The nine ? placeholders are filled by position: the
                                        ' eight SET values in order, then @codigo last for the
                                        ' WHERE clause. Moving Codigo elsewhere in the statement
                                        ' requires moving its Add call to the same position.
                                        cmd.CommandText = "UPDATE t_productos SET Categoria = ?, Descripcion = ?, Proveedor = ?, Medida = ?, Costo = ?, Precio_Venta = ?, Inventario_Minimo = ?, Cantidad = ? where Codigo = ?"
                                        cmd.Parameters.AddWithValue("@categoria", Vcategoria)
                                        cmd.Parameters.AddWithValue("@descripcion", Vdescri)
                                        cmd.Parameters.AddWithValue("@proveedor", Vproveedor)
                                        cmd.Parameters.AddWithValue("@medida", Vmedida)
                                        cmd.Parameters.AddWithValue("@costo", Vcosto)
                                        cmd.Parameters.AddWithValue("@precio", Vprecio)
                                        cmd.Parameters.AddWithValue("@minimo", Vpreorden)
                                        cmd.Parameters.AddWithValue("@cantidad", Vstock)
                                        cmd.Parameters.AddWithValue("@codigo", Vcodigo)
                                        cmd.Connection = DBACC
                                        ' As in prodalta, ExecuteNonQuery needs the connection
                                        ' already open; the same holds for BDEXP in the SqlClient
                                        ' branch.
                                        cmd.ExecuteNonQuery()
                                    Else
                                        Dim cmd As SqlClient.SqlCommand
                                        cmd = New SqlClient.SqlCommand
                                        ' Named parameters here, so the order of the Add calls
                                        ' does not affect which value goes to which column.
                                        cmd.CommandText = "UPDATE t_productos SET Categoria = @categoria, Descripcion = @descripcion, Proveedor = @proveedor, Medida = @medida, Costo = @costo, Precio_Venta = @precio, Inventario_Minimo = @minimo, Cantidad = @cantidad where Codigo = @codigo"
                                        cmd.Parameters.AddWithValue("@categoria", Vcategoria)
                                        cmd.Parameters.AddWithValue("@descripcion", Vdescri)
                                        cmd.Parameters.AddWithValue("@proveedor", Vproveedor)
                                        cmd.Parameters.AddWithValue("@medida", Vmedida)
                                        cmd.Parameters.AddWithValue("@costo", Vcosto)
                                        cmd.Parameters.AddWithValue("@precio", Vprecio)
                                        cmd.Parameters.AddWithValue("@minimo", Vpreorden)
                                        cmd.Parameters.AddWithValue("@cantidad", Vstock)
                                        cmd.Parameters.AddWithValue("@codigo", Vcodigo)
                                        cmd.Connection = BDEXP
                                        cmd.ExecuteNonQuery()
                                    End If

                                    ' Unlike prodalta, the form fields are not cleared after the
                                    ' update; productosalta is hidden with its values still in
                                    ' place.
                                    MsgBox("Producto Actualizado Correctamente", MsgBoxStyle.Information)
                                    productolist()
                                    ' Re-enables the Mainmenu buttons that prodsele disabled when
                                    ' the edit form was opened.
                                    Mainmenu.Button1.Enabled = True
                                    Mainmenu.Button2.Enabled = True
                                    Mainmenu.Button3.Enabled = True
                                    Mainmenu.Button4.Enabled = True
                                    productosalta.Hide()
                                    productos.MdiParent = Mainmenu
                                    productos.StartPosition = "0,0"
                                    productos.Left = 0
                                    productos.Top = 88
                                    productos.Show()
                                End If
                            End If
                        End If
                    End If
                End If
            End If
        End If
    End Sub

    ''' <summary>
    ''' Deletes the t_productos row whose Codigo is in productos.id after an OK/Cancel confirmation,
    ''' then refreshes the products grid.
    ''' </summary>
    Public Sub proddelete()
        Dim id As String
        id = productos.id.Text
        ' An empty id means no record was chosen; only a message is shown and nothing is sent to
        ' the database.
        If id = "" Then
            MsgBox("Selecciona Un Registro a Eliminar Primero", MsgBoxStyle.Information)
        Else
            Dim resp As Integer
            ' Only OK deletes.
            resp = MsgBox("Estas Seguro de Borrar Este Registro?", MsgBoxStyle.OkCancel, "Atencion!!! Se borrara Registro")
            If resp = MsgBoxResult.Ok Then
                If TIPCON = 1 Then
                    Dim cmd As OleDb.OleDbCommand
                    cmd = New OleDb.OleDbCommand
                    ' The Delete * form is Access SQL for the OleDb path; the SqlClient branch
                    ' uses the standard DELETE FROM form.
                    cmd.CommandText = "Delete * from t_productos where Codigo = ?"
                    cmd.Parameters.AddWithValue("@codigo", id)
                    cmd.Connection = DBACC
                    cmd.ExecuteNonQuery()
                Else
                    Dim cmd As SqlClient.SqlCommand
                    cmd = New SqlClient.SqlCommand
                    cmd.CommandText = "Delete from t_productos where Codigo = @codigo"
                    cmd.Parameters.AddWithValue("@codigo", id)
                    cmd.Connection = BDEXP
                    cmd.ExecuteNonQuery()
                End If
                MsgBox("Registro Eliminado", MsgBoxStyle.MsgBoxRight)
                ' Clearing id after the refresh means a second click asks for a new selection
                ' instead of acting on the same code again.
                productolist()
                productos.id.Text = ""
            End If
        End If
    End Sub

    ''' <summary>
    ''' Loads category, supplier and measure names into ComboBox1, ComboBox2 and ComboBox3 of
    ''' productosalta from t_categorias, t_proveedores and t_medidas, reusing one DataTable for all
    ''' three reads.
    ''' </summary>
    Public Sub prodcombos()
        Dim vcampo As String
        Dim datos As New DataTable
        Dim contdats As Integer
        If TIPCON = 1 Then
            Dim cmd As OleDb.OleDbCommand
            Dim da As OleDb.OleDbDataAdapter
            cmd = New OleDb.OleDbCommand
            da = New OleDb.OleDbDataAdapter
            cmd.CommandText = "SELECT * from t_categorias"
            cmd.Connection = DBACC
            da = New OleDb.OleDbDataAdapter(cmd)
            da.Fill(datos)
        Else
            Dim cmd As SqlClient.SqlCommand
            Dim da As SqlClient.SqlDataAdapter
            cmd = New SqlClient.SqlCommand
            da = New SqlClient.SqlDataAdapter
            cmd.CommandText = "SELECT * from t_categorias"
            cmd.Connection = BDEXP
            da = New SqlClient.SqlDataAdapter(cmd)
            da.Fill(datos)
        End If
        ' contdats walks the rows by index in step with the For Each, so row N's Categoria becomes
        ' item N. The combo is cleared first, so repeated calls do not duplicate entries.
        contdats = 0
        productosalta.ComboBox1.Items.Clear()
        For Each row As DataRow In datos.Rows
            vcampo = datos.Rows(contdats).Item("Categoria").ToString
            productosalta.ComboBox1.Items.Add(vcampo)
            contdats = contdats + 1
        Next row
        ' Clear empties the rows only. The next Fill adds the t_proveedores columns alongside the
        ' existing ones, and the loop below reads just Nombre.
        datos.Clear()
        If TIPCON = 1 Then
            Dim cmd As OleDb.OleDbCommand
            Dim da As OleDb.OleDbDataAdapter
            cmd = New OleDb.OleDbCommand
            da = New OleDb.OleDbDataAdapter
            cmd.CommandText = "SELECT * from t_proveedores"
            cmd.Connection = DBACC
            da = New OleDb.OleDbDataAdapter(cmd)
            da.Fill(datos)
        Else
            Dim cmd As SqlClient.SqlCommand
            Dim da As SqlClient.SqlDataAdapter
            cmd = New SqlClient.SqlCommand
            da = New SqlClient.SqlDataAdapter
            cmd.CommandText = "SELECT * from t_proveedores"
            cmd.Connection = BDEXP
            da = New SqlClient.SqlDataAdapter(cmd)
            da.Fill(datos)
        End If
        contdats = 0
        productosalta.ComboBox2.Items.Clear()
        For Each row As DataRow In datos.Rows
            vcampo = datos.Rows(contdats).Item("Nombre").ToString
            productosalta.ComboBox2.Items.Add(vcampo)
            contdats = contdats + 1
        Next row
        datos.Clear()
        If TIPCON = 1 Then
            Dim cmd As OleDb.OleDbCommand
            Dim da As OleDb.OleDbDataAdapter
            cmd = New OleDb.OleDbCommand
            da = New OleDb.OleDbDataAdapter
            cmd.CommandText = "SELECT * from t_medidas"
            cmd.Connection = DBACC
            da = New OleDb.OleDbDataAdapter(cmd)
            da.Fill(datos)
        Else
            Dim cmd As SqlClient.SqlCommand
            Dim da As SqlClient.SqlDataAdapter
            cmd = New SqlClient.SqlCommand
            da = New SqlClient.SqlDataAdapter
            cmd.CommandText = "SELECT * from t_medidas"
            cmd.Connection = BDEXP
            da = New SqlClient.SqlDataAdapter(cmd)
            da.Fill(datos)
        End If
        contdats = 0
        productosalta.ComboBox3.Items.Clear()
        For Each row As DataRow In datos.Rows
            ' Measure names come from the Medida column; medcat later maps the chosen name back to
            ' its ID for saving.
            vcampo = datos.Rows(contdats).Item("Medida").ToString
            productosalta.ComboBox3.Items.Add(vcampo)
            contdats = contdats + 1
        Next row
    End Sub

    ''' <summary>
    ''' Maps the category name in productosalta.ComboBox1 to its t_categorias ID and stores it in
    ''' Label10, which prodalta and produpdate read as the Categoria value.
    ''' </summary>
    Public Sub selcat()
        Dim vcategoria As String
        Dim datoscat As New DataTable
        vcategoria = productosalta.ComboBox1.Text
        ' An empty combo exits early and leaves Label10 as it was, so a previously resolved key
        ' stays in place.
        If vcategoria = "" Then
            Exit Sub
        End If
        If TIPCON = 1 Then
            Dim cmd As OleDb.OleDbCommand
            Dim da As OleDb.OleDbDataAdapter
            cmd = New OleDb.OleDbCommand
            da = New OleDb.OleDbDataAdapter
            cmd.CommandText = "SELECT * from t_categorias where Categoria = ?"
            cmd.Parameters.AddWithValue("@categoria", vcategoria)
            cmd.Connection = DBACC
            da = New OleDb.OleDbDataAdapter(cmd)
            da.Fill(datoscat)
        Else
            Dim cmd As SqlClient.SqlCommand
            Dim da As SqlClient.SqlDataAdapter
            cmd = New SqlClient.SqlCommand
            da = New SqlClient.SqlDataAdapter
            cmd.CommandText = "SELECT * from t_categorias where Categoria = @categoria"
            cmd.Parameters.AddWithValue("@categoria", vcategoria)
            cmd.Connection = BDEXP
            da = New SqlClient.SqlDataAdapter(cmd)
            da.Fill(datoscat)
        End If
        ' Rows(0) takes the first match when several categories share the same name.
        productosalta.Label10.Text = datoscat.Rows(0).Item("ID").ToString

    End Sub

    ''' <summary>
    ''' Same lookup for suppliers: the Nombre in ComboBox2 is matched exactly in t_proveedores, and
    ''' its N_Proveedor value goes to Label11, the Proveedor value saved by prodalta and produpdate.
    ''' </summary>
    Public Sub provcat()
        Dim vproveedor As String
        Dim datosprov As New DataTable
        vproveedor = productosalta.ComboBox2.Text
        If vproveedor = "" Then
            Exit Sub
        End If
        If TIPCON = 1 Then
            Dim cmd As OleDb.OleDbCommand
            Dim da As OleDb.OleDbDataAdapter
            cmd = New OleDb.OleDbCommand
            da = New OleDb.OleDbDataAdapter
            cmd.CommandText = "SELECT * from t_proveedores where Nombre = ?"
            cmd.Parameters.AddWithValue("@nombre", vproveedor)
            cmd.Connection = DBACC
            da = New OleDb.OleDbDataAdapter(cmd)
            da.Fill(datosprov)
        Else
            Dim cmd As SqlClient.SqlCommand
            Dim da As SqlClient.SqlDataAdapter
            cmd = New SqlClient.SqlCommand
            da = New SqlClient.SqlDataAdapter
            cmd.CommandText = "SELECT * from t_proveedores where Nombre = @nombre"
            cmd.Parameters.AddWithValue("@nombre", vproveedor)
            cmd.Connection = BDEXP
            da = New SqlClient.SqlDataAdapter(cmd)
            da.Fill(datosprov)
        End If
        productosalta.Label11.Text = datosprov.Rows(0).Item("N_Proveedor").ToString
    End Sub
    ''' <summary>
    ''' Same lookup for measures: the Medida text in ComboBox3 is matched in t_medidas, and the ID
    ''' of the first match is written to Label12.
    ''' </summary>
    Public Sub medcat()
        Dim vmed As String
        Dim datosmed As New DataTable
        vmed = productosalta.ComboBox3.Text
        If vmed = "" Then
            Exit Sub
        End If
        If TIPCON = 1 Then
            Dim cmd As OleDb.OleDbCommand
            Dim da As OleDb.OleDbDataAdapter
            cmd = New OleDb.OleDbCommand
            da = New OleDb.OleDbDataAdapter
            cmd.CommandText = "SELECT * from t_medidas where Medida = ?"
            cmd.Parameters.AddWithValue("@medida", vmed)
            cmd.Connection = DBACC
            da = New OleDb.OleDbDataAdapter(cmd)
            da.Fill(datosmed)
        Else
            Dim cmd As SqlClient.SqlCommand
            Dim da As SqlClient.SqlDataAdapter
            cmd = New SqlClient.SqlCommand
            da = New SqlClient.SqlDataAdapter
            cmd.CommandText = "SELECT * from t_medidas where Medida = @medida"
            cmd.Parameters.AddWithValue("@medida", vmed)
            cmd.Connection = BDEXP
            da = New SqlClient.SqlDataAdapter(cmd)
            da.Fill(datosmed)
        End If
        productosalta.Label12.Text = datosmed.Rows(0).Item("ID").ToString
    End Sub

    ''' <summary>
    ''' Fills popstock.ListView1 with products at or below their reorder point. All of q_productos
    ''' is read, and the filter is applied row by row in code rather than in the SQL.
    ''' </summary>
    Public Sub popstocklist()
        Dim bddata As New DataTable
        If TIPCON = 1 Then
            Dim cmd As OleDb.OleDbCommand
            Dim da As OleDb.OleDbDataAdapter
            cmd = New OleDb.OleDbCommand
            da = New OleDb.OleDbDataAdapter
            cmd.CommandText = "SELECT * from q_productos"
            cmd.Connection = DBACC
            da = New OleDb.OleDbDataAdapter(cmd)
            da.Fill(bddata)
        Else
            Dim cmd As SqlClient.SqlCommand
            Dim da As SqlClient.SqlDataAdapter
            cmd = New SqlClient.SqlCommand
            da = New SqlClient.SqlDataAdapter
            cmd.CommandText = "SELECT * from q_productos"
            cmd.Connection = BDEXP
            da = New SqlClient.SqlDataAdapter(cmd)
            da.Fill(bddata)
        End If
        ' Clearing items and columns together lets the six-column header set be rebuilt cleanly on
        ' each call.
        popstock.ListView1.Clear()
        Dim header1 As New ColumnHeader
        Dim header2 As New ColumnHeader
        Dim header3 As New ColumnHeader
        Dim header4 As New ColumnHeader
        Dim header5 As New ColumnHeader
        Dim header6 As New ColumnHeader
        header1.Text = "Codigo"
        header1.Width = 95
        header2.Text = "Categoria"
        header2.Width = 120
        header3.Text = "Descripcion"
        header3.Width = 220
        header4.Text = "Medida"
        header4.Width = 100
        header5.Text = "Punto de Reorden"
        header5.Width = 100
        header6.Text = "Stock"
        header6.Width = 100
        popstock.ListView1.Columns.Clear()
        popstock.ListView1.Columns.Add(header1)
        popstock.ListView1.Columns.Add(header2)
        popstock.ListView1.Columns.Add(header3)
        popstock.ListView1.Columns.Add(header4)
        popstock.ListView1.Columns.Add(header5)
        popstock.ListView1.Columns.Add(header6)
        popstock.ListView1.View = View.Details
        Dim minimo As Integer
        Dim cantidad As Integer
        For Each row As DataRow In bddata.Rows
            ' Both values go through ToString and are converted to Integer on assignment before
            ' the comparison.
            minimo = row("Inventario_Minimo").ToString
            cantidad = row("Cantidad").ToString
            ' The comparison includes equality. With Inventario_Minimo 5, a Cantidad of 5 or 3 is
            ' listed and a Cantidad of 6 is not.
            If minimo >= cantidad Then
                ' Six cells in header order; supplier, cost and price are left out of this view.
                popstock.ListView1.Items.Add(New ListViewItem(New String() {row("Codigo").ToString, row("Categoria").ToString, row("Descripcion").ToString, row("Medida").ToString, row("Inventario_Minimo").ToString, row("Cantidad").ToString}))
            End If
        Next row
    End Sub

    ''' <summary>
    ''' Fills stock.ListView1 with every row of c_productos in seven columns, without cost or price.
    ''' stocklistfound, stocklistcat and stocklistprov produce the same layout with a filter.
    ''' </summary>
    Public Sub stocklist()
        Dim bddata As New DataTable
        If TIPCON = 1 Then
            Dim cmd As OleDb.OleDbCommand
            Dim da As OleDb.OleDbDataAdapter
            cmd = New OleDb.OleDbCommand
            da = New OleDb.OleDbDataAdapter
            cmd.CommandText = "SELECT * from c_productos"
            cmd.Connection = DBACC
            da = New OleDb.OleDbDataAdapter(cmd)
            da.Fill(bddata)
        Else
            Dim cmd As SqlClient.SqlCommand
            Dim da As SqlClient.SqlDataAdapter
            cmd = New SqlClient.SqlCommand
            da = New SqlClient.SqlDataAdapter
            cmd.CommandText = "SELECT * from c_productos"
            cmd.Connection = BDEXP
            da = New SqlClient.SqlDataAdapter(cmd)
            da.Fill(bddata)
        End If
        stock.ListView1.Clear()
        Dim header1 As New ColumnHeader
        Dim header2 As New ColumnHeader
        Dim header3 As New ColumnHeader
        Dim header4 As New ColumnHeader
        Dim header5 As New ColumnHeader
        Dim header6 As New ColumnHeader
        Dim header7 As New ColumnHeader
        ' These seven headers are repeated in the three filtered stock routines and must stay in
        ' step with the cell arrays built from c_productos.
        header1.Text = "Codigo"
        header1.Width = 75
        header2.Text = "Categoria"
        header2.Width = 100
        header3.Text = "Descripcion"
        header3.Width = 210
        header4.Text = "Proveedor"
        header4.Width = 110
        header5.Text = "Medida"
        header5.Width = 70
        header6.Text = "Punto de Reorden"
        header6.Width = 100
        header7.Text = "Stock"
        header7.Width = 80
        stock.ListView1.Columns.Clear()
        stock.ListView1.Columns.Add(header1)
        stock.ListView1.Columns.Add(header2)
        stock.ListView1.Columns.Add(header3)
        stock.ListView1.Columns.Add(header4)
        stock.ListView1.Columns.Add(header5)
        stock.ListView1.Columns.Add(header6)
        stock.ListView1.Columns.Add(header7)
        stock.ListView1.View = View.Details
        For Each row As DataRow In bddata.Rows
            ' Seven cells in header order; Nombre from c_productos fills the Proveedor column.
            stock.ListView1.Items.Add(New ListViewItem(New String() {row("Codigo").ToString, row("Categoria").ToString, row("Descripcion").ToString, row("Nombre").ToString, row("Medida").ToString, row("Inventario_Minimo").ToString, row("Cantidad").ToString}))
        Next row
    End Sub

    ''' <summary>
    ''' Fills the category and supplier filter combos on both the stock and productos forms from one
    ''' read of each table, so both forms offer the same choices.
    ''' </summary>
    Public Sub combosstock()
        Dim vcampo As String
        Dim datos As New DataTable
        Dim contdats As Integer

        If TIPCON = 1 Then
            Dim cmd As OleDb.OleDbCommand
            Dim da As OleDb.OleDbDataAdapter
            cmd = New OleDb.OleDbCommand
            da = New OleDb.OleDbDataAdapter
            cmd.CommandText = "SELECT * from t_categorias"
            cmd.Connection = DBACC
            da = New OleDb.OleDbDataAdapter(cmd)
            da.Fill(datos)
        Else
            Dim cmd As SqlClient.SqlCommand
            Dim da As SqlClient.SqlDataAdapter
            cmd = New SqlClient.SqlCommand
            da = New SqlClient.SqlDataAdapter
            cmd.CommandText = "SELECT * from t_categorias"
            cmd.Connection = BDEXP
            da = New SqlClient.SqlDataAdapter(cmd)
            da.Fill(datos)
        End If

        contdats = 0
        stock.ComboBox1.Items.Clear()
        ' Both forms' combos are cleared together before the loop, so they hold identical lists
        ' after each call.
        productos.ComboBox1.Items.Clear()
        For Each row As DataRow In datos.Rows
            vcampo = datos.Rows(contdats).Item("Categoria").ToString
            stock.ComboBox1.Items.Add(vcampo)
            productos.ComboBox1.Items.Add(vcampo)
            contdats = contdats + 1
        Next row

        datos.Clear()

        If TIPCON = 1 Then
            Dim cmd As OleDb.OleDbCommand
            Dim da As OleDb.OleDbDataAdapter
            cmd = New OleDb.OleDbCommand
            da = New OleDb.OleDbDataAdapter
            cmd.CommandText = "SELECT * from t_proveedores"
            cmd.Connection = DBACC
            da = New OleDb.OleDbDataAdapter(cmd)
            da.Fill(datos)
        Else
            Dim cmd As SqlClient.SqlCommand
            Dim da As SqlClient.SqlDataAdapter
            cmd = New SqlClient.SqlCommand
            da = New SqlClient.SqlDataAdapter
            cmd.CommandText = "SELECT * from t_proveedores"
            cmd.Connection = BDEXP
            da = New SqlClient.SqlDataAdapter(cmd)
            da.Fill(datos)
        End If

        contdats = 0
        stock.ComboBox2.Items.Clear()
        productos.ComboBox2.Items.Clear()
        For Each row As DataRow In datos.Rows
            vcampo = datos.Rows(contdats).Item("Nombre").ToString
            stock.ComboBox2.Items.Add(vcampo)
            productos.ComboBox2.Items.Add(vcampo)
            contdats = contdats + 1
        Next row
    End Sub

    ''' <summary>
    ''' Text search for the stock form: the same prefix or substring logic as productolist, driven
    ''' by stock.TextBox7 and stock.RadioButton1 but reading c_productos.
    ''' </summary>
    Public Sub stocklistfound()
        Dim limpiador As String
        Dim bddata As New DataTable
        limpiador = stock.TextBox7.Text
        limpiador = limpiador.Replace("'", "-")

        If TIPCON = 1 Then
            Dim cmd As OleDb.OleDbCommand
            Dim da As OleDb.OleDbDataAdapter
            cmd = New OleDb.OleDbCommand
            da = New OleDb.OleDbDataAdapter
            ' With RadioButton1 checked, the text 10 becomes 10% and matches descriptions starting
            ' with 10; otherwise %10% also matches descriptions containing 10 anywhere.
            If stock.RadioButton1.Checked = True Then
                cmd.CommandText = "SELECT * from c_productos where Descripcion Like ?"
                cmd.Parameters.AddWithValue("@descripcion", limpiador & "%")
            Else
                cmd.CommandText = "SELECT * from c_productos where Descripcion Like ?"
                cmd.Parameters.AddWithValue("@descripcion", "%" & limpiador & "%")
            End If
            cmd.Connection = DBACC
            da = New OleDb.OleDbDataAdapter(cmd)
            da.Fill(bddata)
        Else
            Dim cmd As SqlClient.SqlCommand
            Dim da As SqlClient.SqlDataAdapter
            cmd = New SqlClient.SqlCommand
            da = New SqlClient.SqlDataAdapter
            If stock.RadioButton1.Checked = True Then
                cmd.CommandText = "SELECT * from c_productos where Descripcion Like @descripcion"
                cmd.Parameters.AddWithValue("@descripcion", limpiador & "%")
            Else
                cmd.CommandText = "SELECT * from c_productos where Descripcion Like @descripcion"
                cmd.Parameters.AddWithValue("@descripcion", "%" & limpiador & "%")
            End If
            cmd.Connection = BDEXP
            da = New SqlClient.SqlDataAdapter(cmd)
            da.Fill(bddata)
        End If

        stock.ListView1.Clear()
        Dim header1 As New ColumnHeader
        Dim header2 As New ColumnHeader
        Dim header3 As New ColumnHeader
        Dim header4 As New ColumnHeader
        Dim header5 As New ColumnHeader
        Dim header6 As New ColumnHeader
        Dim header7 As New ColumnHeader
        header1.Text = "Codigo"
        header1.Width = 75
        header2.Text = "Categoria"
        header2.Width = 100
        header3.Text = "Descripcion"
        header3.Width = 210
        header4.Text = "Proveedor"
        header4.Width = 110
        header5.Text = "Medida"
        header5.Width = 70
        header6.Text = "Punto de Reorden"
        header6.Width = 100
        header7.Text = "Stock"
        header7.Width = 80
        stock.ListView1.Columns.Clear()
        stock.ListView1.Columns.Add(header1)
        stock.ListView1.Columns.Add(header2)
        stock.ListView1.Columns.Add(header3)
        stock.ListView1.Columns.Add(header4)
        stock.ListView1.Columns.Add(header5)
        stock.ListView1.Columns.Add(header6)
        stock.ListView1.Columns.Add(header7)
        stock.ListView1.View = View.Details
        For Each row As DataRow In bddata.Rows
            stock.ListView1.Items.Add(New ListViewItem(New String() {row("Codigo").ToString, row("Categoria").ToString, row("Descripcion").ToString, row("Nombre").ToString, row("Medida").ToString, row("Inventario_Minimo").ToString, row("Cantidad").ToString}))
        Next row
    End Sub

    ''' <summary>
    ''' Lists c_productos rows whose Categoria equals the text of stock.ComboBox1, which combosstock
    ''' fills with names from t_categorias.
    ''' </summary>
    Public Sub stocklistcat()
        Dim bddata As New DataTable
        Dim seleccion As String
        ' An empty selection is passed as is, which matches only rows whose Categoria is an empty
        ' string; rows with a null Categoria are not returned.
        seleccion = stock.ComboBox1.Text
        If TIPCON = 1 Then
            Dim cmd As OleDb.OleDbCommand
            Dim da As OleDb.OleDbDataAdapter
            cmd = New OleDb.OleDbCommand
            da = New OleDb.OleDbDataAdapter
            cmd.CommandText = "SELECT * from c_productos where Categoria = ?"
            cmd.Parameters.AddWithValue("@categoria", seleccion)
            cmd.Connection = DBACC
            da = New OleDb.OleDbDataAdapter(cmd)
            da.Fill(bddata)
        Else
            Dim cmd As SqlClient.SqlCommand
            Dim da As SqlClient.SqlDataAdapter
            cmd = New SqlClient.SqlCommand
            da = New SqlClient.SqlDataAdapter
            cmd.CommandText = "SELECT * from c_productos where Categoria = @categoria"
            cmd.Parameters.AddWithValue("@categoria", seleccion)
            cmd.Connection = BDEXP
            da = New SqlClient.SqlDataAdapter(cmd)
            da.Fill(bddata)
        End If

        stock.ListView1.Clear()
        Dim header1 As New ColumnHeader
        Dim header2 As New ColumnHeader
        Dim header3 As New ColumnHeader
        Dim header4 As New ColumnHeader
        Dim header5 As New ColumnHeader
        Dim header6 As New ColumnHeader
        Dim header7 As New ColumnHeader
        header1.Text = "Codigo"
        header1.Width = 75
        header2.Text = "Categoria"
        header2.Width = 100
        header3.Text = "Descripcion"
        header3.Width = 210
        header4.Text = "Proveedor"
        header4.Width = 110
        header5.Text = "Medida"
        header5.Width = 70
        header6.Text = "Punto de Reorden"
        header6.Width = 100
        header7.Text = "Stock"
        header7.Width = 80
        stock.ListView1.Columns.Clear()
        stock.ListView1.Columns.Add(header1)
        stock.ListView1.Columns.Add(header2)
        stock.ListView1.Columns.Add(header3)
        stock.ListView1.Columns.Add(header4)
        stock.ListView1.Columns.Add(header5)
        stock.ListView1.Columns.Add(header6)
        stock.ListView1.Columns.Add(header7)
        stock.ListView1.View = View.Details
        For Each row As DataRow In bddata.Rows
            stock.ListView1.Items.Add(New ListViewItem(New String() {row("Codigo").ToString, row("Categoria").ToString, row("Descripcion").ToString, row("Nombre").ToString, row("Medida").ToString, row("Inventario_Minimo").ToString, row("Cantidad").ToString}))
        Next row
    End Sub

    ''' <summary>
    ''' Supplier filter for the stock form: c_productos rows whose Nombre equals the text of
    ''' stock.ComboBox2, shown in the same seven columns.
    ''' </summary>
    Public Sub stocklistprov()
        Dim bddata As New DataTable
        Dim seleccion As String
        seleccion = stock.ComboBox2.Text
        If TIPCON = 1 Then
            Dim cmd As OleDb.OleDbCommand
            Dim da As OleDb.OleDbDataAdapter
            cmd = New OleDb.OleDbCommand
            da = New OleDb.OleDbDataAdapter
            cmd.CommandText = "SELECT * from c_productos where Nombre = ?"
            cmd.Parameters.AddWithValue("@nombre", seleccion)
            cmd.Connection = DBACC
            da = New OleDb.OleDbDataAdapter(cmd)
            da.Fill(bddata)
        Else
            Dim cmd As SqlClient.SqlCommand
            Dim da As SqlClient.SqlDataAdapter
            cmd = New SqlClient.SqlCommand
            da = New SqlClient.SqlDataAdapter
            cmd.CommandText = "SELECT * from c_productos where Nombre = @nombre"
            cmd.Parameters.AddWithValue("@nombre", seleccion)
            cmd.Connection = BDEXP
            da = New SqlClient.SqlDataAdapter(cmd)
            da.Fill(bddata)
        End If

        stock.ListView1.Clear()
        Dim header1 As New ColumnHeader
        Dim header2 As New ColumnHeader
        Dim header3 As New ColumnHeader
        Dim header4 As New ColumnHeader
        Dim header5 As New ColumnHeader
        Dim header6 As New ColumnHeader
        Dim header7 As New ColumnHeader
        header1.Text = "Codigo"
        header1.Width = 75
        header2.Text = "Categoria"
        header2.Width = 100
        header3.Text = "Descripcion"
        header3.Width = 210
        header4.Text = "Proveedor"
        header4.Width = 110
        header5.Text = "Medida"
        header5.Width = 70
        header6.Text = "Punto de Reorden"
        header6.Width = 100
        header7.Text = "Stock"
        header7.Width = 80
        stock.ListView1.Columns.Clear()
        stock.ListView1.Columns.Add(header1)
        stock.ListView1.Columns.Add(header2)
        stock.ListView1.Columns.Add(header3)
        stock.ListView1.Columns.Add(header4)
        stock.ListView1.Columns.Add(header5)
        stock.ListView1.Columns.Add(header6)
        stock.ListView1.Columns.Add(header7)
        stock.ListView1.View = View.Details
        For Each row As DataRow In bddata.Rows
            stock.ListView1.Items.Add(New ListViewItem(New String() {row("Codigo").ToString, row("Categoria").ToString, row("Descripcion").ToString, row("Nombre").ToString, row("Medida").ToString, row("Inventario_Minimo").ToString, row("Cantidad").ToString}))
        Next row
    End Sub

    ''' <summary>
    ''' Category filter for the products grid: q_productos rows whose Categoria matches
    ''' productos.ComboBox1, shown in productolist's nine-column layout so prodsele reads them the
    ''' same way.
    ''' </summary>
    Public Sub prodlistcat()
        Dim bddata As New DataTable
        Dim seleccion As String
        seleccion = productos.ComboBox1.Text
        If TIPCON = 1 Then
            Dim cmd As OleDb.OleDbCommand
            Dim da As OleDb.OleDbDataAdapter
            cmd = New OleDb.OleDbCommand
            da = New OleDb.OleDbDataAdapter
            ' Like is used without added % signs, so it acts as exact equality unless the chosen
            ' text itself contains wildcard characters.
            cmd.CommandText = "SELECT * from q_productos where Categoria Like ?"
            cmd.Parameters.AddWithValue("@categoria", seleccion)
            cmd.Connection = DBACC
            da = New OleDb.OleDbDataAdapter(cmd)
            da.Fill(bddata)
        Else
            Dim cmd As SqlClient.SqlCommand
            Dim da As SqlClient.SqlDataAdapter
            cmd = New SqlClient.SqlCommand
            da = New SqlClient.SqlDataAdapter
            cmd.CommandText = "SELECT * from q_productos where Categoria Like @categoria"
            cmd.Parameters.AddWithValue("@categoria", seleccion)
            cmd.Connection = BDEXP
            da = New SqlClient.SqlDataAdapter(cmd)
            da.Fill(bddata)
        End If
        productos.ListView1.Clear()
        Dim header1 As New ColumnHeader
        Dim header2 As New ColumnHeader
        Dim header3 As New ColumnHeader
        Dim header4 As New ColumnHeader
        Dim header5 As New ColumnHeader
        Dim header6 As New ColumnHeader
        Dim header7 As New ColumnHeader
        Dim header8 As New ColumnHeader
        Dim header9 As New ColumnHeader
        header1.Text = "Codigo"
        header1.Width = 50
        header2.Text = "Categoria"
        header2.Width = 70
        header3.Text = "Descripcion"
        header3.Width = 190
        header4.Text = "Proveedor"
        header4.Width = 100
        header5.Text = "Medida"
        header5.Width = 70
        header6.Text = "Costo"
        header6.Width = 70
        header7.Text = "Precio Venta"
        header7.Width = 100
        header8.Text = "Punto de Reorden"
        header8.Width = 100
        header9.Text = "Stock"
        header9.Width = 80
        productos.ListView1.Columns.Clear()
        productos.ListView1.Columns.Add(header1)
        productos.ListView1.Columns.Add(header2)
        productos.ListView1.Columns.Add(header3)
        productos.ListView1.Columns.Add(header4)
        productos.ListView1.Columns.Add(header5)
        productos.ListView1.Columns.Add(header6)
        productos.ListView1.Columns.Add(header7)
        productos.ListView1.Columns.Add(header8)
        productos.ListView1.Columns.Add(header9)
        productos.ListView1.View = View.Details
        For Each row As DataRow In bddata.Rows
            productos.ListView1.Items.Add(New ListViewItem(New String() {row("Codigo").ToString, row("Categoria").ToString, row("Descripcion").ToString, row("Nombre").ToString, row("Medida").ToString, row("Costo").ToString, row("Precio_Venta").ToString, row("Inventario_Minimo").ToString, row("Cantidad").ToString}))
        Next row
    End Sub

    ''' <summary>
    ''' Supplier filter for the products grid: matches Nombre in q_productos against
    ''' productos.ComboBox2, with the same Like-without-wildcards behavior as prodlistcat.
    ''' </summary>
    Public Sub prodlistprov()
        Dim bddata As New DataTable
        Dim seleccion As String
        seleccion = productos.ComboBox2.Text
        If TIPCON = 1 Then
            Dim cmd As OleDb.OleDbCommand
            Dim da As OleDb.OleDbDataAdapter
            cmd = New OleDb.OleDbCommand
            da = New OleDb.OleDbDataAdapter
            cmd.CommandText = "SELECT * from q_productos where Nombre Like ?"
            cmd.Parameters.AddWithValue("@nombre", seleccion)
            cmd.Connection = DBACC
            da = New OleDb.OleDbDataAdapter(cmd)
            da.Fill(bddata)
        Else
            Dim cmd As SqlClient.SqlCommand
            Dim da As SqlClient.SqlDataAdapter
            cmd = New SqlClient.SqlCommand
            da = New SqlClient.SqlDataAdapter
            cmd.CommandText = "SELECT * from q_productos where Nombre Like @nombre"
            cmd.Parameters.AddWithValue("@nombre", seleccion)
            cmd.Connection = BDEXP
            da = New SqlClient.SqlDataAdapter(cmd)
            da.Fill(bddata)
        End If
        productos.ListView1.Clear()
        Dim header1 As New ColumnHeader
        Dim header2 As New ColumnHeader
        Dim header3 As New ColumnHeader
        Dim header4 As New ColumnHeader
        Dim header5 As New ColumnHeader
        Dim header6 As New ColumnHeader
        Dim header7 As New ColumnHeader
        Dim header8 As New ColumnHeader
        Dim header9 As New ColumnHeader
        header1.Text = "Codigo"
        header1.Width = 50
        header2.Text = "Categoria"
        header2.Width = 70
        header3.Text = "Descripcion"
        header3.Width = 190
        header4.Text = "Proveedor"
        header4.Width = 100
        header5.Text = "Medida"
        header5.Width = 70
        header6.Text = "Costo"
        header6.Width = 70
        header7.Text = "Precio Venta"
        header7.Width = 100
        header8.Text = "Punto de Reorden"
        header8.Width = 100
        header9.Text = "Stock"
        header9.Width = 80
        productos.ListView1.Columns.Clear()
        productos.ListView1.Columns.Add(header1)
        productos.ListView1.Columns.Add(header2)
        productos.ListView1.Columns.Add(header3)
        productos.ListView1.Columns.Add(header4)
        productos.ListView1.Columns.Add(header5)
        productos.ListView1.Columns.Add(header6)
        productos.ListView1.Columns.Add(header7)
        productos.ListView1.Columns.Add(header8)
        productos.ListView1.Columns.Add(header9)
        productos.ListView1.View = View.Details
        ' Same nine-cell order as productolist, so selecting a row here and running prodsele fills
        ' productosalta correctly.
        For Each row As DataRow In bddata.Rows
            productos.ListView1.Items.Add(New ListViewItem(New String() {row("Codigo").ToString, row("Categoria").ToString, row("Descripcion").ToString, row("Nombre").ToString, row("Medida").ToString, row("Costo").ToString, row("Precio_Venta").ToString, row("Inventario_Minimo").ToString, row("Cantidad").ToString}))
        Next row
    End Sub

End Module
