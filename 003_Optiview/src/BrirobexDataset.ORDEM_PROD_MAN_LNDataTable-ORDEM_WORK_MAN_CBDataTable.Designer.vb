Option Strict Off
Option Explicit On

Partial Public Class BrirobexDataset
    Inherits Global.System.Data.DataSet
    
    Partial Public Class ORDEM_PROD_MAN_LNDataTable
        Inherits Global.System.Data.TypedTableBase(Of ORDEM_PROD_MAN_LNRow)
        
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
        Public ReadOnly Property QuantidadeColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnQuantidade
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property LarguraColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnLargura
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property AlturaColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnAltura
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
        Public ReadOnly Property AreaColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnArea
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Peso_UnitColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnPeso_Unit
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Peso_TLColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnPeso_TL
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property CodWorkColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCodWork
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property NotasColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnNotas
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property TpProdColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnTpProd
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property DescricaoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnDescricao
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property ArestaMMColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnArestaMM
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Cod_ChapaColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCod_Chapa
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Quant_DescColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnQuant_Desc
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Area_UnitColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnArea_Unit
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Stock_DescontadoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnStock_Descontado
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Cod_ProdColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCod_Prod
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property NArestasLargColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnNArestasLarg
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property NArestasAltColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnNArestasAlt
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
        Public Default ReadOnly Property Item(ByVal index As Integer) As ORDEM_PROD_MAN_LNRow
            Get
                Return CType(Me.Rows(index),ORDEM_PROD_MAN_LNRow)
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overloads Sub AddORDEM_PROD_MAN_LNRow(ByVal row As ORDEM_PROD_MAN_LNRow)
            Me.Rows.Add(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overloads Function AddORDEM_PROD_MAN_LNRow(ByVal parentORDEM_PROD_MAN_CBRowByFK__ORDEM_PRO__Codig__3A179ED3 As ORDEM_PROD_MAN_CBRow, ByVal Quantidade As Integer, ByVal Largura As Integer, ByVal Altura As Integer, ByVal CBarras As String, ByVal Pronto As Boolean, ByVal Executing As Boolean, ByVal Area As Decimal, ByVal Peso_Unit As Decimal, ByVal Peso_TL As Decimal, ByVal parentORDEM_WORK_MAN_CBRowByFK_ORDEM_PROD_MAN_LN_ORDEM_WORK_MAN_CB As ORDEM_WORK_MAN_CBRow, ByVal Notas As String, ByVal TpProd As String, ByVal Descricao As String, ByVal ArestaMM As Integer, ByVal Cod_Chapa As String, ByVal Quant_Desc As Short, ByVal Area_Unit As Decimal, ByVal Stock_Descontado As Boolean, ByVal Cod_Prod As String, ByVal NArestasLarg As Integer, ByVal NArestasAlt As Integer) As ORDEM_PROD_MAN_LNRow
            Dim rowORDEM_PROD_MAN_LNRow As ORDEM_PROD_MAN_LNRow = CType(Me.NewRow,ORDEM_PROD_MAN_LNRow)
            Dim columnValuesArray() As Object = New Object() {Nothing, Nothing, Quantidade, Largura, Altura, CBarras, Pronto, Executing, Area, Peso_Unit, Peso_TL, Nothing, Notas, TpProd, Descricao, ArestaMM, Cod_Chapa, Quant_Desc, Area_Unit, Stock_Descontado, Cod_Prod, NArestasLarg, NArestasAlt}
            If (Not (parentORDEM_PROD_MAN_CBRowByFK__ORDEM_PRO__Codig__3A179ED3) Is Nothing) Then
                columnValuesArray(1) = parentORDEM_PROD_MAN_CBRowByFK__ORDEM_PRO__Codig__3A179ED3(0)
            End If
            If (Not (parentORDEM_WORK_MAN_CBRowByFK_ORDEM_PROD_MAN_LN_ORDEM_WORK_MAN_CB) Is Nothing) Then
                columnValuesArray(11) = parentORDEM_WORK_MAN_CBRowByFK_ORDEM_PROD_MAN_LN_ORDEM_WORK_MAN_CB(0)
            End If
            rowORDEM_PROD_MAN_LNRow.ItemArray = columnValuesArray
            Me.Rows.Add(rowORDEM_PROD_MAN_LNRow)
            Return rowORDEM_PROD_MAN_LNRow
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function FindByCodigo_Auto(ByVal Codigo_Auto As Long) As ORDEM_PROD_MAN_LNRow
            Return CType(Me.Rows.Find(New Object() {Codigo_Auto}),ORDEM_PROD_MAN_LNRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As ORDEM_PROD_MAN_LNDataTable = CType(MyBase.Clone,ORDEM_PROD_MAN_LNDataTable)
            cln.InitVars
            Return cln
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New ORDEM_PROD_MAN_LNDataTable()
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub InitVars()
            Me.columnCodigo_Auto = MyBase.Columns("Codigo_Auto")
            Me.columnCodigo = MyBase.Columns("Codigo")
            Me.columnQuantidade = MyBase.Columns("Quantidade")
            Me.columnLargura = MyBase.Columns("Largura")
            Me.columnAltura = MyBase.Columns("Altura")
            Me.columnCBarras = MyBase.Columns("CBarras")
            Me.columnPronto = MyBase.Columns("Pronto")
            Me.columnExecuting = MyBase.Columns("Executing")
            Me.columnArea = MyBase.Columns("Area")
            Me.columnPeso_Unit = MyBase.Columns("Peso_Unit")
            Me.columnPeso_TL = MyBase.Columns("Peso_TL")
            Me.columnCodWork = MyBase.Columns("CodWork")
            Me.columnNotas = MyBase.Columns("Notas")
            Me.columnTpProd = MyBase.Columns("TpProd")
            Me.columnDescricao = MyBase.Columns("Descricao")
            Me.columnArestaMM = MyBase.Columns("ArestaMM")
            Me.columnCod_Chapa = MyBase.Columns("Cod_Chapa")
            Me.columnQuant_Desc = MyBase.Columns("Quant_Desc")
            Me.columnArea_Unit = MyBase.Columns("Area_Unit")
            Me.columnStock_Descontado = MyBase.Columns("Stock_Descontado")
            Me.columnCod_Prod = MyBase.Columns("Cod_Prod")
            Me.columnNArestasLarg = MyBase.Columns("NArestasLarg")
            Me.columnNArestasAlt = MyBase.Columns("NArestasAlt")
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Private Sub InitClass()
            Me.columnCodigo_Auto = New Global.System.Data.DataColumn("Codigo_Auto", GetType(Long), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCodigo_Auto)
            Me.columnCodigo = New Global.System.Data.DataColumn("Codigo", GetType(Long), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCodigo)
            Me.columnQuantidade = New Global.System.Data.DataColumn("Quantidade", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnQuantidade)
            Me.columnLargura = New Global.System.Data.DataColumn("Largura", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnLargura)
            Me.columnAltura = New Global.System.Data.DataColumn("Altura", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAltura)
            Me.columnCBarras = New Global.System.Data.DataColumn("CBarras", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCBarras)
            Me.columnPronto = New Global.System.Data.DataColumn("Pronto", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPronto)
            Me.columnExecuting = New Global.System.Data.DataColumn("Executing", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnExecuting)
            Me.columnArea = New Global.System.Data.DataColumn("Area", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnArea)
            Me.columnPeso_Unit = New Global.System.Data.DataColumn("Peso_Unit", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPeso_Unit)
            Me.columnPeso_TL = New Global.System.Data.DataColumn("Peso_TL", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPeso_TL)
            Me.columnCodWork = New Global.System.Data.DataColumn("CodWork", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCodWork)
            Me.columnNotas = New Global.System.Data.DataColumn("Notas", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnNotas)
            Me.columnTpProd = New Global.System.Data.DataColumn("TpProd", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTpProd)
            Me.columnDescricao = New Global.System.Data.DataColumn("Descricao", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDescricao)
            Me.columnArestaMM = New Global.System.Data.DataColumn("ArestaMM", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnArestaMM)
            Me.columnCod_Chapa = New Global.System.Data.DataColumn("Cod_Chapa", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCod_Chapa)
            Me.columnQuant_Desc = New Global.System.Data.DataColumn("Quant_Desc", GetType(Short), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnQuant_Desc)
            Me.columnArea_Unit = New Global.System.Data.DataColumn("Area_Unit", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnArea_Unit)
            Me.columnStock_Descontado = New Global.System.Data.DataColumn("Stock_Descontado", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnStock_Descontado)
            Me.columnCod_Prod = New Global.System.Data.DataColumn("Cod_Prod", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCod_Prod)
            Me.columnNArestasLarg = New Global.System.Data.DataColumn("NArestasLarg", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnNArestasLarg)
            Me.columnNArestasAlt = New Global.System.Data.DataColumn("NArestasAlt", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnNArestasAlt)
            Me.Constraints.Add(New Global.System.Data.UniqueConstraint("Constraint1", New Global.System.Data.DataColumn() {Me.columnCodigo_Auto}, true))
            Me.columnCodigo_Auto.AutoIncrement = true
            Me.columnCodigo_Auto.AllowDBNull = false
            Me.columnCodigo_Auto.ReadOnly = true
            Me.columnCodigo_Auto.Unique = true
            Me.columnQuantidade.DefaultValue = CType(1,Integer)
            Me.columnLargura.DefaultValue = CType(0,Integer)
            Me.columnAltura.DefaultValue = CType(0,Integer)
            Me.columnCBarras.MaxLength = 50
            Me.columnPronto.DefaultValue = CType(false,Boolean)
            Me.columnExecuting.DefaultValue = CType(false,Boolean)
            Me.columnArea.DefaultValue = CType(0,Decimal)
            Me.columnPeso_Unit.DefaultValue = CType(0,Decimal)
            Me.columnPeso_TL.DefaultValue = CType(0,Decimal)
            Me.columnNotas.MaxLength = 160
            Me.columnTpProd.MaxLength = 3
            Me.columnDescricao.MaxLength = 100
            Me.columnArestaMM.DefaultValue = CType(0,Integer)
            Me.columnCod_Chapa.MaxLength = 50
            Me.columnQuant_Desc.DefaultValue = CType(0,Short)
            Me.columnArea_Unit.DefaultValue = CType(0,Decimal)
            Me.columnStock_Descontado.DefaultValue = CType(false,Boolean)
            Me.columnCod_Prod.MaxLength = 30
            Me.columnNArestasLarg.DefaultValue = CType(0,Integer)
            Me.columnNArestasAlt.DefaultValue = CType(0,Integer)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function NewORDEM_PROD_MAN_LNRow() As ORDEM_PROD_MAN_LNRow
            Return CType(Me.NewRow,ORDEM_PROD_MAN_LNRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New ORDEM_PROD_MAN_LNRow(builder)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(ORDEM_PROD_MAN_LNRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            RaiseEvent ORDEM_PROD_MAN_LNRowChanged(Me, New ORDEM_PROD_MAN_LNRowChangeEvent(CType(e.Row,ORDEM_PROD_MAN_LNRow), e.Action))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            RaiseEvent ORDEM_PROD_MAN_LNRowChanging(Me, New ORDEM_PROD_MAN_LNRowChangeEvent(CType(e.Row,ORDEM_PROD_MAN_LNRow), e.Action))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            RaiseEvent ORDEM_PROD_MAN_LNRowDeleted(Me, New ORDEM_PROD_MAN_LNRowChangeEvent(CType(e.Row,ORDEM_PROD_MAN_LNRow), e.Action))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            RaiseEvent ORDEM_PROD_MAN_LNRowDeleting(Me, New ORDEM_PROD_MAN_LNRowChangeEvent(CType(e.Row,ORDEM_PROD_MAN_LNRow), e.Action))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub RemoveORDEM_PROD_MAN_LNRow(ByVal row As ORDEM_PROD_MAN_LNRow)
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
            attribute2.FixedValue = "ORDEM_PROD_MAN_LNDataTable"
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
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0"),  _
     Global.System.Serializable(),  _
     Global.System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedTableSchema")>  _
    Partial Public Class ORDEM_WORK_MAN_CBDataTable
        Inherits Global.System.Data.TypedTableBase(Of ORDEM_WORK_MAN_CBRow)
        
        Private columnCodigo As Global.System.Data.DataColumn
        
        Private columnCodOP As Global.System.Data.DataColumn
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub New()
            MyBase.New
            Me.TableName = "ORDEM_WORK_MAN_CB"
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
        Public ReadOnly Property CodigoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCodigo
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property CodOPColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCodOP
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
        Public Default ReadOnly Property Item(ByVal index As Integer) As ORDEM_WORK_MAN_CBRow
            Get
                Return CType(Me.Rows(index),ORDEM_WORK_MAN_CBRow)
            End Get
        End Property
        
    End Class
    
End Class
