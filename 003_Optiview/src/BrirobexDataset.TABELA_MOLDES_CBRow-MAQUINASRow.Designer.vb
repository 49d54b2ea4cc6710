Option Strict Off
Option Explicit On

Partial Public Class BrirobexDataset
    Inherits Global.System.Data.DataSet
    
    Partial Public Class TABELA_MOLDES_CBRow
        Inherits Global.System.Data.DataRow
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsMrgDirNull() As Boolean
            Return Me.IsNull(Me.tableTABELA_MOLDES_CB.MrgDirColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetMrgDirNull()
            Me(Me.tableTABELA_MOLDES_CB.MrgDirColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsDiametroNull() As Boolean
            Return Me.IsNull(Me.tableTABELA_MOLDES_CB.DiametroColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetDiametroNull()
            Me(Me.tableTABELA_MOLDES_CB.DiametroColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsRaioNull() As Boolean
            Return Me.IsNull(Me.tableTABELA_MOLDES_CB.RaioColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetRaioNull()
            Me(Me.tableTABELA_MOLDES_CB.RaioColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsAlturaNull() As Boolean
            Return Me.IsNull(Me.tableTABELA_MOLDES_CB.AlturaColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetAlturaNull()
            Me(Me.tableTABELA_MOLDES_CB.AlturaColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsAltEsqNull() As Boolean
            Return Me.IsNull(Me.tableTABELA_MOLDES_CB.AltEsqColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetAltEsqNull()
            Me(Me.tableTABELA_MOLDES_CB.AltEsqColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsAltDirNull() As Boolean
            Return Me.IsNull(Me.tableTABELA_MOLDES_CB.AltDirColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetAltDirNull()
            Me(Me.tableTABELA_MOLDES_CB.AltDirColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsBaseNull() As Boolean
            Return Me.IsNull(Me.tableTABELA_MOLDES_CB.BaseColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetBaseNull()
            Me(Me.tableTABELA_MOLDES_CB.BaseColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsAnguloEntNull() As Boolean
            Return Me.IsNull(Me.tableTABELA_MOLDES_CB.AnguloEntColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetAnguloEntNull()
            Me(Me.tableTABELA_MOLDES_CB.AnguloEntColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsAnguloSaiNull() As Boolean
            Return Me.IsNull(Me.tableTABELA_MOLDES_CB.AnguloSaiColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetAnguloSaiNull()
            Me(Me.tableTABELA_MOLDES_CB.AnguloSaiColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function GetTABELA_MOLDES_LNRows() As TABELA_MOLDES_LNRow()
            If (Me.Table.ChildRelations("FK__TABELA_MO__Codig__7BFB3C20") Is Nothing) Then
                Return New TABELA_MOLDES_LNRow(-1) {}
            Else
                Return CType(MyBase.GetChildRows(Me.Table.ChildRelations("FK__TABELA_MO__Codig__7BFB3C20")),TABELA_MOLDES_LNRow())
            End If
        End Function
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Public Class TABELA_MOLDES_LNRow
        Inherits Global.System.Data.DataRow
        
        Private tableTABELA_MOLDES_LN As TABELA_MOLDES_LNDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableTABELA_MOLDES_LN = CType(Me.Table,TABELA_MOLDES_LNDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Codigo_Auto() As Long
            Get
                Return CType(Me(Me.tableTABELA_MOLDES_LN.Codigo_AutoColumn),Long)
            End Get
            Set
                Me(Me.tableTABELA_MOLDES_LN.Codigo_AutoColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property N1() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableTABELA_MOLDES_LN.N1Column),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'N1' in table 'TABELA_MOLDES_LN' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTABELA_MOLDES_LN.N1Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property N2() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableTABELA_MOLDES_LN.N2Column),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'N2' in table 'TABELA_MOLDES_LN' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTABELA_MOLDES_LN.N2Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property N3() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableTABELA_MOLDES_LN.N3Column),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'N3' in table 'TABELA_MOLDES_LN' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTABELA_MOLDES_LN.N3Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property N4() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableTABELA_MOLDES_LN.N4Column),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'N4' in table 'TABELA_MOLDES_LN' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTABELA_MOLDES_LN.N4Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property N5() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableTABELA_MOLDES_LN.N5Column),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'N5' in table 'TABELA_MOLDES_LN' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTABELA_MOLDES_LN.N5Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Codigo() As Long
            Get
                Try 
                    Return CType(Me(Me.tableTABELA_MOLDES_LN.CodigoColumn),Long)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Codigo' in table 'TABELA_MOLDES_LN' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTABELA_MOLDES_LN.CodigoColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property TABELA_MOLDES_CBRow() As TABELA_MOLDES_CBRow
            Get
                Return CType(Me.GetParentRow(Me.Table.ParentRelations("FK__TABELA_MO__Codig__7BFB3C20")),TABELA_MOLDES_CBRow)
            End Get
            Set
                Me.SetParentRow(value, Me.Table.ParentRelations("FK__TABELA_MO__Codig__7BFB3C20"))
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsN1Null() As Boolean
            Return Me.IsNull(Me.tableTABELA_MOLDES_LN.N1Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetN1Null()
            Me(Me.tableTABELA_MOLDES_LN.N1Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsN2Null() As Boolean
            Return Me.IsNull(Me.tableTABELA_MOLDES_LN.N2Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetN2Null()
            Me(Me.tableTABELA_MOLDES_LN.N2Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsN3Null() As Boolean
            Return Me.IsNull(Me.tableTABELA_MOLDES_LN.N3Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetN3Null()
            Me(Me.tableTABELA_MOLDES_LN.N3Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsN4Null() As Boolean
            Return Me.IsNull(Me.tableTABELA_MOLDES_LN.N4Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetN4Null()
            Me(Me.tableTABELA_MOLDES_LN.N4Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsN5Null() As Boolean
            Return Me.IsNull(Me.tableTABELA_MOLDES_LN.N5Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetN5Null()
            Me(Me.tableTABELA_MOLDES_LN.N5Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsCodigoNull() As Boolean
            Return Me.IsNull(Me.tableTABELA_MOLDES_LN.CodigoColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetCodigoNull()
            Me(Me.tableTABELA_MOLDES_LN.CodigoColumn) = Global.System.Convert.DBNull
        End Sub
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Public Class SMSSRow
        Inherits Global.System.Data.DataRow
        
        Private tableSMSS As SMSSDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableSMSS = CType(Me.Table,SMSSDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Codigo_Auto() As Long
            Get
                Return CType(Me(Me.tableSMSS.Codigo_AutoColumn),Long)
            End Get
            Set
                Me(Me.tableSMSS.Codigo_AutoColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property SmsFrom() As String
            Get
                Try 
                    Return CType(Me(Me.tableSMSS.SmsFromColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'SmsFrom' in table 'SMSS' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableSMSS.SmsFromColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property SmsTo() As String
            Get
                Try 
                    Return CType(Me(Me.tableSMSS.SmsToColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'SmsTo' in table 'SMSS' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableSMSS.SmsToColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Data() As Date
            Get
                Try 
                    Return CType(Me(Me.tableSMSS.DataColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Data' in table 'SMSS' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableSMSS.DataColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Data_Mostra() As Date
            Get
                Try 
                    Return CType(Me(Me.tableSMSS.Data_MostraColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Data_Mostra' in table 'SMSS' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableSMSS.Data_MostraColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Assunto() As String
            Get
                Try 
                    Return CType(Me(Me.tableSMSS.AssuntoColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Assunto' in table 'SMSS' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableSMSS.AssuntoColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property SmsMgs() As String
            Get
                Try 
                    Return CType(Me(Me.tableSMSS.SmsMgsColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'SmsMgs' in table 'SMSS' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableSMSS.SmsMgsColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Visto() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableSMSS.VistoColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Visto' in table 'SMSS' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableSMSS.VistoColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsSmsFromNull() As Boolean
            Return Me.IsNull(Me.tableSMSS.SmsFromColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetSmsFromNull()
            Me(Me.tableSMSS.SmsFromColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsSmsToNull() As Boolean
            Return Me.IsNull(Me.tableSMSS.SmsToColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetSmsToNull()
            Me(Me.tableSMSS.SmsToColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsDataNull() As Boolean
            Return Me.IsNull(Me.tableSMSS.DataColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetDataNull()
            Me(Me.tableSMSS.DataColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsData_MostraNull() As Boolean
            Return Me.IsNull(Me.tableSMSS.Data_MostraColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetData_MostraNull()
            Me(Me.tableSMSS.Data_MostraColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsAssuntoNull() As Boolean
            Return Me.IsNull(Me.tableSMSS.AssuntoColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetAssuntoNull()
            Me(Me.tableSMSS.AssuntoColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsSmsMgsNull() As Boolean
            Return Me.IsNull(Me.tableSMSS.SmsMgsColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetSmsMgsNull()
            Me(Me.tableSMSS.SmsMgsColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsVistoNull() As Boolean
            Return Me.IsNull(Me.tableSMSS.VistoColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetVistoNull()
            Me(Me.tableSMSS.VistoColumn) = Global.System.Convert.DBNull
        End Sub
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Public Class FABRICANTES_MAQUINASRow
        Inherits Global.System.Data.DataRow
        
        Private tableFABRICANTES_MAQUINAS As FABRICANTES_MAQUINASDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableFABRICANTES_MAQUINAS = CType(Me.Table,FABRICANTES_MAQUINASDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Codigo_Auto() As Long
            Get
                Return CType(Me(Me.tableFABRICANTES_MAQUINAS.Codigo_AutoColumn),Long)
            End Get
            Set
                Me(Me.tableFABRICANTES_MAQUINAS.Codigo_AutoColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Descricao() As String
            Get
                Try 
                    Return CType(Me(Me.tableFABRICANTES_MAQUINAS.DescricaoColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Descricao' in table 'FABRICANTES_MAQUINAS' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableFABRICANTES_MAQUINAS.DescricaoColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsDescricaoNull() As Boolean
            Return Me.IsNull(Me.tableFABRICANTES_MAQUINAS.DescricaoColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetDescricaoNull()
            Me(Me.tableFABRICANTES_MAQUINAS.DescricaoColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function GetMAQUINASRows() As MAQUINASRow()
            If (Me.Table.ChildRelations("FK__MAQUINAS__Codigo__2D487EF1") Is Nothing) Then
                Return New MAQUINASRow(-1) {}
            Else
                Return CType(MyBase.GetChildRows(Me.Table.ChildRelations("FK__MAQUINAS__Codigo__2D487EF1")),MAQUINASRow())
            End If
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function GetLINHA_MAQUINASRows() As LINHA_MAQUINASRow()
            If (Me.Table.ChildRelations("FK__LINHA_MAQ__Fabri__3024EB9C") Is Nothing) Then
                Return New LINHA_MAQUINASRow(-1) {}
            Else
                Return CType(MyBase.GetChildRows(Me.Table.ChildRelations("FK__LINHA_MAQ__Fabri__3024EB9C")),LINHA_MAQUINASRow())
            End If
        End Function
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Partial Public Class MAQUINASRow
        Inherits Global.System.Data.DataRow
        
        Private tableMAQUINAS As MAQUINASDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableMAQUINAS = CType(Me.Table,MAQUINASDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Codigo_Auto() As Long
            Get
                Return CType(Me(Me.tableMAQUINAS.Codigo_AutoColumn),Long)
            End Get
            Set
                Me(Me.tableMAQUINAS.Codigo_AutoColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Codigo_Fabricante() As Long
            Get
                Try 
                    Return CType(Me(Me.tableMAQUINAS.Codigo_FabricanteColumn),Long)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Codigo_Fabricante' in table 'MAQUINAS' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableMAQUINAS.Codigo_FabricanteColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Modelo() As String
            Get
                Try 
                    Return CType(Me(Me.tableMAQUINAS.ModeloColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Modelo' in table 'MAQUINAS' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableMAQUINAS.ModeloColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Comunicacao() As String
            Get
                Try 
                    Return CType(Me(Me.tableMAQUINAS.ComunicacaoColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Comunicacao' in table 'MAQUINAS' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableMAQUINAS.ComunicacaoColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Max_Chapa_X() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableMAQUINAS.Max_Chapa_XColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Max_Chapa_X' in table 'MAQUINAS' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableMAQUINAS.Max_Chapa_XColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Max_Chapa_Y() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableMAQUINAS.Max_Chapa_YColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Max_Chapa_Y' in table 'MAQUINAS' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableMAQUINAS.Max_Chapa_YColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property N_Niveis() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableMAQUINAS.N_NiveisColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'N_Niveis' in table 'MAQUINAS' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableMAQUINAS.N_NiveisColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Posicao_Chapa() As String
            Get
                Try 
                    Return CType(Me(Me.tableMAQUINAS.Posicao_ChapaColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Posicao_Chapa' in table 'MAQUINAS' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableMAQUINAS.Posicao_ChapaColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property FABRICANTES_MAQUINASRow() As FABRICANTES_MAQUINASRow
            Get
                Return CType(Me.GetParentRow(Me.Table.ParentRelations("FK__MAQUINAS__Codigo__2D487EF1")),FABRICANTES_MAQUINASRow)
            End Get
            Set
                Me.SetParentRow(value, Me.Table.ParentRelations("FK__MAQUINAS__Codigo__2D487EF1"))
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsCodigo_FabricanteNull() As Boolean
            Return Me.IsNull(Me.tableMAQUINAS.Codigo_FabricanteColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetCodigo_FabricanteNull()
            Me(Me.tableMAQUINAS.Codigo_FabricanteColumn) = Global.System.Convert.DBNull
        End Sub
    End Class
    
End Class
