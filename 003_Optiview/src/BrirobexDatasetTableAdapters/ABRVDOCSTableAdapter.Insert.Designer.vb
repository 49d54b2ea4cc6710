Namespace BrirobexDatasetTableAdapters
    
    Partial Public Class ABRVDOCSTableAdapter
        Inherits Global.System.ComponentModel.Component
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter"),  _
         Global.System.ComponentModel.DataObjectMethodAttribute(Global.System.ComponentModel.DataObjectMethodType.Insert, true)>  _
        Public Overloads Overridable Function Insert(ByVal OrdProdMan As String, ByVal OrdProdAuto As String, ByVal Factura As String, ByVal Recibo As String, ByVal Orcamento As String, ByVal GRemessa As String, ByVal GTransport As String, ByVal NtDebito As String, ByVal NtCredito As String, ByVal VDinh As String, ByVal InsAno As Global.System.Nullable(Of Boolean), ByVal OrdProdMan_C As Global.System.Nullable(Of Long), ByVal OrdProdAuto_C As Global.System.Nullable(Of Long), ByVal Factura_C As Global.System.Nullable(Of Long), ByVal Recibo_C As Global.System.Nullable(Of Long), ByVal Orcamento_C As Global.System.Nullable(Of Long), ByVal GRemessa_C As Global.System.Nullable(Of Long), ByVal GTransport_C As Global.System.Nullable(Of Long), ByVal NtDebito_C As Global.System.Nullable(Of Long), ByVal NtCredito_C As Global.System.Nullable(Of Long), ByVal VDinh_C As Global.System.Nullable(Of Long), ByVal OrdProdMan_CP As Global.System.Nullable(Of Short), ByVal OrdProdAuto_CP As Global.System.Nullable(Of Short), ByVal Factura_CP As Global.System.Nullable(Of Short), ByVal Recibo_CP As Global.System.Nullable(Of Short), ByVal Orcamento_CP As Global.System.Nullable(Of Short), ByVal Gremessa_CP As Global.System.Nullable(Of Short), ByVal GTransport_CP As Global.System.Nullable(Of Short), ByVal NtDebito_CP As Global.System.Nullable(Of Short), ByVal NtCredito_CP As Global.System.Nullable(Of Short), ByVal VDinh_CP As Global.System.Nullable(Of Short), ByVal Encomenda_For As String, ByVal Encomenda_For_C As Global.System.Nullable(Of Long), ByVal Encomenda_For_CP As Global.System.Nullable(Of Short), ByVal Factura_For As String, ByVal Factura_For_C As Global.System.Nullable(Of Long), ByVal Factura_For_CP As Global.System.Nullable(Of Short), ByVal Recibo_For As String, ByVal Recibo_For_C As Global.System.Nullable(Of Long), ByVal Recibo_For_CP As Global.System.Nullable(Of Short), ByVal Obra As String, ByVal Obra_C As Global.System.Nullable(Of Long)) As Integer
            If (OrdProdMan Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(0).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(0).Value = CType(OrdProdMan,String)
            End If
            If (OrdProdAuto Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(1).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(1).Value = CType(OrdProdAuto,String)
            End If
            If (Factura Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(2).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(2).Value = CType(Factura,String)
            End If
            If (Recibo Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(3).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(3).Value = CType(Recibo,String)
            End If
            If (Orcamento Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(4).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(4).Value = CType(Orcamento,String)
            End If
            If (GRemessa Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(5).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(5).Value = CType(GRemessa,String)
            End If
            If (GTransport Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(6).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(6).Value = CType(GTransport,String)
            End If
            If (NtDebito Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(7).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(7).Value = CType(NtDebito,String)
            End If
            If (NtCredito Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(8).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(8).Value = CType(NtCredito,String)
            End If
            If (VDinh Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(9).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(9).Value = CType(VDinh,String)
            End If
            If (InsAno.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(10).Value = CType(InsAno.Value,Boolean)
            Else
                Me.Adapter.InsertCommand.Parameters(10).Value = Global.System.DBNull.Value
            End If
            If (OrdProdMan_C.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(11).Value = CType(OrdProdMan_C.Value,Long)
            Else
                Me.Adapter.InsertCommand.Parameters(11).Value = Global.System.DBNull.Value
            End If
            If (OrdProdAuto_C.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(12).Value = CType(OrdProdAuto_C.Value,Long)
            Else
                Me.Adapter.InsertCommand.Parameters(12).Value = Global.System.DBNull.Value
            End If
            If (Factura_C.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(13).Value = CType(Factura_C.Value,Long)
            Else
                Me.Adapter.InsertCommand.Parameters(13).Value = Global.System.DBNull.Value
            End If
            If (Recibo_C.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(14).Value = CType(Recibo_C.Value,Long)
            Else
                Me.Adapter.InsertCommand.Parameters(14).Value = Global.System.DBNull.Value
            End If
            If (Orcamento_C.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(15).Value = CType(Orcamento_C.Value,Long)
            Else
                Me.Adapter.InsertCommand.Parameters(15).Value = Global.System.DBNull.Value
            End If
            If (GRemessa_C.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(16).Value = CType(GRemessa_C.Value,Long)
            Else
                Me.Adapter.InsertCommand.Parameters(16).Value = Global.System.DBNull.Value
            End If
            If (GTransport_C.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(17).Value = CType(GTransport_C.Value,Long)
            Else
                Me.Adapter.InsertCommand.Parameters(17).Value = Global.System.DBNull.Value
            End If
            If (NtDebito_C.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(18).Value = CType(NtDebito_C.Value,Long)
            Else
                Me.Adapter.InsertCommand.Parameters(18).Value = Global.System.DBNull.Value
            End If
            If (NtCredito_C.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(19).Value = CType(NtCredito_C.Value,Long)
            Else
                Me.Adapter.InsertCommand.Parameters(19).Value = Global.System.DBNull.Value
            End If
            If (VDinh_C.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(20).Value = CType(VDinh_C.Value,Long)
            Else
                Me.Adapter.InsertCommand.Parameters(20).Value = Global.System.DBNull.Value
            End If
            If (OrdProdMan_CP.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(21).Value = CType(OrdProdMan_CP.Value,Short)
            Else
                Me.Adapter.InsertCommand.Parameters(21).Value = Global.System.DBNull.Value
            End If
            If (OrdProdAuto_CP.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(22).Value = CType(OrdProdAuto_CP.Value,Short)
            Else
                Me.Adapter.InsertCommand.Parameters(22).Value = Global.System.DBNull.Value
            End If
            If (Factura_CP.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(23).Value = CType(Factura_CP.Value,Short)
            Else
                Me.Adapter.InsertCommand.Parameters(23).Value = Global.System.DBNull.Value
            End If
            If (Recibo_CP.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(24).Value = CType(Recibo_CP.Value,Short)
            Else
                Me.Adapter.InsertCommand.Parameters(24).Value = Global.System.DBNull.Value
            End If
            If (Orcamento_CP.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(25).Value = CType(Orcamento_CP.Value,Short)
            Else
                Me.Adapter.InsertCommand.Parameters(25).Value = Global.System.DBNull.Value
            End If
            If (Gremessa_CP.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(26).Value = CType(Gremessa_CP.Value,Short)
            Else
                Me.Adapter.InsertCommand.Parameters(26).Value = Global.System.DBNull.Value
            End If
            If (GTransport_CP.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(27).Value = CType(GTransport_CP.Value,Short)
            Else
                Me.Adapter.InsertCommand.Parameters(27).Value = Global.System.DBNull.Value
            End If
            If (NtDebito_CP.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(28).Value = CType(NtDebito_CP.Value,Short)
            Else
                Me.Adapter.InsertCommand.Parameters(28).Value = Global.System.DBNull.Value
            End If
            If (NtCredito_CP.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(29).Value = CType(NtCredito_CP.Value,Short)
            Else
                Me.Adapter.InsertCommand.Parameters(29).Value = Global.System.DBNull.Value
            End If
            If (VDinh_CP.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(30).Value = CType(VDinh_CP.Value,Short)
            Else
                Me.Adapter.InsertCommand.Parameters(30).Value = Global.System.DBNull.Value
            End If
            If (Encomenda_For Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(31).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(31).Value = CType(Encomenda_For,String)
            End If
            If (Encomenda_For_C.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(32).Value = CType(Encomenda_For_C.Value,Long)
            Else
                Me.Adapter.InsertCommand.Parameters(32).Value = Global.System.DBNull.Value
            End If
            If (Encomenda_For_CP.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(33).Value = CType(Encomenda_For_CP.Value,Short)
            Else
                Me.Adapter.InsertCommand.Parameters(33).Value = Global.System.DBNull.Value
            End If
            If (Factura_For Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(34).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(34).Value = CType(Factura_For,String)
            End If
            If (Factura_For_C.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(35).Value = CType(Factura_For_C.Value,Long)
            Else
                Me.Adapter.InsertCommand.Parameters(35).Value = Global.System.DBNull.Value
            End If
            If (Factura_For_CP.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(36).Value = CType(Factura_For_CP.Value,Short)
            Else
                Me.Adapter.InsertCommand.Parameters(36).Value = Global.System.DBNull.Value
            End If
            If (Recibo_For Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(37).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(37).Value = CType(Recibo_For,String)
            End If
            If (Recibo_For_C.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(38).Value = CType(Recibo_For_C.Value,Long)
            Else
                Me.Adapter.InsertCommand.Parameters(38).Value = Global.System.DBNull.Value
            End If
            If (Recibo_For_CP.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(39).Value = CType(Recibo_For_CP.Value,Short)
            Else
                Me.Adapter.InsertCommand.Parameters(39).Value = Global.System.DBNull.Value
            End If
            If (Obra Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(40).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(40).Value = CType(Obra,String)
            End If
            If (Obra_C.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(41).Value = CType(Obra_C.Value,Long)
            Else
                Me.Adapter.InsertCommand.Parameters(41).Value = Global.System.DBNull.Value
            End If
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
