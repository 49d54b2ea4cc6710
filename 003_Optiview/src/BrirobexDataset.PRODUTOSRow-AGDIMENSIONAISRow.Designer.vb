Partial Public Class BrirobexDataset
    Inherits Global.System.Data.DataSet
    
    Partial Public Class PRODUTOSRow
        Inherits Global.System.Data.DataRow
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsRef_FornNull() As Boolean
            Return Me.IsNull(Me.tablePRODUTOS.Ref_FornColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetRef_FornNull()
            Me(Me.tablePRODUTOS.Ref_FornColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsPeliculaNull() As Boolean
            Return Me.IsNull(Me.tablePRODUTOS.PeliculaColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetPeliculaNull()
            Me(Me.tablePRODUTOS.PeliculaColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsEspessura2Null() As Boolean
            Return Me.IsNull(Me.tablePRODUTOS.Espessura2Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetEspessura2Null()
            Me(Me.tablePRODUTOS.Espessura2Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsCamaraNull() As Boolean
            Return Me.IsNull(Me.tablePRODUTOS.CamaraColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetCamaraNull()
            Me(Me.tablePRODUTOS.CamaraColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsPelicula2Null() As Boolean
            Return Me.IsNull(Me.tablePRODUTOS.Pelicula2Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetPelicula2Null()
            Me(Me.tablePRODUTOS.Pelicula2Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsEspessura3Null() As Boolean
            Return Me.IsNull(Me.tablePRODUTOS.Espessura3Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetEspessura3Null()
            Me(Me.tablePRODUTOS.Espessura3Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsMdCalculoNull() As Boolean
            Return Me.IsNull(Me.tablePRODUTOS.MdCalculoColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetMdCalculoNull()
            Me(Me.tablePRODUTOS.MdCalculoColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsModificadoNull() As Boolean
            Return Me.IsNull(Me.tablePRODUTOS.ModificadoColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetModificadoNull()
            Me(Me.tablePRODUTOS.ModificadoColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsCBarrasNull() As Boolean
            Return Me.IsNull(Me.tablePRODUTOS.CBarrasColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetCBarrasNull()
            Me(Me.tablePRODUTOS.CBarrasColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsExisten_DisponNull() As Boolean
            Return Me.IsNull(Me.tablePRODUTOS.Existen_DisponColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetExisten_DisponNull()
            Me(Me.tablePRODUTOS.Existen_DisponColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsCodigoNull() As Boolean
            Return Me.IsNull(Me.tablePRODUTOS.CodigoColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetCodigoNull()
            Me(Me.tablePRODUTOS.CodigoColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsValorNull() As Boolean
            Return Me.IsNull(Me.tablePRODUTOS.ValorColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetValorNull()
            Me(Me.tablePRODUTOS.ValorColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsValor_VDuploNull() As Boolean
            Return Me.IsNull(Me.tablePRODUTOS.Valor_VDuploColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetValor_VDuploNull()
            Me(Me.tablePRODUTOS.Valor_VDuploColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsExisten_EncomNull() As Boolean
            Return Me.IsNull(Me.tablePRODUTOS.Existen_EncomColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetExisten_EncomNull()
            Me(Me.tablePRODUTOS.Existen_EncomColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsExisten_MinNull() As Boolean
            Return Me.IsNull(Me.tablePRODUTOS.Existen_MinColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetExisten_MinNull()
            Me(Me.tablePRODUTOS.Existen_MinColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsTpPecaNull() As Boolean
            Return Me.IsNull(Me.tablePRODUTOS.TpPecaColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetTpPecaNull()
            Me(Me.tablePRODUTOS.TpPecaColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsValor_VTriploNull() As Boolean
            Return Me.IsNull(Me.tablePRODUTOS.Valor_VTriploColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetValor_VTriploNull()
            Me(Me.tablePRODUTOS.Valor_VTriploColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function GetPRODUTOS_FORNECEDORESRows() As PRODUTOS_FORNECEDORESRow()
            If (Me.Table.ChildRelations("FK__PRODUTOS___CodPr__190BB0C3") Is Nothing) Then
                Return New PRODUTOS_FORNECEDORESRow(-1) {}
            Else
                Return CType(MyBase.GetChildRows(Me.Table.ChildRelations("FK__PRODUTOS___CodPr__190BB0C3")),PRODUTOS_FORNECEDORESRow())
            End If
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function GetPRODUTOS_CLIENTESRows() As PRODUTOS_CLIENTESRow()
            If (Me.Table.ChildRelations("PRODUTOS_CLIENTES_PRODUTOS") Is Nothing) Then
                Return New PRODUTOS_CLIENTESRow(-1) {}
            Else
                Return CType(MyBase.GetChildRows(Me.Table.ChildRelations("PRODUTOS_CLIENTES_PRODUTOS")),PRODUTOS_CLIENTESRow())
            End If
        End Function
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Public Class MODO_CALCULORow
        Inherits Global.System.Data.DataRow
        
        Private tableMODO_CALCULO As MODO_CALCULODataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableMODO_CALCULO = CType(Me.Table,MODO_CALCULODataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Cod_Modo() As Integer
            Get
                Return CType(Me(Me.tableMODO_CALCULO.Cod_ModoColumn),Integer)
            End Get
            Set
                Me(Me.tableMODO_CALCULO.Cod_ModoColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Descricao() As String
            Get
                Try 
                    Return CType(Me(Me.tableMODO_CALCULO.DescricaoColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Descricao' in table 'MODO_CALCULO' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableMODO_CALCULO.DescricaoColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsDescricaoNull() As Boolean
            Return Me.IsNull(Me.tableMODO_CALCULO.DescricaoColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetDescricaoNull()
            Me(Me.tableMODO_CALCULO.DescricaoColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function GetTRANSFORM_CBRows() As TRANSFORM_CBRow()
            If (Me.Table.ChildRelations("FK__TRANSFORM__MdCal__5EDF0F2E") Is Nothing) Then
                Return New TRANSFORM_CBRow(-1) {}
            Else
                Return CType(MyBase.GetChildRows(Me.Table.ChildRelations("FK__TRANSFORM__MdCal__5EDF0F2E")),TRANSFORM_CBRow())
            End If
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function GetPRODUTOSRows() As PRODUTOSRow()
            If (Me.Table.ChildRelations("FK_PRODUTOS_MODO_CALCULO") Is Nothing) Then
                Return New PRODUTOSRow(-1) {}
            Else
                Return CType(MyBase.GetChildRows(Me.Table.ChildRelations("FK_PRODUTOS_MODO_CALCULO")),PRODUTOSRow())
            End If
        End Function
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Partial Public Class AGDIMENSIONAISRow
        Inherits Global.System.Data.DataRow
        
        Private tableAGDIMENSIONAIS As AGDIMENSIONAISDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableAGDIMENSIONAIS = CType(Me.Table,AGDIMENSIONAISDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Codigo() As Integer
            Get
                Return CType(Me(Me.tableAGDIMENSIONAIS.CodigoColumn),Integer)
            End Get
            Set
                Me(Me.tableAGDIMENSIONAIS.CodigoColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Descricao() As String
            Get
                Try 
                    Return CType(Me(Me.tableAGDIMENSIONAIS.DescricaoColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Descricao' in table 'AGDIMENSIONAIS' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAGDIMENSIONAIS.DescricaoColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Categ_Prod() As String
            Get
                Try 
                    Return CType(Me(Me.tableAGDIMENSIONAIS.Categ_ProdColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Categ_Prod' in table 'AGDIMENSIONAIS' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAGDIMENSIONAIS.Categ_ProdColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Area() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableAGDIMENSIONAIS.AreaColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Area' in table 'AGDIMENSIONAIS' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAGDIMENSIONAIS.AreaColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property VImport() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableAGDIMENSIONAIS.VImportColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'VImport' in table 'AGDIMENSIONAIS' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAGDIMENSIONAIS.VImportColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property VMin() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableAGDIMENSIONAIS.VMinColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'VMin' in table 'AGDIMENSIONAIS' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAGDIMENSIONAIS.VMinColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property TpArea() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableAGDIMENSIONAIS.TpAreaColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'TpArea' in table 'AGDIMENSIONAIS' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAGDIMENSIONAIS.TpAreaColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property TpMtLnr() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableAGDIMENSIONAIS.TpMtLnrColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'TpMtLnr' in table 'AGDIMENSIONAIS' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAGDIMENSIONAIS.TpMtLnrColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property AgPercent() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableAGDIMENSIONAIS.AgPercentColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'AgPercent' in table 'AGDIMENSIONAIS' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAGDIMENSIONAIS.AgPercentColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property AgValor() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableAGDIMENSIONAIS.AgValorColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'AgValor' in table 'AGDIMENSIONAIS' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAGDIMENSIONAIS.AgValorColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property AgMin() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableAGDIMENSIONAIS.AgMinColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'AgMin' in table 'AGDIMENSIONAIS' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAGDIMENSIONAIS.AgMinColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Metros() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableAGDIMENSIONAIS.MetrosColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Metros' in table 'AGDIMENSIONAIS' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAGDIMENSIONAIS.MetrosColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property TpCaixaAr() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableAGDIMENSIONAIS.TpCaixaArColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'TpCaixaAr' in table 'AGDIMENSIONAIS' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAGDIMENSIONAIS.TpCaixaArColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property TpEspessuraSup() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableAGDIMENSIONAIS.TpEspessuraSupColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'TpEspessuraSup' in table 'AGDIMENSIONAIS' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAGDIMENSIONAIS.TpEspessuraSupColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property TpLadoSup() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableAGDIMENSIONAIS.TpLadoSupColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'TpLadoSup' in table 'AGDIMENSIONAIS' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAGDIMENSIONAIS.TpLadoSupColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property VCaixa() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableAGDIMENSIONAIS.VCaixaColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'VCaixa' in table 'AGDIMENSIONAIS' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAGDIMENSIONAIS.VCaixaColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property VEspessura() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableAGDIMENSIONAIS.VEspessuraColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'VEspessura' in table 'AGDIMENSIONAIS' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAGDIMENSIONAIS.VEspessuraColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property VLadoSup() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableAGDIMENSIONAIS.VLadoSupColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'VLadoSup' in table 'AGDIMENSIONAIS' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAGDIMENSIONAIS.VLadoSupColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Valor_AG() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableAGDIMENSIONAIS.Valor_AGColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Valor_AG' in table 'AGDIMENSIONAIS' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAGDIMENSIONAIS.Valor_AGColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property CATEGORIASRow() As CATEGORIASRow
            Get
                Return CType(Me.GetParentRow(Me.Table.ParentRelations("FK__AGDIMENSI__Categ__21D600EE")),CATEGORIASRow)
            End Get
            Set
                Me.SetParentRow(value, Me.Table.ParentRelations("FK__AGDIMENSI__Categ__21D600EE"))
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsDescricaoNull() As Boolean
            Return Me.IsNull(Me.tableAGDIMENSIONAIS.DescricaoColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetDescricaoNull()
            Me(Me.tableAGDIMENSIONAIS.DescricaoColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsCateg_ProdNull() As Boolean
            Return Me.IsNull(Me.tableAGDIMENSIONAIS.Categ_ProdColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetCateg_ProdNull()
            Me(Me.tableAGDIMENSIONAIS.Categ_ProdColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsAreaNull() As Boolean
            Return Me.IsNull(Me.tableAGDIMENSIONAIS.AreaColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetAreaNull()
            Me(Me.tableAGDIMENSIONAIS.AreaColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsVImportNull() As Boolean
            Return Me.IsNull(Me.tableAGDIMENSIONAIS.VImportColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetVImportNull()
            Me(Me.tableAGDIMENSIONAIS.VImportColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsVMinNull() As Boolean
            Return Me.IsNull(Me.tableAGDIMENSIONAIS.VMinColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetVMinNull()
            Me(Me.tableAGDIMENSIONAIS.VMinColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsTpAreaNull() As Boolean
            Return Me.IsNull(Me.tableAGDIMENSIONAIS.TpAreaColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetTpAreaNull()
            Me(Me.tableAGDIMENSIONAIS.TpAreaColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsTpMtLnrNull() As Boolean
            Return Me.IsNull(Me.tableAGDIMENSIONAIS.TpMtLnrColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetTpMtLnrNull()
            Me(Me.tableAGDIMENSIONAIS.TpMtLnrColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsAgPercentNull() As Boolean
            Return Me.IsNull(Me.tableAGDIMENSIONAIS.AgPercentColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetAgPercentNull()
            Me(Me.tableAGDIMENSIONAIS.AgPercentColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsAgValorNull() As Boolean
            Return Me.IsNull(Me.tableAGDIMENSIONAIS.AgValorColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetAgValorNull()
            Me(Me.tableAGDIMENSIONAIS.AgValorColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsAgMinNull() As Boolean
            Return Me.IsNull(Me.tableAGDIMENSIONAIS.AgMinColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetAgMinNull()
            Me(Me.tableAGDIMENSIONAIS.AgMinColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsMetrosNull() As Boolean
            Return Me.IsNull(Me.tableAGDIMENSIONAIS.MetrosColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetMetrosNull()
            Me(Me.tableAGDIMENSIONAIS.MetrosColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsTpCaixaArNull() As Boolean
            Return Me.IsNull(Me.tableAGDIMENSIONAIS.TpCaixaArColumn)
        End Function
        
    End Class
    
End Class
