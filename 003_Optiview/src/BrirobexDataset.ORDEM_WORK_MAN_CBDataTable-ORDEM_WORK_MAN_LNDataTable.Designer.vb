Partial Public Class BrirobexDataset
    Inherits Global.System.Data.DataSet
    
    Partial Public Class ORDEM_WORK_MAN_CBDataTable
        Inherits Global.System.Data.TypedTableBase(Of ORDEM_WORK_MAN_CBRow)
        
        Public Event ORDEM_WORK_MAN_CBRowChanging As ORDEM_WORK_MAN_CBRowChangeEventHandler
        
        Public Event ORDEM_WORK_MAN_CBRowChanged As ORDEM_WORK_MAN_CBRowChangeEventHandler
        
        Public Event ORDEM_WORK_MAN_CBRowDeleting As ORDEM_WORK_MAN_CBRowChangeEventHandler
        
        Public Event ORDEM_WORK_MAN_CBRowDeleted As ORDEM_WORK_MAN_CBRowChangeEventHandler
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overloads Sub AddORDEM_WORK_MAN_CBRow(ByVal row As ORDEM_WORK_MAN_CBRow)
            Me.Rows.Add(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overloads Function AddORDEM_WORK_MAN_CBRow(ByVal CodOP As String) As ORDEM_WORK_MAN_CBRow
            Dim rowORDEM_WORK_MAN_CBRow As ORDEM_WORK_MAN_CBRow = CType(Me.NewRow,ORDEM_WORK_MAN_CBRow)
            Dim columnValuesArray() As Object = New Object() {Nothing, CodOP}
            rowORDEM_WORK_MAN_CBRow.ItemArray = columnValuesArray
            Me.Rows.Add(rowORDEM_WORK_MAN_CBRow)
            Return rowORDEM_WORK_MAN_CBRow
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function FindByCodigo(ByVal Codigo As Integer) As ORDEM_WORK_MAN_CBRow
            Return CType(Me.Rows.Find(New Object() {Codigo}),ORDEM_WORK_MAN_CBRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As ORDEM_WORK_MAN_CBDataTable = CType(MyBase.Clone,ORDEM_WORK_MAN_CBDataTable)
            cln.InitVars
            Return cln
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New ORDEM_WORK_MAN_CBDataTable()
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub InitVars()
            Me.columnCodigo = MyBase.Columns("Codigo")
            Me.columnCodOP = MyBase.Columns("CodOP")
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Private Sub InitClass()
            Me.columnCodigo = New Global.System.Data.DataColumn("Codigo", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCodigo)
            Me.columnCodOP = New Global.System.Data.DataColumn("CodOP", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCodOP)
            Me.Constraints.Add(New Global.System.Data.UniqueConstraint("Constraint1", New Global.System.Data.DataColumn() {Me.columnCodigo}, true))
            Me.columnCodigo.AutoIncrement = true
            Me.columnCodigo.AllowDBNull = false
            Me.columnCodigo.ReadOnly = true
            Me.columnCodigo.Unique = true
            Me.columnCodOP.MaxLength = 20
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function NewORDEM_WORK_MAN_CBRow() As ORDEM_WORK_MAN_CBRow
            Return CType(Me.NewRow,ORDEM_WORK_MAN_CBRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New ORDEM_WORK_MAN_CBRow(builder)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(ORDEM_WORK_MAN_CBRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            If (Not (Me.ORDEM_WORK_MAN_CBRowChangedEvent) Is Nothing) Then
                RaiseEvent ORDEM_WORK_MAN_CBRowChanged(Me, New ORDEM_WORK_MAN_CBRowChangeEvent(CType(e.Row,ORDEM_WORK_MAN_CBRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            If (Not (Me.ORDEM_WORK_MAN_CBRowChangingEvent) Is Nothing) Then
                RaiseEvent ORDEM_WORK_MAN_CBRowChanging(Me, New ORDEM_WORK_MAN_CBRowChangeEvent(CType(e.Row,ORDEM_WORK_MAN_CBRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            If (Not (Me.ORDEM_WORK_MAN_CBRowDeletedEvent) Is Nothing) Then
                RaiseEvent ORDEM_WORK_MAN_CBRowDeleted(Me, New ORDEM_WORK_MAN_CBRowChangeEvent(CType(e.Row,ORDEM_WORK_MAN_CBRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            If (Not (Me.ORDEM_WORK_MAN_CBRowDeletingEvent) Is Nothing) Then
                RaiseEvent ORDEM_WORK_MAN_CBRowDeleting(Me, New ORDEM_WORK_MAN_CBRowChangeEvent(CType(e.Row,ORDEM_WORK_MAN_CBRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub RemoveORDEM_WORK_MAN_CBRow(ByVal row As ORDEM_WORK_MAN_CBRow)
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
            attribute2.FixedValue = "ORDEM_WORK_MAN_CBDataTable"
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
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    <Global.System.Serializable(),  _
     Global.System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedTableSchema")>  _
    Partial Public Class ORDEM_WORK_MAN_LNDataTable
        Inherits Global.System.Data.TypedTableBase(Of ORDEM_WORK_MAN_LNRow)
        
        Private columnCodAuto As Global.System.Data.DataColumn
        
        Private columnCodigoCB As Global.System.Data.DataColumn
        
        Private columnCodwork As Global.System.Data.DataColumn
        
        Private columnQuantidade As Global.System.Data.DataColumn
        
        Private columnCodLinhaOP As Global.System.Data.DataColumn
        
        Private columnValor As Global.System.Data.DataColumn
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub New()
            MyBase.New
            Me.TableName = "ORDEM_WORK_MAN_LN"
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
        Public ReadOnly Property CodAutoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCodAuto
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property CodigoCBColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCodigoCB
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property CodworkColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCodwork
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property QuantidadeColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnQuantidade
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property CodLinhaOPColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCodLinhaOP
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property ValorColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnValor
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
        Public Default ReadOnly Property Item(ByVal index As Integer) As ORDEM_WORK_MAN_LNRow
            Get
                Return CType(Me.Rows(index),ORDEM_WORK_MAN_LNRow)
            End Get
        End Property
        
        Public Event ORDEM_WORK_MAN_LNRowChanging As ORDEM_WORK_MAN_LNRowChangeEventHandler
        
        Public Event ORDEM_WORK_MAN_LNRowChanged As ORDEM_WORK_MAN_LNRowChangeEventHandler
        
        Public Event ORDEM_WORK_MAN_LNRowDeleting As ORDEM_WORK_MAN_LNRowChangeEventHandler
        
        Public Event ORDEM_WORK_MAN_LNRowDeleted As ORDEM_WORK_MAN_LNRowChangeEventHandler
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overloads Sub AddORDEM_WORK_MAN_LNRow(ByVal row As ORDEM_WORK_MAN_LNRow)
            Me.Rows.Add(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overloads Function AddORDEM_WORK_MAN_LNRow(ByVal parentORDEM_WORK_MAN_CBRowByFK__ORDEM_WOR__Codig__4959E263 As ORDEM_WORK_MAN_CBRow, ByVal parentTRANSFORM_CBRowByFK_ORDEM_WORK_MAN_LN_TRANSFORM_CB As TRANSFORM_CBRow, ByVal Quantidade As Integer, ByVal CodLinhaOP As Long, ByVal Valor As Decimal) As ORDEM_WORK_MAN_LNRow
            Dim rowORDEM_WORK_MAN_LNRow As ORDEM_WORK_MAN_LNRow = CType(Me.NewRow,ORDEM_WORK_MAN_LNRow)
            Dim columnValuesArray() As Object = New Object() {Nothing, Nothing, Nothing, Quantidade, CodLinhaOP, Valor}
            If (Not (parentORDEM_WORK_MAN_CBRowByFK__ORDEM_WOR__Codig__4959E263) Is Nothing) Then
                columnValuesArray(1) = parentORDEM_WORK_MAN_CBRowByFK__ORDEM_WOR__Codig__4959E263(0)
            End If
            If (Not (parentTRANSFORM_CBRowByFK_ORDEM_WORK_MAN_LN_TRANSFORM_CB) Is Nothing) Then
                columnValuesArray(2) = parentTRANSFORM_CBRowByFK_ORDEM_WORK_MAN_LN_TRANSFORM_CB(0)
            End If
            rowORDEM_WORK_MAN_LNRow.ItemArray = columnValuesArray
            Me.Rows.Add(rowORDEM_WORK_MAN_LNRow)
            Return rowORDEM_WORK_MAN_LNRow
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function FindByCodAuto(ByVal CodAuto As Integer) As ORDEM_WORK_MAN_LNRow
            Return CType(Me.Rows.Find(New Object() {CodAuto}),ORDEM_WORK_MAN_LNRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As ORDEM_WORK_MAN_LNDataTable = CType(MyBase.Clone,ORDEM_WORK_MAN_LNDataTable)
            cln.InitVars
            Return cln
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New ORDEM_WORK_MAN_LNDataTable()
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub InitVars()
            Me.columnCodAuto = MyBase.Columns("CodAuto")
            Me.columnCodigoCB = MyBase.Columns("CodigoCB")
            Me.columnCodwork = MyBase.Columns("Codwork")
            Me.columnQuantidade = MyBase.Columns("Quantidade")
            Me.columnCodLinhaOP = MyBase.Columns("CodLinhaOP")
            Me.columnValor = MyBase.Columns("Valor")
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Private Sub InitClass()
            Me.columnCodAuto = New Global.System.Data.DataColumn("CodAuto", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCodAuto)
            Me.columnCodigoCB = New Global.System.Data.DataColumn("CodigoCB", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCodigoCB)
            Me.columnCodwork = New Global.System.Data.DataColumn("Codwork", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCodwork)
            Me.columnQuantidade = New Global.System.Data.DataColumn("Quantidade", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnQuantidade)
            Me.columnCodLinhaOP = New Global.System.Data.DataColumn("CodLinhaOP", GetType(Long), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCodLinhaOP)
            Me.columnValor = New Global.System.Data.DataColumn("Valor", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnValor)
            Me.Constraints.Add(New Global.System.Data.UniqueConstraint("Constraint1", New Global.System.Data.DataColumn() {Me.columnCodAuto}, true))
            Me.columnCodAuto.AutoIncrement = true
            Me.columnCodAuto.AllowDBNull = false
            Me.columnCodAuto.ReadOnly = true
            Me.columnCodAuto.Unique = true
            Me.columnCodwork.MaxLength = 50
            Me.columnValor.DefaultValue = CType(0D, Object)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function NewORDEM_WORK_MAN_LNRow() As ORDEM_WORK_MAN_LNRow
            Return CType(Me.NewRow,ORDEM_WORK_MAN_LNRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New ORDEM_WORK_MAN_LNRow(builder)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(ORDEM_WORK_MAN_LNRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            If (Not (Me.ORDEM_WORK_MAN_LNRowChangedEvent) Is Nothing) Then
                RaiseEvent ORDEM_WORK_MAN_LNRowChanged(Me, New ORDEM_WORK_MAN_LNRowChangeEvent(CType(e.Row,ORDEM_WORK_MAN_LNRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            If (Not (Me.ORDEM_WORK_MAN_LNRowChangingEvent) Is Nothing) Then
                RaiseEvent ORDEM_WORK_MAN_LNRowChanging(Me, New ORDEM_WORK_MAN_LNRowChangeEvent(CType(e.Row,ORDEM_WORK_MAN_LNRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            If (Not (Me.ORDEM_WORK_MAN_LNRowDeletedEvent) Is Nothing) Then
                RaiseEvent ORDEM_WORK_MAN_LNRowDeleted(Me, New ORDEM_WORK_MAN_LNRowChangeEvent(CType(e.Row,ORDEM_WORK_MAN_LNRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            If (Not (Me.ORDEM_WORK_MAN_LNRowDeletingEvent) Is Nothing) Then
                RaiseEvent ORDEM_WORK_MAN_LNRowDeleting(Me, New ORDEM_WORK_MAN_LNRowChangeEvent(CType(e.Row,ORDEM_WORK_MAN_LNRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub RemoveORDEM_WORK_MAN_LNRow(ByVal row As ORDEM_WORK_MAN_LNRow)
            Me.Rows.Remove(row)
        End Sub
        
    End Class
    
End Class
