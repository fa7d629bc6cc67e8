''' <summary>
''' Connection settings form. Load calls getaccesspath, and Button1 hands the form to
''' saveaccesspath. The shared radio handler sets both group boxes from the two buttons, so each box
''' is enabled only while its own radio button is checked. Button2 puts a chosen .mdb path into
''' TextBox1, starting in the application folder. Button3 ends the application outright.
''' </summary>
Public Class RED

    Private Sub RED_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        getaccesspath()
    End Sub

    Private Sub RadioButton1_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles RadioButton1.CheckedChanged, RadioButton2.CheckedChanged
        GroupBox1.Enabled = RadioButton1.Checked
        GroupBox2.Enabled = RadioButton2.Checked
    End Sub

    Private Sub Button2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button2.Click
        Dim abrir As New OpenFileDialog
        abrir.Filter = "Base de datos Access (*.mdb)|*.mdb"
        abrir.InitialDirectory = Application.StartupPath
        If abrir.ShowDialog() = Windows.Forms.DialogResult.OK Then TextBox1.Text = abrir.FileName
    End Sub

    Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button1.Click
        saveaccesspath()
    End Sub

    Private Sub Button3_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button3.Click
        Application.Exit()
    End Sub

    ''' <summary>
    ''' Shown at start-up, when nothing else is open, closing this form ends the application;
    ''' opened from the main menu it is only hidden.
    ''' </summary>
    Private Sub RED_FormClosing(ByVal sender As Object, ByVal e As System.Windows.Forms.FormClosingEventArgs) Handles Me.FormClosing
        If e.CloseReason <> CloseReason.UserClosing Then Exit Sub
        If Mainmenu.Visible Then
            e.Cancel = True
            Hide()
        Else
            Application.Exit()
        End If
    End Sub
End Class
