Option Strict Off
Option Explicit On

Partial Public Class BrirobexDataset
    Inherits Global.System.Data.DataSet
    
    Partial Public Class CONFIGURACOESDataTable
        Inherits Global.System.Data.TypedTableBase(Of CONFIGURACOESRow)
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub InitVars()
            Me.columnID = MyBase.Columns("ID")
            Me.columnUsar_Planning = MyBase.Columns("Usar_Planning")
            Me.columnUsar_Agravamentos = MyBase.Columns("Usar_Agravamentos")
            Me.columnAgrDimensionaisMin = MyBase.Columns("AgrDimensionaisMin")
            Me.columnIns_Abrev_Docs = MyBase.Columns("Ins_Abrev_Docs")
            Me.columnIns_Ano_Docs = MyBase.Columns("Ins_Ano_Docs")
            Me.columnVar_Peso_Vidro = MyBase.Columns("Var_Peso_Vidro")
            Me.columnVd_Duplo_Preco_Base = MyBase.Columns("Vd_Duplo_Preco_Base")
            Me.columnAllowZcut = MyBase.Columns("AllowZcut")
            Me.columnForca_Vertical = MyBase.Columns("Forca_Vertical")
            Me.columnMostra_Medidas = MyBase.Columns("Mostra_Medidas")
            Me.columnMostra_Posicao = MyBase.Columns("Mostra_Posicao")
            Me.columnMostra_OP = MyBase.Columns("Mostra_OP")
            Me.columnMaquina_Esquerda = MyBase.Columns("Maquina_Esquerda")
            Me.columnForca_Horizontal = MyBase.Columns("Forca_Horizontal")
            Me.columnHorizontal_Vertical = MyBase.Columns("Horizontal_Vertical")
            Me.columnMaquina_Direita = MyBase.Columns("Maquina_Direita")
            Me.columnForca_Tamanho = MyBase.Columns("Forca_Tamanho")
            Me.columnAgrEnergetico = MyBase.Columns("AgrEnergetico")
            Me.columnMostra_Numeracao = MyBase.Columns("Mostra_Numeracao")
            Me.columnVd_Duplo_Base = MyBase.Columns("Vd_Duplo_Base")
            Me.columnCaixa_base = MyBase.Columns("Caixa_base")
            Me.columnLocReports = MyBase.Columns("LocReports")
            Me.columnLocReportsExpress = MyBase.Columns("LocReportsExpress")
            Me.columnVd_Triplo_Base = MyBase.Columns("Vd_Triplo_Base")
            Me.columnCaixa_Trp_Base = MyBase.Columns("Caixa_Trp_Base")
            Me.columnVd_Trp_Preco_Base = MyBase.Columns("Vd_Trp_Preco_Base")
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Private Sub InitClass()
            Me.columnID = New Global.System.Data.DataColumn("ID", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnID)
            Me.columnUsar_Planning = New Global.System.Data.DataColumn("Usar_Planning", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnUsar_Planning)
            Me.columnUsar_Agravamentos = New Global.System.Data.DataColumn("Usar_Agravamentos", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnUsar_Agravamentos)
            Me.columnAgrDimensionaisMin = New Global.System.Data.DataColumn("AgrDimensionaisMin", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAgrDimensionaisMin)
            Me.columnIns_Abrev_Docs = New Global.System.Data.DataColumn("Ins_Abrev_Docs", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnIns_Abrev_Docs)
            Me.columnIns_Ano_Docs = New Global.System.Data.DataColumn("Ins_Ano_Docs", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnIns_Ano_Docs)
            Me.columnVar_Peso_Vidro = New Global.System.Data.DataColumn("Var_Peso_Vidro", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnVar_Peso_Vidro)
            Me.columnVd_Duplo_Preco_Base = New Global.System.Data.DataColumn("Vd_Duplo_Preco_Base", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnVd_Duplo_Preco_Base)
            Me.columnAllowZcut = New Global.System.Data.DataColumn("AllowZcut", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAllowZcut)
            Me.columnForca_Vertical = New Global.System.Data.DataColumn("Forca_Vertical", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnForca_Vertical)
            Me.columnMostra_Medidas = New Global.System.Data.DataColumn("Mostra_Medidas", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnMostra_Medidas)
            Me.columnMostra_Posicao = New Global.System.Data.DataColumn("Mostra_Posicao", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnMostra_Posicao)
            Me.columnMostra_OP = New Global.System.Data.DataColumn("Mostra_OP", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnMostra_OP)
            Me.columnMaquina_Esquerda = New Global.System.Data.DataColumn("Maquina_Esquerda", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnMaquina_Esquerda)
            Me.columnForca_Horizontal = New Global.System.Data.DataColumn("Forca_Horizontal", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnForca_Horizontal)
            Me.columnHorizontal_Vertical = New Global.System.Data.DataColumn("Horizontal_Vertical", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnHorizontal_Vertical)
            Me.columnMaquina_Direita = New Global.System.Data.DataColumn("Maquina_Direita", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnMaquina_Direita)
            Me.columnForca_Tamanho = New Global.System.Data.DataColumn("Forca_Tamanho", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnForca_Tamanho)
            Me.columnAgrEnergetico = New Global.System.Data.DataColumn("AgrEnergetico", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAgrEnergetico)
            Me.columnMostra_Numeracao = New Global.System.Data.DataColumn("Mostra_Numeracao", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnMostra_Numeracao)
            Me.columnVd_Duplo_Base = New Global.System.Data.DataColumn("Vd_Duplo_Base", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnVd_Duplo_Base)
            Me.columnCaixa_base = New Global.System.Data.DataColumn("Caixa_base", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCaixa_base)
            Me.columnLocReports = New Global.System.Data.DataColumn("LocReports", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnLocReports)
            Me.columnLocReportsExpress = New Global.System.Data.DataColumn("LocReportsExpress", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnLocReportsExpress)
            Me.columnVd_Triplo_Base = New Global.System.Data.DataColumn("Vd_Triplo_Base", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnVd_Triplo_Base)
            Me.columnCaixa_Trp_Base = New Global.System.Data.DataColumn("Caixa_Trp_Base", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCaixa_Trp_Base)
            Me.columnVd_Trp_Preco_Base = New Global.System.Data.DataColumn("Vd_Trp_Preco_Base", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnVd_Trp_Preco_Base)
            Me.Constraints.Add(New Global.System.Data.UniqueConstraint("Constraint1", New Global.System.Data.DataColumn() {Me.columnID}, true))
            Me.columnID.AutoIncrement = true
            Me.columnID.AllowDBNull = false
            Me.columnID.ReadOnly = true
            Me.columnID.Unique = true
            Me.columnVd_Duplo_Base.MaxLength = 30
            Me.columnCaixa_base.MaxLength = 30
            Me.columnLocReports.MaxLength = 160
            Me.columnLocReportsExpress.MaxLength = 160
            Me.columnVd_Triplo_Base.MaxLength = 30
            Me.columnCaixa_Trp_Base.MaxLength = 30
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function NewCONFIGURACOESRow() As CONFIGURACOESRow
            Return CType(Me.NewRow,CONFIGURACOESRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New CONFIGURACOESRow(builder)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(CONFIGURACOESRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            RaiseEvent CONFIGURACOESRowChanged(Me, New CONFIGURACOESRowChangeEvent(CType(e.Row,CONFIGURACOESRow), e.Action))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            RaiseEvent CONFIGURACOESRowChanging(Me, New CONFIGURACOESRowChangeEvent(CType(e.Row,CONFIGURACOESRow), e.Action))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            RaiseEvent CONFIGURACOESRowDeleted(Me, New CONFIGURACOESRowChangeEvent(CType(e.Row,CONFIGURACOESRow), e.Action))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            RaiseEvent CONFIGURACOESRowDeleting(Me, New CONFIGURACOESRowChangeEvent(CType(e.Row,CONFIGURACOESRow), e.Action))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub RemoveCONFIGURACOESRow(ByVal row As CONFIGURACOESRow)
            Me.Rows.Remove(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Shared Function GetTypedTableSchema(ByVal xs As Global.System.Xml.Schema.XmlSchemaSet) As Global.System.Xml.Schema.XmlSchemaComplexType
            Dim type As Global.System.Xml.Schema.XmlSchemaComplexType = New Global.System.Xml.Schema.XmlSchemaComplexType
            Dim sequence As Global.System.Xml.Schema.XmlSchemaSequence = New Global.System.Xml.Schema.XmlSchemaSequence
            Dim ds As BrirobexDataset = New BrirobexDataset
            Dim any1 As Global.System.Xml.Schema.XmlSchemaAny = New Global.System.Xml.Schema.XmlSchemaAny
            any1.Namespace = "http://www.w3.org/2001/XMLSchema"
            any1.MinOccurs = New Decimal(0)
            any1.MaxOccurs = Decimal.MaxValue
            any1.ProcessContents = Global.System.Xml.Schema.XmlSchemaContentProcessing.Lax
            sequence.Items.Add(any1)
            Dim any2 As Global.System.Xml.Schema.XmlSchemaAny = New Global.System.Xml.Schema.XmlSchemaAny
            any2.Namespace = "urn:schemas-microsoft-com:xml-diffgram-v1"
            any2.MinOccurs = New Decimal(1)
            any2.ProcessContents = Global.System.Xml.Schema.XmlSchemaContentProcessing.Lax
            sequence.Items.Add(any2)
            Dim attribute1 As Global.System.Xml.Schema.XmlSchemaAttribute = New Global.System.Xml.Schema.XmlSchemaAttribute
            attribute1.Name = "namespace"
            attribute1.FixedValue = ds.Namespace
            type.Attributes.Add(attribute1)
            Dim attribute2 As Global.System.Xml.Schema.XmlSchemaAttribute = New Global.System.Xml.Schema.XmlSchemaAttribute
            attribute2.Name = "tableTypeName"
            attribute2.FixedValue = "CONFIGURACOESDataTable"
            type.Attributes.Add(attribute2)
            type.Particle = sequence
            Dim dsSchema As Global.System.Xml.Schema.XmlSchema = ds.GetSchemaSerializable
            If xs.Contains(dsSchema.TargetNamespace) Then
                Dim s1 As Global.System.IO.MemoryStream = New Global.System.IO.MemoryStream
                Dim s2 As Global.System.IO.MemoryStream = New Global.System.IO.MemoryStream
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
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0"),  _
     Global.System.Serializable(),  _
     Global.System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedTableSchema")>  _
    Partial Public Class PRODUTOS_FORNECEDORESDataTable
        Inherits Global.System.Data.TypedTableBase(Of PRODUTOS_FORNECEDORESRow)
        
        Private columnCodAuto As Global.System.Data.DataColumn
        
        Private columnCodFornecedor As Global.System.Data.DataColumn
        
        Private columnPreco As Global.System.Data.DataColumn
        
        Private columnData_Inicial As Global.System.Data.DataColumn
        
        Private columnData_Final As Global.System.Data.DataColumn
        
        Private columnFixo As Global.System.Data.DataColumn
        
        Private columnCodProduto As Global.System.Data.DataColumn
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub New()
            MyBase.New
            Me.TableName = "PRODUTOS_FORNECEDORES"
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
        Public ReadOnly Property CodFornecedorColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCodFornecedor
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property PrecoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnPreco
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Data_InicialColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnData_Inicial
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Data_FinalColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnData_Final
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property FixoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnFixo
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property CodProdutoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCodProduto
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
        Public Default ReadOnly Property Item(ByVal index As Integer) As PRODUTOS_FORNECEDORESRow
            Get
                Return CType(Me.Rows(index),PRODUTOS_FORNECEDORESRow)
            End Get
        End Property
        
        Public Event PRODUTOS_FORNECEDORESRowChanging As PRODUTOS_FORNECEDORESRowChangeEventHandler
        
        Public Event PRODUTOS_FORNECEDORESRowChanged As PRODUTOS_FORNECEDORESRowChangeEventHandler
        
        Public Event PRODUTOS_FORNECEDORESRowDeleting As PRODUTOS_FORNECEDORESRowChangeEventHandler
        
        Public Event PRODUTOS_FORNECEDORESRowDeleted As PRODUTOS_FORNECEDORESRowChangeEventHandler
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overloads Sub AddPRODUTOS_FORNECEDORESRow(ByVal row As PRODUTOS_FORNECEDORESRow)
            Me.Rows.Add(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overloads Function AddPRODUTOS_FORNECEDORESRow(ByVal CodFornecedor As Integer, ByVal Preco As Decimal, ByVal Data_Inicial As Date, ByVal Data_Final As Date, ByVal Fixo As Boolean, ByVal parentPRODUTOSRowByFK__PRODUTOS___CodPr__190BB0C3 As PRODUTOSRow) As PRODUTOS_FORNECEDORESRow
            Dim rowPRODUTOS_FORNECEDORESRow As PRODUTOS_FORNECEDORESRow = CType(Me.NewRow,PRODUTOS_FORNECEDORESRow)
            Dim columnValuesArray() As Object = New Object() {Nothing, CodFornecedor, Preco, Data_Inicial, Data_Final, Fixo, Nothing}
            If (Not (parentPRODUTOSRowByFK__PRODUTOS___CodPr__190BB0C3) Is Nothing) Then
                columnValuesArray(6) = parentPRODUTOSRowByFK__PRODUTOS___CodPr__190BB0C3(46)
            End If
            rowPRODUTOS_FORNECEDORESRow.ItemArray = columnValuesArray
            Me.Rows.Add(rowPRODUTOS_FORNECEDORESRow)
            Return rowPRODUTOS_FORNECEDORESRow
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function FindByCodAuto(ByVal CodAuto As Long) As PRODUTOS_FORNECEDORESRow
            Return CType(Me.Rows.Find(New Object() {CodAuto}),PRODUTOS_FORNECEDORESRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As PRODUTOS_FORNECEDORESDataTable = CType(MyBase.Clone,PRODUTOS_FORNECEDORESDataTable)
            cln.InitVars
            Return cln
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New PRODUTOS_FORNECEDORESDataTable
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub InitVars()
            Me.columnCodAuto = MyBase.Columns("CodAuto")
            Me.columnCodFornecedor = MyBase.Columns("CodFornecedor")
            Me.columnPreco = MyBase.Columns("Preco")
            Me.columnData_Inicial = MyBase.Columns("Data_Inicial")
            Me.columnData_Final = MyBase.Columns("Data_Final")
            Me.columnFixo = MyBase.Columns("Fixo")
            Me.columnCodProduto = MyBase.Columns("CodProduto")
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Private Sub InitClass()
            Me.columnCodAuto = New Global.System.Data.DataColumn("CodAuto", GetType(Long), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCodAuto)
            Me.columnCodFornecedor = New Global.System.Data.DataColumn("CodFornecedor", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCodFornecedor)
            Me.columnPreco = New Global.System.Data.DataColumn("Preco", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPreco)
            Me.columnData_Inicial = New Global.System.Data.DataColumn("Data_Inicial", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnData_Inicial)
            Me.columnData_Final = New Global.System.Data.DataColumn("Data_Final", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnData_Final)
            Me.columnFixo = New Global.System.Data.DataColumn("Fixo", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFixo)
            Me.columnCodProduto = New Global.System.Data.DataColumn("CodProduto", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCodProduto)
            Me.Constraints.Add(New Global.System.Data.UniqueConstraint("Constraint1", New Global.System.Data.DataColumn() {Me.columnCodAuto}, true))
            Me.columnCodAuto.AutoIncrement = true
            Me.columnCodAuto.AllowDBNull = false
            Me.columnCodAuto.ReadOnly = true
            Me.columnCodAuto.Unique = true
            Me.columnPreco.DefaultValue = CType(0,Decimal)
            Me.columnFixo.DefaultValue = CType(true,Boolean)
            Me.columnCodProduto.MaxLength = 30
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function NewPRODUTOS_FORNECEDORESRow() As PRODUTOS_FORNECEDORESRow
            Return CType(Me.NewRow,PRODUTOS_FORNECEDORESRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New PRODUTOS_FORNECEDORESRow(builder)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(PRODUTOS_FORNECEDORESRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            RaiseEvent PRODUTOS_FORNECEDORESRowChanged(Me, New PRODUTOS_FORNECEDORESRowChangeEvent(CType(e.Row,PRODUTOS_FORNECEDORESRow), e.Action))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            RaiseEvent PRODUTOS_FORNECEDORESRowChanging(Me, New PRODUTOS_FORNECEDORESRowChangeEvent(CType(e.Row,PRODUTOS_FORNECEDORESRow), e.Action))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            RaiseEvent PRODUTOS_FORNECEDORESRowDeleted(Me, New PRODUTOS_FORNECEDORESRowChangeEvent(CType(e.Row,PRODUTOS_FORNECEDORESRow), e.Action))
        End Sub
        
    End Class
    
End Class
