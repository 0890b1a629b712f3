Partial Public Class ACCalcMainForm
    Inherits System.Windows.Forms.Form

	<System.Diagnostics.DebuggerStepThrough()> Private Sub InitializeComponentPart6()
		'
		'Label212
		'
		Label212.Size = New System.Drawing.Size(48, 24)
		Label212.TabIndex = 13
		Label212.Text = "99.9%"
		'
		'Label211
		'
		Label211.Location = New System.Drawing.Point(312, 176)
		Label211.Name = "Label211"
		Label211.Size = New System.Drawing.Size(36, 24)
		Label211.TabIndex = 12
		Label211.Text = "99%"
		Label211.TextAlign = System.Drawing.ContentAlignment.TopCenter
		'
		'Label210
		'
		Label210.Location = New System.Drawing.Point(280, 152)
		Label210.Name = "Label210"
		Label210.Size = New System.Drawing.Size(80, 24)
		Label210.TabIndex = 11
		Label210.Text = "No Rare"
		Label210.TextAlign = System.Drawing.ContentAlignment.TopCenter
		'
		'BaseSkillBoxTinkerTab
		'
		BaseSkillBoxTinkerTab.Location = New System.Drawing.Point(152, 72)
		BaseSkillBoxTinkerTab.Name = "BaseSkillBoxTinkerTab"
		BaseSkillBoxTinkerTab.Size = New System.Drawing.Size(56, 22)
		BaseSkillBoxTinkerTab.TabIndex = 9
		BaseSkillBoxTinkerTab.Text = ""
		BaseSkillBoxTinkerTab.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
		'
		'BrillianceCheckTinkerTab
		'
		BrillianceCheckTinkerTab.Location = New System.Drawing.Point(152, 96)
		BrillianceCheckTinkerTab.Name = "BrillianceCheckTinkerTab"
		BrillianceCheckTinkerTab.Size = New System.Drawing.Size(16, 24)
		BrillianceCheckTinkerTab.TabIndex = 8
		'
		'Label209
		'
		Label209.Location = New System.Drawing.Point(976, 152)
		Label209.Name = "Label209"
		Label209.Size = New System.Drawing.Size(80, 24)
		Label209.TabIndex = 7
		Label209.Text = "Triple Rare"
		Label209.TextAlign = System.Drawing.ContentAlignment.TopCenter
		'
		'Label208
		'
		Label208.Location = New System.Drawing.Point(800, 152)
		Label208.Name = "Label208"
		Label208.Size = New System.Drawing.Size(80, 24)
		Label208.TabIndex = 6
		Label208.Text = "Double Rare"
		Label208.TextAlign = System.Drawing.ContentAlignment.TopCenter
		'
		'Label207
		'
		Label207.Location = New System.Drawing.Point(624, 152)
		Label207.Name = "Label207"
		Label207.Size = New System.Drawing.Size(80, 24)
		Label207.TabIndex = 5
		Label207.Text = "Skill Rare"
		Label207.TextAlign = System.Drawing.ContentAlignment.TopCenter
		'
		'Label206
		'
		Label206.Location = New System.Drawing.Point(24, 104)
		Label206.Name = "Label206"
		Label206.Size = New System.Drawing.Size(120, 24)
		Label206.TabIndex = 4
		Label206.Text = "Brilliance"
		'
		'Label205
		'
		Label205.Location = New System.Drawing.Point(448, 152)
		Label205.Name = "Label205"
		Label205.Size = New System.Drawing.Size(80, 24)
		Label205.TabIndex = 3
		Label205.Text = "Attr Rare"
		Label205.TextAlign = System.Drawing.ContentAlignment.TopCenter
		'
		'Label204
		'
		Label204.Location = New System.Drawing.Point(24, 72)
		Label204.Name = "Label204"
		Label204.Size = New System.Drawing.Size(120, 24)
		Label204.TabIndex = 2
		Label204.Text = "Base Skill"
		'
		'IGTab
		'
		Me.IGTab.Controls.Add(Me.Label309)
		Me.IGTab.Controls.Add(Me.Label297)
		Me.IGTab.Controls.Add(Me.Label303)
		Me.IGTab.Controls.Add(Me.Label296)
		Me.IGTab.Controls.Add(Me.CBCritDamBoxIGTab)
		Me.IGTab.Controls.Add(Me.Label366)
		Me.IGTab.Controls.Add(Me.Label367)
		Me.IGTab.Controls.Add(Me.CritDamBoxIGTab)
		Me.IGTab.Controls.Add(Me.CBCritMultBoxIGTab)
		Me.IGTab.Controls.Add(Me.Label365)
		Me.IGTab.Controls.Add(Me.CritMultBoxIGTab)
		Me.IGTab.Controls.Add(Me.Label269)
		Me.IGTab.Controls.Add(Me.Label360)
		Me.IGTab.Controls.Add(Me.CSCritPercBoxIGTab)
		Me.IGTab.Controls.Add(Me.Label363)
		Me.IGTab.Controls.Add(Me.CritPercBoxIGTab)
		Me.IGTab.Controls.Add(Me.ReverseGroupIGTab)
		Me.IGTab.Controls.Add(Me.SFCheckBoxIGTab)
		Me.IGTab.Controls.Add(Me.Label340)
		Me.IGTab.Controls.Add(Me.Label345)
		Me.IGTab.Controls.Add(Me.BTComboBoxIGTab)
		Me.IGTab.Controls.Add(Me.BDComboBoxIGTab)
		Me.IGTab.Controls.Add(Me.ImpComboBoxIGTab)
		Me.IGTab.Controls.Add(Me.VulnComboBoxIGTab)
		Me.IGTab.Controls.Add(Me.Label344)
		Me.IGTab.Controls.Add(Me.Label343)
		Me.IGTab.Controls.Add(Me.Label274)
		Me.IGTab.Controls.Add(Me.ImpBoxIGTab)
		Me.IGTab.Controls.Add(Me.Label342)
		Me.IGTab.Controls.Add(Me.VulnBoxIGTab)
		Me.IGTab.Controls.Add(Me.BTBoxIGTab)
		Me.IGTab.Controls.Add(Me.BDBoxIGTab)
		Me.IGTab.Controls.Add(Me.AvgDamUntinkedBoxIGTab)
		Me.IGTab.Controls.Add(Me.Label341)
		Me.IGTab.Controls.Add(Me.Label339)
		Me.IGTab.Controls.Add(Me.RRVulnBoxIGTab)
		Me.IGTab.Controls.Add(Me.Label338)
		Me.IGTab.Controls.Add(Me.ARALBoxIGTab)
		Me.IGTab.Controls.Add(Me.GroupBox1)
		Me.IGTab.Controls.Add(Me.Label332)
		Me.IGTab.Controls.Add(Me.ALBoxIGTab)
		Me.IGTab.Controls.Add(Me.Label331)
		Me.IGTab.Controls.Add(Me.Label321)
		Me.IGTab.Controls.Add(Me.Label322)
		Me.IGTab.Controls.Add(Me.Label323)
		Me.IGTab.Controls.Add(Me.Label324)
		Me.IGTab.Controls.Add(Me.Label325)
		Me.IGTab.Controls.Add(Me.Label326)
		Me.IGTab.Controls.Add(Me.Label327)
		Me.IGTab.Controls.Add(Me.Label328)
		Me.IGTab.Controls.Add(Me.Label329)
		Me.IGTab.Controls.Add(Me.Label330)
		Me.IGTab.Controls.Add(Me.Label281)
		Me.IGTab.Controls.Add(Me.Label301)
		Me.IGTab.Controls.Add(Me.Label307)
		Me.IGTab.Controls.Add(Me.Label313)
		Me.IGTab.Controls.Add(Me.Label319)
		Me.IGTab.Controls.Add(Me.BaseSkillBoxIGTab)
		Me.IGTab.Controls.Add(Me.Label320)
		Me.IGTab.Controls.Add(Me.Label314)
		Me.IGTab.Controls.Add(Me.UITinkLabelIGTab)
		Me.IGTab.Controls.Add(Me.Label316)
		Me.IGTab.Controls.Add(Me.Label317)
		Me.IGTab.Controls.Add(Me.Label318)
		Me.IGTab.Controls.Add(Me.NILabelIGTab)
		Me.IGTab.Controls.Add(Me.Label308)
		Me.IGTab.Controls.Add(Me.CBTinkLabelIGTab)
		Me.IGTab.Controls.Add(Me.Label310)
		Me.IGTab.Controls.Add(Me.Label311)
		Me.IGTab.Controls.Add(Me.Label312)
		Me.IGTab.Controls.Add(Me.CBLabelIGTab)
		Me.IGTab.Controls.Add(Me.Label302)
		Me.IGTab.Controls.Add(Me.CSTinkLabelIGTab)
		Me.IGTab.Controls.Add(Me.Label304)
		Me.IGTab.Controls.Add(Me.Label305)
		Me.IGTab.Controls.Add(Me.Label306)
		Me.IGTab.Controls.Add(Me.CSLabelIGTab)
		Me.IGTab.Controls.Add(Me.Label280)
		Me.IGTab.Controls.Add(Me.ARTinkLabelIGTab)
		Me.IGTab.Controls.Add(Me.Label298)
		Me.IGTab.Controls.Add(Me.Label299)
		Me.IGTab.Controls.Add(Me.Label300)
		Me.IGTab.Controls.Add(Me.ARLabelIGTab)
		Me.IGTab.Controls.Add(Me.UACheckBoxIGTab)
		Me.IGTab.Controls.Add(Me.Label279)
		Me.IGTab.Controls.Add(Me.BuffedSkillBoxIGTab)
		Me.IGTab.Controls.Add(Me.Label278)
		Me.IGTab.Controls.Add(Me.Label295)
		Me.IGTab.Controls.Add(Me.RRTinkLabelIGTab)
		Me.IGTab.Controls.Add(Me.Label294)
		Me.IGTab.Controls.Add(Me.Label293)
		Me.IGTab.Controls.Add(Me.Label292)
		Me.IGTab.Controls.Add(Me.Label289)
		Me.IGTab.Controls.Add(Me.Label290)
		Me.IGTab.Controls.Add(Me.Label291)
		Me.IGTab.Controls.Add(Me.Label288)
		Me.IGTab.Controls.Add(Me.Label287)
		Me.IGTab.Controls.Add(Me.Label286)
		Me.IGTab.Controls.Add(Me.Label285)
		Me.IGTab.Controls.Add(Me.Label284)
		Me.IGTab.Controls.Add(Me.Label283)
		Me.IGTab.Controls.Add(Me.Label282)
		Me.IGTab.Controls.Add(Me.Label277)
		Me.IGTab.Controls.Add(Me.RRLabelIGTab)
		Me.IGTab.Controls.Add(Me.RabbitCheckBoxIGTab)
		Me.IGTab.Controls.Add(Me.Label276)
		Me.IGTab.Controls.Add(Me.Label273)
		Me.IGTab.Controls.Add(Me.Label272)
		Me.IGTab.Controls.Add(Me.VarianceBoxIGTab)
		Me.IGTab.Controls.Add(Me.Label271)
		Me.IGTab.Controls.Add(Me.MaxBoxIGTab)
		Me.IGTab.Controls.Add(Me.Label268)
		Me.IGTab.Controls.Add(Me.MinBoxIGTab)
		Me.IGTab.Controls.Add(Me.ManVarCheckBoxIGTab)
		Me.IGTab.Controls.Add(Me.Label270)
		Me.IGTab.Location = New System.Drawing.Point(4, 25)
		Me.IGTab.Name = "IGTab"
		Me.IGTab.Size = New System.Drawing.Size(1192, 747)
		Me.IGTab.TabIndex = 6
		Me.IGTab.Text = "Iron-Granite"
		'
		'Label297
		'
		Me.Label297.BackColor = System.Drawing.SystemColors.Control
		Me.Label297.Location = New System.Drawing.Point(32, 584)
		Me.Label297.Name = "Label297"
		Me.Label297.Size = New System.Drawing.Size(88, 24)
		Me.Label297.TabIndex = 458
		Me.Label297.Text = "Min Damage"
		'
		'Label303
		'
		Me.Label303.BackColor = System.Drawing.SystemColors.Control
		Me.Label303.Location = New System.Drawing.Point(32, 560)
		Me.Label303.Name = "Label303"
		Me.Label303.Size = New System.Drawing.Size(88, 24)
		Me.Label303.TabIndex = 457
		Me.Label303.Text = "Max Damage"
		'
		'Label296
		'
		Me.Label296.Location = New System.Drawing.Point(640, 184)
		Me.Label296.Name = "Label296"
		Me.Label296.Size = New System.Drawing.Size(64, 23)
		Me.Label296.TabIndex = 456
		Me.Label296.Text = "Untinked:"
		Me.Label296.TextAlign = System.Drawing.ContentAlignment.TopRight
		'
		'CBCritDamBoxIGTab
		'
		Me.CBCritDamBoxIGTab.Location = New System.Drawing.Point(928, 184)
		Me.CBCritDamBoxIGTab.Name = "CBCritDamBoxIGTab"
		Me.CBCritDamBoxIGTab.ReadOnly = True
		Me.CBCritDamBoxIGTab.Size = New System.Drawing.Size(56, 22)
		Me.CBCritDamBoxIGTab.TabIndex = 455
		Me.CBCritDamBoxIGTab.Text = ""
		Me.CBCritDamBoxIGTab.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
		'
		'Label366
		'
		Me.Label366.Location = New System.Drawing.Point(848, 184)
		Me.Label366.Name = "Label366"
		Me.Label366.Size = New System.Drawing.Size(80, 24)
		Me.Label366.TabIndex = 454
		Me.Label366.Text = "CB Crit Dam"
		'
		'Label367
		'
		Me.Label367.Location = New System.Drawing.Point(712, 184)
		Me.Label367.Name = "Label367"
		Me.Label367.Size = New System.Drawing.Size(64, 24)
		Me.Label367.TabIndex = 453
		Me.Label367.Text = "Crit Dam"
		'
		'CritDamBoxIGTab
		'
		Me.CritDamBoxIGTab.Location = New System.Drawing.Point(776, 184)
		Me.CritDamBoxIGTab.Name = "CritDamBoxIGTab"
		Me.CritDamBoxIGTab.ReadOnly = True
		Me.CritDamBoxIGTab.Size = New System.Drawing.Size(56, 22)
		Me.CritDamBoxIGTab.TabIndex = 452
		Me.CritDamBoxIGTab.Text = ""
		Me.CritDamBoxIGTab.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
		'
		'CBCritMultBoxIGTab
		'
		Me.CBCritMultBoxIGTab.Location = New System.Drawing.Point(928, 160)
		Me.CBCritMultBoxIGTab.Name = "CBCritMultBoxIGTab"
		Me.CBCritMultBoxIGTab.ReadOnly = True
		Me.CBCritMultBoxIGTab.Size = New System.Drawing.Size(56, 22)
		Me.CBCritMultBoxIGTab.TabIndex = 451
		Me.CBCritMultBoxIGTab.Text = ""
		Me.CBCritMultBoxIGTab.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
		'
		'Label365
		'
		Me.Label365.Location = New System.Drawing.Point(848, 160)
		Me.Label365.Name = "Label365"
		Me.Label365.Size = New System.Drawing.Size(80, 24)
		Me.Label365.TabIndex = 450
		Me.Label365.Text = "CB Crit Mult"
		'
		'CritMultBoxIGTab
		'
		Me.CritMultBoxIGTab.Location = New System.Drawing.Point(928, 136)
		Me.CritMultBoxIGTab.Name = "CritMultBoxIGTab"
		Me.CritMultBoxIGTab.ReadOnly = True
		Me.CritMultBoxIGTab.Size = New System.Drawing.Size(56, 22)
		Me.CritMultBoxIGTab.TabIndex = 449
		Me.CritMultBoxIGTab.Text = ""
		Me.CritMultBoxIGTab.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
		'
		'Label269
		'
		Me.Label269.Location = New System.Drawing.Point(848, 136)
		Me.Label269.Name = "Label269"
		Me.Label269.Size = New System.Drawing.Size(80, 24)
		Me.Label269.TabIndex = 448
		Me.Label269.Text = "Crit Mult"
		'
		'Label360
		'
		Me.Label360.Location = New System.Drawing.Point(712, 160)
		Me.Label360.Name = "Label360"
		Me.Label360.Size = New System.Drawing.Size(64, 24)
		Me.Label360.TabIndex = 447
		Me.Label360.Text = "CS Crit %"
		'
		'CSCritPercBoxIGTab
		'
		Me.CSCritPercBoxIGTab.Location = New System.Drawing.Point(776, 160)
		Me.CSCritPercBoxIGTab.Name = "CSCritPercBoxIGTab"
		Me.CSCritPercBoxIGTab.ReadOnly = True
		Me.CSCritPercBoxIGTab.Size = New System.Drawing.Size(56, 22)
		Me.CSCritPercBoxIGTab.TabIndex = 446
		Me.CSCritPercBoxIGTab.Text = ""
		Me.CSCritPercBoxIGTab.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
		'
		'Label363
		'
		Me.Label363.Location = New System.Drawing.Point(712, 136)
		Me.Label363.Name = "Label363"
		Me.Label363.Size = New System.Drawing.Size(64, 24)
		Me.Label363.TabIndex = 445
		Me.Label363.Text = "Crit %"
		'
		'CritPercBoxIGTab
		'
		Me.CritPercBoxIGTab.Location = New System.Drawing.Point(776, 136)
		Me.CritPercBoxIGTab.Name = "CritPercBoxIGTab"
		Me.CritPercBoxIGTab.ReadOnly = True
		Me.CritPercBoxIGTab.Size = New System.Drawing.Size(56, 22)
		Me.CritPercBoxIGTab.TabIndex = 444
		Me.CritPercBoxIGTab.Text = ""
		Me.CritPercBoxIGTab.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
		'
		'ReverseGroupIGTab
		'
		Me.ReverseGroupIGTab.Controls.Add(Me.Label364)
		Me.ReverseGroupIGTab.Controls.Add(Me.Label347)
		Me.ReverseGroupIGTab.Controls.Add(Me.RevNTinksComboBoxIGTab)
		Me.ReverseGroupIGTab.Controls.Add(Me.Label346)
		Me.ReverseGroupIGTab.Controls.Add(Me.RevSFCheckBoxIGTab)
		Me.ReverseGroupIGTab.Controls.Add(Me.RevRabbitCheckBoxIGTab)
		Me.ReverseGroupIGTab.Controls.Add(Me.Label358)
		Me.ReverseGroupIGTab.Controls.Add(Me.RevMaxBoxIGTab)
		Me.ReverseGroupIGTab.Controls.Add(Me.RevMinBoxIGTab)
		Me.ReverseGroupIGTab.Controls.Add(Me.Label359)
		Me.ReverseGroupIGTab.Controls.Add(Me.Label348)
		Me.ReverseGroupIGTab.Controls.Add(Me.Label349)
		Me.ReverseGroupIGTab.Controls.Add(Me.Label350)
		Me.ReverseGroupIGTab.Controls.Add(Me.Label351)
		Me.ReverseGroupIGTab.Controls.Add(Me.Label352)
		Me.ReverseGroupIGTab.Controls.Add(Me.Label353)
		Me.ReverseGroupIGTab.Controls.Add(Me.Label354)
		Me.ReverseGroupIGTab.Controls.Add(Me.Label355)
		Me.ReverseGroupIGTab.Controls.Add(Me.Label356)
		Me.ReverseGroupIGTab.Controls.Add(Me.Label357)
		Me.ReverseGroupIGTab.Controls.Add(Me.Label361)
		Me.ReverseGroupIGTab.Controls.Add(Me.Label362)
		Me.ReverseGroupIGTab.Location = New System.Drawing.Point(608, 584)
		Me.ReverseGroupIGTab.Name = "ReverseGroupIGTab"
		Me.ReverseGroupIGTab.Size = New System.Drawing.Size(560, 144)
		Me.ReverseGroupIGTab.TabIndex = 440
		Me.ReverseGroupIGTab.TabStop = False
		Me.ReverseGroupIGTab.Text = "Reverse Tink Calculator (Note: Do not include imbues in N Tinks)"
		'
		'Label364
		'
		Me.Label364.Location = New System.Drawing.Point(56, 64)
		Me.Label364.Name = "Label364"
		Me.Label364.Size = New System.Drawing.Size(56, 16)
		Me.Label364.TabIndex = 443
		Me.Label364.Text = "N Iron"
		'
		'Label347
		'
		Me.Label347.Location = New System.Drawing.Point(112, 64)
		Me.Label347.Name = "Label347"
		Me.Label347.Size = New System.Drawing.Size(40, 16)
		Me.Label347.TabIndex = 442
		Me.Label347.Text = "0"
		Me.Label347.TextAlign = System.Drawing.ContentAlignment.TopCenter
		'
		'RevNTinksComboBoxIGTab
		'
		Me.RevNTinksComboBoxIGTab.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
		Me.RevNTinksComboBoxIGTab.Items.AddRange(New Object() {"1", "2", "3", "4", "5", "6", "7", "8", "9", "10"})
		Me.RevNTinksComboBoxIGTab.Location = New System.Drawing.Point(344, 32)
		Me.RevNTinksComboBoxIGTab.Name = "RevNTinksComboBoxIGTab"
		Me.RevNTinksComboBoxIGTab.Size = New System.Drawing.Size(64, 24)
		Me.RevNTinksComboBoxIGTab.TabIndex = 441
		'
		'Label346
		'
		Me.Label346.Location = New System.Drawing.Point(288, 32)
		Me.Label346.Name = "Label346"
		Me.Label346.Size = New System.Drawing.Size(56, 24)
		Me.Label346.TabIndex = 440
		Me.Label346.Text = "N Tinks"
		'
		'RevSFCheckBoxIGTab
		'
		Me.RevSFCheckBoxIGTab.CheckAlign = System.Drawing.ContentAlignment.MiddleRight
		Me.RevSFCheckBoxIGTab.Location = New System.Drawing.Point(496, 32)
		Me.RevSFCheckBoxIGTab.Name = "RevSFCheckBoxIGTab"
		Me.RevSFCheckBoxIGTab.Size = New System.Drawing.Size(48, 16)
		Me.RevSFCheckBoxIGTab.TabIndex = 439
		Me.RevSFCheckBoxIGTab.Text = "SF"
		'
		'RevRabbitCheckBoxIGTab
		'
		Me.RevRabbitCheckBoxIGTab.CheckAlign = System.Drawing.ContentAlignment.MiddleRight
		Me.RevRabbitCheckBoxIGTab.Location = New System.Drawing.Point(432, 32)
		Me.RevRabbitCheckBoxIGTab.Name = "RevRabbitCheckBoxIGTab"
		Me.RevRabbitCheckBoxIGTab.Size = New System.Drawing.Size(48, 16)
		Me.RevRabbitCheckBoxIGTab.TabIndex = 437
		Me.RevRabbitCheckBoxIGTab.Text = "RF"
		'
		'Label358
		'
		Me.Label358.Location = New System.Drawing.Point(152, 32)
		Me.Label358.Name = "Label358"
		Me.Label358.Size = New System.Drawing.Size(64, 24)
		Me.Label358.TabIndex = 435
		Me.Label358.Text = "Max Dam"
		'
		'RevMaxBoxIGTab
		'
		Me.RevMaxBoxIGTab.Location = New System.Drawing.Point(216, 32)
		Me.RevMaxBoxIGTab.Name = "RevMaxBoxIGTab"
		Me.RevMaxBoxIGTab.Size = New System.Drawing.Size(56, 22)
		Me.RevMaxBoxIGTab.TabIndex = 434
		Me.RevMaxBoxIGTab.Text = ""
		Me.RevMaxBoxIGTab.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
		'
		'RevMinBoxIGTab
		'
		Me.RevMinBoxIGTab.Location = New System.Drawing.Point(80, 32)
		Me.RevMinBoxIGTab.Name = "RevMinBoxIGTab"
		Me.RevMinBoxIGTab.Size = New System.Drawing.Size(56, 22)
		Me.RevMinBoxIGTab.TabIndex = 432
		Me.RevMinBoxIGTab.Text = ""
		Me.RevMinBoxIGTab.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
		'
		'Label359
		'
		Me.Label359.Location = New System.Drawing.Point(16, 32)
		Me.Label359.Name = "Label359"
		Me.Label359.Size = New System.Drawing.Size(64, 24)
		Me.Label359.TabIndex = 433
		Me.Label359.Text = "Min Dam"
		'
		'Label348
		'
		Me.Label348.Location = New System.Drawing.Point(512, 64)
		Me.Label348.Name = "Label348"
		Me.Label348.Size = New System.Drawing.Size(40, 16)
		Me.Label348.TabIndex = 429
		Me.Label348.Text = "10"
		Me.Label348.TextAlign = System.Drawing.ContentAlignment.TopCenter
		'
		'Label349
		'
		Me.Label349.Location = New System.Drawing.Point(152, 64)
		Me.Label349.Name = "Label349"
		Me.Label349.Size = New System.Drawing.Size(40, 16)
		Me.Label349.TabIndex = 428
		Me.Label349.Text = "1"
		Me.Label349.TextAlign = System.Drawing.ContentAlignment.TopCenter
		'
		'Label350
		'
		Me.Label350.Location = New System.Drawing.Point(192, 64)
		Me.Label350.Name = "Label350"
		Me.Label350.Size = New System.Drawing.Size(40, 16)
		Me.Label350.TabIndex = 427
		Me.Label350.Text = "2"
		Me.Label350.TextAlign = System.Drawing.ContentAlignment.TopCenter
		'
		'Label351
		'
		Me.Label351.Location = New System.Drawing.Point(232, 64)
		Me.Label351.Name = "Label351"
		Me.Label351.Size = New System.Drawing.Size(40, 16)
		Me.Label351.TabIndex = 426
		Me.Label351.Text = "3"
		Me.Label351.TextAlign = System.Drawing.ContentAlignment.TopCenter
		'
		'Label352
		'
		Me.Label352.Location = New System.Drawing.Point(272, 64)
		Me.Label352.Name = "Label352"
		Me.Label352.Size = New System.Drawing.Size(40, 16)
		Me.Label352.TabIndex = 425
		Me.Label352.Text = "4"
		Me.Label352.TextAlign = System.Drawing.ContentAlignment.TopCenter
		'
		'Label353
		'
		Me.Label353.Location = New System.Drawing.Point(312, 64)
		Me.Label353.Name = "Label353"
		Me.Label353.Size = New System.Drawing.Size(40, 16)
		Me.Label353.TabIndex = 424
		Me.Label353.Text = "5"
		Me.Label353.TextAlign = System.Drawing.ContentAlignment.TopCenter
		'
		'Label354
		'
		Me.Label354.Location = New System.Drawing.Point(352, 64)
		Me.Label354.Name = "Label354"
		Me.Label354.Size = New System.Drawing.Size(40, 16)
		Me.Label354.TabIndex = 423
		Me.Label354.Text = "6"
		Me.Label354.TextAlign = System.Drawing.ContentAlignment.TopCenter
		'
		'Label355
		'
		Me.Label355.Location = New System.Drawing.Point(392, 64)
		Me.Label355.Name = "Label355"
		Me.Label355.Size = New System.Drawing.Size(40, 16)
		Me.Label355.TabIndex = 422
		Me.Label355.Text = "7"
		Me.Label355.TextAlign = System.Drawing.ContentAlignment.TopCenter
		'
		'Label356
		'
		Me.Label356.Location = New System.Drawing.Point(432, 64)
		Me.Label356.Name = "Label356"
		Me.Label356.Size = New System.Drawing.Size(40, 16)
		Me.Label356.TabIndex = 421
		Me.Label356.Text = "8"
		Me.Label356.TextAlign = System.Drawing.ContentAlignment.TopCenter
		'
		'Label357
		'
		Me.Label357.Location = New System.Drawing.Point(472, 64)
		Me.Label357.Name = "Label357"
		Me.Label357.Size = New System.Drawing.Size(40, 16)
		Me.Label357.TabIndex = 420
		Me.Label357.Text = "9"
		Me.Label357.TextAlign = System.Drawing.ContentAlignment.TopCenter
		'
		'Label361
		'
		Me.Label361.BackColor = System.Drawing.SystemColors.Control
		Me.Label361.Location = New System.Drawing.Point(16, 112)
		Me.Label361.Name = "Label361"
		Me.Label361.Size = New System.Drawing.Size(88, 24)
		Me.Label361.TabIndex = 416
		Me.Label361.Text = "Min Damage"
		'
		'Label362
		'
		Me.Label362.BackColor = System.Drawing.SystemColors.Control
		Me.Label362.Location = New System.Drawing.Point(16, 88)
		Me.Label362.Name = "Label362"
		Me.Label362.Size = New System.Drawing.Size(88, 24)
		Me.Label362.TabIndex = 415
		Me.Label362.Text = "Max Damage"
		'
		'SFCheckBoxIGTab
		'
		Me.SFCheckBoxIGTab.Location = New System.Drawing.Point(448, 48)
		Me.SFCheckBoxIGTab.Name = "SFCheckBoxIGTab"
		Me.SFCheckBoxIGTab.Size = New System.Drawing.Size(16, 24)
		Me.SFCheckBoxIGTab.TabIndex = 414
		'
		'Label340
		'
		Me.Label340.Location = New System.Drawing.Point(288, 48)
		Me.Label340.Name = "Label340"
		Me.Label340.Size = New System.Drawing.Size(160, 24)
		Me.Label340.TabIndex = 413
		Me.Label340.Text = "Gem of Spectral Force"
		'
		'Label345
		'
		Me.Label345.Location = New System.Drawing.Point(472, 24)
		Me.Label345.Name = "Label345"
		Me.Label345.Size = New System.Drawing.Size(136, 48)
		Me.Label345.TabIndex = 412
		Me.Label345.Text = "Note: Do not check gem or foot if already applied."
		'
		'BTComboBoxIGTab
		'
		Me.BTComboBoxIGTab.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
		Me.BTComboBoxIGTab.Items.AddRange(New Object() {"None", "Minor", "Major", "Other"})
		Me.BTComboBoxIGTab.Location = New System.Drawing.Point(448, 96)
		Me.BTComboBoxIGTab.Name = "BTComboBoxIGTab"
		Me.BTComboBoxIGTab.Size = New System.Drawing.Size(80, 24)
		Me.BTComboBoxIGTab.TabIndex = 411
		'
		'BDComboBoxIGTab
		'
		Me.BDComboBoxIGTab.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
		Me.BDComboBoxIGTab.Items.AddRange(New Object() {"None", "Level 1", "Level 2", "Level 3", "Level 4", "Level 5", "Level 6", "Level 7", "Other"})
		Me.BDComboBoxIGTab.Location = New System.Drawing.Point(448, 72)
		Me.BDComboBoxIGTab.Name = "BDComboBoxIGTab"
		Me.BDComboBoxIGTab.Size = New System.Drawing.Size(80, 24)
		Me.BDComboBoxIGTab.TabIndex = 410
		'
		'ImpComboBoxIGTab
		'
		Me.ImpComboBoxIGTab.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
		Me.ImpComboBoxIGTab.Items.AddRange(New Object() {"None", "Level 1", "Level 2", "Level 3", "Level 4", "Level 5", "Level 6", "Level 7", "Other"})
		Me.ImpComboBoxIGTab.Location = New System.Drawing.Point(448, 168)
		Me.ImpComboBoxIGTab.Name = "ImpComboBoxIGTab"
		Me.ImpComboBoxIGTab.Size = New System.Drawing.Size(80, 24)
		Me.ImpComboBoxIGTab.TabIndex = 409
		'
		'VulnComboBoxIGTab
		'
		Me.VulnComboBoxIGTab.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
		Me.VulnComboBoxIGTab.Items.AddRange(New Object() {"None", "Level 1", "Level 2", "Level 3", "Level 4", "Level 5", "Level 6", "Level 7", "Other"})
		Me.VulnComboBoxIGTab.Location = New System.Drawing.Point(448, 144)
		Me.VulnComboBoxIGTab.Name = "VulnComboBoxIGTab"
		Me.VulnComboBoxIGTab.Size = New System.Drawing.Size(80, 24)
		Me.VulnComboBoxIGTab.TabIndex = 408
		'
		'Label344
		'
		Me.Label344.Location = New System.Drawing.Point(848, 536)
		Me.Label344.Name = "Label344"
		Me.Label344.Size = New System.Drawing.Size(312, 32)
		Me.Label344.TabIndex = 407
		Me.Label344.Text = "Note: While granite increases damage faster, iron is a harder tink so keep this i" & _
		"n mind while tinkering."
		'
		'Label343
		'
		Me.Label343.Location = New System.Drawing.Point(120, 544)
		Me.Label343.Name = "Label343"
		Me.Label343.Size = New System.Drawing.Size(40, 16)
		Me.Label343.TabIndex = 406
		Me.Label343.Text = "0"
		Me.Label343.TextAlign = System.Drawing.ContentAlignment.TopCenter
		'
		'Label274
		'
		Me.Label274.Location = New System.Drawing.Point(288, 168)
		Me.Label274.Name = "Label274"
		Me.Label274.Size = New System.Drawing.Size(160, 24)
		Me.Label274.TabIndex = 405
		Me.Label274.Text = "Imperil AL Reduction"
		'
		'ImpBoxIGTab
		'
		Me.ImpBoxIGTab.Location = New System.Drawing.Point(528, 168)
		Me.ImpBoxIGTab.Name = "ImpBoxIGTab"
		Me.ImpBoxIGTab.ReadOnly = True
		Me.ImpBoxIGTab.Size = New System.Drawing.Size(56, 22)
		Me.ImpBoxIGTab.TabIndex = 404
		Me.ImpBoxIGTab.Text = ""
		Me.ImpBoxIGTab.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
		'
		'Label342
		'
		Me.Label342.Location = New System.Drawing.Point(288, 144)
		Me.Label342.Name = "Label342"
		Me.Label342.Size = New System.Drawing.Size(160, 16)
		Me.Label342.TabIndex = 403
		Me.Label342.Text = "Vuln Damage Multiplier"
		'
		'VulnBoxIGTab
		'
		Me.VulnBoxIGTab.Location = New System.Drawing.Point(528, 144)
		Me.VulnBoxIGTab.Name = "VulnBoxIGTab"
		Me.VulnBoxIGTab.ReadOnly = True
		Me.VulnBoxIGTab.Size = New System.Drawing.Size(56, 22)
		Me.VulnBoxIGTab.TabIndex = 402
		Me.VulnBoxIGTab.Text = ""
		Me.VulnBoxIGTab.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
		'
		'BTBoxIGTab
		'
		Me.BTBoxIGTab.Location = New System.Drawing.Point(528, 96)
		Me.BTBoxIGTab.Name = "BTBoxIGTab"
		Me.BTBoxIGTab.ReadOnly = True
		Me.BTBoxIGTab.Size = New System.Drawing.Size(56, 22)
		Me.BTBoxIGTab.TabIndex = 401
		Me.BTBoxIGTab.Text = ""
		Me.BTBoxIGTab.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
		'
		'BDBoxIGTab
		'
		Me.BDBoxIGTab.Location = New System.Drawing.Point(528, 72)
		Me.BDBoxIGTab.Name = "BDBoxIGTab"
		Me.BDBoxIGTab.ReadOnly = True
		Me.BDBoxIGTab.Size = New System.Drawing.Size(56, 22)
		Me.BDBoxIGTab.TabIndex = 400
		Me.BDBoxIGTab.Text = ""
		Me.BDBoxIGTab.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
		'
		'AvgDamUntinkedBoxIGTab
		'
		Me.AvgDamUntinkedBoxIGTab.Location = New System.Drawing.Point(1104, 184)
		Me.AvgDamUntinkedBoxIGTab.Name = "AvgDamUntinkedBoxIGTab"
		Me.AvgDamUntinkedBoxIGTab.ReadOnly = True
		Me.AvgDamUntinkedBoxIGTab.Size = New System.Drawing.Size(56, 22)
		Me.AvgDamUntinkedBoxIGTab.TabIndex = 399
		Me.AvgDamUntinkedBoxIGTab.Text = ""
		Me.AvgDamUntinkedBoxIGTab.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
		'
		'Label341
		'
		Me.Label341.Location = New System.Drawing.Point(1000, 184)
		Me.Label341.Name = "Label341"
		Me.Label341.Size = New System.Drawing.Size(96, 24)
		Me.Label341.TabIndex = 398
		Me.Label341.Text = "Avg Dam"
		'
		'Label339
		'
		Me.Label339.Location = New System.Drawing.Point(1000, 160)
		Me.Label339.Name = "Label339"
		Me.Label339.Size = New System.Drawing.Size(96, 24)
		Me.Label339.TabIndex = 397
		Me.Label339.Text = "RR Vuln Level"
		'
		'RRVulnBoxIGTab
		'
		Me.RRVulnBoxIGTab.Location = New System.Drawing.Point(1104, 160)
		Me.RRVulnBoxIGTab.Name = "RRVulnBoxIGTab"
		Me.RRVulnBoxIGTab.ReadOnly = True
		Me.RRVulnBoxIGTab.Size = New System.Drawing.Size(56, 22)
		Me.RRVulnBoxIGTab.TabIndex = 396
		Me.RRVulnBoxIGTab.Text = ""
		Me.RRVulnBoxIGTab.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
		'
		'Label338
		'
		Me.Label338.Location = New System.Drawing.Point(1000, 136)
		Me.Label338.Name = "Label338"
		Me.Label338.Size = New System.Drawing.Size(96, 24)
		Me.Label338.TabIndex = 395
		Me.Label338.Text = "AR AL Equiv"
		'
		'ARALBoxIGTab
		'
		Me.ARALBoxIGTab.Location = New System.Drawing.Point(1104, 136)
		Me.ARALBoxIGTab.Name = "ARALBoxIGTab"
		Me.ARALBoxIGTab.ReadOnly = True
		Me.ARALBoxIGTab.Size = New System.Drawing.Size(56, 22)
		Me.ARALBoxIGTab.TabIndex = 394
		Me.ARALBoxIGTab.Text = ""
		Me.ARALBoxIGTab.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
		'
		'GroupBox1
		'
		Me.GroupBox1.Controls.Add(Me.ALTestBoxIGTab)
		Me.GroupBox1.Controls.Add(Me.Label337)
		Me.GroupBox1.Controls.Add(Me.CritTestBoxIGTab)
		Me.GroupBox1.Controls.Add(Me.Label336)
		Me.GroupBox1.Controls.Add(Me.MaxTestBoxIGTab)
		Me.GroupBox1.Controls.Add(Me.Label335)
		Me.GroupBox1.Location = New System.Drawing.Point(744, 24)
		Me.GroupBox1.Name = "GroupBox1"
		Me.GroupBox1.Size = New System.Drawing.Size(416, 104)
		Me.GroupBox1.TabIndex = 393
		Me.GroupBox1.TabStop = False
		Me.GroupBox1.Text = "Estimate AL of Target"
		'
		'ALTestBoxIGTab
		'
		Me.ALTestBoxIGTab.Location = New System.Drawing.Point(312, 56)
		Me.ALTestBoxIGTab.Name = "ALTestBoxIGTab"
		Me.ALTestBoxIGTab.ReadOnly = True
		Me.ALTestBoxIGTab.Size = New System.Drawing.Size(56, 22)
		Me.ALTestBoxIGTab.TabIndex = 162
		Me.ALTestBoxIGTab.Text = ""
		Me.ALTestBoxIGTab.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
		'
		'Label337
		'
		Me.Label337.Location = New System.Drawing.Point(304, 32)
		Me.Label337.Name = "Label337"
		Me.Label337.Size = New System.Drawing.Size(88, 24)
		Me.Label337.TabIndex = 161
		Me.Label337.Text = "Estimate AL"
		'
		'CritTestBoxIGTab
		'
		Me.CritTestBoxIGTab.Location = New System.Drawing.Point(200, 64)
		Me.CritTestBoxIGTab.Name = "CritTestBoxIGTab"
		Me.CritTestBoxIGTab.Size = New System.Drawing.Size(56, 22)
		Me.CritTestBoxIGTab.TabIndex = 160
		Me.CritTestBoxIGTab.Text = ""
		Me.CritTestBoxIGTab.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
		'
		'Label336
		'
		Me.Label336.Location = New System.Drawing.Point(16, 64)
		Me.Label336.Name = "Label336"
		Me.Label336.Size = New System.Drawing.Size(168, 32)
		Me.Label336.TabIndex = 159
		Me.Label336.Text = "Actual Critical Damage of Test Weapon During Test"
		'
		'MaxTestBoxIGTab
		'
		Me.MaxTestBoxIGTab.Location = New System.Drawing.Point(200, 24)
		Me.MaxTestBoxIGTab.Name = "MaxTestBoxIGTab"
		Me.MaxTestBoxIGTab.Size = New System.Drawing.Size(56, 22)
		Me.MaxTestBoxIGTab.TabIndex = 158
		Me.MaxTestBoxIGTab.Text = ""
		Me.MaxTestBoxIGTab.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
		'
		'Label335
		'
		Me.Label335.Location = New System.Drawing.Point(16, 24)
		Me.Label335.Name = "Label335"
		Me.Label335.Size = New System.Drawing.Size(168, 32)
		Me.Label335.TabIndex = 157
		Me.Label335.Text = "Maximum Damage of Test Weapon During Test"
		'
		'Label332
		'
		Me.Label332.Location = New System.Drawing.Point(32, 168)
	End Sub
End Class
