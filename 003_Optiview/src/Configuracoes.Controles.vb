Imports DevComponents.DotNetBar

Partial Public Class Configuracoes
    Inherits OfficeForm


#Region "Controles"

    ''' <summary>
    ''' Applies the colour of the TextBox4 swatch to every display field whose checkbox is ticked.
    ''' The body names TextBox4 directly instead of reading sender. The control in the Handles
    ''' clause and the one read below must therefore be the same. A copy of this handler made for
    ''' another swatch needs both names changed. MouseClick is raised for any mouse button, and
    ''' e.Button is not checked, so a right or middle click also applies the colour. Keyboard
    ''' activation does not raise MouseClick, so it never applies a colour.
    ''' </summary>
    Private Sub TextBox4_MouseClick(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles TextBox4.MouseClick
        ' Only CheckState.Checked counts as ticked. On a two-state checkbox this matches Checked
        ' being True. If a checkbox is three-state, Indeterminate leaves its field unchanged, just
        ' like Unchecked.
        If Cor_Contador.CheckState = CheckState.Checked Then
            ' The colour is read from the swatch when the click happens. If the swatch's BackColor
            ' is changed later, the next click applies the new colour. Color is a value type, so a
            ' field that was already coloured keeps its colour when the swatch changes afterwards.
            Txt_Contador.BackColor = TextBox4.BackColor
        End If
        ' Each check is a separate If, not ElseIf, so one click can colour all seven fields at
        ' once. With no box ticked, the click changes nothing. No check reads or changes any field
        ' other than its own target.
        If Cor_Desp_Fim.CheckState = CheckState.Checked Then
            ' Cor_Desp_Fim is read again on each click, so ticking or unticking it between two
            ' clicks changes which clicks reach TxtDesp_Fim. For example, with only Cor_Desp_Fim
            ' and Cor_Desp_Inicio ticked, a click here colours TxtDesp_Fim and TxtDesp_Inicio and
            ' leaves the other five fields as they were.
            TxtDesp_Fim.BackColor = TextBox4.BackColor
        End If

        ' Desp_Inicio is handled after Desp_Fim here and in every handler below. Moving it changes
        ' nothing, because every target is assigned from the same source and none is read back.
        If Cor_Desp_Inicio.CheckState = CheckState.Checked Then
            ' When both Desp boxes are ticked, TxtDesp_Fim and TxtDesp_Inicio end up with the same
            ' colour, because both read TextBox4.BackColor during one click. To give them
            ' different colours, tick one box, click a swatch, then swap the ticks and click
            ' another swatch.
            TxtDesp_Inicio.BackColor = TextBox4.BackColor
        End If
        If Cor_Medidas.CheckState = CheckState.Checked Then
            ' Only BackColor is assigned. ForeColor, Text and every other property of TxtMedidas
            ' stay as they were, so the contrast between text and background depends only on the
            ' swatch colour chosen.
            TxtMedidas.BackColor = TextBox4.BackColor
        End If
        If Cor_Vidro_Fim.CheckState = CheckState.Checked Then
            ' Unticking Cor_Vidro_Fim after a click does not undo the colour. TxtVidro_Fim keeps
            ' it until a swatch is clicked again while its box is ticked.
            TxtVidro_Fim.BackColor = TextBox4.BackColor
        End If
        If Cor_Vidro_Inicio.CheckState = CheckState.Checked Then
            ' Ticking Cor_Vidro_Inicio colours nothing by itself, because no checkbox event is
            ' handled in this region. The checkbox picks the target and the swatch supplies the
            ' value, and TxtVidro_Inicio changes only on the next swatch click.
            TxtVidro_Inicio.BackColor = TextBox4.BackColor
        End If
        ' These seven checkbox-to-field pairs are the full set of targets, and each handler in
        ' this region holds its own copy of them. A new display field only becomes colourable once
        ' a matching pair is added to every handler, TextBox4 through TextBox27.
        If Cor_OF.CheckState = CheckState.Checked Then
            ' Setting BackColor raises the target's BackColorChanged only when the new colour
            ' differs from the current one. Clicking the same swatch twice therefore runs no
            ' BackColorChanged handlers on the second click for fields that already have that
            ' colour.
            TxtOF.BackColor = TextBox4.BackColor
        End If
    End Sub

    ''' <summary>
    ''' Same rule as the TextBox4 handler, for the TextBox5 swatch. Every assignment below must read
    ''' TextBox5 to match the Handles clause, or clicking this swatch applies another swatch's
    ''' colour.
    ''' </summary>
    Private Sub TextBox5_MouseClick(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles TextBox5.MouseClick
        ' The last click wins. With Cor_Contador ticked, clicking TextBox4 and then TextBox5
        ' leaves Txt_Contador with TextBox5's colour, because each click replaces the earlier
        ' value and does not blend with it.
        If Cor_Contador.CheckState = CheckState.Checked Then
            Txt_Contador.BackColor = TextBox5.BackColor
        End If
        If Cor_Desp_Fim.CheckState = CheckState.Checked Then
            TxtDesp_Fim.BackColor = TextBox5.BackColor
        End If

        If Cor_Desp_Inicio.CheckState = CheckState.Checked Then
            TxtDesp_Inicio.BackColor = TextBox5.BackColor
        End If
        If Cor_Medidas.CheckState = CheckState.Checked Then
            TxtMedidas.BackColor = TextBox5.BackColor
        End If
        If Cor_Vidro_Fim.CheckState = CheckState.Checked Then
            TxtVidro_Fim.BackColor = TextBox5.BackColor
        End If
        If Cor_Vidro_Inicio.CheckState = CheckState.Checked Then
            TxtVidro_Inicio.BackColor = TextBox5.BackColor
        End If
        If Cor_OF.CheckState = CheckState.Checked Then
            TxtOF.BackColor = TextBox5.BackColor
        End If
    End Sub

    ''' <summary>
    ''' Clicking TextBox6 only reads its BackColor and never changes it. The swatch looks the same
    ''' after any number of clicks, and each click gives the same result as long as the ticks stay
    ''' the same.
    ''' </summary>
    Private Sub TextBox6_MouseClick(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles TextBox6.MouseClick
        If Cor_Contador.CheckState = CheckState.Checked Then
            Txt_Contador.BackColor = TextBox6.BackColor
        End If
        If Cor_Desp_Fim.CheckState = CheckState.Checked Then
            TxtDesp_Fim.BackColor = TextBox6.BackColor
        End If

        If Cor_Desp_Inicio.CheckState = CheckState.Checked Then
            TxtDesp_Inicio.BackColor = TextBox6.BackColor
        End If
        If Cor_Medidas.CheckState = CheckState.Checked Then
            TxtMedidas.BackColor = TextBox6.BackColor
        End If
        If Cor_Vidro_Fim.CheckState = CheckState.Checked Then
            TxtVidro_Fim.BackColor = TextBox6.BackColor
        End If
        If Cor_Vidro_Inicio.CheckState = CheckState.Checked Then
            TxtVidro_Inicio.BackColor = TextBox6.BackColor
        End If
        If Cor_OF.CheckState = CheckState.Checked Then
            TxtOF.BackColor = TextBox6.BackColor
        End If
    End Sub

    ''' <summary>
    ''' Worked case: Cor_Contador and Cor_OF are ticked and the other five are not. A click here
    ''' gives Txt_Contador and TxtOF the colour of TextBox7. TxtDesp_Fim, TxtDesp_Inicio,
    ''' TxtMedidas, TxtVidro_Fim and TxtVidro_Inicio keep whatever colours they had.
    ''' </summary>
    Private Sub TextBox7_MouseClick(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles TextBox7.MouseClick
        If Cor_Contador.CheckState = CheckState.Checked Then
            Txt_Contador.BackColor = TextBox7.BackColor
        End If
        If Cor_Desp_Fim.CheckState = CheckState.Checked Then
            TxtDesp_Fim.BackColor = TextBox7.BackColor
        End If

        If Cor_Desp_Inicio.CheckState = CheckState.Checked Then
            TxtDesp_Inicio.BackColor = TextBox7.BackColor
        End If
        If Cor_Medidas.CheckState = CheckState.Checked Then
            TxtMedidas.BackColor = TextBox7.BackColor
        End If
        If Cor_Vidro_Fim.CheckState = CheckState.Checked Then
            TxtVidro_Fim.BackColor = TextBox7.BackColor
        End If
        If Cor_Vidro_Inicio.CheckState = CheckState.Checked Then
            TxtVidro_Inicio.BackColor = TextBox7.BackColor
        End If
        If Cor_OF.CheckState = CheckState.Checked Then
            TxtOF.BackColor = TextBox7.BackColor
        End If
    End Sub

    ''' <summary>
    ''' The seven checkbox states are read one after another as the handler runs. They can't change
    ''' between those reads, because the handler contains no call that yields to the message loop,
    ''' so it finishes on the UI thread before any other input is processed.
    ''' </summary>
    Private Sub TextBox8_MouseClick(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles TextBox8.MouseClick
        If Cor_Contador.CheckState = CheckState.Checked Then
            Txt_Contador.BackColor = TextBox8.BackColor
        End If
        If Cor_Desp_Fim.CheckState = CheckState.Checked Then
            TxtDesp_Fim.BackColor = TextBox8.BackColor
        End If

        If Cor_Desp_Inicio.CheckState = CheckState.Checked Then
            TxtDesp_Inicio.BackColor = TextBox8.BackColor
        End If
        If Cor_Medidas.CheckState = CheckState.Checked Then
            TxtMedidas.BackColor = TextBox8.BackColor
        End If
        If Cor_Vidro_Fim.CheckState = CheckState.Checked Then
            TxtVidro_Fim.BackColor = TextBox8.BackColor
        End If
        If Cor_Vidro_Inicio.CheckState = CheckState.Checked Then
            TxtVidro_Inicio.BackColor = TextBox8.BackColor
        End If
        If Cor_OF.CheckState = CheckState.Checked Then
            TxtOF.BackColor = TextBox8.BackColor
        End If
    End Sub

    ''' <summary>
    ''' The handler keeps no state of its own. The result of a click exists only in the BackColor of
    ''' the seven fields, so the chosen colours must be read from those properties.
    ''' </summary>
    Private Sub TextBox9_MouseClick(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles TextBox9.MouseClick
        If Cor_Contador.CheckState = CheckState.Checked Then
            Txt_Contador.BackColor = TextBox9.BackColor
        End If
        If Cor_Desp_Fim.CheckState = CheckState.Checked Then
            TxtDesp_Fim.BackColor = TextBox9.BackColor
        End If

        If Cor_Desp_Inicio.CheckState = CheckState.Checked Then
            TxtDesp_Inicio.BackColor = TextBox9.BackColor
        End If
        If Cor_Medidas.CheckState = CheckState.Checked Then
            TxtMedidas.BackColor = TextBox9.BackColor
        End If
        If Cor_Vidro_Fim.CheckState = CheckState.Checked Then
            TxtVidro_Fim.BackColor = TextBox9.BackColor
        End If
        If Cor_Vidro_Inicio.CheckState = CheckState.Checked Then
            TxtVidro_Inicio.BackColor = TextBox9.BackColor
        End If
        If Cor_OF.CheckState = CheckState.Checked Then
            TxtOF.BackColor = TextBox9.BackColor
        End If
    End Sub

    ''' <summary>
    ''' With all seven boxes ticked, one click here makes all seven fields the same colour. To give
    ''' the seven fields seven different colours, tick one box at a time and click a different
    ''' swatch for each.
    ''' </summary>
    Private Sub TextBox10_MouseClick(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles TextBox10.MouseClick
        If Cor_Contador.CheckState = CheckState.Checked Then
            Txt_Contador.BackColor = TextBox10.BackColor
        End If
        If Cor_Desp_Fim.CheckState = CheckState.Checked Then
            TxtDesp_Fim.BackColor = TextBox10.BackColor
        End If

        If Cor_Desp_Inicio.CheckState = CheckState.Checked Then
            TxtDesp_Inicio.BackColor = TextBox10.BackColor
        End If
        If Cor_Medidas.CheckState = CheckState.Checked Then
            TxtMedidas.BackColor = TextBox10.BackColor
        End If
        If Cor_Vidro_Fim.CheckState = CheckState.Checked Then
            TxtVidro_Fim.BackColor = TextBox10.BackColor
        End If
        If Cor_Vidro_Inicio.CheckState = CheckState.Checked Then
            TxtVidro_Inicio.BackColor = TextBox10.BackColor
        End If
        If Cor_OF.CheckState = CheckState.Checked Then
            TxtOF.BackColor = TextBox10.BackColor
        End If
    End Sub

    ''' <summary>
    ''' The name TextBox11 appears once in the Handles clause and seven times in the assignments. A
    ''' rename must update all eight places, and a place that still names a control that no longer
    ''' exists fails to compile.
    ''' </summary>
    Private Sub TextBox11_MouseClick(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles TextBox11.MouseClick
        If Cor_Contador.CheckState = CheckState.Checked Then
            Txt_Contador.BackColor = TextBox11.BackColor
        End If
        If Cor_Desp_Fim.CheckState = CheckState.Checked Then
            TxtDesp_Fim.BackColor = TextBox11.BackColor
        End If

        If Cor_Desp_Inicio.CheckState = CheckState.Checked Then
            TxtDesp_Inicio.BackColor = TextBox11.BackColor
        End If
        If Cor_Medidas.CheckState = CheckState.Checked Then
            TxtMedidas.BackColor = TextBox11.BackColor
        End If
        If Cor_Vidro_Fim.CheckState = CheckState.Checked Then
            TxtVidro_Fim.BackColor = TextBox11.BackColor
        End If
        If Cor_Vidro_Inicio.CheckState = CheckState.Checked Then
            TxtVidro_Inicio.BackColor = TextBox11.BackColor
        End If
        If Cor_OF.CheckState = CheckState.Checked Then
            TxtOF.BackColor = TextBox11.BackColor
        End If
    End Sub

    ''' <summary>
    ''' Worked case: all seven boxes are ticked and TextBox12 is clicked, so seven assignments run
    ''' and the fields end up identical. If Cor_OF is then unticked and TextBox13 is clicked, six
    ''' fields change and TxtOF keeps TextBox12's colour.
    ''' </summary>
    Private Sub TextBox12_MouseClick(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles TextBox12.MouseClick
        If Cor_Contador.CheckState = CheckState.Checked Then
            Txt_Contador.BackColor = TextBox12.BackColor
        End If
        If Cor_Desp_Fim.CheckState = CheckState.Checked Then
            TxtDesp_Fim.BackColor = TextBox12.BackColor
        End If

        If Cor_Desp_Inicio.CheckState = CheckState.Checked Then
            TxtDesp_Inicio.BackColor = TextBox12.BackColor
        End If
        If Cor_Medidas.CheckState = CheckState.Checked Then
            TxtMedidas.BackColor = TextBox12.BackColor
        End If
        If Cor_Vidro_Fim.CheckState = CheckState.Checked Then
            TxtVidro_Fim.BackColor = TextBox12.BackColor
        End If
        If Cor_Vidro_Inicio.CheckState = CheckState.Checked Then
            TxtVidro_Inicio.BackColor = TextBox12.BackColor
        End If
        If Cor_OF.CheckState = CheckState.Checked Then
            TxtOF.BackColor = TextBox12.BackColor
        End If
    End Sub

    ''' <summary>
    ''' Only the value is copied, not which swatch it came from. Two swatches with the same
    ''' BackColor give the same result, and nothing records which swatch a field was last coloured
    ''' from.
    ''' </summary>
    Private Sub TextBox13_MouseClick(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles TextBox13.MouseClick
        If Cor_Contador.CheckState = CheckState.Checked Then
            Txt_Contador.BackColor = TextBox13.BackColor
        End If
        If Cor_Desp_Fim.CheckState = CheckState.Checked Then
            TxtDesp_Fim.BackColor = TextBox13.BackColor
        End If

        If Cor_Desp_Inicio.CheckState = CheckState.Checked Then
            TxtDesp_Inicio.BackColor = TextBox13.BackColor
        End If
        If Cor_Medidas.CheckState = CheckState.Checked Then
            TxtMedidas.BackColor = TextBox13.BackColor
        End If
        If Cor_Vidro_Fim.CheckState = CheckState.Checked Then
            TxtVidro_Fim.BackColor = TextBox13.BackColor
        End If
        If Cor_Vidro_Inicio.CheckState = CheckState.Checked Then
            TxtVidro_Inicio.BackColor = TextBox13.BackColor
        End If
        If Cor_OF.CheckState = CheckState.Checked Then
            TxtOF.BackColor = TextBox13.BackColor
        End If
    End Sub

    ''' <summary>
    ''' A disabled or hidden TextBox14 receives no mouse clicks, so while it is in that state its
    ''' colour can reach no field through this handler.
    ''' </summary>
    Private Sub TextBox14_MouseClick(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles TextBox14.MouseClick
        If Cor_Contador.CheckState = CheckState.Checked Then
            Txt_Contador.BackColor = TextBox14.BackColor
        End If
        If Cor_Desp_Fim.CheckState = CheckState.Checked Then
            TxtDesp_Fim.BackColor = TextBox14.BackColor
        End If

        If Cor_Desp_Inicio.CheckState = CheckState.Checked Then
            TxtDesp_Inicio.BackColor = TextBox14.BackColor
        End If
        If Cor_Medidas.CheckState = CheckState.Checked Then
            TxtMedidas.BackColor = TextBox14.BackColor
        End If
        If Cor_Vidro_Fim.CheckState = CheckState.Checked Then
            TxtVidro_Fim.BackColor = TextBox14.BackColor
        End If
        If Cor_Vidro_Inicio.CheckState = CheckState.Checked Then
            TxtVidro_Inicio.BackColor = TextBox14.BackColor
        End If
        If Cor_OF.CheckState = CheckState.Checked Then
            TxtOF.BackColor = TextBox14.BackColor
        End If
    End Sub

    ''' <summary>
    ''' The Color is copied exactly as the swatch holds it. If TextBox15.BackColor is a system
    ''' colour such as SystemColors.Window, the field receives that same system colour and resolves
    ''' it the same way the swatch does.
    ''' </summary>
    Private Sub TextBox15_MouseClick(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles TextBox15.MouseClick
        If Cor_Contador.CheckState = CheckState.Checked Then
            Txt_Contador.BackColor = TextBox15.BackColor
        End If
        If Cor_Desp_Fim.CheckState = CheckState.Checked Then
            TxtDesp_Fim.BackColor = TextBox15.BackColor
        End If

        If Cor_Desp_Inicio.CheckState = CheckState.Checked Then
            TxtDesp_Inicio.BackColor = TextBox15.BackColor
        End If
        If Cor_Medidas.CheckState = CheckState.Checked Then
            TxtMedidas.BackColor = TextBox15.BackColor
        End If
        If Cor_Vidro_Fim.CheckState = CheckState.Checked Then
            TxtVidro_Fim.BackColor = TextBox15.BackColor
        End If
        If Cor_Vidro_Inicio.CheckState = CheckState.Checked Then
            TxtVidro_Inicio.BackColor = TextBox15.BackColor
        End If
        If Cor_OF.CheckState = CheckState.Checked Then
            TxtOF.BackColor = TextBox15.BackColor
        End If
    End Sub

    ''' <summary>
    ''' Each handler reads only its own swatch, so clicking TextBox16 never reads TextBox15 or
    ''' TextBox17. The 26 handlers share no variables, only the same seven checkbox-field pairs.
    ''' </summary>
    Private Sub TextBox16_MouseClick(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles TextBox16.MouseClick
        If Cor_Contador.CheckState = CheckState.Checked Then
            Txt_Contador.BackColor = TextBox16.BackColor
        End If
        If Cor_Desp_Fim.CheckState = CheckState.Checked Then
            TxtDesp_Fim.BackColor = TextBox16.BackColor
        End If

        If Cor_Desp_Inicio.CheckState = CheckState.Checked Then
            TxtDesp_Inicio.BackColor = TextBox16.BackColor
        End If
        If Cor_Medidas.CheckState = CheckState.Checked Then
            TxtMedidas.BackColor = TextBox16.BackColor
        End If
        If Cor_Vidro_Fim.CheckState = CheckState.Checked Then
            TxtVidro_Fim.BackColor = TextBox16.BackColor
        End If
        If Cor_Vidro_Inicio.CheckState = CheckState.Checked Then
            TxtVidro_Inicio.BackColor = TextBox16.BackColor
        End If
        If Cor_OF.CheckState = CheckState.Checked Then
            TxtOF.BackColor = TextBox16.BackColor
        End If
    End Sub

    ''' <summary>
    ''' To add a swatch, add the control and a copy of this handler in which all eight names (the
    ''' Handles clause plus seven reads) point at the new control. A copy that misses one read
    ''' applies the wrong colour to that one field.
    ''' </summary>
    Private Sub TextBox17_MouseClick(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles TextBox17.MouseClick
        If Cor_Contador.CheckState = CheckState.Checked Then
            Txt_Contador.BackColor = TextBox17.BackColor
        End If
        If Cor_Desp_Fim.CheckState = CheckState.Checked Then
            TxtDesp_Fim.BackColor = TextBox17.BackColor
        End If

        If Cor_Desp_Inicio.CheckState = CheckState.Checked Then
            TxtDesp_Inicio.BackColor = TextBox17.BackColor
        End If
        If Cor_Medidas.CheckState = CheckState.Checked Then
            TxtMedidas.BackColor = TextBox17.BackColor
        End If
        If Cor_Vidro_Fim.CheckState = CheckState.Checked Then
            TxtVidro_Fim.BackColor = TextBox17.BackColor
        End If
        If Cor_Vidro_Inicio.CheckState = CheckState.Checked Then
            TxtVidro_Inicio.BackColor = TextBox17.BackColor
        End If
        If Cor_OF.CheckState = CheckState.Checked Then
            TxtOF.BackColor = TextBox17.BackColor
        End If
    End Sub

    ''' <summary>
    ''' To remove a target, delete its If block from all 26 handlers. If the block is left in some
    ''' handlers, the field still takes colour from those swatches and ignores the rest.
    ''' </summary>
    Private Sub TextBox18_MouseClick(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles TextBox18.MouseClick
        If Cor_Contador.CheckState = CheckState.Checked Then
            Txt_Contador.BackColor = TextBox18.BackColor
        End If
        If Cor_Desp_Fim.CheckState = CheckState.Checked Then
            TxtDesp_Fim.BackColor = TextBox18.BackColor
        End If

        If Cor_Desp_Inicio.CheckState = CheckState.Checked Then
            TxtDesp_Inicio.BackColor = TextBox18.BackColor
        End If
        If Cor_Medidas.CheckState = CheckState.Checked Then
            TxtMedidas.BackColor = TextBox18.BackColor
        End If
        If Cor_Vidro_Fim.CheckState = CheckState.Checked Then
            TxtVidro_Fim.BackColor = TextBox18.BackColor
        End If
        If Cor_Vidro_Inicio.CheckState = CheckState.Checked Then
            TxtVidro_Inicio.BackColor = TextBox18.BackColor
        End If
        If Cor_OF.CheckState = CheckState.Checked Then
            TxtOF.BackColor = TextBox18.BackColor
        End If
    End Sub

    ''' <summary>
    ''' Colour sets can be built step by step. Tick Cor_Vidro_Fim and click TextBox19. Then tick
    ''' Cor_Vidro_Inicio as well and click TextBox20. Both Vidro fields now have TextBox20's colour,
    ''' because Cor_Vidro_Fim is still ticked.
    ''' </summary>
    Private Sub TextBox19_MouseClick(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles TextBox19.MouseClick
        If Cor_Contador.CheckState = CheckState.Checked Then
            Txt_Contador.BackColor = TextBox19.BackColor
        End If
        If Cor_Desp_Fim.CheckState = CheckState.Checked Then
            TxtDesp_Fim.BackColor = TextBox19.BackColor
        End If

        If Cor_Desp_Inicio.CheckState = CheckState.Checked Then
            TxtDesp_Inicio.BackColor = TextBox19.BackColor
        End If
        If Cor_Medidas.CheckState = CheckState.Checked Then
            TxtMedidas.BackColor = TextBox19.BackColor
        End If
        If Cor_Vidro_Fim.CheckState = CheckState.Checked Then
            TxtVidro_Fim.BackColor = TextBox19.BackColor
        End If
        If Cor_Vidro_Inicio.CheckState = CheckState.Checked Then
            TxtVidro_Inicio.BackColor = TextBox19.BackColor
        End If
        If Cor_OF.CheckState = CheckState.Checked Then
            TxtOF.BackColor = TextBox19.BackColor
        End If
    End Sub


    ''' <summary>
    ''' Continuing that case: if Cor_Vidro_Fim is unticked before TextBox20 is clicked, TxtVidro_Fim
    ''' keeps TextBox19's colour and only TxtVidro_Inicio takes the new one.
    ''' </summary>
    Private Sub TextBox20_MouseClick(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles TextBox20.MouseClick
        If Cor_Contador.CheckState = CheckState.Checked Then
            Txt_Contador.BackColor = TextBox20.BackColor
        End If
        If Cor_Desp_Fim.CheckState = CheckState.Checked Then
            TxtDesp_Fim.BackColor = TextBox20.BackColor
        End If

        If Cor_Desp_Inicio.CheckState = CheckState.Checked Then
            TxtDesp_Inicio.BackColor = TextBox20.BackColor
        End If
        If Cor_Medidas.CheckState = CheckState.Checked Then
            TxtMedidas.BackColor = TextBox20.BackColor
        End If
        If Cor_Vidro_Fim.CheckState = CheckState.Checked Then
            TxtVidro_Fim.BackColor = TextBox20.BackColor
        End If
        If Cor_Vidro_Inicio.CheckState = CheckState.Checked Then
            TxtVidro_Inicio.BackColor = TextBox20.BackColor
        End If
        If Cor_OF.CheckState = CheckState.Checked Then
            TxtOF.BackColor = TextBox20.BackColor
        End If
    End Sub

    ''' <summary>
    ''' The position in e is ignored as well as the button, so a click anywhere on the surface of
    ''' TextBox21 has the same effect.
    ''' </summary>
    Private Sub TextBox21_MouseClick(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles TextBox21.MouseClick
        If Cor_Contador.CheckState = CheckState.Checked Then
            Txt_Contador.BackColor = TextBox21.BackColor
        End If
        If Cor_Desp_Fim.CheckState = CheckState.Checked Then
            TxtDesp_Fim.BackColor = TextBox21.BackColor
        End If

        If Cor_Desp_Inicio.CheckState = CheckState.Checked Then
            TxtDesp_Inicio.BackColor = TextBox21.BackColor
        End If
        If Cor_Medidas.CheckState = CheckState.Checked Then
            TxtMedidas.BackColor = TextBox21.BackColor
        End If
        If Cor_Vidro_Fim.CheckState = CheckState.Checked Then
            TxtVidro_Fim.BackColor = TextBox21.BackColor
        End If
        If Cor_Vidro_Inicio.CheckState = CheckState.Checked Then
            TxtVidro_Inicio.BackColor = TextBox21.BackColor
        End If
        If Cor_OF.CheckState = CheckState.Checked Then
            TxtOF.BackColor = TextBox21.BackColor
        End If
    End Sub

    ''' <summary>
    ''' A field's colour is always replaced whole. Clicking several swatches in a row never mixes
    ''' colours; the field shows the colour of the last swatch clicked while its box was ticked.
    ''' </summary>
    Private Sub TextBox22_MouseClick(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles TextBox22.MouseClick
        If Cor_Contador.CheckState = CheckState.Checked Then
            Txt_Contador.BackColor = TextBox22.BackColor
        End If
        If Cor_Desp_Fim.CheckState = CheckState.Checked Then
            TxtDesp_Fim.BackColor = TextBox22.BackColor
        End If

        If Cor_Desp_Inicio.CheckState = CheckState.Checked Then
            TxtDesp_Inicio.BackColor = TextBox22.BackColor
        End If
        If Cor_Medidas.CheckState = CheckState.Checked Then
            TxtMedidas.BackColor = TextBox22.BackColor
        End If
        If Cor_Vidro_Fim.CheckState = CheckState.Checked Then
            TxtVidro_Fim.BackColor = TextBox22.BackColor
        End If
        If Cor_Vidro_Inicio.CheckState = CheckState.Checked Then
            TxtVidro_Inicio.BackColor = TextBox22.BackColor
        End If
        If Cor_OF.CheckState = CheckState.Checked Then
            TxtOF.BackColor = TextBox22.BackColor
        End If
    End Sub

    ''' <summary>
    ''' Each read of TextBox23.BackColor sits inside its If. With no box ticked the swatch is read
    ''' zero times; with four boxes ticked it is read four times, once per assignment.
    ''' </summary>
    Private Sub TextBox23_MouseClick(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles TextBox23.MouseClick
        If Cor_Contador.CheckState = CheckState.Checked Then
            Txt_Contador.BackColor = TextBox23.BackColor
        End If
        If Cor_Desp_Fim.CheckState = CheckState.Checked Then
            TxtDesp_Fim.BackColor = TextBox23.BackColor
        End If

        If Cor_Desp_Inicio.CheckState = CheckState.Checked Then
            TxtDesp_Inicio.BackColor = TextBox23.BackColor
        End If
        If Cor_Medidas.CheckState = CheckState.Checked Then
            TxtMedidas.BackColor = TextBox23.BackColor
        End If
        If Cor_Vidro_Fim.CheckState = CheckState.Checked Then
            TxtVidro_Fim.BackColor = TextBox23.BackColor
        End If
        If Cor_Vidro_Inicio.CheckState = CheckState.Checked Then
            TxtVidro_Inicio.BackColor = TextBox23.BackColor
        End If
        If Cor_OF.CheckState = CheckState.Checked Then
            TxtOF.BackColor = TextBox23.BackColor
        End If
    End Sub

    ''' <summary>
    ''' The handler runs on the UI thread that raised MouseClick, which is the thread that owns the
    ''' form's controls, so the BackColor writes need no Invoke.
    ''' </summary>
    Private Sub TextBox24_MouseClick(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles TextBox24.MouseClick
        If Cor_Contador.CheckState = CheckState.Checked Then
            Txt_Contador.BackColor = TextBox24.BackColor
        End If
        If Cor_Desp_Fim.CheckState = CheckState.Checked Then
            TxtDesp_Fim.BackColor = TextBox24.BackColor
        End If

        If Cor_Desp_Inicio.CheckState = CheckState.Checked Then
            TxtDesp_Inicio.BackColor = TextBox24.BackColor
        End If
        If Cor_Medidas.CheckState = CheckState.Checked Then
            TxtMedidas.BackColor = TextBox24.BackColor
        End If
        If Cor_Vidro_Fim.CheckState = CheckState.Checked Then
            TxtVidro_Fim.BackColor = TextBox24.BackColor
        End If
        If Cor_Vidro_Inicio.CheckState = CheckState.Checked Then
            TxtVidro_Inicio.BackColor = TextBox24.BackColor
        End If
        If Cor_OF.CheckState = CheckState.Checked Then
            TxtOF.BackColor = TextBox24.BackColor
        End If
    End Sub

    ''' <summary>
    ''' Cost of one click: with three boxes ticked, the handler does seven checks and three
    ''' assignments; with all seven ticked, it does seven checks and seven assignments. The checks
    ''' always run, whatever the result.
    ''' </summary>
    Private Sub TextBox25_MouseClick(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles TextBox25.MouseClick
        If Cor_Contador.CheckState = CheckState.Checked Then
            Txt_Contador.BackColor = TextBox25.BackColor
        End If
        If Cor_Desp_Fim.CheckState = CheckState.Checked Then
            TxtDesp_Fim.BackColor = TextBox25.BackColor
        End If

        If Cor_Desp_Inicio.CheckState = CheckState.Checked Then
            TxtDesp_Inicio.BackColor = TextBox25.BackColor
        End If
        If Cor_Medidas.CheckState = CheckState.Checked Then
            TxtMedidas.BackColor = TextBox25.BackColor
        End If
        If Cor_Vidro_Fim.CheckState = CheckState.Checked Then
            TxtVidro_Fim.BackColor = TextBox25.BackColor
        End If
        If Cor_Vidro_Inicio.CheckState = CheckState.Checked Then
            TxtVidro_Inicio.BackColor = TextBox25.BackColor
        End If
        If Cor_OF.CheckState = CheckState.Checked Then
            TxtOF.BackColor = TextBox25.BackColor
        End If
    End Sub

    ''' <summary>
    ''' The checkbox ticks persist between clicks and are shared by all swatches. Boxes ticked for
    ''' an earlier swatch still apply when TextBox26 is clicked next, unless they were changed in
    ''' between.
    ''' </summary>
    Private Sub TextBox26_MouseClick(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles TextBox26.MouseClick
        If Cor_Contador.CheckState = CheckState.Checked Then
            Txt_Contador.BackColor = TextBox26.BackColor
        End If
        If Cor_Desp_Fim.CheckState = CheckState.Checked Then
            TxtDesp_Fim.BackColor = TextBox26.BackColor
        End If

        If Cor_Desp_Inicio.CheckState = CheckState.Checked Then
            TxtDesp_Inicio.BackColor = TextBox26.BackColor
        End If
        If Cor_Medidas.CheckState = CheckState.Checked Then
            TxtMedidas.BackColor = TextBox26.BackColor
        End If
        If Cor_Vidro_Fim.CheckState = CheckState.Checked Then
            TxtVidro_Fim.BackColor = TextBox26.BackColor
        End If
        If Cor_Vidro_Inicio.CheckState = CheckState.Checked Then
            TxtVidro_Inicio.BackColor = TextBox26.BackColor
        End If
        If Cor_OF.CheckState = CheckState.Checked Then
            TxtOF.BackColor = TextBox26.BackColor
        End If
    End Sub

    ''' <summary>
    ''' TextBox4 through TextBox27, TextBox47 and TextBox48 give 26 swatches here, each wired
    ''' through its own Handles clause rather than one shared handler. A swatch control with no
    ''' handler here changes no field when clicked.
    ''' </summary>
    Private Sub TextBox27_MouseClick(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles TextBox27.MouseClick
        If Cor_Contador.CheckState = CheckState.Checked Then
            Txt_Contador.BackColor = TextBox27.BackColor
        End If
        If Cor_Desp_Fim.CheckState = CheckState.Checked Then
            TxtDesp_Fim.BackColor = TextBox27.BackColor
        End If

        If Cor_Desp_Inicio.CheckState = CheckState.Checked Then
            TxtDesp_Inicio.BackColor = TextBox27.BackColor
        End If
        If Cor_Medidas.CheckState = CheckState.Checked Then
            TxtMedidas.BackColor = TextBox27.BackColor
        End If
        If Cor_Vidro_Fim.CheckState = CheckState.Checked Then
            TxtVidro_Fim.BackColor = TextBox27.BackColor
        End If
        If Cor_Vidro_Inicio.CheckState = CheckState.Checked Then
            TxtVidro_Inicio.BackColor = TextBox27.BackColor
        End If
        If Cor_OF.CheckState = CheckState.Checked Then
            TxtOF.BackColor = TextBox27.BackColor
        End If

    End Sub

    ''' <summary>
    ''' TextBox47 and TextBox48 follow the same pattern even though their numbers jump. No code here
    ''' depends on the numbering, because each handler stands alone.
    ''' </summary>
    Private Sub TextBox47_MouseClick(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles TextBox47.MouseClick
        If Cor_Contador.CheckState = CheckState.Checked Then
            Txt_Contador.BackColor = TextBox47.BackColor
        End If
        If Cor_Desp_Fim.CheckState = CheckState.Checked Then
            TxtDesp_Fim.BackColor = TextBox47.BackColor
        End If

        If Cor_Desp_Inicio.CheckState = CheckState.Checked Then
            TxtDesp_Inicio.BackColor = TextBox47.BackColor
        End If
        If Cor_Medidas.CheckState = CheckState.Checked Then
            TxtMedidas.BackColor = TextBox47.BackColor
        End If
        If Cor_Vidro_Fim.CheckState = CheckState.Checked Then
            TxtVidro_Fim.BackColor = TextBox47.BackColor
        End If
        If Cor_Vidro_Inicio.CheckState = CheckState.Checked Then
            TxtVidro_Inicio.BackColor = TextBox47.BackColor
        End If
        If Cor_OF.CheckState = CheckState.Checked Then
            TxtOF.BackColor = TextBox47.BackColor
        End If
    End Sub

    ''' <summary>
    ''' This handler completes the set of 26. In this region, clicking a control other than these
    ''' swatches changes no field colour.
    ''' </summary>
    Private Sub TextBox48_MouseClick(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles TextBox48.MouseClick
        If Cor_Contador.CheckState = CheckState.Checked Then
            Txt_Contador.BackColor = TextBox48.BackColor
        End If
        If Cor_Desp_Fim.CheckState = CheckState.Checked Then
            TxtDesp_Fim.BackColor = TextBox48.BackColor
        End If

        If Cor_Desp_Inicio.CheckState = CheckState.Checked Then
            TxtDesp_Inicio.BackColor = TextBox48.BackColor
        End If
        If Cor_Medidas.CheckState = CheckState.Checked Then
            TxtMedidas.BackColor = TextBox48.BackColor
        End If
        If Cor_Vidro_Fim.CheckState = CheckState.Checked Then
            TxtVidro_Fim.BackColor = TextBox48.BackColor
        End If
        If Cor_Vidro_Inicio.CheckState = CheckState.Checked Then
            TxtVidro_Inicio.BackColor = TextBox48.BackColor
        End If
        If Cor_OF.CheckState = CheckState.Checked Then
            ' TxtOF is written last here, as in every handler. Setting BackColor invalidates the
            ' field, and the new colour is drawn when the form next processes paint messages after
            ' this handler returns, not during the assignments.
            TxtOF.BackColor = TextBox48.BackColor
        End If
    End Sub

#End Region

End Class
