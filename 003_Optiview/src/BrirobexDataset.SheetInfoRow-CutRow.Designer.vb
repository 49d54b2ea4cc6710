Option Strict Off
Option Explicit On

Partial Public Class BrirobexDataset
    Inherits Global.System.Data.DataSet
    
    Partial Public Class SheetInfoRow
        Inherits Global.System.Data.DataRow
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property width() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableSheetInfo.widthColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'width' in table 'SheetInfo' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableSheetInfo.widthColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property dblCoveredSurface() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableSheetInfo.dblCoveredSurfaceColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'dblCoveredSurface' in table 'SheetInfo' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableSheetInfo.dblCoveredSurfaceColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property intNoCuttings() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableSheetInfo.intNoCuttingsColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'intNoCuttings' in table 'SheetInfo' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableSheetInfo.intNoCuttingsColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property intNoPieces() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableSheetInfo.intNoPiecesColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'intNoPieces' in table 'SheetInfo' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableSheetInfo.intNoPiecesColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property intNoWastes() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableSheetInfo.intNoWastesColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'intNoWastes' in table 'SheetInfo' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableSheetInfo.intNoWastesColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property cnc() As String
            Get
                Try 
                    Return CType(Me(Me.tableSheetInfo.cncColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'cnc' in table 'SheetInfo' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableSheetInfo.cncColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property EsbX() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableSheetInfo.EsbXColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'EsbX' in table 'SheetInfo' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableSheetInfo.EsbXColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property EsbY() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableSheetInfo.EsbYColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'EsbY' in table 'SheetInfo' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableSheetInfo.EsbYColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property OptimizacoesRow() As OptimizacoesRow
            Get
                Return CType(Me.GetParentRow(Me.Table.ParentRelations("FK_SheetInfo_Optimizacoes")),OptimizacoesRow)
            End Get
            Set
                Me.SetParentRow(value, Me.Table.ParentRelations("FK_SheetInfo_Optimizacoes"))
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IslngSheetIndexNull() As Boolean
            Return Me.IsNull(Me.tableSheetInfo.lngSheetIndexColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetlngSheetIndexNull()
            Me(Me.tableSheetInfo.lngSheetIndexColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IslengthNull() As Boolean
            Return Me.IsNull(Me.tableSheetInfo.lengthColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetlengthNull()
            Me(Me.tableSheetInfo.lengthColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IswidthNull() As Boolean
            Return Me.IsNull(Me.tableSheetInfo.widthColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetwidthNull()
            Me(Me.tableSheetInfo.widthColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsdblCoveredSurfaceNull() As Boolean
            Return Me.IsNull(Me.tableSheetInfo.dblCoveredSurfaceColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetdblCoveredSurfaceNull()
            Me(Me.tableSheetInfo.dblCoveredSurfaceColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsintNoCuttingsNull() As Boolean
            Return Me.IsNull(Me.tableSheetInfo.intNoCuttingsColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetintNoCuttingsNull()
            Me(Me.tableSheetInfo.intNoCuttingsColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsintNoPiecesNull() As Boolean
            Return Me.IsNull(Me.tableSheetInfo.intNoPiecesColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetintNoPiecesNull()
            Me(Me.tableSheetInfo.intNoPiecesColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsintNoWastesNull() As Boolean
            Return Me.IsNull(Me.tableSheetInfo.intNoWastesColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetintNoWastesNull()
            Me(Me.tableSheetInfo.intNoWastesColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IscncNull() As Boolean
            Return Me.IsNull(Me.tableSheetInfo.cncColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetcncNull()
            Me(Me.tableSheetInfo.cncColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsEsbXNull() As Boolean
            Return Me.IsNull(Me.tableSheetInfo.EsbXColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetEsbXNull()
            Me(Me.tableSheetInfo.EsbXColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsEsbYNull() As Boolean
            Return Me.IsNull(Me.tableSheetInfo.EsbYColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetEsbYNull()
            Me(Me.tableSheetInfo.EsbYColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function GetPieceRows() As PieceRow()
            If (Me.Table.ChildRelations("FK_Piece_Optimizacoes") Is Nothing) Then
                Return New PieceRow(-1) {}
            Else
                Return CType(MyBase.GetChildRows(Me.Table.ChildRelations("FK_Piece_Optimizacoes")),PieceRow())
            End If
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function GetWasteRows() As WasteRow()
            If (Me.Table.ChildRelations("FK_Waste_SheetInfo") Is Nothing) Then
                Return New WasteRow(-1) {}
            Else
                Return CType(MyBase.GetChildRows(Me.Table.ChildRelations("FK_Waste_SheetInfo")),WasteRow())
            End If
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function GetCutRows() As CutRow()
            If (Me.Table.ChildRelations("FK_Cut_SheetInfo") Is Nothing) Then
                Return New CutRow(-1) {}
            Else
                Return CType(MyBase.GetChildRows(Me.Table.ChildRelations("FK_Cut_SheetInfo")),CutRow())
            End If
        End Function
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Public Class PieceRow
        Inherits Global.System.Data.DataRow
        
        Private tablePiece As PieceDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tablePiece = CType(Me.Table,PieceDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property ID_Piece() As Integer
            Get
                Return CType(Me(Me.tablePiece.ID_PieceColumn),Integer)
            End Get
            Set
                Me(Me.tablePiece.ID_PieceColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Id_SheetInfo() As Integer
            Get
                Try 
                    Return CType(Me(Me.tablePiece.Id_SheetInfoColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Id_SheetInfo' in table 'Piece' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablePiece.Id_SheetInfoColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Num() As Integer
            Get
                Return CType(Me(Me.tablePiece.NumColumn),Integer)
            End Get
            Set
                Me(Me.tablePiece.NumColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property TopX() As Integer
            Get
                Try 
                    Return CType(Me(Me.tablePiece.TopXColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'TopX' in table 'Piece' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablePiece.TopXColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property TopY() As Integer
            Get
                Try 
                    Return CType(Me(Me.tablePiece.TopYColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'TopY' in table 'Piece' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablePiece.TopYColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property BottomX() As Integer
            Get
                Try 
                    Return CType(Me(Me.tablePiece.BottomXColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'BottomX' in table 'Piece' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablePiece.BottomXColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property BottomY() As Integer
            Get
                Try 
                    Return CType(Me(Me.tablePiece.BottomYColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'BottomY' in table 'Piece' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablePiece.BottomYColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property DemandIndex() As Integer
            Get
                Try 
                    Return CType(Me(Me.tablePiece.DemandIndexColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'DemandIndex' in table 'Piece' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablePiece.DemandIndexColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property ExternalIndex() As Integer
            Get
                Try 
                    Return CType(Me(Me.tablePiece.ExternalIndexColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'ExternalIndex' in table 'Piece' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablePiece.ExternalIndexColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property SheetInfoRow() As SheetInfoRow
            Get
                Return CType(Me.GetParentRow(Me.Table.ParentRelations("FK_Piece_Optimizacoes")),SheetInfoRow)
            End Get
            Set
                Me.SetParentRow(value, Me.Table.ParentRelations("FK_Piece_Optimizacoes"))
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsId_SheetInfoNull() As Boolean
            Return Me.IsNull(Me.tablePiece.Id_SheetInfoColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetId_SheetInfoNull()
            Me(Me.tablePiece.Id_SheetInfoColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsTopXNull() As Boolean
            Return Me.IsNull(Me.tablePiece.TopXColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetTopXNull()
            Me(Me.tablePiece.TopXColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsTopYNull() As Boolean
            Return Me.IsNull(Me.tablePiece.TopYColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetTopYNull()
            Me(Me.tablePiece.TopYColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsBottomXNull() As Boolean
            Return Me.IsNull(Me.tablePiece.BottomXColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetBottomXNull()
            Me(Me.tablePiece.BottomXColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsBottomYNull() As Boolean
            Return Me.IsNull(Me.tablePiece.BottomYColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetBottomYNull()
            Me(Me.tablePiece.BottomYColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsDemandIndexNull() As Boolean
            Return Me.IsNull(Me.tablePiece.DemandIndexColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetDemandIndexNull()
            Me(Me.tablePiece.DemandIndexColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsExternalIndexNull() As Boolean
            Return Me.IsNull(Me.tablePiece.ExternalIndexColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetExternalIndexNull()
            Me(Me.tablePiece.ExternalIndexColumn) = Global.System.Convert.DBNull
        End Sub
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Public Class WasteRow
        Inherits Global.System.Data.DataRow
        
        Private tableWaste As WasteDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableWaste = CType(Me.Table,WasteDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Id_Waste() As Integer
            Get
                Return CType(Me(Me.tableWaste.Id_WasteColumn),Integer)
            End Get
            Set
                Me(Me.tableWaste.Id_WasteColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Num() As Integer
            Get
                Return CType(Me(Me.tableWaste.NumColumn),Integer)
            End Get
            Set
                Me(Me.tableWaste.NumColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property TopX() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableWaste.TopXColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'TopX' in table 'Waste' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableWaste.TopXColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property TopY() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableWaste.TopYColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'TopY' in table 'Waste' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableWaste.TopYColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property BottomX() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableWaste.BottomXColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'BottomX' in table 'Waste' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableWaste.BottomXColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property BottomY() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableWaste.BottomYColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'BottomY' in table 'Waste' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableWaste.BottomYColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Id_Sheet_Info() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableWaste.Id_Sheet_InfoColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Id_Sheet_Info' in table 'Waste' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableWaste.Id_Sheet_InfoColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property SheetInfoRow() As SheetInfoRow
            Get
                Return CType(Me.GetParentRow(Me.Table.ParentRelations("FK_Waste_SheetInfo")),SheetInfoRow)
            End Get
            Set
                Me.SetParentRow(value, Me.Table.ParentRelations("FK_Waste_SheetInfo"))
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsTopXNull() As Boolean
            Return Me.IsNull(Me.tableWaste.TopXColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetTopXNull()
            Me(Me.tableWaste.TopXColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsTopYNull() As Boolean
            Return Me.IsNull(Me.tableWaste.TopYColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetTopYNull()
            Me(Me.tableWaste.TopYColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsBottomXNull() As Boolean
            Return Me.IsNull(Me.tableWaste.BottomXColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetBottomXNull()
            Me(Me.tableWaste.BottomXColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsBottomYNull() As Boolean
            Return Me.IsNull(Me.tableWaste.BottomYColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetBottomYNull()
            Me(Me.tableWaste.BottomYColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsId_Sheet_InfoNull() As Boolean
            Return Me.IsNull(Me.tableWaste.Id_Sheet_InfoColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetId_Sheet_InfoNull()
            Me(Me.tableWaste.Id_Sheet_InfoColumn) = Global.System.Convert.DBNull
        End Sub
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Partial Public Class CutRow
        Inherits Global.System.Data.DataRow
        
        Private tableCut As CutDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableCut = CType(Me.Table,CutDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property ID_Cut() As Integer
            Get
                Return CType(Me(Me.tableCut.ID_CutColumn),Integer)
            End Get
            Set
                Me(Me.tableCut.ID_CutColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Num() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableCut.NumColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Num' in table 'Cut' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableCut.NumColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property ID_Lote() As String
            Get
                Try 
                    Return CType(Me(Me.tableCut.ID_LoteColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'ID_Lote' in table 'Cut' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableCut.ID_LoteColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Sheet() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableCut.SheetColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Sheet' in table 'Cut' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableCut.SheetColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property TopX() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableCut.TopXColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'TopX' in table 'Cut' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableCut.TopXColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property TopY() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableCut.TopYColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'TopY' in table 'Cut' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableCut.TopYColumn) = value
            End Set
        End Property
        
    End Class
    
End Class
