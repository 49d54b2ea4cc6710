Option Strict Off
Option Explicit On

Partial Public Class BrirobexDataset
    Inherits Global.System.Data.DataSet
    
    Partial Public Class ORDEM_PROD_MAN_LNRow
        Inherits Global.System.Data.DataRow
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Quant_Desc() As Short
            Get
                Try 
                    Return CType(Me(Me.tableORDEM_PROD_MAN_LN.Quant_DescColumn),Short)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Quant_Desc' in table 'ORDEM_PROD_MAN_LN' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableORDEM_PROD_MAN_LN.Quant_DescColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Area_Unit() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableORDEM_PROD_MAN_LN.Area_UnitColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Area_Unit' in table 'ORDEM_PROD_MAN_LN' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableORDEM_PROD_MAN_LN.Area_UnitColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Stock_Descontado() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableORDEM_PROD_MAN_LN.Stock_DescontadoColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Stock_Descontado' in table 'ORDEM_PROD_MAN_LN' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableORDEM_PROD_MAN_LN.Stock_DescontadoColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Cod_Prod() As String
            Get
                Try 
                    Return CType(Me(Me.tableORDEM_PROD_MAN_LN.Cod_ProdColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Cod_Prod' in table 'ORDEM_PROD_MAN_LN' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableORDEM_PROD_MAN_LN.Cod_ProdColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property NArestasLarg() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableORDEM_PROD_MAN_LN.NArestasLargColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'NArestasLarg' in table 'ORDEM_PROD_MAN_LN' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableORDEM_PROD_MAN_LN.NArestasLargColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property NArestasAlt() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableORDEM_PROD_MAN_LN.NArestasAltColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'NArestasAlt' in table 'ORDEM_PROD_MAN_LN' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableORDEM_PROD_MAN_LN.NArestasAltColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property ORDEM_PROD_MAN_CBRow() As ORDEM_PROD_MAN_CBRow
            Get
                Return CType(Me.GetParentRow(Me.Table.ParentRelations("FK__ORDEM_PRO__Codig__3A179ED3")),ORDEM_PROD_MAN_CBRow)
            End Get
            Set
                Me.SetParentRow(value, Me.Table.ParentRelations("FK__ORDEM_PRO__Codig__3A179ED3"))
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property ORDEM_WORK_MAN_CBRow() As ORDEM_WORK_MAN_CBRow
            Get
                Return CType(Me.GetParentRow(Me.Table.ParentRelations("FK_ORDEM_PROD_MAN_LN_ORDEM_WORK_MAN_CB")),ORDEM_WORK_MAN_CBRow)
            End Get
            Set
                Me.SetParentRow(value, Me.Table.ParentRelations("FK_ORDEM_PROD_MAN_LN_ORDEM_WORK_MAN_CB"))
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsCodigoNull() As Boolean
            Return Me.IsNull(Me.tableORDEM_PROD_MAN_LN.CodigoColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetCodigoNull()
            Me(Me.tableORDEM_PROD_MAN_LN.CodigoColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsQuantidadeNull() As Boolean
            Return Me.IsNull(Me.tableORDEM_PROD_MAN_LN.QuantidadeColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetQuantidadeNull()
            Me(Me.tableORDEM_PROD_MAN_LN.QuantidadeColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsLarguraNull() As Boolean
            Return Me.IsNull(Me.tableORDEM_PROD_MAN_LN.LarguraColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetLarguraNull()
            Me(Me.tableORDEM_PROD_MAN_LN.LarguraColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsAlturaNull() As Boolean
            Return Me.IsNull(Me.tableORDEM_PROD_MAN_LN.AlturaColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetAlturaNull()
            Me(Me.tableORDEM_PROD_MAN_LN.AlturaColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsCBarrasNull() As Boolean
            Return Me.IsNull(Me.tableORDEM_PROD_MAN_LN.CBarrasColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetCBarrasNull()
            Me(Me.tableORDEM_PROD_MAN_LN.CBarrasColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsProntoNull() As Boolean
            Return Me.IsNull(Me.tableORDEM_PROD_MAN_LN.ProntoColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetProntoNull()
            Me(Me.tableORDEM_PROD_MAN_LN.ProntoColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsExecutingNull() As Boolean
            Return Me.IsNull(Me.tableORDEM_PROD_MAN_LN.ExecutingColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetExecutingNull()
            Me(Me.tableORDEM_PROD_MAN_LN.ExecutingColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsAreaNull() As Boolean
            Return Me.IsNull(Me.tableORDEM_PROD_MAN_LN.AreaColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetAreaNull()
            Me(Me.tableORDEM_PROD_MAN_LN.AreaColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsPeso_UnitNull() As Boolean
            Return Me.IsNull(Me.tableORDEM_PROD_MAN_LN.Peso_UnitColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetPeso_UnitNull()
            Me(Me.tableORDEM_PROD_MAN_LN.Peso_UnitColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsPeso_TLNull() As Boolean
            Return Me.IsNull(Me.tableORDEM_PROD_MAN_LN.Peso_TLColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetPeso_TLNull()
            Me(Me.tableORDEM_PROD_MAN_LN.Peso_TLColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsCodWorkNull() As Boolean
            Return Me.IsNull(Me.tableORDEM_PROD_MAN_LN.CodWorkColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetCodWorkNull()
            Me(Me.tableORDEM_PROD_MAN_LN.CodWorkColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsNotasNull() As Boolean
            Return Me.IsNull(Me.tableORDEM_PROD_MAN_LN.NotasColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetNotasNull()
            Me(Me.tableORDEM_PROD_MAN_LN.NotasColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsTpProdNull() As Boolean
            Return Me.IsNull(Me.tableORDEM_PROD_MAN_LN.TpProdColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetTpProdNull()
            Me(Me.tableORDEM_PROD_MAN_LN.TpProdColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsDescricaoNull() As Boolean
            Return Me.IsNull(Me.tableORDEM_PROD_MAN_LN.DescricaoColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetDescricaoNull()
            Me(Me.tableORDEM_PROD_MAN_LN.DescricaoColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsArestaMMNull() As Boolean
            Return Me.IsNull(Me.tableORDEM_PROD_MAN_LN.ArestaMMColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetArestaMMNull()
            Me(Me.tableORDEM_PROD_MAN_LN.ArestaMMColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsCod_ChapaNull() As Boolean
            Return Me.IsNull(Me.tableORDEM_PROD_MAN_LN.Cod_ChapaColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetCod_ChapaNull()
            Me(Me.tableORDEM_PROD_MAN_LN.Cod_ChapaColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsQuant_DescNull() As Boolean
            Return Me.IsNull(Me.tableORDEM_PROD_MAN_LN.Quant_DescColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetQuant_DescNull()
            Me(Me.tableORDEM_PROD_MAN_LN.Quant_DescColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsArea_UnitNull() As Boolean
            Return Me.IsNull(Me.tableORDEM_PROD_MAN_LN.Area_UnitColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetArea_UnitNull()
            Me(Me.tableORDEM_PROD_MAN_LN.Area_UnitColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsStock_DescontadoNull() As Boolean
            Return Me.IsNull(Me.tableORDEM_PROD_MAN_LN.Stock_DescontadoColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetStock_DescontadoNull()
            Me(Me.tableORDEM_PROD_MAN_LN.Stock_DescontadoColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsCod_ProdNull() As Boolean
            Return Me.IsNull(Me.tableORDEM_PROD_MAN_LN.Cod_ProdColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetCod_ProdNull()
            Me(Me.tableORDEM_PROD_MAN_LN.Cod_ProdColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsNArestasLargNull() As Boolean
            Return Me.IsNull(Me.tableORDEM_PROD_MAN_LN.NArestasLargColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetNArestasLargNull()
            Me(Me.tableORDEM_PROD_MAN_LN.NArestasLargColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsNArestasAltNull() As Boolean
            Return Me.IsNull(Me.tableORDEM_PROD_MAN_LN.NArestasAltColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetNArestasAltNull()
            Me(Me.tableORDEM_PROD_MAN_LN.NArestasAltColumn) = Global.System.Convert.DBNull
        End Sub
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Public Class ORDEM_WORK_MAN_CBRow
        Inherits Global.System.Data.DataRow
        
        Private tableORDEM_WORK_MAN_CB As ORDEM_WORK_MAN_CBDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableORDEM_WORK_MAN_CB = CType(Me.Table,ORDEM_WORK_MAN_CBDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Codigo() As Integer
            Get
                Return CType(Me(Me.tableORDEM_WORK_MAN_CB.CodigoColumn),Integer)
            End Get
            Set
                Me(Me.tableORDEM_WORK_MAN_CB.CodigoColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property CodOP() As String
            Get
                Try 
                    Return CType(Me(Me.tableORDEM_WORK_MAN_CB.CodOPColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'CodOP' in table 'ORDEM_WORK_MAN_CB' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableORDEM_WORK_MAN_CB.CodOPColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsCodOPNull() As Boolean
            Return Me.IsNull(Me.tableORDEM_WORK_MAN_CB.CodOPColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetCodOPNull()
            Me(Me.tableORDEM_WORK_MAN_CB.CodOPColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function GetORDEM_PROD_MAN_LNRows() As ORDEM_PROD_MAN_LNRow()
            If (Me.Table.ChildRelations("FK_ORDEM_PROD_MAN_LN_ORDEM_WORK_MAN_CB") Is Nothing) Then
                Return New ORDEM_PROD_MAN_LNRow(-1) {}
            Else
                Return CType(MyBase.GetChildRows(Me.Table.ChildRelations("FK_ORDEM_PROD_MAN_LN_ORDEM_WORK_MAN_CB")),ORDEM_PROD_MAN_LNRow())
            End If
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function GetORDEM_WORK_MAN_LNRows() As ORDEM_WORK_MAN_LNRow()
            If (Me.Table.ChildRelations("FK__ORDEM_WOR__Codig__4959E263") Is Nothing) Then
                Return New ORDEM_WORK_MAN_LNRow(-1) {}
            Else
                Return CType(MyBase.GetChildRows(Me.Table.ChildRelations("FK__ORDEM_WOR__Codig__4959E263")),ORDEM_WORK_MAN_LNRow())
            End If
        End Function
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Public Class ORDEM_WORK_MAN_LNRow
        Inherits Global.System.Data.DataRow
        
        Private tableORDEM_WORK_MAN_LN As ORDEM_WORK_MAN_LNDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableORDEM_WORK_MAN_LN = CType(Me.Table,ORDEM_WORK_MAN_LNDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property CodAuto() As Integer
            Get
                Return CType(Me(Me.tableORDEM_WORK_MAN_LN.CodAutoColumn),Integer)
            End Get
            Set
                Me(Me.tableORDEM_WORK_MAN_LN.CodAutoColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property CodigoCB() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableORDEM_WORK_MAN_LN.CodigoCBColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'CodigoCB' in table 'ORDEM_WORK_MAN_LN' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableORDEM_WORK_MAN_LN.CodigoCBColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Codwork() As String
            Get
                Try 
                    Return CType(Me(Me.tableORDEM_WORK_MAN_LN.CodworkColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Codwork' in table 'ORDEM_WORK_MAN_LN' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableORDEM_WORK_MAN_LN.CodworkColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Quantidade() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableORDEM_WORK_MAN_LN.QuantidadeColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Quantidade' in table 'ORDEM_WORK_MAN_LN' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableORDEM_WORK_MAN_LN.QuantidadeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property CodLinhaOP() As Long
            Get
                Try 
                    Return CType(Me(Me.tableORDEM_WORK_MAN_LN.CodLinhaOPColumn),Long)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'CodLinhaOP' in table 'ORDEM_WORK_MAN_LN' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableORDEM_WORK_MAN_LN.CodLinhaOPColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Valor() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableORDEM_WORK_MAN_LN.ValorColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Valor' in table 'ORDEM_WORK_MAN_LN' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableORDEM_WORK_MAN_LN.ValorColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property ORDEM_WORK_MAN_CBRow() As ORDEM_WORK_MAN_CBRow
            Get
                Return CType(Me.GetParentRow(Me.Table.ParentRelations("FK__ORDEM_WOR__Codig__4959E263")),ORDEM_WORK_MAN_CBRow)
            End Get
            Set
                Me.SetParentRow(value, Me.Table.ParentRelations("FK__ORDEM_WOR__Codig__4959E263"))
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property TRANSFORM_CBRow() As TRANSFORM_CBRow
            Get
                Return CType(Me.GetParentRow(Me.Table.ParentRelations("FK_ORDEM_WORK_MAN_LN_TRANSFORM_CB")),TRANSFORM_CBRow)
            End Get
            Set
                Me.SetParentRow(value, Me.Table.ParentRelations("FK_ORDEM_WORK_MAN_LN_TRANSFORM_CB"))
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsCodigoCBNull() As Boolean
            Return Me.IsNull(Me.tableORDEM_WORK_MAN_LN.CodigoCBColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetCodigoCBNull()
            Me(Me.tableORDEM_WORK_MAN_LN.CodigoCBColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsCodworkNull() As Boolean
            Return Me.IsNull(Me.tableORDEM_WORK_MAN_LN.CodworkColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetCodworkNull()
            Me(Me.tableORDEM_WORK_MAN_LN.CodworkColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsQuantidadeNull() As Boolean
            Return Me.IsNull(Me.tableORDEM_WORK_MAN_LN.QuantidadeColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetQuantidadeNull()
            Me(Me.tableORDEM_WORK_MAN_LN.QuantidadeColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsCodLinhaOPNull() As Boolean
            Return Me.IsNull(Me.tableORDEM_WORK_MAN_LN.CodLinhaOPColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetCodLinhaOPNull()
            Me(Me.tableORDEM_WORK_MAN_LN.CodLinhaOPColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsValorNull() As Boolean
            Return Me.IsNull(Me.tableORDEM_WORK_MAN_LN.ValorColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetValorNull()
            Me(Me.tableORDEM_WORK_MAN_LN.ValorColumn) = Global.System.Convert.DBNull
        End Sub
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Partial Public Class A_Produzir_Cliente_MANRow
        Inherits Global.System.Data.DataRow
        
        Private tableA_Produzir_Cliente_MAN As A_Produzir_Cliente_MANDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableA_Produzir_Cliente_MAN = CType(Me.Table,A_Produzir_Cliente_MANDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Nome_Cliente() As String
            Get
                Return CType(Me(Me.tableA_Produzir_Cliente_MAN.Nome_ClienteColumn),String)
            End Get
            Set
                Me(Me.tableA_Produzir_Cliente_MAN.Nome_ClienteColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Cod_Prod() As String
            Get
                Try 
                    Return CType(Me(Me.tableA_Produzir_Cliente_MAN.Cod_ProdColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Cod_Prod' in table 'A_Produzir_Cliente_MAN' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableA_Produzir_Cliente_MAN.Cod_ProdColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property descricao() As String
            Get
                Try 
                    Return CType(Me(Me.tableA_Produzir_Cliente_MAN.descricaoColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'descricao' in table 'A_Produzir_Cliente_MAN' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableA_Produzir_Cliente_MAN.descricaoColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Quantidade() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableA_Produzir_Cliente_MAN.QuantidadeColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Quantidade' in table 'A_Produzir_Cliente_MAN' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableA_Produzir_Cliente_MAN.QuantidadeColumn) = value
            End Set
        End Property
        
    End Class
    
End Class
