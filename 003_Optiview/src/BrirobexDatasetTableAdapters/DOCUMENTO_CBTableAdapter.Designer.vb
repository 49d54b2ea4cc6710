Namespace BrirobexDatasetTableAdapters
    
    Partial Public Class DOCUMENTO_CBTableAdapter
        Inherits Global.System.ComponentModel.Component
        
        Private _connection As Global.System.Data.SqlClient.SqlConnection
        
        Private _commandCollection() As Global.System.Data.SqlClient.SqlCommand
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Private Sub InitConnection()
            Me._connection = New Global.System.Data.SqlClient.SqlConnection()
            Me._connection.ConnectionString = Global.Optiview.My.MySettings.Default.BrirobexConnectionString
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Private Sub InitCommandCollection()
            Me._commandCollection = New Global.System.Data.SqlClient.SqlCommand(8) {}
            Me._commandCollection(0) = New Global.System.Data.SqlClient.SqlCommand()
            Me._commandCollection(0).Connection = Me.Connection
            Me._commandCollection(0).CommandText = "SELECT* FROM DOCUMENTO_CB ORDER BY DATAEMISSAO DESC"
            Me._commandCollection(0).CommandType = Global.System.Data.CommandType.Text
            Me._commandCollection(1) = New Global.System.Data.SqlClient.SqlCommand()
            Me._commandCollection(1).Connection = Me.Connection
            Me._commandCollection(1).CommandText = "SELECT        COUNT(Codigo) AS Conta"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"FROM            dbo.DOCUMEN"& _ 
                "TO_CB"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"WHERE        (OPrinted = 1) AND (Codigo "& _ 
                "LIKE @Codigo)"
            Me._commandCollection(1).CommandType = Global.System.Data.CommandType.Text
            Me._commandCollection(1).Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Codigo", Global.System.Data.SqlDbType.VarChar, 20, Global.System.Data.ParameterDirection.Input, 0, 0, "Codigo", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._commandCollection(2) = New Global.System.Data.SqlClient.SqlCommand()
            Me._commandCollection(2).Connection = Me.Connection
            Me._commandCollection(2).CommandText = "SELECT        *"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"FROM            DOCUMENTO_CB"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"WHERE        ("& _ 
                "Pronto = 0) AND (Tipo_Doc IN (@TipoDoc)) "&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"ORDER BY DataEm"& _ 
                "issao DESC"
            Me._commandCollection(2).CommandType = Global.System.Data.CommandType.Text
            Me._commandCollection(2).Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@TipoDoc", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._commandCollection(3) = New Global.System.Data.SqlClient.SqlCommand()
            Me._commandCollection(3).Connection = Me.Connection
            Me._commandCollection(3).CommandText = "SELECT AgrvEnergetico, AreaOptz, Area_Total, Area_Total_Optz, CBarras, Cidade, Cod"& _ 
                "DEV, CodDocFor, CodEMP, CodENC, CodFT, CodFT_FC, CodGRM, CodGRM_FC, CodGT, CodGT"& _ 
                "O, CodGTO_FC, CodGT_FC, CodNTC, CodNTD, CodOP, CodOPM, CodOPMT, CodOPNC, CodOrc,"& _ 
                " CodRecibo, CodVND, CodVND_FC, Cod_Cliente, Cod_NC, Cod_Obra, Cod_Postal, Codigo"& _ 
                ", Codigo_Auto, Contencioso, Criado, CstTransp, DataDocFor, DataEmissao, DataVenc"& _ 
                "imento, Data_Carga, Data_Conclusao, Data_Entrega, Data_Pedido, Desconto_PP, Desc"& _ 
                "ontos, DescontosGlobais, Emitir, Executing, ExportCont, Export_DEV, Export_EMP, "& _ 
                "Export_ENC, Export_FT, Export_FT_FC, Export_GRM, Export_GRM_FC, Export_GT, Expor"& _ 
                "t_GTO, Export_GTO_FC, Export_GT_FC, Export_NC, Export_NTC, Export_NTD, Export_OP"& _ 
                ", Export_OPM, Export_OPMT, Export_OPNC, Export_ORC, Export_VND, Export_VND_FC, E"& _ 
                "xport_XML, GrandTotal, Hash, HashControl, Hora_Carga, InvoiceStatus, Liquidado, "& _ 
                "Local_Carga, Local_Descarga, Localidade, Mesmo_Destino, Modificado, Morada, N_Li"& _ 
                "nhas, Nome, Nome_Cliente, OPrinted, Observacoes, Optimizado, Pais, PercentDescont"& _ 
                "oGlobal, PercentDescontoPP, Peso_Total, Peso_Total_Optz, Pronto, Requisicao, Tip"& _ 
                "o_Doc, Total_ML, Total_PC, Total_VD, VPendente, ValorDescPP, ValorIva, ValorTota"& _ 
                "l, Valor_Base, Vendedor, Viatura, intNumero FROM DOCUMENTO_CB WHERE (Tipo_Doc ="& _ 
                " @TipoDoc) ORDER BY CONVERT (INT, REPLACE(SUBSTRING(Codigo, 4, LEN(Codigo)), '-',"& _ 
                " ''))"
            Me._commandCollection(3).CommandType = Global.System.Data.CommandType.Text
            Me._commandCollection(3).Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@TipoDoc", Global.System.Data.SqlDbType.Int, 4, Global.System.Data.ParameterDirection.Input, 0, 0, "Tipo_Doc", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._commandCollection(4) = New Global.System.Data.SqlClient.SqlCommand()
            Me._commandCollection(4).Connection = Me.Connection
            Me._commandCollection(4).CommandText = "SELECT AgrvEnergetico, AreaOptz, Area_Total, Area_Total_Optz, CBarras, Cidade, Cod"& _ 
                "DEV, CodDocFor, CodEMP, CodENC, CodFT, CodFT_FC, CodGRM, CodGRM_FC, CodGT, CodGT"& _ 
                "O, CodGTO_FC, CodGT_FC, CodNTC, CodNTD, CodOP, CodOPM, CodOPMT, CodOPNC, CodOrc,"& _ 
                " CodRecibo, CodVND, CodVND_FC, Cod_Cliente, Cod_NC, Cod_Obra, Cod_Postal, Codigo"& _ 
                ", Codigo_Auto, Contencioso, Criado, CstTransp, DataDocFor, DataEmissao, DataVenc"& _ 
                "imento, Data_Carga, Data_Conclusao, Data_Entrega, Data_Pedido, Desconto_PP, Desc"& _ 
                "ontos, DescontosGlobais, Emitir, Executing, ExportCont, Export_DEV, Export_EMP, "& _ 
                "Export_ENC, Export_FT, Export_FT_FC, Export_GRM, Export_GRM_FC, Export_GT, Expor"& _ 
                "t_GTO, Export_GTO_FC, Export_GT_FC, Export_NC, Export_NTC, Export_NTD, Export_OP"& _ 
                ", Export_OPM, Export_OPMT, Export_OPNC, Export_ORC, Export_VND, Export_VND_FC, E"& _ 
                "xport_XML, GrandTotal, Hash, HashControl, Hora_Carga, InvoiceStatus, Liquidado, "& _ 
                "Local_Carga, Local_Descarga, Localidade, Mesmo_Destino, Modificado, Morada, N_Li"& _ 
                "nhas, Nome, Nome_Cliente, OPrinted, Observacoes, Optimizado, Pais, PercentDescont"& _ 
                "oGlobal, PercentDescontoPP, Peso_Total, Peso_Total_Optz, Pronto, Requisicao, Tip"& _ 
                "o_Doc, Total_ML, Total_PC, Total_VD, VPendente, ValorDescPP, ValorIva, ValorTota"& _ 
                "l, Valor_Base, Vendedor, Viatura, intNumero FROM DOCUMENTO_CB WHERE (Cod_Cliente"& _ 
                " LIKE @CodCliente) AND (Tipo_Doc = @TipoDoc) ORDER BY CONVERT (INT, REPLACE(SUBS"& _ 
                "TRING(Codigo, 4, LEN(Codigo)), '-', ''))"
            Me._commandCollection(4).CommandType = Global.System.Data.CommandType.Text
            Me._commandCollection(4).Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@CodCliente", Global.System.Data.SqlDbType.VarChar, 10, Global.System.Data.ParameterDirection.Input, 0, 0, "Cod_Cliente", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._commandCollection(4).Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@TipoDoc", Global.System.Data.SqlDbType.Int, 4, Global.System.Data.ParameterDirection.Input, 0, 0, "Tipo_Doc", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._commandCollection(5) = New Global.System.Data.SqlClient.SqlCommand()
            Me._commandCollection(5).Connection = Me.Connection
            Me._commandCollection(5).CommandText = "SELECT AgrvEnergetico, AreaOptz, Area_Total, Area_Total_Optz, CBarras, Cidade, Cod"& _ 
                "DEV, CodDocFor, CodEMP, CodENC, CodFT, CodFT_FC, CodGRM, CodGRM_FC, CodGT, CodGT"& _ 
                "O, CodGTO_FC, CodGT_FC, CodNTC, CodNTD, CodOP, CodOPM, CodOPMT, CodOPNC, CodOrc,"& _ 
                " CodRecibo, CodVND, CodVND_FC, Cod_Cliente, Cod_NC, Cod_Obra, Cod_Postal, Codigo"& _ 
                ", Codigo_Auto, Contencioso, Criado, CstTransp, DataDocFor, DataEmissao, DataVenc"& _ 
                "imento, Data_Carga, Data_Conclusao, Data_Entrega, Data_Pedido, Desconto_PP, Desc"& _ 
                "ontos, DescontosGlobais, Emitir, Executing, ExportCont, Export_DEV, Export_EMP, "& _ 
                "Export_ENC, Export_FT, Export_FT_FC, Export_GRM, Export_GRM_FC, Export_GT, Expor"& _ 
                "t_GTO, Export_GTO_FC, Export_GT_FC, Export_NC, Export_NTC, Export_NTD, Export_OP"& _ 
                ", Export_OPM, Export_OPMT, Export_OPNC, Export_ORC, Export_VND, Export_VND_FC, E"& _ 
                "xport_XML, GrandTotal, Hash, HashControl, Hora_Carga, InvoiceStatus, Liquidado, "& _ 
                "Local_Carga, Local_Descarga, Localidade, Mesmo_Destino, Modificado, Morada, N_Li"& _ 
                "nhas, Nome, Nome_Cliente, OPrinted, Observacoes, Optimizado, Pais, PercentDescont"& _ 
                "oGlobal, PercentDescontoPP, Peso_Total, Peso_Total_Optz, Pronto, Requisicao, Tip"& _ 
                "o_Doc, Total_ML, Total_PC, Total_VD, VPendente, ValorDescPP, ValorIva, ValorTota"& _ 
                "l, Valor_Base, Vendedor, Viatura, intNumero FROM DOCUMENTO_CB WHERE (Codigo LIKE"& _ 
                " @CodDocumento) AND (Tipo_Doc = @TipoDoc) ORDER BY CONVERT (INT, REPLACE(SUBSTRI"& _ 
                "NG(Codigo, 4, LEN(Codigo)), '-', ''))"
            Me._commandCollection(5).CommandType = Global.System.Data.CommandType.Text
            Me._commandCollection(5).Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@CodDocumento", Global.System.Data.SqlDbType.VarChar, 20, Global.System.Data.ParameterDirection.Input, 0, 0, "Codigo", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._commandCollection(5).Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@TipoDoc", Global.System.Data.SqlDbType.Int, 4, Global.System.Data.ParameterDirection.Input, 0, 0, "Tipo_Doc", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._commandCollection(6) = New Global.System.Data.SqlClient.SqlCommand()
            Me._commandCollection(6).Connection = Me.Connection
            Me._commandCollection(6).CommandText = "SELECT AgrvEnergetico, AreaOptz, Area_Total, Area_Total_Optz, CBarras, Cidade, Cod"& _ 
                "DEV, CodDocFor, CodEMP, CodENC, CodFT, CodFT_FC, CodGRM, CodGRM_FC, CodGT, CodGT"& _ 
                "O, CodGTO_FC, CodGT_FC, CodNTC, CodNTD, CodOP, CodOPM, CodOPMT, CodOPNC, CodOrc,"& _ 
                " CodRecibo, CodVND, CodVND_FC, Cod_Cliente, Cod_NC, Cod_Obra, Cod_Postal, Codigo"& _ 
                ", Codigo_Auto, Contencioso, Criado, CstTransp, DataDocFor, DataEmissao, DataVenc"& _ 
                "imento, Data_Carga, Data_Conclusao, Data_Entrega, Data_Pedido, Desconto_PP, Desc"& _ 
                "ontos, DescontosGlobais, Emitir, Executing, ExportCont, Export_DEV, Export_EMP, "& _ 
                "Export_ENC, Export_FT, Export_FT_FC, Export_GRM, Export_GRM_FC, Export_GT, Expor"& _ 
                "t_GTO, Export_GTO_FC, Export_GT_FC, Export_NC, Export_NTC, Export_NTD, Export_OP"& _ 
                ", Export_OPM, Export_OPMT, Export_OPNC, Export_ORC, Export_VND, Export_VND_FC, E"& _ 
                "xport_XML, GrandTotal, Hash, HashControl, Hora_Carga, InvoiceStatus, Liquidado, "& _ 
                "Local_Carga, Local_Descarga, Localidade, Mesmo_Destino, Modificado, Morada, N_Li"& _ 
                "nhas, Nome, Nome_Cliente, OPrinted, Observacoes, Optimizado, Pais, PercentDescont"& _ 
                "oGlobal, PercentDescontoPP, Peso_Total, Peso_Total_Optz, Pronto, Requisicao, Tip"& _ 
                "o_Doc, Total_ML, Total_PC, Total_VD, VPendente, ValorDescPP, ValorIva, ValorTota"& _ 
                "l, Valor_Base, Vendedor, Viatura, intNumero FROM DOCUMENTO_CB WHERE (DataEmissao"& _ 
                " LIKE @DataEmissao) AND (Tipo_Doc = @TipoDoc) ORDER BY CONVERT (INT, REPLACE(SUB"& _ 
                "STRING(Codigo, 4, LEN(Codigo)), '-', ''))"
            Me._commandCollection(6).CommandType = Global.System.Data.CommandType.Text
            Me._commandCollection(6).Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@DataEmissao", Global.System.Data.SqlDbType.SmallDateTime, 4, Global.System.Data.ParameterDirection.Input, 0, 0, "DataEmissao", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._commandCollection(6).Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@TipoDoc", Global.System.Data.SqlDbType.Int, 4, Global.System.Data.ParameterDirection.Input, 0, 0, "Tipo_Doc", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._commandCollection(7) = New Global.System.Data.SqlClient.SqlCommand()
            Me._commandCollection(7).Connection = Me.Connection
            Me._commandCollection(7).CommandText = "SELECT AgrvEnergetico, AreaOptz, Area_Total, Area_Total_Optz, CBarras, Cidade, Cod"& _ 
                "DEV, CodDocFor, CodEMP, CodENC, CodFT, CodFT_FC, CodGRM, CodGRM_FC, CodGT, CodGT"& _ 
                "O, CodGTO_FC, CodGT_FC, CodNTC, CodNTD, CodOP, CodOPM, CodOPMT, CodOPNC, CodOrc,"& _ 
                " CodRecibo, CodVND, CodVND_FC, Cod_Cliente, Cod_NC, Cod_Obra, Cod_Postal, Codigo"& _ 
                ", Codigo_Auto, Contencioso, Criado, CstTransp, DataDocFor, DataEmissao, DataVenc"& _ 
                "imento, Data_Carga, Data_Conclusao, Data_Entrega, Data_Pedido, Desconto_PP, Desc"& _ 
                "ontos, DescontosGlobais, Emitir, Executing, ExportCont, Export_DEV, Export_EMP, "& _ 
                "Export_ENC, Export_FT, Export_FT_FC, Export_GRM, Export_GRM_FC, Export_GT, Expor"& _ 
                "t_GTO, Export_GTO_FC, Export_GT_FC, Export_NC, Export_NTC, Export_NTD, Export_OP"& _ 
                ", Export_OPM, Export_OPMT, Export_OPNC, Export_ORC, Export_VND, Export_VND_FC, E"& _ 
                "xport_XML, GrandTotal, Hash, HashControl, Hora_Carga, InvoiceStatus, Liquidado, "& _ 
                "Local_Carga, Local_Descarga, Localidade, Mesmo_Destino, Modificado, Morada, N_Li"& _ 
                "nhas, Nome, Nome_Cliente, OPrinted, Observacoes, Optimizado, Pais, PercentDescont"& _ 
                "oGlobal, PercentDescontoPP, Peso_Total, Peso_Total_Optz, Pronto, Requisicao, Tip"& _ 
                "o_Doc, Total_ML, Total_PC, Total_VD, VPendente, ValorDescPP, ValorIva, ValorTota"& _ 
                "l, Valor_Base, Vendedor, Viatura, intNumero FROM DOCUMENTO_CB WHERE (Data_Pedido"& _ 
                " LIKE @DataPedido) AND (Tipo_Doc = @TipoDoc) ORDER BY CONVERT (INT, REPLACE(SUBS"& _ 
                "TRING(Codigo, 4, LEN(Codigo)), '-', ''))"
            Me._commandCollection(7).CommandType = Global.System.Data.CommandType.Text
            Me._commandCollection(7).Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@DataPedido", Global.System.Data.SqlDbType.SmallDateTime, 4, Global.System.Data.ParameterDirection.Input, 0, 0, "Data_Pedido", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._commandCollection(7).Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@TipoDoc", Global.System.Data.SqlDbType.Int, 4, Global.System.Data.ParameterDirection.Input, 0, 0, "Tipo_Doc", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._commandCollection(8) = New Global.System.Data.SqlClient.SqlCommand()
            Me._commandCollection(8).Connection = Me.Connection
            Me._commandCollection(8).CommandText = "SELECT AgrvEnergetico, AreaOptz, Area_Total, Area_Total_Optz, CBarras, Cidade, Cod"& _ 
                "DEV, CodDocFor, CodEMP, CodENC, CodFT, CodFT_FC, CodGRM, CodGRM_FC, CodGT, CodGT"& _ 
                "O, CodGTO_FC, CodGT_FC, CodNTC, CodNTD, CodOP, CodOPM, CodOPMT, CodOPNC, CodOrc,"& _ 
                " CodRecibo, CodVND, CodVND_FC, Cod_Cliente, Cod_NC, Cod_Obra, Cod_Postal, Codigo"& _ 
                ", Codigo_Auto, Contencioso, Criado, CstTransp, DataDocFor, DataEmissao, DataVenc"& _ 
                "imento, Data_Carga, Data_Conclusao, Data_Entrega, Data_Pedido, Desconto_PP, Desc"& _ 
                "ontos, DescontosGlobais, Emitir, Executing, ExportCont, Export_DEV, Export_EMP, "& _ 
                "Export_ENC, Export_FT, Export_FT_FC, Export_GRM, Export_GRM_FC, Export_GT, Expor"& _ 
                "t_GTO, Export_GTO_FC, Export_GT_FC, Export_NC, Export_NTC, Export_NTD, Export_OP"& _ 
                ", Export_OPM, Export_OPMT, Export_OPNC, Export_ORC, Export_VND, Export_VND_FC, E"& _ 
                "xport_XML, GrandTotal, Hash, HashControl, Hora_Carga, InvoiceStatus, Liquidado, "& _ 
                "Local_Carga, Local_Descarga, Localidade, Mesmo_Destino, Modificado, Morada, N_Li"& _ 
                "nhas, Nome, Nome_Cliente, OPrinted, Observacoes, Optimizado, Pais, PercentDescont"& _ 
                "oGlobal, PercentDescontoPP, Peso_Total, Peso_Total_Optz, Pronto, Requisicao, Tip"& _ 
                "o_Doc, Total_ML, Total_PC, Total_VD, VPendente, ValorDescPP, ValorIva, ValorTota"& _ 
                "l, Valor_Base, Vendedor, Viatura, intNumero FROM DOCUMENTO_CB WHERE (Nome_Cliente"& _ 
                " LIKE @NomeCliente) AND (Tipo_Doc = @TipoDoc) ORDER BY CONVERT (INT, REPLACE(SUB"& _ 
                "STRING(Codigo, 4, LEN(Codigo)), '-', ''))"
            Me._commandCollection(8).CommandType = Global.System.Data.CommandType.Text
            Me._commandCollection(8).Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@NomeCliente", Global.System.Data.SqlDbType.VarChar, 100, Global.System.Data.ParameterDirection.Input, 0, 0, "Nome_Cliente", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._commandCollection(8).Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@TipoDoc", Global.System.Data.SqlDbType.Int, 4, Global.System.Data.ParameterDirection.Input, 0, 0, "Tipo_Doc", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter"),  _
         Global.System.ComponentModel.DataObjectMethodAttribute(Global.System.ComponentModel.DataObjectMethodType.Fill, true)>  _
        Public Overloads Overridable Function Fill(ByVal dataTable As BrirobexDataset.DOCUMENTO_CBDataTable) As Integer
            Me.Adapter.SelectCommand = Me.CommandCollection(0)
            If (Me.ClearBeforeFill = true) Then
                dataTable.Clear
            End If
            Dim returnValue As Integer = Me.Adapter.Fill(dataTable)
            Return returnValue
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter"),  _
         Global.System.ComponentModel.DataObjectMethodAttribute(Global.System.ComponentModel.DataObjectMethodType.[Select], true)>  _
        Public Overloads Overridable Function GetData() As BrirobexDataset.DOCUMENTO_CBDataTable
            Me.Adapter.SelectCommand = Me.CommandCollection(0)
            Dim dataTable As BrirobexDataset.DOCUMENTO_CBDataTable = New BrirobexDataset.DOCUMENTO_CBDataTable()
            Me.Adapter.Fill(dataTable)
            Return dataTable
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter"),  _
         Global.System.ComponentModel.DataObjectMethodAttribute(Global.System.ComponentModel.DataObjectMethodType.Fill, false)>  _
        Public Overloads Overridable Function FillByOrdensParadas(ByVal dataTable As BrirobexDataset.DOCUMENTO_CBDataTable, ByVal TipoDoc As Integer) As Integer
            Me.Adapter.SelectCommand = Me.CommandCollection(2)
            Me.Adapter.SelectCommand.Parameters(0).Value = CType(TipoDoc,Integer)
            If (Me.ClearBeforeFill = true) Then
                dataTable.Clear
            End If
            Dim returnValue As Integer = Me.Adapter.Fill(dataTable)
            Return returnValue
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter"),  _
         Global.System.ComponentModel.DataObjectMethodAttribute(Global.System.ComponentModel.DataObjectMethodType.Fill, false)>  _
        Public Overloads Overridable Function FillByTipoDoc(ByVal dataTable As BrirobexDataset.DOCUMENTO_CBDataTable, ByVal TipoDoc As Global.System.Nullable(Of Integer)) As Integer
            Me.Adapter.SelectCommand = Me.CommandCollection(3)
            If (TipoDoc.HasValue = true) Then
                Me.Adapter.SelectCommand.Parameters(0).Value = CType(TipoDoc.Value,Integer)
            Else
                Me.Adapter.SelectCommand.Parameters(0).Value = Global.System.DBNull.Value
            End If
            If (Me.ClearBeforeFill = true) Then
                dataTable.Clear
            End If
            Dim returnValue As Integer = Me.Adapter.Fill(dataTable)
            Return returnValue
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter"),  _
         Global.System.ComponentModel.DataObjectMethodAttribute(Global.System.ComponentModel.DataObjectMethodType.Fill, false)>  _
        Public Overloads Overridable Function PesquisaCodCliente(ByVal dataTable As BrirobexDataset.DOCUMENTO_CBDataTable, ByVal CodCliente As String, ByVal TipoDoc As Global.System.Nullable(Of Integer)) As Integer
            Me.Adapter.SelectCommand = Me.CommandCollection(4)
            If (CodCliente Is Nothing) Then
                Me.Adapter.SelectCommand.Parameters(0).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.SelectCommand.Parameters(0).Value = CType(CodCliente,String)
            End If
            If (TipoDoc.HasValue = true) Then
                Me.Adapter.SelectCommand.Parameters(1).Value = CType(TipoDoc.Value,Integer)
            Else
                Me.Adapter.SelectCommand.Parameters(1).Value = Global.System.DBNull.Value
            End If
            If (Me.ClearBeforeFill = true) Then
                dataTable.Clear
            End If
            Dim returnValue As Integer = Me.Adapter.Fill(dataTable)
            Return returnValue
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter"),  _
         Global.System.ComponentModel.DataObjectMethodAttribute(Global.System.ComponentModel.DataObjectMethodType.Fill, false)>  _
        Public Overloads Overridable Function PesquisaCodDoc(ByVal dataTable As BrirobexDataset.DOCUMENTO_CBDataTable, ByVal CodDocumento As String, ByVal TipoDoc As Global.System.Nullable(Of Integer)) As Integer
            Me.Adapter.SelectCommand = Me.CommandCollection(5)
            If (CodDocumento Is Nothing) Then
                Me.Adapter.SelectCommand.Parameters(0).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.SelectCommand.Parameters(0).Value = CType(CodDocumento,String)
            End If
            If (TipoDoc.HasValue = true) Then
                Me.Adapter.SelectCommand.Parameters(1).Value = CType(TipoDoc.Value,Integer)
            Else
                Me.Adapter.SelectCommand.Parameters(1).Value = Global.System.DBNull.Value
            End If
            If (Me.ClearBeforeFill = true) Then
                dataTable.Clear
            End If
            Dim returnValue As Integer = Me.Adapter.Fill(dataTable)
            Return returnValue
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter"),  _
         Global.System.ComponentModel.DataObjectMethodAttribute(Global.System.ComponentModel.DataObjectMethodType.Fill, false)>  _
        Public Overloads Overridable Function PesquisaDataEmissao(ByVal dataTable As BrirobexDataset.DOCUMENTO_CBDataTable, ByVal DataEmissao As Global.System.Nullable(Of Date), ByVal TipoDoc As Global.System.Nullable(Of Integer)) As Integer
            Me.Adapter.SelectCommand = Me.CommandCollection(6)
            If (DataEmissao.HasValue = true) Then
                Me.Adapter.SelectCommand.Parameters(0).Value = CType(DataEmissao.Value,Date)
            Else
                Me.Adapter.SelectCommand.Parameters(0).Value = Global.System.DBNull.Value
            End If
            If (TipoDoc.HasValue = true) Then
                Me.Adapter.SelectCommand.Parameters(1).Value = CType(TipoDoc.Value,Integer)
            Else
                Me.Adapter.SelectCommand.Parameters(1).Value = Global.System.DBNull.Value
            End If
            If (Me.ClearBeforeFill = true) Then
                dataTable.Clear
            End If
            Dim returnValue As Integer = Me.Adapter.Fill(dataTable)
            Return returnValue
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter"),  _
         Global.System.ComponentModel.DataObjectMethodAttribute(Global.System.ComponentModel.DataObjectMethodType.Fill, false)>  _
        Public Overloads Overridable Function PesquisaDataPedido(ByVal dataTable As BrirobexDataset.DOCUMENTO_CBDataTable, ByVal DataPedido As Global.System.Nullable(Of Date), ByVal TipoDoc As Global.System.Nullable(Of Integer)) As Integer
            Me.Adapter.SelectCommand = Me.CommandCollection(7)
            If (DataPedido.HasValue = true) Then
                Me.Adapter.SelectCommand.Parameters(0).Value = CType(DataPedido.Value,Date)
            Else
                Me.Adapter.SelectCommand.Parameters(0).Value = Global.System.DBNull.Value
            End If
            If (TipoDoc.HasValue = true) Then
                Me.Adapter.SelectCommand.Parameters(1).Value = CType(TipoDoc.Value,Integer)
            Else
                Me.Adapter.SelectCommand.Parameters(1).Value = Global.System.DBNull.Value
            End If
            If (Me.ClearBeforeFill = true) Then
                dataTable.Clear
            End If
            Dim returnValue As Integer = Me.Adapter.Fill(dataTable)
            Return returnValue
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter"),  _
         Global.System.ComponentModel.DataObjectMethodAttribute(Global.System.ComponentModel.DataObjectMethodType.Fill, false)>  _
        Public Overloads Overridable Function PesquisaNomeCliente(ByVal dataTable As BrirobexDataset.DOCUMENTO_CBDataTable, ByVal NomeCliente As String, ByVal TipoDoc As Global.System.Nullable(Of Integer)) As Integer
            Me.Adapter.SelectCommand = Me.CommandCollection(8)
            If (NomeCliente Is Nothing) Then
                Me.Adapter.SelectCommand.Parameters(0).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.SelectCommand.Parameters(0).Value = CType(NomeCliente,String)
            End If
            If (TipoDoc.HasValue = true) Then
                Me.Adapter.SelectCommand.Parameters(1).Value = CType(TipoDoc.Value,Integer)
            Else
                Me.Adapter.SelectCommand.Parameters(1).Value = Global.System.DBNull.Value
            End If
            If (Me.ClearBeforeFill = true) Then
                dataTable.Clear
            End If
            Dim returnValue As Integer = Me.Adapter.Fill(dataTable)
            Return returnValue
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter")>  _
        Public Overloads Overridable Function Update(ByVal dataTable As BrirobexDataset.DOCUMENTO_CBDataTable) As Integer
            Return Me.Adapter.Update(dataTable)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter")>  _
        Public Overloads Overridable Function Update(ByVal dataSet As BrirobexDataset) As Integer
            Return Me.Adapter.Update(dataSet, "DOCUMENTO_CB")
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter")>  _
        Public Overloads Overridable Function Update(ByVal dataRow As Global.System.Data.DataRow) As Integer
            Return Me.Adapter.Update(New Global.System.Data.DataRow() {dataRow})
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter")>  _
        Public Overloads Overridable Function Update(ByVal dataRows() As Global.System.Data.DataRow) As Integer
            Return Me.Adapter.Update(dataRows)
        End Function
    End Class
    
End Namespace
