<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class Principal
    Inherits System.Windows.Forms.Form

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
        Me.components = New System.ComponentModel.Container
        Me.BrirobexDataset = New Optiview.BrirobexDataset
        Me.LOTES_CBBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.LOTES_CBTableAdapter = New Optiview.BrirobexDatasetTableAdapters.LOTES_CBTableAdapter
        Me.LOTES_CBDataGridView = New System.Windows.Forms.DataGridView
        Me.Lotes_Cod_Lote = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.Lotes_Cod_Produto = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.Lotes_Data = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.ToolStrip1 = New System.Windows.Forms.ToolStrip
        Me.btnAbrirLote = New System.Windows.Forms.ToolStripButton
        Me.btnOrdensAuto = New System.Windows.Forms.ToolStripButton
        Me.btnOrdensManuais = New System.Windows.Forms.ToolStripButton
        Me.btnConfiguracoes = New System.Windows.Forms.ToolStripButton
        CType(Me.BrirobexDataset, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LOTES_CBBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LOTES_CBDataGridView, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.ToolStrip1.SuspendLayout()
        Me.SuspendLayout()
        '
        'BrirobexDataset
        '
        Me.BrirobexDataset.DataSetName = "BrirobexDataset"
        Me.BrirobexDataset.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'LOTES_CBBindingSource
        '
        Me.LOTES_CBBindingSource.DataMember = "LOTES_CB"
        Me.LOTES_CBBindingSource.DataSource = Me.BrirobexDataset
        '
        'LOTES_CBTableAdapter
        '
        Me.LOTES_CBTableAdapter.ClearBeforeFill = True
        '
        'LOTES_CBDataGridView
        '
        Me.LOTES_CBDataGridView.AllowUserToAddRows = False
        Me.LOTES_CBDataGridView.AllowUserToDeleteRows = False
        Me.LOTES_CBDataGridView.AutoGenerateColumns = False
        Me.LOTES_CBDataGridView.AutoSizeColumnsMode = System.Windows.Forms.DataGridViewAutoSizeColumnsMode.Fill
        Me.LOTES_CBDataGridView.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.Lotes_Cod_Lote, Me.Lotes_Cod_Produto, Me.Lotes_Data})
        Me.LOTES_CBDataGridView.DataSource = Me.LOTES_CBBindingSource
        Me.LOTES_CBDataGridView.Dock = System.Windows.Forms.DockStyle.Fill
        Me.LOTES_CBDataGridView.Location = New System.Drawing.Point(0, 25)
        Me.LOTES_CBDataGridView.MultiSelect = False
        Me.LOTES_CBDataGridView.Name = "LOTES_CBDataGridView"
        Me.LOTES_CBDataGridView.ReadOnly = True
        Me.LOTES_CBDataGridView.RowHeadersVisible = False
        Me.LOTES_CBDataGridView.SelectionMode = System.Windows.Forms.DataGridViewSelectionMode.FullRowSelect
        Me.LOTES_CBDataGridView.Size = New System.Drawing.Size(584, 336)
        Me.LOTES_CBDataGridView.TabIndex = 1
        '
        'Lotes_Cod_Lote
        '
        Me.Lotes_Cod_Lote.DataPropertyName = "Cod_Lote"
        Me.Lotes_Cod_Lote.HeaderText = "Lote"
        Me.Lotes_Cod_Lote.Name = "Lotes_Cod_Lote"
        Me.Lotes_Cod_Lote.ReadOnly = True
        '
        'Lotes_Cod_Produto
        '
        Me.Lotes_Cod_Produto.DataPropertyName = "Cod_Produto"
        Me.Lotes_Cod_Produto.HeaderText = "Produto"
        Me.Lotes_Cod_Produto.Name = "Lotes_Cod_Produto"
        Me.Lotes_Cod_Produto.ReadOnly = True
        '
        'Lotes_Data
        '
        Me.Lotes_Data.DataPropertyName = "Data"
        Me.Lotes_Data.HeaderText = "Data"
        Me.Lotes_Data.Name = "Lotes_Data"
        Me.Lotes_Data.ReadOnly = True
        '
        'ToolStrip1
        '
        Me.ToolStrip1.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.btnAbrirLote, Me.btnOrdensAuto, Me.btnOrdensManuais, Me.btnConfiguracoes})
        Me.ToolStrip1.Location = New System.Drawing.Point(0, 0)
        Me.ToolStrip1.Name = "ToolStrip1"
        Me.ToolStrip1.Size = New System.Drawing.Size(584, 25)
        Me.ToolStrip1.TabIndex = 0
        '
        'btnAbrirLote
        '
        Me.btnAbrirLote.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Text
        Me.btnAbrirLote.Name = "btnAbrirLote"
        Me.btnAbrirLote.Text = "Abrir lote"
        '
        'btnOrdensAuto
        '
        Me.btnOrdensAuto.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Text
        Me.btnOrdensAuto.Name = "btnOrdensAuto"
        Me.btnOrdensAuto.Text = "Ordens automáticas"
        '
        'btnOrdensManuais
        '
        Me.btnOrdensManuais.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Text
        Me.btnOrdensManuais.Name = "btnOrdensManuais"
        Me.btnOrdensManuais.Text = "Ordens manuais"
        '
        'btnConfiguracoes
        '
        Me.btnConfiguracoes.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Text
        Me.btnConfiguracoes.Name = "btnConfiguracoes"
        Me.btnConfiguracoes.Text = "Configurações"
        '
        'Principal
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(584, 361)
        Me.Controls.Add(Me.LOTES_CBDataGridView)
        Me.Controls.Add(Me.ToolStrip1)
        Me.Name = "Principal"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Optiview - Lotes optimizados por cortar"
        CType(Me.BrirobexDataset, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LOTES_CBBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LOTES_CBDataGridView, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ToolStrip1.ResumeLayout(False)
        Me.ToolStrip1.PerformLayout()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents BrirobexDataset As Optiview.BrirobexDataset
    Friend WithEvents LOTES_CBBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents LOTES_CBTableAdapter As Optiview.BrirobexDatasetTableAdapters.LOTES_CBTableAdapter
    Friend WithEvents LOTES_CBDataGridView As System.Windows.Forms.DataGridView
    Friend WithEvents Lotes_Cod_Lote As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Lotes_Cod_Produto As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Lotes_Data As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents ToolStrip1 As System.Windows.Forms.ToolStrip
    Friend WithEvents btnAbrirLote As System.Windows.Forms.ToolStripButton
    Friend WithEvents btnOrdensAuto As System.Windows.Forms.ToolStripButton
    Friend WithEvents btnOrdensManuais As System.Windows.Forms.ToolStripButton
    Friend WithEvents btnConfiguracoes As System.Windows.Forms.ToolStripButton
End Class
