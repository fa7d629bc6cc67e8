''' <summary>
''' Runs a stock-count screen and registers this workstation, keeping one count open at a time in
''' t_inv_detalle and its scanned lines in t_inventario. Most routines use OleDb on DBACC when
''' TIPCON is 1 and SqlClient on BDEXP otherwise, with near-identical statements that differ mainly
''' in parameter syntax. The shared state is ultimoID and verificado, which invcarg loads. nuevoid
''' opens the next number; subinv, or the subinvmas and subinvalta pair, add counts to it;
''' deliteminv and modicantinv edit lines; endid archives the lines to t_inv_old and marks the count
''' verified, and carglist redraws the list after each change. The machine region looks up strSN in
''' t_maquinas and either loads the stored name or registers a new one through savemaquina and
''' newidmaquina.
''' </summary>
Module ModInventario
    ''' <summary>
    ''' State of the latest count as read from t_inv_detalle: 1 means closed and 0 means open.
    ''' invcarg sets it to 1 when the table is empty, so a fresh database starts in the closed
    ''' state.
    ''' </summary>
    Public verificado As Integer
    ''' <summary>
    ''' Number of the count that every lookup, insert and close in this module targets. invcarg
    ''' loads it, nuevoid advances it, and it is 0 when t_inv_detalle has no rows.
    ''' </summary>
    Public ultimoID As Integer
    ''' <summary>
    ''' Code from TextBox3 with every single quote turned into a dash. The subinv and subinvmas
    ''' routines set it before calling their second-stage helpers, which read it without setting it
    ''' first.
    ''' </summary>
    Public Codinv As String
    ''' <summary>
    ''' New machine ID, written only by newidmaquina and read by savemaquina right after that call.
    ''' </summary>
    Private idmaquina As String

    ''' <summary>
    ''' Reads the highest-numbered t_inv_detalle row and sets the form for an open or a closed
    ''' count. nuevoid, endid and the startup flow rely on it to refresh ultimoID and verificado
    ''' before any scan.
    ''' </summary>
    Public Sub invcarg()

        Dim dt As New DataTable
        Dim nombre As String = "N/E"
        Dim fecha As String = "N/E"

        If TIPCON = 1 Then
            Dim cmd As New OleDb.OleDbCommand
            Dim adpt As New OleDb.OleDbDataAdapter

            ' The DESC order puts the newest count in row 0, and that is the only row read below.
            cmd.CommandText = "SELECT * from t_inv_detalle ORDER BY Inv_Numero DESC"
            cmd.Connection = DBACC

            adpt = New OleDb.OleDbDataAdapter(cmd)
            adpt.Fill(dt)
        Else
            Dim cmd As New SqlClient.SqlCommand
            Dim adpt As New SqlClient.SqlDataAdapter

            cmd.CommandText = "SELECT * from t_inv_detalle ORDER BY Inv_Numero DESC"
            cmd.Connection = BDEXP

            adpt = New SqlClient.SqlDataAdapter(cmd)
            adpt.Fill(dt)
        End If

        ' With no counts yet, ultimoID becomes 0 and verificado 1, so the form opens locked and
        ' nuevoid's lookup for count 0 finds nothing and starts numbering at 1.
        If dt.Rows.Count() = 0 Then
            ultimoID = 0
            verificado = 1
        Else
            ' The column text is converted implicitly to Integer, so Inv_Numero and Verificado
            ' must hold numeric text or the assignment throws.
            ultimoID = dt.Rows(0)("Inv_Numero").ToString()
            verificado = dt.Rows(0)("Verificado").ToString()
            nombre = dt.Rows(0)("Usuario").ToString()
            fecha = dt.Rows(0)("Fecha").ToString()

        End If

        ' A closed count shows the stored user and date read-only and disables scanning, the list
        ' and the group boxes.
        If verificado = 1 Then
            inventario.TextBox7.Text = ultimoID
            inventario.TextBox1.Text = fecha
            inventario.TextBox2.Text = nombre
            inventario.TextBox3.Enabled = False
            inventario.GroupBox4.Enabled = False
            inventario.ListView1.Enabled = False
            inventario.GroupBox1.Enabled = False
            inventario.GroupBox2.Enabled = False


        Else
            ' An open count unlocks the list and the scan box but not GroupBox4; only nuevoid and
            ' subinvalta turn GroupBox4 back on. TextBox2 shows the current Usuario, not the user
            ' stored on the row.
            inventario.ListView1.Enabled = True
            inventario.TextBox7.Text = ultimoID
            inventario.TextBox1.Text = fecha
            inventario.TextBox2.Text = Usuario
            inventario.GroupBox1.Enabled = True
            inventario.GroupBox2.Enabled = True
            inventario.TextBox3.Enabled = True
            inventario.TextBox3.Focus()
        End If


    End Sub

    ''' <summary>
    ''' Opens count ultimoID + 1 unless the current count is still open. For example, if ultimoID is
    ''' 7 and row 7 has Verificado 1, row 8 is inserted with Verificado '0'. If row 7 has Verificado
    ''' 0, a message is shown and nothing changes.
    ''' </summary>
    Public Sub nuevoid()

        Dim nuevoinvnum As Integer = ultimoID + 1

        Dim dt As New DataTable
        ' The date is stored as dd/MM/yyyy text, so 5 March is written as 05/03/…
        Dim fech = Date.Now().ToString("dd/MM/yyyy")

        If TIPCON = 1 Then
            Dim cmd As New OleDb.OleDbCommand
            Dim adpt As New OleDb.OleDbDataAdapter

            ' The lookup checks that ultimoID still exists. When it does not (for example, 0 on an
            ' empty table), numbering restarts at 1.
            cmd.CommandText = "SELECT * from t_inv_detalle where Inv_Numero='" & ultimoID & "'"
            cmd.Connection = DBACC

            adpt = New OleDb.OleDbDataAdapter(cmd)
            adpt.Fill(dt)
            If dt.Rows.Count() = 0 Then
                nuevoinvnum = 1
                ' OleDb parameters bind by position, so the one "?" takes the user name; a null
                ' Usuario is sent as an empty string.
                cmd.CommandText = " INSERT INTO t_inv_detalle ([Inv_Numero],[Usuario], [Fecha], [Verificado]) Values ('" & nuevoinvnum & "',?,'" & fech & "','0')"
                cmd.Parameters.AddWithValue("?", If(Usuario, ""))
                cmd.ExecuteNonQuery()
                invcarg()
            Else
                ' Verificado "0" means the current count is unfinished, which blocks a new one
                ' until endid closes it.
                verificado = dt.Rows(0)("Verificado").ToString()
                If verificado = 0 Then
                    MsgBox("No se puede comenzar otro inventario hasta que se finalize el inventario pendiente", MsgBoxStyle.Information, "Informacion")
                    Exit Sub
                Else
                    cmd.CommandText = " INSERT INTO t_inv_detalle ([Inv_Numero],[Usuario], [Fecha], [Verificado]) Values ('" & nuevoinvnum & "',?,'" & fech & "','0')"
                    cmd.Parameters.AddWithValue("?", If(Usuario, ""))
                    cmd.ExecuteNonQuery()
                    invcarg()
                End If

            End If
        Else
            Dim cmd As New SqlClient.SqlCommand
            Dim adpt As New SqlClient.SqlDataAdapter
            cmd.CommandText = "SELECT * from t_inv_detalle where Inv_Numero='" & ultimoID & "'"
            cmd.Connection = BDEXP
            adpt = New SqlClient.SqlDataAdapter(cmd)

            adpt.Fill(dt)
            If dt.Rows.Count() = 0 Then
                nuevoinvnum = 1
                ' The SqlClient insert also sets Actualizado to '0'; the OleDb insert leaves that
                ' column out.
                cmd.CommandText = " INSERT INTO t_inv_detalle ([Inv_Numero],[Usuario], [Fecha], [Verificado], [Actualizado]) Values ('" & nuevoinvnum & "',@usuario,'" & fech & "','0','0')"
                cmd.Parameters.AddWithValue("@usuario", If(Usuario, ""))
                cmd.ExecuteNonQuery()
                invcarg()
            Else
                verificado = dt.Rows(0)("Verificado").ToString()
                If verificado = 0 Then
                    MsgBox("No se puede comenzar otro inventario hasta que se finalize el inventario pendiente", MsgBoxStyle.Information, "Informacion")
                    Exit Sub
                Else
                    cmd.CommandText = " INSERT INTO t_inv_detalle ([Inv_Numero],[Usuario], [Fecha], [Verificado], [Actualizado]) Values ('" & nuevoinvnum & "',@usuario,'" & fech & "','0','0')"
                    cmd.Parameters.AddWithValue("@usuario", If(Usuario, ""))
                    cmd.ExecuteNonQuery()
                    invcarg()
                End If
            End If
        End If

        ' invcarg has already reloaded ultimoID from the newest row; this line assigns the
        ' computed number again before the scan box is unlocked.
        ultimoID = nuevoinvnum

        inventario.TextBox3.Enabled = True
        inventario.TextBox3.Focus()
        ' GroupBox4 is enabled here because invcarg leaves it untouched on an open count.
        inventario.GroupBox4.Enabled = True

    End Sub
    ''' <summary>
    ''' Rebuilds ListView1 from q_inv rows for ultimoID, with five fixed columns in the order N° de
    ''' Inv, Codigo, Descripcion, Conteo, Medida. deliteminv and modicantinv read subitem 1 and
    ''' depend on Codigo staying second.
    ''' </summary>
    Public Sub carglist()
        Dim dtlist As New DataTable
        If TIPCON = 1 Then
            Dim cmd As New OleDb.OleDbCommand
            Dim adpt As New OleDb.OleDbDataAdapter

            ' ultimoID is concatenated as a quoted literal, so the comparison works on text such
            ' as '8'.
            cmd.CommandText = "SELECT * from q_inv where Inv_numero= '" & ultimoID & "'"
            cmd.Connection = DBACC

            adpt = New OleDb.OleDbDataAdapter(cmd)
            adpt.Fill(dtlist)
        Else
            Dim cmd As New SqlClient.SqlCommand
            Dim adpt As New SqlClient.SqlDataAdapter

            cmd.CommandText = "SELECT * from q_inv where Inv_numero= '" & ultimoID & "'"
            cmd.Connection = BDEXP

            adpt = New SqlClient.SqlDataAdapter(cmd)
            adpt.Fill(dtlist)
        End If
        ' ListView.Clear empties both items and columns, so the headers are rebuilt on every call.
        inventario.ListView1.Clear()

        '--- Define Columns ----'
        Dim Inv As New ColumnHeader()
        Dim cod As New ColumnHeader()
        Dim desc As New ColumnHeader()
        Dim conteo As New ColumnHeader()
        Dim medida As New ColumnHeader()


        Inv.Text = "N° de Inv"
        Inv.Width = 80

        cod.Text = "Codigo"
        cod.Width = 150

        desc.Text = "Descripcion"
        desc.Width = 375

        conteo.Text = "Conteo"
        conteo.Width = 80

        medida.Text = "Medida"
        medida.Width = 80
        '------------------------'

        inventario.ListView1.Columns.Clear()
        ' The adding order fixes the column index of each field; changing it would shift the
        ' subitems read in deliteminv and modicantinv.
        inventario.ListView1.Columns.Add(Inv)
        inventario.ListView1.Columns.Add(cod)
        inventario.ListView1.Columns.Add(desc)
        inventario.ListView1.Columns.Add(conteo)
        inventario.ListView1.Columns.Add(medida)
        inventario.ListView1.View = View.Details

        For Each r As DataRow In dtlist.Rows

            ' Each row must expose inv_Numero, Codigo, Descripcion, Conteo and Medida, or the
            ' indexer throws.
            inventario.ListView1.Items.Add(New ListViewItem(New String() {r("inv_Numero").ToString(), r("Codigo").ToString(), r("Descripcion").ToString(), r("Conteo").ToString(), r("Medida").ToString()}))

        Next


    End Sub

    ''' <summary>
    ''' Adds one unit for the scanned code. If q_inv already has the code, Conteo goes from, say, 4
    ''' to 5 and is written back to t_inventario. Otherwise subinv2 adds the product as a new line
    ''' with a count of 1. Either way the scan box is cleared and the list redrawn.
    ''' </summary>
    Public Sub subinv()

        Dim dtcod As New DataTable

        Dim cantidad As Integer
        Dim desc As String = ""

        Codinv = inventario.TextBox3.Text
        ' Quotes become dashes, so a scan of AB'12 is looked up as AB-12.
        Codinv = Codinv.Replace("'", "-")

        If TIPCON = 1 Then
            Dim cmd As New OleDb.OleDbCommand
            Dim adpt As New OleDb.OleDbDataAdapter

            cmd.CommandText = "SELECT * from q_inv where codigo = ?"
            cmd.Parameters.AddWithValue("?", Codinv)
            cmd.Connection = DBACC

            adpt = New OleDb.OleDbDataAdapter(cmd)
            adpt.Fill(dtcod)
            ' No q_inv row means the code has not been counted yet; subinv2 uses the Codinv
            ' already set here.
            If dtcod.Rows.Count() = 0 Then
                subinv2()
            Else

                desc = dtcod.Rows(0)("Descripcion").ToString()
                ' Conteo is converted from text to Integer, so a non-numeric value throws.
                cantidad = dtcod.Rows(0)("Conteo").ToString()

                ' The lookup and the update match on the code alone, not on ultimoID. endid moves
                ' every t_inventario row to t_inv_old and empties the table when a count is
                ' closed.
                cantidad = cantidad + 1
                cmd.CommandText = "UPDATE t_inventario SET Conteo= '" & cantidad & "' where codigo= ?"
                ' The OleDb "?" placeholders are positional, so the lookup parameter is cleared
                ' and added again for the update's one placeholder.
                cmd.Parameters.Clear()
                cmd.Parameters.AddWithValue("?", Codinv)
                cmd.ExecuteNonQuery()

            End If
        Else
            Dim cmd As New SqlClient.SqlCommand
            Dim adpt As New SqlClient.SqlDataAdapter

            cmd.CommandText = "SELECT * from q_inv where codigo = @codigo"
            cmd.Parameters.AddWithValue("@codigo", Codinv)
            cmd.Connection = BDEXP

            adpt = New SqlClient.SqlDataAdapter(cmd)
            adpt.Fill(dtcod)

            If dtcod.Rows.Count() = 0 Then
                subinv2()
            Else
                desc = dtcod.Rows(0)("Descripcion").ToString()
                cantidad = dtcod.Rows(0)("Conteo").ToString()

                cantidad = cantidad + 1
                ' The @codigo parameter added for the lookup stays on the command and binds to
                ' this update.
                cmd.CommandText = "UPDATE t_inventario SET Conteo= '" & cantidad & "' where codigo= @codigo"
                cmd.ExecuteNonQuery()
            End If
        End If


        ' The description and count boxes are filled here only on the increment path; subinv2
        ' fills them itself.
        If dtcod.Rows.Count() > 0 Then
            inventario.TextBox4.Text = desc
            inventario.TextBox5.Text = cantidad
        End If
        inventario.TextBox3.Text = ""

        inventario.TextBox3.Focus()
        ' carglist is called last so the list shows the count just written.
        carglist()

    End Sub

    ''' <summary>
    ''' Second stage of a single scan: requires Codinv to be set by subinv. If t_productos has the
    ''' code, it inserts a t_inventario line for ultimoID with Conteo '1', then re-reads q_inv to
    ''' show the description and count. An unknown code gets an alert and the scan box is cleared.
    ''' </summary>
    Public Sub subinv2()

        Dim dtcod As New DataTable
        Dim dtscancod As New DataTable

        Dim desc As String
        Dim cantidad As Integer


        If TIPCON = 1 Then

            Dim cmd As New OleDb.OleDbCommand
            Dim adpt As New OleDb.OleDbDataAdapter
            ' t_productos is the catalogue check; a code missing there never reaches t_inventario.
            cmd.CommandText = "SELECT * from t_productos where codigo = ?"
            cmd.Parameters.AddWithValue("?", Codinv)
            cmd.Connection = DBACC

            adpt = New OleDb.OleDbDataAdapter(cmd)
            adpt.Fill(dtcod)
            If dtcod.Rows.Count() = 0 Then
                MsgBox("El codigo no existe en la Base de Datos", MsgBoxStyle.Critical, "Alerta")
                inventario.TextBox3.Text = ""
                inventario.TextBox3.Focus()
            Else

                ' Date.Now is concatenated in the current culture's text format, while Inv_Numero
                ' and the literal count '1' go in as quoted text.
                cmd.CommandText = " INSERT INTO t_inventario ([Inv_Numero],[Codigo], [Usuario], [Fecha], [Conteo]) Values ('" & ultimoID & "',?,?,'" & Date.Now() & "','1')"
                ' Clearing removes the lookup parameter so the two positional "?" bind, in order,
                ' to the code and then the user name.
                cmd.Parameters.Clear()
                cmd.Parameters.AddWithValue("?", Codinv)
                cmd.Parameters.AddWithValue("?", If(Usuario, ""))
                cmd.ExecuteNonQuery()

                Dim cmd1 As New OleDb.OleDbCommand
                Dim adpt1 As New OleDb.OleDbDataAdapter

                ' TextBox3 still holds the scanned text at this point, so Codinv comes out the
                ' same as when subinv set it.
                Codinv = inventario.TextBox3.Text
                Codinv = Codinv.Replace("'", "-")
                cmd1.CommandText = "SELECT * from q_inv where codigo = ?"
                cmd1.Parameters.AddWithValue("?", Codinv)
                cmd1.Connection = DBACC
                adpt1 = New OleDb.OleDbDataAdapter(cmd1)
                adpt1.Fill(dtscancod)

                ' Row 0 is read without a count check; this relies on q_inv returning the line
                ' inserted just above.
                desc = dtscancod.Rows(0)("Descripcion").ToString()
                cantidad = dtscancod.Rows(0)("Conteo").ToString()

                inventario.TextBox4.Text = desc
                inventario.TextBox5.Text = cantidad
                inventario.TextBox3.Text = ""


                inventario.TextBox3.Focus()
            End If
        Else
            Dim cmd As New SqlClient.SqlCommand
            Dim adpt As New SqlClient.SqlDataAdapter

            cmd.CommandText = "SELECT * from t_productos where codigo = @codigo"
            cmd.Parameters.AddWithValue("@codigo", Codinv)
            cmd.Connection = BDEXP
            adpt = New SqlClient.SqlDataAdapter(cmd)
            adpt.Fill(dtcod)
            If dtcod.Rows.Count() = 0 Then
                MsgBox("El codigo no existe en la Base de Datos", MsgBoxStyle.Critical, "Alerta")
                inventario.TextBox3.Text = ""
                inventario.TextBox3.Focus()
            Else

                ' @codigo from the catalogue lookup is still on the command and supplies the code;
                ' only @usuario is added.
                cmd.CommandText = " INSERT INTO t_inventario ([Inv_Numero],[Codigo], [Usuario], [Fecha], [Conteo]) Values ('" & ultimoID & "',@codigo,@usuario,'" & Date.Now() & "','1')"
                cmd.Parameters.AddWithValue("@usuario", If(Usuario, ""))
                cmd.ExecuteNonQuery()

                Dim cmd1 As New SqlClient.SqlCommand
                Dim adpt1 As New SqlClient.SqlDataAdapter

                Codinv = inventario.TextBox3.Text
                Codinv = Codinv.Replace("'", "-")
                cmd1.CommandText = "SELECT * from q_inv where codigo = @codigo"
                cmd1.Parameters.AddWithValue("@codigo", Codinv)
                cmd1.Connection = BDEXP
                adpt1 = New SqlClient.SqlDataAdapter(cmd1)
                adpt1.Fill(dtscancod)

                desc = dtscancod.Rows(0)("Descripcion").ToString()
                cantidad = dtscancod.Rows(0)("Conteo").ToString()

                inventario.TextBox4.Text = desc
                inventario.TextBox5.Text = cantidad

                inventario.TextBox3.Text = ""

                inventario.TextBox3.Focus()
            End If
        End If

    End Sub

    ''' <summary>
    ''' First step of a bulk entry: it shows the current description and count for the scanned code,
    ''' then locks the scan box and opens TextBox6 and Button6 for a quantity. A code not yet in
    ''' q_inv goes to subinvmas2. TextBox3 keeps its text, which subinvalta reads next.
    ''' </summary>
    Public Sub subinvmas()
        Dim dtcod As New DataTable

        Codinv = inventario.TextBox3.Text
        Codinv = Codinv.Replace("'", "-")

        If TIPCON = 1 Then

            Dim cmd As New OleDb.OleDbCommand
            Dim adpt As New OleDb.OleDbDataAdapter

            cmd.CommandText = "SELECT * from q_inv where codigo = ?"
            cmd.Parameters.AddWithValue("?", Codinv)
            cmd.Connection = DBACC

            adpt = New OleDb.OleDbDataAdapter(cmd)
            adpt.Fill(dtcod)
        Else
            Dim cmd As New SqlClient.SqlCommand
            Dim adpt As New SqlClient.SqlDataAdapter

            cmd.CommandText = "SELECT * from q_inv where codigo = @codigo"
            cmd.Parameters.AddWithValue("@codigo", Codinv)
            cmd.Connection = BDEXP

            adpt = New SqlClient.SqlDataAdapter(cmd)
            adpt.Fill(dtcod)
        End If

        ' An empty result means no line yet for this code, so subinvmas2 creates one before the
        ' quantity is asked for.
        If dtcod.Rows.Count() = 0 Then
            subinvmas2()
        Else
            Dim desc As String = dtcod.Rows(0)("Descripcion").ToString()
            Dim cantidad As Integer = dtcod.Rows(0)("Conteo").ToString()
            inventario.TextBox4.Text = desc
            inventario.TextBox5.Text = cantidad
            ' Disabling TextBox3 keeps the code unchanged until subinvalta runs and re-enables it.
            inventario.GroupBox4.Enabled = False
            inventario.TextBox3.Enabled = False
            inventario.Button6.Enabled = True
            inventario.TextBox6.Enabled = True
            inventario.TextBox6.Text = ""
            inventario.TextBox6.Focus()
        End If


    End Sub
    ''' <summary>
    ''' Like subinv2 but inserts the new line with Conteo '0', because the quantity typed afterwards
    ''' is added by subinvalta. It ends in the same quantity-entry state as subinvmas. An unknown
    ''' code gets an alert and leaves that state off.
    ''' </summary>
    Public Sub subinvmas2()
        Dim dtcod As New DataTable
        Dim dtscancod As New DataTable

        Dim desc As String
        Dim cantidad As Integer

        If TIPCON = 1 Then

            Dim cmd As New OleDb.OleDbCommand
            Dim adpt As New OleDb.OleDbDataAdapter
            cmd.CommandText = "SELECT * from t_productos where codigo = ?"
            cmd.Parameters.AddWithValue("?", Codinv)
            cmd.Connection = DBACC

            adpt = New OleDb.OleDbDataAdapter(cmd)
            adpt.Fill(dtcod)
            If dtcod.Rows.Count() = 0 Then
                MsgBox("El codigo no existe en la Base de Datos", MsgBoxStyle.Critical, "Alerta")
                inventario.TextBox3.Text = ""
                inventario.TextBox3.Focus()
            Else

                ' The starting count is '0', so a bulk entry of 10 for a new code ends at 10, not
                ' 11.
                cmd.CommandText = " INSERT INTO t_inventario ([Inv_Numero],[Codigo], [Usuario], [Fecha], [Conteo]) Values ('" & ultimoID & "',?,?,'" & Date.Now() & "','0')"
                cmd.Parameters.Clear()
                cmd.Parameters.AddWithValue("?", Codinv)
                cmd.Parameters.AddWithValue("?", If(Usuario, ""))
                cmd.ExecuteNonQuery()

                Dim cmd1 As New OleDb.OleDbCommand
                Dim adpt1 As New OleDb.OleDbDataAdapter

                ' The code is re-read from TextBox3, which still holds the scan, before the check
                ' in q_inv.
                Codinv = inventario.TextBox3.Text
                Codinv = Codinv.Replace("'", "-")
                cmd1.CommandText = "SELECT * from q_inv where codigo = ?"
                cmd1.Parameters.AddWithValue("?", Codinv)
                cmd1.Connection = DBACC
                adpt1 = New OleDb.OleDbDataAdapter(cmd1)
                adpt1.Fill(dtscancod)

                desc = dtscancod.Rows(0)("Descripcion").ToString()
                cantidad = dtscancod.Rows(0)("Conteo").ToString()

                inventario.TextBox4.Text = desc
                inventario.TextBox5.Text = cantidad
                inventario.GroupBox4.Enabled = False
                inventario.TextBox3.Enabled = False
                inventario.Button6.Enabled = True
                inventario.TextBox6.Enabled = True
                inventario.TextBox6.Text = ""
                inventario.TextBox6.Focus()
            End If
        Else

            Dim cmd As New SqlClient.SqlCommand
            Dim adpt As New SqlClient.SqlDataAdapter

            cmd.CommandText = "SELECT * from t_productos where codigo = @codigo"
            cmd.Parameters.AddWithValue("@codigo", Codinv)
            cmd.Connection = BDEXP
            adpt = New SqlClient.SqlDataAdapter(cmd)
            adpt.Fill(dtcod)
            If dtcod.Rows.Count() = 0 Then
                MsgBox("El codigo no existe en la Base de Datos", MsgBoxStyle.Critical, "Alerta")
                inventario.TextBox3.Text = ""
                inventario.TextBox3.Focus()
            Else

                ' The @codigo parameter left from the catalogue lookup fills the code column here.
                cmd.CommandText = " INSERT INTO t_inventario ([Inv_Numero],[Codigo], [Usuario], [Fecha], [Conteo]) Values ('" & ultimoID & "',@codigo,@usuario,'" & Date.Now() & "','0')"
                cmd.Parameters.AddWithValue("@usuario", If(Usuario, ""))
                cmd.ExecuteNonQuery()

                Dim cmd1 As New SqlClient.SqlCommand
                Dim adpt1 As New SqlClient.SqlDataAdapter

                Codinv = inventario.TextBox3.Text
                Codinv = Codinv.Replace("'", "-")
                cmd1.CommandText = "SELECT * from q_inv where codigo = @codigo"
                cmd1.Parameters.AddWithValue("@codigo", Codinv)
                cmd1.Connection = BDEXP
                adpt1 = New SqlClient.SqlDataAdapter(cmd1)
                adpt1.Fill(dtscancod)

                desc = dtscancod.Rows(0)("Descripcion").ToString()
                cantidad = dtscancod.Rows(0)("Conteo").ToString()

                inventario.TextBox4.Text = desc
                inventario.TextBox5.Text = cantidad
                inventario.GroupBox4.Enabled = False
                inventario.TextBox3.Enabled = False
                inventario.Button6.Enabled = True
                inventario.TextBox6.Enabled = True
                inventario.TextBox6.Text = ""
                inventario.TextBox6.Focus()
            End If
        End If
    End Sub

    ''' <summary>
    ''' Adds the quantity in TextBox6 to the stored count for the code in TextBox3, e.g. stored 3
    ''' plus typed 10 gives 13. It must run after subinvmas or subinvmas2, because row 0 of the
    ''' q_inv result is read without a check. It then restores the scan state and redraws the list.
    ''' </summary>
    Public Sub subinvalta()

        Dim dtcod As New DataTable

        Dim cantidad As Integer
        Dim cantmas As Integer
        ' TextBox3 has stayed disabled since subinvmas, so this gives the same code as the earlier
        ' lookup.
        Codinv = inventario.TextBox3.Text
        Codinv = Codinv.Replace("'", "-")
        If TIPCON = 1 Then
            Dim cmd As New OleDb.OleDbCommand
            Dim adpt As New OleDb.OleDbDataAdapter

            cmd.CommandText = "SELECT * from q_inv where codigo = ?"
            cmd.Parameters.AddWithValue("?", Codinv)
            cmd.Connection = DBACC

            adpt = New OleDb.OleDbDataAdapter(cmd)
            adpt.Fill(dtcod)

            ' TextBox6 must hold a whole number; the implicit conversion to Integer throws on
            ' empty or non-numeric text.
            cantmas = inventario.TextBox6.Text
            cantidad = dtcod.Rows(0)("Conteo").ToString()

            ' The update matches the code alone, as in subinv, and writes the sum as quoted text.
            cantidad = cantidad + cantmas
            cmd.CommandText = "UPDATE t_inventario SET Conteo= '" & cantidad & "' where codigo= ?"
            cmd.Parameters.Clear()
            cmd.Parameters.AddWithValue("?", Codinv)
            cmd.ExecuteNonQuery()

            inventario.TextBox5.Text = cantidad

        Else
            Dim cmd As New SqlClient.SqlCommand
            Dim adpt As New SqlClient.SqlDataAdapter

            cmd.CommandText = "SELECT * from q_inv where codigo = @codigo"
            cmd.Parameters.AddWithValue("@codigo", Codinv)
            cmd.Connection = BDEXP
            adpt = New SqlClient.SqlDataAdapter(cmd)
            adpt.Fill(dtcod)

            cantmas = inventario.TextBox6.Text
            cantidad = dtcod.Rows(0)("Conteo").ToString()

            cantidad = cantidad + cantmas
            ' This update binds the @codigo parameter already added for the lookup.
            cmd.CommandText = "UPDATE t_inventario SET Conteo= '" & cantidad & "' where codigo= @codigo"
            cmd.ExecuteNonQuery()

            inventario.TextBox5.Text = cantidad
        End If

        ' Reverses the quantity-entry state set by subinvmas: scanning on, quantity box and
        ' Button6 off, both text boxes emptied.
        inventario.GroupBox4.Enabled = True
        inventario.Button6.Enabled = False
        inventario.TextBox6.Enabled = False
        inventario.TextBox6.Text = ""
        inventario.TextBox3.Text = ""
        inventario.TextBox3.Enabled = True

        inventario.TextBox3.Focus()
        carglist()
    End Sub

    ''' <summary>
    ''' Closes the open count after confirmation.
    ''' </summary>
    Public Sub endid()

        ' MsgBox returns a MsgBoxResult that is stored as an Integer; only OK goes on to close the
        ' count.
        Dim resp As Integer = MsgBox("Estas Seguro De Cerrar este Inventario?", MsgBoxStyle.OkCancel)

        If resp = MsgBoxResult.Ok Then

            If TIPCON = 1 Then

                Dim cmdcierre As New OleDb.OleDbCommand
                Dim adptcierre As New OleDb.OleDbDataAdapter
                Dim dtcierre As New DataTable

                cmdcierre.CommandText = "SELECT * from t_inv_detalle where Inv_Numero = '" & ultimoID & "'"
                cmdcierre.Connection = DBACC

                adptcierre = New OleDb.OleDbDataAdapter(cmdcierre)
                adptcierre.Fill(dtcierre)
                ' A missing row and a row with Verificado "1" each stop with a message. Only a row
                ' still marked open is closed.
                If dtcierre.Rows.Count() = 0 Then
                    MsgBox("No Existen Inventarios Abiertos")
                ElseIf dtcierre.Rows(0)("Verificado").ToString() = "1" Then
                    MsgBox("No hay Inventarios Abiertos por el Momento", MsgBoxStyle.Exclamation)
                Else
                    ' Every t_inventario row is copied to t_inv_old before the delete below. Doing
                    ' these in the other order would lose the counted lines.
                    cmdcierre.CommandText = "INSERT INTO t_inv_old(Inv_Numero, Codigo, Usuario, Fecha, Conteo) SELECT Inv_Numero, Codigo, Usuario, Fecha, Conteo FROM t_inventario"
                    cmdcierre.ExecuteNonQuery()

                    ' The delete has no filter, which leaves t_inventario empty for the next
                    ' count.
                    cmdcierre.CommandText = "DELETE FROM t_inventario"
                    cmdcierre.ExecuteNonQuery()

                    ' Verificado '1' marks the count closed, so nuevoid may open another;
                    ' Actualizado is reset to '0'.
                    cmdcierre.CommandText = "UPDATE t_inv_detalle SET Verificado='1', Actualizado='0' where Inv_Numero= '" & ultimoID & "'"
                    cmdcierre.ExecuteNonQuery()

                    MsgBox("Inventario Cerrado Correctamente", MsgBoxStyle.Information, "inventario Cerrado")
                    ' invcarg now reads the closed row and locks the form, and carglist redraws
                    ' the list for ultimoID.
                    invcarg()
                    carglist()
                    inventario.TextBox3.Enabled = False
                    inventario.GroupBox4.Enabled = False

                End If

            Else

                Dim cmdcierre As New SqlClient.SqlCommand
                Dim adptcierre As New SqlClient.SqlDataAdapter
                Dim dtcierre As New DataTable

                cmdcierre.CommandText = "SELECT * from t_inv_detalle where Inv_Numero = '" & ultimoID & "'"
                cmdcierre.Connection = BDEXP

                adptcierre = New SqlClient.SqlDataAdapter(cmdcierre)
                adptcierre.Fill(dtcierre)
                If dtcierre.Rows.Count() = 0 Then
                    MsgBox("No Existen Inventarios Abiertos")
                ElseIf dtcierre.Rows(0)("Verificado").ToString() = "1" Then
                    MsgBox("No hay Inventarios Abiertos por el Momento", MsgBoxStyle.Exclamation)
                Else

                    cmdcierre.CommandText = "INSERT INTO t_inv_old(Inv_Numero, Codigo, Usuario, Fecha, Conteo) SELECT Inv_Numero, Codigo, Usuario, Fecha, Conteo FROM t_inventario"
                    cmdcierre.ExecuteNonQuery()
                    cmdcierre.CommandText = "DELETE FROM t_inventario"
                    cmdcierre.ExecuteNonQuery()
                    cmdcierre.CommandText = "UPDATE t_inv_detalle SET Verificado= '1', Actualizado= '0' where Inv_Numero= '" & ultimoID & "'"
                    cmdcierre.ExecuteNonQuery()

                    MsgBox("Inventario Cerrado Correctamente", MsgBoxStyle.Information, "inventario Cerrado")
                    invcarg()
                    carglist()
                    inventario.TextBox3.Enabled = False
                    inventario.GroupBox4.Enabled = False

                End If
            End If

        End If
    End Sub

    ''' <summary>
    ''' Deletes the t_inventario line whose code is in the focused list row, after confirmation,
    ''' then redraws the list. A disabled ListView1 (set by invcarg for a closed count) blocks the
    ''' action.
    ''' </summary>
    Public Sub deliteminv()

        Dim codart As String
        Dim resp As Integer

        If inventario.ListView1.Enabled = False Then
            MsgBox("No se Puede Realizar esta Accion.", MsgBoxStyle.Critical)
        Else

            Try
                ' With no focused item, FocusedItem is Nothing and reading .Index throws, which
                ' the Catch turns into a prompt to pick a row. Subitem 1 is the Codigo column from
                ' carglist.
                codart = inventario.ListView1.Items(inventario.ListView1.FocusedItem.Index).SubItems.Item(1).Text

            Catch ex As Exception

                MsgBox("Selecciona Un Registro Primero", MsgBoxStyle.Information)
                Exit Sub

            End Try
            resp = MsgBox("Estas Seguro de Eliminar este Articulo del Inventario?", MsgBoxStyle.OkCancel)

            If resp = MsgBoxResult.Ok Then
                If TIPCON = 1 Then
                    Dim cmddelinv As New OleDb.OleDbCommand

                    cmddelinv.Connection = DBACC
                    ' The delete matches only the code, so it removes every t_inventario row
                    ' carrying that code.
                    cmddelinv.CommandText = "DELETE FROM t_inventario where Codigo = ?"
                    cmddelinv.Parameters.AddWithValue("?", codart)
                    cmddelinv.ExecuteNonQuery()
                Else
                    Dim cmddelinv As New SqlClient.SqlCommand

                    cmddelinv.Connection = BDEXP
                    cmddelinv.CommandText = "DELETE FROM t_inventario where Codigo = @codigo"
                    cmddelinv.Parameters.AddWithValue("@codigo", codart)
                    cmddelinv.ExecuteNonQuery()
                End If

                MsgBox("Registro Eliminado Correctamente")
                carglist()
            End If
        End If
    End Sub

    ''' <summary>
    ''' Replaces the count of the focused line's code with a typed value, after the same
    ''' enabled-list and selection checks as deliteminv, then redraws the list.
    ''' </summary>
    Public Sub modicantinv()

        Dim codart As String
        Dim newcanti As String

        If inventario.ListView1.Enabled = False Then
            MsgBox("No se Puede Realizar esta Accion.", MsgBoxStyle.Critical)
        Else

            Try
                codart = inventario.ListView1.Items(inventario.ListView1.FocusedItem.Index).SubItems.Item(1).Text

            Catch ex As Exception

                MsgBox("Selecciona Un Registro Primero", MsgBoxStyle.Information)
                Exit Sub

            End Try
            ' InputBox returns an empty string on Cancel as well as on empty input, so both exit
            ' without a change.
            newcanti = InputBox("Escribe la cantidad...")
            Dim n As Integer
            If newcanti = "" Then
                Exit Sub
            ElseIf Integer.TryParse(newcanti, n) AndAlso n >= 0 Then

                ' Only a whole count of zero or more is taken, as stock is kept in whole units.
                If TIPCON = 1 Then
                    Dim cmdmodinv As New OleDb.OleDbCommand

                    cmdmodinv.Connection = DBACC

                    ' The typed text itself, not the parsed n, is written; for example, "07"
                    ' passes the check and is stored as '07'.
                    cmdmodinv.CommandText = "UPDATE t_inventario SET Conteo = '" & newcanti & "' where Codigo = ?"
                    cmdmodinv.Parameters.AddWithValue("?", codart)
                    cmdmodinv.ExecuteNonQuery()
                Else
                    Dim cmdmodinv As New SqlClient.SqlCommand

                    cmdmodinv.Connection = BDEXP

                    cmdmodinv.CommandText = "UPDATE t_inventario SET Conteo = '" & newcanti & "' where Codigo = @codigo"
                    cmdmodinv.Parameters.AddWithValue("@codigo", codart)
                    cmdmodinv.ExecuteNonQuery()
                End If

                MsgBox("Registro Modificado Correctamente")
                carglist()
            Else
                MsgBox("Solo Se Admiten Valores Numericos", MsgBoxStyle.Exclamation)
            End If
        End If
    End Sub

    ''' <summary>
    ''' Deletes the open count shown in TextBox7, both its t_inv_detalle row and its t_inventario
    ''' lines, then closes the form and turns off four main-menu buttons. A disabled list means the
    ''' count is already closed, so cancelling is refused.
    ''' </summary>
    Public Sub cancelainv()

        Dim eliminvnum As String
        Dim resp As Integer

        ' ListView1 is disabled by invcarg only when verificado is 1, which is the closed state.
        If inventario.ListView1.Enabled = False Then
            MsgBox("El inventario actual no se puede cancelar, ya que se ha finalizado", MsgBoxStyle.Information)
        Else
            resp = MsgBox("Estas seguro de eliminar este inventario?", MsgBoxStyle.OkCancel)

            If resp = MsgBoxResult.Ok Then
            Else
                Exit Sub
            End If

            ' The number comes from TextBox7, which invcarg fills with ultimoID, rather than from
            ' ultimoID itself.
            eliminvnum = inventario.TextBox7.Text

            If TIPCON = 1 Then
                Dim cmddelinv As New OleDb.OleDbCommand

                cmddelinv.Connection = DBACC
                cmddelinv.CommandText = "DELETE FROM t_inv_detalle where Inv_Numero = ?"
                cmddelinv.Parameters.AddWithValue("?", eliminvnum)
                cmddelinv.ExecuteNonQuery()
                ' The "?" parameter from the first delete stays on the command and binds again to
                ' the same number.
                cmddelinv.CommandText = "DELETE FROM t_inventario where Inv_Numero = ?"
                cmddelinv.ExecuteNonQuery()
            Else
                Dim cmddelinv As New SqlClient.SqlCommand

                cmddelinv.Connection = BDEXP
                cmddelinv.CommandText = "DELETE FROM t_inv_detalle where Inv_Numero = @numero"
                cmddelinv.Parameters.AddWithValue("@numero", eliminvnum)
                cmddelinv.ExecuteNonQuery()
                ' @numero is reused for the second delete, so both statements use one count
                ' number.
                cmddelinv.CommandText = "DELETE FROM t_inventario where Inv_Numero = @numero"
                cmddelinv.ExecuteNonQuery()

            End If


            ' The form is disposed before the Mainmenu buttons change and the message appears.
            inventario.Dispose()

            Mainmenu.Button1.Enabled = False
            Mainmenu.Button2.Enabled = False
            Mainmenu.Button3.Enabled = False
            Mainmenu.Button4.Enabled = False

            MsgBox("Inventario Eliminado Correctamente")
        End If

    End Sub

#Region "NombreMaquina"

    ''' <summary>
    ''' Looks up this workstation by strSN in t_maquinas at startup, with key.Timer2 stopped first.
    ''' An unknown code sets loginfail to 1, opens the maquinas form for registration and stops. A
    ''' known code loads MAQUINA, stores it through UPMAQDB, then runs loadlogin and shows inicio.
    ''' </summary>
    Public Sub asignmaquina()

        key.Timer2.Enabled = False

        If TIPCON = 1 Then
            Dim checkmaq As New DataTable
            Dim cmd As New OleDb.OleDbCommand
            cmd.Connection = DBACC
            Dim adpt As New OleDb.OleDbDataAdapter

            ' A null strSN is sent as an empty string, so the lookup still runs.
            cmd.CommandText = "SELECT * from t_maquinas where Codigo= ?"
            cmd.Parameters.AddWithValue("?", If(strSN, ""))
            adpt = New OleDb.OleDbDataAdapter(cmd)
            Try
                adpt.Fill(checkmaq)
                ' No row for this code means the machine is unregistered; the Exit Sub skips
                ' UPMAQDB, loadlogin and inicio.
                If checkmaq.Rows.Count() = 0 Then
                    'locked out
                    loginfail = 1
                    maquinas.Show()

                    Exit Sub

                Else
                    MAQUINA = checkmaq.Rows(0)("Nombre").ToString()
                End If
            Catch ex As Exception
                ' On the OleDb path a failed Fill is reported in a message and startup continues
                ' to UPMAQDB with MAQUINA unchanged.
                MsgBox(ex.Message)
            End Try

            UPMAQDB()
            loadlogin()

            inicio.Show()
        Else

            Dim cmd As New SqlClient.SqlCommand
            cmd.Connection = BDEXP
            Dim adpt As New SqlClient.SqlDataAdapter
            Dim checkmaq As New DataTable

            cmd.CommandText = "SELECT * from t_maquinas where Codigo= @codigo"
            cmd.Parameters.AddWithValue("@codigo", If(strSN, ""))
            adpt = New SqlClient.SqlDataAdapter(cmd)
            ' Here Fill sits outside the Try, so a database error on the SqlClient path is not
            ' caught by this routine.
            adpt.Fill(checkmaq)
            Try
                If checkmaq.Rows.Count() = 0 Then
                    'locked out
                    loginfail = 1
                    maquinas.Show()

                    Exit Sub

                Else
                    MAQUINA = checkmaq.Rows(0)("Nombre").ToString()
                End If
            Catch ex As Exception
                MsgBox(ex.Message)
            End Try

            UPMAQDB()
            loadlogin()

            inicio.Show()
        End If

    End Sub

    ''' <summary>
    ''' Registers the name typed in maquinas.TextBox1 for strSN. The name must be non-empty and not
    ''' already in t_maquinas; a new ID comes from newidmaquina, then the row is inserted and the
    ''' application exits so the next start finds the machine.
    ''' </summary>
    Public Sub savemaquina()

        If TIPCON = 1 Then
            Dim cmdasignname As New OleDb.OleDbCommand
            Dim adptasignname As New OleDb.OleDbDataAdapter
            Dim dtasignname As New DataTable

            Dim ifexistsname As String = maquinas.TextBox1.Text

            ' An empty name is rejected before any query; a name of spaces passes this check.
            If ifexistsname = "" Then
                MsgBox("No se puede dejar el nombre en blanco", MsgBoxStyle.Information)
                Exit Sub
            Else
                cmdasignname.CommandText = "SELECT * from t_maquinas where Nombre= ?"
                cmdasignname.Parameters.AddWithValue("?", ifexistsname)
                cmdasignname.Connection = DBACC

                adptasignname = New OleDb.OleDbDataAdapter(cmdasignname)
                adptasignname.Fill(dtasignname)

                ' Names must be unique: any row with this Nombre makes the user pick another.
                If dtasignname.Rows.Count() = 0 Then

                    ' newidmaquina must run before the insert because it sets idmaquina, which is
                    ' concatenated into the statement.
                    newidmaquina()

                    ' After Clear, the two positional "?" bind, in order, to strSN (or an empty
                    ' string) and then the chosen name.
                    cmdasignname.CommandText = " INSERT INTO t_maquinas ([ID],[Codigo],[Nombre]) Values ('" & idmaquina & "',?,?)"
                    cmdasignname.Parameters.Clear()
                    cmdasignname.Parameters.AddWithValue("?", If(strSN, ""))
                    cmdasignname.Parameters.AddWithValue("?", ifexistsname)
                    cmdasignname.ExecuteNonQuery()

                    MAQUINA = ifexistsname
                    MsgBox("Se ha registrado el nombre correctamente, se cerrara el sistema favor de volver a iniciarlo")
                    ' The application exits right after the insert, so the registered name is
                    ' picked up by asignmaquina on the next launch.
                    Application.Exit()

                Else
                    MsgBox("Favor de seleccionar otro nombre, el nombre indicado ya esta siendo usado por otro usuario.", MsgBoxStyle.Information)
                End If
            End If
        Else
            Dim cmdasignname As New SqlClient.SqlCommand
            Dim adptasignname As New SqlClient.SqlDataAdapter
            Dim dtasignname As New DataTable

            Dim ifexistsname As String = maquinas.TextBox1.Text
            If ifexistsname = "" Then
                MsgBox("No se puede dejar el nombre en blanco", MsgBoxStyle.Information)
                Exit Sub
            Else

                cmdasignname.CommandText = "SELECT * from t_maquinas where Nombre= @nombre"
                cmdasignname.Parameters.AddWithValue("@nombre", ifexistsname)
                cmdasignname.Connection = BDEXP

                adptasignname = New SqlClient.SqlDataAdapter(cmdasignname)
                adptasignname.Fill(dtasignname)

                If dtasignname.Rows.Count() = 0 Then

                    newidmaquina()

                    ' @nombre from the uniqueness check stays on the command and fills the name
                    ' column, so only @codigo is added.
                    cmdasignname.CommandText = " INSERT INTO t_maquinas ([ID],[Codigo],[Nombre]) Values ('" & idmaquina & "',@codigo,@nombre)"
                    cmdasignname.Parameters.AddWithValue("@codigo", If(strSN, ""))
                    cmdasignname.ExecuteNonQuery()

                    MAQUINA = ifexistsname
                    MsgBox("Se ha registrado el nombre correctamente, se cerrara el sistema favor de volver a iniciarlo")
                    Application.Exit()

                Else
                    MsgBox("Favor de seleccionar otro nombre, el nombre indicado ya esta siendo usado por otro usuario.", MsgBoxStyle.Information)
                End If
            End If
        End If


    End Sub

    ''' <summary>
    ''' Allocates the next machine ID from the Num counter of the t_ids row with ID '8'. It reads
    ''' the value, adds one (for example 14 becomes 15), stores the result in idmaquina and writes
    ''' it back. That row must exist, since Rows(0) is read without a check.
    ''' </summary>
    Public Sub newidmaquina()
        If TIPCON = 1 Then
            Dim cmdmqid As New OleDb.OleDbCommand
            Dim adptmqid As New OleDb.OleDbDataAdapter
            Dim dtmqid As New DataTable

            cmdmqid.CommandText = "SELECT * FROM t_ids Where ID='8'"
            cmdmqid.Connection = DBACC

            adptmqid = New OleDb.OleDbDataAdapter(cmdmqid)
            adptmqid.Fill(dtmqid)

            Dim newmaqid As Integer

            ' Num is converted implicitly from text to Integer before the increment.
            newmaqid = dtmqid.Rows(0)("Num").ToString()
            newmaqid += 1

            idmaquina = newmaqid

            ' The counter is written back before savemaquina's insert, so the number is consumed
            ' even if the insert later fails.
            cmdmqid.CommandText = "UPDATE t_ids SET Num = '" & idmaquina & "' where ID = '8'"
            cmdmqid.ExecuteNonQuery()
        Else
            Dim cmdmqid As New SqlClient.SqlCommand
            Dim adptmqid As New SqlClient.SqlDataAdapter
            Dim dtmqid As New DataTable

            cmdmqid.CommandText = "SELECT * FROM t_ids Where ID='8'"
            cmdmqid.Connection = BDEXP

            adptmqid = New SqlClient.SqlDataAdapter(cmdmqid)
            adptmqid.Fill(dtmqid)

            Dim newmaqid As Integer

            newmaqid = dtmqid.Rows(0)("Num").ToString()
            newmaqid += 1

            idmaquina = newmaqid

            cmdmqid.CommandText = "UPDATE t_ids SET Num = '" & idmaquina & "' where ID = '8'"
            cmdmqid.ExecuteNonQuery()
        End If


    End Sub

    ''' <summary>
    ''' Stores the current MAQUINA into the Maquina column of t_path row ID '1' on DBACC1. It is
    ''' called by asignmaquina once the name is known.
    ''' </summary>
    Public Sub UPMAQDB()

        Dim cmdupdbmaq As New OleDb.OleDbCommand

        ' DBACC1 is used with OleDb whatever TIPCON is, so this write never goes through BDEXP.
        cmdupdbmaq.Connection = DBACC1

        cmdupdbmaq.CommandText = "UPDATE t_path SET Maquina = ? where ID = '1'"
        cmdupdbmaq.Parameters.AddWithValue("?", If(MAQUINA, ""))
        cmdupdbmaq.ExecuteNonQuery()

    End Sub

#End Region

End Module
