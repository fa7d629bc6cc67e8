#Region "Imports"
Imports System.Net.NetworkInformation
Imports System.Management 'Libreria para Informacion del PC
Imports Microsoft.Win32
Imports System.Text
#End Region
Module MODKEY
#Region "Global Var"
    Public trialsis As Integer 'Testigo para saber si el Sistema ya expiro
    Public strSN As String 'Cadena a codificar
    Public LASTSERIAL As String 'SERIAL EN BD
#End Region

#Region "Local Variables"
    Dim strNum As String 'Numeros
    Dim strChar As String 'Letras
    Dim conse As String 'codificado destino
    Dim regkey As String 'valor de registro
    Dim datekey As Date 'Fecha
    Public TESTKEY As Integer 'Testigo para saber si el programa se esta ejecutando en modo Debug
#End Region
#Region "Procuradores"

    'La funcion Loadkey obtendra datos del equipo como el SerialNumber del disco duro y si este no se encuentra disponible obtendra otro valor de identificador
    'Esta puede ser modificada o personalizada para cada sistema en particular, el resultado de esta funcion mostrara en el formulario de Llave
    'la cadena leida en TextBox1, pudiendo ser de mas de 18 caracteres sin afectar la cadena final, esta cadena sera guardada en la Variable
    'Global strSN
    Public Sub loadkey()
        strSN = ""
        Dim objHDD As Object
        Dim objMgntSet As ManagementObjectSearcher
        Dim objMgntObjCol As ManagementObjectCollection
        Dim objMgntObjintSet As ManagementObjectCollection.ManagementObjectEnumerator = Nothing
        Dim objDLP As ManagementObject
        Dim strHDQuery As String
        Dim HDcount As Integer
        strHDQuery = "SELECT * FROM Win32_DiskDrive"
        objMgntSet = New ManagementObjectSearcher(strHDQuery)
        HDcount = 0
        Try
            objMgntObjCol = objMgntSet.Get()
            objMgntObjintSet = objMgntObjCol.GetEnumerator
            While objMgntObjintSet.MoveNext
                objDLP = objMgntObjintSet.Current
                Try
                    objHDD = objDLP("SerialNumber")
                    If objHDD Is Nothing Then
                    Else
                        strSN = objDLP("SerialNumber").ToString
                        Exit While
                    End If
                    HDcount = (HDcount + 1)
                Catch ex As Exception
                    MAC()
                    Exit Sub
                End Try
            End While
        Finally
            If Not (objMgntObjintSet Is Nothing) Then
                objMgntObjintSet.Dispose()
            End If
        End Try
        strSN = UCase(strSN)
        strSN = "SN" & strSN
        key.TextBox1.Text = strSN
        If Len(key.TextBox1.Text) < 15 Then
            MAC()
            Exit Sub
        End If
    End Sub

    'La Funcion MAC obtiene el Numero de las Tarjetas de Red instaladas en el PC, cuando no es posible disponer del serial del disco
    'normalmente pasa en Maquinas Virtuales
    Public Sub MAC()
        Try
            Dim Adapter As ManagementObject, MACAddress As String = "", sWmiQuery As String,
                       oWmiSearch As ManagementObjectSearcher, oWmiCollection As ManagementObjectCollection
            sWmiQuery = "SELECT * FROM Win32_NetworkAdapterConfiguration WHERE IPEnabled = True"
            oWmiSearch = New ManagementObjectSearcher(sWmiQuery)
            oWmiCollection = oWmiSearch.Get()
            For Each Adapter In oWmiCollection
                MACAddress = Adapter.Item("MacAddress").ToString
                Exit For
            Next
            If MACAddress = "" Then
                MsgBox("Se requiere que la PC este conectada a alguna RED aunque esta no tenga acceso a Internet", vbInformation + vbOKOnly)
                Application.Exit()
            Else
                MACAddress = UCase(MACAddress)
                strSN = MACAddress
                strSN = strSN.Replace(":", "8624")
                strSN = "MN" & strSN
                key.TextBox1.Text = strSN
            End If
        Catch exx As Exception
        End Try
    End Sub
