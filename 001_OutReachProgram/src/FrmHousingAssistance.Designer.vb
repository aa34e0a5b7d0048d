<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class FrmHousingAssistance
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
        Me.grpHousingAssistance = New System.Windows.Forms.GroupBox()
        Me.btnHousingBack = New System.Windows.Forms.Button()
        Me.chkPermanentHousingAssistance = New System.Windows.Forms.CheckBox()
        Me.chkTransitional = New System.Windows.Forms.CheckBox()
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
        Me.grpSSVFAssistance = New System.Windows.Forms.GroupBox()
        Me.chkAbleToMaintainHome = New System.Windows.Forms.CheckBox()
        Me.chkHomeless = New System.Windows.Forms.CheckBox()
        Me.chkHealthCare = New System.Windows.Forms.CheckBox()
        Me.btnHousingClose = New System.Windows.Forms.Button()
        Me.btnHousingSubmit = New System.Windows.Forms.Button()
        Me.grpHousingAssistance.SuspendLayout()
        Me.grpCaseManager.SuspendLayout()
        Me.grpSSVFAssistance.SuspendLayout()
        Me.SuspendLayout()
        '
        'grpHousingAssistance
        '
        Me.grpHousingAssistance.Controls.Add(Me.btnHousingBack)
        Me.grpHousingAssistance.Controls.Add(Me.chkPermanentHousingAssistance)
        Me.grpHousingAssistance.Controls.Add(Me.chkTransitional)
        Me.grpHousingAssistance.Controls.Add(Me.grpSSVFAssistance)
        Me.grpHousingAssistance.Controls.Add(Me.btnHousingClose)
        Me.grpHousingAssistance.Controls.Add(Me.btnHousingSubmit)
        Me.grpHousingAssistance.Controls.Add(Me.grpCaseManager)
        Me.grpHousingAssistance.Location = New System.Drawing.Point(9, 11)
        Me.grpHousingAssistance.Name = "grpHousingAssistance"
        Me.grpHousingAssistance.Size = New System.Drawing.Size(418, 359)
        Me.grpHousingAssistance.TabIndex = 48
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
        Me.grpCaseManager.Location = New System.Drawing.Point(15, 82)
        Me.grpCaseManager.Name = "grpCaseManager"
        Me.grpCaseManager.Size = New System.Drawing.Size(387, 226)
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
        Me.LinkLabel5.Text = "Chris Ember"
        '
        'LinkLabel4
        '
        Me.LinkLabel4.AutoSize = True
        Me.LinkLabel4.Location = New System.Drawing.Point(208, 192)
        Me.LinkLabel4.Name = "LinkLabel4"
        Me.LinkLabel4.Size = New System.Drawing.Size(86, 13)
        Me.LinkLabel4.TabIndex = 33
        Me.LinkLabel4.TabStop = True
        Me.LinkLabel4.Text = "Pat Lindgren"
        '
        'LinkLabel3
        '
        Me.LinkLabel3.AutoSize = True
        Me.LinkLabel3.Location = New System.Drawing.Point(286, 156)
        Me.LinkLabel3.Name = "LinkLabel3"
        Me.LinkLabel3.Size = New System.Drawing.Size(72, 13)
        Me.LinkLabel3.TabIndex = 32
        Me.LinkLabel3.TabStop = True
        Me.LinkLabel3.Text = "Lee Carver"
        '
        'LinkLabel2
        '
        Me.LinkLabel2.AutoSize = True
        Me.LinkLabel2.Location = New System.Drawing.Point(281, 119)
        Me.LinkLabel2.Name = "LinkLabel2"
        Me.LinkLabel2.Size = New System.Drawing.Size(77, 13)
        Me.LinkLabel2.TabIndex = 31
        Me.LinkLabel2.TabStop = True
        Me.LinkLabel2.Text = "Robin Ashford"
        '
        'LinkLabel1
        '
        Me.LinkLabel1.AutoSize = True
        Me.LinkLabel1.Location = New System.Drawing.Point(292, 79)
        Me.LinkLabel1.Name = "LinkLabel1"
        Me.LinkLabel1.Size = New System.Drawing.Size(66, 13)
        Me.LinkLabel1.TabIndex = 30
        Me.LinkLabel1.TabStop = True
        Me.LinkLabel1.Text = "Dana Fields"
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
        Me.Label1.Text = "The Client has answered yes to all three quesetions. Please contact " & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "SSVF case manager for the co" &
    "unty in which they live."
        '
        'grpSSVFAssistance
        '
        Me.grpSSVFAssistance.Controls.Add(Me.chkAbleToMaintainHome)
        Me.grpSSVFAssistance.Controls.Add(Me.chkHomeless)
        Me.grpSSVFAssistance.Controls.Add(Me.chkHealthCare)
        Me.grpSSVFAssistance.Location = New System.Drawing.Point(15, 82)
        Me.grpSSVFAssistance.Name = "grpSSVFAssistance"
        Me.grpSSVFAssistance.Size = New System.Drawing.Size(387, 150)
        Me.grpSSVFAssistance.TabIndex = 10
        Me.grpSSVFAssistance.TabStop = False
        Me.grpSSVFAssistance.Text = "SSVF Assistance"
        Me.grpSSVFAssistance.Visible = False
        '
        'chkAbleToMaintainHome
        '
        Me.chkAbleToMaintainHome.AutoSize = True
        Me.chkAbleToMaintainHome.Location = New System.Drawing.Point(48, 75)
        Me.chkAbleToMaintainHome.Name = "chkAbleToMaintainHome"
        Me.chkAbleToMaintainHome.Size = New System.Drawing.Size(290, 30)
        Me.chkAbleToMaintainHome.TabIndex = 23
        Me.chkAbleToMaintainHome.Text = "If you were assisted financially for a short period of time, " & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "would you be able to maint" &
    "ain permanent housing?"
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
        'btnHousingClose
        '
        Me.btnHousingClose.BackColor = System.Drawing.SystemColors.ButtonFace
        Me.btnHousingClose.Location = New System.Drawing.Point(332, 330)
        Me.btnHousingClose.Name = "btnHousingClose"
        Me.btnHousingClose.Size = New System.Drawing.Size(75, 23)
        Me.btnHousingClose.TabIndex = 12
        Me.btnHousingClose.Text = "Submit"
        Me.btnHousingClose.UseVisualStyleBackColor = False
        Me.btnHousingClose.Visible = False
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
        'FrmHousingAssistance
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.SystemColors.GradientActiveCaption
        Me.ClientSize = New System.Drawing.Size(437, 380)
        Me.Controls.Add(Me.grpHousingAssistance)
        Me.Name = "FrmHousingAssistance"
        Me.Text = "Housing Assistance"
        Me.grpHousingAssistance.ResumeLayout(False)
        Me.grpHousingAssistance.PerformLayout()
        Me.grpCaseManager.ResumeLayout(False)
        Me.grpCaseManager.PerformLayout()
        Me.grpSSVFAssistance.ResumeLayout(False)
        Me.grpSSVFAssistance.PerformLayout()
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents grpHousingAssistance As System.Windows.Forms.GroupBox
    Friend WithEvents btnHousingBack As System.Windows.Forms.Button
    Friend WithEvents btnHousingSubmit As System.Windows.Forms.Button
    Friend WithEvents chkPermanentHousingAssistance As System.Windows.Forms.CheckBox
    Friend WithEvents chkTransitional As System.Windows.Forms.CheckBox
    Friend WithEvents grpCaseManager As System.Windows.Forms.GroupBox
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
    Friend WithEvents grpSSVFAssistance As System.Windows.Forms.GroupBox
    Friend WithEvents chkAbleToMaintainHome As System.Windows.Forms.CheckBox
    Friend WithEvents chkHomeless As System.Windows.Forms.CheckBox
    Friend WithEvents chkHealthCare As System.Windows.Forms.CheckBox
    Friend WithEvents btnHousingClose As System.Windows.Forms.Button
End Class
