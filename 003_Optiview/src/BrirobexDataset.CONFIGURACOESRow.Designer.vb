Partial Public Class BrirobexDataset
    Inherits Global.System.Data.DataSet
    
    Partial Public Class CONFIGURACOESRow
        Inherits Global.System.Data.DataRow
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property ID() As Integer
            Get
                Return CType(Me(Me.tableCONFIGURACOES.IDColumn),Integer)
            End Get
            Set
                Me(Me.tableCONFIGURACOES.IDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Usar_Planning() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableCONFIGURACOES.Usar_PlanningColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Usar_Planning' in table 'CONFIGURACOES' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableCONFIGURACOES.Usar_PlanningColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Usar_Agravamentos() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableCONFIGURACOES.Usar_AgravamentosColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Usar_Agravamentos' in table 'CONFIGURACOES' is DBN"& _ 
                            "ull.", e)
                End Try
            End Get
            Set
                Me(Me.tableCONFIGURACOES.Usar_AgravamentosColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property AgrDimensionaisMin() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableCONFIGURACOES.AgrDimensionaisMinColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'AgrDimensionaisMin' in table 'CONFIGURACOES' is DBNu"& _ 
                            "ll.", e)
                End Try
            End Get
            Set
                Me(Me.tableCONFIGURACOES.AgrDimensionaisMinColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Ins_Abrev_Docs() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableCONFIGURACOES.Ins_Abrev_DocsColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Ins_Abrev_Docs' in table 'CONFIGURACOES' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableCONFIGURACOES.Ins_Abrev_DocsColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Ins_Ano_Docs() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableCONFIGURACOES.Ins_Ano_DocsColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Ins_Ano_Docs' in table 'CONFIGURACOES' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableCONFIGURACOES.Ins_Ano_DocsColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Var_Peso_Vidro() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableCONFIGURACOES.Var_Peso_VidroColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Var_Peso_Vidro' in table 'CONFIGURACOES' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableCONFIGURACOES.Var_Peso_VidroColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Vd_Duplo_Preco_Base() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableCONFIGURACOES.Vd_Duplo_Preco_BaseColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Vd_Duplo_Preco_Base' in table 'CONFIGURACOES' is DBN"& _ 
                            "ull.", e)
                End Try
            End Get
            Set
                Me(Me.tableCONFIGURACOES.Vd_Duplo_Preco_BaseColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property AllowZcut() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableCONFIGURACOES.AllowZcutColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'AllowZcut' in table 'CONFIGURACOES' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableCONFIGURACOES.AllowZcutColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Forca_Vertical() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableCONFIGURACOES.Forca_VerticalColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Forca_Vertical' in table 'CONFIGURACOES' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableCONFIGURACOES.Forca_VerticalColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Mostra_Medidas() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableCONFIGURACOES.Mostra_MedidasColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Mostra_Medidas' in table 'CONFIGURACOES' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableCONFIGURACOES.Mostra_MedidasColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Mostra_Posicao() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableCONFIGURACOES.Mostra_PosicaoColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Mostra_Posicao' in table 'CONFIGURACOES' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableCONFIGURACOES.Mostra_PosicaoColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Mostra_OP() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableCONFIGURACOES.Mostra_OPColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Mostra_OP' in table 'CONFIGURACOES' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableCONFIGURACOES.Mostra_OPColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Maquina_Esquerda() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableCONFIGURACOES.Maquina_EsquerdaColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Maquina_Esquerda' in table 'CONFIGURACOES' is DBNul"& _ 
                            "l.", e)
                End Try
            End Get
            Set
                Me(Me.tableCONFIGURACOES.Maquina_EsquerdaColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Forca_Horizontal() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableCONFIGURACOES.Forca_HorizontalColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Forca_Horizontal' in table 'CONFIGURACOES' is DBNul"& _ 
                            "l.", e)
                End Try
            End Get
            Set
                Me(Me.tableCONFIGURACOES.Forca_HorizontalColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Horizontal_Vertical() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableCONFIGURACOES.Horizontal_VerticalColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Horizontal_Vertical' in table 'CONFIGURACOES' is DBN"& _ 
                            "ull.", e)
                End Try
            End Get
            Set
                Me(Me.tableCONFIGURACOES.Horizontal_VerticalColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Maquina_Direita() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableCONFIGURACOES.Maquina_DireitaColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Maquina_Direita' in table 'CONFIGURACOES' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableCONFIGURACOES.Maquina_DireitaColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Forca_Tamanho() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableCONFIGURACOES.Forca_TamanhoColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Forca_Tamanho' in table 'CONFIGURACOES' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableCONFIGURACOES.Forca_TamanhoColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property AgrEnergetico() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableCONFIGURACOES.AgrEnergeticoColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'AgrEnergetico' in table 'CONFIGURACOES' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableCONFIGURACOES.AgrEnergeticoColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Mostra_Numeracao() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableCONFIGURACOES.Mostra_NumeracaoColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Mostra_Numeracao' in table 'CONFIGURACOES' is DBNul"& _ 
                            "l.", e)
                End Try
            End Get
            Set
                Me(Me.tableCONFIGURACOES.Mostra_NumeracaoColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Vd_Duplo_Base() As String
            Get
                Try 
                    Return CType(Me(Me.tableCONFIGURACOES.Vd_Duplo_BaseColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Vd_Duplo_Base' in table 'CONFIGURACOES' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableCONFIGURACOES.Vd_Duplo_BaseColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Caixa_base() As String
            Get
                Try 
                    Return CType(Me(Me.tableCONFIGURACOES.Caixa_baseColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Caixa_base' in table 'CONFIGURACOES' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableCONFIGURACOES.Caixa_baseColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property LocReports() As String
            Get
                Try 
                    Return CType(Me(Me.tableCONFIGURACOES.LocReportsColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'LocReports' in table 'CONFIGURACOES' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableCONFIGURACOES.LocReportsColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property LocReportsExpress() As String
            Get
                Try 
                    Return CType(Me(Me.tableCONFIGURACOES.LocReportsExpressColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'LocReportsExpress' in table 'CONFIGURACOES' is DBNu"& _ 
                            "ll.", e)
                End Try
            End Get
            Set
                Me(Me.tableCONFIGURACOES.LocReportsExpressColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Vd_Triplo_Base() As String
            Get
                Try 
                    Return CType(Me(Me.tableCONFIGURACOES.Vd_Triplo_BaseColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Vd_Triplo_Base' in table 'CONFIGURACOES' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableCONFIGURACOES.Vd_Triplo_BaseColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Caixa_Trp_Base() As String
            Get
                Try 
                    Return CType(Me(Me.tableCONFIGURACOES.Caixa_Trp_BaseColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Caixa_Trp_Base' in table 'CONFIGURACOES' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableCONFIGURACOES.Caixa_Trp_BaseColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Vd_Trp_Preco_Base() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableCONFIGURACOES.Vd_Trp_Preco_BaseColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Vd_Trp_Preco_Base' in table 'CONFIGURACOES' is DBNull"& _ 
                            ".", e)
                End Try
            End Get
            Set
                Me(Me.tableCONFIGURACOES.Vd_Trp_Preco_BaseColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsUsar_PlanningNull() As Boolean
            Return Me.IsNull(Me.tableCONFIGURACOES.Usar_PlanningColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetUsar_PlanningNull()
            Me(Me.tableCONFIGURACOES.Usar_PlanningColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsUsar_AgravamentosNull() As Boolean
            Return Me.IsNull(Me.tableCONFIGURACOES.Usar_AgravamentosColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetUsar_AgravamentosNull()
            Me(Me.tableCONFIGURACOES.Usar_AgravamentosColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsAgrDimensionaisMinNull() As Boolean
            Return Me.IsNull(Me.tableCONFIGURACOES.AgrDimensionaisMinColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetAgrDimensionaisMinNull()
            Me(Me.tableCONFIGURACOES.AgrDimensionaisMinColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsIns_Abrev_DocsNull() As Boolean
            Return Me.IsNull(Me.tableCONFIGURACOES.Ins_Abrev_DocsColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetIns_Abrev_DocsNull()
            Me(Me.tableCONFIGURACOES.Ins_Abrev_DocsColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsIns_Ano_DocsNull() As Boolean
            Return Me.IsNull(Me.tableCONFIGURACOES.Ins_Ano_DocsColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetIns_Ano_DocsNull()
            Me(Me.tableCONFIGURACOES.Ins_Ano_DocsColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsVar_Peso_VidroNull() As Boolean
            Return Me.IsNull(Me.tableCONFIGURACOES.Var_Peso_VidroColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetVar_Peso_VidroNull()
            Me(Me.tableCONFIGURACOES.Var_Peso_VidroColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsVd_Duplo_Preco_BaseNull() As Boolean
            Return Me.IsNull(Me.tableCONFIGURACOES.Vd_Duplo_Preco_BaseColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetVd_Duplo_Preco_BaseNull()
            Me(Me.tableCONFIGURACOES.Vd_Duplo_Preco_BaseColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsAllowZcutNull() As Boolean
            Return Me.IsNull(Me.tableCONFIGURACOES.AllowZcutColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetAllowZcutNull()
            Me(Me.tableCONFIGURACOES.AllowZcutColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsForca_VerticalNull() As Boolean
            Return Me.IsNull(Me.tableCONFIGURACOES.Forca_VerticalColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetForca_VerticalNull()
            Me(Me.tableCONFIGURACOES.Forca_VerticalColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsMostra_MedidasNull() As Boolean
            Return Me.IsNull(Me.tableCONFIGURACOES.Mostra_MedidasColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetMostra_MedidasNull()
            Me(Me.tableCONFIGURACOES.Mostra_MedidasColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsMostra_PosicaoNull() As Boolean
            Return Me.IsNull(Me.tableCONFIGURACOES.Mostra_PosicaoColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetMostra_PosicaoNull()
            Me(Me.tableCONFIGURACOES.Mostra_PosicaoColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsMostra_OPNull() As Boolean
            Return Me.IsNull(Me.tableCONFIGURACOES.Mostra_OPColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetMostra_OPNull()
            Me(Me.tableCONFIGURACOES.Mostra_OPColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsMaquina_EsquerdaNull() As Boolean
            Return Me.IsNull(Me.tableCONFIGURACOES.Maquina_EsquerdaColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetMaquina_EsquerdaNull()
            Me(Me.tableCONFIGURACOES.Maquina_EsquerdaColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsForca_HorizontalNull() As Boolean
            Return Me.IsNull(Me.tableCONFIGURACOES.Forca_HorizontalColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetForca_HorizontalNull()
            Me(Me.tableCONFIGURACOES.Forca_HorizontalColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsHorizontal_VerticalNull() As Boolean
            Return Me.IsNull(Me.tableCONFIGURACOES.Horizontal_VerticalColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetHorizontal_VerticalNull()
            Me(Me.tableCONFIGURACOES.Horizontal_VerticalColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsMaquina_DireitaNull() As Boolean
            Return Me.IsNull(Me.tableCONFIGURACOES.Maquina_DireitaColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetMaquina_DireitaNull()
            Me(Me.tableCONFIGURACOES.Maquina_DireitaColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsForca_TamanhoNull() As Boolean
            Return Me.IsNull(Me.tableCONFIGURACOES.Forca_TamanhoColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetForca_TamanhoNull()
            Me(Me.tableCONFIGURACOES.Forca_TamanhoColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsAgrEnergeticoNull() As Boolean
            Return Me.IsNull(Me.tableCONFIGURACOES.AgrEnergeticoColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetAgrEnergeticoNull()
            Me(Me.tableCONFIGURACOES.AgrEnergeticoColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsMostra_NumeracaoNull() As Boolean
            Return Me.IsNull(Me.tableCONFIGURACOES.Mostra_NumeracaoColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetMostra_NumeracaoNull()
            Me(Me.tableCONFIGURACOES.Mostra_NumeracaoColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsVd_Duplo_BaseNull() As Boolean
            Return Me.IsNull(Me.tableCONFIGURACOES.Vd_Duplo_BaseColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetVd_Duplo_BaseNull()
            Me(Me.tableCONFIGURACOES.Vd_Duplo_BaseColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsCaixa_baseNull() As Boolean
            Return Me.IsNull(Me.tableCONFIGURACOES.Caixa_baseColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetCaixa_baseNull()
            Me(Me.tableCONFIGURACOES.Caixa_baseColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsLocReportsNull() As Boolean
            Return Me.IsNull(Me.tableCONFIGURACOES.LocReportsColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetLocReportsNull()
            Me(Me.tableCONFIGURACOES.LocReportsColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsLocReportsExpressNull() As Boolean
            Return Me.IsNull(Me.tableCONFIGURACOES.LocReportsExpressColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetLocReportsExpressNull()
            Me(Me.tableCONFIGURACOES.LocReportsExpressColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsVd_Triplo_BaseNull() As Boolean
            Return Me.IsNull(Me.tableCONFIGURACOES.Vd_Triplo_BaseColumn)
        End Function
        
    End Class
    
End Class
