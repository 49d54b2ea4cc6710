Option Strict Off
Option Explicit On

Namespace BrirobexDatasetTableAdapters
    
    Partial Public Class ABRVDOCSTableAdapter
        Inherits Global.System.ComponentModel.Component
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter"),  _
         Global.System.ComponentModel.DataObjectMethodAttribute(Global.System.ComponentModel.DataObjectMethodType.Update, true)>  _
        Public Overloads Overridable Function Update( _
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
                    ByVal Original_Obra_C As Global.System.Nullable(Of Long)) As Integer
            Return Me.Update(OrdProdMan, OrdProdAuto, Factura, Recibo, Orcamento, GRemessa, GTransport, NtDebito, NtCredito, VDinh, InsAno, OrdProdMan_C, OrdProdAuto_C, Factura_C, Recibo_C, Orcamento_C, GRemessa_C, GTransport_C, NtDebito_C, NtCredito_C, VDinh_C, OrdProdMan_CP, OrdProdAuto_CP, Factura_CP, Recibo_CP, Orcamento_CP, Gremessa_CP, GTransport_CP, NtDebito_CP, NtCredito_CP, VDinh_CP, Encomenda_For, Encomenda_For_C, Encomenda_For_CP, Factura_For, Factura_For_C, Factura_For_CP, Recibo_For, Recibo_For_C, Recibo_For_CP, Obra, Obra_C, Original_Chave, Original_OrdProdMan, Original_OrdProdAuto, Original_Factura, Original_Recibo, Original_Orcamento, Original_GRemessa, Original_GTransport, Original_NtDebito, Original_NtCredito, Original_VDinh, Original_InsAno, Original_OrdProdMan_C, Original_OrdProdAuto_C, Original_Factura_C, Original_Recibo_C, Original_Orcamento_C, Original_GRemessa_C, Original_GTransport_C, Original_NtDebito_C, Original_NtCredito_C, Original_VDinh_C, Original_OrdProdMan_CP, Original_OrdProdAuto_CP, Original_Factura_CP, Original_Recibo_CP, Original_Orcamento_CP, Original_Gremessa_CP, Original_GTransport_CP, Original_NtDebito_CP, Original_NtCredito_CP, Original_VDinh_CP, Original_Encomenda_For, Original_Encomenda_For_C, Original_Encomenda_For_CP, Original_Factura_For, Original_Factura_For_C, Original_Factura_For_CP, Original_Recibo_For, Original_Recibo_For_C, Original_Recibo_For_CP, Original_Obra, Original_Obra_C, Original_Chave)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter")>  _
        Public Overloads Overridable Function GetOrdProdAutoCP() As Global.System.Nullable(Of Short)
            Dim command As Global.System.Data.SqlClient.SqlCommand = Me.CommandCollection(1)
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
                Return New Global.System.Nullable(Of Short)()
            Else
                Return New Global.System.Nullable(Of Short)(CType(returnValue,Short))
            End If
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter"),  _
         Global.System.ComponentModel.DataObjectMethodAttribute(Global.System.ComponentModel.DataObjectMethodType.Update, false)>  _
        Public Overloads Overridable Function UpdateEncomenda_For_C(ByVal Encomenda_For_CN As Global.System.Nullable(Of Long)) As Integer
            Dim command As Global.System.Data.SqlClient.SqlCommand = Me.CommandCollection(2)
            If (Encomenda_For_CN.HasValue = true) Then
                command.Parameters(0).Value = CType(Encomenda_For_CN.Value,Long)
            Else
                command.Parameters(0).Value = Global.System.DBNull.Value
            End If
            Dim previousConnectionState As Global.System.Data.ConnectionState = command.Connection.State
            If ((command.Connection.State And Global.System.Data.ConnectionState.Open)  _
                        <> Global.System.Data.ConnectionState.Open) Then
                command.Connection.Open
            End If
            Dim returnValue As Integer
            Try 
                returnValue = command.ExecuteNonQuery
            Finally
                If (previousConnectionState = Global.System.Data.ConnectionState.Closed) Then
                    command.Connection.Close
                End If
            End Try
            Return returnValue
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter"),  _
         Global.System.ComponentModel.DataObjectMethodAttribute(Global.System.ComponentModel.DataObjectMethodType.Update, false)>  _
        Public Overloads Overridable Function UpdateFactura_C(ByVal Factura_CN As Global.System.Nullable(Of Long)) As Integer
            Dim command As Global.System.Data.SqlClient.SqlCommand = Me.CommandCollection(3)
            If (Factura_CN.HasValue = true) Then
                command.Parameters(0).Value = CType(Factura_CN.Value,Long)
            Else
                command.Parameters(0).Value = Global.System.DBNull.Value
            End If
            Dim previousConnectionState As Global.System.Data.ConnectionState = command.Connection.State
            If ((command.Connection.State And Global.System.Data.ConnectionState.Open)  _
                        <> Global.System.Data.ConnectionState.Open) Then
                command.Connection.Open
            End If
            Dim returnValue As Integer
            Try 
                returnValue = command.ExecuteNonQuery
            Finally
                If (previousConnectionState = Global.System.Data.ConnectionState.Closed) Then
                    command.Connection.Close
                End If
            End Try
            Return returnValue
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter"),  _
         Global.System.ComponentModel.DataObjectMethodAttribute(Global.System.ComponentModel.DataObjectMethodType.Update, false)>  _
        Public Overloads Overridable Function UpdateFactura_For_C(ByVal Factura_For_CN As Object) As Integer
            Dim command As Global.System.Data.SqlClient.SqlCommand = Me.CommandCollection(4)
            If (Factura_For_CN Is Nothing) Then
                command.Parameters(0).Value = Global.System.DBNull.Value
            Else
                command.Parameters(0).Value = CType(Factura_For_CN,Object)
            End If
            Dim previousConnectionState As Global.System.Data.ConnectionState = command.Connection.State
            If ((command.Connection.State And Global.System.Data.ConnectionState.Open)  _
                        <> Global.System.Data.ConnectionState.Open) Then
                command.Connection.Open
            End If
            Dim returnValue As Integer
            Try 
                returnValue = command.ExecuteNonQuery
            Finally
                If (previousConnectionState = Global.System.Data.ConnectionState.Closed) Then
                    command.Connection.Close
                End If
            End Try
            Return returnValue
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter"),  _
         Global.System.ComponentModel.DataObjectMethodAttribute(Global.System.ComponentModel.DataObjectMethodType.Update, false)>  _
        Public Overloads Overridable Function UpdateGuiaRemessa_C(ByVal GRemessa_CN As Global.System.Nullable(Of Long)) As Integer
            Dim command As Global.System.Data.SqlClient.SqlCommand = Me.CommandCollection(5)
            If (GRemessa_CN.HasValue = true) Then
                command.Parameters(0).Value = CType(GRemessa_CN.Value,Long)
            Else
                command.Parameters(0).Value = Global.System.DBNull.Value
            End If
            Dim previousConnectionState As Global.System.Data.ConnectionState = command.Connection.State
            If ((command.Connection.State And Global.System.Data.ConnectionState.Open)  _
                        <> Global.System.Data.ConnectionState.Open) Then
                command.Connection.Open
            End If
            Dim returnValue As Integer
            Try 
                returnValue = command.ExecuteNonQuery
            Finally
                If (previousConnectionState = Global.System.Data.ConnectionState.Closed) Then
                    command.Connection.Close
                End If
            End Try
            Return returnValue
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter"),  _
         Global.System.ComponentModel.DataObjectMethodAttribute(Global.System.ComponentModel.DataObjectMethodType.Update, false)>  _
        Public Overloads Overridable Function UpdateObra_C(ByVal Obra_C As Global.System.Nullable(Of Long)) As Integer
            Dim command As Global.System.Data.SqlClient.SqlCommand = Me.CommandCollection(6)
            If (Obra_C.HasValue = true) Then
                command.Parameters(0).Value = CType(Obra_C.Value,Long)
            Else
                command.Parameters(0).Value = Global.System.DBNull.Value
            End If
            Dim previousConnectionState As Global.System.Data.ConnectionState = command.Connection.State
            If ((command.Connection.State And Global.System.Data.ConnectionState.Open)  _
                        <> Global.System.Data.ConnectionState.Open) Then
                command.Connection.Open
            End If
            Dim returnValue As Integer
            Try 
                returnValue = command.ExecuteNonQuery
            Finally
                If (previousConnectionState = Global.System.Data.ConnectionState.Closed) Then
                    command.Connection.Close
                End If
            End Try
            Return returnValue
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter"),  _
         Global.System.ComponentModel.DataObjectMethodAttribute(Global.System.ComponentModel.DataObjectMethodType.Update, false)>  _
        Public Overloads Overridable Function UpdateOrcamento_C(ByVal Orcamento_CN As Global.System.Nullable(Of Long)) As Integer
            Dim command As Global.System.Data.SqlClient.SqlCommand = Me.CommandCollection(7)
            If (Orcamento_CN.HasValue = true) Then
                command.Parameters(0).Value = CType(Orcamento_CN.Value,Long)
            Else
                command.Parameters(0).Value = Global.System.DBNull.Value
            End If
            Dim previousConnectionState As Global.System.Data.ConnectionState = command.Connection.State
            If ((command.Connection.State And Global.System.Data.ConnectionState.Open)  _
                        <> Global.System.Data.ConnectionState.Open) Then
                command.Connection.Open
            End If
            Dim returnValue As Integer
            Try 
                returnValue = command.ExecuteNonQuery
            Finally
                If (previousConnectionState = Global.System.Data.ConnectionState.Closed) Then
                    command.Connection.Close
                End If
            End Try
            Return returnValue
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter"),  _
         Global.System.ComponentModel.DataObjectMethodAttribute(Global.System.ComponentModel.DataObjectMethodType.Update, false)>  _
        Public Overloads Overridable Function UpdateOrdProdAuto_C(ByVal OrdProdAuto_CN As Global.System.Nullable(Of Long)) As Integer
            Dim command As Global.System.Data.SqlClient.SqlCommand = Me.CommandCollection(8)
            If (OrdProdAuto_CN.HasValue = true) Then
                command.Parameters(0).Value = CType(OrdProdAuto_CN.Value,Long)
            Else
                command.Parameters(0).Value = Global.System.DBNull.Value
            End If
            Dim previousConnectionState As Global.System.Data.ConnectionState = command.Connection.State
            If ((command.Connection.State And Global.System.Data.ConnectionState.Open)  _
                        <> Global.System.Data.ConnectionState.Open) Then
                command.Connection.Open
            End If
            Dim returnValue As Integer
            Try 
                returnValue = command.ExecuteNonQuery
            Finally
                If (previousConnectionState = Global.System.Data.ConnectionState.Closed) Then
                    command.Connection.Close
                End If
            End Try
            Return returnValue
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter"),  _
         Global.System.ComponentModel.DataObjectMethodAttribute(Global.System.ComponentModel.DataObjectMethodType.Update, false)>  _
        Public Overloads Overridable Function UpdateOrdProdMan_C(ByVal OrdProdMan_CN As Global.System.Nullable(Of Long)) As Integer
            Dim command As Global.System.Data.SqlClient.SqlCommand = Me.CommandCollection(9)
            If (OrdProdMan_CN.HasValue = true) Then
                command.Parameters(0).Value = CType(OrdProdMan_CN.Value,Long)
            Else
                command.Parameters(0).Value = Global.System.DBNull.Value
            End If
            Dim previousConnectionState As Global.System.Data.ConnectionState = command.Connection.State
            If ((command.Connection.State And Global.System.Data.ConnectionState.Open)  _
                        <> Global.System.Data.ConnectionState.Open) Then
                command.Connection.Open
            End If
            Dim returnValue As Integer
            Try 
                returnValue = command.ExecuteNonQuery
            Finally
                If (previousConnectionState = Global.System.Data.ConnectionState.Closed) Then
                    command.Connection.Close
                End If
            End Try
            Return returnValue
        End Function
    End Class
    
End Namespace
