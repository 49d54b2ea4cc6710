Option Strict Off
Option Explicit On

Partial Public Class BrirobexDataset
    Inherits Global.System.Data.DataSet
    
    Partial Public Class DOCUMENTO_CBRow
        Inherits Global.System.Data.DataRow
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Data_Carga() As Date
            Get
                Try 
                    Return CType(Me(Me.tableDOCUMENTO_CB.Data_CargaColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Data_Carga' in table 'DOCUMENTO_CB' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDOCUMENTO_CB.Data_CargaColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Hora_Carga() As String
            Get
                Try 
                    Return CType(Me(Me.tableDOCUMENTO_CB.Hora_CargaColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Hora_Carga' in table 'DOCUMENTO_CB' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDOCUMENTO_CB.Hora_CargaColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Nome() As String
            Get
                Try 
                    Return CType(Me(Me.tableDOCUMENTO_CB.NomeColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Nome' in table 'DOCUMENTO_CB' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDOCUMENTO_CB.NomeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Morada() As String
            Get
                Try 
                    Return CType(Me(Me.tableDOCUMENTO_CB.MoradaColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Morada' in table 'DOCUMENTO_CB' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDOCUMENTO_CB.MoradaColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Localidade() As String
            Get
                Try 
                    Return CType(Me(Me.tableDOCUMENTO_CB.LocalidadeColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Localidade' in table 'DOCUMENTO_CB' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDOCUMENTO_CB.LocalidadeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Cod_Postal() As String
            Get
                Try 
                    Return CType(Me(Me.tableDOCUMENTO_CB.Cod_PostalColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Cod_Postal' in table 'DOCUMENTO_CB' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDOCUMENTO_CB.Cod_PostalColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Cidade() As String
            Get
                Try 
                    Return CType(Me(Me.tableDOCUMENTO_CB.CidadeColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Cidade' in table 'DOCUMENTO_CB' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDOCUMENTO_CB.CidadeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Pais() As String
            Get
                Try 
                    Return CType(Me(Me.tableDOCUMENTO_CB.PaisColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Pais' in table 'DOCUMENTO_CB' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDOCUMENTO_CB.PaisColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Mesmo_Destino() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableDOCUMENTO_CB.Mesmo_DestinoColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Mesmo_Destino' in table 'DOCUMENTO_CB' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDOCUMENTO_CB.Mesmo_DestinoColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Tipo_Doc() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableDOCUMENTO_CB.Tipo_DocColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Tipo_Doc' in table 'DOCUMENTO_CB' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDOCUMENTO_CB.Tipo_DocColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Criado() As String
            Get
                Try 
                    Return CType(Me(Me.tableDOCUMENTO_CB.CriadoColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Criado' in table 'DOCUMENTO_CB' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDOCUMENTO_CB.CriadoColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property CodOrc() As String
            Get
                Try 
                    Return CType(Me(Me.tableDOCUMENTO_CB.CodOrcColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'CodOrc' in table 'DOCUMENTO_CB' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDOCUMENTO_CB.CodOrcColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Export_ORC() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableDOCUMENTO_CB.Export_ORCColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Export_ORC' in table 'DOCUMENTO_CB' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDOCUMENTO_CB.Export_ORCColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property CodOPMT() As String
            Get
                Try 
                    Return CType(Me(Me.tableDOCUMENTO_CB.CodOPMTColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'CodOPMT' in table 'DOCUMENTO_CB' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDOCUMENTO_CB.CodOPMTColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Export_OPMT() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableDOCUMENTO_CB.Export_OPMTColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Export_OPMT' in table 'DOCUMENTO_CB' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDOCUMENTO_CB.Export_OPMTColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property CodNTD() As String
            Get
                Try 
                    Return CType(Me(Me.tableDOCUMENTO_CB.CodNTDColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'CodNTD' in table 'DOCUMENTO_CB' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDOCUMENTO_CB.CodNTDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Export_NTD() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableDOCUMENTO_CB.Export_NTDColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Export_NTD' in table 'DOCUMENTO_CB' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDOCUMENTO_CB.Export_NTDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property CodNTC() As String
            Get
                Try 
                    Return CType(Me(Me.tableDOCUMENTO_CB.CodNTCColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'CodNTC' in table 'DOCUMENTO_CB' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDOCUMENTO_CB.CodNTCColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Export_NTC() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableDOCUMENTO_CB.Export_NTCColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Export_NTC' in table 'DOCUMENTO_CB' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDOCUMENTO_CB.Export_NTCColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property CodVND() As String
            Get
                Try 
                    Return CType(Me(Me.tableDOCUMENTO_CB.CodVNDColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'CodVND' in table 'DOCUMENTO_CB' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDOCUMENTO_CB.CodVNDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Export_VND() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableDOCUMENTO_CB.Export_VNDColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Export_VND' in table 'DOCUMENTO_CB' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDOCUMENTO_CB.Export_VNDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Pronto() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableDOCUMENTO_CB.ProntoColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Pronto' in table 'DOCUMENTO_CB' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDOCUMENTO_CB.ProntoColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Executing() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableDOCUMENTO_CB.ExecutingColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Executing' in table 'DOCUMENTO_CB' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDOCUMENTO_CB.ExecutingColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Optimizado() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableDOCUMENTO_CB.OptimizadoColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Optimizado' in table 'DOCUMENTO_CB' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDOCUMENTO_CB.OptimizadoColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property AreaOptz() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableDOCUMENTO_CB.AreaOptzColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'AreaOptz' in table 'DOCUMENTO_CB' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDOCUMENTO_CB.AreaOptzColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property CodDEV() As String
            Get
                Try 
                    Return CType(Me(Me.tableDOCUMENTO_CB.CodDEVColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'CodDEV' in table 'DOCUMENTO_CB' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDOCUMENTO_CB.CodDEVColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Export_DEV() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableDOCUMENTO_CB.Export_DEVColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Export_DEV' in table 'DOCUMENTO_CB' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDOCUMENTO_CB.Export_DEVColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property CodEMP() As String
            Get
                Try 
                    Return CType(Me(Me.tableDOCUMENTO_CB.CodEMPColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'CodEMP' in table 'DOCUMENTO_CB' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDOCUMENTO_CB.CodEMPColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Export_EMP() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableDOCUMENTO_CB.Export_EMPColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Export_EMP' in table 'DOCUMENTO_CB' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDOCUMENTO_CB.Export_EMPColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property CodENC() As String
            Get
                Try 
                    Return CType(Me(Me.tableDOCUMENTO_CB.CodENCColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'CodENC' in table 'DOCUMENTO_CB' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDOCUMENTO_CB.CodENCColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Export_ENC() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableDOCUMENTO_CB.Export_ENCColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Export_ENC' in table 'DOCUMENTO_CB' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDOCUMENTO_CB.Export_ENCColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Liquidado() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableDOCUMENTO_CB.LiquidadoColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Liquidado' in table 'DOCUMENTO_CB' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDOCUMENTO_CB.LiquidadoColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property CodDocFor() As String
            Get
                Try 
                    Return CType(Me(Me.tableDOCUMENTO_CB.CodDocForColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'CodDocFor' in table 'DOCUMENTO_CB' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDOCUMENTO_CB.CodDocForColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property DataDocFor() As Date
            Get
                Try 
                    Return CType(Me(Me.tableDOCUMENTO_CB.DataDocForColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'DataDocFor' in table 'DOCUMENTO_CB' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDOCUMENTO_CB.DataDocForColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Vendedor() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableDOCUMENTO_CB.VendedorColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Vendedor' in table 'DOCUMENTO_CB' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDOCUMENTO_CB.VendedorColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property ExportCont() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableDOCUMENTO_CB.ExportContColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'ExportCont' in table 'DOCUMENTO_CB' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDOCUMENTO_CB.ExportContColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Emitir() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableDOCUMENTO_CB.EmitirColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Emitir' in table 'DOCUMENTO_CB' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDOCUMENTO_CB.EmitirColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Area_Total_Optz() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableDOCUMENTO_CB.Area_Total_OptzColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Area_Total_Optz' in table 'DOCUMENTO_CB' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDOCUMENTO_CB.Area_Total_OptzColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Peso_Total_Optz() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableDOCUMENTO_CB.Peso_Total_OptzColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Peso_Total_Optz' in table 'DOCUMENTO_CB' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDOCUMENTO_CB.Peso_Total_OptzColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Cod_NC() As String
            Get
                Try 
                    Return CType(Me(Me.tableDOCUMENTO_CB.Cod_NCColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Cod_NC' in table 'DOCUMENTO_CB' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDOCUMENTO_CB.Cod_NCColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Export_NC() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableDOCUMENTO_CB.Export_NCColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Export_NC' in table 'DOCUMENTO_CB' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDOCUMENTO_CB.Export_NCColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Total_ML() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableDOCUMENTO_CB.Total_MLColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Total_ML' in table 'DOCUMENTO_CB' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDOCUMENTO_CB.Total_MLColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Data_Conclusao() As Date
            Get
                Try 
                    Return CType(Me(Me.tableDOCUMENTO_CB.Data_ConclusaoColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Data_Conclusao' in table 'DOCUMENTO_CB' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDOCUMENTO_CB.Data_ConclusaoColumn) = value
            End Set
        End Property
        
    End Class
    
End Class
