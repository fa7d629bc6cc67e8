'''<summary>
'''Represents a strongly typed in-memory cache of data.
'''</summary>
<Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0"),  _
 Global.System.Serializable(),  _
 Global.System.ComponentModel.DesignerCategoryAttribute("code"),  _
 Global.System.ComponentModel.ToolboxItem(true),  _
 Global.System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedDataSetSchema"),  _
 Global.System.Xml.Serialization.XmlRootAttribute("CajaExpressDataSet"),  _
 Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.DataSet")>  _
Partial Public Class CajaExpressDataSet
    Inherits Global.System.Data.DataSet
    
    Private tablet_abono As t_abonoDataTable
    
    Private tablet_articulos As t_articulosDataTable
    
    Private tablet_categorias As t_categoriasDataTable
    
    Private tablet_clientes As t_clientesDataTable
    
    Private tablet_creditoDetalle As t_creditoDetalleDataTable
    
    Private tablet_empresa As t_empresaDataTable
    
    Private tablet_ids As t_idsDataTable
    
    Private tablet_impresoras As t_impresorasDataTable
    
    Private tablet_inventario As t_inventarioDataTable
    
    Private tablet_SQL As t_SQLDataTable
    
    Private tablet_tipo As t_tipoDataTable
    
    Private tablet_user As t_userDataTable
    
    Private tablet_ventasDetalle As t_ventasDetalleDataTable
    
    Private tablet_ventasREG As t_ventasREGDataTable
    
    Private tablet_ventasTEMP As t_ventasTEMPDataTable
    
    Private _schemaSerializationMode As Global.System.Data.SchemaSerializationMode = Global.System.Data.SchemaSerializationMode.IncludeSchema
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Public Sub New()
        MyBase.New
        Me.BeginInit
        Me.InitClass
        Dim schemaChangedHandler As Global.System.ComponentModel.CollectionChangeEventHandler = AddressOf Me.SchemaChanged
        AddHandler MyBase.Tables.CollectionChanged, schemaChangedHandler
        AddHandler MyBase.Relations.CollectionChanged, schemaChangedHandler
        Me.EndInit
    End Sub
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Protected Sub New(ByVal info As Global.System.Runtime.Serialization.SerializationInfo, ByVal context As Global.System.Runtime.Serialization.StreamingContext)
        MyBase.New(info, context, false)
        If (Me.IsBinarySerialized(info, context) = true) Then
            Me.InitVars(false)
            Dim schemaChangedHandler1 As Global.System.ComponentModel.CollectionChangeEventHandler = AddressOf Me.SchemaChanged
            AddHandler Me.Tables.CollectionChanged, schemaChangedHandler1
            AddHandler Me.Relations.CollectionChanged, schemaChangedHandler1
            Return
        End If
        Dim strSchema As String = CType(info.GetValue("XmlSchema", GetType(String)),String)
        If (Me.DetermineSchemaSerializationMode(info, context) = Global.System.Data.SchemaSerializationMode.IncludeSchema) Then
            Dim ds As Global.System.Data.DataSet = New Global.System.Data.DataSet()
            ds.ReadXmlSchema(New Global.System.Xml.XmlTextReader(New Global.System.IO.StringReader(strSchema)))
            If (Not (ds.Tables("t_abono")) Is Nothing) Then
                MyBase.Tables.Add(New t_abonoDataTable(ds.Tables("t_abono")))
            End If
            If (Not (ds.Tables("t_articulos")) Is Nothing) Then
                MyBase.Tables.Add(New t_articulosDataTable(ds.Tables("t_articulos")))
            End If
            If (Not (ds.Tables("t_categorias")) Is Nothing) Then
                MyBase.Tables.Add(New t_categoriasDataTable(ds.Tables("t_categorias")))
            End If
            If (Not (ds.Tables("t_clientes")) Is Nothing) Then
                MyBase.Tables.Add(New t_clientesDataTable(ds.Tables("t_clientes")))
            End If
            If (Not (ds.Tables("t_creditoDetalle")) Is Nothing) Then
                MyBase.Tables.Add(New t_creditoDetalleDataTable(ds.Tables("t_creditoDetalle")))
            End If
            If (Not (ds.Tables("t_empresa")) Is Nothing) Then
                MyBase.Tables.Add(New t_empresaDataTable(ds.Tables("t_empresa")))
            End If
            If (Not (ds.Tables("t_ids")) Is Nothing) Then
                MyBase.Tables.Add(New t_idsDataTable(ds.Tables("t_ids")))
            End If
            If (Not (ds.Tables("t_impresoras")) Is Nothing) Then
                MyBase.Tables.Add(New t_impresorasDataTable(ds.Tables("t_impresoras")))
            End If
            If (Not (ds.Tables("t_inventario")) Is Nothing) Then
                MyBase.Tables.Add(New t_inventarioDataTable(ds.Tables("t_inventario")))
            End If
            If (Not (ds.Tables("t_SQL")) Is Nothing) Then
                MyBase.Tables.Add(New t_SQLDataTable(ds.Tables("t_SQL")))
            End If
            If (Not (ds.Tables("t_tipo")) Is Nothing) Then
                MyBase.Tables.Add(New t_tipoDataTable(ds.Tables("t_tipo")))
            End If
            If (Not (ds.Tables("t_user")) Is Nothing) Then
                MyBase.Tables.Add(New t_userDataTable(ds.Tables("t_user")))
            End If
            If (Not (ds.Tables("t_ventasDetalle")) Is Nothing) Then
                MyBase.Tables.Add(New t_ventasDetalleDataTable(ds.Tables("t_ventasDetalle")))
            End If
            If (Not (ds.Tables("t_ventasREG")) Is Nothing) Then
                MyBase.Tables.Add(New t_ventasREGDataTable(ds.Tables("t_ventasREG")))
            End If
            If (Not (ds.Tables("t_ventasTEMP")) Is Nothing) Then
                MyBase.Tables.Add(New t_ventasTEMPDataTable(ds.Tables("t_ventasTEMP")))
            End If
            Me.DataSetName = ds.DataSetName
            Me.Prefix = ds.Prefix
            Me.Namespace = ds.Namespace
            Me.Locale = ds.Locale
            Me.CaseSensitive = ds.CaseSensitive
            Me.EnforceConstraints = ds.EnforceConstraints
            Me.Merge(ds, false, Global.System.Data.MissingSchemaAction.Add)
            Me.InitVars
        Else
            Me.ReadXmlSchema(New Global.System.Xml.XmlTextReader(New Global.System.IO.StringReader(strSchema)))
        End If
        Me.GetSerializationData(info, context)
        Dim schemaChangedHandler As Global.System.ComponentModel.CollectionChangeEventHandler = AddressOf Me.SchemaChanged
        AddHandler MyBase.Tables.CollectionChanged, schemaChangedHandler
        AddHandler Me.Relations.CollectionChanged, schemaChangedHandler
    End Sub
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property t_abono() As t_abonoDataTable
        Get
            Return Me.tablet_abono
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property t_articulos() As t_articulosDataTable
        Get
            Return Me.tablet_articulos
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property t_categorias() As t_categoriasDataTable
        Get
            Return Me.tablet_categorias
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property t_clientes() As t_clientesDataTable
        Get
            Return Me.tablet_clientes
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property t_creditoDetalle() As t_creditoDetalleDataTable
        Get
            Return Me.tablet_creditoDetalle
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property t_empresa() As t_empresaDataTable
        Get
            Return Me.tablet_empresa
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property t_ids() As t_idsDataTable
        Get
            Return Me.tablet_ids
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property t_impresoras() As t_impresorasDataTable
        Get
            Return Me.tablet_impresoras
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property t_inventario() As t_inventarioDataTable
        Get
            Return Me.tablet_inventario
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property t_SQL() As t_SQLDataTable
        Get
            Return Me.tablet_SQL
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property t_tipo() As t_tipoDataTable
        Get
            Return Me.tablet_tipo
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property t_user() As t_userDataTable
        Get
            Return Me.tablet_user
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property t_ventasDetalle() As t_ventasDetalleDataTable
        Get
            Return Me.tablet_ventasDetalle
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property t_ventasREG() As t_ventasREGDataTable
        Get
            Return Me.tablet_ventasREG
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property t_ventasTEMP() As t_ventasTEMPDataTable
        Get
            Return Me.tablet_ventasTEMP
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.ComponentModel.BrowsableAttribute(true),  _
     Global.System.ComponentModel.DesignerSerializationVisibilityAttribute(Global.System.ComponentModel.DesignerSerializationVisibility.Visible)>  _
    Public Overrides Property SchemaSerializationMode() As Global.System.Data.SchemaSerializationMode
        Get
            Return Me._schemaSerializationMode
        End Get
        Set
            Me._schemaSerializationMode = value
        End Set
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.ComponentModel.DesignerSerializationVisibilityAttribute(Global.System.ComponentModel.DesignerSerializationVisibility.Hidden)>  _
    Public Shadows ReadOnly Property Tables() As Global.System.Data.DataTableCollection
        Get
            Return MyBase.Tables
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.ComponentModel.DesignerSerializationVisibilityAttribute(Global.System.ComponentModel.DesignerSerializationVisibility.Hidden)>  _
    Public Shadows ReadOnly Property Relations() As Global.System.Data.DataRelationCollection
        Get
            Return MyBase.Relations
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Protected Overrides Sub InitializeDerivedDataSet()
        Me.BeginInit
        Me.InitClass
        Me.EndInit
    End Sub
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Public Overrides Function Clone() As Global.System.Data.DataSet
        Dim cln As CajaExpressDataSet = CType(MyBase.Clone,CajaExpressDataSet)
        cln.InitVars
        cln.SchemaSerializationMode = Me.SchemaSerializationMode
        Return cln
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Protected Overrides Function ShouldSerializeTables() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Protected Overrides Function ShouldSerializeRelations() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Protected Overrides Sub ReadXmlSerializable(ByVal reader As Global.System.Xml.XmlReader)
        If (Me.DetermineSchemaSerializationMode(reader) = Global.System.Data.SchemaSerializationMode.IncludeSchema) Then
            Me.Reset
            Dim ds As Global.System.Data.DataSet = New Global.System.Data.DataSet()
            ds.ReadXml(reader)
            If (Not (ds.Tables("t_abono")) Is Nothing) Then
                MyBase.Tables.Add(New t_abonoDataTable(ds.Tables("t_abono")))
            End If
            If (Not (ds.Tables("t_articulos")) Is Nothing) Then
                MyBase.Tables.Add(New t_articulosDataTable(ds.Tables("t_articulos")))
            End If
            If (Not (ds.Tables("t_categorias")) Is Nothing) Then
                MyBase.Tables.Add(New t_categoriasDataTable(ds.Tables("t_categorias")))
            End If
            If (Not (ds.Tables("t_clientes")) Is Nothing) Then
                MyBase.Tables.Add(New t_clientesDataTable(ds.Tables("t_clientes")))
            End If
            If (Not (ds.Tables("t_creditoDetalle")) Is Nothing) Then
                MyBase.Tables.Add(New t_creditoDetalleDataTable(ds.Tables("t_creditoDetalle")))
            End If
            If (Not (ds.Tables("t_empresa")) Is Nothing) Then
                MyBase.Tables.Add(New t_empresaDataTable(ds.Tables("t_empresa")))
            End If
            If (Not (ds.Tables("t_ids")) Is Nothing) Then
                MyBase.Tables.Add(New t_idsDataTable(ds.Tables("t_ids")))
            End If
            If (Not (ds.Tables("t_impresoras")) Is Nothing) Then
                MyBase.Tables.Add(New t_impresorasDataTable(ds.Tables("t_impresoras")))
            End If
            If (Not (ds.Tables("t_inventario")) Is Nothing) Then
                MyBase.Tables.Add(New t_inventarioDataTable(ds.Tables("t_inventario")))
            End If
            If (Not (ds.Tables("t_SQL")) Is Nothing) Then
                MyBase.Tables.Add(New t_SQLDataTable(ds.Tables("t_SQL")))
            End If
            If (Not (ds.Tables("t_tipo")) Is Nothing) Then
                MyBase.Tables.Add(New t_tipoDataTable(ds.Tables("t_tipo")))
            End If
            If (Not (ds.Tables("t_user")) Is Nothing) Then
                MyBase.Tables.Add(New t_userDataTable(ds.Tables("t_user")))
            End If
            If (Not (ds.Tables("t_ventasDetalle")) Is Nothing) Then
                MyBase.Tables.Add(New t_ventasDetalleDataTable(ds.Tables("t_ventasDetalle")))
            End If
            If (Not (ds.Tables("t_ventasREG")) Is Nothing) Then
                MyBase.Tables.Add(New t_ventasREGDataTable(ds.Tables("t_ventasREG")))
            End If
            If (Not (ds.Tables("t_ventasTEMP")) Is Nothing) Then
                MyBase.Tables.Add(New t_ventasTEMPDataTable(ds.Tables("t_ventasTEMP")))
            End If
            Me.DataSetName = ds.DataSetName
            Me.Prefix = ds.Prefix
            Me.Namespace = ds.Namespace
            Me.Locale = ds.Locale
            Me.CaseSensitive = ds.CaseSensitive
            Me.EnforceConstraints = ds.EnforceConstraints
            Me.Merge(ds, false, Global.System.Data.MissingSchemaAction.Add)
            Me.InitVars
        Else
            Me.ReadXml(reader)
            Me.InitVars
        End If
    End Sub
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Protected Overrides Function GetSchemaSerializable() As Global.System.Xml.Schema.XmlSchema
        Dim stream As Global.System.IO.MemoryStream = New Global.System.IO.MemoryStream()
        Me.WriteXmlSchema(New Global.System.Xml.XmlTextWriter(stream, Nothing))
        stream.Position = 0
        Return Global.System.Xml.Schema.XmlSchema.Read(New Global.System.Xml.XmlTextReader(stream), Nothing)
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Friend Overloads Sub InitVars()
        Me.InitVars(true)
    End Sub
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Friend Overloads Sub InitVars(ByVal initTable As Boolean)
        Me.tablet_abono = CType(MyBase.Tables("t_abono"),t_abonoDataTable)
        If (initTable = true) Then
            If (Not (Me.tablet_abono) Is Nothing) Then
                Me.tablet_abono.InitVars
            End If
        End If
        Me.tablet_articulos = CType(MyBase.Tables("t_articulos"),t_articulosDataTable)
        If (initTable = true) Then
            If (Not (Me.tablet_articulos) Is Nothing) Then
                Me.tablet_articulos.InitVars
            End If
        End If
        Me.tablet_categorias = CType(MyBase.Tables("t_categorias"),t_categoriasDataTable)
        If (initTable = true) Then
            If (Not (Me.tablet_categorias) Is Nothing) Then
                Me.tablet_categorias.InitVars
            End If
        End If
        Me.tablet_clientes = CType(MyBase.Tables("t_clientes"),t_clientesDataTable)
        If (initTable = true) Then
            If (Not (Me.tablet_clientes) Is Nothing) Then
                Me.tablet_clientes.InitVars
            End If
        End If
        Me.tablet_creditoDetalle = CType(MyBase.Tables("t_creditoDetalle"),t_creditoDetalleDataTable)
        If (initTable = true) Then
            If (Not (Me.tablet_creditoDetalle) Is Nothing) Then
                Me.tablet_creditoDetalle.InitVars
            End If
        End If
        Me.tablet_empresa = CType(MyBase.Tables("t_empresa"),t_empresaDataTable)
        If (initTable = true) Then
            If (Not (Me.tablet_empresa) Is Nothing) Then
                Me.tablet_empresa.InitVars
            End If
        End If
        Me.tablet_ids = CType(MyBase.Tables("t_ids"),t_idsDataTable)
        If (initTable = true) Then
            If (Not (Me.tablet_ids) Is Nothing) Then
                Me.tablet_ids.InitVars
            End If
        End If
        Me.tablet_impresoras = CType(MyBase.Tables("t_impresoras"),t_impresorasDataTable)
        If (initTable = true) Then
            If (Not (Me.tablet_impresoras) Is Nothing) Then
                Me.tablet_impresoras.InitVars
            End If
        End If
        Me.tablet_inventario = CType(MyBase.Tables("t_inventario"),t_inventarioDataTable)
        If (initTable = true) Then
            If (Not (Me.tablet_inventario) Is Nothing) Then
                Me.tablet_inventario.InitVars
            End If
        End If
        Me.tablet_SQL = CType(MyBase.Tables("t_SQL"),t_SQLDataTable)
        If (initTable = true) Then
            If (Not (Me.tablet_SQL) Is Nothing) Then
                Me.tablet_SQL.InitVars
            End If
        End If
        Me.tablet_tipo = CType(MyBase.Tables("t_tipo"),t_tipoDataTable)
        If (initTable = true) Then
            If (Not (Me.tablet_tipo) Is Nothing) Then
                Me.tablet_tipo.InitVars
            End If
        End If
        Me.tablet_user = CType(MyBase.Tables("t_user"),t_userDataTable)
        If (initTable = true) Then
            If (Not (Me.tablet_user) Is Nothing) Then
                Me.tablet_user.InitVars
            End If
        End If
        Me.tablet_ventasDetalle = CType(MyBase.Tables("t_ventasDetalle"),t_ventasDetalleDataTable)
        If (initTable = true) Then
            If (Not (Me.tablet_ventasDetalle) Is Nothing) Then
                Me.tablet_ventasDetalle.InitVars
            End If
        End If
        Me.tablet_ventasREG = CType(MyBase.Tables("t_ventasREG"),t_ventasREGDataTable)
        If (initTable = true) Then
            If (Not (Me.tablet_ventasREG) Is Nothing) Then
                Me.tablet_ventasREG.InitVars
            End If
        End If
        Me.tablet_ventasTEMP = CType(MyBase.Tables("t_ventasTEMP"),t_ventasTEMPDataTable)
        If (initTable = true) Then
            If (Not (Me.tablet_ventasTEMP) Is Nothing) Then
                Me.tablet_ventasTEMP.InitVars
            End If
        End If
    End Sub
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Sub InitClass()
        Me.DataSetName = "CajaExpressDataSet"
        Me.Prefix = ""
        Me.Namespace = "http://tempuri.org/CajaExpressDataSet.xsd"
        Me.EnforceConstraints = true
        Me.SchemaSerializationMode = Global.System.Data.SchemaSerializationMode.IncludeSchema
        Me.tablet_abono = New t_abonoDataTable()
        MyBase.Tables.Add(Me.tablet_abono)
        Me.tablet_articulos = New t_articulosDataTable()
        MyBase.Tables.Add(Me.tablet_articulos)
        Me.tablet_categorias = New t_categoriasDataTable()
        MyBase.Tables.Add(Me.tablet_categorias)
        Me.tablet_clientes = New t_clientesDataTable()
        MyBase.Tables.Add(Me.tablet_clientes)
        Me.tablet_creditoDetalle = New t_creditoDetalleDataTable()
        MyBase.Tables.Add(Me.tablet_creditoDetalle)
        Me.tablet_empresa = New t_empresaDataTable()
        MyBase.Tables.Add(Me.tablet_empresa)
        Me.tablet_ids = New t_idsDataTable()
        MyBase.Tables.Add(Me.tablet_ids)
        Me.tablet_impresoras = New t_impresorasDataTable()
        MyBase.Tables.Add(Me.tablet_impresoras)
        Me.tablet_inventario = New t_inventarioDataTable()
        MyBase.Tables.Add(Me.tablet_inventario)
        Me.tablet_SQL = New t_SQLDataTable()
        MyBase.Tables.Add(Me.tablet_SQL)
        Me.tablet_tipo = New t_tipoDataTable()
        MyBase.Tables.Add(Me.tablet_tipo)
        Me.tablet_user = New t_userDataTable()
        MyBase.Tables.Add(Me.tablet_user)
        Me.tablet_ventasDetalle = New t_ventasDetalleDataTable()
        MyBase.Tables.Add(Me.tablet_ventasDetalle)
        Me.tablet_ventasREG = New t_ventasREGDataTable()
        MyBase.Tables.Add(Me.tablet_ventasREG)
        Me.tablet_ventasTEMP = New t_ventasTEMPDataTable()
        MyBase.Tables.Add(Me.tablet_ventasTEMP)
    End Sub
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function ShouldSerializet_abono() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function ShouldSerializet_articulos() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function ShouldSerializet_categorias() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function ShouldSerializet_clientes() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function ShouldSerializet_creditoDetalle() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function ShouldSerializet_empresa() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function ShouldSerializet_ids() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function ShouldSerializet_impresoras() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function ShouldSerializet_inventario() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function ShouldSerializet_SQL() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function ShouldSerializet_tipo() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function ShouldSerializet_user() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function ShouldSerializet_ventasDetalle() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function ShouldSerializet_ventasREG() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function ShouldSerializet_ventasTEMP() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Sub SchemaChanged(ByVal sender As Object, ByVal e As Global.System.ComponentModel.CollectionChangeEventArgs)
        If (e.Action = Global.System.ComponentModel.CollectionChangeAction.Remove) Then
            Me.InitVars
        End If
    End Sub
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Public Shared Function GetTypedDataSetSchema(ByVal xs As Global.System.Xml.Schema.XmlSchemaSet) As Global.System.Xml.Schema.XmlSchemaComplexType
        Dim ds As CajaExpressDataSet = New CajaExpressDataSet()
        Dim type As Global.System.Xml.Schema.XmlSchemaComplexType = New Global.System.Xml.Schema.XmlSchemaComplexType()
        Dim sequence As Global.System.Xml.Schema.XmlSchemaSequence = New Global.System.Xml.Schema.XmlSchemaSequence()
        Dim any As Global.System.Xml.Schema.XmlSchemaAny = New Global.System.Xml.Schema.XmlSchemaAny()
        any.Namespace = ds.Namespace
        sequence.Items.Add(any)
        type.Particle = sequence
        Dim dsSchema As Global.System.Xml.Schema.XmlSchema = ds.GetSchemaSerializable
        If xs.Contains(dsSchema.TargetNamespace) Then
            Dim s1 As Global.System.IO.MemoryStream = New Global.System.IO.MemoryStream()
            Dim s2 As Global.System.IO.MemoryStream = New Global.System.IO.MemoryStream()
            Try 
                Dim schema As Global.System.Xml.Schema.XmlSchema = Nothing
                dsSchema.Write(s1)
                Dim schemas As Global.System.Collections.IEnumerator = xs.Schemas(dsSchema.TargetNamespace).GetEnumerator
                Do While schemas.MoveNext
                    schema = CType(schemas.Current,Global.System.Xml.Schema.XmlSchema)
                    s2.SetLength(0)
                    schema.Write(s2)
                    If (s1.Length = s2.Length) Then
                        s1.Position = 0
                        s2.Position = 0
                        
                        Do While ((s1.Position <> s1.Length)  _
                                    AndAlso (s1.ReadByte = s2.ReadByte))
                            
                            
                        Loop
                        If (s1.Position = s1.Length) Then
                            Return type
                        End If
                    End If
                    
                Loop
            Finally
                If (Not (s1) Is Nothing) Then
                    s1.Close
                End If
                If (Not (s2) Is Nothing) Then
                    s2.Close
                End If
            End Try
        End If
        xs.Add(dsSchema)
        Return type
    End Function
    
    '''<summary>
    '''Represents the strongly named DataTable class.
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0"),  _
     Global.System.Serializable(),  _
     Global.System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedTableSchema")>  _
    Partial Public Class t_abonoDataTable
        Inherits Global.System.Data.DataTable
        Implements Global.System.Collections.IEnumerable
        
        Private columnCaja As Global.System.Data.DataColumn
        
        Private columnIDVenta As Global.System.Data.DataColumn
        
        Private columnIDRem As Global.System.Data.DataColumn
        
        Private columnIDFact As Global.System.Data.DataColumn
        
        Private columnAbono As Global.System.Data.DataColumn
        
        Private columnFecha As Global.System.Data.DataColumn
        
        Private columnModificado As Global.System.Data.DataColumn
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
        Public Event t_abonoRowChanging As t_abonoRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
        Public Event t_abonoRowChanged As t_abonoRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
        Public Event t_abonoRowDeleting As t_abonoRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
        Public Event t_abonoRowDeleted As t_abonoRowChangeEventHandler
        
    End Class
    
End Class
