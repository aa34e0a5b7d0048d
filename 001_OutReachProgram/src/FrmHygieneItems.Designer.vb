<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class FrmHygieneItems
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
        Me.chkMale = New System.Windows.Forms.CheckBox()
        Me.chkFemale = New System.Windows.Forms.CheckBox()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.nmcBoys = New System.Windows.Forms.NumericUpDown()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.nmcGirls = New System.Windows.Forms.NumericUpDown()
        CType(Me.nmcBoys, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.nmcGirls, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'chkMale
        '
        Me.chkMale.AutoSize = True
        Me.chkMale.Location = New System.Drawing.Point(15, 19)
        Me.chkMale.Name = "chkMale"
        Me.chkMale.Size = New System.Drawing.Size(49, 17)
        Me.chkMale.TabIndex = 0
        Me.chkMale.Text = "Male"
        Me.chkMale.UseVisualStyleBackColor = True
        '
        'chkFemale
        '
        Me.chkFemale.AutoSize = True
        Me.chkFemale.Location = New System.Drawing.Point(15, 42)
        Me.chkFemale.Name = "chkFemale"
        Me.chkFemale.Size = New System.Drawing.Size(60, 17)
        Me.chkFemale.TabIndex = 1
        Me.chkFemale.Text = "Female"
        Me.chkFemale.UseVisualStyleBackColor = True
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Location = New System.Drawing.Point(12, 70)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(33, 13)
        Me.Label1.TabIndex = 2
        Me.Label1.Text = "Boys:"
        '
        'nmcBoys
        '
        Me.nmcBoys.Location = New System.Drawing.Point(56, 68)
        Me.nmcBoys.Name = "nmcBoys"
        Me.nmcBoys.Size = New System.Drawing.Size(40, 20)
        Me.nmcBoys.TabIndex = 3
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.Location = New System.Drawing.Point(12, 96)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(35, 13)
        Me.Label2.TabIndex = 4
        Me.Label2.Text = "Girls:"
        '
        'nmcGirls
        '
        Me.nmcGirls.Location = New System.Drawing.Point(56, 94)
        Me.nmcGirls.Name = "nmcGirls"
        Me.nmcGirls.Size = New System.Drawing.Size(40, 20)
        Me.nmcGirls.TabIndex = 5
        '
        'FrmHygieneItems
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.SystemColors.GradientActiveCaption
        Me.ClientSize = New System.Drawing.Size(220, 130)
        Me.Controls.Add(Me.nmcGirls)
        Me.Controls.Add(Me.Label2)
        Me.Controls.Add(Me.nmcBoys)
        Me.Controls.Add(Me.Label1)
        Me.Controls.Add(Me.chkFemale)
        Me.Controls.Add(Me.chkMale)
        Me.Name = "FrmHygieneItems"
        Me.Text = "Hygiene Items"
        CType(Me.nmcBoys, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.nmcGirls, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents chkMale As System.Windows.Forms.CheckBox
    Friend WithEvents chkFemale As System.Windows.Forms.CheckBox
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents nmcBoys As System.Windows.Forms.NumericUpDown
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents nmcGirls As System.Windows.Forms.NumericUpDown
End Class
