-- Brirobex database: the tables and views the program reads and writes (SQL Server dialect).

CREATE TABLE TIPO_RAPPEL (
    Codigo varchar(2) NOT NULL,
    Limite_Inf decimal(18, 2),
    Limite_Sup decimal(18, 2),
    Desconto float,
    PRIMARY KEY (Codigo)
)
GO

CREATE TABLE TIPOS_CLIENTE (
    Codigo int IDENTITY(1,1) NOT NULL,
    Descricao varchar(20) NOT NULL,
    PRIMARY KEY (Codigo)
)
GO

CREATE TABLE TIPOS_DESCONTOS (
    Codigo varchar(3) NOT NULL,
    Descricao varchar(20),
    Percentagem float,
    PRIMARY KEY (Codigo)
)
GO

CREATE TABLE CONFIGURACOES (
    ID int IDENTITY(1,1) NOT NULL,
    Usar_Planning bit,
    Usar_Agravamentos bit,
    AgrDimensionaisMin decimal(18, 2),
    Ins_Abrev_Docs bit,
    Ins_Ano_Docs bit,
    Var_Peso_Vidro decimal(18, 2),
    Vd_Duplo_Preco_Base decimal(18, 2),
    AllowZcut bit,
    Forca_Vertical bit,
    Mostra_Medidas bit,
    Mostra_Posicao bit,
    Mostra_OP bit,
    Maquina_Esquerda bit,
    Forca_Horizontal bit,
    Horizontal_Vertical bit,
    Maquina_Direita bit,
    Forca_Tamanho bit,
    AgrEnergetico decimal(18, 2),
    Mostra_Numeracao bit,
    Vd_Duplo_Base varchar(30),
    Caixa_base varchar(30),
    LocReports varchar(160),
    LocReportsExpress varchar(160),
    Vd_Triplo_Base varchar(30),
    Caixa_Trp_Base varchar(30),
    Vd_Trp_Preco_Base decimal(18, 2),
    PRIMARY KEY (ID)
)
GO

CREATE TABLE PRODUTOS_FORNECEDORES (
    CodAuto bigint IDENTITY(1,1) NOT NULL,
    CodFornecedor int,
    Preco decimal(18, 2) DEFAULT (0),
    Data_Inicial datetime,
    Data_Final datetime,
    Fixo bit DEFAULT (1),
    CodProduto varchar(30),
    CodPrdAuto bigint,
    Stock int DEFAULT (0),
    PRIMARY KEY (CodAuto)
)
GO

CREATE TABLE PRODUTOS_CLIENTES (
    CodAuto bigint IDENTITY(1,1) NOT NULL,
    CodProduto varchar(30),
    CodCliente int,
    Preco decimal(18, 3),
    Data_Inicial smalldatetime,
    Data_Final smalldatetime,
    Fixo bit DEFAULT (1),
    PRIMARY KEY (CodAuto)
)
GO

CREATE TABLE MOLDES_CB (
    Codigo_Auto bigint IDENTITY(1,1) NOT NULL,
    Imagem varbinary(max),
    Descricao varchar(100),
    PRIMARY KEY (Codigo_Auto)
)
GO

CREATE TABLE MOLDES_LN (
    Codigo_Auto bigint IDENTITY(1,1) NOT NULL,
    CodigoCB bigint,
    Imagem varbinary(max),
    Descricao varchar(100),
    Campos varchar(160),
    PRIMARY KEY (Codigo_Auto)
)
GO

CREATE TABLE Piece (
    ID_Piece int NOT NULL,
    Id_SheetInfo int,
    [Num] int IDENTITY(1,1) NOT NULL,
    TopX int,
    TopY int,
    BottomX int,
    BottomY int,
    DemandIndex int,
    ExternalIndex int,
    PRIMARY KEY (ID_Piece)
)
GO

CREATE TABLE Waste (
    Id_Waste int IDENTITY(1,1) NOT NULL,
    [Num] int NOT NULL,
    TopX int,
    TopY int,
    BottomX int,
    BottomY int,
    Id_Sheet_Info int,
    PRIMARY KEY (Id_Waste)
)
GO

CREATE TABLE Cut (
    ID_Cut int NOT NULL,
    [Num] int,
    ID_Lote varchar(50),
    [Sheet] int,
    TopX int,
    TopY int,
    BottomX int,
    BottomY int,
    [Thickness] int,
    Id_Sheet_Info int,
    PRIMARY KEY (ID_Cut)
)
GO

