Imports System.Data.SqlClient
Imports System.Data.OleDb

''' <summary>
''' Shared routines for the user screens: usuarios lists and selects users, usuariosalta edits one.
''' Every query goes to t_user through DBACC when TIPCON is 1 and through BDEXP otherwise, with the
''' same statement written for each provider.
''' </summary>
Module MODusuarios
    ''' <summary>
    ''' Fills usuarios with t_user: the name and the seven permissions c1..c7. The password is not
    ''' shown.
    ''' </summary>
    Sub userlist()
        ' Whichever branch runs fills this one table, so the display code below does not depend on
        ' which provider answered.
        Dim dt As New DataTable()
        ' TIPCON 1 takes the OleDb connection DBACC; any other value takes the SqlClient
        ' connection BDEXP.
        If TIPCON = 1 Then
            Dim cmd As New OleDbCommand()
            Dim ddr As New OleDbDataAdapter()
            cmd.CommandText = "SELECT * from t_user"
            cmd.Connection = DBACC
            ddr = New OleDbDataAdapter(cmd)
            ddr.Fill(dt)
        Else
            Dim cmd As New SqlCommand()
            Dim ddr As New SqlDataAdapter()
            cmd.CommandText = "SELECT * from t_user"
            cmd.Connection = BDEXP
            ddr = New SqlDataAdapter(cmd)
            ddr.Fill(dt)
        End If

        ' Clear removes the columns as well as the items, so the headers are rebuilt on every call
        ' and repeated refreshes do not stack extra columns.
        usuarios.ListView1.Clear()
        ' Eight headers: the name, then one for each permission c1..c7 in that order, so subitem i
        ' lines up with column ci.
        Dim titulos() As String = {"Usuario", "Empresa", "Articulos", "Clientes", "Proveedores", "Inventario", "Embarques", "Administrador"}
        For Each titulo As String In titulos
            Dim header As New ColumnHeader()
            header.Text = titulo
            header.Width = 85
            usuarios.ListView1.Columns.Add(header)
        Next
        ' These run after the loop so that the name column (150) and the last permission column
        ' (100) override the common width of 85.
        usuarios.ListView1.Columns(0).Width = 150
        usuarios.ListView1.Columns(7).Width = 100
        usuarios.ListView1.View = View.Details

        ' Each row becomes one item, for example a row with c1 = "1" and c2 = "0" shows "Si" under
        ' Empresa and "No" under Articulos.
        For Each row As DataRow In dt.Rows
            Dim item As New ListViewItem(row("Usuario").ToString)
            For i As Integer = 1 To 7
                ' Only the exact text "1" counts as granted; "0", a DBNull (whose ToString is
                ' empty) or any other value shows "No".
                If row("c" & i).ToString = "1" Then
                    item.SubItems.Add("Si")
                Else
                    item.SubItems.Add("No")
                End If
            Next
            usuarios.ListView1.Items.Add(item)
        Next
        ' The list has just been rebuilt with nothing selected, so the stored selection is cleared
        ' and edit or delete cannot act on a stale name.
        usuarios.id.Text = ""
    End Sub

    ''' <summary>
    ''' The t_user row named usu, if there is one.
    ''' </summary>
    Private Function userrows(ByVal usu As String) As DataTable
        Dim dt As New DataTable()
        If TIPCON = 1 Then
            Dim cmd As New OleDbCommand()
            Dim ddr As New OleDbDataAdapter()
            ' OleDb binds parameters by position, so the single ? takes the one parameter whatever
            ' name it is given.
            cmd.CommandText = "SELECT * from t_user where Usuario = ?"
            cmd.Parameters.AddWithValue("@Usuario", usu)
            cmd.Connection = DBACC
            ddr = New OleDbDataAdapter(cmd)
            ddr.Fill(dt)
        Else
            Dim cmd As New SqlCommand()
            Dim ddr As New SqlDataAdapter()
            ' Both branches pass the name as a parameter value rather than pasting it into the SQL
            ' text.
            cmd.CommandText = "SELECT * from t_user where Usuario = @Usuario"
            cmd.Parameters.AddWithValue("@Usuario", usu)
            cmd.Connection = BDEXP
            ddr = New SqlDataAdapter(cmd)
            ddr.Fill(dt)
        End If
        ' An unknown name gives an empty table, not Nothing; a caller that reads Rows(0) needs a
        ' name that exists.
        Return dt
    End Function

    ''' <summary>
    ''' Opens usuariosalta on the selected user. TextBox1 keeps the old name, which the update uses
    ''' as its WHERE key.
    ''' </summary>
    Public Sub userfill()
        ' usuarios.id holds the name of the selected user; an empty value means nothing is
        ' selected.
        Dim usu As String = usuarios.id.Text
        If usu = "" Then
            MsgBox("Selecciona un usuario a editar", MsgBoxStyle.Information)
            Exit Sub
        End If

        ' Rows(0) below expects the name to still be present in t_user.
        Dim dt As DataTable = userrows(usu)

        usuariosalta.TextBox1.Text = usu
        usuariosalta.TextBox2.Text = dt.Rows(0)("Usuario").ToString
        ' The stored Contra value goes into the box, and usersave compares the box against it to
        ' decide whether to hash again.
        usuariosalta.TextBox3.Text = dt.Rows(0)("Contra").ToString
        usuariosalta.TextBox4.Text = "" : usuariosalta.TextBox5.Text = "" : usuariosalta.TextBox6.Text = ""
        usuariosalta.CheckBox1.Checked = dt.Rows(0)("c1").ToString = "1"
        usuariosalta.CheckBox2.Checked = dt.Rows(0)("c2").ToString = "1"
        usuariosalta.CheckBox3.Checked = dt.Rows(0)("c3").ToString = "1"
        usuariosalta.CheckBox4.Checked = dt.Rows(0)("c4").ToString = "1"
        usuariosalta.CheckBox5.Checked = dt.Rows(0)("c5").ToString = "1"
        usuariosalta.CheckBox6.Checked = dt.Rows(0)("c6").ToString = "1"
        usuariosalta.CheckBox7.Checked = dt.Rows(0)("c7").ToString = "1"
        ' The four toolbar buttons stay disabled while the edit form is open; usersave enables
        ' them again after a save.
        Mainmenu.Button1.Enabled = False : Mainmenu.Button2.Enabled = False : Mainmenu.Button3.Enabled = False : Mainmenu.Button4.Enabled = False
        usuarios.Hide()
        usuariosalta.MdiParent = Mainmenu
        usuariosalta.StartPosition = "0,0"
        usuariosalta.Left = 0 : usuariosalta.Top = 88
        usuariosalta.Button1.Visible = True
        usuariosalta.Show()
    End Sub

    ''' <summary>
    ''' Saves usuariosalta: a new user when TextBox1 is "NEW", otherwise an update of the user named
    ''' in TextBox1. The permissions are stored as '1'/'0' text, as login copies them.
    ''' </summary>
    Public Sub usersave()
        ' "NEW" marks an insert; any other value is the name the row had when userfill opened it.
        Dim olduser As String = usuariosalta.TextBox1.Text
        Dim usu As String = usuariosalta.TextBox2.Text
        Dim contra As String = usuariosalta.TextBox3.Text
        ' Each checkbox becomes "1" or "0", the same text that userlist and userfill test for.
        Dim c1 As String = If(usuariosalta.CheckBox1.Checked, "1", "0")
        Dim c2 As String = If(usuariosalta.CheckBox2.Checked, "1", "0")
        Dim c3 As String = If(usuariosalta.CheckBox3.Checked, "1", "0")
        Dim c4 As String = If(usuariosalta.CheckBox4.Checked, "1", "0")
        Dim c5 As String = If(usuariosalta.CheckBox5.Checked, "1", "0")
        Dim c6 As String = If(usuariosalta.CheckBox6.Checked, "1", "0")
        Dim c7 As String = If(usuariosalta.CheckBox7.Checked, "1", "0")

        ' Validation stops before any database call, so an empty name or password leaves t_user
        ' untouched.
        If usu = "" Then
            MsgBox("El Campo Usuario es Necesario")
            usuariosalta.TextBox2.Focus()
            Exit Sub
        End If
        If contra = "" Then
            MsgBox("El Campo Contraseña es Necesario")
            usuariosalta.TextBox3.Focus()
            Exit Sub
        End If
        ' A single quote in the name is stored as a hyphen, so "O'Neil" is both saved and checked
        ' for duplicates as "O-Neil".
        usu = usu.Replace("'", "-")
        ' Contra is kept hashed (hashcontra). userfill shows the kept value, so an edit that leaves
        ' the box as it was keeps the password.
        If olduser = "NEW" OrElse contra <> userrows(olduser).Rows(0)("Contra").ToString Then contra = hashcontra(contra)

        ' A new name, or a renamed user, must not take a name already in t_user.
        If olduser = "NEW" Or usu <> olduser Then
            ' The check runs after the quote replacement, so it sees the name exactly as it will
            ' be stored.
            Dim dt As DataTable = userrows(usu)
            If dt.Rows.Count > 0 Then
                MsgBox("El Usuario: " & usu & " Ya Existe en los Registros", MsgBoxStyle.Exclamation, "USUARIO EXISTENTE")
                Exit Sub
            End If
        End If

        If TIPCON = 1 Then
            Dim cmd As New OleDbCommand()
            cmd.Connection = DBACC
            If olduser = "NEW" Then
                cmd.CommandText = " INSERT INTO t_user ([Usuario],[Contra],[c1],[c2],[c3],[c4],[c5],[c6],[c7]) Values (?, ?, ?, ?, ?, ?, ?, ?, ?)"
            Else
                cmd.CommandText = "UPDATE t_user SET Usuario = ?, Contra = ?, c1 = ?, c2 = ?, c3 = ?, c4 = ?, c5 = ?, c6 = ?, c7 = ? where Usuario = ?"
            End If
            ' Positional: the values in column order, then the old name for the update's WHERE.
            cmd.Parameters.AddWithValue("@Usuario", usu)
            cmd.Parameters.AddWithValue("@Contra", contra)
            cmd.Parameters.AddWithValue("@c1", c1)
            cmd.Parameters.AddWithValue("@c2", c2)
            cmd.Parameters.AddWithValue("@c3", c3)
            cmd.Parameters.AddWithValue("@c4", c4)
            cmd.Parameters.AddWithValue("@c5", c5)
            cmd.Parameters.AddWithValue("@c6", c6)
            cmd.Parameters.AddWithValue("@c7", c7)
            ' Added last because the WHERE placeholder is the last ? in the UPDATE; the INSERT has
            ' nine ? and gets exactly nine values.
            If olduser <> "NEW" Then cmd.Parameters.AddWithValue("@olduser", olduser)
            cmd.ExecuteNonQuery()
        Else
            Dim cmd As New SqlCommand
            cmd.Connection = BDEXP
            If olduser = "NEW" Then
                cmd.CommandText = " INSERT INTO t_user ([Usuario],[Contra],[c1],[c2],[c3],[c4],[c5],[c6],[c7]) Values (@Usuario, @Contra, @c1, @c2, @c3, @c4, @c5, @c6, @c7)"
            Else
                cmd.CommandText = "UPDATE t_user SET Usuario = @Usuario, Contra = @Contra, c1 = @c1, c2 = @c2, c3 = @c3, c4 = @c4, c5 = @c5, c6 = @c6, c7 = @c7 where Usuario = @olduser"
                ' SqlClient binds by name, so @olduser can be added before the other parameters.
                cmd.Parameters.AddWithValue("@olduser", olduser)
            End If
            cmd.Parameters.AddWithValue("@Usuario", usu)
            cmd.Parameters.AddWithValue("@Contra", contra)
            cmd.Parameters.AddWithValue("@c1", c1)
            cmd.Parameters.AddWithValue("@c2", c2)
            cmd.Parameters.AddWithValue("@c3", c3)
            cmd.Parameters.AddWithValue("@c4", c4)
            cmd.Parameters.AddWithValue("@c5", c5)
            cmd.Parameters.AddWithValue("@c6", c6)
            cmd.Parameters.AddWithValue("@c7", c7)
            cmd.ExecuteNonQuery()
        End If

        If olduser = "NEW" Then
            MsgBox("Registro Guardado Correctamente", MsgBoxStyle.MsgBoxRight, Nothing)
        Else
            MsgBox("Usuario Actualizado Correctamente", MsgBoxStyle.Information, Nothing)
        End If
        ' The list is rebuilt before usuarios is shown again, so it reflects the row just written.
        userlist()
        ' TextBox1 is cleared, so the next opening must set it again, either to "NEW" or to a
        ' name.
        usuariosalta.TextBox1.Text = "" : usuariosalta.TextBox2.Text = "" : usuariosalta.TextBox3.Text = ""
        Mainmenu.Button1.Enabled = True : Mainmenu.Button2.Enabled = True : Mainmenu.Button3.Enabled = True : Mainmenu.Button4.Enabled = True
        usuariosalta.Hide()
        ' Marks usuarios as the toolbar's section again, so the toolbar buttons act on the user
        ' list.
        Mainmenu.TextBox2.Text = "usuarios"
        usuarios.MdiParent = Mainmenu
        usuarios.StartPosition = "0,0"
        usuarios.Left = 0 : usuarios.Top = 88
        usuarios.Show()
    End Sub

    Public Sub deluser()
        Dim usu As String = usuarios.id.Text
        If usu = "" Then
            MsgBox("Selecciona Un Registro a Eliminar", MsgBoxStyle.Exclamation, Nothing)
            Return
        End If
        Dim msg As Integer
        ' MsgBox returns a MsgBoxResult; only OK goes on, while Cancel or closing the box returns
        ' without deleting.
        msg = MsgBox("Estas seguro de eliminar este usuario?", MsgBoxStyle.OkCancel, "Usuario: " & usu)
        If msg = MsgBoxResult.Ok Then
        Else : Return
        End If
        ' The signed-in user stays, so there is always a user to sign in with.
        If usu = Usuario Then
            MsgBox("No se puede eliminar al usuario en sesion", MsgBoxStyle.Information, Nothing)
        Else
            If TIPCON = 1 Then
                Dim cmd As New OleDbCommand()
                ' The OleDb statement uses the "Delete *" form; both branches remove every row
                ' that has that name.
                cmd.CommandText = "Delete * from t_user where Usuario = ?"
                cmd.Parameters.AddWithValue("@Usuario", usu)
                cmd.Connection = DBACC
                cmd.ExecuteNonQuery()
            Else
                Dim cmd As New SqlCommand
                cmd.CommandText = "Delete from t_user where Usuario = @Usuario"
                cmd.Parameters.AddWithValue("@Usuario", usu)
                cmd.Connection = BDEXP
                cmd.ExecuteNonQuery()
            End If
            MsgBox("Registro Eliminado", MsgBoxStyle.MsgBoxRight, Nothing)
            ' The deleted name is cleared from the selection before the list is rebuilt.
            usuarios.id.Text = ""
            userlist()
        End If
    End Sub
End Module
