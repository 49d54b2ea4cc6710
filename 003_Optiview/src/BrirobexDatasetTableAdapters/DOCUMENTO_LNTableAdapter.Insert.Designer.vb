Option Strict Off
Option Explicit On

Namespace BrirobexDatasetTableAdapters
    
    Partial Public Class DOCUMENTO_LNTableAdapter
        Inherits Global.System.ComponentModel.Component
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter"),  _
         Global.System.ComponentModel.DataObjectMethodAttribute(Global.System.ComponentModel.DataObjectMethodType.Insert, true)>  _
        Public Overloads Overridable Function Insert(ByVal Codigo As Global.System.Nullable(Of Long), ByVal Cod_Prod As String, ByVal Quantidade As Global.System.Nullable(Of Decimal), ByVal Largura As Global.System.Nullable(Of Integer), ByVal Altura As Global.System.Nullable(Of Integer), ByVal CBarras As String, ByVal Area As Global.System.Nullable(Of Decimal), ByVal Peso_Unit As Global.System.Nullable(Of Decimal), ByVal Peso_TL As Global.System.Nullable(Of Decimal), ByVal CodWork As Global.System.Nullable(Of Integer), ByVal Notas As String, ByVal TpProd As String, ByVal CaixaDp As String, ByVal Cod_Prod_Dp As String, ByVal CaixaTrp As String, ByVal Cod_Prod_Trp As String, ByVal Descricao As String, ByVal ArestaMM As Global.System.Nullable(Of Integer), ByVal Area_Unit As Global.System.Nullable(Of Decimal), ByVal Preco_M2 As Global.System.Nullable(Of Decimal), ByVal Preco_Unit As Global.System.Nullable(Of Decimal), ByVal Descontos As Global.System.Nullable(Of Decimal), ByVal Preco_Total As Global.System.Nullable(Of Decimal), ByVal Desconto_1 As Global.System.Nullable(Of Decimal), ByVal Desconto_2 As Global.System.Nullable(Of Decimal), ByVal Desconto_3 As Global.System.Nullable(Of Decimal), ByVal NArestasLarg As Global.System.Nullable(Of Integer), ByVal NArestasAlt As Global.System.Nullable(Of Integer), ByVal Instalacao As String, ByVal NPerfilAlt As Global.System.Nullable(Of Integer), ByVal NPerfilLarg As Global.System.Nullable(Of Integer), ByVal Forma As String, ByVal Pronto As Global.System.Nullable(Of Boolean), ByVal Executing As Global.System.Nullable(Of Boolean), ByVal Optimizado As Global.System.Nullable(Of Boolean), ByVal Optimizado2 As Global.System.Nullable(Of Boolean), ByVal Optimizado3 As Global.System.Nullable(Of Boolean), ByVal Linha As Global.System.Nullable(Of Integer), ByVal AreaOptz As Global.System.Nullable(Of Decimal), ByVal Export_GRM As Global.System.Nullable(Of Boolean), ByVal Export_GT As Global.System.Nullable(Of Boolean), ByVal Export_GTO As Global.System.Nullable(Of Boolean), ByVal Export_OP As Global.System.Nullable(Of Boolean), ByVal Export_OPNC As Global.System.Nullable(Of Boolean), ByVal Export_OPM As Global.System.Nullable(Of Boolean), ByVal Export_FT As Global.System.Nullable(Of Boolean), ByVal Export_ORC As Global.System.Nullable(Of Boolean), ByVal Export_OPMT As Global.System.Nullable(Of Boolean), ByVal Export_NTD As Global.System.Nullable(Of Boolean), ByVal Export_NTC As Global.System.Nullable(Of Boolean), ByVal Export_VND As Global.System.Nullable(Of Boolean), ByVal CodGRM As String, ByVal CodGT As String, ByVal CodGTO As String, ByVal CodOP As String, ByVal CodOPNC As String, ByVal CodOPM As String, ByVal CodFT As String, ByVal CodORC As String, ByVal CodOPMT As String, ByVal CodNTD As String, ByVal CodNTC As String, ByVal CodVND As String, ByVal Prioritario As Global.System.Nullable(Of Boolean), ByVal Export_DEV As Global.System.Nullable(Of Boolean), ByVal Export_ENC As Global.System.Nullable(Of Boolean), ByVal Export_EMP As Global.System.Nullable(Of Boolean), ByVal CodDEV As String, ByVal CodENC As String, ByVal CodEMP As String, ByVal QuantProduzir As Global.System.Nullable(Of Integer), ByVal ArestaMM_2 As Global.System.Nullable(Of Integer), ByVal ArestaMM_3 As Global.System.Nullable(Of Integer), ByVal QuantProduzido As Global.System.Nullable(Of Integer), ByVal UMedida As String, ByVal Valor1 As Global.System.Nullable(Of Decimal), ByVal Valor2 As Global.System.Nullable(Of Decimal), ByVal Valor3 As Global.System.Nullable(Of Decimal), ByVal PrecoBase As Global.System.Nullable(Of Decimal), ByVal ValorCXDP As Global.System.Nullable(Of Decimal), ByVal ValorCXTP As Global.System.Nullable(Of Decimal), ByVal PrecoManual As Global.System.Nullable(Of Boolean), ByVal Taxa_Iva As Decimal, ByVal Valor_Iva As Decimal) As Integer
            If (Codigo.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(0).Value = CType(Codigo.Value,Long)
            Else
                Me.Adapter.InsertCommand.Parameters(0).Value = Global.System.DBNull.Value
            End If
            If (Cod_Prod Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(1).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(1).Value = CType(Cod_Prod,String)
            End If
            If (Quantidade.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(2).Value = CType(Quantidade.Value,Decimal)
            Else
                Me.Adapter.InsertCommand.Parameters(2).Value = Global.System.DBNull.Value
            End If
            If (Largura.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(3).Value = CType(Largura.Value,Integer)
            Else
                Me.Adapter.InsertCommand.Parameters(3).Value = Global.System.DBNull.Value
            End If
            If (Altura.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(4).Value = CType(Altura.Value,Integer)
            Else
                Me.Adapter.InsertCommand.Parameters(4).Value = Global.System.DBNull.Value
            End If
            If (CBarras Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(5).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(5).Value = CType(CBarras,String)
            End If
            If (Area.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(6).Value = CType(Area.Value,Decimal)
            Else
                Me.Adapter.InsertCommand.Parameters(6).Value = Global.System.DBNull.Value
            End If
            If (Peso_Unit.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(7).Value = CType(Peso_Unit.Value,Decimal)
            Else
                Me.Adapter.InsertCommand.Parameters(7).Value = Global.System.DBNull.Value
            End If
            If (Peso_TL.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(8).Value = CType(Peso_TL.Value,Decimal)
            Else
                Me.Adapter.InsertCommand.Parameters(8).Value = Global.System.DBNull.Value
            End If
            If (CodWork.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(9).Value = CType(CodWork.Value,Integer)
            Else
                Me.Adapter.InsertCommand.Parameters(9).Value = Global.System.DBNull.Value
            End If
            If (Notas Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(10).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(10).Value = CType(Notas,String)
            End If
            If (TpProd Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(11).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(11).Value = CType(TpProd,String)
            End If
            If (CaixaDp Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(12).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(12).Value = CType(CaixaDp,String)
            End If
            If (Cod_Prod_Dp Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(13).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(13).Value = CType(Cod_Prod_Dp,String)
            End If
            If (CaixaTrp Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(14).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(14).Value = CType(CaixaTrp,String)
            End If
            If (Cod_Prod_Trp Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(15).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(15).Value = CType(Cod_Prod_Trp,String)
            End If
            If (Descricao Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(16).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(16).Value = CType(Descricao,String)
            End If
            If (ArestaMM.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(17).Value = CType(ArestaMM.Value,Integer)
            Else
                Me.Adapter.InsertCommand.Parameters(17).Value = Global.System.DBNull.Value
            End If
            If (Area_Unit.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(18).Value = CType(Area_Unit.Value,Decimal)
            Else
                Me.Adapter.InsertCommand.Parameters(18).Value = Global.System.DBNull.Value
            End If
            If (Preco_M2.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(19).Value = CType(Preco_M2.Value,Decimal)
            Else
                Me.Adapter.InsertCommand.Parameters(19).Value = Global.System.DBNull.Value
            End If
            If (Preco_Unit.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(20).Value = CType(Preco_Unit.Value,Decimal)
            Else
                Me.Adapter.InsertCommand.Parameters(20).Value = Global.System.DBNull.Value
            End If
            If (Descontos.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(21).Value = CType(Descontos.Value,Decimal)
            Else
                Me.Adapter.InsertCommand.Parameters(21).Value = Global.System.DBNull.Value
            End If
            If (Preco_Total.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(22).Value = CType(Preco_Total.Value,Decimal)
            Else
                Me.Adapter.InsertCommand.Parameters(22).Value = Global.System.DBNull.Value
            End If
            If (Desconto_1.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(23).Value = CType(Desconto_1.Value,Decimal)
            Else
                Me.Adapter.InsertCommand.Parameters(23).Value = Global.System.DBNull.Value
            End If
            If (Desconto_2.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(24).Value = CType(Desconto_2.Value,Decimal)
            Else
                Me.Adapter.InsertCommand.Parameters(24).Value = Global.System.DBNull.Value
            End If
            If (Desconto_3.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(25).Value = CType(Desconto_3.Value,Decimal)
            Else
                Me.Adapter.InsertCommand.Parameters(25).Value = Global.System.DBNull.Value
            End If
            If (NArestasLarg.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(26).Value = CType(NArestasLarg.Value,Integer)
            Else
                Me.Adapter.InsertCommand.Parameters(26).Value = Global.System.DBNull.Value
            End If
            If (NArestasAlt.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(27).Value = CType(NArestasAlt.Value,Integer)
            Else
                Me.Adapter.InsertCommand.Parameters(27).Value = Global.System.DBNull.Value
            End If
            If (Instalacao Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(28).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(28).Value = CType(Instalacao,String)
            End If
            If (NPerfilAlt.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(29).Value = CType(NPerfilAlt.Value,Integer)
            Else
                Me.Adapter.InsertCommand.Parameters(29).Value = Global.System.DBNull.Value
            End If
            If (NPerfilLarg.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(30).Value = CType(NPerfilLarg.Value,Integer)
            Else
                Me.Adapter.InsertCommand.Parameters(30).Value = Global.System.DBNull.Value
            End If
            If (Forma Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(31).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(31).Value = CType(Forma,String)
            End If
            If (Pronto.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(32).Value = CType(Pronto.Value,Boolean)
            Else
                Me.Adapter.InsertCommand.Parameters(32).Value = Global.System.DBNull.Value
            End If
            If (Executing.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(33).Value = CType(Executing.Value,Boolean)
            Else
                Me.Adapter.InsertCommand.Parameters(33).Value = Global.System.DBNull.Value
            End If
            If (Optimizado.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(34).Value = CType(Optimizado.Value,Boolean)
            Else
                Me.Adapter.InsertCommand.Parameters(34).Value = Global.System.DBNull.Value
            End If
            If (Optimizado2.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(35).Value = CType(Optimizado2.Value,Boolean)
            Else
                Me.Adapter.InsertCommand.Parameters(35).Value = Global.System.DBNull.Value
            End If
            If (Optimizado3.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(36).Value = CType(Optimizado3.Value,Boolean)
            Else
                Me.Adapter.InsertCommand.Parameters(36).Value = Global.System.DBNull.Value
            End If
            If (Linha.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(37).Value = CType(Linha.Value,Integer)
            Else
                Me.Adapter.InsertCommand.Parameters(37).Value = Global.System.DBNull.Value
            End If
            If (AreaOptz.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(38).Value = CType(AreaOptz.Value,Decimal)
            Else
                Me.Adapter.InsertCommand.Parameters(38).Value = Global.System.DBNull.Value
            End If
            If (Export_GRM.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(39).Value = CType(Export_GRM.Value,Boolean)
            Else
                Me.Adapter.InsertCommand.Parameters(39).Value = Global.System.DBNull.Value
            End If
            If (Export_GT.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(40).Value = CType(Export_GT.Value,Boolean)
            Else
                Me.Adapter.InsertCommand.Parameters(40).Value = Global.System.DBNull.Value
            End If
            If (Export_GTO.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(41).Value = CType(Export_GTO.Value,Boolean)
            Else
                Me.Adapter.InsertCommand.Parameters(41).Value = Global.System.DBNull.Value
            End If
            If (Export_OP.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(42).Value = CType(Export_OP.Value,Boolean)
            Else
                Me.Adapter.InsertCommand.Parameters(42).Value = Global.System.DBNull.Value
            End If
            If (Export_OPNC.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(43).Value = CType(Export_OPNC.Value,Boolean)
            Else
                Me.Adapter.InsertCommand.Parameters(43).Value = Global.System.DBNull.Value
            End If
            If (Export_OPM.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(44).Value = CType(Export_OPM.Value,Boolean)
            Else
                Me.Adapter.InsertCommand.Parameters(44).Value = Global.System.DBNull.Value
            End If
            If (Export_FT.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(45).Value = CType(Export_FT.Value,Boolean)
            Else
                Me.Adapter.InsertCommand.Parameters(45).Value = Global.System.DBNull.Value
            End If
            If (Export_ORC.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(46).Value = CType(Export_ORC.Value,Boolean)
            Else
                Me.Adapter.InsertCommand.Parameters(46).Value = Global.System.DBNull.Value
            End If
            If (Export_OPMT.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(47).Value = CType(Export_OPMT.Value,Boolean)
            Else
                Me.Adapter.InsertCommand.Parameters(47).Value = Global.System.DBNull.Value
            End If
            If (Export_NTD.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(48).Value = CType(Export_NTD.Value,Boolean)
            Else
                Me.Adapter.InsertCommand.Parameters(48).Value = Global.System.DBNull.Value
            End If
            If (Export_NTC.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(49).Value = CType(Export_NTC.Value,Boolean)
            Else
                Me.Adapter.InsertCommand.Parameters(49).Value = Global.System.DBNull.Value
            End If
            If (Export_VND.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(50).Value = CType(Export_VND.Value,Boolean)
            Else
                Me.Adapter.InsertCommand.Parameters(50).Value = Global.System.DBNull.Value
            End If
            If (CodGRM Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(51).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(51).Value = CType(CodGRM,String)
            End If
            If (CodGT Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(52).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(52).Value = CType(CodGT,String)
            End If
            If (CodGTO Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(53).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(53).Value = CType(CodGTO,String)
            End If
            If (CodOP Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(54).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(54).Value = CType(CodOP,String)
            End If
            If (CodOPNC Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(55).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(55).Value = CType(CodOPNC,String)
            End If
            If (CodOPM Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(56).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(56).Value = CType(CodOPM,String)
            End If
            If (CodFT Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(57).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(57).Value = CType(CodFT,String)
            End If
            If (CodORC Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(58).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(58).Value = CType(CodORC,String)
            End If
            If (CodOPMT Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(59).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(59).Value = CType(CodOPMT,String)
            End If
            If (CodNTD Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(60).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(60).Value = CType(CodNTD,String)
            End If
            If (CodNTC Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(61).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(61).Value = CType(CodNTC,String)
            End If
            If (CodVND Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(62).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(62).Value = CType(CodVND,String)
            End If
            If (Prioritario.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(63).Value = CType(Prioritario.Value,Boolean)
            Else
                Me.Adapter.InsertCommand.Parameters(63).Value = Global.System.DBNull.Value
            End If
            If (Export_DEV.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(64).Value = CType(Export_DEV.Value,Boolean)
            Else
                Me.Adapter.InsertCommand.Parameters(64).Value = Global.System.DBNull.Value
            End If
            If (Export_ENC.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(65).Value = CType(Export_ENC.Value,Boolean)
            Else
                Me.Adapter.InsertCommand.Parameters(65).Value = Global.System.DBNull.Value
            End If
            If (Export_EMP.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(66).Value = CType(Export_EMP.Value,Boolean)
            Else
                Me.Adapter.InsertCommand.Parameters(66).Value = Global.System.DBNull.Value
            End If
            If (CodDEV Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(67).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(67).Value = CType(CodDEV,String)
            End If
            If (CodENC Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(68).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(68).Value = CType(CodENC,String)
            End If
            If (CodEMP Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(69).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(69).Value = CType(CodEMP,String)
            End If
            If (QuantProduzir.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(70).Value = CType(QuantProduzir.Value,Integer)
            Else
                Me.Adapter.InsertCommand.Parameters(70).Value = Global.System.DBNull.Value
            End If
            If (ArestaMM_2.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(71).Value = CType(ArestaMM_2.Value,Integer)
            Else
                Me.Adapter.InsertCommand.Parameters(71).Value = Global.System.DBNull.Value
            End If
            If (ArestaMM_3.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(72).Value = CType(ArestaMM_3.Value,Integer)
            Else
                Me.Adapter.InsertCommand.Parameters(72).Value = Global.System.DBNull.Value
            End If
            If (QuantProduzido.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(73).Value = CType(QuantProduzido.Value,Integer)
            Else
                Me.Adapter.InsertCommand.Parameters(73).Value = Global.System.DBNull.Value
            End If
            If (UMedida Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(74).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(74).Value = CType(UMedida,String)
            End If
            If (Valor1.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(75).Value = CType(Valor1.Value,Decimal)
            Else
                Me.Adapter.InsertCommand.Parameters(75).Value = Global.System.DBNull.Value
            End If
            If (Valor2.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(76).Value = CType(Valor2.Value,Decimal)
            Else
                Me.Adapter.InsertCommand.Parameters(76).Value = Global.System.DBNull.Value
            End If
            If (Valor3.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(77).Value = CType(Valor3.Value,Decimal)
            Else
                Me.Adapter.InsertCommand.Parameters(77).Value = Global.System.DBNull.Value
            End If
            If (PrecoBase.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(78).Value = CType(PrecoBase.Value,Decimal)
            Else
                Me.Adapter.InsertCommand.Parameters(78).Value = Global.System.DBNull.Value
            End If
            If (ValorCXDP.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(79).Value = CType(ValorCXDP.Value,Decimal)
            Else
                Me.Adapter.InsertCommand.Parameters(79).Value = Global.System.DBNull.Value
            End If
            If (ValorCXTP.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(80).Value = CType(ValorCXTP.Value,Decimal)
            Else
                Me.Adapter.InsertCommand.Parameters(80).Value = Global.System.DBNull.Value
            End If
            If (PrecoManual.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(81).Value = CType(PrecoManual.Value,Boolean)
            Else
                Me.Adapter.InsertCommand.Parameters(81).Value = Global.System.DBNull.Value
            End If
            Me.Adapter.InsertCommand.Parameters(82).Value = CType(Taxa_Iva,Decimal)
            Me.Adapter.InsertCommand.Parameters(83).Value = CType(Valor_Iva,Decimal)
            Dim previousConnectionState As Global.System.Data.ConnectionState = Me.Adapter.InsertCommand.Connection.State
            If ((Me.Adapter.InsertCommand.Connection.State And Global.System.Data.ConnectionState.Open)  _
                        <> Global.System.Data.ConnectionState.Open) Then
                Me.Adapter.InsertCommand.Connection.Open
            End If
            Try 
                Dim returnValue As Integer = Me.Adapter.InsertCommand.ExecuteNonQuery
                Return returnValue
            Finally
                If (previousConnectionState = Global.System.Data.ConnectionState.Closed) Then
                    Me.Adapter.InsertCommand.Connection.Close
                End If
            End Try
        End Function
    End Class
    
End Namespace