CREATE TABLE FORNECEDORES (
    Codigo int IDENTITY(1,1) NOT NULL,
    Nome varchar(100),
    Morada varchar(100),
    Localidade varchar(50),
    Cod_Postal varchar(8),
    Cidade varchar(50),
    Distrito varchar(50),
    Email varchar(100),
    Telefone_1 varchar(25),
    Telefone_2 varchar(25),
    Telemovel varchar(25),
    Fax varchar(25),
    NIF varchar(20),
    Data_Criacao datetime,
    Criado_por varchar(50),
    Pais varchar(30),
    Moeda varchar(3),
    Pagamento varchar(3),
    Dia_Pagamento smallint,
    Activo bit DEFAULT (1),
    Nome_Banco varchar(30),
    NIB varchar(25),
    Morada_Banco varchar(100),
    Localidade_Banco varchar(50),
    Cod_Postal_Banco varchar(8),
    Distrito_Banco varchar(50),
    Regime_IVA varchar(3),
    Serie_Facturas varchar(1),
    NCopias tinyint DEFAULT (1),
    Desconto_PP decimal(18, 2) DEFAULT (0),
    Percent_IRS_Serie_A decimal(18, 2) DEFAULT (0),
    IBAN varchar(50),
    SWIFT varchar(50),
    Nacional bit,
    Estrangeiro bit DEFAULT (0),
    Desconto_1 decimal(18, 2) DEFAULT (0),
    Desconto_2 decimal(18, 2) DEFAULT (0),
    Desconto_3 decimal(18, 2) DEFAULT (0),
    Codigo_Manual varchar(10),
    Contacto varchar(100),
    www varchar(100),
    FornecedorPP bit DEFAULT (0),
    PRIMARY KEY (Codigo)
)
GO

CREATE TABLE GRUPOS_CLIENTES (
    Codigo int IDENTITY(1,1) NOT NULL,
    Descricao varchar(20),
    PRIMARY KEY (Codigo)
)
GO

CREATE TABLE TIPO_MOEDA (
    Codigo varchar(3) NOT NULL,
    Descricao varchar(20),
    Bandeira varchar(250),
    Pais varchar(30),
    Cambio float,
    PRIMARY KEY (Codigo)
)
GO

CREATE TABLE TIPOS_IVA (
    Codigo varchar(3) NOT NULL,
    Descricao varchar(30) NOT NULL,
    Taxa decimal(18, 2) NOT NULL,
    PRIMARY KEY (Codigo)
)
GO

CREATE TABLE VIATURAS (
    [Código] int IDENTITY(1,1) NOT NULL,
    Descricao varchar(30),
    Matricula varchar(8),
    PRIMARY KEY ([Código])
)
GO

CREATE TABLE ZONAS (
    Descricao varchar(50),
    Codigo int IDENTITY(1,1) NOT NULL,
    PRIMARY KEY (Codigo)
)
GO

CREATE TABLE PAISES (
    Bandeira varchar(250),
    Nome varchar(30) NOT NULL,
    PRIMARY KEY (Nome)
)
GO

CREATE TABLE DEPARTAMENTOS (
    Codigo varchar(3) NOT NULL,
    Descricao varchar(20) NOT NULL,
    PRIMARY KEY (Codigo)
)
GO

CREATE TABLE FUNCIONARIOS (
    Codigo int IDENTITY(1,1) NOT NULL,
    Departamento varchar(3),
    Nome varchar(50),
    Apelido varchar(30),
    User_Pass varchar(128),
    Morada varchar(50),
    Localidade varchar(20),
    Cod_Postal varchar(8),
    Cidade varchar(20),
    Distrito varchar(20),
    Email varchar(50),
    Telefone varchar(20),
    Telemovel varchar(20),
    NIF varchar(12),
    Data_Criacao datetime,
    Criado_por varchar(50),
    IRS_IRC float,
    Activo bit DEFAULT (1),
    Nome_Banco varchar(30),
    NIB varchar(25),
    Morada_Banco varchar(50),
    Localidade_Banco varchar(20),
    Cod_Postal_Banco varchar(8),
    Distrito_Banco varchar(20),
    Vendedor bit DEFAULT (0),
    Comissao_1 float DEFAULT (0),
    Comissao_2 float DEFAULT (0),
    Metodo_Comissao_1 tinyint DEFAULT (0),
    Metodo_Comissao_2 tinyint DEFAULT (0),
    Metodo_Comissao_3 tinyint DEFAULT (0),
    Alt_Percent_comissao_1 bit DEFAULT (0),
    Alt_Percent_comissao_2 bit DEFAULT (0),
    Alt_Percent_comissao_3 bit DEFAULT (0),
    Calc_Base_Comissao_1 bit DEFAULT (0),
    Calc_Base_Comissao_2 bit DEFAULT (0),
    Grupo_Clientes tinyint,
    Sec_Code varchar(128),
    User_Level tinyint,
    NSS varchar(12),
    Foto varbinary(max),
    PRIMARY KEY (Codigo)
)
GO

CREATE TABLE COND_PAGAMENTO (
    Codigo varchar(3) NOT NULL,
    Descricao varchar(100) NOT NULL,
    Recibo bit,
    Pago bit,
    PPercent bit,
    PFixo bit,
    Percent1 tinyint,
    Percent2 tinyint,
    Percent3 tinyint,
    Percent4 tinyint,
    Percent5 tinyint,
    Percent6 tinyint,
    Percent7 tinyint,
    Percent8 tinyint,
    Percent9 tinyint,
    Percent10 tinyint,
    Percent11 tinyint,
    Percent12 tinyint,
    Prazo1 smallint,
    Prazo2 smallint,
    Prazo3 smallint,
    Prazo4 smallint,
    Prazo5 smallint,
    Prazo6 smallint,
    Prazo7 smallint,
    Prazo8 smallint,
    Prazo9 smallint,
    Prazo10 smallint,
    Prazo11 smallint,
    Prazo12 smallint,
    Importancia decimal(18, 2),
    Prazo smallint,
    PRIMARY KEY (Codigo)
)
GO

CREATE TABLE ON_USERS (
    Utilizador varchar(20)
)
GO

