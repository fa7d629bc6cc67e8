' Drives the shipment screens: on the embarques form it opens, fills, closes or cancels one
' shipment per machine, and on the registros form it browses closed shipments and their lines.
' Every database step is written twice, once against the OleDb connection DBACC when TIPCON is 1
' and once against the SqlClient connection BDEXP otherwise, with the same SQL apart from ? versus
' named placeholders. A shipment is a t_emb_detalle header row plus line rows in t_embarquesTEMP
' keyed by the same ID, and the form's TextBox4 carries that ID from one method to the next.
' Closing lowers t_productos stock and moves the lines to t_embarques. The module field veriopen
' records whether an open shipment is loaded and gates embarquenew.
Imports System.Data
Imports System.Data.OleDb
Imports System.Data.SqlClient

''' <summary>
''' The procedures keep no state beyond the two fields below; the form controls carry the rest,
''' chiefly TextBox4 for the current shipment ID and GroupBox2's visibility for whether a shipment
''' is open.
''' </summary>
Module MODembarques
    ''' <summary>
    ''' ID produced by makeidembarque (the stored t_ids Num plus one); embarquenew inserts it as the
    ''' new header's ID, so makeidembarque must run before that insert.
    ''' </summary>
    Dim embid As Integer
    ''' <summary>
    ''' Open-shipment flag: 0 means an unverified shipment is loaded, anything else means none.
    ''' embarquelast sets it from Verificado and embarquenew sets it to 0. As an Integer field it
    ''' starts at 0, so embarquenew refuses to run until embarquelast has been called once and found
    ''' no open shipment.
    ''' </summary>
    Dim veriopen As Integer
    ''VISTA DE EMBARQUES
    ''EMBARQUE EN LISTA
    Public Sub embarquelist()
        Dim eid As String
        ' The shipment ID comes from TextBox4; after a close or cancel that box may be empty, and
        ' an ID with no lines leaves the list showing headers only.
        eid = embarques.TextBox4.Text
        Dim datemb As New DataTable

        ' TIPCON 1 selects the OleDb path; the two branches differ only in provider types and
        ' placeholder style, so a change to one query has to be repeated in the other.
        If TIPCON = 1 Then
            ''CODIGO PARA TRAER EL EMBARQUE EN CONEXION DBA
            Dim cmadx As New OleDbCommand
            Dim adaptadorx As New OleDbDataAdapter
            ' c_embarques supplies each line's description and measure next to its code and
            ' shipped quantity.
            cmadx.CommandText = "SELECT * from c_embarques where ID = ? ORDER BY ID DESC"
            ' OleDb binds parameters by position, so the "?" name is ignored and the order of
            ' AddWithValue calls must match the placeholders.
            cmadx.Parameters.AddWithValue("?", eid)
            cmadx.Connection = DBACC
            adaptadorx = New OleDbDataAdapter(cmadx)
            adaptadorx.Fill(datemb)
        Else
            ''CONEXION SQL-EXPRESS
            ''CODIGO PARA TRAER EL EMBARQUE EN CONEXION SQL-EXPRESS
            Dim cmadx As New SqlCommand
            Dim adaptadorx As New SqlDataAdapter
            cmadx.CommandText = "SELECT * from c_embarques where ID = @ID ORDER BY ID DESC"
            cmadx.Parameters.AddWithValue("@ID", eid)
            cmadx.Connection = BDEXP
            adaptadorx = New SqlDataAdapter(cmadx)
            adaptadorx.Fill(datemb)
        End If

        ' Clear removes both items and columns, and the headers are rebuilt on every call, so
        ' repeated refreshes do not stack columns.
        embarques.ListView1.Clear()
        Dim col1 As ColumnHeader = New ColumnHeader
        Dim col2 As ColumnHeader = New ColumnHeader
        Dim col3 As ColumnHeader = New ColumnHeader
        Dim col4 As ColumnHeader = New ColumnHeader
        col1.Text = "Codigo"
        col1.Width = 110
        col2.Text = "Descripcion"
        col2.Width = 400
        col3.Text = "Medida"
        col3.Width = 80
        col4.Text = "Cantidad"
        col4.Width = 100
        embarques.ListView1.Columns.Clear()
        embarques.ListView1.Columns.Add(col1)
        embarques.ListView1.Columns.Add(col2)
        embarques.ListView1.Columns.Add(col3)
        embarques.ListView1.Columns.Add(col4)
        embarques.ListView1.View = View.Details
        Dim mostrar As DataRow
        For Each mostrar In datemb.Rows
            ' Each result row becomes one four-cell item; the column names read here must exist in
            ' c_embarques or the row indexer throws.
            embarques.ListView1.Items.Add(New ListViewItem(New String() {mostrar("Codigo").ToString, mostrar("Descripcion").ToString, mostrar("Medida").ToString, mostrar("Cantidad_Embarcada").ToString}))
        Next mostrar
    End Sub
    ''VERIFICACION DE ULTIMO EMBARQUE
    Public Sub embarquelast()
        Dim dtemb As New DataTable
        If TIPCON = 1 Then
            ''CONEXION DBA
            Dim cmdemb As New OleDbCommand
            Dim adaptador As New OleDbDataAdapter
            ' Only rows still tagged with this machine are read; embarqueclose rewrites Maquina to
            ' 'Cerrado', so a closed shipment drops out of this query. With ID DESC, Rows(0) is
            ' the highest ID left for the machine.
            cmdemb.CommandText = "SELECT * from t_emb_detalle where Maquina=? ORDER BY ID DESC"
            ' MAQUINA & "" turns Nothing into an empty string, so the parameter always carries a
            ' value.
            cmdemb.Parameters.AddWithValue("?", MAQUINA & "")
            cmdemb.Connection = DBACC
            adaptador = New OleDbDataAdapter(cmdemb)
            adaptador.Fill(dtemb)
        Else
            ''CONEXION SQL EXPRESS
            Dim cmdemb As New SqlCommand
            Dim adaptador As New SqlDataAdapter
            cmdemb.CommandText = "SELECT * from t_emb_detalle where Maquina=@Maquina ORDER BY ID DESC"
            cmdemb.Parameters.AddWithValue("@Maquina", MAQUINA & "")
            cmdemb.Connection = BDEXP
            adaptador = New SqlDataAdapter(cmdemb)
            adaptador.Fill(dtemb)
        End If
        ' No row for this machine: nothing is open, so veriopen becomes 1, which lets embarquenew
        ' start a shipment, and the editing controls are disabled and cleared.
        If (dtemb.Rows.Count = 0) Then

            veriopen = 1
            embarques.TextBox2.Text = Usuario
            ' Date.Now is converted to text implicitly here, so the box shows date and time, while
            ' embarquenew writes only dd/MM/yyyy.
            embarques.TextBox3.Text = Date.Now
            embarques.ListView1.Enabled = False
            embarques.TextBox5.Enabled = False
            embarques.Button1.Visible = False
            embarques.GroupBox2.Visible = False
            embarques.Button7.Enabled = False
            embarques.TextBox4.Text = ""
            embarques.TextBox5.Text = ""
            embarques.TextBox1.Text = ""
            embarques.TextBox1.Enabled = False

        Else
            ' Verificado is read as text and converted implicitly to Integer; a null gives an
            ' empty string and the conversion throws. A value of 0 means the shipment is still
            ' open.
            veriopen = dtemb.Rows(0).Item("Verificado").ToString
            If veriopen = 0 Then
            ' Open shipment: the header fills the boxes first, so that the embarquelist call at
            ' the end reads the right ID from TextBox4.
            embarques.TextBox4.Text = dtemb.Rows(0).Item("ID").ToString
            embarques.TextBox5.Text = dtemb.Rows(0).Item("Cliente").ToString
            embarques.TextBox2.Text = dtemb.Rows(0).Item("Embarco").ToString
            embarques.TextBox3.Text = dtemb.Rows(0).Item("Fecha").ToString
                ' TextBox5 ends up disabled because of the later assignment; the client name
                ' reaches it through setclienteemb.
                embarques.TextBox5.Enabled = True
                embarques.ListView1.Enabled = True
                embarques.Button1.Visible = True
                embarques.GroupBox2.Visible = True
                embarques.TextBox5.Enabled = False
                embarques.Button7.Enabled = True
                embarques.TextBox1.Enabled = True
                embarques.TextBox1.Focus()
                embarquelist()
            Else
                ' The latest row is already verified: the form is reset as in the no-row case, but
                ' veriopen keeps the Verificado value, so embarquenew is allowed.
                embarques.ListView1.Enabled = False
                embarques.TextBox5.Enabled = False
                embarques.Button1.Visible = False
                embarques.GroupBox2.Visible = False
                embarques.Button7.Enabled = False
                embarques.TextBox4.Text = ""
                embarques.TextBox5.Text = ""
                embarques.TextBox1.Text = ""
                embarques.TextBox1.Enabled = False
                embarques.TextBox2.Text = Usuario
                embarques.TextBox3.Text = Date.Now
            End If
        End If

    End Sub
    ''EMBARQUE NUEVO
    Public Sub embarquenew()
        ' Only one open shipment at a time: veriopen 0 means one is loaded, either found by
        ' embarquelast or created by an earlier embarquenew call.
        If veriopen = 0 Then
            MsgBox("Existe un Embarque Abierto, Para crear Uno Nuevo Favor de Cerrar el Anterior", MsgBoxStyle.Information)
            Exit Sub
        End If
        embarques.ListView1.Enabled = True
        embarques.Button1.Visible = True
        embarques.GroupBox2.Visible = True
        embarques.TextBox5.Enabled = False
        embarques.Button7.Enabled = True
        embarques.TextBox5.Text = ""
        embarques.TextBox1.Enabled = True
        embarques.TextBox1.Text = ""
        embarques.TextBox2.Text = Usuario
        Dim Fecha As Date = Date.Now
        ' The date is kept as dd/MM/yyyy text, e.g. day 5 of month 3 gives 05/03/ followed by the
        ' four-digit year; the same string goes to the form and to the Fecha column.
        Dim Fech As String = Fecha.ToString("dd/MM/yyyy")
        embarques.TextBox3.Text = Fech
        ' Sets embid and TextBox4 to the next ID; this must come before the insert and the t_ids
        ' update, which read them.
        makeidembarque()
        If TIPCON = 1 Then
            ''CONEXION DBA
            Dim cmadx As New OleDbCommand
            cmadx.Connection = DBACC
            ' The header starts with an empty Cliente and Verificado '0', the value embarquelast
            ' later treats as open.
            cmadx.CommandText = " INSERT INTO t_emb_detalle ([ID],[Embarco], [Cliente], [Fecha], [Verificado], [Maquina]) Values (?,?,'',?,'0',?)"
            cmadx.Parameters.AddWithValue("?", CStr(embid))
            cmadx.Parameters.AddWithValue("?", Usuario & "")
            cmadx.Parameters.AddWithValue("?", Fech)
            cmadx.Parameters.AddWithValue("?", MAQUINA & "")
            cmadx.ExecuteNonQuery()
            Dim idup As String
            ' The new ID is written back to t_ids so that the next makeidembarque call counts on
            ' from it. Example: Num 41 gives ID 42 here, and Num becomes 42.
            idup = embarques.TextBox4.Text
            ' The command object is reused, so the insert's parameters are cleared before the
            ' update's are bound.
            cmadx.Parameters.Clear()
            cmadx.CommandText = "UPDATE t_ids SET Num = ? where ID = '3'"
            cmadx.Parameters.AddWithValue("?", idup)
            cmadx.ExecuteNonQuery()
            ' Marks the new shipment as open, so a second embarquenew call is refused.
            veriopen = 0
        Else
            ''CONEXION SQL EXPRESS
            Dim cmadx As New SqlCommand
            cmadx.Connection = BDEXP
            ' The same insert with named parameters; SqlClient matches @ID and the others by name,
            ' not by position.
            cmadx.CommandText = " INSERT INTO t_emb_detalle ([ID],[Embarco], [Cliente], [Fecha], [Verificado], [Maquina]) Values (@ID,@Embarco,'',@Fecha,'0',@Maquina)"
            cmadx.Parameters.AddWithValue("@ID", CStr(embid))
            cmadx.Parameters.AddWithValue("@Embarco", Usuario & "")
            cmadx.Parameters.AddWithValue("@Fecha", Fech)
            cmadx.Parameters.AddWithValue("@Maquina", MAQUINA & "")
            cmadx.ExecuteNonQuery()
            Dim idup As String
            idup = embarques.TextBox4.Text
            cmadx.Parameters.Clear()
            cmadx.CommandText = "UPDATE t_ids SET Num = @Num where ID = '3'"
            cmadx.Parameters.AddWithValue("@Num", idup)
            cmadx.ExecuteNonQuery()
            veriopen = 0
        End If


    End Sub
    ''EMBARQUE CLOSE
    Public Sub embarqueclose()
        Dim eidclose, cliente As String
        eidclose = embarques.TextBox4.Text
        cliente = embarques.TextBox5.Text
        ' A client must be chosen before closing; the line check below counts ListView1 items, the
        ' on-screen list filled by embarquelist, not rows in the database.
        If cliente = "" Then
            MsgBox("Favor de Seleccionar al Cliente", MsgBoxStyle.Information)
            Exit Sub
        End If
        If embarques.ListView1.Items.Count = 0 Then
            MsgBox("No se puede realizar un embarque si no se han agregado articulos", MsgBoxStyle.Exclamation)
            Exit Sub
        End If

        If TIPCON = 1 Then
            ''CONEXION DBA
            Dim cmadx As New OleDbCommand
            cmadx.Connection = DBACC
            ' Verificado '1' marks the shipment closed, and Maquina 'Cerrado' detaches it from
            ' this machine, so embarquelast no longer finds it and embreg lists it.
            cmadx.CommandText = "UPDATE t_emb_detalle SET Cliente = ?, Verificado = '1', Maquina = 'Cerrado' where ID = ?"
            cmadx.Parameters.AddWithValue("?", cliente)
            cmadx.Parameters.AddWithValue("?", eidclose)
            cmadx.ExecuteNonQuery()
        Else
            ''CONEXION SQL EXPRESS
            Dim cmadx As New SqlCommand
            cmadx.Connection = BDEXP
            cmadx.CommandText = "UPDATE t_emb_detalle SET Cliente = @Cliente, Verificado = '1', Maquina = 'Cerrado' where ID = @ID"
            cmadx.Parameters.AddWithValue("@Cliente", cliente)
            cmadx.Parameters.AddWithValue("@ID", eidclose)
            cmadx.ExecuteNonQuery()
        End If

        ' Runs while TextBox4 still holds the ID; embarquelast below clears TextBox4 when no open
        ' shipment remains, so this order is required.
        transfemb()
        MsgBox("Embarque Guardado con Exito", MsgBoxStyle.Information)
        ' If no other open row remains for this machine, the boxes are reset and TextBox4 emptied,
        ' so the following embarquelist shows an empty list.
        embarquelast()
        embarquelist()
    End Sub
    ''TRANFER TEMP TO MAIN
    Public Sub transfemb()
        Dim idemb As String
        ' ID of the shipment being closed, read from TextBox4; callers must run this before
        ' anything clears that box.
        idemb = embarques.TextBox4.Text
        Dim embars As New DataTable
        If TIPCON = 1 Then
            ''CONEXION DBA
            ''TRANFERIR DATOS TEMPORALES A PRINCIPAL
            Dim cmadx As New OleDbCommand
            cmadx.Connection = DBACC
            Dim adaptador As New OleDbDataAdapter
            ' c_embredimir supplies, for each line, the code, the shipped quantity and the
            ' Cantidad column used as the current stock.
            cmadx.CommandText = "SELECT * from c_embredimir where ID = ? ORDER BY ID DESC"
            cmadx.Parameters.AddWithValue("?", idemb)
            cmadx.Connection = DBACC
            adaptador = New OleDbDataAdapter(cmadx)
            adaptador.Fill(embars)
            ''CREAR CICLO DE LECTURA DE LA TABLA TEMPORAL PARA DESCONTAR LAS CANTIDADES EMBARCADAS EN EL INVENTARIO
            Dim code As String
            Dim delcant, cantcoun, actuacan As Integer
            Dim mostrar As DataRow
            For Each mostrar In embars.Rows
                code = mostrar("Codigo").ToString
                delcant = mostrar("Cantidad_Embarcada").ToString
                cantcoun = mostrar("Cantidad").ToString
                ' The new stock is stock minus shipped, e.g. Cantidad 10 and Cantidad_Embarcada 3
                ' give 7, which overwrites t_productos.Cantidad; a result below zero is written as
                ' it is. A null or non-numeric cell makes the implicit conversion throw, stopping
                ' the loop with earlier products already updated.
                actuacan = cantcoun - delcant
                ' Parameters are cleared on each pass because one command object serves the
                ' select, every update and the statements that follow.
                cmadx.Parameters.Clear()
                cmadx.CommandText = "UPDATE t_productos SET Cantidad = ? where Codigo = ?"
                cmadx.Parameters.AddWithValue("?", CStr(actuacan))
                cmadx.Parameters.AddWithValue("?", code)
                cmadx.ExecuteNonQuery()
            Next mostrar
            ''VACIAR LA TABLA TEMPORAL DE EMBARQUE
            cmadx.Parameters.Clear()
            ' The lines are copied into t_embarques before the delete below, so they survive their
            ' removal from the temporary table; the stock loop has already run.
            cmadx.CommandText = "INSERT INTO t_embarques(ID, Codigo, Cantidad_Embarcada) SELECT ID, Codigo, Cantidad_Embarcada FROM t_embarquesTEMP  where ID = ?"
            cmadx.Parameters.AddWithValue("?", idemb)
            cmadx.ExecuteNonQuery()
            cmadx.Parameters.Clear()
            cmadx.CommandText = "DELETE FROM t_embarquesTEMP where ID = ?"
            cmadx.Parameters.AddWithValue("?", idemb)
            cmadx.ExecuteNonQuery()
        Else
            ''CONEXION SQL EXPRESS
            ''TRANFERIR DATOS TEMPORALES A PRINCIPAL
            Dim cmadx As New SqlCommand
            cmadx.Connection = BDEXP
            Dim adaptador As New SqlDataAdapter
            cmadx.CommandText = "SELECT * from c_embredimir where ID = @ID ORDER BY ID DESC"
            cmadx.Parameters.AddWithValue("@ID", idemb)
            cmadx.Connection = BDEXP
            adaptador = New SqlDataAdapter(cmadx)
            adaptador.Fill(embars)
            ''CREAR CICLO DE LECTURA DE LA TABLA TEMPORAL PARA DESCONTAR LAS CANTIDADES EMBARCADAS EN EL INVENTARIO
            Dim code As String
            Dim delcant, cantcoun, actuacan As Integer
            Dim mostrar As DataRow
            For Each mostrar In embars.Rows
                code = mostrar("Codigo").ToString
                delcant = mostrar("Cantidad_Embarcada").ToString
                cantcoun = mostrar("Cantidad").ToString
                ' The same arithmetic as the OleDb loop: e.g. stock 8 with 8 shipped writes 0.
                actuacan = cantcoun - delcant
                cmadx.Parameters.Clear()
                cmadx.CommandText = "UPDATE t_productos SET Cantidad = @Cantidad where Codigo = @Codigo"
                cmadx.Parameters.AddWithValue("@Cantidad", CStr(actuacan))
                cmadx.Parameters.AddWithValue("@Codigo", code)
                cmadx.ExecuteNonQuery()
            Next mostrar
            ''VACIAR LA TABLA TEMPORAL DE EMBARQUE
            cmadx.Parameters.Clear()
            cmadx.CommandText = "INSERT INTO t_embarques(ID, Codigo, Cantidad_Embarcada) SELECT ID, Codigo, Cantidad_Embarcada FROM t_embarquesTEMP  where ID = @ID"
            cmadx.Parameters.AddWithValue("@ID", idemb)
            cmadx.ExecuteNonQuery()
            cmadx.Parameters.Clear()
            cmadx.CommandText = "DELETE FROM t_embarquesTEMP where ID = @ID"
            cmadx.Parameters.AddWithValue("@ID", idemb)
            cmadx.ExecuteNonQuery()
        End If

    End Sub
    ''IDS EMBARQUE
    Public Sub makeidembarque()
        Dim dateid As New DataTable
        Dim con As Integer
        If TIPCON = 1 Then
            ''CONEXION DBA
            Dim cmadx As New OleDbCommand
            Dim adaptador As New OleDbDataAdapter
            ' Reads the t_ids row whose ID is '3'; its Num holds the last shipment ID handed out.
            cmadx.CommandText = "SELECT * FROM t_ids Where ID='3'"
            cmadx.Connection = DBACC
            adaptador = New OleDbDataAdapter(cmadx)
            adaptador.Fill(dateid)
        Else
            ''CONEXION SQL EXPRESS
            Dim cmadx As New SqlCommand
            Dim adaptador As New SqlDataAdapter
            cmadx.CommandText = "SELECT * FROM t_ids Where ID='3'"
            cmadx.Connection = BDEXP
            adaptador = New SqlDataAdapter(cmadx)
            adaptador.Fill(dateid)
        End If
        ' Rows(0) requires that row to exist, and an empty result throws IndexOutOfRangeException.
        ' Num is converted from text to Integer implicitly; e.g. Num 41 yields 42.
        con = dateid.Rows(0).Item("Num").ToString
        con = con + 1
        embid = con
        ' TextBox4 gets the new ID as text; embarquenew reads it back to update t_ids.
        embarques.TextBox4.Text = embid
    End Sub
    ''ADD ARTICLE
    Public Sub addlist()
        Dim canti As Integer
        Dim codart, idemb As String
        codart = embarques.TextBox1.Text
        idemb = embarques.TextBox4.Text
        ' Each scan adds exactly one unit.
        canti = 1
        ' Single quotes in the code are turned into '-' before lookup, so a code containing a
        ' quote is searched in its altered form.
        codart = codart.Replace("'", "-")
        Dim datemb As New DataTable
        If TIPCON = 1 Then
            ''CONEXION DBA
            Dim cmadx As New OleDbCommand
            Dim adaptador As New OleDbDataAdapter
            ' Looks first for this code on this shipment: a hit means increment, and a miss means
            ' check the catalogue and insert.
            cmadx.CommandText = "SELECT * from t_embarquesTEMP where Codigo= ? and ID = ?"
            cmadx.Parameters.AddWithValue("?", codart)
            cmadx.Parameters.AddWithValue("?", idemb)
            cmadx.Connection = DBACC
            adaptador = New OleDbDataAdapter(cmadx)
            adaptador.Fill(datemb)
            If (datemb.Rows.Count = 0) Then
                cmadx.Parameters.Clear()
                cmadx.CommandText = "SELECT * from t_productos where Codigo= ?"
                cmadx.Parameters.AddWithValue("?", codart)
                adaptador = New OleDbDataAdapter(cmadx)
                ' The product query fills the same DataTable; this works only because the first
                ' query returned no rows, so any row now present comes from t_productos.
                adaptador.Fill(datemb)
                If (datemb.Rows.Count = 0) Then
                    MsgBox("El Producto no Existe en la Base de Datos", MsgBoxStyle.Critical)
                    ' Unknown product: exits before TextBox1 is cleared and the list refreshed, so
                    ' the scanned text stays in the box.
                    Exit Sub
                Else
                    cmadx.Parameters.Clear()
                    cmadx.CommandText = " INSERT INTO t_embarquesTEMP ([ID],[Codigo], [Cantidad_Embarcada] ) Values (?,?,?)"
                    cmadx.Parameters.AddWithValue("?", idemb)
                    cmadx.Parameters.AddWithValue("?", codart)
                    cmadx.Parameters.AddWithValue("?", CStr(canti))
                    cmadx.ExecuteNonQuery()
                End If
            Else
                Dim cantup As Integer
                ' Existing line: its stored quantity plus one, e.g. 4 becomes 5, is written back;
                ' an empty cell makes the implicit conversion throw.
                cantup = datemb.Rows(0).Item("Cantidad_Embarcada").ToString
                cantup = cantup + 1
                cmadx.Parameters.Clear()
                cmadx.CommandText = "UPDATE t_embarquesTEMP SET Cantidad_Embarcada = ? where Codigo = ? and ID = ?"
                cmadx.Parameters.AddWithValue("?", CStr(cantup))
                cmadx.Parameters.AddWithValue("?", codart)
                cmadx.Parameters.AddWithValue("?", idemb)
                cmadx.ExecuteNonQuery()
            End If
        Else
            ''CONEXION SQL EXPRESS
            Dim cmadx As New SqlCommand
            Dim adaptador As New SqlDataAdapter
            cmadx.CommandText = "SELECT * from t_embarquesTEMP where Codigo= @Codigo and ID = @ID"
            cmadx.Parameters.AddWithValue("@Codigo", codart)
            cmadx.Parameters.AddWithValue("@ID", idemb)
            cmadx.Connection = BDEXP
            adaptador = New SqlDataAdapter(cmadx)
            adaptador.Fill(datemb)
            If (datemb.Rows.Count = 0) Then
                cmadx.Parameters.Clear()
                cmadx.CommandText = "SELECT * from t_productos where Codigo= @Codigo"
                cmadx.Parameters.AddWithValue("@Codigo", codart)
                adaptador = New SqlDataAdapter(cmadx)
                adaptador.Fill(datemb)
                If (datemb.Rows.Count = 0) Then
                    MsgBox("El Producto no Existe en la Base de Datos", MsgBoxStyle.Critical)
                    Exit Sub
                Else
                    cmadx.Parameters.Clear()
                    cmadx.CommandText = " INSERT INTO t_embarquesTEMP ([ID],[Codigo], [Cantidad_Embarcada] ) Values (@ID,@Codigo,@Cantidad_Embarcada)"
                    cmadx.Parameters.AddWithValue("@ID", idemb)
                    cmadx.Parameters.AddWithValue("@Codigo", codart)
                    cmadx.Parameters.AddWithValue("@Cantidad_Embarcada", CStr(canti))
                    cmadx.ExecuteNonQuery()
                End If
            Else
                Dim cantup As Integer
                cantup = datemb.Rows(0).Item("Cantidad_Embarcada").ToString
                cantup = cantup + 1
                cmadx.Parameters.Clear()
                cmadx.CommandText = "UPDATE t_embarquesTEMP SET Cantidad_Embarcada = @Cantidad_Embarcada where Codigo = @Codigo and ID = @ID"
                cmadx.Parameters.AddWithValue("@Cantidad_Embarcada", CStr(cantup))
                cmadx.Parameters.AddWithValue("@Codigo", codart)
                cmadx.Parameters.AddWithValue("@ID", idemb)
                cmadx.ExecuteNonQuery()
            End If
        End If

        ' Clearing the box readies it for the next scan, and embarquelist redraws the changed
        ' quantities.
        embarques.TextBox1.Text = ""
        embarquelist()
    End Sub

    ''DEL ITEM FOR EMBARQUE
    Public Sub delitememb()
        Dim codigo As String
        Dim msg As Integer
        Dim idemb As String
        Try
            ' FocusedItem is Nothing when no row has focus; the exception that follows is caught
            ' and turned into a prompt. SubItems(0) is the Codigo column built by embarquelist.
            codigo = embarques.ListView1.Items(embarques.ListView1.FocusedItem.Index).SubItems(0).Text
        Catch ex As Exception
            MsgBox("Selecciona Un Registro Primero", MsgBoxStyle.Information)
            Exit Sub
        End Try
        ' Any reply but OK leaves the line in place.
        msg = MsgBox("Estas Seguro de Eliminar este Articulo del Embarque?", MsgBoxStyle.OkCancel)
        If msg = MsgBoxResult.Ok Then
            ''conseguir idemb textboxvalue
            idemb = embarques.TextBox4.Text
            If TIPCON = 1 Then
                ''codigo para eliminar el articulo
                Dim cmadx As New OleDbCommand
                cmadx.Connection = DBACC
                ' Removes only this code's line on this shipment; the header row is left
                ' untouched.
                cmadx.CommandText = "DELETE FROM t_embarquesTEMP where Codigo = ? and ID = ?"
                cmadx.Parameters.AddWithValue("?", codigo)
                cmadx.Parameters.AddWithValue("?", idemb)
                cmadx.ExecuteNonQuery()

            Else
                ''codigo para eliminar el articulo
                Dim cmadx As New SqlCommand
                cmadx.Connection = BDEXP
                cmadx.CommandText = "DELETE FROM t_embarquesTEMP where Codigo = @Codigo and ID = @ID"
                cmadx.Parameters.AddWithValue("@Codigo", codigo)
                cmadx.Parameters.AddWithValue("@ID", idemb)
                cmadx.ExecuteNonQuery()

            End If
            MsgBox("Registro Eliminado Correctamente", MsgBoxStyle.OkOnly)
            embarquelist()
        End If
    End Sub
    ''MODIFY QUANTITY
    Public Sub modicantemb()
        Dim idco, canti, idemb As String
        Try
            ' The same focused-row lookup as in delitememb; the code picks which line of this
            ' shipment to change.
            idco = embarques.ListView1.Items(embarques.ListView1.FocusedItem.Index).SubItems(0).Text
        Catch ex As Exception
            MsgBox("Selecciona Un Registro Primero", MsgBoxStyle.Information)
            Exit Sub
        End Try
        ' InputBox returns an empty string on Cancel as well as on blank input, so both leave
        ' without a message.
        canti = InputBox("Escribe la cantidad...")
        If canti = "" Then
            Exit Sub
        Else
            ' Only a whole quantity of zero or more is taken, as stock is kept in whole units.
            ' Zero keeps the line with quantity 0.
            Dim n As Integer
            ' For example, "5" passes, while "-2", "2.5" or "abc" fail and reach the message
            ' below.
            If Integer.TryParse(canti, n) AndAlso n >= 0 Then
                idemb = embarques.TextBox4.Text
                ''CAMBIO CODIGO
                If TIPCON = 1 Then
                    Dim cmadx As New OleDbCommand
                    cmadx.Connection = DBACC
                    cmadx.CommandText = "UPDATE t_embarquesTEMP SET Cantidad_Embarcada = ? where Codigo = ? and ID = ?"
                    ' The typed text canti is bound, not the parsed n, so the stored value is the
                    ' text as entered.
                    cmadx.Parameters.AddWithValue("?", canti)
                    cmadx.Parameters.AddWithValue("?", idco)
                    cmadx.Parameters.AddWithValue("?", idemb)
                    cmadx.ExecuteNonQuery()

                Else
                    ''CONEXION SQL EXPRESS
                    Dim cmadx As New SqlCommand
                    cmadx.Connection = BDEXP
                    cmadx.CommandText = "UPDATE t_embarquesTEMP SET Cantidad_Embarcada = @Cantidad_Embarcada where Codigo = @Codigo and ID = @ID"
                    cmadx.Parameters.AddWithValue("@Cantidad_Embarcada", canti)
                    cmadx.Parameters.AddWithValue("@Codigo", idco)
                    cmadx.Parameters.AddWithValue("@ID", idemb)
                    cmadx.ExecuteNonQuery()
                End If
                ''CAMBIO CODIGO
                MsgBox("Registro Modificado Correctamente", MsgBoxStyle.OkOnly)
                embarquelist()

            Else
                MsgBox("Solo Se Admiten Valores Numericos", MsgBoxStyle.Exclamation)
                Exit Sub

            End If
        End If
    End Sub
    ''CANCEL EMBARQUE
    Public Sub cancelemb()
        Dim eid As String
        Dim msgeid As Integer
        ' GroupBox2 is visible only while an open shipment is loaded (embarquelast and embarquenew
        ' set it), so it serves as the open check here.
        If embarques.GroupBox2.Visible = False Then
            MsgBox("No se puede eliminar un embarque cerrado", MsgBoxStyle.Information)
            Exit Sub
        End If
        eid = embarques.TextBox4.Text
        msgeid = MsgBox("Estas Seguro de Cancelar este Embarque?", MsgBoxStyle.OkCancel)
        If msgeid = MsgBoxResult.Ok Then
            If TIPCON = 1 Then
                ''codigo para eliminar el embarque
                Dim cmadx As New OleDbCommand
                cmadx.Connection = DBACC
                ' The header is deleted first, then its lines in t_embarquesTEMP; stock is not
                ' touched, since transfemb never ran for this shipment.
                cmadx.CommandText = "DELETE FROM t_emb_detalle where ID = ?"
                cmadx.Parameters.AddWithValue("?", eid)
                cmadx.ExecuteNonQuery()
                ''codigo para eliminar los registros de la temporal
                cmadx.Parameters.Clear()
                cmadx.CommandText = "DELETE FROM t_embarquesTEMP where ID = ?"
                cmadx.Parameters.AddWithValue("?", eid)
                cmadx.ExecuteNonQuery()
            Else
                ''CONEXION SQL EXPRESS

                ''codigo para eliminar el embarque
                Dim cmadx As New SqlCommand
                cmadx.Connection = BDEXP
                cmadx.CommandText = "DELETE FROM t_emb_detalle where ID = @ID"
                cmadx.Parameters.AddWithValue("@ID", eid)
                cmadx.ExecuteNonQuery()
                ''codigo para eliminar los registros de la temporal
                cmadx.Parameters.Clear()
                cmadx.CommandText = "DELETE FROM t_embarquesTEMP where ID = @ID"
                cmadx.Parameters.AddWithValue("@ID", eid)
                cmadx.ExecuteNonQuery()

            End If
            MsgBox("Embarque N° " & eid & ", " & "Cancelado Correctamente", MsgBoxStyle.Information)
            ' With the header gone, embarquelast either loads the machine's next open row or
            ' resets the form, and embarquelist redraws from TextBox4.
            embarquelast()
            embarquelist()
        End If
    End Sub
    ''LIST CLIENTE EMBARQUE
    Public Sub busclientemb()
        Dim datex As New DataTable
        If TIPCON = 1 Then
            ''CONEXION DBA
            Dim cmadx As New OleDbCommand
            Dim adaptador As New OleDbDataAdapter
            ' Every client is loaded, with no filter, and shown as number and name.
            cmadx.CommandText = "SELECT * from t_clientes"
            cmadx.Connection = DBACC
            adaptador = New OleDbDataAdapter(cmadx)
            adaptador.Fill(datex)
        Else
            ''CONEXION SQL EXPRESS
            Dim cmadx As New SqlCommand
            Dim adaptador As New SqlDataAdapter
            cmadx.CommandText = "SELECT * from t_clientes"
            cmadx.Connection = BDEXP
            adaptador = New SqlDataAdapter(cmadx)
            adaptador.Fill(datex)
        End If

        embarques.ListView2.Clear()
        Dim colu1 As ColumnHeader = New ColumnHeader
        Dim colu2 As ColumnHeader = New ColumnHeader
        colu1.Text = "N° Cliente"
        colu1.Width = 120
        colu2.Text = "Nombre del Cliente"
        colu2.Width = 500
        embarques.ListView2.Columns.Clear()
        embarques.ListView2.Columns.Add(colu1)
        embarques.ListView2.Columns.Add(colu2)
        embarques.ListView2.View = View.Details
        Dim mostrar As DataRow
        For Each mostrar In datex.Rows
            embarques.ListView2.Items.Add(New ListViewItem(New String() {mostrar("N_Cliente").ToString, mostrar("Nombre").ToString}))
        Next mostrar
    End Sub
    ''BUS CLIENTES COINCIDENCIAS
    Public Sub busclientefiltro()
        Dim datex As New DataTable
        Dim clienbus As String
        clienbus = embarques.TextBox6.Text
        ' Quotes become '-' as in addlist.
        clienbus = clienbus.Replace("'", "-")
        If TIPCON = 1 Then
            ''CONEXION DBA
            Dim cmadx As New OleDbCommand
            Dim adaptador As New OleDbDataAdapter
            ' RadioButton1 chooses a starts-with match, e.g. "ana" becomes "ana%"; otherwise the
            ' match is anywhere in the name, "%ana%". An empty box gives "%" or "%%", which
            ' matches every non-null name.
            If embarques.RadioButton1.Checked Then
                cmadx.CommandText = "SELECT * from t_clientes where Nombre Like ?"
                cmadx.Parameters.AddWithValue("?", clienbus & "%")
            Else
                cmadx.CommandText = "SELECT * from t_clientes where Nombre Like ?"
                cmadx.Parameters.AddWithValue("?", "%" & clienbus & "%")
            End If

            cmadx.Connection = DBACC
            adaptador = New OleDbDataAdapter(cmadx)
            adaptador.Fill(datex)
        Else
            ''CONEXION SQL EXPRESS
            Dim cmadx As New SqlCommand
            Dim adaptador As New SqlDataAdapter
            If embarques.RadioButton1.Checked Then
                cmadx.CommandText = "SELECT * from t_clientes where Nombre Like @Nombre"
                cmadx.Parameters.AddWithValue("@Nombre", clienbus & "%")
            Else
                cmadx.CommandText = "SELECT * from t_clientes where Nombre Like @Nombre"
                cmadx.Parameters.AddWithValue("@Nombre", "%" & clienbus & "%")
            End If
            cmadx.Connection = BDEXP
            adaptador = New SqlDataAdapter(cmadx)
            adaptador.Fill(datex)
        End If
        embarques.ListView2.Clear()
        Dim colu1 As ColumnHeader = New ColumnHeader
        Dim colu2 As ColumnHeader = New ColumnHeader
        colu1.Text = "N° Cliente"
        colu1.Width = 120
        colu2.Text = "Nombre del Cliente"
        colu2.Width = 500
        embarques.ListView2.Columns.Clear()
        embarques.ListView2.Columns.Add(colu1)
        embarques.ListView2.Columns.Add(colu2)
        embarques.ListView2.View = View.Details
        Dim mostrar As DataRow
        For Each mostrar In datex.Rows
            embarques.ListView2.Items.Add(New ListViewItem(New String() {mostrar("N_Cliente").ToString, mostrar("Nombre").ToString}))
        Next mostrar
    End Sub
    ''SET CLIENTE EMBARQUE
    Public Sub setclienteemb()
        Dim idemb, nombrecl As String
        idemb = embarques.TextBox4.Text
        ' A row in ListView2 must have focus; this lookup has no Try, so with none focused it
        ' throws. SubItems(1) is the name column, so Cliente stores the name rather than the
        ' client number.
        nombrecl = embarques.ListView2.Items(embarques.ListView2.FocusedItem.Index).SubItems(1).Text
        embarques.TextBox5.Text = nombrecl
        If TIPCON = 1 Then
            '' CONEXION DBA
            Dim cmadx As New OleDbCommand
            cmadx.Connection = DBACC
            ' The client is saved on the header right away; embarqueclose writes it again from
            ' TextBox5 when closing.
            cmadx.CommandText = "UPDATE t_emb_detalle SET Cliente = ? where ID = ?"
            cmadx.Parameters.AddWithValue("?", nombrecl)
            cmadx.Parameters.AddWithValue("?", idemb)
            cmadx.ExecuteNonQuery()
        Else
            ''CONEXION SQL EXPRESS
            Dim cmadx As New SqlCommand
            cmadx.Connection = BDEXP
            cmadx.CommandText = "UPDATE t_emb_detalle SET Cliente = @Cliente where ID = @ID"
            cmadx.Parameters.AddWithValue("@Cliente", nombrecl)
            cmadx.Parameters.AddWithValue("@ID", idemb)
            cmadx.ExecuteNonQuery()
        End If
        ' GroupBox1 is hidden once a client is chosen.
        embarques.GroupBox1.Visible = False

    End Sub
    ''*********************************************************************************************
    ''VISTA REGISTRO DE EMBARQUES
    Public Sub embreg()
        Dim datereg As New DataTable
        If TIPCON = 1 Then
            ''CONEXION DBA
            Dim cmadx As New OleDbCommand
            Dim adaptador As New OleDbDataAdapter
            ' Verificado '1' limits the list to closed shipments, and CheckBox1 further keeps only
            ' rows whose Maquina is 'TERMINAL'. embarqueclose sets Maquina to 'Cerrado', so
            ' shipments closed through this module are absent while the box is ticked.
            If registros.CheckBox1.Checked Then
                cmadx.CommandText = "SELECT * from t_emb_detalle where Verificado = '1' and Maquina = 'TERMINAL'ORDER BY ID DESC"
            Else
                cmadx.CommandText = "SELECT * from t_emb_detalle where Verificado = '1'ORDER BY ID DESC"
            End If

            cmadx.Connection = DBACC
            adaptador = New OleDbDataAdapter(cmadx)
            adaptador.Fill(datereg)
        Else
            ''CONEXION SQL EXPRESS
            Dim cmadx As New SqlCommand
            Dim adaptador As New SqlDataAdapter
            If registros.CheckBox1.Checked Then
                cmadx.CommandText = "SELECT * from t_emb_detalle where Verificado = '1' and Maquina = 'TERMINAL'ORDER BY ID DESC"
            Else
                cmadx.CommandText = "SELECT * from t_emb_detalle where Verificado = '1'ORDER BY ID DESC"
            End If
            cmadx.Connection = BDEXP
            adaptador = New SqlDataAdapter(cmadx)
            adaptador.Fill(datereg)
        End If

        registros.ListView1.Clear()
        Dim col1 As ColumnHeader = New ColumnHeader
        Dim col2 As ColumnHeader = New ColumnHeader
        Dim col3 As ColumnHeader = New ColumnHeader
        Dim col4 As ColumnHeader = New ColumnHeader
        ' The column order ID, Embarco, Cliente, Fecha is what detalleembsel's SubItems indexes
        ' rely on.
        col1.Text = "ID"
        col1.Width = 110
        col2.Text = "Embarco"
        col2.Width = 110
        col3.Text = "Cliente"
        col3.Width = 300
        col4.Text = "Fecha"
        col4.Width = 200
        registros.ListView1.Columns.Clear()
        registros.ListView1.Columns.Add(col1)
        registros.ListView1.Columns.Add(col2)
        registros.ListView1.Columns.Add(col3)
        registros.ListView1.Columns.Add(col4)
        registros.ListView1.View = View.Details
        Dim mostrar As DataRow
        For Each mostrar In datereg.Rows
            registros.ListView1.Items.Add(New ListViewItem(New String() {mostrar("ID").ToString, mostrar("Embarco").ToString, mostrar("Cliente").ToString, mostrar("Fecha").ToString}))
        Next mostrar

    End Sub
    ''DETALLE EMBARQUE SELECCIONADO
    Public Sub detalleembsel()
        Dim idsel, clientse, embarc, fecha As String
        Try
            ' Any failure, such as no focused row, exits silently and leaves the boxes with their
            ' previous values.
            idsel = registros.ListView1.Items(registros.ListView1.FocusedItem.Index).SubItems(0).Text
            ' Cliente is SubItems(2) and Embarco is SubItems(1), following embreg's column order.
            clientse = registros.ListView1.Items(registros.ListView1.FocusedItem.Index).SubItems(2).Text
            embarc = registros.ListView1.Items(registros.ListView1.FocusedItem.Index).SubItems(1).Text
            fecha = registros.ListView1.Items(registros.ListView1.FocusedItem.Index).SubItems(3).Text
            registros.TextBox1.Text = idsel
            registros.TextBox2.Text = embarc
            registros.TextBox3.Text = clientse
            registros.TextBox4.Text = fecha
        Catch ex As Exception
            Exit Sub
        End Try
    End Sub
    ''VER DETALLE EMBARQUE
    Public Sub verdetalleemb()
        Dim idemb As String
        idemb = registros.TextBox1.Text
        ' TextBox1 is filled by detalleembsel; empty means no shipment has been picked yet.
        If idemb = "" Then
            MsgBox("Selecciona Un registro Primero", MsgBoxStyle.Information)
            Exit Sub
        End If

        registros.GroupBox3.Text = "Embarque Nº " & idemb
        registros.GroupBox3.Visible = True
        Dim embdetai As New DataTable
        If TIPCON = 1 Then
            ''CONEXION DBA
            Dim cmadx As New OleDbCommand
            Dim adaptador As New OleDbDataAdapter
            ' c_embdetail returns the shipment's lines with their descriptions; each row becomes
            ' ID, code, shipped quantity and description.
            cmadx.CommandText = "SELECT * from c_embdetail where ID = ?"
            cmadx.Parameters.AddWithValue("?", idemb)
            cmadx.Connection = DBACC
            adaptador = New OleDbDataAdapter(cmadx)
            adaptador.Fill(embdetai)
        Else
            ''CONEXION SQL EXPRESS
            Dim cmadx As New SqlCommand
            Dim adaptador As New SqlDataAdapter
            cmadx.CommandText = "SELECT * from c_embdetail where ID = @ID"
            cmadx.Parameters.AddWithValue("@ID", idemb)
            cmadx.Connection = BDEXP
            adaptador = New SqlDataAdapter(cmadx)
            adaptador.Fill(embdetai)
        End If

        registros.ListView3.Clear()
        Dim col1 As ColumnHeader = New ColumnHeader
        Dim col2 As ColumnHeader = New ColumnHeader
        Dim col3 As ColumnHeader = New ColumnHeader
        Dim col4 As ColumnHeader = New ColumnHeader
        col1.Text = "ID"
        col1.Width = 50
        col2.Text = "Codigo"
        col2.Width = 110
        col3.Text = "Cantidad Embarcada"
        col3.Width = 120
        col4.Text = "Descripcion"
        col4.Width = 440
        registros.ListView3.Columns.Clear()
        registros.ListView3.Columns.Add(col1)
        registros.ListView3.Columns.Add(col2)
        registros.ListView3.Columns.Add(col3)
        registros.ListView3.Columns.Add(col4)
        registros.ListView3.View = View.Details
        Dim mostrar As DataRow
        For Each mostrar In embdetai.Rows
            registros.ListView3.Items.Add(New ListViewItem(New String() {mostrar("ID").ToString, mostrar("Codigo").ToString, mostrar("Cantidad_Embarcada").ToString, mostrar("Descripcion").ToString}))

        Next mostrar
    End Sub
    ''EMBARCO RECIBIDO DE USUARIOS
    Public Sub embrecusers()
        Dim userd As New DataTable
        If TIPCON = 1 Then
            ''CONEXION DBA
            Dim userq As New OleDbCommand
            Dim adaptador As New OleDbDataAdapter
            userq.CommandText = "SELECT * from t_user"
            userq.Connection = DBACC
            adaptador = New OleDbDataAdapter(userq)
            adaptador.Fill(userd)
        Else
            ''SQL EXPRESS
            Dim userq As New SqlCommand
            Dim adaptador As New SqlDataAdapter
            userq.CommandText = "SELECT * from t_user"
            userq.Connection = BDEXP
            adaptador = New SqlDataAdapter(userq)
            adaptador.Fill(userd)
        End If

        ' With no users, the combos are left as they were, not cleared.
        If userd.Rows.Count = 0 Then
            Exit Sub
        Else
            Dim user As String
            registros.ComboBox1.Items.Clear()
            registros.ComboBox2.Items.Clear()
            Dim mostrar As DataRow
            ' Each user name goes into both ComboBox1 and ComboBox2, so both offer the same list.
            For Each mostrar In userd.Rows
                user = mostrar("Usuario").ToString
                registros.ComboBox1.Items.Add(user)
                registros.ComboBox2.Items.Add(user)
            Next mostrar
        End If

    End Sub

End Module
