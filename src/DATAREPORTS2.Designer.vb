Option Strict Off
Option Explicit On

'''<summary>
'''Represents a strongly typed in-memory cache of data.
'''</summary>
<Global.System.Serializable(),  _
 Global.System.ComponentModel.DesignerCategoryAttribute("code"),  _
 Global.System.ComponentModel.ToolboxItem(true),  _
 Global.System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedDataSetSchema"),  _
 Global.System.Xml.Serialization.XmlRootAttribute("DATAREPORTS2"),  _
 Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.DataSet"),  _
 Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
Partial Public Class DATAREPORTS2
    Inherits Global.System.Data.DataSet
    
    Private tablet_RepInv As t_RepInvDataTable
    
    Private tablet_RepInvDetalle As t_RepInvDetalleDataTable
    
    Private tablet_repembDetalle As t_repembDetalleDataTable
    
    Private tablet_repemb As t_repembDataTable
    
    Private tablet_reprec As t_reprecDataTable
    
    Private tablet_reprecDetalle As t_reprecDetalleDataTable
    
    Private tableT_EmbarqueDetalle As T_EmbarqueDetalleDataTable
    
    Private tableT_EmbarqueDATA As T_EmbarqueDATADataTable
    
    Private tableT_RecepcionDetalle As T_RecepcionDetalleDataTable
    
    Private tableT_RecepcionDATA As T_RecepcionDATADataTable
    
    Private tablet_Productos As t_ProductosDataTable
    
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
            If (Not (ds.Tables("t_RepInv")) Is Nothing) Then
                MyBase.Tables.Add(New t_RepInvDataTable(ds.Tables("t_RepInv")))
            End If
            If (Not (ds.Tables("t_RepInvDetalle")) Is Nothing) Then
                MyBase.Tables.Add(New t_RepInvDetalleDataTable(ds.Tables("t_RepInvDetalle")))
            End If
            If (Not (ds.Tables("t_repembDetalle")) Is Nothing) Then
                MyBase.Tables.Add(New t_repembDetalleDataTable(ds.Tables("t_repembDetalle")))
            End If
            If (Not (ds.Tables("t_repemb")) Is Nothing) Then
                MyBase.Tables.Add(New t_repembDataTable(ds.Tables("t_repemb")))
            End If
            If (Not (ds.Tables("t_reprec")) Is Nothing) Then
                MyBase.Tables.Add(New t_reprecDataTable(ds.Tables("t_reprec")))
            End If
            If (Not (ds.Tables("t_reprecDetalle")) Is Nothing) Then
                MyBase.Tables.Add(New t_reprecDetalleDataTable(ds.Tables("t_reprecDetalle")))
            End If
            If (Not (ds.Tables("T_EmbarqueDetalle")) Is Nothing) Then
                MyBase.Tables.Add(New T_EmbarqueDetalleDataTable(ds.Tables("T_EmbarqueDetalle")))
            End If
            If (Not (ds.Tables("T_EmbarqueDATA")) Is Nothing) Then
                MyBase.Tables.Add(New T_EmbarqueDATADataTable(ds.Tables("T_EmbarqueDATA")))
            End If
            If (Not (ds.Tables("T_RecepcionDetalle")) Is Nothing) Then
                MyBase.Tables.Add(New T_RecepcionDetalleDataTable(ds.Tables("T_RecepcionDetalle")))
            End If
            If (Not (ds.Tables("T_RecepcionDATA")) Is Nothing) Then
                MyBase.Tables.Add(New T_RecepcionDATADataTable(ds.Tables("T_RecepcionDATA")))
            End If
            If (Not (ds.Tables("t_Productos")) Is Nothing) Then
                MyBase.Tables.Add(New t_ProductosDataTable(ds.Tables("t_Productos")))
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
    Public ReadOnly Property t_RepInv() As t_RepInvDataTable
        Get
            Return Me.tablet_RepInv
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property t_RepInvDetalle() As t_RepInvDetalleDataTable
        Get
            Return Me.tablet_RepInvDetalle
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property t_repembDetalle() As t_repembDetalleDataTable
        Get
            Return Me.tablet_repembDetalle
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property t_repemb() As t_repembDataTable
        Get
            Return Me.tablet_repemb
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property t_reprec() As t_reprecDataTable
        Get
            Return Me.tablet_reprec
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property t_reprecDetalle() As t_reprecDetalleDataTable
        Get
            Return Me.tablet_reprecDetalle
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property T_EmbarqueDetalle() As T_EmbarqueDetalleDataTable
        Get
            Return Me.tableT_EmbarqueDetalle
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property T_EmbarqueDATA() As T_EmbarqueDATADataTable
        Get
            Return Me.tableT_EmbarqueDATA
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property T_RecepcionDetalle() As T_RecepcionDetalleDataTable
        Get
            Return Me.tableT_RecepcionDetalle
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property T_RecepcionDATA() As T_RecepcionDATADataTable
        Get
            Return Me.tableT_RecepcionDATA
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property t_Productos() As t_ProductosDataTable
        Get
            Return Me.tablet_Productos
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
        Dim cln As DATAREPORTS2 = CType(MyBase.Clone,DATAREPORTS2)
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
            If (Not (ds.Tables("t_RepInv")) Is Nothing) Then
                MyBase.Tables.Add(New t_RepInvDataTable(ds.Tables("t_RepInv")))
            End If
            If (Not (ds.Tables("t_RepInvDetalle")) Is Nothing) Then
                MyBase.Tables.Add(New t_RepInvDetalleDataTable(ds.Tables("t_RepInvDetalle")))
            End If
            If (Not (ds.Tables("t_repembDetalle")) Is Nothing) Then
                MyBase.Tables.Add(New t_repembDetalleDataTable(ds.Tables("t_repembDetalle")))
            End If
            If (Not (ds.Tables("t_repemb")) Is Nothing) Then
                MyBase.Tables.Add(New t_repembDataTable(ds.Tables("t_repemb")))
            End If
            If (Not (ds.Tables("t_reprec")) Is Nothing) Then
                MyBase.Tables.Add(New t_reprecDataTable(ds.Tables("t_reprec")))
            End If
            If (Not (ds.Tables("t_reprecDetalle")) Is Nothing) Then
                MyBase.Tables.Add(New t_reprecDetalleDataTable(ds.Tables("t_reprecDetalle")))
            End If
            If (Not (ds.Tables("T_EmbarqueDetalle")) Is Nothing) Then
                MyBase.Tables.Add(New T_EmbarqueDetalleDataTable(ds.Tables("T_EmbarqueDetalle")))
            End If
            If (Not (ds.Tables("T_EmbarqueDATA")) Is Nothing) Then
                MyBase.Tables.Add(New T_EmbarqueDATADataTable(ds.Tables("T_EmbarqueDATA")))
            End If
            If (Not (ds.Tables("T_RecepcionDetalle")) Is Nothing) Then
                MyBase.Tables.Add(New T_RecepcionDetalleDataTable(ds.Tables("T_RecepcionDetalle")))
            End If
            If (Not (ds.Tables("T_RecepcionDATA")) Is Nothing) Then
                MyBase.Tables.Add(New T_RecepcionDATADataTable(ds.Tables("T_RecepcionDATA")))
            End If
            If (Not (ds.Tables("t_Productos")) Is Nothing) Then
                MyBase.Tables.Add(New t_ProductosDataTable(ds.Tables("t_Productos")))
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
        Me.tablet_RepInv = CType(MyBase.Tables("t_RepInv"),t_RepInvDataTable)
        If (initTable = true) Then
            If (Not (Me.tablet_RepInv) Is Nothing) Then
                Me.tablet_RepInv.InitVars
            End If
        End If
        Me.tablet_RepInvDetalle = CType(MyBase.Tables("t_RepInvDetalle"),t_RepInvDetalleDataTable)
        If (initTable = true) Then
            If (Not (Me.tablet_RepInvDetalle) Is Nothing) Then
                Me.tablet_RepInvDetalle.InitVars
            End If
        End If
        Me.tablet_repembDetalle = CType(MyBase.Tables("t_repembDetalle"),t_repembDetalleDataTable)
        If (initTable = true) Then
            If (Not (Me.tablet_repembDetalle) Is Nothing) Then
                Me.tablet_repembDetalle.InitVars
            End If
        End If
        Me.tablet_repemb = CType(MyBase.Tables("t_repemb"),t_repembDataTable)
        If (initTable = true) Then
            If (Not (Me.tablet_repemb) Is Nothing) Then
                Me.tablet_repemb.InitVars
            End If
        End If
        Me.tablet_reprec = CType(MyBase.Tables("t_reprec"),t_reprecDataTable)
        If (initTable = true) Then
            If (Not (Me.tablet_reprec) Is Nothing) Then
                Me.tablet_reprec.InitVars
            End If
        End If
        Me.tablet_reprecDetalle = CType(MyBase.Tables("t_reprecDetalle"),t_reprecDetalleDataTable)
        If (initTable = true) Then
            If (Not (Me.tablet_reprecDetalle) Is Nothing) Then
                Me.tablet_reprecDetalle.InitVars
            End If
        End If
        Me.tableT_EmbarqueDetalle = CType(MyBase.Tables("T_EmbarqueDetalle"),T_EmbarqueDetalleDataTable)
        If (initTable = true) Then
            If (Not (Me.tableT_EmbarqueDetalle) Is Nothing) Then
                Me.tableT_EmbarqueDetalle.InitVars
            End If
        End If
        Me.tableT_EmbarqueDATA = CType(MyBase.Tables("T_EmbarqueDATA"),T_EmbarqueDATADataTable)
        If (initTable = true) Then
            If (Not (Me.tableT_EmbarqueDATA) Is Nothing) Then
                Me.tableT_EmbarqueDATA.InitVars
            End If
        End If
        Me.tableT_RecepcionDetalle = CType(MyBase.Tables("T_RecepcionDetalle"),T_RecepcionDetalleDataTable)
        If (initTable = true) Then
            If (Not (Me.tableT_RecepcionDetalle) Is Nothing) Then
                Me.tableT_RecepcionDetalle.InitVars
            End If
        End If
        Me.tableT_RecepcionDATA = CType(MyBase.Tables("T_RecepcionDATA"),T_RecepcionDATADataTable)
        If (initTable = true) Then
            If (Not (Me.tableT_RecepcionDATA) Is Nothing) Then
                Me.tableT_RecepcionDATA.InitVars
            End If
        End If
        Me.tablet_Productos = CType(MyBase.Tables("t_Productos"),t_ProductosDataTable)
        If (initTable = true) Then
            If (Not (Me.tablet_Productos) Is Nothing) Then
                Me.tablet_Productos.InitVars
            End If
        End If
    End Sub
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Sub InitClass()
        Me.DataSetName = "DATAREPORTS2"
        Me.Prefix = ""
        Me.Namespace = "http://tempuri.org/DATAREPORTS2.xsd"
        Me.EnforceConstraints = true
        Me.SchemaSerializationMode = Global.System.Data.SchemaSerializationMode.IncludeSchema
        Me.tablet_RepInv = New t_RepInvDataTable()
        MyBase.Tables.Add(Me.tablet_RepInv)
        Me.tablet_RepInvDetalle = New t_RepInvDetalleDataTable()
        MyBase.Tables.Add(Me.tablet_RepInvDetalle)
        Me.tablet_repembDetalle = New t_repembDetalleDataTable()
        MyBase.Tables.Add(Me.tablet_repembDetalle)
        Me.tablet_repemb = New t_repembDataTable()
        MyBase.Tables.Add(Me.tablet_repemb)
        Me.tablet_reprec = New t_reprecDataTable()
        MyBase.Tables.Add(Me.tablet_reprec)
        Me.tablet_reprecDetalle = New t_reprecDetalleDataTable()
        MyBase.Tables.Add(Me.tablet_reprecDetalle)
        Me.tableT_EmbarqueDetalle = New T_EmbarqueDetalleDataTable()
        MyBase.Tables.Add(Me.tableT_EmbarqueDetalle)
        Me.tableT_EmbarqueDATA = New T_EmbarqueDATADataTable()
        MyBase.Tables.Add(Me.tableT_EmbarqueDATA)
        Me.tableT_RecepcionDetalle = New T_RecepcionDetalleDataTable()
        MyBase.Tables.Add(Me.tableT_RecepcionDetalle)
        Me.tableT_RecepcionDATA = New T_RecepcionDATADataTable()
        MyBase.Tables.Add(Me.tableT_RecepcionDATA)
        Me.tablet_Productos = New t_ProductosDataTable()
        MyBase.Tables.Add(Me.tablet_Productos)
    End Sub
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function ShouldSerializet_RepInv() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function ShouldSerializet_RepInvDetalle() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function ShouldSerializet_repembDetalle() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function ShouldSerializet_repemb() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function ShouldSerializet_reprec() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function ShouldSerializet_reprecDetalle() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function ShouldSerializeT_EmbarqueDetalle() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function ShouldSerializeT_EmbarqueDATA() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function ShouldSerializeT_RecepcionDetalle() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function ShouldSerializeT_RecepcionDATA() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function ShouldSerializet_Productos() As Boolean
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
        Dim ds As DATAREPORTS2 = New DATAREPORTS2()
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
    <Global.System.Serializable(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0"),  _
     Global.System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedTableSchema")>  _
    Partial Public Class t_RepInvDataTable
        Inherits Global.System.Data.DataTable
        Implements Global.System.Collections.IEnumerable
        
        Private columnCodigo As Global.System.Data.DataColumn
        
        Private columnDescuento As Global.System.Data.DataColumn
        
        Private columnConteo As Global.System.Data.DataColumn
        
        Private columnStock As Global.System.Data.DataColumn
        
        Private columnDiferencia As Global.System.Data.DataColumn
        
        Private columnStatus As Global.System.Data.DataColumn
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub New()
            MyBase.New
            Me.TableName = "t_RepInv"
            Me.BeginInit
            Me.InitClass
            Me.EndInit
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub New(ByVal table As Global.System.Data.DataTable)
            MyBase.New
            Me.TableName = table.TableName
            If (table.CaseSensitive <> table.DataSet.CaseSensitive) Then
                Me.CaseSensitive = table.CaseSensitive
            End If
            If (table.Locale.ToString <> table.DataSet.Locale.ToString) Then
                Me.Locale = table.Locale
            End If
            If (table.Namespace <> table.DataSet.Namespace) Then
                Me.Namespace = table.Namespace
            End If
            Me.Prefix = table.Prefix
            Me.MinimumCapacity = table.MinimumCapacity
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Sub New(ByVal info As Global.System.Runtime.Serialization.SerializationInfo, ByVal context As Global.System.Runtime.Serialization.StreamingContext)
            MyBase.New(info, context)
            Me.InitVars
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property CodigoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCodigo
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property DescuentoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnDescuento
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property ConteoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnConteo
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property StockColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnStock
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property DiferenciaColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnDiferencia
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property StatusColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnStatus
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.ComponentModel.Browsable(false)>  _
        Public ReadOnly Property Count() As Integer
            Get
                Return Me.Rows.Count
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Default ReadOnly Property Item(ByVal index As Integer) As t_RepInvRow
            Get
                Return CType(Me.Rows(index),t_RepInvRow)
            End Get
        End Property
        
        Public Event t_RepInvRowChanging As t_RepInvRowChangeEventHandler
        
        Public Event t_RepInvRowChanged As t_RepInvRowChangeEventHandler
        
    End Class
    
End Class
