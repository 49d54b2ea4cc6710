Option Strict Off
Option Explicit On

Partial Public Class BrirobexDataset
    Inherits Global.System.Data.DataSet
    
    Partial Public Class LOTES_LNRow
        Inherits Global.System.Data.DataRow
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsCodFormaNull() As Boolean
            Return Me.IsNull(Me.tableLOTES_LN.CodFormaColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetCodFormaNull()
            Me(Me.tableLOTES_LN.CodFormaColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsQuant_SegurancaNull() As Boolean
            Return Me.IsNull(Me.tableLOTES_LN.Quant_SegurancaColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetQuant_SegurancaNull()
            Me(Me.tableLOTES_LN.Quant_SegurancaColumn) = Global.System.Convert.DBNull
        End Sub
    End Class
    
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Public Class Produto_a_produzirRow
        Inherits Global.System.Data.DataRow
        
        Private tableProduto_a_produzir As Produto_a_produzirDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableProduto_a_produzir = CType(Me.Table,Produto_a_produzirDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Cod_Prod() As String
            Get
                Try 
                    Return CType(Me(Me.tableProduto_a_produzir.Cod_ProdColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Cod_Prod' in table 'Produto_a_produzir' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableProduto_a_produzir.Cod_ProdColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Descricao() As String
            Get
                Try 
                    Return CType(Me(Me.tableProduto_a_produzir.DescricaoColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Descricao' in table 'Produto_a_produzir' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableProduto_a_produzir.DescricaoColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Quantidade() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableProduto_a_produzir.QuantidadeColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Quantidade' in table 'Produto_a_produzir' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableProduto_a_produzir.QuantidadeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Area() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableProduto_a_produzir.AreaColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Area' in table 'Produto_a_produzir' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableProduto_a_produzir.AreaColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsCod_ProdNull() As Boolean
            Return Me.IsNull(Me.tableProduto_a_produzir.Cod_ProdColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetCod_ProdNull()
            Me(Me.tableProduto_a_produzir.Cod_ProdColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsDescricaoNull() As Boolean
            Return Me.IsNull(Me.tableProduto_a_produzir.DescricaoColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetDescricaoNull()
            Me(Me.tableProduto_a_produzir.DescricaoColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsQuantidadeNull() As Boolean
            Return Me.IsNull(Me.tableProduto_a_produzir.QuantidadeColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetQuantidadeNull()
            Me(Me.tableProduto_a_produzir.QuantidadeColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsAreaNull() As Boolean
            Return Me.IsNull(Me.tableProduto_a_produzir.AreaColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetAreaNull()
            Me(Me.tableProduto_a_produzir.AreaColumn) = Global.System.Convert.DBNull
        End Sub
    End Class
    
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Public Class Produto_ProduzidoRow
        Inherits Global.System.Data.DataRow
        
        Private tableProduto_Produzido As Produto_ProduzidoDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableProduto_Produzido = CType(Me.Table,Produto_ProduzidoDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Cod_Prod() As String
            Get
                Try 
                    Return CType(Me(Me.tableProduto_Produzido.Cod_ProdColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Cod_Prod' in table 'Produto_Produzido' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableProduto_Produzido.Cod_ProdColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Descricao() As String
            Get
                Try 
                    Return CType(Me(Me.tableProduto_Produzido.DescricaoColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Descricao' in table 'Produto_Produzido' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableProduto_Produzido.DescricaoColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Quantidade() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableProduto_Produzido.QuantidadeColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Quantidade' in table 'Produto_Produzido' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableProduto_Produzido.QuantidadeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Area() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableProduto_Produzido.AreaColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Area' in table 'Produto_Produzido' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableProduto_Produzido.AreaColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsCod_ProdNull() As Boolean
            Return Me.IsNull(Me.tableProduto_Produzido.Cod_ProdColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetCod_ProdNull()
            Me(Me.tableProduto_Produzido.Cod_ProdColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsDescricaoNull() As Boolean
            Return Me.IsNull(Me.tableProduto_Produzido.DescricaoColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetDescricaoNull()
            Me(Me.tableProduto_Produzido.DescricaoColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsQuantidadeNull() As Boolean
            Return Me.IsNull(Me.tableProduto_Produzido.QuantidadeColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetQuantidadeNull()
            Me(Me.tableProduto_Produzido.QuantidadeColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsAreaNull() As Boolean
            Return Me.IsNull(Me.tableProduto_Produzido.AreaColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetAreaNull()
            Me(Me.tableProduto_Produzido.AreaColumn) = Global.System.Convert.DBNull
        End Sub
    End Class
    
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Public Class A_Produzir_ClienteRow
        Inherits Global.System.Data.DataRow
        
        Private tableA_Produzir_Cliente As A_Produzir_ClienteDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableA_Produzir_Cliente = CType(Me.Table,A_Produzir_ClienteDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Nome_Cliente() As String
            Get
                Return CType(Me(Me.tableA_Produzir_Cliente.Nome_ClienteColumn),String)
            End Get
            Set
                Me(Me.tableA_Produzir_Cliente.Nome_ClienteColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Cod_Prod() As String
            Get
                Try 
                    Return CType(Me(Me.tableA_Produzir_Cliente.Cod_ProdColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Cod_Prod' in table 'A_Produzir_Cliente' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableA_Produzir_Cliente.Cod_ProdColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property descricao() As String
            Get
                Try 
                    Return CType(Me(Me.tableA_Produzir_Cliente.descricaoColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'descricao' in table 'A_Produzir_Cliente' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableA_Produzir_Cliente.descricaoColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Quantidade() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableA_Produzir_Cliente.QuantidadeColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Quantidade' in table 'A_Produzir_Cliente' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableA_Produzir_Cliente.QuantidadeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Area() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableA_Produzir_Cliente.AreaColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Area' in table 'A_Produzir_Cliente' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableA_Produzir_Cliente.AreaColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsCod_ProdNull() As Boolean
            Return Me.IsNull(Me.tableA_Produzir_Cliente.Cod_ProdColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetCod_ProdNull()
            Me(Me.tableA_Produzir_Cliente.Cod_ProdColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsdescricaoNull() As Boolean
            Return Me.IsNull(Me.tableA_Produzir_Cliente.descricaoColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetdescricaoNull()
            Me(Me.tableA_Produzir_Cliente.descricaoColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsQuantidadeNull() As Boolean
            Return Me.IsNull(Me.tableA_Produzir_Cliente.QuantidadeColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetQuantidadeNull()
            Me(Me.tableA_Produzir_Cliente.QuantidadeColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsAreaNull() As Boolean
            Return Me.IsNull(Me.tableA_Produzir_Cliente.AreaColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetAreaNull()
            Me(Me.tableA_Produzir_Cliente.AreaColumn) = Global.System.Convert.DBNull
        End Sub
    End Class
    
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Public Class Produzido_ClienteRow
        Inherits Global.System.Data.DataRow
        
        Private tableProduzido_Cliente As Produzido_ClienteDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableProduzido_Cliente = CType(Me.Table,Produzido_ClienteDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Nome_Cliente() As String
            Get
                Return CType(Me(Me.tableProduzido_Cliente.Nome_ClienteColumn),String)
            End Get
            Set
                Me(Me.tableProduzido_Cliente.Nome_ClienteColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Cod_Prod() As String
            Get
                Try 
                    Return CType(Me(Me.tableProduzido_Cliente.Cod_ProdColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Cod_Prod' in table 'Produzido_Cliente' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableProduzido_Cliente.Cod_ProdColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property descricao() As String
            Get
                Try 
                    Return CType(Me(Me.tableProduzido_Cliente.descricaoColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'descricao' in table 'Produzido_Cliente' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableProduzido_Cliente.descricaoColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Quantidade() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableProduzido_Cliente.QuantidadeColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Quantidade' in table 'Produzido_Cliente' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableProduzido_Cliente.QuantidadeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Area() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableProduzido_Cliente.AreaColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Area' in table 'Produzido_Cliente' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableProduzido_Cliente.AreaColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsCod_ProdNull() As Boolean
            Return Me.IsNull(Me.tableProduzido_Cliente.Cod_ProdColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetCod_ProdNull()
            Me(Me.tableProduzido_Cliente.Cod_ProdColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsdescricaoNull() As Boolean
            Return Me.IsNull(Me.tableProduzido_Cliente.descricaoColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetdescricaoNull()
            Me(Me.tableProduzido_Cliente.descricaoColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsQuantidadeNull() As Boolean
            Return Me.IsNull(Me.tableProduzido_Cliente.QuantidadeColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetQuantidadeNull()
            Me(Me.tableProduzido_Cliente.QuantidadeColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsAreaNull() As Boolean
            Return Me.IsNull(Me.tableProduzido_Cliente.AreaColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetAreaNull()
            Me(Me.tableProduzido_Cliente.AreaColumn) = Global.System.Convert.DBNull
        End Sub
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Partial Public Class ORDEM_PROD_MAN_CBRow
        Inherits Global.System.Data.DataRow
        
        Private tableORDEM_PROD_MAN_CB As ORDEM_PROD_MAN_CBDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableORDEM_PROD_MAN_CB = CType(Me.Table,ORDEM_PROD_MAN_CBDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Codigo_Auto() As Long
            Get
                Return CType(Me(Me.tableORDEM_PROD_MAN_CB.Codigo_AutoColumn),Long)
            End Get
            Set
                Me(Me.tableORDEM_PROD_MAN_CB.Codigo_AutoColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Codigo() As String
            Get
                Try 
                    Return CType(Me(Me.tableORDEM_PROD_MAN_CB.CodigoColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Codigo' in table 'ORDEM_PROD_MAN_CB' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableORDEM_PROD_MAN_CB.CodigoColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Cod_Cliente() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableORDEM_PROD_MAN_CB.Cod_ClienteColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Cod_Cliente' in table 'ORDEM_PROD_MAN_CB' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableORDEM_PROD_MAN_CB.Cod_ClienteColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Data_Pedido() As Date
            Get
                Try 
                    Return CType(Me(Me.tableORDEM_PROD_MAN_CB.Data_PedidoColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Data_Pedido' in table 'ORDEM_PROD_MAN_CB' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableORDEM_PROD_MAN_CB.Data_PedidoColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Data_Entrega() As Date
            Get
                Try 
                    Return CType(Me(Me.tableORDEM_PROD_MAN_CB.Data_EntregaColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Data_Entrega' in table 'ORDEM_PROD_MAN_CB' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableORDEM_PROD_MAN_CB.Data_EntregaColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Requisicao() As String
            Get
                Try 
                    Return CType(Me(Me.tableORDEM_PROD_MAN_CB.RequisicaoColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Requisicao' in table 'ORDEM_PROD_MAN_CB' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableORDEM_PROD_MAN_CB.RequisicaoColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Area_Total() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableORDEM_PROD_MAN_CB.Area_TotalColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Area_Total' in table 'ORDEM_PROD_MAN_CB' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableORDEM_PROD_MAN_CB.Area_TotalColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property N_Linhas() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableORDEM_PROD_MAN_CB.N_LinhasColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'N_Linhas' in table 'ORDEM_PROD_MAN_CB' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableORDEM_PROD_MAN_CB.N_LinhasColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Total_PC() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableORDEM_PROD_MAN_CB.Total_PCColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Total_PC' in table 'ORDEM_PROD_MAN_CB' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableORDEM_PROD_MAN_CB.Total_PCColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Modificado() As String
            Get
                Try 
                    Return CType(Me(Me.tableORDEM_PROD_MAN_CB.ModificadoColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Modificado' in table 'ORDEM_PROD_MAN_CB' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableORDEM_PROD_MAN_CB.ModificadoColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Observacoes() As String
            Get
                Try 
                    Return CType(Me(Me.tableORDEM_PROD_MAN_CB.ObservacoesColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Observacoes' in table 'ORDEM_PROD_MAN_CB' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableORDEM_PROD_MAN_CB.ObservacoesColumn) = value
            End Set
        End Property
        
    End Class
    
End Class
