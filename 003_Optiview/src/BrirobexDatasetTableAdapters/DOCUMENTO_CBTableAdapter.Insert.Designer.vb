Namespace BrirobexDatasetTableAdapters
    Partial Public Class DOCUMENTO_CBTableAdapter
        Inherits Global.System.ComponentModel.Component

        <Global.System.ComponentModel.DataObjectMethodAttribute(Global.System.ComponentModel.DataObjectMethodType.Insert, True), _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter")> _
        Public Overloads Overridable Function Insert(ByVal Codigo As String, ByVal Cod_Cliente As String, ByVal Data_Pedido As Global.System.Nullable(Of Date), ByVal Data_Entrega As Global.System.Nullable(Of Date), ByVal Requisicao As String, ByVal Area_Total As Global.System.Nullable(Of Decimal), ByVal N_Linhas As Global.System.Nullable(Of Integer), ByVal Total_PC As Global.System.Nullable(Of Integer), ByVal Modificado As String, ByVal Observacoes As String, ByVal Nome_Cliente As String, ByVal CBarras As String, ByVal Peso_Total As Global.System.Nullable(Of Decimal), ByVal OPrinted As Global.System.Nullable(Of Boolean), ByVal Valor_Base As Global.System.Nullable(Of Decimal), ByVal Descontos As Global.System.Nullable(Of Decimal), ByVal CstTransp As Global.System.Nullable(Of Decimal), ByVal ValorTotal As Global.System.Nullable(Of Decimal), ByVal ValorIva As Global.System.Nullable(Of Decimal), ByVal AgrvEnergetico As Global.System.Nullable(Of Decimal), ByVal GrandTotal As Global.System.Nullable(Of Decimal), ByVal Desconto_PP As Global.System.Nullable(Of Boolean), ByVal PercentDescontoPP As Global.System.Nullable(Of Decimal), ByVal ValorDescPP As Global.System.Nullable(Of Decimal), ByVal PercentDescontoGlobal As Global.System.Nullable(Of Decimal), ByVal DescontosGlobais As Global.System.Nullable(Of Boolean), ByVal DataEmissao As Global.System.Nullable(Of Date), ByVal CodRecibo As String, ByVal Export_GRM As Global.System.Nullable(Of Boolean), ByVal CodGRM As String, ByVal Export_FT As Global.System.Nullable(Of Boolean), ByVal CodFT As String, ByVal Export_GT As Global.System.Nullable(Of Boolean), ByVal CodGT As String, ByVal Export_GTO As Global.System.Nullable(Of Boolean), ByVal CodGTO As String, ByVal Export_OP As Global.System.Nullable(Of Boolean), ByVal CodOP As String, ByVal Export_OPNC As Global.System.Nullable(Of Boolean), ByVal CodOPNC As String, ByVal Export_OPM As Global.System.Nullable(Of Boolean), ByVal CodOPM As String, ByVal Total_VD As Global.System.Nullable(Of Integer), ByVal Cod_Obra As String, ByVal Viatura As String, ByVal Local_Carga As String, ByVal Local_Descarga As String, ByVal Data_Carga As Global.System.Nullable(Of Date), ByVal Hora_Carga As String, ByVal Nome As String, ByVal Morada As String, ByVal Localidade As String, ByVal Cod_Postal As String, ByVal Cidade As String, ByVal Pais As String, ByVal Mesmo_Destino As Global.System.Nullable(Of Boolean), ByVal Tipo_Doc As Global.System.Nullable(Of Integer), ByVal Criado As String, ByVal CodOrc As String, ByVal Export_ORC As Global.System.Nullable(Of Boolean), ByVal CodOPMT As String, ByVal Export_OPMT As Global.System.Nullable(Of Boolean), ByVal CodNTD As String, ByVal Export_NTD As Global.System.Nullable(Of Boolean), ByVal CodNTC As String, ByVal Export_NTC As Global.System.Nullable(Of Boolean), ByVal CodVND As String, ByVal Export_VND As Global.System.Nullable(Of Boolean), ByVal Pronto As Global.System.Nullable(Of Boolean), ByVal Executing As Global.System.Nullable(Of Boolean), ByVal Optimizado As Global.System.Nullable(Of Boolean), ByVal AreaOptz As Global.System.Nullable(Of Decimal), ByVal CodDEV As String, ByVal Export_DEV As Global.System.Nullable(Of Boolean), ByVal CodEMP As String, ByVal Export_EMP As Global.System.Nullable(Of Boolean), ByVal CodENC As String, ByVal Export_ENC As Global.System.Nullable(Of Boolean), ByVal Liquidado As Global.System.Nullable(Of Boolean), ByVal CodDocFor As String, ByVal DataDocFor As Global.System.Nullable(Of Date), ByVal Vendedor As Global.System.Nullable(Of Integer), ByVal ExportCont As Global.System.Nullable(Of Boolean), ByVal Emitir As Global.System.Nullable(Of Boolean), ByVal Area_Total_Optz As Global.System.Nullable(Of Decimal), ByVal Peso_Total_Optz As Global.System.Nullable(Of Decimal), ByVal Cod_NC As String, ByVal Export_NC As Global.System.Nullable(Of Boolean), ByVal Total_ML As Global.System.Nullable(Of Decimal), ByVal Data_Conclusao As Global.System.Nullable(Of Date), ByVal Export_FT_FC As Global.System.Nullable(Of Boolean), ByVal CodFT_FC As String, ByVal Export_GRM_FC As Global.System.Nullable(Of Boolean), ByVal CodGRM_FC As String, ByVal Export_GT_FC As Global.System.Nullable(Of Boolean), ByVal CodGT_FC As String, ByVal Export_GTO_FC As Global.System.Nullable(Of Boolean), ByVal CodGTO_FC As String, ByVal Export_VND_FC As Global.System.Nullable(Of Boolean), ByVal CodVND_FC As String, ByVal InvoiceStatus As String, ByVal Hash As String, ByVal HashControl As String, ByVal Contencioso As Global.System.Nullable(Of Boolean), ByVal VPendente As Global.System.Nullable(Of Decimal), ByVal DataVencimento As Global.System.Nullable(Of Date), ByVal Export_XML As Global.System.Nullable(Of Boolean), ByVal intNumero As Global.System.Nullable(Of Long)) As Integer
            If (Codigo Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(0).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(0).Value = CType(Codigo, String)
            End If
            If (Cod_Cliente Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(1).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(1).Value = CType(Cod_Cliente, String)
            End If
            If (Data_Pedido.HasValue = True) Then
                Me.Adapter.InsertCommand.Parameters(2).Value = CType(Data_Pedido.Value, Date)
            Else
                Me.Adapter.InsertCommand.Parameters(2).Value = Global.System.DBNull.Value
            End If
            If (Data_Entrega.HasValue = True) Then
                Me.Adapter.InsertCommand.Parameters(3).Value = CType(Data_Entrega.Value, Date)
            Else
                Me.Adapter.InsertCommand.Parameters(3).Value = Global.System.DBNull.Value
            End If
            If (Requisicao Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(4).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(4).Value = CType(Requisicao, String)
            End If
            If (Area_Total.HasValue = True) Then
                Me.Adapter.InsertCommand.Parameters(5).Value = CType(Area_Total.Value, Decimal)
            Else
                Me.Adapter.InsertCommand.Parameters(5).Value = Global.System.DBNull.Value
            End If
            If (N_Linhas.HasValue = True) Then
                Me.Adapter.InsertCommand.Parameters(6).Value = CType(N_Linhas.Value, Integer)
            Else
                Me.Adapter.InsertCommand.Parameters(6).Value = Global.System.DBNull.Value
            End If
            If (Total_PC.HasValue = True) Then
                Me.Adapter.InsertCommand.Parameters(7).Value = CType(Total_PC.Value, Integer)
            Else
                Me.Adapter.InsertCommand.Parameters(7).Value = Global.System.DBNull.Value
            End If
            If (Modificado Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(8).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(8).Value = CType(Modificado, String)
            End If
            If (Observacoes Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(9).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(9).Value = CType(Observacoes, String)
            End If
            If (Nome_Cliente Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(10).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(10).Value = CType(Nome_Cliente, String)
            End If
            If (CBarras Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(11).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(11).Value = CType(CBarras, String)
            End If
            If (Peso_Total.HasValue = True) Then
                Me.Adapter.InsertCommand.Parameters(12).Value = CType(Peso_Total.Value, Decimal)
            Else
                Me.Adapter.InsertCommand.Parameters(12).Value = Global.System.DBNull.Value
            End If
            If (OPrinted.HasValue = True) Then
                Me.Adapter.InsertCommand.Parameters(13).Value = CType(OPrinted.Value, Boolean)
            Else
                Me.Adapter.InsertCommand.Parameters(13).Value = Global.System.DBNull.Value
            End If
            If (Valor_Base.HasValue = True) Then
                Me.Adapter.InsertCommand.Parameters(14).Value = CType(Valor_Base.Value, Decimal)
            Else
                Me.Adapter.InsertCommand.Parameters(14).Value = Global.System.DBNull.Value
            End If
            If (Descontos.HasValue = True) Then
                Me.Adapter.InsertCommand.Parameters(15).Value = CType(Descontos.Value, Decimal)
            Else
                Me.Adapter.InsertCommand.Parameters(15).Value = Global.System.DBNull.Value
            End If
            If (CstTransp.HasValue = True) Then
                Me.Adapter.InsertCommand.Parameters(16).Value = CType(CstTransp.Value, Decimal)
            Else
                Me.Adapter.InsertCommand.Parameters(16).Value = Global.System.DBNull.Value
            End If
            If (ValorTotal.HasValue = True) Then
                Me.Adapter.InsertCommand.Parameters(17).Value = CType(ValorTotal.Value, Decimal)
            Else
                Me.Adapter.InsertCommand.Parameters(17).Value = Global.System.DBNull.Value
            End If
            If (ValorIva.HasValue = True) Then
                Me.Adapter.InsertCommand.Parameters(18).Value = CType(ValorIva.Value, Decimal)
            Else
                Me.Adapter.InsertCommand.Parameters(18).Value = Global.System.DBNull.Value
            End If
            If (AgrvEnergetico.HasValue = True) Then
                Me.Adapter.InsertCommand.Parameters(19).Value = CType(AgrvEnergetico.Value, Decimal)
            Else
                Me.Adapter.InsertCommand.Parameters(19).Value = Global.System.DBNull.Value
            End If
            If (GrandTotal.HasValue = True) Then
                Me.Adapter.InsertCommand.Parameters(20).Value = CType(GrandTotal.Value, Decimal)
            Else
                Me.Adapter.InsertCommand.Parameters(20).Value = Global.System.DBNull.Value
            End If
            If (Desconto_PP.HasValue = True) Then
                Me.Adapter.InsertCommand.Parameters(21).Value = CType(Desconto_PP.Value, Boolean)
            Else
                Me.Adapter.InsertCommand.Parameters(21).Value = Global.System.DBNull.Value
            End If
            If (PercentDescontoPP.HasValue = True) Then
                Me.Adapter.InsertCommand.Parameters(22).Value = CType(PercentDescontoPP.Value, Decimal)
            Else
                Me.Adapter.InsertCommand.Parameters(22).Value = Global.System.DBNull.Value
            End If
            If (ValorDescPP.HasValue = True) Then
                Me.Adapter.InsertCommand.Parameters(23).Value = CType(ValorDescPP.Value, Decimal)
            Else
                Me.Adapter.InsertCommand.Parameters(23).Value = Global.System.DBNull.Value
            End If
            If (PercentDescontoGlobal.HasValue = True) Then
                Me.Adapter.InsertCommand.Parameters(24).Value = CType(PercentDescontoGlobal.Value, Decimal)
            Else
                Me.Adapter.InsertCommand.Parameters(24).Value = Global.System.DBNull.Value
            End If
            If (DescontosGlobais.HasValue = True) Then
                Me.Adapter.InsertCommand.Parameters(25).Value = CType(DescontosGlobais.Value, Boolean)
            Else
                Me.Adapter.InsertCommand.Parameters(25).Value = Global.System.DBNull.Value
            End If
            If (DataEmissao.HasValue = True) Then
                Me.Adapter.InsertCommand.Parameters(26).Value = CType(DataEmissao.Value, Date)
            Else
                Me.Adapter.InsertCommand.Parameters(26).Value = Global.System.DBNull.Value
            End If
            If (CodRecibo Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(27).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(27).Value = CType(CodRecibo, String)
            End If
            If (Export_GRM.HasValue = True) Then
                Me.Adapter.InsertCommand.Parameters(28).Value = CType(Export_GRM.Value, Boolean)
            Else
                Me.Adapter.InsertCommand.Parameters(28).Value = Global.System.DBNull.Value
            End If
            If (CodGRM Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(29).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(29).Value = CType(CodGRM, String)
            End If
            If (Export_FT.HasValue = True) Then
                Me.Adapter.InsertCommand.Parameters(30).Value = CType(Export_FT.Value, Boolean)
            Else
                Me.Adapter.InsertCommand.Parameters(30).Value = Global.System.DBNull.Value
            End If
            If (CodFT Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(31).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(31).Value = CType(CodFT, String)
            End If
            If (Export_GT.HasValue = True) Then
                Me.Adapter.InsertCommand.Parameters(32).Value = CType(Export_GT.Value, Boolean)
            Else
                Me.Adapter.InsertCommand.Parameters(32).Value = Global.System.DBNull.Value
            End If
            If (CodGT Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(33).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(33).Value = CType(CodGT, String)
            End If
            If (Export_GTO.HasValue = True) Then
                Me.Adapter.InsertCommand.Parameters(34).Value = CType(Export_GTO.Value, Boolean)
            Else
                Me.Adapter.InsertCommand.Parameters(34).Value = Global.System.DBNull.Value
            End If
            If (CodGTO Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(35).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(35).Value = CType(CodGTO, String)
            End If
            If (Export_OP.HasValue = True) Then
                Me.Adapter.InsertCommand.Parameters(36).Value = CType(Export_OP.Value, Boolean)
            Else
                Me.Adapter.InsertCommand.Parameters(36).Value = Global.System.DBNull.Value
            End If
            If (CodOP Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(37).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(37).Value = CType(CodOP, String)
            End If
            If (Export_OPNC.HasValue = True) Then
                Me.Adapter.InsertCommand.Parameters(38).Value = CType(Export_OPNC.Value, Boolean)
            Else
                Me.Adapter.InsertCommand.Parameters(38).Value = Global.System.DBNull.Value
            End If
            If (CodOPNC Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(39).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(39).Value = CType(CodOPNC, String)
            End If
            If (Export_OPM.HasValue = True) Then
                Me.Adapter.InsertCommand.Parameters(40).Value = CType(Export_OPM.Value, Boolean)
            Else
                Me.Adapter.InsertCommand.Parameters(40).Value = Global.System.DBNull.Value
            End If
            If (CodOPM Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(41).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(41).Value = CType(CodOPM, String)
            End If
            If (Total_VD.HasValue = True) Then
                Me.Adapter.InsertCommand.Parameters(42).Value = CType(Total_VD.Value, Integer)
            Else
                Me.Adapter.InsertCommand.Parameters(42).Value = Global.System.DBNull.Value
            End If
            If (Cod_Obra Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(43).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(43).Value = CType(Cod_Obra, String)
            End If
            If (Viatura Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(44).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(44).Value = CType(Viatura, String)
            End If
            If (Local_Carga Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(45).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(45).Value = CType(Local_Carga, String)
            End If
            If (Local_Descarga Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(46).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(46).Value = CType(Local_Descarga, String)
            End If
            If (Data_Carga.HasValue = True) Then
                Me.Adapter.InsertCommand.Parameters(47).Value = CType(Data_Carga.Value, Date)
            Else
                Me.Adapter.InsertCommand.Parameters(47).Value = Global.System.DBNull.Value
            End If
            If (Hora_Carga Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(48).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(48).Value = CType(Hora_Carga, String)
            End If
            If (Nome Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(49).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(49).Value = CType(Nome, String)
            End If
            If (Morada Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(50).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(50).Value = CType(Morada, String)
            End If
            If (Localidade Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(51).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(51).Value = CType(Localidade, String)
            End If
            If (Cod_Postal Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(52).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(52).Value = CType(Cod_Postal, String)
            End If
            If (Cidade Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(53).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(53).Value = CType(Cidade, String)
            End If
            If (Pais Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(54).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(54).Value = CType(Pais, String)
            End If
            If (Mesmo_Destino.HasValue = True) Then
                Me.Adapter.InsertCommand.Parameters(55).Value = CType(Mesmo_Destino.Value, Boolean)
            Else
                Me.Adapter.InsertCommand.Parameters(55).Value = Global.System.DBNull.Value
            End If
            If (Tipo_Doc.HasValue = True) Then
                Me.Adapter.InsertCommand.Parameters(56).Value = CType(Tipo_Doc.Value, Integer)
            Else
                Me.Adapter.InsertCommand.Parameters(56).Value = Global.System.DBNull.Value
            End If
            If (Criado Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(57).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(57).Value = CType(Criado, String)
            End If
            If (CodOrc Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(58).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(58).Value = CType(CodOrc, String)
            End If
            If (Export_ORC.HasValue = True) Then
                Me.Adapter.InsertCommand.Parameters(59).Value = CType(Export_ORC.Value, Boolean)
            Else
                Me.Adapter.InsertCommand.Parameters(59).Value = Global.System.DBNull.Value
            End If
            If (CodOPMT Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(60).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(60).Value = CType(CodOPMT, String)
            End If
            If (Export_OPMT.HasValue = True) Then
                Me.Adapter.InsertCommand.Parameters(61).Value = CType(Export_OPMT.Value, Boolean)
            Else
                Me.Adapter.InsertCommand.Parameters(61).Value = Global.System.DBNull.Value
            End If
            If (CodNTD Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(62).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(62).Value = CType(CodNTD, String)
            End If
            If (Export_NTD.HasValue = True) Then
                Me.Adapter.InsertCommand.Parameters(63).Value = CType(Export_NTD.Value, Boolean)
            Else
                Me.Adapter.InsertCommand.Parameters(63).Value = Global.System.DBNull.Value
            End If
            If (CodNTC Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(64).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(64).Value = CType(CodNTC, String)
            End If
            If (Export_NTC.HasValue = True) Then
                Me.Adapter.InsertCommand.Parameters(65).Value = CType(Export_NTC.Value, Boolean)
            Else
                Me.Adapter.InsertCommand.Parameters(65).Value = Global.System.DBNull.Value
            End If
            If (CodVND Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(66).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(66).Value = CType(CodVND, String)
            End If
            If (Export_VND.HasValue = True) Then
                Me.Adapter.InsertCommand.Parameters(67).Value = CType(Export_VND.Value, Boolean)
            Else
                Me.Adapter.InsertCommand.Parameters(67).Value = Global.System.DBNull.Value
            End If
            If (Pronto.HasValue = True) Then
                Me.Adapter.InsertCommand.Parameters(68).Value = CType(Pronto.Value, Boolean)
            Else
                Me.Adapter.InsertCommand.Parameters(68).Value = Global.System.DBNull.Value
            End If
            If (Executing.HasValue = True) Then
                Me.Adapter.InsertCommand.Parameters(69).Value = CType(Executing.Value, Boolean)
            Else
                Me.Adapter.InsertCommand.Parameters(69).Value = Global.System.DBNull.Value
            End If
            If (Optimizado.HasValue = True) Then
                Me.Adapter.InsertCommand.Parameters(70).Value = CType(Optimizado.Value, Boolean)
            Else
                Me.Adapter.InsertCommand.Parameters(70).Value = Global.System.DBNull.Value
            End If
            If (AreaOptz.HasValue = True) Then
                Me.Adapter.InsertCommand.Parameters(71).Value = CType(AreaOptz.Value, Decimal)
            Else
                Me.Adapter.InsertCommand.Parameters(71).Value = Global.System.DBNull.Value
            End If
            If (CodDEV Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(72).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(72).Value = CType(CodDEV, String)
            End If
            If (Export_DEV.HasValue = True) Then
                Me.Adapter.InsertCommand.Parameters(73).Value = CType(Export_DEV.Value, Boolean)
            Else
                Me.Adapter.InsertCommand.Parameters(73).Value = Global.System.DBNull.Value
            End If
            If (CodEMP Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(74).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(74).Value = CType(CodEMP, String)
            End If
            If (Export_EMP.HasValue = True) Then
                Me.Adapter.InsertCommand.Parameters(75).Value = CType(Export_EMP.Value, Boolean)
            Else
                Me.Adapter.InsertCommand.Parameters(75).Value = Global.System.DBNull.Value
            End If
            If (CodENC Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(76).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(76).Value = CType(CodENC, String)
            End If
            If (Export_ENC.HasValue = True) Then
                Me.Adapter.InsertCommand.Parameters(77).Value = CType(Export_ENC.Value, Boolean)
            Else
                Me.Adapter.InsertCommand.Parameters(77).Value = Global.System.DBNull.Value
            End If
            If (Liquidado.HasValue = True) Then
                Me.Adapter.InsertCommand.Parameters(78).Value = CType(Liquidado.Value, Boolean)
            Else
                Me.Adapter.InsertCommand.Parameters(78).Value = Global.System.DBNull.Value
            End If
            If (CodDocFor Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(79).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(79).Value = CType(CodDocFor, String)
            End If
            If (DataDocFor.HasValue = True) Then
                Me.Adapter.InsertCommand.Parameters(80).Value = CType(DataDocFor.Value, Date)
            Else
                Me.Adapter.InsertCommand.Parameters(80).Value = Global.System.DBNull.Value
            End If
            If (Vendedor.HasValue = True) Then
                Me.Adapter.InsertCommand.Parameters(81).Value = CType(Vendedor.Value, Integer)
            Else
                Me.Adapter.InsertCommand.Parameters(81).Value = Global.System.DBNull.Value
            End If
            If (ExportCont.HasValue = True) Then
                Me.Adapter.InsertCommand.Parameters(82).Value = CType(ExportCont.Value, Boolean)
            Else
                Me.Adapter.InsertCommand.Parameters(82).Value = Global.System.DBNull.Value
            End If
            If (Emitir.HasValue = True) Then
                Me.Adapter.InsertCommand.Parameters(83).Value = CType(Emitir.Value, Boolean)
            Else
                Me.Adapter.InsertCommand.Parameters(83).Value = Global.System.DBNull.Value
            End If
            If (Area_Total_Optz.HasValue = True) Then
                Me.Adapter.InsertCommand.Parameters(84).Value = CType(Area_Total_Optz.Value, Decimal)
            Else
                Me.Adapter.InsertCommand.Parameters(84).Value = Global.System.DBNull.Value
            End If
            If (Peso_Total_Optz.HasValue = True) Then
                Me.Adapter.InsertCommand.Parameters(85).Value = CType(Peso_Total_Optz.Value, Decimal)
            Else
                Me.Adapter.InsertCommand.Parameters(85).Value = Global.System.DBNull.Value
            End If
            If (Cod_NC Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(86).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(86).Value = CType(Cod_NC, String)
            End If
            If (Export_NC.HasValue = True) Then
                Me.Adapter.InsertCommand.Parameters(87).Value = CType(Export_NC.Value, Boolean)
            Else
                Me.Adapter.InsertCommand.Parameters(87).Value = Global.System.DBNull.Value
            End If
            If (Total_ML.HasValue = True) Then
                Me.Adapter.InsertCommand.Parameters(88).Value = CType(Total_ML.Value, Decimal)
            Else
                Me.Adapter.InsertCommand.Parameters(88).Value = Global.System.DBNull.Value
            End If
            If (Data_Conclusao.HasValue = True) Then
                Me.Adapter.InsertCommand.Parameters(89).Value = CType(Data_Conclusao.Value, Date)
            Else
                Me.Adapter.InsertCommand.Parameters(89).Value = Global.System.DBNull.Value
            End If
            If (Export_FT_FC.HasValue = True) Then
                Me.Adapter.InsertCommand.Parameters(90).Value = CType(Export_FT_FC.Value, Boolean)
            Else
                Me.Adapter.InsertCommand.Parameters(90).Value = Global.System.DBNull.Value
            End If
            If (CodFT_FC Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(91).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(91).Value = CType(CodFT_FC, String)
            End If
            If (Export_GRM_FC.HasValue = True) Then
                Me.Adapter.InsertCommand.Parameters(92).Value = CType(Export_GRM_FC.Value, Boolean)
            Else
                Me.Adapter.InsertCommand.Parameters(92).Value = Global.System.DBNull.Value
            End If
            If (CodGRM_FC Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(93).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(93).Value = CType(CodGRM_FC, String)
            End If
            If (Export_GT_FC.HasValue = True) Then
                Me.Adapter.InsertCommand.Parameters(94).Value = CType(Export_GT_FC.Value, Boolean)
            Else
                Me.Adapter.InsertCommand.Parameters(94).Value = Global.System.DBNull.Value
            End If
            If (CodGT_FC Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(95).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(95).Value = CType(CodGT_FC, String)
            End If
            If (Export_GTO_FC.HasValue = True) Then
                Me.Adapter.InsertCommand.Parameters(96).Value = CType(Export_GTO_FC.Value, Boolean)
            Else
                Me.Adapter.InsertCommand.Parameters(96).Value = Global.System.DBNull.Value
            End If
            If (CodGTO_FC Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(97).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(97).Value = CType(CodGTO_FC, String)
            End If
            If (Export_VND_FC.HasValue = True) Then
                Me.Adapter.InsertCommand.Parameters(98).Value = CType(Export_VND_FC.Value, Boolean)
            Else
                Me.Adapter.InsertCommand.Parameters(98).Value = Global.System.DBNull.Value
            End If
            If (CodVND_FC Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(99).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(99).Value = CType(CodVND_FC, String)
            End If
            If (InvoiceStatus Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(100).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(100).Value = CType(InvoiceStatus, String)
            End If
            If (Hash Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(101).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(101).Value = CType(Hash, String)
            End If
            If (HashControl Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(102).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(102).Value = CType(HashControl, String)
            End If
            If (Contencioso.HasValue = True) Then
                Me.Adapter.InsertCommand.Parameters(103).Value = CType(Contencioso.Value, Boolean)
            Else
                Me.Adapter.InsertCommand.Parameters(103).Value = Global.System.DBNull.Value
            End If
            If (VPendente.HasValue = True) Then
                Me.Adapter.InsertCommand.Parameters(104).Value = CType(VPendente.Value, Decimal)
            Else
                Me.Adapter.InsertCommand.Parameters(104).Value = Global.System.DBNull.Value
            End If
            If (DataVencimento.HasValue = True) Then
                Me.Adapter.InsertCommand.Parameters(105).Value = CType(DataVencimento.Value, Date)
            Else
                Me.Adapter.InsertCommand.Parameters(105).Value = Global.System.DBNull.Value
            End If
            If (Export_XML.HasValue = True) Then
                Me.Adapter.InsertCommand.Parameters(106).Value = CType(Export_XML.Value, Boolean)
            Else
                Me.Adapter.InsertCommand.Parameters(106).Value = Global.System.DBNull.Value
            End If
            If (intNumero.HasValue = True) Then
                Me.Adapter.InsertCommand.Parameters(107).Value = CType(intNumero.Value, Long)
            Else
                Me.Adapter.InsertCommand.Parameters(107).Value = Global.System.DBNull.Value
            End If
            Dim previousConnectionState As Global.System.Data.ConnectionState = Me.Adapter.InsertCommand.Connection.State
            If ((Me.Adapter.InsertCommand.Connection.State And Global.System.Data.ConnectionState.Open) _
                        <> Global.System.Data.ConnectionState.Open) Then
                Me.Adapter.InsertCommand.Connection.Open()
            End If
            Try
                Dim returnValue As Integer = Me.Adapter.InsertCommand.ExecuteNonQuery
                Return returnValue
            Finally
                If (previousConnectionState = Global.System.Data.ConnectionState.Closed) Then
                    Me.Adapter.InsertCommand.Connection.Close()
                End If
            End Try
        End Function

    End Class

End Namespace
