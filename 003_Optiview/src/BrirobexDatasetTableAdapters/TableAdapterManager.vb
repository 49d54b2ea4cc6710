Namespace BrirobexDatasetTableAdapters
Partial Public Class TableAdapterManager
    Inherits System.ComponentModel.Component
 
#Region " Update Method "
    
    ''' <summary>
    ''' Saves every pending change in the dataset through all assigned table adapters in one
    ''' transaction and returns the number of rows affected. It returns 0 when there are no changes.
    ''' On any failure it rolls back, restores the dataset's pending state and rethrows. Each
    ''' adapter's connection, transaction and AcceptChangesDuringUpdate setting are put back in
    ''' every case. The attribute makes the debugger step over this method as non-user code.
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Public Overridable Function UpdateAll(ByVal dataSet As Optiview.BrirobexDataset) As Integer
        
        ' Running total of rows affected across the insert, update and delete steps. For example,
        ' 3 updated, 2 inserted and 1 deleted rows give 6.
        Dim resultValue As Integer = 0
        
        ' A missing dataset is rejected before any other check, so this ArgumentNullException
        ' comes ahead of any connection error.
        If (dataSet Is Nothing) Then
            ' The string passed is the parameter's own name, so the exception's ParamName
            ' identifies the dataSet argument. Nothing has been opened or changed yet, so a caller
            ' can correct the argument and call again with no cleanup.
            Throw New System.ArgumentNullException("dataSet")
        End If
        
        ' Returning here skips the connection checks below, so a manager whose adapters use
        ' mismatched connections reports no error while the dataset has nothing to save. No
        ' connection is opened and no transaction begun in this case.
        If (dataSet.HasChanges = False) Then
            ' HasChanges looks at every table in the dataset, not only at tables whose adapter is
            ' set on this manager. A pending edit in any table is enough to go on past this line
            ' to the checks, the open and the transaction. The 0 returned here looks the same to a
            ' caller as a save that ran and affected no rows.
            Return 0
        End If
        
        ' Each adapter that is set must pass MatchTableAdapterConnection before anything touches
        ' the database. A failure throws ArgumentException with no connection opened, no
        ' transaction started and no row changed. Adapters left as Nothing are skipped, here and
        ' in every later step.
        If (Not (Me._cLIENTESTableAdapter) Is Nothing) AndAlso Not MatchTableAdapterConnection(Me._cLIENTESTableAdapter.Connection) Then
            ' This message is the same for every adapter, so it does not name the one that failed.
            ' To find it, compare each assigned adapter's Connection in the order these checks
            ' run. The first one that fails MatchTableAdapterConnection is the one reported.
            Throw New System.ArgumentException("All TableAdapters managed by a TableAdapterManager must use the same connection string.")
        End If
        
        ' The checks run one after another and stop at the first throw. Example: if
        ' _fORNECEDORESTableAdapter and _zONASTableAdapter both fail the match, this check raises
        ' the exception, and the _zONASTableAdapter check further down never runs.
        If (Not (Me._fORNECEDORESTableAdapter) Is Nothing) AndAlso Not MatchTableAdapterConnection(Me._fORNECEDORESTableAdapter.Connection) Then
            Throw New System.ArgumentException("All TableAdapters managed by a TableAdapterManager must use the same connection string.")
        End If
        
        ' AndAlso short-circuits, so Connection is read from _gRUPOS_CLIENTESTableAdapter only
        ' when the field holds an adapter. With And in its place, an unset adapter would raise
        ' NullReferenceException here instead of being skipped.
        If (Not (Me._gRUPOS_CLIENTESTableAdapter) Is Nothing) AndAlso Not MatchTableAdapterConnection(Me._gRUPOS_CLIENTESTableAdapter.Connection) Then
            Throw New System.ArgumentException("All TableAdapters managed by a TableAdapterManager must use the same connection string.")
        End If
        
        ' A mismatch here blocks the whole save even when no row handled by
        ' _tIPO_MOEDATableAdapter has changed. The check depends only on whether the adapter field
        ' is set, not on which tables hold pending rows.
        If (Not (Me._tIPO_MOEDATableAdapter) Is Nothing) AndAlso Not MatchTableAdapterConnection(Me._tIPO_MOEDATableAdapter.Connection) Then
            Throw New System.ArgumentException("All TableAdapters managed by a TableAdapterManager must use the same connection string.")
        End If
        
        ' Only the Connection object is passed to MatchTableAdapterConnection, not the adapter
        ' itself. Reassigning _tIPO_RAPPELTableAdapter.Connection before calling UpdateAll
        ' therefore changes what this check is given.
        If (Not (Me._tIPO_RAPPELTableAdapter) Is Nothing) AndAlso Not MatchTableAdapterConnection(Me._tIPO_RAPPELTableAdapter.Connection) Then
            Throw New System.ArgumentException("All TableAdapters managed by a TableAdapterManager must use the same connection string.")
        End If
        
        ' The order of these checks matches the order of the setup blocks inside the Try and of
        ' the restore blocks in the Finally block, with _tIPOS_CLIENTETableAdapter sixth in each.
        ' Keeping the three sequences in the same order lets a reader confirm that each adapter
        ' appears in all three.
        If (Not (Me._tIPOS_CLIENTETableAdapter) Is Nothing) AndAlso Not MatchTableAdapterConnection(Me._tIPOS_CLIENTETableAdapter.Connection) Then
            Throw New System.ArgumentException("All TableAdapters managed by a TableAdapterManager must use the same connection string.")
        End If
        
        ' The ArgumentException leaves the dataset untouched: no backup has been made and no row
        ' state has moved. A caller that catches it can give _tIPOS_DESCONTOSTableAdapter a
        ' matching connection and retry with the same dataset.
        If (Not (Me._tIPOS_DESCONTOSTableAdapter) Is Nothing) AndAlso Not MatchTableAdapterConnection(Me._tIPOS_DESCONTOSTableAdapter.Connection) Then
            Throw New System.ArgumentException("All TableAdapters managed by a TableAdapterManager must use the same connection string.")
        End If
        
        ' An adapter left as Nothing here is also skipped in setup and in restore, so a manager
        ' can work with only some of its adapters set. For example, with only
        ' _tIPOS_IVATableAdapter set, that one adapter is checked, switched over and put back, and
        ' no other.
        If (Not (Me._tIPOS_IVATableAdapter) Is Nothing) AndAlso Not MatchTableAdapterConnection(Me._tIPOS_IVATableAdapter.Connection) Then
            Throw New System.ArgumentException("All TableAdapters managed by a TableAdapterManager must use the same connection string.")
        End If
        
        ' The field is read directly at the moment of the check. The setup block inside the Try
        ' reads the same field again, so both must see the same instance of _vIATURASTableAdapter
        ' for the checked adapter to be the one that is switched over.
        If (Not (Me._vIATURASTableAdapter) Is Nothing) AndAlso Not MatchTableAdapterConnection(Me._vIATURASTableAdapter.Connection) Then
            Throw New System.ArgumentException("All TableAdapters managed by a TableAdapterManager must use the same connection string.")
        End If
        
        ' A failed match raises ArgumentException, while a manager with no usable connection at
        ' all fails later with ApplicationException. When both problems are present, this
        ' ArgumentException is the one the caller sees, because these checks run first.
        If (Not (Me._zONASTableAdapter) Is Nothing) AndAlso Not MatchTableAdapterConnection(Me._zONASTableAdapter.Connection) Then
            Throw New System.ArgumentException("All TableAdapters managed by a TableAdapterManager must use the same connection string.")
        End If
        
        If (Not (Me._pAISESTableAdapter) Is Nothing) AndAlso Not MatchTableAdapterConnection(Me._pAISESTableAdapter.Connection) Then
            Throw New System.ArgumentException("All TableAdapters managed by a TableAdapterManager must use the same connection string.")
        End If
        
        ' Example of the ordering: with _dEPARTAMENTOSTableAdapter on a different connection and
        ' every adapter above it matching, the eleven earlier checks pass and this one throws.
        ' None of the adapters below it are examined.
        If (Not (Me._dEPARTAMENTOSTableAdapter) Is Nothing) AndAlso Not MatchTableAdapterConnection(Me._dEPARTAMENTOSTableAdapter.Connection) Then
            Throw New System.ArgumentException("All TableAdapters managed by a TableAdapterManager must use the same connection string.")
        End If
        
        ' The AndAlso guard tests only the adapter field, not its connection. An adapter that is
        ' set but whose Connection property returns Nothing is still passed to
        ' MatchTableAdapterConnection, with Nothing as the argument.
        If (Not (Me._fUNCIONARIOSTableAdapter) Is Nothing) AndAlso Not MatchTableAdapterConnection(Me._fUNCIONARIOSTableAdapter.Connection) Then
            Throw New System.ArgumentException("All TableAdapters managed by a TableAdapterManager must use the same connection string.")
        End If
        
        If (Not (Me._cOND_PAGAMENTOTableAdapter) Is Nothing) AndAlso Not MatchTableAdapterConnection(Me._cOND_PAGAMENTOTableAdapter.Connection) Then
            Throw New System.ArgumentException("All TableAdapters managed by a TableAdapterManager must use the same connection string.")
        End If
        
        ' Because every check must pass before setup starts, a manager whose _oN_USERSTableAdapter
        ' is on a separate database cannot save any table. That adapter must first be set to
        ' Nothing or given a matching connection.
        If (Not (Me._oN_USERSTableAdapter) Is Nothing) AndAlso Not MatchTableAdapterConnection(Me._oN_USERSTableAdapter.Connection) Then
            Throw New System.ArgumentException("All TableAdapters managed by a TableAdapterManager must use the same connection string.")
        End If
        
        If (Not (Me._aRMAZENSTableAdapter) Is Nothing) AndAlso Not MatchTableAdapterConnection(Me._aRMAZENSTableAdapter.Connection) Then
            Throw New System.ArgumentException("All TableAdapters managed by a TableAdapterManager must use the same connection string.")
        End If
        
        If (Not (Me._cAVALETESTableAdapter) Is Nothing) AndAlso Not MatchTableAdapterConnection(Me._cAVALETESTableAdapter.Connection) Then
            Throw New System.ArgumentException("All TableAdapters managed by a TableAdapterManager must use the same connection string.")
        End If
        
        ' The message speaks of a connection string, but whether _cORESTableAdapter passes is
        ' decided by MatchTableAdapterConnection. The wording of the message sets no rule of its
        ' own.
        If (Not (Me._cORESTableAdapter) Is Nothing) AndAlso Not MatchTableAdapterConnection(Me._cORESTableAdapter.Connection) Then
            Throw New System.ArgumentException("All TableAdapters managed by a TableAdapterManager must use the same connection string.")
        End If
        
        If (Not (Me._uMEDIDATableAdapter) Is Nothing) AndAlso Not MatchTableAdapterConnection(Me._uMEDIDATableAdapter.Connection) Then
            Throw New System.ArgumentException("All TableAdapters managed by a TableAdapterManager must use the same connection string.")
        End If
        
        If (Not (Me._pRODUTOSTableAdapter) Is Nothing) AndAlso Not MatchTableAdapterConnection(Me._pRODUTOSTableAdapter.Connection) Then
            Throw New System.ArgumentException("All TableAdapters managed by a TableAdapterManager must use the same connection string.")
        End If
        
        If (Not (Me._mODO_CALCULOTableAdapter) Is Nothing) AndAlso Not MatchTableAdapterConnection(Me._mODO_CALCULOTableAdapter.Connection) Then
            Throw New System.ArgumentException("All TableAdapters managed by a TableAdapterManager must use the same connection string.")
        End If
        
        If (Not (Me._aGDIMENSIONAISTableAdapter) Is Nothing) AndAlso Not MatchTableAdapterConnection(Me._aGDIMENSIONAISTableAdapter.Connection) Then
            Throw New System.ArgumentException("All TableAdapters managed by a TableAdapterManager must use the same connection string.")
        End If
        
        If (Not (Me._aGFORMASTableAdapter) Is Nothing) AndAlso Not MatchTableAdapterConnection(Me._aGFORMASTableAdapter.Connection) Then
            Throw New System.ArgumentException("All TableAdapters managed by a TableAdapterManager must use the same connection string.")
        End If
        
        ' Each check is a separate If with no Else and no state shared with the others. The same
        ' message text is written out in every block, so changing the wording means editing each
        ' of them.
        If (Not (Me._tRANSFORM_CBTableAdapter) Is Nothing) AndAlso Not MatchTableAdapterConnection(Me._tRANSFORM_CBTableAdapter.Connection) Then
            Throw New System.ArgumentException("All TableAdapters managed by a TableAdapterManager must use the same connection string.")
        End If
        
        If (Not (Me._tRANSFORM_LNTableAdapter) Is Nothing) AndAlso Not MatchTableAdapterConnection(Me._tRANSFORM_LNTableAdapter.Connection) Then
            Throw New System.ArgumentException("All TableAdapters managed by a TableAdapterManager must use the same connection string.")
        End If
        
        If (Not (Me._tIPOS_TRANSFORMTableAdapter) Is Nothing) AndAlso Not MatchTableAdapterConnection(Me._tIPOS_TRANSFORMTableAdapter.Connection) Then
            Throw New System.ArgumentException("All TableAdapters managed by a TableAdapterManager must use the same connection string.")
        End If
        
        If (Not (Me._cATEGORIASTableAdapter) Is Nothing) AndAlso Not MatchTableAdapterConnection(Me._cATEGORIASTableAdapter.Connection) Then
            Throw New System.ArgumentException("All TableAdapters managed by a TableAdapterManager must use the same connection string.")
        End If
        
        If (Not (Me._aBRVDOCSTableAdapter) Is Nothing) AndAlso Not MatchTableAdapterConnection(Me._aBRVDOCSTableAdapter.Connection) Then
            Throw New System.ArgumentException("All TableAdapters managed by a TableAdapterManager must use the same connection string.")
        End If
        
        ' Example: with _lOTES_CBTableAdapter matching and _lOTES_LNTableAdapter not, the previous
        ' check passes and this one throws. Adapters are checked one at a time, with no link
        ' between adapters whose names pair up.
        If (Not (Me._lOTES_CBTableAdapter) Is Nothing) AndAlso Not MatchTableAdapterConnection(Me._lOTES_CBTableAdapter.Connection) Then
            Throw New System.ArgumentException("All TableAdapters managed by a TableAdapterManager must use the same connection string.")
        End If
        
        If (Not (Me._lOTES_LNTableAdapter) Is Nothing) AndAlso Not MatchTableAdapterConnection(Me._lOTES_LNTableAdapter.Connection) Then
            Throw New System.ArgumentException("All TableAdapters managed by a TableAdapterManager must use the same connection string.")
        End If
        
        If (Not (Me._oRDEM_PROD_MAN_CBTableAdapter) Is Nothing) AndAlso Not MatchTableAdapterConnection(Me._oRDEM_PROD_MAN_CBTableAdapter.Connection) Then
            Throw New System.ArgumentException("All TableAdapters managed by a TableAdapterManager must use the same connection string.")
        End If
        
        If (Not (Me._oRDEM_PROD_MAN_LNTableAdapter) Is Nothing) AndAlso Not MatchTableAdapterConnection(Me._oRDEM_PROD_MAN_LNTableAdapter.Connection) Then
            Throw New System.ArgumentException("All TableAdapters managed by a TableAdapterManager must use the same connection string.")
        End If
        
        If (Not (Me._oRDEM_WORK_MAN_CBTableAdapter) Is Nothing) AndAlso Not MatchTableAdapterConnection(Me._oRDEM_WORK_MAN_CBTableAdapter.Connection) Then
            Throw New System.ArgumentException("All TableAdapters managed by a TableAdapterManager must use the same connection string.")
        End If
        
        If (Not (Me._oRDEM_WORK_MAN_LNTableAdapter) Is Nothing) AndAlso Not MatchTableAdapterConnection(Me._oRDEM_WORK_MAN_LNTableAdapter.Connection) Then
            Throw New System.ArgumentException("All TableAdapters managed by a TableAdapterManager must use the same connection string.")
        End If
        
        If (Not (Me._dELETEPASSTableAdapter) Is Nothing) AndAlso Not MatchTableAdapterConnection(Me._dELETEPASSTableAdapter.Connection) Then
            Throw New System.ArgumentException("All TableAdapters managed by a TableAdapterManager must use the same connection string.")
        End If
        
        If (Not (Me._cAPACIDADES_PRODTableAdapter) Is Nothing) AndAlso Not MatchTableAdapterConnection(Me._cAPACIDADES_PRODTableAdapter.Connection) Then
            Throw New System.ArgumentException("All TableAdapters managed by a TableAdapterManager must use the same connection string.")
        End If
        
        If (Not (Me._cONFIGURACOESTableAdapter) Is Nothing) AndAlso Not MatchTableAdapterConnection(Me._cONFIGURACOESTableAdapter.Connection) Then
            Throw New System.ArgumentException("All TableAdapters managed by a TableAdapterManager must use the same connection string.")
        End If
        
        If (Not (Me._pRODUTOS_FORNECEDORESTableAdapter) Is Nothing) AndAlso Not MatchTableAdapterConnection(Me._pRODUTOS_FORNECEDORESTableAdapter.Connection) Then
            Throw New System.ArgumentException("All TableAdapters managed by a TableAdapterManager must use the same connection string.")
        End If
        
        If (Not (Me._rECIBOS_CBTableAdapter) Is Nothing) AndAlso Not MatchTableAdapterConnection(Me._rECIBOS_CBTableAdapter.Connection) Then
            Throw New System.ArgumentException("All TableAdapters managed by a TableAdapterManager must use the same connection string.")
        End If
        
        If (Not (Me._rECIBOS_LNTableAdapter) Is Nothing) AndAlso Not MatchTableAdapterConnection(Me._rECIBOS_LNTableAdapter.Connection) Then
            Throw New System.ArgumentException("All TableAdapters managed by a TableAdapterManager must use the same connection string.")
        End If
        
        If (Not (Me._rECIBOS_FOR_LNTableAdapter) Is Nothing) AndAlso Not MatchTableAdapterConnection(Me._rECIBOS_FOR_LNTableAdapter.Connection) Then
            Throw New System.ArgumentException("All TableAdapters managed by a TableAdapterManager must use the same connection string.")
        End If
        
        If (Not (Me._rECIBOS_FOR_CBTableAdapter) Is Nothing) AndAlso Not MatchTableAdapterConnection(Me._rECIBOS_FOR_CBTableAdapter.Connection) Then
            Throw New System.ArgumentException("All TableAdapters managed by a TableAdapterManager must use the same connection string.")
        End If
        
        If (Not (Me._oBRASTableAdapter) Is Nothing) AndAlso Not MatchTableAdapterConnection(Me._oBRASTableAdapter.Connection) Then
            Throw New System.ArgumentException("All TableAdapters managed by a TableAdapterManager must use the same connection string.")
        End If
        
        If (Not (Me._pRODUTOS_CLIENTESTableAdapter) Is Nothing) AndAlso Not MatchTableAdapterConnection(Me._pRODUTOS_CLIENTESTableAdapter.Connection) Then
            Throw New System.ArgumentException("All TableAdapters managed by a TableAdapterManager must use the same connection string.")
        End If
        
        ' Adding an adapter field to the manager needs a check like this one; an adapter without
        ' one reaches setup unverified and is switched to workConnection whatever connection it
        ' held before.
        If (Not (Me._mOLDES_CBTableAdapter) Is Nothing) AndAlso Not MatchTableAdapterConnection(Me._mOLDES_CBTableAdapter.Connection) Then
            Throw New System.ArgumentException("All TableAdapters managed by a TableAdapterManager must use the same connection string.")
        End If
        
        If (Not (Me._mOLDES_LNTableAdapter) Is Nothing) AndAlso Not MatchTableAdapterConnection(Me._mOLDES_LNTableAdapter.Connection) Then
            Throw New System.ArgumentException("All TableAdapters managed by a TableAdapterManager must use the same connection string.")
        End If
        
        If (Not (Me._dOCUMENTO_CBTableAdapter) Is Nothing) AndAlso Not MatchTableAdapterConnection(Me._dOCUMENTO_CBTableAdapter.Connection) Then
            Throw New System.ArgumentException("All TableAdapters managed by a TableAdapterManager must use the same connection string.")
        End If
        
        If (Not (Me._dOCUMENTO_LNTableAdapter) Is Nothing) AndAlso Not MatchTableAdapterConnection(Me._dOCUMENTO_LNTableAdapter.Connection) Then
            Throw New System.ArgumentException("All TableAdapters managed by a TableAdapterManager must use the same connection string.")
        End If
        
        If (Not (Me._dOCUMENTO_WORK_CBTableAdapter) Is Nothing) AndAlso Not MatchTableAdapterConnection(Me._dOCUMENTO_WORK_CBTableAdapter.Connection) Then
            Throw New System.ArgumentException("All TableAdapters managed by a TableAdapterManager must use the same connection string.")
        End If
        
        If (Not (Me._dOCUMENTO_WORK_LNTableAdapter) Is Nothing) AndAlso Not MatchTableAdapterConnection(Me._dOCUMENTO_WORK_LNTableAdapter.Connection) Then
            Throw New System.ArgumentException("All TableAdapters managed by a TableAdapterManager must use the same connection string.")
        End If
        
        If (Not (Me._dOCUMENTO_BTableAdapter) Is Nothing) AndAlso Not MatchTableAdapterConnection(Me._dOCUMENTO_BTableAdapter.Connection) Then
            Throw New System.ArgumentException("All TableAdapters managed by a TableAdapterManager must use the same connection string.")
        End If
        
        If (Not (Me._tIPOS_DOCUMENTOSTableAdapter) Is Nothing) AndAlso Not MatchTableAdapterConnection(Me._tIPOS_DOCUMENTOSTableAdapter.Connection) Then
            Throw New System.ArgumentException("All TableAdapters managed by a TableAdapterManager must use the same connection string.")
        End If
        
        If (Not (Me._pERFIL_VD_DOCUMENTOTableAdapter) Is Nothing) AndAlso Not MatchTableAdapterConnection(Me._pERFIL_VD_DOCUMENTOTableAdapter.Connection) Then
            Throw New System.ArgumentException("All TableAdapters managed by a TableAdapterManager must use the same connection string.")
        End If
        
        If (Not (Me._dOCUMENTO_WORK_LN_2TableAdapter) Is Nothing) AndAlso Not MatchTableAdapterConnection(Me._dOCUMENTO_WORK_LN_2TableAdapter.Connection) Then
            Throw New System.ArgumentException("All TableAdapters managed by a TableAdapterManager must use the same connection string.")
        End If
        
        If (Not (Me._dOCUMENTO_WORK_LN_3TableAdapter) Is Nothing) AndAlso Not MatchTableAdapterConnection(Me._dOCUMENTO_WORK_LN_3TableAdapter.Connection) Then
            Throw New System.ArgumentException("All TableAdapters managed by a TableAdapterManager must use the same connection string.")
        End If
        
        If (Not (Me._tABELA_MOLDES_CBTableAdapter) Is Nothing) AndAlso Not MatchTableAdapterConnection(Me._tABELA_MOLDES_CBTableAdapter.Connection) Then
            Throw New System.ArgumentException("All TableAdapters managed by a TableAdapterManager must use the same connection string.")
        End If
        
        If (Not (Me._tABELA_MOLDES_LNTableAdapter) Is Nothing) AndAlso Not MatchTableAdapterConnection(Me._tABELA_MOLDES_LNTableAdapter.Connection) Then
            Throw New System.ArgumentException("All TableAdapters managed by a TableAdapterManager must use the same connection string.")
        End If
        
        If (Not (Me._sMSSTableAdapter) Is Nothing) AndAlso Not MatchTableAdapterConnection(Me._sMSSTableAdapter.Connection) Then
            Throw New System.ArgumentException("All TableAdapters managed by a TableAdapterManager must use the same connection string.")
        End If
        
        If (Not (Me._fABRICANTES_MAQUINASTableAdapter) Is Nothing) AndAlso Not MatchTableAdapterConnection(Me._fABRICANTES_MAQUINASTableAdapter.Connection) Then
            Throw New System.ArgumentException("All TableAdapters managed by a TableAdapterManager must use the same connection string.")
        End If
        
        If (Not (Me._mAQUINASTableAdapter) Is Nothing) AndAlso Not MatchTableAdapterConnection(Me._mAQUINASTableAdapter.Connection) Then
            Throw New System.ArgumentException("All TableAdapters managed by a TableAdapterManager must use the same connection string.")
        End If
        
        If (Not (Me._lINHA_MAQUINASTableAdapter) Is Nothing) AndAlso Not MatchTableAdapterConnection(Me._lINHA_MAQUINASTableAdapter.Connection) Then
            Throw New System.ArgumentException("All TableAdapters managed by a TableAdapterManager must use the same connection string.")
        End If
        
        If (Not (Me._optimizacoesTableAdapter) Is Nothing) AndAlso Not MatchTableAdapterConnection(Me._optimizacoesTableAdapter.Connection) Then
            Throw New System.ArgumentException("All TableAdapters managed by a TableAdapterManager must use the same connection string.")
        End If
        
        If (Not (Me._sheetInfoTableAdapter) Is Nothing) AndAlso Not MatchTableAdapterConnection(Me._sheetInfoTableAdapter.Connection) Then
            Throw New System.ArgumentException("All TableAdapters managed by a TableAdapterManager must use the same connection string.")
        End If
        
        If (Not (Me._pieceTableAdapter) Is Nothing) AndAlso Not MatchTableAdapterConnection(Me._pieceTableAdapter.Connection) Then
            Throw New System.ArgumentException("All TableAdapters managed by a TableAdapterManager must use the same connection string.")
        End If
        
        If (Not (Me._wasteTableAdapter) Is Nothing) AndAlso Not MatchTableAdapterConnection(Me._wasteTableAdapter.Connection) Then
            Throw New System.ArgumentException("All TableAdapters managed by a TableAdapterManager must use the same connection string.")
        End If
        
        ' This is the last check. Reaching the line after it means every adapter set in this call
        ' has passed MatchTableAdapterConnection, which the shared-connection code below takes as
        ' given.
        If (Not (Me._cutTableAdapter) Is Nothing) AndAlso Not MatchTableAdapterConnection(Me._cutTableAdapter.Connection) Then
            Throw New System.ArgumentException("All TableAdapters managed by a TableAdapterManager must use the same connection string.")
        End If
        
        ' This one connection carries every table's statements. Every non-empty adapter must
        ' already have passed the connection match above.
        Dim workConnection As System.Data.IDbConnection = Me.Connection
        
        ' With no connection available there is nothing to run the save on. The
        ' ApplicationException is thrown before any connection is opened or any adapter changed.
        If (workConnection Is Nothing) Then
            Throw New System.ApplicationException("TableAdapterManager contains no connection information. Set each TableAdapterManager TableAdapter property to a valid TableAdapter instance.")
        End If
        
        ' Declared before the Try so the Finally block can read it. It is set only by the Open
        ' call below.
        Dim workConnOpened As Boolean = False
        
        ' ConnectionState is a flags value, so the Broken bit is tested with And rather than by
        ' equality. Closing a broken connection leaves it in the Closed state, so the next check
        ' reopens it. It also counts as opened here, which means the Finally block closes it
        ' again.
        If ((workConnection.State And ConnectionState.Broken)  _
                    = ConnectionState.Broken) Then
            ' Close sits outside the Try, so an error here leaves the method before any
            ' transaction is begun or any adapter is touched.
            workConnection.Close
        End If
        ' After the Broken check, a closed connection is opened here. Any other state, such as
        ' already Open, is used as it is.
        If (workConnection.State = ConnectionState.Closed) Then
            ' Open also sits outside the Try. If it throws, workConnOpened stays False, and no
            ' transaction or adapter change exists yet to undo.
            workConnection.Open
            ' workConnOpened records whether this method opened the connection. Only then does the
            ' Finally block close it. A connection the caller had already opened is handed back
            ' still open.
            workConnOpened = true
        End If
        
        ' The transaction is begun on the shared connection after it is known to be open. Every
        ' adapter below is given this same transaction.
        Dim workTransaction As System.Data.IDbTransaction = workConnection.BeginTransaction
        ' A transaction that cannot be started ends the save here, before any adapter's connection
        ' is swapped or any row is sent.
        If (workTransaction Is Nothing) Then
            ' At this point no adapter has been switched over and no row state has changed, so the
            ' dataset needs no repair after this exception.
            Throw New System.ApplicationException("The transaction cannot begin. The current data connection does not support transactions or the current state is not allowing the transaction to begin.")
        End If
        
        ' allChangedRows and allAddedRows are filled during the update steps. Nothing in them is
        ' accepted until the transaction has committed; on failure the Catch block uses
        ' allAddedRows to reset inserted rows.
        Dim allChangedRows As New System.Collections.Generic.List(Of System.Data.DataRow)()
        ' Both lists start empty on every call, so nothing from an earlier UpdateAll carries over.
        ' They are filled only by the update calls inside the Try.
        Dim allAddedRows As New System.Collections.Generic.List(Of System.Data.DataRow)()
        
        ' Records which adapters had AcceptChangesDuringUpdate switched on before this call, so
        ' the Finally block can restore exactly those and no others.
        Dim adaptersWithAcceptChangesDuringUpdate As New System.Collections.Generic.List(Of System.Data.Common.DataAdapter)()
        ' Holds each adapter's own connection from before the save, keyed by adapter instance. It
        ' is filled during setup and read in the Finally block to restore each adapter.
        Dim revertConnections As New System.Collections.Generic.Dictionary(Of Object, System.Data.IDbConnection)()
        ' backupDataSet stays Nothing unless BackupDataSetBeforeUpdate is set. The Catch block
        ' reads it only under the same flag.
        Dim backupDataSet As System.Data.DataSet = Nothing
        ' The property is read here to decide whether to make the full copy, and read again in the
        ' Catch block to decide how to repair the dataset. Both reads must give the same answer
        ' for the Catch block to find a backup.
        If Me.BackupDataSetBeforeUpdate Then
            backupDataSet = New System.Data.DataSet()
            ' Merging into an empty DataSet copies the schema and every row together with its row
            ' state and original values. This gives the Catch block a full image to restore. It
            ' doubles the memory held by the data for the length of the save.
            backupDataSet.Merge(dataSet)
        End If
        ' Only failures from here on reach the Catch and Finally blocks. Failures in the steps
        ' above leave the method before this Try, so neither Rollback nor the adapter restore runs
        ' for them; no adapter has been switched over by then.
        Try 
            ' No row is sent while setup runs. Rows reach the database only in the
            ' UpdateUpdatedRows, UpdateInsertedRows and UpdateDeletedRows calls, after every set
            ' adapter has been switched over. The order of these blocks affects only the order of
            ' entries in revertConnections and in the flag list.
            If (Not (Me._cLIENTESTableAdapter) Is Nothing) Then
                ' The adapter's own connection is recorded before it is overwritten on the next
                ' line, so the Finally block can put it back. Swapping these two lines would
                ' record the shared work connection instead and lose the original. The dictionary
                ' is keyed by the adapter instance itself.
                revertConnections.Add(Me._cLIENTESTableAdapter, Me._cLIENTESTableAdapter.Connection)
                ' Every adapter is pointed at the one shared connection and transaction, so all
                ' inserts, updates and deletes across all tables commit or roll back as a unit.
                ' workConnection must be a SqlConnection. Any other IDbConnection makes this CType
                ' throw InvalidCastException inside the Try, which rolls back and rethrows.
                Me._cLIENTESTableAdapter.Connection = CType(workConnection,System.Data.SqlClient.SqlConnection)
                ' This cast matches the SqlConnection cast on the line above. BeginTransaction on
                ' a SqlConnection hands back a SqlTransaction, so once the connection cast has
                ' succeeded this one does too.
                Me._cLIENTESTableAdapter.Transaction = CType(workTransaction,System.Data.SqlClient.SqlTransaction)
                ' The flag is read before it is changed. Example: if _cLIENTESTableAdapter's
                ' DataAdapter has the flag True, it becomes False and is listed. If it is already
                ' False, nothing happens here and it stays False after the save.
                If Me._cLIENTESTableAdapter.Adapter.AcceptChangesDuringUpdate Then
                    ' Turning off AcceptChangesDuringUpdate stops DataAdapter.Update from calling
                    ' AcceptChanges on each row as soon as its statement runs. Rows therefore keep
                    ' their Added, Modified or Deleted state until the whole transaction commits.
                    ' If a later table fails and the transaction rolls back, the dataset still
                    ' shows every change as pending, so the same save can be tried again. Without
                    ' this, rows saved before the failure would look Unchanged even though the
                    ' database rolled them back.
                    Me._cLIENTESTableAdapter.Adapter.AcceptChangesDuringUpdate = false
                    ' The list holds the DataAdapter objects, not the table adapters, because
                    ' AcceptChangesDuringUpdate is a DataAdapter property. The Finally loop works
                    ' on these entries directly, without going back through the manager's fields.
                    adaptersWithAcceptChangesDuringUpdate.Add(Me._cLIENTESTableAdapter.Adapter)
                End If
            End If
            If (Not (Me._fORNECEDORESTableAdapter) Is Nothing) Then
                ' Dictionary.Add throws ArgumentException when the key is already present. If the
                ' same adapter instance were assigned to both _cLIENTESTableAdapter and
                ' _fORNECEDORESTableAdapter, this second Add would throw inside the Try, and the
                ' Catch block would roll back and rethrow before any row was sent.
                revertConnections.Add(Me._fORNECEDORESTableAdapter, Me._fORNECEDORESTableAdapter.Connection)
                Me._fORNECEDORESTableAdapter.Connection = CType(workConnection,System.Data.SqlClient.SqlConnection)
                Me._fORNECEDORESTableAdapter.Transaction = CType(workTransaction,System.Data.SqlClient.SqlTransaction)
                If Me._fORNECEDORESTableAdapter.Adapter.AcceptChangesDuringUpdate Then
                    Me._fORNECEDORESTableAdapter.Adapter.AcceptChangesDuringUpdate = false
                    adaptersWithAcceptChangesDuringUpdate.Add(Me._fORNECEDORESTableAdapter.Adapter)
                End If
            End If
            If (Not (Me._gRUPOS_CLIENTESTableAdapter) Is Nothing) Then
                revertConnections.Add(Me._gRUPOS_CLIENTESTableAdapter, Me._gRUPOS_CLIENTESTableAdapter.Connection)
                ' From this assignment until the matching one in the Finally block,
                ' _gRUPOS_CLIENTESTableAdapter runs on workConnection. Any call made on it during
                ' that span uses the shared connection and, after the next line, the shared
                ' transaction.
                Me._gRUPOS_CLIENTESTableAdapter.Connection = CType(workConnection,System.Data.SqlClient.SqlConnection)
                Me._gRUPOS_CLIENTESTableAdapter.Transaction = CType(workTransaction,System.Data.SqlClient.SqlTransaction)
                ' Example of the flag step: if _gRUPOS_CLIENTESTableAdapter's DataAdapter has
                ' AcceptChangesDuringUpdate True, after this block it is False and is the newest
                ' entry in adaptersWithAcceptChangesDuringUpdate.
                If Me._gRUPOS_CLIENTESTableAdapter.Adapter.AcceptChangesDuringUpdate Then
                    Me._gRUPOS_CLIENTESTableAdapter.Adapter.AcceptChangesDuringUpdate = false
                    adaptersWithAcceptChangesDuringUpdate.Add(Me._gRUPOS_CLIENTESTableAdapter.Adapter)
                End If
            End If
            If (Not (Me._tIPO_MOEDATableAdapter) Is Nothing) Then
                revertConnections.Add(Me._tIPO_MOEDATableAdapter, Me._tIPO_MOEDATableAdapter.Connection)
                Me._tIPO_MOEDATableAdapter.Connection = CType(workConnection,System.Data.SqlClient.SqlConnection)
                Me._tIPO_MOEDATableAdapter.Transaction = CType(workTransaction,System.Data.SqlClient.SqlTransaction)
                If Me._tIPO_MOEDATableAdapter.Adapter.AcceptChangesDuringUpdate Then
                    Me._tIPO_MOEDATableAdapter.Adapter.AcceptChangesDuringUpdate = false
                    adaptersWithAcceptChangesDuringUpdate.Add(Me._tIPO_MOEDATableAdapter.Adapter)
                End If
            End If
            If (Not (Me._tIPO_RAPPELTableAdapter) Is Nothing) Then
                revertConnections.Add(Me._tIPO_RAPPELTableAdapter, Me._tIPO_RAPPELTableAdapter.Connection)
                Me._tIPO_RAPPELTableAdapter.Connection = CType(workConnection,System.Data.SqlClient.SqlConnection)
                Me._tIPO_RAPPELTableAdapter.Transaction = CType(workTransaction,System.Data.SqlClient.SqlTransaction)
                If Me._tIPO_RAPPELTableAdapter.Adapter.AcceptChangesDuringUpdate Then
                    Me._tIPO_RAPPELTableAdapter.Adapter.AcceptChangesDuringUpdate = false
                    adaptersWithAcceptChangesDuringUpdate.Add(Me._tIPO_RAPPELTableAdapter.Adapter)
                End If
            End If
            If (Not (Me._tIPOS_CLIENTETableAdapter) Is Nothing) Then
                revertConnections.Add(Me._tIPOS_CLIENTETableAdapter, Me._tIPOS_CLIENTETableAdapter.Connection)
                Me._tIPOS_CLIENTETableAdapter.Connection = CType(workConnection,System.Data.SqlClient.SqlConnection)
                Me._tIPOS_CLIENTETableAdapter.Transaction = CType(workTransaction,System.Data.SqlClient.SqlTransaction)
                If Me._tIPOS_CLIENTETableAdapter.Adapter.AcceptChangesDuringUpdate Then
                    Me._tIPOS_CLIENTETableAdapter.Adapter.AcceptChangesDuringUpdate = false
                    adaptersWithAcceptChangesDuringUpdate.Add(Me._tIPOS_CLIENTETableAdapter.Adapter)
                End If
            End If
            If (Not (Me._tIPOS_DESCONTOSTableAdapter) Is Nothing) Then
                revertConnections.Add(Me._tIPOS_DESCONTOSTableAdapter, Me._tIPOS_DESCONTOSTableAdapter.Connection)
                Me._tIPOS_DESCONTOSTableAdapter.Connection = CType(workConnection,System.Data.SqlClient.SqlConnection)
                Me._tIPOS_DESCONTOSTableAdapter.Transaction = CType(workTransaction,System.Data.SqlClient.SqlTransaction)
                If Me._tIPOS_DESCONTOSTableAdapter.Adapter.AcceptChangesDuringUpdate Then
                    Me._tIPOS_DESCONTOSTableAdapter.Adapter.AcceptChangesDuringUpdate = false
                    adaptersWithAcceptChangesDuringUpdate.Add(Me._tIPOS_DESCONTOSTableAdapter.Adapter)
                End If
            End If
            If (Not (Me._tIPOS_IVATableAdapter) Is Nothing) Then
                revertConnections.Add(Me._tIPOS_IVATableAdapter, Me._tIPOS_IVATableAdapter.Connection)
                Me._tIPOS_IVATableAdapter.Connection = CType(workConnection,System.Data.SqlClient.SqlConnection)
                Me._tIPOS_IVATableAdapter.Transaction = CType(workTransaction,System.Data.SqlClient.SqlTransaction)
                If Me._tIPOS_IVATableAdapter.Adapter.AcceptChangesDuringUpdate Then
                    Me._tIPOS_IVATableAdapter.Adapter.AcceptChangesDuringUpdate = false
                    adaptersWithAcceptChangesDuringUpdate.Add(Me._tIPOS_IVATableAdapter.Adapter)
                End If
            End If
            If (Not (Me._vIATURASTableAdapter) Is Nothing) Then
                revertConnections.Add(Me._vIATURASTableAdapter, Me._vIATURASTableAdapter.Connection)
                Me._vIATURASTableAdapter.Connection = CType(workConnection,System.Data.SqlClient.SqlConnection)
                Me._vIATURASTableAdapter.Transaction = CType(workTransaction,System.Data.SqlClient.SqlTransaction)
                If Me._vIATURASTableAdapter.Adapter.AcceptChangesDuringUpdate Then
                    Me._vIATURASTableAdapter.Adapter.AcceptChangesDuringUpdate = false
                    adaptersWithAcceptChangesDuringUpdate.Add(Me._vIATURASTableAdapter.Adapter)
                End If
            End If
            If (Not (Me._zONASTableAdapter) Is Nothing) Then
                revertConnections.Add(Me._zONASTableAdapter, Me._zONASTableAdapter.Connection)
                Me._zONASTableAdapter.Connection = CType(workConnection,System.Data.SqlClient.SqlConnection)
                Me._zONASTableAdapter.Transaction = CType(workTransaction,System.Data.SqlClient.SqlTransaction)
                If Me._zONASTableAdapter.Adapter.AcceptChangesDuringUpdate Then
                    Me._zONASTableAdapter.Adapter.AcceptChangesDuringUpdate = false
                    adaptersWithAcceptChangesDuringUpdate.Add(Me._zONASTableAdapter.Adapter)
                End If
            End If
            If (Not (Me._pAISESTableAdapter) Is Nothing) Then
                ' Every line of this block reads _pAISESTableAdapter from the field again rather
                ' than from a local copy. All of them must see the same instance for the
                ' dictionary key, the swapped connection and the flag to belong to one adapter.
                revertConnections.Add(Me._pAISESTableAdapter, Me._pAISESTableAdapter.Connection)
                Me._pAISESTableAdapter.Connection = CType(workConnection,System.Data.SqlClient.SqlConnection)
                Me._pAISESTableAdapter.Transaction = CType(workTransaction,System.Data.SqlClient.SqlTransaction)
                If Me._pAISESTableAdapter.Adapter.AcceptChangesDuringUpdate Then
                    Me._pAISESTableAdapter.Adapter.AcceptChangesDuringUpdate = false
                    adaptersWithAcceptChangesDuringUpdate.Add(Me._pAISESTableAdapter.Adapter)
                End If
            End If
            If (Not (Me._dEPARTAMENTOSTableAdapter) Is Nothing) Then
                revertConnections.Add(Me._dEPARTAMENTOSTableAdapter, Me._dEPARTAMENTOSTableAdapter.Connection)
                Me._dEPARTAMENTOSTableAdapter.Connection = CType(workConnection,System.Data.SqlClient.SqlConnection)
                Me._dEPARTAMENTOSTableAdapter.Transaction = CType(workTransaction,System.Data.SqlClient.SqlTransaction)
                If Me._dEPARTAMENTOSTableAdapter.Adapter.AcceptChangesDuringUpdate Then
                    Me._dEPARTAMENTOSTableAdapter.Adapter.AcceptChangesDuringUpdate = false
                    adaptersWithAcceptChangesDuringUpdate.Add(Me._dEPARTAMENTOSTableAdapter.Adapter)
                End If
            End If
            If (Not (Me._fUNCIONARIOSTableAdapter) Is Nothing) Then
                revertConnections.Add(Me._fUNCIONARIOSTableAdapter, Me._fUNCIONARIOSTableAdapter.Connection)
                Me._fUNCIONARIOSTableAdapter.Connection = CType(workConnection,System.Data.SqlClient.SqlConnection)
                Me._fUNCIONARIOSTableAdapter.Transaction = CType(workTransaction,System.Data.SqlClient.SqlTransaction)
                If Me._fUNCIONARIOSTableAdapter.Adapter.AcceptChangesDuringUpdate Then
                    Me._fUNCIONARIOSTableAdapter.Adapter.AcceptChangesDuringUpdate = false
                    adaptersWithAcceptChangesDuringUpdate.Add(Me._fUNCIONARIOSTableAdapter.Adapter)
                End If
            End If
            If (Not (Me._cOND_PAGAMENTOTableAdapter) Is Nothing) Then
                revertConnections.Add(Me._cOND_PAGAMENTOTableAdapter, Me._cOND_PAGAMENTOTableAdapter.Connection)
                Me._cOND_PAGAMENTOTableAdapter.Connection = CType(workConnection,System.Data.SqlClient.SqlConnection)
                Me._cOND_PAGAMENTOTableAdapter.Transaction = CType(workTransaction,System.Data.SqlClient.SqlTransaction)
                If Me._cOND_PAGAMENTOTableAdapter.Adapter.AcceptChangesDuringUpdate Then
                    Me._cOND_PAGAMENTOTableAdapter.Adapter.AcceptChangesDuringUpdate = false
                    adaptersWithAcceptChangesDuringUpdate.Add(Me._cOND_PAGAMENTOTableAdapter.Adapter)
                End If
            End If
            If (Not (Me._oN_USERSTableAdapter) Is Nothing) Then
                revertConnections.Add(Me._oN_USERSTableAdapter, Me._oN_USERSTableAdapter.Connection)
                Me._oN_USERSTableAdapter.Connection = CType(workConnection,System.Data.SqlClient.SqlConnection)
                Me._oN_USERSTableAdapter.Transaction = CType(workTransaction,System.Data.SqlClient.SqlTransaction)
                If Me._oN_USERSTableAdapter.Adapter.AcceptChangesDuringUpdate Then
                    Me._oN_USERSTableAdapter.Adapter.AcceptChangesDuringUpdate = false
                    adaptersWithAcceptChangesDuringUpdate.Add(Me._oN_USERSTableAdapter.Adapter)
                End If
            End If
            If (Not (Me._aRMAZENSTableAdapter) Is Nothing) Then
                revertConnections.Add(Me._aRMAZENSTableAdapter, Me._aRMAZENSTableAdapter.Connection)
                Me._aRMAZENSTableAdapter.Connection = CType(workConnection,System.Data.SqlClient.SqlConnection)
                Me._aRMAZENSTableAdapter.Transaction = CType(workTransaction,System.Data.SqlClient.SqlTransaction)
                If Me._aRMAZENSTableAdapter.Adapter.AcceptChangesDuringUpdate Then
                    Me._aRMAZENSTableAdapter.Adapter.AcceptChangesDuringUpdate = false
                    adaptersWithAcceptChangesDuringUpdate.Add(Me._aRMAZENSTableAdapter.Adapter)
                End If
            End If
            If (Not (Me._cAVALETESTableAdapter) Is Nothing) Then
                revertConnections.Add(Me._cAVALETESTableAdapter, Me._cAVALETESTableAdapter.Connection)
                Me._cAVALETESTableAdapter.Connection = CType(workConnection,System.Data.SqlClient.SqlConnection)
                Me._cAVALETESTableAdapter.Transaction = CType(workTransaction,System.Data.SqlClient.SqlTransaction)
                If Me._cAVALETESTableAdapter.Adapter.AcceptChangesDuringUpdate Then
                    Me._cAVALETESTableAdapter.Adapter.AcceptChangesDuringUpdate = false
                    adaptersWithAcceptChangesDuringUpdate.Add(Me._cAVALETESTableAdapter.Adapter)
                End If
            End If
            If (Not (Me._cORESTableAdapter) Is Nothing) Then
                revertConnections.Add(Me._cORESTableAdapter, Me._cORESTableAdapter.Connection)
                Me._cORESTableAdapter.Connection = CType(workConnection,System.Data.SqlClient.SqlConnection)
                Me._cORESTableAdapter.Transaction = CType(workTransaction,System.Data.SqlClient.SqlTransaction)
                If Me._cORESTableAdapter.Adapter.AcceptChangesDuringUpdate Then
                    Me._cORESTableAdapter.Adapter.AcceptChangesDuringUpdate = false
                    adaptersWithAcceptChangesDuringUpdate.Add(Me._cORESTableAdapter.Adapter)
                End If
            End If
            If (Not (Me._uMEDIDATableAdapter) Is Nothing) Then
                revertConnections.Add(Me._uMEDIDATableAdapter, Me._uMEDIDATableAdapter.Connection)
                Me._uMEDIDATableAdapter.Connection = CType(workConnection,System.Data.SqlClient.SqlConnection)
                Me._uMEDIDATableAdapter.Transaction = CType(workTransaction,System.Data.SqlClient.SqlTransaction)
                If Me._uMEDIDATableAdapter.Adapter.AcceptChangesDuringUpdate Then
                    Me._uMEDIDATableAdapter.Adapter.AcceptChangesDuringUpdate = false
                    adaptersWithAcceptChangesDuringUpdate.Add(Me._uMEDIDATableAdapter.Adapter)
                End If
            End If
            If (Not (Me._pRODUTOSTableAdapter) Is Nothing) Then
                ' Example: with _pRODUTOSTableAdapter's flag True and _mODO_CALCULOTableAdapter's
                ' flag False, after these two blocks the list holds the first adapter's
                ' DataAdapter and not the second's. Only the first is switched back on in the
                ' Finally block.
                revertConnections.Add(Me._pRODUTOSTableAdapter, Me._pRODUTOSTableAdapter.Connection)
                Me._pRODUTOSTableAdapter.Connection = CType(workConnection,System.Data.SqlClient.SqlConnection)
                Me._pRODUTOSTableAdapter.Transaction = CType(workTransaction,System.Data.SqlClient.SqlTransaction)
                If Me._pRODUTOSTableAdapter.Adapter.AcceptChangesDuringUpdate Then
                    Me._pRODUTOSTableAdapter.Adapter.AcceptChangesDuringUpdate = false
                    adaptersWithAcceptChangesDuringUpdate.Add(Me._pRODUTOSTableAdapter.Adapter)
                End If
            End If
            If (Not (Me._mODO_CALCULOTableAdapter) Is Nothing) Then
                revertConnections.Add(Me._mODO_CALCULOTableAdapter, Me._mODO_CALCULOTableAdapter.Connection)
                Me._mODO_CALCULOTableAdapter.Connection = CType(workConnection,System.Data.SqlClient.SqlConnection)
                Me._mODO_CALCULOTableAdapter.Transaction = CType(workTransaction,System.Data.SqlClient.SqlTransaction)
                If Me._mODO_CALCULOTableAdapter.Adapter.AcceptChangesDuringUpdate Then
                    Me._mODO_CALCULOTableAdapter.Adapter.AcceptChangesDuringUpdate = false
                    adaptersWithAcceptChangesDuringUpdate.Add(Me._mODO_CALCULOTableAdapter.Adapter)
                End If
            End If
            If (Not (Me._aGDIMENSIONAISTableAdapter) Is Nothing) Then
                revertConnections.Add(Me._aGDIMENSIONAISTableAdapter, Me._aGDIMENSIONAISTableAdapter.Connection)
                Me._aGDIMENSIONAISTableAdapter.Connection = CType(workConnection,System.Data.SqlClient.SqlConnection)
                Me._aGDIMENSIONAISTableAdapter.Transaction = CType(workTransaction,System.Data.SqlClient.SqlTransaction)
                If Me._aGDIMENSIONAISTableAdapter.Adapter.AcceptChangesDuringUpdate Then
                    Me._aGDIMENSIONAISTableAdapter.Adapter.AcceptChangesDuringUpdate = false
                    adaptersWithAcceptChangesDuringUpdate.Add(Me._aGDIMENSIONAISTableAdapter.Adapter)
                End If
            End If
            If (Not (Me._aGFORMASTableAdapter) Is Nothing) Then
                revertConnections.Add(Me._aGFORMASTableAdapter, Me._aGFORMASTableAdapter.Connection)
                Me._aGFORMASTableAdapter.Connection = CType(workConnection,System.Data.SqlClient.SqlConnection)
                Me._aGFORMASTableAdapter.Transaction = CType(workTransaction,System.Data.SqlClient.SqlTransaction)
                If Me._aGFORMASTableAdapter.Adapter.AcceptChangesDuringUpdate Then
                    Me._aGFORMASTableAdapter.Adapter.AcceptChangesDuringUpdate = false
                    adaptersWithAcceptChangesDuringUpdate.Add(Me._aGFORMASTableAdapter.Adapter)
                End If
            End If
            If (Not (Me._tRANSFORM_CBTableAdapter) Is Nothing) Then
                revertConnections.Add(Me._tRANSFORM_CBTableAdapter, Me._tRANSFORM_CBTableAdapter.Connection)
                Me._tRANSFORM_CBTableAdapter.Connection = CType(workConnection,System.Data.SqlClient.SqlConnection)
                Me._tRANSFORM_CBTableAdapter.Transaction = CType(workTransaction,System.Data.SqlClient.SqlTransaction)
                If Me._tRANSFORM_CBTableAdapter.Adapter.AcceptChangesDuringUpdate Then
                    Me._tRANSFORM_CBTableAdapter.Adapter.AcceptChangesDuringUpdate = false
                    adaptersWithAcceptChangesDuringUpdate.Add(Me._tRANSFORM_CBTableAdapter.Adapter)
                End If
            End If
            If (Not (Me._tRANSFORM_LNTableAdapter) Is Nothing) Then
                revertConnections.Add(Me._tRANSFORM_LNTableAdapter, Me._tRANSFORM_LNTableAdapter.Connection)
                Me._tRANSFORM_LNTableAdapter.Connection = CType(workConnection,System.Data.SqlClient.SqlConnection)
                Me._tRANSFORM_LNTableAdapter.Transaction = CType(workTransaction,System.Data.SqlClient.SqlTransaction)
                If Me._tRANSFORM_LNTableAdapter.Adapter.AcceptChangesDuringUpdate Then
                    Me._tRANSFORM_LNTableAdapter.Adapter.AcceptChangesDuringUpdate = false
                    adaptersWithAcceptChangesDuringUpdate.Add(Me._tRANSFORM_LNTableAdapter.Adapter)
                End If
            End If
            If (Not (Me._tIPOS_TRANSFORMTableAdapter) Is Nothing) Then
                revertConnections.Add(Me._tIPOS_TRANSFORMTableAdapter, Me._tIPOS_TRANSFORMTableAdapter.Connection)
                Me._tIPOS_TRANSFORMTableAdapter.Connection = CType(workConnection,System.Data.SqlClient.SqlConnection)
                Me._tIPOS_TRANSFORMTableAdapter.Transaction = CType(workTransaction,System.Data.SqlClient.SqlTransaction)
                If Me._tIPOS_TRANSFORMTableAdapter.Adapter.AcceptChangesDuringUpdate Then
                    Me._tIPOS_TRANSFORMTableAdapter.Adapter.AcceptChangesDuringUpdate = false
                    adaptersWithAcceptChangesDuringUpdate.Add(Me._tIPOS_TRANSFORMTableAdapter.Adapter)
                End If
            End If
            If (Not (Me._cATEGORIASTableAdapter) Is Nothing) Then
                revertConnections.Add(Me._cATEGORIASTableAdapter, Me._cATEGORIASTableAdapter.Connection)
                Me._cATEGORIASTableAdapter.Connection = CType(workConnection,System.Data.SqlClient.SqlConnection)
                Me._cATEGORIASTableAdapter.Transaction = CType(workTransaction,System.Data.SqlClient.SqlTransaction)
                If Me._cATEGORIASTableAdapter.Adapter.AcceptChangesDuringUpdate Then
                    Me._cATEGORIASTableAdapter.Adapter.AcceptChangesDuringUpdate = false
                    adaptersWithAcceptChangesDuringUpdate.Add(Me._cATEGORIASTableAdapter.Adapter)
                End If
            End If
            If (Not (Me._aBRVDOCSTableAdapter) Is Nothing) Then
                revertConnections.Add(Me._aBRVDOCSTableAdapter, Me._aBRVDOCSTableAdapter.Connection)
                Me._aBRVDOCSTableAdapter.Connection = CType(workConnection,System.Data.SqlClient.SqlConnection)
                Me._aBRVDOCSTableAdapter.Transaction = CType(workTransaction,System.Data.SqlClient.SqlTransaction)
                If Me._aBRVDOCSTableAdapter.Adapter.AcceptChangesDuringUpdate Then
                    Me._aBRVDOCSTableAdapter.Adapter.AcceptChangesDuringUpdate = false
                    adaptersWithAcceptChangesDuringUpdate.Add(Me._aBRVDOCSTableAdapter.Adapter)
                End If
            End If
            If (Not (Me._lOTES_CBTableAdapter) Is Nothing) Then
                revertConnections.Add(Me._lOTES_CBTableAdapter, Me._lOTES_CBTableAdapter.Connection)
                Me._lOTES_CBTableAdapter.Connection = CType(workConnection,System.Data.SqlClient.SqlConnection)
                Me._lOTES_CBTableAdapter.Transaction = CType(workTransaction,System.Data.SqlClient.SqlTransaction)
                If Me._lOTES_CBTableAdapter.Adapter.AcceptChangesDuringUpdate Then
                    Me._lOTES_CBTableAdapter.Adapter.AcceptChangesDuringUpdate = false
                    adaptersWithAcceptChangesDuringUpdate.Add(Me._lOTES_CBTableAdapter.Adapter)
                End If
            End If
            If (Not (Me._lOTES_LNTableAdapter) Is Nothing) Then
                revertConnections.Add(Me._lOTES_LNTableAdapter, Me._lOTES_LNTableAdapter.Connection)
                Me._lOTES_LNTableAdapter.Connection = CType(workConnection,System.Data.SqlClient.SqlConnection)
                Me._lOTES_LNTableAdapter.Transaction = CType(workTransaction,System.Data.SqlClient.SqlTransaction)
                If Me._lOTES_LNTableAdapter.Adapter.AcceptChangesDuringUpdate Then
                    Me._lOTES_LNTableAdapter.Adapter.AcceptChangesDuringUpdate = false
                    adaptersWithAcceptChangesDuringUpdate.Add(Me._lOTES_LNTableAdapter.Adapter)
                End If
            End If
            If (Not (Me._oRDEM_PROD_MAN_CBTableAdapter) Is Nothing) Then
                revertConnections.Add(Me._oRDEM_PROD_MAN_CBTableAdapter, Me._oRDEM_PROD_MAN_CBTableAdapter.Connection)
                Me._oRDEM_PROD_MAN_CBTableAdapter.Connection = CType(workConnection,System.Data.SqlClient.SqlConnection)
                Me._oRDEM_PROD_MAN_CBTableAdapter.Transaction = CType(workTransaction,System.Data.SqlClient.SqlTransaction)
                ' Adapter is read three times here: to test the flag, to clear it and to record
                ' it. All three reads must return the same DataAdapter for the Finally loop to
                ' switch back on the one that was switched off.
                If Me._oRDEM_PROD_MAN_CBTableAdapter.Adapter.AcceptChangesDuringUpdate Then
                    Me._oRDEM_PROD_MAN_CBTableAdapter.Adapter.AcceptChangesDuringUpdate = false
                    adaptersWithAcceptChangesDuringUpdate.Add(Me._oRDEM_PROD_MAN_CBTableAdapter.Adapter)
                End If
            End If
            If (Not (Me._oRDEM_PROD_MAN_LNTableAdapter) Is Nothing) Then
                revertConnections.Add(Me._oRDEM_PROD_MAN_LNTableAdapter, Me._oRDEM_PROD_MAN_LNTableAdapter.Connection)
                Me._oRDEM_PROD_MAN_LNTableAdapter.Connection = CType(workConnection,System.Data.SqlClient.SqlConnection)
                Me._oRDEM_PROD_MAN_LNTableAdapter.Transaction = CType(workTransaction,System.Data.SqlClient.SqlTransaction)
                If Me._oRDEM_PROD_MAN_LNTableAdapter.Adapter.AcceptChangesDuringUpdate Then
                    Me._oRDEM_PROD_MAN_LNTableAdapter.Adapter.AcceptChangesDuringUpdate = false
                    adaptersWithAcceptChangesDuringUpdate.Add(Me._oRDEM_PROD_MAN_LNTableAdapter.Adapter)
                End If
            End If
            If (Not (Me._oRDEM_WORK_MAN_CBTableAdapter) Is Nothing) Then
                revertConnections.Add(Me._oRDEM_WORK_MAN_CBTableAdapter, Me._oRDEM_WORK_MAN_CBTableAdapter.Connection)
                Me._oRDEM_WORK_MAN_CBTableAdapter.Connection = CType(workConnection,System.Data.SqlClient.SqlConnection)
                Me._oRDEM_WORK_MAN_CBTableAdapter.Transaction = CType(workTransaction,System.Data.SqlClient.SqlTransaction)
                If Me._oRDEM_WORK_MAN_CBTableAdapter.Adapter.AcceptChangesDuringUpdate Then
                    Me._oRDEM_WORK_MAN_CBTableAdapter.Adapter.AcceptChangesDuringUpdate = false
                    adaptersWithAcceptChangesDuringUpdate.Add(Me._oRDEM_WORK_MAN_CBTableAdapter.Adapter)
                End If
            End If
            If (Not (Me._oRDEM_WORK_MAN_LNTableAdapter) Is Nothing) Then
                revertConnections.Add(Me._oRDEM_WORK_MAN_LNTableAdapter, Me._oRDEM_WORK_MAN_LNTableAdapter.Connection)
                Me._oRDEM_WORK_MAN_LNTableAdapter.Connection = CType(workConnection,System.Data.SqlClient.SqlConnection)
                Me._oRDEM_WORK_MAN_LNTableAdapter.Transaction = CType(workTransaction,System.Data.SqlClient.SqlTransaction)
                If Me._oRDEM_WORK_MAN_LNTableAdapter.Adapter.AcceptChangesDuringUpdate Then
                    Me._oRDEM_WORK_MAN_LNTableAdapter.Adapter.AcceptChangesDuringUpdate = false
                    adaptersWithAcceptChangesDuringUpdate.Add(Me._oRDEM_WORK_MAN_LNTableAdapter.Adapter)
                End If
            End If
            If (Not (Me._dELETEPASSTableAdapter) Is Nothing) Then
                revertConnections.Add(Me._dELETEPASSTableAdapter, Me._dELETEPASSTableAdapter.Connection)
                Me._dELETEPASSTableAdapter.Connection = CType(workConnection,System.Data.SqlClient.SqlConnection)
                Me._dELETEPASSTableAdapter.Transaction = CType(workTransaction,System.Data.SqlClient.SqlTransaction)
                If Me._dELETEPASSTableAdapter.Adapter.AcceptChangesDuringUpdate Then
                    Me._dELETEPASSTableAdapter.Adapter.AcceptChangesDuringUpdate = false
                    adaptersWithAcceptChangesDuringUpdate.Add(Me._dELETEPASSTableAdapter.Adapter)
                End If
            End If
            If (Not (Me._cAPACIDADES_PRODTableAdapter) Is Nothing) Then
                revertConnections.Add(Me._cAPACIDADES_PRODTableAdapter, Me._cAPACIDADES_PRODTableAdapter.Connection)
                Me._cAPACIDADES_PRODTableAdapter.Connection = CType(workConnection,System.Data.SqlClient.SqlConnection)
                Me._cAPACIDADES_PRODTableAdapter.Transaction = CType(workTransaction,System.Data.SqlClient.SqlTransaction)
                If Me._cAPACIDADES_PRODTableAdapter.Adapter.AcceptChangesDuringUpdate Then
                    Me._cAPACIDADES_PRODTableAdapter.Adapter.AcceptChangesDuringUpdate = false
                    adaptersWithAcceptChangesDuringUpdate.Add(Me._cAPACIDADES_PRODTableAdapter.Adapter)
                End If
            End If
            If (Not (Me._cONFIGURACOESTableAdapter) Is Nothing) Then
                revertConnections.Add(Me._cONFIGURACOESTableAdapter, Me._cONFIGURACOESTableAdapter.Connection)
                Me._cONFIGURACOESTableAdapter.Connection = CType(workConnection,System.Data.SqlClient.SqlConnection)
                Me._cONFIGURACOESTableAdapter.Transaction = CType(workTransaction,System.Data.SqlClient.SqlTransaction)
                If Me._cONFIGURACOESTableAdapter.Adapter.AcceptChangesDuringUpdate Then
                    Me._cONFIGURACOESTableAdapter.Adapter.AcceptChangesDuringUpdate = false
                    adaptersWithAcceptChangesDuringUpdate.Add(Me._cONFIGURACOESTableAdapter.Adapter)
                End If
            End If
            If (Not (Me._pRODUTOS_FORNECEDORESTableAdapter) Is Nothing) Then
                revertConnections.Add(Me._pRODUTOS_FORNECEDORESTableAdapter, Me._pRODUTOS_FORNECEDORESTableAdapter.Connection)
                Me._pRODUTOS_FORNECEDORESTableAdapter.Connection = CType(workConnection,System.Data.SqlClient.SqlConnection)
                Me._pRODUTOS_FORNECEDORESTableAdapter.Transaction = CType(workTransaction,System.Data.SqlClient.SqlTransaction)
                If Me._pRODUTOS_FORNECEDORESTableAdapter.Adapter.AcceptChangesDuringUpdate Then
                    Me._pRODUTOS_FORNECEDORESTableAdapter.Adapter.AcceptChangesDuringUpdate = false
                    adaptersWithAcceptChangesDuringUpdate.Add(Me._pRODUTOS_FORNECEDORESTableAdapter.Adapter)
                End If
            End If
            If (Not (Me._rECIBOS_CBTableAdapter) Is Nothing) Then
                revertConnections.Add(Me._rECIBOS_CBTableAdapter, Me._rECIBOS_CBTableAdapter.Connection)
                Me._rECIBOS_CBTableAdapter.Connection = CType(workConnection,System.Data.SqlClient.SqlConnection)
                Me._rECIBOS_CBTableAdapter.Transaction = CType(workTransaction,System.Data.SqlClient.SqlTransaction)
                If Me._rECIBOS_CBTableAdapter.Adapter.AcceptChangesDuringUpdate Then
                    Me._rECIBOS_CBTableAdapter.Adapter.AcceptChangesDuringUpdate = false
                    adaptersWithAcceptChangesDuringUpdate.Add(Me._rECIBOS_CBTableAdapter.Adapter)
                End If
            End If
            If (Not (Me._rECIBOS_LNTableAdapter) Is Nothing) Then
                revertConnections.Add(Me._rECIBOS_LNTableAdapter, Me._rECIBOS_LNTableAdapter.Connection)
                Me._rECIBOS_LNTableAdapter.Connection = CType(workConnection,System.Data.SqlClient.SqlConnection)
                Me._rECIBOS_LNTableAdapter.Transaction = CType(workTransaction,System.Data.SqlClient.SqlTransaction)
                If Me._rECIBOS_LNTableAdapter.Adapter.AcceptChangesDuringUpdate Then
                    Me._rECIBOS_LNTableAdapter.Adapter.AcceptChangesDuringUpdate = false
                    adaptersWithAcceptChangesDuringUpdate.Add(Me._rECIBOS_LNTableAdapter.Adapter)
                End If
            End If
            If (Not (Me._rECIBOS_FOR_LNTableAdapter) Is Nothing) Then
                ' revertConnections gains one entry per set adapter, in block order. After this
                ' Add, it holds one entry for each non-Nothing adapter from _cLIENTESTableAdapter
                ' through _rECIBOS_FOR_LNTableAdapter.
                revertConnections.Add(Me._rECIBOS_FOR_LNTableAdapter, Me._rECIBOS_FOR_LNTableAdapter.Connection)
                Me._rECIBOS_FOR_LNTableAdapter.Connection = CType(workConnection,System.Data.SqlClient.SqlConnection)
                Me._rECIBOS_FOR_LNTableAdapter.Transaction = CType(workTransaction,System.Data.SqlClient.SqlTransaction)
                If Me._rECIBOS_FOR_LNTableAdapter.Adapter.AcceptChangesDuringUpdate Then
                    Me._rECIBOS_FOR_LNTableAdapter.Adapter.AcceptChangesDuringUpdate = false
                    adaptersWithAcceptChangesDuringUpdate.Add(Me._rECIBOS_FOR_LNTableAdapter.Adapter)
                End If
            End If
            If (Not (Me._rECIBOS_FOR_CBTableAdapter) Is Nothing) Then
                revertConnections.Add(Me._rECIBOS_FOR_CBTableAdapter, Me._rECIBOS_FOR_CBTableAdapter.Connection)
                Me._rECIBOS_FOR_CBTableAdapter.Connection = CType(workConnection,System.Data.SqlClient.SqlConnection)
                Me._rECIBOS_FOR_CBTableAdapter.Transaction = CType(workTransaction,System.Data.SqlClient.SqlTransaction)
                If Me._rECIBOS_FOR_CBTableAdapter.Adapter.AcceptChangesDuringUpdate Then
                    Me._rECIBOS_FOR_CBTableAdapter.Adapter.AcceptChangesDuringUpdate = false
                    adaptersWithAcceptChangesDuringUpdate.Add(Me._rECIBOS_FOR_CBTableAdapter.Adapter)
                End If
            End If
            If (Not (Me._oBRASTableAdapter) Is Nothing) Then
                revertConnections.Add(Me._oBRASTableAdapter, Me._oBRASTableAdapter.Connection)
                Me._oBRASTableAdapter.Connection = CType(workConnection,System.Data.SqlClient.SqlConnection)
                Me._oBRASTableAdapter.Transaction = CType(workTransaction,System.Data.SqlClient.SqlTransaction)
                If Me._oBRASTableAdapter.Adapter.AcceptChangesDuringUpdate Then
                    Me._oBRASTableAdapter.Adapter.AcceptChangesDuringUpdate = false
                    adaptersWithAcceptChangesDuringUpdate.Add(Me._oBRASTableAdapter.Adapter)
                End If
            End If
            If (Not (Me._pRODUTOS_CLIENTESTableAdapter) Is Nothing) Then
                revertConnections.Add(Me._pRODUTOS_CLIENTESTableAdapter, Me._pRODUTOS_CLIENTESTableAdapter.Connection)
                Me._pRODUTOS_CLIENTESTableAdapter.Connection = CType(workConnection,System.Data.SqlClient.SqlConnection)
                Me._pRODUTOS_CLIENTESTableAdapter.Transaction = CType(workTransaction,System.Data.SqlClient.SqlTransaction)
                If Me._pRODUTOS_CLIENTESTableAdapter.Adapter.AcceptChangesDuringUpdate Then
                    Me._pRODUTOS_CLIENTESTableAdapter.Adapter.AcceptChangesDuringUpdate = false
                    adaptersWithAcceptChangesDuringUpdate.Add(Me._pRODUTOS_CLIENTESTableAdapter.Adapter)
                End If
            End If
            If (Not (Me._mOLDES_CBTableAdapter) Is Nothing) Then
                revertConnections.Add(Me._mOLDES_CBTableAdapter, Me._mOLDES_CBTableAdapter.Connection)
                Me._mOLDES_CBTableAdapter.Connection = CType(workConnection,System.Data.SqlClient.SqlConnection)
                Me._mOLDES_CBTableAdapter.Transaction = CType(workTransaction,System.Data.SqlClient.SqlTransaction)
                If Me._mOLDES_CBTableAdapter.Adapter.AcceptChangesDuringUpdate Then
                    Me._mOLDES_CBTableAdapter.Adapter.AcceptChangesDuringUpdate = false
                    adaptersWithAcceptChangesDuringUpdate.Add(Me._mOLDES_CBTableAdapter.Adapter)
                End If
            End If
            If (Not (Me._mOLDES_LNTableAdapter) Is Nothing) Then
                revertConnections.Add(Me._mOLDES_LNTableAdapter, Me._mOLDES_LNTableAdapter.Connection)
                Me._mOLDES_LNTableAdapter.Connection = CType(workConnection,System.Data.SqlClient.SqlConnection)
                Me._mOLDES_LNTableAdapter.Transaction = CType(workTransaction,System.Data.SqlClient.SqlTransaction)
                If Me._mOLDES_LNTableAdapter.Adapter.AcceptChangesDuringUpdate Then
                    Me._mOLDES_LNTableAdapter.Adapter.AcceptChangesDuringUpdate = false
                    adaptersWithAcceptChangesDuringUpdate.Add(Me._mOLDES_LNTableAdapter.Adapter)
                End If
            End If
            If (Not (Me._dOCUMENTO_CBTableAdapter) Is Nothing) Then
                revertConnections.Add(Me._dOCUMENTO_CBTableAdapter, Me._dOCUMENTO_CBTableAdapter.Connection)
                Me._dOCUMENTO_CBTableAdapter.Connection = CType(workConnection,System.Data.SqlClient.SqlConnection)
                Me._dOCUMENTO_CBTableAdapter.Transaction = CType(workTransaction,System.Data.SqlClient.SqlTransaction)
                If Me._dOCUMENTO_CBTableAdapter.Adapter.AcceptChangesDuringUpdate Then
                    Me._dOCUMENTO_CBTableAdapter.Adapter.AcceptChangesDuringUpdate = false
                    adaptersWithAcceptChangesDuringUpdate.Add(Me._dOCUMENTO_CBTableAdapter.Adapter)
                End If
            End If
            If (Not (Me._dOCUMENTO_LNTableAdapter) Is Nothing) Then
                revertConnections.Add(Me._dOCUMENTO_LNTableAdapter, Me._dOCUMENTO_LNTableAdapter.Connection)
                Me._dOCUMENTO_LNTableAdapter.Connection = CType(workConnection,System.Data.SqlClient.SqlConnection)
                Me._dOCUMENTO_LNTableAdapter.Transaction = CType(workTransaction,System.Data.SqlClient.SqlTransaction)
                If Me._dOCUMENTO_LNTableAdapter.Adapter.AcceptChangesDuringUpdate Then
                    Me._dOCUMENTO_LNTableAdapter.Adapter.AcceptChangesDuringUpdate = false
                    adaptersWithAcceptChangesDuringUpdate.Add(Me._dOCUMENTO_LNTableAdapter.Adapter)
                End If
            End If
            If (Not (Me._dOCUMENTO_WORK_CBTableAdapter) Is Nothing) Then
                revertConnections.Add(Me._dOCUMENTO_WORK_CBTableAdapter, Me._dOCUMENTO_WORK_CBTableAdapter.Connection)
                Me._dOCUMENTO_WORK_CBTableAdapter.Connection = CType(workConnection,System.Data.SqlClient.SqlConnection)
                Me._dOCUMENTO_WORK_CBTableAdapter.Transaction = CType(workTransaction,System.Data.SqlClient.SqlTransaction)
                If Me._dOCUMENTO_WORK_CBTableAdapter.Adapter.AcceptChangesDuringUpdate Then
                    Me._dOCUMENTO_WORK_CBTableAdapter.Adapter.AcceptChangesDuringUpdate = false
                    adaptersWithAcceptChangesDuringUpdate.Add(Me._dOCUMENTO_WORK_CBTableAdapter.Adapter)
                End If
            End If
            If (Not (Me._dOCUMENTO_WORK_LNTableAdapter) Is Nothing) Then
                revertConnections.Add(Me._dOCUMENTO_WORK_LNTableAdapter, Me._dOCUMENTO_WORK_LNTableAdapter.Connection)
                Me._dOCUMENTO_WORK_LNTableAdapter.Connection = CType(workConnection,System.Data.SqlClient.SqlConnection)
                Me._dOCUMENTO_WORK_LNTableAdapter.Transaction = CType(workTransaction,System.Data.SqlClient.SqlTransaction)
                If Me._dOCUMENTO_WORK_LNTableAdapter.Adapter.AcceptChangesDuringUpdate Then
                    Me._dOCUMENTO_WORK_LNTableAdapter.Adapter.AcceptChangesDuringUpdate = false
                    adaptersWithAcceptChangesDuringUpdate.Add(Me._dOCUMENTO_WORK_LNTableAdapter.Adapter)
                End If
            End If
            If (Not (Me._dOCUMENTO_BTableAdapter) Is Nothing) Then
                ' The value stored for _dOCUMENTO_BTableAdapter may be Nothing if its Connection
                ' returned Nothing. Dictionary accepts Nothing as a value, and the Finally block
                ' then assigns Nothing back.
                revertConnections.Add(Me._dOCUMENTO_BTableAdapter, Me._dOCUMENTO_BTableAdapter.Connection)
                Me._dOCUMENTO_BTableAdapter.Connection = CType(workConnection,System.Data.SqlClient.SqlConnection)
                Me._dOCUMENTO_BTableAdapter.Transaction = CType(workTransaction,System.Data.SqlClient.SqlTransaction)
                If Me._dOCUMENTO_BTableAdapter.Adapter.AcceptChangesDuringUpdate Then
                    Me._dOCUMENTO_BTableAdapter.Adapter.AcceptChangesDuringUpdate = false
                    adaptersWithAcceptChangesDuringUpdate.Add(Me._dOCUMENTO_BTableAdapter.Adapter)
                End If
            End If
            If (Not (Me._tIPOS_DOCUMENTOSTableAdapter) Is Nothing) Then
                revertConnections.Add(Me._tIPOS_DOCUMENTOSTableAdapter, Me._tIPOS_DOCUMENTOSTableAdapter.Connection)
                Me._tIPOS_DOCUMENTOSTableAdapter.Connection = CType(workConnection,System.Data.SqlClient.SqlConnection)
                Me._tIPOS_DOCUMENTOSTableAdapter.Transaction = CType(workTransaction,System.Data.SqlClient.SqlTransaction)
                If Me._tIPOS_DOCUMENTOSTableAdapter.Adapter.AcceptChangesDuringUpdate Then
                    Me._tIPOS_DOCUMENTOSTableAdapter.Adapter.AcceptChangesDuringUpdate = false
                    adaptersWithAcceptChangesDuringUpdate.Add(Me._tIPOS_DOCUMENTOSTableAdapter.Adapter)
                End If
            End If
            If (Not (Me._pERFIL_VD_DOCUMENTOTableAdapter) Is Nothing) Then
                revertConnections.Add(Me._pERFIL_VD_DOCUMENTOTableAdapter, Me._pERFIL_VD_DOCUMENTOTableAdapter.Connection)
                Me._pERFIL_VD_DOCUMENTOTableAdapter.Connection = CType(workConnection,System.Data.SqlClient.SqlConnection)
                Me._pERFIL_VD_DOCUMENTOTableAdapter.Transaction = CType(workTransaction,System.Data.SqlClient.SqlTransaction)
                If Me._pERFIL_VD_DOCUMENTOTableAdapter.Adapter.AcceptChangesDuringUpdate Then
                    Me._pERFIL_VD_DOCUMENTOTableAdapter.Adapter.AcceptChangesDuringUpdate = false
                    adaptersWithAcceptChangesDuringUpdate.Add(Me._pERFIL_VD_DOCUMENTOTableAdapter.Adapter)
                End If
            End If
            If (Not (Me._dOCUMENTO_WORK_LN_2TableAdapter) Is Nothing) Then
                revertConnections.Add(Me._dOCUMENTO_WORK_LN_2TableAdapter, Me._dOCUMENTO_WORK_LN_2TableAdapter.Connection)
                Me._dOCUMENTO_WORK_LN_2TableAdapter.Connection = CType(workConnection,System.Data.SqlClient.SqlConnection)
                Me._dOCUMENTO_WORK_LN_2TableAdapter.Transaction = CType(workTransaction,System.Data.SqlClient.SqlTransaction)
                If Me._dOCUMENTO_WORK_LN_2TableAdapter.Adapter.AcceptChangesDuringUpdate Then
                    Me._dOCUMENTO_WORK_LN_2TableAdapter.Adapter.AcceptChangesDuringUpdate = false
                    adaptersWithAcceptChangesDuringUpdate.Add(Me._dOCUMENTO_WORK_LN_2TableAdapter.Adapter)
                End If
            End If
            If (Not (Me._dOCUMENTO_WORK_LN_3TableAdapter) Is Nothing) Then
                revertConnections.Add(Me._dOCUMENTO_WORK_LN_3TableAdapter, Me._dOCUMENTO_WORK_LN_3TableAdapter.Connection)
                Me._dOCUMENTO_WORK_LN_3TableAdapter.Connection = CType(workConnection,System.Data.SqlClient.SqlConnection)
                Me._dOCUMENTO_WORK_LN_3TableAdapter.Transaction = CType(workTransaction,System.Data.SqlClient.SqlTransaction)
                If Me._dOCUMENTO_WORK_LN_3TableAdapter.Adapter.AcceptChangesDuringUpdate Then
                    Me._dOCUMENTO_WORK_LN_3TableAdapter.Adapter.AcceptChangesDuringUpdate = false
                    adaptersWithAcceptChangesDuringUpdate.Add(Me._dOCUMENTO_WORK_LN_3TableAdapter.Adapter)
                End If
            End If
            If (Not (Me._tABELA_MOLDES_CBTableAdapter) Is Nothing) Then
                revertConnections.Add(Me._tABELA_MOLDES_CBTableAdapter, Me._tABELA_MOLDES_CBTableAdapter.Connection)
                Me._tABELA_MOLDES_CBTableAdapter.Connection = CType(workConnection,System.Data.SqlClient.SqlConnection)
                Me._tABELA_MOLDES_CBTableAdapter.Transaction = CType(workTransaction,System.Data.SqlClient.SqlTransaction)
                If Me._tABELA_MOLDES_CBTableAdapter.Adapter.AcceptChangesDuringUpdate Then
                    Me._tABELA_MOLDES_CBTableAdapter.Adapter.AcceptChangesDuringUpdate = false
                    adaptersWithAcceptChangesDuringUpdate.Add(Me._tABELA_MOLDES_CBTableAdapter.Adapter)
                End If
            End If
            If (Not (Me._tABELA_MOLDES_LNTableAdapter) Is Nothing) Then
                revertConnections.Add(Me._tABELA_MOLDES_LNTableAdapter, Me._tABELA_MOLDES_LNTableAdapter.Connection)
                Me._tABELA_MOLDES_LNTableAdapter.Connection = CType(workConnection,System.Data.SqlClient.SqlConnection)
                Me._tABELA_MOLDES_LNTableAdapter.Transaction = CType(workTransaction,System.Data.SqlClient.SqlTransaction)
                If Me._tABELA_MOLDES_LNTableAdapter.Adapter.AcceptChangesDuringUpdate Then
                    Me._tABELA_MOLDES_LNTableAdapter.Adapter.AcceptChangesDuringUpdate = false
                    adaptersWithAcceptChangesDuringUpdate.Add(Me._tABELA_MOLDES_LNTableAdapter.Adapter)
                End If
            End If
            If (Not (Me._sMSSTableAdapter) Is Nothing) Then
                revertConnections.Add(Me._sMSSTableAdapter, Me._sMSSTableAdapter.Connection)
                Me._sMSSTableAdapter.Connection = CType(workConnection,System.Data.SqlClient.SqlConnection)
                Me._sMSSTableAdapter.Transaction = CType(workTransaction,System.Data.SqlClient.SqlTransaction)
                If Me._sMSSTableAdapter.Adapter.AcceptChangesDuringUpdate Then
                    Me._sMSSTableAdapter.Adapter.AcceptChangesDuringUpdate = false
                    adaptersWithAcceptChangesDuringUpdate.Add(Me._sMSSTableAdapter.Adapter)
                End If
            End If
            If (Not (Me._fABRICANTES_MAQUINASTableAdapter) Is Nothing) Then
                revertConnections.Add(Me._fABRICANTES_MAQUINASTableAdapter, Me._fABRICANTES_MAQUINASTableAdapter.Connection)
                Me._fABRICANTES_MAQUINASTableAdapter.Connection = CType(workConnection,System.Data.SqlClient.SqlConnection)
                Me._fABRICANTES_MAQUINASTableAdapter.Transaction = CType(workTransaction,System.Data.SqlClient.SqlTransaction)
                If Me._fABRICANTES_MAQUINASTableAdapter.Adapter.AcceptChangesDuringUpdate Then
                    Me._fABRICANTES_MAQUINASTableAdapter.Adapter.AcceptChangesDuringUpdate = false
                    adaptersWithAcceptChangesDuringUpdate.Add(Me._fABRICANTES_MAQUINASTableAdapter.Adapter)
                End If
            End If
            If (Not (Me._mAQUINASTableAdapter) Is Nothing) Then
                revertConnections.Add(Me._mAQUINASTableAdapter, Me._mAQUINASTableAdapter.Connection)
                Me._mAQUINASTableAdapter.Connection = CType(workConnection,System.Data.SqlClient.SqlConnection)
                Me._mAQUINASTableAdapter.Transaction = CType(workTransaction,System.Data.SqlClient.SqlTransaction)
                If Me._mAQUINASTableAdapter.Adapter.AcceptChangesDuringUpdate Then
                    Me._mAQUINASTableAdapter.Adapter.AcceptChangesDuringUpdate = false
                    adaptersWithAcceptChangesDuringUpdate.Add(Me._mAQUINASTableAdapter.Adapter)
                End If
            End If
            If (Not (Me._lINHA_MAQUINASTableAdapter) Is Nothing) Then
                revertConnections.Add(Me._lINHA_MAQUINASTableAdapter, Me._lINHA_MAQUINASTableAdapter.Connection)
                Me._lINHA_MAQUINASTableAdapter.Connection = CType(workConnection,System.Data.SqlClient.SqlConnection)
                Me._lINHA_MAQUINASTableAdapter.Transaction = CType(workTransaction,System.Data.SqlClient.SqlTransaction)
                If Me._lINHA_MAQUINASTableAdapter.Adapter.AcceptChangesDuringUpdate Then
                    Me._lINHA_MAQUINASTableAdapter.Adapter.AcceptChangesDuringUpdate = false
                    adaptersWithAcceptChangesDuringUpdate.Add(Me._lINHA_MAQUINASTableAdapter.Adapter)
                End If
            End If
            If (Not (Me._optimizacoesTableAdapter) Is Nothing) Then
                revertConnections.Add(Me._optimizacoesTableAdapter, Me._optimizacoesTableAdapter.Connection)
                Me._optimizacoesTableAdapter.Connection = CType(workConnection,System.Data.SqlClient.SqlConnection)
                Me._optimizacoesTableAdapter.Transaction = CType(workTransaction,System.Data.SqlClient.SqlTransaction)
                If Me._optimizacoesTableAdapter.Adapter.AcceptChangesDuringUpdate Then
                    Me._optimizacoesTableAdapter.Adapter.AcceptChangesDuringUpdate = false
                    adaptersWithAcceptChangesDuringUpdate.Add(Me._optimizacoesTableAdapter.Adapter)
                End If
            End If
            If (Not (Me._sheetInfoTableAdapter) Is Nothing) Then
                revertConnections.Add(Me._sheetInfoTableAdapter, Me._sheetInfoTableAdapter.Connection)
                Me._sheetInfoTableAdapter.Connection = CType(workConnection,System.Data.SqlClient.SqlConnection)
                Me._sheetInfoTableAdapter.Transaction = CType(workTransaction,System.Data.SqlClient.SqlTransaction)
                If Me._sheetInfoTableAdapter.Adapter.AcceptChangesDuringUpdate Then
                    Me._sheetInfoTableAdapter.Adapter.AcceptChangesDuringUpdate = false
                    adaptersWithAcceptChangesDuringUpdate.Add(Me._sheetInfoTableAdapter.Adapter)
                End If
            End If
            If (Not (Me._pieceTableAdapter) Is Nothing) Then
                revertConnections.Add(Me._pieceTableAdapter, Me._pieceTableAdapter.Connection)
                Me._pieceTableAdapter.Connection = CType(workConnection,System.Data.SqlClient.SqlConnection)
                Me._pieceTableAdapter.Transaction = CType(workTransaction,System.Data.SqlClient.SqlTransaction)
                If Me._pieceTableAdapter.Adapter.AcceptChangesDuringUpdate Then
                    Me._pieceTableAdapter.Adapter.AcceptChangesDuringUpdate = false
                    adaptersWithAcceptChangesDuringUpdate.Add(Me._pieceTableAdapter.Adapter)
                End If
            End If
            If (Not (Me._wasteTableAdapter) Is Nothing) Then
                revertConnections.Add(Me._wasteTableAdapter, Me._wasteTableAdapter.Connection)
                Me._wasteTableAdapter.Connection = CType(workConnection,System.Data.SqlClient.SqlConnection)
                Me._wasteTableAdapter.Transaction = CType(workTransaction,System.Data.SqlClient.SqlTransaction)
                If Me._wasteTableAdapter.Adapter.AcceptChangesDuringUpdate Then
                    Me._wasteTableAdapter.Adapter.AcceptChangesDuringUpdate = false
                    adaptersWithAcceptChangesDuringUpdate.Add(Me._wasteTableAdapter.Adapter)
                End If
            End If
            ' Every adapter in this setup list must also appear in the validation list above and
            ' the restore list below, each with the same Nothing check. Otherwise its connection
            ' or transaction is not swapped or not put back.
            If (Not (Me._cutTableAdapter) Is Nothing) Then
                revertConnections.Add(Me._cutTableAdapter, Me._cutTableAdapter.Connection)
                Me._cutTableAdapter.Connection = CType(workConnection,System.Data.SqlClient.SqlConnection)
                Me._cutTableAdapter.Transaction = CType(workTransaction,System.Data.SqlClient.SqlTransaction)
                If Me._cutTableAdapter.Adapter.AcceptChangesDuringUpdate Then
                    Me._cutTableAdapter.Adapter.AcceptChangesDuringUpdate = false
                    adaptersWithAcceptChangesDuringUpdate.Add(Me._cutTableAdapter.Adapter)
                End If
            End If
            
            ' Only the relative order of updates and inserts is configurable. UpdateInsertDelete
            ' sends modified rows before new ones; any other UpdateOrder value sends inserts
            ' first. Deletes always run last, after both.
            If (Me.UpdateOrder = UpdateOrderOption.UpdateInsertDelete) Then
                ' Both row lists are passed in and accumulate across the calls. The returned
                ' counts are added to resultValue.
                resultValue = (resultValue + Me.UpdateUpdatedRows(dataSet, allChangedRows, allAddedRows))
                ' In this branch modified rows are already in allChangedRows when
                ' UpdateInsertedRows runs, and UpdateInsertedRows is given only allAddedRows.
                ' Example: 3 updated rows and then 2 inserted rows give resultValue 0+3=3, then
                ' 3+2=5, before deletes are added.
                resultValue = (resultValue + Me.UpdateInsertedRows(dataSet, allAddedRows))
            Else
                ' This is the default branch for any UpdateOrder other than UpdateInsertDelete:
                ' new rows reach the database before modified ones.
                resultValue = (resultValue + Me.UpdateInsertedRows(dataSet, allAddedRows))
                ' Here allAddedRows already holds whatever the insert step put in it when
                ' UpdateUpdatedRows receives it. Example: 4 inserted rows and then 1 updated row
                ' give resultValue 4, then 5.
                resultValue = (resultValue + Me.UpdateUpdatedRows(dataSet, allChangedRows, allAddedRows))
            End If
            ' Deletes go last in both orderings, after all inserts and updates have run in the
            ' same transaction. The deleted rows are added to allChangedRows, which is the list
            ' accepted after commit.
            resultValue = (resultValue + Me.UpdateDeletedRows(dataSet, allChangedRows))
            
            '
            'Commit transaction
            '
            workTransaction.Commit
            ' Rows are accepted only after Commit has returned. If Commit itself throws, control
            ' goes to the Catch block with every row still carrying its pending state. An inserted
            ' row becomes Unchanged here, so a later save will not insert it a second time.
            If (0 < allAddedRows.Count) Then
                ' The list is copied to an array of exactly Count elements before the loop. For
                ' example, 3 added rows give an array with upper bound 2. The Count guard avoids
                ' building an array with upper bound -1 when the list is empty.
                Dim rows((allAddedRows.Count) - 1) As System.Data.DataRow
                ' CopyTo fills the array from index 0 in list order, so rows are accepted in the
                ' order they were added to allAddedRows.
                allAddedRows.CopyTo(rows)
                
                Dim i As Integer = 0
                ' The loop walks the snapshot array by index from 0 to rows.Length - 1, so it does
                ' not depend on what AcceptChanges does to each row's table.
                Do While (i < rows.Length)
                    Dim row As System.Data.DataRow = rows(i)
                    ' Accepting the row here makes the dataset match the committed database state
                    ' for this inserted row.
                    row.AcceptChanges
                    i = (i + 1)
                Loop
            End If
            
            ' AcceptChanges on a modified row makes it Unchanged. On a row in the Deleted state it
            ' removes the row from its DataTable, so after this loop deleted rows are gone from
            ' the dataset.
            If (0 < allChangedRows.Count) Then
                ' Sized the same way as the added-rows array. For 5 changed rows the upper bound
                ' is 4.
                Dim rows((allChangedRows.Count) - 1) As System.Data.DataRow
                allChangedRows.CopyTo(rows)
                
                Dim i As Integer = 0
                ' Deleted rows leave their DataTable during this loop, but the array still holds
                ' references to them. The indices stay valid and each entry is visited once.
                Do While (i < rows.Length)
                    Dim row As System.Data.DataRow = rows(i)
                    row.AcceptChanges
                    i = (i + 1)
                Loop
            End If
            
        Catch ex As System.Exception
            ' Rollback undoes every statement sent through the shared transaction, across all
            ' tables. The dataset is then brought back in line with the database by one of the two
            ' branches below.
            workTransaction.Rollback
            ' The flag is read again here rather than inferred from backupDataSet. The branch
            ' chosen must agree with what was done before the Try, so the property should not
            ' change while UpdateAll runs.
            If Me.BackupDataSetBeforeUpdate Then
                ' The backup exists here because it was made under the same
                ' BackupDataSetBeforeUpdate flag before the Try began.
                Debug.Assert((Not (backupDataSet) Is Nothing))
                ' Clear comes before Merge because Merge matches rows by primary key. Merging into
                ' a dataset that still holds the rows changed by the failed attempt would blend
                ' the two. In a table without a primary key it would add duplicate rows. After
                ' clearing, the merge gives back exactly the rows and row states held before the
                ' save began.
                dataSet.Clear
                ' After Merge, the rows carry the states held in the backup. Rows that were Added,
                ' Modified or Deleted before the save are pending again, so calling UpdateAll a
                ' second time retries the same changes. Example: a table with one Added and one
                ' Modified row before the save has the same two pending rows after this line.
                dataSet.Merge(backupDataSet)
            Else
                ' Without a backup, only added rows are reset. Rows in allChangedRows are left as
                ' they are; because AcceptChangesDuringUpdate was off during the update, they
                ' still show their pending changes.
                If (0 < allAddedRows.Count) Then
                    ' Sized to the list's count. For 2 added rows the array has indices 0 and 1,
                    ' and the loop below visits both.
                    Dim rows((allAddedRows.Count) - 1) As System.Data.DataRow
                    allAddedRows.CopyTo(rows)
                    
                    Dim i As Integer = 0
                    Do While (i < rows.Length)
                        Dim row As System.Data.DataRow = rows(i)
                        ' A row the insert step sent but did not accept is still Added, because
                        ' AcceptChangesDuringUpdate was off. AcceptChanges moves it to Unchanged,
                        ' the one state from which the next call can set it back.
                        row.AcceptChanges
                        ' DataRow.SetAdded only accepts a row whose state is Unchanged, which is
                        ' why AcceptChanges runs first. Together the two calls put the row back to
                        ' Added, so a retry sends an INSERT again. Column values written into the
                        ' row during the failed attempt stay in it; only the row state is reset.
                        row.SetAdded
                        i = (i + 1)
                    Loop
                End If
                
            End If
            ' The original exception is rethrown after the rollback and dataset repair, so callers
            ' see the database error rather than a success count. The Finally block still runs
            ' before it leaves the method.
            Throw ex
        Finally
            ' The connection is closed here only when this method opened it, so a caller that
            ' keeps its own connection open across several calls is not disturbed. This runs
            ' whether the save committed, rolled back or failed before any update.
            If workConnOpened Then
                ' Close runs before the adapters' connections are put back. With workConnOpened
                ' False, as when the caller opened the connection, the shared connection stays
                ' open and the restore below still runs.
                workConnection.Close
            End If
            
            If (Not (Me._cLIENTESTableAdapter) Is Nothing) Then
                ' The connection recorded during setup is put back, so each adapter returns to its
                ' own connection once the shared save is over. Each adapter is checked for Nothing
                ' the same way as during setup, so the lookup uses the same key that was added.
                Me._cLIENTESTableAdapter.Connection = CType(revertConnections(Me._cLIENTESTableAdapter),System.Data.SqlClient.SqlConnection)
                ' Clearing Transaction keeps the adapter from holding on to the committed or
                ' rolled-back transaction. Without it, its next standalone call would try to use a
                ' finished transaction.
                Me._cLIENTESTableAdapter.Transaction = Nothing
            End If
            If (Not (Me._fORNECEDORESTableAdapter) Is Nothing) Then
                ' The indexer on revertConnections looks up the entry added for this same instance
                ' during setup. The stored value is typed IDbConnection, so CType turns it back
                ' into the SqlConnection type the property takes.
                Me._fORNECEDORESTableAdapter.Connection = CType(revertConnections(Me._fORNECEDORESTableAdapter),System.Data.SqlClient.SqlConnection)
                Me._fORNECEDORESTableAdapter.Transaction = Nothing
            End If
            If (Not (Me._gRUPOS_CLIENTESTableAdapter) Is Nothing) Then
                ' Restore sets the connection first and then clears Transaction, the same order as
                ' setup. After both lines _gRUPOS_CLIENTESTableAdapter is as it was before
                ' UpdateAll, apart from its DataAdapter flag, which is handled after all
                ' connections are back.
                Me._gRUPOS_CLIENTESTableAdapter.Connection = CType(revertConnections(Me._gRUPOS_CLIENTESTableAdapter),System.Data.SqlClient.SqlConnection)
                Me._gRUPOS_CLIENTESTableAdapter.Transaction = Nothing
            End If
            If (Not (Me._tIPO_MOEDATableAdapter) Is Nothing) Then
                ' These restore blocks run after the Close above. So when the adapter is handed
                ' back its own connection, the shared one is already closed if this method was the
                ' one that opened it.
                Me._tIPO_MOEDATableAdapter.Connection = CType(revertConnections(Me._tIPO_MOEDATableAdapter),System.Data.SqlClient.SqlConnection)
                Me._tIPO_MOEDATableAdapter.Transaction = Nothing
            End If
            ' The field is read again at restore time. The lookup relies on
            ' _tIPO_RAPPELTableAdapter still holding the instance that setup recorded, because the
            ' Dictionary indexer throws KeyNotFoundException for a key that was never added.
            If (Not (Me._tIPO_RAPPELTableAdapter) Is Nothing) Then
                Me._tIPO_RAPPELTableAdapter.Connection = CType(revertConnections(Me._tIPO_RAPPELTableAdapter),System.Data.SqlClient.SqlConnection)
                Me._tIPO_RAPPELTableAdapter.Transaction = Nothing
            End If
            If (Not (Me._tIPOS_CLIENTETableAdapter) Is Nothing) Then
                Me._tIPOS_CLIENTETableAdapter.Connection = CType(revertConnections(Me._tIPOS_CLIENTETableAdapter),System.Data.SqlClient.SqlConnection)
                Me._tIPOS_CLIENTETableAdapter.Transaction = Nothing
            End If
            If (Not (Me._tIPOS_DESCONTOSTableAdapter) Is Nothing) Then
                Me._tIPOS_DESCONTOSTableAdapter.Connection = CType(revertConnections(Me._tIPOS_DESCONTOSTableAdapter),System.Data.SqlClient.SqlConnection)
                Me._tIPOS_DESCONTOSTableAdapter.Transaction = Nothing
            End If
            If (Not (Me._tIPOS_IVATableAdapter) Is Nothing) Then
                Me._tIPOS_IVATableAdapter.Connection = CType(revertConnections(Me._tIPOS_IVATableAdapter),System.Data.SqlClient.SqlConnection)
                Me._tIPOS_IVATableAdapter.Transaction = Nothing
            End If
            If (Not (Me._vIATURASTableAdapter) Is Nothing) Then
                Me._vIATURASTableAdapter.Connection = CType(revertConnections(Me._vIATURASTableAdapter),System.Data.SqlClient.SqlConnection)
                Me._vIATURASTableAdapter.Transaction = Nothing
            End If
            If (Not (Me._zONASTableAdapter) Is Nothing) Then
                ' Example: with _zONASTableAdapter originally on connection A and workConnection
                ' being B, setup records A and points the adapter at B. This line points it back
                ' at A.
                Me._zONASTableAdapter.Connection = CType(revertConnections(Me._zONASTableAdapter),System.Data.SqlClient.SqlConnection)
                Me._zONASTableAdapter.Transaction = Nothing
            End If
            If (Not (Me._pAISESTableAdapter) Is Nothing) Then
                Me._pAISESTableAdapter.Connection = CType(revertConnections(Me._pAISESTableAdapter),System.Data.SqlClient.SqlConnection)
                Me._pAISESTableAdapter.Transaction = Nothing
            End If
            If (Not (Me._dEPARTAMENTOSTableAdapter) Is Nothing) Then
                Me._dEPARTAMENTOSTableAdapter.Connection = CType(revertConnections(Me._dEPARTAMENTOSTableAdapter),System.Data.SqlClient.SqlConnection)
                Me._dEPARTAMENTOSTableAdapter.Transaction = Nothing
            End If
            If (Not (Me._fUNCIONARIOSTableAdapter) Is Nothing) Then
                Me._fUNCIONARIOSTableAdapter.Connection = CType(revertConnections(Me._fUNCIONARIOSTableAdapter),System.Data.SqlClient.SqlConnection)
                Me._fUNCIONARIOSTableAdapter.Transaction = Nothing
            End If
            If (Not (Me._cOND_PAGAMENTOTableAdapter) Is Nothing) Then
                Me._cOND_PAGAMENTOTableAdapter.Connection = CType(revertConnections(Me._cOND_PAGAMENTOTableAdapter),System.Data.SqlClient.SqlConnection)
                Me._cOND_PAGAMENTOTableAdapter.Transaction = Nothing
            End If
            If (Not (Me._oN_USERSTableAdapter) Is Nothing) Then
                Me._oN_USERSTableAdapter.Connection = CType(revertConnections(Me._oN_USERSTableAdapter),System.Data.SqlClient.SqlConnection)
                Me._oN_USERSTableAdapter.Transaction = Nothing
            End If
            If (Not (Me._aRMAZENSTableAdapter) Is Nothing) Then
                Me._aRMAZENSTableAdapter.Connection = CType(revertConnections(Me._aRMAZENSTableAdapter),System.Data.SqlClient.SqlConnection)
                Me._aRMAZENSTableAdapter.Transaction = Nothing
            End If
            If (Not (Me._cAVALETESTableAdapter) Is Nothing) Then
                Me._cAVALETESTableAdapter.Connection = CType(revertConnections(Me._cAVALETESTableAdapter),System.Data.SqlClient.SqlConnection)
                Me._cAVALETESTableAdapter.Transaction = Nothing
            End If
            If (Not (Me._cORESTableAdapter) Is Nothing) Then
                Me._cORESTableAdapter.Connection = CType(revertConnections(Me._cORESTableAdapter),System.Data.SqlClient.SqlConnection)
                Me._cORESTableAdapter.Transaction = Nothing
            End If
            If (Not (Me._uMEDIDATableAdapter) Is Nothing) Then
                Me._uMEDIDATableAdapter.Connection = CType(revertConnections(Me._uMEDIDATableAdapter),System.Data.SqlClient.SqlConnection)
                Me._uMEDIDATableAdapter.Transaction = Nothing
            End If
            If (Not (Me._pRODUTOSTableAdapter) Is Nothing) Then
                Me._pRODUTOSTableAdapter.Connection = CType(revertConnections(Me._pRODUTOSTableAdapter),System.Data.SqlClient.SqlConnection)
                Me._pRODUTOSTableAdapter.Transaction = Nothing
            End If
            If (Not (Me._mODO_CALCULOTableAdapter) Is Nothing) Then
                Me._mODO_CALCULOTableAdapter.Connection = CType(revertConnections(Me._mODO_CALCULOTableAdapter),System.Data.SqlClient.SqlConnection)
                Me._mODO_CALCULOTableAdapter.Transaction = Nothing
            End If
            If (Not (Me._aGDIMENSIONAISTableAdapter) Is Nothing) Then
                Me._aGDIMENSIONAISTableAdapter.Connection = CType(revertConnections(Me._aGDIMENSIONAISTableAdapter),System.Data.SqlClient.SqlConnection)
                Me._aGDIMENSIONAISTableAdapter.Transaction = Nothing
            End If
            If (Not (Me._aGFORMASTableAdapter) Is Nothing) Then
                Me._aGFORMASTableAdapter.Connection = CType(revertConnections(Me._aGFORMASTableAdapter),System.Data.SqlClient.SqlConnection)
                Me._aGFORMASTableAdapter.Transaction = Nothing
            End If
            If (Not (Me._tRANSFORM_CBTableAdapter) Is Nothing) Then
                Me._tRANSFORM_CBTableAdapter.Connection = CType(revertConnections(Me._tRANSFORM_CBTableAdapter),System.Data.SqlClient.SqlConnection)
                Me._tRANSFORM_CBTableAdapter.Transaction = Nothing
            End If
            If (Not (Me._tRANSFORM_LNTableAdapter) Is Nothing) Then
                Me._tRANSFORM_LNTableAdapter.Connection = CType(revertConnections(Me._tRANSFORM_LNTableAdapter),System.Data.SqlClient.SqlConnection)
                Me._tRANSFORM_LNTableAdapter.Transaction = Nothing
            End If
            If (Not (Me._tIPOS_TRANSFORMTableAdapter) Is Nothing) Then
                Me._tIPOS_TRANSFORMTableAdapter.Connection = CType(revertConnections(Me._tIPOS_TRANSFORMTableAdapter),System.Data.SqlClient.SqlConnection)
                Me._tIPOS_TRANSFORMTableAdapter.Transaction = Nothing
            End If
            If (Not (Me._cATEGORIASTableAdapter) Is Nothing) Then
                Me._cATEGORIASTableAdapter.Connection = CType(revertConnections(Me._cATEGORIASTableAdapter),System.Data.SqlClient.SqlConnection)
                Me._cATEGORIASTableAdapter.Transaction = Nothing
            End If
            If (Not (Me._aBRVDOCSTableAdapter) Is Nothing) Then
                Me._aBRVDOCSTableAdapter.Connection = CType(revertConnections(Me._aBRVDOCSTableAdapter),System.Data.SqlClient.SqlConnection)
                Me._aBRVDOCSTableAdapter.Transaction = Nothing
            End If
            If (Not (Me._lOTES_CBTableAdapter) Is Nothing) Then
                Me._lOTES_CBTableAdapter.Connection = CType(revertConnections(Me._lOTES_CBTableAdapter),System.Data.SqlClient.SqlConnection)
                Me._lOTES_CBTableAdapter.Transaction = Nothing
            End If
            If (Not (Me._lOTES_LNTableAdapter) Is Nothing) Then
                Me._lOTES_LNTableAdapter.Connection = CType(revertConnections(Me._lOTES_LNTableAdapter),System.Data.SqlClient.SqlConnection)
                Me._lOTES_LNTableAdapter.Transaction = Nothing
            End If
            If (Not (Me._oRDEM_PROD_MAN_CBTableAdapter) Is Nothing) Then
                Me._oRDEM_PROD_MAN_CBTableAdapter.Connection = CType(revertConnections(Me._oRDEM_PROD_MAN_CBTableAdapter),System.Data.SqlClient.SqlConnection)
                Me._oRDEM_PROD_MAN_CBTableAdapter.Transaction = Nothing
            End If
            If (Not (Me._oRDEM_PROD_MAN_LNTableAdapter) Is Nothing) Then
                Me._oRDEM_PROD_MAN_LNTableAdapter.Connection = CType(revertConnections(Me._oRDEM_PROD_MAN_LNTableAdapter),System.Data.SqlClient.SqlConnection)
                Me._oRDEM_PROD_MAN_LNTableAdapter.Transaction = Nothing
            End If
            If (Not (Me._oRDEM_WORK_MAN_CBTableAdapter) Is Nothing) Then
                Me._oRDEM_WORK_MAN_CBTableAdapter.Connection = CType(revertConnections(Me._oRDEM_WORK_MAN_CBTableAdapter),System.Data.SqlClient.SqlConnection)
                Me._oRDEM_WORK_MAN_CBTableAdapter.Transaction = Nothing
            End If
            If (Not (Me._oRDEM_WORK_MAN_LNTableAdapter) Is Nothing) Then
                Me._oRDEM_WORK_MAN_LNTableAdapter.Connection = CType(revertConnections(Me._oRDEM_WORK_MAN_LNTableAdapter),System.Data.SqlClient.SqlConnection)
                Me._oRDEM_WORK_MAN_LNTableAdapter.Transaction = Nothing
            End If
            If (Not (Me._dELETEPASSTableAdapter) Is Nothing) Then
                Me._dELETEPASSTableAdapter.Connection = CType(revertConnections(Me._dELETEPASSTableAdapter),System.Data.SqlClient.SqlConnection)
                Me._dELETEPASSTableAdapter.Transaction = Nothing
            End If
            If (Not (Me._cAPACIDADES_PRODTableAdapter) Is Nothing) Then
                Me._cAPACIDADES_PRODTableAdapter.Connection = CType(revertConnections(Me._cAPACIDADES_PRODTableAdapter),System.Data.SqlClient.SqlConnection)
                Me._cAPACIDADES_PRODTableAdapter.Transaction = Nothing
            End If
            If (Not (Me._cONFIGURACOESTableAdapter) Is Nothing) Then
                Me._cONFIGURACOESTableAdapter.Connection = CType(revertConnections(Me._cONFIGURACOESTableAdapter),System.Data.SqlClient.SqlConnection)
                Me._cONFIGURACOESTableAdapter.Transaction = Nothing
            End If
            If (Not (Me._pRODUTOS_FORNECEDORESTableAdapter) Is Nothing) Then
                Me._pRODUTOS_FORNECEDORESTableAdapter.Connection = CType(revertConnections(Me._pRODUTOS_FORNECEDORESTableAdapter),System.Data.SqlClient.SqlConnection)
                Me._pRODUTOS_FORNECEDORESTableAdapter.Transaction = Nothing
            End If
            If (Not (Me._rECIBOS_CBTableAdapter) Is Nothing) Then
                Me._rECIBOS_CBTableAdapter.Connection = CType(revertConnections(Me._rECIBOS_CBTableAdapter),System.Data.SqlClient.SqlConnection)
                Me._rECIBOS_CBTableAdapter.Transaction = Nothing
            End If
            If (Not (Me._rECIBOS_LNTableAdapter) Is Nothing) Then
                Me._rECIBOS_LNTableAdapter.Connection = CType(revertConnections(Me._rECIBOS_LNTableAdapter),System.Data.SqlClient.SqlConnection)
                Me._rECIBOS_LNTableAdapter.Transaction = Nothing
            End If
            If (Not (Me._rECIBOS_FOR_LNTableAdapter) Is Nothing) Then
                Me._rECIBOS_FOR_LNTableAdapter.Connection = CType(revertConnections(Me._rECIBOS_FOR_LNTableAdapter),System.Data.SqlClient.SqlConnection)
                Me._rECIBOS_FOR_LNTableAdapter.Transaction = Nothing
            End If
            If (Not (Me._rECIBOS_FOR_CBTableAdapter) Is Nothing) Then
                Me._rECIBOS_FOR_CBTableAdapter.Connection = CType(revertConnections(Me._rECIBOS_FOR_CBTableAdapter),System.Data.SqlClient.SqlConnection)
                Me._rECIBOS_FOR_CBTableAdapter.Transaction = Nothing
            End If
            If (Not (Me._oBRASTableAdapter) Is Nothing) Then
                Me._oBRASTableAdapter.Connection = CType(revertConnections(Me._oBRASTableAdapter),System.Data.SqlClient.SqlConnection)
                Me._oBRASTableAdapter.Transaction = Nothing
            End If
            If (Not (Me._pRODUTOS_CLIENTESTableAdapter) Is Nothing) Then
                Me._pRODUTOS_CLIENTESTableAdapter.Connection = CType(revertConnections(Me._pRODUTOS_CLIENTESTableAdapter),System.Data.SqlClient.SqlConnection)
                Me._pRODUTOS_CLIENTESTableAdapter.Transaction = Nothing
            End If
            If (Not (Me._mOLDES_CBTableAdapter) Is Nothing) Then
                Me._mOLDES_CBTableAdapter.Connection = CType(revertConnections(Me._mOLDES_CBTableAdapter),System.Data.SqlClient.SqlConnection)
                Me._mOLDES_CBTableAdapter.Transaction = Nothing
            End If
            If (Not (Me._mOLDES_LNTableAdapter) Is Nothing) Then
                Me._mOLDES_LNTableAdapter.Connection = CType(revertConnections(Me._mOLDES_LNTableAdapter),System.Data.SqlClient.SqlConnection)
                Me._mOLDES_LNTableAdapter.Transaction = Nothing
            End If
            If (Not (Me._dOCUMENTO_CBTableAdapter) Is Nothing) Then
                Me._dOCUMENTO_CBTableAdapter.Connection = CType(revertConnections(Me._dOCUMENTO_CBTableAdapter),System.Data.SqlClient.SqlConnection)
                Me._dOCUMENTO_CBTableAdapter.Transaction = Nothing
            End If
            If (Not (Me._dOCUMENTO_LNTableAdapter) Is Nothing) Then
                Me._dOCUMENTO_LNTableAdapter.Connection = CType(revertConnections(Me._dOCUMENTO_LNTableAdapter),System.Data.SqlClient.SqlConnection)
                Me._dOCUMENTO_LNTableAdapter.Transaction = Nothing
            End If
            If (Not (Me._dOCUMENTO_WORK_CBTableAdapter) Is Nothing) Then
                Me._dOCUMENTO_WORK_CBTableAdapter.Connection = CType(revertConnections(Me._dOCUMENTO_WORK_CBTableAdapter),System.Data.SqlClient.SqlConnection)
                Me._dOCUMENTO_WORK_CBTableAdapter.Transaction = Nothing
            End If
            If (Not (Me._dOCUMENTO_WORK_LNTableAdapter) Is Nothing) Then
                Me._dOCUMENTO_WORK_LNTableAdapter.Connection = CType(revertConnections(Me._dOCUMENTO_WORK_LNTableAdapter),System.Data.SqlClient.SqlConnection)
                Me._dOCUMENTO_WORK_LNTableAdapter.Transaction = Nothing
            End If
            If (Not (Me._dOCUMENTO_BTableAdapter) Is Nothing) Then
                Me._dOCUMENTO_BTableAdapter.Connection = CType(revertConnections(Me._dOCUMENTO_BTableAdapter),System.Data.SqlClient.SqlConnection)
                Me._dOCUMENTO_BTableAdapter.Transaction = Nothing
            End If
            If (Not (Me._tIPOS_DOCUMENTOSTableAdapter) Is Nothing) Then
                Me._tIPOS_DOCUMENTOSTableAdapter.Connection = CType(revertConnections(Me._tIPOS_DOCUMENTOSTableAdapter),System.Data.SqlClient.SqlConnection)
                Me._tIPOS_DOCUMENTOSTableAdapter.Transaction = Nothing
            End If
            If (Not (Me._pERFIL_VD_DOCUMENTOTableAdapter) Is Nothing) Then
                Me._pERFIL_VD_DOCUMENTOTableAdapter.Connection = CType(revertConnections(Me._pERFIL_VD_DOCUMENTOTableAdapter),System.Data.SqlClient.SqlConnection)
                Me._pERFIL_VD_DOCUMENTOTableAdapter.Transaction = Nothing
            End If
            If (Not (Me._dOCUMENTO_WORK_LN_2TableAdapter) Is Nothing) Then
                Me._dOCUMENTO_WORK_LN_2TableAdapter.Connection = CType(revertConnections(Me._dOCUMENTO_WORK_LN_2TableAdapter),System.Data.SqlClient.SqlConnection)
                Me._dOCUMENTO_WORK_LN_2TableAdapter.Transaction = Nothing
            End If
            If (Not (Me._dOCUMENTO_WORK_LN_3TableAdapter) Is Nothing) Then
                Me._dOCUMENTO_WORK_LN_3TableAdapter.Connection = CType(revertConnections(Me._dOCUMENTO_WORK_LN_3TableAdapter),System.Data.SqlClient.SqlConnection)
                Me._dOCUMENTO_WORK_LN_3TableAdapter.Transaction = Nothing
            End If
            If (Not (Me._tABELA_MOLDES_CBTableAdapter) Is Nothing) Then
                Me._tABELA_MOLDES_CBTableAdapter.Connection = CType(revertConnections(Me._tABELA_MOLDES_CBTableAdapter),System.Data.SqlClient.SqlConnection)
                Me._tABELA_MOLDES_CBTableAdapter.Transaction = Nothing
            End If
            If (Not (Me._tABELA_MOLDES_LNTableAdapter) Is Nothing) Then
                Me._tABELA_MOLDES_LNTableAdapter.Connection = CType(revertConnections(Me._tABELA_MOLDES_LNTableAdapter),System.Data.SqlClient.SqlConnection)
                Me._tABELA_MOLDES_LNTableAdapter.Transaction = Nothing
            End If
            If (Not (Me._sMSSTableAdapter) Is Nothing) Then
                Me._sMSSTableAdapter.Connection = CType(revertConnections(Me._sMSSTableAdapter),System.Data.SqlClient.SqlConnection)
                Me._sMSSTableAdapter.Transaction = Nothing
            End If
            If (Not (Me._fABRICANTES_MAQUINASTableAdapter) Is Nothing) Then
                Me._fABRICANTES_MAQUINASTableAdapter.Connection = CType(revertConnections(Me._fABRICANTES_MAQUINASTableAdapter),System.Data.SqlClient.SqlConnection)
                Me._fABRICANTES_MAQUINASTableAdapter.Transaction = Nothing
            End If
            If (Not (Me._mAQUINASTableAdapter) Is Nothing) Then
                Me._mAQUINASTableAdapter.Connection = CType(revertConnections(Me._mAQUINASTableAdapter),System.Data.SqlClient.SqlConnection)
                Me._mAQUINASTableAdapter.Transaction = Nothing
            End If
            If (Not (Me._lINHA_MAQUINASTableAdapter) Is Nothing) Then
                Me._lINHA_MAQUINASTableAdapter.Connection = CType(revertConnections(Me._lINHA_MAQUINASTableAdapter),System.Data.SqlClient.SqlConnection)
                Me._lINHA_MAQUINASTableAdapter.Transaction = Nothing
            End If
            If (Not (Me._optimizacoesTableAdapter) Is Nothing) Then
                Me._optimizacoesTableAdapter.Connection = CType(revertConnections(Me._optimizacoesTableAdapter),System.Data.SqlClient.SqlConnection)
                Me._optimizacoesTableAdapter.Transaction = Nothing
            End If
            If (Not (Me._sheetInfoTableAdapter) Is Nothing) Then
                Me._sheetInfoTableAdapter.Connection = CType(revertConnections(Me._sheetInfoTableAdapter),System.Data.SqlClient.SqlConnection)
                Me._sheetInfoTableAdapter.Transaction = Nothing
            End If
            If (Not (Me._pieceTableAdapter) Is Nothing) Then
                Me._pieceTableAdapter.Connection = CType(revertConnections(Me._pieceTableAdapter),System.Data.SqlClient.SqlConnection)
                Me._pieceTableAdapter.Transaction = Nothing
            End If
            If (Not (Me._wasteTableAdapter) Is Nothing) Then
                Me._wasteTableAdapter.Connection = CType(revertConnections(Me._wasteTableAdapter),System.Data.SqlClient.SqlConnection)
                Me._wasteTableAdapter.Transaction = Nothing
            End If
            If (Not (Me._cutTableAdapter) Is Nothing) Then
                ' This is the last connection restore. From here on every adapter that was
                ' switched over is back on the connection recorded for it, and the only remaining
                ' step is the AcceptChangesDuringUpdate flags.
                Me._cutTableAdapter.Connection = CType(revertConnections(Me._cutTableAdapter),System.Data.SqlClient.SqlConnection)
                Me._cutTableAdapter.Transaction = Nothing
            End If
            ' Only adapters that had AcceptChangesDuringUpdate switched on are in this list, so
            ' only they get it back. An adapter whose flag was already false stays false. This
            ' runs on success and on failure alike.
            If (0 < adaptersWithAcceptChangesDuringUpdate.Count) Then
                ' The adapters are copied into an array sized to the list's count. For example,
                ' two listed adapters give an upper bound of 1, and the loop walks indices 0 and
                ' 1.
                Dim adapters((adaptersWithAcceptChangesDuringUpdate.Count) - 1) As System.Data.Common.DataAdapter
                adaptersWithAcceptChangesDuringUpdate.CopyTo(adapters)
                
                Dim i As Integer = 0
                ' Each listed adapter is visited once. The list holds only DataAdapters whose flag
                ' was True at setup, so this loop cannot turn the flag on for an adapter that had
                ' it off.
                Do While (i < adapters.Length)
                    Dim adapter As System.Data.Common.DataAdapter = adapters(i)
                    ' Turns back on the flag that setup turned off for this adapter, so its
                    ' standalone Update calls accept rows again.
                    adapter.AcceptChangesDuringUpdate = true
                    i = (i + 1)
                Loop
            End If
        End Try
        ' On success this is the sum of the three update steps. A failure never reaches this line,
        ' because the Catch block rethrows.
        Return resultValue
    End Function
#End Region
End Class
End Namespace
