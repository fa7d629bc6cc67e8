Public Class inventarioold

    ''' <summary>
    ''' Hidden, not closed, when left: each time it is shown it lists the closed counts anew, and
    ''' the count still chosen is shown again with the stock of now.
    ''' </summary>
    Private Sub inventarioold_VisibleChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.VisibleChanged
        If Not Visible Then Exit Sub
        Mainmenu.seccion("verifi")
        Dim elegido As String = ComboBox1.Text
        comboinvold()
        ComboBox1.SelectedIndex = ComboBox1.Items.IndexOf(elegido)
    End Sub

    Private Sub inventarioold_Activated(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.Activated
        Mainmenu.seccion("verifi")
    End Sub

    Private Sub ComboBox1_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ComboBox1.SelectedIndexChanged
        If ComboBox1.SelectedIndex <> -1 Then
            involdcampos()
        End If
    End Sub

    ''' <summary>
    ''' A closed count is applied once: it needs a count shown that is not yet applied, and the
    ''' choice of how to apply it is then offered in GroupBox3.
    ''' </summary>
    Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button1.Click
        If ComboBox1.SelectedIndex = -1 Then
            MsgBox("Selecciona Un Inventario Primero", MsgBoxStyle.Information)
        ElseIf CheckBox1.Checked Then
            MsgBox("Este Inventario ya fue Actualizado", MsgBoxStyle.Information)
        ElseIf MsgBox("Estas Seguro de Actualizar el Stock con este Inventario?", MsgBoxStyle.OkCancel) = MsgBoxResult.Ok Then
            GroupBox3.Visible = True
        End If
    End Sub

    Private Sub Button3_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button3.Click
        actinvunic()
    End Sub

    Private Sub Button4_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button4.Click
        actinvall()
    End Sub

    Private Sub Button5_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button5.Click
        GroupBox3.Visible = False
    End Sub

    Private Sub inventarioold_FormClosing(ByVal sender As Object, ByVal e As System.Windows.Forms.FormClosingEventArgs) Handles Me.FormClosing
        If e.CloseReason = CloseReason.UserClosing Then
            e.Cancel = True
            Mainmenu.seccion("verifi")
            salirclick()
        End If
    End Sub

    Private Sub ButtonReporte_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtonReporte.Click
        repinvpasDAT()
    End Sub
End Class
