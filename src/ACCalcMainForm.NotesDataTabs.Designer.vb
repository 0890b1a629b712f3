Partial Public Class ACCalcMainForm
    Inherits System.Windows.Forms.Form

#Region " Windows Form Designer generated code "

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer. 
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> Private Sub InitializeComponentPart7()
        Dim resources As System.Resources.ResourceManager = New System.Resources.ResourceManager(GetType(ACCalcMainForm))
        Me.Label332.Name = "Label332"
        Me.Label332.Size = New System.Drawing.Size(128, 24)
        Me.Label332.TabIndex = 392
        Me.Label332.Text = "Target AL"
        Me.ALBoxIGTab.Location = New System.Drawing.Point(192, 168)
        Me.ALBoxIGTab.Name = "ALBoxIGTab"
        Me.ALBoxIGTab.Size = New System.Drawing.Size(56, 22)
        Me.ALBoxIGTab.TabIndex = 391
        Me.ALBoxIGTab.Text = ""
        Me.ALBoxIGTab.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.Label331.Location = New System.Drawing.Point(0, 536)
        Me.Label331.Name = "Label331"
        Me.Label331.Size = New System.Drawing.Size(128, 24)
        Me.Label331.TabIndex = 386
        Me.Label331.Text = "Dmg Final Tink/Iron"
        Me.Label331.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.Label321.Location = New System.Drawing.Point(520, 544)
        Me.Label321.Name = "Label321"
        Me.Label321.Size = New System.Drawing.Size(40, 16)
        Me.Label321.TabIndex = 385
        Me.Label321.Text = "10"
        Me.Label321.TextAlign = System.Drawing.ContentAlignment.TopCenter
        Me.Label322.Location = New System.Drawing.Point(160, 544)
        Me.Label322.Name = "Label322"
        Me.Label322.Size = New System.Drawing.Size(40, 16)
        Me.Label322.TabIndex = 384
        Me.Label322.Text = "1"
        Me.Label322.TextAlign = System.Drawing.ContentAlignment.TopCenter
        Me.Label323.Location = New System.Drawing.Point(200, 544)
        Me.Label323.Name = "Label323"
        Me.Label323.Size = New System.Drawing.Size(40, 16)
        Me.Label323.TabIndex = 383
        Me.Label323.Text = "2"
        Me.Label323.TextAlign = System.Drawing.ContentAlignment.TopCenter
        Me.Label324.Location = New System.Drawing.Point(240, 544)
        Me.Label324.Name = "Label324"
        Me.Label324.Size = New System.Drawing.Size(40, 16)
        Me.Label324.TabIndex = 382
        Me.Label324.Text = "3"
        Me.Label324.TextAlign = System.Drawing.ContentAlignment.TopCenter
        Me.Label325.Location = New System.Drawing.Point(280, 544)
        Me.Label325.Name = "Label325"
        Me.Label325.Size = New System.Drawing.Size(40, 16)
        Me.Label325.TabIndex = 381
        Me.Label325.Text = "4"
        Me.Label325.TextAlign = System.Drawing.ContentAlignment.TopCenter
        Me.Label326.Location = New System.Drawing.Point(320, 544)
        Me.Label326.Name = "Label326"
        Me.Label326.Size = New System.Drawing.Size(40, 16)
        Me.Label326.TabIndex = 380
        Me.Label326.Text = "5"
        Me.Label326.TextAlign = System.Drawing.ContentAlignment.TopCenter
        Me.Label327.Location = New System.Drawing.Point(360, 544)
        Me.Label327.Name = "Label327"
        Me.Label327.Size = New System.Drawing.Size(40, 16)
        Me.Label327.TabIndex = 379
        Me.Label327.Text = "6"
        Me.Label327.TextAlign = System.Drawing.ContentAlignment.TopCenter
        Me.Label328.Location = New System.Drawing.Point(400, 544)
        Me.Label328.Name = "Label328"
        Me.Label328.Size = New System.Drawing.Size(40, 16)
        Me.Label328.TabIndex = 378
        Me.Label328.Text = "7"
        Me.Label328.TextAlign = System.Drawing.ContentAlignment.TopCenter
        Me.Label329.Location = New System.Drawing.Point(440, 544)
        Me.Label329.Name = "Label329"
        Me.Label329.Size = New System.Drawing.Size(40, 16)
        Me.Label329.TabIndex = 377
        Me.Label329.Text = "8"
        Me.Label329.TextAlign = System.Drawing.ContentAlignment.TopCenter
        Me.Label330.Location = New System.Drawing.Point(480, 544)
        Me.Label330.Name = "Label330"
        Me.Label330.Size = New System.Drawing.Size(40, 16)
        Me.Label330.TabIndex = 376
        Me.Label330.Text = "9"
        Me.Label330.TextAlign = System.Drawing.ContentAlignment.TopCenter
        Me.Label281.BackColor = System.Drawing.SystemColors.Control
        Me.Label281.Location = New System.Drawing.Point(32, 704)
        Me.Label281.Name = "Label281"
        Me.Label281.Size = New System.Drawing.Size(88, 24)
        Me.Label281.TabIndex = 375
        Me.Label281.Text = "No Imbue"
        Me.Label301.BackColor = System.Drawing.SystemColors.Control
        Me.Label301.Location = New System.Drawing.Point(32, 680)
        Me.Label301.Name = "Label301"
        Me.Label301.Size = New System.Drawing.Size(88, 24)
        Me.Label301.TabIndex = 374
        Me.Label301.Text = "Critical Blow"
        Me.Label307.BackColor = System.Drawing.SystemColors.Control
        Me.Label307.Location = New System.Drawing.Point(32, 656)
        Me.Label307.Name = "Label307"
        Me.Label307.Size = New System.Drawing.Size(88, 24)
        Me.Label307.TabIndex = 373
        Me.Label307.Text = "Critical Strike"
        Me.Label313.BackColor = System.Drawing.SystemColors.Control
        Me.Label313.Location = New System.Drawing.Point(32, 632)
        Me.Label313.Name = "Label313"
        Me.Label313.Size = New System.Drawing.Size(88, 24)
        Me.Label313.TabIndex = 372
        Me.Label313.Text = "Armor Rend"
        Me.Label319.BackColor = System.Drawing.SystemColors.Control
        Me.Label319.Location = New System.Drawing.Point(32, 608)
        Me.Label319.Name = "Label319"
        Me.Label319.Size = New System.Drawing.Size(88, 24)
        Me.Label319.TabIndex = 371
        Me.Label319.Text = "Resist Rend"
        Me.BaseSkillBoxIGTab.Location = New System.Drawing.Point(192, 120)
        Me.BaseSkillBoxIGTab.Name = "BaseSkillBoxIGTab"
        Me.BaseSkillBoxIGTab.Size = New System.Drawing.Size(56, 22)
        Me.BaseSkillBoxIGTab.TabIndex = 370
        Me.BaseSkillBoxIGTab.Text = ""
        Me.BaseSkillBoxIGTab.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.Label320.Location = New System.Drawing.Point(32, 144)
        Me.Label320.Name = "Label320"
        Me.Label320.Size = New System.Drawing.Size(128, 24)
        Me.Label320.TabIndex = 369
        Me.Label320.Text = "Buffed Skill"
        Me.Label314.Location = New System.Drawing.Point(1120, 248)
        Me.Label314.Name = "Label314"
        Me.Label314.Size = New System.Drawing.Size(40, 32)
        Me.Label314.TabIndex = 305
        Me.Label314.Text = "N Gran"
        Me.Label314.TextAlign = System.Drawing.ContentAlignment.TopCenter
        Me.UITinkLabelIGTab.Location = New System.Drawing.Point(1080, 248)
        Me.UITinkLabelIGTab.Name = "UITinkLabelIGTab"
        Me.UITinkLabelIGTab.Size = New System.Drawing.Size(40, 32)
        Me.UITinkLabelIGTab.TabIndex = 304
        Me.UITinkLabelIGTab.Text = "N Iron"
        Me.UITinkLabelIGTab.TextAlign = System.Drawing.ContentAlignment.TopCenter
        Me.Label316.Location = New System.Drawing.Point(1040, 248)
        Me.Label316.Name = "Label316"
        Me.Label316.Size = New System.Drawing.Size(40, 32)
        Me.Label316.TabIndex = 300
        Me.Label316.Text = "Max Dam"
        Me.Label316.TextAlign = System.Drawing.ContentAlignment.TopCenter
        Me.Label317.Location = New System.Drawing.Point(1000, 248)
        Me.Label317.Name = "Label317"
        Me.Label317.Size = New System.Drawing.Size(40, 32)
        Me.Label317.TabIndex = 299
        Me.Label317.Text = "Min Dam"
        Me.Label317.TextAlign = System.Drawing.ContentAlignment.TopCenter
        Me.Label318.Location = New System.Drawing.Point(960, 248)
        Me.Label318.Name = "Label318"
        Me.Label318.Size = New System.Drawing.Size(40, 32)
        Me.Label318.TabIndex = 298
        Me.Label318.Text = "Avg Dam"
        Me.Label318.TextAlign = System.Drawing.ContentAlignment.TopCenter
        Me.NILabelIGTab.BackColor = System.Drawing.SystemColors.Control
        Me.NILabelIGTab.Location = New System.Drawing.Point(960, 216)
        Me.NILabelIGTab.Name = "NILabelIGTab"
        Me.NILabelIGTab.Size = New System.Drawing.Size(200, 24)
        Me.NILabelIGTab.TabIndex = 297
        Me.NILabelIGTab.Text = "No Imbue"
        Me.NILabelIGTab.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.Label308.Location = New System.Drawing.Point(896, 248)
        Me.Label308.Name = "Label308"
        Me.Label308.Size = New System.Drawing.Size(40, 32)
        Me.Label308.TabIndex = 279
        Me.Label308.Text = "N Gran"
        Me.Label308.TextAlign = System.Drawing.ContentAlignment.TopCenter
        Me.CBTinkLabelIGTab.Location = New System.Drawing.Point(856, 248)
        Me.CBTinkLabelIGTab.Name = "CBTinkLabelIGTab"
        Me.CBTinkLabelIGTab.Size = New System.Drawing.Size(40, 32)
        Me.CBTinkLabelIGTab.TabIndex = 278
        Me.CBTinkLabelIGTab.Text = "N Iron"
        Me.CBTinkLabelIGTab.TextAlign = System.Drawing.ContentAlignment.TopCenter
        Me.Label310.Location = New System.Drawing.Point(816, 248)
        Me.Label310.Name = "Label310"
        Me.Label310.Size = New System.Drawing.Size(40, 32)
        Me.Label310.TabIndex = 274
        Me.Label310.Text = "Max Dam"
        Me.Label310.TextAlign = System.Drawing.ContentAlignment.TopCenter
        Me.Label311.Location = New System.Drawing.Point(776, 248)
        Me.Label311.Name = "Label311"
        Me.Label311.Size = New System.Drawing.Size(40, 32)
        Me.Label311.TabIndex = 273
        Me.Label311.Text = "Min Dam"
        Me.Label311.TextAlign = System.Drawing.ContentAlignment.TopCenter
        Me.Label312.Location = New System.Drawing.Point(736, 248)
        Me.Label312.Name = "Label312"
        Me.Label312.Size = New System.Drawing.Size(40, 32)
        Me.Label312.TabIndex = 272
        Me.Label312.Text = "Avg Dam"
        Me.Label312.TextAlign = System.Drawing.ContentAlignment.TopCenter
        Me.CBLabelIGTab.BackColor = System.Drawing.SystemColors.Control
        Me.CBLabelIGTab.Location = New System.Drawing.Point(736, 216)
        Me.CBLabelIGTab.Name = "CBLabelIGTab"
        Me.CBLabelIGTab.Size = New System.Drawing.Size(200, 24)
        Me.CBLabelIGTab.TabIndex = 271
        Me.CBLabelIGTab.Text = "Critical Blow"
        Me.CBLabelIGTab.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.Label302.Location = New System.Drawing.Point(672, 248)
        Me.Label302.Name = "Label302"
        Me.Label302.Size = New System.Drawing.Size(40, 32)
        Me.Label302.TabIndex = 253
        Me.Label302.Text = "N Gran"
        Me.Label302.TextAlign = System.Drawing.ContentAlignment.TopCenter
        Me.CSTinkLabelIGTab.Location = New System.Drawing.Point(632, 248)
        Me.CSTinkLabelIGTab.Name = "CSTinkLabelIGTab"
        Me.CSTinkLabelIGTab.Size = New System.Drawing.Size(40, 32)
        Me.CSTinkLabelIGTab.TabIndex = 252
        Me.CSTinkLabelIGTab.Text = "N Iron"
        Me.CSTinkLabelIGTab.TextAlign = System.Drawing.ContentAlignment.TopCenter
        Me.Label304.Location = New System.Drawing.Point(592, 248)
        Me.Label304.Name = "Label304"
        Me.Label304.Size = New System.Drawing.Size(40, 32)
        Me.Label304.TabIndex = 248
        Me.Label304.Text = "Max Dam"
        Me.Label304.TextAlign = System.Drawing.ContentAlignment.TopCenter
        Me.Label305.Location = New System.Drawing.Point(552, 248)
        Me.Label305.Name = "Label305"
        Me.Label305.Size = New System.Drawing.Size(40, 32)
        Me.Label305.TabIndex = 247
        Me.Label305.Text = "Min Dam"
        Me.Label305.TextAlign = System.Drawing.ContentAlignment.TopCenter
        Me.Label306.Location = New System.Drawing.Point(512, 248)
        Me.Label306.Name = "Label306"
        Me.Label306.Size = New System.Drawing.Size(40, 32)
        Me.Label306.TabIndex = 246
        Me.Label306.Text = "Avg Dam"
        Me.Label306.TextAlign = System.Drawing.ContentAlignment.TopCenter
        Me.CSLabelIGTab.BackColor = System.Drawing.SystemColors.Control
        Me.CSLabelIGTab.Location = New System.Drawing.Point(512, 216)
        Me.CSLabelIGTab.Name = "CSLabelIGTab"
        Me.CSLabelIGTab.Size = New System.Drawing.Size(200, 24)
        Me.CSLabelIGTab.TabIndex = 245
        Me.CSLabelIGTab.Text = "Critical Strike"
        Me.CSLabelIGTab.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.Label280.Location = New System.Drawing.Point(448, 248)
        Me.Label280.Name = "Label280"
        Me.Label280.Size = New System.Drawing.Size(40, 32)
        Me.Label280.TabIndex = 227
        Me.Label280.Text = "N Gran"
        Me.Label280.TextAlign = System.Drawing.ContentAlignment.TopCenter
        Me.ARTinkLabelIGTab.Location = New System.Drawing.Point(408, 248)
        Me.ARTinkLabelIGTab.Name = "ARTinkLabelIGTab"
        Me.ARTinkLabelIGTab.Size = New System.Drawing.Size(40, 32)
        Me.ARTinkLabelIGTab.TabIndex = 226
        Me.ARTinkLabelIGTab.Text = "N Iron"
        Me.ARTinkLabelIGTab.TextAlign = System.Drawing.ContentAlignment.TopCenter
        Me.Label298.Location = New System.Drawing.Point(368, 248)
        Me.Label298.Name = "Label298"
        Me.Label298.Size = New System.Drawing.Size(40, 32)
        Me.Label298.TabIndex = 222
        Me.Label298.Text = "Max Dam"
        Me.Label298.TextAlign = System.Drawing.ContentAlignment.TopCenter
        Me.Label299.Location = New System.Drawing.Point(328, 248)
        Me.Label299.Name = "Label299"
        Me.Label299.Size = New System.Drawing.Size(40, 32)
        Me.Label299.TabIndex = 221
        Me.Label299.Text = "Min Dam"
        Me.Label299.TextAlign = System.Drawing.ContentAlignment.TopCenter
        Me.Label300.Location = New System.Drawing.Point(288, 248)
        Me.Label300.Name = "Label300"
        Me.Label300.Size = New System.Drawing.Size(40, 32)
        Me.Label300.TabIndex = 220
        Me.Label300.Text = "Avg Dam"
        Me.Label300.TextAlign = System.Drawing.ContentAlignment.TopCenter
        Me.ARLabelIGTab.BackColor = System.Drawing.SystemColors.Control
        Me.ARLabelIGTab.Location = New System.Drawing.Point(288, 216)
        Me.ARLabelIGTab.Name = "ARLabelIGTab"
        Me.ARLabelIGTab.Size = New System.Drawing.Size(200, 24)
        Me.ARLabelIGTab.TabIndex = 219
        Me.ARLabelIGTab.Text = "Armor Rend"
        Me.ARLabelIGTab.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.UACheckBoxIGTab.Location = New System.Drawing.Point(448, 120)
        Me.UACheckBoxIGTab.Name = "UACheckBoxIGTab"
        Me.UACheckBoxIGTab.Size = New System.Drawing.Size(16, 24)
        Me.UACheckBoxIGTab.TabIndex = 218
        Me.Label279.Location = New System.Drawing.Point(288, 120)
        Me.Label279.Name = "Label279"
        Me.Label279.Size = New System.Drawing.Size(160, 16)
        Me.Label279.TabIndex = 217
        Me.Label279.Text = "Unarmed Combat"
        Me.BuffedSkillBoxIGTab.Location = New System.Drawing.Point(192, 144)
        Me.BuffedSkillBoxIGTab.Name = "BuffedSkillBoxIGTab"
        Me.BuffedSkillBoxIGTab.Size = New System.Drawing.Size(56, 22)
        Me.BuffedSkillBoxIGTab.TabIndex = 216
        Me.BuffedSkillBoxIGTab.Text = ""
        Me.BuffedSkillBoxIGTab.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.Label278.Location = New System.Drawing.Point(32, 120)
        Me.Label278.Name = "Label278"
        Me.Label278.Size = New System.Drawing.Size(128, 24)
        Me.Label278.TabIndex = 215
        Me.Label278.Text = "Base Skill"
        Me.Label295.Location = New System.Drawing.Point(224, 248)
        Me.Label295.Name = "Label295"
        Me.Label295.Size = New System.Drawing.Size(40, 32)
        Me.Label295.TabIndex = 194
        Me.Label295.Text = "N Gran"
        Me.Label295.TextAlign = System.Drawing.ContentAlignment.TopCenter
        Me.RRTinkLabelIGTab.Location = New System.Drawing.Point(184, 248)
        Me.RRTinkLabelIGTab.Name = "RRTinkLabelIGTab"
        Me.RRTinkLabelIGTab.Size = New System.Drawing.Size(40, 32)
        Me.RRTinkLabelIGTab.TabIndex = 193
        Me.RRTinkLabelIGTab.Text = "N Iron"
        Me.RRTinkLabelIGTab.TextAlign = System.Drawing.ContentAlignment.TopCenter
        Me.Label294.Location = New System.Drawing.Point(144, 248)
        Me.Label294.Name = "Label294"
        Me.Label294.Size = New System.Drawing.Size(40, 32)
        Me.Label294.TabIndex = 189
        Me.Label294.Text = "Max Dam"
        Me.Label294.TextAlign = System.Drawing.ContentAlignment.TopCenter
        Me.Label293.Location = New System.Drawing.Point(104, 248)
        Me.Label293.Name = "Label293"
        Me.Label293.Size = New System.Drawing.Size(40, 32)
        Me.Label293.TabIndex = 188
        Me.Label293.Text = "Min Dam"
        Me.Label293.TextAlign = System.Drawing.ContentAlignment.TopCenter
        Me.Label292.Location = New System.Drawing.Point(24, 288)
        Me.Label292.Name = "Label292"
        Me.Label292.Size = New System.Drawing.Size(36, 24)
        Me.Label292.TabIndex = 187
        Me.Label292.Text = "10"
        Me.Label292.TextAlign = System.Drawing.ContentAlignment.TopCenter
        Me.Label289.Location = New System.Drawing.Point(24, 504)
        Me.Label289.Name = "Label289"
        Me.Label289.Size = New System.Drawing.Size(36, 24)
        Me.Label289.TabIndex = 186
        Me.Label289.Text = "1"
        Me.Label289.TextAlign = System.Drawing.ContentAlignment.TopCenter
        Me.Label290.Location = New System.Drawing.Point(24, 480)
        Me.Label290.Name = "Label290"
        Me.Label290.Size = New System.Drawing.Size(36, 24)
        Me.Label290.TabIndex = 185
        Me.Label290.Text = "2"
        Me.Label290.TextAlign = System.Drawing.ContentAlignment.TopCenter
        Me.Label291.Location = New System.Drawing.Point(24, 456)
        Me.Label291.Name = "Label291"
        Me.Label291.Size = New System.Drawing.Size(36, 24)
        Me.Label291.TabIndex = 184
        Me.Label291.Text = "3"
        Me.Label291.TextAlign = System.Drawing.ContentAlignment.TopCenter
        Me.Label288.Location = New System.Drawing.Point(24, 432)
        Me.Label288.Name = "Label288"
        Me.Label288.Size = New System.Drawing.Size(36, 24)
        Me.Label288.TabIndex = 183
        Me.Label288.Text = "4"
        Me.Label288.TextAlign = System.Drawing.ContentAlignment.TopCenter
        Me.Label287.Location = New System.Drawing.Point(24, 408)
        Me.Label287.Name = "Label287"
        Me.Label287.Size = New System.Drawing.Size(36, 24)
        Me.Label287.TabIndex = 182
        Me.Label287.Text = "5"
        Me.Label287.TextAlign = System.Drawing.ContentAlignment.TopCenter
        Me.Label286.Location = New System.Drawing.Point(24, 384)
        Me.Label286.Name = "Label286"
        Me.Label286.Size = New System.Drawing.Size(36, 24)
        Me.Label286.TabIndex = 181
        Me.Label286.Text = "6"
        Me.Label286.TextAlign = System.Drawing.ContentAlignment.TopCenter
        Me.Label285.Location = New System.Drawing.Point(24, 360)
        Me.Label285.Name = "Label285"
        Me.Label285.Size = New System.Drawing.Size(36, 24)
        Me.Label285.TabIndex = 180
        Me.Label285.Text = "7"
        Me.Label285.TextAlign = System.Drawing.ContentAlignment.TopCenter
        Me.Label284.Location = New System.Drawing.Point(24, 336)
        Me.Label284.Name = "Label284"
        Me.Label284.Size = New System.Drawing.Size(36, 24)
        Me.Label284.TabIndex = 179
        Me.Label284.Text = "8"
        Me.Label284.TextAlign = System.Drawing.ContentAlignment.TopCenter
        Me.Label283.Location = New System.Drawing.Point(24, 312)
        Me.Label283.Name = "Label283"
        Me.Label283.Size = New System.Drawing.Size(36, 24)
        Me.Label283.TabIndex = 178
        Me.Label283.Text = "9"
        Me.Label283.TextAlign = System.Drawing.ContentAlignment.TopCenter
        Me.Label282.Location = New System.Drawing.Point(24, 248)
        Me.Label282.Name = "Label282"
        Me.Label282.Size = New System.Drawing.Size(40, 32)
        Me.Label282.TabIndex = 177
        Me.Label282.Text = "Tink Num"
        Me.Label282.TextAlign = System.Drawing.ContentAlignment.TopCenter
        Me.Label277.Location = New System.Drawing.Point(64, 248)
        Me.Label277.Name = "Label277"
        Me.Label277.Size = New System.Drawing.Size(40, 32)
        Me.Label277.TabIndex = 176
        Me.Label277.Text = "Avg Dam"
        Me.Label277.TextAlign = System.Drawing.ContentAlignment.TopCenter
        Me.RRLabelIGTab.BackColor = System.Drawing.SystemColors.Control
        Me.RRLabelIGTab.Location = New System.Drawing.Point(64, 216)
        Me.RRLabelIGTab.Name = "RRLabelIGTab"
        Me.RRLabelIGTab.Size = New System.Drawing.Size(200, 24)
        Me.RRLabelIGTab.TabIndex = 172
        Me.RRLabelIGTab.Text = "Resist Rend"
        Me.RRLabelIGTab.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.RabbitCheckBoxIGTab.Location = New System.Drawing.Point(448, 24)
        Me.RabbitCheckBoxIGTab.Name = "RabbitCheckBoxIGTab"
        Me.RabbitCheckBoxIGTab.Size = New System.Drawing.Size(16, 24)
        Me.RabbitCheckBoxIGTab.TabIndex = 171
        Me.Label276.Location = New System.Drawing.Point(288, 24)
        Me.Label276.Name = "Label276"
        Me.Label276.Size = New System.Drawing.Size(160, 24)
        Me.Label276.TabIndex = 170
        Me.Label276.Text = "Rabbit's Foot"
        Me.Label273.Location = New System.Drawing.Point(288, 96)
        Me.Label273.Name = "Label273"
        Me.Label273.Size = New System.Drawing.Size(160, 16)
        Me.Label273.TabIndex = 163
        Me.Label273.Text = "BT Damage"
        Me.Label272.Location = New System.Drawing.Point(288, 72)
        Me.Label272.Name = "Label272"
        Me.Label272.Size = New System.Drawing.Size(160, 16)
        Me.Label272.TabIndex = 159
        Me.Label272.Text = "BD Damage"
        Me.VarianceBoxIGTab.Location = New System.Drawing.Point(192, 72)
        Me.VarianceBoxIGTab.Name = "VarianceBoxIGTab"
        Me.VarianceBoxIGTab.ReadOnly = True
        Me.VarianceBoxIGTab.Size = New System.Drawing.Size(56, 22)
        Me.VarianceBoxIGTab.TabIndex = 158
        Me.VarianceBoxIGTab.Text = ""
        Me.VarianceBoxIGTab.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.Label271.Location = New System.Drawing.Point(32, 72)
        Me.Label271.Name = "Label271"
        Me.Label271.Size = New System.Drawing.Size(64, 24)
        Me.Label271.TabIndex = 157
        Me.Label271.Text = "Variance"
        Me.MaxBoxIGTab.Location = New System.Drawing.Point(192, 24)
        Me.MaxBoxIGTab.Name = "MaxBoxIGTab"
        Me.MaxBoxIGTab.Size = New System.Drawing.Size(56, 22)
        Me.MaxBoxIGTab.TabIndex = 156
        Me.MaxBoxIGTab.Text = ""
        Me.MaxBoxIGTab.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.Label268.Location = New System.Drawing.Point(32, 48)
        Me.Label268.Name = "Label268"
        Me.Label268.Size = New System.Drawing.Size(128, 24)
        Me.Label268.TabIndex = 155
        Me.Label268.Text = "Minimum Damage"
        Me.MinBoxIGTab.Location = New System.Drawing.Point(192, 48)
        Me.MinBoxIGTab.Name = "MinBoxIGTab"
        Me.MinBoxIGTab.Size = New System.Drawing.Size(56, 22)
        Me.MinBoxIGTab.TabIndex = 154
        Me.MinBoxIGTab.Text = ""
        Me.MinBoxIGTab.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.ManVarCheckBoxIGTab.CheckAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.ManVarCheckBoxIGTab.Location = New System.Drawing.Point(56, 96)
        Me.ManVarCheckBoxIGTab.Name = "ManVarCheckBoxIGTab"
        Me.ManVarCheckBoxIGTab.Size = New System.Drawing.Size(128, 24)
        Me.ManVarCheckBoxIGTab.TabIndex = 153
        Me.ManVarCheckBoxIGTab.Text = "Manual Variance"
        Me.Label270.Location = New System.Drawing.Point(32, 24)
        Me.Label270.Name = "Label270"
        Me.Label270.Size = New System.Drawing.Size(128, 24)
        Me.Label270.TabIndex = 151
        Me.Label270.Text = "Maximum Damage"
        Me.NotesTab.Controls.Add(Me.Label275)
        Me.NotesTab.Controls.Add(Me.Label334)
        Me.NotesTab.Controls.Add(Me.Label333)
        Me.NotesTab.Controls.Add(Me.Label266)
        Me.NotesTab.Controls.Add(Me.Label252)
        Me.NotesTab.Controls.Add(Me.Label175)
        Me.NotesTab.Controls.Add(Me.Label174)
        Me.NotesTab.Location = New System.Drawing.Point(4, 25)
        Me.NotesTab.Name = "NotesTab"
        Me.NotesTab.Size = New System.Drawing.Size(1192, 747)
        Me.NotesTab.TabIndex = 4
        Me.NotesTab.Text = "Notes"
        Me.Label275.Location = New System.Drawing.Point(16, 440)
        Me.Label275.Name = "Label275"
        Me.Label275.Size = New System.Drawing.Size(536, 96)
        Me.Label275.TabIndex = 397
        Me.Label275.Text = "Note: The following pages were used for the iron-granite calculations: http://vnbo" & _
        "ards.ign.com/ac_general_board/b5141/38520766/p1, http://forums.ac.turbine.com/sh" & _
        "owthread.php?t=25556&highlight=armor+level+damage, http://vnboards.ign.com/AC_Gen" & _
        "eral_Board/b5141/39313837/?175, http://acvault.ign.com/View.php?view=Guidebooks.D" & _
        "etail&id=34&category_select_id=6, http://ac.weaponguide.example/weapontink.php "
        Me.Label334.Location = New System.Drawing.Point(16, 304)
        Me.Label334.Name = "Label334"
        Me.Label334.Size = New System.Drawing.Size(536, 64)
        Me.Label334.TabIndex = 396
        Me.Label334.Text = "Note: Critical strikes are assumed to occur 10% of the time normally.  The averag" & _
        "e damage of a normal blow is assumed to be the simple average between the min a" & _
        "nd max.  The normal critical damage is 2xMax Damage.  With CS  crits happen up t" & _
        "o 50% of the time and with CB crit damage is up to 6xMax Damage."
        Me.Label333.Location = New System.Drawing.Point(16, 384)
        Me.Label333.Name = "Label333"
        Me.Label333.Size = New System.Drawing.Size(536, 40)
        Me.Label333.TabIndex = 395
        Me.Label333.Text = "Note: Avg Dam column includes critical strkes and refers to target damage while M" & _
        "in and Max Dam refers to weapon stats."
        Me.Label266.Location = New System.Drawing.Point(16, 264)
        Me.Label266.Name = "Label266"
        Me.Label266.Size = New System.Drawing.Size(536, 24)
        Me.Label266.TabIndex = 3
        Me.Label266.Text = "Note: When switching races all skill levels will be rest to their base values."
        Me.Label252.Location = New System.Drawing.Point(16, 208)
        Me.Label252.Name = "Label252"
        Me.Label252.Size = New System.Drawing.Size(536, 40)
        Me.Label252.TabIndex = 2
        Me.Label252.Text = "Note: The tinkering calculations and data were based on the code from http://www." & _
        "tinkerdata.example/tinkering.html and Quillfeather's decal application."
        Me.Label175.Location = New System.Drawing.Point(16, 136)
        Me.Label175.Name = "Label175"
        Me.Label175.Size = New System.Drawing.Size(536, 56)
        Me.Label175.TabIndex = 1
        Me.Label175.Text = "Note: Augmentations for attributes and protects are interchangeable and so are not" & _
        " listed separately.  While the attribute bonuses are listed on your character, " & _
        "the bonus points can still be transferred to other attributes down to the minimu" & _
        "m of 10."
        Me.Label174.Location = New System.Drawing.Point(16, 28)
        Me.Label174.Name = "Label174"
        Me.Label174.Size = New System.Drawing.Size(536, 100)
        Me.Label174.TabIndex = 0
        Me.Label174.Text = "Note: Skills trained on creation receive a 5 point head start with ""hidden"" exp bu" & _
        "t they do not receive a bonus to the bases skill.  Therefore the extra exp from " & _
        "initially trained skills will not be seen however it is taken into consideration" & _
        ".  Because of this the skills intially trained at creation will need to be manua" & _
        "lly adjusted with the +5 points under the current column.  The maximum exp for t" & _
        "rained at creation skills is 9,994 so at higher levels this experience is not ma" & _
        "terial."
        Me.DataTab.Controls.Add(Me.ExpRichTextBoxDataTab)
        Me.DataTab.Controls.Add(Me.ExpFilesListBoxDataTab)
        Me.DataTab.Location = New System.Drawing.Point(4, 25)
        Me.DataTab.Name = "DataTab"
        Me.DataTab.Size = New System.Drawing.Size(1192, 747)
        Me.DataTab.TabIndex = 2
        Me.DataTab.Text = "Data"
        Me.ExpRichTextBoxDataTab.Location = New System.Drawing.Point(336, 148)
        Me.ExpRichTextBoxDataTab.Name = "ExpRichTextBoxDataTab"
        Me.ExpRichTextBoxDataTab.ReadOnly = True
        Me.ExpRichTextBoxDataTab.Size = New System.Drawing.Size(374, 574)
        Me.ExpRichTextBoxDataTab.TabIndex = 2
        Me.ExpRichTextBoxDataTab.Text = ""
        Me.ExpFilesListBoxDataTab.ItemHeight = 16
        Me.ExpFilesListBoxDataTab.Items.AddRange(New Object() {"Level Experience", "Primary Attribute Experience", "Secondary Attribute Experience", "Trained Skill Experience", "Specialized Skill Experience", "Skill Point Levels", "Bonus Skill Point Levels"})
        Me.ExpFilesListBoxDataTab.Location = New System.Drawing.Point(336, 18)
        Me.ExpFilesListBoxDataTab.Name = "ExpFilesListBoxDataTab"
        Me.ExpFilesListBoxDataTab.Size = New System.Drawing.Size(374, 116)
        Me.ExpFilesListBoxDataTab.TabIndex = 1
        Me.Label309.Location = New System.Drawing.Point(64, 192)
        Me.Label309.Name = "Label309"
        Me.Label309.Size = New System.Drawing.Size(304, 16)
        Me.Label309.TabIndex = 459
        Me.Label309.Text = "Note: Negative net AL calculations are unreliable."
        '
        'ACCalcMainForm
        '
        Me.AutoScaleBaseSize = New System.Drawing.Size(6, 15)
        Me.ClientSize = New System.Drawing.Size(1216, 785)
        Me.Controls.Add(Me.MainTabControl)
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.Menu = Me.MainMenu1
        Me.Name = "ACCalcMainForm"
        Me.Text = "Marlow's AC Calculator"
        Me.MainTabControl.ResumeLayout(False)
        Me.ExpTab.ResumeLayout(False)
        Me.CharTab.ResumeLayout(False)
        Me.AugsTab.ResumeLayout(False)
        Me.TinkerTab.ResumeLayout(False)
        Me.IGTab.ResumeLayout(False)
        Me.ReverseGroupIGTab.ResumeLayout(False)
        Me.GroupBox1.ResumeLayout(False)
        Me.NotesTab.ResumeLayout(False)
        Me.DataTab.ResumeLayout(False)
        Me.ResumeLayout(False)

    End Sub

#End Region


End Class
