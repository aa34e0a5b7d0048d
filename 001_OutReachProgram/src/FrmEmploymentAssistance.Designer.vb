<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class FrmEmploymentAssistance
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
        Me.grpEmploymentAssistance.SuspendLayout()
        Me.GroupBox4.SuspendLayout()
        Me.GroupBox3.SuspendLayout()
        Me.GroupBox2.SuspendLayout()
        Me.GroupBox5.SuspendLayout()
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
        'FrmEmploymentAssistance
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.SystemColors.GradientActiveCaption
        Me.ClientSize = New System.Drawing.Size(443, 384)
        Me.Controls.Add(Me.grpEmploymentAssistance)
        Me.Name = "FrmEmploymentAssistance"
        Me.Text = "Employment Assistance"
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
End Class