CREATE TABLE ARMAZENS (
    Cod_Armazem int IDENTITY(1,1) NOT NULL,
    Descricao varchar(50) NOT NULL,
    PRIMARY KEY (Descricao)
)
GO

CREATE TABLE CAVALETES (
    Cod_Cavalete int IDENTITY(1,1) NOT NULL,
    Descricao varchar(50) NOT NULL,
    Armazem varchar(50),
    Profundidade int,
    PRIMARY KEY (Descricao)
)
GO

CREATE TABLE CORES (
    Cod_Cor int IDENTITY(1,1) NOT NULL,
    Desc_Cor varchar(12) NOT NULL,
    PRIMARY KEY (Desc_Cor)
)
GO

CREATE TABLE UMEDIDA (
    Cod_UM int IDENTITY(1,1) NOT NULL,
    Descricao varchar(50),
    PRIMARY KEY (Cod_UM)
)
GO

CREATE TABLE PRODUTOS (
    Descricao varchar(50),
    Categoria varchar(50),
    Tipo_Prod_1 bit DEFAULT (0),
    Tipo_Prod_2 bit DEFAULT (0),
    Tipo_Prod_3 bit DEFAULT (0),
    Tipo_Prod_4 bit DEFAULT (0),
    Tipo_Prod_5 bit DEFAULT (0),
    Tipo_Prod_6 bit DEFAULT (0),
    Peso float DEFAULT (0),
    Cor varchar(12),
    Espessura float DEFAULT (0),
    Recorte_X1 float DEFAULT (0),
    Recorte_Y1 float DEFAULT (0),
    Recorte_X2 float DEFAULT (0),
    Recorte_Y2 float DEFAULT (0),
    Distancia_Min float DEFAULT (0),
    Molatura float DEFAULT (0),
    Transv_X float DEFAULT (0),
    Transv_Y float DEFAULT (0),
    Desperdicio_X float DEFAULT (0),
    Desperdicio_Y float DEFAULT (0),
    Rec_Aut_Form float DEFAULT (0),
    Ang_Rec_Aut int DEFAULT (0),
    Existencias int DEFAULT (0),
    Armazem varchar(50),
    Cavalete varchar(50),
    Med_X float DEFAULT (0),
    Med_Y float DEFAULT (0),
    Transv_XY varchar(2),
    Desperdicio bit DEFAULT (0),
    Notas varchar(250),
    UM_Compra int,
    UM_Venda int,
    IVA varchar(3),
    Fornecedor int,
    Ref_Forn varchar(20),
    Pelicula float DEFAULT (0),
    Espessura2 float DEFAULT (0),
    Camara float DEFAULT (0),
    Pelicula2 float DEFAULT (0),
    Espessura3 float DEFAULT (0),
    MdCalculo int,
    Modificado varchar(50),
    CBarras varchar(50),
    Existen_Dispon int DEFAULT (0),
    Cod_Auto bigint IDENTITY(1,1) NOT NULL,
    Codigo varchar(30),
    Valor decimal(18, 2) DEFAULT (0),
    Valor_VDuplo decimal(18, 2) DEFAULT (0),
    Existen_Encom int DEFAULT (0),
    Existen_Min int DEFAULT (0),
    TpPeca bit DEFAULT (0),
    Valor_VTriplo decimal(18, 2) DEFAULT (0),
    PRIMARY KEY (Cod_Auto)
)
GO

CREATE TABLE MODO_CALCULO (
    Cod_Modo int IDENTITY(1,1) NOT NULL,
    Descricao varchar(50),
    PRIMARY KEY (Cod_Modo)
)
GO

CREATE TABLE AGDIMENSIONAIS (
    Codigo int IDENTITY(1,1) NOT NULL,
    Descricao varchar(50),
    Categ_Prod varchar(50),
    Area int DEFAULT (0),
    VImport decimal(18, 2) DEFAULT (0),
    VMin int DEFAULT (0),
    TpArea bit DEFAULT (0),
    TpMtLnr bit DEFAULT (0),
    AgPercent bit DEFAULT (0),
    AgValor bit DEFAULT (0),
    AgMin bit DEFAULT (0),
    Metros int DEFAULT (0),
    TpCaixaAr bit DEFAULT (0),
    TpEspessuraSup bit DEFAULT (0),
    TpLadoSup bit DEFAULT (0),
    VCaixa int DEFAULT (0),
    VEspessura int DEFAULT (0),
    VLadoSup int DEFAULT (0),
    Valor_AG decimal(19, 2) DEFAULT (0),
    PRIMARY KEY (Codigo)
)
GO

CREATE TABLE AGFORMAS (
    Codigo int IDENTITY(1,1) NOT NULL,
    Desccricao varchar(50),
    VAgrav decimal(18, 2) DEFAULT (0),
    VMin decimal(18, 2) DEFAULT (0),
    PRIMARY KEY (Codigo)
)
GO

CREATE TABLE TRANSFORM_CB (
    CodigoCB varchar(50) NOT NULL,
    Descricao varchar(50),
    MdCalculo int,
    TipoTR varchar(50),
    Modificado varchar(50),
    PRIMARY KEY (CodigoCB)
)
GO

