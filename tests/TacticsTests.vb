''' <summary>
''' Drives the tactics editors end to end: a tactics file is loaded, an entry is selected into the
''' editor, Save Tact adds or replaces an entry, Button1 writes the files, and Delete removes an
''' entry. TacticsTests runs once for the Merc side (M) and once for the Homun side (H), each with
''' its own button names. PvpTacticsTests covers the PVP list, where the list text itself becomes
''' the Lua index.
''' </summary>
Public Class TacticsTests
    ''' <summary>
    ''' Each Poring value differs from the matching Default value, so any field the editor fails to
    ''' load is detected.
    ''' </summary>
    Const Tactics = "MyTact={}" & vbLf &
        "MyTact[0]={TACT_REACT_M,AutoSkillLimit,KITE_REACT,CAST_REACT,PUSH_SELF,DEBUFF_NEVER,SIZE_MEDIUM,RESCUE_NEVER} --Default" & vbLf &
        "MyTact[1002]={TACT_ATTACK_H,5,KITE_NEVER,CAST_PASSIVE,PUSH_NEVER,8225,SIZE_SMALL,RESCUE_ALL} --Poring" & vbLf

    ''' <summary>Merc Tactics (M_) and Homun Tactics (H_): select, Save Tact on a new name, Save.</summary>
    <Theory>
    <InlineData("M", "Button6")>
    <InlineData("H", "Button5")>
    Public Sub SelectFillsTheEditorAndSaveTactAddsANewEntry(side As String, saveTact As String)
        WriteLua(side & "_Tactics.lua", Tactics)
        Using form = ShowForm()
            Dim list = OnTab(Of ListBox)(form, side & "_TactList")
            list.SelectedItem = "Poring"
            ' Selecting an entry fills the ID spinner with the number that was in the brackets.
            Assert.Equal(1002D, Find(Of NumericUpDown)(form, side & "_MID").Value)
            Assert.Equal(6, Find(Of ComboBox)(form, side & "_TactBasic").SelectedIndex)
            ' A skill limit of 5 is not a preset name, so the editor is expected to show index 3
            ' with 5 in the count spinner.
            Assert.Equal(3, Find(Of ComboBox)(form, side & "_TactSkill").SelectedIndex)
            Assert.Equal(5D, Find(Of NumericUpDown)(form, side & "_skillcount").Value)
            ' Selecting New Entry resets the editor to its defaults, so Lunatic is saved with the
            ' same values as the Default row.
            list.SelectedItem = "New Entry"
            Find(Of TextBox)(form, side & "_MobName").Text = "Lunatic"
            Find(Of NumericUpDown)(form, side & "_MID").Value = 1063
            Click(form, saveTact)
            ' A new name is appended after the existing entries.
            Assert.Equal({"New Entry", "Default", "Poring", "Lunatic"}, list.Items.Cast(Of String)())
            Click(form, "Button1")
        End Using
        ' Entries are written in list order with New Entry left out, and each one is written under
        ' the ID from its spinner.
        Assert.Equal({"MyTact={}",
            "MyTact[0]={TACT_REACT_M,AutoSkillLimit,KITE_REACT,CAST_REACT,PUSH_SELF,DEBUFF_NEVER,SIZE_MEDIUM,RESCUE_NEVER} --Default",
            "MyTact[1002]={TACT_ATTACK_H,5,KITE_NEVER,CAST_PASSIVE,PUSH_NEVER,8225,SIZE_SMALL,RESCUE_ALL} --Poring",
            "MyTact[1063]={TACT_REACT_M,AutoSkillLimit,KITE_REACT,CAST_REACT,PUSH_SELF,DEBUFF_NEVER,SIZE_MEDIUM,RESCUE_NEVER} --Lunatic"},
            File.ReadAllLines(LuaPath(side & "_Tactics.lua")))
    End Sub

    ''' <summary>Save Tact on a listed name replaces it (the Merc side keeps its debuff type, the Homun side, which has
    ''' no type to choose, stores the first type, 1); Save writes "Default" under index 0, whatever its ID; Delete
    ''' removes the selected entry and selects "New Entry", which it never deletes.</summary>
    <Theory>
    <InlineData("M", "Button6", "Button3", "MyTact[1002]={TACT_IGNORE,5,KITE_NEVER,CAST_PASSIVE,PUSH_NEVER,8225,SIZE_SMALL,RESCUE_ALL} --Poring")>
    <InlineData("H", "Button5", "Button4", "MyTact[1002]={TACT_IGNORE,5,KITE_NEVER,CAST_PASSIVE,PUSH_NEVER,1,SIZE_SMALL,RESCUE_ALL} --Poring")>
    Public Sub SaveTactReplacesAndDeleteKeepsNewEntry(side As String, saveTact As String, delete As String, saved As String)
        WriteLua(side & "_Tactics.lua", Tactics)
        Using form = ShowForm()
            Dim list = OnTab(Of ListBox)(form, side & "_TactList")
            list.SelectedItem = "Poring"
            Find(Of ComboBox)(form, side & "_TactBasic").SelectedIndex = 0
            Click(form, saveTact)
            ' The count stays 3 because saving a name already in the list does not add it again.
            Assert.Equal(3, list.Items.Count)
            list.SelectedItem = "Default"
            ' Default's ID is changed to 7, but Save still writes it under index 0.
            Find(Of NumericUpDown)(form, side & "_MID").Value = 7
            Click(form, saveTact)
            Click(form, "Button1")
            Dim lines = File.ReadAllLines(LuaPath(side & "_Tactics.lua"))
            Assert.Contains(saved, lines)
            ' Index 1 is the first line after the MyTact={} header.
            Assert.StartsWith("MyTact[0]=", lines(1))
            list.SelectedItem = "Poring"
            Click(form, delete)
            Assert.Equal({"New Entry", "Default"}, list.Items.Cast(Of String)())
            Assert.Equal("New Entry", list.SelectedItem)
            ' With New Entry selected, Delete removes nothing.
            Click(form, delete)
            Assert.Equal({"New Entry", "Default"}, list.Items.Cast(Of String)())
        End Using
    End Sub
End Class

Public Class PvpTacticsTests
    ''' <summary>
    ''' The 5001 row has no trailing name comment and the Knight row has one; the list is expected
    ''' to show them as 5001 and Knight.
    ''' </summary>
    Const Tactics = "MyPVPTact={}" & vbLf &
        "MyPVPTact[5001]={TACT_ATTACK_H,SKILL_ALWAYS,KITE_NEVER,CAST_PASSIVE,PUSH_NEVER,DEBUFF_NEVER,SIZE_LARGE,RESCUE_NEVER}" & vbLf &
        "MyPVPTact[5002]={TACT_REACT_L,AutoSkillLimit,KITE_REACT,CAST_REACT,PUSH_SELF,8232,SIZE_SMALL,RESCUE_ALL} --Knight" & vbLf

    <Fact>
    Public Sub SelectSetsSizeAndCastAndSaveWritesEachEntryUnderItsListText()
        WriteLua("PVP_Tact.lua", Tactics)
        Using form = ShowForm()
            Dim list = OnTab(Of ListBox)(form, "M_PVPTactList")
            Assert.Equal({"New Entry", "5001", "Knight"}, list.Items.Cast(Of String)())
            list.SelectedItem = "5001"
            Assert.True(Find(Of RadioButton)(form, "M_PVPSizeLarge").Checked)
            Assert.True(Find(Of RadioButton)(form, "M_PVPCastPassive").Checked)
            list.SelectedItem = "Knight"
            Assert.True(Find(Of RadioButton)(form, "M_PVPSizeSmall").Checked)
            Assert.True(Find(Of RadioButton)(form, "M_PVPCastReact").Checked)
            ' New Entry resets the editor, so 5003 is saved with the default values.
            list.SelectedItem = "New Entry"
            Find(Of TextBox)(form, "M_PVPMobName").Text = "5003"
            Click(form, "Button8")
            Assert.Equal({"New Entry", "5001", "Knight", "5003"}, list.Items.Cast(Of String)())
            Click(form, "Button1")
        End Using
        ' Knight is written as the raw index MyPVPTact[Knight] and loses its name comment.
        Assert.Equal({"MyPVPTact={}",
            "MyPVPTact[5001]={TACT_ATTACK_H,SKILL_ALWAYS,KITE_NEVER,CAST_PASSIVE,PUSH_NEVER,DEBUFF_NEVER,SIZE_LARGE,RESCUE_NEVER}",
            "MyPVPTact[Knight]={TACT_REACT_L,AutoSkillLimit,KITE_REACT,CAST_REACT,PUSH_SELF,8232,SIZE_SMALL,RESCUE_ALL}",
            "MyPVPTact[5003]={TACT_REACT_M,AutoSkillLimit,KITE_REACT,CAST_REACT,PUSH_SELF,DEBUFF_NEVER,SIZE_MEDIUM,RESCUE_NEVER}"},
            File.ReadAllLines(LuaPath("PVP_Tact.lua")))
    End Sub

    <Fact>
    Public Sub SaveTactReplacesAndDeleteKeepsNewEntry()
        WriteLua("PVP_Tact.lua", Tactics)
        Using form = ShowForm()
            Dim list = OnTab(Of ListBox)(form, "M_PVPTactList")
            list.SelectedItem = "Knight"
            ' Index 0 of the basic tactic is saved as TACT_IGNORE, as the expected line below
            ' shows.
            Find(Of ComboBox)(form, "M_PVP_TactBasic").SelectedIndex = 0
            Click(form, "Button8")
            Assert.Equal(3, list.Items.Count)
            Click(form, "Button1")
            Assert.Contains("MyPVPTact[Knight]={TACT_IGNORE,AutoSkillLimit,KITE_REACT,CAST_REACT,PUSH_SELF,8232,SIZE_SMALL,RESCUE_ALL}", File.ReadAllLines(LuaPath("PVP_Tact.lua")))
            ' Knight is still selected after Save Tact, so this Delete removes it.
            Click(form, "Button7")
            Assert.Equal({"New Entry", "5001"}, list.Items.Cast(Of String)())
            Assert.Equal("New Entry", list.SelectedItem)
            Click(form, "Button7")
            Assert.Equal({"New Entry", "5001"}, list.Items.Cast(Of String)())
        End Using
    End Sub
End Class
