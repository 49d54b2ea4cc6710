Partial Public Class BrirobexDataset
    Inherits Global.System.Data.DataSet
    
    <Global.System.Serializable(),  _
     Global.System.CodeDom.Compiler.GeneratedCode("System.Data.Design.TypedDataSetGenerator", "2.0.0.0"),  _
     Global.System.Xml.Serialization.XmlSchemaProvider("GetTypedTableSchema")>  _
    Partial Public Class DOCUMENTO_LNDataTable
        Inherits Global.System.Data.TypedTableBase(Of DOCUMENTO_LNRow)
        
        Private columnCodigo_Auto As Global.System.Data.DataColumn
        
        Private columnCodigo As Global.System.Data.DataColumn
        
        Private columnCod_Prod As Global.System.Data.DataColumn
        
        Private columnQuantidade As Global.System.Data.DataColumn
        
        Private columnLargura As Global.System.Data.DataColumn
        
        Private columnAltura As Global.System.Data.DataColumn
        
        Private columnCBarras As Global.System.Data.DataColumn
        
        Private columnArea As Global.System.Data.DataColumn
        
        Private columnPeso_Unit As Global.System.Data.DataColumn
        
        Private columnPeso_TL As Global.System.Data.DataColumn
        
        Private columnCodWork As Global.System.Data.DataColumn
        
        Private columnNotas As Global.System.Data.DataColumn
        
        Private columnTpProd As Global.System.Data.DataColumn
        
        Private columnCaixaDp As Global.System.Data.DataColumn
        
        Private columnCod_Prod_Dp As Global.System.Data.DataColumn
        
        Private columnCaixaTrp As Global.System.Data.DataColumn
        
        Private columnCod_Prod_Trp As Global.System.Data.DataColumn
        
        Private columnArestaMM As Global.System.Data.DataColumn
        
        Private columnArea_Unit As Global.System.Data.DataColumn
        
        Private columnPreco_M2 As Global.System.Data.DataColumn
        
        Private columnPreco_Unit As Global.System.Data.DataColumn
        
        Private columnDescontos As Global.System.Data.DataColumn
        
        Private columnPreco_Total As Global.System.Data.DataColumn
        
        Private columnDesconto_1 As Global.System.Data.DataColumn
        
        Private columnDesconto_2 As Global.System.Data.DataColumn
        
        Private columnDesconto_3 As Global.System.Data.DataColumn
        
        Private columnNArestasLarg As Global.System.Data.DataColumn
        
        Private columnNArestasAlt As Global.System.Data.DataColumn
        
        Private columnInstalacao As Global.System.Data.DataColumn
        
        Private columnNPerfilAlt As Global.System.Data.DataColumn
        
        Private columnNPerfilLarg As Global.System.Data.DataColumn
        
        Private columnPronto As Global.System.Data.DataColumn
        
        Private columnExecuting As Global.System.Data.DataColumn
        
        Private columnForma As Global.System.Data.DataColumn
        
        Private columnOptimizado As Global.System.Data.DataColumn
        
        Private columnLinha As Global.System.Data.DataColumn
        
        Private columnOptimizado2 As Global.System.Data.DataColumn
        
        Private columnOptimizado3 As Global.System.Data.DataColumn
        
        Private columnAreaOptz As Global.System.Data.DataColumn
        
        Private columnExport_GRM As Global.System.Data.DataColumn
        
        Private columnExport_GT As Global.System.Data.DataColumn
        
        Private columnExport_GTO As Global.System.Data.DataColumn
        
        Private columnExport_OP As Global.System.Data.DataColumn
        
        Private columnExport_OPNC As Global.System.Data.DataColumn
        
        Private columnExport_OPM As Global.System.Data.DataColumn
        
        Private columnExport_FT As Global.System.Data.DataColumn
        
        Private columnExport_ORC As Global.System.Data.DataColumn
        
        Private columnExport_OPMT As Global.System.Data.DataColumn
        
        Private columnExport_NTD As Global.System.Data.DataColumn
        
        Private columnExport_NTC As Global.System.Data.DataColumn
        
        Private columnExport_VND As Global.System.Data.DataColumn
        
        Private columnCodGRM As Global.System.Data.DataColumn
        
        Private columnCodGT As Global.System.Data.DataColumn
        
        Private columnCodGTO As Global.System.Data.DataColumn
        
        Private columnCodOP As Global.System.Data.DataColumn
        
        Private columnCodOPNC As Global.System.Data.DataColumn
        
        Private columnCodOPM As Global.System.Data.DataColumn
        
        Private columnCodFT As Global.System.Data.DataColumn
        
        Private columnCodORC As Global.System.Data.DataColumn
        
        Private columnCodOPMT As Global.System.Data.DataColumn
        
        Private columnCodNTD As Global.System.Data.DataColumn
        
        Private columnCodNTC As Global.System.Data.DataColumn
        
        Private columnCodVND As Global.System.Data.DataColumn
        
        Private columnPrioritario As Global.System.Data.DataColumn
        
        Private columnExport_DEV As Global.System.Data.DataColumn
        
        Private columnExport_ENC As Global.System.Data.DataColumn
        
        Private columnExport_EMP As Global.System.Data.DataColumn
        
        Private columnCodDEV As Global.System.Data.DataColumn
        
        Private columnCodENC As Global.System.Data.DataColumn
        
        Private columnCodEMP As Global.System.Data.DataColumn
        
        Private columnQuantProduzir As Global.System.Data.DataColumn
        
        Private columnArestaMM_2 As Global.System.Data.DataColumn
        
        Private columnArestaMM_3 As Global.System.Data.DataColumn
        
        Private columnQuantProduzido As Global.System.Data.DataColumn
        
        Private columnUMedida As Global.System.Data.DataColumn
        
        Private columnValor1 As Global.System.Data.DataColumn
        
        Private columnValor2 As Global.System.Data.DataColumn
        
        Private columnValor3 As Global.System.Data.DataColumn
        
        Private columnPrecoBase As Global.System.Data.DataColumn
        
        Private columnValorCXDP As Global.System.Data.DataColumn
        
        Private columnValorCXTP As Global.System.Data.DataColumn
        
        Private columnPrecoManual As Global.System.Data.DataColumn
        
        Private columnDescricao As Global.System.Data.DataColumn
        
        Private columnTaxa_Iva As Global.System.Data.DataColumn
        
        Private columnValor_Iva As Global.System.Data.DataColumn
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub New()
            MyBase.New
            Me.TableName = "DOCUMENTO_LN"
            Me.BeginInit
            Me.InitClass
            Me.EndInit
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub New(ByVal table As Global.System.Data.DataTable)
            MyBase.New
            Me.TableName = table.TableName
            If (table.CaseSensitive <> table.DataSet.CaseSensitive) Then
                Me.CaseSensitive = table.CaseSensitive
            End If
            If (table.Locale.ToString <> table.DataSet.Locale.ToString) Then
                Me.Locale = table.Locale
            End If
            If (table.Namespace <> table.DataSet.Namespace) Then
                Me.Namespace = table.Namespace
            End If
            Me.Prefix = table.Prefix
            Me.MinimumCapacity = table.MinimumCapacity
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Sub New(ByVal info As Global.System.Runtime.Serialization.SerializationInfo, ByVal context As Global.System.Runtime.Serialization.StreamingContext)
            MyBase.New(info, context)
            Me.InitVars
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Codigo_AutoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCodigo_Auto
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property CodigoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCodigo
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Cod_ProdColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCod_Prod
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property QuantidadeColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnQuantidade
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property LarguraColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnLargura
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property AlturaColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnAltura
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property CBarrasColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCBarras
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property AreaColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnArea
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Peso_UnitColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnPeso_Unit
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Peso_TLColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnPeso_TL
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property CodWorkColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCodWork
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property NotasColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnNotas
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property TpProdColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnTpProd
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property CaixaDpColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCaixaDp
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Cod_Prod_DpColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCod_Prod_Dp
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property CaixaTrpColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCaixaTrp
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Cod_Prod_TrpColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCod_Prod_Trp
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property ArestaMMColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnArestaMM
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Area_UnitColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnArea_Unit
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Preco_M2Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnPreco_M2
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Preco_UnitColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnPreco_Unit
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property DescontosColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnDescontos
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Preco_TotalColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnPreco_Total
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Desconto_1Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnDesconto_1
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Desconto_2Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnDesconto_2
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Desconto_3Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnDesconto_3
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property NArestasLargColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnNArestasLarg
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property NArestasAltColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnNArestasAlt
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property InstalacaoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnInstalacao
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property NPerfilAltColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnNPerfilAlt
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property NPerfilLargColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnNPerfilLarg
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property ProntoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnPronto
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property ExecutingColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnExecuting
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property FormaColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnForma
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property OptimizadoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnOptimizado
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property LinhaColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnLinha
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Optimizado2Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnOptimizado2
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Optimizado3Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnOptimizado3
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property AreaOptzColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnAreaOptz
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Export_GRMColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnExport_GRM
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Export_GTColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnExport_GT
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Export_GTOColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnExport_GTO
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Export_OPColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnExport_OP
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Export_OPNCColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnExport_OPNC
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Export_OPMColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnExport_OPM
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Export_FTColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnExport_FT
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Export_ORCColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnExport_ORC
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Export_OPMTColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnExport_OPMT
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Export_NTDColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnExport_NTD
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Export_NTCColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnExport_NTC
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Export_VNDColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnExport_VND
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property CodGRMColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCodGRM
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property CodGTColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCodGT
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property CodGTOColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCodGTO
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property CodOPColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCodOP
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property CodOPNCColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCodOPNC
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property CodOPMColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCodOPM
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property CodFTColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCodFT
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property CodORCColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCodORC
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property CodOPMTColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCodOPMT
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property CodNTDColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCodNTD
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property CodNTCColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCodNTC
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property CodVNDColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCodVND
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property PrioritarioColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnPrioritario
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Export_DEVColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnExport_DEV
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Export_ENCColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnExport_ENC
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Export_EMPColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnExport_EMP
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property CodDEVColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCodDEV
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property CodENCColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCodENC
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property CodEMPColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCodEMP
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property QuantProduzirColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnQuantProduzir
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property ArestaMM_2Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnArestaMM_2
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property ArestaMM_3Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnArestaMM_3
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property QuantProduzidoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnQuantProduzido
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property UMedidaColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnUMedida
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Valor1Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnValor1
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Valor2Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnValor2
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Valor3Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnValor3
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property PrecoBaseColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnPrecoBase
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property ValorCXDPColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnValorCXDP
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property ValorCXTPColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnValorCXTP
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property PrecoManualColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnPrecoManual
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property DescricaoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnDescricao
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Taxa_IvaColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnTaxa_Iva
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Valor_IvaColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnValor_Iva
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.ComponentModel.Browsable(False)>  _
        Public ReadOnly Property Count() As Integer
            Get
                Return Me.Rows.Count
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Default ReadOnly Property Item(ByVal index As Integer) As DOCUMENTO_LNRow
            Get
                Return CType(Me.Rows(index),DOCUMENTO_LNRow)
            End Get
        End Property
        
        Public Event DOCUMENTO_LNRowChanging As DOCUMENTO_LNRowChangeEventHandler
        
        Public Event DOCUMENTO_LNRowChanged As DOCUMENTO_LNRowChangeEventHandler
        
        Public Event DOCUMENTO_LNRowDeleting As DOCUMENTO_LNRowChangeEventHandler
        
        Public Event DOCUMENTO_LNRowDeleted As DOCUMENTO_LNRowChangeEventHandler
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overloads Sub AddDOCUMENTO_LNRow(ByVal row As DOCUMENTO_LNRow)
            Me.Rows.Add(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overloads Function AddDOCUMENTO_LNRow(ByVal parentDOCUMENTO_CBRowByFK__DOCUMENTO_LN_DOCUMENTO_CB As DOCUMENTO_CBRow, ByVal Cod_Prod As String, ByVal Quantidade As Decimal, ByVal Largura As Integer, ByVal Altura As Integer, ByVal CBarras As String, ByVal Area As Decimal, ByVal Peso_Unit As Decimal, ByVal Peso_TL As Decimal, ByVal parentDOCUMENTO_WORK_CBRowByFK_DOCUMENTO_LN_DOCUMENTO_WORK_CB As DOCUMENTO_WORK_CBRow, ByVal Notas As String, ByVal TpProd As String, ByVal CaixaDp As String, ByVal Cod_Prod_Dp As String, ByVal CaixaTrp As String, ByVal Cod_Prod_Trp As String, ByVal ArestaMM As Integer, ByVal Area_Unit As Decimal, ByVal Preco_M2 As Decimal, ByVal Preco_Unit As Decimal, ByVal Descontos As Decimal, ByVal Preco_Total As Decimal, ByVal Desconto_1 As Decimal, ByVal Desconto_2 As Decimal, ByVal Desconto_3 As Decimal, ByVal NArestasLarg As Integer, ByVal NArestasAlt As Integer, ByVal Instalacao As String, ByVal NPerfilAlt As Integer, ByVal NPerfilLarg As Integer, ByVal Pronto As Boolean, ByVal Executing As Boolean, ByVal Forma As String, ByVal Optimizado As Boolean, ByVal Linha As Integer, ByVal Optimizado2 As Boolean, ByVal Optimizado3 As Boolean, ByVal AreaOptz As Decimal, ByVal Export_GRM As Boolean, ByVal Export_GT As Boolean, ByVal Export_GTO As Boolean, ByVal Export_OP As Boolean, ByVal Export_OPNC As Boolean, ByVal Export_OPM As Boolean, ByVal Export_FT As Boolean, ByVal Export_ORC As Boolean, ByVal Export_OPMT As Boolean, ByVal Export_NTD As Boolean, ByVal Export_NTC As Boolean, ByVal Export_VND As Boolean, ByVal CodGRM As String, ByVal CodGT As String, ByVal CodGTO As String, ByVal CodOP As String, ByVal CodOPNC As String, ByVal CodOPM As String, ByVal CodFT As String, ByVal CodORC As String, ByVal CodOPMT As String, ByVal CodNTD As String, ByVal CodNTC As String, ByVal CodVND As String, ByVal Prioritario As Boolean, ByVal Export_DEV As Boolean, ByVal Export_ENC As Boolean, ByVal Export_EMP As Boolean, ByVal CodDEV As String, ByVal CodENC As String, ByVal CodEMP As String, ByVal QuantProduzir As Integer, ByVal ArestaMM_2 As Integer, ByVal ArestaMM_3 As Integer, ByVal QuantProduzido As Integer, ByVal UMedida As String, ByVal Valor1 As Decimal, ByVal Valor2 As Decimal, ByVal Valor3 As Decimal, ByVal PrecoBase As Decimal, ByVal ValorCXDP As Decimal, ByVal ValorCXTP As Decimal, ByVal PrecoManual As Boolean, ByVal Descricao As String, ByVal Taxa_Iva As Decimal, ByVal Valor_Iva As Decimal) As DOCUMENTO_LNRow
            Dim rowDOCUMENTO_LNRow As DOCUMENTO_LNRow = CType(Me.NewRow,DOCUMENTO_LNRow)
            Dim columnValuesArray() As Object = New Object() {Nothing, Nothing, Cod_Prod, Quantidade, Largura, Altura, CBarras, Area, Peso_Unit, Peso_TL, Nothing, Notas, TpProd, CaixaDp, Cod_Prod_Dp, CaixaTrp, Cod_Prod_Trp, ArestaMM, Area_Unit, Preco_M2, Preco_Unit, Descontos, Preco_Total, Desconto_1, Desconto_2, Desconto_3, NArestasLarg, NArestasAlt, Instalacao, NPerfilAlt, NPerfilLarg, Pronto, Executing, Forma, Optimizado, Linha, Optimizado2, Optimizado3, AreaOptz, Export_GRM, Export_GT, Export_GTO, Export_OP, Export_OPNC, Export_OPM, Export_FT, Export_ORC, Export_OPMT, Export_NTD, Export_NTC, Export_VND, CodGRM, CodGT, CodGTO, CodOP, CodOPNC, CodOPM, CodFT, CodORC, CodOPMT, CodNTD, CodNTC, CodVND, Prioritario, Export_DEV, Export_ENC, Export_EMP, CodDEV, CodENC, CodEMP, QuantProduzir, ArestaMM_2, ArestaMM_3, QuantProduzido, UMedida, Valor1, Valor2, Valor3, PrecoBase, ValorCXDP, ValorCXTP, PrecoManual, Descricao, Taxa_Iva, Valor_Iva}
            If (Not (parentDOCUMENTO_CBRowByFK__DOCUMENTO_LN_DOCUMENTO_CB) Is Nothing) Then
                columnValuesArray(1) = parentDOCUMENTO_CBRowByFK__DOCUMENTO_LN_DOCUMENTO_CB(0)
            End If
            If (Not (parentDOCUMENTO_WORK_CBRowByFK_DOCUMENTO_LN_DOCUMENTO_WORK_CB) Is Nothing) Then
                columnValuesArray(10) = parentDOCUMENTO_WORK_CBRowByFK_DOCUMENTO_LN_DOCUMENTO_WORK_CB(0)
            End If
            rowDOCUMENTO_LNRow.ItemArray = columnValuesArray
            Me.Rows.Add(rowDOCUMENTO_LNRow)
            Return rowDOCUMENTO_LNRow
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function FindByCodigo_Auto(ByVal Codigo_Auto As Long) As DOCUMENTO_LNRow
            Return CType(Me.Rows.Find(New Object() {Codigo_Auto}),DOCUMENTO_LNRow)
        End Function
        
    End Class
    
End Class
