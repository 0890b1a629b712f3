Partial Public Class ACCalcMainForm
    Inherits System.Windows.Forms.Form

#Region " Windows Form Designer generated code "

    <System.Diagnostics.DebuggerStepThrough()> Private Sub InitializeComponentPart3()
        '
        'Label50
        '
        Me.Label50.Size = New System.Drawing.Size(30, 16)
        Me.Label50.TabIndex = 804
        Me.Label50.Text = "Sp"
        Me.Label50.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label51
        '
        Me.Label51.Location = New System.Drawing.Point(528, 296)
        Me.Label51.Name = "Label51"
        Me.Label51.Size = New System.Drawing.Size(30, 16)
        Me.Label51.TabIndex = 803
        Me.Label51.Text = "B"
        Me.Label51.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label52
        '
        Me.Label52.Location = New System.Drawing.Point(560, 296)
        Me.Label52.Name = "Label52"
        Me.Label52.Size = New System.Drawing.Size(30, 16)
        Me.Label52.TabIndex = 802
        Me.Label52.Text = "MT"
        Me.Label52.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label53
        '
        Me.Label53.Location = New System.Drawing.Point(592, 296)
        Me.Label53.Name = "Label53"
        Me.Label53.Size = New System.Drawing.Size(30, 16)
        Me.Label53.TabIndex = 801
        Me.Label53.Text = "MS"
        Me.Label53.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label173
        '
        Me.Label173.Location = New System.Drawing.Point(720, 18)
        Me.Label173.Name = "Label173"
        Me.Label173.Size = New System.Drawing.Size(154, 19)
        Me.Label173.TabIndex = 799
        Me.Label173.Text = "Creation Skills Trained"
        '
        'CreationSkillsBoxCharTab
        '
        Me.CreationSkillsBoxCharTab.Location = New System.Drawing.Point(874, 18)
        Me.CreationSkillsBoxCharTab.Name = "CreationSkillsBoxCharTab"
        Me.CreationSkillsBoxCharTab.Size = New System.Drawing.Size(67, 22)
        Me.CreationSkillsBoxCharTab.TabIndex = 800
        Me.CreationSkillsBoxCharTab.Text = ""
        Me.CreationSkillsBoxCharTab.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'MaxPointsBoxCharTab
        '
        Me.MaxPointsBoxCharTab.Location = New System.Drawing.Point(1104, 18)
        Me.MaxPointsBoxCharTab.Name = "MaxPointsBoxCharTab"
        Me.MaxPointsBoxCharTab.ReadOnly = True
        Me.MaxPointsBoxCharTab.Size = New System.Drawing.Size(67, 22)
        Me.MaxPointsBoxCharTab.TabIndex = 798
        Me.MaxPointsBoxCharTab.Text = ""
        Me.MaxPointsBoxCharTab.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label63
        '
        Me.Label63.Location = New System.Drawing.Point(950, 18)
        Me.Label63.Name = "Label63"
        Me.Label63.Size = New System.Drawing.Size(154, 19)
        Me.Label63.TabIndex = 797
        Me.Label63.Text = "Maximum Points"
        '
        'Label62
        '
        Me.Label62.Location = New System.Drawing.Point(230, 572)
        Me.Label62.Name = "Label62"
        Me.Label62.Size = New System.Drawing.Size(39, 19)
        Me.Label62.TabIndex = 796
        Me.Label62.Text = "Max"
        Me.Label62.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label61
        '
        Me.Label61.Location = New System.Drawing.Point(192, 328)
        Me.Label61.Name = "Label61"
        Me.Label61.Size = New System.Drawing.Size(40, 24)
        Me.Label61.TabIndex = 795
        Me.Label61.Text = "Max"
        Me.Label61.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label60
        '
        Me.Label60.Location = New System.Drawing.Point(19, 231)
        Me.Label60.Name = "Label60"
        Me.Label60.Size = New System.Drawing.Size(135, 18)
        Me.Label60.TabIndex = 793
        Me.Label60.Text = "Base Attribute Augs"
        '
        'AttrAugsBoxCharTab
        '
        Me.AttrAugsBoxCharTab.Location = New System.Drawing.Point(154, 231)
        Me.AttrAugsBoxCharTab.Name = "AttrAugsBoxCharTab"
        Me.AttrAugsBoxCharTab.ReadOnly = True
        Me.AttrAugsBoxCharTab.Size = New System.Drawing.Size(38, 22)
        Me.AttrAugsBoxCharTab.TabIndex = 794
        Me.AttrAugsBoxCharTab.Text = ""
        Me.AttrAugsBoxCharTab.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'UpButtonCharTab
        '
        Me.UpButtonCharTab.Location = New System.Drawing.Point(19, 48)
        Me.UpButtonCharTab.Name = "UpButtonCharTab"
        Me.UpButtonCharTab.Size = New System.Drawing.Size(58, 28)
        Me.UpButtonCharTab.TabIndex = 791
        Me.UpButtonCharTab.Text = "Up"
        '
        'DownButtonCharTab
        '
        Me.DownButtonCharTab.Location = New System.Drawing.Point(19, 92)
        Me.DownButtonCharTab.Name = "DownButtonCharTab"
        Me.DownButtonCharTab.Size = New System.Drawing.Size(58, 28)
        Me.DownButtonCharTab.TabIndex = 790
        Me.DownButtonCharTab.Text = "Down"
        '
        'DeleteButtonCharTab
        '
        Me.DeleteButtonCharTab.Location = New System.Drawing.Point(221, 134)
        Me.DeleteButtonCharTab.Name = "DeleteButtonCharTab"
        Me.DeleteButtonCharTab.Size = New System.Drawing.Size(67, 28)
        Me.DeleteButtonCharTab.TabIndex = 789
        Me.DeleteButtonCharTab.Text = "Delete"
        '
        'NewButtonCharTab
        '
        Me.NewButtonCharTab.Location = New System.Drawing.Point(19, 134)
        Me.NewButtonCharTab.Name = "NewButtonCharTab"
        Me.NewButtonCharTab.Size = New System.Drawing.Size(67, 28)
        Me.NewButtonCharTab.TabIndex = 788
        Me.NewButtonCharTab.Text = "New"
        '
        'CharListBoxCharTab
        '
        Me.CharListBoxCharTab.ItemHeight = 16
        Me.CharListBoxCharTab.Location = New System.Drawing.Point(86, 46)
        Me.CharListBoxCharTab.Name = "CharListBoxCharTab"
        Me.CharListBoxCharTab.Size = New System.Drawing.Size(202, 84)
        Me.CharListBoxCharTab.TabIndex = 787
        '
        'LoadButtonCharTab
        '
        Me.LoadButtonCharTab.Location = New System.Drawing.Point(86, 134)
        Me.LoadButtonCharTab.Name = "LoadButtonCharTab"
        Me.LoadButtonCharTab.Size = New System.Drawing.Size(68, 28)
        Me.LoadButtonCharTab.TabIndex = 786
        Me.LoadButtonCharTab.Text = "Load"
        '
        'SaveButtonCharTab
        '
        Me.SaveButtonCharTab.Location = New System.Drawing.Point(154, 134)
        Me.SaveButtonCharTab.Name = "SaveButtonCharTab"
        Me.SaveButtonCharTab.Size = New System.Drawing.Size(67, 28)
        Me.SaveButtonCharTab.TabIndex = 785
        Me.SaveButtonCharTab.Text = "Save"
        '
        'Label58
        '
        Me.Label58.Location = New System.Drawing.Point(19, 9)
        Me.Label58.Name = "Label58"
        Me.Label58.Size = New System.Drawing.Size(67, 19)
        Me.Label58.TabIndex = 783
        Me.Label58.Text = "Name"
        '
        'CharNameBoxCharTab
        '
        Me.CharNameBoxCharTab.Location = New System.Drawing.Point(86, 9)
        Me.CharNameBoxCharTab.Name = "CharNameBoxCharTab"
        Me.CharNameBoxCharTab.Size = New System.Drawing.Size(202, 22)
        Me.CharNameBoxCharTab.TabIndex = 784
        Me.CharNameBoxCharTab.Text = ""
        '
        'Label37
        '
        Me.Label37.Location = New System.Drawing.Point(680, 88)
        Me.Label37.Name = "Label37"
        Me.Label37.Size = New System.Drawing.Size(30, 16)
        Me.Label37.TabIndex = 727
        Me.Label37.Text = "Tr"
        Me.Label37.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label38
        '
        Me.Label38.Location = New System.Drawing.Point(712, 88)
        Me.Label38.Name = "Label38"
        Me.Label38.Size = New System.Drawing.Size(29, 16)
        Me.Label38.TabIndex = 726
        Me.Label38.Text = "Sp"
        Me.Label38.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'NetAttribPointsBoxCharTab
        '
        Me.NetAttribPointsBoxCharTab.Location = New System.Drawing.Point(154, 280)
        Me.NetAttribPointsBoxCharTab.Name = "NetAttribPointsBoxCharTab"
        Me.NetAttribPointsBoxCharTab.ReadOnly = True
        Me.NetAttribPointsBoxCharTab.Size = New System.Drawing.Size(38, 22)
        Me.NetAttribPointsBoxCharTab.TabIndex = 724
        Me.NetAttribPointsBoxCharTab.Text = ""
        Me.NetAttribPointsBoxCharTab.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label168
        '
        Me.Label168.Location = New System.Drawing.Point(19, 280)
        Me.Label168.Name = "Label168"
        Me.Label168.Size = New System.Drawing.Size(135, 19)
        Me.Label168.TabIndex = 723
        Me.Label168.Text = "Net Attribute Points"
        '
        'AttribPointsAvailBoxCharTab
        '
        Me.AttribPointsAvailBoxCharTab.Location = New System.Drawing.Point(154, 256)
        Me.AttribPointsAvailBoxCharTab.Name = "AttribPointsAvailBoxCharTab"
        Me.AttribPointsAvailBoxCharTab.ReadOnly = True
        Me.AttribPointsAvailBoxCharTab.Size = New System.Drawing.Size(38, 22)
        Me.AttribPointsAvailBoxCharTab.TabIndex = 722
        Me.AttribPointsAvailBoxCharTab.Text = ""
        Me.AttribPointsAvailBoxCharTab.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label167
        '
        Me.Label167.Location = New System.Drawing.Point(19, 256)
        Me.Label167.Name = "Label167"
        Me.Label167.Size = New System.Drawing.Size(135, 19)
        Me.Label167.TabIndex = 721
        Me.Label167.Text = "Attr Points Available"
        '
        'TextBox277
        '
        Me.TextBox277.Location = New System.Drawing.Point(896, 656)
        Me.TextBox277.Name = "TextBox277"
        Me.TextBox277.ReadOnly = True
        Me.TextBox277.Size = New System.Drawing.Size(77, 22)
        Me.TextBox277.TabIndex = 720
        Me.TextBox277.Text = "(F + C)/3"
        Me.TextBox277.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label157
        '
        Me.Label157.Location = New System.Drawing.Point(760, 656)
        Me.Label157.Name = "Label157"
        Me.Label157.Size = New System.Drawing.Size(144, 19)
        Me.Label157.TabIndex = 716
        Me.Label157.Text = "Fletching"
        '
        'TextBox281
        '
        Me.TextBox281.Location = New System.Drawing.Point(896, 632)
        Me.TextBox281.Name = "TextBox281"
        Me.TextBox281.ReadOnly = True
        Me.TextBox281.Size = New System.Drawing.Size(77, 22)
        Me.TextBox281.TabIndex = 713
        Me.TextBox281.Text = "(F + C)/3"
        Me.TextBox281.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TextBox282
        '
        Me.TextBox282.Location = New System.Drawing.Point(896, 608)
        Me.TextBox282.Name = "TextBox282"
        Me.TextBox282.ReadOnly = True
        Me.TextBox282.Size = New System.Drawing.Size(77, 22)
        Me.TextBox282.TabIndex = 712
        Me.TextBox282.Text = "(F + C)/3"
        Me.TextBox282.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label158
        '
        Me.Label158.Location = New System.Drawing.Point(893, 576)
        Me.Label158.Name = "Label158"
        Me.Label158.Size = New System.Drawing.Size(77, 18)
        Me.Label158.TabIndex = 711
        Me.Label158.Text = "Formula"
        Me.Label158.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label159
        '
        Me.Label159.Location = New System.Drawing.Point(760, 632)
        Me.Label159.Name = "Label159"
        Me.Label159.Size = New System.Drawing.Size(144, 19)
        Me.Label159.TabIndex = 707
        Me.Label159.Text = "Cooking"
        '
        'Label163
        '
        Me.Label163.Location = New System.Drawing.Point(760, 608)
        Me.Label163.Name = "Label163"
        Me.Label163.Size = New System.Drawing.Size(144, 18)
        Me.Label163.TabIndex = 698
        Me.Label163.Text = "Alchemy"
        '
        'Label166
        '
        Me.Label166.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label166.Location = New System.Drawing.Point(760, 576)
        Me.Label166.Name = "Label166"
        Me.Label166.Size = New System.Drawing.Size(136, 18)
        Me.Label166.TabIndex = 695
        Me.Label166.Text = "Trade Skills"
        '
        'TextBox271
        '
        Me.TextBox271.Location = New System.Drawing.Point(896, 448)
        Me.TextBox271.Name = "TextBox271"
        Me.TextBox271.ReadOnly = True
        Me.TextBox271.Size = New System.Drawing.Size(77, 22)
        Me.TextBox271.TabIndex = 692
        Me.TextBox271.Text = "None"
        Me.TextBox271.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label156
        '
        Me.Label156.Location = New System.Drawing.Point(760, 448)
        Me.Label156.Name = "Label156"
        Me.Label156.Size = New System.Drawing.Size(144, 18)
        Me.Label156.TabIndex = 688
        Me.Label156.Text = "Salvaging"
        '
        'TextBox237
        '
        Me.TextBox237.Location = New System.Drawing.Point(896, 424)
        Me.TextBox237.Name = "TextBox237"
        Me.TextBox237.ReadOnly = True
        Me.TextBox237.Size = New System.Drawing.Size(77, 22)
        Me.TextBox237.TabIndex = 685
        Me.TextBox237.Text = "(F + Str)/2"
        Me.TextBox237.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TextBox238
        '
        Me.TextBox238.Location = New System.Drawing.Point(896, 400)
        Me.TextBox238.Name = "TextBox238"
        Me.TextBox238.ReadOnly = True
        Me.TextBox238.Size = New System.Drawing.Size(77, 22)
        Me.TextBox238.TabIndex = 684
        Me.TextBox238.Text = "F"
        Me.TextBox238.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TextBox239
        '
        Me.TextBox239.Location = New System.Drawing.Point(896, 376)
        Me.TextBox239.Name = "TextBox239"
        Me.TextBox239.ReadOnly = True
        Me.TextBox239.Size = New System.Drawing.Size(77, 22)
        Me.TextBox239.TabIndex = 683
        Me.TextBox239.Text = "(F + C)/2"
        Me.TextBox239.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TextBox240
        '
        Me.TextBox240.Location = New System.Drawing.Point(896, 520)
        Me.TextBox240.Name = "TextBox240"
        Me.TextBox240.ReadOnly = True
        Me.TextBox240.Size = New System.Drawing.Size(77, 22)
        Me.TextBox240.TabIndex = 682
        Me.TextBox240.Text = "(F + Self)/4"
        Me.TextBox240.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TextBox241
        '
        Me.TextBox241.Location = New System.Drawing.Point(896, 472)
        Me.TextBox241.Name = "TextBox241"
        Me.TextBox241.ReadOnly = True
        Me.TextBox241.Size = New System.Drawing.Size(77, 22)
        Me.TextBox241.TabIndex = 681
        Me.TextBox241.Text = "(F + Self)/2"
        Me.TextBox241.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label141
        '
        Me.Label141.Location = New System.Drawing.Point(760, 424)
        Me.Label141.Name = "Label141"
        Me.Label141.Size = New System.Drawing.Size(144, 19)
        Me.Label141.TabIndex = 677
        Me.Label141.Text = "Weapon Tinkering"
        '
        'Label142
        '
        Me.Label142.Location = New System.Drawing.Point(760, 400)
        Me.Label142.Name = "Label142"
        Me.Label142.Size = New System.Drawing.Size(144, 19)
        Me.Label142.TabIndex = 671
        Me.Label142.Text = "Magic Item Tinkering"
        '
        'TextBox248
        '
        Me.TextBox248.Location = New System.Drawing.Point(896, 496)
        Me.TextBox248.Name = "TextBox248"
        Me.TextBox248.ReadOnly = True
        Me.TextBox248.Size = New System.Drawing.Size(77, 22)
        Me.TextBox248.TabIndex = 668
        Me.TextBox248.Text = "(F + Self)/2"
        Me.TextBox248.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label143
        '
        Me.Label143.Location = New System.Drawing.Point(760, 376)
        Me.Label143.Name = "Label143"
        Me.Label143.Size = New System.Drawing.Size(144, 18)
        Me.Label143.TabIndex = 664
        Me.Label143.Text = "Item Tinkering"
        '
        'Label144
        '
        Me.Label144.Location = New System.Drawing.Point(760, 520)
        Me.Label144.Name = "Label144"
        Me.Label144.Size = New System.Drawing.Size(144, 18)
        Me.Label144.TabIndex = 658
        Me.Label144.Text = "Deception"
        '
        'Label145
        '
        Me.Label145.Location = New System.Drawing.Point(760, 472)
        Me.Label145.Name = "Label145"
        Me.Label145.Size = New System.Drawing.Size(144, 19)
        Me.Label145.TabIndex = 652
        Me.Label145.Text = "Assess Person"
        '
        'Label146
        '
        Me.Label146.Location = New System.Drawing.Point(760, 496)
        Me.Label146.Name = "Label146"
        Me.Label146.Size = New System.Drawing.Size(144, 19)
        Me.Label146.TabIndex = 646
        Me.Label146.Text = "Assess Creature"
        '
        'TextBox261
        '
        Me.TextBox261.Location = New System.Drawing.Point(896, 352)
        Me.TextBox261.Name = "TextBox261"
        Me.TextBox261.ReadOnly = True
        Me.TextBox261.Size = New System.Drawing.Size(77, 22)
        Me.TextBox261.TabIndex = 643
        Me.TextBox261.Text = "(F + E)/2"
        Me.TextBox261.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TextBox262
        '
        Me.TextBox262.Location = New System.Drawing.Point(896, 328)
        Me.TextBox262.Name = "TextBox262"
        Me.TextBox262.ReadOnly = True
        Me.TextBox262.Size = New System.Drawing.Size(77, 22)
        Me.TextBox262.TabIndex = 642
        Me.TextBox262.Text = "F/3"
        Me.TextBox262.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label147
        '
        Me.Label147.Location = New System.Drawing.Point(893, 296)
        Me.Label147.Name = "Label147"
        Me.Label147.Size = New System.Drawing.Size(77, 18)
        Me.Label147.TabIndex = 641
        Me.Label147.Text = "Formula"
        Me.Label147.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label148
        '
        Me.Label148.Location = New System.Drawing.Point(760, 352)
        Me.Label148.Name = "Label148"
        Me.Label148.Size = New System.Drawing.Size(144, 18)
        Me.Label148.TabIndex = 637
        Me.Label148.Text = "Armor Tinkering"
        '
        'Label152
        '
        Me.Label152.Location = New System.Drawing.Point(760, 328)
        Me.Label152.Name = "Label152"
        Me.Label152.Size = New System.Drawing.Size(144, 19)
        Me.Label152.TabIndex = 628
        Me.Label152.Text = "Arcane Lore"
        '
        'Label155
        '
        Me.Label155.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label155.Location = New System.Drawing.Point(760, 296)
        Me.Label155.Name = "Label155"
        Me.Label155.Size = New System.Drawing.Size(136, 18)
        Me.Label155.TabIndex = 625
        Me.Label155.Text = "Assessment Skills"
        '
        'TextBox221
        '
        Me.TextBox221.Location = New System.Drawing.Point(896, 240)
        Me.TextBox221.Name = "TextBox221"
        Me.TextBox221.ReadOnly = True
        Me.TextBox221.Size = New System.Drawing.Size(77, 22)
        Me.TextBox221.TabIndex = 622
        Me.TextBox221.Text = "Q"
        Me.TextBox221.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TextBox222
        '
        Me.TextBox222.Location = New System.Drawing.Point(896, 192)
        Me.TextBox222.Name = "TextBox222"
        Me.TextBox222.ReadOnly = True
        Me.TextBox222.Size = New System.Drawing.Size(77, 22)
        Me.TextBox222.TabIndex = 621
        Me.TextBox222.Text = "None"
        Me.TextBox222.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TextBox223
        '
        Me.TextBox223.Location = New System.Drawing.Point(896, 144)
        Me.TextBox223.Name = "TextBox223"
        Me.TextBox223.ReadOnly = True
        Me.TextBox223.Size = New System.Drawing.Size(77, 22)
        Me.TextBox223.TabIndex = 620
        Me.TextBox223.Text = "(F + C)/3"
        Me.TextBox223.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TextBox224
        '
        Me.TextBox224.Location = New System.Drawing.Point(896, 168)
        Me.TextBox224.Name = "TextBox224"
        Me.TextBox224.ReadOnly = True
        Me.TextBox224.Size = New System.Drawing.Size(77, 22)
        Me.TextBox224.TabIndex = 619
        Me.TextBox224.Text = "None"
        Me.TextBox224.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label137
        '
        Me.Label137.Location = New System.Drawing.Point(760, 216)
        Me.Label137.Name = "Label137"
        Me.Label137.Size = New System.Drawing.Size(136, 18)
        Me.Label137.TabIndex = 615
        Me.Label137.Text = "Jump"
        '
        'Label138
        '
        Me.Label138.Location = New System.Drawing.Point(760, 240)
        Me.Label138.Name = "Label138"
        Me.Label138.Size = New System.Drawing.Size(144, 19)
        Me.Label138.TabIndex = 609
        Me.Label138.Text = "Run"
        '
        'Label139
        '
        Me.Label139.Location = New System.Drawing.Point(760, 192)
        Me.Label139.Name = "Label139"
        Me.Label139.Size = New System.Drawing.Size(144, 19)
        Me.Label139.TabIndex = 603
        Me.Label139.Text = "Loyalty"
        '
        'Label140
        '
        Me.Label140.Location = New System.Drawing.Point(760, 144)
        Me.Label140.Name = "Label140"
        Me.Label140.Size = New System.Drawing.Size(144, 18)
        Me.Label140.TabIndex = 597
        Me.Label140.Text = "Lockpick"
        '
        'TextBox195
        '
        Me.TextBox195.Location = New System.Drawing.Point(456, 680)
        Me.TextBox195.Name = "TextBox195"
        Me.TextBox195.ReadOnly = True
        Me.TextBox195.Size = New System.Drawing.Size(77, 22)
        Me.TextBox195.TabIndex = 594
        Me.TextBox195.Text = "(Q + C)/5"
        Me.TextBox195.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TextBox206
        '
        Me.TextBox206.Location = New System.Drawing.Point(456, 656)
        Me.TextBox206.Name = "TextBox206"
        Me.TextBox206.ReadOnly = True
        Me.TextBox206.Size = New System.Drawing.Size(77, 22)
        Me.TextBox206.TabIndex = 593
        Me.TextBox206.Text = "C/2"
        Me.TextBox206.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label126
        '
        Me.Label126.Location = New System.Drawing.Point(312, 680)
        Me.Label126.Name = "Label126"
        Me.Label126.Size = New System.Drawing.Size(144, 19)
        Me.Label126.TabIndex = 589
        Me.Label126.Text = "Missile Defense"
        '
        'Label127
        '
        Me.Label127.Location = New System.Drawing.Point(312, 656)
        Me.Label127.Name = "Label127"
        Me.Label127.Size = New System.Drawing.Size(144, 19)
        Me.Label127.TabIndex = 583
        Me.Label127.Text = "Thrown Weapons"
        '
        'TextBox213
        '
        Me.TextBox213.Location = New System.Drawing.Point(456, 632)
        Me.TextBox213.Name = "TextBox213"
        Me.TextBox213.ReadOnly = True
        Me.TextBox213.Size = New System.Drawing.Size(77, 22)
        Me.TextBox213.TabIndex = 580
        Me.TextBox213.Text = "C/2"
        Me.TextBox213.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TextBox214
        '
        Me.TextBox214.Location = New System.Drawing.Point(456, 608)
        Me.TextBox214.Name = "TextBox214"
        Me.TextBox214.ReadOnly = True
        Me.TextBox214.Size = New System.Drawing.Size(77, 22)
        Me.TextBox214.TabIndex = 579
        Me.TextBox214.Text = "C/2"
        Me.TextBox214.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label128
        '
        Me.Label128.Location = New System.Drawing.Point(451, 576)
        Me.Label128.Name = "Label128"
        Me.Label128.Size = New System.Drawing.Size(77, 19)
        Me.Label128.TabIndex = 578
        Me.Label128.Text = "Formula"
        Me.Label128.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label129
        '
        Me.Label129.Location = New System.Drawing.Point(312, 632)
        Me.Label129.Name = "Label129"
        Me.Label129.Size = New System.Drawing.Size(144, 18)
        Me.Label129.TabIndex = 574
        Me.Label129.Text = "Crossbow"
        '
        'Label133
        '
        Me.Label133.Location = New System.Drawing.Point(312, 608)
        Me.Label133.Name = "Label133"
        Me.Label133.Size = New System.Drawing.Size(144, 18)
        Me.Label133.TabIndex = 565
        Me.Label133.Text = "Bow"
        '
        'Label136
        '
        Me.Label136.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label136.Location = New System.Drawing.Point(312, 576)
        Me.Label136.Name = "Label136"
        Me.Label136.Size = New System.Drawing.Size(136, 19)
        Me.Label136.TabIndex = 562
        Me.Label136.Text = "Missile Combat"
        '
        'TextBox171
        '
        Me.TextBox171.Location = New System.Drawing.Point(456, 496)
        Me.TextBox171.Name = "TextBox171"
        Me.TextBox171.ReadOnly = True
        Me.TextBox171.Size = New System.Drawing.Size(77, 22)
        Me.TextBox171.TabIndex = 559
        Me.TextBox171.Text = "(Q + C)/3"
        Me.TextBox171.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TextBox172
        '
        Me.TextBox172.Location = New System.Drawing.Point(456, 472)
        Me.TextBox172.Name = "TextBox172"
        Me.TextBox172.ReadOnly = True
        Me.TextBox172.Size = New System.Drawing.Size(77, 22)
        Me.TextBox172.TabIndex = 558
        Me.TextBox172.Text = "(Str + C)/3"
        Me.TextBox172.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TextBox173
        '
        Me.TextBox173.Location = New System.Drawing.Point(456, 448)
        Me.TextBox173.Name = "TextBox173"
        Me.TextBox173.ReadOnly = True
        Me.TextBox173.Size = New System.Drawing.Size(77, 22)
        Me.TextBox173.TabIndex = 557
        Me.TextBox173.Text = "(Str + C)/3"
        Me.TextBox173.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TextBox174
        '
        Me.TextBox174.Location = New System.Drawing.Point(456, 424)
        Me.TextBox174.Name = "TextBox174"
        Me.TextBox174.ReadOnly = True
        Me.TextBox174.Size = New System.Drawing.Size(77, 22)
        Me.TextBox174.TabIndex = 556
        Me.TextBox174.Text = "(Str + C)/3"
        Me.TextBox174.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TextBox175
        '
        Me.TextBox175.Location = New System.Drawing.Point(456, 400)
        Me.TextBox175.Name = "TextBox175"
        Me.TextBox175.ReadOnly = True
        Me.TextBox175.Size = New System.Drawing.Size(77, 22)
        Me.TextBox175.TabIndex = 555
        Me.TextBox175.Text = "(Str + C)/3"
        Me.TextBox175.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label120
        '
        Me.Label120.Location = New System.Drawing.Point(312, 496)
        Me.Label120.Name = "Label120"
        Me.Label120.Size = New System.Drawing.Size(144, 19)
        Me.Label120.TabIndex = 551
        Me.Label120.Text = "Melee Defense"
        '
        'Label121
        '
        Me.Label121.Location = New System.Drawing.Point(312, 472)
        Me.Label121.Name = "Label121"
        Me.Label121.Size = New System.Drawing.Size(144, 19)
        Me.Label121.TabIndex = 545
        Me.Label121.Text = "Unarmed Combat"
        '
        'TextBox182
        '
        Me.TextBox182.Location = New System.Drawing.Point(456, 376)
        Me.TextBox182.Name = "TextBox182"
        Me.TextBox182.ReadOnly = True
        Me.TextBox182.Size = New System.Drawing.Size(77, 22)
        Me.TextBox182.TabIndex = 542
        Me.TextBox182.Text = "(Str + C)/3"
        Me.TextBox182.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label122
        '
        Me.Label122.Location = New System.Drawing.Point(312, 448)
        Me.Label122.Name = "Label122"
        Me.Label122.Size = New System.Drawing.Size(144, 18)
        Me.Label122.TabIndex = 538
        Me.Label122.Text = "Sword"
        '
        'Label123
        '
        Me.Label123.Location = New System.Drawing.Point(312, 424)
        Me.Label123.Name = "Label123"
        Me.Label123.Size = New System.Drawing.Size(144, 19)
        Me.Label123.TabIndex = 532
        Me.Label123.Text = "Staff"
        '
        'Label124
        '
        Me.Label124.Location = New System.Drawing.Point(312, 400)
        Me.Label124.Name = "Label124"
        Me.Label124.Size = New System.Drawing.Size(144, 19)
        Me.Label124.TabIndex = 526
        Me.Label124.Text = "Spear"
        '
        'Label125
        '
        Me.Label125.Location = New System.Drawing.Point(312, 376)
        Me.Label125.Name = "Label125"
        Me.Label125.Size = New System.Drawing.Size(144, 18)
        Me.Label125.TabIndex = 520
        Me.Label125.Text = "Mace"
        '
        'Label119
        '
        Me.Label119.Location = New System.Drawing.Point(307, 46)
        Me.Label119.Name = "Label119"
        Me.Label119.Size = New System.Drawing.Size(115, 19)
        Me.Label119.TabIndex = 517
        Me.Label119.Text = "Level Needed"
        '
        'GoalLevelBoxCharTab
        '
        Me.GoalLevelBoxCharTab.Location = New System.Drawing.Point(422, 46)
        Me.GoalLevelBoxCharTab.Name = "GoalLevelBoxCharTab"
        Me.GoalLevelBoxCharTab.ReadOnly = True
        Me.GoalLevelBoxCharTab.Size = New System.Drawing.Size(58, 22)
        Me.GoalLevelBoxCharTab.TabIndex = 516
        Me.GoalLevelBoxCharTab.Text = ""
        Me.GoalLevelBoxCharTab.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'PointsUsedBoxCharTab
        '
        Me.PointsUsedBoxCharTab.Location = New System.Drawing.Point(874, 46)
        Me.PointsUsedBoxCharTab.Name = "PointsUsedBoxCharTab"
        Me.PointsUsedBoxCharTab.ReadOnly = True
        Me.PointsUsedBoxCharTab.Size = New System.Drawing.Size(67, 22)
        Me.PointsUsedBoxCharTab.TabIndex = 515
        Me.PointsUsedBoxCharTab.Text = ""
        Me.PointsUsedBoxCharTab.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label118
        '
        Me.Label118.Location = New System.Drawing.Point(720, 46)
        Me.Label118.Name = "Label118"
        Me.Label118.Size = New System.Drawing.Size(154, 19)
        Me.Label118.TabIndex = 514
        Me.Label118.Text = "Points Used"
        '
        'PointsSpecdBoxCharTab
        '
        Me.PointsSpecdBoxCharTab.Location = New System.Drawing.Point(1104, 46)
        Me.PointsSpecdBoxCharTab.Name = "PointsSpecdBoxCharTab"
        Me.PointsSpecdBoxCharTab.ReadOnly = True
        Me.PointsSpecdBoxCharTab.Size = New System.Drawing.Size(67, 22)
        Me.PointsSpecdBoxCharTab.TabIndex = 513
        Me.PointsSpecdBoxCharTab.Text = ""
        Me.PointsSpecdBoxCharTab.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label117
        '
        Me.Label117.Location = New System.Drawing.Point(950, 46)
        Me.Label117.Name = "Label117"
        Me.Label117.Size = New System.Drawing.Size(154, 19)
        Me.Label117.TabIndex = 512
        Me.Label117.Text = "Points Spec'd (Max 64)"
        '
        'TextBox160
        '
        Me.TextBox160.Location = New System.Drawing.Point(896, 216)
        Me.TextBox160.Name = "TextBox160"
        Me.TextBox160.ReadOnly = True
        Me.TextBox160.Size = New System.Drawing.Size(77, 22)
        Me.TextBox160.TabIndex = 511
        Me.TextBox160.Text = "(Str + C)/2"
        Me.TextBox160.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TextBox161
        '
        Me.TextBox161.Location = New System.Drawing.Point(896, 120)
        Me.TextBox161.Name = "TextBox161"
        Me.TextBox161.ReadOnly = True
        Me.TextBox161.Size = New System.Drawing.Size(77, 22)
        Me.TextBox161.TabIndex = 510
        Me.TextBox161.Text = "(F + C)/3"
        Me.TextBox161.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label108
        '
        Me.Label108.Location = New System.Drawing.Point(893, 88)
        Me.Label108.Name = "Label108"
        Me.Label108.Size = New System.Drawing.Size(77, 19)
        Me.Label108.TabIndex = 509
        Me.Label108.Text = "Formula"
        Me.Label108.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label109
        '
        Me.Label109.Location = New System.Drawing.Point(760, 168)
        Me.Label109.Name = "Label109"
        Me.Label109.Size = New System.Drawing.Size(144, 19)
        Me.Label109.TabIndex = 505
        Me.Label109.Text = "Leadership"
        '
        'Label113
        '
        Me.Label113.Location = New System.Drawing.Point(760, 120)
        Me.Label113.Name = "Label113"
        Me.Label113.Size = New System.Drawing.Size(144, 18)
        Me.Label113.TabIndex = 496
        Me.Label113.Text = "Healing"
        '
        'Label116
        '
        Me.Label116.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label116.Location = New System.Drawing.Point(760, 88)
        Me.Label116.Name = "Label116"
        Me.Label116.Size = New System.Drawing.Size(136, 19)
        Me.Label116.TabIndex = 493
        Me.Label116.Text = "Other Skills"
        '
        'TextBox152
        '
        Me.TextBox152.Location = New System.Drawing.Point(456, 352)
        Me.TextBox152.Name = "TextBox152"
        Me.TextBox152.ReadOnly = True
        Me.TextBox152.Size = New System.Drawing.Size(77, 22)
        Me.TextBox152.TabIndex = 490
        Me.TextBox152.Text = "(Q + C)/3"
        Me.TextBox152.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TextBox153
        '
        Me.TextBox153.Location = New System.Drawing.Point(456, 328)
        Me.TextBox153.Name = "TextBox153"
        Me.TextBox153.ReadOnly = True
        Me.TextBox153.Size = New System.Drawing.Size(77, 22)
        Me.TextBox153.TabIndex = 489
        Me.TextBox153.Text = "(Str + C)/3"
        Me.TextBox153.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label84
        '
        Me.Label84.Location = New System.Drawing.Point(451, 296)
        Me.Label84.Name = "Label84"
        Me.Label84.Size = New System.Drawing.Size(77, 18)
        Me.Label84.TabIndex = 488
        Me.Label84.Text = "Formula"
        Me.Label84.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label85
        '
        Me.Label85.Location = New System.Drawing.Point(312, 352)
        Me.Label85.Name = "Label85"
        Me.Label85.Size = New System.Drawing.Size(144, 18)
        Me.Label85.TabIndex = 484
        Me.Label85.Text = "Dagger"
        '
        'Label104
        '
        Me.Label104.Location = New System.Drawing.Point(312, 328)
        Me.Label104.Name = "Label104"
        Me.Label104.Size = New System.Drawing.Size(144, 19)
        Me.Label104.TabIndex = 475
        Me.Label104.Text = "Axe"
        '
        'Label107
        '
        Me.Label107.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label107.Location = New System.Drawing.Point(312, 296)
        Me.Label107.Name = "Label107"
        Me.Label107.Size = New System.Drawing.Size(136, 18)
        Me.Label107.TabIndex = 472
        Me.Label107.Text = "Melee Combat"
        '
        'TextBox151
        '
        Me.TextBox151.Location = New System.Drawing.Point(112, 656)
        Me.TextBox151.Name = "TextBox151"
        Me.TextBox151.ReadOnly = True
        Me.TextBox151.Size = New System.Drawing.Size(77, 22)
        Me.TextBox151.TabIndex = 469
        Me.TextBox151.Text = "Self"
        Me.TextBox151.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TextBox150
        '
        Me.TextBox150.Location = New System.Drawing.Point(112, 632)
        Me.TextBox150.Name = "TextBox150"
        Me.TextBox150.ReadOnly = True
        Me.TextBox150.Size = New System.Drawing.Size(77, 22)
        Me.TextBox150.TabIndex = 468
        Me.TextBox150.Text = "E"
        Me.TextBox150.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TextBox149
        '
        Me.TextBox149.Location = New System.Drawing.Point(456, 240)
        Me.TextBox149.Name = "TextBox149"
        Me.TextBox149.ReadOnly = True
    End Sub

#End Region

End Class
