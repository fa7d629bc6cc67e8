''' <summary>
''' Runs the goods-receiving workflow of the recepcion form. A reception header in t_rec_detalle is
''' opened per machine, scanned products collect as lines in t_recepcionesTEMP, and closing adds
''' those quantities to t_productos stock, copies the lines into t_recepciones and clears the
''' staging rows. Every database step branches on TIPCON, using OleDb over DBACC when it is 1 and
''' SqlClient over BDEXP otherwise; the SQL is the same apart from placeholder style. TextBox1
''' carries the current reception ID between methods, and most actions end by calling recepcionlist
''' to redraw ListView1. recepcionlast reads the newest header for MAQUINA, puts the form into an
''' editing or idle state and records that in veriopen, which recepcionnew checks before creating
''' another reception.
''' </summary>
Module MODrecepcion
    ''' <summary>
    ''' Last ID handed out by makeidrecepcion; recepcionnew reads it right after that call to key
    ''' the new header row.
    ''' </summary>
    Dim recid As Integer
    ''' <summary>
    ''' Set to 0 while this machine has an open reception, and to 1 or the stored Verificado text
    ''' otherwise. recepcionnew refuses to start a reception while it equals 0. It is a String, so
    ''' comparisons with 0 rely on VB's implicit numeric conversion.
    ''' </summary>
    Dim veriopen As String
    ''' <summary>
    ''' Redraws ListView1 with the lines of the reception whose ID is in TextBox1, reading them from
    ''' c_recepciones. It is the refresh step called after adds, edits, deletes, close and cancel.
    ''' </summary>
    Sub recepcionlist()
        Dim codrecep As String = recepcion.TextBox1.Text
        Dim dttt As New DataTable
        ' TIPCON 1 selects OleDb, where ? placeholders bind by position, so parameters must be
        ' added in the order they appear in the SQL. Any other value selects SqlClient with named
        ' placeholders. Every query in this module follows this split.
        If TIPCON = 1 Then
            Dim cmd As New OleDb.OleDbCommand
            Dim da As New OleDb.OleDbDataAdapter
            cmd.CommandText = "SELECT * from c_recepciones where ID = ?"
            cmd.Parameters.AddWithValue("@ID", codrecep)
            cmd.Connection = DBACC
            da = New OleDb.OleDbDataAdapter(cmd)
            da.Fill(dttt)
        Else
            Dim cmd As New SqlClient.SqlCommand
            Dim da As New SqlClient.SqlDataAdapter
            cmd.CommandText = "SELECT * from c_recepciones where ID = @ID"
            cmd.Parameters.AddWithValue("@ID", codrecep)
            cmd.Connection = BDEXP
            da = New SqlClient.SqlDataAdapter(cmd)
            da.Fill(dttt)
        End If

        ' Clear drops both items and columns, so the four headers are rebuilt on every call; the
        ' query has no ORDER BY, so rows appear in the order the database returns them.
        recepcion.ListView1.Clear()
        Dim header1 As ColumnHeader = New ColumnHeader()
        Dim header2 As ColumnHeader = New ColumnHeader()
        Dim header3 As ColumnHeader = New ColumnHeader()
        Dim header4 As ColumnHeader = New ColumnHeader()
        header1.Text = "Codigo"
        header1.Width = 110
        header2.Text = "Descripcion"
        header2.Width = 400
        header3.Text = "Medida"
        header3.Width = 80
        header4.Text = "Cantidad"
        header4.Width = 100
        recepcion.ListView1.Columns.Clear()
        recepcion.ListView1.Columns.Add(header1)
        recepcion.ListView1.Columns.Add(header2)
        recepcion.ListView1.Columns.Add(header3)
        recepcion.ListView1.Columns.Add(header4)

        recepcion.ListView1.View = View.Details

        For Each row As DataRow In dttt.Rows
            With recepcion.ListView1.Items
                ' The product code is the first column of each item; delitemrec and modicantrec
                ' read it back as SubItems(0) to identify the line.
                .Add(New ListViewItem(New String() {row("Codigo").ToString, row("Descripcion").ToString, row("Medida").ToString, row("Cantidad_Recibida").ToString}))
            End With
        Next

    End Sub


    ''' <summary>
    ''' Sets the form's state from this machine's newest header in t_rec_detalle. No header gives an
    ''' idle form, a header with Verificado 0 is reopened for editing, and anything else gives the
    ''' same idle form.
    ''' </summary>
    Sub recepcionlast()
        Dim dttt As New DataTable
        If TIPCON = 1 Then
            Dim cmd As New OleDb.OleDbCommand
            Dim da As New OleDb.OleDbDataAdapter
            ' ORDER BY ID DESC makes Rows(0) the highest ID for this machine. MAQUINA & "" turns
            ' Nothing into an empty string. recepcionclose rewrites Maquina to 'Cerrado', so a
            ' closed reception stops matching this filter.
            cmd.CommandText = "SELECT * from t_rec_detalle where Maquina=? ORDER BY ID DESC"
            cmd.Parameters.AddWithValue("@Maquina", MAQUINA & "")
            cmd.Connection = DBACC
            da = New OleDb.OleDbDataAdapter(cmd)
            da.Fill(dttt)
        Else
            Dim cmd As New SqlClient.SqlCommand
            Dim da As New SqlClient.SqlDataAdapter
            cmd.CommandText = "SELECT * from t_rec_detalle where Maquina=@Maquina ORDER BY ID DESC"
            cmd.Parameters.AddWithValue("@Maquina", MAQUINA & "")
            cmd.Connection = BDEXP
            da = New SqlClient.SqlDataAdapter(cmd)
            da.Fill(dttt)
        End If


        ' No header for this machine. veriopen becomes 1 so recepcionnew may start one, the ID,
        ' supplier and code boxes are blanked, and the list and edit controls are locked; the user
        ' and current time are shown as defaults.
        If dttt.Rows.Count = 0 Then
            veriopen = 1
            recepcion.TextBox4.Text = Usuario
            ' Date.Now is shown through its default string conversion here, unlike the dd/MM/yyyy
            ' text that recepcionnew writes.
            recepcion.TextBox5.Text = Date.Now
            recepcion.ListView1.Enabled = False
            recepcion.TextBox2.Enabled = False
            recepcion.Button7.Enabled = False
            recepcion.Button10.Visible = False
            recepcion.GroupBox2.Visible = False
            recepcion.TextBox1.Text = ""
            recepcion.TextBox2.Text = ""
            recepcion.TextBox3.Text = ""
            recepcion.TextBox3.Enabled = False
            recepcion.TextBox4.Text = Usuario
            recepcion.TextBox5.Text = Date.Now
            Exit Sub
        Else
            ' Verificado is stored as text: '0' while the reception is open and '1' after
            ' recepcionclose.
            veriopen = dttt.Rows(0)("Verificado").ToString
            If veriopen = 0 Then
                ' Open reception: reload its ID, supplier, receiver and date, then enable the
                ' scanning box and the list. GroupBox2 is shown because cancelrec uses its
                ' visibility as the open flag. The list is then filled from the ID just placed in
                ' TextBox1.
                recepcion.TextBox1.Text = dttt.Rows(0)("ID").ToString
                recepcion.TextBox2.Text = dttt.Rows(0)("Proveedor").ToString
                recepcion.TextBox4.Text = dttt.Rows(0)("Recibio").ToString
                recepcion.TextBox5.Text = dttt.Rows(0)("Fecha").ToString
                recepcion.TextBox2.Enabled = False
                recepcion.Button7.Enabled = True
                recepcion.ListView1.Enabled = True
                recepcion.Button10.Visible = True
                recepcion.GroupBox2.Visible = True
                recepcion.TextBox3.Enabled = True
                recepcion.TextBox3.Focus()
                recepcionlist()
            Else
                ' The newest header is already verified. The form is reset to the same idle state
                ' as when none exists, and veriopen keeps the non-zero Verificado value.
                recepcion.ListView1.Enabled = False
                recepcion.TextBox2.Enabled = False
                recepcion.Button7.Enabled = False
                recepcion.Button10.Visible = False
                recepcion.GroupBox2.Visible = False
                recepcion.TextBox1.Text = ""
                recepcion.TextBox2.Text = ""
                recepcion.TextBox3.Text = ""
                recepcion.TextBox3.Enabled = False
                recepcion.TextBox4.Text = Usuario
                recepcion.TextBox5.Text = Date.Now
            End If
        End If

    End Sub

    ''' <summary>
    ''' Starts a new reception. It stops if one is already open, prepares the form for scanning,
    ''' allocates the next ID, and inserts the header row with an empty supplier and Verificado '0',
    ''' tagged with this machine.
    ''' </summary>
    Sub recepcionnew()

        ' veriopen is 0 after recepcionlast found an open header or after a previous successful
        ' recepcionnew, so this keeps a machine to one open reception at a time.
        If veriopen = 0 Then
            MsgBox("Existe un Recepcion Abierta, Para crear Una Nueva Recepcion Favor de Finalizar o Cancelar la Anterior", MsgBoxStyle.Information)
            Exit Sub
        End If

        recepcion.ListView1.Enabled = True
        recepcion.Button10.Visible = True
        recepcion.GroupBox2.Visible = True
        recepcion.TextBox2.Enabled = False
        recepcion.Button7.Enabled = True
        recepcion.TextBox2.Text = ""
        recepcion.TextBox3.Enabled = True
        recepcion.TextBox3.Text = ""
        recepcion.TextBox4.Text = Usuario

        Dim actual As Date = Date.Now
        ' The date is written day first, then month, then four-digit year; the same string goes to
        ' TextBox5 and to the Fecha column.
        Dim formed As String = actual.ToString("dd/MM/yyyy")
        recepcion.TextBox5.Text = formed

        ' Must run before the INSERT, because it sets recid, which becomes the new header's ID,
        ' and also shows that ID in TextBox1.
        makeidrecepcion()

        If TIPCON = 1 Then
            Dim cmd As New OleDb.OleDbCommand
            cmd.Connection = DBACC
            ' Proveedor starts empty and is filled later by setprovrec; recepcionclose refuses to
            ' close while TextBox2 is still blank. Verificado '0' marks the header open, which is
            ' what recepcionlast looks for on the next start.
            cmd.CommandText = " INSERT INTO t_rec_detalle ([ID],[Recibio], [Proveedor], [Fecha], [Verificado], [Maquina]) Values (?,?,'',?,'0',?)"
            cmd.Parameters.AddWithValue("@ID", CStr(recid))
            cmd.Parameters.AddWithValue("@Recibio", Usuario & "")
            cmd.Parameters.AddWithValue("@Fecha", formed)
            cmd.Parameters.AddWithValue("@Maquina", MAQUINA & "")
            cmd.ExecuteNonQuery()
        Else
            Dim cmd As New SqlClient.SqlCommand
            cmd.Connection = BDEXP
            cmd.CommandText = " INSERT INTO t_rec_detalle ([ID],[Recibio], [Proveedor], [Fecha], [Verificado], [Maquina]) Values (@ID,@Recibio,'',@Fecha,'0',@Maquina)"
            cmd.Parameters.AddWithValue("@ID", CStr(recid))
            cmd.Parameters.AddWithValue("@Recibio", Usuario & "")
            cmd.Parameters.AddWithValue("@Fecha", formed)
            cmd.Parameters.AddWithValue("@Maquina", MAQUINA & "")
            cmd.ExecuteNonQuery()
        End If
        ' Marks the reception open in memory, so a second call is blocked without reloading from
        ' the database.
        veriopen = 0
    End Sub

    ''' <summary>
    ''' Allocates the next reception number from the counter row whose ID is '4' in t_ids. It reads
    ''' Num, adds one, shows the result in TextBox1 and writes it back. For example, Num '57' yields
    ''' recid 58 and Num becomes '58'. If the counter row is missing, Rows(0) throws; a non-numeric
    ''' Num fails the Integer conversion.
    ''' </summary>
    Sub makeidrecepcion()
        Dim temp As New DataTable
        If TIPCON = 1 Then
            Dim cma As New OleDb.OleDbCommand
            Dim daa As New OleDb.OleDbDataAdapter
            cma.CommandText = "SELECT * FROM t_ids Where ID='4'"
            cma.Connection = DBACC
            daa = New OleDb.OleDbDataAdapter(cma)
            daa.Fill(temp)

            Dim ntran As Integer = temp.Rows(0)("Num").ToString
            ntran = ntran + 1
            recid = ntran
            recepcion.TextBox1.Text = recid
            ' The UPDATE reuses the same command and connection. Fill opens a closed connection by
            ' itself, but ExecuteNonQuery needs the connection already open.
            cma.CommandText = "UPDATE t_ids SET Num = '" & recid & "' where ID = '4'"
            cma.ExecuteNonQuery()
        Else
            Dim cma As New SqlClient.SqlCommand
            Dim daa As New SqlClient.SqlDataAdapter
            cma.CommandText = "SELECT * FROM t_ids Where ID='4'"
            cma.Connection = BDEXP
            daa = New SqlClient.SqlDataAdapter(cma)
            daa.Fill(temp)

            Dim ntran As Integer = temp.Rows(0)("Num").ToString
            ntran = ntran + 1
            recid = ntran
            recepcion.TextBox1.Text = recid
            cma.CommandText = "UPDATE t_ids SET Num = '" & recid & "' where ID = '4'"
            cma.ExecuteNonQuery()
        End If
    End Sub

    ''' <summary>
    ''' Finishes the current reception. It requires a supplier and at least one listed item, marks
    ''' the header verified, applies the stock changes through transfrec, then resets the form.
    ''' </summary>
    Sub recepcionclose()
        Dim codrecep As String = recepcion.TextBox1.Text
        Dim proveedor As String = recepcion.TextBox2.Text
        If proveedor = "" Then
            MsgBox("Favor de Seleccionar al Proveedor", MsgBoxStyle.Information)
            Exit Sub
        End If

        ' ListView1 holds the staging lines as of the last recepcionlist call, so its count stands
        ' in for the rows in t_recepcionesTEMP.
        If recepcion.ListView1.Items.Count = 0 Then
            MsgBox("No se puede realizar un recepcion si no se han agregado articulos", MsgBoxStyle.Exclamation)
            Exit Sub
        End If
        If TIPCON = 1 Then
            Dim cmd As New OleDb.OleDbCommand
            cmd.Connection = DBACC
            ' Setting Maquina to 'Cerrado' detaches the header from this machine, so recepcionlast
            ' no longer picks it up. Verificado '1' makes it appear in recreg's history.
            cmd.CommandText = "UPDATE t_rec_detalle SET Proveedor = ?, Verificado = '1', Maquina = 'Cerrado' where ID = ?"
            cmd.Parameters.AddWithValue("@Proveedor", proveedor)
            cmd.Parameters.AddWithValue("@ID", codrecep)
            cmd.ExecuteNonQuery()
        Else
            Dim cmd As New SqlClient.SqlCommand
            cmd.Connection = BDEXP
            cmd.CommandText = "UPDATE t_rec_detalle SET Proveedor = @Proveedor, Verificado = '1', Maquina = 'Cerrado' where ID = @ID"
            cmd.Parameters.AddWithValue("@Proveedor", proveedor)
            cmd.Parameters.AddWithValue("@ID", codrecep)
            cmd.ExecuteNonQuery()
        End If

        ' transfrec reads the ID from TextBox1, so it must run before recepcionlast, which blanks
        ' that box when no open header remains.
        transfrec()
        MsgBox("Recepcion Guardada con Exito", MsgBoxStyle.Information)
        recepcionlast()
        recepcionlist()
    End Sub

    ''' <summary>
    ''' Posts a reception to inventory. For each line that c_recupdate returns for this ID, it
    ''' writes Cantidad plus Cantidad_Recibida back to t_productos. It then copies the staging lines
    ''' into t_recepciones and deletes them from t_recepcionesTEMP.
    ''' </summary>
    Sub transfrec()
        Dim codrecep As String = recepcion.TextBox1.Text
        Dim tempo As New DataTable


        If TIPCON = 1 Then

            Dim cmd As New OleDb.OleDbCommand
            cmd.Connection = DBACC
            Dim daa As New OleDb.OleDbDataAdapter
            cmd.CommandText = "SELECT * from c_recupdate where ID = ?"
            cmd.Parameters.AddWithValue("@ID", codrecep)
            cmd.Connection = DBACC
            daa = New OleDb.OleDbDataAdapter(cmd)
            daa.Fill(tempo)


            Dim codigo As String
            Dim tot As Integer
            Dim exist As Integer
            Dim cantrec As Integer
            ' Example: a line with Cantidad 10 and Cantidad_Recibida 3 sets that product's
            ' Cantidad to '13'. Both values pass through text to Integer, so an empty or
            ' non-numeric value throws and stops the remaining updates.
            For Each row As DataRow In tempo.Rows
                codigo = row("Codigo").ToString
                cantrec = row("Cantidad_Recibida").ToString
                exist = row("Cantidad").ToString
                tot = exist + cantrec
                ' One command object is reused for every statement, so its parameters are cleared
                ' first; with OleDb's positional binding, leftover values would shift into the
                ' wrong placeholders.
                cmd.Parameters.Clear()
                cmd.CommandText = "UPDATE t_productos SET Cantidad = ? where Codigo = ?"
                cmd.Parameters.AddWithValue("@Cantidad", CStr(tot))
                cmd.Parameters.AddWithValue("@Codigo", codigo)
                cmd.ExecuteNonQuery()
            Next

            cmd.Parameters.Clear()
            ' The copy and the delete come after the stock loop. The staging lines are still
            ' present while c_recupdate is read, and they are removed only after they have been
            ' copied.
            cmd.CommandText = "INSERT INTO t_recepciones(ID, Codigo, Cantidad_Recibida) SELECT ID, Codigo, Cantidad_Recibida FROM t_recepcionesTEMP  where ID = ?"
            cmd.Parameters.AddWithValue("@ID", codrecep)
            cmd.ExecuteNonQuery()

            cmd.Parameters.Clear()
            cmd.CommandText = "DELETE FROM t_recepcionesTEMP  where ID = ?"
            cmd.Parameters.AddWithValue("@ID", codrecep)
            cmd.ExecuteNonQuery()
        Else

            Dim cmd As New SqlClient.SqlCommand
            cmd.Connection = BDEXP
            Dim daa As New SqlClient.SqlDataAdapter
            cmd.CommandText = "SELECT * from c_recupdate where ID = @ID"
            cmd.Parameters.AddWithValue("@ID", codrecep)
            cmd.Connection = BDEXP
            daa = New SqlClient.SqlDataAdapter(cmd)
            daa.Fill(tempo)


            Dim codigo As String
            Dim tot As Integer
            Dim exist As Integer
            Dim cantrec As Integer
            For Each row As DataRow In tempo.Rows
                codigo = row("Codigo").ToString
                cantrec = row("Cantidad_Recibida").ToString
                exist = row("Cantidad").ToString
                tot = exist + cantrec
                cmd.Parameters.Clear()
                cmd.CommandText = "UPDATE t_productos SET Cantidad = @Cantidad where Codigo = @Codigo"
                cmd.Parameters.AddWithValue("@Cantidad", CStr(tot))
                cmd.Parameters.AddWithValue("@Codigo", codigo)
                cmd.ExecuteNonQuery()
            Next

            cmd.Parameters.Clear()
            cmd.CommandText = "INSERT INTO t_recepciones(ID, Codigo, Cantidad_Recibida) SELECT ID, Codigo, Cantidad_Recibida FROM t_recepcionesTEMP  where ID = @ID"
            cmd.Parameters.AddWithValue("@ID", codrecep)
            cmd.ExecuteNonQuery()

            cmd.Parameters.Clear()
            cmd.CommandText = "DELETE FROM t_recepcionesTEMP  where ID = @ID"
            cmd.Parameters.AddWithValue("@ID", codrecep)
            cmd.ExecuteNonQuery()
        End If
    End Sub

    ''' <summary>
    ''' Adds one unit of the product code typed or scanned into TextBox3 to the open reception. An
    ''' existing staging line is incremented; a new code is first checked against t_productos and
    ''' then inserted with quantity 1; an unknown code only shows an error.
    ''' </summary>
    Sub addlistrec()
        Dim temp As New DataTable
        Dim codart As String = recepcion.TextBox3.Text
        Dim codrecepc As String = recepcion.TextBox1.Text
        Dim canti As Integer = 1
        ' Apostrophes become hyphens before the lookups, so a code containing ' is searched for
        ' and stored in that altered form.
        codart = codart.Replace("'", "-")

        If TIPCON = 1 Then
            Dim cmd As New OleDb.OleDbCommand
            Dim da As New OleDb.OleDbDataAdapter
            cmd.CommandText = "SELECT * from t_recepcionesTEMP where Codigo= ? and ID = ?"
            cmd.Parameters.AddWithValue("@Codigo", codart)
            cmd.Parameters.AddWithValue("@ID", codrecepc)
            cmd.Connection = DBACC
            da = New OleDb.OleDbDataAdapter(cmd)
            da.Fill(temp)

            ' No staging line exists yet for this code and reception. temp is still empty, so the
            ' product lookup below fills the same table, and its row count shows whether the code
            ' exists.
            If temp.Rows.Count = 0 Then
                cmd.Parameters.Clear()
                cmd.CommandText = "SELECT * from t_productos where Codigo= ?"
                cmd.Parameters.AddWithValue("@Codigo", codart)
                da = New OleDb.OleDbDataAdapter(cmd)
                da.Fill(temp)
                If temp.Rows.Count = 0 Then
                    MsgBox("El Producto no Existe en la Base de Datos", MsgBoxStyle.Critical)
                Else
                    cmd.Parameters.Clear()
                    cmd.CommandText = " INSERT INTO t_recepcionesTEMP ([ID],[Codigo], [Cantidad_Recibida] ) Values (?,?,?)"
                    cmd.Parameters.AddWithValue("@ID", codrecepc)
                    cmd.Parameters.AddWithValue("@Codigo", codart)
                    cmd.Parameters.AddWithValue("@Cantidad_Recibida", CStr(canti))
                    cmd.ExecuteNonQuery()
                End If
            Else
                ' Repeat scan: a line at 2 becomes 3, so scanning the same code three times leaves
                ' quantity 3.
                canti = temp.Rows(0)("Cantidad_Recibida").ToString
                canti = canti + 1
                cmd.Parameters.Clear()
                cmd.CommandText = "UPDATE t_recepcionesTEMP SET Cantidad_Recibida = ? where Codigo = ? and ID = ?"
                cmd.Parameters.AddWithValue("@Cantidad_Recibida", CStr(canti))
                cmd.Parameters.AddWithValue("@Codigo", codart)
                cmd.Parameters.AddWithValue("@ID", codrecepc)
                cmd.ExecuteNonQuery()
            End If
        Else
            Dim cmd As New SqlClient.SqlCommand
            Dim da As New SqlClient.SqlDataAdapter
            cmd.CommandText = "SELECT * from t_recepcionesTEMP where Codigo= @Codigo and ID = @ID"
            cmd.Parameters.AddWithValue("@Codigo", codart)
            cmd.Parameters.AddWithValue("@ID", codrecepc)
            cmd.Connection = BDEXP
            da = New SqlClient.SqlDataAdapter(cmd)
            da.Fill(temp)

            If temp.Rows.Count = 0 Then
                cmd.Parameters.Clear()
                cmd.CommandText = "SELECT * from t_productos where Codigo= @Codigo"
                cmd.Parameters.AddWithValue("@Codigo", codart)
                da = New SqlClient.SqlDataAdapter(cmd)
                da.Fill(temp)
                If temp.Rows.Count = 0 Then
                    MsgBox("El Producto no Existe en la Base de Datos", MsgBoxStyle.Critical)
                Else
                    cmd.Parameters.Clear()
                    cmd.CommandText = " INSERT INTO t_recepcionesTEMP ([ID],[Codigo], [Cantidad_Recibida] ) Values (@ID,@Codigo,@Cantidad_Recibida)"
                    cmd.Parameters.AddWithValue("@ID", codrecepc)
                    cmd.Parameters.AddWithValue("@Codigo", codart)
                    cmd.Parameters.AddWithValue("@Cantidad_Recibida", CStr(canti))
                    cmd.ExecuteNonQuery()
                End If
            Else
                canti = temp.Rows(0)("Cantidad_Recibida").ToString
                canti = canti + 1
                cmd.Parameters.Clear()
                cmd.CommandText = "UPDATE t_recepcionesTEMP SET Cantidad_Recibida = @Cantidad_Recibida where Codigo = @Codigo and ID = @ID"
                cmd.Parameters.AddWithValue("@Cantidad_Recibida", CStr(canti))
                cmd.Parameters.AddWithValue("@Codigo", codart)
                cmd.Parameters.AddWithValue("@ID", codrecepc)
                cmd.ExecuteNonQuery()
            End If
        End If

        ' The code box is cleared in every outcome, including the not-found case, ready for the
        ' next scan.
        recepcion.TextBox3.Text = ""

        recepcionlist()

    End Sub

    ''' <summary>
    ''' Removes the focused line from the open reception's staging table after confirmation.
    ''' </summary>
    Sub delitemrec()
        ' ListView1 is disabled whenever recepcionlast leaves the form idle, so this check blocks
        ' edits when no reception is open.
        If recepcion.ListView1.Enabled = False Then
            MsgBox("No se Puede Realizar esta Accion.", MsgBoxStyle.Critical)
            Exit Sub
        End If
        Dim codigof As String
        Try
            ' With no focused item, FocusedItem is Nothing and the index access throws; the Catch
            ' turns that into the prompt to select a row. SubItems(0) is the product code column
            ' built by recepcionlist.
            codigof = recepcion.ListView1.Items(recepcion.ListView1.FocusedItem.Index).SubItems(0).Text
        Catch ex As Exception
            MsgBox("Selecciona Un Registro Primero", MsgBoxStyle.Information)
            Exit Sub
        End Try
        Dim msg As Integer = MsgBox("Estas Seguro de Eliminar este Articulo de la Recepcion?", MsgBoxStyle.OkCancel)
        If msg = MsgBoxResult.Ok Then
            Dim codrecep As String = recepcion.TextBox1.Text
            If TIPCON = 1 Then
                Dim cmd As New OleDb.OleDbCommand
                cmd.Connection = DBACC
                ' Deletes by code and reception ID, so every staging row for that code in this
                ' reception is removed, whatever its quantity.
                cmd.CommandText = "DELETE FROM t_recepcionesTEMP where Codigo = ? and ID = ?"
                cmd.Parameters.AddWithValue("@Codigo", codigof)
                cmd.Parameters.AddWithValue("@ID", codrecep)
                cmd.ExecuteNonQuery()
            Else
                Dim cmd As New SqlClient.SqlCommand
                cmd.Connection = BDEXP
                cmd.CommandText = "DELETE FROM t_recepcionesTEMP where Codigo = @Codigo and ID = @ID"
                cmd.Parameters.AddWithValue("@Codigo", codigof)
                cmd.Parameters.AddWithValue("@ID", codrecep)
                cmd.ExecuteNonQuery()
            End If

            MsgBox("Registro Eliminado Correctamente")
            recepcionlist()
        End If
    End Sub


    ''' <summary>
    ''' Replaces the received quantity of the focused line with a value typed into an InputBox,
    ''' after the same enabled and selection checks as delitemrec.
    ''' </summary>
    Sub modicantrec()

        If recepcion.ListView1.Enabled = False Then
            MsgBox("No se Puede Realizar esta Accion.", MsgBoxStyle.Critical)
            Exit Sub
        End If
        Dim codigof As String
        Try
            codigof = recepcion.ListView1.Items(recepcion.ListView1.FocusedItem.Index).SubItems(0).Text
        Catch ex As Exception
            MsgBox("Selecciona Un Registro Primero", MsgBoxStyle.Information)
            Exit Sub
        End Try
        Dim valcant As String = InputBox("Escribe la cantidad...")
        ' InputBox returns an empty string both on Cancel and on empty input, so either one leaves
        ' the line unchanged without a message.
        If valcant = "" Then
            Exit Sub
        End If
        ' Only a whole quantity of zero or more is taken, as stock is kept in whole units.
        Dim canti As Integer
        If Integer.TryParse(valcant, canti) AndAlso canti >= 0 Then
            Dim codrecep As String = recepcion.TextBox1.Text
            If TIPCON = 1 Then
                Dim cmd As New OleDb.OleDbCommand
                cmd.Connection = DBACC
                cmd.CommandText = "UPDATE t_recepcionesTEMP SET Cantidad_Recibida = ? where Codigo = ? and ID = ?"
                ' The bound value is the typed text that passed validation: '5' sets the line to
                ' 5. '0' keeps the line with quantity 0 instead of deleting it. '-2' or '2.5' lead
                ' to the numeric-only message instead.
                cmd.Parameters.AddWithValue("@Cantidad_Recibida", valcant)
                cmd.Parameters.AddWithValue("@Codigo", codigof)
                cmd.Parameters.AddWithValue("@ID", codrecep)
                cmd.ExecuteNonQuery()
            Else
                Dim cmd As New SqlClient.SqlCommand
                cmd.Connection = BDEXP
                cmd.CommandText = "UPDATE t_recepcionesTEMP SET Cantidad_Recibida = @Cantidad_Recibida where Codigo = @Codigo and ID = @ID"
                cmd.Parameters.AddWithValue("@Cantidad_Recibida", valcant)
                cmd.Parameters.AddWithValue("@Codigo", codigof)
                cmd.Parameters.AddWithValue("@ID", codrecep)
                cmd.ExecuteNonQuery()
            End If

            MsgBox("Registro Modificado Correctamente")
            recepcionlist()
        Else
            MsgBox("Solo Se Admiten Valores Numericos", MsgBoxStyle.Exclamation)
        End If

    End Sub


    ''' <summary>
    ''' Fills ListView2 with every supplier, the number in the first column and the name in the
    ''' second; setprovrec later reads the name column.
    ''' </summary>
    Sub busprovrec()
        Dim dttt As New DataTable
        If TIPCON = 1 Then
            Dim cmd As New OleDb.OleDbCommand
            Dim da As New OleDb.OleDbDataAdapter
            cmd.CommandText = "SELECT * from t_proveedores"
            cmd.Connection = DBACC
            da = New OleDb.OleDbDataAdapter(cmd)
            da.Fill(dttt)
        Else
            Dim cmd As New SqlClient.SqlCommand
            Dim da As New SqlClient.SqlDataAdapter
            cmd.CommandText = "SELECT * from t_proveedores"
            cmd.Connection = BDEXP
            da = New SqlClient.SqlDataAdapter(cmd)
            da.Fill(dttt)
        End If

        recepcion.ListView2.Clear()
        Dim header1 As ColumnHeader = New ColumnHeader()
        Dim header2 As ColumnHeader = New ColumnHeader()
        header1.Text = "N° Proveedor"
        header1.Width = 120
        header2.Text = "Nombre de Proveedor"
        header2.Width = 500
        recepcion.ListView2.Columns.Clear()
        recepcion.ListView2.Columns.Add(header1)
        recepcion.ListView2.Columns.Add(header2)

        recepcion.ListView2.View = View.Details

        For Each row As DataRow In dttt.Rows
            With recepcion.ListView2.Items
                .Add(New ListViewItem(New String() {row("N_Proveedor").ToString, row("Nombre").ToString}))
            End With
        Next

    End Sub


    ''' <summary>
    ''' Filters the supplier picker by the text in TextBox6 and redraws ListView2 with the same two
    ''' columns as busprovrec.
    ''' </summary>
    Sub busprovfiltro()
        Dim dttt As New DataTable
        Dim cval As String = recepcion.TextBox6.Text
        ' Apostrophes are turned into hyphens, so a name containing ' only matches rows stored
        ' with a hyphen at that position.
        cval = cval.Replace("'", "-")

        If TIPCON = 1 Then
            Dim cmd As New OleDb.OleDbCommand
            Dim da As New OleDb.OleDbDataAdapter
            cmd.Connection = DBACC
            ' RadioButton1 selects starts-with matching ('abc%'); otherwise the text may occur
            ' anywhere ('%abc%'). The text goes into a LIKE pattern, so % or _ typed by the user
            ' also act as wildcards, and an empty box matches every name.
            If recepcion.RadioButton1.Checked = True Then
                cmd.CommandText = "SELECT * from t_proveedores where Nombre Like ?"
                cmd.Parameters.AddWithValue("@Nombre", cval + "%")
            Else
                cmd.CommandText = "SELECT * from t_proveedores where Nombre Like ?"
                cmd.Parameters.AddWithValue("@Nombre", "%" + cval + "%")
            End If
            da = New OleDb.OleDbDataAdapter(cmd)
            da.Fill(dttt)
        Else
            Dim cmd As New SqlClient.SqlCommand
            Dim da As New SqlClient.SqlDataAdapter
            cmd.Connection = BDEXP
            If recepcion.RadioButton1.Checked = True Then
                cmd.CommandText = "SELECT * from t_proveedores where Nombre Like @Nombre"
                cmd.Parameters.AddWithValue("@Nombre", cval + "%")
            Else
                cmd.CommandText = "SELECT * from t_proveedores where Nombre Like @Nombre"
                cmd.Parameters.AddWithValue("@Nombre", "%" + cval + "%")
            End If
            da = New SqlClient.SqlDataAdapter(cmd)
            da.Fill(dttt)
        End If

        recepcion.ListView2.Clear()
        Dim header1 As ColumnHeader = New ColumnHeader()
        Dim header2 As ColumnHeader = New ColumnHeader()
        header1.Text = "N° Proveedor"
        header1.Width = 120
        header2.Text = "Nombre de Proveedor"
        header2.Width = 500
        recepcion.ListView2.Columns.Clear()
        recepcion.ListView2.Columns.Add(header1)
        recepcion.ListView2.Columns.Add(header2)

        recepcion.ListView2.View = View.Details

        For Each row As DataRow In dttt.Rows
            With recepcion.ListView2.Items
                .Add(New ListViewItem(New String() {row("N_Proveedor").ToString, row("Nombre").ToString}))
            End With
        Next

    End Sub

    ''' <summary>
    ''' Applies the supplier chosen in ListView2 to the current reception. The name (SubItems(1),
    ''' not the number) is shown in TextBox2 and saved to the header at once, then the picker
    ''' GroupBox1 is hidden. It needs a focused item in ListView2.
    ''' </summary>
    Sub setprovrec()
        Dim codrecepc As String = recepcion.TextBox1.Text
        Dim proveedor As String = recepcion.ListView2.Items(recepcion.ListView2.FocusedItem.Index).SubItems(1).Text
        recepcion.TextBox2.Text = proveedor
        If TIPCON = 1 Then
            Dim cmd As New OleDb.OleDbCommand
            cmd.Connection = DBACC
            cmd.CommandText = "UPDATE t_rec_detalle SET Proveedor = ? where ID = ?"
            cmd.Parameters.AddWithValue("@Proveedor", proveedor)
            cmd.Parameters.AddWithValue("@ID", codrecepc)
            cmd.ExecuteNonQuery()
        Else
            Dim cmd As New SqlClient.SqlCommand
            cmd.Connection = BDEXP
            cmd.CommandText = "UPDATE t_rec_detalle SET Proveedor = @Proveedor where ID = @ID"
            cmd.Parameters.AddWithValue("@Proveedor", proveedor)
            cmd.Parameters.AddWithValue("@ID", codrecepc)
            cmd.ExecuteNonQuery()
        End If

        recepcion.GroupBox1.Visible = False
    End Sub

    ''' <summary>
    ''' Discards the open reception after confirmation: deletes its header and all its staging
    ''' lines, then resets the form. Stock and t_recepciones are left alone, since only transfrec
    ''' writes to them.
    ''' </summary>
    Sub cancelrec()
        ' GroupBox2 is visible only while a reception is open (recepcionlast and recepcionnew show
        ' it), so its visibility serves as the open check.
        If recepcion.GroupBox2.Visible = False Then
            MsgBox("La recepcion no se puede cancelar, debido a que esta ya ha sido finalizada")
            Exit Sub
        End If
        Dim codrecepc As String = recepcion.TextBox1.Text
        Dim msg As Integer = MsgBox("Estas Seguro de cancelar esta recepcion de mercancia?", MsgBoxStyle.OkCancel)
        If TIPCON = 1 Then
            If msg = MsgBoxResult.Ok Then
                Dim cmd As New OleDb.OleDbCommand
                cmd.Connection = DBACC
                cmd.CommandText = "DELETE FROM t_rec_detalle where ID = ?"
                cmd.Parameters.AddWithValue("@ID", codrecepc)
                cmd.ExecuteNonQuery()
                ' The @ID parameter added above stays on the command, so the second DELETE binds
                ' the same reception ID without adding it again.
                cmd.CommandText = "DELETE FROM t_recepcionesTEMP where ID = ?"
                cmd.ExecuteNonQuery()
                MsgBox("Recepcion N° " & codrecepc & ", Cancelada Correctamente", MsgBoxStyle.Information)
                recepcionlast()
                recepcionlist()
            End If
        Else
            If msg = MsgBoxResult.Ok Then
                Dim cmd As New SqlClient.SqlCommand
                cmd.Connection = BDEXP
                cmd.CommandText = "DELETE FROM t_rec_detalle where ID = @ID"
                cmd.Parameters.AddWithValue("@ID", codrecepc)
                cmd.ExecuteNonQuery()
                cmd.CommandText = "DELETE FROM t_recepcionesTEMP where ID = @ID"
                cmd.ExecuteNonQuery()
                MsgBox("Recepcion N° " & codrecepc & ", Cancelada Correctamente", MsgBoxStyle.Information)
                recepcionlast()
                recepcionlist()
            End If
        End If
    End Sub

    ''' <summary>
    ''' Fills Registros.ListView2 with all verified reception headers, newest ID first. With
    ''' CheckBox2 checked, only headers whose Maquina is 'TERMINAL' are included.
    ''' </summary>
    Sub recreg()
        Dim dttt As New DataTable
        If TIPCON = 1 Then
            Dim cmd As New OleDb.OleDbCommand
            Dim da As New OleDb.OleDbDataAdapter
            If Registros.CheckBox2.Checked = True Then
                cmd.CommandText = "SELECT * from t_rec_detalle where Verificado = '1' and Maquina = 'TERMINAL'ORDER BY ID DESC"
            Else
                cmd.CommandText = "SELECT * from t_rec_detalle where Verificado = '1'ORDER BY ID DESC"
            End If
            cmd.Connection = DBACC
            da = New OleDb.OleDbDataAdapter(cmd)
            da.Fill(dttt)
        Else
            Dim cmd As New SqlClient.SqlCommand
            Dim da As New SqlClient.SqlDataAdapter
            If Registros.CheckBox2.Checked = True Then
                cmd.CommandText = "SELECT * from t_rec_detalle where Verificado = '1' and Maquina = 'TERMINAL'ORDER BY ID DESC"
            Else
                cmd.CommandText = "SELECT * from t_rec_detalle where Verificado = '1'ORDER BY ID DESC"
            End If
            cmd.Connection = BDEXP
            da = New SqlClient.SqlDataAdapter(cmd)
            da.Fill(dttt)
        End If

        ' The column order ID, Recibio, Proveedor, Fecha is what detallerecsel reads back as
        ' SubItems 0 to 3.
        Registros.ListView2.Clear()
        Dim header1 As ColumnHeader = New ColumnHeader()
        Dim header2 As ColumnHeader = New ColumnHeader()
        Dim header3 As ColumnHeader = New ColumnHeader()
        Dim header4 As ColumnHeader = New ColumnHeader()
        header1.Text = "ID"
        header1.Width = 110
        header2.Text = "Recibio"
        header2.Width = 110
        header3.Text = "Proveedor"
        header3.Width = 300
        header4.Text = "Fecha"
        header4.Width = 200
        Registros.ListView2.Columns.Clear()
        Registros.ListView2.Columns.Add(header1)
        Registros.ListView2.Columns.Add(header2)
        Registros.ListView2.Columns.Add(header3)
        Registros.ListView2.Columns.Add(header4)

        Registros.ListView2.View = View.Details

        For Each row As DataRow In dttt.Rows
            With Registros.ListView2.Items
                .Add(New ListViewItem(New String() {row("ID").ToString, row("Recibio").ToString, row("Proveedor").ToString, row("Fecha").ToString}))
            End With
        Next
    End Sub

    ''' <summary>
    ''' Copies the focused history row's four columns into TextBox8, 7, 6 and 5 of Registros. Any
    ''' exception, such as no focused item, is swallowed, so the boxes keep their previous values.
    ''' verdetallerec then uses TextBox8 as the selected ID.
    ''' </summary>
    Sub detallerecsel()
        Dim idrec, recibio, valprov, valfecha As String
        Try
            idrec = Registros.ListView2.Items(Registros.ListView2.FocusedItem.Index).SubItems(0).Text
            recibio = Registros.ListView2.Items(Registros.ListView2.FocusedItem.Index).SubItems(1).Text
            valprov = Registros.ListView2.Items(Registros.ListView2.FocusedItem.Index).SubItems(2).Text
            valfecha = Registros.ListView2.Items(Registros.ListView2.FocusedItem.Index).SubItems(3).Text
            Registros.TextBox8.Text = idrec
            Registros.TextBox7.Text = recibio
            Registros.TextBox6.Text = valprov
            Registros.TextBox5.Text = valfecha
        Catch ex As Exception

        End Try
    End Sub

    ''' <summary>
    ''' Shows the lines of the reception whose ID detallerecsel placed in TextBox8. It titles and
    ''' reveals GroupBox4, then fills ListView4 from c_recdetail with ID, code, received quantity
    ''' and description.
    ''' </summary>
    Sub verdetallerec()
        Dim codrecep As String = Registros.TextBox8.Text

        ' TextBox8 stays empty until a history row has been selected, so this serves as the
        ' selection check.
        If codrecep = "" Then
            MsgBox("Selecciona Un registro Primero", MsgBoxStyle.Information)
            Exit Sub
        End If

        Registros.GroupBox4.Text = "Recepcion Nº " & codrecep
        Registros.GroupBox4.Visible = True
        Dim dttt As New DataTable
        If TIPCON = 1 Then
            Dim cmd As New OleDb.OleDbCommand
            Dim da As New OleDb.OleDbDataAdapter
            cmd.CommandText = "SELECT * from c_recdetail where ID = ?"
            cmd.Parameters.AddWithValue("@ID", codrecep)
            cmd.Connection = DBACC
            da = New OleDb.OleDbDataAdapter(cmd)
            da.Fill(dttt)
        Else
            Dim cmd As New SqlClient.SqlCommand
            Dim da As New SqlClient.SqlDataAdapter
            cmd.CommandText = "SELECT * from c_recdetail where ID = @ID"
            cmd.Parameters.AddWithValue("@ID", codrecep)
            cmd.Connection = BDEXP
            da = New SqlClient.SqlDataAdapter(cmd)
            da.Fill(dttt)
        End If

        Registros.ListView4.Clear()
        Dim header1 As ColumnHeader = New ColumnHeader()
        Dim header2 As ColumnHeader = New ColumnHeader()
        Dim header3 As ColumnHeader = New ColumnHeader()
        Dim header4 As ColumnHeader = New ColumnHeader()
        header1.Text = "ID"
        header1.Width = 50
        header2.Text = "Codigo"
        header2.Width = 110
        header3.Text = "Cantidad Recibida"
        header3.Width = 120
        header4.Text = "Descripcion"
        header4.Width = 440
        Registros.ListView4.Columns.Clear()
        Registros.ListView4.Columns.Add(header1)
        Registros.ListView4.Columns.Add(header2)
        Registros.ListView4.Columns.Add(header3)
        Registros.ListView4.Columns.Add(header4)

        Registros.ListView4.View = View.Details

        For Each row As DataRow In dttt.Rows
            With Registros.ListView4.Items
                .Add(New ListViewItem(New String() {row("ID").ToString, row("Codigo").ToString, row("Cantidad_Recibida").ToString, row("Descripcion").ToString}))
            End With
        Next
    End Sub

End Module
