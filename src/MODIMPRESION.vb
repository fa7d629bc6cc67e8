''' <summary>
''' Builds and prints product labels for the etiquetas form, and opens the label designer for
''' modifietiquetas. Every database step branches on TIPCON: a value of 1 runs an OleDb query with
''' positional parameters on DBACC, and any other value runs a SqlClient query with named parameters
''' on BDEXP. etilist fills etiquetas.ListView1 with matching products and a default quantity of 1,
''' and SETPRINTETILIST later reads that quantity as the copy count for each checked row.
''' llenarimpresoras and cargarimpresora save and restore the user's printer through
''' t_user.Impresora and etiquetas.TextBox3, and that text box supplies the printer name for
''' printing. All printing and design go through the shared Mainmenu.StiReport2 object, whose layout
''' file is chosen by the checked radio button.
''' </summary>
Module MODIMPRESION
    Dim cod As String
    Public des, des2, des3 As String

    ''' <summary>
    ''' Searches t_productos for descriptions that contain the text in etiquetas.TextBox4 and
    ''' rebuilds ListView1 from the result. A search for "tor" becomes the pattern "%tor%", and an
    ''' empty search gives "%%", which matches every row whose Descripcion is not null.
    ''' </summary>
    Public Sub etilist()

        Dim destilist As String = ""
        Dim dtetilist As New DataTable
        Dim daetilist As OleDb.OleDbDataAdapter
        Dim comandoetilist As OleDb.OleDbCommand

        Dim daetilist2 As SqlClient.SqlDataAdapter
        Dim comandoetilist2 As SqlClient.SqlCommand


        ' If the text box can't be read, the search stays empty and falls back to the match-all
        ' pattern.
        Try
            destilist = etiquetas.TextBox4.Text
        Catch ex As Exception
        End Try

        If TIPCON = 1 Then
            comandoetilist = New OleDb.OleDbCommand
            daetilist = New OleDb.OleDbDataAdapter
            comandoetilist.CommandText = "SELECT * from t_productos where Descripcion Like ?"
            ' OleDb binds parameters by position, so the name "?" is only a label. The wildcards
            ' go into the bound value, not into the SQL text.
            comandoetilist.Parameters.AddWithValue("?", "%" & destilist & "%")
            comandoetilist.Connection = DBACC
            daetilist = New OleDb.OleDbDataAdapter(comandoetilist)
            daetilist.Fill(dtetilist)

        Else
            comandoetilist2 = New SqlClient.SqlCommand
            daetilist2 = New SqlClient.SqlDataAdapter
            comandoetilist2.CommandText = "SELECT * from t_productos where Descripcion Like @Descripcion"
            comandoetilist2.Parameters.AddWithValue("@Descripcion", "%" & destilist & "%")
            comandoetilist2.Connection = BDEXP
            daetilist2 = New SqlClient.SqlDataAdapter(comandoetilist2)
            daetilist2.Fill(dtetilist)
        End If


        Try
            ' Clear drops both the items and the columns, so the three headers are added again on
            ' each search. Any error while listing is swallowed and can leave the view partly
            ' filled.
            etiquetas.ListView1.Clear()
            Dim header1, header2, header3 As System.Windows.Forms.ColumnHeader
            header1 = New System.Windows.Forms.ColumnHeader
            header2 = New System.Windows.Forms.ColumnHeader
            header3 = New System.Windows.Forms.ColumnHeader
            header1.Text = "Cantidad"
            header1.Width = 100
            header2.Text = "Codigo"
            header2.Width = 200
            header3.Text = "Descripcion"
            header3.Width = 540
            etiquetas.ListView1.Columns.Clear()
            etiquetas.ListView1.Columns.Add(header1)
            etiquetas.ListView1.Columns.Add(header2)
            etiquetas.ListView1.Columns.Add(header3)

            etiquetas.ListView1.View = View.Details

            Dim tbpetilist As DataRow
            For Each tbpetilist In dtetilist.Rows
                ' The first column holds the quantity and starts at "1". SETPRINTETILIST passes it
                ' through Val as the copy count, so a value of "3" prints three labels.
                etiquetas.ListView1.Items.Add(New ListViewItem(New String() {"1", tbpetilist("Codigo").ToString, tbpetilist("Descripcion").ToString}))
            Next
        Catch ex As Exception
        End Try

    End Sub
    ''' <summary>
    ''' Nothing happens if the dialog is cancelled. On OK the chosen printer is shown in TextBox3
    ''' and stored for the current user, and a null Usuario is matched as an empty string.
    ''' </summary>
    Public Sub llenarimpresoras()

        If etiquetas.PrintDialog1.ShowDialog() = System.Windows.Forms.DialogResult.OK Then
            Dim print As String
            print = etiquetas.PrintDialog1.PrinterSettings.PrinterName
            etiquetas.TextBox3.Text = print


            If TIPCON = 1 Then
                Dim comando As OleDb.OleDbCommand
                comando = New OleDb.OleDbCommand
                comando.Connection = DBACC
                ' The parameters must be added in the same order as the ? marks: printer first,
                ' then user.
                comando.CommandText = "UPDATE t_user SET Impresora = ? where Usuario = ?"
                comando.Parameters.AddWithValue("?", print)
                comando.Parameters.AddWithValue("?", If(Usuario, ""))
                comando.ExecuteNonQuery()
            Else
                Dim comando As SqlClient.SqlCommand
                comando = New SqlClient.SqlCommand
                comando.Connection = BDEXP
                comando.CommandText = "UPDATE t_user SET Impresora = @Impresora where Usuario = @Usuario"
                comando.Parameters.AddWithValue("@Impresora", print)
                comando.Parameters.AddWithValue("@Usuario", If(Usuario, ""))
                comando.ExecuteNonQuery()
            End If

            'guarda impresora

        End If

    End Sub
    ''' <summary>
    ''' Loads the current user's saved printer into TextBox3, which SETPRINTETILIST uses as the
    ''' printer name.
    ''' </summary>
    Public Sub cargarimpresora()


        Dim dtimp As New DataTable
        Dim daimp As OleDb.OleDbDataAdapter
        Dim comandoimp As OleDb.OleDbCommand

        Dim daimp2 As SqlClient.SqlDataAdapter
        Dim comandoimp2 As SqlClient.SqlCommand

        If TIPCON = 1 Then
            comandoimp = New OleDb.OleDbCommand
            daimp = New OleDb.OleDbDataAdapter

            comandoimp.CommandText = "SELECT * from t_user where Usuario = ?"
            comandoimp.Parameters.AddWithValue("?", If(Usuario, ""))
            comandoimp.Connection = DBACC
            daimp = New OleDb.OleDbDataAdapter(comandoimp)
            daimp.Fill(dtimp)
        Else
            comandoimp2 = New SqlClient.SqlCommand
            daimp2 = New SqlClient.SqlDataAdapter

            comandoimp2.CommandText = "SELECT * from t_user where Usuario = @Usuario"
            comandoimp2.Parameters.AddWithValue("@Usuario", If(Usuario, ""))
            comandoimp2.Connection = BDEXP
            daimp2 = New SqlClient.SqlDataAdapter(comandoimp2)
            daimp2.Fill(dtimp)

        End If


        ' When the user has no row, Rows(0) throws and the catch leaves TextBox3 as it was. If
        ' several rows match, only the first is used.
        Try
            etiquetas.TextBox3.Text = dtimp.Rows(0).Item("Impresora").ToString
        Catch ex As Exception
        End Try

    End Sub

    'imprimir etiquetas de la lista

    Public Sub SETPRINTETILIST()


        ' Both controls stay disabled during the run and are re-enabled at each Exit Sub below and
        ' at the end.
        etiquetas.Button1.Enabled = False
        etiquetas.ListView1.Enabled = False

        ' This first load only checks that the chosen layout file opens before any row is handled,
        ' and a failure shows the message and restores the controls. If no radio button is
        ' checked, nothing is loaded.
        Try
            'Carga Formateo de Hojas
            If etiquetas.RadioButton1.Checked = True Then
                Mainmenu.StiReport2.Load(System.Windows.Forms.Application.StartupPath & "\Reportes\REPMOD\Etiqueta2x1.mrt")
            ElseIf etiquetas.RadioButton2.Checked = True Then
                Mainmenu.StiReport2.Load(System.Windows.Forms.Application.StartupPath & "\Reportes\REPMOD\Etiqueta4x3.mrt")
            ElseIf etiquetas.RadioButton3.Checked = True Then
                Mainmenu.StiReport2.Load(System.Windows.Forms.Application.StartupPath & "\Reportes\REPMOD\Etiqueta3x2.mrt")
            ElseIf etiquetas.RadioButton4.Checked = True Then
                Mainmenu.StiReport2.Load(System.Windows.Forms.Application.StartupPath & "\Reportes\REPMOD\Etiqueta3x1.mrt")
            ElseIf etiquetas.RadioButton5.Checked = True Then
                Mainmenu.StiReport2.Load(System.Windows.Forms.Application.StartupPath & "\Reportes\REPMOD\EtiquetaUser.mrt")

            End If
        Catch ex As Exception
            MsgBox(ex.Message)
            etiquetas.Button1.Enabled = True
            etiquetas.ListView1.Enabled = True
            Exit Sub
        End Try

        Dim copias As Integer
        copias = 0
        Dim imptipo As String
        ' imptipo acts as a flag: it keeps "NOPASA" unless at least one checked row is found, and
        ' in that case the warning is shown after the loop.
        imptipo = "NOPASA"

        Dim lvitem As ListViewItem
        For Each lvitem In etiquetas.ListView1.Items
            If lvitem.Checked = True Then
                imptipo = ""
                ' Val reads the leading number of the quantity text, so "2" gives 2 and
                ' non-numeric text gives 0.
                copias = Val(lvitem.SubItems(0).Text)

                ' The layout is loaded again for each checked row, so every label starts from the
                ' template before its fields are set.
                Try
                    'Carga Formateo de Hojas
                    If etiquetas.RadioButton1.Checked = True Then
                        Mainmenu.StiReport2.Load(System.Windows.Forms.Application.StartupPath & "\Reportes\REPMOD\Etiqueta2x1.mrt")
                    ElseIf etiquetas.RadioButton2.Checked = True Then
                        Mainmenu.StiReport2.Load(System.Windows.Forms.Application.StartupPath & "\Reportes\REPMOD\Etiqueta4x3.mrt")
                    ElseIf etiquetas.RadioButton3.Checked = True Then
                        Mainmenu.StiReport2.Load(System.Windows.Forms.Application.StartupPath & "\Reportes\REPMOD\Etiqueta3x2.mrt")
                    ElseIf etiquetas.RadioButton4.Checked = True Then
                        Mainmenu.StiReport2.Load(System.Windows.Forms.Application.StartupPath & "\Reportes\REPMOD\Etiqueta3x1.mrt")
                    ElseIf etiquetas.RadioButton5.Checked = True Then
                        Mainmenu.StiReport2.Load(System.Windows.Forms.Application.StartupPath & "\Reportes\REPMOD\EtiquetaUser.mrt")

                    End If
                Catch ex As Exception
                    MsgBox(ex.Message)
                    etiquetas.Button1.Enabled = True
                    etiquetas.ListView1.Enabled = True
                    Exit Sub
                End Try

                Mainmenu.StiReport2.PrinterSettings.Copies = copias
                Mainmenu.StiReport2.PrinterSettings.Collate = False
                Mainmenu.StiReport2.PrinterSettings.PrinterName = etiquetas.TextBox3.Text
                Mainmenu.StiReport2.PrinterSettings.PrintDialogResult = System.Windows.Forms.DialogResult.OK
                Mainmenu.StiReport2.PrinterSettings.ShowDialog = False
                Mainmenu.StiReport2.Collate = False
                ' The Codigo and Descripcion fields are set on the compiled report. The report
                ' then prints straight to the printer named in TextBox3, with no dialog.
                Mainmenu.StiReport2.Compile()
                Mainmenu.StiReport2.Item("Codigo") = lvitem.SubItems(1).Text
                ' Mid keeps at most the first 50 characters, and shorter descriptions pass
                ' unchanged.
                Mainmenu.StiReport2.Item("Descripcion") = Mid(lvitem.SubItems(2).Text, 1, 50)
                Mainmenu.StiReport2.Print()
            End If

        Next

        ' An empty imptipo means at least one checked row was printed.
        If imptipo = "" Then
        Else
            MsgBox("No se selecionaron registros a imprimir", MsgBoxStyle.Exclamation)
            etiquetas.Button1.Enabled = True
            etiquetas.ListView1.Enabled = True
            Exit Sub
        End If

        etiquetas.Button1.Enabled = True
        etiquetas.ListView1.Enabled = True


    End Sub

    ''' <summary>
    ''' Opens the label designer with the layout chosen on modifietiquetas, filled with fixed sample
    ''' values. If no radio button is checked, no Load happens and StiReport2 keeps whatever layout
    ''' it last held.
    ''' </summary>
    Public Sub SETPRINTETI()
        'Carga Formateo de Hojas
        If modifietiquetas.RadioButton1.Checked = True Then
            Mainmenu.StiReport2.Load(System.Windows.Forms.Application.StartupPath & "\Reportes\REPMOD\Etiqueta2x1.mrt")
        ElseIf modifietiquetas.RadioButton2.Checked = True Then
            Mainmenu.StiReport2.Load(System.Windows.Forms.Application.StartupPath & "\Reportes\REPMOD\Etiqueta4x3.mrt")
        ElseIf modifietiquetas.RadioButton3.Checked = True Then
            Mainmenu.StiReport2.Load(System.Windows.Forms.Application.StartupPath & "\Reportes\REPMOD\Etiqueta3x2.mrt")
        ElseIf modifietiquetas.RadioButton4.Checked = True Then
            Mainmenu.StiReport2.Load(System.Windows.Forms.Application.StartupPath & "\Reportes\REPMOD\Etiqueta3x1.mrt")
        ElseIf modifietiquetas.RadioButton5.Checked = True Then
            Mainmenu.StiReport2.Load(System.Windows.Forms.Application.StartupPath & "\Reportes\REPMOD\EtiquetaUser.mrt")

        End If

        ' The form is disposed after its radio buttons are read and before the designer opens.
        modifietiquetas.Dispose()

        Mainmenu.StiReport2.Compile()
        Mainmenu.StiReport2.Item("Codigo") = "123E45B6"
        Mainmenu.StiReport2.Item("Descripcion") = "ARTICULO DE PRUEBAS PARA DISEÑO DE ETIQUETAS."
        Mainmenu.StiReport2.Design()
    End Sub
End Module
