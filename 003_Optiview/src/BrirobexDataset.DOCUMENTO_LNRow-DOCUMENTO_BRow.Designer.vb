Option Strict Off
Option Explicit On

Partial Public Class BrirobexDataset
    Inherits Global.System.Data.DataSet
    
    Partial Public Class DOCUMENTO_LNRow
        Inherits Global.System.Data.DataRow
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetPrioritarioNull()
            Me(Me.tableDOCUMENTO_LN.PrioritarioColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsExport_DEVNull() As Boolean
            Return Me.IsNull(Me.tableDOCUMENTO_LN.Export_DEVColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetExport_DEVNull()
            Me(Me.tableDOCUMENTO_LN.Export_DEVColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsExport_ENCNull() As Boolean
            Return Me.IsNull(Me.tableDOCUMENTO_LN.Export_ENCColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetExport_ENCNull()
            Me(Me.tableDOCUMENTO_LN.Export_ENCColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsExport_EMPNull() As Boolean
            Return Me.IsNull(Me.tableDOCUMENTO_LN.Export_EMPColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetExport_EMPNull()
            Me(Me.tableDOCUMENTO_LN.Export_EMPColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsCodDEVNull() As Boolean
            Return Me.IsNull(Me.tableDOCUMENTO_LN.CodDEVColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetCodDEVNull()
            Me(Me.tableDOCUMENTO_LN.CodDEVColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsCodENCNull() As Boolean
            Return Me.IsNull(Me.tableDOCUMENTO_LN.CodENCColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetCodENCNull()
            Me(Me.tableDOCUMENTO_LN.CodENCColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsCodEMPNull() As Boolean
            Return Me.IsNull(Me.tableDOCUMENTO_LN.CodEMPColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetCodEMPNull()
            Me(Me.tableDOCUMENTO_LN.CodEMPColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsQuantProduzirNull() As Boolean
            Return Me.IsNull(Me.tableDOCUMENTO_LN.QuantProduzirColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetQuantProduzirNull()
            Me(Me.tableDOCUMENTO_LN.QuantProduzirColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsArestaMM_2Null() As Boolean
            Return Me.IsNull(Me.tableDOCUMENTO_LN.ArestaMM_2Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetArestaMM_2Null()
            Me(Me.tableDOCUMENTO_LN.ArestaMM_2Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsArestaMM_3Null() As Boolean
            Return Me.IsNull(Me.tableDOCUMENTO_LN.ArestaMM_3Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetArestaMM_3Null()
            Me(Me.tableDOCUMENTO_LN.ArestaMM_3Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsQuantProduzidoNull() As Boolean
            Return Me.IsNull(Me.tableDOCUMENTO_LN.QuantProduzidoColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetQuantProduzidoNull()
            Me(Me.tableDOCUMENTO_LN.QuantProduzidoColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsUMedidaNull() As Boolean
            Return Me.IsNull(Me.tableDOCUMENTO_LN.UMedidaColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetUMedidaNull()
            Me(Me.tableDOCUMENTO_LN.UMedidaColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsValor1Null() As Boolean
            Return Me.IsNull(Me.tableDOCUMENTO_LN.Valor1Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetValor1Null()
            Me(Me.tableDOCUMENTO_LN.Valor1Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsValor2Null() As Boolean
            Return Me.IsNull(Me.tableDOCUMENTO_LN.Valor2Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetValor2Null()
            Me(Me.tableDOCUMENTO_LN.Valor2Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsValor3Null() As Boolean
            Return Me.IsNull(Me.tableDOCUMENTO_LN.Valor3Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetValor3Null()
            Me(Me.tableDOCUMENTO_LN.Valor3Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsPrecoBaseNull() As Boolean
            Return Me.IsNull(Me.tableDOCUMENTO_LN.PrecoBaseColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetPrecoBaseNull()
            Me(Me.tableDOCUMENTO_LN.PrecoBaseColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsValorCXDPNull() As Boolean
            Return Me.IsNull(Me.tableDOCUMENTO_LN.ValorCXDPColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetValorCXDPNull()
            Me(Me.tableDOCUMENTO_LN.ValorCXDPColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsValorCXTPNull() As Boolean
            Return Me.IsNull(Me.tableDOCUMENTO_LN.ValorCXTPColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetValorCXTPNull()
            Me(Me.tableDOCUMENTO_LN.ValorCXTPColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsPrecoManualNull() As Boolean
            Return Me.IsNull(Me.tableDOCUMENTO_LN.PrecoManualColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetPrecoManualNull()
            Me(Me.tableDOCUMENTO_LN.PrecoManualColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsDescricaoNull() As Boolean
            Return Me.IsNull(Me.tableDOCUMENTO_LN.DescricaoColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetDescricaoNull()
            Me(Me.tableDOCUMENTO_LN.DescricaoColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsTaxa_IvaNull() As Boolean
            Return Me.IsNull(Me.tableDOCUMENTO_LN.Taxa_IvaColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetTaxa_IvaNull()
            Me(Me.tableDOCUMENTO_LN.Taxa_IvaColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsValor_IvaNull() As Boolean
            Return Me.IsNull(Me.tableDOCUMENTO_LN.Valor_IvaColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetValor_IvaNull()
            Me(Me.tableDOCUMENTO_LN.Valor_IvaColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function GetPERFIL_VD_DOCUMENTORows() As PERFIL_VD_DOCUMENTORow()
            If (Me.Table.ChildRelations("FK__PERFIL_VD__Codigo") Is Nothing) Then
                Return New PERFIL_VD_DOCUMENTORow(-1) {}
            Else
                Return CType(MyBase.GetChildRows(Me.Table.ChildRelations("FK__PERFIL_VD__Codigo")),PERFIL_VD_DOCUMENTORow())
            End If
        End Function
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Public Class DOCUMENTO_WORK_CBRow
        Inherits Global.System.Data.DataRow
        
        Private tableDOCUMENTO_WORK_CB As DOCUMENTO_WORK_CBDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableDOCUMENTO_WORK_CB = CType(Me.Table,DOCUMENTO_WORK_CBDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Codigo() As Integer
            Get
                Return CType(Me(Me.tableDOCUMENTO_WORK_CB.CodigoColumn),Integer)
            End Get
            Set
                Me(Me.tableDOCUMENTO_WORK_CB.CodigoColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property CodDocumento() As String
            Get
                Try 
                    Return CType(Me(Me.tableDOCUMENTO_WORK_CB.CodDocumentoColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'CodDocumento' in table 'DOCUMENTO_WORK_CB' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDOCUMENTO_WORK_CB.CodDocumentoColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsCodDocumentoNull() As Boolean
            Return Me.IsNull(Me.tableDOCUMENTO_WORK_CB.CodDocumentoColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetCodDocumentoNull()
            Me(Me.tableDOCUMENTO_WORK_CB.CodDocumentoColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function GetDOCUMENTO_LNRows() As DOCUMENTO_LNRow()
            If (Me.Table.ChildRelations("FK_DOCUMENTO_LN_DOCUMENTO_WORK_CB") Is Nothing) Then
                Return New DOCUMENTO_LNRow(-1) {}
            Else
                Return CType(MyBase.GetChildRows(Me.Table.ChildRelations("FK_DOCUMENTO_LN_DOCUMENTO_WORK_CB")),DOCUMENTO_LNRow())
            End If
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function GetDOCUMENTO_WORK_LNRows() As DOCUMENTO_WORK_LNRow()
            If (Me.Table.ChildRelations("FK_ORDEM_WOR_Codig_FT") Is Nothing) Then
                Return New DOCUMENTO_WORK_LNRow(-1) {}
            Else
                Return CType(MyBase.GetChildRows(Me.Table.ChildRelations("FK_ORDEM_WOR_Codig_FT")),DOCUMENTO_WORK_LNRow())
            End If
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function GetDOCUMENTO_WORK_LN_2Rows() As DOCUMENTO_WORK_LN_2Row()
            If (Me.Table.ChildRelations("FK_ORDEM_WOR_Codig_FT2") Is Nothing) Then
                Return New DOCUMENTO_WORK_LN_2Row(-1) {}
            Else
                Return CType(MyBase.GetChildRows(Me.Table.ChildRelations("FK_ORDEM_WOR_Codig_FT2")),DOCUMENTO_WORK_LN_2Row())
            End If
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function GetDOCUMENTO_WORK_LN_3Rows() As DOCUMENTO_WORK_LN_3Row()
            If (Me.Table.ChildRelations("FK_ORDEM_WOR_Codig_FT3") Is Nothing) Then
                Return New DOCUMENTO_WORK_LN_3Row(-1) {}
            Else
                Return CType(MyBase.GetChildRows(Me.Table.ChildRelations("FK_ORDEM_WOR_Codig_FT3")),DOCUMENTO_WORK_LN_3Row())
            End If
        End Function
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Public Class DOCUMENTO_WORK_LNRow
        Inherits Global.System.Data.DataRow
        
        Private tableDOCUMENTO_WORK_LN As DOCUMENTO_WORK_LNDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableDOCUMENTO_WORK_LN = CType(Me.Table,DOCUMENTO_WORK_LNDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property CodAuto() As Integer
            Get
                Return CType(Me(Me.tableDOCUMENTO_WORK_LN.CodAutoColumn),Integer)
            End Get
            Set
                Me(Me.tableDOCUMENTO_WORK_LN.CodAutoColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property CodigoCB() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableDOCUMENTO_WORK_LN.CodigoCBColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'CodigoCB' in table 'DOCUMENTO_WORK_LN' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDOCUMENTO_WORK_LN.CodigoCBColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Codwork() As String
            Get
                Try 
                    Return CType(Me(Me.tableDOCUMENTO_WORK_LN.CodworkColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Codwork' in table 'DOCUMENTO_WORK_LN' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDOCUMENTO_WORK_LN.CodworkColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Quantidade() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableDOCUMENTO_WORK_LN.QuantidadeColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Quantidade' in table 'DOCUMENTO_WORK_LN' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDOCUMENTO_WORK_LN.QuantidadeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Valor() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableDOCUMENTO_WORK_LN.ValorColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Valor' in table 'DOCUMENTO_WORK_LN' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDOCUMENTO_WORK_LN.ValorColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property CodLinhaDocumento() As Long
            Get
                Try 
                    Return CType(Me(Me.tableDOCUMENTO_WORK_LN.CodLinhaDocumentoColumn),Long)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'CodLinhaDocumento' in table 'DOCUMENTO_WORK_LN' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDOCUMENTO_WORK_LN.CodLinhaDocumentoColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Pronto() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableDOCUMENTO_WORK_LN.ProntoColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Pronto' in table 'DOCUMENTO_WORK_LN' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDOCUMENTO_WORK_LN.ProntoColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Executing() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableDOCUMENTO_WORK_LN.ExecutingColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Executing' in table 'DOCUMENTO_WORK_LN' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDOCUMENTO_WORK_LN.ExecutingColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property CodBarras() As String
            Get
                Try 
                    Return CType(Me(Me.tableDOCUMENTO_WORK_LN.CodBarrasColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'CodBarras' in table 'DOCUMENTO_WORK_LN' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDOCUMENTO_WORK_LN.CodBarrasColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property TRANSFORM_CBRow() As TRANSFORM_CBRow
            Get
                Return CType(Me.GetParentRow(Me.Table.ParentRelations("FK__DOCUMENTO_W__Codwo__7C6F7215")),TRANSFORM_CBRow)
            End Get
            Set
                Me.SetParentRow(value, Me.Table.ParentRelations("FK__DOCUMENTO_W__Codwo__7C6F7215"))
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property DOCUMENTO_WORK_CBRow() As DOCUMENTO_WORK_CBRow
            Get
                Return CType(Me.GetParentRow(Me.Table.ParentRelations("FK_ORDEM_WOR_Codig_FT")),DOCUMENTO_WORK_CBRow)
            End Get
            Set
                Me.SetParentRow(value, Me.Table.ParentRelations("FK_ORDEM_WOR_Codig_FT"))
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsCodigoCBNull() As Boolean
            Return Me.IsNull(Me.tableDOCUMENTO_WORK_LN.CodigoCBColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetCodigoCBNull()
            Me(Me.tableDOCUMENTO_WORK_LN.CodigoCBColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsCodworkNull() As Boolean
            Return Me.IsNull(Me.tableDOCUMENTO_WORK_LN.CodworkColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetCodworkNull()
            Me(Me.tableDOCUMENTO_WORK_LN.CodworkColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsQuantidadeNull() As Boolean
            Return Me.IsNull(Me.tableDOCUMENTO_WORK_LN.QuantidadeColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetQuantidadeNull()
            Me(Me.tableDOCUMENTO_WORK_LN.QuantidadeColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsValorNull() As Boolean
            Return Me.IsNull(Me.tableDOCUMENTO_WORK_LN.ValorColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetValorNull()
            Me(Me.tableDOCUMENTO_WORK_LN.ValorColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsCodLinhaDocumentoNull() As Boolean
            Return Me.IsNull(Me.tableDOCUMENTO_WORK_LN.CodLinhaDocumentoColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetCodLinhaDocumentoNull()
            Me(Me.tableDOCUMENTO_WORK_LN.CodLinhaDocumentoColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsProntoNull() As Boolean
            Return Me.IsNull(Me.tableDOCUMENTO_WORK_LN.ProntoColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetProntoNull()
            Me(Me.tableDOCUMENTO_WORK_LN.ProntoColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsExecutingNull() As Boolean
            Return Me.IsNull(Me.tableDOCUMENTO_WORK_LN.ExecutingColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetExecutingNull()
            Me(Me.tableDOCUMENTO_WORK_LN.ExecutingColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsCodBarrasNull() As Boolean
            Return Me.IsNull(Me.tableDOCUMENTO_WORK_LN.CodBarrasColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetCodBarrasNull()
            Me(Me.tableDOCUMENTO_WORK_LN.CodBarrasColumn) = Global.System.Convert.DBNull
        End Sub
        
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Partial Public Class DOCUMENTO_BRow
        Inherits Global.System.Data.DataRow
        
        Private tableDOCUMENTO_B As DOCUMENTO_BDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableDOCUMENTO_B = CType(Me.Table,DOCUMENTO_BDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Codigo_Auto() As Long
            Get
                Return CType(Me(Me.tableDOCUMENTO_B.Codigo_AutoColumn),Long)
            End Get
            Set
                Me(Me.tableDOCUMENTO_B.Codigo_AutoColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Codigo() As Long
            Get
                Try 
                    Return CType(Me(Me.tableDOCUMENTO_B.CodigoColumn),Long)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Codigo' in table 'DOCUMENTO_B' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDOCUMENTO_B.CodigoColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Descricao() As String
            Get
                Try 
                    Return CType(Me(Me.tableDOCUMENTO_B.DescricaoColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Descricao' in table 'DOCUMENTO_B' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDOCUMENTO_B.DescricaoColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Quantidade() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableDOCUMENTO_B.QuantidadeColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Quantidade' in table 'DOCUMENTO_B' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDOCUMENTO_B.QuantidadeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Largura() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableDOCUMENTO_B.LarguraColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Largura' in table 'DOCUMENTO_B' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDOCUMENTO_B.LarguraColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Altura() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableDOCUMENTO_B.AlturaColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Altura' in table 'DOCUMENTO_B' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDOCUMENTO_B.AlturaColumn) = value
            End Set
        End Property
        
    End Class
    
End Class