CREATE TABLE TRANSFORM_LN (
    Descricao varchar(50),
    Valor decimal(18, 2),
    CodigoCB varchar(50) NOT NULL,
    CodigoLN int IDENTITY(1,1) NOT NULL,
    CodProduto varchar(30),
    PRIMARY KEY (CodigoLN)
)
GO

CREATE TABLE TIPOS_TRANSFORM (
    Codigo varchar(50) NOT NULL,
    Categoria varchar(50),
    Descricao varchar(50),
    PRIMARY KEY (Codigo)
)
GO

CREATE TABLE CATEGORIAS (
    Cod_Categoria int IDENTITY(1,1) NOT NULL,
    Descricao varchar(50) NOT NULL,
    PRIMARY KEY (Descricao)
)
GO

CREATE TABLE ABRVDOCS (
    Chave int IDENTITY(1,1) NOT NULL,
    OrdProdMan varchar(50),
    OrdProdAuto varchar(50),
    Factura varchar(50),
    Recibo varchar(50),
    Orcamento varchar(50),
    GRemessa varchar(50),
    GTransport varchar(50),
    NtDebito varchar(50),
    NtCredito varchar(50),
    VDinh varchar(50),
    InsAno bit,
    OrdProdMan_C bigint,
    OrdProdAuto_C bigint,
    Factura_C bigint,
    Recibo_C bigint,
    Orcamento_C bigint,
    GRemessa_C bigint,
    GTransport_C bigint,
    NtDebito_C bigint,
    NtCredito_C bigint,
    VDinh_C bigint,
    OrdProdMan_CP smallint,
    OrdProdAuto_CP smallint,
    Factura_CP smallint,
    Recibo_CP smallint,
    Orcamento_CP smallint,
    Gremessa_CP smallint,
    GTransport_CP smallint,
    NtDebito_CP smallint,
    NtCredito_CP smallint,
    VDinh_CP smallint,
    Encomenda_For varchar(50),
    Encomenda_For_C bigint,
    Encomenda_For_CP smallint,
    Factura_For varchar(50),
    Factura_For_C bigint,
    Factura_For_CP smallint,
    Recibo_For varchar(50),
    Recibo_For_C bigint,
    Recibo_For_CP smallint,
    Obra varchar(50),
    Obra_C bigint,
    PRIMARY KEY (Chave)
)
GO

CREATE TABLE LOTES_CB (
    Cod_Lote int IDENTITY(1,1) NOT NULL,
    [Data] datetime,
    Optz bit DEFAULT (0),
    Cod_Produto varchar(30),
    Cortado bit DEFAULT (0),
    CodFornecedor int,
    PRIMARY KEY (Cod_Lote)
)
GO

CREATE TABLE LOTES_LN (
    Cod_Auto int IDENTITY(1,1) NOT NULL,
    Cod_Lote int,
    Cod_OP varchar(20),
    Cod_Linha varchar(50),
    Med_X decimal(10, 2),
    Med_Y decimal(10, 2),
    Quantidade int,
    CodForma varchar(50) DEFAULT ('0'),
    Quant_Seguranca int,
    PRIMARY KEY (Cod_Auto)
)
GO

CREATE TABLE ORDEM_PROD_MAN_CB (
    Codigo_Auto bigint IDENTITY(1,1) NOT NULL,
    Codigo varchar(20),
    Cod_Cliente int,
    Data_Pedido smalldatetime,
    Data_Entrega smalldatetime,
    Requisicao varchar(100),
    Area_Total decimal(10, 2) DEFAULT (0),
    N_Linhas int DEFAULT (0),
    Total_PC int DEFAULT (0),
    Modificado varchar(50),
    Observacoes varchar(160),
    Nome_Cliente varchar(100),
    CBarras varchar(50),
    Pronto bit DEFAULT (0),
    Executing bit DEFAULT (0),
    Peso_Total decimal(18, 2) DEFAULT (0),
    OPrinted bit DEFAULT (0),
    Export_GRM bit DEFAULT (0),
    CodGuiaRM varchar(20),
    DataEmissao smalldatetime,
    Total_VD varchar(10) DEFAULT ('0'),
    PRIMARY KEY (Codigo_Auto)
)
GO

CREATE TABLE ORDEM_PROD_MAN_LN (
    Codigo_Auto bigint IDENTITY(1,1) NOT NULL,
    Codigo bigint,
    Quantidade int DEFAULT (1),
    Largura int DEFAULT (0),
    Altura int DEFAULT (0),
    CBarras varchar(50),
    Pronto bit DEFAULT (0),
    Executing bit DEFAULT (0),
    Area decimal(18, 2) DEFAULT (0),
    Peso_Unit decimal(18, 2) DEFAULT (0),
    Peso_TL decimal(18, 2) DEFAULT (0),
    CodWork int,
    Notas varchar(160),
    TpProd varchar(3),
    Descricao varchar(100),
    ArestaMM int DEFAULT (0),
    Cod_Chapa varchar(50),
    Quant_Desc smallint DEFAULT (0),
    Area_Unit decimal(18, 2) DEFAULT (0),
    Stock_Descontado bit DEFAULT (0),
    Cod_Prod varchar(30),
    NArestasLarg int DEFAULT (0),
    NArestasAlt int DEFAULT (0),
    PRIMARY KEY (Codigo_Auto)
)
GO