#End Region

#Region "Decodificadores"

    'Proceso para Decodificar Cadenas
    Public Sub cod()
        'Separación 
        Dim strAlphaOnly As String = ""
        Dim strNumericOnly As String = ""
        Dim Separa1 As Long
        Dim Separa2 As Long
        Dim letras As Integer
        Dim H1 As String
        Dim H2 As String
        Try
            For Each strC As String In strSN
                If Char.IsDigit(strC) Then
                    strAlphaOnly &= strC
                Else
                    strNumericOnly &= strC
                End If
            Next
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
        strNum = strAlphaOnly
        strChar = strNumericOnly
        If Len(strNum) < 16 Then
        Else
            strNum = Mid(strNum, 1, 30)
        End If

        Dim ser As Integer = 0
        Dim cadpar As String = ""
        Dim cadnon As String = ""
        'Convertir a minuta
        Try
            For Each sertx As String In strNum
                If ser = 0 Then
                    cadpar &= sertx
                    ser = 1
                Else
                    cadnon &= sertx
                    ser = 0
                End If
            Next
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
        Try
            Separa1 = CDbl(cadpar) / 38
            Separa2 = CDbl(cadnon) / 67
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
        letras = Len(strChar)
        If letras < 2 Then letras = 4
        Separa1 = Separa1 / letras
        Separa2 = Separa2 / letras
        H1 = Hex(Separa1)
        H2 = Hex(Separa2)
        Try
            conse = Separa2.ToString & H2.ToString & Separa1.ToString & H1.ToString
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Sub


    Public Sub crearkey()
        'Rutina para crear la SubLlave en el Registro
        'La llave Software\VELRIDEX esta en HKEY_LOCAL_MACHINE
        Dim llaveNueva As RegistryKey
        Dim subLlave As String = "Software\VELRIDEX"
        llaveNueva = Registry.LocalMachine.CreateSubKey(subLlave)
    End Sub

    Public Sub crearvalue()
        'Rutina para crear la llave Registro
        'La llave Software\VELRIDEX esta en HKEY_LOCAL_MACHINE
        Dim subLlave As String = "Software\VELRIDEX"
        Dim keyName As String = "ksoft"
        Dim key As RegistryKey
        key = Registry.LocalMachine.OpenSubKey(subLlave, True)
        If key IsNot Nothing Then
            'no es nulo, por lo que se puede guardar
            key.SetValue(keyName, "", RegistryValueKind.String)
            key.SetValue("dat", "" & Date.Today & "", RegistryValueKind.String)
        Else
            'crear subkey y subfolder si no existe
            Call crearkey()
            'Rutina para crear la llave Registro
            Call crearvalue()
        End If
    End Sub

    Public Sub leerval()
        'Aqui leemos la llave de Registro Ksoft para ver si esta registrado
        'La valor encontrado se guarda en Variable Global: Regkey
        'La llave Software\VELRIDEX esta en HKEY_LOCAL_MACHINE
        Dim subLlave = "Software\VELRIDEX"
        Dim keyName As String = "ksoft"
        Dim key As RegistryKey
        key = Registry.LocalMachine.OpenSubKey(subLlave, False)
        If key IsNot Nothing Then
            'Hay llave lee el nombre de la clave
            Dim sb As New StringBuilder
            regkey = key.GetValue(keyName)
        Else
            'crear subkey y subfolder si no existe
            Call crearvalue()
            Call leerval()
        End If
    End Sub

    'Verificar Licencia
    Public Sub verifikey()
        'Verificar Llave
        If regkey = conse Then
            key.GroupBox1.Visible = False
            key.GroupBox2.Visible = False
            key.Timer1.Enabled = True
            About.Label2.Text = "LICENCIA LIBERADA"
            About.Label2.ForeColor = Color.Green
            key.ProgressBar2.Visible = True
            trialsis = 1
        Else
            trialsis = 0
            'entonces verifica el periodo de prueba
            leerdat()
        End If
    End Sub

    Public Sub registrar()
        Dim claveIngresada As String
        claveIngresada = key.TextBox2.Text
        If claveIngresada = conse Then
            'AQUI DE GRABAR EL REGISTRO
            Dim subLlave As String = "Software\VELRIDEX"
            Dim keyName As String = "ksoft"
            Dim key As RegistryKey
            key = Registry.LocalMachine.OpenSubKey(subLlave, True)
            If key IsNot Nothing Then
                'Hay llave graba el nombre de la clave
                key.SetValue(keyName, "" & claveIngresada & "", RegistryValueKind.String)
            End If
            MsgBox("Producto Registrado, Gracias por su Compra, El Sistema se Reiniciara", MsgBoxStyle.Information, "Registro")
            Application.Exit()
        Else
            MsgBox("La Llave Proporcionada no es Correcta, Favor de Verificarla", MsgBoxStyle.Critical, "Llave Incorrecta")
            key.TextBox2.Text = ""
            key.TextBox2.Focus()
        End If
    End Sub

    Public Sub leerdat()
        'Aqui leemos la llave de Registro DAt para ver si esta registrado
        'La valor encontrado se guarda en Variable Global: datekey
        'La llave Software\VELRIDEX esta en HKEY_LOCAL_MACHINE
        Dim subLlave = "Software\VELRIDEX"
        Dim keyName As String = "dat"
        Dim key As RegistryKey
        key = Registry.LocalMachine.OpenSubKey(subLlave, False)
        If key IsNot Nothing Then
            'Hay llave lee el nombre de la clave
            Dim sb As New StringBuilder
            datekey = key.GetValue(keyName)
            Call trialsist()
        Else
        End If
    End Sub

    Public Sub trialsist()
        Dim Hoy As Date = Date.Today
        Dim dias As Integer
        dias = DateDiff(DateInterval.Day, datekey, Hoy)
        If dias < 0 Then 'Si la fecha no pasa la Prueba consume Del Anterior
            Application.Exit()
        End If
        'Si Marca Mas de 15 dias de Prueba Cerramos el Sistema
        If dias >= 15 Then
            key.Label5.Text = "Evaluacion de Sistema Finalizado"
            key.ProgressBar1.Value = 15
            key.Button4.Visible = False
        Else
            key.Label5.Text = dias
            key.ProgressBar1.Value = dias
        End If
    End Sub

