Option Strict Off
Option Explicit On

Partial Public Class BrirobexDataset
    Inherits Global.System.Data.DataSet
    
    Partial Public Class ABRVDOCSDataTable
        Inherits Global.System.Data.TypedTableBase(Of ABRVDOCSRow)
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As ABRVDOCSDataTable = CType(MyBase.Clone,ABRVDOCSDataTable)
            cln.InitVars
            Return cln
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New ABRVDOCSDataTable()
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub InitVars()
            Me.columnChave = MyBase.Columns("Chave")
            Me.columnOrdProdMan = MyBase.Columns("OrdProdMan")
            Me.columnOrdProdAuto = MyBase.Columns("OrdProdAuto")
            Me.columnFactura = MyBase.Columns("Factura")
            Me.columnRecibo = MyBase.Columns("Recibo")
            Me.columnOrcamento = MyBase.Columns("Orcamento")
            Me.columnGRemessa = MyBase.Columns("GRemessa")
            Me.columnGTransport = MyBase.Columns("GTransport")
            Me.columnNtDebito = MyBase.Columns("NtDebito")
            Me.columnNtCredito = MyBase.Columns("NtCredito")
            Me.columnVDinh = MyBase.Columns("VDinh")
            Me.columnInsAno = MyBase.Columns("InsAno")
            Me.columnOrdProdMan_C = MyBase.Columns("OrdProdMan_C")
            Me.columnOrdProdAuto_C = MyBase.Columns("OrdProdAuto_C")
            Me.columnFactura_C = MyBase.Columns("Factura_C")
            Me.columnRecibo_C = MyBase.Columns("Recibo_C")
            Me.columnOrcamento_C = MyBase.Columns("Orcamento_C")
            Me.columnGRemessa_C = MyBase.Columns("GRemessa_C")
            Me.columnGTransport_C = MyBase.Columns("GTransport_C")
            Me.columnNtDebito_C = MyBase.Columns("NtDebito_C")
            Me.columnNtCredito_C = MyBase.Columns("NtCredito_C")
            Me.columnVDinh_C = MyBase.Columns("VDinh_C")
            Me.columnOrdProdMan_CP = MyBase.Columns("OrdProdMan_CP")
            Me.columnOrdProdAuto_CP = MyBase.Columns("OrdProdAuto_CP")
            Me.columnFactura_CP = MyBase.Columns("Factura_CP")
            Me.columnRecibo_CP = MyBase.Columns("Recibo_CP")
            Me.columnOrcamento_CP = MyBase.Columns("Orcamento_CP")
            Me.columnGremessa_CP = MyBase.Columns("Gremessa_CP")
            Me.columnGTransport_CP = MyBase.Columns("GTransport_CP")
            Me.columnNtDebito_CP = MyBase.Columns("NtDebito_CP")
            Me.columnNtCredito_CP = MyBase.Columns("NtCredito_CP")
            Me.columnVDinh_CP = MyBase.Columns("VDinh_CP")
            Me.columnEncomenda_For = MyBase.Columns("Encomenda_For")
            Me.columnEncomenda_For_C = MyBase.Columns("Encomenda_For_C")
            Me.columnEncomenda_For_CP = MyBase.Columns("Encomenda_For_CP")
            Me.columnFactura_For = MyBase.Columns("Factura_For")
            Me.columnFactura_For_C = MyBase.Columns("Factura_For_C")
            Me.columnFactura_For_CP = MyBase.Columns("Factura_For_CP")
            Me.columnRecibo_For = MyBase.Columns("Recibo_For")
            Me.columnRecibo_For_C = MyBase.Columns("Recibo_For_C")
            Me.columnRecibo_For_CP = MyBase.Columns("Recibo_For_CP")
            Me.columnObra = MyBase.Columns("Obra")
            Me.columnObra_C = MyBase.Columns("Obra_C")
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Private Sub InitClass()
            Me.columnChave = New Global.System.Data.DataColumn("Chave", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnChave)
            Me.columnOrdProdMan = New Global.System.Data.DataColumn("OrdProdMan", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnOrdProdMan)
            Me.columnOrdProdAuto = New Global.System.Data.DataColumn("OrdProdAuto", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnOrdProdAuto)
            Me.columnFactura = New Global.System.Data.DataColumn("Factura", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFactura)
            Me.columnRecibo = New Global.System.Data.DataColumn("Recibo", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnRecibo)
            Me.columnOrcamento = New Global.System.Data.DataColumn("Orcamento", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnOrcamento)
            Me.columnGRemessa = New Global.System.Data.DataColumn("GRemessa", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnGRemessa)
            Me.columnGTransport = New Global.System.Data.DataColumn("GTransport", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnGTransport)
            Me.columnNtDebito = New Global.System.Data.DataColumn("NtDebito", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnNtDebito)
            Me.columnNtCredito = New Global.System.Data.DataColumn("NtCredito", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnNtCredito)
            Me.columnVDinh = New Global.System.Data.DataColumn("VDinh", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnVDinh)
            Me.columnInsAno = New Global.System.Data.DataColumn("InsAno", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnInsAno)
            Me.columnOrdProdMan_C = New Global.System.Data.DataColumn("OrdProdMan_C", GetType(Long), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnOrdProdMan_C)
            Me.columnOrdProdAuto_C = New Global.System.Data.DataColumn("OrdProdAuto_C", GetType(Long), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnOrdProdAuto_C)
            Me.columnFactura_C = New Global.System.Data.DataColumn("Factura_C", GetType(Long), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFactura_C)
            Me.columnRecibo_C = New Global.System.Data.DataColumn("Recibo_C", GetType(Long), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnRecibo_C)
            Me.columnOrcamento_C = New Global.System.Data.DataColumn("Orcamento_C", GetType(Long), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnOrcamento_C)
            Me.columnGRemessa_C = New Global.System.Data.DataColumn("GRemessa_C", GetType(Long), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnGRemessa_C)
            Me.columnGTransport_C = New Global.System.Data.DataColumn("GTransport_C", GetType(Long), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnGTransport_C)
            Me.columnNtDebito_C = New Global.System.Data.DataColumn("NtDebito_C", GetType(Long), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnNtDebito_C)
            Me.columnNtCredito_C = New Global.System.Data.DataColumn("NtCredito_C", GetType(Long), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnNtCredito_C)
            Me.columnVDinh_C = New Global.System.Data.DataColumn("VDinh_C", GetType(Long), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnVDinh_C)
            Me.columnOrdProdMan_CP = New Global.System.Data.DataColumn("OrdProdMan_CP", GetType(Short), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnOrdProdMan_CP)
            Me.columnOrdProdAuto_CP = New Global.System.Data.DataColumn("OrdProdAuto_CP", GetType(Short), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnOrdProdAuto_CP)
            Me.columnFactura_CP = New Global.System.Data.DataColumn("Factura_CP", GetType(Short), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFactura_CP)
            Me.columnRecibo_CP = New Global.System.Data.DataColumn("Recibo_CP", GetType(Short), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnRecibo_CP)
            Me.columnOrcamento_CP = New Global.System.Data.DataColumn("Orcamento_CP", GetType(Short), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnOrcamento_CP)
            Me.columnGremessa_CP = New Global.System.Data.DataColumn("Gremessa_CP", GetType(Short), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnGremessa_CP)
            Me.columnGTransport_CP = New Global.System.Data.DataColumn("GTransport_CP", GetType(Short), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnGTransport_CP)
            Me.columnNtDebito_CP = New Global.System.Data.DataColumn("NtDebito_CP", GetType(Short), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnNtDebito_CP)
            Me.columnNtCredito_CP = New Global.System.Data.DataColumn("NtCredito_CP", GetType(Short), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnNtCredito_CP)
            Me.columnVDinh_CP = New Global.System.Data.DataColumn("VDinh_CP", GetType(Short), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnVDinh_CP)
            Me.columnEncomenda_For = New Global.System.Data.DataColumn("Encomenda_For", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnEncomenda_For)
            Me.columnEncomenda_For_C = New Global.System.Data.DataColumn("Encomenda_For_C", GetType(Long), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnEncomenda_For_C)
            Me.columnEncomenda_For_CP = New Global.System.Data.DataColumn("Encomenda_For_CP", GetType(Short), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnEncomenda_For_CP)
            Me.columnFactura_For = New Global.System.Data.DataColumn("Factura_For", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFactura_For)
            Me.columnFactura_For_C = New Global.System.Data.DataColumn("Factura_For_C", GetType(Long), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFactura_For_C)
            Me.columnFactura_For_CP = New Global.System.Data.DataColumn("Factura_For_CP", GetType(Short), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFactura_For_CP)
            Me.columnRecibo_For = New Global.System.Data.DataColumn("Recibo_For", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnRecibo_For)
            Me.columnRecibo_For_C = New Global.System.Data.DataColumn("Recibo_For_C", GetType(Long), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnRecibo_For_C)
            Me.columnRecibo_For_CP = New Global.System.Data.DataColumn("Recibo_For_CP", GetType(Short), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnRecibo_For_CP)
            Me.columnObra = New Global.System.Data.DataColumn("Obra", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnObra)
            Me.columnObra_C = New Global.System.Data.DataColumn("Obra_C", GetType(Long), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnObra_C)
            Me.Constraints.Add(New Global.System.Data.UniqueConstraint("Constraint1", New Global.System.Data.DataColumn() {Me.columnChave}, true))
            Me.columnChave.AutoIncrement = true
            Me.columnChave.AllowDBNull = false
            Me.columnChave.ReadOnly = true
            Me.columnChave.Unique = true
            Me.columnOrdProdMan.MaxLength = 10
            Me.columnOrdProdAuto.MaxLength = 10
            Me.columnFactura.MaxLength = 10
            Me.columnRecibo.MaxLength = 10
            Me.columnOrcamento.MaxLength = 10
            Me.columnGRemessa.MaxLength = 10
            Me.columnGTransport.MaxLength = 10
            Me.columnNtDebito.MaxLength = 10
            Me.columnNtCredito.MaxLength = 10
            Me.columnVDinh.MaxLength = 10
            Me.columnEncomenda_For.MaxLength = 10
            Me.columnFactura_For.MaxLength = 10
            Me.columnRecibo_For.MaxLength = 10
            Me.columnObra.MaxLength = 10
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function NewABRVDOCSRow() As ABRVDOCSRow
            Return CType(Me.NewRow,ABRVDOCSRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New ABRVDOCSRow(builder)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(ABRVDOCSRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            If (Not (Me.ABRVDOCSRowChangedEvent) Is Nothing) Then
                RaiseEvent ABRVDOCSRowChanged(Me, New ABRVDOCSRowChangeEvent(CType(e.Row,ABRVDOCSRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            If (Not (Me.ABRVDOCSRowChangingEvent) Is Nothing) Then
                RaiseEvent ABRVDOCSRowChanging(Me, New ABRVDOCSRowChangeEvent(CType(e.Row,ABRVDOCSRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            If (Not (Me.ABRVDOCSRowDeletedEvent) Is Nothing) Then
                RaiseEvent ABRVDOCSRowDeleted(Me, New ABRVDOCSRowChangeEvent(CType(e.Row,ABRVDOCSRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            If (Not (Me.ABRVDOCSRowDeletingEvent) Is Nothing) Then
                RaiseEvent ABRVDOCSRowDeleting(Me, New ABRVDOCSRowChangeEvent(CType(e.Row,ABRVDOCSRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub RemoveABRVDOCSRow(ByVal row As ABRVDOCSRow)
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
            attribute2.FixedValue = "ABRVDOCSDataTable"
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
    Partial Public Class LOTES_CBDataTable
        Inherits Global.System.Data.TypedTableBase(Of LOTES_CBRow)
        
        Private columnCod_Lote As Global.System.Data.DataColumn
        
        Private columnData As Global.System.Data.DataColumn
        
        Private columnOptz As Global.System.Data.DataColumn
        
        Private columnCod_Produto As Global.System.Data.DataColumn
        
        Private columnCortado As Global.System.Data.DataColumn
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub New()
            MyBase.New
            Me.TableName = "LOTES_CB"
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
        Public ReadOnly Property Cod_LoteColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCod_Lote
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property DataColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnData
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property OptzColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnOptz
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Cod_ProdutoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCod_Produto
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property CortadoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCortado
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
        Public Default ReadOnly Property Item(ByVal index As Integer) As LOTES_CBRow
            Get
                Return CType(Me.Rows(index),LOTES_CBRow)
            End Get
        End Property
        
        Public Event LOTES_CBRowChanging As LOTES_CBRowChangeEventHandler
        
        Public Event LOTES_CBRowChanged As LOTES_CBRowChangeEventHandler
        
        Public Event LOTES_CBRowDeleting As LOTES_CBRowChangeEventHandler
        
        Public Event LOTES_CBRowDeleted As LOTES_CBRowChangeEventHandler
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overloads Sub AddLOTES_CBRow(ByVal row As LOTES_CBRow)
            Me.Rows.Add(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overloads Function AddLOTES_CBRow(ByVal Data As Date, ByVal Optz As Boolean, ByVal Cod_Produto As String, ByVal Cortado As Boolean) As LOTES_CBRow
            Dim rowLOTES_CBRow As LOTES_CBRow = CType(Me.NewRow,LOTES_CBRow)
            Dim columnValuesArray() As Object = New Object() {Nothing, Data, Optz, Cod_Produto, Cortado}
            rowLOTES_CBRow.ItemArray = columnValuesArray
            Me.Rows.Add(rowLOTES_CBRow)
            Return rowLOTES_CBRow
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function FindByCod_Lote(ByVal Cod_Lote As Integer) As LOTES_CBRow
            Return CType(Me.Rows.Find(New Object() {Cod_Lote}),LOTES_CBRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As LOTES_CBDataTable = CType(MyBase.Clone,LOTES_CBDataTable)
            cln.InitVars
            Return cln
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New LOTES_CBDataTable()
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub InitVars()
            Me.columnCod_Lote = MyBase.Columns("Cod_Lote")
            Me.columnData = MyBase.Columns("Data")
            Me.columnOptz = MyBase.Columns("Optz")
            Me.columnCod_Produto = MyBase.Columns("Cod_Produto")
            Me.columnCortado = MyBase.Columns("Cortado")
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Private Sub InitClass()
            Me.columnCod_Lote = New Global.System.Data.DataColumn("Cod_Lote", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCod_Lote)
            Me.columnData = New Global.System.Data.DataColumn("Data", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnData)
            Me.columnOptz = New Global.System.Data.DataColumn("Optz", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnOptz)
            Me.columnCod_Produto = New Global.System.Data.DataColumn("Cod_Produto", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCod_Produto)
            Me.columnCortado = New Global.System.Data.DataColumn("Cortado", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCortado)
            Me.Constraints.Add(New Global.System.Data.UniqueConstraint("Constraint1", New Global.System.Data.DataColumn() {Me.columnCod_Lote}, true))
            Me.columnCod_Lote.AutoIncrement = true
            Me.columnCod_Lote.AllowDBNull = false
            Me.columnCod_Lote.ReadOnly = true
            Me.columnCod_Lote.Unique = true
            Me.columnOptz.DefaultValue = CType(false,Object)
            Me.columnCod_Produto.MaxLength = 30
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function NewLOTES_CBRow() As LOTES_CBRow
            Return CType(Me.NewRow,LOTES_CBRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New LOTES_CBRow(builder)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(LOTES_CBRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            If (Not (Me.LOTES_CBRowChangedEvent) Is Nothing) Then
                RaiseEvent LOTES_CBRowChanged(Me, New LOTES_CBRowChangeEvent(CType(e.Row,LOTES_CBRow), e.Action))
            End If
        End Sub
        
    End Class
    
End Class
