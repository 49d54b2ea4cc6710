Partial Public Class BrirobexDataset
    Inherits Global.System.Data.DataSet
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    Partial Public Class DOCUMENTO_BRow
        Inherits Global.System.Data.DataRow
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Instalacao() As String
            Get
                Try 
                    Return CType(Me(Me.tableDOCUMENTO_B.InstalacaoColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Instalacao' in table 'DOCUMENTO_B' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDOCUMENTO_B.InstalacaoColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property DOCUMENTO_CBRow() As DOCUMENTO_CBRow
            Get
                Return CType(Me.GetParentRow(Me.Table.ParentRelations("FK__DOCUMENTO_B_Codigo")),DOCUMENTO_CBRow)
            End Get
            Set
                Me.SetParentRow(value, Me.Table.ParentRelations("FK__DOCUMENTO_B_Codigo"))
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsCodigoNull() As Boolean
            Return Me.IsNull(Me.tableDOCUMENTO_B.CodigoColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetCodigoNull()
            Me(Me.tableDOCUMENTO_B.CodigoColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsDescricaoNull() As Boolean
            Return Me.IsNull(Me.tableDOCUMENTO_B.DescricaoColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetDescricaoNull()
            Me(Me.tableDOCUMENTO_B.DescricaoColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsQuantidadeNull() As Boolean
            Return Me.IsNull(Me.tableDOCUMENTO_B.QuantidadeColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetQuantidadeNull()
            Me(Me.tableDOCUMENTO_B.QuantidadeColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsLarguraNull() As Boolean
            Return Me.IsNull(Me.tableDOCUMENTO_B.LarguraColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetLarguraNull()
            Me(Me.tableDOCUMENTO_B.LarguraColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsAlturaNull() As Boolean
            Return Me.IsNull(Me.tableDOCUMENTO_B.AlturaColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetAlturaNull()
            Me(Me.tableDOCUMENTO_B.AlturaColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsInstalacaoNull() As Boolean
            Return Me.IsNull(Me.tableDOCUMENTO_B.InstalacaoColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetInstalacaoNull()
            Me(Me.tableDOCUMENTO_B.InstalacaoColumn) = Global.System.Convert.DBNull
        End Sub
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Public Class TIPOS_DOCUMENTOSRow
        Inherits Global.System.Data.DataRow
        
        Private tableTIPOS_DOCUMENTOS As TIPOS_DOCUMENTOSDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableTIPOS_DOCUMENTOS = CType(Me.Table,TIPOS_DOCUMENTOSDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Codigo_Auto() As Integer
            Get
                Return CType(Me(Me.tableTIPOS_DOCUMENTOS.Codigo_AutoColumn),Integer)
            End Get
            Set
                Me(Me.tableTIPOS_DOCUMENTOS.Codigo_AutoColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Codigo() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableTIPOS_DOCUMENTOS.CodigoColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Codigo' in table 'TIPOS_DOCUMENTOS' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTIPOS_DOCUMENTOS.CodigoColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Abreviatura() As String
            Get
                Try 
                    Return CType(Me(Me.tableTIPOS_DOCUMENTOS.AbreviaturaColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Abreviatura' in table 'TIPOS_DOCUMENTOS' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTIPOS_DOCUMENTOS.AbreviaturaColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Contador() As Long
            Get
                Try 
                    Return CType(Me(Me.tableTIPOS_DOCUMENTOS.ContadorColumn),Long)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Contador' in table 'TIPOS_DOCUMENTOS' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTIPOS_DOCUMENTOS.ContadorColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property NCopias() As Byte
            Get
                Try 
                    Return CType(Me(Me.tableTIPOS_DOCUMENTOS.NCopiasColumn),Byte)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'NCopias' in table 'TIPOS_DOCUMENTOS' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTIPOS_DOCUMENTOS.NCopiasColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Descricao() As String
            Get
                Try 
                    Return CType(Me(Me.tableTIPOS_DOCUMENTOS.DescricaoColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Descricao' in table 'TIPOS_DOCUMENTOS' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTIPOS_DOCUMENTOS.DescricaoColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsCodigoNull() As Boolean
            Return Me.IsNull(Me.tableTIPOS_DOCUMENTOS.CodigoColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetCodigoNull()
            Me(Me.tableTIPOS_DOCUMENTOS.CodigoColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsAbreviaturaNull() As Boolean
            Return Me.IsNull(Me.tableTIPOS_DOCUMENTOS.AbreviaturaColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetAbreviaturaNull()
            Me(Me.tableTIPOS_DOCUMENTOS.AbreviaturaColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsContadorNull() As Boolean
            Return Me.IsNull(Me.tableTIPOS_DOCUMENTOS.ContadorColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetContadorNull()
            Me(Me.tableTIPOS_DOCUMENTOS.ContadorColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsNCopiasNull() As Boolean
            Return Me.IsNull(Me.tableTIPOS_DOCUMENTOS.NCopiasColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetNCopiasNull()
            Me(Me.tableTIPOS_DOCUMENTOS.NCopiasColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsDescricaoNull() As Boolean
            Return Me.IsNull(Me.tableTIPOS_DOCUMENTOS.DescricaoColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetDescricaoNull()
            Me(Me.tableTIPOS_DOCUMENTOS.DescricaoColumn) = Global.System.Convert.DBNull
        End Sub
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Public Class PERFIL_VD_DOCUMENTORow
        Inherits Global.System.Data.DataRow
        
        Private tablePERFIL_VD_DOCUMENTO As PERFIL_VD_DOCUMENTODataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tablePERFIL_VD_DOCUMENTO = CType(Me.Table,PERFIL_VD_DOCUMENTODataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Codigo_Auto() As Long
            Get
                Return CType(Me(Me.tablePERFIL_VD_DOCUMENTO.Codigo_AutoColumn),Long)
            End Get
            Set
                Me(Me.tablePERFIL_VD_DOCUMENTO.Codigo_AutoColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Codigo() As Long
            Get
                Try 
                    Return CType(Me(Me.tablePERFIL_VD_DOCUMENTO.CodigoColumn),Long)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Codigo' in table 'PERFIL_VD_DOCUMENTO' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablePERFIL_VD_DOCUMENTO.CodigoColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Quant_A() As Integer
            Get
                Try 
                    Return CType(Me(Me.tablePERFIL_VD_DOCUMENTO.Quant_AColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Quant_A' in table 'PERFIL_VD_DOCUMENTO' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablePERFIL_VD_DOCUMENTO.Quant_AColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Med_A() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tablePERFIL_VD_DOCUMENTO.Med_AColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Med_A' in table 'PERFIL_VD_DOCUMENTO' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablePERFIL_VD_DOCUMENTO.Med_AColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Quant_B() As Integer
            Get
                Try 
                    Return CType(Me(Me.tablePERFIL_VD_DOCUMENTO.Quant_BColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Quant_B' in table 'PERFIL_VD_DOCUMENTO' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablePERFIL_VD_DOCUMENTO.Quant_BColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Med_B() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tablePERFIL_VD_DOCUMENTO.Med_BColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Med_B' in table 'PERFIL_VD_DOCUMENTO' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablePERFIL_VD_DOCUMENTO.Med_BColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Quant_C() As Integer
            Get
                Try 
                    Return CType(Me(Me.tablePERFIL_VD_DOCUMENTO.Quant_CColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Quant_C' in table 'PERFIL_VD_DOCUMENTO' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablePERFIL_VD_DOCUMENTO.Quant_CColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Med_C() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tablePERFIL_VD_DOCUMENTO.Med_CColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Med_C' in table 'PERFIL_VD_DOCUMENTO' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablePERFIL_VD_DOCUMENTO.Med_CColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Quant_D() As Integer
            Get
                Try 
                    Return CType(Me(Me.tablePERFIL_VD_DOCUMENTO.Quant_DColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Quant_D' in table 'PERFIL_VD_DOCUMENTO' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablePERFIL_VD_DOCUMENTO.Quant_DColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Med_D() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tablePERFIL_VD_DOCUMENTO.Med_DColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Med_D' in table 'PERFIL_VD_DOCUMENTO' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablePERFIL_VD_DOCUMENTO.Med_DColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Cod_Perfil() As String
            Get
                Try 
                    Return CType(Me(Me.tablePERFIL_VD_DOCUMENTO.Cod_PerfilColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Cod_Perfil' in table 'PERFIL_VD_DOCUMENTO' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablePERFIL_VD_DOCUMENTO.Cod_PerfilColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property DOCUMENTO_LNRow() As DOCUMENTO_LNRow
            Get
                Return CType(Me.GetParentRow(Me.Table.ParentRelations("FK__PERFIL_VD__Codigo")),DOCUMENTO_LNRow)
            End Get
            Set
                Me.SetParentRow(value, Me.Table.ParentRelations("FK__PERFIL_VD__Codigo"))
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsCodigoNull() As Boolean
            Return Me.IsNull(Me.tablePERFIL_VD_DOCUMENTO.CodigoColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetCodigoNull()
            Me(Me.tablePERFIL_VD_DOCUMENTO.CodigoColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsQuant_ANull() As Boolean
            Return Me.IsNull(Me.tablePERFIL_VD_DOCUMENTO.Quant_AColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetQuant_ANull()
            Me(Me.tablePERFIL_VD_DOCUMENTO.Quant_AColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsMed_ANull() As Boolean
            Return Me.IsNull(Me.tablePERFIL_VD_DOCUMENTO.Med_AColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetMed_ANull()
            Me(Me.tablePERFIL_VD_DOCUMENTO.Med_AColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsQuant_BNull() As Boolean
            Return Me.IsNull(Me.tablePERFIL_VD_DOCUMENTO.Quant_BColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetQuant_BNull()
            Me(Me.tablePERFIL_VD_DOCUMENTO.Quant_BColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsMed_BNull() As Boolean
            Return Me.IsNull(Me.tablePERFIL_VD_DOCUMENTO.Med_BColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetMed_BNull()
            Me(Me.tablePERFIL_VD_DOCUMENTO.Med_BColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsQuant_CNull() As Boolean
            Return Me.IsNull(Me.tablePERFIL_VD_DOCUMENTO.Quant_CColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetQuant_CNull()
            Me(Me.tablePERFIL_VD_DOCUMENTO.Quant_CColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsMed_CNull() As Boolean
            Return Me.IsNull(Me.tablePERFIL_VD_DOCUMENTO.Med_CColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetMed_CNull()
            Me(Me.tablePERFIL_VD_DOCUMENTO.Med_CColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsQuant_DNull() As Boolean
            Return Me.IsNull(Me.tablePERFIL_VD_DOCUMENTO.Quant_DColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetQuant_DNull()
            Me(Me.tablePERFIL_VD_DOCUMENTO.Quant_DColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsMed_DNull() As Boolean
            Return Me.IsNull(Me.tablePERFIL_VD_DOCUMENTO.Med_DColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetMed_DNull()
            Me(Me.tablePERFIL_VD_DOCUMENTO.Med_DColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsCod_PerfilNull() As Boolean
            Return Me.IsNull(Me.tablePERFIL_VD_DOCUMENTO.Cod_PerfilColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetCod_PerfilNull()
            Me(Me.tablePERFIL_VD_DOCUMENTO.Cod_PerfilColumn) = Global.System.Convert.DBNull
        End Sub
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Partial Public Class DOCUMENTO_WORK_LN_2Row
        Inherits Global.System.Data.DataRow
        
        Private tableDOCUMENTO_WORK_LN_2 As DOCUMENTO_WORK_LN_2DataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableDOCUMENTO_WORK_LN_2 = CType(Me.Table,DOCUMENTO_WORK_LN_2DataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property CodAuto() As Integer
            Get
                Return CType(Me(Me.tableDOCUMENTO_WORK_LN_2.CodAutoColumn),Integer)
            End Get
            Set
                Me(Me.tableDOCUMENTO_WORK_LN_2.CodAutoColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property CodigoCB() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableDOCUMENTO_WORK_LN_2.CodigoCBColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'CodigoCB' in table 'DOCUMENTO_WORK_LN_2' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDOCUMENTO_WORK_LN_2.CodigoCBColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Codwork() As String
            Get
                Try 
                    Return CType(Me(Me.tableDOCUMENTO_WORK_LN_2.CodworkColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Codwork' in table 'DOCUMENTO_WORK_LN_2' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDOCUMENTO_WORK_LN_2.CodworkColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Quantidade() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableDOCUMENTO_WORK_LN_2.QuantidadeColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Quantidade' in table 'DOCUMENTO_WORK_LN_2' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDOCUMENTO_WORK_LN_2.QuantidadeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Valor() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableDOCUMENTO_WORK_LN_2.ValorColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Valor' in table 'DOCUMENTO_WORK_LN_2' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDOCUMENTO_WORK_LN_2.ValorColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property CodLinhaDocumento() As Long
            Get
                Try 
                    Return CType(Me(Me.tableDOCUMENTO_WORK_LN_2.CodLinhaDocumentoColumn),Long)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'CodLinhaDocumento' in table 'DOCUMENTO_WORK_LN_2' is D"& _ 
                            "BNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDOCUMENTO_WORK_LN_2.CodLinhaDocumentoColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Pronto() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableDOCUMENTO_WORK_LN_2.ProntoColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Pronto' in table 'DOCUMENTO_WORK_LN_2' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDOCUMENTO_WORK_LN_2.ProntoColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Executing() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableDOCUMENTO_WORK_LN_2.ExecutingColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Executing' in table 'DOCUMENTO_WORK_LN_2' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDOCUMENTO_WORK_LN_2.ExecutingColumn) = value
            End Set
        End Property
        
    End Class
    
End Class
