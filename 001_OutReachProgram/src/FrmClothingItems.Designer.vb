<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class FrmClothingItems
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
        Me.grpSummerItems = New System.Windows.Forms.GroupBox()
        Me.cboSocksSizeSummer = New System.Windows.Forms.ComboBox()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.cboSocksSummer = New System.Windows.Forms.ComboBox()
        Me.btnWinterItems = New System.Windows.Forms.Button()
        Me.btnSummerItemsSubmit = New System.Windows.Forms.Button()
        Me.btnSummerItemsBack = New System.Windows.Forms.Button()
        Me.cboPants = New System.Windows.Forms.ComboBox()
        Me.cboShirt = New System.Windows.Forms.ComboBox()
        Me.Label7 = New System.Windows.Forms.Label()
        Me.Label6 = New System.Windows.Forms.Label()
        Me.Label5 = New System.Windows.Forms.Label()
        Me.cboPantsSize = New System.Windows.Forms.ComboBox()
        Me.cboShoesSize = New System.Windows.Forms.ComboBox()
        Me.cboShirtSize = New System.Windows.Forms.ComboBox()
        Me.Label4 = New System.Windows.Forms.Label()
        Me.cboShoes = New System.Windows.Forms.ComboBox()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.Label8 = New System.Windows.Forms.Label()
        Me.Label9 = New System.Windows.Forms.Label()
        Me.grpWinterItems = New System.Windows.Forms.GroupBox()
        Me.btnSummerItems = New System.Windows.Forms.Button()
        Me.btnWinterItemsSubmit = New System.Windows.Forms.Button()
        Me.btnWinterItemsBack = New System.Windows.Forms.Button()
        Me.cboCoat = New System.Windows.Forms.ComboBox()
        Me.cboScarf = New System.Windows.Forms.ComboBox()
        Me.Label17 = New System.Windows.Forms.Label()
        Me.Label18 = New System.Windows.Forms.Label()
        Me.Label19 = New System.Windows.Forms.Label()
        Me.cboCoatSize = New System.Windows.Forms.ComboBox()
        Me.cboSocksSize = New System.Windows.Forms.ComboBox()
        Me.cboScarfSize = New System.Windows.Forms.ComboBox()
        Me.cboSocks = New System.Windows.Forms.ComboBox()
        Me.cboHat = New System.Windows.Forms.ComboBox()
        Me.cboLongJohns = New System.Windows.Forms.ComboBox()
        Me.Label14 = New System.Windows.Forms.Label()
        Me.Label15 = New System.Windows.Forms.Label()
        Me.Label16 = New System.Windows.Forms.Label()
        Me.cboHatSize = New System.Windows.Forms.ComboBox()
        Me.cboGlovesSize = New System.Windows.Forms.ComboBox()
        Me.cboLongJohnsSize = New System.Windows.Forms.ComboBox()
        Me.cboGloves = New System.Windows.Forms.ComboBox()
        Me.Label10 = New System.Windows.Forms.Label()
        Me.Label11 = New System.Windows.Forms.Label()
        Me.Label12 = New System.Windows.Forms.Label()
        Me.Label13 = New System.Windows.Forms.Label()
        Me.Label20 = New System.Windows.Forms.Label()
        Me.Label21 = New System.Windows.Forms.Label()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.cboBeltSize = New System.Windows.Forms.ComboBox()
        Me.cboBelt = New System.Windows.Forms.ComboBox()
        Me.Label22 = New System.Windows.Forms.Label()
        Me.cboBeltSummerSize = New System.Windows.Forms.ComboBox()
        Me.Label25 = New System.Windows.Forms.Label()
        Me.cboBeltSummer = New System.Windows.Forms.ComboBox()
        Me.Label26 = New System.Windows.Forms.Label()
        Me.cboHatSummerSize = New System.Windows.Forms.ComboBox()
        Me.Label27 = New System.Windows.Forms.Label()
        Me.cboHatSummer = New System.Windows.Forms.ComboBox()
        Me.Label28 = New System.Windows.Forms.Label()
        Me.cboShortsSize = New System.Windows.Forms.ComboBox()
        Me.Label29 = New System.Windows.Forms.Label()
        Me.cboShorts = New System.Windows.Forms.ComboBox()
        Me.Label30 = New System.Windows.Forms.Label()
        Me.grpSummerItems.SuspendLayout()
        Me.grpWinterItems.SuspendLayout()
        Me.SuspendLayout()
        '
        'grpSummerItems
        '
        Me.grpSummerItems.Controls.Add(Me.cboShortsSize)
        Me.grpSummerItems.Controls.Add(Me.Label29)
        Me.grpSummerItems.Controls.Add(Me.cboShorts)
        Me.grpSummerItems.Controls.Add(Me.Label30)
        Me.grpSummerItems.Controls.Add(Me.cboHatSummerSize)
        Me.grpSummerItems.Controls.Add(Me.Label27)
        Me.grpSummerItems.Controls.Add(Me.cboHatSummer)
        Me.grpSummerItems.Controls.Add(Me.Label28)
        Me.grpSummerItems.Controls.Add(Me.cboBeltSummerSize)
        Me.grpSummerItems.Controls.Add(Me.Label25)
        Me.grpSummerItems.Controls.Add(Me.cboBeltSummer)
        Me.grpSummerItems.Controls.Add(Me.Label26)
        Me.grpSummerItems.Controls.Add(Me.cboSocksSizeSummer)
        Me.grpSummerItems.Controls.Add(Me.Label1)
        Me.grpSummerItems.Controls.Add(Me.cboSocksSummer)
        Me.grpSummerItems.Controls.Add(Me.btnWinterItems)
        Me.grpSummerItems.Controls.Add(Me.btnSummerItemsSubmit)
        Me.grpSummerItems.Controls.Add(Me.btnSummerItemsBack)
        Me.grpSummerItems.Controls.Add(Me.cboPants)
        Me.grpSummerItems.Controls.Add(Me.cboShirt)
        Me.grpSummerItems.Controls.Add(Me.Label7)
        Me.grpSummerItems.Controls.Add(Me.Label6)
        Me.grpSummerItems.Controls.Add(Me.Label5)
        Me.grpSummerItems.Controls.Add(Me.cboPantsSize)
        Me.grpSummerItems.Controls.Add(Me.cboShoesSize)
        Me.grpSummerItems.Controls.Add(Me.cboShirtSize)
        Me.grpSummerItems.Controls.Add(Me.Label4)
        Me.grpSummerItems.Controls.Add(Me.cboShoes)
        Me.grpSummerItems.Controls.Add(Me.Label3)
        Me.grpSummerItems.Controls.Add(Me.Label8)
        Me.grpSummerItems.Controls.Add(Me.Label9)
        Me.grpSummerItems.Location = New System.Drawing.Point(12, 12)
        Me.grpSummerItems.Name = "grpSummerItems"
        Me.grpSummerItems.Size = New System.Drawing.Size(424, 364)
        Me.grpSummerItems.TabIndex = 13
        Me.grpSummerItems.TabStop = False
        Me.grpSummerItems.Text = "Summer Clothing"
        Me.grpSummerItems.Visible = False
        '
        'cboSocksSizeSummer
        '
        Me.cboSocksSizeSummer.FormattingEnabled = True
        Me.cboSocksSizeSummer.Items.AddRange(New Object() {"3-8", "9-15"})
        Me.cboSocksSizeSummer.Location = New System.Drawing.Point(265, 115)
        Me.cboSocksSizeSummer.Name = "cboSocksSizeSummer"
        Me.cboSocksSizeSummer.Size = New System.Drawing.Size(121, 21)
        Me.cboSocksSizeSummer.TabIndex = 113
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Location = New System.Drawing.Point(229, 118)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(30, 13)
        Me.Label1.TabIndex = 112
        Me.Label1.Text = "Size:"
        '
        'cboSocksSummer
        '
        Me.cboSocksSummer.FormattingEnabled = True
        Me.cboSocksSummer.Items.AddRange(New Object() {"Tall Socks", "Short Socks"})
        Me.cboSocksSummer.Location = New System.Drawing.Point(79, 115)
        Me.cboSocksSummer.Name = "cboSocksSummer"
        Me.cboSocksSummer.Size = New System.Drawing.Size(121, 21)
        Me.cboSocksSummer.TabIndex = 111
        '
        'btnWinterItems
        '
        Me.btnWinterItems.BackColor = System.Drawing.SystemColors.ButtonFace
        Me.btnWinterItems.Location = New System.Drawing.Point(334, 301)
        Me.btnWinterItems.Name = "btnWinterItems"
        Me.btnWinterItems.Size = New System.Drawing.Size(75, 23)
        Me.btnWinterItems.TabIndex = 90
        Me.btnWinterItems.Text = "Winter"
        Me.btnWinterItems.UseVisualStyleBackColor = False
        '
        'btnSummerItemsSubmit
        '
        Me.btnSummerItemsSubmit.BackColor = System.Drawing.SystemColors.ButtonFace
        Me.btnSummerItemsSubmit.Location = New System.Drawing.Point(335, 330)
        Me.btnSummerItemsSubmit.Name = "btnSummerItemsSubmit"
        Me.btnSummerItemsSubmit.Size = New System.Drawing.Size(75, 23)
        Me.btnSummerItemsSubmit.TabIndex = 89
        Me.btnSummerItemsSubmit.Text = "Submit"
        Me.btnSummerItemsSubmit.UseVisualStyleBackColor = False
        '
        'btnSummerItemsBack
        '
        Me.btnSummerItemsBack.BackColor = System.Drawing.SystemColors.ButtonFace
        Me.btnSummerItemsBack.Location = New System.Drawing.Point(179, 330)
        Me.btnSummerItemsBack.Name = "btnSummerItemsBack"
        Me.btnSummerItemsBack.Size = New System.Drawing.Size(75, 23)
        Me.btnSummerItemsBack.TabIndex = 88
        Me.btnSummerItemsBack.Text = "Back"
        Me.btnSummerItemsBack.UseVisualStyleBackColor = False
        '
        'cboPants
        '
        Me.cboPants.FormattingEnabled = True
        Me.cboPants.Items.AddRange(New Object() {"Dress", "Jeans"})
        Me.cboPants.Location = New System.Drawing.Point(79, 62)
        Me.cboPants.Name = "cboPants"
        Me.cboPants.Size = New System.Drawing.Size(121, 21)
        Me.cboPants.TabIndex = 87
        '
        'cboShirt
        '
        Me.cboShirt.FormattingEnabled = True
        Me.cboShirt.Items.AddRange(New Object() {"Casual", "Dress", "Polo"})
        Me.cboShirt.Location = New System.Drawing.Point(79, 34)
        Me.cboShirt.Name = "cboShirt"
        Me.cboShirt.Size = New System.Drawing.Size(121, 21)
        Me.cboShirt.TabIndex = 86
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
        'cboPantsSize
        '
        Me.cboPantsSize.FormattingEnabled = True
        Me.cboPantsSize.Items.AddRange(New Object() {"27", "28", "29", "30", "31", "32", "33", "34", "36", "38", "40", "42", "44"})
        Me.cboPantsSize.Location = New System.Drawing.Point(265, 61)
        Me.cboPantsSize.Name = "cboPantsSize"
        Me.cboPantsSize.Size = New System.Drawing.Size(121, 21)
        Me.cboPantsSize.TabIndex = 82
        '
        'cboShoesSize
        '
        Me.cboShoesSize.FormattingEnabled = True
        Me.cboShoesSize.Items.AddRange(New Object() {"1", "2", "3", "4", "5", "6", "7", "8", "9", "10", "11", "12", "13", "14", "15"})
        Me.cboShoesSize.Location = New System.Drawing.Point(265, 88)
        Me.cboShoesSize.Name = "cboShoesSize"
        Me.cboShoesSize.Size = New System.Drawing.Size(121, 21)
        Me.cboShoesSize.TabIndex = 81
        '
        'cboShirtSize
        '
        Me.cboShirtSize.FormattingEnabled = True
        Me.cboShirtSize.Items.AddRange(New Object() {"XXL", "XL", "L", "M", "S"})
        Me.cboShirtSize.Location = New System.Drawing.Point(265, 34)
        Me.cboShirtSize.Name = "cboShirtSize"
        Me.cboShirtSize.Size = New System.Drawing.Size(121, 21)
        Me.cboShirtSize.TabIndex = 80
        '
        'Label4
        '
        Me.Label4.AutoSize = True
        Me.Label4.Location = New System.Drawing.Point(34, 118)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(40, 13)
        Me.Label4.TabIndex = 79
        Me.Label4.Text = "Socks:"
        '
        'cboShoes
        '
        Me.cboShoes.FormattingEnabled = True
        Me.cboShoes.Items.AddRange(New Object() {"Boots", "Dress", "Tennis"})
        Me.cboShoes.Location = New System.Drawing.Point(79, 88)
        Me.cboShoes.Name = "cboShoes"
        Me.cboShoes.Size = New System.Drawing.Size(121, 21)
        Me.cboShoes.TabIndex = 78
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
        'grpWinterItems
        '
        Me.grpWinterItems.Controls.Add(Me.Label2)
        Me.grpWinterItems.Controls.Add(Me.cboBeltSize)
        Me.grpWinterItems.Controls.Add(Me.cboBelt)
        Me.grpWinterItems.Controls.Add(Me.Label22)
        Me.grpWinterItems.Controls.Add(Me.btnSummerItems)
        Me.grpWinterItems.Controls.Add(Me.btnWinterItemsSubmit)
        Me.grpWinterItems.Controls.Add(Me.btnWinterItemsBack)
        Me.grpWinterItems.Controls.Add(Me.cboCoat)
        Me.grpWinterItems.Controls.Add(Me.cboScarf)
        Me.grpWinterItems.Controls.Add(Me.Label17)
        Me.grpWinterItems.Controls.Add(Me.Label18)
        Me.grpWinterItems.Controls.Add(Me.Label19)
        Me.grpWinterItems.Controls.Add(Me.cboCoatSize)
        Me.grpWinterItems.Controls.Add(Me.cboSocksSize)
        Me.grpWinterItems.Controls.Add(Me.cboScarfSize)
        Me.grpWinterItems.Controls.Add(Me.cboSocks)
        Me.grpWinterItems.Controls.Add(Me.cboHat)
        Me.grpWinterItems.Controls.Add(Me.cboLongJohns)
        Me.grpWinterItems.Controls.Add(Me.Label14)
        Me.grpWinterItems.Controls.Add(Me.Label15)
        Me.grpWinterItems.Controls.Add(Me.Label16)
        Me.grpWinterItems.Controls.Add(Me.cboHatSize)
        Me.grpWinterItems.Controls.Add(Me.cboGlovesSize)
        Me.grpWinterItems.Controls.Add(Me.cboLongJohnsSize)
        Me.grpWinterItems.Controls.Add(Me.cboGloves)
        Me.grpWinterItems.Controls.Add(Me.Label10)
        Me.grpWinterItems.Controls.Add(Me.Label11)
        Me.grpWinterItems.Controls.Add(Me.Label12)
        Me.grpWinterItems.Controls.Add(Me.Label13)
        Me.grpWinterItems.Controls.Add(Me.Label20)
        Me.grpWinterItems.Controls.Add(Me.Label21)
        Me.grpWinterItems.Location = New System.Drawing.Point(12, 12)
        Me.grpWinterItems.Name = "grpWinterItems"
        Me.grpWinterItems.Size = New System.Drawing.Size(424, 364)
        Me.grpWinterItems.TabIndex = 91
        Me.grpWinterItems.TabStop = False
        Me.grpWinterItems.Text = "Winter Clothing"
        Me.grpWinterItems.Visible = False
        '
        'btnSummerItems
        '
        Me.btnSummerItems.BackColor = System.Drawing.SystemColors.ButtonFace
        Me.btnSummerItems.Location = New System.Drawing.Point(335, 301)
        Me.btnSummerItems.Name = "btnSummerItems"
        Me.btnSummerItems.Size = New System.Drawing.Size(75, 23)
        Me.btnSummerItems.TabIndex = 121
        Me.btnSummerItems.Text = "Summer"
        Me.btnSummerItems.UseVisualStyleBackColor = False
        '
        'btnWinterItemsSubmit
        '
        Me.btnWinterItemsSubmit.BackColor = System.Drawing.SystemColors.ButtonFace
        Me.btnWinterItemsSubmit.Location = New System.Drawing.Point(335, 330)
        Me.btnWinterItemsSubmit.Name = "btnWinterItemsSubmit"
        Me.btnWinterItemsSubmit.Size = New System.Drawing.Size(75, 23)
        Me.btnWinterItemsSubmit.TabIndex = 120
        Me.btnWinterItemsSubmit.Text = "Submit"
        Me.btnWinterItemsSubmit.UseVisualStyleBackColor = False
        '
        'btnWinterItemsBack
        '
        Me.btnWinterItemsBack.BackColor = System.Drawing.SystemColors.ButtonFace
        Me.btnWinterItemsBack.Location = New System.Drawing.Point(179, 330)
        Me.btnWinterItemsBack.Name = "btnWinterItemsBack"
        Me.btnWinterItemsBack.Size = New System.Drawing.Size(75, 23)
        Me.btnWinterItemsBack.TabIndex = 119
        Me.btnWinterItemsBack.Text = "Back"
        Me.btnWinterItemsBack.UseVisualStyleBackColor = False
        '
        'cboCoat
        '
        Me.cboCoat.FormattingEnabled = True
        Me.cboCoat.Items.AddRange(New Object() {"Heavy", "Light"})
        Me.cboCoat.Location = New System.Drawing.Point(98, 146)
        Me.cboCoat.Name = "cboCoat"
        Me.cboCoat.Size = New System.Drawing.Size(121, 21)
        Me.cboCoat.TabIndex = 118
        '
        'cboScarf
        '
        Me.cboScarf.FormattingEnabled = True
        Me.cboScarf.Items.AddRange(New Object() {"Infinity", "Normal"})
        Me.cboScarf.Location = New System.Drawing.Point(98, 119)
        Me.cboScarf.Name = "cboScarf"
        Me.cboScarf.Size = New System.Drawing.Size(121, 21)
        Me.cboScarf.TabIndex = 117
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
        'cboCoatSize
        '
        Me.cboCoatSize.FormattingEnabled = True
        Me.cboCoatSize.Items.AddRange(New Object() {"XL", "L", "M", "S"})
        Me.cboCoatSize.Location = New System.Drawing.Point(271, 147)
        Me.cboCoatSize.Name = "cboCoatSize"
        Me.cboCoatSize.Size = New System.Drawing.Size(121, 21)
        Me.cboCoatSize.TabIndex = 113
        '
        'cboSocksSize
        '
        Me.cboSocksSize.FormattingEnabled = True
        Me.cboSocksSize.Items.AddRange(New Object() {"3-8", "9-15"})
        Me.cboSocksSize.Location = New System.Drawing.Point(271, 174)
        Me.cboSocksSize.Name = "cboSocksSize"
        Me.cboSocksSize.Size = New System.Drawing.Size(121, 21)
        Me.cboSocksSize.TabIndex = 112
        '
        'cboScarfSize
        '
        Me.cboScarfSize.FormattingEnabled = True
        Me.cboScarfSize.Items.AddRange(New Object() {"Long", "Medium", "Short"})
        Me.cboScarfSize.Location = New System.Drawing.Point(271, 119)
        Me.cboScarfSize.Name = "cboScarfSize"
        Me.cboScarfSize.Size = New System.Drawing.Size(121, 21)
        Me.cboScarfSize.TabIndex = 111
        '
        'cboSocks
        '
        Me.cboSocks.FormattingEnabled = True
        Me.cboSocks.Items.AddRange(New Object() {"Tall Socks", "Short Socks"})
        Me.cboSocks.Location = New System.Drawing.Point(98, 173)
        Me.cboSocks.Name = "cboSocks"
        Me.cboSocks.Size = New System.Drawing.Size(121, 21)
        Me.cboSocks.TabIndex = 110
        '
        'cboHat
        '
        Me.cboHat.FormattingEnabled = True
        Me.cboHat.Items.AddRange(New Object() {"Skull Cap"})
        Me.cboHat.Location = New System.Drawing.Point(98, 65)
        Me.cboHat.Name = "cboHat"
        Me.cboHat.Size = New System.Drawing.Size(121, 21)
        Me.cboHat.TabIndex = 109
        Me.cboHat.TabStop = False
        '
        'cboLongJohns
        '
        Me.cboLongJohns.FormattingEnabled = True
        Me.cboLongJohns.Items.AddRange(New Object() {"Long Johns"})
        Me.cboLongJohns.Location = New System.Drawing.Point(98, 38)
        Me.cboLongJohns.Name = "cboLongJohns"
        Me.cboLongJohns.Size = New System.Drawing.Size(121, 21)
        Me.cboLongJohns.TabIndex = 108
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
        'cboHatSize
        '
        Me.cboHatSize.FormattingEnabled = True
        Me.cboHatSize.Items.AddRange(New Object() {"L", "M", "S"})
        Me.cboHatSize.Location = New System.Drawing.Point(271, 66)
        Me.cboHatSize.Name = "cboHatSize"
        Me.cboHatSize.Size = New System.Drawing.Size(121, 21)
        Me.cboHatSize.TabIndex = 104
        '
        'cboGlovesSize
        '
        Me.cboGlovesSize.FormattingEnabled = True
        Me.cboGlovesSize.Items.AddRange(New Object() {"L", "M", "S"})
        Me.cboGlovesSize.Location = New System.Drawing.Point(271, 92)
        Me.cboGlovesSize.Name = "cboGlovesSize"
        Me.cboGlovesSize.Size = New System.Drawing.Size(121, 21)
        Me.cboGlovesSize.TabIndex = 103
        '
        'cboLongJohnsSize
        '
        Me.cboLongJohnsSize.FormattingEnabled = True
        Me.cboLongJohnsSize.Items.AddRange(New Object() {"XL", "L", "M", "S"})
        Me.cboLongJohnsSize.Location = New System.Drawing.Point(271, 38)
        Me.cboLongJohnsSize.Name = "cboLongJohnsSize"
        Me.cboLongJohnsSize.Size = New System.Drawing.Size(121, 21)
        Me.cboLongJohnsSize.TabIndex = 102
        '
        'cboGloves
        '
        Me.cboGloves.FormattingEnabled = True
        Me.cboGloves.Items.AddRange(New Object() {"Waterproof", "Cloth"})
        Me.cboGloves.Location = New System.Drawing.Point(98, 92)
        Me.cboGloves.Name = "cboGloves"
        Me.cboGloves.Size = New System.Drawing.Size(121, 21)
        Me.cboGloves.TabIndex = 101
        '
        'Label10
        '
        Me.Label10.AutoSize = True
        Me.Label10.Location = New System.Drawing.Point(52, 177)
        Me.Label10.Name = "Label10"
        Me.Label10.Size = New System.Drawing.Size(40, 13)
        Me.Label10.TabIndex = 100
        Me.Label10.Text = "Socks:"
        '
        'Label11
        '
        Me.Label11.AutoSize = True
        Me.Label11.Location = New System.Drawing.Point(60, 151)
        Me.Label11.Name = "Label11"
        Me.Label11.Size = New System.Drawing.Size(32, 13)
        Me.Label11.TabIndex = 99
        Me.Label11.Text = "Coat:"
        '
        'Label12
        '
        Me.Label12.AutoSize = True
        Me.Label12.Location = New System.Drawing.Point(57, 123)
        Me.Label12.Name = "Label12"
        Me.Label12.Size = New System.Drawing.Size(35, 13)
        Me.Label12.TabIndex = 98
        Me.Label12.Text = "Scarf:"
        '
        'Label13
        '
        Me.Label13.AutoSize = True
        Me.Label13.Location = New System.Drawing.Point(49, 96)
        Me.Label13.Name = "Label13"
        Me.Label13.Size = New System.Drawing.Size(43, 13)
        Me.Label13.TabIndex = 97
        Me.Label13.Text = "Gloves:"
        '
        'Label20
        '
        Me.Label20.AutoSize = True
        Me.Label20.Location = New System.Drawing.Point(65, 70)
        Me.Label20.Name = "Label20"
        Me.Label20.Size = New System.Drawing.Size(27, 13)
        Me.Label20.TabIndex = 96
        Me.Label20.Text = "Hat:"
        '
        'Label21
        '
        Me.Label21.AutoSize = True
        Me.Label21.Location = New System.Drawing.Point(27, 42)
        Me.Label21.Name = "Label21"
        Me.Label21.Size = New System.Drawing.Size(65, 13)
        Me.Label21.TabIndex = 95
        Me.Label21.Text = "Long Johns:"
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.Location = New System.Drawing.Point(235, 209)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(30, 13)
        Me.Label2.TabIndex = 125
        Me.Label2.Text = "Size:"
        '
        'cboBeltSize
        '
        Me.cboBeltSize.FormattingEnabled = True
        Me.cboBeltSize.Items.AddRange(New Object() {"27", "28", "29", "30", "31", "32", "33", "34", "36", "38", "40", "42", "44"})
        Me.cboBeltSize.Location = New System.Drawing.Point(271, 202)
        Me.cboBeltSize.Name = "cboBeltSize"
        Me.cboBeltSize.Size = New System.Drawing.Size(121, 21)
        Me.cboBeltSize.TabIndex = 124
        '
        'cboBelt
        '
        Me.cboBelt.FormattingEnabled = True
        Me.cboBelt.Items.AddRange(New Object() {"Brown", "Black"})
        Me.cboBelt.Location = New System.Drawing.Point(98, 201)
        Me.cboBelt.Name = "cboBelt"
        Me.cboBelt.Size = New System.Drawing.Size(121, 21)
        Me.cboBelt.TabIndex = 123
        '
        'Label22
        '
        Me.Label22.AutoSize = True
        Me.Label22.Location = New System.Drawing.Point(64, 205)
        Me.Label22.Name = "Label22"
        Me.Label22.Size = New System.Drawing.Size(28, 13)
        Me.Label22.TabIndex = 122
        Me.Label22.Text = "Belt:"
        Me.Label22.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'cboBeltSummerSize
        '
        Me.cboBeltSummerSize.FormattingEnabled = True
        Me.cboBeltSummerSize.Items.AddRange(New Object() {"27", "28", "29", "30", "31", "32", "33", "34", "36", "38", "40", "42", "44"})
        Me.cboBeltSummerSize.Location = New System.Drawing.Point(265, 142)
        Me.cboBeltSummerSize.Name = "cboBeltSummerSize"
        Me.cboBeltSummerSize.Size = New System.Drawing.Size(121, 21)
        Me.cboBeltSummerSize.TabIndex = 117
        '
        'Label25
        '
        Me.Label25.AutoSize = True
        Me.Label25.Location = New System.Drawing.Point(229, 145)
        Me.Label25.Name = "Label25"
        Me.Label25.Size = New System.Drawing.Size(30, 13)
        Me.Label25.TabIndex = 116
        Me.Label25.Text = "Size:"
        '
        'cboBeltSummer
        '
        Me.cboBeltSummer.FormattingEnabled = True
        Me.cboBeltSummer.Items.AddRange(New Object() {"Brown", "Black"})
        Me.cboBeltSummer.Location = New System.Drawing.Point(79, 142)
        Me.cboBeltSummer.Name = "cboBeltSummer"
        Me.cboBeltSummer.Size = New System.Drawing.Size(121, 21)
        Me.cboBeltSummer.TabIndex = 115
        '
        'Label26
        '
        Me.Label26.AutoSize = True
        Me.Label26.Location = New System.Drawing.Point(46, 145)
        Me.Label26.Name = "Label26"
        Me.Label26.Size = New System.Drawing.Size(28, 13)
        Me.Label26.TabIndex = 114
        Me.Label26.Text = "Belt:"
        '
        'cboHatSummerSize
        '
        Me.cboHatSummerSize.FormattingEnabled = True
        Me.cboHatSummerSize.Items.AddRange(New Object() {"L", "M", "S"})
        Me.cboHatSummerSize.Location = New System.Drawing.Point(265, 170)
        Me.cboHatSummerSize.Name = "cboHatSummerSize"
        Me.cboHatSummerSize.Size = New System.Drawing.Size(121, 21)
        Me.cboHatSummerSize.TabIndex = 121
        '
        'Label27
        '
        Me.Label27.AutoSize = True
        Me.Label27.Location = New System.Drawing.Point(229, 173)
        Me.Label27.Name = "Label27"
        Me.Label27.Size = New System.Drawing.Size(30, 13)
        Me.Label27.TabIndex = 120
        Me.Label27.Text = "Size:"
        '
        'cboHatSummer
        '
        Me.cboHatSummer.FormattingEnabled = True
        Me.cboHatSummer.Items.AddRange(New Object() {"Ball Cap"})
        Me.cboHatSummer.Location = New System.Drawing.Point(79, 170)
        Me.cboHatSummer.Name = "cboHatSummer"
        Me.cboHatSummer.Size = New System.Drawing.Size(121, 21)
        Me.cboHatSummer.TabIndex = 119
        '
        'Label28
        '
        Me.Label28.AutoSize = True
        Me.Label28.Location = New System.Drawing.Point(47, 173)
        Me.Label28.Name = "Label28"
        Me.Label28.Size = New System.Drawing.Size(27, 13)
        Me.Label28.TabIndex = 118
        Me.Label28.Text = "Hat:"
        '
        'cboShortsSize
        '
        Me.cboShortsSize.FormattingEnabled = True
        Me.cboShortsSize.Items.AddRange(New Object() {"27", "28", "29", "30", "31", "32", "33", "34", "36", "38", "40", "42", "44"})
        Me.cboShortsSize.Location = New System.Drawing.Point(265, 198)
        Me.cboShortsSize.Name = "cboShortsSize"
        Me.cboShortsSize.Size = New System.Drawing.Size(121, 21)
        Me.cboShortsSize.TabIndex = 125
        '
        'Label29
        '
        Me.Label29.AutoSize = True
        Me.Label29.Location = New System.Drawing.Point(229, 201)
        Me.Label29.Name = "Label29"
        Me.Label29.Size = New System.Drawing.Size(30, 13)
        Me.Label29.TabIndex = 124
        Me.Label29.Text = "Size:"
        '
        'cboShorts
        '
        Me.cboShorts.FormattingEnabled = True
        Me.cboShorts.Items.AddRange(New Object() {"Shorts"})
        Me.cboShorts.Location = New System.Drawing.Point(79, 198)
        Me.cboShorts.Name = "cboShorts"
        Me.cboShorts.Size = New System.Drawing.Size(121, 21)
        Me.cboShorts.TabIndex = 123
        '
        'Label30
        '
        Me.Label30.AutoSize = True
        Me.Label30.Location = New System.Drawing.Point(34, 201)
        Me.Label30.Name = "Label30"
        Me.Label30.Size = New System.Drawing.Size(40, 13)
        Me.Label30.TabIndex = 122
        Me.Label30.Text = "Shorts:"
        '
        'FrmClothingItems
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.SystemColors.GradientActiveCaption
        Me.ClientSize = New System.Drawing.Size(448, 388)
        Me.Controls.Add(Me.grpWinterItems)
        Me.Controls.Add(Me.grpSummerItems)
        Me.Name = "FrmClothingItems"
        Me.Text = "Clothing Items"
        Me.grpSummerItems.ResumeLayout(False)
        Me.grpSummerItems.PerformLayout()
        Me.grpWinterItems.ResumeLayout(False)
        Me.grpWinterItems.PerformLayout()
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents grpSummerItems As System.Windows.Forms.GroupBox
    Friend WithEvents btnWinterItems As System.Windows.Forms.Button
    Friend WithEvents btnSummerItemsSubmit As System.Windows.Forms.Button
    Friend WithEvents btnSummerItemsBack As System.Windows.Forms.Button
    Friend WithEvents cboPants As System.Windows.Forms.ComboBox
    Friend WithEvents cboShirt As System.Windows.Forms.ComboBox
    Friend WithEvents Label7 As System.Windows.Forms.Label
    Friend WithEvents Label6 As System.Windows.Forms.Label
    Friend WithEvents Label5 As System.Windows.Forms.Label
    Friend WithEvents cboPantsSize As System.Windows.Forms.ComboBox
    Friend WithEvents cboShoesSize As System.Windows.Forms.ComboBox
    Friend WithEvents cboShirtSize As System.Windows.Forms.ComboBox
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents cboShoes As System.Windows.Forms.ComboBox
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents Label8 As System.Windows.Forms.Label
    Friend WithEvents Label9 As System.Windows.Forms.Label
    Friend WithEvents grpWinterItems As System.Windows.Forms.GroupBox
    Friend WithEvents btnSummerItems As System.Windows.Forms.Button
    Friend WithEvents btnWinterItemsSubmit As System.Windows.Forms.Button
    Friend WithEvents btnWinterItemsBack As System.Windows.Forms.Button
    Friend WithEvents cboCoat As System.Windows.Forms.ComboBox
    Friend WithEvents cboScarf As System.Windows.Forms.ComboBox
    Friend WithEvents Label17 As System.Windows.Forms.Label
    Friend WithEvents Label18 As System.Windows.Forms.Label
    Friend WithEvents Label19 As System.Windows.Forms.Label
    Friend WithEvents cboCoatSize As System.Windows.Forms.ComboBox
    Friend WithEvents cboSocksSize As System.Windows.Forms.ComboBox
    Friend WithEvents cboScarfSize As System.Windows.Forms.ComboBox
    Friend WithEvents cboSocks As System.Windows.Forms.ComboBox
    Friend WithEvents cboHat As System.Windows.Forms.ComboBox
    Friend WithEvents cboLongJohns As System.Windows.Forms.ComboBox
    Friend WithEvents Label14 As System.Windows.Forms.Label
    Friend WithEvents Label15 As System.Windows.Forms.Label
    Friend WithEvents Label16 As System.Windows.Forms.Label
    Friend WithEvents cboHatSize As System.Windows.Forms.ComboBox
    Friend WithEvents cboGlovesSize As System.Windows.Forms.ComboBox
    Friend WithEvents cboLongJohnsSize As System.Windows.Forms.ComboBox
    Friend WithEvents cboGloves As System.Windows.Forms.ComboBox
    Friend WithEvents Label10 As System.Windows.Forms.Label
    Friend WithEvents Label11 As System.Windows.Forms.Label
    Friend WithEvents Label12 As System.Windows.Forms.Label
    Friend WithEvents Label13 As System.Windows.Forms.Label
    Friend WithEvents Label20 As System.Windows.Forms.Label
    Friend WithEvents Label21 As System.Windows.Forms.Label
    Friend WithEvents cboSocksSizeSummer As System.Windows.Forms.ComboBox
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents cboSocksSummer As System.Windows.Forms.ComboBox
    Friend WithEvents cboShortsSize As System.Windows.Forms.ComboBox
    Friend WithEvents Label29 As System.Windows.Forms.Label
    Friend WithEvents cboShorts As System.Windows.Forms.ComboBox
    Friend WithEvents Label30 As System.Windows.Forms.Label
    Friend WithEvents cboHatSummerSize As System.Windows.Forms.ComboBox
    Friend WithEvents Label27 As System.Windows.Forms.Label
    Friend WithEvents cboHatSummer As System.Windows.Forms.ComboBox
    Friend WithEvents Label28 As System.Windows.Forms.Label
    Friend WithEvents cboBeltSummerSize As System.Windows.Forms.ComboBox
    Friend WithEvents Label25 As System.Windows.Forms.Label
    Friend WithEvents cboBeltSummer As System.Windows.Forms.ComboBox
    Friend WithEvents Label26 As System.Windows.Forms.Label
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents cboBeltSize As System.Windows.Forms.ComboBox
    Friend WithEvents cboBelt As System.Windows.Forms.ComboBox
    Friend WithEvents Label22 As System.Windows.Forms.Label
End Class
