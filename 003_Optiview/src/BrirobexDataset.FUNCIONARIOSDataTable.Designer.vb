Option Strict Off
Option Explicit On

Partial Public Class BrirobexDataset
    Inherits Global.System.Data.DataSet
    
    Partial Public Class FUNCIONARIOSDataTable
        Inherits Global.System.Data.TypedTableBase(Of FUNCIONARIOSRow)
        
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
        Public ReadOnly Property DepartamentoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnDepartamento
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property NomeColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnNome
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property ApelidoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnApelido
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property User_PassColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnUser_Pass
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property MoradaColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnMorada
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property LocalidadeColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnLocalidade
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Cod_PostalColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCod_Postal
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property CidadeColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCidade
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property DistritoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnDistrito
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property EmailColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnEmail
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property TelefoneColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnTelefone
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property TelemovelColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnTelemovel
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property NIFColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnNIF
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Data_CriacaoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnData_Criacao
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Criado_porColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCriado_por
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property IRS_IRCColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnIRS_IRC
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property ActivoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnActivo
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Nome_BancoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnNome_Banco
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property NIBColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnNIB
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Morada_BancoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnMorada_Banco
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Localidade_BancoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnLocalidade_Banco
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Cod_Postal_BancoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCod_Postal_Banco
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Distrito_BancoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnDistrito_Banco
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property VendedorColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnVendedor
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Comissao_1Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnComissao_1
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Comissao_2Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnComissao_2
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Metodo_Comissao_1Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnMetodo_Comissao_1
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Metodo_Comissao_2Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnMetodo_Comissao_2
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Metodo_Comissao_3Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnMetodo_Comissao_3
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Alt_Percent_comissao_1Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnAlt_Percent_comissao_1
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Alt_Percent_comissao_2Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnAlt_Percent_comissao_2
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Alt_Percent_comissao_3Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnAlt_Percent_comissao_3
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Calc_Base_Comissao_1Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnCalc_Base_Comissao_1
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Calc_Base_Comissao_2Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnCalc_Base_Comissao_2
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Grupo_ClientesColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnGrupo_Clientes
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Sec_CodeColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnSec_Code
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property User_LevelColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnUser_Level
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property NSSColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnNSS
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property FotoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnFoto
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
        Public Default ReadOnly Property Item(ByVal index As Integer) As FUNCIONARIOSRow
            Get
                Return CType(Me.Rows(index),FUNCIONARIOSRow)
            End Get
        End Property
        
        Public Event FUNCIONARIOSRowChanging As FUNCIONARIOSRowChangeEventHandler
        
        Public Event FUNCIONARIOSRowChanged As FUNCIONARIOSRowChangeEventHandler
        
        Public Event FUNCIONARIOSRowDeleting As FUNCIONARIOSRowChangeEventHandler
        
        Public Event FUNCIONARIOSRowDeleted As FUNCIONARIOSRowChangeEventHandler
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overloads Sub AddFUNCIONARIOSRow(ByVal row As FUNCIONARIOSRow)
            Me.Rows.Add(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overloads Function AddFUNCIONARIOSRow( _
                    ByVal parentDEPARTAMENTOSRowByFK__FUNCIONAR__Depar__38996AB5 As DEPARTAMENTOSRow,  _
                    ByVal Nome As String,  _
                    ByVal Apelido As String,  _
                    ByVal User_Pass As String,  _
                    ByVal Morada As String,  _
                    ByVal Localidade As String,  _
                    ByVal Cod_Postal As String,  _
                    ByVal Cidade As String,  _
                    ByVal Distrito As String,  _
                    ByVal Email As String,  _
                    ByVal Telefone As String,  _
                    ByVal Telemovel As String,  _
                    ByVal NIF As String,  _
                    ByVal Data_Criacao As Date,  _
                    ByVal Criado_por As String,  _
                    ByVal IRS_IRC As Double,  _
                    ByVal Activo As Boolean,  _
                    ByVal Nome_Banco As String,  _
                    ByVal NIB As String,  _
                    ByVal Morada_Banco As String,  _
                    ByVal Localidade_Banco As String,  _
                    ByVal Cod_Postal_Banco As String,  _
                    ByVal Distrito_Banco As String,  _
                    ByVal Vendedor As Boolean,  _
                    ByVal Comissao_1 As Double,  _
                    ByVal Comissao_2 As Double,  _
                    ByVal Metodo_Comissao_1 As Byte,  _
                    ByVal Metodo_Comissao_2 As Byte,  _
                    ByVal Metodo_Comissao_3 As Byte,  _
                    ByVal Alt_Percent_comissao_1 As Boolean,  _
                    ByVal Alt_Percent_comissao_2 As Boolean,  _
                    ByVal Alt_Percent_comissao_3 As Boolean,  _
                    ByVal Calc_Base_Comissao_1 As Boolean,  _
                    ByVal Calc_Base_Comissao_2 As Boolean,  _
                    ByVal Grupo_Clientes As Byte,  _
                    ByVal Sec_Code As String,  _
                    ByVal User_Level As Byte,  _
                    ByVal NSS As String,  _
                    ByVal Foto() As Byte) As FUNCIONARIOSRow
            Dim rowFUNCIONARIOSRow As FUNCIONARIOSRow = CType(Me.NewRow,FUNCIONARIOSRow)
            Dim columnValuesArray() As Object = New Object() {Nothing, Nothing, Nome, Apelido, User_Pass, Morada, Localidade, Cod_Postal, Cidade, Distrito, Email, Telefone, Telemovel, NIF, Data_Criacao, Criado_por, IRS_IRC, Activo, Nome_Banco, NIB, Morada_Banco, Localidade_Banco, Cod_Postal_Banco, Distrito_Banco, Vendedor, Comissao_1, Comissao_2, Metodo_Comissao_1, Metodo_Comissao_2, Metodo_Comissao_3, Alt_Percent_comissao_1, Alt_Percent_comissao_2, Alt_Percent_comissao_3, Calc_Base_Comissao_1, Calc_Base_Comissao_2, Grupo_Clientes, Sec_Code, User_Level, NSS, Foto}
            If (Not (parentDEPARTAMENTOSRowByFK__FUNCIONAR__Depar__38996AB5) Is Nothing) Then
                columnValuesArray(1) = parentDEPARTAMENTOSRowByFK__FUNCIONAR__Depar__38996AB5(0)
            End If
            rowFUNCIONARIOSRow.ItemArray = columnValuesArray
            Me.Rows.Add(rowFUNCIONARIOSRow)
            Return rowFUNCIONARIOSRow
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function FindByCodigo(ByVal Codigo As Integer) As FUNCIONARIOSRow
            Return CType(Me.Rows.Find(New Object() {Codigo}),FUNCIONARIOSRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As FUNCIONARIOSDataTable = CType(MyBase.Clone,FUNCIONARIOSDataTable)
            cln.InitVars
            Return cln
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New FUNCIONARIOSDataTable
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub InitVars()
            Me.columnCodigo = MyBase.Columns("Codigo")
            Me.columnDepartamento = MyBase.Columns("Departamento")
            Me.columnNome = MyBase.Columns("Nome")
            Me.columnApelido = MyBase.Columns("Apelido")
            Me.columnUser_Pass = MyBase.Columns("User_Pass")
            Me.columnMorada = MyBase.Columns("Morada")
            Me.columnLocalidade = MyBase.Columns("Localidade")
            Me.columnCod_Postal = MyBase.Columns("Cod_Postal")
            Me.columnCidade = MyBase.Columns("Cidade")
            Me.columnDistrito = MyBase.Columns("Distrito")
            Me.columnEmail = MyBase.Columns("Email")
            Me.columnTelefone = MyBase.Columns("Telefone")
            Me.columnTelemovel = MyBase.Columns("Telemovel")
            Me.columnNIF = MyBase.Columns("NIF")
            Me.columnData_Criacao = MyBase.Columns("Data_Criacao")
            Me.columnCriado_por = MyBase.Columns("Criado_por")
            Me.columnIRS_IRC = MyBase.Columns("IRS_IRC")
            Me.columnActivo = MyBase.Columns("Activo")
            Me.columnNome_Banco = MyBase.Columns("Nome_Banco")
            Me.columnNIB = MyBase.Columns("NIB")
            Me.columnMorada_Banco = MyBase.Columns("Morada_Banco")
            Me.columnLocalidade_Banco = MyBase.Columns("Localidade_Banco")
            Me.columnCod_Postal_Banco = MyBase.Columns("Cod_Postal_Banco")
            Me.columnDistrito_Banco = MyBase.Columns("Distrito_Banco")
            Me.columnVendedor = MyBase.Columns("Vendedor")
            Me.columnComissao_1 = MyBase.Columns("Comissao_1")
            Me.columnComissao_2 = MyBase.Columns("Comissao_2")
            Me.columnMetodo_Comissao_1 = MyBase.Columns("Metodo_Comissao_1")
            Me.columnMetodo_Comissao_2 = MyBase.Columns("Metodo_Comissao_2")
            Me.columnMetodo_Comissao_3 = MyBase.Columns("Metodo_Comissao_3")
            Me.columnAlt_Percent_comissao_1 = MyBase.Columns("Alt_Percent_comissao_1")
            Me.columnAlt_Percent_comissao_2 = MyBase.Columns("Alt_Percent_comissao_2")
            Me.columnAlt_Percent_comissao_3 = MyBase.Columns("Alt_Percent_comissao_3")
            Me.columnCalc_Base_Comissao_1 = MyBase.Columns("Calc_Base_Comissao_1")
            Me.columnCalc_Base_Comissao_2 = MyBase.Columns("Calc_Base_Comissao_2")
            Me.columnGrupo_Clientes = MyBase.Columns("Grupo_Clientes")
            Me.columnSec_Code = MyBase.Columns("Sec_Code")
            Me.columnUser_Level = MyBase.Columns("User_Level")
            Me.columnNSS = MyBase.Columns("NSS")
            Me.columnFoto = MyBase.Columns("Foto")
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Private Sub InitClass()
            Me.columnCodigo = New Global.System.Data.DataColumn("Codigo", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCodigo)
            Me.columnDepartamento = New Global.System.Data.DataColumn("Departamento", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDepartamento)
            Me.columnNome = New Global.System.Data.DataColumn("Nome", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnNome)
            Me.columnApelido = New Global.System.Data.DataColumn("Apelido", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnApelido)
            Me.columnUser_Pass = New Global.System.Data.DataColumn("User_Pass", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnUser_Pass)
            Me.columnMorada = New Global.System.Data.DataColumn("Morada", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnMorada)
            Me.columnLocalidade = New Global.System.Data.DataColumn("Localidade", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnLocalidade)
            Me.columnCod_Postal = New Global.System.Data.DataColumn("Cod_Postal", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCod_Postal)
            Me.columnCidade = New Global.System.Data.DataColumn("Cidade", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCidade)
            Me.columnDistrito = New Global.System.Data.DataColumn("Distrito", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDistrito)
            Me.columnEmail = New Global.System.Data.DataColumn("Email", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnEmail)
            Me.columnTelefone = New Global.System.Data.DataColumn("Telefone", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTelefone)
            Me.columnTelemovel = New Global.System.Data.DataColumn("Telemovel", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTelemovel)
            Me.columnNIF = New Global.System.Data.DataColumn("NIF", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnNIF)
            Me.columnData_Criacao = New Global.System.Data.DataColumn("Data_Criacao", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnData_Criacao)
            Me.columnCriado_por = New Global.System.Data.DataColumn("Criado_por", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCriado_por)
            Me.columnIRS_IRC = New Global.System.Data.DataColumn("IRS_IRC", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnIRS_IRC)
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
            Me.columnVendedor = New Global.System.Data.DataColumn("Vendedor", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnVendedor)
            Me.columnComissao_1 = New Global.System.Data.DataColumn("Comissao_1", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnComissao_1)
            Me.columnComissao_2 = New Global.System.Data.DataColumn("Comissao_2", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnComissao_2)
            Me.columnMetodo_Comissao_1 = New Global.System.Data.DataColumn("Metodo_Comissao_1", GetType(Byte), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnMetodo_Comissao_1)
            Me.columnMetodo_Comissao_2 = New Global.System.Data.DataColumn("Metodo_Comissao_2", GetType(Byte), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnMetodo_Comissao_2)
            Me.columnMetodo_Comissao_3 = New Global.System.Data.DataColumn("Metodo_Comissao_3", GetType(Byte), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnMetodo_Comissao_3)
            Me.columnAlt_Percent_comissao_1 = New Global.System.Data.DataColumn("Alt_Percent_comissao_1", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAlt_Percent_comissao_1)
            Me.columnAlt_Percent_comissao_2 = New Global.System.Data.DataColumn("Alt_Percent_comissao_2", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAlt_Percent_comissao_2)
            Me.columnAlt_Percent_comissao_3 = New Global.System.Data.DataColumn("Alt_Percent_comissao_3", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAlt_Percent_comissao_3)
            Me.columnCalc_Base_Comissao_1 = New Global.System.Data.DataColumn("Calc_Base_Comissao_1", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCalc_Base_Comissao_1)
            Me.columnCalc_Base_Comissao_2 = New Global.System.Data.DataColumn("Calc_Base_Comissao_2", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCalc_Base_Comissao_2)
            Me.columnGrupo_Clientes = New Global.System.Data.DataColumn("Grupo_Clientes", GetType(Byte), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnGrupo_Clientes)
            Me.columnSec_Code = New Global.System.Data.DataColumn("Sec_Code", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSec_Code)
            Me.columnUser_Level = New Global.System.Data.DataColumn("User_Level", GetType(Byte), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnUser_Level)
            Me.columnNSS = New Global.System.Data.DataColumn("NSS", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnNSS)
            Me.columnFoto = New Global.System.Data.DataColumn("Foto", GetType(Byte()), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFoto)
            Me.Constraints.Add(New Global.System.Data.UniqueConstraint("Constraint1", New Global.System.Data.DataColumn() {Me.columnCodigo}, true))
            Me.columnCodigo.AutoIncrement = true
            Me.columnCodigo.AllowDBNull = false
            Me.columnCodigo.ReadOnly = true
            Me.columnCodigo.Unique = true
            Me.columnDepartamento.MaxLength = 3
            Me.columnNome.MaxLength = 50
            Me.columnApelido.MaxLength = 30
            Me.columnUser_Pass.MaxLength = 128
            Me.columnMorada.MaxLength = 50
            Me.columnLocalidade.MaxLength = 20
            Me.columnCod_Postal.MaxLength = 8
            Me.columnCidade.MaxLength = 20
            Me.columnDistrito.MaxLength = 20
            Me.columnEmail.MaxLength = 50
            Me.columnTelefone.MaxLength = 20
            Me.columnTelemovel.MaxLength = 20
            Me.columnNIF.MaxLength = 12
            Me.columnCriado_por.MaxLength = 50
            Me.columnActivo.DefaultValue = true
            Me.columnNome_Banco.MaxLength = 30
            Me.columnNIB.MaxLength = 25
            Me.columnMorada_Banco.MaxLength = 50
            Me.columnLocalidade_Banco.MaxLength = 20
            Me.columnCod_Postal_Banco.MaxLength = 8
            Me.columnDistrito_Banco.MaxLength = 20
            Me.columnVendedor.DefaultValue = false
            Me.columnComissao_1.DefaultValue = CType(0,Double)
            Me.columnComissao_2.DefaultValue = CType(0,Double)
            Me.columnMetodo_Comissao_1.DefaultValue = CType(0,Byte)
            Me.columnMetodo_Comissao_2.DefaultValue = CType(0,Byte)
            Me.columnMetodo_Comissao_3.DefaultValue = CType(0,Byte)
            Me.columnAlt_Percent_comissao_1.DefaultValue = false
            Me.columnAlt_Percent_comissao_2.DefaultValue = false
            Me.columnAlt_Percent_comissao_3.DefaultValue = false
            Me.columnCalc_Base_Comissao_1.DefaultValue = false
            Me.columnCalc_Base_Comissao_2.DefaultValue = false
            Me.columnSec_Code.MaxLength = 128
            Me.columnNSS.MaxLength = 12
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function NewFUNCIONARIOSRow() As FUNCIONARIOSRow
            Return CType(Me.NewRow,FUNCIONARIOSRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New FUNCIONARIOSRow(builder)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(FUNCIONARIOSRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            If (Not (Me.FUNCIONARIOSRowChangedEvent) Is Nothing) Then
                RaiseEvent FUNCIONARIOSRowChanged(Me, New FUNCIONARIOSRowChangeEvent(CType(e.Row,FUNCIONARIOSRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            If (Not (Me.FUNCIONARIOSRowChangingEvent) Is Nothing) Then
                RaiseEvent FUNCIONARIOSRowChanging(Me, New FUNCIONARIOSRowChangeEvent(CType(e.Row,FUNCIONARIOSRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            If (Not (Me.FUNCIONARIOSRowDeletedEvent) Is Nothing) Then
                RaiseEvent FUNCIONARIOSRowDeleted(Me, New FUNCIONARIOSRowChangeEvent(CType(e.Row,FUNCIONARIOSRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            If (Not (Me.FUNCIONARIOSRowDeletingEvent) Is Nothing) Then
                RaiseEvent FUNCIONARIOSRowDeleting(Me, New FUNCIONARIOSRowChangeEvent(CType(e.Row,FUNCIONARIOSRow), e.Action))
            End If
        End Sub
        
    End Class
    
End Class
