<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class ConfAtOrders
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
        Me.components = New System.ComponentModel.Container
        Dim ALTERNATINGROWS As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle
        Dim DataGridViewCellStyle1 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle
        Me.BrirobexDataSet = New Optiview.BrirobexDataset
        Me.ToolStrip1 = New System.Windows.Forms.ToolStrip
        Me.ToolStripLabel2 = New System.Windows.Forms.ToolStripLabel
        Me.txtConfCodigo = New System.Windows.Forms.ToolStripTextBox
        Me.ToolStripLabel1 = New System.Windows.Forms.ToolStripLabel
        Me.txtExecCodigo = New System.Windows.Forms.ToolStripTextBox
        Me.TableLayoutPanel1 = New System.Windows.Forms.TableLayoutPanel
        Me.SplitContainer1 = New System.Windows.Forms.SplitContainer
        Me.ORDEM_PROD_CBDataGridView = New System.Windows.Forms.DataGridView
        Me.ORDEM_PROD_LNDataGridView = New System.Windows.Forms.DataGridView
        Me.DOCUMENTO_LNDataGridView1 = New System.Windows.Forms.DataGridView
        Me.DOCUMENTO_CBBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.DOCUMENTO_LNBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.ORDEM_PROD_MAN_CBBindingNavigator = New System.Windows.Forms.BindingNavigator(Me.components)
        Me.ToolStripButton2 = New System.Windows.Forms.ToolStripButton
        Me.DOCUMENTO_CBTableAdapter = New Optiview.BrirobexDatasetTableAdapters.DOCUMENTO_CBTableAdapter
        Me.DOCUMENTO_LNTableAdapter = New Optiview.BrirobexDatasetTableAdapters.DOCUMENTO_LNTableAdapter
        Me.ToolStripLabel3 = New System.Windows.Forms.ToolStripLabel
        CType(Me.BrirobexDataSet, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.ToolStrip1.SuspendLayout()
        Me.TableLayoutPanel1.SuspendLayout()
        Me.SplitContainer1.Panel1.SuspendLayout()
        Me.SplitContainer1.Panel2.SuspendLayout()
        Me.SplitContainer1.SuspendLayout()
        CType(Me.ORDEM_PROD_CBDataGridView, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ORDEM_PROD_LNDataGridView, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DOCUMENTO_LNDataGridView1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DOCUMENTO_CBBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DOCUMENTO_LNBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ORDEM_PROD_MAN_CBBindingNavigator, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.ORDEM_PROD_MAN_CBBindingNavigator.SuspendLayout()
        Me.SuspendLayout()
        '
        'BrirobexDataSet
        '
        Me.BrirobexDataSet.DataSetName = "BrirobexDataSet"
        Me.BrirobexDataSet.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'ToolStrip1
        '
        Me.ToolStrip1.AllowMerge = False
        Me.ToolStrip1.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.ToolStrip1.Dock = System.Windows.Forms.DockStyle.Bottom
        Me.ToolStrip1.GripStyle = System.Windows.Forms.ToolStripGripStyle.Hidden
        Me.ToolStrip1.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.ToolStripLabel2, Me.txtConfCodigo, Me.ToolStripLabel1, Me.txtExecCodigo})
        Me.ToolStrip1.Location = New System.Drawing.Point(0, 473)
        Me.ToolStrip1.Name = "ToolStrip1"
        Me.ToolStrip1.RenderMode = System.Windows.Forms.ToolStripRenderMode.System
        Me.ToolStrip1.Size = New System.Drawing.Size(1120, 25)
        Me.ToolStrip1.TabIndex = 4
        Me.ToolStrip1.Text = "ToolStrip1"
        '
        'ToolStripLabel2
        '
        Me.ToolStripLabel2.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ToolStripLabel2.Image = My.Resources.Resources.save
        Me.ToolStripLabel2.Name = "ToolStripLabel2"
        Me.ToolStripLabel2.Size = New System.Drawing.Size(79, 22)
        Me.ToolStripLabel2.Text = "Confirmar"
        '
        'txtConfCodigo
        '
        Me.txtConfCodigo.Margin = New System.Windows.Forms.Padding(1, 0, 10, 0)
        Me.txtConfCodigo.Name = "txtConfCodigo"
        Me.txtConfCodigo.Size = New System.Drawing.Size(200, 25)
        '
        'ToolStripLabel1
        '
        Me.ToolStripLabel1.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ToolStripLabel1.Image = My.Resources.Resources.exec
        Me.ToolStripLabel1.Name = "ToolStripLabel1"
        Me.ToolStripLabel1.Size = New System.Drawing.Size(85, 22)
        Me.ToolStripLabel1.Text = "A executar"
        '
        'txtExecCodigo
        '
        Me.txtExecCodigo.Name = "txtExecCodigo"
        Me.txtExecCodigo.Size = New System.Drawing.Size(200, 25)
        '
        'TableLayoutPanel1
        '
        Me.TableLayoutPanel1.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
                    Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.TableLayoutPanel1.BackColor = System.Drawing.Color.Transparent
        Me.TableLayoutPanel1.ColumnCount = 1
        Me.TableLayoutPanel1.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 50.0!))
        Me.TableLayoutPanel1.Controls.Add(Me.ToolStrip1, 0, 1)
        Me.TableLayoutPanel1.Controls.Add(Me.SplitContainer1, 0, 0)
        Me.TableLayoutPanel1.Location = New System.Drawing.Point(3, 32)
        Me.TableLayoutPanel1.Name = "TableLayoutPanel1"
        Me.TableLayoutPanel1.RowCount = 2
        Me.TableLayoutPanel1.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 39.31034!))
        Me.TableLayoutPanel1.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 27.0!))
        Me.TableLayoutPanel1.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 20.0!))
        Me.TableLayoutPanel1.Size = New System.Drawing.Size(1120, 498)
        Me.TableLayoutPanel1.TabIndex = 5
        '
        'SplitContainer1
        '
        Me.SplitContainer1.BackColor = System.Drawing.Color.Transparent
        Me.SplitContainer1.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.SplitContainer1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.SplitContainer1.Location = New System.Drawing.Point(3, 3)
        Me.SplitContainer1.Name = "SplitContainer1"
        '
        'SplitContainer1.Panel1
        '
        Me.SplitContainer1.Panel1.AutoScroll = True
        Me.SplitContainer1.Panel1.Controls.Add(Me.ORDEM_PROD_CBDataGridView)
        '
        'SplitContainer1.Panel2
        '
        Me.SplitContainer1.Panel2.AutoScroll = True
        Me.SplitContainer1.Panel2.Controls.Add(Me.ORDEM_PROD_LNDataGridView)
        Me.SplitContainer1.Panel2.Controls.Add(Me.DOCUMENTO_LNDataGridView1)
        Me.SplitContainer1.Size = New System.Drawing.Size(1114, 465)
        Me.SplitContainer1.SplitterDistance = 406
        Me.SplitContainer1.TabIndex = 6
        '
        'ORDEM_PROD_CBDataGridView
        '
        Me.ORDEM_PROD_CBDataGridView.AllowUserToAddRows = False
        Me.ORDEM_PROD_CBDataGridView.AllowUserToDeleteRows = False
        Me.ORDEM_PROD_CBDataGridView.AllowUserToResizeRows = False
        ALTERNATINGROWS.BackColor = System.Drawing.Color.Beige
        Me.ORDEM_PROD_CBDataGridView.AlternatingRowsDefaultCellStyle = ALTERNATINGROWS
        Me.ORDEM_PROD_CBDataGridView.BackgroundColor = System.Drawing.SystemColors.Control
        Me.ORDEM_PROD_CBDataGridView.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.ORDEM_PROD_CBDataGridView.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.DisableResizing
        Me.ORDEM_PROD_CBDataGridView.Dock = System.Windows.Forms.DockStyle.Fill
        Me.ORDEM_PROD_CBDataGridView.Location = New System.Drawing.Point(0, 0)
        Me.ORDEM_PROD_CBDataGridView.Name = "ORDEM_PROD_CBDataGridView"
        Me.ORDEM_PROD_CBDataGridView.ReadOnly = True
        Me.ORDEM_PROD_CBDataGridView.RowHeadersVisible = False
        Me.ORDEM_PROD_CBDataGridView.RowHeadersWidthSizeMode = System.Windows.Forms.DataGridViewRowHeadersWidthSizeMode.DisableResizing
        Me.ORDEM_PROD_CBDataGridView.SelectionMode = System.Windows.Forms.DataGridViewSelectionMode.FullRowSelect
        Me.ORDEM_PROD_CBDataGridView.Size = New System.Drawing.Size(404, 463)
        Me.ORDEM_PROD_CBDataGridView.TabIndex = 0
        '
        'ORDEM_PROD_LNDataGridView
        '
        Me.ORDEM_PROD_LNDataGridView.AllowUserToAddRows = False
        Me.ORDEM_PROD_LNDataGridView.AllowUserToDeleteRows = False
        DataGridViewCellStyle1.BackColor = System.Drawing.Color.Beige
        Me.ORDEM_PROD_LNDataGridView.AlternatingRowsDefaultCellStyle = DataGridViewCellStyle1
        Me.ORDEM_PROD_LNDataGridView.BackgroundColor = System.Drawing.SystemColors.Control
        Me.ORDEM_PROD_LNDataGridView.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.ORDEM_PROD_LNDataGridView.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.DisableResizing
        Me.ORDEM_PROD_LNDataGridView.Dock = System.Windows.Forms.DockStyle.Fill
        Me.ORDEM_PROD_LNDataGridView.Location = New System.Drawing.Point(0, 0)
        Me.ORDEM_PROD_LNDataGridView.Name = "ORDEM_PROD_LNDataGridView"
        Me.ORDEM_PROD_LNDataGridView.ReadOnly = True
        Me.ORDEM_PROD_LNDataGridView.RowHeadersVisible = False
        Me.ORDEM_PROD_LNDataGridView.RowHeadersWidthSizeMode = System.Windows.Forms.DataGridViewRowHeadersWidthSizeMode.DisableResizing
        Me.ORDEM_PROD_LNDataGridView.SelectionMode = System.Windows.Forms.DataGridViewSelectionMode.FullRowSelect
        Me.ORDEM_PROD_LNDataGridView.Size = New System.Drawing.Size(702, 463)
        Me.ORDEM_PROD_LNDataGridView.TabIndex = 3
        '
        'DOCUMENTO_LNDataGridView1
        '
        Me.DOCUMENTO_LNDataGridView1.AllowUserToAddRows = False
        Me.DOCUMENTO_LNDataGridView1.AllowUserToDeleteRows = False
        Me.DOCUMENTO_LNDataGridView1.Location = New System.Drawing.Point(3, 349)
        Me.DOCUMENTO_LNDataGridView1.Name = "DOCUMENTO_LNDataGridView1"
        Me.DOCUMENTO_LNDataGridView1.ReadOnly = True
        Me.DOCUMENTO_LNDataGridView1.RowHeadersVisible = False
        Me.DOCUMENTO_LNDataGridView1.Size = New System.Drawing.Size(117, 111)
        Me.DOCUMENTO_LNDataGridView1.TabIndex = 3
        Me.DOCUMENTO_LNDataGridView1.Visible = False
        '
        'DOCUMENTO_CBBindingSource
        '
        Me.DOCUMENTO_CBBindingSource.DataMember = "DOCUMENTO_CB"
        Me.DOCUMENTO_CBBindingSource.DataSource = Me.BrirobexDataSet
        '
        'DOCUMENTO_LNBindingSource
        '
        Me.DOCUMENTO_LNBindingSource.DataMember = "FK__DOCUMENTO_LN_DOCUMENTO_CB"
        Me.DOCUMENTO_LNBindingSource.DataSource = Me.DOCUMENTO_CBBindingSource
        '
        'ORDEM_PROD_MAN_CBBindingNavigator
        '
        Me.ORDEM_PROD_MAN_CBBindingNavigator.AddNewItem = Nothing
        Me.ORDEM_PROD_MAN_CBBindingNavigator.AllowMerge = False
        Me.ORDEM_PROD_MAN_CBBindingNavigator.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.ORDEM_PROD_MAN_CBBindingNavigator.CountItem = Nothing
        Me.ORDEM_PROD_MAN_CBBindingNavigator.DeleteItem = Nothing
        Me.ORDEM_PROD_MAN_CBBindingNavigator.GripStyle = System.Windows.Forms.ToolStripGripStyle.Hidden
        Me.ORDEM_PROD_MAN_CBBindingNavigator.ImageScalingSize = New System.Drawing.Size(22, 22)
        Me.ORDEM_PROD_MAN_CBBindingNavigator.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.ToolStripButton2, Me.ToolStripLabel3})
        Me.ORDEM_PROD_MAN_CBBindingNavigator.Location = New System.Drawing.Point(0, 0)
        Me.ORDEM_PROD_MAN_CBBindingNavigator.MoveFirstItem = Nothing
        Me.ORDEM_PROD_MAN_CBBindingNavigator.MoveLastItem = Nothing
        Me.ORDEM_PROD_MAN_CBBindingNavigator.MoveNextItem = Nothing
        Me.ORDEM_PROD_MAN_CBBindingNavigator.MovePreviousItem = Nothing
        Me.ORDEM_PROD_MAN_CBBindingNavigator.Name = "ORDEM_PROD_MAN_CBBindingNavigator"
        Me.ORDEM_PROD_MAN_CBBindingNavigator.PositionItem = Nothing
        Me.ORDEM_PROD_MAN_CBBindingNavigator.RenderMode = System.Windows.Forms.ToolStripRenderMode.System
        Me.ORDEM_PROD_MAN_CBBindingNavigator.Size = New System.Drawing.Size(1126, 29)
        Me.ORDEM_PROD_MAN_CBBindingNavigator.TabIndex = 4
        Me.ORDEM_PROD_MAN_CBBindingNavigator.Text = "BindingNavigator1"
        '
        'ToolStripButton2
        '
        Me.ToolStripButton2.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.ToolStripButton2.Image = My.Resources.Resources.reload
        Me.ToolStripButton2.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.ToolStripButton2.Margin = New System.Windows.Forms.Padding(10, 1, 0, 2)
        Me.ToolStripButton2.Name = "ToolStripButton2"
        Me.ToolStripButton2.Size = New System.Drawing.Size(26, 26)
        Me.ToolStripButton2.Text = "Actualizar Tabelas"
        '
        'DOCUMENTO_CBTableAdapter
        '
        Me.DOCUMENTO_CBTableAdapter.ClearBeforeFill = True
        '
        'DOCUMENTO_LNTableAdapter
        '
        Me.DOCUMENTO_LNTableAdapter.ClearBeforeFill = True
        '
        'ToolStripLabel3
        '
        Me.ToolStripLabel3.Alignment = System.Windows.Forms.ToolStripItemAlignment.Right
        Me.ToolStripLabel3.BackColor = System.Drawing.Color.Transparent
        Me.ToolStripLabel3.Font = New System.Drawing.Font("Segoe UI Semibold", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ToolStripLabel3.Name = "ToolStripLabel3"
        Me.ToolStripLabel3.Size = New System.Drawing.Size(237, 26)
        Me.ToolStripLabel3.Text = "   Ordens de Produção Automáticas   "
        '
        'ConfAtOrders
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.ClientSize = New System.Drawing.Size(1126, 534)
        Me.Controls.Add(Me.TableLayoutPanel1)
        Me.Controls.Add(Me.ORDEM_PROD_MAN_CBBindingNavigator)
        Me.DoubleBuffered = True
        Me.Name = "ConfAtOrders"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Confirmar Ordens de Produção"
        CType(Me.BrirobexDataSet, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ToolStrip1.ResumeLayout(False)
        Me.ToolStrip1.PerformLayout()
        Me.TableLayoutPanel1.ResumeLayout(False)
        Me.TableLayoutPanel1.PerformLayout()
        Me.SplitContainer1.Panel1.ResumeLayout(False)
        Me.SplitContainer1.Panel2.ResumeLayout(False)
        Me.SplitContainer1.ResumeLayout(False)
        CType(Me.ORDEM_PROD_CBDataGridView, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ORDEM_PROD_LNDataGridView, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DOCUMENTO_LNDataGridView1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DOCUMENTO_CBBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DOCUMENTO_LNBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ORDEM_PROD_MAN_CBBindingNavigator, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ORDEM_PROD_MAN_CBBindingNavigator.ResumeLayout(False)
        Me.ORDEM_PROD_MAN_CBBindingNavigator.PerformLayout()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents BrirobexDataSet As Optiview.BrirobexDataset
    Friend WithEvents ToolStrip1 As System.Windows.Forms.ToolStrip
    Friend WithEvents ToolStripLabel2 As System.Windows.Forms.ToolStripLabel
    Friend WithEvents txtConfCodigo As System.Windows.Forms.ToolStripTextBox
    Friend WithEvents ToolStripLabel1 As System.Windows.Forms.ToolStripLabel
    Friend WithEvents TableLayoutPanel1 As System.Windows.Forms.TableLayoutPanel
    Friend WithEvents SplitContainer1 As System.Windows.Forms.SplitContainer
    Friend WithEvents DOCUMENTO_LNDataGridView1 As System.Windows.Forms.DataGridView
    Friend WithEvents ORDEM_PROD_MAN_CBBindingNavigator As System.Windows.Forms.BindingNavigator
    Friend WithEvents ToolStripButton2 As System.Windows.Forms.ToolStripButton
    Friend WithEvents ORDEM_PROD_CBDataGridView As System.Windows.Forms.DataGridView
    Friend WithEvents ORDEM_PROD_LNDataGridView As System.Windows.Forms.DataGridView
    Friend WithEvents txtExecCodigo As System.Windows.Forms.ToolStripTextBox
    Friend WithEvents DOCUMENTO_CBBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents DOCUMENTO_CBTableAdapter As Optiview.BrirobexDatasetTableAdapters.DOCUMENTO_CBTableAdapter
    Friend WithEvents DOCUMENTO_LNBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents DOCUMENTO_LNTableAdapter As Optiview.BrirobexDatasetTableAdapters.DOCUMENTO_LNTableAdapter
    Friend WithEvents ToolStripLabel3 As System.Windows.Forms.ToolStripLabel
End Class