CREATE TABLE ORDEM_WORK_MAN_CB (
    Codigo int IDENTITY(1,1) NOT NULL,
    CodOP varchar(20),
    PRIMARY KEY (Codigo)
)
GO

CREATE TABLE ORDEM_WORK_MAN_LN (
    CodAuto int IDENTITY(1,1) NOT NULL,
    CodigoCB int,
    Codwork varchar(50),
    Quantidade int,
    CodLinhaOP bigint,
    Valor decimal(18, 3) DEFAULT (0),
    PRIMARY KEY (CodAuto)
)
GO

CREATE TABLE DELETEPASS (
    ID int NOT NULL,
    DELPASS varchar(128),
    PRIMARY KEY (ID)
)
GO

CREATE TABLE CAPACIDADES_PROD (
    ID int IDENTITY(1,1) NOT NULL,
    C_Vidro_Simp int,
    C_Vidro_Dup int,
    C_Tempera int,
    Usar_m2 bit,
    Usar_Un bit,
    C_Vidro_Simp_Un int,
    C_Vidro_Dup_Un int,
    PRIMARY KEY (ID)
)
GO

CREATE TABLE RECIBOS_CB (
    Codigo_Auto bigint IDENTITY(1,1) NOT NULL,
    Codigo varchar(20),
    Nome_Cliente varchar(100),
    Data_Pago datetime,
    Pago bit DEFAULT (0),
    Pendente bit DEFAULT (1),
    Valor_Total decimal(18, 2) DEFAULT (0),
    Valor_Divida decimal(18, 2) DEFAULT (0),
    RPrinted bit DEFAULT (0),
    Descricao varchar(150),
    NRec int,
    Data_Emissao datetime,
    Valor_Extenso varchar(160),
    CodFactura varchar(20),
    Cod_Cliente varchar(10),
    PRIMARY KEY (Codigo_Auto)
)
GO

CREATE TABLE RECIBOS_LN (
    Codigo_Auto bigint IDENTITY(1,1) NOT NULL,
    Codigo bigint,
    Data_Pago smalldatetime,
    Valor decimal(18, 3),
    CodRecPago varchar(20),
    Valor_Extenso varchar(160),
    PRIMARY KEY (Codigo_Auto)
)
GO

CREATE TABLE RECIBOS_FOR_LN (
    Codigo_Auto bigint IDENTITY(1,1) NOT NULL,
    Codigo bigint,
    CodRecPago varchar(20),
    Data_Pago smalldatetime,
    Valor decimal(18, 3),
    Valor_Extenso varchar(160),
    PRIMARY KEY (Codigo_Auto)
)
GO

CREATE TABLE RECIBOS_FOR_CB (
    Codigo_Auto bigint IDENTITY(1,1) NOT NULL,
    Codigo varchar(20),
    Nome_Fornecedor varchar(100),
    Data_Pago datetime,
    Data_Emissao datetime,
    Pago bit DEFAULT (0),
    Pendente bit DEFAULT (1),
    Valor_Total decimal(18, 2) DEFAULT (0),
    Valor_Divida decimal(18, 2) DEFAULT (0),
    RPrinted bit DEFAULT (0),
    Descricao varchar(150),
    NRec int,
    Valor_Extenso varchar(160),
    Cod_Fornecedor varchar(10),
    CodFactura varchar(10),
    PRIMARY KEY (Codigo_Auto)
)
GO

CREATE TABLE OBRAS (
    Codigo_Auto bigint IDENTITY(1,1) NOT NULL,
    Codigo varchar(20),
    Titulo varchar(50),
    Descricao varchar(250),
    Responsavel varchar(100),
    Data_Inicio smalldatetime,
    Data_Conclusao smalldatetime,
    Fechada bit DEFAULT (0),
    CodManual varchar(20),
    PRIMARY KEY (Codigo_Auto)
)
GO

