Partial Public Class BrirobexDataset
    Inherits Global.System.Data.DataSet
    
    Partial Public Class CLIENTESRow
        Inherits Global.System.Data.DataRow
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetDias_PagamentoNull()
            Me(Me.tableCLIENTES.Dias_PagamentoColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsDesconto_PPNull() As Boolean
            Return Me.IsNull(Me.tableCLIENTES.Desconto_PPColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetDesconto_PPNull()
            Me(Me.tableCLIENTES.Desconto_PPColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsTipo_ClienteNull() As Boolean
            Return Me.IsNull(Me.tableCLIENTES.Tipo_ClienteColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetTipo_ClienteNull()
            Me(Me.tableCLIENTES.Tipo_ClienteColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsTipo_IVANull() As Boolean
            Return Me.IsNull(Me.tableCLIENTES.Tipo_IVAColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetTipo_IVANull()
            Me(Me.tableCLIENTES.Tipo_IVAColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsSerie_FacturasNull() As Boolean
            Return Me.IsNull(Me.tableCLIENTES.Serie_FacturasColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetSerie_FacturasNull()
            Me(Me.tableCLIENTES.Serie_FacturasColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsNCopiasNull() As Boolean
            Return Me.IsNull(Me.tableCLIENTES.NCopiasColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetNCopiasNull()
            Me(Me.tableCLIENTES.NCopiasColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsCodigo_ManualNull() As Boolean
            Return Me.IsNull(Me.tableCLIENTES.Codigo_ManualColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetCodigo_ManualNull()
            Me(Me.tableCLIENTES.Codigo_ManualColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsIBANNull() As Boolean
            Return Me.IsNull(Me.tableCLIENTES.IBANColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetIBANNull()
            Me(Me.tableCLIENTES.IBANColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsSWIFTNull() As Boolean
            Return Me.IsNull(Me.tableCLIENTES.SWIFTColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetSWIFTNull()
            Me(Me.tableCLIENTES.SWIFTColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsNacionalNull() As Boolean
            Return Me.IsNull(Me.tableCLIENTES.NacionalColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetNacionalNull()
            Me(Me.tableCLIENTES.NacionalColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsEstrangeiroNull() As Boolean
            Return Me.IsNull(Me.tableCLIENTES.EstrangeiroColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetEstrangeiroNull()
            Me(Me.tableCLIENTES.EstrangeiroColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsDesconto_1Null() As Boolean
            Return Me.IsNull(Me.tableCLIENTES.Desconto_1Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetDesconto_1Null()
            Me(Me.tableCLIENTES.Desconto_1Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsDesconto_2Null() As Boolean
            Return Me.IsNull(Me.tableCLIENTES.Desconto_2Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetDesconto_2Null()
            Me(Me.tableCLIENTES.Desconto_2Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsDesconto_3Null() As Boolean
            Return Me.IsNull(Me.tableCLIENTES.Desconto_3Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetDesconto_3Null()
            Me(Me.tableCLIENTES.Desconto_3Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsClientePPNull() As Boolean
            Return Me.IsNull(Me.tableCLIENTES.ClientePPColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetClientePPNull()
            Me(Me.tableCLIENTES.ClientePPColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IswwwNull() As Boolean
            Return Me.IsNull(Me.tableCLIENTES.wwwColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetwwwNull()
            Me(Me.tableCLIENTES.wwwColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsZona_ClienteNull() As Boolean
            Return Me.IsNull(Me.tableCLIENTES.Zona_ClienteColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetZona_ClienteNull()
            Me(Me.tableCLIENTES.Zona_ClienteColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsNome_FirmaNull() As Boolean
            Return Me.IsNull(Me.tableCLIENTES.Nome_FirmaColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetNome_FirmaNull()
            Me(Me.tableCLIENTES.Nome_FirmaColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsMoradaNull() As Boolean
            Return Me.IsNull(Me.tableCLIENTES.MoradaColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetMoradaNull()
            Me(Me.tableCLIENTES.MoradaColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsLocalidadeNull() As Boolean
            Return Me.IsNull(Me.tableCLIENTES.LocalidadeColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetLocalidadeNull()
            Me(Me.tableCLIENTES.LocalidadeColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsMorada_2Null() As Boolean
            Return Me.IsNull(Me.tableCLIENTES.Morada_2Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetMorada_2Null()
            Me(Me.tableCLIENTES.Morada_2Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsLocalidade_2Null() As Boolean
            Return Me.IsNull(Me.tableCLIENTES.Localidade_2Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetLocalidade_2Null()
            Me(Me.tableCLIENTES.Localidade_2Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsNIFNull() As Boolean
            Return Me.IsNull(Me.tableCLIENTES.NIFColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetNIFNull()
            Me(Me.tableCLIENTES.NIFColumn) = Global.System.Convert.DBNull
        End Sub
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Partial Public Class FORNECEDORESRow
        Inherits Global.System.Data.DataRow
        
        Private tableFORNECEDORES As FORNECEDORESDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableFORNECEDORES = CType(Me.Table,FORNECEDORESDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Codigo() As Integer
            Get
                Return CType(Me(Me.tableFORNECEDORES.CodigoColumn),Integer)
            End Get
            Set
                Me(Me.tableFORNECEDORES.CodigoColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Nome() As String
            Get
                Try 
                    Return CType(Me(Me.tableFORNECEDORES.NomeColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Nome' in table 'FORNECEDORES' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableFORNECEDORES.NomeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Morada() As String
            Get
                Try 
                    Return CType(Me(Me.tableFORNECEDORES.MoradaColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Morada' in table 'FORNECEDORES' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableFORNECEDORES.MoradaColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Localidade() As String
            Get
                Try 
                    Return CType(Me(Me.tableFORNECEDORES.LocalidadeColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Localidade' in table 'FORNECEDORES' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableFORNECEDORES.LocalidadeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Cod_Postal() As String
            Get
                Try 
                    Return CType(Me(Me.tableFORNECEDORES.Cod_PostalColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Cod_Postal' in table 'FORNECEDORES' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableFORNECEDORES.Cod_PostalColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Cidade() As String
            Get
                Try 
                    Return CType(Me(Me.tableFORNECEDORES.CidadeColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Cidade' in table 'FORNECEDORES' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableFORNECEDORES.CidadeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Distrito() As String
            Get
                Try 
                    Return CType(Me(Me.tableFORNECEDORES.DistritoColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Distrito' in table 'FORNECEDORES' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableFORNECEDORES.DistritoColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Email() As String
            Get
                Try 
                    Return CType(Me(Me.tableFORNECEDORES.EmailColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Email' in table 'FORNECEDORES' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableFORNECEDORES.EmailColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Telefone_1() As String
            Get
                Try 
                    Return CType(Me(Me.tableFORNECEDORES.Telefone_1Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Telefone_1' in table 'FORNECEDORES' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableFORNECEDORES.Telefone_1Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Telefone_2() As String
            Get
                Try 
                    Return CType(Me(Me.tableFORNECEDORES.Telefone_2Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Telefone_2' in table 'FORNECEDORES' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableFORNECEDORES.Telefone_2Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Telemovel() As String
            Get
                Try 
                    Return CType(Me(Me.tableFORNECEDORES.TelemovelColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Telemovel' in table 'FORNECEDORES' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableFORNECEDORES.TelemovelColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Fax() As String
            Get
                Try 
                    Return CType(Me(Me.tableFORNECEDORES.FaxColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Fax' in table 'FORNECEDORES' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableFORNECEDORES.FaxColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property NIF() As String
            Get
                Try 
                    Return CType(Me(Me.tableFORNECEDORES.NIFColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'NIF' in table 'FORNECEDORES' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableFORNECEDORES.NIFColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Data_Criacao() As Date
            Get
                Try 
                    Return CType(Me(Me.tableFORNECEDORES.Data_CriacaoColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Data_Criacao' in table 'FORNECEDORES' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableFORNECEDORES.Data_CriacaoColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Criado_por() As String
            Get
                Try 
                    Return CType(Me(Me.tableFORNECEDORES.Criado_porColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Criado_por' in table 'FORNECEDORES' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableFORNECEDORES.Criado_porColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Pais() As String
            Get
                Try 
                    Return CType(Me(Me.tableFORNECEDORES.PaisColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Pais' in table 'FORNECEDORES' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableFORNECEDORES.PaisColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Moeda() As String
            Get
                Try 
                    Return CType(Me(Me.tableFORNECEDORES.MoedaColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Moeda' in table 'FORNECEDORES' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableFORNECEDORES.MoedaColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Pagamento() As String
            Get
                Try 
                    Return CType(Me(Me.tableFORNECEDORES.PagamentoColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Pagamento' in table 'FORNECEDORES' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableFORNECEDORES.PagamentoColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Dia_Pagamento() As Short
            Get
                Try 
                    Return CType(Me(Me.tableFORNECEDORES.Dia_PagamentoColumn),Short)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Dia_Pagamento' in table 'FORNECEDORES' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableFORNECEDORES.Dia_PagamentoColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Activo() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableFORNECEDORES.ActivoColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Activo' in table 'FORNECEDORES' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableFORNECEDORES.ActivoColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Nome_Banco() As String
            Get
                Try 
                    Return CType(Me(Me.tableFORNECEDORES.Nome_BancoColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Nome_Banco' in table 'FORNECEDORES' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableFORNECEDORES.Nome_BancoColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property NIB() As String
            Get
                Try 
                    Return CType(Me(Me.tableFORNECEDORES.NIBColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'NIB' in table 'FORNECEDORES' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableFORNECEDORES.NIBColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Morada_Banco() As String
            Get
                Try 
                    Return CType(Me(Me.tableFORNECEDORES.Morada_BancoColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Morada_Banco' in table 'FORNECEDORES' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableFORNECEDORES.Morada_BancoColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Localidade_Banco() As String
            Get
                Try 
                    Return CType(Me(Me.tableFORNECEDORES.Localidade_BancoColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Localidade_Banco' in table 'FORNECEDORES' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableFORNECEDORES.Localidade_BancoColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Cod_Postal_Banco() As String
            Get
                Try 
                    Return CType(Me(Me.tableFORNECEDORES.Cod_Postal_BancoColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Cod_Postal_Banco' in table 'FORNECEDORES' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableFORNECEDORES.Cod_Postal_BancoColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Distrito_Banco() As String
            Get
                Try 
                    Return CType(Me(Me.tableFORNECEDORES.Distrito_BancoColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Distrito_Banco' in table 'FORNECEDORES' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableFORNECEDORES.Distrito_BancoColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Regime_IVA() As String
            Get
                Try 
                    Return CType(Me(Me.tableFORNECEDORES.Regime_IVAColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Regime_IVA' in table 'FORNECEDORES' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableFORNECEDORES.Regime_IVAColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Serie_Facturas() As String
            Get
                Try 
                    Return CType(Me(Me.tableFORNECEDORES.Serie_FacturasColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Serie_Facturas' in table 'FORNECEDORES' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableFORNECEDORES.Serie_FacturasColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property NCopias() As Byte
            Get
                Try 
                    Return CType(Me(Me.tableFORNECEDORES.NCopiasColumn),Byte)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'NCopias' in table 'FORNECEDORES' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableFORNECEDORES.NCopiasColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Desconto_PP() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableFORNECEDORES.Desconto_PPColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Desconto_PP' in table 'FORNECEDORES' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableFORNECEDORES.Desconto_PPColumn) = value
            End Set
        End Property
        
    End Class
    
End Class
