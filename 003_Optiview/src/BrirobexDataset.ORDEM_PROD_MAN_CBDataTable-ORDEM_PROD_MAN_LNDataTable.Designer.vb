Option Strict Off
Option Explicit On

Partial Public Class BrirobexDataset
    Inherits Global.System.Data.DataSet
    
    <Global.System.Serializable(),  _
     Global.System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedTableSchema"),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Public Class ORDEM_PROD_MAN_CBDataTable
        Inherits Global.System.Data.TypedTableBase(Of ORDEM_PROD_MAN_CBRow)
        
        Private columnCodigo_Auto As Global.System.Data.DataColumn
        
        Private columnCodigo As Global.System.Data.DataColumn
        
        Private columnCod_Cliente As Global.System.Data.DataColumn
        
        Private columnData_Pedido As Global.System.Data.DataColumn
        
        Private columnData_Entrega As Global.System.Data.DataColumn
        
        Private columnRequisicao As Global.System.Data.DataColumn
        
        Private columnArea_Total As Global.System.Data.DataColumn
        
        Private columnN_Linhas As Global.System.Data.DataColumn
        
        Private columnTotal_PC As Global.System.Data.DataColumn
        
        Private columnModificado As Global.System.Data.DataColumn
        
        Private columnObservacoes As Global.System.Data.DataColumn
        
        Private columnNome_Cliente As Global.System.Data.DataColumn
        
        Private columnCBarras As Global.System.Data.DataColumn
        
        Private columnPronto As Global.System.Data.DataColumn
        
        Private columnExecuting As Global.System.Data.DataColumn
        
        Private columnPeso_Total As Global.System.Data.DataColumn
        
        Private columnOPrinted As Global.System.Data.DataColumn
        
        Private columnExport_GRM As Global.System.Data.DataColumn
        
        Private columnCodGuiaRM As Global.System.Data.DataColumn
        
        Private columnDataEmissao As Global.System.Data.DataColumn
        
        Private columnTotal_VD As Global.System.Data.DataColumn
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub New()
            MyBase.New
            Me.TableName = "ORDEM_PROD_MAN_CB"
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
        Public ReadOnly Property Codigo_AutoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCodigo_Auto
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property CodigoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCodigo
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Cod_ClienteColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCod_Cliente
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Data_PedidoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnData_Pedido
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Data_EntregaColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnData_Entrega
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property RequisicaoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnRequisicao
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Area_TotalColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnArea_Total
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property N_LinhasColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnN_Linhas
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Total_PCColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnTotal_PC
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property ModificadoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnModificado
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property ObservacoesColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnObservacoes
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Nome_ClienteColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnNome_Cliente
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property CBarrasColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCBarras
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property ProntoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnPronto
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property ExecutingColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnExecuting
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Peso_TotalColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnPeso_Total
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property OPrintedColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnOPrinted
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Export_GRMColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnExport_GRM
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property CodGuiaRMColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCodGuiaRM
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property DataEmissaoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnDataEmissao
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Total_VDColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnTotal_VD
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
        Public Default ReadOnly Property Item(ByVal index As Integer) As ORDEM_PROD_MAN_CBRow
            Get
                Return CType(Me.Rows(index),ORDEM_PROD_MAN_CBRow)
            End Get
        End Property
        
        Public Event ORDEM_PROD_MAN_CBRowChanging As ORDEM_PROD_MAN_CBRowChangeEventHandler
        
        Public Event ORDEM_PROD_MAN_CBRowChanged As ORDEM_PROD_MAN_CBRowChangeEventHandler
        
        Public Event ORDEM_PROD_MAN_CBRowDeleting As ORDEM_PROD_MAN_CBRowChangeEventHandler
        
        Public Event ORDEM_PROD_MAN_CBRowDeleted As ORDEM_PROD_MAN_CBRowChangeEventHandler
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overloads Sub AddORDEM_PROD_MAN_CBRow(ByVal row As ORDEM_PROD_MAN_CBRow)
            Me.Rows.Add(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overloads Function AddORDEM_PROD_MAN_CBRow( _
                    ByVal Codigo As String,  _
                    ByVal Cod_Cliente As Integer,  _
                    ByVal Data_Pedido As Date,  _
                    ByVal Data_Entrega As Date,  _
                    ByVal Requisicao As String,  _
                    ByVal Area_Total As Decimal,  _
                    ByVal N_Linhas As Integer,  _
                    ByVal Total_PC As Integer,  _
                    ByVal Modificado As String,  _
                    ByVal Observacoes As String,  _
                    ByVal Nome_Cliente As String,  _
                    ByVal CBarras As String,  _
                    ByVal Pronto As Boolean,  _
                    ByVal Executing As Boolean,  _
                    ByVal Peso_Total As Decimal,  _
                    ByVal OPrinted As Boolean,  _
                    ByVal Export_GRM As Boolean,  _
                    ByVal CodGuiaRM As String,  _
                    ByVal DataEmissao As Date,  _
                    ByVal Total_VD As String) As ORDEM_PROD_MAN_CBRow
            Dim rowORDEM_PROD_MAN_CBRow As ORDEM_PROD_MAN_CBRow = CType(Me.NewRow,ORDEM_PROD_MAN_CBRow)
            Dim columnValuesArray() As Object = New Object() {Nothing, Codigo, Cod_Cliente, Data_Pedido, Data_Entrega, Requisicao, Area_Total, N_Linhas, Total_PC, Modificado, Observacoes, Nome_Cliente, CBarras, Pronto, Executing, Peso_Total, OPrinted, Export_GRM, CodGuiaRM, DataEmissao, Total_VD}
            rowORDEM_PROD_MAN_CBRow.ItemArray = columnValuesArray
            Me.Rows.Add(rowORDEM_PROD_MAN_CBRow)
            Return rowORDEM_PROD_MAN_CBRow
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function FindByCodigo_Auto(ByVal Codigo_Auto As Long) As ORDEM_PROD_MAN_CBRow
            Return CType(Me.Rows.Find(New Object() {Codigo_Auto}),ORDEM_PROD_MAN_CBRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As ORDEM_PROD_MAN_CBDataTable = CType(MyBase.Clone,ORDEM_PROD_MAN_CBDataTable)
            cln.InitVars
            Return cln
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New ORDEM_PROD_MAN_CBDataTable()
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub InitVars()
            Me.columnCodigo_Auto = MyBase.Columns("Codigo_Auto")
            Me.columnCodigo = MyBase.Columns("Codigo")
            Me.columnCod_Cliente = MyBase.Columns("Cod_Cliente")
            Me.columnData_Pedido = MyBase.Columns("Data_Pedido")
            Me.columnData_Entrega = MyBase.Columns("Data_Entrega")
            Me.columnRequisicao = MyBase.Columns("Requisicao")
            Me.columnArea_Total = MyBase.Columns("Area_Total")
            Me.columnN_Linhas = MyBase.Columns("N_Linhas")
            Me.columnTotal_PC = MyBase.Columns("Total_PC")
            Me.columnModificado = MyBase.Columns("Modificado")
            Me.columnObservacoes = MyBase.Columns("Observacoes")
            Me.columnNome_Cliente = MyBase.Columns("Nome_Cliente")
            Me.columnCBarras = MyBase.Columns("CBarras")
            Me.columnPronto = MyBase.Columns("Pronto")
            Me.columnExecuting = MyBase.Columns("Executing")
            Me.columnPeso_Total = MyBase.Columns("Peso_Total")
            Me.columnOPrinted = MyBase.Columns("OPrinted")
            Me.columnExport_GRM = MyBase.Columns("Export_GRM")
            Me.columnCodGuiaRM = MyBase.Columns("CodGuiaRM")
            Me.columnDataEmissao = MyBase.Columns("DataEmissao")
            Me.columnTotal_VD = MyBase.Columns("Total_VD")
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Private Sub InitClass()
            Me.columnCodigo_Auto = New Global.System.Data.DataColumn("Codigo_Auto", GetType(Long), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCodigo_Auto)
            Me.columnCodigo = New Global.System.Data.DataColumn("Codigo", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCodigo)
            Me.columnCod_Cliente = New Global.System.Data.DataColumn("Cod_Cliente", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCod_Cliente)
            Me.columnData_Pedido = New Global.System.Data.DataColumn("Data_Pedido", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnData_Pedido)
            Me.columnData_Entrega = New Global.System.Data.DataColumn("Data_Entrega", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnData_Entrega)
            Me.columnRequisicao = New Global.System.Data.DataColumn("Requisicao", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnRequisicao)
            Me.columnArea_Total = New Global.System.Data.DataColumn("Area_Total", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnArea_Total)
            Me.columnN_Linhas = New Global.System.Data.DataColumn("N_Linhas", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnN_Linhas)
            Me.columnTotal_PC = New Global.System.Data.DataColumn("Total_PC", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTotal_PC)
            Me.columnModificado = New Global.System.Data.DataColumn("Modificado", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnModificado)
            Me.columnObservacoes = New Global.System.Data.DataColumn("Observacoes", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnObservacoes)
            Me.columnNome_Cliente = New Global.System.Data.DataColumn("Nome_Cliente", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnNome_Cliente)
            Me.columnCBarras = New Global.System.Data.DataColumn("CBarras", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCBarras)
            Me.columnPronto = New Global.System.Data.DataColumn("Pronto", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPronto)
            Me.columnExecuting = New Global.System.Data.DataColumn("Executing", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnExecuting)
            Me.columnPeso_Total = New Global.System.Data.DataColumn("Peso_Total", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPeso_Total)
            Me.columnOPrinted = New Global.System.Data.DataColumn("OPrinted", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnOPrinted)
            Me.columnExport_GRM = New Global.System.Data.DataColumn("Export_GRM", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnExport_GRM)
            Me.columnCodGuiaRM = New Global.System.Data.DataColumn("CodGuiaRM", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCodGuiaRM)
            Me.columnDataEmissao = New Global.System.Data.DataColumn("DataEmissao", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDataEmissao)
            Me.columnTotal_VD = New Global.System.Data.DataColumn("Total_VD", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTotal_VD)
            Me.Constraints.Add(New Global.System.Data.UniqueConstraint("Constraint1", New Global.System.Data.DataColumn() {Me.columnCodigo_Auto}, true))
            Me.columnCodigo_Auto.AutoIncrement = true
            Me.columnCodigo_Auto.AllowDBNull = false
            Me.columnCodigo_Auto.ReadOnly = true
            Me.columnCodigo_Auto.Unique = true
            Me.columnCodigo.MaxLength = 20
            Me.columnRequisicao.MaxLength = 100
            Me.columnArea_Total.DefaultValue = CType(0,Decimal)
            Me.columnN_Linhas.DefaultValue = CType(0,Integer)
            Me.columnTotal_PC.DefaultValue = CType(0,Integer)
            Me.columnModificado.MaxLength = 50
            Me.columnObservacoes.MaxLength = 160
            Me.columnNome_Cliente.MaxLength = 100
            Me.columnCBarras.MaxLength = 50
            Me.columnPronto.DefaultValue = CType(false,Boolean)
            Me.columnExecuting.DefaultValue = CType(false,Boolean)
            Me.columnPeso_Total.DefaultValue = CType(0,Decimal)
            Me.columnOPrinted.DefaultValue = CType(false,Boolean)
            Me.columnExport_GRM.DefaultValue = CType(false,Boolean)
            Me.columnCodGuiaRM.MaxLength = 20
            Me.columnTotal_VD.DefaultValue = CType("0",String)
            Me.columnTotal_VD.MaxLength = 10
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function NewORDEM_PROD_MAN_CBRow() As ORDEM_PROD_MAN_CBRow
            Return CType(Me.NewRow,ORDEM_PROD_MAN_CBRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New ORDEM_PROD_MAN_CBRow(builder)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(ORDEM_PROD_MAN_CBRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            If (Not (Me.ORDEM_PROD_MAN_CBRowChangedEvent) Is Nothing) Then
                RaiseEvent ORDEM_PROD_MAN_CBRowChanged(Me, New ORDEM_PROD_MAN_CBRowChangeEvent(CType(e.Row,ORDEM_PROD_MAN_CBRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            If (Not (Me.ORDEM_PROD_MAN_CBRowChangingEvent) Is Nothing) Then
                RaiseEvent ORDEM_PROD_MAN_CBRowChanging(Me, New ORDEM_PROD_MAN_CBRowChangeEvent(CType(e.Row,ORDEM_PROD_MAN_CBRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            If (Not (Me.ORDEM_PROD_MAN_CBRowDeletedEvent) Is Nothing) Then
                RaiseEvent ORDEM_PROD_MAN_CBRowDeleted(Me, New ORDEM_PROD_MAN_CBRowChangeEvent(CType(e.Row,ORDEM_PROD_MAN_CBRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            If (Not (Me.ORDEM_PROD_MAN_CBRowDeletingEvent) Is Nothing) Then
                RaiseEvent ORDEM_PROD_MAN_CBRowDeleting(Me, New ORDEM_PROD_MAN_CBRowChangeEvent(CType(e.Row,ORDEM_PROD_MAN_CBRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub RemoveORDEM_PROD_MAN_CBRow(ByVal row As ORDEM_PROD_MAN_CBRow)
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
            attribute2.FixedValue = "ORDEM_PROD_MAN_CBDataTable"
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
    Partial Public Class ORDEM_PROD_MAN_LNDataTable
        Inherits Global.System.Data.TypedTableBase(Of ORDEM_PROD_MAN_LNRow)
        
        Private columnCodigo_Auto As Global.System.Data.DataColumn
        
        Private columnCodigo As Global.System.Data.DataColumn
        
        Private columnQuantidade As Global.System.Data.DataColumn
        
        Private columnLargura As Global.System.Data.DataColumn
        
        Private columnAltura As Global.System.Data.DataColumn
        
        Private columnCBarras As Global.System.Data.DataColumn
        
        Private columnPronto As Global.System.Data.DataColumn
        
        Private columnExecuting As Global.System.Data.DataColumn
        
        Private columnArea As Global.System.Data.DataColumn
        
        Private columnPeso_Unit As Global.System.Data.DataColumn
        
        Private columnPeso_TL As Global.System.Data.DataColumn
        
        Private columnCodWork As Global.System.Data.DataColumn
        
        Private columnNotas As Global.System.Data.DataColumn
        
        Private columnTpProd As Global.System.Data.DataColumn
        
        Private columnDescricao As Global.System.Data.DataColumn
        
        Private columnArestaMM As Global.System.Data.DataColumn
        
        Private columnCod_Chapa As Global.System.Data.DataColumn
        
        Private columnQuant_Desc As Global.System.Data.DataColumn
        
        Private columnArea_Unit As Global.System.Data.DataColumn
        
        Private columnStock_Descontado As Global.System.Data.DataColumn
        
        Private columnCod_Prod As Global.System.Data.DataColumn
        
        Private columnNArestasLarg As Global.System.Data.DataColumn
        
        Private columnNArestasAlt As Global.System.Data.DataColumn
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub New()
            MyBase.New
            Me.TableName = "ORDEM_PROD_MAN_LN"
            Me.BeginInit
            Me.InitClass
            Me.EndInit
        End Sub
        
        Public Event ORDEM_PROD_MAN_LNRowChanging As ORDEM_PROD_MAN_LNRowChangeEventHandler
        
        Public Event ORDEM_PROD_MAN_LNRowChanged As ORDEM_PROD_MAN_LNRowChangeEventHandler
        
        Public Event ORDEM_PROD_MAN_LNRowDeleting As ORDEM_PROD_MAN_LNRowChangeEventHandler
        
        Public Event ORDEM_PROD_MAN_LNRowDeleted As ORDEM_PROD_MAN_LNRowChangeEventHandler
        
    End Class
    
End Class
