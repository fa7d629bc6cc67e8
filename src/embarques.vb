''' <summary>
''' Form of the embarques section: Load sets the section and calls embarquelast, and every
''' activation sets it again so the toolbar acts here. Enter in TextBox1 calls addlist, with
''' SuppressKeyPress keeping the key from reaching the box. GroupBox1 is a picker over the form:
''' Button1 shows it and calls busclientemb, typing in TextBox6 calls busclientefiltro, a
''' double-click on ListView2 calls setclienteemb, and Button4 hides it. Button2 and a double-click
''' on ListView1 both call modicantemb, Button3 calls delitememb and Button7 calls embarqueclose. A
''' user close is cancelled and passed to salirclick.
''' </summary>
Public Class embarques

    Private Sub embarques_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Mainmenu.seccion("embarques")
        embarquelast()
    End Sub

    Private Sub embarques_Activated(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.Activated
        Mainmenu.seccion("embarques")
    End Sub

    Private Sub embarques_FormClosing(ByVal sender As Object, ByVal e As System.Windows.Forms.FormClosingEventArgs) Handles Me.FormClosing
        If e.CloseReason = CloseReason.UserClosing Then
            e.Cancel = True
            Mainmenu.seccion("embarques")
            salirclick()
        End If
    End Sub

    Private Sub TextBox1_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles TextBox1.KeyDown
        If e.KeyCode = Keys.Enter Then
            e.SuppressKeyPress = True
            addlist()
        End If
    End Sub

    ''' <summary>
    ''' Opens the client picker with every client listed.
    ''' </summary>
    Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button1.Click
        GroupBox1.Visible = True
        GroupBox1.BringToFront()
        busclientemb()
        TextBox6.Focus()
    End Sub

    Private Sub TextBox6_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TextBox6.TextChanged
        busclientefiltro()
    End Sub

    Private Sub ListView2_DoubleClick(ByVal sender As Object, ByVal e As System.EventArgs) Handles ListView2.DoubleClick
        setclienteemb()
    End Sub

    Private Sub Button4_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button4.Click
        GroupBox1.Visible = False
    End Sub

    Private Sub Button7_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button7.Click
        embarqueclose()
    End Sub

    Private Sub Button2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button2.Click
        modicantemb()
    End Sub

    Private Sub ListView1_DoubleClick(ByVal sender As Object, ByVal e As System.EventArgs) Handles ListView1.DoubleClick
        modicantemb()
    End Sub

    Private Sub Button3_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button3.Click
        delitememb()
    End Sub
End Class
