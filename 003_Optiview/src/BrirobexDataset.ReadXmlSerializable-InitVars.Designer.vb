Partial Public Class BrirobexDataset
    Inherits Global.System.Data.DataSet
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Protected Overrides Sub ReadXmlSerializable(ByVal reader As Global.System.Xml.XmlReader)
        If (Me.DetermineSchemaSerializationMode(reader) = Global.System.Data.SchemaSerializationMode.IncludeSchema) Then
            Me.Reset
            Dim ds As Global.System.Data.DataSet = New Global.System.Data.DataSet
            ds.ReadXml(reader)
            If (Not (ds.Tables("CLIENTES")) Is Nothing) Then
                MyBase.Tables.Add(New CLIENTESDataTable(ds.Tables("CLIENTES")))
            End If
            If (Not (ds.Tables("FORNECEDORES")) Is Nothing) Then
                MyBase.Tables.Add(New FORNECEDORESDataTable(ds.Tables("FORNECEDORES")))
            End If
            If (Not (ds.Tables("GRUPOS_CLIENTES")) Is Nothing) Then
                MyBase.Tables.Add(New GRUPOS_CLIENTESDataTable(ds.Tables("GRUPOS_CLIENTES")))
            End If
            If (Not (ds.Tables("TIPO_MOEDA")) Is Nothing) Then
                MyBase.Tables.Add(New TIPO_MOEDADataTable(ds.Tables("TIPO_MOEDA")))
            End If
            If (Not (ds.Tables("TIPO_RAPPEL")) Is Nothing) Then
                MyBase.Tables.Add(New TIPO_RAPPELDataTable(ds.Tables("TIPO_RAPPEL")))
            End If
            If (Not (ds.Tables("TIPOS_CLIENTE")) Is Nothing) Then
                MyBase.Tables.Add(New TIPOS_CLIENTEDataTable(ds.Tables("TIPOS_CLIENTE")))
            End If
            If (Not (ds.Tables("TIPOS_DESCONTOS")) Is Nothing) Then
                MyBase.Tables.Add(New TIPOS_DESCONTOSDataTable(ds.Tables("TIPOS_DESCONTOS")))
            End If
            If (Not (ds.Tables("TIPOS_IVA")) Is Nothing) Then
                MyBase.Tables.Add(New TIPOS_IVADataTable(ds.Tables("TIPOS_IVA")))
            End If
            If (Not (ds.Tables("VIATURAS")) Is Nothing) Then
                MyBase.Tables.Add(New VIATURASDataTable(ds.Tables("VIATURAS")))
            End If
            If (Not (ds.Tables("ZONAS")) Is Nothing) Then
                MyBase.Tables.Add(New ZONASDataTable(ds.Tables("ZONAS")))
            End If
            If (Not (ds.Tables("PAISES")) Is Nothing) Then
                MyBase.Tables.Add(New PAISESDataTable(ds.Tables("PAISES")))
            End If
            If (Not (ds.Tables("DEPARTAMENTOS")) Is Nothing) Then
                MyBase.Tables.Add(New DEPARTAMENTOSDataTable(ds.Tables("DEPARTAMENTOS")))
            End If
            If (Not (ds.Tables("FUNCIONARIOS")) Is Nothing) Then
                MyBase.Tables.Add(New FUNCIONARIOSDataTable(ds.Tables("FUNCIONARIOS")))
            End If
            If (Not (ds.Tables("COND_PAGAMENTO")) Is Nothing) Then
                MyBase.Tables.Add(New COND_PAGAMENTODataTable(ds.Tables("COND_PAGAMENTO")))
            End If
            If (Not (ds.Tables("ON_USERS")) Is Nothing) Then
                MyBase.Tables.Add(New ON_USERSDataTable(ds.Tables("ON_USERS")))
            End If
            If (Not (ds.Tables("ARMAZENS")) Is Nothing) Then
                MyBase.Tables.Add(New ARMAZENSDataTable(ds.Tables("ARMAZENS")))
            End If
            If (Not (ds.Tables("CAVALETES")) Is Nothing) Then
                MyBase.Tables.Add(New CAVALETESDataTable(ds.Tables("CAVALETES")))
            End If
            If (Not (ds.Tables("CORES")) Is Nothing) Then
                MyBase.Tables.Add(New CORESDataTable(ds.Tables("CORES")))
            End If
            If (Not (ds.Tables("UMEDIDA")) Is Nothing) Then
                MyBase.Tables.Add(New UMEDIDADataTable(ds.Tables("UMEDIDA")))
            End If
            If (Not (ds.Tables("PRODUTOS")) Is Nothing) Then
                MyBase.Tables.Add(New PRODUTOSDataTable(ds.Tables("PRODUTOS")))
            End If
            If (Not (ds.Tables("MODO_CALCULO")) Is Nothing) Then
                MyBase.Tables.Add(New MODO_CALCULODataTable(ds.Tables("MODO_CALCULO")))
            End If
            If (Not (ds.Tables("AGDIMENSIONAIS")) Is Nothing) Then
                MyBase.Tables.Add(New AGDIMENSIONAISDataTable(ds.Tables("AGDIMENSIONAIS")))
            End If
            If (Not (ds.Tables("AGFORMAS")) Is Nothing) Then
                MyBase.Tables.Add(New AGFORMASDataTable(ds.Tables("AGFORMAS")))
            End If
            If (Not (ds.Tables("TRANSFORM_CB")) Is Nothing) Then
                MyBase.Tables.Add(New TRANSFORM_CBDataTable(ds.Tables("TRANSFORM_CB")))
            End If
            If (Not (ds.Tables("TRANSFORM_LN")) Is Nothing) Then
                MyBase.Tables.Add(New TRANSFORM_LNDataTable(ds.Tables("TRANSFORM_LN")))
            End If
            If (Not (ds.Tables("TIPOS_TRANSFORM")) Is Nothing) Then
                MyBase.Tables.Add(New TIPOS_TRANSFORMDataTable(ds.Tables("TIPOS_TRANSFORM")))
            End If
            If (Not (ds.Tables("CATEGORIAS")) Is Nothing) Then
                MyBase.Tables.Add(New CATEGORIASDataTable(ds.Tables("CATEGORIAS")))
            End If
            If (Not (ds.Tables("ABRVDOCS")) Is Nothing) Then
                MyBase.Tables.Add(New ABRVDOCSDataTable(ds.Tables("ABRVDOCS")))
            End If
            If (Not (ds.Tables("LOTES_CB")) Is Nothing) Then
                MyBase.Tables.Add(New LOTES_CBDataTable(ds.Tables("LOTES_CB")))
            End If
            If (Not (ds.Tables("LOTES_LN")) Is Nothing) Then
                MyBase.Tables.Add(New LOTES_LNDataTable(ds.Tables("LOTES_LN")))
            End If
            If (Not (ds.Tables("Produto_a_produzir")) Is Nothing) Then
                MyBase.Tables.Add(New Produto_a_produzirDataTable(ds.Tables("Produto_a_produzir")))
            End If
            If (Not (ds.Tables("Produto_Produzido")) Is Nothing) Then
                MyBase.Tables.Add(New Produto_ProduzidoDataTable(ds.Tables("Produto_Produzido")))
            End If
            If (Not (ds.Tables("A_Produzir_Cliente")) Is Nothing) Then
                MyBase.Tables.Add(New A_Produzir_ClienteDataTable(ds.Tables("A_Produzir_Cliente")))
            End If
            If (Not (ds.Tables("Produzido_Cliente")) Is Nothing) Then
                MyBase.Tables.Add(New Produzido_ClienteDataTable(ds.Tables("Produzido_Cliente")))
            End If
            If (Not (ds.Tables("ORDEM_PROD_MAN_CB")) Is Nothing) Then
                MyBase.Tables.Add(New ORDEM_PROD_MAN_CBDataTable(ds.Tables("ORDEM_PROD_MAN_CB")))
            End If
            If (Not (ds.Tables("ORDEM_PROD_MAN_LN")) Is Nothing) Then
                MyBase.Tables.Add(New ORDEM_PROD_MAN_LNDataTable(ds.Tables("ORDEM_PROD_MAN_LN")))
            End If
            If (Not (ds.Tables("ORDEM_WORK_MAN_CB")) Is Nothing) Then
                MyBase.Tables.Add(New ORDEM_WORK_MAN_CBDataTable(ds.Tables("ORDEM_WORK_MAN_CB")))
            End If
            If (Not (ds.Tables("ORDEM_WORK_MAN_LN")) Is Nothing) Then
                MyBase.Tables.Add(New ORDEM_WORK_MAN_LNDataTable(ds.Tables("ORDEM_WORK_MAN_LN")))
            End If
            If (Not (ds.Tables("A_Produzir_Cliente_MAN")) Is Nothing) Then
                MyBase.Tables.Add(New A_Produzir_Cliente_MANDataTable(ds.Tables("A_Produzir_Cliente_MAN")))
            End If
            If (Not (ds.Tables("Produto_a_Produzir_MAN")) Is Nothing) Then
                MyBase.Tables.Add(New Produto_a_Produzir_MANDataTable(ds.Tables("Produto_a_Produzir_MAN")))
            End If
            If (Not (ds.Tables("Produto_Produzido_MAN")) Is Nothing) Then
                MyBase.Tables.Add(New Produto_Produzido_MANDataTable(ds.Tables("Produto_Produzido_MAN")))
            End If
            If (Not (ds.Tables("Produzido_Cliente_MAN")) Is Nothing) Then
                MyBase.Tables.Add(New Produzido_Cliente_MANDataTable(ds.Tables("Produzido_Cliente_MAN")))
            End If
            If (Not (ds.Tables("DELETEPASS")) Is Nothing) Then
                MyBase.Tables.Add(New DELETEPASSDataTable(ds.Tables("DELETEPASS")))
            End If
            If (Not (ds.Tables("CAPACIDADES_PROD")) Is Nothing) Then
                MyBase.Tables.Add(New CAPACIDADES_PRODDataTable(ds.Tables("CAPACIDADES_PROD")))
            End If
            If (Not (ds.Tables("CONFIGURACOES")) Is Nothing) Then
                MyBase.Tables.Add(New CONFIGURACOESDataTable(ds.Tables("CONFIGURACOES")))
            End If
            If (Not (ds.Tables("PRODUTOS_FORNECEDORES")) Is Nothing) Then
                MyBase.Tables.Add(New PRODUTOS_FORNECEDORESDataTable(ds.Tables("PRODUTOS_FORNECEDORES")))
            End If
            If (Not (ds.Tables("RECIBOS_CB")) Is Nothing) Then
                MyBase.Tables.Add(New RECIBOS_CBDataTable(ds.Tables("RECIBOS_CB")))
            End If
            If (Not (ds.Tables("RECIBOS_LN")) Is Nothing) Then
                MyBase.Tables.Add(New RECIBOS_LNDataTable(ds.Tables("RECIBOS_LN")))
            End If
            If (Not (ds.Tables("RECIBOS_FOR_LN")) Is Nothing) Then
                MyBase.Tables.Add(New RECIBOS_FOR_LNDataTable(ds.Tables("RECIBOS_FOR_LN")))
            End If
            If (Not (ds.Tables("RECIBOS_FOR_CB")) Is Nothing) Then
                MyBase.Tables.Add(New RECIBOS_FOR_CBDataTable(ds.Tables("RECIBOS_FOR_CB")))
            End If
            If (Not (ds.Tables("OBRAS")) Is Nothing) Then
                MyBase.Tables.Add(New OBRASDataTable(ds.Tables("OBRAS")))
            End If
            If (Not (ds.Tables("PRODUTOS_CLIENTES")) Is Nothing) Then
                MyBase.Tables.Add(New PRODUTOS_CLIENTESDataTable(ds.Tables("PRODUTOS_CLIENTES")))
            End If
            If (Not (ds.Tables("MOLDES_CB")) Is Nothing) Then
                MyBase.Tables.Add(New MOLDES_CBDataTable(ds.Tables("MOLDES_CB")))
            End If
            If (Not (ds.Tables("MOLDES_LN")) Is Nothing) Then
                MyBase.Tables.Add(New MOLDES_LNDataTable(ds.Tables("MOLDES_LN")))
            End If
            If (Not (ds.Tables("DOCUMENTO_CB")) Is Nothing) Then
                MyBase.Tables.Add(New DOCUMENTO_CBDataTable(ds.Tables("DOCUMENTO_CB")))
            End If
            If (Not (ds.Tables("DOCUMENTO_LN")) Is Nothing) Then
                MyBase.Tables.Add(New DOCUMENTO_LNDataTable(ds.Tables("DOCUMENTO_LN")))
            End If
            If (Not (ds.Tables("DOCUMENTO_WORK_CB")) Is Nothing) Then
                MyBase.Tables.Add(New DOCUMENTO_WORK_CBDataTable(ds.Tables("DOCUMENTO_WORK_CB")))
            End If
            If (Not (ds.Tables("DOCUMENTO_WORK_LN")) Is Nothing) Then
                MyBase.Tables.Add(New DOCUMENTO_WORK_LNDataTable(ds.Tables("DOCUMENTO_WORK_LN")))
            End If
            If (Not (ds.Tables("DOCUMENTO_B")) Is Nothing) Then
                MyBase.Tables.Add(New DOCUMENTO_BDataTable(ds.Tables("DOCUMENTO_B")))
            End If
            If (Not (ds.Tables("TIPOS_DOCUMENTOS")) Is Nothing) Then
                MyBase.Tables.Add(New TIPOS_DOCUMENTOSDataTable(ds.Tables("TIPOS_DOCUMENTOS")))
            End If
            If (Not (ds.Tables("PERFIL_VD_DOCUMENTO")) Is Nothing) Then
                MyBase.Tables.Add(New PERFIL_VD_DOCUMENTODataTable(ds.Tables("PERFIL_VD_DOCUMENTO")))
            End If
            If (Not (ds.Tables("DOCUMENTO_WORK_LN_2")) Is Nothing) Then
                MyBase.Tables.Add(New DOCUMENTO_WORK_LN_2DataTable(ds.Tables("DOCUMENTO_WORK_LN_2")))
            End If
            If (Not (ds.Tables("DOCUMENTO_WORK_LN_3")) Is Nothing) Then
                MyBase.Tables.Add(New DOCUMENTO_WORK_LN_3DataTable(ds.Tables("DOCUMENTO_WORK_LN_3")))
            End If
            If (Not (ds.Tables("TABELA_MOLDES_CB")) Is Nothing) Then
                MyBase.Tables.Add(New TABELA_MOLDES_CBDataTable(ds.Tables("TABELA_MOLDES_CB")))
            End If
            If (Not (ds.Tables("TABELA_MOLDES_LN")) Is Nothing) Then
                MyBase.Tables.Add(New TABELA_MOLDES_LNDataTable(ds.Tables("TABELA_MOLDES_LN")))
            End If
            If (Not (ds.Tables("SMSS")) Is Nothing) Then
                MyBase.Tables.Add(New SMSSDataTable(ds.Tables("SMSS")))
            End If
            If (Not (ds.Tables("FABRICANTES_MAQUINAS")) Is Nothing) Then
                MyBase.Tables.Add(New FABRICANTES_MAQUINASDataTable(ds.Tables("FABRICANTES_MAQUINAS")))
            End If
            If (Not (ds.Tables("MAQUINAS")) Is Nothing) Then
                MyBase.Tables.Add(New MAQUINASDataTable(ds.Tables("MAQUINAS")))
            End If
            If (Not (ds.Tables("LINHA_MAQUINAS")) Is Nothing) Then
                MyBase.Tables.Add(New LINHA_MAQUINASDataTable(ds.Tables("LINHA_MAQUINAS")))
            End If
            If (Not (ds.Tables("View_Maquinas")) Is Nothing) Then
                MyBase.Tables.Add(New View_MaquinasDataTable(ds.Tables("View_Maquinas")))
            End If
            If (Not (ds.Tables("Optimizacoes")) Is Nothing) Then
                MyBase.Tables.Add(New OptimizacoesDataTable(ds.Tables("Optimizacoes")))
            End If
            If (Not (ds.Tables("SheetInfo")) Is Nothing) Then
                MyBase.Tables.Add(New SheetInfoDataTable(ds.Tables("SheetInfo")))
            End If
            If (Not (ds.Tables("Piece")) Is Nothing) Then
                MyBase.Tables.Add(New PieceDataTable(ds.Tables("Piece")))
            End If
            If (Not (ds.Tables("Waste")) Is Nothing) Then
                MyBase.Tables.Add(New WasteDataTable(ds.Tables("Waste")))
            End If
            If (Not (ds.Tables("Cut")) Is Nothing) Then
                MyBase.Tables.Add(New CutDataTable(ds.Tables("Cut")))
            End If
            Me.DataSetName = ds.DataSetName
            Me.Prefix = ds.Prefix
            Me.Namespace = ds.Namespace
            Me.Locale = ds.Locale
            Me.CaseSensitive = ds.CaseSensitive
            Me.EnforceConstraints = ds.EnforceConstraints
            Me.Merge(ds, False, Global.System.Data.MissingSchemaAction.Add)
            Me.InitVars
        Else
            Me.ReadXml(reader)
            Me.InitVars
        End If
    End Sub
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Protected Overrides Function GetSchemaSerializable() As Global.System.Xml.Schema.XmlSchema
        Dim stream As Global.System.IO.MemoryStream = New Global.System.IO.MemoryStream
        Me.WriteXmlSchema(New Global.System.Xml.XmlTextWriter(stream, Nothing))
        stream.Position = 0
        Return Global.System.Xml.Schema.XmlSchema.Read(New Global.System.Xml.XmlTextReader(stream), Nothing)
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Friend Overloads Sub InitVars()
        Me.InitVars(True)
    End Sub
    
End Class
