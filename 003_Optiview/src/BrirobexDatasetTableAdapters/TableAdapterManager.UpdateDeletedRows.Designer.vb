Namespace BrirobexDatasetTableAdapters
    
    Partial Public Class TableAdapterManager
        Inherits Global.System.ComponentModel.Component
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Private Function UpdateDeletedRows(ByVal dataSet As BrirobexDataset, ByVal allChangedRows As Global.System.Collections.Generic.List(Of Global.System.Data.DataRow)) As Integer
            Dim result As Integer = 0
            If (Not (Me._oRDEM_WORK_MAN_LNTableAdapter) Is Nothing) Then
                Dim changedRows() As Global.System.Data.DataRow = dataSet.ORDEM_WORK_MAN_LN.Select(Nothing, Nothing, Global.System.Data.DataViewRowState.Deleted)
                If ((Not (changedRows) Is Nothing)  _
                            AndAlso (0 < changedRows.Length)) Then
                    result = (result + Me._oRDEM_WORK_MAN_LNTableAdapter.Update(changedRows))
                    allChangedRows.AddRange(changedRows)
                End If
            End If
            If (Not (Me._oRDEM_PROD_MAN_LNTableAdapter) Is Nothing) Then
                Dim changedRows() As Global.System.Data.DataRow = dataSet.ORDEM_PROD_MAN_LN.Select(Nothing, Nothing, Global.System.Data.DataViewRowState.Deleted)
                If ((Not (changedRows) Is Nothing)  _
                            AndAlso (0 < changedRows.Length)) Then
                    result = (result + Me._oRDEM_PROD_MAN_LNTableAdapter.Update(changedRows))
                    allChangedRows.AddRange(changedRows)
                End If
            End If
            If (Not (Me._cONFIGURACOESTableAdapter) Is Nothing) Then
                Dim changedRows() As Global.System.Data.DataRow = dataSet.CONFIGURACOES.Select(Nothing, Nothing, Global.System.Data.DataViewRowState.Deleted)
                If ((Not (changedRows) Is Nothing)  _
                            AndAlso (0 < changedRows.Length)) Then
                    result = (result + Me._cONFIGURACOESTableAdapter.Update(changedRows))
                    allChangedRows.AddRange(changedRows)
                End If
            End If
            If (Not (Me._pRODUTOS_FORNECEDORESTableAdapter) Is Nothing) Then
                Dim changedRows() As Global.System.Data.DataRow = dataSet.PRODUTOS_FORNECEDORES.Select(Nothing, Nothing, Global.System.Data.DataViewRowState.Deleted)
                If ((Not (changedRows) Is Nothing)  _
                            AndAlso (0 < changedRows.Length)) Then
                    result = (result + Me._pRODUTOS_FORNECEDORESTableAdapter.Update(changedRows))
                    allChangedRows.AddRange(changedRows)
                End If
            End If
            If (Not (Me._rECIBOS_LNTableAdapter) Is Nothing) Then
                Dim changedRows() As Global.System.Data.DataRow = dataSet.RECIBOS_LN.Select(Nothing, Nothing, Global.System.Data.DataViewRowState.Deleted)
                If ((Not (changedRows) Is Nothing)  _
                            AndAlso (0 < changedRows.Length)) Then
                    result = (result + Me._rECIBOS_LNTableAdapter.Update(changedRows))
                    allChangedRows.AddRange(changedRows)
                End If
            End If
            If (Not (Me._dELETEPASSTableAdapter) Is Nothing) Then
                Dim changedRows() As Global.System.Data.DataRow = dataSet.DELETEPASS.Select(Nothing, Nothing, Global.System.Data.DataViewRowState.Deleted)
                If ((Not (changedRows) Is Nothing)  _
                            AndAlso (0 < changedRows.Length)) Then
                    result = (result + Me._dELETEPASSTableAdapter.Update(changedRows))
                    allChangedRows.AddRange(changedRows)
                End If
            End If
            If (Not (Me._cAPACIDADES_PRODTableAdapter) Is Nothing) Then
                Dim changedRows() As Global.System.Data.DataRow = dataSet.CAPACIDADES_PROD.Select(Nothing, Nothing, Global.System.Data.DataViewRowState.Deleted)
                If ((Not (changedRows) Is Nothing)  _
                            AndAlso (0 < changedRows.Length)) Then
                    result = (result + Me._cAPACIDADES_PRODTableAdapter.Update(changedRows))
                    allChangedRows.AddRange(changedRows)
                End If
            End If
            If (Not (Me._tIPOS_DESCONTOSTableAdapter) Is Nothing) Then
                Dim changedRows() As Global.System.Data.DataRow = dataSet.TIPOS_DESCONTOS.Select(Nothing, Nothing, Global.System.Data.DataViewRowState.Deleted)
                If ((Not (changedRows) Is Nothing)  _
                            AndAlso (0 < changedRows.Length)) Then
                    result = (result + Me._tIPOS_DESCONTOSTableAdapter.Update(changedRows))
                    allChangedRows.AddRange(changedRows)
                End If
            End If
            If (Not (Me._vIATURASTableAdapter) Is Nothing) Then
                Dim changedRows() As Global.System.Data.DataRow = dataSet.VIATURAS.Select(Nothing, Nothing, Global.System.Data.DataViewRowState.Deleted)
                If ((Not (changedRows) Is Nothing)  _
                            AndAlso (0 < changedRows.Length)) Then
                    result = (result + Me._vIATURASTableAdapter.Update(changedRows))
                    allChangedRows.AddRange(changedRows)
                End If
            End If
            If (Not (Me._fUNCIONARIOSTableAdapter) Is Nothing) Then
                Dim changedRows() As Global.System.Data.DataRow = dataSet.FUNCIONARIOS.Select(Nothing, Nothing, Global.System.Data.DataViewRowState.Deleted)
                If ((Not (changedRows) Is Nothing)  _
                            AndAlso (0 < changedRows.Length)) Then
                    result = (result + Me._fUNCIONARIOSTableAdapter.Update(changedRows))
                    allChangedRows.AddRange(changedRows)
                End If
            End If
            If (Not (Me._cLIENTESTableAdapter) Is Nothing) Then
                Dim changedRows() As Global.System.Data.DataRow = dataSet.CLIENTES.Select(Nothing, Nothing, Global.System.Data.DataViewRowState.Deleted)
                If ((Not (changedRows) Is Nothing)  _
                            AndAlso (0 < changedRows.Length)) Then
                    result = (result + Me._cLIENTESTableAdapter.Update(changedRows))
                    allChangedRows.AddRange(changedRows)
                End If
            End If
            If (Not (Me._gRUPOS_CLIENTESTableAdapter) Is Nothing) Then
                Dim changedRows() As Global.System.Data.DataRow = dataSet.GRUPOS_CLIENTES.Select(Nothing, Nothing, Global.System.Data.DataViewRowState.Deleted)
                If ((Not (changedRows) Is Nothing)  _
                            AndAlso (0 < changedRows.Length)) Then
                    result = (result + Me._gRUPOS_CLIENTESTableAdapter.Update(changedRows))
                    allChangedRows.AddRange(changedRows)
                End If
            End If
            If (Not (Me._tIPOS_CLIENTETableAdapter) Is Nothing) Then
                Dim changedRows() As Global.System.Data.DataRow = dataSet.TIPOS_CLIENTE.Select(Nothing, Nothing, Global.System.Data.DataViewRowState.Deleted)
                If ((Not (changedRows) Is Nothing)  _
                            AndAlso (0 < changedRows.Length)) Then
                    result = (result + Me._tIPOS_CLIENTETableAdapter.Update(changedRows))
                    allChangedRows.AddRange(changedRows)
                End If
            End If
            If (Not (Me._oN_USERSTableAdapter) Is Nothing) Then
                Dim changedRows() As Global.System.Data.DataRow = dataSet.ON_USERS.Select(Nothing, Nothing, Global.System.Data.DataViewRowState.Deleted)
                If ((Not (changedRows) Is Nothing)  _
                            AndAlso (0 < changedRows.Length)) Then
                    result = (result + Me._oN_USERSTableAdapter.Update(changedRows))
                    allChangedRows.AddRange(changedRows)
                End If
            End If
            If (Not (Me._aBRVDOCSTableAdapter) Is Nothing) Then
                Dim changedRows() As Global.System.Data.DataRow = dataSet.ABRVDOCS.Select(Nothing, Nothing, Global.System.Data.DataViewRowState.Deleted)
                If ((Not (changedRows) Is Nothing)  _
                            AndAlso (0 < changedRows.Length)) Then
                    result = (result + Me._aBRVDOCSTableAdapter.Update(changedRows))
                    allChangedRows.AddRange(changedRows)
                End If
            End If
            If (Not (Me._lOTES_LNTableAdapter) Is Nothing) Then
                Dim changedRows() As Global.System.Data.DataRow = dataSet.LOTES_LN.Select(Nothing, Nothing, Global.System.Data.DataViewRowState.Deleted)
                If ((Not (changedRows) Is Nothing)  _
                            AndAlso (0 < changedRows.Length)) Then
                    result = (result + Me._lOTES_LNTableAdapter.Update(changedRows))
                    allChangedRows.AddRange(changedRows)
                End If
            End If
            If (Not (Me._aGDIMENSIONAISTableAdapter) Is Nothing) Then
                Dim changedRows() As Global.System.Data.DataRow = dataSet.AGDIMENSIONAIS.Select(Nothing, Nothing, Global.System.Data.DataViewRowState.Deleted)
                If ((Not (changedRows) Is Nothing)  _
                            AndAlso (0 < changedRows.Length)) Then
                    result = (result + Me._aGDIMENSIONAISTableAdapter.Update(changedRows))
                    allChangedRows.AddRange(changedRows)
                End If
            End If
            If (Not (Me._aGFORMASTableAdapter) Is Nothing) Then
                Dim changedRows() As Global.System.Data.DataRow = dataSet.AGFORMAS.Select(Nothing, Nothing, Global.System.Data.DataViewRowState.Deleted)
                If ((Not (changedRows) Is Nothing)  _
                            AndAlso (0 < changedRows.Length)) Then
                    result = (result + Me._aGFORMASTableAdapter.Update(changedRows))
                    allChangedRows.AddRange(changedRows)
                End If
            End If
            If (Not (Me._tRANSFORM_LNTableAdapter) Is Nothing) Then
                Dim changedRows() As Global.System.Data.DataRow = dataSet.TRANSFORM_LN.Select(Nothing, Nothing, Global.System.Data.DataViewRowState.Deleted)
                If ((Not (changedRows) Is Nothing)  _
                            AndAlso (0 < changedRows.Length)) Then
                    result = (result + Me._tRANSFORM_LNTableAdapter.Update(changedRows))
                    allChangedRows.AddRange(changedRows)
                End If
            End If
            If (Not (Me._dOCUMENTO_WORK_LN_2TableAdapter) Is Nothing) Then
                Dim changedRows() As Global.System.Data.DataRow = dataSet.DOCUMENTO_WORK_LN_2.Select(Nothing, Nothing, Global.System.Data.DataViewRowState.Deleted)
                If ((Not (changedRows) Is Nothing)  _
                            AndAlso (0 < changedRows.Length)) Then
                    result = (result + Me._dOCUMENTO_WORK_LN_2TableAdapter.Update(changedRows))
                    allChangedRows.AddRange(changedRows)
                End If
            End If
            If (Not (Me._dOCUMENTO_WORK_LN_3TableAdapter) Is Nothing) Then
                Dim changedRows() As Global.System.Data.DataRow = dataSet.DOCUMENTO_WORK_LN_3.Select(Nothing, Nothing, Global.System.Data.DataViewRowState.Deleted)
                If ((Not (changedRows) Is Nothing)  _
                            AndAlso (0 < changedRows.Length)) Then
                    result = (result + Me._dOCUMENTO_WORK_LN_3TableAdapter.Update(changedRows))
                    allChangedRows.AddRange(changedRows)
                End If
            End If
            If (Not (Me._tABELA_MOLDES_LNTableAdapter) Is Nothing) Then
                Dim changedRows() As Global.System.Data.DataRow = dataSet.TABELA_MOLDES_LN.Select(Nothing, Nothing, Global.System.Data.DataViewRowState.Deleted)
                If ((Not (changedRows) Is Nothing)  _
                            AndAlso (0 < changedRows.Length)) Then
                    result = (result + Me._tABELA_MOLDES_LNTableAdapter.Update(changedRows))
                    allChangedRows.AddRange(changedRows)
                End If
            End If
            If (Not (Me._dOCUMENTO_BTableAdapter) Is Nothing) Then
                Dim changedRows() As Global.System.Data.DataRow = dataSet.DOCUMENTO_B.Select(Nothing, Nothing, Global.System.Data.DataViewRowState.Deleted)
                If ((Not (changedRows) Is Nothing)  _
                            AndAlso (0 < changedRows.Length)) Then
                    result = (result + Me._dOCUMENTO_BTableAdapter.Update(changedRows))
                    allChangedRows.AddRange(changedRows)
                End If
            End If
            If (Not (Me._tIPOS_DOCUMENTOSTableAdapter) Is Nothing) Then
                Dim changedRows() As Global.System.Data.DataRow = dataSet.TIPOS_DOCUMENTOS.Select(Nothing, Nothing, Global.System.Data.DataViewRowState.Deleted)
                If ((Not (changedRows) Is Nothing)  _
                            AndAlso (0 < changedRows.Length)) Then
                    result = (result + Me._tIPOS_DOCUMENTOSTableAdapter.Update(changedRows))
                    allChangedRows.AddRange(changedRows)
                End If
            End If
            If (Not (Me._pERFIL_VD_DOCUMENTOTableAdapter) Is Nothing) Then
                Dim changedRows() As Global.System.Data.DataRow = dataSet.PERFIL_VD_DOCUMENTO.Select(Nothing, Nothing, Global.System.Data.DataViewRowState.Deleted)
                If ((Not (changedRows) Is Nothing)  _
                            AndAlso (0 < changedRows.Length)) Then
                    result = (result + Me._pERFIL_VD_DOCUMENTOTableAdapter.Update(changedRows))
                    allChangedRows.AddRange(changedRows)
                End If
            End If
            If (Not (Me._pieceTableAdapter) Is Nothing) Then
                Dim changedRows() As Global.System.Data.DataRow = dataSet.Piece.Select(Nothing, Nothing, Global.System.Data.DataViewRowState.Deleted)
                If ((Not (changedRows) Is Nothing)  _
                            AndAlso (0 < changedRows.Length)) Then
                    result = (result + Me._pieceTableAdapter.Update(changedRows))
                    allChangedRows.AddRange(changedRows)
                End If
            End If
            If (Not (Me._wasteTableAdapter) Is Nothing) Then
                Dim changedRows() As Global.System.Data.DataRow = dataSet.Waste.Select(Nothing, Nothing, Global.System.Data.DataViewRowState.Deleted)
                If ((Not (changedRows) Is Nothing)  _
                            AndAlso (0 < changedRows.Length)) Then
                    result = (result + Me._wasteTableAdapter.Update(changedRows))
                    allChangedRows.AddRange(changedRows)
                End If
            End If
            If (Not (Me._sMSSTableAdapter) Is Nothing) Then
                Dim changedRows() As Global.System.Data.DataRow = dataSet.SMSS.Select(Nothing, Nothing, Global.System.Data.DataViewRowState.Deleted)
                If ((Not (changedRows) Is Nothing)  _
                            AndAlso (0 < changedRows.Length)) Then
                    result = (result + Me._sMSSTableAdapter.Update(changedRows))
                    allChangedRows.AddRange(changedRows)
                End If
            End If
            If (Not (Me._cutTableAdapter) Is Nothing) Then
                Dim changedRows() As Global.System.Data.DataRow = dataSet.Cut.Select(Nothing, Nothing, Global.System.Data.DataViewRowState.Deleted)
                If ((Not (changedRows) Is Nothing)  _
                            AndAlso (0 < changedRows.Length)) Then
                    result = (result + Me._cutTableAdapter.Update(changedRows))
                    allChangedRows.AddRange(changedRows)
                End If
            End If
            If (Not (Me._lINHA_MAQUINASTableAdapter) Is Nothing) Then
                Dim changedRows() As Global.System.Data.DataRow = dataSet.LINHA_MAQUINAS.Select(Nothing, Nothing, Global.System.Data.DataViewRowState.Deleted)
                If ((Not (changedRows) Is Nothing)  _
                            AndAlso (0 < changedRows.Length)) Then
                    result = (result + Me._lINHA_MAQUINASTableAdapter.Update(changedRows))
                    allChangedRows.AddRange(changedRows)
                End If
            End If
            If (Not (Me._pRODUTOS_CLIENTESTableAdapter) Is Nothing) Then
                Dim changedRows() As Global.System.Data.DataRow = dataSet.PRODUTOS_CLIENTES.Select(Nothing, Nothing, Global.System.Data.DataViewRowState.Deleted)
                If ((Not (changedRows) Is Nothing)  _
                            AndAlso (0 < changedRows.Length)) Then
                    result = (result + Me._pRODUTOS_CLIENTESTableAdapter.Update(changedRows))
                    allChangedRows.AddRange(changedRows)
                End If
            End If
            If (Not (Me._mOLDES_LNTableAdapter) Is Nothing) Then
                Dim changedRows() As Global.System.Data.DataRow = dataSet.MOLDES_LN.Select(Nothing, Nothing, Global.System.Data.DataViewRowState.Deleted)
                If ((Not (changedRows) Is Nothing)  _
                            AndAlso (0 < changedRows.Length)) Then
                    result = (result + Me._mOLDES_LNTableAdapter.Update(changedRows))
                    allChangedRows.AddRange(changedRows)
                End If
            End If
            If (Not (Me._oBRASTableAdapter) Is Nothing) Then
                Dim changedRows() As Global.System.Data.DataRow = dataSet.OBRAS.Select(Nothing, Nothing, Global.System.Data.DataViewRowState.Deleted)
                If ((Not (changedRows) Is Nothing)  _
                            AndAlso (0 < changedRows.Length)) Then
                    result = (result + Me._oBRASTableAdapter.Update(changedRows))
                    allChangedRows.AddRange(changedRows)
                End If
            End If
            If (Not (Me._rECIBOS_FOR_LNTableAdapter) Is Nothing) Then
                Dim changedRows() As Global.System.Data.DataRow = dataSet.RECIBOS_FOR_LN.Select(Nothing, Nothing, Global.System.Data.DataViewRowState.Deleted)
                If ((Not (changedRows) Is Nothing)  _
                            AndAlso (0 < changedRows.Length)) Then
                    result = (result + Me._rECIBOS_FOR_LNTableAdapter.Update(changedRows))
                    allChangedRows.AddRange(changedRows)
                End If
            End If
            If (Not (Me._dOCUMENTO_WORK_LNTableAdapter) Is Nothing) Then
                Dim changedRows() As Global.System.Data.DataRow = dataSet.DOCUMENTO_WORK_LN.Select(Nothing, Nothing, Global.System.Data.DataViewRowState.Deleted)
                If ((Not (changedRows) Is Nothing)  _
                            AndAlso (0 < changedRows.Length)) Then
                    result = (result + Me._dOCUMENTO_WORK_LNTableAdapter.Update(changedRows))
                    allChangedRows.AddRange(changedRows)
                End If
            End If
            If (Not (Me._pRODUTOSTableAdapter) Is Nothing) Then
                Dim changedRows() As Global.System.Data.DataRow = dataSet.PRODUTOS.Select(Nothing, Nothing, Global.System.Data.DataViewRowState.Deleted)
                If ((Not (changedRows) Is Nothing)  _
                            AndAlso (0 < changedRows.Length)) Then
                    result = (result + Me._pRODUTOSTableAdapter.Update(changedRows))
                    allChangedRows.AddRange(changedRows)
                End If
            End If
            If (Not (Me._mAQUINASTableAdapter) Is Nothing) Then
                Dim changedRows() As Global.System.Data.DataRow = dataSet.MAQUINAS.Select(Nothing, Nothing, Global.System.Data.DataViewRowState.Deleted)
                If ((Not (changedRows) Is Nothing)  _
                            AndAlso (0 < changedRows.Length)) Then
                    result = (result + Me._mAQUINASTableAdapter.Update(changedRows))
                    allChangedRows.AddRange(changedRows)
                End If
            End If
            If (Not (Me._tRANSFORM_CBTableAdapter) Is Nothing) Then
                Dim changedRows() As Global.System.Data.DataRow = dataSet.TRANSFORM_CB.Select(Nothing, Nothing, Global.System.Data.DataViewRowState.Deleted)
                If ((Not (changedRows) Is Nothing)  _
                            AndAlso (0 < changedRows.Length)) Then
                    result = (result + Me._tRANSFORM_CBTableAdapter.Update(changedRows))
                    allChangedRows.AddRange(changedRows)
                End If
            End If
            If (Not (Me._sheetInfoTableAdapter) Is Nothing) Then
                Dim changedRows() As Global.System.Data.DataRow = dataSet.SheetInfo.Select(Nothing, Nothing, Global.System.Data.DataViewRowState.Deleted)
                If ((Not (changedRows) Is Nothing)  _
                            AndAlso (0 < changedRows.Length)) Then
                    result = (result + Me._sheetInfoTableAdapter.Update(changedRows))
                    allChangedRows.AddRange(changedRows)
                End If
            End If
            If (Not (Me._rECIBOS_CBTableAdapter) Is Nothing) Then
                Dim changedRows() As Global.System.Data.DataRow = dataSet.RECIBOS_CB.Select(Nothing, Nothing, Global.System.Data.DataViewRowState.Deleted)
                If ((Not (changedRows) Is Nothing)  _
                            AndAlso (0 < changedRows.Length)) Then
                    result = (result + Me._rECIBOS_CBTableAdapter.Update(changedRows))
                    allChangedRows.AddRange(changedRows)
                End If
            End If
            If (Not (Me._tIPO_RAPPELTableAdapter) Is Nothing) Then
                Dim changedRows() As Global.System.Data.DataRow = dataSet.TIPO_RAPPEL.Select(Nothing, Nothing, Global.System.Data.DataViewRowState.Deleted)
                If ((Not (changedRows) Is Nothing)  _
                            AndAlso (0 < changedRows.Length)) Then
                    result = (result + Me._tIPO_RAPPELTableAdapter.Update(changedRows))
                    allChangedRows.AddRange(changedRows)
                End If
            End If
            If (Not (Me._rECIBOS_FOR_CBTableAdapter) Is Nothing) Then
                Dim changedRows() As Global.System.Data.DataRow = dataSet.RECIBOS_FOR_CB.Select(Nothing, Nothing, Global.System.Data.DataViewRowState.Deleted)
                If ((Not (changedRows) Is Nothing)  _
                            AndAlso (0 < changedRows.Length)) Then
                    result = (result + Me._rECIBOS_FOR_CBTableAdapter.Update(changedRows))
                    allChangedRows.AddRange(changedRows)
                End If
            End If
            If (Not (Me._dEPARTAMENTOSTableAdapter) Is Nothing) Then
                Dim changedRows() As Global.System.Data.DataRow = dataSet.DEPARTAMENTOS.Select(Nothing, Nothing, Global.System.Data.DataViewRowState.Deleted)
                If ((Not (changedRows) Is Nothing)  _
                            AndAlso (0 < changedRows.Length)) Then
                    result = (result + Me._dEPARTAMENTOSTableAdapter.Update(changedRows))
                    allChangedRows.AddRange(changedRows)
                End If
            End If
            If (Not (Me._zONASTableAdapter) Is Nothing) Then
                Dim changedRows() As Global.System.Data.DataRow = dataSet.ZONAS.Select(Nothing, Nothing, Global.System.Data.DataViewRowState.Deleted)
                If ((Not (changedRows) Is Nothing)  _
                            AndAlso (0 < changedRows.Length)) Then
                    result = (result + Me._zONASTableAdapter.Update(changedRows))
                    allChangedRows.AddRange(changedRows)
                End If
            End If
            If (Not (Me._oRDEM_PROD_MAN_CBTableAdapter) Is Nothing) Then
                Dim changedRows() As Global.System.Data.DataRow = dataSet.ORDEM_PROD_MAN_CB.Select(Nothing, Nothing, Global.System.Data.DataViewRowState.Deleted)
                If ((Not (changedRows) Is Nothing)  _
                            AndAlso (0 < changedRows.Length)) Then
                    result = (result + Me._oRDEM_PROD_MAN_CBTableAdapter.Update(changedRows))
                    allChangedRows.AddRange(changedRows)
                End If
            End If
            If (Not (Me._dOCUMENTO_LNTableAdapter) Is Nothing) Then
                Dim changedRows() As Global.System.Data.DataRow = dataSet.DOCUMENTO_LN.Select(Nothing, Nothing, Global.System.Data.DataViewRowState.Deleted)
                If ((Not (changedRows) Is Nothing)  _
                            AndAlso (0 < changedRows.Length)) Then
                    result = (result + Me._dOCUMENTO_LNTableAdapter.Update(changedRows))
                    allChangedRows.AddRange(changedRows)
                End If
            End If
            If (Not (Me._lOTES_CBTableAdapter) Is Nothing) Then
                Dim changedRows() As Global.System.Data.DataRow = dataSet.LOTES_CB.Select(Nothing, Nothing, Global.System.Data.DataViewRowState.Deleted)
                If ((Not (changedRows) Is Nothing)  _
                            AndAlso (0 < changedRows.Length)) Then
                    result = (result + Me._lOTES_CBTableAdapter.Update(changedRows))
                    allChangedRows.AddRange(changedRows)
                End If
            End If
            If (Not (Me._oRDEM_WORK_MAN_CBTableAdapter) Is Nothing) Then
                Dim changedRows() As Global.System.Data.DataRow = dataSet.ORDEM_WORK_MAN_CB.Select(Nothing, Nothing, Global.System.Data.DataViewRowState.Deleted)
                If ((Not (changedRows) Is Nothing)  _
                            AndAlso (0 < changedRows.Length)) Then
                    result = (result + Me._oRDEM_WORK_MAN_CBTableAdapter.Update(changedRows))
                    allChangedRows.AddRange(changedRows)
                End If
            End If
            If (Not (Me._tABELA_MOLDES_CBTableAdapter) Is Nothing) Then
                Dim changedRows() As Global.System.Data.DataRow = dataSet.TABELA_MOLDES_CB.Select(Nothing, Nothing, Global.System.Data.DataViewRowState.Deleted)
                If ((Not (changedRows) Is Nothing)  _
                            AndAlso (0 < changedRows.Length)) Then
                    result = (result + Me._tABELA_MOLDES_CBTableAdapter.Update(changedRows))
                    allChangedRows.AddRange(changedRows)
                End If
            End If
            If (Not (Me._mOLDES_CBTableAdapter) Is Nothing) Then
                Dim changedRows() As Global.System.Data.DataRow = dataSet.MOLDES_CB.Select(Nothing, Nothing, Global.System.Data.DataViewRowState.Deleted)
                If ((Not (changedRows) Is Nothing)  _
                            AndAlso (0 < changedRows.Length)) Then
                    result = (result + Me._mOLDES_CBTableAdapter.Update(changedRows))
                    allChangedRows.AddRange(changedRows)
                End If
            End If
            If (Not (Me._cORESTableAdapter) Is Nothing) Then
                Dim changedRows() As Global.System.Data.DataRow = dataSet.CORES.Select(Nothing, Nothing, Global.System.Data.DataViewRowState.Deleted)
                If ((Not (changedRows) Is Nothing)  _
                            AndAlso (0 < changedRows.Length)) Then
                    result = (result + Me._cORESTableAdapter.Update(changedRows))
                    allChangedRows.AddRange(changedRows)
                End If
            End If
            If (Not (Me._fORNECEDORESTableAdapter) Is Nothing) Then
                Dim changedRows() As Global.System.Data.DataRow = dataSet.FORNECEDORES.Select(Nothing, Nothing, Global.System.Data.DataViewRowState.Deleted)
                If ((Not (changedRows) Is Nothing)  _
                            AndAlso (0 < changedRows.Length)) Then
                    result = (result + Me._fORNECEDORESTableAdapter.Update(changedRows))
                    allChangedRows.AddRange(changedRows)
                End If
            End If
            If (Not (Me._dOCUMENTO_WORK_CBTableAdapter) Is Nothing) Then
                Dim changedRows() As Global.System.Data.DataRow = dataSet.DOCUMENTO_WORK_CB.Select(Nothing, Nothing, Global.System.Data.DataViewRowState.Deleted)
                If ((Not (changedRows) Is Nothing)  _
                            AndAlso (0 < changedRows.Length)) Then
                    result = (result + Me._dOCUMENTO_WORK_CBTableAdapter.Update(changedRows))
                    allChangedRows.AddRange(changedRows)
                End If
            End If
            If (Not (Me._optimizacoesTableAdapter) Is Nothing) Then
                Dim changedRows() As Global.System.Data.DataRow = dataSet.Optimizacoes.Select(Nothing, Nothing, Global.System.Data.DataViewRowState.Deleted)
                If ((Not (changedRows) Is Nothing)  _
                            AndAlso (0 < changedRows.Length)) Then
                    result = (result + Me._optimizacoesTableAdapter.Update(changedRows))
                    allChangedRows.AddRange(changedRows)
                End If
            End If
            If (Not (Me._dOCUMENTO_CBTableAdapter) Is Nothing) Then
                Dim changedRows() As Global.System.Data.DataRow = dataSet.DOCUMENTO_CB.Select(Nothing, Nothing, Global.System.Data.DataViewRowState.Deleted)
                If ((Not (changedRows) Is Nothing)  _
                            AndAlso (0 < changedRows.Length)) Then
                    result = (result + Me._dOCUMENTO_CBTableAdapter.Update(changedRows))
                    allChangedRows.AddRange(changedRows)
                End If
            End If
            If (Not (Me._uMEDIDATableAdapter) Is Nothing) Then
                Dim changedRows() As Global.System.Data.DataRow = dataSet.UMEDIDA.Select(Nothing, Nothing, Global.System.Data.DataViewRowState.Deleted)
                If ((Not (changedRows) Is Nothing)  _
                            AndAlso (0 < changedRows.Length)) Then
                    result = (result + Me._uMEDIDATableAdapter.Update(changedRows))
                    allChangedRows.AddRange(changedRows)
                End If
            End If
            If (Not (Me._cAVALETESTableAdapter) Is Nothing) Then
                Dim changedRows() As Global.System.Data.DataRow = dataSet.CAVALETES.Select(Nothing, Nothing, Global.System.Data.DataViewRowState.Deleted)
                If ((Not (changedRows) Is Nothing)  _
                            AndAlso (0 < changedRows.Length)) Then
                    result = (result + Me._cAVALETESTableAdapter.Update(changedRows))
                    allChangedRows.AddRange(changedRows)
                End If
            End If
            If (Not (Me._mODO_CALCULOTableAdapter) Is Nothing) Then
                Dim changedRows() As Global.System.Data.DataRow = dataSet.MODO_CALCULO.Select(Nothing, Nothing, Global.System.Data.DataViewRowState.Deleted)
                If ((Not (changedRows) Is Nothing)  _
                            AndAlso (0 < changedRows.Length)) Then
                    result = (result + Me._mODO_CALCULOTableAdapter.Update(changedRows))
                    allChangedRows.AddRange(changedRows)
                End If
            End If
            If (Not (Me._tIPOS_TRANSFORMTableAdapter) Is Nothing) Then
                Dim changedRows() As Global.System.Data.DataRow = dataSet.TIPOS_TRANSFORM.Select(Nothing, Nothing, Global.System.Data.DataViewRowState.Deleted)
                If ((Not (changedRows) Is Nothing)  _
                            AndAlso (0 < changedRows.Length)) Then
                    result = (result + Me._tIPOS_TRANSFORMTableAdapter.Update(changedRows))
                    allChangedRows.AddRange(changedRows)
                End If
            End If
            If (Not (Me._fABRICANTES_MAQUINASTableAdapter) Is Nothing) Then
                Dim changedRows() As Global.System.Data.DataRow = dataSet.FABRICANTES_MAQUINAS.Select(Nothing, Nothing, Global.System.Data.DataViewRowState.Deleted)
                If ((Not (changedRows) Is Nothing)  _
                            AndAlso (0 < changedRows.Length)) Then
                    result = (result + Me._fABRICANTES_MAQUINASTableAdapter.Update(changedRows))
                    allChangedRows.AddRange(changedRows)
                End If
            End If
            If (Not (Me._tIPO_MOEDATableAdapter) Is Nothing) Then
                Dim changedRows() As Global.System.Data.DataRow = dataSet.TIPO_MOEDA.Select(Nothing, Nothing, Global.System.Data.DataViewRowState.Deleted)
                If ((Not (changedRows) Is Nothing)  _
                            AndAlso (0 < changedRows.Length)) Then
                    result = (result + Me._tIPO_MOEDATableAdapter.Update(changedRows))
                    allChangedRows.AddRange(changedRows)
                End If
            End If
            If (Not (Me._aRMAZENSTableAdapter) Is Nothing) Then
                Dim changedRows() As Global.System.Data.DataRow = dataSet.ARMAZENS.Select(Nothing, Nothing, Global.System.Data.DataViewRowState.Deleted)
                If ((Not (changedRows) Is Nothing)  _
                            AndAlso (0 < changedRows.Length)) Then
                    result = (result + Me._aRMAZENSTableAdapter.Update(changedRows))
                    allChangedRows.AddRange(changedRows)
                End If
            End If
            If (Not (Me._cATEGORIASTableAdapter) Is Nothing) Then
                Dim changedRows() As Global.System.Data.DataRow = dataSet.CATEGORIAS.Select(Nothing, Nothing, Global.System.Data.DataViewRowState.Deleted)
                If ((Not (changedRows) Is Nothing)  _
                            AndAlso (0 < changedRows.Length)) Then
                    result = (result + Me._cATEGORIASTableAdapter.Update(changedRows))
                    allChangedRows.AddRange(changedRows)
                End If
            End If
            If (Not (Me._cOND_PAGAMENTOTableAdapter) Is Nothing) Then
                Dim changedRows() As Global.System.Data.DataRow = dataSet.COND_PAGAMENTO.Select(Nothing, Nothing, Global.System.Data.DataViewRowState.Deleted)
                If ((Not (changedRows) Is Nothing)  _
                            AndAlso (0 < changedRows.Length)) Then
                    result = (result + Me._cOND_PAGAMENTOTableAdapter.Update(changedRows))
                    allChangedRows.AddRange(changedRows)
                End If
            End If
            If (Not (Me._tIPOS_IVATableAdapter) Is Nothing) Then
                Dim changedRows() As Global.System.Data.DataRow = dataSet.TIPOS_IVA.Select(Nothing, Nothing, Global.System.Data.DataViewRowState.Deleted)
                If ((Not (changedRows) Is Nothing)  _
                            AndAlso (0 < changedRows.Length)) Then
                    result = (result + Me._tIPOS_IVATableAdapter.Update(changedRows))
                    allChangedRows.AddRange(changedRows)
                End If
            End If
            If (Not (Me._pAISESTableAdapter) Is Nothing) Then
                Dim changedRows() As Global.System.Data.DataRow = dataSet.PAISES.Select(Nothing, Nothing, Global.System.Data.DataViewRowState.Deleted)
                If ((Not (changedRows) Is Nothing)  _
                            AndAlso (0 < changedRows.Length)) Then
                    result = (result + Me._pAISESTableAdapter.Update(changedRows))
                    allChangedRows.AddRange(changedRows)
                End If
            End If
            Return result
        End Function
    End Class
End Namespace