#End Region

#Region "Programa"
    'Si la Aplicación se esta ejecutando varias veces
    Public Sub noduplex()
        Dim ProcessArr() As System.Diagnostics.Process
        ProcessArr = System.Diagnostics.Process.GetProcessesByName(Application.ProductName.ToString)
        'Verificamos si esta en modo Debug
        If TESTKEY = 0 Then 'Modo Release
            'Mandamos llamar la rutina de conversion para Codificar cadena
            Call SerialSET()
            Call cod()
            Call leerval()
            Call verifikey()
        Else
            If ProcessArr.Length = 1 Then
                'Mandamos llamar la rutina de conversion para Codificar cadena
                Call SerialSET()
                Call cod()
                Call leerval()
                Call verifikey()
            Else
                MessageBox.Show("" & Application.ProductName.ToString & " Ya esta en Ejecucion.")
                Application.Exit()
            End If
        End If
    End Sub

    Public Sub SerialSET()
        Dim rutadb As String = ""
        Try
            rutadb = Application.StartupPath
            DBACC1 = New Data.OleDb.OleDbConnection("Provider=Microsoft.Jet.OLEDB.4.0;Data Source=" & rutadb & "\DB.mdb;Jet OLEDB:Database Password= <db-password>")
            DBACC1.Open()
        Catch ex As Exception
            MessageBox.Show(("Excepcion: " & ex.Message), "... Base Principal No Encontrada")
            Application.Exit()
            Exit Sub
        Finally
        End Try

        Dim reclod As New DataTable
        Dim ada As Data.OleDb.OleDbCommand
        ada = New Data.OleDb.OleDbCommand
        ada.Connection = DBACC1
        Dim adap As New Data.OleDb.OleDbDataAdapter
        ada.CommandText = "SELECT * from t_path where ID= '1'"
        adap = New Data.OleDb.OleDbDataAdapter(ada)
        Try
            adap.Fill(reclod)
            LASTSERIAL = reclod.Rows(0).Item("MC").ToString
        Catch ex As Exception
            MsgBox(ex.Message, MsgBoxStyle.OKOnly)
        End Try

        If LASTSERIAL = "" Then
            Call macserial()
            DBACC1.Close()
            Exit Sub
        End If

        Dim adapters As NetworkInterface() = NetworkInterface.GetAllNetworkInterfaces()
        Dim SERGET As String = ""
        Dim SERUPDATE As String = ""
        Dim cont As Integer = 1
        Dim adapter As NetworkInterface
        For Each adapter In adapters
            SERGET = adapter.GetPhysicalAddress().ToString
            If SERGET = LASTSERIAL Then
                Exit For
            End If
        Next
        If SERGET = LASTSERIAL Then
            'nada
        Else
            Call macserial()
            Exit Sub
        End If

        ''''Conversor ASCII 
        strSN = SERGET
        Dim strAlphaOnly As String = ""
        Dim strNumericOnly As String = ""
        Try
            For Each strC As String In strSN
                If Char.IsDigit(strC) Then
                    strAlphaOnly &= strC
                Else
                    strNumericOnly &= strC
                End If
            Next
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
        strSN = strNumericOnly & strSN & strAlphaOnly
        strSN = strSN.Replace(":", "1S9")
        strSN = strSN.Replace("-", "1E9")
        strSN = "M" & strSN
        strSN = "IRF647390" & strSN
        key.TextBox1.Text = strSN
        DBACC1.Close()
    End Sub

    Public Sub macserial()
        Try
            Dim adapters As NetworkInterface() = NetworkInterface.GetAllNetworkInterfaces()
            Dim mayor As String = ""
            Dim menor As String = ""
            Dim cont As Integer = 1
            Dim adapter As NetworkInterface
            For Each adapter In adapters
                If cont = 1 Then
                    mayor = adapter.GetPhysicalAddress().ToString
                    cont = cont + 1
                Else
                    menor = adapter.GetPhysicalAddress().ToString
                    If menor = "" Then
                        Exit For
                    End If
                    If menor < mayor Then
                        mayor = menor
                    End If
                End If
            Next

            Try
                Dim UpdateSER As Data.OleDb.OleDbCommand = New Data.OleDb.OleDbCommand
                UpdateSER.Connection = DBACC1
                UpdateSER.CommandText = "UPDATE t_path SET MC = ? where ID = '1'"
                UpdateSER.Parameters.AddWithValue("@MC", mayor)
                UpdateSER.ExecuteNonQuery()
            Catch ex As Exception
            End Try

            ''''Conversor ASCII 
            strSN = mayor
            Dim strAlphaOnly As String = ""
            Dim strNumericOnly As String = ""
            Try
                For Each strC As String In strSN
                    If Char.IsDigit(strC) Then
                        strAlphaOnly &= strC
                    Else
                        strNumericOnly &= strC
                    End If
                Next
            Catch ex As Exception
                MsgBox(ex.Message)
            End Try
            strSN = strNumericOnly & strSN & strAlphaOnly
            strSN = strSN.Replace(":", "1S9")
            strSN = strSN.Replace("-", "1E9")
            strSN = "M" & strSN
            strSN = "IRF647390" & strSN
            key.TextBox1.Text = strSN
        Catch ex As Exception
            MsgBox(ex.Message, MsgBoxStyle.OKOnly)
        End Try
    End Sub

#End Region
End Module
