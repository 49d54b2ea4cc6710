Imports System.Reflection

''' <summary>
''' Configuracoes: the display options, pedal use and mode and the seven drawing colours, saved into My.Settings
''' (ToolStripButton1, its "gravadas com sucesso" message answered), and an open fmOptiview following them.
''' </summary>
Public Class ConfiguracoesTests

    ''' <summary>A mouse click on a control, as its Click (and a check box's or radio button's own toggle) sees it.</summary>
    Private Shared Sub Click(c As Control)
        ' OnClick is Protected, so reflection on Control reaches it. Invoke runs the override of
        ' the clicked control's own type, the one that toggles a check box or checks a radio
        ' button.
        GetType(Control).GetMethod("OnClick", BindingFlags.NonPublic Or BindingFlags.Instance).Invoke(c, {EventArgs.Empty})
    End Sub

    ''' <summary>A left mouse click on a palette swatch.</summary>
    Private Shared Sub ClickSwatch(swatch As TextBox)
        ' The click is the left button, once, at point (5,5) inside the swatch, which is what a
        ' MouseClick handler reads.
        GetType(Control).GetMethod("OnMouseClick", BindingFlags.NonPublic Or BindingFlags.Instance) _
            .Invoke(swatch, {New MouseEventArgs(MouseButtons.Left, 1, 5, 5, 0)})
    End Sub

    Private Shared Function Previews(c As Optiview.Configuracoes) As Integer()
        ' Colours are compared as ARGB integers because Color equality also compares the colour's
        ' name, so Color.White would not equal the same value built from its ARGB number.
        Return {c.Txt_Contador, c.TxtOF, c.TxtMedidas, c.TxtVidro_Inicio, c.TxtVidro_Fim, c.TxtDesp_Inicio, c.TxtDesp_Fim} _
            .Select(Function(t) t.BackColor.ToArgb()).ToArray()
    End Function

    ''' <summary>
    ''' Index i refers to the same colour in ColourSettings, the targets, the swatches and Previews,
    ''' so these orders must stay aligned.
    ''' </summary>
    Private Shared ReadOnly ColourSettings As String() = {"Cor_Contador", "Cor_OF", "Cor_Medidas", "Cor_Vidro_Inicio", "Cor_Vidro_Fim", "Cor_Desp_Inicio", "Cor_Desp_Fim"}
    Private Shared ReadOnly OptionSettings As String() = {"Mostra_Medidas", "Mostra_Numeracao", "Mostra_Posicao", "MostraQtd", "MostraFimPedido"}

    <Fact>
    Public Sub Save_StoresOptionsPedalAndColours_SwatchesColourOnlyTheTickedTarget_AndReopeningShowsThem()
        Dim s = StandIn.Settings()
        ' Every option starts off and every colour starts white, so each change the test makes
        ' shows up after saving.
        For Each name In OptionSettings : s(name) = False : Next
        For Each name In ColourSettings : s(name) = Color.White : Next
        ' UsaPedal is held as the text "False" or "True", while Avanco_Chapa is a Boolean.
        s("UsaPedal") = "False"
        s("Avanco_Chapa") = True
        Dim answered As List(Of String) = Nothing
        Dim shownAgain As Boolean() = Nothing, coloursShownAgain As Integer() = Nothing
        Dim swatchColours As Integer() = Nothing

        UiThread.Run(Sub()
                         Using dialogs As New DialogAnswerer()
                             dialogs.Answer(AddressOf DialogAnswerer.IsMessageBox, DialogAnswerer.Click("OK"))
                             Dim c As New Optiview.Configuracoes
                             c.Show()
                             ' The first five boxes stand for OptionSettings in order. CheckBox1
                             ' is pedal use, saved as UsaPedal.
                             For Each box In {c.chkMedidas, c.chkNumer, c.chkPosic, c.CheckBox2, c.CheckBox3, c.CheckBox1}
                                 Click(box)
                             Next
                             ' Choosing rdbPedal_X is what turns Avanco_Chapa from True to False
                             ' once saved.
                             Click(c.rdbPedal_X)
                             ' Each target ticked in turn (unticking the one before) gets its own swatch, the last two
                             ' swatches among them; after each click only that target's preview has changed.
                             Dim targets = {c.Cor_Contador, c.Cor_OF, c.Cor_Medidas, c.Cor_Vidro_Inicio, c.Cor_Vidro_Fim, c.Cor_Desp_Inicio, c.Cor_Desp_Fim}
                             Dim swatches = {c.TextBox1, c.TextBox5, c.TextBox11, c.TextBox16, c.TextBox21, c.TextBox47, c.TextBox48}
                             ' The swatch colours are read from the form, so the assertions hold
                             ' whatever the palette is.
                             swatchColours = swatches.Select(Function(t) t.BackColor.ToArgb()).ToArray()
                             For i = 0 To 6
                                 Click(targets(i))
                                 ClickSwatch(swatches(i))
                                 ' For example, at i = 2 the expected previews are the first three
                                 ' swatch colours followed by four whites, Take(3) plus
                                 ' Repeat(white, 4).
                                 Assert.Equal(swatchColours.Take(i + 1).Concat(Enumerable.Repeat(Color.White.ToArgb(), 6 - i)), Previews(c))
                             Next
                             c.ToolStripButton1.PerformClick()
                             answered = dialogs.Answered
                             ' Saving also hides the form.
                             Assert.False(c.Visible)

                             ' Reload throws away the in-memory values in favour of the saved
                             ' ones, so the reopened form can only show what the save actually
                             ' wrote.
                             s.Reload()
                             Dim again As New Optiview.Configuracoes
                             again.Show()
                             shownAgain = {again.chkMedidas.Checked, again.chkNumer.Checked, again.chkPosic.Checked, again.CheckBox2.Checked,
                                           again.CheckBox3.Checked, again.CheckBox1.Checked, again.rdbPedal_X.Checked}
                             coloursShownAgain = Previews(again)
                             again.Close()
                         End Using
                     End Sub)

        Assert.Single(answered)
        ' EndsWith is used because the recorded text has something in front of the message.
        Assert.EndsWith(": Configurações gravadas com sucesso.", answered(0))
        Assert.Equal(Enumerable.Repeat(True, 5), OptionSettings.Select(Function(name) CBool(s(name))))
        Assert.Equal("True", s("UsaPedal"))
        Assert.False(CBool(s("Avanco_Chapa")))
        ' Each saved colour equals its swatch, in the order of ColourSettings.
        Assert.Equal(swatchColours, ColourSettings.Select(Function(name) CType(s(name), Color).ToArgb()))
        Assert.Equal(Enumerable.Repeat(True, 7), shownAgain)
        Assert.Equal(swatchColours, coloursShownAgain)
    End Sub

    <Fact>
    Public Sub Pedal_CheckBox1EnablesItsChoices_AndButton1TellsWhetherItIsPressed()
        StandIn.Settings()("UsaPedal") = "False"
        ' The pedal state comes from the file that INPOUT32_STATE names, so writing the file sets
        ' the status byte the form reads.
        Dim port = Path.GetTempFileName()
        Environment.SetEnvironmentVariable("INPOUT32_STATE", port)
        Try
            Dim answered As List(Of String) = Nothing
            Dim enabled As New List(Of Boolean())
            UiThread.Run(Sub()
                             Using dialogs As New DialogAnswerer()
                                 dialogs.Answer(AddressOf DialogAnswerer.IsMessageBox, DialogAnswerer.Click("OK"))
                                 Dim c As New Optiview.Configuracoes
                                 c.Show()
                                 ' The three controls' Enabled flags are captured at each step.
                                 Dim state = Function() New Boolean() {c.rdbPedal_Chapa.Enabled, c.rdbPedal_X.Enabled, c.Button1.Enabled}
                                 enabled.Add(state())
                                 Click(c.CheckBox1)
                                 enabled.Add(state())
                                 ' Status bit 6 (pin 10) at 0 is the pedal down.
                                 File.WriteAllText(port, "0x3F")
                                 c.Button1.PerformClick()
                                 ' 0x3F has bit 6 (0x40) clear, which reads as pressed; 0x7F has
                                 ' it set, which reads as not pressed.
                                 File.WriteAllText(port, "0x7F")
                                 c.Button1.PerformClick()
                                 ' Unticking disables all three controls again.
                                 Click(c.CheckBox1)
                                 enabled.Add(state())
                                 c.Close()
                                 answered = dialogs.Answered
                             End Using
                         End Sub)

            Assert.Equal({False, False, False}, enabled(0))
            Assert.Equal({True, True, True}, enabled(1))
            Assert.Equal({False, False, False}, enabled(2))
            ' There are exactly two messages, one per Button1 click; ticking and closing show
            ' none.
            Assert.Equal(2, answered.Count)
            Assert.EndsWith(": Pedal premido.", answered(0))
            Assert.EndsWith(": Pedal não premido.", answered(1))
        Finally
            ' The variable is cleared and the file deleted even if an assertion failed.
            Environment.SetEnvironmentVariable("INPOUT32_STATE", Nothing)
            File.Delete(port)
        End Try
    End Sub

    <Fact>
    Public Sub Save_WithLotOpen_RedrawsInTheSavedColours_AndSheetModeOffDisablesFirstAndLast()
        Using db As New StandIn("Lote.sql")
            Dim s = StandIn.Settings()
            ' The test starts in sheet mode with the pedal on.
            s("Avanco_Chapa") = True
            s("UsaPedal") = "True"
            Dim glass As Color = Nothing, pieceColour As Color = Nothing
            Dim afterColours As Boolean() = Nothing, beforeModeOff As Boolean() = Nothing, afterModeOff As Boolean() = Nothing
            UiThread.Run(Sub()
                             Using dialogs As New DialogAnswerer()
                                 dialogs.Answer(AddressOf DialogAnswerer.IsMessageBox, DialogAnswerer.Click("OK"))
                                 Dim f As New Optiview.fmOptiview("1")
                                 f.Show()
                                 ' Moving on to sheet 2 means btnPrevious later redraws sheet 1
                                 ' with the colours just saved.
                                 f.btnNext.PerformClick()

                                 ' Glass from start to end in one swatch's colour, sheet by sheet kept.
                                 Dim c As New Optiview.Configuracoes
                                 c.Show()
                                 glass = c.TextBox11.BackColor
                                 ' Giving start and end the same swatch paints the whole glass
                                 ' piece in one colour.
                                 Click(c.Cor_Vidro_Inicio)
                                 ClickSwatch(c.TextBox11)
                                 Click(c.Cor_Vidro_Fim)
                                 ClickSwatch(c.TextBox11)
                                 c.ToolStripButton1.PerformClick()
                                 f.btnPrevious.PerformClick()
                                 ' Inside piece 1 of sheet 1 (2000-3000 x 0-500 on 3150 x 2190), away from its text.
                                 Dim scale = Math.Min((f.Picture1.Width - 3) / 3150, (f.Picture1.Height - 3) / 2190)
                                 ' Height is counted from the bottom, so y is 2190 - 350. With
                                 ' scale 0.2 the point is pixel (560, 368).
                                 pieceColour = CType(f.Picture1.Image, Bitmap).GetPixel(CInt(2800 * scale), CInt((2190 - 350) * scale))
                                 ' In sheet mode on sheet 1, First is disabled and Last is
                                 ' enabled.
                                 afterColours = {f.btnFirst.Enabled, f.btnLast.Enabled}

                                 f.btnNext.PerformClick()
                                 ' Sheet 2 is the last sheet, so here First is enabled and Last is
                                 ' disabled.
                                 beforeModeOff = {f.btnFirst.Enabled, f.btnLast.Enabled}
                                 Dim modeOff As New Optiview.Configuracoes
                                 modeOff.Show()
                                 ' Turning sheet mode off and saving disables both buttons on the
                                 ' open fmOptiview.
                                 Click(modeOff.rdbPedal_X)
                                 modeOff.ToolStripButton1.PerformClick()
                                 afterModeOff = {f.btnFirst.Enabled, f.btnLast.Enabled}
                                 f.Close()
                             End Using
                         End Sub)

            Assert.Equal(glass.ToArgb(), pieceColour.ToArgb())
            Assert.Equal({False, True}, afterColours)
            Assert.Equal({True, False}, beforeModeOff)
            Assert.Equal({False, False}, afterModeOff)
        End Using
    End Sub

End Class
