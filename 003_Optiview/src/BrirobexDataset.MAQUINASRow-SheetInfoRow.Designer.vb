Option Strict Off
Option Explicit On

Partial Public Class BrirobexDataset
    Inherits Global.System.Data.DataSet
    
    Partial Public Class MAQUINASRow
        Inherits Global.System.Data.DataRow
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsModeloNull() As Boolean
            Return Me.IsNull(Me.tableMAQUINAS.ModeloColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetModeloNull()
            Me(Me.tableMAQUINAS.ModeloColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsComunicacaoNull() As Boolean
            Return Me.IsNull(Me.tableMAQUINAS.ComunicacaoColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetComunicacaoNull()
            Me(Me.tableMAQUINAS.ComunicacaoColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsMax_Chapa_XNull() As Boolean
            Return Me.IsNull(Me.tableMAQUINAS.Max_Chapa_XColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetMax_Chapa_XNull()
            Me(Me.tableMAQUINAS.Max_Chapa_XColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsMax_Chapa_YNull() As Boolean
            Return Me.IsNull(Me.tableMAQUINAS.Max_Chapa_YColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetMax_Chapa_YNull()
            Me(Me.tableMAQUINAS.Max_Chapa_YColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsN_NiveisNull() As Boolean
            Return Me.IsNull(Me.tableMAQUINAS.N_NiveisColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetN_NiveisNull()
            Me(Me.tableMAQUINAS.N_NiveisColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsPosicao_ChapaNull() As Boolean
            Return Me.IsNull(Me.tableMAQUINAS.Posicao_ChapaColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetPosicao_ChapaNull()
            Me(Me.tableMAQUINAS.Posicao_ChapaColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function GetLINHA_MAQUINASRows() As LINHA_MAQUINASRow()
            If (Me.Table.ChildRelations("FK__LINHA_MAQ__Maqui__31190FD5") Is Nothing) Then
                Return New LINHA_MAQUINASRow(-1) {}
            Else
                Return CType(MyBase.GetChildRows(Me.Table.ChildRelations("FK__LINHA_MAQ__Maqui__31190FD5")),LINHA_MAQUINASRow())
            End If
        End Function
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Partial Public Class LINHA_MAQUINASRow
        Inherits Global.System.Data.DataRow
        
        Private tableLINHA_MAQUINAS As LINHA_MAQUINASDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableLINHA_MAQUINAS = CType(Me.Table,LINHA_MAQUINASDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Codigo_Auto() As Long
            Get
                Return CType(Me(Me.tableLINHA_MAQUINAS.Codigo_AutoColumn),Long)
            End Get
            Set
                Me(Me.tableLINHA_MAQUINAS.Codigo_AutoColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Descricao() As String
            Get
                Try 
                    Return CType(Me(Me.tableLINHA_MAQUINAS.DescricaoColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Descricao' in table 'LINHA_MAQUINAS' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableLINHA_MAQUINAS.DescricaoColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Fabricante() As Long
            Get
                Try 
                    Return CType(Me(Me.tableLINHA_MAQUINAS.FabricanteColumn),Long)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Fabricante' in table 'LINHA_MAQUINAS' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableLINHA_MAQUINAS.FabricanteColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Maquina() As Long
            Get
                Try 
                    Return CType(Me(Me.tableLINHA_MAQUINAS.MaquinaColumn),Long)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Maquina' in table 'LINHA_MAQUINAS' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableLINHA_MAQUINAS.MaquinaColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Pasta_OPT() As String
            Get
                Try 
                    Return CType(Me(Me.tableLINHA_MAQUINAS.Pasta_OPTColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Pasta_OPT' in table 'LINHA_MAQUINAS' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableLINHA_MAQUINAS.Pasta_OPTColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Predefinicao() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableLINHA_MAQUINAS.PredefinicaoColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Predefinicao' in table 'LINHA_MAQUINAS' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableLINHA_MAQUINAS.PredefinicaoColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property FABRICANTES_MAQUINASRow() As FABRICANTES_MAQUINASRow
            Get
                Return CType(Me.GetParentRow(Me.Table.ParentRelations("FK__LINHA_MAQ__Fabri__3024EB9C")),FABRICANTES_MAQUINASRow)
            End Get
            Set
                Me.SetParentRow(value, Me.Table.ParentRelations("FK__LINHA_MAQ__Fabri__3024EB9C"))
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property MAQUINASRow() As MAQUINASRow
            Get
                Return CType(Me.GetParentRow(Me.Table.ParentRelations("FK__LINHA_MAQ__Maqui__31190FD5")),MAQUINASRow)
            End Get
            Set
                Me.SetParentRow(value, Me.Table.ParentRelations("FK__LINHA_MAQ__Maqui__31190FD5"))
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsDescricaoNull() As Boolean
            Return Me.IsNull(Me.tableLINHA_MAQUINAS.DescricaoColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetDescricaoNull()
            Me(Me.tableLINHA_MAQUINAS.DescricaoColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsFabricanteNull() As Boolean
            Return Me.IsNull(Me.tableLINHA_MAQUINAS.FabricanteColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetFabricanteNull()
            Me(Me.tableLINHA_MAQUINAS.FabricanteColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsMaquinaNull() As Boolean
            Return Me.IsNull(Me.tableLINHA_MAQUINAS.MaquinaColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetMaquinaNull()
            Me(Me.tableLINHA_MAQUINAS.MaquinaColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsPasta_OPTNull() As Boolean
            Return Me.IsNull(Me.tableLINHA_MAQUINAS.Pasta_OPTColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetPasta_OPTNull()
            Me(Me.tableLINHA_MAQUINAS.Pasta_OPTColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsPredefinicaoNull() As Boolean
            Return Me.IsNull(Me.tableLINHA_MAQUINAS.PredefinicaoColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetPredefinicaoNull()
            Me(Me.tableLINHA_MAQUINAS.PredefinicaoColumn) = Global.System.Convert.DBNull
        End Sub
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Partial Public Class View_MaquinasRow
        Inherits Global.System.Data.DataRow
        
        Private tableView_Maquinas As View_MaquinasDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableView_Maquinas = CType(Me.Table,View_MaquinasDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Predefinicao() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableView_Maquinas.PredefinicaoColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Predefinicao' in table 'View_Maquinas' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableView_Maquinas.PredefinicaoColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Pasta_OPT() As String
            Get
                Try 
                    Return CType(Me(Me.tableView_Maquinas.Pasta_OPTColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Pasta_OPT' in table 'View_Maquinas' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableView_Maquinas.Pasta_OPTColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Comunicacao() As String
            Get
                Try 
                    Return CType(Me(Me.tableView_Maquinas.ComunicacaoColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Comunicacao' in table 'View_Maquinas' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableView_Maquinas.ComunicacaoColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Max_Chapa_X() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableView_Maquinas.Max_Chapa_XColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Max_Chapa_X' in table 'View_Maquinas' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableView_Maquinas.Max_Chapa_XColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Max_Chapa_Y() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableView_Maquinas.Max_Chapa_YColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Max_Chapa_Y' in table 'View_Maquinas' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableView_Maquinas.Max_Chapa_YColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property N_Niveis() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableView_Maquinas.N_NiveisColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'N_Niveis' in table 'View_Maquinas' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableView_Maquinas.N_NiveisColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Posicao_Chapa() As String
            Get
                Try 
                    Return CType(Me(Me.tableView_Maquinas.Posicao_ChapaColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Posicao_Chapa' in table 'View_Maquinas' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableView_Maquinas.Posicao_ChapaColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Descricao() As String
            Get
                Try 
                    Return CType(Me(Me.tableView_Maquinas.DescricaoColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Descricao' in table 'View_Maquinas' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableView_Maquinas.DescricaoColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property DFabricante() As String
            Get
                Try 
                    Return CType(Me(Me.tableView_Maquinas.DFabricanteColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'DFabricante' in table 'View_Maquinas' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableView_Maquinas.DFabricanteColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Modelo() As String
            Get
                Try 
                    Return CType(Me(Me.tableView_Maquinas.ModeloColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Modelo' in table 'View_Maquinas' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableView_Maquinas.ModeloColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsPredefinicaoNull() As Boolean
            Return Me.IsNull(Me.tableView_Maquinas.PredefinicaoColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetPredefinicaoNull()
            Me(Me.tableView_Maquinas.PredefinicaoColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsPasta_OPTNull() As Boolean
            Return Me.IsNull(Me.tableView_Maquinas.Pasta_OPTColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetPasta_OPTNull()
            Me(Me.tableView_Maquinas.Pasta_OPTColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsComunicacaoNull() As Boolean
            Return Me.IsNull(Me.tableView_Maquinas.ComunicacaoColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetComunicacaoNull()
            Me(Me.tableView_Maquinas.ComunicacaoColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsMax_Chapa_XNull() As Boolean
            Return Me.IsNull(Me.tableView_Maquinas.Max_Chapa_XColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetMax_Chapa_XNull()
            Me(Me.tableView_Maquinas.Max_Chapa_XColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsMax_Chapa_YNull() As Boolean
            Return Me.IsNull(Me.tableView_Maquinas.Max_Chapa_YColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetMax_Chapa_YNull()
            Me(Me.tableView_Maquinas.Max_Chapa_YColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsN_NiveisNull() As Boolean
            Return Me.IsNull(Me.tableView_Maquinas.N_NiveisColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetN_NiveisNull()
            Me(Me.tableView_Maquinas.N_NiveisColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsPosicao_ChapaNull() As Boolean
            Return Me.IsNull(Me.tableView_Maquinas.Posicao_ChapaColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetPosicao_ChapaNull()
            Me(Me.tableView_Maquinas.Posicao_ChapaColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsDescricaoNull() As Boolean
            Return Me.IsNull(Me.tableView_Maquinas.DescricaoColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetDescricaoNull()
            Me(Me.tableView_Maquinas.DescricaoColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsDFabricanteNull() As Boolean
            Return Me.IsNull(Me.tableView_Maquinas.DFabricanteColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetDFabricanteNull()
            Me(Me.tableView_Maquinas.DFabricanteColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsModeloNull() As Boolean
            Return Me.IsNull(Me.tableView_Maquinas.ModeloColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetModeloNull()
            Me(Me.tableView_Maquinas.ModeloColumn) = Global.System.Convert.DBNull
        End Sub
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Partial Public Class OptimizacoesRow
        Inherits Global.System.Data.DataRow
        
        Private tableOptimizacoes As OptimizacoesDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableOptimizacoes = CType(Me.Table,OptimizacoesDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property ID_Lote() As String
            Get
                Return CType(Me(Me.tableOptimizacoes.ID_LoteColumn),String)
            End Get
            Set
                Me(Me.tableOptimizacoes.ID_LoteColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Rendimento_Global() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableOptimizacoes.Rendimento_GlobalColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Rendimento_Global' in table 'Optimizacoes' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableOptimizacoes.Rendimento_GlobalColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property N_Chapas() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableOptimizacoes.N_ChapasColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'N_Chapas' in table 'Optimizacoes' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableOptimizacoes.N_ChapasColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property N_Total_Vidros() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableOptimizacoes.N_Total_VidrosColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'N_Total_Vidros' in table 'Optimizacoes' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableOptimizacoes.N_Total_VidrosColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsRendimento_GlobalNull() As Boolean
            Return Me.IsNull(Me.tableOptimizacoes.Rendimento_GlobalColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetRendimento_GlobalNull()
            Me(Me.tableOptimizacoes.Rendimento_GlobalColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsN_ChapasNull() As Boolean
            Return Me.IsNull(Me.tableOptimizacoes.N_ChapasColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetN_ChapasNull()
            Me(Me.tableOptimizacoes.N_ChapasColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsN_Total_VidrosNull() As Boolean
            Return Me.IsNull(Me.tableOptimizacoes.N_Total_VidrosColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetN_Total_VidrosNull()
            Me(Me.tableOptimizacoes.N_Total_VidrosColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function GetSheetInfoRows() As SheetInfoRow()
            If (Me.Table.ChildRelations("FK_SheetInfo_Optimizacoes") Is Nothing) Then
                Return New SheetInfoRow(-1) {}
            Else
                Return CType(MyBase.GetChildRows(Me.Table.ChildRelations("FK_SheetInfo_Optimizacoes")),SheetInfoRow())
            End If
        End Function
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Partial Public Class SheetInfoRow
        Inherits Global.System.Data.DataRow
        
        Private tableSheetInfo As SheetInfoDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableSheetInfo = CType(Me.Table,SheetInfoDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property ID_Sheet_Info() As Integer
            Get
                Return CType(Me(Me.tableSheetInfo.ID_Sheet_InfoColumn),Integer)
            End Get
            Set
                Me(Me.tableSheetInfo.ID_Sheet_InfoColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property ID_Lote() As String
            Get
                Return CType(Me(Me.tableSheetInfo.ID_LoteColumn),String)
            End Get
            Set
                Me(Me.tableSheetInfo.ID_LoteColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Num() As Integer
            Get
                Return CType(Me(Me.tableSheetInfo.NumColumn),Integer)
            End Get
            Set
                Me(Me.tableSheetInfo.NumColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property lngSheetIndex() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableSheetInfo.lngSheetIndexColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'lngSheetIndex' in table 'SheetInfo' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableSheetInfo.lngSheetIndexColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property length() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableSheetInfo.lengthColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'length' in table 'SheetInfo' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableSheetInfo.lengthColumn) = value
            End Set
        End Property
        
    End Class
    
End Class