CREATE TABLE DOCUMENTO_CB (
    Codigo_Auto bigint IDENTITY(1,1) NOT NULL,
    Codigo varchar(20),
    Cod_Cliente varchar(10),
    Data_Pedido datetime,
    Data_Entrega datetime,
    Requisicao varchar(100),
    Area_Total decimal(18, 2),
    N_Linhas int,
    Total_PC int,
    Modificado varchar(50),
    Observacoes varchar(500),
    Nome_Cliente varchar(100),
    CBarras varchar(100),
    Peso_Total decimal(18, 2),
    OPrinted bit,
    Valor_Base decimal(18, 2),
    Descontos decimal(18, 2),
    CstTransp decimal(18, 2),
    ValorTotal decimal(18, 2),
    ValorIva decimal(18, 2),
    AgrvEnergetico decimal(18, 2),
    GrandTotal decimal(18, 2),
    Desconto_PP bit,
    PercentDescontoPP decimal(18, 2),
    ValorDescPP decimal(18, 2),
    PercentDescontoGlobal decimal(18, 2),
    DescontosGlobais bit,
    DataEmissao datetime,
    CodRecibo varchar(20),
    Export_GRM bit,
    CodGRM varchar(100),
    Export_FT bit,
    CodFT varchar(100),
    Export_GT bit,
    CodGT varchar(100),
    Export_GTO bit,
    CodGTO varchar(100),
    Export_OP bit,
    CodOP varchar(100),
    Export_OPNC bit,
    CodOPNC varchar(100),
    Export_OPM bit,
    CodOPM varchar(100),
    Total_VD int,
    Cod_Obra varchar(20),
    Viatura varchar(12),
    Local_Carga varchar(50),
    Local_Descarga varchar(50),
    Data_Carga datetime,
    Hora_Carga varchar(5),
    Nome varchar(100),
    Morada varchar(160),
    Localidade varchar(100),
    Cod_Postal varchar(8),
    Cidade varchar(100),
    Pais varchar(50),
    Mesmo_Destino bit,
    Tipo_Doc int,
    Criado varchar(50),
    CodOrc varchar(100),
    Export_ORC bit,
    CodOPMT varchar(100),
    Export_OPMT bit,
    CodNTD varchar(100),
    Export_NTD bit,
    CodNTC varchar(100),
    Export_NTC bit,
    CodVND varchar(100),
    Export_VND bit,
    Pronto bit,
    Executing bit,
    Optimizado bit,
    AreaOptz decimal(18, 2),
    CodDEV varchar(100),
    Export_DEV bit,
    CodEMP varchar(100),
    Export_EMP bit,
    CodENC varchar(100),
    Export_ENC bit,
    Liquidado bit,
    CodDocFor varchar(50),
    DataDocFor datetime,
    Vendedor int,
    ExportCont bit,
    Emitir bit,
    Area_Total_Optz decimal(18, 2),
    Peso_Total_Optz decimal(18, 2),
    Cod_NC varchar(100),
    Export_NC bit,
    Total_ML decimal(18, 2),
    Data_Conclusao datetime,
    Export_FT_FC bit,
    CodFT_FC varchar(100),
    Export_GRM_FC bit,
    CodGRM_FC varchar(100),
    Export_GT_FC bit,
    CodGT_FC varchar(100),
    Export_GTO_FC bit,
    CodGTO_FC varchar(100),
    Export_VND_FC bit,
    CodVND_FC varchar(100),
    InvoiceStatus varchar(1),
    Hash varchar(200),
    HashControl varchar(50),
    Contencioso bit,
    VPendente decimal(18, 2),
    DataVencimento datetime,
    Export_XML bit,
    intNumero bigint,
    Data_Inicio datetime,
    PRIMARY KEY (Codigo_Auto)
)
GO

CREATE TABLE DOCUMENTO_LN (
    Codigo_Auto bigint IDENTITY(1,1) NOT NULL,
    Codigo bigint,
    Cod_Prod varchar(30),
    Quantidade decimal(10, 3),
    Largura int DEFAULT (0),
    Altura int DEFAULT (0),
    CBarras varchar(50),
    Area decimal(18, 3) DEFAULT (0),
    Peso_Unit decimal(18, 3) DEFAULT (0),
    Peso_TL decimal(18, 3) DEFAULT (0),
    CodWork int,
    Notas varchar(160),
    TpProd varchar(3),
    CaixaDp varchar(30),
    Cod_Prod_Dp varchar(30),
    CaixaTrp varchar(30),
    Cod_Prod_Trp varchar(30),
    ArestaMM int DEFAULT (0),
    Area_Unit decimal(18, 3) DEFAULT (0),
    Preco_M2 decimal(18, 3) DEFAULT (0),
    Preco_Unit decimal(18, 3) DEFAULT (0),
    Descontos decimal(18, 3) DEFAULT (0),
    Preco_Total decimal(18, 3) DEFAULT (0),
    Desconto_1 decimal(18, 2) DEFAULT (0),
    Desconto_2 decimal(18, 2) DEFAULT (0),
    Desconto_3 decimal(18, 2) DEFAULT (0),
    NArestasLarg int DEFAULT (0),
    NArestasAlt int DEFAULT (0),
    Instalacao varchar(1) DEFAULT ('A'),
    NPerfilAlt int DEFAULT (0),
    NPerfilLarg int DEFAULT (0),
    Pronto bit DEFAULT (0),
    Executing bit DEFAULT (0),
    Forma varchar(50) DEFAULT ('0'),
    Optimizado bit DEFAULT (0),
    Linha int DEFAULT (0),
    Optimizado2 bit DEFAULT (0),
    Optimizado3 bit DEFAULT (0),
    AreaOptz decimal(18, 3) DEFAULT (0),
    Export_GRM bit DEFAULT (0),
    Export_GT bit DEFAULT (0),
    Export_GTO bit DEFAULT (0),
    Export_OP bit DEFAULT (0),
    Export_OPNC bit DEFAULT (0),
    Export_OPM bit DEFAULT (0),
    Export_FT bit DEFAULT (0),
    Export_ORC bit DEFAULT (0),
    Export_OPMT bit DEFAULT (0),
    Export_NTD bit DEFAULT (0),
    Export_NTC bit DEFAULT (0),
    Export_VND bit DEFAULT (0),
    CodGRM varchar(20),
    CodGT varchar(20),
    CodGTO varchar(20),
    CodOP varchar(20),
    CodOPNC varchar(20),
    CodOPM varchar(20),
    CodFT varchar(20),
    CodORC varchar(20),
    CodOPMT varchar(20),
    CodNTD varchar(20),
    CodNTC varchar(20),
    CodVND varchar(20),
    Prioritario bit DEFAULT (0),
    Export_DEV bit DEFAULT (0),
    Export_ENC bit DEFAULT (0),
    Export_EMP bit DEFAULT (0),
    CodDEV varchar(20),
    CodENC varchar(20),
    CodEMP varchar(20),
    QuantProduzir int DEFAULT (0),
    ArestaMM_2 int DEFAULT (0),
    ArestaMM_3 int DEFAULT (0),
    QuantProduzido int DEFAULT (0),
    UMedida varchar(50),
    Valor1 decimal(18, 3) DEFAULT (0),
    Valor2 decimal(18, 3) DEFAULT (0),
    Valor3 decimal(18, 3) DEFAULT (0),
    PrecoBase decimal(18, 3) DEFAULT (0),
    ValorCXDP decimal(18, 3) DEFAULT (0),
    ValorCXTP decimal(18, 3) DEFAULT (0),
    PrecoManual bit DEFAULT (0),
    Descricao varchar(250),
    Taxa_Iva decimal(18, 2),
    Valor_Iva decimal(18, 3) DEFAULT (0),
    PRIMARY KEY (Codigo_Auto)
)
GO

