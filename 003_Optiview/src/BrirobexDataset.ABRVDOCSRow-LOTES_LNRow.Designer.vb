Option Strict Off
Option Explicit On

Partial Public Class BrirobexDataset
    Inherits Global.System.Data.DataSet
    
    Partial Public Class ABRVDOCSRow
        Inherits Global.System.Data.DataRow
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsNtDebitoNull() As Boolean
            Return Me.IsNull(Me.tableABRVDOCS.NtDebitoColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetNtDebitoNull()
            Me(Me.tableABRVDOCS.NtDebitoColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsNtCreditoNull() As Boolean
            Return Me.IsNull(Me.tableABRVDOCS.NtCreditoColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetNtCreditoNull()
            Me(Me.tableABRVDOCS.NtCreditoColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsVDinhNull() As Boolean
            Return Me.IsNull(Me.tableABRVDOCS.VDinhColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetVDinhNull()
            Me(Me.tableABRVDOCS.VDinhColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsInsAnoNull() As Boolean
            Return Me.IsNull(Me.tableABRVDOCS.InsAnoColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetInsAnoNull()
            Me(Me.tableABRVDOCS.InsAnoColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsOrdProdMan_CNull() As Boolean
            Return Me.IsNull(Me.tableABRVDOCS.OrdProdMan_CColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetOrdProdMan_CNull()
            Me(Me.tableABRVDOCS.OrdProdMan_CColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsOrdProdAuto_CNull() As Boolean
            Return Me.IsNull(Me.tableABRVDOCS.OrdProdAuto_CColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetOrdProdAuto_CNull()
            Me(Me.tableABRVDOCS.OrdProdAuto_CColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsFactura_CNull() As Boolean
            Return Me.IsNull(Me.tableABRVDOCS.Factura_CColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetFactura_CNull()
            Me(Me.tableABRVDOCS.Factura_CColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsRecibo_CNull() As Boolean
            Return Me.IsNull(Me.tableABRVDOCS.Recibo_CColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetRecibo_CNull()
            Me(Me.tableABRVDOCS.Recibo_CColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsOrcamento_CNull() As Boolean
            Return Me.IsNull(Me.tableABRVDOCS.Orcamento_CColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetOrcamento_CNull()
            Me(Me.tableABRVDOCS.Orcamento_CColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsGRemessa_CNull() As Boolean
            Return Me.IsNull(Me.tableABRVDOCS.GRemessa_CColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetGRemessa_CNull()
            Me(Me.tableABRVDOCS.GRemessa_CColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsGTransport_CNull() As Boolean
            Return Me.IsNull(Me.tableABRVDOCS.GTransport_CColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetGTransport_CNull()
            Me(Me.tableABRVDOCS.GTransport_CColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsNtDebito_CNull() As Boolean
            Return Me.IsNull(Me.tableABRVDOCS.NtDebito_CColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetNtDebito_CNull()
            Me(Me.tableABRVDOCS.NtDebito_CColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsNtCredito_CNull() As Boolean
            Return Me.IsNull(Me.tableABRVDOCS.NtCredito_CColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetNtCredito_CNull()
            Me(Me.tableABRVDOCS.NtCredito_CColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsVDinh_CNull() As Boolean
            Return Me.IsNull(Me.tableABRVDOCS.VDinh_CColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetVDinh_CNull()
            Me(Me.tableABRVDOCS.VDinh_CColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsOrdProdMan_CPNull() As Boolean
            Return Me.IsNull(Me.tableABRVDOCS.OrdProdMan_CPColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetOrdProdMan_CPNull()
            Me(Me.tableABRVDOCS.OrdProdMan_CPColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsOrdProdAuto_CPNull() As Boolean
            Return Me.IsNull(Me.tableABRVDOCS.OrdProdAuto_CPColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetOrdProdAuto_CPNull()
            Me(Me.tableABRVDOCS.OrdProdAuto_CPColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsFactura_CPNull() As Boolean
            Return Me.IsNull(Me.tableABRVDOCS.Factura_CPColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetFactura_CPNull()
            Me(Me.tableABRVDOCS.Factura_CPColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsRecibo_CPNull() As Boolean
            Return Me.IsNull(Me.tableABRVDOCS.Recibo_CPColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetRecibo_CPNull()
            Me(Me.tableABRVDOCS.Recibo_CPColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsOrcamento_CPNull() As Boolean
            Return Me.IsNull(Me.tableABRVDOCS.Orcamento_CPColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetOrcamento_CPNull()
            Me(Me.tableABRVDOCS.Orcamento_CPColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsGremessa_CPNull() As Boolean
            Return Me.IsNull(Me.tableABRVDOCS.Gremessa_CPColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetGremessa_CPNull()
            Me(Me.tableABRVDOCS.Gremessa_CPColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsGTransport_CPNull() As Boolean
            Return Me.IsNull(Me.tableABRVDOCS.GTransport_CPColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetGTransport_CPNull()
            Me(Me.tableABRVDOCS.GTransport_CPColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsNtDebito_CPNull() As Boolean
            Return Me.IsNull(Me.tableABRVDOCS.NtDebito_CPColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetNtDebito_CPNull()
            Me(Me.tableABRVDOCS.NtDebito_CPColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsNtCredito_CPNull() As Boolean
            Return Me.IsNull(Me.tableABRVDOCS.NtCredito_CPColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetNtCredito_CPNull()
            Me(Me.tableABRVDOCS.NtCredito_CPColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsVDinh_CPNull() As Boolean
            Return Me.IsNull(Me.tableABRVDOCS.VDinh_CPColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetVDinh_CPNull()
            Me(Me.tableABRVDOCS.VDinh_CPColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsEncomenda_ForNull() As Boolean
            Return Me.IsNull(Me.tableABRVDOCS.Encomenda_ForColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetEncomenda_ForNull()
            Me(Me.tableABRVDOCS.Encomenda_ForColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsEncomenda_For_CNull() As Boolean
            Return Me.IsNull(Me.tableABRVDOCS.Encomenda_For_CColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetEncomenda_For_CNull()
            Me(Me.tableABRVDOCS.Encomenda_For_CColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsEncomenda_For_CPNull() As Boolean
            Return Me.IsNull(Me.tableABRVDOCS.Encomenda_For_CPColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetEncomenda_For_CPNull()
            Me(Me.tableABRVDOCS.Encomenda_For_CPColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsFactura_ForNull() As Boolean
            Return Me.IsNull(Me.tableABRVDOCS.Factura_ForColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetFactura_ForNull()
            Me(Me.tableABRVDOCS.Factura_ForColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsFactura_For_CNull() As Boolean
            Return Me.IsNull(Me.tableABRVDOCS.Factura_For_CColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetFactura_For_CNull()
            Me(Me.tableABRVDOCS.Factura_For_CColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsFactura_For_CPNull() As Boolean
            Return Me.IsNull(Me.tableABRVDOCS.Factura_For_CPColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetFactura_For_CPNull()
            Me(Me.tableABRVDOCS.Factura_For_CPColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsRecibo_ForNull() As Boolean
            Return Me.IsNull(Me.tableABRVDOCS.Recibo_ForColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetRecibo_ForNull()
            Me(Me.tableABRVDOCS.Recibo_ForColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsRecibo_For_CNull() As Boolean
            Return Me.IsNull(Me.tableABRVDOCS.Recibo_For_CColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetRecibo_For_CNull()
            Me(Me.tableABRVDOCS.Recibo_For_CColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsRecibo_For_CPNull() As Boolean
            Return Me.IsNull(Me.tableABRVDOCS.Recibo_For_CPColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetRecibo_For_CPNull()
            Me(Me.tableABRVDOCS.Recibo_For_CPColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsObraNull() As Boolean
            Return Me.IsNull(Me.tableABRVDOCS.ObraColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetObraNull()
            Me(Me.tableABRVDOCS.ObraColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsObra_CNull() As Boolean
            Return Me.IsNull(Me.tableABRVDOCS.Obra_CColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetObra_CNull()
            Me(Me.tableABRVDOCS.Obra_CColumn) = Global.System.Convert.DBNull
        End Sub
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Public Class LOTES_CBRow
        Inherits Global.System.Data.DataRow
        
        Private tableLOTES_CB As LOTES_CBDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableLOTES_CB = CType(Me.Table,LOTES_CBDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Cod_Lote() As Integer
            Get
                Return CType(Me(Me.tableLOTES_CB.Cod_LoteColumn),Integer)
            End Get
            Set
                Me(Me.tableLOTES_CB.Cod_LoteColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Data() As Date
            Get
                Try 
                    Return CType(Me(Me.tableLOTES_CB.DataColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Data' in table 'LOTES_CB' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableLOTES_CB.DataColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Optz() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableLOTES_CB.OptzColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Optz' in table 'LOTES_CB' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableLOTES_CB.OptzColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Cod_Produto() As String
            Get
                Try 
                    Return CType(Me(Me.tableLOTES_CB.Cod_ProdutoColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Cod_Produto' in table 'LOTES_CB' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableLOTES_CB.Cod_ProdutoColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Cortado() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableLOTES_CB.CortadoColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Cortado' in table 'LOTES_CB' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableLOTES_CB.CortadoColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsDataNull() As Boolean
            Return Me.IsNull(Me.tableLOTES_CB.DataColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetDataNull()
            Me(Me.tableLOTES_CB.DataColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsOptzNull() As Boolean
            Return Me.IsNull(Me.tableLOTES_CB.OptzColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetOptzNull()
            Me(Me.tableLOTES_CB.OptzColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsCod_ProdutoNull() As Boolean
            Return Me.IsNull(Me.tableLOTES_CB.Cod_ProdutoColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetCod_ProdutoNull()
            Me(Me.tableLOTES_CB.Cod_ProdutoColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsCortadoNull() As Boolean
            Return Me.IsNull(Me.tableLOTES_CB.CortadoColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetCortadoNull()
            Me(Me.tableLOTES_CB.CortadoColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function GetLOTES_LNRows() As LOTES_LNRow()
            If (Me.Table.ChildRelations("FK__LOTES_LN__Cod_Lo__03BB8E22") Is Nothing) Then
                Return New LOTES_LNRow(-1) {}
            Else
                Return CType(MyBase.GetChildRows(Me.Table.ChildRelations("FK__LOTES_LN__Cod_Lo__03BB8E22")),LOTES_LNRow())
            End If
        End Function
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Partial Public Class LOTES_LNRow
        Inherits Global.System.Data.DataRow
        
        Private tableLOTES_LN As LOTES_LNDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableLOTES_LN = CType(Me.Table,LOTES_LNDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Cod_Auto() As Integer
            Get
                Return CType(Me(Me.tableLOTES_LN.Cod_AutoColumn),Integer)
            End Get
            Set
                Me(Me.tableLOTES_LN.Cod_AutoColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Cod_Lote() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableLOTES_LN.Cod_LoteColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Cod_Lote' in table 'LOTES_LN' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableLOTES_LN.Cod_LoteColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Cod_OP() As String
            Get
                Try 
                    Return CType(Me(Me.tableLOTES_LN.Cod_OPColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Cod_OP' in table 'LOTES_LN' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableLOTES_LN.Cod_OPColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Cod_Linha() As String
            Get
                Try 
                    Return CType(Me(Me.tableLOTES_LN.Cod_LinhaColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Cod_Linha' in table 'LOTES_LN' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableLOTES_LN.Cod_LinhaColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Med_X() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableLOTES_LN.Med_XColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Med_X' in table 'LOTES_LN' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableLOTES_LN.Med_XColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Med_Y() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableLOTES_LN.Med_YColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Med_Y' in table 'LOTES_LN' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableLOTES_LN.Med_YColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Quantidade() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableLOTES_LN.QuantidadeColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Quantidade' in table 'LOTES_LN' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableLOTES_LN.QuantidadeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property CodForma() As String
            Get
                Try 
                    Return CType(Me(Me.tableLOTES_LN.CodFormaColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'CodForma' in table 'LOTES_LN' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableLOTES_LN.CodFormaColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Quant_Seguranca() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableLOTES_LN.Quant_SegurancaColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Quant_Seguranca' in table 'LOTES_LN' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableLOTES_LN.Quant_SegurancaColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property LOTES_CBRow() As LOTES_CBRow
            Get
                Return CType(Me.GetParentRow(Me.Table.ParentRelations("FK__LOTES_LN__Cod_Lo__03BB8E22")),LOTES_CBRow)
            End Get
            Set
                Me.SetParentRow(value, Me.Table.ParentRelations("FK__LOTES_LN__Cod_Lo__03BB8E22"))
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsCod_LoteNull() As Boolean
            Return Me.IsNull(Me.tableLOTES_LN.Cod_LoteColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetCod_LoteNull()
            Me(Me.tableLOTES_LN.Cod_LoteColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsCod_OPNull() As Boolean
            Return Me.IsNull(Me.tableLOTES_LN.Cod_OPColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetCod_OPNull()
            Me(Me.tableLOTES_LN.Cod_OPColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsCod_LinhaNull() As Boolean
            Return Me.IsNull(Me.tableLOTES_LN.Cod_LinhaColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetCod_LinhaNull()
            Me(Me.tableLOTES_LN.Cod_LinhaColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsMed_XNull() As Boolean
            Return Me.IsNull(Me.tableLOTES_LN.Med_XColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetMed_XNull()
            Me(Me.tableLOTES_LN.Med_XColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsMed_YNull() As Boolean
            Return Me.IsNull(Me.tableLOTES_LN.Med_YColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetMed_YNull()
            Me(Me.tableLOTES_LN.Med_YColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsQuantidadeNull() As Boolean
            Return Me.IsNull(Me.tableLOTES_LN.QuantidadeColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetQuantidadeNull()
            Me(Me.tableLOTES_LN.QuantidadeColumn) = Global.System.Convert.DBNull
        End Sub
        
    End Class
    
End Class
