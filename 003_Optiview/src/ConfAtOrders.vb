' Lets a scanner start production orders and confirm them as done, using header rows in
' DOCUMENTO_CB and their line rows in DOCUMENTO_LN. The constructor's argument picks automatic
' orders (TIPO_DOC 3) or manual ones (TIPO_DOC 4 and 5). Load and Fill_Grids then list the pending
' headers of that kind, along with the lines of the newest one. Each scan box cleans its text on
' Enter, wraps it in asterisks and uses the first letter to decide whether a line or a whole order
' was read. Every helper function opens its own connection, runs its statements, closes the
' connection and reports errors in a message box. After each scan the grids are reloaded, so
' headers that became ready drop out of the list.
Imports DevComponents.DotNetBar
Imports DevComponents.AdvTree
Imports System.Data.SqlClient
Imports System.ComponentModel

Public Class ConfAtOrders

    ''' INICIO ******** - VARIAVEIS - ********
    Dim TpOrdens As String                  ' - Tipo de Ordens que vão ser confirmadas (Manual ou Automáticas) -


    ''' INICIO ******** - OPERAÇÕES SOBRE OS FORMS - ********
    ''' inicialização do form

    Public Sub New(ByVal Tp_Ordens As String)

        ' Set before InitializeComponent and read by Load and Fill_Grids on every reload; exactly
        ' "Auto" selects automatic orders, and any other value selects the manual list.
        TpOrdens = Tp_Ordens

        ' This call is required by the designer.
        InitializeComponent()

        ' Mono sizes a toolbar text box by its text, which leaves the empty scan boxes 0 wide.
        txtConfCodigo.TextBox.MinimumSize = New Size(200, 0)
        txtExecCodigo.TextBox.MinimumSize = New Size(200, 0)

    End Sub

    Private Sub ConfAtOrders_FormClosing(ByVal sender As Object, ByVal e As System.Windows.Forms.FormClosingEventArgs) Handles Me.FormClosing
        ' Principal is refreshed when this form closes, as it is again in Load.
        Principal.Refresh()
    End Sub

    ''' 
    ''' Ao carregar o form
    ''' 
    Private Sub ConfAtOrders_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.Load

        ' Forces a normal window state on every load, whatever state the designer or the caller
        ' set.
        Me.WindowState = FormWindowState.Normal
        Principal.Refresh()

        '
        ' Atualizar Tabelas
        '
        Dim SQL As String

        ' This query and its column setup are repeated in Fill_Grids, so a change to the filter or
        ' the columns has to be made in both places.
        If TpOrdens = "Auto" Then

            Me.Text = "Ordens de Produção Automáticas"
            ToolStripLabel3.Text = "   Ordens de Produção Automáticas   "

            ' Only headers with PRONTO = 0 are listed, newest DataEmissao first; Codigo_Auto is
            ' selected because the line query below needs it, even though its column is hidden.
            SQL = "SELECT Codigo_Auto, Codigo, DataEmissao as Emissao, " &
                  "CBarras, PRONTO as Pr, EXECUTING as Ex " &
                    "FROM DOCUMENTO_CB " &
                    "WHERE PRONTO = 0 AND TIPO_DOC IN (3) " &
                    "ORDER BY DataEmissao DESC"
        Else

            Me.Text = "Ordens de Produção Manuais"
            ToolStripLabel3.Text = "   Ordens de Produção Manuais   "

            SQL = "SELECT Codigo_Auto, Codigo, DataEmissao as Emissao, " &
                    "CBarras, PRONTO as Pr, EXECUTING as Ex " &
                    "FROM DOCUMENTO_CB " &
                    "WHERE PRONTO = 0 AND TIPO_DOC IN (4,5) " &
                    "ORDER BY DataEmissao DESC"
        End If

        ' The connection is never opened here, because SqlDataAdapter.Fill opens a closed
        ' connection itself and closes it again afterwards.
        Dim conn As New SqlConnection(My.Settings.BrirobexConnectionString) ' connection to a database

        Dim ds As New DataSet()

        '
        ' FILL AND VIEW CB DATA
        '
        Dim da As New SqlDataAdapter(SQL, conn)
        da.Fill(ds, "DOCUMENTO_CB")
        ORDEM_PROD_CBDataGridView.DataSource = ds.Tables("DOCUMENTO_CB")
        ORDEM_PROD_CBDataGridView.Columns("Codigo_Auto").Visible = False
        ORDEM_PROD_CBDataGridView.Columns("Codigo").AutoSizeMode = DataGridViewAutoSizeColumnMode.Fill
        ORDEM_PROD_CBDataGridView.Columns("Emissao").Width = 80
        ORDEM_PROD_CBDataGridView.Columns("CBarras").Width = 130
        ORDEM_PROD_CBDataGridView.Columns("Pr").Width = 30
        ORDEM_PROD_CBDataGridView.Columns("Ex").Width = 30
        ' "d" is the short-date pattern of the current culture, so only the date part of
        ' DataEmissao is shown.
        ORDEM_PROD_CBDataGridView.Columns("Emissao").DefaultCellStyle.Format = "d"
        '
        ' FILL AND VIEW LN DATA
        '
        If ORDEM_PROD_CBDataGridView.Rows.Count > 0 Then

            Dim ds_LN As New DataSet()
            ' A header's Codigo_Auto links to DOCUMENTO_LN.CODIGO; for example, a first row with
            ' Codigo_Auto 57 yields WHERE CODIGO = 57.
            Dim da_LN As New SqlDataAdapter("SELECT Descricao, Quantidade as Quant, " &
                                            "Largura, Altura, CBarras, Pronto as Pr, Executing as Ex " &
                                            "FROM DOCUMENTO_LN " &
                                            "WHERE CODIGO = " & ORDEM_PROD_CBDataGridView.Rows(0).Cells("Codigo_Auto").Value.ToString, conn)
            da_LN.Fill(ds_LN, "DOCUMENTO_LN")
            ORDEM_PROD_LNDataGridView.DataSource = ds_LN.Tables("DOCUMENTO_LN")
            ORDEM_PROD_LNDataGridView.Columns("Descricao").AutoSizeMode = DataGridViewAutoSizeColumnMode.Fill
            ORDEM_PROD_LNDataGridView.Columns("Quant").Width = 50
            ORDEM_PROD_LNDataGridView.Columns("Largura").Width = 80
            ORDEM_PROD_LNDataGridView.Columns("Altura").Width = 80
            ORDEM_PROD_LNDataGridView.Columns("CBarras").Width = 130
            ORDEM_PROD_LNDataGridView.Columns("Pr").Width = 30
            ORDEM_PROD_LNDataGridView.Columns("Ex").Width = 30

        End If

    End Sub

    ''' <summary>
    ''' Marks every header whose CBarras matches the scanned pattern as executing and restarts
    ''' Data_Inicio at the server's current time, even when the header was already executing. '*' is
    ''' not a LIKE wildcard in SQL Server, so the asterisk-wrapped text from the caller matches
    ''' literally. Errors appear only in a message box, and 0 is returned in every case.
    ''' </summary>
    Private Function Ordem_Set_Executing(ByVal CBarras As String)

        Dim Target As Integer

        Dim ProductionCS As String = My.Settings.BrirobexConnectionString
        Dim ProductionConnection As New SqlConnection(ProductionCS)

        Dim Connection As SqlConnection = Nothing

        Try

            Connection = New SqlConnection(ProductionCS)

            Dim UpdateCommand As New SqlCommand
            With UpdateCommand
                .CommandType = CommandType.Text
                .CommandText = "UPDATE DOCUMENTO_CB " &
                               "SET Executing = 1, " &
                               "Data_Inicio = getdate() " &
                               "WHERE CBarras LIKE @CBarras"
                .Parameters.AddWithValue("@CBarras", CBarras.ToString)
                .Connection = Connection
            End With

            Connection.Open()

            Target = UpdateCommand.ExecuteNonQuery()

        Catch ex As Exception

            MessageBoxEx.Show(" Erro ao iniciar execução da ordem de produção. ", Application.ProductName, MessageBoxButtons.OK, MessageBoxIcon.Exclamation)

        Finally

            Connection.Close()

        End Try

        Return 0

    End Function

    ''' <summary>
    ''' Same as Ordem_Set_Executing, but selects the header by its Codigo_Auto instead of by
    ''' barcode, and keeps the Data_Inicio of an order that is already executing.
    ''' </summary>
    Private Function Ordem_Set_Executing_by_CodOP(ByVal CodOP As String)

        Dim Target As Integer

        Dim ProductionCS As String = My.Settings.BrirobexConnectionString
        Dim ProductionConnection As New SqlConnection(ProductionCS)

        Dim Connection As SqlConnection = Nothing

        Try

            Connection = New SqlConnection(ProductionCS)

            Dim UpdateCommand As New SqlCommand
            With UpdateCommand
                .CommandType = CommandType.Text
                ' The CASE reads the old Executing value, so Data_Inicio gets getdate() only when
                ' the header was not already executing; a second line scan of the same order keeps
                ' the first start time.
                .CommandText = "UPDATE DOCUMENTO_CB " & _
                               "SET Executing = '1', " &
                               "Data_Inicio = CASE WHEN Executing = 1 THEN Data_Inicio ELSE getdate() END " &
                               "WHERE Codigo_Auto = @CodOP"
                .Parameters.AddWithValue("@CodOP", CodOP.ToString)
                .Connection = Connection
            End With

            Connection.Open()

            Target = UpdateCommand.ExecuteNonQuery()

        Catch ex As Exception

            MessageBoxEx.Show(" Erro ao iniciar execução da ordem de produção. ", Application.ProductName, MessageBoxButtons.OK, MessageBoxIcon.Exclamation)

        Finally

            Connection.Close()

        End Try

        Return 0

    End Function

    ''' <summary>
    ''' Flags only the matching DOCUMENTO_LN rows as executing; the caller flags the header
    ''' separately through Ordem_Set_Executing_by_CodOP.
    ''' </summary>
    Private Function Linha_Set_Executing_True(ByVal CBarras As String)

        Dim Target As Integer

        Dim ProductionCS As String = My.Settings.BrirobexConnectionString
        Dim ProductionConnection As New SqlConnection(ProductionCS)

        Dim Connection As SqlConnection = Nothing

        Try

            Connection = New SqlConnection(ProductionCS)

            Dim UpdateCommand As New SqlCommand
            With UpdateCommand
                .CommandType = CommandType.Text
                .CommandText = "UPDATE DOCUMENTO_LN " & _
                        "SET Executing = '1' " & _
                        "WHERE CBarras LIKE @CBarras"
                .Parameters.AddWithValue("@CBarras", CBarras.ToString)
                .Connection = Connection
            End With

            Connection.Open()

            Target = UpdateCommand.ExecuteNonQuery()

        Catch ex As Exception

            MessageBoxEx.Show(" Erro ao iniciar execução da ordem de produção. ", Application.ProductName, MessageBoxButtons.OK, MessageBoxIcon.Exclamation)

        Finally

            Connection.Close()

        End Try

        Return 0

    End Function

    ''' <summary>
    ''' Clears Executing on a single header chosen by Codigo_Auto; for example, 57 produces WHERE
    ''' Codigo_Auto = '57', and SQL Server converts the quoted text for the comparison.
    ''' </summary>
    Private Function Ordem_Set_Executing_False(ByVal CodOP As Integer)

        Dim Target As Integer

        Dim ProductionCS As String = My.Settings.BrirobexConnectionString
        Dim ProductionConnection As New SqlConnection(ProductionCS)

        Dim Connection As SqlConnection = Nothing

        Try

            Connection = New SqlConnection(ProductionCS)

            Dim UpdateCommand As New SqlCommand
            With UpdateCommand
                .CommandType = CommandType.Text
                .CommandText = "UPDATE DOCUMENTO_CB " & _
                               "SET Executing = '0' " & _
                               "WHERE Codigo_Auto = '" & CodOP.ToString & "'"
                .Connection = Connection
            End With

            Connection.Open()

            Target = UpdateCommand.ExecuteNonQuery()

        Catch ex As Exception

            MessageBoxEx.Show(" Erro ao parar execução da ordem de produção. ", Application.ProductName, MessageBoxButtons.OK, MessageBoxIcon.Exclamation)

        Finally

            Connection.Close()

        End Try

        Return 0

    End Function

    ''' <summary>
    ''' Clears Executing on every line whose CODIGO is the given header code and leaves the lines'
    ''' Pronto as it is.
    ''' </summary>
    Private Function Linhas_Set_Executing_False(ByVal CodOP As Integer)

        Dim Target As Integer

        Dim ProductionCS As String = My.Settings.BrirobexConnectionString
        Dim ProductionConnection As New SqlConnection(ProductionCS)

        Dim Connection As SqlConnection = Nothing

        Try

            Connection = New SqlConnection(ProductionCS)

            Dim UpdateCommand As New SqlCommand
            With UpdateCommand
                .CommandType = CommandType.Text
                .CommandText = "UPDATE DOCUMENTO_LN " & _
                                "SET Executing = '0' " & _
                                "WHERE Codigo = '" & CodOP.ToString & "'"

                .Connection = Connection
            End With

            Connection.Open()

            Target = UpdateCommand.ExecuteNonQuery()

        Catch ex As Exception

            MessageBoxEx.Show(" Erro ao parar execução da ordem de produção. ", Application.ProductName, MessageBoxButtons.OK, MessageBoxIcon.Exclamation)

        Finally

            Connection.Close()

        End Try

        Return 0

    End Function

    ''' <summary>
    ''' Marks the header ready and stamps Data_Conclusao. With only digits in the pattern, LIKE '57'
    ''' matches just the header whose Codigo_Auto is 57. Once Pronto is 1, the header no longer
    ''' appears in the pending list that Fill_Grids builds.
    ''' </summary>
    Private Function Ordem_Set_Pronta(ByVal CodOPAuto As Integer)

        Dim Target As Integer

        Dim ProductionCS As String = My.Settings.BrirobexConnectionString
        Dim ProductionConnection As New SqlConnection(ProductionCS)

        Dim Connection As SqlConnection = Nothing

        Try

            Connection = New SqlConnection(ProductionCS)

            Dim UpdateCommand As New SqlCommand
            With UpdateCommand
                .CommandType = CommandType.Text
                .CommandText = "UPDATE DOCUMENTO_CB " & _
                                "SET Pronto = '1', " & _
                                "Data_Conclusao = getdate() " & _
                                "WHERE Codigo_Auto LIKE '" & CodOPAuto.ToString & "'"

                .Connection = Connection
            End With

            Connection.Open()

            Target = UpdateCommand.ExecuteNonQuery()

        Catch ex As Exception

            MessageBoxEx.Show(" Erro ao dar ordem de produção pronta. ", Application.ProductName, MessageBoxButtons.OK, MessageBoxIcon.Exclamation)

        Finally

            Connection.Close()

        End Try

        Return 0

    End Function

    ''' <summary>
    ''' Looks up Cod_Chapa in ORDEM_PROD_MAN_LN by exact CBarras. If no row matches, ExecuteScalar
    ''' gives Nothing and Nothing is returned. A DBNull value fails the String conversion, shows the
    ''' message and returns "".
    ''' </summary>
    Private Function Verifica_CodProduto(ByVal CBarras As String)

        Dim ProductionCS As String = My.Settings.BrirobexConnectionString
        Dim ProductionConnection As New SqlConnection(ProductionCS)

        Dim Connection As SqlConnection = Nothing

        Dim Resultado As String = ""

        Try

            Connection = New SqlConnection(ProductionCS)

            Dim SelectCommand As New SqlCommand
            With SelectCommand
                .CommandType = CommandType.Text
                .CommandText = "SELECT Cod_Chapa " & _
                               "FROM ORDEM_PROD_MAN_LN " & _
                               "WHERE CBarras = @CBarras"
                .Parameters.AddWithValue("@CBarras", CBarras.ToString)

                .Connection = Connection
            End With

            Connection.Open()
            Resultado = SelectCommand.ExecuteScalar()

        Catch ex As Exception

            MessageBoxEx.Show(" Erro ao verificar codigo do produto. ", Application.ProductName, MessageBoxButtons.OK, MessageBoxIcon.Exclamation)

        Finally

            Connection.Close()

        End Try

        Return Resultado


    End Function

    ''' <summary>
    ''' Counts all lines of a header; it decides completion after a line scan and bounds the loop
    ''' when a whole order is confirmed.
    ''' </summary>
    Private Function Conta_Linhas(ByVal CodOP As Integer)

        Dim Resultado As Integer

        Dim ProductionCS As String = My.Settings.BrirobexConnectionString
        Dim ProductionConnection As New SqlConnection(ProductionCS)

        Dim Connection As SqlConnection = Nothing

        Try

            Connection = New SqlConnection(ProductionCS)

            Dim SelectCommand As New SqlCommand
            With SelectCommand
                .CommandType = CommandType.Text
                .CommandText = "SELECT Count(*) FROM DOCUMENTO_LN where Codigo = '" & CodOP.ToString & "'"
                .Connection = Connection
            End With

            Connection.Open()
            Resultado = SelectCommand.ExecuteScalar()

        Catch ex As Exception

            MessageBoxEx.Show(" Erro ao verificar disponibilidade do produto. ", Application.ProductName, MessageBoxButtons.OK, MessageBoxIcon.Exclamation)

        Finally

            Connection.Close()

        End Try

        Return Resultado


    End Function

    ''' <summary>
    ''' Counts the header's lines already marked Pronto; for example, 4 of 4 after a line scan makes
    ''' the caller mark the order ready, while 3 of 4 leaves it pending.
    ''' </summary>
    Private Function Conta_Linhas_Prontas(ByVal CodOP As Integer)

        Dim Resultado As Integer

        Dim ProductionCS As String = My.Settings.BrirobexConnectionString
        Dim ProductionConnection As New SqlConnection(ProductionCS)

        Dim Connection As SqlConnection = Nothing

        Try

            Connection = New SqlConnection(ProductionCS)

            Dim SelectCommand As New SqlCommand
            With SelectCommand
                .CommandType = CommandType.Text
                .CommandText = "SELECT Count(*) FROM DOCUMENTO_LN where Codigo = '" & CodOP.ToString & "' AND Pronto = '1'"
                .Connection = Connection
            End With

            Connection.Open()
            Resultado = SelectCommand.ExecuteScalar()

        Catch ex As Exception

            MessageBoxEx.Show(" Erro ao verificar disponibilidade do produto. ", Application.ProductName, MessageBoxButtons.OK, MessageBoxIcon.Exclamation)

        Finally

            Connection.Close()

        End Try

        Return Resultado


    End Function

    ''' <summary>
    ''' Returns DOCUMENTO_LN.CODIGO of the first line matching the barcode; when no line matches,
    ''' ExecuteScalar gives Nothing, which becomes 0 in the Integer result, and callers go on
    ''' working with header 0.
    ''' </summary>
    Private Function Get_Codigo_OP(ByVal CBarrasLinha As String)

        Dim Resultado As Integer

        Dim ProductionCS As String = My.Settings.BrirobexConnectionString
        Dim ProductionConnection As New SqlConnection(ProductionCS)

        Dim Connection As SqlConnection = Nothing

        Try

            Connection = New SqlConnection(ProductionCS)

            Dim SelectCommand As New SqlCommand
            With SelectCommand
                .CommandType = CommandType.Text
                .CommandText = "SELECT Codigo FROM DOCUMENTO_LN where CBarras LIKE @CBarras"
                .Parameters.AddWithValue("@CBarras", CBarrasLinha)
                .Connection = Connection
            End With

            Connection.Open()
            Resultado = SelectCommand.ExecuteScalar()

        Catch ex As Exception

            MessageBoxEx.Show(" Erro ao verificar disponibilidade do produto. ", Application.ProductName, MessageBoxButtons.OK, MessageBoxIcon.Exclamation)

        Finally

            Connection.Close()

        End Try

        Return Resultado

    End Function

    ''' <summary>
    ''' Same lookup as Get_Codigo_OP but on header barcodes, returning DOCUMENTO_CB.Codigo_Auto, or
    ''' 0 when no header matches.
    ''' </summary>
    Private Function Get_Codigo_OP_By_CodBarrasOP(ByVal CBarras As String)

        Dim Resultado As Integer

        Dim ProductionCS As String = My.Settings.BrirobexConnectionString
        Dim ProductionConnection As New SqlConnection(ProductionCS)

        Dim Connection As SqlConnection = Nothing

        Try

            Connection = New SqlConnection(ProductionCS)

            Dim SelectCommand As New SqlCommand
            With SelectCommand
                .CommandType = CommandType.Text
                .CommandText = "SELECT Codigo_Auto FROM DOCUMENTO_CB where CBarras LIKE @CBarras"
                .Parameters.AddWithValue("@CBarras", CBarras)
                .Connection = Connection
            End With

            Connection.Open()
            Resultado = SelectCommand.ExecuteScalar()

        Catch ex As Exception

            MessageBoxEx.Show(" Erro ao verificar disponibilidade do produto. ", Application.ProductName, MessageBoxButtons.OK, MessageBoxIcon.Exclamation)

        Finally

            Connection.Close()

        End Try

        Return Resultado

    End Function

    ''' <summary>
    ''' Marks a line done in three work tables and then in DOCUMENTO_LN itself, setting PRONTO to 1
    ''' and EXECUTING to 0 each time. It is the only helper here whose return value reports failure:
    ''' 1 after any error and 0 otherwise, which the whole-order loop relies on.
    ''' </summary>
    Private Function Confirmar_Linha(ByVal CBarras As String)

        Dim Target As Integer

        Dim ProductionCS As String = My.Settings.BrirobexConnectionString
        Dim ProductionConnection As New SqlConnection(ProductionCS)

        Dim Connection As SqlConnection = Nothing

        Try

            Connection = New SqlConnection(ProductionCS)

            Dim UpdateCommand As New SqlCommand
            With UpdateCommand
                .CommandType = CommandType.Text
                ' Work rows are found by CODLINHADOCUMENTO = the line's CODIGO_AUTO; because of
                ' the "=", a pattern matching two lines makes the subquery fail and lands in the
                ' Catch, while a pattern matching no line updates nothing.
                .CommandText = "UPDATE DOCUMENTO_WORK_LN " & _
                                "SET PRONTO = 1, EXECUTING = 0 " &
                                "WHERE CODLINHADOCUMENTO = (SELECT CODIGO_AUTO " &
                                                    "FROM DOCUMENTO_LN " &
                                                    "WHERE CBarras LIKE @CBarras)"
                .Parameters.AddWithValue("@CBarras", CBarras)
                .Connection = Connection
            End With

            Connection.Open()

            Target = UpdateCommand.ExecuteNonQuery()

            ' The same command object is reused with only CommandText changed, so the @CBarras
            ' parameter added above still applies to the next three statements.
            With UpdateCommand
                .CommandType = CommandType.Text
                .CommandText = "UPDATE DOCUMENTO_WORK_LN_2 " & _
                                "SET PRONTO = 1, EXECUTING = 0 " &
                                "WHERE CODLINHADOCUMENTO = (SELECT CODIGO_AUTO " &
                                                    "FROM DOCUMENTO_LN " &
                                                    "WHERE CBarras LIKE @CBarras)"
                .Connection = Connection
            End With

            Target = UpdateCommand.ExecuteNonQuery()

            With UpdateCommand
                .CommandType = CommandType.Text
                .CommandText = "UPDATE DOCUMENTO_WORK_LN_3 " & _
                                "SET PRONTO = 1, EXECUTING = 0 " &
                                "WHERE CODLINHADOCUMENTO = (SELECT CODIGO_AUTO " &
                                                    "FROM DOCUMENTO_LN " &
                                                    "WHERE CBarras LIKE @CBarras)"
                .Connection = Connection
            End With

            Target = UpdateCommand.ExecuteNonQuery()

            With UpdateCommand
                .CommandType = CommandType.Text
                ' The four statements run one after another on the same open connection, so an
                ' error partway through leaves the earlier updates in place and makes the function
                ' return 1.
                .CommandText = "update DOCUMENTO_LN set pronto = 1, executing =0 WHERE CBarras LIKE @CBarras"
                .Connection = Connection
            End With

            Target = UpdateCommand.ExecuteNonQuery()


        Catch ex As Exception

            MessageBoxEx.Show(" Erro ao confirmar linha. ", Application.ProductName, MessageBoxButtons.OK, MessageBoxIcon.Exclamation)
            Return 1

        Finally

            Connection.Close()

        End Try

        Return 0

    End Function


    ''' <summary>
    ''' Handles the scanner's input: each letter is upper-cased as it is typed, and on Enter the
    ''' whole text is cleaned and treated as one line when it starts with "L", or as a whole order
    ''' otherwise.
    ''' </summary>
    Private Sub txtConfCodigo_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles txtConfCodigo.KeyPress

        If Char.IsLower(e.KeyChar) Then e.KeyChar = Char.ToUpper(e.KeyChar)

        If e.KeyChar = Convert.ToChar(Keys.Enter) Then

            Dim Resultado As String
            Dim CodigoConfirmar As String

            Dim Respostas() As String

            CodigoConfirmar = txtConfCodigo.Text

            ' The replacements run in this order, so "L'5-O3*" becomes "L-5-O3*", then "L-5/3*",
            ' then "L-5/3"; the lowercase "-o" case only matters for text already in the box,
            ' since typed letters are upper-cased above.
            CodigoConfirmar = CodigoConfirmar.Replace("-o", "/")
            CodigoConfirmar = CodigoConfirmar.Replace("'", "-")
            CodigoConfirmar = CodigoConfirmar.Replace("-O", "/")
            CodigoConfirmar = CodigoConfirmar.Replace("*", "")
            ' This step restores the "O-OF" that the "-O" step turned into "O/F"; for example,
            ' "O-OF12" becomes "O/F12" and then "O-OF12" again.
            CodigoConfirmar = CodigoConfirmar.Replace("O/F", "O-OF")

            ' An empty scan, or one made only of asterisks, stops here, before Substring would
            ' need a first character.
            If CodigoConfirmar.Length = 0 Then Exit Sub

            ' Verificar se pistola leu linha ou ordem de produção (se primeira caratere é "L" ou não)
            Dim PrimLetra As String = CodigoConfirmar.Substring(0, 1)

            If PrimLetra = "L" Then

                ' Wrapping in asterisks gives the form in which the LIKE lookups compare CBarras.
                CodigoConfirmar = "*" & CodigoConfirmar & "*"

                ' The line is confirmed before the counts are taken, so the ready count already
                ' includes it.
                Confirmar_Linha(CodigoConfirmar)
                Dim CodOPAuto As Integer = Get_Codigo_OP(CodigoConfirmar)

                Dim Contador As Integer = Conta_Linhas(CodOPAuto)
                Dim ContadorLinhasProntas As Integer = Conta_Linhas_Prontas(CodOPAuto)

                ' A header whose lines are all ready is closed; a header code of 0 from a failed
                ' lookup also passes, because 0 = 0.
                If Contador = ContadorLinhasProntas Then

                    Ordem_Set_Pronta(CodOPAuto)
                    Ordem_Set_Executing_False(CodOPAuto)

                End If

                Fill_Grids()
                txtConfCodigo.Clear()

            Else

                CodigoConfirmar = "*" & CodigoConfirmar & "*"

                ' For an order scan, the header is found by its own barcode and all of its lines
                ' are confirmed one by one.
                Dim CodOPAuto As Integer = Get_Codigo_OP_By_CodBarrasOP(CodigoConfirmar)

                Dim contadorlinhas As Integer = Conta_Linhas(CodOPAuto)
                ReDim Respostas(contadorlinhas)

                Dim ProductionCS As String = My.Settings.BrirobexConnectionString
                Dim ProductionConnection As New SqlConnection(ProductionCS)

                Dim ds As New DataSet()
                ' The line barcodes are loaded into DOCUMENTO_LNDataGridView1 and read back from
                ' its rows; the loop bound comes from Conta_Linhas, which counts with the same
                ' CODIGO filter.
                Dim da As New SqlDataAdapter("SELECT CBarras FROM DOCUMENTO_LN WHERE Codigo = '" & CodOPAuto.ToString & "'", ProductionConnection)
                da.Fill(ds, "DOCUMENTO_LN")
                DOCUMENTO_LNDataGridView1.DataSource = ds.Tables("DOCUMENTO_LN")

                Dim Falhou As Boolean = False
                For i = 0 To contadorlinhas - 1

                    ' Stored barcodes are passed to Confirmar_Linha exactly as stored, without the
                    ' asterisk wrapping applied to scanned text.
                    Dim cod As String = DOCUMENTO_LNDataGridView1.Rows(i).Cells("CBarras").Value.ToString

                    ' One failed line is enough to keep the header from being marked ready, but
                    ' the loop still tries the remaining lines.
                    If Confirmar_Linha(cod) <> 0 Then Falhou = True

                Next

                txtConfCodigo.Clear()
                ' Executing is cleared on the lines and the header even when a line failed; Pronto
                ' is set only when every Confirmar_Linha call returned 0.
                Linhas_Set_Executing_False(CodOPAuto)
                Ordem_Set_Executing_False(CodOPAuto)
                If Not Falhou Then Ordem_Set_Pronta(CodOPAuto)

            End If

            ' Reloading drops newly ready headers from the pending list and refreshes the lines
            ' grid.
            Fill_Grids()

        End If

    End Sub

    ''' <summary>
    ''' Starts execution from a scan, cleaning the text the same way as txtConfCodigo; a first
    ''' letter "O" means a whole order, and anything else means a line.
    ''' </summary>
    Private Sub txtExecCodigo_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles txtExecCodigo.KeyPress

        If Char.IsLower(e.KeyChar) Then e.KeyChar = Char.ToUpper(e.KeyChar)

        If e.KeyChar = Convert.ToChar(Keys.Enter) Then

            Dim CodigoConfirmar As String

            CodigoConfirmar = txtExecCodigo.Text

            CodigoConfirmar = CodigoConfirmar.Replace("-o", "/")
            CodigoConfirmar = CodigoConfirmar.Replace("'", "-")
            CodigoConfirmar = CodigoConfirmar.Replace("-O", "/")
            CodigoConfirmar = CodigoConfirmar.Replace("*", "")
            CodigoConfirmar = CodigoConfirmar.Replace("O/F", "O-OF")

            If CodigoConfirmar.Length = 0 Then Exit Sub

            ' Verificar se pistola leu linha ou ordem de produção (se primeira caratere é "O" ou não)
            Dim PrimLetra As String = CodigoConfirmar.Substring(0, 1)

            If PrimLetra = "O" Then

                CodigoConfirmar = "*" & CodigoConfirmar & "*"
                ' Flags the header by its barcode and restarts its Data_Inicio, even if it was
                ' already executing.
                Ordem_Set_Executing(CodigoConfirmar)
                Fill_Grids()
                txtExecCodigo.Clear()
            Else

                CodigoConfirmar = "*" & CodigoConfirmar & "*"

                ' A line scan flags that line, finds its header through Get_Codigo_OP and then
                ' flags the header while keeping any earlier start time.
                Linha_Set_Executing_True(CodigoConfirmar)

                Dim CodOPAuto As Integer = Get_Codigo_OP(CodigoConfirmar)
                Ordem_Set_Executing_by_CodOP(CStr(CodOPAuto))
                Fill_Grids()
                txtExecCodigo.Clear()
            End If

        End If

    End Sub

    ''' <summary>
    ''' Rebuilds both grids with the same queries as Load; when no header is pending, the lines grid
    ''' keeps whatever it showed before.
    ''' </summary>
    Private Sub Fill_Grids()

        ' Declaração de Variáveis Loacais para atualizar DOCUMENTO_CB
        Dim SQL As String = ""

        If TpOrdens = "Auto" Then

            SQL = "SELECT Codigo_Auto, Codigo, DataEmissao as Emissao, " &
                  "CBarras, PRONTO as Pr, EXECUTING as Ex " &
                    "FROM DOCUMENTO_CB " &
                    "WHERE PRONTO = 0 AND TIPO_DOC IN (3) " &
                    "ORDER BY DataEmissao DESC"

        Else

            SQL = "SELECT Codigo_Auto, Codigo, DataEmissao as Emissao, " &
                  "CBarras, PRONTO as Pr, EXECUTING as Ex " &
                    "FROM DOCUMENTO_CB " &
                    "WHERE PRONTO = 0 AND TIPO_DOC IN (4,5) " &
                    "ORDER BY DataEmissao DESC"
        End If

        Dim conn As New SqlConnection(My.Settings.BrirobexConnectionString) ' connection to a database

        Dim ds As New DataSet()

        '
        ' FILL AND VIEW CB DATA
        '
        Dim da As New SqlDataAdapter(SQL, conn)
        da.Fill(ds, "DOCUMENTO_CB")
        ORDEM_PROD_CBDataGridView.DataSource = ds.Tables("DOCUMENTO_CB")
        ORDEM_PROD_CBDataGridView.Columns("Codigo_Auto").Visible = False
        ORDEM_PROD_CBDataGridView.Columns("Codigo").AutoSizeMode = DataGridViewAutoSizeColumnMode.Fill
        ORDEM_PROD_CBDataGridView.Columns("Emissao").Width = 80
        ORDEM_PROD_CBDataGridView.Columns("CBarras").Width = 130
        ORDEM_PROD_CBDataGridView.Columns("Pr").Width = 30
        ORDEM_PROD_CBDataGridView.Columns("Ex").Width = 30
        ORDEM_PROD_CBDataGridView.Columns("Emissao").DefaultCellStyle.Format = "d"
        '
        ' FILL AND VIEW LN DATA
        '
        If ORDEM_PROD_CBDataGridView.Rows.Count > 0 Then

            Dim ds_LN As New DataSet()
            Dim da_LN As New SqlDataAdapter("SELECT Descricao, Quantidade as Quant, " &
                                            "Largura, Altura, CBarras, Pronto as Pr, Executing as Ex " &
                                            "FROM DOCUMENTO_LN " &
                                            "WHERE CODIGO = " & ORDEM_PROD_CBDataGridView.Rows(0).Cells("Codigo_Auto").Value.ToString, conn)
            da_LN.Fill(ds_LN, "DOCUMENTO_LN")
            ORDEM_PROD_LNDataGridView.DataSource = ds_LN.Tables("DOCUMENTO_LN")
            ORDEM_PROD_LNDataGridView.Columns("Descricao").AutoSizeMode = DataGridViewAutoSizeColumnMode.Fill
            ORDEM_PROD_LNDataGridView.Columns("Quant").Width = 50
            ORDEM_PROD_LNDataGridView.Columns("Largura").Width = 80
            ORDEM_PROD_LNDataGridView.Columns("Altura").Width = 80
            ORDEM_PROD_LNDataGridView.Columns("CBarras").Width = 130
            ORDEM_PROD_LNDataGridView.Columns("Pr").Width = 30
            ORDEM_PROD_LNDataGridView.Columns("Ex").Width = 30

        End If

    End Sub

    '
    ' Botão ToolStripButton2 (ATUALIZAR TABELAS) CLICK
    '
    Private Sub ToolStripButton2_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles ToolStripButton2.Click
        ' Manual reload of both grids, for changes made elsewhere since the last scan.
        Fill_Grids()
    End Sub

    '
    ' Dados da Datagrid - Ordens Produção
    '
    Private Sub ORDEM_PROD_CBDataGridView_CellClick(ByVal sender As Object, ByVal e As System.Windows.Forms.DataGridViewCellEventArgs) Handles ORDEM_PROD_CBDataGridView.CellClick, ORDEM_PROD_CBDataGridView.CellContentClick

        ' Runs on both CellClick and CellContentClick and reads the header key from CurrentRow,
        ' not from e.RowIndex, so clicking a column header reloads the lines of the row already
        ' selected.
        Dim ProductionCS As String = My.Settings.BrirobexConnectionString
        Dim conn As New SqlConnection(ProductionCS)

        Dim ds_LN As New DataSet
        Dim da_LN As New SqlDataAdapter("SELECT Descricao, Quantidade as Quant, " &
                                            "Largura, Altura, CBarras, Pronto as Pr, Executing as Ex " &
                                            "FROM DOCUMENTO_LN " &
                                            "WHERE CODIGO = " & ORDEM_PROD_CBDataGridView.CurrentRow.Cells("Codigo_Auto").Value.ToString, conn)

        da_LN.Fill(ds_LN, "DOCUMENTO_LN")

        ORDEM_PROD_LNDataGridView.DataSource = ds_LN.Tables("DOCUMENTO_LN")
        ORDEM_PROD_LNDataGridView.Columns("Descricao").AutoSizeMode = DataGridViewAutoSizeColumnMode.Fill
        ORDEM_PROD_LNDataGridView.Columns("Quant").Width = 50
        ORDEM_PROD_LNDataGridView.Columns("Largura").Width = 80
        ORDEM_PROD_LNDataGridView.Columns("Altura").Width = 80
        ORDEM_PROD_LNDataGridView.Columns("CBarras").Width = 130
        ORDEM_PROD_LNDataGridView.Columns("Pr").Width = 30
        ORDEM_PROD_LNDataGridView.Columns("Ex").Width = 30

    End Sub


End Class
