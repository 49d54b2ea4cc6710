Option Strict Off
Option Explicit On

Partial Public Class BrirobexDataset
    Inherits Global.System.Data.DataSet
    
    Partial Public Class CLIENTESDataTable
        Inherits Global.System.Data.TypedTableBase(Of CLIENTESRow)
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overloads Function AddCLIENTESRow( _
                    ByVal Nome_Cliente As String,  _
                    ByVal Cod_Postal As String,  _
                    ByVal Cidade As String,  _
                    ByVal Distrito As String,  _
                    ByVal Email As String,  _
                    ByVal Telefone_1 As String,  _
                    ByVal Telefone_2 As String,  _
                    ByVal Telemovel As String,  _
                    ByVal Fax As String,  _
                    ByVal Cod_Postal_2 As String,  _
                    ByVal Cidade_2 As String,  _
                    ByVal Distrito_2 As String,  _
                    ByVal Contacto As String,  _
                    ByVal Data_Criacao As Date,  _
                    ByVal Criado_por As String,  _
                    ByVal parentPAISESRowByFK__CLIENTES__Pais__2E1BDC42 As PAISESRow,  _
                    ByVal parentTIPO_MOEDARowByFK__CLIENTES__Moeda__2F10007B As TIPO_MOEDARow,  _
                    ByVal Observacoes As String,  _
                    ByVal Activo As Boolean,  _
                    ByVal Nome_Banco As String,  _
                    ByVal NIB As String,  _
                    ByVal Morada_Banco As String,  _
                    ByVal Localidade_Banco As String,  _
                    ByVal Cod_Postal_Banco As String,  _
                    ByVal Distrito_Banco As String,  _
                    ByVal Grupo_Clientes As Byte,  _
                    ByVal parentCOND_PAGAMENTORowByFK__CLIENTES__Pagame__31EC6D26 As COND_PAGAMENTORow,  _
                    ByVal parentTIPO_RAPPELRowByFK__CLIENTES__Tipo_R__33D4B598 As TIPO_RAPPELRow,  _
                    ByVal Limite_Credito As Decimal,  _
                    ByVal Preco_Grossista As Boolean,  _
                    ByVal Dias_Pagamento As Short,  _
                    ByVal Desconto_PP As Decimal,  _
                    ByVal Tipo_Cliente As Byte,  _
                    ByVal parentTIPOS_IVARowByFK__CLIENTES__Tipo_I__35BCFE0A As TIPOS_IVARow,  _
                    ByVal Serie_Facturas As String,  _
                    ByVal NCopias As Byte,  _
                    ByVal Codigo_Manual As String,  _
                    ByVal IBAN As String,  _
                    ByVal SWIFT As String,  _
                    ByVal Nacional As Boolean,  _
                    ByVal Estrangeiro As Boolean,  _
                    ByVal Desconto_1 As Decimal,  _
                    ByVal Desconto_2 As Decimal,  _
                    ByVal Desconto_3 As Decimal,  _
                    ByVal ClientePP As Boolean,  _
                    ByVal www As String,  _
                    ByVal parentZONASRowByFK__CLIENTES__Zona_C__300424B4 As ZONASRow,  _
                    ByVal Nome_Firma As String,  _
                    ByVal Morada As String,  _
                    ByVal Localidade As String,  _
                    ByVal Morada_2 As String,  _
                    ByVal Localidade_2 As String,  _
                    ByVal NIF As String,  _
                    ByVal Codigo As String) As CLIENTESRow
            Dim rowCLIENTESRow As CLIENTESRow = CType(Me.NewRow,CLIENTESRow)
            Dim columnValuesArray() As Object = New Object() {Nome_Cliente, Cod_Postal, Cidade, Distrito, Email, Telefone_1, Telefone_2, Telemovel, Fax, Cod_Postal_2, Cidade_2, Distrito_2, Contacto, Data_Criacao, Criado_por, Nothing, Nothing, Observacoes, Activo, Nome_Banco, NIB, Morada_Banco, Localidade_Banco, Cod_Postal_Banco, Distrito_Banco, Grupo_Clientes, Nothing, Nothing, Limite_Credito, Preco_Grossista, Dias_Pagamento, Desconto_PP, Tipo_Cliente, Nothing, Serie_Facturas, NCopias, Codigo_Manual, IBAN, SWIFT, Nacional, Estrangeiro, Desconto_1, Desconto_2, Desconto_3, ClientePP, www, Nothing, Nome_Firma, Morada, Localidade, Morada_2, Localidade_2, NIF, Codigo}
            If (Not (parentPAISESRowByFK__CLIENTES__Pais__2E1BDC42) Is Nothing) Then
                columnValuesArray(15) = parentPAISESRowByFK__CLIENTES__Pais__2E1BDC42(1)
            End If
            If (Not (parentTIPO_MOEDARowByFK__CLIENTES__Moeda__2F10007B) Is Nothing) Then
                columnValuesArray(16) = parentTIPO_MOEDARowByFK__CLIENTES__Moeda__2F10007B(0)
            End If
            If (Not (parentCOND_PAGAMENTORowByFK__CLIENTES__Pagame__31EC6D26) Is Nothing) Then
                columnValuesArray(26) = parentCOND_PAGAMENTORowByFK__CLIENTES__Pagame__31EC6D26(0)
            End If
            If (Not (parentTIPO_RAPPELRowByFK__CLIENTES__Tipo_R__33D4B598) Is Nothing) Then
                columnValuesArray(27) = parentTIPO_RAPPELRowByFK__CLIENTES__Tipo_R__33D4B598(0)
            End If
            If (Not (parentTIPOS_IVARowByFK__CLIENTES__Tipo_I__35BCFE0A) Is Nothing) Then
                columnValuesArray(33) = parentTIPOS_IVARowByFK__CLIENTES__Tipo_I__35BCFE0A(0)
            End If
            If (Not (parentZONASRowByFK__CLIENTES__Zona_C__300424B4) Is Nothing) Then
                columnValuesArray(46) = parentZONASRowByFK__CLIENTES__Zona_C__300424B4(1)
            End If
            rowCLIENTESRow.ItemArray = columnValuesArray
            Me.Rows.Add(rowCLIENTESRow)
            Return rowCLIENTESRow
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function FindByCodigo(ByVal Codigo As String) As CLIENTESRow
            Return CType(Me.Rows.Find(New Object() {Codigo}),CLIENTESRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As CLIENTESDataTable = CType(MyBase.Clone,CLIENTESDataTable)
            cln.InitVars
            Return cln
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New CLIENTESDataTable
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub InitVars()
            Me.columnNome_Cliente = MyBase.Columns("Nome_Cliente")
            Me.columnCod_Postal = MyBase.Columns("Cod_Postal")
            Me.columnCidade = MyBase.Columns("Cidade")
            Me.columnDistrito = MyBase.Columns("Distrito")
            Me.columnEmail = MyBase.Columns("Email")
            Me.columnTelefone_1 = MyBase.Columns("Telefone_1")
            Me.columnTelefone_2 = MyBase.Columns("Telefone_2")
            Me.columnTelemovel = MyBase.Columns("Telemovel")
            Me.columnFax = MyBase.Columns("Fax")
            Me.columnCod_Postal_2 = MyBase.Columns("Cod_Postal_2")
            Me.columnCidade_2 = MyBase.Columns("Cidade_2")
            Me.columnDistrito_2 = MyBase.Columns("Distrito_2")
            Me.columnContacto = MyBase.Columns("Contacto")
            Me.columnData_Criacao = MyBase.Columns("Data_Criacao")
            Me.columnCriado_por = MyBase.Columns("Criado_por")
            Me.columnPais = MyBase.Columns("Pais")
            Me.columnMoeda = MyBase.Columns("Moeda")
            Me.columnObservacoes = MyBase.Columns("Observacoes")
            Me.columnActivo = MyBase.Columns("Activo")
            Me.columnNome_Banco = MyBase.Columns("Nome_Banco")
            Me.columnNIB = MyBase.Columns("NIB")
            Me.columnMorada_Banco = MyBase.Columns("Morada_Banco")
            Me.columnLocalidade_Banco = MyBase.Columns("Localidade_Banco")
            Me.columnCod_Postal_Banco = MyBase.Columns("Cod_Postal_Banco")
            Me.columnDistrito_Banco = MyBase.Columns("Distrito_Banco")
            Me.columnGrupo_Clientes = MyBase.Columns("Grupo_Clientes")
            Me.columnPagamento = MyBase.Columns("Pagamento")
            Me.columnTipo_Rappel = MyBase.Columns("Tipo_Rappel")
            Me.columnLimite_Credito = MyBase.Columns("Limite_Credito")
            Me.columnPreco_Grossista = MyBase.Columns("Preco_Grossista")
            Me.columnDias_Pagamento = MyBase.Columns("Dias_Pagamento")
            Me.columnDesconto_PP = MyBase.Columns("Desconto_PP")
            Me.columnTipo_Cliente = MyBase.Columns("Tipo_Cliente")
            Me.columnTipo_IVA = MyBase.Columns("Tipo_IVA")
            Me.columnSerie_Facturas = MyBase.Columns("Serie_Facturas")
            Me.columnNCopias = MyBase.Columns("NCopias")
            Me.columnCodigo_Manual = MyBase.Columns("Codigo_Manual")
            Me.columnIBAN = MyBase.Columns("IBAN")
            Me.columnSWIFT = MyBase.Columns("SWIFT")
            Me.columnNacional = MyBase.Columns("Nacional")
            Me.columnEstrangeiro = MyBase.Columns("Estrangeiro")
            Me.columnDesconto_1 = MyBase.Columns("Desconto_1")
            Me.columnDesconto_2 = MyBase.Columns("Desconto_2")
            Me.columnDesconto_3 = MyBase.Columns("Desconto_3")
            Me.columnClientePP = MyBase.Columns("ClientePP")
            Me.columnwww = MyBase.Columns("www")
            Me.columnZona_Cliente = MyBase.Columns("Zona_Cliente")
            Me.columnNome_Firma = MyBase.Columns("Nome_Firma")
            Me.columnMorada = MyBase.Columns("Morada")
            Me.columnLocalidade = MyBase.Columns("Localidade")
            Me.columnMorada_2 = MyBase.Columns("Morada_2")
            Me.columnLocalidade_2 = MyBase.Columns("Localidade_2")
            Me.columnNIF = MyBase.Columns("NIF")
            Me.columnCodigo = MyBase.Columns("Codigo")
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Private Sub InitClass()
            Me.columnNome_Cliente = New Global.System.Data.DataColumn("Nome_Cliente", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnNome_Cliente)
            Me.columnCod_Postal = New Global.System.Data.DataColumn("Cod_Postal", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCod_Postal)
            Me.columnCidade = New Global.System.Data.DataColumn("Cidade", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCidade)
            Me.columnDistrito = New Global.System.Data.DataColumn("Distrito", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDistrito)
            Me.columnEmail = New Global.System.Data.DataColumn("Email", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnEmail)
            Me.columnTelefone_1 = New Global.System.Data.DataColumn("Telefone_1", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTelefone_1)
            Me.columnTelefone_2 = New Global.System.Data.DataColumn("Telefone_2", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTelefone_2)
            Me.columnTelemovel = New Global.System.Data.DataColumn("Telemovel", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTelemovel)
            Me.columnFax = New Global.System.Data.DataColumn("Fax", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFax)
            Me.columnCod_Postal_2 = New Global.System.Data.DataColumn("Cod_Postal_2", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCod_Postal_2)
            Me.columnCidade_2 = New Global.System.Data.DataColumn("Cidade_2", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCidade_2)
            Me.columnDistrito_2 = New Global.System.Data.DataColumn("Distrito_2", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDistrito_2)
            Me.columnContacto = New Global.System.Data.DataColumn("Contacto", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnContacto)
            Me.columnData_Criacao = New Global.System.Data.DataColumn("Data_Criacao", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnData_Criacao)
            Me.columnCriado_por = New Global.System.Data.DataColumn("Criado_por", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCriado_por)
            Me.columnPais = New Global.System.Data.DataColumn("Pais", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPais)
            Me.columnMoeda = New Global.System.Data.DataColumn("Moeda", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnMoeda)
            Me.columnObservacoes = New Global.System.Data.DataColumn("Observacoes", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnObservacoes)
            Me.columnActivo = New Global.System.Data.DataColumn("Activo", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnActivo)
            Me.columnNome_Banco = New Global.System.Data.DataColumn("Nome_Banco", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnNome_Banco)
            Me.columnNIB = New Global.System.Data.DataColumn("NIB", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnNIB)
            Me.columnMorada_Banco = New Global.System.Data.DataColumn("Morada_Banco", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnMorada_Banco)
            Me.columnLocalidade_Banco = New Global.System.Data.DataColumn("Localidade_Banco", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnLocalidade_Banco)
            Me.columnCod_Postal_Banco = New Global.System.Data.DataColumn("Cod_Postal_Banco", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCod_Postal_Banco)
            Me.columnDistrito_Banco = New Global.System.Data.DataColumn("Distrito_Banco", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDistrito_Banco)
            Me.columnGrupo_Clientes = New Global.System.Data.DataColumn("Grupo_Clientes", GetType(Byte), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnGrupo_Clientes)
            Me.columnPagamento = New Global.System.Data.DataColumn("Pagamento", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPagamento)
            Me.columnTipo_Rappel = New Global.System.Data.DataColumn("Tipo_Rappel", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTipo_Rappel)
            Me.columnLimite_Credito = New Global.System.Data.DataColumn("Limite_Credito", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnLimite_Credito)
            Me.columnPreco_Grossista = New Global.System.Data.DataColumn("Preco_Grossista", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPreco_Grossista)
            Me.columnDias_Pagamento = New Global.System.Data.DataColumn("Dias_Pagamento", GetType(Short), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDias_Pagamento)
            Me.columnDesconto_PP = New Global.System.Data.DataColumn("Desconto_PP", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDesconto_PP)
            Me.columnTipo_Cliente = New Global.System.Data.DataColumn("Tipo_Cliente", GetType(Byte), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTipo_Cliente)
            Me.columnTipo_IVA = New Global.System.Data.DataColumn("Tipo_IVA", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTipo_IVA)
            Me.columnSerie_Facturas = New Global.System.Data.DataColumn("Serie_Facturas", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSerie_Facturas)
            Me.columnNCopias = New Global.System.Data.DataColumn("NCopias", GetType(Byte), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnNCopias)
            Me.columnCodigo_Manual = New Global.System.Data.DataColumn("Codigo_Manual", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCodigo_Manual)
            Me.columnIBAN = New Global.System.Data.DataColumn("IBAN", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnIBAN)
            Me.columnSWIFT = New Global.System.Data.DataColumn("SWIFT", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSWIFT)
            Me.columnNacional = New Global.System.Data.DataColumn("Nacional", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnNacional)
            Me.columnEstrangeiro = New Global.System.Data.DataColumn("Estrangeiro", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnEstrangeiro)
            Me.columnDesconto_1 = New Global.System.Data.DataColumn("Desconto_1", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDesconto_1)
            Me.columnDesconto_2 = New Global.System.Data.DataColumn("Desconto_2", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDesconto_2)
            Me.columnDesconto_3 = New Global.System.Data.DataColumn("Desconto_3", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDesconto_3)
            Me.columnClientePP = New Global.System.Data.DataColumn("ClientePP", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnClientePP)
            Me.columnwww = New Global.System.Data.DataColumn("www", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnwww)
            Me.columnZona_Cliente = New Global.System.Data.DataColumn("Zona_Cliente", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnZona_Cliente)
            Me.columnNome_Firma = New Global.System.Data.DataColumn("Nome_Firma", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnNome_Firma)
            Me.columnMorada = New Global.System.Data.DataColumn("Morada", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnMorada)
            Me.columnLocalidade = New Global.System.Data.DataColumn("Localidade", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnLocalidade)
            Me.columnMorada_2 = New Global.System.Data.DataColumn("Morada_2", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnMorada_2)
            Me.columnLocalidade_2 = New Global.System.Data.DataColumn("Localidade_2", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnLocalidade_2)
            Me.columnNIF = New Global.System.Data.DataColumn("NIF", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnNIF)
            Me.columnCodigo = New Global.System.Data.DataColumn("Codigo", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCodigo)
            Me.Constraints.Add(New Global.System.Data.UniqueConstraint("Constraint1", New Global.System.Data.DataColumn() {Me.columnCodigo}, true))
            Me.columnNome_Cliente.AllowDBNull = false
            Me.columnNome_Cliente.MaxLength = 100
            Me.columnCod_Postal.MaxLength = 8
            Me.columnCidade.MaxLength = 50
            Me.columnDistrito.MaxLength = 50
            Me.columnEmail.MaxLength = 100
            Me.columnTelefone_1.MaxLength = 25
            Me.columnTelefone_2.MaxLength = 25
            Me.columnTelemovel.MaxLength = 25
            Me.columnFax.MaxLength = 25
            Me.columnCod_Postal_2.MaxLength = 8
            Me.columnCidade_2.MaxLength = 50
            Me.columnDistrito_2.MaxLength = 50
            Me.columnContacto.MaxLength = 100
            Me.columnCriado_por.MaxLength = 50
            Me.columnPais.MaxLength = 30
            Me.columnMoeda.MaxLength = 3
            Me.columnObservacoes.MaxLength = 250
            Me.columnActivo.DefaultValue = CType(true,Boolean)
            Me.columnNome_Banco.MaxLength = 30
            Me.columnNIB.MaxLength = 25
            Me.columnMorada_Banco.MaxLength = 100
            Me.columnLocalidade_Banco.MaxLength = 50
            Me.columnCod_Postal_Banco.MaxLength = 8
            Me.columnDistrito_Banco.MaxLength = 50
            Me.columnPagamento.MaxLength = 3
            Me.columnTipo_Rappel.MaxLength = 2
            Me.columnLimite_Credito.DefaultValue = CType(0,Decimal)
            Me.columnPreco_Grossista.DefaultValue = CType(false,Boolean)
            Me.columnDesconto_PP.DefaultValue = CType(0,Decimal)
            Me.columnTipo_IVA.MaxLength = 3
            Me.columnSerie_Facturas.MaxLength = 1
            Me.columnNCopias.DefaultValue = CType(1,Byte)
            Me.columnCodigo_Manual.MaxLength = 10
            Me.columnIBAN.MaxLength = 50
            Me.columnSWIFT.MaxLength = 50
            Me.columnNacional.DefaultValue = CType(true,Boolean)
            Me.columnEstrangeiro.DefaultValue = CType(false,Boolean)
            Me.columnDesconto_1.DefaultValue = CType(0,Decimal)
            Me.columnDesconto_2.DefaultValue = CType(0,Decimal)
            Me.columnDesconto_3.DefaultValue = CType(0,Decimal)
            Me.columnClientePP.DefaultValue = CType(false,Boolean)
            Me.columnwww.MaxLength = 100
            Me.columnNome_Firma.MaxLength = 50
            Me.columnMorada.MaxLength = 100
            Me.columnLocalidade.MaxLength = 50
            Me.columnMorada_2.MaxLength = 100
            Me.columnLocalidade_2.MaxLength = 50
            Me.columnNIF.MaxLength = 20
            Me.columnCodigo.AllowDBNull = false
            Me.columnCodigo.Unique = true
            Me.columnCodigo.MaxLength = 10
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function NewCLIENTESRow() As CLIENTESRow
            Return CType(Me.NewRow,CLIENTESRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New CLIENTESRow(builder)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(CLIENTESRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            If (Not (Me.CLIENTESRowChangedEvent) Is Nothing) Then
                RaiseEvent CLIENTESRowChanged(Me, New CLIENTESRowChangeEvent(CType(e.Row,CLIENTESRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            If (Not (Me.CLIENTESRowChangingEvent) Is Nothing) Then
                RaiseEvent CLIENTESRowChanging(Me, New CLIENTESRowChangeEvent(CType(e.Row,CLIENTESRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            If (Not (Me.CLIENTESRowDeletedEvent) Is Nothing) Then
                RaiseEvent CLIENTESRowDeleted(Me, New CLIENTESRowChangeEvent(CType(e.Row,CLIENTESRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            If (Not (Me.CLIENTESRowDeletingEvent) Is Nothing) Then
                RaiseEvent CLIENTESRowDeleting(Me, New CLIENTESRowChangeEvent(CType(e.Row,CLIENTESRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub RemoveCLIENTESRow(ByVal row As CLIENTESRow)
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
            attribute2.FixedValue = "CLIENTESDataTable"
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
    
End Class
