<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class Configuracoes
    Inherits DevComponents.DotNetBar.OfficeForm

    'Form overrides dispose to clean up the component list.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        Try
            If disposing AndAlso components IsNot Nothing Then
                components.Dispose()
            End If
        Finally
            MyBase.Dispose(disposing)
        End Try
    End Sub

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.ToolStrip1 = New System.Windows.Forms.ToolStrip
        Me.ToolStripButton1 = New System.Windows.Forms.ToolStripButton
        Me.GroupBox1 = New System.Windows.Forms.GroupBox
        Me.GroupBox2 = New System.Windows.Forms.GroupBox
        Me.GroupBox3 = New System.Windows.Forms.GroupBox
        Me.chkMedidas = New System.Windows.Forms.CheckBox
        Me.chkNumer = New System.Windows.Forms.CheckBox
        Me.chkPosic = New System.Windows.Forms.CheckBox
        Me.CheckBox2 = New System.Windows.Forms.CheckBox
        Me.CheckBox3 = New System.Windows.Forms.CheckBox
        Me.CheckBox1 = New System.Windows.Forms.CheckBox
        Me.rdbPedal_Chapa = New System.Windows.Forms.RadioButton
        Me.rdbPedal_X = New System.Windows.Forms.RadioButton
        Me.Button1 = New System.Windows.Forms.Button
        Me.Cor_Contador = New System.Windows.Forms.CheckBox
        Me.Txt_Contador = New System.Windows.Forms.TextBox
        Me.Cor_OF = New System.Windows.Forms.CheckBox
        Me.TxtOF = New System.Windows.Forms.TextBox
        Me.Cor_Medidas = New System.Windows.Forms.CheckBox
        Me.TxtMedidas = New System.Windows.Forms.TextBox
        Me.Cor_Vidro_Inicio = New System.Windows.Forms.CheckBox
        Me.TxtVidro_Inicio = New System.Windows.Forms.TextBox
        Me.Cor_Vidro_Fim = New System.Windows.Forms.CheckBox
        Me.TxtVidro_Fim = New System.Windows.Forms.TextBox
        Me.Cor_Desp_Inicio = New System.Windows.Forms.CheckBox
        Me.TxtDesp_Inicio = New System.Windows.Forms.TextBox
        Me.Cor_Desp_Fim = New System.Windows.Forms.CheckBox
        Me.TxtDesp_Fim = New System.Windows.Forms.TextBox
        Me.TextBox1 = New System.Windows.Forms.TextBox
        Me.TextBox2 = New System.Windows.Forms.TextBox
        Me.TextBox3 = New System.Windows.Forms.TextBox
        Me.TextBox4 = New System.Windows.Forms.TextBox
        Me.TextBox5 = New System.Windows.Forms.TextBox
        Me.TextBox6 = New System.Windows.Forms.TextBox
        Me.TextBox7 = New System.Windows.Forms.TextBox
        Me.TextBox8 = New System.Windows.Forms.TextBox
        Me.TextBox9 = New System.Windows.Forms.TextBox
        Me.TextBox10 = New System.Windows.Forms.TextBox
        Me.TextBox11 = New System.Windows.Forms.TextBox
        Me.TextBox12 = New System.Windows.Forms.TextBox
        Me.TextBox13 = New System.Windows.Forms.TextBox
        Me.TextBox14 = New System.Windows.Forms.TextBox
        Me.TextBox15 = New System.Windows.Forms.TextBox
        Me.TextBox16 = New System.Windows.Forms.TextBox
        Me.TextBox17 = New System.Windows.Forms.TextBox
        Me.TextBox18 = New System.Windows.Forms.TextBox
        Me.TextBox19 = New System.Windows.Forms.TextBox
        Me.TextBox20 = New System.Windows.Forms.TextBox
        Me.TextBox21 = New System.Windows.Forms.TextBox
        Me.TextBox22 = New System.Windows.Forms.TextBox
        Me.TextBox23 = New System.Windows.Forms.TextBox
        Me.TextBox24 = New System.Windows.Forms.TextBox
        Me.TextBox25 = New System.Windows.Forms.TextBox
        Me.TextBox26 = New System.Windows.Forms.TextBox
        Me.TextBox27 = New System.Windows.Forms.TextBox
        Me.TextBox47 = New System.Windows.Forms.TextBox
        Me.TextBox48 = New System.Windows.Forms.TextBox
        Me.ToolStrip1.SuspendLayout()
        Me.GroupBox1.SuspendLayout()
        Me.GroupBox2.SuspendLayout()
        Me.GroupBox3.SuspendLayout()
        Me.SuspendLayout()
        '
        'ToolStrip1
        '
        Me.ToolStrip1.GripStyle = System.Windows.Forms.ToolStripGripStyle.Hidden
        Me.ToolStrip1.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.ToolStripButton1})
        Me.ToolStrip1.Location = New System.Drawing.Point(0, 0)
        Me.ToolStrip1.Name = "ToolStrip1"
        Me.ToolStrip1.Size = New System.Drawing.Size(560, 25)
        Me.ToolStrip1.TabIndex = 0
        Me.ToolStrip1.Text = "ToolStrip1"
        '
        'ToolStripButton1
        '
        Me.ToolStripButton1.Image = Global.Optiview.My.Resources.Resources.save
        Me.ToolStripButton1.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.ToolStripButton1.Name = "ToolStripButton1"
        Me.ToolStripButton1.Size = New System.Drawing.Size(62, 22)
        Me.ToolStripButton1.Text = "Gravar"
        '
        'GroupBox1
        '
        Me.GroupBox1.Controls.Add(Me.chkMedidas)
        Me.GroupBox1.Controls.Add(Me.chkNumer)
        Me.GroupBox1.Controls.Add(Me.chkPosic)
        Me.GroupBox1.Controls.Add(Me.CheckBox2)
        Me.GroupBox1.Controls.Add(Me.CheckBox3)
        Me.GroupBox1.Location = New System.Drawing.Point(12, 35)
        Me.GroupBox1.Name = "GroupBox1"
        Me.GroupBox1.Size = New System.Drawing.Size(260, 150)
        Me.GroupBox1.TabIndex = 1
        Me.GroupBox1.TabStop = False
        Me.GroupBox1.Text = "Desenho"
        '
        'chkMedidas
        '
        Me.chkMedidas.AutoSize = True
        Me.chkMedidas.Location = New System.Drawing.Point(15, 22)
        Me.chkMedidas.Name = "chkMedidas"
        Me.chkMedidas.TabIndex = 0
        Me.chkMedidas.Text = "Mostrar medidas"
        Me.chkMedidas.UseVisualStyleBackColor = True
        '
        'chkNumer
        '
        Me.chkNumer.AutoSize = True
        Me.chkNumer.Location = New System.Drawing.Point(15, 46)
        Me.chkNumer.Name = "chkNumer"
        Me.chkNumer.TabIndex = 1
        Me.chkNumer.Text = "Mostrar numeração"
        Me.chkNumer.UseVisualStyleBackColor = True
        '
        'chkPosic
        '
        Me.chkPosic.AutoSize = True
        Me.chkPosic.Location = New System.Drawing.Point(15, 70)
        Me.chkPosic.Name = "chkPosic"
        Me.chkPosic.TabIndex = 2
        Me.chkPosic.Text = "Mostrar posição"
        Me.chkPosic.UseVisualStyleBackColor = True
        '
        'CheckBox2
        '
        Me.CheckBox2.AutoSize = True
        Me.CheckBox2.Location = New System.Drawing.Point(15, 94)
        Me.CheckBox2.Name = "CheckBox2"
        Me.CheckBox2.TabIndex = 3
        Me.CheckBox2.Text = "Mostrar quantidade"
        Me.CheckBox2.UseVisualStyleBackColor = True
        '
        'CheckBox3
        '
        Me.CheckBox3.AutoSize = True
        Me.CheckBox3.Location = New System.Drawing.Point(15, 118)
        Me.CheckBox3.Name = "CheckBox3"
        Me.CheckBox3.TabIndex = 4
        Me.CheckBox3.Text = "Mostrar fim de pedido"
        Me.CheckBox3.UseVisualStyleBackColor = True
        '
        'GroupBox2
        '
        Me.GroupBox2.Controls.Add(Me.CheckBox1)
        Me.GroupBox2.Controls.Add(Me.rdbPedal_Chapa)
        Me.GroupBox2.Controls.Add(Me.rdbPedal_X)
        Me.GroupBox2.Controls.Add(Me.Button1)
        Me.GroupBox2.Location = New System.Drawing.Point(288, 35)
        Me.GroupBox2.Name = "GroupBox2"
        Me.GroupBox2.Size = New System.Drawing.Size(260, 150)
        Me.GroupBox2.TabIndex = 2
        Me.GroupBox2.TabStop = False
        Me.GroupBox2.Text = "Pedal"
        '
        'CheckBox1
        '
        Me.CheckBox1.AutoSize = True
        Me.CheckBox1.Location = New System.Drawing.Point(15, 22)
        Me.CheckBox1.Name = "CheckBox1"
        Me.CheckBox1.TabIndex = 0
        Me.CheckBox1.Text = "Usar pedal"
        Me.CheckBox1.UseVisualStyleBackColor = True
        '
        'rdbPedal_Chapa
        '
        Me.rdbPedal_Chapa.AutoSize = True
        Me.rdbPedal_Chapa.Location = New System.Drawing.Point(30, 46)
        Me.rdbPedal_Chapa.Name = "rdbPedal_Chapa"
        Me.rdbPedal_Chapa.TabIndex = 1
        Me.rdbPedal_Chapa.TabStop = True
        Me.rdbPedal_Chapa.Text = "Avançar chapa a chapa"
        Me.rdbPedal_Chapa.UseVisualStyleBackColor = True
        '
        'rdbPedal_X
        '
        Me.rdbPedal_X.AutoSize = True
        Me.rdbPedal_X.Location = New System.Drawing.Point(30, 70)
        Me.rdbPedal_X.Name = "rdbPedal_X"
        Me.rdbPedal_X.TabIndex = 2
        Me.rdbPedal_X.TabStop = True
        Me.rdbPedal_X.Text = "Avançar corte X a corte X"
        Me.rdbPedal_X.UseVisualStyleBackColor = True
        '
        'Button1
        '
        Me.Button1.Location = New System.Drawing.Point(15, 106)
        Me.Button1.Name = "Button1"
        Me.Button1.Size = New System.Drawing.Size(120, 25)
        Me.Button1.TabIndex = 3
        Me.Button1.Text = "Testar pedal"
        Me.Button1.UseVisualStyleBackColor = True
        '
        'GroupBox3
        '
        Me.GroupBox3.Controls.Add(Me.Cor_Contador)
        Me.GroupBox3.Controls.Add(Me.Txt_Contador)
        Me.GroupBox3.Controls.Add(Me.Cor_OF)
        Me.GroupBox3.Controls.Add(Me.TxtOF)
        Me.GroupBox3.Controls.Add(Me.Cor_Medidas)
        Me.GroupBox3.Controls.Add(Me.TxtMedidas)
        Me.GroupBox3.Controls.Add(Me.Cor_Vidro_Inicio)
        Me.GroupBox3.Controls.Add(Me.TxtVidro_Inicio)
        Me.GroupBox3.Controls.Add(Me.Cor_Vidro_Fim)
        Me.GroupBox3.Controls.Add(Me.TxtVidro_Fim)
        Me.GroupBox3.Controls.Add(Me.Cor_Desp_Inicio)
        Me.GroupBox3.Controls.Add(Me.TxtDesp_Inicio)
        Me.GroupBox3.Controls.Add(Me.Cor_Desp_Fim)
        Me.GroupBox3.Controls.Add(Me.TxtDesp_Fim)
        Me.GroupBox3.Controls.Add(Me.TextBox1)
        Me.GroupBox3.Controls.Add(Me.TextBox2)
        Me.GroupBox3.Controls.Add(Me.TextBox3)
        Me.GroupBox3.Controls.Add(Me.TextBox4)
        Me.GroupBox3.Controls.Add(Me.TextBox5)
        Me.GroupBox3.Controls.Add(Me.TextBox6)
        Me.GroupBox3.Controls.Add(Me.TextBox7)
        Me.GroupBox3.Controls.Add(Me.TextBox8)
        Me.GroupBox3.Controls.Add(Me.TextBox9)
        Me.GroupBox3.Controls.Add(Me.TextBox10)
        Me.GroupBox3.Controls.Add(Me.TextBox11)
        Me.GroupBox3.Controls.Add(Me.TextBox12)
        Me.GroupBox3.Controls.Add(Me.TextBox13)
        Me.GroupBox3.Controls.Add(Me.TextBox14)
        Me.GroupBox3.Controls.Add(Me.TextBox15)
        Me.GroupBox3.Controls.Add(Me.TextBox16)
        Me.GroupBox3.Controls.Add(Me.TextBox17)
        Me.GroupBox3.Controls.Add(Me.TextBox18)
        Me.GroupBox3.Controls.Add(Me.TextBox19)
        Me.GroupBox3.Controls.Add(Me.TextBox20)
        Me.GroupBox3.Controls.Add(Me.TextBox21)
        Me.GroupBox3.Controls.Add(Me.TextBox22)
        Me.GroupBox3.Controls.Add(Me.TextBox23)
        Me.GroupBox3.Controls.Add(Me.TextBox24)
        Me.GroupBox3.Controls.Add(Me.TextBox25)
        Me.GroupBox3.Controls.Add(Me.TextBox26)
        Me.GroupBox3.Controls.Add(Me.TextBox27)
        Me.GroupBox3.Controls.Add(Me.TextBox47)
        Me.GroupBox3.Controls.Add(Me.TextBox48)
        Me.GroupBox3.Location = New System.Drawing.Point(12, 193)
        Me.GroupBox3.Name = "GroupBox3"
        Me.GroupBox3.Size = New System.Drawing.Size(536, 210)
        Me.GroupBox3.TabIndex = 3
        Me.GroupBox3.TabStop = False
        Me.GroupBox3.Text = "Cores"
        '
        'Cor_Contador
        '
        Me.Cor_Contador.Location = New System.Drawing.Point(15, 20)
        Me.Cor_Contador.Name = "Cor_Contador"
        Me.Cor_Contador.Size = New System.Drawing.Size(150, 20)
        Me.Cor_Contador.TabIndex = 0
        Me.Cor_Contador.Text = "Contador"
        Me.Cor_Contador.UseVisualStyleBackColor = True
        '
        'Txt_Contador
        '
        Me.Txt_Contador.Location = New System.Drawing.Point(170, 20)
        Me.Txt_Contador.Name = "Txt_Contador"
        Me.Txt_Contador.ReadOnly = True
        Me.Txt_Contador.Size = New System.Drawing.Size(50, 20)
        Me.Txt_Contador.TabIndex = 1
        Me.Txt_Contador.TabStop = False
        '
        'Cor_OF
        '
        Me.Cor_OF.Location = New System.Drawing.Point(15, 46)
        Me.Cor_OF.Name = "Cor_OF"
        Me.Cor_OF.Size = New System.Drawing.Size(150, 20)
        Me.Cor_OF.TabIndex = 2
        Me.Cor_OF.Text = "Referência da peça"
        Me.Cor_OF.UseVisualStyleBackColor = True
        '
        'TxtOF
        '
        Me.TxtOF.Location = New System.Drawing.Point(170, 46)
        Me.TxtOF.Name = "TxtOF"
        Me.TxtOF.ReadOnly = True
        Me.TxtOF.Size = New System.Drawing.Size(50, 20)
        Me.TxtOF.TabIndex = 3
        Me.TxtOF.TabStop = False
        '
        'Cor_Medidas
        '
        Me.Cor_Medidas.Location = New System.Drawing.Point(15, 72)
        Me.Cor_Medidas.Name = "Cor_Medidas"
        Me.Cor_Medidas.Size = New System.Drawing.Size(150, 20)
        Me.Cor_Medidas.TabIndex = 4
        Me.Cor_Medidas.Text = "Medidas"
        Me.Cor_Medidas.UseVisualStyleBackColor = True
        '
        'TxtMedidas
        '
        Me.TxtMedidas.Location = New System.Drawing.Point(170, 72)
        Me.TxtMedidas.Name = "TxtMedidas"
        Me.TxtMedidas.ReadOnly = True
        Me.TxtMedidas.Size = New System.Drawing.Size(50, 20)
        Me.TxtMedidas.TabIndex = 5
        Me.TxtMedidas.TabStop = False
        '
        'Cor_Vidro_Inicio
        '
        Me.Cor_Vidro_Inicio.Location = New System.Drawing.Point(15, 98)
        Me.Cor_Vidro_Inicio.Name = "Cor_Vidro_Inicio"
        Me.Cor_Vidro_Inicio.Size = New System.Drawing.Size(150, 20)
        Me.Cor_Vidro_Inicio.TabIndex = 6
        Me.Cor_Vidro_Inicio.Text = "Vidro (início)"
        Me.Cor_Vidro_Inicio.UseVisualStyleBackColor = True
        '
        'TxtVidro_Inicio
        '
        Me.TxtVidro_Inicio.Location = New System.Drawing.Point(170, 98)
        Me.TxtVidro_Inicio.Name = "TxtVidro_Inicio"
        Me.TxtVidro_Inicio.ReadOnly = True
        Me.TxtVidro_Inicio.Size = New System.Drawing.Size(50, 20)
        Me.TxtVidro_Inicio.TabIndex = 7
        Me.TxtVidro_Inicio.TabStop = False
        '
        'Cor_Vidro_Fim
        '
        Me.Cor_Vidro_Fim.Location = New System.Drawing.Point(15, 124)
        Me.Cor_Vidro_Fim.Name = "Cor_Vidro_Fim"
        Me.Cor_Vidro_Fim.Size = New System.Drawing.Size(150, 20)
        Me.Cor_Vidro_Fim.TabIndex = 8
        Me.Cor_Vidro_Fim.Text = "Vidro (fim)"
        Me.Cor_Vidro_Fim.UseVisualStyleBackColor = True
        '
        'TxtVidro_Fim
        '
        Me.TxtVidro_Fim.Location = New System.Drawing.Point(170, 124)
        Me.TxtVidro_Fim.Name = "TxtVidro_Fim"
        Me.TxtVidro_Fim.ReadOnly = True
        Me.TxtVidro_Fim.Size = New System.Drawing.Size(50, 20)
        Me.TxtVidro_Fim.TabIndex = 9
        Me.TxtVidro_Fim.TabStop = False
        '
        'Cor_Desp_Inicio
        '
        Me.Cor_Desp_Inicio.Location = New System.Drawing.Point(15, 150)
        Me.Cor_Desp_Inicio.Name = "Cor_Desp_Inicio"
        Me.Cor_Desp_Inicio.Size = New System.Drawing.Size(150, 20)
        Me.Cor_Desp_Inicio.TabIndex = 10
        Me.Cor_Desp_Inicio.Text = "Desperdício (início)"
        Me.Cor_Desp_Inicio.UseVisualStyleBackColor = True
        '
        'TxtDesp_Inicio
        '
        Me.TxtDesp_Inicio.Location = New System.Drawing.Point(170, 150)
        Me.TxtDesp_Inicio.Name = "TxtDesp_Inicio"
        Me.TxtDesp_Inicio.ReadOnly = True
        Me.TxtDesp_Inicio.Size = New System.Drawing.Size(50, 20)
        Me.TxtDesp_Inicio.TabIndex = 11
        Me.TxtDesp_Inicio.TabStop = False
        '
        'Cor_Desp_Fim
        '
        Me.Cor_Desp_Fim.Location = New System.Drawing.Point(15, 176)
        Me.Cor_Desp_Fim.Name = "Cor_Desp_Fim"
        Me.Cor_Desp_Fim.Size = New System.Drawing.Size(150, 20)
        Me.Cor_Desp_Fim.TabIndex = 12
        Me.Cor_Desp_Fim.Text = "Desperdício (fim)"
        Me.Cor_Desp_Fim.UseVisualStyleBackColor = True
        '
        'TxtDesp_Fim
        '
        Me.TxtDesp_Fim.Location = New System.Drawing.Point(170, 176)
        Me.TxtDesp_Fim.Name = "TxtDesp_Fim"
        Me.TxtDesp_Fim.ReadOnly = True
        Me.TxtDesp_Fim.Size = New System.Drawing.Size(50, 20)
        Me.TxtDesp_Fim.TabIndex = 13
        Me.TxtDesp_Fim.TabStop = False
        '
        'TextBox1
        '
        Me.TextBox1.BackColor = System.Drawing.Color.Black
        Me.TextBox1.Cursor = System.Windows.Forms.Cursors.Hand
        Me.TextBox1.Location = New System.Drawing.Point(250, 20)
        Me.TextBox1.Name = "TextBox1"
        Me.TextBox1.ReadOnly = True
        Me.TextBox1.Size = New System.Drawing.Size(22, 20)
        Me.TextBox1.TabIndex = 14
        Me.TextBox1.TabStop = False
        '
        'TextBox2
        '
        Me.TextBox2.BackColor = System.Drawing.Color.White
        Me.TextBox2.Cursor = System.Windows.Forms.Cursors.Hand
        Me.TextBox2.Location = New System.Drawing.Point(277, 20)
        Me.TextBox2.Name = "TextBox2"
        Me.TextBox2.ReadOnly = True
        Me.TextBox2.Size = New System.Drawing.Size(22, 20)
        Me.TextBox2.TabIndex = 15
        Me.TextBox2.TabStop = False
        '
        'TextBox3
        '
        Me.TextBox3.BackColor = System.Drawing.Color.Gray
        Me.TextBox3.Cursor = System.Windows.Forms.Cursors.Hand
        Me.TextBox3.Location = New System.Drawing.Point(304, 20)
        Me.TextBox3.Name = "TextBox3"
        Me.TextBox3.ReadOnly = True
        Me.TextBox3.Size = New System.Drawing.Size(22, 20)
        Me.TextBox3.TabIndex = 16
        Me.TextBox3.TabStop = False
        '
        'TextBox4
        '
        Me.TextBox4.BackColor = System.Drawing.Color.Silver
        Me.TextBox4.Cursor = System.Windows.Forms.Cursors.Hand
        Me.TextBox4.Location = New System.Drawing.Point(331, 20)
        Me.TextBox4.Name = "TextBox4"
        Me.TextBox4.ReadOnly = True
        Me.TextBox4.Size = New System.Drawing.Size(22, 20)
        Me.TextBox4.TabIndex = 17
        Me.TextBox4.TabStop = False
        '
        'TextBox5
        '
        Me.TextBox5.BackColor = System.Drawing.Color.Red
        Me.TextBox5.Cursor = System.Windows.Forms.Cursors.Hand
        Me.TextBox5.Location = New System.Drawing.Point(358, 20)
        Me.TextBox5.Name = "TextBox5"
        Me.TextBox5.ReadOnly = True
        Me.TextBox5.Size = New System.Drawing.Size(22, 20)
        Me.TextBox5.TabIndex = 18
        Me.TextBox5.TabStop = False
        '
        'TextBox6
        '
        Me.TextBox6.BackColor = System.Drawing.Color.DarkRed
        Me.TextBox6.Cursor = System.Windows.Forms.Cursors.Hand
        Me.TextBox6.Location = New System.Drawing.Point(385, 20)
        Me.TextBox6.Name = "TextBox6"
        Me.TextBox6.ReadOnly = True
        Me.TextBox6.Size = New System.Drawing.Size(22, 20)
        Me.TextBox6.TabIndex = 19
        Me.TextBox6.TabStop = False
        '
        'TextBox7
        '
        Me.TextBox7.BackColor = System.Drawing.Color.Orange
        Me.TextBox7.Cursor = System.Windows.Forms.Cursors.Hand
        Me.TextBox7.Location = New System.Drawing.Point(412, 20)
        Me.TextBox7.Name = "TextBox7"
        Me.TextBox7.ReadOnly = True
        Me.TextBox7.Size = New System.Drawing.Size(22, 20)
        Me.TextBox7.TabIndex = 20
        Me.TextBox7.TabStop = False
        '
        'TextBox8
        '
        Me.TextBox8.BackColor = System.Drawing.Color.Yellow
        Me.TextBox8.Cursor = System.Windows.Forms.Cursors.Hand
        Me.TextBox8.Location = New System.Drawing.Point(439, 20)
        Me.TextBox8.Name = "TextBox8"
        Me.TextBox8.ReadOnly = True
        Me.TextBox8.Size = New System.Drawing.Size(22, 20)
        Me.TextBox8.TabIndex = 21
        Me.TextBox8.TabStop = False
        '
        'TextBox9
        '
        Me.TextBox9.BackColor = System.Drawing.Color.Gold
        Me.TextBox9.Cursor = System.Windows.Forms.Cursors.Hand
        Me.TextBox9.Location = New System.Drawing.Point(466, 20)
        Me.TextBox9.Name = "TextBox9"
        Me.TextBox9.ReadOnly = True
        Me.TextBox9.Size = New System.Drawing.Size(22, 20)
        Me.TextBox9.TabIndex = 22
        Me.TextBox9.TabStop = False
        '
        'TextBox10
        '
        Me.TextBox10.BackColor = System.Drawing.Color.Olive
        Me.TextBox10.Cursor = System.Windows.Forms.Cursors.Hand
        Me.TextBox10.Location = New System.Drawing.Point(493, 20)
        Me.TextBox10.Name = "TextBox10"
        Me.TextBox10.ReadOnly = True
        Me.TextBox10.Size = New System.Drawing.Size(22, 20)
        Me.TextBox10.TabIndex = 23
        Me.TextBox10.TabStop = False
        '
        'TextBox11
        '
        Me.TextBox11.BackColor = System.Drawing.Color.Lime
        Me.TextBox11.Cursor = System.Windows.Forms.Cursors.Hand
        Me.TextBox11.Location = New System.Drawing.Point(250, 47)
        Me.TextBox11.Name = "TextBox11"
        Me.TextBox11.ReadOnly = True
        Me.TextBox11.Size = New System.Drawing.Size(22, 20)
        Me.TextBox11.TabIndex = 24
        Me.TextBox11.TabStop = False
        '
        'TextBox12
        '
        Me.TextBox12.BackColor = System.Drawing.Color.Green
        Me.TextBox12.Cursor = System.Windows.Forms.Cursors.Hand
        Me.TextBox12.Location = New System.Drawing.Point(277, 47)
        Me.TextBox12.Name = "TextBox12"
        Me.TextBox12.ReadOnly = True
        Me.TextBox12.Size = New System.Drawing.Size(22, 20)
        Me.TextBox12.TabIndex = 25
        Me.TextBox12.TabStop = False
        '
        'TextBox13
        '
        Me.TextBox13.BackColor = System.Drawing.Color.DarkGreen
        Me.TextBox13.Cursor = System.Windows.Forms.Cursors.Hand
        Me.TextBox13.Location = New System.Drawing.Point(304, 47)
        Me.TextBox13.Name = "TextBox13"
        Me.TextBox13.ReadOnly = True
        Me.TextBox13.Size = New System.Drawing.Size(22, 20)
        Me.TextBox13.TabIndex = 26
        Me.TextBox13.TabStop = False
        '
        'TextBox14
        '
        Me.TextBox14.BackColor = System.Drawing.Color.Cyan
        Me.TextBox14.Cursor = System.Windows.Forms.Cursors.Hand
        Me.TextBox14.Location = New System.Drawing.Point(331, 47)
        Me.TextBox14.Name = "TextBox14"
        Me.TextBox14.ReadOnly = True
        Me.TextBox14.Size = New System.Drawing.Size(22, 20)
        Me.TextBox14.TabIndex = 27
        Me.TextBox14.TabStop = False
        '
        'TextBox15
        '
        Me.TextBox15.BackColor = System.Drawing.Color.Teal
        Me.TextBox15.Cursor = System.Windows.Forms.Cursors.Hand
        Me.TextBox15.Location = New System.Drawing.Point(358, 47)
        Me.TextBox15.Name = "TextBox15"
        Me.TextBox15.ReadOnly = True
        Me.TextBox15.Size = New System.Drawing.Size(22, 20)
        Me.TextBox15.TabIndex = 28
        Me.TextBox15.TabStop = False
        '
        'TextBox16
        '
        Me.TextBox16.BackColor = System.Drawing.Color.Blue
        Me.TextBox16.Cursor = System.Windows.Forms.Cursors.Hand
        Me.TextBox16.Location = New System.Drawing.Point(385, 47)
        Me.TextBox16.Name = "TextBox16"
        Me.TextBox16.ReadOnly = True
        Me.TextBox16.Size = New System.Drawing.Size(22, 20)
        Me.TextBox16.TabIndex = 29
        Me.TextBox16.TabStop = False
        '
        'TextBox17
        '
        Me.TextBox17.BackColor = System.Drawing.Color.Navy
        Me.TextBox17.Cursor = System.Windows.Forms.Cursors.Hand
        Me.TextBox17.Location = New System.Drawing.Point(412, 47)
        Me.TextBox17.Name = "TextBox17"
        Me.TextBox17.ReadOnly = True
        Me.TextBox17.Size = New System.Drawing.Size(22, 20)
        Me.TextBox17.TabIndex = 30
        Me.TextBox17.TabStop = False
        '
        'TextBox18
        '
        Me.TextBox18.BackColor = System.Drawing.Color.RoyalBlue
        Me.TextBox18.Cursor = System.Windows.Forms.Cursors.Hand
        Me.TextBox18.Location = New System.Drawing.Point(439, 47)
        Me.TextBox18.Name = "TextBox18"
        Me.TextBox18.ReadOnly = True
        Me.TextBox18.Size = New System.Drawing.Size(22, 20)
        Me.TextBox18.TabIndex = 31
        Me.TextBox18.TabStop = False
        '
        'TextBox19
        '
        Me.TextBox19.BackColor = System.Drawing.Color.SkyBlue
        Me.TextBox19.Cursor = System.Windows.Forms.Cursors.Hand
        Me.TextBox19.Location = New System.Drawing.Point(466, 47)
        Me.TextBox19.Name = "TextBox19"
        Me.TextBox19.ReadOnly = True
        Me.TextBox19.Size = New System.Drawing.Size(22, 20)
        Me.TextBox19.TabIndex = 32
        Me.TextBox19.TabStop = False
        '
        'TextBox20
        '
        Me.TextBox20.BackColor = System.Drawing.Color.Purple
        Me.TextBox20.Cursor = System.Windows.Forms.Cursors.Hand
        Me.TextBox20.Location = New System.Drawing.Point(493, 47)
        Me.TextBox20.Name = "TextBox20"
        Me.TextBox20.ReadOnly = True
        Me.TextBox20.Size = New System.Drawing.Size(22, 20)
        Me.TextBox20.TabIndex = 33
        Me.TextBox20.TabStop = False
        '
        'TextBox21
        '
        Me.TextBox21.BackColor = System.Drawing.Color.Magenta
        Me.TextBox21.Cursor = System.Windows.Forms.Cursors.Hand
        Me.TextBox21.Location = New System.Drawing.Point(250, 74)
        Me.TextBox21.Name = "TextBox21"
        Me.TextBox21.ReadOnly = True
        Me.TextBox21.Size = New System.Drawing.Size(22, 20)
        Me.TextBox21.TabIndex = 34
        Me.TextBox21.TabStop = False
        '
        'TextBox22
        '
        Me.TextBox22.BackColor = System.Drawing.Color.Pink
        Me.TextBox22.Cursor = System.Windows.Forms.Cursors.Hand
        Me.TextBox22.Location = New System.Drawing.Point(277, 74)
        Me.TextBox22.Name = "TextBox22"
        Me.TextBox22.ReadOnly = True
        Me.TextBox22.Size = New System.Drawing.Size(22, 20)
        Me.TextBox22.TabIndex = 35
        Me.TextBox22.TabStop = False
        '
        'TextBox23
        '
        Me.TextBox23.BackColor = System.Drawing.Color.Brown
        Me.TextBox23.Cursor = System.Windows.Forms.Cursors.Hand
        Me.TextBox23.Location = New System.Drawing.Point(304, 74)
        Me.TextBox23.Name = "TextBox23"
        Me.TextBox23.ReadOnly = True
        Me.TextBox23.Size = New System.Drawing.Size(22, 20)
        Me.TextBox23.TabIndex = 36
        Me.TextBox23.TabStop = False
        '
        'TextBox24
        '
        Me.TextBox24.BackColor = System.Drawing.Color.Chocolate
        Me.TextBox24.Cursor = System.Windows.Forms.Cursors.Hand
        Me.TextBox24.Location = New System.Drawing.Point(331, 74)
        Me.TextBox24.Name = "TextBox24"
        Me.TextBox24.ReadOnly = True
        Me.TextBox24.Size = New System.Drawing.Size(22, 20)
        Me.TextBox24.TabIndex = 37
        Me.TextBox24.TabStop = False
        '
        'TextBox25
        '
        Me.TextBox25.BackColor = System.Drawing.Color.Tan
        Me.TextBox25.Cursor = System.Windows.Forms.Cursors.Hand
        Me.TextBox25.Location = New System.Drawing.Point(358, 74)
        Me.TextBox25.Name = "TextBox25"
        Me.TextBox25.ReadOnly = True
        Me.TextBox25.Size = New System.Drawing.Size(22, 20)
        Me.TextBox25.TabIndex = 38
        Me.TextBox25.TabStop = False
        '
        'TextBox26
        '
        Me.TextBox26.BackColor = System.Drawing.Color.Beige
        Me.TextBox26.Cursor = System.Windows.Forms.Cursors.Hand
        Me.TextBox26.Location = New System.Drawing.Point(385, 74)
        Me.TextBox26.Name = "TextBox26"
        Me.TextBox26.ReadOnly = True
        Me.TextBox26.Size = New System.Drawing.Size(22, 20)
        Me.TextBox26.TabIndex = 39
        Me.TextBox26.TabStop = False
        '
        'TextBox27
        '
        Me.TextBox27.BackColor = System.Drawing.Color.Maroon
        Me.TextBox27.Cursor = System.Windows.Forms.Cursors.Hand
        Me.TextBox27.Location = New System.Drawing.Point(412, 74)
        Me.TextBox27.Name = "TextBox27"
        Me.TextBox27.ReadOnly = True
        Me.TextBox27.Size = New System.Drawing.Size(22, 20)
        Me.TextBox27.TabIndex = 40
        Me.TextBox27.TabStop = False
        '
        'TextBox47
        '
        Me.TextBox47.BackColor = System.Drawing.Color.Indigo
        Me.TextBox47.Cursor = System.Windows.Forms.Cursors.Hand
        Me.TextBox47.Location = New System.Drawing.Point(439, 74)
        Me.TextBox47.Name = "TextBox47"
        Me.TextBox47.ReadOnly = True
        Me.TextBox47.Size = New System.Drawing.Size(22, 20)
        Me.TextBox47.TabIndex = 41
        Me.TextBox47.TabStop = False
        '
        'TextBox48
        '
        Me.TextBox48.BackColor = System.Drawing.Color.LightGreen
        Me.TextBox48.Cursor = System.Windows.Forms.Cursors.Hand
        Me.TextBox48.Location = New System.Drawing.Point(466, 74)
        Me.TextBox48.Name = "TextBox48"
        Me.TextBox48.ReadOnly = True
        Me.TextBox48.Size = New System.Drawing.Size(22, 20)
        Me.TextBox48.TabIndex = 42
        Me.TextBox48.TabStop = False
        '
        'Configuracoes
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(560, 415)
        Me.Controls.Add(Me.GroupBox3)
        Me.Controls.Add(Me.GroupBox2)
        Me.Controls.Add(Me.GroupBox1)
        Me.Controls.Add(Me.ToolStrip1)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedDialog
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "Configuracoes"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Configurações"
        Me.ToolStrip1.ResumeLayout(False)
        Me.ToolStrip1.PerformLayout()
        Me.GroupBox1.ResumeLayout(False)
        Me.GroupBox1.PerformLayout()
        Me.GroupBox2.ResumeLayout(False)
        Me.GroupBox2.PerformLayout()
        Me.GroupBox3.ResumeLayout(False)
        Me.GroupBox3.PerformLayout()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents ToolStrip1 As System.Windows.Forms.ToolStrip
    Friend WithEvents ToolStripButton1 As System.Windows.Forms.ToolStripButton
    Friend WithEvents GroupBox1 As System.Windows.Forms.GroupBox
    Friend WithEvents GroupBox2 As System.Windows.Forms.GroupBox
    Friend WithEvents GroupBox3 As System.Windows.Forms.GroupBox
    Friend WithEvents chkMedidas As System.Windows.Forms.CheckBox
    Friend WithEvents chkNumer As System.Windows.Forms.CheckBox
    Friend WithEvents chkPosic As System.Windows.Forms.CheckBox
    Friend WithEvents rdbPedal_Chapa As System.Windows.Forms.RadioButton
    Friend WithEvents rdbPedal_X As System.Windows.Forms.RadioButton
    Friend WithEvents Cor_Contador As System.Windows.Forms.CheckBox
    Friend WithEvents Txt_Contador As System.Windows.Forms.TextBox
    Friend WithEvents Cor_OF As System.Windows.Forms.CheckBox
    Friend WithEvents TxtOF As System.Windows.Forms.TextBox
    Friend WithEvents Cor_Medidas As System.Windows.Forms.CheckBox
    Friend WithEvents TxtMedidas As System.Windows.Forms.TextBox
    Friend WithEvents Cor_Vidro_Inicio As System.Windows.Forms.CheckBox
    Friend WithEvents TxtVidro_Inicio As System.Windows.Forms.TextBox
    Friend WithEvents Cor_Vidro_Fim As System.Windows.Forms.CheckBox
    Friend WithEvents TxtVidro_Fim As System.Windows.Forms.TextBox
    Friend WithEvents Cor_Desp_Inicio As System.Windows.Forms.CheckBox
    Friend WithEvents TxtDesp_Inicio As System.Windows.Forms.TextBox
    Friend WithEvents Cor_Desp_Fim As System.Windows.Forms.CheckBox
    Friend WithEvents TxtDesp_Fim As System.Windows.Forms.TextBox
    Friend WithEvents TextBox20 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox21 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox22 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox23 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox24 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox25 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox26 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox27 As System.Windows.Forms.TextBox
End Class
