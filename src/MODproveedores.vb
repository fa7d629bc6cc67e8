' Manages supplier records in table t_proveedores: it lists them in the proveedores form's
' ListView, loads a chosen row into the proveedoresalta form, and inserts, updates or deletes
' rows. Every database step is written twice. It uses the OleDb connection dbacc when Tipcon is 1
' and the SqlClient connection bdexp otherwise. New supplier numbers come from makeidprov, which
' advances a counter row in t_ids and leaves the value in the module field provid for provalta.
' Editing runs provsel, then the proveedoresalta form, then provupdate, while the four Mainmenu
' buttons stay disabled; each successful write ends by calling provelist so the grid reloads from
' the table.
Imports System.Data.SqlClient
Imports System.Data.OleDb

Module MODproveedores
    ''' <summary>
    ''' Last number issued by makeidprov; provalta reads it right after that call, both to show it
    ''' in Label8 and to insert it as N_Proveedor.
    ''' </summary>
    Dim provid As Integer
    ''' <summary>
    ''' Reloads the whole table on each call and rebuilds the grid from scratch, so calling it after
    ''' any write shows the current table contents.
    ''' </summary>
    Sub provelist()
        Dim dt As New DataTable()
        If Tipcon = 1 Then
            Dim cmd As New OleDbCommand()
            Dim ddr As New OleDbDataAdapter()
            cmd.CommandText = "SELECT * from t_proveedores"
            cmd.Connection = dbacc
            ddr = New OleDbDataAdapter(cmd)
            ddr.Fill(dt)
        Else
            Dim cmd As New SqlCommand()
            Dim ddr As New SqlDataAdapter()
            cmd.CommandText = "SELECT * from t_proveedores"
            cmd.Connection = bdexp
            ddr = New SqlDataAdapter(cmd)
            ddr.Fill(dt)
        End If

        ' Clear drops both items and columns, so the seven headers are recreated on every call;
        ' their order fixes the subitem indices 0 to 6 that provsel reads back.
        proveedores.ListView1.Clear()
        Dim header1 As New ColumnHeader()
        Dim header2 As New ColumnHeader()
        Dim header3 As New ColumnHeader()
        Dim header4 As New ColumnHeader()
        Dim header5 As New ColumnHeader()
        Dim header6 As New ColumnHeader()
        Dim header7 As New ColumnHeader()
        header1.Text = "Nº Prov"
        header1.Width = 50
        header2.Text = "Nombre"
        header2.Width = 190
        header3.Text = "Direccion"
        header3.Width = 190
        header4.Text = "Contacto"
        header4.Width = 100
        header5.Text = "Telefono"
        header5.Width = 100
        header6.Text = "Cuenta Bancaria"
        header6.Width = 120
        header7.Text = "E-mail"
        header7.Width = 120
        proveedores.ListView1.Columns.Clear()
        proveedores.ListView1.Columns.Add(header1)
        proveedores.ListView1.Columns.Add(header2)
        proveedores.ListView1.Columns.Add(header3)
        proveedores.ListView1.Columns.Add(header4)
        proveedores.ListView1.Columns.Add(header5)
        proveedores.ListView1.Columns.Add(header6)
        proveedores.ListView1.Columns.Add(header7)
        proveedores.ListView1.View = View.Details

        ' One item per row, with N_Proveedor in the first cell; a NULL field shows as an empty
        ' cell because DBNull's ToString returns an empty string.
        For Each row As DataRow In dt.Rows
            proveedores.ListView1.Items.Add(New ListViewItem(New String() {row("N_Proveedor").ToString, row("Nombre").ToString, row("Direccion").ToString, row("Contacto").ToString, row("Telefono").ToString, row("Cuenta_Bancaria").ToString, row("Email").ToString}))
        Next
    End Sub
    ''' <summary>
    ''' Copies the focused grid row into the edit form and opens it inside Mainmenu, disabling the
    ''' four main menu buttons until provalta or provupdate re-enables them after a successful save.
    ''' </summary>
    Sub provsel()


        Dim clv As String = "" : Dim nam As String = "" : Dim direc As String = "" : Dim cont As String = "" : Dim tel As String = "" : Dim ncta As String = "" : Dim mail As String = ""
        ' Any exception while reading the seven cells, not only a missing focus, lands in the
        ' Catch and aborts before the form is touched.
        Try
            ' With no focused row, FocusedItem is Nothing: a message is shown and no edit form opens.
            clv = proveedores.ListView1.Items(proveedores.ListView1.FocusedItem.Index).SubItems(0).Text
            nam = proveedores.ListView1.Items(proveedores.ListView1.FocusedItem.Index).SubItems(1).Text
            direc = proveedores.ListView1.Items(proveedores.ListView1.FocusedItem.Index).SubItems(2).Text
            cont = proveedores.ListView1.Items(proveedores.ListView1.FocusedItem.Index).SubItems(3).Text
            tel = proveedores.ListView1.Items(proveedores.ListView1.FocusedItem.Index).SubItems(4).Text
            ncta = proveedores.ListView1.Items(proveedores.ListView1.FocusedItem.Index).SubItems(5).Text
            mail = proveedores.ListView1.Items(proveedores.ListView1.FocusedItem.Index).SubItems(6).Text
        Catch ex As Exception
            MsgBox("Selecciona un proveedor a editar", MsgBoxStyle.Information)
            Exit Sub
        End Try
        ' Label8 carries the supplier number; provupdate converts it back to Integer to find the
        ' row, so it must stay numeric.
        proveedoresalta.Label8.Text = clv
        proveedoresalta.TextBox1.Text = nam
        proveedoresalta.TextBox2.Text = direc
        proveedoresalta.TextBox3.Text = cont
        proveedoresalta.TextBox4.Text = tel
        proveedoresalta.TextBox5.Text = ncta
        proveedoresalta.TextBox6.Text = mail
        Mainmenu.Button1.Enabled = False : Mainmenu.Button2.Enabled = False : Mainmenu.Button3.Enabled = False : Mainmenu.Button4.Enabled = False
        proveedores.Hide()
        proveedoresalta.MdiParent = Mainmenu
        proveedoresalta.StartPosition = "0,0"
        proveedoresalta.Left = 0 : proveedoresalta.Top = 88
        proveedoresalta.Button1.Visible = True
        proveedoresalta.Show()
    End Sub
    ''' <summary>
    ''' Validates the six text boxes, takes a new number from makeidprov and inserts the supplier.
    ''' Fields are checked in form order and only the first empty one is reported and focused;
    ''' nothing is written until all six are filled.
    ''' </summary>
    Sub provalta()
        Dim nam As String = proveedoresalta.TextBox1.Text
        Dim direc As String = proveedoresalta.TextBox2.Text
        Dim cont As String = proveedoresalta.TextBox3.Text
        Dim tel As String = proveedoresalta.TextBox4.Text
        Dim ncta As String = proveedoresalta.TextBox5.Text
        Dim mail As String = proveedoresalta.TextBox6.Text

        If nam = "" Then
            MsgBox("El Campo Nombre es Necesario")
            proveedoresalta.TextBox1.Focus()
        ElseIf direc = "" Then
            MsgBox("El Campo Direccion es Necesario")
            proveedoresalta.TextBox2.Focus()
        ElseIf cont = "" Then
            MsgBox("El Campo Contacto es Necesario")
            proveedoresalta.TextBox3.Focus()
        ElseIf tel = "" Then
            MsgBox("El Campo Telefono es Necesario")
            proveedoresalta.TextBox4.Focus()
        ElseIf ncta = "" Then
            MsgBox("El Campo Cuenta es Necesario")
            proveedoresalta.TextBox5.Focus()
        ElseIf mail = "" Then
            MsgBox("El Campo Email es Necesario")
            proveedoresalta.TextBox6.Focus()
        Else
            'Apostrofes
            nam = nam.Replace("'", "-")
            ' Every apostrophe becomes a hyphen before storage, so a value typed as a'b is saved
            ' and later listed as a-b.
            direc = direc.Replace("'", "-")
            cont = cont.Replace("'", "-")
            tel = tel.Replace("'", "-")
            ncta = ncta.Replace("'", "-")
            mail = mail.Replace("'", "-")

            ' The counter in t_ids is advanced here, before the insert runs, so a number is used
            ' up even if the insert below then fails.
            makeidprov()
            proveedoresalta.Label8.Text = provid
            If Tipcon = 1 Then
                Dim cmd As New OleDbCommand()
                cmd.Connection = dbacc
                ' OleDb binds the ? markers by position, not by name, so the AddWithValue calls
                ' must stay in the same order as the column list.
                cmd.CommandText = " INSERT INTO t_proveedores ([N_Proveedor],[Nombre], [Direccion], [Contacto], [Telefono], [Cuenta_Bancaria], [Email] ) Values (?, ?, ?, ?, ?, ?, ?)"
                ' The number is sent as text: provid 42 goes in as "42".
                cmd.Parameters.AddWithValue("@N_Proveedor", provid.ToString())
                cmd.Parameters.AddWithValue("@Nombre", nam)
                cmd.Parameters.AddWithValue("@Direccion", direc)
                cmd.Parameters.AddWithValue("@Contacto", cont)
                cmd.Parameters.AddWithValue("@Telefono", tel)
                cmd.Parameters.AddWithValue("@Cuenta_Bancaria", ncta)
                cmd.Parameters.AddWithValue("@Email", mail)
                cmd.ExecuteNonQuery()
            Else
                Dim cmd As New SqlCommand
                cmd.Connection = bdexp
                cmd.CommandText = " INSERT INTO t_proveedores ([N_Proveedor],[Nombre], [Direccion], [Contacto], [Telefono], [Cuenta_Bancaria], [Email] ) Values (@N_Proveedor, @Nombre, @Direccion, @Contacto, @Telefono, @Cuenta_Bancaria, @Email)"
                cmd.Parameters.AddWithValue("@N_Proveedor", provid.ToString())
                cmd.Parameters.AddWithValue("@Nombre", nam)
                cmd.Parameters.AddWithValue("@Direccion", direc)
                cmd.Parameters.AddWithValue("@Contacto", cont)
                cmd.Parameters.AddWithValue("@Telefono", tel)
                cmd.Parameters.AddWithValue("@Cuenta_Bancaria", ncta)
                cmd.Parameters.AddWithValue("@Email", mail)
                cmd.ExecuteNonQuery()
            End If
            MsgBox("Registro Guardado Correctamente", MsgBoxStyle.MsgBoxRight, Nothing)
            ' After the insert the grid is refreshed and prodcombos is called, then the form is
            ' cleared so its next opening starts blank, the main menu buttons are restored and the
            ' list form is shown again.
            provelist()
            prodcombos()
            proveedoresalta.TextBox1.Text = "" : proveedoresalta.TextBox2.Text = "" : proveedoresalta.TextBox3.Text = "" : proveedoresalta.TextBox4.Text = "" : proveedoresalta.TextBox5.Text = "" : proveedoresalta.TextBox6.Text = ""
            Mainmenu.Button1.Enabled = True : Mainmenu.Button2.Enabled = True : Mainmenu.Button3.Enabled = True : Mainmenu.Button4.Enabled = True
            proveedoresalta.Hide()
            Mainmenu.TextBox2.Text = "proveedores"
            proveedores.MdiParent = Mainmenu
            proveedores.StartPosition = "0,0"
            proveedores.Left = 0 : proveedores.Top = 88
            proveedores.Show()
        End If

    End Sub
    ''' <summary>
    ''' Reads the counter row with ID '2' from t_ids, adds one and writes it back, leaving the
    ''' result in provid. For example, Num 41 gives provid 42 and the row is updated to 42. The row
    ''' must exist, because an empty result makes Rows(0) throw.
    ''' </summary>
    Sub makeidprov()

        Dim dt As New DataTable()
        If tipcon = 1 Then
            Dim cmd As New OleDbCommand()
            Dim ddr As New OleDbDataAdapter()
            cmd.CommandText = "SELECT * FROM t_ids Where ID='2'"
            cmd.Connection = dbacc
            ddr = New OleDbDataAdapter(cmd)
            ddr.Fill(dt)
            ' Num is read as text and implicitly converted to Integer, so a non-numeric value
            ' throws here.
            provid = dt.Rows(0)("Num").ToString
            provid = provid + 1
            ' The UPDATE reuses the same command object; its SELECT text is replaced, and the new
            ' value is concatenated in as a quoted string.
            cmd.CommandText = "UPDATE t_ids SET Num = '" & provid & "' where ID = '2'"
            cmd.Connection = dbacc
            cmd.ExecuteNonQuery()
        Else
            Dim cmd As New SqlCommand()
            Dim ddr As New SqlDataAdapter()
            cmd.CommandText = "SELECT * FROM t_ids Where ID='2'"
            cmd.Connection = bdexp
            ddr = New SqlDataAdapter(cmd)
            ddr.Fill(dt)
            provid = dt.Rows(0)("Num").ToString
            provid = provid + 1
            cmd.CommandText = "UPDATE t_ids SET Num = '" & provid & "' where ID = '2'"
            cmd.Connection = bdexp
            cmd.ExecuteNonQuery()
        End If

    End Sub
    ''' <summary>
    ''' Saves edits for the supplier whose number sits in Label8, after the same required-field
    ''' checks and apostrophe replacement as provalta; unlike provalta it does not take a new
    ''' number.
    ''' </summary>
    Sub provupdate()
        ' Implicit String-to-Integer conversion: a blank or non-numeric Label8 throws here, before
        ' any field check runs.
        Dim ID As Integer = proveedoresalta.Label8.Text
        Dim nam As String = proveedoresalta.TextBox1.Text
        Dim direc As String = proveedoresalta.TextBox2.Text
        Dim cont As String = proveedoresalta.TextBox3.Text
        Dim tel As String = proveedoresalta.TextBox4.Text
        Dim ncta As String = proveedoresalta.TextBox5.Text
        Dim mail As String = proveedoresalta.TextBox6.Text

        If nam = "" Then
            MsgBox("El Campo Nombre es Necesario")
            proveedoresalta.TextBox1.Focus()
        ElseIf direc = "" Then
            MsgBox("El Campo Direccion es Necesario")
            proveedoresalta.TextBox2.Focus()
        ElseIf cont = "" Then
            MsgBox("El Campo Contacto es Necesario")
            proveedoresalta.TextBox3.Focus()
        ElseIf tel = "" Then
            MsgBox("El Campo Telefono es Necesario")
            proveedoresalta.TextBox4.Focus()
        ElseIf ncta = "" Then
            MsgBox("El Campo Cuenta es Necesario")
            proveedoresalta.TextBox5.Focus()
        ElseIf mail = "" Then
            MsgBox("El Campo Email es Necesario")
            proveedoresalta.TextBox6.Focus()
        Else
            'Apostrofes
            nam = nam.Replace("'", "-")
            direc = direc.Replace("'", "-")
            cont = cont.Replace("'", "-")
            tel = tel.Replace("'", "-")
            ncta = ncta.Replace("'", "-")
            mail = mail.Replace("'", "-")

            If Tipcon = 1 Then
                Dim cmd As New OleDbCommand()
                ' The six SET values come first and the key last, and the parameters below are
                ' added in that same positional order, which the ? markers require.
                cmd.CommandText = "UPDATE t_proveedores SET Nombre = ?, Direccion = ?, Contacto = ?, Telefono = ?, Cuenta_Bancaria = ?, Email = ? where N_Proveedor = ?"
                cmd.Parameters.AddWithValue("@Nombre", nam)
                cmd.Parameters.AddWithValue("@Direccion", direc)
                cmd.Parameters.AddWithValue("@Contacto", cont)
                cmd.Parameters.AddWithValue("@Telefono", tel)
                cmd.Parameters.AddWithValue("@Cuenta_Bancaria", ncta)
                cmd.Parameters.AddWithValue("@Email", mail)
                cmd.Parameters.AddWithValue("@N_Proveedor", ID.ToString())
                cmd.Connection = dbacc
                cmd.ExecuteNonQuery()
            Else
                Dim cmd As New SqlCommand
                cmd.CommandText = "UPDATE t_proveedores SET Nombre = @Nombre, Direccion = @Direccion, Contacto = @Contacto, Telefono = @Telefono, Cuenta_Bancaria = @Cuenta_Bancaria, Email = @Email where N_Proveedor = @N_Proveedor"
                cmd.Parameters.AddWithValue("@Nombre", nam)
                cmd.Parameters.AddWithValue("@Direccion", direc)
                cmd.Parameters.AddWithValue("@Contacto", cont)
                cmd.Parameters.AddWithValue("@Telefono", tel)
                cmd.Parameters.AddWithValue("@Cuenta_Bancaria", ncta)
                cmd.Parameters.AddWithValue("@Email", mail)
                cmd.Parameters.AddWithValue("@N_Proveedor", ID.ToString())
                cmd.Connection = bdexp
                cmd.ExecuteNonQuery()
            End If
            MsgBox("Proveedor Actualizado Correctamente", MsgBoxStyle.Information, Nothing)
            provelist()
            Mainmenu.Button1.Enabled = True : Mainmenu.Button2.Enabled = True : Mainmenu.Button3.Enabled = True : Mainmenu.Button4.Enabled = True
            ' provdelete reads these two boxes; emptying them means a delete needs a fresh
            ' selection.
            proveedores.id.Text = "" : proveedores.nombre.Text = ""
            Mainmenu.TextBox2.Text = "proveedores"
            proveedoresalta.Hide()
            proveedores.MdiParent = Mainmenu
            proveedores.StartPosition = "0,0"
            proveedores.Left = 0 : proveedores.Top = 88
            proveedores.Show()
        End If

    End Sub
    ''' <summary>
    ''' Deletes the supplier whose number is in proveedores.id after an OK confirmation. It refuses
    ''' when that box is empty or the number is 1.
    ''' </summary>
    Sub provdelete()
        Dim clv As String = proveedores.id.Text
        Dim name As String = proveedores.nombre.Text


        If clv = "" Then
            MsgBox("Selecciona Un Registro a Eliminar", MsgBoxStyle.Exclamation, Nothing)
            Return
        End If
        Dim msg As Integer
        ' MsgBox returns a MsgBoxResult, held here as its Integer value for the comparison below.
        msg = MsgBox("Estas seguro de eliminar este proveedor?", MsgBoxStyle.OkCancel, "Proveedor: " & name)
        ' Any answer other than OK, including closing the box, leaves without deleting.
        If msg = MsgBoxResult.Ok Then
        Else : Return
        End If
        ' clv is a String compared with an Integer, so VB converts it to a number first: "1"
        ' matches, and a non-numeric clv throws.
        If clv = 1 Then
            MsgBox("No se puede eliminar al Proveedor de Sistema", MsgBoxStyle.Information, Nothing)
        Else
            If Tipcon = 1 Then
                Dim cmd As New OleDbCommand()
                ' Access accepts the DELETE * form; the SqlClient branch uses plain DELETE FROM.
                cmd.CommandText = "Delete * from t_proveedores where N_Proveedor = ?"
                cmd.Parameters.AddWithValue("@N_Proveedor", clv)
                cmd.Connection = dbacc
                cmd.ExecuteNonQuery()
            Else
                Dim cmd As New SqlCommand
                cmd.CommandText = "Delete from t_proveedores where N_Proveedor = @N_Proveedor"
                cmd.Parameters.AddWithValue("@N_Proveedor", clv)
                cmd.Connection = bdexp
                cmd.ExecuteNonQuery()
            End If
            MsgBox("Registro Eliminado", MsgBoxStyle.MsgBoxRight, Nothing)
            ' Clearing the selection boxes makes a repeated click hit the empty-box check instead
            ' of reusing the old number.
            proveedores.id.Text = "" : proveedores.nombre.Text = ""
            provelist()
        End If

    End Sub
End Module
