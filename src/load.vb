Imports System.Data.SqlClient
Imports System.Data.OleDb
Imports System.Data.SqlServerCe
Module load
    ''' <summary>
    ''' SQL Server connection used when TIPCON is 2. LOADSQL opens it with conectstring, loadlogin
    ''' and login query it, and Salir closes it.
    ''' </summary>
    Public BDEXP As New SqlConnection
    ''' <summary>
    ''' Connection to DB.mdb beside the executable, opened first by NodoInicial. It stays open
    ''' because getaccesspath and saveaccesspath read and write t_path through it later in the
    ''' session.
    ''' </summary>
    Public DBACC1 As New OleDbConnection
    ''' <summary>
    ''' Connection to the Access file at rutabd, opened by ConnAcc when TIPCON is 1 and then used by
    ''' loadlogin and login.
    ''' </summary>
    Public DBACC As New OleDbConnection
    ''' <summary>
    ''' Connection mode copied from t_path.conexion. Value 1 opens the Access file, value 2 opens
    ''' SQL Server, and any other value opens neither.
    ''' </summary>
    Public TIPCON As String
    ''' <summary>
    ''' Set to 1 when the working connection fails to open. LOADSQL resets it to 0 before trying,
    ''' but ConnAcc only ever sets it.
    ''' </summary>
    Public bdexpfail As String
    Public conectstring As String
    Public Usuario As String
    ''' <summary>
    ''' Taken from t_path.Fecha when that field is not empty, or set to today when NodoInicial
    ''' writes a default path.
    ''' </summary>
    Public DBfecha As Date
    Public rutabd As String
    Public loginfail As String
    Public MAQUINA As String

    ''' <summary>
    ''' Startup sequence: open DBACC1, read row 1 of t_path, then open either the Access file or SQL
    ''' Server depending on conexion. DBACC1 must be open before the connection form's load and save
    ''' routines can work.
    ''' </summary>
    Sub NodoInicial()
        Dim ruta As String = ""
        Try
            ruta = Application.StartupPath
            Dim conexion As String = "Provider=Microsoft.Jet.OLEDB.4.0;Data Source=" & ruta & "\DB.mdb;Jet OLEDB:Database Password= <DB_PASSWORD>"
            DBACC1 = New OleDbConnection(conexion)
            DBACC1.Open()
        Catch ex As Exception
            MessageBox.Show("Excepcion: " + ex.Message, "... Base Principal No Encontrada")
            ' Application.Exit does not end this method, so Exit Sub is still needed to skip the
            ' queries against a connection that never opened.
            Application.Exit()
            Exit Sub
        Finally
        End Try

        Dim mdcmd As New OleDbCommand, mddp As New OleDbDataAdapter, dt As New DataTable
        mdcmd.CommandText = "SELECT * from t_path where ID = '1'"
        mdcmd.Connection = DBACC1

        mddp = New OleDbDataAdapter(mdcmd)
        Try
            mddp.Fill(dt)
        Catch ex As Exception
            MsgBox(ex.Message)
            Exit Sub
        End Try
        ' With no settings row, neither working connection is opened and TIPCON stays unset.
        If dt.Rows.Count = 0 Then
            MsgBox("No se encontro la conexion en la Base Principal", MsgBoxStyle.Critical)
            Exit Sub
        End If
        TIPCON = dt.Rows(0)("conexion").ToString
        If TIPCON = 1 Then
            ' The query filters on ID, but if several rows came back, the last row's values would
            ' be the ones kept.
            For Each row As DataRow In dt.Rows
                rutabd = row("Direccion").ToString()
                MAQUINA = row("Maquina").ToString()
                Dim dtstr As String = row("Fecha").ToString()
                ' An empty Fecha leaves DBfecha at its previous value, which is the default Date
                ' if nothing set it before.
                If dtstr = "" Then
                Else
                    DBfecha = row("Fecha").ToString()
                End If
            Next
            ' On a first run with no path stored, the code points at Inventario.mdb beside the
            ' executable and saves that path with today's date. The next start then reads the path
            ' back instead of defaulting again.
            If rutabd = "" Then
                rutabd = Application.StartupPath + "\Inventario.mdb"
                DBfecha = Date.Today
                ' OleDb binds ? placeholders by position, so the AddWithValue calls must follow
                ' the order Direccion, then Fecha. The reused command still targets DBACC1.
                mdcmd.CommandText = "UPDATE t_path SET Direccion = ?, Fecha = ? where ID = '1'"
                mdcmd.Parameters.AddWithValue("@Direccion", rutabd)
                mdcmd.Parameters.AddWithValue("@Fecha", CStr(DBfecha))
                mdcmd.ExecuteNonQuery()
            End If

            Call ConnAcc()
        ElseIf TIPCON = 2 Then
            Dim ipadd As String = ""
            Dim port As String = ""
            Dim bd As String = ""
            Dim us1 As String = ""
            Dim pass As String = ""
            For Each row As DataRow In dt.Rows
                MAQUINA = row("Maquina").ToString()
                ipadd = row("ip").ToString()
                port = row("port").ToString()
                bd = row("base").ToString
                us1 = row("use1").ToString()
                pass = row("pass").ToString()

                ' If any field is empty, the code stops before building the connection string and
                ' shows RED so the user can complete the settings. No connection is opened in that
                ' case.
                If ipadd = "" Or port = "" Or bd = "" Or us1 = "" Or pass = "" Then
                    MsgBox("Hay campos vacios en la conexion SQL, favor de verificar su conexion", MsgBoxStyle.Information)
                    RED.Show()
                    Exit Sub
                End If
                Dim dtstr As String = row("Fecha").ToString()
                If dtstr = "" Then
                Else
                    DBfecha = row("Fecha").ToString()
                End If
            Next
            conectstring = "Data Source=" & ipadd & "," & port & ";Initial Catalog=" & bd & ";Persist Security Info=True;User ID=" & us1 & "; Password=" & pass
            Call LOADSQL()
        End If


    End Sub
    ''' <summary>
    ''' Opens DBACC from rutabd. On failure it fills RED from t_path and shows it with Button3
    ''' visible, so the stored path can be corrected.
    ''' </summary>
    Sub ConnAcc()
        Try
            Dim acces As String = "Provider=Microsoft.Jet.OLEDB.4.0;Data Source=" & rutabd & ";Jet OLEDB:Database Password= <DB_PASSWORD>"
            DBACC = New OleDbConnection(acces)
            DBACC.Open()
        Catch ex As Exception
            MessageBox.Show(ex.Message, " Error de Conexion")
            getaccesspath()
            RED.Show()
            RED.Button3.Visible = True
            bdexpfail = "1"
        Finally
        End Try
    End Sub
    ''' <summary>
    ''' Needs conectstring already built by NodoInicial. Failure handling matches ConnAcc.
    ''' </summary>
    Sub LOADSQL()
        bdexpfail = 0
        Try
            BDEXP.ConnectionString = conectstring
            BDEXP.Open()
        Catch ex As Exception
            MessageBox.Show(ex.Message, " Error de Conexion")
            getaccesspath()
            RED.Show()
            RED.Button3.Visible = True
            bdexpfail = 1
        End Try

    End Sub
    ''' <summary>
    ''' Fills the connection settings form (RED) from row 1 of t_path, read through DBACC1.
    ''' </summary>
    Public Sub getaccesspath()
        Dim mdcmd As New OleDbCommand, mddp As New OleDbDataAdapter, dt As New DataTable
        mdcmd.CommandText = "SELECT * from t_path where ID = '1'"
        mdcmd.Connection = DBACC1
        mddp = New OleDbDataAdapter(mdcmd)
        Try
            mddp.Fill(dt)
        Catch ex As Exception
            MsgBox(ex.Message)
            Exit Sub
        End Try
        ' With no settings row, the form's fields are left exactly as they were.
        If dt.Rows.Count = 0 Then Exit Sub
        Dim row As DataRow = dt.Rows(0)
        ' Only conexion "2" selects RadioButton2, and every other value selects RadioButton1. This
        ' mirrors saveaccesspath, which writes back "2" or "1".
        RED.RadioButton2.Checked = row("conexion").ToString = "2"
        RED.RadioButton1.Checked = Not RED.RadioButton2.Checked
        RED.TextBox1.Text = row("Direccion").ToString
        RED.TextBox2.Text = row("ip").ToString
        RED.TextBox3.Text = row("port").ToString
        RED.TextBox4.Text = row("base").ToString
        RED.TextBox5.Text = row("use1").ToString
        RED.TextBox6.Text = row("pass").ToString
    End Sub

    ''' <summary>
    ''' Writes RED's settings to row 1 of t_path; they take effect on the next start.
    ''' </summary>
    Public Sub saveaccesspath()
        Dim mdcmd As New OleDbCommand
        ' Parameters are added in the same order as the ? placeholders, because OleDb binds by
        ' position.
        mdcmd.CommandText = "UPDATE t_path SET conexion = ?, Direccion = ?, ip = ?, port = ?, base = ?, use1 = ?, pass = ? where ID = '1'"
        mdcmd.Connection = DBACC1
        mdcmd.Parameters.AddWithValue("@conexion", If(RED.RadioButton2.Checked, "2", "1"))
        mdcmd.Parameters.AddWithValue("@Direccion", RED.TextBox1.Text)
        mdcmd.Parameters.AddWithValue("@ip", RED.TextBox2.Text)
        mdcmd.Parameters.AddWithValue("@port", RED.TextBox3.Text)
        mdcmd.Parameters.AddWithValue("@base", RED.TextBox4.Text)
        mdcmd.Parameters.AddWithValue("@use1", RED.TextBox5.Text)
        mdcmd.Parameters.AddWithValue("@pass", RED.TextBox6.Text)
        ' The saved values are not applied to the open connections. The application exits so that
        ' NodoInicial reads them at the next start.
        mdcmd.ExecuteNonQuery()
        MsgBox("Conexion guardada, el sistema se cerrara favor de volver a iniciarlo", MsgBoxStyle.Information)
        Application.Exit()
    End Sub
    ''' <summary>
    ''' Lists every Usuario in t_user in inicio.ComboBox1, read from whichever connection TIPCON
    ''' selects, and preselects the first row's user. An empty table leaves the combo untouched. The
    ''' matching connection must already be open.
    ''' </summary>
    Sub loadlogin()

        If TIPCON = 1 Then
            Dim mdcmd As New OleDbCommand, mddp As New OleDbDataAdapter, dt As New DataTable
            mdcmd.CommandText = "SELECT * from t_user"
            mdcmd.Connection = DBACC

            mddp = New OleDbDataAdapter(mdcmd)
            mddp.Fill(dt)
            If dt.Rows.Count = 0 Then
            Else
                Dim User As String
                inicio.ComboBox1.Items.Clear()
                For Each row As DataRow In dt.Rows
                    User = row("Usuario").ToString()
                    inicio.ComboBox1.Items.Add(User)

                Next
                inicio.ComboBox1.Text = dt.Rows(0)("Usuario").ToString
            End If
        Else
            Dim mdcmd As New SqlCommand, mddp As New SqlDataAdapter, dt As New DataTable
            mdcmd.CommandText = "SELECT * from t_user"
            mdcmd.Connection = BDEXP

            mddp = New SqlDataAdapter(mdcmd)
            mddp.Fill(dt)
            If dt.Rows.Count = 0 Then
            Else
                Dim User As String
                inicio.ComboBox1.Items.Clear()
                For Each row As DataRow In dt.Rows
                    User = row("Usuario").ToString()
                    inicio.ComboBox1.Items.Add(User)
                Next
                inicio.ComboBox1.Text = dt.Rows(0)("Usuario").ToString
            End If
        End If
    End Sub
    ''' <summary>
    ''' Closes DBACC1 in both modes, plus whichever working connection the mode opened.
    ''' </summary>
    Sub Salir()
        Dim res As Integer = MsgBox("Deseas Cerrar la Aplicacion?", MsgBoxStyle.OkCancel, "Cerrar Sistema")
        If res = MsgBoxResult.Ok Then
            If TIPCON = 1 Then
                DBACC1.Close()
                DBACC.Close()
            Else
                DBACC1.Close()
                BDEXP.Close()
            End If
            Application.Exit()
        End If
    End Sub
    ''' <summary>
    ''' Reads the user name and password from inicio. triallimit runs before any lookup. On success
    ''' it loads the user's columns and calls cargarsist. On failure it clears the password box and
    ''' returns.
    ''' </summary>
    Sub login()
        Dim User As String
        Dim Pass As String
        User = inicio.ComboBox1.Text
        Pass = inicio.TextBox1.Text
        triallimit()
        If TIPCON = 1 Then
            Dim mdcmd As New OleDbCommand, mddp As New OleDbDataAdapter, dt As New DataTable
            mdcmd.CommandText = "SELECT * from t_user where Usuario= ?"
            mdcmd.Parameters.AddWithValue("@Usuario", User)

            mdcmd.Connection = DBACC


            mddp = New OleDbDataAdapter(mdcmd)
            mddp.Fill(dt)

            ' AndAlso keeps Rows(0) from being read when no user matches. An unknown user and a
            ' wrong password therefore get the same message.
            If dt.Rows.Count > 0 AndAlso contraok(Pass, dt.Rows(0)("Contra").ToString) Then
                ' A password still kept as plain text is kept hashed from now on.
                If Pass = dt.Rows(0)("Contra").ToString Then
                    ' The SELECT's parameter is cleared because OleDb binds by position, so the
                    ' new values must go in as Contra, then Usuario.
                    mdcmd.CommandText = "UPDATE t_user SET Contra = ? where Usuario = ?"
                    mdcmd.Parameters.Clear()
                    mdcmd.Parameters.AddWithValue("@Contra", hashcontra(Pass))
                    mdcmd.Parameters.AddWithValue("@Usuario", User)
                    mdcmd.ExecuteNonQuery()
                End If
                ' The user name and columns c1 to c7 are copied into module-level values only
                ' after the password has checked out.
                Usuario = User
                empresab = dt.Rows(0)("c1").ToString()
                articulosb = dt.Rows(0)("c2").ToString()
                clientesb = dt.Rows(0)("c3").ToString()
                proveedoresb = dt.Rows(0)("c4").ToString()
                inventariob = dt.Rows(0)("c5").ToString()
                embarquesb = dt.Rows(0)("c6").ToString()
                adminb = dt.Rows(0)("c7").ToString()
                cargarsist()

            Else
                MsgBox("Contraseña Incorrecta", MsgBoxStyle.Critical, "Falla al Ingresar al Sistema")
                inicio.TextBox1.Text = ""
                inicio.TextBox1.Focus()
                Exit Sub

            End If
        Else
            Dim mdcmd As New SqlCommand, mddp As New SqlDataAdapter, dt As New DataTable
            mdcmd.CommandText = "SELECT * from t_user where Usuario= @Usuario"
            mdcmd.Parameters.AddWithValue("@Usuario", User)

            mdcmd.Connection = BDEXP


            mddp = New SqlDataAdapter(mdcmd)
            mddp.Fill(dt)

            If dt.Rows.Count > 0 AndAlso contraok(Pass, dt.Rows(0)("Contra").ToString) Then
                If Pass = dt.Rows(0)("Contra").ToString Then
                    ' SqlClient binds by name, and @Usuario is still on the command from the
                    ' SELECT, so only @Contra is added.
                    mdcmd.CommandText = "UPDATE t_user SET Contra = @Contra where Usuario = @Usuario"
                    mdcmd.Parameters.AddWithValue("@Contra", hashcontra(Pass))
                    mdcmd.ExecuteNonQuery()
                End If
                Usuario = User
                empresab = dt.Rows(0)("c1").ToString()
                articulosb = dt.Rows(0)("c2").ToString()
                clientesb = dt.Rows(0)("c3").ToString()
                proveedoresb = dt.Rows(0)("c4").ToString()
                inventariob = dt.Rows(0)("c5").ToString()
                embarquesb = dt.Rows(0)("c6").ToString()
                adminb = dt.Rows(0)("c7").ToString()
                cargarsist()
            Else
                MsgBox("Contraseña Incorrecta", MsgBoxStyle.Critical, "Falla al Ingresar al Sistema")
                inicio.TextBox1.Text = ""
                inicio.TextBox1.Focus()
                Exit Sub

            End If
        End If
    End Sub

    ''' <summary>
    ''' t_user.Contra as it is kept: "$salt$hash" in Base64, 46 characters, the hash being PBKDF2
    ''' of the password with a random salt of its own. A new salt is drawn unless one is given.
    ''' </summary>
    Function hashcontra(ByVal pass As String, Optional ByVal salt As Byte() = Nothing) As String
        ' New Byte(8) gives 9 bytes, since the bound is the last index. Nine bytes encode to 12
        ' Base64 characters with no padding, and the 24-byte hash encodes to 32. So 1 + 12 + 1 +
        ' 32 = 46, the length contraok checks.
        If salt Is Nothing Then
            salt = New Byte(8) {}
            Security.Cryptography.RandomNumberGenerator.Create().GetBytes(salt)
        End If
        ' With 10000 iterations, the same password and salt always produce the same output, which
        ' lets contraok recompute the hash and compare.
        Using kdf As New Security.Cryptography.Rfc2898DeriveBytes(pass, salt, 10000)
            Return "$" & Convert.ToBase64String(salt) & "$" & Convert.ToBase64String(kdf.GetBytes(24))
        End Using
    End Function

    ''' <summary>
    ''' True when the typed password is the one Contra keeps. A Contra not in hashcontra's form is
    ''' a plain-text one from before and is compared as it stands.
    ''' </summary>
    Function contraok(ByVal pass As String, ByVal contra As String) As Boolean
        ' Anything not beginning with $ or not exactly 46 characters long is compared as plain
        ' text. For example, a stored "abc" matches only a typed "abc".
        If Not contra.StartsWith("$") OrElse contra.Length <> 46 Then Return pass = contra
        ' Characters 1 to 12 are the salt. The typed password is hashed again with that salt and
        ' the whole string is compared.
        Return hashcontra(pass, Convert.FromBase64String(contra.Substring(1, 12))) = contra
    End Function
End Module
