Namespace BrirobexDatasetTableAdapters
    
    Partial Public Class DOCUMENTO_CBTableAdapter
        Inherits Global.System.ComponentModel.Component
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter"),  _
         Global.System.ComponentModel.DataObjectMethodAttribute(Global.System.ComponentModel.DataObjectMethodType.Update, True)>  _
        Public Overloads Overridable Function Update( _
                    ByVal Codigo As String,  _
                    ByVal Cod_Cliente As String,  _
                    ByVal Data_Pedido As Global.System.Nullable(Of Date),  _
                    ByVal Data_Entrega As Global.System.Nullable(Of Date),  _
                    ByVal Requisicao As String,  _
                    ByVal Area_Total As Global.System.Nullable(Of Decimal),  _
                    ByVal N_Linhas As Global.System.Nullable(Of Integer),  _
                    ByVal Total_PC As Global.System.Nullable(Of Integer),  _
                    ByVal Modificado As String,  _
                    ByVal Observacoes As String,  _
                    ByVal Nome_Cliente As String,  _
                    ByVal CBarras As String,  _
                    ByVal Peso_Total As Global.System.Nullable(Of Decimal),  _
                    ByVal OPrinted As Global.System.Nullable(Of Boolean),  _
                    ByVal Valor_Base As Global.System.Nullable(Of Decimal),  _
                    ByVal Descontos As Global.System.Nullable(Of Decimal),  _
                    ByVal CstTransp As Global.System.Nullable(Of Decimal),  _
                    ByVal ValorTotal As Global.System.Nullable(Of Decimal),  _
                    ByVal ValorIva As Global.System.Nullable(Of Decimal),  _
                    ByVal AgrvEnergetico As Global.System.Nullable(Of Decimal),  _
                    ByVal GrandTotal As Global.System.Nullable(Of Decimal),  _
                    ByVal Desconto_PP As Global.System.Nullable(Of Boolean),  _
                    ByVal PercentDescontoPP As Global.System.Nullable(Of Decimal),  _
                    ByVal ValorDescPP As Global.System.Nullable(Of Decimal),  _
                    ByVal PercentDescontoGlobal As Global.System.Nullable(Of Decimal),  _
                    ByVal DescontosGlobais As Global.System.Nullable(Of Boolean),  _
                    ByVal DataEmissao As Global.System.Nullable(Of Date),  _
                    ByVal CodRecibo As String,  _
                    ByVal Export_GRM As Global.System.Nullable(Of Boolean),  _
                    ByVal CodGRM As String,  _
                    ByVal Export_FT As Global.System.Nullable(Of Boolean),  _
                    ByVal CodFT As String,  _
                    ByVal Export_GT As Global.System.Nullable(Of Boolean),  _
                    ByVal CodGT As String,  _
                    ByVal Export_GTO As Global.System.Nullable(Of Boolean),  _
                    ByVal CodGTO As String,  _
                    ByVal Export_OP As Global.System.Nullable(Of Boolean),  _
                    ByVal CodOP As String,  _
                    ByVal Export_OPNC As Global.System.Nullable(Of Boolean),  _
                    ByVal CodOPNC As String,  _
                    ByVal Export_OPM As Global.System.Nullable(Of Boolean),  _
                    ByVal CodOPM As String,  _
                    ByVal Total_VD As Global.System.Nullable(Of Integer),  _
                    ByVal Cod_Obra As String,  _
                    ByVal Viatura As String,  _
                    ByVal Local_Carga As String,  _
                    ByVal Local_Descarga As String,  _
                    ByVal Data_Carga As Global.System.Nullable(Of Date),  _
                    ByVal Hora_Carga As String,  _
                    ByVal Nome As String,  _
                    ByVal Morada As String,  _
                    ByVal Localidade As String,  _
                    ByVal Cod_Postal As String,  _
                    ByVal Cidade As String,  _
                    ByVal Pais As String,  _
                    ByVal Mesmo_Destino As Global.System.Nullable(Of Boolean),  _
                    ByVal Tipo_Doc As Global.System.Nullable(Of Integer),  _
                    ByVal Criado As String,  _
                    ByVal CodOrc As String,  _
                    ByVal Export_ORC As Global.System.Nullable(Of Boolean),  _
                    ByVal CodOPMT As String,  _
                    ByVal Export_OPMT As Global.System.Nullable(Of Boolean),  _
                    ByVal CodNTD As String,  _
                    ByVal Export_NTD As Global.System.Nullable(Of Boolean),  _
                    ByVal CodNTC As String,  _
                    ByVal Export_NTC As Global.System.Nullable(Of Boolean),  _
                    ByVal CodVND As String,  _
                    ByVal Export_VND As Global.System.Nullable(Of Boolean),  _
                    ByVal Pronto As Global.System.Nullable(Of Boolean),  _
                    ByVal Executing As Global.System.Nullable(Of Boolean),  _
                    ByVal Optimizado As Global.System.Nullable(Of Boolean),  _
                    ByVal AreaOptz As Global.System.Nullable(Of Decimal),  _
                    ByVal CodDEV As String,  _
                    ByVal Export_DEV As Global.System.Nullable(Of Boolean),  _
                    ByVal CodEMP As String,  _
                    ByVal Export_EMP As Global.System.Nullable(Of Boolean),  _
                    ByVal CodENC As String,  _
                    ByVal Export_ENC As Global.System.Nullable(Of Boolean),  _
                    ByVal Liquidado As Global.System.Nullable(Of Boolean),  _
                    ByVal CodDocFor As String,  _
                    ByVal DataDocFor As Global.System.Nullable(Of Date),  _
                    ByVal Vendedor As Global.System.Nullable(Of Integer),  _
                    ByVal ExportCont As Global.System.Nullable(Of Boolean),  _
                    ByVal Emitir As Global.System.Nullable(Of Boolean),  _
                    ByVal Area_Total_Optz As Global.System.Nullable(Of Decimal),  _
                    ByVal Peso_Total_Optz As Global.System.Nullable(Of Decimal),  _
                    ByVal Cod_NC As String,  _
                    ByVal Export_NC As Global.System.Nullable(Of Boolean),  _
                    ByVal Total_ML As Global.System.Nullable(Of Decimal),  _
                    ByVal Data_Conclusao As Global.System.Nullable(Of Date),  _
                    ByVal Export_FT_FC As Global.System.Nullable(Of Boolean),  _
                    ByVal CodFT_FC As String,  _
                    ByVal Export_GRM_FC As Global.System.Nullable(Of Boolean),  _
                    ByVal CodGRM_FC As String,  _
                    ByVal Export_GT_FC As Global.System.Nullable(Of Boolean),  _
                    ByVal CodGT_FC As String,  _
                    ByVal Export_GTO_FC As Global.System.Nullable(Of Boolean),  _
                    ByVal CodGTO_FC As String,  _
                    ByVal Export_VND_FC As Global.System.Nullable(Of Boolean),  _
                    ByVal CodVND_FC As String,  _
                    ByVal InvoiceStatus As String,  _
                    ByVal Hash As String,  _
                    ByVal HashControl As String,  _
                    ByVal Contencioso As Global.System.Nullable(Of Boolean),  _
                    ByVal VPendente As Global.System.Nullable(Of Decimal),  _
                    ByVal DataVencimento As Global.System.Nullable(Of Date),  _
                    ByVal Export_XML As Global.System.Nullable(Of Boolean),  _
                    ByVal intNumero As Global.System.Nullable(Of Long),  _
                    ByVal Original_Codigo_Auto As Long,  _
                    ByVal Original_Codigo As String,  _
                    ByVal Original_Cod_Cliente As String,  _
                    ByVal Original_Data_Pedido As Global.System.Nullable(Of Date),  _
                    ByVal Original_Data_Entrega As Global.System.Nullable(Of Date),  _
                    ByVal Original_Requisicao As String,  _
                    ByVal Original_Area_Total As Global.System.Nullable(Of Decimal),  _
                    ByVal Original_N_Linhas As Global.System.Nullable(Of Integer),  _
                    ByVal Original_Total_PC As Global.System.Nullable(Of Integer),  _
                    ByVal Original_Modificado As String,  _
                    ByVal Original_Observacoes As String,  _
                    ByVal Original_Nome_Cliente As String,  _
                    ByVal Original_CBarras As String,  _
                    ByVal Original_Peso_Total As Global.System.Nullable(Of Decimal),  _
                    ByVal Original_OPrinted As Global.System.Nullable(Of Boolean),  _
                    ByVal Original_Valor_Base As Global.System.Nullable(Of Decimal),  _
                    ByVal Original_Descontos As Global.System.Nullable(Of Decimal),  _
                    ByVal Original_CstTransp As Global.System.Nullable(Of Decimal),  _
                    ByVal Original_ValorTotal As Global.System.Nullable(Of Decimal),  _
                    ByVal Original_ValorIva As Global.System.Nullable(Of Decimal),  _
                    ByVal Original_AgrvEnergetico As Global.System.Nullable(Of Decimal),  _
                    ByVal Original_GrandTotal As Global.System.Nullable(Of Decimal),  _
                    ByVal Original_Desconto_PP As Global.System.Nullable(Of Boolean),  _
                    ByVal Original_PercentDescontoPP As Global.System.Nullable(Of Decimal),  _
                    ByVal Original_ValorDescPP As Global.System.Nullable(Of Decimal),  _
                    ByVal Original_PercentDescontoGlobal As Global.System.Nullable(Of Decimal),  _
                    ByVal Original_DescontosGlobais As Global.System.Nullable(Of Boolean),  _
                    ByVal Original_DataEmissao As Global.System.Nullable(Of Date),  _
                    ByVal Original_CodRecibo As String,  _
                    ByVal Original_Export_GRM As Global.System.Nullable(Of Boolean),  _
                    ByVal Original_CodGRM As String,  _
                    ByVal Original_Export_FT As Global.System.Nullable(Of Boolean),  _
                    ByVal Original_CodFT As String,  _
                    ByVal Original_Export_GT As Global.System.Nullable(Of Boolean),  _
                    ByVal Original_CodGT As String,  _
                    ByVal Original_Export_GTO As Global.System.Nullable(Of Boolean),  _
                    ByVal Original_CodGTO As String,  _
                    ByVal Original_Export_OP As Global.System.Nullable(Of Boolean),  _
                    ByVal Original_CodOP As String,  _
                    ByVal Original_Export_OPNC As Global.System.Nullable(Of Boolean),  _
                    ByVal Original_CodOPNC As String,  _
                    ByVal Original_Export_OPM As Global.System.Nullable(Of Boolean),  _
                    ByVal Original_CodOPM As String,  _
                    ByVal Original_Total_VD As Global.System.Nullable(Of Integer),  _
                    ByVal Original_Cod_Obra As String,  _
                    ByVal Original_Viatura As String,  _
                    ByVal Original_Local_Carga As String,  _
                    ByVal Original_Local_Descarga As String,  _
                    ByVal Original_Data_Carga As Global.System.Nullable(Of Date),  _
                    ByVal Original_Hora_Carga As String,  _
                    ByVal Original_Nome As String,  _
                    ByVal Original_Morada As String,  _
                    ByVal Original_Localidade As String,  _
                    ByVal Original_Cod_Postal As String,  _
                    ByVal Original_Cidade As String,  _
                    ByVal Original_Pais As String,  _
                    ByVal Original_Mesmo_Destino As Global.System.Nullable(Of Boolean),  _
                    ByVal Original_Tipo_Doc As Global.System.Nullable(Of Integer),  _
                    ByVal Original_Criado As String,  _
                    ByVal Original_CodOrc As String,  _
                    ByVal Original_Export_ORC As Global.System.Nullable(Of Boolean),  _
                    ByVal Original_CodOPMT As String,  _
                    ByVal Original_Export_OPMT As Global.System.Nullable(Of Boolean),  _
                    ByVal Original_CodNTD As String,  _
                    ByVal Original_Export_NTD As Global.System.Nullable(Of Boolean),  _
                    ByVal Original_CodNTC As String,  _
                    ByVal Original_Export_NTC As Global.System.Nullable(Of Boolean),  _
                    ByVal Original_CodVND As String,  _
                    ByVal Original_Export_VND As Global.System.Nullable(Of Boolean),  _
                    ByVal Original_Pronto As Global.System.Nullable(Of Boolean),  _
                    ByVal Original_Executing As Global.System.Nullable(Of Boolean),  _
                    ByVal Original_Optimizado As Global.System.Nullable(Of Boolean),  _
                    ByVal Original_AreaOptz As Global.System.Nullable(Of Decimal),  _
                    ByVal Original_CodDEV As String,  _
                    ByVal Original_Export_DEV As Global.System.Nullable(Of Boolean),  _
                    ByVal Original_CodEMP As String,  _
                    ByVal Original_Export_EMP As Global.System.Nullable(Of Boolean),  _
                    ByVal Original_CodENC As String,  _
                    ByVal Original_Export_ENC As Global.System.Nullable(Of Boolean),  _
                    ByVal Original_Liquidado As Global.System.Nullable(Of Boolean),  _
                    ByVal Original_CodDocFor As String,  _
                    ByVal Original_DataDocFor As Global.System.Nullable(Of Date),  _
                    ByVal Original_Vendedor As Global.System.Nullable(Of Integer),  _
                    ByVal Original_ExportCont As Global.System.Nullable(Of Boolean),  _
                    ByVal Original_Emitir As Global.System.Nullable(Of Boolean),  _
                    ByVal Original_Area_Total_Optz As Global.System.Nullable(Of Decimal),  _
                    ByVal Original_Peso_Total_Optz As Global.System.Nullable(Of Decimal),  _
                    ByVal Original_Cod_NC As String,  _
                    ByVal Original_Export_NC As Global.System.Nullable(Of Boolean),  _
                    ByVal Original_Total_ML As Global.System.Nullable(Of Decimal),  _
                    ByVal Original_Data_Conclusao As Global.System.Nullable(Of Date),  _
                    ByVal Original_Export_FT_FC As Global.System.Nullable(Of Boolean),  _
                    ByVal Original_CodFT_FC As String,  _
                    ByVal Original_Export_GRM_FC As Global.System.Nullable(Of Boolean),  _
                    ByVal Original_CodGRM_FC As String,  _
                    ByVal Original_Export_GT_FC As Global.System.Nullable(Of Boolean),  _
                    ByVal Original_CodGT_FC As String,  _
                    ByVal Original_Export_GTO_FC As Global.System.Nullable(Of Boolean),  _
                    ByVal Original_CodGTO_FC As String,  _
                    ByVal Original_Export_VND_FC As Global.System.Nullable(Of Boolean),  _
                    ByVal Original_CodVND_FC As String,  _
                    ByVal Original_InvoiceStatus As String,  _
                    ByVal Original_Hash As String,  _
                    ByVal Original_HashControl As String,  _
                    ByVal Original_Contencioso As Global.System.Nullable(Of Boolean),  _
                    ByVal Original_VPendente As Global.System.Nullable(Of Decimal),  _
                    ByVal Original_DataVencimento As Global.System.Nullable(Of Date),  _
                    ByVal Original_Export_XML As Global.System.Nullable(Of Boolean),  _
                    ByVal Original_intNumero As Global.System.Nullable(Of Long)) As Integer
            Return Me.Update( _
                    Codigo,  _
                    Cod_Cliente,  _
                    Data_Pedido,  _
                    Data_Entrega,  _
                    Requisicao,  _
                    Area_Total,  _
                    N_Linhas,  _
                    Total_PC,  _
                    Modificado,  _
                    Observacoes,  _
                    Nome_Cliente,  _
                    CBarras,  _
                    Peso_Total,  _
                    OPrinted,  _
                    Valor_Base,  _
                    Descontos,  _
                    CstTransp,  _
                    ValorTotal,  _
                    ValorIva,  _
                    AgrvEnergetico,  _
                    GrandTotal,  _
                    Desconto_PP,  _
                    PercentDescontoPP,  _
                    ValorDescPP,  _
                    PercentDescontoGlobal,  _
                    DescontosGlobais,  _
                    DataEmissao,  _
                    CodRecibo,  _
                    Export_GRM,  _
                    CodGRM,  _
                    Export_FT,  _
                    CodFT,  _
                    Export_GT,  _
                    CodGT,  _
                    Export_GTO,  _
                    CodGTO,  _
                    Export_OP,  _
                    CodOP,  _
                    Export_OPNC,  _
                    CodOPNC,  _
                    Export_OPM,  _
                    CodOPM,  _
                    Total_VD,  _
                    Cod_Obra,  _
                    Viatura,  _
                    Local_Carga,  _
                    Local_Descarga,  _
                    Data_Carga,  _
                    Hora_Carga,  _
                    Nome,  _
                    Morada,  _
                    Localidade,  _
                    Cod_Postal,  _
                    Cidade,  _
                    Pais,  _
                    Mesmo_Destino,  _
                    Tipo_Doc,  _
                    Criado,  _
                    CodOrc,  _
                    Export_ORC,  _
                    CodOPMT,  _
                    Export_OPMT,  _
                    CodNTD,  _
                    Export_NTD,  _
                    CodNTC,  _
                    Export_NTC,  _
                    CodVND,  _
                    Export_VND,  _
                    Pronto,  _
                    Executing,  _
                    Optimizado,  _
                    AreaOptz,  _
                    CodDEV,  _
                    Export_DEV,  _
                    CodEMP,  _
                    Export_EMP,  _
                    CodENC,  _
                    Export_ENC,  _
                    Liquidado,  _
                    CodDocFor,  _
                    DataDocFor,  _
                    Vendedor,  _
                    ExportCont,  _
                    Emitir,  _
                    Area_Total_Optz,  _
                    Peso_Total_Optz,  _
                    Cod_NC,  _
                    Export_NC,  _
                    Total_ML,  _
                    Data_Conclusao,  _
                    Export_FT_FC,  _
                    CodFT_FC,  _
                    Export_GRM_FC,  _
                    CodGRM_FC,  _
                    Export_GT_FC,  _
                    CodGT_FC,  _
                    Export_GTO_FC,  _
                    CodGTO_FC,  _
                    Export_VND_FC,  _
                    CodVND_FC,  _
                    InvoiceStatus,  _
                    Hash,  _
                    HashControl,  _
                    Contencioso,  _
                    VPendente,  _
                    DataVencimento,  _
                    Export_XML,  _
                    intNumero,  _
                    Original_Codigo_Auto,  _
                    Original_Codigo,  _
                    Original_Cod_Cliente,  _
                    Original_Data_Pedido,  _
                    Original_Data_Entrega,  _
                    Original_Requisicao,  _
                    Original_Area_Total,  _
                    Original_N_Linhas,  _
                    Original_Total_PC,  _
                    Original_Modificado,  _
                    Original_Observacoes,  _
                    Original_Nome_Cliente,  _
                    Original_CBarras,  _
                    Original_Peso_Total,  _
                    Original_OPrinted,  _
                    Original_Valor_Base,  _
                    Original_Descontos,  _
                    Original_CstTransp,  _
                    Original_ValorTotal,  _
                    Original_ValorIva,  _
                    Original_AgrvEnergetico,  _
                    Original_GrandTotal,  _
                    Original_Desconto_PP,  _
                    Original_PercentDescontoPP,  _
                    Original_ValorDescPP,  _
                    Original_PercentDescontoGlobal,  _
                    Original_DescontosGlobais,  _
                    Original_DataEmissao,  _
                    Original_CodRecibo,  _
                    Original_Export_GRM,  _
                    Original_CodGRM,  _
                    Original_Export_FT,  _
                    Original_CodFT,  _
                    Original_Export_GT,  _
                    Original_CodGT,  _
                    Original_Export_GTO,  _
                    Original_CodGTO,  _
                    Original_Export_OP,  _
                    Original_CodOP,  _
                    Original_Export_OPNC,  _
                    Original_CodOPNC,  _
                    Original_Export_OPM,  _
                    Original_CodOPM,  _
                    Original_Total_VD,  _
                    Original_Cod_Obra,  _
                    Original_Viatura,  _
                    Original_Local_Carga,  _
                    Original_Local_Descarga,  _
                    Original_Data_Carga,  _
                    Original_Hora_Carga,  _
                    Original_Nome,  _
                    Original_Morada,  _
                    Original_Localidade,  _
                    Original_Cod_Postal,  _
                    Original_Cidade,  _
                    Original_Pais,  _
                    Original_Mesmo_Destino,  _
                    Original_Tipo_Doc,  _
                    Original_Criado,  _
                    Original_CodOrc,  _
                    Original_Export_ORC,  _
                    Original_CodOPMT,  _
                    Original_Export_OPMT,  _
                    Original_CodNTD,  _
                    Original_Export_NTD,  _
                    Original_CodNTC,  _
                    Original_Export_NTC,  _
                    Original_CodVND,  _
                    Original_Export_VND,  _
                    Original_Pronto,  _
                    Original_Executing,  _
                    Original_Optimizado,  _
                    Original_AreaOptz,  _
                    Original_CodDEV,  _
                    Original_Export_DEV,  _
                    Original_CodEMP,  _
                    Original_Export_EMP,  _
                    Original_CodENC,  _
                    Original_Export_ENC,  _
                    Original_Liquidado,  _
                    Original_CodDocFor,  _
                    Original_DataDocFor,  _
                    Original_Vendedor,  _
                    Original_ExportCont,  _
                    Original_Emitir,  _
                    Original_Area_Total_Optz,  _
                    Original_Peso_Total_Optz,  _
                    Original_Cod_NC,  _
                    Original_Export_NC,  _
                    Original_Total_ML,  _
                    Original_Data_Conclusao,  _
                    Original_Export_FT_FC,  _
                    Original_CodFT_FC,  _
                    Original_Export_GRM_FC,  _
                    Original_CodGRM_FC,  _
                    Original_Export_GT_FC,  _
                    Original_CodGT_FC,  _
                    Original_Export_GTO_FC,  _
                    Original_CodGTO_FC,  _
                    Original_Export_VND_FC,  _
                    Original_CodVND_FC,  _
                    Original_InvoiceStatus,  _
                    Original_Hash,  _
                    Original_HashControl,  _
                    Original_Contencioso,  _
                    Original_VPendente,  _
                    Original_DataVencimento,  _
                    Original_Export_XML,  _
                    Original_intNumero,  _
                    Original_Codigo_Auto)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter")>  _
        Public Overloads Overridable Function ContaDocsPrinted( _
                    ByVal Codigo As String) As Object
            Dim command As Global.System.Data.SqlClient.SqlCommand = Me.CommandCollection(1)
            If (Codigo Is Nothing) Then
                command.Parameters(0).Value = Global.System.DBNull.Value
            Else
                command.Parameters(0).Value = CType(Codigo,String)
            End If
            Dim previousConnectionState As Global.System.Data.ConnectionState = command.Connection.State
            If ((command.Connection.State And Global.System.Data.ConnectionState.Open)  _
                        <> Global.System.Data.ConnectionState.Open) Then
                command.Connection.Open
            End If
            Dim returnValue As Object
            Try 
                returnValue = command.ExecuteScalar
            Finally
                If (previousConnectionState = Global.System.Data.ConnectionState.Closed) Then
                    command.Connection.Close
                End If
            End Try
            If ((returnValue Is Nothing)  _
                        OrElse (returnValue.GetType Is GetType(Global.System.DBNull))) Then
                Return Nothing
            Else
                Return CType(returnValue,Object)
            End If
        End Function
    End Class
    
End Namespace
