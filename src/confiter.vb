''' <summary>
''' Terminal-user settings page: both load and each activation mark confiter as the toolbar section,
''' and the first load lists users through listuserter. A new user is typed into TextBox2 and
''' TextBox3. Button1 enables those boxes and the Button6 (altauserter) and Button7 (cancel)
''' buttons, and cancel empties and disables them again. Button2 calls userterdel, Button3
''' conectacter, Button4 clearter and Button5 clearcatalogoster.
''' </summary>
Public Class confiter

    Private Sub confiter_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Mainmenu.seccion("confiter")
        listuserter()
    End Sub

    Private Sub confiter_Activated(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.Activated
        Mainmenu.seccion("confiter")
    End Sub

    ''' <summary>
    ''' Opens the entry for a new terminal user; altauserter locks it again after saving.
    ''' </summary>
    Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button1.Click
        TextBox2.Enabled = True
        TextBox3.Enabled = True
        Button6.Enabled = True
        Button7.Enabled = True
        TextBox2.Focus()
    End Sub

    Private Sub Button2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button2.Click
        userterdel()
    End Sub

    Private Sub Button3_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button3.Click
        conectacter()
    End Sub

    Private Sub Button4_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button4.Click
        clearter()
    End Sub

    Private Sub Button5_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button5.Click
        clearcatalogoster()
    End Sub

    Private Sub Button6_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button6.Click
        altauserter()
    End Sub

    Private Sub Button7_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button7.Click
        TextBox2.Text = ""
        TextBox3.Text = ""
        TextBox2.Enabled = False
        TextBox3.Enabled = False
        Button6.Enabled = False
        Button7.Enabled = False
    End Sub
End Class
