Partial Public Class BrirobexDataset
    Inherits Global.System.Data.DataSet
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Friend Overloads Sub InitVars(ByVal initTable As Boolean)
        Me.tableCLIENTES = CType(MyBase.Tables("CLIENTES"),CLIENTESDataTable)
        If (initTable = true) Then
            If (Not (Me.tableCLIENTES) Is Nothing) Then
                Me.tableCLIENTES.InitVars
            End If
        End If
        Me.tableFORNECEDORES = CType(MyBase.Tables("FORNECEDORES"),FORNECEDORESDataTable)
        If (initTable = true) Then
            If (Not (Me.tableFORNECEDORES) Is Nothing) Then
                Me.tableFORNECEDORES.InitVars
            End If
        End If
        Me.tableGRUPOS_CLIENTES = CType(MyBase.Tables("GRUPOS_CLIENTES"),GRUPOS_CLIENTESDataTable)
        If (initTable = true) Then
            If (Not (Me.tableGRUPOS_CLIENTES) Is Nothing) Then
                Me.tableGRUPOS_CLIENTES.InitVars
            End If
        End If
        Me.tableTIPO_MOEDA = CType(MyBase.Tables("TIPO_MOEDA"),TIPO_MOEDADataTable)
        If (initTable = true) Then
            If (Not (Me.tableTIPO_MOEDA) Is Nothing) Then
                Me.tableTIPO_MOEDA.InitVars
            End If
        End If
        Me.tableTIPO_RAPPEL = CType(MyBase.Tables("TIPO_RAPPEL"),TIPO_RAPPELDataTable)
        If (initTable = true) Then
            If (Not (Me.tableTIPO_RAPPEL) Is Nothing) Then
                Me.tableTIPO_RAPPEL.InitVars
            End If
        End If
        Me.tableTIPOS_CLIENTE = CType(MyBase.Tables("TIPOS_CLIENTE"),TIPOS_CLIENTEDataTable)
        If (initTable = true) Then
            If (Not (Me.tableTIPOS_CLIENTE) Is Nothing) Then
                Me.tableTIPOS_CLIENTE.InitVars
            End If
        End If
        Me.tableTIPOS_DESCONTOS = CType(MyBase.Tables("TIPOS_DESCONTOS"),TIPOS_DESCONTOSDataTable)
        If (initTable = true) Then
            If (Not (Me.tableTIPOS_DESCONTOS) Is Nothing) Then
                Me.tableTIPOS_DESCONTOS.InitVars
            End If
        End If
        Me.tableTIPOS_IVA = CType(MyBase.Tables("TIPOS_IVA"),TIPOS_IVADataTable)
        If (initTable = true) Then
            If (Not (Me.tableTIPOS_IVA) Is Nothing) Then
                Me.tableTIPOS_IVA.InitVars
            End If
        End If
        Me.tableVIATURAS = CType(MyBase.Tables("VIATURAS"),VIATURASDataTable)
        If (initTable = true) Then
            If (Not (Me.tableVIATURAS) Is Nothing) Then
                Me.tableVIATURAS.InitVars
            End If
        End If
        Me.tableZONAS = CType(MyBase.Tables("ZONAS"),ZONASDataTable)
        If (initTable = true) Then
            If (Not (Me.tableZONAS) Is Nothing) Then
                Me.tableZONAS.InitVars
            End If
        End If
        Me.tablePAISES = CType(MyBase.Tables("PAISES"),PAISESDataTable)
        If (initTable = true) Then
            If (Not (Me.tablePAISES) Is Nothing) Then
                Me.tablePAISES.InitVars
            End If
        End If
        Me.tableDEPARTAMENTOS = CType(MyBase.Tables("DEPARTAMENTOS"),DEPARTAMENTOSDataTable)
        If (initTable = true) Then
            If (Not (Me.tableDEPARTAMENTOS) Is Nothing) Then
                Me.tableDEPARTAMENTOS.InitVars
            End If
        End If
        Me.tableFUNCIONARIOS = CType(MyBase.Tables("FUNCIONARIOS"),FUNCIONARIOSDataTable)
        If (initTable = true) Then
            If (Not (Me.tableFUNCIONARIOS) Is Nothing) Then
                Me.tableFUNCIONARIOS.InitVars
            End If
        End If
        Me.tableCOND_PAGAMENTO = CType(MyBase.Tables("COND_PAGAMENTO"),COND_PAGAMENTODataTable)
        If (initTable = true) Then
            If (Not (Me.tableCOND_PAGAMENTO) Is Nothing) Then
                Me.tableCOND_PAGAMENTO.InitVars
            End If
        End If
        Me.tableON_USERS = CType(MyBase.Tables("ON_USERS"),ON_USERSDataTable)
        If (initTable = true) Then
            If (Not (Me.tableON_USERS) Is Nothing) Then
                Me.tableON_USERS.InitVars
            End If
        End If
        Me.tableARMAZENS = CType(MyBase.Tables("ARMAZENS"),ARMAZENSDataTable)
        If (initTable = true) Then
            If (Not (Me.tableARMAZENS) Is Nothing) Then
                Me.tableARMAZENS.InitVars
            End If
        End If
        Me.tableCAVALETES = CType(MyBase.Tables("CAVALETES"),CAVALETESDataTable)
        If (initTable = true) Then
            If (Not (Me.tableCAVALETES) Is Nothing) Then
                Me.tableCAVALETES.InitVars
            End If
        End If
        Me.tableCORES = CType(MyBase.Tables("CORES"),CORESDataTable)
        If (initTable = true) Then
            If (Not (Me.tableCORES) Is Nothing) Then
                Me.tableCORES.InitVars
            End If
        End If
        Me.tableUMEDIDA = CType(MyBase.Tables("UMEDIDA"),UMEDIDADataTable)
        If (initTable = true) Then
            If (Not (Me.tableUMEDIDA) Is Nothing) Then
                Me.tableUMEDIDA.InitVars
            End If
        End If
        Me.tablePRODUTOS = CType(MyBase.Tables("PRODUTOS"),PRODUTOSDataTable)
        If (initTable = true) Then
            If (Not (Me.tablePRODUTOS) Is Nothing) Then
                Me.tablePRODUTOS.InitVars
            End If
        End If
        Me.tableMODO_CALCULO = CType(MyBase.Tables("MODO_CALCULO"),MODO_CALCULODataTable)
        If (initTable = true) Then
            If (Not (Me.tableMODO_CALCULO) Is Nothing) Then
                Me.tableMODO_CALCULO.InitVars
            End If
        End If
        Me.tableAGDIMENSIONAIS = CType(MyBase.Tables("AGDIMENSIONAIS"),AGDIMENSIONAISDataTable)
        If (initTable = true) Then
            If (Not (Me.tableAGDIMENSIONAIS) Is Nothing) Then
                Me.tableAGDIMENSIONAIS.InitVars
            End If
        End If
        Me.tableAGFORMAS = CType(MyBase.Tables("AGFORMAS"),AGFORMASDataTable)
        If (initTable = true) Then
            If (Not (Me.tableAGFORMAS) Is Nothing) Then
                Me.tableAGFORMAS.InitVars
            End If
        End If
        Me.tableTRANSFORM_CB = CType(MyBase.Tables("TRANSFORM_CB"),TRANSFORM_CBDataTable)
        If (initTable = true) Then
            If (Not (Me.tableTRANSFORM_CB) Is Nothing) Then
                Me.tableTRANSFORM_CB.InitVars
            End If
        End If
        Me.tableTRANSFORM_LN = CType(MyBase.Tables("TRANSFORM_LN"),TRANSFORM_LNDataTable)
        If (initTable = true) Then
            If (Not (Me.tableTRANSFORM_LN) Is Nothing) Then
                Me.tableTRANSFORM_LN.InitVars
            End If
        End If
        Me.tableTIPOS_TRANSFORM = CType(MyBase.Tables("TIPOS_TRANSFORM"),TIPOS_TRANSFORMDataTable)
        If (initTable = true) Then
            If (Not (Me.tableTIPOS_TRANSFORM) Is Nothing) Then
                Me.tableTIPOS_TRANSFORM.InitVars
            End If
        End If
        Me.tableCATEGORIAS = CType(MyBase.Tables("CATEGORIAS"),CATEGORIASDataTable)
        If (initTable = true) Then
            If (Not (Me.tableCATEGORIAS) Is Nothing) Then
                Me.tableCATEGORIAS.InitVars
            End If
        End If
        Me.tableABRVDOCS = CType(MyBase.Tables("ABRVDOCS"),ABRVDOCSDataTable)
        If (initTable = true) Then
            If (Not (Me.tableABRVDOCS) Is Nothing) Then
                Me.tableABRVDOCS.InitVars
            End If
        End If
        Me.tableLOTES_CB = CType(MyBase.Tables("LOTES_CB"),LOTES_CBDataTable)
        If (initTable = true) Then
            If (Not (Me.tableLOTES_CB) Is Nothing) Then
                Me.tableLOTES_CB.InitVars
            End If
        End If
        Me.tableLOTES_LN = CType(MyBase.Tables("LOTES_LN"),LOTES_LNDataTable)
        If (initTable = true) Then
            If (Not (Me.tableLOTES_LN) Is Nothing) Then
                Me.tableLOTES_LN.InitVars
            End If
        End If
        Me.tableProduto_a_produzir = CType(MyBase.Tables("Produto_a_produzir"),Produto_a_produzirDataTable)
        If (initTable = true) Then
            If (Not (Me.tableProduto_a_produzir) Is Nothing) Then
                Me.tableProduto_a_produzir.InitVars
            End If
        End If
        Me.tableProduto_Produzido = CType(MyBase.Tables("Produto_Produzido"),Produto_ProduzidoDataTable)
        If (initTable = true) Then
            If (Not (Me.tableProduto_Produzido) Is Nothing) Then
                Me.tableProduto_Produzido.InitVars
            End If
        End If
        Me.tableA_Produzir_Cliente = CType(MyBase.Tables("A_Produzir_Cliente"),A_Produzir_ClienteDataTable)
        If (initTable = true) Then
            If (Not (Me.tableA_Produzir_Cliente) Is Nothing) Then
                Me.tableA_Produzir_Cliente.InitVars
            End If
        End If
        Me.tableProduzido_Cliente = CType(MyBase.Tables("Produzido_Cliente"),Produzido_ClienteDataTable)
        If (initTable = true) Then
            If (Not (Me.tableProduzido_Cliente) Is Nothing) Then
                Me.tableProduzido_Cliente.InitVars
            End If
        End If
        Me.tableORDEM_PROD_MAN_CB = CType(MyBase.Tables("ORDEM_PROD_MAN_CB"),ORDEM_PROD_MAN_CBDataTable)
        If (initTable = true) Then
            If (Not (Me.tableORDEM_PROD_MAN_CB) Is Nothing) Then
                Me.tableORDEM_PROD_MAN_CB.InitVars
            End If
        End If
        Me.tableORDEM_PROD_MAN_LN = CType(MyBase.Tables("ORDEM_PROD_MAN_LN"),ORDEM_PROD_MAN_LNDataTable)
        If (initTable = true) Then
            If (Not (Me.tableORDEM_PROD_MAN_LN) Is Nothing) Then
                Me.tableORDEM_PROD_MAN_LN.InitVars
            End If
        End If
        Me.tableORDEM_WORK_MAN_CB = CType(MyBase.Tables("ORDEM_WORK_MAN_CB"),ORDEM_WORK_MAN_CBDataTable)
        If (initTable = true) Then
            If (Not (Me.tableORDEM_WORK_MAN_CB) Is Nothing) Then
                Me.tableORDEM_WORK_MAN_CB.InitVars
            End If
        End If
        Me.tableORDEM_WORK_MAN_LN = CType(MyBase.Tables("ORDEM_WORK_MAN_LN"),ORDEM_WORK_MAN_LNDataTable)
        If (initTable = true) Then
            If (Not (Me.tableORDEM_WORK_MAN_LN) Is Nothing) Then
                Me.tableORDEM_WORK_MAN_LN.InitVars
            End If
        End If
        Me.tableA_Produzir_Cliente_MAN = CType(MyBase.Tables("A_Produzir_Cliente_MAN"),A_Produzir_Cliente_MANDataTable)
        If (initTable = true) Then
            If (Not (Me.tableA_Produzir_Cliente_MAN) Is Nothing) Then
                Me.tableA_Produzir_Cliente_MAN.InitVars
            End If
        End If
        Me.tableProduto_a_Produzir_MAN = CType(MyBase.Tables("Produto_a_Produzir_MAN"),Produto_a_Produzir_MANDataTable)
        If (initTable = true) Then
            If (Not (Me.tableProduto_a_Produzir_MAN) Is Nothing) Then
                Me.tableProduto_a_Produzir_MAN.InitVars
            End If
        End If
        Me.tableProduto_Produzido_MAN = CType(MyBase.Tables("Produto_Produzido_MAN"),Produto_Produzido_MANDataTable)
        If (initTable = true) Then
            If (Not (Me.tableProduto_Produzido_MAN) Is Nothing) Then
                Me.tableProduto_Produzido_MAN.InitVars
            End If
        End If
        Me.tableProduzido_Cliente_MAN = CType(MyBase.Tables("Produzido_Cliente_MAN"),Produzido_Cliente_MANDataTable)
        If (initTable = true) Then
            If (Not (Me.tableProduzido_Cliente_MAN) Is Nothing) Then
                Me.tableProduzido_Cliente_MAN.InitVars
            End If
        End If
        Me.tableDELETEPASS = CType(MyBase.Tables("DELETEPASS"),DELETEPASSDataTable)
        If (initTable = true) Then
            If (Not (Me.tableDELETEPASS) Is Nothing) Then
                Me.tableDELETEPASS.InitVars
            End If
        End If
        Me.tableCAPACIDADES_PROD = CType(MyBase.Tables("CAPACIDADES_PROD"),CAPACIDADES_PRODDataTable)
        If (initTable = true) Then
            If (Not (Me.tableCAPACIDADES_PROD) Is Nothing) Then
                Me.tableCAPACIDADES_PROD.InitVars
            End If
        End If
        Me.tableCONFIGURACOES = CType(MyBase.Tables("CONFIGURACOES"),CONFIGURACOESDataTable)
        If (initTable = true) Then
            If (Not (Me.tableCONFIGURACOES) Is Nothing) Then
                Me.tableCONFIGURACOES.InitVars
            End If
        End If
        Me.tablePRODUTOS_FORNECEDORES = CType(MyBase.Tables("PRODUTOS_FORNECEDORES"),PRODUTOS_FORNECEDORESDataTable)
        If (initTable = true) Then
            If (Not (Me.tablePRODUTOS_FORNECEDORES) Is Nothing) Then
                Me.tablePRODUTOS_FORNECEDORES.InitVars
            End If
        End If
        Me.tableRECIBOS_CB = CType(MyBase.Tables("RECIBOS_CB"),RECIBOS_CBDataTable)
        If (initTable = true) Then
            If (Not (Me.tableRECIBOS_CB) Is Nothing) Then
                Me.tableRECIBOS_CB.InitVars
            End If
        End If
        Me.tableRECIBOS_LN = CType(MyBase.Tables("RECIBOS_LN"),RECIBOS_LNDataTable)
        If (initTable = true) Then
            If (Not (Me.tableRECIBOS_LN) Is Nothing) Then
                Me.tableRECIBOS_LN.InitVars
            End If
        End If
        Me.tableRECIBOS_FOR_LN = CType(MyBase.Tables("RECIBOS_FOR_LN"),RECIBOS_FOR_LNDataTable)
        If (initTable = true) Then
            If (Not (Me.tableRECIBOS_FOR_LN) Is Nothing) Then
                Me.tableRECIBOS_FOR_LN.InitVars
            End If
        End If
        Me.tableRECIBOS_FOR_CB = CType(MyBase.Tables("RECIBOS_FOR_CB"),RECIBOS_FOR_CBDataTable)
        If (initTable = true) Then
            If (Not (Me.tableRECIBOS_FOR_CB) Is Nothing) Then
                Me.tableRECIBOS_FOR_CB.InitVars
            End If
        End If
        Me.tableOBRAS = CType(MyBase.Tables("OBRAS"),OBRASDataTable)
        If (initTable = true) Then
            If (Not (Me.tableOBRAS) Is Nothing) Then
                Me.tableOBRAS.InitVars
            End If
        End If
        Me.tablePRODUTOS_CLIENTES = CType(MyBase.Tables("PRODUTOS_CLIENTES"),PRODUTOS_CLIENTESDataTable)
        If (initTable = true) Then
            If (Not (Me.tablePRODUTOS_CLIENTES) Is Nothing) Then
                Me.tablePRODUTOS_CLIENTES.InitVars
            End If
        End If
        Me.tableMOLDES_CB = CType(MyBase.Tables("MOLDES_CB"),MOLDES_CBDataTable)
        If (initTable = true) Then
            If (Not (Me.tableMOLDES_CB) Is Nothing) Then
                Me.tableMOLDES_CB.InitVars
            End If
        End If
        Me.tableMOLDES_LN = CType(MyBase.Tables("MOLDES_LN"),MOLDES_LNDataTable)
        If (initTable = true) Then
            If (Not (Me.tableMOLDES_LN) Is Nothing) Then
                Me.tableMOLDES_LN.InitVars
            End If
        End If
        Me.tableDOCUMENTO_CB = CType(MyBase.Tables("DOCUMENTO_CB"),DOCUMENTO_CBDataTable)
        If (initTable = true) Then
            If (Not (Me.tableDOCUMENTO_CB) Is Nothing) Then
                Me.tableDOCUMENTO_CB.InitVars
            End If
        End If
        Me.tableDOCUMENTO_LN = CType(MyBase.Tables("DOCUMENTO_LN"),DOCUMENTO_LNDataTable)
        If (initTable = true) Then
            If (Not (Me.tableDOCUMENTO_LN) Is Nothing) Then
                Me.tableDOCUMENTO_LN.InitVars
            End If
        End If
        Me.tableDOCUMENTO_WORK_CB = CType(MyBase.Tables("DOCUMENTO_WORK_CB"),DOCUMENTO_WORK_CBDataTable)
        If (initTable = true) Then
            If (Not (Me.tableDOCUMENTO_WORK_CB) Is Nothing) Then
                Me.tableDOCUMENTO_WORK_CB.InitVars
            End If
        End If
        Me.tableDOCUMENTO_WORK_LN = CType(MyBase.Tables("DOCUMENTO_WORK_LN"),DOCUMENTO_WORK_LNDataTable)
        If (initTable = true) Then
            If (Not (Me.tableDOCUMENTO_WORK_LN) Is Nothing) Then
                Me.tableDOCUMENTO_WORK_LN.InitVars
            End If
        End If
        Me.tableDOCUMENTO_B = CType(MyBase.Tables("DOCUMENTO_B"),DOCUMENTO_BDataTable)
        If (initTable = true) Then
            If (Not (Me.tableDOCUMENTO_B) Is Nothing) Then
                Me.tableDOCUMENTO_B.InitVars
            End If
        End If
        Me.tableTIPOS_DOCUMENTOS = CType(MyBase.Tables("TIPOS_DOCUMENTOS"),TIPOS_DOCUMENTOSDataTable)
        If (initTable = true) Then
            If (Not (Me.tableTIPOS_DOCUMENTOS) Is Nothing) Then
                Me.tableTIPOS_DOCUMENTOS.InitVars
            End If
        End If
        Me.tablePERFIL_VD_DOCUMENTO = CType(MyBase.Tables("PERFIL_VD_DOCUMENTO"),PERFIL_VD_DOCUMENTODataTable)
        If (initTable = true) Then
            If (Not (Me.tablePERFIL_VD_DOCUMENTO) Is Nothing) Then
                Me.tablePERFIL_VD_DOCUMENTO.InitVars
            End If
        End If
        Me.tableDOCUMENTO_WORK_LN_2 = CType(MyBase.Tables("DOCUMENTO_WORK_LN_2"),DOCUMENTO_WORK_LN_2DataTable)
        If (initTable = true) Then
            If (Not (Me.tableDOCUMENTO_WORK_LN_2) Is Nothing) Then
                Me.tableDOCUMENTO_WORK_LN_2.InitVars
            End If
        End If
        Me.tableDOCUMENTO_WORK_LN_3 = CType(MyBase.Tables("DOCUMENTO_WORK_LN_3"),DOCUMENTO_WORK_LN_3DataTable)
        If (initTable = true) Then
            If (Not (Me.tableDOCUMENTO_WORK_LN_3) Is Nothing) Then
                Me.tableDOCUMENTO_WORK_LN_3.InitVars
            End If
        End If
        Me.tableTABELA_MOLDES_CB = CType(MyBase.Tables("TABELA_MOLDES_CB"),TABELA_MOLDES_CBDataTable)
        If (initTable = true) Then
            If (Not (Me.tableTABELA_MOLDES_CB) Is Nothing) Then
                Me.tableTABELA_MOLDES_CB.InitVars
            End If
        End If
        Me.tableTABELA_MOLDES_LN = CType(MyBase.Tables("TABELA_MOLDES_LN"),TABELA_MOLDES_LNDataTable)
        If (initTable = true) Then
            If (Not (Me.tableTABELA_MOLDES_LN) Is Nothing) Then
                Me.tableTABELA_MOLDES_LN.InitVars
            End If
        End If
        Me.tableSMSS = CType(MyBase.Tables("SMSS"),SMSSDataTable)
        If (initTable = true) Then
            If (Not (Me.tableSMSS) Is Nothing) Then
                Me.tableSMSS.InitVars
            End If
        End If
        Me.tableFABRICANTES_MAQUINAS = CType(MyBase.Tables("FABRICANTES_MAQUINAS"),FABRICANTES_MAQUINASDataTable)
        If (initTable = true) Then
            If (Not (Me.tableFABRICANTES_MAQUINAS) Is Nothing) Then
                Me.tableFABRICANTES_MAQUINAS.InitVars
            End If
        End If
        Me.tableMAQUINAS = CType(MyBase.Tables("MAQUINAS"),MAQUINASDataTable)
        If (initTable = true) Then
            If (Not (Me.tableMAQUINAS) Is Nothing) Then
                Me.tableMAQUINAS.InitVars
            End If
        End If
        Me.tableLINHA_MAQUINAS = CType(MyBase.Tables("LINHA_MAQUINAS"),LINHA_MAQUINASDataTable)
        If (initTable = true) Then
            If (Not (Me.tableLINHA_MAQUINAS) Is Nothing) Then
                Me.tableLINHA_MAQUINAS.InitVars
            End If
        End If
        Me.tableView_Maquinas = CType(MyBase.Tables("View_Maquinas"),View_MaquinasDataTable)
        If (initTable = true) Then
            If (Not (Me.tableView_Maquinas) Is Nothing) Then
                Me.tableView_Maquinas.InitVars
            End If
        End If
        Me.tableOptimizacoes = CType(MyBase.Tables("Optimizacoes"),OptimizacoesDataTable)
        If (initTable = true) Then
            If (Not (Me.tableOptimizacoes) Is Nothing) Then
                Me.tableOptimizacoes.InitVars
            End If
        End If
        Me.tableSheetInfo = CType(MyBase.Tables("SheetInfo"),SheetInfoDataTable)
        If (initTable = true) Then
            If (Not (Me.tableSheetInfo) Is Nothing) Then
                Me.tableSheetInfo.InitVars
            End If
        End If
        Me.tablePiece = CType(MyBase.Tables("Piece"),PieceDataTable)
        If (initTable = true) Then
            If (Not (Me.tablePiece) Is Nothing) Then
                Me.tablePiece.InitVars
            End If
        End If
        Me.tableWaste = CType(MyBase.Tables("Waste"),WasteDataTable)
        If (initTable = true) Then
            If (Not (Me.tableWaste) Is Nothing) Then
                Me.tableWaste.InitVars
            End If
        End If
        Me.tableCut = CType(MyBase.Tables("Cut"),CutDataTable)
        If (initTable = true) Then
            If (Not (Me.tableCut) Is Nothing) Then
                Me.tableCut.InitVars
            End If
        End If
        Me.relationFK__TIPO_MOEDA__Pais__014935CB = Me.Relations("FK__TIPO_MOEDA__Pais__014935CB")
        Me.relationFK__CAVALETES__Armaz__6E8B6712 = Me.Relations("FK__CAVALETES__Armaz__6E8B6712")
        Me.relationFK__FUNCIONAR__Depar__38996AB5 = Me.Relations("FK__FUNCIONAR__Depar__38996AB5")
        Me.relationFK__AGDIMENSI__Categ__21D600EE = Me.Relations("FK__AGDIMENSI__Categ__21D600EE")
        Me.relationFK__TIPOS_TRA__Categ__46136164 = Me.Relations("FK__TIPOS_TRA__Categ__46136164")
        Me.relationFK_TRANSFORM_CB_TIPOS_TRANSFORM = Me.Relations("FK_TRANSFORM_CB_TIPOS_TRANSFORM")
        Me.relationFK__TRANSFORM__MdCal__5EDF0F2E = Me.Relations("FK__TRANSFORM__MdCal__5EDF0F2E")
        Me.relationFK_TRANSFORM_LN_TRANSFORM_CB = Me.Relations("FK_TRANSFORM_LN_TRANSFORM_CB")
        Me.relationFK__FORNECEDO__Moeda__3E52440B = Me.Relations("FK__FORNECEDO__Moeda__3E52440B")
        Me.relationFK__FORNECEDO__Pagam__3F466844 = Me.Relations("FK__FORNECEDO__Pagam__3F466844")
        Me.relationFK__FORNECEDO__Regim__403A8C7D = Me.Relations("FK__FORNECEDO__Regim__403A8C7D")
        Me.relationFK__FORNECEDOR__Pais__3D5E1FD2 = Me.Relations("FK__FORNECEDOR__Pais__3D5E1FD2")
        Me.relationFK__LOTES_LN__Cod_Lo__03BB8E22 = Me.Relations("FK__LOTES_LN__Cod_Lo__03BB8E22")
        Me.relationFK__ORDEM_PRO__Codig__3A179ED3 = Me.Relations("FK__ORDEM_PRO__Codig__3A179ED3")
        Me.relationFK_ORDEM_PROD_MAN_LN_ORDEM_WORK_MAN_CB = Me.Relations("FK_ORDEM_PROD_MAN_LN_ORDEM_WORK_MAN_CB")
        Me.relationFK__ORDEM_WOR__Codig__4959E263 = Me.Relations("FK__ORDEM_WOR__Codig__4959E263")
        Me.relationFK_ORDEM_WORK_MAN_LN_TRANSFORM_CB = Me.Relations("FK_ORDEM_WORK_MAN_LN_TRANSFORM_CB")
        Me.relationFK__RECIBOS_L__Codig__68336F3E = Me.Relations("FK__RECIBOS_L__Codig__68336F3E")
        Me.relationFK__RECIBOS_L__Codig__68 = Me.Relations("FK__RECIBOS_L__Codig__68")
        Me.relationFK__CLIENTES__Moeda__2F10007B = Me.Relations("FK__CLIENTES__Moeda__2F10007B")
        Me.relationFK__CLIENTES__Pagame__31EC6D26 = Me.Relations("FK__CLIENTES__Pagame__31EC6D26")
        Me.relationFK__CLIENTES__Pais__2E1BDC42 = Me.Relations("FK__CLIENTES__Pais__2E1BDC42")
        Me.relationFK__CLIENTES__Tipo_I__35BCFE0A = Me.Relations("FK__CLIENTES__Tipo_I__35BCFE0A")
        Me.relationFK__CLIENTES__Tipo_R__33D4B598 = Me.Relations("FK__CLIENTES__Tipo_R__33D4B598")
        Me.relationFK__PRODUTOS__Catego__7167D3BD = Me.Relations("FK__PRODUTOS__Catego__7167D3BD")
        Me.relationFK_PRODUTOS_MODO_CALCULO = Me.Relations("FK_PRODUTOS_MODO_CALCULO")
        Me.relationFK__PRODUTOS__UM_Ven__7720AD13 = Me.Relations("FK__PRODUTOS__UM_Ven__7720AD13")
        Me.relationFK__PRODUTOS__UM_Com__762C88DA = Me.Relations("FK__PRODUTOS__UM_Com__762C88DA")
        Me.relationFK__PRODUTOS__IVA__7814D14C = Me.Relations("FK__PRODUTOS__IVA__7814D14C")
        Me.relationFK__PRODUTOS__Fornec__7908F585 = Me.Relations("FK__PRODUTOS__Fornec__7908F585")
        Me.relationFK__PRODUTOS__Cor__73501C2F = Me.Relations("FK__PRODUTOS__Cor__73501C2F")
        Me.relationFK__PRODUTOS__Cavale__753864A1 = Me.Relations("FK__PRODUTOS__Cavale__753864A1")
        Me.relationFK__PRODUTOS__Armaze__74444068 = Me.Relations("FK__PRODUTOS__Armaze__74444068")
        Me.relationFK__PRODUTOS___CodPr__190BB0C3 = Me.Relations("FK__PRODUTOS___CodPr__190BB0C3")
        Me.relationPRODUTOS_CLIENTES_PRODUTOS = Me.Relations("PRODUTOS_CLIENTES_PRODUTOS")
        Me.relationFK__MOLDES_LN__Codig__0DC4E6A0 = Me.Relations("FK__MOLDES_LN__Codig__0DC4E6A0")
        Me.relationFK__DOCUMENTO_LN_DOCUMENTO_CB = Me.Relations("FK__DOCUMENTO_LN_DOCUMENTO_CB")
        Me.relationFK_DOCUMENTO_LN_DOCUMENTO_WORK_CB = Me.Relations("FK_DOCUMENTO_LN_DOCUMENTO_WORK_CB")
        Me.relationFK__DOCUMENTO_W__Codwo__7C6F7215 = Me.Relations("FK__DOCUMENTO_W__Codwo__7C6F7215")
        Me.relationFK_ORDEM_WOR_Codig_FT = Me.Relations("FK_ORDEM_WOR_Codig_FT")
        Me.relationFK__DOCUMENTO_B_Codigo = Me.Relations("FK__DOCUMENTO_B_Codigo")
        Me.relationFK__PERFIL_VD__Codigo = Me.Relations("FK__PERFIL_VD__Codigo")
        Me.relationFK__DOCUMENTO_W__Cod = Me.Relations("FK__DOCUMENTO_W__Cod")
        Me.relationFK_ORDEM_WOR_Codig_FT2 = Me.Relations("FK_ORDEM_WOR_Codig_FT2")
        Me.relationFK__DOCUMENTO_W__Cod3 = Me.Relations("FK__DOCUMENTO_W__Cod3")
        Me.relationFK_ORDEM_WOR_Codig_FT3 = Me.Relations("FK_ORDEM_WOR_Codig_FT3")
        Me.relationFK__CLIENTES__Zona_C__300424B4 = Me.Relations("FK__CLIENTES__Zona_C__300424B4")
        Me.relationFK__TABELA_MO__Codig__7BFB3C20 = Me.Relations("FK__TABELA_MO__Codig__7BFB3C20")
        Me.relationFK__MAQUINAS__Codigo__2D487EF1 = Me.Relations("FK__MAQUINAS__Codigo__2D487EF1")
        Me.relationFK__LINHA_MAQ__Fabri__3024EB9C = Me.Relations("FK__LINHA_MAQ__Fabri__3024EB9C")
        Me.relationFK__LINHA_MAQ__Maqui__31190FD5 = Me.Relations("FK__LINHA_MAQ__Maqui__31190FD5")
        Me.relationFK_SheetInfo_Optimizacoes = Me.Relations("FK_SheetInfo_Optimizacoes")
        Me.relationFK_Piece_Optimizacoes = Me.Relations("FK_Piece_Optimizacoes")
        Me.relationFK_Waste_SheetInfo = Me.Relations("FK_Waste_SheetInfo")
        Me.relationFK_Cut_SheetInfo = Me.Relations("FK_Cut_SheetInfo")
    End Sub
    
End Class
