' Shows a lot's glass-cutting optimisation and lets the operator step through it. Load fills the
' dataset and builds SheetInfo_Array, then draws the first sheet. The navigation buttons move
' either a whole sheet at a time or one cut section at a time, depending on
' My.Settings.Avanco_Chapa. That navigation shares curentSheet, Chapa_Actual, Previous_X and
' Current_X. Finishing can offer the sheets' reusable offcuts, then writes the lot's cut,
' execution and stock state to the database and closes the form. A toolbar button exports the
' cutting file for the default machine, and a timer turns foot-pedal presses into Next clicks.
Imports FensaRia
Imports System.Data.SqlClient
Imports System.Drawing.Imaging
Imports DevComponents.DotNetBar
Imports System.Drawing.Printing

Partial Public Class fmOptiview
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Pairs a glass code with a current count and a total count.
    ''' </summary>
    Public Structure Total_Vidros
        Public Vidro As String
        Public Actual As Integer
        Public Total As Integer
    End Structure
    ''' <summary>
    ''' One slot of InfoLinhasVidros per sheet index. Load sizes both arrays to the sheet's piece
    ''' count plus one, because ReDim x(n) gives indices 0 to n.
    ''' </summary>
    Public Structure InfoTotal_Vidros
        Public ActualTotal() As String
        Public InicioFim() As String
    End Structure
    ''' <summary>
    ''' Fields declared with Dim in a Structure are Public.
    ''' </summary>
    Public Structure Estrutura_Cnc2
        Dim Var As String
        Dim medida As String
        Dim P_Molde As String
    End Structure

    ''' <summary>
    ''' Redraws the current sheet in the active navigation mode. The empty Catch blocks absorb the
    ''' failure when Resize fires before Load has filled SheetInfo_Array.
    ''' </summary>
    Private Sub fmOptiview_Resize(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.Resize
        If My.Settings.Avanco_Chapa = True Then
            Try
                Draw(SheetInfo_Array(curentSheet))
            Catch : End Try
        Else
            Try
                Draw_X_Em_X(SheetInfo_Array(curentSheet))
            Catch : End Try
        End If
    End Sub

    ''' <summary>
    ''' Removes the GLabel_ controls before the form starts resizing.
    ''' </summary>
    Private Sub fmOptiview_ResizeBegin(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.ResizeBegin
        Dim temp_control As Control

        ' The controls are copied to a list first, so removing one does not disturb the
        ' enumeration of Me.Controls.
        For Each temp_control In Me.Controls.Cast(Of Control).ToList()
            ' The length test guards Substring(0, 7), which needs at least 7 characters. For
            ' example, "GLabel" (6 characters) is skipped, while "GLabel_3" is checked.
            If temp_control.Name.ToString.Length > 6 Then
                If temp_control.Name.ToString.Substring(0, 7).ToString = "GLabel_" Then
                    Remove_GLabel(temp_control)
                    ' Lets pending window messages run between removals.
                    Application.DoEvents()
                End If
            End If
        Next temp_control
    End Sub

    ''' <summary>
    ''' In sheet mode, steps back one sheet. In section mode, steps back one cut section, crossing
    ''' to the end of the previous sheet when the current sheet has no earlier section.
    ''' </summary>
    Private Sub btnPrevious_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles btnPrevious.Click
        If My.Settings.Avanco_Chapa = True Then
            btnNext.Enabled = True
            btnLast.Enabled = True
            If curentSheet > 0 Then
                curentSheet = curentSheet - 1
                Draw(SheetInfo_Array(curentSheet))
                ' The label is 1-based, so moving from curentSheet 2 to 1 on a five-sheet lot
                ' shows "2/5". Chapa_Actual follows the same 1-based count.
                lblchapa.Text = (curentSheet + 1) & "/" & NoUsedSheets.ToString
                Chapa_Actual = Chapa_Actual - 1
                If curentSheet = 0 Then
                    btnPrevious.Enabled = False
                    btnFirst.Enabled = False
                End If
            End If
        Else
            btnPrevious.Enabled = True
            btnNext.Enabled = True
            ' A section runs from Previous_X to Current_X. Stepping back makes the old start the
            ' new end, and Find_Previous_X then supplies the new start.
            Current_X = Previous_X
            Previous_X = Find_Previous_X(Current_X, SheetInfo_Array, curentSheet)
            If curentSheet >= 0 Then
                If curentSheet = 0 And Current_X = 0 Then
                    btnPrevious.Enabled = False
                End If
                ' When no earlier cut exists on this sheet, the previous sheet is taken. The loop
                ' walks its cuts forward until Current_X reaches the sheet length, leaving
                ' Previous_X at the start of that sheet's last section.
                If (Previous_X = Current_X) And (curentSheet > 0) Then
                    curentSheet = curentSheet - 1
                    Do Until Current_X = SheetInfo_Array(curentSheet).getLength
                        Previous_X = Current_X
                        Current_X = Find_Next_X(Current_X, SheetInfo_Array, curentSheet)
                        ' Find_Next_X gives -1 past the last cut. Treating that as the sheet
                        ' length lets the loop end.
                        If Current_X = -1 Then Current_X = SheetInfo_Array(curentSheet).getLength
                    Loop
                End If
                ' A 0/0 pair is the state before any section, so the whole sheet is drawn.
                If (Previous_X = 0) And (Current_X = 0) Then
                    Draw(SheetInfo_Array(curentSheet))
                Else
                    Draw_X_Em_X(SheetInfo_Array(curentSheet))
                End If
            End If
        End If
    End Sub

    Private Sub btnNext_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles btnNext.Click
        ' The picture is blanked to white before anything else, so the old drawing does not stay
        ' visible while the next one is prepared. The Graphics object is disposed before the
        ' bitmap is handed on.
        Dim B As New Bitmap(Me.Picture1.Width, Me.Picture1.Height)
        Dim g As Graphics = System.Drawing.Graphics.FromImage(B)
        g.Clear(Color.White)
        g.Dispose()
        Mostra_Imagem(B)

        If My.Settings.Avanco_Chapa = True Then
            btnPrevious.Enabled = True
            btnFirst.Enabled = True
            ' Sheet mode only advances while a later sheet exists. On reaching index NoUsedSheets
            ' - 1, Next and Last are disabled.
            If curentSheet < (NoUsedSheets - 1) Then
                curentSheet = curentSheet + 1
                Draw(SheetInfo_Array(curentSheet))
                lblchapa.Text = (curentSheet + 1) & "/" & NoUsedSheets.ToString
                Chapa_Actual = Chapa_Actual + 1
                If curentSheet = (NoUsedSheets - 1) Then
                    btnNext.Enabled = False
                    btnLast.Enabled = False
                End If
            End If
        Else
            btnPrevious.Enabled = True
            btnNext.Enabled = True
            ' Worked example with cuts at 1200 and 2500. From 0/0 the section becomes 0–1200, then
            ' 1200–2500. On the next click Find_Next_X returns -1, so Current_X becomes 2500
            ' (equal to Previous_X) and the test below moves on.
            Previous_X = Current_X
            Current_X = Find_Next_X(Current_X, SheetInfo_Array, curentSheet)
            ' Find_Next_X returns -1 past the last cut. The sheet then ends where the last section
            ' did (a right-side machine's last cut), or at the sheet length when it has none.
            If Current_X = -1 Then Current_X = IIf(Previous_X > 0, Previous_X, SheetInfo_Array(curentSheet).getLength)
            If curentSheet < NoUsedSheets Then
                ' Next is disabled once the last sheet's section reaches its full length.
                If (curentSheet = (NoUsedSheets - 1)) And (Current_X = SheetInfo_Array(curentSheet).getLength) Then
                    btnNext.Enabled = False
                End If
                ' A section of zero width means this sheet is exhausted. The next sheet starts at
                ' 0/0 and is drawn whole.
                If (Previous_X = Current_X) Then
                    curentSheet = curentSheet + 1
                    Previous_X = 0
                    Current_X = 0
                End If
                ' A start at the sheet length, or the 0/0 state, draws the full sheet instead of a
                ' section.
                If (Previous_X = SheetInfo_Array(curentSheet).getLength) Or ((Previous_X = 0) And (Current_X = 0)) Then
                    Draw(SheetInfo_Array(curentSheet))
                Else
                    Draw_X_Em_X(SheetInfo_Array(curentSheet))
                End If
            End If
        End If
    End Sub

    ''' <summary>
    ''' Active only in sheet mode. Jumps to the last sheet, so a five-sheet lot shows "5/5" and
    ''' Chapa_Actual is 5.
    ''' </summary>
    Private Sub btnLast_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles btnLast.Click
        If My.Settings.Avanco_Chapa = True Then
            Draw(SheetInfo_Array(NoUsedSheets - 1))
            lblchapa.Text = NoUsedSheets.ToString & "/" & NoUsedSheets.ToString
            curentSheet = NoUsedSheets - 1
            Chapa_Actual = NoUsedSheets
            btnNext.Enabled = False
            btnLast.Enabled = False
            btnPrevious.Enabled = True
            btnFirst.Enabled = True
        End If
    End Sub

    ''' <summary>
    ''' Active only in sheet mode. Returns to sheet index 0 and the label "1/n".
    ''' </summary>
    Private Sub btnFirst_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles btnFirst.Click
        If My.Settings.Avanco_Chapa = True Then
            Draw(SheetInfo_Array(0))
            lblchapa.Text = "1" & "/" & NoUsedSheets.ToString
            curentSheet = 0
            Chapa_Actual = 1
            btnPrevious.Enabled = False
            btnFirst.Enabled = False
            btnNext.Enabled = True
            btnLast.Enabled = True
        End If
    End Sub

    ''' <summary>
    ''' Reads the product's DESPERDICIO_X, the minimum offcut width GetRetalhos compares against.
    ''' The function has no As clause, so it returns Object.
    ''' </summary>
    Private Function GetLargMin(ByVal TVidro As String)
        Dim Mylargmin As Integer = 6000
        Dim SQLCMD As SqlCommand
        Dim MyConnection As SqlConnection = Nothing
        Dim ConnString As String = My.Settings.BrirobexConnectionString

        Try
            MyConnection = New SqlConnection(ConnString)

            SQLCMD = New SqlCommand()
            With SQLCMD
                .CommandType = CommandType.Text
                .CommandText = "SELECT top(1) DESPERDICIO_X FROM PRODUTOS WHERE CODIGO = @Codigo"
                .Parameters.AddWithValue("@Codigo", TVidro)
                .Connection = MyConnection
            End With

            MyConnection.Open()
            ' When no row matches, ExecuteScalar gives Nothing, which converts to 0, so every
            ' width passes. A failed query or a DBNull value raises an exception, which keeps the
            ' default of 6000 and shows the warning.
            Mylargmin = SQLCMD.ExecuteScalar

        Catch ex As Exception
            MessageBoxEx.Show("Erro ao verificar largura minima reintrodução automática de stock!", Application.ProductName, MessageBoxButtons.OK, MessageBoxIcon.Warning)
        Finally
            MyConnection.Close()
        End Try

        Return Mylargmin
    End Function

    ''' <summary>
    ''' Reads the product's DESPERDICIO_Y, the minimum offcut height. Missing rows and failures
    ''' behave as in GetLargMin: 0 when no row matches, 6000 after an error.
    ''' </summary>
    Private Function GetAltMin(ByVal TVidro As String)
        Dim MyAltmin As Integer = 6000
        Dim SQLCMD As SqlCommand
        Dim MyConnection As SqlConnection = Nothing
        Dim ConnString As String = My.Settings.BrirobexConnectionString

        Try
            MyConnection = New SqlConnection(ConnString)

            SQLCMD = New SqlCommand()
            With SQLCMD
                .CommandType = CommandType.Text
                .CommandText = "SELECT top(1) DESPERDICIO_Y FROM PRODUTOS WHERE CODIGO = @Codigo"
                .Parameters.AddWithValue("@Codigo", TVidro)
                .Connection = MyConnection
            End With

            MyConnection.Open()
            MyAltmin = SQLCMD.ExecuteScalar

        Catch ex As Exception
            MessageBoxEx.Show("Erro ao verificar altura minima reintrodução automática de stock!", Application.ProductName, MessageBoxButtons.OK, MessageBoxIcon.Warning)
        Finally
            MyConnection.Close()
        End Try

        Return MyAltmin
    End Function

    ''' <summary>
    ''' Reads the product's DESPERDICIO flag, which decides whether finishing offers offcuts for
    ''' return to stock. No matching row converts to False, and so does any error.
    ''' </summary>
    Private Function PermiteReIntroduzStock(ByVal TVidro As String)
        Dim PTenro As Boolean = False
        Dim SQLCMD As SqlCommand
        Dim MyConnection As SqlConnection = Nothing
        Dim ConnString As String = My.Settings.BrirobexConnectionString

        Try
            MyConnection = New SqlConnection(ConnString)

            SQLCMD = New SqlCommand()
            With SQLCMD
                .CommandType = CommandType.Text
                .CommandText = "SELECT top(1) DESPERDICIO FROM PRODUTOS WHERE CODIGO = @Codigo"
                .Parameters.AddWithValue("@Codigo", TVidro)
                .Connection = MyConnection
            End With

            MyConnection.Open()
            PTenro = SQLCMD.ExecuteScalar

        Catch ex As Exception
            MessageBoxEx.Show("Erro ao verificar reintrodução automática de stock deste tipo de vidro!", Application.ProductName, MessageBoxButtons.OK, MessageBoxIcon.Warning)
            PTenro = False
        Finally
            MyConnection.Close()
        End Try

        Return PTenro
    End Function


    ''' <summary>
    ''' Appends to DGridRetalhos each waste area of the sheet that meets the product's minimum size.
    ''' The added row holds width, height, 1 and 0.
    ''' </summary>
    Private Sub GetRetalhos(ByVal Sheet As SheetInfo)
        Dim NoWastes As Integer = Sheet.getNoWastes
        Dim Desp_X, Desp_Y As Integer
        Dim Wast As Waste
        Dim AltMin, LargMin As Integer

        For I = 0 To (NoWastes - 1)

            Wast = Sheet.getWaste(i)
            tx = Wast.getTx
            ty = Wast.getTy
            bx = Wast.getBx
            by = Wast.getBy

            ' The corners can come in any order, so absolute differences give the size. The
            ' minimum limits are queried again for every waste, each query on its own connection.
            Desp_X = Math.Abs(bx - tx)
            Desp_Y = Math.Abs(by - ty)
            LargMin = GetLargMin(lblProduto.Text)
            AltMin = GetAltMin(lblProduto.Text)


            ' A waste is accepted in either orientation. With LargMin 500 and AltMin 300, an
            ' 800×400 waste passes the first test and a 400×800 waste passes the second.
            If ((Desp_X >= LargMin) And (Desp_Y >= AltMin)) Or ((Desp_X >= AltMin) And (Desp_Y >= LargMin)) Then
                With DGridRetalhos.Rows
                    .Add(CStr(Math.Abs(bx - tx)), CStr(Math.Abs(by - ty)), 1, 0)
                End With
            End If

        Next

    End Sub
    ''' <summary>
    ''' Collects the offcuts of every used sheet, then shows them in a modal frmRetalhos for the
    ''' lot's product.
    ''' </summary>
    Private Sub Fill_Grid_Retalhos()
        DGridRetalhos.Rows.Clear()

        For K = 0 To (NoUsedSheets - 1)
            GetRetalhos(SheetInfo_Array(K))
        Next

        Dim Frmretalhos As New frmRetalhos

        For i = 0 To (DGridRetalhos.RowCount - 1)
            ' Cell values are copied into a new array for each row, because a DataGridViewRow can
            ' belong to only one grid.
            Frmretalhos.DGridRetalhos.Rows.Add(DGridRetalhos.Rows(i).Cells.Cast(Of DataGridViewCell).Select(
                                          Function(c) c.Value).ToArray())
        Next
        Frmretalhos.LabelX2.Text = lblProduto.Text
        ' ShowDialog blocks, so btnTerminar's database updates only start after this dialog is
        ' closed.
        Frmretalhos.ShowDialog()
        Frmretalhos.Dispose()
    End Sub

    ''' <summary>
    ''' After confirmation, records the lot as cut. It runs the updates in order on one connection:
    ''' CORTE work lines ready, order headers and lines executing, the lot marked cut, then sheet
    ''' stock and supplier stock decreased.
    ''' </summary>
    Private Sub btnTerminar_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles btnTerminar.Click
        Dim Resp
        Dim MyConnection As SqlConnection = Nothing
        Dim ConnString As String = My.Settings.BrirobexConnectionString
        Dim SQLCMD As SqlCommand
        Dim MSG As Boolean = False

        ' The lot code comes from column 1 of the first lot-line row. The grid must hold at least
        ' one row, or Rows.Item(0) throws.
        CodLote = LOTES_LNDataGridView.Rows.Item(0).Cells(1).Value

        MyConnection = New SqlConnection(ConnString)
        SQLCMD = New SqlCommand()

        Resp = MsgBox("Ao fechar esta janela marcar a optimização como cortada. Deseja continuar?", MsgBoxStyle.YesNo + MsgBoxStyle.Question, Application.ProductName())

        If Resp = MsgBoxResult.Yes Then

            ' The offcut dialog comes before any update and only for products whose DESPERDICIO
            ' flag is set.
            If PermiteReIntroduzStock(lblProduto.Text) = True Then Fill_Grid_Retalhos()

            'ACTUALIZAÇÃO DO ESTADO DOS CORTES--------------------------------
            With SQLCMD
                .CommandType = CommandType.Text
                ' The subquery finds the document lines of the lot's orders by matching order code
                ' and line number through LOTES_LN.
                .CommandText = "UPDATE DOCUMENTO_WORK_LN " & _
                                "SET Pronto = 1 " & _
                                "WHERE CODLINHADOCUMENTO IN " & _
                                "(SELECT DISTINCT dbo.DOCUMENTO_LN.Codigo_Auto " & _
                                "FROM dbo.DOCUMENTO_LN INNER JOIN " & _
                                "dbo.DOCUMENTO_CB ON dbo.DOCUMENTO_LN.Codigo = dbo.DOCUMENTO_CB.Codigo_Auto INNER JOIN " & _
                                "dbo.LOTES_LN ON dbo.DOCUMENTO_CB.Codigo = dbo.LOTES_LN.Cod_OP AND " & _
                                "dbo.DOCUMENTO_LN.Linha = dbo.LOTES_LN.Cod_Linha " & _
                                "WHERE (dbo.LOTES_LN.Cod_Lote = @CodLote )) AND CodWork = 'CORTE'"
                .Parameters.Clear()
                ' Concatenating with "" turns a Nothing code into an empty string before it
                ' becomes a parameter.
                .Parameters.AddWithValue("@CodLote", CodLote & "")
                .Connection = MyConnection
            End With
            ' This Try has no Catch. A failing statement leaves the earlier updates in place,
            ' Finally disposes the connection, the exception leaves the handler and Me.Close is
            ' skipped.
            Try
                MyConnection.Open()
                SQLCMD.ExecuteNonQuery()

                With SQLCMD
                    .CommandType = CommandType.Text
                    ' Same CORTE readiness update, applied to the second work-line table.
                    .CommandText = "UPDATE DOCUMENTO_WORK_LN_2 " & _
                                    "SET Pronto = 1 " & _
                                    "WHERE CODLINHADOCUMENTO IN " & _
                                    "(SELECT DISTINCT dbo.DOCUMENTO_LN.Codigo_Auto " & _
                                    "FROM dbo.DOCUMENTO_LN INNER JOIN " & _
                                    "dbo.DOCUMENTO_CB ON dbo.DOCUMENTO_LN.Codigo = dbo.DOCUMENTO_CB.Codigo_Auto INNER JOIN " & _
                                    "dbo.LOTES_LN ON dbo.DOCUMENTO_CB.Codigo = dbo.LOTES_LN.Cod_OP AND " & _
                                    "dbo.DOCUMENTO_LN.Linha = dbo.LOTES_LN.Cod_Linha " & _
                                    "WHERE (dbo.LOTES_LN.Cod_Lote = @CodLote )) AND CodWork = 'CORTE'"
                    .Parameters.Clear()
                    .Parameters.AddWithValue("@CodLote", CodLote & "")
                    .Connection = MyConnection
                End With
                SQLCMD.ExecuteNonQuery()

                With SQLCMD
                    .CommandType = CommandType.Text
                    ' Same CORTE readiness update, applied to the third work-line table.
                    .CommandText = "UPDATE DOCUMENTO_WORK_LN_3 " & _
                                    "SET Pronto = 1 " & _
                                    "WHERE CODLINHADOCUMENTO IN " & _
                                    "(SELECT DISTINCT dbo.DOCUMENTO_LN.Codigo_Auto " & _
                                    "FROM dbo.DOCUMENTO_LN INNER JOIN " & _
                                    "dbo.DOCUMENTO_CB ON dbo.DOCUMENTO_LN.Codigo = dbo.DOCUMENTO_CB.Codigo_Auto INNER JOIN " & _
                                    "dbo.LOTES_LN ON dbo.DOCUMENTO_CB.Codigo = dbo.LOTES_LN.Cod_OP AND " & _
                                    "dbo.DOCUMENTO_LN.Linha = dbo.LOTES_LN.Cod_Linha " & _
                                    "WHERE (dbo.LOTES_LN.Cod_Lote = @CodLote )) AND CodWork = 'CORTE'"
                    .Parameters.Clear()
                    .Parameters.AddWithValue("@CodLote", CodLote & "")
                    .Connection = MyConnection
                End With
                SQLCMD.ExecuteNonQuery()

                'ACTUALIZAÇÃO DO ESTADO DAS PEÇAS---------------------------------
                For i As Integer = 0 To (LOTES_LNDataGridView.RowCount - 1)
                    With SQLCMD
                        .CommandType = CommandType.Text
                        .CommandText = "UPDATE DOCUMENTO_CB " & _
                                        "SET DATA_INICIO = GETDATE(), " & _
                                        "EXECUTING = 1 " & _
                                        "WHERE CODIGO = @Codigo"
                        .Parameters.Clear()
                        .Parameters.AddWithValue("@Codigo", LOTES_LNDataGridView.Rows.Item(i).Cells(2).Value & "")
                        .Connection = MyConnection
                    End With
                    SQLCMD.ExecuteNonQuery()

                    With SQLCMD
                        .CommandType = CommandType.Text
                        ' Lines of product type PC are left out of the executing mark.
                        .CommandText = "UPDATE DOCUMENTO_LN " & _
                                        "SET EXECUTING = 1 WHERE TPPROD <> 'PC' AND " & _
                                        "CODIGO IN " & _
                                        "(SELECT CODIGO_AUTO FROM DOCUMENTO_CB " & _
                                        "WHERE CODIGO = @Codigo)"
                        .Parameters.Clear()
                        .Parameters.AddWithValue("@Codigo", LOTES_LNDataGridView.Rows.Item(i).Cells(2).Value & "")
                        .Connection = MyConnection
                    End With
                    SQLCMD.ExecuteNonQuery()
                Next

                'ACTUALIZAR O ESTADO DO LOTE
                With SQLCMD
                    .CommandType = CommandType.Text
                    .CommandText = "UPDATE LOTES_CB " & _
                                    "SET  Cortado = 1 " & _
                                    "WHERE Cod_Lote = @CodLote "
                    .Parameters.Clear()
                    .Parameters.AddWithValue("@CodLote", CodLote & "")
                    .Connection = MyConnection
                End With
                SQLCMD.ExecuteNonQuery()

                'ACTUALIZAÇÃO DO STOCK INDICADOR-----------------------------------------------------------------------------------
                For i As Integer = 0 To (NoUsedSheets - 1)
                    With SQLCMD
                        .CommandType = CommandType.Text
                        ' The stock row is matched by full size. Med_y is compared with width plus
                        ' getEsbX, and Med_x with length plus getEsbY; for example, width 3150
                        ' with getEsbX 60 matches Med_y 3210.
                        .CommandText = "update PRODUTOS set " & _
                                        "existencias = existencias - 1, " & _
                                        "existen_dispon = existen_dispon - 1 " & _
                                        "WHERE armazem = 'Armazém Chapa' and " & _
                                        "(Codigo = @Codigo) AND " & _
                                        "(Med_y = " & SheetInfo_Array(i).getWidth + SheetInfo_Array(i).getEsbX & ") AND (Med_x = " & SheetInfo_Array(i).getLength + SheetInfo_Array(i).getEsbY & ")"
                        .Parameters.Clear()
                        .Parameters.AddWithValue("@Codigo", lblProduto.Text & "")
                        .Connection = MyConnection
                    End With
                    SQLCMD.ExecuteNonQuery()

                    Dim CodFornecedorVidro As String = Get_CodForLote(CodeLoteV)
                    ' Val gives 0 for an empty or non-numeric supplier code, and in that case the
                    ' supplier stock is left as it is.
                    If Val(CodFornecedorVidro) > 0 Then
                        With SQLCMD
                            .CommandType = CommandType.Text
                            .CommandText = "SELECT dbo.PRODUTOS_FORNECEDORES.CodAuto " & _
                                                "FROM dbo.PRODUTOS INNER JOIN " & _
                                                "dbo.PRODUTOS_FORNECEDORES ON dbo.PRODUTOS.Cod_Auto = dbo.PRODUTOS_FORNECEDORES.CodPrdAuto " & _
                                                "WHERE (dbo.PRODUTOS_FORNECEDORES.CodFornecedor = @CodFornecedor) AND (dbo.PRODUTOS_FORNECEDORES.CodProduto = @Codigo) AND " & _
                                                "(dbo.PRODUTOS.Med_X = " & SheetInfo_Array(i).getLength + SheetInfo_Array(i).getEsbY & ") AND (dbo.PRODUTOS.Med_Y = " & SheetInfo_Array(i).getWidth + SheetInfo_Array(i).getEsbX & ")"
                            .Parameters.Clear()
                            .Parameters.AddWithValue("@CodFornecedor", CodFornecedorVidro & "")
                            .Parameters.AddWithValue("@Codigo", lblProduto.Text & "")
                            .Connection = MyConnection
                        End With
                        ' Chapa receives the CodAuto of the supplier product row with the same
                        ' product, supplier and sheet size. It is written as a quoted literal into
                        ' the next update.
                        Chapa = SQLCMD.ExecuteScalar()

                        With SQLCMD
                            .CommandType = CommandType.Text
                            .CommandText = "update PRODUTOS_FORNECEDORES set " & _
                                            "Stock = Stock - 1 " & _
                                            "WHERE CodAuto = " & "'" & CStr(Chapa) & "'"
                            .Parameters.Clear()
                            .Connection = MyConnection
                        End With
                        SQLCMD.ExecuteNonQuery()
                    End If

                Next

            Finally
                ' Dispose also closes the connection.
                MyConnection.Dispose()
            End Try

            ' The form closes only after every update above has completed.
            Me.Close()

        Else
            Return
        End If

    End Sub

    ''' <summary>
    ''' Returns the supplier code stored on the lot header. A DBNull value fails the string
    ''' conversion, shows the message and returns String.Empty.
    ''' </summary>
    Private Function Get_CodForLote(ByVal CodLote As String)
        Dim Codfornecedor As String = String.Empty
        Dim SQLCMD As SqlCommand
        Dim MyConnection As SqlConnection = Nothing
        Dim ConnString As String = My.Settings.BrirobexConnectionString

        Try
            MyConnection = New SqlConnection(ConnString)

            SQLCMD = New SqlCommand()
            With SQLCMD
                .CommandType = CommandType.Text
                .CommandText = "SELECT CODFORNECEDOR FROM LOTES_CB WHERE COD_LOTE = @CodLote"
                .Parameters.AddWithValue("@CodLote", CodLote & "")
                .Connection = MyConnection
            End With
            MyConnection.Open()
            Codfornecedor = SQLCMD.ExecuteScalar


        Catch ex As Exception
            MsgBox("Erro ao verificar código do fornecedor!", MsgBoxStyle.Exclamation, Application.ProductName.ToString)
        Finally
            MyConnection.Close()
        End Try

        Return Codfornecedor
    End Function

    Private Sub btnCancelar_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles btnCancelar.Click
        Me.Close()
    End Sub

    Private Sub Timer1_Tick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Timer1.Tick
        ' The pedal is polled on each tick.
        LerPortaLPT()
    End Sub

    ''' <summary>
    ''' Loads the lot's data, builds the sheet array and piece counts, sets the buttons for the
    ''' chosen mode, and draws sheet index 0 whole.
    ''' </summary>
    Private Sub fmOptiview_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Load
        ' The binding sources chain sheets, pieces, wastes and cuts to the lot's optimisation
        ' through the dataset's relations.
        Me.OptimizacoesTableAdapter.FillByLote(Me.BrirobexDataset.Optimizacoes, CodeLoteV)
        ' These tables are filled unfiltered. Only the relation-bound binding sources narrow them
        ' to the lot's optimisation.
        Me.SheetInfoTableAdapter.Fill(Me.BrirobexDataset.SheetInfo)
        Me.PieceTableAdapter.Fill(Me.BrirobexDataset.Piece)
        Me.WasteTableAdapter.Fill(Me.BrirobexDataset.Waste)
        Me.CutTableAdapter.Fill(Me.BrirobexDataset.Cut)
        Me.LOTES_LNTableAdapter.FillByCodigoLote(Me.BrirobexDataset.LOTES_LN, CInt(CodeLoteV))
        ' Under Mono a binding source loses the relation the designer names before its DataSource,
        ' and a hidden grid keeps the columns of the list it was first bound to, so both are bound
        ' again now that the dataset holds the lot.
        SheetInfoBindingSource.DataMember = "FK_SheetInfo_Optimizacoes"
        PieceBindingSource.DataMember = "FK_Piece_Optimizacoes"
        WasteBindingSource.DataMember = "FK_Waste_SheetInfo"
        CutBindingSource.DataMember = "FK_Cut_SheetInfo"
        For Each Grelha As DataGridView In New DataGridView() {SheetInfoDataGridView, PieceDataGridView, WasteDataGridView, CutDataGridView}
            Dim Origem As Object = Grelha.DataSource
            Grelha.DataSource = Nothing
            Grelha.DataSource = Origem
        Next

        lblLote.Text = CodeLoteV
        lblProduto.Text = GetProdutoFromLoteCB(CodeLoteV)
        Preenche_Lpedidos_GridFormas()
        SheetInfo_Array = Carrega_SheetInfo()
        ' NoUsedSheets is taken from the sheet grid's row count, so the grid and SheetInfo_Array
        ' must list the same sheets.
        NoUsedSheets = SheetInfoDataGridView.RowCount

        ' Draw reads the quantities of each piece from the slot of its sheet's index.
        For s As Integer = 0 To NoUsedSheets - 1
            Dim Indice As Integer = SheetInfo_Array(s).getSheetIndex
            ' The array grows to the highest sheet index seen. With UBound 2 and a sheet index of
            ' 4, ReDim Preserve extends it to 0–4 and keeps existing slots.
            If Indice > UBound(InfoLinhasVidros) Then ReDim Preserve InfoLinhasVidros(Indice)
            ReDim InfoLinhasVidros(Indice).ActualTotal(SheetInfo_Array(s).getNoPieces)
            ReDim InfoLinhasVidros(Indice).InicioFim(SheetInfo_Array(s).getNoPieces)
            Preenche_Quantidades(SheetInfo_Array(s))
        Next

        Configura_Botoes(My.Settings.Avanco_Chapa)
        btnFirst.Enabled = False
        btnPrevious.Enabled = False
        ' A single-sheet lot in sheet mode has nowhere to go forward.
        If My.Settings.Avanco_Chapa And NoUsedSheets = 1 Then
            btnNext.Enabled = False
            btnLast.Enabled = False
        End If
        ' Navigation starts on sheet index 0 with the 1-based Chapa_Actual at 1, matching the Draw
        ' call below.
        curentSheet = 0
        Chapa_Actual = 1
        Draw(SheetInfo_Array(0))
    End Sub

    ''' <summary>
    ''' Splits a sheet's CNC text into axis/value pairs, which the drawing shows in txtCnc.
    ''' </summary>
    Private Sub SepararCnc(ByVal Texto As String)
        Dim Separador As New FensaRia.FensaRia
        ' The results are read from the instance's CNC_Dados and NoCuttings_CNC after the call.
        Dim Separado As Object = Separador(Texto)
        CNC_Dados = Separador.CNC_Dados
        NoCuttings_CNC = Separador.NoCuttings_CNC
    End Sub

    ''' <summary>
    ''' Writes the lot's cutting file for the default cutting machine, through the exporter named
    ''' by its maker and model, into its folder.
    ''' </summary>
    Private Sub ToolStripButton5_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ToolStripButton5.Click
        Dim Maquina As New DataTable
        Dim Produto As New DataTable
        Dim MaquinaAdapter As New SqlDataAdapter("SELECT TOP 1 * FROM View_Maquinas WHERE Predefinicao = 1", My.Settings.BrirobexConnectionString)
        Dim ProdutoAdapter As New SqlDataAdapter("SELECT TOP 1 Espessura, Descricao FROM PRODUTOS WHERE Codigo = @Codigo", My.Settings.BrirobexConnectionString)
        ProdutoAdapter.SelectCommand.Parameters.AddWithValue("@Codigo", lblProduto.Text)
        MaquinaAdapter.Fill(Maquina)
        ProdutoAdapter.Fill(Produto)
        ' Both the default machine and the lot's product row are needed; without either, nothing
        ' is exported.
        If Maquina.Rows.Count = 0 Or Produto.Rows.Count = 0 Then
            MessageBoxEx.Show("Não existe máquina de corte predefinida ou produto do lote!", Application.ProductName, MessageBoxButtons.OK, MessageBoxIcon.Warning)
            Exit Sub
        End If

        Chapa_CodChapa = lblProduto.Text
        Chapa_Espessura = Val(Produto.Rows(0)("Espessura") & "")
        Dim Pasta As String = Maquina.Rows(0)("Pasta_OPT") & ""
        Dim Fabricante As String = Maquina.Rows(0)("DFabricante") & ""
        ' The exporter key is maker and model joined by an underscore, so Bavelloni with Syncro
        ' gives "Bavelloni_Syncro". TecnoMetal is keyed by the maker alone.
        Dim Modelo As String = Fabricante & "_" & Maquina.Rows(0)("Modelo")
        If Fabricante = "TecnoMetal" Then Modelo = Fabricante

        Dim Exportador As New FensaRia.FensaRia
        Exportador.infoSheet = SheetInfo_Array
        ' The index list covers 0 to NoUsedSheets - 1, which hands every used sheet to the
        ' exporter.
        ReDim Exportador.indexListaDeChapas(NoUsedSheets - 1)
        For c As Integer = 0 To NoUsedSheets - 1
            Exportador.indexListaDeChapas(c) = c
        Next

        Select Case Modelo
            Case "Turomas_Turomas"
                Exportador.Turomas_Turomas(lblchapa.Text, Pasta, CodeLoteV, NoUsedSheets, Chapa_Espessura, Chapa_CodChapa)
            Case "TecnoMetal"
                Exportador.TecnoMetal(lblchapa.Text, Pasta, CodeLoteV, NoUsedSheets, Chapa_Espessura, Chapa_CodChapa)
            Case "Bavelloni_Syncro"
                Exportador.Bavelloni_Syncro(lblchapa.Text, Pasta, CodeLoteV, NoUsedSheets, Chapa_Espessura, Chapa_CodChapa)
            Case "Bavelloni_REV372PR"
                Exportador.Bavelloni_REV372PR(lblchapa.Text, Pasta, CodeLoteV, NoUsedSheets, Chapa_Espessura, Chapa_CodChapa)
            Case "Intermac_Intermac"
                ' Intermac also receives the product description, the LowE value of the currently
                ' shown sheet and the application version.
                Exportador.Intermac_Intermac(lblchapa.Text, Pasta, CodeLoteV, NoUsedSheets, Chapa_Espessura, Chapa_CodChapa, _
                                             Produto.Rows(0)("Descricao") & "", inf_chapa(curentSheet).LowE, Application.ProductVersion)
            Case Else
                MessageBoxEx.Show("Não existe exportação para a máquina " & Modelo & "!", Application.ProductName, MessageBoxButtons.OK, MessageBoxIcon.Warning)
        End Select
    End Sub

    ''' <summary>
    ''' Holds the pedal state from the previous poll, so one press triggers a single Next.
    ''' </summary>
    Dim Pedal_Em_Baixo As Boolean = False

    ''' <summary>
    ''' With the pedal in use, a press (status bit 6, pin 10, going to 0) does what Next does,
    ''' once however long it is held.
    ''' </summary>
    Private Sub LerPortaLPT()
        ' The setting is compared as the text "True".
        If My.Settings.UsaPedal = "True" Then
            Dim Pressionado As Boolean = Pedal_Premido()
            ' Only the change from released to pressed clicks Next. Holding the pedal down keeps
            ' Pedal_Em_Baixo True, so no further clicks follow.
            If Pressionado And Not Pedal_Em_Baixo Then btnNext.PerformClick()
            Pedal_Em_Baixo = Pressionado
        End If
    End Sub

End Class
