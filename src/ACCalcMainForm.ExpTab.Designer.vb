'***********************************************************************************************
'
'***********************************************************************************************

Partial Public Class ACCalcMainForm
    Inherits System.Windows.Forms.Form

#Region " Designer Code "

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> Private Sub InitializeComponent()
        Me.Label138 = New System.Windows.Forms.Label
        Me.Label139 = New System.Windows.Forms.Label
        Me.Label140 = New System.Windows.Forms.Label
        Me.TextBox195 = New System.Windows.Forms.TextBox
        Me.TextBox206 = New System.Windows.Forms.TextBox
        Me.Label126 = New System.Windows.Forms.Label
        Me.Label137 = New System.Windows.Forms.Label
        Me.MaxPointsBoxCharTab = New System.Windows.Forms.TextBox
        Me.ExpFilesListBoxDataTab = New System.Windows.Forms.ListBox
        Me.TextBox224 = New System.Windows.Forms.TextBox
        Me.TextBox223 = New System.Windows.Forms.TextBox
        Me.TextBox222 = New System.Windows.Forms.TextBox
        Me.TextBox221 = New System.Windows.Forms.TextBox
        Me.Label155 = New System.Windows.Forms.Label
        Me.Label152 = New System.Windows.Forms.Label
        Me.Label148 = New System.Windows.Forms.Label
        Me.Label127 = New System.Windows.Forms.Label
        Me.Label193 = New System.Windows.Forms.Label
        Me.Label147 = New System.Windows.Forms.Label
        Me.TextBox262 = New System.Windows.Forms.TextBox
        Me.TextBox261 = New System.Windows.Forms.TextBox
        Me.DataTab = New System.Windows.Forms.TabPage
        Me.Label63 = New System.Windows.Forms.Label
        Me.Label146 = New System.Windows.Forms.Label
        Me.Label145 = New System.Windows.Forms.Label
        Me.Label144 = New System.Windows.Forms.Label
        Me.Label143 = New System.Windows.Forms.Label
        Me.TextBox248 = New System.Windows.Forms.TextBox
        Me.Label142 = New System.Windows.Forms.Label
        Me.Label141 = New System.Windows.Forms.Label
        Me.TextBox213 = New System.Windows.Forms.TextBox
        Me.TextBox241 = New System.Windows.Forms.TextBox
        Me.TextBox240 = New System.Windows.Forms.TextBox
        Me.TextBox239 = New System.Windows.Forms.TextBox
        Me.NetAttribPointsBoxCharTab = New System.Windows.Forms.TextBox
        Me.TextBox238 = New System.Windows.Forms.TextBox
        Me.Label59 = New System.Windows.Forms.Label
        Me.TextBox237 = New System.Windows.Forms.TextBox
        Me.Label79 = New System.Windows.Forms.Label
        Me.Label156 = New System.Windows.Forms.Label
        Me.TextBox271 = New System.Windows.Forms.TextBox
        Me.Label166 = New System.Windows.Forms.Label
        Me.Label163 = New System.Windows.Forms.Label
        Me.Label159 = New System.Windows.Forms.Label
        Me.TextBox214 = New System.Windows.Forms.TextBox
        Me.Label158 = New System.Windows.Forms.Label
        Me.Label62 = New System.Windows.Forms.Label
        Me.TextBox282 = New System.Windows.Forms.TextBox
        Me.TextBox281 = New System.Windows.Forms.TextBox
        Me.ExpRichTextBoxDataTab = New System.Windows.Forms.RichTextBox
        Me.Label157 = New System.Windows.Forms.Label
        Me.TextBox277 = New System.Windows.Forms.TextBox
        Me.Label167 = New System.Windows.Forms.Label
        Me.AttribPointsAvailBoxCharTab = New System.Windows.Forms.TextBox
        Me.Label168 = New System.Windows.Forms.Label
        Me.Label38 = New System.Windows.Forms.Label
        Me.Label37 = New System.Windows.Forms.Label
        Me.LoadSpecdExpMenuItem = New System.Windows.Forms.MenuItem
        Me.LoadTrainedExpMenuItem = New System.Windows.Forms.MenuItem
        Me.Label61 = New System.Windows.Forms.Label
        Me.Label128 = New System.Windows.Forms.Label
        Me.LoadSecondaryExpMenuItem = New System.Windows.Forms.MenuItem
        Me.LoadPrimaryExpMenuItem = New System.Windows.Forms.MenuItem
        Me.Label3 = New System.Windows.Forms.Label
        Me.LoadLevelExpMenuItem = New System.Windows.Forms.MenuItem
        Me.DataMenutItem = New System.Windows.Forms.MenuItem
        Me.GoalExpBoxExpTab = New System.Windows.Forms.TextBox
        Me.GoalLevelBoxExpTab = New System.Windows.Forms.TextBox
        Me.Label32 = New System.Windows.Forms.Label
        Me.TextBox108 = New System.Windows.Forms.TextBox
        Me.TextBox107 = New System.Windows.Forms.TextBox
        Me.TextBox106 = New System.Windows.Forms.TextBox
        Me.AttrAugsBoxCharTab = New System.Windows.Forms.TextBox
        Me.Label49 = New System.Windows.Forms.Label
        Me.Label39 = New System.Windows.Forms.Label
        Me.Label129 = New System.Windows.Forms.Label
        Me.Label23 = New System.Windows.Forms.Label
        Me.Label4 = New System.Windows.Forms.Label
        Me.Label27 = New System.Windows.Forms.Label
        Me.Label67 = New System.Windows.Forms.Label
        Me.Label28 = New System.Windows.Forms.Label
        Me.ExpTab = New System.Windows.Forms.TabPage
        Me.MainTabControl = New System.Windows.Forms.TabControl
        Me.Label29 = New System.Windows.Forms.Label
        Me.Label24 = New System.Windows.Forms.Label
        Me.Label60 = New System.Windows.Forms.Label
        Me.Label22 = New System.Windows.Forms.Label
        Me.Label21 = New System.Windows.Forms.Label
        Me.Label20 = New System.Windows.Forms.Label
        Me.Label16 = New System.Windows.Forms.Label
        Me.Label133 = New System.Windows.Forms.Label
        Me.Label19 = New System.Windows.Forms.Label
        Me.Label15 = New System.Windows.Forms.Label
        Me.Label11 = New System.Windows.Forms.Label
        Me.Label10 = New System.Windows.Forms.Label
        Me.Label9 = New System.Windows.Forms.Label
        Me.Label8 = New System.Windows.Forms.Label
        Me.Label7 = New System.Windows.Forms.Label
        Me.ResetINIMenutItem = New System.Windows.Forms.MenuItem
        Me.Label6 = New System.Windows.Forms.Label
        Me.Label5 = New System.Windows.Forms.Label
        Me.AboutMenuItem = New System.Windows.Forms.MenuItem
        Me.SaveAsMenuItem = New System.Windows.Forms.MenuItem
        Me.SaveMenuItem = New System.Windows.Forms.MenuItem
        Me.OpenMenuItem = New System.Windows.Forms.MenuItem
        Me.Label136 = New System.Windows.Forms.Label
        Me.NewMenuItem = New System.Windows.Forms.MenuItem
        Me.FileMenuItem = New System.Windows.Forms.MenuItem
        Me.ResetGoalButtonExpTab = New System.Windows.Forms.Button
        Me.MainMenu1 = New System.Windows.Forms.MainMenu
        Me.OptionsMenutItem = New System.Windows.Forms.MenuItem
        Me.TextBox171 = New System.Windows.Forms.TextBox
        Me.ResetCurrentButtonExpTab = New System.Windows.Forms.Button
        Me.NewButtonCharTab = New System.Windows.Forms.Button
        Me.TextBox172 = New System.Windows.Forms.TextBox
        Me.Label57 = New System.Windows.Forms.Label
        Me.NewButtonExpTab = New System.Windows.Forms.Button
        Me.GharuButtonCharTab = New System.Windows.Forms.RadioButton
        Me.AugsTab = New System.Windows.Forms.TabPage
        Me.TextBox173 = New System.Windows.Forms.TextBox
        Me.ViamButtonCharTab = New System.Windows.Forms.RadioButton
        Me.TextBox15 = New System.Windows.Forms.TextBox
        Me.TextBox174 = New System.Windows.Forms.TextBox
        Me.AluvButtonCharTab = New System.Windows.Forms.RadioButton
        Me.Label176 = New System.Windows.Forms.Label
        Me.TextBox175 = New System.Windows.Forms.TextBox
        Me.LevelBoxCharTab = New System.Windows.Forms.TextBox
        Me.TextBox16 = New System.Windows.Forms.TextBox
        Me.Label120 = New System.Windows.Forms.Label
        Me.BDBoxIGTab = New System.Windows.Forms.TextBox
        Me.VarianceBoxIGTab = New System.Windows.Forms.TextBox
        Me.Label341 = New System.Windows.Forms.Label
        Me.AvgDamUntinkedBoxIGTab = New System.Windows.Forms.TextBox
        Me.CharNameBoxCharTab = New System.Windows.Forms.TextBox
        Me.RRVulnBoxIGTab = New System.Windows.Forms.TextBox
        Me.Label339 = New System.Windows.Forms.Label
        Me.Label338 = New System.Windows.Forms.Label
        Me.ARALBoxIGTab = New System.Windows.Forms.TextBox
        Me.Label177 = New System.Windows.Forms.Label
        Me.UACheckBoxIGTab = New System.Windows.Forms.CheckBox
        Me.ALTestBoxIGTab = New System.Windows.Forms.TextBox
        Me.CritTestBoxIGTab = New System.Windows.Forms.TextBox
        Me.MaxTestBoxIGTab = New System.Windows.Forms.TextBox
        Me.Label121 = New System.Windows.Forms.Label
        Me.Label337 = New System.Windows.Forms.Label
        Me.Label336 = New System.Windows.Forms.Label
        Me.SaveButtonCharTab = New System.Windows.Forms.Button
        Me.Label335 = New System.Windows.Forms.Label
        Me.GroupBox1 = New System.Windows.Forms.GroupBox
        Me.Label275 = New System.Windows.Forms.Label
        Me.BuffedSkillBoxIGTab = New System.Windows.Forms.TextBox
        Me.BaseSkillBoxIGTab = New System.Windows.Forms.TextBox
        Me.Label178 = New System.Windows.Forms.Label
        Me.Label333 = New System.Windows.Forms.Label
        Me.Label334 = New System.Windows.Forms.Label
        Me.ALBoxIGTab = New System.Windows.Forms.TextBox
        Me.Label332 = New System.Windows.Forms.Label
        Me.Label331 = New System.Windows.Forms.Label
        Me.TextBox182 = New System.Windows.Forms.TextBox
        Me.LoadButtonCharTab = New System.Windows.Forms.Button
        Me.Label330 = New System.Windows.Forms.Label
        Me.Label329 = New System.Windows.Forms.Label
        Me.Label328 = New System.Windows.Forms.Label
        Me.Label327 = New System.Windows.Forms.Label
        Me.Label326 = New System.Windows.Forms.Label
        Me.Label325 = New System.Windows.Forms.Label
        Me.Label179 = New System.Windows.Forms.Label
        Me.Label324 = New System.Windows.Forms.Label
        Me.Label323 = New System.Windows.Forms.Label
        Me.Label322 = New System.Windows.Forms.Label
        Me.Label321 = New System.Windows.Forms.Label
        Me.Label319 = New System.Windows.Forms.Label
        Me.CharListBoxCharTab = New System.Windows.Forms.ListBox
        Me.Label313 = New System.Windows.Forms.Label
        Me.Label122 = New System.Windows.Forms.Label
        Me.Label307 = New System.Windows.Forms.Label
        Me.Label301 = New System.Windows.Forms.Label
        Me.Label281 = New System.Windows.Forms.Label
        Me.Label320 = New System.Windows.Forms.Label
        Me.ManVarCheckBoxIGTab = New System.Windows.Forms.CheckBox
        Me.Label180 = New System.Windows.Forms.Label
        Me.MinBoxIGTab = New System.Windows.Forms.TextBox
        Me.MaxBoxIGTab = New System.Windows.Forms.TextBox
        Me.RabbitCheckBoxIGTab = New System.Windows.Forms.CheckBox
        Me.RRLabelIGTab = New System.Windows.Forms.Label
        Me.DeleteButtonCharTab = New System.Windows.Forms.Button
        Me.ARLabelIGTab = New System.Windows.Forms.Label
        Me.CSLabelIGTab = New System.Windows.Forms.Label
        Me.CBLabelIGTab = New System.Windows.Forms.Label
        Me.Label123 = New System.Windows.Forms.Label
        Me.NILabelIGTab = New System.Windows.Forms.Label
        Me.Label318 = New System.Windows.Forms.Label
        Me.Label317 = New System.Windows.Forms.Label
        Me.Label316 = New System.Windows.Forms.Label
        Me.TextBox24 = New System.Windows.Forms.TextBox
        Me.Label314 = New System.Windows.Forms.Label
        Me.Label312 = New System.Windows.Forms.Label
        Me.Label311 = New System.Windows.Forms.Label
        Me.DownButtonCharTab = New System.Windows.Forms.Button
        Me.Label310 = New System.Windows.Forms.Label
        Me.Label308 = New System.Windows.Forms.Label
        Me.Label306 = New System.Windows.Forms.Label
        Me.Label305 = New System.Windows.Forms.Label
        Me.Label304 = New System.Windows.Forms.Label
        Me.Label124 = New System.Windows.Forms.Label
        Me.Label302 = New System.Windows.Forms.Label
        Me.Label300 = New System.Windows.Forms.Label
        Me.Label299 = New System.Windows.Forms.Label
        Me.TextBox31 = New System.Windows.Forms.TextBox
        Me.Label298 = New System.Windows.Forms.Label
        Me.Label280 = New System.Windows.Forms.Label
        Me.UpButtonCharTab = New System.Windows.Forms.Button
        Me.Label279 = New System.Windows.Forms.Label
        Me.Label278 = New System.Windows.Forms.Label
        Me.Label295 = New System.Windows.Forms.Label
        Me.Label294 = New System.Windows.Forms.Label
        Me.Label293 = New System.Windows.Forms.Label
        Me.Label292 = New System.Windows.Forms.Label
        Me.Label291 = New System.Windows.Forms.Label
        Me.Label125 = New System.Windows.Forms.Label
        Me.Label290 = New System.Windows.Forms.Label
        Me.Label289 = New System.Windows.Forms.Label
        Me.Label189 = New System.Windows.Forms.Label
        Me.Label288 = New System.Windows.Forms.Label
        Me.CharNameBoxExpTab = New System.Windows.Forms.TextBox
        Me.Label287 = New System.Windows.Forms.Label
        Me.Label286 = New System.Windows.Forms.Label
        Me.Label285 = New System.Windows.Forms.Label
        Me.Label284 = New System.Windows.Forms.Label
        Me.Label283 = New System.Windows.Forms.Label
        Me.Label282 = New System.Windows.Forms.Label
        Me.Label277 = New System.Windows.Forms.Label
        Me.Label276 = New System.Windows.Forms.Label
        Me.Label273 = New System.Windows.Forms.Label
        Me.Label119 = New System.Windows.Forms.Label
        Me.Label272 = New System.Windows.Forms.Label
        Me.Label182 = New System.Windows.Forms.Label
        Me.SaveButtonExpTab = New System.Windows.Forms.Button
        Me.Label271 = New System.Windows.Forms.Label
        Me.Label270 = New System.Windows.Forms.Label
        Me.Label268 = New System.Windows.Forms.Label
        Me.IGTab = New System.Windows.Forms.TabPage
        Me.SalvageDescriptionListBoxTinkerTab = New System.Windows.Forms.ListBox
        Me.Label267 = New System.Windows.Forms.Label
        Me.ImbueBoxTinkerTab = New System.Windows.Forms.TextBox
        Me.DiffBoxTinkerTab = New System.Windows.Forms.TextBox
        Me.Label266 = New System.Windows.Forms.Label
        Me.GoalAugExpExpTab = New System.Windows.Forms.TextBox
        Me.CurrAugExpExpTab = New System.Windows.Forms.TextBox
        Me.GoalLevelBoxCharTab = New System.Windows.Forms.TextBox
        Me.LoadButtonExpTab = New System.Windows.Forms.Button
        Me.TextBox18 = New System.Windows.Forms.TextBox
        Me.FreeExpBoxExpTab = New System.Windows.Forms.TextBox
        Me.NeededFreeExpBoxExpTab = New System.Windows.Forms.TextBox
        Me.Label252 = New System.Windows.Forms.Label
        Me.ItemWorkBoxTinkerTab = New System.Windows.Forms.TextBox
        Me.Label251 = New System.Windows.Forms.Label
        Me.TinkerTab = New System.Windows.Forms.TabPage
        Me.LoadSalvageMenuItem = New System.Windows.Forms.MenuItem
        Me.Label250 = New System.Windows.Forms.Label
        Me.Label249 = New System.Windows.Forms.Label
        Me.Label248 = New System.Windows.Forms.Label
        Me.Label247 = New System.Windows.Forms.Label
        Me.CharListBoxExpTab = New System.Windows.Forms.ListBox
        Me.Label246 = New System.Windows.Forms.Label
        Me.TextBox19 = New System.Windows.Forms.TextBox
        Me.PointsUsedBoxCharTab = New System.Windows.Forms.TextBox
        Me.Label245 = New System.Windows.Forms.Label
        Me.Label244 = New System.Windows.Forms.Label
        Me.Label243 = New System.Windows.Forms.Label
        Me.Label242 = New System.Windows.Forms.Label
        Me.Label241 = New System.Windows.Forms.Label
        Me.SalvageDescriptionBoxTinkerTab = New System.Windows.Forms.RichTextBox
        Me.Label202 = New System.Windows.Forms.Label
        Me.Label240 = New System.Windows.Forms.Label
        Me.Label239 = New System.Windows.Forms.Label
        Me.DeleteButtonExpTab = New System.Windows.Forms.Button
        Me.Label238 = New System.Windows.Forms.Label
        Me.Label237 = New System.Windows.Forms.Label
        Me.TextBox21 = New System.Windows.Forms.TextBox
        Me.Label236 = New System.Windows.Forms.Label
        Me.Label118 = New System.Windows.Forms.Label
        Me.Label235 = New System.Windows.Forms.Label
        Me.Label234 = New System.Windows.Forms.Label
        Me.Label233 = New System.Windows.Forms.Label
        Me.Label265 = New System.Windows.Forms.Label
        Me.Label264 = New System.Windows.Forms.Label
        Me.Label263 = New System.Windows.Forms.Label
        Me.Label262 = New System.Windows.Forms.Label
        Me.DownButtonExpTab = New System.Windows.Forms.Button
        Me.Label261 = New System.Windows.Forms.Label
        Me.Label260 = New System.Windows.Forms.Label
        Me.Label203 = New System.Windows.Forms.Label
        Me.TextBox23 = New System.Windows.Forms.TextBox
        Me.Label259 = New System.Windows.Forms.Label
        Me.Label258 = New System.Windows.Forms.Label
        Me.PointsSpecdBoxCharTab = New System.Windows.Forms.TextBox
        Me.Label257 = New System.Windows.Forms.Label
        Me.Label256 = New System.Windows.Forms.Label
        Me.Label255 = New System.Windows.Forms.Label
        Me.Label254 = New System.Windows.Forms.Label
        Me.Label253 = New System.Windows.Forms.Label
        Me.UpButtonExpTab = New System.Windows.Forms.Button
        Me.Label232 = New System.Windows.Forms.Label
        Me.Label231 = New System.Windows.Forms.Label
        Me.Label230 = New System.Windows.Forms.Label
        Me.Label229 = New System.Windows.Forms.Label
        Me.TextBox25 = New System.Windows.Forms.TextBox
        Me.Label228 = New System.Windows.Forms.Label
        Me.Label227 = New System.Windows.Forms.Label
        Me.Label226 = New System.Windows.Forms.Label
        Me.Label117 = New System.Windows.Forms.Label
        Me.Label225 = New System.Windows.Forms.Label
        Me.Label224 = New System.Windows.Forms.Label
        Me.Label223 = New System.Windows.Forms.Label
        Me.ExpBoxExpTab = New System.Windows.Forms.TextBox
        Me.Label222 = New System.Windows.Forms.Label
        Me.Label221 = New System.Windows.Forms.Label
        Me.Label220 = New System.Windows.Forms.Label
        Me.Label219 = New System.Windows.Forms.Label
        Me.Label218 = New System.Windows.Forms.Label
        Me.Label181 = New System.Windows.Forms.Label
        Me.Label217 = New System.Windows.Forms.Label
        Me.Label216 = New System.Windows.Forms.Label
        Me.Label215 = New System.Windows.Forms.Label
        Me.Label214 = New System.Windows.Forms.Label
        Me.TextBox160 = New System.Windows.Forms.TextBox
        Me.Label213 = New System.Windows.Forms.Label
        Me.LevelBoxExpTab = New System.Windows.Forms.TextBox
        Me.Label212 = New System.Windows.Forms.Label
        Me.Label211 = New System.Windows.Forms.Label
        Me.Label210 = New System.Windows.Forms.Label
        Me.BaseSkillBoxTinkerTab = New System.Windows.Forms.TextBox
        Me.BrillianceCheckTinkerTab = New System.Windows.Forms.CheckBox
        Me.Label209 = New System.Windows.Forms.Label
        Me.TextBox26 = New System.Windows.Forms.TextBox
        Me.Label208 = New System.Windows.Forms.Label
        Me.Label207 = New System.Windows.Forms.Label
        Me.Label206 = New System.Windows.Forms.Label
        Me.Label205 = New System.Windows.Forms.Label
        Me.Label204 = New System.Windows.Forms.Label
        Me.LoadBonusLevelsMenuItem = New System.Windows.Forms.MenuItem
        Me.TextBox161 = New System.Windows.Forms.TextBox
        Me.Label165 = New System.Windows.Forms.Label
        Me.Label164 = New System.Windows.Forms.Label
        Me.Label162 = New System.Windows.Forms.Label
        Me.Label161 = New System.Windows.Forms.Label
        Me.Label160 = New System.Windows.Forms.Label
        Me.Label154 = New System.Windows.Forms.Label
        Me.TextBox28 = New System.Windows.Forms.TextBox
        Me.Label153 = New System.Windows.Forms.Label
        Me.Label151 = New System.Windows.Forms.Label
        Me.Label150 = New System.Windows.Forms.Label
        Me.Label149 = New System.Windows.Forms.Label
        Me.LoadSkillLevelsMenuItem = New System.Windows.Forms.MenuItem
        Me.Label135 = New System.Windows.Forms.Label
        Me.Label134 = New System.Windows.Forms.Label
        Me.Label108 = New System.Windows.Forms.Label
        Me.Label132 = New System.Windows.Forms.Label
        Me.Label131 = New System.Windows.Forms.Label
        Me.Label130 = New System.Windows.Forms.Label
        Me.Label115 = New System.Windows.Forms.Label
        Me.Label114 = New System.Windows.Forms.Label
        Me.TextBox29 = New System.Windows.Forms.TextBox
        Me.Label112 = New System.Windows.Forms.Label
        Me.Label111 = New System.Windows.Forms.Label
        Me.Label110 = New System.Windows.Forms.Label
        Me.Label58 = New System.Windows.Forms.Label
        Me.Label106 = New System.Windows.Forms.Label
        Me.Label105 = New System.Windows.Forms.Label
        Me.Label192 = New System.Windows.Forms.Label
        Me.Label72 = New System.Windows.Forms.Label
        Me.Label109 = New System.Windows.Forms.Label
        Me.Label103 = New System.Windows.Forms.Label
        Me.Label191 = New System.Windows.Forms.Label
        Me.Label71 = New System.Windows.Forms.Label
        Me.Label99 = New System.Windows.Forms.Label
        Me.Label183 = New System.Windows.Forms.Label
        Me.Label90 = New System.Windows.Forms.Label
        Me.Label86 = New System.Windows.Forms.Label
        Me.Label17 = New System.Windows.Forms.Label
        Me.Label56 = New System.Windows.Forms.Label
        Me.Label55 = New System.Windows.Forms.Label
        Me.Label113 = New System.Windows.Forms.Label
        Me.Label54 = New System.Windows.Forms.Label
        Me.Label2 = New System.Windows.Forms.Label
        Me.Label53 = New System.Windows.Forms.Label
        Me.Label52 = New System.Windows.Forms.Label
        Me.Label1 = New System.Windows.Forms.Label
        Me.Label51 = New System.Windows.Forms.Label
        Me.Label50 = New System.Windows.Forms.Label
        Me.TextBox30 = New System.Windows.Forms.TextBox
        Me.Label42 = New System.Windows.Forms.Label
        Me.CharTab = New System.Windows.Forms.TabPage
        Me.Label41 = New System.Windows.Forms.Label
        Me.Label40 = New System.Windows.Forms.Label
        Me.Label48 = New System.Windows.Forms.Label
        Me.Label47 = New System.Windows.Forms.Label
        Me.Label116 = New System.Windows.Forms.Label
        Me.Label46 = New System.Windows.Forms.Label
        Me.Label45 = New System.Windows.Forms.Label
        Me.Label44 = New System.Windows.Forms.Label
        Me.Label43 = New System.Windows.Forms.Label
        Me.Label66 = New System.Windows.Forms.Label
        Me.Label36 = New System.Windows.Forms.Label
        Me.TextBox33 = New System.Windows.Forms.TextBox
        Me.Label25 = New System.Windows.Forms.Label
        Me.Label35 = New System.Windows.Forms.Label
        Me.Label34 = New System.Windows.Forms.Label
        Me.Label33 = New System.Windows.Forms.Label
        Me.Label31 = New System.Windows.Forms.Label
        Me.Label69 = New System.Windows.Forms.Label
        Me.Label26 = New System.Windows.Forms.Label
        Me.TextBox152 = New System.Windows.Forms.TextBox
        Me.Label18 = New System.Windows.Forms.Label
        Me.Label14 = New System.Windows.Forms.Label
        Me.Label13 = New System.Windows.Forms.Label
        Me.Label12 = New System.Windows.Forms.Label
        Me.Label200 = New System.Windows.Forms.Label
        Me.ShoButtonCharTab = New System.Windows.Forms.RadioButton
        Me.TextBox34 = New System.Windows.Forms.TextBox
        Me.TextBox5 = New System.Windows.Forms.TextBox
        Me.TextBox4 = New System.Windows.Forms.TextBox
        Me.UseXMLMenutItem = New System.Windows.Forms.MenuItem
        Me.TextBox3 = New System.Windows.Forms.TextBox
        Me.GoalToCurrentButtonExpTab = New System.Windows.Forms.Button
        Me.GetGoalsButtonExpTab = New System.Windows.Forms.Button
        Me.GoalOtherBoxAugTab = New System.Windows.Forms.TextBox
        Me.TextBox153 = New System.Windows.Forms.TextBox
        Me.CurrentOtherBoxAugTab = New System.Windows.Forms.TextBox
        Me.Label199 = New System.Windows.Forms.Label
        Me.Label201 = New System.Windows.Forms.Label
        Me.ExtraPointsBoxCharTab = New System.Windows.Forms.TextBox
        Me.Label198 = New System.Windows.Forms.Label
        Me.Label184 = New System.Windows.Forms.Label
        Me.Label197 = New System.Windows.Forms.Label
        Me.Label175 = New System.Windows.Forms.Label
        Me.Label174 = New System.Windows.Forms.Label
        Me.NotesTab = New System.Windows.Forms.TabPage
        Me.CreationSkillsBoxCharTab = New System.Windows.Forms.TextBox
        Me.Label173 = New System.Windows.Forms.Label
        Me.Label172 = New System.Windows.Forms.Label
        Me.Label68 = New System.Windows.Forms.Label
        Me.Label84 = New System.Windows.Forms.Label
        Me.Label65 = New System.Windows.Forms.Label
        Me.Label30 = New System.Windows.Forms.Label
        Me.TextBox52 = New System.Windows.Forms.TextBox
        Me.Label102 = New System.Windows.Forms.Label
        Me.TextBox35 = New System.Windows.Forms.TextBox
        Me.Label190 = New System.Windows.Forms.Label
        Me.Label95 = New System.Windows.Forms.Label
        Me.Label188 = New System.Windows.Forms.Label
        Me.Label171 = New System.Windows.Forms.Label
        Me.Label96 = New System.Windows.Forms.Label
        Me.TextBox51 = New System.Windows.Forms.TextBox
        Me.Label97 = New System.Windows.Forms.Label
        Me.Label80 = New System.Windows.Forms.Label
        Me.TextBox50 = New System.Windows.Forms.TextBox
        Me.Label78 = New System.Windows.Forms.Label
        Me.Label85 = New System.Windows.Forms.Label
        Me.Label194 = New System.Windows.Forms.Label
        Me.Label98 = New System.Windows.Forms.Label
        Me.TextBox37 = New System.Windows.Forms.TextBox
        Me.TextBox49 = New System.Windows.Forms.TextBox
        Me.TextBox95 = New System.Windows.Forms.TextBox
        Me.Label195 = New System.Windows.Forms.Label
        Me.Label100 = New System.Windows.Forms.Label
        Me.TextBox48 = New System.Windows.Forms.TextBox
        Me.Label170 = New System.Windows.Forms.Label
        Me.Label81 = New System.Windows.Forms.Label
        Me.Label101 = New System.Windows.Forms.Label
        Me.Label75 = New System.Windows.Forms.Label
        Me.Label196 = New System.Windows.Forms.Label
        Me.TextBox47 = New System.Windows.Forms.TextBox
        Me.Label104 = New System.Windows.Forms.Label
        Me.TextBox96 = New System.Windows.Forms.TextBox
        Me.TextBox38 = New System.Windows.Forms.TextBox
        Me.Label74 = New System.Windows.Forms.Label
        Me.TextBox1 = New System.Windows.Forms.TextBox
        Me.Label187 = New System.Windows.Forms.Label
        Me.Label76 = New System.Windows.Forms.Label
        Me.Label83 = New System.Windows.Forms.Label
        Me.TextBox2 = New System.Windows.Forms.TextBox
        Me.TextBox46 = New System.Windows.Forms.TextBox
        Me.Label73 = New System.Windows.Forms.Label
        Me.Label169 = New System.Windows.Forms.Label
        Me.Label77 = New System.Windows.Forms.Label
        Me.Label82 = New System.Windows.Forms.Label
        Me.Label186 = New System.Windows.Forms.Label
        Me.Label107 = New System.Windows.Forms.Label
        Me.Label185 = New System.Windows.Forms.Label
        Me.Label87 = New System.Windows.Forms.Label
        Me.Label64 = New System.Windows.Forms.Label
        Me.TextBox103 = New System.Windows.Forms.TextBox
        Me.TextBox45 = New System.Windows.Forms.TextBox
        Me.Label91 = New System.Windows.Forms.Label
        Me.TextBox6 = New System.Windows.Forms.TextBox
        Me.Label89 = New System.Windows.Forms.Label
        Me.TextBox104 = New System.Windows.Forms.TextBox
        Me.Label92 = New System.Windows.Forms.Label
        Me.TextBox44 = New System.Windows.Forms.TextBox
        Me.TextBox12 = New System.Windows.Forms.TextBox
        Me.TextBox7 = New System.Windows.Forms.TextBox
        Me.TextBox105 = New System.Windows.Forms.TextBox
        Me.TextBox39 = New System.Windows.Forms.TextBox
        Me.TextBox151 = New System.Windows.Forms.TextBox
        Me.Label93 = New System.Windows.Forms.Label
        Me.TextBox43 = New System.Windows.Forms.TextBox
        Me.TextBox8 = New System.Windows.Forms.TextBox
        Me.TextBox148 = New System.Windows.Forms.TextBox
        Me.Label88 = New System.Windows.Forms.Label
        Me.Label94 = New System.Windows.Forms.Label
        Me.TextBox42 = New System.Windows.Forms.TextBox
        Me.Label70 = New System.Windows.Forms.Label
        Me.TextBox149 = New System.Windows.Forms.TextBox
        Me.TextBox10 = New System.Windows.Forms.TextBox
        Me.TextBox41 = New System.Windows.Forms.TextBox
        Me.TextBox11 = New System.Windows.Forms.TextBox
        Me.TextBox40 = New System.Windows.Forms.TextBox
        Me.PointsAvailBoxCharTab = New System.Windows.Forms.TextBox
        Me.TextBox150 = New System.Windows.Forms.TextBox
        Me.BTBoxIGTab = New System.Windows.Forms.TextBox
        Me.Label274 = New System.Windows.Forms.Label
        Me.ImpBoxIGTab = New System.Windows.Forms.TextBox
        Me.Label342 = New System.Windows.Forms.Label
        Me.VulnBoxIGTab = New System.Windows.Forms.TextBox
        Me.Label343 = New System.Windows.Forms.Label
        Me.Label344 = New System.Windows.Forms.Label
        Me.VulnComboBoxIGTab = New System.Windows.Forms.ComboBox
        Me.ImpComboBoxIGTab = New System.Windows.Forms.ComboBox
        Me.BTComboBoxIGTab = New System.Windows.Forms.ComboBox
        Me.BDComboBoxIGTab = New System.Windows.Forms.ComboBox
        Me.Label345 = New System.Windows.Forms.Label
        Me.Label340 = New System.Windows.Forms.Label
        Me.SFCheckBoxIGTab = New System.Windows.Forms.CheckBox
        Me.Label348 = New System.Windows.Forms.Label
        Me.Label349 = New System.Windows.Forms.Label
        Me.Label350 = New System.Windows.Forms.Label
        Me.Label351 = New System.Windows.Forms.Label
        Me.Label352 = New System.Windows.Forms.Label
        Me.Label353 = New System.Windows.Forms.Label
        Me.Label354 = New System.Windows.Forms.Label
        Me.Label355 = New System.Windows.Forms.Label
        Me.Label356 = New System.Windows.Forms.Label
        Me.Label357 = New System.Windows.Forms.Label
        Me.Label361 = New System.Windows.Forms.Label
        Me.Label362 = New System.Windows.Forms.Label
        Me.Label358 = New System.Windows.Forms.Label
        Me.Label359 = New System.Windows.Forms.Label
        Me.RevSFCheckBoxIGTab = New System.Windows.Forms.CheckBox
        Me.RevRabbitCheckBoxIGTab = New System.Windows.Forms.CheckBox
        Me.ReverseGroupIGTab = New System.Windows.Forms.GroupBox
        Me.RevMaxBoxIGTab = New System.Windows.Forms.TextBox
        Me.RevMinBoxIGTab = New System.Windows.Forms.TextBox
        Me.Label346 = New System.Windows.Forms.Label
        Me.RevNTinksComboBoxIGTab = New System.Windows.Forms.ComboBox
        Me.Label347 = New System.Windows.Forms.Label
        Me.Label364 = New System.Windows.Forms.Label
        Me.Label269 = New System.Windows.Forms.Label
        Me.Label360 = New System.Windows.Forms.Label
        Me.Label363 = New System.Windows.Forms.Label
        Me.Label365 = New System.Windows.Forms.Label
        Me.Label366 = New System.Windows.Forms.Label
        Me.Label367 = New System.Windows.Forms.Label
        Me.CBCritDamBoxIGTab = New System.Windows.Forms.TextBox
        Me.CritDamBoxIGTab = New System.Windows.Forms.TextBox
        Me.CBCritMultBoxIGTab = New System.Windows.Forms.TextBox
        Me.CritMultBoxIGTab = New System.Windows.Forms.TextBox
        Me.CSCritPercBoxIGTab = New System.Windows.Forms.TextBox
        Me.CritPercBoxIGTab = New System.Windows.Forms.TextBox
        Me.UITinkLabelIGTab = New System.Windows.Forms.Label
        Me.CBTinkLabelIGTab = New System.Windows.Forms.Label
        Me.CSTinkLabelIGTab = New System.Windows.Forms.Label
        Me.ARTinkLabelIGTab = New System.Windows.Forms.Label
        Me.RRTinkLabelIGTab = New System.Windows.Forms.Label
        Me.Label296 = New System.Windows.Forms.Label
        Me.Label297 = New System.Windows.Forms.Label
        Me.Label303 = New System.Windows.Forms.Label
        Me.Label309 = New System.Windows.Forms.Label
        Me.MainTabControl.SuspendLayout()
        Me.ExpTab.SuspendLayout()
        Me.CharTab.SuspendLayout()
        Me.AugsTab.SuspendLayout()
        Me.TinkerTab.SuspendLayout()
        Me.IGTab.SuspendLayout()
        Me.ReverseGroupIGTab.SuspendLayout()
        Me.GroupBox1.SuspendLayout()
        Me.NotesTab.SuspendLayout()
        Me.DataTab.SuspendLayout()
        Me.SuspendLayout()
        '
        'MainMenu1
        '
        Me.MainMenu1.MenuItems.AddRange(New System.Windows.Forms.MenuItem() {Me.FileMenuItem, Me.OptionsMenutItem, Me.DataMenutItem, Me.AboutMenuItem})
        '
        'FileMenuItem
        '
        Me.FileMenuItem.Index = 0
        Me.FileMenuItem.MenuItems.AddRange(New System.Windows.Forms.MenuItem() {Me.NewMenuItem, Me.OpenMenuItem, Me.SaveMenuItem, Me.SaveAsMenuItem})
        Me.FileMenuItem.Text = "File"
        '
        'NewMenuItem
        '
        Me.NewMenuItem.Index = 0
        Me.NewMenuItem.Text = "New Character Set"
        '
        'OpenMenuItem
        '
        Me.OpenMenuItem.Index = 1
        Me.OpenMenuItem.Text = "Open Character Set..."
        '
        'SaveMenuItem
        '
        Me.SaveMenuItem.Index = 2
        Me.SaveMenuItem.Text = "Save Character Set"
        '
        'SaveAsMenuItem
        '
        Me.SaveAsMenuItem.Index = 3
        Me.SaveAsMenuItem.Text = "Save Character Set As..."
        '
        'OptionsMenutItem
        '
        Me.OptionsMenutItem.Index = 1
        Me.OptionsMenutItem.MenuItems.AddRange(New System.Windows.Forms.MenuItem() {Me.UseXMLMenutItem, Me.ResetINIMenutItem})
        Me.OptionsMenutItem.Text = "Options"
        '
        'UseXMLMenutItem
        '
        Me.UseXMLMenutItem.Index = 0
        Me.UseXMLMenutItem.Text = "Use XML Character Set Files"
        '
        'ResetINIMenutItem
        '
        Me.ResetINIMenutItem.Index = 1
        Me.ResetINIMenutItem.Text = "Reset INI File"
        '
        'DataMenutItem
        '
        Me.DataMenutItem.Index = 2
        Me.DataMenutItem.MenuItems.AddRange(New System.Windows.Forms.MenuItem() {Me.LoadLevelExpMenuItem, Me.LoadPrimaryExpMenuItem, Me.LoadSecondaryExpMenuItem, Me.LoadTrainedExpMenuItem, Me.LoadSpecdExpMenuItem, Me.LoadSkillLevelsMenuItem, Me.LoadBonusLevelsMenuItem, Me.LoadSalvageMenuItem})
        Me.DataMenutItem.Text = "Data"
        '
        'LoadLevelExpMenuItem
        '
        Me.LoadLevelExpMenuItem.Index = 0
        Me.LoadLevelExpMenuItem.Text = "Load Level Experience..."
        '
        'LoadPrimaryExpMenuItem
        '
        Me.LoadPrimaryExpMenuItem.Index = 1
        Me.LoadPrimaryExpMenuItem.Text = "Load Primary Attribute Experience..."
        '
        'LoadSecondaryExpMenuItem
        '
        Me.LoadSecondaryExpMenuItem.Index = 2
        Me.LoadSecondaryExpMenuItem.Text = "Load Secondary Attribute Experience..."
        '
        'LoadTrainedExpMenuItem
        '
        Me.LoadTrainedExpMenuItem.Index = 3
        Me.LoadTrainedExpMenuItem.Text = "Load Trained Skill Experience..."
        '
        'LoadSpecdExpMenuItem
        '
        Me.LoadSpecdExpMenuItem.Index = 4
        Me.LoadSpecdExpMenuItem.Text = "Load Specialized Skill Experience..."
        '
        'LoadSkillLevelsMenuItem
        '
        Me.LoadSkillLevelsMenuItem.Index = 5
        Me.LoadSkillLevelsMenuItem.Text = "Load Skill Point Levels..."
        '
        'LoadBonusLevelsMenuItem
        '
        Me.LoadBonusLevelsMenuItem.Index = 6
        Me.LoadBonusLevelsMenuItem.Text = "Load Bonus Skill Point Levels..."
        '
        'LoadSalvageMenuItem
        '
        Me.LoadSalvageMenuItem.Index = 7
        Me.LoadSalvageMenuItem.Text = "Load Salvage..."
        '
        'AboutMenuItem
        '
        Me.AboutMenuItem.Index = 3
        Me.AboutMenuItem.Text = "About"
        '
        'MainTabControl
        '
        Me.MainTabControl.Controls.Add(Me.ExpTab)
        Me.MainTabControl.Controls.Add(Me.CharTab)
        Me.MainTabControl.Controls.Add(Me.DataTab)
        Me.MainTabControl.Controls.Add(Me.AugsTab)
        Me.MainTabControl.Controls.Add(Me.NotesTab)
        Me.MainTabControl.Controls.Add(Me.TinkerTab)
        Me.MainTabControl.Controls.Add(Me.IGTab)
        Me.MainTabControl.Location = New System.Drawing.Point(0, 0)
        Me.MainTabControl.Name = "MainTabControl"
        Me.MainTabControl.SelectedIndex = 0
        Me.MainTabControl.Size = New System.Drawing.Size(1216, 785)
        Me.MainTabControl.TabIndex = 0
        '
        'ExpTab
        '
        Me.ExpTab.Controls.Add(Me.Label17)
        Me.ExpTab.Controls.Add(Me.CharNameBoxExpTab)
        Me.ExpTab.Controls.Add(Me.Label33)
        Me.ExpTab.Controls.Add(Me.Label34)
        Me.ExpTab.Controls.Add(Me.Label29)
        Me.ExpTab.Controls.Add(Me.LevelBoxExpTab)
        Me.ExpTab.Controls.Add(Me.GoalLevelBoxExpTab)
        Me.ExpTab.Controls.Add(Me.Label31)
        Me.ExpTab.Controls.Add(Me.ExpBoxExpTab)
        Me.ExpTab.Controls.Add(Me.GoalExpBoxExpTab)
        Me.ExpTab.Controls.Add(Me.Label57)
        Me.ExpTab.Controls.Add(Me.FreeExpBoxExpTab)
        Me.ExpTab.Controls.Add(Me.NeededFreeExpBoxExpTab)
        Me.ExpTab.Controls.Add(Me.NewButtonExpTab)
        Me.ExpTab.Controls.Add(Me.LoadButtonExpTab)
        Me.ExpTab.Controls.Add(Me.SaveButtonExpTab)
        Me.ExpTab.Controls.Add(Me.DeleteButtonExpTab)
        Me.ExpTab.Controls.Add(Me.UpButtonExpTab)
        Me.ExpTab.Controls.Add(Me.DownButtonExpTab)
        Me.ExpTab.Controls.Add(Me.CharListBoxExpTab)
        Me.ExpTab.Controls.Add(Me.Label1)
        Me.ExpTab.Controls.Add(Me.Label19)
        Me.ExpTab.Controls.Add(Me.Label4)
        Me.ExpTab.Controls.Add(Me.Label3)
        Me.ExpTab.Controls.Add(Me.Label2)
        Me.ExpTab.Controls.Add(Me.Label27)
        Me.ExpTab.Controls.Add(Me.Label67)
        Me.ExpTab.Controls.Add(Me.Label5)
        Me.ExpTab.Controls.Add(Me.Label6)
        Me.ExpTab.Controls.Add(Me.Label7)
        Me.ExpTab.Controls.Add(Me.Label8)
        Me.ExpTab.Controls.Add(Me.Label9)
        Me.ExpTab.Controls.Add(Me.Label10)
        Me.ExpTab.Controls.Add(Me.Label24)
        Me.ExpTab.Controls.Add(Me.Label32)
        Me.ExpTab.Controls.Add(Me.Label18)
        Me.ExpTab.Controls.Add(Me.Label14)
        Me.ExpTab.Controls.Add(Me.Label13)
        Me.ExpTab.Controls.Add(Me.Label12)
        Me.ExpTab.Controls.Add(Me.Label26)
        Me.ExpTab.Controls.Add(Me.Label69)
        Me.ExpTab.Controls.Add(Me.Label11)
        Me.ExpTab.Controls.Add(Me.Label15)
        Me.ExpTab.Controls.Add(Me.Label16)
        Me.ExpTab.Controls.Add(Me.TextBox108)
        Me.ExpTab.Controls.Add(Me.TextBox107)
        Me.ExpTab.Controls.Add(Me.TextBox106)
        Me.ExpTab.Controls.Add(Me.GetGoalsButtonExpTab)
        Me.ExpTab.Controls.Add(Me.GoalToCurrentButtonExpTab)
        Me.ExpTab.Controls.Add(Me.ResetGoalButtonExpTab)
        Me.ExpTab.Controls.Add(Me.ResetCurrentButtonExpTab)
        Me.ExpTab.Controls.Add(Me.Label59)
        Me.ExpTab.Controls.Add(Me.CurrAugExpExpTab)
        Me.ExpTab.Controls.Add(Me.GoalAugExpExpTab)
        Me.ExpTab.Controls.Add(Me.Label28)
        Me.ExpTab.Controls.Add(Me.Label23)
        Me.ExpTab.Controls.Add(Me.Label35)
        Me.ExpTab.Controls.Add(Me.Label20)
        Me.ExpTab.Controls.Add(Me.Label21)
        Me.ExpTab.Controls.Add(Me.Label22)
        Me.ExpTab.Controls.Add(Me.Label36)
        Me.ExpTab.Controls.Add(Me.Label66)
        Me.ExpTab.Controls.Add(Me.Label49)
        Me.ExpTab.Controls.Add(Me.Label39)
        Me.ExpTab.Controls.Add(Me.Label43)
        Me.ExpTab.Controls.Add(Me.Label44)
        Me.ExpTab.Controls.Add(Me.Label45)
        Me.ExpTab.Controls.Add(Me.Label46)
        Me.ExpTab.Controls.Add(Me.Label47)
        Me.ExpTab.Controls.Add(Me.Label48)
        Me.ExpTab.Location = New System.Drawing.Point(4, 25)
        Me.ExpTab.Name = "ExpTab"
        Me.ExpTab.Size = New System.Drawing.Size(1192, 747)
        Me.ExpTab.TabIndex = 0
        Me.ExpTab.Text = "Experience"
        '
        'Label1
        '
        Me.Label1.Location = New System.Drawing.Point(680, 16)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(88, 19)
        Me.Label1.TabIndex = 814
        Me.Label1.Text = "Attribute"
        Me.Label1.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label5
        '
        Me.Label5.Location = New System.Drawing.Point(680, 48)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(88, 19)
        Me.Label5.TabIndex = 815
        Me.Label5.Text = "Strength"
        Me.Label5.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label6
        '
        Me.Label6.Location = New System.Drawing.Point(680, 72)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(88, 19)
        Me.Label6.TabIndex = 816
        Me.Label6.Text = "Endurance"
        Me.Label6.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label7
        '
        Me.Label7.Location = New System.Drawing.Point(680, 96)
        Me.Label7.Name = "Label7"
        Me.Label7.Size = New System.Drawing.Size(88, 19)
        Me.Label7.TabIndex = 817
        Me.Label7.Text = "Coordination"
        Me.Label7.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label8
        '
        Me.Label8.Location = New System.Drawing.Point(680, 120)
        Me.Label8.Name = "Label8"
        Me.Label8.Size = New System.Drawing.Size(88, 19)
        Me.Label8.TabIndex = 818
        Me.Label8.Text = "Quickness"
        Me.Label8.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label9
        '
        Me.Label9.Location = New System.Drawing.Point(680, 144)
        Me.Label9.Name = "Label9"
        Me.Label9.Size = New System.Drawing.Size(88, 19)
        Me.Label9.TabIndex = 819
        Me.Label9.Text = "Focus"
        Me.Label9.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label10
        '
        Me.Label10.Location = New System.Drawing.Point(680, 168)
        Me.Label10.Name = "Label10"
        Me.Label10.Size = New System.Drawing.Size(88, 19)
        Me.Label10.TabIndex = 820
        Me.Label10.Text = "Self"
        Me.Label10.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label24
        '
        Me.Label24.Location = New System.Drawing.Point(10, 120)
        Me.Label24.Name = "Label24"
        Me.Label24.Size = New System.Drawing.Size(134, 19)
        Me.Label24.TabIndex = 821
        Me.Label24.Text = "Attribute"
        Me.Label24.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label11
        '
        Me.Label11.Location = New System.Drawing.Point(10, 150)
        Me.Label11.Name = "Label11"
        Me.Label11.Size = New System.Drawing.Size(134, 19)
        Me.Label11.TabIndex = 822
        Me.Label11.Text = "Health"
        Me.Label11.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label15
        '
        Me.Label15.Location = New System.Drawing.Point(10, 174)
        Me.Label15.Name = "Label15"
        Me.Label15.Size = New System.Drawing.Size(134, 19)
        Me.Label15.TabIndex = 823
        Me.Label15.Text = "Stamina"
        Me.Label15.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label16
        '
        Me.Label16.Location = New System.Drawing.Point(10, 198)
        Me.Label16.Name = "Label16"
        Me.Label16.Size = New System.Drawing.Size(134, 19)
        Me.Label16.TabIndex = 824
        Me.Label16.Text = "Mana"
        Me.Label16.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label20
        '
        Me.Label20.Location = New System.Drawing.Point(272, 240)
        Me.Label20.Name = "Label20"
        Me.Label20.Size = New System.Drawing.Size(40, 19)
        Me.Label20.TabIndex = 825
        Me.Label20.Text = "Goal"
        Me.Label20.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label21
        '
        Me.Label21.Location = New System.Drawing.Point(312, 240)
        Me.Label21.Name = "Label21"
        Me.Label21.Size = New System.Drawing.Size(40, 19)
        Me.Label21.TabIndex = 826
        Me.Label21.Text = "Raise"
        Me.Label21.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label22
        '
        Me.Label22.Location = New System.Drawing.Point(352, 240)
        Me.Label22.Name = "Label22"
        Me.Label22.Size = New System.Drawing.Size(40, 19)
        Me.Label22.TabIndex = 827
        Me.Label22.Text = "Base"
        Me.Label22.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label43
        '
        Me.Label43.Location = New System.Drawing.Point(824, 240)
        Me.Label43.Name = "Label43"
        Me.Label43.Size = New System.Drawing.Size(40, 19)
        Me.Label43.TabIndex = 828
        Me.Label43.Text = "Curr"
        Me.Label43.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label44
        '
        Me.Label44.Location = New System.Drawing.Point(864, 240)
        Me.Label44.Name = "Label44"
        Me.Label44.Size = New System.Drawing.Size(40, 19)
        Me.Label44.TabIndex = 829
        Me.Label44.Text = "Goal"
        Me.Label44.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label45
        '
        Me.Label45.Location = New System.Drawing.Point(904, 240)
        Me.Label45.Name = "Label45"
        Me.Label45.Size = New System.Drawing.Size(40, 19)
        Me.Label45.TabIndex = 830
        Me.Label45.Text = "Raise"
        Me.Label45.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label46
        '
        Me.Label46.Location = New System.Drawing.Point(944, 240)
        Me.Label46.Name = "Label46"
        Me.Label46.Size = New System.Drawing.Size(40, 19)
        Me.Label46.TabIndex = 831
        Me.Label46.Text = "Base"
        Me.Label46.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label47
        '
        Me.Label47.Location = New System.Drawing.Point(984, 240)
        Me.Label47.Name = "Label47"
        Me.Label47.Size = New System.Drawing.Size(88, 19)
        Me.Label47.TabIndex = 832
        Me.Label47.Text = "Current Exp"
        Me.Label47.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label48
        '
        Me.Label48.Location = New System.Drawing.Point(1072, 240)
        Me.Label48.Name = "Label48"
        Me.Label48.Size = New System.Drawing.Size(88, 19)
        Me.Label48.TabIndex = 833
        Me.Label48.Text = "Exp Needed"
        Me.Label48.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label33
        '
        Me.Label33.Location = New System.Drawing.Point(368, 12)
        Me.Label33.Name = "Label33"
        Me.Label33.Size = New System.Drawing.Size(104, 19)
        Me.Label33.TabIndex = 834
        Me.Label33.Text = "Current"
        Me.Label33.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label34
        '
        Me.Label34.Location = New System.Drawing.Point(472, 12)
        Me.Label34.Name = "Label34"
        Me.Label34.Size = New System.Drawing.Size(106, 19)
        Me.Label34.TabIndex = 835
        Me.Label34.Text = "Goal"
        Me.Label34.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label29
        '
        Me.Label29.Location = New System.Drawing.Point(328, 38)
        Me.Label29.Name = "Label29"
        Me.Label29.Size = New System.Drawing.Size(40, 19)
        Me.Label29.TabIndex = 836
        Me.Label29.Text = "Level"
        Me.Label29.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label31
        '
        Me.Label31.Location = New System.Drawing.Point(328, 64)
        Me.Label31.Name = "Label31"
        Me.Label31.Size = New System.Drawing.Size(40, 19)
        Me.Label31.TabIndex = 837
        Me.Label31.Text = "Exp"
        Me.Label31.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'LevelBoxExpTab
        '
        Me.LevelBoxExpTab.Location = New System.Drawing.Point(368, 36)
        Me.LevelBoxExpTab.Name = "LevelBoxExpTab"
        Me.LevelBoxExpTab.Size = New System.Drawing.Size(104, 22)
        Me.LevelBoxExpTab.TabIndex = 838
        Me.LevelBoxExpTab.Text = ""
        Me.LevelBoxExpTab.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'GoalLevelBoxExpTab
        '
        Me.GoalLevelBoxExpTab.Location = New System.Drawing.Point(472, 36)
        Me.GoalLevelBoxExpTab.Name = "GoalLevelBoxExpTab"
        Me.GoalLevelBoxExpTab.ReadOnly = True
        Me.GoalLevelBoxExpTab.Size = New System.Drawing.Size(106, 22)
        Me.GoalLevelBoxExpTab.TabIndex = 839
        Me.GoalLevelBoxExpTab.Text = ""
        Me.GoalLevelBoxExpTab.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'ExpBoxExpTab
        '
        Me.ExpBoxExpTab.Location = New System.Drawing.Point(368, 62)
        Me.ExpBoxExpTab.Name = "ExpBoxExpTab"
        Me.ExpBoxExpTab.ReadOnly = True
        Me.ExpBoxExpTab.Size = New System.Drawing.Size(104, 22)
        Me.ExpBoxExpTab.TabIndex = 840
        Me.ExpBoxExpTab.Text = ""
        Me.ExpBoxExpTab.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'GoalExpBoxExpTab
        '
        Me.GoalExpBoxExpTab.Location = New System.Drawing.Point(472, 62)
        Me.GoalExpBoxExpTab.Name = "GoalExpBoxExpTab"
        Me.GoalExpBoxExpTab.ReadOnly = True
        Me.GoalExpBoxExpTab.Size = New System.Drawing.Size(106, 22)
        Me.GoalExpBoxExpTab.TabIndex = 841
        Me.GoalExpBoxExpTab.Text = ""
        Me.GoalExpBoxExpTab.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label35
        '
        Me.Label35.Location = New System.Drawing.Point(232, 240)
        Me.Label35.Name = "Label35"
        InitializeComponentPart2()
        InitializeComponentPart3()
        InitializeComponentPart4()
        InitializeComponentPart5()
        InitializeComponentPart6()
        InitializeComponentPart7()
    End Sub

#End Region

End Class

'***********************************************************************************************
'
'***********************************************************************************************
