''' <summary>
''' Shows a past inventory count chosen in a form's combo box and can write its counted quantities
''' back into product stock. comboinvold fills the combo with verified inventory numbers.
''' involdcampos stores the chosen number in the shared idinvold, shows its user, date and updated
''' flag, then calls involdlist to fill the grid from c_invold. actinvunic and actinvall read
''' idinvold without setting it, so one of the first two must run before them. Queries go through
''' OleDb on DBACC when TIPCON is 1 and through SqlClient on BDEXP otherwise, with the same SQL in
''' both branches.
''' </summary>
Module MODinventarioold

    ''' <summary>
    ''' Inventory number shared by all methods, converted implicitly from the combo text, so
    ''' non-numeric or empty text raises a conversion error in the methods that assign it.
    ''' </summary>
    Dim idinvold As Integer
    ''' <summary>
    ''' Rebuilds ListView1 from scratch: reloads the count rows of the selected inventory, replaces
    ''' all six columns and adds one item per row, so repeated calls never duplicate entries.
    ''' </summary>
    Public Sub involdlist()

        Dim rs As New DataTable()
        'LISTA CONSULTA
        If TIPCON = 1 Then
            Dim DBCOMANDO As New OleDb.OleDbCommand
            Dim DBADAPTADOR As New OleDb.OleDbDataAdapter

            ' Reassigns the shared number from the combo so the list matches the current
            ' selection.
            idinvold = inventarioold.ComboBox1.Text

            DBCOMANDO.CommandText = "SELECT * from c_invold where Inv_numero= '" & idinvold & "'"
            DBCOMANDO.Connection = DBACC

            DBADAPTADOR = New OleDb.OleDbDataAdapter(DBCOMANDO)
            DBADAPTADOR.Fill(rs)
        Else

            Dim DBCOMANDO As New SqlClient.SqlCommand
            Dim DBADAPTADOR As New SqlClient.SqlDataAdapter

            idinvold = inventarioold.ComboBox1.Text

            DBCOMANDO.CommandText = "SELECT * from c_invold where Inv_numero= '" & idinvold & "'"
            DBCOMANDO.Connection = BDEXP

            DBADAPTADOR = New SqlClient.SqlDataAdapter(DBCOMANDO)
            DBADAPTADOR.Fill(rs)
        End If

        ' Clear removes both items and columns, so the columns are added again below, in the same
        ' order as the values in each item.
        inventarioold.ListView1.Clear()

        Dim header1 As ColumnHeader = New ColumnHeader()
        Dim header2 As ColumnHeader = New ColumnHeader()
        Dim header3 As ColumnHeader = New ColumnHeader()
        Dim header4 As ColumnHeader = New ColumnHeader()
        Dim header5 As ColumnHeader = New ColumnHeader()
        Dim header6 As ColumnHeader = New ColumnHeader()

        header1.Text = "N° de Inv"
        header1.Width = 80
        header2.Text = "Codigo"
        header2.Width = 150
        header3.Text = "Descripcion"
        header3.Width = 300
        header4.Text = "Conteo"
        header4.Width = 90
        header5.Text = "Stock Actual"
        header5.Width = 110
        header6.Text = "Medida"
        header6.Width = 90

        With inventarioold.ListView1
            .Columns.Clear()
            .Columns.Add(header1)
            .Columns.Add(header2)
            .Columns.Add(header3)
            .Columns.Add(header4)
            .Columns.Add(header5)
            .Columns.Add(header6)
            .View = View.Details

            For Each datos As DataRow In rs.Rows
                ' The six values line up with header1 to header6, so the Stock Actual column shows
                ' the row's Cantidad field.
                inventarioold.ListView1.Items.Add(New ListViewItem(New String() {datos("Inv_Numero").ToString, datos("Codigo").ToString, datos("Descripcion").ToString, datos("Conteo").ToString, datos("Cantidad").ToString, datos("Medida").ToString}))
            Next datos
        End With
    End Sub

    ''' <summary>
    ''' Fills the header fields from the first row found for the inventory in t_inv_detalle, then
    ''' refreshes the grid. If no row matches, Rows(0) raises an exception before involdlist runs.
    ''' </summary>
    Sub involdcampos()
        Dim rs As New DataTable()
        Dim actualizado As String = 0
        idinvold = inventarioold.ComboBox1.Text

        If TIPCON = 1 Then
            Dim DBCOMANDO As New OleDb.OleDbCommand
            Dim DBADAPTADOR As New OleDb.OleDbDataAdapter

            DBCOMANDO.CommandText = "SELECT * from t_inv_detalle where Inv_numero= '" & idinvold & "'Order by Inv_numero desc"
            DBCOMANDO.Connection = DBACC

            DBADAPTADOR = New OleDb.OleDbDataAdapter(DBCOMANDO)
            DBADAPTADOR.Fill(rs)
        Else

            Dim DBCOMANDO As New SqlClient.SqlCommand
            Dim DBADAPTADOR As New SqlClient.SqlDataAdapter

            DBCOMANDO.CommandText = "SELECT * from t_inv_detalle where Inv_numero= '" & idinvold & "'Order by Inv_numero desc"
            DBCOMANDO.Connection = BDEXP

            DBADAPTADOR = New SqlClient.SqlDataAdapter(DBCOMANDO)
            DBADAPTADOR.Fill(rs)
        End If

        inventarioold.TextBox1.Text = rs.Rows(0)("Usuario").ToString
        inventarioold.TextBox2.Text = rs.Rows(0)("Fecha").ToString
        ' Actualizado is read as text and the comparison below converts it to a number, so '1'
        ' checks the box, '0' clears it, and non-numeric text raises a conversion error.
        actualizado = rs.Rows(0)("Actualizado").ToString
        If actualizado = 1 Then
            inventarioold.CheckBox1.Checked = True
        Else
            inventarioold.CheckBox1.Checked = False
        End If
        involdlist()
    End Sub

    ''' <summary>
    ''' Fills the combo with inventory numbers of verified rows, highest number first. Clear
    ''' beforehand keeps repeated calls from stacking entries, and a number shared by several
    ''' verified rows appears once per row.
    ''' </summary>
    Sub comboinvold()
        Dim rs As New DataTable()
        If TIPCON = 1 Then
            Dim DBCOMANDO As New OleDb.OleDbCommand
            Dim DBADAPTADOR As New OleDb.OleDbDataAdapter

            DBCOMANDO.CommandText = "SELECT * from t_inv_detalle WHERE Verificado = '1'" + "Order by Inv_numero desc"
            DBCOMANDO.Connection = DBACC

            DBADAPTADOR = New OleDb.OleDbDataAdapter(DBCOMANDO)
            DBADAPTADOR.Fill(rs)
        Else
            Dim DBCOMANDO As New SqlClient.SqlCommand
            Dim DBADAPTADOR As New SqlClient.SqlDataAdapter

            DBCOMANDO.CommandText = "SELECT * from t_inv_detalle WHERE Verificado = '1'" + "Order by Inv_numero desc"
            DBCOMANDO.Connection = BDEXP

            DBADAPTADOR = New SqlClient.SqlDataAdapter(DBCOMANDO)
            DBADAPTADOR.Fill(rs)
        End If
        inventarioold.ComboBox1.Items.Clear()
        Dim invtodos As String
        For Each datos As DataRow In rs.Rows
            invtodos = datos("Inv_Numero").ToString
            inventarioold.ComboBox1.Items.Add(invtodos)
        Next datos
    End Sub

    ''' <summary>
    ''' Copies each counted quantity of the selected inventory onto the matching product and marks
    ''' the inventory as updated. Products absent from the count keep their current Cantidad, unlike
    ''' in actinvall.
    ''' </summary>
    Public Sub actinvunic()
        Dim rs As New DataTable()
        Dim cantidad As Integer
        Dim cod As String
        If TIPCON = 1 Then
            Dim DBCOMANDO As New OleDb.OleDbCommand
            Dim DBADAPTADOR As New OleDb.OleDbDataAdapter

            DBCOMANDO.CommandText = "SELECT * from c_invold where Inv_numero= '" & idinvold & "'"
            DBCOMANDO.Connection = DBACC

            DBADAPTADOR = New OleDb.OleDbDataAdapter(DBCOMANDO)
            DBADAPTADOR.Fill(rs)

            For Each datos As DataRow In rs.Rows
                ' Conteo passes through text into an Integer, so a count of "12" writes Cantidad
                ' '12', and fractional text is rounded by the conversion.
                cantidad = datos("Conteo").ToString
                cod = datos("Codigo").ToString
                ' The same command object is reused for every product, so its parameter list is
                ' emptied before the one code parameter is added; otherwise parameters would pile
                ' up across iterations.
                DBCOMANDO.Parameters.Clear()
                DBCOMANDO.CommandText = "UPDATE t_productos SET Cantidad = '" & cantidad & "'" + " WHERE Codigo = ?"
                ' OleDb binds ? markers by position, so the parameter name plays no part in
                ' matching; the SqlClient branch uses the named @cod instead.
                DBCOMANDO.Parameters.AddWithValue("?", cod)
                DBCOMANDO.ExecuteNonQuery()
            Next datos
            ' Removes the last code parameter, since this final statement uses none.
            DBCOMANDO.Parameters.Clear()
            DBCOMANDO.CommandText = "UPDATE t_inv_detalle SET Actualizado = '1'" + " WHERE Inv_numero = '" & idinvold & "'"
            DBCOMANDO.ExecuteNonQuery()
        Else
            Dim DBCOMANDO As New SqlClient.SqlCommand
            Dim DBADAPTADOR As New SqlClient.SqlDataAdapter

            DBCOMANDO.CommandText = "SELECT * from c_invold where Inv_numero= '" & idinvold & "'"
            DBCOMANDO.Connection = BDEXP

            DBADAPTADOR = New SqlClient.SqlDataAdapter(DBCOMANDO)
            DBADAPTADOR.Fill(rs)

            For Each datos As DataRow In rs.Rows
                cantidad = datos("Conteo").ToString
                cod = datos("Codigo").ToString
                DBCOMANDO.Parameters.Clear()
                DBCOMANDO.CommandText = "UPDATE t_productos SET Cantidad = '" & cantidad & "'" + " WHERE Codigo = @cod"
                DBCOMANDO.Parameters.AddWithValue("@cod", cod)
                DBCOMANDO.ExecuteNonQuery()
            Next datos
            DBCOMANDO.Parameters.Clear()
            DBCOMANDO.CommandText = "UPDATE t_inv_detalle SET Actualizado = '1'" + " WHERE Inv_numero = '" & idinvold & "'"
            DBCOMANDO.ExecuteNonQuery()
        End If
        MsgBox("Se ha Actualizado Correctamente el Inventario", MsgBoxStyle.Information)
        inventarioold.GroupBox3.Visible = False

        ' involdcampos rereads Actualizado so the checkbox shows the new mark. It also calls
        ' involdlist again, so the grid is filled twice.
        involdlist()
        involdcampos()
    End Sub

    ''' <summary>
    ''' Replaces all product stock with the selected count: every product is set to 0, then each
    ''' counted product gets its Conteo. Example: product A counted 5 and product B not counted end
    ''' with A = 5 and B = 0.
    ''' </summary>
    Public Sub actinvall()
        Dim rs As New DataTable()
        Dim cantidad As Integer
        Dim cod As String
        If TIPCON = 1 Then
            Dim DBCOMANDO As New OleDb.OleDbCommand
            Dim DBADAPTADOR As New OleDb.OleDbDataAdapter

            DBCOMANDO.CommandText = "SELECT * from c_invold where Inv_numero= '" & idinvold & "'"
            DBCOMANDO.Connection = DBACC

            DBADAPTADOR = New OleDb.OleDbDataAdapter(DBCOMANDO)
            ' The count rows are read before the transaction starts, so this read is not part of
            ' it.
            DBADAPTADOR.Fill(rs)

            ' The zeroing, the counted quantities and the Actualizado mark are one transaction:
            ' if a write fails, none of them stays and stock is as it was.
            DBCOMANDO.Transaction = DBACC.BeginTransaction()
            Try
                ' No WHERE clause, so every product is zeroed, including those not in the count.
                DBCOMANDO.CommandText = "UPDATE t_productos SET Cantidad = '0'"
                DBCOMANDO.ExecuteNonQuery()

                For Each datos As DataRow In rs.Rows
                    cantidad = datos("Conteo").ToString
                    cod = datos("Codigo").ToString
                    DBCOMANDO.Parameters.Clear()
                    DBCOMANDO.CommandText = "UPDATE t_productos SET Cantidad = '" & cantidad & "'" + " WHERE Codigo = ?"
                    DBCOMANDO.Parameters.AddWithValue("?", cod)
                    DBCOMANDO.ExecuteNonQuery()
                Next datos

                DBCOMANDO.Parameters.Clear()
                DBCOMANDO.CommandText = "UPDATE t_inv_detalle SET Actualizado = '1'" + " WHERE Inv_numero = '" & idinvold & "'"
                DBCOMANDO.ExecuteNonQuery()
                DBCOMANDO.Transaction.Commit()
            Catch ex As Exception
                DBCOMANDO.Transaction.Rollback()
                MsgBox(ex.Message)
                ' Leaving here skips the success message and the refresh, so the form keeps
                ' showing the state from before the attempt.
                Exit Sub
            End Try
        Else
            Dim DBCOMANDO As New SqlClient.SqlCommand
            Dim DBADAPTADOR As New SqlClient.SqlDataAdapter

            DBCOMANDO.CommandText = "SELECT * from c_invold where Inv_numero= '" & idinvold & "'"
            DBCOMANDO.Connection = BDEXP

            DBADAPTADOR = New SqlClient.SqlDataAdapter(DBCOMANDO)
            DBADAPTADOR.Fill(rs)

            ' SqlClient requires every command on a connection with an open local transaction to
            ' carry that transaction, so it is set before any UPDATE runs.
            DBCOMANDO.Transaction = BDEXP.BeginTransaction()
            Try
                DBCOMANDO.CommandText = "UPDATE t_productos SET Cantidad = '0'"
                DBCOMANDO.ExecuteNonQuery()

                For Each datos As DataRow In rs.Rows
                    cantidad = datos("Conteo").ToString
                    cod = datos("Codigo").ToString
                    DBCOMANDO.Parameters.Clear()
                    DBCOMANDO.CommandText = "UPDATE t_productos SET Cantidad = '" & cantidad & "'" + " WHERE Codigo = @cod"
                    DBCOMANDO.Parameters.AddWithValue("@cod", cod)
                    DBCOMANDO.ExecuteNonQuery()
                Next datos

                DBCOMANDO.Parameters.Clear()
                DBCOMANDO.CommandText = "UPDATE t_inv_detalle SET Actualizado = '1'" + " WHERE Inv_numero = '" & idinvold & "'"
                DBCOMANDO.ExecuteNonQuery()
                DBCOMANDO.Transaction.Commit()
            Catch ex As Exception
                DBCOMANDO.Transaction.Rollback()
                MsgBox(ex.Message)
                Exit Sub
            End Try
        End If
        MsgBox("Se ha Actualizado Correctamente el Inventario", MsgBoxStyle.Information)
        inventarioold.GroupBox3.Visible = False

        involdlist()
        involdcampos()
    End Sub

End Module
