''' <summary>
''' Terminal window: picking an entry in ComboBox1 lists it through terlist, Button1 runs impter,
''' Button2 opens terrecepcion through Mainmenu.abrir, and Button3 only hides the window.
''' </summary>
Public Class terminal

    Private Sub ComboBox1_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ComboBox1.SelectedIndexChanged
        ' SelectedIndexChanged also fires on index changes made in code, so terlist runs then as
        ' well.
        terlist()
    End Sub

    Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button1.Click
        impter()
    End Sub

    ''' <summary>
    ''' Receptions and shipments of the terminal opened by sqlCE (conCE stays open).
    ''' </summary>
    Private Sub Button2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button2.Click
        Mainmenu.abrir(terrecepcion, "")
    End Sub

    Private Sub Button3_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button3.Click
        Me.Hide()
    End Sub
End Class
