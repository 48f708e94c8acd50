<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmDamageStock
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
    Me.components = New System.ComponentModel.Container()
    Dim DataGridViewCellStyle1 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
    Dim DataGridViewCellStyle2 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
    Dim DataGridViewCellStyle3 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
    Dim DataGridViewCellStyle4 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
    Dim DataGridViewCellStyle5 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
    Dim DataGridViewCellStyle6 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
    Me.ToolStrip1 = New System.Windows.Forms.ToolStrip()
    Me.ToolStripLabel1 = New System.Windows.Forms.ToolStripLabel()
    Me.TaskPane1 = New XPExplorerBar.TaskPane()
    Me.Expando1 = New XPExplorerBar.Expando()
    Me.ToolStrip2 = New System.Windows.Forms.ToolStrip()
    Me.ToolStripButton3 = New System.Windows.Forms.ToolStripButton()
    Me.btnDelete = New System.Windows.Forms.ToolStripButton()
    Me.ToolStripSeparator1 = New System.Windows.Forms.ToolStripSeparator()
    Me.ToolStripSplitButton1 = New System.Windows.Forms.ToolStripSplitButton()
    Me.PrintAllToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
    Me.PrintSelectedToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
    Me.ToolStripButton2 = New System.Windows.Forms.ToolStripButton()
    Me.ToolStrip3 = New System.Windows.Forms.ToolStrip()
    Me.ToolStripLabel2 = New System.Windows.Forms.ToolStripLabel()
    Me.txtUSerName = New System.Windows.Forms.ToolStripTextBox()
    Me.ToolStripSeparator3 = New System.Windows.Forms.ToolStripSeparator()
    Me.ToolStripLabel4 = New System.Windows.Forms.ToolStripLabel()
    Me.txtFullName = New System.Windows.Forms.ToolStripTextBox()
    Me.ToolStripSeparator2 = New System.Windows.Forms.ToolStripSeparator()
    Me.ToolStripButton1 = New System.Windows.Forms.ToolStripButton()
    Me.ProgressBar1 = New System.Windows.Forms.ProgressBar()
    Me.Timer1 = New System.Windows.Forms.Timer(Me.components)
    Me.SplitContainer1 = New System.Windows.Forms.SplitContainer()
    Me.dgrdItems = New System.Windows.Forms.DataGridView()
    Me.AdjustmentIdDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
    Me.AdjustmentDateDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
    Me.DescriptionDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
    Me.EnteredByDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
    Me.TotalAmountDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
    Me.DamageStockBindingSource = New System.Windows.Forms.BindingSource(Me.components)
    Me.PharmacyPro12DataSet = New BrabeDex.PharmacyPro12DataSet()
    Me.dgrdItems_Item = New System.Windows.Forms.DataGridView()
    Me.ItemAdjustmentIdDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
    Me.ItemNoDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
    Me.MedicineNameDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
    Me.CostPriceDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
    Me.DamageQtyDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
    Me.AmountDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
    Me.ReasonDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
    Me.DamageStockItemBindingSource = New System.Windows.Forms.BindingSource(Me.components)
    Me.DamageStockTableAdapter = New BrabeDex.PharmacyPro12DataSetTableAdapters.DamageStockTableAdapter()
    Me.DamageStockItemTableAdapter = New BrabeDex.PharmacyPro12DataSetTableAdapters.DamageStockItemTableAdapter()
    Me.ToolStrip1.SuspendLayout()
    CType(Me.TaskPane1, System.ComponentModel.ISupportInitialize).BeginInit()
    Me.TaskPane1.SuspendLayout()
    CType(Me.Expando1, System.ComponentModel.ISupportInitialize).BeginInit()
    Me.Expando1.SuspendLayout()
    Me.ToolStrip2.SuspendLayout()
    Me.ToolStrip3.SuspendLayout()
    Me.SplitContainer1.Panel1.SuspendLayout()
    Me.SplitContainer1.Panel2.SuspendLayout()
    Me.SplitContainer1.SuspendLayout()
    CType(Me.dgrdItems, System.ComponentModel.ISupportInitialize).BeginInit()
    CType(Me.DamageStockBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
    CType(Me.PharmacyPro12DataSet, System.ComponentModel.ISupportInitialize).BeginInit()
    CType(Me.dgrdItems_Item, System.ComponentModel.ISupportInitialize).BeginInit()
    CType(Me.DamageStockItemBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
    Me.SuspendLayout()
    '
    'ToolStrip1
    '
    Me.ToolStrip1.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.ToolStripLabel1})
    Me.ToolStrip1.Location = New System.Drawing.Point(0, 0)
    Me.ToolStrip1.Name = "ToolStrip1"
    Me.ToolStrip1.Size = New System.Drawing.Size(774, 25)
    Me.ToolStrip1.TabIndex = 2
    Me.ToolStrip1.Text = "ToolStrip1"
    '
    'ToolStripLabel1
    '
    Me.ToolStripLabel1.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
    Me.ToolStripLabel1.Name = "ToolStripLabel1"
    Me.ToolStripLabel1.Size = New System.Drawing.Size(125, 22)
    Me.ToolStripLabel1.Text = "Damage Stock"
    '
    'TaskPane1
    '
    Me.TaskPane1.AutoScrollMargin = New System.Drawing.Size(12, 12)
    Me.TaskPane1.CustomSettings.GradientDirection = System.Drawing.Drawing2D.LinearGradientMode.ForwardDiagonal
    Me.TaskPane1.CustomSettings.GradientEndColor = System.Drawing.Color.White
    Me.TaskPane1.CustomSettings.GradientStartColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
    Me.TaskPane1.Dock = System.Windows.Forms.DockStyle.Top
    Me.TaskPane1.Expandos.AddRange(New XPExplorerBar.Expando() {Me.Expando1})
    Me.TaskPane1.Location = New System.Drawing.Point(0, 25)
    Me.TaskPane1.Name = "TaskPane1"
    Me.TaskPane1.Size = New System.Drawing.Size(774, 70)
    Me.TaskPane1.TabIndex = 3
    Me.TaskPane1.Text = "TaskPane1"
    '
    'Expando1
    '
    Me.Expando1.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
                Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
    Me.Expando1.Animate = True
    Me.Expando1.Collapsed = True
    Me.Expando1.CustomHeaderSettings.Margin = 1
    Me.Expando1.CustomHeaderSettings.NormalGradientEndColor = System.Drawing.Color.White
    Me.Expando1.CustomHeaderSettings.NormalGradientStartColor = System.Drawing.Color.White
    Me.Expando1.ExpandedHeight = 60
    Me.Expando1.Font = New System.Drawing.Font("Tahoma", 8.25!)
    Me.Expando1.Items.AddRange(New System.Windows.Forms.Control() {Me.ToolStrip2})
    Me.Expando1.Location = New System.Drawing.Point(12, 12)
    Me.Expando1.Margin = New System.Windows.Forms.Padding(0)
    Me.Expando1.Name = "Expando1"
    Me.Expando1.Size = New System.Drawing.Size(750, 23)
    Me.Expando1.TabIndex = 0
    Me.Expando1.Text = "Expando1"
    '
    'ToolStrip2
    '
    Me.ToolStrip2.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.ToolStripButton3, Me.btnDelete, Me.ToolStripSeparator1, Me.ToolStripSplitButton1, Me.ToolStripButton2})
    Me.ToolStrip2.Location = New System.Drawing.Point(1, 23)
    Me.ToolStrip2.Name = "ToolStrip2"
    Me.ToolStrip2.Size = New System.Drawing.Size(748, 37)
    Me.ToolStrip2.TabIndex = 0
    Me.ToolStrip2.Text = "ToolStrip2"
    '
    'ToolStripButton3
    '
    Me.ToolStripButton3.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
    Me.ToolStripButton3.ForeColor = System.Drawing.Color.White
    Me.ToolStripButton3.Image = My.Resources.Resources.Button
    Me.ToolStripButton3.ImageScaling = System.Windows.Forms.ToolStripItemImageScaling.None
    Me.ToolStripButton3.ImageTransparentColor = System.Drawing.Color.Magenta
    Me.ToolStripButton3.Name = "ToolStripButton3"
    Me.ToolStripButton3.Size = New System.Drawing.Size(113, 34)
    Me.ToolStripButton3.Text = "Add New"
    Me.ToolStripButton3.TextImageRelation = System.Windows.Forms.TextImageRelation.Overlay
    Me.ToolStripButton3.ToolTipText = "Add New (Ctrl + N)"
    '
    'btnDelete
    '
    Me.btnDelete.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
    Me.btnDelete.ForeColor = System.Drawing.Color.White
    Me.btnDelete.Image = My.Resources.Resources.Button
    Me.btnDelete.ImageScaling = System.Windows.Forms.ToolStripItemImageScaling.None
    Me.btnDelete.ImageTransparentColor = System.Drawing.Color.Magenta
    Me.btnDelete.Name = "btnDelete"
    Me.btnDelete.Size = New System.Drawing.Size(113, 34)
    Me.btnDelete.Text = "&Delete"
    Me.btnDelete.TextImageRelation = System.Windows.Forms.TextImageRelation.Overlay
    Me.btnDelete.ToolTipText = "Add New (Ctrl + N)"
    '
    'ToolStripSeparator1
    '
    Me.ToolStripSeparator1.Name = "ToolStripSeparator1"
    Me.ToolStripSeparator1.Size = New System.Drawing.Size(6, 37)
    '
    'ToolStripSplitButton1
    '
    Me.ToolStripSplitButton1.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.PrintAllToolStripMenuItem, Me.PrintSelectedToolStripMenuItem})
    Me.ToolStripSplitButton1.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
    Me.ToolStripSplitButton1.ForeColor = System.Drawing.Color.White
    Me.ToolStripSplitButton1.Image = My.Resources.Resources.Button
    Me.ToolStripSplitButton1.ImageScaling = System.Windows.Forms.ToolStripItemImageScaling.None
    Me.ToolStripSplitButton1.ImageTransparentColor = System.Drawing.Color.Magenta
    Me.ToolStripSplitButton1.Name = "ToolStripSplitButton1"
    Me.ToolStripSplitButton1.Size = New System.Drawing.Size(125, 34)
    Me.ToolStripSplitButton1.Text = "Print"
    Me.ToolStripSplitButton1.TextImageRelation = System.Windows.Forms.TextImageRelation.Overlay
    '
    'PrintAllToolStripMenuItem
    '
    Me.PrintAllToolStripMenuItem.Name = "PrintAllToolStripMenuItem"
    Me.PrintAllToolStripMenuItem.Size = New System.Drawing.Size(153, 22)
    Me.PrintAllToolStripMenuItem.Text = "Print All"
    '
    'PrintSelectedToolStripMenuItem
    '
    Me.PrintSelectedToolStripMenuItem.Name = "PrintSelectedToolStripMenuItem"
    Me.PrintSelectedToolStripMenuItem.Size = New System.Drawing.Size(153, 22)
    Me.PrintSelectedToolStripMenuItem.Text = "Print Selected"
    '
    'ToolStripButton2
    '
    Me.ToolStripButton2.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
    Me.ToolStripButton2.ForeColor = System.Drawing.Color.White
    Me.ToolStripButton2.Image = My.Resources.Resources.Button
    Me.ToolStripButton2.ImageScaling = System.Windows.Forms.ToolStripItemImageScaling.None
    Me.ToolStripButton2.ImageTransparentColor = System.Drawing.Color.Magenta
    Me.ToolStripButton2.Name = "ToolStripButton2"
    Me.ToolStripButton2.Size = New System.Drawing.Size(113, 34)
    Me.ToolStripButton2.Text = "&Close"
    Me.ToolStripButton2.TextImageRelation = System.Windows.Forms.TextImageRelation.Overlay
    Me.ToolStripButton2.ToolTipText = "Close (Ctrl + C)"
    '
    'ToolStrip3
    '
    Me.ToolStrip3.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
    Me.ToolStrip3.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.ToolStripLabel2, Me.txtUSerName, Me.ToolStripSeparator3, Me.ToolStripLabel4, Me.txtFullName, Me.ToolStripSeparator2, Me.ToolStripButton1})
    Me.ToolStrip3.Location = New System.Drawing.Point(0, 95)
    Me.ToolStrip3.Name = "ToolStrip3"
    Me.ToolStrip3.Size = New System.Drawing.Size(774, 37)
    Me.ToolStrip3.TabIndex = 4
    Me.ToolStrip3.Text = "User Name"
    '
    'ToolStripLabel2
    '
    Me.ToolStripLabel2.Name = "ToolStripLabel2"
    Me.ToolStripLabel2.Size = New System.Drawing.Size(43, 34)
    Me.ToolStripLabel2.Text = "Date :"
    '
    'txtUSerName
    '
    Me.txtUSerName.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
    Me.txtUSerName.Name = "txtUSerName"
    Me.txtUSerName.Size = New System.Drawing.Size(100, 37)
    '
    'ToolStripSeparator3
    '
    Me.ToolStripSeparator3.Name = "ToolStripSeparator3"
    Me.ToolStripSeparator3.Size = New System.Drawing.Size(6, 37)
    '
    'ToolStripLabel4
    '
    Me.ToolStripLabel4.Name = "ToolStripLabel4"
    Me.ToolStripLabel4.Size = New System.Drawing.Size(102, 34)
    Me.ToolStripLabel4.Text = "Medicine Name :"
    '
    'txtFullName
    '
    Me.txtFullName.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
    Me.txtFullName.Name = "txtFullName"
    Me.txtFullName.Size = New System.Drawing.Size(100, 37)
    '
    'ToolStripSeparator2
    '
    Me.ToolStripSeparator2.Name = "ToolStripSeparator2"
    Me.ToolStripSeparator2.Size = New System.Drawing.Size(6, 37)
    '
    'ToolStripButton1
    '
    Me.ToolStripButton1.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
    Me.ToolStripButton1.ForeColor = System.Drawing.Color.White
    Me.ToolStripButton1.Image = My.Resources.Resources.Button
    Me.ToolStripButton1.ImageScaling = System.Windows.Forms.ToolStripItemImageScaling.None
    Me.ToolStripButton1.ImageTransparentColor = System.Drawing.Color.Magenta
    Me.ToolStripButton1.Name = "ToolStripButton1"
    Me.ToolStripButton1.Size = New System.Drawing.Size(113, 34)
    Me.ToolStripButton1.Text = "&Show All"
    Me.ToolStripButton1.TextImageRelation = System.Windows.Forms.TextImageRelation.Overlay
    '
    'ProgressBar1
    '
    Me.ProgressBar1.Location = New System.Drawing.Point(0, 135)
    Me.ProgressBar1.Name = "ProgressBar1"
    Me.ProgressBar1.Size = New System.Drawing.Size(100, 23)
    Me.ProgressBar1.TabIndex = 13
    Me.ProgressBar1.Visible = False
    '
    'Timer1
    '
    Me.Timer1.Enabled = True
    '
    'SplitContainer1
    '
    Me.SplitContainer1.Dock = System.Windows.Forms.DockStyle.Fill
    Me.SplitContainer1.Location = New System.Drawing.Point(0, 132)
    Me.SplitContainer1.Name = "SplitContainer1"
    Me.SplitContainer1.Orientation = System.Windows.Forms.Orientation.Horizontal
    '
    'SplitContainer1.Panel1
    '
    Me.SplitContainer1.Panel1.Controls.Add(Me.dgrdItems)
    '
    'SplitContainer1.Panel2
    '
    Me.SplitContainer1.Panel2.Controls.Add(Me.dgrdItems_Item)
    Me.SplitContainer1.Panel2MinSize = 40
    Me.SplitContainer1.Size = New System.Drawing.Size(774, 610)
    Me.SplitContainer1.SplitterDistance = 437
    Me.SplitContainer1.TabIndex = 14
    '
    'dgrdItems
    '
    Me.dgrdItems.AllowUserToAddRows = False
    Me.dgrdItems.AutoGenerateColumns = False
    Me.dgrdItems.AutoSizeColumnsMode = System.Windows.Forms.DataGridViewAutoSizeColumnsMode.DisplayedCells
    Me.dgrdItems.AutoSizeRowsMode = System.Windows.Forms.DataGridViewAutoSizeRowsMode.AllCells
    DataGridViewCellStyle1.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
    DataGridViewCellStyle1.BackColor = System.Drawing.SystemColors.Control
    DataGridViewCellStyle1.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
    DataGridViewCellStyle1.ForeColor = System.Drawing.SystemColors.WindowText
    DataGridViewCellStyle1.SelectionBackColor = System.Drawing.SystemColors.Highlight
    DataGridViewCellStyle1.SelectionForeColor = System.Drawing.SystemColors.HighlightText
    DataGridViewCellStyle1.WrapMode = System.Windows.Forms.DataGridViewTriState.[True]
    Me.dgrdItems.ColumnHeadersDefaultCellStyle = DataGridViewCellStyle1
    Me.dgrdItems.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
    Me.dgrdItems.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.AdjustmentIdDataGridViewTextBoxColumn, Me.AdjustmentDateDataGridViewTextBoxColumn, Me.DescriptionDataGridViewTextBoxColumn, Me.EnteredByDataGridViewTextBoxColumn, Me.TotalAmountDataGridViewTextBoxColumn})
    Me.dgrdItems.DataSource = Me.DamageStockBindingSource
    DataGridViewCellStyle2.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
    DataGridViewCellStyle2.BackColor = System.Drawing.SystemColors.Window
    DataGridViewCellStyle2.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
    DataGridViewCellStyle2.ForeColor = System.Drawing.SystemColors.ControlText
    DataGridViewCellStyle2.SelectionBackColor = System.Drawing.SystemColors.Highlight
    DataGridViewCellStyle2.SelectionForeColor = System.Drawing.SystemColors.HighlightText
    DataGridViewCellStyle2.WrapMode = System.Windows.Forms.DataGridViewTriState.[False]
    Me.dgrdItems.DefaultCellStyle = DataGridViewCellStyle2
    Me.dgrdItems.Dock = System.Windows.Forms.DockStyle.Fill
    Me.dgrdItems.Location = New System.Drawing.Point(0, 0)
    Me.dgrdItems.Name = "dgrdItems"
    Me.dgrdItems.ReadOnly = True
    DataGridViewCellStyle3.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
    DataGridViewCellStyle3.BackColor = System.Drawing.SystemColors.Control
    DataGridViewCellStyle3.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
    DataGridViewCellStyle3.ForeColor = System.Drawing.SystemColors.WindowText
    DataGridViewCellStyle3.SelectionBackColor = System.Drawing.SystemColors.Highlight
    DataGridViewCellStyle3.SelectionForeColor = System.Drawing.SystemColors.HighlightText
    DataGridViewCellStyle3.WrapMode = System.Windows.Forms.DataGridViewTriState.[True]
    Me.dgrdItems.RowHeadersDefaultCellStyle = DataGridViewCellStyle3
    Me.dgrdItems.Size = New System.Drawing.Size(774, 437)
    Me.dgrdItems.StandardTab = True
    Me.dgrdItems.TabIndex = 12
    '
    'AdjustmentIdDataGridViewTextBoxColumn
    '
    Me.AdjustmentIdDataGridViewTextBoxColumn.DataPropertyName = "AdjustmentId"
    Me.AdjustmentIdDataGridViewTextBoxColumn.HeaderText = "AdjustmentId"
    Me.AdjustmentIdDataGridViewTextBoxColumn.Name = "AdjustmentIdDataGridViewTextBoxColumn"
    Me.AdjustmentIdDataGridViewTextBoxColumn.ReadOnly = True
    Me.AdjustmentIdDataGridViewTextBoxColumn.Width = 109
    '
    'AdjustmentDateDataGridViewTextBoxColumn
    '
    Me.AdjustmentDateDataGridViewTextBoxColumn.DataPropertyName = "AdjustmentDate"
    Me.AdjustmentDateDataGridViewTextBoxColumn.HeaderText = "AdjustmentDate"
    Me.AdjustmentDateDataGridViewTextBoxColumn.Name = "AdjustmentDateDataGridViewTextBoxColumn"
    Me.AdjustmentDateDataGridViewTextBoxColumn.ReadOnly = True
    Me.AdjustmentDateDataGridViewTextBoxColumn.Width = 124
    '
    'DescriptionDataGridViewTextBoxColumn
    '
    Me.DescriptionDataGridViewTextBoxColumn.DataPropertyName = "Description"
    Me.DescriptionDataGridViewTextBoxColumn.HeaderText = "Description"
    Me.DescriptionDataGridViewTextBoxColumn.Name = "DescriptionDataGridViewTextBoxColumn"
    Me.DescriptionDataGridViewTextBoxColumn.ReadOnly = True
    Me.DescriptionDataGridViewTextBoxColumn.Width = 96
    '
    'EnteredByDataGridViewTextBoxColumn
    '
    Me.EnteredByDataGridViewTextBoxColumn.DataPropertyName = "EnteredBy"
    Me.EnteredByDataGridViewTextBoxColumn.HeaderText = "EnteredBy"
    Me.EnteredByDataGridViewTextBoxColumn.Name = "EnteredByDataGridViewTextBoxColumn"
    Me.EnteredByDataGridViewTextBoxColumn.ReadOnly = True
    Me.EnteredByDataGridViewTextBoxColumn.Width = 91
    '
    'TotalAmountDataGridViewTextBoxColumn
    '
    Me.TotalAmountDataGridViewTextBoxColumn.DataPropertyName = "TotalAmount"
    Me.TotalAmountDataGridViewTextBoxColumn.HeaderText = "TotalAmount"
    Me.TotalAmountDataGridViewTextBoxColumn.Name = "TotalAmountDataGridViewTextBoxColumn"
    Me.TotalAmountDataGridViewTextBoxColumn.ReadOnly = True
    Me.TotalAmountDataGridViewTextBoxColumn.Width = 104
    '
    'DamageStockBindingSource
    '
    Me.DamageStockBindingSource.DataMember = "DamageStock"
    Me.DamageStockBindingSource.DataSource = Me.PharmacyPro12DataSet
    '
    'PharmacyPro12DataSet
    '
    Me.PharmacyPro12DataSet.DataSetName = "PharmacyPro12DataSet"
    Me.PharmacyPro12DataSet.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
    '
    'dgrdItems_Item
    '
    Me.dgrdItems_Item.AllowUserToAddRows = False
    Me.dgrdItems_Item.AutoGenerateColumns = False
    Me.dgrdItems_Item.AutoSizeColumnsMode = System.Windows.Forms.DataGridViewAutoSizeColumnsMode.DisplayedCells
    Me.dgrdItems_Item.AutoSizeRowsMode = System.Windows.Forms.DataGridViewAutoSizeRowsMode.AllCells
    DataGridViewCellStyle4.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
    DataGridViewCellStyle4.BackColor = System.Drawing.SystemColors.Control
    DataGridViewCellStyle4.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
    DataGridViewCellStyle4.ForeColor = System.Drawing.SystemColors.WindowText
    DataGridViewCellStyle4.SelectionBackColor = System.Drawing.SystemColors.Highlight
    DataGridViewCellStyle4.SelectionForeColor = System.Drawing.SystemColors.HighlightText
    DataGridViewCellStyle4.WrapMode = System.Windows.Forms.DataGridViewTriState.[True]
    Me.dgrdItems_Item.ColumnHeadersDefaultCellStyle = DataGridViewCellStyle4
    Me.dgrdItems_Item.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
    Me.dgrdItems_Item.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.ItemAdjustmentIdDataGridViewTextBoxColumn, Me.ItemNoDataGridViewTextBoxColumn, Me.MedicineNameDataGridViewTextBoxColumn, Me.CostPriceDataGridViewTextBoxColumn, Me.DamageQtyDataGridViewTextBoxColumn, Me.AmountDataGridViewTextBoxColumn, Me.ReasonDataGridViewTextBoxColumn})
    Me.dgrdItems_Item.DataSource = Me.DamageStockItemBindingSource
    DataGridViewCellStyle5.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
    DataGridViewCellStyle5.BackColor = System.Drawing.SystemColors.Window
    DataGridViewCellStyle5.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
    DataGridViewCellStyle5.ForeColor = System.Drawing.SystemColors.ControlText
    DataGridViewCellStyle5.SelectionBackColor = System.Drawing.SystemColors.Highlight
    DataGridViewCellStyle5.SelectionForeColor = System.Drawing.SystemColors.HighlightText
    DataGridViewCellStyle5.WrapMode = System.Windows.Forms.DataGridViewTriState.[False]
    Me.dgrdItems_Item.DefaultCellStyle = DataGridViewCellStyle5
    Me.dgrdItems_Item.Dock = System.Windows.Forms.DockStyle.Fill
    Me.dgrdItems_Item.Location = New System.Drawing.Point(0, 0)
    Me.dgrdItems_Item.Name = "dgrdItems_Item"
    Me.dgrdItems_Item.ReadOnly = True
    DataGridViewCellStyle6.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
    DataGridViewCellStyle6.BackColor = System.Drawing.SystemColors.Control
    DataGridViewCellStyle6.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
    DataGridViewCellStyle6.ForeColor = System.Drawing.SystemColors.WindowText
    DataGridViewCellStyle6.SelectionBackColor = System.Drawing.SystemColors.Highlight
    DataGridViewCellStyle6.SelectionForeColor = System.Drawing.SystemColors.HighlightText
    DataGridViewCellStyle6.WrapMode = System.Windows.Forms.DataGridViewTriState.[True]
    Me.dgrdItems_Item.RowHeadersDefaultCellStyle = DataGridViewCellStyle6
    Me.dgrdItems_Item.Size = New System.Drawing.Size(774, 169)
    Me.dgrdItems_Item.StandardTab = True
    Me.dgrdItems_Item.TabIndex = 13
    '
    'ItemAdjustmentIdDataGridViewTextBoxColumn
    '
    Me.ItemAdjustmentIdDataGridViewTextBoxColumn.DataPropertyName = "ItemAdjustmentId"
    Me.ItemAdjustmentIdDataGridViewTextBoxColumn.HeaderText = "ItemAdjustmentId"
    Me.ItemAdjustmentIdDataGridViewTextBoxColumn.Name = "ItemAdjustmentIdDataGridViewTextBoxColumn"
    Me.ItemAdjustmentIdDataGridViewTextBoxColumn.ReadOnly = True
    Me.ItemAdjustmentIdDataGridViewTextBoxColumn.Visible = False
    Me.ItemAdjustmentIdDataGridViewTextBoxColumn.Width = 136
    '
    'ItemNoDataGridViewTextBoxColumn
    '
    Me.ItemNoDataGridViewTextBoxColumn.DataPropertyName = "ItemNo"
    Me.ItemNoDataGridViewTextBoxColumn.HeaderText = "ItemNo"
    Me.ItemNoDataGridViewTextBoxColumn.Name = "ItemNoDataGridViewTextBoxColumn"
    Me.ItemNoDataGridViewTextBoxColumn.ReadOnly = True
    Me.ItemNoDataGridViewTextBoxColumn.Width = 74
    '
    'MedicineNameDataGridViewTextBoxColumn
    '
    Me.MedicineNameDataGridViewTextBoxColumn.DataPropertyName = "MedicineName"
    Me.MedicineNameDataGridViewTextBoxColumn.HeaderText = "MedicineName"
    Me.MedicineNameDataGridViewTextBoxColumn.Name = "MedicineNameDataGridViewTextBoxColumn"
    Me.MedicineNameDataGridViewTextBoxColumn.ReadOnly = True
    Me.MedicineNameDataGridViewTextBoxColumn.Width = 114
    '
    'CostPriceDataGridViewTextBoxColumn
    '
    Me.CostPriceDataGridViewTextBoxColumn.DataPropertyName = "CostPrice"
    Me.CostPriceDataGridViewTextBoxColumn.HeaderText = "CostPrice"
    Me.CostPriceDataGridViewTextBoxColumn.Name = "CostPriceDataGridViewTextBoxColumn"
    Me.CostPriceDataGridViewTextBoxColumn.ReadOnly = True
    Me.CostPriceDataGridViewTextBoxColumn.Width = 86
    '
    'DamageQtyDataGridViewTextBoxColumn
    '
    Me.DamageQtyDataGridViewTextBoxColumn.DataPropertyName = "DamageQty"
    Me.DamageQtyDataGridViewTextBoxColumn.HeaderText = "DamageQty"
    Me.DamageQtyDataGridViewTextBoxColumn.Name = "DamageQtyDataGridViewTextBoxColumn"
    Me.DamageQtyDataGridViewTextBoxColumn.ReadOnly = True
    '
    'AmountDataGridViewTextBoxColumn
    '
    Me.AmountDataGridViewTextBoxColumn.DataPropertyName = "Amount"
    Me.AmountDataGridViewTextBoxColumn.HeaderText = "Amount"
    Me.AmountDataGridViewTextBoxColumn.Name = "AmountDataGridViewTextBoxColumn"
    Me.AmountDataGridViewTextBoxColumn.ReadOnly = True
    Me.AmountDataGridViewTextBoxColumn.Width = 76
    '
    'ReasonDataGridViewTextBoxColumn
    '
    Me.ReasonDataGridViewTextBoxColumn.DataPropertyName = "Reason"
    Me.ReasonDataGridViewTextBoxColumn.HeaderText = "Reason"
    Me.ReasonDataGridViewTextBoxColumn.Name = "ReasonDataGridViewTextBoxColumn"
    Me.ReasonDataGridViewTextBoxColumn.ReadOnly = True
    Me.ReasonDataGridViewTextBoxColumn.Width = 74
    '
    'DamageStockItemBindingSource
    '
    Me.DamageStockItemBindingSource.DataMember = "DamageStockItem"
    Me.DamageStockItemBindingSource.DataSource = Me.PharmacyPro12DataSet
    '
    'DamageStockTableAdapter
    '
    Me.DamageStockTableAdapter.ClearBeforeFill = True
    '
    'DamageStockItemTableAdapter
    '
    Me.DamageStockItemTableAdapter.ClearBeforeFill = True
    '
    'frmDamageStock
    '
    Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
    Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
    Me.ClientSize = New System.Drawing.Size(774, 742)
    Me.Controls.Add(Me.SplitContainer1)
    Me.Controls.Add(Me.ProgressBar1)
    Me.Controls.Add(Me.ToolStrip3)
    Me.Controls.Add(Me.TaskPane1)
    Me.Controls.Add(Me.ToolStrip1)
    Me.KeyPreview = True
    Me.Name = "frmDamageStock"
    Me.Text = "Damage Stock"
    Me.ToolStrip1.ResumeLayout(False)
    Me.ToolStrip1.PerformLayout()
    CType(Me.TaskPane1, System.ComponentModel.ISupportInitialize).EndInit()
    Me.TaskPane1.ResumeLayout(False)
    CType(Me.Expando1, System.ComponentModel.ISupportInitialize).EndInit()
    Me.Expando1.ResumeLayout(False)
    Me.Expando1.PerformLayout()
    Me.ToolStrip2.ResumeLayout(False)
    Me.ToolStrip2.PerformLayout()
    Me.ToolStrip3.ResumeLayout(False)
    Me.ToolStrip3.PerformLayout()
    Me.SplitContainer1.Panel1.ResumeLayout(False)
    Me.SplitContainer1.Panel2.ResumeLayout(False)
    Me.SplitContainer1.ResumeLayout(False)
    CType(Me.dgrdItems, System.ComponentModel.ISupportInitialize).EndInit()
    CType(Me.DamageStockBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
    CType(Me.PharmacyPro12DataSet, System.ComponentModel.ISupportInitialize).EndInit()
    CType(Me.dgrdItems_Item, System.ComponentModel.ISupportInitialize).EndInit()
    CType(Me.DamageStockItemBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
    Me.ResumeLayout(False)
    Me.PerformLayout()

  End Sub
  Friend WithEvents ToolStrip1 As System.Windows.Forms.ToolStrip
  Friend WithEvents ToolStripLabel1 As System.Windows.Forms.ToolStripLabel
  Friend WithEvents TaskPane1 As XPExplorerBar.TaskPane
  Friend WithEvents Expando1 As XPExplorerBar.Expando
  Friend WithEvents ToolStrip2 As System.Windows.Forms.ToolStrip
  Friend WithEvents ToolStripButton3 As System.Windows.Forms.ToolStripButton
  Friend WithEvents btnDelete As System.Windows.Forms.ToolStripButton
  Friend WithEvents ToolStripSeparator1 As System.Windows.Forms.ToolStripSeparator
  Friend WithEvents ToolStripSplitButton1 As System.Windows.Forms.ToolStripSplitButton
  Friend WithEvents PrintAllToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
  Friend WithEvents PrintSelectedToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
  Friend WithEvents ToolStripButton2 As System.Windows.Forms.ToolStripButton
  Friend WithEvents ToolStrip3 As System.Windows.Forms.ToolStrip
  Friend WithEvents ToolStripLabel2 As System.Windows.Forms.ToolStripLabel
  Friend WithEvents txtUSerName As System.Windows.Forms.ToolStripTextBox
  Friend WithEvents ToolStripSeparator3 As System.Windows.Forms.ToolStripSeparator
  Friend WithEvents ToolStripLabel4 As System.Windows.Forms.ToolStripLabel
  Friend WithEvents txtFullName As System.Windows.Forms.ToolStripTextBox
  Friend WithEvents ToolStripSeparator2 As System.Windows.Forms.ToolStripSeparator
  Friend WithEvents ToolStripButton1 As System.Windows.Forms.ToolStripButton
  Friend WithEvents ProgressBar1 As System.Windows.Forms.ProgressBar
  Friend WithEvents Timer1 As System.Windows.Forms.Timer
  Friend WithEvents SplitContainer1 As System.Windows.Forms.SplitContainer
  Friend WithEvents dgrdItems As System.Windows.Forms.DataGridView
  Friend WithEvents dgrdItems_Item As System.Windows.Forms.DataGridView
  Friend WithEvents PharmacyPro12DataSet As BrabeDex.PharmacyPro12DataSet
  Friend WithEvents DamageStockBindingSource As System.Windows.Forms.BindingSource
  Friend WithEvents DamageStockTableAdapter As BrabeDex.PharmacyPro12DataSetTableAdapters.DamageStockTableAdapter
  Friend WithEvents AdjustmentIdDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
  Friend WithEvents AdjustmentDateDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
  Friend WithEvents DescriptionDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
  Friend WithEvents EnteredByDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
  Friend WithEvents TotalAmountDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
  Friend WithEvents DamageStockItemBindingSource As System.Windows.Forms.BindingSource
  Friend WithEvents DamageStockItemTableAdapter As BrabeDex.PharmacyPro12DataSetTableAdapters.DamageStockItemTableAdapter
  Friend WithEvents ItemAdjustmentIdDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
  Friend WithEvents ItemNoDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
  Friend WithEvents MedicineNameDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
  Friend WithEvents CostPriceDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
  Friend WithEvents DamageQtyDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
  Friend WithEvents AmountDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
  Friend WithEvents ReasonDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
End Class
