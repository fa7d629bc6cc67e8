Option Strict Off
Option Explicit On

Partial Public Class CajaExpressDataSet
    Inherits Global.System.Data.DataSet
    
    Partial Public Class t_userRow
        Inherits Global.System.Data.DataRow
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IspassNull() As Boolean
            Return Me.IsNull(Me.tablet_user.passColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetpassNull()
            Me(Me.tablet_user.passColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsclaseNull() As Boolean
            Return Me.IsNull(Me.tablet_user.claseColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetclaseNull()
            Me(Me.tablet_user.claseColumn) = Global.System.Convert.DBNull
        End Sub
        
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Public Class t_ventasDetalleRow
        Inherits Global.System.Data.DataRow
        
        Private tablet_ventasDetalle As t_ventasDetalleDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tablet_ventasDetalle = CType(Me.Table,t_ventasDetalleDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Caja() As String
            Get
                Try 
                    Return CType(Me(Me.tablet_ventasDetalle.CajaColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Caja' in table 't_ventasDetalle' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablet_ventasDetalle.CajaColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property ID() As String
            Get
                Try 
                    Return CType(Me(Me.tablet_ventasDetalle.IDColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'ID' in table 't_ventasDetalle' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablet_ventasDetalle.IDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Cajero() As String
            Get
                Try 
                    Return CType(Me(Me.tablet_ventasDetalle.CajeroColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Cajero' in table 't_ventasDetalle' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablet_ventasDetalle.CajeroColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property IDcliente() As String
            Get
                Try 
                    Return CType(Me(Me.tablet_ventasDetalle.IDclienteColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'IDcliente' in table 't_ventasDetalle' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablet_ventasDetalle.IDclienteColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property IDsucursal() As String
            Get
                Try 
                    Return CType(Me(Me.tablet_ventasDetalle.IDsucursalColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'IDsucursal' in table 't_ventasDetalle' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablet_ventasDetalle.IDsucursalColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Fechaventa() As String
            Get
                Try 
                    Return CType(Me(Me.tablet_ventasDetalle.FechaventaColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Fechaventa' in table 't_ventasDetalle' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablet_ventasDetalle.FechaventaColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property CantArticulos() As String
            Get
                Try 
                    Return CType(Me(Me.tablet_ventasDetalle.CantArticulosColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'CantArticulos' in table 't_ventasDetalle' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablet_ventasDetalle.CantArticulosColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Gramos() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tablet_ventasDetalle.GramosColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Gramos' in table 't_ventasDetalle' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablet_ventasDetalle.GramosColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Descuentos() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tablet_ventasDetalle.DescuentosColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Descuentos' in table 't_ventasDetalle' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablet_ventasDetalle.DescuentosColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Subtotal() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tablet_ventasDetalle.SubtotalColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Subtotal' in table 't_ventasDetalle' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablet_ventasDetalle.SubtotalColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Impuesto() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tablet_ventasDetalle.ImpuestoColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Impuesto' in table 't_ventasDetalle' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablet_ventasDetalle.ImpuestoColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Neto() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tablet_ventasDetalle.NetoColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Neto' in table 't_ventasDetalle' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablet_ventasDetalle.NetoColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property FormaPago() As String
            Get
                Try 
                    Return CType(Me(Me.tablet_ventasDetalle.FormaPagoColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'FormaPago' in table 't_ventasDetalle' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablet_ventasDetalle.FormaPagoColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property MonedaPago() As String
            Get
                Try 
                    Return CType(Me(Me.tablet_ventasDetalle.MonedaPagoColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'MonedaPago' in table 't_ventasDetalle' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablet_ventasDetalle.MonedaPagoColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Efectivo() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tablet_ventasDetalle.EfectivoColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Efectivo' in table 't_ventasDetalle' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablet_ventasDetalle.EfectivoColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Creditocli() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tablet_ventasDetalle.CreditocliColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Creditocli' in table 't_ventasDetalle' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablet_ventasDetalle.CreditocliColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Cheque() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tablet_ventasDetalle.ChequeColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Cheque' in table 't_ventasDetalle' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablet_ventasDetalle.ChequeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Cambio() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tablet_ventasDetalle.CambioColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Cambio' in table 't_ventasDetalle' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablet_ventasDetalle.CambioColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property NumCheque() As String
            Get
                Try 
                    Return CType(Me(Me.tablet_ventasDetalle.NumChequeColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'NumCheque' in table 't_ventasDetalle' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablet_ventasDetalle.NumChequeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property BancoCheque() As String
            Get
                Try 
                    Return CType(Me(Me.tablet_ventasDetalle.BancoChequeColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'BancoCheque' in table 't_ventasDetalle' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablet_ventasDetalle.BancoChequeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Pagada() As String
            Get
                Try 
                    Return CType(Me(Me.tablet_ventasDetalle.PagadaColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Pagada' in table 't_ventasDetalle' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablet_ventasDetalle.PagadaColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Cancelada() As String
            Get
                Try 
                    Return CType(Me(Me.tablet_ventasDetalle.CanceladaColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Cancelada' in table 't_ventasDetalle' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablet_ventasDetalle.CanceladaColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Ticket() As String
            Get
                Try 
                    Return CType(Me(Me.tablet_ventasDetalle.TicketColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Ticket' in table 't_ventasDetalle' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablet_ventasDetalle.TicketColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property FormaPagoCFID() As String
            Get
                Try 
                    Return CType(Me(Me.tablet_ventasDetalle.FormaPagoCFIDColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'FormaPagoCFID' in table 't_ventasDetalle' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablet_ventasDetalle.FormaPagoCFIDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsCajaNull() As Boolean
            Return Me.IsNull(Me.tablet_ventasDetalle.CajaColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetCajaNull()
            Me(Me.tablet_ventasDetalle.CajaColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsIDNull() As Boolean
            Return Me.IsNull(Me.tablet_ventasDetalle.IDColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetIDNull()
            Me(Me.tablet_ventasDetalle.IDColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsCajeroNull() As Boolean
            Return Me.IsNull(Me.tablet_ventasDetalle.CajeroColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetCajeroNull()
            Me(Me.tablet_ventasDetalle.CajeroColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsIDclienteNull() As Boolean
            Return Me.IsNull(Me.tablet_ventasDetalle.IDclienteColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetIDclienteNull()
            Me(Me.tablet_ventasDetalle.IDclienteColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsIDsucursalNull() As Boolean
            Return Me.IsNull(Me.tablet_ventasDetalle.IDsucursalColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetIDsucursalNull()
            Me(Me.tablet_ventasDetalle.IDsucursalColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsFechaventaNull() As Boolean
            Return Me.IsNull(Me.tablet_ventasDetalle.FechaventaColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetFechaventaNull()
            Me(Me.tablet_ventasDetalle.FechaventaColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsCantArticulosNull() As Boolean
            Return Me.IsNull(Me.tablet_ventasDetalle.CantArticulosColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetCantArticulosNull()
            Me(Me.tablet_ventasDetalle.CantArticulosColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsGramosNull() As Boolean
            Return Me.IsNull(Me.tablet_ventasDetalle.GramosColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetGramosNull()
            Me(Me.tablet_ventasDetalle.GramosColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsDescuentosNull() As Boolean
            Return Me.IsNull(Me.tablet_ventasDetalle.DescuentosColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetDescuentosNull()
            Me(Me.tablet_ventasDetalle.DescuentosColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsSubtotalNull() As Boolean
            Return Me.IsNull(Me.tablet_ventasDetalle.SubtotalColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetSubtotalNull()
            Me(Me.tablet_ventasDetalle.SubtotalColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsImpuestoNull() As Boolean
            Return Me.IsNull(Me.tablet_ventasDetalle.ImpuestoColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetImpuestoNull()
            Me(Me.tablet_ventasDetalle.ImpuestoColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsNetoNull() As Boolean
            Return Me.IsNull(Me.tablet_ventasDetalle.NetoColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetNetoNull()
            Me(Me.tablet_ventasDetalle.NetoColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsFormaPagoNull() As Boolean
            Return Me.IsNull(Me.tablet_ventasDetalle.FormaPagoColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetFormaPagoNull()
            Me(Me.tablet_ventasDetalle.FormaPagoColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsMonedaPagoNull() As Boolean
            Return Me.IsNull(Me.tablet_ventasDetalle.MonedaPagoColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetMonedaPagoNull()
            Me(Me.tablet_ventasDetalle.MonedaPagoColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsEfectivoNull() As Boolean
            Return Me.IsNull(Me.tablet_ventasDetalle.EfectivoColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetEfectivoNull()
            Me(Me.tablet_ventasDetalle.EfectivoColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsCreditocliNull() As Boolean
            Return Me.IsNull(Me.tablet_ventasDetalle.CreditocliColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetCreditocliNull()
            Me(Me.tablet_ventasDetalle.CreditocliColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsChequeNull() As Boolean
            Return Me.IsNull(Me.tablet_ventasDetalle.ChequeColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetChequeNull()
            Me(Me.tablet_ventasDetalle.ChequeColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsCambioNull() As Boolean
            Return Me.IsNull(Me.tablet_ventasDetalle.CambioColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetCambioNull()
            Me(Me.tablet_ventasDetalle.CambioColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsNumChequeNull() As Boolean
            Return Me.IsNull(Me.tablet_ventasDetalle.NumChequeColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetNumChequeNull()
            Me(Me.tablet_ventasDetalle.NumChequeColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsBancoChequeNull() As Boolean
            Return Me.IsNull(Me.tablet_ventasDetalle.BancoChequeColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetBancoChequeNull()
            Me(Me.tablet_ventasDetalle.BancoChequeColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsPagadaNull() As Boolean
            Return Me.IsNull(Me.tablet_ventasDetalle.PagadaColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetPagadaNull()
            Me(Me.tablet_ventasDetalle.PagadaColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsCanceladaNull() As Boolean
            Return Me.IsNull(Me.tablet_ventasDetalle.CanceladaColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetCanceladaNull()
            Me(Me.tablet_ventasDetalle.CanceladaColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsTicketNull() As Boolean
            Return Me.IsNull(Me.tablet_ventasDetalle.TicketColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetTicketNull()
            Me(Me.tablet_ventasDetalle.TicketColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsFormaPagoCFIDNull() As Boolean
            Return Me.IsNull(Me.tablet_ventasDetalle.FormaPagoCFIDColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetFormaPagoCFIDNull()
            Me(Me.tablet_ventasDetalle.FormaPagoCFIDColumn) = Global.System.Convert.DBNull
        End Sub
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Partial Public Class t_ventasREGRow
        Inherits Global.System.Data.DataRow
        
        Private tablet_ventasREG As t_ventasREGDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tablet_ventasREG = CType(Me.Table,t_ventasREGDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Caja() As String
            Get
                Try 
                    Return CType(Me(Me.tablet_ventasREG.CajaColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Caja' in table 't_ventasREG' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablet_ventasREG.CajaColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property ID() As String
            Get
                Try 
                    Return CType(Me(Me.tablet_ventasREG.IDColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'ID' in table 't_ventasREG' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablet_ventasREG.IDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property codigoart() As String
            Get
                Try 
                    Return CType(Me(Me.tablet_ventasREG.codigoartColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'codigoart' in table 't_ventasREG' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablet_ventasREG.codigoartColumn) = value
            End Set
        End Property
        
    End Class
    
End Class
