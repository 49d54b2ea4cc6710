' Reads and writes rows of a line-item table through ADO.NET SqlClient commands held by this
' partial TableAdapter component. The Update overload copies 86 arguments, in declaration order,
' into the positional parameters of Adapter.UpdateCommand. Each nullable value with no value and
' each Nothing string becomes DBNull. It then runs the command and returns the affected-row count.
' Five scalar helpers each take one nullable Long, bind it to parameter 0 of a fixed slot (2 to 6)
' in CommandCollection, and return the first cell of the result or Nothing. Every method follows
' one connection rule: open the command's connection only if it is not already open, and close it
' afterwards only if it was closed beforehand.
Namespace BrirobexDatasetTableAdapters
    
    Partial Public Class DOCUMENTO_LNTableAdapter
        Inherits Global.System.ComponentModel.Component
        
        ''' <summary>
        ''' Writes one row by position: argument k goes into UpdateCommand.Parameters(k), with
        ''' Codigo at 0, Valor_Iva at 83, Original_Codigo_Auto at 84 and Codigo_Auto at 85. The
        ''' parameter order of UpdateCommand and this signature must therefore stay in lockstep.
        ''' Inserting a column in one without the other shifts every later value into the wrong
        ''' slot, and because many neighbours share a type, the mismatch may raise no error. The
        ''' DataObjectMethod attribute with True marks this overload as the default Update for
        ''' design-time data binding. The result is the count returned by ExecuteNonQuery.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter"),  _
         Global.System.ComponentModel.DataObjectMethodAttribute(Global.System.ComponentModel.DataObjectMethodType.Update, true)>  _
        Public Overridable Overloads Function Update( _
                    ByVal Codigo As Global.System.Nullable(Of Long),  _
                    ByVal Cod_Prod As String,  _
                    ByVal Quantidade As Global.System.Nullable(Of Decimal),  _
                    ByVal Largura As Global.System.Nullable(Of Integer),  _
                    ByVal Altura As Global.System.Nullable(Of Integer),  _
                    ByVal CBarras As String,  _
                    ByVal Area As Global.System.Nullable(Of Decimal),  _
                    ByVal Peso_Unit As Global.System.Nullable(Of Decimal),  _
                    ByVal Peso_TL As Global.System.Nullable(Of Decimal),  _
                    ByVal CodWork As Global.System.Nullable(Of Integer),  _
                    ByVal Notas As String,  _
                    ByVal TpProd As String,  _
                    ByVal CaixaDp As String,  _
                    ByVal Cod_Prod_Dp As String,  _
                    ByVal CaixaTrp As String,  _
                    ByVal Cod_Prod_Trp As String,  _
                    ByVal Descricao As String,  _
                    ByVal ArestaMM As Global.System.Nullable(Of Integer),  _
                    ByVal Area_Unit As Global.System.Nullable(Of Decimal),  _
                    ByVal Preco_M2 As Global.System.Nullable(Of Decimal),  _
                    ByVal Preco_Unit As Global.System.Nullable(Of Decimal),  _
                    ByVal Descontos As Global.System.Nullable(Of Decimal),  _
                    ByVal Preco_Total As Global.System.Nullable(Of Decimal),  _
                    ByVal Desconto_1 As Global.System.Nullable(Of Decimal),  _
                    ByVal Desconto_2 As Global.System.Nullable(Of Decimal),  _
                    ByVal Desconto_3 As Global.System.Nullable(Of Decimal),  _
                    ByVal NArestasLarg As Global.System.Nullable(Of Integer),  _
                    ByVal NArestasAlt As Global.System.Nullable(Of Integer),  _
                    ByVal Instalacao As String,  _
                    ByVal NPerfilAlt As Global.System.Nullable(Of Integer),  _
                    ByVal NPerfilLarg As Global.System.Nullable(Of Integer),  _
                    ByVal Forma As String,  _
                    ByVal Pronto As Global.System.Nullable(Of Boolean),  _
                    ByVal Executing As Global.System.Nullable(Of Boolean),  _
                    ByVal Optimizado As Global.System.Nullable(Of Boolean),  _
                    ByVal Optimizado2 As Global.System.Nullable(Of Boolean),  _
                    ByVal Optimizado3 As Global.System.Nullable(Of Boolean),  _
                    ByVal Linha As Global.System.Nullable(Of Integer),  _
                    ByVal AreaOptz As Global.System.Nullable(Of Decimal),  _
                    ByVal Export_GRM As Global.System.Nullable(Of Boolean),  _
                    ByVal Export_GT As Global.System.Nullable(Of Boolean),  _
                    ByVal Export_GTO As Global.System.Nullable(Of Boolean),  _
                    ByVal Export_OP As Global.System.Nullable(Of Boolean),  _
                    ByVal Export_OPNC As Global.System.Nullable(Of Boolean),  _
                    ByVal Export_OPM As Global.System.Nullable(Of Boolean),  _
                    ByVal Export_FT As Global.System.Nullable(Of Boolean),  _
                    ByVal Export_ORC As Global.System.Nullable(Of Boolean),  _
                    ByVal Export_OPMT As Global.System.Nullable(Of Boolean),  _
                    ByVal Export_NTD As Global.System.Nullable(Of Boolean),  _
                    ByVal Export_NTC As Global.System.Nullable(Of Boolean),  _
                    ByVal Export_VND As Global.System.Nullable(Of Boolean),  _
                    ByVal CodGRM As String,  _
                    ByVal CodGT As String,  _
                    ByVal CodGTO As String,  _
                    ByVal CodOP As String,  _
                    ByVal CodOPNC As String,  _
                    ByVal CodOPM As String,  _
                    ByVal CodFT As String,  _
                    ByVal CodORC As String,  _
                    ByVal CodOPMT As String,  _
                    ByVal CodNTD As String,  _
                    ByVal CodNTC As String,  _
                    ByVal CodVND As String,  _
                    ByVal Prioritario As Global.System.Nullable(Of Boolean),  _
                    ByVal Export_DEV As Global.System.Nullable(Of Boolean),  _
                    ByVal Export_ENC As Global.System.Nullable(Of Boolean),  _
                    ByVal Export_EMP As Global.System.Nullable(Of Boolean),  _
                    ByVal CodDEV As String,  _
                    ByVal CodENC As String,  _
                    ByVal CodEMP As String,  _
                    ByVal QuantProduzir As Global.System.Nullable(Of Integer),  _
                    ByVal ArestaMM_2 As Global.System.Nullable(Of Integer),  _
                    ByVal ArestaMM_3 As Global.System.Nullable(Of Integer),  _
                    ByVal QuantProduzido As Global.System.Nullable(Of Integer),  _
                    ByVal UMedida As String,  _
                    ByVal Valor1 As Global.System.Nullable(Of Decimal),  _
                    ByVal Valor2 As Global.System.Nullable(Of Decimal),  _
                    ByVal Valor3 As Global.System.Nullable(Of Decimal),  _
                    ByVal PrecoBase As Global.System.Nullable(Of Decimal),  _
                    ByVal ValorCXDP As Global.System.Nullable(Of Decimal),  _
                    ByVal ValorCXTP As Global.System.Nullable(Of Decimal),  _
                    ByVal PrecoManual As Global.System.Nullable(Of Boolean),  _
                    ByVal Taxa_Iva As Global.System.Nullable(Of Decimal),  _
                    ByVal Valor_Iva As Global.System.Nullable(Of Decimal),  _
                    ByVal Original_Codigo_Auto As Long,  _
                    ByVal Codigo_Auto As Long) As Integer
            ' Each nullable value type follows the same rule: HasValue sends the unwrapped value,
            ' otherwise DBNull.Value, which SqlClient sends as SQL NULL. DBNull is needed because
            ' a parameter whose Value is Nothing is treated as not supplied rather than as NULL.
            ' The CType calls convert to the type the value already has and change nothing.
            If (Codigo.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(0).Value = CType(Codigo.Value,Long)
            Else
                Me.Adapter.UpdateCommand.Parameters(0).Value = Global.System.DBNull.Value
            End If
            ' Strings are tested with Is Nothing, so only Nothing becomes NULL. An empty string is
            ' not Nothing, so it is written as an empty string, a stored value distinct from NULL.
            If (Cod_Prod Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(1).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(1).Value = CType(Cod_Prod,String)
            End If
            If (Quantidade.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(2).Value = CType(Quantidade.Value,Decimal)
            Else
                Me.Adapter.UpdateCommand.Parameters(2).Value = Global.System.DBNull.Value
            End If
            ' Largura and Altura (indices 3 and 4) are Integer, while Quantidade and the area
            ' fields are Decimal, so a caller holding fractional measurements must convert them
            ' before calling.
            If (Largura.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(3).Value = CType(Largura.Value,Integer)
            Else
                Me.Adapter.UpdateCommand.Parameters(3).Value = Global.System.DBNull.Value
            End If
            If (Altura.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(4).Value = CType(Altura.Value,Integer)
            Else
                Me.Adapter.UpdateCommand.Parameters(4).Value = Global.System.DBNull.Value
            End If
            If (CBarras Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(5).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(5).Value = CType(CBarras,String)
            End If
            ' Any consistency between related values, such as Area and Area_Unit or Peso_Unit and
            ' Peso_TL, is the caller's job: this method never computes or checks one from another
            ' and stores each exactly as passed.
            If (Area.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(6).Value = CType(Area.Value,Decimal)
            Else
                Me.Adapter.UpdateCommand.Parameters(6).Value = Global.System.DBNull.Value
            End If
            If (Peso_Unit.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(7).Value = CType(Peso_Unit.Value,Decimal)
            Else
                Me.Adapter.UpdateCommand.Parameters(7).Value = Global.System.DBNull.Value
            End If
            If (Peso_TL.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(8).Value = CType(Peso_TL.Value,Decimal)
            Else
                Me.Adapter.UpdateCommand.Parameters(8).Value = Global.System.DBNull.Value
            End If
            If (CodWork.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(9).Value = CType(CodWork.Value,Integer)
            Else
                Me.Adapter.UpdateCommand.Parameters(9).Value = Global.System.DBNull.Value
            End If
            ' Notas, Descricao and the other free-text strings are passed on without any trimming
            ' or length check in this method.
            If (Notas Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(10).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(10).Value = CType(Notas,String)
            End If
            If (TpProd Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(11).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(11).Value = CType(TpProd,String)
            End If
            If (CaixaDp Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(12).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(12).Value = CType(CaixaDp,String)
            End If
            If (Cod_Prod_Dp Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(13).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(13).Value = CType(Cod_Prod_Dp,String)
            End If
            If (CaixaTrp Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(14).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(14).Value = CType(CaixaTrp,String)
            End If
            If (Cod_Prod_Trp Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(15).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(15).Value = CType(Cod_Prod_Trp,String)
            End If
            If (Descricao Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(16).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(16).Value = CType(Descricao,String)
            End If
            ' ArestaMM sits at 17, while ArestaMM_2 and ArestaMM_3 sit much later at 71 and 72, so
            ' the numbered suffix does not mean adjacent parameter slots.
            If (ArestaMM.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(17).Value = CType(ArestaMM.Value,Integer)
            Else
                Me.Adapter.UpdateCommand.Parameters(17).Value = Global.System.DBNull.Value
            End If
            If (Area_Unit.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(18).Value = CType(Area_Unit.Value,Decimal)
            Else
                Me.Adapter.UpdateCommand.Parameters(18).Value = Global.System.DBNull.Value
            End If
            ' Preco_M2 through Preco_Total and the three Desconto values (indices 19 to 25) are
            ' bound independently. No price or discount arithmetic happens here, so whatever
            ' totals the caller passes are stored unchanged.
            If (Preco_M2.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(19).Value = CType(Preco_M2.Value,Decimal)
            Else
                Me.Adapter.UpdateCommand.Parameters(19).Value = Global.System.DBNull.Value
            End If
            If (Preco_Unit.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(20).Value = CType(Preco_Unit.Value,Decimal)
            Else
                Me.Adapter.UpdateCommand.Parameters(20).Value = Global.System.DBNull.Value
            End If
            If (Descontos.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(21).Value = CType(Descontos.Value,Decimal)
            Else
                Me.Adapter.UpdateCommand.Parameters(21).Value = Global.System.DBNull.Value
            End If
            If (Preco_Total.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(22).Value = CType(Preco_Total.Value,Decimal)
            Else
                Me.Adapter.UpdateCommand.Parameters(22).Value = Global.System.DBNull.Value
            End If
            If (Desconto_1.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(23).Value = CType(Desconto_1.Value,Decimal)
            Else
                Me.Adapter.UpdateCommand.Parameters(23).Value = Global.System.DBNull.Value
            End If
            If (Desconto_2.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(24).Value = CType(Desconto_2.Value,Decimal)
            Else
                Me.Adapter.UpdateCommand.Parameters(24).Value = Global.System.DBNull.Value
            End If
            If (Desconto_3.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(25).Value = CType(Desconto_3.Value,Decimal)
            Else
                Me.Adapter.UpdateCommand.Parameters(25).Value = Global.System.DBNull.Value
            End If
            If (NArestasLarg.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(26).Value = CType(NArestasLarg.Value,Integer)
            Else
                Me.Adapter.UpdateCommand.Parameters(26).Value = Global.System.DBNull.Value
            End If
            If (NArestasAlt.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(27).Value = CType(NArestasAlt.Value,Integer)
            Else
                Me.Adapter.UpdateCommand.Parameters(27).Value = Global.System.DBNull.Value
            End If
            If (Instalacao Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(28).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(28).Value = CType(Instalacao,String)
            End If
            If (NPerfilAlt.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(29).Value = CType(NPerfilAlt.Value,Integer)
            Else
                Me.Adapter.UpdateCommand.Parameters(29).Value = Global.System.DBNull.Value
            End If
            If (NPerfilLarg.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(30).Value = CType(NPerfilLarg.Value,Integer)
            Else
                Me.Adapter.UpdateCommand.Parameters(30).Value = Global.System.DBNull.Value
            End If
            If (Forma Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(31).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(31).Value = CType(Forma,String)
            End If
            ' Nullable Boolean flags such as Pronto and Executing have three possible stored
            ' states: True, False, or NULL when the argument has no value. Passing no value
            ' therefore does not mean False.
            If (Pronto.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(32).Value = CType(Pronto.Value,Boolean)
            Else
                Me.Adapter.UpdateCommand.Parameters(32).Value = Global.System.DBNull.Value
            End If
            If (Executing.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(33).Value = CType(Executing.Value,Boolean)
            Else
                Me.Adapter.UpdateCommand.Parameters(33).Value = Global.System.DBNull.Value
            End If
            If (Optimizado.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(34).Value = CType(Optimizado.Value,Boolean)
            Else
                Me.Adapter.UpdateCommand.Parameters(34).Value = Global.System.DBNull.Value
            End If
            If (Optimizado2.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(35).Value = CType(Optimizado2.Value,Boolean)
            Else
                Me.Adapter.UpdateCommand.Parameters(35).Value = Global.System.DBNull.Value
            End If
            If (Optimizado3.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(36).Value = CType(Optimizado3.Value,Boolean)
            Else
                Me.Adapter.UpdateCommand.Parameters(36).Value = Global.System.DBNull.Value
            End If
            ' Linha and AreaOptz (37 and 38) sit between the optimisation flags and the export
            ' flags. Like every other nullable argument here, each becomes NULL when it has no
            ' value.
            If (Linha.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(37).Value = CType(Linha.Value,Integer)
            Else
                Me.Adapter.UpdateCommand.Parameters(37).Value = Global.System.DBNull.Value
            End If
            If (AreaOptz.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(38).Value = CType(AreaOptz.Value,Decimal)
            Else
                Me.Adapter.UpdateCommand.Parameters(38).Value = Global.System.DBNull.Value
            End If
            ' The twelve Export_ flags at 39 to 50 appear in the same order as the twelve Cod
            ' strings at 51 to 62 (GRM, GT, GTO, OP, OPNC, OPM, FT, ORC, OPMT, NTD, NTC, VND). So
            ' flag 39 lines up with code 51, flag 40 with code 52, and so on, an offset of 12. No
            ' link between a flag and its code is enforced: each is bound on its own.
            If (Export_GRM.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(39).Value = CType(Export_GRM.Value,Boolean)
            Else
                Me.Adapter.UpdateCommand.Parameters(39).Value = Global.System.DBNull.Value
            End If
            If (Export_GT.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(40).Value = CType(Export_GT.Value,Boolean)
            Else
                Me.Adapter.UpdateCommand.Parameters(40).Value = Global.System.DBNull.Value
            End If
            If (Export_GTO.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(41).Value = CType(Export_GTO.Value,Boolean)
            Else
                Me.Adapter.UpdateCommand.Parameters(41).Value = Global.System.DBNull.Value
            End If
            If (Export_OP.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(42).Value = CType(Export_OP.Value,Boolean)
            Else
                Me.Adapter.UpdateCommand.Parameters(42).Value = Global.System.DBNull.Value
            End If
            If (Export_OPNC.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(43).Value = CType(Export_OPNC.Value,Boolean)
            Else
                Me.Adapter.UpdateCommand.Parameters(43).Value = Global.System.DBNull.Value
            End If
            If (Export_OPM.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(44).Value = CType(Export_OPM.Value,Boolean)
            Else
                Me.Adapter.UpdateCommand.Parameters(44).Value = Global.System.DBNull.Value
            End If
            If (Export_FT.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(45).Value = CType(Export_FT.Value,Boolean)
            Else
                Me.Adapter.UpdateCommand.Parameters(45).Value = Global.System.DBNull.Value
            End If
            If (Export_ORC.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(46).Value = CType(Export_ORC.Value,Boolean)
            Else
                Me.Adapter.UpdateCommand.Parameters(46).Value = Global.System.DBNull.Value
            End If
            If (Export_OPMT.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(47).Value = CType(Export_OPMT.Value,Boolean)
            Else
                Me.Adapter.UpdateCommand.Parameters(47).Value = Global.System.DBNull.Value
            End If
            If (Export_NTD.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(48).Value = CType(Export_NTD.Value,Boolean)
            Else
                Me.Adapter.UpdateCommand.Parameters(48).Value = Global.System.DBNull.Value
            End If
            If (Export_NTC.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(49).Value = CType(Export_NTC.Value,Boolean)
            Else
                Me.Adapter.UpdateCommand.Parameters(49).Value = Global.System.DBNull.Value
            End If
            If (Export_VND.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(50).Value = CType(Export_VND.Value,Boolean)
            Else
                Me.Adapter.UpdateCommand.Parameters(50).Value = Global.System.DBNull.Value
            End If
            ' Code strings start here at index 51. As with the other strings, only Nothing becomes
            ' NULL, so a flag can be True with an empty or NULL code, and the reverse.
            If (CodGRM Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(51).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(51).Value = CType(CodGRM,String)
            End If
            If (CodGT Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(52).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(52).Value = CType(CodGT,String)
            End If
            If (CodGTO Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(53).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(53).Value = CType(CodGTO,String)
            End If
            If (CodOP Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(54).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(54).Value = CType(CodOP,String)
            End If
            If (CodOPNC Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(55).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(55).Value = CType(CodOPNC,String)
            End If
            If (CodOPM Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(56).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(56).Value = CType(CodOPM,String)
            End If
            If (CodFT Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(57).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(57).Value = CType(CodFT,String)
            End If
            If (CodORC Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(58).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(58).Value = CType(CodORC,String)
            End If
            If (CodOPMT Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(59).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(59).Value = CType(CodOPMT,String)
            End If
            If (CodNTD Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(60).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(60).Value = CType(CodNTD,String)
            End If
            If (CodNTC Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(61).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(61).Value = CType(CodNTC,String)
            End If
            If (CodVND Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(62).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(62).Value = CType(CodVND,String)
            End If
            ' Prioritario at 63 sits between the two export groups, so the DEV, ENC and EMP flags
            ' start at 64 rather than continuing from 50.
            If (Prioritario.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(63).Value = CType(Prioritario.Value,Boolean)
            Else
                Me.Adapter.UpdateCommand.Parameters(63).Value = Global.System.DBNull.Value
            End If
            ' The second export group repeats the first one's layout: three flags at 64 to 66
            ' followed by their three codes at 67 to 69, in the same DEV, ENC, EMP order, an
            ' offset of 3.
            If (Export_DEV.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(64).Value = CType(Export_DEV.Value,Boolean)
            Else
                Me.Adapter.UpdateCommand.Parameters(64).Value = Global.System.DBNull.Value
            End If
            If (Export_ENC.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(65).Value = CType(Export_ENC.Value,Boolean)
            Else
                Me.Adapter.UpdateCommand.Parameters(65).Value = Global.System.DBNull.Value
            End If
            If (Export_EMP.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(66).Value = CType(Export_EMP.Value,Boolean)
            Else
                Me.Adapter.UpdateCommand.Parameters(66).Value = Global.System.DBNull.Value
            End If
            If (CodDEV Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(67).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(67).Value = CType(CodDEV,String)
            End If
            If (CodENC Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(68).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(68).Value = CType(CodENC,String)
            End If
            If (CodEMP Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(69).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(69).Value = CType(CodEMP,String)
            End If
            ' QuantProduzir and QuantProduzido are Integer, while Quantidade at index 2 is
            ' Decimal. They are bound as given, with no check that one does not exceed another.
            If (QuantProduzir.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(70).Value = CType(QuantProduzir.Value,Integer)
            Else
                Me.Adapter.UpdateCommand.Parameters(70).Value = Global.System.DBNull.Value
            End If
            If (ArestaMM_2.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(71).Value = CType(ArestaMM_2.Value,Integer)
            Else
                Me.Adapter.UpdateCommand.Parameters(71).Value = Global.System.DBNull.Value
            End If
            If (ArestaMM_3.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(72).Value = CType(ArestaMM_3.Value,Integer)
            Else
                Me.Adapter.UpdateCommand.Parameters(72).Value = Global.System.DBNull.Value
            End If
            If (QuantProduzido.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(73).Value = CType(QuantProduzido.Value,Integer)
            Else
                Me.Adapter.UpdateCommand.Parameters(73).Value = Global.System.DBNull.Value
            End If
            ' UMedida is a plain string bound at 74. Nothing here ties it to the units of
            ' Quantidade or the other numeric fields.
            If (UMedida Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(74).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(74).Value = CType(UMedida,String)
            End If
            If (Valor1.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(75).Value = CType(Valor1.Value,Decimal)
            Else
                Me.Adapter.UpdateCommand.Parameters(75).Value = Global.System.DBNull.Value
            End If
            If (Valor2.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(76).Value = CType(Valor2.Value,Decimal)
            Else
                Me.Adapter.UpdateCommand.Parameters(76).Value = Global.System.DBNull.Value
            End If
            If (Valor3.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(77).Value = CType(Valor3.Value,Decimal)
            Else
                Me.Adapter.UpdateCommand.Parameters(77).Value = Global.System.DBNull.Value
            End If
            If (PrecoBase.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(78).Value = CType(PrecoBase.Value,Decimal)
            Else
                Me.Adapter.UpdateCommand.Parameters(78).Value = Global.System.DBNull.Value
            End If
            If (ValorCXDP.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(79).Value = CType(ValorCXDP.Value,Decimal)
            Else
                Me.Adapter.UpdateCommand.Parameters(79).Value = Global.System.DBNull.Value
            End If
            If (ValorCXTP.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(80).Value = CType(ValorCXTP.Value,Decimal)
            Else
                Me.Adapter.UpdateCommand.Parameters(80).Value = Global.System.DBNull.Value
            End If
            ' PrecoManual is bound like any other flag. This method does not consult it when
            ' binding the price fields above.
            If (PrecoManual.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(81).Value = CType(PrecoManual.Value,Boolean)
            Else
                Me.Adapter.UpdateCommand.Parameters(81).Value = Global.System.DBNull.Value
            End If
            ' Taxa_Iva and Valor_Iva are independent inputs. Valor_Iva is not derived from
            ' Taxa_Iva and Preco_Total here.
            If (Taxa_Iva.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(82).Value = CType(Taxa_Iva.Value,Decimal)
            Else
                Me.Adapter.UpdateCommand.Parameters(82).Value = Global.System.DBNull.Value
            End If
            If (Valor_Iva.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(83).Value = CType(Valor_Iva.Value,Decimal)
            Else
                Me.Adapter.UpdateCommand.Parameters(83).Value = Global.System.DBNull.Value
            End If
            ' The last two arguments are plain Long, not nullable, so they are always bound and
            ' can never be sent as NULL. Original_Codigo_Auto fills index 84 and Codigo_Auto index
            ' 85. Swapping them at a call site would compile but bind each value to the other
            ' slot.
            Me.Adapter.UpdateCommand.Parameters(84).Value = CType(Original_Codigo_Auto,Long)
            Me.Adapter.UpdateCommand.Parameters(85).Value = CType(Codigo_Auto,Long)
            ' The state is captured before anything changes so the Finally block can restore it.
            ' ConnectionState is a flags enum, and the And with Open tests only that bit. Closed
            ' is 0, and 0 And 1 gives 0, so the connection is opened. Open combined with Fetching
            ' is 1 Or 8 = 9, and 9 And 1 gives 1, so no second Open is attempted.
            Dim previousConnectionState As Global.System.Data.ConnectionState = Me.Adapter.UpdateCommand.Connection.State
            If ((Me.Adapter.UpdateCommand.Connection.State And Global.System.Data.ConnectionState.Open)  _
                        <> Global.System.Data.ConnectionState.Open) Then
                ' If Open throws, the exception leaves before the Try, so nothing is executed and
                ' the Finally close is never reached.
                Me.Adapter.UpdateCommand.Connection.Open
            End If
            Try 
                ' ExecuteNonQuery returns the number of rows the statement affected. A result of 0
                ' means no row matched, and the caller gets 0 rather than an exception.
                Dim returnValue As Integer = Me.Adapter.UpdateCommand.ExecuteNonQuery
                Return returnValue
            Finally
                ' Closing only when the connection was Closed before the call keeps open a
                ' connection the caller opened itself, for example to share it across several
                ' calls. Being in Finally, this also runs when ExecuteNonQuery throws, after which
                ' the exception continues to the caller.
                If (previousConnectionState = Global.System.Data.ConnectionState.Closed) Then
                    Me.Adapter.UpdateCommand.Connection.Close
                End If
            End Try
        End Function
        
        ''' <summary>
        ''' Runs the scalar query held at slot 2 of CommandCollection with CodigoLN as its single
        ''' parameter. It returns the first column of the first row as Object, or Nothing. The
        ''' method depends only on the slot index, so reordering the commands in CommandCollection
        ''' would silently make it run a different query.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter")>  _
        Public Overridable Function GetAreaTotal(ByVal CodigoLN As Global.System.Nullable(Of Long)) As Object
            ' The command object is shared and reused, so the parameter value set below stays on
            ' it after the call returns, until the next call overwrites it.
            Dim command As Global.System.Data.SqlClient.SqlCommand = Me.CommandCollection(2)
            If (CodigoLN.HasValue = true) Then
                command.Parameters(0).Value = CType(CodigoLN.Value,Long)
            Else
                ' A CodigoLN with no value is sent as SQL NULL rather than rejected. What the
                ' query returns for NULL depends on its SQL text.
                command.Parameters(0).Value = Global.System.DBNull.Value
            End If
            ' Same connection rule as Update: open only if the Open bit is clear, and close in
            ' Finally only when the state before the call was Closed.
            Dim previousConnectionState As Global.System.Data.ConnectionState = command.Connection.State
            If ((command.Connection.State And Global.System.Data.ConnectionState.Open)  _
                        <> Global.System.Data.ConnectionState.Open) Then
                command.Connection.Open
            End If
            ' returnValue is declared before Try so it is still in scope after Finally, where the
            ' Nothing and DBNull checks use it.
            Dim returnValue As Object
            Try 
                returnValue = command.ExecuteScalar()
            Finally
                If (previousConnectionState = Global.System.Data.ConnectionState.Closed) Then
                    command.Connection.Close
                End If
            End Try
            ' ExecuteScalar gives Nothing when the query returns no rows and DBNull.Value when the
            ' first cell is NULL. Both collapse to Nothing, so a caller cannot tell an empty
            ' result from a NULL one. OrElse short-circuits, so GetType is never called on
            ' Nothing.
            If ((returnValue Is Nothing)  _
                        OrElse (returnValue.GetType Is GetType(Global.System.DBNull))) Then
                Return Nothing
            Else
                ' Otherwise the provider's value is returned as-is, boxed in Object. Its runtime
                ' type is whatever SqlClient produced for the column, so the caller must convert
                ' it.
                Return CType(returnValue,Object)
            End If
        End Function
        
        ''' <summary>
        ''' Same scalar pattern as GetAreaTotal but using the command at slot 3. Both take the same
        ''' CodigoLN key, so fetching both values costs two calls, each opening and closing the
        ''' connection separately unless the caller keeps it open.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter")>  _
        Public Overridable Function GetAreaTotalOptz(ByVal CodigoLN As Global.System.Nullable(Of Long)) As Object
            Dim command As Global.System.Data.SqlClient.SqlCommand = Me.CommandCollection(3)
            If (CodigoLN.HasValue = true) Then
                command.Parameters(0).Value = CType(CodigoLN.Value,Long)
            Else
                command.Parameters(0).Value = Global.System.DBNull.Value
            End If
            Dim previousConnectionState As Global.System.Data.ConnectionState = command.Connection.State
            If ((command.Connection.State And Global.System.Data.ConnectionState.Open)  _
                        <> Global.System.Data.ConnectionState.Open) Then
                command.Connection.Open
            End If
            Dim returnValue As Object
            Try 
                returnValue = command.ExecuteScalar()
            Finally
                If (previousConnectionState = Global.System.Data.ConnectionState.Closed) Then
                    command.Connection.Close
                End If
            End Try
            ' Only NULL and an empty result become Nothing. A real 0 from the query is a value and
            ' is returned boxed, so callers should not treat Nothing and 0 alike without meaning
            ' to.
            If ((returnValue Is Nothing)  _
                        OrElse (returnValue.GetType Is GetType(Global.System.DBNull))) Then
                Return Nothing
            Else
                Return CType(returnValue,Object)
            End If
        End Function
        
        ''' <summary>
        ''' Scalar query at slot 4, taking its key as Codigo rather than CodigoLN. The binding,
        ''' connection handling and Nothing-for-NULL result are the same as in the other scalar
        ''' methods.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter")>  _
        Public Overridable Function GetNumPC(ByVal Codigo As Global.System.Nullable(Of Long)) As Object
            Dim command As Global.System.Data.SqlClient.SqlCommand = Me.CommandCollection(4)
            If (Codigo.HasValue = true) Then
                command.Parameters(0).Value = CType(Codigo.Value,Long)
            Else
                command.Parameters(0).Value = Global.System.DBNull.Value
            End If
            Dim previousConnectionState As Global.System.Data.ConnectionState = command.Connection.State
            If ((command.Connection.State And Global.System.Data.ConnectionState.Open)  _
                        <> Global.System.Data.ConnectionState.Open) Then
                command.Connection.Open
            End If
            Dim returnValue As Object
            Try 
                returnValue = command.ExecuteScalar()
            Finally
                ' If ExecuteScalar throws, this still runs, so a connection this method opened is
                ' closed before the exception reaches the caller.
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
        
        ''' <summary>
        ''' Scalar query at slot 5 with the same Codigo argument as GetNumPC. Because the two
        ''' methods differ only in slot number, exchanging slots 4 and 5 in CommandCollection would
        ''' swap their results without any error.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter")>  _
        Public Overridable Function GetNumVD(ByVal Codigo As Global.System.Nullable(Of Long)) As Object
            Dim command As Global.System.Data.SqlClient.SqlCommand = Me.CommandCollection(5)
            If (Codigo.HasValue = true) Then
                command.Parameters(0).Value = CType(Codigo.Value,Long)
            Else
                command.Parameters(0).Value = Global.System.DBNull.Value
            End If
            Dim previousConnectionState As Global.System.Data.ConnectionState = command.Connection.State
            If ((command.Connection.State And Global.System.Data.ConnectionState.Open)  _
                        <> Global.System.Data.ConnectionState.Open) Then
                command.Connection.Open
            End If
            Dim returnValue As Object
            Try 
                returnValue = command.ExecuteScalar()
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
        
        ''' <summary>
        ''' Scalar query at slot 6 keyed by CodigoLN, following the GetAreaTotal pattern. A Nothing
        ''' result covers both no row and a NULL cell, so a caller adding or displaying it needs its
        ''' own default.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter")>  _
        Public Overridable Function GetPesoTotal(ByVal CodigoLN As Global.System.Nullable(Of Long)) As Object
            Dim command As Global.System.Data.SqlClient.SqlCommand = Me.CommandCollection(6)
            If (CodigoLN.HasValue = true) Then
                command.Parameters(0).Value = CType(CodigoLN.Value,Long)
            Else
                command.Parameters(0).Value = Global.System.DBNull.Value
            End If
            Dim previousConnectionState As Global.System.Data.ConnectionState = command.Connection.State
            If ((command.Connection.State And Global.System.Data.ConnectionState.Open)  _
                        <> Global.System.Data.ConnectionState.Open) Then
                command.Connection.Open
            End If
            Dim returnValue As Object
            Try 
                returnValue = command.ExecuteScalar()
            Finally
                If (previousConnectionState = Global.System.Data.ConnectionState.Closed) Then
                    command.Connection.Close
                End If
            End Try
            ' The DBNull test compares exact runtime types with Is, which matches because DBNull
            ' is a sealed class and ExecuteScalar returns its single instance for NULL.
            If ((returnValue Is Nothing)  _
                        OrElse (returnValue.GetType Is GetType(Global.System.DBNull))) Then
                Return Nothing
            Else
                Return CType(returnValue,Object)
            End If
        End Function
        
    End Class
    
End Namespace
