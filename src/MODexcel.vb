' Exports the rows of four forms' ListViews to new Excel workbooks through Office Interop, and
' imports product codes and descriptions from .xls files. Each export routine writes a bold header
' row, copies the ListView subitems into a two-dimensional string array and assigns that array to
' the sheet in one range write starting at row 2. Importing has two stages. First, cargarexcel
' with loadRange (an OLE DB query) or importararti (an Interop cell-by-cell read) fills
' importarexcel.DataGridView1. Then altaprodex reads columns 0 and 1 of that grid and inserts each
' code that is not yet in t_productos, using OleDb or SqlClient depending on load.TIPCON.
Imports System.Data.OleDb
Imports System.IO
Imports Microsoft.Office.Interop.Excel
Imports System.Globalization
Module MODexcel
    ''' <summary>
    ''' Builds a client sheet from clientes.ListView1 with seven headed columns, A to G.
    ''' </summary>
    Sub exclientes()
        Dim filas As Integer = clientes.ListView1.Items.Count
        ' With an empty list no Excel instance is started at all.
        If filas = 0 Then
            MsgBox(" No existen Registros a Exportar", MsgBoxStyle.Information)
            Exit Sub
        Else
            Dim Exapp As Microsoft.Office.Interop.Excel.Application
            ' Late-bound creation of a new Excel process. It is made visible at once, so the user
            ' sees the sheet while it fills.
            Exapp = CreateObject("Excel.Application", "")
            Exapp.Visible = True
            Dim rango1 As Microsoft.Office.Interop.Excel.Range

            Dim xlHoja As Microsoft.Office.Interop.Excel.Worksheet
            ' aquí creamos el libro en el cual vamos a trabajar
            Dim xllibro As Microsoft.Office.Interop.Excel.Workbook
            xllibro = Exapp.Workbooks.Add()
            ' apuntamos a la hoja activa que será la primera
            xlHoja = xllibro.ActiveSheet

            'Encabezado
            xlHoja.Cells(1, 1).Value = "ID"
            xlHoja.Cells(1, 2).Value = "Nombre"
            xlHoja.Cells(1, 3).Value = "Direccion"
            xlHoja.Cells(1, 4).Value = "RFC"
            xlHoja.Cells(1, 5).Value = "Contacto"
            xlHoja.Cells(1, 6).Value = "Telefono"
            xlHoja.Cells(1, 7).Value = "E-mail"

            'Formateamos la cabecera
            Dim ran As Range
            ' A1:G1 spans exactly the seven header cells written above.
            ran = xlHoja.Range("A1", "G1")
            ran.Font.Bold = True
            ran.VerticalAlignment = XlVAlign.xlVAlignCenter

            ran = Nothing

            ' declaramos la matriz que le pasaremos a la hoja de cálculo.
            Dim matriz(filas, 7) As String
            ' matriz is sized (filas, 7), which gives filas+1 rows and 8 columns, and each item
            ' fills indexes 0 to 7. Only the first seven columns fit the A:G target range, and the
            ' extra row stays empty outside it.
            Dim row As Integer = 0
            Dim lista As ListViewItem
            For Each lista In clientes.ListView1.Items
                matriz(row, 0) = lista.SubItems(0).Text
                matriz(row, 1) = lista.SubItems(1).Text
                matriz(row, 2) = lista.SubItems(2).Text
                matriz(row, 3) = lista.SubItems(3).Text
                matriz(row, 4) = lista.SubItems(4).Text
                matriz(row, 5) = lista.SubItems(5).Text
                matriz(row, 6) = lista.SubItems(6).Text
                matriz(row, 7) = lista.SubItems(7).Text
                row = row + 1
            Next
            ' After the loop row equals the item count. Adding one gives the last sheet row,
            ' because data starts at row 2. For example, 3 items give row = 4 and the target range
            ' A2:G4.
            row = row + 1
            ' One array assignment writes every cell in a single Interop call instead of one call
            ' per cell.
            xlHoja.Range("A2", "G" & row).Value = matriz

            rango1 = xlHoja.Range("A1", "G1")
            ' Autofitting the header row's entire columns also sizes them to the data below.
            rango1.EntireColumn.AutoFit()

            'esta función hace que el ancho de la columna se adapte al texto
            'ahora le mostramos el libro al usuario
            Exapp.Visible = True
            ' UserControl hands the instance to the user before the local references are cleared
            ' and Quit is called.
            Exapp.UserControl = True
            rango1 = Nothing
            xlHoja = Nothing
            xllibro = Nothing
            Exapp.Quit()
            Exapp = Nothing

        End If
    End Sub
    ''' <summary>
    ''' Same export pattern for products from productos.ListView1, with nine columns, A to I.
    ''' </summary>
    Sub exarticulos()
        Dim filas As Integer
        Dim cultura As Object
        Dim Exapp As New Microsoft.Office.Interop.Excel.Application
        cultura = System.Threading.Thread.CurrentThread.CurrentCulture
        ' Excel calls run under en-US for the whole export. The previous culture is kept in
        ' cultura.
        System.Threading.Thread.CurrentThread.CurrentCulture = New System.Globalization.CultureInfo("en-US")
        filas = productos.ListView1.Items.Count
        ' No Exit Sub here, so both branches reach the culture restore at the end.
        If filas = 0 Then
            MsgBox("No existen Registros a Exportar", MsgBoxStyle.Information)
        Else
            Exapp = CreateObject("Excel.Application", "")
            Exapp.Visible = True
            Dim rango1 As Microsoft.Office.Interop.Excel.Range

            Dim xlHoja As Microsoft.Office.Interop.Excel.Worksheet
            ' aquí creamos el libro en el cual vamos a trabajar
            Dim xllibro As Microsoft.Office.Interop.Excel.Workbook
            xllibro = Exapp.Workbooks.Add()
            ' apuntamos a la hoja activa que será la primera
            xlHoja = xllibro.ActiveSheet

            'Encabezado
            xlHoja.Cells(1, 1).Value = "Codigo"
            xlHoja.Cells(1, 2).Value = "Categoria"
            xlHoja.Cells(1, 3).Value = "Descripcion"
            xlHoja.Cells(1, 4).Value = "Proveedor"
            xlHoja.Cells(1, 5).Value = "Medida"
            xlHoja.Cells(1, 6).Value = "Costo"
            xlHoja.Cells(1, 7).Value = "Precio Venta"
            xlHoja.Cells(1, 8).Value = "Punto de Reorden"
            xlHoja.Cells(1, 9).Value = "Stock"
            'Formateamos la cabecera
            Dim ran As Range
            ' The header range A1:I1 matches the nine header cells.
            ran = xlHoja.Range("A1", "I1")
            ran.Font.Bold = True
            ran.VerticalAlignment = XlVAlign.xlVAlignCenter

            ran = Nothing

            ' declaramos la matriz que le pasaremos a la hoja de cálculo.
            Dim matriz(filas, 9) As String
            Dim row As Integer = 0
            Dim lista As ListViewItem
            For Each lista In productos.ListView1.Items
                matriz(row, 0) = lista.SubItems(0).Text
                matriz(row, 1) = lista.SubItems(1).Text
                matriz(row, 2) = lista.SubItems(2).Text
                matriz(row, 3) = lista.SubItems(3).Text
                matriz(row, 4) = lista.SubItems(4).Text
                matriz(row, 5) = lista.SubItems(5).Text
                matriz(row, 6) = lista.SubItems(6).Text
                matriz(row, 7) = lista.SubItems(7).Text
                matriz(row, 8) = lista.SubItems(8).Text
                row = row + 1
            Next
            ' With 5 items row becomes 6, so the data goes to A2:I6.
            row = row + 1
            xlHoja.Range("A2", "I" & row).Value = matriz

            rango1 = xlHoja.Range("A1", "I1")
            rango1.EntireColumn.AutoFit()

            'esta función hace que el ancho de la columna se adapte al texto
            'ahora le mostramos el libro al usuario
            Exapp.Visible = True
            Exapp.UserControl = True
            rango1 = Nothing
            xlHoja = Nothing
            xllibro = Nothing
            Exapp.Quit()
            Exapp = Nothing
        End If
        ' Puts back the culture saved in cultura. This runs whether or not there were rows to
        ' export.
        System.Threading.Thread.CurrentThread.CurrentCulture = cultura
    End Sub
    ''' <summary>
    ''' Same export pattern for stock.ListView1: seven columns, A to G, with no cost or price
    ''' columns.
    ''' </summary>
    Sub exstock()
        Dim filas As Integer = stock.ListView1.Items.Count
        If filas = 0 Then
            MsgBox("No existen Registros a Exportar", MsgBoxStyle.Information)
            Exit Sub
        Else
            Dim Exapp As Microsoft.Office.Interop.Excel.Application
            Exapp = CreateObject("Excel.Application", "")
            Exapp.Visible = True
            Dim rango1 As Microsoft.Office.Interop.Excel.Range

            Dim xlHoja As Microsoft.Office.Interop.Excel.Worksheet
            ' aquí creamos el libro en el cual vamos a trabajar
            Dim xllibro As Microsoft.Office.Interop.Excel.Workbook
            xllibro = Exapp.Workbooks.Add()
            ' apuntamos a la hoja activa que será la primera
            xlHoja = xllibro.ActiveSheet

            'Encabezado
            xlHoja.Cells(1, 1).Value = "Codigo"
            xlHoja.Cells(1, 2).Value = "Categoria"
            xlHoja.Cells(1, 3).Value = "Descripcion"
            xlHoja.Cells(1, 4).Value = "Proveedor"
            xlHoja.Cells(1, 5).Value = "Medida"
            xlHoja.Cells(1, 6).Value = "Punto de Reorden"
            xlHoja.Cells(1, 7).Value = "Stock"

            'Formateamos la cabecera
            Dim ran As Range
            ran = xlHoja.Range("A1", "G1")
            ran.Font.Bold = True
            ran.VerticalAlignment = XlVAlign.xlVAlignCenter

            ran = Nothing

            ' declaramos la matriz que le pasaremos a la hoja de cálculo.
            Dim matriz(filas, 7) As String
            ' matriz(filas, 7) has eight columns, and subitems 0 to 6 fill the seven that the A:G
            ' range uses.
            Dim row As Integer = 0
            Dim lista As ListViewItem
            For Each lista In stock.ListView1.Items
                matriz(row, 0) = lista.SubItems(0).Text
                matriz(row, 1) = lista.SubItems(1).Text
                matriz(row, 2) = lista.SubItems(2).Text
                matriz(row, 3) = lista.SubItems(3).Text
                matriz(row, 4) = lista.SubItems(4).Text
                matriz(row, 5) = lista.SubItems(5).Text
                matriz(row, 6) = lista.SubItems(6).Text
                row = row + 1
            Next
            ' Item count plus one gives the last target row, because row 1 holds the header.
            row = row + 1
            xlHoja.Range("A2", "G" & row).Value = matriz

            rango1 = xlHoja.Range("A1", "G1")
            rango1.EntireColumn.AutoFit()

            'esta función hace que el ancho de la columna se adapte al texto
            'ahora le mostramos el libro al usuario
            Exapp.Visible = True
            Exapp.UserControl = True
            rango1 = Nothing
            xlHoja = Nothing
            xllibro = Nothing
            Exapp.Quit()
            Exapp = Nothing
        End If
    End Sub
    ''' <summary>
    ''' Same export pattern for suppliers from proveedores.ListView1, seven columns, A to G.
    ''' </summary>
    Sub exprov()
        Dim filas As Integer = proveedores.ListView1.Items.Count
        If filas = 0 Then
            MsgBox("No existen Registros a Exportar", MsgBoxStyle.Information)
            Exit Sub
        Else
            Dim Exapp As Microsoft.Office.Interop.Excel.Application
            Exapp = CreateObject("Excel.Application", "")
            Exapp.Visible = True
            Dim rango1 As Microsoft.Office.Interop.Excel.Range

            Dim xlHoja As Microsoft.Office.Interop.Excel.Worksheet
            ' aquí creamos el libro en el cual vamos a trabajar
            Dim xllibro As Microsoft.Office.Interop.Excel.Workbook
            xllibro = Exapp.Workbooks.Add()
            ' apuntamos a la hoja activa que será la primera
            xlHoja = xllibro.ActiveSheet

            'Encabezado
            xlHoja.Cells(1, 1).Value = "N° Proveedor"
            xlHoja.Cells(1, 2).Value = "Nombre"
            xlHoja.Cells(1, 3).Value = "Direccion"
            xlHoja.Cells(1, 4).Value = "Contacto"
            xlHoja.Cells(1, 5).Value = "Telefono"
            xlHoja.Cells(1, 6).Value = "Cuenta Bancaria"
            xlHoja.Cells(1, 7).Value = "E-mail"

            'Formateamos la cabecera
            Dim ran As Range
            ran = xlHoja.Range("A1", "G1")
            ran.Font.Bold = True
            ran.VerticalAlignment = XlVAlign.xlVAlignCenter

            ran = Nothing

            ' declaramos la matriz que le pasaremos a la hoja de cálculo.
            Dim matriz(filas, 7) As String
            ' Seven subitems per item are copied into columns 0 to 6 of an eight-column array.
            Dim row As Integer = 0
            Dim lista As ListViewItem
            For Each lista In proveedores.ListView1.Items
                matriz(row, 0) = lista.SubItems(0).Text
                matriz(row, 1) = lista.SubItems(1).Text
                matriz(row, 2) = lista.SubItems(2).Text
                matriz(row, 3) = lista.SubItems(3).Text
                matriz(row, 4) = lista.SubItems(4).Text
                matriz(row, 5) = lista.SubItems(5).Text
                matriz(row, 6) = lista.SubItems(6).Text
                row = row + 1
            Next
            ' For 2 suppliers row becomes 3, so the range is A2:G3.
            row = row + 1
            xlHoja.Range("A2", "G" & row).Value = matriz

            rango1 = xlHoja.Range("A1", "G1")
            rango1.EntireColumn.AutoFit()

            'esta función hace que el ancho de la columna se adapte al texto
            'ahora le mostramos el libro al usuario
            Exapp.Visible = True
            Exapp.UserControl = True
            rango1 = Nothing
            xlHoja = Nothing
            xllibro = Nothing
            Exapp.Quit()
            Exapp = Nothing
        End If
    End Sub
    ''' <summary>
    ''' Lets the user pick an .xls file and loads a fixed block of its sheet into
    ''' importarexcel.DataGridView1 through loadRange.
    ''' </summary>
    Sub cargarexcel()
        Dim nombreHoja As String
        Dim dialogo As New OpenFileDialog()
        dialogo.InitialDirectory = System.Windows.Forms.Application.StartupPath
        dialogo.Filter = "Libros de Excel (*.xls)|*.xls"
        dialogo.FilterIndex = 1
        Dim archivo As String = ""
        Dim cRango As String
        ' On Cancel archivo keeps its initial empty value, and the check below stops the routine.
        If dialogo.ShowDialog() = Windows.Forms.DialogResult.OK Then
            archivo = dialogo.FileName
        End If
        If archivo = "" Then
            MsgBox("Selecciona una Archivo Valido.", MsgBoxStyle.Information)
            Exit Sub
        Else
            ' The sheet name comes from the import form's text box. It must match a sheet in the
            ' workbook, or the OLE DB query in loadRange fails and its message is shown.
            nombreHoja = importarexcel.TextBox1.Text
            ' Only columns A and B of the first 1000 rows are read, matching the code and
            ' description that altaprodex later takes from grid columns 0 and 1.
            cRango = "A1:B1000"
            'Cargar Datos Desde Excel
            If nombreHoja = "" Then
                MsgBox("Asignar el Nombre de Libro", MsgBoxStyle.Information)
                Exit Sub
            Else
                'Enviamos al método loadRange() el origen de los datos, el nombre de la hoja,
                'y el rango a cargar en el datagrid
                loadRange(archivo, nombreHoja, cRango, importarexcel.DataGridView1)

            End If
        End If
    End Sub
    ''' <summary>
    ''' Reads a sheet range through the Jet OLE DB provider as if it were a table and binds the
    ''' result to the given grid.
    ''' </summary>
    Sub loadRange(ByVal sFileName As String, ByVal sSheetName As String, ByVal sRange As String, ByVal dv As DataGridView)
        'Chequeamos que el archivo exista realmente
        Try
            ' A missing file gets its own message. Any failure while connecting or querying is
            ' caught below and shown as a critical message.
            If File.Exists(sFileName) Then
                'Creamos una cadena de conexion con nuestro archivo
                Dim cadenaConexion As String = "provider=Microsoft.Jet.OLEDB.4.0; data source=" & sFileName & "; Extended Properties=Excel 8.0;"
                'Instanciamos un objeto de tipo OleDB
                Dim conCalc As New OleDbConnection(cadenaConexion)
                ' Definimos nuestra sentencia Select
                Dim sSelect As String = "select * from [" & sSheetName & "$" & sRange & "]"
                'Creamos el adaptador para poder obtener los datos
                Dim daCalc As New OleDbDataAdapter(sSelect, conCalc)
                'Creamos un dataset donde llenaremos con los datos obtenidos
                Dim dtsCalc As New System.Data.DataSet()
                'Llenamos el dataset utilizando el adaptador
                daCalc.Fill(dtsCalc)
                ' Fill opens and closes a closed connection by itself, so this Close mainly keeps
                ' the connection from staying open if it was opened elsewhere.
                conCalc.Close()
                'Definimos el origen de datos que utilizara el datagridview, en este caso el resultado de la hoja de cálculo
                dv.DataSource = dtsCalc
                ' A DataSet can hold several tables, so DataMember names the single table that
                ' Fill created for the grid to show.
                dv.DataMember = dtsCalc.Tables(0).TableName
            Else
                MsgBox("No se ha encontrado el archivo: " & sFileName, MsgBoxStyle.Exclamation)
            End If
        Catch ex As Exception
            MsgBox(ex.Message, MsgBoxStyle.Critical)
        End Try
    End Sub
    ''' <summary>
    ''' Inserts each grid row whose code is not already in t_productos, filling the other product
    ''' fields with fixed defaults, and counts the codes it skips.
    ''' </summary>
    Sub altaprodex()
        Dim descripcion As String
        Dim codigo As String
        Dim ultimafila As Integer
        Dim i As Integer

        ' The last grid row is left out. With 6 grid rows, indexes 0 to 4 are processed.
        ultimafila = importarexcel.DataGridView1.Rows.Count - 2
        Dim dt As New System.Data.DataTable
        Dim descartados As Integer
        descartados = 0
        ' TIPCON 1 selects the OleDb connection load.DBACC. Any other value uses the SQL Server
        ' connection load.BDEXP. The two branches differ only in provider classes and parameter
        ' syntax.
        If load.TIPCON = 1 Then
            Dim cmd As New OleDb.OleDbCommand
            Dim da As New OleDb.OleDbDataAdapter

            ' Fill would open a closed connection, but ExecuteNonQuery does not, so DBACC must
            ' already be open when the insert runs.
            cmd.Connection = load.DBACC

            For i = 0 To ultimafila
                codigo = importarexcel.DataGridView1.Rows.Item(i).Cells(0).Value.ToString()

                ' Rows with an empty code are skipped silently and are not counted as discarded.
                If codigo = "" Then
                Else
                    ' dt is shared across rows. Clearing it makes the count below reflect
                    ' only the current code.
                    dt.Rows.Clear()
                    ' OleDb binds "?" placeholders by position, so the parameter names here are
                    ' labels only and the order of AddWithValue calls is what matters.
                    cmd.CommandText = "SELECT * from t_productos where Codigo = ?"
                    cmd.Parameters.Clear()
                    cmd.Parameters.AddWithValue("@Codigo", codigo)
                    da = New OleDb.OleDbDataAdapter(cmd)
                    da.Fill(dt)
                    If dt.Rows.Count = 0 Then
                        ' An empty description cell (Nothing from Excel's loader) gives "".
                        descripcion = Convert.ToString(importarexcel.DataGridView1.Rows.Item(i).Cells(1).Value)
                        ' New products get category, supplier and measure '1' and zero cost,
                        ' price, minimum stock and quantity. The two placeholders take the code
                        ' first, then the description.
                        cmd.CommandText = " INSERT INTO t_productos ([Codigo],[Categoria], [Descripcion], [Proveedor], [Medida], [Costo], [Precio_Venta], [Inventario_Minimo], [Cantidad] ) Values (?,'1',?,'1','1','0.00','0.00','0','0')"
                        cmd.Parameters.Clear()
                        cmd.Parameters.AddWithValue("@Codigo", codigo)
                        cmd.Parameters.AddWithValue("@Descripcion", descripcion)
                        cmd.ExecuteNonQuery()

                    Else
                        ' An existing code leaves the stored product untouched and only raises the
                        ' discard count.
                        descartados = descartados + 1
                    End If
                End If
            Next
        Else
            Dim cmd As New SqlClient.SqlCommand
            Dim da As New SqlClient.SqlDataAdapter

            ' As in the OleDb branch, the connection must already be open for ExecuteNonQuery.
            cmd.Connection = load.BDEXP

            For i = 0 To ultimafila
                codigo = importarexcel.DataGridView1.Rows.Item(i).Cells(0).Value.ToString()

                If codigo = "" Then
                Else

                    ' Clearing the shared table keeps a previous code's match from counting for
                    ' this one.
                    dt.Rows.Clear()
                    ' SqlClient binds by name, so @Codigo here must match the parameter name added
                    ' below.
                    cmd.CommandText = "SELECT * from t_productos where Codigo = @Codigo"
                    cmd.Parameters.Clear()
                    cmd.Parameters.AddWithValue("@Codigo", codigo)
                    da = New SqlClient.SqlDataAdapter(cmd)
                    da.Fill(dt)
                    If dt.Rows.Count = 0 Then
                        descripcion = Convert.ToString(importarexcel.DataGridView1.Rows.Item(i).Cells(1).Value)
                        ' Same defaults as the OleDb insert, with named parameters instead of
                        ' positional ones.
                        cmd.CommandText = " INSERT INTO t_productos ([Codigo],[Categoria], [Descripcion], [Proveedor], [Medida], [Costo], [Precio_Venta], [Inventario_Minimo], [Cantidad] ) Values (@Codigo,'1',@Descripcion,'1','1','0.00','0.00','0','0')"
                        cmd.Parameters.Clear()
                        cmd.Parameters.AddWithValue("@Codigo", codigo)
                        cmd.Parameters.AddWithValue("@Descripcion", descripcion)
                        cmd.ExecuteNonQuery()
                    Else
                        descartados = descartados + 1
                    End If
                End If
            Next
        End If

        ' The summary is shown even when every row was skipped or empty.
        MsgBox("Proceso Finalizado....", MsgBoxStyle.Information)
        If descartados > 0 Then
            MsgBox(descartados & " Articulos fueron descartados porque su codigo ya existia en la Base de Datos...", MsgBoxStyle.Information)
        End If

        productolist()
        ' Disposing the import form closes it after the product list has been refreshed.
        importarexcel.Dispose()
        Exit Sub
    End Sub
    ''' <summary>
    ''' Reads codes and descriptions from a chosen sheet through Excel Interop, row by row, and
    ''' appends them to importarexcel.DataGridView1 for altaprodex to insert.
    ''' </summary>
    Sub importararti()
        Dim cultura As Object
        cultura = System.Threading.Thread.CurrentThread.CurrentCulture
        ' Under en-US, a numeric cell value converted to String uses a period for decimals,
        ' whatever the user's regional setting.
        System.Threading.Thread.CurrentThread.CurrentCulture = New System.Globalization.CultureInfo("en-US")
        ' The grid is disabled while rows are appended. Every exit path re-enables it and restores
        ' the saved culture.
        importarexcel.DataGridView1.Enabled = False
        Dim celdacodigo As String
        Dim celdadescripcion As String
        Dim file_selected As String = ""
        Dim dialogo As New OpenFileDialog
        dialogo.InitialDirectory = System.Windows.Forms.Application.StartupPath
        dialogo.Filter = "Libros de Excel (*.xls)|*.xls"
        dialogo.FilterIndex = 1
        If dialogo.ShowDialog() = Windows.Forms.DialogResult.OK Then
            file_selected = dialogo.FileName
        End If
        ' A cancelled dialog leaves file_selected empty and returns without starting Excel.
        If file_selected = "" Then
            importarexcel.DataGridView1.Enabled = True
            System.Threading.Thread.CurrentThread.CurrentCulture = cultura
            Exit Sub
        Else
            Dim libro As Workbook
            Dim hoja_xls As Worksheet
            Dim aplicacion As Microsoft.Office.Interop.Excel.Application
            Dim error_excel As String
            Dim nombreHoja As String = importarexcel.TextBox1.Text
            aplicacion = New Microsoft.Office.Interop.Excel.Application
            libro = aplicacion.Workbooks.Open(file_selected)
            Try
                ' Indexing Sheets by a name that does not exist throws. The handler then closes
                ' the workbook and Excel before leaving.
                hoja_xls = libro.Sheets(nombreHoja)
            Catch ex As Exception
                MsgBox("La hoja especificada no existe en el archivo seleccionado")
                libro.Close()
                aplicacion.Quit()
                importarexcel.DataGridView1.Enabled = True
                System.Threading.Thread.CurrentThread.CurrentCulture = cultura
                Exit Sub
            End Try
            error_excel = ""
            Dim i As Integer = 1
            Dim codigo As String
            Dim descripcion As String
            ' The loop starts at row 1, so a header row in the sheet is imported as data as well.
            Do While error_excel = ""
                ' Leemos la referencia y el nombre
                celdacodigo = "A" & i.ToString()
                celdadescripcion = "B" & i.ToString()
                ' An empty cell yields Nothing. Compared with "=" a Nothing string equals "", so
                ' an empty or blank-text code in column A ends the loop.
                codigo = hoja_xls.Range(celdacodigo).Value
                descripcion = hoja_xls.Range(celdadescripcion).Value
                ' The first empty code stops reading, so codes listed after a gap are never read.
                If codigo = Nothing Then
                    error_excel = "salir"
                Else
                    ' The code goes to grid column 0 and the description to column 1, the cells
                    ' altaprodex reads.
                    importarexcel.DataGridView1.Rows.Add(codigo, descripcion)
                End If
                i += 1
            Loop
            importarexcel.DataGridView1.PerformLayout()
            ' Errors while closing the workbook or quitting Excel are ignored, so the rows already
            ' added still count as imported.
            Try
                libro.Close()
                aplicacion.Quit()
            Catch ex As Exception
            End Try
            importarexcel.DataGridView1.Enabled = True
            System.Threading.Thread.CurrentThread.CurrentCulture = cultura
        End If
    End Sub
End Module
