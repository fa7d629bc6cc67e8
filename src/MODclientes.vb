''' <summary>
''' Manages client records in t_clientes for the clientes list form and the clientesalta edit form,
''' covering listing, name search, insert, update and delete. Every database call branches on
''' TIPCON: when it is 1 it uses OleDb on DBACC with positional ? parameters, and otherwise
''' SqlClient on BDEXP with named parameters, so the two branches must be changed together.
''' clientesel copies the focused list row into clientesalta and disables Mainmenu buttons 1 to 4. A
''' successful clientealta or clienteupdate re-enables those buttons, refreshes the list through
''' clienteslist and shows clientes again. New client numbers come from makeidcliente, which
''' advances a counter row in t_ids and leaves the new value in LastCLID for the insert that
''' follows.
''' </summary>
Module MODclientes

    ''' <summary>
    ''' Assigned only by makeidcliente and read by clientealta straight afterwards as the N_Cliente
    ''' of the new row; it keeps the last issued number between calls.
    ''' </summary>
    Public LastCLID As Integer

    Public Sub clienteslist()
        Dim Dt As New DataTable
        ' TIPCON picks the provider: 1 means OleDb on DBACC, any other value means SqlClient on
        ' BDEXP; both branches fill the same DataTable.
        If TIPCON = 1 Then
            Dim DbComm As New OleDb.OleDbCommand
            Dim DbDa As New OleDb.OleDbDataAdapter
            ' There is no ORDER BY, so rows appear in whatever order the database returns them.
            DbComm.CommandText = "SELECT * from t_clientes"
            DbComm.Connection = DBACC
            DbDa = New OleDb.OleDbDataAdapter(DbComm)
            DbDa.Fill(Dt)
        Else
            Dim DbComm As New SqlClient.SqlCommand
            Dim DbDa As New SqlClient.SqlDataAdapter
            DbComm.CommandText = "SELECT * from t_clientes"
            DbComm.Connection = BDEXP
            DbDa = New SqlClient.SqlDataAdapter(DbComm)
            DbDa.Fill(Dt)
        End If

        ' ListView.Clear removes columns as well as items, so the headers below are rebuilt on
        ' every refresh.
        clientes.ListView1.Clear()

        Dim idclientei As ColumnHeader
        Dim nombrei As ColumnHeader
        Dim direccioni As ColumnHeader
        Dim rfci As ColumnHeader
        Dim contactoi As ColumnHeader
        Dim telefonoi As ColumnHeader
        Dim emaili As ColumnHeader
        Dim fechai As ColumnHeader

        idclientei = New ColumnHeader()
        nombrei = New ColumnHeader()
        direccioni = New ColumnHeader()
        rfci = New ColumnHeader()
        contactoi = New ColumnHeader()
        telefonoi = New ColumnHeader()
        emaili = New ColumnHeader()
        fechai = New ColumnHeader()

        idclientei.Text = "ID"
        idclientei.Width = 30


        nombrei.Text = "Nombre"
        nombrei.Width = 190

        direccioni.Text = "Direccion"
        direccioni.Width = 190

        rfci.Text = "RFC"
        rfci.Width = 100

        contactoi.Text = "Contacto"
        contactoi.Width = 70

        telefonoi.Text = "Telefono"
        telefonoi.Width = 70

        emaili.Text = "E-mail"
        emaili.Width = 100

        fechai.Text = "Fecha"
        fechai.Width = 80

        ' This column order fixes the SubItem indexes that clientesel reads (0 = ID, 6 = E-mail);
        ' buscarcli builds the same headers and must stay in step.
        clientes.ListView1.Columns.Clear()
        clientes.ListView1.Columns.Add(idclientei)
        clientes.ListView1.Columns.Add(nombrei)
        clientes.ListView1.Columns.Add(direccioni)
        clientes.ListView1.Columns.Add(rfci)
        clientes.ListView1.Columns.Add(contactoi)
        clientes.ListView1.Columns.Add(telefonoi)
        clientes.ListView1.Columns.Add(emaili)
        clientes.ListView1.Columns.Add(fechai)
        clientes.ListView1.View = View.Details

        For Each FilaP As DataRow In Dt.Rows
            ' ToString turns a DBNull field into an empty string, so missing values show as blank
            ' cells; each named column must exist in the result or Item throws.
            clientes.ListView1.Items.Add(New ListViewItem(New String() {FilaP.Item("N_Cliente").ToString, FilaP.Item("Nombre").ToString, FilaP.Item("Direccion").ToString, FilaP.Item("RFC").ToString, FilaP.Item("Contacto").ToString, FilaP.Item("Telefono").ToString, FilaP.Item("Email").ToString, FilaP.Item("Fecha").ToString}))
        Next

    End Sub

    Public Sub clientesel()
        ' Empty defaults are overwritten by the reads below; they are never used when a read
        ' fails, because the method exits first.
        Dim idcliente As String = ""
        Dim nombre As String = ""
        Dim direccion As String = ""
        Dim rfc As String = ""
        Dim contacto As String = ""
        Dim telefono As String = ""
        Dim email As String = ""
        Try
            ' FocusedItem is Nothing when no row has focus: a message is shown and no edit form
            ' opens. Indexes 0 to 6 follow the column order in clienteslist: ID, Nombre,
            ' Direccion, RFC, Contacto, Telefono, E-mail.
            idcliente = clientes.ListView1.Items(clientes.ListView1.FocusedItem.Index()).SubItems(0).Text
            nombre = clientes.ListView1.Items(clientes.ListView1.FocusedItem.Index()).SubItems(1).Text
            direccion = clientes.ListView1.Items(clientes.ListView1.FocusedItem.Index()).SubItems(2).Text
            rfc = clientes.ListView1.Items(clientes.ListView1.FocusedItem.Index()).SubItems(3).Text
            contacto = clientes.ListView1.Items(clientes.ListView1.FocusedItem.Index()).SubItems(4).Text
            telefono = clientes.ListView1.Items(clientes.ListView1.FocusedItem.Index()).SubItems(5).Text
            email = clientes.ListView1.Items(clientes.ListView1.FocusedItem.Index()).SubItems(6).Text
        Catch ex As Exception
            MsgBox("Selecciona un cliente a editar", MsgBoxStyle.Information)
            Exit Sub
        End Try

        ' Contacto goes to TextBox5 and Telefono to TextBox4; clientealta and clienteupdate read
        ' the boxes with the same mapping.
        clientesalta.TextBox1.Text = nombre
        clientesalta.TextBox2.Text = direccion
        clientesalta.TextBox3.Text = rfc
        clientesalta.TextBox5.Text = contacto
        clientesalta.TextBox4.Text = telefono
        clientesalta.TextBox6.Text = email
        ' Label7 carries the client number that clienteupdate later uses as the key of its UPDATE.
        clientesalta.Label7.Text = idcliente

        ' The menu buttons stay disabled while the edit form is open and are re-enabled only after
        ' a successful save in clientealta or clienteupdate.
        Mainmenu.Button1.Enabled = False
        Mainmenu.Button2.Enabled = False
        Mainmenu.Button3.Enabled = False
        Mainmenu.Button4.Enabled = False
        clientes.Hide()
        clientesalta.MdiParent = Mainmenu
        clientesalta.StartPosition = "0,0"
        clientesalta.Left = 0
        clientesalta.Top = 88
        clientesalta.Button1.Visible = True
        clientesalta.Show()
    End Sub

    Public Sub clientealta()
        Dim nombre As String = clientesalta.TextBox1.Text
        Dim direccion As String = clientesalta.TextBox2.Text
        Dim rfc As String = clientesalta.TextBox3.Text
        Dim contacto As String = clientesalta.TextBox5.Text
        Dim telefono As String = clientesalta.TextBox4.Text
        Dim email As String = clientesalta.TextBox6.Text
        ' The required fields are checked in the order Nombre, Direccion, RFC; the first empty one
        ' gets a message and the focus, and nothing is saved. Contacto, Telefono and E-mail may be
        ' empty.
        If nombre = "" Then
            MsgBox("El Campo Cliente es Necesario")
            clientesalta.TextBox1.Focus()
            Exit Sub
        End If

        If direccion = "" Then
            MsgBox("El Campo Direccion es Necesario")
            clientesalta.TextBox2.Focus()
            Exit Sub
        End If

        If rfc = "" Then
            MsgBox("El Campo RFC es Necesario")
            clientesalta.TextBox3.Focus()
            Exit Sub
        End If

        ' Apostrophes become hyphens before saving, for example "O'Brien" is stored as "O-Brien";
        ' the later duplicate check and the searches use the same replaced form.
        nombre = nombre.Replace("'", "-")
        direccion = direccion.Replace("'", "-")
        rfc = rfc.Replace("'", "-")
        contacto = contacto.Replace("'", "-")
        telefono = telefono.Replace("'", "-")
        email = email.Replace("'", "-")
        Dim Dt As New DataTable
        ' Looks for an existing client with the same (already replaced) RFC; a match blocks the
        ' insert.
        If TIPCON = 1 Then
            Dim DbComm As New OleDb.OleDbCommand
            Dim DbDa As New OleDb.OleDbDataAdapter
            DbComm.CommandText = "SELECT * from t_clientes where RFC=?"
            DbComm.Parameters.AddWithValue("?", rfc)
            DbComm.Connection = DBACC
            DbDa = New OleDb.OleDbDataAdapter(DbComm)
            DbDa.Fill(Dt)
        Else
            Dim DbComm As New SqlClient.SqlCommand
            Dim DbDa As New SqlClient.SqlDataAdapter
            DbComm.CommandText = "SELECT * from t_clientes where RFC=@rfc"
            DbComm.Parameters.AddWithValue("@rfc", rfc)
            DbComm.Connection = BDEXP
            DbDa = New SqlClient.SqlDataAdapter(DbComm)
            DbDa.Fill(Dt)
        End If

        If Dt.Rows.Count = 0 Then
            ' Must run before the INSERT is built, because both branches read the new number from
            ' LastCLID; the counter is advanced only when the RFC is new.
            makeidcliente()


            If TIPCON = 1 Then
                Dim com As New OleDb.OleDbCommand
                com.Connection = DBACC
                ' OleDb matches ? placeholders by position, so the AddWithValue calls must follow
                ' the column list exactly, with N_Cliente last.
                com.CommandText = " INSERT INTO t_clientes ([Nombre],[Direccion], [RFC], [Contacto], [Telefono], [Email], [Fecha], [N_Cliente] ) Values (?,?,?,?,?,?,?,?)"
                com.Parameters.AddWithValue("?", nombre)
                com.Parameters.AddWithValue("?", direccion)
                com.Parameters.AddWithValue("?", rfc)
                com.Parameters.AddWithValue("?", contacto)
                com.Parameters.AddWithValue("?", telefono)
                com.Parameters.AddWithValue("?", email)
                ' Fecha and N_Cliente are sent as text, and Date.Now is formatted with the current
                ' culture.
                com.Parameters.AddWithValue("?", CStr(Date.Now))
                com.Parameters.AddWithValue("?", CStr(LastCLID))
                com.ExecuteNonQuery()
            Else
                Dim com As New SqlClient.SqlCommand
                com.Connection = BDEXP
                com.CommandText = " INSERT INTO t_clientes ([Nombre],[Direccion], [RFC], [Contacto], [Telefono], [Email], [Fecha], [N_Cliente] ) Values (@nombre,@direccion,@rfc,@contacto,@telefono,@email,@fecha,@ncliente)"
                com.Parameters.AddWithValue("@nombre", nombre)
                com.Parameters.AddWithValue("@direccion", direccion)
                com.Parameters.AddWithValue("@rfc", rfc)
                com.Parameters.AddWithValue("@contacto", contacto)
                com.Parameters.AddWithValue("@telefono", telefono)
                com.Parameters.AddWithValue("@email", email)
                com.Parameters.AddWithValue("@fecha", CStr(Date.Now))
                com.Parameters.AddWithValue("@ncliente", CStr(LastCLID))
                com.ExecuteNonQuery()
            End If
            ' After the insert the form fields are cleared, the menu is unlocked and the list
            ' reloads so the new row is shown.
            MsgBox("Registro Guardado Correctamente", MsgBoxStyle.MsgBoxRight)
            clientesalta.TextBox1.Text = ""
            clientesalta.TextBox2.Text = ""
            clientesalta.TextBox3.Text = ""
            clientesalta.TextBox4.Text = ""
            clientesalta.TextBox5.Text = ""
            clientesalta.TextBox6.Text = ""
            Mainmenu.Button1.Enabled = True
            Mainmenu.Button2.Enabled = True
            Mainmenu.Button3.Enabled = True
            Mainmenu.Button4.Enabled = True
            clienteslist()
            clientesalta.Hide()
            Mainmenu.TextBox2.Text = "clientes"
            clientes.MdiParent = Mainmenu
            ' Clearing id means a later delete needs a fresh selection.
            clientes.id.Text = ""
            clientes.StartPosition = "0,0"
            clientes.Left = 0
            clientes.Top = 88
            clientes.Show()
        Else
            ' Nothing is inserted and clientesalta stays open with its values, so the user can
            ' correct the RFC.
            MsgBox("El RFC: " & rfc & " Ya Existe en los Registros", MsgBoxStyle.Exclamation, "RFC EXISTENTE")
        End If

    End Sub

    Public Sub clienteupdate()
        ' The label text is converted to Integer here; text that is not numeric throws before any
        ' validation runs.
        Dim idcliente As Integer = clientesalta.Label7.Text
        Dim nombre As String = clientesalta.TextBox1.Text
        Dim direccion As String = clientesalta.TextBox2.Text
        Dim rfc As String = clientesalta.TextBox3.Text
        Dim contacto As String = clientesalta.TextBox5.Text
        Dim telefono As String = clientesalta.TextBox4.Text
        Dim email As String = clientesalta.TextBox6.Text


        ' The same required-field checks and apostrophe replacement as clientealta are applied.
        If nombre = "" Then
            MsgBox("El Campo Cliente es Necesario")
            clientesalta.TextBox1.Focus()
            Exit Sub
        End If

        If direccion = "" Then
            MsgBox("El Campo Direccion es Necesario")
            clientesalta.TextBox2.Focus()
            Exit Sub
        End If

        If rfc = "" Then
            MsgBox("El Campo RFC es Necesario")
            clientesalta.TextBox3.Focus()
            Exit Sub
        End If

        nombre = nombre.Replace("'", "-")
        direccion = direccion.Replace("'", "-")
        rfc = rfc.Replace("'", "-")
        contacto = contacto.Replace("'", "-")
        telefono = telefono.Replace("'", "-")
        email = email.Replace("'", "-")
        ' Unlike clientealta there is no RFC duplicate lookup; the six editable fields are
        ' overwritten for the row whose N_Cliente matches, and Fecha is left unchanged.
        If TIPCON = 1 Then
            Dim com As New OleDb.OleDbCommand
            ' Positional parameters again: the six SET values come first in order, then the key.
            com.CommandText = "UPDATE t_clientes SET Nombre = ?, Direccion = ?, RFC = ?, Contacto = ?, Telefono = ?, Email = ? where N_Cliente = ?"
            com.Parameters.AddWithValue("?", nombre)
            com.Parameters.AddWithValue("?", direccion)
            com.Parameters.AddWithValue("?", rfc)
            com.Parameters.AddWithValue("?", contacto)
            com.Parameters.AddWithValue("?", telefono)
            com.Parameters.AddWithValue("?", email)
            ' The number is sent back as text, the same form clientealta uses when it stores
            ' N_Cliente.
            com.Parameters.AddWithValue("?", CStr(idcliente))
            com.Connection = DBACC
            com.ExecuteNonQuery()
        Else
            Dim com As New SqlClient.SqlCommand
            com.CommandText = "UPDATE t_clientes SET Nombre = @nombre, Direccion = @direccion, RFC = @rfc, Contacto = @contacto, Telefono = @telefono, Email = @email where N_Cliente = @ncliente"
            com.Parameters.AddWithValue("@nombre", nombre)
            com.Parameters.AddWithValue("@direccion", direccion)
            com.Parameters.AddWithValue("@rfc", rfc)
            com.Parameters.AddWithValue("@contacto", contacto)
            com.Parameters.AddWithValue("@telefono", telefono)
            com.Parameters.AddWithValue("@email", email)
            com.Parameters.AddWithValue("@ncliente", CStr(idcliente))
            com.Connection = BDEXP
            com.ExecuteNonQuery()
        End If

        MsgBox("Cliente Actualizado Correctamente", MsgBoxStyle.Information)
        ' The list is reloaded before clientes is shown again, so the edited values are visible.
        clienteslist()
        Mainmenu.Button1.Enabled = True
        Mainmenu.Button2.Enabled = True
        Mainmenu.Button3.Enabled = True
        Mainmenu.Button4.Enabled = True
        clientesalta.Hide()
        clientes.id.Text = ""
        clientes.MdiParent = Mainmenu
        clientes.StartPosition = "0,0"
        clientes.Left = 0
        clientes.Top = 88
        clientes.Show()

    End Sub

    ''' <summary>
    ''' Reads the counter row ID='1' in t_ids, adds one, writes the result back and leaves it in
    ''' LastCLID. The row must exist; with no row, Rows(0) throws.
    ''' </summary>
    Public Sub makeidcliente()
        Dim Dt As New DataTable
        If TIPCON = 1 Then
            Dim DbComm As New OleDb.OleDbCommand
            Dim DbDa As New OleDb.OleDbDataAdapter
            DbComm.CommandText = "SELECT * FROM t_ids Where ID='1'"
            DbComm.Connection = DBACC
            DbDa = New OleDb.OleDbDataAdapter(DbComm)
            DbDa.Fill(Dt)
            ' The Num text is converted implicitly to Integer; for example "41" becomes 41, then
            ' 42, and '42' is written back and used as the new N_Cliente.
            LastCLID = Dt.Rows(0)("Num").ToString
            LastCLID = LastCLID + 1
            ' The same command object is reused for the UPDATE; only its CommandText changes, and
            ' the adapter is not needed for this step.
            DbComm.CommandText = "UPDATE t_ids SET Num = '" & LastCLID & "' where ID = '1'"
            DbComm.Connection = DBACC
            DbComm.ExecuteNonQuery()
        Else
            Dim DbComm As New SqlClient.SqlCommand
            Dim DbDa As New SqlClient.SqlDataAdapter
            DbComm.CommandText = "SELECT * FROM t_ids Where ID='1'"
            DbComm.Connection = BDEXP
            DbDa = New SqlClient.SqlDataAdapter(DbComm)
            DbDa.Fill(Dt)
            LastCLID = Dt.Rows(0)("Num").ToString
            LastCLID = LastCLID + 1
            DbComm.CommandText = "UPDATE t_ids SET Num = '" & LastCLID & "' where ID = '1'"
            DbComm.Connection = BDEXP
            DbComm.ExecuteNonQuery()
        End If
    End Sub

    Public Sub deletecliente()

        Dim idcliente As String = clientes.id.Text
        ' An empty id means no client is selected, so nothing is deleted.
        If idcliente = "" Then
            MsgBox("Selecciona un registro a eliminar", MsgBoxStyle.Information)
            Exit Sub
        End If

        Dim nombre As String = clientes.nombre.Text

        Dim BtnVal As Integer
        BtnVal = MsgBox("Estas seguro de eliminar este cliente?", MsgBoxStyle.OkCancel, "Cliente: " & nombre)
        ' Cancel or closing the box exits without deleting.
        If BtnVal = MsgBoxResult.Ok Then
        Else
            Exit Sub
        End If

        ' The DELETE syntax differs by branch (Delete * for OleDb, plain DELETE for SqlClient);
        ' both match on N_Cliente, with apostrophes replaced as when values are stored.
        If TIPCON = 1 Then
            Dim com As New OleDb.OleDbCommand
            com.CommandText = "Delete * from t_clientes where N_Cliente = ?"
            com.Parameters.AddWithValue("?", idcliente.Replace("'", "-"))
            com.Connection = DBACC
            com.ExecuteNonQuery()
        Else
            Dim com As New SqlClient.SqlCommand
            com.CommandText = "Delete from t_clientes where N_Cliente = @ncliente"
            com.Parameters.AddWithValue("@ncliente", idcliente.Replace("'", "-"))
            com.Connection = BDEXP
            com.ExecuteNonQuery()
        End If


        MsgBox("Cliente Eliminado", MsgBoxStyle.MsgBoxRight)
        ' Reloads the list and clears id and nombre, so a second delete requires a new selection.
        clienteslist()
        clientes.id.Text = ""
        clientes.nombre.Text = ""
    End Sub

    Public Sub buscarcli()
        Dim Dt As New DataTable
        Dim nombre As String = clientes.TextBox7.Text
        ' The search text gets the same apostrophe replacement as stored names, so "O'B" finds
        ' "O-B".
        nombre = nombre.Replace("'", "-")
        If TIPCON = 1 Then
            Dim DbComm As New OleDb.OleDbCommand
            Dim DbDa As New OleDb.OleDbDataAdapter
            DbComm.CommandText = "SELECT * from t_clientes where Nombre Like ?"
            ' RadioButton1 selects a prefix match: "Ana" becomes "Ana%", which matches "Ana Lopez"
            ' but not "Mariana". Otherwise "%Ana%" matches both. An empty box gives "%" or "%%",
            ' which lists every row with a non-null name.
            If clientes.RadioButton1.Checked Then
                DbComm.Parameters.AddWithValue("?", nombre & "%")
            Else
                DbComm.Parameters.AddWithValue("?", "%" & nombre & "%")
            End If
            DbComm.Connection = DBACC
            DbDa = New OleDb.OleDbDataAdapter(DbComm)
            DbDa.Fill(Dt)
        Else
            Dim DbComm As New SqlClient.SqlCommand
            Dim DbDa As New SqlClient.SqlDataAdapter
            DbComm.CommandText = "SELECT * from t_clientes where Nombre Like @nombre"
            If clientes.RadioButton1.Checked Then
                DbComm.Parameters.AddWithValue("@nombre", nombre & "%")
            Else
                DbComm.Parameters.AddWithValue("@nombre", "%" & nombre & "%")
            End If
            DbComm.Connection = BDEXP
            DbDa = New SqlClient.SqlDataAdapter(DbComm)
            DbDa.Fill(Dt)
        End If

        ' Rebuilds the same columns as clienteslist so clientesel can read the search results with
        ' the same indexes.
        clientes.ListView1.Clear()

        Dim idclientei As ColumnHeader
        Dim nombrei As ColumnHeader
        Dim direccioni As ColumnHeader
        Dim rfci As ColumnHeader
        Dim contactoi As ColumnHeader
        Dim telefonoi As ColumnHeader
        Dim emaili As ColumnHeader
        Dim fechai As ColumnHeader

        idclientei = New ColumnHeader()
        nombrei = New ColumnHeader()
        direccioni = New ColumnHeader()
        rfci = New ColumnHeader()
        contactoi = New ColumnHeader()
        telefonoi = New ColumnHeader()
        emaili = New ColumnHeader()
        fechai = New ColumnHeader()

        idclientei.Text = "ID"
        idclientei.Width = 30


        nombrei.Text = "Nombre"
        nombrei.Width = 190

        direccioni.Text = "Direccion"
        direccioni.Width = 190

        rfci.Text = "RFC"
        rfci.Width = 100

        contactoi.Text = "Contacto"
        contactoi.Width = 70

        telefonoi.Text = "Telefono"
        telefonoi.Width = 70

        emaili.Text = "E-mail"
        emaili.Width = 100

        fechai.Text = "Fecha"
        fechai.Width = 80

        clientes.ListView1.Columns.Clear()
        clientes.ListView1.Columns.Add(idclientei)
        clientes.ListView1.Columns.Add(nombrei)
        clientes.ListView1.Columns.Add(direccioni)
        clientes.ListView1.Columns.Add(rfci)
        clientes.ListView1.Columns.Add(contactoi)
        clientes.ListView1.Columns.Add(telefonoi)
        clientes.ListView1.Columns.Add(emaili)
        clientes.ListView1.Columns.Add(fechai)
        clientes.ListView1.View = View.Details

        For Each FilaP As DataRow In Dt.Rows
            clientes.ListView1.Items.Add(New ListViewItem(New String() {FilaP.Item("N_Cliente").ToString, FilaP.Item("Nombre").ToString, FilaP.Item("Direccion").ToString, FilaP.Item("RFC").ToString, FilaP.Item("Contacto").ToString, FilaP.Item("Telefono").ToString, FilaP.Item("Email").ToString, FilaP.Item("Fecha").ToString}))
        Next
    End Sub

End Module
