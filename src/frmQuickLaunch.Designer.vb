<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmQuickLaunch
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
        Me.Timer1 = New System.Windows.Forms.Timer(Me.components)
        Me.Timer2 = New System.Windows.Forms.Timer(Me.components)
        Me.Timer3 = New System.Windows.Forms.Timer(Me.components)
        Me.ProgressBar1 = New System.Windows.Forms.ProgressBar()
        Me.Panel1 = New System.Windows.Forms.Panel()
        Me.lblDateTime = New System.Windows.Forms.Label()
        Me.lblUserName = New System.Windows.Forms.Label()
        Me.GroupBox1 = New System.Windows.Forms.GroupBox()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.Button1 = New System.Windows.Forms.Button()
        Me.btnSalesInvoice = New System.Windows.Forms.Button()
        Me.Button2 = New System.Windows.Forms.Button()
        Me.Button3 = New System.Windows.Forms.Button()
        Me.Button4 = New System.Windows.Forms.Button()
        Me.Button5 = New System.Windows.Forms.Button()
        Me.Button6 = New System.Windows.Forms.Button()
        Me.Button7 = New System.Windows.Forms.Button()
        Me.Button8 = New System.Windows.Forms.Button()
        Me.Button9 = New System.Windows.Forms.Button()
        Me.PharmacyPro12DataSet = New BrabeDex.PharmacyPro12DataSet()
        Me.SubItemsBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.SubItemsTableAdapter = New BrabeDex.PharmacyPro12DataSetTableAdapters.SubItemsTableAdapter()
        Me.SalesBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.SalesTableAdapter = New BrabeDex.PharmacyPro12DataSetTableAdapters.SalesTableAdapter()
        Me.SalesItemBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.SalesItemTableAdapter = New BrabeDex.PharmacyPro12DataSetTableAdapters.SalesItemTableAdapter()
        Me.Panel1.SuspendLayout()
        Me.GroupBox1.SuspendLayout()
        CType(Me.PharmacyPro12DataSet, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.SubItemsBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.SalesBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.SalesItemBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'Timer1
        '
        Me.Timer1.Enabled = True
        Me.Timer1.Interval = 1000
        '
        'Timer3
        '
        Me.Timer3.Interval = 1000
        '
        'Panel1
        '
        Me.Panel1.BackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.Panel1.Controls.Add(Me.lblDateTime)
        Me.Panel1.Controls.Add(Me.lblUserName)
        Me.Panel1.Controls.Add(Me.ProgressBar1)
        Me.Panel1.Dock = System.Windows.Forms.DockStyle.Top
        Me.Panel1.Location = New System.Drawing.Point(0, 0)
        Me.Panel1.Name = "Panel1"
        Me.Panel1.Size = New System.Drawing.Size(784, 60)
        Me.Panel1.TabIndex = 0
        '
        'lblUserName
        '
        Me.lblUserName.AutoSize = True
        Me.lblUserName.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Bold)
        Me.lblUserName.ForeColor = System.Drawing.Color.White
        Me.lblUserName.Location = New System.Drawing.Point(12, 8)
        Me.lblUserName.Name = "lblUserName"
        Me.lblUserName.Size = New System.Drawing.Size(100, 18)
        Me.lblUserName.TabIndex = 0
        Me.lblUserName.Text = "User"
        '
        'lblDateTime
        '
        Me.lblDateTime.AutoSize = True
        Me.lblDateTime.Font = New System.Drawing.Font("Verdana", 9.75!)
        Me.lblDateTime.ForeColor = System.Drawing.Color.White
        Me.lblDateTime.Location = New System.Drawing.Point(12, 34)
        Me.lblDateTime.Name = "lblDateTime"
        Me.lblDateTime.Size = New System.Drawing.Size(100, 16)
        Me.lblDateTime.TabIndex = 1
        '
        'ProgressBar1
        '
        Me.ProgressBar1.Location = New System.Drawing.Point(560, 20)
        Me.ProgressBar1.Name = "ProgressBar1"
        Me.ProgressBar1.Size = New System.Drawing.Size(200, 16)
        Me.ProgressBar1.TabIndex = 2
        '
        'GroupBox1
        '
        Me.GroupBox1.Controls.Add(Me.Label1)
        Me.GroupBox1.Controls.Add(Me.Button1)
        Me.GroupBox1.Controls.Add(Me.btnSalesInvoice)
        Me.GroupBox1.Controls.Add(Me.Button2)
        Me.GroupBox1.Controls.Add(Me.Button3)
        Me.GroupBox1.Controls.Add(Me.Button4)
        Me.GroupBox1.Controls.Add(Me.Button5)
        Me.GroupBox1.Controls.Add(Me.Button6)
        Me.GroupBox1.Controls.Add(Me.Button7)
        Me.GroupBox1.Controls.Add(Me.Button8)
        Me.GroupBox1.Controls.Add(Me.Button9)
        Me.GroupBox1.Font = New System.Drawing.Font("Verdana", 9.75!)
        Me.GroupBox1.Location = New System.Drawing.Point(12, 76)
        Me.GroupBox1.Name = "GroupBox1"
        Me.GroupBox1.Size = New System.Drawing.Size(520, 260)
        Me.GroupBox1.TabIndex = 1
        Me.GroupBox1.TabStop = False
        Me.GroupBox1.Text = "Quick Launch"
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Location = New System.Drawing.Point(180, 220)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(170, 16)
        Me.Label1.TabIndex = 10
        Me.Label1.Text = "Software not Activated."
        '
        'Button1
        '
        Me.Button1.Location = New System.Drawing.Point(16, 212)
        Me.Button1.Name = "Button1"
        Me.Button1.Size = New System.Drawing.Size(156, 34)
        Me.Button1.TabIndex = 0
        Me.Button1.Text = "Activate Now"
        Me.Button1.UseVisualStyleBackColor = True
        '
        'btnSalesInvoice
        '
        Me.btnSalesInvoice.Location = New System.Drawing.Point(16, 28)
        Me.btnSalesInvoice.Name = "btnSalesInvoice"
        Me.btnSalesInvoice.Size = New System.Drawing.Size(156, 34)
        Me.btnSalesInvoice.TabIndex = 1
        Me.btnSalesInvoice.Text = "Sales Invoice"
        Me.btnSalesInvoice.UseVisualStyleBackColor = True
        '
        'Button2
        '
        Me.Button2.Location = New System.Drawing.Point(184, 28)
        Me.Button2.Name = "Button2"
        Me.Button2.Size = New System.Drawing.Size(156, 34)
        Me.Button2.TabIndex = 2
        Me.Button2.Text = "Sales Return"
        Me.Button2.UseVisualStyleBackColor = True
        '
        'Button3
        '
        Me.Button3.Location = New System.Drawing.Point(352, 28)
        Me.Button3.Name = "Button3"
        Me.Button3.Size = New System.Drawing.Size(156, 34)
        Me.Button3.TabIndex = 3
        Me.Button3.Text = "Patients"
        Me.Button3.UseVisualStyleBackColor = True
        '
        'Button4
        '
        Me.Button4.Location = New System.Drawing.Point(16, 72)
        Me.Button4.Name = "Button4"
        Me.Button4.Size = New System.Drawing.Size(156, 34)
        Me.Button4.TabIndex = 4
        Me.Button4.Text = "Purchase Invoice"
        Me.Button4.UseVisualStyleBackColor = True
        '
        'Button5
        '
        Me.Button5.Location = New System.Drawing.Point(184, 72)
        Me.Button5.Name = "Button5"
        Me.Button5.Size = New System.Drawing.Size(156, 34)
        Me.Button5.TabIndex = 5
        Me.Button5.Text = "Purchase Return"
        Me.Button5.UseVisualStyleBackColor = True
        '
        'Button6
        '
        Me.Button6.Location = New System.Drawing.Point(352, 72)
        Me.Button6.Name = "Button6"
        Me.Button6.Size = New System.Drawing.Size(156, 34)
        Me.Button6.TabIndex = 6
        Me.Button6.Text = "Vendors"
        Me.Button6.UseVisualStyleBackColor = True
        '
        'Button7
        '
        Me.Button7.Location = New System.Drawing.Point(16, 116)
        Me.Button7.Name = "Button7"
        Me.Button7.Size = New System.Drawing.Size(156, 34)
        Me.Button7.TabIndex = 7
        Me.Button7.Text = "Items In Stock"
        Me.Button7.UseVisualStyleBackColor = True
        '
        'Button8
        '
        Me.Button8.Location = New System.Drawing.Point(184, 116)
        Me.Button8.Name = "Button8"
        Me.Button8.Size = New System.Drawing.Size(156, 34)
        Me.Button8.TabIndex = 8
        Me.Button8.Text = "Damage Stock"
        Me.Button8.UseVisualStyleBackColor = True
        '
        'Button9
        '
        Me.Button9.Location = New System.Drawing.Point(352, 116)
        Me.Button9.Name = "Button9"
        Me.Button9.Size = New System.Drawing.Size(156, 34)
        Me.Button9.TabIndex = 9
        Me.Button9.Text = "Accounts Register"
        Me.Button9.UseVisualStyleBackColor = True
        '
        'PharmacyPro12DataSet
        '
        Me.PharmacyPro12DataSet.DataSetName = "PharmacyPro12DataSet"
        Me.PharmacyPro12DataSet.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'SubItemsBindingSource
        '
        Me.SubItemsBindingSource.DataMember = "SubItems"
        Me.SubItemsBindingSource.DataSource = Me.PharmacyPro12DataSet
        '
        'SubItemsTableAdapter
        '
        Me.SubItemsTableAdapter.ClearBeforeFill = True
        '
        'SalesBindingSource
        '
        Me.SalesBindingSource.DataMember = "Sales"
        Me.SalesBindingSource.DataSource = Me.PharmacyPro12DataSet
        '
        'SalesTableAdapter
        '
        Me.SalesTableAdapter.ClearBeforeFill = True
        '
        'SalesItemBindingSource
        '
        Me.SalesItemBindingSource.DataMember = "SalesItem"
        Me.SalesItemBindingSource.DataSource = Me.PharmacyPro12DataSet
        '
        'SalesItemTableAdapter
        '
        Me.SalesItemTableAdapter.ClearBeforeFill = True
        '
        'frmQuickLaunch
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.Color.White
        Me.ClientSize = New System.Drawing.Size(784, 562)
        Me.Controls.Add(Me.GroupBox1)
        Me.Controls.Add(Me.Panel1)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.None
        Me.Name = "frmQuickLaunch"
        Me.Text = "Quick Launch"
        Me.WindowState = System.Windows.Forms.FormWindowState.Maximized
        Me.Panel1.ResumeLayout(False)
        Me.Panel1.PerformLayout()
        Me.GroupBox1.ResumeLayout(False)
        Me.GroupBox1.PerformLayout()
        CType(Me.PharmacyPro12DataSet, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.SubItemsBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.SalesBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.SalesItemBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents Timer1 As System.Windows.Forms.Timer
    Friend WithEvents Timer2 As System.Windows.Forms.Timer
    Friend WithEvents Timer3 As System.Windows.Forms.Timer
    Friend WithEvents ProgressBar1 As System.Windows.Forms.ProgressBar
    Friend WithEvents Panel1 As System.Windows.Forms.Panel
    Friend WithEvents GroupBox1 As System.Windows.Forms.GroupBox
    Friend WithEvents lblDateTime As System.Windows.Forms.Label
    Friend WithEvents lblUserName As System.Windows.Forms.Label
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents PharmacyPro12DataSet As BrabeDex.PharmacyPro12DataSet
    Friend WithEvents SubItemsBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents SubItemsTableAdapter As BrabeDex.PharmacyPro12DataSetTableAdapters.SubItemsTableAdapter
    Friend WithEvents SalesBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents SalesTableAdapter As BrabeDex.PharmacyPro12DataSetTableAdapters.SalesTableAdapter
    Friend WithEvents SalesItemBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents SalesItemTableAdapter As BrabeDex.PharmacyPro12DataSetTableAdapters.SalesItemTableAdapter
    Friend WithEvents RadChartView2 As Telerik.WinControls.UI.RadChartView
    Friend WithEvents Button1 As System.Windows.Forms.Button
    Friend WithEvents btnSalesInvoice As System.Windows.Forms.Button
    Friend WithEvents Button2 As System.Windows.Forms.Button
    Friend WithEvents Button3 As System.Windows.Forms.Button
    Friend WithEvents Button4 As System.Windows.Forms.Button
    Friend WithEvents Button5 As System.Windows.Forms.Button
    Friend WithEvents Button6 As System.Windows.Forms.Button
    Friend WithEvents Button7 As System.Windows.Forms.Button
    Friend WithEvents Button8 As System.Windows.Forms.Button
    Friend WithEvents Button9 As System.Windows.Forms.Button
End Class
