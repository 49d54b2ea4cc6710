<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmRetalhos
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
        Me.LabelX1 = New DevComponents.DotNetBar.LabelX
        Me.LabelX2 = New DevComponents.DotNetBar.LabelX
        Me.DGridRetalhos = New DevComponents.DotNetBar.Controls.DataGridViewX
        Me.Largura = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.Altura = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.Retalho = New DevComponents.DotNetBar.Controls.DataGridViewCheckBoxXColumn
        Me.SChapa = New DevComponents.DotNetBar.Controls.DataGridViewCheckBoxXColumn
        Me.btnGravar = New System.Windows.Forms.Button
        Me.btnCancelar = New System.Windows.Forms.Button
        CType(Me.DGridRetalhos, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'LabelX1
        '
        Me.LabelX1.Location = New System.Drawing.Point(12, 12)
        Me.LabelX1.Name = "LabelX1"
        Me.LabelX1.Size = New System.Drawing.Size(60, 23)
        Me.LabelX1.TabIndex = 0
        Me.LabelX1.Text = "Produto:"
        '
        'LabelX2
        '
        Me.LabelX2.Location = New System.Drawing.Point(78, 12)
        Me.LabelX2.Name = "LabelX2"
        Me.LabelX2.Size = New System.Drawing.Size(250, 23)
        Me.LabelX2.TabIndex = 1
        '
        'DGridRetalhos
        '
        Me.DGridRetalhos.AllowUserToAddRows = False
        Me.DGridRetalhos.AllowUserToDeleteRows = False
        Me.DGridRetalhos.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.Largura, Me.Altura, Me.Retalho, Me.SChapa})
        Me.DGridRetalhos.Location = New System.Drawing.Point(12, 41)
        Me.DGridRetalhos.Name = "DGridRetalhos"
        Me.DGridRetalhos.RowHeadersVisible = False
        Me.DGridRetalhos.Size = New System.Drawing.Size(316, 220)
        Me.DGridRetalhos.TabIndex = 2
        '
        'Largura
        '
        Me.Largura.AutoSizeMode = System.Windows.Forms.DataGridViewAutoSizeColumnMode.Fill
        Me.Largura.HeaderText = "Largura"
        Me.Largura.Name = "Largura"
        Me.Largura.ReadOnly = True
        '
        'Altura
        '
        Me.Altura.AutoSizeMode = System.Windows.Forms.DataGridViewAutoSizeColumnMode.Fill
        Me.Altura.HeaderText = "Altura"
        Me.Altura.Name = "Altura"
        Me.Altura.ReadOnly = True
        '
        'Retalho
        '
        Me.Retalho.HeaderText = "R"
        Me.Retalho.Name = "Retalho"
        Me.Retalho.Width = 40
        '
        'SChapa
        '
        Me.SChapa.HeaderText = "C"
        Me.SChapa.Name = "SChapa"
        Me.SChapa.Width = 40
        '
        'btnGravar
        '
        Me.btnGravar.Location = New System.Drawing.Point(172, 267)
        Me.btnGravar.Name = "btnGravar"
        Me.btnGravar.Size = New System.Drawing.Size(75, 23)
        Me.btnGravar.TabIndex = 3
        Me.btnGravar.Text = "Gravar"
        '
        'btnCancelar
        '
        Me.btnCancelar.DialogResult = System.Windows.Forms.DialogResult.Cancel
        Me.btnCancelar.Location = New System.Drawing.Point(253, 267)
        Me.btnCancelar.Name = "btnCancelar"
        Me.btnCancelar.Size = New System.Drawing.Size(75, 23)
        Me.btnCancelar.TabIndex = 4
        Me.btnCancelar.Text = "Cancelar"
        '
        'frmRetalhos
        '
        Me.AcceptButton = Me.btnGravar
        Me.CancelButton = Me.btnCancelar
        Me.ClientSize = New System.Drawing.Size(340, 300)
        Me.Controls.Add(Me.LabelX1)
        Me.Controls.Add(Me.LabelX2)
        Me.Controls.Add(Me.DGridRetalhos)
        Me.Controls.Add(Me.btnGravar)
        Me.Controls.Add(Me.btnCancelar)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedDialog
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "frmRetalhos"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterParent
        Me.Text = "Retalhos a reintroduzir em stock"
        CType(Me.DGridRetalhos, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents LabelX1 As DevComponents.DotNetBar.LabelX
    Friend WithEvents LabelX2 As DevComponents.DotNetBar.LabelX
    Friend WithEvents DGridRetalhos As DevComponents.DotNetBar.Controls.DataGridViewX
    Friend WithEvents Largura As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Altura As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Retalho As DevComponents.DotNetBar.Controls.DataGridViewCheckBoxXColumn
    Friend WithEvents SChapa As DevComponents.DotNetBar.Controls.DataGridViewCheckBoxXColumn
    Friend WithEvents btnGravar As System.Windows.Forms.Button
    Friend WithEvents btnCancelar As System.Windows.Forms.Button
End Class
