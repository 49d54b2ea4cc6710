Option Strict Off
Option Explicit On

Partial Public Class BrirobexDataset
    Inherits Global.System.Data.DataSet
    
    Partial Public Class DOCUMENTO_WORK_LN_2Row
        Inherits Global.System.Data.DataRow
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property CodBarras() As String
            Get
                Try 
                    Return CType(Me(Me.tableDOCUMENTO_WORK_LN_2.CodBarrasColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'CodBarras' in table 'DOCUMENTO_WORK_LN_2' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDOCUMENTO_WORK_LN_2.CodBarrasColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property TRANSFORM_CBRow() As TRANSFORM_CBRow
            Get
                Return CType(Me.GetParentRow(Me.Table.ParentRelations("FK__DOCUMENTO_W__Cod")),TRANSFORM_CBRow)
            End Get
            Set
                Me.SetParentRow(value, Me.Table.ParentRelations("FK__DOCUMENTO_W__Cod"))
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property DOCUMENTO_WORK_CBRow() As DOCUMENTO_WORK_CBRow
            Get
                Return CType(Me.GetParentRow(Me.Table.ParentRelations("FK_ORDEM_WOR_Codig_FT2")),DOCUMENTO_WORK_CBRow)
            End Get
            Set
                Me.SetParentRow(value, Me.Table.ParentRelations("FK_ORDEM_WOR_Codig_FT2"))
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsCodigoCBNull() As Boolean
            Return Me.IsNull(Me.tableDOCUMENTO_WORK_LN_2.CodigoCBColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetCodigoCBNull()
            Me(Me.tableDOCUMENTO_WORK_LN_2.CodigoCBColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsCodworkNull() As Boolean
            Return Me.IsNull(Me.tableDOCUMENTO_WORK_LN_2.CodworkColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetCodworkNull()
            Me(Me.tableDOCUMENTO_WORK_LN_2.CodworkColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsQuantidadeNull() As Boolean
            Return Me.IsNull(Me.tableDOCUMENTO_WORK_LN_2.QuantidadeColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetQuantidadeNull()
            Me(Me.tableDOCUMENTO_WORK_LN_2.QuantidadeColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsValorNull() As Boolean
            Return Me.IsNull(Me.tableDOCUMENTO_WORK_LN_2.ValorColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetValorNull()
            Me(Me.tableDOCUMENTO_WORK_LN_2.ValorColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsCodLinhaDocumentoNull() As Boolean
            Return Me.IsNull(Me.tableDOCUMENTO_WORK_LN_2.CodLinhaDocumentoColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetCodLinhaDocumentoNull()
            Me(Me.tableDOCUMENTO_WORK_LN_2.CodLinhaDocumentoColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsProntoNull() As Boolean
            Return Me.IsNull(Me.tableDOCUMENTO_WORK_LN_2.ProntoColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetProntoNull()
            Me(Me.tableDOCUMENTO_WORK_LN_2.ProntoColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsExecutingNull() As Boolean
            Return Me.IsNull(Me.tableDOCUMENTO_WORK_LN_2.ExecutingColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetExecutingNull()
            Me(Me.tableDOCUMENTO_WORK_LN_2.ExecutingColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsCodBarrasNull() As Boolean
            Return Me.IsNull(Me.tableDOCUMENTO_WORK_LN_2.CodBarrasColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetCodBarrasNull()
            Me(Me.tableDOCUMENTO_WORK_LN_2.CodBarrasColumn) = Global.System.Convert.DBNull
        End Sub
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Public Class DOCUMENTO_WORK_LN_3Row
        Inherits Global.System.Data.DataRow
        
        Private tableDOCUMENTO_WORK_LN_3 As DOCUMENTO_WORK_LN_3DataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableDOCUMENTO_WORK_LN_3 = CType(Me.Table,DOCUMENTO_WORK_LN_3DataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property CodAuto() As Integer
            Get
                Return CType(Me(Me.tableDOCUMENTO_WORK_LN_3.CodAutoColumn),Integer)
            End Get
            Set
                Me(Me.tableDOCUMENTO_WORK_LN_3.CodAutoColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property CodigoCB() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableDOCUMENTO_WORK_LN_3.CodigoCBColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'CodigoCB' in table 'DOCUMENTO_WORK_LN_3' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDOCUMENTO_WORK_LN_3.CodigoCBColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Codwork() As String
            Get
                Try 
                    Return CType(Me(Me.tableDOCUMENTO_WORK_LN_3.CodworkColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Codwork' in table 'DOCUMENTO_WORK_LN_3' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDOCUMENTO_WORK_LN_3.CodworkColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Quantidade() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableDOCUMENTO_WORK_LN_3.QuantidadeColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Quantidade' in table 'DOCUMENTO_WORK_LN_3' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDOCUMENTO_WORK_LN_3.QuantidadeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Valor() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableDOCUMENTO_WORK_LN_3.ValorColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Valor' in table 'DOCUMENTO_WORK_LN_3' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDOCUMENTO_WORK_LN_3.ValorColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property CodLinhaDocumento() As Long
            Get
                Try 
                    Return CType(Me(Me.tableDOCUMENTO_WORK_LN_3.CodLinhaDocumentoColumn),Long)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'CodLinhaDocumento' in table 'DOCUMENTO_WORK_LN_3' is DBN"& _ 
                            "ull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDOCUMENTO_WORK_LN_3.CodLinhaDocumentoColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Pronto() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableDOCUMENTO_WORK_LN_3.ProntoColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Pronto' in table 'DOCUMENTO_WORK_LN_3' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDOCUMENTO_WORK_LN_3.ProntoColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Executing() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableDOCUMENTO_WORK_LN_3.ExecutingColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Executing' in table 'DOCUMENTO_WORK_LN_3' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDOCUMENTO_WORK_LN_3.ExecutingColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property CodBarras() As String
            Get
                Try 
                    Return CType(Me(Me.tableDOCUMENTO_WORK_LN_3.CodBarrasColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'CodBarras' in table 'DOCUMENTO_WORK_LN_3' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDOCUMENTO_WORK_LN_3.CodBarrasColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property TRANSFORM_CBRow() As TRANSFORM_CBRow
            Get
                Return CType(Me.GetParentRow(Me.Table.ParentRelations("FK__DOCUMENTO_W__Cod3")),TRANSFORM_CBRow)
            End Get
            Set
                Me.SetParentRow(value, Me.Table.ParentRelations("FK__DOCUMENTO_W__Cod3"))
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property DOCUMENTO_WORK_CBRow() As DOCUMENTO_WORK_CBRow
            Get
                Return CType(Me.GetParentRow(Me.Table.ParentRelations("FK_ORDEM_WOR_Codig_FT3")),DOCUMENTO_WORK_CBRow)
            End Get
            Set
                Me.SetParentRow(value, Me.Table.ParentRelations("FK_ORDEM_WOR_Codig_FT3"))
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsCodigoCBNull() As Boolean
            Return Me.IsNull(Me.tableDOCUMENTO_WORK_LN_3.CodigoCBColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetCodigoCBNull()
            Me(Me.tableDOCUMENTO_WORK_LN_3.CodigoCBColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsCodworkNull() As Boolean
            Return Me.IsNull(Me.tableDOCUMENTO_WORK_LN_3.CodworkColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetCodworkNull()
            Me(Me.tableDOCUMENTO_WORK_LN_3.CodworkColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsQuantidadeNull() As Boolean
            Return Me.IsNull(Me.tableDOCUMENTO_WORK_LN_3.QuantidadeColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetQuantidadeNull()
            Me(Me.tableDOCUMENTO_WORK_LN_3.QuantidadeColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsValorNull() As Boolean
            Return Me.IsNull(Me.tableDOCUMENTO_WORK_LN_3.ValorColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetValorNull()
            Me(Me.tableDOCUMENTO_WORK_LN_3.ValorColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsCodLinhaDocumentoNull() As Boolean
            Return Me.IsNull(Me.tableDOCUMENTO_WORK_LN_3.CodLinhaDocumentoColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetCodLinhaDocumentoNull()
            Me(Me.tableDOCUMENTO_WORK_LN_3.CodLinhaDocumentoColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsProntoNull() As Boolean
            Return Me.IsNull(Me.tableDOCUMENTO_WORK_LN_3.ProntoColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetProntoNull()
            Me(Me.tableDOCUMENTO_WORK_LN_3.ProntoColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsExecutingNull() As Boolean
            Return Me.IsNull(Me.tableDOCUMENTO_WORK_LN_3.ExecutingColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetExecutingNull()
            Me(Me.tableDOCUMENTO_WORK_LN_3.ExecutingColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsCodBarrasNull() As Boolean
            Return Me.IsNull(Me.tableDOCUMENTO_WORK_LN_3.CodBarrasColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetCodBarrasNull()
            Me(Me.tableDOCUMENTO_WORK_LN_3.CodBarrasColumn) = Global.System.Convert.DBNull
        End Sub
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Partial Public Class TABELA_MOLDES_CBRow
        Inherits Global.System.Data.DataRow
        
        Private tableTABELA_MOLDES_CB As TABELA_MOLDES_CBDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableTABELA_MOLDES_CB = CType(Me.Table,TABELA_MOLDES_CBDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Descricao() As String
            Get
                Try 
                    Return CType(Me(Me.tableTABELA_MOLDES_CB.DescricaoColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Descricao' in table 'TABELA_MOLDES_CB' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTABELA_MOLDES_CB.DescricaoColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property CodForma() As Long
            Get
                Try 
                    Return CType(Me(Me.tableTABELA_MOLDES_CB.CodFormaColumn),Long)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'CodForma' in table 'TABELA_MOLDES_CB' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTABELA_MOLDES_CB.CodFormaColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property MrgTop() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableTABELA_MOLDES_CB.MrgTopColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'MrgTop' in table 'TABELA_MOLDES_CB' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTABELA_MOLDES_CB.MrgTopColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property MrgBot() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableTABELA_MOLDES_CB.MrgBotColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'MrgBot' in table 'TABELA_MOLDES_CB' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTABELA_MOLDES_CB.MrgBotColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property MrgEsq() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableTABELA_MOLDES_CB.MrgEsqColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'MrgEsq' in table 'TABELA_MOLDES_CB' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTABELA_MOLDES_CB.MrgEsqColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property MrgDir() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableTABELA_MOLDES_CB.MrgDirColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'MrgDir' in table 'TABELA_MOLDES_CB' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTABELA_MOLDES_CB.MrgDirColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Diametro() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableTABELA_MOLDES_CB.DiametroColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Diametro' in table 'TABELA_MOLDES_CB' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTABELA_MOLDES_CB.DiametroColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Raio() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableTABELA_MOLDES_CB.RaioColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Raio' in table 'TABELA_MOLDES_CB' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTABELA_MOLDES_CB.RaioColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Altura() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableTABELA_MOLDES_CB.AlturaColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Altura' in table 'TABELA_MOLDES_CB' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTABELA_MOLDES_CB.AlturaColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property AltEsq() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableTABELA_MOLDES_CB.AltEsqColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'AltEsq' in table 'TABELA_MOLDES_CB' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTABELA_MOLDES_CB.AltEsqColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property AltDir() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableTABELA_MOLDES_CB.AltDirColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'AltDir' in table 'TABELA_MOLDES_CB' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTABELA_MOLDES_CB.AltDirColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Base() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableTABELA_MOLDES_CB.BaseColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Base' in table 'TABELA_MOLDES_CB' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTABELA_MOLDES_CB.BaseColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property AnguloEnt() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableTABELA_MOLDES_CB.AnguloEntColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'AnguloEnt' in table 'TABELA_MOLDES_CB' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTABELA_MOLDES_CB.AnguloEntColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property AnguloSai() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableTABELA_MOLDES_CB.AnguloSaiColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'AnguloSai' in table 'TABELA_MOLDES_CB' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTABELA_MOLDES_CB.AnguloSaiColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Codigo_Auto() As Long
            Get
                Return CType(Me(Me.tableTABELA_MOLDES_CB.Codigo_AutoColumn),Long)
            End Get
            Set
                Me(Me.tableTABELA_MOLDES_CB.Codigo_AutoColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsDescricaoNull() As Boolean
            Return Me.IsNull(Me.tableTABELA_MOLDES_CB.DescricaoColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetDescricaoNull()
            Me(Me.tableTABELA_MOLDES_CB.DescricaoColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsCodFormaNull() As Boolean
            Return Me.IsNull(Me.tableTABELA_MOLDES_CB.CodFormaColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetCodFormaNull()
            Me(Me.tableTABELA_MOLDES_CB.CodFormaColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsMrgTopNull() As Boolean
            Return Me.IsNull(Me.tableTABELA_MOLDES_CB.MrgTopColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetMrgTopNull()
            Me(Me.tableTABELA_MOLDES_CB.MrgTopColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsMrgBotNull() As Boolean
            Return Me.IsNull(Me.tableTABELA_MOLDES_CB.MrgBotColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetMrgBotNull()
            Me(Me.tableTABELA_MOLDES_CB.MrgBotColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsMrgEsqNull() As Boolean
            Return Me.IsNull(Me.tableTABELA_MOLDES_CB.MrgEsqColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetMrgEsqNull()
            Me(Me.tableTABELA_MOLDES_CB.MrgEsqColumn) = Global.System.Convert.DBNull
        End Sub
        
    End Class
    
End Class
