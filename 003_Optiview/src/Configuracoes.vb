' Edits the program's display, pedal and color preferences held in My.Settings. Load copies each
' saved value into a checkbox, a radio button or a preview box's BackColor. The user picks a color
' target with one of the seven Cor_ checkboxes and a color by clicking a swatch text box.
' ToolStripButton1 then writes every control back into My.Settings, saves, asks an open fmOptiview
' form to reconfigure its buttons and closes; until then, edits exist only in the controls.
Partial Public Class Configuracoes
    Inherits DevComponents.DotNetBar.OfficeForm

    ''' <summary>
    ''' TextBox1 to TextBox3 have click handlers below that act as color swatches: their BackColor
    ''' is what gets copied into the chosen preview box.
    ''' </summary>
    Friend WithEvents TextBox19 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox18 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox17 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox16 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox15 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox14 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox13 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox12 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox11 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox10 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox9 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox8 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox7 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox6 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox5 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox4 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox3 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox2 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox1 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox47 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox48 As System.Windows.Forms.TextBox
    ''' <summary>
    ''' Button1 runs the pedal test and is enabled only while CheckBox1 is checked, both at load and
    ''' on click.
    ''' </summary>
    Friend WithEvents Button1 As System.Windows.Forms.Button
    ''' <summary>
    ''' CheckBox1 holds the pedal on/off choice, which is saved as the text "True" or "False" in
    ''' UsaPedal rather than as a Boolean.
    ''' </summary>
    Friend WithEvents CheckBox1 As System.Windows.Forms.CheckBox
    ''' <summary>
    ''' CheckBox2 maps to MostraQtd and CheckBox3 to MostraFimPedido, in both Load and the save
    ''' handler.
    ''' </summary>
    Friend WithEvents CheckBox2 As System.Windows.Forms.CheckBox
    Friend WithEvents CheckBox3 As System.Windows.Forms.CheckBox

    ''' <summary>
    ''' Writes every setting from its control whether or not it changed, so the saved state matches
    ''' what the form shows. Each branch stores the same Boolean as the control's Checked value,
    ''' except UsaPedal, which receives text.
    ''' </summary>
    Private Sub ToolStripButton1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ToolStripButton1.Click
        If chkMedidas.Checked = True Then
            My.Settings.Mostra_Medidas = True
        Else
            My.Settings.Mostra_Medidas = False
        End If
        If chkNumer.Checked = True Then
            My.Settings.Mostra_Numeracao = True
        Else
            My.Settings.Mostra_Numeracao = False
        End If
        If chkPosic.Checked = True Then
            My.Settings.Mostra_Posicao = True
        Else
            My.Settings.Mostra_Posicao = False
        End If
        ' Only rdbPedal_Chapa is read, so Avanco_Chapa is saved as False whenever it is unchecked.
        ' Load always checks one of the two radio buttons, so that case means rdbPedal_X was
        ' chosen.
        If rdbPedal_Chapa.Checked Then
            My.Settings.Avanco_Chapa = True
        Else
            My.Settings.Avanco_Chapa = False
        End If
        ' The spelling matters: Load turns the pedal on only when the stored text equals "True"
        ' exactly.
        If CheckBox1.Checked = True Then
            My.Settings.UsaPedal = "True"
        Else
            My.Settings.UsaPedal = "False"
        End If

        If CheckBox2.Checked = True Then
            My.Settings.MostraQtd = True
        Else
            My.Settings.MostraQtd = False
        End If

        If CheckBox3.Checked = True Then
            My.Settings.MostraFimPedido = True
        Else
            My.Settings.MostraFimPedido = False
        End If
        'Salvar os Parametros de Cores.
        My.Settings.Cor_Contador = Txt_Contador.BackColor
        ' The preview boxes' BackColor is the only place a chosen color lives, because the swatch
        ' handlers change nothing else.
        My.Settings.Cor_Desp_Fim = TxtDesp_Fim.BackColor
        My.Settings.Cor_Desp_Inicio = TxtDesp_Inicio.BackColor
        My.Settings.Cor_Medidas = TxtMedidas.BackColor
        My.Settings.Cor_OF = TxtOF.BackColor
        My.Settings.Cor_Vidro_Fim = TxtVidro_Fim.BackColor
        My.Settings.Cor_Vidro_Inicio = TxtVidro_Inicio.BackColor

        'Salva as Configurações.
        My.Settings.Save()

        'Atualiza as configurações na tela de desenho, do contrário não terá efeito.
        Txt_Contador.BackColor = My.Settings.Cor_Contador
        TxtDesp_Fim.BackColor = My.Settings.Cor_Desp_Fim
        TxtDesp_Inicio.BackColor = My.Settings.Cor_Desp_Inicio
        TxtMedidas.BackColor = My.Settings.Cor_Medidas
        TxtOF.BackColor = My.Settings.Cor_OF
        TxtVidro_Fim.BackColor = My.Settings.Cor_Vidro_Fim
        TxtVidro_Inicio.BackColor = My.Settings.Cor_Vidro_Inicio
        Try
            ' OpenForms finds the drawing form by name. If it is not open, the lookup gives
            ' Nothing and the call throws; the empty Catch lets the message and close still run.
            ' The new advance mode reaches the drawing form here only when that form is already
            ' open.
            Dim form As fmOptiview = CType(Application.OpenForms("fmOptiview"), fmOptiview)
            form.Configura_Botoes(My.Settings.Avanco_Chapa)
        Catch ex As Exception

        End Try


        ' Closing right after saving means reopening the form runs Load again on the saved values.
        MsgBox("Configurações gravadas com sucesso.", MsgBoxStyle.Information, Application.ProductName)
        Me.Close()
    End Sub

    ''' <summary>
    ''' Reverses the save handler, so saving and then reopening shows the same state.
    ''' </summary>
    Private Sub Configuracoes_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        If My.Settings.Mostra_Medidas = True Then
            chkMedidas.Checked = True
        Else
            chkMedidas.Checked = False
        End If
        If My.Settings.Mostra_Numeracao = True Then
            chkNumer.Checked = True
        Else
            chkNumer.Checked = False
        End If
        If My.Settings.Mostra_Posicao = True Then
            chkPosic.Checked = True
        Else
            chkPosic.Checked = False
        End If
        ' Exactly one of the two radio buttons ends up checked, which the save handler's Else
        ' branch relies on.
        If My.Settings.Avanco_Chapa Then
            rdbPedal_Chapa.Checked = True
        Else
            rdbPedal_X.Checked = True
        End If
        If My.Settings.MostraQtd = True Then
            CheckBox2.Checked = True
        Else
            CheckBox2.Checked = False
        End If
        If My.Settings.MostraFimPedido = True Then
            CheckBox3.Checked = True
        Else
            CheckBox3.Checked = False
        End If
        ' The pedal's advance choices and Button1 are enabled only when the saved pedal setting is
        ' on. CheckBox1's click sets them the same way when the box changes.
        If My.Settings.UsaPedal = "True" Then
            CheckBox1.Checked = True
            rdbPedal_Chapa.Enabled = True
            rdbPedal_X.Enabled = True
            Button1.Enabled = True
        Else
            CheckBox1.Checked = False
            rdbPedal_Chapa.Enabled = False
            rdbPedal_X.Enabled = False
            Button1.Enabled = False
        End If
        ' These BackColors are what the save handler reads back. Until a swatch is clicked, saving
        ' rewrites the same colors.
        Txt_Contador.BackColor = My.Settings.Cor_Contador
        TxtDesp_Fim.BackColor = My.Settings.Cor_Desp_Fim
        TxtDesp_Inicio.BackColor = My.Settings.Cor_Desp_Inicio
        TxtMedidas.BackColor = My.Settings.Cor_Medidas
        TxtOF.BackColor = My.Settings.Cor_OF
        TxtVidro_Fim.BackColor = My.Settings.Cor_Vidro_Fim
        TxtVidro_Inicio.BackColor = My.Settings.Cor_Vidro_Inicio
    End Sub

    ''' <summary>
    ''' Handles Click, which a programmatic change to Checked does not raise. Load's assignment
    ''' therefore does not trigger this, and Load sets the enabled states itself.
    ''' </summary>
    Private Sub CheckBox1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CheckBox1.Click
        If CheckBox1.Checked = True Then
            rdbPedal_Chapa.Enabled = True
            rdbPedal_X.Enabled = True
            Button1.Enabled = True
        Else
            rdbPedal_Chapa.Enabled = False
            rdbPedal_X.Enabled = False
            Button1.Enabled = False
        End If
    End Sub

    ''' <summary>
    ''' Tests the pedal: reads the parallel port as the drawing form does and says whether the
    ''' pedal is pressed.
    ''' </summary>
    Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button1.Click
        ' The result only chooses the message; nothing is stored. The test uses the pedal even
        ' when CheckBox1's state has not been saved yet.
        If Pedal_Premido() Then
            MsgBox("Pedal premido.", MsgBoxStyle.Information, Application.ProductName)
        Else
            MsgBox("Pedal não premido.", MsgBoxStyle.Information, Application.ProductName)
        End If
    End Sub

    ''' <summary>
    ''' The clicked box has already toggled itself and is left alone. After the click, at most one
    ''' of the seven Cor_ boxes is checked: the clicked one if the click checked it, none if it
    ''' unchecked it.
    ''' </summary>
    Private Sub Cor_Medidas_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Cor_Medidas.Click
        'Colocar apenas uma COR está selecinada.
        Cor_Contador.CheckState = CheckState.Unchecked
        Cor_Desp_Fim.CheckState = CheckState.Unchecked
        Cor_Desp_Inicio.CheckState = CheckState.Unchecked
        Cor_OF.CheckState = CheckState.Unchecked
        Cor_Vidro_Fim.CheckState = CheckState.Unchecked
        Cor_Vidro_Inicio.CheckState = CheckState.Unchecked
    End Sub

    ''' <summary>
    ''' Same pattern, omitting only its own box. Example: with Cor_OF checked, clicking Cor_Desp_Fim
    ''' leaves only Cor_Desp_Fim checked, so the next swatch click recolors TxtDesp_Fim instead of
    ''' TxtOF.
    ''' </summary>
    Private Sub Cor_Desp_Fim_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Cor_Desp_Fim.Click
        'Colocar apenas uma COR está selecinada.
        Cor_Contador.CheckState = CheckState.Unchecked
        Cor_Desp_Inicio.CheckState = CheckState.Unchecked
        Cor_Medidas.CheckState = CheckState.Unchecked
        Cor_OF.CheckState = CheckState.Unchecked
        Cor_Vidro_Fim.CheckState = CheckState.Unchecked
        Cor_Vidro_Inicio.CheckState = CheckState.Unchecked
    End Sub

    ''' <summary>
    ''' Same pattern for Cor_Desp_Inicio, whose preview box is TxtDesp_Inicio.
    ''' </summary>
    Private Sub Cor_Desp_Inicio_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Cor_Desp_Inicio.Click
        'Colocar apenas uma COR está selecinada.
        Cor_Contador.CheckState = CheckState.Unchecked
        Cor_Desp_Fim.CheckState = CheckState.Unchecked
        Cor_Medidas.CheckState = CheckState.Unchecked
        Cor_OF.CheckState = CheckState.Unchecked
        Cor_Vidro_Fim.CheckState = CheckState.Unchecked
        Cor_Vidro_Inicio.CheckState = CheckState.Unchecked
    End Sub

    ''' <summary>
    ''' Same pattern for Cor_Contador, whose preview box is Txt_Contador.
    ''' </summary>
    Private Sub Cor_Contador_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Cor_Contador.Click
        'Colocar apenas uma COR está selecinada.
        Cor_Desp_Fim.CheckState = CheckState.Unchecked
        Cor_Desp_Inicio.CheckState = CheckState.Unchecked
        Cor_Medidas.CheckState = CheckState.Unchecked
        Cor_OF.CheckState = CheckState.Unchecked
        Cor_Vidro_Fim.CheckState = CheckState.Unchecked
        Cor_Vidro_Inicio.CheckState = CheckState.Unchecked
    End Sub

    ''' <summary>
    ''' Same pattern for Cor_Vidro_Fim, whose preview box is TxtVidro_Fim.
    ''' </summary>
    Private Sub Cor_Vidro_Fim_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Cor_Vidro_Fim.Click
        'Colocar apenas uma COR está selecinada.
        Cor_Contador.CheckState = CheckState.Unchecked
        Cor_Desp_Fim.CheckState = CheckState.Unchecked
        Cor_Desp_Inicio.CheckState = CheckState.Unchecked
        Cor_Medidas.CheckState = CheckState.Unchecked
        Cor_OF.CheckState = CheckState.Unchecked
        Cor_Vidro_Inicio.CheckState = CheckState.Unchecked
    End Sub

    ''' <summary>
    ''' Same pattern for Cor_Vidro_Inicio, whose preview box is TxtVidro_Inicio.
    ''' </summary>
    Private Sub Cor_Vidro_Inicio_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Cor_Vidro_Inicio.Click
        'Colocar apenas uma COR está selecinada.
        Cor_Contador.CheckState = CheckState.Unchecked
        Cor_Desp_Fim.CheckState = CheckState.Unchecked
        Cor_Desp_Inicio.CheckState = CheckState.Unchecked
        Cor_Medidas.CheckState = CheckState.Unchecked
        Cor_OF.CheckState = CheckState.Unchecked
        Cor_Vidro_Fim.CheckState = CheckState.Unchecked
    End Sub

    ''' <summary>
    ''' Same pattern for Cor_OF, whose preview box is TxtOF.
    ''' </summary>
    Private Sub Cor_OF_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Cor_OF.Click
        'Colocar apenas uma COR está selecinada.
        Cor_Contador.CheckState = CheckState.Unchecked
        Cor_Desp_Fim.CheckState = CheckState.Unchecked
        Cor_Desp_Inicio.CheckState = CheckState.Unchecked
        Cor_Medidas.CheckState = CheckState.Unchecked
        Cor_Vidro_Fim.CheckState = CheckState.Unchecked
        Cor_Vidro_Inicio.CheckState = CheckState.Unchecked
    End Sub

    ''' <summary>
    ''' Copies this swatch's BackColor to the preview box of every checked Cor_ box. Because the
    ''' Cor_ handlers leave at most one checked, a click changes one preview or, with none checked,
    ''' does nothing.
    ''' </summary>
    Private Sub TextBox1_MouseClick(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles TextBox1.MouseClick
        If Cor_Contador.CheckState = CheckState.Checked Then
            Txt_Contador.BackColor = TextBox1.BackColor
        End If

        If Cor_Desp_Fim.CheckState = CheckState.Checked Then
            TxtDesp_Fim.BackColor = TextBox1.BackColor
        End If

        If Cor_Desp_Inicio.CheckState = CheckState.Checked Then
            TxtDesp_Inicio.BackColor = TextBox1.BackColor
        End If

        If Cor_Medidas.CheckState = CheckState.Checked Then
            TxtMedidas.BackColor = TextBox1.BackColor
        End If

        If Cor_Vidro_Fim.CheckState = CheckState.Checked Then
            TxtVidro_Fim.BackColor = TextBox1.BackColor
        End If

        If Cor_Vidro_Inicio.CheckState = CheckState.Checked Then
            TxtVidro_Inicio.BackColor = TextBox1.BackColor
        End If

        ' Cor_OF is tested last, but order has no effect because each check writes a different
        ' preview box.
        If Cor_OF.CheckState = CheckState.Checked Then
            TxtOF.BackColor = TextBox1.BackColor
        End If
    End Sub

    ''' <summary>
    ''' Identical to the TextBox1 handler except that it copies TextBox2's own BackColor.
    ''' </summary>
    Private Sub TextBox2_MouseClick(ByVal sender As System.Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles TextBox2.MouseClick
        If Cor_Contador.CheckState = CheckState.Checked Then
            Txt_Contador.BackColor = TextBox2.BackColor
        End If

        If Cor_Desp_Fim.CheckState = CheckState.Checked Then
            TxtDesp_Fim.BackColor = TextBox2.BackColor
        End If

        If Cor_Desp_Inicio.CheckState = CheckState.Checked Then
            TxtDesp_Inicio.BackColor = TextBox2.BackColor
        End If

        If Cor_Medidas.CheckState = CheckState.Checked Then
            TxtMedidas.BackColor = TextBox2.BackColor
        End If

        If Cor_Vidro_Fim.CheckState = CheckState.Checked Then
            TxtVidro_Fim.BackColor = TextBox2.BackColor
        End If

        If Cor_Vidro_Inicio.CheckState = CheckState.Checked Then
            TxtVidro_Inicio.BackColor = TextBox2.BackColor
        End If

        If Cor_OF.CheckState = CheckState.Checked Then
            TxtOF.BackColor = TextBox2.BackColor
        End If
    End Sub

    ''' <summary>
    ''' Example: with Cor_Medidas checked, clicking TextBox3 sets TxtMedidas.BackColor to TextBox3's
    ''' color. The save handler then stores that color in Cor_Medidas.
    ''' </summary>
    Private Sub TextBox3_MouseClick(ByVal sender As System.Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles TextBox3.MouseClick
        If Cor_Contador.CheckState = CheckState.Checked Then
            Txt_Contador.BackColor = TextBox3.BackColor
        End If

        If Cor_Desp_Fim.CheckState = CheckState.Checked Then
            TxtDesp_Fim.BackColor = TextBox3.BackColor
        End If

        If Cor_Desp_Inicio.CheckState = CheckState.Checked Then
            TxtDesp_Inicio.BackColor = TextBox3.BackColor
        End If

        If Cor_Medidas.CheckState = CheckState.Checked Then
            TxtMedidas.BackColor = TextBox3.BackColor
        End If

        If Cor_Vidro_Fim.CheckState = CheckState.Checked Then
            TxtVidro_Fim.BackColor = TextBox3.BackColor
        End If

        If Cor_Vidro_Inicio.CheckState = CheckState.Checked Then
            TxtVidro_Inicio.BackColor = TextBox3.BackColor
        End If

        If Cor_OF.CheckState = CheckState.Checked Then
            TxtOF.BackColor = TextBox3.BackColor
        End If
    End Sub
End Class
