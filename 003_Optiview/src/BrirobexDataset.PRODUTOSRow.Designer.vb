Option Strict Off
Option Explicit On

Partial Public Class BrirobexDataset
    Inherits Global.System.Data.DataSet
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    Partial Public Class PRODUTOSRow
        Inherits Global.System.Data.DataRow
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Pelicula() As Double
            Get
                Try 
                    Return CType(Me(Me.tablePRODUTOS.PeliculaColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Pelicula' in table 'PRODUTOS' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablePRODUTOS.PeliculaColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Espessura2() As Double
            Get
                Try 
                    Return CType(Me(Me.tablePRODUTOS.Espessura2Column),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Espessura2' in table 'PRODUTOS' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablePRODUTOS.Espessura2Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Camara() As Double
            Get
                Try 
                    Return CType(Me(Me.tablePRODUTOS.CamaraColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Camara' in table 'PRODUTOS' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablePRODUTOS.CamaraColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Pelicula2() As Double
            Get
                Try 
                    Return CType(Me(Me.tablePRODUTOS.Pelicula2Column),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Pelicula2' in table 'PRODUTOS' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablePRODUTOS.Pelicula2Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Espessura3() As Double
            Get
                Try 
                    Return CType(Me(Me.tablePRODUTOS.Espessura3Column),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Espessura3' in table 'PRODUTOS' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablePRODUTOS.Espessura3Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property MdCalculo() As Integer
            Get
                Try 
                    Return CType(Me(Me.tablePRODUTOS.MdCalculoColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'MdCalculo' in table 'PRODUTOS' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablePRODUTOS.MdCalculoColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Modificado() As String
            Get
                Try 
                    Return CType(Me(Me.tablePRODUTOS.ModificadoColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Modificado' in table 'PRODUTOS' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablePRODUTOS.ModificadoColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property CBarras() As String
            Get
                Try 
                    Return CType(Me(Me.tablePRODUTOS.CBarrasColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'CBarras' in table 'PRODUTOS' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablePRODUTOS.CBarrasColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Existen_Dispon() As Integer
            Get
                Try 
                    Return CType(Me(Me.tablePRODUTOS.Existen_DisponColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Existen_Dispon' in table 'PRODUTOS' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablePRODUTOS.Existen_DisponColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Cod_Auto() As Long
            Get
                Return CType(Me(Me.tablePRODUTOS.Cod_AutoColumn),Long)
            End Get
            Set
                Me(Me.tablePRODUTOS.Cod_AutoColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Codigo() As String
            Get
                Try 
                    Return CType(Me(Me.tablePRODUTOS.CodigoColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Codigo' in table 'PRODUTOS' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablePRODUTOS.CodigoColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Valor() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tablePRODUTOS.ValorColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Valor' in table 'PRODUTOS' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablePRODUTOS.ValorColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Valor_VDuplo() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tablePRODUTOS.Valor_VDuploColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Valor_VDuplo' in table 'PRODUTOS' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablePRODUTOS.Valor_VDuploColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Existen_Encom() As Integer
            Get
                Try 
                    Return CType(Me(Me.tablePRODUTOS.Existen_EncomColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Existen_Encom' in table 'PRODUTOS' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablePRODUTOS.Existen_EncomColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Existen_Min() As Integer
            Get
                Try 
                    Return CType(Me(Me.tablePRODUTOS.Existen_MinColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Existen_Min' in table 'PRODUTOS' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablePRODUTOS.Existen_MinColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property TpPeca() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tablePRODUTOS.TpPecaColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'TpPeca' in table 'PRODUTOS' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablePRODUTOS.TpPecaColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Valor_VTriplo() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tablePRODUTOS.Valor_VTriploColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Valor_VTriplo' in table 'PRODUTOS' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablePRODUTOS.Valor_VTriploColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property CATEGORIASRow() As CATEGORIASRow
            Get
                Return CType(Me.GetParentRow(Me.Table.ParentRelations("FK__PRODUTOS__Catego__7167D3BD")),CATEGORIASRow)
            End Get
            Set
                Me.SetParentRow(value, Me.Table.ParentRelations("FK__PRODUTOS__Catego__7167D3BD"))
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property MODO_CALCULORow() As MODO_CALCULORow
            Get
                Return CType(Me.GetParentRow(Me.Table.ParentRelations("FK_PRODUTOS_MODO_CALCULO")),MODO_CALCULORow)
            End Get
            Set
                Me.SetParentRow(value, Me.Table.ParentRelations("FK_PRODUTOS_MODO_CALCULO"))
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property UMEDIDARowByFK__PRODUTOS__UM_Ven__7720AD13() As UMEDIDARow
            Get
                Return CType(Me.GetParentRow(Me.Table.ParentRelations("FK__PRODUTOS__UM_Ven__7720AD13")),UMEDIDARow)
            End Get
            Set
                Me.SetParentRow(value, Me.Table.ParentRelations("FK__PRODUTOS__UM_Ven__7720AD13"))
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property UMEDIDARowByFK__PRODUTOS__UM_Com__762C88DA() As UMEDIDARow
            Get
                Return CType(Me.GetParentRow(Me.Table.ParentRelations("FK__PRODUTOS__UM_Com__762C88DA")),UMEDIDARow)
            End Get
            Set
                Me.SetParentRow(value, Me.Table.ParentRelations("FK__PRODUTOS__UM_Com__762C88DA"))
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property TIPOS_IVARow() As TIPOS_IVARow
            Get
                Return CType(Me.GetParentRow(Me.Table.ParentRelations("FK__PRODUTOS__IVA__7814D14C")),TIPOS_IVARow)
            End Get
            Set
                Me.SetParentRow(value, Me.Table.ParentRelations("FK__PRODUTOS__IVA__7814D14C"))
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property FORNECEDORESRow() As FORNECEDORESRow
            Get
                Return CType(Me.GetParentRow(Me.Table.ParentRelations("FK__PRODUTOS__Fornec__7908F585")),FORNECEDORESRow)
            End Get
            Set
                Me.SetParentRow(value, Me.Table.ParentRelations("FK__PRODUTOS__Fornec__7908F585"))
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property CORESRow() As CORESRow
            Get
                Return CType(Me.GetParentRow(Me.Table.ParentRelations("FK__PRODUTOS__Cor__73501C2F")),CORESRow)
            End Get
            Set
                Me.SetParentRow(value, Me.Table.ParentRelations("FK__PRODUTOS__Cor__73501C2F"))
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property CAVALETESRow() As CAVALETESRow
            Get
                Return CType(Me.GetParentRow(Me.Table.ParentRelations("FK__PRODUTOS__Cavale__753864A1")),CAVALETESRow)
            End Get
            Set
                Me.SetParentRow(value, Me.Table.ParentRelations("FK__PRODUTOS__Cavale__753864A1"))
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property ARMAZENSRow() As ARMAZENSRow
            Get
                Return CType(Me.GetParentRow(Me.Table.ParentRelations("FK__PRODUTOS__Armaze__74444068")),ARMAZENSRow)
            End Get
            Set
                Me.SetParentRow(value, Me.Table.ParentRelations("FK__PRODUTOS__Armaze__74444068"))
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsDescricaoNull() As Boolean
            Return Me.IsNull(Me.tablePRODUTOS.DescricaoColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetDescricaoNull()
            Me(Me.tablePRODUTOS.DescricaoColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsCategoriaNull() As Boolean
            Return Me.IsNull(Me.tablePRODUTOS.CategoriaColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetCategoriaNull()
            Me(Me.tablePRODUTOS.CategoriaColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsTipo_Prod_1Null() As Boolean
            Return Me.IsNull(Me.tablePRODUTOS.Tipo_Prod_1Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetTipo_Prod_1Null()
            Me(Me.tablePRODUTOS.Tipo_Prod_1Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsTipo_Prod_2Null() As Boolean
            Return Me.IsNull(Me.tablePRODUTOS.Tipo_Prod_2Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetTipo_Prod_2Null()
            Me(Me.tablePRODUTOS.Tipo_Prod_2Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsTipo_Prod_3Null() As Boolean
            Return Me.IsNull(Me.tablePRODUTOS.Tipo_Prod_3Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetTipo_Prod_3Null()
            Me(Me.tablePRODUTOS.Tipo_Prod_3Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsTipo_Prod_4Null() As Boolean
            Return Me.IsNull(Me.tablePRODUTOS.Tipo_Prod_4Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetTipo_Prod_4Null()
            Me(Me.tablePRODUTOS.Tipo_Prod_4Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsTipo_Prod_5Null() As Boolean
            Return Me.IsNull(Me.tablePRODUTOS.Tipo_Prod_5Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetTipo_Prod_5Null()
            Me(Me.tablePRODUTOS.Tipo_Prod_5Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsTipo_Prod_6Null() As Boolean
            Return Me.IsNull(Me.tablePRODUTOS.Tipo_Prod_6Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetTipo_Prod_6Null()
            Me(Me.tablePRODUTOS.Tipo_Prod_6Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsPesoNull() As Boolean
            Return Me.IsNull(Me.tablePRODUTOS.PesoColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetPesoNull()
            Me(Me.tablePRODUTOS.PesoColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsCorNull() As Boolean
            Return Me.IsNull(Me.tablePRODUTOS.CorColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetCorNull()
            Me(Me.tablePRODUTOS.CorColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsEspessuraNull() As Boolean
            Return Me.IsNull(Me.tablePRODUTOS.EspessuraColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetEspessuraNull()
            Me(Me.tablePRODUTOS.EspessuraColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsRecorte_X1Null() As Boolean
            Return Me.IsNull(Me.tablePRODUTOS.Recorte_X1Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetRecorte_X1Null()
            Me(Me.tablePRODUTOS.Recorte_X1Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsRecorte_Y1Null() As Boolean
            Return Me.IsNull(Me.tablePRODUTOS.Recorte_Y1Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetRecorte_Y1Null()
            Me(Me.tablePRODUTOS.Recorte_Y1Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsRecorte_X2Null() As Boolean
            Return Me.IsNull(Me.tablePRODUTOS.Recorte_X2Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetRecorte_X2Null()
            Me(Me.tablePRODUTOS.Recorte_X2Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsRecorte_Y2Null() As Boolean
            Return Me.IsNull(Me.tablePRODUTOS.Recorte_Y2Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetRecorte_Y2Null()
            Me(Me.tablePRODUTOS.Recorte_Y2Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsDistancia_MinNull() As Boolean
            Return Me.IsNull(Me.tablePRODUTOS.Distancia_MinColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetDistancia_MinNull()
            Me(Me.tablePRODUTOS.Distancia_MinColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsMolaturaNull() As Boolean
            Return Me.IsNull(Me.tablePRODUTOS.MolaturaColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetMolaturaNull()
            Me(Me.tablePRODUTOS.MolaturaColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsTransv_XNull() As Boolean
            Return Me.IsNull(Me.tablePRODUTOS.Transv_XColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetTransv_XNull()
            Me(Me.tablePRODUTOS.Transv_XColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsTransv_YNull() As Boolean
            Return Me.IsNull(Me.tablePRODUTOS.Transv_YColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetTransv_YNull()
            Me(Me.tablePRODUTOS.Transv_YColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsDesperdicio_XNull() As Boolean
            Return Me.IsNull(Me.tablePRODUTOS.Desperdicio_XColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetDesperdicio_XNull()
            Me(Me.tablePRODUTOS.Desperdicio_XColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsDesperdicio_YNull() As Boolean
            Return Me.IsNull(Me.tablePRODUTOS.Desperdicio_YColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetDesperdicio_YNull()
            Me(Me.tablePRODUTOS.Desperdicio_YColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsRec_Aut_FormNull() As Boolean
            Return Me.IsNull(Me.tablePRODUTOS.Rec_Aut_FormColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetRec_Aut_FormNull()
            Me(Me.tablePRODUTOS.Rec_Aut_FormColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsAng_Rec_AutNull() As Boolean
            Return Me.IsNull(Me.tablePRODUTOS.Ang_Rec_AutColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetAng_Rec_AutNull()
            Me(Me.tablePRODUTOS.Ang_Rec_AutColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsExistenciasNull() As Boolean
            Return Me.IsNull(Me.tablePRODUTOS.ExistenciasColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetExistenciasNull()
            Me(Me.tablePRODUTOS.ExistenciasColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsArmazemNull() As Boolean
            Return Me.IsNull(Me.tablePRODUTOS.ArmazemColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetArmazemNull()
            Me(Me.tablePRODUTOS.ArmazemColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsCavaleteNull() As Boolean
            Return Me.IsNull(Me.tablePRODUTOS.CavaleteColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetCavaleteNull()
            Me(Me.tablePRODUTOS.CavaleteColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsMed_XNull() As Boolean
            Return Me.IsNull(Me.tablePRODUTOS.Med_XColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetMed_XNull()
            Me(Me.tablePRODUTOS.Med_XColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsMed_YNull() As Boolean
            Return Me.IsNull(Me.tablePRODUTOS.Med_YColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetMed_YNull()
            Me(Me.tablePRODUTOS.Med_YColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsTransv_XYNull() As Boolean
            Return Me.IsNull(Me.tablePRODUTOS.Transv_XYColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetTransv_XYNull()
            Me(Me.tablePRODUTOS.Transv_XYColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsDesperdicioNull() As Boolean
            Return Me.IsNull(Me.tablePRODUTOS.DesperdicioColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetDesperdicioNull()
            Me(Me.tablePRODUTOS.DesperdicioColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsNotasNull() As Boolean
            Return Me.IsNull(Me.tablePRODUTOS.NotasColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetNotasNull()
            Me(Me.tablePRODUTOS.NotasColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsUM_CompraNull() As Boolean
            Return Me.IsNull(Me.tablePRODUTOS.UM_CompraColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetUM_CompraNull()
            Me(Me.tablePRODUTOS.UM_CompraColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsUM_VendaNull() As Boolean
            Return Me.IsNull(Me.tablePRODUTOS.UM_VendaColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetUM_VendaNull()
            Me(Me.tablePRODUTOS.UM_VendaColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsIVANull() As Boolean
            Return Me.IsNull(Me.tablePRODUTOS.IVAColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetIVANull()
            Me(Me.tablePRODUTOS.IVAColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsFornecedorNull() As Boolean
            Return Me.IsNull(Me.tablePRODUTOS.FornecedorColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetFornecedorNull()
            Me(Me.tablePRODUTOS.FornecedorColumn) = Global.System.Convert.DBNull
        End Sub
        
    End Class
    
End Class
