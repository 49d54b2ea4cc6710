Namespace BrirobexDatasetTableAdapters
    Partial Public Class TableAdapterManager
        Inherits Global.System.ComponentModel.Component

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.ComponentModel.BrowsableAttribute(False)> _
        Public ReadOnly Property TableAdapterInstanceCount() As Integer
            Get
                Dim count As Integer = 0
                If (Not (Me._cLIENTESTableAdapter) Is Nothing) Then
                    count = (count + 1)
                End If
                If (Not (Me._fORNECEDORESTableAdapter) Is Nothing) Then
                    count = (count + 1)
                End If
                If (Not (Me._gRUPOS_CLIENTESTableAdapter) Is Nothing) Then
                    count = (count + 1)
                End If
                If (Not (Me._tIPO_MOEDATableAdapter) Is Nothing) Then
                    count = (count + 1)
                End If
                If (Not (Me._tIPO_RAPPELTableAdapter) Is Nothing) Then
                    count = (count + 1)
                End If
                If (Not (Me._tIPOS_CLIENTETableAdapter) Is Nothing) Then
                    count = (count + 1)
                End If
                If (Not (Me._tIPOS_DESCONTOSTableAdapter) Is Nothing) Then
                    count = (count + 1)
                End If
                If (Not (Me._tIPOS_IVATableAdapter) Is Nothing) Then
                    count = (count + 1)
                End If
                If (Not (Me._vIATURASTableAdapter) Is Nothing) Then
                    count = (count + 1)
                End If
                If (Not (Me._zONASTableAdapter) Is Nothing) Then
                    count = (count + 1)
                End If
                If (Not (Me._pAISESTableAdapter) Is Nothing) Then
                    count = (count + 1)
                End If
                If (Not (Me._dEPARTAMENTOSTableAdapter) Is Nothing) Then
                    count = (count + 1)
                End If
                If (Not (Me._fUNCIONARIOSTableAdapter) Is Nothing) Then
                    count = (count + 1)
                End If
                If (Not (Me._cOND_PAGAMENTOTableAdapter) Is Nothing) Then
                    count = (count + 1)
                End If
                If (Not (Me._oN_USERSTableAdapter) Is Nothing) Then
                    count = (count + 1)
                End If
                If (Not (Me._aRMAZENSTableAdapter) Is Nothing) Then
                    count = (count + 1)
                End If
                If (Not (Me._cAVALETESTableAdapter) Is Nothing) Then
                    count = (count + 1)
                End If
                If (Not (Me._cORESTableAdapter) Is Nothing) Then
                    count = (count + 1)
                End If
                If (Not (Me._uMEDIDATableAdapter) Is Nothing) Then
                    count = (count + 1)
                End If
                If (Not (Me._pRODUTOSTableAdapter) Is Nothing) Then
                    count = (count + 1)
                End If
                If (Not (Me._mODO_CALCULOTableAdapter) Is Nothing) Then
                    count = (count + 1)
                End If
                If (Not (Me._aGDIMENSIONAISTableAdapter) Is Nothing) Then
                    count = (count + 1)
                End If
                If (Not (Me._aGFORMASTableAdapter) Is Nothing) Then
                    count = (count + 1)
                End If
                If (Not (Me._tRANSFORM_CBTableAdapter) Is Nothing) Then
                    count = (count + 1)
                End If
                If (Not (Me._tRANSFORM_LNTableAdapter) Is Nothing) Then
                    count = (count + 1)
                End If
                If (Not (Me._tIPOS_TRANSFORMTableAdapter) Is Nothing) Then
                    count = (count + 1)
                End If
                If (Not (Me._cATEGORIASTableAdapter) Is Nothing) Then
                    count = (count + 1)
                End If
                If (Not (Me._aBRVDOCSTableAdapter) Is Nothing) Then
                    count = (count + 1)
                End If
                If (Not (Me._lOTES_CBTableAdapter) Is Nothing) Then
                    count = (count + 1)
                End If
                If (Not (Me._lOTES_LNTableAdapter) Is Nothing) Then
                    count = (count + 1)
                End If
                If (Not (Me._oRDEM_PROD_MAN_CBTableAdapter) Is Nothing) Then
                    count = (count + 1)
                End If
                If (Not (Me._oRDEM_PROD_MAN_LNTableAdapter) Is Nothing) Then
                    count = (count + 1)
                End If
                If (Not (Me._oRDEM_WORK_MAN_CBTableAdapter) Is Nothing) Then
                    count = (count + 1)
                End If
                If (Not (Me._oRDEM_WORK_MAN_LNTableAdapter) Is Nothing) Then
                    count = (count + 1)
                End If
                If (Not (Me._dELETEPASSTableAdapter) Is Nothing) Then
                    count = (count + 1)
                End If
                If (Not (Me._cAPACIDADES_PRODTableAdapter) Is Nothing) Then
                    count = (count + 1)
                End If
                If (Not (Me._cONFIGURACOESTableAdapter) Is Nothing) Then
                    count = (count + 1)
                End If
                If (Not (Me._pRODUTOS_FORNECEDORESTableAdapter) Is Nothing) Then
                    count = (count + 1)
                End If
                If (Not (Me._rECIBOS_CBTableAdapter) Is Nothing) Then
                    count = (count + 1)
                End If
                If (Not (Me._rECIBOS_LNTableAdapter) Is Nothing) Then
                    count = (count + 1)
                End If
                If (Not (Me._rECIBOS_FOR_LNTableAdapter) Is Nothing) Then
                    count = (count + 1)
                End If
                If (Not (Me._rECIBOS_FOR_CBTableAdapter) Is Nothing) Then
                    count = (count + 1)
                End If
                If (Not (Me._oBRASTableAdapter) Is Nothing) Then
                    count = (count + 1)
                End If
                If (Not (Me._pRODUTOS_CLIENTESTableAdapter) Is Nothing) Then
                    count = (count + 1)
                End If
                If (Not (Me._mOLDES_CBTableAdapter) Is Nothing) Then
                    count = (count + 1)
                End If
                If (Not (Me._mOLDES_LNTableAdapter) Is Nothing) Then
                    count = (count + 1)
                End If
                If (Not (Me._dOCUMENTO_CBTableAdapter) Is Nothing) Then
                    count = (count + 1)
                End If
                If (Not (Me._dOCUMENTO_LNTableAdapter) Is Nothing) Then
                    count = (count + 1)
                End If
                If (Not (Me._dOCUMENTO_WORK_CBTableAdapter) Is Nothing) Then
                    count = (count + 1)
                End If
                If (Not (Me._dOCUMENTO_WORK_LNTableAdapter) Is Nothing) Then
                    count = (count + 1)
                End If
                If (Not (Me._dOCUMENTO_BTableAdapter) Is Nothing) Then
                    count = (count + 1)
                End If
                If (Not (Me._tIPOS_DOCUMENTOSTableAdapter) Is Nothing) Then
                    count = (count + 1)
                End If
                If (Not (Me._pERFIL_VD_DOCUMENTOTableAdapter) Is Nothing) Then
                    count = (count + 1)
                End If
                If (Not (Me._dOCUMENTO_WORK_LN_2TableAdapter) Is Nothing) Then
                    count = (count + 1)
                End If
                If (Not (Me._dOCUMENTO_WORK_LN_3TableAdapter) Is Nothing) Then
                    count = (count + 1)
                End If
                If (Not (Me._tABELA_MOLDES_CBTableAdapter) Is Nothing) Then
                    count = (count + 1)
                End If
                If (Not (Me._tABELA_MOLDES_LNTableAdapter) Is Nothing) Then
                    count = (count + 1)
                End If
                If (Not (Me._sMSSTableAdapter) Is Nothing) Then
                    count = (count + 1)
                End If
                If (Not (Me._fABRICANTES_MAQUINASTableAdapter) Is Nothing) Then
                    count = (count + 1)
                End If
                If (Not (Me._mAQUINASTableAdapter) Is Nothing) Then
                    count = (count + 1)
                End If
                If (Not (Me._lINHA_MAQUINASTableAdapter) Is Nothing) Then
                    count = (count + 1)
                End If
                If (Not (Me._optimizacoesTableAdapter) Is Nothing) Then
                    count = (count + 1)
                End If
                If (Not (Me._sheetInfoTableAdapter) Is Nothing) Then
                    count = (count + 1)
                End If
                If (Not (Me._pieceTableAdapter) Is Nothing) Then
                    count = (count + 1)
                End If
                If (Not (Me._wasteTableAdapter) Is Nothing) Then
                    count = (count + 1)
                End If
                If (Not (Me._cutTableAdapter) Is Nothing) Then
                    count = (count + 1)
                End If
                Return count
            End Get
        End Property

    End Class
End Namespace
