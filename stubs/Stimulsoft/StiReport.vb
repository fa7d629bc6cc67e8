' STAND-IN for the Stimulsoft Reports component (Stimulsoft.Report.StiReport), the commercial report
' renderer and designer behind Mainmenu.StiReport2, which cannot be had here. It is compiled as source
' into the program. Only the members src/MODreportes.vb and src/MODIMPRESION.vb call are here.
' A template (.mrt) is a plain XML file: <StiReport Name="..."> with <Variable Name="..."/> items
' (labels) or <DataSource Name="..."><Table Name="..."/></DataSource> (reports); see
' src/Reportes/REPMOD. Show opens a plain window listing every row of the registered tables the
' dictionary knows (ImportXMLSchema, Synchronize); Design opens a window showing the template and its
' variables; Print renders no label, so it writes each copy into
' StartupPath/Impresiones/<printer>.txt.
Imports System.ComponentModel
Imports System.IO
Imports System.Linq
Imports System.Text
Imports System.Xml.Linq

Namespace Global.Stimulsoft.Report

    Public Class StiReport
        Inherits Component

        Private file As String = ""
        Private template As XDocument
        Private ReadOnly data As New List(Of KeyValuePair(Of String, DataSet))
        Private ReadOnly variables As New Dictionary(Of String, Object)(StringComparer.OrdinalIgnoreCase)
        Private compiled As Boolean

        Public Sub New()
            Dictionary = New StiDictionary(Me)
            PrinterSettings = New StiPrinterSettings
        End Sub

        Public ReadOnly Property Dictionary As StiDictionary
        Public ReadOnly Property PrinterSettings As StiPrinterSettings
        Public Property Collate As Boolean = True

        ''' <summary>The template's name: its Name attribute, else the file name.</summary>
        Private ReadOnly Property ReportName As String
            Get
                Dim name As String = Nothing
                If template IsNot Nothing Then name = CStr(template.Root.Attribute("Name"))
                If String.IsNullOrEmpty(name) Then name = Path.GetFileNameWithoutExtension(file)
                Return name
            End Get
        End Property

        ''' <summary>Reads a template, replacing the one loaded before with its data and variables.
        ''' A missing or unreadable file throws, as the real Load does.</summary>
        Public Sub Load(ByVal path As String)
            Dim local As String = path.Replace("\"c, System.IO.Path.DirectorySeparatorChar)
            Dim doc As XDocument = XDocument.Parse(System.IO.File.ReadAllText(local))
            file = local
            template = doc
            data.Clear()
            Dictionary.DataSources.Clear()
            variables.Clear()
            compiled = False
            For Each v As XElement In doc.Root.Descendants("Variable")
                variables(CStr(v.Attribute("Name"))) = If(CStr(v.Attribute("Value")), "")
            Next
        End Sub

        Public Sub RegData(ByVal name As String, ByVal dataSet As DataSet)
            data.Add(New KeyValuePair(Of String, DataSet)(name, dataSet))
        End Sub

        Public Sub Compile()
            If template Is Nothing Then Throw New InvalidOperationException("No hay plantilla cargada.")
            compiled = True
        End Sub

        ''' <summary>A variable of the template. Only variables the template declares can be set.</summary>
        Default Public Property Item(ByVal name As String) As Object
            Get
                Dim value As Object = Nothing
                variables.TryGetValue(name, value)
                Return value
            End Get
            Set(ByVal value As Object)
                If Not compiled Then Throw New InvalidOperationException("El reporte no esta compilado.")
                If Not variables.ContainsKey(name) Then Throw New ArgumentException("La plantilla " & ReportName & " no declara la variable " & name & ".")
                variables(name) = value
            End Set
        End Property

        Friend ReadOnly Property Registered As List(Of KeyValuePair(Of String, DataSet))
            Get
                Return data
            End Get
        End Property

        ''' <summary>A plain preview: one list per registered table the dictionary knows, every row (empty tables left out).</summary>
        Public Sub Show()
            Dim frm As New Form With {.Text = ReportName, .Width = 900, .Height = 600, .StartPosition = FormStartPosition.CenterScreen}
            Dim panel As New FlowLayoutPanel With {.Dock = DockStyle.Fill, .AutoScroll = True, .FlowDirection = FlowDirection.TopDown, .WrapContents = False}
            For Each reg As KeyValuePair(Of String, DataSet) In data
                For Each table As DataTable In reg.Value.Tables
                    If table.Rows.Count = 0 OrElse Not Dictionary.DataSources.Contains(reg.Key & "." & table.TableName) Then Continue For
                    panel.Controls.Add(New Label With {.Text = reg.Key & "." & table.TableName & " (" & table.Rows.Count & ")", .AutoSize = True, .Font = New Font(frm.Font, FontStyle.Bold)})
                    Dim lv As New ListView With {.Name = table.TableName, .View = View.Details, .FullRowSelect = True, .GridLines = True, .Width = 850, .Height = 40 + 18 * Math.Min(table.Rows.Count, 12)}
                    For Each col As DataColumn In table.Columns
                        lv.Columns.Add(col.ColumnName, 120)
                    Next
                    For Each row As DataRow In table.Rows
                        lv.Items.Add(New ListViewItem(row.ItemArray.Select(Function(v) v.ToString()).ToArray()))
                    Next
                    panel.Controls.Add(lv)
                Next
            Next
            frm.Controls.Add(panel)
            frm.Show()
        End Sub

        ''' <summary>A plain designer window: the template text and the variables' values.</summary>
        Public Sub Design()
            Dim text As New StringBuilder
            text.AppendLine(If(template Is Nothing, "", template.ToString()))
            text.AppendLine()
            For Each v As KeyValuePair(Of String, Object) In variables
                text.AppendLine(v.Key & " = " & Convert.ToString(v.Value))
            Next
            Dim frm As New Form With {.Text = "Diseño: " & ReportName, .Width = 700, .Height = 500, .StartPosition = FormStartPosition.CenterScreen}
            frm.Controls.Add(New TextBox With {.Name = "Plantilla", .Multiline = True, .ReadOnly = True, .ScrollBars = ScrollBars.Both, .Dock = DockStyle.Fill, .Font = New Font(FontFamily.GenericMonospace, 9), .Text = text.ToString()})
            frm.Show()
        End Sub

        ''' <summary>Nothing is rendered: each copy is appended to Impresiones/&lt;printer&gt;.txt beside the
        ''' program. An empty printer name stands for the default printer.</summary>
        Public Sub Print()
            If template Is Nothing Then Throw New InvalidOperationException("No hay plantilla cargada.")
            If PrinterSettings.ShowDialog Then
                Using dlg As New PrintDialog
                    PrinterSettings.PrintDialogResult = dlg.ShowDialog()
                End Using
            End If
            If PrinterSettings.PrintDialogResult <> DialogResult.OK Then Exit Sub
            Dim printer As String = If(PrinterSettings.PrinterName, "")
            Dim fileName As String = If(printer = "", "Predeterminada", printer)
            For Each c As Char In System.IO.Path.GetInvalidFileNameChars()
                fileName = fileName.Replace(c, "_"c)
            Next
            Dim folder As String = System.IO.Path.Combine(Application.StartupPath, "Impresiones")
            Directory.CreateDirectory(folder)
            Dim page As New StringBuilder
            page.AppendLine("Plantilla: " & ReportName)
            page.AppendLine("Impresora: " & printer)
            page.AppendLine("Codigo: " & Convert.ToString(Item("Codigo")))
            page.AppendLine("Descripcion: " & Convert.ToString(Item("Descripcion")))
            page.AppendLine("----")
            For copy As Integer = 1 To PrinterSettings.Copies
                System.IO.File.AppendAllText(System.IO.Path.Combine(folder, fileName & ".txt"), page.ToString())
            Next
        End Sub
    End Class

    Public Class StiDictionary
        Private ReadOnly report As StiReport

        Friend Sub New(ByVal report As StiReport)
            Me.report = report
        End Sub

        ''' <summary>The tables the dictionary knows, as "DataSet.Table".</summary>
        Friend ReadOnly Property DataSources As New List(Of String)

        Public Sub ImportXMLSchema(ByVal dataSet As DataSet)
            Add(dataSet.DataSetName, dataSet)
        End Sub

        ''' <summary>Adds the registered data's tables the dictionary does not know yet.</summary>
        Public Sub Synchronize()
            For Each reg As KeyValuePair(Of String, DataSet) In report.Registered
                Add(reg.Key, reg.Value)
            Next
        End Sub

        Private Sub Add(ByVal name As String, ByVal dataSet As DataSet)
            For Each table As DataTable In dataSet.Tables
                If Not DataSources.Contains(name & "." & table.TableName) Then DataSources.Add(name & "." & table.TableName)
            Next
        End Sub
    End Class

    Public Class StiPrinterSettings
        Public Property Copies As Integer = 1
        Public Property Collate As Boolean = True
        Public Property PrinterName As String = ""
        Public Property ShowDialog As Boolean = True
        Public Property PrintDialogResult As DialogResult = DialogResult.OK
    End Class

End Namespace
