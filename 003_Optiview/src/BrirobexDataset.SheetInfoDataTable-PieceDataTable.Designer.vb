Option Strict Off
Option Explicit On

Partial Public Class BrirobexDataset
    Inherits Global.System.Data.DataSet
    
    Partial Public Class SheetInfoDataTable
        Inherits Global.System.Data.TypedTableBase(Of SheetInfoRow)
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property cncColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columncnc
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property EsbXColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnEsbX
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property EsbYColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnEsbY
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.ComponentModel.Browsable(false)>  _
        Public ReadOnly Property Count() As Integer
            Get
                Return Me.Rows.Count
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Default ReadOnly Property Item(ByVal index As Integer) As SheetInfoRow
            Get
                Return CType(Me.Rows(index),SheetInfoRow)
            End Get
        End Property
        
        Public Event SheetInfoRowChanging As SheetInfoRowChangeEventHandler
        
        Public Event SheetInfoRowChanged As SheetInfoRowChangeEventHandler
        
        Public Event SheetInfoRowDeleting As SheetInfoRowChangeEventHandler
        
        Public Event SheetInfoRowDeleted As SheetInfoRowChangeEventHandler
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overloads Sub AddSheetInfoRow(ByVal row As SheetInfoRow)
            Me.Rows.Add(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overloads Function AddSheetInfoRow(ByVal parentOptimizacoesRowByFK_SheetInfo_Optimizacoes As OptimizacoesRow, ByVal Num As Integer, ByVal lngSheetIndex As Decimal, ByVal length As Integer, ByVal width As Integer, ByVal dblCoveredSurface As Decimal, ByVal intNoCuttings As Integer, ByVal intNoPieces As Integer, ByVal intNoWastes As Integer, ByVal cnc As String, ByVal EsbX As Integer, ByVal EsbY As Integer) As SheetInfoRow
            Dim rowSheetInfoRow As SheetInfoRow = CType(Me.NewRow,SheetInfoRow)
            Dim columnValuesArray() As Object = New Object() {Nothing, Nothing, Num, lngSheetIndex, length, width, dblCoveredSurface, intNoCuttings, intNoPieces, intNoWastes, cnc, EsbX, EsbY}
            If (Not (parentOptimizacoesRowByFK_SheetInfo_Optimizacoes) Is Nothing) Then
                columnValuesArray(1) = parentOptimizacoesRowByFK_SheetInfo_Optimizacoes(0)
            End If
            rowSheetInfoRow.ItemArray = columnValuesArray
            Me.Rows.Add(rowSheetInfoRow)
            Return rowSheetInfoRow
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function FindByID_Sheet_Info(ByVal ID_Sheet_Info As Integer) As SheetInfoRow
            Return CType(Me.Rows.Find(New Object() {ID_Sheet_Info}),SheetInfoRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As SheetInfoDataTable = CType(MyBase.Clone,SheetInfoDataTable)
            cln.InitVars
            Return cln
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New SheetInfoDataTable()
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub InitVars()
            Me.columnID_Sheet_Info = MyBase.Columns("ID_Sheet_Info")
            Me.columnID_Lote = MyBase.Columns("ID_Lote")
            Me.columnNum = MyBase.Columns("Num")
            Me.columnlngSheetIndex = MyBase.Columns("lngSheetIndex")
            Me.columnlength = MyBase.Columns("length")
            Me.columnwidth = MyBase.Columns("width")
            Me.columndblCoveredSurface = MyBase.Columns("dblCoveredSurface")
            Me.columnintNoCuttings = MyBase.Columns("intNoCuttings")
            Me.columnintNoPieces = MyBase.Columns("intNoPieces")
            Me.columnintNoWastes = MyBase.Columns("intNoWastes")
            Me.columncnc = MyBase.Columns("cnc")
            Me.columnEsbX = MyBase.Columns("EsbX")
            Me.columnEsbY = MyBase.Columns("EsbY")
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Private Sub InitClass()
            Me.columnID_Sheet_Info = New Global.System.Data.DataColumn("ID_Sheet_Info", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnID_Sheet_Info)
            Me.columnID_Lote = New Global.System.Data.DataColumn("ID_Lote", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnID_Lote)
            Me.columnNum = New Global.System.Data.DataColumn("Num", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnNum)
            Me.columnlngSheetIndex = New Global.System.Data.DataColumn("lngSheetIndex", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnlngSheetIndex)
            Me.columnlength = New Global.System.Data.DataColumn("length", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnlength)
            Me.columnwidth = New Global.System.Data.DataColumn("width", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnwidth)
            Me.columndblCoveredSurface = New Global.System.Data.DataColumn("dblCoveredSurface", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columndblCoveredSurface)
            Me.columnintNoCuttings = New Global.System.Data.DataColumn("intNoCuttings", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnintNoCuttings)
            Me.columnintNoPieces = New Global.System.Data.DataColumn("intNoPieces", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnintNoPieces)
            Me.columnintNoWastes = New Global.System.Data.DataColumn("intNoWastes", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnintNoWastes)
            Me.columncnc = New Global.System.Data.DataColumn("cnc", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columncnc)
            Me.columnEsbX = New Global.System.Data.DataColumn("EsbX", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnEsbX)
            Me.columnEsbY = New Global.System.Data.DataColumn("EsbY", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnEsbY)
            Me.Constraints.Add(New Global.System.Data.UniqueConstraint("Constraint1", New Global.System.Data.DataColumn() {Me.columnID_Sheet_Info}, true))
            Me.columnID_Sheet_Info.AutoIncrement = true
            Me.columnID_Sheet_Info.AutoIncrementSeed = -1
            Me.columnID_Sheet_Info.AutoIncrementStep = -1
            Me.columnID_Sheet_Info.AllowDBNull = false
            Me.columnID_Sheet_Info.ReadOnly = true
            Me.columnID_Sheet_Info.Unique = true
            Me.columnID_Lote.AllowDBNull = false
            Me.columnID_Lote.MaxLength = 50
            Me.columnNum.AllowDBNull = false
            Me.columncnc.MaxLength = 500
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function NewSheetInfoRow() As SheetInfoRow
            Return CType(Me.NewRow,SheetInfoRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New SheetInfoRow(builder)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(SheetInfoRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            If (Not (Me.SheetInfoRowChangedEvent) Is Nothing) Then
                RaiseEvent SheetInfoRowChanged(Me, New SheetInfoRowChangeEvent(CType(e.Row,SheetInfoRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            If (Not (Me.SheetInfoRowChangingEvent) Is Nothing) Then
                RaiseEvent SheetInfoRowChanging(Me, New SheetInfoRowChangeEvent(CType(e.Row,SheetInfoRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            If (Not (Me.SheetInfoRowDeletedEvent) Is Nothing) Then
                RaiseEvent SheetInfoRowDeleted(Me, New SheetInfoRowChangeEvent(CType(e.Row,SheetInfoRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            If (Not (Me.SheetInfoRowDeletingEvent) Is Nothing) Then
                RaiseEvent SheetInfoRowDeleting(Me, New SheetInfoRowChangeEvent(CType(e.Row,SheetInfoRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub RemoveSheetInfoRow(ByVal row As SheetInfoRow)
            Me.Rows.Remove(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Shared Function GetTypedTableSchema(ByVal xs As Global.System.Xml.Schema.XmlSchemaSet) As Global.System.Xml.Schema.XmlSchemaComplexType
            Dim type As Global.System.Xml.Schema.XmlSchemaComplexType = New Global.System.Xml.Schema.XmlSchemaComplexType()
            Dim sequence As Global.System.Xml.Schema.XmlSchemaSequence = New Global.System.Xml.Schema.XmlSchemaSequence()
            Dim ds As BrirobexDataset = New BrirobexDataset()
            Dim any1 As Global.System.Xml.Schema.XmlSchemaAny = New Global.System.Xml.Schema.XmlSchemaAny()
            any1.Namespace = "http://www.w3.org/2001/XMLSchema"
            any1.MinOccurs = New Decimal(0)
            any1.MaxOccurs = Decimal.MaxValue
            any1.ProcessContents = Global.System.Xml.Schema.XmlSchemaContentProcessing.Lax
            sequence.Items.Add(any1)
            Dim any2 As Global.System.Xml.Schema.XmlSchemaAny = New Global.System.Xml.Schema.XmlSchemaAny()
            any2.Namespace = "urn:schemas-microsoft-com:xml-diffgram-v1"
            any2.MinOccurs = New Decimal(1)
            any2.ProcessContents = Global.System.Xml.Schema.XmlSchemaContentProcessing.Lax
            sequence.Items.Add(any2)
            Dim attribute1 As Global.System.Xml.Schema.XmlSchemaAttribute = New Global.System.Xml.Schema.XmlSchemaAttribute()
            attribute1.Name = "namespace"
            attribute1.FixedValue = ds.Namespace
            type.Attributes.Add(attribute1)
            Dim attribute2 As Global.System.Xml.Schema.XmlSchemaAttribute = New Global.System.Xml.Schema.XmlSchemaAttribute()
            attribute2.Name = "tableTypeName"
            attribute2.FixedValue = "SheetInfoDataTable"
            type.Attributes.Add(attribute2)
            type.Particle = sequence
            Dim dsSchema As Global.System.Xml.Schema.XmlSchema = ds.GetSchemaSerializable
            If xs.Contains(dsSchema.TargetNamespace) Then
                Dim s1 As Global.System.IO.MemoryStream = New Global.System.IO.MemoryStream()
                Dim s2 As Global.System.IO.MemoryStream = New Global.System.IO.MemoryStream()
                Try
                    Dim schema As Global.System.Xml.Schema.XmlSchema = Nothing
                    dsSchema.Write(s1)
                    Dim schemas As Global.System.Collections.IEnumerator = xs.Schemas(dsSchema.TargetNamespace).GetEnumerator
                    Do While schemas.MoveNext
                        schema = CType(schemas.Current,Global.System.Xml.Schema.XmlSchema)
                        s2.SetLength(0)
                        schema.Write(s2)
                        If (s1.Length = s2.Length) Then
                            s1.Position = 0
                            s2.Position = 0
                            
                            Do While ((s1.Position <> s1.Length)  _
                                        AndAlso (s1.ReadByte = s2.ReadByte))
                                
                                
                            Loop
                            If (s1.Position = s1.Length) Then
                                Return type
                            End If
                        End If
                        
                    Loop
                Finally
                    If (Not (s1) Is Nothing) Then
                        s1.Close
                    End If
                    If (Not (s2) Is Nothing) Then
                        s2.Close
                    End If
                End Try
            End If
            xs.Add(dsSchema)
            Return type
        End Function
    End Class
    
    '''<summary>
    '''Represents the strongly named DataTable class.
    '''</summary>
    <Global.System.Serializable(),  _
     Global.System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedTableSchema"),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Partial Public Class PieceDataTable
        Inherits Global.System.Data.TypedTableBase(Of PieceRow)
        
        Private columnID_Piece As Global.System.Data.DataColumn
        
        Private columnId_SheetInfo As Global.System.Data.DataColumn
        
        Private columnNum As Global.System.Data.DataColumn
        
        Private columnTopX As Global.System.Data.DataColumn
        
        Private columnTopY As Global.System.Data.DataColumn
        
        Private columnBottomX As Global.System.Data.DataColumn
        
        Private columnBottomY As Global.System.Data.DataColumn
        
        Private columnDemandIndex As Global.System.Data.DataColumn
        
        Private columnExternalIndex As Global.System.Data.DataColumn
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub New()
            MyBase.New
            Me.TableName = "Piece"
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
        Public ReadOnly Property ID_PieceColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnID_Piece
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Id_SheetInfoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnId_SheetInfo
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property NumColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnNum
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property TopXColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnTopX
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property TopYColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnTopY
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property BottomXColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnBottomX
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property BottomYColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnBottomY
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property DemandIndexColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnDemandIndex
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property ExternalIndexColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnExternalIndex
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.ComponentModel.Browsable(false)>  _
        Public ReadOnly Property Count() As Integer
            Get
                Return Me.Rows.Count
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Default ReadOnly Property Item(ByVal index As Integer) As PieceRow
            Get
                Return CType(Me.Rows(index),PieceRow)
            End Get
        End Property
        
        Public Event PieceRowChanging As PieceRowChangeEventHandler
        
        Public Event PieceRowChanged As PieceRowChangeEventHandler
        
        Public Event PieceRowDeleting As PieceRowChangeEventHandler
        
        Public Event PieceRowDeleted As PieceRowChangeEventHandler
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overloads Sub AddPieceRow(ByVal row As PieceRow)
            Me.Rows.Add(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overloads Function AddPieceRow(ByVal ID_Piece As Integer, ByVal parentSheetInfoRowByFK_Piece_Optimizacoes As SheetInfoRow, ByVal TopX As Integer, ByVal TopY As Integer, ByVal BottomX As Integer, ByVal BottomY As Integer, ByVal DemandIndex As Integer, ByVal ExternalIndex As Integer) As PieceRow
            Dim rowPieceRow As PieceRow = CType(Me.NewRow,PieceRow)
            Dim columnValuesArray() As Object = New Object() {ID_Piece, Nothing, Nothing, TopX, TopY, BottomX, BottomY, DemandIndex, ExternalIndex}
            If (Not (parentSheetInfoRowByFK_Piece_Optimizacoes) Is Nothing) Then
                columnValuesArray(1) = parentSheetInfoRowByFK_Piece_Optimizacoes(0)
            End If
            rowPieceRow.ItemArray = columnValuesArray
            Me.Rows.Add(rowPieceRow)
            Return rowPieceRow
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function FindByID_Piece(ByVal ID_Piece As Integer) As PieceRow
            Return CType(Me.Rows.Find(New Object() {ID_Piece}),PieceRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As PieceDataTable = CType(MyBase.Clone,PieceDataTable)
            cln.InitVars
            Return cln
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New PieceDataTable()
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub InitVars()
            Me.columnID_Piece = MyBase.Columns("ID_Piece")
            Me.columnId_SheetInfo = MyBase.Columns("Id_SheetInfo")
            Me.columnNum = MyBase.Columns("Num")
            Me.columnTopX = MyBase.Columns("TopX")
            Me.columnTopY = MyBase.Columns("TopY")
            Me.columnBottomX = MyBase.Columns("BottomX")
            Me.columnBottomY = MyBase.Columns("BottomY")
            Me.columnDemandIndex = MyBase.Columns("DemandIndex")
            Me.columnExternalIndex = MyBase.Columns("ExternalIndex")
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Private Sub InitClass()
            Me.columnID_Piece = New Global.System.Data.DataColumn("ID_Piece", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnID_Piece)
            Me.columnId_SheetInfo = New Global.System.Data.DataColumn("Id_SheetInfo", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnId_SheetInfo)
            Me.columnNum = New Global.System.Data.DataColumn("Num", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnNum)
            Me.columnTopX = New Global.System.Data.DataColumn("TopX", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTopX)
            Me.columnTopY = New Global.System.Data.DataColumn("TopY", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTopY)
            Me.columnBottomX = New Global.System.Data.DataColumn("BottomX", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnBottomX)
            Me.columnBottomY = New Global.System.Data.DataColumn("BottomY", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnBottomY)
            Me.columnDemandIndex = New Global.System.Data.DataColumn("DemandIndex", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDemandIndex)
            Me.columnExternalIndex = New Global.System.Data.DataColumn("ExternalIndex", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnExternalIndex)
            Me.Constraints.Add(New Global.System.Data.UniqueConstraint("Constraint1", New Global.System.Data.DataColumn() {Me.columnID_Piece}, true))
            Me.columnID_Piece.AllowDBNull = false
            Me.columnID_Piece.Unique = true
            Me.columnNum.AutoIncrement = true
            Me.columnNum.AutoIncrementSeed = -1
            Me.columnNum.AutoIncrementStep = -1
            Me.columnNum.AllowDBNull = false
            Me.columnNum.ReadOnly = true
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function NewPieceRow() As PieceRow
            Return CType(Me.NewRow,PieceRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New PieceRow(builder)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(PieceRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            If (Not (Me.PieceRowChangedEvent) Is Nothing) Then
                RaiseEvent PieceRowChanged(Me, New PieceRowChangeEvent(CType(e.Row,PieceRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            If (Not (Me.PieceRowChangingEvent) Is Nothing) Then
                RaiseEvent PieceRowChanging(Me, New PieceRowChangeEvent(CType(e.Row,PieceRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            If (Not (Me.PieceRowDeletedEvent) Is Nothing) Then
                RaiseEvent PieceRowDeleted(Me, New PieceRowChangeEvent(CType(e.Row,PieceRow), e.Action))
            End If
        End Sub
        
    End Class
    
End Class
