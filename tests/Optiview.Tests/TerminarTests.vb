Imports System.Data.SqlClient
Imports System.Reflection

''' <summary>
''' Terminar and Cancelar on lot 1 as fmOptiview runs them: the question, the offcut dialog frmRetalhos when
''' the product allows stock re-entry, then the lot's work lines, orders, lot and stock in the database.
''' </summary>
Public Class TerminarTests

    Private Const Question As String = "Ao fechar esta janela marcar a optimização como cortada. Deseja continuar?"

    Public Sub New()
        ' The form's timer reads the pedal when it is in use.
        StandIn.Settings()("UsaPedal") = "False"
    End Sub

    ''' <summary>What the offcut dialog showed: its product and its rows (width, height, R, C).</summary>
    Private Class Offcuts
        Public Product As String
        Public Rows As New List(Of String)
    End Class

    ''' <summary>
    ''' Opens lot 1 and clicks <paramref name="button"/>; the question gets <paramref name="answer"/>, the offcut
    ''' dialog (if it opens) gets <paramref name="offcuts"/> and is kept in <paramref name="shown"/>. Returns the
    ''' dialogs answered; <paramref name="open"/> tells whether fmOptiview is still open.
    ''' </summary>
    Private Shared Function Click(button As Func(Of Optiview.fmOptiview, ToolStripButton), answer As String, ByRef open As Boolean,
                                  Optional offcuts As Action(Of Optiview.frmRetalhos) = Nothing, Optional shown As Offcuts = Nothing) As List(Of String)
        Dim answered As List(Of String) = Nothing
        Dim stillOpen As Boolean
        UiThread.Run(Sub()
                         Dim f As New Optiview.fmOptiview("1")
                         f.Show()
                         Using dialogs As New DialogAnswerer()
                             dialogs.Answer(AddressOf DialogAnswerer.IsMessageBox, DialogAnswerer.Click(answer))
                             If offcuts IsNot Nothing Then
                                 dialogs.Answer(Function(d) TypeOf d Is Optiview.frmRetalhos,
                                                Sub(d)
                                                    Dim r = DirectCast(d, Optiview.frmRetalhos)
                                                    shown.Product = r.LabelX2.Text
                                                    For Each row As DataGridViewRow In r.DGridRetalhos.Rows
                                                        shown.Rows.Add(String.Join(" ", row.Cells.Cast(Of DataGridViewCell).Select(Function(c) Shows(c))))
                                                    Next
                                                    offcuts(r)
                                                End Sub)
                             End If
                             button(f).PerformClick()
                             answered = dialogs.Answered
                         End Using
                         stillOpen = Not f.IsDisposed
                         If stillOpen Then f.Close()
                     End Sub)
        open = stillOpen
        Return answered
    End Function

    ''' <summary>What a cell shows: its text, or for a check box "x" when ticked and "-" when not.</summary>
    Private Shared Function Shows(c As DataGridViewCell) As String
        If TypeOf c IsNot DataGridViewCheckBoxCell Then Return CStr(c.FormattedValue)
        Return If(Ticked(DirectCast(c, DataGridViewCheckBoxCell)), "x", "-")
    End Function

    ''' <summary>Whether the check box is drawn ticked: it is drawn from a true Boolean or CheckState.Checked.</summary>
    Private Shared Function Ticked(c As DataGridViewCheckBoxCell) As Boolean
        Return (TypeOf c.Value Is Boolean AndAlso CBool(c.Value)) OrElse (TypeOf c.Value Is CheckState AndAlso CType(c.Value, CheckState) = CheckState.Checked)
    End Function

    ''' <summary>Clicks a check box cell as the mouse does (down and up on the box).</summary>
    Private Shared Sub Toggle(r As Optiview.frmRetalhos, row As Integer, column As String)
        Dim grid = r.DGridRetalhos
        Dim box = grid.GetCellDisplayRectangle(grid.Columns(column).Index, row, False)
        Dim at As New MouseEventArgs(MouseButtons.Left, 1, box.X + box.Width \ 2, box.Y + box.Height \ 2, 0)
        For Each name In {"OnMouseDown", "OnMouseUp", "OnMouseClick"}
            GetType(DataGridView).GetMethod(name, BindingFlags.NonPublic Or BindingFlags.Instance).Invoke(grid, {at})
        Next
    End Sub

    ''' <summary>Each row of the query, its columns joined by spaces.</summary>
    Private Shared Function Rows(db As StandIn, sql As String) As String()
        Dim found As New List(Of String)
        Using cn As New SqlConnection(db.ConnectionString), cmd As New SqlCommand(sql, cn)
            cn.Open()
            Using reader = cmd.ExecuteReader()
                While reader.Read()
                    found.Add(String.Join(" ", Enumerable.Range(0, reader.FieldCount).Select(Function(i) Convert.ToString(reader(i), Globalization.CultureInfo.InvariantCulture))))
                End While
            End Using
        End Using
        Return found.ToArray()
    End Function

    ''' <summary>The lot, its orders, their lines and work steps, and the product's stock, as text.</summary>
    Private Shared Function State(db As StandIn) As String
        Return String.Join(Environment.NewLine, {
            "SELECT Cod_Lote, Cortado FROM LOTES_CB ORDER BY Cod_Lote",
            "SELECT Codigo, EXECUTING, Data_Inicio FROM DOCUMENTO_CB ORDER BY Codigo_Auto",
            "SELECT Codigo_Auto, EXECUTING FROM DOCUMENTO_LN ORDER BY Codigo_Auto",
            "SELECT CodAuto, Pronto FROM DOCUMENTO_WORK_LN ORDER BY CodAuto",
            "SELECT CodAuto, Pronto FROM DOCUMENTO_WORK_LN_2 ORDER BY CodAuto",
            "SELECT CodAuto, Pronto FROM DOCUMENTO_WORK_LN_3 ORDER BY CodAuto",
            "SELECT Armazem, Med_X, Med_Y, Existencias, Existen_Dispon FROM PRODUTOS ORDER BY Cod_Auto",
            "SELECT CodAuto, Stock FROM PRODUTOS_FORNECEDORES ORDER BY CodAuto"}.SelectMany(Function(q) Rows(db, q)))
    End Function

    <Fact>
    Public Sub Terminar_Yes_MarksLotCutTakesSheetsOffStockAndCloses()
        Using db As New StandIn("Lote.sql", "TerminarTests.sql")
            Dim open As Boolean
            Dim shown As New Offcuts
            Dim answered = Click(Function(f) f.btnTerminar, "Yes", open, DialogAnswerer.Click("Cancelar"), shown)

            Assert.Equal(2, answered.Count)
            Assert.EndsWith(": " & Question, answered(0))
            Assert.Equal("Retalhos a reintroduzir em stock", answered(1))
            Assert.False(open)
            ' The CORTE steps of lot 1's lines (order lines 1 and 4), in all three work tables.
            Assert.Equal({"1 True", "2 False", "3 False", "4 True", "5 False"}, Rows(db, "SELECT CodAuto, Pronto FROM DOCUMENTO_WORK_LN ORDER BY CodAuto"))
            Assert.Equal({"1 True", "2 False"}, Rows(db, "SELECT CodAuto, Pronto FROM DOCUMENTO_WORK_LN_2 ORDER BY CodAuto"))
            Assert.Equal({"1 True", "2 False"}, Rows(db, "SELECT CodAuto, Pronto FROM DOCUMENTO_WORK_LN_3 ORDER BY CodAuto"))
            ' Lot 1's orders execute from now, with all their lines but the piece (PC); lot 2's order doesn't.
            Assert.Equal({"G-0012-1 True", "G-0013-1 True", "G-0014-1 False"}, Rows(db, "SELECT Codigo, EXECUTING FROM DOCUMENTO_CB ORDER BY Codigo_Auto"))
            Assert.Equal({"G-0012-1", "G-0013-1"}, Rows(db, "SELECT Codigo FROM DOCUMENTO_CB WHERE Data_Inicio IS NOT NULL ORDER BY Codigo_Auto"))
            Assert.Equal({"1 True", "2 True", "3 False", "4 True", "5 False"}, Rows(db, "SELECT Codigo_Auto, EXECUTING FROM DOCUMENTO_LN ORDER BY Codigo_Auto"))
            Assert.Equal({"1 True", "2 True", "3 False"}, Rows(db, "SELECT Cod_Lote, Cortado FROM LOTES_CB ORDER BY Cod_Lote"))
            ' Two 3210 x 2250 sheets off the sheet warehouse and off supplier 7's stock; no offcut into stock.
            Assert.Equal({"Armazém Chapa 3210 2250 8 8", "Armazém Chapa 2550 1605 5 5", "Armazém Retalhos 1000 1000 4 4", "Armazém Retalhos 1150 1190 2 2"},
                         Rows(db, "SELECT Armazem, Med_X, Med_Y, Existencias, Existen_Dispon FROM PRODUTOS ORDER BY Cod_Auto"))
            Assert.Equal({"1 18", "2 20"}, Rows(db, "SELECT CodAuto, Stock FROM PRODUTOS_FORNECEDORES ORDER BY CodAuto"))
        End Using
    End Sub

    <Fact>
    Public Sub TerminarAnsweredNo_StaysOpen_AndCancelarCloses_ChangingNothing()
        Using db As New StandIn("Lote.sql", "TerminarTests.sql")
            Dim before = State(db)
            Dim open As Boolean

            Dim answered = Click(Function(f) f.btnTerminar, "No", open)
            Assert.Equal(1, answered.Count)
            Assert.EndsWith(": " & Question, answered(0))
            Assert.True(open)
            Assert.Equal(before, State(db))

            answered = Click(Function(f) f.btnCancelar, "Yes", open)
            Assert.Empty(answered)
            Assert.False(open)
            Assert.Equal(before, State(db))
        End Using
    End Sub

    <Fact>
    Public Sub Terminar_OffersOffcutsOfTheMinimumsEitherWay_AndSavesTickedOnesIntoStock()
        Using db As New StandIn("Lote.sql", "TerminarTests.sql")
            Dim open As Boolean
            Dim shown As New Offcuts
            ' The third offcut goes back as a sheet (C) instead of an offcut (R).
            Dim answered = Click(Function(f) f.btnTerminar, "Yes", open,
                                 Sub(r)
                                     Toggle(r, 2, "Retalho")
                                     Toggle(r, 2, "SChapa")
                                     ' Clicking Gravar takes the focus off the grid first.
                                     r.btnGravar.Focus()
                                     DialogAnswerer.Click("Gravar")(r)
                                 End Sub, shown)

            Assert.Equal(2, answered.Count)
            Assert.Equal("VD4", shown.Product)
            ' 1000 x 800 (sheet 2) is under the minimums 1000 x 900 either way.
            Assert.Equal({"1000 2190 x -", "1150 1190 x -", "2150 2190 x -"}, shown.Rows)
            ' A new offcut row 1000 x 2190, one more 1150 x 1190 offcut, a new sheet row 2150 x 2190.
            Assert.Equal({"VD4 Armazém Chapa 3210 2250 8 8 Float incolor 4 mm 4",
                          "VD4 Armazém Chapa 2550 1605 5 5 Float incolor 4 mm 4",
                          "VD4 Armazém Retalhos 1000 1000 4 4 Float incolor 4 mm 4",
                          "VD4 Armazém Retalhos 1150 1190 3 3 Float incolor 4 mm 4",
                          "VD4 Armazém Retalhos 1000 2190 1 1 Float incolor 4 mm 4",
                          "VD4 Armazém Chapa 2150 2190 1 1 Float incolor 4 mm 4"},
                         Rows(db, "SELECT Codigo, Armazem, Med_X, Med_Y, Existencias, Existen_Dispon, Descricao, Espessura FROM PRODUTOS ORDER BY Cod_Auto"))
        End Using
    End Sub

    <Fact>
    Public Sub Terminar_WithoutStockReentry_ShowsNoOffcutDialog()
        Using db As New StandIn("Lote.sql", "TerminarTests.sql")
            db.Execute("UPDATE PRODUTOS SET Desperdicio = 0 WHERE Codigo = 'VD4'")
            Dim open As Boolean

            Dim answered = Click(Function(f) f.btnTerminar, "Yes", open)

            Assert.Equal(1, answered.Count)
            Assert.EndsWith(": " & Question, answered(0))
            Assert.False(open)
        End Using
    End Sub

End Class
