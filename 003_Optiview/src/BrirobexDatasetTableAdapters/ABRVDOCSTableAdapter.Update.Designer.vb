Namespace BrirobexDatasetTableAdapters
    
    Partial Public Class ABRVDOCSTableAdapter
        Inherits Global.System.ComponentModel.Component
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter"),  _
         Global.System.ComponentModel.DataObjectMethodAttribute(Global.System.ComponentModel.DataObjectMethodType.Update, true)>  _
        Public Overridable Overloads Function Update( _
                    ByVal OrdProdMan As String,  _
                    ByVal OrdProdAuto As String,  _
                    ByVal Factura As String,  _
                    ByVal Recibo As String,  _
                    ByVal Orcamento As String,  _
                    ByVal GRemessa As String,  _
                    ByVal GTransport As String,  _
                    ByVal NtDebito As String,  _
                    ByVal NtCredito As String,  _
                    ByVal VDinh As String,  _
                    ByVal InsAno As Global.System.Nullable(Of Boolean),  _
                    ByVal OrdProdMan_C As Global.System.Nullable(Of Long),  _
                    ByVal OrdProdAuto_C As Global.System.Nullable(Of Long),  _
                    ByVal Factura_C As Global.System.Nullable(Of Long),  _
                    ByVal Recibo_C As Global.System.Nullable(Of Long),  _
                    ByVal Orcamento_C As Global.System.Nullable(Of Long),  _
                    ByVal GRemessa_C As Global.System.Nullable(Of Long),  _
                    ByVal GTransport_C As Global.System.Nullable(Of Long),  _
                    ByVal NtDebito_C As Global.System.Nullable(Of Long),  _
                    ByVal NtCredito_C As Global.System.Nullable(Of Long),  _
                    ByVal VDinh_C As Global.System.Nullable(Of Long),  _
                    ByVal OrdProdMan_CP As Global.System.Nullable(Of Short),  _
                    ByVal OrdProdAuto_CP As Global.System.Nullable(Of Short),  _
                    ByVal Factura_CP As Global.System.Nullable(Of Short),  _
                    ByVal Recibo_CP As Global.System.Nullable(Of Short),  _
                    ByVal Orcamento_CP As Global.System.Nullable(Of Short),  _
                    ByVal Gremessa_CP As Global.System.Nullable(Of Short),  _
                    ByVal GTransport_CP As Global.System.Nullable(Of Short),  _
                    ByVal NtDebito_CP As Global.System.Nullable(Of Short),  _
                    ByVal NtCredito_CP As Global.System.Nullable(Of Short),  _
                    ByVal VDinh_CP As Global.System.Nullable(Of Short),  _
                    ByVal Encomenda_For As String,  _
                    ByVal Encomenda_For_C As Global.System.Nullable(Of Long),  _
                    ByVal Encomenda_For_CP As Global.System.Nullable(Of Short),  _
                    ByVal Factura_For As String,  _
                    ByVal Factura_For_C As Global.System.Nullable(Of Long),  _
                    ByVal Factura_For_CP As Global.System.Nullable(Of Short),  _
                    ByVal Recibo_For As String,  _
                    ByVal Recibo_For_C As Global.System.Nullable(Of Long),  _
                    ByVal Recibo_For_CP As Global.System.Nullable(Of Short),  _
                    ByVal Obra As String,  _
                    ByVal Obra_C As Global.System.Nullable(Of Long),  _
                    ByVal Original_Chave As Integer,  _
                    ByVal Original_OrdProdMan As String,  _
                    ByVal Original_OrdProdAuto As String,  _
                    ByVal Original_Factura As String,  _
                    ByVal Original_Recibo As String,  _
                    ByVal Original_Orcamento As String,  _
                    ByVal Original_GRemessa As String,  _
                    ByVal Original_GTransport As String,  _
                    ByVal Original_NtDebito As String,  _
                    ByVal Original_NtCredito As String,  _
                    ByVal Original_VDinh As String,  _
                    ByVal Original_InsAno As Global.System.Nullable(Of Boolean),  _
                    ByVal Original_OrdProdMan_C As Global.System.Nullable(Of Long),  _
                    ByVal Original_OrdProdAuto_C As Global.System.Nullable(Of Long),  _
                    ByVal Original_Factura_C As Global.System.Nullable(Of Long),  _
                    ByVal Original_Recibo_C As Global.System.Nullable(Of Long),  _
                    ByVal Original_Orcamento_C As Global.System.Nullable(Of Long),  _
                    ByVal Original_GRemessa_C As Global.System.Nullable(Of Long),  _
                    ByVal Original_GTransport_C As Global.System.Nullable(Of Long),  _
                    ByVal Original_NtDebito_C As Global.System.Nullable(Of Long),  _
                    ByVal Original_NtCredito_C As Global.System.Nullable(Of Long),  _
                    ByVal Original_VDinh_C As Global.System.Nullable(Of Long),  _
                    ByVal Original_OrdProdMan_CP As Global.System.Nullable(Of Short),  _
                    ByVal Original_OrdProdAuto_CP As Global.System.Nullable(Of Short),  _
                    ByVal Original_Factura_CP As Global.System.Nullable(Of Short),  _
                    ByVal Original_Recibo_CP As Global.System.Nullable(Of Short),  _
                    ByVal Original_Orcamento_CP As Global.System.Nullable(Of Short),  _
                    ByVal Original_Gremessa_CP As Global.System.Nullable(Of Short),  _
                    ByVal Original_GTransport_CP As Global.System.Nullable(Of Short),  _
                    ByVal Original_NtDebito_CP As Global.System.Nullable(Of Short),  _
                    ByVal Original_NtCredito_CP As Global.System.Nullable(Of Short),  _
                    ByVal Original_VDinh_CP As Global.System.Nullable(Of Short),  _
                    ByVal Original_Encomenda_For As String,  _
                    ByVal Original_Encomenda_For_C As Global.System.Nullable(Of Long),  _
                    ByVal Original_Encomenda_For_CP As Global.System.Nullable(Of Short),  _
                    ByVal Original_Factura_For As String,  _
                    ByVal Original_Factura_For_C As Global.System.Nullable(Of Long),  _
                    ByVal Original_Factura_For_CP As Global.System.Nullable(Of Short),  _
                    ByVal Original_Recibo_For As String,  _
                    ByVal Original_Recibo_For_C As Global.System.Nullable(Of Long),  _
                    ByVal Original_Recibo_For_CP As Global.System.Nullable(Of Short),  _
                    ByVal Original_Obra As String,  _
                    ByVal Original_Obra_C As Global.System.Nullable(Of Long),  _
                    ByVal Chave As Integer) As Integer
            If (OrdProdMan Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(0).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(0).Value = CType(OrdProdMan,String)
            End If
            If (OrdProdAuto Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(1).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(1).Value = CType(OrdProdAuto,String)
            End If
            If (Factura Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(2).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(2).Value = CType(Factura,String)
            End If
            If (Recibo Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(3).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(3).Value = CType(Recibo,String)
            End If
            If (Orcamento Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(4).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(4).Value = CType(Orcamento,String)
            End If
            If (GRemessa Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(5).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(5).Value = CType(GRemessa,String)
            End If
            If (GTransport Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(6).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(6).Value = CType(GTransport,String)
            End If
            If (NtDebito Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(7).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(7).Value = CType(NtDebito,String)
            End If
            If (NtCredito Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(8).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(8).Value = CType(NtCredito,String)
            End If
            If (VDinh Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(9).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(9).Value = CType(VDinh,String)
            End If
            If (InsAno.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(10).Value = CType(InsAno.Value,Boolean)
            Else
                Me.Adapter.UpdateCommand.Parameters(10).Value = Global.System.DBNull.Value
            End If
            If (OrdProdMan_C.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(11).Value = CType(OrdProdMan_C.Value,Long)
            Else
                Me.Adapter.UpdateCommand.Parameters(11).Value = Global.System.DBNull.Value
            End If
            If (OrdProdAuto_C.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(12).Value = CType(OrdProdAuto_C.Value,Long)
            Else
                Me.Adapter.UpdateCommand.Parameters(12).Value = Global.System.DBNull.Value
            End If
            If (Factura_C.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(13).Value = CType(Factura_C.Value,Long)
            Else
                Me.Adapter.UpdateCommand.Parameters(13).Value = Global.System.DBNull.Value
            End If
            If (Recibo_C.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(14).Value = CType(Recibo_C.Value,Long)
            Else
                Me.Adapter.UpdateCommand.Parameters(14).Value = Global.System.DBNull.Value
            End If
            If (Orcamento_C.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(15).Value = CType(Orcamento_C.Value,Long)
            Else
                Me.Adapter.UpdateCommand.Parameters(15).Value = Global.System.DBNull.Value
            End If
            If (GRemessa_C.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(16).Value = CType(GRemessa_C.Value,Long)
            Else
                Me.Adapter.UpdateCommand.Parameters(16).Value = Global.System.DBNull.Value
            End If
            If (GTransport_C.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(17).Value = CType(GTransport_C.Value,Long)
            Else
                Me.Adapter.UpdateCommand.Parameters(17).Value = Global.System.DBNull.Value
            End If
            If (NtDebito_C.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(18).Value = CType(NtDebito_C.Value,Long)
            Else
                Me.Adapter.UpdateCommand.Parameters(18).Value = Global.System.DBNull.Value
            End If
            If (NtCredito_C.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(19).Value = CType(NtCredito_C.Value,Long)
            Else
                Me.Adapter.UpdateCommand.Parameters(19).Value = Global.System.DBNull.Value
            End If
            If (VDinh_C.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(20).Value = CType(VDinh_C.Value,Long)
            Else
                Me.Adapter.UpdateCommand.Parameters(20).Value = Global.System.DBNull.Value
            End If
            If (OrdProdMan_CP.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(21).Value = CType(OrdProdMan_CP.Value,Short)
            Else
                Me.Adapter.UpdateCommand.Parameters(21).Value = Global.System.DBNull.Value
            End If
            If (OrdProdAuto_CP.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(22).Value = CType(OrdProdAuto_CP.Value,Short)
            Else
                Me.Adapter.UpdateCommand.Parameters(22).Value = Global.System.DBNull.Value
            End If
            If (Factura_CP.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(23).Value = CType(Factura_CP.Value,Short)
            Else
                Me.Adapter.UpdateCommand.Parameters(23).Value = Global.System.DBNull.Value
            End If
            If (Recibo_CP.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(24).Value = CType(Recibo_CP.Value,Short)
            Else
                Me.Adapter.UpdateCommand.Parameters(24).Value = Global.System.DBNull.Value
            End If
            If (Orcamento_CP.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(25).Value = CType(Orcamento_CP.Value,Short)
            Else
                Me.Adapter.UpdateCommand.Parameters(25).Value = Global.System.DBNull.Value
            End If
            If (Gremessa_CP.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(26).Value = CType(Gremessa_CP.Value,Short)
            Else
                Me.Adapter.UpdateCommand.Parameters(26).Value = Global.System.DBNull.Value
            End If
            If (GTransport_CP.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(27).Value = CType(GTransport_CP.Value,Short)
            Else
                Me.Adapter.UpdateCommand.Parameters(27).Value = Global.System.DBNull.Value
            End If
            If (NtDebito_CP.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(28).Value = CType(NtDebito_CP.Value,Short)
            Else
                Me.Adapter.UpdateCommand.Parameters(28).Value = Global.System.DBNull.Value
            End If
            If (NtCredito_CP.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(29).Value = CType(NtCredito_CP.Value,Short)
            Else
                Me.Adapter.UpdateCommand.Parameters(29).Value = Global.System.DBNull.Value
            End If
            If (VDinh_CP.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(30).Value = CType(VDinh_CP.Value,Short)
            Else
                Me.Adapter.UpdateCommand.Parameters(30).Value = Global.System.DBNull.Value
            End If
            If (Encomenda_For Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(31).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(31).Value = CType(Encomenda_For,String)
            End If
            If (Encomenda_For_C.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(32).Value = CType(Encomenda_For_C.Value,Long)
            Else
                Me.Adapter.UpdateCommand.Parameters(32).Value = Global.System.DBNull.Value
            End If
            If (Encomenda_For_CP.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(33).Value = CType(Encomenda_For_CP.Value,Short)
            Else
                Me.Adapter.UpdateCommand.Parameters(33).Value = Global.System.DBNull.Value
            End If
            If (Factura_For Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(34).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(34).Value = CType(Factura_For,String)
            End If
            If (Factura_For_C.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(35).Value = CType(Factura_For_C.Value,Long)
            Else
                Me.Adapter.UpdateCommand.Parameters(35).Value = Global.System.DBNull.Value
            End If
            If (Factura_For_CP.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(36).Value = CType(Factura_For_CP.Value,Short)
            Else
                Me.Adapter.UpdateCommand.Parameters(36).Value = Global.System.DBNull.Value
            End If
            If (Recibo_For Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(37).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(37).Value = CType(Recibo_For,String)
            End If
            If (Recibo_For_C.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(38).Value = CType(Recibo_For_C.Value,Long)
            Else
                Me.Adapter.UpdateCommand.Parameters(38).Value = Global.System.DBNull.Value
            End If
            If (Recibo_For_CP.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(39).Value = CType(Recibo_For_CP.Value,Short)
            Else
                Me.Adapter.UpdateCommand.Parameters(39).Value = Global.System.DBNull.Value
            End If
            If (Obra Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(40).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(40).Value = CType(Obra,String)
            End If
            If (Obra_C.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(41).Value = CType(Obra_C.Value,Long)
            Else
                Me.Adapter.UpdateCommand.Parameters(41).Value = Global.System.DBNull.Value
            End If
            Me.Adapter.UpdateCommand.Parameters(42).Value = CType(Original_Chave,Integer)
            If (Original_OrdProdMan Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(43).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(44).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(43).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(44).Value = CType(Original_OrdProdMan,String)
            End If
            If (Original_OrdProdAuto Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(45).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(46).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(45).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(46).Value = CType(Original_OrdProdAuto,String)
            End If
            If (Original_Factura Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(47).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(48).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(47).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(48).Value = CType(Original_Factura,String)
            End If
            If (Original_Recibo Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(49).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(50).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(49).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(50).Value = CType(Original_Recibo,String)
            End If
            If (Original_Orcamento Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(51).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(52).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(51).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(52).Value = CType(Original_Orcamento,String)
            End If
            If (Original_GRemessa Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(53).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(54).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(53).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(54).Value = CType(Original_GRemessa,String)
            End If
            If (Original_GTransport Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(55).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(56).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(55).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(56).Value = CType(Original_GTransport,String)
            End If
            If (Original_NtDebito Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(57).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(58).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(57).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(58).Value = CType(Original_NtDebito,String)
            End If
            If (Original_NtCredito Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(59).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(60).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(59).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(60).Value = CType(Original_NtCredito,String)
            End If
            If (Original_VDinh Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(61).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(62).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(61).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(62).Value = CType(Original_VDinh,String)
            End If
            If (Original_InsAno.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(63).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(64).Value = CType(Original_InsAno.Value,Boolean)
            Else
                Me.Adapter.UpdateCommand.Parameters(63).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(64).Value = Global.System.DBNull.Value
            End If
            If (Original_OrdProdMan_C.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(65).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(66).Value = CType(Original_OrdProdMan_C.Value,Long)
            Else
                Me.Adapter.UpdateCommand.Parameters(65).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(66).Value = Global.System.DBNull.Value
            End If
            If (Original_OrdProdAuto_C.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(67).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(68).Value = CType(Original_OrdProdAuto_C.Value,Long)
            Else
                Me.Adapter.UpdateCommand.Parameters(67).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(68).Value = Global.System.DBNull.Value
            End If
            If (Original_Factura_C.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(69).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(70).Value = CType(Original_Factura_C.Value,Long)
            Else
                Me.Adapter.UpdateCommand.Parameters(69).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(70).Value = Global.System.DBNull.Value
            End If
            If (Original_Recibo_C.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(71).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(72).Value = CType(Original_Recibo_C.Value,Long)
            Else
                Me.Adapter.UpdateCommand.Parameters(71).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(72).Value = Global.System.DBNull.Value
            End If
            If (Original_Orcamento_C.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(73).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(74).Value = CType(Original_Orcamento_C.Value,Long)
            Else
                Me.Adapter.UpdateCommand.Parameters(73).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(74).Value = Global.System.DBNull.Value
            End If
            If (Original_GRemessa_C.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(75).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(76).Value = CType(Original_GRemessa_C.Value,Long)
            Else
                Me.Adapter.UpdateCommand.Parameters(75).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(76).Value = Global.System.DBNull.Value
            End If
            If (Original_GTransport_C.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(77).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(78).Value = CType(Original_GTransport_C.Value,Long)
            Else
                Me.Adapter.UpdateCommand.Parameters(77).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(78).Value = Global.System.DBNull.Value
            End If
            If (Original_NtDebito_C.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(79).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(80).Value = CType(Original_NtDebito_C.Value,Long)
            Else
                Me.Adapter.UpdateCommand.Parameters(79).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(80).Value = Global.System.DBNull.Value
            End If
            If (Original_NtCredito_C.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(81).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(82).Value = CType(Original_NtCredito_C.Value,Long)
            Else
                Me.Adapter.UpdateCommand.Parameters(81).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(82).Value = Global.System.DBNull.Value
            End If
            If (Original_VDinh_C.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(83).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(84).Value = CType(Original_VDinh_C.Value,Long)
            Else
                Me.Adapter.UpdateCommand.Parameters(83).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(84).Value = Global.System.DBNull.Value
            End If
            If (Original_OrdProdMan_CP.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(85).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(86).Value = CType(Original_OrdProdMan_CP.Value,Short)
            Else
                Me.Adapter.UpdateCommand.Parameters(85).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(86).Value = Global.System.DBNull.Value
            End If
            If (Original_OrdProdAuto_CP.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(87).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(88).Value = CType(Original_OrdProdAuto_CP.Value,Short)
            Else
                Me.Adapter.UpdateCommand.Parameters(87).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(88).Value = Global.System.DBNull.Value
            End If
            If (Original_Factura_CP.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(89).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(90).Value = CType(Original_Factura_CP.Value,Short)
            Else
                Me.Adapter.UpdateCommand.Parameters(89).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(90).Value = Global.System.DBNull.Value
            End If
            If (Original_Recibo_CP.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(91).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(92).Value = CType(Original_Recibo_CP.Value,Short)
            Else
                Me.Adapter.UpdateCommand.Parameters(91).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(92).Value = Global.System.DBNull.Value
            End If
            If (Original_Orcamento_CP.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(93).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(94).Value = CType(Original_Orcamento_CP.Value,Short)
            Else
                Me.Adapter.UpdateCommand.Parameters(93).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(94).Value = Global.System.DBNull.Value
            End If
            If (Original_Gremessa_CP.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(95).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(96).Value = CType(Original_Gremessa_CP.Value,Short)
            Else
                Me.Adapter.UpdateCommand.Parameters(95).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(96).Value = Global.System.DBNull.Value
            End If
            If (Original_GTransport_CP.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(97).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(98).Value = CType(Original_GTransport_CP.Value,Short)
            Else
                Me.Adapter.UpdateCommand.Parameters(97).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(98).Value = Global.System.DBNull.Value
            End If
            If (Original_NtDebito_CP.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(99).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(100).Value = CType(Original_NtDebito_CP.Value,Short)
            Else
                Me.Adapter.UpdateCommand.Parameters(99).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(100).Value = Global.System.DBNull.Value
            End If
            If (Original_NtCredito_CP.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(101).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(102).Value = CType(Original_NtCredito_CP.Value,Short)
            Else
                Me.Adapter.UpdateCommand.Parameters(101).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(102).Value = Global.System.DBNull.Value
            End If
            If (Original_VDinh_CP.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(103).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(104).Value = CType(Original_VDinh_CP.Value,Short)
            Else
                Me.Adapter.UpdateCommand.Parameters(103).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(104).Value = Global.System.DBNull.Value
            End If
            If (Original_Encomenda_For Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(105).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(106).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(105).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(106).Value = CType(Original_Encomenda_For,String)
            End If
            If (Original_Encomenda_For_C.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(107).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(108).Value = CType(Original_Encomenda_For_C.Value,Long)
            Else
                Me.Adapter.UpdateCommand.Parameters(107).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(108).Value = Global.System.DBNull.Value
            End If
            If (Original_Encomenda_For_CP.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(109).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(110).Value = CType(Original_Encomenda_For_CP.Value,Short)
            Else
                Me.Adapter.UpdateCommand.Parameters(109).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(110).Value = Global.System.DBNull.Value
            End If
            If (Original_Factura_For Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(111).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(112).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(111).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(112).Value = CType(Original_Factura_For,String)
            End If
            If (Original_Factura_For_C.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(113).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(114).Value = CType(Original_Factura_For_C.Value,Long)
            Else
                Me.Adapter.UpdateCommand.Parameters(113).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(114).Value = Global.System.DBNull.Value
            End If
            If (Original_Factura_For_CP.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(115).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(116).Value = CType(Original_Factura_For_CP.Value,Short)
            Else
                Me.Adapter.UpdateCommand.Parameters(115).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(116).Value = Global.System.DBNull.Value
            End If
            If (Original_Recibo_For Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(117).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(118).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(117).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(118).Value = CType(Original_Recibo_For,String)
            End If
            If (Original_Recibo_For_C.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(119).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(120).Value = CType(Original_Recibo_For_C.Value,Long)
            Else
                Me.Adapter.UpdateCommand.Parameters(119).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(120).Value = Global.System.DBNull.Value
            End If
            If (Original_Recibo_For_CP.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(121).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(122).Value = CType(Original_Recibo_For_CP.Value,Short)
            Else
                Me.Adapter.UpdateCommand.Parameters(121).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(122).Value = Global.System.DBNull.Value
            End If
            If (Original_Obra Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(123).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(124).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(123).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(124).Value = CType(Original_Obra,String)
            End If
            If (Original_Obra_C.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(125).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(126).Value = CType(Original_Obra_C.Value,Long)
            Else
                Me.Adapter.UpdateCommand.Parameters(125).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(126).Value = Global.System.DBNull.Value
            End If
            Me.Adapter.UpdateCommand.Parameters(127).Value = CType(Chave,Integer)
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
