''' <summary>
''' Fills the shipment and receipt lists on the registros form from the t_emb_detalle and
''' t_rec_detalle tables, and turns what those lists and other forms show into printed reports. Each
''' query method picks its provider from TIPCON: 1 runs an OleDb command on DBACC with positional ?
''' placeholders, and any other value runs a SqlClient command on BDEXP with named parameters.
''' Either way, the method then rebuilds the target ListView with four fixed columns. The report
''' methods run no queries; they copy the rows already on screen into a DataSet shaped by
''' DATAREPORTS.xsd and hand it, with a .mrt template from Reportes\REPMOD, to the shared
''' Mainmenu.StiReport2. So reporteemb and reporterec print only what a list method last put into
''' ListView1 or ListView2, and the methods share state only through form controls, the connection
''' settings and that report object.
''' </summary>
Module MODreportes
    ''' <summary>
    ''' Lists shipment rows whose Fecha lies strictly between TextBox9 and TextBox10, narrowed to
    ''' the ComboBox1 user when CheckBox3 is ticked. The bounds are exclusive, so a row dated
    ''' exactly on either bound is left out. Both dates go to the database as the raw text of the
    ''' boxes, with no parsing here.
    ''' </summary>
    Sub embarquerep()
        Dim localtable As New DataTable
        Dim STRUSUAR As String = registros.ComboBox1.Text
        Dim STRFEC1 As String = registros.TextBox9.Text
        Dim STRFEC2 As String = registros.TextBox10.Text
        ' TIPCON 1 selects the OleDb path on DBACC and any other value selects the SqlClient path
        ' on BDEXP; both build the same filter and fill localtable the same way.
        If TIPCON = 1 Then
            Dim cmd As New System.Data.OleDb.OleDbCommand
            Dim da As New System.Data.OleDb.OleDbDataAdapter
            If registros.CheckBox3.Checked = True Then
                ' When filtering by user, an empty combo text stops the method before any query
                ' runs, so ListView1 keeps whatever it showed before.
                If STRUSUAR = "" Then
                    MsgBox("Favor de seleccionar el usuario", MsgBoxStyle.Information)
                    Exit Sub
                Else
                    cmd.CommandText = "SELECT * from t_emb_detalle where Embarco = ? AND Fecha > ? AND Fecha < ?"
                    ' OleDb binds ? placeholders by position, not by name, so these AddWithValue
                    ' calls must stay in the same order as the placeholders in the text.
                    cmd.Parameters.AddWithValue("@Embarco", STRUSUAR)
                    cmd.Parameters.AddWithValue("@Fecha1", STRFEC1)
                    cmd.Parameters.AddWithValue("@Fecha2", STRFEC2)
                End If
            Else
                cmd.CommandText = "SELECT * from t_emb_detalle where Fecha > ? AND Fecha < ?"
                cmd.Parameters.AddWithValue("@Fecha1", STRFEC1)
                cmd.Parameters.AddWithValue("@Fecha2", STRFEC2)
            End If
            ' The connection is not opened here; DataAdapter.Fill opens a closed connection for
            ' the call and closes it again, and leaves an already open one open.
            cmd.Connection = DBACC
            da = New System.Data.OleDb.OleDbDataAdapter(cmd)
            da.Fill(localtable)
        Else
            Dim cmd As New SqlClient.SqlCommand
            Dim da As New SqlClient.SqlDataAdapter
            If registros.CheckBox3.Checked = True Then
                If STRUSUAR = "" Then
                    MsgBox("Favor de seleccionar el usuario", MsgBoxStyle.Information)
                    Exit Sub
                Else
                    ' SqlClient matches parameters by name, so these @ names must equal the ones
                    ' in the text, while their order does not matter.
                    cmd.CommandText = "SELECT * from t_emb_detalle where Embarco = @Embarco AND Fecha > @Fecha1 AND Fecha < @Fecha2"
                    cmd.Parameters.AddWithValue("@Embarco", STRUSUAR)
                    cmd.Parameters.AddWithValue("@Fecha1", STRFEC1)
                    cmd.Parameters.AddWithValue("@Fecha2", STRFEC2)
                End If
            Else
                cmd.CommandText = "SELECT * from t_emb_detalle where Fecha > @Fecha1 AND Fecha < @Fecha2"
                cmd.Parameters.AddWithValue("@Fecha1", STRFEC1)
                cmd.Parameters.AddWithValue("@Fecha2", STRFEC2)
            End If
            cmd.Connection = BDEXP
            da = New SqlClient.SqlDataAdapter(cmd)
            da.Fill(localtable)
        End If
        ' ListView.Clear drops both items and columns, so the headers are rebuilt on every call,
        ' and the list ends with these four columns even when the query returns no rows.
        registros.ListView1.Clear()
        Dim header1 As System.Windows.Forms.ColumnHeader = New System.Windows.Forms.ColumnHeader
        Dim header2 As System.Windows.Forms.ColumnHeader = New System.Windows.Forms.ColumnHeader
        Dim header3 As System.Windows.Forms.ColumnHeader = New System.Windows.Forms.ColumnHeader
        Dim header4 As System.Windows.Forms.ColumnHeader = New System.Windows.Forms.ColumnHeader
        header1.Text = "ID"
        header1.Width = 110
        header2.Text = "Embarco"
        header2.Width = 110
        header3.Text = "Cliente"
        header3.Width = 300
        header4.Text = "Fecha"
        header4.Width = 200
        registros.ListView1.Columns.Clear()
        registros.ListView1.Columns.Add(header1)
        registros.ListView1.Columns.Add(header2)
        registros.ListView1.Columns.Add(header3)
        registros.ListView1.Columns.Add(header4)
        registros.ListView1.View = View.Details
        ' Subitems 0 to 3 become ID, Embarco, Cliente and Fecha. reporteemb reads them back at
        ' exactly these positions, so reordering them changes the printed report. A result lacking
        ' any of these columns throws here.
        For Each row As DataRow In localtable.Rows
            registros.ListView1.Items.Add(New ListViewItem(New String() {row.Item("ID").ToString, row.Item("Embarco").ToString, row.Item("Cliente").ToString, row.Item("Fecha").ToString}))
        Next
    End Sub
    ''' <summary>
    ''' Lists every shipment row for the ComboBox1 user, with no date filter. It only runs when
    ''' CheckBox3 is clear; when the box is ticked it returns at once and leaves ListView1
    ''' untouched. An empty user name is not rejected here and is sent as an empty string.
    ''' </summary>
    Sub embarquerepuser()
        Dim localtable As New DataTable
        Dim STRUSUAR As String = registros.ComboBox1.Text
        Dim STRFEC1 As String = registros.TextBox9.Text
        Dim STRFEC2 As String = registros.TextBox10.Text
        If TIPCON = 1 Then
            Dim cmd As New System.Data.OleDb.OleDbCommand
            Dim da As New System.Data.OleDb.OleDbDataAdapter
            If registros.CheckBox3.Checked = True Then
                Exit Sub
            Else
                cmd.CommandText = "SELECT * from t_emb_detalle where Embarco = ?"
                cmd.Parameters.AddWithValue("@Embarco", STRUSUAR)
            End If
            cmd.Connection = DBACC
            da = New System.Data.OleDb.OleDbDataAdapter(cmd)
            da.Fill(localtable)
        Else
            Dim cmd As New SqlClient.SqlCommand
            Dim da As New SqlClient.SqlDataAdapter
            If registros.CheckBox3.Checked = True Then
                Exit Sub
            Else
                cmd.CommandText = "SELECT * from t_emb_detalle where Embarco = @Embarco"
                cmd.Parameters.AddWithValue("@Embarco", STRUSUAR)
            End If
            cmd.Connection = BDEXP
            da = New SqlClient.SqlDataAdapter(cmd)
            da.Fill(localtable)
        End If
        ' Same four-column layout as embarquerep, so reporteemb can print the result of either
        ' method.
        registros.ListView1.Clear()
        Dim header1 As System.Windows.Forms.ColumnHeader = New System.Windows.Forms.ColumnHeader
        Dim header2 As System.Windows.Forms.ColumnHeader = New System.Windows.Forms.ColumnHeader
        Dim header3 As System.Windows.Forms.ColumnHeader = New System.Windows.Forms.ColumnHeader
        Dim header4 As System.Windows.Forms.ColumnHeader = New System.Windows.Forms.ColumnHeader
        header1.Text = "ID"
        header1.Width = 110
        header2.Text = "Embarco"
        header2.Width = 110
        header3.Text = "Cliente"
        header3.Width = 300
        header4.Text = "Fecha"
        header4.Width = 200
        registros.ListView1.Columns.Clear()
        registros.ListView1.Columns.Add(header1)
        registros.ListView1.Columns.Add(header2)
        registros.ListView1.Columns.Add(header3)
        registros.ListView1.Columns.Add(header4)
        registros.ListView1.View = View.Details
        For Each row As DataRow In localtable.Rows
            registros.ListView1.Items.Add(New ListViewItem(New String() {row.Item("ID").ToString, row.Item("Embarco").ToString, row.Item("Cliente").ToString, row.Item("Fecha").ToString}))
        Next
    End Sub
    ''' <summary>
    ''' Prints the shipment list currently in ListView1 under a header of the selected user and date
    ''' range. It reads the screen, not the database, so the report reflects whichever list method
    ''' ran last. An empty list still yields a report with only the header.
    ''' </summary>
    Sub reporteemb()
        Dim fecha As String
        Dim cliente As String
        Dim dsPrincipal As DataSet
        Dim id As String
        Dim embarco As String
        Dim STRUSUAR As String = registros.ComboBox1.Text
        Dim STRFEC1 As String = registros.TextBox9.Text
        Dim STRFEC2 As String = registros.TextBox10.Text
        ' Blank inputs are replaced by placeholder text only for the printed header; the queries
        ' above never see these values.
        If STRUSUAR = "" Then
            STRUSUAR = "Sin Usuario"
        End If
        If STRFEC1 = "" Then
            STRFEC1 = "Sin fecha"
        End If
        If STRFEC2 = "" Then
            STRFEC2 = "Sin fecha"
        End If
        ' "DataSource1" is also the name under which RegData registers this DataSet with the
        ' report further down.
        dsPrincipal = New DataSet("DataSource1")
        Try
            ' Every table and column used below comes from this schema. If the file is missing or
            ' unreadable, the user sees the error and nothing is printed.
            dsPrincipal.ReadXmlSchema(Application.StartupPath + "\DATAREPORTS.xsd")
        Catch objException As Exception
            MsgBox(objException.Message)
            Exit Sub
        End Try
        ' Any failure while writing the header row, such as a table or column missing from the
        ' schema, is swallowed, and the report still runs without that row.
        Try
            Dim drNew As DataRow = dsPrincipal.Tables("t_repembDetalle").NewRow
            drNew.Item("Usuario") = STRUSUAR
            drNew.Item("Fechain") = STRFEC1
            drNew.Item("FechaFin") = STRFEC2
            dsPrincipal.Tables("t_repembDetalle").Rows.Add(drNew)
        Catch objException As Exception
        End Try
        ' Unlike the header, this loop has no Try, so a missing t_repemb table or an item with
        ' fewer than four subitems raises out of the method. Every cell is copied as text.
        For Each lvitm As ListViewItem In registros.ListView1.Items
            id = lvitm.SubItems(0).Text
            embarco = lvitm.SubItems(1).Text
            cliente = lvitm.SubItems(2).Text
            fecha = lvitm.SubItems(3).Text
            Dim drnew2 As DataRow = dsPrincipal.Tables("t_repemb").NewRow
            drnew2.Item("Id") = id
            drnew2.Item("Embarco") = embarco
            drnew2.Item("Cliente") = cliente
            drnew2.Item("Fecha") = fecha
            dsPrincipal.Tables("t_repemb").Rows.Add(drnew2)
        Next
        ' The template is loaded first. The DataSet is then registered, its schema imported into
        ' the report dictionary and the dictionary synchronized, and only then is the preview
        ' shown. Every report in this module loads its own template into this same shared object.
        Mainmenu.StiReport2.Load(Application.StartupPath + "\Reportes\REPMOD\REPEMB.mrt")
        Mainmenu.StiReport2.RegData(dsPrincipal.DataSetName, dsPrincipal)
        Mainmenu.StiReport2.Dictionary.ImportXMLSchema(dsPrincipal)
        Mainmenu.StiReport2.Dictionary.Synchronize()
        Mainmenu.StiReport2.Show()
    End Sub
    ''' <summary>
    ''' Prints a single shipment. The header comes from TextBox1 to TextBox4 and the lines come from
    ''' ListView3; subitem 0 of each line is skipped, and subitems 1 to 3 are taken as code,
    ''' quantity and description.
    ''' </summary>
    Sub artiembrep()
        Dim Cantidad As String
        Dim Producto As String
        Dim Descripcion As String
        Dim dsPrincipal As DataSet
        Dim Fecha As String
        Dim ID As String
        Dim Cliente As String
        Dim Usuario As String
        ID = registros.TextBox1.Text
        Usuario = registros.TextBox2.Text
        Cliente = registros.TextBox3.Text
        Fecha = registros.TextBox4.Text
        dsPrincipal = New DataSet("DataSource1")
        Try
            dsPrincipal.ReadXmlSchema(Application.StartupPath + "\DATAREPORTS.xsd")
        Catch objException As Exception
            MsgBox(objException.Message)
            Exit Sub
        End Try
        Try
            ' Header errors are ignored here as in reporteemb, but the line loop below has no such
            ' guard.
            Dim drNew As DataRow = dsPrincipal.Tables("T_EmbarqueDetalle").NewRow
            drNew.Item("ID") = ID
            drNew.Item("Usuario") = Usuario
            drNew.Item("Fecha") = Fecha
            drNew.Item("Cliente") = Cliente
            dsPrincipal.Tables("T_EmbarqueDetalle").Rows.Add(drNew)
        Catch objException As Exception
        End Try
        For Each lvitm As ListViewItem In registros.ListView3.Items
            Producto = lvitm.SubItems(1).Text
            Cantidad = lvitm.SubItems(2).Text
            Descripcion = lvitm.SubItems(3).Text
            Dim drnew2 As DataRow = dsPrincipal.Tables("T_EmbarqueDATA").NewRow
            drnew2.Item("Codigo") = Producto
            drnew2.Item("Cantidad") = Cantidad
            drnew2.Item("Descripcion") = Descripcion
            dsPrincipal.Tables("T_EmbarqueDATA").Rows.Add(drnew2)
        Next
        Mainmenu.StiReport2.Load(Application.StartupPath + "\Reportes\REPMOD\REPEMBARQUE.mrt")
        Mainmenu.StiReport2.RegData(dsPrincipal.DataSetName, dsPrincipal)
        Mainmenu.StiReport2.Dictionary.ImportXMLSchema(dsPrincipal)
        Mainmenu.StiReport2.Dictionary.Synchronize()
        Mainmenu.StiReport2.Show()
    End Sub
    ''' <summary>
    ''' Receipt counterpart of embarquerep. It reads t_rec_detalle with Fecha strictly between
    ''' TextBox11 and TextBox12 and fills ListView2 with ID, Recibio, Proveedor and Fecha.
    ''' </summary>
    Sub recepcionrep()
        Dim localtable As New DataTable
        Dim STRUSUAR As String = registros.ComboBox2.Text
        Dim STRFEC1 As String = registros.TextBox11.Text
        Dim STRFEC2 As String = registros.TextBox12.Text
        ' The CheckBox4 state decides whether the user is required and filtered, just as in
        ' embarquerep.
        If TIPCON = 1 Then
            Dim cmd As New System.Data.OleDb.OleDbCommand
            Dim da As New System.Data.OleDb.OleDbDataAdapter
            If registros.CheckBox4.Checked = True Then
                If STRUSUAR = "" Then
                    MsgBox("Favor de seleccionar el Usuario", MsgBoxStyle.Information)
                    Exit Sub
                Else
                    cmd.CommandText = "SELECT * from t_rec_detalle where Recibio = ? AND Fecha > ? AND Fecha < ?"
                    ' Binding is positional here as well, so the user value must be added before
                    ' both dates to match the ? order.
                    cmd.Parameters.AddWithValue("@Recibio", STRUSUAR)
                    cmd.Parameters.AddWithValue("@Fecha1", STRFEC1)
                    cmd.Parameters.AddWithValue("@Fecha2", STRFEC2)
                End If
            Else
                cmd.CommandText = "SELECT * from t_rec_detalle where Fecha > ? AND Fecha < ?"
                cmd.Parameters.AddWithValue("@Fecha1", STRFEC1)
                cmd.Parameters.AddWithValue("@Fecha2", STRFEC2)
            End If
            ' Fill behaves as in embarquerep; any database error propagates out of the method
            ' before ListView2 is cleared.
            cmd.Connection = DBACC
            da = New System.Data.OleDb.OleDbDataAdapter(cmd)
            da.Fill(localtable)
        Else
            Dim cmd As New SqlClient.SqlCommand
            Dim da As New SqlClient.SqlDataAdapter
            If registros.CheckBox4.Checked = True Then
                If STRUSUAR = "" Then
                    MsgBox("Favor de seleccionar el Usuario", MsgBoxStyle.Information)
                    Exit Sub
                Else
                    cmd.CommandText = "SELECT * from t_rec_detalle where Recibio = @Recibio AND Fecha > @Fecha1 AND Fecha < @Fecha2"
                    cmd.Parameters.AddWithValue("@Recibio", STRUSUAR)
                    cmd.Parameters.AddWithValue("@Fecha1", STRFEC1)
                    cmd.Parameters.AddWithValue("@Fecha2", STRFEC2)
                End If
            Else
                cmd.CommandText = "SELECT * from t_rec_detalle where Fecha > @Fecha1 AND Fecha < @Fecha2"
                cmd.Parameters.AddWithValue("@Fecha1", STRFEC1)
                cmd.Parameters.AddWithValue("@Fecha2", STRFEC2)
            End If
            cmd.Connection = BDEXP
            da = New SqlClient.SqlDataAdapter(cmd)
            da.Fill(localtable)
        End If
        ' Items and columns are both dropped and rebuilt, so an empty result leaves a list with
        ' headers and no rows.
        registros.ListView2.Clear()
        Dim header1 As System.Windows.Forms.ColumnHeader = New System.Windows.Forms.ColumnHeader
        Dim header2 As System.Windows.Forms.ColumnHeader = New System.Windows.Forms.ColumnHeader
        Dim header3 As System.Windows.Forms.ColumnHeader = New System.Windows.Forms.ColumnHeader
        Dim header4 As System.Windows.Forms.ColumnHeader = New System.Windows.Forms.ColumnHeader
        header1.Text = "ID"
        header1.Width = 110
        header2.Text = "Recibio"
        header2.Width = 110
        header3.Text = "Proveedor"
        header3.Width = 300
        header4.Text = "Fecha"
        header4.Width = 200
        registros.ListView2.Columns.Clear()
        registros.ListView2.Columns.Add(header1)
        registros.ListView2.Columns.Add(header2)
        registros.ListView2.Columns.Add(header3)
        registros.ListView2.Columns.Add(header4)
        registros.ListView2.View = View.Details
        ' These subitem positions are the ones reporterec reads back, so they must stay in this
        ' order.
        For Each row As DataRow In localtable.Rows
            registros.ListView2.Items.Add(New ListViewItem(New String() {row.Item("ID").ToString, row.Item("Recibio").ToString, row.Item("Proveedor").ToString, row.Item("Fecha").ToString}))
        Next
    End Sub
    ''' <summary>
    ''' Lists the ComboBox2 user's receipts, newest first by ID, with no date filter. It only runs
    ''' when CheckBox4 is clear; when the box is ticked it returns without touching ListView2.
    ''' </summary>
    Sub recepcionrepuser()
        Dim localtable As New DataTable
        Dim STRUSUAR As String = registros.ComboBox2.Text
        Dim STRFEC1 As String = registros.TextBox11.Text
        Dim STRFEC2 As String = registros.TextBox12.Text
        If TIPCON = 1 Then
            Dim cmd As New System.Data.OleDb.OleDbCommand
            Dim da As New System.Data.OleDb.OleDbDataAdapter
            If registros.CheckBox4.Checked = True Then
                Exit Sub
            Else
                cmd.CommandText = "SELECT * from t_rec_detalle where Recibio = ? ORDER BY ID DESC"
                cmd.Parameters.AddWithValue("@Recibio", STRUSUAR)
            End If
            cmd.Connection = DBACC
            da = New System.Data.OleDb.OleDbDataAdapter(cmd)
            da.Fill(localtable)
        Else
            Dim cmd As New SqlClient.SqlCommand
            Dim da As New SqlClient.SqlDataAdapter
            If registros.CheckBox4.Checked = True Then
                Exit Sub
            Else
                cmd.CommandText = "SELECT * from t_rec_detalle where Recibio = @Recibio ORDER BY ID DESC"
                cmd.Parameters.AddWithValue("@Recibio", STRUSUAR)
                ' Only the SqlClient fill is guarded. On failure the message is shown and
                ' execution goes on with an empty localtable, so ListView2 ends with headers and
                ' no rows. The OleDb fill above has no guard, and its errors leave the method
                ' before the list is cleared.
                Try
                    cmd.Connection = BDEXP
                    da = New SqlClient.SqlDataAdapter(cmd)
                    da.Fill(localtable)
                Catch ex As Exception
                    MsgBox(ex.Message)
                End Try
            End If
        End If
        ' Rebuilt with the same columns as recepcionrep, so reporterec accepts the output of
        ' either method.
        registros.ListView2.Clear()
        Dim header1 As System.Windows.Forms.ColumnHeader = New System.Windows.Forms.ColumnHeader
        Dim header2 As System.Windows.Forms.ColumnHeader = New System.Windows.Forms.ColumnHeader
        Dim header3 As System.Windows.Forms.ColumnHeader = New System.Windows.Forms.ColumnHeader
        Dim header4 As System.Windows.Forms.ColumnHeader = New System.Windows.Forms.ColumnHeader
        header1.Text = "ID"
        header1.Width = 110
        header2.Text = "Recibio"
        header2.Width = 110
        header3.Text = "Proveedor"
        header3.Width = 300
        header4.Text = "Fecha"
        header4.Width = 200
        registros.ListView2.Columns.Clear()
        registros.ListView2.Columns.Add(header1)
        registros.ListView2.Columns.Add(header2)
        registros.ListView2.Columns.Add(header3)
        registros.ListView2.Columns.Add(header4)
        registros.ListView2.View = View.Details
        For Each row As DataRow In localtable.Rows
            registros.ListView2.Items.Add(New ListViewItem(New String() {row.Item("ID").ToString, row.Item("Recibio").ToString, row.Item("Proveedor").ToString, row.Item("Fecha").ToString}))
        Next
    End Sub
    ''' <summary>
    ''' Receipt version of reporteemb. It prints what ListView2 holds under a header of the
    ''' ComboBox2 user and the TextBox11 and TextBox12 dates, with blanks replaced by placeholders,
    ''' using REPREC.mrt.
    ''' </summary>
    Sub reporterec()
        Dim fecha As String
        Dim proveedor As String
        Dim dsPrincipal As DataSet
        Dim id As String
        Dim recibio As String
        Dim STRUSUAR As String = registros.ComboBox2.Text
        Dim STRFEC1 As String = registros.TextBox11.Text
        Dim STRFEC2 As String = registros.TextBox12.Text
        If STRUSUAR = "" Then
            STRUSUAR = "Sin Usuario"
        End If
        If STRFEC1 = "" Then
            STRFEC1 = "Sin fecha"
        End If
        If STRFEC2 = "" Then
            STRFEC2 = "Sin fecha"
        End If
        dsPrincipal = New DataSet("DataSource1")
        Try
            dsPrincipal.ReadXmlSchema(Application.StartupPath + "\DATAREPORTS.xsd")
        Catch objException As Exception
            MsgBox(objException.Message)
            Exit Sub
        End Try
        ' As in reporteemb, a failure while writing the header row is dropped and the report goes
        ' on.
        Try
            Dim drNew As DataRow = dsPrincipal.Tables("t_reprecDetalle").NewRow
            drNew.Item("Usuario") = STRUSUAR
            drNew.Item("Fechain") = STRFEC1
            drNew.Item("FechaFin") = STRFEC2
            dsPrincipal.Tables("t_reprecDetalle").Rows.Add(drNew)
        Catch objException As Exception
        End Try
        ' Subitems 0 to 3 are read as Id, Recibio, Proveedor and Fecha.
        For Each lvitm As ListViewItem In registros.ListView2.Items
            id = lvitm.SubItems(0).Text
            recibio = lvitm.SubItems(1).Text
            proveedor = lvitm.SubItems(2).Text
            fecha = lvitm.SubItems(3).Text
            Dim drnew2 As DataRow = dsPrincipal.Tables("t_reprec").NewRow
            drnew2.Item("Id") = id
            drnew2.Item("Recibio") = recibio
            drnew2.Item("Proveedor") = proveedor
            drnew2.Item("Fecha") = fecha
            dsPrincipal.Tables("t_reprec").Rows.Add(drnew2)
        Next
        ' Same load, register, import and synchronize order as the other reports.
        Mainmenu.StiReport2.Load(Application.StartupPath + "\Reportes\REPMOD\REPREC.mrt")
        Mainmenu.StiReport2.RegData(dsPrincipal.DataSetName, dsPrincipal)
        Mainmenu.StiReport2.Dictionary.ImportXMLSchema(dsPrincipal)
        Mainmenu.StiReport2.Dictionary.Synchronize()
        Mainmenu.StiReport2.Show()
    End Sub
    ''' <summary>
    ''' Prints a single receipt, with the header from the receipt boxes and the lines from
    ''' ListView4, skipping subitem 0 of each line as artiembrep does.
    ''' </summary>
    Sub artirecrep()
        Dim Cantidad As String
        Dim Producto As String
        Dim Descripcion As String
        Dim dsPrincipal As DataSet
        Dim Fecha As String
        Dim ID As String
        Dim Proveedor As String
        Dim Usuario As String
        ' The receipt header comes from TextBox8 down to TextBox5, the reverse box order from
        ' artiembrep. TextBox6 holds the supplier, written to the Proveedor column.
        ID = registros.TextBox8.Text
        Usuario = registros.TextBox7.Text
        Proveedor = registros.TextBox6.Text
        Fecha = registros.TextBox5.Text
        dsPrincipal = New DataSet("DataSource1")
        Try
            dsPrincipal.ReadXmlSchema(Application.StartupPath + "\DATAREPORTS.xsd")
        Catch objException As Exception
            MsgBox(objException.Message)
            Exit Sub
        End Try
        ' A missing table or column stops only the header row; the error is swallowed.
        Try
            Dim drNew As DataRow = dsPrincipal.Tables("T_RecepcionDetalle").NewRow
            drNew.Item("ID") = ID
            drNew.Item("Usuario") = Usuario
            drNew.Item("Fecha") = Fecha
            drNew.Item("Proveedor") = Proveedor
            dsPrincipal.Tables("T_RecepcionDetalle").Rows.Add(drNew)
        Catch objException As Exception
        End Try
        ' This loop has no guard, so an item with fewer than four subitems throws out of the
        ' method.
        For Each lvitm As ListViewItem In registros.ListView4.Items
            Producto = lvitm.SubItems(1).Text
            Cantidad = lvitm.SubItems(2).Text
            Descripcion = lvitm.SubItems(3).Text
            Dim drnew2 As DataRow = dsPrincipal.Tables("T_RecepcionDATA").NewRow
            drnew2.Item("Codigo") = Producto
            drnew2.Item("Cantidad") = Cantidad
            drnew2.Item("Descripcion") = Descripcion
            dsPrincipal.Tables("T_RecepcionDATA").Rows.Add(drnew2)
        Next
        Mainmenu.StiReport2.Load(Application.StartupPath + "\Reportes\REPMOD\REPRECEPCION.mrt")
        Mainmenu.StiReport2.RegData(dsPrincipal.DataSetName, dsPrincipal)
        Mainmenu.StiReport2.Dictionary.ImportXMLSchema(dsPrincipal)
        Mainmenu.StiReport2.Dictionary.Synchronize()
        Mainmenu.StiReport2.Show()
    End Sub
    ''' <summary>
    ''' Prints the inventory shown on inventarioold: a header of batch, user and date, then one line
    ''' per ListView1 item carrying the count-minus-stock difference and a status flag. A blank
    ''' TextBox1 only shows the message, and no report is built.
    ''' </summary>
    Sub repinvpasDAT()
        Dim existencia As String
        Dim descuento As String
        Dim diferencia As String
        Dim codigo As String
        Dim dsPrincipal As DataSet
        Dim status As String
        Dim conteo As String
        Dim batch As String = inventarioold.ComboBox1.Text
        Dim usuar As String = inventarioold.TextBox1.Text
        Dim fech As String = inventarioold.TextBox2.Text
        If usuar = "" Then
            MsgBox("Selecciona un Inventario para generar el reporte", MsgBoxStyle.Information)
        Else
            ' A blank batch or date is printed as the literal text "Nothing", not as an empty
            ' value.
            If batch = "" Then
                batch = "Nothing"
            End If
            If fech = "" Then
                fech = "Nothing"
            End If
            dsPrincipal = New DataSet("DataSource1")
            Try
                dsPrincipal.ReadXmlSchema(Application.StartupPath + "\DATAREPORTS.xsd")
            Catch objException As Exception
                MsgBox(objException.Message)
                Exit Sub
            End Try
            Try
                Dim drNew As DataRow
                drNew = dsPrincipal.Tables("t_RepInvDetalle").NewRow
                drNew.Item("NoInv") = batch
                drNew.Item("Usuario") = usuar
                drNew.Item("Fecha") = fech
                dsPrincipal.Tables("t_RepInvDetalle").Rows.Add(drNew)
            Catch objException As Exception
            End Try
            ' Subitems 1 to 4 are code, descuento, count and stock; subitem 0 is not read.
            For Each lvitm As ListViewItem In inventarioold.ListView1.Items
                codigo = lvitm.SubItems(1).Text
                descuento = lvitm.SubItems(2).Text
                conteo = lvitm.SubItems(3).Text
                existencia = lvitm.SubItems(4).Text
                ' The difference is count minus stock. For example, count "12" and stock "10" give
                ' "2" and status VERIFICAR (+), count "8" and stock "10" give "-2" and ALERTA (-),
                ' and equal values give "0" with an empty status. CDbl throws on text that is not
                ' a number, and no Try surrounds this loop, so one bad cell stops the whole
                ' report.
                diferencia = CStr(CDbl(conteo) - CDbl(existencia))
                status = ""
                ' diferencia was turned back into text, so each comparison parses it again. The three
                ' branches cover every number, so Status is never left unset.
                If CDbl(diferencia) = 0 Then
                    status = ""
                ElseIf CDbl(diferencia) > 0 Then
                    status = "VERIFICAR (+)"
                ElseIf CDbl(diferencia) < 0 Then
                    status = "ALERTA (-)"
                End If
                ' Conteo, Stock and Diferencia are written as text, the first two straight from
                ' the list and the last from the CStr result.
                Dim drnew2 As DataRow = dsPrincipal.Tables("t_RepInv").NewRow
                drnew2.Item("Codigo") = codigo
                drnew2.Item("Descuento") = descuento
                drnew2.Item("Conteo") = conteo
                drnew2.Item("Stock") = existencia
                drnew2.Item("Diferencia") = diferencia
                drnew2.Item("Status") = status
                dsPrincipal.Tables("t_RepInv").Rows.Add(drnew2)
            Next
            Mainmenu.StiReport2.Load(Application.StartupPath + "\Reportes\REPMOD\REPINV.mrt")
            Mainmenu.StiReport2.RegData(dsPrincipal.DataSetName, dsPrincipal)
            Mainmenu.StiReport2.Dictionary.ImportXMLSchema(dsPrincipal)
            Mainmenu.StiReport2.Dictionary.Synchronize()
            Mainmenu.StiReport2.Show()
        End If

    End Sub
    Sub repclientes()

    End Sub
    ''' <summary>
    ''' Prints the product list on productos.ListView1 using REPStock.mrt. An empty list only shows
    ''' the message, and no report is opened.
    ''' </summary>
    Sub reporteStock()
        If productos.ListView1.Items.Count = 0 Then
            MsgBox("No existen registros", MsgBoxStyle.Information)
        Else
            Dim dsPrincipal As DataSet
            dsPrincipal = New DataSet("DataSource1")
            Try
                dsPrincipal.ReadXmlSchema(Application.StartupPath + "\DATAREPORTS.xsd")
            Catch objException As Exception
                MsgBox(objException.Message)
                Exit Sub
            End Try
            ' The nine subitems 0 to 8 map in order to codigo, categoria, descripcion, proveedor,
            ' medida, costo, precioventa, puntoreorden and stock.
            For Each item As ListViewItem In productos.ListView1.Items
                ' The Try sits inside the loop, so a product that fails, for example one with
                ' fewer than nine subitems, is skipped and the rest are still printed.
                Try
                    Dim drnew2 As DataRow = dsPrincipal.Tables("t_productos").NewRow
                    drnew2.Item("codigo") = item.SubItems(0).Text
                    drnew2.Item("categoria") = item.SubItems(1).Text
                    drnew2.Item("descripcion") = item.SubItems(2).Text
                    drnew2.Item("proveedor") = item.SubItems(3).Text
                    drnew2.Item("medida") = item.SubItems(4).Text
                    drnew2.Item("costo") = item.SubItems(5).Text
                    drnew2.Item("precioventa") = item.SubItems(6).Text
                    drnew2.Item("puntoreorden") = item.SubItems(7).Text
                    drnew2.Item("stock") = item.SubItems(8).Text
                    dsPrincipal.Tables("t_productos").Rows.Add(drnew2)
                Catch objException As Exception
                End Try
            Next
            ' This report registers the data and synchronizes the dictionary but, unlike the
            ' others here, does not import the XML schema into it.
            Mainmenu.StiReport2.Load(Application.StartupPath + "\Reportes\REPMOD\REPStock.mrt")
            Mainmenu.StiReport2.RegData(dsPrincipal.DataSetName, dsPrincipal)
            Mainmenu.StiReport2.Dictionary.Synchronize()
            Mainmenu.StiReport2.Show()
        End If

    End Sub
End Module
