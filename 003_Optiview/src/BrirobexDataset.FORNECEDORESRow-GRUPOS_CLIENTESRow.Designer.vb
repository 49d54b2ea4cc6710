Partial Public Class BrirobexDataset
    Inherits Global.System.Data.DataSet
    
    Partial Public Class FORNECEDORESRow
        Inherits Global.System.Data.DataRow
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Percent_IRS_Serie_A() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableFORNECEDORES.Percent_IRS_Serie_AColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Percent_IRS_Serie_A' in table 'FORNECEDORES' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableFORNECEDORES.Percent_IRS_Serie_AColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property IBAN() As String
            Get
                Try 
                    Return CType(Me(Me.tableFORNECEDORES.IBANColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'IBAN' in table 'FORNECEDORES' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableFORNECEDORES.IBANColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property SWIFT() As String
            Get
                Try 
                    Return CType(Me(Me.tableFORNECEDORES.SWIFTColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'SWIFT' in table 'FORNECEDORES' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableFORNECEDORES.SWIFTColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Nacional() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableFORNECEDORES.NacionalColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Nacional' in table 'FORNECEDORES' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableFORNECEDORES.NacionalColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Estrangeiro() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableFORNECEDORES.EstrangeiroColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Estrangeiro' in table 'FORNECEDORES' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableFORNECEDORES.EstrangeiroColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Desconto_1() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableFORNECEDORES.Desconto_1Column),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Desconto_1' in table 'FORNECEDORES' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableFORNECEDORES.Desconto_1Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Desconto_2() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableFORNECEDORES.Desconto_2Column),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Desconto_2' in table 'FORNECEDORES' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableFORNECEDORES.Desconto_2Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Desconto_3() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableFORNECEDORES.Desconto_3Column),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Desconto_3' in table 'FORNECEDORES' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableFORNECEDORES.Desconto_3Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Codigo_Manual() As String
            Get
                Try 
                    Return CType(Me(Me.tableFORNECEDORES.Codigo_ManualColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Codigo_Manual' in table 'FORNECEDORES' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableFORNECEDORES.Codigo_ManualColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Contacto() As String
            Get
                Try 
                    Return CType(Me(Me.tableFORNECEDORES.ContactoColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Contacto' in table 'FORNECEDORES' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableFORNECEDORES.ContactoColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property www() As String
            Get
                Try 
                    Return CType(Me(Me.tableFORNECEDORES.wwwColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'www' in table 'FORNECEDORES' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableFORNECEDORES.wwwColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property FornecedorPP() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableFORNECEDORES.FornecedorPPColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'FornecedorPP' in table 'FORNECEDORES' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableFORNECEDORES.FornecedorPPColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property TIPO_MOEDARow() As TIPO_MOEDARow
            Get
                Return CType(Me.GetParentRow(Me.Table.ParentRelations("FK__FORNECEDO__Moeda__3E52440B")),TIPO_MOEDARow)
            End Get
            Set
                Me.SetParentRow(value, Me.Table.ParentRelations("FK__FORNECEDO__Moeda__3E52440B"))
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property COND_PAGAMENTORow() As COND_PAGAMENTORow
            Get
                Return CType(Me.GetParentRow(Me.Table.ParentRelations("FK__FORNECEDO__Pagam__3F466844")),COND_PAGAMENTORow)
            End Get
            Set
                Me.SetParentRow(value, Me.Table.ParentRelations("FK__FORNECEDO__Pagam__3F466844"))
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property TIPOS_IVARow() As TIPOS_IVARow
            Get
                Return CType(Me.GetParentRow(Me.Table.ParentRelations("FK__FORNECEDO__Regim__403A8C7D")),TIPOS_IVARow)
            End Get
            Set
                Me.SetParentRow(value, Me.Table.ParentRelations("FK__FORNECEDO__Regim__403A8C7D"))
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property PAISESRow() As PAISESRow
            Get
                Return CType(Me.GetParentRow(Me.Table.ParentRelations("FK__FORNECEDOR__Pais__3D5E1FD2")),PAISESRow)
            End Get
            Set
                Me.SetParentRow(value, Me.Table.ParentRelations("FK__FORNECEDOR__Pais__3D5E1FD2"))
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsNomeNull() As Boolean
            Return Me.IsNull(Me.tableFORNECEDORES.NomeColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetNomeNull()
            Me(Me.tableFORNECEDORES.NomeColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsMoradaNull() As Boolean
            Return Me.IsNull(Me.tableFORNECEDORES.MoradaColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetMoradaNull()
            Me(Me.tableFORNECEDORES.MoradaColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsLocalidadeNull() As Boolean
            Return Me.IsNull(Me.tableFORNECEDORES.LocalidadeColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetLocalidadeNull()
            Me(Me.tableFORNECEDORES.LocalidadeColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsCod_PostalNull() As Boolean
            Return Me.IsNull(Me.tableFORNECEDORES.Cod_PostalColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetCod_PostalNull()
            Me(Me.tableFORNECEDORES.Cod_PostalColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsCidadeNull() As Boolean
            Return Me.IsNull(Me.tableFORNECEDORES.CidadeColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetCidadeNull()
            Me(Me.tableFORNECEDORES.CidadeColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsDistritoNull() As Boolean
            Return Me.IsNull(Me.tableFORNECEDORES.DistritoColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetDistritoNull()
            Me(Me.tableFORNECEDORES.DistritoColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsEmailNull() As Boolean
            Return Me.IsNull(Me.tableFORNECEDORES.EmailColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetEmailNull()
            Me(Me.tableFORNECEDORES.EmailColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsTelefone_1Null() As Boolean
            Return Me.IsNull(Me.tableFORNECEDORES.Telefone_1Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetTelefone_1Null()
            Me(Me.tableFORNECEDORES.Telefone_1Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsTelefone_2Null() As Boolean
            Return Me.IsNull(Me.tableFORNECEDORES.Telefone_2Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetTelefone_2Null()
            Me(Me.tableFORNECEDORES.Telefone_2Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsTelemovelNull() As Boolean
            Return Me.IsNull(Me.tableFORNECEDORES.TelemovelColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetTelemovelNull()
            Me(Me.tableFORNECEDORES.TelemovelColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsFaxNull() As Boolean
            Return Me.IsNull(Me.tableFORNECEDORES.FaxColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetFaxNull()
            Me(Me.tableFORNECEDORES.FaxColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsNIFNull() As Boolean
            Return Me.IsNull(Me.tableFORNECEDORES.NIFColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetNIFNull()
            Me(Me.tableFORNECEDORES.NIFColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsData_CriacaoNull() As Boolean
            Return Me.IsNull(Me.tableFORNECEDORES.Data_CriacaoColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetData_CriacaoNull()
            Me(Me.tableFORNECEDORES.Data_CriacaoColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsCriado_porNull() As Boolean
            Return Me.IsNull(Me.tableFORNECEDORES.Criado_porColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetCriado_porNull()
            Me(Me.tableFORNECEDORES.Criado_porColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsPaisNull() As Boolean
            Return Me.IsNull(Me.tableFORNECEDORES.PaisColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetPaisNull()
            Me(Me.tableFORNECEDORES.PaisColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsMoedaNull() As Boolean
            Return Me.IsNull(Me.tableFORNECEDORES.MoedaColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetMoedaNull()
            Me(Me.tableFORNECEDORES.MoedaColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsPagamentoNull() As Boolean
            Return Me.IsNull(Me.tableFORNECEDORES.PagamentoColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetPagamentoNull()
            Me(Me.tableFORNECEDORES.PagamentoColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsDia_PagamentoNull() As Boolean
            Return Me.IsNull(Me.tableFORNECEDORES.Dia_PagamentoColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetDia_PagamentoNull()
            Me(Me.tableFORNECEDORES.Dia_PagamentoColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsActivoNull() As Boolean
            Return Me.IsNull(Me.tableFORNECEDORES.ActivoColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetActivoNull()
            Me(Me.tableFORNECEDORES.ActivoColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsNome_BancoNull() As Boolean
            Return Me.IsNull(Me.tableFORNECEDORES.Nome_BancoColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetNome_BancoNull()
            Me(Me.tableFORNECEDORES.Nome_BancoColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsNIBNull() As Boolean
            Return Me.IsNull(Me.tableFORNECEDORES.NIBColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetNIBNull()
            Me(Me.tableFORNECEDORES.NIBColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsMorada_BancoNull() As Boolean
            Return Me.IsNull(Me.tableFORNECEDORES.Morada_BancoColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetMorada_BancoNull()
            Me(Me.tableFORNECEDORES.Morada_BancoColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsLocalidade_BancoNull() As Boolean
            Return Me.IsNull(Me.tableFORNECEDORES.Localidade_BancoColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetLocalidade_BancoNull()
            Me(Me.tableFORNECEDORES.Localidade_BancoColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsCod_Postal_BancoNull() As Boolean
            Return Me.IsNull(Me.tableFORNECEDORES.Cod_Postal_BancoColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetCod_Postal_BancoNull()
            Me(Me.tableFORNECEDORES.Cod_Postal_BancoColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsDistrito_BancoNull() As Boolean
            Return Me.IsNull(Me.tableFORNECEDORES.Distrito_BancoColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetDistrito_BancoNull()
            Me(Me.tableFORNECEDORES.Distrito_BancoColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsRegime_IVANull() As Boolean
            Return Me.IsNull(Me.tableFORNECEDORES.Regime_IVAColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetRegime_IVANull()
            Me(Me.tableFORNECEDORES.Regime_IVAColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsSerie_FacturasNull() As Boolean
            Return Me.IsNull(Me.tableFORNECEDORES.Serie_FacturasColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetSerie_FacturasNull()
            Me(Me.tableFORNECEDORES.Serie_FacturasColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsNCopiasNull() As Boolean
            Return Me.IsNull(Me.tableFORNECEDORES.NCopiasColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetNCopiasNull()
            Me(Me.tableFORNECEDORES.NCopiasColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsDesconto_PPNull() As Boolean
            Return Me.IsNull(Me.tableFORNECEDORES.Desconto_PPColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetDesconto_PPNull()
            Me(Me.tableFORNECEDORES.Desconto_PPColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsPercent_IRS_Serie_ANull() As Boolean
            Return Me.IsNull(Me.tableFORNECEDORES.Percent_IRS_Serie_AColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetPercent_IRS_Serie_ANull()
            Me(Me.tableFORNECEDORES.Percent_IRS_Serie_AColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsIBANNull() As Boolean
            Return Me.IsNull(Me.tableFORNECEDORES.IBANColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetIBANNull()
            Me(Me.tableFORNECEDORES.IBANColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsSWIFTNull() As Boolean
            Return Me.IsNull(Me.tableFORNECEDORES.SWIFTColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetSWIFTNull()
            Me(Me.tableFORNECEDORES.SWIFTColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsNacionalNull() As Boolean
            Return Me.IsNull(Me.tableFORNECEDORES.NacionalColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetNacionalNull()
            Me(Me.tableFORNECEDORES.NacionalColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsEstrangeiroNull() As Boolean
            Return Me.IsNull(Me.tableFORNECEDORES.EstrangeiroColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetEstrangeiroNull()
            Me(Me.tableFORNECEDORES.EstrangeiroColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsDesconto_1Null() As Boolean
            Return Me.IsNull(Me.tableFORNECEDORES.Desconto_1Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetDesconto_1Null()
            Me(Me.tableFORNECEDORES.Desconto_1Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsDesconto_2Null() As Boolean
            Return Me.IsNull(Me.tableFORNECEDORES.Desconto_2Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetDesconto_2Null()
            Me(Me.tableFORNECEDORES.Desconto_2Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsDesconto_3Null() As Boolean
            Return Me.IsNull(Me.tableFORNECEDORES.Desconto_3Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetDesconto_3Null()
            Me(Me.tableFORNECEDORES.Desconto_3Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsCodigo_ManualNull() As Boolean
            Return Me.IsNull(Me.tableFORNECEDORES.Codigo_ManualColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetCodigo_ManualNull()
            Me(Me.tableFORNECEDORES.Codigo_ManualColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsContactoNull() As Boolean
            Return Me.IsNull(Me.tableFORNECEDORES.ContactoColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetContactoNull()
            Me(Me.tableFORNECEDORES.ContactoColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IswwwNull() As Boolean
            Return Me.IsNull(Me.tableFORNECEDORES.wwwColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetwwwNull()
            Me(Me.tableFORNECEDORES.wwwColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsFornecedorPPNull() As Boolean
            Return Me.IsNull(Me.tableFORNECEDORES.FornecedorPPColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetFornecedorPPNull()
            Me(Me.tableFORNECEDORES.FornecedorPPColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function GetPRODUTOSRows() As PRODUTOSRow()
            If (Me.Table.ChildRelations("FK__PRODUTOS__Fornec__7908F585") Is Nothing) Then
                Return New PRODUTOSRow(-1) {}
            Else
                Return CType(MyBase.GetChildRows(Me.Table.ChildRelations("FK__PRODUTOS__Fornec__7908F585")),PRODUTOSRow())
            End If
        End Function
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Public Class GRUPOS_CLIENTESRow
        Inherits Global.System.Data.DataRow
        
        Private tableGRUPOS_CLIENTES As GRUPOS_CLIENTESDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableGRUPOS_CLIENTES = CType(Me.Table,GRUPOS_CLIENTESDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Codigo() As Integer
            Get
                Return CType(Me(Me.tableGRUPOS_CLIENTES.CodigoColumn),Integer)
            End Get
            Set
                Me(Me.tableGRUPOS_CLIENTES.CodigoColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Descricao() As String
            Get
                Try 
                    Return CType(Me(Me.tableGRUPOS_CLIENTES.DescricaoColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Descricao' in table 'GRUPOS_CLIENTES' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableGRUPOS_CLIENTES.DescricaoColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsDescricaoNull() As Boolean
            Return Me.IsNull(Me.tableGRUPOS_CLIENTES.DescricaoColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetDescricaoNull()
            Me(Me.tableGRUPOS_CLIENTES.DescricaoColumn) = Global.System.Convert.DBNull
        End Sub
        
    End Class
    
End Class
