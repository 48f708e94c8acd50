Partial Class frmMain
    Inherits System.Windows.Forms.Form

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmMain))
        Me.ToolTip = New System.Windows.Forms.ToolTip(Me.components)
        Me.Timer1 = New System.Windows.Forms.Timer(Me.components)
        Me.txtPhoneNo = New System.Windows.Forms.TextBox()
        Me.txtCountry = New System.Windows.Forms.TextBox()
        Me.txtEmail = New System.Windows.Forms.TextBox()
        Me.txtPassword = New System.Windows.Forms.TextBox()
        Me.txtUserName = New System.Windows.Forms.TextBox()
        Me.txtSurName = New System.Windows.Forms.TextBox()
        Me.txtName = New System.Windows.Forms.TextBox()
        Me.txtdesig = New System.Windows.Forms.TextBox()
        Me.Timer2 = New System.Windows.Forms.Timer(Me.components)
        Me.TextBox1 = New System.Windows.Forms.TextBox()
        Me.NotifyIcon2 = New System.Windows.Forms.NotifyIcon(Me.components)
        Me.Panel2 = New System.Windows.Forms.Panel()
        Me.TaskPane1 = New XPExplorerBar.TaskPane()
        Me.Expando2 = New XPExplorerBar.Expando()
        Me.CloudStartMenuButton1 = New CloudToolkitN6.Windows.Vista.CloudStartMenuButton()
        Me.CloudStartMenuButton4 = New CloudToolkitN6.Windows.Vista.CloudStartMenuButton()
        Me.CloudStartMenuButton5 = New CloudToolkitN6.Windows.Vista.CloudStartMenuButton()
        Me.Expando3 = New XPExplorerBar.Expando()
        Me.CloudStartMenuButton6 = New CloudToolkitN6.Windows.Vista.CloudStartMenuButton()
        Me.CloudStartMenuButton7 = New CloudToolkitN6.Windows.Vista.CloudStartMenuButton()
        Me.CloudStartMenuButton8 = New CloudToolkitN6.Windows.Vista.CloudStartMenuButton()
        Me.Expando1 = New XPExplorerBar.Expando()
        Me.CloudStartMenuButton2 = New CloudToolkitN6.Windows.Vista.CloudStartMenuButton()
        Me.CloudStartMenuButton3 = New CloudToolkitN6.Windows.Vista.CloudStartMenuButton()
        Me.CloudStartMenuButton9 = New CloudToolkitN6.Windows.Vista.CloudStartMenuButton()
        Me.CloudStartMenuButton11 = New CloudToolkitN6.Windows.Vista.CloudStartMenuButton()
        Me.Expando4 = New XPExplorerBar.Expando()
        Me.CloudStartMenuButton10 = New CloudToolkitN6.Windows.Vista.CloudStartMenuButton()
        Me.Panel3 = New System.Windows.Forms.Panel()
        Me.GroupBox2 = New System.Windows.Forms.GroupBox()
        Me.PictureBox2 = New System.Windows.Forms.PictureBox()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.Button1 = New System.Windows.Forms.Button()
        Me.Label4 = New System.Windows.Forms.Label()
        Me.Panel1 = New System.Windows.Forms.Panel()
        Me.AutomaticUpdater1 = New wyDay.Controls.AutomaticUpdater()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.lblAddress = New System.Windows.Forms.Label()
        Me.lblCompanyName = New System.Windows.Forms.Label()
        Me.PictureBox1 = New System.Windows.Forms.PictureBox()
        Me.btnLogOff = New CloudToolkitN6.Windows.Vista.CloudStartMenuButton()
        Me.btnExit = New CloudToolkitN6.Windows.Vista.CloudStartMenuButton()
        Me.MenuStrip = New System.Windows.Forms.MenuStrip()
        Me.FileToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.CompanyInformationToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ChangePasswordToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripSeparator1 = New System.Windows.Forms.ToolStripSeparator()
        Me.LogOffToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ExitToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.SalesToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.SalesInvoiceToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.SalesReturnToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.CustomersToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.CustomerTypeToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripSeparator11 = New System.Windows.Forms.ToolStripSeparator()
        Me.DoctorsToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.PatientToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripSeparator9 = New System.Windows.Forms.ToolStripSeparator()
        Me.PatientPrescriptionToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.PurchaseToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.PurchaseOrderToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripSeparator4 = New System.Windows.Forms.ToolStripSeparator()
        Me.PurchaseInvoiceToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.PurchaseReturnToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripSeparator3 = New System.Windows.Forms.ToolStripSeparator()
        Me.VendorsToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.VendorPaymentToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.InventoryToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ItemsInStockToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ItemTypesToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.DamageSTockToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripSeparator7 = New System.Windows.Forms.ToolStripSeparator()
        Me.ManufactureCompanyToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripMenuItem1 = New System.Windows.Forms.ToolStripMenuItem()
        Me.AccountsToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.AccountsRegisterToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripSeparator5 = New System.Windows.Forms.ToolStripSeparator()
        Me.BankAccountsToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.BankingToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.MasterToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.UserAccountToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripMenuItem2 = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripMenuItem3 = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripSeparator6 = New System.Windows.Forms.ToolStripSeparator()
        Me.BackupToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.RestoreToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripSeparator8 = New System.Windows.Forms.ToolStripSeparator()
        Me.CheckForUpdatesToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ReportsToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.SalesToolStripMenuItem2 = New System.Windows.Forms.ToolStripMenuItem()
        Me.SalesReturnToolStripMenuItem1 = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripSeparator12 = New System.Windows.Forms.ToolStripSeparator()
        Me.PurchaseToolStripMenuItem2 = New System.Windows.Forms.ToolStripMenuItem()
        Me.PurchaseReturnToolStripMenuItem1 = New System.Windows.Forms.ToolStripMenuItem()
        Me.VendorsPaymentToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripSeparator10 = New System.Windows.Forms.ToolStripSeparator()
        Me.StockToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.DamageStockToolStripMenuItem1 = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripSeparator13 = New System.Windows.Forms.ToolStripSeparator()
        Me.DoctorToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.PatientToolStripMenuItem1 = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripSeparator2 = New System.Windows.Forms.ToolStripSeparator()
        Me.PatientPrescriptionToolStripMenuItem1 = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripSeparator14 = New System.Windows.Forms.ToolStripSeparator()
        Me.ProfitAndLossAccountToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.StatusStrip = New System.Windows.Forms.StatusStrip()
        Me.ToolStripStatusLabel = New System.Windows.Forms.ToolStripStatusLabel()
        Me.ToolStripProgressBar1 = New System.Windows.Forms.ToolStripProgressBar()
        Me.Panel2.SuspendLayout()
        CType(Me.TaskPane1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.TaskPane1.SuspendLayout()
        CType(Me.Expando2, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.Expando2.SuspendLayout()
        CType(Me.Expando3, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.Expando3.SuspendLayout()
        CType(Me.Expando1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.Expando1.SuspendLayout()
        CType(Me.Expando4, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.Expando4.SuspendLayout()
        Me.Panel3.SuspendLayout()
        Me.GroupBox2.SuspendLayout()
        CType(Me.PictureBox2, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.Panel1.SuspendLayout()
        CType(Me.AutomaticUpdater1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.MenuStrip.SuspendLayout()
        Me.StatusStrip.SuspendLayout()
        Me.SuspendLayout()
        '
        'Timer1
        '
        Me.Timer1.Enabled = True
        '
        'txtPhoneNo
        '
        Me.txtPhoneNo.Location = New System.Drawing.Point(259, 309)
        Me.txtPhoneNo.Name = "txtPhoneNo"
        Me.txtPhoneNo.Size = New System.Drawing.Size(100, 20)
        Me.txtPhoneNo.TabIndex = 38
        Me.txtPhoneNo.Visible = False
        '
        'txtCountry
        '
        Me.txtCountry.Location = New System.Drawing.Point(259, 283)
        Me.txtCountry.Name = "txtCountry"
        Me.txtCountry.Size = New System.Drawing.Size(100, 20)
        Me.txtCountry.TabIndex = 37
        Me.txtCountry.Visible = False
        '
        'txtEmail
        '
        Me.txtEmail.Location = New System.Drawing.Point(259, 257)
        Me.txtEmail.Name = "txtEmail"
        Me.txtEmail.Size = New System.Drawing.Size(100, 20)
        Me.txtEmail.TabIndex = 36
        Me.txtEmail.Visible = False
        '
        'txtPassword
        '
        Me.txtPassword.Location = New System.Drawing.Point(259, 231)
        Me.txtPassword.Name = "txtPassword"
        Me.txtPassword.Size = New System.Drawing.Size(100, 20)
        Me.txtPassword.TabIndex = 35
        Me.txtPassword.Visible = False
        '
        'txtUserName
        '
        Me.txtUserName.Location = New System.Drawing.Point(259, 205)
        Me.txtUserName.Name = "txtUserName"
        Me.txtUserName.Size = New System.Drawing.Size(100, 20)
        Me.txtUserName.TabIndex = 34
        Me.txtUserName.Visible = False
        '
        'txtSurName
        '
        Me.txtSurName.Location = New System.Drawing.Point(259, 179)
        Me.txtSurName.Name = "txtSurName"
        Me.txtSurName.Size = New System.Drawing.Size(100, 20)
        Me.txtSurName.TabIndex = 33
        Me.txtSurName.Visible = False
        '
        'txtName
        '
        Me.txtName.Location = New System.Drawing.Point(259, 153)
        Me.txtName.Name = "txtName"
        Me.txtName.Size = New System.Drawing.Size(100, 20)
        Me.txtName.TabIndex = 32
        Me.txtName.Visible = False
        '
        'txtdesig
        '
        Me.txtdesig.Location = New System.Drawing.Point(259, 127)
        Me.txtdesig.Name = "txtdesig"
        Me.txtdesig.Size = New System.Drawing.Size(100, 20)
        Me.txtdesig.TabIndex = 31
        Me.txtdesig.Visible = False
        '
        'Timer2
        '
        Me.Timer2.Interval = 1000
        '
        'TextBox1
        '
        Me.TextBox1.Location = New System.Drawing.Point(366, 127)
        Me.TextBox1.Name = "TextBox1"
        Me.TextBox1.Size = New System.Drawing.Size(100, 20)
        Me.TextBox1.TabIndex = 40
        Me.TextBox1.Text = "8"
        Me.TextBox1.Visible = False
        '
        'NotifyIcon2
        '
        Me.NotifyIcon2.BalloonTipIcon = System.Windows.Forms.ToolTipIcon.Info
        Me.NotifyIcon2.Icon = CType(resources.GetObject("NotifyIcon2.Icon"), System.Drawing.Icon)
        Me.NotifyIcon2.Text = "Software Updates"
        Me.NotifyIcon2.Visible = True
        '
        'Panel2
        '
        Me.Panel2.BackgroundImage = My.Resources._6934108_abstract_background
        Me.Panel2.BackgroundImageLayout = System.Windows.Forms.ImageLayout.None
        Me.Panel2.Controls.Add(Me.TaskPane1)
        Me.Panel2.Controls.Add(Me.Panel3)
        Me.Panel2.Dock = System.Windows.Forms.DockStyle.Left
        Me.Panel2.Location = New System.Drawing.Point(0, 121)
        Me.Panel2.Name = "Panel2"
        Me.Panel2.Size = New System.Drawing.Size(253, 595)
        Me.Panel2.TabIndex = 10
        '
        'TaskPane1
        '
        Me.TaskPane1.AutoScroll = True
        Me.TaskPane1.AutoScrollMargin = New System.Drawing.Size(12, 12)
        Me.TaskPane1.BackgroundImageLayout = System.Windows.Forms.ImageLayout.None
        Me.TaskPane1.CustomSettings.BackImage = My.Resources._6934108_abstract_background
        Me.TaskPane1.Dock = System.Windows.Forms.DockStyle.Top
        Me.TaskPane1.Expandos.AddRange(New XPExplorerBar.Expando() {Me.Expando2, Me.Expando3, Me.Expando1, Me.Expando4})
        Me.TaskPane1.Location = New System.Drawing.Point(0, 205)
        Me.TaskPane1.Name = "TaskPane1"
        Me.TaskPane1.Size = New System.Drawing.Size(253, 390)
        Me.TaskPane1.TabIndex = 2
        Me.TaskPane1.Text = "TaskPane1"
        '
        'Expando2
        '
        Me.Expando2.Anchor = System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left Or System.Windows.Forms.AnchorStyles.Right
        Me.Expando2.CustomHeaderSettings.NormalBackColor = System.Drawing.Color.FromArgb(0, 0, 64)
        Me.Expando2.CustomHeaderSettings.NormalGradientEndColor = System.Drawing.Color.FromArgb(224, 224, 224)
        Me.Expando2.CustomHeaderSettings.NormalGradientStartColor = System.Drawing.SystemColors.ButtonHighlight
        Me.Expando2.CustomHeaderSettings.NormalTitleColor = System.Drawing.Color.FromArgb(0, 0, 64)
        Me.Expando2.CustomHeaderSettings.NormalTitleHotColor = System.Drawing.Color.FromArgb(0, 0, 192)
        Me.Expando2.CustomHeaderSettings.SpecialBackColor = System.Drawing.Color.Navy
        Me.Expando2.CustomHeaderSettings.TitleFont = New System.Drawing.Font("Verdana", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Expando2.CustomHeaderSettings.TitleGradient = True
        Me.Expando2.CustomHeaderSettings.TitleRadius = 5
        Me.Expando2.CustomSettings.NormalBackColor = System.Drawing.Color.Transparent
        Me.Expando2.CustomSettings.NormalBorder = New XPExplorerBar.Border(1, 0, 1, 1)
        Me.Expando2.CustomSettings.NormalBorderColor = System.Drawing.Color.FromArgb(128, 128, 255)
        Me.Expando2.CustomSettings.SpecialBorderColor = System.Drawing.Color.Blue
        Me.Expando2.ExpandedHeight = 150
        Me.Expando2.Font = New System.Drawing.Font("Tahoma", 8.25!)
        Me.Expando2.Items.AddRange(New System.Windows.Forms.Control() {Me.CloudStartMenuButton1, Me.CloudStartMenuButton4, Me.CloudStartMenuButton5})
        Me.Expando2.Location = New System.Drawing.Point(12, 12)
        Me.Expando2.Name = "Expando2"
        Me.Expando2.Size = New System.Drawing.Size(213, 150)
        Me.Expando2.TabIndex = 1
        Me.Expando2.Text = "Sales"
        '
        'CloudStartMenuButton1
        '
        Me.CloudStartMenuButton1.AnimationOpacityChange = 0.1R
        Me.CloudStartMenuButton1.BackColor = System.Drawing.Color.Transparent
        Me.CloudStartMenuButton1.ButtonText = "Sales Invoice"
        Me.CloudStartMenuButton1.ClickedColors_1 = System.Drawing.Color.FromArgb(128, 128, 255)
        Me.CloudStartMenuButton1.ClickedColors_2 = System.Drawing.Color.Blue
        Me.CloudStartMenuButton1.ClickedColors_3 = System.Drawing.Color.FromArgb(0, 0, 192)
        Me.CloudStartMenuButton1.ClickedColors_4 = System.Drawing.Color.FromArgb(0, 0, 192)
        Me.CloudStartMenuButton1.ControlOpacity = 255
        Me.CloudStartMenuButton1.CornerRadius = 8
        Me.CloudStartMenuButton1.DrawHoverOverIcon = False
        Me.CloudStartMenuButton1.Font = New System.Drawing.Font("Segoe UI", 13.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel)
        Me.CloudStartMenuButton1.ForeColor = System.Drawing.Color.Black
        Me.CloudStartMenuButton1.GlowColor = System.Drawing.Color.FromArgb(192, 192, 255)
        Me.CloudStartMenuButton1.Icon = Nothing
        Me.CloudStartMenuButton1.IsAnimated = True
        Me.CloudStartMenuButton1.Location = New System.Drawing.Point(13, 35)
        Me.CloudStartMenuButton1.MaximumGlowOpacity = 0.8R
        Me.CloudStartMenuButton1.Name = "CloudStartMenuButton1"
        Me.CloudStartMenuButton1.NormalColors_1 = System.Drawing.Color.DarkGray
        Me.CloudStartMenuButton1.NormalColors_2 = System.Drawing.Color.LightGray
        Me.CloudStartMenuButton1.NormalColors_3 = System.Drawing.Color.LightGray
        Me.CloudStartMenuButton1.NormalColors_4 = System.Drawing.Color.LightGray
        Me.CloudStartMenuButton1.Size = New System.Drawing.Size(195, 30)
        Me.CloudStartMenuButton1.StartMenuIndex = 0
        Me.CloudStartMenuButton1.TabIndex = 15
        Me.CloudStartMenuButton1.TextCentered = True
        Me.CloudStartMenuButton1.TextDistanceFromBorder = 5
        Me.CloudStartMenuButton1.TextIconRelation = CloudToolkitN6.Windows.Vista.CloudStartMenuButton.TextIconRelation_Enum.IconLeft_TextRight
        Me.ToolTip.SetToolTip(Me.CloudStartMenuButton1, "Sales Invoice")
        '
        'CloudStartMenuButton4
        '
        Me.CloudStartMenuButton4.AnimationOpacityChange = 0.1R
        Me.CloudStartMenuButton4.BackColor = System.Drawing.Color.Transparent
        Me.CloudStartMenuButton4.ButtonText = "Sales Return"
        Me.CloudStartMenuButton4.ClickedColors_1 = System.Drawing.Color.FromArgb(128, 128, 255)
        Me.CloudStartMenuButton4.ClickedColors_2 = System.Drawing.Color.Blue
        Me.CloudStartMenuButton4.ClickedColors_3 = System.Drawing.Color.FromArgb(0, 0, 192)
        Me.CloudStartMenuButton4.ClickedColors_4 = System.Drawing.Color.FromArgb(0, 0, 192)
        Me.CloudStartMenuButton4.ControlOpacity = 255
        Me.CloudStartMenuButton4.CornerRadius = 8
        Me.CloudStartMenuButton4.DrawHoverOverIcon = False
        Me.CloudStartMenuButton4.Font = New System.Drawing.Font("Segoe UI", 13.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel)
        Me.CloudStartMenuButton4.ForeColor = System.Drawing.Color.Black
        Me.CloudStartMenuButton4.GlowColor = System.Drawing.Color.FromArgb(192, 192, 255)
        Me.CloudStartMenuButton4.Icon = Nothing
        Me.CloudStartMenuButton4.IsAnimated = True
        Me.CloudStartMenuButton4.Location = New System.Drawing.Point(13, 71)
        Me.CloudStartMenuButton4.MaximumGlowOpacity = 0.8R
        Me.CloudStartMenuButton4.Name = "CloudStartMenuButton4"
        Me.CloudStartMenuButton4.NormalColors_1 = System.Drawing.Color.DarkGray
        Me.CloudStartMenuButton4.NormalColors_2 = System.Drawing.Color.LightGray
        Me.CloudStartMenuButton4.NormalColors_3 = System.Drawing.Color.LightGray
        Me.CloudStartMenuButton4.NormalColors_4 = System.Drawing.Color.LightGray
        Me.CloudStartMenuButton4.Size = New System.Drawing.Size(195, 30)
        Me.CloudStartMenuButton4.StartMenuIndex = 0
        Me.CloudStartMenuButton4.TabIndex = 16
        Me.CloudStartMenuButton4.TextCentered = True
        Me.CloudStartMenuButton4.TextDistanceFromBorder = 5
        Me.CloudStartMenuButton4.TextIconRelation = CloudToolkitN6.Windows.Vista.CloudStartMenuButton.TextIconRelation_Enum.IconLeft_TextRight
        '
        'CloudStartMenuButton5
        '
        Me.CloudStartMenuButton5.AnimationOpacityChange = 0.1R
        Me.CloudStartMenuButton5.BackColor = System.Drawing.Color.Transparent
        Me.CloudStartMenuButton5.ButtonText = "Customers"
        Me.CloudStartMenuButton5.ClickedColors_1 = System.Drawing.Color.FromArgb(128, 128, 255)
        Me.CloudStartMenuButton5.ClickedColors_2 = System.Drawing.Color.Blue
        Me.CloudStartMenuButton5.ClickedColors_3 = System.Drawing.Color.FromArgb(0, 0, 192)
        Me.CloudStartMenuButton5.ClickedColors_4 = System.Drawing.Color.FromArgb(0, 0, 192)
        Me.CloudStartMenuButton5.ControlOpacity = 255
        Me.CloudStartMenuButton5.CornerRadius = 8
        Me.CloudStartMenuButton5.DrawHoverOverIcon = False
        Me.CloudStartMenuButton5.Font = New System.Drawing.Font("Segoe UI", 13.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel)
        Me.CloudStartMenuButton5.ForeColor = System.Drawing.Color.Black
        Me.CloudStartMenuButton5.GlowColor = System.Drawing.Color.FromArgb(192, 192, 255)
        Me.CloudStartMenuButton5.Icon = Nothing
        Me.CloudStartMenuButton5.IsAnimated = True
        Me.CloudStartMenuButton5.Location = New System.Drawing.Point(13, 107)
        Me.CloudStartMenuButton5.MaximumGlowOpacity = 0.8R
        Me.CloudStartMenuButton5.Name = "CloudStartMenuButton5"
        Me.CloudStartMenuButton5.NormalColors_1 = System.Drawing.Color.DarkGray
        Me.CloudStartMenuButton5.NormalColors_2 = System.Drawing.Color.LightGray
        Me.CloudStartMenuButton5.NormalColors_3 = System.Drawing.Color.LightGray
        Me.CloudStartMenuButton5.NormalColors_4 = System.Drawing.Color.LightGray
        Me.CloudStartMenuButton5.Size = New System.Drawing.Size(195, 30)
        Me.CloudStartMenuButton5.StartMenuIndex = 0
        Me.CloudStartMenuButton5.TabIndex = 17
        Me.CloudStartMenuButton5.TextCentered = True
        Me.CloudStartMenuButton5.TextDistanceFromBorder = 5
        Me.CloudStartMenuButton5.TextIconRelation = CloudToolkitN6.Windows.Vista.CloudStartMenuButton.TextIconRelation_Enum.IconLeft_TextRight
        '
        'Expando3
        '
        Me.Expando3.Anchor = System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left Or System.Windows.Forms.AnchorStyles.Right
        Me.Expando3.CustomHeaderSettings.NormalBackColor = System.Drawing.Color.FromArgb(0, 0, 64)
        Me.Expando3.CustomHeaderSettings.NormalGradientEndColor = System.Drawing.Color.FromArgb(224, 224, 224)
        Me.Expando3.CustomHeaderSettings.NormalGradientStartColor = System.Drawing.SystemColors.ControlLightLight
        Me.Expando3.CustomHeaderSettings.NormalTitleColor = System.Drawing.Color.FromArgb(0, 0, 64)
        Me.Expando3.CustomHeaderSettings.NormalTitleHotColor = System.Drawing.Color.FromArgb(0, 0, 192)
        Me.Expando3.CustomHeaderSettings.SpecialBackColor = System.Drawing.Color.Navy
        Me.Expando3.CustomHeaderSettings.TitleFont = New System.Drawing.Font("Verdana", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Expando3.CustomHeaderSettings.TitleGradient = True
        Me.Expando3.CustomHeaderSettings.TitleRadius = 5
        Me.Expando3.CustomSettings.NormalBackColor = System.Drawing.Color.Transparent
        Me.Expando3.CustomSettings.NormalBorder = New XPExplorerBar.Border(1, 0, 1, 1)
        Me.Expando3.CustomSettings.NormalBorderColor = System.Drawing.Color.FromArgb(128, 128, 255)
        Me.Expando3.CustomSettings.SpecialBorderColor = System.Drawing.Color.Blue
        Me.Expando3.ExpandedHeight = 150
        Me.Expando3.Font = New System.Drawing.Font("Tahoma", 8.25!)
        Me.Expando3.Items.AddRange(New System.Windows.Forms.Control() {Me.CloudStartMenuButton6, Me.CloudStartMenuButton7, Me.CloudStartMenuButton8})
        Me.Expando3.Location = New System.Drawing.Point(12, 174)
        Me.Expando3.Name = "Expando3"
        Me.Expando3.Size = New System.Drawing.Size(213, 150)
        Me.Expando3.TabIndex = 2
        Me.Expando3.Text = "Inventory"
        '
        'CloudStartMenuButton6
        '
        Me.CloudStartMenuButton6.AnimationOpacityChange = 0.1R
        Me.CloudStartMenuButton6.BackColor = System.Drawing.Color.Transparent
        Me.CloudStartMenuButton6.ButtonText = "Items in Stock"
        Me.CloudStartMenuButton6.ClickedColors_1 = System.Drawing.Color.FromArgb(128, 128, 255)
        Me.CloudStartMenuButton6.ClickedColors_2 = System.Drawing.Color.Blue
        Me.CloudStartMenuButton6.ClickedColors_3 = System.Drawing.Color.FromArgb(0, 0, 192)
        Me.CloudStartMenuButton6.ClickedColors_4 = System.Drawing.Color.FromArgb(0, 0, 192)
        Me.CloudStartMenuButton6.ControlOpacity = 255
        Me.CloudStartMenuButton6.CornerRadius = 8
        Me.CloudStartMenuButton6.DrawHoverOverIcon = False
        Me.CloudStartMenuButton6.Font = New System.Drawing.Font("Segoe UI", 13.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel)
        Me.CloudStartMenuButton6.ForeColor = System.Drawing.Color.Black
        Me.CloudStartMenuButton6.GlowColor = System.Drawing.Color.FromArgb(192, 192, 255)
        Me.CloudStartMenuButton6.Icon = Nothing
        Me.CloudStartMenuButton6.IsAnimated = True
        Me.CloudStartMenuButton6.Location = New System.Drawing.Point(13, 35)
        Me.CloudStartMenuButton6.MaximumGlowOpacity = 0.8R
        Me.CloudStartMenuButton6.Name = "CloudStartMenuButton6"
        Me.CloudStartMenuButton6.NormalColors_1 = System.Drawing.Color.DarkGray
        Me.CloudStartMenuButton6.NormalColors_2 = System.Drawing.Color.LightGray
        Me.CloudStartMenuButton6.NormalColors_3 = System.Drawing.Color.LightGray
        Me.CloudStartMenuButton6.NormalColors_4 = System.Drawing.Color.LightGray
        Me.CloudStartMenuButton6.Size = New System.Drawing.Size(195, 30)
        Me.CloudStartMenuButton6.StartMenuIndex = 0
        Me.CloudStartMenuButton6.TabIndex = 18
        Me.CloudStartMenuButton6.TextCentered = True
        Me.CloudStartMenuButton6.TextDistanceFromBorder = 5
        Me.CloudStartMenuButton6.TextIconRelation = CloudToolkitN6.Windows.Vista.CloudStartMenuButton.TextIconRelation_Enum.IconLeft_TextRight
        '
        'CloudStartMenuButton7
        '
        Me.CloudStartMenuButton7.AnimationOpacityChange = 0.1R
        Me.CloudStartMenuButton7.BackColor = System.Drawing.Color.Transparent
        Me.CloudStartMenuButton7.ButtonText = "Damage Stock"
        Me.CloudStartMenuButton7.ClickedColors_1 = System.Drawing.Color.FromArgb(128, 128, 255)
        Me.CloudStartMenuButton7.ClickedColors_2 = System.Drawing.Color.Blue
        Me.CloudStartMenuButton7.ClickedColors_3 = System.Drawing.Color.FromArgb(0, 0, 192)
        Me.CloudStartMenuButton7.ClickedColors_4 = System.Drawing.Color.FromArgb(0, 0, 192)
        Me.CloudStartMenuButton7.ControlOpacity = 255
        Me.CloudStartMenuButton7.CornerRadius = 8
        Me.CloudStartMenuButton7.DrawHoverOverIcon = False
        Me.CloudStartMenuButton7.Font = New System.Drawing.Font("Segoe UI", 13.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel)
        Me.CloudStartMenuButton7.ForeColor = System.Drawing.Color.Black
        Me.CloudStartMenuButton7.GlowColor = System.Drawing.Color.FromArgb(192, 192, 255)
        Me.CloudStartMenuButton7.Icon = Nothing
        Me.CloudStartMenuButton7.IsAnimated = True
        Me.CloudStartMenuButton7.Location = New System.Drawing.Point(13, 71)
        Me.CloudStartMenuButton7.MaximumGlowOpacity = 0.8R
        Me.CloudStartMenuButton7.Name = "CloudStartMenuButton7"
        Me.CloudStartMenuButton7.NormalColors_1 = System.Drawing.Color.DarkGray
        Me.CloudStartMenuButton7.NormalColors_2 = System.Drawing.Color.LightGray
        Me.CloudStartMenuButton7.NormalColors_3 = System.Drawing.Color.LightGray
        Me.CloudStartMenuButton7.NormalColors_4 = System.Drawing.Color.LightGray
        Me.CloudStartMenuButton7.Size = New System.Drawing.Size(195, 30)
        Me.CloudStartMenuButton7.StartMenuIndex = 0
        Me.CloudStartMenuButton7.TabIndex = 19
        Me.CloudStartMenuButton7.TextCentered = True
        Me.CloudStartMenuButton7.TextDistanceFromBorder = 5
        Me.CloudStartMenuButton7.TextIconRelation = CloudToolkitN6.Windows.Vista.CloudStartMenuButton.TextIconRelation_Enum.IconLeft_TextRight
        '
        'CloudStartMenuButton8
        '
        Me.CloudStartMenuButton8.AnimationOpacityChange = 0.1R
        Me.CloudStartMenuButton8.BackColor = System.Drawing.Color.Transparent
        Me.CloudStartMenuButton8.ButtonText = "Manufacturing Company"
        Me.CloudStartMenuButton8.ClickedColors_1 = System.Drawing.Color.FromArgb(128, 128, 255)
        Me.CloudStartMenuButton8.ClickedColors_2 = System.Drawing.Color.Blue
        Me.CloudStartMenuButton8.ClickedColors_3 = System.Drawing.Color.FromArgb(0, 0, 192)
        Me.CloudStartMenuButton8.ClickedColors_4 = System.Drawing.Color.FromArgb(0, 0, 192)
        Me.CloudStartMenuButton8.ControlOpacity = 255
        Me.CloudStartMenuButton8.CornerRadius = 8
        Me.CloudStartMenuButton8.DrawHoverOverIcon = False
        Me.CloudStartMenuButton8.Font = New System.Drawing.Font("Segoe UI", 13.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel)
        Me.CloudStartMenuButton8.ForeColor = System.Drawing.Color.Black
        Me.CloudStartMenuButton8.GlowColor = System.Drawing.Color.FromArgb(192, 192, 255)
        Me.CloudStartMenuButton8.Icon = Nothing
        Me.CloudStartMenuButton8.IsAnimated = True
        Me.CloudStartMenuButton8.Location = New System.Drawing.Point(13, 107)
        Me.CloudStartMenuButton8.MaximumGlowOpacity = 0.8R
        Me.CloudStartMenuButton8.Name = "CloudStartMenuButton8"
        Me.CloudStartMenuButton8.NormalColors_1 = System.Drawing.Color.DarkGray
        Me.CloudStartMenuButton8.NormalColors_2 = System.Drawing.Color.LightGray
        Me.CloudStartMenuButton8.NormalColors_3 = System.Drawing.Color.LightGray
        Me.CloudStartMenuButton8.NormalColors_4 = System.Drawing.Color.LightGray
        Me.CloudStartMenuButton8.Size = New System.Drawing.Size(195, 30)
        Me.CloudStartMenuButton8.StartMenuIndex = 0
        Me.CloudStartMenuButton8.TabIndex = 20
        Me.CloudStartMenuButton8.TextCentered = True
        Me.CloudStartMenuButton8.TextDistanceFromBorder = 5
        Me.CloudStartMenuButton8.TextIconRelation = CloudToolkitN6.Windows.Vista.CloudStartMenuButton.TextIconRelation_Enum.IconLeft_TextRight
        '
        'Expando1
        '
        Me.Expando1.Anchor = System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left Or System.Windows.Forms.AnchorStyles.Right
        Me.Expando1.CustomHeaderSettings.NormalBackColor = System.Drawing.Color.FromArgb(0, 0, 64)
        Me.Expando1.CustomHeaderSettings.NormalGradientEndColor = System.Drawing.Color.FromArgb(224, 224, 224)
        Me.Expando1.CustomHeaderSettings.NormalGradientStartColor = System.Drawing.SystemColors.ControlLightLight
        Me.Expando1.CustomHeaderSettings.NormalTitleColor = System.Drawing.Color.FromArgb(0, 0, 64)
        Me.Expando1.CustomHeaderSettings.NormalTitleHotColor = System.Drawing.Color.FromArgb(0, 0, 192)
        Me.Expando1.CustomHeaderSettings.SpecialBackColor = System.Drawing.Color.Navy
        Me.Expando1.CustomHeaderSettings.TitleFont = New System.Drawing.Font("Verdana", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Expando1.CustomHeaderSettings.TitleGradient = True
        Me.Expando1.CustomHeaderSettings.TitleRadius = 5
        Me.Expando1.CustomSettings.NormalBackColor = System.Drawing.Color.Transparent
        Me.Expando1.CustomSettings.NormalBorder = New XPExplorerBar.Border(1, 0, 1, 1)
        Me.Expando1.CustomSettings.NormalBorderColor = System.Drawing.Color.FromArgb(128, 128, 255)
        Me.Expando1.CustomSettings.SpecialBorderColor = System.Drawing.Color.Blue
        Me.Expando1.ExpandedHeight = 190
        Me.Expando1.Font = New System.Drawing.Font("Tahoma", 8.25!)
        Me.Expando1.Items.AddRange(New System.Windows.Forms.Control() {Me.CloudStartMenuButton2, Me.CloudStartMenuButton3, Me.CloudStartMenuButton9, Me.CloudStartMenuButton11})
        Me.Expando1.Location = New System.Drawing.Point(12, 336)
        Me.Expando1.Name = "Expando1"
        Me.Expando1.Size = New System.Drawing.Size(213, 190)
        Me.Expando1.TabIndex = 3
        Me.Expando1.Text = "Purchase"
        '
        'CloudStartMenuButton2
        '
        Me.CloudStartMenuButton2.AnimationOpacityChange = 0.1R
        Me.CloudStartMenuButton2.BackColor = System.Drawing.Color.Transparent
        Me.CloudStartMenuButton2.ButtonText = "Purchase Invoice"
        Me.CloudStartMenuButton2.ClickedColors_1 = System.Drawing.Color.FromArgb(128, 128, 255)
        Me.CloudStartMenuButton2.ClickedColors_2 = System.Drawing.Color.Blue
        Me.CloudStartMenuButton2.ClickedColors_3 = System.Drawing.Color.FromArgb(0, 0, 192)
        Me.CloudStartMenuButton2.ClickedColors_4 = System.Drawing.Color.FromArgb(0, 0, 192)
        Me.CloudStartMenuButton2.ControlOpacity = 255
        Me.CloudStartMenuButton2.CornerRadius = 8
        Me.CloudStartMenuButton2.DrawHoverOverIcon = False
        Me.CloudStartMenuButton2.Font = New System.Drawing.Font("Segoe UI", 13.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel)
        Me.CloudStartMenuButton2.ForeColor = System.Drawing.Color.Black
        Me.CloudStartMenuButton2.GlowColor = System.Drawing.Color.FromArgb(192, 192, 255)
        Me.CloudStartMenuButton2.Icon = Nothing
        Me.CloudStartMenuButton2.IsAnimated = True
        Me.CloudStartMenuButton2.Location = New System.Drawing.Point(13, 35)
        Me.CloudStartMenuButton2.MaximumGlowOpacity = 0.8R
        Me.CloudStartMenuButton2.Name = "CloudStartMenuButton2"
        Me.CloudStartMenuButton2.NormalColors_1 = System.Drawing.Color.DarkGray
        Me.CloudStartMenuButton2.NormalColors_2 = System.Drawing.Color.Gainsboro
        Me.CloudStartMenuButton2.NormalColors_3 = System.Drawing.Color.Gainsboro
        Me.CloudStartMenuButton2.NormalColors_4 = System.Drawing.Color.Gainsboro
        Me.CloudStartMenuButton2.Size = New System.Drawing.Size(195, 30)
        Me.CloudStartMenuButton2.StartMenuIndex = 0
        Me.CloudStartMenuButton2.TabIndex = 15
        Me.CloudStartMenuButton2.TextCentered = True
        Me.CloudStartMenuButton2.TextDistanceFromBorder = 5
        Me.CloudStartMenuButton2.TextIconRelation = CloudToolkitN6.Windows.Vista.CloudStartMenuButton.TextIconRelation_Enum.IconLeft_TextRight
        '
        'CloudStartMenuButton3
        '
        Me.CloudStartMenuButton3.AnimationOpacityChange = 0.1R
        Me.CloudStartMenuButton3.BackColor = System.Drawing.Color.Transparent
        Me.CloudStartMenuButton3.ButtonText = "Purchase Return"
        Me.CloudStartMenuButton3.ClickedColors_1 = System.Drawing.Color.FromArgb(128, 128, 255)
        Me.CloudStartMenuButton3.ClickedColors_2 = System.Drawing.Color.Blue
        Me.CloudStartMenuButton3.ClickedColors_3 = System.Drawing.Color.FromArgb(0, 0, 192)
        Me.CloudStartMenuButton3.ClickedColors_4 = System.Drawing.Color.FromArgb(0, 0, 192)
        Me.CloudStartMenuButton3.ControlOpacity = 255
        Me.CloudStartMenuButton3.CornerRadius = 8
        Me.CloudStartMenuButton3.DrawHoverOverIcon = False
        Me.CloudStartMenuButton3.Font = New System.Drawing.Font("Segoe UI", 13.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel)
        Me.CloudStartMenuButton3.ForeColor = System.Drawing.Color.Black
        Me.CloudStartMenuButton3.GlowColor = System.Drawing.Color.FromArgb(192, 192, 255)
        Me.CloudStartMenuButton3.Icon = Nothing
        Me.CloudStartMenuButton3.IsAnimated = True
        Me.CloudStartMenuButton3.Location = New System.Drawing.Point(13, 71)
        Me.CloudStartMenuButton3.MaximumGlowOpacity = 0.8R
        Me.CloudStartMenuButton3.Name = "CloudStartMenuButton3"
        Me.CloudStartMenuButton3.NormalColors_1 = System.Drawing.Color.DarkGray
        Me.CloudStartMenuButton3.NormalColors_2 = System.Drawing.Color.Gainsboro
        Me.CloudStartMenuButton3.NormalColors_3 = System.Drawing.Color.Gainsboro
        Me.CloudStartMenuButton3.NormalColors_4 = System.Drawing.Color.Gainsboro
        Me.CloudStartMenuButton3.Size = New System.Drawing.Size(195, 30)
        Me.CloudStartMenuButton3.StartMenuIndex = 0
        Me.CloudStartMenuButton3.TabIndex = 16
        Me.CloudStartMenuButton3.TextCentered = True
        Me.CloudStartMenuButton3.TextDistanceFromBorder = 5
        Me.CloudStartMenuButton3.TextIconRelation = CloudToolkitN6.Windows.Vista.CloudStartMenuButton.TextIconRelation_Enum.IconLeft_TextRight
        '
        'CloudStartMenuButton9
        '
        Me.CloudStartMenuButton9.AnimationOpacityChange = 0.1R
        Me.CloudStartMenuButton9.BackColor = System.Drawing.Color.Transparent
        Me.CloudStartMenuButton9.ButtonText = "Vendors"
        Me.CloudStartMenuButton9.ClickedColors_1 = System.Drawing.Color.FromArgb(128, 128, 255)
        Me.CloudStartMenuButton9.ClickedColors_2 = System.Drawing.Color.Blue
        Me.CloudStartMenuButton9.ClickedColors_3 = System.Drawing.Color.FromArgb(0, 0, 192)
        Me.CloudStartMenuButton9.ClickedColors_4 = System.Drawing.Color.FromArgb(0, 0, 192)
        Me.CloudStartMenuButton9.ControlOpacity = 255
        Me.CloudStartMenuButton9.CornerRadius = 8
        Me.CloudStartMenuButton9.DrawHoverOverIcon = False
        Me.CloudStartMenuButton9.Font = New System.Drawing.Font("Segoe UI", 13.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel)
        Me.CloudStartMenuButton9.ForeColor = System.Drawing.Color.Black
        Me.CloudStartMenuButton9.GlowColor = System.Drawing.Color.FromArgb(192, 192, 255)
        Me.CloudStartMenuButton9.Icon = Nothing
        Me.CloudStartMenuButton9.IsAnimated = True
        Me.CloudStartMenuButton9.Location = New System.Drawing.Point(13, 107)
        Me.CloudStartMenuButton9.MaximumGlowOpacity = 0.8R
        Me.CloudStartMenuButton9.Name = "CloudStartMenuButton9"
        Me.CloudStartMenuButton9.NormalColors_1 = System.Drawing.Color.DarkGray
        Me.CloudStartMenuButton9.NormalColors_2 = System.Drawing.Color.Gainsboro
        Me.CloudStartMenuButton9.NormalColors_3 = System.Drawing.Color.Gainsboro
        Me.CloudStartMenuButton9.NormalColors_4 = System.Drawing.Color.Gainsboro
        Me.CloudStartMenuButton9.Size = New System.Drawing.Size(195, 30)
        Me.CloudStartMenuButton9.StartMenuIndex = 0
        Me.CloudStartMenuButton9.TabIndex = 17
        Me.CloudStartMenuButton9.TextCentered = True
        Me.CloudStartMenuButton9.TextDistanceFromBorder = 5
        Me.CloudStartMenuButton9.TextIconRelation = CloudToolkitN6.Windows.Vista.CloudStartMenuButton.TextIconRelation_Enum.IconLeft_TextRight
        '
        'CloudStartMenuButton11
        '
        Me.CloudStartMenuButton11.AnimationOpacityChange = 0.1R
        Me.CloudStartMenuButton11.BackColor = System.Drawing.Color.Transparent
        Me.CloudStartMenuButton11.ButtonText = "Vendors Payment"
        Me.CloudStartMenuButton11.ClickedColors_1 = System.Drawing.Color.FromArgb(128, 128, 255)
        Me.CloudStartMenuButton11.ClickedColors_2 = System.Drawing.Color.Blue
        Me.CloudStartMenuButton11.ClickedColors_3 = System.Drawing.Color.FromArgb(0, 0, 192)
        Me.CloudStartMenuButton11.ClickedColors_4 = System.Drawing.Color.FromArgb(0, 0, 192)
        Me.CloudStartMenuButton11.ControlOpacity = 255
        Me.CloudStartMenuButton11.CornerRadius = 8
        Me.CloudStartMenuButton11.DrawHoverOverIcon = False
        Me.CloudStartMenuButton11.Font = New System.Drawing.Font("Segoe UI", 13.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel)
        Me.CloudStartMenuButton11.ForeColor = System.Drawing.Color.Black
        Me.CloudStartMenuButton11.GlowColor = System.Drawing.Color.FromArgb(192, 192, 255)
        Me.CloudStartMenuButton11.Icon = Nothing
        Me.CloudStartMenuButton11.IsAnimated = True
        Me.CloudStartMenuButton11.Location = New System.Drawing.Point(13, 143)
        Me.CloudStartMenuButton11.MaximumGlowOpacity = 0.8R
        Me.CloudStartMenuButton11.Name = "CloudStartMenuButton11"
        Me.CloudStartMenuButton11.NormalColors_1 = System.Drawing.Color.DarkGray
        Me.CloudStartMenuButton11.NormalColors_2 = System.Drawing.Color.Gainsboro
        Me.CloudStartMenuButton11.NormalColors_3 = System.Drawing.Color.Gainsboro
        Me.CloudStartMenuButton11.NormalColors_4 = System.Drawing.Color.Gainsboro
        Me.CloudStartMenuButton11.Size = New System.Drawing.Size(195, 30)
        Me.CloudStartMenuButton11.StartMenuIndex = 0
        Me.CloudStartMenuButton11.TabIndex = 18
        Me.CloudStartMenuButton11.TextCentered = True
        Me.CloudStartMenuButton11.TextDistanceFromBorder = 5
        Me.CloudStartMenuButton11.TextIconRelation = CloudToolkitN6.Windows.Vista.CloudStartMenuButton.TextIconRelation_Enum.IconLeft_TextRight
        '
        'Expando4
        '
        Me.Expando4.Anchor = System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left Or System.Windows.Forms.AnchorStyles.Right
        Me.Expando4.CustomHeaderSettings.NormalBackColor = System.Drawing.Color.FromArgb(0, 0, 64)
        Me.Expando4.CustomHeaderSettings.NormalGradientEndColor = System.Drawing.Color.FromArgb(224, 224, 224)
        Me.Expando4.CustomHeaderSettings.NormalGradientStartColor = System.Drawing.SystemColors.ControlLightLight
        Me.Expando4.CustomHeaderSettings.NormalTitleColor = System.Drawing.Color.FromArgb(0, 0, 64)
        Me.Expando4.CustomHeaderSettings.NormalTitleHotColor = System.Drawing.Color.FromArgb(0, 0, 192)
        Me.Expando4.CustomHeaderSettings.SpecialBackColor = System.Drawing.Color.Navy
        Me.Expando4.CustomHeaderSettings.TitleFont = New System.Drawing.Font("Verdana", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Expando4.CustomHeaderSettings.TitleGradient = True
        Me.Expando4.CustomHeaderSettings.TitleRadius = 5
        Me.Expando4.CustomSettings.NormalBackColor = System.Drawing.Color.Transparent
        Me.Expando4.CustomSettings.NormalBorder = New XPExplorerBar.Border(1, 0, 1, 1)
        Me.Expando4.CustomSettings.NormalBorderColor = System.Drawing.Color.FromArgb(128, 128, 255)
        Me.Expando4.CustomSettings.SpecialBorderColor = System.Drawing.Color.Blue
        Me.Expando4.ExpandedHeight = 110
        Me.Expando4.Font = New System.Drawing.Font("Tahoma", 8.25!)
        Me.Expando4.Items.AddRange(New System.Windows.Forms.Control() {Me.CloudStartMenuButton10})
        Me.Expando4.Location = New System.Drawing.Point(12, 538)
        Me.Expando4.Name = "Expando4"
        Me.Expando4.Size = New System.Drawing.Size(213, 110)
        Me.Expando4.TabIndex = 4
        Me.Expando4.Text = "Accounts"
        '
        'CloudStartMenuButton10
        '
        Me.CloudStartMenuButton10.AnimationOpacityChange = 0.1R
        Me.CloudStartMenuButton10.BackColor = System.Drawing.Color.Transparent
        Me.CloudStartMenuButton10.ButtonText = "Manage Accounts"
        Me.CloudStartMenuButton10.ClickedColors_1 = System.Drawing.Color.FromArgb(128, 128, 255)
        Me.CloudStartMenuButton10.ClickedColors_2 = System.Drawing.Color.Blue
        Me.CloudStartMenuButton10.ClickedColors_3 = System.Drawing.Color.FromArgb(0, 0, 192)
        Me.CloudStartMenuButton10.ClickedColors_4 = System.Drawing.Color.FromArgb(0, 0, 192)
        Me.CloudStartMenuButton10.ControlOpacity = 255
        Me.CloudStartMenuButton10.CornerRadius = 8
        Me.CloudStartMenuButton10.DrawHoverOverIcon = False
        Me.CloudStartMenuButton10.Font = New System.Drawing.Font("Segoe UI", 13.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel)
        Me.CloudStartMenuButton10.ForeColor = System.Drawing.Color.Black
        Me.CloudStartMenuButton10.GlowColor = System.Drawing.Color.FromArgb(192, 192, 255)
        Me.CloudStartMenuButton10.Icon = Nothing
        Me.CloudStartMenuButton10.IsAnimated = True
        Me.CloudStartMenuButton10.Location = New System.Drawing.Point(13, 35)
        Me.CloudStartMenuButton10.MaximumGlowOpacity = 0.8R
        Me.CloudStartMenuButton10.Name = "CloudStartMenuButton10"
        Me.CloudStartMenuButton10.NormalColors_1 = System.Drawing.Color.DarkGray
        Me.CloudStartMenuButton10.NormalColors_2 = System.Drawing.Color.Gainsboro
        Me.CloudStartMenuButton10.NormalColors_3 = System.Drawing.Color.Gainsboro
        Me.CloudStartMenuButton10.NormalColors_4 = System.Drawing.Color.Gainsboro
        Me.CloudStartMenuButton10.Size = New System.Drawing.Size(195, 30)
        Me.CloudStartMenuButton10.StartMenuIndex = 0
        Me.CloudStartMenuButton10.TabIndex = 18
        Me.CloudStartMenuButton10.TextCentered = True
        Me.CloudStartMenuButton10.TextDistanceFromBorder = 5
        Me.CloudStartMenuButton10.TextIconRelation = CloudToolkitN6.Windows.Vista.CloudStartMenuButton.TextIconRelation_Enum.IconLeft_TextRight
        '
        'Panel3
        '
        Me.Panel3.BackColor = System.Drawing.Color.Transparent
        Me.Panel3.BackgroundImage = My.Resources._6934108_abstract_background
        Me.Panel3.Controls.Add(Me.GroupBox2)
        Me.Panel3.Dock = System.Windows.Forms.DockStyle.Top
        Me.Panel3.Location = New System.Drawing.Point(0, 0)
        Me.Panel3.Name = "Panel3"
        Me.Panel3.Size = New System.Drawing.Size(253, 205)
        Me.Panel3.TabIndex = 1
        '
        'GroupBox2
        '
        Me.GroupBox2.BackColor = System.Drawing.Color.Transparent
        Me.GroupBox2.Controls.Add(Me.PictureBox2)
        Me.GroupBox2.Controls.Add(Me.Label2)
        Me.GroupBox2.Controls.Add(Me.Button1)
        Me.GroupBox2.Controls.Add(Me.Label4)
        Me.GroupBox2.Dock = System.Windows.Forms.DockStyle.Fill
        Me.GroupBox2.Location = New System.Drawing.Point(0, 0)
        Me.GroupBox2.Name = "GroupBox2"
        Me.GroupBox2.Size = New System.Drawing.Size(253, 205)
        Me.GroupBox2.TabIndex = 2
        Me.GroupBox2.TabStop = False
        '
        'PictureBox2
        '
        Me.PictureBox2.Image = My.Resources.genuine
        Me.PictureBox2.Location = New System.Drawing.Point(18, 102)
        Me.PictureBox2.Name = "PictureBox2"
        Me.PictureBox2.Size = New System.Drawing.Size(215, 86)
        Me.PictureBox2.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBox2.TabIndex = 19
        Me.PictureBox2.TabStop = False
        Me.PictureBox2.Visible = False
        '
        'Label2
        '
        Me.Label2.BackColor = System.Drawing.Color.Transparent
        Me.Label2.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label2.ForeColor = System.Drawing.Color.White
        Me.Label2.Location = New System.Drawing.Point(7, 70)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(249, 33)
        Me.Label2.TabIndex = 12
        '
        'Button1
        '
        Me.Button1.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button1.ForeColor = System.Drawing.Color.White
        Me.Button1.Location = New System.Drawing.Point(18, 143)
        Me.Button1.Name = "Button1"
        Me.Button1.Size = New System.Drawing.Size(215, 35)
        Me.Button1.TabIndex = 11
        Me.Button1.UseVisualStyleBackColor = True
        '
        'Label4
        '
        Me.Label4.BackColor = System.Drawing.Color.Transparent
        Me.Label4.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label4.ForeColor = System.Drawing.Color.White
        Me.Label4.Location = New System.Drawing.Point(5, 17)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(240, 41)
        Me.Label4.TabIndex = 10
        '
        'Panel1
        '
        Me.Panel1.BackColor = System.Drawing.SystemColors.ControlLight
        Me.Panel1.BackgroundImage = My.Resources._6934108_abstract_background
        Me.Panel1.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Center
        Me.Panel1.Controls.Add(Me.AutomaticUpdater1)
        Me.Panel1.Controls.Add(Me.Label1)
        Me.Panel1.Controls.Add(Me.lblAddress)
        Me.Panel1.Controls.Add(Me.lblCompanyName)
        Me.Panel1.Controls.Add(Me.PictureBox1)
        Me.Panel1.Controls.Add(Me.btnLogOff)
        Me.Panel1.Controls.Add(Me.btnExit)
        Me.Panel1.Dock = System.Windows.Forms.DockStyle.Top
        Me.Panel1.Location = New System.Drawing.Point(0, 24)
        Me.Panel1.Name = "Panel1"
        Me.Panel1.Size = New System.Drawing.Size(1008, 97)
        Me.Panel1.TabIndex = 9
        '
        'AutomaticUpdater1
        '
        Me.AutomaticUpdater1.BackColor = System.Drawing.Color.Transparent
        Me.AutomaticUpdater1.ContainerForm = Me
        Me.AutomaticUpdater1.ForeColor = System.Drawing.Color.White
        Me.AutomaticUpdater1.GUID = "d6db2f38-c5e6-46ef-b646-f6a3e67d58a4"
        Me.AutomaticUpdater1.Location = New System.Drawing.Point(259, 78)
        Me.AutomaticUpdater1.Name = "AutomaticUpdater1"
        Me.AutomaticUpdater1.Size = New System.Drawing.Size(16, 16)
        Me.AutomaticUpdater1.TabIndex = 34
        Me.AutomaticUpdater1.wyUpdateCommandline = Nothing
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.BackColor = System.Drawing.Color.Transparent
        Me.Label1.Font = New System.Drawing.Font("Verdana", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1.ForeColor = System.Drawing.Color.White
        Me.Label1.Location = New System.Drawing.Point(195, 46)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(50, 16)
        Me.Label1.TabIndex = 17
        Me.Label1.Text = "Label1"
        Me.Label1.Visible = False
        '
        'lblAddress
        '
        Me.lblAddress.BackColor = System.Drawing.Color.Transparent
        Me.lblAddress.Font = New System.Drawing.Font("Verdana", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblAddress.ForeColor = System.Drawing.Color.White
        Me.lblAddress.Location = New System.Drawing.Point(239, 46)
        Me.lblAddress.Name = "lblAddress"
        Me.lblAddress.Size = New System.Drawing.Size(473, 31)
        Me.lblAddress.TabIndex = 16
        Me.lblAddress.Text = "123 Street, Demo City"
        Me.lblAddress.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblCompanyName
        '
        Me.lblCompanyName.BackColor = System.Drawing.Color.Transparent
        Me.lblCompanyName.Font = New System.Drawing.Font("Verdana", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblCompanyName.ForeColor = System.Drawing.Color.White
        Me.lblCompanyName.Location = New System.Drawing.Point(238, 15)
        Me.lblCompanyName.Name = "lblCompanyName"
        Me.lblCompanyName.Size = New System.Drawing.Size(474, 31)
        Me.lblCompanyName.TabIndex = 15
        Me.lblCompanyName.Text = "Demo"
        Me.lblCompanyName.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'PictureBox1
        '
        Me.PictureBox1.BackColor = System.Drawing.Color.Transparent
        Me.PictureBox1.Dock = System.Windows.Forms.DockStyle.Left
        Me.PictureBox1.Image = My.Resources.BriraVex_logo_14_400
        Me.PictureBox1.Location = New System.Drawing.Point(0, 0)
        Me.PictureBox1.Name = "PictureBox1"
        Me.PictureBox1.Size = New System.Drawing.Size(189, 97)
        Me.PictureBox1.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBox1.TabIndex = 14
        Me.PictureBox1.TabStop = False
        '
        'btnLogOff
        '
        Me.btnLogOff.AnimationOpacityChange = 0.1R
        Me.btnLogOff.BackColor = System.Drawing.Color.Transparent
        Me.btnLogOff.ButtonText = "Main Menu"
        Me.btnLogOff.ClickedColors_1 = System.Drawing.Color.FromArgb(128, 128, 255)
        Me.btnLogOff.ClickedColors_2 = System.Drawing.Color.Blue
        Me.btnLogOff.ClickedColors_3 = System.Drawing.Color.FromArgb(0, 0, 192)
        Me.btnLogOff.ClickedColors_4 = System.Drawing.Color.FromArgb(0, 0, 192)
        Me.btnLogOff.ControlOpacity = 255
        Me.btnLogOff.CornerRadius = 8
        Me.btnLogOff.DrawHoverOverIcon = False
        Me.btnLogOff.Font = New System.Drawing.Font("Segoe UI", 13.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel)
        Me.btnLogOff.ForeColor = System.Drawing.Color.Black
        Me.btnLogOff.GlowColor = System.Drawing.Color.FromArgb(192, 192, 255)
        Me.btnLogOff.Icon = Nothing
        Me.btnLogOff.IsAnimated = True
        Me.btnLogOff.Location = New System.Drawing.Point(741, 24)
        Me.btnLogOff.MaximumGlowOpacity = 0.8R
        Me.btnLogOff.Name = "btnLogOff"
        Me.btnLogOff.NormalColors_1 = System.Drawing.Color.DarkGray
        Me.btnLogOff.NormalColors_2 = System.Drawing.Color.Gainsboro
        Me.btnLogOff.NormalColors_3 = System.Drawing.Color.Gainsboro
        Me.btnLogOff.NormalColors_4 = System.Drawing.Color.Gainsboro
        Me.btnLogOff.Size = New System.Drawing.Size(99, 46)
        Me.btnLogOff.StartMenuIndex = 0
        Me.btnLogOff.TabIndex = 13
        Me.btnLogOff.TextCentered = True
        Me.btnLogOff.TextDistanceFromBorder = 5
        Me.btnLogOff.TextIconRelation = CloudToolkitN6.Windows.Vista.CloudStartMenuButton.TextIconRelation_Enum.IconLeft_TextRight
        '
        'btnExit
        '
        Me.btnExit.AnimationOpacityChange = 0.1R
        Me.btnExit.BackColor = System.Drawing.Color.Transparent
        Me.btnExit.ButtonText = "Exit"
        Me.btnExit.ClickedColors_1 = System.Drawing.Color.FromArgb(128, 128, 255)
        Me.btnExit.ClickedColors_2 = System.Drawing.Color.Blue
        Me.btnExit.ClickedColors_3 = System.Drawing.Color.FromArgb(0, 0, 192)
        Me.btnExit.ClickedColors_4 = System.Drawing.Color.FromArgb(0, 0, 192)
        Me.btnExit.ControlOpacity = 255
        Me.btnExit.CornerRadius = 8
        Me.btnExit.DrawHoverOverIcon = False
        Me.btnExit.Font = New System.Drawing.Font("Segoe UI", 13.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel)
        Me.btnExit.ForeColor = System.Drawing.Color.Black
        Me.btnExit.GlowColor = System.Drawing.Color.FromArgb(192, 192, 255)
        Me.btnExit.Icon = Nothing
        Me.btnExit.IsAnimated = True
        Me.btnExit.Location = New System.Drawing.Point(846, 24)
        Me.btnExit.MaximumGlowOpacity = 0.8R
        Me.btnExit.Name = "btnExit"
        Me.btnExit.NormalColors_1 = System.Drawing.Color.DarkGray
        Me.btnExit.NormalColors_2 = System.Drawing.Color.Gainsboro
        Me.btnExit.NormalColors_3 = System.Drawing.Color.Gainsboro
        Me.btnExit.NormalColors_4 = System.Drawing.Color.Gainsboro
        Me.btnExit.Size = New System.Drawing.Size(99, 46)
        Me.btnExit.StartMenuIndex = 0
        Me.btnExit.TabIndex = 12
        Me.btnExit.TextCentered = True
        Me.btnExit.TextDistanceFromBorder = 5
        Me.btnExit.TextIconRelation = CloudToolkitN6.Windows.Vista.CloudStartMenuButton.TextIconRelation_Enum.IconLeft_TextRight
        Me.ToolTip.SetToolTip(Me.btnExit, "Exit (Alt + F4)")
        '
        'MenuStrip
        '
        Me.MenuStrip.BackColor = System.Drawing.Color.Lavender
        Me.MenuStrip.BackgroundImage = My.Resources._6934108_abstract_background
        Me.MenuStrip.BackgroundImageLayout = System.Windows.Forms.ImageLayout.None
        Me.MenuStrip.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.MenuStrip.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.FileToolStripMenuItem, Me.SalesToolStripMenuItem, Me.PurchaseToolStripMenuItem, Me.InventoryToolStripMenuItem, Me.ToolStripMenuItem1, Me.MasterToolStripMenuItem, Me.ReportsToolStripMenuItem})
        Me.MenuStrip.Location = New System.Drawing.Point(0, 0)
        Me.MenuStrip.Name = "MenuStrip"
        Me.MenuStrip.Size = New System.Drawing.Size(1008, 24)
        Me.MenuStrip.TabIndex = 5
        Me.MenuStrip.Text = "MenuStrip"
        '
        'FileToolStripMenuItem
        '
        Me.FileToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.CompanyInformationToolStripMenuItem, Me.ChangePasswordToolStripMenuItem, Me.ToolStripSeparator1, Me.LogOffToolStripMenuItem, Me.ExitToolStripMenuItem})
        Me.FileToolStripMenuItem.Name = "FileToolStripMenuItem"
        Me.FileToolStripMenuItem.Size = New System.Drawing.Size(38, 20)
        Me.FileToolStripMenuItem.Text = "&File"
        '
        'CompanyInformationToolStripMenuItem
        '
        Me.CompanyInformationToolStripMenuItem.Name = "CompanyInformationToolStripMenuItem"
        Me.CompanyInformationToolStripMenuItem.Size = New System.Drawing.Size(200, 22)
        Me.CompanyInformationToolStripMenuItem.Text = "&Company Information"
        '
        'ChangePasswordToolStripMenuItem
        '
        Me.ChangePasswordToolStripMenuItem.Name = "ChangePasswordToolStripMenuItem"
        Me.ChangePasswordToolStripMenuItem.Size = New System.Drawing.Size(200, 22)
        Me.ChangePasswordToolStripMenuItem.Text = "Change &Password"
        '
        'ToolStripSeparator1
        '
        Me.ToolStripSeparator1.Name = "ToolStripSeparator1"
        Me.ToolStripSeparator1.Size = New System.Drawing.Size(197, 6)
        '
        'LogOffToolStripMenuItem
        '
        Me.LogOffToolStripMenuItem.Name = "LogOffToolStripMenuItem"
        Me.LogOffToolStripMenuItem.Size = New System.Drawing.Size(200, 22)
        Me.LogOffToolStripMenuItem.Text = "&Log Off"
        '
        'ExitToolStripMenuItem
        '
        Me.ExitToolStripMenuItem.Name = "ExitToolStripMenuItem"
        Me.ExitToolStripMenuItem.Size = New System.Drawing.Size(200, 22)
        Me.ExitToolStripMenuItem.Text = "&Exit"
        '
        'SalesToolStripMenuItem
        '
        Me.SalesToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.SalesInvoiceToolStripMenuItem, Me.SalesReturnToolStripMenuItem, Me.CustomersToolStripMenuItem, Me.CustomerTypeToolStripMenuItem, Me.ToolStripSeparator11, Me.DoctorsToolStripMenuItem, Me.PatientToolStripMenuItem, Me.ToolStripSeparator9, Me.PatientPrescriptionToolStripMenuItem})
        Me.SalesToolStripMenuItem.Name = "SalesToolStripMenuItem"
        Me.SalesToolStripMenuItem.Size = New System.Drawing.Size(50, 20)
        Me.SalesToolStripMenuItem.Text = "&Sales"
        '
        'SalesInvoiceToolStripMenuItem
        '
        Me.SalesInvoiceToolStripMenuItem.Name = "SalesInvoiceToolStripMenuItem"
        Me.SalesInvoiceToolStripMenuItem.Size = New System.Drawing.Size(184, 22)
        Me.SalesInvoiceToolStripMenuItem.Text = "&Sales Invoice"
        '
        'SalesReturnToolStripMenuItem
        '
        Me.SalesReturnToolStripMenuItem.Name = "SalesReturnToolStripMenuItem"
        Me.SalesReturnToolStripMenuItem.Size = New System.Drawing.Size(184, 22)
        Me.SalesReturnToolStripMenuItem.Text = "Sales &Return"
        '
        'CustomersToolStripMenuItem
        '
        Me.CustomersToolStripMenuItem.Name = "CustomersToolStripMenuItem"
        Me.CustomersToolStripMenuItem.Size = New System.Drawing.Size(184, 22)
        Me.CustomersToolStripMenuItem.Text = "&Customers"
        '
        'CustomerTypeToolStripMenuItem
        '
        Me.CustomerTypeToolStripMenuItem.Name = "CustomerTypeToolStripMenuItem"
        Me.CustomerTypeToolStripMenuItem.Size = New System.Drawing.Size(184, 22)
        Me.CustomerTypeToolStripMenuItem.Text = "Customer &Type"
        Me.CustomerTypeToolStripMenuItem.Visible = False
        '
        'ToolStripSeparator11
        '
        Me.ToolStripSeparator11.Name = "ToolStripSeparator11"
        Me.ToolStripSeparator11.Size = New System.Drawing.Size(181, 6)
        '
        'DoctorsToolStripMenuItem
        '
        Me.DoctorsToolStripMenuItem.Name = "DoctorsToolStripMenuItem"
        Me.DoctorsToolStripMenuItem.Size = New System.Drawing.Size(184, 22)
        Me.DoctorsToolStripMenuItem.Text = "Doctors"
        '
        'PatientToolStripMenuItem
        '
        Me.PatientToolStripMenuItem.Name = "PatientToolStripMenuItem"
        Me.PatientToolStripMenuItem.Size = New System.Drawing.Size(184, 22)
        Me.PatientToolStripMenuItem.Text = "&Patient"
        '
        'ToolStripSeparator9
        '
        Me.ToolStripSeparator9.Name = "ToolStripSeparator9"
        Me.ToolStripSeparator9.Size = New System.Drawing.Size(181, 6)
        '
        'PatientPrescriptionToolStripMenuItem
        '
        Me.PatientPrescriptionToolStripMenuItem.Name = "PatientPrescriptionToolStripMenuItem"
        Me.PatientPrescriptionToolStripMenuItem.Size = New System.Drawing.Size(184, 22)
        Me.PatientPrescriptionToolStripMenuItem.Text = "Patient Prescription"
        '
        'PurchaseToolStripMenuItem
        '
        Me.PurchaseToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.PurchaseOrderToolStripMenuItem, Me.ToolStripSeparator4, Me.PurchaseInvoiceToolStripMenuItem, Me.PurchaseReturnToolStripMenuItem, Me.ToolStripSeparator3, Me.VendorsToolStripMenuItem, Me.VendorPaymentToolStripMenuItem})
        Me.PurchaseToolStripMenuItem.Name = "PurchaseToolStripMenuItem"
        Me.PurchaseToolStripMenuItem.Size = New System.Drawing.Size(71, 20)
        Me.PurchaseToolStripMenuItem.Text = "&Purchase"
        '
        'PurchaseOrderToolStripMenuItem
        '
        Me.PurchaseOrderToolStripMenuItem.Name = "PurchaseOrderToolStripMenuItem"
        Me.PurchaseOrderToolStripMenuItem.Size = New System.Drawing.Size(172, 22)
        Me.PurchaseOrderToolStripMenuItem.Text = "Purchase &Order"
        '
        'ToolStripSeparator4
        '
        Me.ToolStripSeparator4.Name = "ToolStripSeparator4"
        Me.ToolStripSeparator4.Size = New System.Drawing.Size(169, 6)
        '
        'PurchaseInvoiceToolStripMenuItem
        '
        Me.PurchaseInvoiceToolStripMenuItem.Name = "PurchaseInvoiceToolStripMenuItem"
        Me.PurchaseInvoiceToolStripMenuItem.Size = New System.Drawing.Size(172, 22)
        Me.PurchaseInvoiceToolStripMenuItem.Text = "&Purchase Invoice"
        '
        'PurchaseReturnToolStripMenuItem
        '
        Me.PurchaseReturnToolStripMenuItem.Name = "PurchaseReturnToolStripMenuItem"
        Me.PurchaseReturnToolStripMenuItem.Size = New System.Drawing.Size(172, 22)
        Me.PurchaseReturnToolStripMenuItem.Text = "Purchase &Return"
        '
        'ToolStripSeparator3
        '
        Me.ToolStripSeparator3.Name = "ToolStripSeparator3"
        Me.ToolStripSeparator3.Size = New System.Drawing.Size(169, 6)
        '
        'VendorsToolStripMenuItem
        '
        Me.VendorsToolStripMenuItem.Name = "VendorsToolStripMenuItem"
        Me.VendorsToolStripMenuItem.Size = New System.Drawing.Size(172, 22)
        Me.VendorsToolStripMenuItem.Text = "&Vendors"
        '
        'VendorPaymentToolStripMenuItem
        '
        Me.VendorPaymentToolStripMenuItem.Name = "VendorPaymentToolStripMenuItem"
        Me.VendorPaymentToolStripMenuItem.Size = New System.Drawing.Size(172, 22)
        Me.VendorPaymentToolStripMenuItem.Text = "Vendor &Payment"
        '
        'InventoryToolStripMenuItem
        '
        Me.InventoryToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.ItemsInStockToolStripMenuItem, Me.ItemTypesToolStripMenuItem, Me.DamageSTockToolStripMenuItem, Me.ToolStripSeparator7, Me.ManufactureCompanyToolStripMenuItem})
        Me.InventoryToolStripMenuItem.Name = "InventoryToolStripMenuItem"
        Me.InventoryToolStripMenuItem.Size = New System.Drawing.Size(75, 20)
        Me.InventoryToolStripMenuItem.Text = "I&nventory"
        '
        'ItemsInStockToolStripMenuItem
        '
        Me.ItemsInStockToolStripMenuItem.Name = "ItemsInStockToolStripMenuItem"
        Me.ItemsInStockToolStripMenuItem.Size = New System.Drawing.Size(203, 22)
        Me.ItemsInStockToolStripMenuItem.Text = "It&ems In Stock"
        '
        'ItemTypesToolStripMenuItem
        '
        Me.ItemTypesToolStripMenuItem.Name = "ItemTypesToolStripMenuItem"
        Me.ItemTypesToolStripMenuItem.Size = New System.Drawing.Size(203, 22)
        Me.ItemTypesToolStripMenuItem.Text = "Item &Types"
        '
        'DamageSTockToolStripMenuItem
        '
        Me.DamageSTockToolStripMenuItem.Name = "DamageSTockToolStripMenuItem"
        Me.DamageSTockToolStripMenuItem.Size = New System.Drawing.Size(203, 22)
        Me.DamageSTockToolStripMenuItem.Text = "&Damage Stock"
        '
        'ToolStripSeparator7
        '
        Me.ToolStripSeparator7.Name = "ToolStripSeparator7"
        Me.ToolStripSeparator7.Size = New System.Drawing.Size(200, 6)
        '
        'ManufactureCompanyToolStripMenuItem
        '
        Me.ManufactureCompanyToolStripMenuItem.Name = "ManufactureCompanyToolStripMenuItem"
        Me.ManufactureCompanyToolStripMenuItem.Size = New System.Drawing.Size(203, 22)
        Me.ManufactureCompanyToolStripMenuItem.Text = "Manufacture Company"
        '
        'ToolStripMenuItem1
        '
        Me.ToolStripMenuItem1.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.AccountsToolStripMenuItem, Me.AccountsRegisterToolStripMenuItem, Me.ToolStripSeparator5, Me.BankAccountsToolStripMenuItem, Me.BankingToolStripMenuItem})
        Me.ToolStripMenuItem1.Name = "ToolStripMenuItem1"
        Me.ToolStripMenuItem1.Size = New System.Drawing.Size(70, 20)
        Me.ToolStripMenuItem1.Text = "Accounts"
        '
        'AccountsToolStripMenuItem
        '
        Me.AccountsToolStripMenuItem.Name = "AccountsToolStripMenuItem"
        Me.AccountsToolStripMenuItem.Size = New System.Drawing.Size(176, 22)
        Me.AccountsToolStripMenuItem.Text = "Accounts &Master"
        '
        'AccountsRegisterToolStripMenuItem
        '
        Me.AccountsRegisterToolStripMenuItem.Name = "AccountsRegisterToolStripMenuItem"
        Me.AccountsRegisterToolStripMenuItem.Size = New System.Drawing.Size(176, 22)
        Me.AccountsRegisterToolStripMenuItem.Text = "Accounts &Register"
        '
        'ToolStripSeparator5
        '
        Me.ToolStripSeparator5.Name = "ToolStripSeparator5"
        Me.ToolStripSeparator5.Size = New System.Drawing.Size(173, 6)
        '
        'BankAccountsToolStripMenuItem
        '
        Me.BankAccountsToolStripMenuItem.Name = "BankAccountsToolStripMenuItem"
        Me.BankAccountsToolStripMenuItem.Size = New System.Drawing.Size(176, 22)
        Me.BankAccountsToolStripMenuItem.Text = "&Bank Accounts"
        Me.BankAccountsToolStripMenuItem.Visible = False
        '
        'BankingToolStripMenuItem
        '
        Me.BankingToolStripMenuItem.Name = "BankingToolStripMenuItem"
        Me.BankingToolStripMenuItem.Size = New System.Drawing.Size(176, 22)
        Me.BankingToolStripMenuItem.Text = "&Banking"
        Me.BankingToolStripMenuItem.Visible = False
        '
        'MasterToolStripMenuItem
        '
        Me.MasterToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.UserAccountToolStripMenuItem, Me.ToolStripMenuItem2, Me.ToolStripMenuItem3, Me.ToolStripSeparator6, Me.BackupToolStripMenuItem, Me.RestoreToolStripMenuItem, Me.ToolStripSeparator8, Me.CheckForUpdatesToolStripMenuItem})
        Me.MasterToolStripMenuItem.Name = "MasterToolStripMenuItem"
        Me.MasterToolStripMenuItem.Size = New System.Drawing.Size(57, 20)
        Me.MasterToolStripMenuItem.Text = "Master"
        '
        'UserAccountToolStripMenuItem
        '
        Me.UserAccountToolStripMenuItem.Name = "UserAccountToolStripMenuItem"
        Me.UserAccountToolStripMenuItem.Size = New System.Drawing.Size(182, 22)
        Me.UserAccountToolStripMenuItem.Text = "User Account"
        '
        'ToolStripMenuItem2
        '
        Me.ToolStripMenuItem2.Name = "ToolStripMenuItem2"
        Me.ToolStripMenuItem2.Size = New System.Drawing.Size(182, 22)
        Me.ToolStripMenuItem2.Text = "Change Password"
        '
        'ToolStripMenuItem3
        '
        Me.ToolStripMenuItem3.Name = "ToolStripMenuItem3"
        Me.ToolStripMenuItem3.Size = New System.Drawing.Size(182, 22)
        Me.ToolStripMenuItem3.Text = "Tax Groups"
        '
        'ToolStripSeparator6
        '
        Me.ToolStripSeparator6.Name = "ToolStripSeparator6"
        Me.ToolStripSeparator6.Size = New System.Drawing.Size(179, 6)
        '
        'BackupToolStripMenuItem
        '
        Me.BackupToolStripMenuItem.Name = "BackupToolStripMenuItem"
        Me.BackupToolStripMenuItem.Size = New System.Drawing.Size(182, 22)
        Me.BackupToolStripMenuItem.Text = "Backup"
        '
        'RestoreToolStripMenuItem
        '
        Me.RestoreToolStripMenuItem.Name = "RestoreToolStripMenuItem"
        Me.RestoreToolStripMenuItem.Size = New System.Drawing.Size(182, 22)
        Me.RestoreToolStripMenuItem.Text = "Restore"
        '
        'ToolStripSeparator8
        '
        Me.ToolStripSeparator8.Name = "ToolStripSeparator8"
        Me.ToolStripSeparator8.Size = New System.Drawing.Size(179, 6)
        '
        'CheckForUpdatesToolStripMenuItem
        '
        Me.CheckForUpdatesToolStripMenuItem.Name = "CheckForUpdatesToolStripMenuItem"
        Me.CheckForUpdatesToolStripMenuItem.Size = New System.Drawing.Size(182, 22)
        Me.CheckForUpdatesToolStripMenuItem.Text = "Check For Updates"
        '
        'ReportsToolStripMenuItem
        '
        Me.ReportsToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.SalesToolStripMenuItem2, Me.SalesReturnToolStripMenuItem1, Me.ToolStripSeparator12, Me.PurchaseToolStripMenuItem2, Me.PurchaseReturnToolStripMenuItem1, Me.VendorsPaymentToolStripMenuItem, Me.ToolStripSeparator10, Me.StockToolStripMenuItem, Me.DamageStockToolStripMenuItem1, Me.ToolStripSeparator13, Me.DoctorToolStripMenuItem, Me.PatientToolStripMenuItem1, Me.ToolStripSeparator2, Me.PatientPrescriptionToolStripMenuItem1, Me.ToolStripSeparator14, Me.ProfitAndLossAccountToolStripMenuItem})
        Me.ReportsToolStripMenuItem.Name = "ReportsToolStripMenuItem"
        Me.ReportsToolStripMenuItem.Size = New System.Drawing.Size(63, 20)
        Me.ReportsToolStripMenuItem.Text = "&Reports"
        '
        'SalesToolStripMenuItem2
        '
        Me.SalesToolStripMenuItem2.Name = "SalesToolStripMenuItem2"
        Me.SalesToolStripMenuItem2.Size = New System.Drawing.Size(184, 22)
        Me.SalesToolStripMenuItem2.Text = "&Sales"
        '
        'SalesReturnToolStripMenuItem1
        '
        Me.SalesReturnToolStripMenuItem1.Name = "SalesReturnToolStripMenuItem1"
        Me.SalesReturnToolStripMenuItem1.Size = New System.Drawing.Size(184, 22)
        Me.SalesReturnToolStripMenuItem1.Text = "Sales Return"
        '
        'ToolStripSeparator12
        '
        Me.ToolStripSeparator12.Name = "ToolStripSeparator12"
        Me.ToolStripSeparator12.Size = New System.Drawing.Size(181, 6)
        '
        'PurchaseToolStripMenuItem2
        '
        Me.PurchaseToolStripMenuItem2.Name = "PurchaseToolStripMenuItem2"
        Me.PurchaseToolStripMenuItem2.Size = New System.Drawing.Size(184, 22)
        Me.PurchaseToolStripMenuItem2.Text = "&Purchase"
        '
        'PurchaseReturnToolStripMenuItem1
        '
        Me.PurchaseReturnToolStripMenuItem1.Name = "PurchaseReturnToolStripMenuItem1"
        Me.PurchaseReturnToolStripMenuItem1.Size = New System.Drawing.Size(184, 22)
        Me.PurchaseReturnToolStripMenuItem1.Text = "Purchase Return"
        '
        'VendorsPaymentToolStripMenuItem
        '
        Me.VendorsPaymentToolStripMenuItem.Name = "VendorsPaymentToolStripMenuItem"
        Me.VendorsPaymentToolStripMenuItem.Size = New System.Drawing.Size(184, 22)
        Me.VendorsPaymentToolStripMenuItem.Text = "Vendors Payment"
        '
        'ToolStripSeparator10
        '
        Me.ToolStripSeparator10.Name = "ToolStripSeparator10"
        Me.ToolStripSeparator10.Size = New System.Drawing.Size(181, 6)
        '
        'StockToolStripMenuItem
        '
        Me.StockToolStripMenuItem.Name = "StockToolStripMenuItem"
        Me.StockToolStripMenuItem.Size = New System.Drawing.Size(184, 22)
        Me.StockToolStripMenuItem.Text = "&Stock"
        '
        'DamageStockToolStripMenuItem1
        '
        Me.DamageStockToolStripMenuItem1.Name = "DamageStockToolStripMenuItem1"
        Me.DamageStockToolStripMenuItem1.Size = New System.Drawing.Size(184, 22)
        Me.DamageStockToolStripMenuItem1.Text = "Damage Stock"
        '
        'ToolStripSeparator13
        '
        Me.ToolStripSeparator13.Name = "ToolStripSeparator13"
        Me.ToolStripSeparator13.Size = New System.Drawing.Size(181, 6)
        '
        'DoctorToolStripMenuItem
        '
        Me.DoctorToolStripMenuItem.Name = "DoctorToolStripMenuItem"
        Me.DoctorToolStripMenuItem.Size = New System.Drawing.Size(184, 22)
        Me.DoctorToolStripMenuItem.Text = "Doctor"
        '
        'PatientToolStripMenuItem1
        '
        Me.PatientToolStripMenuItem1.Name = "PatientToolStripMenuItem1"
        Me.PatientToolStripMenuItem1.Size = New System.Drawing.Size(184, 22)
        Me.PatientToolStripMenuItem1.Text = "Patient"
        '
        'ToolStripSeparator2
        '
        Me.ToolStripSeparator2.Name = "ToolStripSeparator2"
        Me.ToolStripSeparator2.Size = New System.Drawing.Size(181, 6)
        '
        'PatientPrescriptionToolStripMenuItem1
        '
        Me.PatientPrescriptionToolStripMenuItem1.Name = "PatientPrescriptionToolStripMenuItem1"
        Me.PatientPrescriptionToolStripMenuItem1.Size = New System.Drawing.Size(184, 22)
        Me.PatientPrescriptionToolStripMenuItem1.Text = "Patient Prescription"
        '
        'ToolStripSeparator14
        '
        Me.ToolStripSeparator14.Name = "ToolStripSeparator14"
        Me.ToolStripSeparator14.Size = New System.Drawing.Size(181, 6)
        '
        'ProfitAndLossAccountToolStripMenuItem
        '
        Me.ProfitAndLossAccountToolStripMenuItem.Name = "ProfitAndLossAccountToolStripMenuItem"
        Me.ProfitAndLossAccountToolStripMenuItem.Size = New System.Drawing.Size(184, 22)
        Me.ProfitAndLossAccountToolStripMenuItem.Text = "Accounts Register"
        '
        'StatusStrip
        '
        Me.StatusStrip.BackgroundImage = My.Resources._6934108_abstract_background
        Me.StatusStrip.BackgroundImageLayout = System.Windows.Forms.ImageLayout.None
        Me.StatusStrip.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.ToolStripStatusLabel, Me.ToolStripProgressBar1})
        Me.StatusStrip.Location = New System.Drawing.Point(0, 716)
        Me.StatusStrip.Name = "StatusStrip"
        Me.StatusStrip.Size = New System.Drawing.Size(1008, 26)
        Me.StatusStrip.TabIndex = 7
        Me.StatusStrip.Text = "StatusStrip"
        '
        'ToolStripStatusLabel
        '
        Me.ToolStripStatusLabel.BackColor = System.Drawing.Color.Transparent
        Me.ToolStripStatusLabel.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ToolStripStatusLabel.ForeColor = System.Drawing.Color.White
        Me.ToolStripStatusLabel.Name = "ToolStripStatusLabel"
        Me.ToolStripStatusLabel.Size = New System.Drawing.Size(300, 21)
        Me.ToolStripStatusLabel.Text = "Copyright © Talrovio Telvonex 2015. All Rights Reserved."
        '
        'ToolStripProgressBar1
        '
        Me.ToolStripProgressBar1.Name = "ToolStripProgressBar1"
        Me.ToolStripProgressBar1.Size = New System.Drawing.Size(120, 20)
        Me.ToolStripProgressBar1.Style = System.Windows.Forms.ProgressBarStyle.Marquee
        '
        'frmMain
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(1008, 742)
        Me.Controls.Add(Me.TextBox1)
        Me.Controls.Add(Me.txtPhoneNo)
        Me.Controls.Add(Me.txtCountry)
        Me.Controls.Add(Me.txtEmail)
        Me.Controls.Add(Me.txtPassword)
        Me.Controls.Add(Me.txtUserName)
        Me.Controls.Add(Me.txtSurName)
        Me.Controls.Add(Me.txtName)
        Me.Controls.Add(Me.txtdesig)
        Me.Controls.Add(Me.Panel2)
        Me.Controls.Add(Me.Panel1)
        Me.Controls.Add(Me.MenuStrip)
        Me.Controls.Add(Me.StatusStrip)
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.IsMdiContainer = True
        Me.KeyPreview = True
        Me.MainMenuStrip = Me.MenuStrip
        Me.Name = "frmMain"
        Me.Text = "BriraVex 14"
        Me.WindowState = System.Windows.Forms.FormWindowState.Maximized
        Me.Panel2.ResumeLayout(False)
        CType(Me.TaskPane1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.TaskPane1.ResumeLayout(False)
        CType(Me.Expando2, System.ComponentModel.ISupportInitialize).EndInit()
        Me.Expando2.ResumeLayout(False)
        CType(Me.Expando3, System.ComponentModel.ISupportInitialize).EndInit()
        Me.Expando3.ResumeLayout(False)
        CType(Me.Expando1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.Expando1.ResumeLayout(False)
        CType(Me.Expando4, System.ComponentModel.ISupportInitialize).EndInit()
        Me.Expando4.ResumeLayout(False)
        Me.Panel3.ResumeLayout(False)
        Me.GroupBox2.ResumeLayout(False)
        CType(Me.PictureBox2, System.ComponentModel.ISupportInitialize).EndInit()
        Me.Panel1.ResumeLayout(False)
        Me.Panel1.PerformLayout()
        CType(Me.AutomaticUpdater1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.MenuStrip.ResumeLayout(False)
        Me.MenuStrip.PerformLayout()
        Me.StatusStrip.ResumeLayout(False)
        Me.StatusStrip.PerformLayout()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub

    Friend WithEvents ToolTip As System.Windows.Forms.ToolTip
    Friend WithEvents Timer1 As System.Windows.Forms.Timer
    Friend WithEvents txtPhoneNo As System.Windows.Forms.TextBox
    Friend WithEvents txtCountry As System.Windows.Forms.TextBox
    Friend WithEvents txtEmail As System.Windows.Forms.TextBox
    Friend WithEvents txtPassword As System.Windows.Forms.TextBox
    Friend WithEvents txtUserName As System.Windows.Forms.TextBox
    Friend WithEvents txtSurName As System.Windows.Forms.TextBox
    Friend WithEvents txtName As System.Windows.Forms.TextBox
    Friend WithEvents txtdesig As System.Windows.Forms.TextBox
    Friend WithEvents Timer2 As System.Windows.Forms.Timer
    Friend WithEvents TextBox1 As System.Windows.Forms.TextBox
    Friend WithEvents NotifyIcon2 As System.Windows.Forms.NotifyIcon
    Friend WithEvents Panel2 As System.Windows.Forms.Panel
    Friend WithEvents TaskPane1 As XPExplorerBar.TaskPane
    Friend WithEvents Expando2 As XPExplorerBar.Expando
    Friend WithEvents CloudStartMenuButton1 As CloudToolkitN6.Windows.Vista.CloudStartMenuButton
    Friend WithEvents CloudStartMenuButton4 As CloudToolkitN6.Windows.Vista.CloudStartMenuButton
    Friend WithEvents CloudStartMenuButton5 As CloudToolkitN6.Windows.Vista.CloudStartMenuButton
    Friend WithEvents Expando3 As XPExplorerBar.Expando
    Friend WithEvents CloudStartMenuButton6 As CloudToolkitN6.Windows.Vista.CloudStartMenuButton
    Friend WithEvents CloudStartMenuButton7 As CloudToolkitN6.Windows.Vista.CloudStartMenuButton
    Friend WithEvents CloudStartMenuButton8 As CloudToolkitN6.Windows.Vista.CloudStartMenuButton
    Friend WithEvents Expando1 As XPExplorerBar.Expando
    Friend WithEvents CloudStartMenuButton2 As CloudToolkitN6.Windows.Vista.CloudStartMenuButton
    Friend WithEvents CloudStartMenuButton3 As CloudToolkitN6.Windows.Vista.CloudStartMenuButton
    Friend WithEvents CloudStartMenuButton9 As CloudToolkitN6.Windows.Vista.CloudStartMenuButton
    Friend WithEvents CloudStartMenuButton11 As CloudToolkitN6.Windows.Vista.CloudStartMenuButton
    Friend WithEvents Expando4 As XPExplorerBar.Expando
    Friend WithEvents CloudStartMenuButton10 As CloudToolkitN6.Windows.Vista.CloudStartMenuButton
    Friend WithEvents Panel3 As System.Windows.Forms.Panel
    Friend WithEvents GroupBox2 As System.Windows.Forms.GroupBox
    Friend WithEvents PictureBox2 As System.Windows.Forms.PictureBox
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents Button1 As System.Windows.Forms.Button
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents Panel1 As System.Windows.Forms.Panel
    Friend WithEvents AutomaticUpdater1 As wyDay.Controls.AutomaticUpdater
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents lblAddress As System.Windows.Forms.Label
    Friend WithEvents lblCompanyName As System.Windows.Forms.Label
    Friend WithEvents PictureBox1 As System.Windows.Forms.PictureBox
    Friend WithEvents btnLogOff As CloudToolkitN6.Windows.Vista.CloudStartMenuButton
    Friend WithEvents btnExit As CloudToolkitN6.Windows.Vista.CloudStartMenuButton
    Friend WithEvents MenuStrip As System.Windows.Forms.MenuStrip
    Friend WithEvents FileToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents CompanyInformationToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ChangePasswordToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripSeparator1 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents LogOffToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ExitToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents SalesToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents SalesInvoiceToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents SalesReturnToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents CustomersToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents CustomerTypeToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripSeparator11 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents DoctorsToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents PatientToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripSeparator9 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents PatientPrescriptionToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents PurchaseToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents PurchaseOrderToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripSeparator4 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents PurchaseInvoiceToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents PurchaseReturnToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripSeparator3 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents VendorsToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents VendorPaymentToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents InventoryToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ItemsInStockToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ItemTypesToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents DamageSTockToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripSeparator7 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents ManufactureCompanyToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripMenuItem1 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents AccountsToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents AccountsRegisterToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripSeparator5 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents BankAccountsToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents BankingToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents MasterToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents UserAccountToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripMenuItem2 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripMenuItem3 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripSeparator6 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents BackupToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents RestoreToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripSeparator8 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents CheckForUpdatesToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ReportsToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents SalesToolStripMenuItem2 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents SalesReturnToolStripMenuItem1 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripSeparator12 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents PurchaseToolStripMenuItem2 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents PurchaseReturnToolStripMenuItem1 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents VendorsPaymentToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripSeparator10 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents StockToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents DamageStockToolStripMenuItem1 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripSeparator13 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents DoctorToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents PatientToolStripMenuItem1 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripSeparator2 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents PatientPrescriptionToolStripMenuItem1 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripSeparator14 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents ProfitAndLossAccountToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents StatusStrip As System.Windows.Forms.StatusStrip
    Friend WithEvents ToolStripStatusLabel As System.Windows.Forms.ToolStripStatusLabel
    Friend WithEvents ToolStripProgressBar1 As System.Windows.Forms.ToolStripProgressBar
End Class
