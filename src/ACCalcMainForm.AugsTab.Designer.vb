Partial Public Class ACCalcMainForm
    Inherits System.Windows.Forms.Form

    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart4()
        '
        'TextBox149
        '
        Me.TextBox149.Size = New System.Drawing.Size(77, 22)
        Me.TextBox149.TabIndex = 467
        Me.TextBox149.Text = "(F + Self)/7"
        Me.TextBox149.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TextBox148
        '
        Me.TextBox148.Location = New System.Drawing.Point(456, 216)
        Me.TextBox148.Name = "TextBox148"
        Me.TextBox148.ReadOnly = True
        Me.TextBox148.Size = New System.Drawing.Size(77, 22)
        Me.TextBox148.TabIndex = 466
        Me.TextBox148.Text = "(F + Self)/6"
        Me.TextBox148.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TextBox105
        '
        Me.TextBox105.Location = New System.Drawing.Point(456, 192)
        Me.TextBox105.Name = "TextBox105"
        Me.TextBox105.ReadOnly = True
        Me.TextBox105.Size = New System.Drawing.Size(77, 22)
        Me.TextBox105.TabIndex = 465
        Me.TextBox105.Text = "(F + Self)/4"
        Me.TextBox105.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TextBox104
        '
        Me.TextBox104.Location = New System.Drawing.Point(456, 168)
        Me.TextBox104.Name = "TextBox104"
        Me.TextBox104.ReadOnly = True
        Me.TextBox104.Size = New System.Drawing.Size(77, 22)
        Me.TextBox104.TabIndex = 464
        Me.TextBox104.Text = "(F + Self)/4"
        Me.TextBox104.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TextBox103
        '
        Me.TextBox103.Location = New System.Drawing.Point(456, 144)
        Me.TextBox103.Name = "TextBox103"
        Me.TextBox103.ReadOnly = True
        Me.TextBox103.Size = New System.Drawing.Size(77, 22)
        Me.TextBox103.TabIndex = 463
        Me.TextBox103.Text = "(F + Self)/4"
        Me.TextBox103.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label82
        '
        Me.Label82.Location = New System.Drawing.Point(312, 240)
        Me.Label82.Name = "Label82"
        Me.Label82.Size = New System.Drawing.Size(144, 19)
        Me.Label82.TabIndex = 459
        Me.Label82.Text = "Magic Defense"
        '
        'Label83
        '
        Me.Label83.Location = New System.Drawing.Point(312, 216)
        Me.Label83.Name = "Label83"
        Me.Label83.Size = New System.Drawing.Size(144, 18)
        Me.Label83.TabIndex = 453
        Me.Label83.Text = "Mana Conversion"
        '
        'TextBox96
        '
        Me.TextBox96.Location = New System.Drawing.Point(112, 608)
        Me.TextBox96.Name = "TextBox96"
        Me.TextBox96.ReadOnly = True
        Me.TextBox96.Size = New System.Drawing.Size(77, 22)
        Me.TextBox96.TabIndex = 450
        Me.TextBox96.Text = "E/2"
        Me.TextBox96.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label81
        '
        Me.Label81.Location = New System.Drawing.Point(115, 572)
        Me.Label81.Name = "Label81"
        Me.Label81.Size = New System.Drawing.Size(77, 19)
        Me.Label81.TabIndex = 449
        Me.Label81.Text = "Formula"
        Me.Label81.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'TextBox95
        '
        Me.TextBox95.Location = New System.Drawing.Point(456, 120)
        Me.TextBox95.Name = "TextBox95"
        Me.TextBox95.ReadOnly = True
        Me.TextBox95.Size = New System.Drawing.Size(77, 22)
        Me.TextBox95.TabIndex = 448
        Me.TextBox95.Text = "(F + Self)/4"
        Me.TextBox95.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label80
        '
        Me.Label80.Location = New System.Drawing.Point(456, 88)
        Me.Label80.Name = "Label80"
        Me.Label80.Size = New System.Drawing.Size(77, 19)
        Me.Label80.TabIndex = 447
        Me.Label80.Text = "Formula"
        Me.Label80.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label79
        '
        Me.Label79.Location = New System.Drawing.Point(312, 192)
        Me.Label79.Name = "Label79"
        Me.Label79.Size = New System.Drawing.Size(144, 19)
        Me.Label79.TabIndex = 443
        Me.Label79.Text = "War Magic"
        '
        'Label72
        '
        Me.Label72.Location = New System.Drawing.Point(312, 168)
        Me.Label72.Name = "Label72"
        Me.Label72.Size = New System.Drawing.Size(144, 19)
        Me.Label72.TabIndex = 437
        Me.Label72.Text = "Life Magic"
        '
        'Label71
        '
        Me.Label71.Location = New System.Drawing.Point(312, 144)
        Me.Label71.Name = "Label71"
        Me.Label71.Size = New System.Drawing.Size(144, 18)
        Me.Label71.TabIndex = 431
        Me.Label71.Text = "Item Enchantment"
        '
        'Label99
        '
        Me.Label99.Location = New System.Drawing.Point(624, 88)
        Me.Label99.Name = "Label99"
        Me.Label99.Size = New System.Drawing.Size(30, 16)
        Me.Label99.TabIndex = 428
        Me.Label99.Text = "Tr"
        Me.Label99.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label102
        '
        Me.Label102.Location = New System.Drawing.Point(648, 88)
        Me.Label102.Name = "Label102"
        Me.Label102.Size = New System.Drawing.Size(30, 16)
        Me.Label102.TabIndex = 427
        Me.Label102.Text = "Sp"
        Me.Label102.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label95
        '
        Me.Label95.Location = New System.Drawing.Point(528, 88)
        Me.Label95.Name = "Label95"
        Me.Label95.Size = New System.Drawing.Size(30, 16)
        Me.Label95.TabIndex = 423
        Me.Label95.Text = "B"
        Me.Label95.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label96
        '
        Me.Label96.Location = New System.Drawing.Point(192, 572)
        Me.Label96.Name = "Label96"
        Me.Label96.Size = New System.Drawing.Size(38, 19)
        Me.Label96.TabIndex = 410
        Me.Label96.Text = "Base"
        Me.Label96.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label97
        '
        Me.Label97.Location = New System.Drawing.Point(24, 656)
        Me.Label97.Name = "Label97"
        Me.Label97.Size = New System.Drawing.Size(88, 19)
        Me.Label97.TabIndex = 416
        Me.Label97.Text = "Mana"
        '
        'Label98
        '
        Me.Label98.Location = New System.Drawing.Point(24, 632)
        Me.Label98.Name = "Label98"
        Me.Label98.Size = New System.Drawing.Size(88, 18)
        Me.Label98.TabIndex = 413
        Me.Label98.Text = "Stamina"
        '
        'Label100
        '
        Me.Label100.Location = New System.Drawing.Point(24, 608)
        Me.Label100.Name = "Label100"
        Me.Label100.Size = New System.Drawing.Size(88, 18)
        Me.Label100.TabIndex = 408
        Me.Label100.Text = "Health"
        '
        'Label101
        '
        Me.Label101.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label101.Location = New System.Drawing.Point(24, 563)
        Me.Label101.Name = "Label101"
        Me.Label101.Size = New System.Drawing.Size(88, 37)
        Me.Label101.TabIndex = 419
        Me.Label101.Text = "Secondary Attributes"
        '
        'Label74
        '
        Me.Label74.Location = New System.Drawing.Point(24, 392)
        Me.Label74.Name = "Label74"
        Me.Label74.Size = New System.Drawing.Size(96, 18)
        Me.Label74.TabIndex = 392
        Me.Label74.Text = "Endurance"
        '
        'Label76
        '
        Me.Label76.Location = New System.Drawing.Point(24, 416)
        Me.Label76.Name = "Label76"
        Me.Label76.Size = New System.Drawing.Size(96, 19)
        Me.Label76.TabIndex = 395
        Me.Label76.Text = "Coordination"
        '
        'Label77
        '
        Me.Label77.Location = New System.Drawing.Point(24, 440)
        Me.Label77.Name = "Label77"
        Me.Label77.Size = New System.Drawing.Size(96, 19)
        Me.Label77.TabIndex = 398
        Me.Label77.Text = "Quickness"
        '
        'Label87
        '
        Me.Label87.Location = New System.Drawing.Point(24, 464)
        Me.Label87.Name = "Label87"
        Me.Label87.Size = New System.Drawing.Size(96, 18)
        Me.Label87.TabIndex = 401
        Me.Label87.Text = "Focus"
        '
        'Label91
        '
        Me.Label91.Location = New System.Drawing.Point(24, 488)
        Me.Label91.Name = "Label91"
        Me.Label91.Size = New System.Drawing.Size(96, 19)
        Me.Label91.TabIndex = 404
        Me.Label91.Text = "Self"
        '
        'Label92
        '
        Me.Label92.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label92.Location = New System.Drawing.Point(24, 323)
        Me.Label92.Name = "Label92"
        Me.Label92.Size = New System.Drawing.Size(88, 37)
        Me.Label92.TabIndex = 407
        Me.Label92.Text = "Primary Attributes"
        '
        'Label93
        '
        Me.Label93.Location = New System.Drawing.Point(24, 368)
        Me.Label93.Name = "Label93"
        Me.Label93.Size = New System.Drawing.Size(96, 18)
        Me.Label93.TabIndex = 387
        Me.Label93.Text = "Strength"
        '
        'Label94
        '
        Me.Label94.Location = New System.Drawing.Point(152, 328)
        Me.Label94.Name = "Label94"
        Me.Label94.Size = New System.Drawing.Size(40, 24)
        Me.Label94.TabIndex = 389
        Me.Label94.Text = "Base"
        Me.Label94.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label70
        '
        Me.Label70.Location = New System.Drawing.Point(312, 120)
        Me.Label70.Name = "Label70"
        Me.Label70.Size = New System.Drawing.Size(144, 18)
        Me.Label70.TabIndex = 383
        Me.Label70.Text = "Creature Enchantment"
        '
        'PointsAvailBoxCharTab
        '
        Me.PointsAvailBoxCharTab.Location = New System.Drawing.Point(643, 46)
        Me.PointsAvailBoxCharTab.Name = "PointsAvailBoxCharTab"
        Me.PointsAvailBoxCharTab.ReadOnly = True
        Me.PointsAvailBoxCharTab.Size = New System.Drawing.Size(67, 22)
        Me.PointsAvailBoxCharTab.TabIndex = 382
        Me.PointsAvailBoxCharTab.Text = ""
        Me.PointsAvailBoxCharTab.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label88
        '
        Me.Label88.Location = New System.Drawing.Point(307, 18)
        Me.Label88.Name = "Label88"
        Me.Label88.Size = New System.Drawing.Size(115, 19)
        Me.Label88.TabIndex = 381
        Me.Label88.Text = "Current Level"
        '
        'Label89
        '
        Me.Label89.Location = New System.Drawing.Point(490, 46)
        Me.Label89.Name = "Label89"
        Me.Label89.Size = New System.Drawing.Size(153, 19)
        Me.Label89.TabIndex = 380
        Me.Label89.Text = "Points Available"
        '
        'LevelBoxCharTab
        '
        Me.LevelBoxCharTab.Location = New System.Drawing.Point(422, 18)
        Me.LevelBoxCharTab.Name = "LevelBoxCharTab"
        Me.LevelBoxCharTab.Size = New System.Drawing.Size(58, 22)
        Me.LevelBoxCharTab.TabIndex = 379
        Me.LevelBoxCharTab.Text = ""
        Me.LevelBoxCharTab.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label73
        '
        Me.Label73.Location = New System.Drawing.Point(560, 88)
        Me.Label73.Name = "Label73"
        Me.Label73.Size = New System.Drawing.Size(30, 16)
        Me.Label73.TabIndex = 362
        Me.Label73.Text = "MT"
        Me.Label73.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label75
        '
        Me.Label75.Location = New System.Drawing.Point(592, 88)
        Me.Label75.Name = "Label75"
        Me.Label75.Size = New System.Drawing.Size(30, 16)
        Me.Label75.TabIndex = 360
        Me.Label75.Text = "MS"
        Me.Label75.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label78
        '
        Me.Label78.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label78.Location = New System.Drawing.Point(312, 88)
        Me.Label78.Name = "Label78"
        Me.Label78.Size = New System.Drawing.Size(136, 19)
        Me.Label78.TabIndex = 357
        Me.Label78.Text = "Magic Skills"
        '
        'Label30
        '
        Me.Label30.Location = New System.Drawing.Point(490, 18)
        Me.Label30.Name = "Label30"
        Me.Label30.Size = New System.Drawing.Size(153, 19)
        Me.Label30.TabIndex = 78
        Me.Label30.Text = "Extra Skill Points"
        '
        'ExtraPointsBoxCharTab
        '
        Me.ExtraPointsBoxCharTab.Location = New System.Drawing.Point(643, 18)
        Me.ExtraPointsBoxCharTab.Name = "ExtraPointsBoxCharTab"
        Me.ExtraPointsBoxCharTab.Size = New System.Drawing.Size(67, 22)
        Me.ExtraPointsBoxCharTab.TabIndex = 79
        Me.ExtraPointsBoxCharTab.Text = ""
        Me.ExtraPointsBoxCharTab.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'AluvButtonCharTab
        '
        Me.AluvButtonCharTab.Location = New System.Drawing.Point(106, 175)
        Me.AluvButtonCharTab.Name = "AluvButtonCharTab"
        Me.AluvButtonCharTab.Size = New System.Drawing.Size(96, 19)
        Me.AluvButtonCharTab.TabIndex = 51
        Me.AluvButtonCharTab.Text = "Aluvian"
        '
        'ViamButtonCharTab
        '
        Me.ViamButtonCharTab.Location = New System.Drawing.Point(202, 194)
        Me.ViamButtonCharTab.Name = "ViamButtonCharTab"
        Me.ViamButtonCharTab.Size = New System.Drawing.Size(96, 18)
        Me.ViamButtonCharTab.TabIndex = 52
        Me.ViamButtonCharTab.Text = "Viamontian"
        '
        'ShoButtonCharTab
        '
        Me.ShoButtonCharTab.Location = New System.Drawing.Point(106, 194)
        Me.ShoButtonCharTab.Name = "ShoButtonCharTab"
        Me.ShoButtonCharTab.Size = New System.Drawing.Size(96, 18)
        Me.ShoButtonCharTab.TabIndex = 53
        Me.ShoButtonCharTab.Text = "Sho"
        '
        'GharuButtonCharTab
        '
        Me.GharuButtonCharTab.Location = New System.Drawing.Point(202, 175)
        Me.GharuButtonCharTab.Name = "GharuButtonCharTab"
        Me.GharuButtonCharTab.Size = New System.Drawing.Size(96, 19)
        Me.GharuButtonCharTab.TabIndex = 54
        Me.GharuButtonCharTab.Text = "Gharu'ndim"
        '
        'Label25
        '
        Me.Label25.Location = New System.Drawing.Point(19, 175)
        Me.Label25.Name = "Label25"
        Me.Label25.Size = New System.Drawing.Size(87, 19)
        Me.Label25.TabIndex = 62
        Me.Label25.Text = "Race"
        '
        'AugsTab
        '
        Me.AugsTab.Controls.Add(Me.TextBox4)
        Me.AugsTab.Controls.Add(Me.TextBox5)
        Me.AugsTab.Controls.Add(Me.Label200)
        Me.AugsTab.Controls.Add(Me.TextBox3)
        Me.AugsTab.Controls.Add(Me.GoalOtherBoxAugTab)
        Me.AugsTab.Controls.Add(Me.CurrentOtherBoxAugTab)
        Me.AugsTab.Controls.Add(Me.Label199)
        Me.AugsTab.Controls.Add(Me.Label197)
        Me.AugsTab.Controls.Add(Me.Label198)
        Me.AugsTab.Controls.Add(Me.Label201)
        Me.AugsTab.Controls.Add(Me.Label172)
        Me.AugsTab.Controls.Add(Me.Label68)
        Me.AugsTab.Controls.Add(Me.Label65)
        Me.AugsTab.Controls.Add(Me.TextBox6)
        Me.AugsTab.Controls.Add(Me.TextBox7)
        Me.AugsTab.Controls.Add(Me.TextBox8)
        Me.AugsTab.Controls.Add(Me.TextBox10)
        Me.AugsTab.Controls.Add(Me.TextBox11)
        Me.AugsTab.Controls.Add(Me.TextBox12)
        Me.AugsTab.Controls.Add(Me.Label169)
        Me.AugsTab.Controls.Add(Me.Label170)
        Me.AugsTab.Controls.Add(Me.Label171)
        Me.AugsTab.Controls.Add(Me.TextBox1)
        Me.AugsTab.Controls.Add(Me.TextBox2)
        Me.AugsTab.Controls.Add(Me.Label64)
        Me.AugsTab.Controls.Add(Me.TextBox39)
        Me.AugsTab.Controls.Add(Me.TextBox40)
        Me.AugsTab.Controls.Add(Me.TextBox41)
        Me.AugsTab.Controls.Add(Me.TextBox42)
        Me.AugsTab.Controls.Add(Me.TextBox43)
        Me.AugsTab.Controls.Add(Me.TextBox44)
        Me.AugsTab.Controls.Add(Me.TextBox45)
        Me.AugsTab.Controls.Add(Me.Label186)
        Me.AugsTab.Controls.Add(Me.TextBox46)
        Me.AugsTab.Controls.Add(Me.Label187)
        Me.AugsTab.Controls.Add(Me.TextBox47)
        Me.AugsTab.Controls.Add(Me.TextBox48)
        Me.AugsTab.Controls.Add(Me.TextBox49)
        Me.AugsTab.Controls.Add(Me.TextBox50)
        Me.AugsTab.Controls.Add(Me.TextBox51)
        Me.AugsTab.Controls.Add(Me.Label188)
        Me.AugsTab.Controls.Add(Me.Label190)
        Me.AugsTab.Controls.Add(Me.TextBox52)
        Me.AugsTab.Controls.Add(Me.Label191)
        Me.AugsTab.Controls.Add(Me.Label192)
        Me.AugsTab.Controls.Add(Me.Label193)
        Me.AugsTab.Controls.Add(Me.Label194)
        Me.AugsTab.Controls.Add(Me.Label195)
        Me.AugsTab.Controls.Add(Me.Label196)
        Me.AugsTab.Controls.Add(Me.TextBox30)
        Me.AugsTab.Controls.Add(Me.TextBox33)
        Me.AugsTab.Controls.Add(Me.TextBox34)
        Me.AugsTab.Controls.Add(Me.Label184)
        Me.AugsTab.Controls.Add(Me.TextBox35)
        Me.AugsTab.Controls.Add(Me.TextBox37)
        Me.AugsTab.Controls.Add(Me.TextBox38)
        Me.AugsTab.Controls.Add(Me.Label185)
        Me.AugsTab.Controls.Add(Me.TextBox26)
        Me.AugsTab.Controls.Add(Me.TextBox28)
        Me.AugsTab.Controls.Add(Me.TextBox29)
        Me.AugsTab.Controls.Add(Me.Label183)
        Me.AugsTab.Controls.Add(Me.TextBox21)
        Me.AugsTab.Controls.Add(Me.TextBox23)
        Me.AugsTab.Controls.Add(Me.TextBox25)
        Me.AugsTab.Controls.Add(Me.Label181)
        Me.AugsTab.Controls.Add(Me.TextBox19)
        Me.AugsTab.Controls.Add(Me.Label182)
        Me.AugsTab.Controls.Add(Me.TextBox18)
        Me.AugsTab.Controls.Add(Me.TextBox24)
        Me.AugsTab.Controls.Add(Me.TextBox31)
        Me.AugsTab.Controls.Add(Me.Label189)
        Me.AugsTab.Controls.Add(Me.Label180)
        Me.AugsTab.Controls.Add(Me.TextBox15)
        Me.AugsTab.Controls.Add(Me.Label176)
        Me.AugsTab.Controls.Add(Me.TextBox16)
        Me.AugsTab.Controls.Add(Me.Label177)
        Me.AugsTab.Controls.Add(Me.Label178)
        Me.AugsTab.Controls.Add(Me.Label179)
        Me.AugsTab.Location = New System.Drawing.Point(4, 25)
        Me.AugsTab.Name = "AugsTab"
        Me.AugsTab.Size = New System.Drawing.Size(1192, 747)
        Me.AugsTab.TabIndex = 3
        Me.AugsTab.Text = "Augmentations"
        '
        'TextBox4
        '
        Me.TextBox4.Location = New System.Drawing.Point(336, 512)
        Me.TextBox4.Name = "TextBox4"
        Me.TextBox4.ReadOnly = True
        Me.TextBox4.Size = New System.Drawing.Size(134, 22)
        Me.TextBox4.TabIndex = 915
        Me.TextBox4.Text = "2000000000"
        Me.TextBox4.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TextBox5
        '
        Me.TextBox5.Location = New System.Drawing.Point(200, 512)
        Me.TextBox5.Name = "TextBox5"
        Me.TextBox5.ReadOnly = True
        Me.TextBox5.Size = New System.Drawing.Size(134, 22)
        Me.TextBox5.TabIndex = 914
        Me.TextBox5.Text = "+8% Health Gem"
        Me.TextBox5.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label200
        '
        Me.Label200.Location = New System.Drawing.Point(24, 512)
        Me.Label200.Name = "Label200"
        Me.Label200.Size = New System.Drawing.Size(163, 18)
        Me.Label200.TabIndex = 913
        Me.Label200.Text = "Asheron's Benediction"
        '
        'TextBox3
        '
        Me.TextBox3.Location = New System.Drawing.Point(488, 192)
        Me.TextBox3.Name = "TextBox3"
        Me.TextBox3.ReadOnly = True
        Me.TextBox3.Size = New System.Drawing.Size(67, 22)
        Me.TextBox3.TabIndex = 912
        Me.TextBox3.Text = "4"
        Me.TextBox3.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'GoalOtherBoxAugTab
        '
        Me.GoalOtherBoxAugTab.Location = New System.Drawing.Point(336, 584)
        Me.GoalOtherBoxAugTab.Name = "GoalOtherBoxAugTab"
        Me.GoalOtherBoxAugTab.Size = New System.Drawing.Size(134, 22)
        Me.GoalOtherBoxAugTab.TabIndex = 911
        Me.GoalOtherBoxAugTab.Text = ""
        Me.GoalOtherBoxAugTab.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'CurrentOtherBoxAugTab
        '
        Me.CurrentOtherBoxAugTab.Location = New System.Drawing.Point(200, 584)
        Me.CurrentOtherBoxAugTab.Name = "CurrentOtherBoxAugTab"
        Me.CurrentOtherBoxAugTab.Size = New System.Drawing.Size(134, 22)
        Me.CurrentOtherBoxAugTab.TabIndex = 910
        Me.CurrentOtherBoxAugTab.Text = ""
        Me.CurrentOtherBoxAugTab.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label199
        '
        Me.Label199.Location = New System.Drawing.Point(24, 584)
        Me.Label199.Name = "Label199"
        Me.Label199.Size = New System.Drawing.Size(163, 18)
        Me.Label199.TabIndex = 909
        Me.Label199.Text = "Repeated or Other"
        '
        'Label197
        '
        Me.Label197.Location = New System.Drawing.Point(336, 560)
        Me.Label197.Name = "Label197"
        Me.Label197.Size = New System.Drawing.Size(134, 18)
        Me.Label197.TabIndex = 908
        Me.Label197.Text = "Goal Exp"
        Me.Label197.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label198
        '
        Me.Label198.Location = New System.Drawing.Point(200, 560)
        Me.Label198.Name = "Label198"
        Me.Label198.Size = New System.Drawing.Size(134, 18)
        Me.Label198.TabIndex = 907
        Me.Label198.Text = "Current Exp"
        Me.Label198.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label201
        '
        Me.Label201.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label201.Location = New System.Drawing.Point(24, 560)
        Me.Label201.Name = "Label201"
        Me.Label201.Size = New System.Drawing.Size(163, 18)
        Me.Label201.TabIndex = 904
        Me.Label201.Text = "Repeated or Other Augs"
        '
        'Label172
        '
        Me.Label172.Location = New System.Drawing.Point(624, 18)
        Me.Label172.Name = "Label172"
        Me.Label172.Size = New System.Drawing.Size(67, 19)
        Me.Label172.TabIndex = 903
        Me.Label172.Text = "Goal"
        Me.Label172.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label68
        '
        Me.Label68.Location = New System.Drawing.Point(560, 240)
        Me.Label68.Name = "Label68"
        Me.Label68.Size = New System.Drawing.Size(76, 18)
        Me.Label68.TabIndex = 891
        Me.Label68.Text = "Goal"
        Me.Label68.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label65
        '
        Me.Label65.Location = New System.Drawing.Point(488, 240)
        Me.Label65.Name = "Label65"
        Me.Label65.Size = New System.Drawing.Size(77, 18)
        Me.Label65.TabIndex = 879
        Me.Label65.Text = "Current"
        Me.Label65.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'TextBox6
        '
        Me.TextBox6.Location = New System.Drawing.Point(336, 488)
        Me.TextBox6.Name = "TextBox6"
        Me.TextBox6.ReadOnly = True
        Me.TextBox6.Size = New System.Drawing.Size(134, 22)
        Me.TextBox6.TabIndex = 877
        Me.TextBox6.Text = "4000000000"
        Me.TextBox6.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TextBox7
        '
        Me.TextBox7.Location = New System.Drawing.Point(336, 464)
        Me.TextBox7.Name = "TextBox7"
        Me.TextBox7.ReadOnly = True
        Me.TextBox7.Size = New System.Drawing.Size(134, 22)
        Me.TextBox7.TabIndex = 876
        Me.TextBox7.Text = "4000000000"
        Me.TextBox7.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TextBox8
        '
        Me.TextBox8.Location = New System.Drawing.Point(336, 440)
        Me.TextBox8.Name = "TextBox8"
        Me.TextBox8.ReadOnly = True
        Me.TextBox8.Size = New System.Drawing.Size(134, 22)
        Me.TextBox8.TabIndex = 875
        Me.TextBox8.Text = "4000000000"
        Me.TextBox8.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TextBox10
        '
        Me.TextBox10.Location = New System.Drawing.Point(200, 488)
        Me.TextBox10.Name = "TextBox10"
        Me.TextBox10.ReadOnly = True
        Me.TextBox10.Size = New System.Drawing.Size(134, 22)
        Me.TextBox10.TabIndex = 872
        Me.TextBox10.Text = "+5% Creature Exp"
        Me.TextBox10.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TextBox11
        '
        Me.TextBox11.Location = New System.Drawing.Point(200, 464)
        Me.TextBox11.Name = "TextBox11"
        Me.TextBox11.ReadOnly = True
        Me.TextBox11.Size = New System.Drawing.Size(134, 22)
        Me.TextBox11.TabIndex = 871
        Me.TextBox11.Text = "No Debuff On Death"
        Me.TextBox11.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TextBox12
        '
        Me.TextBox12.Location = New System.Drawing.Point(200, 440)
        Me.TextBox12.Name = "TextBox12"
        Me.TextBox12.ReadOnly = True
        Me.TextBox12.Size = New System.Drawing.Size(134, 22)
        Me.TextBox12.TabIndex = 870
        Me.TextBox12.Text = "Extra Pack Slot"
        Me.TextBox12.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label169
        '
        Me.Label169.Location = New System.Drawing.Point(24, 488)
        Me.Label169.Name = "Label169"
        Me.Label169.Size = New System.Drawing.Size(163, 18)
        Me.Label169.TabIndex = 869
        Me.Label169.Text = "Quick Learner"
        '
        'Label170
        '
        Me.Label170.Location = New System.Drawing.Point(24, 464)
        Me.Label170.Name = "Label170"
        Me.Label170.Size = New System.Drawing.Size(163, 18)
        Me.Label170.TabIndex = 868
        Me.Label170.Text = "Enduring Enchantment"
        '
        'Label171
        '
        Me.Label171.Location = New System.Drawing.Point(24, 440)
        Me.Label171.Name = "Label171"
        Me.Label171.Size = New System.Drawing.Size(163, 19)
        Me.Label171.TabIndex = 867
        Me.Label171.Text = "Shadow of Seventh Mule"
        '
        'TextBox1
        '
        Me.TextBox1.Location = New System.Drawing.Point(336, 416)
        Me.TextBox1.Name = "TextBox1"
        Me.TextBox1.ReadOnly = True
        Me.TextBox1.Size = New System.Drawing.Size(134, 22)
        Me.TextBox1.TabIndex = 866
        Me.TextBox1.Text = "1000000000"
        Me.TextBox1.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TextBox2
        '
        Me.TextBox2.Location = New System.Drawing.Point(200, 416)
        Me.TextBox2.Name = "TextBox2"
        Me.TextBox2.ReadOnly = True
        Me.TextBox2.Size = New System.Drawing.Size(134, 22)
        Me.TextBox2.TabIndex = 865
        Me.TextBox2.Text = "Normal Hit Damage"
        Me.TextBox2.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label64
        '
        Me.Label64.Location = New System.Drawing.Point(24, 416)
        Me.Label64.Name = "Label64"
        Me.Label64.Size = New System.Drawing.Size(163, 18)
        Me.Label64.TabIndex = 864
        Me.Label64.Text = "Critical Protection"
        '
        'TextBox39
        '
        Me.TextBox39.Location = New System.Drawing.Point(336, 392)
        Me.TextBox39.Name = "TextBox39"
        Me.TextBox39.ReadOnly = True
        Me.TextBox39.Size = New System.Drawing.Size(134, 22)
        Me.TextBox39.TabIndex = 863
        Me.TextBox39.Text = "2000000000"
        Me.TextBox39.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TextBox40
        '
        Me.TextBox40.Location = New System.Drawing.Point(336, 192)
        Me.TextBox40.Name = "TextBox40"
        Me.TextBox40.ReadOnly = True
        Me.TextBox40.Size = New System.Drawing.Size(134, 22)
        Me.TextBox40.TabIndex = 862
        Me.TextBox40.Text = "1000000000"
        Me.TextBox40.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TextBox41
        '
        Me.TextBox41.Location = New System.Drawing.Point(336, 368)
        Me.TextBox41.Name = "TextBox41"
        Me.TextBox41.ReadOnly = True
        Me.TextBox41.Size = New System.Drawing.Size(134, 22)
        Me.TextBox41.TabIndex = 861
        Me.TextBox41.Text = "1000000000"
        Me.TextBox41.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TextBox42
        '
        Me.TextBox42.Location = New System.Drawing.Point(336, 344)
        Me.TextBox42.Name = "TextBox42"
        Me.TextBox42.ReadOnly = True
        Me.TextBox42.Size = New System.Drawing.Size(134, 22)
        Me.TextBox42.TabIndex = 860
        Me.TextBox42.Text = "1000000000"
        Me.TextBox42.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TextBox43
        '
        Me.TextBox43.Location = New System.Drawing.Point(336, 320)
        Me.TextBox43.Name = "TextBox43"
        Me.TextBox43.ReadOnly = True
        Me.TextBox43.Size = New System.Drawing.Size(134, 22)
        Me.TextBox43.TabIndex = 859
        Me.TextBox43.Text = "1000000000"
        Me.TextBox43.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TextBox44
        '
        Me.TextBox44.Location = New System.Drawing.Point(336, 296)
        Me.TextBox44.Name = "TextBox44"
        Me.TextBox44.ReadOnly = True
        Me.TextBox44.Size = New System.Drawing.Size(134, 22)
        Me.TextBox44.TabIndex = 858
        Me.TextBox44.Text = "1000000000"
        Me.TextBox44.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TextBox45
        '
        Me.TextBox45.Location = New System.Drawing.Point(336, 272)
        Me.TextBox45.Name = "TextBox45"
        Me.TextBox45.ReadOnly = True
        Me.TextBox45.Size = New System.Drawing.Size(134, 22)
        Me.TextBox45.TabIndex = 857
        Me.TextBox45.Text = "1000000000"
        Me.TextBox45.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label186
        '
        Me.Label186.Location = New System.Drawing.Point(328, 240)
        Me.Label186.Name = "Label186"
        Me.Label186.Size = New System.Drawing.Size(134, 18)
        Me.Label186.TabIndex = 856
        Me.Label186.Text = "Cost"
        Me.Label186.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'TextBox46
        '
        Me.TextBox46.Location = New System.Drawing.Point(200, 392)
        Me.TextBox46.Name = "TextBox46"
        Me.TextBox46.ReadOnly = True
        Me.TextBox46.Size = New System.Drawing.Size(134, 22)
        Me.TextBox46.TabIndex = 855
        Me.TextBox46.Text = "+5% Imbue Chance"
        Me.TextBox46.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label187
        '
        Me.Label187.Location = New System.Drawing.Point(24, 392)
        Me.Label187.Name = "Label187"
        Me.Label187.Size = New System.Drawing.Size(163, 18)
        Me.Label187.TabIndex = 854
        Me.Label187.Text = "Charmed Smith"
        '
        'TextBox47
        '
        Me.TextBox47.Location = New System.Drawing.Point(200, 192)
        Me.TextBox47.Name = "TextBox47"
        Me.TextBox47.ReadOnly = True
        Me.TextBox47.Size = New System.Drawing.Size(134, 22)
        Me.TextBox47.TabIndex = 853
        Me.TextBox47.Text = "+25% Salvage Units"
        Me.TextBox47.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TextBox48
        '
        Me.TextBox48.Location = New System.Drawing.Point(200, 368)
        Me.TextBox48.Name = "TextBox48"
        Me.TextBox48.ReadOnly = True
        Me.TextBox48.Size = New System.Drawing.Size(134, 22)
        Me.TextBox48.TabIndex = 852
        Me.TextBox48.Text = "Spec Salvaging"
        Me.TextBox48.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TextBox49
        '
        Me.TextBox49.Location = New System.Drawing.Point(200, 344)
        Me.TextBox49.Name = "TextBox49"
        Me.TextBox49.ReadOnly = True
        Me.TextBox49.Size = New System.Drawing.Size(134, 22)
        Me.TextBox49.TabIndex = 851
        Me.TextBox49.Text = "Spec Weapon Tink"
        Me.TextBox49.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TextBox50
        '
        Me.TextBox50.Location = New System.Drawing.Point(200, 320)
        Me.TextBox50.Name = "TextBox50"
        Me.TextBox50.ReadOnly = True
        Me.TextBox50.Size = New System.Drawing.Size(134, 22)
        Me.TextBox50.TabIndex = 850
        Me.TextBox50.Text = "Spec Magic Item Tink"
        Me.TextBox50.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TextBox51
        '
        Me.TextBox51.Location = New System.Drawing.Point(200, 296)
        Me.TextBox51.Name = "TextBox51"
        Me.TextBox51.ReadOnly = True
        Me.TextBox51.Size = New System.Drawing.Size(134, 22)
        Me.TextBox51.TabIndex = 849
        Me.TextBox51.Text = "Spec Item Tink"
        Me.TextBox51.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label188
        '
        Me.Label188.Location = New System.Drawing.Point(24, 192)
        Me.Label188.Name = "Label188"
        Me.Label188.Size = New System.Drawing.Size(163, 19)
        Me.Label188.TabIndex = 848
        Me.Label188.Text = "Ciandra's Fortune"
        '
        'Label190
        '
        Me.Label190.Location = New System.Drawing.Point(24, 368)
        Me.Label190.Name = "Label190"
        Me.Label190.Size = New System.Drawing.Size(163, 19)
        Me.Label190.TabIndex = 847
        Me.Label190.Text = "Ciandra's Essence"
        '
        'TextBox52
        '
        Me.TextBox52.Location = New System.Drawing.Point(200, 272)
        Me.TextBox52.Name = "TextBox52"
        Me.TextBox52.ReadOnly = True
        Me.TextBox52.Size = New System.Drawing.Size(134, 22)
        Me.TextBox52.TabIndex = 846
        Me.TextBox52.Text = "Spec Armor Tink"
        Me.TextBox52.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label191
        '
        Me.Label191.Location = New System.Drawing.Point(192, 240)
        Me.Label191.Name = "Label191"
        Me.Label191.Size = New System.Drawing.Size(134, 18)
        Me.Label191.TabIndex = 845
        Me.Label191.Text = "Effect"
        Me.Label191.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label192
        '
        Me.Label192.Location = New System.Drawing.Point(24, 344)
        Me.Label192.Name = "Label192"
        Me.Label192.Size = New System.Drawing.Size(163, 19)
        Me.Label192.TabIndex = 844
        Me.Label192.Text = "Koga's Essence"
        '
        'Label193
        '
        Me.Label193.Location = New System.Drawing.Point(24, 320)
        Me.Label193.Name = "Label193"
        Me.Label193.Size = New System.Drawing.Size(163, 18)
        Me.Label193.TabIndex = 843
        Me.Label193.Text = "Celdiseth's Essence"
        '
        'Label194
        '
        Me.Label194.Location = New System.Drawing.Point(24, 296)
        Me.Label194.Name = "Label194"
        Me.Label194.Size = New System.Drawing.Size(163, 19)
        Me.Label194.TabIndex = 842
    End Sub
End Class
