Option Strict Off
Option Explicit On

Partial Public Class CajaExpressDataSet
    Inherits Global.System.Data.DataSet
    
    Partial Public Class t_ventasDetalleDataTable
        Inherits Global.System.Data.DataTable
        Implements Global.System.Collections.IEnumerable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property CanceladaColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCancelada
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property TicketColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnTicket
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property FormaPagoCFIDColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnFormaPagoCFID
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
        Public Default ReadOnly Property Item(ByVal index As Integer) As t_ventasDetalleRow
            Get
                Return CType(Me.Rows(index),t_ventasDetalleRow)
            End Get
        End Property
        
        Public Event t_ventasDetalleRowChanging As t_ventasDetalleRowChangeEventHandler
        
        Public Event t_ventasDetalleRowChanged As t_ventasDetalleRowChangeEventHandler
        
        Public Event t_ventasDetalleRowDeleting As t_ventasDetalleRowChangeEventHandler
        
        Public Event t_ventasDetalleRowDeleted As t_ventasDetalleRowChangeEventHandler
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overloads Sub Addt_ventasDetalleRow(ByVal row As t_ventasDetalleRow)
            Me.Rows.Add(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overloads Function Addt_ventasDetalleRow( _
                    ByVal Caja As String,  _
                    ByVal ID As String,  _
                    ByVal Cajero As String,  _
                    ByVal IDcliente As String,  _
                    ByVal IDsucursal As String,  _
                    ByVal Fechaventa As String,  _
                    ByVal CantArticulos As String,  _
                    ByVal Gramos As Decimal,  _
                    ByVal Descuentos As Decimal,  _
                    ByVal Subtotal As Decimal,  _
                    ByVal Impuesto As Decimal,  _
                    ByVal Neto As Decimal,  _
                    ByVal FormaPago As String,  _
                    ByVal MonedaPago As String,  _
                    ByVal Efectivo As Decimal,  _
                    ByVal Creditocli As Decimal,  _
                    ByVal Cheque As Decimal,  _
                    ByVal Cambio As Decimal,  _
                    ByVal NumCheque As String,  _
                    ByVal BancoCheque As String,  _
                    ByVal Pagada As String,  _
                    ByVal Cancelada As String,  _
                    ByVal Ticket As String,  _
                    ByVal FormaPagoCFID As String) As t_ventasDetalleRow
            Dim rowt_ventasDetalleRow As t_ventasDetalleRow = CType(Me.NewRow,t_ventasDetalleRow)
            Dim columnValuesArray() As Object = New Object() {Caja, ID, Cajero, IDcliente, IDsucursal, Fechaventa, CantArticulos, Gramos, Descuentos, Subtotal, Impuesto, Neto, FormaPago, MonedaPago, Efectivo, Creditocli, Cheque, Cambio, NumCheque, BancoCheque, Pagada, Cancelada, Ticket, FormaPagoCFID}
            rowt_ventasDetalleRow.ItemArray = columnValuesArray
            Me.Rows.Add(rowt_ventasDetalleRow)
            Return rowt_ventasDetalleRow
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overridable Function GetEnumerator() As Global.System.Collections.IEnumerator Implements Global.System.Collections.IEnumerable.GetEnumerator
            Return Me.Rows.GetEnumerator
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As t_ventasDetalleDataTable = CType(MyBase.Clone,t_ventasDetalleDataTable)
            cln.InitVars
            Return cln
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New t_ventasDetalleDataTable
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub InitVars()
            Me.columnCaja = MyBase.Columns("Caja")
            Me.columnID = MyBase.Columns("ID")
            Me.columnCajero = MyBase.Columns("Cajero")
            Me.columnIDcliente = MyBase.Columns("IDcliente")
            Me.columnIDsucursal = MyBase.Columns("IDsucursal")
            Me.columnFechaventa = MyBase.Columns("Fechaventa")
            Me.columnCantArticulos = MyBase.Columns("CantArticulos")
            Me.columnGramos = MyBase.Columns("Gramos")
            Me.columnDescuentos = MyBase.Columns("Descuentos")
            Me.columnSubtotal = MyBase.Columns("Subtotal")
            Me.columnImpuesto = MyBase.Columns("Impuesto")
            Me.columnNeto = MyBase.Columns("Neto")
            Me.columnFormaPago = MyBase.Columns("FormaPago")
            Me.columnMonedaPago = MyBase.Columns("MonedaPago")
            Me.columnEfectivo = MyBase.Columns("Efectivo")
            Me.columnCreditocli = MyBase.Columns("Creditocli")
            Me.columnCheque = MyBase.Columns("Cheque")
            Me.columnCambio = MyBase.Columns("Cambio")
            Me.columnNumCheque = MyBase.Columns("NumCheque")
            Me.columnBancoCheque = MyBase.Columns("BancoCheque")
            Me.columnPagada = MyBase.Columns("Pagada")
            Me.columnCancelada = MyBase.Columns("Cancelada")
            Me.columnTicket = MyBase.Columns("Ticket")
            Me.columnFormaPagoCFID = MyBase.Columns("FormaPagoCFID")
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Private Sub InitClass()
            Me.columnCaja = New Global.System.Data.DataColumn("Caja", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCaja)
            Me.columnID = New Global.System.Data.DataColumn("ID", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnID)
            Me.columnCajero = New Global.System.Data.DataColumn("Cajero", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCajero)
            Me.columnIDcliente = New Global.System.Data.DataColumn("IDcliente", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnIDcliente)
            Me.columnIDsucursal = New Global.System.Data.DataColumn("IDsucursal", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnIDsucursal)
            Me.columnFechaventa = New Global.System.Data.DataColumn("Fechaventa", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFechaventa)
            Me.columnCantArticulos = New Global.System.Data.DataColumn("CantArticulos", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCantArticulos)
            Me.columnGramos = New Global.System.Data.DataColumn("Gramos", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnGramos)
            Me.columnDescuentos = New Global.System.Data.DataColumn("Descuentos", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDescuentos)
            Me.columnSubtotal = New Global.System.Data.DataColumn("Subtotal", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSubtotal)
            Me.columnImpuesto = New Global.System.Data.DataColumn("Impuesto", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnImpuesto)
            Me.columnNeto = New Global.System.Data.DataColumn("Neto", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnNeto)
            Me.columnFormaPago = New Global.System.Data.DataColumn("FormaPago", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFormaPago)
            Me.columnMonedaPago = New Global.System.Data.DataColumn("MonedaPago", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnMonedaPago)
            Me.columnEfectivo = New Global.System.Data.DataColumn("Efectivo", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnEfectivo)
            Me.columnCreditocli = New Global.System.Data.DataColumn("Creditocli", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCreditocli)
            Me.columnCheque = New Global.System.Data.DataColumn("Cheque", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCheque)
            Me.columnCambio = New Global.System.Data.DataColumn("Cambio", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCambio)
            Me.columnNumCheque = New Global.System.Data.DataColumn("NumCheque", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnNumCheque)
            Me.columnBancoCheque = New Global.System.Data.DataColumn("BancoCheque", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnBancoCheque)
            Me.columnPagada = New Global.System.Data.DataColumn("Pagada", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPagada)
            Me.columnCancelada = New Global.System.Data.DataColumn("Cancelada", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCancelada)
            Me.columnTicket = New Global.System.Data.DataColumn("Ticket", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTicket)
            Me.columnFormaPagoCFID = New Global.System.Data.DataColumn("FormaPagoCFID", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFormaPagoCFID)
            Me.columnCaja.MaxLength = 50
            Me.columnID.MaxLength = 50
            Me.columnCajero.MaxLength = 50
            Me.columnIDcliente.MaxLength = 50
            Me.columnIDsucursal.MaxLength = 50
            Me.columnFechaventa.MaxLength = 50
            Me.columnCantArticulos.MaxLength = 50
            Me.columnFormaPago.MaxLength = 50
            Me.columnMonedaPago.MaxLength = 50
            Me.columnNumCheque.MaxLength = 50
            Me.columnBancoCheque.MaxLength = 50
            Me.columnPagada.MaxLength = 50
            Me.columnCancelada.MaxLength = 50
            Me.columnTicket.MaxLength = 50
            Me.columnFormaPagoCFID.MaxLength = 50
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Newt_ventasDetalleRow() As t_ventasDetalleRow
            Return CType(Me.NewRow,t_ventasDetalleRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New t_ventasDetalleRow(builder)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(t_ventasDetalleRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            RaiseEvent t_ventasDetalleRowChanged(Me, New t_ventasDetalleRowChangeEvent(CType(e.Row,t_ventasDetalleRow), e.Action))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            RaiseEvent t_ventasDetalleRowChanging(Me, New t_ventasDetalleRowChangeEvent(CType(e.Row,t_ventasDetalleRow), e.Action))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            RaiseEvent t_ventasDetalleRowDeleted(Me, New t_ventasDetalleRowChangeEvent(CType(e.Row,t_ventasDetalleRow), e.Action))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            RaiseEvent t_ventasDetalleRowDeleting(Me, New t_ventasDetalleRowChangeEvent(CType(e.Row,t_ventasDetalleRow), e.Action))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Removet_ventasDetalleRow(ByVal row As t_ventasDetalleRow)
            Me.Rows.Remove(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Shared Function GetTypedTableSchema(ByVal xs As Global.System.Xml.Schema.XmlSchemaSet) As Global.System.Xml.Schema.XmlSchemaComplexType
            Dim type As Global.System.Xml.Schema.XmlSchemaComplexType = New Global.System.Xml.Schema.XmlSchemaComplexType
            Dim sequence As Global.System.Xml.Schema.XmlSchemaSequence = New Global.System.Xml.Schema.XmlSchemaSequence
            Dim ds As CajaExpressDataSet = New CajaExpressDataSet
            Dim any1 As Global.System.Xml.Schema.XmlSchemaAny = New Global.System.Xml.Schema.XmlSchemaAny
            any1.Namespace = "http://www.w3.org/2001/XMLSchema"
            any1.MinOccurs = New Decimal(0)
            any1.MaxOccurs = Decimal.MaxValue
            any1.ProcessContents = Global.System.Xml.Schema.XmlSchemaContentProcessing.Lax
            sequence.Items.Add(any1)
            Dim any2 As Global.System.Xml.Schema.XmlSchemaAny = New Global.System.Xml.Schema.XmlSchemaAny
            any2.Namespace = "urn:schemas-microsoft-com:xml-diffgram-v1"
            any2.MinOccurs = New Decimal(1)
            any2.ProcessContents = Global.System.Xml.Schema.XmlSchemaContentProcessing.Lax
            sequence.Items.Add(any2)
            Dim attribute1 As Global.System.Xml.Schema.XmlSchemaAttribute = New Global.System.Xml.Schema.XmlSchemaAttribute
            attribute1.Name = "namespace"
            attribute1.FixedValue = ds.Namespace
            type.Attributes.Add(attribute1)
            Dim attribute2 As Global.System.Xml.Schema.XmlSchemaAttribute = New Global.System.Xml.Schema.XmlSchemaAttribute
            attribute2.Name = "tableTypeName"
            attribute2.FixedValue = "t_ventasDetalleDataTable"
            type.Attributes.Add(attribute2)
            type.Particle = sequence
            Dim dsSchema As Global.System.Xml.Schema.XmlSchema = ds.GetSchemaSerializable
            If xs.Contains(dsSchema.TargetNamespace) Then
                Dim s1 As Global.System.IO.MemoryStream = New Global.System.IO.MemoryStream
                Dim s2 As Global.System.IO.MemoryStream = New Global.System.IO.MemoryStream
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
    End Class
    
    '''<summary>
    '''Represents the strongly named DataTable class.
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0"),  _
     Global.System.Serializable(),  _
     Global.System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedTableSchema")>  _
    Partial Public Class t_ventasREGDataTable
        Inherits Global.System.Data.DataTable
        Implements Global.System.Collections.IEnumerable
        
        Private columnCaja As Global.System.Data.DataColumn
        
        Private columnID As Global.System.Data.DataColumn
        
        Private columncodigoart As Global.System.Data.DataColumn
        
        Private columnTipo As Global.System.Data.DataColumn
        
        Private columncantidad As Global.System.Data.DataColumn
        
        Private columnprecio As Global.System.Data.DataColumn
        
        Private columnsubtotal As Global.System.Data.DataColumn
        
        Private columndescuento As Global.System.Data.DataColumn
        
        Private columnsubdescuento As Global.System.Data.DataColumn
        
        Private columniva As Global.System.Data.DataColumn
        
        Private columnneto As Global.System.Data.DataColumn
        
        Private columndescliente As Global.System.Data.DataColumn
        
        Private columndesglobal As Global.System.Data.DataColumn
        
        Private columncancelada As Global.System.Data.DataColumn
        
        Private columndescripcion As Global.System.Data.DataColumn
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub New()
            MyBase.New
            Me.TableName = "t_ventasREG"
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
        Public ReadOnly Property CajaColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCaja
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property IDColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnID
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property codigoartColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columncodigoart
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property TipoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnTipo
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property cantidadColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columncantidad
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property precioColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnprecio
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property subtotalColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnsubtotal
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property descuentoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columndescuento
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property subdescuentoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnsubdescuento
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property ivaColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columniva
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property netoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnneto
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property desclienteColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columndescliente
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property desglobalColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columndesglobal
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property canceladaColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columncancelada
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property descripcionColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columndescripcion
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
        Public Default ReadOnly Property Item(ByVal index As Integer) As t_ventasREGRow
            Get
                Return CType(Me.Rows(index),t_ventasREGRow)
            End Get
        End Property
        
        Public Event t_ventasREGRowChanging As t_ventasREGRowChangeEventHandler
        
        Public Event t_ventasREGRowChanged As t_ventasREGRowChangeEventHandler
        
        Public Event t_ventasREGRowDeleting As t_ventasREGRowChangeEventHandler
        
        Public Event t_ventasREGRowDeleted As t_ventasREGRowChangeEventHandler
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overloads Sub Addt_ventasREGRow(ByVal row As t_ventasREGRow)
            Me.Rows.Add(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overloads Function Addt_ventasREGRow( _
                    ByVal Caja As String,  _
                    ByVal ID As String,  _
                    ByVal codigoart As String,  _
                    ByVal Tipo As String,  _
                    ByVal cantidad As Decimal,  _
                    ByVal precio As Decimal,  _
                    ByVal subtotal As Decimal,  _
                    ByVal descuento As String,  _
                    ByVal subdescuento As Decimal,  _
                    ByVal iva As String,  _
                    ByVal neto As Decimal,  _
                    ByVal descliente As String,  _
                    ByVal desglobal As String,  _
                    ByVal cancelada As String,  _
                    ByVal descripcion As String) As t_ventasREGRow
            Dim rowt_ventasREGRow As t_ventasREGRow = CType(Me.NewRow,t_ventasREGRow)
            Dim columnValuesArray() As Object = New Object() {Caja, ID, codigoart, Tipo, cantidad, precio, subtotal, descuento, subdescuento, iva, neto, descliente, desglobal, cancelada, descripcion}
            rowt_ventasREGRow.ItemArray = columnValuesArray
            Me.Rows.Add(rowt_ventasREGRow)
            Return rowt_ventasREGRow
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overridable Function GetEnumerator() As Global.System.Collections.IEnumerator Implements Global.System.Collections.IEnumerable.GetEnumerator
            Return Me.Rows.GetEnumerator
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As t_ventasREGDataTable = CType(MyBase.Clone,t_ventasREGDataTable)
            cln.InitVars
            Return cln
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New t_ventasREGDataTable
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub InitVars()
            Me.columnCaja = MyBase.Columns("Caja")
            Me.columnID = MyBase.Columns("ID")
            Me.columncodigoart = MyBase.Columns("codigoart")
            Me.columnTipo = MyBase.Columns("Tipo")
            Me.columncantidad = MyBase.Columns("cantidad")
            Me.columnprecio = MyBase.Columns("precio")
            Me.columnsubtotal = MyBase.Columns("subtotal")
            Me.columndescuento = MyBase.Columns("descuento")
            Me.columnsubdescuento = MyBase.Columns("subdescuento")
            Me.columniva = MyBase.Columns("iva")
            Me.columnneto = MyBase.Columns("neto")
            Me.columndescliente = MyBase.Columns("descliente")
            Me.columndesglobal = MyBase.Columns("desglobal")
            Me.columncancelada = MyBase.Columns("cancelada")
            Me.columndescripcion = MyBase.Columns("descripcion")
        End Sub
        
    End Class
    
End Class
