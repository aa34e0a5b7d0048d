<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class FrmHouseholdItems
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
        Me.chkCanOpener = New System.Windows.Forms.CheckBox()
        Me.chkDishes = New System.Windows.Forms.CheckBox()
        Me.chkSilverware = New System.Windows.Forms.CheckBox()
        Me.chkToaster = New System.Windows.Forms.CheckBox()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.nmcPotsAndPans = New System.Windows.Forms.NumericUpDown()
        CType(Me.nmcPotsAndPans, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'chkCanOpener
        '
        Me.chkCanOpener.AutoSize = True
        Me.chkCanOpener.Location = New System.Drawing.Point(15, 19)
        Me.chkCanOpener.Name = "chkCanOpener"
        Me.chkCanOpener.Size = New System.Drawing.Size(80, 17)
        Me.chkCanOpener.TabIndex = 0
        Me.chkCanOpener.Text = "Can Opener"
        Me.chkCanOpener.UseVisualStyleBackColor = True
        '
        'chkDishes
        '
        Me.chkDishes.AutoSize = True
        Me.chkDishes.Location = New System.Drawing.Point(15, 42)
        Me.chkDishes.Name = "chkDishes"
        Me.chkDishes.Size = New System.Drawing.Size(57, 17)
        Me.chkDishes.TabIndex = 1
        Me.chkDishes.Text = "Dishes"
        Me.chkDishes.UseVisualStyleBackColor = True
        '
        'chkSilverware
        '
        Me.chkSilverware.AutoSize = True
        Me.chkSilverware.Location = New System.Drawing.Point(15, 65)
        Me.chkSilverware.Name = "chkSilverware"
        Me.chkSilverware.Size = New System.Drawing.Size(74, 17)
        Me.chkSilverware.TabIndex = 2
        Me.chkSilverware.Text = "Silverware"
        Me.chkSilverware.UseVisualStyleBackColor = True
        '
        'chkToaster
        '
        Me.chkToaster.AutoSize = True
        Me.chkToaster.Location = New System.Drawing.Point(15, 88)
        Me.chkToaster.Name = "chkToaster"
        Me.chkToaster.Size = New System.Drawing.Size(62, 17)
        Me.chkToaster.TabIndex = 3
        Me.chkToaster.Text = "Toaster"
        Me.chkToaster.UseVisualStyleBackColor = True
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Location = New System.Drawing.Point(12, 116)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(76, 13)
        Me.Label1.TabIndex = 4
        Me.Label1.Text = "Pots and Pans:"
        '
        'nmcPotsAndPans
        '
        Me.nmcPotsAndPans.Location = New System.Drawing.Point(94, 114)
        Me.nmcPotsAndPans.Name = "nmcPotsAndPans"
        Me.nmcPotsAndPans.Size = New System.Drawing.Size(40, 20)
        Me.nmcPotsAndPans.TabIndex = 5
        '
        'FrmHouseholdItems
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.SystemColors.GradientActiveCaption
        Me.ClientSize = New System.Drawing.Size(220, 150)
        Me.Controls.Add(Me.nmcPotsAndPans)
        Me.Controls.Add(Me.Label1)
        Me.Controls.Add(Me.chkToaster)
        Me.Controls.Add(Me.chkSilverware)
        Me.Controls.Add(Me.chkDishes)
        Me.Controls.Add(Me.chkCanOpener)
        Me.Name = "FrmHouseholdItems"
        Me.Text = "Household Items"
        CType(Me.nmcPotsAndPans, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents chkCanOpener As System.Windows.Forms.CheckBox
    Friend WithEvents chkDishes As System.Windows.Forms.CheckBox
    Friend WithEvents chkSilverware As System.Windows.Forms.CheckBox
    Friend WithEvents chkToaster As System.Windows.Forms.CheckBox
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents nmcPotsAndPans As System.Windows.Forms.NumericUpDown
End Class
