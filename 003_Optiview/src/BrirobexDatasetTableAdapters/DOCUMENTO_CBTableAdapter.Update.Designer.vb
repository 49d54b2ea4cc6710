Namespace BrirobexDatasetTableAdapters
    
    Partial Public Class DOCUMENTO_CBTableAdapter
        Inherits Global.System.ComponentModel.Component
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter"),  _
         Global.System.ComponentModel.DataObjectMethodAttribute(Global.System.ComponentModel.DataObjectMethodType.Update, true)>  _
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
                    ByVal Original_intNumero As Global.System.Nullable(Of Long),  _
                    ByVal Codigo_Auto As Long) As Integer
            If (Codigo Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(0).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(0).Value = CType(Codigo, String)
            End If
            If (Cod_Cliente Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(1).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(1).Value = CType(Cod_Cliente, String)
            End If
            If (Data_Pedido.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(2).Value = CType(Data_Pedido.Value, Date)
            Else
                Me.Adapter.UpdateCommand.Parameters(2).Value = Global.System.DBNull.Value
            End If
            If (Data_Entrega.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(3).Value = CType(Data_Entrega.Value, Date)
            Else
                Me.Adapter.UpdateCommand.Parameters(3).Value = Global.System.DBNull.Value
            End If
            If (Requisicao Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(4).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(4).Value = CType(Requisicao, String)
            End If
            If (Area_Total.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(5).Value = CType(Area_Total.Value, Decimal)
            Else
                Me.Adapter.UpdateCommand.Parameters(5).Value = Global.System.DBNull.Value
            End If
            If (N_Linhas.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(6).Value = CType(N_Linhas.Value, Integer)
            Else
                Me.Adapter.UpdateCommand.Parameters(6).Value = Global.System.DBNull.Value
            End If
            If (Total_PC.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(7).Value = CType(Total_PC.Value, Integer)
            Else
                Me.Adapter.UpdateCommand.Parameters(7).Value = Global.System.DBNull.Value
            End If
            If (Modificado Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(8).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(8).Value = CType(Modificado, String)
            End If
            If (Observacoes Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(9).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(9).Value = CType(Observacoes, String)
            End If
            If (Nome_Cliente Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(10).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(10).Value = CType(Nome_Cliente, String)
            End If
            If (CBarras Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(11).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(11).Value = CType(CBarras, String)
            End If
            If (Peso_Total.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(12).Value = CType(Peso_Total.Value, Decimal)
            Else
                Me.Adapter.UpdateCommand.Parameters(12).Value = Global.System.DBNull.Value
            End If
            If (OPrinted.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(13).Value = CType(OPrinted.Value, Boolean)
            Else
                Me.Adapter.UpdateCommand.Parameters(13).Value = Global.System.DBNull.Value
            End If
            If (Valor_Base.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(14).Value = CType(Valor_Base.Value, Decimal)
            Else
                Me.Adapter.UpdateCommand.Parameters(14).Value = Global.System.DBNull.Value
            End If
            If (Descontos.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(15).Value = CType(Descontos.Value, Decimal)
            Else
                Me.Adapter.UpdateCommand.Parameters(15).Value = Global.System.DBNull.Value
            End If
            If (CstTransp.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(16).Value = CType(CstTransp.Value, Decimal)
            Else
                Me.Adapter.UpdateCommand.Parameters(16).Value = Global.System.DBNull.Value
            End If
            If (ValorTotal.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(17).Value = CType(ValorTotal.Value, Decimal)
            Else
                Me.Adapter.UpdateCommand.Parameters(17).Value = Global.System.DBNull.Value
            End If
            If (ValorIva.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(18).Value = CType(ValorIva.Value, Decimal)
            Else
                Me.Adapter.UpdateCommand.Parameters(18).Value = Global.System.DBNull.Value
            End If
            If (AgrvEnergetico.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(19).Value = CType(AgrvEnergetico.Value, Decimal)
            Else
                Me.Adapter.UpdateCommand.Parameters(19).Value = Global.System.DBNull.Value
            End If
            If (GrandTotal.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(20).Value = CType(GrandTotal.Value, Decimal)
            Else
                Me.Adapter.UpdateCommand.Parameters(20).Value = Global.System.DBNull.Value
            End If
            If (Desconto_PP.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(21).Value = CType(Desconto_PP.Value, Boolean)
            Else
                Me.Adapter.UpdateCommand.Parameters(21).Value = Global.System.DBNull.Value
            End If
            If (PercentDescontoPP.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(22).Value = CType(PercentDescontoPP.Value, Decimal)
            Else
                Me.Adapter.UpdateCommand.Parameters(22).Value = Global.System.DBNull.Value
            End If
            If (ValorDescPP.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(23).Value = CType(ValorDescPP.Value, Decimal)
            Else
                Me.Adapter.UpdateCommand.Parameters(23).Value = Global.System.DBNull.Value
            End If
            If (PercentDescontoGlobal.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(24).Value = CType(PercentDescontoGlobal.Value, Decimal)
            Else
                Me.Adapter.UpdateCommand.Parameters(24).Value = Global.System.DBNull.Value
            End If
            If (DescontosGlobais.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(25).Value = CType(DescontosGlobais.Value, Boolean)
            Else
                Me.Adapter.UpdateCommand.Parameters(25).Value = Global.System.DBNull.Value
            End If
            If (DataEmissao.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(26).Value = CType(DataEmissao.Value, Date)
            Else
                Me.Adapter.UpdateCommand.Parameters(26).Value = Global.System.DBNull.Value
            End If
            If (CodRecibo Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(27).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(27).Value = CType(CodRecibo, String)
            End If
            If (Export_GRM.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(28).Value = CType(Export_GRM.Value, Boolean)
            Else
                Me.Adapter.UpdateCommand.Parameters(28).Value = Global.System.DBNull.Value
            End If
            If (CodGRM Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(29).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(29).Value = CType(CodGRM, String)
            End If
            If (Export_FT.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(30).Value = CType(Export_FT.Value, Boolean)
            Else
                Me.Adapter.UpdateCommand.Parameters(30).Value = Global.System.DBNull.Value
            End If
            If (CodFT Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(31).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(31).Value = CType(CodFT, String)
            End If
            If (Export_GT.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(32).Value = CType(Export_GT.Value, Boolean)
            Else
                Me.Adapter.UpdateCommand.Parameters(32).Value = Global.System.DBNull.Value
            End If
            If (CodGT Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(33).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(33).Value = CType(CodGT, String)
            End If
            If (Export_GTO.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(34).Value = CType(Export_GTO.Value, Boolean)
            Else
                Me.Adapter.UpdateCommand.Parameters(34).Value = Global.System.DBNull.Value
            End If
            If (CodGTO Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(35).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(35).Value = CType(CodGTO, String)
            End If
            If (Export_OP.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(36).Value = CType(Export_OP.Value, Boolean)
            Else
                Me.Adapter.UpdateCommand.Parameters(36).Value = Global.System.DBNull.Value
            End If
            If (CodOP Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(37).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(37).Value = CType(CodOP, String)
            End If
            If (Export_OPNC.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(38).Value = CType(Export_OPNC.Value, Boolean)
            Else
                Me.Adapter.UpdateCommand.Parameters(38).Value = Global.System.DBNull.Value
            End If
            If (CodOPNC Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(39).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(39).Value = CType(CodOPNC, String)
            End If
            If (Export_OPM.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(40).Value = CType(Export_OPM.Value, Boolean)
            Else
                Me.Adapter.UpdateCommand.Parameters(40).Value = Global.System.DBNull.Value
            End If
            If (CodOPM Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(41).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(41).Value = CType(CodOPM, String)
            End If
            If (Total_VD.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(42).Value = CType(Total_VD.Value, Integer)
            Else
                Me.Adapter.UpdateCommand.Parameters(42).Value = Global.System.DBNull.Value
            End If
            If (Cod_Obra Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(43).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(43).Value = CType(Cod_Obra, String)
            End If
            If (Viatura Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(44).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(44).Value = CType(Viatura, String)
            End If
            If (Local_Carga Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(45).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(45).Value = CType(Local_Carga, String)
            End If
            If (Local_Descarga Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(46).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(46).Value = CType(Local_Descarga, String)
            End If
            If (Data_Carga.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(47).Value = CType(Data_Carga.Value, Date)
            Else
                Me.Adapter.UpdateCommand.Parameters(47).Value = Global.System.DBNull.Value
            End If
            If (Hora_Carga Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(48).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(48).Value = CType(Hora_Carga, String)
            End If
            If (Nome Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(49).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(49).Value = CType(Nome, String)
            End If
            If (Morada Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(50).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(50).Value = CType(Morada, String)
            End If
            If (Localidade Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(51).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(51).Value = CType(Localidade, String)
            End If
            If (Cod_Postal Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(52).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(52).Value = CType(Cod_Postal, String)
            End If
            If (Cidade Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(53).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(53).Value = CType(Cidade, String)
            End If
            If (Pais Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(54).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(54).Value = CType(Pais, String)
            End If
            If (Mesmo_Destino.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(55).Value = CType(Mesmo_Destino.Value, Boolean)
            Else
                Me.Adapter.UpdateCommand.Parameters(55).Value = Global.System.DBNull.Value
            End If
            If (Tipo_Doc.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(56).Value = CType(Tipo_Doc.Value, Integer)
            Else
                Me.Adapter.UpdateCommand.Parameters(56).Value = Global.System.DBNull.Value
            End If
            If (Criado Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(57).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(57).Value = CType(Criado, String)
            End If
            If (CodOrc Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(58).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(58).Value = CType(CodOrc, String)
            End If
            If (Export_ORC.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(59).Value = CType(Export_ORC.Value, Boolean)
            Else
                Me.Adapter.UpdateCommand.Parameters(59).Value = Global.System.DBNull.Value
            End If
            If (CodOPMT Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(60).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(60).Value = CType(CodOPMT, String)
            End If
            If (Export_OPMT.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(61).Value = CType(Export_OPMT.Value, Boolean)
            Else
                Me.Adapter.UpdateCommand.Parameters(61).Value = Global.System.DBNull.Value
            End If
            If (CodNTD Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(62).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(62).Value = CType(CodNTD, String)
            End If
            If (Export_NTD.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(63).Value = CType(Export_NTD.Value, Boolean)
            Else
                Me.Adapter.UpdateCommand.Parameters(63).Value = Global.System.DBNull.Value
            End If
            If (CodNTC Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(64).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(64).Value = CType(CodNTC, String)
            End If
            If (Export_NTC.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(65).Value = CType(Export_NTC.Value, Boolean)
            Else
                Me.Adapter.UpdateCommand.Parameters(65).Value = Global.System.DBNull.Value
            End If
            If (CodVND Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(66).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(66).Value = CType(CodVND, String)
            End If
            If (Export_VND.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(67).Value = CType(Export_VND.Value, Boolean)
            Else
                Me.Adapter.UpdateCommand.Parameters(67).Value = Global.System.DBNull.Value
            End If
            If (Pronto.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(68).Value = CType(Pronto.Value, Boolean)
            Else
                Me.Adapter.UpdateCommand.Parameters(68).Value = Global.System.DBNull.Value
            End If
            If (Executing.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(69).Value = CType(Executing.Value, Boolean)
            Else
                Me.Adapter.UpdateCommand.Parameters(69).Value = Global.System.DBNull.Value
            End If
            If (Optimizado.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(70).Value = CType(Optimizado.Value, Boolean)
            Else
                Me.Adapter.UpdateCommand.Parameters(70).Value = Global.System.DBNull.Value
            End If
            If (AreaOptz.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(71).Value = CType(AreaOptz.Value, Decimal)
            Else
                Me.Adapter.UpdateCommand.Parameters(71).Value = Global.System.DBNull.Value
            End If
            If (CodDEV Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(72).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(72).Value = CType(CodDEV, String)
            End If
            If (Export_DEV.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(73).Value = CType(Export_DEV.Value, Boolean)
            Else
                Me.Adapter.UpdateCommand.Parameters(73).Value = Global.System.DBNull.Value
            End If
            If (CodEMP Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(74).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(74).Value = CType(CodEMP, String)
            End If
            If (Export_EMP.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(75).Value = CType(Export_EMP.Value, Boolean)
            Else
                Me.Adapter.UpdateCommand.Parameters(75).Value = Global.System.DBNull.Value
            End If
            If (CodENC Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(76).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(76).Value = CType(CodENC, String)
            End If
            If (Export_ENC.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(77).Value = CType(Export_ENC.Value, Boolean)
            Else
                Me.Adapter.UpdateCommand.Parameters(77).Value = Global.System.DBNull.Value
            End If
            If (Liquidado.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(78).Value = CType(Liquidado.Value, Boolean)
            Else
                Me.Adapter.UpdateCommand.Parameters(78).Value = Global.System.DBNull.Value
            End If
            If (CodDocFor Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(79).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(79).Value = CType(CodDocFor, String)
            End If
            If (DataDocFor.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(80).Value = CType(DataDocFor.Value, Date)
            Else
                Me.Adapter.UpdateCommand.Parameters(80).Value = Global.System.DBNull.Value
            End If
            If (Vendedor.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(81).Value = CType(Vendedor.Value, Integer)
            Else
                Me.Adapter.UpdateCommand.Parameters(81).Value = Global.System.DBNull.Value
            End If
            If (ExportCont.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(82).Value = CType(ExportCont.Value, Boolean)
            Else
                Me.Adapter.UpdateCommand.Parameters(82).Value = Global.System.DBNull.Value
            End If
            If (Emitir.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(83).Value = CType(Emitir.Value, Boolean)
            Else
                Me.Adapter.UpdateCommand.Parameters(83).Value = Global.System.DBNull.Value
            End If
            If (Area_Total_Optz.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(84).Value = CType(Area_Total_Optz.Value, Decimal)
            Else
                Me.Adapter.UpdateCommand.Parameters(84).Value = Global.System.DBNull.Value
            End If
            If (Peso_Total_Optz.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(85).Value = CType(Peso_Total_Optz.Value, Decimal)
            Else
                Me.Adapter.UpdateCommand.Parameters(85).Value = Global.System.DBNull.Value
            End If
            If (Cod_NC Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(86).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(86).Value = CType(Cod_NC, String)
            End If
            If (Export_NC.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(87).Value = CType(Export_NC.Value, Boolean)
            Else
                Me.Adapter.UpdateCommand.Parameters(87).Value = Global.System.DBNull.Value
            End If
            If (Total_ML.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(88).Value = CType(Total_ML.Value, Decimal)
            Else
                Me.Adapter.UpdateCommand.Parameters(88).Value = Global.System.DBNull.Value
            End If
            If (Data_Conclusao.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(89).Value = CType(Data_Conclusao.Value, Date)
            Else
                Me.Adapter.UpdateCommand.Parameters(89).Value = Global.System.DBNull.Value
            End If
            If (Export_FT_FC.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(90).Value = CType(Export_FT_FC.Value, Boolean)
            Else
                Me.Adapter.UpdateCommand.Parameters(90).Value = Global.System.DBNull.Value
            End If
            If (CodFT_FC Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(91).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(91).Value = CType(CodFT_FC, String)
            End If
            If (Export_GRM_FC.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(92).Value = CType(Export_GRM_FC.Value, Boolean)
            Else
                Me.Adapter.UpdateCommand.Parameters(92).Value = Global.System.DBNull.Value
            End If
            If (CodGRM_FC Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(93).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(93).Value = CType(CodGRM_FC, String)
            End If
            If (Export_GT_FC.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(94).Value = CType(Export_GT_FC.Value, Boolean)
            Else
                Me.Adapter.UpdateCommand.Parameters(94).Value = Global.System.DBNull.Value
            End If
            If (CodGT_FC Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(95).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(95).Value = CType(CodGT_FC, String)
            End If
            If (Export_GTO_FC.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(96).Value = CType(Export_GTO_FC.Value, Boolean)
            Else
                Me.Adapter.UpdateCommand.Parameters(96).Value = Global.System.DBNull.Value
            End If
            If (CodGTO_FC Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(97).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(97).Value = CType(CodGTO_FC, String)
            End If
            If (Export_VND_FC.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(98).Value = CType(Export_VND_FC.Value, Boolean)
            Else
                Me.Adapter.UpdateCommand.Parameters(98).Value = Global.System.DBNull.Value
            End If
            If (CodVND_FC Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(99).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(99).Value = CType(CodVND_FC, String)
            End If
            If (InvoiceStatus Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(100).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(100).Value = CType(InvoiceStatus, String)
            End If
            If (Hash Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(101).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(101).Value = CType(Hash, String)
            End If
            If (HashControl Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(102).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(102).Value = CType(HashControl, String)
            End If
            If (Contencioso.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(103).Value = CType(Contencioso.Value, Boolean)
            Else
                Me.Adapter.UpdateCommand.Parameters(103).Value = Global.System.DBNull.Value
            End If
            If (VPendente.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(104).Value = CType(VPendente.Value, Decimal)
            Else
                Me.Adapter.UpdateCommand.Parameters(104).Value = Global.System.DBNull.Value
            End If
            If (DataVencimento.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(105).Value = CType(DataVencimento.Value, Date)
            Else
                Me.Adapter.UpdateCommand.Parameters(105).Value = Global.System.DBNull.Value
            End If
            If (Export_XML.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(106).Value = CType(Export_XML.Value, Boolean)
            Else
                Me.Adapter.UpdateCommand.Parameters(106).Value = Global.System.DBNull.Value
            End If
            If (intNumero.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(107).Value = CType(intNumero.Value, Long)
            Else
                Me.Adapter.UpdateCommand.Parameters(107).Value = Global.System.DBNull.Value
            End If
            Me.Adapter.UpdateCommand.Parameters(108).Value = CType(Original_Codigo_Auto, Long)
            If (Original_Codigo Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(109).Value = CType(1, Object)
                Me.Adapter.UpdateCommand.Parameters(110).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(109).Value = CType(0, Object)
                Me.Adapter.UpdateCommand.Parameters(110).Value = CType(Original_Codigo, String)
            End If
            If (Original_Cod_Cliente Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(111).Value = CType(1, Object)
                Me.Adapter.UpdateCommand.Parameters(112).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(111).Value = CType(0, Object)
                Me.Adapter.UpdateCommand.Parameters(112).Value = CType(Original_Cod_Cliente, String)
            End If
            If (Original_Data_Pedido.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(113).Value = CType(0, Object)
                Me.Adapter.UpdateCommand.Parameters(114).Value = CType(Original_Data_Pedido.Value, Date)
            Else
                Me.Adapter.UpdateCommand.Parameters(113).Value = CType(1, Object)
                Me.Adapter.UpdateCommand.Parameters(114).Value = Global.System.DBNull.Value
            End If
            If (Original_Data_Entrega.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(115).Value = CType(0, Object)
                Me.Adapter.UpdateCommand.Parameters(116).Value = CType(Original_Data_Entrega.Value, Date)
            Else
                Me.Adapter.UpdateCommand.Parameters(115).Value = CType(1, Object)
                Me.Adapter.UpdateCommand.Parameters(116).Value = Global.System.DBNull.Value
            End If
            If (Original_Requisicao Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(117).Value = CType(1, Object)
                Me.Adapter.UpdateCommand.Parameters(118).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(117).Value = CType(0, Object)
                Me.Adapter.UpdateCommand.Parameters(118).Value = CType(Original_Requisicao, String)
            End If
            If (Original_Area_Total.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(119).Value = CType(0, Object)
                Me.Adapter.UpdateCommand.Parameters(120).Value = CType(Original_Area_Total.Value, Decimal)
            Else
                Me.Adapter.UpdateCommand.Parameters(119).Value = CType(1, Object)
                Me.Adapter.UpdateCommand.Parameters(120).Value = Global.System.DBNull.Value
            End If
            If (Original_N_Linhas.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(121).Value = CType(0, Object)
                Me.Adapter.UpdateCommand.Parameters(122).Value = CType(Original_N_Linhas.Value, Integer)
            Else
                Me.Adapter.UpdateCommand.Parameters(121).Value = CType(1, Object)
                Me.Adapter.UpdateCommand.Parameters(122).Value = Global.System.DBNull.Value
            End If
            If (Original_Total_PC.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(123).Value = CType(0, Object)
                Me.Adapter.UpdateCommand.Parameters(124).Value = CType(Original_Total_PC.Value, Integer)
            Else
                Me.Adapter.UpdateCommand.Parameters(123).Value = CType(1, Object)
                Me.Adapter.UpdateCommand.Parameters(124).Value = Global.System.DBNull.Value
            End If
            If (Original_Modificado Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(125).Value = CType(1, Object)
                Me.Adapter.UpdateCommand.Parameters(126).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(125).Value = CType(0, Object)
                Me.Adapter.UpdateCommand.Parameters(126).Value = CType(Original_Modificado, String)
            End If
            If (Original_Observacoes Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(127).Value = CType(1, Object)
                Me.Adapter.UpdateCommand.Parameters(128).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(127).Value = CType(0, Object)
                Me.Adapter.UpdateCommand.Parameters(128).Value = CType(Original_Observacoes, String)
            End If
            If (Original_Nome_Cliente Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(129).Value = CType(1, Object)
                Me.Adapter.UpdateCommand.Parameters(130).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(129).Value = CType(0, Object)
                Me.Adapter.UpdateCommand.Parameters(130).Value = CType(Original_Nome_Cliente, String)
            End If
            If (Original_CBarras Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(131).Value = CType(1, Object)
                Me.Adapter.UpdateCommand.Parameters(132).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(131).Value = CType(0, Object)
                Me.Adapter.UpdateCommand.Parameters(132).Value = CType(Original_CBarras, String)
            End If
            If (Original_Peso_Total.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(133).Value = CType(0, Object)
                Me.Adapter.UpdateCommand.Parameters(134).Value = CType(Original_Peso_Total.Value, Decimal)
            Else
                Me.Adapter.UpdateCommand.Parameters(133).Value = CType(1, Object)
                Me.Adapter.UpdateCommand.Parameters(134).Value = Global.System.DBNull.Value
            End If
            If (Original_OPrinted.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(135).Value = CType(0, Object)
                Me.Adapter.UpdateCommand.Parameters(136).Value = CType(Original_OPrinted.Value, Boolean)
            Else
                Me.Adapter.UpdateCommand.Parameters(135).Value = CType(1, Object)
                Me.Adapter.UpdateCommand.Parameters(136).Value = Global.System.DBNull.Value
            End If
            If (Original_Valor_Base.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(137).Value = CType(0, Object)
                Me.Adapter.UpdateCommand.Parameters(138).Value = CType(Original_Valor_Base.Value, Decimal)
            Else
                Me.Adapter.UpdateCommand.Parameters(137).Value = CType(1, Object)
                Me.Adapter.UpdateCommand.Parameters(138).Value = Global.System.DBNull.Value
            End If
            If (Original_Descontos.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(139).Value = CType(0, Object)
                Me.Adapter.UpdateCommand.Parameters(140).Value = CType(Original_Descontos.Value, Decimal)
            Else
                Me.Adapter.UpdateCommand.Parameters(139).Value = CType(1, Object)
                Me.Adapter.UpdateCommand.Parameters(140).Value = Global.System.DBNull.Value
            End If
            If (Original_CstTransp.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(141).Value = CType(0, Object)
                Me.Adapter.UpdateCommand.Parameters(142).Value = CType(Original_CstTransp.Value, Decimal)
            Else
                Me.Adapter.UpdateCommand.Parameters(141).Value = CType(1, Object)
                Me.Adapter.UpdateCommand.Parameters(142).Value = Global.System.DBNull.Value
            End If
            If (Original_ValorTotal.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(143).Value = CType(0, Object)
                Me.Adapter.UpdateCommand.Parameters(144).Value = CType(Original_ValorTotal.Value, Decimal)
            Else
                Me.Adapter.UpdateCommand.Parameters(143).Value = CType(1, Object)
                Me.Adapter.UpdateCommand.Parameters(144).Value = Global.System.DBNull.Value
            End If
            If (Original_ValorIva.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(145).Value = CType(0, Object)
                Me.Adapter.UpdateCommand.Parameters(146).Value = CType(Original_ValorIva.Value, Decimal)
            Else
                Me.Adapter.UpdateCommand.Parameters(145).Value = CType(1, Object)
                Me.Adapter.UpdateCommand.Parameters(146).Value = Global.System.DBNull.Value
            End If
            If (Original_AgrvEnergetico.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(147).Value = CType(0, Object)
                Me.Adapter.UpdateCommand.Parameters(148).Value = CType(Original_AgrvEnergetico.Value, Decimal)
            Else
                Me.Adapter.UpdateCommand.Parameters(147).Value = CType(1, Object)
                Me.Adapter.UpdateCommand.Parameters(148).Value = Global.System.DBNull.Value
            End If
            If (Original_GrandTotal.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(149).Value = CType(0, Object)
                Me.Adapter.UpdateCommand.Parameters(150).Value = CType(Original_GrandTotal.Value, Decimal)
            Else
                Me.Adapter.UpdateCommand.Parameters(149).Value = CType(1, Object)
                Me.Adapter.UpdateCommand.Parameters(150).Value = Global.System.DBNull.Value
            End If
            If (Original_Desconto_PP.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(151).Value = CType(0, Object)
                Me.Adapter.UpdateCommand.Parameters(152).Value = CType(Original_Desconto_PP.Value, Boolean)
            Else
                Me.Adapter.UpdateCommand.Parameters(151).Value = CType(1, Object)
                Me.Adapter.UpdateCommand.Parameters(152).Value = Global.System.DBNull.Value
            End If
            If (Original_PercentDescontoPP.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(153).Value = CType(0, Object)
                Me.Adapter.UpdateCommand.Parameters(154).Value = CType(Original_PercentDescontoPP.Value, Decimal)
            Else
                Me.Adapter.UpdateCommand.Parameters(153).Value = CType(1, Object)
                Me.Adapter.UpdateCommand.Parameters(154).Value = Global.System.DBNull.Value
            End If
            If (Original_ValorDescPP.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(155).Value = CType(0, Object)
                Me.Adapter.UpdateCommand.Parameters(156).Value = CType(Original_ValorDescPP.Value, Decimal)
            Else
                Me.Adapter.UpdateCommand.Parameters(155).Value = CType(1, Object)
                Me.Adapter.UpdateCommand.Parameters(156).Value = Global.System.DBNull.Value
            End If
            If (Original_PercentDescontoGlobal.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(157).Value = CType(0, Object)
                Me.Adapter.UpdateCommand.Parameters(158).Value = CType(Original_PercentDescontoGlobal.Value, Decimal)
            Else
                Me.Adapter.UpdateCommand.Parameters(157).Value = CType(1, Object)
                Me.Adapter.UpdateCommand.Parameters(158).Value = Global.System.DBNull.Value
            End If
            If (Original_DescontosGlobais.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(159).Value = CType(0, Object)
                Me.Adapter.UpdateCommand.Parameters(160).Value = CType(Original_DescontosGlobais.Value, Boolean)
            Else
                Me.Adapter.UpdateCommand.Parameters(159).Value = CType(1, Object)
                Me.Adapter.UpdateCommand.Parameters(160).Value = Global.System.DBNull.Value
            End If
            If (Original_DataEmissao.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(161).Value = CType(0, Object)
                Me.Adapter.UpdateCommand.Parameters(162).Value = CType(Original_DataEmissao.Value, Date)
            Else
                Me.Adapter.UpdateCommand.Parameters(161).Value = CType(1, Object)
                Me.Adapter.UpdateCommand.Parameters(162).Value = Global.System.DBNull.Value
            End If
            If (Original_CodRecibo Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(163).Value = CType(1, Object)
                Me.Adapter.UpdateCommand.Parameters(164).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(163).Value = CType(0, Object)
                Me.Adapter.UpdateCommand.Parameters(164).Value = CType(Original_CodRecibo, String)
            End If
            If (Original_Export_GRM.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(165).Value = CType(0, Object)
                Me.Adapter.UpdateCommand.Parameters(166).Value = CType(Original_Export_GRM.Value, Boolean)
            Else
                Me.Adapter.UpdateCommand.Parameters(165).Value = CType(1, Object)
                Me.Adapter.UpdateCommand.Parameters(166).Value = Global.System.DBNull.Value
            End If
            If (Original_CodGRM Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(167).Value = CType(1, Object)
                Me.Adapter.UpdateCommand.Parameters(168).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(167).Value = CType(0, Object)
                Me.Adapter.UpdateCommand.Parameters(168).Value = CType(Original_CodGRM, String)
            End If
            If (Original_Export_FT.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(169).Value = CType(0, Object)
                Me.Adapter.UpdateCommand.Parameters(170).Value = CType(Original_Export_FT.Value, Boolean)
            Else
                Me.Adapter.UpdateCommand.Parameters(169).Value = CType(1, Object)
                Me.Adapter.UpdateCommand.Parameters(170).Value = Global.System.DBNull.Value
            End If
            If (Original_CodFT Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(171).Value = CType(1, Object)
                Me.Adapter.UpdateCommand.Parameters(172).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(171).Value = CType(0, Object)
                Me.Adapter.UpdateCommand.Parameters(172).Value = CType(Original_CodFT, String)
            End If
            If (Original_Export_GT.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(173).Value = CType(0, Object)
                Me.Adapter.UpdateCommand.Parameters(174).Value = CType(Original_Export_GT.Value, Boolean)
            Else
                Me.Adapter.UpdateCommand.Parameters(173).Value = CType(1, Object)
                Me.Adapter.UpdateCommand.Parameters(174).Value = Global.System.DBNull.Value
            End If
            If (Original_CodGT Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(175).Value = CType(1, Object)
                Me.Adapter.UpdateCommand.Parameters(176).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(175).Value = CType(0, Object)
                Me.Adapter.UpdateCommand.Parameters(176).Value = CType(Original_CodGT, String)
            End If
            If (Original_Export_GTO.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(177).Value = CType(0, Object)
                Me.Adapter.UpdateCommand.Parameters(178).Value = CType(Original_Export_GTO.Value, Boolean)
            Else
                Me.Adapter.UpdateCommand.Parameters(177).Value = CType(1, Object)
                Me.Adapter.UpdateCommand.Parameters(178).Value = Global.System.DBNull.Value
            End If
            If (Original_CodGTO Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(179).Value = CType(1, Object)
                Me.Adapter.UpdateCommand.Parameters(180).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(179).Value = CType(0, Object)
                Me.Adapter.UpdateCommand.Parameters(180).Value = CType(Original_CodGTO, String)
            End If
            If (Original_Export_OP.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(181).Value = CType(0, Object)
                Me.Adapter.UpdateCommand.Parameters(182).Value = CType(Original_Export_OP.Value, Boolean)
            Else
                Me.Adapter.UpdateCommand.Parameters(181).Value = CType(1, Object)
                Me.Adapter.UpdateCommand.Parameters(182).Value = Global.System.DBNull.Value
            End If
            If (Original_CodOP Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(183).Value = CType(1, Object)
                Me.Adapter.UpdateCommand.Parameters(184).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(183).Value = CType(0, Object)
                Me.Adapter.UpdateCommand.Parameters(184).Value = CType(Original_CodOP, String)
            End If
            If (Original_Export_OPNC.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(185).Value = CType(0, Object)
                Me.Adapter.UpdateCommand.Parameters(186).Value = CType(Original_Export_OPNC.Value, Boolean)
            Else
                Me.Adapter.UpdateCommand.Parameters(185).Value = CType(1, Object)
                Me.Adapter.UpdateCommand.Parameters(186).Value = Global.System.DBNull.Value
            End If
            If (Original_CodOPNC Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(187).Value = CType(1, Object)
                Me.Adapter.UpdateCommand.Parameters(188).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(187).Value = CType(0, Object)
                Me.Adapter.UpdateCommand.Parameters(188).Value = CType(Original_CodOPNC, String)
            End If
            If (Original_Export_OPM.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(189).Value = CType(0, Object)
                Me.Adapter.UpdateCommand.Parameters(190).Value = CType(Original_Export_OPM.Value, Boolean)
            Else
                Me.Adapter.UpdateCommand.Parameters(189).Value = CType(1, Object)
                Me.Adapter.UpdateCommand.Parameters(190).Value = Global.System.DBNull.Value
            End If
            If (Original_CodOPM Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(191).Value = CType(1, Object)
                Me.Adapter.UpdateCommand.Parameters(192).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(191).Value = CType(0, Object)
                Me.Adapter.UpdateCommand.Parameters(192).Value = CType(Original_CodOPM, String)
            End If
            If (Original_Total_VD.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(193).Value = CType(0, Object)
                Me.Adapter.UpdateCommand.Parameters(194).Value = CType(Original_Total_VD.Value, Integer)
            Else
                Me.Adapter.UpdateCommand.Parameters(193).Value = CType(1, Object)
                Me.Adapter.UpdateCommand.Parameters(194).Value = Global.System.DBNull.Value
            End If
            If (Original_Cod_Obra Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(195).Value = CType(1, Object)
                Me.Adapter.UpdateCommand.Parameters(196).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(195).Value = CType(0, Object)
                Me.Adapter.UpdateCommand.Parameters(196).Value = CType(Original_Cod_Obra, String)
            End If
            If (Original_Viatura Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(197).Value = CType(1, Object)
                Me.Adapter.UpdateCommand.Parameters(198).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(197).Value = CType(0, Object)
                Me.Adapter.UpdateCommand.Parameters(198).Value = CType(Original_Viatura, String)
            End If
            If (Original_Local_Carga Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(199).Value = CType(1, Object)
                Me.Adapter.UpdateCommand.Parameters(200).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(199).Value = CType(0, Object)
                Me.Adapter.UpdateCommand.Parameters(200).Value = CType(Original_Local_Carga, String)
            End If
            If (Original_Local_Descarga Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(201).Value = CType(1, Object)
                Me.Adapter.UpdateCommand.Parameters(202).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(201).Value = CType(0, Object)
                Me.Adapter.UpdateCommand.Parameters(202).Value = CType(Original_Local_Descarga, String)
            End If
            If (Original_Data_Carga.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(203).Value = CType(0, Object)
                Me.Adapter.UpdateCommand.Parameters(204).Value = CType(Original_Data_Carga.Value, Date)
            Else
                Me.Adapter.UpdateCommand.Parameters(203).Value = CType(1, Object)
                Me.Adapter.UpdateCommand.Parameters(204).Value = Global.System.DBNull.Value
            End If
            If (Original_Hora_Carga Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(205).Value = CType(1, Object)
                Me.Adapter.UpdateCommand.Parameters(206).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(205).Value = CType(0, Object)
                Me.Adapter.UpdateCommand.Parameters(206).Value = CType(Original_Hora_Carga, String)
            End If
            If (Original_Nome Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(207).Value = CType(1, Object)
                Me.Adapter.UpdateCommand.Parameters(208).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(207).Value = CType(0, Object)
                Me.Adapter.UpdateCommand.Parameters(208).Value = CType(Original_Nome, String)
            End If
            If (Original_Morada Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(209).Value = CType(1, Object)
                Me.Adapter.UpdateCommand.Parameters(210).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(209).Value = CType(0, Object)
                Me.Adapter.UpdateCommand.Parameters(210).Value = CType(Original_Morada, String)
            End If
            If (Original_Localidade Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(211).Value = CType(1, Object)
                Me.Adapter.UpdateCommand.Parameters(212).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(211).Value = CType(0, Object)
                Me.Adapter.UpdateCommand.Parameters(212).Value = CType(Original_Localidade, String)
            End If
            If (Original_Cod_Postal Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(213).Value = CType(1, Object)
                Me.Adapter.UpdateCommand.Parameters(214).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(213).Value = CType(0, Object)
                Me.Adapter.UpdateCommand.Parameters(214).Value = CType(Original_Cod_Postal, String)
            End If
            If (Original_Cidade Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(215).Value = CType(1, Object)
                Me.Adapter.UpdateCommand.Parameters(216).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(215).Value = CType(0, Object)
                Me.Adapter.UpdateCommand.Parameters(216).Value = CType(Original_Cidade, String)
            End If
            If (Original_Pais Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(217).Value = CType(1, Object)
                Me.Adapter.UpdateCommand.Parameters(218).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(217).Value = CType(0, Object)
                Me.Adapter.UpdateCommand.Parameters(218).Value = CType(Original_Pais, String)
            End If
            If (Original_Mesmo_Destino.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(219).Value = CType(0, Object)
                Me.Adapter.UpdateCommand.Parameters(220).Value = CType(Original_Mesmo_Destino.Value, Boolean)
            Else
                Me.Adapter.UpdateCommand.Parameters(219).Value = CType(1, Object)
                Me.Adapter.UpdateCommand.Parameters(220).Value = Global.System.DBNull.Value
            End If
            If (Original_Tipo_Doc.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(221).Value = CType(0, Object)
                Me.Adapter.UpdateCommand.Parameters(222).Value = CType(Original_Tipo_Doc.Value, Integer)
            Else
                Me.Adapter.UpdateCommand.Parameters(221).Value = CType(1, Object)
                Me.Adapter.UpdateCommand.Parameters(222).Value = Global.System.DBNull.Value
            End If
            If (Original_Criado Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(223).Value = CType(1, Object)
                Me.Adapter.UpdateCommand.Parameters(224).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(223).Value = CType(0, Object)
                Me.Adapter.UpdateCommand.Parameters(224).Value = CType(Original_Criado, String)
            End If
            If (Original_CodOrc Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(225).Value = CType(1, Object)
                Me.Adapter.UpdateCommand.Parameters(226).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(225).Value = CType(0, Object)
                Me.Adapter.UpdateCommand.Parameters(226).Value = CType(Original_CodOrc, String)
            End If
            If (Original_Export_ORC.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(227).Value = CType(0, Object)
                Me.Adapter.UpdateCommand.Parameters(228).Value = CType(Original_Export_ORC.Value, Boolean)
            Else
                Me.Adapter.UpdateCommand.Parameters(227).Value = CType(1, Object)
                Me.Adapter.UpdateCommand.Parameters(228).Value = Global.System.DBNull.Value
            End If
            If (Original_CodOPMT Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(229).Value = CType(1, Object)
                Me.Adapter.UpdateCommand.Parameters(230).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(229).Value = CType(0, Object)
                Me.Adapter.UpdateCommand.Parameters(230).Value = CType(Original_CodOPMT, String)
            End If
            If (Original_Export_OPMT.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(231).Value = CType(0, Object)
                Me.Adapter.UpdateCommand.Parameters(232).Value = CType(Original_Export_OPMT.Value, Boolean)
            Else
                Me.Adapter.UpdateCommand.Parameters(231).Value = CType(1, Object)
                Me.Adapter.UpdateCommand.Parameters(232).Value = Global.System.DBNull.Value
            End If
            If (Original_CodNTD Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(233).Value = CType(1, Object)
                Me.Adapter.UpdateCommand.Parameters(234).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(233).Value = CType(0, Object)
                Me.Adapter.UpdateCommand.Parameters(234).Value = CType(Original_CodNTD, String)
            End If
            If (Original_Export_NTD.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(235).Value = CType(0, Object)
                Me.Adapter.UpdateCommand.Parameters(236).Value = CType(Original_Export_NTD.Value, Boolean)
            Else
                Me.Adapter.UpdateCommand.Parameters(235).Value = CType(1, Object)
                Me.Adapter.UpdateCommand.Parameters(236).Value = Global.System.DBNull.Value
            End If
            If (Original_CodNTC Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(237).Value = CType(1, Object)
                Me.Adapter.UpdateCommand.Parameters(238).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(237).Value = CType(0, Object)
                Me.Adapter.UpdateCommand.Parameters(238).Value = CType(Original_CodNTC, String)
            End If
            If (Original_Export_NTC.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(239).Value = CType(0, Object)
                Me.Adapter.UpdateCommand.Parameters(240).Value = CType(Original_Export_NTC.Value, Boolean)
            Else
                Me.Adapter.UpdateCommand.Parameters(239).Value = CType(1, Object)
                Me.Adapter.UpdateCommand.Parameters(240).Value = Global.System.DBNull.Value
            End If
            If (Original_CodVND Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(241).Value = CType(1, Object)
                Me.Adapter.UpdateCommand.Parameters(242).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(241).Value = CType(0, Object)
                Me.Adapter.UpdateCommand.Parameters(242).Value = CType(Original_CodVND, String)
            End If
            If (Original_Export_VND.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(243).Value = CType(0, Object)
                Me.Adapter.UpdateCommand.Parameters(244).Value = CType(Original_Export_VND.Value, Boolean)
            Else
                Me.Adapter.UpdateCommand.Parameters(243).Value = CType(1, Object)
                Me.Adapter.UpdateCommand.Parameters(244).Value = Global.System.DBNull.Value
            End If
            If (Original_Pronto.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(245).Value = CType(0, Object)
                Me.Adapter.UpdateCommand.Parameters(246).Value = CType(Original_Pronto.Value, Boolean)
            Else
                Me.Adapter.UpdateCommand.Parameters(245).Value = CType(1, Object)
                Me.Adapter.UpdateCommand.Parameters(246).Value = Global.System.DBNull.Value
            End If
            If (Original_Executing.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(247).Value = CType(0, Object)
                Me.Adapter.UpdateCommand.Parameters(248).Value = CType(Original_Executing.Value, Boolean)
            Else
                Me.Adapter.UpdateCommand.Parameters(247).Value = CType(1, Object)
                Me.Adapter.UpdateCommand.Parameters(248).Value = Global.System.DBNull.Value
            End If
            If (Original_Optimizado.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(249).Value = CType(0, Object)
                Me.Adapter.UpdateCommand.Parameters(250).Value = CType(Original_Optimizado.Value, Boolean)
            Else
                Me.Adapter.UpdateCommand.Parameters(249).Value = CType(1, Object)
                Me.Adapter.UpdateCommand.Parameters(250).Value = Global.System.DBNull.Value
            End If
            If (Original_AreaOptz.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(251).Value = CType(0, Object)
                Me.Adapter.UpdateCommand.Parameters(252).Value = CType(Original_AreaOptz.Value, Decimal)
            Else
                Me.Adapter.UpdateCommand.Parameters(251).Value = CType(1, Object)
                Me.Adapter.UpdateCommand.Parameters(252).Value = Global.System.DBNull.Value
            End If
            If (Original_CodDEV Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(253).Value = CType(1, Object)
                Me.Adapter.UpdateCommand.Parameters(254).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(253).Value = CType(0, Object)
                Me.Adapter.UpdateCommand.Parameters(254).Value = CType(Original_CodDEV, String)
            End If
            If (Original_Export_DEV.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(255).Value = CType(0, Object)
                Me.Adapter.UpdateCommand.Parameters(256).Value = CType(Original_Export_DEV.Value, Boolean)
            Else
                Me.Adapter.UpdateCommand.Parameters(255).Value = CType(1, Object)
                Me.Adapter.UpdateCommand.Parameters(256).Value = Global.System.DBNull.Value
            End If
            If (Original_CodEMP Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(257).Value = CType(1, Object)
                Me.Adapter.UpdateCommand.Parameters(258).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(257).Value = CType(0, Object)
                Me.Adapter.UpdateCommand.Parameters(258).Value = CType(Original_CodEMP, String)
            End If
            If (Original_Export_EMP.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(259).Value = CType(0, Object)
                Me.Adapter.UpdateCommand.Parameters(260).Value = CType(Original_Export_EMP.Value, Boolean)
            Else
                Me.Adapter.UpdateCommand.Parameters(259).Value = CType(1, Object)
                Me.Adapter.UpdateCommand.Parameters(260).Value = Global.System.DBNull.Value
            End If
            If (Original_CodENC Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(261).Value = CType(1, Object)
                Me.Adapter.UpdateCommand.Parameters(262).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(261).Value = CType(0, Object)
                Me.Adapter.UpdateCommand.Parameters(262).Value = CType(Original_CodENC, String)
            End If
            If (Original_Export_ENC.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(263).Value = CType(0, Object)
                Me.Adapter.UpdateCommand.Parameters(264).Value = CType(Original_Export_ENC.Value, Boolean)
            Else
                Me.Adapter.UpdateCommand.Parameters(263).Value = CType(1, Object)
                Me.Adapter.UpdateCommand.Parameters(264).Value = Global.System.DBNull.Value
            End If
            If (Original_Liquidado.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(265).Value = CType(0, Object)
                Me.Adapter.UpdateCommand.Parameters(266).Value = CType(Original_Liquidado.Value, Boolean)
            Else
                Me.Adapter.UpdateCommand.Parameters(265).Value = CType(1, Object)
                Me.Adapter.UpdateCommand.Parameters(266).Value = Global.System.DBNull.Value
            End If
            If (Original_CodDocFor Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(267).Value = CType(1, Object)
                Me.Adapter.UpdateCommand.Parameters(268).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(267).Value = CType(0, Object)
                Me.Adapter.UpdateCommand.Parameters(268).Value = CType(Original_CodDocFor, String)
            End If
            If (Original_DataDocFor.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(269).Value = CType(0, Object)
                Me.Adapter.UpdateCommand.Parameters(270).Value = CType(Original_DataDocFor.Value, Date)
            Else
                Me.Adapter.UpdateCommand.Parameters(269).Value = CType(1, Object)
                Me.Adapter.UpdateCommand.Parameters(270).Value = Global.System.DBNull.Value
            End If
            If (Original_Vendedor.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(271).Value = CType(0, Object)
                Me.Adapter.UpdateCommand.Parameters(272).Value = CType(Original_Vendedor.Value, Integer)
            Else
                Me.Adapter.UpdateCommand.Parameters(271).Value = CType(1, Object)
                Me.Adapter.UpdateCommand.Parameters(272).Value = Global.System.DBNull.Value
            End If
            If (Original_ExportCont.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(273).Value = CType(0, Object)
                Me.Adapter.UpdateCommand.Parameters(274).Value = CType(Original_ExportCont.Value, Boolean)
            Else
                Me.Adapter.UpdateCommand.Parameters(273).Value = CType(1, Object)
                Me.Adapter.UpdateCommand.Parameters(274).Value = Global.System.DBNull.Value
            End If
            If (Original_Emitir.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(275).Value = CType(0, Object)
                Me.Adapter.UpdateCommand.Parameters(276).Value = CType(Original_Emitir.Value, Boolean)
            Else
                Me.Adapter.UpdateCommand.Parameters(275).Value = CType(1, Object)
                Me.Adapter.UpdateCommand.Parameters(276).Value = Global.System.DBNull.Value
            End If
            If (Original_Area_Total_Optz.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(277).Value = CType(0, Object)
                Me.Adapter.UpdateCommand.Parameters(278).Value = CType(Original_Area_Total_Optz.Value, Decimal)
            Else
                Me.Adapter.UpdateCommand.Parameters(277).Value = CType(1, Object)
                Me.Adapter.UpdateCommand.Parameters(278).Value = Global.System.DBNull.Value
            End If
            If (Original_Peso_Total_Optz.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(279).Value = CType(0, Object)
                Me.Adapter.UpdateCommand.Parameters(280).Value = CType(Original_Peso_Total_Optz.Value, Decimal)
            Else
                Me.Adapter.UpdateCommand.Parameters(279).Value = CType(1, Object)
                Me.Adapter.UpdateCommand.Parameters(280).Value = Global.System.DBNull.Value
            End If
            If (Original_Cod_NC Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(281).Value = CType(1, Object)
                Me.Adapter.UpdateCommand.Parameters(282).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(281).Value = CType(0, Object)
                Me.Adapter.UpdateCommand.Parameters(282).Value = CType(Original_Cod_NC, String)
            End If
            If (Original_Export_NC.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(283).Value = CType(0, Object)
                Me.Adapter.UpdateCommand.Parameters(284).Value = CType(Original_Export_NC.Value, Boolean)
            Else
                Me.Adapter.UpdateCommand.Parameters(283).Value = CType(1, Object)
                Me.Adapter.UpdateCommand.Parameters(284).Value = Global.System.DBNull.Value
            End If
            If (Original_Total_ML.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(285).Value = CType(0, Object)
                Me.Adapter.UpdateCommand.Parameters(286).Value = CType(Original_Total_ML.Value, Decimal)
            Else
                Me.Adapter.UpdateCommand.Parameters(285).Value = CType(1, Object)
                Me.Adapter.UpdateCommand.Parameters(286).Value = Global.System.DBNull.Value
            End If
            If (Original_Data_Conclusao.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(287).Value = CType(0, Object)
                Me.Adapter.UpdateCommand.Parameters(288).Value = CType(Original_Data_Conclusao.Value, Date)
            Else
                Me.Adapter.UpdateCommand.Parameters(287).Value = CType(1, Object)
                Me.Adapter.UpdateCommand.Parameters(288).Value = Global.System.DBNull.Value
            End If
            If (Original_Export_FT_FC.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(289).Value = CType(0, Object)
                Me.Adapter.UpdateCommand.Parameters(290).Value = CType(Original_Export_FT_FC.Value, Boolean)
            Else
                Me.Adapter.UpdateCommand.Parameters(289).Value = CType(1, Object)
                Me.Adapter.UpdateCommand.Parameters(290).Value = Global.System.DBNull.Value
            End If
            If (Original_CodFT_FC Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(291).Value = CType(1, Object)
                Me.Adapter.UpdateCommand.Parameters(292).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(291).Value = CType(0, Object)
                Me.Adapter.UpdateCommand.Parameters(292).Value = CType(Original_CodFT_FC, String)
            End If
            If (Original_Export_GRM_FC.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(293).Value = CType(0, Object)
                Me.Adapter.UpdateCommand.Parameters(294).Value = CType(Original_Export_GRM_FC.Value, Boolean)
            Else
                Me.Adapter.UpdateCommand.Parameters(293).Value = CType(1, Object)
                Me.Adapter.UpdateCommand.Parameters(294).Value = Global.System.DBNull.Value
            End If
            If (Original_CodGRM_FC Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(295).Value = CType(1, Object)
                Me.Adapter.UpdateCommand.Parameters(296).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(295).Value = CType(0, Object)
                Me.Adapter.UpdateCommand.Parameters(296).Value = CType(Original_CodGRM_FC, String)
            End If
            If (Original_Export_GT_FC.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(297).Value = CType(0, Object)
                Me.Adapter.UpdateCommand.Parameters(298).Value = CType(Original_Export_GT_FC.Value, Boolean)
            Else
                Me.Adapter.UpdateCommand.Parameters(297).Value = CType(1, Object)
                Me.Adapter.UpdateCommand.Parameters(298).Value = Global.System.DBNull.Value
            End If
            If (Original_CodGT_FC Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(299).Value = CType(1, Object)
                Me.Adapter.UpdateCommand.Parameters(300).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(299).Value = CType(0, Object)
                Me.Adapter.UpdateCommand.Parameters(300).Value = CType(Original_CodGT_FC, String)
            End If
            If (Original_Export_GTO_FC.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(301).Value = CType(0, Object)
                Me.Adapter.UpdateCommand.Parameters(302).Value = CType(Original_Export_GTO_FC.Value, Boolean)
            Else
                Me.Adapter.UpdateCommand.Parameters(301).Value = CType(1, Object)
                Me.Adapter.UpdateCommand.Parameters(302).Value = Global.System.DBNull.Value
            End If
            If (Original_CodGTO_FC Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(303).Value = CType(1, Object)
                Me.Adapter.UpdateCommand.Parameters(304).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(303).Value = CType(0, Object)
                Me.Adapter.UpdateCommand.Parameters(304).Value = CType(Original_CodGTO_FC, String)
            End If
            If (Original_Export_VND_FC.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(305).Value = CType(0, Object)
                Me.Adapter.UpdateCommand.Parameters(306).Value = CType(Original_Export_VND_FC.Value, Boolean)
            Else
                Me.Adapter.UpdateCommand.Parameters(305).Value = CType(1, Object)
                Me.Adapter.UpdateCommand.Parameters(306).Value = Global.System.DBNull.Value
            End If
            If (Original_CodVND_FC Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(307).Value = CType(1, Object)
                Me.Adapter.UpdateCommand.Parameters(308).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(307).Value = CType(0, Object)
                Me.Adapter.UpdateCommand.Parameters(308).Value = CType(Original_CodVND_FC, String)
            End If
            If (Original_InvoiceStatus Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(309).Value = CType(1, Object)
                Me.Adapter.UpdateCommand.Parameters(310).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(309).Value = CType(0, Object)
                Me.Adapter.UpdateCommand.Parameters(310).Value = CType(Original_InvoiceStatus, String)
            End If
            If (Original_Hash Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(311).Value = CType(1, Object)
                Me.Adapter.UpdateCommand.Parameters(312).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(311).Value = CType(0, Object)
                Me.Adapter.UpdateCommand.Parameters(312).Value = CType(Original_Hash, String)
            End If
            If (Original_HashControl Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(313).Value = CType(1, Object)
                Me.Adapter.UpdateCommand.Parameters(314).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(313).Value = CType(0, Object)
                Me.Adapter.UpdateCommand.Parameters(314).Value = CType(Original_HashControl, String)
            End If
            If (Original_Contencioso.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(315).Value = CType(0, Object)
                Me.Adapter.UpdateCommand.Parameters(316).Value = CType(Original_Contencioso.Value, Boolean)
            Else
                Me.Adapter.UpdateCommand.Parameters(315).Value = CType(1, Object)
                Me.Adapter.UpdateCommand.Parameters(316).Value = Global.System.DBNull.Value
            End If
            If (Original_VPendente.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(317).Value = CType(0, Object)
                Me.Adapter.UpdateCommand.Parameters(318).Value = CType(Original_VPendente.Value, Decimal)
            Else
                Me.Adapter.UpdateCommand.Parameters(317).Value = CType(1, Object)
                Me.Adapter.UpdateCommand.Parameters(318).Value = Global.System.DBNull.Value
            End If
            If (Original_DataVencimento.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(319).Value = CType(0, Object)
                Me.Adapter.UpdateCommand.Parameters(320).Value = CType(Original_DataVencimento.Value, Date)
            Else
                Me.Adapter.UpdateCommand.Parameters(319).Value = CType(1, Object)
                Me.Adapter.UpdateCommand.Parameters(320).Value = Global.System.DBNull.Value
            End If
            If (Original_Export_XML.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(321).Value = CType(0, Object)
                Me.Adapter.UpdateCommand.Parameters(322).Value = CType(Original_Export_XML.Value, Boolean)
            Else
                Me.Adapter.UpdateCommand.Parameters(321).Value = CType(1, Object)
                Me.Adapter.UpdateCommand.Parameters(322).Value = Global.System.DBNull.Value
            End If
            If (Original_intNumero.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(323).Value = CType(0, Object)
                Me.Adapter.UpdateCommand.Parameters(324).Value = CType(Original_intNumero.Value, Long)
            Else
                Me.Adapter.UpdateCommand.Parameters(323).Value = CType(1, Object)
                Me.Adapter.UpdateCommand.Parameters(324).Value = Global.System.DBNull.Value
            End If
            Me.Adapter.UpdateCommand.Parameters(325).Value = CType(Codigo_Auto, Long)
            Dim previousConnectionState As Global.System.Data.ConnectionState = Me.Adapter.UpdateCommand.Connection.State
            If ((Me.Adapter.UpdateCommand.Connection.State And Global.System.Data.ConnectionState.Open)  _
                        <> Global.System.Data.ConnectionState.Open) Then
                Me.Adapter.UpdateCommand.Connection.Open
            End If
            Try 
                Dim returnValue As Integer = Me.Adapter.UpdateCommand.ExecuteNonQuery
                Return returnValue
            Finally
                If (previousConnectionState = Global.System.Data.ConnectionState.Closed) Then
                    Me.Adapter.UpdateCommand.Connection.Close
                End If
            End Try
        End Function
        
    End Class
    
End Namespace
