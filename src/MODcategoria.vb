''' <summary>
''' Maintains the category and measure catalogs and the single company record, each against the
''' database that TIPCON selects: OleDb over DBACC when it is 1, and SqlClient over BDEXP for any
''' other value. catlist and medlist fill ListView1 and ListView2 of categorias. The add, rename and
''' delete routines change t_categorias or t_medidas, then call the matching list routine and
''' prodcombos. New IDs come from counter rows in t_ids: generaidcat or generaidmed leaves the next
''' value in the module-level ID, which newcat or newmed uses and then stores back as the counter.
''' empload and empresaup read and write the t_empresa row with ID '1' through the empresa form's
''' fields and picture.
''' </summary>
Module MODcategoria
    ''' <summary>
    ''' Shared between the ID generators and the insert routines. It holds the counter plus one from
    ''' the latest generaidcat or generaidmed call, so a generator has to run right before the
    ''' insert that uses its value.
    ''' </summary>
    Dim ID As Integer
    ''' <summary>
    ''' Reads every category row into a fresh table, then rebuilds ListView1 with ID and name
    ''' columns. Rows appear in whatever order the database returns them, since the query has no
    ''' ORDER BY.
    ''' </summary>
    Public Sub catlist()
        Dim ctable As New DataTable
        ' The same provider choice is repeated in every routine here; both branches run identical
        ' SQL and differ only in the command, adapter and connection types.
        If TIPCON = 1 Then
            Dim dbcmd As New System.Data.OleDb.OleDbCommand
            Dim DbDa As New System.Data.OleDb.OleDbDataAdapter
            dbcmd.CommandText = "SELECT * from t_categorias"
            dbcmd.Connection = DBACC
            DbDa = New System.Data.OleDb.OleDbDataAdapter(dbcmd)
            DbDa.Fill(ctable)
        Else
            Dim dbcmd As New System.Data.SqlClient.SqlCommand
            Dim DbDa As New System.Data.SqlClient.SqlDataAdapter
            dbcmd.CommandText = "SELECT * from t_categorias"
            dbcmd.Connection = BDEXP
            DbDa = New System.Data.SqlClient.SqlDataAdapter(dbcmd)
            DbDa.Fill(ctable)
        End If

        ' Clear empties both the items and the columns, so the headers are built again on each
        ' refresh.
        categorias.ListView1.Clear()

        Dim header1 As System.Windows.Forms.ColumnHeader = New System.Windows.Forms.ColumnHeader
        Dim header2 As System.Windows.Forms.ColumnHeader = New System.Windows.Forms.ColumnHeader
        header1.Text = "ID"
        header1.Width = 80
        header2.Text = "Categoria"
        header2.Width = 150
        categorias.ListView1.Columns.Clear()
        categorias.ListView1.Columns.Add(header1)
        categorias.ListView1.Columns.Add(header2)
        ' Details view is what makes both columns and their headers visible; in other views only
        ' the first text of each item would show.
        categorias.ListView1.View = View.Details

        For Each row As DataRow In ctable.Rows
            ' SubItem 0 holds the ID text, which delcat and upcat later read back from the focused
            ' item and use as the key in their SQL.
            categorias.ListView1.Items.Add(New System.Windows.Forms.ListViewItem(New String() {row("ID").ToString, row("categoria").ToString}))
        Next
    End Sub
    ''' <summary>
    ''' Does the same refresh as catlist, reading t_medidas into ListView2 and taking the name from
    ''' the Medida column.
    ''' </summary>
    Public Sub medlist()
        Dim ctable As New DataTable
        If TIPCON = 1 Then
            Dim dbcmd As New System.Data.OleDb.OleDbCommand
            Dim DbDa As New System.Data.OleDb.OleDbDataAdapter
            dbcmd.CommandText = "SELECT * from t_medidas"
            dbcmd.Connection = DBACC
            DbDa = New System.Data.OleDb.OleDbDataAdapter(dbcmd)
            DbDa.Fill(ctable)
        Else
            Dim dbcmd As New System.Data.SqlClient.SqlCommand
            Dim DbDa As New System.Data.SqlClient.SqlDataAdapter
            dbcmd.CommandText = "SELECT * from t_medidas"
            dbcmd.Connection = BDEXP
            DbDa = New System.Data.SqlClient.SqlDataAdapter(dbcmd)
            DbDa.Fill(ctable)
        End If

        categorias.ListView2.Clear()

        Dim header1 As System.Windows.Forms.ColumnHeader = New System.Windows.Forms.ColumnHeader
        Dim header2 As System.Windows.Forms.ColumnHeader = New System.Windows.Forms.ColumnHeader
        header1.Text = "ID"
        header1.Width = 80
        header2.Text = "Medida"
        header2.Width = 150
        categorias.ListView2.Columns.Clear()
        categorias.ListView2.Columns.Add(header1)
        categorias.ListView2.Columns.Add(header2)
        categorias.ListView2.View = View.Details
        For Each row As DataRow In ctable.Rows
            categorias.ListView2.Items.Add(New System.Windows.Forms.ListViewItem(New String() {row("ID").ToString, row("Medida").ToString}))
        Next
    End Sub
    ''' <summary>
    ''' Asks for a name, rejects one that already exists, and inserts the new category with the next
    ''' counter value. It then refreshes the category list, clears Label10 to Label12 of
    ''' productosalta and calls prodcombos, whether or not the insert happened.
    ''' </summary>
    Public Sub newcat()
        Dim newcat As String
        newcat = InputBox("Ingresa el Nombre de la Nueva Categoria")
        ' InputBox returns an empty string both for Cancel and for an empty entry, so either one
        ' leaves without touching the database or the screens.
        If newcat = "" Then
            Exit Sub
        End If
        Dim ctable As New DataTable
        ' This has to come before the INSERT, because it sets the module ID that both the INSERT
        ' and the counter UPDATE use.
        generaidcat()
        ' Each single quote becomes a hyphen so it cannot end the quoted literal; for example,
        ' O'Neil is looked up and stored as O-Neil.
        newcat = newcat.Replace("'", "-")
        If TIPCON = 1 Then
            Dim comm As New System.Data.OleDb.OleDbCommand
            comm.Connection = DBACC
            Dim adapter As New System.Data.OleDb.OleDbDataAdapter
            comm.CommandText = "SELECT * from t_categorias WHERE Categoria='" & newcat & "'"
            adapter = New System.Data.OleDb.OleDbDataAdapter(comm)
            adapter.Fill(ctable)
            ' Only a name with no exact match reaches the insert. On a duplicate the counter is
            ' left as it was, so the ID computed above is not used up.
            If ctable.Rows.Count = 0 Then
                comm.CommandText = " INSERT INTO t_categorias ([ID],[Categoria]) Values ('" & ID & "','" & newcat & "')"
                comm.ExecuteNonQuery()
                ' Writes the used ID back as the counter. With Num at 12, the category gets 13 and
                ' Num becomes 13, so the next call computes 14.
                comm.CommandText = "UPDATE t_ids SET Num = '" & ID & "' where ID = '6'"
                comm.ExecuteNonQuery()
            Else
                MsgBox("La Categoria ya existe!", MsgBoxStyle.Exclamation)
            End If
        Else
            Dim comm As New System.Data.SqlClient.SqlCommand
            comm.Connection = BDEXP
            Dim adapter As New System.Data.SqlClient.SqlDataAdapter
            comm.CommandText = "SELECT * from t_categorias WHERE Categoria='" & newcat & "'"
            adapter = New System.Data.SqlClient.SqlDataAdapter(comm)
            adapter.Fill(ctable)
            If ctable.Rows.Count = 0 Then
                comm.CommandText = " INSERT INTO t_categorias ([ID],[Categoria]) Values ('" & ID & "','" & newcat & "')"
                comm.ExecuteNonQuery()
                comm.CommandText = "UPDATE t_ids SET Num = '" & ID & "' where ID = '6'"
                comm.ExecuteNonQuery()
            Else
                MsgBox("La Categoria ya existe!", MsgBoxStyle.Exclamation)
            End If
        End If

        ' Runs on both the inserted and the duplicate path, so the list is reloaded either way.
        catlist()
        productosalta.Label10.Text = ""
        productosalta.Label11.Text = ""
        productosalta.Label12.Text = ""
        prodcombos()
    End Sub
    ''' <summary>
    ''' Reads the t_ids row whose ID is '6' and leaves its Num plus one in the module ID. It writes
    ''' nothing, so two calls with no insert between them give the same value.
    ''' </summary>
    Public Sub generaidcat()
        ID = 0
        Dim ctable As New DataTable
        If TIPCON = 1 Then
            Dim comm As New System.Data.OleDb.OleDbCommand
            comm.Connection = DBACC
            Dim adapter As New System.Data.OleDb.OleDbDataAdapter
            comm.CommandText = "SELECT * from t_ids Where ID = '6'"
            comm.Connection = DBACC
            adapter = New System.Data.OleDb.OleDbDataAdapter(comm)
            adapter.Fill(ctable)
        Else
            Dim comm As New System.Data.SqlClient.SqlCommand
            comm.Connection = BDEXP
            Dim adapter As New System.Data.SqlClient.SqlDataAdapter
            comm.CommandText = "SELECT * from t_ids Where ID = '6'"
            comm.Connection = BDEXP
            adapter = New System.Data.SqlClient.SqlDataAdapter(comm)
            adapter.Fill(ctable)
        End If

        ' Num comes back as text and is converted to Integer on assignment. Rows(0) needs that row
        ' to exist, and a non-numeric Num raises a conversion error.
        ID = ctable.Rows(0)("Num").ToString
        ID = ID + 1
    End Sub
    ''' <summary>
    ''' Follows the same flow as newcat, but for measures: it uses generaidmed and the t_ids row
    ''' with ID '7'. It refreshes through medlist and prodcombos and leaves the productosalta labels
    ''' alone.
    ''' </summary>
    Public Sub newmed()
        Dim newmed As String
        newmed = InputBox("Ingresa el Nombre de la Nueva Medida")
        If newmed = "" Then
            Exit Sub
        End If
        Dim ctable As New DataTable
        ' Fills ID before the duplicate check and the insert below read it.
        generaidmed()
        newmed = newmed.Replace("'", "-")
        If TIPCON = 1 Then
            Dim comm As New System.Data.OleDb.OleDbCommand
            comm.Connection = DBACC
            Dim adapter As New System.Data.OleDb.OleDbDataAdapter
            comm.CommandText = "SELECT * from t_medidas WHERE Medida='" & newmed & "'"
            adapter = New System.Data.OleDb.OleDbDataAdapter(comm)
            adapter.Fill(ctable)
            If ctable.Rows.Count = 0 Then
                comm.CommandText = " INSERT INTO t_medidas ([ID],[Medida]) Values ('" & ID & "','" & newmed & "')"
                comm.ExecuteNonQuery()
                ' Stores the used ID back as the counter for the next generaidmed call.
                comm.CommandText = "UPDATE t_ids SET Num = '" & ID & "' where ID = '7'"
                comm.ExecuteNonQuery()
            Else
                MsgBox("La Medida ya existe!", MsgBoxStyle.Exclamation)

            End If

        Else
            Dim comm As New System.Data.SqlClient.SqlCommand
            comm.Connection = BDEXP
            Dim adapter As New System.Data.SqlClient.SqlDataAdapter
            comm.CommandText = "SELECT * from t_medidas WHERE Medida='" & newmed & "'"
            adapter = New System.Data.SqlClient.SqlDataAdapter(comm)
            adapter.Fill(ctable)
            If ctable.Rows.Count = 0 Then
                comm.CommandText = " INSERT INTO t_medidas ([ID],[Medida]) Values ('" & ID & "','" & newmed & "')"
                comm.ExecuteNonQuery()
                comm.CommandText = "UPDATE t_ids SET Num = '" & ID & "' where ID = '7'"
                comm.ExecuteNonQuery()
            Else
                MsgBox("La Medida ya existe!", MsgBoxStyle.Exclamation)

            End If

        End If

        medlist()
        prodcombos()
    End Sub
    ''' <summary>
    ''' Mirrors generaidcat over the t_ids row whose ID is '7'; the same conversion rule applies,
    ''' and that row must exist.
    ''' </summary>
    Public Sub generaidmed()
        ID = 0
        Dim ctable As New DataTable
        If TIPCON = 1 Then
            Dim comm As New System.Data.OleDb.OleDbCommand
            comm.Connection = DBACC
            Dim adapter As New System.Data.OleDb.OleDbDataAdapter
            comm.CommandText = "SELECT * from t_ids Where ID = '7'"
            comm.Connection = DBACC
            adapter = New System.Data.OleDb.OleDbDataAdapter(comm)
            adapter.Fill(ctable)
        Else
            Dim comm As New System.Data.SqlClient.SqlCommand
            comm.Connection = BDEXP
            Dim adapter As New System.Data.SqlClient.SqlDataAdapter
            comm.CommandText = "SELECT * from t_ids Where ID = '7'"
            comm.Connection = BDEXP
            adapter = New System.Data.SqlClient.SqlDataAdapter(comm)
            adapter.Fill(ctable)
        End If

        ID = ctable.Rows(0)("Num").ToString
        ID = ID + 1
    End Sub
    ''' <summary>
    ''' Confirms, then takes the focused category's ID. It refuses ID 1 and any category still used
    ''' by a product, and otherwise deletes the row. The refresh at the end runs after a delete or a
    ''' Cancel, but not after any of the early exits.
    ''' </summary>
    Public Sub delcat()
        Dim mensaje As Integer
        mensaje = MsgBox("Estas Seguro de Borrar Esta Categoria?", MsgBoxStyle.OkCancel)
        ' Cancel skips the delete but still falls through to the refresh below.
        If mensaje = MsgBoxResult.Ok Then
            Dim seleccion As String = ""
            Try
                ' FocusedItem is Nothing when no row has focus, so the resulting exception lands
                ' in the Catch and ends the routine with a prompt.
                seleccion = categorias.ListView1.Items(categorias.ListView1.FocusedItem.Index).SubItems(0).Text
            Catch ex As Exception
                MsgBox("Selecciona una Categoria Primero", MsgBoxStyle.Exclamation)
                Exit Sub
            End Try

            ' The ID text is compared as a number, so a selected ID of 1 is kept and the routine
            ' exits before any query runs.
            If seleccion = 1 Then
                MsgBox("No se puede eliminar la Categoria de Sistema", MsgBoxStyle.Information)
                Exit Sub
            End If

            If seleccion = "" Then
                MsgBox("Selecciona una Categoria Primero", MsgBoxStyle.Exclamation)
            Else
                Dim ctable As New DataTable
                If TIPCON = 1 Then
                    Dim comm As New System.Data.OleDb.OleDbCommand
                    comm.Connection = DBACC
                    Dim adapter As New System.Data.OleDb.OleDbDataAdapter
                    ' Products are matched on their Categoria column against the selected ID text,
                    ' so a category can be deleted only when no product holds that ID.
                    comm.CommandText = "SELECT * from t_productos WHERE Categoria='" & seleccion & "'"
                    adapter = New System.Data.OleDb.OleDbDataAdapter(comm)
                    adapter.Fill(ctable)
                    If ctable.Rows.Count = 0 Then
                        ' The two branches differ in the DELETE syntax: this one keeps the
                        ' asterisk, while the SqlClient branch uses the plain DELETE FROM that SQL
                        ' Server takes.
                        comm.CommandText = "Delete * from t_categorias where ID = '" & seleccion & "'"
                        comm.ExecuteNonQuery()
                    Else
                        MsgBox(" La Categoria esta siendo Utilizada, Para Eliminar Favor Primero Quitarla de los Productos", MsgBoxStyle.Critical)
                        ' Exiting here also skips the refresh, so the list stays as it was.
                        Exit Sub
                    End If
                Else
                    Dim comm As New System.Data.SqlClient.SqlCommand
                    comm.Connection = BDEXP
                    Dim adapter As New System.Data.SqlClient.SqlDataAdapter
                    comm.CommandText = "SELECT * from t_productos WHERE Categoria='" & seleccion & "'"
                    adapter = New System.Data.SqlClient.SqlDataAdapter(comm)
                    adapter.Fill(ctable)
                    If ctable.Rows.Count = 0 Then
                        comm.CommandText = "Delete from t_categorias where ID = '" & seleccion & "'"
                        comm.ExecuteNonQuery()
                    Else
                        MsgBox(" La Categoria esta siendo Utilizada, Para Eliminar Favor Primero Quitarla de los Productos", MsgBoxStyle.Critical)
                        Exit Sub
                    End If

                End If
            End If

        End If

        catlist()
        productosalta.Label10.Text = ""
        productosalta.Label11.Text = ""
        productosalta.Label12.Text = ""
        prodcombos()
    End Sub
    ''' <summary>
    ''' Renames the focused category. With no selection it shows a prompt, and an empty or cancelled
    ''' InputBox leaves without a refresh. Otherwise the list and prodcombos are refreshed after the
    ''' UPDATE.
    ''' </summary>
    Public Sub upcat()
        Dim seleccion As String = ""
        ' The empty Catch leaves seleccion as the empty string when nothing has focus, and the
        ' check below turns that into a prompt.
        Try
            seleccion = categorias.ListView1.Items(categorias.ListView1.FocusedItem.Index).SubItems(0).Text
        Catch ex As Exception

        End Try

        If seleccion = "" Then
            MsgBox("Selecciona una Categoria Primero", MsgBoxStyle.Exclamation)
        Else
            Dim newcat As String
            newcat = InputBox("Escribe el Nombre de la Categoria..")
            If newcat = "" Then
                Exit Sub
            End If
            newcat = newcat.Replace("'", "-")
            If TIPCON = 1 Then
                Dim comm As New System.Data.OleDb.OleDbCommand
                ' Only the name changes; the row keeps the ID that delcat checks products against.
                comm.CommandText = "UPDATE t_categorias SET Categoria = '" & newcat & "' where ID = '" & seleccion & "'"
                comm.Connection = DBACC
                comm.ExecuteNonQuery()
            Else
                Dim comm As New System.Data.SqlClient.SqlCommand
                comm.CommandText = "UPDATE t_categorias SET Categoria = '" & newcat & "' where ID = '" & seleccion & "'"
                comm.Connection = BDEXP
                comm.ExecuteNonQuery()
            End If
        End If

        catlist()
        prodcombos()
    End Sub
    ''' <summary>
    ''' Applies the same checks as delcat, but for measures, using ListView2 and the Medida column
    ''' of t_productos. ID 1 is refused, and the refresh goes through medlist.
    ''' </summary>
    Public Sub delmed()
        Dim mensaje As Integer
        mensaje = MsgBox("Estas Seguro de Borrar Esta Medida?", MsgBoxStyle.OkCancel)
        If mensaje = MsgBoxResult.Ok Then
            Dim seleccion As String = ""
            Try
                seleccion = categorias.ListView2.Items(categorias.ListView2.FocusedItem.Index).SubItems(0).Text
            Catch ex As Exception
                MsgBox("Selecciona una Medida Primero", MsgBoxStyle.Exclamation)
                Exit Sub
            End Try
            If seleccion = 1 Then
                MsgBox("No se Puede Eliminar la Medida Principal..", MsgBoxStyle.Information)
                Exit Sub
            End If
            If seleccion = "" Then
                MsgBox("Selecciona una medida Primero", MsgBoxStyle.Exclamation)
            Else
                Dim ctable As New DataTable
                If TIPCON = 1 Then
                    Dim comm As New System.Data.OleDb.OleDbCommand
                    comm.Connection = DBACC
                    Dim adapter As New System.Data.OleDb.OleDbDataAdapter
                    ' Any product whose Medida holds the selected ID blocks the delete and skips
                    ' the refresh.
                    comm.CommandText = "SELECT * from t_productos WHERE Medida='" & seleccion & "'"
                    adapter = New System.Data.OleDb.OleDbDataAdapter(comm)
                    adapter.Fill(ctable)
                    If ctable.Rows.Count = 0 Then
                        comm.CommandText = "Delete * from t_medidas where ID = '" & seleccion & "'"
                        comm.ExecuteNonQuery()
                    Else
                        MsgBox(" La Medida esta siendo Utilizada, Para Eliminar Favor Primero Quitarla de los Productos", MsgBoxStyle.Critical)
                        Exit Sub
                    End If
                Else
                    Dim comm As New System.Data.SqlClient.SqlCommand
                    comm.Connection = BDEXP
                    Dim adapter As New System.Data.SqlClient.SqlDataAdapter
                    comm.CommandText = "SELECT * from t_productos WHERE Medida='" & seleccion & "'"
                    adapter = New System.Data.SqlClient.SqlDataAdapter(comm)
                    adapter.Fill(ctable)
                    If ctable.Rows.Count = 0 Then
                        comm.CommandText = "Delete from t_medidas where ID = '" & seleccion & "'"
                        comm.ExecuteNonQuery()
                    Else
                        MsgBox(" La Medida esta siendo Utilizada, Para Eliminar Favor Primero Quitarla de los Productos", MsgBoxStyle.Critical)
                        Exit Sub
                    End If
                End If
            End If
        End If
        medlist()
        prodcombos()
    End Sub
    ''' <summary>
    ''' Follows the same rename flow as upcat, for t_medidas through ListView2 and medlist.
    ''' </summary>
    Public Sub upmed()
        Dim seleccion As String = ""
        Try
            seleccion = categorias.ListView2.Items(categorias.ListView2.FocusedItem.Index).SubItems(0).Text
        Catch ex As Exception

        End Try
        If seleccion = "" Then
            MsgBox("Selecciona una Medida Primero", MsgBoxStyle.Exclamation)
        Else
            Dim newmed As String
            newmed = InputBox("Escribe el Nombre de la Medida..")
            If newmed = "" Then
                Exit Sub
            End If

            ' As elsewhere, single quotes become hyphens before the name is placed in the UPDATE.
            newmed = newmed.Replace("'", "-")

            If TIPCON = 1 Then
                Dim comm As New System.Data.OleDb.OleDbCommand
                comm.CommandText = "UPDATE t_medidas SET Medida = '" & newmed & "' where ID = '" & seleccion & "'"
                comm.Connection = DBACC
                comm.ExecuteNonQuery()
            Else
                Dim comm As New System.Data.SqlClient.SqlCommand
                comm.CommandText = "UPDATE t_medidas SET Medida = '" & newmed & "' where ID = '" & seleccion & "'"
                comm.Connection = BDEXP
                comm.ExecuteNonQuery()
            End If
        End If
        medlist()
        prodcombos()
    End Sub
    ''' <summary>
    ''' Loads the t_empresa row with ID '1' into the empresa form. Text columns go into TextBox2 to
    ''' TextBox10, the terminal flag into CheckBox1, and the stored logo bytes into PictureBox1.
    ''' </summary>
    Public Sub empload()
        Dim dtEmpresa As New DataTable
        If TIPCON = 1 Then
            Dim dbcmd As New System.Data.OleDb.OleDbCommand
            Dim DbDa As New System.Data.OleDb.OleDbDataAdapter
            dbcmd.CommandText = "SELECT * from t_empresa where ID = '1'"
            dbcmd.Connection = DBACC
            DbDa = New System.Data.OleDb.OleDbDataAdapter(dbcmd)
            DbDa.Fill(dtEmpresa)
        Else
            Dim dbcmd As New System.Data.SqlClient.SqlCommand
            Dim DbDa As New System.Data.SqlClient.SqlDataAdapter
            dbcmd.CommandText = "SELECT * from t_empresa where ID = '1'"
            dbcmd.Connection = BDEXP
            DbDa = New System.Data.SqlClient.SqlDataAdapter(dbcmd)
            DbDa.Fill(dtEmpresa)
        End If

        ' Rows(0) needs that row to exist; ToString turns a null column into an empty box.
        empresa.TextBox2.Text = dtEmpresa.Rows(0)("Nombre").ToString
        empresa.TextBox3.Text = dtEmpresa.Rows(0)("Direccion").ToString
        empresa.TextBox4.Text = dtEmpresa.Rows(0)("Colonia").ToString
        empresa.TextBox5.Text = dtEmpresa.Rows(0)("Ciudad").ToString
        empresa.TextBox6.Text = dtEmpresa.Rows(0)("Estado").ToString
        empresa.TextBox7.Text = dtEmpresa.Rows(0)("CP").ToString
        empresa.TextBox8.Text = dtEmpresa.Rows(0)("RFC").ToString
        empresa.TextBox9.Text = dtEmpresa.Rows(0)("Email").ToString
        empresa.TextBox10.Text = dtEmpresa.Rows(0)("Tel").ToString
        Dim terminal As String = dtEmpresa.Rows(0)("terminal").ToString
        ' terminal is compared as a number: 0 clears the box and any other number checks it, which
        ' matches the 0 or 1 that empresaup writes.
        If terminal = 0 Then
            empresa.CheckBox1.Checked = False
        Else
            empresa.CheckBox1.Checked = True
        End If

        Try
            ' A null IMAGEN gives an empty string here, so a company without a logo leaves the
            ' picture as it is.
            If dtEmpresa.Rows(0)("IMAGEN").ToString = "" Then
                Exit Sub
            End If
            ' The column must hold a byte array. Any cast or decode error is swallowed by the
            ' empty Catch, and the picture stays unchanged.
            Dim imgcodificada() As Byte = dtEmpresa.Rows(0)("IMAGEN")
            ' The stream is left open, which Image.FromStream needs for as long as the image is in
            ' use.
            Dim memstream As New IO.MemoryStream(imgcodificada)
            empresa.PictureBox1.BackgroundImage = Image.FromStream(memstream)
        Catch ex As Exception

        End Try

    End Sub

    ''' <summary>
    ''' Checks the empresa form, then writes its text fields and terminal flag to the t_empresa row
    ''' with ID '1'. If TextBox1 holds anything other than an empty string or "-", it also stores a
    ''' logo.
    ''' </summary>
    Public Sub empresaup()
        Dim nombre = empresa.TextBox2.Text
        Dim direccion = empresa.TextBox3.Text
        Dim colonia = empresa.TextBox4.Text
        Dim ciudad = empresa.TextBox5.Text
        Dim estado = empresa.TextBox6.Text
        Dim cp = empresa.TextBox7.Text
        Dim rfc = empresa.TextBox8.Text
        Dim email = empresa.TextBox9.Text
        Dim tel = empresa.TextBox10.Text
        Dim logo = empresa.TextBox1.Text
        ' Kept as the text 0 or 1 and quoted into the UPDATE; this is the value that empload reads
        ' back.
        Dim terminal As String = 0
        If empresa.CheckBox1.Checked = True Then

            terminal = 1

        End If

        ' Nombre, Email and RFC are checked in that order. The first empty one gets focus, and
        ' nothing is written.
        If nombre = "" Then
            MsgBox("El Campo Nombre es Necesario")
            empresa.TextBox2.Focus()
            Exit Sub
        End If


        If email = "" Then
            MsgBox("El Campo Email es Necesario")
            empresa.TextBox9.Focus()
            Exit Sub
        End If
        If rfc = "" Then
            MsgBox("El Campo RFC es Necesario")
            empresa.TextBox8.Focus()
            Exit Sub
        End If

        ' Single quotes become hyphens in every text field before the fields are joined into the
        ' UPDATE; the logo path is not part of that statement.
        nombre = nombre.Replace("'", "-")
        direccion = direccion.Replace("'", "-")
        colonia = colonia.Replace("'", "-")
        ciudad = ciudad.Replace("'", "-")
        estado = estado.Replace("'", "-")
        cp = cp.Replace("'", "-")
        rfc = rfc.Replace("'", "-")
        email = email.Replace("'", "-")
        tel = tel.Replace("'", "-")
        Try

            If TIPCON = 1 Then
                Dim comm As New System.Data.OleDb.OleDbCommand
                comm.CommandText = "UPDATE t_empresa SET Nombre = '" & nombre & "', Direccion = '" & direccion & "', Colonia = '" & colonia & "', Ciudad = '" & ciudad & "', Estado = '" & estado & "', CP = '" & cp & "', RFC = '" & rfc & "', Email = '" & email & "', Tel = '" & tel & "', terminal = '" & terminal & "'  where ID = '1'"
                comm.Connection = DBACC
                comm.ExecuteNonQuery()
                ' An empty or "-" TextBox1 skips the logo, leaving the stored image as it was.
                If empresa.TextBox1.Text = "" Or empresa.TextBox1.Text = "-" Then

                Else
                    'LOGO
                    Try
                        ' The OleDb branch reads the file named in TextBox1 directly, so that path
                        ' must still exist and be readable when the form is saved.
                        Dim RDfile As New IO.FileStream(empresa.TextBox1.Text, IO.FileMode.Open, IO.FileAccess.Read)
                        Dim Br3 As New IO.BinaryReader(RDfile)

                        ' In Visual Basic the bound is the upper index, so Length - 1 gives an
                        ' array of exactly the file's bytes.
                        Dim Buff3(RDfile.Length - 1) As Byte
                        Br3.Read(Buff3, 0, RDfile.Length)
                        Br3.Close()
                        RDfile.Close()

                        ' OleDb binds parameters by their position at the ?, so the name given to
                        ' the parameter below plays no part.
                        Dim cmdimagen As Object = New OleDb.OleDbCommand("UPDATE t_empresa SET IMAGEN = (?) where ID = '1'", DBACC)
                        ' VarBinary, sized to the buffer, carries the whole file as one value.
                        Dim param As Object = New OleDb.OleDbParameter("@imagen", OleDb.OleDbType.VarBinary, Buff3.Length)
                        param.Value = Buff3
                        cmdimagen.Parameters.Add(param)

                        cmdimagen.ExecuteNonQuery()
                    Catch ex As Exception
                        MsgBox(ex.Message)
                    End Try
                End If
            Else
                Dim comm As New System.Data.SqlClient.SqlCommand
                comm.CommandText = "UPDATE t_empresa SET Nombre = '" & nombre & "', Direccion = '" & direccion & "', Colonia = '" & colonia & "', Ciudad = '" & ciudad & "', Estado = '" & estado & "', CP = '" & cp & "', RFC = '" & rfc & "', Email = '" & email & "', Tel = '" & tel & "', terminal = '" & terminal & "'  where ID = '1'"
                comm.Connection = BDEXP
                comm.ExecuteNonQuery()

                If empresa.TextBox1.Text = "" Or empresa.TextBox1.Text = "-" Then

                Else
                    'LOGO
                    Try

                        Dim stmbase As IO.MemoryStream = New IO.MemoryStream
                        ' The SqlClient branch does not read TextBox1's file. It re-encodes the
                        ' image already shown in PictureBox1 in that image's own format, so the
                        ' picture must be loaded first; otherwise the Catch below reports the
                        ' error.
                        empresa.PictureBox1.BackgroundImage.Save(stmbase, empresa.PictureBox1.BackgroundImage.RawFormat)
                        ' ToArray gives the stream's bytes alone, without the unused tail of its
                        ' internal buffer.
                        Dim arrImagebase() As Byte = stmbase.ToArray

                        'Actualizamos la BD

                        Dim cmdimagen As Object = New SqlClient.SqlCommand("UPDATE t_empresa SET IMAGEN = @IMAGEN where ID = '1'", BDEXP)
                        ' SqlDbType.Image sends the byte array as one binary value, bound to the
                        ' @IMAGEN name in the statement.
                        cmdimagen.Parameters.Add(New SqlClient.SqlParameter("@IMAGEN", SqlDbType.Image)).Value = arrImagebase
                        cmdimagen.ExecuteNonQuery()
                    Catch ex As Exception
                        MsgBox(ex.Message)
                    End Try
                End If
            End If

            ' This is shown once the text update succeeds, after the logo's error if it had one.
            MsgBox("Actualizado Correctamente", MsgBoxStyle.Information)

        Catch ex As Exception
            ' A failure in the text UPDATE lands here, which skips both the logo step and the
            ' success message.
            MsgBox(ex.Message)
        End Try

    End Sub
End Module
