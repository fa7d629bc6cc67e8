''' <summary>
''' Inventory-count window: a code entered in TextBox3 counts one unit at a time, or, with
''' RadioButton2 checked, goes through the quantity path, where TextBox6 must hold a whole number
''' before subinvalta runs. Button1 and a double-click on the list both change a line's quantity
''' through modicantinv, Button2 deletes a line with deliteminv and Button3 runs endid. The form
''' names itself as the "inventario" section to Mainmenu.seccion on load, on activation and on a
''' user close before salirclick runs.
''' </summary>
Public Class inventario

    Private Sub inventario_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Mainmenu.seccion("inventario")
        invcarg()
        carglist()
    End Sub

    Private Sub inventario_Activated(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.Activated
        Mainmenu.seccion("inventario")
    End Sub

    ''' <summary>
    ''' Each scan adds one unit, or in quantity mode asks for the quantity to add.
    ''' </summary>
    Private Sub TextBox3_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles TextBox3.KeyDown
        If e.KeyCode = Keys.Enter Then
            e.SuppressKeyPress = True
            If RadioButton2.Checked Then
                subinvmas()
            Else
                subinv()
            End If
        End If
    End Sub

    ''' <summary>
    ''' subinvalta converts the quantity to Integer, so only whole numbers are let through.
    ''' </summary>
    Private Sub agregarcantidad()
        Dim n As Integer
        ' Example: "5" passes and reaches subinvalta, while "2.5", "abc" or an empty box fail
        ' TryParse, so focus goes back to TextBox6 and nothing is added.
        If Integer.TryParse(TextBox6.Text, n) = False Then
            MsgBox("Solo Se Admiten Valores Numericos Enteros", MsgBoxStyle.Exclamation)
            TextBox6.Focus()
            Exit Sub
        End If
        subinvalta()
    End Sub

    Private Sub Button6_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button6.Click
        agregarcantidad()
    End Sub

    Private Sub TextBox6_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles TextBox6.KeyDown
        If e.KeyCode = Keys.Enter Then
            e.SuppressKeyPress = True
            agregarcantidad()
        End If
    End Sub

    Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button1.Click
        modicantinv()
    End Sub

    Private Sub ListView1_DoubleClick(ByVal sender As Object, ByVal e As System.EventArgs) Handles ListView1.DoubleClick
        modicantinv()
    End Sub

    Private Sub Button2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button2.Click
        deliteminv()
    End Sub

    Private Sub Button3_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button3.Click
        endid()
    End Sub

    Private Sub inventario_FormClosing(ByVal sender As Object, ByVal e As System.Windows.Forms.FormClosingEventArgs) Handles Me.FormClosing
        If e.CloseReason = CloseReason.UserClosing Then
            ' The close is cancelled and handed to salirclick, and the section is set to
            ' "inventario" just before so that call sees this form's section.
            e.Cancel = True
            Mainmenu.seccion("inventario")
            salirclick()
        End If
    End Sub
End Class
