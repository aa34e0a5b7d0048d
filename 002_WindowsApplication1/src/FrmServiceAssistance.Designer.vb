<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class FrmServiceAssistance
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
        Me.grpEmploymentAssistance = New System.Windows.Forms.GroupBox()
        Me.GroupBox4 = New System.Windows.Forms.GroupBox()
        Me.rbtnCriminalHistoryNo = New System.Windows.Forms.RadioButton()
        Me.rbtnCriminalHistoryYes = New System.Windows.Forms.RadioButton()
        Me.GroupBox3 = New System.Windows.Forms.GroupBox()
        Me.rbtnResumeYes = New System.Windows.Forms.RadioButton()
        Me.rbtnResumeNo = New System.Windows.Forms.RadioButton()
        Me.GroupBox2 = New System.Windows.Forms.GroupBox()
        Me.rbtnFullTime = New System.Windows.Forms.RadioButton()
        Me.rbtnPartTime = New System.Windows.Forms.RadioButton()
        Me.btnEmploymentAssistanceSubmit = New System.Windows.Forms.Button()
        Me.btnEmploymentAssistanceBack = New System.Windows.Forms.Button()
        Me.GroupBox5 = New System.Windows.Forms.GroupBox()
        Me.chkCounceling = New System.Windows.Forms.CheckBox()
        Me.chkInterviewTraining = New System.Windows.Forms.CheckBox()
        Me.chkOccupationalSkillsAssessment = New System.Windows.Forms.CheckBox()
        Me.chkResume = New System.Windows.Forms.CheckBox()
        Me.chkComputerTraining = New System.Windows.Forms.CheckBox()
        Me.chkJobLeads = New System.Windows.Forms.CheckBox()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.grpHousingAssistance = New System.Windows.Forms.GroupBox()
        Me.btnHousingBack = New System.Windows.Forms.Button()
        Me.btnHousingSubmit = New System.Windows.Forms.Button()
        Me.chkPermanentHousingAssistance = New System.Windows.Forms.CheckBox()
        Me.chkTransitional = New System.Windows.Forms.CheckBox()
        Me.grpSSVFAssistance = New System.Windows.Forms.GroupBox()
        Me.grpCaseManager = New System.Windows.Forms.GroupBox()
        Me.LinkLabel5 = New System.Windows.Forms.LinkLabel()
        Me.LinkLabel4 = New System.Windows.Forms.LinkLabel()
        Me.LinkLabel3 = New System.Windows.Forms.LinkLabel()
        Me.LinkLabel2 = New System.Windows.Forms.LinkLabel()
        Me.LinkLabel1 = New System.Windows.Forms.LinkLabel()
        Me.TextBox4 = New System.Windows.Forms.TextBox()
        Me.TextBox3 = New System.Windows.Forms.TextBox()
        Me.TextBox2 = New System.Windows.Forms.TextBox()
        Me.TextBox1 = New System.Windows.Forms.TextBox()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.chkAbleToMaintainHome = New System.Windows.Forms.CheckBox()
        Me.chkHomeless = New System.Windows.Forms.CheckBox()
        Me.chkHealthCare = New System.Windows.Forms.CheckBox()
        Me.grpSummerItems = New System.Windows.Forms.GroupBox()
        Me.ComboBox6 = New System.Windows.Forms.ComboBox()
        Me.ComboBox5 = New System.Windows.Forms.ComboBox()
        Me.Label7 = New System.Windows.Forms.Label()
        Me.Label6 = New System.Windows.Forms.Label()
        Me.Label5 = New System.Windows.Forms.Label()
        Me.ComboBox4 = New System.Windows.Forms.ComboBox()
        Me.ComboBox3 = New System.Windows.Forms.ComboBox()
        Me.ComboBox2 = New System.Windows.Forms.ComboBox()
        Me.Label4 = New System.Windows.Forms.Label()
        Me.ComboBox1 = New System.Windows.Forms.ComboBox()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.Label8 = New System.Windows.Forms.Label()
        Me.Label9 = New System.Windows.Forms.Label()
        Me.btnServicesSubmit = New System.Windows.Forms.Button()
        Me.btnServicesBack = New System.Windows.Forms.Button()
        Me.grpWinterItems = New System.Windows.Forms.GroupBox()
        Me.Button1 = New System.Windows.Forms.Button()
        Me.btnWinterBack = New System.Windows.Forms.Button()
        Me.ComboBox13 = New System.Windows.Forms.ComboBox()
        Me.ComboBox14 = New System.Windows.Forms.ComboBox()
        Me.Label17 = New System.Windows.Forms.Label()
        Me.Label18 = New System.Windows.Forms.Label()
        Me.Label19 = New System.Windows.Forms.Label()
        Me.ComboBox15 = New System.Windows.Forms.ComboBox()
        Me.ComboBox16 = New System.Windows.Forms.ComboBox()
        Me.ComboBox17 = New System.Windows.Forms.ComboBox()
        Me.ComboBox18 = New System.Windows.Forms.ComboBox()
        Me.ComboBox7 = New System.Windows.Forms.ComboBox()
        Me.ComboBox8 = New System.Windows.Forms.ComboBox()
        Me.Label14 = New System.Windows.Forms.Label()
        Me.Label15 = New System.Windows.Forms.Label()
        Me.Label16 = New System.Windows.Forms.Label()
        Me.ComboBox9 = New System.Windows.Forms.ComboBox()
        Me.ComboBox10 = New System.Windows.Forms.ComboBox()
        Me.ComboBox11 = New System.Windows.Forms.ComboBox()
        Me.ComboBox12 = New System.Windows.Forms.ComboBox()
        Me.Label10 = New System.Windows.Forms.Label()
        Me.Label11 = New System.Windows.Forms.Label()
        Me.Label12 = New System.Windows.Forms.Label()
        Me.Label13 = New System.Windows.Forms.Label()
        Me.Label20 = New System.Windows.Forms.Label()
        Me.Label21 = New System.Windows.Forms.Label()
        Me.grpEmploymentAssistance.SuspendLayout()
        Me.GroupBox4.SuspendLayout()
        Me.GroupBox3.SuspendLayout()
        Me.GroupBox2.SuspendLayout()
        Me.GroupBox5.SuspendLayout()
        Me.grpHousingAssistance.SuspendLayout()
        Me.grpSSVFAssistance.SuspendLayout()
        Me.grpCaseManager.SuspendLayout()
        Me.grpSummerItems.SuspendLayout()
        Me.grpWinterItems.SuspendLayout()
        Me.SuspendLayout()
        '
        'grpEmploymentAssistance
        '
        Me.grpEmploymentAssistance.Controls.Add(Me.GroupBox4)
        Me.grpEmploymentAssistance.Controls.Add(Me.GroupBox3)
        Me.grpEmploymentAssistance.Controls.Add(Me.GroupBox2)
        Me.grpEmploymentAssistance.Controls.Add(Me.btnEmploymentAssistanceSubmit)
        Me.grpEmploymentAssistance.Controls.Add(Me.btnEmploymentAssistanceBack)
        Me.grpEmploymentAssistance.Controls.Add(Me.GroupBox5)
        Me.grpEmploymentAssistance.Controls.Add(Me.Label2)
        Me.grpEmploymentAssistance.Location = New System.Drawing.Point(13, 13)
        Me.grpEmploymentAssistance.Name = "grpEmploymentAssistance"
        Me.grpEmploymentAssistance.Size = New System.Drawing.Size(418, 359)
        Me.grpEmploymentAssistance.TabIndex = 0
        Me.grpEmploymentAssistance.TabStop = False
        Me.grpEmploymentAssistance.Text = "Employment Assistance"
        '
        'GroupBox4
        '
        Me.GroupBox4.Controls.Add(Me.rbtnCriminalHistoryNo)
        Me.GroupBox4.Controls.Add(Me.rbtnCriminalHistoryYes)
        Me.GroupBox4.Location = New System.Drawing.Point(186, 234)
        Me.GroupBox4.Name = "GroupBox4"
        Me.GroupBox4.Size = New System.Drawing.Size(174, 72)
        Me.GroupBox4.TabIndex = 46
        Me.GroupBox4.TabStop = False
        Me.GroupBox4.Text = "Do you have a criminal history?"
        '
        'rbtnCriminalHistoryNo
        '
        Me.rbtnCriminalHistoryNo.AutoSize = True
        Me.rbtnCriminalHistoryNo.Location = New System.Drawing.Point(19, 42)
        Me.rbtnCriminalHistoryNo.Name = "rbtnCriminalHistoryNo"
        Me.rbtnCriminalHistoryNo.Size = New System.Drawing.Size(39, 17)
        Me.rbtnCriminalHistoryNo.TabIndex = 1
        Me.rbtnCriminalHistoryNo.TabStop = True
        Me.rbtnCriminalHistoryNo.Text = "No"
        Me.rbtnCriminalHistoryNo.UseVisualStyleBackColor = True
        '
        'rbtnCriminalHistoryYes
        '
        Me.rbtnCriminalHistoryYes.AutoSize = True
        Me.rbtnCriminalHistoryYes.Location = New System.Drawing.Point(19, 19)
        Me.rbtnCriminalHistoryYes.Name = "rbtnCriminalHistoryYes"
        Me.rbtnCriminalHistoryYes.Size = New System.Drawing.Size(43, 17)
        Me.rbtnCriminalHistoryYes.TabIndex = 0
        Me.rbtnCriminalHistoryYes.TabStop = True
        Me.rbtnCriminalHistoryYes.Text = "Yes"
        Me.rbtnCriminalHistoryYes.UseVisualStyleBackColor = True
        '
        'GroupBox3
        '
        Me.GroupBox3.Controls.Add(Me.rbtnResumeYes)
        Me.GroupBox3.Controls.Add(Me.rbtnResumeNo)
        Me.GroupBox3.Location = New System.Drawing.Point(6, 234)
        Me.GroupBox3.Name = "GroupBox3"
        Me.GroupBox3.Size = New System.Drawing.Size(149, 72)
        Me.GroupBox3.TabIndex = 45
        Me.GroupBox3.TabStop = False
        Me.GroupBox3.Text = "Do you have a Resume?"
        '
        'rbtnResumeYes
        '
        Me.rbtnResumeYes.AutoSize = True
        Me.rbtnResumeYes.Location = New System.Drawing.Point(19, 19)
        Me.rbtnResumeYes.Name = "rbtnResumeYes"
        Me.rbtnResumeYes.Size = New System.Drawing.Size(43, 17)
        Me.rbtnResumeYes.TabIndex = 35
        Me.rbtnResumeYes.TabStop = True
        Me.rbtnResumeYes.Text = "Yes"
        Me.rbtnResumeYes.UseVisualStyleBackColor = True
        '
        'rbtnResumeNo
        '
        Me.rbtnResumeNo.AutoSize = True
        Me.rbtnResumeNo.Location = New System.Drawing.Point(19, 42)
        Me.rbtnResumeNo.Name = "rbtnResumeNo"
        Me.rbtnResumeNo.Size = New System.Drawing.Size(39, 17)
        Me.rbtnResumeNo.TabIndex = 36
        Me.rbtnResumeNo.TabStop = True
        Me.rbtnResumeNo.Text = "No"
        Me.rbtnResumeNo.UseVisualStyleBackColor = True
        '
        'GroupBox2
        '
        Me.GroupBox2.Controls.Add(Me.rbtnFullTime)
        Me.GroupBox2.Controls.Add(Me.rbtnPartTime)
        Me.GroupBox2.Location = New System.Drawing.Point(6, 19)
        Me.GroupBox2.Name = "GroupBox2"
        Me.GroupBox2.Size = New System.Drawing.Size(218, 73)
        Me.GroupBox2.TabIndex = 44
        Me.GroupBox2.TabStop = False
        Me.GroupBox2.Text = "Which type of work are you interested in?"
        '
        'rbtnFullTime
        '
        Me.rbtnFullTime.AutoSize = True
        Me.rbtnFullTime.Location = New System.Drawing.Point(19, 19)
        Me.rbtnFullTime.Name = "rbtnFullTime"
        Me.rbtnFullTime.Size = New System.Drawing.Size(67, 17)
        Me.rbtnFullTime.TabIndex = 33
        Me.rbtnFullTime.TabStop = True
        Me.rbtnFullTime.Text = "Full Time"
        Me.rbtnFullTime.UseVisualStyleBackColor = True
        '
        'rbtnPartTime
        '
        Me.rbtnPartTime.AutoSize = True
        Me.rbtnPartTime.Location = New System.Drawing.Point(19, 42)
        Me.rbtnPartTime.Name = "rbtnPartTime"
        Me.rbtnPartTime.Size = New System.Drawing.Size(70, 17)
        Me.rbtnPartTime.TabIndex = 34
        Me.rbtnPartTime.TabStop = True
        Me.rbtnPartTime.Text = "Part Time"
        Me.rbtnPartTime.UseVisualStyleBackColor = True
        '
        'btnEmploymentAssistanceSubmit
        '
        Me.btnEmploymentAssistanceSubmit.BackColor = System.Drawing.SystemColors.ButtonFace
        Me.btnEmploymentAssistanceSubmit.Location = New System.Drawing.Point(333, 330)
        Me.btnEmploymentAssistanceSubmit.Name = "btnEmploymentAssistanceSubmit"
        Me.btnEmploymentAssistanceSubmit.Size = New System.Drawing.Size(75, 23)
        Me.btnEmploymentAssistanceSubmit.TabIndex = 43
        Me.btnEmploymentAssistanceSubmit.Text = "Submit"
        Me.btnEmploymentAssistanceSubmit.UseVisualStyleBackColor = False
        '
        'btnEmploymentAssistanceBack
        '
        Me.btnEmploymentAssistanceBack.BackColor = System.Drawing.SystemColors.ButtonFace
        Me.btnEmploymentAssistanceBack.Location = New System.Drawing.Point(204, 330)
        Me.btnEmploymentAssistanceBack.Name = "btnEmploymentAssistanceBack"
        Me.btnEmploymentAssistanceBack.Size = New System.Drawing.Size(75, 23)
        Me.btnEmploymentAssistanceBack.TabIndex = 42
        Me.btnEmploymentAssistanceBack.Text = "Back"
        Me.btnEmploymentAssistanceBack.UseVisualStyleBackColor = False
        '
        'GroupBox5
        '
        Me.GroupBox5.Controls.Add(Me.chkCounceling)
        Me.GroupBox5.Controls.Add(Me.chkInterviewTraining)
        Me.GroupBox5.Controls.Add(Me.chkOccupationalSkillsAssessment)
        Me.GroupBox5.Controls.Add(Me.chkResume)
        Me.GroupBox5.Controls.Add(Me.chkComputerTraining)
        Me.GroupBox5.Controls.Add(Me.chkJobLeads)
        Me.GroupBox5.Location = New System.Drawing.Point(6, 124)
        Me.GroupBox5.Name = "GroupBox5"
        Me.GroupBox5.Size = New System.Drawing.Size(402, 94)
        Me.GroupBox5.TabIndex = 41
        Me.GroupBox5.TabStop = False
        Me.GroupBox5.Text = "Services Requested: (Check all that apply)"
        '
        'chkCounceling
        '
        Me.chkCounceling.AutoSize = True
        Me.chkCounceling.Location = New System.Drawing.Point(198, 65)
        Me.chkCounceling.Name = "chkCounceling"
        Me.chkCounceling.Size = New System.Drawing.Size(161, 17)
        Me.chkCounceling.TabIndex = 12
        Me.chkCounceling.Text = "Post-employment Counseling"
        Me.chkCounceling.UseVisualStyleBackColor = True
        '
        'chkInterviewTraining
        '
        Me.chkInterviewTraining.AutoSize = True
        Me.chkInterviewTraining.Location = New System.Drawing.Point(198, 42)
        Me.chkInterviewTraining.Name = "chkInterviewTraining"
        Me.chkInterviewTraining.Size = New System.Drawing.Size(197, 17)
        Me.chkInterviewTraining.TabIndex = 11
        Me.chkInterviewTraining.Text = "Interview Training (Mock Interviews)"
        Me.chkInterviewTraining.UseVisualStyleBackColor = True
        '
        'chkOccupationalSkillsAssessment
        '
        Me.chkOccupationalSkillsAssessment.AutoSize = True
        Me.chkOccupationalSkillsAssessment.Location = New System.Drawing.Point(198, 19)
        Me.chkOccupationalSkillsAssessment.Name = "chkOccupationalSkillsAssessment"
        Me.chkOccupationalSkillsAssessment.Size = New System.Drawing.Size(169, 17)
        Me.chkOccupationalSkillsAssessment.TabIndex = 10
        Me.chkOccupationalSkillsAssessment.Text = "Occuptional Skills Assessment"
        Me.chkOccupationalSkillsAssessment.UseVisualStyleBackColor = True
        '
        'chkResume
        '
        Me.chkResume.AutoSize = True
        Me.chkResume.Location = New System.Drawing.Point(6, 65)
        Me.chkResume.Name = "chkResume"
        Me.chkResume.Size = New System.Drawing.Size(171, 17)
        Me.chkResume.TabIndex = 9
        Me.chkResume.Text = "Resume/ Cover Letter Building"
        Me.chkResume.UseVisualStyleBackColor = True
        '
        'chkComputerTraining
        '
        Me.chkComputerTraining.AutoSize = True
        Me.chkComputerTraining.Location = New System.Drawing.Point(6, 42)
        Me.chkComputerTraining.Name = "chkComputerTraining"
        Me.chkComputerTraining.Size = New System.Drawing.Size(112, 17)
        Me.chkComputerTraining.TabIndex = 8
        Me.chkComputerTraining.Text = "Computer Training"
        Me.chkComputerTraining.UseVisualStyleBackColor = True
        '
        'chkJobLeads
        '
        Me.chkJobLeads.AutoSize = True
        Me.chkJobLeads.Location = New System.Drawing.Point(7, 19)
        Me.chkJobLeads.Name = "chkJobLeads"
        Me.chkJobLeads.Size = New System.Drawing.Size(142, 17)
        Me.chkJobLeads.TabIndex = 7
        Me.chkJobLeads.Text = "Job Leads/Job Referrals"
        Me.chkJobLeads.UseVisualStyleBackColor = True
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.Location = New System.Drawing.Point(3, 108)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(237, 13)
        Me.Label2.TabIndex = 40
        Me.Label2.Text = "What type of empolyment services do you need?"
        '
        'grpHousingAssistance
        '
        Me.grpHousingAssistance.Controls.Add(Me.btnHousingBack)
        Me.grpHousingAssistance.Controls.Add(Me.btnHousingSubmit)
        Me.grpHousingAssistance.Controls.Add(Me.chkPermanentHousingAssistance)
        Me.grpHousingAssistance.Controls.Add(Me.chkTransitional)
        Me.grpHousingAssistance.Controls.Add(Me.grpCaseManager)
        Me.grpHousingAssistance.Controls.Add(Me.grpSSVFAssistance)
        Me.grpHousingAssistance.Location = New System.Drawing.Point(12, 13)
        Me.grpHousingAssistance.Name = "grpHousingAssistance"
        Me.grpHousingAssistance.Size = New System.Drawing.Size(418, 359)
        Me.grpHousingAssistance.TabIndex = 47
        Me.grpHousingAssistance.TabStop = False
        Me.grpHousingAssistance.Text = "Housing Assistance"
        '
        'btnHousingBack
        '
        Me.btnHousingBack.BackColor = System.Drawing.SystemColors.ButtonFace
        Me.btnHousingBack.Location = New System.Drawing.Point(179, 330)
        Me.btnHousingBack.Name = "btnHousingBack"
        Me.btnHousingBack.Size = New System.Drawing.Size(75, 23)
        Me.btnHousingBack.TabIndex = 9
        Me.btnHousingBack.Text = "Back"
        Me.btnHousingBack.UseVisualStyleBackColor = False
        '
        'btnHousingSubmit
        '
        Me.btnHousingSubmit.BackColor = System.Drawing.SystemColors.ButtonFace
        Me.btnHousingSubmit.Location = New System.Drawing.Point(332, 330)
        Me.btnHousingSubmit.Name = "btnHousingSubmit"
        Me.btnHousingSubmit.Size = New System.Drawing.Size(75, 23)
        Me.btnHousingSubmit.TabIndex = 8
        Me.btnHousingSubmit.Text = "Submit"
        Me.btnHousingSubmit.UseVisualStyleBackColor = False
        '
        'chkPermanentHousingAssistance
        '
        Me.chkPermanentHousingAssistance.AutoSize = True
        Me.chkPermanentHousingAssistance.Location = New System.Drawing.Point(15, 42)
        Me.chkPermanentHousingAssistance.Name = "chkPermanentHousingAssistance"
        Me.chkPermanentHousingAssistance.Size = New System.Drawing.Size(173, 17)
        Me.chkPermanentHousingAssistance.TabIndex = 7
        Me.chkPermanentHousingAssistance.Text = "Permanent Housing Assistance"
        Me.chkPermanentHousingAssistance.UseVisualStyleBackColor = True
        '
        'chkTransitional
        '
        Me.chkTransitional.AutoSize = True
        Me.chkTransitional.Location = New System.Drawing.Point(15, 19)
        Me.chkTransitional.Name = "chkTransitional"
        Me.chkTransitional.Size = New System.Drawing.Size(80, 17)
        Me.chkTransitional.TabIndex = 6
        Me.chkTransitional.Text = "Transitional"
        Me.chkTransitional.UseVisualStyleBackColor = True
        '
        'grpSSVFAssistance
        '
        Me.grpSSVFAssistance.Controls.Add(Me.chkAbleToMaintainHome)
        Me.grpSSVFAssistance.Controls.Add(Me.chkHomeless)
        Me.grpSSVFAssistance.Controls.Add(Me.chkHealthCare)
        Me.grpSSVFAssistance.Location = New System.Drawing.Point(15, 84)
        Me.grpSSVFAssistance.Name = "grpSSVFAssistance"
        Me.grpSSVFAssistance.Size = New System.Drawing.Size(387, 134)
        Me.grpSSVFAssistance.TabIndex = 10
        Me.grpSSVFAssistance.TabStop = False
        Me.grpSSVFAssistance.Text = "SSVF Assistance"
        Me.grpSSVFAssistance.Visible = False
        '
        'grpCaseManager
        '
        Me.grpCaseManager.Controls.Add(Me.LinkLabel5)
        Me.grpCaseManager.Controls.Add(Me.LinkLabel4)
        Me.grpCaseManager.Controls.Add(Me.LinkLabel3)
        Me.grpCaseManager.Controls.Add(Me.LinkLabel2)
        Me.grpCaseManager.Controls.Add(Me.LinkLabel1)
        Me.grpCaseManager.Controls.Add(Me.TextBox4)
        Me.grpCaseManager.Controls.Add(Me.TextBox3)
        Me.grpCaseManager.Controls.Add(Me.TextBox2)
        Me.grpCaseManager.Controls.Add(Me.TextBox1)
        Me.grpCaseManager.Controls.Add(Me.Label1)
        Me.grpCaseManager.Location = New System.Drawing.Point(15, 84)
        Me.grpCaseManager.Name = "grpCaseManager"
        Me.grpCaseManager.Size = New System.Drawing.Size(386, 222)
        Me.grpCaseManager.TabIndex = 11
        Me.grpCaseManager.TabStop = False
        Me.grpCaseManager.Text = "Case Manager"
        Me.grpCaseManager.Visible = False
        '
        'LinkLabel5
        '
        Me.LinkLabel5.AutoSize = True
        Me.LinkLabel5.Location = New System.Drawing.Point(300, 192)
        Me.LinkLabel5.Name = "LinkLabel5"
        Me.LinkLabel5.Size = New System.Drawing.Size(58, 13)
        Me.LinkLabel5.TabIndex = 34
        Me.LinkLabel5.TabStop = True
        Me.LinkLabel5.Text = "Sam Carter"
        '
        'LinkLabel4
        '
        Me.LinkLabel4.AutoSize = True
        Me.LinkLabel4.Location = New System.Drawing.Point(208, 192)
        Me.LinkLabel4.Name = "LinkLabel4"
        Me.LinkLabel4.Size = New System.Drawing.Size(86, 13)
        Me.LinkLabel4.TabIndex = 33
        Me.LinkLabel4.TabStop = True
        Me.LinkLabel4.Text = "Jordan Blake"
        '
        'LinkLabel3
        '
        Me.LinkLabel3.AutoSize = True
        Me.LinkLabel3.Location = New System.Drawing.Point(286, 156)
        Me.LinkLabel3.Name = "LinkLabel3"
        Me.LinkLabel3.Size = New System.Drawing.Size(72, 13)
        Me.LinkLabel3.TabIndex = 32
        Me.LinkLabel3.TabStop = True
        Me.LinkLabel3.Text = "Casey Reed"
        '
        'LinkLabel2
        '
        Me.LinkLabel2.AutoSize = True
        Me.LinkLabel2.Location = New System.Drawing.Point(281, 119)
        Me.LinkLabel2.Name = "LinkLabel2"
        Me.LinkLabel2.Size = New System.Drawing.Size(77, 13)
        Me.LinkLabel2.TabIndex = 31
        Me.LinkLabel2.TabStop = True
        Me.LinkLabel2.Text = "Riley Brooks"
        '
        'LinkLabel1
        '
        Me.LinkLabel1.AutoSize = True
        Me.LinkLabel1.Location = New System.Drawing.Point(292, 79)
        Me.LinkLabel1.Name = "LinkLabel1"
        Me.LinkLabel1.Size = New System.Drawing.Size(66, 13)
        Me.LinkLabel1.TabIndex = 30
        Me.LinkLabel1.TabStop = True
        Me.LinkLabel1.Text = "Taylor Quinn"
        '
        'TextBox4
        '
        Me.TextBox4.BackColor = System.Drawing.SystemColors.GradientActiveCaption
        Me.TextBox4.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.TextBox4.Location = New System.Drawing.Point(32, 192)
        Me.TextBox4.Name = "TextBox4"
        Me.TextBox4.Size = New System.Drawing.Size(162, 13)
        Me.TextBox4.TabIndex = 29
        Me.TextBox4.Text = "Marion County:"
        '
        'TextBox3
        '
        Me.TextBox3.BackColor = System.Drawing.SystemColors.GradientActiveCaption
        Me.TextBox3.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.TextBox3.Location = New System.Drawing.Point(32, 156)
        Me.TextBox3.Name = "TextBox3"
        Me.TextBox3.Size = New System.Drawing.Size(203, 13)
        Me.TextBox3.TabIndex = 28
        Me.TextBox3.Text = "Hamilton, Hancock and Boone Counties:"
        '
        'TextBox2
        '
        Me.TextBox2.BackColor = System.Drawing.SystemColors.GradientActiveCaption
        Me.TextBox2.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.TextBox2.Location = New System.Drawing.Point(32, 119)
        Me.TextBox2.Name = "TextBox2"
        Me.TextBox2.Size = New System.Drawing.Size(203, 13)
        Me.TextBox2.TabIndex = 27
        Me.TextBox2.Text = "Johnson and Shelby Counties:"
        '
        'TextBox1
        '
        Me.TextBox1.BackColor = System.Drawing.SystemColors.GradientActiveCaption
        Me.TextBox1.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.TextBox1.Location = New System.Drawing.Point(32, 79)
        Me.TextBox1.Name = "TextBox1"
        Me.TextBox1.Size = New System.Drawing.Size(203, 13)
        Me.TextBox1.TabIndex = 26
        Me.TextBox1.Text = "Hendricks and Morgan Counties:"
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Location = New System.Drawing.Point(29, 17)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(329, 26)
        Me.Label1.TabIndex = 25
        Me.Label1.Text = "The Client has answered yes to all three quesetions. Please contact " & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "SSVF case manager for th" & _
    "e county in which they live."
        '
        'chkAbleToMaintainHome
        '
        Me.chkAbleToMaintainHome.AutoSize = True
        Me.chkAbleToMaintainHome.Location = New System.Drawing.Point(48, 75)
        Me.chkAbleToMaintainHome.Name = "chkAbleToMaintainHome"
        Me.chkAbleToMaintainHome.Size = New System.Drawing.Size(290, 30)
        Me.chkAbleToMaintainHome.TabIndex = 23
        Me.chkAbleToMaintainHome.Text = "If you were assisted financially for a short period of time, " & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "would you be able to ma" & _
    "intain permanent housing?"
        Me.chkAbleToMaintainHome.TextAlign = System.Drawing.ContentAlignment.TopLeft
        Me.chkAbleToMaintainHome.UseVisualStyleBackColor = True
        '
        'chkHomeless
        '
        Me.chkHomeless.AutoSize = True
        Me.chkHomeless.Location = New System.Drawing.Point(48, 52)
        Me.chkHomeless.Name = "chkHomeless"
        Me.chkHomeless.Size = New System.Drawing.Size(252, 17)
        Me.chkHomeless.TabIndex = 22
        Me.chkHomeless.Text = "Are you currently in eviction status or homeless?"
        Me.chkHomeless.UseVisualStyleBackColor = True
        '
        'chkHealthCare
        '
        Me.chkHealthCare.AutoSize = True
        Me.chkHealthCare.Location = New System.Drawing.Point(48, 29)
        Me.chkHealthCare.Name = "chkHealthCare"
        Me.chkHealthCare.Size = New System.Drawing.Size(184, 17)
        Me.chkHealthCare.TabIndex = 21
        Me.chkHealthCare.Text = "Do you qualify for VA healthcare?"
        Me.chkHealthCare.UseVisualStyleBackColor = True
        '
        'grpSummerItems
        '
        Me.grpSummerItems.Controls.Add(Me.btnServicesSubmit)
        Me.grpSummerItems.Controls.Add(Me.btnServicesBack)
        Me.grpSummerItems.Controls.Add(Me.ComboBox6)
        Me.grpSummerItems.Controls.Add(Me.ComboBox5)
        Me.grpSummerItems.Controls.Add(Me.Label7)
        Me.grpSummerItems.Controls.Add(Me.Label6)
        Me.grpSummerItems.Controls.Add(Me.Label5)
        Me.grpSummerItems.Controls.Add(Me.ComboBox4)
        Me.grpSummerItems.Controls.Add(Me.ComboBox3)
        Me.grpSummerItems.Controls.Add(Me.ComboBox2)
        Me.grpSummerItems.Controls.Add(Me.Label4)
        Me.grpSummerItems.Controls.Add(Me.ComboBox1)
        Me.grpSummerItems.Controls.Add(Me.Label3)
        Me.grpSummerItems.Controls.Add(Me.Label8)
        Me.grpSummerItems.Controls.Add(Me.Label9)
        Me.grpSummerItems.Location = New System.Drawing.Point(12, 13)
        Me.grpSummerItems.Name = "grpSummerItems"
        Me.grpSummerItems.Size = New System.Drawing.Size(418, 359)
        Me.grpSummerItems.TabIndex = 12
        Me.grpSummerItems.TabStop = False
        Me.grpSummerItems.Text = "Summer Clothing"
        '
        'ComboBox6
        '
        Me.ComboBox6.FormattingEnabled = True
        Me.ComboBox6.Items.AddRange(New Object() {"Dress", "Jeans"})
        Me.ComboBox6.Location = New System.Drawing.Point(79, 62)
        Me.ComboBox6.Name = "ComboBox6"
        Me.ComboBox6.Size = New System.Drawing.Size(121, 21)
        Me.ComboBox6.TabIndex = 87
        '
        'ComboBox5
        '
        Me.ComboBox5.FormattingEnabled = True
        Me.ComboBox5.Items.AddRange(New Object() {"Casual", "Dress", "Polo"})
        Me.ComboBox5.Location = New System.Drawing.Point(79, 34)
        Me.ComboBox5.Name = "ComboBox5"
        Me.ComboBox5.Size = New System.Drawing.Size(121, 21)
        Me.ComboBox5.TabIndex = 86
        '
        'Label7
        '
        Me.Label7.AutoSize = True
        Me.Label7.Location = New System.Drawing.Point(229, 96)
        Me.Label7.Name = "Label7"
        Me.Label7.Size = New System.Drawing.Size(30, 13)
        Me.Label7.TabIndex = 85
        Me.Label7.Text = "Size:"
        '
        'Label6
        '
        Me.Label6.AutoSize = True
        Me.Label6.Location = New System.Drawing.Point(229, 70)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(30, 13)
        Me.Label6.TabIndex = 84
        Me.Label6.Text = "Size:"
        '
        'Label5
        '
        Me.Label5.AutoSize = True
        Me.Label5.Location = New System.Drawing.Point(229, 42)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(30, 13)
        Me.Label5.TabIndex = 83
        Me.Label5.Text = "Size:"
        '
        'ComboBox4
        '
        Me.ComboBox4.FormattingEnabled = True
        Me.ComboBox4.Location = New System.Drawing.Point(265, 61)
        Me.ComboBox4.Name = "ComboBox4"
        Me.ComboBox4.Size = New System.Drawing.Size(121, 21)
        Me.ComboBox4.TabIndex = 82
        '
        'ComboBox3
        '
        Me.ComboBox3.FormattingEnabled = True
        Me.ComboBox3.Location = New System.Drawing.Point(265, 88)
        Me.ComboBox3.Name = "ComboBox3"
        Me.ComboBox3.Size = New System.Drawing.Size(121, 21)
        Me.ComboBox3.TabIndex = 81
        '
        'ComboBox2
        '
        Me.ComboBox2.FormattingEnabled = True
        Me.ComboBox2.Location = New System.Drawing.Point(265, 34)
        Me.ComboBox2.Name = "ComboBox2"
        Me.ComboBox2.Size = New System.Drawing.Size(121, 21)
        Me.ComboBox2.TabIndex = 80
        '
        'Label4
        '
        Me.Label4.AutoSize = True
        Me.Label4.Location = New System.Drawing.Point(34, 122)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(40, 13)
        Me.Label4.TabIndex = 79
        Me.Label4.Text = "Socks:"
        '
        'ComboBox1
        '
        Me.ComboBox1.FormattingEnabled = True
        Me.ComboBox1.Items.AddRange(New Object() {"Boots", "Dress", "Tennis"})
        Me.ComboBox1.Location = New System.Drawing.Point(79, 88)
        Me.ComboBox1.Name = "ComboBox1"
        Me.ComboBox1.Size = New System.Drawing.Size(121, 21)
        Me.ComboBox1.TabIndex = 78
        '
        'Label3
        '
        Me.Label3.AutoSize = True
        Me.Label3.Location = New System.Drawing.Point(34, 95)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(40, 13)
        Me.Label3.TabIndex = 77
        Me.Label3.Text = "Shoes:"
        '
        'Label8
        '
        Me.Label8.AutoSize = True
        Me.Label8.Location = New System.Drawing.Point(37, 69)
        Me.Label8.Name = "Label8"
        Me.Label8.Size = New System.Drawing.Size(37, 13)
        Me.Label8.TabIndex = 76
        Me.Label8.Text = "Pants:"
        '
        'Label9
        '
        Me.Label9.AutoSize = True
        Me.Label9.Location = New System.Drawing.Point(43, 42)
        Me.Label9.Name = "Label9"
        Me.Label9.Size = New System.Drawing.Size(31, 13)
        Me.Label9.TabIndex = 75
        Me.Label9.Text = "Shirt:"
        '
        'btnServicesSubmit
        '
        Me.btnServicesSubmit.BackColor = System.Drawing.SystemColors.ButtonFace
        Me.btnServicesSubmit.Location = New System.Drawing.Point(335, 330)
        Me.btnServicesSubmit.Name = "btnServicesSubmit"
        Me.btnServicesSubmit.Size = New System.Drawing.Size(75, 23)
        Me.btnServicesSubmit.TabIndex = 89
        Me.btnServicesSubmit.Text = "Submit"
        Me.btnServicesSubmit.UseVisualStyleBackColor = False
        '
        'btnServicesBack
        '
        Me.btnServicesBack.BackColor = System.Drawing.SystemColors.ButtonFace
        Me.btnServicesBack.Location = New System.Drawing.Point(179, 330)
        Me.btnServicesBack.Name = "btnServicesBack"
        Me.btnServicesBack.Size = New System.Drawing.Size(75, 23)
        Me.btnServicesBack.TabIndex = 88
        Me.btnServicesBack.Text = "Back"
        Me.btnServicesBack.UseVisualStyleBackColor = False
        '
        'grpWinterItems
        '
        Me.grpWinterItems.Controls.Add(Me.Button1)
        Me.grpWinterItems.Controls.Add(Me.btnWinterBack)
        Me.grpWinterItems.Controls.Add(Me.ComboBox13)
        Me.grpWinterItems.Controls.Add(Me.ComboBox14)
        Me.grpWinterItems.Controls.Add(Me.Label17)
        Me.grpWinterItems.Controls.Add(Me.Label18)
        Me.grpWinterItems.Controls.Add(Me.Label19)
        Me.grpWinterItems.Controls.Add(Me.ComboBox15)
        Me.grpWinterItems.Controls.Add(Me.ComboBox16)
        Me.grpWinterItems.Controls.Add(Me.ComboBox17)
        Me.grpWinterItems.Controls.Add(Me.ComboBox18)
        Me.grpWinterItems.Controls.Add(Me.ComboBox7)
        Me.grpWinterItems.Controls.Add(Me.ComboBox8)
        Me.grpWinterItems.Controls.Add(Me.Label14)
        Me.grpWinterItems.Controls.Add(Me.Label15)
        Me.grpWinterItems.Controls.Add(Me.Label16)
        Me.grpWinterItems.Controls.Add(Me.ComboBox9)
        Me.grpWinterItems.Controls.Add(Me.ComboBox10)
        Me.grpWinterItems.Controls.Add(Me.ComboBox11)
        Me.grpWinterItems.Controls.Add(Me.ComboBox12)
        Me.grpWinterItems.Controls.Add(Me.Label10)
        Me.grpWinterItems.Controls.Add(Me.Label11)
        Me.grpWinterItems.Controls.Add(Me.Label12)
        Me.grpWinterItems.Controls.Add(Me.Label13)
        Me.grpWinterItems.Controls.Add(Me.Label20)
        Me.grpWinterItems.Controls.Add(Me.Label21)
        Me.grpWinterItems.Location = New System.Drawing.Point(12, 13)
        Me.grpWinterItems.Name = "grpWinterItems"
        Me.grpWinterItems.Size = New System.Drawing.Size(418, 359)
        Me.grpWinterItems.TabIndex = 90
        Me.grpWinterItems.TabStop = False
        Me.grpWinterItems.Text = "Winter Clothing"
        '
        'Button1
        '
        Me.Button1.BackColor = System.Drawing.SystemColors.ButtonFace
        Me.Button1.Location = New System.Drawing.Point(335, 330)
        Me.Button1.Name = "Button1"
        Me.Button1.Size = New System.Drawing.Size(75, 23)
        Me.Button1.TabIndex = 120
        Me.Button1.Text = "Submit"
        Me.Button1.UseVisualStyleBackColor = False
        '
        'btnWinterBack
        '
        Me.btnWinterBack.BackColor = System.Drawing.SystemColors.ButtonFace
        Me.btnWinterBack.Location = New System.Drawing.Point(179, 330)
        Me.btnWinterBack.Name = "btnWinterBack"
        Me.btnWinterBack.Size = New System.Drawing.Size(75, 23)
        Me.btnWinterBack.TabIndex = 119
        Me.btnWinterBack.Text = "Back"
        Me.btnWinterBack.UseVisualStyleBackColor = False
        '
        'ComboBox13
        '
        Me.ComboBox13.FormattingEnabled = True
        Me.ComboBox13.Items.AddRange(New Object() {"Heavy", "Light"})
        Me.ComboBox13.Location = New System.Drawing.Point(98, 146)
        Me.ComboBox13.Name = "ComboBox13"
        Me.ComboBox13.Size = New System.Drawing.Size(121, 21)
        Me.ComboBox13.TabIndex = 118
        '
        'ComboBox14
        '
        Me.ComboBox14.FormattingEnabled = True
        Me.ComboBox14.Items.AddRange(New Object() {"Infinity", "Normal"})
        Me.ComboBox14.Location = New System.Drawing.Point(98, 119)
        Me.ComboBox14.Name = "ComboBox14"
        Me.ComboBox14.Size = New System.Drawing.Size(121, 21)
        Me.ComboBox14.TabIndex = 117
        '
        'Label17
        '
        Me.Label17.AutoSize = True
        Me.Label17.Location = New System.Drawing.Point(235, 181)
        Me.Label17.Name = "Label17"
        Me.Label17.Size = New System.Drawing.Size(30, 13)
        Me.Label17.TabIndex = 116
        Me.Label17.Text = "Size:"
        '
        'Label18
        '
        Me.Label18.AutoSize = True
        Me.Label18.Location = New System.Drawing.Point(235, 155)
        Me.Label18.Name = "Label18"
        Me.Label18.Size = New System.Drawing.Size(30, 13)
        Me.Label18.TabIndex = 115
        Me.Label18.Text = "Size:"
        '
        'Label19
        '
        Me.Label19.AutoSize = True
        Me.Label19.Location = New System.Drawing.Point(235, 127)
        Me.Label19.Name = "Label19"
        Me.Label19.Size = New System.Drawing.Size(30, 13)
        Me.Label19.TabIndex = 114
        Me.Label19.Text = "Size:"
        '
        'ComboBox15
        '
        Me.ComboBox15.FormattingEnabled = True
        Me.ComboBox15.Location = New System.Drawing.Point(271, 147)
        Me.ComboBox15.Name = "ComboBox15"
        Me.ComboBox15.Size = New System.Drawing.Size(121, 21)
        Me.ComboBox15.TabIndex = 113
        '
        'ComboBox16
        '
        Me.ComboBox16.FormattingEnabled = True
        Me.ComboBox16.Location = New System.Drawing.Point(271, 174)
        Me.ComboBox16.Name = "ComboBox16"
        Me.ComboBox16.Size = New System.Drawing.Size(121, 21)
        Me.ComboBox16.TabIndex = 112
        '
        'ComboBox17
        '
        Me.ComboBox17.FormattingEnabled = True
        Me.ComboBox17.Location = New System.Drawing.Point(271, 119)
        Me.ComboBox17.Name = "ComboBox17"
        Me.ComboBox17.Size = New System.Drawing.Size(121, 21)
        Me.ComboBox17.TabIndex = 111
        '
        'ComboBox18
        '
        Me.ComboBox18.FormattingEnabled = True
        Me.ComboBox18.Items.AddRange(New Object() {"Tall Socks", "Short Socks"})
        Me.ComboBox18.Location = New System.Drawing.Point(98, 173)
        Me.ComboBox18.Name = "ComboBox18"
        Me.ComboBox18.Size = New System.Drawing.Size(121, 21)
        Me.ComboBox18.TabIndex = 110
        '
        'ComboBox7
        '
        Me.ComboBox7.FormattingEnabled = True
        Me.ComboBox7.Items.AddRange(New Object() {"Skull Cap"})
        Me.ComboBox7.Location = New System.Drawing.Point(98, 65)
        Me.ComboBox7.Name = "ComboBox7"
        Me.ComboBox7.Size = New System.Drawing.Size(121, 21)
        Me.ComboBox7.TabIndex = 109
        '
        'ComboBox8
        '
        Me.ComboBox8.FormattingEnabled = True
        Me.ComboBox8.Items.AddRange(New Object() {"Long Johns"})
        Me.ComboBox8.Location = New System.Drawing.Point(98, 38)
        Me.ComboBox8.Name = "ComboBox8"
        Me.ComboBox8.Size = New System.Drawing.Size(121, 21)
        Me.ComboBox8.TabIndex = 108
        '
        'Label14
        '
        Me.Label14.AutoSize = True
        Me.Label14.Location = New System.Drawing.Point(235, 100)
        Me.Label14.Name = "Label14"
        Me.Label14.Size = New System.Drawing.Size(30, 13)
        Me.Label14.TabIndex = 107
        Me.Label14.Text = "Size:"
        '
        'Label15
        '
        Me.Label15.AutoSize = True
        Me.Label15.Location = New System.Drawing.Point(235, 74)
        Me.Label15.Name = "Label15"
        Me.Label15.Size = New System.Drawing.Size(30, 13)
        Me.Label15.TabIndex = 106
        Me.Label15.Text = "Size:"
        '
        'Label16
        '
        Me.Label16.AutoSize = True
        Me.Label16.Location = New System.Drawing.Point(235, 46)
        Me.Label16.Name = "Label16"
        Me.Label16.Size = New System.Drawing.Size(30, 13)
        Me.Label16.TabIndex = 105
        Me.Label16.Text = "Size:"
        '
        'ComboBox9
        '
        Me.ComboBox9.FormattingEnabled = True
        Me.ComboBox9.Location = New System.Drawing.Point(271, 66)
        Me.ComboBox9.Name = "ComboBox9"
        Me.ComboBox9.Size = New System.Drawing.Size(121, 21)
        Me.ComboBox9.TabIndex = 104
        '
        'ComboBox10
        '
        Me.ComboBox10.FormattingEnabled = True
        Me.ComboBox10.Location = New System.Drawing.Point(271, 92)
        Me.ComboBox10.Name = "ComboBox10"
        Me.ComboBox10.Size = New System.Drawing.Size(121, 21)
        Me.ComboBox10.TabIndex = 103
        '
        'ComboBox11
        '
        Me.ComboBox11.FormattingEnabled = True
        Me.ComboBox11.Location = New System.Drawing.Point(271, 38)
        Me.ComboBox11.Name = "ComboBox11"
        Me.ComboBox11.Size = New System.Drawing.Size(121, 21)
        Me.ComboBox11.TabIndex = 102
        '
        'ComboBox12
        '
        Me.ComboBox12.FormattingEnabled = True
        Me.ComboBox12.Items.AddRange(New Object() {"Waterproof", "Cloth"})
        Me.ComboBox12.Location = New System.Drawing.Point(98, 92)
        Me.ComboBox12.Name = "ComboBox12"
        Me.ComboBox12.Size = New System.Drawing.Size(121, 21)
        Me.ComboBox12.TabIndex = 101
        '
        'Label10
        '
        Me.Label10.AutoSize = True
        Me.Label10.Location = New System.Drawing.Point(52, 182)
        Me.Label10.Name = "Label10"
        Me.Label10.Size = New System.Drawing.Size(40, 13)
        Me.Label10.TabIndex = 100
        Me.Label10.Text = "Socks:"
        '
        'Label11
        '
        Me.Label11.AutoSize = True
        Me.Label11.Location = New System.Drawing.Point(60, 155)
        Me.Label11.Name = "Label11"
        Me.Label11.Size = New System.Drawing.Size(32, 13)
        Me.Label11.TabIndex = 99
        Me.Label11.Text = "Coat:"
        '
        'Label12
        '
        Me.Label12.AutoSize = True
        Me.Label12.Location = New System.Drawing.Point(57, 127)
        Me.Label12.Name = "Label12"
        Me.Label12.Size = New System.Drawing.Size(35, 13)
        Me.Label12.TabIndex = 98
        Me.Label12.Text = "Scarf:"
        '
        'Label13
        '
        Me.Label13.AutoSize = True
        Me.Label13.Location = New System.Drawing.Point(49, 100)
        Me.Label13.Name = "Label13"
        Me.Label13.Size = New System.Drawing.Size(43, 13)
        Me.Label13.TabIndex = 97
        Me.Label13.Text = "Gloves:"
        '
        'Label20
        '
        Me.Label20.AutoSize = True
        Me.Label20.Location = New System.Drawing.Point(65, 74)
        Me.Label20.Name = "Label20"
        Me.Label20.Size = New System.Drawing.Size(27, 13)
        Me.Label20.TabIndex = 96
        Me.Label20.Text = "Hat:"
        '
        'Label21
        '
        Me.Label21.AutoSize = True
        Me.Label21.Location = New System.Drawing.Point(27, 46)
        Me.Label21.Name = "Label21"
        Me.Label21.Size = New System.Drawing.Size(65, 13)
        Me.Label21.TabIndex = 95
        Me.Label21.Text = "Long Johns:"
        '
        'FrmServiceAssistance
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.SystemColors.GradientActiveCaption
        Me.ClientSize = New System.Drawing.Size(443, 384)
        Me.Controls.Add(Me.grpHousingAssistance)
        Me.Controls.Add(Me.grpEmploymentAssistance)
        Me.Controls.Add(Me.grpSummerItems)
        Me.Controls.Add(Me.grpWinterItems)
        Me.Name = "FrmServiceAssistance"
        Me.Text = "Service Assistance"
        Me.grpEmploymentAssistance.ResumeLayout(False)
        Me.grpEmploymentAssistance.PerformLayout()
        Me.GroupBox4.ResumeLayout(False)
        Me.GroupBox4.PerformLayout()
        Me.GroupBox3.ResumeLayout(False)
        Me.GroupBox3.PerformLayout()
        Me.GroupBox2.ResumeLayout(False)
        Me.GroupBox2.PerformLayout()
        Me.GroupBox5.ResumeLayout(False)
        Me.GroupBox5.PerformLayout()
        Me.grpHousingAssistance.ResumeLayout(False)
        Me.grpHousingAssistance.PerformLayout()
        Me.grpSSVFAssistance.ResumeLayout(False)
        Me.grpSSVFAssistance.PerformLayout()
        Me.grpCaseManager.ResumeLayout(False)
        Me.grpCaseManager.PerformLayout()
        Me.grpSummerItems.ResumeLayout(False)
        Me.grpSummerItems.PerformLayout()
        Me.grpWinterItems.ResumeLayout(False)
        Me.grpWinterItems.PerformLayout()
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents grpEmploymentAssistance As System.Windows.Forms.GroupBox
    Friend WithEvents GroupBox4 As System.Windows.Forms.GroupBox
    Friend WithEvents rbtnCriminalHistoryNo As System.Windows.Forms.RadioButton
    Friend WithEvents rbtnCriminalHistoryYes As System.Windows.Forms.RadioButton
    Friend WithEvents GroupBox3 As System.Windows.Forms.GroupBox
    Friend WithEvents rbtnResumeYes As System.Windows.Forms.RadioButton
    Friend WithEvents rbtnResumeNo As System.Windows.Forms.RadioButton
    Friend WithEvents GroupBox2 As System.Windows.Forms.GroupBox
    Friend WithEvents rbtnFullTime As System.Windows.Forms.RadioButton
    Friend WithEvents rbtnPartTime As System.Windows.Forms.RadioButton
    Friend WithEvents btnEmploymentAssistanceSubmit As System.Windows.Forms.Button
    Friend WithEvents btnEmploymentAssistanceBack As System.Windows.Forms.Button
    Friend WithEvents GroupBox5 As System.Windows.Forms.GroupBox
    Friend WithEvents chkCounceling As System.Windows.Forms.CheckBox
    Friend WithEvents chkInterviewTraining As System.Windows.Forms.CheckBox
    Friend WithEvents chkOccupationalSkillsAssessment As System.Windows.Forms.CheckBox
    Friend WithEvents chkResume As System.Windows.Forms.CheckBox
    Friend WithEvents chkComputerTraining As System.Windows.Forms.CheckBox
    Friend WithEvents chkJobLeads As System.Windows.Forms.CheckBox
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents grpHousingAssistance As System.Windows.Forms.GroupBox
    Friend WithEvents btnHousingBack As System.Windows.Forms.Button
    Friend WithEvents btnHousingSubmit As System.Windows.Forms.Button
    Friend WithEvents chkPermanentHousingAssistance As System.Windows.Forms.CheckBox
    Friend WithEvents chkTransitional As System.Windows.Forms.CheckBox
    Friend WithEvents grpSSVFAssistance As System.Windows.Forms.GroupBox
    Friend WithEvents grpCaseManager As System.Windows.Forms.GroupBox
    Friend WithEvents chkAbleToMaintainHome As System.Windows.Forms.CheckBox
    Friend WithEvents chkHomeless As System.Windows.Forms.CheckBox
    Friend WithEvents chkHealthCare As System.Windows.Forms.CheckBox
    Friend WithEvents LinkLabel5 As System.Windows.Forms.LinkLabel
    Friend WithEvents LinkLabel4 As System.Windows.Forms.LinkLabel
    Friend WithEvents LinkLabel3 As System.Windows.Forms.LinkLabel
    Friend WithEvents LinkLabel2 As System.Windows.Forms.LinkLabel
    Friend WithEvents LinkLabel1 As System.Windows.Forms.LinkLabel
    Friend WithEvents TextBox4 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox3 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox2 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox1 As System.Windows.Forms.TextBox
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents grpSummerItems As System.Windows.Forms.GroupBox
    Friend WithEvents ComboBox6 As System.Windows.Forms.ComboBox
    Friend WithEvents ComboBox5 As System.Windows.Forms.ComboBox
    Friend WithEvents Label7 As System.Windows.Forms.Label
    Friend WithEvents Label6 As System.Windows.Forms.Label
    Friend WithEvents Label5 As System.Windows.Forms.Label
    Friend WithEvents ComboBox4 As System.Windows.Forms.ComboBox
    Friend WithEvents ComboBox3 As System.Windows.Forms.ComboBox
    Friend WithEvents ComboBox2 As System.Windows.Forms.ComboBox
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents ComboBox1 As System.Windows.Forms.ComboBox
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents Label8 As System.Windows.Forms.Label
    Friend WithEvents Label9 As System.Windows.Forms.Label
    Friend WithEvents grpWinterItems As System.Windows.Forms.GroupBox
    Friend WithEvents btnServicesSubmit As System.Windows.Forms.Button
    Friend WithEvents btnServicesBack As System.Windows.Forms.Button
    Friend WithEvents Button1 As System.Windows.Forms.Button
    Friend WithEvents btnWinterBack As System.Windows.Forms.Button
    Friend WithEvents ComboBox13 As System.Windows.Forms.ComboBox
    Friend WithEvents ComboBox14 As System.Windows.Forms.ComboBox
    Friend WithEvents Label17 As System.Windows.Forms.Label
    Friend WithEvents Label18 As System.Windows.Forms.Label
    Friend WithEvents Label19 As System.Windows.Forms.Label
    Friend WithEvents ComboBox15 As System.Windows.Forms.ComboBox
    Friend WithEvents ComboBox16 As System.Windows.Forms.ComboBox
    Friend WithEvents ComboBox17 As System.Windows.Forms.ComboBox
    Friend WithEvents ComboBox18 As System.Windows.Forms.ComboBox
    Friend WithEvents ComboBox7 As System.Windows.Forms.ComboBox
    Friend WithEvents ComboBox8 As System.Windows.Forms.ComboBox
    Friend WithEvents Label14 As System.Windows.Forms.Label
    Friend WithEvents Label15 As System.Windows.Forms.Label
    Friend WithEvents Label16 As System.Windows.Forms.Label
    Friend WithEvents ComboBox9 As System.Windows.Forms.ComboBox
    Friend WithEvents ComboBox10 As System.Windows.Forms.ComboBox
    Friend WithEvents ComboBox11 As System.Windows.Forms.ComboBox
    Friend WithEvents ComboBox12 As System.Windows.Forms.ComboBox
    Friend WithEvents Label10 As System.Windows.Forms.Label
    Friend WithEvents Label11 As System.Windows.Forms.Label
    Friend WithEvents Label12 As System.Windows.Forms.Label
    Friend WithEvents Label13 As System.Windows.Forms.Label
    Friend WithEvents Label20 As System.Windows.Forms.Label
    Friend WithEvents Label21 As System.Windows.Forms.Label
End Class
