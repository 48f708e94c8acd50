<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmPrescriptionAdd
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
        Me.Label9 = New System.Windows.Forms.Label
        Me.Label1 = New System.Windows.Forms.Label
        Me.txtPrescriptionNo = New System.Windows.Forms.TextBox
        Me.Label2 = New System.Windows.Forms.Label
        Me.dtpDate = New System.Windows.Forms.DateTimePicker
        Me.Label6 = New System.Windows.Forms.Label
        Me.dtpMonth = New System.Windows.Forms.DateTimePicker
        Me.Label3 = New System.Windows.Forms.Label
        Me.txtDoctorNo = New System.Windows.Forms.TextBox
        Me.Label4 = New System.Windows.Forms.Label
        Me.txtDoctorName = New System.Windows.Forms.TextBox
        Me.Label5 = New System.Windows.Forms.Label
        Me.txtPatientNo = New System.Windows.Forms.TextBox
        Me.Label11 = New System.Windows.Forms.Label
        Me.txtPatientName = New System.Windows.Forms.TextBox
        Me.btnSelectDoctor = New CloudToolkitN6.Windows.Vista.CloudStartMenuButton
        Me.btnSelectPatient = New CloudToolkitN6.Windows.Vista.CloudStartMenuButton
        Me.Label14 = New System.Windows.Forms.Label
        Me.txtItemNo = New System.Windows.Forms.TextBox
        Me.Label13 = New System.Windows.Forms.Label
        Me.txtMEdicineName = New System.Windows.Forms.TextBox
        Me.Label8 = New System.Windows.Forms.Label
        Me.txtDosage = New System.Windows.Forms.TextBox
        Me.Label12 = New System.Windows.Forms.Label
        Me.txtInstruction = New System.Windows.Forms.TextBox
        Me.btnAdd = New CloudToolkitN6.Windows.Vista.CloudStartMenuButton
        Me.btnRemove = New CloudToolkitN6.Windows.Vista.CloudStartMenuButton
        Me.dgrdItems = New System.Windows.Forms.DataGridView
        Me.Label7 = New System.Windows.Forms.Label
        Me.txtAdditionalNotes = New System.Windows.Forms.TextBox
        Me.btnSave = New CloudToolkitN6.Windows.Vista.CloudStartMenuButton
        Me.btnClose = New CloudToolkitN6.Windows.Vista.CloudStartMenuButton
        Me.Label10 = New System.Windows.Forms.Label
        Me.MedicineNo = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.MedicineName = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.Dosage = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.Instruction = New System.Windows.Forms.DataGridViewTextBoxColumn
        CType(Me.dgrdItems, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'Label9
        '
        Me.Label9.AutoSize = True
        Me.Label9.BackColor = System.Drawing.Color.Transparent
        Me.Label9.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label9.Location = New System.Drawing.Point(212, 23)
        Me.Label9.Name = "Label9"
        Me.Label9.TabIndex = 101
        Me.Label9.Text = "Add Prescription"
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.BackColor = System.Drawing.Color.Transparent
        Me.Label1.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1.Location = New System.Drawing.Point(196, 76)
        Me.Label1.Name = "Label1"
        Me.Label1.TabIndex = 102
        Me.Label1.Text = "Prescription No :"
        '
        'txtPrescriptionNo
        '
        Me.txtPrescriptionNo.Location = New System.Drawing.Point(322, 73)
        Me.txtPrescriptionNo.Name = "txtPrescriptionNo"
        Me.txtPrescriptionNo.ReadOnly = True
        Me.txtPrescriptionNo.Size = New System.Drawing.Size(127, 21)
        Me.txtPrescriptionNo.TabIndex = 103
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.BackColor = System.Drawing.Color.Transparent
        Me.Label2.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label2.Location = New System.Drawing.Point(515, 76)
        Me.Label2.Name = "Label2"
        Me.Label2.TabIndex = 104
        Me.Label2.Text = "Date :"
        '
        'dtpDate
        '
        Me.dtpDate.CustomFormat = "yyyy/MM/dd"
        Me.dtpDate.Format = System.Windows.Forms.DateTimePickerFormat.Custom
        Me.dtpDate.Location = New System.Drawing.Point(566, 73)
        Me.dtpDate.Name = "dtpDate"
        Me.dtpDate.Size = New System.Drawing.Size(143, 21)
        Me.dtpDate.TabIndex = 105
        '
        'Label6
        '
        Me.Label6.AutoSize = True
        Me.Label6.BackColor = System.Drawing.Color.Transparent
        Me.Label6.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label6.Location = New System.Drawing.Point(506, 102)
        Me.Label6.Name = "Label6"
        Me.Label6.TabIndex = 106
        Me.Label6.Text = "Month :"
        '
        'dtpMonth
        '
        Me.dtpMonth.CustomFormat = "yyyy/MMMM"
        Me.dtpMonth.Format = System.Windows.Forms.DateTimePickerFormat.Custom
        Me.dtpMonth.Location = New System.Drawing.Point(566, 100)
        Me.dtpMonth.Name = "dtpMonth"
        Me.dtpMonth.Size = New System.Drawing.Size(143, 21)
        Me.dtpMonth.TabIndex = 107
        '
        'Label3
        '
        Me.Label3.AutoSize = True
        Me.Label3.BackColor = System.Drawing.Color.Transparent
        Me.Label3.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label3.Location = New System.Drawing.Point(233, 114)
        Me.Label3.Name = "Label3"
        Me.Label3.TabIndex = 108
        Me.Label3.Text = "Doctor No :"
        '
        'txtDoctorNo
        '
        Me.txtDoctorNo.Location = New System.Drawing.Point(322, 111)
        Me.txtDoctorNo.Name = "txtDoctorNo"
        Me.txtDoctorNo.Size = New System.Drawing.Size(127, 21)
        Me.txtDoctorNo.TabIndex = 109
        '
        'Label4
        '
        Me.Label4.AutoSize = True
        Me.Label4.BackColor = System.Drawing.Color.Transparent
        Me.Label4.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label4.Location = New System.Drawing.Point(215, 141)
        Me.Label4.Name = "Label4"
        Me.Label4.TabIndex = 110
        Me.Label4.Text = "Doctor Name :"
        '
        'txtDoctorName
        '
        Me.txtDoctorName.Location = New System.Drawing.Point(322, 138)
        Me.txtDoctorName.Name = "txtDoctorName"
        Me.txtDoctorName.Size = New System.Drawing.Size(296, 21)
        Me.txtDoctorName.TabIndex = 111
        '
        'Label5
        '
        Me.Label5.AutoSize = True
        Me.Label5.BackColor = System.Drawing.Color.Transparent
        Me.Label5.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label5.Location = New System.Drawing.Point(229, 168)
        Me.Label5.Name = "Label5"
        Me.Label5.TabIndex = 112
        Me.Label5.Text = "Patient No :"
        '
        'txtPatientNo
        '
        Me.txtPatientNo.Location = New System.Drawing.Point(322, 165)
        Me.txtPatientNo.Name = "txtPatientNo"
        Me.txtPatientNo.Size = New System.Drawing.Size(127, 21)
        Me.txtPatientNo.TabIndex = 113
        '
        'Label11
        '
        Me.Label11.AutoSize = True
        Me.Label11.BackColor = System.Drawing.Color.Transparent
        Me.Label11.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label11.Location = New System.Drawing.Point(211, 195)
        Me.Label11.Name = "Label11"
        Me.Label11.TabIndex = 114
        Me.Label11.Text = "Patient Name :"
        '
        'txtPatientName
        '
        Me.txtPatientName.Location = New System.Drawing.Point(322, 192)
        Me.txtPatientName.Name = "txtPatientName"
        Me.txtPatientName.Size = New System.Drawing.Size(296, 21)
        Me.txtPatientName.TabIndex = 115
        '
        'btnSelectDoctor
        '
        Me.btnSelectDoctor.AnimationOpacityChange = 0.1
        Me.btnSelectDoctor.BackColor = System.Drawing.Color.Transparent
        Me.btnSelectDoctor.ButtonText = "..."
        Me.btnSelectDoctor.ClickedColors_1 = System.Drawing.Color.FromArgb(CType(CType(128, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.btnSelectDoctor.ClickedColors_2 = System.Drawing.Color.Blue
        Me.btnSelectDoctor.ClickedColors_3 = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.btnSelectDoctor.ClickedColors_4 = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.btnSelectDoctor.ControlOpacity = CType(255, Byte)
        Me.btnSelectDoctor.CornerRadius = 8
        Me.btnSelectDoctor.DrawHoverOverIcon = False
        Me.btnSelectDoctor.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnSelectDoctor.ForeColor = System.Drawing.Color.White
        Me.btnSelectDoctor.GlowColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.btnSelectDoctor.Icon = Nothing
        Me.btnSelectDoctor.IsAnimated = True
        Me.btnSelectDoctor.Location = New System.Drawing.Point(455, 111)
        Me.btnSelectDoctor.MaximumGlowOpacity = 0.8
        Me.btnSelectDoctor.Name = "btnSelectDoctor"
        Me.btnSelectDoctor.NormalColors_1 = System.Drawing.Color.Gray
        Me.btnSelectDoctor.NormalColors_2 = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.btnSelectDoctor.NormalColors_3 = System.Drawing.Color.Black
        Me.btnSelectDoctor.NormalColors_4 = System.Drawing.Color.Black
        Me.btnSelectDoctor.Size = New System.Drawing.Size(28, 21)
        Me.btnSelectDoctor.StartMenuIndex = 0
        Me.btnSelectDoctor.TabIndex = 116
        Me.btnSelectDoctor.TextCentered = True
        Me.btnSelectDoctor.TextDistanceFromBorder = 5
        Me.btnSelectDoctor.TextIconRelation = CloudToolkitN6.Windows.Vista.CloudStartMenuButton.TextIconRelation_Enum.TextAndIcon
        '
        'btnSelectPatient
        '
        Me.btnSelectPatient.AnimationOpacityChange = 0.1
        Me.btnSelectPatient.BackColor = System.Drawing.Color.Transparent
        Me.btnSelectPatient.ButtonText = "..."
        Me.btnSelectPatient.ClickedColors_1 = System.Drawing.Color.FromArgb(CType(CType(128, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.btnSelectPatient.ClickedColors_2 = System.Drawing.Color.Blue
        Me.btnSelectPatient.ClickedColors_3 = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.btnSelectPatient.ClickedColors_4 = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.btnSelectPatient.ControlOpacity = CType(255, Byte)
        Me.btnSelectPatient.CornerRadius = 8
        Me.btnSelectPatient.DrawHoverOverIcon = False
        Me.btnSelectPatient.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnSelectPatient.ForeColor = System.Drawing.Color.White
        Me.btnSelectPatient.GlowColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.btnSelectPatient.Icon = Nothing
        Me.btnSelectPatient.IsAnimated = True
        Me.btnSelectPatient.Location = New System.Drawing.Point(455, 165)
        Me.btnSelectPatient.MaximumGlowOpacity = 0.8
        Me.btnSelectPatient.Name = "btnSelectPatient"
        Me.btnSelectPatient.NormalColors_1 = System.Drawing.Color.Gray
        Me.btnSelectPatient.NormalColors_2 = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.btnSelectPatient.NormalColors_3 = System.Drawing.Color.Black
        Me.btnSelectPatient.NormalColors_4 = System.Drawing.Color.Black
        Me.btnSelectPatient.Size = New System.Drawing.Size(28, 21)
        Me.btnSelectPatient.StartMenuIndex = 0
        Me.btnSelectPatient.TabIndex = 117
        Me.btnSelectPatient.TextCentered = True
        Me.btnSelectPatient.TextDistanceFromBorder = 5
        Me.btnSelectPatient.TextIconRelation = CloudToolkitN6.Windows.Vista.CloudStartMenuButton.TextIconRelation_Enum.TextAndIcon
        '
        'Label14
        '
        Me.Label14.AutoSize = True
        Me.Label14.BackColor = System.Drawing.Color.Transparent
        Me.Label14.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label14.Location = New System.Drawing.Point(222, 230)
        Me.Label14.Name = "Label14"
        Me.Label14.TabIndex = 118
        Me.Label14.Text = "Medicine No :"
        '
        'txtItemNo
        '
        Me.txtItemNo.Location = New System.Drawing.Point(322, 227)
        Me.txtItemNo.Name = "txtItemNo"
        Me.txtItemNo.Size = New System.Drawing.Size(149, 21)
        Me.txtItemNo.TabIndex = 119
        '
        'Label13
        '
        Me.Label13.AutoSize = True
        Me.Label13.BackColor = System.Drawing.Color.Transparent
        Me.Label13.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label13.Location = New System.Drawing.Point(203, 257)
        Me.Label13.Name = "Label13"
        Me.Label13.TabIndex = 120
        Me.Label13.Text = "Medicine Name :"
        '
        'txtMEdicineName
        '
        Me.txtMEdicineName.Location = New System.Drawing.Point(322, 254)
        Me.txtMEdicineName.Name = "txtMEdicineName"
        Me.txtMEdicineName.Size = New System.Drawing.Size(275, 21)
        Me.txtMEdicineName.TabIndex = 121
        '
        'Label8
        '
        Me.Label8.AutoSize = True
        Me.Label8.BackColor = System.Drawing.Color.Transparent
        Me.Label8.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label8.Location = New System.Drawing.Point(250, 284)
        Me.Label8.Name = "Label8"
        Me.Label8.TabIndex = 122
        Me.Label8.Text = "Dosage :"
        '
        'txtDosage
        '
        Me.txtDosage.Location = New System.Drawing.Point(322, 281)
        Me.txtDosage.Name = "txtDosage"
        Me.txtDosage.Size = New System.Drawing.Size(140, 21)
        Me.txtDosage.TabIndex = 123
        '
        'Label12
        '
        Me.Label12.AutoSize = True
        Me.Label12.BackColor = System.Drawing.Color.Transparent
        Me.Label12.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label12.Location = New System.Drawing.Point(228, 311)
        Me.Label12.Name = "Label12"
        Me.Label12.TabIndex = 124
        Me.Label12.Text = "Instruction :"
        '
        'txtInstruction
        '
        Me.txtInstruction.Location = New System.Drawing.Point(322, 308)
        Me.txtInstruction.Name = "txtInstruction"
        Me.txtInstruction.Size = New System.Drawing.Size(275, 21)
        Me.txtInstruction.TabIndex = 125
        '
        'btnAdd
        '
        Me.btnAdd.AnimationOpacityChange = 0.1
        Me.btnAdd.BackColor = System.Drawing.Color.Transparent
        Me.btnAdd.ButtonText = "Add Item"
        Me.btnAdd.ClickedColors_1 = System.Drawing.Color.FromArgb(CType(CType(128, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.btnAdd.ClickedColors_2 = System.Drawing.Color.Blue
        Me.btnAdd.ClickedColors_3 = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.btnAdd.ClickedColors_4 = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.btnAdd.ControlOpacity = CType(255, Byte)
        Me.btnAdd.CornerRadius = 8
        Me.btnAdd.DrawHoverOverIcon = False
        Me.btnAdd.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnAdd.ForeColor = System.Drawing.Color.White
        Me.btnAdd.GlowColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.btnAdd.Icon = Nothing
        Me.btnAdd.IsAnimated = True
        Me.btnAdd.Location = New System.Drawing.Point(535, 335)
        Me.btnAdd.MaximumGlowOpacity = 0.8
        Me.btnAdd.Name = "btnAdd"
        Me.btnAdd.NormalColors_1 = System.Drawing.Color.Gray
        Me.btnAdd.NormalColors_2 = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.btnAdd.NormalColors_3 = System.Drawing.Color.Black
        Me.btnAdd.NormalColors_4 = System.Drawing.Color.Black
        Me.btnAdd.Size = New System.Drawing.Size(92, 24)
        Me.btnAdd.StartMenuIndex = 0
        Me.btnAdd.TabIndex = 126
        Me.btnAdd.TextCentered = True
        Me.btnAdd.TextDistanceFromBorder = 5
        Me.btnAdd.TextIconRelation = CloudToolkitN6.Windows.Vista.CloudStartMenuButton.TextIconRelation_Enum.TextAndIcon
        '
        'btnRemove
        '
        Me.btnRemove.AnimationOpacityChange = 0.1
        Me.btnRemove.BackColor = System.Drawing.Color.Transparent
        Me.btnRemove.ButtonText = "Remove Item"
        Me.btnRemove.ClickedColors_1 = System.Drawing.Color.FromArgb(CType(CType(128, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.btnRemove.ClickedColors_2 = System.Drawing.Color.Blue
        Me.btnRemove.ClickedColors_3 = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.btnRemove.ClickedColors_4 = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.btnRemove.ControlOpacity = CType(255, Byte)
        Me.btnRemove.CornerRadius = 8
        Me.btnRemove.DrawHoverOverIcon = False
        Me.btnRemove.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnRemove.ForeColor = System.Drawing.Color.White
        Me.btnRemove.GlowColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.btnRemove.Icon = Nothing
        Me.btnRemove.IsAnimated = True
        Me.btnRemove.Location = New System.Drawing.Point(635, 335)
        Me.btnRemove.MaximumGlowOpacity = 0.8
        Me.btnRemove.Name = "btnRemove"
        Me.btnRemove.NormalColors_1 = System.Drawing.Color.Gray
        Me.btnRemove.NormalColors_2 = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.btnRemove.NormalColors_3 = System.Drawing.Color.Black
        Me.btnRemove.NormalColors_4 = System.Drawing.Color.Black
        Me.btnRemove.Size = New System.Drawing.Size(94, 24)
        Me.btnRemove.StartMenuIndex = 0
        Me.btnRemove.TabIndex = 127
        Me.btnRemove.TextCentered = True
        Me.btnRemove.TextDistanceFromBorder = 5
        Me.btnRemove.TextIconRelation = CloudToolkitN6.Windows.Vista.CloudStartMenuButton.TextIconRelation_Enum.TextAndIcon
        '
        'dgrdItems
        '
        Me.dgrdItems.AllowUserToAddRows = False
        Me.dgrdItems.AutoSizeColumnsMode = System.Windows.Forms.DataGridViewAutoSizeColumnsMode.DisplayedCells
        Me.dgrdItems.AutoSizeRowsMode = System.Windows.Forms.DataGridViewAutoSizeRowsMode.AllCells
        Me.dgrdItems.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.dgrdItems.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.MedicineNo, Me.MedicineName, Me.Dosage, Me.Instruction})
        Me.dgrdItems.Location = New System.Drawing.Point(206, 365)
        Me.dgrdItems.Name = "dgrdItems"
        Me.dgrdItems.ReadOnly = True
        Me.dgrdItems.Size = New System.Drawing.Size(533, 116)
        Me.dgrdItems.StandardTab = True
        Me.dgrdItems.TabIndex = 128
        '
        'MedicineNo
        '
        Me.MedicineNo.HeaderText = "MedicineNo"
        Me.MedicineNo.Name = "MedicineNo"
        Me.MedicineNo.ReadOnly = True
        '
        'MedicineName
        '
        Me.MedicineName.HeaderText = "MedicineName"
        Me.MedicineName.Name = "MedicineName"
        Me.MedicineName.ReadOnly = True
        '
        'Dosage
        '
        Me.Dosage.HeaderText = "Dosage"
        Me.Dosage.Name = "Dosage"
        Me.Dosage.ReadOnly = True
        '
        'Instruction
        '
        Me.Instruction.HeaderText = "Instruction"
        Me.Instruction.Name = "Instruction"
        Me.Instruction.ReadOnly = True
        '
        'Label7
        '
        Me.Label7.AutoSize = True
        Me.Label7.BackColor = System.Drawing.Color.Transparent
        Me.Label7.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label7.Location = New System.Drawing.Point(222, 494)
        Me.Label7.Name = "Label7"
        Me.Label7.TabIndex = 129
        Me.Label7.Text = "Additional Notes :"
        '
        'txtAdditionalNotes
        '
        Me.txtAdditionalNotes.Location = New System.Drawing.Point(225, 515)
        Me.txtAdditionalNotes.Multiline = True
        Me.txtAdditionalNotes.Name = "txtAdditionalNotes"
        Me.txtAdditionalNotes.Size = New System.Drawing.Size(237, 57)
        Me.txtAdditionalNotes.TabIndex = 130
        '
        'btnSave
        '
        Me.btnSave.AnimationOpacityChange = 0.1
        Me.btnSave.BackColor = System.Drawing.Color.Transparent
        Me.btnSave.ButtonText = "Save"
        Me.btnSave.ClickedColors_1 = System.Drawing.Color.FromArgb(CType(CType(128, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.btnSave.ClickedColors_2 = System.Drawing.Color.Blue
        Me.btnSave.ClickedColors_3 = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.btnSave.ClickedColors_4 = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.btnSave.ControlOpacity = CType(255, Byte)
        Me.btnSave.CornerRadius = 8
        Me.btnSave.DrawHoverOverIcon = False
        Me.btnSave.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnSave.ForeColor = System.Drawing.Color.White
        Me.btnSave.GlowColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.btnSave.Icon = Nothing
        Me.btnSave.IsAnimated = True
        Me.btnSave.Location = New System.Drawing.Point(526, 515)
        Me.btnSave.MaximumGlowOpacity = 0.8
        Me.btnSave.Name = "btnSave"
        Me.btnSave.NormalColors_1 = System.Drawing.Color.Gray
        Me.btnSave.NormalColors_2 = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.btnSave.NormalColors_3 = System.Drawing.Color.Black
        Me.btnSave.NormalColors_4 = System.Drawing.Color.Black
        Me.btnSave.Size = New System.Drawing.Size(92, 33)
        Me.btnSave.StartMenuIndex = 0
        Me.btnSave.TabIndex = 131
        Me.btnSave.TextCentered = True
        Me.btnSave.TextDistanceFromBorder = 5
        Me.btnSave.TextIconRelation = CloudToolkitN6.Windows.Vista.CloudStartMenuButton.TextIconRelation_Enum.TextAndIcon
        '
        'btnClose
        '
        Me.btnClose.AnimationOpacityChange = 0.1
        Me.btnClose.BackColor = System.Drawing.Color.Transparent
        Me.btnClose.ButtonText = "Close"
        Me.btnClose.ClickedColors_1 = System.Drawing.Color.FromArgb(CType(CType(128, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.btnClose.ClickedColors_2 = System.Drawing.Color.Blue
        Me.btnClose.ClickedColors_3 = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.btnClose.ClickedColors_4 = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.btnClose.ControlOpacity = CType(255, Byte)
        Me.btnClose.CornerRadius = 8
        Me.btnClose.DrawHoverOverIcon = False
        Me.btnClose.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnClose.ForeColor = System.Drawing.Color.White
        Me.btnClose.GlowColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.btnClose.Icon = Nothing
        Me.btnClose.IsAnimated = True
        Me.btnClose.Location = New System.Drawing.Point(626, 515)
        Me.btnClose.MaximumGlowOpacity = 0.8
        Me.btnClose.Name = "btnClose"
        Me.btnClose.NormalColors_1 = System.Drawing.Color.Gray
        Me.btnClose.NormalColors_2 = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.btnClose.NormalColors_3 = System.Drawing.Color.Black
        Me.btnClose.NormalColors_4 = System.Drawing.Color.Black
        Me.btnClose.Size = New System.Drawing.Size(94, 33)
        Me.btnClose.StartMenuIndex = 0
        Me.btnClose.TabIndex = 132
        Me.btnClose.TextCentered = True
        Me.btnClose.TextDistanceFromBorder = 5
        Me.btnClose.TextIconRelation = CloudToolkitN6.Windows.Vista.CloudStartMenuButton.TextIconRelation_Enum.TextAndIcon
        '
        'Label10
        '
        Me.Label10.AutoSize = True
        Me.Label10.BackColor = System.Drawing.Color.Transparent
        Me.Label10.Location = New System.Drawing.Point(203, 590)
        Me.Label10.Name = "Label10"
        Me.Label10.TabIndex = 133
        Me.Label10.Text = "Note : Fields in Bold Denotes Mandatory"
        '
        'frmPrescriptionAdd
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(7.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.Color.Lavender
        Me.BackgroundImage = My.Resources.Resources.Main1
        Me.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.ClientSize = New System.Drawing.Size(775, 615)
        Me.Controls.Add(Me.Label10)
        Me.Controls.Add(Me.btnClose)
        Me.Controls.Add(Me.btnSave)
        Me.Controls.Add(Me.txtAdditionalNotes)
        Me.Controls.Add(Me.Label7)
        Me.Controls.Add(Me.dgrdItems)
        Me.Controls.Add(Me.btnRemove)
        Me.Controls.Add(Me.btnAdd)
        Me.Controls.Add(Me.txtInstruction)
        Me.Controls.Add(Me.Label12)
        Me.Controls.Add(Me.txtDosage)
        Me.Controls.Add(Me.Label8)
        Me.Controls.Add(Me.txtMEdicineName)
        Me.Controls.Add(Me.Label13)
        Me.Controls.Add(Me.txtItemNo)
        Me.Controls.Add(Me.Label14)
        Me.Controls.Add(Me.btnSelectPatient)
        Me.Controls.Add(Me.btnSelectDoctor)
        Me.Controls.Add(Me.txtPatientName)
        Me.Controls.Add(Me.Label11)
        Me.Controls.Add(Me.txtPatientNo)
        Me.Controls.Add(Me.Label5)
        Me.Controls.Add(Me.txtDoctorName)
        Me.Controls.Add(Me.Label4)
        Me.Controls.Add(Me.txtDoctorNo)
        Me.Controls.Add(Me.Label3)
        Me.Controls.Add(Me.dtpMonth)
        Me.Controls.Add(Me.Label6)
        Me.Controls.Add(Me.dtpDate)
        Me.Controls.Add(Me.Label2)
        Me.Controls.Add(Me.txtPrescriptionNo)
        Me.Controls.Add(Me.Label1)
        Me.Controls.Add(Me.Label9)
        Me.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedToolWindow
        Me.KeyPreview = True
        Me.Name = "frmPrescriptionAdd"
        Me.ShowInTaskbar = False
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Add Prescription"
        CType(Me.dgrdItems, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents Label9 As System.Windows.Forms.Label
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents txtPrescriptionNo As System.Windows.Forms.TextBox
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents dtpDate As System.Windows.Forms.DateTimePicker
    Friend WithEvents Label6 As System.Windows.Forms.Label
    Friend WithEvents dtpMonth As System.Windows.Forms.DateTimePicker
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents txtDoctorNo As System.Windows.Forms.TextBox
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents txtDoctorName As System.Windows.Forms.TextBox
    Friend WithEvents Label5 As System.Windows.Forms.Label
    Friend WithEvents txtPatientNo As System.Windows.Forms.TextBox
    Friend WithEvents Label11 As System.Windows.Forms.Label
    Friend WithEvents txtPatientName As System.Windows.Forms.TextBox
    Friend WithEvents btnSelectDoctor As CloudToolkitN6.Windows.Vista.CloudStartMenuButton
    Friend WithEvents btnSelectPatient As CloudToolkitN6.Windows.Vista.CloudStartMenuButton
    Friend WithEvents Label14 As System.Windows.Forms.Label
    Friend WithEvents txtItemNo As System.Windows.Forms.TextBox
    Friend WithEvents Label13 As System.Windows.Forms.Label
    Friend WithEvents txtMEdicineName As System.Windows.Forms.TextBox
    Friend WithEvents Label8 As System.Windows.Forms.Label
    Friend WithEvents txtDosage As System.Windows.Forms.TextBox
    Friend WithEvents Label12 As System.Windows.Forms.Label
    Friend WithEvents txtInstruction As System.Windows.Forms.TextBox
    Friend WithEvents btnAdd As CloudToolkitN6.Windows.Vista.CloudStartMenuButton
    Friend WithEvents btnRemove As CloudToolkitN6.Windows.Vista.CloudStartMenuButton
    Friend WithEvents dgrdItems As System.Windows.Forms.DataGridView
    Friend WithEvents Label7 As System.Windows.Forms.Label
    Friend WithEvents txtAdditionalNotes As System.Windows.Forms.TextBox
    Friend WithEvents btnSave As CloudToolkitN6.Windows.Vista.CloudStartMenuButton
    Friend WithEvents btnClose As CloudToolkitN6.Windows.Vista.CloudStartMenuButton
    Friend WithEvents Label10 As System.Windows.Forms.Label
    Friend WithEvents MedicineNo As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents MedicineName As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Dosage As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Instruction As System.Windows.Forms.DataGridViewTextBoxColumn
End Class
