Partial Public Class BrirobexDataset
    Inherits Global.System.Data.DataSet
    
    Partial Public Class COND_PAGAMENTORow
        Inherits Global.System.Data.DataRow
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Prazo6() As Short
            Get
                Try 
                    Return CType(Me(Me.tableCOND_PAGAMENTO.Prazo6Column),Short)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Prazo6' in table 'COND_PAGAMENTO' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableCOND_PAGAMENTO.Prazo6Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Prazo7() As Short
            Get
                Try 
                    Return CType(Me(Me.tableCOND_PAGAMENTO.Prazo7Column),Short)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Prazo7' in table 'COND_PAGAMENTO' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableCOND_PAGAMENTO.Prazo7Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Prazo8() As Short
            Get
                Try 
                    Return CType(Me(Me.tableCOND_PAGAMENTO.Prazo8Column),Short)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Prazo8' in table 'COND_PAGAMENTO' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableCOND_PAGAMENTO.Prazo8Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Prazo9() As Short
            Get
                Try 
                    Return CType(Me(Me.tableCOND_PAGAMENTO.Prazo9Column),Short)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Prazo9' in table 'COND_PAGAMENTO' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableCOND_PAGAMENTO.Prazo9Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Prazo10() As Short
            Get
                Try 
                    Return CType(Me(Me.tableCOND_PAGAMENTO.Prazo10Column),Short)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Prazo10' in table 'COND_PAGAMENTO' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableCOND_PAGAMENTO.Prazo10Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Prazo11() As Short
            Get
                Try 
                    Return CType(Me(Me.tableCOND_PAGAMENTO.Prazo11Column),Short)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Prazo11' in table 'COND_PAGAMENTO' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableCOND_PAGAMENTO.Prazo11Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Prazo12() As Short
            Get
                Try 
                    Return CType(Me(Me.tableCOND_PAGAMENTO.Prazo12Column),Short)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Prazo12' in table 'COND_PAGAMENTO' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableCOND_PAGAMENTO.Prazo12Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Importancia() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableCOND_PAGAMENTO.ImportanciaColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Importancia' in table 'COND_PAGAMENTO' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableCOND_PAGAMENTO.ImportanciaColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Prazo() As Short
            Get
                Try 
                    Return CType(Me(Me.tableCOND_PAGAMENTO.PrazoColumn),Short)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Prazo' in table 'COND_PAGAMENTO' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableCOND_PAGAMENTO.PrazoColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsReciboNull() As Boolean
            Return Me.IsNull(Me.tableCOND_PAGAMENTO.ReciboColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetReciboNull()
            Me(Me.tableCOND_PAGAMENTO.ReciboColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsPagoNull() As Boolean
            Return Me.IsNull(Me.tableCOND_PAGAMENTO.PagoColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetPagoNull()
            Me(Me.tableCOND_PAGAMENTO.PagoColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsPPercentNull() As Boolean
            Return Me.IsNull(Me.tableCOND_PAGAMENTO.PPercentColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetPPercentNull()
            Me(Me.tableCOND_PAGAMENTO.PPercentColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsPFixoNull() As Boolean
            Return Me.IsNull(Me.tableCOND_PAGAMENTO.PFixoColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetPFixoNull()
            Me(Me.tableCOND_PAGAMENTO.PFixoColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsPercent1Null() As Boolean
            Return Me.IsNull(Me.tableCOND_PAGAMENTO.Percent1Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetPercent1Null()
            Me(Me.tableCOND_PAGAMENTO.Percent1Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsPercent2Null() As Boolean
            Return Me.IsNull(Me.tableCOND_PAGAMENTO.Percent2Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetPercent2Null()
            Me(Me.tableCOND_PAGAMENTO.Percent2Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsPercent3Null() As Boolean
            Return Me.IsNull(Me.tableCOND_PAGAMENTO.Percent3Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetPercent3Null()
            Me(Me.tableCOND_PAGAMENTO.Percent3Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsPercent4Null() As Boolean
            Return Me.IsNull(Me.tableCOND_PAGAMENTO.Percent4Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetPercent4Null()
            Me(Me.tableCOND_PAGAMENTO.Percent4Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsPercent5Null() As Boolean
            Return Me.IsNull(Me.tableCOND_PAGAMENTO.Percent5Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetPercent5Null()
            Me(Me.tableCOND_PAGAMENTO.Percent5Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsPercent6Null() As Boolean
            Return Me.IsNull(Me.tableCOND_PAGAMENTO.Percent6Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetPercent6Null()
            Me(Me.tableCOND_PAGAMENTO.Percent6Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsPercent7Null() As Boolean
            Return Me.IsNull(Me.tableCOND_PAGAMENTO.Percent7Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetPercent7Null()
            Me(Me.tableCOND_PAGAMENTO.Percent7Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsPercent8Null() As Boolean
            Return Me.IsNull(Me.tableCOND_PAGAMENTO.Percent8Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetPercent8Null()
            Me(Me.tableCOND_PAGAMENTO.Percent8Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsPercent9Null() As Boolean
            Return Me.IsNull(Me.tableCOND_PAGAMENTO.Percent9Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetPercent9Null()
            Me(Me.tableCOND_PAGAMENTO.Percent9Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsPercent10Null() As Boolean
            Return Me.IsNull(Me.tableCOND_PAGAMENTO.Percent10Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetPercent10Null()
            Me(Me.tableCOND_PAGAMENTO.Percent10Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsPercent11Null() As Boolean
            Return Me.IsNull(Me.tableCOND_PAGAMENTO.Percent11Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetPercent11Null()
            Me(Me.tableCOND_PAGAMENTO.Percent11Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsPercent12Null() As Boolean
            Return Me.IsNull(Me.tableCOND_PAGAMENTO.Percent12Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetPercent12Null()
            Me(Me.tableCOND_PAGAMENTO.Percent12Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsPrazo1Null() As Boolean
            Return Me.IsNull(Me.tableCOND_PAGAMENTO.Prazo1Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetPrazo1Null()
            Me(Me.tableCOND_PAGAMENTO.Prazo1Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsPrazo2Null() As Boolean
            Return Me.IsNull(Me.tableCOND_PAGAMENTO.Prazo2Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetPrazo2Null()
            Me(Me.tableCOND_PAGAMENTO.Prazo2Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsPrazo3Null() As Boolean
            Return Me.IsNull(Me.tableCOND_PAGAMENTO.Prazo3Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetPrazo3Null()
            Me(Me.tableCOND_PAGAMENTO.Prazo3Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsPrazo4Null() As Boolean
            Return Me.IsNull(Me.tableCOND_PAGAMENTO.Prazo4Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetPrazo4Null()
            Me(Me.tableCOND_PAGAMENTO.Prazo4Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsPrazo5Null() As Boolean
            Return Me.IsNull(Me.tableCOND_PAGAMENTO.Prazo5Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetPrazo5Null()
            Me(Me.tableCOND_PAGAMENTO.Prazo5Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsPrazo6Null() As Boolean
            Return Me.IsNull(Me.tableCOND_PAGAMENTO.Prazo6Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetPrazo6Null()
            Me(Me.tableCOND_PAGAMENTO.Prazo6Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsPrazo7Null() As Boolean
            Return Me.IsNull(Me.tableCOND_PAGAMENTO.Prazo7Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetPrazo7Null()
            Me(Me.tableCOND_PAGAMENTO.Prazo7Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsPrazo8Null() As Boolean
            Return Me.IsNull(Me.tableCOND_PAGAMENTO.Prazo8Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetPrazo8Null()
            Me(Me.tableCOND_PAGAMENTO.Prazo8Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsPrazo9Null() As Boolean
            Return Me.IsNull(Me.tableCOND_PAGAMENTO.Prazo9Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetPrazo9Null()
            Me(Me.tableCOND_PAGAMENTO.Prazo9Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsPrazo10Null() As Boolean
            Return Me.IsNull(Me.tableCOND_PAGAMENTO.Prazo10Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetPrazo10Null()
            Me(Me.tableCOND_PAGAMENTO.Prazo10Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsPrazo11Null() As Boolean
            Return Me.IsNull(Me.tableCOND_PAGAMENTO.Prazo11Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetPrazo11Null()
            Me(Me.tableCOND_PAGAMENTO.Prazo11Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsPrazo12Null() As Boolean
            Return Me.IsNull(Me.tableCOND_PAGAMENTO.Prazo12Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetPrazo12Null()
            Me(Me.tableCOND_PAGAMENTO.Prazo12Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsImportanciaNull() As Boolean
            Return Me.IsNull(Me.tableCOND_PAGAMENTO.ImportanciaColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetImportanciaNull()
            Me(Me.tableCOND_PAGAMENTO.ImportanciaColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsPrazoNull() As Boolean
            Return Me.IsNull(Me.tableCOND_PAGAMENTO.PrazoColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetPrazoNull()
            Me(Me.tableCOND_PAGAMENTO.PrazoColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function GetFORNECEDORESRows() As FORNECEDORESRow()
            If (Me.Table.ChildRelations("FK__FORNECEDO__Pagam__3F466844") Is Nothing) Then
                Return New FORNECEDORESRow(-1) {}
            Else
                Return CType(MyBase.GetChildRows(Me.Table.ChildRelations("FK__FORNECEDO__Pagam__3F466844")),FORNECEDORESRow())
            End If
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function GetCLIENTESRows() As CLIENTESRow()
            If (Me.Table.ChildRelations("FK__CLIENTES__Pagame__31EC6D26") Is Nothing) Then
                Return New CLIENTESRow(-1) {}
            Else
                Return CType(MyBase.GetChildRows(Me.Table.ChildRelations("FK__CLIENTES__Pagame__31EC6D26")),CLIENTESRow())
            End If
        End Function
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Public Class ON_USERSRow
        Inherits Global.System.Data.DataRow
        
        Private tableON_USERS As ON_USERSDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableON_USERS = CType(Me.Table,ON_USERSDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Utilizador() As String
            Get
                Try 
                    Return CType(Me(Me.tableON_USERS.UtilizadorColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Utilizador' in table 'ON_USERS' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableON_USERS.UtilizadorColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsUtilizadorNull() As Boolean
            Return Me.IsNull(Me.tableON_USERS.UtilizadorColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetUtilizadorNull()
            Me(Me.tableON_USERS.UtilizadorColumn) = Global.System.Convert.DBNull
        End Sub
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Public Class ARMAZENSRow
        Inherits Global.System.Data.DataRow
        
        Private tableARMAZENS As ARMAZENSDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableARMAZENS = CType(Me.Table,ARMAZENSDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Cod_Armazem() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableARMAZENS.Cod_ArmazemColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Cod_Armazem' in table 'ARMAZENS' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableARMAZENS.Cod_ArmazemColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Descricao() As String
            Get
                Return CType(Me(Me.tableARMAZENS.DescricaoColumn),String)
            End Get
            Set
                Me(Me.tableARMAZENS.DescricaoColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsCod_ArmazemNull() As Boolean
            Return Me.IsNull(Me.tableARMAZENS.Cod_ArmazemColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetCod_ArmazemNull()
            Me(Me.tableARMAZENS.Cod_ArmazemColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function GetCAVALETESRows() As CAVALETESRow()
            If (Me.Table.ChildRelations("FK__CAVALETES__Armaz__6E8B6712") Is Nothing) Then
                Return New CAVALETESRow(-1) {}
            Else
                Return CType(MyBase.GetChildRows(Me.Table.ChildRelations("FK__CAVALETES__Armaz__6E8B6712")),CAVALETESRow())
            End If
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function GetPRODUTOSRows() As PRODUTOSRow()
            If (Me.Table.ChildRelations("FK__PRODUTOS__Armaze__74444068") Is Nothing) Then
                Return New PRODUTOSRow(-1) {}
            Else
                Return CType(MyBase.GetChildRows(Me.Table.ChildRelations("FK__PRODUTOS__Armaze__74444068")),PRODUTOSRow())
            End If
        End Function
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Public Class CAVALETESRow
        Inherits Global.System.Data.DataRow
        
        Private tableCAVALETES As CAVALETESDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableCAVALETES = CType(Me.Table,CAVALETESDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Cod_Cavalete() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableCAVALETES.Cod_CavaleteColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Cod_Cavalete' in table 'CAVALETES' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableCAVALETES.Cod_CavaleteColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Descricao() As String
            Get
                Return CType(Me(Me.tableCAVALETES.DescricaoColumn),String)
            End Get
            Set
                Me(Me.tableCAVALETES.DescricaoColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Armazem() As String
            Get
                Try 
                    Return CType(Me(Me.tableCAVALETES.ArmazemColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Armazem' in table 'CAVALETES' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableCAVALETES.ArmazemColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Profundidade() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableCAVALETES.ProfundidadeColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Profundidade' in table 'CAVALETES' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableCAVALETES.ProfundidadeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property ARMAZENSRow() As ARMAZENSRow
            Get
                Return CType(Me.GetParentRow(Me.Table.ParentRelations("FK__CAVALETES__Armaz__6E8B6712")),ARMAZENSRow)
            End Get
            Set
                Me.SetParentRow(value, Me.Table.ParentRelations("FK__CAVALETES__Armaz__6E8B6712"))
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsCod_CavaleteNull() As Boolean
            Return Me.IsNull(Me.tableCAVALETES.Cod_CavaleteColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetCod_CavaleteNull()
            Me(Me.tableCAVALETES.Cod_CavaleteColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsArmazemNull() As Boolean
            Return Me.IsNull(Me.tableCAVALETES.ArmazemColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetArmazemNull()
            Me(Me.tableCAVALETES.ArmazemColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsProfundidadeNull() As Boolean
            Return Me.IsNull(Me.tableCAVALETES.ProfundidadeColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetProfundidadeNull()
            Me(Me.tableCAVALETES.ProfundidadeColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function GetPRODUTOSRows() As PRODUTOSRow()
            If (Me.Table.ChildRelations("FK__PRODUTOS__Cavale__753864A1") Is Nothing) Then
                Return New PRODUTOSRow(-1) {}
            Else
                Return CType(MyBase.GetChildRows(Me.Table.ChildRelations("FK__PRODUTOS__Cavale__753864A1")),PRODUTOSRow())
            End If
        End Function
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Partial Public Class CORESRow
        Inherits Global.System.Data.DataRow
        
        Private tableCORES As CORESDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableCORES = CType(Me.Table,CORESDataTable)
        End Sub
        
    End Class
    
End Class
