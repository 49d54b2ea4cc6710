Option Strict Off
Option Explicit On

Partial Public Class BrirobexDataset
    Inherits Global.System.Data.DataSet
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Partial Public Class TIPO_MOEDARow
        Inherits Global.System.Data.DataRow
        
        Private tableTIPO_MOEDA As TIPO_MOEDADataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableTIPO_MOEDA = CType(Me.Table,TIPO_MOEDADataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Codigo() As String
            Get
                Return CType(Me(Me.tableTIPO_MOEDA.CodigoColumn),String)
            End Get
            Set
                Me(Me.tableTIPO_MOEDA.CodigoColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Descricao() As String
            Get
                Try 
                    Return CType(Me(Me.tableTIPO_MOEDA.DescricaoColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Descricao' in table 'TIPO_MOEDA' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTIPO_MOEDA.DescricaoColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Bandeira() As String
            Get
                Try 
                    Return CType(Me(Me.tableTIPO_MOEDA.BandeiraColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Bandeira' in table 'TIPO_MOEDA' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTIPO_MOEDA.BandeiraColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Pais() As String
            Get
                Try 
                    Return CType(Me(Me.tableTIPO_MOEDA.PaisColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Pais' in table 'TIPO_MOEDA' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTIPO_MOEDA.PaisColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Cambio() As Double
            Get
                Try 
                    Return CType(Me(Me.tableTIPO_MOEDA.CambioColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Cambio' in table 'TIPO_MOEDA' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTIPO_MOEDA.CambioColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property PAISESRow() As PAISESRow
            Get
                Return CType(Me.GetParentRow(Me.Table.ParentRelations("FK__TIPO_MOEDA__Pais__014935CB")),PAISESRow)
            End Get
            Set
                Me.SetParentRow(value, Me.Table.ParentRelations("FK__TIPO_MOEDA__Pais__014935CB"))
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsDescricaoNull() As Boolean
            Return Me.IsNull(Me.tableTIPO_MOEDA.DescricaoColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetDescricaoNull()
            Me(Me.tableTIPO_MOEDA.DescricaoColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsBandeiraNull() As Boolean
            Return Me.IsNull(Me.tableTIPO_MOEDA.BandeiraColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetBandeiraNull()
            Me(Me.tableTIPO_MOEDA.BandeiraColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsPaisNull() As Boolean
            Return Me.IsNull(Me.tableTIPO_MOEDA.PaisColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetPaisNull()
            Me(Me.tableTIPO_MOEDA.PaisColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsCambioNull() As Boolean
            Return Me.IsNull(Me.tableTIPO_MOEDA.CambioColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetCambioNull()
            Me(Me.tableTIPO_MOEDA.CambioColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function GetFORNECEDORESRows() As FORNECEDORESRow()
            If (Me.Table.ChildRelations("FK__FORNECEDO__Moeda__3E52440B") Is Nothing) Then
                Return New FORNECEDORESRow(-1) {}
            Else
                Return CType(MyBase.GetChildRows(Me.Table.ChildRelations("FK__FORNECEDO__Moeda__3E52440B")),FORNECEDORESRow())
            End If
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function GetCLIENTESRows() As CLIENTESRow()
            If (Me.Table.ChildRelations("FK__CLIENTES__Moeda__2F10007B") Is Nothing) Then
                Return New CLIENTESRow(-1) {}
            Else
                Return CType(MyBase.GetChildRows(Me.Table.ChildRelations("FK__CLIENTES__Moeda__2F10007B")),CLIENTESRow())
            End If
        End Function
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Partial Public Class TIPO_RAPPELRow
        Inherits Global.System.Data.DataRow
        
        Private tableTIPO_RAPPEL As TIPO_RAPPELDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableTIPO_RAPPEL = CType(Me.Table,TIPO_RAPPELDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Codigo() As String
            Get
                Return CType(Me(Me.tableTIPO_RAPPEL.CodigoColumn),String)
            End Get
            Set
                Me(Me.tableTIPO_RAPPEL.CodigoColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Limite_Inf() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableTIPO_RAPPEL.Limite_InfColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Limite_Inf' in table 'TIPO_RAPPEL' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTIPO_RAPPEL.Limite_InfColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Limite_Sup() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableTIPO_RAPPEL.Limite_SupColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Limite_Sup' in table 'TIPO_RAPPEL' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTIPO_RAPPEL.Limite_SupColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Desconto() As Double
            Get
                Try 
                    Return CType(Me(Me.tableTIPO_RAPPEL.DescontoColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Desconto' in table 'TIPO_RAPPEL' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTIPO_RAPPEL.DescontoColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsLimite_InfNull() As Boolean
            Return Me.IsNull(Me.tableTIPO_RAPPEL.Limite_InfColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetLimite_InfNull()
            Me(Me.tableTIPO_RAPPEL.Limite_InfColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsLimite_SupNull() As Boolean
            Return Me.IsNull(Me.tableTIPO_RAPPEL.Limite_SupColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetLimite_SupNull()
            Me(Me.tableTIPO_RAPPEL.Limite_SupColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsDescontoNull() As Boolean
            Return Me.IsNull(Me.tableTIPO_RAPPEL.DescontoColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetDescontoNull()
            Me(Me.tableTIPO_RAPPEL.DescontoColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function GetCLIENTESRows() As CLIENTESRow()
            If (Me.Table.ChildRelations("FK__CLIENTES__Tipo_R__33D4B598") Is Nothing) Then
                Return New CLIENTESRow(-1) {}
            Else
                Return CType(MyBase.GetChildRows(Me.Table.ChildRelations("FK__CLIENTES__Tipo_R__33D4B598")),CLIENTESRow())
            End If
        End Function
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Partial Public Class TIPOS_CLIENTERow
        Inherits Global.System.Data.DataRow
        
        Private tableTIPOS_CLIENTE As TIPOS_CLIENTEDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableTIPOS_CLIENTE = CType(Me.Table,TIPOS_CLIENTEDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Codigo() As Integer
            Get
                Return CType(Me(Me.tableTIPOS_CLIENTE.CodigoColumn),Integer)
            End Get
            Set
                Me(Me.tableTIPOS_CLIENTE.CodigoColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Descricao() As String
            Get
                Return CType(Me(Me.tableTIPOS_CLIENTE.DescricaoColumn),String)
            End Get
            Set
                Me(Me.tableTIPOS_CLIENTE.DescricaoColumn) = value
            End Set
        End Property
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Partial Public Class TIPOS_DESCONTOSRow
        Inherits Global.System.Data.DataRow
        
        Private tableTIPOS_DESCONTOS As TIPOS_DESCONTOSDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableTIPOS_DESCONTOS = CType(Me.Table,TIPOS_DESCONTOSDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Codigo() As String
            Get
                Return CType(Me(Me.tableTIPOS_DESCONTOS.CodigoColumn),String)
            End Get
            Set
                Me(Me.tableTIPOS_DESCONTOS.CodigoColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Descricao() As String
            Get
                Try 
                    Return CType(Me(Me.tableTIPOS_DESCONTOS.DescricaoColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Descricao' in table 'TIPOS_DESCONTOS' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTIPOS_DESCONTOS.DescricaoColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Percentagem() As Double
            Get
                Try 
                    Return CType(Me(Me.tableTIPOS_DESCONTOS.PercentagemColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Percentagem' in table 'TIPOS_DESCONTOS' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTIPOS_DESCONTOS.PercentagemColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsDescricaoNull() As Boolean
            Return Me.IsNull(Me.tableTIPOS_DESCONTOS.DescricaoColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetDescricaoNull()
            Me(Me.tableTIPOS_DESCONTOS.DescricaoColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsPercentagemNull() As Boolean
            Return Me.IsNull(Me.tableTIPOS_DESCONTOS.PercentagemColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetPercentagemNull()
            Me(Me.tableTIPOS_DESCONTOS.PercentagemColumn) = Global.System.Convert.DBNull
        End Sub
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Partial Public Class TIPOS_IVARow
        Inherits Global.System.Data.DataRow
        
        Private tableTIPOS_IVA As TIPOS_IVADataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableTIPOS_IVA = CType(Me.Table,TIPOS_IVADataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Codigo() As String
            Get
                Return CType(Me(Me.tableTIPOS_IVA.CodigoColumn),String)
            End Get
            Set
                Me(Me.tableTIPOS_IVA.CodigoColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Descricao() As String
            Get
                Return CType(Me(Me.tableTIPOS_IVA.DescricaoColumn),String)
            End Get
            Set
                Me(Me.tableTIPOS_IVA.DescricaoColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Taxa() As Decimal
            Get
                Return CType(Me(Me.tableTIPOS_IVA.TaxaColumn),Decimal)
            End Get
            Set
                Me(Me.tableTIPOS_IVA.TaxaColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function GetFORNECEDORESRows() As FORNECEDORESRow()
            If (Me.Table.ChildRelations("FK__FORNECEDO__Regim__403A8C7D") Is Nothing) Then
                Return New FORNECEDORESRow(-1) {}
            Else
                Return CType(MyBase.GetChildRows(Me.Table.ChildRelations("FK__FORNECEDO__Regim__403A8C7D")),FORNECEDORESRow())
            End If
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function GetCLIENTESRows() As CLIENTESRow()
            If (Me.Table.ChildRelations("FK__CLIENTES__Tipo_I__35BCFE0A") Is Nothing) Then
                Return New CLIENTESRow(-1) {}
            Else
                Return CType(MyBase.GetChildRows(Me.Table.ChildRelations("FK__CLIENTES__Tipo_I__35BCFE0A")),CLIENTESRow())
            End If
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function GetPRODUTOSRows() As PRODUTOSRow()
            If (Me.Table.ChildRelations("FK__PRODUTOS__IVA__7814D14C") Is Nothing) Then
                Return New PRODUTOSRow(-1) {}
            Else
                Return CType(MyBase.GetChildRows(Me.Table.ChildRelations("FK__PRODUTOS__IVA__7814D14C")),PRODUTOSRow())
            End If
        End Function
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Partial Public Class VIATURASRow
        Inherits Global.System.Data.DataRow
        
        Private tableVIATURAS As VIATURASDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableVIATURAS = CType(Me.Table,VIATURASDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Código() As Integer
            Get
                Return CType(Me(Me.tableVIATURAS.CódigoColumn),Integer)
            End Get
            Set
                Me(Me.tableVIATURAS.CódigoColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Descricao() As String
            Get
                Try 
                    Return CType(Me(Me.tableVIATURAS.DescricaoColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Descricao' in table 'VIATURAS' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableVIATURAS.DescricaoColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Matricula() As String
            Get
                Try 
                    Return CType(Me(Me.tableVIATURAS.MatriculaColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Matricula' in table 'VIATURAS' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableVIATURAS.MatriculaColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsDescricaoNull() As Boolean
            Return Me.IsNull(Me.tableVIATURAS.DescricaoColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetDescricaoNull()
            Me(Me.tableVIATURAS.DescricaoColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsMatriculaNull() As Boolean
            Return Me.IsNull(Me.tableVIATURAS.MatriculaColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetMatriculaNull()
            Me(Me.tableVIATURAS.MatriculaColumn) = Global.System.Convert.DBNull
        End Sub
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Partial Public Class ZONASRow
        Inherits Global.System.Data.DataRow
        
        Private tableZONAS As ZONASDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableZONAS = CType(Me.Table,ZONASDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Descricao() As String
            Get
                Try 
                    Return CType(Me(Me.tableZONAS.DescricaoColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Descricao' in table 'ZONAS' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableZONAS.DescricaoColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Codigo() As Integer
            Get
                Return CType(Me(Me.tableZONAS.CodigoColumn),Integer)
            End Get
            Set
                Me(Me.tableZONAS.CodigoColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsDescricaoNull() As Boolean
            Return Me.IsNull(Me.tableZONAS.DescricaoColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetDescricaoNull()
            Me(Me.tableZONAS.DescricaoColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function GetCLIENTESRows() As CLIENTESRow()
            If (Me.Table.ChildRelations("FK__CLIENTES__Zona_C__300424B4") Is Nothing) Then
                Return New CLIENTESRow(-1) {}
            Else
                Return CType(MyBase.GetChildRows(Me.Table.ChildRelations("FK__CLIENTES__Zona_C__300424B4")),CLIENTESRow())
            End If
        End Function
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Partial Public Class PAISESRow
        Inherits Global.System.Data.DataRow
        
        Private tablePAISES As PAISESDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tablePAISES = CType(Me.Table,PAISESDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Bandeira() As String
            Get
                Try 
                    Return CType(Me(Me.tablePAISES.BandeiraColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Bandeira' in table 'PAISES' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablePAISES.BandeiraColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Nome() As String
            Get
                Return CType(Me(Me.tablePAISES.NomeColumn),String)
            End Get
            Set
                Me(Me.tablePAISES.NomeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsBandeiraNull() As Boolean
            Return Me.IsNull(Me.tablePAISES.BandeiraColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetBandeiraNull()
            Me(Me.tablePAISES.BandeiraColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function GetTIPO_MOEDARows() As TIPO_MOEDARow()
            If (Me.Table.ChildRelations("FK__TIPO_MOEDA__Pais__014935CB") Is Nothing) Then
                Return New TIPO_MOEDARow(-1) {}
            Else
                Return CType(MyBase.GetChildRows(Me.Table.ChildRelations("FK__TIPO_MOEDA__Pais__014935CB")),TIPO_MOEDARow())
            End If
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function GetFORNECEDORESRows() As FORNECEDORESRow()
            If (Me.Table.ChildRelations("FK__FORNECEDOR__Pais__3D5E1FD2") Is Nothing) Then
                Return New FORNECEDORESRow(-1) {}
            Else
                Return CType(MyBase.GetChildRows(Me.Table.ChildRelations("FK__FORNECEDOR__Pais__3D5E1FD2")),FORNECEDORESRow())
            End If
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function GetCLIENTESRows() As CLIENTESRow()
            If (Me.Table.ChildRelations("FK__CLIENTES__Pais__2E1BDC42") Is Nothing) Then
                Return New CLIENTESRow(-1) {}
            Else
                Return CType(MyBase.GetChildRows(Me.Table.ChildRelations("FK__CLIENTES__Pais__2E1BDC42")),CLIENTESRow())
            End If
        End Function
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Partial Public Class DEPARTAMENTOSRow
        Inherits Global.System.Data.DataRow
        
        Private tableDEPARTAMENTOS As DEPARTAMENTOSDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableDEPARTAMENTOS = CType(Me.Table,DEPARTAMENTOSDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Codigo() As String
            Get
                Return CType(Me(Me.tableDEPARTAMENTOS.CodigoColumn),String)
            End Get
            Set
                Me(Me.tableDEPARTAMENTOS.CodigoColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Descricao() As String
            Get
                Return CType(Me(Me.tableDEPARTAMENTOS.DescricaoColumn),String)
            End Get
            Set
                Me(Me.tableDEPARTAMENTOS.DescricaoColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function GetFUNCIONARIOSRows() As FUNCIONARIOSRow()
            If (Me.Table.ChildRelations("FK__FUNCIONAR__Depar__38996AB5") Is Nothing) Then
                Return New FUNCIONARIOSRow(-1) {}
            Else
                Return CType(MyBase.GetChildRows(Me.Table.ChildRelations("FK__FUNCIONAR__Depar__38996AB5")),FUNCIONARIOSRow())
            End If
        End Function
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Partial Public Class FUNCIONARIOSRow
        Inherits Global.System.Data.DataRow
        
        Private tableFUNCIONARIOS As FUNCIONARIOSDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableFUNCIONARIOS = CType(Me.Table,FUNCIONARIOSDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Codigo() As Integer
            Get
                Return CType(Me(Me.tableFUNCIONARIOS.CodigoColumn),Integer)
            End Get
            Set
                Me(Me.tableFUNCIONARIOS.CodigoColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Departamento() As String
            Get
                Try 
                    Return CType(Me(Me.tableFUNCIONARIOS.DepartamentoColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Departamento' in table 'FUNCIONARIOS' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableFUNCIONARIOS.DepartamentoColumn) = value
            End Set
        End Property
        
    End Class
    
End Class