CREATE TABLE DOCUMENTO_WORK_CB (
    Codigo int IDENTITY(1,1) NOT NULL,
    CodDocumento varchar(20),
    PRIMARY KEY (Codigo)
)
GO

CREATE TABLE DOCUMENTO_WORK_LN (
    CodAuto int IDENTITY(1,1) NOT NULL,
    CodigoCB int,
    Codwork varchar(50),
    Quantidade decimal(18, 2),
    Valor decimal(18, 3),
    CodLinhaDocumento bigint,
    Pronto bit DEFAULT (0),
    Executing bit DEFAULT (0),
    CodBarras varchar(20),
    PRIMARY KEY (CodAuto)
)
GO

CREATE TABLE DOCUMENTO_B (
    Codigo_Auto bigint IDENTITY(1,1) NOT NULL,
    Codigo bigint,
    Descricao varchar(250),
    Quantidade int,
    Largura int DEFAULT (0),
    Altura int DEFAULT (0),
    Instalacao varchar(1) DEFAULT ('A'),
    PRIMARY KEY (Codigo_Auto)
)
GO

CREATE TABLE TIPOS_DOCUMENTOS (
    Codigo_Auto int IDENTITY(1,1) NOT NULL,
    Codigo int,
    Abreviatura varchar(4),
    Contador bigint,
    NCopias tinyint,
    Descricao varchar(50),
    PRIMARY KEY (Codigo_Auto)
)
GO

CREATE TABLE PERFIL_VD_DOCUMENTO (
    Codigo_Auto bigint IDENTITY(1,1) NOT NULL,
    Codigo bigint,
    Quant_A int,
    Med_A decimal(18, 2),
    Quant_B int,
    Med_B decimal(18, 2),
    Quant_C int,
    Med_C decimal(18, 2),
    Quant_D int,
    Med_D decimal(18, 2),
    Cod_Perfil varchar(30),
    PRIMARY KEY (Codigo_Auto)
)
GO

CREATE TABLE DOCUMENTO_WORK_LN_2 (
    CodAuto int IDENTITY(1,1) NOT NULL,
    CodigoCB int,
    Codwork varchar(50),
    Quantidade decimal(18, 2),
    Valor decimal(18, 3),
    CodLinhaDocumento bigint,
    Pronto bit DEFAULT (0),
    Executing bit DEFAULT (0),
    CodBarras varchar(20),
    PRIMARY KEY (CodAuto)
)
GO

CREATE TABLE DOCUMENTO_WORK_LN_3 (
    CodAuto int IDENTITY(1,1) NOT NULL,
    CodigoCB int,
    Codwork varchar(50),
    Quantidade decimal(18, 2),
    Valor decimal(18, 2),
    CodLinhaDocumento bigint,
    Pronto bit DEFAULT (0),
    Executing bit DEFAULT (0),
    CodBarras varchar(20),
    PRIMARY KEY (CodAuto)
)
GO

CREATE TABLE TABELA_MOLDES_CB (
    Codigo_Auto bigint IDENTITY(1,1) NOT NULL,
    Descricao varchar(160),
    CodForma bigint DEFAULT (0),
    MrgTop int DEFAULT (0),
    MrgBot int DEFAULT (0),
    MrgEsq int DEFAULT (0),
    MrgDir int DEFAULT (0),
    Diametro int DEFAULT (0),
    Raio int DEFAULT (0),
    Altura int DEFAULT (0),
    AltEsq int DEFAULT (0),
    AltDir int DEFAULT (0),
    [Base] int DEFAULT (0),
    AnguloEnt int DEFAULT (0),
    AnguloSai int DEFAULT (0),
    PRIMARY KEY (Codigo_Auto)
)
GO

CREATE TABLE TABELA_MOLDES_LN (
    Codigo_Auto bigint IDENTITY(1,1) NOT NULL,
    N1 int DEFAULT (0),
    N2 int DEFAULT (0),
    N3 int DEFAULT (0),
    N4 int DEFAULT (0),
    N5 int DEFAULT (0),
    Codigo bigint,
    PRIMARY KEY (Codigo_Auto)
)
GO

