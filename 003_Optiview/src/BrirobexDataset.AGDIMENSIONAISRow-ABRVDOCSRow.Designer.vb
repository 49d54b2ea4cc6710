Partial Public Class BrirobexDataset
    Inherits Global.System.Data.DataSet
    
    Partial Public Class AGDIMENSIONAISRow
        Inherits Global.System.Data.DataRow
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetTpCaixaArNull()
            Me(Me.tableAGDIMENSIONAIS.TpCaixaArColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsTpEspessuraSupNull() As Boolean
            Return Me.IsNull(Me.tableAGDIMENSIONAIS.TpEspessuraSupColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetTpEspessuraSupNull()
            Me(Me.tableAGDIMENSIONAIS.TpEspessuraSupColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsTpLadoSupNull() As Boolean
            Return Me.IsNull(Me.tableAGDIMENSIONAIS.TpLadoSupColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetTpLadoSupNull()
            Me(Me.tableAGDIMENSIONAIS.TpLadoSupColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsVCaixaNull() As Boolean
            Return Me.IsNull(Me.tableAGDIMENSIONAIS.VCaixaColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetVCaixaNull()
            Me(Me.tableAGDIMENSIONAIS.VCaixaColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsVEspessuraNull() As Boolean
            Return Me.IsNull(Me.tableAGDIMENSIONAIS.VEspessuraColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetVEspessuraNull()
            Me(Me.tableAGDIMENSIONAIS.VEspessuraColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsVLadoSupNull() As Boolean
            Return Me.IsNull(Me.tableAGDIMENSIONAIS.VLadoSupColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetVLadoSupNull()
            Me(Me.tableAGDIMENSIONAIS.VLadoSupColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsValor_AGNull() As Boolean
            Return Me.IsNull(Me.tableAGDIMENSIONAIS.Valor_AGColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetValor_AGNull()
            Me(Me.tableAGDIMENSIONAIS.Valor_AGColumn) = Global.System.Convert.DBNull
        End Sub
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Public Class AGFORMASRow
        Inherits Global.System.Data.DataRow
        
        Private tableAGFORMAS As AGFORMASDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableAGFORMAS = CType(Me.Table,AGFORMASDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Codigo() As Integer
            Get
                Return CType(Me(Me.tableAGFORMAS.CodigoColumn),Integer)
            End Get
            Set
                Me(Me.tableAGFORMAS.CodigoColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Desccricao() As String
            Get
                Try 
                    Return CType(Me(Me.tableAGFORMAS.DesccricaoColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Desccricao' in table 'AGFORMAS' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAGFORMAS.DesccricaoColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property VAgrav() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableAGFORMAS.VAgravColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'VAgrav' in table 'AGFORMAS' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAGFORMAS.VAgravColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property VMin() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableAGFORMAS.VMinColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'VMin' in table 'AGFORMAS' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAGFORMAS.VMinColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsDesccricaoNull() As Boolean
            Return Me.IsNull(Me.tableAGFORMAS.DesccricaoColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetDesccricaoNull()
            Me(Me.tableAGFORMAS.DesccricaoColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsVAgravNull() As Boolean
            Return Me.IsNull(Me.tableAGFORMAS.VAgravColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetVAgravNull()
            Me(Me.tableAGFORMAS.VAgravColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsVMinNull() As Boolean
            Return Me.IsNull(Me.tableAGFORMAS.VMinColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetVMinNull()
            Me(Me.tableAGFORMAS.VMinColumn) = Global.System.Convert.DBNull
        End Sub
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Public Class TRANSFORM_CBRow
        Inherits Global.System.Data.DataRow
        
        Private tableTRANSFORM_CB As TRANSFORM_CBDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableTRANSFORM_CB = CType(Me.Table,TRANSFORM_CBDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property CodigoCB() As String
            Get
                Return CType(Me(Me.tableTRANSFORM_CB.CodigoCBColumn),String)
            End Get
            Set
                Me(Me.tableTRANSFORM_CB.CodigoCBColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Descricao() As String
            Get
                Try 
                    Return CType(Me(Me.tableTRANSFORM_CB.DescricaoColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Descricao' in table 'TRANSFORM_CB' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTRANSFORM_CB.DescricaoColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property MdCalculo() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableTRANSFORM_CB.MdCalculoColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'MdCalculo' in table 'TRANSFORM_CB' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTRANSFORM_CB.MdCalculoColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property TipoTR() As String
            Get
                Try 
                    Return CType(Me(Me.tableTRANSFORM_CB.TipoTRColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'TipoTR' in table 'TRANSFORM_CB' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTRANSFORM_CB.TipoTRColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Modificado() As String
            Get
                Try 
                    Return CType(Me(Me.tableTRANSFORM_CB.ModificadoColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Modificado' in table 'TRANSFORM_CB' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTRANSFORM_CB.ModificadoColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property TIPOS_TRANSFORMRow() As TIPOS_TRANSFORMRow
            Get
                Return CType(Me.GetParentRow(Me.Table.ParentRelations("FK_TRANSFORM_CB_TIPOS_TRANSFORM")),TIPOS_TRANSFORMRow)
            End Get
            Set
                Me.SetParentRow(value, Me.Table.ParentRelations("FK_TRANSFORM_CB_TIPOS_TRANSFORM"))
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property MODO_CALCULORow() As MODO_CALCULORow
            Get
                Return CType(Me.GetParentRow(Me.Table.ParentRelations("FK__TRANSFORM__MdCal__5EDF0F2E")),MODO_CALCULORow)
            End Get
            Set
                Me.SetParentRow(value, Me.Table.ParentRelations("FK__TRANSFORM__MdCal__5EDF0F2E"))
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsDescricaoNull() As Boolean
            Return Me.IsNull(Me.tableTRANSFORM_CB.DescricaoColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetDescricaoNull()
            Me(Me.tableTRANSFORM_CB.DescricaoColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsMdCalculoNull() As Boolean
            Return Me.IsNull(Me.tableTRANSFORM_CB.MdCalculoColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetMdCalculoNull()
            Me(Me.tableTRANSFORM_CB.MdCalculoColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsTipoTRNull() As Boolean
            Return Me.IsNull(Me.tableTRANSFORM_CB.TipoTRColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetTipoTRNull()
            Me(Me.tableTRANSFORM_CB.TipoTRColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsModificadoNull() As Boolean
            Return Me.IsNull(Me.tableTRANSFORM_CB.ModificadoColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetModificadoNull()
            Me(Me.tableTRANSFORM_CB.ModificadoColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function GetTRANSFORM_LNRows() As TRANSFORM_LNRow()
            If (Me.Table.ChildRelations("FK_TRANSFORM_LN_TRANSFORM_CB") Is Nothing) Then
                Return New TRANSFORM_LNRow(-1) {}
            Else
                Return CType(MyBase.GetChildRows(Me.Table.ChildRelations("FK_TRANSFORM_LN_TRANSFORM_CB")),TRANSFORM_LNRow())
            End If
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function GetORDEM_WORK_MAN_LNRows() As ORDEM_WORK_MAN_LNRow()
            If (Me.Table.ChildRelations("FK_ORDEM_WORK_MAN_LN_TRANSFORM_CB") Is Nothing) Then
                Return New ORDEM_WORK_MAN_LNRow(-1) {}
            Else
                Return CType(MyBase.GetChildRows(Me.Table.ChildRelations("FK_ORDEM_WORK_MAN_LN_TRANSFORM_CB")),ORDEM_WORK_MAN_LNRow())
            End If
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function GetDOCUMENTO_WORK_LNRows() As DOCUMENTO_WORK_LNRow()
            If (Me.Table.ChildRelations("FK__DOCUMENTO_W__Codwo__7C6F7215") Is Nothing) Then
                Return New DOCUMENTO_WORK_LNRow(-1) {}
            Else
                Return CType(MyBase.GetChildRows(Me.Table.ChildRelations("FK__DOCUMENTO_W__Codwo__7C6F7215")),DOCUMENTO_WORK_LNRow())
            End If
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function GetDOCUMENTO_WORK_LN_2Rows() As DOCUMENTO_WORK_LN_2Row()
            If (Me.Table.ChildRelations("FK__DOCUMENTO_W__Cod") Is Nothing) Then
                Return New DOCUMENTO_WORK_LN_2Row(-1) {}
            Else
                Return CType(MyBase.GetChildRows(Me.Table.ChildRelations("FK__DOCUMENTO_W__Cod")),DOCUMENTO_WORK_LN_2Row())
            End If
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function GetDOCUMENTO_WORK_LN_3Rows() As DOCUMENTO_WORK_LN_3Row()
            If (Me.Table.ChildRelations("FK__DOCUMENTO_W__Cod3") Is Nothing) Then
                Return New DOCUMENTO_WORK_LN_3Row(-1) {}
            Else
                Return CType(MyBase.GetChildRows(Me.Table.ChildRelations("FK__DOCUMENTO_W__Cod3")),DOCUMENTO_WORK_LN_3Row())
            End If
        End Function
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Public Class TRANSFORM_LNRow
        Inherits Global.System.Data.DataRow
        
        Private tableTRANSFORM_LN As TRANSFORM_LNDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableTRANSFORM_LN = CType(Me.Table,TRANSFORM_LNDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Descricao() As String
            Get
                Try 
                    Return CType(Me(Me.tableTRANSFORM_LN.DescricaoColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Descricao' in table 'TRANSFORM_LN' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTRANSFORM_LN.DescricaoColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Valor() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableTRANSFORM_LN.ValorColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Valor' in table 'TRANSFORM_LN' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTRANSFORM_LN.ValorColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property CodigoCB() As String
            Get
                Return CType(Me(Me.tableTRANSFORM_LN.CodigoCBColumn),String)
            End Get
            Set
                Me(Me.tableTRANSFORM_LN.CodigoCBColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property CodigoLN() As Integer
            Get
                Return CType(Me(Me.tableTRANSFORM_LN.CodigoLNColumn),Integer)
            End Get
            Set
                Me(Me.tableTRANSFORM_LN.CodigoLNColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property CodProduto() As String
            Get
                Try 
                    Return CType(Me(Me.tableTRANSFORM_LN.CodProdutoColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'CodProduto' in table 'TRANSFORM_LN' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTRANSFORM_LN.CodProdutoColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property TRANSFORM_CBRow() As TRANSFORM_CBRow
            Get
                Return CType(Me.GetParentRow(Me.Table.ParentRelations("FK_TRANSFORM_LN_TRANSFORM_CB")),TRANSFORM_CBRow)
            End Get
            Set
                Me.SetParentRow(value, Me.Table.ParentRelations("FK_TRANSFORM_LN_TRANSFORM_CB"))
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsDescricaoNull() As Boolean
            Return Me.IsNull(Me.tableTRANSFORM_LN.DescricaoColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetDescricaoNull()
            Me(Me.tableTRANSFORM_LN.DescricaoColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsValorNull() As Boolean
            Return Me.IsNull(Me.tableTRANSFORM_LN.ValorColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetValorNull()
            Me(Me.tableTRANSFORM_LN.ValorColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsCodProdutoNull() As Boolean
            Return Me.IsNull(Me.tableTRANSFORM_LN.CodProdutoColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetCodProdutoNull()
            Me(Me.tableTRANSFORM_LN.CodProdutoColumn) = Global.System.Convert.DBNull
        End Sub
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Public Class TIPOS_TRANSFORMRow
        Inherits Global.System.Data.DataRow
        
        Private tableTIPOS_TRANSFORM As TIPOS_TRANSFORMDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableTIPOS_TRANSFORM = CType(Me.Table,TIPOS_TRANSFORMDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Codigo() As String
            Get
                Return CType(Me(Me.tableTIPOS_TRANSFORM.CodigoColumn),String)
            End Get
            Set
                Me(Me.tableTIPOS_TRANSFORM.CodigoColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Categoria() As String
            Get
                Try 
                    Return CType(Me(Me.tableTIPOS_TRANSFORM.CategoriaColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Categoria' in table 'TIPOS_TRANSFORM' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTIPOS_TRANSFORM.CategoriaColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Descricao() As String
            Get
                Try 
                    Return CType(Me(Me.tableTIPOS_TRANSFORM.DescricaoColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Descricao' in table 'TIPOS_TRANSFORM' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTIPOS_TRANSFORM.DescricaoColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property CATEGORIASRow() As CATEGORIASRow
            Get
                Return CType(Me.GetParentRow(Me.Table.ParentRelations("FK__TIPOS_TRA__Categ__46136164")),CATEGORIASRow)
            End Get
            Set
                Me.SetParentRow(value, Me.Table.ParentRelations("FK__TIPOS_TRA__Categ__46136164"))
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsCategoriaNull() As Boolean
            Return Me.IsNull(Me.tableTIPOS_TRANSFORM.CategoriaColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetCategoriaNull()
            Me(Me.tableTIPOS_TRANSFORM.CategoriaColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsDescricaoNull() As Boolean
            Return Me.IsNull(Me.tableTIPOS_TRANSFORM.DescricaoColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetDescricaoNull()
            Me(Me.tableTIPOS_TRANSFORM.DescricaoColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function GetTRANSFORM_CBRows() As TRANSFORM_CBRow()
            If (Me.Table.ChildRelations("FK_TRANSFORM_CB_TIPOS_TRANSFORM") Is Nothing) Then
                Return New TRANSFORM_CBRow(-1) {}
            Else
                Return CType(MyBase.GetChildRows(Me.Table.ChildRelations("FK_TRANSFORM_CB_TIPOS_TRANSFORM")),TRANSFORM_CBRow())
            End If
        End Function
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Public Class CATEGORIASRow
        Inherits Global.System.Data.DataRow
        
        Private tableCATEGORIAS As CATEGORIASDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableCATEGORIAS = CType(Me.Table,CATEGORIASDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Cod_Categoria() As Integer
            Get
                Return CType(Me(Me.tableCATEGORIAS.Cod_CategoriaColumn),Integer)
            End Get
            Set
                Me(Me.tableCATEGORIAS.Cod_CategoriaColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Descricao() As String
            Get
                Return CType(Me(Me.tableCATEGORIAS.DescricaoColumn),String)
            End Get
            Set
                Me(Me.tableCATEGORIAS.DescricaoColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function GetAGDIMENSIONAISRows() As AGDIMENSIONAISRow()
            If (Me.Table.ChildRelations("FK__AGDIMENSI__Categ__21D600EE") Is Nothing) Then
                Return New AGDIMENSIONAISRow(-1) {}
            Else
                Return CType(MyBase.GetChildRows(Me.Table.ChildRelations("FK__AGDIMENSI__Categ__21D600EE")),AGDIMENSIONAISRow())
            End If
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function GetTIPOS_TRANSFORMRows() As TIPOS_TRANSFORMRow()
            If (Me.Table.ChildRelations("FK__TIPOS_TRA__Categ__46136164") Is Nothing) Then
                Return New TIPOS_TRANSFORMRow(-1) {}
            Else
                Return CType(MyBase.GetChildRows(Me.Table.ChildRelations("FK__TIPOS_TRA__Categ__46136164")),TIPOS_TRANSFORMRow())
            End If
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function GetPRODUTOSRows() As PRODUTOSRow()
            If (Me.Table.ChildRelations("FK__PRODUTOS__Catego__7167D3BD") Is Nothing) Then
                Return New PRODUTOSRow(-1) {}
            Else
                Return CType(MyBase.GetChildRows(Me.Table.ChildRelations("FK__PRODUTOS__Catego__7167D3BD")),PRODUTOSRow())
            End If
        End Function
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Partial Public Class ABRVDOCSRow
        Inherits Global.System.Data.DataRow
        
        Private tableABRVDOCS As ABRVDOCSDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableABRVDOCS = CType(Me.Table,ABRVDOCSDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Chave() As Integer
            Get
                Return CType(Me(Me.tableABRVDOCS.ChaveColumn),Integer)
            End Get
            Set
                Me(Me.tableABRVDOCS.ChaveColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property OrdProdMan() As String
            Get
                Try 
                    Return CType(Me(Me.tableABRVDOCS.OrdProdManColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'OrdProdMan' in table 'ABRVDOCS' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableABRVDOCS.OrdProdManColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property OrdProdAuto() As String
            Get
                Try 
                    Return CType(Me(Me.tableABRVDOCS.OrdProdAutoColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'OrdProdAuto' in table 'ABRVDOCS' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableABRVDOCS.OrdProdAutoColumn) = value
            End Set
        End Property
        
    End Class
    
End Class
