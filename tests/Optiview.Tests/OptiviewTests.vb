Imports System.Reflection

''' <summary>
''' fmOptiview as the program opens it: its Load draws a lot's first sheet; First, Previous, Next and
''' Last move through the lot by sheet or, with Avanco_Chapa off, by the sheet's full-width cuts;
''' MostraQtd numbers a line's pieces over the sheets; the foot pedal does what Next does.
''' </summary>
Public Class OptiviewTests

    ' The options the drawing and the navigation read.
    Private Shared Sub Options(avancoChapa As Boolean, usaPedal As String)
        Dim settings = StandIn.Settings()
        settings("Avanco_Chapa") = avancoChapa
        settings("UsaPedal") = usaPedal
        settings("MostraQtd") = True
        settings("MostraFimPedido") = False
        settings("Mostra_Medidas") = True
        settings("Mostra_Numeracao") = True
    End Sub

    Private Shared Function Field(form As Optiview.fmOptiview, name As String) As Object
        Return GetType(Optiview.fmOptiview).GetField(name, BindingFlags.NonPublic Or BindingFlags.Instance).GetValue(form)
    End Function

    Private Shared Function Wastes(form As Optiview.fmOptiview) As String()
        Return form.lbWaste.Items.Cast(Of Object).Select(Function(w) w.ToString()).ToArray()
    End Function

    ' First, Previous, Next, Last enabled.
    Private Shared Function Buttons(form As Optiview.fmOptiview) As Boolean()
        Return {form.btnFirst.Enabled, form.btnPrevious.Enabled, form.btnNext.Enabled, form.btnLast.Enabled}
    End Function

    ' Lets the message loop (and so Timer1, every 500 ms) run for a while.
    Private Shared Sub Pump(milliseconds As Integer)
        Dim until As DateTime = DateTime.Now.AddMilliseconds(milliseconds)
        While DateTime.Now < until
            Application.DoEvents()
            Threading.Thread.Sleep(20)
        End While
    End Sub

    <Fact>
    Public Sub Open_DrawsFirstSheetOfLot()
        Using db As New StandIn("Lote.sql")
            Options(True, "False")
            UiThread.Run(Sub()
                             Using form As New Optiview.fmOptiview("1")
                                 form.Show()
                                 Assert.Equal("1", form.lblLote.Text)
                                 Assert.Equal("VD4", form.lblProduto.Text)
                                 Assert.Equal("1/2", form.lblchapa.Text)
                                 Assert.Equal("3210 x 2250", form.lblLenxWid.Text)
                                 Assert.Equal("21.46 %", form.tbUtilizedSurface.Text)
                                 Assert.Equal({"1000x2190", "1150x1190"}, Wastes(form))
                                 ' L0C2000L1C500L0C1000L1C600: axis letters and the tenths of mm in hex.
                                 Assert.Equal("X4E20Y1388X2710Y1770", form.txtCnc.Text)
                                 Assert.NotNull(form.Picture1.Image)
                                 Assert.Equal({False, False, True, True}, Buttons(form))
                                 ' The 1000 x 500 pieces' width label is as wide as "1000", not as "500".
                                 Dim widthLabel = form.Controls.OfType(Of Control)().First(Function(c) c.Text = "1000")
                                 Using bmp As New Bitmap(1, 1), g As Graphics = Graphics.FromImage(bmp)
                                     Assert.Equal(CInt(g.MeasureString("1000", widthLabel.Font).Width), widthLabel.Width)
                                 End Using
                                 form.Close()
                             End Using
                         End Sub)
        End Using
    End Sub

    <Fact>
    Public Sub SheetBySheet_NextPreviousLastFirst()
        Using db As New StandIn("Lote.sql")
            Options(True, "False")
            UiThread.Run(Sub()
                             Using form As New Optiview.fmOptiview("1")
                                 form.Show()
                                 form.btnNext.PerformClick()
                                 Assert.Equal("2/2", form.lblchapa.Text)
                                 Assert.Equal("7.25 %", form.tbUtilizedSurface.Text)
                                 Assert.Equal({"2150x2190", "1000x800"}, Wastes(form))
                                 Assert.Equal("X2710Y1388", form.txtCnc.Text)
                                 Assert.Equal({True, True, False, False}, Buttons(form))

                                 form.btnPrevious.PerformClick()
                                 Assert.Equal("1/2", form.lblchapa.Text)
                                 Assert.Equal({"1000x2190", "1150x1190"}, Wastes(form))
                                 Assert.Equal({False, False, True, True}, Buttons(form))

                                 form.btnLast.PerformClick()
                                 Assert.Equal("2/2", form.lblchapa.Text)
                                 Assert.Equal({True, True, False, False}, Buttons(form))

                                 form.btnFirst.PerformClick()
                                 Assert.Equal("1/2", form.lblchapa.Text)
                                 Assert.Equal({False, False, True, True}, Buttons(form))
                                 form.Close()
                             End Using
                         End Sub)
        End Using
    End Sub

    ' Sheet 1 is cut by a right-side machine (its first cut's X is above its last's): Next first
    ' shows the sheet to its length, then its full-width cuts from the right, then the next sheet.
    <Fact>
    Public Sub ByXSection_NextStepsThroughFullWidthCutsThenNextSheet()
        Using db As New StandIn("Lote.sql")
            Options(False, "False")
            UiThread.Run(Sub()
                             Using form As New Optiview.fmOptiview("1")
                                 form.Show()
                                 Assert.Equal({False, False, True, False}, Buttons(form))
                                 Dim steps As New List(Of String)
                                 For i As Integer = 1 To 4
                                     form.btnNext.PerformClick()
                                     steps.Add(form.lblchapa.Text & " " & CStr(Field(form, "Current_X")))
                                 Next
                                 Assert.Equal({"1/2 3150", "1/2 2000", "1/2 1000", "2/2 0"}, steps)
                                 ' The last sheet's end disables Next.
                                 form.btnNext.PerformClick()
                                 Assert.False(form.btnNext.Enabled)
                                 form.btnPrevious.PerformClick()
                                 Assert.Equal("1/2", form.lblchapa.Text)
                                 form.Close()
                             End Using
                         End Sub)
        End Using
    End Sub

    ' Sheet 2 made to hold a 20 x 10 piece, a few pixels across, and trims of 60 along X (EsbY) but
    ' 10 along Y (EsbX): both ways of moving draw it, with its full size 3210 x 2200.
    <Theory>
    <InlineData(True)>
    <InlineData(False)>
    Public Sub TinyPieceAndUnequalTrims_SheetStillDraws(avancoChapa As Boolean)
        Using db As New StandIn("Lote.sql")
            db.Execute("UPDATE Piece SET BottomX = 20, BottomY = 10 WHERE ID_Piece = 4")
            db.Execute("UPDATE SheetInfo SET EsbX = 10 WHERE ID_Sheet_Info = 2")
            Options(avancoChapa, "False")
            UiThread.Run(Sub()
                             Using form As New Optiview.fmOptiview("1")
                                 form.Show()
                                 While form.lblchapa.Text <> "2/2"
                                     form.btnNext.PerformClick()
                                 End While
                                 Assert.Equal("3210 x 2200", form.lblLenxWid.Text)
                                 If Not avancoChapa Then
                                     ' The next step shows the sheet by its cuts (Draw_X_Em_X).
                                     form.btnNext.PerformClick()
                                     Assert.Equal("3210 x 2200", form.lblLenxWid.Text)
                                 End If
                                 form.Close()
                             End Using
                         End Sub)
        End Using
    End Sub

    ' Line G-0012-1/1 has three plain pieces, two on sheet 1 and one on sheet 2; the shaped piece
    ' of G-0013-1 is not counted.
    <Fact>
    Public Sub MostraQtd_NumbersLinePiecesAcrossSheets()
        Using db As New StandIn("Lote.sql")
            Options(True, "False")
            UiThread.Run(Sub()
                             Using form As New Optiview.fmOptiview("1")
                                 form.Show()
                                 Dim perSheet = CType(Field(form, "InfoLinhasVidros"), Optiview.fmOptiview.InfoTotal_Vidros())
                                 Assert.Equal({"1/3", "2/3", ""}, perSheet(0).ActualTotal.Take(3).Select(Function(q) q & "").ToArray())
                                 Assert.Equal("3/3", perSheet(1).ActualTotal(0))
                                 form.Close()
                             End Using
                         End Sub)
        End Using
    End Sub

    ' The pedal pulls status bit 6 of the parallel port to 0 while pressed (0xBF); released reads 0xFF.
    <Fact>
    Public Sub Pedal_PressAdvancesOnceWhileHeld_OnlyWhenInUse()
        Dim pedal As String = Path.GetTempFileName()
        File.WriteAllText(pedal, "0xFF")
        Environment.SetEnvironmentVariable("INPOUT32_STATE", pedal)
        Try
            Using db As New StandIn("Lote.sql", "OptiviewTests.sql")
                Options(True, "True")
                UiThread.Run(Sub()
                                 Using form As New Optiview.fmOptiview("4")
                                     form.Show()
                                     Pump(700)
                                     Assert.Equal("1/3", form.lblchapa.Text)
                                     File.WriteAllText(pedal, "0xBF")
                                     Pump(1500)
                                     Assert.Equal("2/3", form.lblchapa.Text)
                                     File.WriteAllText(pedal, "0xFF")
                                     Pump(700)
                                     File.WriteAllText(pedal, "0xBF")
                                     Pump(700)
                                     Assert.Equal("3/3", form.lblchapa.Text)

                                     File.WriteAllText(pedal, "0xFF")
                                     Pump(700)
                                     StandIn.Settings()("UsaPedal") = "False"
                                     form.btnFirst.PerformClick()
                                     File.WriteAllText(pedal, "0xBF")
                                     Pump(1500)
                                     Assert.Equal("1/3", form.lblchapa.Text)
                                     form.Close()
                                 End Using
                             End Sub)
            End Using
        Finally
            StandIn.Settings()("UsaPedal") = "False"
            Environment.SetEnvironmentVariable("INPOUT32_STATE", Nothing)
            File.Delete(pedal)
        End Try
    End Sub

End Class