CREATE TABLE SMSS (
    Codigo_Auto bigint IDENTITY(1,1) NOT NULL,
    SmsFrom varchar(30),
    SmsTo varchar(30),
    [Data] smalldatetime,
    Data_Mostra smalldatetime,
    Assunto varchar(100),
    SmsMgs varchar(500),
    Visto bit,
    PRIMARY KEY (Codigo_Auto)
)
GO

CREATE TABLE FABRICANTES_MAQUINAS (
    Codigo_Auto bigint IDENTITY(1,1) NOT NULL,
    Descricao varchar(50),
    PRIMARY KEY (Codigo_Auto)
)
GO

CREATE TABLE MAQUINAS (
    Codigo_Auto bigint IDENTITY(1,1) NOT NULL,
    Codigo_Fabricante bigint,
    Modelo varchar(50),
    Comunicacao varchar(50),
    Max_Chapa_X int,
    Max_Chapa_Y int,
    N_Niveis int,
    Posicao_Chapa varchar(50),
    PRIMARY KEY (Codigo_Auto)
)
GO

CREATE TABLE LINHA_MAQUINAS (
    Codigo_Auto bigint IDENTITY(1,1) NOT NULL,
    Descricao varchar(50),
    Fabricante bigint,
    Maquina bigint,
    Pasta_OPT varchar(300),
    Predefinicao bit,
    PRIMARY KEY (Codigo_Auto)
)
GO

CREATE TABLE Optimizacoes (
    ID_Lote nvarchar(50) NOT NULL,
    Rendimento_Global decimal(18, 3),
    N_Chapas decimal(18, 0),
    N_Total_Vidros decimal(18, 0),
    PRIMARY KEY (ID_Lote)
)
GO

CREATE TABLE SheetInfo (
    ID_Sheet_Info int IDENTITY(1,1) NOT NULL,
    ID_Lote nvarchar(50) NOT NULL,
    [Num] int NOT NULL,
    lngSheetIndex decimal(18, 0),
    [length] int,
    [width] int,
    dblCoveredSurface decimal(18, 3),
    intNoCuttings int,
    intNoPieces int,
    intNoWastes int,
    cnc nvarchar(500),
    EsbX int,
    EsbY int,
    PRIMARY KEY (ID_Sheet_Info)
)
GO

CREATE TABLE CLIENTES (
    Nome_Cliente varchar(100) NOT NULL,
    Cod_Postal varchar(8),
    Cidade varchar(50),
    Distrito varchar(50),
    Email varchar(100),
    Telefone_1 varchar(25),
    Telefone_2 varchar(25),
    Telemovel varchar(25),
    Fax varchar(25),
    Cod_Postal_2 varchar(8),
    Cidade_2 varchar(50),
    Distrito_2 varchar(50),
    Contacto varchar(100),
    Data_Criacao datetime,
    Criado_por varchar(50),
    Pais varchar(30),
    Moeda varchar(3),
    Observacoes varchar(250),
    Activo bit DEFAULT (1),
    Nome_Banco varchar(30),
    NIB varchar(25),
    Morada_Banco varchar(100),
    Localidade_Banco varchar(50),
    Cod_Postal_Banco varchar(8),
    Distrito_Banco varchar(50),
    Grupo_Clientes tinyint,
    Pagamento varchar(3),
    Tipo_Rappel varchar(2),
    Limite_Credito decimal(18, 2) DEFAULT (0),
    Preco_Grossista bit DEFAULT (0),
    Dias_Pagamento smallint,
    Desconto_PP decimal(18, 2) DEFAULT (0),
    Tipo_Cliente tinyint,
    Tipo_IVA varchar(3),
    Serie_Facturas varchar(1),
    NCopias tinyint DEFAULT (1),
    Codigo_Manual varchar(10),
    IBAN varchar(50),
    SWIFT varchar(50),
    Nacional bit DEFAULT (1),
    Estrangeiro bit DEFAULT (0),
    Desconto_1 decimal(18, 2) DEFAULT (0),
    Desconto_2 decimal(18, 2) DEFAULT (0),
    Desconto_3 decimal(18, 2) DEFAULT (0),
    ClientePP bit DEFAULT (0),
    www varchar(100),
    Zona_Cliente int,
    Nome_Firma varchar(50),
    Morada varchar(100),
    Localidade varchar(50),
    Morada_2 varchar(100),
    Localidade_2 varchar(50),
    NIF varchar(20),
    Codigo varchar(10) NOT NULL,
    PRIMARY KEY (Codigo)
)
GO

CREATE VIEW View_Maquinas AS
SELECT LINHA_MAQUINAS.Predefinicao, LINHA_MAQUINAS.Pasta_OPT, MAQUINAS.Comunicacao, MAQUINAS.Max_Chapa_X,
       MAQUINAS.Max_Chapa_Y, MAQUINAS.N_Niveis, MAQUINAS.Posicao_Chapa, LINHA_MAQUINAS.Descricao,
       FABRICANTES_MAQUINAS.Descricao AS DFabricante, MAQUINAS.Modelo
FROM LINHA_MAQUINAS
     INNER JOIN MAQUINAS ON LINHA_MAQUINAS.Maquina = MAQUINAS.Codigo_Auto
     INNER JOIN FABRICANTES_MAQUINAS ON MAQUINAS.Codigo_Fabricante = FABRICANTES_MAQUINAS.Codigo_Auto
GO
