Partial Public Class ACCalcMainForm
    Inherits System.Windows.Forms.Form

#Region " Windows Form Designer generated code "

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  Do not modify it
    'using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> Private Sub InitializeComponentPart5()
        '
        'Label194
        '
        Me.Label194.Text = "Yoshi's Essence"
        '
        'Label195
        '
        Me.Label195.Location = New System.Drawing.Point(24, 272)
        Me.Label195.Name = "Label195"
        Me.Label195.Size = New System.Drawing.Size(163, 19)
        Me.Label195.TabIndex = 841
        Me.Label195.Text = "Jibril's Essence"
        '
        'Label196
        '
        Me.Label196.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label196.Location = New System.Drawing.Point(24, 240)
        Me.Label196.Name = "Label196"
        Me.Label196.Size = New System.Drawing.Size(163, 18)
        Me.Label196.TabIndex = 840
        Me.Label196.Text = "Single Use Augs"
        '
        'TextBox30
        '
        Me.TextBox30.Location = New System.Drawing.Point(488, 144)
        Me.TextBox30.Name = "TextBox30"
        Me.TextBox30.ReadOnly = True
        Me.TextBox30.Size = New System.Drawing.Size(67, 22)
        Me.TextBox30.TabIndex = 839
        Me.TextBox30.Text = "3"
        Me.TextBox30.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TextBox33
        '
        Me.TextBox33.Location = New System.Drawing.Point(336, 144)
        Me.TextBox33.Name = "TextBox33"
        Me.TextBox33.ReadOnly = True
        Me.TextBox33.Size = New System.Drawing.Size(134, 22)
        Me.TextBox33.TabIndex = 837
        Me.TextBox33.Text = "2000000000"
        Me.TextBox33.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TextBox34
        '
        Me.TextBox34.Location = New System.Drawing.Point(200, 144)
        Me.TextBox34.Name = "TextBox34"
        Me.TextBox34.ReadOnly = True
        Me.TextBox34.Size = New System.Drawing.Size(134, 22)
        Me.TextBox34.TabIndex = 836
        Me.TextBox34.Text = "-5/-10 Items/No Drop"
        Me.TextBox34.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label184
        '
        Me.Label184.Location = New System.Drawing.Point(24, 144)
        Me.Label184.Name = "Label184"
        Me.Label184.Size = New System.Drawing.Size(163, 18)
        Me.Label184.TabIndex = 835
        Me.Label184.Text = "Clutch of the Miser"
        '
        'TextBox35
        '
        Me.TextBox35.Location = New System.Drawing.Point(488, 96)
        Me.TextBox35.Name = "TextBox35"
        Me.TextBox35.ReadOnly = True
        Me.TextBox35.Size = New System.Drawing.Size(67, 22)
        Me.TextBox35.TabIndex = 834
        Me.TextBox35.Text = "5"
        Me.TextBox35.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TextBox37
        '
        Me.TextBox37.Location = New System.Drawing.Point(336, 96)
        Me.TextBox37.Name = "TextBox37"
        Me.TextBox37.ReadOnly = True
        Me.TextBox37.Size = New System.Drawing.Size(134, 22)
        Me.TextBox37.TabIndex = 832
        Me.TextBox37.Text = "1000000000"
        Me.TextBox37.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TextBox38
        '
        Me.TextBox38.Location = New System.Drawing.Point(200, 96)
        Me.TextBox38.Name = "TextBox38"
        Me.TextBox38.ReadOnly = True
        Me.TextBox38.Size = New System.Drawing.Size(134, 22)
        Me.TextBox38.TabIndex = 831
        Me.TextBox38.Text = "+20% Spell Duration"
        Me.TextBox38.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label185
        '
        Me.Label185.Location = New System.Drawing.Point(24, 96)
        Me.Label185.Name = "Label185"
        Me.Label185.Size = New System.Drawing.Size(163, 18)
        Me.Label185.TabIndex = 830
        Me.Label185.Text = "Archmage's Endurance"
        '
        'TextBox26
        '
        Me.TextBox26.Location = New System.Drawing.Point(488, 168)
        Me.TextBox26.Name = "TextBox26"
        Me.TextBox26.ReadOnly = True
        Me.TextBox26.Size = New System.Drawing.Size(67, 22)
        Me.TextBox26.TabIndex = 829
        Me.TextBox26.Text = "2"
        Me.TextBox26.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TextBox28
        '
        Me.TextBox28.Location = New System.Drawing.Point(336, 168)
        Me.TextBox28.Name = "TextBox28"
        Me.TextBox28.ReadOnly = True
        Me.TextBox28.Size = New System.Drawing.Size(134, 22)
        Me.TextBox28.TabIndex = 827
        Me.TextBox28.Text = "1000000000"
        Me.TextBox28.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TextBox29
        '
        Me.TextBox29.Location = New System.Drawing.Point(200, 168)
        Me.TextBox29.Name = "TextBox29"
        Me.TextBox29.ReadOnly = True
        Me.TextBox29.Size = New System.Drawing.Size(134, 22)
        Me.TextBox29.TabIndex = 826
        Me.TextBox29.Text = "2x/3x Regen Rate"
        Me.TextBox29.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label183
        '
        Me.Label183.Location = New System.Drawing.Point(24, 168)
        Me.Label183.Name = "Label183"
        Me.Label183.Size = New System.Drawing.Size(163, 18)
        Me.Label183.TabIndex = 825
        Me.Label183.Text = "Innate Renewal"
        '
        'TextBox21
        '
        Me.TextBox21.Location = New System.Drawing.Point(488, 120)
        Me.TextBox21.Name = "TextBox21"
        Me.TextBox21.ReadOnly = True
        Me.TextBox21.Size = New System.Drawing.Size(67, 22)
        Me.TextBox21.TabIndex = 824
        Me.TextBox21.Text = "5"
        Me.TextBox21.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TextBox23
        '
        Me.TextBox23.Location = New System.Drawing.Point(336, 120)
        Me.TextBox23.Name = "TextBox23"
        Me.TextBox23.ReadOnly = True
        Me.TextBox23.Size = New System.Drawing.Size(134, 22)
        Me.TextBox23.TabIndex = 822
        Me.TextBox23.Text = "1000000000"
        Me.TextBox23.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TextBox25
        '
        Me.TextBox25.Location = New System.Drawing.Point(200, 120)
        Me.TextBox25.Name = "TextBox25"
        Me.TextBox25.ReadOnly = True
        Me.TextBox25.Size = New System.Drawing.Size(134, 22)
        Me.TextBox25.TabIndex = 821
        Me.TextBox25.Text = "+20% Carry Burden"
        Me.TextBox25.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label181
        '
        Me.Label181.Location = New System.Drawing.Point(24, 120)
        Me.Label181.Name = "Label181"
        Me.Label181.Size = New System.Drawing.Size(163, 19)
        Me.Label181.TabIndex = 820
        Me.Label181.Text = "Might of the Seventh Mule"
        '
        'TextBox19
        '
        Me.TextBox19.Location = New System.Drawing.Point(488, 72)
        Me.TextBox19.Name = "TextBox19"
        Me.TextBox19.ReadOnly = True
        Me.TextBox19.Size = New System.Drawing.Size(67, 22)
        Me.TextBox19.TabIndex = 819
        Me.TextBox19.Text = "2"
        Me.TextBox19.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label182
        '
        Me.Label182.Location = New System.Drawing.Point(490, 18)
        Me.Label182.Name = "Label182"
        Me.Label182.Size = New System.Drawing.Size(67, 19)
        Me.Label182.TabIndex = 816
        Me.Label182.Text = "Max"
        Me.Label182.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'TextBox18
        '
        Me.TextBox18.Location = New System.Drawing.Point(488, 48)
        Me.TextBox18.Name = "TextBox18"
        Me.TextBox18.ReadOnly = True
        Me.TextBox18.Size = New System.Drawing.Size(67, 22)
        Me.TextBox18.TabIndex = 815
        Me.TextBox18.Text = "10"
        Me.TextBox18.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TextBox24
        '
        Me.TextBox24.Location = New System.Drawing.Point(336, 72)
        Me.TextBox24.Name = "TextBox24"
        Me.TextBox24.ReadOnly = True
        Me.TextBox24.Size = New System.Drawing.Size(134, 22)
        Me.TextBox24.TabIndex = 814
        Me.TextBox24.Text = "2000000000"
        Me.TextBox24.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TextBox31
        '
        Me.TextBox31.Location = New System.Drawing.Point(200, 72)
        Me.TextBox31.Name = "TextBox31"
        Me.TextBox31.ReadOnly = True
        Me.TextBox31.Size = New System.Drawing.Size(134, 22)
        Me.TextBox31.TabIndex = 803
        Me.TextBox31.Text = "+10% Attack Protect"
        Me.TextBox31.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label189
        '
        Me.Label189.Location = New System.Drawing.Point(24, 72)
        Me.Label189.Name = "Label189"
        Me.Label189.Size = New System.Drawing.Size(168, 18)
        Me.Label189.TabIndex = 798
        Me.Label189.Text = "Any Attack Protect"
        '
        'Label180
        '
        Me.Label180.Location = New System.Drawing.Point(557, 18)
        Me.Label180.Name = "Label180"
        Me.Label180.Size = New System.Drawing.Size(67, 19)
        Me.Label180.TabIndex = 796
        Me.Label180.Text = "Current"
        Me.Label180.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'TextBox15
        '
        Me.TextBox15.Location = New System.Drawing.Point(336, 48)
        Me.TextBox15.Name = "TextBox15"
        Me.TextBox15.ReadOnly = True
        Me.TextBox15.Size = New System.Drawing.Size(134, 22)
        Me.TextBox15.TabIndex = 497
        Me.TextBox15.Text = "500000"
        Me.TextBox15.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label176
        '
        Me.Label176.Location = New System.Drawing.Point(336, 18)
        Me.Label176.Name = "Label176"
        Me.Label176.Size = New System.Drawing.Size(134, 19)
        Me.Label176.TabIndex = 496
        Me.Label176.Text = "Cost"
        Me.Label176.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'TextBox16
        '
        Me.TextBox16.Location = New System.Drawing.Point(200, 48)
        Me.TextBox16.Name = "TextBox16"
        Me.TextBox16.ReadOnly = True
        Me.TextBox16.Size = New System.Drawing.Size(134, 22)
        Me.TextBox16.TabIndex = 495
        Me.TextBox16.Text = "+5 Base Attribute"
        Me.TextBox16.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label177
        '
        Me.Label177.Location = New System.Drawing.Point(202, 18)
        Me.Label177.Name = "Label177"
        Me.Label177.Size = New System.Drawing.Size(134, 19)
        Me.Label177.TabIndex = 494
        Me.Label177.Text = "Effect"
        Me.Label177.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label178
        '
        Me.Label178.Location = New System.Drawing.Point(24, 48)
        Me.Label178.Name = "Label178"
        Me.Label178.Size = New System.Drawing.Size(163, 19)
        Me.Label178.TabIndex = 493
        Me.Label178.Text = "Any Attribute Aug"
        '
        'Label179
        '
        Me.Label179.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label179.Location = New System.Drawing.Point(29, 18)
        Me.Label179.Name = "Label179"
        Me.Label179.Size = New System.Drawing.Size(163, 19)
        Me.Label179.TabIndex = 492
        Me.Label179.Text = "Multiple Use Augs"
        '
        'TinkerTab
        '
        Me.TinkerTab.Controls.Add(Me.SalvageDescriptionListBoxTinkerTab)
        Me.TinkerTab.Controls.Add(Me.Label267)
        Me.TinkerTab.Controls.Add(Me.ImbueBoxTinkerTab)
        Me.TinkerTab.Controls.Add(Me.DiffBoxTinkerTab)
        Me.TinkerTab.Controls.Add(Me.ItemWorkBoxTinkerTab)
        Me.TinkerTab.Controls.Add(Me.Label251)
        Me.TinkerTab.Controls.Add(Me.Label241)
        Me.TinkerTab.Controls.Add(Me.Label242)
        Me.TinkerTab.Controls.Add(Me.Label243)
        Me.TinkerTab.Controls.Add(Me.Label244)
        Me.TinkerTab.Controls.Add(Me.Label245)
        Me.TinkerTab.Controls.Add(Me.Label246)
        Me.TinkerTab.Controls.Add(Me.Label247)
        Me.TinkerTab.Controls.Add(Me.Label248)
        Me.TinkerTab.Controls.Add(Me.Label249)
        Me.TinkerTab.Controls.Add(Me.Label250)
        Me.TinkerTab.Controls.Add(Me.SalvageDescriptionBoxTinkerTab)
        Me.TinkerTab.Controls.Add(Me.Label202)
        Me.TinkerTab.Controls.Add(Me.Label239)
        Me.TinkerTab.Controls.Add(Me.Label240)
        Me.TinkerTab.Controls.Add(Me.Label235)
        Me.TinkerTab.Controls.Add(Me.Label236)
        Me.TinkerTab.Controls.Add(Me.Label237)
        Me.TinkerTab.Controls.Add(Me.Label238)
        Me.TinkerTab.Controls.Add(Me.Label233)
        Me.TinkerTab.Controls.Add(Me.Label234)
        Me.TinkerTab.Controls.Add(Me.Label265)
        Me.TinkerTab.Controls.Add(Me.Label264)
        Me.TinkerTab.Controls.Add(Me.Label262)
        Me.TinkerTab.Controls.Add(Me.Label263)
        Me.TinkerTab.Controls.Add(Me.Label261)
        Me.TinkerTab.Controls.Add(Me.Label260)
        Me.TinkerTab.Controls.Add(Me.Label203)
        Me.TinkerTab.Controls.Add(Me.Label259)
        Me.TinkerTab.Controls.Add(Me.Label232)
        Me.TinkerTab.Controls.Add(Me.Label253)
        Me.TinkerTab.Controls.Add(Me.Label254)
        Me.TinkerTab.Controls.Add(Me.Label255)
        Me.TinkerTab.Controls.Add(Me.Label256)
        Me.TinkerTab.Controls.Add(Me.Label257)
        Me.TinkerTab.Controls.Add(Me.Label258)
        Me.TinkerTab.Controls.Add(Me.Label231)
        Me.TinkerTab.Controls.Add(Me.Label227)
        Me.TinkerTab.Controls.Add(Me.Label228)
        Me.TinkerTab.Controls.Add(Me.Label229)
        Me.TinkerTab.Controls.Add(Me.Label230)
        Me.TinkerTab.Controls.Add(Me.Label223)
        Me.TinkerTab.Controls.Add(Me.Label224)
        Me.TinkerTab.Controls.Add(Me.Label225)
        Me.TinkerTab.Controls.Add(Me.Label226)
        Me.TinkerTab.Controls.Add(Me.Label219)
        Me.TinkerTab.Controls.Add(Me.Label220)
        Me.TinkerTab.Controls.Add(Me.Label221)
        Me.TinkerTab.Controls.Add(Me.Label222)
        Me.TinkerTab.Controls.Add(Me.Label215)
        Me.TinkerTab.Controls.Add(Me.Label216)
        Me.TinkerTab.Controls.Add(Me.Label217)
        Me.TinkerTab.Controls.Add(Me.Label218)
        Me.TinkerTab.Controls.Add(Me.Label214)
        Me.TinkerTab.Controls.Add(Me.Label213)
        Me.TinkerTab.Controls.Add(Me.Label212)
        Me.TinkerTab.Controls.Add(Me.Label211)
        Me.TinkerTab.Controls.Add(Me.Label210)
        Me.TinkerTab.Controls.Add(Me.BaseSkillBoxTinkerTab)
        Me.TinkerTab.Controls.Add(Me.BrillianceCheckTinkerTab)
        Me.TinkerTab.Controls.Add(Me.Label209)
        Me.TinkerTab.Controls.Add(Me.Label208)
        Me.TinkerTab.Controls.Add(Me.Label207)
        Me.TinkerTab.Controls.Add(Me.Label206)
        Me.TinkerTab.Controls.Add(Me.Label205)
        Me.TinkerTab.Controls.Add(Me.Label204)
        Me.TinkerTab.Location = New System.Drawing.Point(4, 25)
        Me.TinkerTab.Name = "TinkerTab"
        Me.TinkerTab.Size = New System.Drawing.Size(1192, 747)
        Me.TinkerTab.TabIndex = 5
        Me.TinkerTab.Text = "Tinkering"
        '
        'SalvageDescriptionListBoxTinkerTab
        '
        Me.SalvageDescriptionListBoxTinkerTab.ItemHeight = 16
        Me.SalvageDescriptionListBoxTinkerTab.Location = New System.Drawing.Point(288, 40)
        Me.SalvageDescriptionListBoxTinkerTab.Name = "SalvageDescriptionListBoxTinkerTab"
        Me.SalvageDescriptionListBoxTinkerTab.Size = New System.Drawing.Size(136, 68)
        Me.SalvageDescriptionListBoxTinkerTab.TabIndex = 154
        '
        'Label267
        '
        Me.Label267.Location = New System.Drawing.Point(248, 120)
        Me.Label267.Name = "Label267"
        Me.Label267.Size = New System.Drawing.Size(32, 24)
        Me.Label267.TabIndex = 153
        Me.Label267.Text = "Diff"
        Me.Label267.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'ImbueBoxTinkerTab
        '
        Me.ImbueBoxTinkerTab.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.ImbueBoxTinkerTab.Location = New System.Drawing.Point(368, 120)
        Me.ImbueBoxTinkerTab.Name = "ImbueBoxTinkerTab"
        Me.ImbueBoxTinkerTab.Size = New System.Drawing.Size(56, 22)
        Me.ImbueBoxTinkerTab.TabIndex = 152
        Me.ImbueBoxTinkerTab.Text = "Imbue"
        Me.ImbueBoxTinkerTab.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.ImbueBoxTinkerTab.Visible = False
        '
        'DiffBoxTinkerTab
        '
        Me.DiffBoxTinkerTab.Location = New System.Drawing.Point(288, 120)
        Me.DiffBoxTinkerTab.Name = "DiffBoxTinkerTab"
        Me.DiffBoxTinkerTab.Size = New System.Drawing.Size(56, 22)
        Me.DiffBoxTinkerTab.TabIndex = 151
        Me.DiffBoxTinkerTab.Text = ""
        Me.DiffBoxTinkerTab.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'ItemWorkBoxTinkerTab
        '
        Me.ItemWorkBoxTinkerTab.Location = New System.Drawing.Point(152, 40)
        Me.ItemWorkBoxTinkerTab.Name = "ItemWorkBoxTinkerTab"
        Me.ItemWorkBoxTinkerTab.Size = New System.Drawing.Size(56, 22)
        Me.ItemWorkBoxTinkerTab.TabIndex = 150
        Me.ItemWorkBoxTinkerTab.Text = ""
        Me.ItemWorkBoxTinkerTab.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label251
        '
        Me.Label251.Location = New System.Drawing.Point(24, 40)
        Me.Label251.Name = "Label251"
        Me.Label251.Size = New System.Drawing.Size(120, 24)
        Me.Label251.TabIndex = 149
        Me.Label251.Text = "Item Workmanship"
        '
        'Label241
        '
        Me.Label241.Location = New System.Drawing.Point(16, 712)
        Me.Label241.Name = "Label241"
        Me.Label241.Size = New System.Drawing.Size(40, 24)
        Me.Label241.TabIndex = 148
        Me.Label241.Text = "10"
        Me.Label241.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'Label242
        '
        Me.Label242.Location = New System.Drawing.Point(16, 688)
        Me.Label242.Name = "Label242"
        Me.Label242.Size = New System.Drawing.Size(40, 24)
        Me.Label242.TabIndex = 147
        Me.Label242.Text = "9"
        Me.Label242.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'Label243
        '
        Me.Label243.Location = New System.Drawing.Point(16, 664)
        Me.Label243.Name = "Label243"
        Me.Label243.Size = New System.Drawing.Size(40, 24)
        Me.Label243.TabIndex = 146
        Me.Label243.Text = "8"
        Me.Label243.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'Label244
        '
        Me.Label244.Location = New System.Drawing.Point(16, 640)
        Me.Label244.Name = "Label244"
        Me.Label244.Size = New System.Drawing.Size(40, 24)
        Me.Label244.TabIndex = 145
        Me.Label244.Text = "7"
        Me.Label244.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'Label245
        '
        Me.Label245.Location = New System.Drawing.Point(16, 616)
        Me.Label245.Name = "Label245"
        Me.Label245.Size = New System.Drawing.Size(40, 24)
        Me.Label245.TabIndex = 144
        Me.Label245.Text = "6"
        Me.Label245.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'Label246
        '
        Me.Label246.Location = New System.Drawing.Point(16, 592)
        Me.Label246.Name = "Label246"
        Me.Label246.Size = New System.Drawing.Size(40, 24)
        Me.Label246.TabIndex = 143
        Me.Label246.Text = "5"
        Me.Label246.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'Label247
        '
        Me.Label247.Location = New System.Drawing.Point(16, 568)
        Me.Label247.Name = "Label247"
        Me.Label247.Size = New System.Drawing.Size(40, 24)
        Me.Label247.TabIndex = 142
        Me.Label247.Text = "4"
        Me.Label247.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'Label248
        '
        Me.Label248.Location = New System.Drawing.Point(16, 544)
        Me.Label248.Name = "Label248"
        Me.Label248.Size = New System.Drawing.Size(40, 24)
        Me.Label248.TabIndex = 141
        Me.Label248.Text = "3"
        Me.Label248.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'Label249
        '
        Me.Label249.Location = New System.Drawing.Point(16, 520)
        Me.Label249.Name = "Label249"
        Me.Label249.Size = New System.Drawing.Size(40, 24)
        Me.Label249.TabIndex = 140
        Me.Label249.Text = "2"
        Me.Label249.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'Label250
        '
        Me.Label250.Location = New System.Drawing.Point(16, 496)
        Me.Label250.Name = "Label250"
        Me.Label250.Size = New System.Drawing.Size(40, 24)
        Me.Label250.TabIndex = 139
        Me.Label250.Text = "1"
        Me.Label250.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'SalvageDescriptionBoxTinkerTab
        '
        Me.SalvageDescriptionBoxTinkerTab.Location = New System.Drawing.Point(432, 40)
        Me.SalvageDescriptionBoxTinkerTab.Name = "SalvageDescriptionBoxTinkerTab"
        Me.SalvageDescriptionBoxTinkerTab.ReadOnly = True
        Me.SalvageDescriptionBoxTinkerTab.Size = New System.Drawing.Size(496, 96)
        Me.SalvageDescriptionBoxTinkerTab.TabIndex = 138
        Me.SalvageDescriptionBoxTinkerTab.Text = ""
        '
        'Label202
        '
        Me.Label202.Location = New System.Drawing.Point(280, 16)
        Me.Label202.Name = "Label202"
        Me.Label202.Size = New System.Drawing.Size(136, 16)
        Me.Label202.TabIndex = 137
        Me.Label202.Text = "Salvage Descriptions"
        Me.Label202.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'Label239
        '
        Me.Label239.Location = New System.Drawing.Point(16, 416)
        Me.Label239.Name = "Label239"
        Me.Label239.Size = New System.Drawing.Size(40, 24)
        Me.Label239.TabIndex = 129
        Me.Label239.Text = "10"
        Me.Label239.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'Label240
        '
        Me.Label240.Location = New System.Drawing.Point(16, 392)
        Me.Label240.Name = "Label240"
        Me.Label240.Size = New System.Drawing.Size(40, 24)
        Me.Label240.TabIndex = 128
        Me.Label240.Text = "9"
        Me.Label240.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'Label235
        '
        Me.Label235.Location = New System.Drawing.Point(16, 368)
        Me.Label235.Name = "Label235"
        Me.Label235.Size = New System.Drawing.Size(40, 24)
        Me.Label235.TabIndex = 127
        Me.Label235.Text = "8"
        Me.Label235.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'Label236
        '
        Me.Label236.Location = New System.Drawing.Point(16, 344)
        Me.Label236.Name = "Label236"
        Me.Label236.Size = New System.Drawing.Size(40, 24)
        Me.Label236.TabIndex = 126
        Me.Label236.Text = "7"
        Me.Label236.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'Label237
        '
        Me.Label237.Location = New System.Drawing.Point(16, 320)
        Me.Label237.Name = "Label237"
        Me.Label237.Size = New System.Drawing.Size(40, 24)
        Me.Label237.TabIndex = 125
        Me.Label237.Text = "6"
        Me.Label237.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'Label238
        '
        Me.Label238.Location = New System.Drawing.Point(16, 296)
        Me.Label238.Name = "Label238"
        Me.Label238.Size = New System.Drawing.Size(40, 24)
        Me.Label238.TabIndex = 124
        Me.Label238.Text = "5"
        Me.Label238.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'Label233
        '
        Me.Label233.Location = New System.Drawing.Point(16, 272)
        Me.Label233.Name = "Label233"
        Me.Label233.Size = New System.Drawing.Size(40, 24)
        Me.Label233.TabIndex = 123
        Me.Label233.Text = "4"
        Me.Label233.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'Label234
        '
        Me.Label234.Location = New System.Drawing.Point(16, 248)
        Me.Label234.Name = "Label234"
        Me.Label234.Size = New System.Drawing.Size(40, 24)
        Me.Label234.TabIndex = 122
        Me.Label234.Text = "3"
        Me.Label234.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'Label265
        '
        Me.Label265.Location = New System.Drawing.Point(16, 224)
        Me.Label265.Name = "Label265"
        Me.Label265.Size = New System.Drawing.Size(40, 24)
        Me.Label265.TabIndex = 112
        Me.Label265.Text = "2"
        Me.Label265.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'Label264
        '
        Me.Label264.Location = New System.Drawing.Point(16, 200)
        Me.Label264.Name = "Label264"
        Me.Label264.Size = New System.Drawing.Size(40, 24)
        Me.Label264.TabIndex = 111
        Me.Label264.Text = "1"
        Me.Label264.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'Label262
        '
        Me.Label262.Location = New System.Drawing.Point(192, 472)
        Me.Label262.Name = "Label262"
        Me.Label262.Size = New System.Drawing.Size(32, 24)
        Me.Label262.TabIndex = 110
        Me.Label262.Text = "Diff"
        Me.Label262.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'Label263
        '
        Me.Label263.Location = New System.Drawing.Point(56, 472)
        Me.Label263.Name = "Label263"
        Me.Label263.Size = New System.Drawing.Size(136, 24)
        Me.Label263.TabIndex = 107
        Me.Label263.Text = "Type"
        Me.Label263.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'Label261
        '
        Me.Label261.Location = New System.Drawing.Point(192, 176)
        Me.Label261.Name = "Label261"
        Me.Label261.Size = New System.Drawing.Size(32, 24)
        Me.Label261.TabIndex = 105
        Me.Label261.Text = "Diff"
        Me.Label261.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'Label260
        '
        Me.Label260.Location = New System.Drawing.Point(56, 176)
        Me.Label260.Name = "Label260"
        Me.Label260.Size = New System.Drawing.Size(136, 24)
        Me.Label260.TabIndex = 102
        Me.Label260.Text = "Type"
        Me.Label260.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'Label203
        '
        Me.Label203.Location = New System.Drawing.Point(16, 176)
        Me.Label203.Name = "Label203"
        Me.Label203.Size = New System.Drawing.Size(40, 24)
        Me.Label203.TabIndex = 91
        Me.Label203.Text = "Tink#"
        Me.Label203.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'Label259
        '
        Me.Label259.Location = New System.Drawing.Point(232, 472)
        Me.Label259.Name = "Label259"
        Me.Label259.Size = New System.Drawing.Size(56, 24)
        Me.Label259.TabIndex = 80
        Me.Label259.Text = "Salv Wk"
        Me.Label259.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'Label232
        '
        Me.Label232.Location = New System.Drawing.Point(16, 448)
        Me.Label232.Name = "Label232"
        Me.Label232.Size = New System.Drawing.Size(144, 24)
        Me.Label232.TabIndex = 79
        Me.Label232.Text = "%Success by Salvage"
        Me.Label232.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'Label253
        '
        Me.Label253.Location = New System.Drawing.Point(288, 472)
        Me.Label253.Name = "Label253"
        Me.Label253.Size = New System.Drawing.Size(80, 24)
        Me.Label253.TabIndex = 48
        Me.Label253.Text = "No Rare"
        Me.Label253.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'Label254
        '
        Me.Label254.Location = New System.Drawing.Point(608, 472)
        Me.Label254.Name = "Label254"
        Me.Label254.Size = New System.Drawing.Size(80, 24)
        Me.Label254.TabIndex = 47
        Me.Label254.Text = "Triple Rare"
        Me.Label254.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'Label255
        '
        Me.Label255.Location = New System.Drawing.Point(528, 472)
        Me.Label255.Name = "Label255"
        Me.Label255.Size = New System.Drawing.Size(80, 24)
        Me.Label255.TabIndex = 46
        Me.Label255.Text = "Double Rare"
        Me.Label255.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'Label256
        '
        Me.Label256.Location = New System.Drawing.Point(448, 472)
        Me.Label256.Name = "Label256"
        Me.Label256.Size = New System.Drawing.Size(80, 24)
        Me.Label256.TabIndex = 45
        Me.Label256.Text = "Skill Rare"
        Me.Label256.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'Label257
        '
        Me.Label257.Location = New System.Drawing.Point(368, 472)
        Me.Label257.Name = "Label257"
        Me.Label257.Size = New System.Drawing.Size(80, 24)
        Me.Label257.TabIndex = 44
        Me.Label257.Text = "Attr Rare"
        Me.Label257.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'Label258
        '
        Me.Label258.Location = New System.Drawing.Point(16, 472)
        Me.Label258.Name = "Label258"
        Me.Label258.Size = New System.Drawing.Size(40, 24)
        Me.Label258.TabIndex = 43
        Me.Label258.Text = "Tink#"
        Me.Label258.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'Label231
        '
        Me.Label231.Location = New System.Drawing.Point(16, 152)
        Me.Label231.Name = "Label231"
        Me.Label231.Size = New System.Drawing.Size(192, 24)
        Me.Label231.TabIndex = 42
        Me.Label231.Text = "Salvage Workmanship Needed"
        Me.Label231.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'Label227
        '
        Me.Label227.Location = New System.Drawing.Point(936, 176)
        Me.Label227.Name = "Label227"
        Me.Label227.Size = New System.Drawing.Size(36, 24)
        Me.Label227.TabIndex = 31
        Me.Label227.Text = "90%"
        Me.Label227.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'Label228
        '
        Me.Label228.Location = New System.Drawing.Point(976, 176)
        Me.Label228.Name = "Label228"
        Me.Label228.Size = New System.Drawing.Size(36, 24)
        Me.Label228.TabIndex = 30
        Me.Label228.Text = "95%"
        Me.Label228.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'Label229
        '
        Me.Label229.Location = New System.Drawing.Point(1056, 176)
        Me.Label229.Name = "Label229"
        Me.Label229.Size = New System.Drawing.Size(48, 24)
        Me.Label229.TabIndex = 29
        Me.Label229.Text = "99.9%"
        '
        'Label230
        '
        Me.Label230.Location = New System.Drawing.Point(1016, 176)
        Me.Label230.Name = "Label230"
        Me.Label230.Size = New System.Drawing.Size(36, 24)
        Me.Label230.TabIndex = 28
        Me.Label230.Text = "99%"
        Me.Label230.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'Label223
        '
        Me.Label223.Location = New System.Drawing.Point(760, 176)
        Me.Label223.Name = "Label223"
        Me.Label223.Size = New System.Drawing.Size(36, 24)
        Me.Label223.TabIndex = 27
        Me.Label223.Text = "90%"
        Me.Label223.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'Label224
        '
        Me.Label224.Location = New System.Drawing.Point(800, 176)
        Me.Label224.Name = "Label224"
        Me.Label224.Size = New System.Drawing.Size(36, 24)
        Me.Label224.TabIndex = 26
        Me.Label224.Text = "95%"
        Me.Label224.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'Label225
        '
        Me.Label225.Location = New System.Drawing.Point(880, 176)
        Me.Label225.Name = "Label225"
        Me.Label225.Size = New System.Drawing.Size(48, 24)
        Me.Label225.TabIndex = 25
        Me.Label225.Text = "99.9%"
        '
        'Label226
        '
        Me.Label226.Location = New System.Drawing.Point(840, 176)
        Me.Label226.Name = "Label226"
        Me.Label226.Size = New System.Drawing.Size(36, 24)
        Me.Label226.TabIndex = 24
        Me.Label226.Text = "99%"
        Me.Label226.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'Label219
        '
        Me.Label219.Location = New System.Drawing.Point(584, 176)
        Me.Label219.Name = "Label219"
        Me.Label219.Size = New System.Drawing.Size(36, 24)
        Me.Label219.TabIndex = 23
        Me.Label219.Text = "90%"
        Me.Label219.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'Label220
        '
        Me.Label220.Location = New System.Drawing.Point(624, 176)
        Me.Label220.Name = "Label220"
        Me.Label220.Size = New System.Drawing.Size(36, 24)
        Me.Label220.TabIndex = 22
        Me.Label220.Text = "95%"
        Me.Label220.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'Label221
        '
        Me.Label221.Location = New System.Drawing.Point(704, 176)
        Me.Label221.Name = "Label221"
        Me.Label221.Size = New System.Drawing.Size(48, 24)
        Me.Label221.TabIndex = 21
        Me.Label221.Text = "99.9%"
        '
        'Label222
        '
        Me.Label222.Location = New System.Drawing.Point(664, 176)
        Me.Label222.Name = "Label222"
        Me.Label222.Size = New System.Drawing.Size(36, 24)
        Me.Label222.TabIndex = 20
        Me.Label222.Text = "99%"
        Me.Label222.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'Label215
        '
        Me.Label215.Location = New System.Drawing.Point(408, 176)
        Me.Label215.Name = "Label215"
        Me.Label215.Size = New System.Drawing.Size(36, 24)
        Me.Label215.TabIndex = 19
        Me.Label215.Text = "90%"
        Me.Label215.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'Label216
        '
        Me.Label216.Location = New System.Drawing.Point(448, 176)
        Me.Label216.Name = "Label216"
        Me.Label216.Size = New System.Drawing.Size(36, 24)
        Me.Label216.TabIndex = 18
        Me.Label216.Text = "95%"
        Me.Label216.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'Label217
        '
        Me.Label217.Location = New System.Drawing.Point(528, 176)
        Me.Label217.Name = "Label217"
        Me.Label217.Size = New System.Drawing.Size(48, 24)
        Me.Label217.TabIndex = 17
        Me.Label217.Text = "99.9%"
        '
        'Label218
        '
        Me.Label218.Location = New System.Drawing.Point(488, 176)
        Me.Label218.Name = "Label218"
        Me.Label218.Size = New System.Drawing.Size(36, 24)
        Me.Label218.TabIndex = 16
        Me.Label218.Text = "99%"
        Me.Label218.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'Label214
        '
        Me.Label214.Location = New System.Drawing.Point(232, 176)
        Me.Label214.Name = "Label214"
        Me.Label214.Size = New System.Drawing.Size(36, 24)
        Me.Label214.TabIndex = 15
        Me.Label214.Text = "90%"
        Me.Label214.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'Label213
        '
        Me.Label213.Location = New System.Drawing.Point(272, 176)
        Me.Label213.Name = "Label213"
        Me.Label213.Size = New System.Drawing.Size(36, 24)
        Me.Label213.TabIndex = 14
        Me.Label213.Text = "95%"
        Me.Label213.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'Label212
        '
        Me.Label212.Location = New System.Drawing.Point(352, 176)
        Me.Label212.Name = "Label212"
    End Sub

#End Region

End Class
