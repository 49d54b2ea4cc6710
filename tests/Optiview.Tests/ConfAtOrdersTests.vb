Imports System.Data.SqlClient
Imports System.Reflection

''' <summary>
''' ConfAtOrders as Principal opens it: the open production orders ("Auto": TIPO_DOC 3, any other: 4 and 5),
''' the lines of the chosen order, and the codes scanned into "Confirmar" and "A executar".
''' </summary>
Public Class ConfAtOrdersTests

    ' Opens the form for the given kind of orders on the UI thread, runs body with it and closes it.
    Private Shared Sub WithForm(kind As String, body As Action(Of Optiview.ConfAtOrders))
        ' The form is built and shown on the UI thread because Send reads each control's Handle
        ' and calls WndProc directly, and both must happen on the thread that owns the window. By
        ' the time Show returns, both grids are already filled, so body can assert on them
        ' straight away.
        UiThread.Run(Sub()
                         Dim f As New Optiview.ConfAtOrders(kind)
                         f.Show()
                         Try
                             body(f)
                         Finally
                             ' Closing in Finally means a failed assertion in body still closes
                             ' the form before the next test opens its own.
                             f.Close()
                         End Try
                     End Sub)
    End Sub

    ''' <summary>
    ''' WndProc is Protected, so it is reached through reflection. It is looked up once on Control,
    ''' and Invoke dispatches to the override of the control it is called on, such as the TextBox or
    ''' the DataGridView.
    ''' </summary>
    Private Shared ReadOnly WndProc As MethodInfo = GetType(Control).GetMethod("WndProc", BindingFlags.NonPublic Or BindingFlags.Instance)

    Private Shared Sub Send(c As Control, msg As Integer, wParam As Integer, lParam As Integer)
        ' Calling WndProc directly handles the message at once, without the message queue, so its
        ' effects (a database write, a grid reload) are visible as soon as Send returns.
        WndProc.Invoke(c, {Message.Create(c.Handle, msg, New IntPtr(wParam), New IntPtr(lParam))})
    End Sub

    ' Types the code into the scan box and presses Enter, as the barcode reader does: each key reaches the
    ' box's text field as a character message (WM_CHAR).
    Private Shared Sub Scan(box As ToolStripTextBox, code As String)
        ' The trailing vbCr sends Enter (13) last, and that is what makes the box act on the code.
        ' For example, "OF3002" becomes seven messages: O, F, 3, 0, 0, 2 and 13.
        For Each c In code & vbCr
            ' &H102 is WM_CHAR, with AscW giving the character code as wParam. It goes to
            ' box.TextBox, the hosted TextBox, because a ToolStripTextBox has no window of its
            ' own.
            Send(box.TextBox, &H102, AscW(c), 0)
        Next
    End Sub

    ' Clicks the left mouse button on the order's Codigo cell (WM_LBUTTONDOWN, WM_LBUTTONUP).
    Private Shared Sub ClickOrder(grid As DataGridView, row As Integer)
        ' The rectangle is in the grid's client coordinates. For a row that is not displayed it is
        ' empty, and the click would land at 0,0.
        Dim r = grid.GetCellDisplayRectangle(grid.Columns("Codigo").Index, row, False)
        ' The lParam of a mouse message holds y in the high word and x in the low word. For
        ' example, Left 40, Width 100, Top 22, Height 22 gives x 90 and y 33, so 33 << 16 Or 90 =
        ' 2162778.
        Dim at = (r.Top + r.Height \ 2) << 16 Or (r.Left + r.Width \ 2)
        ' &H201 is WM_LBUTTONDOWN with wParam 1 (left button held), and &H202 is WM_LBUTTONUP with
        ' no buttons. Together they make a full click, which moves the current row and with it the
        ' lines grid.
        Send(grid, &H201, 1, at)
        Send(grid, &H202, 0, at)
    End Sub

    Private Shared Function Column(grid As DataGridView, name As String) As String()
        ' Values come in the grid's display order, so an assertion on this array checks the order
        ' as well as the content.
        Return grid.Rows.Cast(Of DataGridViewRow).Select(Function(r) r.Cells(name).Value.ToString()).ToArray()
    End Function

    ' Pronto and Executing of one row, e.g. "1 0".
    Private Shared Function Flags(db As StandIn, table As String, key As String, id As Integer) As String
        ' Both flags go into one string so that a single Assert.Equal checks them together; bit
        ' columns cast to varchar give "1" or "0", so Pronto 1 and Executing 0 read "1 0". The
        ' table, key and id are pasted into the SQL, so callers pass only the fixed names used in
        ' this file.
        Return db.Scalar("SELECT CAST(Pronto AS varchar) + ' ' + CAST(Executing AS varchar) FROM " & table & " WHERE " & key & " = " & id).ToString()
    End Function

    <Fact>
    Public Sub Auto_ListsOpenOrdersNewestFirst_ClickShowsLines_RefreshReloads()
        Using db As New StandIn("ConfAtOrdersTests.sql")
            WithForm("Auto", Sub(f)
                                 ' Newest first puts OF-3002 above OF-3001. Without any click, the
                                 ' lines grid already shows the first order's lines.
                                 Assert.Equal({"OF-3002", "OF-3001"}, Column(f.ORDEM_PROD_CBDataGridView, "Codigo"))
                                 Assert.Equal({"*L3002-1*", "*L3002-2*"}, Column(f.ORDEM_PROD_LNDataGridView, "CBarras"))

                                 ' Row 1 is the second row, OF-3001.
                                 ClickOrder(f.ORDEM_PROD_CBDataGridView, 1)
                                 Assert.Equal({"*L3001-1*", "*L3001-2*"}, Column(f.ORDEM_PROD_LNDataGridView, "CBarras"))

                                 db.Execute("INSERT INTO DOCUMENTO_CB (Codigo_Auto, Codigo, CBarras, Tipo_Doc, DataEmissao, Pronto, Executing) VALUES (7, 'OF-3003', '*OF3003*', 3, '2026-12-10', 0, 0)")
                                 db.Execute("UPDATE DOCUMENTO_CB SET Pronto = 1 WHERE Codigo_Auto = 1")
                                 ' The inserted order and the ready flag show up only after this
                                 ' refresh. Afterwards OF-3003 leads the list, and OF-3001
                                 ' (Codigo_Auto 1, now Pronto = 1) is gone.
                                 f.ToolStripButton2.PerformClick()
                                 Assert.Equal({"OF-3003", "OF-3002"}, Column(f.ORDEM_PROD_CBDataGridView, "Codigo"))
                             End Sub)
        End Using
    End Sub

    <Fact>
    Public Sub Manual_ListsOpenOrdersOfTypes4And5NewestFirst()
        Using db As New StandIn("ConfAtOrdersTests.sql")
            WithForm("Manual", Sub(f)
                                   ' Manual shows types 4 and 5 together, again newest first.
                                   Assert.Equal({"OM-5001", "OM-4001"}, Column(f.ORDEM_PROD_CBDataGridView, "Codigo"))
                                   ClickOrder(f.ORDEM_PROD_CBDataGridView, 1)
                                   Assert.Equal({"*L4001-1*"}, Column(f.ORDEM_PROD_LNDataGridView, "CBarras"))
                               End Sub)
        End Using
    End Sub

    <Fact>
    Public Sub Confirmar_Line_ReadiesLineAndWorkLines_LastLineReadiesOrder()
        Using db As New StandIn("ConfAtOrdersTests.sql")
            WithForm("Auto", Sub(f)
                                 ' The lower-case code without asterisks still matches CBarras
                                 ' "*L3001-1*", so matching ignores case and the asterisks.
                                 Scan(f.txtConfCodigo, "l3001-1")
                                 Assert.Equal("", f.txtConfCodigo.Text)
                                 ' The line and its rows in the three work-line tables become
                                 ' ready and not executing.
                                 Assert.Equal({"1 0", "1 0", "1 0", "1 0"}, {Flags(db, "DOCUMENTO_LN", "Codigo_Auto", 1), Flags(db, "DOCUMENTO_WORK_LN", "CodAuto", 1),
                                                                             Flags(db, "DOCUMENTO_WORK_LN_2", "CodAuto", 1), Flags(db, "DOCUMENTO_WORK_LN_3", "CodAuto", 1)})
                                 ' The order's other line is untouched. The order itself stays
                                 ' open but is now executing ("0 1"), so it stays in the list.
                                 Assert.Equal({"0 0", "0 0", "0 1"}, {Flags(db, "DOCUMENTO_LN", "Codigo_Auto", 2), Flags(db, "DOCUMENTO_WORK_LN", "CodAuto", 2),
                                                                      Flags(db, "DOCUMENTO_CB", "Codigo_Auto", 1)})
                                 Assert.Equal({"OF-3002", "OF-3001"}, Column(f.ORDEM_PROD_CBDataGridView, "Codigo"))

                                 ' Confirming the order's last open line readies the order, sets
                                 ' its Data_Conclusao to today and drops it from the list.
                                 Scan(f.txtConfCodigo, "L3001-2")
                                 Assert.Equal({"1 0", "1 0", "1 0"}, {Flags(db, "DOCUMENTO_LN", "Codigo_Auto", 2), Flags(db, "DOCUMENTO_WORK_LN", "CodAuto", 2),
                                                                      Flags(db, "DOCUMENTO_CB", "Codigo_Auto", 1)})
                                 Assert.Equal(Date.Today, CDate(db.Scalar("SELECT Data_Conclusao FROM DOCUMENTO_CB WHERE Codigo_Auto = 1")).Date)
                                 Assert.Equal({"OF-3002"}, Column(f.ORDEM_PROD_CBDataGridView, "Codigo"))
                             End Sub)
        End Using
    End Sub

    <Fact>
    Public Sub Confirmar_Order_ReadiesAllItsLinesAndTheOrder()
        Using db As New StandIn("ConfAtOrdersTests.sql")
            WithForm("Auto", Sub(f)
                                 ' Scanning an order code readies both its lines (Codigo_Auto 3
                                 ' and 4), their work lines and the order itself in one step.
                                 Scan(f.txtConfCodigo, "OF3002")
                                 Assert.Equal({"1 0", "1 0", "1 0", "1 0"}, {Flags(db, "DOCUMENTO_LN", "Codigo_Auto", 3), Flags(db, "DOCUMENTO_LN", "Codigo_Auto", 4),
                                                                             Flags(db, "DOCUMENTO_WORK_LN_2", "CodAuto", 2), Flags(db, "DOCUMENTO_CB", "Codigo_Auto", 2)})
                                 Assert.Equal(Date.Today, CDate(db.Scalar("SELECT Data_Conclusao FROM DOCUMENTO_CB WHERE Codigo_Auto = 2")).Date)
                                 ' OF-3001 keeps the "0 1" it starts with, so only the scanned
                                 ' order changes.
                                 Assert.Equal("0 1", Flags(db, "DOCUMENTO_CB", "Codigo_Auto", 1))
                                 Assert.Equal({"OF-3001"}, Column(f.ORDEM_PROD_CBDataGridView, "Codigo"))
                             End Sub)
        End Using
    End Sub

    <Fact>
    Public Sub AExecutar_OrderOrLine_MarksThemExecuting()
        Using db As New StandIn("ConfAtOrdersTests.sql")
            WithForm("Manual", Sub(f)
                                   ' "A executar" on an order code sets Executing and Data_Inicio
                                   ' but leaves Pronto at 0.
                                   Scan(f.txtExecCodigo, "OM5001")
                                   Assert.Equal("0 1", Flags(db, "DOCUMENTO_CB", "Codigo_Auto", 5))
                                   Assert.Equal(Date.Today, CDate(db.Scalar("SELECT Data_Inicio FROM DOCUMENTO_CB WHERE Codigo_Auto = 5")).Date)

                                   ' A line code marks the line executing and, through it, its
                                   ' order (Codigo_Auto 4, OM-4001), which also gets today as its
                                   ' start.
                                   Scan(f.txtExecCodigo, "L4001-1")
                                   Assert.Equal("", f.txtExecCodigo.Text)
                                   Assert.Equal({"0 1", "0 1"}, {Flags(db, "DOCUMENTO_LN", "Codigo_Auto", 5), Flags(db, "DOCUMENTO_CB", "Codigo_Auto", 4)})
                                   Assert.Equal(Date.Today, CDate(db.Scalar("SELECT Data_Inicio FROM DOCUMENTO_CB WHERE Codigo_Auto = 4")).Date)
                                   ' The grid's Ex column shows both orders executing without a
                                   ' refresh.
                                   Assert.Equal({"True", "True"}, Column(f.ORDEM_PROD_CBDataGridView, "Ex"))

                                   ' A further line of an order already executing keeps the order's start.
                                   db.Execute("UPDATE DOCUMENTO_CB SET Data_Inicio = '2026-12-01 08:00:00' WHERE Codigo_Auto = 1")
                                   Scan(f.txtExecCodigo, "L3001-2")
                                   ' The start is compared with its time as well, so any
                                   ' overwrite, even one made on the same day, fails.
                                   Assert.Equal(#12/1/2026 8:00:00 AM#, CDate(db.Scalar("SELECT Data_Inicio FROM DOCUMENTO_CB WHERE Codigo_Auto = 1")))
                               End Sub)
        End Using
    End Sub

    ' Every order's and line's state, to see that nothing changed.
    Private Shared Function State(db As StandIn) As String
        Dim text As New Text.StringBuilder
        ' State reads through its own connection, independent of the form.
        Using cn As New SqlConnection(db.ConnectionString)
            cn.Open()
            For Each query In {"SELECT Codigo_Auto, Pronto, Executing, Data_Conclusao, Data_Inicio FROM DOCUMENTO_CB",
                             "SELECT Codigo_Auto, Pronto, Executing FROM DOCUMENTO_LN", "SELECT CodAuto, Pronto, Executing FROM DOCUMENTO_WORK_LN",
                             "SELECT CodAuto, Pronto, Executing FROM DOCUMENTO_WORK_LN_2", "SELECT CodAuto, Pronto, Executing FROM DOCUMENTO_WORK_LN_3"}
                Using cmd As New SqlCommand(query, cn), r = cmd.ExecuteReader()
                    While r.Read()
                        For i = 0 To r.FieldCount - 1
                            ' DBNull appends as empty text, so null dates take part in the
                            ' comparison too.
                            text.Append(r(i)).Append(" ")
                        Next
                        text.AppendLine()
                    End While
                End Using
            Next
        End Using
        Return text.ToString()
    End Function

    <Fact>
    Public Sub UnknownCodes_ChangeNothing()
        Using db As New StandIn("ConfAtOrdersTests.sql")
            ' State is taken before the form opens, so anything the form writes while loading also
            ' counts as a change.
            Dim before = State(db)
            Dim answered As List(Of String) = Nothing
            WithForm("Auto", Sub(f)
                                 ' Any message box is answered with OK, so the test cannot hang,
                                 ' and every box is recorded in Answered.
                                 Using dialogs As New DialogAnswerer()
                                     dialogs.Answer(AddressOf DialogAnswerer.IsMessageBox, DialogAnswerer.Click("OK"))
                                     ' Unknown codes are tried in both line and order form, in
                                     ' both boxes.
                                     Scan(f.txtConfCodigo, "L9999-1")
                                     Scan(f.txtConfCodigo, "OF9999")
                                     Scan(f.txtExecCodigo, "OF9999")
                                     Scan(f.txtExecCodigo, "L9999-1")
                                     answered = dialogs.Answered
                                 End Using
                                 Assert.Equal({"OF-3002", "OF-3001"}, Column(f.ORDEM_PROD_CBDataGridView, "Codigo"))
                             End Sub)
            ' An empty list means the unknown codes raised no message box at all.
            Assert.Empty(answered)
            Assert.Equal(before, State(db))
        End Using
    End Sub

End Class
