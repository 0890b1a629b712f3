Partial Public Class ACCalcMainForm
    Inherits System.Windows.Forms.Form


    <System.Diagnostics.DebuggerStepThrough()> Private Sub InitializeComponentPart2()
        '
        'Label35
        '
        Me.Label35.Size = New System.Drawing.Size(40, 19)
        Me.Label35.TabIndex = 813
        Me.Label35.Text = "Curr"
        Me.Label35.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label36
        '
        Me.Label36.Location = New System.Drawing.Point(392, 240)
        Me.Label36.Name = "Label36"
        Me.Label36.Size = New System.Drawing.Size(88, 19)
        Me.Label36.TabIndex = 811
        Me.Label36.Text = "Current Exp"
        Me.Label36.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label66
        '
        Me.Label66.Location = New System.Drawing.Point(480, 240)
        Me.Label66.Name = "Label66"
        Me.Label66.Size = New System.Drawing.Size(88, 19)
        Me.Label66.TabIndex = 810
        Me.Label66.Text = "Exp Needed"
        Me.Label66.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label12
        '
        Me.Label12.Location = New System.Drawing.Point(352, 120)
        Me.Label12.Name = "Label12"
        Me.Label12.Size = New System.Drawing.Size(40, 19)
        Me.Label12.TabIndex = 806
        Me.Label12.Text = "Base"
        Me.Label12.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label13
        '
        Me.Label13.Location = New System.Drawing.Point(312, 120)
        Me.Label13.Name = "Label13"
        Me.Label13.Size = New System.Drawing.Size(48, 19)
        Me.Label13.TabIndex = 809
        Me.Label13.Text = "Raise"
        Me.Label13.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label14
        '
        Me.Label14.Location = New System.Drawing.Point(272, 120)
        Me.Label14.Name = "Label14"
        Me.Label14.Size = New System.Drawing.Size(40, 19)
        Me.Label14.TabIndex = 808
        Me.Label14.Text = "Goal"
        Me.Label14.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label18
        '
        Me.Label18.Location = New System.Drawing.Point(232, 120)
        Me.Label18.Name = "Label18"
        Me.Label18.Size = New System.Drawing.Size(40, 19)
        Me.Label18.TabIndex = 807
        Me.Label18.Text = "Curr"
        Me.Label18.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label26
        '
        Me.Label26.Location = New System.Drawing.Point(392, 120)
        Me.Label26.Name = "Label26"
        Me.Label26.Size = New System.Drawing.Size(88, 19)
        Me.Label26.TabIndex = 805
        Me.Label26.Text = "Current Exp"
        Me.Label26.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label69
        '
        Me.Label69.Location = New System.Drawing.Point(480, 120)
        Me.Label69.Name = "Label69"
        Me.Label69.Size = New System.Drawing.Size(88, 19)
        Me.Label69.TabIndex = 804
        Me.Label69.Text = "Exp Needed"
        Me.Label69.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'GoalToCurrentButtonExpTab
        '
        Me.GoalToCurrentButtonExpTab.Location = New System.Drawing.Point(672, 200)
        Me.GoalToCurrentButtonExpTab.Name = "GoalToCurrentButtonExpTab"
        Me.GoalToCurrentButtonExpTab.Size = New System.Drawing.Size(67, 23)
        Me.GoalToCurrentButtonExpTab.TabIndex = 803
        Me.GoalToCurrentButtonExpTab.Text = "G >> C"
        '
        'GetGoalsButtonExpTab
        '
        Me.GetGoalsButtonExpTab.Location = New System.Drawing.Point(605, 200)
        Me.GetGoalsButtonExpTab.Name = "GetGoalsButtonExpTab"
        Me.GetGoalsButtonExpTab.Size = New System.Drawing.Size(67, 23)
        Me.GetGoalsButtonExpTab.TabIndex = 802
        Me.GetGoalsButtonExpTab.Text = "Get G"
        '
        'CurrAugExpExpTab
        '
        Me.CurrAugExpExpTab.AcceptsTab = True
        Me.CurrAugExpExpTab.Location = New System.Drawing.Point(928, 200)
        Me.CurrAugExpExpTab.Name = "CurrAugExpExpTab"
        Me.CurrAugExpExpTab.ReadOnly = True
        Me.CurrAugExpExpTab.Size = New System.Drawing.Size(88, 22)
        Me.CurrAugExpExpTab.TabIndex = 801
        Me.CurrAugExpExpTab.Text = ""
        Me.CurrAugExpExpTab.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'NeededFreeExpBoxExpTab
        '
        Me.NeededFreeExpBoxExpTab.AcceptsTab = True
        Me.NeededFreeExpBoxExpTab.Location = New System.Drawing.Point(472, 88)
        Me.NeededFreeExpBoxExpTab.Name = "NeededFreeExpBoxExpTab"
        Me.NeededFreeExpBoxExpTab.ReadOnly = True
        Me.NeededFreeExpBoxExpTab.Size = New System.Drawing.Size(106, 22)
        Me.NeededFreeExpBoxExpTab.TabIndex = 800
        Me.NeededFreeExpBoxExpTab.Text = ""
        Me.NeededFreeExpBoxExpTab.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'FreeExpBoxExpTab
        '
        Me.FreeExpBoxExpTab.AcceptsTab = True
        Me.FreeExpBoxExpTab.Location = New System.Drawing.Point(368, 88)
        Me.FreeExpBoxExpTab.Name = "FreeExpBoxExpTab"
        Me.FreeExpBoxExpTab.ReadOnly = True
        Me.FreeExpBoxExpTab.Size = New System.Drawing.Size(105, 22)
        Me.FreeExpBoxExpTab.TabIndex = 799
        Me.FreeExpBoxExpTab.Text = ""
        Me.FreeExpBoxExpTab.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label57
        '
        Me.Label57.Location = New System.Drawing.Point(328, 92)
        Me.Label57.Name = "Label57"
        Me.Label57.Size = New System.Drawing.Size(40, 19)
        Me.Label57.TabIndex = 798
        Me.Label57.Text = "Free"
        '
        'ResetGoalButtonExpTab
        '
        Me.ResetGoalButtonExpTab.Location = New System.Drawing.Point(739, 200)
        Me.ResetGoalButtonExpTab.Name = "ResetGoalButtonExpTab"
        Me.ResetGoalButtonExpTab.Size = New System.Drawing.Size(67, 23)
        Me.ResetGoalButtonExpTab.TabIndex = 797
        Me.ResetGoalButtonExpTab.Text = "Reset G"
        '
        'ResetCurrentButtonExpTab
        '
        Me.ResetCurrentButtonExpTab.Location = New System.Drawing.Point(806, 200)
        Me.ResetCurrentButtonExpTab.Name = "ResetCurrentButtonExpTab"
        Me.ResetCurrentButtonExpTab.Size = New System.Drawing.Size(68, 23)
        Me.ResetCurrentButtonExpTab.TabIndex = 796
        Me.ResetCurrentButtonExpTab.Text = "Reset C"
        '
        'Label2
        '
        Me.Label2.Location = New System.Drawing.Point(888, 16)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(40, 19)
        Me.Label2.TabIndex = 792
        Me.Label2.Text = "Base"
        Me.Label2.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label3
        '
        Me.Label3.Location = New System.Drawing.Point(848, 16)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(48, 19)
        Me.Label3.TabIndex = 795
        Me.Label3.Text = "Raise"
        Me.Label3.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label4
        '
        Me.Label4.Location = New System.Drawing.Point(808, 16)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(40, 19)
        Me.Label4.TabIndex = 794
        Me.Label4.Text = "Goal"
        Me.Label4.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label19
        '
        Me.Label19.Location = New System.Drawing.Point(768, 16)
        Me.Label19.Name = "Label19"
        Me.Label19.Size = New System.Drawing.Size(40, 19)
        Me.Label19.TabIndex = 793
        Me.Label19.Text = "Curr"
        Me.Label19.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'GoalAugExpExpTab
        '
        Me.GoalAugExpExpTab.AcceptsTab = True
        Me.GoalAugExpExpTab.Location = New System.Drawing.Point(1016, 200)
        Me.GoalAugExpExpTab.Name = "GoalAugExpExpTab"
        Me.GoalAugExpExpTab.ReadOnly = True
        Me.GoalAugExpExpTab.Size = New System.Drawing.Size(88, 22)
        Me.GoalAugExpExpTab.TabIndex = 782
        Me.GoalAugExpExpTab.Text = ""
        Me.GoalAugExpExpTab.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Label59
        '
        Me.Label59.Location = New System.Drawing.Point(888, 200)
        Me.Label59.Name = "Label59"
        Me.Label59.Size = New System.Drawing.Size(38, 19)
        Me.Label59.TabIndex = 783
        Me.Label59.Text = "Augs"
        Me.Label59.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'UpButtonExpTab
        '
        Me.UpButtonExpTab.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!)
        Me.UpButtonExpTab.Location = New System.Drawing.Point(10, 88)
        Me.UpButtonExpTab.Name = "UpButtonExpTab"
        Me.UpButtonExpTab.Size = New System.Drawing.Size(67, 23)
        Me.UpButtonExpTab.TabIndex = 780
        Me.UpButtonExpTab.Text = "Up"
        '
        'DownButtonExpTab
        '
        Me.DownButtonExpTab.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!)
        Me.DownButtonExpTab.Location = New System.Drawing.Point(77, 88)
        Me.DownButtonExpTab.Name = "DownButtonExpTab"
        Me.DownButtonExpTab.Size = New System.Drawing.Size(67, 23)
        Me.DownButtonExpTab.TabIndex = 779
        Me.DownButtonExpTab.Text = "Down"
        '
        'DeleteButtonExpTab
        '
        Me.DeleteButtonExpTab.Location = New System.Drawing.Point(77, 65)
        Me.DeleteButtonExpTab.Name = "DeleteButtonExpTab"
        Me.DeleteButtonExpTab.Size = New System.Drawing.Size(67, 23)
        Me.DeleteButtonExpTab.TabIndex = 778
        Me.DeleteButtonExpTab.Text = "Delete"
        '
        'NewButtonExpTab
        '
        Me.NewButtonExpTab.Location = New System.Drawing.Point(10, 42)
        Me.NewButtonExpTab.Name = "NewButtonExpTab"
        Me.NewButtonExpTab.Size = New System.Drawing.Size(67, 23)
        Me.NewButtonExpTab.TabIndex = 777
        Me.NewButtonExpTab.Text = "New"
        '
        'CharListBoxExpTab
        '
        Me.CharListBoxExpTab.ItemHeight = 16
        Me.CharListBoxExpTab.Location = New System.Drawing.Point(154, 42)
        Me.CharListBoxExpTab.Name = "CharListBoxExpTab"
        Me.CharListBoxExpTab.Size = New System.Drawing.Size(163, 68)
        Me.CharListBoxExpTab.TabIndex = 776
        '
        'LoadButtonExpTab
        '
        Me.LoadButtonExpTab.Location = New System.Drawing.Point(77, 42)
        Me.LoadButtonExpTab.Name = "LoadButtonExpTab"
        Me.LoadButtonExpTab.Size = New System.Drawing.Size(67, 23)
        Me.LoadButtonExpTab.TabIndex = 775
        Me.LoadButtonExpTab.Text = "Load"
        '
        'SaveButtonExpTab
        '
        Me.SaveButtonExpTab.Location = New System.Drawing.Point(10, 65)
        Me.SaveButtonExpTab.Name = "SaveButtonExpTab"
        Me.SaveButtonExpTab.Size = New System.Drawing.Size(67, 23)
        Me.SaveButtonExpTab.TabIndex = 774
        Me.SaveButtonExpTab.Text = "Save"
        '
        'Label17
        '
        Me.Label17.Location = New System.Drawing.Point(19, 9)
        Me.Label17.Name = "Label17"
        Me.Label17.Size = New System.Drawing.Size(67, 19)
        Me.Label17.TabIndex = 772
        Me.Label17.Text = "Name"
        '
        'CharNameBoxExpTab
        '
        Me.CharNameBoxExpTab.Location = New System.Drawing.Point(154, 9)
        Me.CharNameBoxExpTab.Name = "CharNameBoxExpTab"
        Me.CharNameBoxExpTab.Size = New System.Drawing.Size(163, 22)
        Me.CharNameBoxExpTab.TabIndex = 773
        Me.CharNameBoxExpTab.Text = ""
        '
        'TextBox106
        '
        Me.TextBox106.Location = New System.Drawing.Point(144, 196)
        Me.TextBox106.Name = "TextBox106"
        Me.TextBox106.ReadOnly = True
        Me.TextBox106.Size = New System.Drawing.Size(88, 22)
        Me.TextBox106.TabIndex = 771
        Me.TextBox106.Text = "Self"
        Me.TextBox106.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TextBox107
        '
        Me.TextBox107.Location = New System.Drawing.Point(144, 172)
        Me.TextBox107.Name = "TextBox107"
        Me.TextBox107.ReadOnly = True
        Me.TextBox107.Size = New System.Drawing.Size(88, 22)
        Me.TextBox107.TabIndex = 770
        Me.TextBox107.Text = "E"
        Me.TextBox107.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TextBox108
        '
        Me.TextBox108.Location = New System.Drawing.Point(144, 148)
        Me.TextBox108.Name = "TextBox108"
        Me.TextBox108.ReadOnly = True
        Me.TextBox108.Size = New System.Drawing.Size(88, 22)
        Me.TextBox108.TabIndex = 769
        Me.TextBox108.Text = "E/2"
        Me.TextBox108.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label32
        '
        Me.Label32.Location = New System.Drawing.Point(154, 120)
        Me.Label32.Name = "Label32"
        Me.Label32.Size = New System.Drawing.Size(67, 18)
        Me.Label32.TabIndex = 768
        Me.Label32.Text = "Formula"
        Me.Label32.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label39
        '
        Me.Label39.Location = New System.Drawing.Point(736, 240)
        Me.Label39.Name = "Label39"
        Me.Label39.Size = New System.Drawing.Size(77, 18)
        Me.Label39.TabIndex = 767
        Me.Label39.Text = "Formula"
        Me.Label39.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label49
        '
        Me.Label49.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label49.Location = New System.Drawing.Point(605, 240)
        Me.Label49.Name = "Label49"
        Me.Label49.Size = New System.Drawing.Size(134, 18)
        Me.Label49.TabIndex = 754
        Me.Label49.Text = "Skill"
        '
        'Label23
        '
        Me.Label23.Location = New System.Drawing.Point(144, 240)
        Me.Label23.Name = "Label23"
        Me.Label23.Size = New System.Drawing.Size(77, 18)
        Me.Label23.TabIndex = 735
        Me.Label23.Text = "Formula"
        Me.Label23.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label27
        '
        Me.Label27.Location = New System.Drawing.Point(928, 16)
        Me.Label27.Name = "Label27"
        Me.Label27.Size = New System.Drawing.Size(88, 19)
        Me.Label27.TabIndex = 303
        Me.Label27.Text = "Current Exp"
        Me.Label27.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label67
        '
        Me.Label67.Location = New System.Drawing.Point(1016, 16)
        Me.Label67.Name = "Label67"
        Me.Label67.Size = New System.Drawing.Size(88, 19)
        Me.Label67.TabIndex = 297
        Me.Label67.Text = "Exp Needed"
        Me.Label67.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label28
        '
        Me.Label28.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label28.Location = New System.Drawing.Point(10, 240)
        Me.Label28.Name = "Label28"
        Me.Label28.Size = New System.Drawing.Size(134, 18)
        Me.Label28.TabIndex = 231
        Me.Label28.Text = "Skill"
        '
        'CharTab
        '
        Me.CharTab.Controls.Add(Me.Label153)
        Me.CharTab.Controls.Add(Me.Label154)
        Me.CharTab.Controls.Add(Me.Label160)
        Me.CharTab.Controls.Add(Me.Label161)
        Me.CharTab.Controls.Add(Me.Label162)
        Me.CharTab.Controls.Add(Me.Label164)
        Me.CharTab.Controls.Add(Me.Label165)
        Me.CharTab.Controls.Add(Me.Label131)
        Me.CharTab.Controls.Add(Me.Label132)
        Me.CharTab.Controls.Add(Me.Label134)
        Me.CharTab.Controls.Add(Me.Label135)
        Me.CharTab.Controls.Add(Me.Label149)
        Me.CharTab.Controls.Add(Me.Label150)
        Me.CharTab.Controls.Add(Me.Label151)
        Me.CharTab.Controls.Add(Me.Label106)
        Me.CharTab.Controls.Add(Me.Label110)
        Me.CharTab.Controls.Add(Me.Label111)
        Me.CharTab.Controls.Add(Me.Label112)
        Me.CharTab.Controls.Add(Me.Label114)
        Me.CharTab.Controls.Add(Me.Label115)
        Me.CharTab.Controls.Add(Me.Label130)
        Me.CharTab.Controls.Add(Me.Label54)
        Me.CharTab.Controls.Add(Me.Label55)
        Me.CharTab.Controls.Add(Me.Label56)
        Me.CharTab.Controls.Add(Me.Label86)
        Me.CharTab.Controls.Add(Me.Label90)
        Me.CharTab.Controls.Add(Me.Label103)
        Me.CharTab.Controls.Add(Me.Label105)
        Me.CharTab.Controls.Add(Me.Label40)
        Me.CharTab.Controls.Add(Me.Label41)
        Me.CharTab.Controls.Add(Me.Label42)
        Me.CharTab.Controls.Add(Me.Label50)
        Me.CharTab.Controls.Add(Me.Label51)
        Me.CharTab.Controls.Add(Me.Label52)
        Me.CharTab.Controls.Add(Me.Label53)
        Me.CharTab.Controls.Add(Me.Label173)
        Me.CharTab.Controls.Add(Me.CreationSkillsBoxCharTab)
        Me.CharTab.Controls.Add(Me.MaxPointsBoxCharTab)
        Me.CharTab.Controls.Add(Me.Label63)
        Me.CharTab.Controls.Add(Me.Label62)
        Me.CharTab.Controls.Add(Me.Label61)
        Me.CharTab.Controls.Add(Me.Label60)
        Me.CharTab.Controls.Add(Me.AttrAugsBoxCharTab)
        Me.CharTab.Controls.Add(Me.UpButtonCharTab)
        Me.CharTab.Controls.Add(Me.DownButtonCharTab)
        Me.CharTab.Controls.Add(Me.DeleteButtonCharTab)
        Me.CharTab.Controls.Add(Me.NewButtonCharTab)
        Me.CharTab.Controls.Add(Me.CharListBoxCharTab)
        Me.CharTab.Controls.Add(Me.LoadButtonCharTab)
        Me.CharTab.Controls.Add(Me.SaveButtonCharTab)
        Me.CharTab.Controls.Add(Me.Label58)
        Me.CharTab.Controls.Add(Me.CharNameBoxCharTab)
        Me.CharTab.Controls.Add(Me.Label37)
        Me.CharTab.Controls.Add(Me.Label38)
        Me.CharTab.Controls.Add(Me.NetAttribPointsBoxCharTab)
        Me.CharTab.Controls.Add(Me.Label168)
        Me.CharTab.Controls.Add(Me.AttribPointsAvailBoxCharTab)
        Me.CharTab.Controls.Add(Me.Label167)
        Me.CharTab.Controls.Add(Me.TextBox277)
        Me.CharTab.Controls.Add(Me.Label157)
        Me.CharTab.Controls.Add(Me.TextBox281)
        Me.CharTab.Controls.Add(Me.TextBox282)
        Me.CharTab.Controls.Add(Me.Label158)
        Me.CharTab.Controls.Add(Me.Label159)
        Me.CharTab.Controls.Add(Me.Label163)
        Me.CharTab.Controls.Add(Me.Label166)
        Me.CharTab.Controls.Add(Me.TextBox271)
        Me.CharTab.Controls.Add(Me.Label156)
        Me.CharTab.Controls.Add(Me.TextBox237)
        Me.CharTab.Controls.Add(Me.TextBox238)
        Me.CharTab.Controls.Add(Me.TextBox239)
        Me.CharTab.Controls.Add(Me.TextBox240)
        Me.CharTab.Controls.Add(Me.TextBox241)
        Me.CharTab.Controls.Add(Me.Label141)
        Me.CharTab.Controls.Add(Me.Label142)
        Me.CharTab.Controls.Add(Me.TextBox248)
        Me.CharTab.Controls.Add(Me.Label143)
        Me.CharTab.Controls.Add(Me.Label144)
        Me.CharTab.Controls.Add(Me.Label145)
        Me.CharTab.Controls.Add(Me.Label146)
        Me.CharTab.Controls.Add(Me.TextBox261)
        Me.CharTab.Controls.Add(Me.TextBox262)
        Me.CharTab.Controls.Add(Me.Label147)
        Me.CharTab.Controls.Add(Me.Label148)
        Me.CharTab.Controls.Add(Me.Label152)
        Me.CharTab.Controls.Add(Me.Label155)
        Me.CharTab.Controls.Add(Me.TextBox221)
        Me.CharTab.Controls.Add(Me.TextBox222)
        Me.CharTab.Controls.Add(Me.TextBox223)
        Me.CharTab.Controls.Add(Me.TextBox224)
        Me.CharTab.Controls.Add(Me.Label137)
        Me.CharTab.Controls.Add(Me.Label138)
        Me.CharTab.Controls.Add(Me.Label139)
        Me.CharTab.Controls.Add(Me.Label140)
        Me.CharTab.Controls.Add(Me.TextBox195)
        Me.CharTab.Controls.Add(Me.TextBox206)
        Me.CharTab.Controls.Add(Me.Label126)
        Me.CharTab.Controls.Add(Me.Label127)
        Me.CharTab.Controls.Add(Me.TextBox213)
        Me.CharTab.Controls.Add(Me.TextBox214)
        Me.CharTab.Controls.Add(Me.Label128)
        Me.CharTab.Controls.Add(Me.Label129)
        Me.CharTab.Controls.Add(Me.Label133)
        Me.CharTab.Controls.Add(Me.Label136)
        Me.CharTab.Controls.Add(Me.TextBox171)
        Me.CharTab.Controls.Add(Me.TextBox172)
        Me.CharTab.Controls.Add(Me.TextBox173)
        Me.CharTab.Controls.Add(Me.TextBox174)
        Me.CharTab.Controls.Add(Me.TextBox175)
        Me.CharTab.Controls.Add(Me.Label120)
        Me.CharTab.Controls.Add(Me.Label121)
        Me.CharTab.Controls.Add(Me.TextBox182)
        Me.CharTab.Controls.Add(Me.Label122)
        Me.CharTab.Controls.Add(Me.Label123)
        Me.CharTab.Controls.Add(Me.Label124)
        Me.CharTab.Controls.Add(Me.Label125)
        Me.CharTab.Controls.Add(Me.Label119)
        Me.CharTab.Controls.Add(Me.GoalLevelBoxCharTab)
        Me.CharTab.Controls.Add(Me.PointsUsedBoxCharTab)
        Me.CharTab.Controls.Add(Me.Label118)
        Me.CharTab.Controls.Add(Me.PointsSpecdBoxCharTab)
        Me.CharTab.Controls.Add(Me.Label117)
        Me.CharTab.Controls.Add(Me.TextBox160)
        Me.CharTab.Controls.Add(Me.TextBox161)
        Me.CharTab.Controls.Add(Me.Label108)
        Me.CharTab.Controls.Add(Me.Label109)
        Me.CharTab.Controls.Add(Me.Label113)
        Me.CharTab.Controls.Add(Me.Label116)
        Me.CharTab.Controls.Add(Me.TextBox152)
        Me.CharTab.Controls.Add(Me.TextBox153)
        Me.CharTab.Controls.Add(Me.Label84)
        Me.CharTab.Controls.Add(Me.Label85)
        Me.CharTab.Controls.Add(Me.Label104)
        Me.CharTab.Controls.Add(Me.Label107)
        Me.CharTab.Controls.Add(Me.TextBox151)
        Me.CharTab.Controls.Add(Me.TextBox150)
        Me.CharTab.Controls.Add(Me.TextBox149)
        Me.CharTab.Controls.Add(Me.TextBox148)
        Me.CharTab.Controls.Add(Me.TextBox105)
        Me.CharTab.Controls.Add(Me.TextBox104)
        Me.CharTab.Controls.Add(Me.TextBox103)
        Me.CharTab.Controls.Add(Me.Label82)
        Me.CharTab.Controls.Add(Me.Label83)
        Me.CharTab.Controls.Add(Me.TextBox96)
        Me.CharTab.Controls.Add(Me.Label81)
        Me.CharTab.Controls.Add(Me.TextBox95)
        Me.CharTab.Controls.Add(Me.Label80)
        Me.CharTab.Controls.Add(Me.Label79)
        Me.CharTab.Controls.Add(Me.Label72)
        Me.CharTab.Controls.Add(Me.Label71)
        Me.CharTab.Controls.Add(Me.Label99)
        Me.CharTab.Controls.Add(Me.Label102)
        Me.CharTab.Controls.Add(Me.Label95)
        Me.CharTab.Controls.Add(Me.Label96)
        Me.CharTab.Controls.Add(Me.Label97)
        Me.CharTab.Controls.Add(Me.Label98)
        Me.CharTab.Controls.Add(Me.Label100)
        Me.CharTab.Controls.Add(Me.Label101)
        Me.CharTab.Controls.Add(Me.Label74)
        Me.CharTab.Controls.Add(Me.Label76)
        Me.CharTab.Controls.Add(Me.Label77)
        Me.CharTab.Controls.Add(Me.Label87)
        Me.CharTab.Controls.Add(Me.Label91)
        Me.CharTab.Controls.Add(Me.Label92)
        Me.CharTab.Controls.Add(Me.Label93)
        Me.CharTab.Controls.Add(Me.Label94)
        Me.CharTab.Controls.Add(Me.Label70)
        Me.CharTab.Controls.Add(Me.PointsAvailBoxCharTab)
        Me.CharTab.Controls.Add(Me.Label88)
        Me.CharTab.Controls.Add(Me.Label89)
        Me.CharTab.Controls.Add(Me.LevelBoxCharTab)
        Me.CharTab.Controls.Add(Me.Label73)
        Me.CharTab.Controls.Add(Me.Label75)
        Me.CharTab.Controls.Add(Me.Label78)
        Me.CharTab.Controls.Add(Me.Label30)
        Me.CharTab.Controls.Add(Me.ExtraPointsBoxCharTab)
        Me.CharTab.Controls.Add(Me.AluvButtonCharTab)
        Me.CharTab.Controls.Add(Me.ViamButtonCharTab)
        Me.CharTab.Controls.Add(Me.ShoButtonCharTab)
        Me.CharTab.Controls.Add(Me.GharuButtonCharTab)
        Me.CharTab.Controls.Add(Me.Label25)
        Me.CharTab.Location = New System.Drawing.Point(4, 25)
        Me.CharTab.Name = "CharTab"
        Me.CharTab.Size = New System.Drawing.Size(1192, 747)
        Me.CharTab.TabIndex = 1
        Me.CharTab.Text = "Character Design"
        '
        'Label153
        '
        Me.Label153.Location = New System.Drawing.Point(1120, 576)
        Me.Label153.Name = "Label153"
        Me.Label153.Size = New System.Drawing.Size(30, 16)
        Me.Label153.TabIndex = 835
        Me.Label153.Text = "Tr"
        Me.Label153.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label154
        '
        Me.Label154.Location = New System.Drawing.Point(1152, 576)
        Me.Label154.Name = "Label154"
        Me.Label154.Size = New System.Drawing.Size(29, 16)
        Me.Label154.TabIndex = 834
        Me.Label154.Text = "Sp"
        Me.Label154.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label160
        '
        Me.Label160.Location = New System.Drawing.Point(1064, 576)
        Me.Label160.Name = "Label160"
        Me.Label160.Size = New System.Drawing.Size(30, 16)
        Me.Label160.TabIndex = 833
        Me.Label160.Text = "Tr"
        Me.Label160.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label161
        '
        Me.Label161.Location = New System.Drawing.Point(1088, 576)
        Me.Label161.Name = "Label161"
        Me.Label161.Size = New System.Drawing.Size(30, 16)
        Me.Label161.TabIndex = 832
        Me.Label161.Text = "Sp"
        Me.Label161.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label162
        '
        Me.Label162.Location = New System.Drawing.Point(968, 576)
        Me.Label162.Name = "Label162"
        Me.Label162.Size = New System.Drawing.Size(30, 16)
        Me.Label162.TabIndex = 831
        Me.Label162.Text = "B"
        Me.Label162.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label164
        '
        Me.Label164.Location = New System.Drawing.Point(1000, 576)
        Me.Label164.Name = "Label164"
        Me.Label164.Size = New System.Drawing.Size(30, 16)
        Me.Label164.TabIndex = 830
        Me.Label164.Text = "MT"
        Me.Label164.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label165
        '
        Me.Label165.Location = New System.Drawing.Point(1032, 576)
        Me.Label165.Name = "Label165"
        Me.Label165.Size = New System.Drawing.Size(30, 16)
        Me.Label165.TabIndex = 829
        Me.Label165.Text = "MS"
        Me.Label165.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label131
        '
        Me.Label131.Location = New System.Drawing.Point(1120, 296)
        Me.Label131.Name = "Label131"
        Me.Label131.Size = New System.Drawing.Size(30, 16)
        Me.Label131.TabIndex = 828
        Me.Label131.Text = "Tr"
        Me.Label131.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label132
        '
        Me.Label132.Location = New System.Drawing.Point(1152, 296)
        Me.Label132.Name = "Label132"
        Me.Label132.Size = New System.Drawing.Size(29, 16)
        Me.Label132.TabIndex = 827
        Me.Label132.Text = "Sp"
        Me.Label132.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label134
        '
        Me.Label134.Location = New System.Drawing.Point(1064, 296)
        Me.Label134.Name = "Label134"
        Me.Label134.Size = New System.Drawing.Size(30, 16)
        Me.Label134.TabIndex = 826
        Me.Label134.Text = "Tr"
        Me.Label134.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label135
        '
        Me.Label135.Location = New System.Drawing.Point(1088, 296)
        Me.Label135.Name = "Label135"
        Me.Label135.Size = New System.Drawing.Size(30, 16)
        Me.Label135.TabIndex = 825
        Me.Label135.Text = "Sp"
        Me.Label135.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label149
        '
        Me.Label149.Location = New System.Drawing.Point(968, 296)
        Me.Label149.Name = "Label149"
        Me.Label149.Size = New System.Drawing.Size(30, 16)
        Me.Label149.TabIndex = 824
        Me.Label149.Text = "B"
        Me.Label149.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label150
        '
        Me.Label150.Location = New System.Drawing.Point(1000, 296)
        Me.Label150.Name = "Label150"
        Me.Label150.Size = New System.Drawing.Size(30, 16)
        Me.Label150.TabIndex = 823
        Me.Label150.Text = "MT"
        Me.Label150.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label151
        '
        Me.Label151.Location = New System.Drawing.Point(1032, 296)
        Me.Label151.Name = "Label151"
        Me.Label151.Size = New System.Drawing.Size(30, 16)
        Me.Label151.TabIndex = 822
        Me.Label151.Text = "MS"
        Me.Label151.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label106
        '
        Me.Label106.Location = New System.Drawing.Point(1120, 88)
        Me.Label106.Name = "Label106"
        Me.Label106.Size = New System.Drawing.Size(30, 16)
        Me.Label106.TabIndex = 821
        Me.Label106.Text = "Tr"
        Me.Label106.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label110
        '
        Me.Label110.Location = New System.Drawing.Point(1152, 88)
        Me.Label110.Name = "Label110"
        Me.Label110.Size = New System.Drawing.Size(29, 16)
        Me.Label110.TabIndex = 820
        Me.Label110.Text = "Sp"
        Me.Label110.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label111
        '
        Me.Label111.Location = New System.Drawing.Point(1064, 88)
        Me.Label111.Name = "Label111"
        Me.Label111.Size = New System.Drawing.Size(30, 16)
        Me.Label111.TabIndex = 819
        Me.Label111.Text = "Tr"
        Me.Label111.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label112
        '
        Me.Label112.Location = New System.Drawing.Point(1088, 88)
        Me.Label112.Name = "Label112"
        Me.Label112.Size = New System.Drawing.Size(30, 16)
        Me.Label112.TabIndex = 818
        Me.Label112.Text = "Sp"
        Me.Label112.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label114
        '
        Me.Label114.Location = New System.Drawing.Point(968, 88)
        Me.Label114.Name = "Label114"
        Me.Label114.Size = New System.Drawing.Size(30, 16)
        Me.Label114.TabIndex = 817
        Me.Label114.Text = "B"
        Me.Label114.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label115
        '
        Me.Label115.Location = New System.Drawing.Point(1000, 88)
        Me.Label115.Name = "Label115"
        Me.Label115.Size = New System.Drawing.Size(30, 16)
        Me.Label115.TabIndex = 816
        Me.Label115.Text = "MT"
        Me.Label115.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label130
        '
        Me.Label130.Location = New System.Drawing.Point(1032, 88)
        Me.Label130.Name = "Label130"
        Me.Label130.Size = New System.Drawing.Size(30, 16)
        Me.Label130.TabIndex = 815
        Me.Label130.Text = "MS"
        Me.Label130.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label54
        '
        Me.Label54.Location = New System.Drawing.Point(680, 576)
        Me.Label54.Name = "Label54"
        Me.Label54.Size = New System.Drawing.Size(30, 16)
        Me.Label54.TabIndex = 814
        Me.Label54.Text = "Tr"
        Me.Label54.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label55
        '
        Me.Label55.Location = New System.Drawing.Point(712, 576)
        Me.Label55.Name = "Label55"
        Me.Label55.Size = New System.Drawing.Size(29, 16)
        Me.Label55.TabIndex = 813
        Me.Label55.Text = "Sp"
        Me.Label55.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label56
        '
        Me.Label56.Location = New System.Drawing.Point(624, 576)
        Me.Label56.Name = "Label56"
        Me.Label56.Size = New System.Drawing.Size(30, 16)
        Me.Label56.TabIndex = 812
        Me.Label56.Text = "Tr"
        Me.Label56.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label86
        '
        Me.Label86.Location = New System.Drawing.Point(648, 576)
        Me.Label86.Name = "Label86"
        Me.Label86.Size = New System.Drawing.Size(30, 16)
        Me.Label86.TabIndex = 811
        Me.Label86.Text = "Sp"
        Me.Label86.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label90
        '
        Me.Label90.Location = New System.Drawing.Point(528, 576)
        Me.Label90.Name = "Label90"
        Me.Label90.Size = New System.Drawing.Size(30, 16)
        Me.Label90.TabIndex = 810
        Me.Label90.Text = "B"
        Me.Label90.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label103
        '
        Me.Label103.Location = New System.Drawing.Point(560, 576)
        Me.Label103.Name = "Label103"
        Me.Label103.Size = New System.Drawing.Size(30, 16)
        Me.Label103.TabIndex = 809
        Me.Label103.Text = "MT"
        Me.Label103.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label105
        '
        Me.Label105.Location = New System.Drawing.Point(592, 576)
        Me.Label105.Name = "Label105"
        Me.Label105.Size = New System.Drawing.Size(30, 16)
        Me.Label105.TabIndex = 808
        Me.Label105.Text = "MS"
        Me.Label105.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label40
        '
        Me.Label40.Location = New System.Drawing.Point(680, 296)
        Me.Label40.Name = "Label40"
        Me.Label40.Size = New System.Drawing.Size(30, 16)
        Me.Label40.TabIndex = 807
        Me.Label40.Text = "Tr"
        Me.Label40.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label41
        '
        Me.Label41.Location = New System.Drawing.Point(712, 296)
        Me.Label41.Name = "Label41"
        Me.Label41.Size = New System.Drawing.Size(29, 16)
        Me.Label41.TabIndex = 806
        Me.Label41.Text = "Sp"
        Me.Label41.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label42
        '
        Me.Label42.Location = New System.Drawing.Point(624, 296)
        Me.Label42.Name = "Label42"
        Me.Label42.Size = New System.Drawing.Size(30, 16)
        Me.Label42.TabIndex = 805
        Me.Label42.Text = "Tr"
        Me.Label42.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label50
        '
        Me.Label50.Location = New System.Drawing.Point(648, 296)
        Me.Label50.Name = "Label50"
    End Sub

End Class
