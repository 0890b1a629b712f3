''' <summary>
''' Builds the default tables in the constructor. Parallel literal arrays, matched by position,
''' become the Attributes, Skills, Augs and Races records, and NAttr, NSkills and NAugs come from
''' those arrays' lengths. RulesValues is created by its field initializer before the constructor
''' body runs, so its starting values can seed the primary attributes and NetLevelSkillPoints.
''' SetFormula, shared by attributes and skills, turns each formula text into attribute indices and
''' a divisor.
''' </summary>
<Serializable()> Public Class ACCalcGlobalsClass
    Public NAttr As Integer
    Public NSkills As Integer
    Public NAugs As Integer
    Public Attributes() As ACCalcAttributeClass
    Public Skills() As ACCalcSkillClass
    Public Augs() As ACCalcAugClass
    Public Races() As ACCalcRaceClass
    Public RulesValues As New ACCalcRulesValuesClass
    Public Salvage() As ACCalcSalvageClass = New ACCalcSalvageClass() {}

    ' The tables below are filled from the Data menu's files; until then they hold zeros
    Public LevelExp() As Long
    Public PrimaryAttrExp() As Long
    Public SecondaryAttrExp() As Long
    Public TrainedExp() As Long
    Public SpecdExp() As Long
    Public SkillLevels() As Integer
    ''' <summary>
    ''' Each of these tables is declared with upper bound 999, so it has 1000 entries from index 0,
    ''' unlike the unsized tables above.
    ''' </summary>
    Public NetLevelExp(999) As Long
    Public NetPrimaryAttrExp(999) As Long
    Public NetSecondaryAttrExp(999) As Long
    Public NetTrainedExp(999) As Long
    Public NetSpecdExp(999) As Long
    Public NetLevelSkillPoints(999) As Integer
    Public BonusSkillLevels(999) As Integer

    Public Sub New()
        Dim i As Integer
        ' Each array in a group is read with the same index i as its partners. Adding or removing
        ' an entry in one list means doing the same in every list of that group, or the loops read
        ' past the end.
        Dim attrNames() As String = {"Strength", "Endurance", "Coordination", "Quickness", "Focus", "Self", "Health", "Stamina", "Mana"}
        ' An empty formula gives no base attributes. Health's "E/2" parses to base index 1 with
        ' divisor 2, and Mana's "Self" parses to index 5 with divisor 1.
        Dim attrFormulas() As String = {"", "", "", "", "", "", "E/2", "E", "Self"}
        Dim skillNames() As String = {"Creature Enchantment", "Item Enchantment", "Life Magic", "War Magic", "Mana Conversion", "Magic Defense", _
            "Axe", "Dagger", "Mace", "Spear", "Staff", "Sword", "Unarmed Combat", "Melee Defense", "Bow", "Crossbow", "Thrown Weapons", "Missile Defense", _
            "Healing", "Lockpick", "Leadership", "Loyalty", "Jump", "Run", "Arcane Lore", "Armor Tinkering", "Item Tinkering", "Magic Item Tinkering", _
            "Weapon Tinkering", "Salvaging", "Assess Person", "Assess Creature", "Deception", "Alchemy", "Cooking", "Fletching"}
        ' "None" gives no base attributes, the same as an empty formula.
        Dim skillFormulas() As String = {"(F + Self)/4", "(F + Self)/4", "(F + Self)/4", "(F + Self)/4", "(F + Self)/6", "(F + Self)/7", _
            "(Str + C)/3", "(Q + C)/3", "(Str + C)/3", "(Str + C)/3", "(Str + C)/3", "(Str + C)/3", "(Str + C)/3", "(Q + C)/3", "C/2", "C/2", "C/2", "(Q + C)/5", _
            "(F + C)/3", "(F + C)/3", "None", "None", "(Str + C)/2", "Q", "F/3", "(F + E)/2", "(F + C)/2", "F", _
            "(F + Str)/2", "None", "(F + Self)/2", "(F + Self)/2", "(F + Self)/4", "(F + C)/3", "(F + C)/3", "(F + C)/3"}
        Dim trainPoints() As Integer = {8, 8, 12, 16, 6, 12, 6, 6, 6, 6, 6, 6, 6, 10, 6, 6, 4, 6, 6, 6, 4, 0, 0, 0, 0, 4, 4, 4, 4, 0, 2, 4, 4, 6, 4, 4}
        Dim specPoints() As Integer = {8, 8, 8, 12, 6, 8, 4, 4, 4, 4, 4, 4, 4, 10, 6, 6, 4, 4, 4, 4, 4, 2, 4, 4, 2, 0, 0, 0, 0, 0, 2, 2, 4, 6, 4, 4}
        Dim usable() As Boolean = {False, False, False, False, False, True, True, True, True, True, True, True, True, True, True, True, True, True, _
            True, True, True, True, True, True, True, False, False, False, False, True, True, True, True, True, True, True}
        Dim augNames() As String = {"Any Attribute Aug", "Any Attack Protect", "Archmage's Endurance", "Might of the Seventh Mule", "Clutch of the Miser", _
            "Innate Renewal", "Ciandra's Fortune", "Jibril's Essence", "Yoshi's Essence", "Celdiseth's Essence", "Koga's Essence", "Ciandra's Essence", _
            "Charmed Smith", "Critical Protection", "Shadow of Seventh Mule", "Enduring Enchantment", "Quick Learner", "Asheron's Benediction", "Repeated or Other"}
        Dim augExp() As Long = {500000, 2000000000, 1000000000, 1000000000, 2000000000, 1000000000, 1000000000, 1000000000, 1000000000, 1000000000, _
            1000000000, 1000000000, 2000000000, 1000000000, 4000000000L, 4000000000L, 4000000000L, 2000000000, 0}
        ' The final entry, with zero exp and max, is the slot that the main form's Other boxes
        ' read and write as Augs(NAugs - 1), so it has to stay last.
        Dim augMax() As Integer = {10, 2, 5, 5, 3, 2, 4, 1, 1, 1, 1, 1, 1, 1, 1, 1, 1, 1, 0}
        Dim raceNames() As String = {"Aluvian", "Gharu'ndim", "Sho", "Viamontian"}
        ' Each race gets a one-element Trained array holding its value from this list, and an
        ' empty Specd array.
        Dim raceTrained() As Integer = {19, 1, 12, 32}

        NAttr = attrNames.Length
        ReDim Attributes(NAttr - 1)
        For i = 0 To NAttr - 1
            Attributes(i) = New ACCalcAttributeClass
            Attributes(i).Name = attrNames(i)
            ' Only the first six names, Strength through Self, are primary. Health, Stamina and
            ' Mana keep Base and Net at zero here.
            Attributes(i).Primary = (i < 6)
            SetFormula(attrFormulas(i), Attributes(i).BaseAttr, Attributes(i).NBaseAttr, Attributes(i).Divisor)
            If Attributes(i).Primary Then
                ' Integer division splits the starting total evenly over the six primaries and
                ' drops any remainder. A total of 330 gives 55 each, and so does 332.
                Attributes(i).Base = RulesValues.InitialPrimaryAttr \ 6
                Attributes(i).Net = Attributes(i).Base
                Attributes(i).GoalNet = Attributes(i).Base
                Attributes(i).GoalBase = Attributes(i).Base
            End If
        Next

        NSkills = skillNames.Length
        ReDim Skills(NSkills - 1)
        For i = 0 To NSkills - 1
            Skills(i) = New ACCalcSkillClass
            Skills(i).Name = skillNames(i)
            Skills(i).Formula = skillFormulas(i)
            Skills(i).Index = i
            SetFormula(skillFormulas(i), Skills(i).BaseAttr, Skills(i).NBaseAttr, Skills(i).Divisor)
            Skills(i).TrainPoints = trainPoints(i)
            Skills(i).SpecPoints = specPoints(i)
            Skills(i).Usable = usable(i)
            ' A skill with no training cost is free, and every character has it trained
            Skills(i).Trained = (trainPoints(i) = 0)
        Next

        NAugs = augNames.Length
        ReDim Augs(NAugs - 1)
        For i = 0 To NAugs - 1
            Augs(i) = New ACCalcAugClass
            Augs(i).Name = augNames(i)
            Augs(i).Exp = augExp(i)
            Augs(i).Max = augMax(i)
        Next

        ReDim Races(raceNames.Length - 1)
        For i = 0 To raceNames.Length - 1
            Races(i) = New ACCalcRaceClass
            Races(i).Name = raceNames(i)
            Races(i).NTrained = 1
            Races(i).Trained = New Integer() {raceTrained(i)}
            Races(i).Specd = New Integer() {}
        Next

        ' NetLevelSkillPoints is already sized in its declaration, so this loop fills all 1000
        ' entries.
        For i = 0 To NetLevelSkillPoints.Length - 1
            NetLevelSkillPoints(i) = RulesValues.InitialSkillPoints
        Next
    End Sub

    ' Reads a formula such as "(F + Self)/4" into the attributes it adds up and the divisor
    Private Shared Sub SetFormula(ByVal formula As String, ByRef baseAttr() As Integer, ByRef nBaseAttr As Integer, ByRef divisor As Integer)
        ' The codes follow the order of the first six attribute names, so an index found here is
        ' also a position in Attributes(). A code not in the list gives -1.
        Dim attrCodes() As String = {"Str", "E", "C", "Q", "F", "Self"}
        ' Example "(F + Self)/4": the parts are "(F + Self)" and "4". Trimming brackets and spaces
        ' gives "F + Self", splitting on "+" gives "F " and " Self", and the later Trim maps these
        ' to 4 and 5, with divisor 4.
        Dim parts() As String = formula.Split("/"c)
        Dim names() As String = parts(0).Trim("("c, ")"c, " "c).Split("+"c)
        Dim i As Integer

        divisor = 1
        ' The divisor stays 1 when there is no "/", as for "Q". Any text after the slash must
        ' convert with CInt.
        If parts.Length > 1 Then divisor = CInt(parts(1))
        ' Both "" and "None" leave an empty array, so nBaseAttr becomes 0 and names goes unused.
        If formula = "" Or formula = "None" Then
            baseAttr = New Integer() {}
        Else
            ReDim baseAttr(names.Length - 1)
            For i = 0 To names.Length - 1
                baseAttr(i) = Array.IndexOf(attrCodes, names(i).Trim())
            Next
        End If
        nBaseAttr = baseAttr.Length
    End Sub
End Class
