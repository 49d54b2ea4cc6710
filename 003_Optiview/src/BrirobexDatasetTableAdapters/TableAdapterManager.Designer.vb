Option Strict Off
Option Explicit On

Namespace BrirobexDatasetTableAdapters
    
    '''<summary>
    '''TableAdapterManager is used to coordinate TableAdapters in the dataset to enable Hierarchical Update scenarios
    '''</summary>
    Partial Public Class TableAdapterManager
        Inherits Global.System.ComponentModel.Component
        
        Private _cLIENTESTableAdapter As CLIENTESTableAdapter
        
        Private _fORNECEDORESTableAdapter As FORNECEDORESTableAdapter
        
        Private _gRUPOS_CLIENTESTableAdapter As GRUPOS_CLIENTESTableAdapter
        
        Private _tIPO_MOEDATableAdapter As TIPO_MOEDATableAdapter
        
        Private _tIPO_RAPPELTableAdapter As TIPO_RAPPELTableAdapter
        
        Private _tIPOS_CLIENTETableAdapter As TIPOS_CLIENTETableAdapter
        
        Private _tIPOS_DESCONTOSTableAdapter As TIPOS_DESCONTOSTableAdapter
        
        Private _tIPOS_IVATableAdapter As TIPOS_IVATableAdapter
        
        Private _vIATURASTableAdapter As VIATURASTableAdapter
        
        Private _zONASTableAdapter As ZONASTableAdapter
        
        Private _pAISESTableAdapter As PAISESTableAdapter
        
        Private _dEPARTAMENTOSTableAdapter As DEPARTAMENTOSTableAdapter
        
        Private _fUNCIONARIOSTableAdapter As FUNCIONARIOSTableAdapter
        
        Private _cOND_PAGAMENTOTableAdapter As COND_PAGAMENTOTableAdapter
        
        Private _oN_USERSTableAdapter As ON_USERSTableAdapter
        
        Private _aRMAZENSTableAdapter As ARMAZENSTableAdapter
        
        Private _cAVALETESTableAdapter As CAVALETESTableAdapter
        
        Private _cORESTableAdapter As CORESTableAdapter
        
        Private _uMEDIDATableAdapter As UMEDIDATableAdapter
        
        Private _pRODUTOSTableAdapter As PRODUTOSTableAdapter
        
        Private _mODO_CALCULOTableAdapter As MODO_CALCULOTableAdapter
        
        Private _aGDIMENSIONAISTableAdapter As AGDIMENSIONAISTableAdapter
        
        Private _aGFORMASTableAdapter As AGFORMASTableAdapter
        
        Private _tRANSFORM_CBTableAdapter As TRANSFORM_CBTableAdapter
        
        Private _tRANSFORM_LNTableAdapter As TRANSFORM_LNTableAdapter
        
        Private _tIPOS_TRANSFORMTableAdapter As TIPOS_TRANSFORMTableAdapter
        
        Private _cATEGORIASTableAdapter As CATEGORIASTableAdapter
        
        Private _aBRVDOCSTableAdapter As ABRVDOCSTableAdapter
        
        Private _lOTES_CBTableAdapter As LOTES_CBTableAdapter
        
        Private _lOTES_LNTableAdapter As LOTES_LNTableAdapter
        
        Private _oRDEM_PROD_MAN_CBTableAdapter As ORDEM_PROD_MAN_CBTableAdapter
        
        Private _oRDEM_PROD_MAN_LNTableAdapter As ORDEM_PROD_MAN_LNTableAdapter
        
        Private _oRDEM_WORK_MAN_CBTableAdapter As ORDEM_WORK_MAN_CBTableAdapter
        
        Private _oRDEM_WORK_MAN_LNTableAdapter As ORDEM_WORK_MAN_LNTableAdapter
        
        Private _dELETEPASSTableAdapter As DELETEPASSTableAdapter
        
        Private _cAPACIDADES_PRODTableAdapter As CAPACIDADES_PRODTableAdapter
        
        Private _cONFIGURACOESTableAdapter As CONFIGURACOESTableAdapter
        
        Private _pRODUTOS_FORNECEDORESTableAdapter As PRODUTOS_FORNECEDORESTableAdapter
        
        Private _rECIBOS_CBTableAdapter As RECIBOS_CBTableAdapter
        
        Private _rECIBOS_LNTableAdapter As RECIBOS_LNTableAdapter
        
        Private _rECIBOS_FOR_LNTableAdapter As RECIBOS_FOR_LNTableAdapter
        
        Private _rECIBOS_FOR_CBTableAdapter As RECIBOS_FOR_CBTableAdapter
        
        Private _oBRASTableAdapter As OBRASTableAdapter
        
        Private _pRODUTOS_CLIENTESTableAdapter As PRODUTOS_CLIENTESTableAdapter
        
        Private _mOLDES_CBTableAdapter As MOLDES_CBTableAdapter
        
        Private _mOLDES_LNTableAdapter As MOLDES_LNTableAdapter
        
        Private _dOCUMENTO_CBTableAdapter As DOCUMENTO_CBTableAdapter
        
        Private _dOCUMENTO_LNTableAdapter As DOCUMENTO_LNTableAdapter
        
        Private _dOCUMENTO_WORK_CBTableAdapter As DOCUMENTO_WORK_CBTableAdapter
        
        Private _dOCUMENTO_WORK_LNTableAdapter As DOCUMENTO_WORK_LNTableAdapter
        
        Private _dOCUMENTO_BTableAdapter As DOCUMENTO_BTableAdapter
        
        Private _tIPOS_DOCUMENTOSTableAdapter As TIPOS_DOCUMENTOSTableAdapter
        
        Private _pERFIL_VD_DOCUMENTOTableAdapter As PERFIL_VD_DOCUMENTOTableAdapter
        
        Private _dOCUMENTO_WORK_LN_2TableAdapter As DOCUMENTO_WORK_LN_2TableAdapter
        
        Private _dOCUMENTO_WORK_LN_3TableAdapter As DOCUMENTO_WORK_LN_3TableAdapter
        
        Private _tABELA_MOLDES_CBTableAdapter As TABELA_MOLDES_CBTableAdapter
        
        Private _tABELA_MOLDES_LNTableAdapter As TABELA_MOLDES_LNTableAdapter
        
        Private _sMSSTableAdapter As SMSSTableAdapter
        
        Private _fABRICANTES_MAQUINASTableAdapter As FABRICANTES_MAQUINASTableAdapter
        
        Private _mAQUINASTableAdapter As MAQUINASTableAdapter
        
        Private _lINHA_MAQUINASTableAdapter As LINHA_MAQUINASTableAdapter
        
        Private _optimizacoesTableAdapter As OptimizacoesTableAdapter
        
        Private _sheetInfoTableAdapter As SheetInfoTableAdapter
        
        Private _pieceTableAdapter As PieceTableAdapter
        
        Private _wasteTableAdapter As WasteTableAdapter
        
        Private _cutTableAdapter As CutTableAdapter
        
        Private _connection As Global.System.Data.IDbConnection
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.ComponentModel.Browsable(false)>  _
        Public Property Connection() As Global.System.Data.IDbConnection
            Get
                If (Not (Me._connection) Is Nothing) Then
                    Return Me._connection
                End If
                If ((Not (Me._cLIENTESTableAdapter) Is Nothing)  _
                            AndAlso (Not (Me._cLIENTESTableAdapter.Connection) Is Nothing)) Then
                    Return Me._cLIENTESTableAdapter.Connection
                End If
                If ((Not (Me._fORNECEDORESTableAdapter) Is Nothing)  _
                            AndAlso (Not (Me._fORNECEDORESTableAdapter.Connection) Is Nothing)) Then
                    Return Me._fORNECEDORESTableAdapter.Connection
                End If
                If ((Not (Me._gRUPOS_CLIENTESTableAdapter) Is Nothing)  _
                            AndAlso (Not (Me._gRUPOS_CLIENTESTableAdapter.Connection) Is Nothing)) Then
                    Return Me._gRUPOS_CLIENTESTableAdapter.Connection
                End If
                If ((Not (Me._tIPO_MOEDATableAdapter) Is Nothing)  _
                            AndAlso (Not (Me._tIPO_MOEDATableAdapter.Connection) Is Nothing)) Then
                    Return Me._tIPO_MOEDATableAdapter.Connection
                End If
                If ((Not (Me._tIPO_RAPPELTableAdapter) Is Nothing)  _
                            AndAlso (Not (Me._tIPO_RAPPELTableAdapter.Connection) Is Nothing)) Then
                    Return Me._tIPO_RAPPELTableAdapter.Connection
                End If
                If ((Not (Me._tIPOS_CLIENTETableAdapter) Is Nothing)  _
                            AndAlso (Not (Me._tIPOS_CLIENTETableAdapter.Connection) Is Nothing)) Then
                    Return Me._tIPOS_CLIENTETableAdapter.Connection
                End If
                If ((Not (Me._tIPOS_DESCONTOSTableAdapter) Is Nothing)  _
                            AndAlso (Not (Me._tIPOS_DESCONTOSTableAdapter.Connection) Is Nothing)) Then
                    Return Me._tIPOS_DESCONTOSTableAdapter.Connection
                End If
                If ((Not (Me._tIPOS_IVATableAdapter) Is Nothing)  _
                            AndAlso (Not (Me._tIPOS_IVATableAdapter.Connection) Is Nothing)) Then
                    Return Me._tIPOS_IVATableAdapter.Connection
                End If
                If ((Not (Me._vIATURASTableAdapter) Is Nothing)  _
                            AndAlso (Not (Me._vIATURASTableAdapter.Connection) Is Nothing)) Then
                    Return Me._vIATURASTableAdapter.Connection
                End If
                If ((Not (Me._zONASTableAdapter) Is Nothing)  _
                            AndAlso (Not (Me._zONASTableAdapter.Connection) Is Nothing)) Then
                    Return Me._zONASTableAdapter.Connection
                End If
                If ((Not (Me._pAISESTableAdapter) Is Nothing)  _
                            AndAlso (Not (Me._pAISESTableAdapter.Connection) Is Nothing)) Then
                    Return Me._pAISESTableAdapter.Connection
                End If
                If ((Not (Me._dEPARTAMENTOSTableAdapter) Is Nothing)  _
                            AndAlso (Not (Me._dEPARTAMENTOSTableAdapter.Connection) Is Nothing)) Then
                    Return Me._dEPARTAMENTOSTableAdapter.Connection
                End If
                If ((Not (Me._fUNCIONARIOSTableAdapter) Is Nothing)  _
                            AndAlso (Not (Me._fUNCIONARIOSTableAdapter.Connection) Is Nothing)) Then
                    Return Me._fUNCIONARIOSTableAdapter.Connection
                End If
                If ((Not (Me._cOND_PAGAMENTOTableAdapter) Is Nothing)  _
                            AndAlso (Not (Me._cOND_PAGAMENTOTableAdapter.Connection) Is Nothing)) Then
                    Return Me._cOND_PAGAMENTOTableAdapter.Connection
                End If
                If ((Not (Me._oN_USERSTableAdapter) Is Nothing)  _
                            AndAlso (Not (Me._oN_USERSTableAdapter.Connection) Is Nothing)) Then
                    Return Me._oN_USERSTableAdapter.Connection
                End If
                If ((Not (Me._aRMAZENSTableAdapter) Is Nothing)  _
                            AndAlso (Not (Me._aRMAZENSTableAdapter.Connection) Is Nothing)) Then
                    Return Me._aRMAZENSTableAdapter.Connection
                End If
                If ((Not (Me._cAVALETESTableAdapter) Is Nothing)  _
                            AndAlso (Not (Me._cAVALETESTableAdapter.Connection) Is Nothing)) Then
                    Return Me._cAVALETESTableAdapter.Connection
                End If
                If ((Not (Me._cORESTableAdapter) Is Nothing)  _
                            AndAlso (Not (Me._cORESTableAdapter.Connection) Is Nothing)) Then
                    Return Me._cORESTableAdapter.Connection
                End If
                If ((Not (Me._uMEDIDATableAdapter) Is Nothing)  _
                            AndAlso (Not (Me._uMEDIDATableAdapter.Connection) Is Nothing)) Then
                    Return Me._uMEDIDATableAdapter.Connection
                End If
                If ((Not (Me._pRODUTOSTableAdapter) Is Nothing)  _
                            AndAlso (Not (Me._pRODUTOSTableAdapter.Connection) Is Nothing)) Then
                    Return Me._pRODUTOSTableAdapter.Connection
                End If
                If ((Not (Me._mODO_CALCULOTableAdapter) Is Nothing)  _
                            AndAlso (Not (Me._mODO_CALCULOTableAdapter.Connection) Is Nothing)) Then
                    Return Me._mODO_CALCULOTableAdapter.Connection
                End If
                If ((Not (Me._aGDIMENSIONAISTableAdapter) Is Nothing)  _
                            AndAlso (Not (Me._aGDIMENSIONAISTableAdapter.Connection) Is Nothing)) Then
                    Return Me._aGDIMENSIONAISTableAdapter.Connection
                End If
                If ((Not (Me._aGFORMASTableAdapter) Is Nothing)  _
                            AndAlso (Not (Me._aGFORMASTableAdapter.Connection) Is Nothing)) Then
                    Return Me._aGFORMASTableAdapter.Connection
                End If
                If ((Not (Me._tRANSFORM_CBTableAdapter) Is Nothing)  _
                            AndAlso (Not (Me._tRANSFORM_CBTableAdapter.Connection) Is Nothing)) Then
                    Return Me._tRANSFORM_CBTableAdapter.Connection
                End If
                If ((Not (Me._tRANSFORM_LNTableAdapter) Is Nothing)  _
                            AndAlso (Not (Me._tRANSFORM_LNTableAdapter.Connection) Is Nothing)) Then
                    Return Me._tRANSFORM_LNTableAdapter.Connection
                End If
                If ((Not (Me._tIPOS_TRANSFORMTableAdapter) Is Nothing)  _
                            AndAlso (Not (Me._tIPOS_TRANSFORMTableAdapter.Connection) Is Nothing)) Then
                    Return Me._tIPOS_TRANSFORMTableAdapter.Connection
                End If
                If ((Not (Me._cATEGORIASTableAdapter) Is Nothing)  _
                            AndAlso (Not (Me._cATEGORIASTableAdapter.Connection) Is Nothing)) Then
                    Return Me._cATEGORIASTableAdapter.Connection
                End If
                If ((Not (Me._aBRVDOCSTableAdapter) Is Nothing)  _
                            AndAlso (Not (Me._aBRVDOCSTableAdapter.Connection) Is Nothing)) Then
                    Return Me._aBRVDOCSTableAdapter.Connection
                End If
                If ((Not (Me._lOTES_CBTableAdapter) Is Nothing)  _
                            AndAlso (Not (Me._lOTES_CBTableAdapter.Connection) Is Nothing)) Then
                    Return Me._lOTES_CBTableAdapter.Connection
                End If
                If ((Not (Me._lOTES_LNTableAdapter) Is Nothing)  _
                            AndAlso (Not (Me._lOTES_LNTableAdapter.Connection) Is Nothing)) Then
                    Return Me._lOTES_LNTableAdapter.Connection
                End If
                If ((Not (Me._oRDEM_PROD_MAN_CBTableAdapter) Is Nothing)  _
                            AndAlso (Not (Me._oRDEM_PROD_MAN_CBTableAdapter.Connection) Is Nothing)) Then
                    Return Me._oRDEM_PROD_MAN_CBTableAdapter.Connection
                End If
                If ((Not (Me._oRDEM_PROD_MAN_LNTableAdapter) Is Nothing)  _
                            AndAlso (Not (Me._oRDEM_PROD_MAN_LNTableAdapter.Connection) Is Nothing)) Then
                    Return Me._oRDEM_PROD_MAN_LNTableAdapter.Connection
                End If
                If ((Not (Me._oRDEM_WORK_MAN_CBTableAdapter) Is Nothing)  _
                            AndAlso (Not (Me._oRDEM_WORK_MAN_CBTableAdapter.Connection) Is Nothing)) Then
                    Return Me._oRDEM_WORK_MAN_CBTableAdapter.Connection
                End If
                If ((Not (Me._oRDEM_WORK_MAN_LNTableAdapter) Is Nothing)  _
                            AndAlso (Not (Me._oRDEM_WORK_MAN_LNTableAdapter.Connection) Is Nothing)) Then
                    Return Me._oRDEM_WORK_MAN_LNTableAdapter.Connection
                End If
                If ((Not (Me._dELETEPASSTableAdapter) Is Nothing)  _
                            AndAlso (Not (Me._dELETEPASSTableAdapter.Connection) Is Nothing)) Then
                    Return Me._dELETEPASSTableAdapter.Connection
                End If
                If ((Not (Me._cAPACIDADES_PRODTableAdapter) Is Nothing)  _
                            AndAlso (Not (Me._cAPACIDADES_PRODTableAdapter.Connection) Is Nothing)) Then
                    Return Me._cAPACIDADES_PRODTableAdapter.Connection
                End If
                If ((Not (Me._cONFIGURACOESTableAdapter) Is Nothing)  _
                            AndAlso (Not (Me._cONFIGURACOESTableAdapter.Connection) Is Nothing)) Then
                    Return Me._cONFIGURACOESTableAdapter.Connection
                End If
                If ((Not (Me._pRODUTOS_FORNECEDORESTableAdapter) Is Nothing)  _
                            AndAlso (Not (Me._pRODUTOS_FORNECEDORESTableAdapter.Connection) Is Nothing)) Then
                    Return Me._pRODUTOS_FORNECEDORESTableAdapter.Connection
                End If
                If ((Not (Me._rECIBOS_CBTableAdapter) Is Nothing)  _
                            AndAlso (Not (Me._rECIBOS_CBTableAdapter.Connection) Is Nothing)) Then
                    Return Me._rECIBOS_CBTableAdapter.Connection
                End If
                If ((Not (Me._rECIBOS_LNTableAdapter) Is Nothing)  _
                            AndAlso (Not (Me._rECIBOS_LNTableAdapter.Connection) Is Nothing)) Then
                    Return Me._rECIBOS_LNTableAdapter.Connection
                End If
                If ((Not (Me._rECIBOS_FOR_LNTableAdapter) Is Nothing)  _
                            AndAlso (Not (Me._rECIBOS_FOR_LNTableAdapter.Connection) Is Nothing)) Then
                    Return Me._rECIBOS_FOR_LNTableAdapter.Connection
                End If
                If ((Not (Me._rECIBOS_FOR_CBTableAdapter) Is Nothing)  _
                            AndAlso (Not (Me._rECIBOS_FOR_CBTableAdapter.Connection) Is Nothing)) Then
                    Return Me._rECIBOS_FOR_CBTableAdapter.Connection
                End If
                If ((Not (Me._oBRASTableAdapter) Is Nothing)  _
                            AndAlso (Not (Me._oBRASTableAdapter.Connection) Is Nothing)) Then
                    Return Me._oBRASTableAdapter.Connection
                End If
                If ((Not (Me._pRODUTOS_CLIENTESTableAdapter) Is Nothing)  _
                            AndAlso (Not (Me._pRODUTOS_CLIENTESTableAdapter.Connection) Is Nothing)) Then
                    Return Me._pRODUTOS_CLIENTESTableAdapter.Connection
                End If
                If ((Not (Me._mOLDES_CBTableAdapter) Is Nothing)  _
                            AndAlso (Not (Me._mOLDES_CBTableAdapter.Connection) Is Nothing)) Then
                    Return Me._mOLDES_CBTableAdapter.Connection
                End If
                If ((Not (Me._mOLDES_LNTableAdapter) Is Nothing)  _
                            AndAlso (Not (Me._mOLDES_LNTableAdapter.Connection) Is Nothing)) Then
                    Return Me._mOLDES_LNTableAdapter.Connection
                End If
                If ((Not (Me._dOCUMENTO_CBTableAdapter) Is Nothing)  _
                            AndAlso (Not (Me._dOCUMENTO_CBTableAdapter.Connection) Is Nothing)) Then
                    Return Me._dOCUMENTO_CBTableAdapter.Connection
                End If
                If ((Not (Me._dOCUMENTO_LNTableAdapter) Is Nothing)  _
                            AndAlso (Not (Me._dOCUMENTO_LNTableAdapter.Connection) Is Nothing)) Then
                    Return Me._dOCUMENTO_LNTableAdapter.Connection
                End If
                If ((Not (Me._dOCUMENTO_WORK_CBTableAdapter) Is Nothing)  _
                            AndAlso (Not (Me._dOCUMENTO_WORK_CBTableAdapter.Connection) Is Nothing)) Then
                    Return Me._dOCUMENTO_WORK_CBTableAdapter.Connection
                End If
                If ((Not (Me._dOCUMENTO_WORK_LNTableAdapter) Is Nothing)  _
                            AndAlso (Not (Me._dOCUMENTO_WORK_LNTableAdapter.Connection) Is Nothing)) Then
                    Return Me._dOCUMENTO_WORK_LNTableAdapter.Connection
                End If
                If ((Not (Me._dOCUMENTO_BTableAdapter) Is Nothing)  _
                            AndAlso (Not (Me._dOCUMENTO_BTableAdapter.Connection) Is Nothing)) Then
                    Return Me._dOCUMENTO_BTableAdapter.Connection
                End If
                If ((Not (Me._tIPOS_DOCUMENTOSTableAdapter) Is Nothing)  _
                            AndAlso (Not (Me._tIPOS_DOCUMENTOSTableAdapter.Connection) Is Nothing)) Then
                    Return Me._tIPOS_DOCUMENTOSTableAdapter.Connection
                End If
                If ((Not (Me._pERFIL_VD_DOCUMENTOTableAdapter) Is Nothing)  _
                            AndAlso (Not (Me._pERFIL_VD_DOCUMENTOTableAdapter.Connection) Is Nothing)) Then
                    Return Me._pERFIL_VD_DOCUMENTOTableAdapter.Connection
                End If
                If ((Not (Me._dOCUMENTO_WORK_LN_2TableAdapter) Is Nothing)  _
                            AndAlso (Not (Me._dOCUMENTO_WORK_LN_2TableAdapter.Connection) Is Nothing)) Then
                    Return Me._dOCUMENTO_WORK_LN_2TableAdapter.Connection
                End If
                If ((Not (Me._dOCUMENTO_WORK_LN_3TableAdapter) Is Nothing)  _
                            AndAlso (Not (Me._dOCUMENTO_WORK_LN_3TableAdapter.Connection) Is Nothing)) Then
                    Return Me._dOCUMENTO_WORK_LN_3TableAdapter.Connection
                End If
                If ((Not (Me._tABELA_MOLDES_CBTableAdapter) Is Nothing)  _
                            AndAlso (Not (Me._tABELA_MOLDES_CBTableAdapter.Connection) Is Nothing)) Then
                    Return Me._tABELA_MOLDES_CBTableAdapter.Connection
                End If
                If ((Not (Me._tABELA_MOLDES_LNTableAdapter) Is Nothing)  _
                            AndAlso (Not (Me._tABELA_MOLDES_LNTableAdapter.Connection) Is Nothing)) Then
                    Return Me._tABELA_MOLDES_LNTableAdapter.Connection
                End If
                If ((Not (Me._sMSSTableAdapter) Is Nothing)  _
                            AndAlso (Not (Me._sMSSTableAdapter.Connection) Is Nothing)) Then
                    Return Me._sMSSTableAdapter.Connection
                End If
                If ((Not (Me._fABRICANTES_MAQUINASTableAdapter) Is Nothing)  _
                            AndAlso (Not (Me._fABRICANTES_MAQUINASTableAdapter.Connection) Is Nothing)) Then
                    Return Me._fABRICANTES_MAQUINASTableAdapter.Connection
                End If
                If ((Not (Me._mAQUINASTableAdapter) Is Nothing)  _
                            AndAlso (Not (Me._mAQUINASTableAdapter.Connection) Is Nothing)) Then
                    Return Me._mAQUINASTableAdapter.Connection
                End If
                If ((Not (Me._lINHA_MAQUINASTableAdapter) Is Nothing)  _
                            AndAlso (Not (Me._lINHA_MAQUINASTableAdapter.Connection) Is Nothing)) Then
                    Return Me._lINHA_MAQUINASTableAdapter.Connection
                End If
                If ((Not (Me._optimizacoesTableAdapter) Is Nothing)  _
                            AndAlso (Not (Me._optimizacoesTableAdapter.Connection) Is Nothing)) Then
                    Return Me._optimizacoesTableAdapter.Connection
                End If
                If ((Not (Me._sheetInfoTableAdapter) Is Nothing)  _
                            AndAlso (Not (Me._sheetInfoTableAdapter.Connection) Is Nothing)) Then
                    Return Me._sheetInfoTableAdapter.Connection
                End If
                If ((Not (Me._pieceTableAdapter) Is Nothing)  _
                            AndAlso (Not (Me._pieceTableAdapter.Connection) Is Nothing)) Then
                    Return Me._pieceTableAdapter.Connection
                End If
                If ((Not (Me._wasteTableAdapter) Is Nothing)  _
                            AndAlso (Not (Me._wasteTableAdapter.Connection) Is Nothing)) Then
                    Return Me._wasteTableAdapter.Connection
                End If
                If ((Not (Me._cutTableAdapter) Is Nothing)  _
                            AndAlso (Not (Me._cutTableAdapter.Connection) Is Nothing)) Then
                    Return Me._cutTableAdapter.Connection
                End If
                Return Nothing
            End Get
            Set
                Me._connection = value
            End Set
        End Property
    End Class
End Namespace
