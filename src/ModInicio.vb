''' <summary>
''' Starts the main session and enforces the trial limit. cargarsist swaps the start form for
''' Mainmenu, fills the stock list, and shows popstock only when that list has items. triallimit
''' counts the t_productos rows on the active connection and ends the application when there are
''' more than ten, unless trialsis is 1.
''' </summary>
Module ModInicio
    Public empresab, articulosb, clientesb, proveedoresb, inventariob, embarquesb, adminb As String
    Public Sub cargarsist()
        inicio.Hide()
        Mainmenu.Show()
        popstocklist()

        ' An empty stock list leaves popstock hidden.
        If popstock.ListView1.Items.Count = 0 Then Exit Sub
        popstock.Show()

    End Sub

    'limitaciones de trial
    Public Sub triallimit()
        If trialsis = 1 Then Exit Sub

        Dim comandotrial As OleDb.OleDbCommand
        Dim datrial As OleDb.OleDbDataAdapter
        Dim dttrial As DataTable

        Dim comandotrial2 As SqlClient.SqlCommand
        Dim datrial2 As SqlClient.SqlDataAdapter
        Dim dttrial2 As DataTable

        If TIPCON = 1 Then
            comandotrial = New OleDb.OleDbCommand
            datrial = New OleDb.OleDbDataAdapter
            dttrial = New DataTable

            comandotrial.CommandText = "SELECT * from t_productos"
            comandotrial.Connection = DBACC
            datrial = New OleDb.OleDbDataAdapter(comandotrial)
            datrial.Fill(dttrial)

            ' More than 10 rows ends the program, so 11 products exit and 10 pass.
            ' Application.Exit returns to the caller, so Exit Sub stops any further work here.
            If dttrial.Rows.Count > 10 Then
                MsgBox("Limitacion de Trial", vbCritical, "Trial") : Application.Exit()
                Exit Sub
            End If

        Else
            comandotrial2 = New SqlClient.SqlCommand
            datrial2 = New SqlClient.SqlDataAdapter
            dttrial2 = New DataTable

            comandotrial2.CommandText = "SELECT * from t_productos"
            comandotrial2.Connection = BDEXP
            datrial2 = New SqlClient.SqlDataAdapter(comandotrial2)
            datrial2.Fill(dttrial2)

            If dttrial2.Rows.Count > 10 Then
                MsgBox("Limitacion de Trial", vbCritical, "Trial") : Application.Exit()
                Exit Sub
            End If
        End If


    End Sub

End Module
