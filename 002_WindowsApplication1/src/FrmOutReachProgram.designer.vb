<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class FrmOutReachProgram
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
        Me.SplitContainer1 = New System.Windows.Forms.SplitContainer()
        Me.prgOutReachProgram = New System.Windows.Forms.ProgressBar()
        Me.Label29 = New System.Windows.Forms.Label()
        Me.lblServicesRequested = New System.Windows.Forms.LinkLabel()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.lblIncomeInfo = New System.Windows.Forms.LinkLabel()
        Me.lblPersonalInfo = New System.Windows.Forms.LinkLabel()
        Me.lblLinkClientOptions = New System.Windows.Forms.LinkLabel()
        Me.grpIncomeInfo = New System.Windows.Forms.GroupBox()
        Me.btnIncomeBack = New System.Windows.Forms.Button()
        Me.btnIncomeNext = New System.Windows.Forms.Button()
        Me.Label14 = New System.Windows.Forms.Label()
        Me.GroupBox1 = New System.Windows.Forms.GroupBox()
        Me.chkIncomeOther = New System.Windows.Forms.CheckBox()
        Me.chkIncomeEmployment = New System.Windows.Forms.CheckBox()
        Me.chkIncomeMedicare = New System.Windows.Forms.CheckBox()
        Me.chkIncomeUnemployment = New System.Windows.Forms.CheckBox()
        Me.chkIncomeVeteransBenefits = New System.Windows.Forms.CheckBox()
        Me.chkIncomeFoodStamps = New System.Windows.Forms.CheckBox()
        Me.chkIncomeTANF = New System.Windows.Forms.CheckBox()
        Me.chkIncomePublicAssistance = New System.Windows.Forms.CheckBox()
        Me.chkIncomeSSDI = New System.Windows.Forms.CheckBox()
        Me.chkIncomeSSI = New System.Windows.Forms.CheckBox()
        Me.Label12 = New System.Windows.Forms.Label()
        Me.txtMiscExpenses = New System.Windows.Forms.TextBox()
        Me.txtIncome = New System.Windows.Forms.TextBox()
        Me.Label27 = New System.Windows.Forms.Label()
        Me.txtInsurancePayment = New System.Windows.Forms.TextBox()
        Me.Label26 = New System.Windows.Forms.Label()
        Me.Label22 = New System.Windows.Forms.Label()
        Me.txtAutomotivePayment = New System.Windows.Forms.TextBox()
        Me.txtResedentialPayment = New System.Windows.Forms.TextBox()
        Me.Label25 = New System.Windows.Forms.Label()
        Me.Label23 = New System.Windows.Forms.Label()
        Me.txtFood = New System.Windows.Forms.TextBox()
        Me.txtUtilities = New System.Windows.Forms.TextBox()
        Me.Label24 = New System.Windows.Forms.Label()
        Me.grpServicesRequested = New System.Windows.Forms.GroupBox()
        Me.btnServicesSubmit = New System.Windows.Forms.Button()
        Me.btnServicesBack = New System.Windows.Forms.Button()
        Me.chkEmploymentAssistance = New System.Windows.Forms.CheckBox()
        Me.chkHousingAssistance = New System.Windows.Forms.CheckBox()
        Me.chkSmallAppliances = New System.Windows.Forms.CheckBox()
        Me.chkFurniture = New System.Windows.Forms.CheckBox()
        Me.chkHouseholdItems = New System.Windows.Forms.CheckBox()
        Me.chkHygieneItems = New System.Windows.Forms.CheckBox()
        Me.chkFood = New System.Windows.Forms.CheckBox()
        Me.chkClothing = New System.Windows.Forms.CheckBox()
        Me.grpPersonalInfo = New System.Windows.Forms.GroupBox()
        Me.Label39 = New System.Windows.Forms.Label()
        Me.Label38 = New System.Windows.Forms.Label()
        Me.Label30 = New System.Windows.Forms.Label()
        Me.txtPhoneNumberThirdDigits = New System.Windows.Forms.TextBox()
        Me.txtPhoneNumberSecondDigits = New System.Windows.Forms.TextBox()
        Me.txtBirthYear = New System.Windows.Forms.TextBox()
        Me.txtBirthDay = New System.Windows.Forms.TextBox()
        Me.btnPersonalBack = New System.Windows.Forms.Button()
        Me.btnPersonalNext = New System.Windows.Forms.Button()
        Me.rbtnFemale = New System.Windows.Forms.RadioButton()
        Me.rbtnMale = New System.Windows.Forms.RadioButton()
        Me.cboEthnicity = New System.Windows.Forms.ComboBox()
        Me.cboHousingStatus = New System.Windows.Forms.ComboBox()
        Me.cboEducation = New System.Windows.Forms.ComboBox()
        Me.cboMaritalStatus = New System.Windows.Forms.ComboBox()
        Me.picDD214 = New System.Windows.Forms.PictureBox()
        Me.Label37 = New System.Windows.Forms.Label()
        Me.txtEmailAddress = New System.Windows.Forms.TextBox()
        Me.Label28 = New System.Windows.Forms.Label()
        Me.GroupBox2 = New System.Windows.Forms.GroupBox()
        Me.lblTotalDependents = New System.Windows.Forms.Label()
        Me.Label16 = New System.Windows.Forms.Label()
        Me.Label36 = New System.Windows.Forms.Label()
        Me.Label35 = New System.Windows.Forms.Label()
        Me.Label34 = New System.Windows.Forms.Label()
        Me.Label33 = New System.Windows.Forms.Label()
        Me.Label32 = New System.Windows.Forms.Label()
        Me.nmcEightyPlus = New System.Windows.Forms.NumericUpDown()
        Me.nmcSixtyFiveToEighty = New System.Windows.Forms.NumericUpDown()
        Me.nmcTwentyFiveToSixtyFive = New System.Windows.Forms.NumericUpDown()
        Me.nmcEighteenToTwentyFive = New System.Windows.Forms.NumericUpDown()
        Me.nmcFiveToEighteen = New System.Windows.Forms.NumericUpDown()
        Me.Label31 = New System.Windows.Forms.Label()
        Me.nmcZeroToFour = New System.Windows.Forms.NumericUpDown()
        Me.cboBranchOfService = New System.Windows.Forms.ComboBox()
        Me.Label21 = New System.Windows.Forms.Label()
        Me.txtPhoneNumberFirstDigits = New System.Windows.Forms.TextBox()
        Me.Label15 = New System.Windows.Forms.Label()
        Me.Label20 = New System.Windows.Forms.Label()
        Me.txtSSN = New System.Windows.Forms.TextBox()
        Me.Label19 = New System.Windows.Forms.Label()
        Me.Label18 = New System.Windows.Forms.Label()
        Me.txtBirthMonth = New System.Windows.Forms.TextBox()
        Me.Label17 = New System.Windows.Forms.Label()
        Me.txtMiddle = New System.Windows.Forms.TextBox()
        Me.Label13 = New System.Windows.Forms.Label()
        Me.Label11 = New System.Windows.Forms.Label()
        Me.Label10 = New System.Windows.Forms.Label()
        Me.Label9 = New System.Windows.Forms.Label()
        Me.txtZipCode = New System.Windows.Forms.TextBox()
        Me.Label8 = New System.Windows.Forms.Label()
        Me.txtState = New System.Windows.Forms.TextBox()
        Me.Label7 = New System.Windows.Forms.Label()
        Me.txtCity = New System.Windows.Forms.TextBox()
        Me.Label6 = New System.Windows.Forms.Label()
        Me.txtAddress = New System.Windows.Forms.TextBox()
        Me.Label5 = New System.Windows.Forms.Label()
        Me.txtLastName = New System.Windows.Forms.TextBox()
        Me.Label4 = New System.Windows.Forms.Label()
        Me.txtFirstName = New System.Windows.Forms.TextBox()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.grpClientOptions = New System.Windows.Forms.GroupBox()
        Me.btnNewClient = New System.Windows.Forms.Button()
        Me.btnReturningClient = New System.Windows.Forms.Button()
        Me.txtLastFourSSNSearch = New System.Windows.Forms.TextBox()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.Label40 = New System.Windows.Forms.Label()
        Me.Label41 = New System.Windows.Forms.Label()
        CType(Me.SplitContainer1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SplitContainer1.Panel1.SuspendLayout()
        Me.SplitContainer1.Panel2.SuspendLayout()
        Me.SplitContainer1.SuspendLayout()
        Me.grpIncomeInfo.SuspendLayout()
        Me.GroupBox1.SuspendLayout()
        Me.grpServicesRequested.SuspendLayout()
        Me.grpPersonalInfo.SuspendLayout()
        CType(Me.picDD214, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupBox2.SuspendLayout()
        CType(Me.nmcEightyPlus, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.nmcSixtyFiveToEighty, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.nmcTwentyFiveToSixtyFive, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.nmcEighteenToTwentyFive, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.nmcFiveToEighteen, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.nmcZeroToFour, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.grpClientOptions.SuspendLayout()
        Me.SuspendLayout()
        '
        'SplitContainer1
        '
        Me.SplitContainer1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.SplitContainer1.Location = New System.Drawing.Point(0, 0)
        Me.SplitContainer1.Name = "SplitContainer1"
        '
        'SplitContainer1.Panel1
        '
        Me.SplitContainer1.Panel1.BackColor = System.Drawing.SystemColors.GradientInactiveCaption
        Me.SplitContainer1.Panel1.Controls.Add(Me.prgOutReachProgram)
        Me.SplitContainer1.Panel1.Controls.Add(Me.Label29)
        Me.SplitContainer1.Panel1.Controls.Add(Me.lblServicesRequested)
        Me.SplitContainer1.Panel1.Controls.Add(Me.Label1)
        Me.SplitContainer1.Panel1.Controls.Add(Me.lblIncomeInfo)
        Me.SplitContainer1.Panel1.Controls.Add(Me.lblPersonalInfo)
        Me.SplitContainer1.Panel1.Controls.Add(Me.lblLinkClientOptions)
        '
        'SplitContainer1.Panel2
        '
        Me.SplitContainer1.Panel2.BackColor = System.Drawing.SystemColors.GradientActiveCaption
        Me.SplitContainer1.Panel2.Controls.Add(Me.grpPersonalInfo)
        Me.SplitContainer1.Panel2.Controls.Add(Me.grpClientOptions)
        Me.SplitContainer1.Panel2.Controls.Add(Me.grpIncomeInfo)
        Me.SplitContainer1.Panel2.Controls.Add(Me.grpServicesRequested)
        Me.SplitContainer1.Size = New System.Drawing.Size(766, 417)
        Me.SplitContainer1.SplitterDistance = 125
        Me.SplitContainer1.TabIndex = 0
        '
        'prgOutReachProgram
        '
        Me.prgOutReachProgram.Location = New System.Drawing.Point(6, 397)
        Me.prgOutReachProgram.Maximum = 40
        Me.prgOutReachProgram.Name = "prgOutReachProgram"
        Me.prgOutReachProgram.Size = New System.Drawing.Size(109, 16)
        Me.prgOutReachProgram.TabIndex = 7
        '
        'Label29
        '
        Me.Label29.AutoSize = True
        Me.Label29.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label29.Location = New System.Drawing.Point(3, 379)
        Me.Label29.Name = "Label29"
        Me.Label29.Size = New System.Drawing.Size(59, 15)
        Me.Label29.TabIndex = 6
        Me.Label29.Text = "Progress:"
        '
        'lblServicesRequested
        '
        Me.lblServicesRequested.AutoSize = True
        Me.lblServicesRequested.Location = New System.Drawing.Point(12, 320)
        Me.lblServicesRequested.Name = "lblServicesRequested"
        Me.lblServicesRequested.Size = New System.Drawing.Size(103, 13)
        Me.lblServicesRequested.TabIndex = 5
        Me.lblServicesRequested.TabStop = True
        Me.lblServicesRequested.Text = "Services Requested"
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1.Location = New System.Drawing.Point(3, 9)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(103, 15)
        Me.Label1.TabIndex = 4
        Me.Label1.Text = "Navigation Menu:"
        '
        'lblIncomeInfo
        '
        Me.lblIncomeInfo.AutoSize = True
        Me.lblIncomeInfo.Location = New System.Drawing.Point(12, 230)
        Me.lblIncomeInfo.Name = "lblIncomeInfo"
        Me.lblIncomeInfo.Size = New System.Drawing.Size(97, 13)
        Me.lblIncomeInfo.TabIndex = 3
        Me.lblIncomeInfo.TabStop = True
        Me.lblIncomeInfo.Text = "Income Information"
        '
        'lblPersonalInfo
        '
        Me.lblPersonalInfo.AutoSize = True
        Me.lblPersonalInfo.Location = New System.Drawing.Point(12, 134)
        Me.lblPersonalInfo.Name = "lblPersonalInfo"
        Me.lblPersonalInfo.Size = New System.Drawing.Size(103, 13)
        Me.lblPersonalInfo.TabIndex = 2
        Me.lblPersonalInfo.TabStop = True
        Me.lblPersonalInfo.Text = "Personal Information"
        '
        'lblLinkClientOptions
        '
        Me.lblLinkClientOptions.AutoSize = True
        Me.lblLinkClientOptions.Location = New System.Drawing.Point(12, 46)
        Me.lblLinkClientOptions.Name = "lblLinkClientOptions"
        Me.lblLinkClientOptions.Size = New System.Drawing.Size(72, 13)
        Me.lblLinkClientOptions.TabIndex = 1
        Me.lblLinkClientOptions.TabStop = True
        Me.lblLinkClientOptions.Text = "Client Options"
        '
        'grpIncomeInfo
        '
        Me.grpIncomeInfo.Controls.Add(Me.btnIncomeBack)
        Me.grpIncomeInfo.Controls.Add(Me.btnIncomeNext)
        Me.grpIncomeInfo.Controls.Add(Me.Label14)
        Me.grpIncomeInfo.Controls.Add(Me.GroupBox1)
        Me.grpIncomeInfo.Controls.Add(Me.Label12)
        Me.grpIncomeInfo.Controls.Add(Me.txtMiscExpenses)
        Me.grpIncomeInfo.Controls.Add(Me.txtIncome)
        Me.grpIncomeInfo.Controls.Add(Me.Label27)
        Me.grpIncomeInfo.Controls.Add(Me.txtInsurancePayment)
        Me.grpIncomeInfo.Controls.Add(Me.Label26)
        Me.grpIncomeInfo.Controls.Add(Me.Label22)
        Me.grpIncomeInfo.Controls.Add(Me.txtAutomotivePayment)
        Me.grpIncomeInfo.Controls.Add(Me.txtResedentialPayment)
        Me.grpIncomeInfo.Controls.Add(Me.Label25)
        Me.grpIncomeInfo.Controls.Add(Me.Label23)
        Me.grpIncomeInfo.Controls.Add(Me.txtFood)
        Me.grpIncomeInfo.Controls.Add(Me.txtUtilities)
        Me.grpIncomeInfo.Controls.Add(Me.Label24)
        Me.grpIncomeInfo.Location = New System.Drawing.Point(2, 3)
        Me.grpIncomeInfo.Name = "grpIncomeInfo"
        Me.grpIncomeInfo.Size = New System.Drawing.Size(632, 411)
        Me.grpIncomeInfo.TabIndex = 69
        Me.grpIncomeInfo.TabStop = False
        Me.grpIncomeInfo.Text = "Income Information"
        Me.grpIncomeInfo.Visible = False
        '
        'btnIncomeBack
        '
        Me.btnIncomeBack.BackColor = System.Drawing.SystemColors.ButtonFace
        Me.btnIncomeBack.Location = New System.Drawing.Point(394, 384)
        Me.btnIncomeBack.Name = "btnIncomeBack"
        Me.btnIncomeBack.Size = New System.Drawing.Size(75, 23)
        Me.btnIncomeBack.TabIndex = 81
        Me.btnIncomeBack.Text = "Back"
        Me.btnIncomeBack.UseVisualStyleBackColor = False
        '
        'btnIncomeNext
        '
        Me.btnIncomeNext.BackColor = System.Drawing.SystemColors.ButtonFace
        Me.btnIncomeNext.Location = New System.Drawing.Point(551, 384)
        Me.btnIncomeNext.Name = "btnIncomeNext"
        Me.btnIncomeNext.Size = New System.Drawing.Size(75, 23)
        Me.btnIncomeNext.TabIndex = 80
        Me.btnIncomeNext.Text = "Next"
        Me.btnIncomeNext.UseVisualStyleBackColor = False
        '
        'Label14
        '
        Me.Label14.AutoSize = True
        Me.Label14.Location = New System.Drawing.Point(174, 31)
        Me.Label14.Name = "Label14"
        Me.Label14.Size = New System.Drawing.Size(94, 13)
        Me.Label14.TabIndex = 79
        Me.Label14.Text = "Source of Income:"
        '
        'GroupBox1
        '
        Me.GroupBox1.Controls.Add(Me.chkIncomeOther)
        Me.GroupBox1.Controls.Add(Me.chkIncomeEmployment)
        Me.GroupBox1.Controls.Add(Me.chkIncomeMedicare)
        Me.GroupBox1.Controls.Add(Me.chkIncomeUnemployment)
        Me.GroupBox1.Controls.Add(Me.chkIncomeVeteransBenefits)
        Me.GroupBox1.Controls.Add(Me.chkIncomeFoodStamps)
        Me.GroupBox1.Controls.Add(Me.chkIncomeTANF)
        Me.GroupBox1.Controls.Add(Me.chkIncomePublicAssistance)
        Me.GroupBox1.Controls.Add(Me.chkIncomeSSDI)
        Me.GroupBox1.Controls.Add(Me.chkIncomeSSI)
        Me.GroupBox1.Location = New System.Drawing.Point(274, 15)
        Me.GroupBox1.Name = "GroupBox1"
        Me.GroupBox1.Size = New System.Drawing.Size(352, 112)
        Me.GroupBox1.TabIndex = 78
        Me.GroupBox1.TabStop = False
        Me.GroupBox1.Text = "Income Sources"
        '
        'chkIncomeOther
        '
        Me.chkIncomeOther.AutoSize = True
        Me.chkIncomeOther.Location = New System.Drawing.Point(228, 65)
        Me.chkIncomeOther.Name = "chkIncomeOther"
        Me.chkIncomeOther.Size = New System.Drawing.Size(52, 17)
        Me.chkIncomeOther.TabIndex = 9
        Me.chkIncomeOther.Text = "Other"
        Me.chkIncomeOther.UseVisualStyleBackColor = True
        '
        'chkIncomeEmployment
        '
        Me.chkIncomeEmployment.AutoSize = True
        Me.chkIncomeEmployment.Location = New System.Drawing.Point(228, 42)
        Me.chkIncomeEmployment.Name = "chkIncomeEmployment"
        Me.chkIncomeEmployment.Size = New System.Drawing.Size(83, 17)
        Me.chkIncomeEmployment.TabIndex = 8
        Me.chkIncomeEmployment.Text = "Employment"
        Me.chkIncomeEmployment.UseVisualStyleBackColor = True
        '
        'chkIncomeMedicare
        '
        Me.chkIncomeMedicare.AutoSize = True
        Me.chkIncomeMedicare.Location = New System.Drawing.Point(228, 19)
        Me.chkIncomeMedicare.Name = "chkIncomeMedicare"
        Me.chkIncomeMedicare.Size = New System.Drawing.Size(118, 17)
        Me.chkIncomeMedicare.TabIndex = 7
        Me.chkIncomeMedicare.Text = "Medicare/Medicaid"
        Me.chkIncomeMedicare.UseVisualStyleBackColor = True
        '
        'chkIncomeUnemployment
        '
        Me.chkIncomeUnemployment.AutoSize = True
        Me.chkIncomeUnemployment.Location = New System.Drawing.Point(118, 65)
        Me.chkIncomeUnemployment.Name = "chkIncomeUnemployment"
        Me.chkIncomeUnemployment.Size = New System.Drawing.Size(96, 17)
        Me.chkIncomeUnemployment.TabIndex = 6
        Me.chkIncomeUnemployment.Text = "Unempolyment"
        Me.chkIncomeUnemployment.UseVisualStyleBackColor = True
        '
        'chkIncomeVeteransBenefits
        '
        Me.chkIncomeVeteransBenefits.AutoSize = True
        Me.chkIncomeVeteransBenefits.Location = New System.Drawing.Point(118, 42)
        Me.chkIncomeVeteransBenefits.Name = "chkIncomeVeteransBenefits"
        Me.chkIncomeVeteransBenefits.Size = New System.Drawing.Size(109, 17)
        Me.chkIncomeVeteransBenefits.TabIndex = 5
        Me.chkIncomeVeteransBenefits.Text = "Veterans Benefits"
        Me.chkIncomeVeteransBenefits.UseVisualStyleBackColor = True
        '
        'chkIncomeFoodStamps
        '
        Me.chkIncomeFoodStamps.AutoSize = True
        Me.chkIncomeFoodStamps.Location = New System.Drawing.Point(118, 19)
        Me.chkIncomeFoodStamps.Name = "chkIncomeFoodStamps"
        Me.chkIncomeFoodStamps.Size = New System.Drawing.Size(88, 17)
        Me.chkIncomeFoodStamps.TabIndex = 4
        Me.chkIncomeFoodStamps.Text = "Food Stamps"
        Me.chkIncomeFoodStamps.UseVisualStyleBackColor = True
        '
        'chkIncomeTANF
        '
        Me.chkIncomeTANF.AutoSize = True
        Me.chkIncomeTANF.Location = New System.Drawing.Point(6, 88)
        Me.chkIncomeTANF.Name = "chkIncomeTANF"
        Me.chkIncomeTANF.Size = New System.Drawing.Size(54, 17)
        Me.chkIncomeTANF.TabIndex = 3
        Me.chkIncomeTANF.Text = "TANF"
        Me.chkIncomeTANF.UseVisualStyleBackColor = True
        '
        'chkIncomePublicAssistance
        '
        Me.chkIncomePublicAssistance.AutoSize = True
        Me.chkIncomePublicAssistance.Location = New System.Drawing.Point(7, 65)
        Me.chkIncomePublicAssistance.Name = "chkIncomePublicAssistance"
        Me.chkIncomePublicAssistance.Size = New System.Drawing.Size(109, 17)
        Me.chkIncomePublicAssistance.TabIndex = 2
        Me.chkIncomePublicAssistance.Text = "Public Assistance"
        Me.chkIncomePublicAssistance.UseVisualStyleBackColor = True
        '
        'chkIncomeSSDI
        '
        Me.chkIncomeSSDI.AutoSize = True
        Me.chkIncomeSSDI.Location = New System.Drawing.Point(7, 42)
        Me.chkIncomeSSDI.Name = "chkIncomeSSDI"
        Me.chkIncomeSSDI.Size = New System.Drawing.Size(51, 17)
        Me.chkIncomeSSDI.TabIndex = 1
        Me.chkIncomeSSDI.Text = "SSDI"
        Me.chkIncomeSSDI.UseVisualStyleBackColor = True
        '
        'chkIncomeSSI
        '
        Me.chkIncomeSSI.AutoSize = True
        Me.chkIncomeSSI.Location = New System.Drawing.Point(7, 20)
        Me.chkIncomeSSI.Name = "chkIncomeSSI"
        Me.chkIncomeSSI.Size = New System.Drawing.Size(43, 17)
        Me.chkIncomeSSI.TabIndex = 0
        Me.chkIncomeSSI.Text = "SSI"
        Me.chkIncomeSSI.UseVisualStyleBackColor = True
        '
        'Label12
        '
        Me.Label12.AutoSize = True
        Me.Label12.Location = New System.Drawing.Point(10, 34)
        Me.Label12.Name = "Label12"
        Me.Label12.Size = New System.Drawing.Size(57, 13)
        Me.Label12.TabIndex = 64
        Me.Label12.Text = "Income:  $"
        '
        'txtMiscExpenses
        '
        Me.txtMiscExpenses.Location = New System.Drawing.Point(160, 227)
        Me.txtMiscExpenses.Name = "txtMiscExpenses"
        Me.txtMiscExpenses.Size = New System.Drawing.Size(70, 20)
        Me.txtMiscExpenses.TabIndex = 77
        '
        'txtIncome
        '
        Me.txtIncome.Location = New System.Drawing.Point(67, 31)
        Me.txtIncome.Name = "txtIncome"
        Me.txtIncome.Size = New System.Drawing.Size(81, 20)
        Me.txtIncome.TabIndex = 65
        '
        'Label27
        '
        Me.Label27.AutoSize = True
        Me.Label27.Location = New System.Drawing.Point(53, 231)
        Me.Label27.Name = "Label27"
        Me.Label27.Size = New System.Drawing.Size(105, 13)
        Me.Label27.TabIndex = 76
        Me.Label27.Text = "Misc. Expenses:     $"
        '
        'txtInsurancePayment
        '
        Me.txtInsurancePayment.Location = New System.Drawing.Point(160, 197)
        Me.txtInsurancePayment.Name = "txtInsurancePayment"
        Me.txtInsurancePayment.Size = New System.Drawing.Size(70, 20)
        Me.txtInsurancePayment.TabIndex = 75
        '
        'Label26
        '
        Me.Label26.AutoSize = True
        Me.Label26.Location = New System.Drawing.Point(36, 200)
        Me.Label26.Name = "Label26"
        Me.Label26.Size = New System.Drawing.Size(122, 13)
        Me.Label26.TabIndex = 74
        Me.Label26.Text = "Insurance Payment:     $"
        '
        'Label22
        '
        Me.Label22.AutoSize = True
        Me.Label22.Location = New System.Drawing.Point(10, 136)
        Me.Label22.Name = "Label22"
        Me.Label22.Size = New System.Drawing.Size(148, 13)
        Me.Label22.TabIndex = 66
        Me.Label22.Text = "Rent/Mortgage Payment:     $"
        '
        'txtAutomotivePayment
        '
        Me.txtAutomotivePayment.Location = New System.Drawing.Point(160, 164)
        Me.txtAutomotivePayment.Name = "txtAutomotivePayment"
        Me.txtAutomotivePayment.Size = New System.Drawing.Size(70, 20)
        Me.txtAutomotivePayment.TabIndex = 73
        '
        'txtResedentialPayment
        '
        Me.txtResedentialPayment.Location = New System.Drawing.Point(160, 133)
        Me.txtResedentialPayment.Name = "txtResedentialPayment"
        Me.txtResedentialPayment.Size = New System.Drawing.Size(70, 20)
        Me.txtResedentialPayment.TabIndex = 67
        '
        'Label25
        '
        Me.Label25.AutoSize = True
        Me.Label25.Location = New System.Drawing.Point(30, 167)
        Me.Label25.Name = "Label25"
        Me.Label25.Size = New System.Drawing.Size(128, 13)
        Me.Label25.TabIndex = 72
        Me.Label25.Text = "Automotive Payment:     $"
        '
        'Label23
        '
        Me.Label23.AutoSize = True
        Me.Label23.Location = New System.Drawing.Point(12, 66)
        Me.Label23.Name = "Label23"
        Me.Label23.Size = New System.Drawing.Size(55, 13)
        Me.Label23.TabIndex = 68
        Me.Label23.Text = "Utilities:  $"
        '
        'txtFood
        '
        Me.txtFood.Location = New System.Drawing.Point(67, 94)
        Me.txtFood.Name = "txtFood"
        Me.txtFood.Size = New System.Drawing.Size(81, 20)
        Me.txtFood.TabIndex = 71
        '
        'txtUtilities
        '
        Me.txtUtilities.Location = New System.Drawing.Point(67, 63)
        Me.txtUtilities.Name = "txtUtilities"
        Me.txtUtilities.Size = New System.Drawing.Size(81, 20)
        Me.txtUtilities.TabIndex = 69
        '
        'Label24
        '
        Me.Label24.AutoSize = True
        Me.Label24.Location = New System.Drawing.Point(21, 97)
        Me.Label24.Name = "Label24"
        Me.Label24.Size = New System.Drawing.Size(46, 13)
        Me.Label24.TabIndex = 70
        Me.Label24.Text = "Food:  $"
        '
        'grpServicesRequested
        '
        Me.grpServicesRequested.Controls.Add(Me.btnServicesSubmit)
        Me.grpServicesRequested.Controls.Add(Me.btnServicesBack)
        Me.grpServicesRequested.Controls.Add(Me.chkEmploymentAssistance)
        Me.grpServicesRequested.Controls.Add(Me.chkHousingAssistance)
        Me.grpServicesRequested.Controls.Add(Me.chkSmallAppliances)
        Me.grpServicesRequested.Controls.Add(Me.chkFurniture)
        Me.grpServicesRequested.Controls.Add(Me.chkHouseholdItems)
        Me.grpServicesRequested.Controls.Add(Me.chkHygieneItems)
        Me.grpServicesRequested.Controls.Add(Me.chkFood)
        Me.grpServicesRequested.Controls.Add(Me.chkClothing)
        Me.grpServicesRequested.Location = New System.Drawing.Point(3, 3)
        Me.grpServicesRequested.Name = "grpServicesRequested"
        Me.grpServicesRequested.Size = New System.Drawing.Size(632, 411)
        Me.grpServicesRequested.TabIndex = 69
        Me.grpServicesRequested.TabStop = False
        Me.grpServicesRequested.Text = "Services Requested"
        Me.grpServicesRequested.Visible = False
        '
        'btnServicesSubmit
        '
        Me.btnServicesSubmit.BackColor = System.Drawing.SystemColors.ButtonFace
        Me.btnServicesSubmit.Location = New System.Drawing.Point(549, 384)
        Me.btnServicesSubmit.Name = "btnServicesSubmit"
        Me.btnServicesSubmit.Size = New System.Drawing.Size(75, 23)
        Me.btnServicesSubmit.TabIndex = 70
        Me.btnServicesSubmit.Text = "Submit"
        Me.btnServicesSubmit.UseVisualStyleBackColor = False
        '
        'btnServicesBack
        '
        Me.btnServicesBack.BackColor = System.Drawing.SystemColors.ButtonFace
        Me.btnServicesBack.Location = New System.Drawing.Point(393, 384)
        Me.btnServicesBack.Name = "btnServicesBack"
        Me.btnServicesBack.Size = New System.Drawing.Size(75, 23)
        Me.btnServicesBack.TabIndex = 69
        Me.btnServicesBack.Text = "Back"
        Me.btnServicesBack.UseVisualStyleBackColor = False
        '
        'chkEmploymentAssistance
        '
        Me.chkEmploymentAssistance.AutoSize = True
        Me.chkEmploymentAssistance.Location = New System.Drawing.Point(466, 46)
        Me.chkEmploymentAssistance.Name = "chkEmploymentAssistance"
        Me.chkEmploymentAssistance.Size = New System.Drawing.Size(137, 17)
        Me.chkEmploymentAssistance.TabIndex = 7
        Me.chkEmploymentAssistance.Text = "Employment Assistance"
        Me.chkEmploymentAssistance.UseVisualStyleBackColor = True
        '
        'chkHousingAssistance
        '
        Me.chkHousingAssistance.AutoSize = True
        Me.chkHousingAssistance.Location = New System.Drawing.Point(466, 23)
        Me.chkHousingAssistance.Name = "chkHousingAssistance"
        Me.chkHousingAssistance.Size = New System.Drawing.Size(119, 17)
        Me.chkHousingAssistance.TabIndex = 6
        Me.chkHousingAssistance.Text = "Housing Assistance"
        Me.chkHousingAssistance.UseVisualStyleBackColor = True
        '
        'chkSmallAppliances
        '
        Me.chkSmallAppliances.AutoSize = True
        Me.chkSmallAppliances.Location = New System.Drawing.Point(223, 69)
        Me.chkSmallAppliances.Name = "chkSmallAppliances"
        Me.chkSmallAppliances.Size = New System.Drawing.Size(106, 17)
        Me.chkSmallAppliances.TabIndex = 5
        Me.chkSmallAppliances.Text = "Small Appliances"
        Me.chkSmallAppliances.UseVisualStyleBackColor = True
        '
        'chkFurniture
        '
        Me.chkFurniture.AutoSize = True
        Me.chkFurniture.Location = New System.Drawing.Point(224, 46)
        Me.chkFurniture.Name = "chkFurniture"
        Me.chkFurniture.Size = New System.Drawing.Size(67, 17)
        Me.chkFurniture.TabIndex = 4
        Me.chkFurniture.Text = "Furniture"
        Me.chkFurniture.UseVisualStyleBackColor = True
        '
        'chkHouseholdItems
        '
        Me.chkHouseholdItems.AutoSize = True
        Me.chkHouseholdItems.Location = New System.Drawing.Point(224, 23)
        Me.chkHouseholdItems.Name = "chkHouseholdItems"
        Me.chkHouseholdItems.Size = New System.Drawing.Size(105, 17)
        Me.chkHouseholdItems.TabIndex = 3
        Me.chkHouseholdItems.Text = "Household Items"
        Me.chkHouseholdItems.UseVisualStyleBackColor = True
        '
        'chkHygieneItems
        '
        Me.chkHygieneItems.AutoSize = True
        Me.chkHygieneItems.Location = New System.Drawing.Point(10, 69)
        Me.chkHygieneItems.Name = "chkHygieneItems"
        Me.chkHygieneItems.Size = New System.Drawing.Size(93, 17)
        Me.chkHygieneItems.TabIndex = 2
        Me.chkHygieneItems.Text = "Hygiene Items"
        Me.chkHygieneItems.UseVisualStyleBackColor = True
        '
        'chkFood
        '
        Me.chkFood.AutoSize = True
        Me.chkFood.Location = New System.Drawing.Point(10, 46)
        Me.chkFood.Name = "chkFood"
        Me.chkFood.Size = New System.Drawing.Size(50, 17)
        Me.chkFood.TabIndex = 1
        Me.chkFood.Text = "Food"
        Me.chkFood.UseVisualStyleBackColor = True
        '
        'chkClothing
        '
        Me.chkClothing.AutoSize = True
        Me.chkClothing.Location = New System.Drawing.Point(10, 23)
        Me.chkClothing.Name = "chkClothing"
        Me.chkClothing.Size = New System.Drawing.Size(64, 17)
        Me.chkClothing.TabIndex = 0
        Me.chkClothing.Text = "Clothing"
        Me.chkClothing.UseVisualStyleBackColor = True
        '
        'grpPersonalInfo
        '
        Me.grpPersonalInfo.Controls.Add(Me.Label41)
        Me.grpPersonalInfo.Controls.Add(Me.Label40)
        Me.grpPersonalInfo.Controls.Add(Me.Label39)
        Me.grpPersonalInfo.Controls.Add(Me.Label38)
        Me.grpPersonalInfo.Controls.Add(Me.Label30)
        Me.grpPersonalInfo.Controls.Add(Me.txtPhoneNumberThirdDigits)
        Me.grpPersonalInfo.Controls.Add(Me.txtPhoneNumberSecondDigits)
        Me.grpPersonalInfo.Controls.Add(Me.txtBirthYear)
        Me.grpPersonalInfo.Controls.Add(Me.txtBirthDay)
        Me.grpPersonalInfo.Controls.Add(Me.btnPersonalBack)
        Me.grpPersonalInfo.Controls.Add(Me.btnPersonalNext)
        Me.grpPersonalInfo.Controls.Add(Me.rbtnFemale)
        Me.grpPersonalInfo.Controls.Add(Me.rbtnMale)
        Me.grpPersonalInfo.Controls.Add(Me.cboEthnicity)
        Me.grpPersonalInfo.Controls.Add(Me.cboHousingStatus)
        Me.grpPersonalInfo.Controls.Add(Me.cboEducation)
        Me.grpPersonalInfo.Controls.Add(Me.cboMaritalStatus)
        Me.grpPersonalInfo.Controls.Add(Me.picDD214)
        Me.grpPersonalInfo.Controls.Add(Me.Label37)
        Me.grpPersonalInfo.Controls.Add(Me.txtEmailAddress)
        Me.grpPersonalInfo.Controls.Add(Me.Label28)
        Me.grpPersonalInfo.Controls.Add(Me.GroupBox2)
        Me.grpPersonalInfo.Controls.Add(Me.cboBranchOfService)
        Me.grpPersonalInfo.Controls.Add(Me.Label21)
        Me.grpPersonalInfo.Controls.Add(Me.txtPhoneNumberFirstDigits)
        Me.grpPersonalInfo.Controls.Add(Me.Label15)
        Me.grpPersonalInfo.Controls.Add(Me.Label20)
        Me.grpPersonalInfo.Controls.Add(Me.txtSSN)
        Me.grpPersonalInfo.Controls.Add(Me.Label19)
        Me.grpPersonalInfo.Controls.Add(Me.Label18)
        Me.grpPersonalInfo.Controls.Add(Me.txtBirthMonth)
        Me.grpPersonalInfo.Controls.Add(Me.Label17)
        Me.grpPersonalInfo.Controls.Add(Me.txtMiddle)
        Me.grpPersonalInfo.Controls.Add(Me.Label13)
        Me.grpPersonalInfo.Controls.Add(Me.Label11)
        Me.grpPersonalInfo.Controls.Add(Me.Label10)
        Me.grpPersonalInfo.Controls.Add(Me.Label9)
        Me.grpPersonalInfo.Controls.Add(Me.txtZipCode)
        Me.grpPersonalInfo.Controls.Add(Me.Label8)
        Me.grpPersonalInfo.Controls.Add(Me.txtState)
        Me.grpPersonalInfo.Controls.Add(Me.Label7)
        Me.grpPersonalInfo.Controls.Add(Me.txtCity)
        Me.grpPersonalInfo.Controls.Add(Me.Label6)
        Me.grpPersonalInfo.Controls.Add(Me.txtAddress)
        Me.grpPersonalInfo.Controls.Add(Me.Label5)
        Me.grpPersonalInfo.Controls.Add(Me.txtLastName)
        Me.grpPersonalInfo.Controls.Add(Me.Label4)
        Me.grpPersonalInfo.Controls.Add(Me.txtFirstName)
        Me.grpPersonalInfo.Controls.Add(Me.Label3)
        Me.grpPersonalInfo.Location = New System.Drawing.Point(1, 2)
        Me.grpPersonalInfo.Name = "grpPersonalInfo"
        Me.grpPersonalInfo.Size = New System.Drawing.Size(632, 412)
        Me.grpPersonalInfo.TabIndex = 66
        Me.grpPersonalInfo.TabStop = False
        Me.grpPersonalInfo.Text = "Personal Information:"
        Me.grpPersonalInfo.Visible = False
        '
        'Label39
        '
        Me.Label39.Location = New System.Drawing.Point(405, 86)
        Me.Label39.Name = "Label39"
        Me.Label39.Size = New System.Drawing.Size(8, 13)
        Me.Label39.TabIndex = 75
        Me.Label39.Text = "-"
        '
        'Label38
        '
        Me.Label38.Location = New System.Drawing.Point(364, 86)
        Me.Label38.Name = "Label38"
        Me.Label38.Size = New System.Drawing.Size(8, 13)
        Me.Label38.TabIndex = 74
        Me.Label38.Text = ")"
        '
        'Label30
        '
        Me.Label30.Location = New System.Drawing.Point(330, 86)
        Me.Label30.Name = "Label30"
        Me.Label30.Size = New System.Drawing.Size(8, 13)
        Me.Label30.TabIndex = 73
        Me.Label30.Text = "("
        '
        'txtPhoneNumberThirdDigits
        '
        Me.txtPhoneNumberThirdDigits.Location = New System.Drawing.Point(415, 83)
        Me.txtPhoneNumberThirdDigits.MaxLength = 4
        Me.txtPhoneNumberThirdDigits.Name = "txtPhoneNumberThirdDigits"
        Me.txtPhoneNumberThirdDigits.Size = New System.Drawing.Size(37, 20)
        Me.txtPhoneNumberThirdDigits.TabIndex = 72
        '
        'txtPhoneNumberSecondDigits
        '
        Me.txtPhoneNumberSecondDigits.Location = New System.Drawing.Point(377, 83)
        Me.txtPhoneNumberSecondDigits.MaxLength = 3
        Me.txtPhoneNumberSecondDigits.Name = "txtPhoneNumberSecondDigits"
        Me.txtPhoneNumberSecondDigits.Size = New System.Drawing.Size(27, 20)
        Me.txtPhoneNumberSecondDigits.TabIndex = 71
        '
        'txtBirthYear
        '
        Me.txtBirthYear.Location = New System.Drawing.Point(184, 204)
        Me.txtBirthYear.MaxLength = 4
        Me.txtBirthYear.Name = "txtBirthYear"
        Me.txtBirthYear.Size = New System.Drawing.Size(37, 20)
        Me.txtBirthYear.TabIndex = 70
        '
        'txtBirthDay
        '
        Me.txtBirthDay.Location = New System.Drawing.Point(141, 204)
        Me.txtBirthDay.MaxLength = 2
        Me.txtBirthDay.Name = "txtBirthDay"
        Me.txtBirthDay.Size = New System.Drawing.Size(28, 20)
        Me.txtBirthDay.TabIndex = 69
        '
        'btnPersonalBack
        '
        Me.btnPersonalBack.BackColor = System.Drawing.SystemColors.ButtonFace
        Me.btnPersonalBack.Location = New System.Drawing.Point(394, 385)
        Me.btnPersonalBack.Name = "btnPersonalBack"
        Me.btnPersonalBack.Size = New System.Drawing.Size(75, 23)
        Me.btnPersonalBack.TabIndex = 68
        Me.btnPersonalBack.Text = "Back"
        Me.btnPersonalBack.UseVisualStyleBackColor = False
        '
        'btnPersonalNext
        '
        Me.btnPersonalNext.BackColor = System.Drawing.SystemColors.ButtonFace
        Me.btnPersonalNext.Location = New System.Drawing.Point(551, 385)
        Me.btnPersonalNext.Name = "btnPersonalNext"
        Me.btnPersonalNext.Size = New System.Drawing.Size(75, 23)
        Me.btnPersonalNext.TabIndex = 67
        Me.btnPersonalNext.Text = "Next"
        Me.btnPersonalNext.UseVisualStyleBackColor = False
        '
        'rbtnFemale
        '
        Me.rbtnFemale.AutoSize = True
        Me.rbtnFemale.Location = New System.Drawing.Point(541, 177)
        Me.rbtnFemale.Name = "rbtnFemale"
        Me.rbtnFemale.Size = New System.Drawing.Size(59, 17)
        Me.rbtnFemale.TabIndex = 61
        Me.rbtnFemale.TabStop = True
        Me.rbtnFemale.Text = "Female"
        Me.rbtnFemale.UseVisualStyleBackColor = True
        '
        'rbtnMale
        '
        Me.rbtnMale.AutoSize = True
        Me.rbtnMale.Location = New System.Drawing.Point(487, 177)
        Me.rbtnMale.Name = "rbtnMale"
        Me.rbtnMale.Size = New System.Drawing.Size(48, 17)
        Me.rbtnMale.TabIndex = 60
        Me.rbtnMale.TabStop = True
        Me.rbtnMale.Text = "Male"
        Me.rbtnMale.UseVisualStyleBackColor = True
        '
        'cboEthnicity
        '
        Me.cboEthnicity.FormattingEnabled = True
        Me.cboEthnicity.Items.AddRange(New Object() {"African American", "Asian", "Caucasian", "Hispanic", "Native American", "Other"})
        Me.cboEthnicity.Location = New System.Drawing.Point(490, 147)
        Me.cboEthnicity.Name = "cboEthnicity"
        Me.cboEthnicity.Size = New System.Drawing.Size(121, 21)
        Me.cboEthnicity.TabIndex = 59
        '
        'cboHousingStatus
        '
        Me.cboHousingStatus.FormattingEnabled = True
        Me.cboHousingStatus.Items.AddRange(New Object() {"Homeless", "With someone", "Private Home", "Shelter"})
        Me.cboHousingStatus.Location = New System.Drawing.Point(100, 176)
        Me.cboHousingStatus.Name = "cboHousingStatus"
        Me.cboHousingStatus.Size = New System.Drawing.Size(103, 21)
        Me.cboHousingStatus.TabIndex = 58
        '
        'cboEducation
        '
        Me.cboEducation.FormattingEnabled = True
        Me.cboEducation.Items.AddRange(New Object() {"GED", "High School", "College", "Post Grad"})
        Me.cboEducation.Location = New System.Drawing.Point(100, 148)
        Me.cboEducation.Name = "cboEducation"
        Me.cboEducation.Size = New System.Drawing.Size(121, 21)
        Me.cboEducation.TabIndex = 57
        '
        'cboMaritalStatus
        '
        Me.cboMaritalStatus.FormattingEnabled = True
        Me.cboMaritalStatus.Items.AddRange(New Object() {"Divorced", "Married", "Separated", "Single", "Widowed"})
        Me.cboMaritalStatus.Location = New System.Drawing.Point(307, 147)
        Me.cboMaritalStatus.Name = "cboMaritalStatus"
        Me.cboMaritalStatus.Size = New System.Drawing.Size(121, 21)
        Me.cboMaritalStatus.TabIndex = 56
        '
        'picDD214
        '
        Me.picDD214.BackColor = System.Drawing.SystemColors.GradientInactiveCaption
        Me.picDD214.Location = New System.Drawing.Point(86, 255)
        Me.picDD214.Name = "picDD214"
        Me.picDD214.Size = New System.Drawing.Size(162, 105)
        Me.picDD214.TabIndex = 53
        Me.picDD214.TabStop = False
        '
        'Label37
        '
        Me.Label37.AutoSize = True
        Me.Label37.Location = New System.Drawing.Point(3, 259)
        Me.Label37.Name = "Label37"
        Me.Label37.Size = New System.Drawing.Size(78, 13)
        Me.Label37.TabIndex = 52
        Me.Label37.Text = "DD 214 on file:"
        '
        'txtEmailAddress
        '
        Me.txtEmailAddress.Location = New System.Drawing.Point(94, 83)
        Me.txtEmailAddress.Name = "txtEmailAddress"
        Me.txtEmailAddress.Size = New System.Drawing.Size(154, 20)
        Me.txtEmailAddress.TabIndex = 51
        '
        'Label28
        '
        Me.Label28.AutoSize = True
        Me.Label28.Location = New System.Drawing.Point(8, 86)
        Me.Label28.Name = "Label28"
        Me.Label28.Size = New System.Drawing.Size(80, 13)
        Me.Label28.TabIndex = 50
        Me.Label28.Text = "E-Mail Address:"
        '
        'GroupBox2
        '
        Me.GroupBox2.Controls.Add(Me.lblTotalDependents)
        Me.GroupBox2.Controls.Add(Me.Label16)
        Me.GroupBox2.Controls.Add(Me.Label36)
        Me.GroupBox2.Controls.Add(Me.Label35)
        Me.GroupBox2.Controls.Add(Me.Label34)
        Me.GroupBox2.Controls.Add(Me.Label33)
        Me.GroupBox2.Controls.Add(Me.Label32)
        Me.GroupBox2.Controls.Add(Me.nmcEightyPlus)
        Me.GroupBox2.Controls.Add(Me.nmcSixtyFiveToEighty)
        Me.GroupBox2.Controls.Add(Me.nmcTwentyFiveToSixtyFive)
        Me.GroupBox2.Controls.Add(Me.nmcEighteenToTwentyFive)
        Me.GroupBox2.Controls.Add(Me.nmcFiveToEighteen)
        Me.GroupBox2.Controls.Add(Me.Label31)
        Me.GroupBox2.Controls.Add(Me.nmcZeroToFour)
        Me.GroupBox2.Location = New System.Drawing.Point(274, 248)
        Me.GroupBox2.Name = "GroupBox2"
        Me.GroupBox2.Size = New System.Drawing.Size(343, 112)
        Me.GroupBox2.TabIndex = 49
        Me.GroupBox2.TabStop = False
        Me.GroupBox2.Text = "Dependants"
        '
        'lblTotalDependents
        '
        Me.lblTotalDependents.BackColor = System.Drawing.SystemColors.GradientInactiveCaption
        Me.lblTotalDependents.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lblTotalDependents.Location = New System.Drawing.Point(279, 80)
        Me.lblTotalDependents.Name = "lblTotalDependents"
        Me.lblTotalDependents.Size = New System.Drawing.Size(58, 18)
        Me.lblTotalDependents.TabIndex = 13
        '
        'Label16
        '
        Me.Label16.AutoSize = True
        Me.Label16.Location = New System.Drawing.Point(239, 82)
        Me.Label16.Name = "Label16"
        Me.Label16.Size = New System.Drawing.Size(34, 13)
        Me.Label16.TabIndex = 12
        Me.Label16.Text = "Total:"
        '
        'Label36
        '
        Me.Label36.AutoSize = True
        Me.Label36.Location = New System.Drawing.Point(164, 82)
        Me.Label36.Name = "Label36"
        Me.Label36.Size = New System.Drawing.Size(53, 13)
        Me.Label36.TabIndex = 11
        Me.Label36.Text = "80+ years"
        '
        'Label35
        '
        Me.Label35.AutoSize = True
        Me.Label35.Location = New System.Drawing.Point(164, 56)
        Me.Label35.Name = "Label35"
        Me.Label35.Size = New System.Drawing.Size(62, 13)
        Me.Label35.TabIndex = 10
        Me.Label35.Text = "65-80 years"
        '
        'Label34
        '
        Me.Label34.AutoSize = True
        Me.Label34.Location = New System.Drawing.Point(164, 30)
        Me.Label34.Name = "Label34"
        Me.Label34.Size = New System.Drawing.Size(62, 13)
        Me.Label34.TabIndex = 9
        Me.Label34.Text = "25-65 years"
        '
        'Label33
        '
        Me.Label33.AutoSize = True
        Me.Label33.Location = New System.Drawing.Point(41, 82)
        Me.Label33.Name = "Label33"
        Me.Label33.Size = New System.Drawing.Size(62, 13)
        Me.Label33.TabIndex = 8
        Me.Label33.Text = "18-25 years"
        '
        'Label32
        '
        Me.Label32.AutoSize = True
        Me.Label32.Location = New System.Drawing.Point(43, 56)
        Me.Label32.Name = "Label32"
        Me.Label32.Size = New System.Drawing.Size(56, 13)
        Me.Label32.TabIndex = 7
        Me.Label32.Text = "5-18 years"
        '
        'nmcEightyPlus
        '
        Me.nmcEightyPlus.Location = New System.Drawing.Point(131, 79)
        Me.nmcEightyPlus.Name = "nmcEightyPlus"
        Me.nmcEightyPlus.Size = New System.Drawing.Size(27, 20)
        Me.nmcEightyPlus.TabIndex = 6
        '
        'nmcSixtyFiveToEighty
        '
        Me.nmcSixtyFiveToEighty.Location = New System.Drawing.Point(131, 54)
        Me.nmcSixtyFiveToEighty.Name = "nmcSixtyFiveToEighty"
        Me.nmcSixtyFiveToEighty.Size = New System.Drawing.Size(27, 20)
        Me.nmcSixtyFiveToEighty.TabIndex = 5
        '
        'nmcTwentyFiveToSixtyFive
        '
        Me.nmcTwentyFiveToSixtyFive.Location = New System.Drawing.Point(131, 28)
        Me.nmcTwentyFiveToSixtyFive.Name = "nmcTwentyFiveToSixtyFive"
        Me.nmcTwentyFiveToSixtyFive.Size = New System.Drawing.Size(29, 20)
        Me.nmcTwentyFiveToSixtyFive.TabIndex = 4
        '
        'nmcEighteenToTwentyFive
        '
        Me.nmcEighteenToTwentyFive.Location = New System.Drawing.Point(9, 80)
        Me.nmcEighteenToTwentyFive.Name = "nmcEighteenToTwentyFive"
        Me.nmcEighteenToTwentyFive.Size = New System.Drawing.Size(28, 20)
        Me.nmcEighteenToTwentyFive.TabIndex = 3
        '
        'nmcFiveToEighteen
        '
        Me.nmcFiveToEighteen.Location = New System.Drawing.Point(10, 54)
        Me.nmcFiveToEighteen.Name = "nmcFiveToEighteen"
        Me.nmcFiveToEighteen.Size = New System.Drawing.Size(27, 20)
        Me.nmcFiveToEighteen.TabIndex = 2
        '
        'Label31
        '
        Me.Label31.AutoSize = True
        Me.Label31.Location = New System.Drawing.Point(43, 30)
        Me.Label31.Name = "Label31"
        Me.Label31.Size = New System.Drawing.Size(50, 13)
        Me.Label31.TabIndex = 1
        Me.Label31.Text = "0-4 years"
        '
        'nmcZeroToFour
        '
        Me.nmcZeroToFour.Location = New System.Drawing.Point(10, 28)
        Me.nmcZeroToFour.Name = "nmcZeroToFour"
        Me.nmcZeroToFour.Size = New System.Drawing.Size(27, 20)
        Me.nmcZeroToFour.TabIndex = 0
        '
        'cboBranchOfService
        '
        Me.cboBranchOfService.FormattingEnabled = True
        Me.cboBranchOfService.Items.AddRange(New Object() {"Coast Guard", "Air Force", "Army", "Marines", "Navy"})
        Me.cboBranchOfService.Location = New System.Drawing.Point(306, 175)
        Me.cboBranchOfService.Name = "cboBranchOfService"
        Me.cboBranchOfService.Size = New System.Drawing.Size(122, 21)
        Me.cboBranchOfService.TabIndex = 48
        '
        'Label21
        '
        Me.Label21.AutoSize = True
        Me.Label21.Location = New System.Drawing.Point(205, 178)
        Me.Label21.Name = "Label21"
        Me.Label21.Size = New System.Drawing.Size(95, 13)
        Me.Label21.TabIndex = 47
        Me.Label21.Text = "Branch of Service:"
        '
        'txtPhoneNumberFirstDigits
        '
        Me.txtPhoneNumberFirstDigits.Location = New System.Drawing.Point(338, 83)
        Me.txtPhoneNumberFirstDigits.MaxLength = 3
        Me.txtPhoneNumberFirstDigits.Name = "txtPhoneNumberFirstDigits"
        Me.txtPhoneNumberFirstDigits.Size = New System.Drawing.Size(27, 20)
        Me.txtPhoneNumberFirstDigits.TabIndex = 46
        '
        'Label15
        '
        Me.Label15.AutoSize = True
        Me.Label15.Location = New System.Drawing.Point(13, 179)
        Me.Label15.Name = "Label15"
        Me.Label15.Size = New System.Drawing.Size(82, 13)
        Me.Label15.TabIndex = 32
        Me.Label15.Text = "Housing Status:"
        '
        'Label20
        '
        Me.Label20.AutoSize = True
        Me.Label20.Location = New System.Drawing.Point(247, 86)
        Me.Label20.Name = "Label20"
        Me.Label20.Size = New System.Drawing.Size(84, 13)
        Me.Label20.TabIndex = 45
        Me.Label20.Text = " Phone Number:"
        '
        'txtSSN
        '
        Me.txtSSN.Location = New System.Drawing.Point(516, 28)
        Me.txtSSN.MaxLength = 9
        Me.txtSSN.Name = "txtSSN"
        Me.txtSSN.Size = New System.Drawing.Size(95, 20)
        Me.txtSSN.TabIndex = 44
        '
        'Label19
        '
        Me.Label19.AutoSize = True
        Me.Label19.Location = New System.Drawing.Point(478, 28)
        Me.Label19.Name = "Label19"
        Me.Label19.Size = New System.Drawing.Size(32, 13)
        Me.Label19.TabIndex = 43
        Me.Label19.Text = "SSN:"
        '
        'Label18
        '
        Me.Label18.AutoSize = True
        Me.Label18.Location = New System.Drawing.Point(36, 151)
        Me.Label18.Name = "Label18"
        Me.Label18.Size = New System.Drawing.Size(58, 13)
        Me.Label18.TabIndex = 41
        Me.Label18.Text = "Education:"
        '
        'txtBirthMonth
        '
        Me.txtBirthMonth.Location = New System.Drawing.Point(99, 204)
        Me.txtBirthMonth.MaxLength = 2
        Me.txtBirthMonth.Name = "txtBirthMonth"
        Me.txtBirthMonth.Size = New System.Drawing.Size(26, 20)
        Me.txtBirthMonth.TabIndex = 40
        '
        'Label17
        '
        Me.Label17.AutoSize = True
        Me.Label17.Location = New System.Drawing.Point(12, 207)
        Me.Label17.Name = "Label17"
        Me.Label17.Size = New System.Drawing.Size(82, 13)
        Me.Label17.TabIndex = 39
        Me.Label17.Text = "MM/DD/YYYY:"
        '
        'txtMiddle
        '
        Me.txtMiddle.Location = New System.Drawing.Point(408, 24)
        Me.txtMiddle.MaxLength = 1
        Me.txtMiddle.Name = "txtMiddle"
        Me.txtMiddle.Size = New System.Drawing.Size(44, 20)
        Me.txtMiddle.TabIndex = 30
        '
        'Label13
        '
        Me.Label13.AutoSize = True
        Me.Label13.Location = New System.Drawing.Point(385, 27)
        Me.Label13.Name = "Label13"
        Me.Label13.Size = New System.Drawing.Size(22, 13)
        Me.Label13.TabIndex = 29
        Me.Label13.Text = "MI:"
        '
        'Label11
        '
        Me.Label11.AutoSize = True
        Me.Label11.Location = New System.Drawing.Point(434, 151)
        Me.Label11.Name = "Label11"
        Me.Label11.Size = New System.Drawing.Size(50, 13)
        Me.Label11.TabIndex = 25
        Me.Label11.Text = "Ethnicity:"
        '
        'Label10
        '
        Me.Label10.AutoSize = True
        Me.Label10.Location = New System.Drawing.Point(227, 150)
        Me.Label10.Name = "Label10"
        Me.Label10.Size = New System.Drawing.Size(74, 13)
        Me.Label10.TabIndex = 23
        Me.Label10.Text = "Marital Status:"
        '
        'Label9
        '
        Me.Label9.AutoSize = True
        Me.Label9.Location = New System.Drawing.Point(453, 179)
        Me.Label9.Name = "Label9"
        Me.Label9.Size = New System.Drawing.Size(28, 13)
        Me.Label9.TabIndex = 21
        Me.Label9.Text = "Sex:"
        '
        'txtZipCode
        '
        Me.txtZipCode.Location = New System.Drawing.Point(516, 53)
        Me.txtZipCode.MaxLength = 5
        Me.txtZipCode.Name = "txtZipCode"
        Me.txtZipCode.Size = New System.Drawing.Size(95, 20)
        Me.txtZipCode.TabIndex = 20
        '
        'Label8
        '
        Me.Label8.AutoSize = True
        Me.Label8.Location = New System.Drawing.Point(459, 57)
        Me.Label8.Name = "Label8"
        Me.Label8.Size = New System.Drawing.Size(53, 13)
        Me.Label8.TabIndex = 19
        Me.Label8.Text = "Zip Code:"
        '
        'txtState
        '
        Me.txtState.Location = New System.Drawing.Point(408, 52)
        Me.txtState.MaxLength = 2
        Me.txtState.Name = "txtState"
        Me.txtState.Size = New System.Drawing.Size(44, 20)
        Me.txtState.TabIndex = 18
        '
        'Label7
        '
        Me.Label7.AutoSize = True
        Me.Label7.Location = New System.Drawing.Point(372, 57)
        Me.Label7.Name = "Label7"
        Me.Label7.Size = New System.Drawing.Size(35, 13)
        Me.Label7.TabIndex = 17
        Me.Label7.Text = "State:"
        '
        'txtCity
        '
        Me.txtCity.Location = New System.Drawing.Point(258, 52)
        Me.txtCity.Name = "txtCity"
        Me.txtCity.Size = New System.Drawing.Size(103, 20)
        Me.txtCity.TabIndex = 16
        '
        'Label6
        '
        Me.Label6.AutoSize = True
        Me.Label6.Location = New System.Drawing.Point(225, 56)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(27, 13)
        Me.Label6.TabIndex = 15
        Me.Label6.Text = "City:"
        '
        'txtAddress
        '
        Me.txtAddress.Location = New System.Drawing.Point(94, 53)
        Me.txtAddress.Name = "txtAddress"
        Me.txtAddress.Size = New System.Drawing.Size(94, 20)
        Me.txtAddress.TabIndex = 14
        '
        'Label5
        '
        Me.Label5.AutoSize = True
        Me.Label5.Location = New System.Drawing.Point(40, 55)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(48, 13)
        Me.Label5.TabIndex = 13
        Me.Label5.Text = "Address:"
        '
        'txtLastName
        '
        Me.txtLastName.Location = New System.Drawing.Point(258, 24)
        Me.txtLastName.Name = "txtLastName"
        Me.txtLastName.Size = New System.Drawing.Size(103, 20)
        Me.txtLastName.TabIndex = 12
        '
        'Label4
        '
        Me.Label4.AutoSize = True
        Me.Label4.Location = New System.Drawing.Point(194, 27)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(61, 13)
        Me.Label4.TabIndex = 11
        Me.Label4.Text = "Last Name:"
        '
        'txtFirstName
        '
        Me.txtFirstName.Location = New System.Drawing.Point(94, 24)
        Me.txtFirstName.Name = "txtFirstName"
        Me.txtFirstName.Size = New System.Drawing.Size(94, 20)
        Me.txtFirstName.TabIndex = 6
        '
        'Label3
        '
        Me.Label3.AutoSize = True
        Me.Label3.Location = New System.Drawing.Point(28, 28)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(60, 13)
        Me.Label3.TabIndex = 5
        Me.Label3.Text = "First Name:"
        '
        'grpClientOptions
        '
        Me.grpClientOptions.Controls.Add(Me.btnNewClient)
        Me.grpClientOptions.Controls.Add(Me.btnReturningClient)
        Me.grpClientOptions.Controls.Add(Me.txtLastFourSSNSearch)
        Me.grpClientOptions.Controls.Add(Me.Label2)
        Me.grpClientOptions.Location = New System.Drawing.Point(2, 2)
        Me.grpClientOptions.Name = "grpClientOptions"
        Me.grpClientOptions.Size = New System.Drawing.Size(631, 412)
        Me.grpClientOptions.TabIndex = 64
        Me.grpClientOptions.TabStop = False
        Me.grpClientOptions.Text = "Client Options"
        '
        'btnNewClient
        '
        Me.btnNewClient.Font = New System.Drawing.Font("Microsoft Sans Serif", 15.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnNewClient.Location = New System.Drawing.Point(186, 228)
        Me.btnNewClient.Name = "btnNewClient"
        Me.btnNewClient.Size = New System.Drawing.Size(220, 40)
        Me.btnNewClient.TabIndex = 11
        Me.btnNewClient.Text = "New Client"
        Me.btnNewClient.UseVisualStyleBackColor = True
        '
        'btnReturningClient
        '
        Me.btnReturningClient.Font = New System.Drawing.Font("Microsoft Sans Serif", 15.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnReturningClient.Location = New System.Drawing.Point(186, 159)
        Me.btnReturningClient.Name = "btnReturningClient"
        Me.btnReturningClient.Size = New System.Drawing.Size(220, 37)
        Me.btnReturningClient.TabIndex = 10
        Me.btnReturningClient.Text = "Returning Client"
        Me.btnReturningClient.UseVisualStyleBackColor = True
        '
        'txtLastFourSSNSearch
        '
        Me.txtLastFourSSNSearch.Location = New System.Drawing.Point(306, 119)
        Me.txtLastFourSSNSearch.MaxLength = 4
        Me.txtLastFourSSNSearch.Name = "txtLastFourSSNSearch"
        Me.txtLastFourSSNSearch.Size = New System.Drawing.Size(100, 20)
        Me.txtLastFourSSNSearch.TabIndex = 9
        '
        'Label2
        '
        Me.Label2.Location = New System.Drawing.Point(183, 122)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(100, 23)
        Me.Label2.TabIndex = 8
        Me.Label2.Text = "Last Four of SSN:"
        '
        'Label40
        '
        Me.Label40.AutoSize = True
        Me.Label40.Location = New System.Drawing.Point(127, 208)
        Me.Label40.Name = "Label40"
        Me.Label40.Size = New System.Drawing.Size(12, 13)
        Me.Label40.TabIndex = 76
        Me.Label40.Text = "/"
        '
        'Label41
        '
        Me.Label41.AutoSize = True
        Me.Label41.Location = New System.Drawing.Point(171, 208)
        Me.Label41.Name = "Label41"
        Me.Label41.Size = New System.Drawing.Size(12, 13)
        Me.Label41.TabIndex = 77
        Me.Label41.Text = "/"
        '
        'FrmOutReachProgram
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(766, 417)
        Me.Controls.Add(Me.SplitContainer1)
        Me.Name = "FrmOutReachProgram"
        Me.Text = "OutReach Program"
        Me.SplitContainer1.Panel1.ResumeLayout(False)
        Me.SplitContainer1.Panel1.PerformLayout()
        Me.SplitContainer1.Panel2.ResumeLayout(False)
        CType(Me.SplitContainer1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.SplitContainer1.ResumeLayout(False)
        Me.grpIncomeInfo.ResumeLayout(False)
        Me.grpIncomeInfo.PerformLayout()
        Me.GroupBox1.ResumeLayout(False)
        Me.GroupBox1.PerformLayout()
        Me.grpServicesRequested.ResumeLayout(False)
        Me.grpServicesRequested.PerformLayout()
        Me.grpPersonalInfo.ResumeLayout(False)
        Me.grpPersonalInfo.PerformLayout()
        CType(Me.picDD214, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupBox2.ResumeLayout(False)
        Me.GroupBox2.PerformLayout()
        CType(Me.nmcEightyPlus, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.nmcSixtyFiveToEighty, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.nmcTwentyFiveToSixtyFive, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.nmcEighteenToTwentyFive, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.nmcFiveToEighteen, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.nmcZeroToFour, System.ComponentModel.ISupportInitialize).EndInit()
        Me.grpClientOptions.ResumeLayout(False)
        Me.grpClientOptions.PerformLayout()
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents SplitContainer1 As System.Windows.Forms.SplitContainer
    Friend WithEvents lblIncomeInfo As System.Windows.Forms.LinkLabel
    Friend WithEvents lblPersonalInfo As System.Windows.Forms.LinkLabel
    Friend WithEvents lblLinkClientOptions As System.Windows.Forms.LinkLabel
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents grpClientOptions As System.Windows.Forms.GroupBox
    Friend WithEvents btnNewClient As System.Windows.Forms.Button
    Friend WithEvents btnReturningClient As System.Windows.Forms.Button
    Friend WithEvents txtLastFourSSNSearch As System.Windows.Forms.TextBox
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents grpPersonalInfo As System.Windows.Forms.GroupBox
    Friend WithEvents rbtnFemale As System.Windows.Forms.RadioButton
    Friend WithEvents rbtnMale As System.Windows.Forms.RadioButton
    Friend WithEvents cboEthnicity As System.Windows.Forms.ComboBox
    Friend WithEvents cboHousingStatus As System.Windows.Forms.ComboBox
    Friend WithEvents cboEducation As System.Windows.Forms.ComboBox
    Friend WithEvents cboMaritalStatus As System.Windows.Forms.ComboBox
    Friend WithEvents picDD214 As System.Windows.Forms.PictureBox
    Friend WithEvents Label37 As System.Windows.Forms.Label
    Friend WithEvents txtEmailAddress As System.Windows.Forms.TextBox
    Friend WithEvents Label28 As System.Windows.Forms.Label
    Friend WithEvents GroupBox2 As System.Windows.Forms.GroupBox
    Friend WithEvents Label36 As System.Windows.Forms.Label
    Friend WithEvents Label35 As System.Windows.Forms.Label
    Friend WithEvents Label34 As System.Windows.Forms.Label
    Friend WithEvents Label33 As System.Windows.Forms.Label
    Friend WithEvents Label32 As System.Windows.Forms.Label
    Friend WithEvents nmcEightyPlus As System.Windows.Forms.NumericUpDown
    Friend WithEvents nmcSixtyFiveToEighty As System.Windows.Forms.NumericUpDown
    Friend WithEvents nmcTwentyFiveToSixtyFive As System.Windows.Forms.NumericUpDown
    Friend WithEvents nmcEighteenToTwentyFive As System.Windows.Forms.NumericUpDown
    Friend WithEvents nmcFiveToEighteen As System.Windows.Forms.NumericUpDown
    Friend WithEvents Label31 As System.Windows.Forms.Label
    Friend WithEvents nmcZeroToFour As System.Windows.Forms.NumericUpDown
    Friend WithEvents cboBranchOfService As System.Windows.Forms.ComboBox
    Friend WithEvents Label21 As System.Windows.Forms.Label
    Friend WithEvents txtPhoneNumberFirstDigits As System.Windows.Forms.TextBox
    Friend WithEvents Label15 As System.Windows.Forms.Label
    Friend WithEvents Label20 As System.Windows.Forms.Label
    Friend WithEvents txtSSN As System.Windows.Forms.TextBox
    Friend WithEvents Label19 As System.Windows.Forms.Label
    Friend WithEvents Label18 As System.Windows.Forms.Label
    Friend WithEvents txtBirthMonth As System.Windows.Forms.TextBox
    Friend WithEvents Label17 As System.Windows.Forms.Label
    Friend WithEvents txtMiddle As System.Windows.Forms.TextBox
    Friend WithEvents Label13 As System.Windows.Forms.Label
    Friend WithEvents Label11 As System.Windows.Forms.Label
    Friend WithEvents Label10 As System.Windows.Forms.Label
    Friend WithEvents Label9 As System.Windows.Forms.Label
    Friend WithEvents txtZipCode As System.Windows.Forms.TextBox
    Friend WithEvents Label8 As System.Windows.Forms.Label
    Friend WithEvents txtState As System.Windows.Forms.TextBox
    Friend WithEvents Label7 As System.Windows.Forms.Label
    Friend WithEvents txtCity As System.Windows.Forms.TextBox
    Friend WithEvents Label6 As System.Windows.Forms.Label
    Friend WithEvents txtAddress As System.Windows.Forms.TextBox
    Friend WithEvents Label5 As System.Windows.Forms.Label
    Friend WithEvents txtLastName As System.Windows.Forms.TextBox
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents txtFirstName As System.Windows.Forms.TextBox
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents btnPersonalBack As System.Windows.Forms.Button
    Friend WithEvents btnPersonalNext As System.Windows.Forms.Button
    Friend WithEvents grpIncomeInfo As System.Windows.Forms.GroupBox
    Friend WithEvents Label14 As System.Windows.Forms.Label
    Friend WithEvents GroupBox1 As System.Windows.Forms.GroupBox
    Friend WithEvents chkIncomeOther As System.Windows.Forms.CheckBox
    Friend WithEvents chkIncomeEmployment As System.Windows.Forms.CheckBox
    Friend WithEvents chkIncomeMedicare As System.Windows.Forms.CheckBox
    Friend WithEvents chkIncomeUnemployment As System.Windows.Forms.CheckBox
    Friend WithEvents chkIncomeVeteransBenefits As System.Windows.Forms.CheckBox
    Friend WithEvents chkIncomeFoodStamps As System.Windows.Forms.CheckBox
    Friend WithEvents chkIncomeTANF As System.Windows.Forms.CheckBox
    Friend WithEvents chkIncomePublicAssistance As System.Windows.Forms.CheckBox
    Friend WithEvents chkIncomeSSDI As System.Windows.Forms.CheckBox
    Friend WithEvents chkIncomeSSI As System.Windows.Forms.CheckBox
    Friend WithEvents Label12 As System.Windows.Forms.Label
    Friend WithEvents txtMiscExpenses As System.Windows.Forms.TextBox
    Friend WithEvents txtIncome As System.Windows.Forms.TextBox
    Friend WithEvents Label27 As System.Windows.Forms.Label
    Friend WithEvents txtInsurancePayment As System.Windows.Forms.TextBox
    Friend WithEvents Label26 As System.Windows.Forms.Label
    Friend WithEvents Label22 As System.Windows.Forms.Label
    Friend WithEvents txtAutomotivePayment As System.Windows.Forms.TextBox
    Friend WithEvents txtResedentialPayment As System.Windows.Forms.TextBox
    Friend WithEvents Label25 As System.Windows.Forms.Label
    Friend WithEvents Label23 As System.Windows.Forms.Label
    Friend WithEvents txtFood As System.Windows.Forms.TextBox
    Friend WithEvents txtUtilities As System.Windows.Forms.TextBox
    Friend WithEvents Label24 As System.Windows.Forms.Label
    Friend WithEvents btnIncomeBack As System.Windows.Forms.Button
    Friend WithEvents btnIncomeNext As System.Windows.Forms.Button
    Friend WithEvents lblServicesRequested As System.Windows.Forms.LinkLabel
    Friend WithEvents grpServicesRequested As System.Windows.Forms.GroupBox
    Friend WithEvents chkEmploymentAssistance As System.Windows.Forms.CheckBox
    Friend WithEvents chkHousingAssistance As System.Windows.Forms.CheckBox
    Friend WithEvents chkSmallAppliances As System.Windows.Forms.CheckBox
    Friend WithEvents chkFurniture As System.Windows.Forms.CheckBox
    Friend WithEvents chkHouseholdItems As System.Windows.Forms.CheckBox
    Friend WithEvents chkHygieneItems As System.Windows.Forms.CheckBox
    Friend WithEvents chkFood As System.Windows.Forms.CheckBox
    Friend WithEvents chkClothing As System.Windows.Forms.CheckBox
    Friend WithEvents btnServicesSubmit As System.Windows.Forms.Button
    Friend WithEvents btnServicesBack As System.Windows.Forms.Button
    Friend WithEvents Label29 As System.Windows.Forms.Label
    Friend WithEvents prgOutReachProgram As System.Windows.Forms.ProgressBar
    Friend WithEvents txtBirthYear As System.Windows.Forms.TextBox
    Friend WithEvents txtBirthDay As System.Windows.Forms.TextBox
    Friend WithEvents lblTotalDependents As System.Windows.Forms.Label
    Friend WithEvents Label16 As System.Windows.Forms.Label
    Friend WithEvents txtPhoneNumberThirdDigits As System.Windows.Forms.TextBox
    Friend WithEvents txtPhoneNumberSecondDigits As System.Windows.Forms.TextBox
    Friend WithEvents Label38 As System.Windows.Forms.Label
    Friend WithEvents Label30 As System.Windows.Forms.Label
    Friend WithEvents Label39 As System.Windows.Forms.Label
    Friend WithEvents Label40 As System.Windows.Forms.Label
    Friend WithEvents Label41 As System.Windows.Forms.Label

End Class
