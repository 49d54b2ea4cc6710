Partial Public Class BrirobexDataset
    Inherits Global.System.Data.DataSet
    
    Partial Public Class DOCUMENTO_CBRow
        Inherits Global.System.Data.DataRow
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsCodOPNCNull() As Boolean
            Return Me.IsNull(Me.tableDOCUMENTO_CB.CodOPNCColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetCodOPNCNull()
            Me(Me.tableDOCUMENTO_CB.CodOPNCColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsExport_OPMNull() As Boolean
            Return Me.IsNull(Me.tableDOCUMENTO_CB.Export_OPMColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetExport_OPMNull()
            Me(Me.tableDOCUMENTO_CB.Export_OPMColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsCodOPMNull() As Boolean
            Return Me.IsNull(Me.tableDOCUMENTO_CB.CodOPMColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetCodOPMNull()
            Me(Me.tableDOCUMENTO_CB.CodOPMColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsTotal_VDNull() As Boolean
            Return Me.IsNull(Me.tableDOCUMENTO_CB.Total_VDColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetTotal_VDNull()
            Me(Me.tableDOCUMENTO_CB.Total_VDColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsCod_ObraNull() As Boolean
            Return Me.IsNull(Me.tableDOCUMENTO_CB.Cod_ObraColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetCod_ObraNull()
            Me(Me.tableDOCUMENTO_CB.Cod_ObraColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsViaturaNull() As Boolean
            Return Me.IsNull(Me.tableDOCUMENTO_CB.ViaturaColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetViaturaNull()
            Me(Me.tableDOCUMENTO_CB.ViaturaColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsLocal_CargaNull() As Boolean
            Return Me.IsNull(Me.tableDOCUMENTO_CB.Local_CargaColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetLocal_CargaNull()
            Me(Me.tableDOCUMENTO_CB.Local_CargaColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsLocal_DescargaNull() As Boolean
            Return Me.IsNull(Me.tableDOCUMENTO_CB.Local_DescargaColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetLocal_DescargaNull()
            Me(Me.tableDOCUMENTO_CB.Local_DescargaColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsData_CargaNull() As Boolean
            Return Me.IsNull(Me.tableDOCUMENTO_CB.Data_CargaColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetData_CargaNull()
            Me(Me.tableDOCUMENTO_CB.Data_CargaColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsHora_CargaNull() As Boolean
            Return Me.IsNull(Me.tableDOCUMENTO_CB.Hora_CargaColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetHora_CargaNull()
            Me(Me.tableDOCUMENTO_CB.Hora_CargaColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsNomeNull() As Boolean
            Return Me.IsNull(Me.tableDOCUMENTO_CB.NomeColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetNomeNull()
            Me(Me.tableDOCUMENTO_CB.NomeColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsMoradaNull() As Boolean
            Return Me.IsNull(Me.tableDOCUMENTO_CB.MoradaColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetMoradaNull()
            Me(Me.tableDOCUMENTO_CB.MoradaColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsLocalidadeNull() As Boolean
            Return Me.IsNull(Me.tableDOCUMENTO_CB.LocalidadeColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetLocalidadeNull()
            Me(Me.tableDOCUMENTO_CB.LocalidadeColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsCod_PostalNull() As Boolean
            Return Me.IsNull(Me.tableDOCUMENTO_CB.Cod_PostalColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetCod_PostalNull()
            Me(Me.tableDOCUMENTO_CB.Cod_PostalColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsCidadeNull() As Boolean
            Return Me.IsNull(Me.tableDOCUMENTO_CB.CidadeColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetCidadeNull()
            Me(Me.tableDOCUMENTO_CB.CidadeColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsPaisNull() As Boolean
            Return Me.IsNull(Me.tableDOCUMENTO_CB.PaisColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetPaisNull()
            Me(Me.tableDOCUMENTO_CB.PaisColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsMesmo_DestinoNull() As Boolean
            Return Me.IsNull(Me.tableDOCUMENTO_CB.Mesmo_DestinoColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetMesmo_DestinoNull()
            Me(Me.tableDOCUMENTO_CB.Mesmo_DestinoColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsTipo_DocNull() As Boolean
            Return Me.IsNull(Me.tableDOCUMENTO_CB.Tipo_DocColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetTipo_DocNull()
            Me(Me.tableDOCUMENTO_CB.Tipo_DocColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsCriadoNull() As Boolean
            Return Me.IsNull(Me.tableDOCUMENTO_CB.CriadoColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetCriadoNull()
            Me(Me.tableDOCUMENTO_CB.CriadoColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsCodOrcNull() As Boolean
            Return Me.IsNull(Me.tableDOCUMENTO_CB.CodOrcColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetCodOrcNull()
            Me(Me.tableDOCUMENTO_CB.CodOrcColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsExport_ORCNull() As Boolean
            Return Me.IsNull(Me.tableDOCUMENTO_CB.Export_ORCColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetExport_ORCNull()
            Me(Me.tableDOCUMENTO_CB.Export_ORCColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsCodOPMTNull() As Boolean
            Return Me.IsNull(Me.tableDOCUMENTO_CB.CodOPMTColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetCodOPMTNull()
            Me(Me.tableDOCUMENTO_CB.CodOPMTColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsExport_OPMTNull() As Boolean
            Return Me.IsNull(Me.tableDOCUMENTO_CB.Export_OPMTColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetExport_OPMTNull()
            Me(Me.tableDOCUMENTO_CB.Export_OPMTColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsCodNTDNull() As Boolean
            Return Me.IsNull(Me.tableDOCUMENTO_CB.CodNTDColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetCodNTDNull()
            Me(Me.tableDOCUMENTO_CB.CodNTDColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsExport_NTDNull() As Boolean
            Return Me.IsNull(Me.tableDOCUMENTO_CB.Export_NTDColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetExport_NTDNull()
            Me(Me.tableDOCUMENTO_CB.Export_NTDColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsCodNTCNull() As Boolean
            Return Me.IsNull(Me.tableDOCUMENTO_CB.CodNTCColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetCodNTCNull()
            Me(Me.tableDOCUMENTO_CB.CodNTCColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsExport_NTCNull() As Boolean
            Return Me.IsNull(Me.tableDOCUMENTO_CB.Export_NTCColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetExport_NTCNull()
            Me(Me.tableDOCUMENTO_CB.Export_NTCColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsCodVNDNull() As Boolean
            Return Me.IsNull(Me.tableDOCUMENTO_CB.CodVNDColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetCodVNDNull()
            Me(Me.tableDOCUMENTO_CB.CodVNDColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsExport_VNDNull() As Boolean
            Return Me.IsNull(Me.tableDOCUMENTO_CB.Export_VNDColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetExport_VNDNull()
            Me(Me.tableDOCUMENTO_CB.Export_VNDColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsProntoNull() As Boolean
            Return Me.IsNull(Me.tableDOCUMENTO_CB.ProntoColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetProntoNull()
            Me(Me.tableDOCUMENTO_CB.ProntoColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsExecutingNull() As Boolean
            Return Me.IsNull(Me.tableDOCUMENTO_CB.ExecutingColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetExecutingNull()
            Me(Me.tableDOCUMENTO_CB.ExecutingColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsOptimizadoNull() As Boolean
            Return Me.IsNull(Me.tableDOCUMENTO_CB.OptimizadoColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetOptimizadoNull()
            Me(Me.tableDOCUMENTO_CB.OptimizadoColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsAreaOptzNull() As Boolean
            Return Me.IsNull(Me.tableDOCUMENTO_CB.AreaOptzColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetAreaOptzNull()
            Me(Me.tableDOCUMENTO_CB.AreaOptzColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsCodDEVNull() As Boolean
            Return Me.IsNull(Me.tableDOCUMENTO_CB.CodDEVColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetCodDEVNull()
            Me(Me.tableDOCUMENTO_CB.CodDEVColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsExport_DEVNull() As Boolean
            Return Me.IsNull(Me.tableDOCUMENTO_CB.Export_DEVColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetExport_DEVNull()
            Me(Me.tableDOCUMENTO_CB.Export_DEVColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsCodEMPNull() As Boolean
            Return Me.IsNull(Me.tableDOCUMENTO_CB.CodEMPColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetCodEMPNull()
            Me(Me.tableDOCUMENTO_CB.CodEMPColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsExport_EMPNull() As Boolean
            Return Me.IsNull(Me.tableDOCUMENTO_CB.Export_EMPColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetExport_EMPNull()
            Me(Me.tableDOCUMENTO_CB.Export_EMPColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsCodENCNull() As Boolean
            Return Me.IsNull(Me.tableDOCUMENTO_CB.CodENCColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetCodENCNull()
            Me(Me.tableDOCUMENTO_CB.CodENCColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsExport_ENCNull() As Boolean
            Return Me.IsNull(Me.tableDOCUMENTO_CB.Export_ENCColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetExport_ENCNull()
            Me(Me.tableDOCUMENTO_CB.Export_ENCColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsLiquidadoNull() As Boolean
            Return Me.IsNull(Me.tableDOCUMENTO_CB.LiquidadoColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetLiquidadoNull()
            Me(Me.tableDOCUMENTO_CB.LiquidadoColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsCodDocForNull() As Boolean
            Return Me.IsNull(Me.tableDOCUMENTO_CB.CodDocForColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetCodDocForNull()
            Me(Me.tableDOCUMENTO_CB.CodDocForColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsDataDocForNull() As Boolean
            Return Me.IsNull(Me.tableDOCUMENTO_CB.DataDocForColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetDataDocForNull()
            Me(Me.tableDOCUMENTO_CB.DataDocForColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsVendedorNull() As Boolean
            Return Me.IsNull(Me.tableDOCUMENTO_CB.VendedorColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetVendedorNull()
            Me(Me.tableDOCUMENTO_CB.VendedorColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsExportContNull() As Boolean
            Return Me.IsNull(Me.tableDOCUMENTO_CB.ExportContColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetExportContNull()
            Me(Me.tableDOCUMENTO_CB.ExportContColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsEmitirNull() As Boolean
            Return Me.IsNull(Me.tableDOCUMENTO_CB.EmitirColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetEmitirNull()
            Me(Me.tableDOCUMENTO_CB.EmitirColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsArea_Total_OptzNull() As Boolean
            Return Me.IsNull(Me.tableDOCUMENTO_CB.Area_Total_OptzColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetArea_Total_OptzNull()
            Me(Me.tableDOCUMENTO_CB.Area_Total_OptzColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsPeso_Total_OptzNull() As Boolean
            Return Me.IsNull(Me.tableDOCUMENTO_CB.Peso_Total_OptzColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetPeso_Total_OptzNull()
            Me(Me.tableDOCUMENTO_CB.Peso_Total_OptzColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsCod_NCNull() As Boolean
            Return Me.IsNull(Me.tableDOCUMENTO_CB.Cod_NCColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetCod_NCNull()
            Me(Me.tableDOCUMENTO_CB.Cod_NCColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsExport_NCNull() As Boolean
            Return Me.IsNull(Me.tableDOCUMENTO_CB.Export_NCColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetExport_NCNull()
            Me(Me.tableDOCUMENTO_CB.Export_NCColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsTotal_MLNull() As Boolean
            Return Me.IsNull(Me.tableDOCUMENTO_CB.Total_MLColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetTotal_MLNull()
            Me(Me.tableDOCUMENTO_CB.Total_MLColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsData_ConclusaoNull() As Boolean
            Return Me.IsNull(Me.tableDOCUMENTO_CB.Data_ConclusaoColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetData_ConclusaoNull()
            Me(Me.tableDOCUMENTO_CB.Data_ConclusaoColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsExport_FT_FCNull() As Boolean
            Return Me.IsNull(Me.tableDOCUMENTO_CB.Export_FT_FCColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetExport_FT_FCNull()
            Me(Me.tableDOCUMENTO_CB.Export_FT_FCColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsCodFT_FCNull() As Boolean
            Return Me.IsNull(Me.tableDOCUMENTO_CB.CodFT_FCColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetCodFT_FCNull()
            Me(Me.tableDOCUMENTO_CB.CodFT_FCColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsExport_GRM_FCNull() As Boolean
            Return Me.IsNull(Me.tableDOCUMENTO_CB.Export_GRM_FCColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetExport_GRM_FCNull()
            Me(Me.tableDOCUMENTO_CB.Export_GRM_FCColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsCodGRM_FCNull() As Boolean
            Return Me.IsNull(Me.tableDOCUMENTO_CB.CodGRM_FCColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetCodGRM_FCNull()
            Me(Me.tableDOCUMENTO_CB.CodGRM_FCColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsExport_GT_FCNull() As Boolean
            Return Me.IsNull(Me.tableDOCUMENTO_CB.Export_GT_FCColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetExport_GT_FCNull()
            Me(Me.tableDOCUMENTO_CB.Export_GT_FCColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsCodGT_FCNull() As Boolean
            Return Me.IsNull(Me.tableDOCUMENTO_CB.CodGT_FCColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetCodGT_FCNull()
            Me(Me.tableDOCUMENTO_CB.CodGT_FCColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsExport_GTO_FCNull() As Boolean
            Return Me.IsNull(Me.tableDOCUMENTO_CB.Export_GTO_FCColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetExport_GTO_FCNull()
            Me(Me.tableDOCUMENTO_CB.Export_GTO_FCColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsCodGTO_FCNull() As Boolean
            Return Me.IsNull(Me.tableDOCUMENTO_CB.CodGTO_FCColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetCodGTO_FCNull()
            Me(Me.tableDOCUMENTO_CB.CodGTO_FCColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsExport_VND_FCNull() As Boolean
            Return Me.IsNull(Me.tableDOCUMENTO_CB.Export_VND_FCColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetExport_VND_FCNull()
            Me(Me.tableDOCUMENTO_CB.Export_VND_FCColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsCodVND_FCNull() As Boolean
            Return Me.IsNull(Me.tableDOCUMENTO_CB.CodVND_FCColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetCodVND_FCNull()
            Me(Me.tableDOCUMENTO_CB.CodVND_FCColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsInvoiceStatusNull() As Boolean
            Return Me.IsNull(Me.tableDOCUMENTO_CB.InvoiceStatusColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetInvoiceStatusNull()
            Me(Me.tableDOCUMENTO_CB.InvoiceStatusColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsHashNull() As Boolean
            Return Me.IsNull(Me.tableDOCUMENTO_CB.HashColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetHashNull()
            Me(Me.tableDOCUMENTO_CB.HashColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsHashControlNull() As Boolean
            Return Me.IsNull(Me.tableDOCUMENTO_CB.HashControlColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetHashControlNull()
            Me(Me.tableDOCUMENTO_CB.HashControlColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsContenciosoNull() As Boolean
            Return Me.IsNull(Me.tableDOCUMENTO_CB.ContenciosoColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetContenciosoNull()
            Me(Me.tableDOCUMENTO_CB.ContenciosoColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsVPendenteNull() As Boolean
            Return Me.IsNull(Me.tableDOCUMENTO_CB.VPendenteColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetVPendenteNull()
            Me(Me.tableDOCUMENTO_CB.VPendenteColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsDataVencimentoNull() As Boolean
            Return Me.IsNull(Me.tableDOCUMENTO_CB.DataVencimentoColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetDataVencimentoNull()
            Me(Me.tableDOCUMENTO_CB.DataVencimentoColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsExport_XMLNull() As Boolean
            Return Me.IsNull(Me.tableDOCUMENTO_CB.Export_XMLColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetExport_XMLNull()
            Me(Me.tableDOCUMENTO_CB.Export_XMLColumn) = Global.System.Convert.DBNull
        End Sub
    End Class
    
End Class
