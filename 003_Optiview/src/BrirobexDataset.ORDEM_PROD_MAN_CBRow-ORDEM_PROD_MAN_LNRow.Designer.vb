Option Strict Off
Option Explicit On

Partial Public Class BrirobexDataset
    Inherits Global.System.Data.DataSet

    Partial Public Class ORDEM_PROD_MAN_CBRow
        Inherits Global.System.Data.DataRow

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Property Nome_Cliente() As String
            Get
                Try
                    Return CType(Me(Me.tableORDEM_PROD_MAN_CB.Nome_ClienteColumn), String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Nome_Cliente' in table 'ORDEM_PROD_MAN_CB' is DBNull.", e)
                End Try
            End Get
            Set(ByVal value As String)
                Me(Me.tableORDEM_PROD_MAN_CB.Nome_ClienteColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Property CBarras() As String
            Get
                Try
                    Return CType(Me(Me.tableORDEM_PROD_MAN_CB.CBarrasColumn), String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'CBarras' in table 'ORDEM_PROD_MAN_CB' is DBNull.", e)
                End Try
            End Get
            Set(ByVal value As String)
                Me(Me.tableORDEM_PROD_MAN_CB.CBarrasColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Property Pronto() As Boolean
            Get
                Try
                    Return CType(Me(Me.tableORDEM_PROD_MAN_CB.ProntoColumn), Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Pronto' in table 'ORDEM_PROD_MAN_CB' is DBNull.", e)
                End Try
            End Get
            Set(ByVal value As Boolean)
                Me(Me.tableORDEM_PROD_MAN_CB.ProntoColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Property Executing() As Boolean
            Get
                Try
                    Return CType(Me(Me.tableORDEM_PROD_MAN_CB.ExecutingColumn), Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Executing' in table 'ORDEM_PROD_MAN_CB' is DBNull.", e)
                End Try
            End Get
            Set(ByVal value As Boolean)
                Me(Me.tableORDEM_PROD_MAN_CB.ExecutingColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Property Peso_Total() As Decimal
            Get
                Try
                    Return CType(Me(Me.tableORDEM_PROD_MAN_CB.Peso_TotalColumn), Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Peso_Total' in table 'ORDEM_PROD_MAN_CB' is DBNull.", e)
                End Try
            End Get
            Set(ByVal value As Decimal)
                Me(Me.tableORDEM_PROD_MAN_CB.Peso_TotalColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Property OPrinted() As Boolean
            Get
                Try
                    Return CType(Me(Me.tableORDEM_PROD_MAN_CB.OPrintedColumn), Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'OPrinted' in table 'ORDEM_PROD_MAN_CB' is DBNull.", e)
                End Try
            End Get
            Set(ByVal value As Boolean)
                Me(Me.tableORDEM_PROD_MAN_CB.OPrintedColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Property Export_GRM() As Boolean
            Get
                Try
                    Return CType(Me(Me.tableORDEM_PROD_MAN_CB.Export_GRMColumn), Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Export_GRM' in table 'ORDEM_PROD_MAN_CB' is DBNull.", e)
                End Try
            End Get
            Set(ByVal value As Boolean)
                Me(Me.tableORDEM_PROD_MAN_CB.Export_GRMColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Property CodGuiaRM() As String
            Get
                Try
                    Return CType(Me(Me.tableORDEM_PROD_MAN_CB.CodGuiaRMColumn), String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'CodGuiaRM' in table 'ORDEM_PROD_MAN_CB' is DBNull.", e)
                End Try
            End Get
            Set(ByVal value As String)
                Me(Me.tableORDEM_PROD_MAN_CB.CodGuiaRMColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Property DataEmissao() As Date
            Get
                Try
                    Return CType(Me(Me.tableORDEM_PROD_MAN_CB.DataEmissaoColumn), Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'DataEmissao' in table 'ORDEM_PROD_MAN_CB' is DBNull.", e)
                End Try
            End Get
            Set(ByVal value As Date)
                Me(Me.tableORDEM_PROD_MAN_CB.DataEmissaoColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Property Total_VD() As String
            Get
                Try
                    Return CType(Me(Me.tableORDEM_PROD_MAN_CB.Total_VDColumn), String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Total_VD' in table 'ORDEM_PROD_MAN_CB' is DBNull.", e)
                End Try
            End Get
            Set(ByVal value As String)
                Me(Me.tableORDEM_PROD_MAN_CB.Total_VDColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Function IsCodigoNull() As Boolean
            Return Me.IsNull(Me.tableORDEM_PROD_MAN_CB.CodigoColumn)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Sub SetCodigoNull()
            Me(Me.tableORDEM_PROD_MAN_CB.CodigoColumn) = Global.System.Convert.DBNull
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Function IsCod_ClienteNull() As Boolean
            Return Me.IsNull(Me.tableORDEM_PROD_MAN_CB.Cod_ClienteColumn)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Sub SetCod_ClienteNull()
            Me(Me.tableORDEM_PROD_MAN_CB.Cod_ClienteColumn) = Global.System.Convert.DBNull
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Function IsData_PedidoNull() As Boolean
            Return Me.IsNull(Me.tableORDEM_PROD_MAN_CB.Data_PedidoColumn)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Sub SetData_PedidoNull()
            Me(Me.tableORDEM_PROD_MAN_CB.Data_PedidoColumn) = Global.System.Convert.DBNull
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Function IsData_EntregaNull() As Boolean
            Return Me.IsNull(Me.tableORDEM_PROD_MAN_CB.Data_EntregaColumn)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Sub SetData_EntregaNull()
            Me(Me.tableORDEM_PROD_MAN_CB.Data_EntregaColumn) = Global.System.Convert.DBNull
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Function IsRequisicaoNull() As Boolean
            Return Me.IsNull(Me.tableORDEM_PROD_MAN_CB.RequisicaoColumn)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Sub SetRequisicaoNull()
            Me(Me.tableORDEM_PROD_MAN_CB.RequisicaoColumn) = Global.System.Convert.DBNull
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Function IsArea_TotalNull() As Boolean
            Return Me.IsNull(Me.tableORDEM_PROD_MAN_CB.Area_TotalColumn)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Sub SetArea_TotalNull()
            Me(Me.tableORDEM_PROD_MAN_CB.Area_TotalColumn) = Global.System.Convert.DBNull
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Function IsN_LinhasNull() As Boolean
            Return Me.IsNull(Me.tableORDEM_PROD_MAN_CB.N_LinhasColumn)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Sub SetN_LinhasNull()
            Me(Me.tableORDEM_PROD_MAN_CB.N_LinhasColumn) = Global.System.Convert.DBNull
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Function IsTotal_PCNull() As Boolean
            Return Me.IsNull(Me.tableORDEM_PROD_MAN_CB.Total_PCColumn)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Sub SetTotal_PCNull()
            Me(Me.tableORDEM_PROD_MAN_CB.Total_PCColumn) = Global.System.Convert.DBNull
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Function IsModificadoNull() As Boolean
            Return Me.IsNull(Me.tableORDEM_PROD_MAN_CB.ModificadoColumn)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Sub SetModificadoNull()
            Me(Me.tableORDEM_PROD_MAN_CB.ModificadoColumn) = Global.System.Convert.DBNull
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Function IsObservacoesNull() As Boolean
            Return Me.IsNull(Me.tableORDEM_PROD_MAN_CB.ObservacoesColumn)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Sub SetObservacoesNull()
            Me(Me.tableORDEM_PROD_MAN_CB.ObservacoesColumn) = Global.System.Convert.DBNull
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Function IsNome_ClienteNull() As Boolean
            Return Me.IsNull(Me.tableORDEM_PROD_MAN_CB.Nome_ClienteColumn)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Sub SetNome_ClienteNull()
            Me(Me.tableORDEM_PROD_MAN_CB.Nome_ClienteColumn) = Global.System.Convert.DBNull
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Function IsCBarrasNull() As Boolean
            Return Me.IsNull(Me.tableORDEM_PROD_MAN_CB.CBarrasColumn)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Sub SetCBarrasNull()
            Me(Me.tableORDEM_PROD_MAN_CB.CBarrasColumn) = Global.System.Convert.DBNull
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Function IsProntoNull() As Boolean
            Return Me.IsNull(Me.tableORDEM_PROD_MAN_CB.ProntoColumn)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Sub SetProntoNull()
            Me(Me.tableORDEM_PROD_MAN_CB.ProntoColumn) = Global.System.Convert.DBNull
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Function IsExecutingNull() As Boolean
            Return Me.IsNull(Me.tableORDEM_PROD_MAN_CB.ExecutingColumn)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Sub SetExecutingNull()
            Me(Me.tableORDEM_PROD_MAN_CB.ExecutingColumn) = Global.System.Convert.DBNull
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Function IsPeso_TotalNull() As Boolean
            Return Me.IsNull(Me.tableORDEM_PROD_MAN_CB.Peso_TotalColumn)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Sub SetPeso_TotalNull()
            Me(Me.tableORDEM_PROD_MAN_CB.Peso_TotalColumn) = Global.System.Convert.DBNull
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Function IsOPrintedNull() As Boolean
            Return Me.IsNull(Me.tableORDEM_PROD_MAN_CB.OPrintedColumn)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Sub SetOPrintedNull()
            Me(Me.tableORDEM_PROD_MAN_CB.OPrintedColumn) = Global.System.Convert.DBNull
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Function IsExport_GRMNull() As Boolean
            Return Me.IsNull(Me.tableORDEM_PROD_MAN_CB.Export_GRMColumn)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Sub SetExport_GRMNull()
            Me(Me.tableORDEM_PROD_MAN_CB.Export_GRMColumn) = Global.System.Convert.DBNull
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Function IsCodGuiaRMNull() As Boolean
            Return Me.IsNull(Me.tableORDEM_PROD_MAN_CB.CodGuiaRMColumn)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Sub SetCodGuiaRMNull()
            Me(Me.tableORDEM_PROD_MAN_CB.CodGuiaRMColumn) = Global.System.Convert.DBNull
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Function IsDataEmissaoNull() As Boolean
            Return Me.IsNull(Me.tableORDEM_PROD_MAN_CB.DataEmissaoColumn)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Sub SetDataEmissaoNull()
            Me(Me.tableORDEM_PROD_MAN_CB.DataEmissaoColumn) = Global.System.Convert.DBNull
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Function IsTotal_VDNull() As Boolean
            Return Me.IsNull(Me.tableORDEM_PROD_MAN_CB.Total_VDColumn)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Sub SetTotal_VDNull()
            Me(Me.tableORDEM_PROD_MAN_CB.Total_VDColumn) = Global.System.Convert.DBNull
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Function GetORDEM_PROD_MAN_LNRows() As ORDEM_PROD_MAN_LNRow()
            If (Me.Table.ChildRelations("FK__ORDEM_PRO__Codig__3A179ED3") Is Nothing) Then
                Return New ORDEM_PROD_MAN_LNRow(-1) {}
            Else
                Return CType(MyBase.GetChildRows(Me.Table.ChildRelations("FK__ORDEM_PRO__Codig__3A179ED3")), ORDEM_PROD_MAN_LNRow())
            End If
        End Function
    End Class

    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")> _
    Partial Public Class ORDEM_PROD_MAN_LNRow
        Inherits Global.System.Data.DataRow

        Private tableORDEM_PROD_MAN_LN As ORDEM_PROD_MAN_LNDataTable

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableORDEM_PROD_MAN_LN = CType(Me.Table, ORDEM_PROD_MAN_LNDataTable)
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Property Codigo_Auto() As Long
            Get
                Return CType(Me(Me.tableORDEM_PROD_MAN_LN.Codigo_AutoColumn), Long)
            End Get
            Set(ByVal value As Long)
                Me(Me.tableORDEM_PROD_MAN_LN.Codigo_AutoColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Property Codigo() As Long
            Get
                Try
                    Return CType(Me(Me.tableORDEM_PROD_MAN_LN.CodigoColumn), Long)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Codigo' in table 'ORDEM_PROD_MAN_LN' is DBNull.", e)
                End Try
            End Get
            Set(ByVal value As Long)
                Me(Me.tableORDEM_PROD_MAN_LN.CodigoColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Property Quantidade() As Integer
            Get
                Try
                    Return CType(Me(Me.tableORDEM_PROD_MAN_LN.QuantidadeColumn), Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Quantidade' in table 'ORDEM_PROD_MAN_LN' is DBNull.", e)
                End Try
            End Get
            Set(ByVal value As Integer)
                Me(Me.tableORDEM_PROD_MAN_LN.QuantidadeColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Property Largura() As Integer
            Get
                Try
                    Return CType(Me(Me.tableORDEM_PROD_MAN_LN.LarguraColumn), Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Largura' in table 'ORDEM_PROD_MAN_LN' is DBNull.", e)
                End Try
            End Get
            Set(ByVal value As Integer)
                Me(Me.tableORDEM_PROD_MAN_LN.LarguraColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Property Altura() As Integer
            Get
                Try
                    Return CType(Me(Me.tableORDEM_PROD_MAN_LN.AlturaColumn), Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Altura' in table 'ORDEM_PROD_MAN_LN' is DBNull.", e)
                End Try
            End Get
            Set(ByVal value As Integer)
                Me(Me.tableORDEM_PROD_MAN_LN.AlturaColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Property CBarras() As String
            Get
                Try
                    Return CType(Me(Me.tableORDEM_PROD_MAN_LN.CBarrasColumn), String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'CBarras' in table 'ORDEM_PROD_MAN_LN' is DBNull.", e)
                End Try
            End Get
            Set(ByVal value As String)
                Me(Me.tableORDEM_PROD_MAN_LN.CBarrasColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Property Pronto() As Boolean
            Get
                Try
                    Return CType(Me(Me.tableORDEM_PROD_MAN_LN.ProntoColumn), Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Pronto' in table 'ORDEM_PROD_MAN_LN' is DBNull.", e)
                End Try
            End Get
            Set(ByVal value As Boolean)
                Me(Me.tableORDEM_PROD_MAN_LN.ProntoColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Property Executing() As Boolean
            Get
                Try
                    Return CType(Me(Me.tableORDEM_PROD_MAN_LN.ExecutingColumn), Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Executing' in table 'ORDEM_PROD_MAN_LN' is DBNull.", e)
                End Try
            End Get
            Set(ByVal value As Boolean)
                Me(Me.tableORDEM_PROD_MAN_LN.ExecutingColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Property Area() As Decimal
            Get
                Try
                    Return CType(Me(Me.tableORDEM_PROD_MAN_LN.AreaColumn), Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Area' in table 'ORDEM_PROD_MAN_LN' is DBNull.", e)
                End Try
            End Get
            Set(ByVal value As Decimal)
                Me(Me.tableORDEM_PROD_MAN_LN.AreaColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Property Peso_Unit() As Decimal
            Get
                Try
                    Return CType(Me(Me.tableORDEM_PROD_MAN_LN.Peso_UnitColumn), Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Peso_Unit' in table 'ORDEM_PROD_MAN_LN' is DBNull.", e)
                End Try
            End Get
            Set(ByVal value As Decimal)
                Me(Me.tableORDEM_PROD_MAN_LN.Peso_UnitColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Property Peso_TL() As Decimal
            Get
                Try
                    Return CType(Me(Me.tableORDEM_PROD_MAN_LN.Peso_TLColumn), Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Peso_TL' in table 'ORDEM_PROD_MAN_LN' is DBNull.", e)
                End Try
            End Get
            Set(ByVal value As Decimal)
                Me(Me.tableORDEM_PROD_MAN_LN.Peso_TLColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Property CodWork() As Integer
            Get
                Try
                    Return CType(Me(Me.tableORDEM_PROD_MAN_LN.CodWorkColumn), Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'CodWork' in table 'ORDEM_PROD_MAN_LN' is DBNull.", e)
                End Try
            End Get
            Set(ByVal value As Integer)
                Me(Me.tableORDEM_PROD_MAN_LN.CodWorkColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Property Notas() As String
            Get
                Try
                    Return CType(Me(Me.tableORDEM_PROD_MAN_LN.NotasColumn), String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Notas' in table 'ORDEM_PROD_MAN_LN' is DBNull.", e)
                End Try
            End Get
            Set(ByVal value As String)
                Me(Me.tableORDEM_PROD_MAN_LN.NotasColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Property TpProd() As String
            Get
                Try
                    Return CType(Me(Me.tableORDEM_PROD_MAN_LN.TpProdColumn), String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'TpProd' in table 'ORDEM_PROD_MAN_LN' is DBNull.", e)
                End Try
            End Get
            Set(ByVal value As String)
                Me(Me.tableORDEM_PROD_MAN_LN.TpProdColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Property Descricao() As String
            Get
                Try
                    Return CType(Me(Me.tableORDEM_PROD_MAN_LN.DescricaoColumn), String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Descricao' in table 'ORDEM_PROD_MAN_LN' is DBNull.", e)
                End Try
            End Get
            Set(ByVal value As String)
                Me(Me.tableORDEM_PROD_MAN_LN.DescricaoColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Property ArestaMM() As Integer
            Get
                Try
                    Return CType(Me(Me.tableORDEM_PROD_MAN_LN.ArestaMMColumn), Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'ArestaMM' in table 'ORDEM_PROD_MAN_LN' is DBNull.", e)
                End Try
            End Get
            Set(ByVal value As Integer)
                Me(Me.tableORDEM_PROD_MAN_LN.ArestaMMColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Property Cod_Chapa() As String
            Get
                Try
                    Return CType(Me(Me.tableORDEM_PROD_MAN_LN.Cod_ChapaColumn), String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Cod_Chapa' in table 'ORDEM_PROD_MAN_LN' is DBNull.", e)
                End Try
            End Get
            Set(ByVal value As String)
                Me(Me.tableORDEM_PROD_MAN_LN.Cod_ChapaColumn) = value
            End Set
        End Property

    End Class

End Class
