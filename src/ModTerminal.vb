' Moves data between a handheld terminal's SQL Server Compact file (.sdf) and the main database
' reached through the OleDb connection DBACC. sqlCE opens a terminal file as conCE for importing.
' It adds unknown articles to t_productos and lists the terminal's inventories; terlist, infoter,
' impter, idmaketer and artimpter then copy a finished count under a new inventory number. actrec
' and actemb pull verified receipts and shipments: each gets a new ID from t_ids, its lines are
' staged in a TEMP table, product stock is adjusted, and the records are removed from the
' terminal. conectacter opens a second file as conCEact, which clearter, clearcatalogoster and the
' act*ter methods wipe and refill from the main catalogs. Module fields carry IDs between chained
' calls, so those methods rely on their caller having set them first.
Imports System.Data.OleDb
Imports System.Data.SqlServerCe

Module ModTerminal
    ''' <summary>
    ''' Terminal file opened by sqlCE and read by every import-side method. It stays Nothing until
    ''' sqlCE opens a file successfully.
    ''' </summary>
    Dim conCE As SqlCeConnection
    ''' <summary>
    ''' Terminal file opened by conectacter. clearter, clearcatalogoster and the four act*ter copy
    ''' methods write to it, independently of conCE.
    ''' </summary>
    Dim conCEact As SqlCeConnection
    ''' <summary>
    ''' Inventory number chosen by idmaketer. artimpter writes it as Inv_Numero on every line it
    ''' copies.
    ''' </summary>
    Dim nuevoidt As Integer
    ''' <summary>
    ''' Main-database receipt ID produced by actrecmakeid. imprecp and actrecter use it to stage
    ''' lines and adjust stock.
    ''' </summary>
    Dim idrec As String
    ''' <summary>
    ''' Main-database shipment ID produced by actembmakeid. impembp and actembter use it the same
    ''' way idrec is used for receipts.
    ''' </summary>
    Dim idemb As String
    ''' <summary>
    ''' Terminal-side ID of the receipt or shipment header being imported. actrec and actemb set it
    ''' before imprecp or impembp read the matching lines.
    ''' </summary>
    Dim idter As String
    ''' <summary>
    ''' Asks for a terminal .sdf file, opens it as conCE, syncs unknown articles into the main
    ''' database, then fills the inventory combo. A cancelled dialog leaves bdd empty and ends the
    ''' method with a prompt.
    ''' </summary>
    Sub sqlCE()
        Dim dlgbd As New OpenFileDialog
        dlgbd.InitialDirectory = Application.StartupPath
        dlgbd.Filter = "SQLCE DATABASE (*.sdf)|*.sdf"
        dlgbd.FilterIndex = 1
        Dim bdd As String = ""

        If dlgbd.ShowDialog = Windows.Forms.DialogResult.OK Then
            bdd = dlgbd.FileName
        End If

        If bdd = "" Then : MsgBox("Selecciona una Base de Datos Valida.", MsgBoxStyle.Information) : Exit Sub : End If

        Try
            ' A terminal opened before in this session is closed first, so its file is let go.
            If conCE IsNot Nothing Then conCE.Close()
            ' The connection string is built straight from the chosen path. An open failure is
            ' shown by the Catch below, and conCE then keeps the unopened connection.
            conCE = New SqlCeConnection("Data Source = " & bdd & "; Password ='YOUR_DB_PASSWORD'")
            conCE.Open()
            ' chkart runs first and shows the terminal form when it finishes. comboter then fills
            ' that form's combo. The ListView is emptied so rows from a previously opened file are
            ' not imported under the new one.
            chkart()
            comboter()
            terminal.ListView1.Items.Clear()

        Catch ex As Exception
            MsgBox(ex.Message)
            Exit Sub
        End Try


    End Sub

    ''' <summary>
    ''' Checks each terminal t_articulos row against t_productos by Codigo and inserts the missing
    ''' ones, with the progress bar counting rows processed. For example, 3 terminal articles with 1
    ''' unknown give one insert, and the bar ends at 3 of 3.
    ''' </summary>
    Sub chkart()
        Dim cmBB As New SqlCeCommand
        cmBB.CommandText = "SELECT * from t_articulos"
        cmBB.Connection = conCE

        Dim dtab As New DataTable("t_articulos")
        Dim SDA As New SqlCeDataAdapter(cmBB)
        SDA.Fill(dtab)

        wizter.ProgressBar1.Maximum = dtab.Rows.Count

        Dim cmOO As New OleDbCommand
        Dim SDAU As New OleDbDataAdapter
        Dim dt As New DataTable
        cmOO.Connection = DBACC

        Dim count As Integer = 0
        For Each row As DataRow In dtab.Rows

            ' dt is reused for every article, so it is emptied first; otherwise Rows.Count would
            ' include earlier matches and hide a missing code.
            dt.Rows.Clear()
            Dim cod As String = row("Codigo").ToString

            cmOO.CommandText = "SELECT * from t_productos where codigo = ?"
            ' The insert branch leaves two parameters on this shared command. OleDb binds ?
            ' placeholders by position, so the list is rebuilt for each statement.
            cmOO.Parameters.Clear()
            cmOO.Parameters.AddWithValue("@codigo", cod)
            SDAU = New OleDbDataAdapter(cmOO)
            SDAU.Fill(dt)

            wizter.Label1.Text = "Verificando si existen nuevos productos...."

            If dt.Rows.Count = 0 Then
                Dim nom As String = row("Descripcion").ToString

                Try
                    ' Only Codigo and Descripcion come from the terminal. Categoria, Proveedor and
                    ' Medida are set to '1' and all money and quantity fields to zero.
                    cmOO.CommandText = " INSERT INTO t_productos " & _
                        "([Codigo],[Categoria], [Descripcion], [Proveedor], [Medida], [Costo], [Precio_Venta], [Inventario_Minimo], [Cantidad]) " & _
                        "Values (?," & _
                        "'1'," & _
                        "?," & _
                        "'1','1','0.00','0.00','0','0')"
                    ' Parameter order must match the ? order in the statement: codigo first, then
                    ' descripcion.
                    cmOO.Parameters.Clear()
                    cmOO.Parameters.AddWithValue("@codigo", cod)
                    cmOO.Parameters.AddWithValue("@descripcion", nom)
                    cmOO.ExecuteNonQuery()
                Catch ex As Exception
                    ' An insert failure stops the whole scan at that row; products inserted
                    ' earlier remain. Exit Sub skips the hide and Show below, so the wizard stays
                    ' open.
                    MsgBox("Error al Importar Articulos...." & ex.Message, MsgBoxStyle.Critical)
                    wizter.ProgressBar1.Value = 0
                    wizter.Label1.Text = "En espera..."
                    Exit Sub
                End Try
            End If


            count = count + 1

            wizter.ProgressBar1.Value = count
            wizter.Refresh()
        Next

        ' Runs only after every row was checked. The wizard is reset for its next use before the
        ' terminal form is shown.
        wizter.Hide()

        wizter.ProgressBar1.Value = 0
        wizter.Label1.Text = "En espera..."

        terminal.Show()

    End Sub

    ''' <summary>
    ''' Puts the ID of every row in the terminal's t_inv_detalle into ComboBox1. Those IDs are the
    ''' inventories terlist and impter can then work on.
    ''' </summary>
    Sub comboter()
        Dim cm As New SqlCeCommand
        Dim SDA As SqlCeDataAdapter
        Dim dt As New DataTable("t_invdetalle")

        cm.CommandText = "SELECT * from t_inv_detalle"
        cm.Connection = conCE

        SDA = New SqlCeDataAdapter(cm)
        SDA.Fill(dt)

        Dim i As Integer = 0
        Dim id As String
        terminal.ComboBox1.Items.Clear()

        For Each row As DataRow In dt.Rows


            ' The index i advances once per loop pass, so dt.Rows(i) is the same row as the loop
            ' variable.
            id = dt.Rows(i).Item("ID").ToString

            terminal.ComboBox1.Items.Add(id)

            i = i + 1

        Next

    End Sub

    ''' <summary>
    ''' Shows the counted lines of the inventory chosen in ComboBox1, then loads its header through
    ''' infoter. An empty selection returns before any query runs.
    ''' </summary>
    Sub terlist()
        Dim iter As String = terminal.ComboBox1.Text

        If iter = "" Then
            Exit Sub
        End If

        Dim ccmm As New SqlCeCommand
        Dim dtt As New DataTable("t_invold")
        ccmm.CommandText = "SELECT * FROM t_inv_old where ID = @id"
        ccmm.Parameters.AddWithValue("@id", iter)
        ccmm.Connection = conCE
        Dim SDA As New SqlCeDataAdapter(ccmm)
        SDA.Fill(dtt)

        ' ListView.Clear drops both items and columns, so the columns are rebuilt each time.
        terminal.ListView1.Clear()
        Dim col1 As New ColumnHeader
        Dim col2 As New ColumnHeader
        Dim col3 As New ColumnHeader
        Dim col4 As New ColumnHeader
        Dim col5 As New ColumnHeader
        Dim col6 As New ColumnHeader

        col1.Text = "ID"
        col1.Width = 30
        col2.Text = "Codigo"
        col2.Width = 100
        col3.Text = "Descripcion"
        col3.Width = 350
        col4.Text = "Usuario"
        col4.Width = 80
        col5.Text = "Cantidad"
        col5.Width = 80
        col6.Text = "Fecha"
        col6.Width = 150

        terminal.ListView1.Columns.Clear()
        terminal.ListView1.Columns.Add(col1)
        terminal.ListView1.Columns.Add(col2)
        terminal.ListView1.Columns.Add(col3)
        terminal.ListView1.Columns.Add(col4)
        terminal.ListView1.Columns.Add(col5)
        terminal.ListView1.Columns.Add(col6)
        terminal.ListView1.View = View.Details

        For Each row As DataRow In dtt.Rows

            ' Column order is relied on by artimpter, which reads SubItems 1, 3, 4 and 5 as
            ' Codigo, Usuario, Cantidad and Fecha.
            terminal.ListView1.Items.Add(New ListViewItem({row("id").ToString, row("codigo").ToString, row("descripcion").ToString, row("usuario").ToString, row("cantidad").ToString, row("fecha").ToString}))

        Next
        infoter()

    End Sub

    ''' <summary>
    ''' Fills the user, date and verified check box from the terminal's t_inv_detalle row for the
    ''' selected ID. The check box is what impter tests before importing.
    ''' </summary>
    Sub infoter()
        Dim iter As String = terminal.ComboBox1.Text

        Dim ccmm As New SqlCeCommand
        Dim SDA As SqlCeDataAdapter
        Dim dt As New DataTable("t_invdetalle")

        ccmm.CommandText = "SELECT * from t_inv_detalle where id = @id"
        ccmm.Parameters.AddWithValue("@id", iter)
        ccmm.Connection = conCE

        SDA = New SqlCeDataAdapter(ccmm)
        SDA.Fill(dt)


        ' Rows(0) assumes the selected ID has a detail row. With no match, an
        ' IndexOutOfRangeException leaves this method and terlist.
        terminal.TextBox1.Text = dt.Rows(0).Item("usuario").ToString
        terminal.TextBox2.Text = dt.Rows(0).Item("fecha").ToString

        Dim fin As String = dt.Rows(0).Item("verificado").ToString
        ' The text is converted to a number for this comparison, so "1" checks the box and "0"
        ' clears it.
        If fin = 1 Then
            terminal.CheckBox1.Checked = True
        Else
            terminal.CheckBox1.Checked = False
        End If


    End Sub

    ''' <summary>
    ''' Imports the selected inventory only when one is chosen and the terminal marked it verified.
    ''' idmaketer then creates the main-database header and copies the lines.
    ''' </summary>
    Sub impter()
        If terminal.ComboBox1.Text = "" Then

            MsgBox("Primero Selecciona Un Inventario...", MsgBoxStyle.Information)
            Exit Sub

        End If

        If terminal.CheckBox1.Checked = False Then

            MsgBox("El Inventario Seleccionado no se ha finalizado aun en la Terminal no se puede utilizar este inventario.", MsgBoxStyle.Critical)
            Exit Sub

        End If

        idmaketer()
    End Sub

    ''' <summary>
    ''' Picks the next Inv_Numero in the main t_inv_detalle and inserts the header with the
    ''' terminal's user and date, then copies the lines through artimpter. With no inventories the
    ''' number is 1. If the highest is 7 and verified, the new one is 8. If the highest is
    ''' unverified, nothing is written.
    ''' </summary>
    Sub idmaketer()

        ' Reset first. Both insert paths assign it again before artimpter reads it.
        nuevoidt = 0
        Dim uuser As String = terminal.TextBox1.Text
        Dim ufecha As String = terminal.TextBox2.Text
        Dim iter As String = terminal.ComboBox1.Text

        Dim cmm As New OleDbCommand
        Dim SDAA As New OleDbDataAdapter
        Dim dtt As New DataTable

        ' Sorting descending puts the highest Inv_Numero in Rows(0), and only that row's
        ' Verificado is checked.
        cmm.CommandText = "SELECT * from t_inv_detalle order by Inv_Numero DESC"
        cmm.Connection = DBACC
        SDAA = New OleDbDataAdapter(cmm)
        SDAA.Fill(dtt)


        If dtt.Rows.Count = 0 Then
            'no hay inventarios 
            nuevoidt = 1

            cmm.CommandText = " INSERT INTO t_inv_detalle " & _
              "([Inv_Numero],[Usuario], [Fecha], [Verificado]) " & _
              "Values ('" & nuevoidt & "',?,?,'1')"
            cmm.Parameters.Clear()
            cmm.Parameters.AddWithValue("@usuario", uuser)
            cmm.Parameters.AddWithValue("@fecha", ufecha)
            cmm.ExecuteNonQuery()
            artimpter()
        Else

            verificado = dtt.Rows(0).Item("Verificado").ToString

            ' A pending inventory on the PC blocks the import, and no header or lines are written.
            If verificado = 0 Then
                MsgBox("Actualmente existe un inventario pendiente en la PC, Favor de Finalizarlo para poder hacer esta operacion.", MsgBoxStyle.Information, "Informacion")
                Exit Sub
            Else

                ' The text value is converted to Integer on assignment before the increment.
                nuevoidt = dtt.Rows(0).Item("Inv_Numero").ToString
                nuevoidt = nuevoidt + 1

                cmm.CommandText = " INSERT INTO t_inv_detalle " & _
                       "([Inv_Numero],[Usuario], [Fecha], [Verificado]) " & _
                       "Values ('" & nuevoidt & "',?,?,'1')"
                cmm.Parameters.Clear()
                cmm.Parameters.AddWithValue("@usuario", uuser)
                cmm.Parameters.AddWithValue("@fecha", ufecha)
                cmm.ExecuteNonQuery()
                artimpter()
            End If
            
        End If

    End Sub

    ''' <summary>
    ''' Copies every ListView1 line into t_inv_old under nuevoidt, with the terminal's Cantidad
    ''' stored as Conteo. It must run after idmaketer has inserted the header and set nuevoidt.
    ''' </summary>
    Sub artimpter()

        Dim cm As OleDbCommand
        cm = New OleDbCommand
        cm.Connection = DBACC

        Dim code, cans, ussr, fecha As String
        Dim inum As String = nuevoidt

        Try

            For Each Item As ListViewItem In terminal.ListView1.Items

                ' The indices follow the column order built in terlist.
                code = Item.SubItems.Item(1).Text
                ussr = Item.SubItems.Item(3).Text
                fecha = Item.SubItems.Item(5).Text
                cans = Item.SubItems.Item(4).Text

                cm.CommandText = " INSERT INTO t_inv_old " & _
                "([Inv_Numero],[Codigo], [Usuario], [Fecha], [Conteo]) " & _
                "Values ('" & inum & "'," & _
                "?," & _
                "?," & _
                "?," & _
                "?)"
                ' Parameters are added in the order of the ? placeholders: codigo, usuario, fecha,
                ' conteo.
                cm.Parameters.Clear()
                cm.Parameters.AddWithValue("@codigo", code)
                cm.Parameters.AddWithValue("@usuario", ussr)
                cm.Parameters.AddWithValue("@fecha", fecha)
                cm.Parameters.AddWithValue("@conteo", cans)
                cm.ExecuteNonQuery()

            Next

        Catch ex As Exception
            ' The first failing line stops the copy. The header and lines inserted before it stay
            ' in the main database, and the success message is skipped.
            MsgBox("No se Completo Correctamente... " & ex.Message)
            Exit Sub
        End Try

        MsgBox("Importado Correctamente", MsgBoxStyle.Information)

    End Sub

    ''' <summary>
    ''' Imports each verified terminal receipt. For every row, a new idrec is drawn, the header is
    ''' inserted into t_rec_detalle marked Maquina 'TERMINAL', and imprecp copies its lines and adds
    ''' them to stock. There is no Try here, so an exception leaves the method before the deletes
    ''' below and the terminal rows stay.
    ''' </summary>
    Sub actrec()
        Dim cmsqlce As New SqlCeCommand
        Dim cmacc As OleDbCommand
        Dim SDACE As SqlCeDataAdapter
        Dim dtCE As New DataTable("t_recDETAIL")
        cmsqlce.CommandText = "SELECT * FROM t_recDETAIL where verificado='1'"
        cmsqlce.Connection = conCE
        SDACE = New SqlCeDataAdapter(cmsqlce)
        SDACE.Fill(dtCE)

        cmacc = New OleDbCommand
        cmacc.Connection = DBACC

        For Each row As DataRow In dtCE.Rows
            ' The ID must be drawn before the header insert below, which writes idrec.
            actrecmakeid()

            ' Set before imprecp, which selects the terminal lines by this value.
            idter = row("ID").ToString
            Dim user As String = row("Recibio").ToString
            Dim fecha As String = row("Fecha").ToString
            Dim prov As String = row("Proveedor").ToString

            cmacc.CommandText = "INSERT INTO t_rec_detalle " & _
            "([ID],[Recibio], [Proveedor], [Fecha], [Verificado], [Maquina]) " & _
            "Values ('" & idrec & "',?,?,?,'1','TERMINAL')"
            cmacc.Parameters.Clear()
            cmacc.Parameters.AddWithValue("@recibio", user)
            cmacc.Parameters.AddWithValue("@proveedor", prov)
            cmacc.Parameters.AddWithValue("@fecha", fecha)
            cmacc.ExecuteNonQuery()

            imprecp()

        Next

        ' Only the receipts imported above leave the terminal: the verified headers, then the lines
        ' left without a header. A receipt not yet verified stays for a later import.
        cmsqlce.CommandText = "DELETE FROM t_recDETAIL where verificado='1'"
        cmsqlce.ExecuteNonQuery()
        cmsqlce.CommandText = "DELETE FROM t_recepciones where ID NOT IN (SELECT ID FROM t_recDETAIL)"
        cmsqlce.ExecuteNonQuery()

    End Sub

    ''' <summary>
    ''' Draws the next receipt ID from the counter row ID '4' in t_ids and stores it back. For
    ''' example, Num 41 gives idrec "42", and the row is updated to 42.
    ''' </summary>
    Sub actrecmakeid()
        Dim cmacc As New OleDbCommand
        Dim SDAcc As New OleDbDataAdapter
        Dim dtacc As New DataTable

        cmacc.CommandText = "SELECT * FROM t_ids Where ID='4'"
        cmacc.Connection = DBACC
        SDAcc = New OleDbDataAdapter(cmacc)
        SDAcc.Fill(dtacc)

        ' Rows(0) requires the counter row to exist. The text value is converted to Integer on
        ' assignment.
        Dim num As Integer = dtacc.Rows(0).Item("Num").ToString
        num = num + 1
        idrec = num

        cmacc.CommandText = "UPDATE t_ids SET Num = '" & idrec & "' where ID = '4'"
        cmacc.ExecuteNonQuery()

    End Sub

    ''' <summary>
    ''' Stages the terminal's t_recepciones lines for idter into t_recepcionesTEMP under the
    ''' main-database idrec, renaming Cantidad to Cantidad_Recibida. It then calls actrecter to
    ''' apply them.
    ''' </summary>
    Sub imprecp()

        Dim cantidad As String
        Dim cod As String
        Dim cmce As New SqlCeCommand
        Dim SDAce As SqlCeDataAdapter
        Dim dtce As New DataTable("t_recDETAIL")
        cmce.CommandText = "SELECT * FROM t_recepciones where ID=@id"
        cmce.Parameters.AddWithValue("@id", idter)
        cmce.Connection = conCE
        SDAce = New SqlCeDataAdapter(cmce)
        SDAce.Fill(dtce)

        Dim cmacc As New OleDbCommand
        cmacc.Connection = DBACC

        For Each row As DataRow In dtce.Rows
            cod = row("Codigo").ToString
            cantidad = row("Cantidad").ToString

            cmacc.CommandText = "INSERT INTO t_recepcionesTEMP" & _
                                    "([ID],[Codigo], [Cantidad_Recibida]) " & _
                                    "Values ('" & idrec & "',?,?)"
            cmacc.Parameters.Clear()
            cmacc.Parameters.AddWithValue("@codigo", cod)
            cmacc.Parameters.AddWithValue("@cantidad", cantidad)
            cmacc.ExecuteNonQuery()

        Next
        ' Runs after every line for this receipt is staged, so actrecter sees the complete set
        ' under idrec.
        actrecter()
    End Sub

    ''' <summary>
    ''' Reads c_recupdate for idrec. Each row gives a Codigo, its received quantity and the current
    ''' stock, and t_productos.Cantidad is set to their sum. The staged lines are then moved from
    ''' t_recepcionesTEMP into t_recepciones.
    ''' </summary>
    Sub actrecter()

        Dim cmacc As New OleDbCommand
        Dim SDAcc As New OleDbDataAdapter
        Dim dtacc As New DataTable

        cmacc.Connection = DBACC

        cmacc.CommandText = "SELECT * from c_recupdate where ID = '" & idrec & "'"
        cmacc.Connection = DBACC
        SDAcc = New OleDbDataAdapter(cmacc)
        SDAcc.Fill(dtacc)

        Dim codi As String
        Dim recibida, existencia As Integer
        For Each row As DataRow In dtacc.Rows

            codi = row("Codigo").ToString
            recibida = row("Cantidad_Recibida").ToString
            existencia = row("Cantidad").ToString

            ' For example, stock 10 and received 5 give ctotal 15, which replaces Cantidad.
            Dim ctotal As Integer = existencia + recibida

            cmacc.CommandText = "UPDATE t_productos SET Cantidad = '" & ctotal & "' where Codigo = ?"
            cmacc.Parameters.Clear()
            cmacc.Parameters.AddWithValue("@codigo", codi)
            cmacc.ExecuteNonQuery()

        Next

        ' The statements below have no placeholders, so the loop's last @codigo parameter is
        ' removed.
        cmacc.Parameters.Clear()
        cmacc.CommandText = "INSERT INTO t_recepciones(ID, Codigo, Cantidad_Recibida) SELECT ID, Codigo, Cantidad_Recibida FROM t_recepcionesTEMP  where ID = '" & idrec & "'"
        cmacc.ExecuteNonQuery()
        ' Clearing the staged lines for this ID keeps them from being copied again by a later
        ' receipt's move.
        cmacc.CommandText = "DELETE FROM t_recepcionesTEMP  where ID = '" & idrec & "'"
        cmacc.ExecuteNonQuery()
    End Sub

    ''' <summary>
    ''' Lists every terminal receipt header in terrecepcion.ListView1, verified or not. Unverified
    ''' ones show here but are skipped by actrec.
    ''' </summary>
    Sub reclistt()
        Dim ccmm As New SqlCeCommand
        Dim dtt As New DataTable("t_recDETAIL")
        ccmm.CommandText = "SELECT * FROM t_recDETAIL"
        ccmm.Connection = conCE
        Dim SDA As New SqlCeDataAdapter(ccmm)
        SDA.Fill(dtt)

        terrecepcion.ListView1.Clear()
        Dim col1 As New ColumnHeader
        Dim col2 As New ColumnHeader
        Dim col3 As New ColumnHeader
        Dim col4 As New ColumnHeader
        col1.Text = "ID"
        col1.Width = 30
        col2.Text = "Proveedor"
        col2.Width = 175
        col3.Text = "Recibio"
        col3.Width = 100
        col4.Text = "Fecha"
        col4.Width = 80

        terrecepcion.ListView1.Columns.Clear()
        terrecepcion.ListView1.Columns.Add(col1)
        terrecepcion.ListView1.Columns.Add(col2)
        terrecepcion.ListView1.Columns.Add(col3)
        terrecepcion.ListView1.Columns.Add(col4)
        terrecepcion.ListView1.View = View.Details

        For Each row As DataRow In dtt.Rows

            terrecepcion.ListView1.Items.Add(New ListViewItem({row("ID").ToString, row("Proveedor").ToString, row("Recibio").ToString, row("Fecha").ToString}))

        Next
    End Sub

    ''' <summary>
    ''' Same flow as actrec for shipments. Stock is reduced instead of increased, and the imported
    ''' shipments are deleted from the terminal at the end.
    ''' </summary>
    Sub actemb()
        Dim cmsqlce As New SqlCeCommand
        Dim cmacc As OleDbCommand
        Dim SDACE As SqlCeDataAdapter
        Dim dtCE As New DataTable("t_embDETAIL")
        cmsqlce.CommandText = "SELECT * FROM t_embDETAIL where verificado='1'"
        cmsqlce.Connection = conCE
        SDACE = New SqlCeDataAdapter(cmsqlce)
        SDACE.Fill(dtCE)

        cmacc = New OleDbCommand
        cmacc.Connection = DBACC

        For Each row As DataRow In dtCE.Rows
            actembmakeid()


            ' Read by impembp to select this shipment's lines on the terminal.
            idter = row("ID").ToString
            Dim user As String = row("Embarco").ToString
            Dim fecha As String = row("Fecha").ToString
            Dim cliente As String = row("Cliente").ToString

            cmacc.CommandText = "INSERT INTO t_emb_detalle " & _
            "([ID],[Embarco], [Cliente], [Fecha], [Verificado], [Maquina]) " & _
            "Values ('" & idemb & "',?,?,?,'1','TERMINAL')"
            cmacc.Parameters.Clear()
            cmacc.Parameters.AddWithValue("@embarco", user)
            cmacc.Parameters.AddWithValue("@cliente", cliente)
            cmacc.Parameters.AddWithValue("@fecha", fecha)
            cmacc.ExecuteNonQuery()

            impembp()

        Next

        cmsqlce.CommandText = "DELETE FROM t_embDETAIL where verificado='1'"
        cmsqlce.ExecuteNonQuery()
        ' Removes lines whose header was just deleted, as well as any line with no header.
        cmsqlce.CommandText = "DELETE FROM t_embarques where ID NOT IN (SELECT ID FROM t_embDETAIL)"
        cmsqlce.ExecuteNonQuery()
    End Sub

    ''' <summary>
    ''' Draws the next shipment ID from the counter row ID '3' in t_ids and writes it back. For
    ''' example, Num 12 gives idemb "13".
    ''' </summary>
    Sub actembmakeid()
        Dim cmacc As New OleDbCommand
        Dim SDAcc As New OleDbDataAdapter
        Dim dtacc As New DataTable

        cmacc.CommandText = "SELECT * FROM t_ids Where ID='3'"
        cmacc.Connection = DBACC
        SDAcc = New OleDbDataAdapter(cmacc)
        SDAcc.Fill(dtacc)

        Dim num As Integer = dtacc.Rows(0).Item("Num").ToString
        num = num + 1
        idemb = num

        cmacc.CommandText = "UPDATE t_ids SET Num = '" & idemb & "' where ID = '3'"
        cmacc.ExecuteNonQuery()
    End Sub

    ''' <summary>
    ''' Stages the terminal's t_embarques lines for idter into t_embarquesTEMP under idemb, with
    ''' Cantidad stored as Cantidad_Embarcada. It then calls actembter.
    ''' </summary>
    Sub impembp()

        Dim cantidad As String
        Dim cod As String
        Dim cmce As New SqlCeCommand
        Dim SDAce As SqlCeDataAdapter
        Dim dtce As New DataTable("t_embDETAIL")
        cmce.CommandText = "SELECT * FROM t_embarques where ID=@id"
        cmce.Parameters.AddWithValue("@id", idter)
        cmce.Connection = conCE
        SDAce = New SqlCeDataAdapter(cmce)
        SDAce.Fill(dtce)

        Dim cmacc As New OleDbCommand
        cmacc.Connection = DBACC

        For Each row As DataRow In dtce.Rows
            cod = row("Codigo").ToString
            cantidad = row("Cantidad").ToString

            cmacc.CommandText = "INSERT INTO t_embarquesTEMP" & _
                                    "([ID],[Codigo], [Cantidad_Embarcada]) " & _
                                    "Values ('" & idemb & "',?,?)"
            cmacc.Parameters.Clear()
            cmacc.Parameters.AddWithValue("@codigo", cod)
            cmacc.Parameters.AddWithValue("@cantidad", cantidad)
            cmacc.ExecuteNonQuery()
        Next
        actembter()
    End Sub

    ''' <summary>
    ''' Reads c_embredimir for idemb and sets each product's Cantidad to its stock minus the shipped
    ''' quantity. It then moves the staged lines into t_embarques and clears them from TEMP.
    ''' </summary>
    Sub actembter()
        Dim cmacc As New OleDbCommand
        Dim SDAcc As New OleDbDataAdapter
        Dim dtacc As New DataTable

        cmacc.Connection = DBACC

        cmacc.CommandText = "SELECT * from c_embredimir where ID = '" & idemb & "'"
        cmacc.Connection = DBACC
        SDAcc = New OleDbDataAdapter(cmacc)
        SDAcc.Fill(dtacc)

        Dim codi As String
        Dim embarcada, existencia As Integer
        For Each row As DataRow In dtacc.Rows

            codi = row("Codigo").ToString
            embarcada = row("Cantidad_Embarcada").ToString
            existencia = row("Cantidad").ToString

            ' For example, stock 10 and shipped 4 give ctotal 6.
            Dim ctotal As Integer = existencia - embarcada

            cmacc.CommandText = "UPDATE t_productos SET Cantidad = '" & ctotal & "' where Codigo = ?"
            cmacc.Parameters.Clear()
            cmacc.Parameters.AddWithValue("@codigo", codi)
            cmacc.ExecuteNonQuery()

        Next

        ' No placeholders follow, so the loop's leftover @codigo is removed.
        cmacc.Parameters.Clear()
        cmacc.CommandText = "INSERT INTO t_embarques(ID, Codigo, Cantidad_Embarcada) SELECT ID, Codigo, Cantidad_Embarcada FROM t_embarquesTEMP  where ID = '" & idemb & "'"
        cmacc.ExecuteNonQuery()
        cmacc.CommandText = "DELETE FROM t_embarquesTEMP where ID = '" & idemb & "'"
        cmacc.ExecuteNonQuery()
    End Sub

    ''' <summary>
    ''' Lists every terminal shipment header in terrecepcion.ListView2, including unverified ones
    ''' that actemb will not import.
    ''' </summary>
    Sub emblistt()
        Dim ccmm As New SqlCeCommand
        Dim dtt As New DataTable("t_embDETAIL")
        ccmm.CommandText = "SELECT * FROM t_embDETAIL"
        ccmm.Connection = conCE
        Dim SDA As New SqlCeDataAdapter(ccmm)
        SDA.Fill(dtt)

        terrecepcion.ListView2.Clear()
        Dim col1 As New ColumnHeader
        Dim col2 As New ColumnHeader
        Dim col3 As New ColumnHeader
        Dim col4 As New ColumnHeader
        col1.Text = "ID"
        col1.Width = 30
        col2.Text = "Cliente"
        col2.Width = 175
        col3.Text = "Embarco"
        col3.Width = 100
        col4.Text = "Fecha"
        col4.Width = 80

        terrecepcion.ListView2.Columns.Clear()
        terrecepcion.ListView2.Columns.Add(col1)
        terrecepcion.ListView2.Columns.Add(col2)
        terrecepcion.ListView2.Columns.Add(col3)
        terrecepcion.ListView2.Columns.Add(col4)
        terrecepcion.ListView2.View = View.Details

        For Each row As DataRow In dtt.Rows

            terrecepcion.ListView2.Items.Add(New ListViewItem({row("ID").ToString, row("Cliente").ToString, row("Embarco").ToString, row("Fecha").ToString}))

        Next
    End Sub

    ''' <summary>
    ''' Opens the terminal file to be refilled as conCEact. confiter.GroupBox1 is enabled only after
    ''' the open succeeds, so its update controls work only with a live connection.
    ''' </summary>
    Sub conectacter()

        Dim dlgbd As New OpenFileDialog
        dlgbd.InitialDirectory = Application.StartupPath
        dlgbd.Filter = "SQLCE DATABASE (*.sdf)|*.sdf"
        dlgbd.FilterIndex = 1
        Dim bdd As String = ""

        If dlgbd.ShowDialog = Windows.Forms.DialogResult.OK Then
            bdd = dlgbd.FileName
        End If

        If bdd = "" Then : MsgBox("Selecciona una Base de Datos Valida.", MsgBoxStyle.Information) : Exit Sub : End If

        Try
            ' Any connection opened by an earlier call is closed before it is replaced.
            If conCEact IsNot Nothing Then conCEact.Close()
            conCEact = New SqlCeConnection("Data Source = " & bdd & "; Password ='YOUR_DB_PASSWORD'")
            conCEact.Open()

        Catch ex As Exception
            MsgBox(ex.Message)
            Exit Sub
        End Try

        confiter.GroupBox1.Enabled = True
    End Sub

    ''' <summary>
    ''' Lists the main database's terminal users in confiter.ListView1. Only ID and Usuario are
    ''' shown; Pass is not displayed.
    ''' </summary>
    Sub listuserter()
        Dim cm As New OleDbCommand
        Dim ad As New OleDbDataAdapter
        Dim dt As New DataTable
        cm.CommandText = "SELECT * from t_userter"
        cm.Connection = DBACC
        ad = New OleDbDataAdapter(cm)
        ad.Fill(dt)

        confiter.ListView1.Clear()
        Dim col1 As New ColumnHeader
        Dim col2 As New ColumnHeader
        col1.Text = "ID"
        col1.Width = 50
        col2.Text = "Usuario"
        col2.Width = 150

        confiter.ListView1.Columns.Clear()
        confiter.ListView1.Columns.Add(col1)
        confiter.ListView1.Columns.Add(col2)
        confiter.ListView1.View = View.Details

        For Each row As DataRow In dt.Rows

            ' Column 0 holds the ID, which userterdel reads to pick the row to delete.
            confiter.ListView1.Items.Add(New ListViewItem({row("ID").ToString, row("Usuario").ToString}))

        Next
    End Sub

    ''' <summary>
    ''' Adds a terminal user with the next ID, which is one above the highest existing ID, or 1 when
    ''' the table is empty. It then refreshes the list and locks and clears the entry fields.
    ''' </summary>
    Sub altauserter()

        Dim userr As String = confiter.TextBox2.Text
        Dim passr As String = confiter.TextBox3.Text

        ' Both fields are required; either one blank aborts before any query.
        If userr = "" Or passr = "" Then
            MsgBox("No dejar Campos Vacios", MsgBoxStyle.Exclamation)
            Exit Sub
        End If

        Dim cm As New OleDbCommand
        Dim SDA As New OleDbDataAdapter
        Dim dt As New DataTable
        Dim idact As String

        cm.CommandText = "SELECT * from t_userter order by ID DESC"
        cm.Connection = DBACC
        SDA = New OleDbDataAdapter(cm)
        SDA.Fill(dt)

        If dt.Rows.Count = 0 Then

            'no hay ningun usuario
            idact = 1

        Else

            ' The highest ID comes first because of the DESC order. For example, IDs 1, 2 and 5
            ' give 6, since "5" + 1 is added numerically.
            idact = dt.Rows(0).Item("ID").ToString
            idact = idact + 1

        End If

        Try
            cm.CommandText = " INSERT INTO t_userter " & _
            "([ID],[Usuario], [Pass]) " & _
            "Values ('" & idact & "',?,?)"
            cm.Parameters.Clear()
            cm.Parameters.AddWithValue("@usuario", userr)
            cm.Parameters.AddWithValue("@pass", passr)
            cm.ExecuteNonQuery()
        Catch ex As Exception
            ' A failed insert keeps the entry fields enabled and filled so the user can retry.
            MsgBox(ex.Message)
            Exit Sub
        End Try

        listuserter()

        confiter.TextBox2.Enabled = False
        confiter.TextBox3.Enabled = False
        confiter.Button6.Enabled = False
        confiter.Button7.Enabled = False

        confiter.TextBox2.Text = ""
        confiter.TextBox3.Text = ""

    End Sub

    Sub userterdel()

        Dim id As String = ""

        ' FocusedItem is Nothing when no row has focus. The empty Catch then leaves id blank,
        ' which triggers the prompt below.
        Try
            id = confiter.ListView1.Items(confiter.ListView1.FocusedItem.Index).SubItems(0).Text
        Catch ex As Exception

        End Try

        If id = "" Then
            MsgBox("Selecciona un Usuario....", MsgBoxStyle.Information)
            Exit Sub
        End If

        ' Deletes by the ID text of the focused row, then reloads the list so the removed user
        ' disappears.
        Dim cm As New OleDbCommand
        cm.CommandText = "Delete * from t_userter where ID = ?"
        cm.Parameters.AddWithValue("@id", id)
        cm.Connection = DBACC
        cm.ExecuteNonQuery()

        MsgBox("Registro Eliminado", MsgBoxStyle.MsgBoxRight)

        listuserter()

    End Sub

    ''' <summary>
    ''' Empties every listed terminal table in conCEact, including inventories, receipts and
    ''' shipments, then refills the catalogs from the main database. It must run after conectacter
    ''' has opened conCEact.
    ''' </summary>
    Sub clearter()

        Dim cmBA As New SqlCeCommand
        cmBA.Connection = conCEact

        'en la terminal

        Try
            ' The first failing delete skips the remaining deletes, but the refill below still
            ' runs.
            cmBA.CommandText = "Delete from t_articulos"
            cmBA.ExecuteNonQuery()
            cmBA.CommandText = "Delete from t_user"
            cmBA.ExecuteNonQuery()
            cmBA.CommandText = "Delete from t_proveedores"
            cmBA.ExecuteNonQuery()
            cmBA.CommandText = "Delete from t_clientes"
            cmBA.ExecuteNonQuery()
            cmBA.CommandText = "Delete from t_inv_detalle"
            cmBA.ExecuteNonQuery()
            cmBA.CommandText = "Delete from t_inv_old"
            cmBA.ExecuteNonQuery()
            cmBA.CommandText = "Delete from t_recDETAIL"
            cmBA.ExecuteNonQuery()
            cmBA.CommandText = "Delete from t_recepciones"
            cmBA.ExecuteNonQuery()
            cmBA.CommandText = "Delete from t_embDETAIL"
            cmBA.ExecuteNonQuery()
            cmBA.CommandText = "Delete from t_embarques"
            cmBA.ExecuteNonQuery()
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try

        ' The refill steps run in this order, each with its own error handling: clients,
        ' providers, users, then articles.
        actclientester()
        actprovter()
        actuserter()
        actarticuloster()

        ' Each step shows its own error, and this message appears however those steps ended.
        MsgBox("Se ha actualizado todo con exito.", MsgBoxStyle.Information)

    End Sub

    ''' <summary>
    ''' Same as clearter but limited to the four catalog tables. The terminal's inventory, receipt
    ''' and shipment data stay in place.
    ''' </summary>
    Sub clearcatalogoster()

        Dim cmBA As New SqlCeCommand
        cmBA.Connection = conCEact

        'en la terminal

        Try
            cmBA.CommandText = "Delete from t_articulos"
            cmBA.ExecuteNonQuery()
            cmBA.CommandText = "Delete from t_user"
            cmBA.ExecuteNonQuery()
            cmBA.CommandText = "Delete from t_proveedores"
            cmBA.ExecuteNonQuery()
            cmBA.CommandText = "Delete from t_clientes"
            cmBA.ExecuteNonQuery()
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try

        actclientester()
        actprovter()
        actuserter()
        actarticuloster()

        MsgBox("Se ha actualizado todo con exito.", MsgBoxStyle.Information)

    End Sub

    ''' <summary>
    ''' Copies every client to the terminal. The first failure stops the loop with its message, and
    ''' clients already inserted remain.
    ''' </summary>
    Sub actclientester()

        Dim idrr As String
        Dim nomm As String

        Dim cm As New OleDbCommand
        Dim SDA As New OleDbDataAdapter
        Dim dt As New DataTable

        cm.CommandText = "SELECT * from t_clientes"
        cm.Connection = DBACC
        SDA = New OleDbDataAdapter(cm)
        SDA.Fill(dt)

        Dim cmBA As New SqlCeCommand
        cmBA.Connection = conCEact

        'en la terminal

        Try
            For Each row As DataRow In dt.Rows

                idrr = row("N_Cliente").ToString
                nomm = row("Nombre").ToString
                ' SqlCe commands bind named parameters (@id, @nombre), unlike the positional ?
                ' used on the OleDb side.
                cmBA.CommandText = "INSERT INTO t_clientes " & _
                    "([N_Cliente],[Nombre]) " & _
                    "Values (@id,@nombre)"
                cmBA.Parameters.Clear()
                cmBA.Parameters.AddWithValue("@id", idrr)
                cmBA.Parameters.AddWithValue("@nombre", nomm)
                cmBA.ExecuteNonQuery()

            Next
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try

    End Sub

    ''' <summary>
    ''' Copies every provider to the terminal, storing N_Proveedor in the terminal's ID column. The
    ''' first failure stops the loop, and providers inserted before it remain.
    ''' </summary>
    Sub actprovter()

        Dim idrr As String
        Dim nomm As String

        Dim cm As New OleDbCommand
        Dim SDA As New OleDbDataAdapter
        Dim dt As New DataTable

        cm.CommandText = "SELECT * from t_proveedores"
        cm.Connection = DBACC
        SDA = New OleDbDataAdapter(cm)
        SDA.Fill(dt)

        Dim cmBA As New SqlCeCommand
        cmBA.Connection = conCEact
        'en la terminal

        Try
            For Each row As DataRow In dt.Rows

                idrr = row("N_Proveedor").ToString
                nomm = row("Nombre").ToString
                cmBA.CommandText = "INSERT INTO t_proveedores " & _
                    "([ID],[Nombre]) " & _
                    "Values (@id,@nombre)"
                cmBA.Parameters.Clear()
                cmBA.Parameters.AddWithValue("@id", idrr)
                cmBA.Parameters.AddWithValue("@nombre", nomm)
                cmBA.ExecuteNonQuery()

            Next
        Catch ex As Exception
            MsgBox(ex.Message)
            Exit Sub
        End Try

    End Sub

    ''' <summary>
    ''' Copies each terminal user from t_userter into the terminal's t_user. Pass is copied as
    ''' stored, and every user gets Clase 'Administrador'.
    ''' </summary>
    Sub actuserter()

        Dim usr As String
        Dim pass As String

        Dim cm As New OleDbCommand
        Dim SDA As New OleDbDataAdapter
        Dim dt As New DataTable

        cm.CommandText = "SELECT * from t_userter"
        cm.Connection = DBACC
        SDA = New OleDbDataAdapter(cm)
        SDA.Fill(dt)

        Dim cmBA As New SqlCeCommand
        cmBA.Connection = conCEact


        Try
            For Each row As DataRow In dt.Rows

                usr = row("Usuario").ToString
                pass = row("Pass").ToString
                cmBA.CommandText = "INSERT INTO t_user " & _
                    "([Nombre],[Pass],[Clase]) " & _
                    "Values (@nombre,@pass,'Administrador')"
                cmBA.Parameters.Clear()
                cmBA.Parameters.AddWithValue("@nombre", usr)
                cmBA.Parameters.AddWithValue("@pass", pass)
                cmBA.ExecuteNonQuery()

            Next
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try

    End Sub

    ''' <summary>
    ''' Copies Codigo and Descripcion of every product into the terminal's t_articulos, the same
    ''' table chkart reads back on import. The first failure stops the loop, leaving earlier rows
    ''' inserted.
    ''' </summary>
    Sub actarticuloster()

        Dim cod As String
        Dim nom As String

        Dim cm As New OleDbCommand
        Dim SDA As New OleDbDataAdapter
        Dim dt As New DataTable

        cm.CommandText = "SELECT * from t_productos"
        cm.Connection = DBACC
        SDA = New OleDbDataAdapter(cm)
        SDA.Fill(dt)

        Dim cmBB As New SqlCeCommand
        cmBB.Connection = conCEact

        Try
            For Each row As DataRow In dt.Rows

                cod = row("Codigo").ToString
                nom = row("Descripcion").ToString
                cmBB.CommandText = "INSERT INTO t_articulos " & _
                    "([Codigo],[Descripcion]) " & _
                    "Values (@codigo,@descripcion)"
                cmBB.Parameters.Clear()
                cmBB.Parameters.AddWithValue("@codigo", cod)
                cmBB.Parameters.AddWithValue("@descripcion", nom)
                cmBB.ExecuteNonQuery()

            Next
        Catch ex As Exception
            MsgBox(ex.Message)
            Exit Sub
        End Try


    End Sub

End Module
