Option Strict Off
Option Explicit On

Partial Public Class BrirobexDataset
    Inherits Global.System.Data.DataSet
    
    Partial Public Class DOCUMENTO_CBRow
        Inherits Global.System.Data.DataRow
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Export_FT_FC() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableDOCUMENTO_CB.Export_FT_FCColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Export_FT_FC' in table 'DOCUMENTO_CB' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDOCUMENTO_CB.Export_FT_FCColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property CodFT_FC() As String
            Get
                Try 
                    Return CType(Me(Me.tableDOCUMENTO_CB.CodFT_FCColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'CodFT_FC' in table 'DOCUMENTO_CB' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDOCUMENTO_CB.CodFT_FCColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Export_GRM_FC() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableDOCUMENTO_CB.Export_GRM_FCColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Export_GRM_FC' in table 'DOCUMENTO_CB' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDOCUMENTO_CB.Export_GRM_FCColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property CodGRM_FC() As String
            Get
                Try 
                    Return CType(Me(Me.tableDOCUMENTO_CB.CodGRM_FCColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'CodGRM_FC' in table 'DOCUMENTO_CB' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDOCUMENTO_CB.CodGRM_FCColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Export_GT_FC() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableDOCUMENTO_CB.Export_GT_FCColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Export_GT_FC' in table 'DOCUMENTO_CB' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDOCUMENTO_CB.Export_GT_FCColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property CodGT_FC() As String
            Get
                Try 
                    Return CType(Me(Me.tableDOCUMENTO_CB.CodGT_FCColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'CodGT_FC' in table 'DOCUMENTO_CB' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDOCUMENTO_CB.CodGT_FCColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Export_GTO_FC() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableDOCUMENTO_CB.Export_GTO_FCColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Export_GTO_FC' in table 'DOCUMENTO_CB' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDOCUMENTO_CB.Export_GTO_FCColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property CodGTO_FC() As String
            Get
                Try 
                    Return CType(Me(Me.tableDOCUMENTO_CB.CodGTO_FCColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'CodGTO_FC' in table 'DOCUMENTO_CB' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDOCUMENTO_CB.CodGTO_FCColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Export_VND_FC() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableDOCUMENTO_CB.Export_VND_FCColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Export_VND_FC' in table 'DOCUMENTO_CB' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDOCUMENTO_CB.Export_VND_FCColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property CodVND_FC() As String
            Get
                Try 
                    Return CType(Me(Me.tableDOCUMENTO_CB.CodVND_FCColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'CodVND_FC' in table 'DOCUMENTO_CB' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDOCUMENTO_CB.CodVND_FCColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property InvoiceStatus() As String
            Get
                Try 
                    Return CType(Me(Me.tableDOCUMENTO_CB.InvoiceStatusColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'InvoiceStatus' in table 'DOCUMENTO_CB' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDOCUMENTO_CB.InvoiceStatusColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Hash() As String
            Get
                Try 
                    Return CType(Me(Me.tableDOCUMENTO_CB.HashColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Hash' in table 'DOCUMENTO_CB' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDOCUMENTO_CB.HashColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property HashControl() As String
            Get
                Try 
                    Return CType(Me(Me.tableDOCUMENTO_CB.HashControlColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'HashControl' in table 'DOCUMENTO_CB' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDOCUMENTO_CB.HashControlColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Contencioso() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableDOCUMENTO_CB.ContenciosoColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Contencioso' in table 'DOCUMENTO_CB' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDOCUMENTO_CB.ContenciosoColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property VPendente() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableDOCUMENTO_CB.VPendenteColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'VPendente' in table 'DOCUMENTO_CB' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDOCUMENTO_CB.VPendenteColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property DataVencimento() As Date
            Get
                Try 
                    Return CType(Me(Me.tableDOCUMENTO_CB.DataVencimentoColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'DataVencimento' in table 'DOCUMENTO_CB' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDOCUMENTO_CB.DataVencimentoColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Export_XML() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableDOCUMENTO_CB.Export_XMLColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Export_XML' in table 'DOCUMENTO_CB' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDOCUMENTO_CB.Export_XMLColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property intNumero() As Long
            Get
                Try 
                    Return CType(Me(Me.tableDOCUMENTO_CB.intNumeroColumn),Long)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'intNumero' in table 'DOCUMENTO_CB' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDOCUMENTO_CB.intNumeroColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsCodigoNull() As Boolean
            Return Me.IsNull(Me.tableDOCUMENTO_CB.CodigoColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetCodigoNull()
            Me(Me.tableDOCUMENTO_CB.CodigoColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsCod_ClienteNull() As Boolean
            Return Me.IsNull(Me.tableDOCUMENTO_CB.Cod_ClienteColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetCod_ClienteNull()
            Me(Me.tableDOCUMENTO_CB.Cod_ClienteColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsData_PedidoNull() As Boolean
            Return Me.IsNull(Me.tableDOCUMENTO_CB.Data_PedidoColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetData_PedidoNull()
            Me(Me.tableDOCUMENTO_CB.Data_PedidoColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsData_EntregaNull() As Boolean
            Return Me.IsNull(Me.tableDOCUMENTO_CB.Data_EntregaColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetData_EntregaNull()
            Me(Me.tableDOCUMENTO_CB.Data_EntregaColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsRequisicaoNull() As Boolean
            Return Me.IsNull(Me.tableDOCUMENTO_CB.RequisicaoColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetRequisicaoNull()
            Me(Me.tableDOCUMENTO_CB.RequisicaoColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsArea_TotalNull() As Boolean
            Return Me.IsNull(Me.tableDOCUMENTO_CB.Area_TotalColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetArea_TotalNull()
            Me(Me.tableDOCUMENTO_CB.Area_TotalColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsN_LinhasNull() As Boolean
            Return Me.IsNull(Me.tableDOCUMENTO_CB.N_LinhasColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetN_LinhasNull()
            Me(Me.tableDOCUMENTO_CB.N_LinhasColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsTotal_PCNull() As Boolean
            Return Me.IsNull(Me.tableDOCUMENTO_CB.Total_PCColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetTotal_PCNull()
            Me(Me.tableDOCUMENTO_CB.Total_PCColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsModificadoNull() As Boolean
            Return Me.IsNull(Me.tableDOCUMENTO_CB.ModificadoColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetModificadoNull()
            Me(Me.tableDOCUMENTO_CB.ModificadoColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsObservacoesNull() As Boolean
            Return Me.IsNull(Me.tableDOCUMENTO_CB.ObservacoesColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetObservacoesNull()
            Me(Me.tableDOCUMENTO_CB.ObservacoesColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsNome_ClienteNull() As Boolean
            Return Me.IsNull(Me.tableDOCUMENTO_CB.Nome_ClienteColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetNome_ClienteNull()
            Me(Me.tableDOCUMENTO_CB.Nome_ClienteColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsCBarrasNull() As Boolean
            Return Me.IsNull(Me.tableDOCUMENTO_CB.CBarrasColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetCBarrasNull()
            Me(Me.tableDOCUMENTO_CB.CBarrasColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsPeso_TotalNull() As Boolean
            Return Me.IsNull(Me.tableDOCUMENTO_CB.Peso_TotalColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetPeso_TotalNull()
            Me(Me.tableDOCUMENTO_CB.Peso_TotalColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsOPrintedNull() As Boolean
            Return Me.IsNull(Me.tableDOCUMENTO_CB.OPrintedColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetOPrintedNull()
            Me(Me.tableDOCUMENTO_CB.OPrintedColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsValor_BaseNull() As Boolean
            Return Me.IsNull(Me.tableDOCUMENTO_CB.Valor_BaseColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetValor_BaseNull()
            Me(Me.tableDOCUMENTO_CB.Valor_BaseColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsDescontosNull() As Boolean
            Return Me.IsNull(Me.tableDOCUMENTO_CB.DescontosColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetDescontosNull()
            Me(Me.tableDOCUMENTO_CB.DescontosColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsCstTranspNull() As Boolean
            Return Me.IsNull(Me.tableDOCUMENTO_CB.CstTranspColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetCstTranspNull()
            Me(Me.tableDOCUMENTO_CB.CstTranspColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsValorTotalNull() As Boolean
            Return Me.IsNull(Me.tableDOCUMENTO_CB.ValorTotalColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetValorTotalNull()
            Me(Me.tableDOCUMENTO_CB.ValorTotalColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsValorIvaNull() As Boolean
            Return Me.IsNull(Me.tableDOCUMENTO_CB.ValorIvaColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetValorIvaNull()
            Me(Me.tableDOCUMENTO_CB.ValorIvaColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsAgrvEnergeticoNull() As Boolean
            Return Me.IsNull(Me.tableDOCUMENTO_CB.AgrvEnergeticoColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetAgrvEnergeticoNull()
            Me(Me.tableDOCUMENTO_CB.AgrvEnergeticoColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsGrandTotalNull() As Boolean
            Return Me.IsNull(Me.tableDOCUMENTO_CB.GrandTotalColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetGrandTotalNull()
            Me(Me.tableDOCUMENTO_CB.GrandTotalColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsDesconto_PPNull() As Boolean
            Return Me.IsNull(Me.tableDOCUMENTO_CB.Desconto_PPColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetDesconto_PPNull()
            Me(Me.tableDOCUMENTO_CB.Desconto_PPColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsPercentDescontoPPNull() As Boolean
            Return Me.IsNull(Me.tableDOCUMENTO_CB.PercentDescontoPPColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetPercentDescontoPPNull()
            Me(Me.tableDOCUMENTO_CB.PercentDescontoPPColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsValorDescPPNull() As Boolean
            Return Me.IsNull(Me.tableDOCUMENTO_CB.ValorDescPPColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetValorDescPPNull()
            Me(Me.tableDOCUMENTO_CB.ValorDescPPColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsPercentDescontoGlobalNull() As Boolean
            Return Me.IsNull(Me.tableDOCUMENTO_CB.PercentDescontoGlobalColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetPercentDescontoGlobalNull()
            Me(Me.tableDOCUMENTO_CB.PercentDescontoGlobalColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsDescontosGlobaisNull() As Boolean
            Return Me.IsNull(Me.tableDOCUMENTO_CB.DescontosGlobaisColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetDescontosGlobaisNull()
            Me(Me.tableDOCUMENTO_CB.DescontosGlobaisColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsDataEmissaoNull() As Boolean
            Return Me.IsNull(Me.tableDOCUMENTO_CB.DataEmissaoColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetDataEmissaoNull()
            Me(Me.tableDOCUMENTO_CB.DataEmissaoColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsCodReciboNull() As Boolean
            Return Me.IsNull(Me.tableDOCUMENTO_CB.CodReciboColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetCodReciboNull()
            Me(Me.tableDOCUMENTO_CB.CodReciboColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsExport_GRMNull() As Boolean
            Return Me.IsNull(Me.tableDOCUMENTO_CB.Export_GRMColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetExport_GRMNull()
            Me(Me.tableDOCUMENTO_CB.Export_GRMColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsCodGRMNull() As Boolean
            Return Me.IsNull(Me.tableDOCUMENTO_CB.CodGRMColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetCodGRMNull()
            Me(Me.tableDOCUMENTO_CB.CodGRMColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsExport_FTNull() As Boolean
            Return Me.IsNull(Me.tableDOCUMENTO_CB.Export_FTColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetExport_FTNull()
            Me(Me.tableDOCUMENTO_CB.Export_FTColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsCodFTNull() As Boolean
            Return Me.IsNull(Me.tableDOCUMENTO_CB.CodFTColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetCodFTNull()
            Me(Me.tableDOCUMENTO_CB.CodFTColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsExport_GTNull() As Boolean
            Return Me.IsNull(Me.tableDOCUMENTO_CB.Export_GTColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetExport_GTNull()
            Me(Me.tableDOCUMENTO_CB.Export_GTColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsCodGTNull() As Boolean
            Return Me.IsNull(Me.tableDOCUMENTO_CB.CodGTColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetCodGTNull()
            Me(Me.tableDOCUMENTO_CB.CodGTColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsExport_GTONull() As Boolean
            Return Me.IsNull(Me.tableDOCUMENTO_CB.Export_GTOColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetExport_GTONull()
            Me(Me.tableDOCUMENTO_CB.Export_GTOColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsCodGTONull() As Boolean
            Return Me.IsNull(Me.tableDOCUMENTO_CB.CodGTOColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetCodGTONull()
            Me(Me.tableDOCUMENTO_CB.CodGTOColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsExport_OPNull() As Boolean
            Return Me.IsNull(Me.tableDOCUMENTO_CB.Export_OPColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetExport_OPNull()
            Me(Me.tableDOCUMENTO_CB.Export_OPColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsCodOPNull() As Boolean
            Return Me.IsNull(Me.tableDOCUMENTO_CB.CodOPColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetCodOPNull()
            Me(Me.tableDOCUMENTO_CB.CodOPColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsExport_OPNCNull() As Boolean
            Return Me.IsNull(Me.tableDOCUMENTO_CB.Export_OPNCColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetExport_OPNCNull()
            Me(Me.tableDOCUMENTO_CB.Export_OPNCColumn) = Global.System.Convert.DBNull
        End Sub
        
    End Class
    
End Class
