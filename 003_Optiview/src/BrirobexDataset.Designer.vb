'''<summary>
'''Represents a strongly typed in-memory cache of data.
'''</summary>
<Global.System.Serializable(),  _
 Global.System.ComponentModel.DesignerCategoryAttribute("code"),  _
 Global.System.ComponentModel.ToolboxItem(true),  _
 Global.System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedDataSetSchema"),  _
 Global.System.Xml.Serialization.XmlRootAttribute("BrirobexDataset"),  _
 Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.DataSet"),  _
 Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
Partial Public Class BrirobexDataset
    Inherits Global.System.Data.DataSet
    
    Private tableCLIENTES As CLIENTESDataTable
    
    Private tableFORNECEDORES As FORNECEDORESDataTable
    
    Private tableGRUPOS_CLIENTES As GRUPOS_CLIENTESDataTable
    
    Private tableTIPO_MOEDA As TIPO_MOEDADataTable
    
    Private tableTIPO_RAPPEL As TIPO_RAPPELDataTable
    
    Private tableTIPOS_CLIENTE As TIPOS_CLIENTEDataTable
    
    Private tableTIPOS_DESCONTOS As TIPOS_DESCONTOSDataTable
    
    Private tableTIPOS_IVA As TIPOS_IVADataTable
    
    Private tableVIATURAS As VIATURASDataTable
    
    Private tableZONAS As ZONASDataTable
    
    Private tablePAISES As PAISESDataTable
    
    Private tableDEPARTAMENTOS As DEPARTAMENTOSDataTable
    
    Private tableFUNCIONARIOS As FUNCIONARIOSDataTable
    
    Private tableCOND_PAGAMENTO As COND_PAGAMENTODataTable
    
    Private tableON_USERS As ON_USERSDataTable
    
    Private tableARMAZENS As ARMAZENSDataTable
    
    Private tableCAVALETES As CAVALETESDataTable
    
    Private tableCORES As CORESDataTable
    
    Private tableUMEDIDA As UMEDIDADataTable
    
    Private tablePRODUTOS As PRODUTOSDataTable
    
    Private tableMODO_CALCULO As MODO_CALCULODataTable
    
    Private tableAGDIMENSIONAIS As AGDIMENSIONAISDataTable
    
    Private tableAGFORMAS As AGFORMASDataTable
    
    Private tableTRANSFORM_CB As TRANSFORM_CBDataTable
    
    Private tableTRANSFORM_LN As TRANSFORM_LNDataTable
    
    Private tableTIPOS_TRANSFORM As TIPOS_TRANSFORMDataTable
    
    Private tableCATEGORIAS As CATEGORIASDataTable
    
    Private tableABRVDOCS As ABRVDOCSDataTable
    
    Private tableLOTES_CB As LOTES_CBDataTable
    
    Private tableLOTES_LN As LOTES_LNDataTable
    
    Private tableProduto_a_produzir As Produto_a_produzirDataTable
    
    Private tableProduto_Produzido As Produto_ProduzidoDataTable
    
    Private tableA_Produzir_Cliente As A_Produzir_ClienteDataTable
    
    Private tableProduzido_Cliente As Produzido_ClienteDataTable
    
    Private tableORDEM_PROD_MAN_CB As ORDEM_PROD_MAN_CBDataTable
    
    Private tableORDEM_PROD_MAN_LN As ORDEM_PROD_MAN_LNDataTable
    
    Private tableORDEM_WORK_MAN_CB As ORDEM_WORK_MAN_CBDataTable
    
    Private tableORDEM_WORK_MAN_LN As ORDEM_WORK_MAN_LNDataTable
    
    Private tableA_Produzir_Cliente_MAN As A_Produzir_Cliente_MANDataTable
    
    Private tableProduto_a_Produzir_MAN As Produto_a_Produzir_MANDataTable
    
    Private tableProduto_Produzido_MAN As Produto_Produzido_MANDataTable
    
    Private tableProduzido_Cliente_MAN As Produzido_Cliente_MANDataTable
    
    Private tableDELETEPASS As DELETEPASSDataTable
    
    Private tableCAPACIDADES_PROD As CAPACIDADES_PRODDataTable
    
    Private tableCONFIGURACOES As CONFIGURACOESDataTable
    
    Private tablePRODUTOS_FORNECEDORES As PRODUTOS_FORNECEDORESDataTable
    
    Private tableRECIBOS_CB As RECIBOS_CBDataTable
    
    Private tableRECIBOS_LN As RECIBOS_LNDataTable
    
    Private tableRECIBOS_FOR_LN As RECIBOS_FOR_LNDataTable
    
    Private tableRECIBOS_FOR_CB As RECIBOS_FOR_CBDataTable
    
    Private tableOBRAS As OBRASDataTable
    
    Private tablePRODUTOS_CLIENTES As PRODUTOS_CLIENTESDataTable
    
    Private tableMOLDES_CB As MOLDES_CBDataTable
    
    Private tableMOLDES_LN As MOLDES_LNDataTable
    
    Private tableDOCUMENTO_CB As DOCUMENTO_CBDataTable
    
    Private tableDOCUMENTO_LN As DOCUMENTO_LNDataTable
    
    Private tableDOCUMENTO_WORK_CB As DOCUMENTO_WORK_CBDataTable
    
    Private tableDOCUMENTO_WORK_LN As DOCUMENTO_WORK_LNDataTable
    
    Private tableDOCUMENTO_B As DOCUMENTO_BDataTable
    
    Private tableTIPOS_DOCUMENTOS As TIPOS_DOCUMENTOSDataTable
    
    Private tablePERFIL_VD_DOCUMENTO As PERFIL_VD_DOCUMENTODataTable
    
    Private tableDOCUMENTO_WORK_LN_2 As DOCUMENTO_WORK_LN_2DataTable
    
    Private tableDOCUMENTO_WORK_LN_3 As DOCUMENTO_WORK_LN_3DataTable
    
    Private tableTABELA_MOLDES_CB As TABELA_MOLDES_CBDataTable
    
    Private tableTABELA_MOLDES_LN As TABELA_MOLDES_LNDataTable
    
    Private tableSMSS As SMSSDataTable
    
    Private tableFABRICANTES_MAQUINAS As FABRICANTES_MAQUINASDataTable
    
    Private tableMAQUINAS As MAQUINASDataTable
    
    Private tableLINHA_MAQUINAS As LINHA_MAQUINASDataTable
    
    Private tableView_Maquinas As View_MaquinasDataTable
    
    Private tableOptimizacoes As OptimizacoesDataTable
    
    Private tableSheetInfo As SheetInfoDataTable
    
    Private tablePiece As PieceDataTable
    
    Private tableWaste As WasteDataTable
    
    Private tableCut As CutDataTable
    
    Private relationFK__TIPO_MOEDA__Pais__014935CB As Global.System.Data.DataRelation
    
    Private relationFK__CAVALETES__Armaz__6E8B6712 As Global.System.Data.DataRelation
    
    Private relationFK__FUNCIONAR__Depar__38996AB5 As Global.System.Data.DataRelation
    
    Private relationFK__AGDIMENSI__Categ__21D600EE As Global.System.Data.DataRelation
    
    Private relationFK__TIPOS_TRA__Categ__46136164 As Global.System.Data.DataRelation
    
    Private relationFK_TRANSFORM_CB_TIPOS_TRANSFORM As Global.System.Data.DataRelation
    
    Private relationFK__TRANSFORM__MdCal__5EDF0F2E As Global.System.Data.DataRelation
    
    Private relationFK_TRANSFORM_LN_TRANSFORM_CB As Global.System.Data.DataRelation
    
    Private relationFK__FORNECEDO__Moeda__3E52440B As Global.System.Data.DataRelation
    
    Private relationFK__FORNECEDO__Pagam__3F466844 As Global.System.Data.DataRelation
    
    Private relationFK__FORNECEDO__Regim__403A8C7D As Global.System.Data.DataRelation
    
    Private relationFK__FORNECEDOR__Pais__3D5E1FD2 As Global.System.Data.DataRelation
    
    Private relationFK__LOTES_LN__Cod_Lo__03BB8E22 As Global.System.Data.DataRelation
    
    Private relationFK__ORDEM_PRO__Codig__3A179ED3 As Global.System.Data.DataRelation
    
    Private relationFK_ORDEM_PROD_MAN_LN_ORDEM_WORK_MAN_CB As Global.System.Data.DataRelation
    
    Private relationFK__ORDEM_WOR__Codig__4959E263 As Global.System.Data.DataRelation
    
    Private relationFK_ORDEM_WORK_MAN_LN_TRANSFORM_CB As Global.System.Data.DataRelation
    
    Private relationFK__RECIBOS_L__Codig__68336F3E As Global.System.Data.DataRelation
    
    Private relationFK__RECIBOS_L__Codig__68 As Global.System.Data.DataRelation
    
    Private relationFK__CLIENTES__Moeda__2F10007B As Global.System.Data.DataRelation
    
    Private relationFK__CLIENTES__Pagame__31EC6D26 As Global.System.Data.DataRelation
    
    Private relationFK__CLIENTES__Pais__2E1BDC42 As Global.System.Data.DataRelation
    
    Private relationFK__CLIENTES__Tipo_I__35BCFE0A As Global.System.Data.DataRelation
    
    Private relationFK__CLIENTES__Tipo_R__33D4B598 As Global.System.Data.DataRelation
    
    Private relationFK__PRODUTOS__Catego__7167D3BD As Global.System.Data.DataRelation
    
    Private relationFK_PRODUTOS_MODO_CALCULO As Global.System.Data.DataRelation
    
    Private relationFK__PRODUTOS__UM_Ven__7720AD13 As Global.System.Data.DataRelation
    
    Private relationFK__PRODUTOS__UM_Com__762C88DA As Global.System.Data.DataRelation
    
    Private relationFK__PRODUTOS__IVA__7814D14C As Global.System.Data.DataRelation
    
    Private relationFK__PRODUTOS__Fornec__7908F585 As Global.System.Data.DataRelation
    
    Private relationFK__PRODUTOS__Cor__73501C2F As Global.System.Data.DataRelation
    
    Private relationFK__PRODUTOS__Cavale__753864A1 As Global.System.Data.DataRelation
    
    Private relationFK__PRODUTOS__Armaze__74444068 As Global.System.Data.DataRelation
    
    Private relationFK__PRODUTOS___CodPr__190BB0C3 As Global.System.Data.DataRelation
    
    Private relationPRODUTOS_CLIENTES_PRODUTOS As Global.System.Data.DataRelation
    
    Private relationFK__MOLDES_LN__Codig__0DC4E6A0 As Global.System.Data.DataRelation
    
    Private relationFK__DOCUMENTO_LN_DOCUMENTO_CB As Global.System.Data.DataRelation
    
    Private relationFK_DOCUMENTO_LN_DOCUMENTO_WORK_CB As Global.System.Data.DataRelation
    
    Private relationFK__DOCUMENTO_W__Codwo__7C6F7215 As Global.System.Data.DataRelation
    
    Private relationFK_ORDEM_WOR_Codig_FT As Global.System.Data.DataRelation
    
    Private relationFK__DOCUMENTO_B_Codigo As Global.System.Data.DataRelation
    
    Private relationFK__PERFIL_VD__Codigo As Global.System.Data.DataRelation
    
    Private relationFK__DOCUMENTO_W__Cod As Global.System.Data.DataRelation
    
    Private relationFK_ORDEM_WOR_Codig_FT2 As Global.System.Data.DataRelation
    
    Private relationFK__DOCUMENTO_W__Cod3 As Global.System.Data.DataRelation
    
    Private relationFK_ORDEM_WOR_Codig_FT3 As Global.System.Data.DataRelation
    
    Private relationFK__CLIENTES__Zona_C__300424B4 As Global.System.Data.DataRelation
    
    Private relationFK__TABELA_MO__Codig__7BFB3C20 As Global.System.Data.DataRelation
    
    Private relationFK__MAQUINAS__Codigo__2D487EF1 As Global.System.Data.DataRelation
    
    Private relationFK__LINHA_MAQ__Fabri__3024EB9C As Global.System.Data.DataRelation
    
    Private relationFK__LINHA_MAQ__Maqui__31190FD5 As Global.System.Data.DataRelation
    
    Private relationFK_SheetInfo_Optimizacoes As Global.System.Data.DataRelation
    
    Private relationFK_Piece_Optimizacoes As Global.System.Data.DataRelation
    
    Private relationFK_Waste_SheetInfo As Global.System.Data.DataRelation
    
    Private relationFK_Cut_SheetInfo As Global.System.Data.DataRelation
    
    Private _schemaSerializationMode As Global.System.Data.SchemaSerializationMode = Global.System.Data.SchemaSerializationMode.IncludeSchema
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Public Sub New()
        MyBase.New
        Me.BeginInit
        Me.InitClass
        Dim schemaChangedHandler As Global.System.ComponentModel.CollectionChangeEventHandler = AddressOf Me.SchemaChanged
        AddHandler MyBase.Tables.CollectionChanged, schemaChangedHandler
        AddHandler MyBase.Relations.CollectionChanged, schemaChangedHandler
        Me.EndInit
    End Sub
    
End Class
