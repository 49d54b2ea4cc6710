Partial Public Class BrirobexDataset
    Inherits Global.System.Data.DataSet
    
    '''<summary>
    '''Row event argument class
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Public Class TABELA_MOLDES_CBRowChangeEvent
        Inherits Global.System.EventArgs
        
        Private eventRow As TABELA_MOLDES_CBRow
        
        Private eventAction As Global.System.Data.DataRowAction
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub New(ByVal row As TABELA_MOLDES_CBRow, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Row() As TABELA_MOLDES_CBRow
            Get
                Return Me.eventRow
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Action() As Global.System.Data.DataRowAction
            Get
                Return Me.eventAction
            End Get
        End Property
    End Class
    
    '''<summary>
    '''Row event argument class
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Public Class TABELA_MOLDES_LNRowChangeEvent
        Inherits Global.System.EventArgs
        
        Private eventRow As TABELA_MOLDES_LNRow
        
        Private eventAction As Global.System.Data.DataRowAction
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub New(ByVal row As TABELA_MOLDES_LNRow, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Row() As TABELA_MOLDES_LNRow
            Get
                Return Me.eventRow
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Action() As Global.System.Data.DataRowAction
            Get
                Return Me.eventAction
            End Get
        End Property
    End Class
    
    '''<summary>
    '''Row event argument class
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Public Class SMSSRowChangeEvent
        Inherits Global.System.EventArgs
        
        Private eventRow As SMSSRow
        
        Private eventAction As Global.System.Data.DataRowAction
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub New(ByVal row As SMSSRow, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Row() As SMSSRow
            Get
                Return Me.eventRow
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Action() As Global.System.Data.DataRowAction
            Get
                Return Me.eventAction
            End Get
        End Property
    End Class
    
    '''<summary>
    '''Row event argument class
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Public Class FABRICANTES_MAQUINASRowChangeEvent
        Inherits Global.System.EventArgs
        
        Private eventRow As FABRICANTES_MAQUINASRow
        
        Private eventAction As Global.System.Data.DataRowAction
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub New(ByVal row As FABRICANTES_MAQUINASRow, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Row() As FABRICANTES_MAQUINASRow
            Get
                Return Me.eventRow
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Action() As Global.System.Data.DataRowAction
            Get
                Return Me.eventAction
            End Get
        End Property
    End Class
    
    '''<summary>
    '''Row event argument class
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Public Class MAQUINASRowChangeEvent
        Inherits Global.System.EventArgs
        
        Private eventRow As MAQUINASRow
        
        Private eventAction As Global.System.Data.DataRowAction
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub New(ByVal row As MAQUINASRow, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Row() As MAQUINASRow
            Get
                Return Me.eventRow
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Action() As Global.System.Data.DataRowAction
            Get
                Return Me.eventAction
            End Get
        End Property
    End Class
    
    '''<summary>
    '''Row event argument class
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Public Class LINHA_MAQUINASRowChangeEvent
        Inherits Global.System.EventArgs
        
        Private eventRow As LINHA_MAQUINASRow
        
        Private eventAction As Global.System.Data.DataRowAction
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub New(ByVal row As LINHA_MAQUINASRow, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Row() As LINHA_MAQUINASRow
            Get
                Return Me.eventRow
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Action() As Global.System.Data.DataRowAction
            Get
                Return Me.eventAction
            End Get
        End Property
    End Class
    
    '''<summary>
    '''Row event argument class
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Public Class View_MaquinasRowChangeEvent
        Inherits Global.System.EventArgs
        
        Private eventRow As View_MaquinasRow
        
        Private eventAction As Global.System.Data.DataRowAction
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub New(ByVal row As View_MaquinasRow, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Row() As View_MaquinasRow
            Get
                Return Me.eventRow
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Action() As Global.System.Data.DataRowAction
            Get
                Return Me.eventAction
            End Get
        End Property
    End Class
    
    '''<summary>
    '''Row event argument class
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Public Class OptimizacoesRowChangeEvent
        Inherits Global.System.EventArgs
        
        Private eventRow As OptimizacoesRow
        
        Private eventAction As Global.System.Data.DataRowAction
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub New(ByVal row As OptimizacoesRow, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Row() As OptimizacoesRow
            Get
                Return Me.eventRow
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Action() As Global.System.Data.DataRowAction
            Get
                Return Me.eventAction
            End Get
        End Property
    End Class
    
    '''<summary>
    '''Row event argument class
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Public Class SheetInfoRowChangeEvent
        Inherits Global.System.EventArgs
        
        Private eventRow As SheetInfoRow
        
        Private eventAction As Global.System.Data.DataRowAction
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub New(ByVal row As SheetInfoRow, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Row() As SheetInfoRow
            Get
                Return Me.eventRow
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Action() As Global.System.Data.DataRowAction
            Get
                Return Me.eventAction
            End Get
        End Property
    End Class
    
    '''<summary>
    '''Row event argument class
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Public Class PieceRowChangeEvent
        Inherits Global.System.EventArgs
        
        Private eventRow As PieceRow
        
        Private eventAction As Global.System.Data.DataRowAction
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub New(ByVal row As PieceRow, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Row() As PieceRow
            Get
                Return Me.eventRow
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Action() As Global.System.Data.DataRowAction
            Get
                Return Me.eventAction
            End Get
        End Property
    End Class
    
    '''<summary>
    '''Row event argument class
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Public Class WasteRowChangeEvent
        Inherits Global.System.EventArgs
        
        Private eventRow As WasteRow
        
        Private eventAction As Global.System.Data.DataRowAction
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub New(ByVal row As WasteRow, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Row() As WasteRow
            Get
                Return Me.eventRow
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Action() As Global.System.Data.DataRowAction
            Get
                Return Me.eventAction
            End Get
        End Property
    End Class
    
    '''<summary>
    '''Row event argument class
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Public Class CutRowChangeEvent
        Inherits Global.System.EventArgs
        
        Private eventRow As CutRow
        
        Private eventAction As Global.System.Data.DataRowAction
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub New(ByVal row As CutRow, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Row() As CutRow
            Get
                Return Me.eventRow
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Action() As Global.System.Data.DataRowAction
            Get
                Return Me.eventAction
            End Get
        End Property
    End Class
    
    Public Delegate Sub ABRVDOCSRowChangeEventHandler(ByVal sender As Object, ByVal e As ABRVDOCSRowChangeEvent)
    
    Public Delegate Sub AGDIMENSIONAISRowChangeEventHandler(ByVal sender As Object, ByVal e As AGDIMENSIONAISRowChangeEvent)
    
    Public Delegate Sub AGFORMASRowChangeEventHandler(ByVal sender As Object, ByVal e As AGFORMASRowChangeEvent)
    
    Public Delegate Sub ARMAZENSRowChangeEventHandler(ByVal sender As Object, ByVal e As ARMAZENSRowChangeEvent)
    
    Public Delegate Sub A_Produzir_ClienteRowChangeEventHandler(ByVal sender As Object, ByVal e As A_Produzir_ClienteRowChangeEvent)
    
    Public Delegate Sub A_Produzir_Cliente_MANRowChangeEventHandler(ByVal sender As Object, ByVal e As A_Produzir_Cliente_MANRowChangeEvent)
    
    Public Delegate Sub CAPACIDADES_PRODRowChangeEventHandler(ByVal sender As Object, ByVal e As CAPACIDADES_PRODRowChangeEvent)
    
    Public Delegate Sub CATEGORIASRowChangeEventHandler(ByVal sender As Object, ByVal e As CATEGORIASRowChangeEvent)
    
    Public Delegate Sub CAVALETESRowChangeEventHandler(ByVal sender As Object, ByVal e As CAVALETESRowChangeEvent)
    
    Public Delegate Sub CLIENTESRowChangeEventHandler(ByVal sender As Object, ByVal e As CLIENTESRowChangeEvent)
    
    Public Delegate Sub COND_PAGAMENTORowChangeEventHandler(ByVal sender As Object, ByVal e As COND_PAGAMENTORowChangeEvent)
    
    Public Delegate Sub CONFIGURACOESRowChangeEventHandler(ByVal sender As Object, ByVal e As CONFIGURACOESRowChangeEvent)
    
    Public Delegate Sub CORESRowChangeEventHandler(ByVal sender As Object, ByVal e As CORESRowChangeEvent)
    
    Public Delegate Sub CutRowChangeEventHandler(ByVal sender As Object, ByVal e As CutRowChangeEvent)
    
    Public Delegate Sub DELETEPASSRowChangeEventHandler(ByVal sender As Object, ByVal e As DELETEPASSRowChangeEvent)
    
    Public Delegate Sub DEPARTAMENTOSRowChangeEventHandler(ByVal sender As Object, ByVal e As DEPARTAMENTOSRowChangeEvent)
    
    Public Delegate Sub DOCUMENTO_BRowChangeEventHandler(ByVal sender As Object, ByVal e As DOCUMENTO_BRowChangeEvent)
    
    Public Delegate Sub DOCUMENTO_CBRowChangeEventHandler(ByVal sender As Object, ByVal e As DOCUMENTO_CBRowChangeEvent)
    
    Public Delegate Sub DOCUMENTO_LNRowChangeEventHandler(ByVal sender As Object, ByVal e As DOCUMENTO_LNRowChangeEvent)
    
    Public Delegate Sub DOCUMENTO_WORK_CBRowChangeEventHandler(ByVal sender As Object, ByVal e As DOCUMENTO_WORK_CBRowChangeEvent)
    
    Public Delegate Sub DOCUMENTO_WORK_LNRowChangeEventHandler(ByVal sender As Object, ByVal e As DOCUMENTO_WORK_LNRowChangeEvent)
    
    Public Delegate Sub DOCUMENTO_WORK_LN_2RowChangeEventHandler(ByVal sender As Object, ByVal e As DOCUMENTO_WORK_LN_2RowChangeEvent)
    
    Public Delegate Sub DOCUMENTO_WORK_LN_3RowChangeEventHandler(ByVal sender As Object, ByVal e As DOCUMENTO_WORK_LN_3RowChangeEvent)
    
    Public Delegate Sub FABRICANTES_MAQUINASRowChangeEventHandler(ByVal sender As Object, ByVal e As FABRICANTES_MAQUINASRowChangeEvent)
    
    Public Delegate Sub FORNECEDORESRowChangeEventHandler(ByVal sender As Object, ByVal e As FORNECEDORESRowChangeEvent)
    
    Public Delegate Sub FUNCIONARIOSRowChangeEventHandler(ByVal sender As Object, ByVal e As FUNCIONARIOSRowChangeEvent)
    
    Public Delegate Sub GRUPOS_CLIENTESRowChangeEventHandler(ByVal sender As Object, ByVal e As GRUPOS_CLIENTESRowChangeEvent)
    
    Public Delegate Sub LINHA_MAQUINASRowChangeEventHandler(ByVal sender As Object, ByVal e As LINHA_MAQUINASRowChangeEvent)
    
    Public Delegate Sub LOTES_CBRowChangeEventHandler(ByVal sender As Object, ByVal e As LOTES_CBRowChangeEvent)
    
    Public Delegate Sub LOTES_LNRowChangeEventHandler(ByVal sender As Object, ByVal e As LOTES_LNRowChangeEvent)
    
    Public Delegate Sub MAQUINASRowChangeEventHandler(ByVal sender As Object, ByVal e As MAQUINASRowChangeEvent)
    
    Public Delegate Sub MODO_CALCULORowChangeEventHandler(ByVal sender As Object, ByVal e As MODO_CALCULORowChangeEvent)
    
    Public Delegate Sub MOLDES_CBRowChangeEventHandler(ByVal sender As Object, ByVal e As MOLDES_CBRowChangeEvent)
    
    Public Delegate Sub MOLDES_LNRowChangeEventHandler(ByVal sender As Object, ByVal e As MOLDES_LNRowChangeEvent)
    
    Public Delegate Sub OBRASRowChangeEventHandler(ByVal sender As Object, ByVal e As OBRASRowChangeEvent)
    
    Public Delegate Sub ON_USERSRowChangeEventHandler(ByVal sender As Object, ByVal e As ON_USERSRowChangeEvent)
    
    Public Delegate Sub ORDEM_PROD_MAN_CBRowChangeEventHandler(ByVal sender As Object, ByVal e As ORDEM_PROD_MAN_CBRowChangeEvent)
    
    Public Delegate Sub ORDEM_PROD_MAN_LNRowChangeEventHandler(ByVal sender As Object, ByVal e As ORDEM_PROD_MAN_LNRowChangeEvent)
    
    Public Delegate Sub ORDEM_WORK_MAN_CBRowChangeEventHandler(ByVal sender As Object, ByVal e As ORDEM_WORK_MAN_CBRowChangeEvent)
    
    Public Delegate Sub ORDEM_WORK_MAN_LNRowChangeEventHandler(ByVal sender As Object, ByVal e As ORDEM_WORK_MAN_LNRowChangeEvent)
    
    Public Delegate Sub OptimizacoesRowChangeEventHandler(ByVal sender As Object, ByVal e As OptimizacoesRowChangeEvent)
    
    Public Delegate Sub PAISESRowChangeEventHandler(ByVal sender As Object, ByVal e As PAISESRowChangeEvent)
    
    Public Delegate Sub PERFIL_VD_DOCUMENTORowChangeEventHandler(ByVal sender As Object, ByVal e As PERFIL_VD_DOCUMENTORowChangeEvent)
    
    Public Delegate Sub PRODUTOSRowChangeEventHandler(ByVal sender As Object, ByVal e As PRODUTOSRowChangeEvent)
    
    Public Delegate Sub PRODUTOS_CLIENTESRowChangeEventHandler(ByVal sender As Object, ByVal e As PRODUTOS_CLIENTESRowChangeEvent)
    
    Public Delegate Sub PRODUTOS_FORNECEDORESRowChangeEventHandler(ByVal sender As Object, ByVal e As PRODUTOS_FORNECEDORESRowChangeEvent)
    
    Public Delegate Sub PieceRowChangeEventHandler(ByVal sender As Object, ByVal e As PieceRowChangeEvent)
    
    Public Delegate Sub Produto_ProduzidoRowChangeEventHandler(ByVal sender As Object, ByVal e As Produto_ProduzidoRowChangeEvent)
    
    Public Delegate Sub Produto_Produzido_MANRowChangeEventHandler(ByVal sender As Object, ByVal e As Produto_Produzido_MANRowChangeEvent)
    
    Public Delegate Sub Produto_a_Produzir_MANRowChangeEventHandler(ByVal sender As Object, ByVal e As Produto_a_Produzir_MANRowChangeEvent)
    
    Public Delegate Sub Produto_a_produzirRowChangeEventHandler(ByVal sender As Object, ByVal e As Produto_a_produzirRowChangeEvent)
    
    Public Delegate Sub Produzido_ClienteRowChangeEventHandler(ByVal sender As Object, ByVal e As Produzido_ClienteRowChangeEvent)
    
    Public Delegate Sub Produzido_Cliente_MANRowChangeEventHandler(ByVal sender As Object, ByVal e As Produzido_Cliente_MANRowChangeEvent)
    
    Public Delegate Sub RECIBOS_CBRowChangeEventHandler(ByVal sender As Object, ByVal e As RECIBOS_CBRowChangeEvent)
    
    Public Delegate Sub RECIBOS_FOR_CBRowChangeEventHandler(ByVal sender As Object, ByVal e As RECIBOS_FOR_CBRowChangeEvent)
    
    Public Delegate Sub RECIBOS_FOR_LNRowChangeEventHandler(ByVal sender As Object, ByVal e As RECIBOS_FOR_LNRowChangeEvent)
    
    Public Delegate Sub RECIBOS_LNRowChangeEventHandler(ByVal sender As Object, ByVal e As RECIBOS_LNRowChangeEvent)
    
    Public Delegate Sub SMSSRowChangeEventHandler(ByVal sender As Object, ByVal e As SMSSRowChangeEvent)
    
    Public Delegate Sub SheetInfoRowChangeEventHandler(ByVal sender As Object, ByVal e As SheetInfoRowChangeEvent)
    
    Public Delegate Sub TABELA_MOLDES_CBRowChangeEventHandler(ByVal sender As Object, ByVal e As TABELA_MOLDES_CBRowChangeEvent)
    
    Public Delegate Sub TABELA_MOLDES_LNRowChangeEventHandler(ByVal sender As Object, ByVal e As TABELA_MOLDES_LNRowChangeEvent)
    
    Public Delegate Sub TIPOS_CLIENTERowChangeEventHandler(ByVal sender As Object, ByVal e As TIPOS_CLIENTERowChangeEvent)
    
    Public Delegate Sub TIPOS_DESCONTOSRowChangeEventHandler(ByVal sender As Object, ByVal e As TIPOS_DESCONTOSRowChangeEvent)
    
    Public Delegate Sub TIPOS_DOCUMENTOSRowChangeEventHandler(ByVal sender As Object, ByVal e As TIPOS_DOCUMENTOSRowChangeEvent)
    
    Public Delegate Sub TIPOS_IVARowChangeEventHandler(ByVal sender As Object, ByVal e As TIPOS_IVARowChangeEvent)
    
    Public Delegate Sub TIPOS_TRANSFORMRowChangeEventHandler(ByVal sender As Object, ByVal e As TIPOS_TRANSFORMRowChangeEvent)
    
    Public Delegate Sub TIPO_MOEDARowChangeEventHandler(ByVal sender As Object, ByVal e As TIPO_MOEDARowChangeEvent)
    
    Public Delegate Sub TIPO_RAPPELRowChangeEventHandler(ByVal sender As Object, ByVal e As TIPO_RAPPELRowChangeEvent)
    
    Public Delegate Sub TRANSFORM_CBRowChangeEventHandler(ByVal sender As Object, ByVal e As TRANSFORM_CBRowChangeEvent)
    
    Public Delegate Sub TRANSFORM_LNRowChangeEventHandler(ByVal sender As Object, ByVal e As TRANSFORM_LNRowChangeEvent)
    
    Public Delegate Sub UMEDIDARowChangeEventHandler(ByVal sender As Object, ByVal e As UMEDIDARowChangeEvent)
    
    Public Delegate Sub VIATURASRowChangeEventHandler(ByVal sender As Object, ByVal e As VIATURASRowChangeEvent)
    
    Public Delegate Sub View_MaquinasRowChangeEventHandler(ByVal sender As Object, ByVal e As View_MaquinasRowChangeEvent)
    
    Public Delegate Sub WasteRowChangeEventHandler(ByVal sender As Object, ByVal e As WasteRowChangeEvent)
    
    Public Delegate Sub ZONASRowChangeEventHandler(ByVal sender As Object, ByVal e As ZONASRowChangeEvent)
End Class
